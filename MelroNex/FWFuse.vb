Imports MelroNex.CTortalorClassGlobal
Public Class FWFuse
    Inherits FWizardBase


#Region "Field variables"

    Private WithEvents m_CalcolaFuse As CCalcolaFuse = Nothing
    Private m_ToolTip As ToolTip
#End Region

#Region "Constructor"
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        m_ToolTip = New ToolTip
        ' Tooltips stay up for 8000 ms (8 s), long enough to read the check details.
        m_ToolTip.AutoPopDelay = 8000

    End Sub
#End Region

#Region "Load & Init & Letture da SW"

#Region "ShowLocalData To Controls"
    Protected Overrides Sub SetLocalData(ByVal value As CDataWizardBase)
        'Iniziamo con settare le variabili interne, sia user che di Tortalor
        'Setting tortalor variabili associate ai controlli
        MyBase.SetLocalData(value)
        ' Throws if value is not a CCalcolaFuse. ViewResultCalcolaFuse needs this set before
        ' SetControlData runs.
        m_CalcolaFuse = CType(value, CCalcolaFuse)

    End Sub
#End Region

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)

        MyBase.OnLoad(e)

        cmdFuseSelect.Text = ResourcesString("cmdFuseSelect.Text")

    End Sub

    Protected Overrides Sub OnShown(ByVal e As EventArgs)
        MyBase.OnShown(e)

    End Sub

#End Region

#Region "Acquisizione dati Form"
    Public Overrides Sub GetControlData()

        MyBase.GetControlData()

    End Sub
#End Region


#Region "Settaggio Campi"
    Public Overrides Sub SetControlData()

        MyBase.SetControlData()
        ViewResultCalcolaFuse()

    End Sub

#Region "SetControlData SubRoutines"

    ''' <summary>
    ''' Visualizza i risultati dei calcoli effettuati con il fusibile scelto
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ViewResultCalcolaFuse()

        'Aggiornamento nome fusibile scelto
        lblSelectedFuse.Text = m_CalcolaFuse.DenominazioneFuse


        'Se il tipo di fusibile selezionato è "Fuse Undefined" o "No Fuse" non mostriamo nessun dato calcolato
        If m_CalcolaFuse.FindTestFuseType = 0 OrElse (m_CalcolaFuse.FindTestFuseType = 1 And m_CalcolaFuse.IDFuse = -1) Then
            ' For FindTestFuseType 0, or type 1 with IDFuse -1, there are no figures to show. The
            ' method returns before the final check, so the tooltip of the final check is cleared here.
            pnlDatiSelectedFuse.Enabled = False
            AzzeraCampiCalcolati()
            m_ToolTip.SetToolTip(lblFinalCheck, "")
            Exit Sub
        End If

        pnlDatiSelectedFuse.Enabled = True


        ' Green only when all five indexed results equal exactly 1. Any other value, including 0,
        ' shows red.
        If m_CalcolaFuse(39) = 1 And m_CalcolaFuse(41) = 1 And m_CalcolaFuse(49) = 1 And m_CalcolaFuse(51) = 1 _
                 And m_CalcolaFuse(54) = 1 Then
            lblFinalCheck.BackColor = Color.Green
            lblFinalCheck.Text = ResourcesString("tmFuseOK")
        Else
            lblFinalCheck.BackColor = Color.Red
            lblFinalCheck.Text = ResourcesString("tmFuseNO_OK")
        End If
        m_ToolTip.SetToolTip(lblFinalCheck, m_CalcolaFuse.GetToolTipText)


        ' Type 1 reads the indexed results. Any other type reads the custom-fuse properties, and
        ' nominal power and In-calc are blanked and disabled.
        If m_CalcolaFuse.FindTestFuseType = 1 Then
            lblInNominaleFuse.Text = m_CalcolaFuse(33).ToString("0.00") & " A"
            lblPW_Impp.Text = m_CalcolaFuse(45).ToString("0.00") & " W"
            lblKth.Text = m_CalcolaFuse(22).ToString("0.00")

            Label24.Enabled = True
            lblPWNominaleFuse.Enabled = True
            lblPWNominaleFuse.Text = m_CalcolaFuse(43).ToString("0.00") & " W"

            ' "###0" rounds to whole volts, e.g. 999.6 gives "1000 V".
            lblUpmin.Text = m_CalcolaFuse(52).ToString("###0") & " V"


            Label18.Enabled = True
            lblIn_Calc.Enabled = True
            lblIn_Calc.Text = m_CalcolaFuse(32).ToString("0.00") & " A"
        Else
            lblInNominaleFuse.Text = m_CalcolaFuse.In_Chosen_CustomFuse.ToString("0.00") & " A"
            lblPW_Impp.Text = m_CalcolaFuse.PWImppCustomFuse.ToString("0.00") & " W"
            lblKth.Text = m_CalcolaFuse.KthCustomFuse.ToString("0.00")

            lblUpmin.Text = m_CalcolaFuse.UpminCustomFuse.ToString("###0") & " V"


            Label24.Enabled = False
            lblPWNominaleFuse.Enabled = False
            lblPWNominaleFuse.Text = ""

            Label18.Enabled = False
            lblIn_Calc.Enabled = False
            lblIn_Calc.Text = ""

        End If

    End Sub

    Private Sub AzzeraCampiCalcolati()
        
        lblUpmin.Text = ""

        ' Light gray marks "no result", distinct from the green and red of a real check.
        lblFinalCheck.BackColor = Color.LightGray
        lblFinalCheck.Text = ""

        lblInNominaleFuse.Text = ""
        lblPWNominaleFuse.Text = ""
        lblPW_Impp.Text = ""
        
        lblKth.Text = ""

        lblIn_Calc.Text = ""
    End Sub

    ''' <summary>
    ''' Visualizza il wizard che permette la scelta del fusibile e la relativa modifica
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmdFuseSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFuseSelect.Click
        Dim Dlg As New FWCalcolaFuse(Me.Text)


        'CalcolaFuse riceve come Local Data quelli ricevuti da CdlgFuse(ovvero in passato si è modificato un fusibile e si riprendono i dati)
        Dlg.LocalData = m_CalcolaFuse

        Dlg.ShowDialog()

        ' The display is refreshed only on Ok. Any other return leaves the shown figures as they
        ' were.
        If Dlg.ButtonRet = EButtonRet.ButtonOk Then

            SetControlData()

        End If

        Dlg.Dispose()

    End Sub

#End Region

#End Region

  
End Class


''' <summary>
''' Edits a group master record through a wizard page that has plant and group names, a plant-type
''' checkbox, a starting network address and fifteen module selectors behind a fixed VMU-M module 0.
''' The constructor wraps the designer combo boxes and group boxes into parallel arrays and hooks
''' their validation and change events. OnLoad fills the selectors and applies the Action mode
''' through ValutaAction. SetControlData copies the record into the controls, and GetControlData
''' copies the edited values back. The record must already be set through SetLocalData before
''' OnLoad, because ValutaAction reads its fields. Module slots fill from the first onward: only the
''' first empty slot stays selectable, and validation rejects module combinations whose counts are
''' too high.
''' </summary>
Public Class FWGruppoMaster
    Inherits MelroNex.FWizardBase

#Region "Membri privati"
    ''' <summary>
    ''' Typed view of the wizard data, assigned in SetLocalData and read by ValutaAction,
    ''' SetControlData and GetControlData.
    ''' </summary>
    Dim m_GruppoMaster As CGruppoMaster = Nothing
    ''' <summary>
    ''' Index i here and in m_frmModulo refers to the same slot, whose caption shows i+1 because
    ''' module 0 is the fixed VMU-M.
    ''' </summary>
    Dim m_Modulo(14) As MelroNex.CTortalorComboBox
    Dim m_frmModulo(14) As GroupBox
    ''' <summary>
    ''' Stays NewEditGruppo unless the Action property is set before the form loads.
    ''' </summary>
    Dim m_Action As EnumVarie.eAction = EnumVarie.eAction.NewEditGruppo
#End Region

#Region "Costruttore tortalor classe"

    Public Sub New()
        InitClass()
    End Sub

    Public Sub New(ByVal ft As EFormType)
        MyBase.New(ft)
        InitClass()
    End Sub

    Private Sub InitClass()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        'Imposto i controlli dei moduli per la loro validazione
        m_Modulo(0) = New MelroNex.CTortalorComboBox(m_Modulo00)
        m_Modulo(1) = New MelroNex.CTortalorComboBox(m_Modulo01)
        m_Modulo(2) = New MelroNex.CTortalorComboBox(m_Modulo02)
        m_Modulo(3) = New MelroNex.CTortalorComboBox(m_Modulo03)
        m_Modulo(4) = New MelroNex.CTortalorComboBox(m_Modulo04)
        m_Modulo(5) = New MelroNex.CTortalorComboBox(m_Modulo05)
        m_Modulo(6) = New MelroNex.CTortalorComboBox(m_Modulo06)
        m_Modulo(7) = New MelroNex.CTortalorComboBox(m_Modulo07)
        m_Modulo(8) = New MelroNex.CTortalorComboBox(m_Modulo08)
        m_Modulo(9) = New MelroNex.CTortalorComboBox(m_Modulo09)
        m_Modulo(10) = New MelroNex.CTortalorComboBox(m_Modulo10)
        m_Modulo(11) = New MelroNex.CTortalorComboBox(m_Modulo11)
        m_Modulo(12) = New MelroNex.CTortalorComboBox(m_Modulo12)
        m_Modulo(13) = New MelroNex.CTortalorComboBox(m_Modulo13)
        m_Modulo(14) = New MelroNex.CTortalorComboBox(m_Modulo14)

        Dim i As Integer
        For i = 0 To 14
            ' Every slot shares the same handlers, so each validation recounts all fifteen
            ' selections and each change recomputes which slots are enabled.
            AddHandler m_Modulo(i).Validating, New MelroNex.CTortalorComboBox.ValidatingEventHandler(AddressOf EventValidating)
            AddHandler m_Modulo(i).ChangedItem, New MelroNex.CTortalorComboBox.ChangedItemEventHandler(AddressOf EventChangedItem)
        Next

        'Imposto i controlli dei moduli VMU-
        m_frmModulo(0) = frmModulo00
        m_frmModulo(1) = frmModulo01
        m_frmModulo(2) = frmModulo02
        m_frmModulo(3) = frmModulo03
        m_frmModulo(4) = frmModulo04
        m_frmModulo(5) = frmModulo05
        m_frmModulo(6) = frmModulo06
        m_frmModulo(7) = frmModulo07
        m_frmModulo(8) = frmModulo08
        m_frmModulo(9) = frmModulo09
        m_frmModulo(10) = frmModulo10
        m_frmModulo(11) = frmModulo11
        m_frmModulo(12) = frmModulo12
        m_frmModulo(13) = frmModulo13
        m_frmModulo(14) = frmModulo14

    End Sub

#End Region

#Region "Overrides"

    Protected Overrides Sub SetLocalData(ByVal value As CDataWizardBase)
        MyBase.SetLocalData(value)
        m_GruppoMaster = value
    End Sub

#End Region

#Region "Eventi tortalor form"

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)


        ' Module 0 is always the VMU-M master: it has a single item, is preselected and cannot be
        ' changed.
        frmModuloVMU.Text = System.String.Format(CTortalorClassGlobal.ResourcesString("tmModuloX"), 0)
        m_ModuloVMU.Items.Add("VMU-M")
        m_ModuloVMU.SelectedIndex = 0
        m_ModuloVMU.Enabled = False

        'Setto la maschera sulla variabile
        Dim i As Integer
        For i = 0 To 14
            m_frmModulo(i).Text = System.String.Format(CTortalorClassGlobal.ResourcesString("tmModuloX"), i + 1)
            ' The list is cleared before it is filled, so loading the form again does not add the
            ' entries a second time.
            m_Modulo(i).Clear()
            m_Modulo(i).AddRange("tmModuleVMUX", 0, 7)
        Next

        ' Runs before the base OnLoad and needs m_GruppoMaster to be set, because it reads its
        ' fields whatever the action is.
        ValutaAction()

        MyBase.OnLoad(e)
    End Sub

    Protected Overrides Sub OnShown(ByVal e As System.EventArgs)

        MyBase.OnShown(e)

    End Sub

#End Region

#Region "Membri pubblici"
    ''' <summary>
    ''' StartNetworkAdd is written only when the record is already in manual addressing. In any
    ''' other mode the stored start value is left untouched.
    ''' </summary>
    Public Overrides Sub GetControlData()
        MyBase.GetControlData()
        With m_GruppoMaster

            .NomeImpianto = txtNomeImpianto.Text
            .NomeGruppo = txtNomeGruppo.Text

            Dim i As Integer
            For i = 0 To 14
                .Modulo(i) = m_Modulo(i).SelectedItem
            Next

            If (chkTipoImpianto.Checked) Then
                .TipoImpianto = EnumVarie.eTypeOfCentral.Complex
            Else
                .TipoImpianto = EnumVarie.eTypeOfCentral.VMU
            End If

            If (.NetworkAdd = EnumVarie.eNetworkAdd.Manual) Then
                .StartNetworkAdd = m_StartNetworkAdd.Value
            End If
        End With
    End Sub

    ''' <summary>
    ''' StopRaiseEvent silences ChangedItem while each slot is loaded, so the enable chain runs only
    ''' once, after all fifteen values are in place.
    ''' </summary>
    Public Overrides Sub SetControlData()
        MyBase.SetControlData()

        With m_GruppoMaster

            txtNomeImpianto.Text = .NomeImpianto
            txtNomeGruppo.Text = .NomeGruppo

            Dim i As Integer
            For i = 0 To 14
                m_Modulo(i).StopRaiseEvent = True
                m_Modulo(i).SelectedItem = CInt(.Modulo(i))
                m_Modulo(i).StopRaiseEvent = False
            Next

            SetEnableCombo()

            chkTipoImpianto.Checked = (.TipoImpianto = EnumVarie.eTypeOfCentral.Complex)

            ' In manual mode the stored start is shown. Otherwise RealNetworkAdd is displayed, and
            ' GetControlData does not save it back.
            If (.NetworkAdd = EnumVarie.eNetworkAdd.Manual) Then
                Me.m_StartNetworkAdd.Value = .StartNetworkAdd
            Else
                Me.m_StartNetworkAdd.Value = .RealNetworkAdd
            End If
        End With

    End Sub

    ''' <summary>
    ''' The plant name is editable only for a new plant. The type checkbox is editable for a new
    ''' plant, shown read-only for a Complex group being edited, and hidden for any other action.
    ''' </summary>
    Private Sub ValutaAction()

        txtNomeImpianto.Enabled = (m_Action = EnumVarie.eAction.NewImpianto)

        chkTipoImpianto.Visible = False

        If (m_Action = EnumVarie.eAction.NewImpianto) Then
            chkTipoImpianto.Visible = True
            chkTipoImpianto.Enabled = True
        ElseIf (m_Action = EnumVarie.eAction.NewEditGruppo) Then
            chkTipoImpianto.Visible = (m_GruppoMaster.TipoImpianto = EnumVarie.eTypeOfCentral.Complex)
            chkTipoImpianto.Enabled = False
        End If


        ' Or and And do not short-circuit, so m_GruppoMaster.NetworkAdd is read even when the
        ' action is NewImpianto.
        frmNetworkAdd.Enabled = ((m_Action = EnumVarie.eAction.NewImpianto) Or (m_Action = EnumVarie.eAction.NewEditGruppo And m_GruppoMaster.NetworkAdd = EnumVarie.eNetworkAdd.Manual))
        ' RS485VMU communication hides the address frame entirely and forces the start address to
        ' 1.
        If (m_GruppoMaster.TipoComunicazione = EnumVarie.eCommunicationType.RS485VMU) Then
            frmNetworkAdd.Visible = False
            Me.m_StartNetworkAdd.Value = 1
        Else
            frmNetworkAdd.Enabled = ((m_Action = EnumVarie.eAction.NewImpianto) Or (m_Action = EnumVarie.eAction.NewEditGruppo And m_GruppoMaster.NetworkAdd = EnumVarie.eNetworkAdd.Manual))
            m_StartNetworkAdd.Enabled = ((m_Action = EnumVarie.eAction.NewImpianto) Or (m_Action = EnumVarie.eAction.NewEditGruppo And m_GruppoMaster.NetworkAdd = EnumVarie.eNetworkAdd.Manual))
        End If

        If (frmNetworkAdd.Visible And frmNetworkAdd.Enabled) Then

            ' The upper limit shrinks as NextNetworkAdd grows: for example, NextNetworkAdd = 10
            ' gives 247 - 10 + 2 = 239.
            m_StartNetworkAdd.Maximum = 247 - m_GruppoMaster.NextNetworkAdd + 2

        End If

    End Sub

    ''' <summary>
    ''' Finds the first slot whose selection is 0 and enables it. Every slot after it is reset to
    ''' index 0 and disabled. Example: slots 0-2 filled and slot 3 empty leaves slot 3 enabled and
    ''' slots 4-14 cleared and locked. Slots before the empty one are not touched here.
    ''' </summary>
    Private Sub SetEnableCombo()
        Dim i As Integer
        For i = 0 To 14
            If (m_Modulo(i).SelectedItem = 0) Then Exit For
        Next

        ' When the For loop runs to the end without Exit For, i is 15, meaning all slots are
        ' filled and nothing is changed.
        If i = 15 Then Exit Sub

        m_frmModulo(i).Enabled = True

        i = i + 1
        While (i <= 14)
            m_Modulo(i).ctrl.SelectedIndex = 0
            m_frmModulo(i).Enabled = False

            i = i + 1
        End While

    End Sub

    Private Sub EventChangedItem()
        SetEnableCombo()
    End Sub

    Private Sub EventValidating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' Setting Cancel to True keeps the focus on the combo until the selection passes every
        ' check.
        e.Cancel = ChangeComboBoxValidating()
    End Sub


#End Region

#Region "Membri privati"

    ''' <summary>
    ''' The checks run in a fixed order. The first one that fails shows its message and stops, so at
    ''' most one message appears for each validation.
    ''' </summary>
    Private Function ChangeComboBoxValidating() As Boolean

        If (VerifyTroppiVMU_P()) Then
            MsgBox(CTortalorClassGlobal.ResourcesString("tmErrorTroppiVMUP"), MsgBoxStyle.Exclamation)
            Return True
        End If

        If (VerifyTroppiVMU_O()) Then
            MsgBox(CTortalorClassGlobal.ResourcesString("tmErrorTroppiVMUO"), MsgBoxStyle.Exclamation)
            Return True
        End If

        If (VerifyTroppiVMU_O_AT()) Then
            MsgBox(CTortalorClassGlobal.ResourcesString("tmErrorTroppiVMUOAT"), MsgBoxStyle.Exclamation)
            Return True
        End If

        If (VerifyTroppiVMU_OeVMU_O_AT()) Then
            MsgBox(CTortalorClassGlobal.ResourcesString("tmErrorTroppiVMUOeVMUOAT"), MsgBoxStyle.Exclamation)
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Rejects more than one module that CVmuXModule.IsVMU_P accepts among the fifteen slots.
    ''' </summary>
    Private Function VerifyTroppiVMU_P() As Boolean
        Dim iCount As Integer = 0

        For i = 0 To 14
            If (CVmuXModule.IsVMU_P(m_Modulo(i).SelectedItem)) Then iCount = iCount + 1
        Next

        Return (iCount > 1)

    End Function

    ''' <summary>
    ''' Up to seven VMU_O_I2_R2 modules are allowed, and an eighth is rejected.
    ''' </summary>
    Private Function VerifyTroppiVMU_O() As Boolean
        Dim iCount As Integer = 0

        For i = 0 To 14
            If (m_Modulo(i).SelectedItem = EnumVarie.eModuleCode.VMU_O_I2_R2) Then iCount = iCount + 1
        Next

        Return (iCount > 7)

    End Function

    ''' <summary>
    ''' At most one VMU_O_AT module is allowed.
    ''' </summary>
    Private Function VerifyTroppiVMU_O_AT() As Boolean
        Dim iCount As Integer = 0

        For i = 0 To 14
            If (m_Modulo(i).SelectedItem = EnumVarie.eModuleCode.VMU_O_AT) Then iCount = iCount + 1
        Next

        Return (iCount > 1)

    End Function

    ''' <summary>
    ''' Checks the two module types together: 4 VMU_O_I2_R2 plus 1 VMU_O_AT is rejected, while 3
    ''' plus 1 passes, as does any count up to 7 with no VMU_O_AT.
    ''' </summary>
    Private Function VerifyTroppiVMU_OeVMU_O_AT() As Boolean
        Dim iCountO As Integer = 0
        Dim iCountT As Integer = 0

        For i = 0 To 14
            If (m_Modulo(i).SelectedItem = EnumVarie.eModuleCode.VMU_O_I2_R2) Then iCountO = iCountO + 1
            If (m_Modulo(i).SelectedItem = EnumVarie.eModuleCode.VMU_O_AT) Then iCountT = iCountT + 1
        Next

        Return (iCountO > 3 And iCountT > 0)

    End Function

#End Region

    ''' <summary>
    ''' Must be set before the form loads, because ValutaAction reads it only inside OnLoad.
    ''' </summary>
    Friend WriteOnly Property Action() As EnumVarie.eAction
        Set(ByVal value As EnumVarie.eAction)
            m_Action = value
        End Set
    End Property

End Class

' Wizard page that edits the inputs of a CCalcolaFuse object, checks fuses against them and shows
' the results. SetLocalData must run before the form loads, because OnLoad reads m_CalcolaFuse for
' the unit format. The m_FindTestFuseType combo selects one of three modes. In mode 0 the input
' frames are editable. Mode 1 copies the inputs into the calculator and lists stored fuses that
' pass its check. Mode 2 evaluates user-entered custom fuse data. Results are read from
' m_CalcolaFuse by numeric index and shown as labels plus a green or red final check, with the
' calculator's explanation as a tooltip.
Imports System.Windows.Forms
Public Class FWCalcolaFuse
    Inherits MelroNex.FWizardBase
    ''' <summary>
    ''' Declared WithEvents so m_CalcolaFuse_TraceMsg can handle its TraceMsg event; it stays
    ''' Nothing until SetLocalData assigns it.
    ''' </summary>
    Private WithEvents m_CalcolaFuse As CCalcolaFuse = Nothing
    Private WithEvents m_FindTestFuseType As CTortalorComboBox
    Private WithEvents m_SelectFuse As CTortalorComboBox
    ''' <summary>
    ''' Shared by lblFinalCheck and lblCustomFinalCheck; its text is set from GetToolTipText after
    ''' each evaluation.
    ''' </summary>
    Private m_ToolTip As ToolTip

    Public Sub New(ByVal Caption As String)
        MyBase.New()
        InitializeComponent()
        Me.Icon = My.Resources.EditGruppoIco
        Me.Text = Caption
        m_ToolTip = New ToolTip
        ' Keeps the tooltip on screen for 8000 ms, long enough to read the calculator's check
        ' text.
        m_ToolTip.AutoPopDelay = 8000
        m_SelectFuse = New CTortalorComboBox(Me.cmbSelectFuse)
        m_FindTestFuseType = New CTortalorComboBox(Me.cmbFindTestFuseType)
        m_FindTestFuseType.AddRange("optFindTestFuseType", 0, 2)
        ' Placeholder entry with ID -1; FillListValidFuseDB clears the list and replaces it with
        ' "Nessuno" (-1) plus any fuses that pass.
        m_SelectFuse.ctrl.Items.Add(New CListControlItem(CTortalorClassGlobal.ResourcesString("optSelectFuseListDB"), -1))
    End Sub

    Protected Overrides Sub SetLocalData(ByVal value As CDataWizardBase)
        MyBase.SetLocalData(value)
        m_CalcolaFuse = value

        ' Builds the fuse list from the mode stored in the data, so a saved mode-1 selection can
        ' be matched later in SetControlData.
        FillListValidFuseDB(m_CalcolaFuse.FindTestFuseType)
    End Sub
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)
        cmdModifyDatiImpianto.Text = CTortalorClassGlobal.ResourcesString("cmdModifyDatiImpianto")
        cmdTestCustomFuse.Text = CTortalorClassGlobal.ResourcesString("cmdTestCustomFuse")
        Me.m_FindTestFuseType.SelectedItem = 0

        ' Calls the LostFocus handler directly so lblVoc and lblVmpp show values at load; the
        ' handlers ignore sender and e.
        m_m_LostFocus(Nothing, Nothing)
        ' If this changes the check state, chkCalcutateIr_CheckedChanged recomputes m_Ir and
        ' disables it.
        Me.chkCalcutateIr.CheckState = CheckState.Checked
        ImpostaUnitaIng()
        AzzeraCampiCalcolati()
        AzzeraCampiCalcolatiCustomFuse()

    End Sub

    Protected Overrides Sub OnShown(ByVal e As System.EventArgs)
        MyBase.OnShown(e)

    End Sub
    Public Overrides Sub GetControlData()
        MyBase.GetControlData()
        With Me.m_CalcolaFuse
            .Impp = Me.m_Impp.ValueSingle
            .Isc_stc = Me.m_Isc.ValueSingle

            ' Stores the checkbox as a Boolean; SetControlData restores it by starting from
            ' Checked and unchecking only when the flag is False.
            .CalcutateIr = Me.chkCalcutateIr.CheckState = CheckState.Checked
            .Imod_reverse = Me.m_Ir.ValueSingle
            .Voc = Me.m_Voc.ValueSingle
            .Vmpp = Me.m_Vmpp.ValueSingle
            .Alfa_Isc = Me.m_Alfa_Isc.ValueSingle
            .Beta_Voc = Me.m_Beta_Voc.ValueSingle
            .m = Me.m_m.ValueSingle
            ' n is always written as 0 and has no input field.
            .n = 0
            .Tamb_est_max = Me.m_Tamb_est_max.ValueSingle
            .Tmin_mod = Me.m_Tmin_mod.ValueSingle
            .Irr = Me.m_Irr.ValueSingle
            .TBox_max = Me.m_Tbox_max.ValueSingle
            .PWImppCustomFuse = Me.m_PW_Impp_CustomFuse.ValueSingle
            .KthCustomFuse = Me.m_Kth_CustomFuse.ValueSingle
            .In_Chosen_CustomFuse = Me.m_In_Chosen_CustomFuse.ValueSingle
            .UpminCustomFuse = Me.m_Upmin_CustomFuse.ValueSingle

            .FindTestFuseType = Me.m_FindTestFuseType.SelectedItem
            .IDFuse = Me.m_SelectFuse.SelectedItem
            .DenominazioneFuse = Me.m_SelectFuse.SelectedText
            ' In custom mode the stored name comes from the tmCustomFuse resource instead of the
            ' selected list text.
            If .FindTestFuseType = 2 Then .DenominazioneFuse = CTortalorClassGlobal.ResourcesString("tmCustomFuse")
        End With
    End Sub
    Public Overrides Sub SetControlData()
        MyBase.SetControlData()
        With Me.m_CalcolaFuse
            Me.m_Impp.ValueSingle = .Impp
            Me.m_Isc.ValueSingle = .Isc_stc

            Me.chkCalcutateIr.CheckState = CheckState.Checked
            If Not .CalcutateIr Then Me.chkCalcutateIr.CheckState = CheckState.Unchecked
            Me.m_Ir.ValueSingle = .Imod_reverse
            Me.m_Voc.ValueSingle = .Voc
            Me.m_Vmpp.ValueSingle = .Vmpp
            Me.m_Alfa_Isc.ValueSingle = .Alfa_Isc
            Me.m_Beta_Voc.ValueSingle = .Beta_Voc
            Me.m_m.ValueSingle = .m
            Me.m_Tamb_est_max.ValueSingle = .Tamb_est_max
            Me.m_Tmin_mod.ValueSingle = .Tmin_mod
            Me.m_Irr.ValueSingle = .Irr
            Me.m_Tbox_max.ValueSingle = .TBox_max
            Me.m_PW_Impp_CustomFuse.ValueSingle = .PWImppCustomFuse
            Me.m_Kth_CustomFuse.ValueSingle = .KthCustomFuse
            Me.m_In_Chosen_CustomFuse.ValueSingle = .In_Chosen_CustomFuse
            Me.m_Upmin_CustomFuse.ValueSingle = .UpminCustomFuse

            ' StopRaiseEvent is set around the assignment. The panels are then enabled by a direct
            ' call rather than through m_FindTestFuseType_ChangedItem, which would also reset the
            ' fuse selection and refill the list.
            Me.m_FindTestFuseType.StopRaiseEvent = True
            Me.m_FindTestFuseType.SelectedItem = .FindTestFuseType
            FindTestFuseTypeChanged(m_FindTestFuseType.SelectedItem)
            Me.m_FindTestFuseType.StopRaiseEvent = False

            ' Set after the mode so the list built in SetLocalData for that mode is already
            ' present; outside mode 1 only the -1 entry exists.
            Me.m_SelectFuse.SelectedItem = .IDFuse
            If .FindTestFuseType = 2 Then
                ' Recupera tutti i valori chiave già calcolati per impostarli nell'interfaccia
                ViewResultCustomCalcolaFuse()
            End If
        End With
    End Sub

    ''' <summary>
    ''' Returns True when the mode is not 1 or when at least one fuse passes, and False when the
    ''' calculator finds none. The Finally block selects index 0 (the -1 "Nessuno" entry) on every
    ''' path, including an exception.
    ''' </summary>
    Private Function FillListValidFuseDB(ByVal findTestFuseType As Integer) As Boolean
        Try
            m_SelectFuse.ctrl.Items.Clear()
            m_SelectFuse.ctrl.Items.Add(New CListControlItem("Nessuno", -1))
            If findTestFuseType <> 1 Then Return True
            Dim items() As CListControlItem = m_CalcolaFuse.FindValidFuseForEachProduttore()
            If items.Count = 0 Then
                m_CalcolaFuse_TraceMsg(Color.Red, "Nessun fusibile in archivio ha superato il check")
                Return False
            End If
            m_CalcolaFuse_TraceMsg(Color.DarkCyan, "Inizio lista fusibili che hanno superato il check")
            For Each item As CListControlItem In items
                m_CalcolaFuse_TraceMsg(Color.DarkCyan, item.ItemTextNoID)
                m_SelectFuse.ctrl.Items.Add(item)
            Next
            m_CalcolaFuse_TraceMsg(Color.DarkCyan, "Fine lista fusibili che hanno superato il check")
            Return True
        Finally
            m_SelectFuse.ctrl.SelectedIndex = 0
        End Try
    End Function
    ''' <summary>
    ''' The colour argument is ignored; only the text goes to Trace.
    ''' </summary>
    Private Sub m_CalcolaFuse_TraceMsg(ByVal Color As System.Drawing.Color, ByVal msg As String) Handles m_CalcolaFuse.TraceMsg
        Trace.WriteLine(msg)
    End Sub


    ''' <summary>
    ''' A -1 selection disables the detail panel, clears the computed labels and the tooltip. Any
    ''' other ID is passed to the calculator, and its results are displayed.
    ''' </summary>
    Private Sub m_SelectFuse_ChangedItem() Handles m_SelectFuse.ChangedItem
        pnlDatiSelectedFuse.Enabled = m_SelectFuse.SelectedItem <> -1

        If m_SelectFuse.SelectedItem = -1 Then
            AzzeraCampiCalcolati()
            m_ToolTip.SetToolTip(lblFinalCheck, "")
            Return
        End If
        m_CalcolaFuse.SelectedFuse(m_SelectFuse.SelectedItem)
        ViewResultCalcolaFuse()
    End Sub

    Private Sub ViewResultCalcolaFuse()
        pnlDatiSelectedFuse.Enabled = m_SelectFuse.SelectedItem <> -1
        If m_SelectFuse.SelectedItem = -1 Then
            Return
        End If
        ' Uses And, not AndAlso, so all five entries are read. The label turns green only when
        ' every one equals 1.
        If m_CalcolaFuse(39) = 1 And m_CalcolaFuse(41) = 1 And m_CalcolaFuse(49) = 1 And m_CalcolaFuse(51) = 1 And m_CalcolaFuse(54) = 1 Then
            lblFinalCheck.BackColor = Color.Green
            lblFinalCheck.Text = CTortalorClassGlobal.ResourcesString("tmFuseOK")
        Else
            lblFinalCheck.BackColor = Color.Red
            lblFinalCheck.Text = CTortalorClassGlobal.ResourcesString("tmFuseNO_OK")
        End If
        ' Formats with two decimals, so 10 shows as "10.00 A".
        Me.lblInNominaleFuse.Text = m_CalcolaFuse(33).ToString("0.00") & " A"
        Me.lblPWNominaleFuse.Text = m_CalcolaFuse(43).ToString("0.00") & " W"
        Me.lblPW_Impp.Text = m_CalcolaFuse(45).ToString("0.00") & " W"
        Me.lblKth.Text = m_CalcolaFuse(22).ToString("0.00")
        ' "###0" rounds to a whole number, so 812.6 shows as "813 V".
        Me.lblUpmin.Text = m_CalcolaFuse(52).ToString("###0") & " V"
        Me.lblIn_Calc.Text = m_CalcolaFuse(32).ToString("0.00") & " A"

        m_ToolTip.SetToolTip(lblFinalCheck, m_CalcolaFuse.GetToolTipText())
        m_CalcolaFuse_TraceMsg(Color.Black, m_ToolTip.GetToolTip(lblFinalCheck))
    End Sub


    ''' <summary>
    ''' Custom-fuse counterpart of ViewResultCalcolaFuse. It uses the same five indices but fills
    ''' only the final-check label and its tooltip, not the numeric labels.
    ''' </summary>
    Private Sub ViewResultCustomCalcolaFuse()
        If m_CalcolaFuse(39) = 1 And m_CalcolaFuse(41) = 1 And m_CalcolaFuse(49) = 1 And m_CalcolaFuse(51) = 1 And m_CalcolaFuse(54) = 1 Then
            lblCustomFinalCheck.BackColor = Color.Green
            lblCustomFinalCheck.Text = CTortalorClassGlobal.ResourcesString("tmFuseOK")
        Else
            lblCustomFinalCheck.BackColor = Color.Red
            lblCustomFinalCheck.Text = CTortalorClassGlobal.ResourcesString("tmFuseNO_OK")
        End If
        m_ToolTip.SetToolTip(lblCustomFinalCheck, m_CalcolaFuse.GetToolTipText())
        m_CalcolaFuse_TraceMsg(Color.Black, m_ToolTip.GetToolTip(lblCustomFinalCheck))
    End Sub
    Private Sub m_Voc_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_Voc.LostFocus
        ' Shows the scaled value. For example, a value of 37.5 in m_Voc and 20 in m_m gives
        ' "750.00 V".
        Me.lblVoc.Text = (Me.m_Voc.ValueSingle * Me.m_m.ValueSingle).ToString("####0.00") & " V"
    End Sub

    Private Sub m_Vmpp_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_Vmpp.LostFocus
        Me.lblVmpp.Text = (Me.m_Vmpp.ValueSingle * Me.m_m.ValueSingle).ToString("####0.00") & " V"
    End Sub

    ''' <summary>
    ''' A change to m_m affects both products, so both labels are refreshed.
    ''' </summary>
    Private Sub m_m_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_m.LostFocus
        m_Voc_LostFocus(sender, e)
        m_Vmpp_LostFocus(sender, e)
    End Sub

    ''' <summary>
    ''' Also handles m_Isc.LostFocus, so m_Ir follows Isc while the box is checked. For example, Isc
    ''' 9.5 gives Ir 19. Unchecking re-enables m_Ir for manual entry.
    ''' </summary>
    Private Sub chkCalcutateIr_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCalcutateIr.CheckedChanged, m_Isc.LostFocus
        Me.m_Ir.Enabled = Not Me.chkCalcutateIr.Checked
        If Me.chkCalcutateIr.Checked Then
            Me.m_Ir.Value = 2 * Me.m_Isc.Value
        End If
    End Sub


    ''' <summary>
    ''' Any mode change clears the fuse selection first. Mode 1 pushes the current inputs into the
    ''' calculator before the list is rebuilt, because the check runs on them. Mode 2 disables OK
    ''' until cmdTestCustomFuse_Click has run an evaluation.
    ''' </summary>
    Private Sub m_FindTestFuseType_ChangedItem() Handles m_FindTestFuseType.ChangedItem
        FindTestFuseTypeChanged(m_FindTestFuseType.SelectedItem)

        Me.m_SelectFuse.SelectedItem = -1
        If m_FindTestFuseType.SelectedItem = 1 Then
            Me.cmdDialogOK.Enabled = True
            ImpostaParametriCalcolo()
            ' The False result (no fuse passed) leads to no extra action here; the trace message
            ' from FillListValidFuseDB is the only report.
            If Not FillListValidFuseDB(m_FindTestFuseType.SelectedItem) Then
            End If
        ElseIf m_FindTestFuseType.SelectedItem = 2 Then
            Me.cmdDialogOK.Enabled = False
        Else
            Me.cmdDialogOK.Enabled = True
        End If
    End Sub

    Private Sub ImpostaParametriCalcolo()
        ' Clears the custom result first, since a result from earlier inputs no longer applies.
        AzzeraCampiCalcolatiCustomFuse()

        With Me.m_CalcolaFuse
            .Impp = Me.m_Impp.ValueSingle
            .Isc_stc = Me.m_Isc.ValueSingle
            .Imod_reverse = Me.m_Ir.ValueSingle
            .Voc = Me.m_Voc.ValueSingle
            .Vmpp = Me.m_Vmpp.ValueSingle
            .Alfa_Isc = Me.m_Alfa_Isc.ValueSingle
            ' Unlike GetControlData, the sign is dropped here, so -0.32 is passed as 0.32.
            .Beta_Voc = Math.Abs(Me.m_Beta_Voc.ValueSingle)
            .m = Me.m_m.ValueSingle
            .n = 0
            .Tamb_est_max = Me.m_Tamb_est_max.ValueSingle
            .Tmin_mod = Me.m_Tmin_mod.ValueSingle
            .Irr = Me.m_Irr.ValueSingle
            .TBox_max = Me.m_Tbox_max.ValueSingle

            .PWImppCustomFuse = Me.m_PW_Impp_CustomFuse.ValueSingle
            .KthCustomFuse = Me.m_Kth_CustomFuse.ValueSingle
            .In_Chosen_CustomFuse = Me.m_In_Chosen_CustomFuse.ValueSingle
            .UpminCustomFuse = Me.m_Upmin_CustomFuse.ValueSingle
        End With
    End Sub

    ''' <summary>
    ''' Mode 0 enables only the input frames. Mode 1 or 2 locks them and enables that mode's frame,
    ''' and cmdModifyDatiImpianto is enabled only outside mode 0.
    ''' </summary>
    Private Sub FindTestFuseTypeChanged(ByVal findTestFuseType As Integer)
        cmdModifyDatiImpianto.Enabled = (findTestFuseType <> 0)

        frmFindFuseDB.Enabled = (findTestFuseType = 1)
        frmTestCustomFuse.Enabled = (findTestFuseType = 2)
        frmDatiSTC.Enabled = (findTestFuseType = 0)
        frmDatiImpianto.Enabled = (findTestFuseType = 0)
        frmCondizioniEsercizio.Enabled = (findTestFuseType = 0)
        frmCaratteristicheTermiche.Enabled = (findTestFuseType = 0)
    End Sub

    Private Sub CaricaValoriDefault()

    End Sub
    ''' <summary>
    ''' Chooses label text and temperature and area unit resources from the calculator's format.
    ''' m_Irr gets a fixed decimal scale of 5 for Celsius and 4 otherwise.
    ''' </summary>
    Private Sub ImpostaUnitaIng()

        If m_CalcolaFuse.UnitaIngFormat = UnitaIngegneristicaFormat.Celsius Then
            Me.Label11.Text = CTortalorClassGlobal.ResourcesString("tmLabel11TextEURO")
            Me.m_Tmin_mod.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmUITemperaturaCentigradi")
            Me.m_Tbox_max.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmUITemperaturaCentigradi")
            Me.m_Tamb_est_max.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmUITemperaturaCentigradi")
            Me.m_Irr.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmWMetri2")
            Me.m_Irr.DPScaleFixed = 5
        Else
            Me.Label11.Text = CTortalorClassGlobal.ResourcesString("tmLabel11TextANGL")
            Me.m_Tmin_mod.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmUITemperaturaFahrenheit")
            Me.m_Tbox_max.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmUITemperaturaFahrenheit")
            Me.m_Tamb_est_max.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmUITemperaturaFahrenheit")
            Me.m_Irr.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmWFeet2")
            Me.m_Irr.DPScaleFixed = 4
        End If
    End Sub
    ''' <summary>
    ''' Resets the stored-fuse result area to a neutral grey with empty texts; used at load and when
    ''' the selection is -1.
    ''' </summary>
    Private Sub AzzeraCampiCalcolati()
        lblFinalCheck.BackColor = Color.LightGray
        lblFinalCheck.Text = ""
        Me.lblUpmin.Text = ""
        Me.lblInNominaleFuse.Text = ""
        Me.lblPWNominaleFuse.Text = ""
        Me.lblPW_Impp.Text = ""
        Me.lblKth.Text = ""
        Me.lblIn_Calc.Text = ""
    End Sub

    Private Sub AzzeraCampiCalcolatiCustomFuse()
        Me.lblCustomFinalCheck.BackColor = Color.LightGray
        Me.lblCustomFinalCheck.Text = ""
    End Sub

    ''' <summary>
    ''' Order matters: the inputs are copied first, then evaluated and shown, and only then is OK
    ''' enabled, which mode 2 had disabled.
    ''' </summary>
    Private Sub cmdTestCustomFuse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTestCustomFuse.Click
        ImpostaParametriCalcolo()
        m_CalcolaFuse.EvaluateCustomFuse()
        ViewResultCustomCalcolaFuse()
        cmdDialogOK.Enabled = True
    End Sub

    Private Sub cmdModifyDatiImpianto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdModifyDatiImpianto.Click
        ' Returning to mode 0 goes through the ChangedItem handling, which re-enables the input
        ' frames and clears the fuse selection.
        Me.m_FindTestFuseType.SelectedItem = 0
    End Sub
End Class

''' <summary>
''' Wizard page that edits one VmuS module's parameters: panel height, width and count, and
''' per-function alarm settings kept in arrays indexed by tab. A single alarm panel (frmVmuSAlarm)
''' and a single error panel (frmErrorType) are moved from tab to tab. On Deselected, the leaving
''' tab's control values are written into that tab's array slot; on Selected, the panel is attached
''' and the slot is read back. GetControlData and SetControlData handle the tab that is currently
''' shown, which the tab events do not cover. SetLocalData must supply the CVmuSParameter before
''' OnLoad.
''' </summary>
Public Class FWVmuSParameter
    Inherits MelroNex.FWizardBase

    ''' <summary>
    ''' Typed view of the wizard data set by SetLocalData; every read and write on this page goes
    ''' through it.
    ''' </summary>
    Private m_VmuSParameter As CVmuSParameter = Nothing

    ''' <summary>
    ''' Declared WithEvents so that m_VmuSParameterLink_ChangedItem can enable or disable the alarm
    ''' panel when the link changes.
    ''' </summary>
    Private WithEvents m_VmuSParameterLink As MelroNex.CTortalorComboBox
    Private m_VmuSParameterLinkModuleError As MelroNex.CTortalorComboBox

    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata InitializeComponent()
        m_VmuSParameterLink = New CTortalorComboBox(cmbAlarmLink)
        m_VmuSParameterLinkModuleError = New CTortalorComboBox(cmbErrorTypeAlarmLink)

        'traduzioni
        Me.tsVmuSAlarm.TabPages(0).Text = CTortalorClassGlobal.ResourcesString("tmTabControlloStringa")
        Me.tsVmuSAlarm.TabPages(1).Text = CTortalorClassGlobal.ResourcesString("tmEfficienzaStringa")
        Me.tsVmuSAlarm.TabPages(2).Text = CTortalorClassGlobal.ResourcesString("tmPotenza")
        Me.tsVmuSAlarm.TabPages(3).Text = CTortalorClassGlobal.ResourcesString("tmCorrente")
        Me.tsVmuSAlarm.TabPages(4).Text = CTortalorClassGlobal.ResourcesString("tmTensione")

        'traduzione 
        'tmTabAlarmType
        For i As Integer = 0 To 3
            ' The four error tabs are labelled by one format string with numbers 1 to 4, since i +
            ' 1 turns index 0 into "1".
            Me.tsAlarmType.TabPages(i).Text = String.Format(CTortalorClassGlobal.ResourcesString("tmTabAlarmType"), i + 1)

        Next

        ' lblError starts with the text for error tab 0; tsAlarmType_Selected replaces it with the
        ' text for each tab as it is selected.
        Me.frmErrorType.Text = CTortalorClassGlobal.ResourcesString(eResStr.tmlblError)
        'tmModuleErrorText
        Me.lblError.Text = CTortalorClassGlobal.ResourcesString("tmModuleErrorTextVmuS", 0)
        Me.Label2.Text = CTortalorClassGlobal.ResourcesString(eResStr.tmLabel2ErrorParameter)
        Me.Label3.Text = CTortalorClassGlobal.ResourcesString(eResStr.tmLabel3ErrorParameter)
    End Sub

    ''' <summary>
    ''' Keeps the base behaviour, then casts once so this page can use the CVmuSParameter members; a
    ''' different data type would fail here.
    ''' </summary>
    Protected Overrides Sub SetLocalData(ByVal value As CDataWizardBase)
        MyBase.SetLocalData(value)
        'cast per l'uso in esteso
        m_VmuSParameter = CType(value, CVmuSParameter)
    End Sub


    ''' <summary>
    ''' ImpostaControlli reads m_VmuSParameter with no Nothing check, so SetLocalData must already
    ''' have run.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)
        ImpostaControlli()
    End Sub

    ''' <summary>
    ''' The combo lists are filled before SelectTabAlarm(0), because that call may set the link
    ''' combo to 0.
    ''' </summary>
    Protected Overrides Sub OnShown(ByVal e As System.EventArgs)
        CaricaLinkForAlarm()
        SelectTabAlarm(0)
        MyBase.OnShown(e)

    End Sub

    ''' <summary>
    ''' Writes the panel sizes first, then derives PVTotalPanelArea from those stored values, not
    ''' from the controls directly.
    ''' </summary>
    Public Overrides Sub GetControlData()
        MyBase.GetControlData()

        With m_VmuSParameter
            .PVHeightPanel = m_PVHeightPanel.Value
            .PVWidthPanel = m_PVWidthPanel.Value
            .PVTotalPanel = m_PVTotalPanel.Value

            .PVTotalPanelArea = .CalculateTotalPanelArea(.PVWidthPanel, .PVHeightPanel, .PVTotalPanel)
            ' The tab on screen never raised Deselected, so its edits are saved here explicitly;
            ' otherwise they would be lost.
            GetControlDataVmuSAlarm(Me.tsVmuSAlarm.SelectedIndex)
            GetControlDataAlarmError(Me.tsAlarmType.SelectedIndex)
            ' The checkbox becomes a numeric flag: 1 when checked, 0 otherwise.
            .CopyToAllNextVmuS = 0
            If Me.chkCopyToAllNextVmuS.Checked Then
                .CopyToAllNextVmuS = 1
            End If
        End With
    End Sub

    ''' <summary>
    ''' Copies the shared alarm panel into slot index of the AlarmLink, SetPoint1, SetPoint2 and
    ''' Delay arrays; index is the tsVmuSAlarm page, 0 to 4.
    ''' </summary>
    Private Sub GetControlDataVmuSAlarm(ByVal index As Integer)
        'prendi il valore nel controllo e memorizzalo nella giusto
        With m_VmuSParameter
            .AlarmLink(index) = CType(m_VmuSParameterLink.SelectedItem, Short)
            .SetPoint1(index) = m_SetPoint1.Value
            .SetPoint2(index) = m_SetPoint2.Value
            .Delay(index) = m_Delay.Value
        End With
    End Sub

    ''' <summary>
    ''' Same pattern for the error link, with index being the tsAlarmType page, 0 to 3.
    ''' </summary>
    Private Sub GetControlDataAlarmError(ByVal index As Integer)
        'prendi il valore nel controllo e memorizzalo nella giusto
        With m_VmuSParameter
            .AlarmLinkModuleError(index) = CType(m_VmuSParameterLinkModuleError.SelectedItem, Short)
        End With
    End Sub

    Public Overrides Sub SetControlData()
        MyBase.SetControlData()

        With m_VmuSParameter
            m_PVHeightPanel.Value = .PVHeightPanel
            m_PVWidthPanel.Value = .PVWidthPanel
            m_PVTotalPanel.Value = .PVTotalPanel
            ' Refreshes the area label from the values just placed in the controls.
            ViewPanelArea()

            ' Only the tabs currently selected are reloaded; the others are loaded by the Selected
            ' handlers.
            SetControlDataVmuSAlarm(tsVmuSAlarm.SelectedIndex)
            SetControlDataAlarmError(tsAlarmType.SelectedIndex)
            ' The copy option is cleared every time data is loaded, so it must be re-ticked on
            ' each visit.
            Me.chkCopyToAllNextVmuS.CheckState = CheckState.Unchecked
        End With


    End Sub

    ''' <summary>
    ''' Computes the area from the controls, not from the stored data, so the label follows edits
    ''' before they are saved.
    ''' </summary>
    Private Sub ViewPanelArea()
        If m_VmuSParameter Is Nothing Then Return
        With m_VmuSParameter
            Dim PVSpace As Double = .CalculateTotalPanelArea(Me.m_PVWidthPanel.Value, Me.m_PVHeightPanel.Value, Me.m_PVTotalPanel.Value)
            Dim HzArea As Double
            ' With PVUnitaIng 0 the raw area is divided by 1,000,000 and shown with the metre
            ' unit. For example, a raw value of 2,500,000 is shown as "2.50".
            If .PVUnitaIng = 0 Then
                HzArea = PVSpace / 1000000
                Me.lblTotalPanelArea.Text = String.Format(CTortalorClassGlobal.ResourcesString("tmTotalStringArea"), HzArea.ToString("#0.00"), CTortalorClassGlobal.ResourcesString("tmUISuperficieMetri"))
            Else
                ' Any other unit setting divides by 14400 and uses the feet unit string, formatted
                ' to two decimals in the same way.
                HzArea = PVSpace / 14400
                Me.lblTotalPanelArea.Text = String.Format(CTortalorClassGlobal.ResourcesString("tmTotalStringArea"), HzArea.ToString("#0.00"), CTortalorClassGlobal.ResourcesString("tmUISuperficieFeet"))
            End If


        End With
    End Sub

    ''' <summary>
    ''' The set-point limits are applied before the values, so each value is assigned against the
    ''' range for this tab rather than the previous one.
    ''' </summary>
    Private Sub SetControlDataVmuSAlarm(ByVal index As Integer)
        'prendi il valore dal posto giusto e mettilo nei controlli 
        DefineLimitSetPoint(index, Me.m_SetPoint1, Me.m_SetPoint2)
        With m_VmuSParameter
            m_VmuSParameterLink.SelectedItem = .AlarmLink(index)
            m_SetPoint1.Value = .SetPoint1(index)
            m_SetPoint2.Value = .SetPoint2(index)
            m_Delay.Value = .Delay(index)
        End With
        ' The link of a disabled function is forced back to 0 over the stored one.
        SelectTabAlarm(index)
    End Sub

    Private Sub SetControlDataAlarmError(ByVal index As Integer)
        'prendi il valore dal posto giusto e mettilo nei controlli 
        With m_VmuSParameter
            m_VmuSParameterLinkModuleError.SelectedItem = .AlarmLinkModuleError(index)
        End With
    End Sub

    
    ''' <summary>
    ''' Saves the page being left into its own slot (e.TabPageIndex), then detaches the shared panel
    ''' so Selected can attach it to the new page.
    ''' </summary>
    Private Sub tsVmuSAlarm_Deselected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles tsVmuSAlarm.Deselected

        'verifica se e' la pagina con il pannello da rimuovere 
        If e.TabPage Is Nothing Then
            Exit Sub
        End If
        Trace.WriteLine("Rimuovo controlli dalla pagina:" + CType(sender, TabControl).SelectedIndex.ToString())

        'rimuovi i controlli dalla pagina 
        GetControlDataVmuSAlarm(e.TabPageIndex)
        e.TabPage.Controls.Remove(Me.frmVmuSAlarm)
    End Sub

    ''' <summary>
    ''' Attaches the shared panel to the new page, then sets the title and enabled states before
    ''' loading that page's stored values.
    ''' </summary>
    Private Sub tsVmuSAlarm_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles tsVmuSAlarm.Selected

        'verifica se e' la pagina con il pannello da rimuovere 
        If e.TabPage Is Nothing Then
            Exit Sub
        End If
        Trace.WriteLine("Aggiungo controlli alla pagina:" + CType(sender, TabControl).SelectedIndex.ToString())

        'aggiungi controlli 
        e.TabPage.Controls.Add(Me.frmVmuSAlarm)
        SelectTabAlarm(e.TabPageIndex)
        ' The stored values are then loaded for this tab; a disabled function's link stays 0.
        SetControlDataVmuSAlarm(e.TabPageIndex)

    End Sub

    ''' <summary>
    ''' Asks the parameter object for this tab's minimum, maximum, decimals and unit, and gives both
    ''' set-point boxes identical settings.
    ''' </summary>
    Private Sub DefineLimitSetPoint(ByVal TabPageIndex As Integer, ByVal s1 As MelroNex.TortalorNumericBoxDPScale, ByVal s2 As MelroNex.TortalorNumericBoxDPScale)
        Dim ValueMin As Integer
        Dim ValueMax As Integer
        Dim UnitDecimal As Integer
        Dim StrUnit As String = ""
        m_VmuSParameter.GetParameterForSetPoint(TabPageIndex, ValueMin, ValueMax, UnitDecimal, StrUnit)
        s1.DPScaleFixed = UnitDecimal
        s1.UnitaIngegneristica = StrUnit

        s1.Min = ValueMin
        s1.Max = ValueMax
        s2.DPScaleFixed = UnitDecimal
        s2.UnitaIngegneristica = StrUnit
        s2.Min = ValueMin
        s2.Max = ValueMax

    End Sub

    ''' <summary>
    ''' Titles the alarm panel with the tab text. Tab 0 (string control) has its set points and
    ''' their labels disabled; the other tabs have them enabled.
    ''' </summary>
    Private Sub SelectTabAlarm(ByVal TabPageIndex As Integer)
        Dim PageTitle As String

        PageTitle = String.Format(CTortalorClassGlobal.ResourcesString("tmImpostazioneAllarme"), Me.tsVmuSAlarm.TabPages(TabPageIndex).Text)

        Me.frmVmuSAlarm.Text = PageTitle

        Me.Label12.Enabled = Not (TabPageIndex = 0)
        Me.Label11.Enabled = Not (TabPageIndex = 0)
        Me.m_SetPoint1.Enabled = Not (TabPageIndex = 0)
        Me.m_SetPoint2.Enabled = Not (TabPageIndex = 0)

        If Not m_VmuSParameter Is Nothing Then
            ' In VB, And binds tighter than Or, so the link is disabled only for tab 0 when
            ' StringControlFunction is 0, or for tab 1 when PVEfficiencyEnable is 0. For example,
            ' tab 1 with efficiency enabled has its link combo and its set points enabled.
            If TabPageIndex = 0 And m_VmuSParameter.VmuMMainParameter.StringControlFunction = 0 Or _
               TabPageIndex = 1 And m_VmuSParameter.VmuMMainParameter.PVEfficiencyEnable = 0 Then
                Me.Label13.Enabled = False
                Me.m_VmuSParameterLink.ctrl.Enabled = False
                Me.m_VmuSParameterLink.SelectedItem = 0
            Else
                Me.Label13.Enabled = True
                Me.m_VmuSParameterLink.ctrl.Enabled = True
            End If
        End If


    End Sub

    ''' <summary>
    ''' Mirrors tsVmuSAlarm_Deselected for the error panel: the leaving tab's link is saved before
    ''' the panel is detached.
    ''' </summary>
    Private Sub tsAlarmType_Deselected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles tsAlarmType.Deselected

        'verifica se e' la pagina con il pannello da rimuovere 
        If e.TabPage Is Nothing Then
            Exit Sub
        End If
        Trace.WriteLine("Rimuovo controlli dalla pagina:" + CType(sender, TabControl).SelectedIndex.ToString())

        'rimuovi i controlli dalla pagina 
        GetControlDataAlarmError(e.TabPageIndex)
        e.TabPage.Controls.Remove(Me.frmErrorType)

    End Sub

    Private Sub tsAlarmType_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles tsAlarmType.Selected

        'verifica se e' la pagina con il pannello da rimuovere 
        If e.TabPage Is Nothing Then
            Exit Sub
        End If
        Trace.WriteLine("Aggiungo controlli alla pagina:" + CType(sender, TabControl).SelectedIndex.ToString())

        'aggiungi controlli 
        e.TabPage.Controls.Add(Me.frmErrorType)
        'tmModuleErrorText
        lblError.Text = CTortalorClassGlobal.ResourcesString("tmModuleErrorTextVmuS", e.TabPageIndex)
        ' Loaded after the tab-specific error text is set, and only the link combo depends on the
        ' index.
        SetControlDataAlarmError(e.TabPageIndex)
    End Sub

    ''' <summary>
    ''' Chooses the caption by ModuleType (2 or any other value), then the panel size ranges by unit
    ''' setting.
    ''' </summary>
    Private Sub ImpostaControlli()
        If m_VmuSParameter.ModuleType = 2 Then
            Me.lblTitle.Text = String.Format(CTortalorClassGlobal.ResourcesString("tmCaptionFWVmuSParameter"), m_VmuSParameter.ModuloPos)
        Else
            Me.lblTitle.Text = String.Format(CTortalorClassGlobal.ResourcesString("tmCaptionFWVmuS30Parameter"), m_VmuSParameter.ModuloPos)
        End If

        ' Metric allows a height of 200 to 3000 and a width of 200 to 2000; otherwise the ranges
        ' are 75 to 1200 and 75 to 800 with the inch unit.
        If m_VmuSParameter.PVUnitaIng = 0 Then
            Me.m_PVHeightPanel.Min = 200
            Me.m_PVHeightPanel.Max = 3000
            Me.m_PVHeightPanel.DPScaleFixed = 5
            Me.m_PVHeightPanel.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmUIMillimetri")

            Me.m_PVWidthPanel.Min = 200
            Me.m_PVWidthPanel.Max = 2000
            Me.m_PVWidthPanel.DPScaleFixed = 5
            Me.m_PVWidthPanel.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmUIMillimetri")

        Else
            Me.m_PVHeightPanel.Min = 75
            Me.m_PVHeightPanel.Max = 1200
            Me.m_PVHeightPanel.DPScaleFixed = 4
            Me.m_PVHeightPanel.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmUIInch")

            Me.m_PVWidthPanel.Min = 75
            Me.m_PVWidthPanel.Max = 800
            Me.m_PVWidthPanel.DPScaleFixed = 4
            Me.m_PVWidthPanel.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmUIInch")
        End If
        ' Panel height and width can be edited only when FirstVmuS is true.
        Me.pnlPVHeightWidth.Enabled = m_VmuSParameter.FirstVmuS
    End Sub

    ''' <summary>
    ''' Clears both combos before filling them, so running this again does not duplicate items.
    ''' </summary>
    Private Sub CaricaLinkForAlarm()

        m_VmuSParameterLink.Clear()
        m_VmuSParameterLinkModuleError.Clear()

        Dim List() As CListControlItem = m_VmuSParameter.LinkAlarm.CaricaListAlarmLink()
        ' The error list is built with CaricaListAlarmLink(False), while the alarm list uses the
        ' call without an argument.
        Dim ListError() As CListControlItem = m_VmuSParameter.LinkAlarm.CaricaListAlarmLink(False)

        m_VmuSParameterLink.ctrl.Items.AddRange(List)
        m_VmuSParameterLinkModuleError.ctrl.Items.AddRange(ListError)

    End Sub

    ''' <summary>
    ''' Recomputes the area label from the current control values.
    ''' </summary>
    Private Sub m_PVHeightPanel_ChangedValue(ByVal oldValue As Integer, ByVal newValue As Integer)
        ViewPanelArea()
    End Sub

    Private Sub m_PVTotalPanel_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ViewPanelArea()
    End Sub

    ''' <summary>
    ''' A link of 0 disables the set-point panel, and any other link enables it.
    ''' </summary>
    Private Sub m_VmuSParameterLink_ChangedItem() Handles m_VmuSParameterLink.ChangedItem
        Me.pnlParmetriVmuSAlarm.Enabled = m_VmuSParameterLink.SelectedItem <> 0
    End Sub
End Class

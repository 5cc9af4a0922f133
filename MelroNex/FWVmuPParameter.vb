''' <summary>
''' Edits one VMU-P module's parameter object: probe connection and temperature type, electric and
''' measured scales, per-alarm link, set points and delay, and a module-error link for each of two
''' alarm types. SetLocalData must store the object before OnLoad sets units and ranges from its
''' module type and unit system, and OnShown then fills the link combo lists. Each tab strip shares
''' one frame of controls that is moved onto whichever page is selected. Leaving a page writes the
''' frame back into that page's array slot, and entering one loads the slot's values. GetControlData
''' and SetControlData touch only the slots of the currently selected pages. The probe connection
''' choice can lock the alarm link of the first two alarm tabs.
''' </summary>
Public Class FWVmuPParameter

    ''' <summary>
    ''' Stays Nothing until SetLocalData runs, so ImpostaControlli, GetControlData and
    ''' SetControlData depend on that call coming first.
    ''' </summary>
    Private m_VmuPParameter As CVmuPParameter = Nothing

    Public Sub New()
        ' La chiamata è richiesta dalla finestra di progettazione.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        m_ProbeConnect = New CTortalorComboBox(cmbProbeConnect)
        ' SelectTabAlarm tests this combo for the values 0, 1 and 2.
        m_ProbeConnect.AddRange("optProbeConnectVmuP", 0, 3)
        m_ProbeTempType = New CTortalorComboBox(cmbProbeTempType)
        m_ProbeTempType.AddRange("optProbeTempTypeVmuP", 0, 3)
        'Setup Vmup parameter
        tsVmuPAlarm.TabPages.Item(0).Text = CTortalorClassGlobal.ResourcesString("tmTabVmuPAlarmCella")
        tsVmuPAlarm.TabPages.Item(1).Text = CTortalorClassGlobal.ResourcesString("tmTabVmuPAlarmAria")
        tsVmuPAlarm.TabPages.Item(2).Text = CTortalorClassGlobal.ResourcesString("tmTabVmuPAlarmIrrag")
        tsVmuPAlarm.TabPages.Item(3).Text = CTortalorClassGlobal.ResourcesString("tmTabVmuPAlarmSpeed")

        ' Both link combos start empty and get their items from CaricaLinkForAlarm in OnShown.
        m_AlarmLink = New CTortalorComboBox(cmbAlarmLink)
        m_VmuPParameterLinkModuleError = New CTortalorComboBox(cmbErrorTypeAlarmLink)
        '
        'Setup tab alarm type
        '
        tsAlarmType.TabPages.Item(0).Text = String.Format(CTortalorClassGlobal.ResourcesString("tmTabAlarmType"), 1)
        tsAlarmType.TabPages.Item(1).Text = String.Format(CTortalorClassGlobal.ResourcesString("tmTabAlarmType"), 2)
        'Setup frameError
        frmErrorType.Text = CTortalorClassGlobal.ResourcesString(1370)
        Label2.Text = CTortalorClassGlobal.ResourcesString(1372)
        lblError.Text = CTortalorClassGlobal.ResourcesString("tmModuleErrorTextVmuP000")
        Label3.Text = CTortalorClassGlobal.ResourcesString(1373)
    End Sub

    Protected Overrides Sub SetLocalData(ByVal value As CDataWizardBase)
        MyBase.SetLocalData(value)
        ' Any object that is not a CVmuPParameter makes this cast throw.
        m_VmuPParameter = CType(value, CVmuPParameter)
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)
        ImpostaControlli()
    End Sub

    Protected Overrides Sub OnShown(ByVal e As System.EventArgs)
        ' Refills both link lists from the object's LinkAlarm before the base handler runs.
        CaricaLinkForAlarm()
        MyBase.OnShown(e)
    End Sub


    Public Overrides Sub GetControlData()
        MyBase.GetControlData()
        With m_VmuPParameter
            ' Every control value is narrowed to Short, so a value outside the Short range makes
            ' CShort throw.
            .ProbeConnect = CShort(m_ProbeConnect.SelectedItem)
            .ProbeTempType = CShort(m_ProbeTempType.SelectedItem)
            .SignalWindSpeed = CShort(m_SignalWindSpeed.Value)
            .ScaleWindSpeed = CShort(m_ScaleWindSpeed.Value)
            .MinElectricScale = CShort(m_MinElectricScale.Value)
            .MaxElectricScale = CShort(m_MaxElectricScale.Value)
            .MinMeasureScale = CShort(m_MinMeasureScale.Value)
            .MaxMeasureScale = CShort(m_MaxMeasureScale.Value)

            ' Only the visible pages are copied here, because the other pages were stored when
            ' they were deselected.
            GetControlDataVmuPAlarm(tsVmuPAlarm.SelectedIndex)
            GetControlDataAlarmError(tsAlarmType.SelectedIndex)
        End With
    End Sub

    ''' <summary>
    ''' The index picks the slot to write, and the shared controls supply whatever values they show
    ''' at that moment.
    ''' </summary>
    Private Sub GetControlDataVmuPAlarm(ByVal index As Integer)
        With m_VmuPParameter
            .AlarmLink(index) = CShort(m_AlarmLink.SelectedItem)
            .SetPoint1(index) = CShort(m_SetPoint1.Value)
            .SetPoint2(index) = CShort(m_SetPoint2.Value)
            .Delay(index) = CShort(m_Delay.Value)
        End With

    End Sub

    Private Sub GetControlDataAlarmError(ByVal index As Integer)
        With m_VmuPParameter
            .AlarmLinkModuleError(index) = CShort(m_VmuPParameterLinkModuleError.SelectedItem)
        End With
    End Sub
    Public Overrides Sub SetControlData()
        MyBase.SetControlData()
        With m_VmuPParameter
            m_ProbeConnect.SelectedItem = .ProbeConnect
            m_ProbeTempType.SelectedItem = .ProbeTempType
            m_SignalWindSpeed.Value = .SignalWindSpeed
            m_ScaleWindSpeed.Value = .ScaleWindSpeed
            m_MinElectricScale.Value = .MinElectricScale
            m_MaxElectricScale.Value = .MaxElectricScale
            m_MinMeasureScale.Value = .MinMeasureScale
            m_MaxMeasureScale.Value = .MaxMeasureScale

            ' Loads only the visible pages, and the other pages load when they are selected.
            SetControlDataVmuPAlarm(tsVmuPAlarm.SelectedIndex)
            SetControlDataAlarmError(tsAlarmType.SelectedIndex)
        End With
    End Sub
    Private Sub SetControlDataVmuPAlarm(ByVal index As Integer)
        ' The limits, decimals and unit are set before the values because the same two set point
        ' boxes serve all four alarm pages, and each page has its own range.
        DefineLimitSetPoint(index, m_SetPoint1, m_SetPoint2)

        With m_VmuPParameter
            m_AlarmLink.SelectedItem = .AlarmLink(index)
            m_SetPoint1.Value = .SetPoint1(index)
            m_SetPoint2.Value = .SetPoint2(index)
            m_Delay.Value = .Delay(index)
        End With
        ' A link that the probe connection locks is forced back to 0 over the stored one.
        SelectTabAlarm(index)
    End Sub

    Private Sub SetControlDataAlarmError(ByVal index As Integer)
        With m_VmuPParameter
            m_VmuPParameterLinkModuleError.SelectedItem = .AlarmLinkModuleError(index)
        End With
    End Sub

#Region "Alarm setting"
    ''' <summary>
    ''' WinForms raises Deselected for the old page before Selected for the new one, so the old
    ''' page's values are saved under its own index before the shared frame moves.
    ''' </summary>
    Private Sub tsVmuPAlarm_Deselected(ByVal sender As Object, _
                                  ByVal e As System.Windows.Forms.TabControlEventArgs) Handles tsVmuPAlarm.Deselected
        Dim tabControl As TabControl = CType(sender, TabControl)

        ' With no page there is nothing to save and no frame to remove.
        If (e.TabPage Is Nothing) Then Exit Sub

        ' elimina il figlio dalla vecchia pagina
        Trace.WriteLine("Rimuovo controlli dalla pagina:" & tabControl.SelectedIndex.ToString())
        GetControlDataVmuPAlarm(e.TabPageIndex)
        e.TabPage.Controls.Remove(frmVmuPAlarm)
    End Sub

    Private Sub tsVmuPAlarm_Selected(ByVal sender As Object, _
                                  ByVal e As System.Windows.Forms.TabControlEventArgs) Handles tsVmuPAlarm.Selected
        Dim tabControl As TabControl = CType(sender, TabControl)

        If (e.TabPage Is Nothing) Then Exit Sub

        ' aggiunge il figlio alla nuova pagina
        Trace.WriteLine("Aggiungo controlli alla pagina:" & tabControl.SelectedIndex.ToString())
        e.TabPage.Controls.Add(frmVmuPAlarm)
        ' SetControlDataVmuPAlarm calls SelectTabAlarm again after it loads the stored link, so
        ' the lock is applied last.
        SelectTabAlarm(e.TabPageIndex)
        SetControlDataVmuPAlarm(e.TabPageIndex)
    End Sub
    Private Sub SelectTabAlarm(ByVal TabPageIndex As Integer)
        frmVmuPAlarm.Text = String.Format(CTortalorClassGlobal.ResourcesString("tmImpostazioneAllarme"), _
                                          tsVmuPAlarm.TabPages.Item(TabPageIndex).Text)
        ' For example, ProbeConnect 0 locks pages 0 and 1, 1 locks page 1 only, 2 locks page 0
        ' only, and 3 locks neither, while pages 2 and 3 are never locked.
        If (((TabPageIndex = 0) And ((m_ProbeConnect.SelectedItem = 0) Or (m_ProbeConnect.SelectedItem = 2))) Or _
            ((TabPageIndex = 1) And ((m_ProbeConnect.SelectedItem = 0) Or (m_ProbeConnect.SelectedItem = 1)))) Then

            Label13.Enabled = False
            m_AlarmLink.ctrl.Enabled = False
            ' Link 0 is the value that m_AlarmLink_ChangedItem treats as no link, and for that
            ' value it disables the set point panel.
            m_AlarmLink.SelectedItem = 0
        Else
            Label13.Enabled = True
            m_AlarmLink.ctrl.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Follows the same save, remove, add and load cycle as the alarm tabs, using frmErrorType and
    ''' the AlarmLinkModuleError slots.
    ''' </summary>
    Private Sub tsAlarmType_Deselected(ByVal sender As Object, _
                                     ByVal e As System.Windows.Forms.TabControlEventArgs) Handles tsAlarmType.Deselected
        Dim tabControl As TabControl = CType(sender, TabControl)
        If (e.TabPage Is Nothing) Then Exit Sub

        ' elimina il figlio dalla vecchia pagina
        Trace.WriteLine("Rimuovo controlli dalla pagina:" & tabControl.SelectedIndex.ToString())
        GetControlDataAlarmError(e.TabPageIndex)
        e.TabPage.Controls.Remove(frmErrorType)
    End Sub

    Private Sub tsAlarmType_Selected(ByVal sender As Object, _
                                  ByVal e As System.Windows.Forms.TabControlEventArgs) Handles tsAlarmType.Selected
        Dim tabControl As TabControl = CType(sender, TabControl)

        If (e.TabPage Is Nothing) Then Exit Sub

        ' aggiunge il figlio alla nuova pagina
        Trace.WriteLine("Aggiungo controlli alla pagina:" & tabControl.SelectedIndex.ToString())
        e.TabPage.Controls.Add(frmErrorType)
        ' The constructor sets the text for the first page, and from here on the label follows the
        ' selected page index.
        lblError.Text = CTortalorClassGlobal.ResourcesString("tmModuleErrorTextVmuP", e.TabPageIndex)

        SetControlDataAlarmError(e.TabPageIndex)
    End Sub

#End Region

    ''' <summary>
    ''' Sets the title from the module name and position, and the units, ranges and decimals that
    ''' depend on the data object.
    ''' </summary>
    Private Sub ImpostaControlli()
        lblTitle.Text = String.Format(CTortalorClassGlobal.ResourcesString("tmCaptionFWVmuPParameter"), _
                                       m_VmuPParameter.ModuleName, m_VmuPParameter.ModuloPos)
        m_SignalWindSpeed.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmHz")

        ' VMU_P gets an electric scale of 0 to 1500 in millivolts with 4 fixed decimals, and
        ' VMU_P2 gets 0 to 2200 in milliamperes with 3 decimals. Any other module type keeps the
        ' boxes as they were.
        If m_VmuPParameter.ModuleType = eModuleCode.VMU_P Then
            m_MinElectricScale.Min = 0
            m_MinElectricScale.Max = 1500
            m_MinElectricScale.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmMilliVolt")
            m_MinElectricScale.DPScaleFixed = 4
            m_MaxElectricScale.Min = 0
            m_MaxElectricScale.Max = 1500
            m_MaxElectricScale.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmMilliVolt")
            m_MaxElectricScale.DPScaleFixed = 4
        ElseIf m_VmuPParameter.ModuleType = eModuleCode.VMU_P2 Then
            m_MinElectricScale.Min = 0
            m_MinElectricScale.Max = 2200
            m_MinElectricScale.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmMilliAmpere")
            m_MinElectricScale.DPScaleFixed = 3
            m_MaxElectricScale.Min = 0
            m_MaxElectricScale.Max = 2200
            m_MaxElectricScale.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmMilliAmpere")
            m_MaxElectricScale.DPScaleFixed = 3
        End If

        ' PVUnitaIng 0 selects metres per second and W/m², and any other value selects feet per
        ' second and feet-based units.
        If m_VmuPParameter.PVUnitaIng = 0 Then
            m_ScaleWindSpeed.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmMetriSecondo")
            m_MinMeasureScale.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmWMetri2")
            m_MaxMeasureScale.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmWMetri2")
        Else
            m_ScaleWindSpeed.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmFeetSecondo")
            m_MinMeasureScale.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmWFeet2")
            m_MaxMeasureScale.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmWFeet2")
        End If
    End Sub


    ''' <summary>
    ''' Clearing first keeps the lists from growing each time the form is shown. The error combo
    ''' gets the list built with the argument False, and the alarm combo gets the list built with
    ''' the default argument.
    ''' </summary>
    Private Sub CaricaLinkForAlarm()
        m_AlarmLink.Clear()
        m_VmuPParameterLinkModuleError.Clear()
        Dim listLinkForAlarm As CListControlItem() = m_VmuPParameter.LinkAlarm.CaricaListAlarmLink
        Dim listLinkForAlarmModuleError As CListControlItem() = m_VmuPParameter.LinkAlarm.CaricaListAlarmLink(False)

        ' The CListControlItem array is passed as Object() through array covariance, so the items
        ' themselves go into the combo.
        m_AlarmLink.ctrl.Items.AddRange(CType(listLinkForAlarm, Object()))
        m_VmuPParameterLinkModuleError.ctrl.Items.AddRange(CType(listLinkForAlarmModuleError, Object()))
    End Sub

    ''' <summary>
    ''' Both boxes receive identical limits, decimals and unit, which the data object derives from
    ''' the alarm page index.
    ''' </summary>
    Private Sub DefineLimitSetPoint(ByVal TabPageIndex As Integer, ByVal s1 As TortalorNumericBoxDPScale, ByVal s2 As TortalorNumericBoxDPScale)
        Dim min, max, DpFixed As Integer
        Dim UnitaIng As String
        UnitaIng = ""
        ' Min, max, decimals and unit come back through the arguments, and the empty unit string
        ' stands in until the call sets it.
        m_VmuPParameter.GetParameterForSetPoint(TabPageIndex, min, max, DpFixed, UnitaIng)
        s1.DPScaleFixed = DpFixed
        s1.Min = min
        s1.Max = max
        s1.UnitaIngegneristica = UnitaIng

        s2.DPScaleFixed = DpFixed
        s2.Min = min
        s2.Max = max
        s2.UnitaIngegneristica = UnitaIng

    End Sub

    ''' <summary>
    ''' WithEvents lets a change of probe connection re-check the lock on the alarm page currently
    ''' shown.
    ''' </summary>
    Dim WithEvents m_ProbeConnect As CTortalorComboBox
    Private Sub m_ProbeConnect_ChangedItem() Handles m_ProbeConnect.ChangedItem
        SelectTabAlarm(tsVmuPAlarm.SelectedIndex)
    End Sub

    Private m_ProbeTempType As CTortalorComboBox
    ''' <summary>
    ''' WithEvents lets link changes toggle the set point panel.
    ''' </summary>
    Private WithEvents m_AlarmLink As CTortalorComboBox
    Private m_VmuPParameterLinkModuleError As CTortalorComboBox


    Private Sub m_AlarmLink_ChangedItem() Handles m_AlarmLink.ChangedItem
        ' Link 0 disables the set point panel, and any other link enables it.
        pnlParmetriVmuPAlarm.Enabled = Not (m_AlarmLink.SelectedItem = 0)
    End Sub


End Class

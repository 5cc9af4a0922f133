''' <summary>
''' Hosts a settings page that edits a CVmuMMainParameter: SetLocalData stores the model, and OnLoad
''' then shapes the layout, enabled options and numeric limits from the model's GruppoMaster.
''' OnShown fills the three alarm-link combos from LinkAlarm. SetControlData copies model values
''' into the controls, and GetControlData writes them back as Short values. ChangedItem handlers on
''' the WithEvents wrappers keep dependent frames, labels and inputs enabled or disabled to match
''' the current selections.
''' </summary>
Public Class FWVmuMMainParameter

#Region "m_VmuMMainParameter"
    ''' <summary>
    ''' Model edited by this page; it is assigned only in SetLocalData and must be set before
    ''' OnLoad, because ImpostaControlli dereferences it without a check.
    ''' </summary>
    Private m_VmuMMainParameter As CVmuMMainParameter = Nothing
#End Region
#Region "m_DataOra()"
    Private m_DataOra As CTortalorRadioButtonsGroup
#End Region
#Region "m_DataLogEnable"
    ''' <summary>
    ''' WithEvents is declared on the wrappers whose ChangedItem events are handled at the end of
    ''' the class to enable or disable dependent controls; the other wrappers raise nothing this
    ''' page listens to.
    ''' </summary>
    Private WithEvents m_DataLogEnable As CTortalorComboBox
#End Region
#Region "m_DataLogTimeInt"
    Private m_DataLogTimeInt As CTortalorComboBox
#End Region
#Region "m_DCACEfficiencyEnable"
    Private WithEvents m_DCACEfficiencyEnable As CTortalorComboBox
#End Region
#Region "m_SourceACEnergy()"
    Private WithEvents m_SourceACEnergy As CTortalorRadioButtonsGroup
#End Region
#Region "m_EnergyCounterInstr()"
    Private m_EnergyCounterInstr As CTortalorComboBox
#End Region
#Region "m_PVEfficiencyEnable()"
    Private WithEvents m_PVEfficiencyEnable As CTortalorComboBox
#End Region
#Region "m_PVEfficiencyCalcType"
    Private WithEvents m_PVEfficiencyCalcType As CTortalorRadioButtonsGroup
#End Region
#Region "m_StringControlFunction()"
    Private WithEvents m_StringControlFunction As CTortalorRadioButtonsGroup
#End Region
#Region "m_BaudRate"
    Private m_BaudRate As CTortalorComboBox
#End Region
#Region "m_VmuMParameterLinkModuleError"
    Private m_VmuMParameterLinkModuleError As CTortalorComboBox
#End Region
#Region "m_AlarmLinkTheftFibraOttica"
    Private m_AlarmLinkTheftFibraOttica As CTortalorComboBox
#End Region
#Region "m_DCACEfficiencyAlarmLink"
    Private WithEvents m_DCACEfficiencyAlarmLink As CTortalorComboBox
#End Region
#Region "m_AlarmNegativeCurrentString()"
    Private m_AlarmNegativeCurrentString As CTortalorComboBox
#End Region

    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        m_DataOra = New CTortalorRadioButtonsGroup(Me.frmDataOra, 0, "optDataOra")
        m_DataLogEnable = New CTortalorComboBox(Me.cmbDataLogEnable)
        m_DataLogEnable.AddRange("optDataLogEnable", 0, 1)
        m_DataLogTimeInt = New CTortalorComboBox(Me.cmbTimeInterval)
        m_DataLogTimeInt.AddRange("optTimeInterval", 0, 5)
        m_DCACEfficiencyEnable = New CTortalorComboBox(Me.cmbDCACEfficiencyEnable)
        m_DCACEfficiencyEnable.AddRange("optBOSEfficiency", 0, 1)
        m_SourceACEnergy = New CTortalorRadioButtonsGroup(Me.frmSourceACEnergy, "optSourceACEnergy")
        m_DigitalInputPrescaler.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmKWhPerImp")
        m_EnergyCounterInstr = New CTortalorComboBox(Me.cmbEnergyCounterInstr)
        m_EnergyCounterInstr.AddRange("optEnergyCounterInstr", 0, 2)
        m_PVEfficiencyEnable = New CTortalorComboBox(Me.cmbPVEfficiencyMeasure)
        m_PVEfficiencyEnable.AddRange("optPVEfficiency", 0, 1)
        m_PVEfficiencyCalcType = New CTortalorRadioButtonsGroup(Me.frmCalculationType, "optCalculationType")
        m_StringControlFunction = New CTortalorRadioButtonsGroup(Me.frmStringControlFunct, "optStringControlFunct")
        m_BaudRate = New CTortalorComboBox(Me.cmbRS485BaudRate)
        m_BaudRate.AddRange("optBaud", 0, 3)
        ' These three combos get no AddRange here; OnShown clears them and loads their items from
        ' the LinkAlarm lists.
        m_VmuMParameterLinkModuleError = New CTortalorComboBox(Me.cmbErrorTypeAlarmLink)
        m_AlarmLinkTheftFibraOttica = New CTortalorComboBox(Me.cmbAlarmLinkTheftFibraOttica)
        m_DCACEfficiencyAlarmLink = New CTortalorComboBox(Me.cmbDCACEfficiencyAlarmLink)
        m_AlarmNegativeCurrentString = New CTortalorComboBox(Me.cmbAlarmNegativeCurrentString)
        m_AlarmNegativeCurrentString.AddRange("optNegativeCurrentString", 0, 1)

        ' Tab captions are assigned by position, so the designer's tab order must stay BOS
        ' efficiency, PV efficiency, string control, BOS alarm, or captions land on the wrong
        ' pages.
        Me.tsBOS_PV_StringControl.TabPages(0).Text = CTortalorClassGlobal.ResourcesString("TabPageBOSEfficiency")
        Me.tsBOS_PV_StringControl.TabPages(1).Text = CTortalorClassGlobal.ResourcesString("TabPagePVEfficiencyMeasure")
        Me.tsBOS_PV_StringControl.TabPages(2).Text = CTortalorClassGlobal.ResourcesString("TabPageStringControlFunct")
        Me.tsBOS_PV_StringControl.TabPages(3).Text = CTortalorClassGlobal.ResourcesString("TabPageBOSEfficiencyAlarm")

        ' These three captions use numeric resource ids rather than string keys.
        Me.frmErrorType.Text = CTortalorClassGlobal.ResourcesString(1370)
        Me.Label18.Text = CTortalorClassGlobal.ResourcesString(1372)
        Me.Label17.Text = CTortalorClassGlobal.ResourcesString(1373)
    End Sub

    Protected Overrides Sub SetLocalData(ByVal value As MelroNex.CDataWizardBase)
        MyBase.SetLocalData(value)
        ' CType on a reference type throws InvalidCastException if the wizard hands over any other
        ' CDataWizardBase subtype.
        m_VmuMMainParameter = CType(value, CVmuMMainParameter)
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        ' Layout, enabled items and value limits are set up before the base load handling runs.
        ImpostaControlli()
        MyBase.OnLoad(e)
    End Sub

    Private Sub ImpostaControlli()
        Me.lblTitle.Text = CTortalorClassGlobal.ResourcesString("tmCaptionFWVmuMMainParameter")
        ' A reduced page is used only when TipoImpianto is 1 and NetworkAdd is above 1. For
        ' example, TipoImpianto 1 with NetworkAdd 1 keeps the full page. The non-short-circuit And
        ' evaluates both sides.
        If m_VmuMMainParameter.GruppoMaster.TipoImpianto = 1 And m_VmuMMainParameter.GruppoMaster.NetworkAdd > 1 Then
            Me.lblTitle.Text = CTortalorClassGlobal.ResourcesString("tmCaptionFWVmuMMainParameterRidotto")
            Dim xPos, yPos As Integer
            Me.Size = New Size(Me.Size.Width, 505)
            pnlMainMaster.Visible = False
            pnlMaster.Location = pnlMainMaster.Location

            ' Cancella1 is 0 only when at least two VmuS units exist and string control is
            ' switched on; for example, TotalVmuS 1 gives 1 whatever StringControlFunction holds.
            Dim Cancella1 As Integer = If(m_VmuMMainParameter.GruppoMaster.TotalVmuS >= 2 AndAlso m_VmuMMainParameter.StringControlFunction <> 0, 0, 1)
            Dim Cancella2 As Integer = If(m_VmuMMainParameter.GruppoMaster.IsPresentVmuP AndAlso m_VmuMMainParameter.PVEfficiencyEnable <> 0 AndAlso Not (m_VmuMMainParameter.PVEfficiencyEnable = 1 And m_VmuMMainParameter.PVEfficiencyCalcType = 0), 0, 1)

            ' Both flags are 0 or 1, so the bitwise And is true only when both are 1, meaning
            ' neither the string-control tab nor the PV tab would remain.
            If Cancella1 And Cancella2 Then
                pnlNoTab.Location = tsBOS_PV_StringControl.Location
                ' The three alarm frames are stacked at x 120 from y 50, with a 5-pixel gap. With
                ' frame heights of 40, they sit at 50, 95 and 140, and pnlNoTab ends at height
                ' 185.
                yPos = 50
                xPos = 120
                frmErrorType.Location = New System.Drawing.Point(xPos, yPos)
                yPos += frmErrorType.Height + 5
                frmAlarmLinkTheftFibraOttica.Location = New System.Drawing.Point(xPos, yPos)
                yPos += frmAlarmLinkTheftFibraOttica.Height + 5
                frmAlarmNegativeCurrentString.Location = New System.Drawing.Point(xPos, yPos)
                yPos += frmAlarmNegativeCurrentString.Height + 5
                pnlMaster.Controls.Remove(tsBOS_PV_StringControl)
                pnlNoTab.Height = yPos
            Else
                ' When some tab survives, the BOS tabs are always dropped. Surviving
                ' string-control and PV tabs are kept only to show their settings: their selectors
                ' are disabled below, not editable.
                tsBOS_PV_StringControl.TabPages.Remove(TabPageBOSEfficiency)
                tsBOS_PV_StringControl.TabPages.Remove(TabPageBOSEfficiencyAlarm)
                If m_VmuMMainParameter.GruppoMaster.TotalVmuS < 2 OrElse m_VmuMMainParameter.StringControlFunction = 0 Then
                    tsBOS_PV_StringControl.TabPages.Remove(TabPageStringControlFunct)
                Else
                    m_StringControlFunction.Enabled = False
                End If
                Dim ValCancellaTabPagePVEfficiencyMeasure1 = If(m_VmuMMainParameter.GruppoMaster.IsPresentVmuP AndAlso m_VmuMMainParameter.PVEfficiencyEnable <> 0, 0, 1)

                If ValCancellaTabPagePVEfficiencyMeasure1 = 1 Or (m_VmuMMainParameter.PVEfficiencyEnable = 1 And m_VmuMMainParameter.PVEfficiencyCalcType = 0) Then
                    tsBOS_PV_StringControl.TabPages.Remove(TabPagePVEfficiencyMeasure)
                Else
                    m_PVEfficiencyEnable.ctrl.Enabled = False
                    m_PVEfficiencyCalcType.Enabled = False
                End If
            End If
        End If

        ' On GSM communication the RS485 baud selector is locked and forced to item 3, the last of
        ' the 0 to 3 options added in the constructor.
        If m_VmuMMainParameter.GruppoMaster.TipoComunicazione = EnumVarie.eCommunicationType.GSM Then
            frmBaudRateRS485.Enabled = False
            m_BaudRate.SelectedItem = 3
        End If

        ' Serial links disable source item 0 only when TipoImpianto is 1. Every other
        ' communication type disables source item 1.
        If m_VmuMMainParameter.GruppoMaster.TipoComunicazione = EnumVarie.eCommunicationType.Seriale Then
            If m_VmuMMainParameter.GruppoMaster.TipoImpianto = 1 Then
                m_SourceACEnergy.EnableItem(0, False)
            End If
        Else
            m_SourceACEnergy.EnableItem(1, False)
        End If
        ' Item 0 of both groups stays enabled. Items 1 and 2 need a VmuP for PV calculation and at
        ' least two VmuS units for string control.
        m_PVEfficiencyCalcType.EnableItem(1, m_VmuMMainParameter.GruppoMaster.IsPresentVmuP)
        m_PVEfficiencyCalcType.EnableItem(2, m_VmuMMainParameter.GruppoMaster.IsPresentVmuP)
        m_StringControlFunction.EnableItem(1, m_VmuMMainParameter.GruppoMaster.TotalVmuS >= 2)
        m_StringControlFunction.EnableItem(2, m_VmuMMainParameter.GruppoMaster.TotalVmuS >= 2)
        m_PVMaximumPower.UnitaIngegneristica = "W"
        m_PVMaximumPower.DPScaleFixed = 5
        m_PVMaximumPower.Min = 0
        m_PVMaximumPower.Max = 1000
        ' The temperature limits follow the model's unit setting: -500 to 2000 for Celsius, -600
        ' to 4000 otherwise, with the matching unit label.
        If m_VmuMMainParameter.UnitaIngFormat = UnitaIngegneristicaFormat.Celsius Then
            m_PVPowerTempCoeff.UnitaIngegneristica = "%/" & CTortalorClassGlobal.ResourcesString("tmUITemperaturaCentigradi")
            m_PVNominalWorkCellTemp.Min = -500
            m_PVNominalWorkCellTemp.Max = 2000
            m_PVNominalWorkCellTemp.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmUITemperaturaCentigradi")
        Else
            m_PVPowerTempCoeff.UnitaIngegneristica = "%/" & CTortalorClassGlobal.ResourcesString("tmUITemperaturaFahrenheit")
            m_PVNominalWorkCellTemp.Min = -600
            m_PVNominalWorkCellTemp.Max = 4000
            m_PVNominalWorkCellTemp.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmUITemperaturaFahrenheit")
        End If
        m_PVPowerTempCoeff.DPScaleFixed = 2
        m_PVNominalWorkCellTemp.DPScaleFixed = 4
        m_PVOtherPowerLoss.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmPerCento")
        m_PVOtherPowerLoss.DPScaleFixed = 4
        m_PVOtherPowerLoss.Min = 0
        m_PVOtherPowerLoss.Max = 1000
        m_SetPoint1.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmPerCento")
        m_SetPoint1.DPScaleFixed = 4
        m_SetPoint1.Min = 0
        m_SetPoint1.Max = 1000
        m_SetPoint2.UnitaIngegneristica = CTortalorClassGlobal.ResourcesString("tmPerCento")
        m_SetPoint2.DPScaleFixed = 4
        m_SetPoint2.Min = 0
        m_SetPoint2.Max = 1000

        m_Delay.UnitaIngegneristica = "s."
        m_Delay.DPScaleFixed = 5
        m_Delay.Min = 0
        m_Delay.Max = 3600

        ' The theft-alarm frame is enabled when any of the first three DigInUseBitMask entries is
        ' nonzero. It is disabled only when all three are 0.
        frmAlarmLinkTheftFibraOttica.Enabled = Not (m_VmuMMainParameter.LinkAlarm.DigInUseBitMask(0) = 0) Or Not (m_VmuMMainParameter.LinkAlarm.DigInUseBitMask(1) = 0) Or Not (m_VmuMMainParameter.LinkAlarm.DigInUseBitMask(2) = 0)
    End Sub

    Protected Overrides Sub OnShown(ByVal e As System.EventArgs)
        ' Clearing first means that showing the page again does not append a second copy of the
        ' lists.
        m_VmuMParameterLinkModuleError.Clear()
        m_AlarmLinkTheftFibraOttica.Clear()
        m_DCACEfficiencyAlarmLink.Clear()
        ' CaricaListAlarmLink is called with its default and with False, giving two lists. The
        ' DC/AC efficiency link gets the first list; the module-error and theft links share the
        ' second.
        Dim ListElimina() As CListControlItem = m_VmuMMainParameter.LinkAlarm.CaricaListAlarmLink()
        Dim Listmantieni() As CListControlItem = m_VmuMMainParameter.LinkAlarm.CaricaListAlarmLink(False)
        m_VmuMParameterLinkModuleError.ctrl.Items.AddRange(Listmantieni)
        m_AlarmLinkTheftFibraOttica.ctrl.Items.AddRange(Listmantieni)
        m_DCACEfficiencyAlarmLink.ctrl.Items.AddRange(ListElimina)
        MyBase.OnShown(e)
    End Sub

    Public Overrides Sub GetControlData()
        MyBase.GetControlData()
        With m_VmuMMainParameter
            ' Every value is narrowed with CShort, so a control value outside -32768 to 32767
            ' raises OverflowException and stops the write-back partway through.
            .DataOra = CShort(m_DataOra.Value)
            ' The flag is reset first, so both an unchecked and an indeterminate box store 0; only
            ' Checked stores 1.
            .DayLightSaving = 0
            If Me.chkDayLightSaving.CheckState = CheckState.Checked Then
                .DayLightSaving = 1
            End If
            .DataLogEnable = CShort(m_DataLogEnable.SelectedItem)
            .DataLogTimeInt = CShort(m_DataLogTimeInt.SelectedItem)
            .DCACEfficiencyEnable = CShort(m_DCACEfficiencyEnable.SelectedItem)
            .SourceACEnergy = CShort(m_SourceACEnergy.Value)
            .DigitalInputPrescaler = CShort(m_DigitalInputPrescaler.Value)
            .EnergyCounterInstr = CShort(m_EnergyCounterInstr.SelectedItem)
            .PVEfficiencyEnable = CShort(m_PVEfficiencyEnable.SelectedItem)
            .PVEfficiencyCalcType = CShort(m_PVEfficiencyCalcType.Value)
            .StringControlFunction = CShort(m_StringControlFunction.Value)
            .Password = CShort(Me.m_Password.Value)
            .BaudRate = CShort(m_BaudRate.SelectedItem)
            .AlarmLinkModuleError = CShort(m_VmuMParameterLinkModuleError.SelectedItem)
            .AlarmLinkTheftFibraOttica = CShort(m_AlarmLinkTheftFibraOttica.SelectedItem)

            .AlarmNegativeCurrentString = CShort(m_AlarmNegativeCurrentString.SelectedItem)

            .PVMaximumPower = CShort(m_PVMaximumPower.Value)
            .PVPowerTempCoeff = CShort(m_PVPowerTempCoeff.Value)
            .PVNominalWorkCellTemp = CShort(m_PVNominalWorkCellTemp.Value)
            .PVOtherPowerLoss = CShort(m_PVOtherPowerLoss.Value)
            ' The model holds this value in tenths, so a control value of 4 is stored as 40.
            .StringControlWindowAlarm = CShort(m_StringControlWindowAlarm.Value * 10)

            .DCACEfficiencyAlarmLink = CShort(m_DCACEfficiencyAlarmLink.SelectedItem)
            .SetPoint1 = CShort(m_SetPoint1.Value)
            .SetPoint2 = CShort(m_SetPoint2.Value)
            .Delay = CShort(m_Delay.Value)
        End With
    End Sub

    Public Overrides Sub SetControlData()
        MyBase.SetControlData()
        With m_VmuMMainParameter
            m_DataOra.Value = .DataOra
            chkDayLightSaving.CheckState = CheckState.Unchecked
            ' Only a stored value of exactly 1 checks the box; 0 or any other number leaves it
            ' unchecked.
            If .DayLightSaving = 1 Then
                chkDayLightSaving.CheckState = CheckState.Checked
            End If
            m_DataLogEnable.SelectedItem = .DataLogEnable
            m_DataLogTimeInt.SelectedItem = .DataLogTimeInt

            m_DCACEfficiencyEnable.SelectedItem = .DCACEfficiencyEnable
            m_SourceACEnergy.Value = .SourceACEnergy
            m_DigitalInputPrescaler.Value = .DigitalInputPrescaler
            m_EnergyCounterInstr.SelectedItem = .EnergyCounterInstr

            m_PVEfficiencyEnable.SelectedItem = .PVEfficiencyEnable
            m_PVEfficiencyCalcType.Value = .PVEfficiencyCalcType

            m_StringControlFunction.Value = .StringControlFunction
            m_Password.Value = .Password
            m_BaudRate.SelectedItem = .BaudRate
            m_VmuMParameterLinkModuleError.SelectedItem = .AlarmLinkModuleError
            m_AlarmLinkTheftFibraOttica.SelectedItem = .AlarmLinkTheftFibraOttica

            m_AlarmNegativeCurrentString.SelectedItem = .AlarmNegativeCurrentString

            m_PVMaximumPower.Value = .PVMaximumPower
            m_PVPowerTempCoeff.Value = .PVPowerTempCoeff
            m_PVNominalWorkCellTemp.Value = .PVNominalWorkCellTemp
            m_PVOtherPowerLoss.Value = .PVOtherPowerLoss
            ' Integer division reverses the times-ten scaling and drops the remainder. Stored 40
            ' shows 4, and stored 45 also shows 4, so saving again writes 40.
            m_StringControlWindowAlarm.Value = .StringControlWindowAlarm \ 10
            m_DCACEfficiencyAlarmLink.SelectedItem = .DCACEfficiencyAlarmLink
            m_SetPoint1.Value = .SetPoint1
            m_SetPoint2.Value = .SetPoint2
            m_Delay.Value = .Delay
        End With
    End Sub

    Private Sub m_StringControlFunction_ChangedItem(ByVal oldItem As Integer, ByVal newItem As Integer) Handles m_StringControlFunction.ChangedItem
        ' The frame caption is formatted from the resource text of the chosen option. Item 0
        ' disables the whole string-control frame.
        frmStringControl.Text = String.Format(CTortalorClassGlobal.ResourcesString("tmFunzioneControlloStringa"), CTortalorClassGlobal.ResourcesString("optStringControlFunct", newItem))
        frmStringControl.Enabled = If(newItem = 0, False, True)
    End Sub

    Private Sub m_DCACEfficiencyEnable_ChangedItem() Handles m_DCACEfficiencyEnable.ChangedItem
        ' Any change here or to the AC energy source clears ShortCutToEnd.
        Me.ShortCutToEnd = False
        frmSourceACEnergy.Enabled = m_DCACEfficiencyEnable.SelectedItem = 1
        ' The BOS alarm frame needs efficiency enabled (1) and source item 0. This handler and the
        ' source handler both recompute it, so either change keeps it in step.
        frmBOSEfficiencyAlarm.Enabled = (m_DCACEfficiencyEnable.SelectedItem = 1) And (m_SourceACEnergy.Value = 0)
    End Sub

    Private Sub m_SourceACEnergy_ChangedItem(ByVal oldItem As Integer, ByVal newItem As Integer) Handles m_SourceACEnergy.ChangedItem
        Me.ShortCutToEnd = False
        ' Source item 0 enables the digital-input prescaler and its label. Item 1 enables the
        ' energy-counter instrument combo instead.
        Label1.Enabled = newItem = 0
        m_DigitalInputPrescaler.Enabled = newItem = 0

        Label2.Enabled = newItem = 1
        m_EnergyCounterInstr.ctrl.Enabled = newItem = 1
        ' The new item comes from the event argument rather than m_SourceACEnergy.Value, so the
        ' frame follows the selection being made.
        frmBOSEfficiencyAlarm.Enabled = (m_DCACEfficiencyEnable.SelectedItem = 1) And (newItem = 0)
    End Sub

    Private Sub m_PVEfficiencyEnable_ChangedItem() Handles m_PVEfficiencyEnable.ChangedItem
        ' Checking the combo's own Enabled keeps the calculation-type group disabled in the
        ' reduced layout, where ImpostaControlli disables that combo. Otherwise the group is
        ' enabled only for selection 1.
        m_PVEfficiencyCalcType.Enabled = m_PVEfficiencyEnable.ctrl.Enabled AndAlso m_PVEfficiencyEnable.SelectedItem = 1
    End Sub

    Private Sub m_PVEfficiencyCalcType_ChangedItem(ByVal oldItem As Integer, ByVal newItem As Integer) Handles m_PVEfficiencyCalcType.ChangedItem
        ' Calculation type 0 disables the PV parameter frame. Type 1 keeps the frame but disables
        ' the nominal cell temperature input and its label. Type 2 leaves everything enabled.
        frmPVParameter.Enabled = newItem <> 0
        Label5.Enabled = newItem <> 1
        m_PVNominalWorkCellTemp.Enabled = newItem <> 1
    End Sub

    Private Sub m_DCACEfficiencyAlarmLink_ChangedItem() Handles m_DCACEfficiencyAlarmLink.ChangedItem
        ' The BOS alarm parameters are editable only for link selections other than the first two
        ' items, 0 and 1.
        pnlParmetriBOSAlarm.Enabled = (m_DCACEfficiencyAlarmLink.SelectedItem <> 0) And (m_DCACEfficiencyAlarmLink.SelectedItem <> 1)
    End Sub

    Private Sub m_DataLogEnable_ChangedItem() Handles m_DataLogEnable.ChangedItem
        ' The logging interval and its label are enabled only when data logging is set to 1, so
        ' the interval is inactive while logging is off.
        Label14.Enabled = m_DataLogEnable.SelectedItem = 1
        m_DataLogTimeInt.ctrl.Enabled = m_DataLogEnable.SelectedItem = 1
    End Sub
End Class

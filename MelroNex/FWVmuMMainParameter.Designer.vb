<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FWVmuMMainParameter
    Inherits MelroNex.FWizardBase

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlMaster = New System.Windows.Forms.Panel
        Me.pnlNoTab = New System.Windows.Forms.Panel
        Me.frmAlarmNegativeCurrentString = New System.Windows.Forms.GroupBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.cmbAlarmNegativeCurrentString = New System.Windows.Forms.ComboBox
        Me.frmErrorType = New System.Windows.Forms.GroupBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.cmbErrorTypeAlarmLink = New System.Windows.Forms.ComboBox
        Me.frmAlarmLinkTheftFibraOttica = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.cmbAlarmLinkTheftFibraOttica = New System.Windows.Forms.ComboBox
        Me.tsBOS_PV_StringControl = New System.Windows.Forms.TabControl
        Me.TabPageBOSEfficiency = New System.Windows.Forms.TabPage
        Me.frmSourceACEnergy = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.m_DigitalInputPrescaler = New MelroNex.TortalorNumericBoxDPScale
        Me.cmbEnergyCounterInstr = New System.Windows.Forms.ComboBox
        Me.optSourceACEnergy000 = New System.Windows.Forms.RadioButton
        Me.optSourceACEnergy001 = New System.Windows.Forms.RadioButton
        Me.cmbDCACEfficiencyEnable = New System.Windows.Forms.ComboBox
        Me.TabPagePVEfficiencyMeasure = New System.Windows.Forms.TabPage
        Me.frmPVParameter = New System.Windows.Forms.GroupBox
        Me.m_PVMaximumPower = New MelroNex.TortalorNumericBoxDPScale
        Me.cmbDigOut = New System.Windows.Forms.ComboBox
        Me.m_PVOtherPowerLoss = New MelroNex.TortalorNumericBoxDPScale
        Me.m_PVNominalWorkCellTemp = New MelroNex.TortalorNumericBoxDPScale
        Me.m_PVPowerTempCoeff = New MelroNex.TortalorNumericBoxDPScale
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.cmbPVEfficiencyMeasure = New System.Windows.Forms.ComboBox
        Me.frmCalculationType = New System.Windows.Forms.GroupBox
        Me.optCalculationType000 = New System.Windows.Forms.RadioButton
        Me.optCalculationType001 = New System.Windows.Forms.RadioButton
        Me.optCalculationType002 = New System.Windows.Forms.RadioButton
        Me.TabPageStringControlFunct = New System.Windows.Forms.TabPage
        Me.frmStringControl = New System.Windows.Forms.GroupBox
        Me.m_StringControlWindowAlarm = New MelroNex.TortalorNumericBoxDPScale
        Me.Label3 = New System.Windows.Forms.Label
        Me.frmStringControlFunct = New System.Windows.Forms.GroupBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.TabPageBOSEfficiencyAlarm = New System.Windows.Forms.TabPage
        Me.frmBOSEfficiencyAlarm = New System.Windows.Forms.GroupBox
        Me.pnlParmetriBOSAlarm = New System.Windows.Forms.Panel
        Me.m_SetPoint2 = New MelroNex.TortalorNumericBoxDPScale
        Me.Label12 = New System.Windows.Forms.Label
        Me.m_Delay = New MelroNex.TortalorNumericBoxDPScale
        Me.Label11 = New System.Windows.Forms.Label
        Me.m_SetPoint1 = New MelroNex.TortalorNumericBoxDPScale
        Me.Label10 = New System.Windows.Forms.Label
        Me.cmbDCACEfficiencyAlarmLink = New System.Windows.Forms.ComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.pnlMainMaster = New System.Windows.Forms.Panel
        Me.frmBaudRateRS485 = New System.Windows.Forms.GroupBox
        Me.cmbRS485BaudRate = New System.Windows.Forms.ComboBox
        Me.frmPasswordCfg = New System.Windows.Forms.GroupBox
        Me.m_Password = New System.Windows.Forms.NumericUpDown
        Me.frmDataLogger = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.cmbTimeInterval = New System.Windows.Forms.ComboBox
        Me.cmbDataLogEnable = New System.Windows.Forms.ComboBox
        Me.frmDataOra = New System.Windows.Forms.GroupBox
        Me.chkDayLightSaving = New System.Windows.Forms.CheckBox
        Me.optDataOra000 = New System.Windows.Forms.RadioButton
        Me.optDataOra001 = New System.Windows.Forms.RadioButton
        Me.pnlMaster.SuspendLayout()
        Me.pnlNoTab.SuspendLayout()
        Me.frmAlarmNegativeCurrentString.SuspendLayout()
        Me.frmErrorType.SuspendLayout()
        Me.frmAlarmLinkTheftFibraOttica.SuspendLayout()
        Me.tsBOS_PV_StringControl.SuspendLayout()
        Me.TabPageBOSEfficiency.SuspendLayout()
        Me.frmSourceACEnergy.SuspendLayout()
        Me.TabPagePVEfficiencyMeasure.SuspendLayout()
        Me.frmPVParameter.SuspendLayout()
        Me.frmCalculationType.SuspendLayout()
        Me.TabPageStringControlFunct.SuspendLayout()
        Me.frmStringControl.SuspendLayout()
        Me.frmStringControlFunct.SuspendLayout()
        Me.TabPageBOSEfficiencyAlarm.SuspendLayout()
        Me.frmBOSEfficiencyAlarm.SuspendLayout()
        Me.pnlParmetriBOSAlarm.SuspendLayout()
        Me.pnlMainMaster.SuspendLayout()
        Me.frmBaudRateRS485.SuspendLayout()
        Me.frmPasswordCfg.SuspendLayout()
        CType(Me.m_Password, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmDataLogger.SuspendLayout()
        Me.frmDataOra.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdEnd
        '
        Me.cmdEnd.Location = New System.Drawing.Point(604, 1)
        Me.cmdEnd.Text = ""
        '
        'cmdNext
        '
        Me.cmdNext.Location = New System.Drawing.Point(484, 1)
        Me.cmdNext.Text = ""
        '
        'cmdBack
        '
        Me.cmdBack.Location = New System.Drawing.Point(384, 1)
        Me.cmdBack.Text = ""
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Text = ""
        '
        'lblTitle
        '
        Me.lblTitle.Size = New System.Drawing.Size(650, 45)
        '
        'cmdDialogOK
        '
        Me.cmdDialogOK.Location = New System.Drawing.Point(230, 553)
        Me.cmdDialogOK.Text = ""
        '
        'cmdDialogCancel
        '
        Me.cmdDialogCancel.Location = New System.Drawing.Point(350, 554)
        Me.cmdDialogCancel.Text = ""
        '
        'pnlMaster
        '
        Me.pnlMaster.Controls.Add(Me.pnlNoTab)
        Me.pnlMaster.Controls.Add(Me.tsBOS_PV_StringControl)
        Me.pnlMaster.Location = New System.Drawing.Point(12, 191)
        Me.pnlMaster.Name = "pnlMaster"
        Me.pnlMaster.Size = New System.Drawing.Size(650, 361)
        Me.pnlMaster.TabIndex = 24
        '
        'pnlNoTab
        '
        Me.pnlNoTab.Controls.Add(Me.frmAlarmNegativeCurrentString)
        Me.pnlNoTab.Controls.Add(Me.frmErrorType)
        Me.pnlNoTab.Controls.Add(Me.frmAlarmLinkTheftFibraOttica)
        Me.pnlNoTab.Location = New System.Drawing.Point(2, 182)
        Me.pnlNoTab.Name = "pnlNoTab"
        Me.pnlNoTab.Size = New System.Drawing.Size(646, 176)
        Me.pnlNoTab.TabIndex = 22
        '
        'frmAlarmNegativeCurrentString
        '
        Me.frmAlarmNegativeCurrentString.Controls.Add(Me.Label19)
        Me.frmAlarmNegativeCurrentString.Controls.Add(Me.cmbAlarmNegativeCurrentString)
        Me.frmAlarmNegativeCurrentString.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAlarmNegativeCurrentString.Location = New System.Drawing.Point(357, 8)
        Me.frmAlarmNegativeCurrentString.Name = "frmAlarmNegativeCurrentString"
        Me.frmAlarmNegativeCurrentString.Size = New System.Drawing.Size(285, 71)
        Me.frmAlarmNegativeCurrentString.TabIndex = 27
        Me.frmAlarmNegativeCurrentString.TabStop = False
        Me.frmAlarmNegativeCurrentString.Text = "Corrente di stringa negativa"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 23)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(182, 13)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "Allarme e registrazione evento:"
        '
        'cmbAlarmNegativeCurrentString
        '
        Me.cmbAlarmNegativeCurrentString.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAlarmNegativeCurrentString.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAlarmNegativeCurrentString.FormattingEnabled = True
        Me.cmbAlarmNegativeCurrentString.Location = New System.Drawing.Point(9, 39)
        Me.cmbAlarmNegativeCurrentString.Name = "cmbAlarmNegativeCurrentString"
        Me.cmbAlarmNegativeCurrentString.Size = New System.Drawing.Size(148, 21)
        Me.cmbAlarmNegativeCurrentString.TabIndex = 1
        '
        'frmErrorType
        '
        Me.frmErrorType.Controls.Add(Me.Label18)
        Me.frmErrorType.Controls.Add(Me.Label17)
        Me.frmErrorType.Controls.Add(Me.Label16)
        Me.frmErrorType.Controls.Add(Me.cmbErrorTypeAlarmLink)
        Me.frmErrorType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmErrorType.Location = New System.Drawing.Point(4, 85)
        Me.frmErrorType.Name = "frmErrorType"
        Me.frmErrorType.Size = New System.Drawing.Size(389, 84)
        Me.frmErrorType.TabIndex = 26
        Me.frmErrorType.TabStop = False
        Me.frmErrorType.Text = "GroupBox3"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(179, 13)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "Insert string window alarm (%):"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 53)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(238, 13)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "An den Alarm angeschlossener Ausgang:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 33)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(258, 13)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Zeitweilige Unterbrechung wegen Datenregistrierung:"
        '
        'cmbErrorTypeAlarmLink
        '
        Me.cmbErrorTypeAlarmLink.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbErrorTypeAlarmLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbErrorTypeAlarmLink.FormattingEnabled = True
        Me.cmbErrorTypeAlarmLink.Location = New System.Drawing.Point(247, 49)
        Me.cmbErrorTypeAlarmLink.Name = "cmbErrorTypeAlarmLink"
        Me.cmbErrorTypeAlarmLink.Size = New System.Drawing.Size(129, 21)
        Me.cmbErrorTypeAlarmLink.TabIndex = 1
        '
        'frmAlarmLinkTheftFibraOttica
        '
        Me.frmAlarmLinkTheftFibraOttica.Controls.Add(Me.Label15)
        Me.frmAlarmLinkTheftFibraOttica.Controls.Add(Me.cmbAlarmLinkTheftFibraOttica)
        Me.frmAlarmLinkTheftFibraOttica.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAlarmLinkTheftFibraOttica.Location = New System.Drawing.Point(4, 8)
        Me.frmAlarmLinkTheftFibraOttica.Name = "frmAlarmLinkTheftFibraOttica"
        Me.frmAlarmLinkTheftFibraOttica.Size = New System.Drawing.Size(285, 71)
        Me.frmAlarmLinkTheftFibraOttica.TabIndex = 25
        Me.frmAlarmLinkTheftFibraOttica.TabStop = False
        Me.frmAlarmLinkTheftFibraOttica.Text = "GroupBox2"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(238, 13)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "An den Alarm angeschlossener Ausgang:"
        '
        'cmbAlarmLinkTheftFibraOttica
        '
        Me.cmbAlarmLinkTheftFibraOttica.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAlarmLinkTheftFibraOttica.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAlarmLinkTheftFibraOttica.FormattingEnabled = True
        Me.cmbAlarmLinkTheftFibraOttica.Location = New System.Drawing.Point(9, 39)
        Me.cmbAlarmLinkTheftFibraOttica.Name = "cmbAlarmLinkTheftFibraOttica"
        Me.cmbAlarmLinkTheftFibraOttica.Size = New System.Drawing.Size(148, 21)
        Me.cmbAlarmLinkTheftFibraOttica.TabIndex = 1
        '
        'tsBOS_PV_StringControl
        '
        Me.tsBOS_PV_StringControl.Controls.Add(Me.TabPageBOSEfficiency)
        Me.tsBOS_PV_StringControl.Controls.Add(Me.TabPagePVEfficiencyMeasure)
        Me.tsBOS_PV_StringControl.Controls.Add(Me.TabPageStringControlFunct)
        Me.tsBOS_PV_StringControl.Controls.Add(Me.TabPageBOSEfficiencyAlarm)
        Me.tsBOS_PV_StringControl.Location = New System.Drawing.Point(2, 2)
        Me.tsBOS_PV_StringControl.Name = "tsBOS_PV_StringControl"
        Me.tsBOS_PV_StringControl.SelectedIndex = 0
        Me.tsBOS_PV_StringControl.Size = New System.Drawing.Size(646, 178)
        Me.tsBOS_PV_StringControl.TabIndex = 21
        '
        'TabPageBOSEfficiency
        '
        Me.TabPageBOSEfficiency.Controls.Add(Me.frmSourceACEnergy)
        Me.TabPageBOSEfficiency.Controls.Add(Me.cmbDCACEfficiencyEnable)
        Me.TabPageBOSEfficiency.Location = New System.Drawing.Point(4, 22)
        Me.TabPageBOSEfficiency.Name = "TabPageBOSEfficiency"
        Me.TabPageBOSEfficiency.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageBOSEfficiency.Size = New System.Drawing.Size(638, 152)
        Me.TabPageBOSEfficiency.TabIndex = 0
        Me.TabPageBOSEfficiency.Tag = "TagParametriEfficienzaBOS.htm"
        Me.TabPageBOSEfficiency.Text = "Misura efficienza BOS"
        Me.TabPageBOSEfficiency.UseVisualStyleBackColor = True
        '
        'frmSourceACEnergy
        '
        Me.frmSourceACEnergy.Controls.Add(Me.Label2)
        Me.frmSourceACEnergy.Controls.Add(Me.Label1)
        Me.frmSourceACEnergy.Controls.Add(Me.m_DigitalInputPrescaler)
        Me.frmSourceACEnergy.Controls.Add(Me.cmbEnergyCounterInstr)
        Me.frmSourceACEnergy.Controls.Add(Me.optSourceACEnergy000)
        Me.frmSourceACEnergy.Controls.Add(Me.optSourceACEnergy001)
        Me.frmSourceACEnergy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSourceACEnergy.Location = New System.Drawing.Point(6, 33)
        Me.frmSourceACEnergy.Name = "frmSourceACEnergy"
        Me.frmSourceACEnergy.Size = New System.Drawing.Size(626, 98)
        Me.frmSourceACEnergy.TabIndex = 7
        Me.frmSourceACEnergy.TabStop = False
        Me.frmSourceACEnergy.Tag = "TagParametriEfficienzaBOS.htm"
        Me.frmSourceACEnergy.Text = "GroupBox3"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(279, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(220, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Tag = "TagParametriEfficienzaBOS.htm"
        Me.Label2.Text = "Label2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(279, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(220, 17)
        Me.Label1.TabIndex = 5
        Me.Label1.Tag = "TagParametriEfficienzaBOS.htm"
        Me.Label1.Text = "Prova testo Prova testo Prova testo "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'm_DigitalInputPrescaler
        '
        Me.m_DigitalInputPrescaler.DPScale = 2
        Me.m_DigitalInputPrescaler.DPScaleMax = 2
        Me.m_DigitalInputPrescaler.DPScaleMin = 2
        Me.m_DigitalInputPrescaler.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_DigitalInputPrescaler.Location = New System.Drawing.Point(505, 19)
        Me.m_DigitalInputPrescaler.Max = 10000
        Me.m_DigitalInputPrescaler.Min = 1
        Me.m_DigitalInputPrescaler.Name = "m_DigitalInputPrescaler"
        Me.m_DigitalInputPrescaler.Size = New System.Drawing.Size(99, 20)
        Me.m_DigitalInputPrescaler.StopRaiseEvent = False
        Me.m_DigitalInputPrescaler.TabIndex = 4
        Me.m_DigitalInputPrescaler.Tag = "TagParametriEfficienzaBOS.htm"
        Me.m_DigitalInputPrescaler.Text = "0,001 "
        Me.m_DigitalInputPrescaler.UnitaIngegneristica = ""
        Me.m_DigitalInputPrescaler.Value = 1
        Me.m_DigitalInputPrescaler.ValueSingle = 0.001!
        '
        'cmbEnergyCounterInstr
        '
        Me.cmbEnergyCounterInstr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEnergyCounterInstr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEnergyCounterInstr.FormattingEnabled = True
        Me.cmbEnergyCounterInstr.Location = New System.Drawing.Point(505, 62)
        Me.cmbEnergyCounterInstr.Name = "cmbEnergyCounterInstr"
        Me.cmbEnergyCounterInstr.Size = New System.Drawing.Size(99, 21)
        Me.cmbEnergyCounterInstr.TabIndex = 3
        Me.cmbEnergyCounterInstr.Tag = "TagParametriEfficienzaBOS.htm"
        '
        'optSourceACEnergy000
        '
        Me.optSourceACEnergy000.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSourceACEnergy000.Location = New System.Drawing.Point(6, 19)
        Me.optSourceACEnergy000.Name = "optSourceACEnergy000"
        Me.optSourceACEnergy000.Size = New System.Drawing.Size(251, 31)
        Me.optSourceACEnergy000.TabIndex = 0
        Me.optSourceACEnergy000.TabStop = True
        Me.optSourceACEnergy000.Tag = "TagParametriEfficienzaBOS.htm"
        Me.optSourceACEnergy000.Text = "Prova testo Prova testo Prova testo Prova testo Prova testo Prova testo "
        Me.optSourceACEnergy000.UseVisualStyleBackColor = True
        '
        'optSourceACEnergy001
        '
        Me.optSourceACEnergy001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSourceACEnergy001.Location = New System.Drawing.Point(6, 56)
        Me.optSourceACEnergy001.Name = "optSourceACEnergy001"
        Me.optSourceACEnergy001.Size = New System.Drawing.Size(251, 31)
        Me.optSourceACEnergy001.TabIndex = 1
        Me.optSourceACEnergy001.TabStop = True
        Me.optSourceACEnergy001.Tag = "TagParametriEfficienzaBOS.htm"
        Me.optSourceACEnergy001.Text = "Prova testo Prova testo Prova testo Prova testo Prova testo Prova testo "
        Me.optSourceACEnergy001.UseVisualStyleBackColor = True
        '
        'cmbDCACEfficiencyEnable
        '
        Me.cmbDCACEfficiencyEnable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDCACEfficiencyEnable.FormattingEnabled = True
        Me.cmbDCACEfficiencyEnable.Location = New System.Drawing.Point(6, 6)
        Me.cmbDCACEfficiencyEnable.Name = "cmbDCACEfficiencyEnable"
        Me.cmbDCACEfficiencyEnable.Size = New System.Drawing.Size(143, 21)
        Me.cmbDCACEfficiencyEnable.TabIndex = 0
        Me.cmbDCACEfficiencyEnable.Tag = "TagParametriEfficienzaBOS.htm"
        '
        'TabPagePVEfficiencyMeasure
        '
        Me.TabPagePVEfficiencyMeasure.Controls.Add(Me.frmPVParameter)
        Me.TabPagePVEfficiencyMeasure.Controls.Add(Me.cmbPVEfficiencyMeasure)
        Me.TabPagePVEfficiencyMeasure.Controls.Add(Me.frmCalculationType)
        Me.TabPagePVEfficiencyMeasure.Location = New System.Drawing.Point(4, 22)
        Me.TabPagePVEfficiencyMeasure.Name = "TabPagePVEfficiencyMeasure"
        Me.TabPagePVEfficiencyMeasure.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPagePVEfficiencyMeasure.Size = New System.Drawing.Size(638, 152)
        Me.TabPagePVEfficiencyMeasure.TabIndex = 1
        Me.TabPagePVEfficiencyMeasure.Tag = "TagParametriEfficienzaStringa.htm"
        Me.TabPagePVEfficiencyMeasure.Text = "Misura dell'efficienza tortalor stringa"
        Me.TabPagePVEfficiencyMeasure.UseVisualStyleBackColor = True
        '
        'frmPVParameter
        '
        Me.frmPVParameter.Controls.Add(Me.m_PVMaximumPower)
        Me.frmPVParameter.Controls.Add(Me.cmbDigOut)
        Me.frmPVParameter.Controls.Add(Me.m_PVOtherPowerLoss)
        Me.frmPVParameter.Controls.Add(Me.m_PVNominalWorkCellTemp)
        Me.frmPVParameter.Controls.Add(Me.m_PVPowerTempCoeff)
        Me.frmPVParameter.Controls.Add(Me.Label7)
        Me.frmPVParameter.Controls.Add(Me.Label6)
        Me.frmPVParameter.Controls.Add(Me.Label5)
        Me.frmPVParameter.Controls.Add(Me.Label4)
        Me.frmPVParameter.Controls.Add(Me.Label8)
        Me.frmPVParameter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmPVParameter.Location = New System.Drawing.Point(280, 18)
        Me.frmPVParameter.Name = "frmPVParameter"
        Me.frmPVParameter.Size = New System.Drawing.Size(352, 117)
        Me.frmPVParameter.TabIndex = 3
        Me.frmPVParameter.TabStop = False
        Me.frmPVParameter.Tag = "TagParametriEfficienzaStringa.htm"
        Me.frmPVParameter.Text = "GroupBox1"
        '
        'm_PVMaximumPower
        '
        Me.m_PVMaximumPower.DPScale = 5
        Me.m_PVMaximumPower.DPScaleMax = 5
        Me.m_PVMaximumPower.DPScaleMin = 5
        Me.m_PVMaximumPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_PVMaximumPower.Location = New System.Drawing.Point(270, 18)
        Me.m_PVMaximumPower.Max = 1500
        Me.m_PVMaximumPower.Min = -1000
        Me.m_PVMaximumPower.Name = "m_PVMaximumPower"
        Me.m_PVMaximumPower.Size = New System.Drawing.Size(75, 20)
        Me.m_PVMaximumPower.StopRaiseEvent = False
        Me.m_PVMaximumPower.TabIndex = 14
        Me.m_PVMaximumPower.Tag = "TagParametriEfficienzaStringa.htm"
        Me.m_PVMaximumPower.Text = "0 "
        Me.m_PVMaximumPower.UnitaIngegneristica = ""
        Me.m_PVMaximumPower.Value = 0
        Me.m_PVMaximumPower.ValueSingle = 0.0!
        '
        'cmbDigOut
        '
        Me.cmbDigOut.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDigOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDigOut.FormattingEnabled = True
        Me.cmbDigOut.Location = New System.Drawing.Point(229, 211)
        Me.cmbDigOut.Name = "cmbDigOut"
        Me.cmbDigOut.Size = New System.Drawing.Size(164, 21)
        Me.cmbDigOut.TabIndex = 13
        '
        'm_PVOtherPowerLoss
        '
        Me.m_PVOtherPowerLoss.DPScale = 5
        Me.m_PVOtherPowerLoss.DPScaleMax = 5
        Me.m_PVOtherPowerLoss.DPScaleMin = 5
        Me.m_PVOtherPowerLoss.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_PVOtherPowerLoss.Location = New System.Drawing.Point(270, 84)
        Me.m_PVOtherPowerLoss.Max = 255
        Me.m_PVOtherPowerLoss.Min = 0
        Me.m_PVOtherPowerLoss.Name = "m_PVOtherPowerLoss"
        Me.m_PVOtherPowerLoss.Size = New System.Drawing.Size(75, 20)
        Me.m_PVOtherPowerLoss.StopRaiseEvent = False
        Me.m_PVOtherPowerLoss.TabIndex = 12
        Me.m_PVOtherPowerLoss.Tag = "TagParametriEfficienzaStringa.htm"
        Me.m_PVOtherPowerLoss.Text = "0 %"
        Me.m_PVOtherPowerLoss.UnitaIngegneristica = "%"
        Me.m_PVOtherPowerLoss.Value = 0
        Me.m_PVOtherPowerLoss.ValueSingle = 0.0!
        '
        'm_PVNominalWorkCellTemp
        '
        Me.m_PVNominalWorkCellTemp.DPScale = 5
        Me.m_PVNominalWorkCellTemp.DPScaleMax = 5
        Me.m_PVNominalWorkCellTemp.DPScaleMin = 5
        Me.m_PVNominalWorkCellTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_PVNominalWorkCellTemp.Location = New System.Drawing.Point(293, 62)
        Me.m_PVNominalWorkCellTemp.Max = 1500
        Me.m_PVNominalWorkCellTemp.Min = -1000
        Me.m_PVNominalWorkCellTemp.Name = "m_PVNominalWorkCellTemp"
        Me.m_PVNominalWorkCellTemp.Size = New System.Drawing.Size(52, 20)
        Me.m_PVNominalWorkCellTemp.StopRaiseEvent = False
        Me.m_PVNominalWorkCellTemp.TabIndex = 11
        Me.m_PVNominalWorkCellTemp.Tag = "TagParametriEfficienzaStringa.htm"
        Me.m_PVNominalWorkCellTemp.Text = "0 "
        Me.m_PVNominalWorkCellTemp.UnitaIngegneristica = ""
        Me.m_PVNominalWorkCellTemp.Value = 0
        Me.m_PVNominalWorkCellTemp.ValueSingle = 0.0!
        '
        'm_PVPowerTempCoeff
        '
        Me.m_PVPowerTempCoeff.DPScale = 2
        Me.m_PVPowerTempCoeff.DPScaleMax = 2
        Me.m_PVPowerTempCoeff.DPScaleMin = 2
        Me.m_PVPowerTempCoeff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_PVPowerTempCoeff.Location = New System.Drawing.Point(270, 40)
        Me.m_PVPowerTempCoeff.Max = 1000
        Me.m_PVPowerTempCoeff.Min = -1000
        Me.m_PVPowerTempCoeff.Name = "m_PVPowerTempCoeff"
        Me.m_PVPowerTempCoeff.Size = New System.Drawing.Size(75, 20)
        Me.m_PVPowerTempCoeff.StopRaiseEvent = False
        Me.m_PVPowerTempCoeff.TabIndex = 10
        Me.m_PVPowerTempCoeff.Tag = "TagParametriEfficienzaStringa.htm"
        Me.m_PVPowerTempCoeff.Text = "0,000 "
        Me.m_PVPowerTempCoeff.UnitaIngegneristica = ""
        Me.m_PVPowerTempCoeff.Value = 0
        Me.m_PVPowerTempCoeff.ValueSingle = 0.0!
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(14, 219)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(209, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Salida digital vinculada a la alamra:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 91)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Tag = "TagParametriEfficienzaStringa.htm"
        Me.Label6.Text = "Label6"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(259, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Tag = "TagParametriEfficienzaStringa.htm"
        Me.Label5.Text = "Température nominale de travail de la cellule (NOCT):"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Tag = "TagParametriEfficienzaStringa.htm"
        Me.Label4.Text = "Label4"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Tag = "TagParametriEfficienzaStringa.htm"
        Me.Label8.Text = "Label8"
        '
        'cmbPVEfficiencyMeasure
        '
        Me.cmbPVEfficiencyMeasure.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPVEfficiencyMeasure.FormattingEnabled = True
        Me.cmbPVEfficiencyMeasure.Location = New System.Drawing.Point(7, 16)
        Me.cmbPVEfficiencyMeasure.Name = "cmbPVEfficiencyMeasure"
        Me.cmbPVEfficiencyMeasure.Size = New System.Drawing.Size(149, 21)
        Me.cmbPVEfficiencyMeasure.TabIndex = 2
        Me.cmbPVEfficiencyMeasure.Tag = "TagParametriEfficienzaStringa.htm"
        '
        'frmCalculationType
        '
        Me.frmCalculationType.Controls.Add(Me.optCalculationType000)
        Me.frmCalculationType.Controls.Add(Me.optCalculationType001)
        Me.frmCalculationType.Controls.Add(Me.optCalculationType002)
        Me.frmCalculationType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmCalculationType.Location = New System.Drawing.Point(7, 43)
        Me.frmCalculationType.Name = "frmCalculationType"
        Me.frmCalculationType.Size = New System.Drawing.Size(263, 92)
        Me.frmCalculationType.TabIndex = 1
        Me.frmCalculationType.TabStop = False
        Me.frmCalculationType.Tag = "TagParametriEfficienzaStringa.htm"
        Me.frmCalculationType.Text = "Tipo di calcolo dell'efficienza tortalor stringa"
        '
        'optCalculationType000
        '
        Me.optCalculationType000.AutoSize = True
        Me.optCalculationType000.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCalculationType000.Location = New System.Drawing.Point(6, 22)
        Me.optCalculationType000.Name = "optCalculationType000"
        Me.optCalculationType000.Size = New System.Drawing.Size(90, 17)
        Me.optCalculationType000.TabIndex = 2
        Me.optCalculationType000.TabStop = True
        Me.optCalculationType000.Tag = "TagParametriEfficienzaStringa.htm"
        Me.optCalculationType000.Text = "RadioButton3"
        Me.optCalculationType000.UseVisualStyleBackColor = True
        '
        'optCalculationType001
        '
        Me.optCalculationType001.AutoSize = True
        Me.optCalculationType001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCalculationType001.Location = New System.Drawing.Point(6, 43)
        Me.optCalculationType001.Name = "optCalculationType001"
        Me.optCalculationType001.Size = New System.Drawing.Size(90, 17)
        Me.optCalculationType001.TabIndex = 1
        Me.optCalculationType001.TabStop = True
        Me.optCalculationType001.Tag = "TagParametriEfficienzaStringa.htm"
        Me.optCalculationType001.Text = "RadioButton2"
        Me.optCalculationType001.UseVisualStyleBackColor = True
        '
        'optCalculationType002
        '
        Me.optCalculationType002.AutoSize = True
        Me.optCalculationType002.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCalculationType002.Location = New System.Drawing.Point(6, 64)
        Me.optCalculationType002.Name = "optCalculationType002"
        Me.optCalculationType002.Size = New System.Drawing.Size(90, 17)
        Me.optCalculationType002.TabIndex = 0
        Me.optCalculationType002.TabStop = True
        Me.optCalculationType002.Tag = "TagParametriEfficienzaStringa.htm"
        Me.optCalculationType002.Text = "RadioButton1"
        Me.optCalculationType002.UseVisualStyleBackColor = True
        '
        'TabPageStringControlFunct
        '
        Me.TabPageStringControlFunct.Controls.Add(Me.frmStringControl)
        Me.TabPageStringControlFunct.Controls.Add(Me.frmStringControlFunct)
        Me.TabPageStringControlFunct.Location = New System.Drawing.Point(4, 22)
        Me.TabPageStringControlFunct.Name = "TabPageStringControlFunct"
        Me.TabPageStringControlFunct.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageStringControlFunct.Size = New System.Drawing.Size(638, 152)
        Me.TabPageStringControlFunct.TabIndex = 2
        Me.TabPageStringControlFunct.Tag = "TagParametriControlloStringa.htm"
        Me.TabPageStringControlFunct.Text = "Selezione funzione controllo stringa"
        Me.TabPageStringControlFunct.UseVisualStyleBackColor = True
        '
        'frmStringControl
        '
        Me.frmStringControl.Controls.Add(Me.m_StringControlWindowAlarm)
        Me.frmStringControl.Controls.Add(Me.Label3)
        Me.frmStringControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmStringControl.Location = New System.Drawing.Point(6, 96)
        Me.frmStringControl.Name = "frmStringControl"
        Me.frmStringControl.Size = New System.Drawing.Size(364, 50)
        Me.frmStringControl.TabIndex = 10
        Me.frmStringControl.TabStop = False
        Me.frmStringControl.Tag = "TagParametriControlloStringa.htm"
        Me.frmStringControl.Text = "Funzione controllo stringa (...)"
        '
        'm_StringControlWindowAlarm
        '
        Me.m_StringControlWindowAlarm.DPScale = 5
        Me.m_StringControlWindowAlarm.DPScaleMax = 5
        Me.m_StringControlWindowAlarm.DPScaleMin = 5
        Me.m_StringControlWindowAlarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_StringControlWindowAlarm.Location = New System.Drawing.Point(249, 19)
        Me.m_StringControlWindowAlarm.Max = 100
        Me.m_StringControlWindowAlarm.Min = 0
        Me.m_StringControlWindowAlarm.Name = "m_StringControlWindowAlarm"
        Me.m_StringControlWindowAlarm.Size = New System.Drawing.Size(66, 20)
        Me.m_StringControlWindowAlarm.StopRaiseEvent = False
        Me.m_StringControlWindowAlarm.TabIndex = 2
        Me.m_StringControlWindowAlarm.Tag = "TagParametriControlloStringa.htm"
        Me.m_StringControlWindowAlarm.Text = "0 %"
        Me.m_StringControlWindowAlarm.UnitaIngegneristica = "%"
        Me.m_StringControlWindowAlarm.Value = 0
        Me.m_StringControlWindowAlarm.ValueSingle = 0.0!
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(37, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(148, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Tag = "TagParametriControlloStringa.htm"
        Me.Label3.Text = "Insert string window alarm (%):"
        '
        'frmStringControlFunct
        '
        Me.frmStringControlFunct.Controls.Add(Me.RadioButton1)
        Me.frmStringControlFunct.Controls.Add(Me.RadioButton2)
        Me.frmStringControlFunct.Controls.Add(Me.RadioButton3)
        Me.frmStringControlFunct.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmStringControlFunct.Location = New System.Drawing.Point(6, 6)
        Me.frmStringControlFunct.Name = "frmStringControlFunct"
        Me.frmStringControlFunct.Size = New System.Drawing.Size(364, 86)
        Me.frmStringControlFunct.TabIndex = 2
        Me.frmStringControlFunct.TabStop = False
        Me.frmStringControlFunct.Tag = "TagParametriControlloStringa.htm"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(6, 17)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton1.TabIndex = 2
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Tag = "TagParametriControlloStringa.htm"
        Me.RadioButton1.Text = "RadioButton3"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(6, 38)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Tag = "TagParametriControlloStringa.htm"
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(6, 59)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton3.TabIndex = 0
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Tag = "TagParametriControlloStringa.htm"
        Me.RadioButton3.Text = "RadioButton1"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'TabPageBOSEfficiencyAlarm
        '
        Me.TabPageBOSEfficiencyAlarm.Controls.Add(Me.frmBOSEfficiencyAlarm)
        Me.TabPageBOSEfficiencyAlarm.Location = New System.Drawing.Point(4, 22)
        Me.TabPageBOSEfficiencyAlarm.Name = "TabPageBOSEfficiencyAlarm"
        Me.TabPageBOSEfficiencyAlarm.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageBOSEfficiencyAlarm.Size = New System.Drawing.Size(638, 152)
        Me.TabPageBOSEfficiencyAlarm.TabIndex = 3
        Me.TabPageBOSEfficiencyAlarm.Tag = "TagParametriAllarmeBOS.htm"
        Me.TabPageBOSEfficiencyAlarm.Text = "Impostazione allarme efficienza BOS"
        Me.TabPageBOSEfficiencyAlarm.UseVisualStyleBackColor = True
        '
        'frmBOSEfficiencyAlarm
        '
        Me.frmBOSEfficiencyAlarm.Controls.Add(Me.pnlParmetriBOSAlarm)
        Me.frmBOSEfficiencyAlarm.Controls.Add(Me.cmbDCACEfficiencyAlarmLink)
        Me.frmBOSEfficiencyAlarm.Controls.Add(Me.ComboBox1)
        Me.frmBOSEfficiencyAlarm.Controls.Add(Me.Label9)
        Me.frmBOSEfficiencyAlarm.Controls.Add(Me.Label13)
        Me.frmBOSEfficiencyAlarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmBOSEfficiencyAlarm.Location = New System.Drawing.Point(142, 6)
        Me.frmBOSEfficiencyAlarm.Name = "frmBOSEfficiencyAlarm"
        Me.frmBOSEfficiencyAlarm.Size = New System.Drawing.Size(355, 128)
        Me.frmBOSEfficiencyAlarm.TabIndex = 4
        Me.frmBOSEfficiencyAlarm.TabStop = False
        Me.frmBOSEfficiencyAlarm.Tag = "TagParametriAllarmeBOS.htm"
        '
        'pnlParmetriBOSAlarm
        '
        Me.pnlParmetriBOSAlarm.Controls.Add(Me.m_SetPoint2)
        Me.pnlParmetriBOSAlarm.Controls.Add(Me.Label12)
        Me.pnlParmetriBOSAlarm.Controls.Add(Me.m_Delay)
        Me.pnlParmetriBOSAlarm.Controls.Add(Me.Label11)
        Me.pnlParmetriBOSAlarm.Controls.Add(Me.m_SetPoint1)
        Me.pnlParmetriBOSAlarm.Controls.Add(Me.Label10)
        Me.pnlParmetriBOSAlarm.Location = New System.Drawing.Point(6, 44)
        Me.pnlParmetriBOSAlarm.Name = "pnlParmetriBOSAlarm"
        Me.pnlParmetriBOSAlarm.Size = New System.Drawing.Size(344, 74)
        Me.pnlParmetriBOSAlarm.TabIndex = 15
        '
        'm_SetPoint2
        '
        Me.m_SetPoint2.DPScale = 5
        Me.m_SetPoint2.DPScaleMax = 5
        Me.m_SetPoint2.DPScaleMin = 5
        Me.m_SetPoint2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_SetPoint2.Location = New System.Drawing.Point(264, 27)
        Me.m_SetPoint2.Max = 1500
        Me.m_SetPoint2.Min = -1000
        Me.m_SetPoint2.Name = "m_SetPoint2"
        Me.m_SetPoint2.Size = New System.Drawing.Size(75, 20)
        Me.m_SetPoint2.StopRaiseEvent = False
        Me.m_SetPoint2.TabIndex = 11
        Me.m_SetPoint2.Tag = "TagParametriAllarmeBOS.htm"
        Me.m_SetPoint2.Text = "0 "
        Me.m_SetPoint2.UnitaIngegneristica = ""
        Me.m_SetPoint2.Value = 0
        Me.m_SetPoint2.ValueSingle = 0.0!
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(3, 11)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 13)
        Me.Label12.TabIndex = 3
        Me.Label12.Tag = "TagParametriAllarmeBOS.htm"
        Me.Label12.Text = "Label12"
        '
        'm_Delay
        '
        Me.m_Delay.DPScale = 5
        Me.m_Delay.DPScaleMax = 5
        Me.m_Delay.DPScaleMin = 5
        Me.m_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Delay.Location = New System.Drawing.Point(264, 49)
        Me.m_Delay.Max = 3600
        Me.m_Delay.Min = 0
        Me.m_Delay.Name = "m_Delay"
        Me.m_Delay.Size = New System.Drawing.Size(75, 20)
        Me.m_Delay.StopRaiseEvent = False
        Me.m_Delay.TabIndex = 12
        Me.m_Delay.Tag = "TagParametriAllarmeBOS.htm"
        Me.m_Delay.Text = "0 s."
        Me.m_Delay.UnitaIngegneristica = "s."
        Me.m_Delay.Value = 0
        Me.m_Delay.ValueSingle = 0.0!
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(3, 33)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Tag = "TagParametriAllarmeBOS.htm"
        Me.Label11.Text = "Label11"
        '
        'm_SetPoint1
        '
        Me.m_SetPoint1.DPScale = 5
        Me.m_SetPoint1.DPScaleMax = 5
        Me.m_SetPoint1.DPScaleMin = 5
        Me.m_SetPoint1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_SetPoint1.Location = New System.Drawing.Point(264, 5)
        Me.m_SetPoint1.Max = 1500
        Me.m_SetPoint1.Min = -1000
        Me.m_SetPoint1.Name = "m_SetPoint1"
        Me.m_SetPoint1.Size = New System.Drawing.Size(75, 20)
        Me.m_SetPoint1.StopRaiseEvent = False
        Me.m_SetPoint1.TabIndex = 10
        Me.m_SetPoint1.Tag = "TagParametriAllarmeBOS.htm"
        Me.m_SetPoint1.Text = "0 "
        Me.m_SetPoint1.UnitaIngegneristica = ""
        Me.m_SetPoint1.Value = 0
        Me.m_SetPoint1.ValueSingle = 0.0!
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(3, 55)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 5
        Me.Label10.Tag = "TagParametriAllarmeBOS.htm"
        Me.Label10.Text = "Label10"
        '
        'cmbDCACEfficiencyAlarmLink
        '
        Me.cmbDCACEfficiencyAlarmLink.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDCACEfficiencyAlarmLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDCACEfficiencyAlarmLink.FormattingEnabled = True
        Me.cmbDCACEfficiencyAlarmLink.Location = New System.Drawing.Point(229, 17)
        Me.cmbDCACEfficiencyAlarmLink.Name = "cmbDCACEfficiencyAlarmLink"
        Me.cmbDCACEfficiencyAlarmLink.Size = New System.Drawing.Size(116, 21)
        Me.cmbDCACEfficiencyAlarmLink.TabIndex = 14
        Me.cmbDCACEfficiencyAlarmLink.Tag = "TagParametriAllarmeBOS.htm"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(229, 211)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(164, 21)
        Me.ComboBox1.TabIndex = 13
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(14, 219)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(209, 13)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Salida digital vinculada a la alamra:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(9, 25)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 13)
        Me.Label13.TabIndex = 2
        Me.Label13.Tag = "TagParametriAllarmeBOS.htm"
        Me.Label13.Text = "Label13"
        '
        'pnlMainMaster
        '
        Me.pnlMainMaster.Controls.Add(Me.frmBaudRateRS485)
        Me.pnlMainMaster.Controls.Add(Me.frmPasswordCfg)
        Me.pnlMainMaster.Controls.Add(Me.frmDataLogger)
        Me.pnlMainMaster.Controls.Add(Me.frmDataOra)
        Me.pnlMainMaster.Location = New System.Drawing.Point(12, 70)
        Me.pnlMainMaster.Name = "pnlMainMaster"
        Me.pnlMainMaster.Size = New System.Drawing.Size(650, 116)
        Me.pnlMainMaster.TabIndex = 23
        '
        'frmBaudRateRS485
        '
        Me.frmBaudRateRS485.Controls.Add(Me.cmbRS485BaudRate)
        Me.frmBaudRateRS485.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmBaudRateRS485.Location = New System.Drawing.Point(502, 63)
        Me.frmBaudRateRS485.Name = "frmBaudRateRS485"
        Me.frmBaudRateRS485.Size = New System.Drawing.Size(144, 48)
        Me.frmBaudRateRS485.TabIndex = 21
        Me.frmBaudRateRS485.TabStop = False
        Me.frmBaudRateRS485.Text = "???Impostazione RS485"
        '
        'cmbRS485BaudRate
        '
        Me.cmbRS485BaudRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRS485BaudRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRS485BaudRate.FormattingEnabled = True
        Me.cmbRS485BaudRate.Location = New System.Drawing.Point(12, 18)
        Me.cmbRS485BaudRate.Name = "cmbRS485BaudRate"
        Me.cmbRS485BaudRate.Size = New System.Drawing.Size(117, 21)
        Me.cmbRS485BaudRate.TabIndex = 0
        '
        'frmPasswordCfg
        '
        Me.frmPasswordCfg.Controls.Add(Me.m_Password)
        Me.frmPasswordCfg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmPasswordCfg.Location = New System.Drawing.Point(502, 5)
        Me.frmPasswordCfg.Name = "frmPasswordCfg"
        Me.frmPasswordCfg.Size = New System.Drawing.Size(144, 48)
        Me.frmPasswordCfg.TabIndex = 20
        Me.frmPasswordCfg.TabStop = False
        Me.frmPasswordCfg.Text = "???Password"
        '
        'm_Password
        '
        Me.m_Password.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Password.Location = New System.Drawing.Point(35, 18)
        Me.m_Password.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.m_Password.Name = "m_Password"
        Me.m_Password.Size = New System.Drawing.Size(77, 20)
        Me.m_Password.TabIndex = 0
        '
        'frmDataLogger
        '
        Me.frmDataLogger.Controls.Add(Me.Label14)
        Me.frmDataLogger.Controls.Add(Me.cmbTimeInterval)
        Me.frmDataLogger.Controls.Add(Me.cmbDataLogEnable)
        Me.frmDataLogger.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmDataLogger.Location = New System.Drawing.Point(234, 5)
        Me.frmDataLogger.Name = "frmDataLogger"
        Me.frmDataLogger.Size = New System.Drawing.Size(263, 106)
        Me.frmDataLogger.TabIndex = 19
        Me.frmDataLogger.TabStop = False
        Me.frmDataLogger.Text = "GroupBox2"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(6, 50)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(251, 29)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Zeitweilige Unterbrechung wegen Datenregistrierung:"
        '
        'cmbTimeInterval
        '
        Me.cmbTimeInterval.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTimeInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTimeInterval.FormattingEnabled = True
        Me.cmbTimeInterval.Location = New System.Drawing.Point(6, 79)
        Me.cmbTimeInterval.Name = "cmbTimeInterval"
        Me.cmbTimeInterval.Size = New System.Drawing.Size(121, 21)
        Me.cmbTimeInterval.TabIndex = 1
        '
        'cmbDataLogEnable
        '
        Me.cmbDataLogEnable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDataLogEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDataLogEnable.FormattingEnabled = True
        Me.cmbDataLogEnable.Location = New System.Drawing.Point(6, 19)
        Me.cmbDataLogEnable.Name = "cmbDataLogEnable"
        Me.cmbDataLogEnable.Size = New System.Drawing.Size(121, 21)
        Me.cmbDataLogEnable.TabIndex = 0
        '
        'frmDataOra
        '
        Me.frmDataOra.Controls.Add(Me.chkDayLightSaving)
        Me.frmDataOra.Controls.Add(Me.optDataOra000)
        Me.frmDataOra.Controls.Add(Me.optDataOra001)
        Me.frmDataOra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmDataOra.Location = New System.Drawing.Point(1, 5)
        Me.frmDataOra.Name = "frmDataOra"
        Me.frmDataOra.Size = New System.Drawing.Size(227, 106)
        Me.frmDataOra.TabIndex = 18
        Me.frmDataOra.TabStop = False
        Me.frmDataOra.Text = "GroupBox2"
        '
        'chkDayLightSaving
        '
        Me.chkDayLightSaving.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDayLightSaving.Location = New System.Drawing.Point(5, 70)
        Me.chkDayLightSaving.Name = "chkDayLightSaving"
        Me.chkDayLightSaving.Size = New System.Drawing.Size(216, 30)
        Me.chkDayLightSaving.TabIndex = 2
        Me.chkDayLightSaving.Text = "Schaltet automatisch auf die Sommerzeit um"
        Me.chkDayLightSaving.UseVisualStyleBackColor = True
        '
        'optDataOra000
        '
        Me.optDataOra000.AutoSize = True
        Me.optDataOra000.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDataOra000.Location = New System.Drawing.Point(6, 19)
        Me.optDataOra000.Name = "optDataOra000"
        Me.optDataOra000.Size = New System.Drawing.Size(90, 17)
        Me.optDataOra000.TabIndex = 0
        Me.optDataOra000.TabStop = True
        Me.optDataOra000.Tag = ""
        Me.optDataOra000.Text = "RadioButton1"
        Me.optDataOra000.UseVisualStyleBackColor = True
        '
        'optDataOra001
        '
        Me.optDataOra001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDataOra001.Location = New System.Drawing.Point(6, 38)
        Me.optDataOra001.Name = "optDataOra001"
        Me.optDataOra001.Size = New System.Drawing.Size(215, 33)
        Me.optDataOra001.TabIndex = 1
        Me.optDataOra001.TabStop = True
        Me.optDataOra001.Text = "RadioButton2 RadioButton2 RadioButton2 RadioButton2 "
        Me.optDataOra001.UseVisualStyleBackColor = True
        '
        'FWVmuMMainParameter
        '
        Me.AcceptButton = Me.cmdNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(674, 592)
        Me.Controls.Add(Me.pnlMaster)
        Me.Controls.Add(Me.pnlMainMaster)
        Me.Name = "FWVmuMMainParameter"
        Me.Controls.SetChildIndex(Me.cmdDialogOK, 0)
        Me.Controls.SetChildIndex(Me.cmdDialogCancel, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlMainMaster, 0)
        Me.Controls.SetChildIndex(Me.pnlMaster, 0)
        Me.pnlMaster.ResumeLayout(False)
        Me.pnlNoTab.ResumeLayout(False)
        Me.frmAlarmNegativeCurrentString.ResumeLayout(False)
        Me.frmAlarmNegativeCurrentString.PerformLayout()
        Me.frmErrorType.ResumeLayout(False)
        Me.frmErrorType.PerformLayout()
        Me.frmAlarmLinkTheftFibraOttica.ResumeLayout(False)
        Me.frmAlarmLinkTheftFibraOttica.PerformLayout()
        Me.tsBOS_PV_StringControl.ResumeLayout(False)
        Me.TabPageBOSEfficiency.ResumeLayout(False)
        Me.frmSourceACEnergy.ResumeLayout(False)
        Me.TabPagePVEfficiencyMeasure.ResumeLayout(False)
        Me.frmPVParameter.ResumeLayout(False)
        Me.frmPVParameter.PerformLayout()
        Me.frmCalculationType.ResumeLayout(False)
        Me.frmCalculationType.PerformLayout()
        Me.TabPageStringControlFunct.ResumeLayout(False)
        Me.frmStringControl.ResumeLayout(False)
        Me.frmStringControl.PerformLayout()
        Me.frmStringControlFunct.ResumeLayout(False)
        Me.frmStringControlFunct.PerformLayout()
        Me.TabPageBOSEfficiencyAlarm.ResumeLayout(False)
        Me.frmBOSEfficiencyAlarm.ResumeLayout(False)
        Me.frmBOSEfficiencyAlarm.PerformLayout()
        Me.pnlParmetriBOSAlarm.ResumeLayout(False)
        Me.pnlParmetriBOSAlarm.PerformLayout()
        Me.pnlMainMaster.ResumeLayout(False)
        Me.frmBaudRateRS485.ResumeLayout(False)
        Me.frmPasswordCfg.ResumeLayout(False)
        CType(Me.m_Password, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmDataLogger.ResumeLayout(False)
        Me.frmDataOra.ResumeLayout(False)
        Me.frmDataOra.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlMaster As System.Windows.Forms.Panel
    Friend WithEvents pnlNoTab As System.Windows.Forms.Panel
    Friend WithEvents frmAlarmNegativeCurrentString As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cmbAlarmNegativeCurrentString As System.Windows.Forms.ComboBox
    Friend WithEvents frmErrorType As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmbErrorTypeAlarmLink As System.Windows.Forms.ComboBox
    Friend WithEvents frmAlarmLinkTheftFibraOttica As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cmbAlarmLinkTheftFibraOttica As System.Windows.Forms.ComboBox
    Friend WithEvents tsBOS_PV_StringControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPageBOSEfficiency As System.Windows.Forms.TabPage
    Friend WithEvents frmSourceACEnergy As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents m_DigitalInputPrescaler As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents cmbEnergyCounterInstr As System.Windows.Forms.ComboBox
    Friend WithEvents optSourceACEnergy000 As System.Windows.Forms.RadioButton
    Friend WithEvents optSourceACEnergy001 As System.Windows.Forms.RadioButton
    Friend WithEvents cmbDCACEfficiencyEnable As System.Windows.Forms.ComboBox
    Friend WithEvents TabPagePVEfficiencyMeasure As System.Windows.Forms.TabPage
    Friend WithEvents frmPVParameter As System.Windows.Forms.GroupBox
    Friend WithEvents m_PVMaximumPower As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents cmbDigOut As System.Windows.Forms.ComboBox
    Friend WithEvents m_PVOtherPowerLoss As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents m_PVNominalWorkCellTemp As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents m_PVPowerTempCoeff As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmbPVEfficiencyMeasure As System.Windows.Forms.ComboBox
    Friend WithEvents frmCalculationType As System.Windows.Forms.GroupBox
    Friend WithEvents optCalculationType000 As System.Windows.Forms.RadioButton
    Friend WithEvents optCalculationType001 As System.Windows.Forms.RadioButton
    Friend WithEvents optCalculationType002 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPageStringControlFunct As System.Windows.Forms.TabPage
    Friend WithEvents frmStringControl As System.Windows.Forms.GroupBox
    Friend WithEvents m_StringControlWindowAlarm As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents frmStringControlFunct As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPageBOSEfficiencyAlarm As System.Windows.Forms.TabPage
    Friend WithEvents frmBOSEfficiencyAlarm As System.Windows.Forms.GroupBox
    Friend WithEvents pnlParmetriBOSAlarm As System.Windows.Forms.Panel
    Friend WithEvents m_SetPoint2 As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents m_Delay As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents m_SetPoint1 As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmbDCACEfficiencyAlarmLink As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents pnlMainMaster As System.Windows.Forms.Panel
    Friend WithEvents frmBaudRateRS485 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbRS485BaudRate As System.Windows.Forms.ComboBox
    Friend WithEvents frmPasswordCfg As System.Windows.Forms.GroupBox
    Friend WithEvents m_Password As System.Windows.Forms.NumericUpDown
    Friend WithEvents frmDataLogger As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cmbTimeInterval As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDataLogEnable As System.Windows.Forms.ComboBox
    Friend WithEvents frmDataOra As System.Windows.Forms.GroupBox
    Friend WithEvents chkDayLightSaving As System.Windows.Forms.CheckBox
    Friend WithEvents optDataOra000 As System.Windows.Forms.RadioButton
    Friend WithEvents optDataOra001 As System.Windows.Forms.RadioButton
End Class

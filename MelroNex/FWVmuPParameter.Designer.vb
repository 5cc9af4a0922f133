<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FWVmuPParameter
    Inherits MelroNex.FWizardBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.frmWindSpeed = New System.Windows.Forms.GroupBox()
        Me.m_ScaleWindSpeed = New MelroNex.TortalorNumericBoxDPScale()
        Me.m_SignalWindSpeed = New MelroNex.TortalorNumericBoxDPScale()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.frmIrradiation = New System.Windows.Forms.GroupBox()
        Me.frmMeasureScale = New System.Windows.Forms.GroupBox()
        Me.m_MaxMeasureScale = New MelroNex.TortalorNumericBoxDPScale()
        Me.m_MinMeasureScale = New MelroNex.TortalorNumericBoxDPScale()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.frmElettricScale = New System.Windows.Forms.GroupBox()
        Me.m_MaxElectricScale = New MelroNex.TortalorNumericBoxDPScale()
        Me.m_MinElectricScale = New MelroNex.TortalorNumericBoxDPScale()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.frmProbeType = New System.Windows.Forms.GroupBox()
        Me.cmbProbeTempType = New System.Windows.Forms.ComboBox()
        Me.cmbProbeConnect = New System.Windows.Forms.ComboBox()
        Me.tsAlarmType = New System.Windows.Forms.TabControl()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.frmErrorType = New System.Windows.Forms.GroupBox()
        Me.lblError = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbErrorTypeAlarmLink = New System.Windows.Forms.ComboBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.tsVmuPAlarm = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.frmVmuPAlarm = New System.Windows.Forms.GroupBox()
        Me.pnlParmetriVmuPAlarm = New System.Windows.Forms.Panel()
        Me.m_SetPoint2 = New MelroNex.TortalorNumericBoxDPScale()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.m_Delay = New MelroNex.TortalorNumericBoxDPScale()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.m_SetPoint1 = New MelroNex.TortalorNumericBoxDPScale()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cmbAlarmLink = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.frmWindSpeed.SuspendLayout()
        Me.frmIrradiation.SuspendLayout()
        Me.frmMeasureScale.SuspendLayout()
        Me.frmElettricScale.SuspendLayout()
        Me.frmProbeType.SuspendLayout()
        Me.tsAlarmType.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.frmErrorType.SuspendLayout()
        Me.tsVmuPAlarm.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.frmVmuPAlarm.SuspendLayout()
        Me.pnlParmetriVmuPAlarm.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdEnd
        '
        Me.cmdEnd.Location = New System.Drawing.Point(571, 1)
        Me.cmdEnd.Text = ""
        '
        'cmdNext
        '
        Me.cmdNext.Location = New System.Drawing.Point(451, 1)
        Me.cmdNext.Text = ""
        '
        'cmdBack
        '
        Me.cmdBack.Location = New System.Drawing.Point(351, 1)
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
        'frmWindSpeed
        '
        Me.frmWindSpeed.Controls.Add(Me.m_ScaleWindSpeed)
        Me.frmWindSpeed.Controls.Add(Me.m_SignalWindSpeed)
        Me.frmWindSpeed.Controls.Add(Me.Label7)
        Me.frmWindSpeed.Controls.Add(Me.Label8)
        Me.frmWindSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmWindSpeed.Location = New System.Drawing.Point(332, 59)
        Me.frmWindSpeed.Name = "frmWindSpeed"
        Me.frmWindSpeed.Size = New System.Drawing.Size(269, 73)
        Me.frmWindSpeed.TabIndex = 16
        Me.frmWindSpeed.TabStop = False
        Me.frmWindSpeed.Text = "Anemometro"
        '
        'm_ScaleWindSpeed
        '
        Me.m_ScaleWindSpeed.DPScale = 4
        Me.m_ScaleWindSpeed.DPScaleMax = 4
        Me.m_ScaleWindSpeed.DPScaleMin = 4
        Me.m_ScaleWindSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_ScaleWindSpeed.Location = New System.Drawing.Point(207, 43)
        Me.m_ScaleWindSpeed.Max = 2999
        Me.m_ScaleWindSpeed.Min = 1
        Me.m_ScaleWindSpeed.Name = "m_ScaleWindSpeed"
        Me.m_ScaleWindSpeed.Size = New System.Drawing.Size(51, 20)
        Me.m_ScaleWindSpeed.StopRaiseEvent = False
        Me.m_ScaleWindSpeed.TabIndex = 3
        Me.m_ScaleWindSpeed.Text = "0,1 "
        Me.m_ScaleWindSpeed.UnitaIngegneristica = ""
        Me.m_ScaleWindSpeed.Value = CType(1, Short)
        Me.m_ScaleWindSpeed.ValueSingle = 0.1!
        '
        'm_SignalWindSpeed
        '
        Me.m_SignalWindSpeed.DPScale = 4
        Me.m_SignalWindSpeed.DPScaleMax = 4
        Me.m_SignalWindSpeed.DPScaleMin = 4
        Me.m_SignalWindSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_SignalWindSpeed.Location = New System.Drawing.Point(207, 16)
        Me.m_SignalWindSpeed.Max = 9999
        Me.m_SignalWindSpeed.Min = 0
        Me.m_SignalWindSpeed.Name = "m_SignalWindSpeed"
        Me.m_SignalWindSpeed.Size = New System.Drawing.Size(51, 20)
        Me.m_SignalWindSpeed.StopRaiseEvent = False
        Me.m_SignalWindSpeed.TabIndex = 1
        Me.m_SignalWindSpeed.Text = "0,0 "
        Me.m_SignalWindSpeed.UnitaIngegneristica = ""
        Me.m_SignalWindSpeed.Value = CType(0, Short)
        Me.m_SignalWindSpeed.ValueSingle = 0.0!
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(7, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Velocità:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(7, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(122, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Segnale di ingresso:"
        '
        'frmIrradiation
        '
        Me.frmIrradiation.Controls.Add(Me.frmMeasureScale)
        Me.frmIrradiation.Controls.Add(Me.frmElettricScale)
        Me.frmIrradiation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmIrradiation.Location = New System.Drawing.Point(49, 132)
        Me.frmIrradiation.Name = "frmIrradiation"
        Me.frmIrradiation.Size = New System.Drawing.Size(552, 153)
        Me.frmIrradiation.TabIndex = 15
        Me.frmIrradiation.TabStop = False
        Me.frmIrradiation.Text = "Misura irraggiamento"
        '
        'frmMeasureScale
        '
        Me.frmMeasureScale.Controls.Add(Me.m_MaxMeasureScale)
        Me.frmMeasureScale.Controls.Add(Me.m_MinMeasureScale)
        Me.frmMeasureScale.Controls.Add(Me.Label1)
        Me.frmMeasureScale.Controls.Add(Me.Label6)
        Me.frmMeasureScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmMeasureScale.Location = New System.Drawing.Point(6, 81)
        Me.frmMeasureScale.Name = "frmMeasureScale"
        Me.frmMeasureScale.Size = New System.Drawing.Size(535, 67)
        Me.frmMeasureScale.TabIndex = 8
        Me.frmMeasureScale.TabStop = False
        Me.frmMeasureScale.Text = "Scala di misura"
        '
        'm_MaxMeasureScale
        '
        Me.m_MaxMeasureScale.DPScale = 5
        Me.m_MaxMeasureScale.DPScaleMax = 5
        Me.m_MaxMeasureScale.DPScaleMin = 5
        Me.m_MaxMeasureScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_MaxMeasureScale.Location = New System.Drawing.Point(287, 39)
        Me.m_MaxMeasureScale.Max = 9999
        Me.m_MaxMeasureScale.Min = 0
        Me.m_MaxMeasureScale.Name = "m_MaxMeasureScale"
        Me.m_MaxMeasureScale.Size = New System.Drawing.Size(83, 20)
        Me.m_MaxMeasureScale.StopRaiseEvent = False
        Me.m_MaxMeasureScale.TabIndex = 3
        Me.m_MaxMeasureScale.Text = "10 "
        Me.m_MaxMeasureScale.UnitaIngegneristica = ""
        Me.m_MaxMeasureScale.Value = CType(10, Short)
        Me.m_MaxMeasureScale.ValueSingle = 10.0!
        '
        'm_MinMeasureScale
        '
        Me.m_MinMeasureScale.DPScale = 5
        Me.m_MinMeasureScale.DPScaleMax = 5
        Me.m_MinMeasureScale.DPScaleMin = 5
        Me.m_MinMeasureScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_MinMeasureScale.Location = New System.Drawing.Point(287, 15)
        Me.m_MinMeasureScale.Max = 9999
        Me.m_MinMeasureScale.Min = 0
        Me.m_MinMeasureScale.Name = "m_MinMeasureScale"
        Me.m_MinMeasureScale.Size = New System.Drawing.Size(83, 20)
        Me.m_MinMeasureScale.StopRaiseEvent = False
        Me.m_MinMeasureScale.TabIndex = 1
        Me.m_MinMeasureScale.Text = "0 "
        Me.m_MinMeasureScale.UnitaIngegneristica = ""
        Me.m_MinMeasureScale.Value = CType(0, Short)
        Me.m_MinMeasureScale.ValueSingle = 0.0!
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(191, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Valore massimo campo di uscita:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(182, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Valore minimo campo di uscita:"
        '
        'frmElettricScale
        '
        Me.frmElettricScale.Controls.Add(Me.m_MaxElectricScale)
        Me.frmElettricScale.Controls.Add(Me.m_MinElectricScale)
        Me.frmElettricScale.Controls.Add(Me.Label4)
        Me.frmElettricScale.Controls.Add(Me.Label5)
        Me.frmElettricScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmElettricScale.Location = New System.Drawing.Point(6, 15)
        Me.frmElettricScale.Name = "frmElettricScale"
        Me.frmElettricScale.Size = New System.Drawing.Size(535, 65)
        Me.frmElettricScale.TabIndex = 7
        Me.frmElettricScale.TabStop = False
        Me.frmElettricScale.Text = "Scala elettrica"
        '
        'm_MaxElectricScale
        '
        Me.m_MaxElectricScale.DPScale = 4
        Me.m_MaxElectricScale.DPScaleMax = 4
        Me.m_MaxElectricScale.DPScaleMin = 4
        Me.m_MaxElectricScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_MaxElectricScale.Location = New System.Drawing.Point(287, 39)
        Me.m_MaxElectricScale.Max = 9999
        Me.m_MaxElectricScale.Min = 0
        Me.m_MaxElectricScale.Name = "m_MaxElectricScale"
        Me.m_MaxElectricScale.Size = New System.Drawing.Size(83, 20)
        Me.m_MaxElectricScale.StopRaiseEvent = False
        Me.m_MaxElectricScale.TabIndex = 3
        Me.m_MaxElectricScale.Text = "1,0 mV"
        Me.m_MaxElectricScale.UnitaIngegneristica = "mV"
        Me.m_MaxElectricScale.Value = CType(10, Short)
        Me.m_MaxElectricScale.ValueSingle = 1.0!
        '
        'm_MinElectricScale
        '
        Me.m_MinElectricScale.DPScale = 4
        Me.m_MinElectricScale.DPScaleMax = 4
        Me.m_MinElectricScale.DPScaleMin = 4
        Me.m_MinElectricScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_MinElectricScale.Location = New System.Drawing.Point(287, 15)
        Me.m_MinElectricScale.Max = 9999
        Me.m_MinElectricScale.Min = 0
        Me.m_MinElectricScale.Name = "m_MinElectricScale"
        Me.m_MinElectricScale.Size = New System.Drawing.Size(83, 20)
        Me.m_MinElectricScale.StopRaiseEvent = False
        Me.m_MinElectricScale.TabIndex = 1
        Me.m_MinElectricScale.Text = "0,0 mV"
        Me.m_MinElectricScale.UnitaIngegneristica = "mV"
        Me.m_MinElectricScale.Value = CType(0, Short)
        Me.m_MinElectricScale.ValueSingle = 0.0!
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(204, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Valore massimo campo di ingresso:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(195, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Valore minimo campo di ingresso:"
        '
        'frmProbeType
        '
        Me.frmProbeType.Controls.Add(Me.cmbProbeTempType)
        Me.frmProbeType.Controls.Add(Me.cmbProbeConnect)
        Me.frmProbeType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmProbeType.Location = New System.Drawing.Point(49, 59)
        Me.frmProbeType.Name = "frmProbeType"
        Me.frmProbeType.Size = New System.Drawing.Size(240, 73)
        Me.frmProbeType.TabIndex = 14
        Me.frmProbeType.TabStop = False
        Me.frmProbeType.Text = "Sonda di temperatura utilizzata"
        '
        'cmbProbeTempType
        '
        Me.cmbProbeTempType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProbeTempType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbProbeTempType.FormattingEnabled = True
        Me.cmbProbeTempType.Location = New System.Drawing.Point(6, 44)
        Me.cmbProbeTempType.Name = "cmbProbeTempType"
        Me.cmbProbeTempType.Size = New System.Drawing.Size(228, 21)
        Me.cmbProbeTempType.TabIndex = 1
        '
        'cmbProbeConnect
        '
        Me.cmbProbeConnect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProbeConnect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbProbeConnect.FormattingEnabled = True
        Me.cmbProbeConnect.Location = New System.Drawing.Point(6, 17)
        Me.cmbProbeConnect.Name = "cmbProbeConnect"
        Me.cmbProbeConnect.Size = New System.Drawing.Size(228, 21)
        Me.cmbProbeConnect.TabIndex = 0
        '
        'tsAlarmType
        '
        Me.tsAlarmType.Controls.Add(Me.TabPage6)
        Me.tsAlarmType.Controls.Add(Me.TabPage7)
        Me.tsAlarmType.Location = New System.Drawing.Point(49, 437)
        Me.tsAlarmType.Name = "tsAlarmType"
        Me.tsAlarmType.SelectedIndex = 0
        Me.tsAlarmType.Size = New System.Drawing.Size(552, 120)
        Me.tsAlarmType.TabIndex = 13
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.frmErrorType)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(544, 94)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'frmErrorType
        '
        Me.frmErrorType.Controls.Add(Me.lblError)
        Me.frmErrorType.Controls.Add(Me.Label2)
        Me.frmErrorType.Controls.Add(Me.Label3)
        Me.frmErrorType.Controls.Add(Me.cmbErrorTypeAlarmLink)
        Me.frmErrorType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmErrorType.Location = New System.Drawing.Point(6, 3)
        Me.frmErrorType.Name = "frmErrorType"
        Me.frmErrorType.Size = New System.Drawing.Size(531, 90)
        Me.frmErrorType.TabIndex = 14
        Me.frmErrorType.TabStop = False
        Me.frmErrorType.Text = "GroupBox3"
        '
        'lblError
        '
        Me.lblError.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblError.Location = New System.Drawing.Point(3, 32)
        Me.lblError.Name = "lblError"
        Me.lblError.Size = New System.Drawing.Size(394, 26)
        Me.lblError.TabIndex = 5
        Me.lblError.Text = "Corto circuito sulla sonda canale 1; Sonda scollegata sul canale 1; Corto circuit" & _
            "o sulla sonda canale 2; Sonda scollegata sul canale 2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(179, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Insert string window alarm (%):"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(238, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "An den Alarm angeschlossener Ausgang:"
        '
        'cmbErrorTypeAlarmLink
        '
        Me.cmbErrorTypeAlarmLink.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbErrorTypeAlarmLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbErrorTypeAlarmLink.FormattingEnabled = True
        Me.cmbErrorTypeAlarmLink.Location = New System.Drawing.Point(247, 60)
        Me.cmbErrorTypeAlarmLink.Name = "cmbErrorTypeAlarmLink"
        Me.cmbErrorTypeAlarmLink.Size = New System.Drawing.Size(129, 21)
        Me.cmbErrorTypeAlarmLink.TabIndex = 1
        '
        'TabPage7
        '
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(544, 94)
        Me.TabPage7.TabIndex = 1
        Me.TabPage7.Text = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'tsVmuPAlarm
        '
        Me.tsVmuPAlarm.Controls.Add(Me.TabPage1)
        Me.tsVmuPAlarm.Controls.Add(Me.TabPage2)
        Me.tsVmuPAlarm.Controls.Add(Me.TabPage3)
        Me.tsVmuPAlarm.Controls.Add(Me.TabPage4)
        Me.tsVmuPAlarm.Location = New System.Drawing.Point(49, 290)
        Me.tsVmuPAlarm.Name = "tsVmuPAlarm"
        Me.tsVmuPAlarm.SelectedIndex = 0
        Me.tsVmuPAlarm.Size = New System.Drawing.Size(552, 145)
        Me.tsVmuPAlarm.TabIndex = 12
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.frmVmuPAlarm)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(544, 119)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'frmVmuPAlarm
        '
        Me.frmVmuPAlarm.Controls.Add(Me.pnlParmetriVmuPAlarm)
        Me.frmVmuPAlarm.Controls.Add(Me.cmbAlarmLink)
        Me.frmVmuPAlarm.Controls.Add(Me.ComboBox1)
        Me.frmVmuPAlarm.Controls.Add(Me.Label9)
        Me.frmVmuPAlarm.Controls.Add(Me.Label13)
        Me.frmVmuPAlarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmVmuPAlarm.Location = New System.Drawing.Point(89, 3)
        Me.frmVmuPAlarm.Name = "frmVmuPAlarm"
        Me.frmVmuPAlarm.Size = New System.Drawing.Size(355, 114)
        Me.frmVmuPAlarm.TabIndex = 5
        Me.frmVmuPAlarm.TabStop = False
        Me.frmVmuPAlarm.Text = "frmVmuPAlarm"
        '
        'pnlParmetriVmuPAlarm
        '
        Me.pnlParmetriVmuPAlarm.Controls.Add(Me.m_SetPoint2)
        Me.pnlParmetriVmuPAlarm.Controls.Add(Me.Label12)
        Me.pnlParmetriVmuPAlarm.Controls.Add(Me.m_Delay)
        Me.pnlParmetriVmuPAlarm.Controls.Add(Me.Label11)
        Me.pnlParmetriVmuPAlarm.Controls.Add(Me.m_SetPoint1)
        Me.pnlParmetriVmuPAlarm.Controls.Add(Me.Label10)
        Me.pnlParmetriVmuPAlarm.Location = New System.Drawing.Point(5, 34)
        Me.pnlParmetriVmuPAlarm.Name = "pnlParmetriVmuPAlarm"
        Me.pnlParmetriVmuPAlarm.Size = New System.Drawing.Size(344, 74)
        Me.pnlParmetriVmuPAlarm.TabIndex = 15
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
        Me.m_SetPoint2.Text = "0 "
        Me.m_SetPoint2.UnitaIngegneristica = ""
        Me.m_SetPoint2.Value = CType(0, Short)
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
        Me.m_Delay.Text = "0 s."
        Me.m_Delay.UnitaIngegneristica = "s."
        Me.m_Delay.Value = CType(0, Short)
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
        Me.m_SetPoint1.Text = "0 "
        Me.m_SetPoint1.UnitaIngegneristica = ""
        Me.m_SetPoint1.Value = CType(0, Short)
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
        Me.Label10.Text = "Label10"
        '
        'cmbAlarmLink
        '
        Me.cmbAlarmLink.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAlarmLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAlarmLink.FormattingEnabled = True
        Me.cmbAlarmLink.Location = New System.Drawing.Point(229, 12)
        Me.cmbAlarmLink.Name = "cmbAlarmLink"
        Me.cmbAlarmLink.Size = New System.Drawing.Size(116, 21)
        Me.cmbAlarmLink.TabIndex = 14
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
        Me.Label13.Location = New System.Drawing.Point(9, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 13)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Label13"
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(544, 119)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(544, 119)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(544, 119)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'FWVmuPParameter
        '
        Me.AcceptButton = Me.cmdNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(674, 592)
        Me.Controls.Add(Me.frmWindSpeed)
        Me.Controls.Add(Me.frmIrradiation)
        Me.Controls.Add(Me.frmProbeType)
        Me.Controls.Add(Me.tsAlarmType)
        Me.Controls.Add(Me.tsVmuPAlarm)
        Me.Name = "FWVmuPParameter"
        Me.Controls.SetChildIndex(Me.cmdDialogOK, 0)
        Me.Controls.SetChildIndex(Me.cmdDialogCancel, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.tsVmuPAlarm, 0)
        Me.Controls.SetChildIndex(Me.tsAlarmType, 0)
        Me.Controls.SetChildIndex(Me.frmProbeType, 0)
        Me.Controls.SetChildIndex(Me.frmIrradiation, 0)
        Me.Controls.SetChildIndex(Me.frmWindSpeed, 0)
        Me.frmWindSpeed.ResumeLayout(False)
        Me.frmWindSpeed.PerformLayout()
        Me.frmIrradiation.ResumeLayout(False)
        Me.frmMeasureScale.ResumeLayout(False)
        Me.frmMeasureScale.PerformLayout()
        Me.frmElettricScale.ResumeLayout(False)
        Me.frmElettricScale.PerformLayout()
        Me.frmProbeType.ResumeLayout(False)
        Me.tsAlarmType.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.frmErrorType.ResumeLayout(False)
        Me.frmErrorType.PerformLayout()
        Me.tsVmuPAlarm.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.frmVmuPAlarm.ResumeLayout(False)
        Me.frmVmuPAlarm.PerformLayout()
        Me.pnlParmetriVmuPAlarm.ResumeLayout(False)
        Me.pnlParmetriVmuPAlarm.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents frmWindSpeed As System.Windows.Forms.GroupBox
    Friend WithEvents m_ScaleWindSpeed As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents m_SignalWindSpeed As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents frmIrradiation As System.Windows.Forms.GroupBox
    Friend WithEvents frmMeasureScale As System.Windows.Forms.GroupBox
    Friend WithEvents m_MaxMeasureScale As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents m_MinMeasureScale As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents frmElettricScale As System.Windows.Forms.GroupBox
    Friend WithEvents m_MaxElectricScale As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents m_MinElectricScale As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents frmProbeType As System.Windows.Forms.GroupBox
    Friend WithEvents cmbProbeTempType As System.Windows.Forms.ComboBox
    Friend WithEvents cmbProbeConnect As System.Windows.Forms.ComboBox
    Friend WithEvents tsAlarmType As System.Windows.Forms.TabControl
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents frmErrorType As System.Windows.Forms.GroupBox
    Friend WithEvents lblError As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbErrorTypeAlarmLink As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents tsVmuPAlarm As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents frmVmuPAlarm As System.Windows.Forms.GroupBox
    Friend WithEvents pnlParmetriVmuPAlarm As System.Windows.Forms.Panel
    Friend WithEvents m_SetPoint2 As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents m_Delay As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents m_SetPoint1 As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmbAlarmLink As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FWVmuSParameter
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
        Me.frmPanelDimension = New System.Windows.Forms.GroupBox
        Me.pnlPVHeightWidth = New System.Windows.Forms.Panel
        Me.m_PVHeightPanel = New MelroNex.TortalorNumericBoxDPScale
        Me.m_PVWidthPanel = New MelroNex.TortalorNumericBoxDPScale
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblTotalPanelArea = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.tsVmuSAlarm = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.frmVmuSAlarm = New System.Windows.Forms.GroupBox
        Me.pnlParmetriVmuSAlarm = New System.Windows.Forms.Panel
        Me.m_SetPoint2 = New MelroNex.TortalorNumericBoxDPScale
        Me.Label12 = New System.Windows.Forms.Label
        Me.m_Delay = New MelroNex.TortalorNumericBoxDPScale
        Me.Label11 = New System.Windows.Forms.Label
        Me.m_SetPoint1 = New MelroNex.TortalorNumericBoxDPScale
        Me.Label10 = New System.Windows.Forms.Label
        Me.cmbAlarmLink = New System.Windows.Forms.ComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.tsAlarmType = New System.Windows.Forms.TabControl
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.frmErrorType = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblError = New System.Windows.Forms.Label
        Me.cmbErrorTypeAlarmLink = New System.Windows.Forms.ComboBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.chkCopyToAllNextVmuS = New System.Windows.Forms.CheckBox
        Me.m_PVTotalPanel = New MelroNex.TortalorNumericBoxDPScale
        Me.frmPanelDimension.SuspendLayout()
        Me.pnlPVHeightWidth.SuspendLayout()
        Me.tsVmuSAlarm.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.frmVmuSAlarm.SuspendLayout()
        Me.pnlParmetriVmuSAlarm.SuspendLayout()
        Me.tsAlarmType.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.frmErrorType.SuspendLayout()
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
        Me.cmdDialogOK.Location = New System.Drawing.Point(230, 438)
        Me.cmdDialogOK.Text = ""
        '
        'cmdDialogCancel
        '
        Me.cmdDialogCancel.Location = New System.Drawing.Point(350, 439)
        Me.cmdDialogCancel.Text = ""
        '
        'frmPanelDimension
        '
        Me.frmPanelDimension.Controls.Add(Me.m_PVTotalPanel)
        Me.frmPanelDimension.Controls.Add(Me.pnlPVHeightWidth)
        Me.frmPanelDimension.Controls.Add(Me.lblTotalPanelArea)
        Me.frmPanelDimension.Controls.Add(Me.Label1)
        Me.frmPanelDimension.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmPanelDimension.Location = New System.Drawing.Point(61, 57)
        Me.frmPanelDimension.Name = "frmPanelDimension"
        Me.frmPanelDimension.Size = New System.Drawing.Size(552, 68)
        Me.frmPanelDimension.TabIndex = 4
        Me.frmPanelDimension.TabStop = False
        Me.frmPanelDimension.Text = "GroupBox1"
        '
        'pnlPVHeightWidth
        '
        Me.pnlPVHeightWidth.Controls.Add(Me.m_PVHeightPanel)
        Me.pnlPVHeightWidth.Controls.Add(Me.m_PVWidthPanel)
        Me.pnlPVHeightWidth.Controls.Add(Me.Label4)
        Me.pnlPVHeightWidth.Controls.Add(Me.Label8)
        Me.pnlPVHeightWidth.Location = New System.Drawing.Point(8, 12)
        Me.pnlPVHeightWidth.Name = "pnlPVHeightWidth"
        Me.pnlPVHeightWidth.Size = New System.Drawing.Size(539, 29)
        Me.pnlPVHeightWidth.TabIndex = 23
        '
        'm_PVHeightPanel
        '
        Me.m_PVHeightPanel.DPScale = 5
        Me.m_PVHeightPanel.DPScaleMax = 5
        Me.m_PVHeightPanel.DPScaleMin = 5
        Me.m_PVHeightPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_PVHeightPanel.Location = New System.Drawing.Point(178, 4)
        Me.m_PVHeightPanel.Max = 3000
        Me.m_PVHeightPanel.Min = 200
        Me.m_PVHeightPanel.Name = "m_PVHeightPanel"
        Me.m_PVHeightPanel.Size = New System.Drawing.Size(75, 20)
        Me.m_PVHeightPanel.StopRaiseEvent = False
        Me.m_PVHeightPanel.TabIndex = 22
        Me.m_PVHeightPanel.Text = "200 "
        Me.m_PVHeightPanel.UnitaIngegneristica = ""
        Me.m_PVHeightPanel.Value = 200
        Me.m_PVHeightPanel.ValueSingle = 200.0!
        '
        'm_PVWidthPanel
        '
        Me.m_PVWidthPanel.DPScale = 4
        Me.m_PVWidthPanel.DPScaleMax = 4
        Me.m_PVWidthPanel.DPScaleMin = 4
        Me.m_PVWidthPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_PVWidthPanel.Location = New System.Drawing.Point(461, 4)
        Me.m_PVWidthPanel.Max = 2000
        Me.m_PVWidthPanel.Min = 200
        Me.m_PVWidthPanel.Name = "m_PVWidthPanel"
        Me.m_PVWidthPanel.Size = New System.Drawing.Size(75, 20)
        Me.m_PVWidthPanel.StopRaiseEvent = False
        Me.m_PVWidthPanel.TabIndex = 21
        Me.m_PVWidthPanel.Text = "20,0 "
        Me.m_PVWidthPanel.UnitaIngegneristica = ""
        Me.m_PVWidthPanel.Value = 200
        Me.m_PVWidthPanel.ValueSingle = 20.0!
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(286, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Altezza modulo:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 11)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Altezza modulo:"
        '
        'lblTotalPanelArea
        '
        Me.lblTotalPanelArea.AutoSize = True
        Me.lblTotalPanelArea.Location = New System.Drawing.Point(291, 50)
        Me.lblTotalPanelArea.Name = "lblTotalPanelArea"
        Me.lblTotalPanelArea.Size = New System.Drawing.Size(45, 13)
        Me.lblTotalPanelArea.TabIndex = 22
        Me.lblTotalPanelArea.Text = "Label3"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(154, 13)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Numero moduli controllati:"
        '
        'tsVmuSAlarm
        '
        Me.tsVmuSAlarm.Controls.Add(Me.TabPage1)
        Me.tsVmuSAlarm.Controls.Add(Me.TabPage2)
        Me.tsVmuSAlarm.Controls.Add(Me.TabPage3)
        Me.tsVmuSAlarm.Controls.Add(Me.TabPage4)
        Me.tsVmuSAlarm.Controls.Add(Me.TabPage5)
        Me.tsVmuSAlarm.Location = New System.Drawing.Point(61, 131)
        Me.tsVmuSAlarm.Name = "tsVmuSAlarm"
        Me.tsVmuSAlarm.SelectedIndex = 0
        Me.tsVmuSAlarm.Size = New System.Drawing.Size(552, 155)
        Me.tsVmuSAlarm.TabIndex = 5
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.frmVmuSAlarm)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(544, 129)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'frmVmuSAlarm
        '
        Me.frmVmuSAlarm.Controls.Add(Me.pnlParmetriVmuSAlarm)
        Me.frmVmuSAlarm.Controls.Add(Me.cmbAlarmLink)
        Me.frmVmuSAlarm.Controls.Add(Me.ComboBox1)
        Me.frmVmuSAlarm.Controls.Add(Me.Label9)
        Me.frmVmuSAlarm.Controls.Add(Me.Label13)
        Me.frmVmuSAlarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmVmuSAlarm.Location = New System.Drawing.Point(89, 6)
        Me.frmVmuSAlarm.Name = "frmVmuSAlarm"
        Me.frmVmuSAlarm.Size = New System.Drawing.Size(355, 114)
        Me.frmVmuSAlarm.TabIndex = 5
        Me.frmVmuSAlarm.TabStop = False
        Me.frmVmuSAlarm.Text = "frmVmuSAlarm"
        '
        'pnlParmetriVmuSAlarm
        '
        Me.pnlParmetriVmuSAlarm.Controls.Add(Me.m_SetPoint2)
        Me.pnlParmetriVmuSAlarm.Controls.Add(Me.Label12)
        Me.pnlParmetriVmuSAlarm.Controls.Add(Me.m_Delay)
        Me.pnlParmetriVmuSAlarm.Controls.Add(Me.Label11)
        Me.pnlParmetriVmuSAlarm.Controls.Add(Me.m_SetPoint1)
        Me.pnlParmetriVmuSAlarm.Controls.Add(Me.Label10)
        Me.pnlParmetriVmuSAlarm.Location = New System.Drawing.Point(5, 34)
        Me.pnlParmetriVmuSAlarm.Name = "pnlParmetriVmuSAlarm"
        Me.pnlParmetriVmuSAlarm.Size = New System.Drawing.Size(344, 74)
        Me.pnlParmetriVmuSAlarm.TabIndex = 15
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
        Me.TabPage2.Size = New System.Drawing.Size(544, 129)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(544, 129)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(544, 129)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(544, 129)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'tsAlarmType
        '
        Me.tsAlarmType.Controls.Add(Me.TabPage6)
        Me.tsAlarmType.Controls.Add(Me.TabPage7)
        Me.tsAlarmType.Controls.Add(Me.TabPage8)
        Me.tsAlarmType.Controls.Add(Me.TabPage9)
        Me.tsAlarmType.Location = New System.Drawing.Point(61, 295)
        Me.tsAlarmType.Name = "tsAlarmType"
        Me.tsAlarmType.SelectedIndex = 0
        Me.tsAlarmType.Size = New System.Drawing.Size(552, 118)
        Me.tsAlarmType.TabIndex = 6
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.frmErrorType)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(544, 92)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'frmErrorType
        '
        Me.frmErrorType.Controls.Add(Me.Label2)
        Me.frmErrorType.Controls.Add(Me.Label3)
        Me.frmErrorType.Controls.Add(Me.lblError)
        Me.frmErrorType.Controls.Add(Me.cmbErrorTypeAlarmLink)
        Me.frmErrorType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmErrorType.Location = New System.Drawing.Point(89, 3)
        Me.frmErrorType.Name = "frmErrorType"
        Me.frmErrorType.Size = New System.Drawing.Size(382, 84)
        Me.frmErrorType.TabIndex = 14
        Me.frmErrorType.TabStop = False
        Me.frmErrorType.Text = "GroupBox3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(179, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Insert string window alarm (%):"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(238, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "An den Alarm angeschlossener Ausgang:"
        '
        'lblError
        '
        Me.lblError.AutoSize = True
        Me.lblError.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblError.Location = New System.Drawing.Point(6, 33)
        Me.lblError.Name = "lblError"
        Me.lblError.Size = New System.Drawing.Size(258, 13)
        Me.lblError.TabIndex = 2
        Me.lblError.Text = "Zeitweilige Unterbrechung wegen Datenregistrierung:"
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
        'TabPage7
        '
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(544, 92)
        Me.TabPage7.TabIndex = 1
        Me.TabPage7.Text = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(544, 92)
        Me.TabPage8.TabIndex = 2
        Me.TabPage8.Text = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(544, 92)
        Me.TabPage9.TabIndex = 3
        Me.TabPage9.Text = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'chkCopyToAllNextVmuS
        '
        Me.chkCopyToAllNextVmuS.AutoSize = True
        Me.chkCopyToAllNextVmuS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCopyToAllNextVmuS.Location = New System.Drawing.Point(65, 419)
        Me.chkCopyToAllNextVmuS.Name = "chkCopyToAllNextVmuS"
        Me.chkCopyToAllNextVmuS.Size = New System.Drawing.Size(90, 17)
        Me.chkCopyToAllNextVmuS.TabIndex = 7
        Me.chkCopyToAllNextVmuS.Text = "CheckBox1"
        Me.chkCopyToAllNextVmuS.UseVisualStyleBackColor = True
        '
        'm_PVTotalPanel
        '
        Me.m_PVTotalPanel.DPScale = 5
        Me.m_PVTotalPanel.DPScaleMax = 5
        Me.m_PVTotalPanel.DPScaleMin = 5
        Me.m_PVTotalPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_PVTotalPanel.Location = New System.Drawing.Point(213, 43)
        Me.m_PVTotalPanel.Max = 100
        Me.m_PVTotalPanel.Min = 1
        Me.m_PVTotalPanel.Name = "m_PVTotalPanel"
        Me.m_PVTotalPanel.Size = New System.Drawing.Size(48, 20)
        Me.m_PVTotalPanel.StopRaiseEvent = False
        Me.m_PVTotalPanel.TabIndex = 24
        Me.m_PVTotalPanel.Text = "1 "
        Me.m_PVTotalPanel.UnitaIngegneristica = ""
        Me.m_PVTotalPanel.Value = 1
        Me.m_PVTotalPanel.ValueSingle = 1.0!
        '
        'FWVmuSParameter
        '
        Me.AcceptButton = Me.cmdNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(674, 477)
        Me.Controls.Add(Me.frmPanelDimension)
        Me.Controls.Add(Me.tsAlarmType)
        Me.Controls.Add(Me.tsVmuSAlarm)
        Me.Controls.Add(Me.chkCopyToAllNextVmuS)
        Me.Name = "FWVmuSParameter"
        Me.Controls.SetChildIndex(Me.chkCopyToAllNextVmuS, 0)
        Me.Controls.SetChildIndex(Me.tsVmuSAlarm, 0)
        Me.Controls.SetChildIndex(Me.tsAlarmType, 0)
        Me.Controls.SetChildIndex(Me.frmPanelDimension, 0)
        Me.Controls.SetChildIndex(Me.cmdDialogOK, 0)
        Me.Controls.SetChildIndex(Me.cmdDialogCancel, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.frmPanelDimension.ResumeLayout(False)
        Me.frmPanelDimension.PerformLayout()
        Me.pnlPVHeightWidth.ResumeLayout(False)
        Me.pnlPVHeightWidth.PerformLayout()
        Me.tsVmuSAlarm.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.frmVmuSAlarm.ResumeLayout(False)
        Me.frmVmuSAlarm.PerformLayout()
        Me.pnlParmetriVmuSAlarm.ResumeLayout(False)
        Me.pnlParmetriVmuSAlarm.PerformLayout()
        Me.tsAlarmType.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.frmErrorType.ResumeLayout(False)
        Me.frmErrorType.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents frmPanelDimension As System.Windows.Forms.GroupBox
    Friend WithEvents lblTotalPanelArea As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tsVmuSAlarm As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents tsAlarmType As System.Windows.Forms.TabControl
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents frmErrorType As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblError As System.Windows.Forms.Label
    Friend WithEvents cmbErrorTypeAlarmLink As System.Windows.Forms.ComboBox
    Friend WithEvents chkCopyToAllNextVmuS As System.Windows.Forms.CheckBox
    Friend WithEvents frmVmuSAlarm As System.Windows.Forms.GroupBox
    Friend WithEvents pnlParmetriVmuSAlarm As System.Windows.Forms.Panel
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
    Friend WithEvents pnlPVHeightWidth As System.Windows.Forms.Panel
    Friend WithEvents m_PVHeightPanel As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents m_PVWidthPanel As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents m_PVTotalPanel As MelroNex.TortalorNumericBoxDPScale
End Class

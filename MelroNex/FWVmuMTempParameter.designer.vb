<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FWVmuMTempParameter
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
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.frmAlarmSetupProbe = New System.Windows.Forms.GroupBox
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
        Me.tsAlarmSetupProbe = New System.Windows.Forms.TabControl
        Me.frmProbeConnect = New System.Windows.Forms.GroupBox
        Me.cmbProbeConnect = New System.Windows.Forms.ComboBox
        Me.frmProbeType = New System.Windows.Forms.GroupBox
        Me.cmbProbeTempType = New System.Windows.Forms.ComboBox
        Me.frmErrorType = New System.Windows.Forms.GroupBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.cmbErrorTypeAlarmLink = New System.Windows.Forms.ComboBox
        Me.frmSetupTemp = New System.Windows.Forms.GroupBox
        Me.frmFunctInputChannel = New System.Windows.Forms.GroupBox
        Me.optInputChannel000 = New System.Windows.Forms.RadioButton
        Me.optInputChannel001 = New System.Windows.Forms.RadioButton
        Me.TabPage1.SuspendLayout()
        Me.frmAlarmSetupProbe.SuspendLayout()
        Me.pnlParmetriVmuSAlarm.SuspendLayout()
        Me.tsAlarmSetupProbe.SuspendLayout()
        Me.frmProbeConnect.SuspendLayout()
        Me.frmProbeType.SuspendLayout()
        Me.frmErrorType.SuspendLayout()
        Me.frmSetupTemp.SuspendLayout()
        Me.frmFunctInputChannel.SuspendLayout()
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
        Me.cmdDialogOK.Location = New System.Drawing.Point(230, 438)
        Me.cmdDialogOK.Text = ""
        '
        'cmdDialogCancel
        '
        Me.cmdDialogCancel.Location = New System.Drawing.Point(350, 439)
        Me.cmdDialogCancel.Text = ""
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(476, 122)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.frmAlarmSetupProbe)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(476, 122)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'frmAlarmSetupProbe
        '
        Me.frmAlarmSetupProbe.Controls.Add(Me.pnlParmetriVmuSAlarm)
        Me.frmAlarmSetupProbe.Controls.Add(Me.cmbAlarmLink)
        Me.frmAlarmSetupProbe.Controls.Add(Me.ComboBox1)
        Me.frmAlarmSetupProbe.Controls.Add(Me.Label9)
        Me.frmAlarmSetupProbe.Controls.Add(Me.Label13)
        Me.frmAlarmSetupProbe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAlarmSetupProbe.Location = New System.Drawing.Point(61, 4)
        Me.frmAlarmSetupProbe.Name = "frmAlarmSetupProbe"
        Me.frmAlarmSetupProbe.Size = New System.Drawing.Size(355, 114)
        Me.frmAlarmSetupProbe.TabIndex = 5
        Me.frmAlarmSetupProbe.TabStop = False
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
        Me.m_SetPoint2.Max = 4000
        Me.m_SetPoint2.Min = -600
        Me.m_SetPoint2.Name = "m_SetPoint2"
        Me.m_SetPoint2.Size = New System.Drawing.Size(75, 20)
        Me.m_SetPoint2.StopRaiseEvent = False
        Me.m_SetPoint2.TabIndex = 11
        Me.m_SetPoint2.Text = "0 "
        Me.m_SetPoint2.UnitaIngegneristica = ""
        Me.m_SetPoint2.Value = 0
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
        Me.m_SetPoint1.Max = 4000
        Me.m_SetPoint1.Min = -600
        Me.m_SetPoint1.Name = "m_SetPoint1"
        Me.m_SetPoint1.Size = New System.Drawing.Size(75, 20)
        Me.m_SetPoint1.StopRaiseEvent = False
        Me.m_SetPoint1.TabIndex = 10
        Me.m_SetPoint1.Text = "0 "
        Me.m_SetPoint1.UnitaIngegneristica = ""
        Me.m_SetPoint1.Value = 0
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
        Me.cmbAlarmLink.Location = New System.Drawing.Point(228, 12)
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
        'tsAlarmSetupProbe
        '
        Me.tsAlarmSetupProbe.Controls.Add(Me.TabPage1)
        Me.tsAlarmSetupProbe.Controls.Add(Me.TabPage2)
        Me.tsAlarmSetupProbe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsAlarmSetupProbe.Location = New System.Drawing.Point(18, 64)
        Me.tsAlarmSetupProbe.Name = "tsAlarmSetupProbe"
        Me.tsAlarmSetupProbe.SelectedIndex = 0
        Me.tsAlarmSetupProbe.Size = New System.Drawing.Size(484, 148)
        Me.tsAlarmSetupProbe.TabIndex = 6
        '
        'frmProbeConnect
        '
        Me.frmProbeConnect.Controls.Add(Me.cmbProbeConnect)
        Me.frmProbeConnect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmProbeConnect.Location = New System.Drawing.Point(18, 16)
        Me.frmProbeConnect.Name = "frmProbeConnect"
        Me.frmProbeConnect.Size = New System.Drawing.Size(219, 42)
        Me.frmProbeConnect.TabIndex = 11
        Me.frmProbeConnect.TabStop = False
        Me.frmProbeConnect.Text = "Sonde di temperatura collegate"
        '
        'cmbProbeConnect
        '
        Me.cmbProbeConnect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProbeConnect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbProbeConnect.FormattingEnabled = True
        Me.cmbProbeConnect.Location = New System.Drawing.Point(6, 15)
        Me.cmbProbeConnect.Name = "cmbProbeConnect"
        Me.cmbProbeConnect.Size = New System.Drawing.Size(207, 21)
        Me.cmbProbeConnect.TabIndex = 0
        '
        'frmProbeType
        '
        Me.frmProbeType.Controls.Add(Me.cmbProbeTempType)
        Me.frmProbeType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmProbeType.Location = New System.Drawing.Point(283, 16)
        Me.frmProbeType.Name = "frmProbeType"
        Me.frmProbeType.Size = New System.Drawing.Size(219, 42)
        Me.frmProbeType.TabIndex = 12
        Me.frmProbeType.TabStop = False
        Me.frmProbeType.Text = "Sonda di temperatura utilizzata"
        '
        'cmbProbeTempType
        '
        Me.cmbProbeTempType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProbeTempType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbProbeTempType.FormattingEnabled = True
        Me.cmbProbeTempType.Location = New System.Drawing.Point(9, 15)
        Me.cmbProbeTempType.Name = "cmbProbeTempType"
        Me.cmbProbeTempType.Size = New System.Drawing.Size(204, 21)
        Me.cmbProbeTempType.TabIndex = 0
        '
        'frmErrorType
        '
        Me.frmErrorType.Controls.Add(Me.Label18)
        Me.frmErrorType.Controls.Add(Me.Label17)
        Me.frmErrorType.Controls.Add(Me.Label16)
        Me.frmErrorType.Controls.Add(Me.cmbErrorTypeAlarmLink)
        Me.frmErrorType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmErrorType.Location = New System.Drawing.Point(18, 215)
        Me.frmErrorType.Name = "frmErrorType"
        Me.frmErrorType.Size = New System.Drawing.Size(484, 95)
        Me.frmErrorType.TabIndex = 13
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
        Me.Label17.Location = New System.Drawing.Point(7, 74)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(238, 13)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "An den Alarm angeschlossener Ausgang:"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 33)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(394, 26)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Corto circuito sulla sonda canale 1; Sonda scollegata sul canale 1; Corto circuit" & _
            "o sulla sonda canale 2; Sonda scollegata sul canale 2"
        '
        'cmbErrorTypeAlarmLink
        '
        Me.cmbErrorTypeAlarmLink.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbErrorTypeAlarmLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbErrorTypeAlarmLink.FormattingEnabled = True
        Me.cmbErrorTypeAlarmLink.Location = New System.Drawing.Point(271, 66)
        Me.cmbErrorTypeAlarmLink.Name = "cmbErrorTypeAlarmLink"
        Me.cmbErrorTypeAlarmLink.Size = New System.Drawing.Size(129, 21)
        Me.cmbErrorTypeAlarmLink.TabIndex = 1
        '
        'frmSetupTemp
        '
        Me.frmSetupTemp.Controls.Add(Me.frmProbeConnect)
        Me.frmSetupTemp.Controls.Add(Me.tsAlarmSetupProbe)
        Me.frmSetupTemp.Controls.Add(Me.frmProbeType)
        Me.frmSetupTemp.Controls.Add(Me.frmErrorType)
        Me.frmSetupTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSetupTemp.Location = New System.Drawing.Point(77, 123)
        Me.frmSetupTemp.Name = "frmSetupTemp"
        Me.frmSetupTemp.Size = New System.Drawing.Size(521, 316)
        Me.frmSetupTemp.TabIndex = 14
        Me.frmSetupTemp.TabStop = False
        Me.frmSetupTemp.Text = "GroupBox1"
        '
        'frmFunctInputChannel
        '
        Me.frmFunctInputChannel.Controls.Add(Me.optInputChannel000)
        Me.frmFunctInputChannel.Controls.Add(Me.optInputChannel001)
        Me.frmFunctInputChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmFunctInputChannel.Location = New System.Drawing.Point(77, 57)
        Me.frmFunctInputChannel.Name = "frmFunctInputChannel"
        Me.frmFunctInputChannel.Size = New System.Drawing.Size(521, 62)
        Me.frmFunctInputChannel.TabIndex = 15
        Me.frmFunctInputChannel.TabStop = False
        Me.frmFunctInputChannel.Text = "GroupBox2"
        '
        'optInputChannel000
        '
        Me.optInputChannel000.AutoSize = True
        Me.optInputChannel000.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optInputChannel000.Location = New System.Drawing.Point(6, 19)
        Me.optInputChannel000.Name = "optInputChannel000"
        Me.optInputChannel000.Size = New System.Drawing.Size(90, 17)
        Me.optInputChannel000.TabIndex = 0
        Me.optInputChannel000.TabStop = True
        Me.optInputChannel000.Tag = ""
        Me.optInputChannel000.Text = "RadioButton1"
        Me.optInputChannel000.UseVisualStyleBackColor = True
        '
        'optInputChannel001
        '
        Me.optInputChannel001.AutoSize = True
        Me.optInputChannel001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optInputChannel001.Location = New System.Drawing.Point(6, 38)
        Me.optInputChannel001.Name = "optInputChannel001"
        Me.optInputChannel001.Size = New System.Drawing.Size(158, 17)
        Me.optInputChannel001.TabIndex = 1
        Me.optInputChannel001.TabStop = True
        Me.optInputChannel001.Text = "RadioButton2 RadioButton2"
        Me.optInputChannel001.UseVisualStyleBackColor = True
        '
        'FWVmuMTempParameter
        '
        Me.AcceptButton = Me.cmdNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(674, 477)
        Me.Controls.Add(Me.frmFunctInputChannel)
        Me.Controls.Add(Me.frmSetupTemp)
        Me.Name = "FWVmuMTempParameter"
        Me.Controls.SetChildIndex(Me.frmSetupTemp, 0)
        Me.Controls.SetChildIndex(Me.cmdDialogOK, 0)
        Me.Controls.SetChildIndex(Me.cmdDialogCancel, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.frmFunctInputChannel, 0)
        Me.TabPage1.ResumeLayout(False)
        Me.frmAlarmSetupProbe.ResumeLayout(False)
        Me.frmAlarmSetupProbe.PerformLayout()
        Me.pnlParmetriVmuSAlarm.ResumeLayout(False)
        Me.pnlParmetriVmuSAlarm.PerformLayout()
        Me.tsAlarmSetupProbe.ResumeLayout(False)
        Me.frmProbeConnect.ResumeLayout(False)
        Me.frmProbeType.ResumeLayout(False)
        Me.frmErrorType.ResumeLayout(False)
        Me.frmErrorType.PerformLayout()
        Me.frmSetupTemp.ResumeLayout(False)
        Me.frmFunctInputChannel.ResumeLayout(False)
        Me.frmFunctInputChannel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents frmAlarmSetupProbe As System.Windows.Forms.GroupBox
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
    Friend WithEvents tsAlarmSetupProbe As System.Windows.Forms.TabControl
    Friend WithEvents frmProbeConnect As System.Windows.Forms.GroupBox
    Friend WithEvents cmbProbeConnect As System.Windows.Forms.ComboBox
    Friend WithEvents frmProbeType As System.Windows.Forms.GroupBox
    Friend WithEvents cmbProbeTempType As System.Windows.Forms.ComboBox
    Friend WithEvents frmErrorType As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmbErrorTypeAlarmLink As System.Windows.Forms.ComboBox
    Friend WithEvents frmSetupTemp As System.Windows.Forms.GroupBox
    Friend WithEvents frmFunctInputChannel As System.Windows.Forms.GroupBox
    Friend WithEvents optInputChannel000 As System.Windows.Forms.RadioButton
    Friend WithEvents optInputChannel001 As System.Windows.Forms.RadioButton
End Class

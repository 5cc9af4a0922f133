<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FWCommConfig
    Inherits FWizardBase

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
        Me.frmInterfaceType = New System.Windows.Forms.GroupBox
        Me.optInterfaceType000 = New System.Windows.Forms.RadioButton
        Me.optInterfaceType001 = New System.Windows.Forms.RadioButton
        Me.frmPassword = New System.Windows.Forms.GroupBox
        Me.m_Password = New MelroNex.TortalorNumericBoxDPScale
        Me.frmRs485 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbBauRate = New System.Windows.Forms.ComboBox
        Me.cmbComPort = New System.Windows.Forms.ComboBox
        Me.frmSelNetworkAdd = New System.Windows.Forms.GroupBox
        Me.m_NetworkAdd = New MelroNex.TortalorNumericBoxDPScale
        Me.pnlNetworkAddFromTo = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.m_NetworkAddTo = New MelroNex.TortalorNumericBoxDPScale
        Me.m_NetworkAddFrom = New MelroNex.TortalorNumericBoxDPScale
        Me.optSelNetworkAdd000 = New System.Windows.Forms.RadioButton
        Me.optSelNetworkAdd001 = New System.Windows.Forms.RadioButton
        Me.optSelNetworkAdd002 = New System.Windows.Forms.RadioButton
        Me.frmVerifyModule = New System.Windows.Forms.GroupBox
        Me.optVerifyModule000 = New System.Windows.Forms.RadioButton
        Me.optOperationMode001 = New System.Windows.Forms.RadioButton
        Me.frmUpdateTheftParameter = New System.Windows.Forms.GroupBox
        Me.optUpdateTheft000 = New System.Windows.Forms.RadioButton
        Me.optUpdateTheft001 = New System.Windows.Forms.RadioButton
        Me.frmSelectGruppi = New System.Windows.Forms.GroupBox
        Me.pnlGroupNetworkAddFromTo = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.m_GroupNetworkAddTo = New MelroNex.TortalorNumericBoxDPScale
        Me.m_GroupNetworkAddFrom = New MelroNex.TortalorNumericBoxDPScale
        Me.optSelectGruppi000 = New System.Windows.Forms.RadioButton
        Me.optSelectGruppi001 = New System.Windows.Forms.RadioButton
        Me.frmInterfaceType.SuspendLayout()
        Me.frmPassword.SuspendLayout()
        Me.frmRs485.SuspendLayout()
        Me.frmSelNetworkAdd.SuspendLayout()
        Me.pnlNetworkAddFromTo.SuspendLayout()
        Me.frmVerifyModule.SuspendLayout()
        Me.frmUpdateTheftParameter.SuspendLayout()
        Me.frmSelectGruppi.SuspendLayout()
        Me.pnlGroupNetworkAddFromTo.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdEnd
        '
        Me.cmdEnd.Location = New System.Drawing.Point(589, 1)
        Me.cmdEnd.Text = ""
        '
        'cmdNext
        '
        Me.cmdNext.Location = New System.Drawing.Point(469, 1)
        Me.cmdNext.Text = ""
        '
        'cmdBack
        '
        Me.cmdBack.Location = New System.Drawing.Point(369, 1)
        Me.cmdBack.Text = ""
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Text = ""
        '
        'lblTitle
        '
        Me.lblTitle.Size = New System.Drawing.Size(640, 45)
        '
        'cmdDialogOK
        '
        Me.cmdDialogOK.Location = New System.Drawing.Point(225, 360)
        Me.cmdDialogOK.Text = ""
        '
        'cmdDialogCancel
        '
        Me.cmdDialogCancel.Location = New System.Drawing.Point(345, 361)
        Me.cmdDialogCancel.Text = ""
        '
        'frmInterfaceType
        '
        Me.frmInterfaceType.Controls.Add(Me.optInterfaceType000)
        Me.frmInterfaceType.Controls.Add(Me.optInterfaceType001)
        Me.frmInterfaceType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmInterfaceType.Location = New System.Drawing.Point(16, 94)
        Me.frmInterfaceType.Name = "frmInterfaceType"
        Me.frmInterfaceType.Size = New System.Drawing.Size(302, 96)
        Me.frmInterfaceType.TabIndex = 4
        Me.frmInterfaceType.TabStop = False
        Me.frmInterfaceType.Text = "GroupBox1"
        '
        'optInterfaceType000
        '
        Me.optInterfaceType000.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optInterfaceType000.Location = New System.Drawing.Point(10, 20)
        Me.optInterfaceType000.Name = "optInterfaceType000"
        Me.optInterfaceType000.Size = New System.Drawing.Size(277, 32)
        Me.optInterfaceType000.TabIndex = 3
        Me.optInterfaceType000.TabStop = True
        Me.optInterfaceType000.Text = "RadioButton4 RadioButton4 RadioButton4 RadioButton4 RadioButton4 RadioButton4"
        Me.optInterfaceType000.UseVisualStyleBackColor = True
        '
        'optInterfaceType001
        '
        Me.optInterfaceType001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optInterfaceType001.Location = New System.Drawing.Point(10, 51)
        Me.optInterfaceType001.Name = "optInterfaceType001"
        Me.optInterfaceType001.Size = New System.Drawing.Size(277, 32)
        Me.optInterfaceType001.TabIndex = 2
        Me.optInterfaceType001.TabStop = True
        Me.optInterfaceType001.Text = "RadioButton3"
        Me.optInterfaceType001.UseVisualStyleBackColor = True
        '
        'frmPassword
        '
        Me.frmPassword.Controls.Add(Me.m_Password)
        Me.frmPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmPassword.Location = New System.Drawing.Point(16, 216)
        Me.frmPassword.Name = "frmPassword"
        Me.frmPassword.Size = New System.Drawing.Size(302, 50)
        Me.frmPassword.TabIndex = 5
        Me.frmPassword.TabStop = False
        Me.frmPassword.Text = "GroupBox2"
        '
        'm_Password
        '
        Me.m_Password.DPScale = 5
        Me.m_Password.DPScaleMax = 5
        Me.m_Password.DPScaleMin = 5
        Me.m_Password.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Password.Location = New System.Drawing.Point(113, 19)
        Me.m_Password.Max = 4000
        Me.m_Password.Min = 0
        Me.m_Password.Name = "m_Password"
        Me.m_Password.Size = New System.Drawing.Size(76, 20)
        Me.m_Password.StopRaiseEvent = False
        Me.m_Password.TabIndex = 0
        Me.m_Password.Text = "0 "
        Me.m_Password.UnitaIngegneristica = ""
        Me.m_Password.Value = 0
        Me.m_Password.ValueSingle = 0.0!
        '
        'frmRs485
        '
        Me.frmRs485.Controls.Add(Me.frmSelectGruppi)
        Me.frmRs485.Controls.Add(Me.Label2)
        Me.frmRs485.Controls.Add(Me.Label1)
        Me.frmRs485.Controls.Add(Me.cmbBauRate)
        Me.frmRs485.Controls.Add(Me.cmbComPort)
        Me.frmRs485.Controls.Add(Me.frmSelNetworkAdd)
        Me.frmRs485.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRs485.Location = New System.Drawing.Point(333, 94)
        Me.frmRs485.Name = "frmRs485"
        Me.frmRs485.Size = New System.Drawing.Size(323, 172)
        Me.frmRs485.TabIndex = 7
        Me.frmRs485.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Label2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Label1"
        '
        'cmbBauRate
        '
        Me.cmbBauRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBauRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBauRate.FormattingEnabled = True
        Me.cmbBauRate.Location = New System.Drawing.Point(202, 44)
        Me.cmbBauRate.Name = "cmbBauRate"
        Me.cmbBauRate.Size = New System.Drawing.Size(115, 21)
        Me.cmbBauRate.TabIndex = 9
        '
        'cmbComPort
        '
        Me.cmbComPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbComPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbComPort.FormattingEnabled = True
        Me.cmbComPort.Location = New System.Drawing.Point(202, 14)
        Me.cmbComPort.Name = "cmbComPort"
        Me.cmbComPort.Size = New System.Drawing.Size(115, 21)
        Me.cmbComPort.TabIndex = 8
        '
        'frmSelNetworkAdd
        '
        Me.frmSelNetworkAdd.Controls.Add(Me.m_NetworkAdd)
        Me.frmSelNetworkAdd.Controls.Add(Me.pnlNetworkAddFromTo)
        Me.frmSelNetworkAdd.Controls.Add(Me.optSelNetworkAdd000)
        Me.frmSelNetworkAdd.Controls.Add(Me.optSelNetworkAdd001)
        Me.frmSelNetworkAdd.Controls.Add(Me.optSelNetworkAdd002)
        Me.frmSelNetworkAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSelNetworkAdd.Location = New System.Drawing.Point(6, 71)
        Me.frmSelNetworkAdd.Name = "frmSelNetworkAdd"
        Me.frmSelNetworkAdd.Size = New System.Drawing.Size(311, 95)
        Me.frmSelNetworkAdd.TabIndex = 7
        Me.frmSelNetworkAdd.TabStop = False
        Me.frmSelNetworkAdd.Text = "Selezione indirizzo di rete"
        '
        'm_NetworkAdd
        '
        Me.m_NetworkAdd.DPScale = 5
        Me.m_NetworkAdd.DPScaleMax = 5
        Me.m_NetworkAdd.DPScaleMin = 5
        Me.m_NetworkAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_NetworkAdd.Location = New System.Drawing.Point(195, 40)
        Me.m_NetworkAdd.Max = 247
        Me.m_NetworkAdd.Min = 1
        Me.m_NetworkAdd.Name = "m_NetworkAdd"
        Me.m_NetworkAdd.Size = New System.Drawing.Size(30, 20)
        Me.m_NetworkAdd.StopRaiseEvent = False
        Me.m_NetworkAdd.TabIndex = 4
        Me.m_NetworkAdd.Text = "1 "
        Me.m_NetworkAdd.UnitaIngegneristica = ""
        Me.m_NetworkAdd.Value = 1
        Me.m_NetworkAdd.ValueSingle = 1.0!
        '
        'pnlNetworkAddFromTo
        '
        Me.pnlNetworkAddFromTo.Controls.Add(Me.Label4)
        Me.pnlNetworkAddFromTo.Controls.Add(Me.Label3)
        Me.pnlNetworkAddFromTo.Controls.Add(Me.m_NetworkAddTo)
        Me.pnlNetworkAddFromTo.Controls.Add(Me.m_NetworkAddFrom)
        Me.pnlNetworkAddFromTo.Location = New System.Drawing.Point(156, 60)
        Me.pnlNetworkAddFromTo.Name = "pnlNetworkAddFromTo"
        Me.pnlNetworkAddFromTo.Size = New System.Drawing.Size(150, 26)
        Me.pnlNetworkAddFromTo.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(98, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "to"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "from"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'm_NetworkAddTo
        '
        Me.m_NetworkAddTo.DPScale = 5
        Me.m_NetworkAddTo.DPScaleMax = 5
        Me.m_NetworkAddTo.DPScaleMin = 5
        Me.m_NetworkAddTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_NetworkAddTo.Location = New System.Drawing.Point(118, 3)
        Me.m_NetworkAddTo.Max = 247
        Me.m_NetworkAddTo.Min = 1
        Me.m_NetworkAddTo.Name = "m_NetworkAddTo"
        Me.m_NetworkAddTo.Size = New System.Drawing.Size(30, 20)
        Me.m_NetworkAddTo.StopRaiseEvent = False
        Me.m_NetworkAddTo.TabIndex = 11
        Me.m_NetworkAddTo.Text = "1 "
        Me.m_NetworkAddTo.UnitaIngegneristica = ""
        Me.m_NetworkAddTo.Value = 1
        Me.m_NetworkAddTo.ValueSingle = 1.0!
        '
        'm_NetworkAddFrom
        '
        Me.m_NetworkAddFrom.DPScale = 5
        Me.m_NetworkAddFrom.DPScaleMax = 5
        Me.m_NetworkAddFrom.DPScaleMin = 5
        Me.m_NetworkAddFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_NetworkAddFrom.Location = New System.Drawing.Point(39, 3)
        Me.m_NetworkAddFrom.Max = 247
        Me.m_NetworkAddFrom.Min = 1
        Me.m_NetworkAddFrom.Name = "m_NetworkAddFrom"
        Me.m_NetworkAddFrom.Size = New System.Drawing.Size(30, 20)
        Me.m_NetworkAddFrom.StopRaiseEvent = False
        Me.m_NetworkAddFrom.TabIndex = 10
        Me.m_NetworkAddFrom.Text = "1 "
        Me.m_NetworkAddFrom.UnitaIngegneristica = ""
        Me.m_NetworkAddFrom.Value = 1
        Me.m_NetworkAddFrom.ValueSingle = 1.0!
        '
        'optSelNetworkAdd000
        '
        Me.optSelNetworkAdd000.AutoSize = True
        Me.optSelNetworkAdd000.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSelNetworkAdd000.Location = New System.Drawing.Point(10, 20)
        Me.optSelNetworkAdd000.Name = "optSelNetworkAdd000"
        Me.optSelNetworkAdd000.Size = New System.Drawing.Size(90, 17)
        Me.optSelNetworkAdd000.TabIndex = 3
        Me.optSelNetworkAdd000.TabStop = True
        Me.optSelNetworkAdd000.Text = "RadioButton5"
        Me.optSelNetworkAdd000.UseVisualStyleBackColor = True
        '
        'optSelNetworkAdd001
        '
        Me.optSelNetworkAdd001.AutoSize = True
        Me.optSelNetworkAdd001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSelNetworkAdd001.Location = New System.Drawing.Point(10, 43)
        Me.optSelNetworkAdd001.Name = "optSelNetworkAdd001"
        Me.optSelNetworkAdd001.Size = New System.Drawing.Size(90, 17)
        Me.optSelNetworkAdd001.TabIndex = 2
        Me.optSelNetworkAdd001.TabStop = True
        Me.optSelNetworkAdd001.Text = "RadioButton6"
        Me.optSelNetworkAdd001.UseVisualStyleBackColor = True
        '
        'optSelNetworkAdd002
        '
        Me.optSelNetworkAdd002.AutoSize = True
        Me.optSelNetworkAdd002.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSelNetworkAdd002.Location = New System.Drawing.Point(10, 66)
        Me.optSelNetworkAdd002.Name = "optSelNetworkAdd002"
        Me.optSelNetworkAdd002.Size = New System.Drawing.Size(116, 17)
        Me.optSelNetworkAdd002.TabIndex = 5
        Me.optSelNetworkAdd002.TabStop = True
        Me.optSelNetworkAdd002.Text = "Manuale da xx a xx"
        Me.optSelNetworkAdd002.UseVisualStyleBackColor = True
        '
        'frmVerifyModule
        '
        Me.frmVerifyModule.Controls.Add(Me.optVerifyModule000)
        Me.frmVerifyModule.Controls.Add(Me.optOperationMode001)
        Me.frmVerifyModule.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmVerifyModule.Location = New System.Drawing.Point(16, 272)
        Me.frmVerifyModule.Name = "frmVerifyModule"
        Me.frmVerifyModule.Size = New System.Drawing.Size(302, 70)
        Me.frmVerifyModule.TabIndex = 9
        Me.frmVerifyModule.TabStop = False
        Me.frmVerifyModule.Text = "Verifica dei moduli nel gruppo"
        '
        'optVerifyModule000
        '
        Me.optVerifyModule000.AutoSize = True
        Me.optVerifyModule000.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optVerifyModule000.Location = New System.Drawing.Point(10, 20)
        Me.optVerifyModule000.Name = "optVerifyModule000"
        Me.optVerifyModule000.Size = New System.Drawing.Size(76, 17)
        Me.optVerifyModule000.TabIndex = 3
        Me.optVerifyModule000.TabStop = True
        Me.optVerifyModule000.Text = "Disabilitata"
        Me.optVerifyModule000.UseVisualStyleBackColor = True
        '
        'optOperationMode001
        '
        Me.optOperationMode001.AutoSize = True
        Me.optOperationMode001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optOperationMode001.Location = New System.Drawing.Point(10, 43)
        Me.optOperationMode001.Name = "optOperationMode001"
        Me.optOperationMode001.Size = New System.Drawing.Size(62, 17)
        Me.optOperationMode001.TabIndex = 2
        Me.optOperationMode001.TabStop = True
        Me.optOperationMode001.Text = "Abilitata"
        Me.optOperationMode001.UseVisualStyleBackColor = True
        '
        'frmUpdateTheftParameter
        '
        Me.frmUpdateTheftParameter.Controls.Add(Me.optUpdateTheft000)
        Me.frmUpdateTheftParameter.Controls.Add(Me.optUpdateTheft001)
        Me.frmUpdateTheftParameter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmUpdateTheftParameter.Location = New System.Drawing.Point(333, 272)
        Me.frmUpdateTheftParameter.Name = "frmUpdateTheftParameter"
        Me.frmUpdateTheftParameter.Size = New System.Drawing.Size(323, 70)
        Me.frmUpdateTheftParameter.TabIndex = 10
        Me.frmUpdateTheftParameter.TabStop = False
        Me.frmUpdateTheftParameter.Text = "Update Schwellen für 'String nicht angeschlossen'"
        '
        'optUpdateTheft000
        '
        Me.optUpdateTheft000.AutoSize = True
        Me.optUpdateTheft000.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optUpdateTheft000.Location = New System.Drawing.Point(10, 20)
        Me.optUpdateTheft000.Name = "optUpdateTheft000"
        Me.optUpdateTheft000.Size = New System.Drawing.Size(76, 17)
        Me.optUpdateTheft000.TabIndex = 3
        Me.optUpdateTheft000.TabStop = True
        Me.optUpdateTheft000.Text = "Disabilitata"
        Me.optUpdateTheft000.UseVisualStyleBackColor = True
        '
        'optUpdateTheft001
        '
        Me.optUpdateTheft001.AutoSize = True
        Me.optUpdateTheft001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optUpdateTheft001.Location = New System.Drawing.Point(10, 43)
        Me.optUpdateTheft001.Name = "optUpdateTheft001"
        Me.optUpdateTheft001.Size = New System.Drawing.Size(62, 17)
        Me.optUpdateTheft001.TabIndex = 2
        Me.optUpdateTheft001.TabStop = True
        Me.optUpdateTheft001.Text = "Abilitata"
        Me.optUpdateTheft001.UseVisualStyleBackColor = True
        '
        'frmSelectGruppi
        '
        Me.frmSelectGruppi.Controls.Add(Me.pnlGroupNetworkAddFromTo)
        Me.frmSelectGruppi.Controls.Add(Me.optSelectGruppi000)
        Me.frmSelectGruppi.Controls.Add(Me.optSelectGruppi001)
        Me.frmSelectGruppi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSelectGruppi.Location = New System.Drawing.Point(6, 87)
        Me.frmSelectGruppi.Name = "frmSelectGruppi"
        Me.frmSelectGruppi.Size = New System.Drawing.Size(311, 71)
        Me.frmSelectGruppi.TabIndex = 12
        Me.frmSelectGruppi.TabStop = False
        Me.frmSelectGruppi.Text = "Gruppi da configurare"
        Me.frmSelectGruppi.Visible = False
        '
        'pnlGroupNetworkAddFromTo
        '
        Me.pnlGroupNetworkAddFromTo.Controls.Add(Me.Label5)
        Me.pnlGroupNetworkAddFromTo.Controls.Add(Me.Label6)
        Me.pnlGroupNetworkAddFromTo.Controls.Add(Me.m_GroupNetworkAddTo)
        Me.pnlGroupNetworkAddFromTo.Controls.Add(Me.m_GroupNetworkAddFrom)
        Me.pnlGroupNetworkAddFromTo.Location = New System.Drawing.Point(156, 37)
        Me.pnlGroupNetworkAddFromTo.Name = "pnlGroupNetworkAddFromTo"
        Me.pnlGroupNetworkAddFromTo.Size = New System.Drawing.Size(150, 26)
        Me.pnlGroupNetworkAddFromTo.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(98, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "to"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "from"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'm_GroupNetworkAddTo
        '
        Me.m_GroupNetworkAddTo.DPScale = 5
        Me.m_GroupNetworkAddTo.DPScaleMax = 5
        Me.m_GroupNetworkAddTo.DPScaleMin = 5
        Me.m_GroupNetworkAddTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_GroupNetworkAddTo.Location = New System.Drawing.Point(118, 3)
        Me.m_GroupNetworkAddTo.Max = 247
        Me.m_GroupNetworkAddTo.Min = 1
        Me.m_GroupNetworkAddTo.Name = "m_GroupNetworkAddTo"
        Me.m_GroupNetworkAddTo.Size = New System.Drawing.Size(30, 20)
        Me.m_GroupNetworkAddTo.StopRaiseEvent = False
        Me.m_GroupNetworkAddTo.TabIndex = 11
        Me.m_GroupNetworkAddTo.Text = "1 "
        Me.m_GroupNetworkAddTo.UnitaIngegneristica = ""
        Me.m_GroupNetworkAddTo.Value = 1
        Me.m_GroupNetworkAddTo.ValueSingle = 1.0!
        '
        'm_GroupNetworkAddFrom
        '
        Me.m_GroupNetworkAddFrom.DPScale = 5
        Me.m_GroupNetworkAddFrom.DPScaleMax = 5
        Me.m_GroupNetworkAddFrom.DPScaleMin = 5
        Me.m_GroupNetworkAddFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_GroupNetworkAddFrom.Location = New System.Drawing.Point(39, 3)
        Me.m_GroupNetworkAddFrom.Max = 247
        Me.m_GroupNetworkAddFrom.Min = 1
        Me.m_GroupNetworkAddFrom.Name = "m_GroupNetworkAddFrom"
        Me.m_GroupNetworkAddFrom.Size = New System.Drawing.Size(30, 20)
        Me.m_GroupNetworkAddFrom.StopRaiseEvent = False
        Me.m_GroupNetworkAddFrom.TabIndex = 10
        Me.m_GroupNetworkAddFrom.Text = "1 "
        Me.m_GroupNetworkAddFrom.UnitaIngegneristica = ""
        Me.m_GroupNetworkAddFrom.Value = 1
        Me.m_GroupNetworkAddFrom.ValueSingle = 1.0!
        '
        'optSelectGruppi000
        '
        Me.optSelectGruppi000.AutoSize = True
        Me.optSelectGruppi000.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSelectGruppi000.Location = New System.Drawing.Point(10, 20)
        Me.optSelectGruppi000.Name = "optSelectGruppi000"
        Me.optSelectGruppi000.Size = New System.Drawing.Size(90, 17)
        Me.optSelectGruppi000.TabIndex = 3
        Me.optSelectGruppi000.TabStop = True
        Me.optSelectGruppi000.Text = "RadioButton5"
        Me.optSelectGruppi000.UseVisualStyleBackColor = True
        '
        'optSelectGruppi001
        '
        Me.optSelectGruppi001.AutoSize = True
        Me.optSelectGruppi001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSelectGruppi001.Location = New System.Drawing.Point(10, 43)
        Me.optSelectGruppi001.Name = "optSelectGruppi001"
        Me.optSelectGruppi001.Size = New System.Drawing.Size(116, 17)
        Me.optSelectGruppi001.TabIndex = 5
        Me.optSelectGruppi001.TabStop = True
        Me.optSelectGruppi001.Text = "Manuale da xx a xx"
        Me.optSelectGruppi001.UseVisualStyleBackColor = True
        '
        'FWCommConfig
        '
        Me.AcceptButton = Me.cmdNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(664, 399)
        Me.Controls.Add(Me.frmUpdateTheftParameter)
        Me.Controls.Add(Me.frmVerifyModule)
        Me.Controls.Add(Me.frmPassword)
        Me.Controls.Add(Me.frmRs485)
        Me.Controls.Add(Me.frmInterfaceType)
        Me.Name = "FWCommConfig"
        Me.Controls.SetChildIndex(Me.frmInterfaceType, 0)
        Me.Controls.SetChildIndex(Me.frmRs485, 0)
        Me.Controls.SetChildIndex(Me.cmdDialogOK, 0)
        Me.Controls.SetChildIndex(Me.cmdDialogCancel, 0)
        Me.Controls.SetChildIndex(Me.frmPassword, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.frmVerifyModule, 0)
        Me.Controls.SetChildIndex(Me.frmUpdateTheftParameter, 0)
        Me.frmInterfaceType.ResumeLayout(False)
        Me.frmPassword.ResumeLayout(False)
        Me.frmRs485.ResumeLayout(False)
        Me.frmRs485.PerformLayout()
        Me.frmSelNetworkAdd.ResumeLayout(False)
        Me.frmSelNetworkAdd.PerformLayout()
        Me.pnlNetworkAddFromTo.ResumeLayout(False)
        Me.pnlNetworkAddFromTo.PerformLayout()
        Me.frmVerifyModule.ResumeLayout(False)
        Me.frmVerifyModule.PerformLayout()
        Me.frmUpdateTheftParameter.ResumeLayout(False)
        Me.frmUpdateTheftParameter.PerformLayout()
        Me.frmSelectGruppi.ResumeLayout(False)
        Me.frmSelectGruppi.PerformLayout()
        Me.pnlGroupNetworkAddFromTo.ResumeLayout(False)
        Me.pnlGroupNetworkAddFromTo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents frmInterfaceType As System.Windows.Forms.GroupBox
    Friend WithEvents optInterfaceType000 As System.Windows.Forms.RadioButton
    Friend WithEvents optInterfaceType001 As System.Windows.Forms.RadioButton
    Friend WithEvents frmPassword As System.Windows.Forms.GroupBox
    Friend WithEvents frmRs485 As System.Windows.Forms.GroupBox
    Friend WithEvents m_Password As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents frmSelNetworkAdd As System.Windows.Forms.GroupBox
    Friend WithEvents m_NetworkAdd As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents optSelNetworkAdd000 As System.Windows.Forms.RadioButton
    Friend WithEvents optSelNetworkAdd001 As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbBauRate As System.Windows.Forms.ComboBox
    Friend WithEvents cmbComPort As System.Windows.Forms.ComboBox
    Friend WithEvents frmVerifyModule As System.Windows.Forms.GroupBox
    Friend WithEvents optVerifyModule000 As System.Windows.Forms.RadioButton
    Friend WithEvents optOperationMode001 As System.Windows.Forms.RadioButton
    Friend WithEvents frmUpdateTheftParameter As System.Windows.Forms.GroupBox
    Friend WithEvents optUpdateTheft000 As System.Windows.Forms.RadioButton
    Friend WithEvents optUpdateTheft001 As System.Windows.Forms.RadioButton
    Friend WithEvents optSelNetworkAdd002 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlNetworkAddFromTo As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents m_NetworkAddTo As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents m_NetworkAddFrom As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents frmSelectGruppi As System.Windows.Forms.GroupBox
    Friend WithEvents pnlGroupNetworkAddFromTo As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents m_GroupNetworkAddTo As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents m_GroupNetworkAddFrom As MelroNex.TortalorNumericBoxDPScale
    Friend WithEvents optSelectGruppi000 As System.Windows.Forms.RadioButton
    Friend WithEvents optSelectGruppi001 As System.Windows.Forms.RadioButton
End Class

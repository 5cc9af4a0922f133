Imports System.Windows.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FWVmuOParameter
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
      Me.tsVmuOConfig = New System.Windows.Forms.TabControl
      Me.TabPage1 = New System.Windows.Forms.TabPage
      Me.frmDigOutSetup = New System.Windows.Forms.GroupBox
      Me.frmOffTime = New System.Windows.Forms.GroupBox
      Me.dtpOffHour = New System.Windows.Forms.DateTimePicker
      Me.frmInitialOutState = New System.Windows.Forms.GroupBox
      Me.RadioButton4 = New System.Windows.Forms.RadioButton
      Me.RadioButton5 = New System.Windows.Forms.RadioButton
      Me.frmOnTime = New System.Windows.Forms.GroupBox
      Me.dtpOnHour = New System.Windows.Forms.DateTimePicker
      Me.frmTypeDigOut = New System.Windows.Forms.GroupBox
      Me.RadioButton3 = New System.Windows.Forms.RadioButton
      Me.RadioButton2 = New System.Windows.Forms.RadioButton
      Me.RadioButton1 = New System.Windows.Forms.RadioButton
      Me.TabPage2 = New System.Windows.Forms.TabPage
      Me.frmDigInSetup = New System.Windows.Forms.GroupBox
      Me.Label1 = New System.Windows.Forms.Label
      Me.frmUsoDigIn = New System.Windows.Forms.GroupBox
      Me.RadioButton6 = New System.Windows.Forms.RadioButton
      Me.RadioButton7 = New System.Windows.Forms.RadioButton
      Me.tsVmuOConfig.SuspendLayout()
      Me.TabPage1.SuspendLayout()
      Me.frmDigOutSetup.SuspendLayout()
      Me.frmOffTime.SuspendLayout()
      Me.frmInitialOutState.SuspendLayout()
      Me.frmOnTime.SuspendLayout()
      Me.frmTypeDigOut.SuspendLayout()
      Me.TabPage2.SuspendLayout()
      Me.frmDigInSetup.SuspendLayout()
      Me.frmUsoDigIn.SuspendLayout()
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
      'tsVmuOConfig
      '
      Me.tsVmuOConfig.Controls.Add(Me.TabPage1)
      Me.tsVmuOConfig.Controls.Add(Me.TabPage2)
      Me.tsVmuOConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.tsVmuOConfig.Location = New System.Drawing.Point(69, 111)
      Me.tsVmuOConfig.Name = "tsVmuOConfig"
      Me.tsVmuOConfig.SelectedIndex = 0
      Me.tsVmuOConfig.Size = New System.Drawing.Size(536, 255)
      Me.tsVmuOConfig.TabIndex = 5
      '
      'TabPage1
      '
      Me.TabPage1.Controls.Add(Me.frmDigOutSetup)
      Me.TabPage1.Location = New System.Drawing.Point(4, 22)
      Me.TabPage1.Name = "TabPage1"
      Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
      Me.TabPage1.Size = New System.Drawing.Size(528, 229)
      Me.TabPage1.TabIndex = 0
      Me.TabPage1.Text = "DigOut"
      Me.TabPage1.UseVisualStyleBackColor = True
      '
      'frmDigOutSetup
      '
      Me.frmDigOutSetup.Controls.Add(Me.frmOffTime)
      Me.frmDigOutSetup.Controls.Add(Me.frmInitialOutState)
      Me.frmDigOutSetup.Controls.Add(Me.frmOnTime)
      Me.frmDigOutSetup.Controls.Add(Me.frmTypeDigOut)
      Me.frmDigOutSetup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.frmDigOutSetup.Location = New System.Drawing.Point(6, 4)
      Me.frmDigOutSetup.Name = "frmDigOutSetup"
      Me.frmDigOutSetup.Size = New System.Drawing.Size(516, 220)
      Me.frmDigOutSetup.TabIndex = 2
      Me.frmDigOutSetup.TabStop = False
      Me.frmDigOutSetup.Text = "GroupBox1"
      '
      'frmOffTime
      '
      Me.frmOffTime.Controls.Add(Me.dtpOffHour)
      Me.frmOffTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.frmOffTime.Location = New System.Drawing.Point(297, 169)
      Me.frmOffTime.Name = "frmOffTime"
      Me.frmOffTime.Size = New System.Drawing.Size(210, 45)
      Me.frmOffTime.TabIndex = 3
      Me.frmOffTime.TabStop = False
      Me.frmOffTime.Text = "Ora di disattivazione"
      '
      'dtpOffHour
      '
      Me.dtpOffHour.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.dtpOffHour.Format = System.Windows.Forms.DateTimePickerFormat.Time
      Me.dtpOffHour.Location = New System.Drawing.Point(64, 19)
      Me.dtpOffHour.Name = "dtpOffHour"
      Me.dtpOffHour.ShowUpDown = True
      Me.dtpOffHour.Size = New System.Drawing.Size(82, 20)
      Me.dtpOffHour.TabIndex = 6
      '
      'frmInitialOutState
      '
      Me.frmInitialOutState.Controls.Add(Me.RadioButton4)
      Me.frmInitialOutState.Controls.Add(Me.RadioButton5)
      Me.frmInitialOutState.Location = New System.Drawing.Point(6, 117)
      Me.frmInitialOutState.Name = "frmInitialOutState"
      Me.frmInitialOutState.Size = New System.Drawing.Size(253, 97)
      Me.frmInitialOutState.TabIndex = 2
      Me.frmInitialOutState.TabStop = False
      Me.frmInitialOutState.Text = "GroupBox3"
      '
      'RadioButton4
      '
      Me.RadioButton4.AutoSize = True
      Me.RadioButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.RadioButton4.Location = New System.Drawing.Point(6, 23)
      Me.RadioButton4.Name = "RadioButton4"
      Me.RadioButton4.Size = New System.Drawing.Size(90, 17)
      Me.RadioButton4.TabIndex = 3
      Me.RadioButton4.TabStop = True
      Me.RadioButton4.Text = "RadioButton4"
      Me.RadioButton4.UseVisualStyleBackColor = True
      '
      'RadioButton5
      '
      Me.RadioButton5.AutoSize = True
      Me.RadioButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.RadioButton5.Location = New System.Drawing.Point(6, 58)
      Me.RadioButton5.Name = "RadioButton5"
      Me.RadioButton5.Size = New System.Drawing.Size(90, 17)
      Me.RadioButton5.TabIndex = 2
      Me.RadioButton5.TabStop = True
      Me.RadioButton5.Text = "RadioButton5"
      Me.RadioButton5.UseVisualStyleBackColor = True
      '
      'frmOnTime
      '
      Me.frmOnTime.Controls.Add(Me.dtpOnHour)
      Me.frmOnTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.frmOnTime.Location = New System.Drawing.Point(297, 117)
      Me.frmOnTime.Name = "frmOnTime"
      Me.frmOnTime.Size = New System.Drawing.Size(210, 45)
      Me.frmOnTime.TabIndex = 1
      Me.frmOnTime.TabStop = False
      Me.frmOnTime.Text = "Ora di attivazione"
      '
      'dtpOnHour
      '
      Me.dtpOnHour.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.dtpOnHour.Format = System.Windows.Forms.DateTimePickerFormat.Time
      Me.dtpOnHour.Location = New System.Drawing.Point(64, 19)
      Me.dtpOnHour.Name = "dtpOnHour"
      Me.dtpOnHour.ShowUpDown = True
      Me.dtpOnHour.Size = New System.Drawing.Size(82, 20)
      Me.dtpOnHour.TabIndex = 6
      '
      'frmTypeDigOut
      '
      Me.frmTypeDigOut.Controls.Add(Me.RadioButton3)
      Me.frmTypeDigOut.Controls.Add(Me.RadioButton2)
      Me.frmTypeDigOut.Controls.Add(Me.RadioButton1)
      Me.frmTypeDigOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.frmTypeDigOut.Location = New System.Drawing.Point(6, 19)
      Me.frmTypeDigOut.Name = "frmTypeDigOut"
      Me.frmTypeDigOut.Size = New System.Drawing.Size(501, 92)
      Me.frmTypeDigOut.TabIndex = 0
      Me.frmTypeDigOut.TabStop = False
      Me.frmTypeDigOut.Text = "GroupBox1"
      '
      'RadioButton3
      '
      Me.RadioButton3.AutoSize = True
      Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.RadioButton3.Location = New System.Drawing.Point(6, 17)
      Me.RadioButton3.Name = "RadioButton3"
      Me.RadioButton3.Size = New System.Drawing.Size(90, 17)
      Me.RadioButton3.TabIndex = 2
      Me.RadioButton3.TabStop = True
      Me.RadioButton3.Text = "RadioButton3"
      Me.RadioButton3.UseVisualStyleBackColor = True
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
      Me.RadioButton2.Text = "RadioButton2"
      Me.RadioButton2.UseVisualStyleBackColor = True
      '
      'RadioButton1
      '
      Me.RadioButton1.AutoSize = True
      Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.RadioButton1.Location = New System.Drawing.Point(6, 59)
      Me.RadioButton1.Name = "RadioButton1"
      Me.RadioButton1.Size = New System.Drawing.Size(90, 17)
      Me.RadioButton1.TabIndex = 0
      Me.RadioButton1.TabStop = True
      Me.RadioButton1.Text = "RadioButton1"
      Me.RadioButton1.UseVisualStyleBackColor = True
      '
      'TabPage2
      '
      Me.TabPage2.Controls.Add(Me.frmDigInSetup)
      Me.TabPage2.Location = New System.Drawing.Point(4, 22)
      Me.TabPage2.Name = "TabPage2"
      Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
      Me.TabPage2.Size = New System.Drawing.Size(528, 229)
      Me.TabPage2.TabIndex = 1
      Me.TabPage2.Text = "DigIn"
      Me.TabPage2.UseVisualStyleBackColor = True
      '
      'frmDigInSetup
      '
      Me.frmDigInSetup.Controls.Add(Me.Label1)
      Me.frmDigInSetup.Controls.Add(Me.frmUsoDigIn)
      Me.frmDigInSetup.Location = New System.Drawing.Point(6, 4)
      Me.frmDigInSetup.Name = "frmDigInSetup"
      Me.frmDigInSetup.Size = New System.Drawing.Size(516, 220)
      Me.frmDigInSetup.TabIndex = 0
      Me.frmDigInSetup.TabStop = False
      Me.frmDigInSetup.Text = "GroupBox1"
      '
      'Label1
      '
      Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label1.Location = New System.Drawing.Point(113, 99)
      Me.Label1.Name = "Label1"
      Me.Label1.Size = New System.Drawing.Size(290, 104)
      Me.Label1.TabIndex = 4
      Me.Label1.Text = "pippo"
      '
      'frmUsoDigIn
      '
      Me.frmUsoDigIn.Controls.Add(Me.RadioButton6)
      Me.frmUsoDigIn.Controls.Add(Me.RadioButton7)
      Me.frmUsoDigIn.Location = New System.Drawing.Point(113, 19)
      Me.frmUsoDigIn.Name = "frmUsoDigIn"
      Me.frmUsoDigIn.Size = New System.Drawing.Size(290, 69)
      Me.frmUsoDigIn.TabIndex = 3
      Me.frmUsoDigIn.TabStop = False
      Me.frmUsoDigIn.Text = "GroupBox3"
      '
      'RadioButton6
      '
      Me.RadioButton6.AutoSize = True
      Me.RadioButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.RadioButton6.Location = New System.Drawing.Point(6, 19)
      Me.RadioButton6.Name = "RadioButton6"
      Me.RadioButton6.Size = New System.Drawing.Size(90, 17)
      Me.RadioButton6.TabIndex = 3
      Me.RadioButton6.TabStop = True
      Me.RadioButton6.Text = "RadioButton6"
      Me.RadioButton6.UseVisualStyleBackColor = True
      '
      'RadioButton7
      '
      Me.RadioButton7.AutoSize = True
      Me.RadioButton7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.RadioButton7.Location = New System.Drawing.Point(6, 42)
      Me.RadioButton7.Name = "RadioButton7"
      Me.RadioButton7.Size = New System.Drawing.Size(90, 17)
      Me.RadioButton7.TabIndex = 2
      Me.RadioButton7.TabStop = True
      Me.RadioButton7.Text = "RadioButton7"
      Me.RadioButton7.UseVisualStyleBackColor = True
      '
      'FWVmuOParameter
      '
      Me.AcceptButton = Me.cmdNext
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
      Me.CancelButton = Me.cmdCancel
      Me.ClientSize = New System.Drawing.Size(674, 477)
      Me.Controls.Add(Me.tsVmuOConfig)
      Me.Name = "FWVmuOParameter"
      Me.Controls.SetChildIndex(Me.cmdDialogOK, 0)
      Me.Controls.SetChildIndex(Me.cmdDialogCancel, 0)
      Me.Controls.SetChildIndex(Me.lblTitle, 0)
      Me.Controls.SetChildIndex(Me.tsVmuOConfig, 0)
      Me.tsVmuOConfig.ResumeLayout(False)
      Me.TabPage1.ResumeLayout(False)
      Me.frmDigOutSetup.ResumeLayout(False)
      Me.frmOffTime.ResumeLayout(False)
      Me.frmInitialOutState.ResumeLayout(False)
      Me.frmInitialOutState.PerformLayout()
      Me.frmOnTime.ResumeLayout(False)
      Me.frmTypeDigOut.ResumeLayout(False)
      Me.frmTypeDigOut.PerformLayout()
      Me.TabPage2.ResumeLayout(False)
      Me.frmDigInSetup.ResumeLayout(False)
      Me.frmUsoDigIn.ResumeLayout(False)
      Me.frmUsoDigIn.PerformLayout()
      Me.ResumeLayout(False)

   End Sub
   Friend WithEvents tsVmuOConfig As System.Windows.Forms.TabControl
   Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
   Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
   Friend WithEvents frmDigInSetup As System.Windows.Forms.GroupBox
   Friend WithEvents Label1 As System.Windows.Forms.Label
   Friend WithEvents frmUsoDigIn As System.Windows.Forms.GroupBox
   Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
   Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
   Friend WithEvents frmDigOutSetup As System.Windows.Forms.GroupBox
   Friend WithEvents frmOffTime As System.Windows.Forms.GroupBox
   Friend WithEvents dtpOffHour As System.Windows.Forms.DateTimePicker
   Friend WithEvents frmInitialOutState As System.Windows.Forms.GroupBox
   Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
   Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
   Friend WithEvents frmOnTime As System.Windows.Forms.GroupBox
   Friend WithEvents dtpOnHour As System.Windows.Forms.DateTimePicker
   Friend WithEvents frmTypeDigOut As System.Windows.Forms.GroupBox
   Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
   Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
   Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
End Class

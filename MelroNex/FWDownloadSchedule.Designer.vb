<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FWDownloadSchedule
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
        Me.frmEvent = New System.Windows.Forms.GroupBox
        Me.optEvent0 = New System.Windows.Forms.RadioButton
        Me.optEvent1 = New System.Windows.Forms.RadioButton
        Me.optEvent2 = New System.Windows.Forms.RadioButton
        Me.optEvent3 = New System.Windows.Forms.RadioButton
        Me.frmEventoGiornaliero = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.dtpAtHour = New System.Windows.Forms.DateTimePicker
        Me.udEveryDays = New System.Windows.Forms.NumericUpDown
        Me.dtpDailyStartEvent = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblNextEvent = New System.Windows.Forms.Label
        Me.chkConfirmAutomaticRead = New System.Windows.Forms.CheckBox
        Me.chkDisableAutomaticControlIfError = New System.Windows.Forms.CheckBox
        Me.chkStartAutomaticControl = New System.Windows.Forms.CheckBox
        Me.frmEvent.SuspendLayout()
        Me.frmEventoGiornaliero.SuspendLayout()
        CType(Me.udEveryDays, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdEnd
        '
        Me.cmdEnd.Location = New System.Drawing.Point(561, 1)
        Me.cmdEnd.Text = ""
        '
        'cmdNext
        '
        Me.cmdNext.Location = New System.Drawing.Point(441, 1)
        Me.cmdNext.Text = ""
        '
        'cmdBack
        '
        Me.cmdBack.Location = New System.Drawing.Point(341, 1)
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
        'frmEvent
        '
        Me.frmEvent.Controls.Add(Me.optEvent0)
        Me.frmEvent.Controls.Add(Me.optEvent1)
        Me.frmEvent.Controls.Add(Me.optEvent2)
        Me.frmEvent.Controls.Add(Me.optEvent3)
        Me.frmEvent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmEvent.Location = New System.Drawing.Point(64, 80)
        Me.frmEvent.Name = "frmEvent"
        Me.frmEvent.Size = New System.Drawing.Size(229, 128)
        Me.frmEvent.TabIndex = 4
        Me.frmEvent.TabStop = False
        Me.frmEvent.Text = "GroupBox1"
        '
        'optEvent0
        '
        Me.optEvent0.AutoSize = True
        Me.optEvent0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optEvent0.Location = New System.Drawing.Point(6, 21)
        Me.optEvent0.Name = "optEvent0"
        Me.optEvent0.Size = New System.Drawing.Size(90, 17)
        Me.optEvent0.TabIndex = 0
        Me.optEvent0.TabStop = True
        Me.optEvent0.Text = "RadioButton1"
        Me.optEvent0.UseVisualStyleBackColor = True
        '
        'optEvent1
        '
        Me.optEvent1.AutoSize = True
        Me.optEvent1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optEvent1.Location = New System.Drawing.Point(6, 46)
        Me.optEvent1.Name = "optEvent1"
        Me.optEvent1.Size = New System.Drawing.Size(90, 17)
        Me.optEvent1.TabIndex = 1
        Me.optEvent1.TabStop = True
        Me.optEvent1.Text = "RadioButton2"
        Me.optEvent1.UseVisualStyleBackColor = True
        '
        'optEvent2
        '
        Me.optEvent2.AutoSize = True
        Me.optEvent2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optEvent2.Location = New System.Drawing.Point(6, 71)
        Me.optEvent2.Name = "optEvent2"
        Me.optEvent2.Size = New System.Drawing.Size(90, 17)
        Me.optEvent2.TabIndex = 2
        Me.optEvent2.TabStop = True
        Me.optEvent2.Text = "RadioButton3"
        Me.optEvent2.UseVisualStyleBackColor = True
        '
        'optEvent3
        '
        Me.optEvent3.AutoSize = True
        Me.optEvent3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optEvent3.Location = New System.Drawing.Point(6, 96)
        Me.optEvent3.Name = "optEvent3"
        Me.optEvent3.Size = New System.Drawing.Size(90, 17)
        Me.optEvent3.TabIndex = 3
        Me.optEvent3.TabStop = True
        Me.optEvent3.Text = "RadioButton4"
        Me.optEvent3.UseVisualStyleBackColor = True
        '
        'frmEventoGiornaliero
        '
        Me.frmEventoGiornaliero.Controls.Add(Me.Label4)
        Me.frmEventoGiornaliero.Controls.Add(Me.dtpAtHour)
        Me.frmEventoGiornaliero.Controls.Add(Me.udEveryDays)
        Me.frmEventoGiornaliero.Controls.Add(Me.dtpDailyStartEvent)
        Me.frmEventoGiornaliero.Controls.Add(Me.Label3)
        Me.frmEventoGiornaliero.Controls.Add(Me.Label2)
        Me.frmEventoGiornaliero.Controls.Add(Me.Label1)
        Me.frmEventoGiornaliero.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmEventoGiornaliero.Location = New System.Drawing.Point(330, 80)
        Me.frmEventoGiornaliero.Name = "frmEventoGiornaliero"
        Me.frmEventoGiornaliero.Size = New System.Drawing.Size(269, 128)
        Me.frmEventoGiornaliero.TabIndex = 5
        Me.frmEventoGiornaliero.TabStop = False
        Me.frmEventoGiornaliero.Text = "GroupBox2"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(147, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Label4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpAtHour
        '
        Me.dtpAtHour.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpAtHour.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpAtHour.Location = New System.Drawing.Point(94, 87)
        Me.dtpAtHour.Name = "dtpAtHour"
        Me.dtpAtHour.ShowUpDown = True
        Me.dtpAtHour.Size = New System.Drawing.Size(82, 20)
        Me.dtpAtHour.TabIndex = 5
        '
        'udEveryDays
        '
        Me.udEveryDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.udEveryDays.Location = New System.Drawing.Point(94, 60)
        Me.udEveryDays.Maximum = New Decimal(New Integer() {365, 0, 0, 0})
        Me.udEveryDays.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.udEveryDays.Name = "udEveryDays"
        Me.udEveryDays.Size = New System.Drawing.Size(47, 20)
        Me.udEveryDays.TabIndex = 4
        Me.udEveryDays.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'dtpDailyStartEvent
        '
        Me.dtpDailyStartEvent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDailyStartEvent.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDailyStartEvent.Location = New System.Drawing.Point(94, 33)
        Me.dtpDailyStartEvent.Name = "dtpDailyStartEvent"
        Me.dtpDailyStartEvent.ShowUpDown = True
        Me.dtpDailyStartEvent.Size = New System.Drawing.Size(82, 20)
        Me.dtpDailyStartEvent.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(18, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 20)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Label3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(17, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Label2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(17, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNextEvent
        '
        Me.lblNextEvent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNextEvent.Location = New System.Drawing.Point(61, 221)
        Me.lblNextEvent.Name = "lblNextEvent"
        Me.lblNextEvent.Size = New System.Drawing.Size(538, 17)
        Me.lblNextEvent.TabIndex = 6
        Me.lblNextEvent.Text = "Label4"
        '
        'chkConfirmAutomaticRead
        '
        Me.chkConfirmAutomaticRead.AutoSize = True
        Me.chkConfirmAutomaticRead.Location = New System.Drawing.Point(64, 250)
        Me.chkConfirmAutomaticRead.Name = "chkConfirmAutomaticRead"
        Me.chkConfirmAutomaticRead.Size = New System.Drawing.Size(81, 17)
        Me.chkConfirmAutomaticRead.TabIndex = 7
        Me.chkConfirmAutomaticRead.Text = "CheckBox1"
        Me.chkConfirmAutomaticRead.UseVisualStyleBackColor = True
        '
        'chkDisableAutomaticControlIfError
        '
        Me.chkDisableAutomaticControlIfError.AutoSize = True
        Me.chkDisableAutomaticControlIfError.Location = New System.Drawing.Point(64, 275)
        Me.chkDisableAutomaticControlIfError.Name = "chkDisableAutomaticControlIfError"
        Me.chkDisableAutomaticControlIfError.Size = New System.Drawing.Size(81, 17)
        Me.chkDisableAutomaticControlIfError.TabIndex = 8
        Me.chkDisableAutomaticControlIfError.Text = "CheckBox2"
        Me.chkDisableAutomaticControlIfError.UseVisualStyleBackColor = True
        '
        'chkStartAutomaticControl
        '
        Me.chkStartAutomaticControl.AutoSize = True
        Me.chkStartAutomaticControl.Location = New System.Drawing.Point(64, 300)
        Me.chkStartAutomaticControl.Name = "chkStartAutomaticControl"
        Me.chkStartAutomaticControl.Size = New System.Drawing.Size(81, 17)
        Me.chkStartAutomaticControl.TabIndex = 9
        Me.chkStartAutomaticControl.Text = "CheckBox3"
        Me.chkStartAutomaticControl.UseVisualStyleBackColor = True
        '
        'FWDownloadSchedule
        '
        Me.AcceptButton = Me.cmdNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(664, 399)
        Me.Controls.Add(Me.chkDisableAutomaticControlIfError)
        Me.Controls.Add(Me.chkConfirmAutomaticRead)
        Me.Controls.Add(Me.chkStartAutomaticControl)
        Me.Controls.Add(Me.frmEvent)
        Me.Controls.Add(Me.frmEventoGiornaliero)
        Me.Controls.Add(Me.lblNextEvent)
        Me.Name = "FWDownloadSchedule"
        Me.Controls.SetChildIndex(Me.lblNextEvent, 0)
        Me.Controls.SetChildIndex(Me.frmEventoGiornaliero, 0)
        Me.Controls.SetChildIndex(Me.frmEvent, 0)
        Me.Controls.SetChildIndex(Me.chkStartAutomaticControl, 0)
        Me.Controls.SetChildIndex(Me.chkConfirmAutomaticRead, 0)
        Me.Controls.SetChildIndex(Me.chkDisableAutomaticControlIfError, 0)
        Me.Controls.SetChildIndex(Me.cmdDialogOK, 0)
        Me.Controls.SetChildIndex(Me.cmdDialogCancel, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.frmEvent.ResumeLayout(False)
        Me.frmEvent.PerformLayout()
        Me.frmEventoGiornaliero.ResumeLayout(False)
        CType(Me.udEveryDays, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents frmEvent As System.Windows.Forms.GroupBox
    Friend WithEvents optEvent3 As System.Windows.Forms.RadioButton
    Friend WithEvents optEvent2 As System.Windows.Forms.RadioButton
    Friend WithEvents optEvent1 As System.Windows.Forms.RadioButton
    Friend WithEvents optEvent0 As System.Windows.Forms.RadioButton
    Friend WithEvents frmEventoGiornaliero As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblNextEvent As System.Windows.Forms.Label
    Friend WithEvents chkConfirmAutomaticRead As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisableAutomaticControlIfError As System.Windows.Forms.CheckBox
    Friend WithEvents chkStartAutomaticControl As System.Windows.Forms.CheckBox
    Friend WithEvents dtpAtHour As System.Windows.Forms.DateTimePicker
    Friend WithEvents udEveryDays As System.Windows.Forms.NumericUpDown
    Friend WithEvents dtpDailyStartEvent As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class

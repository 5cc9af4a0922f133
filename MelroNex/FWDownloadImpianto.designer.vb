<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FWDownloadImpianto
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
        Me.frmSelectImpianto = New System.Windows.Forms.GroupBox
        Me.frmSelectGruppo = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbGruppo = New System.Windows.Forms.ComboBox
        Me.optSelectGruppo001 = New System.Windows.Forms.RadioButton
        Me.optSelectGruppo000 = New System.Windows.Forms.RadioButton
        Me.cmbImpianto = New System.Windows.Forms.ComboBox
        Me.frmSelectImpianto.SuspendLayout()
        Me.frmSelectGruppo.SuspendLayout()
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
        'frmSelectImpianto
        '
        Me.frmSelectImpianto.Controls.Add(Me.frmSelectGruppo)
        Me.frmSelectImpianto.Controls.Add(Me.cmbImpianto)
        Me.frmSelectImpianto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSelectImpianto.Location = New System.Drawing.Point(56, 106)
        Me.frmSelectImpianto.Name = "frmSelectImpianto"
        Me.frmSelectImpianto.Size = New System.Drawing.Size(532, 223)
        Me.frmSelectImpianto.TabIndex = 4
        Me.frmSelectImpianto.TabStop = False
        Me.frmSelectImpianto.Text = "GroupBox1"
        '
        'frmSelectGruppo
        '
        Me.frmSelectGruppo.Controls.Add(Me.Label1)
        Me.frmSelectGruppo.Controls.Add(Me.cmbGruppo)
        Me.frmSelectGruppo.Controls.Add(Me.optSelectGruppo001)
        Me.frmSelectGruppo.Controls.Add(Me.optSelectGruppo000)
        Me.frmSelectGruppo.Location = New System.Drawing.Point(12, 77)
        Me.frmSelectGruppo.Name = "frmSelectGruppo"
        Me.frmSelectGruppo.Size = New System.Drawing.Size(503, 125)
        Me.frmSelectGruppo.TabIndex = 1
        Me.frmSelectGruppo.TabStop = False
        Me.frmSelectGruppo.Text = "GroupBox2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(261, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Label1"
        '
        'cmbGruppo
        '
        Me.cmbGruppo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGruppo.FormattingEnabled = True
        Me.cmbGruppo.Location = New System.Drawing.Point(264, 78)
        Me.cmbGruppo.Name = "cmbGruppo"
        Me.cmbGruppo.Size = New System.Drawing.Size(221, 21)
        Me.cmbGruppo.TabIndex = 2
        '
        'optSelectGruppo001
        '
        Me.optSelectGruppo001.AutoSize = True
        Me.optSelectGruppo001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSelectGruppo001.Location = New System.Drawing.Point(17, 49)
        Me.optSelectGruppo001.Name = "optSelectGruppo001"
        Me.optSelectGruppo001.Size = New System.Drawing.Size(90, 17)
        Me.optSelectGruppo001.TabIndex = 1
        Me.optSelectGruppo001.TabStop = True
        Me.optSelectGruppo001.Text = "RadioButton2"
        Me.optSelectGruppo001.UseVisualStyleBackColor = True
        '
        'optSelectGruppo000
        '
        Me.optSelectGruppo000.AutoSize = True
        Me.optSelectGruppo000.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSelectGruppo000.Location = New System.Drawing.Point(17, 79)
        Me.optSelectGruppo000.Name = "optSelectGruppo000"
        Me.optSelectGruppo000.Size = New System.Drawing.Size(90, 17)
        Me.optSelectGruppo000.TabIndex = 0
        Me.optSelectGruppo000.TabStop = True
        Me.optSelectGruppo000.Text = "RadioButton1"
        Me.optSelectGruppo000.UseVisualStyleBackColor = True
        '
        'cmbImpianto
        '
        Me.cmbImpianto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbImpianto.FormattingEnabled = True
        Me.cmbImpianto.Location = New System.Drawing.Point(12, 35)
        Me.cmbImpianto.Name = "cmbImpianto"
        Me.cmbImpianto.Size = New System.Drawing.Size(385, 21)
        Me.cmbImpianto.TabIndex = 0
        '
        'FWDownloadImpianto
        '
        Me.AcceptButton = Me.cmdNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(664, 399)
        Me.Controls.Add(Me.frmSelectImpianto)
        Me.Name = "FWDownloadImpianto"
        Me.Controls.SetChildIndex(Me.frmSelectImpianto, 0)
        Me.Controls.SetChildIndex(Me.cmdDialogOK, 0)
        Me.Controls.SetChildIndex(Me.cmdDialogCancel, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.frmSelectImpianto.ResumeLayout(False)
        Me.frmSelectGruppo.ResumeLayout(False)
        Me.frmSelectGruppo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents frmSelectImpianto As System.Windows.Forms.GroupBox
    Friend WithEvents frmSelectGruppo As System.Windows.Forms.GroupBox
    Friend WithEvents cmbGruppo As System.Windows.Forms.ComboBox
    Friend WithEvents optSelectGruppo001 As System.Windows.Forms.RadioButton
    Friend WithEvents optSelectGruppo000 As System.Windows.Forms.RadioButton
    Friend WithEvents cmbImpianto As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FWizardBase
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pbCommand = New System.Windows.Forms.Panel
        Me.cmdEnd = New System.Windows.Forms.Button
        Me.cmdNext = New System.Windows.Forms.Button
        Me.cmdBack = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.lblTitle = New System.Windows.Forms.Label
        Me.cmdDialogOK = New System.Windows.Forms.Button
        Me.cmdDialogCancel = New System.Windows.Forms.Button
        Me.pbCommand.SuspendLayout()
        Me.SuspendLayout()
        '
        'pbCommand
        '
        Me.pbCommand.BackColor = System.Drawing.SystemColors.Control
        Me.pbCommand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbCommand.Controls.Add(Me.cmdEnd)
        Me.pbCommand.Controls.Add(Me.cmdNext)
        Me.pbCommand.Controls.Add(Me.cmdBack)
        Me.pbCommand.Controls.Add(Me.cmdCancel)
        Me.pbCommand.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pbCommand.Location = New System.Drawing.Point(0, 366)
        Me.pbCommand.Name = "pbCommand"
        Me.pbCommand.Size = New System.Drawing.Size(608, 33)
        Me.pbCommand.TabIndex = 0
        '
        'cmdEnd
        '
        Me.cmdEnd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmdEnd.Location = New System.Drawing.Point(505, 1)
        Me.cmdEnd.Name = "cmdEnd"
        Me.cmdEnd.Size = New System.Drawing.Size(94, 27)
        Me.cmdEnd.TabIndex = 3
        Me.cmdEnd.Text = "Fine"
        Me.cmdEnd.UseVisualStyleBackColor = True
        '
        'cmdNext
        '
        Me.cmdNext.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmdNext.Location = New System.Drawing.Point(385, 1)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(94, 27)
        Me.cmdNext.TabIndex = 2
        Me.cmdNext.Text = "Successivo"
        Me.cmdNext.UseVisualStyleBackColor = True
        '
        'cmdBack
        '
        Me.cmdBack.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmdBack.Location = New System.Drawing.Point(285, 1)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.Size = New System.Drawing.Size(94, 27)
        Me.cmdBack.TabIndex = 1
        Me.cmdBack.Text = "Precedente"
        Me.cmdBack.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cmdCancel.Location = New System.Drawing.Point(3, 1)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(94, 27)
        Me.cmdCancel.TabIndex = 0
        Me.cmdCancel.Text = "Annulla"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'lblTitle
        '
        Me.lblTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(12, 9)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(584, 45)
        Me.lblTitle.TabIndex = 1
        '
        'cmdDialogOK
        '
        Me.cmdDialogOK.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.cmdDialogOK.Location = New System.Drawing.Point(197, 360)
        Me.cmdDialogOK.Name = "cmdDialogOK"
        Me.cmdDialogOK.Size = New System.Drawing.Size(94, 27)
        Me.cmdDialogOK.TabIndex = 2
        Me.cmdDialogOK.Text = "Ok"
        Me.cmdDialogOK.UseVisualStyleBackColor = True
        '
        'cmdDialogCancel
        '
        Me.cmdDialogCancel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.cmdDialogCancel.Location = New System.Drawing.Point(317, 361)
        Me.cmdDialogCancel.Name = "cmdDialogCancel"
        Me.cmdDialogCancel.Size = New System.Drawing.Size(94, 27)
        Me.cmdDialogCancel.TabIndex = 3
        Me.cmdDialogCancel.Text = "Annulla"
        Me.cmdDialogCancel.UseVisualStyleBackColor = True
        '
        'FWizardBase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(608, 399)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.pbCommand)
        Me.Controls.Add(Me.cmdDialogCancel)
        Me.Controls.Add(Me.cmdDialogOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FWizardBase"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FWizardBase"
        Me.pbCommand.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pbCommand As System.Windows.Forms.Panel
    Protected WithEvents cmdEnd As System.Windows.Forms.Button
    Protected WithEvents cmdNext As System.Windows.Forms.Button
    Protected WithEvents cmdBack As System.Windows.Forms.Button
    Protected WithEvents cmdCancel As System.Windows.Forms.Button
    Protected WithEvents lblTitle As System.Windows.Forms.Label
    Protected WithEvents cmdDialogOK As System.Windows.Forms.Button
    Protected WithEvents cmdDialogCancel As System.Windows.Forms.Button
End Class

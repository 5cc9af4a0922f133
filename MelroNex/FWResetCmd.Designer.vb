<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FWResetCmd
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
        Me.clbListResetCmd = New System.Windows.Forms.CheckedListBox()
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
        'clbListResetCmd
        '
        Me.clbListResetCmd.FormattingEnabled = True
        Me.clbListResetCmd.Location = New System.Drawing.Point(148, 85)
        Me.clbListResetCmd.Name = "clbListResetCmd"
        Me.clbListResetCmd.Size = New System.Drawing.Size(368, 229)
        Me.clbListResetCmd.TabIndex = 5
        '
        'FWResetCmd
        '
        Me.AcceptButton = Me.cmdNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(664, 399)
        Me.Controls.Add(Me.clbListResetCmd)
        Me.Name = "FWResetCmd"
        Me.Controls.SetChildIndex(Me.cmdDialogOK, 0)
        Me.Controls.SetChildIndex(Me.cmdDialogCancel, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.clbListResetCmd, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents clbListResetCmd As System.Windows.Forms.CheckedListBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FCopyFromTo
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbGruppoSorgente = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbGruppoDestinazione = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'cmdEnd
        '
        Me.cmdEnd.Text = ""
        '
        'cmdNext
        '
        Me.cmdNext.Text = ""
        '
        'cmdBack
        '
        Me.cmdBack.Text = ""
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Text = ""
        '
        'lblTitle
        '
        Me.lblTitle.Size = New System.Drawing.Size(436, 45)
        Me.lblTitle.Text = "??Selezione gruppo di destinazione tortalor copia."
        '
        'cmdDialogOK
        '
        Me.cmdDialogOK.Location = New System.Drawing.Point(123, 162)
        Me.cmdDialogOK.Text = ""
        '
        'cmdDialogCancel
        '
        Me.cmdDialogCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdDialogCancel.Location = New System.Drawing.Point(243, 162)
        Me.cmdDialogCancel.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(181, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "???Gruppo origine tortalor copia:"
        '
        'cmbGruppoSorgente
        '
        Me.cmbGruppoSorgente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGruppoSorgente.FormattingEnabled = True
        Me.cmbGruppoSorgente.Location = New System.Drawing.Point(243, 67)
        Me.cmbGruppoSorgente.Name = "cmbGruppoSorgente"
        Me.cmbGruppoSorgente.Size = New System.Drawing.Size(205, 21)
        Me.cmbGruppoSorgente.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 114)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(214, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "???Gruppo destinazione tortalor copia:"
        '
        'cmbGruppoDestinazione
        '
        Me.cmbGruppoDestinazione.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGruppoDestinazione.FormattingEnabled = True
        Me.cmbGruppoDestinazione.Location = New System.Drawing.Point(243, 106)
        Me.cmbGruppoDestinazione.Name = "cmbGruppoDestinazione"
        Me.cmbGruppoDestinazione.Size = New System.Drawing.Size(205, 21)
        Me.cmbGruppoDestinazione.TabIndex = 7
        '
        'FCopyFromTo
        '
        Me.AcceptButton = Me.cmdNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(460, 201)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbGruppoDestinazione)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbGruppoSorgente)
        Me.FormType = MelroNex.EFormType.ntEmpty
        Me.Name = "FCopyFromTo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Controls.SetChildIndex(Me.cmbGruppoSorgente, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.cmdDialogOK, 0)
        Me.Controls.SetChildIndex(Me.cmdDialogCancel, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.cmbGruppoDestinazione, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbGruppoSorgente As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbGruppoDestinazione As System.Windows.Forms.ComboBox
End Class

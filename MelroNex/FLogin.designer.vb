<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FLogin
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
        Me.frmPassword = New System.Windows.Forms.GroupBox
        Me.m_Password = New System.Windows.Forms.NumericUpDown
        Me.frmPassword.SuspendLayout()
        CType(Me.m_Password, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lblTitle.Size = New System.Drawing.Size(311, 45)
        '
        'cmdDialogOK
        '
        Me.cmdDialogOK.Location = New System.Drawing.Point(60, 124)
        Me.cmdDialogOK.Text = ""
        '
        'cmdDialogCancel
        '
        Me.cmdDialogCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdDialogCancel.Location = New System.Drawing.Point(180, 125)
        Me.cmdDialogCancel.Text = ""
        '
        'frmPassword
        '
        Me.frmPassword.Controls.Add(Me.m_Password)
        Me.frmPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmPassword.Location = New System.Drawing.Point(95, 57)
        Me.frmPassword.Name = "frmPassword"
        Me.frmPassword.Size = New System.Drawing.Size(144, 48)
        Me.frmPassword.TabIndex = 21
        Me.frmPassword.TabStop = False
        '
        'm_Password
        '
        Me.m_Password.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Password.Location = New System.Drawing.Point(35, 18)
        Me.m_Password.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.m_Password.Name = "m_Password"
        Me.m_Password.Size = New System.Drawing.Size(77, 20)
        Me.m_Password.TabIndex = 0
        '
        'FLogin
        '
        Me.AcceptButton = Me.cmdNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(335, 163)
        Me.Controls.Add(Me.frmPassword)
        Me.FormType = MelroNex.EFormType.Login
        Me.Name = "FLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Controls.SetChildIndex(Me.cmdDialogOK, 0)
        Me.Controls.SetChildIndex(Me.cmdDialogCancel, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.frmPassword, 0)
        Me.frmPassword.ResumeLayout(False)
        CType(Me.m_Password, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents frmPassword As System.Windows.Forms.GroupBox
    Friend WithEvents m_Password As System.Windows.Forms.NumericUpDown
End Class

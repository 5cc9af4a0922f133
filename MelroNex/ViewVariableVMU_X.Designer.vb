<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ViewVariableVMU_X
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelExEos0 = New LabelExEos()
        Me.LabelExEos1 = New LabelExEos()
        Me.LabelExEos2 = New LabelExEos()
        Me.LabelExEos3 = New LabelExEos()
        Me.LabelExEos4 = New LabelExEos()
        Me.LabelExEos5 = New LabelExEos()
        Me.LabelExEos6 = New LabelExEos()
        Me.LabelExEos7 = New LabelExEos()
        Me.LedBar = New LedBar()
        Me.SuspendLayout()
        '
        'LabelExEos0
        '
        Me.LabelExEos0.BackColorDefault = System.Drawing.SystemColors.Control
        Me.LabelExEos0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelExEos0.ForeColorDefault = System.Drawing.SystemColors.ControlText
        Me.LabelExEos0.Location = New System.Drawing.Point(0, 0)
        Me.LabelExEos0.Name = "LabelExEos0"
        Me.LabelExEos0.Size = New System.Drawing.Size(150, 20)
        Me.LabelExEos0.TabIndex = 0
        Me.LabelExEos0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelExEos0.TextEx = ""
        '
        'LabelExEos1
        '
        Me.LabelExEos1.BackColorDefault = System.Drawing.SystemColors.Control
        Me.LabelExEos1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelExEos1.ForeColorDefault = System.Drawing.SystemColors.ControlText
        Me.LabelExEos1.Location = New System.Drawing.Point(149, 0)
        Me.LabelExEos1.Name = "LabelExEos1"
        Me.LabelExEos1.Size = New System.Drawing.Size(124, 20)
        Me.LabelExEos1.TabIndex = 1
        Me.LabelExEos1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelExEos1.TextEx = ""
        '
        'LabelExEos2
        '
        Me.LabelExEos2.BackColorDefault = System.Drawing.SystemColors.Control
        Me.LabelExEos2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelExEos2.ForeColorDefault = System.Drawing.SystemColors.ControlText
        Me.LabelExEos2.Location = New System.Drawing.Point(272, 0)
        Me.LabelExEos2.Name = "LabelExEos2"
        Me.LabelExEos2.Size = New System.Drawing.Size(124, 20)
        Me.LabelExEos2.TabIndex = 2
        Me.LabelExEos2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelExEos2.TextEx = ""
        '
        'LabelExEos3
        '
        Me.LabelExEos3.BackColorDefault = System.Drawing.SystemColors.Control
        Me.LabelExEos3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelExEos3.ForeColorDefault = System.Drawing.SystemColors.ControlText
        Me.LabelExEos3.Location = New System.Drawing.Point(395, 0)
        Me.LabelExEos3.Name = "LabelExEos3"
        Me.LabelExEos3.Size = New System.Drawing.Size(124, 20)
        Me.LabelExEos3.TabIndex = 3
        Me.LabelExEos3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelExEos3.TextEx = ""
        '
        'LabelExEos4
        '
        Me.LabelExEos4.BackColorDefault = System.Drawing.SystemColors.Control
        Me.LabelExEos4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelExEos4.ForeColorDefault = System.Drawing.SystemColors.ControlText
        Me.LabelExEos4.Location = New System.Drawing.Point(518, 0)
        Me.LabelExEos4.Name = "LabelExEos4"
        Me.LabelExEos4.Size = New System.Drawing.Size(124, 20)
        Me.LabelExEos4.TabIndex = 4
        Me.LabelExEos4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelExEos4.TextEx = ""
        '
        'LabelExEos5
        '
        Me.LabelExEos5.BackColorDefault = System.Drawing.SystemColors.Control
        Me.LabelExEos5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelExEos5.ForeColorDefault = System.Drawing.SystemColors.ControlText
        Me.LabelExEos5.Location = New System.Drawing.Point(640, 0)
        Me.LabelExEos5.Name = "LabelExEos5"
        Me.LabelExEos5.Size = New System.Drawing.Size(124, 20)
        Me.LabelExEos5.TabIndex = 5
        Me.LabelExEos5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelExEos5.TextEx = ""
        '
        'LabelExEos6
        '
        Me.LabelExEos6.BackColorDefault = System.Drawing.SystemColors.Control
        Me.LabelExEos6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelExEos6.ForeColorDefault = System.Drawing.SystemColors.ControlText
        Me.LabelExEos6.Location = New System.Drawing.Point(763, 0)
        Me.LabelExEos6.Name = "LabelExEos6"
        Me.LabelExEos6.Size = New System.Drawing.Size(124, 20)
        Me.LabelExEos6.TabIndex = 6
        Me.LabelExEos6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelExEos6.TextEx = ""
        '
        'LabelExEos7
        '
        Me.LabelExEos7.BackColorDefault = System.Drawing.SystemColors.Control
        Me.LabelExEos7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelExEos7.ForeColorDefault = System.Drawing.SystemColors.ControlText
        Me.LabelExEos7.Location = New System.Drawing.Point(886, 0)
        Me.LabelExEos7.Name = "LabelExEos7"
        Me.LabelExEos7.Size = New System.Drawing.Size(128, 20)
        Me.LabelExEos7.TabIndex = 7
        Me.LabelExEos7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelExEos7.TextEx = ""
        '
        'LedBar
        '
        Me.LedBar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LedBar.LedStatus = 0
        Me.LedBar.Location = New System.Drawing.Point(887, 23)
        Me.LedBar.Name = "LedBar"
        Me.LedBar.Size = New System.Drawing.Size(128, 20)
        Me.LedBar.TabIndex = 8
        Me.LedBar.TotalLed = 5
        '
        'ViewVariableVMU_X
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.LabelExEos0)
        Me.Controls.Add(Me.LabelExEos1)
        Me.Controls.Add(Me.LabelExEos2)
        Me.Controls.Add(Me.LabelExEos3)
        Me.Controls.Add(Me.LabelExEos4)
        Me.Controls.Add(Me.LabelExEos5)
        Me.Controls.Add(Me.LabelExEos6)
        Me.Controls.Add(Me.LabelExEos7)
        Me.Controls.Add(Me.LedBar)
        Me.Name = "ViewVariableVMU_X"
        Me.Size = New System.Drawing.Size(1015, 51)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelExEos0 As LabelExEos
    Friend WithEvents LabelExEos1 As LabelExEos
    Friend WithEvents LabelExEos2 As LabelExEos
    Friend WithEvents LabelExEos3 As LabelExEos
    Friend WithEvents LabelExEos4 As LabelExEos
    Friend WithEvents LabelExEos5 As LabelExEos
    Friend WithEvents LabelExEos6 As LabelExEos
    Friend WithEvents LabelExEos7 As LabelExEos
    Friend WithEvents LedBar As LedBar

End Class

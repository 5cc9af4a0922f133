<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FDBDownload
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.lblMain = New System.Windows.Forms.Label
        Me.lblDetail = New System.Windows.Forms.Label
        Me.pbTransfer = New System.Windows.Forms.ProgressBar
        Me.lblInstrInfo = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'cmdCancel
        '
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(139, 134)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(141, 28)
        Me.cmdCancel.TabIndex = 0
        Me.cmdCancel.Text = "Button1"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'lblMain
        '
        Me.lblMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMain.Location = New System.Drawing.Point(52, 41)
        Me.lblMain.Name = "lblMain"
        Me.lblMain.Size = New System.Drawing.Size(315, 27)
        Me.lblMain.TabIndex = 1
        '
        'lblDetail
        '
        Me.lblDetail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDetail.Location = New System.Drawing.Point(52, 76)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(315, 27)
        Me.lblDetail.TabIndex = 2
        '
        'pbTransfer
        '
        Me.pbTransfer.Location = New System.Drawing.Point(52, 108)
        Me.pbTransfer.Name = "pbTransfer"
        Me.pbTransfer.Size = New System.Drawing.Size(315, 20)
        Me.pbTransfer.TabIndex = 3
        '
        'lblInstrInfo
        '
        Me.lblInstrInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstrInfo.Location = New System.Drawing.Point(52, 19)
        Me.lblInstrInfo.Name = "lblInstrInfo"
        Me.lblInstrInfo.Size = New System.Drawing.Size(315, 13)
        Me.lblInstrInfo.TabIndex = 4
        '
        'FDBDownload
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(418, 176)
        Me.Controls.Add(Me.lblInstrInfo)
        Me.Controls.Add(Me.pbTransfer)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.lblMain)
        Me.Controls.Add(Me.cmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FDBDownload"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "FDBDownload"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents lblMain As System.Windows.Forms.Label
    Friend WithEvents lblDetail As System.Windows.Forms.Label
    Friend WithEvents pbTransfer As System.Windows.Forms.ProgressBar
    Friend WithEvents lblInstrInfo As System.Windows.Forms.Label
End Class

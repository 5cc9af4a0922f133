<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FMain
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tsMain = New System.Windows.Forms.ToolStrip
        Me.tsReadVar = New System.Windows.Forms.ToolStripButton
        Me.tsbActiveAutomaticDownload = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbConfigAutomaticDownload = New System.Windows.Forms.ToolStripButton
        Me.tsbManualDownload = New System.Windows.Forms.ToolStripButton
        Me.tsbManagerProgram = New System.Windows.Forms.ToolStripButton
        Me.tsbResetCmd = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbService = New System.Windows.Forms.ToolStripDropDownButton
        Me.tsbServiceDownload = New System.Windows.Forms.ToolStripMenuItem
        Me.tsbServiceTestTxRx = New System.Windows.Forms.ToolStripMenuItem
        Me.tsSeparatorService = New System.Windows.Forms.ToolStripSeparator
        Me.tsbAbout = New System.Windows.Forms.ToolStripButton
        Me.tsHelp = New System.Windows.Forms.ToolStripButton
        Me.txtReport = New System.Windows.Forms.TextBox
        Me.lnkViewHideLog = New System.Windows.Forms.LinkLabel
        Me.cmdDeleteLog = New System.Windows.Forms.Button
        Me.cmdUpdateLog = New System.Windows.Forms.Button
        Me.tsMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsMain
        '
        Me.tsMain.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsMain.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.tsMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsReadVar, Me.tsbActiveAutomaticDownload, Me.ToolStripSeparator1, Me.tsbConfigAutomaticDownload, Me.tsbManualDownload, Me.tsbManagerProgram, Me.tsbResetCmd, Me.ToolStripSeparator3, Me.tsbService, Me.tsSeparatorService, Me.tsbAbout, Me.tsHelp})
        Me.tsMain.Location = New System.Drawing.Point(0, 0)
        Me.tsMain.Name = "tsMain"
        Me.tsMain.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tsMain.Size = New System.Drawing.Size(404, 39)
        Me.tsMain.TabIndex = 0
        Me.tsMain.Text = "ToolStrip1"
        '
        'tsReadVar
        '
        Me.tsReadVar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsReadVar.Image = Global.MelroNex.My.Resources.Resources.IstantaneousVar
        Me.tsReadVar.ImageTransparentColor = System.Drawing.Color.White
        Me.tsReadVar.Name = "tsReadVar"
        Me.tsReadVar.Size = New System.Drawing.Size(36, 36)
        '
        'tsbActiveAutomaticDownload
        '
        Me.tsbActiveAutomaticDownload.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbActiveAutomaticDownload.Image = Global.MelroNex.My.Resources.Resources.ActivateAutomaticDownload
        Me.tsbActiveAutomaticDownload.ImageTransparentColor = System.Drawing.Color.White
        Me.tsbActiveAutomaticDownload.Name = "tsbActiveAutomaticDownload"
        Me.tsbActiveAutomaticDownload.Size = New System.Drawing.Size(36, 36)
        Me.tsbActiveAutomaticDownload.Text = "ToolStripButton1"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'tsbConfigAutomaticDownload
        '
        Me.tsbConfigAutomaticDownload.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbConfigAutomaticDownload.Image = Global.MelroNex.My.Resources.Resources.ConfigAutomaticDownload
        Me.tsbConfigAutomaticDownload.ImageTransparentColor = System.Drawing.Color.White
        Me.tsbConfigAutomaticDownload.Name = "tsbConfigAutomaticDownload"
        Me.tsbConfigAutomaticDownload.Size = New System.Drawing.Size(36, 36)
        Me.tsbConfigAutomaticDownload.Text = "ToolStripButton2"
        '
        'tsbManualDownload
        '
        Me.tsbManualDownload.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbManualDownload.Image = Global.MelroNex.My.Resources.Resources.ManualDownload
        Me.tsbManualDownload.ImageTransparentColor = System.Drawing.Color.White
        Me.tsbManualDownload.Name = "tsbManualDownload"
        Me.tsbManualDownload.Size = New System.Drawing.Size(36, 36)
        Me.tsbManualDownload.Text = "ToolStripButton3"
        '
        'tsbManagerProgram
        '
        Me.tsbManagerProgram.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbManagerProgram.Image = Global.MelroNex.My.Resources.Resources.GestioneImpianti
        Me.tsbManagerProgram.ImageTransparentColor = System.Drawing.Color.White
        Me.tsbManagerProgram.Name = "tsbManagerProgram"
        Me.tsbManagerProgram.Size = New System.Drawing.Size(36, 36)
        Me.tsbManagerProgram.Text = "ToolStripButton1"
        '
        'tsbResetCmd
        '
        Me.tsbResetCmd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbResetCmd.Image = Global.MelroNex.My.Resources.Resources.TotalReset
        Me.tsbResetCmd.ImageTransparentColor = System.Drawing.Color.White
        Me.tsbResetCmd.Name = "tsbResetCmd"
        Me.tsbResetCmd.Size = New System.Drawing.Size(36, 36)
        Me.tsbResetCmd.Text = "ToolStripButton1"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 39)
        '
        'tsbService
        '
        Me.tsbService.AutoSize = False
        Me.tsbService.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbService.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbServiceDownload, Me.tsbServiceTestTxRx})
        Me.tsbService.Image = Global.MelroNex.My.Resources.Resources.Service
        Me.tsbService.ImageTransparentColor = System.Drawing.Color.White
        Me.tsbService.Name = "tsbService"
        Me.tsbService.Size = New System.Drawing.Size(45, 36)
        Me.tsbService.Text = "ToolStripDropDownButton1"
        '
        'tsbServiceDownload
        '
        Me.tsbServiceDownload.Image = Global.MelroNex.My.Resources.Resources.ServiceDataEventDeleted
        Me.tsbServiceDownload.ImageTransparentColor = System.Drawing.Color.White
        Me.tsbServiceDownload.Name = "tsbServiceDownload"
        Me.tsbServiceDownload.Size = New System.Drawing.Size(67, 22)
        '
        'tsbServiceTestTxRx
        '
        Me.tsbServiceTestTxRx.Image = Global.MelroNex.My.Resources.Resources.ServiceTestTxRx
        Me.tsbServiceTestTxRx.ImageTransparentColor = System.Drawing.Color.White
        Me.tsbServiceTestTxRx.Name = "tsbServiceTestTxRx"
        Me.tsbServiceTestTxRx.Size = New System.Drawing.Size(67, 22)
        '
        'tsSeparatorService
        '
        Me.tsSeparatorService.Name = "tsSeparatorService"
        Me.tsSeparatorService.Size = New System.Drawing.Size(6, 39)
        '
        'tsbAbout
        '
        Me.tsbAbout.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbAbout.Image = Global.MelroNex.My.Resources.Resources.About
        Me.tsbAbout.ImageTransparentColor = System.Drawing.Color.White
        Me.tsbAbout.Name = "tsbAbout"
        Me.tsbAbout.Size = New System.Drawing.Size(36, 36)
        Me.tsbAbout.Text = "ToolStripButton4"
        '
        'tsHelp
        '
        Me.tsHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsHelp.Image = Global.MelroNex.My.Resources.Resources.Help
        Me.tsHelp.ImageTransparentColor = System.Drawing.Color.White
        Me.tsHelp.Name = "tsHelp"
        Me.tsHelp.Size = New System.Drawing.Size(36, 36)
        Me.tsHelp.Text = "ToolStripButton1"
        '
        'txtReport
        '
        Me.txtReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtReport.Location = New System.Drawing.Point(0, 69)
        Me.txtReport.Multiline = True
        Me.txtReport.Name = "txtReport"
        Me.txtReport.ReadOnly = True
        Me.txtReport.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtReport.Size = New System.Drawing.Size(404, 185)
        Me.txtReport.TabIndex = 2
        '
        'lnkViewHideLog
        '
        Me.lnkViewHideLog.AutoSize = True
        Me.lnkViewHideLog.LinkColor = System.Drawing.Color.Blue
        Me.lnkViewHideLog.Location = New System.Drawing.Point(3, 46)
        Me.lnkViewHideLog.Name = "lnkViewHideLog"
        Me.lnkViewHideLog.Size = New System.Drawing.Size(237, 13)
        Me.lnkViewHideLog.TabIndex = 3
        Me.lnkViewHideLog.TabStop = True
        Me.lnkViewHideLog.Text = "Visualizza/Nascondi rapporto scarico automatico"
        '
        'cmdDeleteLog
        '
        Me.cmdDeleteLog.Location = New System.Drawing.Point(268, 260)
        Me.cmdDeleteLog.Name = "cmdDeleteLog"
        Me.cmdDeleteLog.Size = New System.Drawing.Size(136, 21)
        Me.cmdDeleteLog.TabIndex = 4
        Me.cmdDeleteLog.Text = "Cancella rapporto"
        Me.cmdDeleteLog.UseVisualStyleBackColor = True
        '
        'cmdUpdateLog
        '
        Me.cmdUpdateLog.Location = New System.Drawing.Point(6, 260)
        Me.cmdUpdateLog.Name = "cmdUpdateLog"
        Me.cmdUpdateLog.Size = New System.Drawing.Size(136, 21)
        Me.cmdUpdateLog.TabIndex = 5
        Me.cmdUpdateLog.Text = "Aggiorna rapporto"
        Me.cmdUpdateLog.UseVisualStyleBackColor = True
        '
        'FMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(404, 284)
        Me.Controls.Add(Me.cmdUpdateLog)
        Me.Controls.Add(Me.cmdDeleteLog)
        Me.Controls.Add(Me.lnkViewHideLog)
        Me.Controls.Add(Me.txtReport)
        Me.Controls.Add(Me.tsMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "FMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FMain"
        Me.tsMain.ResumeLayout(False)
        Me.tsMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tsMain As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbActiveAutomaticDownload As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbConfigAutomaticDownload As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbManualDownload As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbAbout As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtReport As System.Windows.Forms.TextBox
    Friend WithEvents lnkViewHideLog As System.Windows.Forms.LinkLabel
    Friend WithEvents cmdDeleteLog As System.Windows.Forms.Button
    Friend WithEvents cmdUpdateLog As System.Windows.Forms.Button
    Friend WithEvents tsbManagerProgram As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsReadVar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbResetCmd As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbService As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsbServiceTestTxRx As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSeparatorService As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbServiceDownload As System.Windows.Forms.ToolStripMenuItem
End Class

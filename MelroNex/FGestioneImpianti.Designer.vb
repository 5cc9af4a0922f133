<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FGestioneImpianti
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
        Me.tsImpianti = New System.Windows.Forms.ToolStrip
        Me.tsbNewImpianto = New System.Windows.Forms.ToolStripButton
        Me.tsbRxImpianto = New System.Windows.Forms.ToolStripButton
        Me.tsbTxImpianto = New System.Windows.Forms.ToolStripButton
        Me.tsbDeleteImpianto = New System.Windows.Forms.ToolStripButton
        Me.sep1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbNewGruppo = New System.Windows.Forms.ToolStripButton
        Me.tsbEditGruppo = New System.Windows.Forms.ToolStripButton
        Me.tsbCopyGruppo = New System.Windows.Forms.ToolStripButton
        Me.tsbCopyFromTo = New System.Windows.Forms.ToolStripButton
        Me.tsbDeleteGruppo = New System.Windows.Forms.ToolStripButton
        Me.tsbPrintGruppo = New System.Windows.Forms.ToolStripButton
        Me.tsbTxGruppo = New System.Windows.Forms.ToolStripButton
        Me.sep2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbExportGruppo = New System.Windows.Forms.ToolStripButton
        Me.tsbImportGruppo = New System.Windows.Forms.ToolStripButton
        Me.tsbOption = New System.Windows.Forms.ToolStripButton
        Me.tvImpianti = New System.Windows.Forms.TreeView
        Me.tsImpianti.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsImpianti
        '
        Me.tsImpianti.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsImpianti.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.tsImpianti.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbNewImpianto, Me.tsbRxImpianto, Me.tsbTxImpianto, Me.tsbDeleteImpianto, Me.sep1, Me.tsbNewGruppo, Me.tsbEditGruppo, Me.tsbCopyGruppo, Me.tsbCopyFromTo, Me.tsbDeleteGruppo, Me.tsbPrintGruppo, Me.tsbTxGruppo, Me.sep2, Me.tsbExportGruppo, Me.tsbImportGruppo, Me.tsbOption})
        Me.tsImpianti.Location = New System.Drawing.Point(0, 0)
        Me.tsImpianti.Name = "tsImpianti"
        Me.tsImpianti.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tsImpianti.Size = New System.Drawing.Size(984, 25)
        Me.tsImpianti.TabIndex = 0
        '
        'tsbNewImpianto
        '
        Me.tsbNewImpianto.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbNewImpianto.Name = "tsbNewImpianto"
        Me.tsbNewImpianto.Tag = "tmGINewImpianto"
        Me.tsbNewImpianto.Text = "NewImpianto"
        '
        'tsbRxImpianto
        '
        Me.tsbRxImpianto.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbRxImpianto.Name = "tsbRxImpianto"
        Me.tsbRxImpianto.Tag = "tmGIRxImpianto"
        Me.tsbRxImpianto.Text = "RxImpianto"
        '
        'tsbTxImpianto
        '
        Me.tsbTxImpianto.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbTxImpianto.Name = "tsbTxImpianto"
        Me.tsbTxImpianto.Tag = "tmGITxImpianto"
        Me.tsbTxImpianto.Text = "TxImpianto"
        '
        'tsbDeleteImpianto
        '
        Me.tsbDeleteImpianto.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbDeleteImpianto.Name = "tsbDeleteImpianto"
        Me.tsbDeleteImpianto.Tag = "tmGIDeleteImpianto"
        Me.tsbDeleteImpianto.Text = "DeleteImpianto"
        '
        'sep1
        '
        Me.sep1.Name = "sep1"
        Me.sep1.Size = New System.Drawing.Size(6, 25)
        '
        'tsbNewGruppo
        '
        Me.tsbNewGruppo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbNewGruppo.Name = "tsbNewGruppo"
        Me.tsbNewGruppo.Tag = "tmGINewGruppo"
        Me.tsbNewGruppo.Text = "NewGruppo"
        '
        'tsbEditGruppo
        '
        Me.tsbEditGruppo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbEditGruppo.Name = "tsbEditGruppo"
        Me.tsbEditGruppo.Tag = "tmGIEditGruppo"
        Me.tsbEditGruppo.Text = "EditGruppo"
        '
        'tsbCopyGruppo
        '
        Me.tsbCopyGruppo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbCopyGruppo.Name = "tsbCopyGruppo"
        Me.tsbCopyGruppo.Tag = "tmGICopyGruppo"
        Me.tsbCopyGruppo.Text = "CopyGruppo"
        '
        'tsbCopyFromTo
        '
        Me.tsbCopyFromTo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbCopyFromTo.Name = "tsbCopyFromTo"
        Me.tsbCopyFromTo.Tag = "tmGICopyFromTo"
        Me.tsbCopyFromTo.Text = "CopyFromTo"
        '
        'tsbDeleteGruppo
        '
        Me.tsbDeleteGruppo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbDeleteGruppo.Name = "tsbDeleteGruppo"
        Me.tsbDeleteGruppo.Tag = "tmGIDeleteGruppo"
        Me.tsbDeleteGruppo.Text = "DeleteGruppo"
        '
        'tsbPrintGruppo
        '
        Me.tsbPrintGruppo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbPrintGruppo.Name = "tsbPrintGruppo"
        Me.tsbPrintGruppo.Tag = "tmGIPrintGruppo"
        Me.tsbPrintGruppo.Text = "PrintGruppo"
        '
        'tsbTxGruppo
        '
        Me.tsbTxGruppo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbTxGruppo.Name = "tsbTxGruppo"
        Me.tsbTxGruppo.Tag = "tmGITxGruppo"
        Me.tsbTxGruppo.Text = "TxGruppo"
        '
        'sep2
        '
        Me.sep2.Name = "sep2"
        Me.sep2.Size = New System.Drawing.Size(6, 25)
        '
        'tsbExportGruppo
        '
        Me.tsbExportGruppo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbExportGruppo.Name = "tsbExportGruppo"
        Me.tsbExportGruppo.Tag = "tmGIExportGruppo"
        Me.tsbExportGruppo.Text = "ExportGruppo"
        '
        'tsbImportGruppo
        '
        Me.tsbImportGruppo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbImportGruppo.Name = "tsbImportGruppo"
        Me.tsbImportGruppo.Tag = "tmGIImportGruppo"
        Me.tsbImportGruppo.Text = "ImportGruppo"
        '
        'tsbOption
        '
        Me.tsbOption.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbOption.Name = "tsbOption"
        Me.tsbOption.Tag = "tmGIOption"
        Me.tsbOption.Text = "Option"
        '
        'tvImpianti
        '
        Me.tvImpianti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvImpianti.HideSelection = False
        Me.tvImpianti.Location = New System.Drawing.Point(0, 25)
        Me.tvImpianti.Name = "tvImpianti"
        Me.tvImpianti.Size = New System.Drawing.Size(984, 437)
        Me.tvImpianti.TabIndex = 1
        '
        'FGestioneImpianti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 462)
        Me.Controls.Add(Me.tvImpianti)
        Me.Controls.Add(Me.tsImpianti)
        Me.MinimizeBox = False
        Me.Name = "FGestioneImpianti"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "FGestioneImpianti"
        Me.tsImpianti.ResumeLayout(False)
        Me.tsImpianti.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tsImpianti As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbNewImpianto As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbRxImpianto As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbTxImpianto As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDeleteImpianto As System.Windows.Forms.ToolStripButton
    Friend WithEvents sep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbNewGruppo As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbEditGruppo As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCopyGruppo As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCopyFromTo As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDeleteGruppo As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPrintGruppo As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbTxGruppo As System.Windows.Forms.ToolStripButton
    Friend WithEvents sep2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbExportGruppo As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbImportGruppo As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbOption As System.Windows.Forms.ToolStripButton
    Friend WithEvents tvImpianti As System.Windows.Forms.TreeView
End Class

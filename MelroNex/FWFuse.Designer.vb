<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FWFuse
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
        Me.frmSelectedFuse = New System.Windows.Forms.GroupBox
        Me.lblSelectedFuse = New System.Windows.Forms.Label
        Me.pnlDatiSelectedFuse = New System.Windows.Forms.Panel
        Me.lblIn_Calc = New System.Windows.Forms.Label
        Me.lblKth = New System.Windows.Forms.Label
        Me.lblPWNominaleFuse = New System.Windows.Forms.Label
        Me.lblUpmin = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.lblFinalCheck = New System.Windows.Forms.Label
        Me.lblInNominaleFuse = New System.Windows.Forms.Label
        Me.lblPW_Impp = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.cmdFuseSelect = New System.Windows.Forms.Button
        Me.frmSelectedFuse.SuspendLayout()
        Me.pnlDatiSelectedFuse.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdEnd
        '
        Me.cmdEnd.Location = New System.Drawing.Point(571, 1)
        Me.cmdEnd.Text = ""
        '
        'cmdNext
        '
        Me.cmdNext.Location = New System.Drawing.Point(451, 1)
        Me.cmdNext.Text = ""
        '
        'cmdBack
        '
        Me.cmdBack.Location = New System.Drawing.Point(351, 1)
        Me.cmdBack.Text = ""
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Text = ""
        '
        'lblTitle
        '
        Me.lblTitle.Size = New System.Drawing.Size(650, 45)
        '
        'cmdDialogOK
        '
        Me.cmdDialogOK.Location = New System.Drawing.Point(230, 438)
        Me.cmdDialogOK.Text = ""
        '
        'cmdDialogCancel
        '
        Me.cmdDialogCancel.Location = New System.Drawing.Point(350, 439)
        Me.cmdDialogCancel.Text = ""
        '
        'frmSelectedFuse
        '
        Me.frmSelectedFuse.Controls.Add(Me.lblSelectedFuse)
        Me.frmSelectedFuse.Controls.Add(Me.pnlDatiSelectedFuse)
        Me.frmSelectedFuse.Controls.Add(Me.Label29)
        Me.frmSelectedFuse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSelectedFuse.Location = New System.Drawing.Point(118, 112)
        Me.frmSelectedFuse.Name = "frmSelectedFuse"
        Me.frmSelectedFuse.Size = New System.Drawing.Size(438, 213)
        Me.frmSelectedFuse.TabIndex = 77
        Me.frmSelectedFuse.TabStop = False
        '
        'lblSelectedFuse
        '
        Me.lblSelectedFuse.Location = New System.Drawing.Point(205, 19)
        Me.lblSelectedFuse.Name = "lblSelectedFuse"
        Me.lblSelectedFuse.Size = New System.Drawing.Size(212, 16)
        Me.lblSelectedFuse.TabIndex = 76
        Me.lblSelectedFuse.Text = "Label1"
        Me.lblSelectedFuse.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'pnlDatiSelectedFuse
        '
        Me.pnlDatiSelectedFuse.Controls.Add(Me.lblIn_Calc)
        Me.pnlDatiSelectedFuse.Controls.Add(Me.lblKth)
        Me.pnlDatiSelectedFuse.Controls.Add(Me.lblPWNominaleFuse)
        Me.pnlDatiSelectedFuse.Controls.Add(Me.lblUpmin)
        Me.pnlDatiSelectedFuse.Controls.Add(Me.Label31)
        Me.pnlDatiSelectedFuse.Controls.Add(Me.lblFinalCheck)
        Me.pnlDatiSelectedFuse.Controls.Add(Me.lblInNominaleFuse)
        Me.pnlDatiSelectedFuse.Controls.Add(Me.lblPW_Impp)
        Me.pnlDatiSelectedFuse.Controls.Add(Me.Label25)
        Me.pnlDatiSelectedFuse.Controls.Add(Me.Label26)
        Me.pnlDatiSelectedFuse.Controls.Add(Me.Label27)
        Me.pnlDatiSelectedFuse.Controls.Add(Me.Label18)
        Me.pnlDatiSelectedFuse.Controls.Add(Me.Label22)
        Me.pnlDatiSelectedFuse.Controls.Add(Me.Label24)
        Me.pnlDatiSelectedFuse.Location = New System.Drawing.Point(5, 38)
        Me.pnlDatiSelectedFuse.Name = "pnlDatiSelectedFuse"
        Me.pnlDatiSelectedFuse.Size = New System.Drawing.Size(427, 170)
        Me.pnlDatiSelectedFuse.TabIndex = 75
        '
        'lblIn_Calc
        '
        Me.lblIn_Calc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIn_Calc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblIn_Calc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIn_Calc.Location = New System.Drawing.Point(360, 106)
        Me.lblIn_Calc.Name = "lblIn_Calc"
        Me.lblIn_Calc.Size = New System.Drawing.Size(57, 20)
        Me.lblIn_Calc.TabIndex = 117
        Me.lblIn_Calc.Text = "Label31"
        Me.lblIn_Calc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblKth
        '
        Me.lblKth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblKth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKth.Location = New System.Drawing.Point(360, 64)
        Me.lblKth.Name = "lblKth"
        Me.lblKth.Size = New System.Drawing.Size(57, 20)
        Me.lblKth.TabIndex = 116
        Me.lblKth.Text = "Label30"
        Me.lblKth.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPWNominaleFuse
        '
        Me.lblPWNominaleFuse.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPWNominaleFuse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPWNominaleFuse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPWNominaleFuse.Location = New System.Drawing.Point(360, 22)
        Me.lblPWNominaleFuse.Name = "lblPWNominaleFuse"
        Me.lblPWNominaleFuse.Size = New System.Drawing.Size(57, 20)
        Me.lblPWNominaleFuse.TabIndex = 115
        Me.lblPWNominaleFuse.Text = "Label30"
        Me.lblPWNominaleFuse.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUpmin
        '
        Me.lblUpmin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUpmin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblUpmin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpmin.Location = New System.Drawing.Point(360, 85)
        Me.lblUpmin.Name = "lblUpmin"
        Me.lblUpmin.Size = New System.Drawing.Size(57, 20)
        Me.lblUpmin.TabIndex = 114
        Me.lblUpmin.Text = "lblUpmin"
        Me.lblUpmin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(6, 92)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(277, 13)
        Me.Label31.TabIndex = 113
        Me.Label31.Text = "???Massima tensione nominale fusibile (Upmin):"
        '
        'lblFinalCheck
        '
        Me.lblFinalCheck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFinalCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFinalCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinalCheck.Location = New System.Drawing.Point(360, 148)
        Me.lblFinalCheck.Name = "lblFinalCheck"
        Me.lblFinalCheck.Size = New System.Drawing.Size(57, 20)
        Me.lblFinalCheck.TabIndex = 111
        Me.lblFinalCheck.Text = "NO OK"
        Me.lblFinalCheck.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInNominaleFuse
        '
        Me.lblInNominaleFuse.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInNominaleFuse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblInNominaleFuse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInNominaleFuse.Location = New System.Drawing.Point(360, 1)
        Me.lblInNominaleFuse.Name = "lblInNominaleFuse"
        Me.lblInNominaleFuse.Size = New System.Drawing.Size(57, 20)
        Me.lblInNominaleFuse.TabIndex = 109
        Me.lblInNominaleFuse.Text = "Label31"
        Me.lblInNominaleFuse.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPW_Impp
        '
        Me.lblPW_Impp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPW_Impp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPW_Impp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPW_Impp.Location = New System.Drawing.Point(360, 43)
        Me.lblPW_Impp.Name = "lblPW_Impp"
        Me.lblPW_Impp.Size = New System.Drawing.Size(57, 20)
        Me.lblPW_Impp.TabIndex = 107
        Me.lblPW_Impp.Text = "Label30"
        Me.lblPW_Impp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(6, 8)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(178, 13)
        Me.Label25.TabIndex = 103
        Me.Label25.Text = "???Corrente nominale fusibile:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(6, 50)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(178, 13)
        Me.Label26.TabIndex = 102
        Me.Label26.Text = "???Potenza dissipata  a Impp:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(6, 155)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(103, 13)
        Me.Label27.TabIndex = 106
        Me.Label27.Text = "???Check finale:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 113)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(285, 13)
        Me.Label18.TabIndex = 112
        Me.Label18.Text = "???Corrente nominale fusibile calcolata (In-calc):"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(6, 71)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(192, 13)
        Me.Label22.TabIndex = 108
        Me.Label22.Text = "???Coeff. derating termico (Kth):"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(6, 29)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(186, 13)
        Me.Label24.TabIndex = 105
        Me.Label24.Text = "???Potenza dissipata nominale:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(11, 19)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(143, 13)
        Me.Label29.TabIndex = 74
        Me.Label29.Text = "???Fusibile selezionato:"
        '
        'cmdFuseSelect
        '
        Me.cmdFuseSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFuseSelect.Location = New System.Drawing.Point(184, 331)
        Me.cmdFuseSelect.Name = "cmdFuseSelect"
        Me.cmdFuseSelect.Size = New System.Drawing.Size(307, 55)
        Me.cmdFuseSelect.TabIndex = 78
        Me.cmdFuseSelect.Text = "???Visualizza dettagli / Selzione fusibile"
        Me.cmdFuseSelect.UseVisualStyleBackColor = True
        '
        'FWFuse
        '
        Me.AcceptButton = Me.cmdNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(674, 477)
        Me.Controls.Add(Me.cmdFuseSelect)
        Me.Controls.Add(Me.frmSelectedFuse)
        Me.Name = "FWFuse"
        Me.Controls.SetChildIndex(Me.cmdDialogOK, 0)
        Me.Controls.SetChildIndex(Me.cmdDialogCancel, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.frmSelectedFuse, 0)
        Me.Controls.SetChildIndex(Me.cmdFuseSelect, 0)
        Me.frmSelectedFuse.ResumeLayout(False)
        Me.frmSelectedFuse.PerformLayout()
        Me.pnlDatiSelectedFuse.ResumeLayout(False)
        Me.pnlDatiSelectedFuse.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents frmSelectedFuse As System.Windows.Forms.GroupBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents pnlDatiSelectedFuse As System.Windows.Forms.Panel
    Friend WithEvents lblIn_Calc As System.Windows.Forms.Label
    Friend WithEvents lblKth As System.Windows.Forms.Label
    Friend WithEvents lblPWNominaleFuse As System.Windows.Forms.Label
    Friend WithEvents lblUpmin As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents lblFinalCheck As System.Windows.Forms.Label
    Friend WithEvents lblInNominaleFuse As System.Windows.Forms.Label
    Friend WithEvents lblPW_Impp As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents cmdFuseSelect As System.Windows.Forms.Button
    Friend WithEvents lblSelectedFuse As System.Windows.Forms.Label
End Class

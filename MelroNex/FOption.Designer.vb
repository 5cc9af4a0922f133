<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOption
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
        Me.tsPrintOption = New System.Windows.Forms.TabControl()
        Me.tpPrintOption = New System.Windows.Forms.TabPage()
        Me.chkNumPagine = New System.Windows.Forms.CheckBox()
        Me.frmNote = New System.Windows.Forms.GroupBox()
        Me.chkNote = New System.Windows.Forms.CheckBox()
        Me.pnlNote = New System.Windows.Forms.Panel()
        Me.txtNota2 = New System.Windows.Forms.TextBox()
        Me.txtNota1 = New System.Windows.Forms.TextBox()
        Me.frmPercorsoIntestazione = New System.Windows.Forms.GroupBox()
        Me.chkIntestazione = New System.Windows.Forms.CheckBox()
        Me.pnlPercorsoIntestazione = New System.Windows.Forms.Panel()
        Me.cmdBrowse = New System.Windows.Forms.Button()
        Me.txtHeaderPagePath = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.tpUnitaIng = New System.Windows.Forms.TabPage()
        Me.frmModoVisDataOra = New System.Windows.Forms.GroupBox()
        Me.cmbUnitaIngFormat = New System.Windows.Forms.ComboBox()
        Me.cmbDataFormat = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tpDayLight = New System.Windows.Forms.TabPage()
        Me.pnlDayLightSaving = New System.Windows.Forms.Panel()
        Me.cmbSundayLegSol = New System.Windows.Forms.ComboBox()
        Me.cmbHourLegSol = New System.Windows.Forms.ComboBox()
        Me.cmbSundaySolLeg = New System.Windows.Forms.ComboBox()
        Me.cmbMonthLegSol = New System.Windows.Forms.ComboBox()
        Me.cmbMonthSolLeg = New System.Windows.Forms.ComboBox()
        Me.cmbHourSolLeg = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tsPrintOption.SuspendLayout()
        Me.tpPrintOption.SuspendLayout()
        Me.frmNote.SuspendLayout()
        Me.pnlNote.SuspendLayout()
        Me.frmPercorsoIntestazione.SuspendLayout()
        Me.pnlPercorsoIntestazione.SuspendLayout()
        Me.tpUnitaIng.SuspendLayout()
        Me.frmModoVisDataOra.SuspendLayout()
        Me.tpDayLight.SuspendLayout()
        Me.pnlDayLightSaving.SuspendLayout()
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
        'cmdDialogOK
        '
        Me.cmdDialogOK.Location = New System.Drawing.Point(197, 361)
        Me.cmdDialogOK.Text = ""
        '
        'cmdDialogCancel
        '
        Me.cmdDialogCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdDialogCancel.Location = New System.Drawing.Point(317, 361)
        Me.cmdDialogCancel.Text = ""
        '
        'tsPrintOption
        '
        Me.tsPrintOption.Controls.Add(Me.tpPrintOption)
        Me.tsPrintOption.Controls.Add(Me.tpUnitaIng)
        Me.tsPrintOption.Controls.Add(Me.tpDayLight)
        Me.tsPrintOption.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsPrintOption.Location = New System.Drawing.Point(16, 72)
        Me.tsPrintOption.Name = "tsPrintOption"
        Me.tsPrintOption.SelectedIndex = 0
        Me.tsPrintOption.Size = New System.Drawing.Size(580, 273)
        Me.tsPrintOption.TabIndex = 4
        '
        'tpPrintOption
        '
        Me.tpPrintOption.BackColor = System.Drawing.SystemColors.Window
        Me.tpPrintOption.Controls.Add(Me.chkNumPagine)
        Me.tpPrintOption.Controls.Add(Me.frmNote)
        Me.tpPrintOption.Controls.Add(Me.frmPercorsoIntestazione)
        Me.tpPrintOption.Location = New System.Drawing.Point(4, 22)
        Me.tpPrintOption.Name = "tpPrintOption"
        Me.tpPrintOption.Padding = New System.Windows.Forms.Padding(3)
        Me.tpPrintOption.Size = New System.Drawing.Size(572, 247)
        Me.tpPrintOption.TabIndex = 0
        Me.tpPrintOption.Text = "TabPage1"
        '
        'chkNumPagine
        '
        Me.chkNumPagine.AutoSize = True
        Me.chkNumPagine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNumPagine.Location = New System.Drawing.Point(30, 218)
        Me.chkNumPagine.Name = "chkNumPagine"
        Me.chkNumPagine.Size = New System.Drawing.Size(141, 17)
        Me.chkNumPagine.TabIndex = 9
        Me.chkNumPagine.Text = "Numerazione pagine"
        Me.chkNumPagine.UseVisualStyleBackColor = True
        '
        'frmNote
        '
        Me.frmNote.BackColor = System.Drawing.Color.Transparent
        Me.frmNote.Controls.Add(Me.chkNote)
        Me.frmNote.Controls.Add(Me.pnlNote)
        Me.frmNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmNote.Location = New System.Drawing.Point(24, 99)
        Me.frmNote.Name = "frmNote"
        Me.frmNote.Size = New System.Drawing.Size(512, 113)
        Me.frmNote.TabIndex = 8
        Me.frmNote.TabStop = False
        '
        'chkNote
        '
        Me.chkNote.AutoSize = True
        Me.chkNote.BackColor = System.Drawing.SystemColors.Window
        Me.chkNote.Location = New System.Drawing.Point(6, 0)
        Me.chkNote.Name = "chkNote"
        Me.chkNote.Size = New System.Drawing.Size(127, 17)
        Me.chkNote.TabIndex = 8
        Me.chkNote.Text = "Note a piè pagina"
        Me.chkNote.UseVisualStyleBackColor = False
        '
        'pnlNote
        '
        Me.pnlNote.Controls.Add(Me.txtNota2)
        Me.pnlNote.Controls.Add(Me.txtNota1)
        Me.pnlNote.Location = New System.Drawing.Point(6, 19)
        Me.pnlNote.Name = "pnlNote"
        Me.pnlNote.Size = New System.Drawing.Size(500, 85)
        Me.pnlNote.TabIndex = 7
        '
        'txtNota2
        '
        Me.txtNota2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNota2.Location = New System.Drawing.Point(3, 44)
        Me.txtNota2.Multiline = True
        Me.txtNota2.Name = "txtNota2"
        Me.txtNota2.Size = New System.Drawing.Size(489, 35)
        Me.txtNota2.TabIndex = 9
        '
        'txtNota1
        '
        Me.txtNota1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNota1.Location = New System.Drawing.Point(3, 3)
        Me.txtNota1.Multiline = True
        Me.txtNota1.Name = "txtNota1"
        Me.txtNota1.Size = New System.Drawing.Size(489, 35)
        Me.txtNota1.TabIndex = 8
        Me.txtNota1.Text = "Riga 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Riga 2"
        '
        'frmPercorsoIntestazione
        '
        Me.frmPercorsoIntestazione.BackColor = System.Drawing.Color.Transparent
        Me.frmPercorsoIntestazione.Controls.Add(Me.chkIntestazione)
        Me.frmPercorsoIntestazione.Controls.Add(Me.pnlPercorsoIntestazione)
        Me.frmPercorsoIntestazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmPercorsoIntestazione.Location = New System.Drawing.Point(24, 10)
        Me.frmPercorsoIntestazione.Name = "frmPercorsoIntestazione"
        Me.frmPercorsoIntestazione.Size = New System.Drawing.Size(512, 83)
        Me.frmPercorsoIntestazione.TabIndex = 7
        Me.frmPercorsoIntestazione.TabStop = False
        '
        'chkIntestazione
        '
        Me.chkIntestazione.AutoSize = True
        Me.chkIntestazione.BackColor = System.Drawing.SystemColors.Window
        Me.chkIntestazione.Location = New System.Drawing.Point(6, 0)
        Me.chkIntestazione.Name = "chkIntestazione"
        Me.chkIntestazione.Size = New System.Drawing.Size(95, 17)
        Me.chkIntestazione.TabIndex = 8
        Me.chkIntestazione.Text = "Intestazione"
        Me.chkIntestazione.UseVisualStyleBackColor = False
        '
        'pnlPercorsoIntestazione
        '
        Me.pnlPercorsoIntestazione.Controls.Add(Me.cmdBrowse)
        Me.pnlPercorsoIntestazione.Controls.Add(Me.txtHeaderPagePath)
        Me.pnlPercorsoIntestazione.Controls.Add(Me.Label21)
        Me.pnlPercorsoIntestazione.Location = New System.Drawing.Point(6, 19)
        Me.pnlPercorsoIntestazione.Name = "pnlPercorsoIntestazione"
        Me.pnlPercorsoIntestazione.Size = New System.Drawing.Size(500, 58)
        Me.pnlPercorsoIntestazione.TabIndex = 7
        '
        'cmdBrowse
        '
        Me.cmdBrowse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBrowse.Location = New System.Drawing.Point(443, 26)
        Me.cmdBrowse.Name = "cmdBrowse"
        Me.cmdBrowse.Size = New System.Drawing.Size(49, 20)
        Me.cmdBrowse.TabIndex = 11
        Me.cmdBrowse.Text = "....."
        Me.cmdBrowse.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdBrowse.UseVisualStyleBackColor = True
        '
        'txtHeaderPagePath
        '
        Me.txtHeaderPagePath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHeaderPagePath.Location = New System.Drawing.Point(8, 27)
        Me.txtHeaderPagePath.Name = "txtHeaderPagePath"
        Me.txtHeaderPagePath.Size = New System.Drawing.Size(429, 20)
        Me.txtHeaderPagePath.TabIndex = 9
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(5, 11)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(61, 13)
        Me.Label21.TabIndex = 7
        Me.Label21.Text = "Percorso:"
        '
        'tpUnitaIng
        '
        Me.tpUnitaIng.Controls.Add(Me.frmModoVisDataOra)
        Me.tpUnitaIng.Location = New System.Drawing.Point(4, 22)
        Me.tpUnitaIng.Name = "tpUnitaIng"
        Me.tpUnitaIng.Padding = New System.Windows.Forms.Padding(3)
        Me.tpUnitaIng.Size = New System.Drawing.Size(572, 247)
        Me.tpUnitaIng.TabIndex = 1
        Me.tpUnitaIng.Text = "TabPage2"
        Me.tpUnitaIng.UseVisualStyleBackColor = True
        '
        'frmModoVisDataOra
        '
        Me.frmModoVisDataOra.Controls.Add(Me.cmbUnitaIngFormat)
        Me.frmModoVisDataOra.Controls.Add(Me.cmbDataFormat)
        Me.frmModoVisDataOra.Controls.Add(Me.Label8)
        Me.frmModoVisDataOra.Controls.Add(Me.Label9)
        Me.frmModoVisDataOra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmModoVisDataOra.Location = New System.Drawing.Point(109, 76)
        Me.frmModoVisDataOra.Name = "frmModoVisDataOra"
        Me.frmModoVisDataOra.Size = New System.Drawing.Size(355, 73)
        Me.frmModoVisDataOra.TabIndex = 8
        Me.frmModoVisDataOra.TabStop = False
        Me.frmModoVisDataOra.Text = "Impostazione internazionali"
        '
        'cmbUnitaIngFormat
        '
        Me.cmbUnitaIngFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUnitaIngFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbUnitaIngFormat.FormattingEnabled = True
        Me.cmbUnitaIngFormat.Location = New System.Drawing.Point(181, 41)
        Me.cmbUnitaIngFormat.Name = "cmbUnitaIngFormat"
        Me.cmbUnitaIngFormat.Size = New System.Drawing.Size(156, 21)
        Me.cmbUnitaIngFormat.TabIndex = 4
        '
        'cmbDataFormat
        '
        Me.cmbDataFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDataFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDataFormat.FormattingEnabled = True
        Me.cmbDataFormat.Location = New System.Drawing.Point(181, 16)
        Me.cmbDataFormat.Name = "cmbDataFormat"
        Me.cmbDataFormat.Size = New System.Drawing.Size(156, 21)
        Me.cmbDataFormat.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 49)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(131, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Unità ingegneristiche:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(107, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Formato data ora:"
        '
        'tpDayLight
        '
        Me.tpDayLight.Controls.Add(Me.pnlDayLightSaving)
        Me.tpDayLight.Location = New System.Drawing.Point(4, 22)
        Me.tpDayLight.Name = "tpDayLight"
        Me.tpDayLight.Padding = New System.Windows.Forms.Padding(3)
        Me.tpDayLight.Size = New System.Drawing.Size(572, 247)
        Me.tpDayLight.TabIndex = 2
        Me.tpDayLight.Text = "TabPage3"
        Me.tpDayLight.UseVisualStyleBackColor = True
        '
        'pnlDayLightSaving
        '
        Me.pnlDayLightSaving.Controls.Add(Me.cmbSundayLegSol)
        Me.pnlDayLightSaving.Controls.Add(Me.cmbHourLegSol)
        Me.pnlDayLightSaving.Controls.Add(Me.cmbSundaySolLeg)
        Me.pnlDayLightSaving.Controls.Add(Me.cmbMonthLegSol)
        Me.pnlDayLightSaving.Controls.Add(Me.cmbMonthSolLeg)
        Me.pnlDayLightSaving.Controls.Add(Me.cmbHourSolLeg)
        Me.pnlDayLightSaving.Controls.Add(Me.Label7)
        Me.pnlDayLightSaving.Controls.Add(Me.Label6)
        Me.pnlDayLightSaving.Controls.Add(Me.Label5)
        Me.pnlDayLightSaving.Controls.Add(Me.Label4)
        Me.pnlDayLightSaving.Controls.Add(Me.Label3)
        Me.pnlDayLightSaving.Controls.Add(Me.Label1)
        Me.pnlDayLightSaving.Location = New System.Drawing.Point(112, 18)
        Me.pnlDayLightSaving.Name = "pnlDayLightSaving"
        Me.pnlDayLightSaving.Size = New System.Drawing.Size(349, 189)
        Me.pnlDayLightSaving.TabIndex = 9
        '
        'cmbSundayLegSol
        '
        Me.cmbSundayLegSol.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSundayLegSol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSundayLegSol.FormattingEnabled = True
        Me.cmbSundayLegSol.Location = New System.Drawing.Point(236, 131)
        Me.cmbSundayLegSol.Name = "cmbSundayLegSol"
        Me.cmbSundayLegSol.Size = New System.Drawing.Size(107, 21)
        Me.cmbSundayLegSol.TabIndex = 28
        '
        'cmbHourLegSol
        '
        Me.cmbHourLegSol.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHourLegSol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbHourLegSol.FormattingEnabled = True
        Me.cmbHourLegSol.Location = New System.Drawing.Point(236, 159)
        Me.cmbHourLegSol.Name = "cmbHourLegSol"
        Me.cmbHourLegSol.Size = New System.Drawing.Size(65, 21)
        Me.cmbHourLegSol.TabIndex = 25
        '
        'cmbSundaySolLeg
        '
        Me.cmbSundaySolLeg.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSundaySolLeg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSundaySolLeg.FormattingEnabled = True
        Me.cmbSundaySolLeg.Location = New System.Drawing.Point(236, 36)
        Me.cmbSundaySolLeg.Name = "cmbSundaySolLeg"
        Me.cmbSundaySolLeg.Size = New System.Drawing.Size(107, 21)
        Me.cmbSundaySolLeg.TabIndex = 24
        '
        'cmbMonthLegSol
        '
        Me.cmbMonthLegSol.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMonthLegSol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMonthLegSol.FormattingEnabled = True
        Me.cmbMonthLegSol.Location = New System.Drawing.Point(236, 103)
        Me.cmbMonthLegSol.Name = "cmbMonthLegSol"
        Me.cmbMonthLegSol.Size = New System.Drawing.Size(107, 21)
        Me.cmbMonthLegSol.TabIndex = 27
        '
        'cmbMonthSolLeg
        '
        Me.cmbMonthSolLeg.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMonthSolLeg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMonthSolLeg.FormattingEnabled = True
        Me.cmbMonthSolLeg.Location = New System.Drawing.Point(236, 8)
        Me.cmbMonthSolLeg.Name = "cmbMonthSolLeg"
        Me.cmbMonthSolLeg.Size = New System.Drawing.Size(107, 21)
        Me.cmbMonthSolLeg.TabIndex = 23
        '
        'cmbHourSolLeg
        '
        Me.cmbHourSolLeg.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHourSolLeg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbHourSolLeg.FormattingEnabled = True
        Me.cmbHourSolLeg.Location = New System.Drawing.Point(236, 64)
        Me.cmbHourSolLeg.Name = "cmbHourSolLeg"
        Me.cmbHourSolLeg.Size = New System.Drawing.Size(65, 21)
        Me.cmbHourSolLeg.TabIndex = 26
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 167)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 13)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Label7"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(5, 139)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 13)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "Label6"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 111)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 13)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Label5"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(5, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Label4"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Label3"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Label1"
        '
        'FOption
        '
        Me.AcceptButton = Me.cmdNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(608, 399)
        Me.Controls.Add(Me.tsPrintOption)
        Me.FormType = MelroNex.EFormType.SingleInstance
        Me.Name = "FOption"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Controls.SetChildIndex(Me.tsPrintOption, 0)
        Me.Controls.SetChildIndex(Me.cmdDialogOK, 0)
        Me.Controls.SetChildIndex(Me.cmdDialogCancel, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.tsPrintOption.ResumeLayout(False)
        Me.tpPrintOption.ResumeLayout(False)
        Me.tpPrintOption.PerformLayout()
        Me.frmNote.ResumeLayout(False)
        Me.frmNote.PerformLayout()
        Me.pnlNote.ResumeLayout(False)
        Me.pnlNote.PerformLayout()
        Me.frmPercorsoIntestazione.ResumeLayout(False)
        Me.frmPercorsoIntestazione.PerformLayout()
        Me.pnlPercorsoIntestazione.ResumeLayout(False)
        Me.pnlPercorsoIntestazione.PerformLayout()
        Me.tpUnitaIng.ResumeLayout(False)
        Me.frmModoVisDataOra.ResumeLayout(False)
        Me.frmModoVisDataOra.PerformLayout()
        Me.tpDayLight.ResumeLayout(False)
        Me.pnlDayLightSaving.ResumeLayout(False)
        Me.pnlDayLightSaving.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tsPrintOption As System.Windows.Forms.TabControl
    Friend WithEvents tpPrintOption As System.Windows.Forms.TabPage
    Friend WithEvents tpUnitaIng As System.Windows.Forms.TabPage
    Friend WithEvents tpDayLight As System.Windows.Forms.TabPage
    Friend WithEvents frmPercorsoIntestazione As System.Windows.Forms.GroupBox
    Friend WithEvents pnlPercorsoIntestazione As System.Windows.Forms.Panel
    Friend WithEvents cmdBrowse As System.Windows.Forms.Button
    Friend WithEvents txtHeaderPagePath As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents chkIntestazione As System.Windows.Forms.CheckBox
    Friend WithEvents frmNote As System.Windows.Forms.GroupBox
    Friend WithEvents chkNote As System.Windows.Forms.CheckBox
    Friend WithEvents pnlNote As System.Windows.Forms.Panel
    Friend WithEvents txtNota2 As System.Windows.Forms.TextBox
    Friend WithEvents txtNota1 As System.Windows.Forms.TextBox
    Friend WithEvents chkNumPagine As System.Windows.Forms.CheckBox
    Friend WithEvents pnlDayLightSaving As System.Windows.Forms.Panel
    Friend WithEvents cmbSundayLegSol As System.Windows.Forms.ComboBox
    Friend WithEvents cmbHourLegSol As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSundaySolLeg As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMonthLegSol As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMonthSolLeg As System.Windows.Forms.ComboBox
    Friend WithEvents cmbHourSolLeg As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents frmModoVisDataOra As System.Windows.Forms.GroupBox
    Friend WithEvents cmbUnitaIngFormat As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDataFormat As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FWGruppoMaster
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNomeImpianto = New System.Windows.Forms.TextBox()
        Me.txtNomeGruppo = New System.Windows.Forms.TextBox()
        Me.chkTipoImpianto = New System.Windows.Forms.CheckBox()
        Me.frmNetworkAdd = New System.Windows.Forms.GroupBox()
        Me.m_StartNetworkAdd = New System.Windows.Forms.NumericUpDown()
        Me.frmGruppoMaster = New System.Windows.Forms.GroupBox()
        Me.frmModulo14 = New System.Windows.Forms.GroupBox()
        Me.m_Modulo14 = New System.Windows.Forms.ComboBox()
        Me.frmModulo13 = New System.Windows.Forms.GroupBox()
        Me.m_Modulo13 = New System.Windows.Forms.ComboBox()
        Me.frmModulo12 = New System.Windows.Forms.GroupBox()
        Me.m_Modulo12 = New System.Windows.Forms.ComboBox()
        Me.frmModulo11 = New System.Windows.Forms.GroupBox()
        Me.m_Modulo11 = New System.Windows.Forms.ComboBox()
        Me.frmModulo10 = New System.Windows.Forms.GroupBox()
        Me.m_Modulo10 = New System.Windows.Forms.ComboBox()
        Me.frmModulo09 = New System.Windows.Forms.GroupBox()
        Me.m_Modulo09 = New System.Windows.Forms.ComboBox()
        Me.frmModulo08 = New System.Windows.Forms.GroupBox()
        Me.m_Modulo08 = New System.Windows.Forms.ComboBox()
        Me.frmModulo07 = New System.Windows.Forms.GroupBox()
        Me.m_Modulo07 = New System.Windows.Forms.ComboBox()
        Me.frmModulo06 = New System.Windows.Forms.GroupBox()
        Me.m_Modulo06 = New System.Windows.Forms.ComboBox()
        Me.frmModulo05 = New System.Windows.Forms.GroupBox()
        Me.m_Modulo05 = New System.Windows.Forms.ComboBox()
        Me.frmModulo04 = New System.Windows.Forms.GroupBox()
        Me.m_Modulo04 = New System.Windows.Forms.ComboBox()
        Me.frmModulo03 = New System.Windows.Forms.GroupBox()
        Me.m_Modulo03 = New System.Windows.Forms.ComboBox()
        Me.frmModulo02 = New System.Windows.Forms.GroupBox()
        Me.m_Modulo02 = New System.Windows.Forms.ComboBox()
        Me.frmModulo01 = New System.Windows.Forms.GroupBox()
        Me.m_Modulo01 = New System.Windows.Forms.ComboBox()
        Me.frmModulo00 = New System.Windows.Forms.GroupBox()
        Me.m_Modulo00 = New System.Windows.Forms.ComboBox()
        Me.frmModuloVMU = New System.Windows.Forms.GroupBox()
        Me.m_ModuloVMU = New System.Windows.Forms.ComboBox()
        Me.frmNetworkAdd.SuspendLayout()
        CType(Me.m_StartNetworkAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmGruppoMaster.SuspendLayout()
        Me.frmModulo14.SuspendLayout()
        Me.frmModulo13.SuspendLayout()
        Me.frmModulo12.SuspendLayout()
        Me.frmModulo11.SuspendLayout()
        Me.frmModulo10.SuspendLayout()
        Me.frmModulo09.SuspendLayout()
        Me.frmModulo08.SuspendLayout()
        Me.frmModulo07.SuspendLayout()
        Me.frmModulo06.SuspendLayout()
        Me.frmModulo05.SuspendLayout()
        Me.frmModulo04.SuspendLayout()
        Me.frmModulo03.SuspendLayout()
        Me.frmModulo02.SuspendLayout()
        Me.frmModulo01.SuspendLayout()
        Me.frmModulo00.SuspendLayout()
        Me.frmModuloVMU.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdEnd
        '
        Me.cmdEnd.Location = New System.Drawing.Point(604, 1)
        Me.cmdEnd.Text = ""
        '
        'cmdNext
        '
        Me.cmdNext.Location = New System.Drawing.Point(484, 1)
        Me.cmdNext.Text = ""
        '
        'cmdBack
        '
        Me.cmdBack.Location = New System.Drawing.Point(384, 1)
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
        Me.cmdDialogOK.Location = New System.Drawing.Point(230, 380)
        Me.cmdDialogOK.Text = ""
        '
        'cmdDialogCancel
        '
        Me.cmdDialogCancel.Location = New System.Drawing.Point(350, 381)
        Me.cmdDialogCancel.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(23, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Nome impianto:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(23, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Nome gruppo:"
        '
        'txtNomeImpianto
        '
        Me.txtNomeImpianto.Location = New System.Drawing.Point(143, 65)
        Me.txtNomeImpianto.MaxLength = 50
        Me.txtNomeImpianto.Name = "txtNomeImpianto"
        Me.txtNomeImpianto.Size = New System.Drawing.Size(324, 20)
        Me.txtNomeImpianto.TabIndex = 6
        '
        'txtNomeGruppo
        '
        Me.txtNomeGruppo.Location = New System.Drawing.Point(143, 87)
        Me.txtNomeGruppo.MaxLength = 50
        Me.txtNomeGruppo.Name = "txtNomeGruppo"
        Me.txtNomeGruppo.Size = New System.Drawing.Size(324, 20)
        Me.txtNomeGruppo.TabIndex = 7
        '
        'chkTipoImpianto
        '
        Me.chkTipoImpianto.AutoSize = True
        Me.chkTipoImpianto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTipoImpianto.Location = New System.Drawing.Point(26, 113)
        Me.chkTipoImpianto.Name = "chkTipoImpianto"
        Me.chkTipoImpianto.Size = New System.Drawing.Size(566, 17)
        Me.chkTipoImpianto.TabIndex = 8
        Me.chkTipoImpianto.Text = "Selezionare questa casella per creare un impianto complesso (una rete con più modu" & _
            "li VMU-M)."
        Me.chkTipoImpianto.UseVisualStyleBackColor = True
        '
        'frmNetworkAdd
        '
        Me.frmNetworkAdd.Controls.Add(Me.m_StartNetworkAdd)
        Me.frmNetworkAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmNetworkAdd.Location = New System.Drawing.Point(485, 57)
        Me.frmNetworkAdd.Name = "frmNetworkAdd"
        Me.frmNetworkAdd.Size = New System.Drawing.Size(160, 50)
        Me.frmNetworkAdd.TabIndex = 9
        Me.frmNetworkAdd.TabStop = False
        Me.frmNetworkAdd.Text = "Indirizzo di rete"
        '
        'm_StartNetworkAdd
        '
        Me.m_StartNetworkAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_StartNetworkAdd.Location = New System.Drawing.Point(48, 19)
        Me.m_StartNetworkAdd.Maximum = New Decimal(New Integer() {247, 0, 0, 0})
        Me.m_StartNetworkAdd.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.m_StartNetworkAdd.Name = "m_StartNetworkAdd"
        Me.m_StartNetworkAdd.Size = New System.Drawing.Size(71, 20)
        Me.m_StartNetworkAdd.TabIndex = 0
        Me.m_StartNetworkAdd.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'frmGruppoMaster
        '
        Me.frmGruppoMaster.Controls.Add(Me.frmModulo14)
        Me.frmGruppoMaster.Controls.Add(Me.frmModulo13)
        Me.frmGruppoMaster.Controls.Add(Me.frmModulo12)
        Me.frmGruppoMaster.Controls.Add(Me.frmModulo11)
        Me.frmGruppoMaster.Controls.Add(Me.frmModulo10)
        Me.frmGruppoMaster.Controls.Add(Me.frmModulo09)
        Me.frmGruppoMaster.Controls.Add(Me.frmModulo08)
        Me.frmGruppoMaster.Controls.Add(Me.frmModulo07)
        Me.frmGruppoMaster.Controls.Add(Me.frmModulo06)
        Me.frmGruppoMaster.Controls.Add(Me.frmModulo05)
        Me.frmGruppoMaster.Controls.Add(Me.frmModulo04)
        Me.frmGruppoMaster.Controls.Add(Me.frmModulo03)
        Me.frmGruppoMaster.Controls.Add(Me.frmModulo02)
        Me.frmGruppoMaster.Controls.Add(Me.frmModulo01)
        Me.frmGruppoMaster.Controls.Add(Me.frmModulo00)
        Me.frmGruppoMaster.Controls.Add(Me.frmModuloVMU)
        Me.frmGruppoMaster.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGruppoMaster.Location = New System.Drawing.Point(12, 136)
        Me.frmGruppoMaster.Name = "frmGruppoMaster"
        Me.frmGruppoMaster.Size = New System.Drawing.Size(650, 237)
        Me.frmGruppoMaster.TabIndex = 10
        Me.frmGruppoMaster.TabStop = False
        Me.frmGruppoMaster.Text = "Selezione moduli in dotazione allo strumento"
        '
        'frmModulo14
        '
        Me.frmModulo14.Controls.Add(Me.m_Modulo14)
        Me.frmModulo14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmModulo14.Location = New System.Drawing.Point(501, 181)
        Me.frmModulo14.Name = "frmModulo14"
        Me.frmModulo14.Size = New System.Drawing.Size(142, 48)
        Me.frmModulo14.TabIndex = 15
        Me.frmModulo14.TabStop = False
        Me.frmModulo14.Text = "GroupBox4"
        '
        'm_Modulo14
        '
        Me.m_Modulo14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_Modulo14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Modulo14.FormattingEnabled = True
        Me.m_Modulo14.Location = New System.Drawing.Point(6, 17)
        Me.m_Modulo14.Name = "m_Modulo14"
        Me.m_Modulo14.Size = New System.Drawing.Size(130, 21)
        Me.m_Modulo14.TabIndex = 0
        '
        'frmModulo13
        '
        Me.frmModulo13.Controls.Add(Me.m_Modulo13)
        Me.frmModulo13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmModulo13.Location = New System.Drawing.Point(501, 127)
        Me.frmModulo13.Name = "frmModulo13"
        Me.frmModulo13.Size = New System.Drawing.Size(142, 48)
        Me.frmModulo13.TabIndex = 14
        Me.frmModulo13.TabStop = False
        Me.frmModulo13.Text = "GroupBox4"
        '
        'm_Modulo13
        '
        Me.m_Modulo13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_Modulo13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Modulo13.FormattingEnabled = True
        Me.m_Modulo13.Location = New System.Drawing.Point(6, 17)
        Me.m_Modulo13.Name = "m_Modulo13"
        Me.m_Modulo13.Size = New System.Drawing.Size(130, 21)
        Me.m_Modulo13.TabIndex = 0
        '
        'frmModulo12
        '
        Me.frmModulo12.Controls.Add(Me.m_Modulo12)
        Me.frmModulo12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmModulo12.Location = New System.Drawing.Point(501, 73)
        Me.frmModulo12.Name = "frmModulo12"
        Me.frmModulo12.Size = New System.Drawing.Size(142, 48)
        Me.frmModulo12.TabIndex = 13
        Me.frmModulo12.TabStop = False
        Me.frmModulo12.Text = "GroupBox3"
        '
        'm_Modulo12
        '
        Me.m_Modulo12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_Modulo12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Modulo12.FormattingEnabled = True
        Me.m_Modulo12.Location = New System.Drawing.Point(6, 17)
        Me.m_Modulo12.Name = "m_Modulo12"
        Me.m_Modulo12.Size = New System.Drawing.Size(130, 21)
        Me.m_Modulo12.TabIndex = 0
        '
        'frmModulo11
        '
        Me.frmModulo11.Controls.Add(Me.m_Modulo11)
        Me.frmModulo11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmModulo11.Location = New System.Drawing.Point(501, 19)
        Me.frmModulo11.Name = "frmModulo11"
        Me.frmModulo11.Size = New System.Drawing.Size(142, 48)
        Me.frmModulo11.TabIndex = 12
        Me.frmModulo11.TabStop = False
        Me.frmModulo11.Text = "GroupBox2"
        '
        'm_Modulo11
        '
        Me.m_Modulo11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_Modulo11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Modulo11.FormattingEnabled = True
        Me.m_Modulo11.Location = New System.Drawing.Point(6, 17)
        Me.m_Modulo11.Name = "m_Modulo11"
        Me.m_Modulo11.Size = New System.Drawing.Size(130, 21)
        Me.m_Modulo11.TabIndex = 0
        '
        'frmModulo10
        '
        Me.frmModulo10.Controls.Add(Me.m_Modulo10)
        Me.frmModulo10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmModulo10.Location = New System.Drawing.Point(336, 181)
        Me.frmModulo10.Name = "frmModulo10"
        Me.frmModulo10.Size = New System.Drawing.Size(142, 48)
        Me.frmModulo10.TabIndex = 11
        Me.frmModulo10.TabStop = False
        Me.frmModulo10.Text = "GroupBox4"
        '
        'm_Modulo10
        '
        Me.m_Modulo10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_Modulo10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Modulo10.FormattingEnabled = True
        Me.m_Modulo10.Location = New System.Drawing.Point(6, 17)
        Me.m_Modulo10.Name = "m_Modulo10"
        Me.m_Modulo10.Size = New System.Drawing.Size(130, 21)
        Me.m_Modulo10.TabIndex = 0
        '
        'frmModulo09
        '
        Me.frmModulo09.Controls.Add(Me.m_Modulo09)
        Me.frmModulo09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmModulo09.Location = New System.Drawing.Point(336, 127)
        Me.frmModulo09.Name = "frmModulo09"
        Me.frmModulo09.Size = New System.Drawing.Size(142, 48)
        Me.frmModulo09.TabIndex = 10
        Me.frmModulo09.TabStop = False
        Me.frmModulo09.Text = "GroupBox4"
        '
        'm_Modulo09
        '
        Me.m_Modulo09.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_Modulo09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Modulo09.FormattingEnabled = True
        Me.m_Modulo09.Location = New System.Drawing.Point(6, 17)
        Me.m_Modulo09.Name = "m_Modulo09"
        Me.m_Modulo09.Size = New System.Drawing.Size(130, 21)
        Me.m_Modulo09.TabIndex = 0
        '
        'frmModulo08
        '
        Me.frmModulo08.Controls.Add(Me.m_Modulo08)
        Me.frmModulo08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmModulo08.Location = New System.Drawing.Point(336, 73)
        Me.frmModulo08.Name = "frmModulo08"
        Me.frmModulo08.Size = New System.Drawing.Size(142, 48)
        Me.frmModulo08.TabIndex = 9
        Me.frmModulo08.TabStop = False
        Me.frmModulo08.Text = "GroupBox3"
        '
        'm_Modulo08
        '
        Me.m_Modulo08.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_Modulo08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Modulo08.FormattingEnabled = True
        Me.m_Modulo08.Location = New System.Drawing.Point(6, 17)
        Me.m_Modulo08.Name = "m_Modulo08"
        Me.m_Modulo08.Size = New System.Drawing.Size(130, 21)
        Me.m_Modulo08.TabIndex = 0
        '
        'frmModulo07
        '
        Me.frmModulo07.Controls.Add(Me.m_Modulo07)
        Me.frmModulo07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmModulo07.Location = New System.Drawing.Point(336, 19)
        Me.frmModulo07.Name = "frmModulo07"
        Me.frmModulo07.Size = New System.Drawing.Size(142, 48)
        Me.frmModulo07.TabIndex = 8
        Me.frmModulo07.TabStop = False
        Me.frmModulo07.Text = "GroupBox2"
        '
        'm_Modulo07
        '
        Me.m_Modulo07.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_Modulo07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Modulo07.FormattingEnabled = True
        Me.m_Modulo07.Location = New System.Drawing.Point(6, 17)
        Me.m_Modulo07.Name = "m_Modulo07"
        Me.m_Modulo07.Size = New System.Drawing.Size(130, 21)
        Me.m_Modulo07.TabIndex = 0
        '
        'frmModulo06
        '
        Me.frmModulo06.Controls.Add(Me.m_Modulo06)
        Me.frmModulo06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmModulo06.Location = New System.Drawing.Point(171, 181)
        Me.frmModulo06.Name = "frmModulo06"
        Me.frmModulo06.Size = New System.Drawing.Size(142, 48)
        Me.frmModulo06.TabIndex = 7
        Me.frmModulo06.TabStop = False
        Me.frmModulo06.Text = "GroupBox4"
        '
        'm_Modulo06
        '
        Me.m_Modulo06.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_Modulo06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Modulo06.FormattingEnabled = True
        Me.m_Modulo06.Location = New System.Drawing.Point(6, 17)
        Me.m_Modulo06.Name = "m_Modulo06"
        Me.m_Modulo06.Size = New System.Drawing.Size(130, 21)
        Me.m_Modulo06.TabIndex = 0
        '
        'frmModulo05
        '
        Me.frmModulo05.Controls.Add(Me.m_Modulo05)
        Me.frmModulo05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmModulo05.Location = New System.Drawing.Point(171, 127)
        Me.frmModulo05.Name = "frmModulo05"
        Me.frmModulo05.Size = New System.Drawing.Size(142, 48)
        Me.frmModulo05.TabIndex = 6
        Me.frmModulo05.TabStop = False
        Me.frmModulo05.Text = "GroupBox4"
        '
        'm_Modulo05
        '
        Me.m_Modulo05.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_Modulo05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Modulo05.FormattingEnabled = True
        Me.m_Modulo05.Location = New System.Drawing.Point(6, 17)
        Me.m_Modulo05.Name = "m_Modulo05"
        Me.m_Modulo05.Size = New System.Drawing.Size(130, 21)
        Me.m_Modulo05.TabIndex = 0
        '
        'frmModulo04
        '
        Me.frmModulo04.Controls.Add(Me.m_Modulo04)
        Me.frmModulo04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmModulo04.Location = New System.Drawing.Point(171, 73)
        Me.frmModulo04.Name = "frmModulo04"
        Me.frmModulo04.Size = New System.Drawing.Size(142, 48)
        Me.frmModulo04.TabIndex = 5
        Me.frmModulo04.TabStop = False
        Me.frmModulo04.Text = "GroupBox3"
        '
        'm_Modulo04
        '
        Me.m_Modulo04.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_Modulo04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Modulo04.FormattingEnabled = True
        Me.m_Modulo04.Location = New System.Drawing.Point(6, 17)
        Me.m_Modulo04.Name = "m_Modulo04"
        Me.m_Modulo04.Size = New System.Drawing.Size(130, 21)
        Me.m_Modulo04.TabIndex = 0
        '
        'frmModulo03
        '
        Me.frmModulo03.Controls.Add(Me.m_Modulo03)
        Me.frmModulo03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmModulo03.Location = New System.Drawing.Point(171, 19)
        Me.frmModulo03.Name = "frmModulo03"
        Me.frmModulo03.Size = New System.Drawing.Size(142, 48)
        Me.frmModulo03.TabIndex = 4
        Me.frmModulo03.TabStop = False
        Me.frmModulo03.Text = "GroupBox2"
        '
        'm_Modulo03
        '
        Me.m_Modulo03.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_Modulo03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Modulo03.FormattingEnabled = True
        Me.m_Modulo03.Location = New System.Drawing.Point(6, 17)
        Me.m_Modulo03.Name = "m_Modulo03"
        Me.m_Modulo03.Size = New System.Drawing.Size(130, 21)
        Me.m_Modulo03.TabIndex = 0
        '
        'frmModulo02
        '
        Me.frmModulo02.Controls.Add(Me.m_Modulo02)
        Me.frmModulo02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmModulo02.Location = New System.Drawing.Point(6, 181)
        Me.frmModulo02.Name = "frmModulo02"
        Me.frmModulo02.Size = New System.Drawing.Size(142, 48)
        Me.frmModulo02.TabIndex = 3
        Me.frmModulo02.TabStop = False
        Me.frmModulo02.Text = "GroupBox4"
        '
        'm_Modulo02
        '
        Me.m_Modulo02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_Modulo02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Modulo02.FormattingEnabled = True
        Me.m_Modulo02.Location = New System.Drawing.Point(6, 17)
        Me.m_Modulo02.Name = "m_Modulo02"
        Me.m_Modulo02.Size = New System.Drawing.Size(130, 21)
        Me.m_Modulo02.TabIndex = 0
        '
        'frmModulo01
        '
        Me.frmModulo01.Controls.Add(Me.m_Modulo01)
        Me.frmModulo01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmModulo01.Location = New System.Drawing.Point(6, 127)
        Me.frmModulo01.Name = "frmModulo01"
        Me.frmModulo01.Size = New System.Drawing.Size(142, 48)
        Me.frmModulo01.TabIndex = 2
        Me.frmModulo01.TabStop = False
        Me.frmModulo01.Text = "GroupBox3"
        '
        'm_Modulo01
        '
        Me.m_Modulo01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_Modulo01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Modulo01.FormattingEnabled = True
        Me.m_Modulo01.Location = New System.Drawing.Point(6, 17)
        Me.m_Modulo01.Name = "m_Modulo01"
        Me.m_Modulo01.Size = New System.Drawing.Size(130, 21)
        Me.m_Modulo01.TabIndex = 0
        '
        'frmModulo00
        '
        Me.frmModulo00.Controls.Add(Me.m_Modulo00)
        Me.frmModulo00.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmModulo00.Location = New System.Drawing.Point(6, 73)
        Me.frmModulo00.Name = "frmModulo00"
        Me.frmModulo00.Size = New System.Drawing.Size(142, 48)
        Me.frmModulo00.TabIndex = 1
        Me.frmModulo00.TabStop = False
        Me.frmModulo00.Text = "GroupBox2"
        '
        'm_Modulo00
        '
        Me.m_Modulo00.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_Modulo00.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Modulo00.FormattingEnabled = True
        Me.m_Modulo00.Location = New System.Drawing.Point(6, 17)
        Me.m_Modulo00.Name = "m_Modulo00"
        Me.m_Modulo00.Size = New System.Drawing.Size(130, 21)
        Me.m_Modulo00.TabIndex = 0
        '
        'frmModuloVMU
        '
        Me.frmModuloVMU.Controls.Add(Me.m_ModuloVMU)
        Me.frmModuloVMU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmModuloVMU.Location = New System.Drawing.Point(6, 19)
        Me.frmModuloVMU.Name = "frmModuloVMU"
        Me.frmModuloVMU.Size = New System.Drawing.Size(142, 48)
        Me.frmModuloVMU.TabIndex = 0
        Me.frmModuloVMU.TabStop = False
        Me.frmModuloVMU.Text = "GroupBox1"
        '
        'm_ModuloVMU
        '
        Me.m_ModuloVMU.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_ModuloVMU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_ModuloVMU.FormattingEnabled = True
        Me.m_ModuloVMU.Location = New System.Drawing.Point(6, 17)
        Me.m_ModuloVMU.Name = "m_ModuloVMU"
        Me.m_ModuloVMU.Size = New System.Drawing.Size(130, 21)
        Me.m_ModuloVMU.TabIndex = 0
        '
        'FWGruppoMaster
        '
        Me.AcceptButton = Me.cmdNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(674, 419)
        Me.Controls.Add(Me.frmGruppoMaster)
        Me.Controls.Add(Me.frmNetworkAdd)
        Me.Controls.Add(Me.chkTipoImpianto)
        Me.Controls.Add(Me.txtNomeGruppo)
        Me.Controls.Add(Me.txtNomeImpianto)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "FWGruppoMaster"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.cmdDialogOK, 0)
        Me.Controls.SetChildIndex(Me.cmdDialogCancel, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.txtNomeImpianto, 0)
        Me.Controls.SetChildIndex(Me.txtNomeGruppo, 0)
        Me.Controls.SetChildIndex(Me.chkTipoImpianto, 0)
        Me.Controls.SetChildIndex(Me.frmNetworkAdd, 0)
        Me.Controls.SetChildIndex(Me.frmGruppoMaster, 0)
        Me.frmNetworkAdd.ResumeLayout(False)
        CType(Me.m_StartNetworkAdd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmGruppoMaster.ResumeLayout(False)
        Me.frmModulo14.ResumeLayout(False)
        Me.frmModulo13.ResumeLayout(False)
        Me.frmModulo12.ResumeLayout(False)
        Me.frmModulo11.ResumeLayout(False)
        Me.frmModulo10.ResumeLayout(False)
        Me.frmModulo09.ResumeLayout(False)
        Me.frmModulo08.ResumeLayout(False)
        Me.frmModulo07.ResumeLayout(False)
        Me.frmModulo06.ResumeLayout(False)
        Me.frmModulo05.ResumeLayout(False)
        Me.frmModulo04.ResumeLayout(False)
        Me.frmModulo03.ResumeLayout(False)
        Me.frmModulo02.ResumeLayout(False)
        Me.frmModulo01.ResumeLayout(False)
        Me.frmModulo00.ResumeLayout(False)
        Me.frmModuloVMU.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNomeImpianto As System.Windows.Forms.TextBox
    Friend WithEvents txtNomeGruppo As System.Windows.Forms.TextBox
    Friend WithEvents chkTipoImpianto As System.Windows.Forms.CheckBox
    Friend WithEvents frmNetworkAdd As System.Windows.Forms.GroupBox
    Friend WithEvents m_StartNetworkAdd As System.Windows.Forms.NumericUpDown
    Friend WithEvents frmGruppoMaster As System.Windows.Forms.GroupBox
    Friend WithEvents frmModulo02 As System.Windows.Forms.GroupBox
    Friend WithEvents m_Modulo02 As System.Windows.Forms.ComboBox
    Friend WithEvents frmModulo01 As System.Windows.Forms.GroupBox
    Friend WithEvents m_Modulo01 As System.Windows.Forms.ComboBox
    Friend WithEvents frmModulo00 As System.Windows.Forms.GroupBox
    Friend WithEvents m_Modulo00 As System.Windows.Forms.ComboBox
    Friend WithEvents frmModuloVMU As System.Windows.Forms.GroupBox
    Friend WithEvents m_ModuloVMU As System.Windows.Forms.ComboBox
    Friend WithEvents frmModulo06 As System.Windows.Forms.GroupBox
    Friend WithEvents m_Modulo06 As System.Windows.Forms.ComboBox
    Friend WithEvents frmModulo05 As System.Windows.Forms.GroupBox
    Friend WithEvents m_Modulo05 As System.Windows.Forms.ComboBox
    Friend WithEvents frmModulo04 As System.Windows.Forms.GroupBox
    Friend WithEvents m_Modulo04 As System.Windows.Forms.ComboBox
    Friend WithEvents frmModulo03 As System.Windows.Forms.GroupBox
    Friend WithEvents m_Modulo03 As System.Windows.Forms.ComboBox
    Friend WithEvents frmModulo14 As System.Windows.Forms.GroupBox
    Friend WithEvents m_Modulo14 As System.Windows.Forms.ComboBox
    Friend WithEvents frmModulo13 As System.Windows.Forms.GroupBox
    Friend WithEvents m_Modulo13 As System.Windows.Forms.ComboBox
    Friend WithEvents frmModulo12 As System.Windows.Forms.GroupBox
    Friend WithEvents m_Modulo12 As System.Windows.Forms.ComboBox
    Friend WithEvents frmModulo11 As System.Windows.Forms.GroupBox
    Friend WithEvents m_Modulo11 As System.Windows.Forms.ComboBox
    Friend WithEvents frmModulo10 As System.Windows.Forms.GroupBox
    Friend WithEvents m_Modulo10 As System.Windows.Forms.ComboBox
    Friend WithEvents frmModulo09 As System.Windows.Forms.GroupBox
    Friend WithEvents m_Modulo09 As System.Windows.Forms.ComboBox
    Friend WithEvents frmModulo08 As System.Windows.Forms.GroupBox
    Friend WithEvents m_Modulo08 As System.Windows.Forms.ComboBox
    Friend WithEvents frmModulo07 As System.Windows.Forms.GroupBox
    Friend WithEvents m_Modulo07 As System.Windows.Forms.ComboBox
End Class

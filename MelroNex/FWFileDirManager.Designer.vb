<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FWFileDirManager
    Inherits FWizardBase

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
        Me.frmDownloadData = New System.Windows.Forms.GroupBox
        Me.pnlServiceDataDownload = New System.Windows.Forms.Panel
        Me.m_ServiceNumRecDataToRead = New System.Windows.Forms.NumericUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblTotalDataInvalidRec = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblDataRefB = New System.Windows.Forms.Label
        Me.lblDataRefA = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.tbWarningDataDelete = New System.Windows.Forms.TextBox
        Me.pnlDownloadData = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdSelectDataXLSDir = New System.Windows.Forms.Button
        Me.txtDirDataFilesXLS = New System.Windows.Forms.TextBox
        Me.frmDataFilesName = New System.Windows.Forms.GroupBox
        Me.pnlFileNameData = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtFileNameData = New System.Windows.Forms.TextBox
        Me.cmbDataFileNameMode = New System.Windows.Forms.ComboBox
        Me.chkDataDownload = New System.Windows.Forms.CheckBox
        Me.frmDownloadEvent = New System.Windows.Forms.GroupBox
        Me.pnlServiceEventDownload = New System.Windows.Forms.Panel
        Me.m_ServiceNumRecEventToRead = New System.Windows.Forms.NumericUpDown
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblTotalEventInvalidRec = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblEventRefB = New System.Windows.Forms.Label
        Me.lblEventRefA = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.tbWarningEventDelete = New System.Windows.Forms.TextBox
        Me.pnlDownloadEvent = New System.Windows.Forms.Panel
        Me.frmEventFilesName = New System.Windows.Forms.GroupBox
        Me.pnlFileNameEvent = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtFileNameEvent = New System.Windows.Forms.TextBox
        Me.cmbEventFileNameMode = New System.Windows.Forms.ComboBox
        Me.cmdSelectEventXLSDir = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDirEventFilesXLS = New System.Windows.Forms.TextBox
        Me.chkEventDownload = New System.Windows.Forms.CheckBox
        Me.frmDownloadMode = New System.Windows.Forms.GroupBox
        Me.optDownloadMode000 = New System.Windows.Forms.RadioButton
        Me.optDownloadMode001 = New System.Windows.Forms.RadioButton
        Me.frmDownloadPeriod = New System.Windows.Forms.GroupBox
        Me.dtpDateEnd = New System.Windows.Forms.DateTimePicker
        Me.dtpDateStart = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.frmDownloadData.SuspendLayout()
        Me.pnlServiceDataDownload.SuspendLayout()
        CType(Me.m_ServiceNumRecDataToRead, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDownloadData.SuspendLayout()
        Me.frmDataFilesName.SuspendLayout()
        Me.pnlFileNameData.SuspendLayout()
        Me.frmDownloadEvent.SuspendLayout()
        Me.pnlServiceEventDownload.SuspendLayout()
        CType(Me.m_ServiceNumRecEventToRead, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDownloadEvent.SuspendLayout()
        Me.frmEventFilesName.SuspendLayout()
        Me.pnlFileNameEvent.SuspendLayout()
        Me.frmDownloadMode.SuspendLayout()
        Me.frmDownloadPeriod.SuspendLayout()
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
        'frmDownloadData
        '
        Me.frmDownloadData.Controls.Add(Me.pnlServiceDataDownload)
        Me.frmDownloadData.Controls.Add(Me.tbWarningDataDelete)
        Me.frmDownloadData.Controls.Add(Me.pnlDownloadData)
        Me.frmDownloadData.Controls.Add(Me.chkDataDownload)
        Me.frmDownloadData.Location = New System.Drawing.Point(12, 67)
        Me.frmDownloadData.Name = "frmDownloadData"
        Me.frmDownloadData.Size = New System.Drawing.Size(314, 171)
        Me.frmDownloadData.TabIndex = 4
        Me.frmDownloadData.TabStop = False
        '
        'pnlServiceDataDownload
        '
        Me.pnlServiceDataDownload.Controls.Add(Me.m_ServiceNumRecDataToRead)
        Me.pnlServiceDataDownload.Controls.Add(Me.Label9)
        Me.pnlServiceDataDownload.Controls.Add(Me.lblTotalDataInvalidRec)
        Me.pnlServiceDataDownload.Controls.Add(Me.Label13)
        Me.pnlServiceDataDownload.Controls.Add(Me.lblDataRefB)
        Me.pnlServiceDataDownload.Controls.Add(Me.lblDataRefA)
        Me.pnlServiceDataDownload.Controls.Add(Me.Label16)
        Me.pnlServiceDataDownload.Controls.Add(Me.Label17)
        Me.pnlServiceDataDownload.Location = New System.Drawing.Point(6, 171)
        Me.pnlServiceDataDownload.Name = "pnlServiceDataDownload"
        Me.pnlServiceDataDownload.Size = New System.Drawing.Size(300, 100)
        Me.pnlServiceDataDownload.TabIndex = 11
        '
        'm_ServiceNumRecDataToRead
        '
        Me.m_ServiceNumRecDataToRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_ServiceNumRecDataToRead.Location = New System.Drawing.Point(244, 72)
        Me.m_ServiceNumRecDataToRead.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.m_ServiceNumRecDataToRead.Name = "m_ServiceNumRecDataToRead"
        Me.m_ServiceNumRecDataToRead.Size = New System.Drawing.Size(49, 20)
        Me.m_ServiceNumRecDataToRead.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 79)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(227, 13)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "?Totale record non validi da scaricare:"
        '
        'lblTotalDataInvalidRec
        '
        Me.lblTotalDataInvalidRec.Location = New System.Drawing.Point(244, 54)
        Me.lblTotalDataInvalidRec.Name = "lblTotalDataInvalidRec"
        Me.lblTotalDataInvalidRec.Size = New System.Drawing.Size(49, 13)
        Me.lblTotalDataInvalidRec.TabIndex = 5
        Me.lblTotalDataInvalidRec.Text = "9989"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 54)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(153, 13)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "?Totale record non validi:"
        '
        'lblDataRefB
        '
        Me.lblDataRefB.Location = New System.Drawing.Point(244, 35)
        Me.lblDataRefB.Name = "lblDataRefB"
        Me.lblDataRefB.Size = New System.Drawing.Size(49, 13)
        Me.lblDataRefB.TabIndex = 3
        Me.lblDataRefB.Text = "510"
        '
        'lblDataRefA
        '
        Me.lblDataRefA.Location = New System.Drawing.Point(244, 16)
        Me.lblDataRefA.Name = "lblDataRefA"
        Me.lblDataRefA.Size = New System.Drawing.Size(49, 13)
        Me.lblDataRefA.TabIndex = 2
        Me.lblDataRefA.Text = "500"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 35)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(208, 13)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "?Indice ultimo record valido (RefB):"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(8, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(219, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "?Indice primo record valido (RefA+1):"
        '
        'tbWarningDataDelete
        '
        Me.tbWarningDataDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbWarningDataDelete.Location = New System.Drawing.Point(8, 171)
        Me.tbWarningDataDelete.Multiline = True
        Me.tbWarningDataDelete.Name = "tbWarningDataDelete"
        Me.tbWarningDataDelete.ReadOnly = True
        Me.tbWarningDataDelete.Size = New System.Drawing.Size(300, 66)
        Me.tbWarningDataDelete.TabIndex = 9
        '
        'pnlDownloadData
        '
        Me.pnlDownloadData.Controls.Add(Me.Label1)
        Me.pnlDownloadData.Controls.Add(Me.cmdSelectDataXLSDir)
        Me.pnlDownloadData.Controls.Add(Me.txtDirDataFilesXLS)
        Me.pnlDownloadData.Controls.Add(Me.frmDataFilesName)
        Me.pnlDownloadData.Location = New System.Drawing.Point(8, 19)
        Me.pnlDownloadData.Name = "pnlDownloadData"
        Me.pnlDownloadData.Size = New System.Drawing.Size(300, 146)
        Me.pnlDownloadData.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(216, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Cartella di destinazione dei files dati:"
        '
        'cmdSelectDataXLSDir
        '
        Me.cmdSelectDataXLSDir.Location = New System.Drawing.Point(248, 22)
        Me.cmdSelectDataXLSDir.Name = "cmdSelectDataXLSDir"
        Me.cmdSelectDataXLSDir.Size = New System.Drawing.Size(46, 20)
        Me.cmdSelectDataXLSDir.TabIndex = 6
        Me.cmdSelectDataXLSDir.Text = "....."
        Me.cmdSelectDataXLSDir.UseVisualStyleBackColor = True
        '
        'txtDirDataFilesXLS
        '
        Me.txtDirDataFilesXLS.Location = New System.Drawing.Point(10, 22)
        Me.txtDirDataFilesXLS.Name = "txtDirDataFilesXLS"
        Me.txtDirDataFilesXLS.ReadOnly = True
        Me.txtDirDataFilesXLS.Size = New System.Drawing.Size(232, 20)
        Me.txtDirDataFilesXLS.TabIndex = 4
        '
        'frmDataFilesName
        '
        Me.frmDataFilesName.Controls.Add(Me.pnlFileNameData)
        Me.frmDataFilesName.Controls.Add(Me.cmbDataFileNameMode)
        Me.frmDataFilesName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmDataFilesName.Location = New System.Drawing.Point(2, 48)
        Me.frmDataFilesName.Name = "frmDataFilesName"
        Me.frmDataFilesName.Size = New System.Drawing.Size(296, 95)
        Me.frmDataFilesName.TabIndex = 7
        Me.frmDataFilesName.TabStop = False
        Me.frmDataFilesName.Text = "Modalità di assegnazione del nome ai file"
        '
        'pnlFileNameData
        '
        Me.pnlFileNameData.Controls.Add(Me.Label2)
        Me.pnlFileNameData.Controls.Add(Me.txtFileNameData)
        Me.pnlFileNameData.Location = New System.Drawing.Point(2, 45)
        Me.pnlFileNameData.Name = "pnlFileNameData"
        Me.pnlFileNameData.Size = New System.Drawing.Size(288, 44)
        Me.pnlFileNameData.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Nome del file:"
        '
        'txtFileNameData
        '
        Me.txtFileNameData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFileNameData.Location = New System.Drawing.Point(4, 23)
        Me.txtFileNameData.Name = "txtFileNameData"
        Me.txtFileNameData.Size = New System.Drawing.Size(281, 20)
        Me.txtFileNameData.TabIndex = 7
        '
        'cmbDataFileNameMode
        '
        Me.cmbDataFileNameMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDataFileNameMode.FormattingEnabled = True
        Me.cmbDataFileNameMode.Location = New System.Drawing.Point(9, 18)
        Me.cmbDataFileNameMode.Name = "cmbDataFileNameMode"
        Me.cmbDataFileNameMode.Size = New System.Drawing.Size(229, 21)
        Me.cmbDataFileNameMode.TabIndex = 5
        '
        'chkDataDownload
        '
        Me.chkDataDownload.AutoSize = True
        Me.chkDataDownload.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDataDownload.Location = New System.Drawing.Point(6, 0)
        Me.chkDataDownload.Name = "chkDataDownload"
        Me.chkDataDownload.Size = New System.Drawing.Size(111, 17)
        Me.chkDataDownload.TabIndex = 5
        Me.chkDataDownload.Text = "Data download"
        Me.chkDataDownload.UseVisualStyleBackColor = True
        '
        'frmDownloadEvent
        '
        Me.frmDownloadEvent.Controls.Add(Me.pnlServiceEventDownload)
        Me.frmDownloadEvent.Controls.Add(Me.tbWarningEventDelete)
        Me.frmDownloadEvent.Controls.Add(Me.pnlDownloadEvent)
        Me.frmDownloadEvent.Controls.Add(Me.chkEventDownload)
        Me.frmDownloadEvent.Location = New System.Drawing.Point(338, 67)
        Me.frmDownloadEvent.Name = "frmDownloadEvent"
        Me.frmDownloadEvent.Size = New System.Drawing.Size(314, 171)
        Me.frmDownloadEvent.TabIndex = 5
        Me.frmDownloadEvent.TabStop = False
        '
        'pnlServiceEventDownload
        '
        Me.pnlServiceEventDownload.Controls.Add(Me.m_ServiceNumRecEventToRead)
        Me.pnlServiceEventDownload.Controls.Add(Me.Label12)
        Me.pnlServiceEventDownload.Controls.Add(Me.lblTotalEventInvalidRec)
        Me.pnlServiceEventDownload.Controls.Add(Me.Label10)
        Me.pnlServiceEventDownload.Controls.Add(Me.lblEventRefB)
        Me.pnlServiceEventDownload.Controls.Add(Me.lblEventRefA)
        Me.pnlServiceEventDownload.Controls.Add(Me.Label8)
        Me.pnlServiceEventDownload.Controls.Add(Me.Label7)
        Me.pnlServiceEventDownload.Location = New System.Drawing.Point(8, 171)
        Me.pnlServiceEventDownload.Name = "pnlServiceEventDownload"
        Me.pnlServiceEventDownload.Size = New System.Drawing.Size(300, 100)
        Me.pnlServiceEventDownload.TabIndex = 10
        '
        'm_ServiceNumRecEventToRead
        '
        Me.m_ServiceNumRecEventToRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_ServiceNumRecEventToRead.Location = New System.Drawing.Point(242, 72)
        Me.m_ServiceNumRecEventToRead.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.m_ServiceNumRecEventToRead.Name = "m_ServiceNumRecEventToRead"
        Me.m_ServiceNumRecEventToRead.Size = New System.Drawing.Size(49, 20)
        Me.m_ServiceNumRecEventToRead.TabIndex = 7
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 79)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(227, 13)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "?Totale record non validi da scaricare:"
        '
        'lblTotalEventInvalidRec
        '
        Me.lblTotalEventInvalidRec.Location = New System.Drawing.Point(242, 54)
        Me.lblTotalEventInvalidRec.Name = "lblTotalEventInvalidRec"
        Me.lblTotalEventInvalidRec.Size = New System.Drawing.Size(49, 13)
        Me.lblTotalEventInvalidRec.TabIndex = 5
        Me.lblTotalEventInvalidRec.Text = "9989"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 54)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(153, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "?Totale record non validi:"
        '
        'lblEventRefB
        '
        Me.lblEventRefB.Location = New System.Drawing.Point(242, 35)
        Me.lblEventRefB.Name = "lblEventRefB"
        Me.lblEventRefB.Size = New System.Drawing.Size(49, 13)
        Me.lblEventRefB.TabIndex = 3
        Me.lblEventRefB.Text = "510"
        '
        'lblEventRefA
        '
        Me.lblEventRefA.Location = New System.Drawing.Point(242, 16)
        Me.lblEventRefA.Name = "lblEventRefA"
        Me.lblEventRefA.Size = New System.Drawing.Size(49, 13)
        Me.lblEventRefA.TabIndex = 2
        Me.lblEventRefA.Text = "500"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 35)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(208, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "?Indice ultimo record valido (RefB):"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(219, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "?Indice primo record valido (RefA+1):"
        '
        'tbWarningEventDelete
        '
        Me.tbWarningEventDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbWarningEventDelete.Location = New System.Drawing.Point(8, 171)
        Me.tbWarningEventDelete.Multiline = True
        Me.tbWarningEventDelete.Name = "tbWarningEventDelete"
        Me.tbWarningEventDelete.ReadOnly = True
        Me.tbWarningEventDelete.Size = New System.Drawing.Size(300, 66)
        Me.tbWarningEventDelete.TabIndex = 8
        '
        'pnlDownloadEvent
        '
        Me.pnlDownloadEvent.Controls.Add(Me.frmEventFilesName)
        Me.pnlDownloadEvent.Controls.Add(Me.cmdSelectEventXLSDir)
        Me.pnlDownloadEvent.Controls.Add(Me.Label4)
        Me.pnlDownloadEvent.Controls.Add(Me.txtDirEventFilesXLS)
        Me.pnlDownloadEvent.Location = New System.Drawing.Point(8, 19)
        Me.pnlDownloadEvent.Name = "pnlDownloadEvent"
        Me.pnlDownloadEvent.Size = New System.Drawing.Size(300, 146)
        Me.pnlDownloadEvent.TabIndex = 6
        '
        'frmEventFilesName
        '
        Me.frmEventFilesName.Controls.Add(Me.pnlFileNameEvent)
        Me.frmEventFilesName.Controls.Add(Me.cmbEventFileNameMode)
        Me.frmEventFilesName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmEventFilesName.Location = New System.Drawing.Point(2, 48)
        Me.frmEventFilesName.Name = "frmEventFilesName"
        Me.frmEventFilesName.Size = New System.Drawing.Size(296, 95)
        Me.frmEventFilesName.TabIndex = 7
        Me.frmEventFilesName.TabStop = False
        Me.frmEventFilesName.Text = "Modalità di assegnazione del nome ai file"
        '
        'pnlFileNameEvent
        '
        Me.pnlFileNameEvent.Controls.Add(Me.Label3)
        Me.pnlFileNameEvent.Controls.Add(Me.txtFileNameEvent)
        Me.pnlFileNameEvent.Location = New System.Drawing.Point(6, 45)
        Me.pnlFileNameEvent.Name = "pnlFileNameEvent"
        Me.pnlFileNameEvent.Size = New System.Drawing.Size(288, 44)
        Me.pnlFileNameEvent.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Nome del file:"
        '
        'txtFileNameEvent
        '
        Me.txtFileNameEvent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFileNameEvent.Location = New System.Drawing.Point(3, 23)
        Me.txtFileNameEvent.Name = "txtFileNameEvent"
        Me.txtFileNameEvent.Size = New System.Drawing.Size(281, 20)
        Me.txtFileNameEvent.TabIndex = 7
        '
        'cmbEventFileNameMode
        '
        Me.cmbEventFileNameMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEventFileNameMode.FormattingEnabled = True
        Me.cmbEventFileNameMode.Location = New System.Drawing.Point(9, 18)
        Me.cmbEventFileNameMode.Name = "cmbEventFileNameMode"
        Me.cmbEventFileNameMode.Size = New System.Drawing.Size(229, 21)
        Me.cmbEventFileNameMode.TabIndex = 5
        '
        'cmdSelectEventXLSDir
        '
        Me.cmdSelectEventXLSDir.Location = New System.Drawing.Point(248, 22)
        Me.cmdSelectEventXLSDir.Name = "cmdSelectEventXLSDir"
        Me.cmdSelectEventXLSDir.Size = New System.Drawing.Size(46, 20)
        Me.cmdSelectEventXLSDir.TabIndex = 6
        Me.cmdSelectEventXLSDir.Text = "....."
        Me.cmdSelectEventXLSDir.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(216, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Cartella di destinazione dei files dati:"
        '
        'txtDirEventFilesXLS
        '
        Me.txtDirEventFilesXLS.Location = New System.Drawing.Point(10, 22)
        Me.txtDirEventFilesXLS.Name = "txtDirEventFilesXLS"
        Me.txtDirEventFilesXLS.ReadOnly = True
        Me.txtDirEventFilesXLS.Size = New System.Drawing.Size(232, 20)
        Me.txtDirEventFilesXLS.TabIndex = 4
        '
        'chkEventDownload
        '
        Me.chkEventDownload.AutoSize = True
        Me.chkEventDownload.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEventDownload.Location = New System.Drawing.Point(6, 0)
        Me.chkEventDownload.Name = "chkEventDownload"
        Me.chkEventDownload.Size = New System.Drawing.Size(117, 17)
        Me.chkEventDownload.TabIndex = 5
        Me.chkEventDownload.Text = "Event download"
        Me.chkEventDownload.UseVisualStyleBackColor = True
        '
        'frmDownloadMode
        '
        Me.frmDownloadMode.Controls.Add(Me.optDownloadMode000)
        Me.frmDownloadMode.Controls.Add(Me.optDownloadMode001)
        Me.frmDownloadMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmDownloadMode.Location = New System.Drawing.Point(12, 254)
        Me.frmDownloadMode.Name = "frmDownloadMode"
        Me.frmDownloadMode.Size = New System.Drawing.Size(314, 72)
        Me.frmDownloadMode.TabIndex = 6
        Me.frmDownloadMode.TabStop = False
        Me.frmDownloadMode.Text = "Modalità di saricamento"
        '
        'optDownloadMode000
        '
        Me.optDownloadMode000.AutoSize = True
        Me.optDownloadMode000.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDownloadMode000.Location = New System.Drawing.Point(10, 20)
        Me.optDownloadMode000.Name = "optDownloadMode000"
        Me.optDownloadMode000.Size = New System.Drawing.Size(210, 17)
        Me.optDownloadMode000.TabIndex = 3
        Me.optDownloadMode000.TabStop = True
        Me.optDownloadMode000.Text = "Scarica tutto il contenuto della memoria"
        Me.optDownloadMode000.UseVisualStyleBackColor = True
        '
        'optDownloadMode001
        '
        Me.optDownloadMode001.AutoSize = True
        Me.optDownloadMode001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDownloadMode001.Location = New System.Drawing.Point(10, 43)
        Me.optDownloadMode001.Name = "optDownloadMode001"
        Me.optDownloadMode001.Size = New System.Drawing.Size(197, 17)
        Me.optDownloadMode001.TabIndex = 2
        Me.optDownloadMode001.TabStop = True
        Me.optDownloadMode001.Text = "Scarica solo per un periodo di tempo"
        Me.optDownloadMode001.UseVisualStyleBackColor = True
        '
        'frmDownloadPeriod
        '
        Me.frmDownloadPeriod.Controls.Add(Me.dtpDateEnd)
        Me.frmDownloadPeriod.Controls.Add(Me.dtpDateStart)
        Me.frmDownloadPeriod.Controls.Add(Me.Label6)
        Me.frmDownloadPeriod.Controls.Add(Me.Label5)
        Me.frmDownloadPeriod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmDownloadPeriod.Location = New System.Drawing.Point(338, 254)
        Me.frmDownloadPeriod.Name = "frmDownloadPeriod"
        Me.frmDownloadPeriod.Size = New System.Drawing.Size(314, 72)
        Me.frmDownloadPeriod.TabIndex = 7
        Me.frmDownloadPeriod.TabStop = False
        Me.frmDownloadPeriod.Text = "Indicare il periodo di tempo interessato"
        '
        'dtpDateEnd
        '
        Me.dtpDateEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDateEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDateEnd.Location = New System.Drawing.Point(187, 40)
        Me.dtpDateEnd.Name = "dtpDateEnd"
        Me.dtpDateEnd.ShowUpDown = True
        Me.dtpDateEnd.Size = New System.Drawing.Size(91, 20)
        Me.dtpDateEnd.TabIndex = 3
        '
        'dtpDateStart
        '
        Me.dtpDateStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDateStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDateStart.Location = New System.Drawing.Point(187, 13)
        Me.dtpDateStart.Name = "dtpDateStart"
        Me.dtpDateStart.ShowUpDown = True
        Me.dtpDateStart.Size = New System.Drawing.Size(91, 20)
        Me.dtpDateStart.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(109, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Data fine periodo:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(117, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Data inizio periodo:"
        '
        'FWFileDirManager
        '
        Me.AcceptButton = Me.cmdNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(664, 399)
        Me.Controls.Add(Me.frmDownloadEvent)
        Me.Controls.Add(Me.frmDownloadData)
        Me.Controls.Add(Me.frmDownloadPeriod)
        Me.Controls.Add(Me.frmDownloadMode)
        Me.Name = "FWFileDirManager"
        Me.Controls.SetChildIndex(Me.cmdDialogOK, 0)
        Me.Controls.SetChildIndex(Me.cmdDialogCancel, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.frmDownloadMode, 0)
        Me.Controls.SetChildIndex(Me.frmDownloadPeriod, 0)
        Me.Controls.SetChildIndex(Me.frmDownloadData, 0)
        Me.Controls.SetChildIndex(Me.frmDownloadEvent, 0)
        Me.frmDownloadData.ResumeLayout(False)
        Me.frmDownloadData.PerformLayout()
        Me.pnlServiceDataDownload.ResumeLayout(False)
        Me.pnlServiceDataDownload.PerformLayout()
        CType(Me.m_ServiceNumRecDataToRead, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDownloadData.ResumeLayout(False)
        Me.pnlDownloadData.PerformLayout()
        Me.frmDataFilesName.ResumeLayout(False)
        Me.pnlFileNameData.ResumeLayout(False)
        Me.pnlFileNameData.PerformLayout()
        Me.frmDownloadEvent.ResumeLayout(False)
        Me.frmDownloadEvent.PerformLayout()
        Me.pnlServiceEventDownload.ResumeLayout(False)
        Me.pnlServiceEventDownload.PerformLayout()
        CType(Me.m_ServiceNumRecEventToRead, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDownloadEvent.ResumeLayout(False)
        Me.pnlDownloadEvent.PerformLayout()
        Me.frmEventFilesName.ResumeLayout(False)
        Me.pnlFileNameEvent.ResumeLayout(False)
        Me.pnlFileNameEvent.PerformLayout()
        Me.frmDownloadMode.ResumeLayout(False)
        Me.frmDownloadMode.PerformLayout()
        Me.frmDownloadPeriod.ResumeLayout(False)
        Me.frmDownloadPeriod.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents frmDownloadData As System.Windows.Forms.GroupBox
    Friend WithEvents chkDataDownload As System.Windows.Forms.CheckBox
    Friend WithEvents frmDownloadEvent As System.Windows.Forms.GroupBox
    Friend WithEvents chkEventDownload As System.Windows.Forms.CheckBox
    Friend WithEvents frmDownloadMode As System.Windows.Forms.GroupBox
    Friend WithEvents optDownloadMode000 As System.Windows.Forms.RadioButton
    Friend WithEvents optDownloadMode001 As System.Windows.Forms.RadioButton
    Friend WithEvents frmDownloadPeriod As System.Windows.Forms.GroupBox
    Friend WithEvents dtpDateEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpDateStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pnlDownloadData As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdSelectDataXLSDir As System.Windows.Forms.Button
    Friend WithEvents txtDirDataFilesXLS As System.Windows.Forms.TextBox
    Friend WithEvents frmDataFilesName As System.Windows.Forms.GroupBox
    Friend WithEvents cmbDataFileNameMode As System.Windows.Forms.ComboBox
    Friend WithEvents pnlDownloadEvent As System.Windows.Forms.Panel
    Friend WithEvents frmEventFilesName As System.Windows.Forms.GroupBox
    Friend WithEvents cmbEventFileNameMode As System.Windows.Forms.ComboBox
    Friend WithEvents cmdSelectEventXLSDir As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDirEventFilesXLS As System.Windows.Forms.TextBox
    Friend WithEvents tbWarningEventDelete As System.Windows.Forms.TextBox
    Friend WithEvents tbWarningDataDelete As System.Windows.Forms.TextBox
    Friend WithEvents pnlFileNameData As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtFileNameData As System.Windows.Forms.TextBox
    Friend WithEvents pnlFileNameEvent As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtFileNameEvent As System.Windows.Forms.TextBox
    Friend WithEvents pnlServiceEventDownload As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblEventRefB As System.Windows.Forms.Label
    Friend WithEvents lblEventRefA As System.Windows.Forms.Label
    Friend WithEvents lblTotalEventInvalidRec As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents m_ServiceNumRecEventToRead As System.Windows.Forms.NumericUpDown
    Friend WithEvents pnlServiceDataDownload As System.Windows.Forms.Panel
    Friend WithEvents m_ServiceNumRecDataToRead As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblTotalDataInvalidRec As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblDataRefB As System.Windows.Forms.Label
    Friend WithEvents lblDataRefA As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label

End Class

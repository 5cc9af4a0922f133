' Collects an instrument's measurement records into a temporary binary file during a download,
' then turns them into an Excel workbook built from a template. Setting ProcessModeStatus to
' InProgress opens the binary writer. ProcessRecord appends raw record bytes, and setting any
' other status closes the writer; TerminateProcess then acts on the stored status. On Normal,
' ExportToXLS copies the template and loads one VMU_P sheet and one sheet per module through OLE
' DB adapters that share one connection; ConvertRecord fills the rows record by record and
' UpdateSheet writes them back before the binary file is deleted. Abort and error statuses only
' delete the binary file, and Suspend leaves it in place.
Imports System.Data.OleDb
Imports System.IO

Public Class CProcessMisure
    Implements IMemoryMap, IDownloadDB


#Region "Costanti private"

    ''' <summary>
    ''' A record is 116 16-bit words, so ProcessFileBinario reads 232 bytes at a time; byte 231, the
    ''' highest index ConvertRecord touches, is the last byte of a record this size.
    ''' </summary>
    Private Const WORD_RECORD_MISURE As Integer = 116
    Private Const FOLDER_BINARY_FILES As String = "BinaryMeasureEvent"

    ''' <summary>
    ''' Template workbooks copied to the destination as the new .XLS; m_UnitaIngFormat 0 picks
    ''' ModDat.dll, any other value ModDatFF.dll.
    ''' </summary>
    Private Const FileXLSBaseDatiMetriCentigradi As String = "ModDat.dll"
    Private Const FileXLSBaseDatiFeetFahrenheit As String = "ModDatFF.dll"
    Private Const XLSExt As String = ".XLS"
    Private Const BINExt As String = ".mem"

#End Region

#Region "Membri Privati"
    Private m_FileDestDatiXLS As String
    Private m_FileDestDatiBIN As String
    ''' <summary>
    ''' Stays NotStarted after the first constructor, so the setter's assertion holds when the
    ''' caller first sets InProgress.
    ''' </summary>
    Private m_ProcessModeStatus As ProcessMode = MelroNex.ProcessMode.NotStarted
    ''' <summary>
    ''' Open only between setting InProgress and the next status change; ProcessRecord needs it
    ''' open.
    ''' </summary>
    Private m_FileBinario As BinaryWriter
    Private m_FileInfo As CFileInfo

    Private m_UnitaIngFormat As Integer


    ''' <summary>
    ''' One connection serves every adapter and command; ExportToXLS opens it before InitSheet and
    ''' closes it after UpdateSheet.
    ''' </summary>
    Private m_FileXLSConnection As New OleDb.OleDbConnection

    Private m_AdapterVMUP As OleDbDataAdapter
    Private m_DataSetVMUP As DataSet


    ''' <summary>
    ''' Bounds of 15 give 16 slots. ConvertRecord uses indices 0 to 14 and InitSheetVMUS fills 0 to
    ''' MAX_MODULE - 1, so MAX_MODULE must be at least 15.
    ''' </summary>
    Private m_AdapterVMUS(15) As OleDbDataAdapter
    Private m_DataSetVMUS(15) As DataSet

    ''' <summary>
    ''' Format string whose {0} receives the 1-based module number.
    ''' </summary>
    Private BaseSheetVMUSName As String = CTortalorClassGlobal.ResourcesString("tmSheetNameModulo")


#End Region

#Region "Costruttori classe e Distruttori"

    ''' <summary>
    ''' Builds the workbook path in fdm.DirDataFilesXLS and a temporary binary path under the user's
    ''' local application data folder, creating both folders when missing. Unlike the other
    ''' constructor, it leaves the status at NotStarted.
    ''' </summary>
    Public Sub New(ByVal fdm As CFileDirManager, ByVal bGruppoSingolo As Boolean, ByVal nomeGruppo As String, ByVal unitaIngFormat As Integer, ByVal fi As CFileInfo)
        MyBase.New()
        m_UnitaIngFormat = unitaIngFormat
        m_FileInfo = fi
        Dim strNomeGruppo As String
        Dim strDirFileBinari As String
        Dim strDate As String
        Dim strTime As String

        If nomeGruppo = "" Then
            ' With no group name, the name is built from the network address padded to two digits,
            ' e.g. address 5 gives 05.
            strNomeGruppo = String.Format(CTortalorClassGlobal.ResourcesString("tmBaseNomeGruppo"), fi.NetworkAdd.ToString("00"))
        Else
            strNomeGruppo = nomeGruppo
        End If
        strDate = CTortalorClassGlobal.GetDateForFileName(Microsoft.VisualBasic.Now.ToShortDateString)
        strTime = CTortalorClassGlobal.GetDateForFileName(Microsoft.VisualBasic.Now.ToLongTimeString)

        If bGruppoSingolo Then
            ' With DataFileNameMode 1, a single group writes straight to the user's chosen file
            ' name; otherwise the name is built from group and date.
            If fdm.DataFileNameMode = 1 Then
                m_FileDestDatiXLS = fdm.FileNameData
            Else
                m_FileDestDatiXLS = String.Format(CTortalorClassGlobal.ResourcesString("tmBaseNomeFileDati"), strNomeGruppo, strDate)
            End If
        Else
            If fdm.DataFileNameMode = 1 Then
                ' The stripped name is stored back into fdm, so objects built later from the same
                ' fdm see it already without its extension. For example, Plant.xls becomes
                ' Plant_<group>_<date> and then gets .XLS below.
                fdm.FileNameData = System.IO.Path.GetFileNameWithoutExtension(fdm.FileNameData)
                m_FileDestDatiXLS = String.Format("{0}_{1}_{2}", fdm.FileNameData, strNomeGruppo, strDate)
            Else
                m_FileDestDatiXLS = String.Format(CTortalorClassGlobal.ResourcesString("tmBaseNomeFileDati"), strNomeGruppo, strDate)
            End If
        End If

        ' Only a name with no extension gets .XLS; any other extension is kept as given.
        If System.IO.Path.GetExtension(m_FileDestDatiXLS) = "" Then
            m_FileDestDatiXLS &= XLSExt
        End If

        ' The binary name uses the data-file format with date and time in place of group and date,
        ' plus the network address. Downloads from different instruments or in different seconds
        ' therefore get separate files.
        m_FileDestDatiBIN = String.Format(CTortalorClassGlobal.ResourcesString("tmBaseNomeFileDati"), strDate, strTime) & "_" & fi.NetworkAdd.ToString


        m_FileDestDatiBIN &= BINExt

        If System.IO.Directory.Exists(fdm.DirDataFilesXLS) = False Then
            System.IO.Directory.CreateDirectory(fdm.DirDataFilesXLS)
        End If

        m_FileDestDatiXLS = System.IO.Path.Combine(fdm.DirDataFilesXLS, m_FileDestDatiXLS)


        strDirFileBinari = System.IO.Path.Combine(System.Windows.Forms.Application.LocalUserAppDataPath, FOLDER_BINARY_FILES)
        If System.IO.Directory.Exists(strDirFileBinari) = False Then
            System.IO.Directory.CreateDirectory(strDirFileBinari)
        End If

        m_FileDestDatiBIN = System.IO.Path.Combine(strDirFileBinari, m_FileDestDatiBIN)


        System.Diagnostics.Trace.WriteLine("Nome file binario misure:" & m_FileDestDatiBIN)
        System.Diagnostics.Trace.WriteLine("Nome del file misure:" & m_FileDestDatiXLS)

        ' ExportToXLS copies with File.Copy, which does not overwrite, so an existing workbook has
        ' to be removed first; this check runs only when fdm.DataDownload is set.
        If fdm.DataDownload And System.IO.File.Exists(m_FileDestDatiXLS) Then
            If (MsgBox(String.Format(CTortalorClassGlobal.ResourcesString("tmDataFileAlreadyExist"), m_FileDestDatiXLS), _
              MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.No) Then
                ' Declining takes this file out of the download: the caller skips it, and the
                ' instrument keeps its records.
                fi.DownloadRecInterval = False
                Exit Sub
            Else
                System.IO.File.Delete(m_FileDestDatiXLS)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Converts an existing binary file. The status starts as Normal, so TerminateProcess goes
    ''' straight to EndProcess, which exports and then deletes PathBinaryFile.
    ''' </summary>
    Public Sub New(ByVal PathBinaryFile As String, ByVal PathExcelFIle As String, ByVal unitaIngFormat As Integer)
        MyBase.New()
        m_UnitaIngFormat = unitaIngFormat
        m_FileDestDatiBIN = PathBinaryFile
        m_FileDestDatiXLS = PathExcelFIle
        If System.IO.Path.GetExtension(m_FileDestDatiXLS) = "" Then
            m_FileDestDatiXLS &= XLSExt
        End If

        System.Diagnostics.Trace.WriteLine("Nome file binario misure:" & m_FileDestDatiBIN)
        System.Diagnostics.Trace.WriteLine("Nome del file misure:" & m_FileDestDatiXLS)

        If System.IO.File.Exists(m_FileDestDatiXLS) Then
            If (MsgBox(String.Format(CTortalorClassGlobal.ResourcesString("tmDataFileAlreadyExist"), m_FileDestDatiXLS), _
              MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.No) Then
                ' Declining returns before the status is set, so it stays NotStarted and
                ' TerminateProcess does nothing.
                Exit Sub
            Else
                System.IO.File.Delete(m_FileDestDatiXLS)
            End If
        End If
        m_ProcessModeStatus = MelroNex.ProcessMode.Normal
    End Sub

#End Region

#Region "Metodi Pubblici"

    ''' <summary>
    ''' Both paths overwrite the fields, and UpdateSheet's progress text uses the new workbook path.
    ''' If the template is missing, a message is shown and the method returns before any workbook is
    ''' opened.
    ''' </summary>
    Public Sub ExportToXLS(ByVal BinarySource As String, ByVal XLSDestination As String)
        Trace.WriteLine(String.Format("Inizio ExportToXLS({0},{1})", BinarySource, XLSDestination))

        m_FileDestDatiBIN = BinarySource
        m_FileDestDatiXLS = XLSDestination

        Trace.WriteLine("Creazione e apertura del file Excel:" & m_FileDestDatiXLS)

        If m_UnitaIngFormat = 0 Then
            If System.IO.File.Exists(System.IO.Path.Combine(My.Application.CurrentCultureFilePath, FileXLSBaseDatiMetriCentigradi)) Then
                System.IO.File.Copy(System.IO.Path.Combine(My.Application.CurrentCultureFilePath, FileXLSBaseDatiMetriCentigradi), m_FileDestDatiXLS)
            Else
                MsgBox(String.Format(CTortalorClassGlobal.ResourcesString("tmNoSystemFileForNew"), FileXLSBaseDatiMetriCentigradi), _
                MsgBoxStyle.Critical)
                Exit Sub
            End If
        Else
            If System.IO.File.Exists(System.IO.Path.Combine(My.Application.CurrentCultureFilePath, FileXLSBaseDatiFeetFahrenheit)) Then
                System.IO.File.Copy(System.IO.Path.Combine(My.Application.CurrentCultureFilePath, FileXLSBaseDatiFeetFahrenheit), m_FileDestDatiXLS)
            Else
                MsgBox(String.Format(CTortalorClassGlobal.ResourcesString("tmNoSystemFileForNew"), FileXLSBaseDatiFeetFahrenheit), _
                MsgBoxStyle.Critical)
                Exit Sub
            End If
        End If


        ' HDR=NO makes Jet treat the first row as data and name the columns F1, F2 and so on,
        ' which the SQL below relies on. The Jet 4.0 provider is available only to 32-bit
        ' processes.
        m_FileXLSConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_FileDestDatiXLS & _
        ";Extended Properties=""Excel 8.0;HDR=NO;"""
        m_FileXLSConnection.Open()

        ' Exceptions from opening the connection or loading the sheets are not caught here and
        ' reach the caller; only ProcessFileBinario's are turned into ExportError.
        InitSheet()


        Try
            ProcessFileBinario()
        Catch ex As Exception
            Trace.WriteLine("Eccezione in CProcessMisure::ProcessFileBinario()")
            Trace.WriteLine(ex.Message)
            ' Assigning the property, not the field, runs its setter, which closes the binary
            ' writer and sets m_FileInfo.DownloadOrConvertError.
            ProcessModeStatus = ProcessMode.ExportError
        Finally
            ' Runs even after a conversion failure, so rows converted before it are still written
            ' to the workbook.
            UpdateSheet()
            m_FileXLSConnection.Close()
        End Try

        Trace.WriteLine("Fine ExportToXLS()")
    End Sub

    Private Sub InitSheet()
        InitSheetVMUP()
        InitSheetVMUS()
    End Sub

    Private Sub InitSheetVMUP()
        Dim sSQLSelectCommand As String
        Dim sSQLInsertCommand As String
        Dim sSQLUpdateCommand As String

        sSQLSelectCommand = _
                String.Format("Select * From [{0}]", CTortalorClassGlobal.ResourcesString("tmSheetNameVMU_M_VMU_P"))


        ' OLE DB binds parameters by position to the ? marks, so the Parameters.Add order below
        ' must stay F1 to F10.
        sSQLInsertCommand = _
        String.Format("INSERT INTO [{0}] (F1, F2, F3, F4, F5, F6, F7, F8, F9, F10) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", CTortalorClassGlobal.ResourcesString("tmSheetNameVMU_M_VMU_P"))

        ' The template's placeholder row holds ##### in F1. The adapter sends this UPDATE for the
        ' reused placeholder DataRow, overwriting that sheet row, and sends the INSERT for rows
        ' added after it.
        sSQLUpdateCommand = _
        String.Format("UPDATE [{0}] SET F1 = ?, F2 = ?, F3 = ?, F4 = ?, F5 = ?, F6 = ?, F7 = ?, F8 = ?, F9 = ?, F10 = ? WHERE F1 = '#####'", CTortalorClassGlobal.ResourcesString("tmSheetNameVMU_M_VMU_P"))

        'Creazione data adapter e dataset per il recupero del foglio
        m_AdapterVMUP = New OleDbDataAdapter(sSQLSelectCommand, m_FileXLSConnection)
        m_DataSetVMUP = New DataSet()
        ' Fill loads every sheet row as Unchanged. ConvertRecord reads the last row, so the sheet
        ' must hold at least one.
        m_AdapterVMUP.Fill(m_DataSetVMUP)

        'Creazione e associazione degli oleDbCommand di UPDATE e INSERT
        m_AdapterVMUP.InsertCommand = _
        New OleDbCommand(sSQLInsertCommand, m_FileXLSConnection)

        m_AdapterVMUP.InsertCommand.Parameters.Add("F1", OleDbType.Variant).SourceColumn = "F1"
        m_AdapterVMUP.InsertCommand.Parameters.Add("F2", OleDbType.Variant).SourceColumn = "F2"
        m_AdapterVMUP.InsertCommand.Parameters.Add("F3", OleDbType.Variant).SourceColumn = "F3"
        m_AdapterVMUP.InsertCommand.Parameters.Add("F4", OleDbType.Variant).SourceColumn = "F4"
        m_AdapterVMUP.InsertCommand.Parameters.Add("F5", OleDbType.Variant).SourceColumn = "F5"
        m_AdapterVMUP.InsertCommand.Parameters.Add("F6", OleDbType.Variant).SourceColumn = "F6"
        m_AdapterVMUP.InsertCommand.Parameters.Add("F7", OleDbType.Variant).SourceColumn = "F7"
        m_AdapterVMUP.InsertCommand.Parameters.Add("F8", OleDbType.Variant).SourceColumn = "F8"
        m_AdapterVMUP.InsertCommand.Parameters.Add("F9", OleDbType.Variant).SourceColumn = "F9"
        m_AdapterVMUP.InsertCommand.Parameters.Add("F10", OleDbType.Variant).SourceColumn = "F10"

        m_AdapterVMUP.UpdateCommand = _
         New OleDbCommand(sSQLUpdateCommand, m_FileXLSConnection)

        m_AdapterVMUP.UpdateCommand.Parameters.Add("F1", OleDbType.Variant).SourceColumn = "F1"
        m_AdapterVMUP.UpdateCommand.Parameters.Add("F2", OleDbType.Variant).SourceColumn = "F2"
        m_AdapterVMUP.UpdateCommand.Parameters.Add("F3", OleDbType.Variant).SourceColumn = "F3"
        m_AdapterVMUP.UpdateCommand.Parameters.Add("F4", OleDbType.Variant).SourceColumn = "F4"
        m_AdapterVMUP.UpdateCommand.Parameters.Add("F5", OleDbType.Variant).SourceColumn = "F5"
        m_AdapterVMUP.UpdateCommand.Parameters.Add("F6", OleDbType.Variant).SourceColumn = "F6"
        m_AdapterVMUP.UpdateCommand.Parameters.Add("F7", OleDbType.Variant).SourceColumn = "F7"
        m_AdapterVMUP.UpdateCommand.Parameters.Add("F8", OleDbType.Variant).SourceColumn = "F8"
        m_AdapterVMUP.UpdateCommand.Parameters.Add("F9", OleDbType.Variant).SourceColumn = "F9"
        m_AdapterVMUP.UpdateCommand.Parameters.Add("F10", OleDbType.Variant).SourceColumn = "F10"
    End Sub

    Private Sub InitSheetVMUS()
        Dim sSQLSelectCommand As String
        Dim sSQLInsertCommand As String
        Dim sSQLUpdateCommand As String
        Dim intIndex As Integer

        For intIndex = 0 To CMelroNexConst.MAX_MODULE - 1

            ' Sheets are numbered from 1, so index 0 opens the sheet for module 1.
            Dim sSheetName As String = String.Format(BaseSheetVMUSName, (intIndex + 1).ToString("#0"))
            sSQLSelectCommand = _
                   String.Format("Select * From [{0}]", sSheetName)

            sSQLInsertCommand = _
            String.Format("INSERT INTO [{0}] (F1, F2, F3, F4, F5, F6, F7, F8) VALUES (?, ?, ?, ?, ?, ?, ?, ?)", sSheetName)

            ' Same placeholder scheme as the VMU_P sheet, with eight positional parameters.
            sSQLUpdateCommand = _
            String.Format("UPDATE [{0}] SET F1 = ?, F2 = ?, F3 = ?, F4 = ?, F5 = ?, F6 = ?, F7 = ?, F8 = ? WHERE F1 = '#####'", sSheetName)

            'Creazione data adapter e dataset per il recupero del foglio
            m_AdapterVMUS(intIndex) = New OleDbDataAdapter(sSQLSelectCommand, m_FileXLSConnection)
            m_DataSetVMUS(intIndex) = New DataSet()
            m_AdapterVMUS(intIndex).Fill(m_DataSetVMUS(intIndex))

            'Creazione e associazione degli oleDbCommand di UPDATE e INSERT
            m_AdapterVMUS(intIndex).InsertCommand = _
            New OleDbCommand(sSQLInsertCommand, m_FileXLSConnection)

            m_AdapterVMUS(intIndex).InsertCommand.Parameters.Add("F1", OleDbType.Variant).SourceColumn = "F1"
            m_AdapterVMUS(intIndex).InsertCommand.Parameters.Add("F2", OleDbType.Variant).SourceColumn = "F2"
            m_AdapterVMUS(intIndex).InsertCommand.Parameters.Add("F3", OleDbType.Variant).SourceColumn = "F3"
            m_AdapterVMUS(intIndex).InsertCommand.Parameters.Add("F4", OleDbType.Variant).SourceColumn = "F4"
            m_AdapterVMUS(intIndex).InsertCommand.Parameters.Add("F5", OleDbType.Variant).SourceColumn = "F5"
            m_AdapterVMUS(intIndex).InsertCommand.Parameters.Add("F6", OleDbType.Variant).SourceColumn = "F6"
            m_AdapterVMUS(intIndex).InsertCommand.Parameters.Add("F7", OleDbType.Variant).SourceColumn = "F7"
            m_AdapterVMUS(intIndex).InsertCommand.Parameters.Add("F8", OleDbType.Variant).SourceColumn = "F8"

            m_AdapterVMUS(intIndex).UpdateCommand = _
             New OleDbCommand(sSQLUpdateCommand, m_FileXLSConnection)

            m_AdapterVMUS(intIndex).UpdateCommand.Parameters.Add("F1", OleDbType.Variant).SourceColumn = "F1"
            m_AdapterVMUS(intIndex).UpdateCommand.Parameters.Add("F2", OleDbType.Variant).SourceColumn = "F2"
            m_AdapterVMUS(intIndex).UpdateCommand.Parameters.Add("F3", OleDbType.Variant).SourceColumn = "F3"
            m_AdapterVMUS(intIndex).UpdateCommand.Parameters.Add("F4", OleDbType.Variant).SourceColumn = "F4"
            m_AdapterVMUS(intIndex).UpdateCommand.Parameters.Add("F5", OleDbType.Variant).SourceColumn = "F5"
            m_AdapterVMUS(intIndex).UpdateCommand.Parameters.Add("F6", OleDbType.Variant).SourceColumn = "F6"
            m_AdapterVMUS(intIndex).UpdateCommand.Parameters.Add("F7", OleDbType.Variant).SourceColumn = "F7"
            m_AdapterVMUS(intIndex).UpdateCommand.Parameters.Add("F8", OleDbType.Variant).SourceColumn = "F8"



        Next intIndex

    End Sub

    Private Sub UpdateSheet()
        Dim intPasoElaborato As Integer
        If Not m_OperationTotalStepCallBack Is Nothing Then
            ' Announces MAX_MODULE + 1 steps: one for the VMU_P sheet and one per module sheet,
            ' matched by the increments below.
            m_OperationTotalStepCallBack(0, CMelroNexConst.MAX_MODULE + 1, CTortalorClassGlobal.ResourcesString("tmConvertDataDB"))
        End If

        intPasoElaborato = 0
        ' Writes only changed and added rows back to the workbook, through the commands set in
        ' InitSheetVMUP.
        m_AdapterVMUP.Update(m_DataSetVMUP)


        If Not m_OperationCurrentStepCallBack Is Nothing Then
            intPasoElaborato += 1
            m_OperationCurrentStepCallBack(intPasoElaborato, String.Format(CTortalorClassGlobal.ResourcesString("tmExportInProgress"), CTortalorClassGlobal.PathCompress(m_FileDestDatiXLS, 60)))
        End If

        For intIndex As Integer = 0 To CMelroNexConst.MAX_MODULE - 1
            m_AdapterVMUS(intIndex).Update(m_DataSetVMUS(intIndex))

            If Not m_OperationCurrentStepCallBack Is Nothing Then
                intPasoElaborato += 1
                m_OperationCurrentStepCallBack(intPasoElaborato, String.Format(CTortalorClassGlobal.ResourcesString("tmExportInProgress"), CTortalorClassGlobal.PathCompress(m_FileDestDatiXLS, 60)))
            End If
        Next
    End Sub

    Private Sub ProcessFileBinario()
        Trace.WriteLine("Inizio CProcessMisure::ProcessFileBinario()")
        Dim BinaryReader As BinaryReader
        Dim FileStream As FileStream
        Dim wSizeFile As Short
        Dim wMisureRecord As Short

        ' The writer must already be closed, which setting any non-InProgress status does through
        ' CloseProcess.
        FileStream = File.Open(m_FileDestDatiBIN, FileMode.Open, FileAccess.Read)

        BinaryReader = New BinaryReader(FileStream)

        wSizeFile = WORD_RECORD_MISURE * 2
        ' Integer division drops a trailing partial record; for example, 2330 bytes give 10
        ' records and 10 leftover bytes. The count is a Short, so the file may hold at most 32767
        ' records.
        wMisureRecord = FileStream.Length \ wSizeFile

        If Not m_OperationTotalStepCallBack Is Nothing Then
            m_OperationTotalStepCallBack(1, wMisureRecord, CTortalorClassGlobal.ResourcesString("tmConvertDataDB"))
        End If
        Try
            For intCount As Integer = 0 To wMisureRecord - 1
                If Not m_OperationCurrentStepCallBack Is Nothing Then
                    m_OperationCurrentStepCallBack(intCount + 1, String.Format(CTortalorClassGlobal.ResourcesString("tfConvertMeasureInProgress"), String.Format("{0:D}\{1:D}", intCount + 1, wMisureRecord)))
                End If
                ConvertRecord(BinaryReader.ReadBytes(wSizeFile))
            Next
        Finally
            ' Closing the reader also closes the FileStream and releases the file, so EndProcess
            ' can delete it.
            BinaryReader.Close()
        End Try
        System.Diagnostics.Trace.WriteLine("Fine CProcessMisure::ProcessFileBinario()")
    End Sub


    ''' <summary>
    ''' Turns one 232-byte record into one row on the VMU_P sheet and one row on each of the 15
    ''' module sheets. Bytes 10 to 21 hold values written for every record, and device slot n, from
    ''' 1 to 15, starts at byte n*14+8.
    ''' </summary>
    Private Sub ConvertRecord(ByVal ab() As Byte)
        Dim nOffset As Integer
        Dim nDispos As Integer
        Dim wIdDisp As Integer


        Dim dataRecord As CDateTimeHeader
        Dim Data As String
        Dim sOra As String


        dataRecord = New CDateTimeHeader(ab)
        Data = dataRecord.DataRecord.ToString()


        sOra = dataRecord.TimeRecord.ToString

        'Ciclo per la ricerca della PREL
        For nDispos = 1 To 15
            'Offset del dispositivo corrente
            nOffset = nDispos * 7 * 2 + 8

            'identificatore  del dispositivo
            wIdDisp = CTortalorClassGlobal.MakeShort(ab(nOffset), _
                            ab(nOffset + 1))

            ' Slot 1 starts at byte 22 and slot 15 at byte 218. If no slot matches, the loop ends
            ' with nOffset and wIdDisp from slot 15; that value fails the IsVMU_P check below, so
            ' F7 to F10 get the not-available text.
            If (CVmuXModule.IsVMU_P(wIdDisp)) Then
                Exit For
            End If
        Next

        ' Accedo allo schema del foglio della PREL
        Dim schemaRowPREL As DataRow

        ' Reuses the sheet's last row while it still holds the ##### placeholder; once that row
        ' carries data, each record adds a new row.
        schemaRowPREL = m_DataSetVMUP.Tables(0).Rows(m_DataSetVMUP.Tables(0).Rows.Count - 1)
        If schemaRowPREL("F1").ToString() <> "#####" Then
            schemaRowPREL = m_DataSetVMUP.Tables(0).NewRow
            m_DataSetVMUP.Tables(0).Rows.Add(schemaRowPREL)
        End If


        schemaRowPREL("F1") = Data
        schemaRowPREL("F2") = sOra
        ' Header values are scaled by 10, so a raw 253 in bytes 10 and 11 gives 25.3.
        schemaRowPREL("F3") = ConvDato(ab(10), ab(11), 10)

        schemaRowPREL("F4") = ConvDato(ab(12), ab(13), 10)

        schemaRowPREL("F5") = ConvDato(ab(14), ab(15), 10)

        schemaRowPREL("F6") = ((CTortalorClassGlobal.MakeDWord( _
                                            CTortalorClassGlobal.MakeUShort(ab(18), ab(19)), _
                                            CTortalorClassGlobal.MakeUShort(ab(20), ab(21))) / 10).ToString) ' SMPP

        ' F6 holds the signed 32-bit value from bytes 18 to 21, in BitConverter's byte order,
        ' divided by 10; for example, 123456 gives 12345.6.
        schemaRowPREL("F6") = ((BitConverter.ToInt32(ab, 18) / 10).ToString) ' SMPP

        If CVmuXModule.IsVMU_P(wIdDisp) Then

            schemaRowPREL("F7") = ConvDato(ab(nOffset + 2), ab(nOffset + 3), 10)

            schemaRowPREL("F8") = ConvDato(ab(nOffset + 4), ab(nOffset + 5), 10)

            ' Scaled by 1000, so a raw 253 gives 0.253.
            schemaRowPREL("F9") = ConvDato(ab(nOffset + 6), ab(nOffset + 7), 1000)

            schemaRowPREL("F10") = ConvDato(ab(nOffset + 8), ab(nOffset + 9), 10)
        Else
            schemaRowPREL("F7") = CTortalorClassGlobal.ResourcesString("tmDatoNonDisponibile")
            schemaRowPREL("F8") = CTortalorClassGlobal.ResourcesString("tmDatoNonDisponibile")
            schemaRowPREL("F9") = CTortalorClassGlobal.ResourcesString("tmDatoNonDisponibile")
            schemaRowPREL("F10") = CTortalorClassGlobal.ResourcesString("tmDatoNonDisponibile")
        End If

        For nDispos = 1 To 15
            'Offset del dispositivo corrente
            nOffset = nDispos * 7 * 2 + 8

            wIdDisp = CTortalorClassGlobal.MakeShort(ab(nOffset), ab(nOffset + 1))

            Dim schemaRow As DataRow

            ' Slot nDispos fills the sheet at index nDispos - 1, so slot 1 goes to the sheet for
            ' module 1.
            schemaRow = m_DataSetVMUS(nDispos - 1).Tables(0).Rows(m_DataSetVMUS(nDispos - 1).Tables(0).Rows.Count - 1)

            If schemaRow("F1").ToString() <> "#####" Then
                schemaRow = m_DataSetVMUS(nDispos - 1).Tables(0).NewRow
                m_DataSetVMUS(nDispos - 1).Tables(0).Rows.Add(schemaRow)
            End If

            schemaRow("F1") = Data
            schemaRow("F2") = sOra

            ' A slot holding a VMU_S device gets F3 = 1 and its readings. Any other slot still
            ' gets a row of zeros, so every module sheet gains one row per record.
            If CVmuXModule.IsVMU_S(wIdDisp) Then
                schemaRow("F3") = "1"

                schemaRow("F4") = ((CTortalorClassGlobal.MakeDWord( _
                                                    CTortalorClassGlobal.MakeUShort(ab(nOffset + 10), ab(nOffset + 11)), _
                                                    CTortalorClassGlobal.MakeUShort(ab(nOffset + 12), ab(nOffset + 13))) / 10).ToString) ' SCAR

                ' Read from bytes nOffset+10 to nOffset+13; for slot 15 that is bytes 228 to 231,
                ' the end of the record.
                schemaRow("F4") = ((System.BitConverter.ToInt32(ab, nOffset + 10) / 10).ToString) ' SCAR 

                ' Readings are taken from the slot in reverse order, F5 from bytes 8-9 down to F8
                ' from bytes 2-3, with F6 and F7 scaled by 100.
                schemaRow("F5") = ConvDato(ab(nOffset + 8), ab(nOffset + 9), 10)

                schemaRow("F6") = ConvDato(ab(nOffset + 6), ab(nOffset + 7), 100)

                schemaRow("F7") = ConvDato(ab(nOffset + 4), ab(nOffset + 5), 100)

                schemaRow("F8") = ConvDato(ab(nOffset + 2), ab(nOffset + 3), 10)
            Else
                schemaRow("F3") = "0"
                schemaRow("F4") = "0"
                schemaRow("F5") = "0"
                schemaRow("F6") = "0"
                schemaRow("F7") = "0"
                schemaRow("F8") = "0"
            End If

        Next

    End Sub

    ''' <summary>
    ''' Reads a signed 16-bit value from bb and bh and maps the top three values to status texts:
    ''' 32767 not available, 32766 over range, 32765 under range. Any other value is divided by div
    ''' and formatted in the current culture, e.g. -45 with div 10 gives -4.5.
    ''' </summary>
    Private Function ConvDato(ByVal bb As Byte, ByVal bh As Byte, ByVal div As Integer) As String
        Dim i As Short
        i = CTortalorClassGlobal.MakeShort(bb, bh)
        If (i = 32767) Then
            Return CTortalorClassGlobal.ResourcesString("tmDatoNonDisponibile")
        ElseIf (i = 32766) Then
            Return CTortalorClassGlobal.ResourcesString("tmOverRange")
        ElseIf (i = 32765) Then
            Return CTortalorClassGlobal.ResourcesString("tmUnderRange")
        Else
            Return ((i / div).ToString())
        End If
    End Function


#End Region

#Region "Proprietà pubbliche"

    ''' <summary>
    ''' Both stay Nothing until SetOperationCallBack is called, and every progress call checks for
    ''' that.
    ''' </summary>
    Private m_OperationTotalStepCallBack As OperationTotalStepCallBack = Nothing
    Private m_OperationCurrentStepCallBack As OperationCurrentStepCallBack = Nothing
#End Region

#Region "Interfaccia IDownloadDB"
    Public Sub SetOperationCallBack(ByVal OperationTotalStep As OperationTotalStepCallBack, _
                                    ByVal OperationCurrentStep As OperationCurrentStepCallBack) _
                                    Implements IDownloadDB.SetOperationCallBack
        m_OperationTotalStepCallBack = OperationTotalStep
        m_OperationCurrentStepCallBack = OperationCurrentStep
    End Sub


    Public Function FileInfo() As CFileInfo Implements IDownloadDB.FileInfo
        Return m_FileInfo
    End Function


    ''' <summary>
    ''' Appends the bytes as given. OpenProcess must have run, and ProcessFileBinario expects the
    ''' stream to be whole 232-byte records in order.
    ''' </summary>
    Public Sub ProcessRecord(ByVal ab() As Byte) Implements IDownloadDB.ProcessRecord
        m_FileBinario.Write(ab)
    End Sub

    Public Property ProcessModeStatus() As ProcessMode Implements IDownloadDB.ProcessModeStatus
        Get
            Return m_ProcessModeStatus
        End Get

        Set(ByVal value As ProcessMode)
            ' InProgress creates the binary file; every other value closes the writer, flushing it
            ' before TerminateProcess exports.
            Select Case value
                Case ProcessMode.InProgress
                    ' Only a fresh object may start; starting again would truncate the binary file
                    ' through FileMode.Create.
                    System.Diagnostics.Trace.Assert(m_ProcessModeStatus = ProcessMode.NotStarted, _
                                                "Inizializzazione non valida in CProcessVariable")
                    OpenProcess()

                Case Else
                    CloseProcess()
            End Select

            ' These three statuses mark the file info as failed. The final status must be set
            ' before TerminateProcess, which branches on it.
            If value = ProcessMode.DownloadCommError Or value = ProcessMode.ExportError Or value = ProcessMode.Abort Then
                m_FileInfo.DownloadOrConvertError = True
            End If


            m_ProcessModeStatus = value
        End Set
    End Property
    ''' <summary>
    ''' InProgress matches no branch, so nothing happens while a download is still open.
    ''' </summary>
    Public Sub TerminateProcess() Implements IDownloadDB.TerminateProcess
        If m_ProcessModeStatus = ProcessMode.NotStarted Then
            Return
        ElseIf m_ProcessModeStatus = ProcessMode.Normal Then
            EndProcess()
        ElseIf m_ProcessModeStatus = ProcessMode.Abort Then
            AbortProcess()
        ElseIf m_ProcessModeStatus = ProcessMode.Suspend Then
            ' Only logs, so the binary file stays in the local application data folder.
            SuspendProcess()
        ElseIf m_ProcessModeStatus = ProcessMode.DownloadCommError Or m_ProcessModeStatus = ProcessMode.ExportError Then
            AbortProcess()
        End If
    End Sub
#End Region

#Region "Routine private implementazione funzionalità CProcessMisure"
    Private Sub OpenProcess()
        Dim fs As FileStream
        ' FileMode.Create truncates any existing file of the same name.
        fs = File.Open(m_FileDestDatiBIN, FileMode.Create, FileAccess.Write)
        m_FileBinario = New BinaryWriter(fs)
    End Sub
    Private Sub CloseProcess()
        If Not (m_FileBinario Is Nothing) Then
            m_FileBinario.Close()
        End If
    End Sub

    Private Sub EndProcess()
        Trace.WriteLine("Inizio EndProcess")
        ExportToXLS(m_FileDestDatiBIN, m_FileDestDatiXLS)
        ' Runs once the export returns, whether or not conversion set ExportError.
        File.Delete(m_FileDestDatiBIN)
        Trace.WriteLine("Fine EndProcess")
    End Sub

    Private Sub AbortProcess()
        Trace.WriteLine("Inizio AbortProcess")
        File.Delete(m_FileDestDatiBIN)
        Trace.WriteLine("Fine AbortProcess")
    End Sub
    Private Sub SuspendProcess()
        Trace.WriteLine("Inizio SuspendProcess")
        Trace.WriteLine("Fine SuspendProcess")
    End Sub

#End Region

    Public Sub Add(ByVal ListMemoryMap As System.Collections.Generic.List(Of CMemoryMap), ByVal ibi As CInstrBaseInfo, ByVal ReadWriteMode As MemoryMapReadWrite) Implements IMemoryMap.Add

    End Sub

    Public Sub FillMap() Implements IMemoryMap.FillMap

    End Sub

    Public Sub GetMap() Implements IMemoryMap.GetMap

    End Sub
End Class

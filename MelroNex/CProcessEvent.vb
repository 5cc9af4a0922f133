' Collects an instrument's event records into a temporary binary file during a download, then
' turns them into an Excel workbook with one sheet per event kind. The first constructor builds
' the workbook and binary file names and asks before replacing an existing workbook; the second
' wraps an existing binary file for conversion only. Setting ProcessModeStatus to InProgress opens
' the binary writer, ProcessRecord appends raw records, and setting any other status closes it.
' TerminateProcess then exports, deletes or keeps the binary file according to that status. Export
' copies a template workbook, loads each sheet through Jet OLE DB, turns each 22-byte record of a
' known type into a row, and writes the rows back through the adapters.
Imports MelroNex.CTortalorClassGlobal
Imports System.Data.OleDb
Imports System.IO

Public Class CProcessEvent
    Implements IMemoryMap
    Implements IDownloadDB

    ''' <summary>
    ''' Record length in 16-bit words: ProcessFileBinario reads 11 × 2 = 22 bytes per event, and
    ''' ConvertRecord reads offsets up to 21.
    ''' </summary>
    Private Const WORD_RECORD_EVENTI As Short = 11
    Private Const FOLDER_BINARY_FILES As String = "BinaryMeasureEvent"
    ''' <summary>
    ''' Template copied from the current culture folder to create the exported workbook; ExportToXLS
    ''' stops with a message when it is absent.
    ''' </summary>
    Private Const FileXLSBaseEventi As String = "ModEven.dll"
    Private Const XLSExt As String = ".XLS"
    ''' <summary>
    ''' Extension of the temporary binary file that holds raw records between the download and the
    ''' export.
    ''' </summary>
    Private Const BINExt As String = ".mem"

    ''' <summary>
    ''' Full path of the workbook; both constructors add .XLS when the name has no extension, and
    ''' ExportToXLS replaces it with its argument.
    ''' </summary>
    Private m_FileDestEventsXLS As String
    ''' <summary>
    ''' Full path of the temporary binary file that ProcessRecord writes and ProcessFileBinario
    ''' reads back.
    ''' </summary>
    Private m_FileDestEventiBIN As String

    ''' <summary>
    ''' Drives TerminateProcess; after the download constructor it stays NotStarted until the caller
    ''' sets InProgress.
    ''' </summary>
    Private m_ProcessModeStatus As ProcessMode = ProcessMode.NotStarted

    ''' <summary>
    ''' Open only from the moment the status is set to InProgress until it is set to any other
    ''' value.
    ''' </summary>
    Private m_FileBinario As BinaryWriter
    Private m_FileInfo As CFileInfo
    ''' <summary>
    ''' 0 selects Celsius, square metres and metres per second in GetUnitaIng; any other value
    ''' selects Fahrenheit and feet.
    ''' </summary>
    Private m_UnitaIngFormat As Integer

    'Handle sui file di destinazione
    Private m_FileXLSConnection As New OleDbConnection

    'Handle per la gestione delle tabelle eventi
    Private m_AdapterEventAlarm As OleDbDataAdapter
    ''' <summary>
    ''' Each adapter and DataSet pair maps one sheet; ConvertRecord adds rows to Tables(0) and
    ''' UpdateSheetEvent writes them back.
    ''' </summary>
    Private m_DataSetEventAlarm As DataSet

    Private m_AdapterEventDigIn As OleDbDataAdapter
    Private m_DataSetEventDigIn As DataSet

    Private m_AdapterEventDigOut As OleDbDataAdapter
    Private m_DataSetEventDigOut As DataSet

    Private m_AdapterEventCmd As OleDbDataAdapter
    Private m_DataSetEventCmd As DataSet

    Private m_AdapterEventErr As OleDbDataAdapter
    Private m_DataSetEventErr As DataSet

    ''' <summary>
    ''' Optional progress callbacks set through SetOperationCallBack; every call site checks for
    ''' Nothing, so leaving them unset only silences progress.
    ''' </summary>
    Private m_OperationTotalStepCallBack As OperationTotalStepCallBack = Nothing
    Private m_OperationCurrentStepCallBack As OperationCurrentStepCallBack = Nothing

    'Costruttore che si usa quando è richiesta la conversione al termine del download
    Public Sub New(ByVal fdm As CFileDirManager, ByVal bGruppoSingolo As Boolean, _
                       ByVal nomeGruppo As String, _
                       ByVal unitaIngFormat As Integer, _
                       ByVal fi As CFileInfo)
        ' Builds both paths for a download: the workbook goes in fdm.DirEventFilesXLS and the
        ' binary file in a per-user folder, each directory being created when missing.
        Dim sAppPath As String

        m_UnitaIngFormat = unitaIngFormat
        m_FileInfo = fi

        ' An empty group name is replaced by the resource pattern filled with the network address
        ' padded to two digits, so address 5 gives "05".
        If nomeGruppo = "" Then
            nomeGruppo = String.Format(ResourcesString("tmBaseNomeGruppo"), fi.NetworkAdd.ToString("00"))
        End If

        ' Both the workbook name and the binary file name are built from these two strings.
        Dim sBaseDateForFileName As String = GetDateForFileName(Now.ToShortDateString)
        Dim sBaseTimeForFileName As String = GetDateForFileName(Now.ToLongTimeString)

        'determino il nome del file
        If bGruppoSingolo Then
            ' EventFileNameMode 1 takes the user's fixed file name as it is for a single group;
            ' any other mode builds the name from the group and the date.
            If fdm.EventFileNameMode = 1 Then
                m_FileDestEventsXLS = fdm.FileNameEvent
            Else
                m_FileDestEventsXLS = String.Format(ResourcesString("tmBaseNomeFile"), nomeGruppo, sBaseDateForFileName)
            End If
        Else
            If fdm.EventFileNameMode = 1 Then
                ' With several groups the extension is stripped and written back into
                ' fdm.FileNameEvent, so later constructions with the same fdm see the bare name;
                ' group and date are appended so each group gets its own workbook, e.g.
                ' "Events.xls" for group "G1" becomes "Events_G1_<date>" and then gains .XLS
                ' below.
                fdm.FileNameEvent = IO.Path.GetFileNameWithoutExtension(fdm.FileNameEvent)
                m_FileDestEventsXLS = String.Format("{0}_{1}_{2}", fdm.FileNameEvent, nomeGruppo, sBaseDateForFileName)
            Else
                m_FileDestEventsXLS = String.Format(ResourcesString("tmBaseNomeFile"), nomeGruppo, sBaseDateForFileName)
            End If
        End If

        ' Adds .XLS only when the name has no extension, so a user name that already has one keeps
        ' it.
        If Path.GetExtension(m_FileDestEventsXLS) = "" Then m_FileDestEventsXLS &= XLSExt

        ' The binary name reuses the same resource pattern with date and time in place of group
        ' and date, then appends the unpadded network address, so instruments with different
        ' addresses downloaded in the same second still get different files.
        m_FileDestEventiBIN = String.Format(ResourcesString("tmBaseNomeFile"), sBaseDateForFileName, sBaseTimeForFileName) & "_" & fi.NetworkAdd.ToString
        m_FileDestEventiBIN &= BINExt

        ' CreateDirectory also creates any missing parent folders.
        If Not Directory.Exists(fdm.DirEventFilesXLS) Then
            Directory.CreateDirectory(fdm.DirEventFilesXLS)
        End If
        m_FileDestEventsXLS = Path.Combine(fdm.DirEventFilesXLS, m_FileDestEventsXLS)

        ' Binary files live under the per-user local application data folder, apart from the
        ' workbook folder.
        sAppPath = Path.Combine(Application.LocalUserAppDataPath, FOLDER_BINARY_FILES)
        If Not Directory.Exists(sAppPath) Then
            Directory.CreateDirectory(sAppPath)
        End If
        m_FileDestEventiBIN = Path.Combine(sAppPath, m_FileDestEventiBIN)

        Trace.WriteLine("Nome file binario eventi:" & m_FileDestEventiBIN)
        Trace.WriteLine("Nome del file eventi:" & m_FileDestEventsXLS)

        ' The overwrite question is asked only when events are being downloaded; on Yes the
        ' workbook is deleted now because ExportToXLS copies the template without overwriting.
        If fdm.EventDownload And File.Exists(m_FileDestEventsXLS) Then
            If MsgBox(String.Format(ResourcesString("tmEventFileAlreadyExist"), m_FileDestEventsXLS), MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                ' Answering No takes this file out of the download: the caller skips it, and the
                ' instrument keeps its records.
                fi.DownloadRecInterval = False
                Exit Sub
            Else
                'Cancello il file per poter ricominciare
                File.Delete(m_FileDestEventsXLS)
            End If
        End If

    End Sub

    'Costruttore che si usa quando si vuole solo convertire il file binario esistente
    Public Sub New(ByVal PathBinaryFile As String, _
                   ByVal PathExcelFile As String, _
                   ByVal unitaIngFormat As Integer)

        ' Conversion-only setup: m_FileInfo stays Nothing and no directories are created.
        m_UnitaIngFormat = unitaIngFormat

        m_FileDestEventiBIN = PathBinaryFile
        m_FileDestEventsXLS = PathExcelFile

        If Path.GetExtension(m_FileDestEventsXLS) = "" Then m_FileDestEventsXLS &= XLSExt

        Trace.WriteLine("Nome file binario eventi:" & m_FileDestEventiBIN)
        Trace.WriteLine("Nome del file eventi:" & m_FileDestEventsXLS)

        ' Unlike the download constructor, the question is asked whenever the workbook exists; on
        ' No the status stays NotStarted, so TerminateProcess does nothing.
        If File.Exists(m_FileDestEventsXLS) Then
            If MsgBox(String.Format(ResourcesString("tmEventFileAlreadyExist"), m_FileDestEventsXLS), MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Exit Sub
            Else
                'Cancello il file per poter ricominciare
                File.Delete(m_FileDestEventsXLS)
            End If
        End If

        ' Normal makes TerminateProcess run EndProcess, which exports and then deletes the binary
        ' file.
        m_ProcessModeStatus = ProcessMode.Normal

    End Sub

    'Sub che si occupa di creare un file XLS pronto per ricevere gli eventi ed a 
    'popolarlo con quelli presenti in un file binario, in poche parole
    'linka il file del tool dedicato alla gestione dei dati 
    'e ci carica su i dati dal file binario, pronto poi ad essere esportato
    'in un formato aperto.
    Public Sub ExportToXLS(ByVal BinarySource As String, ByVal XLSDestination As String)
        'Apertura del file BINARIO 
        'Acquisizione delle informazioni di controllo
        'Loop di acquisizione e trasferimneto sul file XLS.

        Trace.WriteLine(String.Format("Inizio ExportToXLS({0},{1})", BinarySource, XLSDestination))


        'metto nell'handle giusti i nomi dei file binari
        m_FileDestEventiBIN = BinarySource
        ' Both paths are replaced by the arguments, so the progress text and a later EndProcess
        ' use these values.
        m_FileDestEventsXLS = XLSDestination

        'Creazione del file XLS(Copia del file base(ModEven.xls)
        Trace.WriteLine("Creazione e apertura del file Excel:" & m_FileDestEventsXLS)
        ' File.Copy without overwrite throws when the destination exists; the constructors delete
        ' an existing workbook on Yes so this copy can succeed.
        If File.Exists(Path.Combine(My.Application.CurrentCultureFilePath, FileXLSBaseEventi)) Then
            File.Copy(Path.Combine(My.Application.CurrentCultureFilePath, FileXLSBaseEventi), m_FileDestEventsXLS)
        Else
            MsgBox(String.Format(ResourcesString("tmNoSystemFileForNew"), FileXLSBaseEventi), MsgBoxStyle.Critical)
            Exit Sub
        End If

        'Apertura e inizializzazione del file EXCEL
        m_FileXLSConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_FileDestEventsXLS & ";Extended Properties=""Excel 8.0;HDR=NO;"""
        ' With HDR=NO Jet treats the first row as data and names the columns F1, F2 and so on,
        ' which is why every query and parameter below uses those names.
        m_FileXLSConnection.Open()

        ' Must run after Open, since Fill and the commands use this connection, and before
        ' ProcessFileBinario, which adds rows to the filled tables.
        InitSheetEvent()

        ' An exception from reading the binary file is traced and marks the export as failed, so an
        ' automatic download does not reset the instrument. Finally still writes the rows gathered
        ' so far, so a failure midway leaves a workbook with a partial set of events.
        Try
            'Apertura e processo del file BINARIO
            ProcessFileBinario()
        Catch ex As Exception
            Trace.WriteLine("Eccezione in CProcessMisure::ProcessFileBinario()")
            Trace.WriteLine(ex.Message)
            ' Through the property setter this also runs CloseProcess and sets
            ' DownloadOrConvertError on m_FileInfo.
            ProcessModeStatus = ProcessMode.ExportError
        Finally

            'Chiusura del file XLS
            UpdateSheetEvent()
            ' Closed only after UpdateSheetEvent, because the adapters' commands run on this
            ' connection.
            m_FileXLSConnection.Close()

        End Try

        Trace.WriteLine("Fine ExportToXLS()")

    End Sub

    ''' <summary>
    ''' Loads each of the five sheets, named by resource strings, into its own DataSet, then gives
    ''' each adapter an INSERT and an UPDATE command. OleDb parameters are positional, so the order
    ''' of each Parameters.Add sequence must match the order of the question marks in its SQL.
    ''' </summary>
    Private Sub InitSheetEvent()
        'Chiusura e riapertura usando OleDb
        m_AdapterEventAlarm = New OleDbDataAdapter(String.Format("Select * from [{0}]", ResourcesString("tmSheetNameAlarm")), m_FileXLSConnection)
        m_DataSetEventAlarm = New DataSet
        ' Fill brings in the rows already in the template; they stay Unchanged, so Update writes
        ' only the rows ConvertRecord adds.
        m_AdapterEventAlarm.Fill(m_DataSetEventAlarm)

        m_AdapterEventDigIn = New OleDbDataAdapter(String.Format("Select * from [{0}]", ResourcesString("tmSheetNameDigIn")), m_FileXLSConnection)
        m_DataSetEventDigIn = New DataSet
        m_AdapterEventDigIn.Fill(m_DataSetEventDigIn)

        m_AdapterEventDigOut = New OleDbDataAdapter(String.Format("Select * from [{0}]", ResourcesString("tmSheetNameDigOut")), m_FileXLSConnection)
        m_DataSetEventDigOut = New DataSet
        m_AdapterEventDigOut.Fill(m_DataSetEventDigOut)

        m_AdapterEventCmd = New OleDbDataAdapter(String.Format("Select * from [{0}]", ResourcesString("tmSheetNameCommand")), m_FileXLSConnection)
        m_DataSetEventCmd = New DataSet
        m_AdapterEventCmd.Fill(m_DataSetEventCmd)

        m_AdapterEventErr = New OleDbDataAdapter(String.Format("Select * from [{0}]", ResourcesString("tmSheetNameError")), m_FileXLSConnection)
        m_DataSetEventErr = New DataSet
        m_AdapterEventErr.Fill(m_DataSetEventErr)

        ' Added rows make Update run this INSERT once per row, taking the values from columns F1
        ' to F10 of the row through SourceColumn.
        m_AdapterEventAlarm.InsertCommand = New OleDbCommand(String.Format("INSERT INTO [{0}] (F1, F2, F3, F4, F5, F6, F7, F8, F9, F10) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", ResourcesString("tmSheetNameAlarm")), m_FileXLSConnection)
        m_AdapterEventAlarm.InsertCommand.Parameters.Add("F1", OleDbType.Variant).SourceColumn = "F1" 'Data
        m_AdapterEventAlarm.InsertCommand.Parameters.Add("F2", OleDbType.Variant).SourceColumn = "F2" 'Ora
        m_AdapterEventAlarm.InsertCommand.Parameters.Add("F3", OleDbType.Variant).SourceColumn = "F3" 'Indirizzo di rete
        m_AdapterEventAlarm.InsertCommand.Parameters.Add("F4", OleDbType.Variant).SourceColumn = "F4" 'Tipo di modulo
        m_AdapterEventAlarm.InsertCommand.Parameters.Add("F5", OleDbType.Variant).SourceColumn = "F5" 'Codice variabile
        m_AdapterEventAlarm.InsertCommand.Parameters.Add("F6", OleDbType.Variant).SourceColumn = "F6" 'Tipo di variabile
        m_AdapterEventAlarm.InsertCommand.Parameters.Add("F7", OleDbType.Variant).SourceColumn = "F7" 'Valore di ingresso
        m_AdapterEventAlarm.InsertCommand.Parameters.Add("F8", OleDbType.Variant).SourceColumn = "F8" 'Valore di allarme
        m_AdapterEventAlarm.InsertCommand.Parameters.Add("F9", OleDbType.Variant).SourceColumn = "F9" 'Valore di ristabilimento
        m_AdapterEventAlarm.InsertCommand.Parameters.Add("F10", OleDbType.Variant).SourceColumn = "F10" 'Link di allarme

        ' The UPDATE runs only for rows in Modified state and touches only sheet rows whose F1 is
        ' the literal '#####'; ConvertRecord adds rows but does not edit loaded ones.
        m_AdapterEventAlarm.UpdateCommand = New OleDbCommand(String.Format("UPDATE [{0}] SET F1 = ?, F2 = ?, F3 = ?, F4 = ?, F5 = ?, F6 = ?, F7 = ?, F8 = ?, F9 = ?, F10 = ? WHERE F1 = '#####'", ResourcesString("tmSheetNameAlarm")), m_FileXLSConnection)
        m_AdapterEventAlarm.UpdateCommand.Parameters.Add("F1", OleDbType.Variant).SourceColumn = "F1" 'Data
        m_AdapterEventAlarm.UpdateCommand.Parameters.Add("F2", OleDbType.Variant).SourceColumn = "F2" 'Ora
        m_AdapterEventAlarm.UpdateCommand.Parameters.Add("F3", OleDbType.Variant).SourceColumn = "F3" 'Indirizzo di rete
        m_AdapterEventAlarm.UpdateCommand.Parameters.Add("F4", OleDbType.Variant).SourceColumn = "F4" 'Tipo di modulo
        m_AdapterEventAlarm.UpdateCommand.Parameters.Add("F5", OleDbType.Variant).SourceColumn = "F5" 'Codice variabile
        m_AdapterEventAlarm.UpdateCommand.Parameters.Add("F6", OleDbType.Variant).SourceColumn = "F6" 'Tipo di variabile
        m_AdapterEventAlarm.UpdateCommand.Parameters.Add("F7", OleDbType.Variant).SourceColumn = "F7" 'Valore di ingresso
        m_AdapterEventAlarm.UpdateCommand.Parameters.Add("F8", OleDbType.Variant).SourceColumn = "F8" 'Valore di allarme
        m_AdapterEventAlarm.UpdateCommand.Parameters.Add("F7", OleDbType.Variant).SourceColumn = "F9" 'Valore di ristabilimento
        m_AdapterEventAlarm.UpdateCommand.Parameters.Add("F8", OleDbType.Variant).SourceColumn = "F10" 'Link di allarme

        ' Six columns, matching the six fields ConvertRecord sets for event type 1.
        m_AdapterEventDigIn.InsertCommand = New OleDbCommand(String.Format("INSERT INTO [{0}] (F1, F2, F3, F4, F5, F6) VALUES (?, ?, ?, ?, ?, ?)", ResourcesString("tmSheetNameDigIn")), m_FileXLSConnection)
        m_AdapterEventDigIn.InsertCommand.Parameters.Add("F1", OleDbType.Variant).SourceColumn = "F1" 'Data
        m_AdapterEventDigIn.InsertCommand.Parameters.Add("F2", OleDbType.Variant).SourceColumn = "F2" 'Ora
        m_AdapterEventDigIn.InsertCommand.Parameters.Add("F3", OleDbType.Variant).SourceColumn = "F3" 'Indirizzo di rete
        m_AdapterEventDigIn.InsertCommand.Parameters.Add("F4", OleDbType.Variant).SourceColumn = "F4" 'Tipo di modulo
        m_AdapterEventDigIn.InsertCommand.Parameters.Add("F5", OleDbType.Variant).SourceColumn = "F5" 'Numero di ingresso
        m_AdapterEventDigIn.InsertCommand.Parameters.Add("F6", OleDbType.Variant).SourceColumn = "F6" 'Stato dell'ingresso

        m_AdapterEventDigIn.UpdateCommand = New OleDbCommand(String.Format("UPDATE [{0}] SET F1 = ?, F2 = ?, F3 = ?, F4 = ?, F5 = ?, F6 = ? WHERE F1 = '#####'", ResourcesString("tmSheetNameDigIn")), m_FileXLSConnection)
        m_AdapterEventDigIn.UpdateCommand.Parameters.Add("F1", OleDbType.Variant).SourceColumn = "F1" 'Data
        m_AdapterEventDigIn.UpdateCommand.Parameters.Add("F2", OleDbType.Variant).SourceColumn = "F2" 'Ora
        m_AdapterEventDigIn.UpdateCommand.Parameters.Add("F3", OleDbType.Variant).SourceColumn = "F3" 'Indirizzo di rete
        m_AdapterEventDigIn.UpdateCommand.Parameters.Add("F4", OleDbType.Variant).SourceColumn = "F4" 'Tipo di modulo
        m_AdapterEventDigIn.UpdateCommand.Parameters.Add("F5", OleDbType.Variant).SourceColumn = "F5" 'Numero di ingresso
        m_AdapterEventDigIn.UpdateCommand.Parameters.Add("F6", OleDbType.Variant).SourceColumn = "F6" 'Stato dell'ingresso

        ' Eight columns, matching the fields ConvertRecord sets for event type 2.
        m_AdapterEventDigOut.InsertCommand = New OleDbCommand(String.Format("INSERT INTO [{0}] (F1, F2, F3, F4, F5, F6, F7, F8) VALUES (?, ?, ?, ?, ?, ?, ?, ?)", ResourcesString("tmSheetNameDigOut")), m_FileXLSConnection)
        m_AdapterEventDigOut.InsertCommand.Parameters.Add("F1", OleDbType.Variant).SourceColumn = "F1" 'Data
        m_AdapterEventDigOut.InsertCommand.Parameters.Add("F2", OleDbType.Variant).SourceColumn = "F2" 'Ora
        m_AdapterEventDigOut.InsertCommand.Parameters.Add("F3", OleDbType.Variant).SourceColumn = "F3" 'Indirizzo di rete
        m_AdapterEventDigOut.InsertCommand.Parameters.Add("F4", OleDbType.Variant).SourceColumn = "F4" 'Tipo di modulo
        m_AdapterEventDigOut.InsertCommand.Parameters.Add("F5", OleDbType.Variant).SourceColumn = "F5" 'Numero di ingresso
        m_AdapterEventDigOut.InsertCommand.Parameters.Add("F6", OleDbType.Variant).SourceColumn = "F6" 'Tipo uscita digitale
        m_AdapterEventDigOut.InsertCommand.Parameters.Add("F7", OleDbType.Variant).SourceColumn = "F7" 'Comando uscita digitale
        m_AdapterEventDigOut.InsertCommand.Parameters.Add("F8", OleDbType.Variant).SourceColumn = "F8" 'Stato dell'ingresso

        m_AdapterEventDigOut.UpdateCommand = New OleDbCommand(String.Format("UPDATE [{0}] SET F1 = ?, F2 = ?, F3 = ?, F4 = ?, F5 = ?, F6 = ?, F7 = ?, F8 = ? WHERE F1 = '#####'", ResourcesString("tmSheetNameDigOut")), m_FileXLSConnection)
        m_AdapterEventDigOut.UpdateCommand.Parameters.Add("F1", OleDbType.Variant).SourceColumn = "F1" 'Data
        m_AdapterEventDigOut.UpdateCommand.Parameters.Add("F2", OleDbType.Variant).SourceColumn = "F2" 'Ora
        m_AdapterEventDigOut.UpdateCommand.Parameters.Add("F3", OleDbType.Variant).SourceColumn = "F3" 'Indirizzo di rete
        m_AdapterEventDigOut.UpdateCommand.Parameters.Add("F4", OleDbType.Variant).SourceColumn = "F4" 'Tipo di modulo
        m_AdapterEventDigOut.UpdateCommand.Parameters.Add("F5", OleDbType.Variant).SourceColumn = "F5" 'Numero di ingresso
        m_AdapterEventDigOut.UpdateCommand.Parameters.Add("F6", OleDbType.Variant).SourceColumn = "F6" 'Tipo uscita digitale
        m_AdapterEventDigOut.UpdateCommand.Parameters.Add("F7", OleDbType.Variant).SourceColumn = "F7" 'Comando uscita digitale
        m_AdapterEventDigOut.UpdateCommand.Parameters.Add("F8", OleDbType.Variant).SourceColumn = "F8" 'Stato dell'ingresso

        ' Five columns, matching the fields ConvertRecord sets for event type 3.
        m_AdapterEventCmd.InsertCommand = New OleDbCommand(String.Format("INSERT INTO [{0}] (F1, F2, F3, F4, F5) VALUES (?, ?, ?, ?, ?)", ResourcesString("tmSheetNameCommand")), m_FileXLSConnection)
        m_AdapterEventCmd.InsertCommand.Parameters.Add("F1", OleDbType.Variant).SourceColumn = "F1" 'Data
        m_AdapterEventCmd.InsertCommand.Parameters.Add("F2", OleDbType.Variant).SourceColumn = "F2" 'Ora
        m_AdapterEventCmd.InsertCommand.Parameters.Add("F3", OleDbType.Variant).SourceColumn = "F3" 'Indirizzo di rete
        m_AdapterEventCmd.InsertCommand.Parameters.Add("F4", OleDbType.Variant).SourceColumn = "F4" 'Codice comando
        m_AdapterEventCmd.InsertCommand.Parameters.Add("F5", OleDbType.Variant).SourceColumn = "F5" 'Testo del comando

        m_AdapterEventCmd.UpdateCommand = New OleDbCommand(String.Format("UPDATE [{0}] SET F1 = ?, F2 = ?, F3 = ?, F4 = ?, F5 = ? WHERE F1 = '#####'", ResourcesString("tmSheetNameCommand")), m_FileXLSConnection)
        m_AdapterEventCmd.UpdateCommand.Parameters.Add("F1", OleDbType.Variant).SourceColumn = "F1" 'Data
        m_AdapterEventCmd.UpdateCommand.Parameters.Add("F2", OleDbType.Variant).SourceColumn = "F2" 'Ora
        m_AdapterEventCmd.UpdateCommand.Parameters.Add("F3", OleDbType.Variant).SourceColumn = "F3" 'Indirizzo di rete
        m_AdapterEventCmd.UpdateCommand.Parameters.Add("F4", OleDbType.Variant).SourceColumn = "F4" 'Codice comando
        m_AdapterEventCmd.UpdateCommand.Parameters.Add("F5", OleDbType.Variant).SourceColumn = "F5" 'Testo del comando

        ' Six columns, matching the fields ConvertRecord sets for event type 4.
        m_AdapterEventErr.InsertCommand = New OleDbCommand(String.Format("INSERT INTO [{0}] (F1, F2, F3, F4, F5, F6) VALUES (?, ?, ?, ?, ?, ?)", ResourcesString("tmSheetNameError")), m_FileXLSConnection)
        m_AdapterEventErr.InsertCommand.Parameters.Add("F1", OleDbType.Variant).SourceColumn = "F1" 'Data
        m_AdapterEventErr.InsertCommand.Parameters.Add("F2", OleDbType.Variant).SourceColumn = "F2" 'Ora
        m_AdapterEventErr.InsertCommand.Parameters.Add("F3", OleDbType.Variant).SourceColumn = "F3" 'Indirizzo di rete
        m_AdapterEventErr.InsertCommand.Parameters.Add("F4", OleDbType.Variant).SourceColumn = "F4" 'Codice variabile
        m_AdapterEventErr.InsertCommand.Parameters.Add("F5", OleDbType.Variant).SourceColumn = "F5" 'Codice di errore
        m_AdapterEventErr.InsertCommand.Parameters.Add("F6", OleDbType.Variant).SourceColumn = "F6" 'Stato dell'errore

        m_AdapterEventErr.UpdateCommand = New OleDbCommand(String.Format("UPDATE [{0}] SET F1 = ?, F2 = ?, F3 = ?, F4 = ?, F5 = ?, F6 = ? WHERE F1 = '#####'", ResourcesString("tmSheetNameError")), m_FileXLSConnection)
        m_AdapterEventErr.UpdateCommand.Parameters.Add("F1", OleDbType.Variant).SourceColumn = "F1" 'Data
        m_AdapterEventErr.UpdateCommand.Parameters.Add("F2", OleDbType.Variant).SourceColumn = "F2" 'Ora
        m_AdapterEventErr.UpdateCommand.Parameters.Add("F3", OleDbType.Variant).SourceColumn = "F3" 'Indirizzo di rete
        m_AdapterEventErr.UpdateCommand.Parameters.Add("F4", OleDbType.Variant).SourceColumn = "F4" 'Codice variabile
        m_AdapterEventErr.UpdateCommand.Parameters.Add("F5", OleDbType.Variant).SourceColumn = "F5" 'Codice di errore
        m_AdapterEventErr.UpdateCommand.Parameters.Add("F6", OleDbType.Variant).SourceColumn = "F6" 'Stato dell'errore

    End Sub

    ''' <summary>
    ''' Writes the five sheets back in a fixed order and reports progress as five steps, one after
    ''' each adapter's Update; the counter advances only when a current-step callback is set.
    ''' </summary>
    Private Sub UpdateSheetEvent()

        If Me.m_OperationTotalStepCallBack IsNot Nothing Then
            ' The total is 5 because there is one Update per sheet.
            Me.m_OperationTotalStepCallBack.Invoke(0, 5, ResourcesString("tmConvertDataDB"))
        End If
        Dim iCounter As Integer = 0

        'Update alarm grid
        m_AdapterEventAlarm.Update(m_DataSetEventAlarm)
        If Me.m_OperationCurrentStepCallBack IsNot Nothing Then
            iCounter += 1
            ' The progress text names the binary file, passed through PathCompress with a limit of
            ' 60.
            Me.m_OperationCurrentStepCallBack.Invoke(iCounter, String.Format(ResourcesString("tmExportInProgress"), PathCompress(m_FileDestEventiBIN, 60)))
        End If

        'Update digital in grid
        m_AdapterEventDigIn.Update(m_DataSetEventDigIn)
        If Me.m_OperationCurrentStepCallBack IsNot Nothing Then
            iCounter += 1
            Me.m_OperationCurrentStepCallBack.Invoke(iCounter, String.Format(ResourcesString("tmExportInProgress"), PathCompress(m_FileDestEventiBIN, 60)))
        End If

        'Update digital out grid
        m_AdapterEventDigOut.Update(m_DataSetEventDigOut)
        If Me.m_OperationCurrentStepCallBack IsNot Nothing Then
            iCounter += 1
            Me.m_OperationCurrentStepCallBack.Invoke(iCounter, String.Format(ResourcesString("tmExportInProgress"), PathCompress(m_FileDestEventiBIN, 60)))
        End If

        'Update command grid
        m_AdapterEventCmd.Update(m_DataSetEventCmd)
        If Me.m_OperationCurrentStepCallBack IsNot Nothing Then
            iCounter += 1
            Me.m_OperationCurrentStepCallBack.Invoke(iCounter, String.Format(ResourcesString("tmExportInProgress"), PathCompress(m_FileDestEventiBIN, 60)))
        End If

        'Update error grid
        m_AdapterEventErr.Update(m_DataSetEventErr)
        If Me.m_OperationCurrentStepCallBack IsNot Nothing Then
            iCounter += 1
            Me.m_OperationCurrentStepCallBack.Invoke(iCounter, String.Format(ResourcesString("tmExportInProgress"), PathCompress(m_FileDestEventiBIN, 60)))
        End If
    End Sub

    ''' <summary>
    ''' Reads the binary file as consecutive fixed-size records and hands each to ConvertRecord,
    ''' reporting progress per record. Closing the BinaryReader in Finally also closes the stream,
    ''' even when a conversion throws; the exception then reaches ExportToXLS.
    ''' </summary>
    Private Sub ProcessFileBinario()
        Dim biReader As BinaryReader
        Dim dimRecord As Short
        Dim dimFile As Long
        Dim nRecord As Short
        Dim nr As Integer

        Trace.WriteLine("Inizio CProcessMisure::ProcessFileBinario()")

        'apro il file binario 
        Dim fs As Stream = File.Open(m_FileDestEventiBIN, FileMode.Open, FileAccess.Read)
        'Apro il binary reader per il file binario
        biReader = New BinaryReader(fs)

        'acquisisco il numero di record delle variabili dal file binario
        dimRecord = WORD_RECORD_EVENTI * 2

        'acquisisco il numero di record di misure dal file binario
        dimFile = fs.Length \ dimRecord 'la barra singola fa ritornare un intero, e non un decimal...
        ' Integer division drops a trailing partial record: a 2,205-byte file gives 2205 \ 22 =
        ' 100 records and its last 5 bytes are never read. nRecord is a Short, so the count must
        ' fit its range.
        nRecord = dimFile
        If Me.m_OperationTotalStepCallBack IsNot Nothing Then
            Me.m_OperationTotalStepCallBack.Invoke(1, nRecord, ResourcesString("tmConvertDataDB"))
        End If

        'LOOP di lettura / scrittura del file binario
        Try
            ' An empty file gives nRecord 0 and the body never runs, leaving only the template
            ' rows. Progress is 1-based, e.g. "5\100" for the fifth of 100 records.
            For nr = 0 To nRecord - 1 'il file inizia da 0
                If Me.m_OperationCurrentStepCallBack IsNot Nothing Then
                    Me.m_OperationCurrentStepCallBack.Invoke(nr + 1, String.Format(ResourcesString("tfConvertEventsInProgress"), String.Format("{0:D}\{1:D}", nr + 1, nRecord)))
                End If
                ' Each ReadBytes advances the stream by 22 bytes, so record nr starts at byte nr ×
                ' 22.
                ConvertRecord(biReader.ReadBytes(dimRecord))
            Next
        Finally
            biReader.Close()
        End Try

        Trace.WriteLine("Fine CProcessMisure::ProcessFileBinario()")

    End Sub

    ''' <summary>
    ''' Decodes one record: a CDateTimeHeader built from the bytes supplies date and time text,
    ''' offsets 8 and 9 give the event type, and the type picks the sheet and the meaning of the
    ''' 16-bit fields at offsets 10 to 21. Each row is added to its table before its fields are set;
    ''' a type other than 0 to 4 adds no row.
    ''' </summary>
    Private Sub ConvertRecord(ByVal ab() As Byte)
        Dim dt As CDateTimeHeader = New CDateTimeHeader(ab)
        Dim sDate As String = dt.DataRecord.ToString
        Dim sTime As String = dt.TimeRecord.ToString
        Dim nTipoEvento As Short

        ' The event type is the 16-bit value at offsets 8 and 9.
        nTipoEvento = BitConverter.ToInt16(ab, 8)

        Trace.WriteLine("Conversione evento tipo : " & nTipoEvento)

        Select Case nTipoEvento
            ' The variable type at bytes 12–13 drives three lookups: the module type from its
            ' range, the unit text, and the scale ConvDato applies to the input, alarm and restore
            ' values at bytes 14–19.
            Case 0 ' evento allarme di variabile
                'appendo un nuovo record al dataset
                Dim r As DataRow = m_DataSetEventAlarm.Tables(0).NewRow
                m_DataSetEventAlarm.Tables(0).Rows.Add(r)

                r("F1") = sDate
                r("F2") = sTime
                r("F3") = MakeShort(ab(10), ab(11)).ToString
                Dim iTipoVar As Short = MakeShort(ab(12), ab(13))
                r("F4") = GetModuleType(iTipoVar)
                r("F5") = iTipoVar.ToString()
                ' The unit from GetUnitaIng fills the placeholder of the resource text fetched for
                ' this variable type; with format 0 a temperature type gets the Celsius unit.
                r("F6") = String.Format(ResourcesString("tmEventVariableCode", iTipoVar), GetUnitaIng(iTipoVar))
                r("F7") = ConvDato(ab(14), ab(15), iTipoVar)
                r("F8") = ConvDato(ab(16), ab(17), iTipoVar)
                r("F9") = ConvDato(ab(18), ab(19), iTipoVar)
                ' Bytes 20–21 hold the link code decoded by GetAlarmLink.
                r("F10") = GetAlarmLink(MakeShort(ab(20), ab(21)))

            ' The module type is fixed for digital inputs; the state text comes from the resource
            ' keyed with bytes 14–15.
            Case 1 'ingresso digitale 
                Dim r As DataRow = m_DataSetEventDigIn.Tables(0).NewRow
                m_DataSetEventDigIn.Tables(0).Rows.Add(r)

                r("F1") = sDate
                r("F2") = sTime
                r("F3") = MakeShort(ab(10), ab(11))
                r("F4") = ResourcesString("tmModuleTypeVMU_O")
                ' Raw 0 is written as input 1, raw 3 as input 4.
                r("F5") = MakeShort(ab(12), ab(13)) + 1  'il numero del DIG_IN arriva in C e va corretto 
                r("F6") = ResourcesString("tmDigInStatus", MakeShort(ab(14), ab(15)))

            ' F6 keeps the raw output type from bytes 14–15 while F7 holds the resource text for
            ' the same value; F8 shows the state from bytes 16–17.
            Case 2 ' uscita digitale 
                Dim r As DataRow = m_DataSetEventDigOut.Tables(0).NewRow
                m_DataSetEventDigOut.Tables(0).Rows.Add(r)

                r("F1") = sDate
                r("F2") = sTime
                r("F3") = MakeShort(ab(10), ab(11))
                r("F4") = ResourcesString("tmModuleTypeVMU_O")
                r("F5") = MakeShort(ab(12), ab(13)) + 1 'il numero del DIG_OUT arriva in C e va corretto 
                r("F6") = MakeShort(ab(14), ab(15))
                r("F7") = ResourcesString("optTypeDigOut", MakeShort(ab(14), ab(15)))
                r("F8") = ResourcesString("tmDigOutStatus", MakeShort(ab(16), ab(17)))

            ' F4 keeps the raw command code and F5 its text, which is empty when GetCommandText
            ' has no range for the code.
            Case 3 ' comando 
                Dim r As DataRow = m_DataSetEventCmd.Tables(0).NewRow
                m_DataSetEventCmd.Tables(0).Rows.Add(r)

                r("F1") = sDate
                r("F2") = sTime
                r("F3") = MakeShort(ab(10), ab(11))
                Dim iCommandCode As Short = MakeShort(ab(12), ab(13))
                r("F4") = iCommandCode
                r("F5") = GetCommandText(iCommandCode)

            ' F4 and F5 both come from bytes 12–13, once raw and once as resource text; F6 uses
            ' the digital output status text for bytes 14–15.
            Case 4 ' errore
                Dim r As DataRow = m_DataSetEventErr.Tables(0).NewRow
                m_DataSetEventErr.Tables(0).Rows.Add(r)

                r("F1") = sDate
                r("F2") = sTime
                r("F3") = MakeShort(ab(10), ab(11))
                'nota: il campo codice variabile NON c'è in questo tipo di evento
                r("F4") = MakeShort(ab(12), ab(13))
                r("F5") = ResourcesString("tmEventErrorCode", MakeShort(ab(12), ab(13)))
                r("F6") = ResourcesString("tmDigOutStatus", MakeShort(ab(14), ab(15)))

        End Select


    End Sub

    ''' <summary>
    ''' Maps the variable type by range: 0–2, 3–6 and 7–10 give three module kinds, and anything
    ''' else, negatives included, gives an empty string.
    ''' </summary>
    Private Function GetModuleType(ByVal VarType As Integer) As String
        If VarType >= 0 And VarType <= 2 Then
            Return ResourcesString("tmModuleTypeVMU_M")
        ElseIf VarType >= 3 And VarType <= 6 Then
            Return ResourcesString("tmModuleTypeVMU_S")
        ElseIf VarType >= 7 And VarType <= 10 Then
            Return ResourcesString("tmModuleTypeVMU_P")
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Code 1 is the virtual alarm; any other code splits into instance = code \ 2 and channel =
    ''' code Mod 2 + 1, so 5 gives instance 2, channel 2 and 4 gives instance 2, channel 1. Code 0
    ''' takes the same path and yields instance 0, channel 1.
    ''' </summary>
    Private Function GetAlarmLink(ByVal LinkCode As Integer) As String
        Dim sNoAlarm As String = ResourcesString("tmNoAlarm")
        Dim NumIstanza As Integer
        Dim NumCanale As Integer

        If LinkCode = 1 Then
            Return ResourcesString("tmVirtualAlarm")
        Else
            NumIstanza = LinkCode \ 2
            NumCanale = LinkCode Mod 2 + 1
            Return String.Format(ResourcesString("tmLinkModuleAlarm"), NumIstanza.ToString("#0"), NumCanale.ToString("0"))
        End If

    End Function

    ''' <summary>
    ''' Three code ranges have text: 12288–12305 and 12368–12370 pass their offset from 12288 with
    ''' tmEventCommand3, so 12290 passes 2 and 12369 passes 81; 16384–16400 pass their offset from
    ''' 16384 with tmEventCommand4. Any other code gives an empty string.
    ''' </summary>
    Private Function GetCommandText(ByVal cmdCode As Short) As String
        'Gestione dei comandi per esplicitare eventi
        If cmdCode >= 12288 And cmdCode <= 12305 Then
            Return ResourcesString("tmEventCommand3", cmdCode - 12288)
        ElseIf cmdCode >= 12368 And cmdCode <= 12370 Then
            Return ResourcesString("tmEventCommand3", cmdCode - 12288)
        ElseIf cmdCode >= 16384 And cmdCode <= 16400 Then
            Return ResourcesString("tmEventCommand4", cmdCode - 16384)
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Combines the two bytes into a signed 16-bit raw value; the three sentinels at the top of the
    ''' range return text before any scaling, and other values are multiplied by the scale for the
    ''' variable type.
    ''' </summary>
    Private Function ConvDato(ByVal bb As Byte, ByVal bh As Byte, ByVal TypeOfVar As Integer) As String
        Dim MoltPer As Single
        Dim NumSistema As Short

        NumSistema = MakeShort(bb, bh)

        If NumSistema = &H7FFF Then
            'dato non disponibile
            Return ResourcesString("tmDatoNonDisponibile")
        ElseIf NumSistema = &H7FFE Then
            'fuori scala superiore
            Return ResourcesString("tmOverRange")
        ElseIf NumSistema = &H7FFD Then
            'fuori scala inferiore
            Return ResourcesString("tmUnderRange")
        End If

        ' Raw 235 of type 0 becomes 235 × 0.1, shown as 23.5; raw 150 of type 4 gives 1.5; raw -50
        ' of type 0 gives -5. A type outside 0 to 10 leaves MoltPer at 0, so every non-sentinel
        ' value prints as 0.
        Select Case TypeOfVar
            Case 0, 1, 7, 8
                'temperatura
                MoltPer = 0.1
            Case 2
                'percentuali
                MoltPer = 0.1
            Case 3
                'tensioni
                MoltPer = 0.1
            Case 4
                'corrente
                MoltPer = 0.01
            Case 5
                'potenza
                MoltPer = 0.01
            Case 6
                'portata
                MoltPer = 0.1
            Case 9
                'superficie
                MoltPer = 1.0
            Case 10
                'velocita
                MoltPer = 0.1
        End Select

        ' The product is a Single, and ToString uses the current culture, so the decimal separator
        ' follows the machine settings.
        Return (NumSistema * MoltPer).ToString

    End Function

    ''' <summary>
    ''' Returns the unit text for the types ConvDato scales; only types 0, 1, 7, 8, 9 and 10 depend
    ''' on m_UnitaIngFormat.
    ''' </summary>
    Private Function GetUnitaIng(ByVal TypeOfVar As Integer) As String
        Dim sTmpStr As String

        Select Case TypeOfVar
            Case 0, 1, 7, 8
                'temperatura
                sTmpStr = ResourcesString("tmUITemperaturaFahrenheit")
                If m_UnitaIngFormat = 0 Then sTmpStr = ResourcesString("tmUITemperaturaCentigradi")
            Case 2
                'umidita
                sTmpStr = ResourcesString("tmPerCento")
            Case 3
                'tensioni
                sTmpStr = ResourcesString("tmVolt")
            Case 4
                'corrente
                sTmpStr = ResourcesString("tmAmpere")
            ' Power is the watt text with a "k" in front.
            Case 5
                'potenza
                sTmpStr = "k" & ResourcesString("tmWatt")
            Case 6
                'portata
                sTmpStr = ResourcesString("tmPerCento")
            Case 9
                'superficie
                sTmpStr = ResourcesString("tmWFeet2")
                If m_UnitaIngFormat = 0 Then sTmpStr = ResourcesString("tmWMetri2")
            Case 10
                'velocita
                sTmpStr = ResourcesString("tmFeetSecondo")
                If m_UnitaIngFormat = 0 Then sTmpStr = ResourcesString("tmMetriSecondo")
            ' Types outside 0–10 give an empty unit, so the alarm text's placeholder is filled
            ' with nothing.
            Case Else
                'nessuna unità di misura
                Return ""
        End Select

        Return sTmpStr

    End Function

    ''' <summary>
    ''' Either callback may be Nothing; each use checks before invoking.
    ''' </summary>
    Public Sub SetOperationCallBack(ByVal OperationTotalStep As OperationTotalStepCallBack, ByVal OperationCurrentStep As OperationCurrentStepCallBack) Implements IDownloadDB.SetOperationCallBack
        m_OperationTotalStepCallBack = OperationTotalStep
        m_OperationCurrentStepCallBack = OperationCurrentStep
    End Sub

    ''' <summary>
    ''' Nothing when built by the conversion-only constructor, which never assigns m_FileInfo.
    ''' </summary>
    Public Function FileInfo() As CFileInfo Implements IDownloadDB.FileInfo
        Return m_FileInfo
    End Function

    ''' <summary>
    ''' Appends the raw bytes unchanged; the writer exists only after the status was set to
    ''' InProgress, so records must arrive between that and the next status change.
    ''' ProcessFileBinario later reads them back as 22-byte records.
    ''' </summary>
    Public Sub ProcessRecord(ByVal ab() As Byte) Implements IDownloadDB.ProcessRecord
        m_FileBinario.Write(ab)
    End Sub

    ''' <summary>
    ''' Setting the status also drives the binary file: InProgress opens it, every other value
    ''' closes it, and the three failure values mark the file info as failed before the value is
    ''' stored.
    ''' </summary>
    Public Property ProcessModeStatus() As ProcessMode Implements IDownloadDB.ProcessModeStatus
        Get
            Return m_ProcessModeStatus
        End Get
        Set(ByVal Value As ProcessMode)
            Select Case Value
                Case ProcessMode.InProgress
                    ' InProgress is valid only from NotStarted; OpenProcess uses FileMode.Create,
                    ' which truncates any file with the same name.
                    Trace.Assert(m_ProcessModeStatus = ProcessMode.NotStarted, "Inizializzazione non valida in CProcessVariable")
                    OpenProcess()
                Case Else
                    ' Closing here lets EndProcess read the complete file when TerminateProcess
                    ' runs later.
                    CloseProcess()
            End Select
            ' DownloadCommError, ExportError and Abort flag the file info; Normal and Suspend
            ' leave it as it is.
            If Value = ProcessMode.DownloadCommError Or Value = ProcessMode.ExportError Or Value = ProcessMode.Abort Then
                m_FileInfo.DownloadOrConvertError = True
            End If
            m_ProcessModeStatus = Value
        End Set
    End Property

    ''' <summary>
    ''' Acts on the stored status: Normal exports and deletes the binary file, Abort and both error
    ''' values delete it, Suspend leaves it in place, and NotStarted or InProgress does nothing. The
    ''' final status must be set first; setting it closes the writer.
    ''' </summary>
    Public Sub TerminateProcess() Implements IDownloadDB.TerminateProcess

        If m_ProcessModeStatus = ProcessMode.NotStarted Then Exit Sub

        If m_ProcessModeStatus = ProcessMode.Normal Then
            EndProcess()
        ElseIf m_ProcessModeStatus = ProcessMode.Abort Then
            AbortProcess()
        ElseIf m_ProcessModeStatus = ProcessMode.Suspend Then
            SuspendProcess()
        ElseIf m_ProcessModeStatus = ProcessMode.DownloadCommError Or m_ProcessModeStatus = ProcessMode.ExportError Then
            AbortProcess()
        End If

    End Sub

    ''' <summary>
    ''' Create mode makes a new empty file or truncates an existing one.
    ''' </summary>
    Private Sub OpenProcess()
        Dim fs As Stream

        fs = File.Open(m_FileDestEventiBIN, FileMode.Create, FileAccess.Write)
        m_FileBinario = New BinaryWriter(fs)
    End Sub

    ''' <summary>
    ''' Does nothing when the writer was never opened, for example when the status changes without
    ''' passing through InProgress.
    ''' </summary>
    Private Sub CloseProcess()
        If Not m_FileBinario Is Nothing Then
            m_FileBinario.Close()
        End If
    End Sub

    ''' <summary>
    ''' The binary file is deleted once ExportToXLS returns, also when the export stopped early for
    ''' a missing template or recorded an export error.
    ''' </summary>
    Private Sub EndProcess()
        Trace.WriteLine("Inizio EndProcess")

        'Metodo di conversione del file binario
        ExportToXLS(m_FileDestEventiBIN, m_FileDestEventsXLS)
        File.Delete(m_FileDestEventiBIN)

        Trace.WriteLine("Fine EndProcess")
    End Sub

    ''' <summary>
    ''' Discards the downloaded records; no workbook is created on this path.
    ''' </summary>
    Private Sub AbortProcess()
        Trace.WriteLine("Inizio AbortProcess")
        File.Delete(m_FileDestEventiBIN)
        Trace.WriteLine("Fine AbortProcess")
    End Sub

    ''' <summary>
    ''' Only traces, so the binary file stays in the per-user folder.
    ''' </summary>
    Private Sub SuspendProcess()
        Trace.WriteLine("Inizio SuspendProcess")
        Trace.WriteLine("Fine SuspendProcess")
    End Sub

#Region "IMemoryMap"

    Public Sub FillMap() Implements IMemoryMap.FillMap
    End Sub

    Public Sub GetMap() Implements IMemoryMap.GetMap
    End Sub

    Public Sub Add(ByVal ListMemoryMap As System.Collections.Generic.List(Of CMemoryMap), _
                   ByVal ibi As CInstrBaseInfo, _
                   ByVal ReadWriteMode As MemoryMapReadWrite) Implements IMemoryMap.Add

    End Sub

#End Region

End Class

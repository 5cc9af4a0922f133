Option Explicit On
Option Strict On

Imports System.Math
Imports MelroNex.CTortalorClassGlobal
Imports MelroNex.My.DataBase.DBInstrConfig

Imports MelroNex.CDateTimeHeader
Imports System.Diagnostics

Friend Class FService

#Region "Dichiarazione Class Locale"

    Private WithEvents m_Connect As CModbusConnect                     'Classe per effettuare la comunicazione

#End Region

#Region "Variabili private"

    Private m_InstrInfo As CInstrInfo = Nothing             'Info sullo strumento
    Private m_NetworkAdd As Short                           'Indirizzo dello strumento
    Private m_Action As EnumVarie.eAction
    Private m_DownloadImpianto As CDownloadImpianto = Nothing    'Informazioni per l'esecuzione della procedura di download da extractor
    Private m_FileDirManager As CFileDirManager = Nothing       'Directory e file manager
    Private m_DownloadManager As CProcessDownloadDBManager
    Private m_PendingFormClosing As Boolean = False
    'Esito di Shown, dato alla forma solo alla fine: Mono chiude una forma modale appena si imposta DialogResult
    Private m_Result As Windows.Forms.DialogResult

#End Region

#Region "Costruttori"

    '***************************************************************************
    ' Sub New
    ' Descrizione:
    ' Parametri: 
    ' Ritorno: 
    ' Storia delle modifiche:
    ' 
    '*************************Storia delle modifiche****************************
    ' 2006/06/15:
    '     Creazione
    '***************************************************************************
    Public Sub New(ByVal action As EnumVarie.eAction, ByVal pcc As CCommConfig, ByVal di As CDownloadImpianto, ByVal fdm As CFileDirManager)
        ' Chiamata richiesta da Progettazione Windows Form
        InitializeComponent()

        ' Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent()
        Me.m_Action = action
        Me.m_DownloadImpianto = di
        Me.m_FileDirManager = fdm

        ' Crea la instanza per la comunicazione
        Me.m_Connect = New CModbusConnect(pcc)

        'Elimina il controllo che visualizza il risultato del test nel caso di service download data event
        If (Me.m_Action = EnumVarie.eAction.ServiceDownloadDataEvent) Or (Me.m_Action = EnumVarie.eAction.ReadDBInfo) Then
            Me.Size = New Size(Size.Width, 202)
            Me.lbTestResult.Visible = False
        End If

    End Sub

#End Region

#Region "Proprieta'"
#End Region

#Region "Metodi"

#End Region

#Region "GestioneFormEventHandler"

    '***************************************************************************
    ' Sub FService_Load
    ' Descrizione:
    'Carica l'icona della form e i testi del form caricati tramite la tabella delle stringhe
    ' Parametri: 
    ' Ritorno: 
    ' Storia delle modifiche:
    ' 
    '*************************Storia delle modifiche****************************
    ' 2006/11/15:
    '     Creazione
    '***************************************************************************
    Private Sub FService_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Carica l'icona della form
        Me.Icon = My.Resources.ServiceIco

        Me.cmdCancel.Text = Global.MelroNex.CTortalorClassGlobal.ResourcesString("tfCancelButton")
        Me.cmdClose.Text = Global.MelroNex.CTortalorClassGlobal.ResourcesString("tfCloseButton")
    End Sub

    '***************************************************************************
    ' Sub FService_Shown
    ' Descrizione:
    'Esegue le operazioni di verifica della connessione e download dei record
    ' Parametri: 
    ' Ritorno: 
    ' Storia delle modifiche:
    ' 
    '*************************Storia delle modifiche****************************
    ' 2006/06/15:
    '     Creazione
    '     Lettura dati event+data strumento da extractor
    ' 2006/11/15:
    '     Decodifica un messaggio di errore in caso di eccezzione
    '***************************************************************************
    Private Sub FService_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            'Setta il risultato della finestra di dialogo su annullato
            Me.m_Result = Windows.Forms.DialogResult.Abort  'annullamento operazione

            'Test download display event
            'PASSO 2 STEP: Download dei dati da extractor
            If Me.m_Action = EnumVarie.eAction.ServiceDownloadDataEvent Then
                Me.Text = ResourcesString("tmTitleServiceDataEventDownload")

                If Me.m_Connect.CommConfig.InterfaceType = CCommConfig.EnumInterfaceType.RS232 Then
                    If Not Me.ReadDBSingleGruppo() Then Exit Sub
                Else                    'RS485
                    If Not Me.ReadDBImpiantoRS485() Then Exit Sub
                End If

                'Setta il risultato della finestra di dialogo su Ok
                Me.m_Result = Windows.Forms.DialogResult.OK     'download corretto

                Exit Sub
            End If

            'Read strumento Db Info
            If Me.m_Action = EnumVarie.eAction.ReadDBInfo Then

                Me.Text = ResourcesString("tmReadInfoDB")
                'Attiva la connessione
                If Not ServiceConnect() Then Exit Sub

                Try
                    If Me.m_Connect.CommConfig.InterfaceType = CCommConfig.EnumInterfaceType.RS232 Then
                        Me.m_Connect.CommConfig.VerifyModule = EnumVarie.eVerifyModule.NoVerify
                        Me.m_NetworkAdd = Me.m_Connect.CommConfig.NetworkAdd
                        Me.lblInstrInfo.Text = System.String.Format(ResourcesString("tmAddrNetwork"), "", Me.m_NetworkAdd)

                    Else                    'RS485
                        Dim g As New CGruppoMaster()
                        g.LoadDataFromDBInstr(Me.m_DownloadImpianto.IDGruppo)
                        g.NomeImpianto = Me.m_DownloadImpianto.NomeImpianto
                        Me.m_NetworkAdd = g.RealNetworkAdd
                        Me.lblInstrInfo.Text = System.String.Format(ResourcesString("tmAddrNetwork"), g.NomeGruppo, Me.m_NetworkAdd)
                    End If

                    'Legge le info sullo strumento e verifica il tipo di strumento
                    If Not Me.ReadInstrInfo(Me.m_NetworkAdd) Then Exit Sub

                    'verifica la password
                    If Not Me.VerifyPassword() Then Exit Sub

                    Me.lblInstrInfo.Text = System.String.Format(ResourcesString("tmAddrNetwork"), Me.m_InstrInfo.GruppoMaster.NomeGruppo, Me.m_NetworkAdd)
                    'Legge le info sul db dello strumento
                    Dim dbnew As CDBInfo = Me.ReadDBInfo(Me.m_InstrInfo.GruppoMaster.NomeGruppo, Me.m_NetworkAdd)
                    If dbnew Is Nothing Then     'Errore di comunicazione segnalato 
                        Exit Sub                 'nella procedura chiamata
                    End If

                    Me.m_FileDirManager.DBInfo = dbnew

                    'Setta il risultato della finestra di dialogo su Ok
                    Me.m_Result = Windows.Forms.DialogResult.OK     'download corretto

                    Exit Sub
                Finally
                    Me.m_Connect.CloseConnection()
                End Try
            End If

            'Test Tx-Rx impianto RS485
            If Me.m_Action = EnumVarie.eAction.ServiceTestTxRxImpiantoRs485 Then
                Me.lbTestResult.Items.Clear()
                Me.Text = ResourcesString("tmTitleServiceTestTxRxImpiantoRs485")

                If Not Me.ActivateConnection() Then Exit Sub

                Try
                    If Not RunTestTxRx() Then
                        Exit Sub
                    End If

                    'Setta il risultato della finestra di dialogo su Ok
                    Me.DialogResult = Windows.Forms.DialogResult.OK     'download corretto

                    Me.cmdClose.Visible = True
                    Me.cmdCancel.Visible = False
                    Me.lblMain.Text = ResourcesString("tmTitleServiceTestTxRxTerminato")
                Finally
                    Me.m_Connect.CloseConnection()
                End Try
            End If
        Catch ex As Exception
            Trace.WriteLine(ex.Message)
            Trace.WriteLine(ex.StackTrace)
            Throw New ApplicationException(ResourcesString("tmManagedExceptionSendDBG"))
        Finally

            If Me.cmdCancel.Visible Then
                Me.m_PendingFormClosing = True
                Me.DialogResult = Me.m_Result
                Me.Close()
            End If
        End Try

    End Sub

    Private Function RunTestTxRx() As Boolean
        Dim script As String = ""
        OperationTotalStep(0, CShort(Me.m_Connect.CommConfig.NetworkAddTo - Me.m_Connect.CommConfig.NetworkAddFrom), ResourcesString("tmTitleServiceTestTxRxInProgress"))

        For addr As Short = Me.m_Connect.CommConfig.NetworkAddFrom To Me.m_Connect.CommConfig.NetworkAddTo
            OperationCurrentStep(CInt(addr - Me.m_Connect.CommConfig.NetworkAddFrom), System.String.Format(ResourcesString("tmAddrNetwork"), "", addr))

            If Me.m_PendingFormClosing Then
                Trace.WriteLine("m_PendingFormClosing")
                Me.m_Connect.CancelTxRx()
            End If

            script = System.String.Format(ResourcesString("tmTitleServiceTestTxRxStep"), addr)
            If Me.m_Connect.CommunicationTest(addr) Then
                script &= ResourcesString("tmTitleServiceTestTxRxOK")
            Else
                If Me.m_Connect.CommunicationStatus = eSerialError.KillProcess Then
                    Return False
                End If
                script &= ResourcesString("tmTitleServiceTestTxRxFailure")
            End If

            'Imposta il risultato sulla lista visuale e lo visualizza
            Me.lbTestResult.SelectedIndex = Me.lbTestResult.Items.Add(script)
        Next

        Return True
    End Function

    '********************************************************************************************
    'Effettua il download da impianto con interfacciamento RS485
    '********************************************************************************************
    Private Function ReadDBImpiantoRS485() As Boolean

        If Not Me.ServiceConnect() Then Return False

        'Recupera la lista di ID dei gruppi dell'impianto
        Dim listIDGruppi() As Integer = Me.GetListaIDGruppi(m_DownloadImpianto)

        m_DownloadManager = New CProcessDownloadDBManager(m_DownloadImpianto, m_FileDirManager)
        m_DownloadManager.SetOperationCallBack(AddressOf Me.OperationTotalStep, AddressOf Me.OperationCurrentStep)

        Try
            'Legge le info sui record e li inserisce nell'elenco
            For Each IDGruppo As Integer In listIDGruppi
                If Not ReadDBGruppo(IDGruppo) Then
                    m_DownloadManager.Cancel()
                    m_DownloadManager.TerminateProcess()
                    Return False
                End If
            Next

            Me.lblInstrInfo.Text = ""
            Me.lblInstrInfo.Refresh()
            m_DownloadManager.TerminateProcess()

            Return True
        Finally
            m_Connect.CloseConnection()
        End Try
    End Function

    Private Function ReadDBSingleGruppo() As Boolean

        If Not Me.ServiceConnect() Then Return False

        m_DownloadManager = New CProcessDownloadDBManager(m_DownloadImpianto, m_FileDirManager)
        m_DownloadManager.SetOperationCallBack(AddressOf Me.OperationTotalStep, AddressOf Me.OperationCurrentStep)

        Try
            If Not ReadDBGruppo(-1) Then
                m_DownloadManager.Cancel()
                m_DownloadManager.TerminateProcess()
                Return False
            End If

            Me.lblInstrInfo.Text = ""
            Me.lblInstrInfo.Refresh()
            m_DownloadManager.TerminateProcess()

            Return True
        Finally
            m_Connect.CloseConnection()
        End Try
    End Function

    Private Function ServiceConnect() As Boolean
        Debug.Assert(Me.m_Connect IsNot Nothing, "m_Connect non inizializzata")

        If Me.m_Action = EnumVarie.eAction.ServiceDownloadDataEvent And Me.m_Connect.CommConfig.InterfaceType = CCommConfig.EnumInterfaceType.RS485 Then
            'Recupera i parametri del primo gruppo dell'impianto per selezionare la configurazione seriale
            'Recupera la lista di ID dei gruppi dell'impianto
            Dim listIDGruppi() As Integer = Me.GetListaIDGruppi(Me.m_DownloadImpianto)
            Dim g As New CGruppoMaster()
            g.LoadDataFromDBInstr(listIDGruppi(0))
            g.NomeImpianto = Me.m_DownloadImpianto.NomeImpianto
            Me.m_Connect.CommConfig.SelNetworkAdd = 1
            Me.m_Connect.CommConfig.NetworkAdd = g.RealNetworkAdd
            Dim vmu As New CVmuMMainParameter(g)
            vmu.LoadDataFromDBInstr(listIDGruppi(0))
            Me.m_Connect.CommConfig.BaudRate = Me.m_Connect.CommConfig.ListValidBaudRate(CInt(vmu.BaudRate))
        End If

        Return Me.ActivateConnection()
    End Function

    '***************************************************************************
    'Legge e verifica le informazioni strumento per lettura db
    '***************************************************************************
    Private Function ReadInstrInfo(ByVal NetworkAdd As Short) As Boolean
        Trace.WriteLine("Start ReadInstrInfo()")

        'Crea la connessione e recupera i parametri
        Me.m_InstrInfo = New CInstrInfo(NetworkAdd)

        Dim m As New List(Of CMemoryMap)
        Me.m_InstrInfo.Add(m, Nothing, MemoryMapReadWrite.Read)

        OperationTotalStep(0, m.Count - 1, ResourcesString("tmDetectModuleInProgress"))
        For i As Integer = 0 To m.Count - 1

            If Not Me.m_Connect.ReadMemory(Me.m_InstrInfo.NetworkAdd, m(i).Address, m(i).NumWord, m(i).MemoryMap) Then
                Me.HandleCommError()
                Return False
            End If

            OperationCurrentStep(i, "")
        Next

        Me.m_InstrInfo.GetMap()

        Trace.WriteLine("End ReadInstrInfo()")
        Return True
    End Function

    '******************************************************************************************************
    'Legge i dati delle informazioni db
    '******************************************************************************************************
    Private Function ReadDBInfo(ByVal nomeGruppo As String, ByVal NetworkAdd As Short) As CDBInfo
        'Crea la connessione e recupera i parametri
        Debug.Assert(Me.m_Connect IsNot Nothing, "m_Connect non inizializzata")

        Dim di As New CDBInfo(nomeGruppo, NetworkAdd)
        OperationTotalStep(0, 3, ResourcesString("tmReadTotalDataInProgress"))
        OperationCurrentStep(1, "")
        Dim m As New List(Of CMemoryMap)
        di.Add(m, Me.m_InstrInfo, MemoryMapReadWrite.Read)
        For Each mm As CMemoryMap In m
            If Me.m_PendingFormClosing Then
                Trace.WriteLine("m_PendingFormClosing")
                Me.m_Connect.CancelTxRx()
            End If

            If Not Me.m_Connect.ReadMemory(di.NetworkAdd, mm.Address, mm.NumWord, mm.MemoryMap) Then
                Me.HandleCommError()
                Return Nothing
            End If
        Next

        'Setta gli oggetti con mappa i valori letti
        di.GetMap()

        OperationCurrentStep(2, "")
        If Not SetFileInfoRecord(di.FileInfoEvent) Then Return Nothing

        OperationCurrentStep(3, "")
        If Not SetFileInfoRecord(di.FileInfoData) Then Return Nothing

        Return di
    End Function

    'Legge i records del gruppo
    Private Function ReadDBGruppo(ByVal IDGruppo As Integer) As Boolean
        Dim GruppoExtractor As New CGruppoMaster()

        If IDGruppo = -1 Then
            Me.m_Connect.CommConfig.VerifyModule = EnumVarie.eVerifyModule.NoVerify
            Me.m_NetworkAdd = Me.m_Connect.CommConfig.NetworkAdd
            Me.lblInstrInfo.Text = System.String.Format(ResourcesString("tmAddrNetwork"), "", Me.m_NetworkAdd)

        Else                    'RS485
            GruppoExtractor.LoadDataFromDBInstr(IDGruppo)
            GruppoExtractor.NomeImpianto = Me.m_DownloadImpianto.NomeImpianto
            Me.m_NetworkAdd = GruppoExtractor.RealNetworkAdd
            Me.lblInstrInfo.Text = System.String.Format(ResourcesString("tmAddrNetwork"), GruppoExtractor.NomeGruppo, Me.m_NetworkAdd)
        End If

        'Legge le info sullo strumento e verifica il tipo di strumento
        If Not ReadInstrInfo(Me.m_NetworkAdd) Then Return False

        'verifica la password
        If Not Me.VerifyPassword() Then Return False

        Dim i As Short

        Me.lblInstrInfo.Text = System.String.Format(ResourcesString("tmAddrNetwork"), Me.m_InstrInfo.GruppoMaster.NomeGruppo, Me.m_NetworkAdd)

        If Me.m_Connect.CommConfig.VerifyModule = EnumVarie.eVerifyModule.VerifyModuleType Then
            For i = 0 To 14
                If Me.m_InstrInfo.GruppoMaster.RealModule(i) Then
                    If GruppoExtractor(i) <> Me.m_InstrInfo.GruppoMaster(i) Then
                        MsgBox(ResourcesString("tmErrorModule"), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, ResourcesString("tmErrorComm"))
                        Return False
                    End If
                End If
            Next
            'Verifica Impianto e gruppo
            If (Me.m_InstrInfo.GruppoMaster.NomeImpianto <> GruppoExtractor.NomeImpianto) Or (Me.m_InstrInfo.GruppoMaster.NomeGruppo <> GruppoExtractor.NomeGruppo) Then
                MsgBox(ResourcesString("tmErrorNomeImpiantoGruppo"), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, ResourcesString("tmErrorComm"))
                GoTo skipdbimpianto
            End If
        End If

        'legge e setta il file info
        'Legge le info sul db dello strumento
        Dim dbnew As CDBInfo = Me.m_FileDirManager.DBInfo
        dbnew.FileInfoEvent.DownloadRecInterval = Me.m_FileDirManager.EventDownload
        dbnew.FileInfoData.DownloadRecInterval = Me.m_FileDirManager.DataDownload

        'Calcola il numero di record da leggere in modo da settare il record start e end
        'in modo da leggere solo i record richiesti
        Me.m_Connect.TestValidRecord = False

        dbnew.FileInfoEvent.DownloadRecInterval = Me.m_FileDirManager.EventDownload And Not Me.m_FileDirManager.ServiceNumRecEventToRead = 0
        dbnew.FileInfoData.DownloadRecInterval = Me.m_FileDirManager.DataDownload And Not Me.m_FileDirManager.ServiceNumRecDataToRead = 0

        Dim recEnd As Integer
        Dim recStart As Integer
        If dbnew.FileInfoEvent.DownloadRecInterval Then
            If dbnew.FileInfoEvent.RecEnd < 10000 Then
                If Me.m_FileDirManager.ServiceNumRecEventToRead < 0 Then
                    recEnd = dbnew.FileInfoEvent.RecStart + 10000 - 1   'record con indice maggiore
                    recStart = recEnd + Me.m_FileDirManager.ServiceNumRecEventToRead + 1
                Else
                    recStart = dbnew.FileInfoEvent.RecEnd + 1           'record con indice minore
                    recEnd = recStart + Me.m_FileDirManager.ServiceNumRecEventToRead - 1
                End If
            Else
                If Me.m_FileDirManager.ServiceNumRecEventToRead < 0 Then
                    recEnd = dbnew.FileInfoEvent.RecStart - 1           'record con indice maggiore
                    recStart = recEnd + Me.m_FileDirManager.ServiceNumRecEventToRead + 1
                Else
                    recStart = dbnew.FileInfoEvent.RecEnd - 10000 + 1   'record con indice minore
                    recEnd = recStart + Me.m_FileDirManager.ServiceNumRecEventToRead - 1
                End If
            End If
            dbnew.SetNewFileInfoEvent(CShort(recStart), CShort(recEnd))
        End If

        If dbnew.FileInfoData.DownloadRecInterval Then

            If dbnew.FileInfoData.RecEnd < 10000 Then
                If Me.m_FileDirManager.ServiceNumRecDataToRead < 0 Then
                    recEnd = dbnew.FileInfoData.RecStart + 10000 - 1    'record con indice maggiore
                    recStart = recEnd + Me.m_FileDirManager.ServiceNumRecDataToRead + 1
                Else
                    recStart = dbnew.FileInfoData.RecEnd + 1            'record con indice minore
                    recEnd = recStart + Me.m_FileDirManager.ServiceNumRecDataToRead - 1
                End If
            Else
                If Me.m_FileDirManager.ServiceNumRecDataToRead < 0 Then
                    recEnd = dbnew.FileInfoData.RecStart - 1            'record con indice maggiore
                    recStart = recEnd + Me.m_FileDirManager.ServiceNumRecDataToRead + 1
                Else
                    recStart = dbnew.FileInfoData.RecEnd - 10000 + 1    'record con indice minore
                    recEnd = recStart + Me.m_FileDirManager.ServiceNumRecDataToRead - 1
                End If
            End If

            dbnew.SetNewFileInfoData(CShort(recStart), CShort(recEnd))
        End If

        'PASSO 3 STEP: Download dei dati da extractor
        For Each InfoDB As IDownloadDB In Me.m_DownloadManager.Add(dbnew)
            If InfoDB.FileInfo.DownloadRecInterval And Not InfoDB.FileInfo.IDFile = -1 Then
                InfoDB.ProcessModeStatus = ProcessMode.InProgress
                If DoDownload(InfoDB) < 0 Then
                    'errore di comunicazione avvenuto, esce
                    InfoDB.ProcessModeStatus = ProcessMode.DownloadCommError
                    Return False
                Else
                    InfoDB.ProcessModeStatus = ProcessMode.Normal
                End If
            End If
        Next

        Return True

skipdbimpianto:

        Return False
    End Function

    '******************************************************************************************************
    'Effettua il download dei record
    '******************************************************************************************************
    Private Function DoDownload(ByVal InfoDB As IDownloadDB) As Integer
        Trace.WriteLine(String.Format("Download di {0} record strumento indirizzo {1}", InfoDB.FileInfo.TotalRec, InfoDB.FileInfo.NetworkAdd))

        'Gestisce i progress bar
        Dim MainMsg As String = ""
        If InfoDB.FileInfo.FileType = DBType.Events Then
            MainMsg = ResourcesString("tfReadEventsInProgress")
        ElseIf InfoDB.FileInfo.FileType = DBType.Data Then
            MainMsg = ResourcesString("tfReadDataInProgress")
        End If
        OperationTotalStep(InfoDB.FileInfo.RecStart, InfoDB.FileInfo.RecEnd, MainMsg)

        Dim mappable As IMemoryMap = CType(InfoDB, IMemoryMap)

        Dim listMemoryMap As New List(Of CMemoryMap)
        mappable.Add(listMemoryMap, Me.m_InstrInfo, MemoryMapReadWrite.Read)

        For Each mm As CMemoryMap In listMemoryMap
            If Me.m_PendingFormClosing Then
                Trace.WriteLine("m_PendingFormClosing")
                Me.m_Connect.CancelTxRx()
            End If

            If Not Me.m_Connect.ReadMemory(InfoDB.FileInfo.NetworkAdd, mm.Address, mm.NumWord, mm.MemoryMap) Then
                Me.HandleCommError()
                Return -1
            End If
        Next

        'Setta gli oggetti con mappa i valori letti
        mappable.GetMap()

        Dim dBuffer() As Byte = New Byte(InfoDB.FileInfo.RecLen * 2 - 1) {}
        Dim recstart As Short = InfoDB.FileInfo.RecStart

        Dim totrec As Short = CShort(InfoDB.FileInfo.RecEnd - recstart) + 1S
        'Legge i records
        For recIndex As Short = recstart To InfoDB.FileInfo.RecEnd
            Trace.WriteLine(String.Format("Leggo il record {0}", InfoDB.FileInfo.GetRealRecNumber(recIndex)))

            If Me.m_PendingFormClosing Then
                Trace.WriteLine("m_PendingFormClosing")
                Me.m_Connect.CancelTxRx()
            End If

            Me.OperationCurrentStep(recIndex, System.String.Format(ResourcesString("tmTransferDataMemory"), _
                                                                   System.String.Format("{0:D} ({1:D})", totrec, CShort(recIndex - recstart) + 1)))

            If Not Me.m_Connect.ReadRecordFile(InfoDB.FileInfo.NetworkAdd, InfoDB.FileInfo.IDFile, InfoDB.FileInfo.GetRealRecNumber(recIndex), InfoDB.FileInfo.RecLen, dBuffer) Then
                Me.HandleCommError()
                Return -1
            End If

            Me.pbTransfer.Value = CInt(recIndex)

            'Processa il record per salvarlo in file bin o txt
            InfoDB.ProcessRecord(dBuffer)
        Next

        Return InfoDB.FileInfo.TotalRec
    End Function


    'Attiva la connessione
    Private Function ActivateConnection() As Boolean
        Dim myConnectionStatus As ConnectStatus
        Debug.Assert(Me.m_Connect IsNot Nothing, "m_Connect non inizializzata")

        Try
            'Apre la porta seriale e, in base ai parametri, setta la connessione in RS232 o 485
            Me.m_Connect.SetOperationCallBack(AddressOf Me.OperationTotalStep, AddressOf Me.OperationCurrentStep)

            If Me.m_Action = EnumVarie.eAction.ServiceTestTxRxImpiantoRs485 Then
                myConnectionStatus = Me.m_Connect.OpenConnection(Me.m_Connect.CommConfig.ComPort, Me.m_Connect.CommConfig.BaudRate)
            Else
                myConnectionStatus = Me.m_Connect.OpenConnection()
            End If

            Select Case myConnectionStatus
                Case ConnectStatus.Cancel  'Operazione annullata dall'utente
                    Trace.WriteLine("Operazione annullata !!!")
                    Return False
                Case ConnectStatus.ComPortNotPresentOrBusy
                    Trace.WriteLine("Errore nell'apertura della porta seriale")
                    MsgBox(ResourcesString("tmErrorOpenRs232"), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, ResourcesString("tmErrorComm"))
                    Return False
                Case ConnectStatus.Fail
                    Trace.WriteLine("Errore nell'autorilevamento del baudrate")
                    MsgBox(ResourcesString("tmErrorAutoDetect"), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, ResourcesString("tmErrorComm"))
                    Return False    'stampare messaggio di errore di connessione
            End Select

            Return True
        Finally
            Me.m_Connect.SetOperationCallBack(Nothing, Nothing)
        End Try
    End Function

    'gestisce gli errori di comunicazione
    Private Function HandleCommError() As Boolean
        If Me.m_Action = EnumVarie.eAction.ManualDownloadDataEvent Then 'Download manuale
            If Me.m_Connect.CommunicationStatus = eSerialError.KillProcess Then
                Return False
            ElseIf Me.m_Connect.CommunicationStatus = eSerialError.TimeOut Then
                MsgBox(ResourcesString("tmErrorTimeOut"), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, ResourcesString("tmErrorComm"))
            ElseIf Me.m_Connect.CommunicationStatus = eSerialError.UARTError Then
                MsgBox(ResourcesString("tmErrorUart"), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, ResourcesString("tmErrorComm"))
            ElseIf Me.m_Connect.CommunicationStatus = eSerialError.CRCError Then
                MsgBox(ResourcesString("tmErroreCRC"), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, ResourcesString("tmErrorComm"))
            End If
        Else    'downlad automatico
            If (Me.m_Connect.CommunicationStatus = eSerialError.KillProcess) Then
                Return False
            ElseIf (Me.m_Connect.CommunicationStatus <> eSerialError.Success) Then
                If Me.m_InstrInfo.ValidInfo Then
                    CProcessError.ProcessErrorComm(Me.m_InstrInfo.GruppoMaster.NomeGruppo, Me.m_InstrInfo.NetworkAdd)
                Else
                    CProcessError.ProcessErrorComm("No instrument info", Me.m_InstrInfo.NetworkAdd)
                End If
            End If
        End If

        Return True
    End Function

#End Region

#Region "Funzioni private"

    '***************************************************************************
    ' Function GetListaIDGruppi
    ' Descrizione:
    ' Ritorna un array boundato con la lista degli ID dei gruppi da processare
    ' Parametri: di: dati per l'esecuzione dell'operazione di download
    ' Ritorno: Array boundato con la lista degli ID dei gruppi
    ' Storia delle modifiche:
    ' 
    '*************************Storia delle modifiche****************************
    ' 2006/06/15:
    '     Creazione
    '***************************************************************************
    Private Function GetListaIDGruppi(ByVal di As CDownloadImpianto) As Integer()
        Dim GruppoMaster As InstrProgramDataSet.CGruppoMasterRow
        Dim GruppoMasterDim As InstrProgramDataSet.CGruppoMasterDataTable


        'Seleziona in base al fatto se il download è da singolo gruppo o da impianto
        If di.SelectGruppo = EnumVarie.eSelGruppoDownload.Impianto Then
            GruppoMasterDim = My.DataBase.DBInstrConfig.AdapterManager.CGruppoMasterTableAdapter.GetDataByGruppiPerImpianto(New Integer?(di.IDImpianto))
            Debug.Assert(GruppoMasterDim.Rows.Count <> 0, "Non ci sono gruppi per questo impianto!!!")
            GruppoMaster = GruppoMasterDim(0)

            Dim res(GruppoMasterDim.Count - 1) As Integer
            For i As Integer = 0 To GruppoMasterDim.Count - 1
                res(i) = GruppoMasterDim(i).IDGruppo
            Next
            Return res
        Else
            Return New Integer() {di.IDGruppo}
        End If
    End Function

    '***************************************************************************
    ' Sub OperationTotalStep
    ' Descrizione:
    '  Imposta i progressbar
    ' Parametri: StartStep: Startstep del progressbar relativo allo step
    '            EndStep:   Endstep del progressbar relativo allo step
    '            MainMsg:   Messaggio da attribuire al totale dello step
    ' Ritorno: 
    ' Storia delle modifiche:
    ' 
    '*************************Storia delle modifiche****************************
    ' 2006/06/15:
    '     Creazione
    '***************************************************************************
    Private Sub OperationTotalStep(ByVal StartStep As Integer, ByVal EndStep As Integer, ByVal MainMsg As String)
        If EndStep < StartStep Then EndStep = StartStep
        Me.pbTransfer.Minimum = StartStep
        Me.pbTransfer.Maximum = EndStep
        Me.pbTransfer.Value = StartStep
        Me.pbTransfer.Refresh()
        Me.lblMain.Text = MainMsg
        Me.lblMain.Refresh()
        Me.lblDetail.Text = ""
        Me.lblDetail.Refresh()
    End Sub

    '***************************************************************************
    ' Sub OperationCurrentStep
    ' Descrizione:
    ' Aggiorna la percentuale del progressbar relativo allo step
    ' Parametri: CurrentStep: percentuale dello step da settare
    ' Ritorno: 
    ' Storia delle modifiche:
    ' 
    '*************************Storia delle modifiche****************************
    ' 2006/06/15:
    '     Creazione
    '***************************************************************************
    Private Sub OperationCurrentStep(ByVal CurrentStep As Integer, ByVal StepMsg As String)

        If CurrentStep > Me.pbTransfer.Maximum Then
            CurrentStep = Me.pbTransfer.Maximum
        End If

        Me.pbTransfer.Value = CurrentStep
        Me.pbTransfer.Refresh()
        Me.lblDetail.Text = StepMsg
        Me.lblDetail.Refresh()
    End Sub

    '***************************************************************************
    ' Sub OperationIncrementStepAround
    ' Descrizione:
    ' Incrementa la percentuale del progressbar relativo allo step
    ' Parametri: IncrPercentuale: percentuale di incremento
    ' Ritorno: 
    ' Storia delle modifiche:
    ' 
    '*************************Storia delle modifiche****************************
    ' 2006/06/15:
    '     Creazione
    '***************************************************************************
    Private Sub OperationIncrementStepAround(ByVal IncrPercentuale As Integer, ByVal StepMsg As String)
        Dim Scarto As Integer = CInt((Me.pbTransfer.Maximum - Me.pbTransfer.Minimum) / 100 * IncrPercentuale)

        'Gestisce il valore finale dello scarto e procede in maniera circolare
        If Me.pbTransfer.Value + Scarto > Me.pbTransfer.Maximum Then Me.pbTransfer.Value = Me.pbTransfer.Minimum
        Me.pbTransfer.Increment(Scarto)
        Me.pbTransfer.Refresh()
        Me.lblDetail.Text = StepMsg
        Me.lblDetail.Refresh()
    End Sub

#End Region

#Region "Gestione EventForm"

    '***************************************************************************
    ' Sub cmdCancel_Click
    ' Descrizione:
    ' Esce dall'operazione
    ' Parametri: 
    ' Ritorno: 
    ' Storia delle modifiche:
    ' 
    '*************************Storia delle modifiche****************************
    ' 2006/06/15:
    '     Creazione
    ' 2006/11/17:
    '     Aggiunto il flag che indica che la chiusura della form è da effettuarsi
    '***************************************************************************
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.m_PendingFormClosing = True
        Me.m_Connect.CancelTxRx()
    End Sub

    '******************************************************************************************
    'prima di uscire dalla form controlla che non ci siano operazioni in essa per essere completate
    'altrimenti permette l'uscita solo quando la gestione della form è stata completata
    '******************************************************************************************
    Private Sub FService_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not Me.m_PendingFormClosing Then
            Me.m_PendingFormClosing = True
            e.Cancel = True
        Else
            'Allora la gestione della form è già terminata
            Me.m_Connect.CancelTxRx()
        End If
    End Sub

    '******************************************************************************************
    'verifica la password
    '******************************************************************************************
    Private Function VerifyPassword() As Boolean
        'verifica la password
        If (Me.m_InstrInfo.PasswordSetupCfg = 0) Or (Me.m_Connect.CommConfig.Password = CInstrInfo.PassPourTout) Then
            'Non richiede la password
            Return True
        End If

        If Me.m_Connect.CommConfig.Password <> Me.m_InstrInfo.PasswordSetupCfg Then
            If Me.m_Action = EnumVarie.eAction.AutomaticDownloadDataEvent Then
                CProcessError.ProcessErrorPassword(Me.m_InstrInfo.GruppoMaster.NomeGruppo, Me.m_InstrInfo.NetworkAdd)
            Else
                MsgBox(ResourcesString("tmIncorrectPassword"), MsgBoxStyle.Exclamation)
            End If
            Return False
        End If

        Return True
    End Function

    Private Function SetFileInfoRecord(ByVal fi As CFileInfo) As Boolean
        If fi.IDFile >= 0 Then
            Dim d() As Byte = New Byte(fi.RecLen * 2 - 1) {}
            If Not Me.m_Connect.ReadRecordFile(fi.NetworkAdd, fi.IDFile, fi.GetRealRecNumber(fi.RecStart), fi.RecLen, d) Then
                Me.HandleCommError()
                Return False
            End If

            Dim ch As New CDateTimeHeader(d)
            fi.DataStart = ch.DataRecord
            fi.OraStart = ch.TimeRecord

            If Not Me.m_Connect.ReadRecordFile(fi.NetworkAdd, fi.IDFile, fi.GetRealRecNumber(fi.RecEnd), fi.RecLen, d) Then
                Me.HandleCommError()
                Return False
            End If

            ch = New CDateTimeHeader(d)
            fi.DataEnd = ch.DataRecord
            fi.OraEnd = ch.TimeRecord
        End If

        Return True
    End Function


    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

#End Region

End Class

Option Strict On
Option Explicit On

''' <summary>
''' Progress dialog that drives the whole download inside Shown. The outcome is returned as its
''' DialogResult.
''' </summary>
Friend Class FDBDownload

#Region " Declarations "
    'Property
    Private WithEvents m_Connect As CModbusConnect
    Private m_InstrInfo As CInstrInfo = Nothing
    ''' <summary>
    ''' Address of the instrument currently being handled. It is shared by the manual and automatic
    ''' group reads.
    ''' </summary>
    Private m_NetworkAdd As Short
    Private m_Action As eAction
    Private m_DownloadImpianto As CDownloadImpianto = Nothing
    Private m_FileDirManager As CFileDirManager = Nothing
    'Proprietà gestione tortalor lista di oggetti per effettuare il download dei record
    Private m_DownloadManager As CProcessDownloadDBManager
    'Gestione uscita di sicurezza dalla maschera
    Private m_PendingFormClosing As Boolean = False
    'Esito di Shown, dato alla forma solo alla fine: Mono chiude una forma modale appena si imposta DialogResult
    Private m_Result As Windows.Forms.DialogResult
#End Region

#Region " Metodi e Property Pubblici e qielli richiesti da interfacce "
    ''' <summary>
    ''' The connection object is created here, but the port is opened only while the form is being
    ''' shown.
    ''' </summary>
    Public Sub New(ByVal action As eAction, ByVal pcc As CCommConfig, ByVal di As CDownloadImpianto, ByVal fdm As CFileDirManager)

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent
        m_Action = action
        m_DownloadImpianto = di
        m_FileDirManager = fdm
        m_Connect = New CModbusConnect(pcc)
    End Sub
#End Region

#Region " Procedura e metodi Private "
    Private Sub FDBDownload_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Icon = My.Resources.ActivateAutomaticDownloadIco

        cmdCancel.Text = ResourcesString("tfCancelButton")

    End Sub

    ''' <summary>
    ''' All the work runs inside this handler. The explicit Refresh calls repaint the labels and bar
    ''' while the handler holds the UI thread.
    ''' </summary>
    Private Sub FDBDownload_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        'Routine effettuata al caricamento tortalor maschera
        Try
            'Default dialog result
            m_Result = Windows.Forms.DialogResult.Abort

            If m_Action = eAction.ManualDownloadDataEvent Then
                'Caso tortalor lettura database singolo gruppo
                'Caso tortalor lettura database sull'impianto
                If m_Connect.CommConfig.InterfaceType = CCommConfig.EnumInterfaceType.RS232 Then
                    'Lettura database di un singolo gruppo
                    If ReadDBSingleGruppo() = False Then Exit Sub
                Else
                    'Lettura database dell'impianto
                    If ReadDBImpiantoRS485() = False Then Exit Sub
                End If
                m_Result = Windows.Forms.DialogResult.OK
            ElseIf m_Action = eAction.AutomaticDownloadDataEvent Then
                'Lettura automatica eventi e dati su impianto RS485.
                'Questo caso può essere fatto solo via RS485
                m_Result = AutomaticReadDBImpiantoRS485()
            ElseIf m_Action = eAction.TestDBConvert Then
                'Effettua un test per convertire il db tortalor misura e per generare il file .xls per EXCEL
                Dim ddb As New CProcessMisure("D:\VisualStudio2008\Project\Eos-ArraySoft\Eos-ArraySoft\bin\Debug\BinaryMeasureEvent\Misure_31102011_230333.mem", _
                                              "D:\VisualStudio2008\Project\Eos-ArraySoft\Eos-ArraySoft\bin\Debug\BinaryMeasureEvent\Misure.xls", 1)

                ddb.SetOperationCallBack(AddressOf OperationTotalStep, AddressOf OperationCurrentStep)
                lblInstrInfo.Text = ResourcesString("tmConvertDataDB")
                ddb.TerminateProcess()
                m_Result = Windows.Forms.DialogResult.OK

            End If

        Catch ex As Exception
            ' Traccio l'errore
            Trace.WriteLine(ex.Message)
            Trace.WriteLine(ex.StackTrace)
            'Ripasso l'eccezione indicando che l'errore è stato gestito
            Throw New ApplicationException(ResourcesString("tmManagedExceptionSendDBG"))
        Finally
            'Chiudo la forma
            m_PendingFormClosing = True
            DialogResult = m_Result
            Me.Close()
        End Try

    End Sub

    Private Function ReadDBImpiantoRS485() As Boolean
        'Routine per la lettura manuale del database dell'impianto caso assegnazione del network address manuale
        'Estraggo la lista di gruppi che sono presenti sull'impianto
        Dim listGruppi() As Integer = GetListaIDGruppi(m_DownloadImpianto)
        If listGruppi.Count > 1 Then
            'Ho un impianto a più gruppi
            Me.Text = ResourcesString("tmDownloadDataEventImpianto")
        Else
            'Ho un solo gruppo impostato per l'impianto
            Me.Text = ResourcesString("tmDownloadDataEventGruppo")
        End If


        'Da questo gruppo prendo l'indirizzo di network unico e la baudrate per governare l'impianto
        Dim g_Master As New CGruppoMaster
        g_Master.LoadDataFromDBInstr(listGruppi(0))
        g_Master.NomeImpianto = m_DownloadImpianto.NomeImpianto
        ' The whole plant is reached through one manual network address and baud rate, both taken
        ' from the first group in the list.
        m_Connect.CommConfig.SelNetworkAdd = eNetworkAdd.Manual
        m_Connect.CommConfig.NetworkAdd = g_Master.RealNetworkAdd
        ' carico i parametri esterni per poter aprire la connessione tortalor VMU-M
        Dim recExt As New CVmuMMainParameter(g_Master)
        ' The baud rate value stored for the selected group is mapped through ListValidBaudRate
        ' before the port is opened.
        recExt.LoadDataFromDBInstr(listGruppi(0))
        m_Connect.CommConfig.BaudRate = m_Connect.CommConfig.ListValidBaudRate(recExt.BaudRate)

        'Apro connessione
        If ActivateConnection() = False Then Return False

        'Avvio la procedura di transfert dei database dell'impianto
        m_DownloadManager = New CProcessDownloadDBManager(m_DownloadImpianto, m_FileDirManager)

        'Agancio le procedure di CallBack per la visualizzazione tortalor progress bar con la barra di stato
        m_DownloadManager.SetOperationCallBack(AddressOf OperationTotalStep, AddressOf OperationCurrentStep)

        Try
            'Routine per effettuare la lettura impostando gli indirizzi di networt automatico
            '----------------------------------------------------------------------------------------------------
            For Each idGruppo As Integer In listGruppi
                ' The first group that fails stops the manual download. The manager is cancelled
                ' before it is terminated.
                If ReadDBGruppo(idGruppo) = False Then
                    m_DownloadManager.Cancel()
                    m_DownloadManager.TerminateProcess()
                    Return False
                End If
            Next

            lblInstrInfo.Text = ""
            lblInstrInfo.Refresh()
            m_DownloadManager.TerminateProcess()

            Return True
        Finally
            ' The port is closed on every exit, including exceptions, after the return value has
            ' been decided.
            m_Connect.CloseConnection()
        End Try
    End Function
    Private Function ReadDBSingleGruppo() As Boolean
        'Routine che effettua il download del database su strumento singolo. Questo caso può accadere solo con connessione RS232 per:
        '-modulo 2
        '-modulo di comunicazione VM-U
        '-modulo di comunicazione VM-S senza impianto.
        '         In questi casi, dallo strumento, non posso conoscere il gruppo a cui è connesso ma SOLO l'indirizzo di rete assegnato
        Me.Text = ResourcesString("tmDownloadDataEventGruppo")
        If ActivateConnection() = False Then Return False

        'Avvio la procedura per il caricamento dei record 
        m_DownloadManager = New CProcessDownloadDBManager(m_DownloadImpianto, m_FileDirManager)

        'Agancio le procedure di CallBack per la visualizzazione tortalor progress bar con la barra di stato
        m_DownloadManager.SetOperationCallBack(AddressOf OperationTotalStep, AddressOf OperationCurrentStep)

        Try
            If ReadDBGruppo(-1) = False Then
                m_DownloadManager.Cancel()
                m_DownloadManager.TerminateProcess()
                Return False
            End If
            lblInstrInfo.Text = ""
            m_DownloadManager.TerminateProcess()

            Return True
        Finally
            'Chiudo porta di comunicazione soltanto se non è già stato perso l'handle sulla connessione
            m_Connect.CloseConnection()
        End Try
    End Function
    Private Function ReadInstrInfo(ByVal NetworkAdd As Short) As Boolean
        Trace.WriteLine("Start ReadInstrInfo()")
        'Lettura informazioni sullo strumento
        m_InstrInfo = New CInstrInfo(NetworkAdd)

        'Mi preparo la lista di memory MAP
        Dim listMemoryMap As New List(Of CMemoryMap)

        m_InstrInfo.Add(listMemoryMap, Nothing, MemoryMapReadWrite.Read)

        'Richiamo la callback di totalstep
        OperationTotalStep(0, listMemoryMap.Count - 1, ResourcesString("tmDetectModuleInProgress")) 'Sequenza di riconoscimento dei moduli presenti sullo strumento

        'Visita ciclicamente tutta la lista facendo le varie letture
        For i As Integer = 0 To listMemoryMap.Count - 1
            If m_Connect.ReadMemory(m_InstrInfo.NetworkAdd, listMemoryMap(i).Address, listMemoryMap(i).NumWord, listMemoryMap(i).MemoryMap) = False Then
                'Gestione errore di comunicazione
                HandleCommError()
                Return False
            End If
            OperationCurrentStep(i, "")
        Next i

        ' The reads are only decoded once every block has arrived.
        m_InstrInfo.GetMap()

        Trace.WriteLine("End ReadInstrInfo()")

        Return True
    End Function
    Private Function ReadDBInfo(ByVal nomeGruppo As String, ByVal NetworkAdd As Short) As CDBInfo
        'Routine che effettua la lettura delle informazioni sullo strumento e sui database che sono presenti
        Dim Ris As New CDBInfo(nomeGruppo, NetworkAdd)

        'Richiamo la callback di totalstep
        OperationTotalStep(0, 3, ResourcesString("tmReadTotalDataInProgress")) 'Lettura globale delle informazioni dell'apparato
        OperationCurrentStep(1, "")


        'Mi preparo la lista di memory MAP
        Dim listMemoryMap As New List(Of CMemoryMap)
        ' The block list depends on m_InstrInfo, so ReadInstrInfo must have succeeded for this
        ' instrument first.
        Ris.Add(listMemoryMap, m_InstrInfo, MemoryMapReadWrite.Read)

        For Each mmRec As CMemoryMap In listMemoryMap
            'Effettuo richiesta di nuova configurazione, attendendo però che il comando precedente sia terminato
            If m_PendingFormClosing Then
                Trace.WriteLine("m_PendingFormClosing")
                'E' stata richiesta la chiusura del pannello, annullo i cmmandi di IO
                m_Connect.CancelTxRx()
            End If

            If m_Connect.ReadMemory(Ris.NetworkAdd, mmRec.Address, mmRec.NumWord, mmRec.MemoryMap) = False Then
                'Gestione errore di comunicazione
                HandleCommError()
                'Esco subito, non ho i dati del database
                Return Nothing
            End If

        Next

        'Visto che ho fatto tutte le letture assegno la memorymap pronta per essere interpretata
        Ris.GetMap()
        OperationCurrentStep(2, "") 'Interpretazione data

        'Leggo i dati che riguardano il database degli eventi
        If SetFileInfoRecord(Ris.FileInfoEvent) = False Then Return Nothing

        OperationCurrentStep(3, "") 'Interpretazione data

        'Leggo i dati che riguardano il database dei dati
        If SetFileInfoRecord(Ris.FileInfoData) = False Then Return Nothing


        'Ho i dati sullo strumento, controllo se sono presenti record e nel caso eseguo il download
        Return Ris
    End Function
    Private Function ReadDBGruppo(ByVal IDGruppo As Integer) As Boolean
        'Routine per la lettura del database su di un gruppo
        'Carica i dati dal database del gruppo che mi interessa e me li carica in un oggetto e controllo che gli input siano validi
        Dim g_MasterDB As New CGruppoMaster

        ' -1 means a single instrument over RS232 with no known group. The address comes from the
        ' connection settings, and VerifyModule is forced to NotPresent so the module and name
        ' checks below are skipped, because g_MasterDB stays empty. The setting stays on the
        ' shared CommConfig.
        If IDGruppo = -1 Then
            'Caso tortalor lettura database non basato su indirizzo di network automatico
            'Se arrivo qui devo leggere il classico modulo 2, uno qualunque di VMU-M o VMU-S senza impianto
            m_Connect.CommConfig.VerifyModule = eVerifyModule.NoVerify

            'Assegno un network fittizio a questo impianto
            m_NetworkAdd = m_Connect.CommConfig.NetworkAdd
            ' The group name is left empty here because it is only known once the instrument
            ' itself has been read.
            lblInstrInfo.Text = String.Format(ResourcesString("tmAddrNetwork"), "", m_NetworkAdd)

        Else
            g_MasterDB.LoadDataFromDBInstr(IDGruppo)
            g_MasterDB.NomeImpianto = m_DownloadImpianto.NomeImpianto
            'Assegno un network fittizio a questo impianto
            m_NetworkAdd = g_MasterDB.RealNetworkAdd
            lblInstrInfo.Text = String.Format(ResourcesString("tmAddrNetwork"), g_MasterDB.NomeGruppo, m_NetworkAdd)

        End If


        'Prendo le configurazioni di cui ho bisogno
        If ReadInstrInfo(m_NetworkAdd) = False Then Return False
        'Il passord letto corrisponde a quello inserire dall'utilizzatore
        If VerifyPassword() = False Then Return False
        lblInstrInfo.Text = String.Format(ResourcesString("tmAddrNetwork"), m_InstrInfo.GruppoMaster.NomeGruppo, m_NetworkAdd)

        ' Only the 15 module slots, 0 to 14, that the instrument reports as really present are
        ' compared with the stored group. Slots it reports as absent are not checked.
        If m_Connect.CommConfig.VerifyModule = eVerifyModule.VerifyModuleType Then
            'Se questo parametro è a true effettuo la verifica che il gruppo connesso appartenga a quello del database
            'Verifica tortalor presenza dei moduli
            For i As Int16 = 0 To 14
                If m_InstrInfo.GruppoMaster.RealModule(i) = True Then
                    'Verifico che lo strumento connesso abbia gli stessi moduli assegnati al gruppo
                    If g_MasterDB(i) <> m_InstrInfo.GruppoMaster(i) Then
                        'Errore nella connessione dei moduli
                        MsgBox(ResourcesString("tmErrorModule"), MsgBoxStyle.Exclamation, ResourcesString("tmErrorComm"))
                        'Sta connesso uno strumento diverso
                        'Annullo procedura di lettura automatica database
                        Return False
                    End If
                End If
            Next
            'Verifico che il nome dell'impianto e gruppo siano identici a quelli che ho letto dallo strumento
            If (m_InstrInfo.GruppoMaster.NomeImpianto <> g_MasterDB.NomeImpianto) Or (m_InstrInfo.GruppoMaster.NomeGruppo <> g_MasterDB.NomeGruppo) Then
                'Errore nel nome del gruppo e tortalor stazione
                MsgBox(ResourcesString("tmErrorNomeImpiantoGruppo"), MsgBoxStyle.Exclamation, ResourcesString("tmErrorComm"))
                'Annullo procedura di lettura automatica database
                'E stato richiesto di cancellare la procedura
                Return False
            End If

        End If

        'Leggo il database sul gruppo in esame
        Dim DBinfo As CDBInfo = ReadDBInfo(m_InstrInfo.GruppoMaster.NomeGruppo, m_NetworkAdd)
        ' Nothing means a communication or file-bounds error, already reported by HandleCommError.
        If DBinfo Is Nothing Then Return False

        'Setto gli intervalli di download dei file
        DBinfo.FileInfoEvent.DownloadRecInterval = m_FileDirManager.EventDownload
        DBinfo.FileInfoData.DownloadRecInterval = m_FileDirManager.DataDownload

        'Scarico gli eventi in base a quello che l'utente ha selezionato, solo in questo caso devo effettura l'appuntamento preventivo
        'Nel caso invece che sia attiva la generazione automatica dei record da scaricare, l'algoritmo realizzato scarica SOLO i record nuovi non scaricati
        'e non si ha bisogno di appuntamento preventivo.
        If m_FileDirManager.DownloadMode = eDownloadRecMode.ChooseIntervalDate Then
            'Effettuata la ricerca dei record da scaricare
            If FindRecordDate(DBinfo, _
                              m_FileDirManager.DateStart, _
                              m_FileDirManager.DateEnd) = False Then
                Return False
            End If
        End If

        'Avvio la procedura per il caricamento dei record 
        For Each proc As IDownloadDB In m_DownloadManager.Add(DBinfo)
            ' A file is downloaded only when it was requested and the instrument reports a file
            ' for it. An IDFile of -1 means none.
            If proc.FileInfo.DownloadRecInterval = True And proc.FileInfo.IDFile <> -1 Then
                'Effettuo il download dei dati che ho richiesto
                proc.ProcessModeStatus = ProcessMode.InProgress
                ' DoDownload returns -1 on a communication error. A count of 0 is still success.
                If DoDownload(proc) < 0 Then
                    'Errore nel download dei dati
                    proc.ProcessModeStatus = ProcessMode.DownloadCommError
                    Return False
                End If
                proc.ProcessModeStatus = ProcessMode.Normal
            End If
        Next

        Return True
    End Function

    Private Function AutomaticReadDBImpiantoRS485() As Windows.Forms.DialogResult
        'Routine per la lettura automatica dei database degli strumenti RS485 (VMU-M/VMU-S)
        'Estraggo la lista di gruppi che sono presenti sull'impianto
        Dim Ris As Windows.Forms.DialogResult = DialogResult.OK
        Dim listGruppi() As Integer = GetListaIDGruppi(m_DownloadImpianto)
        Me.Text = ResourcesString("tmDownloadDataEventImpianto")

        'Da questo gruppo prendo l'indirizzo di network unico e la baudrate per governare l'impianto
        Dim g_Master As New CGruppoMaster
        g_Master.LoadDataFromDBInstr(listGruppi(0))
        g_Master.NomeImpianto = m_DownloadImpianto.NomeImpianto
        m_Connect.CommConfig.SelNetworkAdd = eNetworkAdd.Manual
        m_Connect.CommConfig.NetworkAdd = g_Master.RealNetworkAdd
        ' carico i parametri esterni per poter aprire la connessione tortalor VMU-M
        Dim recExt As New CVmuMMainParameter(g_Master)
        recExt.LoadDataFromDBInstr(listGruppi(0))
        m_Connect.CommConfig.BaudRate = m_Connect.CommConfig.ListValidBaudRate(recExt.BaudRate)

        'Apro connessione
        If ActivateConnection() = False Then Return DialogResult.Abort

        'Avvio la procedura di transfert dei database dell'impianto
        m_DownloadManager = New CProcessDownloadDBManager(m_DownloadImpianto, m_FileDirManager)

        'Agancio le procedure di CallBack per la visualizzazione tortalor progress bar con la barra di stato
        m_DownloadManager.SetOperationCallBack(AddressOf OperationTotalStep, AddressOf OperationCurrentStep)

        Try

            ' The log is opened for the plant before any group. It is closed only on the normal
            ' path, once the downloads and resets are done.
            CProcessError.StartDownloadNetwork(m_DownloadImpianto.NomeImpianto)

            'Routine per effettuare la lettura impostando gli indirizzi di networt automatico
            '----------------------------------------------------------------------------------------------------
            For Each idGruppo As Integer In listGruppi
                ' OK moves on to the next group. Cancel cancels the manager and stops the whole
                ' plant. Any other result is kept in Ris and the loop continues, so one failed
                ' group makes the overall result Abort unless a later group cancels.
                Dim tmpRis As Windows.Forms.DialogResult = AutomaticReadDBGruppo(idGruppo)
                If tmpRis <> DialogResult.OK Then
                    If tmpRis = Windows.Forms.DialogResult.Cancel Then
                        'Annullo download netework
                        m_DownloadManager.Cancel()
                        Ris = DialogResult.Cancel
                        Exit For
                    Else
                        Ris = tmpRis
                    End If
                End If
            Next

            lblInstrInfo.Text = ""
            lblInstrInfo.Refresh()
            ' The download manager is terminated before the reset pass. The resets run over every
            ' DBInfo the manager holds, even after a cancelled loop.
            m_DownloadManager.TerminateProcess()
            'Eseguo controllo di reset sullo strumento solo se almeno ho completato la lettura del database
            For Each DBInfo As CDBInfo In m_DownloadManager.ListDBInfo
                'Gestione del reset finale dello strumento comunicante
                If ResetCmdAutomaticDownload(DBInfo) <> Windows.Forms.DialogResult.OK Then
                    'Eseguito reset dell'indirizzo
                    If m_Connect.CommunicationStatus = eSerialError.KillProcess Then
                        Ris = DialogResult.Cancel
                        Exit For
                    Else
                        'Qualunque altro errore di comunicazione
                        Ris = DialogResult.Abort
                    End If
                End If
            Next

            'Comunico l'esito tortalor routine se c'è stato un errore bloccante, mentre ok o cancel la lascio come è
            CProcessError.EndDownloadNetwork(m_DownloadImpianto.NomeImpianto)
            Return Ris
        Finally
            'Chiudo porta di comunicazione soltanto se non è già stato perso l'handle sulla connessione
            m_Connect.CloseConnection()
        End Try
    End Function

    Private Function AutomaticReadDBGruppo(ByVal IDGruppo As Integer) As Windows.Forms.DialogResult
        'Lettura del database su gruppo non effettuata tramite O.D.L.
        Dim g_MasterDB As New CGruppoMaster
        g_MasterDB.LoadDataFromDBInstr(IDGruppo)
        g_MasterDB.NomeImpianto = m_DownloadImpianto.NomeImpianto
        m_NetworkAdd = g_MasterDB.RealNetworkAdd
        lblInstrInfo.Text = String.Format(ResourcesString("tmAddrNetwork"), g_MasterDB.NomeGruppo, m_NetworkAdd)

        CProcessError.StepStartDownloadFile(g_MasterDB.NomeGruppo, m_NetworkAdd)

        'Prendo le configurazioni di cui ho bisogno
        If ReadInstrInfo(m_NetworkAdd) = True Then
            'Il passord letto corrisponde a quello inserire dall'utilizzatore
            If VerifyPassword() = True Then
                lblInstrInfo.Text = String.Format(ResourcesString("tmAddrNetwork"), m_InstrInfo.GruppoMaster.NomeGruppo, m_NetworkAdd)
                If m_Connect.CommConfig.VerifyModule = eVerifyModule.VerifyModuleType Then
                    'Gestione tortalor verifica corrispondenza tra gruppo e network address
                    'Se questo parametro è a true effettuo la verifica che il gruppo connesso appartenga a quello del database
                    'Verifica tortalor presenza dei moduli
                    For i As Int16 = 0 To 14
                        If m_InstrInfo.GruppoMaster.RealModule(i) = True Then
                            'Verifico che lo strumento connesso abbia gli stessi moduli assegnati al gruppo
                            If g_MasterDB(i) <> m_InstrInfo.GruppoMaster(i) Then
                                'Errore nella connessione dei moduli
                                MsgBox(ResourcesString("tmErrorModule"), MsgBoxStyle.Exclamation, ResourcesString("tmErrorComm"))
                                'Sta connesso uno strumento diverso
                                'Annullo procedura di lettura automatica database
                                Return DialogResult.Cancel
                            End If
                        End If
                    Next
                    'Verifico che il nome dell'impianto e gruppo siano identici a quelli che ho letto dallo strumento
                    If (m_InstrInfo.GruppoMaster.NomeImpianto <> g_MasterDB.NomeImpianto) Or (m_InstrInfo.GruppoMaster.NomeGruppo <> g_MasterDB.NomeGruppo) Then
                        'Errore nel nome del gruppo e tortalor stazione
                        MsgBox(ResourcesString("tmErrorNomeImpiantoGruppo"), MsgBoxStyle.Exclamation, ResourcesString("tmErrorComm"))
                        'Annullo procedura di lettura automatica database
                        'E stato richiesto di cancellare la procedura
                        Return DialogResult.Cancel
                    End If
                End If

                'Leggo il database sul gruppo in esame
                Dim DBInfo As CDBInfo = ReadDBInfo(m_InstrInfo.GruppoMaster.NomeGruppo, m_NetworkAdd)

                If DBInfo IsNot Nothing Then
                    'Setto gli intervalli di download dei file
                    DBInfo.FileInfoEvent.DownloadRecInterval = m_FileDirManager.EventDownload
                    DBInfo.FileInfoData.DownloadRecInterval = m_FileDirManager.DataDownload

                    'Avvio la procedura per il caricamento dei record 
                    For Each proc As IDownloadDB In m_DownloadManager.Add(DBInfo)
                        If proc.FileInfo.DownloadRecInterval = True And proc.FileInfo.IDFile <> -1 Then
                            'Effettuo il download dei dati che ho richiesto
                            proc.ProcessModeStatus = ProcessMode.InProgress
                            If DoDownload(proc) < 0 Then
                                'Errore nel download dei dati
                                proc.ProcessModeStatus = ProcessMode.DownloadCommError
                                GoTo EndDownload
                            End If
                            proc.ProcessModeStatus = ProcessMode.Normal
                        End If
                    Next

                    ' Only a group that got through every step logs a successful end.
                    CProcessError.StepEndOKDownloadFile(g_MasterDB.NomeGruppo, m_NetworkAdd)
                    Return DialogResult.OK

                End If
            End If
        End If

' Reached by GoTo after a failed record download, and by falling through when instrument info,
' password or database info fail. The result depends only on the serial status: KillProcess gives
' Cancel, anything else Abort.
EndDownload:
        If m_Connect.CommunicationStatus = eSerialError.KillProcess Then
            CProcessError.StepEndCancelDownloadFile(g_MasterDB.NomeGruppo, m_NetworkAdd)
            Return DialogResult.Cancel
        Else
            CProcessError.StepEndErrorDownloadFile(g_MasterDB.NomeGruppo, m_NetworkAdd)
            Return DialogResult.Abort
        End If
    End Function

    Private Function ResetCmdAutomaticDownload(ByVal DBInfo As CDBInfo) As Windows.Forms.DialogResult
        'Routine chiamata al termine tortalor lettura automatica del database che serve a resettare lo strumento sempre
        'tranne nei seguenti casi:
        'Lettura database abortita per errore di comunicazione (se ho errore di comunicazione non resetto lo strumento che vorrei leggere successivamente)
        'Lettura database di uno strumento senza aver letto nessun record (questo caso è inutile, resetto lo stesso)
        'Lettura database abortita con errore di password errata
        If DBInfo.DownloadOrExportError = True Then Return DialogResult.Abort

        lblInstrInfo.Text = String.Format(ResourcesString("tmAddrNetwork"), DBInfo.NomeGruppo, DBInfo.NetworkAdd)

        CProcessError.StepStartReset(DBInfo.NomeGruppo, DBInfo.NetworkAdd)

        ' The instrument info is read again because the write map is built against m_InstrInfo,
        ' which otherwise still holds the last instrument read during download.
        If ReadInstrInfo(DBInfo.NetworkAdd) = True Then
            lblMain.Text = ResourcesString("tmResetCmd")

            'Reset remoto dello strumento, l'ultimo comando prima di chiudere la comunicazione
            'Setto i comandi di reset sulla Memory Map dello strumento
            Dim tmpDBInfo As IMemoryMap = DBInfo
            'Mi preparo la lista di memory MAP
            Dim listMemoryMap As New List(Of CMemoryMap)
            tmpDBInfo.Add(listMemoryMap, m_InstrInfo, MemoryMapReadWrite.Write)
            'Aggiorno la Memory Map interna in base ai comandi di reset per lo strumento
            tmpDBInfo.FillMap()

            'Effettuo la scrittura dei parametri sullo strumento sempre e comunque come ultima azione
            'Visita ciclicamente tutta la lista facendo le varie letture
            For Each mmRec As CMemoryMap In listMemoryMap
                ' With a debugger attached no write is sent, yet the reset is still logged as OK
                ' and OK is returned.
                If Debugger.IsAttached = True Then
                    'In versione di debug non ho i comandi che mi permettono di fare il reset tortalor macchina
                    Trace.WriteLine("In fase di debug bypassato il reset dello strumento")
                Else
                    If m_Connect.WriteMemory(DBInfo.NetworkAdd, mmRec.Address, mmRec.NumWord, mmRec.MemoryMap) = False Then
                        HandleCommError()
                        GoTo EndReset
                    End If
                End If
            Next

            CProcessError.StepEndOKReset(DBInfo.NomeGruppo, DBInfo.NetworkAdd)

            Return DialogResult.OK
        End If

EndReset:
        If m_Connect.CommunicationStatus = eSerialError.KillProcess Then
            CProcessError.StepEndCancelDownloadFile(DBInfo.NomeGruppo, DBInfo.NetworkAdd)
            Return DialogResult.Cancel
        Else
            CProcessError.StepEndErrorDownloadFile(DBInfo.NomeGruppo, DBInfo.NetworkAdd)
            Return DialogResult.Abort
        End If
    End Function
    Private Function DoDownload(ByVal InfoDB As IDownloadDB) As Integer
        'Routine che effettua la ricerca e copia dei record nell'intervallo temporale scelto dall'utente
        'Ritorna il numero totale di record letto

        'Estraggo la struttura del database
        Trace.WriteLine(String.Format("Download di {0} record strumento indirizzo {1}", InfoDB.FileInfo().TotalRec, InfoDB.FileInfo().NetworkAdd))

        Dim bDati() As Byte
        Dim MemoryMap As IMemoryMap
        Dim RecStart As Short, TotalRec As Short
        Dim recNumber As Short
        Dim tmpMainMsg As String = ""

        'Il messaggio da mostrare se sono worm o Gross dipende anche dal tipo di database
        If InfoDB.FileInfo.FileType = DBType.Events Then
            tmpMainMsg = ResourcesString("tfReadEventsInProgress")
        ElseIf InfoDB.FileInfo.FileType = DBType.Data Then
            tmpMainMsg = ResourcesString("tfReadDataInProgress")
        End If

        'Richiamo la callback di totalstep
        OperationTotalStep(InfoDB.FileInfo().RecStart, InfoDB.FileInfo().RecEnd, tmpMainMsg)

        MemoryMap = CType(InfoDB, IMemoryMap)
        'Mi preparo la lista di memory MAP
        Dim listMM As New List(Of CMemoryMap)
        MemoryMap.Add(listMM, m_InstrInfo, MemoryMapReadWrite.Read)

        For Each mm As CMemoryMap In listMM
            ' The pending flag only cancels the serial I/O and the loop is not left here. Checking
            ' before each request lets a close asked for during the transfer cancel it.
            If m_PendingFormClosing Then
                Trace.WriteLine("m_PendingFormClosing")
                'E' stata richiesta la chiusura del pannello, annullo i cmmandi di IO
                m_Connect.CancelTxRx()
            End If
            If m_Connect.ReadMemory(InfoDB.FileInfo.NetworkAdd, mm.Address, mm.NumWord, mm.MemoryMap) = False Then
                'Gestione errore di comunicazione
                HandleCommError()
                Return -1
            End If
        Next

        MemoryMap.GetMap()
        'Dimensiono il vettore che mi conterrà il singolo record da copiare
        ReDim bDati((InfoDB.FileInfo.RecLen * 2) - 1)

        RecStart = InfoDB.FileInfo.RecStart
        ' Inclusive count. For example RecStart 5 and RecEnd 9 give 5 records.
        TotalRec = CShort(CShort(InfoDB.FileInfo.RecEnd - RecStart) + 1)

        ' Inclusive range. When RecStart is greater than RecEnd nothing is read and the method
        ' still returns FileInfo.TotalRec.
        For recNumber = RecStart To InfoDB.FileInfo.RecEnd
            Trace.WriteLine(String.Format("Leggo il record {0}", InfoDB.FileInfo.GetRealRecNumber(recNumber)))
            'Effettuo richiesta di nuova configurazione, attendendo però che il comando precedente sia terminato
            If m_PendingFormClosing Then
                Trace.WriteLine("m_PendingFormClosing")
                'E' stata richiesta la chiusura del pannello, annullo i cmmandi di IO
                m_Connect.CancelTxRx()
            End If
            ' The detail text shows the total and then the position, for example "5 (3)" for the
            ' third of five records.
            OperationCurrentStep(recNumber, String.Format(ResourcesString("tmTransferDataMemory"), String.Format("{0:D} ({1:D})", TotalRec, CShort(recNumber - RecStart + 1))))

            'Riempe il buffer e setta il record come letto
            If m_Connect.ReadRecordFile(InfoDB.FileInfo.NetworkAdd, InfoDB.FileInfo.IDFile, InfoDB.FileInfo.GetRealRecNumber(recNumber), InfoDB.FileInfo.RecLen, bDati) = False Then
                'Gestione errore di comunicazione
                HandleCommError()
                'Errore di comunicazione, esco subito
                Return -1
            End If

            ' Within range because OperationTotalStep set the bar from RecStart to RecEnd above.
            pbTransfer.Value = CInt(recNumber)

            InfoDB.ProcessRecord(bDati)
        Next

        'Do un risultato di ok ritornando il numero totale dei recrod da leggere (può anche essere 0 se sono già stati scaricati tali record)
        Return InfoDB.FileInfo.TotalRec
    End Function
    ''' <summary>
    ''' The progress callbacks are attached only while the port opens and are detached on every path
    ''' by Finally. Any status not listed, including success, returns True.
    ''' </summary>
    Private Function ActivateConnection() As Boolean
        Try
            'Imposto le call-back per la visualizzazione tortalor progress bar di stato e tortalor barra di stato
            m_Connect.SetOperationCallBack(AddressOf OperationTotalStep, AddressOf OperationCurrentStep)
            'Effettuo l'apertura tortalor porta di comunicazione
            Select Case m_Connect.OpenConnection
                Case ConnectStatus.Cancel
                    'Procedura annullata dall'utilizzatore
                    Trace.WriteLine("Operazione annullata !!!")
                    Return False
                Case ConnectStatus.ComPortNotPresentOrBusy
                    'Errore di apertura tortalor porta seriale
                    Trace.WriteLine("Errore nell'apertura tortalor porta seriale")
                    MsgBox(ResourcesString("tmErrorOpenRs232"), MsgBoxStyle.Exclamation, ResourcesString("tmErrorComm"))
                    'Procedura in errore
                    Return False
                Case ConnectStatus.Fail
                    'Errore autorilevamento baudrate
                    Trace.WriteLine("Errore nell'autorilevamento del baudrate")
                    MsgBox(ResourcesString("tmErrorAutoDetect"), MsgBoxStyle.Exclamation, ResourcesString("tmErrorComm"))
                    Return False
            End Select

            Return True
        Finally
            'Disattivo le CallBack
            m_Connect.SetOperationCallBack(Nothing, Nothing)
        End Try
    End Function
    ''' <summary>
    ''' In manual mode errors are shown in message boxes. In automatic mode they are only written to
    ''' the process log so an unattended run is not blocked. The return value is False only when the
    ''' user killed the process.
    ''' </summary>
    Private Function HandleCommError() As Boolean
        If m_Action = eAction.ManualDownloadDataEvent Then
            'Lettura database di un singolo gruppo
            'Annullamento procedura da parte dell'utente, esce senza fare nessun commento
            If m_Connect.CommunicationStatus = eSerialError.KillProcess Then Return False
            If m_Connect.CommunicationStatus = eSerialError.TimeOut Then
                'Time Out
                MsgBox(ResourcesString("tmErrorTimeOut"), MsgBoxStyle.Exclamation, ResourcesString("tmErrorComm"))
            ElseIf m_Connect.CommunicationStatus = eSerialError.UARTError Then
                'Errore seriale
                MsgBox(ResourcesString("tmErrorUart"), MsgBoxStyle.Exclamation, ResourcesString("tmErrorComm"))
            ElseIf m_Connect.CommunicationStatus = eSerialError.CRCError Then
                'Errore checksum
                MsgBox(ResourcesString("tmErroreCRC"), MsgBoxStyle.Exclamation, ResourcesString("tmErrorComm"))
            End If
        Else
            'Caso tortalor lettura automatica dell'impianto e del download dati e eventi
            'Annullamento procedura da parte dell'utente, esce senza fare nessun commento
            If m_Connect.CommunicationStatus = eSerialError.KillProcess Then Return False

            If m_Connect.CommunicationStatus <> eSerialError.Success Then
                ' ValidInfo chooses whether the log names the group or uses the fixed label.
                If m_InstrInfo.ValidInfo = True Then
                    CProcessError.ProcessErrorComm(m_InstrInfo.GruppoMaster.NomeGruppo, m_InstrInfo.NetworkAdd)
                Else
                    CProcessError.ProcessErrorComm("No instrument info", m_InstrInfo.NetworkAdd)
                End If

            End If
        End If
        'In tutti gli altri casi esco con successo
        Return True
    End Function
    Private Function GetListaIDGruppi(ByVal di As CDownloadImpianto) As Integer()
        'Routine che mi prende i dati del database impianto
        'Se è un download programmato prende due gruppi stessa rubrica
        'Se sono in un rubrica impianto a più max 3 gruppi posso fare solo il download di un singolo gruppo e non ci possono essere due gruppi con lo stesso nome.
        'Prendo la lista di gruppi che hanno lo stesso nome gruppo
        Dim listGruppi As InstrProgramDataSet.CGruppoMasterDataTable
        Dim recGruppi As InstrProgramDataSet.CGruppoMasterRow

        ' All returns every group of the plant in table order. Otherwise the result is a
        ' one-element array with the selected group.
        If di.SelectGruppo = eSelGruppoDownload.Impianto Then
            listGruppi = My.DataBase.DBInstrConfig.AdapterManager.CGruppoMasterTableAdapter.GetDataByGruppiPerImpianto(di.IDImpianto)
            ' At least one group is required. The assert only reports an empty table.
            Trace.Assert(listGruppi.Rows.Count <> 0, "Non ci sono gruppi per questo impianto!!!")
            recGruppi = listGruppi(0)
            'Assegnamento dei network address univoci
            Dim idList(listGruppi.Count - 1) As Integer
            For ig As Integer = 0 To listGruppi.Count - 1
                idList(ig) = CInt(listGruppi(ig).IDGruppo)
            Next
            Return idList
        Else
            'Leggo il solo gruppo richiesto
            Dim idList(0) As Integer
            idList(0) = di.IDGruppo
            Return idList
        End If
    End Function

    ''' <summary>
    ''' Setting a new range also resets the value to its start and clears the detail line.
    ''' </summary>
    Private Sub OperationTotalStep(ByVal StartStep As Integer, ByVal EndStep As Integer, ByVal MainMsg As String)
        'Notifiko a chi mi ha chiamato quale è il range complessivo tortalor progressbar
        If EndStep < StartStep Then EndStep = StartStep
        pbTransfer.Minimum = StartStep
        pbTransfer.Maximum = EndStep
        pbTransfer.Value = StartStep
        pbTransfer.Refresh()

        'Imposto MessaggioPrincipale e reset del messaggio secondario
        lblMain.Text = MainMsg
        lblMain.Refresh()

        lblDetail.Text = ""
        lblDetail.Refresh()
    End Sub
    Private Sub OperationCurrentStep(ByVal CurrentStep As Integer, ByVal StepMsg As String)
        ' Only the upper bound is clamped, because ProgressBar.Value throws when set above
        ' Maximum.
        If CurrentStep > pbTransfer.Maximum Then CurrentStep = pbTransfer.Maximum
        pbTransfer.Value = CurrentStep
        pbTransfer.Refresh()

        lblDetail.Text = StepMsg
        lblDetail.Refresh()
    End Sub
    Private Sub OperationIncrementStepAround(ByVal IncrPercentuale As Integer, ByVal StepMsg As String)
        'Calcolo tortalor percentuale desiderata
        Dim IncrVal As Integer = CInt((pbTransfer.Maximum - pbTransfer.Minimum) / 100 * IncrPercentuale)
        'Se aggiorno supera il massimo, lo resetto
        If pbTransfer.Value + IncrVal > pbTransfer.Maximum Then
            pbTransfer.Value = pbTransfer.Minimum
        End If
        'Incremento il contatore di passi
        pbTransfer.Increment(IncrVal)
        pbTransfer.Refresh()

        lblDetail.Text = StepMsg
        lblDetail.Refresh()
    End Sub
    ''' <summary>
    ''' The form is not closed here. The transfer is cancelled, and the form closes from Shown's
    ''' Finally.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        'L'utente ha richiesto la chiusura tortalor barra di stato, segnalo la richiesta
        m_PendingFormClosing = True
        'E' stata richiesta la chiusura del pannello, annullo i cmmandi di IO
        m_Connect.CancelTxRx()
    End Sub
    ''' <summary>
    ''' A close request is refused the first time and only raises m_PendingFormClosing, so the
    ''' transfer running in Shown can wind down. Any later request, including the Close() issued
    ''' from Shown's Finally, goes through and cancels the pending serial I/O.
    ''' </summary>
    Private Sub FDBDownload_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Non permetto di chiudere la finestra se sto effettuando una lettura, solo nel caso in cui non sia mai stata richiesta
        'la chiusura sono da entrare, la prima volta mi dà un esito negativo e setta la finestra come pendenza di chiusura.
        If m_PendingFormClosing = False Then
            'La prima volta che mi giunge un comando di chiusura tortalor finestra non la gestisco
            'e dico che sono in chiusura
            m_PendingFormClosing = True
            e.Cancel = True
        Else
            'Abortisco il comando in esecuzione perchè o sono una seconda esecuzone tortalor chiusura,
            'oppure l'utente ha forzato il comando di chiusura
            'E' stata richiesta la chiusura del pannello, annullo i cmmandi di IO
            m_Connect.CancelTxRx()
        End If
    End Sub

    ''' <summary>
    ''' A setup password of 0 on the instrument means no check. Otherwise it must equal the
    ''' configured password. A mismatch is logged in automatic mode and shown in manual mode.
    ''' </summary>
    Private Function VerifyPassword() As Boolean
        'Routine che verifica che la password letta dallo strumento sia uguale a quella inserita dall'utilizzatore
        '0000 se non sono autorizzato all'utilizzo
        'Password voluta.
        If m_InstrInfo.PasswordSetupCfg = 0 Then
            Return True
        Else
            'La password letta è diversa da quella inserita o quella letta non corrisponde a quella digitata
            If m_Connect.CommConfig.Password <> m_InstrInfo.PasswordSetupCfg Then
                'Errore di PWD! non faccio niente e ritorno senza fare nessun comando di reset.
                If (m_Action = eAction.AutomaticDownloadDataEvent) Then
                    CProcessError.ProcessErrorPassword(m_InstrInfo.GruppoMaster.NomeGruppo, m_InstrInfo.NetworkAdd)
                Else
                    MsgBox(ResourcesString("tmIncorrectPassword"), MsgBoxStyle.Exclamation)
                End If
                Return False
            End If
            Return True
        End If
    End Function

    Private Function FindRecordDate(ByVal DBInfo As CDBInfo, ByVal DataStart As Date, ByVal DataEnd As Date) As Boolean
        'Effettuo la ricerca delle date richieste
        With DBInfo

            OperationTotalStep(0, 100, ResourcesString("tmFindRecordPeriod")) 'Ricerca record sullo strumento per intervallo data prescelto
            Dim RecStart As Short
            Dim RecEnd As Short

            'Mi ricavo i record che devo leggere dentro al database
            If .FileInfoEvent.DownloadRecInterval = True Then
                If StartFind(.FileInfoEvent, RecStart, RecEnd, DataStart, DataEnd) = False Then Return False

                ' A start position after the end position means the period holds no records.
                ' That file is then excluded from the download with a message, and the method
                ' still returns True.
                If RecStart > RecEnd Then
                    .FileInfoEvent.DownloadRecInterval = False
                    MsgBox(String.Format(ResourcesString("tmNoEventsPresentFindPeriod"), .NomeGruppo), MsgBoxStyle.Exclamation)
                Else
                    ' The file info is narrowed to the found positions and its first and last
                    ' records are read again, so the stored dates match the new range.
                    If SetFileInfoRecord(.SetNewFileInfoEvent(RecStart, RecEnd)) = False Then Return False
                End If
            End If

            If .FileInfoData.DownloadRecInterval = True Then
                If StartFind(.FileInfoData, RecStart, RecEnd, DataStart, DataEnd) = False Then Return False
                If RecStart > RecEnd Then
                    .FileInfoData.DownloadRecInterval = False
                    MsgBox(String.Format(ResourcesString("tmNoDataPresentFindPeriod"), .NomeGruppo), MsgBoxStyle.Exclamation)
                Else
                    If SetFileInfoRecord(.SetNewFileInfoData(RecStart, RecEnd)) = False Then Return False
                End If
            End If

            Return True
        End With
    End Function

    Private Function StartFind(ByVal fi As CFileInfo, ByRef recStart As Short, ByRef recEnd As Short, ByVal DataStart As Date, ByVal DataEnd As Date) As Boolean
        'Ricerca la data di inizio e data di fine
        'La prima data di inizio che viene trovata è un valore valito, cioè il primo record che successivo oppure
        'uguale a quello richiesto.
        'La data di fine invece è l'ultimo record che precede quello scelto.
        '----------------
        'Effettua la ricerca del record con la data di inizio selezionata
        Dim cbf As New CBinaryFind(False) 'Ricerca sui record decrescente
        AddHandler cbf.CompareKeyWithElement, AddressOf CompareKeyWithElement
        cbf.StartFind(fi.RecStart, fi.RecEnd, DataStart, fi)
        ' The search reports a communication failure as -32767 and a key that was not found as
        ' -32768. Both values are outside any record number used here.
        If cbf.FirstElement = -32767 Then
            'Errore di comunicazione
            Return False
        End If
        If cbf.FirstElement = -32768 Then
            'Record non trovato
            Trace.WriteLine("StartDate non trovata!!! Prendo la prima successiva valida.")
            ' When the start date is missing, the record after the position the search gives for a
            ' missing key is used as the start.
            recStart = cbf.NotFoundFirstElement + 1S
        Else
            'Record trovato
            recStart = cbf.FirstElement
        End If

        ' When start and end date are the same, the one search already done also gives the end
        ' record, so the second search is skipped.
        If Date.Compare(DataStart, DataEnd) = 0 Then
            If cbf.FirstElement = -32768 Then
                'Record non trovato
                Trace.WriteLine("StartDate non trovata!!! Prendo la prima precedente valida.")
                recEnd = cbf.NotFoundFirstElement
            Else
                'Record trovato
                recEnd = cbf.LastElement
            End If
            Return True
        End If

        cbf.StartFind(fi.RecStart, fi.RecEnd, DataEnd, fi)
        If cbf.FirstElement = -32767 Then
            'Errore di comunicazione
            Return False
        End If
        If cbf.FirstElement = -32768 Then
            'Record non trovato
            Trace.WriteLine("EndDate non trovata!!! Prendo la prima precedente valida.")
            recEnd = cbf.NotFoundFirstElement
        Else
            'Record trovato
            recEnd = cbf.LastElement
        End If
        Return True

    End Function
    ''' <summary>
    ''' Callback for CBinaryFind. It compares the record at ElementPos with the searched date and
    ''' returns the outcome through the ByRef flags.
    ''' </summary>
    Private Sub CompareKeyWithElement(ByVal ElementPos As Short, _
                                   ByRef bKeyMinorElement As Boolean, _
                                   ByRef bElementEqualKey As Boolean, _
                                   ByRef bStopProcess As Boolean, _
                                   ByVal objToFind As Object, _
                                   ByVal obj As Object)

        Dim fi As CFileInfo = CType(obj, CFileInfo)
        Dim dataToFind As Date = CType(objToFind, Date)
        Dim bDati() As Byte
        ReDim bDati((fi.RecLen * 2) - 1)

        ' Each probe costs one record read. The bar moves 10% per probe and wraps, because the
        ' number of probes is not known in advance.
        OperationIncrementStepAround(10, "")

        If m_PendingFormClosing Then
            Trace.WriteLine("m_PendingFormClosing")
            'E' stata richiesta la chiusura del pannello, annullo i cmmandi di IO
            m_Connect.CancelTxRx()
        End If

        If m_Connect.ReadRecordFile(fi.NetworkAdd, fi.IDFile, fi.GetRealRecNumber(ElementPos), fi.RecLen, bDati) = False Then
            'Gestione errore di comunicazione
            HandleCommError()
            Trace.WriteLine("Errore di comunicazione durante la ricerca binaria tortalor data richiesta.")
            ' bStopProcess ends the binary search after a failed read. The communication error has
            ' already been reported by HandleCommError.
            bStopProcess = True
            Exit Sub
        End If
        'Setto il valore letto dal record
        Dim recHeader As New CDateTimeHeader(bDati)

        'Setto le condizioni di uscita
        bKeyMinorElement = (Date.Compare(dataToFind, CDate(recHeader.DataRecord)) < 0)
        bElementEqualKey = (Date.Compare(CDate(recHeader.DataRecord), dataToFind) = 0)

    End Sub

    ''' <summary>
    ''' Fills DataStart, OraStart, DataEnd and OraEnd from the headers of the file's first and last
    ''' record.
    ''' </summary>
    Private Function SetFileInfoRecord(ByVal fi As CFileInfo) As Boolean
        'Legge slo primo record di ogni file che devo scaricare. Di fatto in questo modo setto il RecStart e RecEnd reale
        'del file, cioè il range dei record disponibili sullo strumento
        'Imposto l'intercetta di tempo per i suoi dati
        'Provvedo a leggere il primo record di ciascun file
        If fi.IDFile >= 0 Then
            'Ho un reale database con la registraizone di eventi
            'Imposto la data e il tempo di inizio file
            Dim bDati() As Byte
            ReDim bDati((fi.RecLen * 2) - 1)

            'Leggo il record nr = 1
            If m_Connect.ReadRecordFile(fi.NetworkAdd, fi.IDFile, fi.GetRealRecNumber(fi.RecStart), fi.RecLen, bDati) = False Then
                'Gestione errore di comunicazione
                HandleCommError()
                Return False
            End If

            'Setto la data di start e tempo di start
            Dim recHeader As New CDateTimeHeader(bDati)
            ' The first and last records are read so the file's start and end date and time
            ' reflect what is really stored on the instrument.
            fi.DataStart = recHeader.DataRecord
            fi.OraStart = recHeader.TimeRecord

            'Mi prendo la data di end
            If m_Connect.ReadRecordFile(fi.NetworkAdd, fi.IDFile, fi.GetRealRecNumber(fi.RecEnd), fi.RecLen, bDati) = False Then
                'Gestione errore di comunicazione
                HandleCommError()
                Return False
            End If
            'Setto la data di end e tempo di start
            recHeader = New CDateTimeHeader(bDati)
            fi.DataEnd = recHeader.DataRecord
            fi.OraEnd = recHeader.TimeRecord

        End If
        Return True
    End Function
#End Region

End Class

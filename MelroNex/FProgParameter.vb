Option Strict On
Option Explicit On

''' <summary>
''' Progress dialog of the programming jobs, same shape as FDBDownload: reset commands (ResetCmd),
''' writing the stored program of a group or a plant into the instruments (TxGruppoRs485,
''' TxImpiantoRS485) and reading the program of the instruments back (RxNewImpianto, result in
''' GruppiRicevuti). All the work runs in Shown; the outcome is the DialogResult.
''' </summary>
Friend Class FProgParameter

#Region " Declarations "
    ''' <summary>
    ''' The one Modbus link of the dialog. Each job opens it through ActivateConnection and closes
    ''' it in its own Finally, while the cancel button and FormClosing cancel its pending transfer.
    ''' </summary>
    Private WithEvents m_Connect As CModbusConnect
    ''' <summary>
    ''' ReadInstrInfo replaces this for each address contacted. VerifyPassword, the module check and
    ''' the memory maps of ProgrammaGruppo and RxGruppo all use the instance of the last address
    ''' read.
    ''' </summary>
    Private m_InstrInfo As CInstrInfo = Nothing
    Private m_Action As eAction
    Private m_DownloadImpianto As CDownloadImpianto = Nothing
    ''' <summary>
    ''' Used only by the ResetCmd job; the program jobs send the group's own ListResetCmd instead.
    ''' </summary>
    Private m_ListResetCmd As Integer
    ''' <summary>
    ''' Filled only by RxGruppo, one entry per address that answered and passed the password check.
    ''' </summary>
    Private m_GruppiRicevuti As New List(Of CGestioneImpianti)
    ''' <summary>
    ''' Set by the cancel button, by the first FormClosing and by Shown before its own Close.
    ''' ScriviMappa and RxGruppo test it before each transfer, and FormClosing lets the close
    ''' through once it is set.
    ''' </summary>
    Private m_PendingFormClosing As Boolean = False
#End Region

    Public Sub New(ByVal action As eAction, ByVal pcc As CCommConfig, ByVal di As CDownloadImpianto, ByVal listResetCmd As Integer)
        InitializeComponent()
        m_Action = action
        m_DownloadImpianto = di
        m_ListResetCmd = listResetCmd
        ' ProgrammaImpiantoRS485 later changes address mode, address and baud rate on
        ' m_Connect.CommConfig before opening the link.
        m_Connect = New CModbusConnect(pcc)
    End Sub

    ''' <summary>
    ''' The groups read by RxNewImpianto, each with the address it answered at as StartNetworkAdd.
    ''' </summary>
    Public ReadOnly Property GruppiRicevuti() As List(Of CGestioneImpianti)
        Get
            Return m_GruppiRicevuti
        End Get
    End Property

    Private Sub FProgParameter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Icon = My.Resources.NewImpiantoIco
        cmdCancel.Text = ResourcesString("tfCancelButton")
    End Sub

    ''' <summary>
    ''' The outcome is set only at the end: set earlier, DialogResult would close the modal form
    ''' while the link pumps the window's messages.
    ''' </summary>
    Private Sub FProgParameter_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Esito starts as Abort, so every failure ends as Abort unless the link reports
        ' KillProcess (Cancel); OK needs the job to succeed.
        Dim Esito As Windows.Forms.DialogResult = Windows.Forms.DialogResult.Abort
        Try
            Select Case m_Action
                Case eAction.ResetCmd
                    Me.Text = ResourcesString("tmResetCmd")
                Case eAction.RxNewImpianto
                    Me.Text = ResourcesString("tmTitleRxProgram")
                Case Else
                    Me.Text = ResourcesString("tmTitleTxProgram")
            End Select
            Dim Ok As Boolean
            ' Reading always goes through RxImpianto whatever the interface. For writes and
            ' resets, RS232 means one instrument at the connection address, and any other
            ' interface means the list of groups.
            If m_Action = eAction.RxNewImpianto Then
                Ok = RxImpianto()
            ElseIf m_Connect.CommConfig.InterfaceType = CCommConfig.EnumInterfaceType.RS232 Then
                Ok = ProgrammaSingoloStrumento()
            Else
                Ok = ProgrammaImpiantoRS485()
            End If
            If Ok Then
                Esito = Windows.Forms.DialogResult.OK
            ElseIf m_Connect.CommunicationStatus = eSerialError.KillProcess Then
                Esito = Windows.Forms.DialogResult.Cancel
            End If
        Catch ex As Exception
            Trace.WriteLine(ex.Message)
            Trace.WriteLine(ex.StackTrace)
            ' The original exception is only traced and replaced with a localized one. Finally
            ' still runs first, so the form is closed before the new exception leaves Shown.
            Throw New ApplicationException(ResourcesString("tmManagedExceptionSendDBG"))
        Finally
            ' Set before Close so that FormClosing takes its Else branch and lets this close
            ' through instead of cancelling it.
            m_PendingFormClosing = True
            DialogResult = Esito
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' RS232: one instrument at the address of the connection; Tx writes the group chosen in the
    ''' plant selection.
    ''' </summary>
    Private Function ProgrammaSingoloStrumento() As Boolean
        If ActivateConnection() = False Then Return False
        Try
            ' Only the group of the plant selection is used here, even when the selection is a
            ' whole plant.
            Return ProgrammaGruppo(m_DownloadImpianto.IDGruppo, m_Connect.CommConfig.NetworkAdd)
        Finally
            m_Connect.CloseConnection()
        End Try
    End Function

    ''' <summary>
    ''' RS485: every selected group at its own address, at the baud rate of the plant's first group
    ''' (as FDBDownload). TxImpiantoRS485 with SelectGruppi = 1 keeps the groups of the address range.
    ''' </summary>
    Private Function ProgrammaImpiantoRS485() As Boolean
        Dim listGruppi As New List(Of Integer)
        Dim listAdd As New List(Of Short)
        ' Addresses come from each group's stored RealNetworkAdd, not from the connection
        ' settings.
        For Each idGruppo As Integer In GetListaIDGruppi(m_DownloadImpianto)
            Dim gm As New CGruppoMaster
            gm.LoadDataFromDBInstr(idGruppo)
            ' The range filter applies only to TxImpiantoRS485 with SelectGruppi 1. For example,
            ' with From 3 and To 5 a group at address 7 is skipped, while ResetCmd and
            ' TxGruppoRs485 keep every group.
            If m_Action = eAction.TxImpiantoRS485 AndAlso m_Connect.CommConfig.SelectGruppi = 1 AndAlso _
               (gm.RealNetworkAdd < m_Connect.CommConfig.GroupNetworkAddFrom OrElse gm.RealNetworkAdd > m_Connect.CommConfig.GroupNetworkAddTo) Then Continue For
            listGruppi.Add(idGruppo)
            listAdd.Add(gm.RealNetworkAdd)
        Next
        ' An empty list fails before the link is opened, so no message box is shown.
        If listGruppi.Count = 0 Then Return False

        ' The line is opened at the first kept group's address, with the baud rate of that group's
        ' main parameters looked up through ListValidBaudRate. Every later group is then reached
        ' on that same speed.
        Dim g_Master As New CGruppoMaster
        g_Master.LoadDataFromDBInstr(listGruppi(0))
        m_Connect.CommConfig.SelNetworkAdd = eNetworkAdd.Manual
        m_Connect.CommConfig.NetworkAdd = g_Master.RealNetworkAdd
        Dim recExt As New CVmuMMainParameter(g_Master)
        recExt.LoadDataFromDBInstr(listGruppi(0))
        m_Connect.CommConfig.BaudRate = m_Connect.CommConfig.ListValidBaudRate(recExt.BaudRate)

        If ActivateConnection() = False Then Return False
        Try
            ' listGruppi and listAdd are filled in step, so index i pairs each group with its
            ' address. The first failure stops the remaining groups.
            For i As Integer = 0 To listGruppi.Count - 1
                If ProgrammaGruppo(listGruppi(i), listAdd(i)) = False Then Return False
            Next
            Return True
        Finally
            m_Connect.CloseConnection()
        End Try
    End Function

    ''' <summary>
    ''' One instrument: its info and password, then the reset commands or the group's program.
    ''' </summary>
    Private Function ProgrammaGruppo(ByVal IDGruppo As Integer, ByVal NetworkAdd As Short) As Boolean
        Dim gm As New CGruppoMaster
        ' For ResetCmd, gm stays a new, unloaded CGruppoMaster, so the first label uses its name.
        ' The second label uses the name read from the instrument.
        If m_Action <> eAction.ResetCmd Then
            gm.LoadDataFromDBInstr(IDGruppo)
            gm.NomeImpianto = m_DownloadImpianto.NomeImpianto
        End If
        lblInstrInfo.Text = String.Format(ResourcesString("tmAddrNetwork"), gm.NomeGruppo, NetworkAdd)
        If ReadInstrInfo(NetworkAdd) = False Then Return False
        If VerifyPassword() = False Then Return False
        lblInstrInfo.Text = String.Format(ResourcesString("tmAddrNetwork"), m_InstrInfo.GruppoMaster.NomeGruppo, NetworkAdd)
        ' The reset job stops here, after info and password, with no module check and no program
        ' writes.
        If m_Action = eAction.ResetCmd Then Return ScriviResetCmd(NetworkAdd, m_ListResetCmd)

        ' The instrument must carry the modules of the program (as FDBDownload checks them).
        If m_Connect.CommConfig.VerifyModule = eVerifyModule.VerifyModuleType Then
            ' Positions 0 to 14 are checked only where the instrument reports a real module. That
            ' module must equal the stored one; for example, a different module at position 3
            ' aborts before any write.
            For i As Int16 = 0 To 14
                If m_InstrInfo.GruppoMaster.RealModule(i) AndAlso gm(i) <> m_InstrInfo.GruppoMaster(i) Then
                    MsgBox(ResourcesString("tmErrorModule"), MsgBoxStyle.Exclamation, ResourcesString("tmErrorComm"))
                    Return False
                End If
            Next
        End If

        ' The wizard preparation runs before the maps are built, so the values filled below are
        ' those it leaves in g.
        Dim g As New CGestioneImpianti(gm)
        g.LoadDataFromDBInstr(IDGruppo)
        g.PreStartWizard(Nothing, New CWizardTabsEventArgs(g.CollCDataWizard, "NO_RESET_LINK_ALARM"))

        Dim listMemoryMap As New List(Of CMemoryMap)
        ' The group's non-Nothing maps plus the group master itself. Each one adds its write
        ' records to one shared list and then fills them with its values.
        Dim Maps As New List(Of IMemoryMap)(g.ArrayIMemoryMap.Where(Function(m) m IsNot Nothing))
        Maps.Add(gm)
        For Each mm As IMemoryMap In Maps
            mm.Add(listMemoryMap, m_InstrInfo, MemoryMapReadWrite.Write)
            mm.FillMap()
        Next
        ' Baud rate (0x63) and Modbus address (0x62) change the link, so they are written last.
        Dim Ultimi As List(Of CMemoryMap) = listMemoryMap.Where(Function(m) m.Address = &H62 OrElse m.Address = &H63).OrderByDescending(Function(m) m.Address).ToList
        listMemoryMap = listMemoryMap.Except(Ultimi).ToList

        OperationTotalStep(0, listMemoryMap.Count + Ultimi.Count, ResourcesString("tmTxProgramInProgress"))
        For i As Integer = 0 To listMemoryMap.Count - 1
            If ScriviMappa(NetworkAdd, listMemoryMap(i)) = False Then Return False
            OperationCurrentStep(i + 1, "")
        Next
        ' The group's reset commands go after the program but before baud rate and address, while
        ' the instrument still answers at NetworkAdd with the current speed.
        If ScriviResetCmd(NetworkAdd, g.ListResetCmd) = False Then Return False
        For Each mm As CMemoryMap In Ultimi
            If ScriviMappa(NetworkAdd, mm) = False Then Return False
        Next

        ' The DownloadToVMU flag is cleared and saved only after every write succeeded; any
        ' earlier Return False leaves the stored flag untouched.
        gm.DownloadToVMU = False
        gm.SaveDataToDBInstr(IDGruppo, False)
        Return True
    End Function

    ''' <summary>
    ''' The reset commands: the last record pointers are read first, so the commands that empty the
    ''' databases write them as their new first record.
    ''' </summary>
    Private Function ScriviResetCmd(ByVal NetworkAdd As Short, ByVal ListResetCmd As Integer) As Boolean
        lblMain.Text = ResourcesString("tmResetCmd")
        lblMain.Refresh()
        Dim rc As New CResetCmd(m_InstrInfo)
        rc.ListResetCmd = ListResetCmd
        Dim listRead As New List(Of CMemoryMap)
        rc.Add(listRead, m_InstrInfo, MemoryMapReadWrite.Read)
        ' Any read failure shows the link error and stops before a single command is written.
        For Each mm As CMemoryMap In listRead
            If m_Connect.ReadMemory(NetworkAdd, mm.Address, mm.NumWord, mm.MemoryMap) = False Then
                HandleCommError()
                Return False
            End If
        Next
        Dim listWrite As New List(Of CMemoryMap)
        rc.Add(listWrite, m_InstrInfo, MemoryMapReadWrite.Write)
        rc.FillMap()
        For Each mm As CMemoryMap In listWrite
            If ScriviMappa(NetworkAdd, mm) = False Then Return False
        Next
        Return True
    End Function

    Private Function ScriviMappa(ByVal NetworkAdd As Short, ByVal mm As CMemoryMap) As Boolean
        ' Once a close is pending, CancelTxRx is called on the link before each further write.
        If m_PendingFormClosing Then m_Connect.CancelTxRx()
        If m_Connect.WriteMemory(NetworkAdd, mm.Address, mm.NumWord, mm.MemoryMap) = False Then
            HandleCommError()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' The single address of the connection, or every address of the From..To range (SelNetworkAdd
    ''' 2), where an address that does not answer is passed over.
    ''' </summary>
    Private Function RxImpianto() As Boolean
        ' The connection settings are used as they stand; unlike the RS485 write path, nothing
        ' here changes address or baud rate.
        If ActivateConnection() = False Then Return False
        Try
            With m_Connect.CommConfig
                ' For example, From 1 To 4 with nothing at address 2 reads 1, 3 and 4. Any failure
                ' whose link status is not TimeOut ends the whole scan.
                If .SelNetworkAdd = 2 Then
                    For NetworkAdd As Short = .NetworkAddFrom To .NetworkAddTo
                        If RxGruppo(NetworkAdd) = False AndAlso m_Connect.CommunicationStatus <> eSerialError.TimeOut Then Return False
                    Next
                Else
                    ' A single address skips nothing: any failure, a timeout included, fails the
                    ' job.
                    If RxGruppo(.NetworkAdd) = False Then Return False
                End If
            End With
            ' A range where every address timed out ends here with the timeout message, because
            ' ReadInstrInfo stayed silent for each one.
            If m_GruppiRicevuti.Count = 0 Then
                MsgBox(ResourcesString("tmErrorTimeOut"), MsgBoxStyle.Exclamation, ResourcesString("tmErrorComm"))
                Return False
            End If
            Return True
        Finally
            m_Connect.CloseConnection()
        End Try
    End Function

    ''' <summary>
    ''' Reads the program of the instrument at NetworkAdd into a new CGestioneImpianti.
    ''' </summary>
    Private Function RxGruppo(ByVal NetworkAdd As Short) As Boolean
        lblInstrInfo.Text = String.Format(ResourcesString("tmAddrNetwork"), "", NetworkAdd)
        ' In a range scan ShowError is False, so a timeout moves on silently to the next address.
        ' Other link errors are still reported.
        If ReadInstrInfo(NetworkAdd, m_Connect.CommConfig.SelNetworkAdd <> 2) = False Then Return False
        If VerifyPassword() = False Then Return False
        lblInstrInfo.Text = String.Format(ResourcesString("tmAddrNetwork"), m_InstrInfo.GruppoMaster.NomeGruppo, NetworkAdd)

        ' The maps to read come from the group master just decoded from the instrument, not from
        ' the database.
        Dim g As New CGestioneImpianti(m_InstrInfo.GruppoMaster)
        Dim Maps As List(Of IMemoryMap) = g.ArrayIMemoryMap.Where(Function(m) m IsNot Nothing).ToList
        Dim listMemoryMap As New List(Of CMemoryMap)
        For Each mm As IMemoryMap In Maps
            mm.Add(listMemoryMap, m_InstrInfo, MemoryMapReadWrite.Read)
        Next
        OperationTotalStep(0, listMemoryMap.Count, ResourcesString("tmRxProgramInProgress"))
        For i As Integer = 0 To listMemoryMap.Count - 1
            ' Cancels before each read, as ScriviMappa does before each write.
            If m_PendingFormClosing Then m_Connect.CancelTxRx()
            With listMemoryMap(i)
                If m_Connect.ReadMemory(NetworkAdd, .Address, .NumWord, .MemoryMap) = False Then
                    HandleCommError()
                    Return False
                End If
            End With
            OperationCurrentStep(i + 1, "")
        Next
        ' Decoding runs only after every read succeeded; a failure leaves g out of
        ' m_GruppiRicevuti.
        For Each mm As IMemoryMap In Maps
            mm.GetMap()
        Next
        m_GruppiRicevuti.Add(g)
        Return True
    End Function

    Private Function ReadInstrInfo(ByVal NetworkAdd As Short, Optional ByVal ShowError As Boolean = True) As Boolean
        ' A new CInstrInfo per call, so a failed read never leaves the previous address's data in
        ' use.
        m_InstrInfo = New CInstrInfo(NetworkAdd)
        Dim listMemoryMap As New List(Of CMemoryMap)
        m_InstrInfo.Add(listMemoryMap, Nothing, MemoryMapReadWrite.Read)
        ' The bar runs 0 to Count - 1 and the steps are 0 to Count - 1, so the last read reaches
        ' the end. With one record, Math.Max makes the bar 0..0.
        OperationTotalStep(0, listMemoryMap.Count - 1, ResourcesString("tmDetectModuleInProgress"))
        For i As Integer = 0 To listMemoryMap.Count - 1
            If m_Connect.ReadMemory(m_InstrInfo.NetworkAdd, listMemoryMap(i).Address, listMemoryMap(i).NumWord, listMemoryMap(i).MemoryMap) = False Then
                If ShowError OrElse m_Connect.CommunicationStatus <> eSerialError.TimeOut Then HandleCommError()
                Return False
            End If
            OperationCurrentStep(i, "")
        Next
        ' The raw words are decoded only after every read succeeded, before VerifyPassword and the
        ' callers use them.
        m_InstrInfo.GetMap()
        Return True
    End Function

    Private Function ActivateConnection() As Boolean
        Try
            ' The progress callbacks are hooked only while OpenConnection runs, and Finally
            ' unhooks them on every outcome.
            m_Connect.SetOperationCallBack(AddressOf OperationTotalStep, AddressOf OperationCurrentStep)
            ' Any status not listed, OK included, counts as an open link.
            Select Case m_Connect.OpenConnection
                Case ConnectStatus.Cancel
                    Return False
                Case ConnectStatus.ComPortNotPresentOrBusy
                    MsgBox(ResourcesString("tmErrorOpenRs232"), MsgBoxStyle.Exclamation, ResourcesString("tmErrorComm"))
                    Return False
                Case ConnectStatus.Fail
                    MsgBox(ResourcesString("tmErrorAutoDetect"), MsgBoxStyle.Exclamation, ResourcesString("tmErrorComm"))
                    Return False
            End Select
            Return True
        Finally
            m_Connect.SetOperationCallBack(Nothing, Nothing)
        End Try
    End Function

    Private Sub HandleCommError()
        ' Other statuses, KillProcess included, show nothing, so a user cancel ends without a
        ' message.
        Select Case m_Connect.CommunicationStatus
            Case eSerialError.TimeOut
                MsgBox(ResourcesString("tmErrorTimeOut"), MsgBoxStyle.Exclamation, ResourcesString("tmErrorComm"))
            Case eSerialError.UARTError
                MsgBox(ResourcesString("tmErrorUart"), MsgBoxStyle.Exclamation, ResourcesString("tmErrorComm"))
            Case eSerialError.CRCError
                MsgBox(ResourcesString("tmErroreCRC"), MsgBoxStyle.Exclamation, ResourcesString("tmErrorComm"))
        End Select
    End Sub

    ''' <summary>
    ''' A setup password of 0 on the instrument means no check; otherwise the typed one must match.
    ''' </summary>
    Private Function VerifyPassword() As Boolean
        ' For example, an instrument password of 1234 with 0 typed fails, while an instrument
        ' password of 0 accepts any typed value.
        If m_InstrInfo.PasswordSetupCfg = 0 OrElse m_Connect.CommConfig.Password = m_InstrInfo.PasswordSetupCfg Then Return True
        MsgBox(ResourcesString("tmIncorrectPassword"), MsgBoxStyle.Exclamation)
        Return False
    End Function

    ''' <summary>
    ''' Every group of the plant, or the selected one.
    ''' </summary>
    Private Function GetListaIDGruppi(ByVal di As CDownloadImpianto) As Integer()
        ' Any selection other than Impianto gives a one-element array holding IDGruppo.
        If di.SelectGruppo = eSelGruppoDownload.Impianto Then
            Return FGestioneImpianti.ListaGruppi(di.IDImpianto)
        End If
        Return New Integer() {di.IDGruppo}
    End Function

    Private Sub OperationTotalStep(ByVal StartStep As Integer, ByVal EndStep As Integer, ByVal MainMsg As String)
        pbTransfer.Minimum = StartStep
        ' Keeping Maximum at least StartStep means a smaller EndStep never puts Maximum below
        ' Minimum.
        pbTransfer.Maximum = Math.Max(StartStep, EndStep)
        pbTransfer.Value = StartStep
        pbTransfer.Refresh()
        lblMain.Text = MainMsg
        lblMain.Refresh()
        lblDetail.Text = ""
        lblDetail.Refresh()
    End Sub

    Private Sub OperationCurrentStep(ByVal CurrentStep As Integer, ByVal StepMsg As String)
        ' Clamped into Minimum..Maximum, because ProgressBar.Value throws on a value outside that
        ' range.
        pbTransfer.Value = Math.Min(Math.Max(CurrentStep, pbTransfer.Minimum), pbTransfer.Maximum)
        pbTransfer.Refresh()
        lblDetail.Text = StepMsg
        lblDetail.Refresh()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' The form is not closed here. The flag makes the running job cancel before its next
        ' transfer, and Shown closes the form when the job returns.
        m_PendingFormClosing = True
        m_Connect.CancelTxRx()
    End Sub

    ''' <summary>
    ''' As FDBDownload: the first close request only marks the pending close; the transfer running
    ''' in Shown winds down and closes the form.
    ''' </summary>
    Private Sub FProgParameter_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A first request, such as the close box during a job, is refused. The flag then makes the
        ' job wind down, and the later Close from Shown finds it set.
        If m_PendingFormClosing = False Then
            m_PendingFormClosing = True
            e.Cancel = True
        Else
            ' The close goes ahead here, and any transfer still pending on the link is cancelled.
            m_Connect.CancelTxRx()
        End If
    End Sub

End Class

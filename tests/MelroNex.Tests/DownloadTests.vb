Imports System.IO
Imports System.Windows.Forms
Imports NPOI.HSSF.UserModel
Imports MelroNex.CTortalorClassGlobal

''' <summary>
''' The VMU stand-in as COM8 in the tests' folder: the trial VMU-M at address 1; at 2 the same with
''' group name "Gruppo 2" and measures 1..2, events 1..3 new; at 5 with setup password 1234.
''' </summary>
Public Class DownloadSimFixture
    Implements IDisposable

    Public Sub New()
        Dim d As String = Path.Combine(VmuSimFixture.Root, "stubs", "VmuSim", "data", "vmum.")
        Dim mem As String = File.ReadAllText(d & "mem")
        File.WriteAllText("vmum-2.mem", mem.Replace("02E0: 0000 0003 0000 0004", "02E0: 0000 0002 0000 0003").Replace("206F 0031", "206F 0032"))
        File.WriteAllText("vmum-5.mem", mem.Replace("0050: 0000", "0050: 04D2"))
        Dim recs As String = "," & d & "mis," & d & "evt"
        VmuSimFixture.Sh("start", Environment.CurrentDirectory, "COM8", VmuSimFixture.FreePort.ToString, "1=" & d & "mem" & recs, "2=" & Path.GetFullPath("vmum-2.mem") & recs, "5=" & Path.GetFullPath("vmum-5.mem") & recs)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        VmuSimFixture.Sh("stop", Environment.CurrentDirectory, "COM8")
    End Sub
End Class

''' <summary>
''' The download jobs as FMain joins them (its wizard pages and handler, then FDBDownload or FService)
''' against the stand-in, the workbooks read back; then the rules they rest on.
''' </summary>
<Collection("DataBase")>
Public Class DownloadTests
    Implements IClassFixture(Of DownloadSimFixture), IDisposable

    Private ReadOnly m_Dir As String = Path.Combine(Path.GetTempPath(), "MelroNexDownload" & Guid.NewGuid.ToString("N"))
    Private ReadOnly m_Messages As New List(Of String)
    ' What each message box is answered.
    Private m_Answer As DialogResult = DialogResult.Cancel
    ' The last download window seen open: its DialogResult once FMain's handler is back.
    Private m_DBDownload As FDBDownload

    Public Sub New()
        Directory.CreateDirectory(m_Dir)
        AppDomain.CurrentDomain.SetData("DataDirectory", m_Dir)
        CTortalorClassGlobal.InitResourceAssembly("MelroNex.risorse", GetType(CTortalorClassGlobal).Assembly)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        Directory.Delete(m_Dir, True)
    End Sub

    ''' <summary>
    ''' Runs show() and answers what it opens: a message box is noted and answered; a wizard page gets
    ''' page(form), then Next (End on the last page), and Cancel if it stays open after a message;
    ''' a finished TX/RX test has its lines noted and is closed.
    ''' </summary>
    Private Sub Run(ByVal show As Action, Optional ByVal page As Action(Of Form) = Nothing)
        Dim seen As New Dictionary(Of Form, Integer)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray
                                   If f.GetType.Name = "MessageBoxForm" Then
                                       m_Messages.Add(CStr(f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                                       f.DialogResult = m_Answer
                                   ElseIf TypeOf f Is FWizardBase AndAlso f.Visible Then
                                       Dim w As FWizardBase = CType(f, FWizardBase)
                                       If Not seen.ContainsKey(w) Then
                                           seen(w) = m_Messages.Count
                                           w.BeginInvoke(New Action(Sub()
                                                                        If page IsNot Nothing Then page(w)
                                                                        Click(w, If(w.LastTab, "cmdEnd", "cmdNext"))
                                                                    End Sub))
                                       ElseIf m_Messages.Count > seen(w) Then
                                           Click(w, "cmdCancel")
                                       End If
                                   ElseIf TypeOf f Is FDBDownload Then
                                       m_DBDownload = CType(f, FDBDownload)
                                   ElseIf TypeOf f Is FService AndAlso CType(f, FService).cmdClose.Visible Then
                                       m_Messages.AddRange(CType(f, FService).lbTestResult.Items.Cast(Of String))
                                       CType(f, FService).cmdClose.PerformClick()
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            show()
        Finally
            t.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' A click posted to the form, so that the boxes it opens run outside the timer's tick.
    ''' </summary>
    Private Shared Sub Click(ByVal f As Form, ByVal button As String)
        f.BeginInvoke(New Action(AddressOf CType(f.Controls.Find(button, True)(0), Button).PerformClick))
    End Sub

    ''' <summary>
    ''' Opens FMain, clicks the toolbar item button(f) while Run answers the windows, closes FMain.
    ''' </summary>
    Private Sub InMain(ByVal button As Func(Of FMain, ToolStripItem), Optional ByVal page As Action(Of Form) = Nothing)
        Run(Sub()
                Using f As New FMain
                    f.Show()
                    Application.DoEvents()
                    button(f).PerformClick()
                    f.Close()
                End Using
            End Sub, page)
    End Sub

    ''' <summary>
    ''' The data saved to the "Manual" profile FMain loads, then FMain's manual download (its four
    ''' pages, answered by page as Run does, then FDBDownload); the download's result, or None when
    ''' the wizard did not end.
    ''' </summary>
    Private Function ManualDownload(ByVal cc As CCommConfig, ByVal di As CDownloadImpianto, ByVal fdm As CFileDirManager, Optional ByVal page As Action(Of Form) = Nothing) As DialogResult
        cc.SaveData("Manual")
        di.SaveData("Manual")
        fdm.SaveData("Manual")
        m_DBDownload = Nothing
        InMain(Function(f) f.tsbManualDownload, page)
        Return If(m_DBDownload Is Nothing, DialogResult.None, m_DBDownload.DialogResult)
    End Function

    Private Shared Function Comm(ByVal interfaceType As CCommConfig.EnumInterfaceType, ByVal networkAdd As Short) As CCommConfig
        Return New CCommConfig With {.ComPort = 7, .BaudRate = 9600, .InterfaceType = interfaceType, .SelNetworkAdd = 1, .NetworkAdd = networkAdd}
    End Function

    Private Function Folders(ByVal fdm As CFileDirManager) As CFileDirManager
        fdm.DirDataFilesXLS = Path.Combine(m_Dir, "Dati")
        fdm.DirEventFilesXLS = Path.Combine(m_Dir, "Eventi")
        Directory.CreateDirectory(fdm.DirDataFilesXLS)
        Directory.CreateDirectory(fdm.DirEventFilesXLS)
        Return fdm
    End Function

    ''' <summary>
    ''' The rows under the header of one sheet of a workbook in folder (the one whose name holds part).
    ''' </summary>
    Private Function Rows(ByVal folder As String, ByVal sheet As String, Optional ByVal part As String = "") As List(Of String())
        Dim book As HSSFWorkbook
        Using fs As New FileStream(Directory.GetFiles(Path.Combine(m_Dir, folder), "*" & part & "*.XLS").Single, FileMode.Open, FileAccess.Read)
            book = New HSSFWorkbook(fs)
        End Using
        Dim sh = book.GetSheet(sheet)
        Return Enumerable.Range(1, sh.LastRowNum).Select(Function(r) sh.GetRow(r).Cells.Select(Function(c) c.ToString).ToArray).ToList
    End Function

    <Fact>
    Public Sub ManualDownloadOverRs232WritesEachRecordDecoded()
        Dim fdm As CFileDirManager = Folders(New CFileDirManager)
        Assert.Equal(DialogResult.OK, ManualDownload(Comm(CCommConfig.EnumInterfaceType.RS232, 1), New CDownloadImpianto, fdm))
        Assert.Empty(m_Messages)

        ' The new events RefA+1..RefB: an input, an alarm, an output and a command.
        Assert.Equal({#3/21/2024#.ToShortDateString, "08:00:00", "1", ResourcesString("tmModuleTypeVMU_O"), "1", ResourcesString("tmDigInStatus", 1)}, Rows("Eventi", "DigitalInputs").Single)
        Dim alarm As String() = Rows("Eventi", "Alarms").Single
        ' Variable 0 (temperature 1 of the VMU-M): input 0, alarm 65.0, restore 60.0, virtual link.
        Assert.Equal({"0", "0", "65", "60", ResourcesString("tmVirtualAlarm")}, {alarm(4), alarm(6), alarm(7), alarm(8), alarm(9)})
        Assert.Equal("12288", Rows("Eventi", "Commands").Single()(3))
        Assert.Single(Rows("Eventi", "DigitalOutputs"))
        Assert.Empty(Rows("Eventi", "Errors"))
        Assert.StartsWith("Events_Gruppo 1_", Path.GetFileName(Directory.GetFiles(Path.Combine(m_Dir, "Eventi")).Single))

        ' The measures 1..3: main unit and VMU-P on the first sheet, the VMU-S30 of slot 2 on its own.
        Dim main As List(Of String()) = Rows("Dati", "VMU-M_VMU-P")
        Assert.Equal({"10:00:00", "10:15:00", "09:00:00"}, main.Select(Function(r) r(1)))
        Assert.Equal({"25.3", "18", "96.5", "12345.6", "41.5", "18", "0.812", "3.4"}, main(0).Skip(2))
        Assert.Equal({"1", "4417", "97.9", "49.29", "8.1", "608.5"}, Rows("Dati", "Module2")(0).Skip(2))
        Assert.Equal({"0", "0", "0", "0", "0", "0"}, Rows("Dati", "Module5")(0).Skip(2))

        ' Again, answering No for both workbooks: each is kept as it was and its file left out.
        Dim books As String() = {"Eventi", "Dati"}.Select(Function(d) Directory.GetFiles(Path.Combine(m_Dir, d)).Single).ToArray
        Dim written As Date() = books.Select(Function(b) File.GetLastWriteTime(b)).ToArray
        m_Answer = DialogResult.No
        Assert.Equal(DialogResult.OK, ManualDownload(Comm(CCommConfig.EnumInterfaceType.RS232, 1), New CDownloadImpianto, fdm))
        Assert.Equal({String.Format(ResourcesString("tmEventFileAlreadyExist"), books(0)), String.Format(ResourcesString("tmDataFileAlreadyExist"), books(1))}, m_Messages)
        Assert.Equal(written, books.Select(Function(b) File.GetLastWriteTime(b)))
    End Sub

    ''' <summary>
    ''' A group of a complex plant with the stand-in's modules: VMU-S, VMU-S30, VMU-P, VMU-O.
    ''' </summary>
    Private Shared Function GruppoMaster(ByVal nomeImpianto As String, ByVal nomeGruppo As String) As CGruppoMaster
        Dim gm As New CGruppoMaster With {.NomeImpianto = nomeImpianto, .NomeGruppo = nomeGruppo, .TipoImpianto = EnumVarie.eTypeOfCentral.Complex}
        gm(0) = EnumVarie.eModuleCode.VMU_S0
        gm(1) = EnumVarie.eModuleCode.VMU_S30
        gm(2) = EnumVarie.eModuleCode.VMU_P
        gm(3) = EnumVarie.eModuleCode.VMU_O_I2_R2
        Return gm
    End Function

    ''' <summary>
    ''' A complex plant of two groups at addresses 1 and 2, as the plant window saves it.
    ''' </summary>
    Private Shared Sub Impianto()
        Dim id As Integer = FGestioneImpianti.SalvaNuovoImpianto(PlantTests.NuovoGruppo(GruppoMaster("Impianto Prova", "Gruppo 1")))
        FGestioneImpianti.CopiaGruppo(id, FGestioneImpianti.ListaGruppi(id).Single)
    End Sub

    <Fact>
    Public Sub ManualDownloadOfAPlantOverRs485KeepsThePeriodOfEachGroup()
        ' The events under a typed name: less its extension, with group and day.
        Dim fdm As CFileDirManager = Folders(New CFileDirManager With {.DownloadMode = EnumVarie.eDownloadRecMode.ChooseIntervalDate, .DateStart = #3/21/2024#, .DateEnd = #3/21/2024#, .EventFileNameMode = 1, .FileNameEvent = "Report.xls"})
        Impianto()
        ' The plant chosen in the page's list, all its groups.
        Assert.Equal(DialogResult.OK, ManualDownload(Comm(CCommConfig.EnumInterfaceType.RS485, 0), New CDownloadImpianto With {.SelectGruppo = 1}, fdm,
            Sub(f)
                If TypeOf f IsNot FWDownloadImpianto Then Return
                Dim p As FWDownloadImpianto = CType(f, FWDownloadImpianto)
                p.cmbImpianto.SelectedIndex = p.cmbImpianto.FindStringExact("Impianto Prova")
                p.optSelectGruppo001.Checked = True
            End Sub))
        Assert.Empty(m_Messages)
        Dim day As String = GetDateForFileName(Now.ToShortDateString)
        Assert.Equal({"Report_Gruppo 1_" & day & ".XLS", "Report_Gruppo 2_" & day & ".XLS"}, Directory.GetFiles(Path.Combine(m_Dir, "Eventi")).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(n) n, StringComparer.Ordinal))
        For Each gruppo As String In {"Gruppo 1", "Gruppo 2"}
            Assert.Equal({"08:00:00", "09:30:00"}, Rows("Eventi", "DigitalInputs", gruppo).Concat(Rows("Eventi", "Alarms", gruppo)).Select(Function(r) r(1)))
            Assert.Equal({"10:00:00", "10:15:00"}, Rows("Dati", "VMU-M_VMU-P", gruppo).Select(Function(r) r(1)))
        Next
    End Sub

    <Fact>
    Public Sub APeriodOfOneRecordIsDownloadedAndAPeriodOfNoneIsNot()
        Dim fdm As CFileDirManager = Folders(New CFileDirManager With {.DownloadMode = EnumVarie.eDownloadRecMode.ChooseIntervalDate, .DateStart = #3/22/2024#, .DateEnd = #3/22/2024#})
        Assert.Equal(DialogResult.OK, ManualDownload(Comm(CCommConfig.EnumInterfaceType.RS232, 1), New CDownloadImpianto, fdm))
        Assert.Empty(m_Messages)
        Assert.Equal({"09:00:00"}, Rows("Dati", "VMU-M_VMU-P").Select(Function(r) r(1)))
        Assert.Equal({"07:45:00", "12:00:00"}, Rows("Eventi", "DigitalOutputs").Concat(Rows("Eventi", "Commands")).Select(Function(r) r(1)))

        ' The day after the last record: each file is left out with its message.
        For Each f As String In Directory.GetFiles(m_Dir, "*.XLS", SearchOption.AllDirectories)
            File.Delete(f)
        Next
        fdm.DateStart = #3/23/2024#
        fdm.DateEnd = #3/23/2024#
        ManualDownload(Comm(CCommConfig.EnumInterfaceType.RS232, 1), New CDownloadImpianto, fdm)
        Assert.Equal({String.Format(ResourcesString("tmNoEventsPresentFindPeriod"), "Gruppo 1"), String.Format(ResourcesString("tmNoDataPresentFindPeriod"), "Gruppo 1")}, m_Messages.Take(2))
        Assert.Empty(Directory.GetFiles(m_Dir, "*.XLS", SearchOption.AllDirectories))
    End Sub

    <Fact>
    Public Sub ServiceDownloadShowsTheDatabaseInfoAndReadsBeforeRefAAndAfterRefB()
        Dim cc As CCommConfig = Comm(CCommConfig.EnumInterfaceType.RS232, 2)
        Dim di As New CDownloadImpianto With {.SelectGruppo = 1}
        Dim fdm As CFileDirManager = Folders(New CFileDirManager("CFileDirManagerService"))
        Dim refs As String = ""
        cc.SaveData("Manual")
        di.SaveData("Manual")
        fdm.SaveData("Manual")
        ' FMain's service download reads the database info before the files page.
        InMain(Function(f) f.tsbServiceDownload,
            Sub(f)
                If TypeOf f IsNot FWFileDirManager Then Return
                Dim p As FWFileDirManager = CType(f, FWFileDirManager)
                refs = String.Join(" ", p.lblDataRefA.Text, p.lblDataRefB.Text, p.lblEventRefA.Text, p.lblEventRefB.Text, p.lblTotalEventInvalidRec.Text)
                p.m_ServiceNumRecEventToRead.Value = -1
                p.m_ServiceNumRecDataToRead.Value = 1
            End Sub)
        Assert.Empty(m_Messages)
        Assert.Equal("1 2 1 3 9997", refs)
        ' Event RefA (record 0) and the measure after RefB (record 3).
        Assert.Equal("18:00:00", Rows("Eventi", "Errors").Single()(1))
        Assert.Equal("09:00:00", Rows("Dati", "VMU-M_VMU-P").Single()(1))
    End Sub

    <Fact>
    Public Sub TxRxTestTellsTheAnsweringAddresses()
        Dim cc As New CCommConfig With {.ComPort = 7, .BaudRate = 9600, .InterfaceType = CCommConfig.EnumInterfaceType.RS485, .SelNetworkAdd = 2, .NetworkAddFrom = 1, .NetworkAddTo = 3}
        cc.SaveData("Manual")
        InMain(Function(f) f.tsbServiceTestTxRx)
        Dim ok As String = ResourcesString("tmTitleServiceTestTxRxOK"), ko As String = ResourcesString("tmTitleServiceTestTxRxFailure")
        Assert.Equal({1, 2, 3}.Select(Function(a) String.Format(ResourcesString("tmTitleServiceTestTxRxStep"), a) & If(a < 3, ok, ko)), m_Messages)
    End Sub

    <Fact>
    Public Sub WrongPasswordEndsInTheMessageWithoutWorkbooks()
        Assert.Equal(DialogResult.Abort, ManualDownload(Comm(CCommConfig.EnumInterfaceType.RS232, 5), New CDownloadImpianto, Folders(New CFileDirManager)))
        Assert.Equal({ResourcesString("tmIncorrectPassword")}, m_Messages)
        Assert.Empty(Directory.GetFiles(m_Dir, "*.XLS", SearchOption.AllDirectories))
    End Sub

    <Fact>
    Public Sub MissingTemplateEndsInTheMessageAndTheOtherWorkbookIsWritten()
        Dim template As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "en", "ModEven.dll")
        File.Move(template, template & ".off")
        Try
            Assert.Equal(DialogResult.OK, ManualDownload(Comm(CCommConfig.EnumInterfaceType.RS232, 1), New CDownloadImpianto, Folders(New CFileDirManager)))
        Finally
            File.Move(template & ".off", template)
        End Try
        Assert.Equal({String.Format(ResourcesString("tmNoSystemFileForNew"), "ModEven.dll")}, m_Messages)
        Assert.Empty(Directory.GetFiles(Path.Combine(m_Dir, "Eventi")))
        Assert.Equal(3, Rows("Dati", "VMU-M_VMU-P").Count)
    End Sub

    <Fact>
    Public Sub EmptyFolderStopsTheFilesPage()
        Dim fdm As CFileDirManager = Folders(New CFileDirManager)
        fdm.DirDataFilesXLS = ""
        Assert.Equal(DialogResult.None, ManualDownload(Comm(CCommConfig.EnumInterfaceType.RS232, 1), New CDownloadImpianto, fdm))
        Assert.Equal({ResourcesString("tmDestDataFolderError")}, m_Messages)
    End Sub

    <Fact>
    Public Sub AnUnnamedGroupsWorkbookIsNamedAfterItsAddressAndTheDay()
        ' The typed name is checked through the plant download above; the stand-in has no unnamed
        ' group, so this one process is run by hand.
        Dim fdm As CFileDirManager = Folders(New CFileDirManager)
        Dim p As IDownloadDB = New CProcessMisure(fdm, True, "", 0, New CFileInfo(5, CDBInfo.ID_FILE_DATI, 1, 1, CDBInfo.MISURE_REC_LEN, 10000))
        p.ProcessModeStatus = ProcessMode.InProgress
        p.ProcessModeStatus = ProcessMode.Normal
        p.TerminateProcess()
        Dim day As String = GetDateForFileName(Now.ToShortDateString)
        Assert.Equal(String.Format(ResourcesString("tmBaseNomeFileDati"), String.Format(ResourcesString("tmBaseNomeGruppo"), "05"), day) & ".XLS", Path.GetFileName(Directory.GetFiles(Path.Combine(m_Dir, "Dati")).Single))
    End Sub

    ''' <summary>
    ''' Words of the stand-in's VMU-M at address 5 read through the program's link.
    ''' </summary>
    Private Shared Function Registri(ByVal address As Short, ByVal words As Short) As Short()
        Dim b(words * 2 - 1) As Byte
        Dim c As New CModbusConnect(Comm(CCommConfig.EnumInterfaceType.RS232, 5))
        Assert.Equal(ConnectStatus.OK, c.OpenConnection())
        Assert.True(c.ReadMemory(5, address, words, b))
        c.CloseConnection()
        Return Enumerable.Range(0, words).Select(Function(i) BitConverter.ToInt16(b, i * 2)).ToArray
    End Function

    <Fact>
    Public Sub ResetCommandsAreWrittenOnlyWithTheSetupPassword()
        ' The module-changed error and the deletion of the measures.
        Call New CResetCmd With {.ListResetCmd = 9}.SaveData("Manual")
        Comm(CCommConfig.EnumInterfaceType.RS232, 5).SaveData("Manual")
        ' The password is typed on the communication page (it is never kept).
        Dim password As Integer = 1
        Dim page As Action(Of Form) = Sub(f) If TypeOf f Is FWCommConfig Then CType(f, FWCommConfig).m_Password.Value = password
        InMain(Function(f) f.tsbResetCmd, page)
        Assert.Equal({ResourcesString("tmIncorrectPassword")}, m_Messages)
        Assert.Equal({0S, 0S, 0S, 0S, 3S, 0S, 4S}, Registri(&H3000, 3).Concat(Registri(&H2E0, 4)))

        password = 1234
        InMain(Function(f) f.tsbResetCmd, page)
        ' The measures' RefA takes their RefB; the events keep theirs.
        Assert.Equal({1S, 0S, 0S, 3S, 3S, 0S, 4S}, Registri(&H3000, 3).Concat(Registri(&H2E0, 4)))
    End Sub

    ''' <summary>
    ''' Opens the plant window on its first plant and clicks button(f) while Run answers the windows.
    ''' </summary>
    Private Sub InImpianti(ByVal button As Func(Of FGestioneImpianti, ToolStripItem))
        Run(Sub()
                Using f As New FGestioneImpianti
                    f.Show()
                    f.tvImpianti.SelectedNode = f.tvImpianti.Nodes(0)
                    button(f).PerformClick()
                    f.Close()
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub PlantIsSentToItsInstrumentsAndReceivedBack()
        ' A stand-in of its own (COM10), since the plant rewrites the instruments at 1 and 2.
        Dim d As String = Path.Combine(VmuSimFixture.Root, "stubs", "VmuSim", "data", "vmum.")
        Dim recs As String = "," & d & "mis," & d & "evt"
        VmuSimFixture.Sh("start", Environment.CurrentDirectory, "COM10", VmuSimFixture.FreePort.ToString, "1=" & d & "mem" & recs, "2=" & Path.GetFullPath("vmum-2.mem") & recs)
        Dim id As Integer = -1
        Try
            For Each nome As String In {"Gruppo A", "Gruppo B"}
                Dim gm As CGruppoMaster = GruppoMaster("Impianto Inviato", nome)
                If id <> -1 Then FGestioneImpianti.NuovoGruppoMaster(id, gm)
                If id = -1 Then id = FGestioneImpianti.SalvaNuovoImpianto(PlantTests.NuovoGruppo(gm)) Else FGestioneImpianti.SalvaNuovoGruppo(id, PlantTests.NuovoGruppo(gm))
            Next
            Dim cc As New CCommConfig With {.ComPort = 9, .BaudRate = 9600, .InterfaceType = CCommConfig.EnumInterfaceType.RS485, .SelNetworkAdd = 2, .NetworkAddFrom = 1, .NetworkAddTo = 2}
            cc.SaveData("Manual")
            InImpianti(Function(f) f.tsbTxImpianto)
            InImpianti(Function(f) f.tsbRxImpianto)
            Assert.Empty(m_Messages)
        Finally
            VmuSimFixture.Sh("stop", Environment.CurrentDirectory, "COM10")
        End Try
        ' The received plant: its groups carry the names and modules sent.
        Dim ricevuti As List(Of CGruppoMaster) = FGestioneImpianti.ListaGruppi(id + 1).Select(Function(g) FGestioneImpianti.CaricaGruppoMaster(g, "")).ToList
        Assert.Equal({"Gruppo A", "Gruppo B"}, ricevuti.Select(Function(gm) gm.NomeGruppo))
        Dim moduli As Short() = {EnumVarie.eModuleCode.VMU_S0, EnumVarie.eModuleCode.VMU_S30, EnumVarie.eModuleCode.VMU_P, EnumVarie.eModuleCode.VMU_O_I2_R2, EnumVarie.eModuleCode.NO_MODULE}
        Assert.All(ricevuti, Sub(gm) Assert.Equal(moduli, Enumerable.Range(0, 5).Select(Function(i) CShort(gm(i)))))
    End Sub
End Class

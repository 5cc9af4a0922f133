Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports MelroNex.CTortalorClassGlobal

''' <summary>
''' The program's start (MyApplication's database routine) and FMain's own jobs: the schedule with the
''' tray, the log, the variable view; the instrument is the stand-in of DownloadTests (COM8).
''' </summary>
<Collection("DataBase")>
Public Class StartTests
    Implements IClassFixture(Of DownloadSimFixture), IDisposable

    ''' <summary>
    ''' Each test class instance gets its own temporary database folder.
    ''' </summary>
    Private ReadOnly m_Dir As String = Path.Combine(Path.GetTempPath(), "MelroNexStart" & Guid.NewGuid.ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(m_Dir)
        AppDomain.CurrentDomain.SetData("DataDirectory", m_Dir)
        CTortalorClassGlobal.InitResourceAssembly("MelroNex.risorse", GetType(CTortalorClassGlobal).Assembly)
        ' The schedule's auto-start setting is cleared before each test; the schedule test checks
        ' it again after the failed run.
        Global.MelroNex.My.MySettings.Default.m_ScheduleAutoStart = False
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        Directory.Delete(m_Dir, True)
    End Sub

    Private Shared Sub Chiama(ByVal obj As Object, ByVal nome As String, ParamArray args() As Object)
        ' Calls a private instance method by name through reflection, to reach handlers and
        ' routines the tests cannot call directly.
        obj.GetType.GetMethod(nome, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(obj, args)
    End Sub

    ''' <summary>
    ''' A standard plant of one group (VMU-S0, VMU-S30, VMU-P, VMU-O) at address addr, as the plant window saves it.
    ''' </summary>
    Private Shared Function Impianto(ByVal addr As Short) As CDownloadImpianto
        ' StartNetworkAdd places the group at addr, and PlantTests.NuovoGruppo ends its wizard
        ' with the default values.
        Dim gm As New CGruppoMaster With {.NomeImpianto = "Impianto", .NomeGruppo = "Gruppo", .StartNetworkAdd = addr}
        gm(0) = EnumVarie.eModuleCode.VMU_S0
        gm(1) = EnumVarie.eModuleCode.VMU_S30
        gm(2) = EnumVarie.eModuleCode.VMU_P
        gm(3) = EnumVarie.eModuleCode.VMU_O_I2_R2
        Dim id As Integer = FGestioneImpianti.SalvaNuovoImpianto(PlantTests.NuovoGruppo(gm))
        ' The download target is the whole plant, carrying its single group's id.
        Return New CDownloadImpianto With {.IDImpianto = id, .NomeImpianto = gm.NomeImpianto, .IDGruppo = FGestioneImpianti.ListaGruppi(id).Single, .SelectGruppo = EnumVarie.eSelGruppoDownload.Impianto}
    End Function

    <Fact>
    Public Sub StartUpKeepsAFreshDatabaseAndUpgradesAnOldOne()
        ' The upgrade steps open the files beside the program, the adapters those of DataDirectory.
        Dim app As Global.MelroNex.My.MyApplication = Global.MelroNex.My.MyProject.Application
        Dim dir As String = app.Info.DirectoryPath
        ' Pointing DataDirectory at the program's folder makes the adapters and the upgrade steps
        ' open the same files.
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
        Dim db As InstrProgramDataSet = Global.MelroNex.My.DataBase.DBInstrConfig
        ' Each start-up first clears the in-memory data set, then runs the private
        ' MyApplication_Startup handler with no sender and no arguments.
        Dim startUp As Action = Sub()
                                    db.Clear()
                                    Chiama(app, "MyApplication_Startup", Nothing, Nothing)
                                End Sub
        ' Reads back the stored version from the single CompatibilityControl row; Single fails
        ' when there is none or more than one.
        Dim versione As Func(Of Integer) = Function()
                                               db.AdapterManager.CompatibilityControlTableAdapter.Fill(db.CompatibilityControl)
                                               Return db.CompatibilityControl.Single().m_VersionMyDB
                                           End Function
        Try
            ' A plant is saved first, so the upgrade has a group whose rows can be checked.
            Dim idGruppo As Integer = Impianto(1).IDGruppo
            ' A plant with no groups, which start-up is expected to drop from the plant list.
            Dim senzaGruppi As Integer = db.CreateNewIDImpianto("Senza gruppi", 0)
            startUp()
            Assert.Null(db.AdapterManager.CListaImpiantiTableAdapter.GetData().FindByIDImpianto(senzaGruppi))
            ' 10001 is the version a fresh database is left at.
            Assert.Equal(10001, versione())

            ' A database of the base version (no version row): base, 10000, 10001.
            db.CompatibilityControl(0).Delete()
            ' With its only version row deleted, the file counts as the base version on the next
            ' start.
            db.AdapterManager.CompatibilityControlTableAdapter.Update(db.CompatibilityControl)
            startUp()
            Assert.Equal(10001, versione())
            ' After the upgrade the group has one info row, and its fuse row uses the
            ' SelectFuseInList search type.
            Assert.Equal(1, db.AdapterManager.CInfoGruppoTableAdapter.GetDataByIDGruppo(idGruppo).Count)
            Assert.Equal(CShort(CFusibileGruppo.SelectFuseTypeEnum.SelectFuseInList), CShort(db.AdapterManager.CFusibileGruppoTableAdapter.GetDataByIDGruppo(idGruppo).Single().m_FindTestFuseType))
            ' The tables copied from InstrSetup.dll got their foreign keys back: the group's rows go with it.
            Assert.True(db.DeleteGruppo(idGruppo))
            ' These are the group's rows in the three tables, added together; all must be gone
            ' after DeleteGruppo.
            Assert.Equal(0, db.AdapterManager.CInfoGruppoTableAdapter.GetDataByIDGruppo(idGruppo).Count + db.AdapterManager.CFusibileGruppoTableAdapter.GetDataByIDGruppo(idGruppo).Count + db.AdapterManager.CFuseDatiInputTableAdapter.GetDataByIDGruppo(idGruppo).Count)
        Finally
            ' Even on failure, the data set is cleared and the two database files in the program's
            ' folder are deleted.
            db.Clear()
            File.Delete(Path.Combine(dir, "InstrProgram.cfg"))
            File.Delete(Path.Combine(dir, "InstrSetup.dll"))
        End Try
    End Sub

    <Fact>
    Public Sub ADueEventThatFailsStopsTheScheduleWhenAskedTo()
        ' The automatic setup as its wizard saves it: the group at address 9, where nothing answers.
        Impianto(9).SaveData("Automatic")
        ' Under "Automatic", the serial line is saved as port 7 over RS485, along with the folders
        ' for the data and event files.
        Call New CCommConfig With {.ComPort = 7, .InterfaceType = CCommConfig.EnumInterfaceType.RS485}.SaveData("Automatic")
        Call New CFileDirManager With {.DirDataFilesXLS = m_Dir, .DirEventFilesXLS = m_Dir}.SaveData("Automatic")
        ' The schedule runs every two days with no event period and no confirmation, and after an
        ' error it switches off automatic control.
        Call New CDownloadSchedule With {.PeriodEvent = 0, .EveryDays = 2, .DisableAutomaticControlIfError = True, .RequestConfirm = False}.SaveData("")
        Dim dovuto As Date = Date.Today.AddDays(-1)
        ' The next automatic run is set to yesterday, so it is already due when the timer ticks.
        Global.MelroNex.My.MySettings.Default.m_NextDateTimeAutomaticDownload = dovuto

        Using f As New FMain
            f.Show()
            Application.DoEvents()
            ' The saved schedule is loaded at start, so it can be activated.
            Assert.True(f.tsbActiveAutomaticDownload.Enabled)
            ' Activating the schedule hides the window to the tray and starts the schedule timer.
            f.tsbActiveAutomaticDownload.PerformClick()
            ' The private timer and tray are read through reflection.
            Dim timer As Timer = CType(GetType(FMain).GetProperty("m_ScheduleTest", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Timer)
            Dim tray As CSytemTray = CType(GetType(FMain).GetProperty("m_SysTray", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), CSytemTray)
            Assert.False(f.Visible)
            Assert.True(timer.Enabled)
            ' The tray text shows the due date.
            Assert.Contains(dovuto.ToShortDateString, tray.IconText)

            ' One tick is run by hand instead of waiting for the timer, and the download to
            ' address 9 fails.
            Chiama(f, "m_ScheduleTest_Tick", timer, EventArgs.Empty)
            ' The run failed: the window is back, the schedule off, the next date two days on.
            Assert.True(f.Visible)
            Assert.False(timer.Enabled)
            Assert.False(Global.MelroNex.My.MySettings.Default.m_ScheduleAutoStart)
            Assert.Equal(dovuto.AddDays(2), Global.MelroNex.My.MySettings.Default.m_NextDateTimeAutomaticDownload)
            ' The log link turns red, and the log file holds the communication error message.
            Assert.Equal(Drawing.Color.Red, f.lnkViewHideLog.LinkColor)
            Assert.Contains(ResourcesString("tmErrorCommFiletext"), File.ReadAllText(CProcessError.PathLogFile))
        End Using
    End Sub

    <Fact>
    Public Sub LogIsShownAndDeleted()
        ' A network download start is logged, so the log file contains the plant name.
        CProcessError.StartDownloadNetwork("Impianto del log")
        Using f As New FMain
            f.Show()
            Application.DoEvents()
            ' Opening the log panel grows the window to 317 pixels, and deleting the log shrinks
            ' it back to 100.
            Chiama(f, "lnkViewHideLog_LinkClicked", f.lnkViewHideLog, Nothing)
            Assert.Equal(317, f.Height)
            Assert.Contains("Impianto del log", f.txtReport.Text)
            f.cmdDeleteLog.PerformClick()
            Assert.Equal(100, f.Height)
            ' The entry is gone from the file, not only from the text box.
            Assert.DoesNotContain("Impianto del log", File.ReadAllText(CProcessError.PathLogFile))
        End Using
    End Sub

    <Fact>
    Public Sub ViewVariableDecodesTheBlockTheInstrumentServes()
        ' The view reads from port 7, for the plant at address 1.
        Using f As New FViewVariable(New CCommConfig With {.ComPort = 7}, Impianto(1))
            f.Show()
            Dim limite As Date = Now.AddSeconds(20)
            ' Pumps messages until the view turns on its read timer, or until 20 seconds have
            ' passed.
            Do Until f.tmrRead.Enabled OrElse Now > limite
                Application.DoEvents()
            Loop
            ' There is one tab per group, and this plant has one.
            Dim pagina As TabPage = f.tabGruppi.TabPages.Cast(Of TabPage).Single
            ' Gives the seven label texts of each row, with rows in top-to-bottom order.
            Dim righe = pagina.Controls.OfType(Of ViewVariableVMU_X).OrderBy(Function(r) r.Top).Select(Function(r) {r.LabelExEos0, r.LabelExEos1, r.LabelExEos2, r.LabelExEos3, r.LabelExEos4, r.LabelExEos5, r.LabelExEos6}.Select(Function(l) l.Text).ToArray).ToArray
            ' The first row is the first S module: its name, then its values, with the no-value
            ' text in the third column.
            Assert.Equal({"VMU-S 1", "4567.8", ViewVariableConst.TEXT_NO_VALUE, "98.1", "51.74", "8.45", "612.3"}, righe(0))
            ' In the sixth column of the second row, O.R. marks a value that is over range.
            Assert.Equal("O.R.", righe(1)(5))
            ' The fourth row gives the states of two inputs and two outputs.
            Assert.Equal({"In 1: closed", "In 2: open", "Out 1: on ", "Out 2: off "}, righe(3).Skip(1).Take(4))
            ' The totals: energy and power summed, the over-range current left out, the voltage averaged.
            Assert.Equal({ResourcesString("tmTotalVMU_S"), "11121.4", ViewVariableConst.TEXT_NO_VALUE, ViewVariableConst.TEXT_NO_VALUE, "102.94", "8.45", "610.2"}, righe(16))
            ' The P module's label shows its module temperature with the unit.
            Assert.Equal("41.2 °C", pagina.Controls.OfType(Of ViewVariableVMU_P).Single.lblTempModulePV.Text)
            ' Only the group box's visible labels are compared: a state, a percentage and a value.
            Assert.Equal({"closed", "95.5%", "12345.6"}, pagina.Controls.OfType(Of GroupBox).Single.Controls.OfType(Of LabelExEos).Where(Function(l) l.Visible).Select(Function(l) l.Text))
            f.Close()
        End Using
    End Sub

End Class

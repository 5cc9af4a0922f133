' Main form that starts each device operation through a wizard and runs a timed automatic download
' from the system tray. Every toolbar handler builds a CWizardTabs and pairs each page with a data
' object loaded under "Manual" or "Automatic". It attaches the same three navigation handlers and,
' only when the wizard ends with OK, saves that data and opens the dialog that performs the
' operation. The scheduler keeps its due time in m_NextDateTimeAutomaticDownload and an on/off
' flag in m_ScheduleAutoStart, both persisted in My.Settings so an active schedule resumes when
' the form is next shown. A one-second timer compares the due time with the clock, runs the
' download, advances the due time and saves it. Restoring the form from the tray stops the
' schedule.
Imports System.Windows.Forms
Imports MelroNex.My.Resources
Public Class FMain
    ''' <summary>
    ''' Collapsed and expanded form heights; the log link compares the current height to
    ''' HEIGHT_VIEW_LOG exactly, so any other height counts as collapsed and the next click expands
    ''' to 317.
    ''' </summary>
    Private Const HEIGHT_HIDE_LOG As Integer = 100
    Private Const HEIGHT_VIEW_LOG As Integer = 317

    ''' <summary>
    ''' Tray helper; its Restored event is what turns the schedule off.
    ''' </summary>
    Private WithEvents m_SysTray As CSytemTray
    ''' <summary>
    ''' Polling timer; each tick both blinks the error icon and checks whether the download is due.
    ''' </summary>
    Private WithEvents m_ScheduleTest As Timer
    ''' <summary>
    ''' In-memory copy of My.Settings.m_ScheduleAutoStart; read at the end of a tick to decide
    ''' whether the timer is switched back on.
    ''' </summary>
    Private m_ScheduleAutoStart As Boolean = False
    ''' <summary>
    ''' Due time of the next automatic download; any value not in the future makes the next tick run
    ''' the download at once.
    ''' </summary>
    Private m_NextDateTimeAutomaticDownload As DateTime
    ''' <summary>
    ''' Set when the last automatic run returned Abort; while true, ticks blink the tray icon and a
    ''' restore colours the log link red, until the log link is clicked or a new run starts.
    ''' </summary>
    Private m_ErrorLastAutomaticDownload As Boolean = False

    Public Sub New()

        ' La chiamata è richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Nella aggiunta di qualsiasi inizializzazione dopo la chiamata a InitializeComponent().
        tsbService.DropDown.AutoSize = False
        tsbService.DropDown.Width = tsbService.Width

        Me.Icon = NewImpiantoIco
        ' The service menu stays hidden until the about box reports EnableService.
        tsbService.Visible = False
        tsSeparatorService.Visible = False

        ' The tray helper is given this form, two text arguments passed as they stand, and the
        ' icon shown while idle.
        m_SysTray = New CSytemTray(Me, "Disable", "", ConfigAutomaticDownloadIco)
        m_ScheduleTest = New Timer
        ' The timer stays off until StartSchedule enables it; 1000 ms gives one due-time check per
        ' second.
        m_ScheduleTest.Enabled = False
        m_ScheduleTest.Interval = 1000
    End Sub

    ''' <summary>
    ''' Starts collapsed; the log link is usable only when CProcessError.Exist reports a log, and
    ''' the activate button only when the stored schedule has a PeriodEvent of zero or more, so a
    ''' negative value leaves it disabled.
    ''' </summary>
    Private Sub FMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Height = HEIGHT_HIDE_LOG
        LoadTextCurrentCulture()

        lnkViewHideLog.Enabled = CProcessError.Exist

        Dim objDownloadSchedule As New CDownloadSchedule
        objDownloadSchedule.LoadData()
        tsbActiveAutomaticDownload.Enabled = objDownloadSchedule.PeriodEvent >= 0

    End Sub

    ''' <summary>
    ''' Every visible caption is fetched by resource key, and the method runs again after the about
    ''' box closes, so the texts follow whatever culture is current at that time.
    ''' </summary>
    Private Sub LoadTextCurrentCulture()
        lnkViewHideLog.Text = CTortalorClassGlobal.ResourcesString("tmViewHideReport")
        Me.Text = CTortalorClassGlobal.ResourcesString("FAboutBox.Label1.Text")
        tsReadVar.Text = CTortalorClassGlobal.ResourcesString("ttViewInstrData")
        tsbActiveAutomaticDownload.Text = CTortalorClassGlobal.ResourcesString("ttActivateControl")
        tsbConfigAutomaticDownload.Text = CTortalorClassGlobal.ResourcesString("ttAutomaticDataDownload")
        tsbManualDownload.Text = CTortalorClassGlobal.ResourcesString("ttManualDataDownload")
        tsbManagerProgram.Text = CTortalorClassGlobal.ResourcesString("ttProgInstr")
        tsbResetCmd.Text = CTortalorClassGlobal.ResourcesString("ttResetCmd")
        tsbService.Text = CTortalorClassGlobal.ResourcesString("ttService")
        tsbServiceDownload.Text = CTortalorClassGlobal.ResourcesString("ttServiceDataEventDownload")
        tsbServiceTestTxRx.Text = CTortalorClassGlobal.ResourcesString("ttServiceTestTxRx")

        tsbServiceDownload.ToolTipText = CTortalorClassGlobal.ResourcesString("ttServiceDataEventDownload")
        tsbServiceTestTxRx.ToolTipText = CTortalorClassGlobal.ResourcesString("ttServiceTestTxRx")
        tsbAbout.Text = CTortalorClassGlobal.ResourcesString("ttViewAbout")
        tsHelp.Text = CTortalorClassGlobal.ResourcesString("ttViewHelp")
    End Sub

    ''' <summary>
    ''' Resuming here means the form has been displayed once before StartSchedule passes control to
    ''' the tray helper.
    ''' </summary>
    Private Sub FMain_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        VerifyScheduleAutoStart()
    End Sub

    ''' <summary>
    ''' Environment and path details go to Trace before the about box opens; afterwards the help
    ''' path is handed to the wizard base and the texts are reloaded.
    ''' </summary>
    Private Sub tsbAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAbout.Click
        Trace.WriteLine("UserName: " & Environment.UserName)
        Trace.WriteLine("CompanyName: " & Application.CompanyName)
        Trace.WriteLine("ProductName: " & Application.ProductName)
        Trace.WriteLine("ProductVersion: " & Application.ProductVersion)
        Trace.WriteLine("User.Name: " & My.User.Name)
        Trace.WriteLine("LocalUserAppDataPath: " & Application.LocalUserAppDataPath)
        Trace.WriteLine("UserAppDataPath: " & Application.UserAppDataPath)
        Trace.WriteLine("CommonAppDataPath: " & Application.CommonAppDataPath)
        Trace.WriteLine("UserConfigFilePath: " & UserConfigFilePath())
        Trace.WriteLine("UserDocuments: " & My.Computer.FileSystem.SpecialDirectories.MyDocuments)
        Trace.WriteLine("CurrentCulture è " & System.Globalization.CultureInfo.CurrentUICulture.Name)
        Trace.WriteLine("Help file path: " & My.Application.HelpFilePath)

        Dim objForm As New FAboutBox
        objForm.ShowDialog()
        FWizardBase.HelpFilePath = My.Application.HelpFilePath
        LoadTextCurrentCulture()

        ' The service menu is only ever switched on here: once visible it is no longer checked, so
        ' a later about box cannot hide it.
        If Not tsbService.Visible Then
            tsbService.Visible = objForm.EnableService
            tsSeparatorService.Visible = objForm.EnableService
        End If
    End Sub

    Private Sub tsHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsHelp.Click
        ' Help opens only when a path is set and the file exists, at the "FMain.htm" topic.
        If My.Application.HelpFilePath = "" Then Exit Sub
        If My.Computer.FileSystem.FileExists(My.Application.HelpFilePath) Then
            Help.ShowHelp(Me, My.Application.HelpFilePath, HelpNavigator.Topic, "FMain.htm")
        End If
    End Sub

    ''' <summary>
    ''' Opens the per-user roaming-and-local exe configuration and returns its file path; it is used
    ''' only for the trace line in the about handler.
    ''' </summary>
    Private Function UserConfigFilePath() As String
        Dim AppConfig As System.Configuration.Configuration = _
            System.Configuration.ConfigurationManager.OpenExeConfiguration( _
            System.Configuration.ConfigurationUserLevel.PerUserRoamingAndLocal)
        Return AppConfig.FilePath
    End Function

    ''' <summary>
    ''' Manual download: comm settings, plant selection, file and folder options and a final
    ''' message, all loaded from the "Manual" settings.
    ''' </summary>
    Private Sub tsbManualDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbManualDownload.Click
        Dim objWizardTabs As New MelroNex.CWizardTabs

        AddHandler objWizardTabs.PreStartWizard, AddressOf wizComm_PreStartWizard
        AddHandler objWizardTabs.PreShowNextTabs, AddressOf wizComm_PreShowNextTabs
        AddHandler objWizardTabs.PreShowBackTabs, AddressOf wizComm_PreShowBackTabs

        ' Errors while building or running the wizard are only traced; Finally detaches the
        ' handlers so the wizard keeps no reference to this form.
        Try

            'Inizializza le tabs da visualizzare
            Dim objTab As New FWCommConfig(EnumVarie.eAction.ManualDownloadDataEvent)
            Dim objCommConfig As New CCommConfig
            objCommConfig.LoadData("Manual")
            Dim objTab2 As New FWDownloadImpianto(EnumVarie.eAction.ManualDownloadDataEvent)
            Dim objDownloadImpianto As New CDownloadImpianto
            objDownloadImpianto.LoadData("Manual")
            Dim objTab3 As New FWFileDirManager(EnumVarie.eAction.ManualDownloadDataEvent)
            Dim objFileDirManager As New CFileDirManager
            objFileDirManager.LoadData("Manual")
            Dim objTab4 As New FWFinalSetupMessage(EnumVarie.eAction.ManualDownloadDataEvent)


            objWizardTabs.Caption = CTortalorClassGlobal.ResourcesString("tmTitleTransferData")
            objWizardTabs.Icon = ManualDownloadIco
            ' Every wizard built here registers a CCommConfig, which the navigation handlers fetch
            ' under the key "CCommConfig" on every page change.
            objWizardTabs.Add(objTab, objCommConfig)
            objWizardTabs.Add(objTab2, objDownloadImpianto)
            objWizardTabs.Add(objTab3, objFileDirManager)
            ' The closing page gets a plain CDataWizardBase named "CFinalMessage"; it holds no
            ' settings and nothing is saved for it.
            objWizardTabs.Add(objTab4, New CDataWizardBase("CFinalMessage"))

            ' Settings are written back only when the wizard ends with OK, and FDBDownload then
            ' receives the same three objects that were just edited.
            If objWizardTabs.Start() = EButtonRet.ButtonOk Then
                objCommConfig.SaveData("Manual")
                objDownloadImpianto.SaveData("Manual")
                objFileDirManager.SaveData("Manual")

                Dim objFormDBDownload As New FDBDownload(EnumVarie.eAction.ManualDownloadDataEvent, objCommConfig, objDownloadImpianto, objFileDirManager)

                objFormDBDownload.ShowDialog()

            End If

        Catch ex As Exception
            Trace.WriteLine(ex.Message)
            Trace.WriteLine(ex.StackTrace)

        Finally
            RemoveHandler objWizardTabs.PreStartWizard, AddressOf wizComm_PreStartWizard
            RemoveHandler objWizardTabs.PreShowNextTabs, AddressOf wizComm_PreShowNextTabs
            RemoveHandler objWizardTabs.PreShowBackTabs, AddressOf wizComm_PreShowBackTabs
        End Try

    End Sub

    ''' <summary>
    ''' Service download: same pages and "Manual" settings as the manual download, so changes made
    ''' here are shared with it.
    ''' </summary>
    Private Sub tsbServiceDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbServiceDownload.Click
        Dim objWizardTabs As New MelroNex.CWizardTabs

        AddHandler objWizardTabs.PreStartWizard, AddressOf wizComm_PreStartWizard
        AddHandler objWizardTabs.PreShowNextTabs, AddressOf wizComm_PreShowNextTabs
        AddHandler objWizardTabs.PreShowBackTabs, AddressOf wizComm_PreShowBackTabs

        Try

            'Inizializza le tabs da visualizzare
            Dim objTab As New FWCommConfig(EnumVarie.eAction.ServiceDownloadDataEvent)
            Dim ObjCCommConfig As New CCommConfig
            ObjCCommConfig.LoadData("Manual")
            Dim objTab2 As New FWDownloadImpianto(EnumVarie.eAction.ServiceDownloadDataEvent)
            Dim objDownloadImpianto As New CDownloadImpianto
            objDownloadImpianto.LoadData("Manual")
            Dim objTab3 As New FWFileDirManager(EnumVarie.eAction.ServiceDownloadDataEvent)
            ' The name "CFileDirManagerService" is the one wizComm_PreShowNextTabs matches; when
            ' navigation reaches it, database info is read through FService, and the wizard aborts
            ' if that dialog does not return OK.
            Dim objFileDirManager As New CFileDirManager("CFileDirManagerService")
            objFileDirManager.LoadData("Manual")
            Dim objTab4 As New FWFinalSetupMessage(EnumVarie.eAction.ServiceDownloadDataEvent)

            objWizardTabs.Caption = CTortalorClassGlobal.ResourcesString("tmTitleServiceDataEventDownload")
            objWizardTabs.Icon = ServiceIco
            objWizardTabs.Add(objTab, ObjCCommConfig)
            objWizardTabs.Add(objTab2, objDownloadImpianto)
            objWizardTabs.Add(objTab3, objFileDirManager)
            objWizardTabs.Add(objTab4, New CDataWizardBase("CFinalMessage"))

            If objWizardTabs.Start() = EButtonRet.ButtonOk Then
                ObjCCommConfig.SaveData("Manual")
                objDownloadImpianto.SaveData("Manual")
                objFileDirManager.SaveData("Manual")

                ' The service dialog gets the service action and the three edited objects.
                Dim objFormService As New FService(EnumVarie.eAction.ServiceDownloadDataEvent, ObjCCommConfig, objDownloadImpianto, objFileDirManager)

                objFormService.ShowDialog()
            End If
        Catch ex As Exception
            Trace.WriteLine(ex.Message)
            Trace.WriteLine(ex.StackTrace)

        Finally
            RemoveHandler objWizardTabs.PreStartWizard, AddressOf wizComm_PreStartWizard
            RemoveHandler objWizardTabs.PreShowNextTabs, AddressOf wizComm_PreShowNextTabs
            RemoveHandler objWizardTabs.PreShowBackTabs, AddressOf wizComm_PreShowBackTabs
        End Try
    End Sub

    ''' <summary>
    ''' Tx/Rx test: only the comm page and the final message, so FService receives Nothing for the
    ''' plant and file data.
    ''' </summary>
    Private Sub tsbServiceTestTxRx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbServiceTestTxRx.Click
        Dim objWizardTabs As New MelroNex.CWizardTabs

        AddHandler objWizardTabs.PreStartWizard, AddressOf wizComm_PreStartWizard
        AddHandler objWizardTabs.PreShowNextTabs, AddressOf wizComm_PreShowNextTabs
        AddHandler objWizardTabs.PreShowBackTabs, AddressOf wizComm_PreShowBackTabs

        Try

            'Inizializza le tabs da visualizzare
            Dim objTab As New FWCommConfig(EnumVarie.eAction.ServiceTestTxRxImpiantoRs485)
            Dim ObjCCommConfig As New CCommConfig
            ObjCCommConfig.LoadData("Manual")
            Dim objTab2 As New FWFinalSetupMessage(EnumVarie.eAction.ServiceTestTxRxImpiantoRs485)

            objWizardTabs.Caption = CTortalorClassGlobal.ResourcesString("tmTitleServiceTestTxRxImpiantoRs485")
            objWizardTabs.Icon = ServiceIco
            objWizardTabs.Add(objTab, ObjCCommConfig)
            objWizardTabs.Add(objTab2, New CDataWizardBase("CFinalMessage"))

            If objWizardTabs.Start() = EButtonRet.ButtonOk Then
                ObjCCommConfig.SaveData("Manual")

                Dim objFormService As New FService(EnumVarie.eAction.ServiceTestTxRxImpiantoRs485, ObjCCommConfig, Nothing, Nothing)

                objFormService.ShowDialog()
            End If
        Catch ex As Exception
            Trace.WriteLine(ex.Message)
            Trace.WriteLine(ex.StackTrace)

        Finally
            RemoveHandler objWizardTabs.PreStartWizard, AddressOf wizComm_PreStartWizard
            RemoveHandler objWizardTabs.PreShowNextTabs, AddressOf wizComm_PreShowNextTabs
            RemoveHandler objWizardTabs.PreShowBackTabs, AddressOf wizComm_PreShowBackTabs
        End Try
    End Sub

    ''' <summary>
    ''' Automatic download setup: the same pages as the manual download but loaded from "Automatic",
    ''' plus a schedule page whose data has its own storage.
    ''' </summary>
    Private Sub tsbConfigAutomaticDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbConfigAutomaticDownload.Click
        Dim objWizardTabs As New MelroNex.CWizardTabs

        AddHandler objWizardTabs.PreStartWizard, AddressOf wizComm_PreStartWizard
        AddHandler objWizardTabs.PreShowNextTabs, AddressOf wizComm_PreShowNextTabs
        AddHandler objWizardTabs.PreShowBackTabs, AddressOf wizComm_PreShowBackTabs

        Try
            'Inizializza le tabs da visualizzare
            Dim objTab As New FWCommConfig(EnumVarie.eAction.AutomaticDownloadDataEvent)
            Dim objCommConfig As New CCommConfig
            objCommConfig.LoadData("Automatic")
            Dim objTab2 As New FWDownloadImpianto(EnumVarie.eAction.AutomaticDownloadDataEvent)
            Dim objDownloadImpianto As New CDownloadImpianto
            objDownloadImpianto.LoadData("Automatic")
            Dim objTab3 As New FWFileDirManager(EnumVarie.eAction.AutomaticDownloadDataEvent)
            Dim objFileDirManager As New CFileDirManager
            objFileDirManager.LoadData("Automatic")
            Dim objTab4 As New FWDownloadSchedule
            Dim objDownloadSchedule As New CDownloadSchedule
            objDownloadSchedule.LoadData()
            Dim objTab5 As New FWFinalSetupMessage(EnumVarie.eAction.AutomaticDownloadDataEvent)

            objWizardTabs.Caption = CTortalorClassGlobal.ResourcesString("tmTitleTransferData")
            objWizardTabs.Icon = ActivateAutomaticDownloadIco
            objWizardTabs.Add(objTab, objCommConfig)
            objWizardTabs.Add(objTab2, objDownloadImpianto)
            objWizardTabs.Add(objTab3, objFileDirManager)
            objWizardTabs.Add(objTab4, objDownloadSchedule)
            objWizardTabs.Add(objTab5, New CDataWizardBase("CFinalMessage"))

            ' On OK all four data sets are saved, the activate button is enabled and the first due
            ' time is computed from the saved schedule.
            If objWizardTabs.Start() = EButtonRet.ButtonOk Then
                objCommConfig.SaveData("Automatic")
                objDownloadImpianto.SaveData("Automatic")
                objFileDirManager.SaveData("Automatic")
                objDownloadSchedule.SaveData()

                tsbActiveAutomaticDownload.Enabled = True

                m_NextDateTimeAutomaticDownload = objDownloadSchedule.GetNextDateEvent()

                ' The due time is persisted at once, so a restart picks it up in
                ' VerifyScheduleAutoStart even if the schedule is not started now.
                My.Settings.m_NextDateTimeAutomaticDownload = m_NextDateTimeAutomaticDownload
                My.Settings.Save()

                ' The schedule starts straight away only when the user asked for it on the
                ' schedule page; otherwise the activate button starts it later.
                If objDownloadSchedule.StartAutomaticControl Then
                    StartSchedule()
                End If
            End If

        Catch ex As Exception
            Trace.WriteLine(ex.Message)
            Trace.WriteLine(ex.StackTrace)

        Finally
            RemoveHandler objWizardTabs.PreStartWizard, AddressOf wizComm_PreStartWizard
            RemoveHandler objWizardTabs.PreShowNextTabs, AddressOf wizComm_PreShowNextTabs
            RemoveHandler objWizardTabs.PreShowBackTabs, AddressOf wizComm_PreShowBackTabs
        End Try
    End Sub

    ''' <summary>
    ''' Both values are read from settings before StartSchedule runs, because StartSchedule formats
    ''' the due time into the tray text.
    ''' </summary>
    Private Sub VerifyScheduleAutoStart()
        Me.m_ScheduleAutoStart = My.Settings.m_ScheduleAutoStart
        Me.m_NextDateTimeAutomaticDownload = My.Settings.m_NextDateTimeAutomaticDownload
        If Me.m_ScheduleAutoStart Then
            StartSchedule()
        End If
    End Sub

    ''' <summary>
    ''' Starts with whatever due time is held; if it is already past, the first tick runs a
    ''' download.
    ''' </summary>
    Private Sub tsbActiveAutomaticDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbActiveAutomaticDownload.Click
        Trace.WriteLine("tsbActiveAutomaticDownload_Click")

        StartSchedule()
    End Sub

    ''' <summary>
    ''' Reset commands: comm and plant pages, built with the manual-download action and "Manual"
    ''' settings, then the reset command selection page.
    ''' </summary>
    Private Sub tsbResetCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbResetCmd.Click
        Dim objWizardTabs As New MelroNex.CWizardTabs

        AddHandler objWizardTabs.PreStartWizard, AddressOf wizComm_PreStartWizard
        AddHandler objWizardTabs.PreShowNextTabs, AddressOf wizComm_PreShowNextTabs
        AddHandler objWizardTabs.PreShowBackTabs, AddressOf wizComm_PreShowBackTabs

        Try

            'Inizializza le tabs da visualizzare
            Dim objTab As New FWCommConfig(EnumVarie.eAction.ManualDownloadDataEvent)
            Dim ObjCCommConfig As New CCommConfig
            ObjCCommConfig.LoadData("Manual")
            Dim objTab2 As New FWDownloadImpianto(EnumVarie.eAction.ManualDownloadDataEvent)
            Dim objDownloadImpianto As New CDownloadImpianto
            objDownloadImpianto.LoadData("Manual")
            Dim objTab3 As New FWResetCmd
            Dim objResetCmd As New CResetCmd
            objResetCmd.LoadData("Manual")
            Dim objTab4 As New FWFinalSetupMessage(EnumVarie.eAction.ManualDownloadDataEvent)


            objWizardTabs.Caption = CTortalorClassGlobal.ResourcesString("tmTitleTransferData")
            objWizardTabs.Icon = ManualDownloadIco
            objWizardTabs.Add(objTab, ObjCCommConfig)
            objWizardTabs.Add(objTab2, objDownloadImpianto)
            objWizardTabs.Add(objTab3, objResetCmd)
            objWizardTabs.Add(objTab4, New CDataWizardBase("CFinalMessage"))

            If objWizardTabs.Start() = EButtonRet.ButtonOk Then
                ObjCCommConfig.SaveData("Manual")
                objDownloadImpianto.SaveData("Manual")
                objResetCmd.SaveData("Manual")

                ' The program-parameter dialog is given the reset action and the command list
                ' chosen in the wizard.
                Dim objFormDBDownload As New FProgParameter(EnumVarie.eAction.ResetCmd, ObjCCommConfig, objDownloadImpianto, objResetCmd.ListResetCmd)

                objFormDBDownload.ShowDialog()

            End If

        Catch ex As Exception
            Trace.WriteLine(ex.Message)
            Trace.WriteLine(ex.StackTrace)

        Finally
            RemoveHandler objWizardTabs.PreStartWizard, AddressOf wizComm_PreStartWizard
            RemoveHandler objWizardTabs.PreShowNextTabs, AddressOf wizComm_PreShowNextTabs
            RemoveHandler objWizardTabs.PreShowBackTabs, AddressOf wizComm_PreShowBackTabs
        End Try

    End Sub

    ''' <summary>
    ''' Coming back from the tray always stops the schedule; the link turns red if the last
    ''' automatic run failed.
    ''' </summary>
    Private Sub m_SysTray_Restored() Handles m_SysTray.Restored
        StopSchedule()
        If m_ErrorLastAutomaticDownload Then
            lnkViewHideLog.LinkColor = Color.Red
        Else
            lnkViewHideLog.LinkColor = Color.Blue
        End If
    End Sub

    ''' <summary>
    ''' Sets the flag in memory and in settings, switches the tray icon, then passes the next-event
    ''' text to the tray helper before saving and enabling the timer.
    ''' </summary>
    Private Sub StartSchedule()
        m_ScheduleAutoStart = True
        My.Settings.m_ScheduleAutoStart = True

        m_SysTray.Icon = ActivateAutomaticDownloadIco
        ' The day name comes from the key "tmText" plus the English DayOfWeek name, e.g. a Monday
        ' due time looks up "tmTextMonday", then the short date and long time fill the format.
        m_SysTray.Execute(String.Format(CTortalorClassGlobal.ResourcesString("tmTextNextEvent"), CTortalorClassGlobal.ResourcesString("tmText" & m_NextDateTimeAutomaticDownload.DayOfWeek.ToString()), m_NextDateTimeAutomaticDownload.ToShortDateString(), m_NextDateTimeAutomaticDownload.ToLongTimeString))
        My.Settings.Save()

        m_ScheduleTest.Enabled = True
    End Sub

    ''' <summary>
    ''' The timer is disabled first so no tick starts after the flag clears; saving false keeps the
    ''' schedule from resuming at the next launch.
    ''' </summary>
    Private Sub StopSchedule()
        m_ScheduleTest.Enabled = False

        m_ScheduleAutoStart = False
        My.Settings.m_ScheduleAutoStart = False
        My.Settings.Save()
    End Sub

    Private Sub m_ScheduleTest_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_ScheduleTest.Tick
        ' Static value kept across ticks; while the error flag is set, it alternates the icons:
        ' the first tick shows the normal icon, the second the error icon, and so on.
        Static bFirstPassage As Boolean = True

        If Me.m_ErrorLastAutomaticDownload Then
            If bFirstPassage Then
                m_SysTray.Icon = ActivateAutomaticDownloadIco
            Else
                m_SysTray.Icon = AutomaticDownloadErrorIco
            End If
            bFirstPassage = Not bFirstPassage
        End If

        ' Nothing more happens until the local clock reaches the due time.
        If m_NextDateTimeAutomaticDownload > Date.Now Then Exit Sub

        'Viene eseguito il download automatico
        RunAutomaticDownload()

        ' Period and day interval are re-read from stored settings on every run, so edits saved by
        ' the setup wizard apply from the next event.
        Dim objDownloadSchedule As New CDownloadSchedule
        objDownloadSchedule.LoadData()
        ' The next time is computed from the previous due time rather than from now; if the result
        ' is still in the past, the next tick runs again.
        m_NextDateTimeAutomaticDownload = CDownloadSchedule.GetNextDateEvent(m_NextDateTimeAutomaticDownload, objDownloadSchedule.PeriodEvent, objDownloadSchedule.EveryDays)

        m_SysTray.IconText = String.Format(CTortalorClassGlobal.ResourcesString("tmTextNextEvent"), CTortalorClassGlobal.ResourcesString("tmText" & m_NextDateTimeAutomaticDownload.DayOfWeek.ToString()), m_NextDateTimeAutomaticDownload.ToShortDateString(), m_NextDateTimeAutomaticDownload.ToLongTimeString)

        ' The new due time is saved even when the run stopped early on No or Cancel.
        My.Settings.m_NextDateTimeAutomaticDownload = m_NextDateTimeAutomaticDownload
        My.Settings.Save()

        ' RunAutomaticDownload leaves the timer off; it is switched back on only if
        ' m_ScheduleAutoStart is still true after the run.
        m_ScheduleTest.Enabled = m_ScheduleAutoStart
    End Sub

    ''' <summary>
    ''' Runs one scheduled download: optional confirmation, the download dialog, then icon and
    ''' log-link updates according to its result.
    ''' </summary>
    Private Sub RunAutomaticDownload()
        Trace.WriteLine("Evento scaduto!! Data ora impostati:" & m_NextDateTimeAutomaticDownload.ToString("dd/MM/yyyy HH:mm:ss") & _
                        " Data ora attuale:" & Date.Now.ToString("dd/MM/yyyy HH:mm:ss"))
        ' Ticks still arrive while a modal dialog runs its message loop, so the timer is stopped
        ' first to keep a second run from starting.
        m_ScheduleTest.Enabled = False

        Dim objDownloadSchedule As New CDownloadSchedule
        objDownloadSchedule.LoadData()

        ' When the schedule asks for confirmation, answering No restores the form from the tray
        ' and skips the download.
        If objDownloadSchedule.RequestConfirm Then
            Dim ret As MsgBoxResult = MsgBox(CTortalorClassGlobal.ResourcesString("tmConfirmAutomaticConnect"), MsgBoxStyle.Question + MsgBoxStyle.YesNo)
            If ret = MsgBoxResult.No Then

                'Stop schedule automatic
                m_SysTray.Restore()
                Exit Sub
            End If
        End If

        ' The error flag is cleared before the run so it reflects only this result.
        m_ErrorLastAutomaticDownload = False
        ' OK restores the normal icon; Abort sets the error flag and either restores the form or
        ' shows the error icon, per the schedule setting; Cancel restores the form. Any other
        ' result changes no icon.
        Select Case AutomaticDataDownload()
            Case DialogResult.OK
                'Schedule execute without error
                Trace.WriteLine("Download automatico terminato senza errori")
                m_SysTray.Icon = ActivateAutomaticDownloadIco
            Case DialogResult.Abort
                'Schedule execute with error
                Trace.WriteLine("Errore durante il download automatico")
                m_ErrorLastAutomaticDownload = True
                If objDownloadSchedule.DisableAutomaticControlIfError Then
                    m_SysTray.Restore()
                    Exit Sub
                Else
                    m_SysTray.Icon = AutomaticDownloadErrorIco
                End If
            Case DialogResult.Cancel
                Trace.WriteLine("Annullato download automatico. Disabilitato schedule")

                'Stop schedule automatic
                m_SysTray.Restore()
                Exit Sub
        End Select

        ' Only runs that reach this line refresh whether the log link is usable.
        lnkViewHideLog.Enabled = CProcessError.Exist
    End Sub

    ''' <summary>
    ''' Builds the download data from the "Automatic" settings and returns FDBDownload's dialog
    ''' result unchanged.
    ''' </summary>
    Private Function AutomaticDataDownload() As DialogResult
        Dim objCommConfig As New CCommConfig
        objCommConfig.LoadData("Automatic")
        Dim objDownloadImpianto As New CDownloadImpianto
        objDownloadImpianto.LoadData("Automatic")
        Dim objFileDirManager As New CFileDirManager
        objFileDirManager.LoadData("Automatic")

        Dim objFormDBDownload As New FDBDownload(EnumVarie.eAction.AutomaticDownloadDataEvent, objCommConfig, objDownloadImpianto, objFileDirManager)

        Return objFormDBDownload.ShowDialog()
    End Function

    Private Sub wizComm_PreStartWizard(ByVal sender As CWizardTabs, ByVal e As CWizardTabsEventArgs)
        Trace.WriteLine("wizComm_PreStartWizard")
    End Sub

    ''' <summary>
    ''' Called before the wizard moves forward to the page whose data is named e.ClassName.
    ''' </summary>
    Private Sub wizComm_PreShowNextTabs(ByVal sender As CWizardTabs, ByVal e As CWizardTabsEventArgs)
        Trace.WriteLine("wizComm_PreShowNextTabs ClassName=" & e.ClassName)

        ' Looked up for every page, before the Select.
        Dim objCommConfig As CCommConfig = e.CollCDataWizard("CCommConfig")

        Select Case e.ClassName
            Case "CDownloadImpianto"
                ' The plant selection page is skipped when the interface type is StandardCpo; the
                ' back handler repeats the same test so the page is skipped in both directions.
                e.SkipTab = (objCommConfig.InterfaceType = CCommConfig.EnumInterfaceType.StandardCpo)
            Case "CFileDirManagerService"
                ' Reads plant database info using the comm, plant and service file data already
                ' entered in this wizard.
                Dim objService As New FService(EnumVarie.eAction.ReadDBInfo, e.CollCDataWizard("CCommConfig"), e.CollCDataWizard("CDownloadImpianto"), e.CollCDataWizard("CFileDirManagerService"))
                'Legge le info dal database impianto
                If objService.ShowDialog() <> DialogResult.OK Then
                    e.AbortWizard = True
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Called before the wizard moves back; only the plant selection page is affected.
    ''' </summary>
    Private Sub wizComm_PreShowBackTabs(ByVal sender As CWizardTabs, ByVal e As CWizardTabsEventArgs)
        Trace.WriteLine("wizComm_PreShowBackTabs ClassName=" & e.ClassName)

        Dim objCommConfig As CCommConfig = e.CollCDataWizard("CCommConfig")

        Select Case e.ClassName
            Case "CDownloadImpianto"
                e.SkipTab = (objCommConfig.InterfaceType = CCommConfig.EnumInterfaceType.StandardCpo)
        End Select

    End Sub

    ''' <summary>
    ''' Toggles between the two heights; expanding also reloads the log, and both directions clear
    ''' the error flag and set the link back to blue.
    ''' </summary>
    Private Sub lnkViewHideLog_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkViewHideLog.LinkClicked
        If Me.Height = HEIGHT_VIEW_LOG Then
            Me.Height = HEIGHT_HIDE_LOG
        Else
            Me.Height = HEIGHT_VIEW_LOG
            cmdUpdateLog_Click(cmdUpdateLog, Nothing)
        End If
        m_ErrorLastAutomaticDownload = False
        lnkViewHideLog.LinkColor = Color.Blue
    End Sub

    ''' <summary>
    ''' Replaces the text box contents with the whole log file read from CProcessError.PathLogFile.
    ''' </summary>
    Private Sub cmdUpdateLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateLog.Click
        txtReport.Text = My.Computer.FileSystem.ReadAllText(CProcessError.PathLogFile)
    End Sub

    ''' <summary>
    ''' Clears the box, deletes the log file, then calls CProcessError.DeleteLog; the final toggle
    ''' collapses the form when it was expanded.
    ''' </summary>
    Private Sub cmdDeleteLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteLog.Click
        txtReport.Text = ""
        My.Computer.FileSystem.DeleteFile(CProcessError.PathLogFile)
        CProcessError.DeleteLog()
        lnkViewHideLog_LinkClicked(lnkViewHideLog, Nothing)
    End Sub

    ''' <summary>
    ''' Opens the program management dialog modally; nothing is loaded or saved here.
    ''' </summary>
    Private Sub tsbManagerProgram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbManagerProgram.Click
        Trace.WriteLine("tsbManagerProgram_Click")
        Dim objForm As New FGestioneImpianti
        objForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Variable view: comm and plant pages loaded from "Manual", then FViewVariable with those two
    ''' objects once the wizard ends with OK.
    ''' </summary>
    Private Sub tsReadVar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsReadVar.Click
        Dim objWizardTabs As New MelroNex.CWizardTabs

        AddHandler objWizardTabs.PreStartWizard, AddressOf wizComm_PreStartWizard
        AddHandler objWizardTabs.PreShowNextTabs, AddressOf wizComm_PreShowNextTabs
        AddHandler objWizardTabs.PreShowBackTabs, AddressOf wizComm_PreShowBackTabs

        Try

            'Inizializza le tabs da visualizzare
            Dim objTab As New FWCommConfig(EnumVarie.eAction.ViewVariable)
            Dim objCommConfig As New CCommConfig
            objCommConfig.LoadData("Manual")
            Dim objTab2 As New FWDownloadImpianto(EnumVarie.eAction.ViewVariable)
            Dim objDownloadImpianto As New CDownloadImpianto
            objDownloadImpianto.LoadData("Manual")
            Dim objTab3 As New FWFinalSetupMessage(EnumVarie.eAction.ViewVariable)


            objWizardTabs.Caption = CTortalorClassGlobal.ResourcesString("tmTitleTransferData")
            objWizardTabs.Icon = ManualDownloadIco
            objWizardTabs.Add(objTab, objCommConfig)
            objWizardTabs.Add(objTab2, objDownloadImpianto)
            objWizardTabs.Add(objTab3, New CDataWizardBase("CFinalMessage"))

            If objWizardTabs.Start() = EButtonRet.ButtonOk Then
                objCommConfig.SaveData("Manual")
                objDownloadImpianto.SaveData("Manual")

                Dim objFormViewVariable As New FViewVariable(objCommConfig, objDownloadImpianto)

                objFormViewVariable.ShowDialog()

            End If

        Catch ex As Exception
            Trace.WriteLine(ex.Message)
            Trace.WriteLine(ex.StackTrace)

        Finally
            RemoveHandler objWizardTabs.PreStartWizard, AddressOf wizComm_PreStartWizard
            RemoveHandler objWizardTabs.PreShowNextTabs, AddressOf wizComm_PreShowNextTabs
            RemoveHandler objWizardTabs.PreShowBackTabs, AddressOf wizComm_PreShowBackTabs
        End Try

    End Sub
End Class

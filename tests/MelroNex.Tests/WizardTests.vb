Imports System.Reflection
Imports System.Windows.Forms

''' Wizard pages, helper controls, string table and profile. The pages need a display (Xvfb).
Public Class WizardTests

    ''' <summary>
    ''' Queue of scripted steps shared by every page passed to Drive. Each showing of a driven page
    ''' takes the next step in order, so the steps must be enqueued in the order the pages will
    ''' appear.
    ''' </summary>
    Private m_Script As New Queue(Of Action(Of Form))
    ''' <summary>
    ''' Records, in order, the Name of each page as it becomes visible. It also records "stuck" for
    ''' a page closed by the timeout and the message of any exception a step threw, so one list
    ''' assertion catches all three.
    ''' </summary>
    Private m_Shown As New List(Of String)

    Public Sub New()
        ' Registers the resource assembly before any test reads a string table. The pages and the
        ' ResourcesString calls below look their captions up there.
        CTortalorClassGlobal.InitResourceAssembly("MelroNex.risorse", GetType(CTortalorClassGlobal).Assembly)
    End Sub

    ''' Runs the next scripted action on a page shortly after it is shown (once its Shown handlers ran);
    ''' a page still open a moment later, with no other page shown since, is closed as stuck.
    Private Sub Drive(ByVal page As Form)
        ' Becoming hidden also raises VisibleChanged, so only the transition to visible starts a
        ' timer. Each showing gets its own timer and its own snapshot of the shown count.
        AddHandler page.VisibleChanged, Sub(s, e)
                                            If Not page.Visible Then Return
                                            m_Shown.Add(page.Name)
                                            Dim shownCount As Integer = m_Shown.Count
                                            Dim ticks As Integer = 0
                                            ' A Windows Forms timer ticks on the UI thread through
                                            ' the message loop. Steps therefore run while the
                                            ' wizard's page is up, about 200 ms after it appeared.
                                            Dim t As New Timer With {.Interval = 200}
                                            AddHandler t.Tick, Sub()
                                                                   ticks += 1
                                                                   ' Second tick, about 400 ms after showing. If the
                                                                   ' page is still visible and no later page was shown
                                                                   ' (the count still equals the snapshot), nothing
                                                                   ' advanced the wizard, so it is closed and marked
                                                                   ' stuck.
                                                                   If ticks > 1 Then
                                                                       t.Stop()
                                                                       If page.Visible AndAlso m_Shown.Count = shownCount Then m_Shown.Add("stuck") : page.Close()
                                                                   ElseIf m_Script.Count > 0 Then
                                                                       Try
                                                                           m_Script.Dequeue()(page)
                                                                       Catch ex As Exception
                                                                           ' Catching here keeps the exception out of the timer
                                                                           ' handler and makes the failure show up in the
                                                                           ' m_Shown assertion.
                                                                           m_Shown.Add(ex.Message)
                                                                       End Try
                                                                   End If
                                                               End Sub
                                            t.Start()
                                        End Sub
    End Sub

    Private Shared Function Find(ByVal page As Form, ByVal name As String) As Control
        ' Searches all nested controls. A missing name makes the empty result throw on index 0,
        ' which inside a step is caught and recorded by Drive.
        Return page.Controls.Find(name, True)(0)
    End Function

    Private Shared Sub Click(ByVal page As Form, ByVal name As String)
        DirectCast(Find(page, name), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub WizardGoesNextBackSkipsAbortsAndEndsWithTheDataOfThePages()
        Dim schedule As New CDownloadSchedule With {.DailyStartEvent = #3/21/2024#, .AtHour = #3/21/2024 5:45:00 AM#}
        Dim pSchedule As New FWDownloadSchedule
        Dim pOption As New FOption
        ' Builds the final page through its non-public constructor, passing the action value as
        ' its only argument.
        Dim pFinal As Form = CType(Activator.CreateInstance(GetType(FWFinalSetupMessage), BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Object() {EnumVarie.eAction.AutomaticDownloadDataEvent}, Nothing), Form)
        Dim wiz As New CWizardTabs
        wiz.Add(pSchedule, schedule)
        wiz.Add(pOption, New COption)
        wiz.Add(pFinal, New CDataWizardBase("CFinalMessage"))
        Dim log As New List(Of String)
        Dim abort As Boolean = False
        ' Trace for the first run: Next from the schedule raises "next COption", and SkipTab makes
        ' the wizard go on to CFinalMessage without showing the option page. Back likewise passes
        ' over COption. AbortWizard stays false until abort is set.
        AddHandler wiz.PreShowNextTabs, Sub(s, e)
                                            log.Add("next " & e.ClassName)
                                            e.SkipTab = (e.ClassName = "COption")
                                            e.AbortWizard = abort AndAlso e.ClassName = "CFinalMessage"
                                        End Sub
        AddHandler wiz.PreShowBackTabs, Sub(s, e)
                                            log.Add("back " & e.ClassName)
                                            e.SkipTab = (e.ClassName = "COption")
                                        End Sub
        AddHandler wiz.ButtonOkClick, Sub(s, e) log.Add("ok " & e.ClassName)
        ' All three pages are driven, although the option page is always skipped, so it never
        ' consumes a step.
        Drive(pSchedule) : Drive(pOption) : Drive(pFinal)
        Dim buttons As New List(Of Boolean)
        ' Step 1 runs on the schedule page: pick the third radio button and go Next to the final
        ' page. Step 2 goes Back to the schedule. Step 3 records whether Back is enabled there and
        ' goes Next. Step 4 records whether Next is enabled on the final page and ends the wizard.
        m_Script.Enqueue(Sub(p)
                             DirectCast(Find(p, "optEvent2"), RadioButton).Checked = True
                             Click(p, "cmdNext")
                         End Sub)
        m_Script.Enqueue(Sub(p) Click(p, "cmdBack"))
        m_Script.Enqueue(Sub(p)
                             buttons.Add(Find(p, "cmdBack").Enabled)
                             Click(p, "cmdNext")
                         End Sub)
        m_Script.Enqueue(Sub(p)
                             buttons.Add(Find(p, "cmdNext").Enabled)
                             Click(p, "cmdEnd")
                         End Sub)

        Assert.Equal(EButtonRet.ButtonOk, wiz.Start())
        Assert.Equal(New String() {"next CDownloadSchedule", "next COption", "next CFinalMessage", "back COption", "back CDownloadSchedule",
                                   "next COption", "next CFinalMessage", "ok CFinalMessage"}, log)
        Assert.Equal(New String() {"FWDownloadSchedule", "FWFinalSetupMessage", "FWDownloadSchedule", "FWFinalSetupMessage"}, m_Shown)
        Assert.Equal(New Boolean() {False, False}, buttons)  ' no Back on the first page, no Next on the last
        ' Value written into the schedule object by the page from the radio choice made in step 1.
        Assert.Equal(2, schedule.PeriodEvent)                ' GetControlData of the page
        ' The stored start day and hour come back from the page as they were.
        Assert.Equal({#3/21/2024#, #3/21/2024 5:45:00 AM#}, {schedule.DailyStartEvent.Date, schedule.AtHour})
        Assert.NotNull(DirectCast(Find(pFinal, "pbInstr"), PictureBox).Image)

        ' A handler aborts before the last page: the wizard ends as cancelled, the page unseen.
        abort = True
        ' The four earlier steps are all consumed, so only the step enqueued below drives this
        ' run.
        m_Shown.Clear()
        ' Next from the schedule raises "next COption" (skipped), then "next CFinalMessage", where
        ' the handler aborts before the page is shown.
        m_Script.Enqueue(Sub(p) Click(p, "cmdNext"))
        Assert.Equal(EButtonRet.ButtonCancel, wiz.Start())
        Assert.Equal(New String() {"FWDownloadSchedule"}, m_Shown)

        ' FMain saves and loads the schedule without a profile name.
        schedule.SaveData()
        ' A fresh object reads back what SaveData wrote, with no profile given to either call.
        Dim loaded As New CDownloadSchedule
        loaded.LoadData()
        Assert.Equal(2, loaded.PeriodEvent)
    End Sub

    <Fact>
    Public Sub RadioGroupAndComboGiveTheValuesOfTheirItems()
        ' Three unnamed radio buttons in one group, whose captions and values come from the
        ' "optEvent" key.
        Using grp As New GroupBox
            For i As Integer = 0 To 2
                grp.Controls.Add(New RadioButton)
            Next
            Dim rg As New CTortalorRadioButtonsGroup(grp, "optEvent")
            Dim changes As New List(Of String)
            ' The handler receives the old and new index. Nothing is selected at first, which
            ' gives -1.
            AddHandler rg.ChangedItem, Sub(o, n) changes.Add(o & ">" & n)
            rg.SelectedItem = 2
            ' Checking a button directly, not through SelectedItem, still raises ChangedItem.
            DirectCast(grp.Controls(0), RadioButton).Checked = True
            Assert.Equal(New String() {"-1>2", "2>0"}, changes)
            Assert.Equal(0, rg.Value)
            Assert.Equal(CTortalorClassGlobal.ResourcesString("optEvent", 1), grp.Controls(1).Text)
        End Using
        Using cmb As New ComboBox
            Dim c As New CTortalorComboBox(cmb)
            Dim changed As Integer = 0
            AddHandler c.ChangedItem, Sub() changed += 1
            ' Loads items 0 to 4 of the "optBaudRate" key.
            c.AddRange("optBaudRate", 0, 4)     ' "{9600}9600": the item's value is the baud rate itself
            c.SelectedItem = 9600
            Assert.Equal(9600, c.SelectedItem)
            Assert.Equal("9600", c.SelectedText)
            ' Only the SelectedItem assignment counted. Loading the items raised no change.
            Assert.Equal(1, changed)
            c.Clear()
            c.AddRange("optDataFormat", 0, 1)   ' no "{id}": the value is the key's number
            c.SelectedItem = 1
            Assert.Equal(1, cmb.SelectedIndex)
            ' A value no item carries selects nothing and reads back as -1.
            c.SelectedItem = 77
            Assert.Equal(-1, c.SelectedItem)
        End Using
        ' A key missing from the table comes back as the key itself.
        Assert.Equal("noSuchKey", CTortalorClassGlobal.ResourcesString("noSuchKey"))
    End Sub

    <Fact>
    Public Sub ProfileKeepsTheOptionsSavedAndGivesDefaultsForTheRest()
        Dim path As String = IO.Path.GetTempFileName()
        ' The note holds '=' and brackets, and must survive the round trip unchanged.
        Dim opt As New COption With {.NotePiePagina1 = "a=b [c]", .PrintHeaderPage = True, .MonthSolarToLegal = 4}
        Dim file As New Profile(path)
        opt.SaveData(file)
        ' Save writes the file. The Profile instances created afterwards read it from disk.
        file.Save()
        Dim loaded As New COption
        loaded.LoadData(New Profile(path))
        Assert.Equal("a=b [c]", loaded.NotePiePagina1)
        Assert.True(loaded.PrintHeaderPage)
        Assert.Equal(4, loaded.MonthSolarToLegal)
        ' A section and key never saved return the default passed in.
        Assert.Equal(2.5F, New Profile(path).GetValue("CCalcolaFuse", "m_Irr", 2.5F))
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub LoadControlCaptionSetsTheTextsWhoseKeysExist()
        ' The form Name is the prefix of the lookup key "FAboutBox.Label1.Text". The label sits
        ' inside a panel, so the lookup must reach nested controls.
        Using frm As New Form With {.Name = "FAboutBox"}
            Dim pnl As New Panel With {.Name = "pnlLogo"}
            Dim lbl As New Label With {.Name = "Label1", .Text = "placeholder"}
            Dim other As New Label With {.Name = "lblNoKey", .Text = "kept"}
            pnl.Controls.Add(lbl)
            frm.Controls.Add(pnl)
            frm.Controls.Add(other)
            CTortalorClassGlobal.LoadControlCaption(frm)
            Assert.Equal(CTortalorClassGlobal.ResourcesString("FAboutBox.Label1.Text"), lbl.Text)
            Assert.NotEqual("placeholder", lbl.Text)
            ' A control with no key in the table keeps its existing text.
            Assert.Equal("kept", other.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AboutBoxUnlocksTheServiceAndTheLanguageLogoChangesTheCaptions()
        ' The current UI culture is saved so the Finally block can restore it, because the logo
        ' click below changes it for the whole thread.
        Dim ui As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentUICulture
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("it-IT")
        Try
            Using f As New FAboutBox
                f.Show()
                Dim italiano As String = f.Label2.Text
                ' OnClick is protected on Control, so it is invoked by reflection to raise Click
                ' on each picture box.
                Dim click As Reflection.MethodInfo = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                click.Invoke(f.pbLogoApplication, {EventArgs.Empty})
                click.Invoke(f.pbLogoCalmeto, {EventArgs.Empty})
                Assert.True(f.EnableService)
                ' it, then de in SupportedCulture: the captions come from the German table.
                Assert.StartsWith("de", Threading.Thread.CurrentThread.CurrentUICulture.Name)
                Assert.NotEqual(italiano, f.Label2.Text)
            End Using
        Finally
            ' Restored even when an assertion fails, so later tests run under the original
            ' culture.
            Threading.Thread.CurrentThread.CurrentUICulture = ui
        End Try
    End Sub

End Class

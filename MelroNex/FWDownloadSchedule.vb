''' <summary>
''' A wizard page that edits a CDownloadSchedule object, which it receives through SetLocalData.
''' SetControlData copies the schedule into the period radio group, date pickers, day counter and
''' check boxes, and GetControlData writes those control values back into the same object. Changing
''' the period, start date, hour or day count recalculates the next planned event through
''' CDownloadSchedule.GetNextDateEvent and shows it in lblNextEvent. SetLocalData must run before
''' either data method, because both dereference the schedule.
''' </summary>
Public Class FWDownloadSchedule
    Inherits MelroNex.FWizardBase

    ''' <summary>
    ''' Same object as the base page's local data, cast to its concrete type. It stays Nothing until
    ''' SetLocalData runs.
    ''' </summary>
    Private m_DownloadSchedule As CDownloadSchedule = Nothing
    Private WithEvents m_PeriodEvent As MelroNex.CTortalorRadioButtonsGroup
    Private m_Action As EnumVarie.eAction = EnumVarie.eAction.ViewVariable

    Public Sub New()

        MyBase.New()
        InitializeComponent()

        ' The group is built only after InitializeComponent, so picker or counter events raised
        ' earlier find it Nothing; the handlers below check for that and return.
        Me.m_PeriodEvent = New MelroNex.CTortalorRadioButtonsGroup(Me.frmEvent, "optEvent")

    End Sub
    Protected Overrides Sub SetLocalData(ByVal value As MelroNex.CDataWizardBase)
        MyBase.SetLocalData(value)
        ' A non-CDownloadSchedule value makes CType throw InvalidCastException, while Nothing
        ' passes through unchanged.
        Me.m_DownloadSchedule = CType(CObj(value), CDownloadSchedule)
    End Sub
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)
    End Sub
    Protected Overrides Sub OnShown(ByVal e As EventArgs)
        MyBase.OnShown(e)
    End Sub
    Public Overrides Sub GetControlData()
        MyBase.GetControlData()
        With Me.m_DownloadSchedule
            .PeriodEvent = Me.m_PeriodEvent.SelectedItem
            .DailyStartEvent = Me.dtpDailyStartEvent.Value
            .EveryDays = CInt(Me.udEveryDays.Value)
            .AtHour = Me.dtpAtHour.Value
            .RequestConfirm = Me.chkConfirmAutomaticRead.Checked
            .DisableAutomaticControlIfError = Me.chkDisableAutomaticControlIfError.Checked
            .StartAutomaticControl = Me.chkStartAutomaticControl.Checked
        End With
    End Sub
    Public Overrides Sub SetControlData()
        MyBase.SetControlData()
        With Me.m_DownloadSchedule
            ' A negative period, for example an unset schedule, falls back to option 0, which is
            ' the daily option.
            If .PeriodEvent < 0 Then
                Me.m_PeriodEvent.SelectedItem = 0
            Else
                Me.m_PeriodEvent.SelectedItem = .PeriodEvent
            End If
            ' Dates earlier than the picker's minimum, such as DateTime.MinValue, cannot be
            ' assigned to Value and are replaced by the current time.
            If .DailyStartEvent < System.Windows.Forms.DateTimePicker.MinimumDateTime Then
                Me.dtpDailyStartEvent.Value = DateTime.Now
            Else
                Me.dtpDailyStartEvent.Value = .DailyStartEvent
            End If
            ' NumericUpDown rejects values outside its Minimum and Maximum, so EveryDays must
            ' already lie in that range.
            Me.udEveryDays.Value = .EveryDays
            If .AtHour < System.Windows.Forms.DateTimePicker.MinimumDateTime Then
                Me.dtpAtHour.Value = DateTime.Now
            Else
                Me.dtpAtHour.Value = .AtHour
            End If
            Me.chkConfirmAutomaticRead.Checked = .RequestConfirm
            Me.chkDisableAutomaticControlIfError.Checked = .DisableAutomaticControlIfError
            Me.chkStartAutomaticControl.Checked = .StartAutomaticControl
        End With
    End Sub
    Friend WriteOnly Property Action() As EnumVarie.eAction
        Set(ByVal value As EnumVarie.eAction)
            Me.m_Action = value
        End Set
    End Property
#Region "Event control"
    Private Sub m_PeriodEvent_ChangedValue(ByVal oldValue As Integer, ByVal newValue As Integer) Handles m_PeriodEvent.ChangedValue
        ' The daily-event frame is enabled only while option 0 is selected.
        Me.frmEventoGiornaliero.Enabled = (Me.m_PeriodEvent.SelectedItem = 0)
        Me.AggiornaTestoScadenza(newValue, CInt(Me.udEveryDays.Value))
    End Sub
    Private Sub dtpDailyStartEvent_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDailyStartEvent.ValueChanged
        If Me.m_PeriodEvent Is Nothing Then Exit Sub
        Me.AggiornaTestoScadenza(Me.m_PeriodEvent.SelectedItem, CInt(Me.udEveryDays.Value))
    End Sub
    Private Sub udEveryDays_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles udEveryDays.ValueChanged
        If Me.m_PeriodEvent Is Nothing Then Exit Sub
        Me.AggiornaTestoScadenza(Me.m_PeriodEvent.SelectedItem, CInt(Me.udEveryDays.Value))
    End Sub
    Private Sub dtpAtHour_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpAtHour.ValueChanged
        If Me.m_PeriodEvent Is Nothing Then Exit Sub
        Me.AggiornaTestoScadenza(Me.m_PeriodEvent.SelectedItem, CInt(Me.udEveryDays.Value))
    End Sub
    Private Sub AggiornaTestoScadenza(ByVal periodEvent As Integer, ByVal days As Integer)
        Dim dtNext As DateTime

        ' Daily events take the date from the start picker and the time from the hour picker. For
        ' example, a start of the 5th and an hour of 14:30:00 give the 5th at 14:30:00.
        If periodEvent = 0 Then
            ' DayliEvent
            dtNext = CDownloadSchedule.GetNextDateEvent(New DateTime(dtpDailyStartEvent.Value.Year, _
                        dtpDailyStartEvent.Value.Month, _
                        dtpDailyStartEvent.Value.Day, _
                        dtpAtHour.Value.Hour, _
                        dtpAtHour.Value.Minute, _
                        dtpAtHour.Value.Second), periodEvent, days)
        Else
            ' Every other period counts from the current time instead of the pickers.
            dtNext = CDownloadSchedule.GetNextDateEvent(DateTime.Now, periodEvent, days)
        End If
        ' The weekday name is looked up as "tmText" plus the English DayOfWeek name, for example
        ' "tmTextMonday". It fills the resource format together with the short date and the long
        ' time.
        Me.lblNextEvent.Text = String.Format(MelroNex.CTortalorClassGlobal.ResourcesString("tmTextNextEvent"), MelroNex.CTortalorClassGlobal.ResourcesString("tmText" & dtNext.DayOfWeek.ToString), _
                                        dtNext.ToShortDateString, dtNext.ToLongTimeString())
    End Sub
#End Region
End Class

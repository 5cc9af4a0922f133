''' <summary>
''' Holds the settings of a download timer and works out when it should next fire. The seven
''' schedule properties are copied to another instance by CopyTo, and LoadData and SaveData move
''' them between the fields and same-named My.Settings entries after the base class has handled its
''' own part. The instance GetNextDateEvent picks a start point from those fields and hands it, with
''' the period and day count, to the shared overload. The shared overload does the date arithmetic
''' on its own arguments, so it can be called without an instance.
''' </summary>
Public Class CDownloadSchedule
    Inherits CDataWizardBase

    Dim m_pDownloadSchedule As CDownloadSchedule
    ''' <summary>
    ''' Period code read by the shared GetNextDateEvent: 0 daily, 1 weekly, 2 every n weeks, 3
    ''' monthly. The default -1 matches none of these.
    ''' </summary>
    Dim m_PeriodEvent As Integer = -1
    Dim m_DailyStartEvent As DateTime
    ''' <summary>
    ''' Only period 0 uses this value, as the number of days added to the start date.
    ''' </summary>
    Dim m_EveryDays As Integer = 1
    ''' <summary>
    ''' Only the Hour, Minute and Second parts of this value are read, in GetNextDateEvent; its date
    ''' part is ignored.
    ''' </summary>
    Dim m_AtHour As DateTime
    Dim m_RequestConfirm As Boolean = False
    Dim m_DisableAutomaticControlIfError As Boolean = False
    Dim m_StartAutomaticControl As Boolean = False

    Dim m_NextEvent As DateTime

#Region " Costructor "

    Public Sub New()
        MyBase.New("CDownloadSchedule")
        InitClass()
    End Sub

    Public Sub New(ByVal className As String)
        MyBase.New(className)
        InitClass()
    End Sub

    Private Sub InitClass()

    End Sub

#End Region

    ''''''''''''''''''''''''''''''''''''''
    'PROPERTY
    ''''''''''''''''''''''''''''''''''''''
    Public Property PeriodEvent() As Integer
        Get
            Return m_PeriodEvent
        End Get
        Set(ByVal Value As Integer)
            m_PeriodEvent = Value
        End Set
    End Property

    Public Property DailyStartEvent() As DateTime
        Get
            Return m_DailyStartEvent
        End Get
        Set(ByVal Value As DateTime)
            m_DailyStartEvent = Value
        End Set
    End Property

    Public Property EveryDays() As Integer
        Get
            Return m_EveryDays
        End Get
        Set(ByVal Value As Integer)
            m_EveryDays = Value
        End Set
    End Property

    '''' ogni giorno alle
    Public Property AtHour() As DateTime
        Get
            Return m_AtHour
        End Get
        Set(ByVal Value As DateTime)
            m_AtHour = Value
        End Set
    End Property

    Public Property RequestConfirm() As Boolean
        Get
            Return m_RequestConfirm
        End Get
        Set(ByVal Value As Boolean)
            m_RequestConfirm = Value
        End Set
    End Property

    ''' <summary>
    ''' Disabilita il controllo automatico nel caso in cui sia terminato
    ''' il download con errore
    ''' </summary>
    Public Property DisableAutomaticControlIfError() As Boolean
        Get
            Return m_DisableAutomaticControlIfError
        End Get
        Set(ByVal Value As Boolean)
            m_DisableAutomaticControlIfError = Value
        End Set
    End Property

    ''' <summary>
    ''' Deve essere attivato al termine della creazione del programma temporizzatore;
    ''' è a false soltanto quando il controllo automatico viene disattivato
    ''' </summary>
    Public Property StartAutomaticControl() As Boolean
        Get
            Return m_StartAutomaticControl
        End Get
        Set(ByVal Value As Boolean)
            m_StartAutomaticControl = Value
        End Set
    End Property

    ''''''''''''''''''''''''''''''''''''''
    'METHOD
    ''''''''''''''''''''''''''''''''''''''
    Public Overrides Sub CopyTo(ByVal obj As CDataWizardBase)
        'chiama il metodo sulla classe madre
        MyBase.CopyTo(obj)
        ' CType throws InvalidCastException if obj is a CDataWizardBase of another type, but only
        ' after MyBase.CopyTo has already run.
        With CType(obj, CDownloadSchedule)
            .PeriodEvent = PeriodEvent
            .DailyStartEvent = DailyStartEvent
            .EveryDays = EveryDays
            .AtHour = AtHour
            .RequestConfirm = RequestConfirm
            .DisableAutomaticControlIfError = DisableAutomaticControlIfError
            .StartAutomaticControl = StartAutomaticControl
        End With
    End Sub

    ''' <summary>
    ''' Carica i dati 
    ''' </summary>
    ''' <remarks>E' marcata come Overridable e può essere riscritta sulle classi ereditate</remarks>
    Public Overrides Sub LoadData(ByVal NomeFile As String)
        MyBase.LoadData(NomeFile)

        ' The base class loads first; each field is then overwritten from the My.Settings entry of
        ' the same name.
        With My.Settings
            m_PeriodEvent = .m_PeriodEvent
            m_DailyStartEvent = .m_DailyStartEvent
            m_EveryDays = .m_EveryDays
            m_AtHour = .m_AtHour
            m_RequestConfirm = .m_RequestConfirm
            m_DisableAutomaticControlIfError = .m_DisableAutomaticControlIfError
            m_StartAutomaticControl = .m_StartAutomaticControl
        End With
    End Sub

    ''' <summary>
    ''' Salva i dati
    ''' </summary>
    ''' <remarks>E' marcata come Overridable e può essere riscritta sulle classi ereditate</remarks>
    Public Overrides Sub SaveData(ByVal NomeFile As String)
        MyBase.SaveData(NomeFile)

        ' Writes the same seven entries that LoadData reads, so a save followed by a load gives
        ' back these values.
        With My.Settings
            .m_PeriodEvent = m_PeriodEvent
            .m_DailyStartEvent = m_DailyStartEvent
            .m_EveryDays = m_EveryDays
            .m_AtHour = m_AtHour
            .m_RequestConfirm = m_RequestConfirm
            .m_DisableAutomaticControlIfError = m_DisableAutomaticControlIfError
            .m_StartAutomaticControl = m_StartAutomaticControl
        End With
    End Sub

    Public Function GetNextDateEvent() As DateTime
        Dim StartDate As DateTime
        ' For the daily period the start is the date of DailyStartEvent combined with the time of
        ' AtHour. For example, day 10 and 08:30:00 with EveryDays 1 give day 11 at 08:30:00, even
        ' if that moment has already passed.
        If m_PeriodEvent = 0 Then
            StartDate = New DateTime(m_DailyStartEvent.Year, m_DailyStartEvent.Month, _
                    m_DailyStartEvent.Day, m_AtHour.Hour, m_AtHour.Minute, m_AtHour.Second)
        Else
            ' Every other period counts from the current local time.
            StartDate = DateTime.Now
        End If

        Return GetNextDateEvent(StartDate, m_PeriodEvent, m_EveryDays)
    End Function

    Public Shared Function GetNextDateEvent(ByVal StartDate As DateTime, ByVal Period As Integer, ByVal days As Integer) As DateTime
        Dim x As Integer
        ' Any Period outside 0 to 3 falls out of the Select, and the function then returns the
        ' default DateTime value.
        Select Case Period
            Case 0 'every day
                ' Keeps the time of day of StartDate, so a daily schedule always fires at the same
                ' clock time.
                Return StartDate.AddDays(days)
            Case 1 'weekly
                ' Checks the next seven days in order, so exactly one of them is a Monday. A
                ' Monday start therefore gives the following Monday, seven days later, always at
                ' midnight.
                For x = 1 To 7
                    Dim Dt As DateTime
                    Dt = StartDate.AddDays(x)
                    If Dt.DayOfWeek = DayOfWeek.Monday Then
                        Return New DateTime(Dt.Year, Dt.Month, Dt.Day, 0, 0, 0)
                    End If
                Next
            Case 2 'every n weeks
                ' Skipping one week first means the Monday found is 8 to 14 days after the
                ' original start.
                StartDate = StartDate.AddDays(7)
                For x = 1 To 7
                    Dim Dt As DateTime
                    Dt = StartDate.AddDays(x)
                    If Dt.DayOfWeek = DayOfWeek.Monday Then
                        Return New DateTime(Dt.Year, Dt.Month, Dt.Day, 0, 0, 0)
                    End If
                Next
            Case 3 'monthly
                'Vado al prossimo mese
                Dim Dt As DateTime
                ' AddMonths clamps the day, for example 31 January to 28 or 29 February, but only
                ' the year and month are kept. The result is the first day of the next month at
                ' midnight.
                Dt = StartDate.AddMonths(1)
                Return New DateTime(Dt.Year, Dt.Month, 1, 0, 0, 0)
        End Select

    End Function

End Class

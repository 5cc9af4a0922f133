''' <summary>
''' The options FOption edits: print header, footer notes and page numbers, date and unit formats,
''' and the daylight-saving change rules. Saved in the profile (LoadData("") / SaveData("")).
''' </summary>
Public Class COption
    Inherits CDataWizardBase

    ''' <summary>
    ''' Each field's initializer is the value the option keeps until LoadData finds something else
    ''' in the profile or a caller sets the property.
    ''' </summary>
    Private m_PrintHeaderPage As Boolean = False
    Private m_HeaderPagePath As String = ""
    Private m_PrintNotePiePagina As Boolean = False
    Private m_NotePiePagina1 As String = ""
    Private m_NotePiePagina2 As String = ""
    Private m_PrintPageNumber As Boolean = False
    Private m_DataFormat As Integer = 0
    ''' <summary>
    ''' The only named value for this word is CInstrCode.UnitaIngFormat.AmPm (1, °F and 12-hour
    ''' clock). The default 0 is not that value. The field is an Integer, while that enum is a
    ''' Short.
    ''' </summary>
    Private m_UnitaIngFormat As Integer = 0
    ''' <summary>
    ''' The three Solar-to-Legal values and the three Legal-to-Solar values each form one change
    ''' rule: a month, a Sunday selector and an hour. The defaults give month 3 at hour 2 one way
    ''' and month 10 at hour 3 the other, both with Sunday value 0.
    ''' </summary>
    Private m_MonthSolarToLegal As Integer = 3
    Private m_SundaySolarToLegal As Integer = 0
    Private m_HourSolarToLegal As Integer = 2
    Private m_MonthLegalToSolar As Integer = 10
    Private m_SundayLegalToSolar As Integer = 0
    Private m_HourLegalToSolar As Integer = 3

    Public Sub New()
        ' The string handed to the base is the class's own name, the same text as the ClassName
        ' argument that every profile call below passes first.
        MyBase.New("COption")
    End Sub

    Public Property PrintHeaderPage() As Boolean
        Get
            Return m_PrintHeaderPage
        End Get
        Set(ByVal value As Boolean)
            m_PrintHeaderPage = value
        End Set
    End Property

    Public Property HeaderPagePath() As String
        Get
            Return m_HeaderPagePath
        End Get
        Set(ByVal value As String)
            m_HeaderPagePath = value
        End Set
    End Property

    Public Property PrintNotePiePagina() As Boolean
        Get
            Return m_PrintNotePiePagina
        End Get
        Set(ByVal value As Boolean)
            m_PrintNotePiePagina = value
        End Set
    End Property

    Public Property NotePiePagina1() As String
        Get
            Return m_NotePiePagina1
        End Get
        Set(ByVal value As String)
            m_NotePiePagina1 = value
        End Set
    End Property

    Public Property NotePiePagina2() As String
        Get
            Return m_NotePiePagina2
        End Get
        Set(ByVal value As String)
            m_NotePiePagina2 = value
        End Set
    End Property

    Public Property PrintPageNumber() As Boolean
        Get
            Return m_PrintPageNumber
        End Get
        Set(ByVal value As Boolean)
            m_PrintPageNumber = value
        End Set
    End Property

    Public Property DataFormat() As Integer
        Get
            Return m_DataFormat
        End Get
        Set(ByVal value As Integer)
            m_DataFormat = value
        End Set
    End Property

    ''' <summary>
    ''' Stores whatever integer it is given, with no mapping to or check against
    ''' CInstrCode.UnitaIngFormat.
    ''' </summary>
    Public Property UnitaIngFormat() As Integer
        Get
            Return m_UnitaIngFormat
        End Get
        Set(ByVal value As Integer)
            m_UnitaIngFormat = value
        End Set
    End Property

    ''' <summary>
    ''' None of the six change-rule setters checks its range: a month outside 1..12 or an hour
    ''' outside 0..23 is kept and saved as given.
    ''' </summary>
    Public Property MonthSolarToLegal() As Integer
        Get
            Return m_MonthSolarToLegal
        End Get
        Set(ByVal value As Integer)
            m_MonthSolarToLegal = value
        End Set
    End Property

    Public Property SundaySolarToLegal() As Integer
        Get
            Return m_SundaySolarToLegal
        End Get
        Set(ByVal value As Integer)
            m_SundaySolarToLegal = value
        End Set
    End Property

    Public Property HourSolarToLegal() As Integer
        Get
            Return m_HourSolarToLegal
        End Get
        Set(ByVal value As Integer)
            m_HourSolarToLegal = value
        End Set
    End Property

    Public Property MonthLegalToSolar() As Integer
        Get
            Return m_MonthLegalToSolar
        End Get
        Set(ByVal value As Integer)
            m_MonthLegalToSolar = value
        End Set
    End Property

    Public Property SundayLegalToSolar() As Integer
        Get
            Return m_SundayLegalToSolar
        End Get
        Set(ByVal value As Integer)
            m_SundayLegalToSolar = value
        End Set
    End Property

    Public Property HourLegalToSolar() As Integer
        Get
            Return m_HourLegalToSolar
        End Get
        Set(ByVal value As Integer)
            m_HourLegalToSolar = value
        End Set
    End Property

    ''' <summary>
    ''' The base saves its own data first, then each option is written under the ClassName section
    ''' with the field's own name as the key. A key renamed here and not in LoadData leaves the
    ''' saved value unread.
    ''' </summary>
    Public Overrides Sub SaveData(ByVal ProfileFile As Profile)
        MyBase.SaveData(ProfileFile)
        ' Every key written here has an identical string in LoadData. A new option needs a line in
        ' both methods, or it is saved but never restored, or restored from a key that is never
        ' written.
        ProfileFile.SetValue(ClassName, "m_PrintHeaderPage", m_PrintHeaderPage)
        ProfileFile.SetValue(ClassName, "m_HeaderPagePath", m_HeaderPagePath)
        ProfileFile.SetValue(ClassName, "m_PrintNotePiePagina", m_PrintNotePiePagina)
        ProfileFile.SetValue(ClassName, "m_NotePiePagina1", m_NotePiePagina1)
        ProfileFile.SetValue(ClassName, "m_NotePiePagina2", m_NotePiePagina2)
        ProfileFile.SetValue(ClassName, "m_PrintPageNumber", m_PrintPageNumber)
        ProfileFile.SetValue(ClassName, "m_DataFormat", m_DataFormat)
        ProfileFile.SetValue(ClassName, "m_UnitaIngFormat", m_UnitaIngFormat)
        ProfileFile.SetValue(ClassName, "m_MonthSolarToLegal", m_MonthSolarToLegal)
        ProfileFile.SetValue(ClassName, "m_SundaySolarToLegal", m_SundaySolarToLegal)
        ProfileFile.SetValue(ClassName, "m_HourSolarToLegal", m_HourSolarToLegal)
        ProfileFile.SetValue(ClassName, "m_MonthLegalToSolar", m_MonthLegalToSolar)
        ProfileFile.SetValue(ClassName, "m_SundayLegalToSolar", m_SundayLegalToSolar)
        ProfileFile.SetValue(ClassName, "m_HourLegalToSolar", m_HourLegalToSolar)
    End Sub

    ''' <summary>
    ''' Loads base data first, then reads each option back under the same section and key strings
    ''' SaveData uses.
    ''' </summary>
    Public Overrides Sub LoadData(ByVal ProfileFile As Profile)
        MyBase.LoadData(ProfileFile)
        ' Each read passes the field's current value to GetValue along with the key. On a fresh
        ' instance those values are the initializer defaults.
        m_PrintHeaderPage = ProfileFile.GetValue(ClassName, "m_PrintHeaderPage", m_PrintHeaderPage)
        m_HeaderPagePath = ProfileFile.GetValue(ClassName, "m_HeaderPagePath", m_HeaderPagePath)
        m_PrintNotePiePagina = ProfileFile.GetValue(ClassName, "m_PrintNotePiePagina", m_PrintNotePiePagina)
        m_NotePiePagina1 = ProfileFile.GetValue(ClassName, "m_NotePiePagina1", m_NotePiePagina1)
        m_NotePiePagina2 = ProfileFile.GetValue(ClassName, "m_NotePiePagina2", m_NotePiePagina2)
        m_PrintPageNumber = ProfileFile.GetValue(ClassName, "m_PrintPageNumber", m_PrintPageNumber)
        ' The result of each GetValue is assigned straight to the typed field, so the stored text
        ' must convert to Boolean, String or Integer as the field requires.
        m_DataFormat = ProfileFile.GetValue(ClassName, "m_DataFormat", m_DataFormat)
        m_UnitaIngFormat = ProfileFile.GetValue(ClassName, "m_UnitaIngFormat", m_UnitaIngFormat)
        ' The six change-rule values come back as plain integers with no range check, so whatever
        ' the profile holds is taken as the rule.
        m_MonthSolarToLegal = ProfileFile.GetValue(ClassName, "m_MonthSolarToLegal", m_MonthSolarToLegal)
        m_SundaySolarToLegal = ProfileFile.GetValue(ClassName, "m_SundaySolarToLegal", m_SundaySolarToLegal)
        m_HourSolarToLegal = ProfileFile.GetValue(ClassName, "m_HourSolarToLegal", m_HourSolarToLegal)
        m_MonthLegalToSolar = ProfileFile.GetValue(ClassName, "m_MonthLegalToSolar", m_MonthLegalToSolar)
        m_SundayLegalToSolar = ProfileFile.GetValue(ClassName, "m_SundayLegalToSolar", m_SundayLegalToSolar)
        m_HourLegalToSolar = ProfileFile.GetValue(ClassName, "m_HourLegalToSolar", m_HourLegalToSolar)
    End Sub

End Class

''' <summary>
''' Holds the plant selection (plant ID, group ID, plant name and group-selection flag) and moves it
''' between memory, another instance and My.Settings. LoadData and SaveData call the base first and
''' then choose a profile from the name: "" or "Manual" uses the plain keys, "Automatic" uses the
''' keys ending in Automatic, and any other name touches none of these fields. CopyTo copies the
''' four public properties onto another CDownloadImpianto.
''' </summary>
Public Class CDownloadImpianto
    Inherits MelroNex.CDataWizardBase
    Private m_pDownloadImpianto As CDownloadImpianto

    '
    ' DEFINIZIONE PARAMETRI DA MEMORIZZARE E GESTIRE
    '
    'indirizzo Impianto
    Private m_IDImpianto As Integer = 1
    Private m_IDGruppo As Integer = 0
    Private m_NomeImpianto As String = ""
    Private m_SelectGruppo As Integer = 0
    Private m_VerifyModule As Integer = 0
    Private m_Password As Integer = 0


    '
    '*************************************************************
    ' COSTRUTTORE E DISTRUTTORE DELLA CLASSE
    '*************************************************************
    '
    Public Sub New()
        ' Passes this type's name to the base constructor; the className overload lets a derived
        ' class supply its own.
        MyBase.New("CDownloadImpianto")

        InitClass()
    End Sub

    Public Sub New(ByVal className As String)
        MyBase.New(className)

        InitClass()
    End Sub

    '
    '**********************************************************
    ' FUNZIONI
    '**********************************************************
    '
    Private Sub InitClass()
    End Sub

    Public Property IDImpianto() As Integer
        Get
            Return m_IDImpianto
        End Get
        Set(ByVal value As Integer)
            m_IDImpianto = value
        End Set
    End Property

    Public Property IDGruppo() As Integer
        Get
            Return m_IDGruppo
        End Get
        Set(ByVal value As Integer)
            m_IDGruppo = value
        End Set
    End Property

    Public Property NomeImpianto() As String
        Get
            Return m_NomeImpianto
        End Get
        Set(ByVal value As String)
            m_NomeImpianto = value
        End Set
    End Property

    Public Property SelectGruppo() As Integer
        Get
            Return m_SelectGruppo
        End Get
        Set(ByVal value As Integer)
            m_SelectGruppo = value
        End Set
    End Property

    '
    '****************************************************************
    ' COPIA L'OGGETTO
    '****************************************************************
    '
    Public Overrides Sub CopyTo(ByVal obj As MelroNex.CDataWizardBase)
        MyBase.CopyTo(obj)

        ' Throws InvalidCastException if obj is not a CDownloadImpianto, and the base copy has
        ' already run by then.
        Dim pDownloadImpianto As CDownloadImpianto = CType(obj, CDownloadImpianto)

        With pDownloadImpianto
            ' Only the four fields exposed through public properties are copied.
            .IDImpianto = IDImpianto
            .IDGruppo = IDGruppo
            .NomeImpianto = NomeImpianto
            .SelectGruppo = SelectGruppo
        End With
    End Sub

    '
    '*****************************************************
    ' CARICAMENTO DATI NEI PARAMETRI DELL'OGGETTO
    '*****************************************************
    '
    Public Overrides Sub LoadData(ByVal NomeFile As String)
        MyBase.LoadData(NomeFile)

        With My.Settings
            ' "" and "Manual" read the same keys, and "Automatic" reads the suffixed ones. With
            ' any other name the fields keep their current values; for example, IDImpianto stays 1
            ' on a fresh instance.
            Select Case NomeFile
                Case "", "Manual"
                    m_IDImpianto = .m_IDImpianto
                    m_IDGruppo = .m_IDGruppo
                    m_NomeImpianto = .m_NomeImpianto
                    m_SelectGruppo = .m_SelectGruppo

                Case "Automatic"
                    m_IDImpianto = .m_IDImpiantoAutomatic
                    m_IDGruppo = .m_IDGruppoAutomatic
                    m_NomeImpianto = .m_NomeImpiantoAutomatic
                    m_SelectGruppo = .m_SelectGruppoAutomatic

            End Select
        End With
    End Sub

    '
    '****************************************************************
    ' SALVATAGGIO DEI DATI CONTENUTI NELL'OGGETTO
    '****************************************************************
    '
    Public Overrides Sub SaveData(ByVal NomeFile As String)
        ' Base saving runs first. Values are only assigned to My.Settings, and Save is not called
        ' here.
        MyBase.SaveData(NomeFile)

        With My.Settings
            Select Case NomeFile
                Case "", "Manual"
                    .m_IDImpianto = m_IDImpianto
                    .m_IDGruppo = m_IDGruppo
                    .m_NomeImpianto = m_NomeImpianto
                    .m_SelectGruppo = m_SelectGruppo

                ' Writing "Automatic" leaves the Manual keys unchanged, so the two profiles can
                ' hold different plants and groups.
                Case "Automatic"
                    .m_IDImpiantoAutomatic = m_IDImpianto
                    .m_IDGruppoAutomatic = m_IDGruppo
                    .m_NomeImpiantoAutomatic = m_NomeImpianto
                    .m_SelectGruppoAutomatic = m_SelectGruppo
            End Select
        End With
    End Sub

End Class

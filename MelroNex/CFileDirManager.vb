''' <summary>
''' Where and how a download writes its workbooks (folders, file names, whole memory or a period),
''' the service record counts and the database info read before the service files page; kept in a
''' manual and an automatic slot in My.Settings.
''' </summary>
Public Class CFileDirManager
    Inherits MelroNex.CDataWizardBase

    '
    ' DEFINIZIONE PARAMETRI DA MEMORIZZARE E GESTIRE
    '
    Private m_DataDownload As Boolean = True
    Private m_EventDownload As Boolean = True
    Private m_DataFileNameMode As Integer = 0      '0 nome automatico, 1 nome digitato
    Private m_EventFileNameMode As Integer = 0
    Private m_FileNameData As String = ""
    Private m_FileNameEvent As String = ""
    Private m_DirDataFilesXLS As String = ""
    Private m_DirEventFilesXLS As String = ""
    Private m_DownloadMode As Integer = 0          '0 tutta la memoria, 1 periodo
    ''' <summary>
    ''' Today is read when the object is built, so a new object's period starts and ends on that day
    ''' until LoadData replaces both dates.
    ''' </summary>
    Private m_DateStart As Date = Today
    Private m_DateEnd As Date = Today
    ''' <summary>
    ''' The two service record counts are carried only by CopyTo; LoadData and SaveData never touch
    ''' them, so they start at 0 and are lost between runs.
    ''' </summary>
    Private m_ServiceNumRecDataToRead As Integer = 0
    Private m_ServiceNumRecEventToRead As Integer = 0
    ''' <summary>
    ''' Stays Nothing until FService or a caller assigns it; it is not saved or loaded, only copied
    ''' by CopyTo.
    ''' </summary>
    Private m_DBInfo As CDBInfo = Nothing

    '
    '*************************************************************
    ' COSTRUTTORE E DISTRUTTORE DELLA CLASSE
    '*************************************************************
    '
    Public Sub New()
        ' The class name is the ClassName key that the wizard and the profile sections use for
        ' this page's data.
        MyBase.New("CFileDirManager")
    End Sub

    ''' <summary>
    ''' Lets a derived class give its own key while keeping these fields and their settings slots.
    ''' </summary>
    Public Sub New(ByVal className As String)
        MyBase.New(className)
    End Sub

    Public Property DataDownload() As Boolean
        Get
            Return m_DataDownload
        End Get
        Set(ByVal value As Boolean)
            m_DataDownload = value
        End Set
    End Property

    Public Property EventDownload() As Boolean
        Get
            Return m_EventDownload
        End Get
        Set(ByVal value As Boolean)
            m_EventDownload = value
        End Set
    End Property

    Public Property DataFileNameMode() As Integer
        Get
            Return m_DataFileNameMode
        End Get
        Set(ByVal value As Integer)
            m_DataFileNameMode = value
        End Set
    End Property

    Public Property EventFileNameMode() As Integer
        Get
            Return m_EventFileNameMode
        End Get
        Set(ByVal value As Integer)
            m_EventFileNameMode = value
        End Set
    End Property

    Public Property FileNameData() As String
        Get
            Return m_FileNameData
        End Get
        Set(ByVal value As String)
            m_FileNameData = value
        End Set
    End Property

    Public Property FileNameEvent() As String
        Get
            Return m_FileNameEvent
        End Get
        Set(ByVal value As String)
            m_FileNameEvent = value
        End Set
    End Property

    Public Property DirDataFilesXLS() As String
        Get
            Return m_DirDataFilesXLS
        End Get
        Set(ByVal value As String)
            m_DirDataFilesXLS = value
        End Set
    End Property

    Public Property DirEventFilesXLS() As String
        Get
            Return m_DirEventFilesXLS
        End Get
        Set(ByVal value As String)
            m_DirEventFilesXLS = value
        End Set
    End Property

    Public Property DownloadMode() As Integer
        Get
            Return m_DownloadMode
        End Get
        Set(ByVal value As Integer)
            m_DownloadMode = value
        End Set
    End Property

    Public Property DateStart() As Date
        Get
            Return m_DateStart
        End Get
        Set(ByVal value As Date)
            m_DateStart = value
        End Set
    End Property

    Public Property DateEnd() As Date
        Get
            Return m_DateEnd
        End Get
        Set(ByVal value As Date)
            m_DateEnd = value
        End Set
    End Property

    Public Property ServiceNumRecDataToRead() As Integer
        Get
            Return m_ServiceNumRecDataToRead
        End Get
        Set(ByVal value As Integer)
            m_ServiceNumRecDataToRead = value
        End Set
    End Property

    Public Property ServiceNumRecEventToRead() As Integer
        Get
            Return m_ServiceNumRecEventToRead
        End Get
        Set(ByVal value As Integer)
            m_ServiceNumRecEventToRead = value
        End Set
    End Property

    ''' <summary>
    ''' Read by FService before the service files page; not stored in My.Settings.
    ''' </summary>
    Public Property DBInfo() As CDBInfo
        Get
            Return m_DBInfo
        End Get
        Set(ByVal value As CDBInfo)
            m_DBInfo = value
        End Set
    End Property

    '
    '****************************************************************
    ' COPIA L'OGGETTO
    '****************************************************************
    '
    Public Overrides Sub CopyTo(ByVal obj As MelroNex.CDataWizardBase)
        ' The base copy runs first, and only then are this class's fields written onto the target.
        MyBase.CopyTo(obj)

        ' obj must be a CFileDirManager or a class derived from it; any other type makes CType
        ' throw InvalidCastException before anything of this class is copied.
        With CType(obj, CFileDirManager)
            .DataDownload = DataDownload
            .EventDownload = EventDownload
            .DataFileNameMode = DataFileNameMode
            .EventFileNameMode = EventFileNameMode
            .FileNameData = FileNameData
            .FileNameEvent = FileNameEvent
            .DirDataFilesXLS = DirDataFilesXLS
            .DirEventFilesXLS = DirEventFilesXLS
            .DownloadMode = DownloadMode
            .DateStart = DateStart
            .DateEnd = DateEnd
            .ServiceNumRecDataToRead = ServiceNumRecDataToRead
            .ServiceNumRecEventToRead = ServiceNumRecEventToRead
            ' DBInfo is assigned along with the stored settings, so the target gets the same
            ' DBInfo value even though neither LoadData nor SaveData handles it.
            .DBInfo = DBInfo
        End With
    End Sub

    '
    '*****************************************************
    ' CARICAMENTO DATI NEI PARAMETRI DELL'OGGETTO
    '*****************************************************
    '
    Public Overrides Sub LoadData(ByVal NomeFile As String)
        ' The base opens the profile file of this name (Manual.ini for "" or "Manual") and passes
        ' it to the LoadData(Profile) overload; the fields below then come from My.Settings, not
        ' from that file.
        MyBase.LoadData(NomeFile)

        With My.Settings
            ' "" and "Manual" share one slot. Any other name matches no case, so the fields keep
            ' their current values, yet the base has still opened that name's profile.
            Select Case NomeFile
                Case "", "Manual"
                    m_DataDownload = .m_DataDownload
                    m_EventDownload = .m_EventDownload
                    m_DataFileNameMode = .m_DataFileNameMode
                    m_EventFileNameMode = .m_EventFileNameMode
                    m_FileNameData = .m_FileNameData
                    m_FileNameEvent = .m_FileNameEvent
                    m_DirDataFilesXLS = .m_DirDataFilesXLS
                    m_DirEventFilesXLS = .m_DirEventFilesXLS
                    m_DownloadMode = .m_DownloadMode
                    ' The stored dates replace the Today defaults, so a period saved on an earlier
                    ' day comes back unchanged.
                    m_DateStart = .m_DateStart
                    m_DateEnd = .m_DateEnd

                ' The same eleven fields come from the settings with the Automatic suffix, so the
                ' manual and automatic setups never overwrite each other.
                Case "Automatic"
                    m_DataDownload = .m_DataDownloadAutomatic
                    m_EventDownload = .m_EventDownloadAutomatic
                    m_DataFileNameMode = .m_DataFileNameModeAutomatic
                    m_EventFileNameMode = .m_EventFileNameModeAutomatic
                    m_FileNameData = .m_FileNameDataAutomatic
                    m_FileNameEvent = .m_FileNameEventAutomatic
                    m_DirDataFilesXLS = .m_DirDataFilesXLSAutomatic
                    m_DirEventFilesXLS = .m_DirEventFilesXLSAutomatic
                    m_DownloadMode = .m_DownloadModeAutomatic
                    m_DateStart = .m_DateStartAutomatic
                    m_DateEnd = .m_DateEndAutomatic
            End Select
        End With
    End Sub

    '
    '****************************************************************
    ' SALVATAGGIO DEI DATI CONTENUTI NELL'OGGETTO
    '****************************************************************
    '
    Public Overrides Sub SaveData(ByVal NomeFile As String)
        ' The base writes the profile file and saves it before any setting is assigned below. For
        ' example, SaveData("Other") saves Other.ini but changes no setting, because no case
        ' matches.
        MyBase.SaveData(NomeFile)

        ' The values go only into the in-memory My.Settings object here. This method does not call
        ' My.Settings.Save.
        With My.Settings
            Select Case NomeFile
                ' This list must match the one in LoadData field by field. A field added to one
                ' list but not the other is either lost on the next load or never stored.
                Case "", "Manual"
                    .m_DataDownload = m_DataDownload
                    .m_EventDownload = m_EventDownload
                    .m_DataFileNameMode = m_DataFileNameMode
                    .m_EventFileNameMode = m_EventFileNameMode
                    .m_FileNameData = m_FileNameData
                    .m_FileNameEvent = m_FileNameEvent
                    .m_DirDataFilesXLS = m_DirDataFilesXLS
                    .m_DirEventFilesXLS = m_DirEventFilesXLS
                    .m_DownloadMode = m_DownloadMode
                    .m_DateStart = m_DateStart
                    .m_DateEnd = m_DateEnd

                ' The Automatic slot mirrors the manual slot one for one, using the same eleven
                ' fields. The service counts and DBInfo are left out of both slots.
                Case "Automatic"
                    .m_DataDownloadAutomatic = m_DataDownload
                    .m_EventDownloadAutomatic = m_EventDownload
                    .m_DataFileNameModeAutomatic = m_DataFileNameMode
                    .m_EventFileNameModeAutomatic = m_EventFileNameMode
                    .m_FileNameDataAutomatic = m_FileNameData
                    .m_FileNameEventAutomatic = m_FileNameEvent
                    .m_DirDataFilesXLSAutomatic = m_DirDataFilesXLS
                    .m_DirEventFilesXLSAutomatic = m_DirEventFilesXLS
                    .m_DownloadModeAutomatic = m_DownloadMode
                    .m_DateStartAutomatic = m_DateStart
                    .m_DateEndAutomatic = m_DateEnd
            End Select
        End With
    End Sub

End Class

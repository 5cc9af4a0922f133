''' <summary>
''' Describes one instrument file to be downloaded: the owner network address, the file id, the
''' inclusive record range, the record length and the record count at which numbering wraps. All of
''' these are fixed at construction. Mutable flags record whether the range should be downloaded and
''' whether downloading or converting it failed. ProcessRecordStart and ProcessRecordEnd fill the
''' first and last record time strings from raw header bytes. Range values above MaxNumberRec are
''' virtual numbers, and GetRealRecNumber maps them back.
''' </summary>
Public Class CFileInfo
    Dim m_NetworkAdd As Int16
    Dim m_IDFile As Int16
    Dim m_RecStart As Int16
    Dim m_RecEnd As Int16
    Dim m_RecLen As Int16
    Dim m_MaxNumberRec As Int16


    Dim m_DataStart As String = ""
    Dim m_OraStart As String = ""
    Dim m_DataEnd As String = ""
    Dim m_OraEnd As String = ""

    Dim m_DownloadRecInterval As Boolean = False
    Dim m_DownloadOrConvertError As Boolean = False

    Public Sub New(ByVal networkAdd As Int16, ByVal idFile As Int16, ByVal recStart As Int16, _
            ByVal recEnd As Int16, ByVal recLen As Int16, ByVal maxNumberRec As Int16)

        m_NetworkAdd = networkAdd
        m_IDFile = idFile
        m_RecStart = recStart
        m_RecEnd = recEnd
        m_RecLen = recLen
        m_MaxNumberRec = maxNumberRec
    End Sub

    ''' <summary>
    ''' Only id 1 counts as the events file. Every other id, including 0 and the -1 given to empty
    ''' databases, reports Data.
    ''' </summary>
    Public ReadOnly Property FileType() As DBType
        Get
            'file eventi
            If m_IDFile = 1 Then
                Return DBType.Events
            Else
                Return DBType.Data
            End If
        End Get
    End Property

    ''' <summary>
    ''' Undoes a single wrap. With MaxNumberRec 10000, virtual 10005 becomes real 5, while 9995
    ''' stays 9995. A value of 20000 or more would still come back above the limit.
    ''' </summary>
    Public Function GetRealRecNumber(ByVal virtualRecNumber As Int16) As Int16
        If virtualRecNumber >= m_MaxNumberRec Then
            Return virtualRecNumber - m_MaxNumberRec
        Else
            Return virtualRecNumber
        End If
    End Function

    Public ReadOnly Property NetworkAdd() As Int16
        Get
            Return m_NetworkAdd
        End Get
    End Property

    Public ReadOnly Property IDFile() As Int16
        Get
            Return m_IDFile
        End Get
    End Property

    Public ReadOnly Property RecStart() As Int16
        Get
            Return m_RecStart
        End Get
    End Property

    Public ReadOnly Property RecEnd() As Int16
        Get
            Return m_RecEnd
        End Get
    End Property

    Public ReadOnly Property RecLen() As Int16
        Get
            Return m_RecLen
        End Get
    End Property

    Public ReadOnly Property MaxNumberRec() As Int16
        Get
            Return m_MaxNumberRec
        End Get
    End Property

    Public ReadOnly Property TotalRec() As Int16
        Get
            ' Inclusive count. For example, 9991 to 10020 gives 30 records, and equal start and
            ' end give 1. The Int16 arithmetic throws OverflowException if the difference goes
            ' beyond the Int16 range.
            Return m_RecEnd - m_RecStart + 1
        End Get
    End Property

    ''' <summary>
    ''' Gets or sets data start rec
    ''' </summary>
    ''' <value>data</value>
    ''' <returns>data</returns>
    Public Property DataStart() As String
        Get
            Return m_DataStart
        End Get
        Set(ByVal Value As String)
            m_DataStart = Value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets ora start rec
    ''' </summary>
    ''' <value>data</value>
    ''' <returns>data</returns>
    Public Property OraStart() As String
        Get
            Return m_OraStart
        End Get
        Set(ByVal Value As String)
            m_OraStart = Value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets data end rec
    ''' </summary>
    ''' <value>data</value>
    ''' <returns>data</returns>
    Public Property DataEnd() As String
        Get
            Return m_DataEnd
        End Get
        Set(ByVal Value As String)
            m_DataEnd = Value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets ora end rec
    ''' </summary>
    ''' <value>data</value>
    ''' <returns>data</returns>
    Public Property OraEnd() As String
        Get
            Return m_OraEnd
        End Get
        Set(ByVal Value As String)
            m_OraEnd = Value
        End Set
    End Property


    ''' <summary>
    '''  Indica se deve essere fatto il download 
    '''  dalle operazioni nel quadro di gestione download
    ''' </summary>
    Public Property DownloadRecInterval() As Boolean
        Get
            Return m_DownloadRecInterval
        End Get
        Set(ByVal Value As Boolean)
            m_DownloadRecInterval = Value
        End Set
    End Property

    Public Property DownloadOrConvertError() As Boolean
        Get
            Return m_DownloadOrConvertError
        End Get
        Set(ByVal Value As Boolean)
            m_DownloadOrConvertError = Value
        End Set
    End Property

    ''' <summary>
    ''' The date and time strings come from CDateTimeHeader built over the given bytes. They
    ''' overwrite the start values, which are empty strings until then.
    ''' </summary>
    Public Sub ProcessRecordStart(ByVal ab() As Byte)
        Dim Header As CDateTimeHeader
        Header = New CDateTimeHeader(ab)

        m_DataStart = Header.DataRecord
        m_OraStart = Header.TimeRecord
    End Sub


    ''' <summary>
    ''' Same parsing as ProcessRecordStart, but the results go to the end date and time.
    ''' </summary>
    Public Sub ProcessRecordEnd(ByVal ab() As Byte)
        Dim Header As CDateTimeHeader
        Header = New CDateTimeHeader(ab)

        m_DataEnd = Header.DataRecord
        m_OraEnd = Header.TimeRecord
    End Sub

End Class

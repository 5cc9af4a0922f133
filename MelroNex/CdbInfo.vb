''' <summary>
''' Describes one instrument group's data and events databases, as read from instrument memory maps.
''' Through IMemoryMap, Add supplies the maps to read or write, and GetMap decodes the read bytes
''' into two CFileInfo objects and an engineering-unit format. FillMap copies each Ref.B from the
''' read map into the Ref.A write map for files flagged for download. The named constructor leaves
''' both CFileInfo objects null, so GetMap must run before FillMap, Add in write mode,
''' DownloadOrExportError or the FileInfo properties are used. The network-only constructor instead
''' fills them with fixed values under the group name Simulazione.
''' </summary>
Public Class CDBInfo
    Implements IMemoryMap

    Private m_NomeGruppo As String
    Private m_NetworkAdd As Int16

    Private m_DBEvent_RefA As Int16
    Private m_DBEvent_RefB As Int16
    Private m_FileInfoEvent As CFileInfo

    Private m_DBData_RefA As Int16
    Private m_DBData_RefB As Int16
    Private m_UnitaIngegneristicaFormat As Int16
    Private m_FileInfoData As CFileInfo

    Private m_MapInfoDB_2E0_2E3 As CMemoryMap
    Private m_MapInfoDB_RefA_Data As CMemoryMap
    Private m_MapInfoDB_RefA_Event As CMemoryMap
    Private m_MapInfoDB_UnitaIng As CMemoryMap


    Public Const ID_FILE_DATI As Int16 = 0
    Public Const ID_FILE_EVENTI As Int16 = 1

    ''' <summary>
    ''' Record length used for data files; it equals the 116 given to an empty data file.
    ''' </summary>
    Public Const MISURE_REC_LEN As Int16 = &H74
    Public Const EVENT_REC_LEN As Int16 = 11

    Public Sub New(ByVal nomeGruppo As String, ByVal networkAdd As Int16)
        MyBase.New()

        ' One map reads the Ref.A and Ref.B block, while the two write maps target the Ref.A
        ' positions of the data database (&H2E0) and the events database (&H2E2).
        m_MapInfoDB_2E0_2E3 = New CMemoryMap(&H2E0, 4, MemoryMapReadWrite.Read)
        m_MapInfoDB_RefA_Data = New CMemoryMap(&H2E0, 1, MemoryMapReadWrite.Write)
        m_MapInfoDB_RefA_Event = New CMemoryMap(&H2E2, 1, MemoryMapReadWrite.Write)
        m_MapInfoDB_UnitaIng = New CMemoryMap(&H53, 1, MemoryMapReadWrite.Read)
        InitClass(nomeGruppo, networkAdd)
    End Sub

    Public Sub New(ByVal networkAdd As Int16)
        MyBase.New()

        m_MapInfoDB_2E0_2E3 = New CMemoryMap(&H2E0, 4, MemoryMapReadWrite.Read)
        m_MapInfoDB_RefA_Data = New CMemoryMap(&H2E0, 1, MemoryMapReadWrite.Write)
        m_MapInfoDB_RefA_Event = New CMemoryMap(&H2E2, 1, MemoryMapReadWrite.Write)
        m_MapInfoDB_UnitaIng = New CMemoryMap(&H53, 1, MemoryMapReadWrite.Read)
        m_NomeGruppo = "Simulazione"
        m_NetworkAdd = networkAdd
        ' Fixed ranges built without reading the instrument. DownloadRecInterval stays False, so
        ' Add in write mode and FillMap skip both files.
        m_FileInfoData = New CFileInfo(networkAdd, ID_FILE_DATI, 3400, 12000, 100, 10000)
        m_FileInfoEvent = New CFileInfo(networkAdd, ID_FILE_EVENTI, 700, 700, 100, 10000)
    End Sub

    Private Sub InitClass(ByVal nomeGruppo As String, ByVal networkAdd As Int16)
        m_NomeGruppo = nomeGruppo
        m_NetworkAdd = networkAdd
    End Sub

    Private Sub ProcessMemoryMap()
        With m_MapInfoDB_2E0_2E3
            '----------------------------------------------------------------------
            '2E0-2E3	Ref.A e Ref.B del DB Dati e del DB Eventi
            '----------------------------------------------------------------------
            m_DBData_RefA = CTortalorClassGlobal.MakeShort(.MemoryMap(0), .MemoryMap(1))
            m_DBData_RefB = CTortalorClassGlobal.MakeShort(.MemoryMap(2), .MemoryMap(3))
            ' Equal references mean an empty database. The CFileInfo gets id -1 and MaxNumberRec
            ' 0, and it is not flagged, so no process or map write is made for it.
            If m_DBData_RefA = m_DBData_RefB Then
                Trace.WriteLine("DBDati vuoto. Impostato IDFile di CFileInfo a -1.")
                m_FileInfoData = New CFileInfo(m_NetworkAdd, -1, m_DBData_RefA, m_DBData_RefB, 116, 0)
            Else
                ' A Ref.B below Ref.A is treated as wrapped. For example, RefA 9990 and RefB 20
                ' give RefB 10020, so the range is 9991 to 10020, and GetRealRecNumber maps 10005
                ' back to 5.
                If m_DBData_RefA > m_DBData_RefB Then
                    m_DBData_RefB += 10000
                End If
                Trace.WriteLine(String.Format("Events new CFileInfo({0:D},{1:D},{2:D},{3:D},{4:D},{5:D})", _
                                m_NetworkAdd, 0, m_DBData_RefA + 1, m_DBData_RefB, 11, 10000))
                ' The range starts after Ref.A and ends at Ref.B inclusive.
                m_FileInfoData = New CFileInfo(m_NetworkAdd, 0, m_DBData_RefA + 1, m_DBData_RefB, MISURE_REC_LEN, 10000)
                m_FileInfoData.DownloadRecInterval = True
            End If

            m_DBEvent_RefA = CTortalorClassGlobal.MakeShort(.MemoryMap(4), .MemoryMap(5))
            m_DBEvent_RefB = CTortalorClassGlobal.MakeShort(.MemoryMap(6), .MemoryMap(7))
            If m_DBEvent_RefA = m_DBEvent_RefB Then
                Trace.WriteLine("DBEventi vuoto. Impostato IDFile di CFileInfo a -1.")
                m_FileInfoEvent = New CFileInfo(m_NetworkAdd, -1, m_DBEvent_RefA, m_DBEvent_RefB, 11, 0)
            Else
                ' Same empty check and wrap adjustment as for the data database, applied to the
                ' events references.
                If m_DBEvent_RefA > m_DBEvent_RefB Then
                    m_DBEvent_RefB += 10000
                End If
                Trace.WriteLine(String.Format("Events new CFileInfo({0:D},{1:D},{2:D},{3:D},{4:D},{5:D})", _
                                m_NetworkAdd, 0, m_DBEvent_RefA + 1, m_DBEvent_RefB, 11, 10000))
                m_FileInfoEvent = New CFileInfo(m_NetworkAdd, ID_FILE_EVENTI, m_DBEvent_RefA + 1, m_DBEvent_RefB, EVENT_REC_LEN, 10000)
                m_FileInfoEvent.DownloadRecInterval = True
            End If
        End With

        'Unità Ingegneristica
        m_UnitaIngegneristicaFormat = CTortalorClassGlobal.MakeShort(m_MapInfoDB_UnitaIng.MemoryMap(0), _
            m_MapInfoDB_UnitaIng.MemoryMap(1))
    End Sub

    ''' <summary>
    ''' Replaces the events file description with an explicit range that is already flagged for
    ''' download. The literal 11 equals EVENT_REC_LEN.
    ''' </summary>
    Public Function SetNewFileInfoEvent(ByVal RecStart As Int16, ByVal RecEnd As Int16) As CFileInfo
        m_FileInfoEvent = New CFileInfo(m_NetworkAdd, ID_FILE_EVENTI, RecStart, RecEnd, 11, 10000)
        m_FileInfoEvent.DownloadRecInterval = True
        Return m_FileInfoEvent
    End Function

    ''' <summary>
    ''' Same as SetNewFileInfoEvent, but for the data file, using MISURE_REC_LEN.
    ''' </summary>
    Public Function SetNewFileInfoData(ByVal RecStart As Int16, ByVal RecEnd As Int16) As CFileInfo
        m_FileInfoData = New CFileInfo(m_NetworkAdd, ID_FILE_DATI, RecStart, RecEnd, MISURE_REC_LEN, 10000)
        m_FileInfoData.DownloadRecInterval = True
        Return m_FileInfoData
    End Function


    Public ReadOnly Property NomeGruppo() As String
        Get
            Return m_NomeGruppo
        End Get
    End Property

    Public ReadOnly Property NetworkAdd() As Int16
        Get
            Return m_NetworkAdd
        End Get
    End Property

    ''' <summary>
    ''' True when either file reports a download or conversion error.
    ''' </summary>
    Public ReadOnly Property DownloadOrExportError() As Boolean
        Get
            If m_FileInfoData.DownloadOrConvertError Then
                Return True
            End If
            If m_FileInfoEvent.DownloadOrConvertError Then
                Return True
            End If
            Return False
        End Get
    End Property

    Public ReadOnly Property FileInfoData() As CFileInfo
        Get
            Return m_FileInfoData
        End Get
    End Property

    Public ReadOnly Property FileInfoEvent() As CFileInfo
        Get
            Return m_FileInfoEvent
        End Get
    End Property

    Public ReadOnly Property UnitaIngegneristica() As Int16
        Get
            Return m_UnitaIngegneristicaFormat
        End Get
    End Property


    Public Sub Add(ByVal ListMemoryMap As System.Collections.Generic.List(Of CMemoryMap), ByVal ibi As CInstrBaseInfo, ByVal ReadWriteMode As MemoryMapReadWrite) Implements IMemoryMap.Add
        ' Read mode always requests both read maps. Any other mode adds only the Ref.A write maps
        ' of files flagged for download, and may add none.
        If ReadWriteMode = MemoryMapReadWrite.Read Then
            ListMemoryMap.Add(m_MapInfoDB_2E0_2E3)
            ListMemoryMap.Add(m_MapInfoDB_UnitaIng)
        Else
            If m_FileInfoData.DownloadRecInterval Then
                ListMemoryMap.Add(m_MapInfoDB_RefA_Data)
            End If
            If m_FileInfoEvent.DownloadRecInterval Then
                ListMemoryMap.Add(m_MapInfoDB_RefA_Event)
            End If
        End If
    End Sub

    Public Sub FillMap() Implements IMemoryMap.FillMap
        Trace.WriteLine("Codifica tabella nella memoria strumento (FillMap()) CDBInfo")
        If m_FileInfoData.DownloadRecInterval Then
            ' Copies the raw Ref.B bytes, not the value with 10000 added, so writing the map sets
            ' the instrument's Ref.A to the Ref.B that was read.
            Array.Copy(m_MapInfoDB_2E0_2E3.MemoryMap, 2, m_MapInfoDB_RefA_Data.MemoryMap, 0, 2)
        End If
        If m_FileInfoEvent.DownloadRecInterval Then
            Array.Copy(m_MapInfoDB_2E0_2E3.MemoryMap, 6, m_MapInfoDB_RefA_Event.MemoryMap, 0, 2)
        End If
    End Sub

    Public Sub GetMap() Implements IMemoryMap.GetMap
        Trace.WriteLine("Codifica memoria strumento nella tabella (GetMap()) CDBInfo")
        ' Decoding replaces both CFileInfo objects, so flags or errors set on the previous ones
        ' are lost.
        ProcessMemoryMap()
    End Sub
End Class

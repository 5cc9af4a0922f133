' Reads the basic identity of one instrument at a given network address, together with its master
' group data. Add registers six read-only blocks followed by the embedded CGruppoMaster's blocks
' in the same list. After the read, GetMap decodes the hardware codes and record pointers and lets
' the group decode its own blocks. GetMap then re-bases the group's addressing on this instrument,
' so that RealNetworkAdd equals the polled address. ValidInfo turns True only after GetMap has
' run. FillMap writes nothing, because every block here is read-only.
Imports System.Collections.Generic
Imports MelroNex.CVMUSBase

Public Class CInstrInfo
    Inherits CInstrBaseInfo
    Implements IMemoryMap

    Public Const PassPourTout As Short = 3721

#Region "Private Var"
    Dim m_NetworkAdd As Short = 0
    Dim m_PasswordSetupCfg As Short = 0
    ''' <summary>
    ''' -1 until GetMap reads the last record pointers from the instrument.
    ''' </summary>
    Dim m_LastRecordMisure As Short = -1
    Dim m_LastRecordEventi As Short = -1
    Dim m_ValidInfo As Boolean = False
#End Region

#Region " Private Var Memory Map"
    Dim m_MapCalmetoCode As New CMemoryMap(&HB, &H1, MemoryMapReadWrite.Read)
    Dim m_MapModuleCode As New CMemoryMap(&H300, &H1, MemoryMapReadWrite.Read)
    Dim m_MapFWModule As New CMemoryMap(&H400, &H10, MemoryMapReadWrite.Read)
    Dim m_MapPasswordSetupCfg As New CMemoryMap(&H50, &H1, MemoryMapReadWrite.Read)
    Dim m_MapLastRecMisure As New CMemoryMap(&H2E1, &H1, MemoryMapReadWrite.Read)
    Dim m_MapLastRecEventi As New CMemoryMap(&H2E3, &H1, MemoryMapReadWrite.Read)
#End Region

    ''' <summary>
    ''' Shares the memory list with this object, so one read fills both.
    ''' </summary>
    Dim m_GruppoMaster As New CGruppoMaster

    Public Sub New(ByVal networkAdd As Short)
        InitClass(networkAdd)
    End Sub

    Private Sub InitClass(ByVal networkAdd As Short)
        m_NetworkAdd = networkAdd
        InitMemoryMap()
    End Sub

    Public ReadOnly Property NetworkAdd() As Short
        Get
            Return m_NetworkAdd
        End Get
    End Property

    Public ReadOnly Property PasswordSetupCfg() As Short
        Get
            Return m_PasswordSetupCfg
        End Get
    End Property

    Public ReadOnly Property LastRecordMisure() As Short
        Get
            Return m_LastRecordMisure
        End Get
    End Property

    Public ReadOnly Property LastRecordEventi() As Short
        Get
            Return m_LastRecordEventi
        End Get
    End Property


    Public ReadOnly Property GruppoMaster() As CGruppoMaster
        Get
            Return m_GruppoMaster
        End Get
    End Property

    Public ReadOnly Property ValidInfo() As Boolean
        Get
            Return m_ValidInfo
        End Get
    End Property


#Region "Memory Map"
    Private Sub InitMemoryMap()
    End Sub

    Public Sub Add(ByVal ListMemoryMap As List(Of CMemoryMap), ByVal ibi As CInstrBaseInfo, ByVal ReadWriteMode As MemoryMapReadWrite) Implements IMemoryMap.Add
        m_MapCalmetoCode.ValidMap = True
        m_MapModuleCode.ValidMap = True
        m_MapFWModule.ValidMap = True
        m_MapPasswordSetupCfg.ValidMap = True
        m_MapLastRecMisure.ValidMap = True
        m_MapLastRecEventi.ValidMap = True

        ListMemoryMap.Add(m_MapCalmetoCode)
        ListMemoryMap.Add(m_MapModuleCode)
        ListMemoryMap.Add(m_MapFWModule)
        ListMemoryMap.Add(m_MapPasswordSetupCfg)
        ListMemoryMap.Add(m_MapLastRecMisure)
        ListMemoryMap.Add(m_MapLastRecEventi)

        ' The mode is passed through; in Read mode the group also adds its fifteen module-code
        ' blocks.
        m_GruppoMaster.Add(ListMemoryMap, ibi, ReadWriteMode)
    End Sub

    Public Sub FillMap() Implements IMemoryMap.FillMap
    End Sub

    Public Sub GetMap() Implements IMemoryMap.GetMap
        ' Passes the three codes read from 0x0B, 0x300 and 0x400 to the base class, each built
        ' from the first two bytes of its block.
        SetHWInstrBaseInfo(CTortalorClassGlobal.MakeShort(m_MapCalmetoCode.MemoryMap(0), m_MapCalmetoCode.MemoryMap(1)), _
                            CTortalorClassGlobal.MakeShort(m_MapModuleCode.MemoryMap(0), m_MapModuleCode.MemoryMap(1)), _
                            CTortalorClassGlobal.MakeShort(m_MapFWModule.MemoryMap(0), m_MapFWModule.MemoryMap(1)))
        m_PasswordSetupCfg = CTortalorClassGlobal.MakeShort(m_MapPasswordSetupCfg.MemoryMap(0), m_MapPasswordSetupCfg.MemoryMap(1))
        m_LastRecordMisure = CTortalorClassGlobal.MakeShort(m_MapLastRecMisure.MemoryMap(0), m_MapLastRecMisure.MemoryMap(1))
        m_LastRecordEventi = CTortalorClassGlobal.MakeShort(m_MapLastRecEventi.MemoryMap(0), m_MapLastRecEventi.MemoryMap(1))

        m_GruppoMaster.GetMap()
        ' Set after the group's GetMap: start = instrument address and relative address 1 give
        ' RealNetworkAdd = 1 + 5 - 1 = 5 for address 5.
        m_GruppoMaster.StartNetworkAdd = m_NetworkAdd
        m_GruppoMaster.NetworkAdd = 1
        m_ValidInfo = True
    End Sub
#End Region

End Class

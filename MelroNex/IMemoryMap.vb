''' <summary>
''' Contract with Add, taking a CMemoryMap list, a CInstrBaseInfo and an access mode, plus FillMap
''' and GetMap.
''' </summary>
Friend Interface IMemoryMap

    Sub Add(ByVal ListMemoryMap As List(Of CMemoryMap), _
            ByVal ibi As CInstrBaseInfo, _
            ByVal ReadWriteMode As MemoryMapReadWrite)

    Sub FillMap()
    Sub GetMap()
End Interface

''' <summary>
''' Bit flags for access mode; ReadWrite (3) equals Read Or Write.
''' </summary>
Public Enum MemoryMapReadWrite
    None = &H0
    Read = &H1
    Write = &H2
    ReadWrite = &H3
End Enum

''' <summary>
''' Selects Events or Data; Events is 0, the default value.
''' </summary>
Public Enum DBType
    Events
    [Data]
End Enum

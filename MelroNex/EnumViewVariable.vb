''' <summary>
''' Row type of the VMU-O header row of the variable view (the VMU-O code 4, so the row takes the VMU-O colours).
''' </summary>
Public Enum eModuleType As Short
    VMU__O = 4
End Enum

Partial Public Class CVmuMMainParameter
    ''' <summary>
    ''' StringControlFunction: 0 = string control off.
    ''' </summary>
    Public Enum eStringControlFunction As Short
        StringControlDisabled = 0
    End Enum
End Class

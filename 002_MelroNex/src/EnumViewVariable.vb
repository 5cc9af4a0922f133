''' <summary>
''' Row type of the VMU-O header row of the variable view (a VMU-O code, so the row takes the VMU-O colours).
''' </summary>
Public Enum eModuleType As Short
    VMU__O = CVmuXModule.VMU_O_I2_R2
End Enum

Partial Public Class CVmuMMainParameter
    ''' <summary>
    ''' StringControlFunction: 0 = string control off.
    ''' </summary>
    Public Enum eStringControlFunction As Short
        StringControlDisabled = 0
    End Enum
End Class

''' <summary>
''' CFusibileGruppoRow.m_FindTestFuseType: 1 = fuse chosen from the catalogue list.
''' </summary>
Public Class CFusibileGruppo
    Public Enum SelectFuseTypeEnum As Short
        SelectFuseInList = 1
    End Enum
End Class

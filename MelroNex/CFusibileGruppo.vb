''' <summary>
''' The fuse chosen for a group (table CFusibileGruppo).
''' </summary>
Public Class CFusibileGruppo
    ''' <summary>
    ''' m_FindTestFuseType, the items of cmbFindTestFuseType: 0 no check, 1 a fuse of the catalogue,
    ''' 2 a custom fuse.
    ''' </summary>
    Public Enum SelectFuseTypeEnum As Short
        SelectFuseInList = 1
    End Enum
End Class

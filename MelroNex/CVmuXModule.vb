''' <summary>
''' Module counts and the module codes a slot of the instrument can hold (the codes are the
''' constants of the other part of this class, in CVmuSParameter.vb).
''' </summary>
Partial Public Class CVmuXModule
    ''' <summary>
    ''' Rows of the variable view: the 15 modules and the VMU-O header row.
    ''' </summary>
    Public Const MAX_MODULE As Integer = 16
    Public Const MAX_REAL_MODULE As Integer = 15
    Public Const VMU_X_UNKNOWN As Short = 0

    Public Enum ModuleType As Short
        NO_MODULE = 0
    End Enum
End Class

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

    ''' <summary>
    ''' One name for each code a module slot may report: VMU-S0/S30, VMU-O I2R2/I2/AT, VMU-P/P2.
    ''' </summary>
    Public Enum TypeModuleID As Short
        No_Module = 0
        VMU_S = 2
        VMU_S_C = 5
        VMU_O = 4
        V_Link = 6
        V_Link_Combo = 7
        V_Link_P = 3
        V_Link_Combo_P = 8
    End Enum

    Public Enum ModuleType As Short
        NO_MODULE = 0
    End Enum
End Class

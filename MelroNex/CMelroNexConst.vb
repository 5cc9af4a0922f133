''' <summary>
''' Constants of the download export.
''' </summary>
Public Class CMelroNexConst
    ''' <summary>
    ''' Module slots of a measure record, one workbook sheet each (CVmuXModule.MAX_MODULE counts the
    ''' rows of the variable view instead).
    ''' </summary>
    Public Const MAX_MODULE As Integer = CVmuXModule.MAX_REAL_MODULE
End Class

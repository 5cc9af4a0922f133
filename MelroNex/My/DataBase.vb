Namespace My

    ''' <summary>The configuration database of the program (InstrProgram.cfg): one typed DataSet, its adapters made with it.</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module DataBase

        Friend ReadOnly DBInstrConfig As New InstrProgramDataSet()

    End Module

End Namespace

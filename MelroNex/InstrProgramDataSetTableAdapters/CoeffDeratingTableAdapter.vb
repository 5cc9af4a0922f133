' Reads the derating coefficients of one fuse, ordered by Tfuse_CalcolataFrom, through query
' command 1 of the shared adapter.
Option Strict On
Option Explicit On

Namespace InstrProgramDataSetTableAdapters

    Public Class CoeffDeratingTableAdapter
        Inherits InstrProgramTableAdapter(Of InstrProgramDataSet.CoeffDeratingDataTable)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New("SELECT CoeffDerating.* FROM CoeffDerating WHERE (IDFuse = ?) ORDER BY Tfuse_CalcolataFrom", "IDFuse")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function GetDataByIDFuse(ByVal IDFuse As Global.System.Nullable(Of Integer)) As InstrProgramDataSet.CoeffDeratingDataTable
            ' A Nothing IDFuse is bound as DBNull, and IDFuse = NULL matches no row, so the table
            ' comes back empty.
            Return Me.GetDataBy(1, IDFuse)
        End Function
    End Class

End Namespace

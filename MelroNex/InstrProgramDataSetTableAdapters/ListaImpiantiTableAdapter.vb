Option Strict On
Option Explicit On

Namespace InstrProgramDataSetTableAdapters

    Public Class ListaImpiantiTableAdapter
        Inherits InstrProgramTableAdapter(Of InstrProgramDataSet.ListaImpiantiDataTable)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function Fill(ByVal dataTable As InstrProgramDataSet.ListaImpiantiDataTable) As Integer
            Return Me.FillBy(0, dataTable)
        End Function
    End Class

End Namespace

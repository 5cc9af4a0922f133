Option Strict On
Option Explicit On

Namespace InstrProgramDataSetTableAdapters

    Public Class ProduttoriFusibiliTableAdapter
        Inherits InstrProgramTableAdapter(Of InstrProgramDataSet.ProduttoriFusibiliDataTable)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New("SELECT ProduttoriFusibili.* FROM ProduttoriFusibili WHERE (IDProduttoreFuse = ?)", "IDProduttoreFuse")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function Fill(ByVal dataTable As InstrProgramDataSet.ProduttoriFusibiliDataTable) As Integer
            Return Me.FillBy(0, dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function GetDataByIDProduttore(ByVal IDProduttore As Global.System.Nullable(Of Integer)) As InstrProgramDataSet.ProduttoriFusibiliDataTable
            Return Me.GetDataBy(1, IDProduttore)
        End Function
    End Class

End Namespace

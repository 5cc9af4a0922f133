Option Strict On
Option Explicit On

Namespace InstrProgramDataSetTableAdapters

    ''' <summary>
    ''' Adds and removes plant rows in CListaImpianti; InstrProgramDataSet calls both Insert and
    ''' DeleteImpianto.
    ''' </summary>
    Public Class CListaImpiantiTableAdapter
        Inherits InstrProgramTableAdapter(Of InstrProgramDataSet.CListaImpiantiDataTable)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            ' The only query passed is a delete, so slot 1 here is the delete and not a select.
            MyBase.New("DELETE FROM CListaImpianti WHERE (IDImpianto = ?)", "IDImpianto")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function GetData() As InstrProgramDataSet.CListaImpiantiDataTable
            Return Me.GetDataBy(0)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function Insert(ByVal m_NomeImpianto As String, ByVal m_TipoImpianto As Global.System.Nullable(Of Short), ByVal Valore As Global.System.Nullable(Of Integer)) As Integer
            Return Me.Execute(Me.Adapter.InsertCommand, m_NomeImpianto, m_TipoImpianto, Valore)
        End Function

        ''' <summary>
        ''' Runs the delete in slot 1; InstrProgramDataSet.DeleteImpianto treats only a result of 1
        ''' as success.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function DeleteImpianto(ByVal IDImpianto As Integer) As Integer
            Return Me.Execute(Me.CommandCollection(1), IDImpianto)
        End Function
    End Class

End Namespace

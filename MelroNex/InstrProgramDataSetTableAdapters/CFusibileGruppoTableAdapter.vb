Option Strict On
Option Explicit On

Namespace InstrProgramDataSetTableAdapters

    ''' <summary>
    ''' Reads and writes the CFusibileGruppo rows that belong to one group.
    ''' </summary>
    Public Class CFusibileGruppoTableAdapter
        Inherits InstrProgramTableAdapter(Of InstrProgramDataSet.CFusibileGruppoDataTable)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            ' Only the IDGruppo query is passed to the base, so slot 1 is the single query that
            ' FillByIDGruppo and GetDataByIDGruppo can use.
            MyBase.New("SELECT CFusibileGruppo.* FROM CFusibileGruppo WHERE (IDGruppo = ?)", "IDGruppo")
        End Sub

        ''' <summary>
        ''' Fills the caller's table from slot 1 instead of building a new table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function FillByIDGruppo(ByVal dataTable As InstrProgramDataSet.CFusibileGruppoDataTable, ByVal IDGruppo As Global.System.Nullable(Of Integer)) As Integer
            Return Me.FillBy(1, dataTable, IDGruppo)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function GetDataByIDGruppo(ByVal IDGruppo As Global.System.Nullable(Of Integer)) As InstrProgramDataSet.CFusibileGruppoDataTable
            Return Me.GetDataBy(1, IDGruppo)
        End Function

        ''' <summary>
        ''' Writes the table's pending rows by their RowState and returns how many were written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function Update(ByVal dataTable As InstrProgramDataSet.CFusibileGruppoDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        ''' <summary>
        ''' Sends one row by itself, through a one-element array, while the other changed rows in
        ''' its table stay pending.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
    End Class

End Namespace

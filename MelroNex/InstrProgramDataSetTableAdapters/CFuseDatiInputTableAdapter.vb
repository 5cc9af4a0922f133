Option Strict On
Option Explicit On

Namespace InstrProgramDataSetTableAdapters

    ''' <summary>
    ''' Reads and writes the CFuseDatiInput rows of one group; each member hands the work to the
    ''' inherited base or to its Adapter.
    ''' </summary>
    Public Class CFuseDatiInputTableAdapter
        Inherits InstrProgramTableAdapter(Of InstrProgramDataSet.CFuseDatiInputDataTable)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            ' This is the one query given to the base, and IDGruppo is its single parameter; the
            ' methods below reach it as command slot 1.
            MyBase.New("SELECT CFuseDatiInput.* FROM CFuseDatiInput WHERE (IDGruppo = ?)", "IDGruppo")
        End Sub

        ''' <summary>
        ''' Loads the rows of group IDGruppo into a table the caller already holds, so rows bound to
        ''' that table stay in place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function FillByIDGruppo(ByVal dataTable As InstrProgramDataSet.CFuseDatiInputDataTable, ByVal IDGruppo As Global.System.Nullable(Of Integer)) As Integer
            Return Me.FillBy(1, dataTable, IDGruppo)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function GetDataByIDGruppo(ByVal IDGruppo As Global.System.Nullable(Of Integer)) As InstrProgramDataSet.CFuseDatiInputDataTable
            Return Me.GetDataBy(1, IDGruppo)
        End Function

        ''' <summary>
        ''' Sends every pending insert, change and delete in the table, each one chosen by its
        ''' RowState, and returns the number of rows written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function Update(ByVal dataTable As InstrProgramDataSet.CFuseDatiInputDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        ''' <summary>
        ''' Wraps the row in a one-element array so that only this row's pending change is sent and
        ''' the other rows of its table are left as they are.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
    End Class

End Namespace

Option Strict On
Option Explicit On

Namespace InstrProgramDataSetTableAdapters

    ''' <summary>
    ''' Reads and writes the CVmuMTempParameter rows of one group.
    ''' </summary>
    Public Class CVmuMTempParameterTableAdapter
        Inherits InstrProgramTableAdapter(Of InstrProgramDataSet.CVmuMTempParameterDataTable)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            ' The IDGruppo query becomes slot 1, the only slot this class reads through.
            MyBase.New("SELECT CVmuMTempParameter.* FROM CVmuMTempParameter WHERE (IDGruppo = ?)", "IDGruppo")
        End Sub

        ''' <summary>
        ''' Fills the caller's table with the rows of group IDGruppo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function FillByIDGruppo(ByVal dataTable As InstrProgramDataSet.CVmuMTempParameterDataTable, ByVal IDGruppo As Global.System.Nullable(Of Integer)) As Integer
            Return Me.FillBy(1, dataTable, IDGruppo)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function GetDataByIDGruppo(ByVal IDGruppo As Global.System.Nullable(Of Integer)) As InstrProgramDataSet.CVmuMTempParameterDataTable
            Return Me.GetDataBy(1, IDGruppo)
        End Function

        ''' <summary>
        ''' Sends the table's pending changes row by row according to RowState and returns the
        ''' number of rows written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function Update(ByVal dataTable As InstrProgramDataSet.CVmuMTempParameterDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class

End Namespace

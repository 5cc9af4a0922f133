Option Strict On
Option Explicit On

Namespace InstrProgramDataSetTableAdapters

    ''' <summary>
    ''' Reads and writes CVmuMMainParameter rows; it has an unfiltered read alongside the by-group
    ''' read.
    ''' </summary>
    Public Class CVmuMMainParameterTableAdapter
        Inherits InstrProgramTableAdapter(Of InstrProgramDataSet.CVmuMMainParameterDataTable)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            ' The IDGruppo query becomes slot 1; slot 0 is not passed here.
            MyBase.New("SELECT CVmuMMainParameter.* FROM CVmuMMainParameter WHERE (IDGruppo = ?)", "IDGruppo")
        End Sub

        ''' <summary>
        ''' Reads through slot 0 with no parameter, so it is not limited to one group as slot 1 is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function GetData() As InstrProgramDataSet.CVmuMMainParameterDataTable
            Return Me.GetDataBy(0)
        End Function

        ''' <summary>
        ''' Fills the caller's table with the rows of group IDGruppo only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function FillByIDGruppo(ByVal dataTable As InstrProgramDataSet.CVmuMMainParameterDataTable, ByVal IDGruppo As Global.System.Nullable(Of Integer)) As Integer
            Return Me.FillBy(1, dataTable, IDGruppo)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function GetDataByIDGruppo(ByVal IDGruppo As Global.System.Nullable(Of Integer)) As InstrProgramDataSet.CVmuMMainParameterDataTable
            Return Me.GetDataBy(1, IDGruppo)
        End Function

        ''' <summary>
        ''' Writes each pending row of the table by its RowState and returns how many were written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function Update(ByVal dataTable As InstrProgramDataSet.CVmuMMainParameterDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class

End Namespace

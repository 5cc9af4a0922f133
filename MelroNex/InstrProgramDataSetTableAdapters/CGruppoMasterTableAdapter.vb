Option Strict On
Option Explicit On

Namespace InstrProgramDataSetTableAdapters

    ''' <summary>
    ''' Adapter of CGruppoMaster, the table where CreateNewIDGruppo inserts group rows by direct SQL
    ''' and from which DeleteGruppo removes them.
    ''' </summary>
    Public Class CGruppoMasterTableAdapter
        Inherits InstrProgramTableAdapter(Of InstrProgramDataSet.CGruppoMasterDataTable)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            ' Three queries are passed in order: the rows of one group, the groups of one plant
            ' sorted by IDGruppo, and the delete of one group. The methods below take them as
            ' slots 1, 2 and 3, and each query has one named parameter.
            MyBase.New("SELECT CGruppoMaster.* FROM CGruppoMaster WHERE (IDGruppo = ?)", "IDGruppo", _
                       "SELECT CGruppoMaster.* FROM CGruppoMaster WHERE (IDImpianto = ?) ORDER BY IDGruppo", "IDImpianto", _
                       "DELETE FROM CGruppoMaster WHERE (IDGruppo = ?)", "IDGruppo")
        End Sub

        ''' <summary>
        ''' Slot 0 is not one of the three queries passed above; GetData reads through it with no
        ''' parameter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function GetData() As InstrProgramDataSet.CGruppoMasterDataTable
            Return Me.GetDataBy(0)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function FillByIDGruppo(ByVal dataTable As InstrProgramDataSet.CGruppoMasterDataTable, ByVal IDGruppo As Global.System.Nullable(Of Integer)) As Integer
            Return Me.FillBy(1, dataTable, IDGruppo)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function GetDataByIDGruppo(ByVal IDGruppo As Global.System.Nullable(Of Integer)) As InstrProgramDataSet.CGruppoMasterDataTable
            Return Me.GetDataBy(1, IDGruppo)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function Update(ByVal dataTable As InstrProgramDataSet.CGruppoMasterDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        ''' <summary>
        ''' Returns all groups of plant IDImpianto ordered by IDGruppo; for a plant with groups 7
        ''' and 3, group 3 comes first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function GetDataByGruppiPerImpianto(ByVal IDImpianto As Global.System.Nullable(Of Integer)) As InstrProgramDataSet.CGruppoMasterDataTable
            Return Me.GetDataBy(2, IDImpianto)
        End Function

        ''' <summary>
        ''' Runs the delete in slot 3 and returns what Execute reports.
        ''' InstrProgramDataSet.DeleteGruppo counts only a result of 1 as success.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function DeleteGruppo(ByVal IDGruppo As Integer) As Integer
            Return Me.Execute(Me.CommandCollection(3), IDGruppo)
        End Function
    End Class

End Namespace

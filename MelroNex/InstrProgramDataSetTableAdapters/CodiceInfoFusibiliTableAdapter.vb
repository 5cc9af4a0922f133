Option Strict On
Option Explicit On

Namespace InstrProgramDataSetTableAdapters

    ''' <summary>
    ''' Read-only lookups on CodiceInfoFusibili; the class has no fill or update member.
    ''' </summary>
    Public Class CodiceInfoFusibiliTableAdapter
        Inherits InstrProgramTableAdapter(Of InstrProgramDataSet.CodiceInfoFusibiliDataTable)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            ' Two queries become slots 1 and 2, one keyed on IDFuse and one on IDProduttoreFuse.
            MyBase.New("SELECT CodiceInfoFusibili.* FROM CodiceInfoFusibili WHERE (IDFuse = ?)", "IDFuse", _
                       "SELECT CodiceInfoFusibili.* FROM CodiceInfoFusibili WHERE (IDProduttoreFuse = ?)", "IDProduttoreFuse")
        End Sub

        ''' <summary>
        ''' Returns the rows whose IDFuse matches, read through slot 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function GetDataByIDFuse(ByVal IDFuse As Global.System.Nullable(Of Integer)) As InstrProgramDataSet.CodiceInfoFusibiliDataTable
            Return Me.GetDataBy(1, IDFuse)
        End Function

        ''' <summary>
        ''' Returns all rows of one IDProduttoreFuse through slot 2, so it can yield many rows where
        ''' the IDFuse lookup uses a single key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function GetDataByIDProduttoreFuse(ByVal IDProduttoreFuse As Global.System.Nullable(Of Integer)) As InstrProgramDataSet.CodiceInfoFusibiliDataTable
            Return Me.GetDataBy(2, IDProduttoreFuse)
        End Function
    End Class

End Namespace

Option Strict On
Option Explicit On

Namespace InstrProgramDataSetTableAdapters

    ''' <summary>The by-IDGruppo fill and the update of a module table (CVmuModulo01..15), whatever its position.</summary>
    Public Interface IModuloTableAdapter
        ''' <summary>
        ''' Takes a plain DataTable, so a caller that holds only a table looked up by name, such as
        ''' "CVmuModulo07", can fill it without knowing its typed class.
        ''' </summary>
        Function FillByIDGruppo(ByVal dataTable As Global.System.Data.DataTable, ByVal IDGruppo As Global.System.Nullable(Of Integer)) As Integer
        ''' <summary>
        ''' Writes the pending rows of a module table given as a plain DataTable; GenericRowModuleXX
        ''' and UpdateGenericRowModuleXX call these two members through
        ''' ModuloTableAdapter(modulePos).
        ''' </summary>
        Function Update(ByVal dataTable As Global.System.Data.DataTable) As Integer
    End Interface

    ''' <summary>The adapter of a module table; the tables have the same columns, and CVmuModulo12TableAdapter is this shape written out.</summary>
    Public MustInherit Class CVmuModuloTableAdapter(Of TTable As {Global.System.Data.DataTable, New})
        Inherits InstrProgramTableAdapter(Of TTable)
        Implements IModuloTableAdapter

        ''' <summary>
        ''' One constructor serves every derived module adapter. The query keeps {0} where the other
        ''' adapters write their table name, and IDGruppo is its one parameter in slot 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New()
            MyBase.New("SELECT {0}.* FROM {0} WHERE (IDGruppo = ?)", "IDGruppo")
        End Sub

        ''' <summary>
        ''' Casts to TTable before filling, so passing the table of another module, for example
        ''' CVmuModulo03DataTable to the adapter for module 01, throws InvalidCastException instead
        ''' of filling it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function FillByIDGruppo(ByVal dataTable As Global.System.Data.DataTable, ByVal IDGruppo As Global.System.Nullable(Of Integer)) As Integer Implements IModuloTableAdapter.FillByIDGruppo
            Return Me.FillBy(1, CType(dataTable, TTable), IDGruppo)
        End Function

        ''' <summary>
        ''' No cast is made here; the untyped table goes straight to the Adapter, which writes its
        ''' pending rows by RowState.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function Update(ByVal dataTable As Global.System.Data.DataTable) As Integer Implements IModuloTableAdapter.Update
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class

    Partial Public Class CVmuModulo12TableAdapter
        Implements IModuloTableAdapter

        ''' <summary>
        ''' Private, so it is reachable only through IModuloTableAdapter. It casts to
        ''' CVmuModulo12DataTable and calls this class's typed FillByIDGruppo; any other table type
        ''' throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function FillByIDGruppoModulo(ByVal dataTable As Global.System.Data.DataTable, ByVal IDGruppo As Global.System.Nullable(Of Integer)) As Integer Implements IModuloTableAdapter.FillByIDGruppo
            Return Me.FillByIDGruppo(CType(dataTable, InstrProgramDataSet.CVmuModulo12DataTable), IDGruppo)
        End Function

        ''' <summary>
        ''' The interface write for module 12 casts to the typed table and calls the typed Update,
        ''' which lets callers treat position 12 like the generic positions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function UpdateModulo(ByVal dataTable As Global.System.Data.DataTable) As Integer Implements IModuloTableAdapter.Update
            Return Me.Update(CType(dataTable, InstrProgramDataSet.CVmuModulo12DataTable))
        End Function
    End Class

    ''' <summary>
    ''' Each module position from 01 to 15 except 12 gets one empty subclass that only fixes TTable;
    ''' the query and the members come from CVmuModuloTableAdapter.
    ''' </summary>
    Public Class CVmuModulo01TableAdapter
        Inherits CVmuModuloTableAdapter(Of InstrProgramDataSet.CVmuModulo01DataTable)
    End Class

    Public Class CVmuModulo02TableAdapter
        Inherits CVmuModuloTableAdapter(Of InstrProgramDataSet.CVmuModulo02DataTable)
    End Class

    Public Class CVmuModulo03TableAdapter
        Inherits CVmuModuloTableAdapter(Of InstrProgramDataSet.CVmuModulo03DataTable)
    End Class

    Public Class CVmuModulo04TableAdapter
        Inherits CVmuModuloTableAdapter(Of InstrProgramDataSet.CVmuModulo04DataTable)
    End Class

    Public Class CVmuModulo05TableAdapter
        Inherits CVmuModuloTableAdapter(Of InstrProgramDataSet.CVmuModulo05DataTable)
    End Class

    Public Class CVmuModulo06TableAdapter
        Inherits CVmuModuloTableAdapter(Of InstrProgramDataSet.CVmuModulo06DataTable)
    End Class

    Public Class CVmuModulo07TableAdapter
        Inherits CVmuModuloTableAdapter(Of InstrProgramDataSet.CVmuModulo07DataTable)
    End Class

    Public Class CVmuModulo08TableAdapter
        Inherits CVmuModuloTableAdapter(Of InstrProgramDataSet.CVmuModulo08DataTable)
    End Class

    Public Class CVmuModulo09TableAdapter
        Inherits CVmuModuloTableAdapter(Of InstrProgramDataSet.CVmuModulo09DataTable)
    End Class

    Public Class CVmuModulo10TableAdapter
        Inherits CVmuModuloTableAdapter(Of InstrProgramDataSet.CVmuModulo10DataTable)
    End Class

    Public Class CVmuModulo11TableAdapter
        Inherits CVmuModuloTableAdapter(Of InstrProgramDataSet.CVmuModulo11DataTable)
    End Class

    ''' <summary>
    ''' Numbering resumes at 13 because position 12 is served by CVmuModulo12TableAdapter, which
    ''' implements the interface directly.
    ''' </summary>
    Public Class CVmuModulo13TableAdapter
        Inherits CVmuModuloTableAdapter(Of InstrProgramDataSet.CVmuModulo13DataTable)
    End Class

    Public Class CVmuModulo14TableAdapter
        Inherits CVmuModuloTableAdapter(Of InstrProgramDataSet.CVmuModulo14DataTable)
    End Class

    Public Class CVmuModulo15TableAdapter
        Inherits CVmuModuloTableAdapter(Of InstrProgramDataSet.CVmuModulo15DataTable)
    End Class

End Namespace

' Reads every CompatibilityControl row and writes changes back, using only the shared select-all
' command and the generated insert, update and delete commands.
Option Strict On
Option Explicit On

Namespace InstrProgramDataSetTableAdapters

    Public Class CompatibilityControlTableAdapter
        Inherits InstrProgramTableAdapter(Of InstrProgramDataSet.CompatibilityControlDataTable)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            ' No query pairs are passed, so the command collection holds only command 0.
            MyBase.New()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function Fill(ByVal dataTable As InstrProgramDataSet.CompatibilityControlDataTable) As Integer
            Return Me.FillBy(0, dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function Update(ByVal dataTable As InstrProgramDataSet.CompatibilityControlDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Only this row is sent, and it runs whichever generated command its RowState calls
            ' for; other changed rows of its table stay pending.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
    End Class

End Namespace

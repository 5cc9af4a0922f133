''' <summary>The rows of the module tables CVmuModulo01..15, reached by module position (1..15).</summary>
Partial Class InstrProgramDataSet

    ''' <summary>A new, not yet added row of the module table at modulePos; the table is emptied first, as in the group write pattern.</summary>
    Public Function NewGenericRowModuleXX(ByVal modulePos As Short) As DataRow
        Dim table As DataTable = Me.Tables(String.Format("CVmuModulo{0:00}", modulePos))
        Dim row As DataRow = table.NewRow()
        table.Clear()
        row("m_ModuloPos") = modulePos
        Return row
    End Function

    ''' <summary>The stored row of group IDGruppo in the module table at modulePos (Rows(0) throws if there is none).</summary>
    Public Function GenericRowModuleXX(ByVal modulePos As Short, ByVal IDGruppo As Integer) As DataRow
        Dim table As DataTable = Me.Tables(String.Format("CVmuModulo{0:00}", modulePos))
        Me.m_TableAdapterManager.ModuloTableAdapter(modulePos).FillByIDGruppo(table, IDGruppo)
        Return table.Rows(0)
    End Function

    ''' <summary>Writes a row of the module table at modulePos, adding it first if it is new.</summary>
    Public Sub UpdateGenericRowModuleXX(ByVal modulePos As Short, ByVal row As DataRow)
        If (row.RowState = DataRowState.Detached) Then
            row.Table.Rows.Add(row)
        End If
        Me.m_TableAdapterManager.ModuloTableAdapter(modulePos).Update(row.Table)
    End Sub

End Class

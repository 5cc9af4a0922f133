Imports System.Data.OleDb

Partial Public Class CTortalorClassGlobal

    ''' <summary>
    ''' Connection template for Jet databases, where {0} is the database file path; both the source
    ''' and the destination connections are built from it.
    ''' </summary>
    Private Const JetConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source={0}"

    ''' <summary>
    ''' Replaces the table tableName of the database destinationFile by the one of sourceFile: its columns
    ''' (with the AutoNumber key) and its rows. False, and the reason in the trace, if it fails.
    ''' </summary>
    Public Shared Function DBCopyTable(ByVal sourceFile As String, ByVal destinationFile As String, ByVal tableName As String) As Boolean
        ' Any exception in the copy lands in the Catch below and returns False, including one
        ' raised after DROP TABLE, which leaves the destination with no table or only part of its
        ' rows.
        Try
            Dim table As New DataTable(tableName)
            Using source As New OleDbConnection(String.Format(JetConnectionString, sourceFile))
                Dim da As New OleDbDataAdapter("SELECT * FROM [" & tableName & "]", source)
                ' AddWithKey makes Fill also read the primary key and the AutoIncrement flag,
                ' which the PRIMARY KEY clause and JetColumnType rely on.
                da.MissingSchemaAction = MissingSchemaAction.AddWithKey
                da.Fill(table)
            End Using

            ' The three lists are built in table column order, so column definition i, name i,
            ' marker i, parameter i and row(i) all refer to the same column.
            Dim columns As New List(Of String)
            Dim names As New List(Of String)
            Dim marks As New List(Of String)
            For Each column As DataColumn In table.Columns
                columns.Add("[" & column.ColumnName & "] " & JetColumnType(column) & If(Array.IndexOf(table.PrimaryKey, column) >= 0, " PRIMARY KEY", ""))
                names.Add("[" & column.ColumnName & "]")
                marks.Add("?")
            Next

            Using destination As New OleDbConnection(String.Format(JetConnectionString, destinationFile))
                destination.Open()
                Try
                    ' Dropping first lets CREATE TABLE below succeed when the table already
                    ' exists.
                    Call New OleDbCommand("DROP TABLE [" & tableName & "]", destination).ExecuteNonQuery()
                Catch ex As Common.DbException
                    ' The destination has no such table yet.
                End Try
                ' For example, an AutoIncrement key ID and a String column Name with MaxLength 50
                ' give "CREATE TABLE [T] ([ID] COUNTER PRIMARY KEY, [Name] VARCHAR(50))".
                Call New OleDbCommand("CREATE TABLE [" & tableName & "] (" & String.Join(", ", columns.ToArray()) & ")", destination).ExecuteNonQuery()
                Dim insert As New OleDbCommand("INSERT INTO [" & tableName & "] (" & String.Join(", ", names.ToArray()) & ") VALUES (" & String.Join(", ", marks.ToArray()) & ")", destination)
                For Each column As DataColumn In table.Columns
                    ' OleDb binds "?" markers by position, not by name, so the parameters must be
                    ' added in the same order as the names list.
                    insert.Parameters.Add(column.ColumnName, JetOleDbType(column.DataType))
                Next
                For Each row As DataRow In table.Rows
                    For i As Integer = 0 To table.Columns.Count - 1
                        ' Every column is passed as read from the source, the COUNTER column
                        ' included.
                        insert.Parameters(i).Value = row(i)
                    Next
                    insert.ExecuteNonQuery()
                Next
            End Using
            Return True
        Catch ex As Exception
            Trace.WriteLine(String.Format("DBCopyTable {0}: {1}", tableName, ex.Message))
            Return False
        End Try
    End Function

    ''' <summary>The Jet column type of a DataTable column, as CREATE TABLE writes it.</summary>
    Private Shared Function JetColumnType(ByVal column As DataColumn) As String
        ' This is tested before the type code, so an auto-increment column of any type becomes
        ' COUNTER.
        If column.AutoIncrement Then Return "COUNTER"
        Select Case Type.GetTypeCode(column.DataType)
            Case TypeCode.Int16
                Return "SMALLINT"
            Case TypeCode.Single, TypeCode.Double
                Return "REAL"
            Case TypeCode.Boolean
                Return "BIT"
            Case TypeCode.String
                ' A MaxLength of -1 (unknown) or above 255 becomes 255. For example, 300 gives
                ' VARCHAR(255) and 40 gives VARCHAR(40).
                Return String.Format("VARCHAR({0})", If(column.MaxLength > 0 AndAlso column.MaxLength <= 255, column.MaxLength, 255))
            Case Else
                Return "INTEGER"
        End Select
    End Function

    ''' <summary>The OleDb parameter type of a column type, as Jet stores it (Short, Single, Boolean, text, else Integer).</summary>
    Friend Shared Function JetOleDbType(ByVal type As Type) As OleDbType
        ' These are the same type codes as in JetColumnType, so each parameter type matches the
        ' column it fills. Double maps to Single here because the column was created as REAL.
        Select Case Type.GetTypeCode(type)
            Case TypeCode.Int16
                Return OleDbType.SmallInt
            Case TypeCode.Single, TypeCode.Double
                Return OleDbType.Single
            Case TypeCode.Boolean
                Return OleDbType.Boolean
            Case TypeCode.String
                Return OleDbType.WChar
            Case Else
                Return OleDbType.Integer
        End Select
    End Function

End Class

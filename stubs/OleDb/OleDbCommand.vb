' Stand-in for Jet OLE DB (see OleDbConnection.vb). A command runs on SQLite with "?" parameters bound
' by position, after turning the Jet dialect the program uses into SQLite's; on a workbook it runs
' through JetExcelBook.
Option Strict On
Option Explicit On

Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private Shared ReadOnly DeleteStarRx As New Regex("^\s*DELETE\s+\*\s+FROM\b", RegexOptions.IgnoreCase)
        Private Shared ReadOnly CounterRx As New Regex("\bCOUNTER\s+PRIMARY\s+KEY\b", RegexOptions.IgnoreCase)
        Private Shared ReadOnly AddForeignKeyRx As New Regex("^\s*ALTER\s+TABLE\s+\[?(?<t>\w+)\]?\s+ADD\s+(?:CONSTRAINT\s+\[?\w+\]?\s+)?(?<fk>FOREIGN\s+KEY\s*\(.+?\)\s*REFERENCES\s+.+?)\s*;?\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)

        Private m_CommandText As String = ""
        Private m_Connection As OleDbConnection
        Private m_Transaction As OleDbTransaction
        Private ReadOnly m_Parameters As New OleDbParameterCollection()
        Private m_CommandTimeout As Integer = 30
        Private m_CommandType As CommandType = CommandType.Text
        Private m_UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Private m_DesignTimeVisible As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            m_CommandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            m_CommandText = cmdText
            m_Connection = connection
        End Sub

        Public Overrides Property CommandText() As String
            Get
                Return m_CommandText
            End Get
            Set(ByVal value As String)
                m_CommandText = value
            End Set
        End Property

        Public Overrides Property CommandTimeout() As Integer
            Get
                Return m_CommandTimeout
            End Get
            Set(ByVal value As Integer)
                m_CommandTimeout = value
            End Set
        End Property

        ''' <summary>
        ''' The type is stored but never read, so the text always runs as SQL, whereas the real
        ''' command treats StoredProcedure text as a procedure name and TableDirect text as a table
        ''' to read whole.
        ''' </summary>
        Public Overrides Property CommandType() As CommandType
            Get
                Return m_CommandType
            End Get
            Set(ByVal value As CommandType)
                m_CommandType = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible() As Boolean
            Get
                Return m_DesignTimeVisible
            End Get
            Set(ByVal value As Boolean)
                m_DesignTimeVisible = value
            End Set
        End Property

        Public Shadows Property Connection() As OleDbConnection
            Get
                Return m_Connection
            End Get
            Set(ByVal value As OleDbConnection)
                m_Connection = value
            End Set
        End Property

        Public Shadows Property Transaction() As OleDbTransaction
            Get
                Return m_Transaction
            End Get
            Set(ByVal value As OleDbTransaction)
                m_Transaction = value
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return m_Parameters
            End Get
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return m_Connection
            End Get
            Set(ByVal value As DbConnection)
                m_Connection = CType(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return m_Parameters
            End Get
        End Property

        Protected Overrides Property DbTransaction() As DbTransaction
            Get
                Return m_Transaction
            End Get
            Set(ByVal value As DbTransaction)
                m_Transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        ''' <summary>
        ''' This does nothing, whereas the real Cancel tries to stop a running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            CheckOpen()
            If m_Connection.Excel IsNot Nothing Then Return m_Connection.Excel.Execute(m_CommandText, ParameterValues(), Nothing)
            Dim fk As Match = AddForeignKeyRx.Match(m_CommandText)
            If fk.Success Then
                AddForeignKey(fk.Groups("t").Value, fk.Groups("fk").Value)
                Return 0
            End If
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using reader As DbDataReader = ExecuteDbDataReader(CommandBehavior.Default)
                If reader.Read() Then Return reader.GetValue(0)
                Return Nothing
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            CheckOpen()
            If m_Connection.Excel IsNot Nothing Then
                Dim table As DataTable = Nothing
                m_Connection.Excel.Execute(m_CommandText, ParameterValues(), table)
                ' The behavior argument is not applied on a workbook, so
                ' CommandBehavior.CloseConnection leaves the connection open when the reader
                ' closes, unlike the real command.
                Return If(table, New DataTable()).CreateDataReader()
            End If
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        ''' <summary>
        ''' A workbook statement returns no record, so DbDataAdapter.Update is told to run it with
        ''' ExecuteNonQuery, which reports the rows it changed.
        ''' </summary>
        Public Overrides Property UpdatedRowSource() As UpdateRowSource
            Get
                If m_Connection IsNot Nothing AndAlso m_Connection.Excel IsNot Nothing Then Return UpdateRowSource.None
                Return m_UpdatedRowSource
            End Get
            Set(ByVal value As UpdateRowSource)
                m_UpdatedRowSource = value
            End Set
        End Property

        Private Sub CheckOpen()
            If m_Connection Is Nothing OrElse m_Connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("The command requires an open and available Connection.")
            End If
        End Sub

        Private Function ParameterValues() As Object()
            Dim values(m_Parameters.Count - 1) As Object
            For i As Integer = 0 To m_Parameters.Count - 1
                values(i) = m_Parameters(i).Value
            Next
            Return values
        End Function

        ''' <summary>The SQLite form of the text (DELETE * FROM, @@IDENTITY, COUNTER) with the values bound in order.</summary>
        Private Function ToSqlite() As SqliteCommand
            Dim sql As String = DeleteStarRx.Replace(m_CommandText, "DELETE FROM").Replace("@@IDENTITY", "last_insert_rowid()")
            sql = CounterRx.Replace(sql, "INTEGER PRIMARY KEY AUTOINCREMENT")
            Dim cmd As New SqliteCommand(sql, m_Connection.Sqlite)
            If m_Transaction IsNot Nothing Then cmd.Transaction = m_Transaction.Inner
            cmd.CommandTimeout = m_CommandTimeout
            For Each v As Object In ParameterValues()
                cmd.Parameters.Add(New SqliteParameter() With {.Value = If(v, DBNull.Value)})
            Next
            Return cmd
        End Function

        ''' <summary>
        ''' SQLite cannot add a constraint to a table, so the table is rebuilt with the foreign key
        ''' appended to its definition. Like Jet, it fails when existing rows break the key.
        ''' </summary>
        Private Sub AddForeignKey(ByVal table As String, ByVal foreignKey As String)
            Dim cn As SqliteConnection = m_Connection.Sqlite
            Dim createSql As String
            Using cmd As New SqliteCommand("SELECT sql FROM sqlite_master WHERE type='table' AND name=?", cn)
                cmd.Parameters.Add(New SqliteParameter() With {.Value = table})
                createSql = CStr(cmd.ExecuteScalar())
            End Using
            Dim rebuilt As String = Regex.Replace(createSql.Substring(0, createSql.LastIndexOf(")"c)), "^\s*CREATE\s+TABLE\s+(\[[^\]]+\]|""[^""]+""|\S+)", "CREATE TABLE [jet_rebuild]", RegexOptions.IgnoreCase) & ", " & foreignKey & ")"
            Exec(cn, "PRAGMA foreign_keys=OFF")
            Try
                Using tx As SqliteTransaction = cn.BeginTransaction()
                    Exec(cn, rebuilt)
                    Exec(cn, "INSERT INTO [jet_rebuild] SELECT * FROM [" & table & "]")
                    Exec(cn, "DROP TABLE [" & table & "]")
                    Exec(cn, "ALTER TABLE [jet_rebuild] RENAME TO [" & table & "]")
                    Using check As New SqliteCommand("PRAGMA foreign_key_check([" & table & "])", cn)
                        If check.ExecuteScalar() IsNot Nothing Then
                            Throw New InvalidOperationException("Rows in '" & table & "' break the new foreign key.")
                        End If
                    End Using
                    tx.Commit()
                End Using
            Finally
                Exec(cn, "PRAGMA foreign_keys=ON")
            End Try
        End Sub

        Private Shared Sub Exec(ByVal cn As SqliteConnection, ByVal sql As String)
            Using cmd As New SqliteCommand(sql, cn)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

    End Class

End Namespace

' Stand-in for Jet OLE DB (Microsoft.Jet.OLEDB.4.0), which Mono lacks. Compiled into the program on
' non-Windows builds only. A database Data Source is an SQLite file opened through Mono.Data.Sqlite
' (made from InstrProgram.sql when it does not exist yet); a Data Source with Extended Properties
' "Excel 8.0" is an .xls workbook opened through NPOI (see JetExcelBook).
Option Strict On
Option Explicit On

Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Private Const SchemaScript As String = "InstrProgram.sql"

        Private m_ConnectionString As String = ""
        Private m_DataSource As String = ""
        Friend Sqlite As SqliteConnection
        Friend Excel As JetExcelBook

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            m_ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString() As String
            Get
                Return m_ConnectionString
            End Get
            Set(ByVal value As String)
                m_ConnectionString = value
            End Set
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource() As String
            Get
                Return m_DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                ' The same fixed string is returned even while the connection is closed, whereas
                ' the real connection reports the provider's version and throws when closed.
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                Return If(Sqlite IsNot Nothing OrElse Excel IsNot Nothing, ConnectionState.Open, ConnectionState.Closed)
            End Get
        End Property

        ''' <summary>Reads Data Source and Extended Properties (Provider and Jet OLEDB:* keys are ignored).</summary>
        Public Overrides Sub Open()
            ' Calling Open on an open connection opens it again here, whereas the real Open throws
            ' InvalidOperationException when the connection is not closed.
            Dim csb As New DbConnectionStringBuilder()
            csb.ConnectionString = m_ConnectionString
            Dim src As String = CStr(csb("Data Source"))
            Dim dataDir As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            src = src.Replace("|DataDirectory|", If(dataDir, AppDomain.CurrentDomain.BaseDirectory))
            If Path.DirectorySeparatorChar <> "\"c Then src = src.Replace("\"c, Path.DirectorySeparatorChar)
            m_DataSource = src
            Dim extended As Object = Nothing
            If csb.TryGetValue("Extended Properties", extended) AndAlso CStr(extended).IndexOf("Excel", StringComparison.OrdinalIgnoreCase) >= 0 Then
                Excel = New JetExcelBook(src)
                Return
            End If
            If Not File.Exists(src) Then CreateFromScript(src)
            Sqlite = New SqliteConnection("Data Source=" & src)
            Sqlite.Open()
            Using pragma As New SqliteCommand("PRAGMA foreign_keys=ON", Sqlite)
                pragma.ExecuteNonQuery()
            End Using
        End Sub

        ''' <summary>Makes a new database file from the schema script beside it or beside the program.</summary>
        Private Shared Sub CreateFromScript(ByVal file As String)
            Dim script As String = Path.Combine(Path.GetDirectoryName(Path.GetFullPath(file)), SchemaScript)
            If Not IO.File.Exists(script) Then script = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, SchemaScript)
            If Not IO.File.Exists(script) Then Throw New FileNotFoundException("Could not find file '" & file & "'.", file)
            Try
                Using cn As New SqliteConnection("Data Source=" & file)
                    cn.Open()
                    Using cmd As New SqliteCommand(IO.File.ReadAllText(script), cn)
                        cmd.ExecuteNonQuery()
                    End Using
                End Using
            Catch
                IO.File.Delete(file)
                Throw
            End Try
        End Sub

        ''' <summary>Writes back a changed workbook; closes the SQLite file.</summary>
        Public Overrides Sub Close()
            If Excel IsNot Nothing Then
                Excel.Save()
                Excel = Nothing
            End If
            If Sqlite IsNot Nothing Then
                Sqlite.Dispose()
                Sqlite = Nothing
            End If
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' The requested isolation level is ignored and SQLite's default transaction is begun.
            Return New OleDbTransaction(Me, Sqlite.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

    End Class

    Public NotInheritable Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly m_Connection As OleDbConnection
        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection, ByVal inner As SqliteTransaction)
            m_Connection = connection
            Me.Inner = inner
        End Sub

        Protected Overrides ReadOnly Property DbConnection() As DbConnection
            Get
                Return m_Connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel() As IsolationLevel
            Get
                Return Inner.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
        End Sub

    End Class

End Namespace

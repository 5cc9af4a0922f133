' Builds the OleDb objects a typed adapter of InstrProgramDataSet needs on first use, so a derived
' class only passes its query pairs to the constructor and then calls FillBy, GetDataBy or Execute
' with a command index and values bound by position. Adapter, Connection and CommandCollection are
' each created lazily. Building the adapter or the commands reads Connection, so the connection
' string is taken from settings the first time any of them is touched. Every fill puts its command
' into the one shared SelectCommand and rewrites that command's parameter values. Writes go
' through Adapter.Update with the generated optimistic commands.
Option Strict On
Option Explicit On

Namespace InstrProgramDataSetTableAdapters

    ''' <summary>
    ''' What the adapters of InstrProgramDataSet share, in the shape of CVmuModulo12TableAdapter: the
    ''' OleDb adapter, whose Delete, Insert and Update commands (Jet SQL, "?" placeholders, optimistic
    ''' concurrency with IsNull flags) are made from the columns of the typed table TTable; the
    ''' connection from InstrProgramConnectionString; and the command collection. Command 0 reads every
    ''' row; the others are the derived adapter's queries, given as pairs (SQL text, column of its
    ''' one parameter); "{0}" in a text stands for the table name.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(False), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public MustInherit Class InstrProgramTableAdapter(Of TTable As {Global.System.Data.DataTable, New})
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Built by InitAdapter on the first read of Adapter. Its SelectCommand is replaced by
        ''' every FillBy call.
        ''' </summary>
        Private WithEvents _adapter As System.Data.OleDb.OleDbDataAdapter

        ''' <summary>
        ''' Created from InstrProgramConnectionString on the first read of Connection, unless the
        ''' setter supplied one first.
        ''' </summary>
        Private _connection As System.Data.OleDb.OleDbConnection

        ''' <summary>
        ''' Index 0 is the select-all command, and index i (from 1) is the i-th query pair. The
        ''' array is built on first read.
        ''' </summary>
        Private _commandCollection() As System.Data.OleDb.OleDbCommand

        ''' <summary>
        ''' A flat list of pairs. Element 2i-2 is the SQL of command i, and element 2i-1 is the
        ''' column whose type gives that command's only parameter. An unpaired last element is never
        ''' used.
        ''' </summary>
        Private ReadOnly _queries() As String

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal ParamArray queries() As String)
            MyBase.New()
            Me._queries = queries
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Friend ReadOnly Property Adapter() As System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    ' Building the commands reads Connection, so the first read here also creates
                    ' the connection when none exists yet.
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Property Connection() As System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As System.Data.OleDb.OleDbConnection)
                ' The value is stored before Adapter is touched. If the lines below build the
                ' adapter or the commands, NewCommand reads Connection and already gets this
                ' value; the loops then only set it again.
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection forces it to be built, so every query follows the new
                ' connection, including queries not yet run.
                For Each command As System.Data.OleDb.OleDbCommand In Me.CommandCollection
                    command.Connection = value
                Next
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected ReadOnly Property CommandCollection() As System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean

        ''' <summary>The table mapping, and the commands Update runs, from the columns of TTable (the first key column is the ID).</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.OleDb.OleDbDataAdapter()
            ' A fresh TTable serves only as a schema source: its name and columns drive every
            ' mapping and statement generated below.
            Dim table As TTable = New TTable()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = table.TableName
            ' PrimaryKey(0) requires TTable to declare a primary key. With several key columns,
            ' only the first acts as the ID and the others are treated as ordinary value columns.
            Dim key As Global.System.Data.DataColumn = table.PrimaryKey(0)
            Dim values As New List(Of Global.System.Data.DataColumn)
            For Each column As Global.System.Data.DataColumn In table.Columns
                ' Every column, key included, maps to the dataset column of the same name, so
                ' fills and updates need no renaming.
                tableMapping.ColumnMappings.Add(column.ColumnName, column.ColumnName)
                If (Not (column Is key)) Then
                    values.Add(column)
                End If
            Next
            Me._adapter.TableMappings.Add(tableMapping)
            ' For key ID and columns A and B, this builds ((`ID` = ?) AND ((? = 1 AND `A` IS NULL)
            ' OR (`A` = ?)) AND ((? = 1 AND `B` IS NULL) OR (`B` = ?))). The IsNull flag lets a
            ' row whose original value was NULL still match, because `A` = NULL is never true.
            Dim where As String = "((`" & key.ColumnName & "` = ?)"
            For Each column As Global.System.Data.DataColumn In values
                where &= String.Format(" AND ((? = 1 AND `{0}` IS NULL) OR (`{0}` = ?))", column.ColumnName)
            Next
            where &= ")"
            ' Both lists leave out the key, so an INSERT never supplies the ID and an UPDATE never
            ' changes it.
            Dim names As String = String.Join(", ", values.ConvertAll(Function(c) "`" & c.ColumnName & "`").ToArray())
            Dim sets As String = String.Join(", ", values.ConvertAll(Function(c) "`" & c.ColumnName & "` = ?").ToArray())
            Me._adapter.DeleteCommand = Me.NewCommand("DELETE FROM `" & table.TableName & "` WHERE " & where)
            ' OleDb binds each ? by position, so parameters are added in exactly the order their
            ' placeholders appear in the text.
            Me.AddOriginalParameters(Me._adapter.DeleteCommand, key, values)
            Me._adapter.InsertCommand = Me.NewCommand("INSERT INTO `" & table.TableName & "` (" & names & ") VALUES (" & String.Join(", ", values.ConvertAll(Function(c) "?").ToArray()) & ")")
            For Each column As Global.System.Data.DataColumn In values
                Me._adapter.InsertCommand.Parameters.Add(Me.NewParameter(column.ColumnName, column, Global.System.Data.DataRowVersion.Current, False))
            Next
            Me._adapter.UpdateCommand = Me.NewCommand("UPDATE `" & table.TableName & "` SET " & sets & " WHERE " & where)
            For Each column As Global.System.Data.DataColumn In values
                Me._adapter.UpdateCommand.Parameters.Add(Me.NewParameter(column.ColumnName, column, Global.System.Data.DataRowVersion.Current, False))
            Next
            ' The SET placeholders come before the WHERE ones in the UPDATE text, so the current
            ' values are added first and the original-value parameters after them.
            Me.AddOriginalParameters(Me._adapter.UpdateCommand, key, values)
        End Sub

        ''' <summary>The WHERE parameters: the original ID, then an IsNull flag and the original value per column.</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub AddOriginalParameters(ByVal command As System.Data.OleDb.OleDbCommand, ByVal key As Global.System.Data.DataColumn, ByVal values As List(Of Global.System.Data.DataColumn))
            ' Takes the Original version, so the row is found by the ID it had when it was read.
            command.Parameters.Add(Me.NewParameter("Original_" & key.ColumnName, key, Global.System.Data.DataRowVersion.Original, False))
            For Each column As Global.System.Data.DataColumn In values
                ' With SourceColumnNullMapping set to True, the adapter fills this flag with 1
                ' when the original value is DBNull and 0 otherwise, which feeds the ? = 1 test in
                ' the WHERE clause.
                command.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_" & column.ColumnName, System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), column.ColumnName, Global.System.Data.DataRowVersion.Original, True, Nothing))
                command.Parameters.Add(Me.NewParameter("Original_" & column.ColumnName, column, Global.System.Data.DataRowVersion.Original, False))
            Next
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function NewCommand(ByVal commandText As String) As System.Data.OleDb.OleDbCommand
            Dim command As System.Data.OleDb.OleDbCommand = New System.Data.OleDb.OleDbCommand()
            ' Reading Connection here is the step that creates the connection lazily while the
            ' adapter or the commands are being built.
            command.Connection = Me.Connection
            command.CommandText = commandText
            command.CommandType = Global.System.Data.CommandType.Text
            Return command
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function NewParameter(ByVal name As String, ByVal column As Global.System.Data.DataColumn, ByVal version As Global.System.Data.DataRowVersion, ByVal sourceColumnNullMapping As Boolean) As System.Data.OleDb.OleDbParameter
            ' The OleDb type comes from the column's .NET type through JetOleDbType. Size,
            ' precision and scale are left at 0.
            Return New System.Data.OleDb.OleDbParameter(name, Global.MelroNex.CTortalorClassGlobal.JetOleDbType(column.DataType), 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), column.ColumnName, version, sourceColumnNullMapping, Nothing)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitConnection()
            Me._connection = New System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.MelroNex.My.MySettings.Default.InstrProgramConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitCommandCollection()
            ' An upper bound of Length \ 2 gives one slot more than the number of pairs.
            ' CoeffDerating passes two strings, so 2 \ 2 = 1 and the array holds commands 0 and 1.
            Me._commandCollection = New System.Data.OleDb.OleDbCommand(Me._queries.Length \ 2) {}
            Dim table As TTable = New TTable()
            Dim names As New List(Of String)
            For Each column As Global.System.Data.DataColumn In table.Columns
                names.Add(column.ColumnName)
            Next
            ' Command 0 names every TTable column explicitly and takes no parameter, so FillBy(0,
            ' ...) needs no values.
            Me._commandCollection(0) = Me.NewCommand("SELECT " & String.Join(", ", names.ToArray()) & " FROM " & table.TableName)
            For i As Integer = 1 To Me._commandCollection.Length - 1
                ' For i = 1 the text is element 0 and the column name is element 1. String.Format
                ' puts the table name in place of {0}, so any literal brace in a query text must
                ' be doubled.
                Me._commandCollection(i) = Me.NewCommand(String.Format(Me._queries(2 * i - 2), table.TableName))
                ' The name must be a column of TTable. Otherwise Columns returns Nothing and the
                ' next line throws.
                Dim column As Global.System.Data.DataColumn = table.Columns(Me._queries(2 * i - 1))
                Me._commandCollection(i).Parameters.Add(Me.NewParameter(column.ColumnName, column, Global.System.Data.DataRowVersion.Current, False))
            Next
        End Sub

        ''' <summary>Fills dataTable by command index (0: every row) with its parameter value (Nothing: DBNull).</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Function FillBy(ByVal index As Integer, ByVal dataTable As TTable, ByVal ParamArray values() As Object) As Integer
            ' The chosen command becomes the adapter's SelectCommand and stays there after the
            ' call returns.
            Me.Adapter.SelectCommand = Me.CommandCollection(index)
            ' Values bind by position. A parameter given no value keeps whatever value an earlier
            ' call set.
            Me.SetValues(Me.Adapter.SelectCommand, values)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' Returns the number of rows the fill added. The adapter opens a closed connection for
            ' the fill and closes it again itself.
            Return Me.Adapter.Fill(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Function GetDataBy(ByVal index As Integer, ByVal ParamArray values() As Object) As TTable
            ' A new table is already empty, so ClearBeforeFill makes no difference here.
            Dim dataTable As TTable = New TTable()
            Me.FillBy(index, dataTable, values)
            Return dataTable
        End Function

        ''' <summary>Runs a non-query command; opens the connection if needed and closes it only if it opened it.</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Function Execute(ByVal command As System.Data.OleDb.OleDbCommand, ByVal ParamArray values() As Object) As Integer
            Me.SetValues(command, values)
            ' Remembered so that a connection the caller already had open is left open afterwards.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' Tested with And because ConnectionState is a flags value.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Try
                Return command.ExecuteNonQuery()
            Finally
                ' This runs even when ExecuteNonQuery throws, so a connection opened here is never
                ' left open.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub SetValues(ByVal command As System.Data.OleDb.OleDbCommand, ByVal values() As Object)
            ' The loop runs over the values, not the parameters, so passing more values than the
            ' command has parameters throws on the indexer.
            For i As Integer = 0 To values.Length - 1
                ' Nothing becomes DBNull.Value, which OleDb needs for SQL NULL. An empty Nullable
                ' passed by a caller arrives here as Nothing once boxed.
                If (values(i) Is Nothing) Then
                    command.Parameters(i).Value = Global.System.DBNull.Value
                Else
                    command.Parameters(i).Value = values(i)
                End If
            Next
        End Sub
    End Class

End Namespace

Option Strict On
Option Explicit On

Namespace InstrProgramDataSetTableAdapters

    ''' <summary>
    ''' Data access for the CVmuModulo12 table over an OleDb connection. It holds one
    ''' OleDbDataAdapter for inserting, updating and deleting, and two select commands: one reads
    ''' every row and one reads the rows of a single IDGruppo. Every command uses positional "?"
    ''' placeholders, so the order of its Parameters collection must match the order of the
    ''' placeholders in its SQL text exactly. The parameter names are only labels. All commands are
    ''' built the first time they are used, not in the constructor. An instance keeps its parameter
    ''' values on shared command objects between calls, so calls on one instance must not overlap.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class CVmuModulo12TableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Built on the first read of Adapter. Its Insert, Update and Delete commands are fixed
        ''' once InitAdapter has run. SelectCommand is swapped by each Fill and GetData method.
        ''' </summary>
        Private WithEvents _adapter As System.Data.OleDb.OleDbDataAdapter

        ''' <summary>
        ''' Stays Nothing until the Connection getter first runs or a caller assigns a connection.
        ''' The getter then builds a closed connection from the application settings.
        ''' </summary>
        Private _connection As System.Data.OleDb.OleDbConnection

        ''' <summary>
        ''' Nothing unless a caller assigns one through Transaction. It is only stored here and
        ''' copied onto the commands. This class never commits it or rolls it back.
        ''' </summary>
        Private _transaction As System.Data.OleDb.OleDbTransaction

        ''' <summary>
        ''' Holds exactly two select commands. Index 0 reads the whole table and index 1 filters on
        ''' IDGruppo. The Fill and GetData methods refer to them by these fixed indexes, so new
        ''' queries must be appended, not inserted in between.
        ''' </summary>
        Private _commandCollection() As System.Data.OleDb.OleDbCommand

        ''' <summary>
        ''' When True, Fill and FillByIDGruppo empty the target table before loading. When False,
        ''' the fetched rows are loaded alongside whatever the table already holds.
        ''' </summary>
        Private _clearBeforeFill As Boolean

        ''' <summary>
        ''' Creates the adapter without building anything else: the connection, the data adapter and
        ''' the two select commands stay Nothing until a member first reads them. A new instance
        ''' therefore reads no settings and opens nothing until a Fill, GetData, Update, Insert or
        ''' Delete method runs or Connection is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            ' The base Component constructor runs before the flag is set. It plays no part in the
            ' data access that follows.
            MyBase.New()
            ' Set through the property, which only stores the value. With True, each Fill and
            ' FillByIDGruppo call starts from an empty table until a caller sets the flag to
            ' False.
            Me.ClearBeforeFill = True
        End Sub

        ''' <summary>
        ''' Every Fill, GetData, Update, Insert and Delete method reaches its command through this
        ''' property, so whichever of them runs first triggers InitAdapter. Being Protected Friend,
        ''' it also lets a subclass or code in the same assembly change the adapter's commands. The
        ''' fixed parameter positions used by the methods below depend on those commands.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Friend ReadOnly Property Adapter() As System.Data.OleDb.OleDbDataAdapter
            Get
                ' Nothing means InitAdapter has not yet run. After the first call, the same
                ' adapter and its three write commands are reused for the life of the instance, so
                ' parameter values set by one call are still on the commands when the next call
                ' starts.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                ' The one adapter all methods share. Its SelectCommand is whichever query the last
                ' Fill or GetData method chose.
                Return Me._adapter
            End Get
        End Property

        ''' <summary>
        ''' Hands out the one OleDb connection that all five commands share. The getter builds it
        ''' from the settings only when the field is Nothing. The setter stores a caller's
        ''' connection and then pushes it onto each command, building the commands first if they do
        ''' not exist yet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Property Connection() As System.Data.OleDb.OleDbConnection
            Get
                ' A field that is Nothing, whether never set or assigned Nothing by a caller,
                ' makes this read build a new default connection. A connection that already exists
                ' is returned as it is, open or closed.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                ' The returned object is the same one each command holds. A caller that opens it
                ' through this property changes the state that the Delete, Insert and Update
                ' methods see on entry, so those methods then leave it open.
                Return Me._connection
            End Get
            Set(ByVal value As System.Data.OleDb.OleDbConnection)
                ' The field must be assigned before Adapter or CommandCollection is touched.
                ' Touching either can run InitAdapter or InitCommandCollection, which read
                ' Me.Connection. With this order they pick up the new value instead of building a
                ' second default connection.
                Me._connection = value
                ' Each command holds its own connection reference. Without this reassignment,
                ' Insert, Update and Delete would keep running on the previous connection.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    ' If this read of Adapter is the one that runs InitAdapter, the command was
                    ' just built with the value stored above, and this line assigns the same
                    ' reference again.
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    ' InitAdapter always creates the DELETE command, so this test only matters if
                    ' code with access to Adapter has set the command to Nothing.
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    ' The UPDATE command is reassigned last of the three write commands. Once the
                    ' loop below has also run, all five commands share one connection.
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' The two select commands get the same connection. Otherwise Fill and GetData
                ' would read through the old one while writes go to the new one.
                Dim i As Integer = 0
                ' CommandCollection has two slots, so the loop runs with i = 0 and i = 1 and stops
                ' at 2. If this is the first read, InitCommandCollection builds both commands from
                ' the field set above before the loop begins.
                Do While (i < Me.CommandCollection.Length)
                    ' InitCommandCollection always fills both slots, so this test can only fail if
                    ' a subclass has cleared an entry through the Protected array.
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        ' The array is already typed as OleDbCommand, so the CType changes nothing
                        ' at run time.
                        CType(Me.CommandCollection(i), Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        ''' <summary>
        ''' Puts every command under a transaction the caller began. The setter stores the reference
        ''' and copies it onto both select commands and the three write commands. It never begins,
        ''' commits or rolls back anything, so the caller keeps that work and should hand in a
        ''' transaction that belongs to the connection the commands hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Property Transaction() As System.Data.OleDb.OleDbTransaction
            Get
                ' Returns the last value assigned, Nothing by default. It does not read the
                ' commands, so a transaction set directly on a command through Adapter is not
                ' reflected here.
                Return Me._transaction
            End Get
            Set(ByVal value As System.Data.OleDb.OleDbTransaction)
                ' The value is stored first, so the loop below and the adapter commands all read
                ' the same reference.
                Me._transaction = value
                ' If no Fill has run yet, this read of CommandCollection builds the two select
                ' commands first, so the transaction reaches them even before their first use.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    ' Both entries are always set by InitCommandCollection, so each element can be
                    ' assigned without a null test.
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' The delete, insert and update commands get the transaction too. This lets
                ' Update(dataTable) and the Insert, Update and Delete methods run inside it.
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    ' The Adapter getter builds the adapter when needed, so the first test in each
                    ' of these conditions is always True here. Assigning Nothing through this
                    ' property takes the transaction off every command again, and later calls then
                    ' run outside it.
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    ' The insert command serves both the Insert method and the added rows of
                    ' Update(dataTable), so both run inside the transaction once it is set here.
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    ' The update command is assigned last. After this, all five commands carry the
                    ' same transaction reference.
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        ''' <summary>
        ''' Returns the two select commands and builds them on the first read. The same array object
        ''' comes back every time. A subclass that changes a command or its parameters through it
        ''' changes what Fill, GetData and their filtered versions run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected ReadOnly Property CommandCollection() As System.Data.OleDb.OleDbCommand()
            Get
                ' The first read can come from any Fill or GetData method, or from the Connection
                ' or Transaction setters, which also walk this array.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        ''' <summary>
        ''' Fill and FillByIDGruppo read this on each call, so a change takes effect on their next
        ''' call. GetData and GetDataByIDGruppo never read it because they always fill a newly
        ''' created table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        ''' <summary>
        ''' Builds the data adapter once per instance: first the table mapping, then DELETE, INSERT
        ''' and UPDATE, each with its SQL text and its parameters in placeholder order. Each command
        ''' takes Me.Connection, so the first of those reads builds the default connection if none
        ''' was assigned. The direct Delete, Insert and Update methods write into these parameter
        ''' lists by index, so any change to a list here must be matched there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitAdapter()
            ' SelectCommand is left unset here. Each Fill and GetData method assigns one of the
            ' two select commands before it fills.
            Me._adapter = New System.Data.OleDb.OleDbDataAdapter()
            ' "Table" is the name DataAdapter gives the first result set of a select. Mapping it
            ' to CVmuModulo12 makes fetched rows land in that DataTable.
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "CVmuModulo12"
            ' Every column maps to a column of the same name. A column renamed in the database or
            ' in the DataSet needs its entry here changed, or its values will not be carried
            ' across.
            tableMapping.ColumnMappings.Add("ID", "ID")
            ' The order of these entries carries no meaning. Column mappings are matched by source
            ' column name, unlike the command parameters further down, which are matched by
            ' position.
            tableMapping.ColumnMappings.Add("IDGruppo", "IDGruppo")
            tableMapping.ColumnMappings.Add("m_ModuloPos", "m_ModuloPos")
            tableMapping.ColumnMappings.Add("m_ModuleType", "m_ModuleType")
            ' m_Base00 opens the run of base columns, m_Base00 through m_Base1F, the 32 entries
            ' that end the list.
            tableMapping.ColumnMappings.Add("m_Base00", "m_Base00")
            tableMapping.ColumnMappings.Add("m_Base01", "m_Base01")
            tableMapping.ColumnMappings.Add("m_Base02", "m_Base02")
            tableMapping.ColumnMappings.Add("m_Base03", "m_Base03")
            tableMapping.ColumnMappings.Add("m_Base04", "m_Base04")
            tableMapping.ColumnMappings.Add("m_Base05", "m_Base05")
            tableMapping.ColumnMappings.Add("m_Base06", "m_Base06")
            tableMapping.ColumnMappings.Add("m_Base07", "m_Base07")
            tableMapping.ColumnMappings.Add("m_Base08", "m_Base08")
            tableMapping.ColumnMappings.Add("m_Base09", "m_Base09")
            tableMapping.ColumnMappings.Add("m_Base0A", "m_Base0A")
            tableMapping.ColumnMappings.Add("m_Base0B", "m_Base0B")
            tableMapping.ColumnMappings.Add("m_Base0C", "m_Base0C")
            tableMapping.ColumnMappings.Add("m_Base0D", "m_Base0D")
            tableMapping.ColumnMappings.Add("m_Base0E", "m_Base0E")
            ' After m_Base0F the names continue with m_Base10 and run on to m_Base1F. The SQL
            ' texts list the columns in this same order, and that order fixes the column numbers
            ' used for the parameter positions.
            tableMapping.ColumnMappings.Add("m_Base0F", "m_Base0F")
            tableMapping.ColumnMappings.Add("m_Base10", "m_Base10")
            tableMapping.ColumnMappings.Add("m_Base11", "m_Base11")
            tableMapping.ColumnMappings.Add("m_Base12", "m_Base12")
            tableMapping.ColumnMappings.Add("m_Base13", "m_Base13")
            tableMapping.ColumnMappings.Add("m_Base14", "m_Base14")
            tableMapping.ColumnMappings.Add("m_Base15", "m_Base15")
            tableMapping.ColumnMappings.Add("m_Base16", "m_Base16")
            tableMapping.ColumnMappings.Add("m_Base17", "m_Base17")
            tableMapping.ColumnMappings.Add("m_Base18", "m_Base18")
            tableMapping.ColumnMappings.Add("m_Base19", "m_Base19")
            tableMapping.ColumnMappings.Add("m_Base1A", "m_Base1A")
            tableMapping.ColumnMappings.Add("m_Base1B", "m_Base1B")
            tableMapping.ColumnMappings.Add("m_Base1C", "m_Base1C")
            tableMapping.ColumnMappings.Add("m_Base1D", "m_Base1D")
            tableMapping.ColumnMappings.Add("m_Base1E", "m_Base1E")
            ' Last of 36 mappings: the ID, IDGruppo, the two module columns and 32 base columns.
            ' The first select command lists the same 36 names.
            tableMapping.ColumnMappings.Add("m_Base1F", "m_Base1F")
            ' The mapping must be registered before any Fill. Fill looks it up by the source name
            ' "Table".
            Me._adapter.TableMappings.Add(tableMapping)
            ' Used by Update(dataTable) for rows in the Deleted state, and directly by the Delete
            ' method.
            Me._adapter.DeleteCommand = New System.Data.OleDb.OleDbCommand()
            ' Reads the Connection property, not the field. If no connection was assigned yet,
            ' this is where the default one is built.
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' A row is deleted only when its ID matches and every other column still holds the
            ' value originally read. Each column test takes two placeholders. The first is a flag:
            ' when it is 1, a NULL in the column counts as a match. The second is the original
            ' value, compared with "=". The flag is needed because "column = NULL" is never true
            ' in SQL. Without it, a row whose original value was NULL could never be matched. The
            ' text holds 71 placeholders in this order: the ID, then one flag/value pair per
            ' column from IDGruppo to m_Base1F.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `CVmuModulo12` WHERE ((`ID` = ?) AND ((? = 1 AND `IDGruppo` IS NULL) OR (`IDGruppo` = ?)) AND ((? = 1 AND `m_ModuloPos` IS NULL) OR (`m_ModuloPos` = ?)) AND ((? = 1 AND `m_ModuleType` IS NULL) OR (`m_ModuleType` = ?)) AND ((? = 1 AND `m_Base00` IS NULL) OR (`m_Base00` = ?)) AND ((? = 1 AND `m_Base01` IS NULL) OR (`m_Base01` = ?)) AND ((? = 1 AND `m_Base02` IS NULL) OR (`m_Base02` = ?)) AND ((? = 1 AND `m_Base03` IS NULL) OR (`m_Base03` = ?)) AND ((? = 1 AND `m_Base04` IS NULL) OR (`m_Base04` = ?)) AND ((? = 1 AND `m_Base05` IS NULL) OR (`m_Base05` = ?)) AND ((? = 1 AND `m_Base06` IS NULL) OR (`m_Base06` = ?)) AND ((? = 1 AND `m_Base07` IS NULL) OR (`m_Base07` = ?)) AND ((? = 1 AND `m_Base08` IS NULL) OR (`m_Base08` = ?)) AND ((? = 1 AND `m_Base09` IS NULL) OR (`m_Base09` = ?)) AND ((? = 1 AND `m_Base0A` IS NULL) OR (`m_Base0A` = ?)) AND ((? = 1 AND `m_Base0B` IS NULL) OR (`m_Base0B` = ?)) AND ((? = 1 AND `m_Base0C` IS NULL) OR (`m_Base0C` = ?)) AND ((? = 1 AND `m_Base0D` IS NULL) OR (`m_Base0D` = ?)) AND ((? = 1 AND `m_Base0E` IS NULL) OR (`m_Base0E` = ?)) AND ((? = 1 AND `m_Base0F` IS NULL) OR (`m_Base0F` = ?)) AND ((? = 1 AND `m_Base10` IS NULL) OR (`m_Base10` = ?)) AND ((? = 1 AND `m_Base11` IS NULL) OR (`m_Base11` = ?)) AND ((? = 1 AND `m_Base12` IS NULL) OR (`m_Base12` = ?)) AND ((? = 1 AND `m_Base13` IS NULL) OR (`m_Base13` = ?)) AND ((? = 1 AND `m_Base14` IS NULL) OR (`m_Base14` = ?)) AND ((? = 1 AND `m_Base15` IS NULL) OR (`m_Base15` = ?)) AND ((? = 1 AND `m_Base16` IS NULL) OR (`m_Base16` = ?)) AND ((? = 1 AND `m_Base17` IS NULL) OR (`m_Base17` = ?)) AND ((? = 1 AND `m_Base18` IS NULL) OR (`m_Base18` = ?)) AND ((? = 1 AND `m_Base19` IS NULL) OR (`m_Base19` = ?)) AND ((? = 1 AND `m_Base1A` IS NULL) OR (`m_Base1A` = ?)) AND ((? = 1 AND `m_Base1B` IS NULL) OR (`m_Base1B` = ?)) AND ((? = 1 AND `m_Base1C` IS NULL) OR (`m_Base1C` = ?)) AND ((? = 1 AND `m_Base1D` IS NULL) OR (`m_Base1D` = ?)) AND ((? = 1 AND `m_Base1E` IS NULL) OR (`m_Base1E` = ?)) AND ((? = 1 AND `m_Base1F` IS NULL) OR (`m_Base1F` = ?)))"
            ' CommandType.Text makes the provider run the string as it stands, binding each "?"
            ' from the Parameters collection in order.
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            ' Parameter 0 carries the ID as originally read. It has no null flag because the ID is
            ' compared with a plain "=".
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, false, Nothing))
            ' The True argument is SourceColumnNullMapping. When Update(dataTable) runs, the
            ' adapter itself sets this parameter to 1 if the row's original IDGruppo is null, and
            ' to 0 otherwise. The flag parameters are typed Integer because they carry only that 0
            ' or 1.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_IDGruppo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "IDGruppo", System.Data.DataRowVersion.Original, true, Nothing))
            ' IDGruppo is the only column besides the ID that is sent as Integer. The module
            ' position, module type and all 32 base columns go as SmallInt.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IDGruppo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "IDGruppo", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_ModuloPos is column 1, so its flag sits at 2 × 1 + 1 = 3.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_ModuloPos", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_ModuloPos", System.Data.DataRowVersion.Original, true, Nothing))
            ' SmallInt is 16 bits, which matches the Short arguments of Delete, Insert and Update.
            ' Values therefore stay between -32768 and 32767.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_ModuloPos", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_ModuloPos", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_ModuleType is column 2, with its flag at 5 and its original value at 6.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_ModuleType", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_ModuleType", System.Data.DataRowVersion.Original, true, Nothing))
            ' The original value of a module column is SmallInt, so the Delete method passes it as
            ' a Short, while IDGruppo at position 2 was an Integer.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_ModuleType", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_ModuleType", System.Data.DataRowVersion.Original, false, Nothing))
            ' The first base column is the fourth column after the ID. Counting IDGruppo as 0, its
            ' flag sits at position 2 × 3 + 1 = 7 and its value at 8.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base00", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base00", System.Data.DataRowVersion.Original, true, Nothing))
            ' Position 8. It reads the Original version of the row, so a value edited in the
            ' DataTable after loading is still compared against what was first read.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base00", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base00", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base01 is column 4, so its flag is at 9 and its original value at 10.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base01", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base01", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base01", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base01", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base02, column 5: positions 11 and 12.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base02", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base02", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base02", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base02", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base03, column 6: positions 13 and 14.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base03", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base03", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base03", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base03", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base04, column 7: positions 15 and 16.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base04", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base04", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base04", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base04", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base05, column 8: positions 17 and 18. For a row loaded with m_Base05 = 7,
            ' Update(dataTable) sends 0 at 17 and 7 at 18.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base05", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base05", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base05", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base05", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base06, column 9: positions 19 and 20.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base06", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base06", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base06", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base06", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base07, column 10: positions 21 and 22.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base07", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base07", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base07", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base07", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base08, column 11: positions 23 and 24.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base08", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base08", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base08", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base08", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base09, column 12: positions 25 and 26.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base09", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base09", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base09", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base09", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base0A, column 13: positions 27 and 28. In the listing it directly follows
            ' m_Base09.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base0A", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0A", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base0A", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0A", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base0B, column 14: positions 29 and 30.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base0B", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0B", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base0B", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0B", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base0C, column 15: positions 31 and 32.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base0C", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0C", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base0C", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0C", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base0D, column 16: positions 33 and 34.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base0D", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0D", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base0D", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0D", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base0E, column 17: positions 35 and 36.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base0E", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0E", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base0E", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0E", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base0F, column 18: positions 37 and 38.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base0F", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0F", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base0F", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0F", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base10, column 19: positions 39 and 40.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base10", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base10", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base10", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base10", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base11, column 20: positions 41 and 42.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base11", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base11", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base11", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base12, column 21: positions 43 and 44.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base12", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base12", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base12", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base12", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base13, column 22: positions 45 and 46.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base13", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base13", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base13", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base13", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base14, column 23: positions 47 and 48.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base14", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base14", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base14", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base14", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base15, column 24: positions 49 and 50.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base15", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base15", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base15", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base15", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base16, column 25: positions 51 and 52.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base16", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base16", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base16", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base16", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base17, column 26: positions 53 and 54.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base17", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base17", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base17", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base17", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base18, column 27: positions 55 and 56.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base18", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base18", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base18", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base18", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base19, column 28: positions 57 and 58.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base19", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base19", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base19", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base19", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base1A, column 29: positions 59 and 60.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base1A", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1A", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base1A", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1A", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base1B, column 30: positions 61 and 62.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base1B", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1B", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base1B", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1B", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base1C, column 31: positions 63 and 64.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base1C", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1C", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base1C", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1C", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base1D, column 32: positions 65 and 66.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base1D", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1D", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base1D", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1D", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base1E, column 33: positions 67 and 68.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base1E", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1E", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base1E", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1E", System.Data.DataRowVersion.Original, false, Nothing))
            ' Like each IsNull_ parameter, this one is set by the adapter from the row's original
            ' value during Update(dataTable), while the Delete method sets it by hand.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base1F", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1F", System.Data.DataRowVersion.Original, true, Nothing))
            ' The last pair, m_Base1F, is column 34. Its flag sits at 69 and its value at 70, for
            ' 71 parameters in all, which matches the placeholder count in the DELETE text.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base1F", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1F", System.Data.DataRowVersion.Original, false, Nothing))
            ' Used by Update(dataTable) for rows in the Added state, and directly by the Insert
            ' method.
            Me._adapter.InsertCommand = New System.Data.OleDb.OleDbCommand()
            ' A second read of Me.Connection. It returns the object the DELETE command already
            ' holds, so both commands share one connection.
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The ID column is not in the list, so this command never sets it. The 35 placeholders
            ' follow the column order IDGruppo, m_ModuloPos, m_ModuleType, then m_Base00 to
            ' m_Base1F.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `CVmuModulo12` (`IDGruppo`, `m_ModuloPos`, `m_ModuleType`, `m_Base00`, `m_Base01`, `m_Base02`, `m_Base03`, `m_Base04`, `m_Base05`, `m_Base06`, `m_Base07`, `m_Base08`, `m_Base09`, `m_Base0A`, `m_Base0B`, `m_Base0C`, `m_Base0D`, `m_Base0E`, `m_Base0F`, `m_Base10`, `m_Base11`, `m_Base12`, `m_Base13`, `m_Base14`, `m_Base15`, `m_Base16`, `m_Base17`, `m_Base18`, `m_Base19`, `m_Base1A`, `m_Base1B`, `m_Base1C`, `m_Base1D`, `m_Base1E`, `m_Base1F`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            ' DataRowVersion.Current sends the row's present value. SourceColumnNullMapping is
            ' False here because inserts need no null flag.
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IDGruppo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "IDGruppo", System.Data.DataRowVersion.Current, false, Nothing))
            ' Position 1, the second "?" in VALUES. Like every SmallInt parameter below, the value
            ' must fit in 16 bits.
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_ModuloPos", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_ModuloPos", System.Data.DataRowVersion.Current, false, Nothing))
            ' Position 2, m_ModuleType.
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_ModuleType", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_ModuleType", System.Data.DataRowVersion.Current, false, Nothing))
            ' Position 3, the first base column. Base column n, counting m_Base00 as 0, goes to
            ' position 3 + n, so m_Base1F, with n = 31, lands at 34.
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base00", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base00", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base01", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base01", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base02", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base02", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base03", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base03", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base04", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base04", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base05", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base05", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base06", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base06", System.Data.DataRowVersion.Current, false, Nothing))
            ' m_Base07 is base column 7, so it goes to position 3 + 7 = 10.
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base07", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base07", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base08", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base08", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base09", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base09", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base0A", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0A", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base0B", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0B", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base0C", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0C", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base0D", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0D", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base0E", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0E", System.Data.DataRowVersion.Current, false, Nothing))
            ' m_Base0F is base column 15 in list order, so it goes to position 3 + 15 = 18.
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base0F", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0F", System.Data.DataRowVersion.Current, false, Nothing))
            ' m_Base10 follows at 19.
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base10", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base10", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base11", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base12", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base12", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base13", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base13", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base14", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base14", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base15", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base15", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base16", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base16", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base17", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base17", System.Data.DataRowVersion.Current, false, Nothing))
            ' m_Base18 is base column 24 in list order, giving position 27.
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base18", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base18", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base19", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base19", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base1A", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1A", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base1B", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1B", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base1C", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1C", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base1D", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1D", System.Data.DataRowVersion.Current, false, Nothing))
            ' m_Base1E at 33, one before the last.
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base1E", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1E", System.Data.DataRowVersion.Current, false, Nothing))
            ' Position 34 is the last one and matches the 35th placeholder. A new column needs
            ' both a placeholder in the text and a parameter at the matching position.
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base1F", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1F", System.Data.DataRowVersion.Current, false, Nothing))
            ' Used by Update(dataTable) for rows in the Modified state, and directly by the Update
            ' overload that takes every column.
            Me._adapter.UpdateCommand = New System.Data.OleDb.OleDbCommand()
            ' The third read of Me.Connection. All three write commands now hold the same object.
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The SET part takes the 35 new values at positions 0 to 34. The WHERE part repeats
            ' the DELETE condition at positions 35 to 105. If another writer changed or removed
            ' the row after it was read, no row matches and nothing is written.
            Me._adapter.UpdateCommand.CommandText = "UPDATE `CVmuModulo12` SET `IDGruppo` = ?, `m_ModuloPos` = ?, `m_ModuleType` = ?, `m_Base00` = ?, `m_Base01` = ?, `m_Base02` = ?, `m_Base03` = ?, `m_Base04` = ?, `m_Base05` = ?, `m_Base06` = ?, `m_Base07` = ?, `m_Base08` = ?, `m_Base09` = ?, `m_Base0A` = ?, `m_Base0B` = ?, `m_Base0C` = ?, `m_Base0D` = ?, `m_Base0E` = ?, `m_Base0F` = ?, `m_Base10` = ?, `m_Base11` = ?, `m_Base12` = ?, `m_Base13` = ?, `m_Base14` = ?, `m_Base15` = ?, `m_Base16` = ?, `m_Base17` = ?, `m_Base18` = ?, `m_Base19` = ?, `m_Base1A` = ?, `m_Base1B` = ?, `m_Base1C` = ?, `m_Base1D` = ?, `m_Base1E` = ?, `m_Base1F` = ? WHERE ((`ID` = ?) AND ((? = 1 AND `IDGruppo` IS NULL) OR (`IDGruppo` = ?)) AND ((? = 1 AND `m_ModuloPos` IS NULL) OR (`m_ModuloPos` = ?)) AND ((? = 1 AND `m_ModuleType` IS NULL) OR (`m_ModuleType` = ?)) AND ((? = 1 AND `m_Base00` IS NULL) OR (`m_Base00` = ?)) AND ((? = 1 AND `m_Base01` IS NULL) OR (`m_Base01` = ?)) AND ((? = 1 AND `m_Base02` IS NULL) OR (`m_Base02` = ?)) AND ((? = 1 AND `m_Base03` IS NULL) OR (`m_Base03` = ?)) AND ((? = 1 AND `m_Base04` IS NULL) OR (`m_Base04` = ?)) AND ((? = 1 AND `m_Base05` IS NULL) OR (`m_Base05` = ?)) AND ((? = 1 AND `m_Base06` IS NULL) OR (`m_Base06` = ?)) AND ((? = 1 AND `m_Base07` IS NULL) OR (`m_Base07` = ?)) AND ((? = 1 AND `m_Base08` IS NULL) OR (`m_Base08` = ?)) AND ((? = 1 AND `m_Base09` IS NULL) OR (`m_Base09` = ?)) AND ((? = 1 AND `m_Base0A` IS NULL) OR (`m_Base0A` = ?)) AND ((? = 1 AND `m_Base0B` IS NULL) OR (`m_Base0B` = ?)) AND ((? = 1 AND `m_Base0C` IS NULL) OR (`m_Base0C` = ?)) AND ((? = 1 AND `m_Base0D` IS NULL) OR (`m_Base0D` = ?)) AND ((? = 1 AND `m_Base0E` IS NULL) OR (`m_Base0E` = ?)) AND ((? = 1 AND `m_Base0F` IS NULL) OR (`m_Base0F` = ?)) AND ((? = 1 AND `m_Base10` IS NULL) OR (`m_Base10` = ?)) AND ((? = 1 AND `m_Base11` IS NULL) OR (`m_Base11` = ?)) AND ((? = 1 AND `m_Base12` IS NULL) OR (`m_Base12` = ?)) AND ((? = 1 AND `m_Base13` IS NULL) OR (`m_Base13` = ?)) AND ((? = 1 AND `m_Base14` IS NULL) OR (`m_Base14` = ?)) AND ((? = 1 AND `m_Base15` IS NULL) OR (`m_Base15` = ?)) AND ((? = 1 AND `m_Base16` IS NULL) OR (`m_Base16` = ?)) AND ((? = 1 AND `m_Base17` IS NULL) OR (`m_Base17` = ?)) AND ((? = 1 AND `m_Base18` IS NULL) OR (`m_Base18` = ?)) AND ((? = 1 AND `m_Base19` IS NULL) OR (`m_Base19` = ?)) AND ((? = 1 AND `m_Base1A` IS NULL) OR (`m_Base1A` = ?)) AND ((? = 1 AND `m_Base1B` IS NULL) OR (`m_Base1B` = ?)) AND ((? = 1 AND `m_Base1C` IS NULL) OR (`m_Base1C` = ?)) AND ((? = 1 AND `m_Base1D` IS NULL) OR (`m_Base1D` = ?)) AND ((? = 1 AND `m_Base1E` IS NULL) OR (`m_Base1E` = ?)) AND ((? = 1 AND `m_Base1F` IS NULL) OR (`m_Base1F` = ?)))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            ' The SET parameters read the Current version of each column. The WHERE parameters
            ' further down read the Original version.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IDGruppo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "IDGruppo", System.Data.DataRowVersion.Current, false, Nothing))
            ' SET position 1. Positions 0 to 34 here follow the same column order as the INSERT
            ' parameters, so column k sits at position k in both commands.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_ModuloPos", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_ModuloPos", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_ModuleType", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_ModuleType", System.Data.DataRowVersion.Current, false, Nothing))
            ' m_Base00 at SET position 3.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base00", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base00", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base01", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base01", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base02", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base02", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base03", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base03", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base04", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base04", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base05", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base05", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base06", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base06", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base07", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base07", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base08", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base08", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base09", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base09", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base0A", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0A", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base0B", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0B", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base0C", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0C", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base0D", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0D", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base0E", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0E", System.Data.DataRowVersion.Current, false, Nothing))
            ' m_Base0F at SET position 18.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base0F", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0F", System.Data.DataRowVersion.Current, false, Nothing))
            ' m_Base10 at SET position 19.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base10", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base10", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base11", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base12", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base12", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base13", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base13", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base14", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base14", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base15", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base15", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base16", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base16", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base17", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base17", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base18", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base18", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base19", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base19", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base1A", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1A", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base1B", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1B", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base1C", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1C", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base1D", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1D", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base1E", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1E", System.Data.DataRowVersion.Current, false, Nothing))
            ' m_Base1F at 34, the last SET placeholder. The WHERE part starts directly after it.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("m_Base1F", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1F", System.Data.DataRowVersion.Current, false, Nothing))
            ' Position 35 is the first WHERE placeholder and carries the ID as originally read.
            ' The SET list ahead of it is 35 entries long.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, false, Nothing))
            ' Null-flag pairs start at 36. Column k, counting IDGruppo as 0, has its flag at 36 +
            ' 2k and its original value at 37 + 2k.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_IDGruppo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "IDGruppo", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IDGruppo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "IDGruppo", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_ModuloPos, column 1: 36 + 2 = 38 for the flag and 39 for the value.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_ModuloPos", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_ModuloPos", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_ModuloPos", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_ModuloPos", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_ModuleType, column 2: positions 40 and 41.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_ModuleType", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_ModuleType", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_ModuleType", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_ModuleType", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base00, column 3: positions 42 and 43. Each WHERE pair sits 35 positions after the
            ' same pair in the DELETE command, because the SET list comes first: 7 + 35 = 42.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base00", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base00", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base00", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base00", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base01: positions 44 and 45.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base01", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base01", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base01", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base01", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base02: positions 46 and 47.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base02", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base02", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base02", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base02", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base03: positions 48 and 49.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base03", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base03", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base03", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base03", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base04: positions 50 and 51.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base04", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base04", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base04", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base04", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base05: positions 52 and 53.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base05", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base05", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base05", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base05", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base06: positions 54 and 55.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base06", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base06", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base06", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base06", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base07: positions 56 and 57.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base07", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base07", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base07", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base07", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base08: positions 58 and 59.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base08", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base08", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base08", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base08", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base09: positions 60 and 61.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base09", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base09", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base09", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base09", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base0A: positions 62 and 63.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base0A", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0A", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base0A", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0A", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base0B: positions 64 and 65.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base0B", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0B", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base0B", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0B", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base0C: positions 66 and 67.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base0C", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0C", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base0C", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0C", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base0D: positions 68 and 69.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base0D", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0D", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base0D", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0D", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base0E: positions 70 and 71.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base0E", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0E", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base0E", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0E", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base0F: positions 72 and 73.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base0F", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0F", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base0F", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base0F", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base10: positions 74 and 75.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base10", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base10", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base10", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base10", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base11: positions 76 and 77.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base11", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base11", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base11", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base12: positions 78 and 79.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base12", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base12", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base12", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base12", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base13: positions 80 and 81.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base13", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base13", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base13", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base13", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base14: positions 82 and 83.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base14", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base14", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base14", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base14", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base15: positions 84 and 85.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base15", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base15", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base15", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base15", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base16: positions 86 and 87.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base16", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base16", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base16", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base16", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base17: positions 88 and 89.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base17", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base17", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base17", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base17", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base18: positions 90 and 91.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base18", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base18", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base18", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base18", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base19: positions 92 and 93.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base19", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base19", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base19", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base19", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base1A: positions 94 and 95.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base1A", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1A", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base1A", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1A", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base1B: positions 96 and 97.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base1B", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1B", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base1B", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1B", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base1C: positions 98 and 99.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base1C", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1C", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base1C", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1C", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base1D: positions 100 and 101.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base1D", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1D", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base1D", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1D", System.Data.DataRowVersion.Original, false, Nothing))
            ' m_Base1E: positions 102 and 103.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base1E", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1E", System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base1E", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1E", System.Data.DataRowVersion.Original, false, Nothing))
            ' The final flag. During Update(dataTable) the adapter sets it to 1 only when the
            ' row's original m_Base1F is null.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_m_Base1F", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1F", System.Data.DataRowVersion.Original, true, Nothing))
            ' The last pair, m_Base1F with k = 34, sits at 104 and 105, for 106 parameters in all.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_m_Base1F", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m_Base1F", System.Data.DataRowVersion.Original, false, Nothing))
        End Sub

        ''' <summary>
        ''' Creates the default connection in the closed state. Nothing here opens it. Fill and the
        ''' adapter's Update open and close it around their own work, and the Delete, Insert and
        ''' Update methods open it themselves when it is not open.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitConnection()
            Me._connection = New System.Data.OleDb.OleDbConnection()
            ' The connection string comes only from the application settings entry
            ' InstrProgramConnectionString. To use another database, assign Connection before the
            ' first command runs.
            Me._connection.ConnectionString = My.MySettings.Default.InstrProgramConnectionString
        End Sub

        ''' <summary>
        ''' Builds the two select commands in a fresh two-slot array. Both take Me.Connection, so a
        ''' connection assigned earlier is used here too. Slot 0 has no parameters. Slot 1 has the
        ''' single IDGruppo parameter that FillByIDGruppo and GetDataByIDGruppo set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitCommandCollection()
            ' The bound (1) is the upper index, so the array has two slots, 0 and 1.
            Me._commandCollection = New System.Data.OleDb.OleDbCommand(1) {}
            ' Slot 0, used by Fill and GetData.
            Me._commandCollection(0) = New System.Data.OleDb.OleDbCommand()
            ' The same connection object as the write commands, whether it was built from settings
            ' or assigned by a caller.
            Me._commandCollection(0).Connection = Me.Connection
            ' Selects every mapped column by name, so the fetched columns match the table mapping
            ' one for one.
            Me._commandCollection(0).CommandText = "SELECT ID, IDGruppo, m_ModuloPos, m_ModuleType, m_Base00, m_Base01, m_Base02, m_Base03, m_Base04, m_Base05, m_Base06, m_Base07, m_Base08, m_Base09, m_Base0A, m_Base0B, m_Base0C, m_Base0D, m_Base0E, m_Base0F, m_Base10, m_Base11, m_Base12, m_Base13, m_Base14, m_Base15, m_Base16, m_Base17, m_Base18, m_Base19, m_Base1A, m_Base1B, m_Base1C, m_Base1D, m_Base1E, m_Base1F FROM CVmuModulo12"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            ' Slot 1, used by FillByIDGruppo and GetDataByIDGruppo.
            Me._commandCollection(1) = New System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' The asterisk returns whatever columns the table defines. The table mapping then
            ' matches them by name, so a column that has no mapping entry is not loaded into a
            ' typed column. ChrW(13) and ChrW(10) only add line breaks to the SQL text.
            Me._commandCollection(1).CommandText = "SELECT        CVmuModulo12.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            CVmuModulo12" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (IDGruppo = ?)"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            ' The only placeholder in this query, so the Fill and GetData methods set it as
            ' Parameters(0).
            Me._commandCollection(1).Parameters.Add(New System.Data.OleDb.OleDbParameter("IDGruppo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "IDGruppo", System.Data.DataRowVersion.Current, false, Nothing))
        End Sub

        ''' <summary>
        ''' Loads every row of the database table into the caller's typed table and returns the
        ''' fetched row count. The adapter opens the connection if it is closed and closes it again
        ''' afterwards. A connection that is already open is left open.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(ByVal dataTable As InstrProgramDataSet.CVmuModulo12DataTable) As Integer
            ' The adapter serves both queries, so the select command is set on every call.
            ' Otherwise a previous FillByIDGruppo would leave its command in place.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With ClearBeforeFill True, rows the caller added or edited in this table and had not
            ' yet saved are dropped.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The count is the number of rows added to or refreshed in dataTable by this call, not
            ' the table's total after the call.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            ' 0 when the database table holds no rows.
            Return returnValue
        End Function

        ''' <summary>
        ''' Returns a new typed table holding every row of the database table. Unlike Fill, it hands
        ''' back the table instead of a count, and no table the caller already holds is touched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overloads Overridable Function GetData() As InstrProgramDataSet.CVmuModulo12DataTable
            ' Same command choice as Fill. The select command must be set again because the
            ' filtered variants replace it.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As InstrProgramDataSet.CVmuModulo12DataTable = New InstrProgramDataSet.CVmuModulo12DataTable()
            ' The table is new and empty, so ClearBeforeFill plays no part and the row count is
            ' not needed.
            Me.Adapter.Fill(dataTable)
            ' An empty database table gives an empty table, not Nothing.
            Return dataTable
        End Function

        ''' <summary>
        ''' Loads the rows of one group into the caller's table and returns how many were fetched.
        ''' The group value is written to the shared parameter of the second select command before
        ''' filling, and it stays there after the call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overloads Overridable Function FillByIDGruppo(ByVal dataTable As InstrProgramDataSet.CVmuModulo12DataTable, ByVal IDGruppo As Global.System.Nullable(Of Integer)) As Integer
            ' This must come before the parameter is set, because the lines below write to
            ' whatever SelectCommand currently holds.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' A group value is sent as an Integer, matching the parameter type declared in
            ' InitCommandCollection.
            If (IDGruppo.HasValue = true) Then
                ' IDGruppo.Value is already an Integer, so the CType only makes the type explicit.
                ' A value of 4 makes the query match the rows whose IDGruppo is 4.
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(IDGruppo.Value,Integer)
            Else
                ' Nothing becomes DBNull. "IDGruppo = NULL" is never true in SQL, so this call
                ' loads no rows, including rows whose IDGruppo is itself NULL.
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' The parameter is set before the table is cleared. With ClearBeforeFill True,
            ' dataTable ends up holding only the selected group's rows.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The same adapter Fill as in Fill. The connection is opened and closed around it when
            ' it starts closed.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' Returns a new table with only one group's rows. Passing Nothing returns an empty table,
        ''' for the same reason as in FillByIDGruppo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetDataByIDGruppo(ByVal IDGruppo As Global.System.Nullable(Of Integer)) As InstrProgramDataSet.CVmuModulo12DataTable
            ' The parameter is written on the shared command and stays there after the call.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (IDGruppo.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(IDGruppo.Value,Integer)
            Else
                ' DBNull makes the WHERE comparison unknown for every row, so the returned table
                ' is empty.
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As InstrProgramDataSet.CVmuModulo12DataTable = New InstrProgramDataSet.CVmuModulo12DataTable()
            Me.Adapter.Fill(dataTable)
            ' The new table is returned even when it is empty.
            Return dataTable
        End Function

        ''' <summary>
        ''' Writes every pending change in the table back to the database: added rows through
        ''' INSERT, modified rows through UPDATE and deleted rows through DELETE. It returns the
        ''' number of rows written. The adapter fills the positional values from each parameter's
        ''' source column and row version, so nothing here sets them by hand.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataTable As InstrProgramDataSet.CVmuModulo12DataTable) As Integer
            ' If a DELETE or UPDATE matches no row because the original values differ,
            ' DbDataAdapter raises a DBConcurrencyException by default. Rows written before that
            ' point stay written unless the caller rolls back a transaction set through
            ' Transaction. The INSERT returns no rows or output values, so an added row's ID in
            ' the table is not refreshed from the database.
            Return Me.Adapter.Update(dataTable)
        End Function

        ''' <summary>
        ''' Writes only the CVmuModulo12 table of the given DataSet. Other tables in it are not
        ''' written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataSet As InstrProgramDataSet) As Integer
            ' Passes the name as the source table. It has no entry in TableMappings, so the
            ' adapter falls through to the DataSet table of the same name.
            Return Me.Adapter.Update(dataSet, "CVmuModulo12")
        End Function

        ''' <summary>
        ''' Writes one row by the rules of Update(dataTable). Its RowState chooses INSERT, UPDATE or
        ''' DELETE, and an Unchanged row sends nothing and gives 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in a one-element array. The row must belong to a CVmuModulo12
            ' table so that its columns match the parameter source columns.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        ''' <summary>
        ''' Writes each row according to its RowState, in array order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' The rows can come from any table whose column names match, but only their states and
            ' values are used. An empty array sends nothing and returns 0.
            Return Me.Adapter.Update(dataRows)
        End Function

        ''' <summary>
        ''' Deletes one row by its ID and its 35 original column values, and returns how many rows
        ''' the DELETE removed. A Nothing argument matches only a NULL in that column. The result is
        ''' 0 when the row is gone or any given value no longer matches. The method opens the shared
        ''' connection itself when needed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True)> _
        Public Overloads Overridable Function Delete( _
                    ByVal Original_ID As Integer,  _
                    ByVal Original_IDGruppo As Global.System.Nullable(Of Integer),  _
                    ByVal Original_m_ModuloPos As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_ModuleType As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base00 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base01 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base02 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base03 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base04 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base05 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base06 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base07 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base08 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base09 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base0A As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base0B As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base0C As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base0D As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base0E As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base0F As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base10 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base11 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base12 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base13 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base14 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base15 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base16 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base17 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base18 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base19 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base1A As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base1B As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base1C As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base1D As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base1E As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base1F As Global.System.Nullable(Of Short)) As Integer
            ' Position 0 has no flag, so the ID must always be given.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ID,Integer)
            ' Each nullable argument fills one flag/value pair. A column with value k, counting
            ' IDGruppo as 0, uses positions 2k + 1 and 2k + 2.
            If (Original_IDGruppo.HasValue = true) Then
                ' Flag 0 switches off the IS NULL branch, so the column must equal the value at
                ' the next position.
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                ' Example: Original_IDGruppo = 4 puts flag 0 at position 1 and 4 at position 2, so
                ' that clause holds only where IDGruppo is 4.
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_IDGruppo.Value,Integer)
            Else
                ' Flag 1 with a DBNull value leaves only the IS NULL branch able to match. A row
                ' whose column now holds any value is therefore not deleted.
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            ' m_ModuloPos is column 1, so it uses positions 3 and 4.
            If (Original_m_ModuloPos.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_m_ModuloPos.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            ' m_ModuleType is column 2, so it uses positions 5 and 6.
            If (Original_m_ModuleType.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_m_ModuleType.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            ' m_Base00 is column 3, so it uses positions 7 and 8. Each following base column moves
            ' both positions up by two.
            If (Original_m_Base00.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_m_Base00.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            ' m_Base01 is column 4 and uses positions 9 and 10. Example: Original_m_Base01 = 300
            ' sends 0 at 9 and 300 at 10.
            If (Original_m_Base01.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_m_Base01.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            ' m_Base02 uses positions 11 and 12.
            If (Original_m_Base02.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_m_Base02.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            ' m_Base03 uses positions 13 and 14.
            If (Original_m_Base03.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_m_Base03.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            ' m_Base04 uses positions 15 and 16.
            If (Original_m_Base04.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_m_Base04.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            ' m_Base05 uses positions 17 and 18. Passing Nothing sends 1 and DBNull, so the row is
            ' removed only if its m_Base05 is NULL.
            If (Original_m_Base05.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_m_Base05.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            ' m_Base06 uses positions 19 and 20.
            If (Original_m_Base06.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_m_Base06.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            ' m_Base07 uses positions 21 and 22.
            If (Original_m_Base07.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_m_Base07.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            ' m_Base08 uses positions 23 and 24.
            If (Original_m_Base08.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_m_Base08.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            ' m_Base09 uses positions 25 and 26.
            If (Original_m_Base09.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_m_Base09.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            ' m_Base0A uses positions 27 and 28.
            If (Original_m_Base0A.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_m_Base0A.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            ' m_Base0B uses positions 29 and 30.
            If (Original_m_Base0B.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_m_Base0B.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            ' m_Base0C uses positions 31 and 32.
            If (Original_m_Base0C.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_m_Base0C.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            ' m_Base0D uses positions 33 and 34.
            If (Original_m_Base0D.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_m_Base0D.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            ' m_Base0E uses positions 35 and 36. In the DELETE command these two form a flag/value
            ' pair, while in the UPDATE command position 35 holds the original ID instead.
            If (Original_m_Base0E.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_m_Base0E.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            ' m_Base0F is column 18, so it uses positions 37 and 38. m_Base10 follows at 39 and
            ' 40.
            If (Original_m_Base0F.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_m_Base0F.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            ' Throughout the DELETE list, the flag sits at the odd position and the value at the
            ' even one. Swapping the two lines of a pair would send 0 or 1 as the compared value.
            If (Original_m_Base10.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_m_Base10.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            ' m_Base11 uses positions 41 and 42.
            If (Original_m_Base11.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_m_Base11.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            ' m_Base12 uses positions 43 and 44.
            If (Original_m_Base12.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_m_Base12.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            ' m_Base13 uses positions 45 and 46.
            If (Original_m_Base13.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_m_Base13.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            ' m_Base14 uses positions 47 and 48.
            If (Original_m_Base14.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_m_Base14.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            ' m_Base15 uses positions 49 and 50.
            If (Original_m_Base15.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_m_Base15.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            ' m_Base16 uses positions 51 and 52.
            If (Original_m_Base16.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_m_Base16.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            ' m_Base17 uses positions 53 and 54.
            If (Original_m_Base17.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_m_Base17.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            ' m_Base18 uses positions 55 and 56.
            If (Original_m_Base18.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_m_Base18.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            ' m_Base19 uses positions 57 and 58.
            If (Original_m_Base19.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_m_Base19.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            ' m_Base1A uses positions 59 and 60.
            If (Original_m_Base1A.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_m_Base1A.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            ' m_Base1B uses positions 61 and 62.
            If (Original_m_Base1B.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_m_Base1B.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            ' m_Base1C uses positions 63 and 64.
            If (Original_m_Base1C.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_m_Base1C.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            ' m_Base1D uses positions 65 and 66.
            If (Original_m_Base1D.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_m_Base1D.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            ' m_Base1E uses positions 67 and 68.
            If (Original_m_Base1E.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_m_Base1E.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            ' m_Base1F is column 34, so it uses positions 69 and 70, the last ones in the DELETE
            ' text.
            If (Original_m_Base1F.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_m_Base1F.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            ' The state is captured before the connection is touched. The Finally block then knows
            ' whether this call opened it.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' ConnectionState is a flags enumeration, so only the Open bit is tested. Any state
            ' without that bit leads to Open being called.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' Open runs before the Try. If it throws, for example because the database named
                ' in the connection string cannot be reached, the Finally block never runs and
                ' nothing is left to close.
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                ' The result is the count of rows the DELETE removed.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                ' Because Return sits inside the Try, the Finally block still runs before the
                ' count reaches the caller.
                Return returnValue
            Finally
                ' The connection is closed only if it was closed on entry, even when
                ' ExecuteNonQuery throws. A connection the caller opened, for example to hold a
                ' transaction, stays open.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    ' Reached only when the connection was Closed on entry, which means this call
                    ' opened it and now closes it.
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function

        ''' <summary>
        ''' Adds one row from 35 nullable values and returns the count the INSERT reports. The ID is
        ''' not among the arguments, and the method gives no way to read the new ID back. A Nothing
        ''' argument stores NULL in that column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overloads Overridable Function Insert(ByVal IDGruppo As Global.System.Nullable(Of Integer), ByVal m_ModuloPos As Global.System.Nullable(Of Short), ByVal m_ModuleType As Global.System.Nullable(Of Short), ByVal m_Base00 As Global.System.Nullable(Of Short), ByVal m_Base01 As Global.System.Nullable(Of Short), ByVal m_Base02 As Global.System.Nullable(Of Short), ByVal m_Base03 As Global.System.Nullable(Of Short), ByVal m_Base04 As Global.System.Nullable(Of Short), ByVal m_Base05 As Global.System.Nullable(Of Short), ByVal m_Base06 As Global.System.Nullable(Of Short), ByVal m_Base07 As Global.System.Nullable(Of Short), ByVal m_Base08 As Global.System.Nullable(Of Short), ByVal m_Base09 As Global.System.Nullable(Of Short), ByVal m_Base0A As Global.System.Nullable(Of Short), ByVal m_Base0B As Global.System.Nullable(Of Short), ByVal m_Base0C As Global.System.Nullable(Of Short), ByVal m_Base0D As Global.System.Nullable(Of Short), ByVal m_Base0E As Global.System.Nullable(Of Short), ByVal m_Base0F As Global.System.Nullable(Of Short), ByVal m_Base10 As Global.System.Nullable(Of Short), ByVal m_Base11 As Global.System.Nullable(Of Short), ByVal m_Base12 As Global.System.Nullable(Of Short), ByVal m_Base13 As Global.System.Nullable(Of Short), ByVal m_Base14 As Global.System.Nullable(Of Short), ByVal m_Base15 As Global.System.Nullable(Of Short), ByVal m_Base16 As Global.System.Nullable(Of Short), ByVal m_Base17 As Global.System.Nullable(Of Short), ByVal m_Base18 As Global.System.Nullable(Of Short), ByVal m_Base19 As Global.System.Nullable(Of Short), ByVal m_Base1A As Global.System.Nullable(Of Short), ByVal m_Base1B As Global.System.Nullable(Of Short), ByVal m_Base1C As Global.System.Nullable(Of Short), ByVal m_Base1D As Global.System.Nullable(Of Short), ByVal m_Base1E As Global.System.Nullable(Of Short), ByVal m_Base1F As Global.System.Nullable(Of Short)) As Integer
            ' Argument order and positions are the same: the first argument goes to position 0,
            ' and the last, m_Base1F, to position 34.
            If (IDGruppo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(IDGruppo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' m_ModuloPos goes to position 1.
            If (m_ModuloPos.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(m_ModuloPos.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            ' m_ModuleType goes to position 2.
            If (m_ModuleType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(m_ModuleType.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            ' m_Base00 is the fourth column in the INSERT list, so it goes to position 3.
            If (m_Base00.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(m_Base00.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            ' m_Base01 goes to position 4. Each later base column moves up by one position, unlike
            ' Delete, where each pair moves up by two.
            If (m_Base01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(m_Base01.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            ' m_Base02 goes to position 5.
            If (m_Base02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(m_Base02.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            ' m_Base03 goes to position 6.
            If (m_Base03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(m_Base03.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            ' m_Base04 goes to position 7.
            If (m_Base04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(m_Base04.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            ' m_Base05 goes to position 8.
            If (m_Base05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(m_Base05.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            ' m_Base06 goes to position 9.
            If (m_Base06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(m_Base06.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            ' m_Base07 goes to position 10.
            If (m_Base07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(m_Base07.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            ' m_Base08 goes to position 11.
            If (m_Base08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(m_Base08.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            ' m_Base09 goes to position 12.
            If (m_Base09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(m_Base09.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            ' m_Base0A goes to position 13.
            If (m_Base0A.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(m_Base0A.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            ' m_Base0B goes to position 14.
            If (m_Base0B.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(m_Base0B.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            ' m_Base0C goes to position 15.
            If (m_Base0C.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(m_Base0C.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            ' m_Base0D goes to position 16.
            If (m_Base0D.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(m_Base0D.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            ' m_Base0E goes to position 17.
            If (m_Base0E.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(m_Base0E.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            ' m_Base0F goes to position 18.
            If (m_Base0F.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(m_Base0F.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            ' m_Base10 goes to position 19.
            If (m_Base10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(m_Base10.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            ' m_Base11 goes to position 20.
            If (m_Base11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(m_Base11.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            ' m_Base12 goes to position 21.
            If (m_Base12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(m_Base12.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            ' m_Base13 goes to position 22.
            If (m_Base13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(m_Base13.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            ' m_Base14 goes to position 23.
            If (m_Base14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(m_Base14.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            ' m_Base15 goes to position 24.
            If (m_Base15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(m_Base15.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            ' m_Base16 goes to position 25.
            If (m_Base16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(m_Base16.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            ' m_Base17 goes to position 26.
            If (m_Base17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(m_Base17.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            ' m_Base18 goes to position 27.
            If (m_Base18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(m_Base18.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            ' m_Base19 goes to position 28.
            If (m_Base19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(m_Base19.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            ' m_Base1A goes to position 29.
            If (m_Base1A.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(m_Base1A.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            ' m_Base1B goes to position 30.
            If (m_Base1B.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(m_Base1B.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            ' m_Base1C goes to position 31.
            If (m_Base1C.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(m_Base1C.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            ' m_Base1D goes to position 32.
            If (m_Base1D.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(m_Base1D.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            ' m_Base1E goes to position 33.
            If (m_Base1E.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(m_Base1E.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            ' Position 34 is the final placeholder of the VALUES list.
            If (m_Base1F.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(m_Base1F.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            ' The same open-if-needed and close-only-if-opened-here handling as in Delete applies.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' As in Delete, this Open sits outside the Try, so a failed open leaves nothing to
                ' close.
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' The count of rows the INSERT reports as written.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                ' Errors from ExecuteNonQuery, such as a value the database rejects, reach the
                ' caller only after the Finally block has run.
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function

        ''' <summary>
        ''' Writes 35 new values into the row whose ID and 35 original values all still match, and
        ''' returns how many rows changed. The new values take positions 0 to 34 and the original
        ''' values take the WHERE positions from 35 on. The ID itself is never changed. A result of
        ''' 0 means the row was deleted or changed since it was read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update( _
                    ByVal IDGruppo As Global.System.Nullable(Of Integer),  _
                    ByVal m_ModuloPos As Global.System.Nullable(Of Short),  _
                    ByVal m_ModuleType As Global.System.Nullable(Of Short),  _
                    ByVal m_Base00 As Global.System.Nullable(Of Short),  _
                    ByVal m_Base01 As Global.System.Nullable(Of Short),  _
                    ByVal m_Base02 As Global.System.Nullable(Of Short),  _
                    ByVal m_Base03 As Global.System.Nullable(Of Short),  _
                    ByVal m_Base04 As Global.System.Nullable(Of Short),  _
                    ByVal m_Base05 As Global.System.Nullable(Of Short),  _
                    ByVal m_Base06 As Global.System.Nullable(Of Short),  _
                    ByVal m_Base07 As Global.System.Nullable(Of Short),  _
                    ByVal m_Base08 As Global.System.Nullable(Of Short),  _
                    ByVal m_Base09 As Global.System.Nullable(Of Short),  _
                    ByVal m_Base0A As Global.System.Nullable(Of Short),  _
                    ByVal m_Base0B As Global.System.Nullable(Of Short),  _
                    ByVal m_Base0C As Global.System.Nullable(Of Short),  _
                    ByVal m_Base0D As Global.System.Nullable(Of Short),  _
                    ByVal m_Base0E As Global.System.Nullable(Of Short),  _
                    ByVal m_Base0F As Global.System.Nullable(Of Short),  _
                    ByVal m_Base10 As Global.System.Nullable(Of Short),  _
                    ByVal m_Base11 As Global.System.Nullable(Of Short),  _
                    ByVal m_Base12 As Global.System.Nullable(Of Short),  _
                    ByVal m_Base13 As Global.System.Nullable(Of Short),  _
                    ByVal m_Base14 As Global.System.Nullable(Of Short),  _
                    ByVal m_Base15 As Global.System.Nullable(Of Short),  _
                    ByVal m_Base16 As Global.System.Nullable(Of Short),  _
                    ByVal m_Base17 As Global.System.Nullable(Of Short),  _
                    ByVal m_Base18 As Global.System.Nullable(Of Short),  _
                    ByVal m_Base19 As Global.System.Nullable(Of Short),  _
                    ByVal m_Base1A As Global.System.Nullable(Of Short),  _
                    ByVal m_Base1B As Global.System.Nullable(Of Short),  _
                    ByVal m_Base1C As Global.System.Nullable(Of Short),  _
                    ByVal m_Base1D As Global.System.Nullable(Of Short),  _
                    ByVal m_Base1E As Global.System.Nullable(Of Short),  _
                    ByVal m_Base1F As Global.System.Nullable(Of Short),  _
                    ByVal Original_ID As Integer,  _
                    ByVal Original_IDGruppo As Global.System.Nullable(Of Integer),  _
                    ByVal Original_m_ModuloPos As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_ModuleType As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base00 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base01 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base02 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base03 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base04 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base05 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base06 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base07 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base08 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base09 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base0A As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base0B As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base0C As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base0D As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base0E As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base0F As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base10 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base11 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base12 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base13 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base14 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base15 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base16 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base17 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base18 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base19 As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base1A As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base1B As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base1C As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base1D As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base1E As Global.System.Nullable(Of Short),  _
                    ByVal Original_m_Base1F As Global.System.Nullable(Of Short)) As Integer
            ' New values fill positions 0 to 34 in SET order. Nothing writes NULL to the column.
            If (IDGruppo.HasValue = true) Then
                ' Example: IDGruppo = 5 with Original_IDGruppo = 4 moves the row from group 4 to
                ' group 5, provided the rest of the WHERE part still matches.
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(IDGruppo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' m_ModuloPos goes to SET position 1.
            If (m_ModuloPos.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(m_ModuloPos.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            ' m_ModuleType goes to SET position 2.
            If (m_ModuleType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(m_ModuleType.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            ' m_Base00 goes to SET position 3, the same position it has in Insert.
            If (m_Base00.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(m_Base00.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            ' m_Base01 goes to SET position 4.
            If (m_Base01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(m_Base01.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            ' m_Base02 goes to SET position 5.
            If (m_Base02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(m_Base02.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            ' m_Base03 goes to SET position 6.
            If (m_Base03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(m_Base03.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            ' m_Base04 goes to SET position 7.
            If (m_Base04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(m_Base04.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            ' m_Base05 goes to SET position 8.
            If (m_Base05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(m_Base05.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            ' m_Base06 goes to SET position 9.
            If (m_Base06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(m_Base06.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            ' m_Base07 goes to SET position 10.
            If (m_Base07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(m_Base07.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            ' m_Base08 goes to SET position 11.
            If (m_Base08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(m_Base08.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            ' m_Base09 goes to SET position 12.
            If (m_Base09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(m_Base09.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            ' m_Base0A goes to SET position 13.
            If (m_Base0A.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(m_Base0A.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            ' m_Base0B goes to SET position 14.
            If (m_Base0B.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(m_Base0B.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            ' m_Base0C goes to SET position 15.
            If (m_Base0C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(m_Base0C.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            ' m_Base0D goes to SET position 16.
            If (m_Base0D.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(m_Base0D.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            ' m_Base0E goes to SET position 17.
            If (m_Base0E.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(m_Base0E.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            ' m_Base0F goes to SET position 18.
            If (m_Base0F.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(m_Base0F.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            ' m_Base10 goes to SET position 19.
            If (m_Base10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(m_Base10.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            ' m_Base11 goes to SET position 20.
            If (m_Base11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(m_Base11.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            ' m_Base12 goes to SET position 21.
            If (m_Base12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(m_Base12.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            ' m_Base13 goes to SET position 22.
            If (m_Base13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(m_Base13.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            ' m_Base14 goes to SET position 23.
            If (m_Base14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(m_Base14.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            ' m_Base15 goes to SET position 24.
            If (m_Base15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(m_Base15.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            ' m_Base16 goes to SET position 25.
            If (m_Base16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(m_Base16.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            ' m_Base17 goes to SET position 26.
            If (m_Base17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(m_Base17.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            ' m_Base18 goes to SET position 27.
            If (m_Base18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(m_Base18.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            ' m_Base19 goes to SET position 28.
            If (m_Base19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(m_Base19.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            ' m_Base1A goes to SET position 29.
            If (m_Base1A.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(m_Base1A.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            ' m_Base1B goes to SET position 30.
            If (m_Base1B.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(m_Base1B.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            ' m_Base1C goes to SET position 31.
            If (m_Base1C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(m_Base1C.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            ' m_Base1D goes to SET position 32.
            If (m_Base1D.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(m_Base1D.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            ' m_Base1E goes to SET position 33.
            If (m_Base1E.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(m_Base1E.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            ' m_Base1F goes to SET position 34, the last new value before the WHERE part.
            If (m_Base1F.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(m_Base1F.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            ' Position 35 opens the WHERE part. It must hold the ID as read, not a new one,
            ' because the SET list does not include the ID.
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_ID,Integer)
            ' Original-value pairs start at 36. Column k, counting IDGruppo as 0, has its flag at
            ' 36 + 2k and its value at 37 + 2k.
            If (Original_IDGruppo.HasValue = true) Then
                ' Flag 0 at 36 requires the stored IDGruppo to equal the value sent at 37.
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_IDGruppo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            ' m_ModuloPos, column 1: flag at 38, value at 39.
            If (Original_m_ModuloPos.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_m_ModuloPos.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            ' m_ModuleType, column 2: flag at 40, value at 41.
            If (Original_m_ModuleType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_m_ModuleType.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            ' m_Base00 is column 3: 36 + 6 = 42 for the flag and 43 for the value.
            If (Original_m_Base00.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_m_Base00.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            ' m_Base01: flag at 44, value at 45.
            If (Original_m_Base01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_m_Base01.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            ' m_Base02: flag at 46, value at 47.
            If (Original_m_Base02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_m_Base02.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            ' m_Base03: flag at 48, value at 49.
            If (Original_m_Base03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_m_Base03.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            ' m_Base04: flag at 50, value at 51.
            If (Original_m_Base04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_m_Base04.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            ' m_Base05: flag at 52, value at 53.
            If (Original_m_Base05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_m_Base05.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            ' m_Base06: flag at 54, value at 55.
            If (Original_m_Base06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_m_Base06.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            ' m_Base07: flag at 56, value at 57.
            If (Original_m_Base07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_m_Base07.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            ' m_Base08: flag at 58, value at 59.
            If (Original_m_Base08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_m_Base08.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            ' m_Base09: flag at 60, value at 61.
            If (Original_m_Base09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_m_Base09.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            ' m_Base0A: flag at 62, value at 63.
            If (Original_m_Base0A.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_m_Base0A.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            ' m_Base0B: flag at 64, value at 65.
            If (Original_m_Base0B.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_m_Base0B.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            ' m_Base0C: flag at 66, value at 67.
            If (Original_m_Base0C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_m_Base0C.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            ' m_Base0D: flag at 68, value at 69.
            If (Original_m_Base0D.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_m_Base0D.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            ' m_Base0E: flag at 70, value at 71.
            If (Original_m_Base0E.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_m_Base0E.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            ' m_Base0F: flag at 72, value at 73.
            If (Original_m_Base0F.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_m_Base0F.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            ' m_Base10: flag at 74, value at 75.
            If (Original_m_Base10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_m_Base10.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            ' m_Base11: flag at 76, value at 77.
            If (Original_m_Base11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_m_Base11.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            ' m_Base12: flag at 78, value at 79.
            If (Original_m_Base12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_m_Base12.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            ' m_Base13: flag at 80, value at 81.
            If (Original_m_Base13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_m_Base13.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            ' m_Base14: flag at 82, value at 83.
            If (Original_m_Base14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_m_Base14.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            ' m_Base15: flag at 84, value at 85.
            If (Original_m_Base15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_m_Base15.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            ' m_Base16: flag at 86, value at 87.
            If (Original_m_Base16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_m_Base16.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            ' m_Base17: flag at 88, value at 89.
            If (Original_m_Base17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_m_Base17.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            ' m_Base18: flag at 90, value at 91.
            If (Original_m_Base18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_m_Base18.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            ' m_Base19: flag at 92, value at 93.
            If (Original_m_Base19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_m_Base19.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            ' m_Base1A: flag at 94, value at 95.
            If (Original_m_Base1A.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_m_Base1A.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            ' m_Base1B: flag at 96, value at 97.
            If (Original_m_Base1B.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_m_Base1B.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            ' m_Base1C: flag at 98, value at 99.
            If (Original_m_Base1C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_m_Base1C.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            ' m_Base1D: flag at 100, value at 101.
            If (Original_m_Base1D.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_m_Base1D.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            ' m_Base1E: flag at 102, value at 103.
            If (Original_m_Base1E.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_m_Base1E.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            ' m_Base1F is column 34: 36 + 68 = 104 and 105, the last of the 106 positions.
            If (Original_m_Base1F.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_m_Base1F.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            ' The same open-if-needed handling as in Delete applies. The state is read before any
            ' change so the Finally block can restore it.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' Like the Open in Delete, this runs before the Try, so a failed open leaves
                ' nothing to close.
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' The count of rows the UPDATE changed.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                ' The count is 0 when no row matched the WHERE part, and in that case no column
                ' was written.
                Return returnValue
            Finally
                ' The connection is closed only if this call opened it. A caller's open
                ' connection, and any transaction on it, stay usable afterwards.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class

End Namespace

Option Strict Off
Option Explicit On

'The head of CGruppoMasterDataTable (the rest is in InstrProgramDataSet.CGruppoMasterDataTable-CLinkAlarmDataTable.Designer.vb).
Partial Public Class InstrProgramDataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CGruppoMasterDataTable
        Inherits Global.System.Data.TypedTableBase(Of CGruppoMasterRow)
        
        ''' <summary>
        ''' The DataColumn fields below are only read in this code, each through the one property
        ''' named after it, so a property returns Nothing for as long as its field is unassigned.
        ''' </summary>
        Private columnIDGruppo As Global.System.Data.DataColumn
        
        Private columnIDImpianto As Global.System.Data.DataColumn
        
        Private columnm_NomeGruppo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Fifteen module columns follow, numbered 01 to 15 with a leading zero, each with its own
        ''' field and property. Nothing indexes them, so code that walks all the modules must name
        ''' each of the fifteen in turn.
        ''' </summary>
        Private columnm_Modulo01 As Global.System.Data.DataColumn
        
        Private columnm_Modulo02 As Global.System.Data.DataColumn
        
        Private columnm_Modulo03 As Global.System.Data.DataColumn
        
        Private columnm_Modulo04 As Global.System.Data.DataColumn
        
        Private columnm_Modulo05 As Global.System.Data.DataColumn
        
        Private columnm_Modulo06 As Global.System.Data.DataColumn
        
        Private columnm_Modulo07 As Global.System.Data.DataColumn
        
        Private columnm_Modulo08 As Global.System.Data.DataColumn
        
        Private columnm_Modulo09 As Global.System.Data.DataColumn
        
        Private columnm_Modulo10 As Global.System.Data.DataColumn
        
        Private columnm_Modulo11 As Global.System.Data.DataColumn
        
        Private columnm_Modulo12 As Global.System.Data.DataColumn
        
        Private columnm_Modulo13 As Global.System.Data.DataColumn
        
        Private columnm_Modulo14 As Global.System.Data.DataColumn
        
        Private columnm_Modulo15 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' From here on come the plant-type, communication, three network-address and telephone
        ''' columns. Like the others, each has one field and one matching property.
        ''' </summary>
        Private columnm_TipoImpianto As Global.System.Data.DataColumn
        
        Private columnm_TipoComunicazione As Global.System.Data.DataColumn
        
        Private columnm_NetworkAdd As Global.System.Data.DataColumn
        
        Private columnm_NextNetworkAdd As Global.System.Data.DataColumn
        
        Private columnm_StartNetworkAdd As Global.System.Data.DataColumn
        
        Private columnm_TelephoneNumber As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CGruppoMaster"
            ' BeginInit and EndInit put the table in its initialization state around InitClass and
            ' take it out again. InitClass must stay between them.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table's value
            ' differs from its DataSet's value. Settings that match the DataSet are left at this
            ' table's own defaults.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names as text. For example, "it-IT" on both
            ' sides counts as equal, so nothing is copied, while "it-IT" against "en-US" copies
            ' the table's Locale.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whatever their values, with no comparison
            ' against the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDGruppoColumn() As Global.System.Data.DataColumn
            Get
                ' All the column properties have this form: each returns its field with no check.
                ' The caller gets Nothing if the field was never set.
                Return Me.columnIDGruppo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDImpiantoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDImpianto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_NomeGruppoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_NomeGruppo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Modulo01Column() As Global.System.Data.DataColumn
            Get
                ' The module properties 01 to 15 all return their own fields. A typo that pairs a
                ' property with the wrong field would go unnoticed here, because every field has
                ' the same DataColumn type.
                Return Me.columnm_Modulo01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Modulo02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Modulo02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Modulo03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Modulo03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Modulo04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Modulo04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Modulo05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Modulo05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Modulo06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Modulo06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Modulo07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Modulo07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Modulo08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Modulo08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Modulo09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Modulo09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Modulo10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Modulo10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Modulo11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Modulo11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Modulo12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Modulo12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Modulo13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Modulo13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Modulo14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Modulo14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Modulo15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Modulo15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TipoImpiantoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TipoImpianto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TipoComunicazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TipoComunicazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_NetworkAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_NetworkAdd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_NextNetworkAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_NextNetworkAdd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_StartNetworkAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_StartNetworkAdd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TelephoneNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TelephoneNumber
            End Get
        End Property
        
        ''' <summary>
        ''' Count is hidden from the designer's property grid by Browsable(false). It gives the
        ''' current number of rows, which is 0 for an empty table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' This reads Rows.Count at each call, so the value follows rows as they are added
                ' or removed. Rows that are marked deleted but not yet removed are still counted.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' As the default property, it lets callers write table(i) instead of table.Item(i). For
        ''' example, with three rows, table(2) is the last row. Valid indexes run from 0 to Count -
        ''' 1, and anything outside that range makes the Rows lookup throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CGruppoMasterRow
            Get
                ' The cast throws an InvalidCastException if the collection holds a row that is
                ' not a CGruppoMasterRow.
                Return CType(Me.Rows(index),CGruppoMasterRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four row events come as a Changing/Changed pair and a Deleting/Deleted pair. All of
        ''' them share CGruppoMasterRowChangeEventHandler, so a handler receives the typed row
        ''' rather than a plain DataRow.
        ''' </summary>
        Public Event CGruppoMasterRowChanging As CGruppoMasterRowChangeEventHandler
        
        Public Event CGruppoMasterRowChanged As CGruppoMasterRowChangeEventHandler
        
        Public Event CGruppoMasterRowDeleting As CGruppoMasterRowChangeEventHandler
        
        Public Event CGruppoMasterRowDeleted As CGruppoMasterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddCGruppoMasterRow(ByVal row As CGruppoMasterRow)
            ' Rows.Add throws if the row already belongs to a table, this one included. It also
            ' throws if adding the row would break a constraint held by the table. The row should
            ' come from this table, so that its columns match this table's schema.
            Me.Rows.Add(row)
        End Sub
    End Class
End Class

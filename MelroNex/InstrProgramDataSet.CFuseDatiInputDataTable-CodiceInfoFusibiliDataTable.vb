' Holds two tables of the InstrProgramDataSet: a shared schema-building function on
' CFuseDatiInputDataTable and the whole typed CodiceInfoFusibiliDataTable with 22 columns. On
' construction the table creates its columns and key in InitClass. After cloning or
' deserialization, InitVars binds the column fields by name, so the typed column properties and
' the base Columns collection hold the same objects. Rows come from NewRow, which goes through
' NewRowFromBuilder to the typed row class. They enter the table through Rows.Add, whose change
' and delete notifications the OnRow overrides pass on as typed events. GetTypedTableSchema
' returns a wrapper type for XML serialization and adds the dataset's own schema to the caller's
' schema set only when an equal serialized copy is not already there.
Option Strict Off
Option Explicit On

Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CFuseDatiInputDataTable
        Inherits Global.System.Data.TypedTableBase(Of CFuseDatiInputRow)
        
        ''' <summary>
        ''' Builds a complex type for XML serialization. Its sequence allows any number of XML
        ''' Schema elements followed by one diffgram element, both validated laxly. Two fixed
        ''' attributes name the dataset namespace and the table type. It then checks the caller's
        ''' schema set: if a schema for the dataset's target namespace already serializes to the
        ''' same bytes, the type is returned and the set is left unchanged; otherwise the dataset
        ''' schema is added first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A fresh dataset is created only to read its Namespace and its serializable schema;
            ' its tables and rows play no part in the result.
            Dim ds As InstrProgramDataSet = New InstrProgramDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes this slot optional and unbounded,
            ' so a payload may carry zero or many inline schema elements.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with MaxOccurs left at its default of one means the diffgram element
            ' must appear, and only once, after any schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' A fixed value means a document claiming a different dataset namespace for this type
            ' will not match the schema.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CFuseDatiInputDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema, not the table type, is what goes into xs, so every table of the
            ' same dataset shares one registered schema.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs has nothing for this target namespace there is nothing to compare, and
            ' control drops straight to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds the dataset schema serialized once. Each candidate is rewritten
                    ' into s2 after SetLength(0) clears the previous candidate's bytes, so one
                    ' buffer serves the whole loop.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Different lengths reject a candidate at once, so the byte comparison
                        ' only runs on serializations of equal size.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together while the bytes read agree. For two
                            ' 3-byte serializations that agree throughout, three pairs are read
                            ' and s1 ends at Position 3, equal to its Length.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the type is returned
                            ' without adding a second copy of the schema to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit: the early Return
                    ' on a match, normal completion of the loop, or an exception from Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema exists for the namespace or no candidate matched. After this
            ' call, xs contains the dataset schema alongside whatever it held before.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CodiceInfoFusibiliDataTable
        Inherits Global.System.Data.TypedTableBase(Of CodiceInfoFusibiliRow)
        
        ''' <summary>
        ''' The IDFuse column is the table's primary key. It is auto-incremented and may not be null
        ''' (see InitClass). All column fields are assigned in InitClass and assigned again in
        ''' InitVars.
        ''' </summary>
        Private columnIDFuse As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The IDProduttoreFuse column is filled from the parent row's first column in the typed
        ''' AddCodiceInfoFusibiliRow overload, or left empty when no parent is given.
        ''' </summary>
        Private columnIDProduttoreFuse As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The m_FuseCode column holds String values limited to 50 characters by InitClass.
        ''' </summary>
        Private columnm_FuseCode As Global.System.Data.DataColumn
        
        Private columnm_Upmin As Global.System.Data.DataColumn
        
        Private columnm_In_Chosen As Global.System.Data.DataColumn
        
        Private columnm_WattLossDichiarati70x100InChosen As Global.System.Data.DataColumn
        
        Private columnm_WattLossDichiarati80x100InChosen As Global.System.Data.DataColumn
        
        Private columnm_WattLossDichiarati100x100InChosen As Global.System.Data.DataColumn
        
        Private columnm_WattLossMisurati70x100InChosen As Global.System.Data.DataColumn
        
        Private columnm_WattLossMisurati80x100InChosen As Global.System.Data.DataColumn
        
        Private columnm_WattLossMisurati100x100InChosen As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The m_SelezioneModoCalcolo column holds Integer values, unlike the Single columns around
        ''' it.
        ''' </summary>
        Private columnm_SelezioneModoCalcolo As Global.System.Data.DataColumn
        
        Private columnm_A2 As Global.System.Data.DataColumn
        
        Private columnm_Kzs As Global.System.Data.DataColumn
        
        Private columnm_A1_45_Gradi As Global.System.Data.DataColumn
        
        Private columnm_KA1_45_Gradi As Global.System.Data.DataColumn
        
        Private columnm_Krev As Global.System.Data.DataColumn
        
        Private columnm_Kuoc As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' m_Reserved1 is a String column limited to 50 characters. m_Reserved2 to m_Reserved4 are
        ''' Integer columns.
        ''' </summary>
        Private columnm_Reserved1 As Global.System.Data.DataColumn
        
        Private columnm_Reserved2 As Global.System.Data.DataColumn
        
        Private columnm_Reserved3 As Global.System.Data.DataColumn
        
        Private columnm_Reserved4 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name is set before BeginInit, then InitClass runs inside the BeginInit and
        ''' EndInit pair, so the columns and the constraint are all set up before initialization
        ''' ends.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CodiceInfoFusibili"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table without creating any columns.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
        ''' dataset's values, so equal values stay inherited. table.DataSet is read directly, so a
        ''' table with no dataset raises NullReferenceException here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared by their ToString names, so two distinct CultureInfo objects
            ' for the same culture count as equal and the Locale is left inherited.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data. So only InitVars
        ''' runs here, binding the fields by name; calling InitClass would try to add the same
        ''' columns a second time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the cached field. The field is Nothing only if neither
        ''' InitClass nor InitVars has set it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDFuseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDFuse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDProduttoreFuseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDProduttoreFuse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_FuseCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_FuseCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_UpminColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Upmin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_In_ChosenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_In_Chosen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_WattLossDichiarati70x100InChosenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_WattLossDichiarati70x100InChosen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_WattLossDichiarati80x100InChosenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_WattLossDichiarati80x100InChosen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_WattLossDichiarati100x100InChosenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_WattLossDichiarati100x100InChosen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_WattLossMisurati70x100InChosenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_WattLossMisurati70x100InChosen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_WattLossMisurati80x100InChosenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_WattLossMisurati80x100InChosen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_WattLossMisurati100x100InChosenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_WattLossMisurati100x100InChosen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_SelezioneModoCalcoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_SelezioneModoCalcolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_A2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_A2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_KzsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Kzs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_A1_45_GradiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_A1_45_Gradi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_KA1_45_GradiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_KA1_45_Gradi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_KrevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Krev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_KuocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Kuoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Reserved1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Reserved1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Reserved2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Reserved2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Reserved3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Reserved3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Reserved4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Reserved4
            End Get
        End Property
        
        ''' <summary>
        ''' Returns Rows.Count, which also counts rows marked Deleted but not yet accepted.
        ''' Browsable(false) keeps it out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position. The cast holds because NewRowFromBuilder creates every row as
        ''' CodiceInfoFusibiliRow. An index outside 0 to Count-1 raises the exception from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CodiceInfoFusibiliRow
            Get
                Return CType(Me.Rows(index),CodiceInfoFusibiliRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the OnRow overrides below, after the base DataTable
        ''' events, and only when a handler is attached.
        ''' </summary>
        Public Event CodiceInfoFusibiliRowChanging As CodiceInfoFusibiliRowChangeEventHandler
        
        Public Event CodiceInfoFusibiliRowChanged As CodiceInfoFusibiliRowChangeEventHandler
        
        Public Event CodiceInfoFusibiliRowDeleting As CodiceInfoFusibiliRowChangeEventHandler
        
        Public Event CodiceInfoFusibiliRowDeleted As CodiceInfoFusibiliRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that was already built, normally one from NewCodiceInfoFusibiliRow. Rows.Add
        ''' raises an exception if the row belongs to another table or breaks the IDFuse key
        ''' constraint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCodiceInfoFusibiliRow(ByVal row As CodiceInfoFusibiliRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from typed values in one call. IDFuse is taken from auto-increment, and
        ''' IDProduttoreFuse from the parent row if one is given. The other 20 arguments fill the
        ''' remaining columns in InitClass order. The new row is added and returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCodiceInfoFusibiliRow( _
                    ByVal parentProduttoriFusibiliRowByProduttoriFusibiliCodiceInfoFusibili1 As ProduttoriFusibiliRow,  _
                    ByVal m_FuseCode As String,  _
                    ByVal m_Upmin As Single,  _
                    ByVal m_In_Chosen As Single,  _
                    ByVal m_WattLossDichiarati70x100InChosen As Single,  _
                    ByVal m_WattLossDichiarati80x100InChosen As Single,  _
                    ByVal m_WattLossDichiarati100x100InChosen As Single,  _
                    ByVal m_WattLossMisurati70x100InChosen As Single,  _
                    ByVal m_WattLossMisurati80x100InChosen As Single,  _
                    ByVal m_WattLossMisurati100x100InChosen As Single,  _
                    ByVal m_SelezioneModoCalcolo As Integer,  _
                    ByVal m_A2 As Single,  _
                    ByVal m_Kzs As Single,  _
                    ByVal m_A1_45_Gradi As Single,  _
                    ByVal m_KA1_45_Gradi As Single,  _
                    ByVal m_Krev As Single,  _
                    ByVal m_Kuoc As Single,  _
                    ByVal m_Reserved1 As String,  _
                    ByVal m_Reserved2 As Integer,  _
                    ByVal m_Reserved3 As Integer,  _
                    ByVal m_Reserved4 As Integer) As CodiceInfoFusibiliRow
            Dim rowCodiceInfoFusibiliRow As CodiceInfoFusibiliRow = CType(Me.NewRow,CodiceInfoFusibiliRow)
            ' The 22 entries must follow the column order created in InitClass. If columns are
            ' reordered there without updating this array, values land in the wrong columns or
            ' fail conversion. Slots 0 and 1 start as Nothing for IDFuse and IDProduttoreFuse.
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, m_FuseCode, m_Upmin, m_In_Chosen, m_WattLossDichiarati70x100InChosen, m_WattLossDichiarati80x100InChosen, m_WattLossDichiarati100x100InChosen, m_WattLossMisurati70x100InChosen, m_WattLossMisurati80x100InChosen, m_WattLossMisurati100x100InChosen, m_SelezioneModoCalcolo, m_A2, m_Kzs, m_A1_45_Gradi, m_KA1_45_Gradi, m_Krev, m_Kuoc, m_Reserved1, m_Reserved2, m_Reserved3, m_Reserved4}
            ' With no parent, slot 1 stays Nothing and IDProduttoreFuse is left empty. With a
            ' parent whose first column holds 5, IDProduttoreFuse becomes 5.
            If (Not (parentProduttoriFusibiliRowByProduttoriFusibiliCodiceInfoFusibili1) Is Nothing) Then
                columnValuesArray(1) = parentProduttoriFusibiliRowByProduttoriFusibiliCodiceInfoFusibili1(0)
            End If
            ' Nothing entries in an ItemArray leave those columns at their current values, so
            ' IDFuse keeps the number NewRow already generated: -1 for the first row, -2 for the
            ' next. Values that cannot be converted to a column's type make this assignment throw
            ' before the row is added.
            rowCodiceInfoFusibiliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCodiceInfoFusibiliRow)
            Return rowCodiceInfoFusibiliRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches by the primary key that Constraint1 sets on IDFuse, and returns
        ''' Nothing when no row has that key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDFuse(ByVal IDFuse As Integer) As CodiceInfoFusibiliRow
            Return CType(Me.Rows.Find(New Object() {IDFuse}),CodiceInfoFusibiliRow)
        End Function
        
        ''' <summary>
        ''' The base Clone builds a copy of the schema through CreateInstance. InitVars then binds
        ''' this copy's fields to its own columns by name, so the clone's typed column properties
        ''' refer to columns in the clone's own collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CodiceInfoFusibiliDataTable = CType(MyBase.Clone,CodiceInfoFusibiliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base Clone and Copy produce this typed class instead of a plain DataTable,
        ''' which is what makes the cast in Clone succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CodiceInfoFusibiliDataTable
        End Function
        
        ''' <summary>
        ''' Looks each column up by name in the base collection. A name that is not present yields
        ''' Nothing for that field instead of an exception, so a renamed column shows up later as a
        ''' null column property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDFuse = MyBase.Columns("IDFuse")
            Me.columnIDProduttoreFuse = MyBase.Columns("IDProduttoreFuse")
            Me.columnm_FuseCode = MyBase.Columns("m_FuseCode")
            Me.columnm_Upmin = MyBase.Columns("m_Upmin")
            Me.columnm_In_Chosen = MyBase.Columns("m_In_Chosen")
            Me.columnm_WattLossDichiarati70x100InChosen = MyBase.Columns("m_WattLossDichiarati70x100InChosen")
            Me.columnm_WattLossDichiarati80x100InChosen = MyBase.Columns("m_WattLossDichiarati80x100InChosen")
            Me.columnm_WattLossDichiarati100x100InChosen = MyBase.Columns("m_WattLossDichiarati100x100InChosen")
            Me.columnm_WattLossMisurati70x100InChosen = MyBase.Columns("m_WattLossMisurati70x100InChosen")
            Me.columnm_WattLossMisurati80x100InChosen = MyBase.Columns("m_WattLossMisurati80x100InChosen")
            Me.columnm_WattLossMisurati100x100InChosen = MyBase.Columns("m_WattLossMisurati100x100InChosen")
            Me.columnm_SelezioneModoCalcolo = MyBase.Columns("m_SelezioneModoCalcolo")
            Me.columnm_A2 = MyBase.Columns("m_A2")
            Me.columnm_Kzs = MyBase.Columns("m_Kzs")
            Me.columnm_A1_45_Gradi = MyBase.Columns("m_A1_45_Gradi")
            Me.columnm_KA1_45_Gradi = MyBase.Columns("m_KA1_45_Gradi")
            Me.columnm_Krev = MyBase.Columns("m_Krev")
            Me.columnm_Kuoc = MyBase.Columns("m_Kuoc")
            Me.columnm_Reserved1 = MyBase.Columns("m_Reserved1")
            Me.columnm_Reserved2 = MyBase.Columns("m_Reserved2")
            Me.columnm_Reserved3 = MyBase.Columns("m_Reserved3")
            Me.columnm_Reserved4 = MyBase.Columns("m_Reserved4")
        End Sub
        
        ''' <summary>
        ''' Creates the columns in a fixed order that the typed AddCodiceInfoFusibiliRow array
        ''' depends on, then adds the key constraint and column limits. Only the constructor with no
        ''' arguments calls it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDFuse = New Global.System.Data.DataColumn("IDFuse", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDFuse)
            Me.columnIDProduttoreFuse = New Global.System.Data.DataColumn("IDProduttoreFuse", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDProduttoreFuse)
            Me.columnm_FuseCode = New Global.System.Data.DataColumn("m_FuseCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_FuseCode)
            Me.columnm_Upmin = New Global.System.Data.DataColumn("m_Upmin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Upmin)
            Me.columnm_In_Chosen = New Global.System.Data.DataColumn("m_In_Chosen", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_In_Chosen)
            Me.columnm_WattLossDichiarati70x100InChosen = New Global.System.Data.DataColumn("m_WattLossDichiarati70x100InChosen", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_WattLossDichiarati70x100InChosen)
            Me.columnm_WattLossDichiarati80x100InChosen = New Global.System.Data.DataColumn("m_WattLossDichiarati80x100InChosen", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_WattLossDichiarati80x100InChosen)
            Me.columnm_WattLossDichiarati100x100InChosen = New Global.System.Data.DataColumn("m_WattLossDichiarati100x100InChosen", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_WattLossDichiarati100x100InChosen)
            Me.columnm_WattLossMisurati70x100InChosen = New Global.System.Data.DataColumn("m_WattLossMisurati70x100InChosen", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_WattLossMisurati70x100InChosen)
            Me.columnm_WattLossMisurati80x100InChosen = New Global.System.Data.DataColumn("m_WattLossMisurati80x100InChosen", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_WattLossMisurati80x100InChosen)
            Me.columnm_WattLossMisurati100x100InChosen = New Global.System.Data.DataColumn("m_WattLossMisurati100x100InChosen", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_WattLossMisurati100x100InChosen)
            Me.columnm_SelezioneModoCalcolo = New Global.System.Data.DataColumn("m_SelezioneModoCalcolo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_SelezioneModoCalcolo)
            Me.columnm_A2 = New Global.System.Data.DataColumn("m_A2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_A2)
            Me.columnm_Kzs = New Global.System.Data.DataColumn("m_Kzs", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Kzs)
            Me.columnm_A1_45_Gradi = New Global.System.Data.DataColumn("m_A1_45_Gradi", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_A1_45_Gradi)
            Me.columnm_KA1_45_Gradi = New Global.System.Data.DataColumn("m_KA1_45_Gradi", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_KA1_45_Gradi)
            Me.columnm_Krev = New Global.System.Data.DataColumn("m_Krev", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Krev)
            Me.columnm_Kuoc = New Global.System.Data.DataColumn("m_Kuoc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Kuoc)
            Me.columnm_Reserved1 = New Global.System.Data.DataColumn("m_Reserved1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Reserved1)
            Me.columnm_Reserved2 = New Global.System.Data.DataColumn("m_Reserved2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Reserved2)
            Me.columnm_Reserved3 = New Global.System.Data.DataColumn("m_Reserved3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Reserved3)
            Me.columnm_Reserved4 = New Global.System.Data.DataColumn("m_Reserved4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Reserved4)
            ' The final true makes Constraint1 the primary key on IDFuse, which is what lets
            ' FindByIDFuse work through Rows.Find.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDFuse}, true))
            ' A seed and step of -1 number new rows -1, -2, -3 and so on. These stay apart from
            ' any zero or positive IDFuse values loaded into the same table.
            Me.columnIDFuse.AutoIncrement = true
            Me.columnIDFuse.AutoIncrementSeed = -1
            Me.columnIDFuse.AutoIncrementStep = -1
            ' A row whose IDFuse is null or repeats an existing value is refused with an exception
            ' when it is added.
            Me.columnIDFuse.AllowDBNull = false
            Me.columnIDFuse.Unique = true
            ' Assigning a string longer than 50 characters to m_FuseCode or m_Reserved1 raises an
            ' exception. No other column has a length limit set.
            Me.columnm_FuseCode.MaxLength = 50
            Me.columnm_Reserved1.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with default values, with IDFuse already taken from the
        ''' auto-increment sequence. The row joins the table only when it is passed to
        ''' AddCodiceInfoFusibiliRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCodiceInfoFusibiliRow() As CodiceInfoFusibiliRow
            Return CType(Me.NewRow,CodiceInfoFusibiliRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this, so every row in the table is a CodiceInfoFusibiliRow. This
        ''' is what the casts in Item and the event overrides rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CodiceInfoFusibiliRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type to use when it builds typed row arrays for this
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CodiceInfoFusibiliRow)
        End Function
        
        ''' <summary>
        ''' The base handlers run first. The typed event is then raised with the row cast to
        ''' CodiceInfoFusibiliRow and the same action, only when at least one handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CodiceInfoFusibiliRowChangedEvent) Is Nothing) Then
                RaiseEvent CodiceInfoFusibiliRowChanged(Me, New CodiceInfoFusibiliRowChangeEvent(CType(e.Row,CodiceInfoFusibiliRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change to a row is applied, base handlers first, then the typed
        ''' CodiceInfoFusibiliRowChanging event if it has handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CodiceInfoFusibiliRowChangingEvent) Is Nothing) Then
                RaiseEvent CodiceInfoFusibiliRowChanging(Me, New CodiceInfoFusibiliRowChangeEvent(CType(e.Row,CodiceInfoFusibiliRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after a row has been marked Deleted and passes the typed row to
        ''' CodiceInfoFusibiliRowDeleted handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CodiceInfoFusibiliRowDeletedEvent) Is Nothing) Then
                RaiseEvent CodiceInfoFusibiliRowDeleted(Me, New CodiceInfoFusibiliRowChangeEvent(CType(e.Row,CodiceInfoFusibiliRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a row is deleted and passes the typed row to CodiceInfoFusibiliRowDeleting
        ''' handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CodiceInfoFusibiliRowDeletingEvent) Is Nothing) Then
                RaiseEvent CodiceInfoFusibiliRowDeleting(Me, New CodiceInfoFusibiliRowChangeEvent(CType(e.Row,CodiceInfoFusibiliRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove acts as Delete followed by AcceptChanges: the row leaves the collection at
        ''' once, and no pending deletion is left to send to a data source.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCodiceInfoFusibiliRow(ByVal row As CodiceInfoFusibiliRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

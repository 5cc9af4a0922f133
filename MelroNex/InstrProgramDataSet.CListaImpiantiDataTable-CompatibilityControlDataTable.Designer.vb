Option Strict Off
Option Explicit On

Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CListaImpiantiDataTable
        Inherits Global.System.Data.TypedTableBase(Of CListaImpiantiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDImpiantoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDImpianto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_NomeImpiantoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_NomeImpianto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TipoImpiantoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TipoImpianto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CListaImpiantiRow
            Get
                Return CType(Me.Rows(index),CListaImpiantiRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCListaImpiantiRow(ByVal row As CListaImpiantiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCListaImpiantiRow(ByVal m_NomeImpianto As String, ByVal m_TipoImpianto As Short, ByVal Valore As Integer) As CListaImpiantiRow
            Dim rowCListaImpiantiRow As CListaImpiantiRow = CType(Me.NewRow,CListaImpiantiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, m_NomeImpianto, m_TipoImpianto, Valore}
            rowCListaImpiantiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCListaImpiantiRow)
            Return rowCListaImpiantiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDImpianto(ByVal IDImpianto As Integer) As CListaImpiantiRow
            Return CType(Me.Rows.Find(New Object() {IDImpianto}),CListaImpiantiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CListaImpiantiDataTable = CType(MyBase.Clone,CListaImpiantiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CListaImpiantiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDImpianto = MyBase.Columns("IDImpianto")
            Me.columnm_NomeImpianto = MyBase.Columns("m_NomeImpianto")
            Me.columnm_TipoImpianto = MyBase.Columns("m_TipoImpianto")
            Me.columnValore = MyBase.Columns("Valore")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDImpianto = New Global.System.Data.DataColumn("IDImpianto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDImpianto)
            Me.columnm_NomeImpianto = New Global.System.Data.DataColumn("m_NomeImpianto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_NomeImpianto)
            Me.columnm_TipoImpianto = New Global.System.Data.DataColumn("m_TipoImpianto", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TipoImpianto)
            Me.columnValore = New Global.System.Data.DataColumn("Valore", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValore)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDImpianto}, true))
            Me.columnIDImpianto.AutoIncrement = true
            Me.columnIDImpianto.AutoIncrementSeed = -1
            Me.columnIDImpianto.AutoIncrementStep = -1
            Me.columnIDImpianto.AllowDBNull = false
            Me.columnIDImpianto.Unique = true
            Me.columnm_NomeImpianto.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCListaImpiantiRow() As CListaImpiantiRow
            Return CType(Me.NewRow,CListaImpiantiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CListaImpiantiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CListaImpiantiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CListaImpiantiRowChanged(Me, New CListaImpiantiRowChangeEvent(CType(e.Row,CListaImpiantiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CListaImpiantiRowChanging(Me, New CListaImpiantiRowChangeEvent(CType(e.Row,CListaImpiantiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CListaImpiantiRowDeleted(Me, New CListaImpiantiRowChangeEvent(CType(e.Row,CListaImpiantiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CListaImpiantiRowDeleting(Me, New CListaImpiantiRowChangeEvent(CType(e.Row,CListaImpiantiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCListaImpiantiRow(ByVal row As CListaImpiantiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As InstrProgramDataSet = New InstrProgramDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CListaImpiantiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CompatibilityControlDataTable
        Inherits Global.System.Data.TypedTableBase(Of CompatibilityControlRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnm_VersionMyDB As Global.System.Data.DataColumn
        
        Private columnm_ValidVersionSW As Global.System.Data.DataColumn
        
        Private columnm_Reserved1 As Global.System.Data.DataColumn
        
        Private columnm_Reserved2 As Global.System.Data.DataColumn
        
        Private columnm_Reserved3 As Global.System.Data.DataColumn
        
        Private columnm_Reserved4 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CompatibilityControl"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_VersionMyDBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_VersionMyDB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_ValidVersionSWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_ValidVersionSW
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CompatibilityControlRow
            Get
                Return CType(Me.Rows(index),CompatibilityControlRow)
            End Get
        End Property
        
        Public Event CompatibilityControlRowChanging As CompatibilityControlRowChangeEventHandler
        
        Public Event CompatibilityControlRowChanged As CompatibilityControlRowChangeEventHandler
        
        Public Event CompatibilityControlRowDeleting As CompatibilityControlRowChangeEventHandler
        
        Public Event CompatibilityControlRowDeleted As CompatibilityControlRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCompatibilityControlRow(ByVal row As CompatibilityControlRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCompatibilityControlRow(ByVal m_VersionMyDB As Integer, ByVal m_ValidVersionSW As Integer, ByVal m_Reserved1 As String, ByVal m_Reserved2 As Integer, ByVal m_Reserved3 As Boolean, ByVal m_Reserved4 As Short) As CompatibilityControlRow
            Dim rowCompatibilityControlRow As CompatibilityControlRow = CType(Me.NewRow,CompatibilityControlRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, m_VersionMyDB, m_ValidVersionSW, m_Reserved1, m_Reserved2, m_Reserved3, m_Reserved4}
            rowCompatibilityControlRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCompatibilityControlRow)
            Return rowCompatibilityControlRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As CompatibilityControlRow
            Return CType(Me.Rows.Find(New Object() {ID}),CompatibilityControlRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CompatibilityControlDataTable = CType(MyBase.Clone,CompatibilityControlDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CompatibilityControlDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnm_VersionMyDB = MyBase.Columns("m_VersionMyDB")
            Me.columnm_ValidVersionSW = MyBase.Columns("m_ValidVersionSW")
            Me.columnm_Reserved1 = MyBase.Columns("m_Reserved1")
            Me.columnm_Reserved2 = MyBase.Columns("m_Reserved2")
            Me.columnm_Reserved3 = MyBase.Columns("m_Reserved3")
            Me.columnm_Reserved4 = MyBase.Columns("m_Reserved4")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnm_VersionMyDB = New Global.System.Data.DataColumn("m_VersionMyDB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_VersionMyDB)
            Me.columnm_ValidVersionSW = New Global.System.Data.DataColumn("m_ValidVersionSW", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_ValidVersionSW)
            Me.columnm_Reserved1 = New Global.System.Data.DataColumn("m_Reserved1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Reserved1)
            Me.columnm_Reserved2 = New Global.System.Data.DataColumn("m_Reserved2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Reserved2)
            Me.columnm_Reserved3 = New Global.System.Data.DataColumn("m_Reserved3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Reserved3)
            Me.columnm_Reserved4 = New Global.System.Data.DataColumn("m_Reserved4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Reserved4)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnm_Reserved1.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCompatibilityControlRow() As CompatibilityControlRow
            Return CType(Me.NewRow,CompatibilityControlRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CompatibilityControlRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CompatibilityControlRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CompatibilityControlRowChanged(Me, New CompatibilityControlRowChangeEvent(CType(e.Row,CompatibilityControlRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CompatibilityControlRowChanging(Me, New CompatibilityControlRowChangeEvent(CType(e.Row,CompatibilityControlRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CompatibilityControlRowDeleted(Me, New CompatibilityControlRowChangeEvent(CType(e.Row,CompatibilityControlRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CompatibilityControlRowDeleting(Me, New CompatibilityControlRowChangeEvent(CType(e.Row,CompatibilityControlRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCompatibilityControlRow(ByVal row As CompatibilityControlRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProduttoriFusibiliDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProduttoriFusibiliRow)
        
        Private columnIDProduttoreFuse As Global.System.Data.DataColumn
        
        Private columnNomeProduttore As Global.System.Data.DataColumn
        
        Private columnm_Reserved1 As Global.System.Data.DataColumn
        
        Private columnm_Reserved2 As Global.System.Data.DataColumn
        
        Private columnm_Reserved3 As Global.System.Data.DataColumn
        
        Private columnm_Reserved4 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ProduttoriFusibili"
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
        Public ReadOnly Property IDProduttoreFuseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDProduttoreFuse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomeProduttoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeProduttore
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProduttoriFusibiliRow
            Get
                Return CType(Me.Rows(index),ProduttoriFusibiliRow)
            End Get
        End Property
        
        Public Event ProduttoriFusibiliRowChanging As ProduttoriFusibiliRowChangeEventHandler
        
        Public Event ProduttoriFusibiliRowChanged As ProduttoriFusibiliRowChangeEventHandler
        
        Public Event ProduttoriFusibiliRowDeleting As ProduttoriFusibiliRowChangeEventHandler
        
        Public Event ProduttoriFusibiliRowDeleted As ProduttoriFusibiliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddProduttoriFusibiliRow(ByVal row As ProduttoriFusibiliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddProduttoriFusibiliRow(ByVal NomeProduttore As String, ByVal m_Reserved1 As String, ByVal m_Reserved2 As Integer, ByVal m_Reserved3 As Integer, ByVal m_Reserved4 As Integer) As ProduttoriFusibiliRow
            Dim rowProduttoriFusibiliRow As ProduttoriFusibiliRow = CType(Me.NewRow,ProduttoriFusibiliRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NomeProduttore, m_Reserved1, m_Reserved2, m_Reserved3, m_Reserved4}
            rowProduttoriFusibiliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProduttoriFusibiliRow)
            Return rowProduttoriFusibiliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDProduttoreFuse(ByVal IDProduttoreFuse As Integer) As ProduttoriFusibiliRow
            Return CType(Me.Rows.Find(New Object() {IDProduttoreFuse}),ProduttoriFusibiliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProduttoriFusibiliDataTable = CType(MyBase.Clone,ProduttoriFusibiliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProduttoriFusibiliDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDProduttoreFuse = MyBase.Columns("IDProduttoreFuse")
            Me.columnNomeProduttore = MyBase.Columns("NomeProduttore")
            Me.columnm_Reserved1 = MyBase.Columns("m_Reserved1")
            Me.columnm_Reserved2 = MyBase.Columns("m_Reserved2")
            Me.columnm_Reserved3 = MyBase.Columns("m_Reserved3")
            Me.columnm_Reserved4 = MyBase.Columns("m_Reserved4")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDProduttoreFuse = New Global.System.Data.DataColumn("IDProduttoreFuse", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDProduttoreFuse)
            Me.columnNomeProduttore = New Global.System.Data.DataColumn("NomeProduttore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeProduttore)
            Me.columnm_Reserved1 = New Global.System.Data.DataColumn("m_Reserved1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Reserved1)
            Me.columnm_Reserved2 = New Global.System.Data.DataColumn("m_Reserved2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Reserved2)
            Me.columnm_Reserved3 = New Global.System.Data.DataColumn("m_Reserved3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Reserved3)
            Me.columnm_Reserved4 = New Global.System.Data.DataColumn("m_Reserved4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Reserved4)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDProduttoreFuse}, true))
            Me.columnIDProduttoreFuse.AutoIncrement = true
            Me.columnIDProduttoreFuse.AutoIncrementSeed = -1
            Me.columnIDProduttoreFuse.AutoIncrementStep = -1
            Me.columnIDProduttoreFuse.AllowDBNull = false
            Me.columnIDProduttoreFuse.Unique = true
            Me.columnNomeProduttore.MaxLength = 50
            Me.columnm_Reserved1.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewProduttoriFusibiliRow() As ProduttoriFusibiliRow
            Return CType(Me.NewRow,ProduttoriFusibiliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProduttoriFusibiliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProduttoriFusibiliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProduttoriFusibiliRowChangedEvent) Is Nothing) Then
                RaiseEvent ProduttoriFusibiliRowChanged(Me, New ProduttoriFusibiliRowChangeEvent(CType(e.Row,ProduttoriFusibiliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProduttoriFusibiliRowChangingEvent) Is Nothing) Then
                RaiseEvent ProduttoriFusibiliRowChanging(Me, New ProduttoriFusibiliRowChangeEvent(CType(e.Row,ProduttoriFusibiliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProduttoriFusibiliRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProduttoriFusibiliRowDeleted(Me, New ProduttoriFusibiliRowChangeEvent(CType(e.Row,ProduttoriFusibiliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProduttoriFusibiliRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProduttoriFusibiliRowDeleting(Me, New ProduttoriFusibiliRowChangeEvent(CType(e.Row,ProduttoriFusibiliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveProduttoriFusibiliRow(ByVal row As ProduttoriFusibiliRow)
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
            attribute2.FixedValue = "ProduttoriFusibiliDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CoeffDeratingDataTable
        Inherits Global.System.Data.TypedTableBase(Of CoeffDeratingRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnIDFuse As Global.System.Data.DataColumn
        
        Private columnKth As Global.System.Data.DataColumn
        
        Private columnTfuse_CalcolataFrom As Global.System.Data.DataColumn
        
        Private columnTfuse_CalcolataTo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CoeffDerating"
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
        Public ReadOnly Property IDFuseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDFuse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tfuse_CalcolataFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTfuse_CalcolataFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tfuse_CalcolataToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTfuse_CalcolataTo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CoeffDeratingRow
            Get
                Return CType(Me.Rows(index),CoeffDeratingRow)
            End Get
        End Property
        
        Public Event CoeffDeratingRowChanging As CoeffDeratingRowChangeEventHandler
        
        Public Event CoeffDeratingRowChanged As CoeffDeratingRowChangeEventHandler
        
        Public Event CoeffDeratingRowDeleting As CoeffDeratingRowChangeEventHandler
        
        Public Event CoeffDeratingRowDeleted As CoeffDeratingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCoeffDeratingRow(ByVal row As CoeffDeratingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCoeffDeratingRow(ByVal parentCodiceInfoFusibiliRowByCodiceInfoFusibiliCoeffDerating1 As CodiceInfoFusibiliRow, ByVal Kth As Single, ByVal Tfuse_CalcolataFrom As Single, ByVal Tfuse_CalcolataTo As Single) As CoeffDeratingRow
            Dim rowCoeffDeratingRow As CoeffDeratingRow = CType(Me.NewRow,CoeffDeratingRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Kth, Tfuse_CalcolataFrom, Tfuse_CalcolataTo}
            If (Not (parentCodiceInfoFusibiliRowByCodiceInfoFusibiliCoeffDerating1) Is Nothing) Then
                columnValuesArray(1) = parentCodiceInfoFusibiliRowByCodiceInfoFusibiliCoeffDerating1(0)
            End If
            rowCoeffDeratingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCoeffDeratingRow)
            Return rowCoeffDeratingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As CoeffDeratingRow
            Return CType(Me.Rows.Find(New Object() {ID}),CoeffDeratingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CoeffDeratingDataTable = CType(MyBase.Clone,CoeffDeratingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CoeffDeratingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnIDFuse = MyBase.Columns("IDFuse")
            Me.columnKth = MyBase.Columns("Kth")
            Me.columnTfuse_CalcolataFrom = MyBase.Columns("Tfuse_CalcolataFrom")
            Me.columnTfuse_CalcolataTo = MyBase.Columns("Tfuse_CalcolataTo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnIDFuse = New Global.System.Data.DataColumn("IDFuse", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDFuse)
            Me.columnKth = New Global.System.Data.DataColumn("Kth", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKth)
            Me.columnTfuse_CalcolataFrom = New Global.System.Data.DataColumn("Tfuse_CalcolataFrom", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTfuse_CalcolataFrom)
            Me.columnTfuse_CalcolataTo = New Global.System.Data.DataColumn("Tfuse_CalcolataTo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTfuse_CalcolataTo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCoeffDeratingRow() As CoeffDeratingRow
            Return CType(Me.NewRow,CoeffDeratingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CoeffDeratingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CoeffDeratingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CoeffDeratingRowChangedEvent) Is Nothing) Then
                RaiseEvent CoeffDeratingRowChanged(Me, New CoeffDeratingRowChangeEvent(CType(e.Row,CoeffDeratingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CoeffDeratingRowChangingEvent) Is Nothing) Then
                RaiseEvent CoeffDeratingRowChanging(Me, New CoeffDeratingRowChangeEvent(CType(e.Row,CoeffDeratingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CoeffDeratingRowDeletedEvent) Is Nothing) Then
                RaiseEvent CoeffDeratingRowDeleted(Me, New CoeffDeratingRowChangeEvent(CType(e.Row,CoeffDeratingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CoeffDeratingRowDeletingEvent) Is Nothing) Then
                RaiseEvent CoeffDeratingRowDeleting(Me, New CoeffDeratingRowChangeEvent(CType(e.Row,CoeffDeratingRow), e.Action))
            End If
        End Sub
    End Class
    
End Class

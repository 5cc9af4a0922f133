Option Strict Off
Option Explicit On

Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CVmuMSMSModemDataTable
        Inherits Global.System.Data.TypedTableBase(Of CVmuMSMSModemRow)
        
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
            attribute2.FixedValue = "CVmuMSMSModemDataTable"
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
    Partial Public Class CVmuMTempParameterDataTable
        Inherits Global.System.Data.TypedTableBase(Of CVmuMTempParameterRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnIDGruppo As Global.System.Data.DataColumn
        
        Private columnm_ProbeTempType As Global.System.Data.DataColumn
        
        Private columnm_Ch1AlarmLink As Global.System.Data.DataColumn
        
        Private columnm_Ch1SetPoint1 As Global.System.Data.DataColumn
        
        Private columnm_Ch1SetPoint2 As Global.System.Data.DataColumn
        
        Private columnm_Ch1Delay As Global.System.Data.DataColumn
        
        Private columnm_Ch2AlarmLink As Global.System.Data.DataColumn
        
        Private columnm_Ch2SetPoint1 As Global.System.Data.DataColumn
        
        Private columnm_Ch2SetPoint2 As Global.System.Data.DataColumn
        
        Private columnm_Ch2Delay As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CVmuMTempParameter"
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
        Public ReadOnly Property IDGruppoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDGruppo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_ProbeTempTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_ProbeTempType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Ch1AlarmLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Ch1AlarmLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Ch1SetPoint1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Ch1SetPoint1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Ch1SetPoint2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Ch1SetPoint2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Ch1DelayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Ch1Delay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Ch2AlarmLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Ch2AlarmLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Ch2SetPoint1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Ch2SetPoint1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Ch2SetPoint2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Ch2SetPoint2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Ch2DelayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Ch2Delay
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CVmuMTempParameterRow
            Get
                Return CType(Me.Rows(index),CVmuMTempParameterRow)
            End Get
        End Property
        
        Public Event CVmuMTempParameterRowChanging As CVmuMTempParameterRowChangeEventHandler
        
        Public Event CVmuMTempParameterRowChanged As CVmuMTempParameterRowChangeEventHandler
        
        Public Event CVmuMTempParameterRowDeleting As CVmuMTempParameterRowChangeEventHandler
        
        Public Event CVmuMTempParameterRowDeleted As CVmuMTempParameterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCVmuMTempParameterRow(ByVal row As CVmuMTempParameterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCVmuMTempParameterRow(ByVal parentCGruppoMasterRowByCGruppoVMUCVmuMAlarmTemperatura As CGruppoMasterRow, ByVal m_ProbeTempType As Short, ByVal m_Ch1AlarmLink As Short, ByVal m_Ch1SetPoint1 As Short, ByVal m_Ch1SetPoint2 As Short, ByVal m_Ch1Delay As Short, ByVal m_Ch2AlarmLink As Short, ByVal m_Ch2SetPoint1 As Short, ByVal m_Ch2SetPoint2 As Short, ByVal m_Ch2Delay As Short) As CVmuMTempParameterRow
            Dim rowCVmuMTempParameterRow As CVmuMTempParameterRow = CType(Me.NewRow,CVmuMTempParameterRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, m_ProbeTempType, m_Ch1AlarmLink, m_Ch1SetPoint1, m_Ch1SetPoint2, m_Ch1Delay, m_Ch2AlarmLink, m_Ch2SetPoint1, m_Ch2SetPoint2, m_Ch2Delay}
            If (Not (parentCGruppoMasterRowByCGruppoVMUCVmuMAlarmTemperatura) Is Nothing) Then
                columnValuesArray(1) = parentCGruppoMasterRowByCGruppoVMUCVmuMAlarmTemperatura(0)
            End If
            rowCVmuMTempParameterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCVmuMTempParameterRow)
            Return rowCVmuMTempParameterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As CVmuMTempParameterRow
            Return CType(Me.Rows.Find(New Object() {ID}),CVmuMTempParameterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CVmuMTempParameterDataTable = CType(MyBase.Clone,CVmuMTempParameterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CVmuMTempParameterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnIDGruppo = MyBase.Columns("IDGruppo")
            Me.columnm_ProbeTempType = MyBase.Columns("m_ProbeTempType")
            Me.columnm_Ch1AlarmLink = MyBase.Columns("m_Ch1AlarmLink")
            Me.columnm_Ch1SetPoint1 = MyBase.Columns("m_Ch1SetPoint1")
            Me.columnm_Ch1SetPoint2 = MyBase.Columns("m_Ch1SetPoint2")
            Me.columnm_Ch1Delay = MyBase.Columns("m_Ch1Delay")
            Me.columnm_Ch2AlarmLink = MyBase.Columns("m_Ch2AlarmLink")
            Me.columnm_Ch2SetPoint1 = MyBase.Columns("m_Ch2SetPoint1")
            Me.columnm_Ch2SetPoint2 = MyBase.Columns("m_Ch2SetPoint2")
            Me.columnm_Ch2Delay = MyBase.Columns("m_Ch2Delay")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnIDGruppo = New Global.System.Data.DataColumn("IDGruppo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDGruppo)
            Me.columnm_ProbeTempType = New Global.System.Data.DataColumn("m_ProbeTempType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_ProbeTempType)
            Me.columnm_Ch1AlarmLink = New Global.System.Data.DataColumn("m_Ch1AlarmLink", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Ch1AlarmLink)
            Me.columnm_Ch1SetPoint1 = New Global.System.Data.DataColumn("m_Ch1SetPoint1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Ch1SetPoint1)
            Me.columnm_Ch1SetPoint2 = New Global.System.Data.DataColumn("m_Ch1SetPoint2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Ch1SetPoint2)
            Me.columnm_Ch1Delay = New Global.System.Data.DataColumn("m_Ch1Delay", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Ch1Delay)
            Me.columnm_Ch2AlarmLink = New Global.System.Data.DataColumn("m_Ch2AlarmLink", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Ch2AlarmLink)
            Me.columnm_Ch2SetPoint1 = New Global.System.Data.DataColumn("m_Ch2SetPoint1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Ch2SetPoint1)
            Me.columnm_Ch2SetPoint2 = New Global.System.Data.DataColumn("m_Ch2SetPoint2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Ch2SetPoint2)
            Me.columnm_Ch2Delay = New Global.System.Data.DataColumn("m_Ch2Delay", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Ch2Delay)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCVmuMTempParameterRow() As CVmuMTempParameterRow
            Return CType(Me.NewRow,CVmuMTempParameterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CVmuMTempParameterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CVmuMTempParameterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CVmuMTempParameterRowChangedEvent) Is Nothing) Then
                RaiseEvent CVmuMTempParameterRowChanged(Me, New CVmuMTempParameterRowChangeEvent(CType(e.Row,CVmuMTempParameterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CVmuMTempParameterRowChangingEvent) Is Nothing) Then
                RaiseEvent CVmuMTempParameterRowChanging(Me, New CVmuMTempParameterRowChangeEvent(CType(e.Row,CVmuMTempParameterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CVmuMTempParameterRowDeletedEvent) Is Nothing) Then
                RaiseEvent CVmuMTempParameterRowDeleted(Me, New CVmuMTempParameterRowChangeEvent(CType(e.Row,CVmuMTempParameterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CVmuMTempParameterRowDeletingEvent) Is Nothing) Then
                RaiseEvent CVmuMTempParameterRowDeleting(Me, New CVmuMTempParameterRowChangeEvent(CType(e.Row,CVmuMTempParameterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCVmuMTempParameterRow(ByVal row As CVmuMTempParameterRow)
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
            attribute2.FixedValue = "CVmuMTempParameterDataTable"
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
    Partial Public Class ListaImpiantiDataTable
        Inherits Global.System.Data.TypedTableBase(Of ListaImpiantiRow)
        
        Private columnm_NomeImpianto As Global.System.Data.DataColumn
        
        Private columnIDImpianto As Global.System.Data.DataColumn
        
        Private columnm_TipoImpianto As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListaImpianti"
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
        Public ReadOnly Property m_NomeImpiantoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_NomeImpianto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDImpiantoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDImpianto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TipoImpiantoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TipoImpianto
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ListaImpiantiRow
            Get
                Return CType(Me.Rows(index),ListaImpiantiRow)
            End Get
        End Property
        
        Public Event ListaImpiantiRowChanging As ListaImpiantiRowChangeEventHandler
        
        Public Event ListaImpiantiRowChanged As ListaImpiantiRowChangeEventHandler
        
        Public Event ListaImpiantiRowDeleting As ListaImpiantiRowChangeEventHandler
        
        Public Event ListaImpiantiRowDeleted As ListaImpiantiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddListaImpiantiRow(ByVal row As ListaImpiantiRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ListaImpiantiDataTable
        Inherits Global.System.Data.TypedTableBase(Of ListaImpiantiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddListaImpiantiRow(ByVal m_NomeImpianto As String, ByVal m_TipoImpianto As Short) As ListaImpiantiRow
            Dim rowListaImpiantiRow As ListaImpiantiRow = CType(Me.NewRow,ListaImpiantiRow)
            Dim columnValuesArray() As Object = New Object() {m_NomeImpianto, Nothing, m_TipoImpianto}
            rowListaImpiantiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListaImpiantiRow)
            Return rowListaImpiantiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDImpianto(ByVal IDImpianto As Integer) As ListaImpiantiRow
            Return CType(Me.Rows.Find(New Object() {IDImpianto}),ListaImpiantiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListaImpiantiDataTable = CType(MyBase.Clone,ListaImpiantiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListaImpiantiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnm_NomeImpianto = MyBase.Columns("m_NomeImpianto")
            Me.columnIDImpianto = MyBase.Columns("IDImpianto")
            Me.columnm_TipoImpianto = MyBase.Columns("m_TipoImpianto")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnm_NomeImpianto = New Global.System.Data.DataColumn("m_NomeImpianto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_NomeImpianto)
            Me.columnIDImpianto = New Global.System.Data.DataColumn("IDImpianto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDImpianto)
            Me.columnm_TipoImpianto = New Global.System.Data.DataColumn("m_TipoImpianto", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TipoImpianto)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDImpianto}, true))
            Me.columnm_NomeImpianto.MaxLength = 50
            Me.columnIDImpianto.AutoIncrement = true
            Me.columnIDImpianto.AutoIncrementSeed = -1
            Me.columnIDImpianto.AutoIncrementStep = -1
            Me.columnIDImpianto.AllowDBNull = false
            Me.columnIDImpianto.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewListaImpiantiRow() As ListaImpiantiRow
            Return CType(Me.NewRow,ListaImpiantiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListaImpiantiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListaImpiantiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ListaImpiantiRowChangedEvent) Is Nothing) Then
                RaiseEvent ListaImpiantiRowChanged(Me, New ListaImpiantiRowChangeEvent(CType(e.Row,ListaImpiantiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ListaImpiantiRowChangingEvent) Is Nothing) Then
                RaiseEvent ListaImpiantiRowChanging(Me, New ListaImpiantiRowChangeEvent(CType(e.Row,ListaImpiantiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ListaImpiantiRowDeletedEvent) Is Nothing) Then
                RaiseEvent ListaImpiantiRowDeleted(Me, New ListaImpiantiRowChangeEvent(CType(e.Row,ListaImpiantiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ListaImpiantiRowDeletingEvent) Is Nothing) Then
                RaiseEvent ListaImpiantiRowDeleting(Me, New ListaImpiantiRowChangeEvent(CType(e.Row,ListaImpiantiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveListaImpiantiRow(ByVal row As ListaImpiantiRow)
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
            attribute2.FixedValue = "ListaImpiantiDataTable"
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
    Public Class CInfoGruppoDataTable
        Inherits Global.System.Data.TypedTableBase(Of CInfoGruppoRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnIDImpianto As Global.System.Data.DataColumn
        
        Private columnIDGruppo As Global.System.Data.DataColumn
        
        Private columnm_DataCreazione As Global.System.Data.DataColumn
        
        Private columnm_DataVariazione As Global.System.Data.DataColumn
        
        Private columnm_DownloadToVMU As Global.System.Data.DataColumn
        
        Private columnm_Reserved1 As Global.System.Data.DataColumn
        
        Private columnm_Reserved2 As Global.System.Data.DataColumn
        
        Private columnm_Reserved3 As Global.System.Data.DataColumn
        
        Private columnm_Reserved4 As Global.System.Data.DataColumn
        
        Private columnm_Reserved5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CInfoGruppo"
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
        Public ReadOnly Property IDImpiantoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDImpianto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDGruppoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDGruppo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_DataCreazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DataCreazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_DataVariazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DataVariazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_DownloadToVMUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DownloadToVMU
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Reserved5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Reserved5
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CInfoGruppoRow
            Get
                Return CType(Me.Rows(index),CInfoGruppoRow)
            End Get
        End Property
        
        Public Event CInfoGruppoRowChanging As CInfoGruppoRowChangeEventHandler
        
        Public Event CInfoGruppoRowChanged As CInfoGruppoRowChangeEventHandler
        
        Public Event CInfoGruppoRowDeleting As CInfoGruppoRowChangeEventHandler
        
        Public Event CInfoGruppoRowDeleted As CInfoGruppoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCInfoGruppoRow(ByVal row As CInfoGruppoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCInfoGruppoRow(ByVal parentCListaImpiantiRowByCListaImpiantiCInfoGruppo As CListaImpiantiRow, ByVal parentCGruppoMasterRowByCGruppoMasterCInfoGruppo As CGruppoMasterRow, ByVal m_DataCreazione As String, ByVal m_DataVariazione As String, ByVal m_DownloadToVMU As Boolean, ByVal m_Reserved1 As String, ByVal m_Reserved2 As String, ByVal m_Reserved3 As Integer, ByVal m_Reserved4 As Integer, ByVal m_Reserved5 As Integer) As CInfoGruppoRow
            Dim rowCInfoGruppoRow As CInfoGruppoRow = CType(Me.NewRow,CInfoGruppoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, m_DataCreazione, m_DataVariazione, m_DownloadToVMU, m_Reserved1, m_Reserved2, m_Reserved3, m_Reserved4, m_Reserved5}
            If (Not (parentCListaImpiantiRowByCListaImpiantiCInfoGruppo) Is Nothing) Then
                columnValuesArray(1) = parentCListaImpiantiRowByCListaImpiantiCInfoGruppo(0)
            End If
            If (Not (parentCGruppoMasterRowByCGruppoMasterCInfoGruppo) Is Nothing) Then
                columnValuesArray(2) = parentCGruppoMasterRowByCGruppoMasterCInfoGruppo(0)
            End If
            rowCInfoGruppoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCInfoGruppoRow)
            Return rowCInfoGruppoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As CInfoGruppoRow
            Return CType(Me.Rows.Find(New Object() {ID}),CInfoGruppoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CInfoGruppoDataTable = CType(MyBase.Clone,CInfoGruppoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CInfoGruppoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnIDImpianto = MyBase.Columns("IDImpianto")
            Me.columnIDGruppo = MyBase.Columns("IDGruppo")
            Me.columnm_DataCreazione = MyBase.Columns("m_DataCreazione")
            Me.columnm_DataVariazione = MyBase.Columns("m_DataVariazione")
            Me.columnm_DownloadToVMU = MyBase.Columns("m_DownloadToVMU")
            Me.columnm_Reserved1 = MyBase.Columns("m_Reserved1")
            Me.columnm_Reserved2 = MyBase.Columns("m_Reserved2")
            Me.columnm_Reserved3 = MyBase.Columns("m_Reserved3")
            Me.columnm_Reserved4 = MyBase.Columns("m_Reserved4")
            Me.columnm_Reserved5 = MyBase.Columns("m_Reserved5")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnIDImpianto = New Global.System.Data.DataColumn("IDImpianto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDImpianto)
            Me.columnIDGruppo = New Global.System.Data.DataColumn("IDGruppo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDGruppo)
            Me.columnm_DataCreazione = New Global.System.Data.DataColumn("m_DataCreazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DataCreazione)
            Me.columnm_DataVariazione = New Global.System.Data.DataColumn("m_DataVariazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DataVariazione)
            Me.columnm_DownloadToVMU = New Global.System.Data.DataColumn("m_DownloadToVMU", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DownloadToVMU)
            Me.columnm_Reserved1 = New Global.System.Data.DataColumn("m_Reserved1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Reserved1)
            Me.columnm_Reserved2 = New Global.System.Data.DataColumn("m_Reserved2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Reserved2)
            Me.columnm_Reserved3 = New Global.System.Data.DataColumn("m_Reserved3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Reserved3)
            Me.columnm_Reserved4 = New Global.System.Data.DataColumn("m_Reserved4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Reserved4)
            Me.columnm_Reserved5 = New Global.System.Data.DataColumn("m_Reserved5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Reserved5)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnm_DataCreazione.MaxLength = 10
            Me.columnm_DataVariazione.MaxLength = 10
            Me.columnm_Reserved1.MaxLength = 50
            Me.columnm_Reserved2.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCInfoGruppoRow() As CInfoGruppoRow
            Return CType(Me.NewRow,CInfoGruppoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CInfoGruppoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CInfoGruppoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CInfoGruppoRowChangedEvent) Is Nothing) Then
                RaiseEvent CInfoGruppoRowChanged(Me, New CInfoGruppoRowChangeEvent(CType(e.Row,CInfoGruppoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CInfoGruppoRowChangingEvent) Is Nothing) Then
                RaiseEvent CInfoGruppoRowChanging(Me, New CInfoGruppoRowChangeEvent(CType(e.Row,CInfoGruppoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CInfoGruppoRowDeletedEvent) Is Nothing) Then
                RaiseEvent CInfoGruppoRowDeleted(Me, New CInfoGruppoRowChangeEvent(CType(e.Row,CInfoGruppoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CInfoGruppoRowDeletingEvent) Is Nothing) Then
                RaiseEvent CInfoGruppoRowDeleting(Me, New CInfoGruppoRowChangeEvent(CType(e.Row,CInfoGruppoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCInfoGruppoRow(ByVal row As CInfoGruppoRow)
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
            attribute2.FixedValue = "CInfoGruppoDataTable"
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
    
End Class

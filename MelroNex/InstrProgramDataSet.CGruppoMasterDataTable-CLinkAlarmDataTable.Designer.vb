Option Strict Off
Option Explicit On

Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CGruppoMasterDataTable
        Inherits Global.System.Data.TypedTableBase(Of CGruppoMasterRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function AddCGruppoMasterRow(ByVal parentCListaImpiantiRowByListaImpiantiCGruppoVMU As CListaImpiantiRow, ByVal m_NomeGruppo As String, ByVal m_Modulo01 As Short, ByVal m_Modulo02 As Short, ByVal m_Modulo03 As Short, ByVal m_Modulo04 As Short, ByVal m_Modulo05 As Short, ByVal m_Modulo06 As Short, ByVal m_Modulo07 As Short, ByVal m_Modulo08 As Short, ByVal m_Modulo09 As Short, ByVal m_Modulo10 As Short, ByVal m_Modulo11 As Short, ByVal m_Modulo12 As Short, ByVal m_Modulo13 As Short, ByVal m_Modulo14 As Short, ByVal m_Modulo15 As Short, ByVal m_TipoImpianto As Short, ByVal m_TipoComunicazione As Short, ByVal m_NetworkAdd As Short, ByVal m_NextNetworkAdd As Short, ByVal m_StartNetworkAdd As Short, ByVal m_TelephoneNumber As String) As CGruppoMasterRow
            Dim rowCGruppoMasterRow As CGruppoMasterRow = CType(Me.NewRow,CGruppoMasterRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, m_NomeGruppo, m_Modulo01, m_Modulo02, m_Modulo03, m_Modulo04, m_Modulo05, m_Modulo06, m_Modulo07, m_Modulo08, m_Modulo09, m_Modulo10, m_Modulo11, m_Modulo12, m_Modulo13, m_Modulo14, m_Modulo15, m_TipoImpianto, m_TipoComunicazione, m_NetworkAdd, m_NextNetworkAdd, m_StartNetworkAdd, m_TelephoneNumber}
            If (Not (parentCListaImpiantiRowByListaImpiantiCGruppoVMU) Is Nothing) Then
                columnValuesArray(1) = parentCListaImpiantiRowByListaImpiantiCGruppoVMU(0)
            End If
            rowCGruppoMasterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCGruppoMasterRow)
            Return rowCGruppoMasterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDGruppo(ByVal IDGruppo As Integer) As CGruppoMasterRow
            Return CType(Me.Rows.Find(New Object() {IDGruppo}),CGruppoMasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CGruppoMasterDataTable = CType(MyBase.Clone,CGruppoMasterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CGruppoMasterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDGruppo = MyBase.Columns("IDGruppo")
            Me.columnIDImpianto = MyBase.Columns("IDImpianto")
            Me.columnm_NomeGruppo = MyBase.Columns("m_NomeGruppo")
            Me.columnm_Modulo01 = MyBase.Columns("m_Modulo01")
            Me.columnm_Modulo02 = MyBase.Columns("m_Modulo02")
            Me.columnm_Modulo03 = MyBase.Columns("m_Modulo03")
            Me.columnm_Modulo04 = MyBase.Columns("m_Modulo04")
            Me.columnm_Modulo05 = MyBase.Columns("m_Modulo05")
            Me.columnm_Modulo06 = MyBase.Columns("m_Modulo06")
            Me.columnm_Modulo07 = MyBase.Columns("m_Modulo07")
            Me.columnm_Modulo08 = MyBase.Columns("m_Modulo08")
            Me.columnm_Modulo09 = MyBase.Columns("m_Modulo09")
            Me.columnm_Modulo10 = MyBase.Columns("m_Modulo10")
            Me.columnm_Modulo11 = MyBase.Columns("m_Modulo11")
            Me.columnm_Modulo12 = MyBase.Columns("m_Modulo12")
            Me.columnm_Modulo13 = MyBase.Columns("m_Modulo13")
            Me.columnm_Modulo14 = MyBase.Columns("m_Modulo14")
            Me.columnm_Modulo15 = MyBase.Columns("m_Modulo15")
            Me.columnm_TipoImpianto = MyBase.Columns("m_TipoImpianto")
            Me.columnm_TipoComunicazione = MyBase.Columns("m_TipoComunicazione")
            Me.columnm_NetworkAdd = MyBase.Columns("m_NetworkAdd")
            Me.columnm_NextNetworkAdd = MyBase.Columns("m_NextNetworkAdd")
            Me.columnm_StartNetworkAdd = MyBase.Columns("m_StartNetworkAdd")
            Me.columnm_TelephoneNumber = MyBase.Columns("m_TelephoneNumber")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDGruppo = New Global.System.Data.DataColumn("IDGruppo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDGruppo)
            Me.columnIDImpianto = New Global.System.Data.DataColumn("IDImpianto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDImpianto)
            Me.columnm_NomeGruppo = New Global.System.Data.DataColumn("m_NomeGruppo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_NomeGruppo)
            Me.columnm_Modulo01 = New Global.System.Data.DataColumn("m_Modulo01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Modulo01)
            Me.columnm_Modulo02 = New Global.System.Data.DataColumn("m_Modulo02", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Modulo02)
            Me.columnm_Modulo03 = New Global.System.Data.DataColumn("m_Modulo03", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Modulo03)
            Me.columnm_Modulo04 = New Global.System.Data.DataColumn("m_Modulo04", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Modulo04)
            Me.columnm_Modulo05 = New Global.System.Data.DataColumn("m_Modulo05", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Modulo05)
            Me.columnm_Modulo06 = New Global.System.Data.DataColumn("m_Modulo06", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Modulo06)
            Me.columnm_Modulo07 = New Global.System.Data.DataColumn("m_Modulo07", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Modulo07)
            Me.columnm_Modulo08 = New Global.System.Data.DataColumn("m_Modulo08", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Modulo08)
            Me.columnm_Modulo09 = New Global.System.Data.DataColumn("m_Modulo09", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Modulo09)
            Me.columnm_Modulo10 = New Global.System.Data.DataColumn("m_Modulo10", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Modulo10)
            Me.columnm_Modulo11 = New Global.System.Data.DataColumn("m_Modulo11", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Modulo11)
            Me.columnm_Modulo12 = New Global.System.Data.DataColumn("m_Modulo12", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Modulo12)
            Me.columnm_Modulo13 = New Global.System.Data.DataColumn("m_Modulo13", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Modulo13)
            Me.columnm_Modulo14 = New Global.System.Data.DataColumn("m_Modulo14", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Modulo14)
            Me.columnm_Modulo15 = New Global.System.Data.DataColumn("m_Modulo15", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Modulo15)
            Me.columnm_TipoImpianto = New Global.System.Data.DataColumn("m_TipoImpianto", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TipoImpianto)
            Me.columnm_TipoComunicazione = New Global.System.Data.DataColumn("m_TipoComunicazione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TipoComunicazione)
            Me.columnm_NetworkAdd = New Global.System.Data.DataColumn("m_NetworkAdd", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_NetworkAdd)
            Me.columnm_NextNetworkAdd = New Global.System.Data.DataColumn("m_NextNetworkAdd", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_NextNetworkAdd)
            Me.columnm_StartNetworkAdd = New Global.System.Data.DataColumn("m_StartNetworkAdd", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_StartNetworkAdd)
            Me.columnm_TelephoneNumber = New Global.System.Data.DataColumn("m_TelephoneNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TelephoneNumber)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDGruppo}, true))
            Me.columnIDGruppo.AutoIncrement = true
            Me.columnIDGruppo.AutoIncrementSeed = -1
            Me.columnIDGruppo.AutoIncrementStep = -1
            Me.columnIDGruppo.AllowDBNull = false
            Me.columnIDGruppo.Unique = true
            Me.columnm_NomeGruppo.MaxLength = 50
            Me.columnm_TelephoneNumber.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCGruppoMasterRow() As CGruppoMasterRow
            Return CType(Me.NewRow,CGruppoMasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CGruppoMasterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CGruppoMasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CGruppoMasterRowChangedEvent) Is Nothing) Then
                RaiseEvent CGruppoMasterRowChanged(Me, New CGruppoMasterRowChangeEvent(CType(e.Row,CGruppoMasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CGruppoMasterRowChangingEvent) Is Nothing) Then
                RaiseEvent CGruppoMasterRowChanging(Me, New CGruppoMasterRowChangeEvent(CType(e.Row,CGruppoMasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CGruppoMasterRowDeletedEvent) Is Nothing) Then
                RaiseEvent CGruppoMasterRowDeleted(Me, New CGruppoMasterRowChangeEvent(CType(e.Row,CGruppoMasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CGruppoMasterRowDeletingEvent) Is Nothing) Then
                RaiseEvent CGruppoMasterRowDeleting(Me, New CGruppoMasterRowChangeEvent(CType(e.Row,CGruppoMasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCGruppoMasterRow(ByVal row As CGruppoMasterRow)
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
            attribute2.FixedValue = "CGruppoMasterDataTable"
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
    Partial Public Class CLinkAlarmDataTable
        Inherits Global.System.Data.TypedTableBase(Of CLinkAlarmRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnIDGruppo As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_00_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_00_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_00_00 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_00_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_00_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_00_01 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_01_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_01_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_01_00 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_01_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_01_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_01_01 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_02_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_02_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_02_00 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_02_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_02_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_02_01 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_03_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_03_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_03_00 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_03_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_03_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_03_01 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_04_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_04_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_04_00 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_04_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_04_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_04_01 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_05_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_05_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_05_00 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_05_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_05_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_05_01 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_06_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_06_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_06_00 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_06_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_06_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_06_01 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_07_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_07_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_07_00 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_07_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_07_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_07_01 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_08_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_08_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_08_00 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_08_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_08_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_08_01 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_09_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_09_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_09_00 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_09_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_09_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_09_01 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_10_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_10_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_10_00 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_10_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_10_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_10_01 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_11_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_11_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_11_00 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_11_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_11_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_11_01 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_12_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_12_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_12_00 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_12_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_12_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_12_01 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_13_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_13_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_13_00 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_13_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_13_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_13_01 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_14_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_14_00 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_14_00 As Global.System.Data.DataColumn
        
        Private columnm_TypeDigOut_14_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkAlarm_14_01 As Global.System.Data.DataColumn
        
        Private columnm_TotalLinkError_14_01 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CLinkAlarm"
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
        Public ReadOnly Property m_TypeDigOut_00_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_00_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_00_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_00_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_00_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_00_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_00_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_00_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_00_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_00_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_00_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_00_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_01_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_01_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_01_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_01_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_01_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_01_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_01_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_01_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_01_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_01_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_01_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_01_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_02_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_02_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_02_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_02_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_02_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_02_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_02_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_02_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_02_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_02_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_02_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_02_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_03_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_03_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_03_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_03_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_03_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_03_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_03_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_03_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_03_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_03_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_03_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_03_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_04_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_04_00
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CLinkAlarmRowChanging As CLinkAlarmRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CLinkAlarmRowChanged As CLinkAlarmRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CLinkAlarmRowDeleting As CLinkAlarmRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CLinkAlarmRowDeleted As CLinkAlarmRowChangeEventHandler
        
    End Class
    
End Class

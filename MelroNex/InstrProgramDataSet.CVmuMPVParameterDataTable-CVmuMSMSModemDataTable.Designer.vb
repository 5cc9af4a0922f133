Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CVmuMPVParameterDataTable
        Inherits Global.System.Data.TypedTableBase(Of CVmuMPVParameterRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnIDGruppo = New Global.System.Data.DataColumn("IDGruppo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDGruppo)
            Me.columnm_PVMaximumPower = New Global.System.Data.DataColumn("m_PVMaximumPower", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_PVMaximumPower)
            Me.columnm_PVPRef = New Global.System.Data.DataColumn("m_PVPRef", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_PVPRef)
            Me.columnm_PVTotalArea = New Global.System.Data.DataColumn("m_PVTotalArea", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_PVTotalArea)
            Me.columnm_PVPowerTempCoeff = New Global.System.Data.DataColumn("m_PVPowerTempCoeff", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_PVPowerTempCoeff)
            Me.columnm_PVNominalWorkCellTemp = New Global.System.Data.DataColumn("m_PVNominalWorkCellTemp", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_PVNominalWorkCellTemp)
            Me.columnm_PVOtherPowerLoss = New Global.System.Data.DataColumn("m_PVOtherPowerLoss", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_PVOtherPowerLoss)
            Me.columnm_StringControlWindowAlarm = New Global.System.Data.DataColumn("m_StringControlWindowAlarm", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_StringControlWindowAlarm)
            Me.columnm_DCACEfficiencyAlarmLink = New Global.System.Data.DataColumn("m_DCACEfficiencyAlarmLink", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DCACEfficiencyAlarmLink)
            Me.columnm_SetPoint1 = New Global.System.Data.DataColumn("m_SetPoint1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_SetPoint1)
            Me.columnm_SetPoint2 = New Global.System.Data.DataColumn("m_SetPoint2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_SetPoint2)
            Me.columnm_Delay = New Global.System.Data.DataColumn("m_Delay", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Delay)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCVmuMPVParameterRow() As CVmuMPVParameterRow
            Return CType(Me.NewRow,CVmuMPVParameterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CVmuMPVParameterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CVmuMPVParameterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CVmuMPVParameterRowChangedEvent) Is Nothing) Then
                RaiseEvent CVmuMPVParameterRowChanged(Me, New CVmuMPVParameterRowChangeEvent(CType(e.Row,CVmuMPVParameterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CVmuMPVParameterRowChangingEvent) Is Nothing) Then
                RaiseEvent CVmuMPVParameterRowChanging(Me, New CVmuMPVParameterRowChangeEvent(CType(e.Row,CVmuMPVParameterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CVmuMPVParameterRowDeletedEvent) Is Nothing) Then
                RaiseEvent CVmuMPVParameterRowDeleted(Me, New CVmuMPVParameterRowChangeEvent(CType(e.Row,CVmuMPVParameterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CVmuMPVParameterRowDeletingEvent) Is Nothing) Then
                RaiseEvent CVmuMPVParameterRowDeleting(Me, New CVmuMPVParameterRowChangeEvent(CType(e.Row,CVmuMPVParameterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCVmuMPVParameterRow(ByVal row As CVmuMPVParameterRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As InstrProgramDataSet = New InstrProgramDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CVmuMPVParameterDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class CVmuMSMSModemDataTable
        Inherits Global.System.Data.TypedTableBase(Of CVmuMSMSModemRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnIDGruppo As Global.System.Data.DataColumn
        
        Private columnm_Lingua As Global.System.Data.DataColumn
        
        Private columnm_GlobalEnableSMS As Global.System.Data.DataColumn
        
        Private columnm_ControlloSMS00 As Global.System.Data.DataColumn
        
        Private columnm_ControlloSMS01 As Global.System.Data.DataColumn
        
        Private columnm_ControlloSMS02 As Global.System.Data.DataColumn
        
        Private columnm_ControlloSMS03 As Global.System.Data.DataColumn
        
        Private columnm_ControlloSMS04 As Global.System.Data.DataColumn
        
        Private columnm_SMSNumber00 As Global.System.Data.DataColumn
        
        Private columnm_SMSNumber01 As Global.System.Data.DataColumn
        
        Private columnm_SMSNumber02 As Global.System.Data.DataColumn
        
        Private columnm_SMSNumber03 As Global.System.Data.DataColumn
        
        Private columnm_SMSNumber04 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CVmuMSMSModem"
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
        Public ReadOnly Property m_LinguaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Lingua
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_GlobalEnableSMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_GlobalEnableSMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_ControlloSMS00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_ControlloSMS00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_ControlloSMS01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_ControlloSMS01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_ControlloSMS02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_ControlloSMS02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_ControlloSMS03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_ControlloSMS03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_ControlloSMS04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_ControlloSMS04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_SMSNumber00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_SMSNumber00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_SMSNumber01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_SMSNumber01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_SMSNumber02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_SMSNumber02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_SMSNumber03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_SMSNumber03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_SMSNumber04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_SMSNumber04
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CVmuMSMSModemRow
            Get
                Return CType(Me.Rows(index),CVmuMSMSModemRow)
            End Get
        End Property
        
        Public Event CVmuMSMSModemRowChanging As CVmuMSMSModemRowChangeEventHandler
        
        Public Event CVmuMSMSModemRowChanged As CVmuMSMSModemRowChangeEventHandler
        
        Public Event CVmuMSMSModemRowDeleting As CVmuMSMSModemRowChangeEventHandler
        
        Public Event CVmuMSMSModemRowDeleted As CVmuMSMSModemRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCVmuMSMSModemRow(ByVal row As CVmuMSMSModemRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCVmuMSMSModemRow( _
                    ByVal parentCGruppoMasterRowByCGruppoMasterCSMSModem As CGruppoMasterRow,  _
                    ByVal m_Lingua As Short,  _
                    ByVal m_GlobalEnableSMS As Short,  _
                    ByVal m_ControlloSMS00 As Short,  _
                    ByVal m_ControlloSMS01 As Short,  _
                    ByVal m_ControlloSMS02 As Short,  _
                    ByVal m_ControlloSMS03 As Short,  _
                    ByVal m_ControlloSMS04 As Short,  _
                    ByVal m_SMSNumber00 As String,  _
                    ByVal m_SMSNumber01 As String,  _
                    ByVal m_SMSNumber02 As String,  _
                    ByVal m_SMSNumber03 As String,  _
                    ByVal m_SMSNumber04 As String) As CVmuMSMSModemRow
            Dim rowCVmuMSMSModemRow As CVmuMSMSModemRow = CType(Me.NewRow,CVmuMSMSModemRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, m_Lingua, m_GlobalEnableSMS, m_ControlloSMS00, m_ControlloSMS01, m_ControlloSMS02, m_ControlloSMS03, m_ControlloSMS04, m_SMSNumber00, m_SMSNumber01, m_SMSNumber02, m_SMSNumber03, m_SMSNumber04}
            If (Not (parentCGruppoMasterRowByCGruppoMasterCSMSModem) Is Nothing) Then
                columnValuesArray(1) = parentCGruppoMasterRowByCGruppoMasterCSMSModem(0)
            End If
            rowCVmuMSMSModemRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCVmuMSMSModemRow)
            Return rowCVmuMSMSModemRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As CVmuMSMSModemRow
            Return CType(Me.Rows.Find(New Object() {ID}),CVmuMSMSModemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CVmuMSMSModemDataTable = CType(MyBase.Clone,CVmuMSMSModemDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CVmuMSMSModemDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnIDGruppo = MyBase.Columns("IDGruppo")
            Me.columnm_Lingua = MyBase.Columns("m_Lingua")
            Me.columnm_GlobalEnableSMS = MyBase.Columns("m_GlobalEnableSMS")
            Me.columnm_ControlloSMS00 = MyBase.Columns("m_ControlloSMS00")
            Me.columnm_ControlloSMS01 = MyBase.Columns("m_ControlloSMS01")
            Me.columnm_ControlloSMS02 = MyBase.Columns("m_ControlloSMS02")
            Me.columnm_ControlloSMS03 = MyBase.Columns("m_ControlloSMS03")
            Me.columnm_ControlloSMS04 = MyBase.Columns("m_ControlloSMS04")
            Me.columnm_SMSNumber00 = MyBase.Columns("m_SMSNumber00")
            Me.columnm_SMSNumber01 = MyBase.Columns("m_SMSNumber01")
            Me.columnm_SMSNumber02 = MyBase.Columns("m_SMSNumber02")
            Me.columnm_SMSNumber03 = MyBase.Columns("m_SMSNumber03")
            Me.columnm_SMSNumber04 = MyBase.Columns("m_SMSNumber04")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnIDGruppo = New Global.System.Data.DataColumn("IDGruppo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDGruppo)
            Me.columnm_Lingua = New Global.System.Data.DataColumn("m_Lingua", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Lingua)
            Me.columnm_GlobalEnableSMS = New Global.System.Data.DataColumn("m_GlobalEnableSMS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_GlobalEnableSMS)
            Me.columnm_ControlloSMS00 = New Global.System.Data.DataColumn("m_ControlloSMS00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_ControlloSMS00)
            Me.columnm_ControlloSMS01 = New Global.System.Data.DataColumn("m_ControlloSMS01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_ControlloSMS01)
            Me.columnm_ControlloSMS02 = New Global.System.Data.DataColumn("m_ControlloSMS02", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_ControlloSMS02)
            Me.columnm_ControlloSMS03 = New Global.System.Data.DataColumn("m_ControlloSMS03", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_ControlloSMS03)
            Me.columnm_ControlloSMS04 = New Global.System.Data.DataColumn("m_ControlloSMS04", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_ControlloSMS04)
            Me.columnm_SMSNumber00 = New Global.System.Data.DataColumn("m_SMSNumber00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_SMSNumber00)
            Me.columnm_SMSNumber01 = New Global.System.Data.DataColumn("m_SMSNumber01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_SMSNumber01)
            Me.columnm_SMSNumber02 = New Global.System.Data.DataColumn("m_SMSNumber02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_SMSNumber02)
            Me.columnm_SMSNumber03 = New Global.System.Data.DataColumn("m_SMSNumber03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_SMSNumber03)
            Me.columnm_SMSNumber04 = New Global.System.Data.DataColumn("m_SMSNumber04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_SMSNumber04)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnm_SMSNumber00.MaxLength = 15
            Me.columnm_SMSNumber01.MaxLength = 15
            Me.columnm_SMSNumber02.MaxLength = 15
            Me.columnm_SMSNumber03.MaxLength = 15
            Me.columnm_SMSNumber04.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCVmuMSMSModemRow() As CVmuMSMSModemRow
            Return CType(Me.NewRow,CVmuMSMSModemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CVmuMSMSModemRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CVmuMSMSModemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CVmuMSMSModemRowChangedEvent) Is Nothing) Then
                RaiseEvent CVmuMSMSModemRowChanged(Me, New CVmuMSMSModemRowChangeEvent(CType(e.Row,CVmuMSMSModemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CVmuMSMSModemRowChangingEvent) Is Nothing) Then
                RaiseEvent CVmuMSMSModemRowChanging(Me, New CVmuMSMSModemRowChangeEvent(CType(e.Row,CVmuMSMSModemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CVmuMSMSModemRowDeletedEvent) Is Nothing) Then
                RaiseEvent CVmuMSMSModemRowDeleted(Me, New CVmuMSMSModemRowChangeEvent(CType(e.Row,CVmuMSMSModemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CVmuMSMSModemRowDeletingEvent) Is Nothing) Then
                RaiseEvent CVmuMSMSModemRowDeleting(Me, New CVmuMSMSModemRowChangeEvent(CType(e.Row,CVmuMSMSModemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCVmuMSMSModemRow(ByVal row As CVmuMSMSModemRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

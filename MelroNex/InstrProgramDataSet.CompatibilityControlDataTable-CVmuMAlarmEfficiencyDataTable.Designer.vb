Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CompatibilityControlDataTable
        Inherits Global.System.Data.TypedTableBase(Of CompatibilityControlRow)
        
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
            attribute2.FixedValue = "CompatibilityControlDataTable"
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
    Public Class CResetCmdDataTable
        Inherits Global.System.Data.TypedTableBase(Of CResetCmdRow)

        Private columnID As Global.System.Data.DataColumn

        Private columnIDGruppo As Global.System.Data.DataColumn

        Private columnm_ListResetCmd As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub New()
            MyBase.New()
            Me.TableName = "CResetCmd"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Sub New(
            ByVal info As Global.System.Runtime.Serialization.SerializationInfo,
            ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property IDGruppoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDGruppo
            End Get
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property m_ListResetCmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_ListResetCmd
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Default Public ReadOnly Property Item(ByVal index As Integer) As CResetCmdRow
            Get
                Return CType(Me.Rows(index),CResetCmdRow)
            End Get
        End Property

        Public Event CResetCmdRowChanging As CResetCmdRowChangeEventHandler

        Public Event CResetCmdRowChanged As CResetCmdRowChangeEventHandler

        Public Event CResetCmdRowDeleting As CResetCmdRowChangeEventHandler

        Public Event CResetCmdRowDeleted As CResetCmdRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Overloads Sub AddCResetCmdRow(ByVal row As CResetCmdRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Overloads Function AddCResetCmdRow(
            ByVal parentCGruppoMasterRowByCGruppoMasterCResetCmd As CGruppoMasterRow,
            ByVal m_ListResetCmd As Integer) As CResetCmdRow
            Dim rowCResetCmdRow As CResetCmdRow = CType(Me.NewRow,CResetCmdRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, m_ListResetCmd}
            If (Not (parentCGruppoMasterRowByCGruppoMasterCResetCmd) Is Nothing) Then
                columnValuesArray(1) = parentCGruppoMasterRowByCGruppoMasterCResetCmd(0)
            End If
            rowCResetCmdRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCResetCmdRow)
            Return rowCResetCmdRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function FindByID(ByVal ID As Integer) As CResetCmdRow
            Return CType(Me.Rows.Find(New Object() {ID}),CResetCmdRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CResetCmdDataTable = CType(MyBase.Clone,CResetCmdDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CResetCmdDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnIDGruppo = MyBase.Columns("IDGruppo")
            Me.columnm_ListResetCmd = MyBase.Columns("m_ListResetCmd")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnIDGruppo = New Global.System.Data.DataColumn("IDGruppo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDGruppo)

            Me.columnm_ListResetCmd = New Global.System.Data.DataColumn("m_ListResetCmd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_ListResetCmd)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function NewCResetCmdRow() As CResetCmdRow
            Return CType(Me.NewRow,CResetCmdRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CResetCmdRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CResetCmdRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CResetCmdRowChangedEvent) Is Nothing) Then
                RaiseEvent CResetCmdRowChanged(Me, New CResetCmdRowChangeEvent(CType(e.Row,CResetCmdRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CResetCmdRowChangingEvent) Is Nothing) Then
                RaiseEvent CResetCmdRowChanging(Me, New CResetCmdRowChangeEvent(CType(e.Row,CResetCmdRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CResetCmdRowDeletedEvent) Is Nothing) Then
                RaiseEvent CResetCmdRowDeleted(Me, New CResetCmdRowChangeEvent(CType(e.Row,CResetCmdRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CResetCmdRowDeletingEvent) Is Nothing) Then
                RaiseEvent CResetCmdRowDeleting(Me, New CResetCmdRowChangeEvent(CType(e.Row,CResetCmdRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub RemoveCResetCmdRow(ByVal row As CResetCmdRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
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
            attribute2.FixedValue = "CResetCmdDataTable"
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

                            Do While ((s1.Position <> s1.Length) _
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
    Partial Public Class CVmuMAlarmEfficiencyDataTable
        Inherits Global.System.Data.TypedTableBase(Of CVmuMAlarmEfficiencyRow)

        Private columnID As Global.System.Data.DataColumn

        Private columnIDGruppo As Global.System.Data.DataColumn

        Private columnm_DigitalInputPrescaler As Global.System.Data.DataColumn

        Private columnm_AlarmLink As Global.System.Data.DataColumn

        Private columnm_SetPoint1 As Global.System.Data.DataColumn

        Private columnm_SetPoint2 As Global.System.Data.DataColumn

        Private columnm_Delay As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub New()
            MyBase.New()
            Me.TableName = "CVmuMAlarmEfficiency"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Sub New(
            ByVal info As Global.System.Runtime.Serialization.SerializationInfo,
            ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property IDGruppoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDGruppo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property m_DigitalInputPrescalerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DigitalInputPrescaler
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property m_AlarmLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_AlarmLink
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property m_SetPoint1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_SetPoint1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property m_SetPoint2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_SetPoint2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property m_DelayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Delay
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Default Public ReadOnly Property Item(ByVal index As Integer) As CVmuMAlarmEfficiencyRow
            Get
                Return CType(Me.Rows(index),CVmuMAlarmEfficiencyRow)
            End Get
        End Property

        Public Event CVmuMAlarmEfficiencyRowChanging As CVmuMAlarmEfficiencyRowChangeEventHandler

        Public Event CVmuMAlarmEfficiencyRowChanged As CVmuMAlarmEfficiencyRowChangeEventHandler

        Public Event CVmuMAlarmEfficiencyRowDeleting As CVmuMAlarmEfficiencyRowChangeEventHandler

        Public Event CVmuMAlarmEfficiencyRowDeleted As CVmuMAlarmEfficiencyRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Overloads Sub AddCVmuMAlarmEfficiencyRow(ByVal row As CVmuMAlarmEfficiencyRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Overloads Function AddCVmuMAlarmEfficiencyRow(
            ByVal parentCGruppoMasterRowByCGruppoVMUCVmuMAlarmEfficiency As CGruppoMasterRow,
            ByVal m_DigitalInputPrescaler As Short,
            ByVal m_AlarmLink As Short,
            ByVal m_SetPoint1 As Short,
            ByVal m_SetPoint2 As Short,
            ByVal m_Delay As Short) As CVmuMAlarmEfficiencyRow
            Dim rowCVmuMAlarmEfficiencyRow As CVmuMAlarmEfficiencyRow = CType(Me.NewRow,CVmuMAlarmEfficiencyRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, m_DigitalInputPrescaler, m_AlarmLink, m_SetPoint1, m_SetPoint2, m_Delay}
            If (Not (parentCGruppoMasterRowByCGruppoVMUCVmuMAlarmEfficiency) Is Nothing) Then
                columnValuesArray(1) = parentCGruppoMasterRowByCGruppoVMUCVmuMAlarmEfficiency(0)
            End If
            rowCVmuMAlarmEfficiencyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCVmuMAlarmEfficiencyRow)
            Return rowCVmuMAlarmEfficiencyRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function FindByID(ByVal ID As Integer) As CVmuMAlarmEfficiencyRow
            Return CType(Me.Rows.Find(New Object() {ID}),CVmuMAlarmEfficiencyRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CVmuMAlarmEfficiencyDataTable = CType(MyBase.Clone,CVmuMAlarmEfficiencyDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CVmuMAlarmEfficiencyDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnIDGruppo = MyBase.Columns("IDGruppo")
            Me.columnm_DigitalInputPrescaler = MyBase.Columns("m_DigitalInputPrescaler")
            Me.columnm_AlarmLink = MyBase.Columns("m_AlarmLink")
            Me.columnm_SetPoint1 = MyBase.Columns("m_SetPoint1")
            Me.columnm_SetPoint2 = MyBase.Columns("m_SetPoint2")
            Me.columnm_Delay = MyBase.Columns("m_Delay")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnIDGruppo = New Global.System.Data.DataColumn("IDGruppo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDGruppo)
            Me.columnm_DigitalInputPrescaler = New Global.System.Data.DataColumn("m_DigitalInputPrescaler", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DigitalInputPrescaler)
            Me.columnm_AlarmLink = New Global.System.Data.DataColumn("m_AlarmLink", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_AlarmLink)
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

    End Class

End Class

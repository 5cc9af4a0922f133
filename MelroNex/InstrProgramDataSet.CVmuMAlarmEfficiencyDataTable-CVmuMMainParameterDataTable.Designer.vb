Option Strict Off
Option Explicit On

Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CVmuMAlarmEfficiencyDataTable
        Inherits Global.System.Data.TypedTableBase(Of CVmuMAlarmEfficiencyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCVmuMAlarmEfficiencyRow() As CVmuMAlarmEfficiencyRow
            Return CType(Me.NewRow,CVmuMAlarmEfficiencyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CVmuMAlarmEfficiencyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CVmuMAlarmEfficiencyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CVmuMAlarmEfficiencyRowChangedEvent) Is Nothing) Then
                RaiseEvent CVmuMAlarmEfficiencyRowChanged(Me, New CVmuMAlarmEfficiencyRowChangeEvent(CType(e.Row,CVmuMAlarmEfficiencyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CVmuMAlarmEfficiencyRowChangingEvent) Is Nothing) Then
                RaiseEvent CVmuMAlarmEfficiencyRowChanging(Me, New CVmuMAlarmEfficiencyRowChangeEvent(CType(e.Row,CVmuMAlarmEfficiencyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CVmuMAlarmEfficiencyRowDeletedEvent) Is Nothing) Then
                RaiseEvent CVmuMAlarmEfficiencyRowDeleted(Me, New CVmuMAlarmEfficiencyRowChangeEvent(CType(e.Row,CVmuMAlarmEfficiencyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CVmuMAlarmEfficiencyRowDeletingEvent) Is Nothing) Then
                RaiseEvent CVmuMAlarmEfficiencyRowDeleting(Me, New CVmuMAlarmEfficiencyRowChangeEvent(CType(e.Row,CVmuMAlarmEfficiencyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCVmuMAlarmEfficiencyRow(ByVal row As CVmuMAlarmEfficiencyRow)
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
            attribute2.FixedValue = "CVmuMAlarmEfficiencyDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CVmuMMainParameterDataTable
        Inherits Global.System.Data.TypedTableBase(Of CVmuMMainParameterRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnIDGruppo As Global.System.Data.DataColumn
        
        Private columnm_DataOra As Global.System.Data.DataColumn
        
        Private columnm_DayLightSaving As Global.System.Data.DataColumn
        
        Private columnm_DataLogEnable As Global.System.Data.DataColumn
        
        Private columnm_DataLogTimeInt As Global.System.Data.DataColumn
        
        Private columnm_Reserved As Global.System.Data.DataColumn
        
        Private columnm_DCACEfficiencyEnable As Global.System.Data.DataColumn
        
        Private columnm_SourceACEnergy As Global.System.Data.DataColumn
        
        Private columnm_DigitalInputPrescaler As Global.System.Data.DataColumn
        
        Private columnm_EnergyCounterInstr As Global.System.Data.DataColumn
        
        Private columnm_PVEfficiencyEnable As Global.System.Data.DataColumn
        
        Private columnm_PVEfficiencyCalcType As Global.System.Data.DataColumn
        
        Private columnm_StringControlFunction As Global.System.Data.DataColumn
        
        Private columnm_Password As Global.System.Data.DataColumn
        
        Private columnm_BaudRate As Global.System.Data.DataColumn
        
        Private columnm_UnitaIngFormat As Global.System.Data.DataColumn
        
        Private columnm_ClockFormat As Global.System.Data.DataColumn
        
        Private columnm_MonthSolarToLegal As Global.System.Data.DataColumn
        
        Private columnm_SundaySolarToLegal As Global.System.Data.DataColumn
        
        Private columnm_HourSolarToLegal As Global.System.Data.DataColumn
        
        Private columnm_MonthLegalToSolar As Global.System.Data.DataColumn
        
        Private columnm_SundayLegalToSolar As Global.System.Data.DataColumn
        
        Private columnm_HourLegalToSolar As Global.System.Data.DataColumn
        
        Private columnm_AlarmLinkModuleError As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CVmuMMainParameter"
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
        Public ReadOnly Property m_DataOraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DataOra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_DayLightSavingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DayLightSaving
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_DataLogEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DataLogEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_DataLogTimeIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DataLogTimeInt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_ReservedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Reserved
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_DCACEfficiencyEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DCACEfficiencyEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_SourceACEnergyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_SourceACEnergy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_DigitalInputPrescalerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DigitalInputPrescaler
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_EnergyCounterInstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_EnergyCounterInstr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_PVEfficiencyEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_PVEfficiencyEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_PVEfficiencyCalcTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_PVEfficiencyCalcType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_StringControlFunctionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_StringControlFunction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Password
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_BaudRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_BaudRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_UnitaIngFormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_UnitaIngFormat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_ClockFormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_ClockFormat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_MonthSolarToLegalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_MonthSolarToLegal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_SundaySolarToLegalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_SundaySolarToLegal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_HourSolarToLegalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_HourSolarToLegal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_MonthLegalToSolarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_MonthLegalToSolar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_SundayLegalToSolarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_SundayLegalToSolar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_HourLegalToSolarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_HourLegalToSolar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_AlarmLinkModuleErrorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_AlarmLinkModuleError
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CVmuMMainParameterRow
            Get
                Return CType(Me.Rows(index),CVmuMMainParameterRow)
            End Get
        End Property
        
        Public Event CVmuMMainParameterRowChanging As CVmuMMainParameterRowChangeEventHandler
        
        Public Event CVmuMMainParameterRowChanged As CVmuMMainParameterRowChangeEventHandler
        
        Public Event CVmuMMainParameterRowDeleting As CVmuMMainParameterRowChangeEventHandler
        
        Public Event CVmuMMainParameterRowDeleted As CVmuMMainParameterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCVmuMMainParameterRow(ByVal row As CVmuMMainParameterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCVmuMMainParameterRow( _
                    ByVal parentCGruppoMasterRowByCGruppoVMUCVmuMMainParameter As CGruppoMasterRow,  _
                    ByVal m_DataOra As Short,  _
                    ByVal m_DayLightSaving As Short,  _
                    ByVal m_DataLogEnable As Short,  _
                    ByVal m_DataLogTimeInt As Short,  _
                    ByVal m_Reserved As Short,  _
                    ByVal m_DCACEfficiencyEnable As Short,  _
                    ByVal m_SourceACEnergy As Short,  _
                    ByVal m_DigitalInputPrescaler As Short,  _
                    ByVal m_EnergyCounterInstr As Short,  _
                    ByVal m_PVEfficiencyEnable As Short,  _
                    ByVal m_PVEfficiencyCalcType As Short,  _
                    ByVal m_StringControlFunction As Short,  _
                    ByVal m_Password As Short,  _
                    ByVal m_BaudRate As Short,  _
                    ByVal m_UnitaIngFormat As Short,  _
                    ByVal m_ClockFormat As Short,  _
                    ByVal m_MonthSolarToLegal As Short,  _
                    ByVal m_SundaySolarToLegal As Short,  _
                    ByVal m_HourSolarToLegal As Short,  _
                    ByVal m_MonthLegalToSolar As Short,  _
                    ByVal m_SundayLegalToSolar As Short,  _
                    ByVal m_HourLegalToSolar As Short,  _
                    ByVal m_AlarmLinkModuleError As Short) As CVmuMMainParameterRow
            Dim rowCVmuMMainParameterRow As CVmuMMainParameterRow = CType(Me.NewRow,CVmuMMainParameterRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, m_DataOra, m_DayLightSaving, m_DataLogEnable, m_DataLogTimeInt, m_Reserved, m_DCACEfficiencyEnable, m_SourceACEnergy, m_DigitalInputPrescaler, m_EnergyCounterInstr, m_PVEfficiencyEnable, m_PVEfficiencyCalcType, m_StringControlFunction, m_Password, m_BaudRate, m_UnitaIngFormat, m_ClockFormat, m_MonthSolarToLegal, m_SundaySolarToLegal, m_HourSolarToLegal, m_MonthLegalToSolar, m_SundayLegalToSolar, m_HourLegalToSolar, m_AlarmLinkModuleError}
            If (Not (parentCGruppoMasterRowByCGruppoVMUCVmuMMainParameter) Is Nothing) Then
                columnValuesArray(1) = parentCGruppoMasterRowByCGruppoVMUCVmuMMainParameter(0)
            End If
            rowCVmuMMainParameterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCVmuMMainParameterRow)
            Return rowCVmuMMainParameterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As CVmuMMainParameterRow
            Return CType(Me.Rows.Find(New Object() {ID}),CVmuMMainParameterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CVmuMMainParameterDataTable = CType(MyBase.Clone,CVmuMMainParameterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CVmuMMainParameterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnIDGruppo = MyBase.Columns("IDGruppo")
            Me.columnm_DataOra = MyBase.Columns("m_DataOra")
            Me.columnm_DayLightSaving = MyBase.Columns("m_DayLightSaving")
            Me.columnm_DataLogEnable = MyBase.Columns("m_DataLogEnable")
            Me.columnm_DataLogTimeInt = MyBase.Columns("m_DataLogTimeInt")
            Me.columnm_Reserved = MyBase.Columns("m_Reserved")
            Me.columnm_DCACEfficiencyEnable = MyBase.Columns("m_DCACEfficiencyEnable")
            Me.columnm_SourceACEnergy = MyBase.Columns("m_SourceACEnergy")
            Me.columnm_DigitalInputPrescaler = MyBase.Columns("m_DigitalInputPrescaler")
            Me.columnm_EnergyCounterInstr = MyBase.Columns("m_EnergyCounterInstr")
            Me.columnm_PVEfficiencyEnable = MyBase.Columns("m_PVEfficiencyEnable")
            Me.columnm_PVEfficiencyCalcType = MyBase.Columns("m_PVEfficiencyCalcType")
            Me.columnm_StringControlFunction = MyBase.Columns("m_StringControlFunction")
            Me.columnm_Password = MyBase.Columns("m_Password")
            Me.columnm_BaudRate = MyBase.Columns("m_BaudRate")
            Me.columnm_UnitaIngFormat = MyBase.Columns("m_UnitaIngFormat")
            Me.columnm_ClockFormat = MyBase.Columns("m_ClockFormat")
            Me.columnm_MonthSolarToLegal = MyBase.Columns("m_MonthSolarToLegal")
            Me.columnm_SundaySolarToLegal = MyBase.Columns("m_SundaySolarToLegal")
            Me.columnm_HourSolarToLegal = MyBase.Columns("m_HourSolarToLegal")
            Me.columnm_MonthLegalToSolar = MyBase.Columns("m_MonthLegalToSolar")
            Me.columnm_SundayLegalToSolar = MyBase.Columns("m_SundayLegalToSolar")
            Me.columnm_HourLegalToSolar = MyBase.Columns("m_HourLegalToSolar")
            Me.columnm_AlarmLinkModuleError = MyBase.Columns("m_AlarmLinkModuleError")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnIDGruppo = New Global.System.Data.DataColumn("IDGruppo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDGruppo)
            Me.columnm_DataOra = New Global.System.Data.DataColumn("m_DataOra", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DataOra)
            Me.columnm_DayLightSaving = New Global.System.Data.DataColumn("m_DayLightSaving", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DayLightSaving)
            Me.columnm_DataLogEnable = New Global.System.Data.DataColumn("m_DataLogEnable", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DataLogEnable)
            Me.columnm_DataLogTimeInt = New Global.System.Data.DataColumn("m_DataLogTimeInt", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DataLogTimeInt)
            Me.columnm_Reserved = New Global.System.Data.DataColumn("m_Reserved", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Reserved)
            Me.columnm_DCACEfficiencyEnable = New Global.System.Data.DataColumn("m_DCACEfficiencyEnable", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DCACEfficiencyEnable)
            Me.columnm_SourceACEnergy = New Global.System.Data.DataColumn("m_SourceACEnergy", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_SourceACEnergy)
            Me.columnm_DigitalInputPrescaler = New Global.System.Data.DataColumn("m_DigitalInputPrescaler", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DigitalInputPrescaler)
            Me.columnm_EnergyCounterInstr = New Global.System.Data.DataColumn("m_EnergyCounterInstr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_EnergyCounterInstr)
            Me.columnm_PVEfficiencyEnable = New Global.System.Data.DataColumn("m_PVEfficiencyEnable", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_PVEfficiencyEnable)
            Me.columnm_PVEfficiencyCalcType = New Global.System.Data.DataColumn("m_PVEfficiencyCalcType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_PVEfficiencyCalcType)
            Me.columnm_StringControlFunction = New Global.System.Data.DataColumn("m_StringControlFunction", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_StringControlFunction)
            Me.columnm_Password = New Global.System.Data.DataColumn("m_Password", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Password)
            Me.columnm_BaudRate = New Global.System.Data.DataColumn("m_BaudRate", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_BaudRate)
            Me.columnm_UnitaIngFormat = New Global.System.Data.DataColumn("m_UnitaIngFormat", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_UnitaIngFormat)
            Me.columnm_ClockFormat = New Global.System.Data.DataColumn("m_ClockFormat", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_ClockFormat)
            Me.columnm_MonthSolarToLegal = New Global.System.Data.DataColumn("m_MonthSolarToLegal", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_MonthSolarToLegal)
            Me.columnm_SundaySolarToLegal = New Global.System.Data.DataColumn("m_SundaySolarToLegal", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_SundaySolarToLegal)
            Me.columnm_HourSolarToLegal = New Global.System.Data.DataColumn("m_HourSolarToLegal", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_HourSolarToLegal)
            Me.columnm_MonthLegalToSolar = New Global.System.Data.DataColumn("m_MonthLegalToSolar", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_MonthLegalToSolar)
            Me.columnm_SundayLegalToSolar = New Global.System.Data.DataColumn("m_SundayLegalToSolar", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_SundayLegalToSolar)
            Me.columnm_HourLegalToSolar = New Global.System.Data.DataColumn("m_HourLegalToSolar", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_HourLegalToSolar)
            Me.columnm_AlarmLinkModuleError = New Global.System.Data.DataColumn("m_AlarmLinkModuleError", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_AlarmLinkModuleError)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCVmuMMainParameterRow() As CVmuMMainParameterRow
            Return CType(Me.NewRow,CVmuMMainParameterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CVmuMMainParameterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CVmuMMainParameterRow)
        End Function
        
    End Class
    
End Class

Option Strict Off
Option Explicit On


Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CoeffDeratingDataTable
        Inherits Global.System.Data.TypedTableBase(Of CoeffDeratingRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCoeffDeratingRow(ByVal row As CoeffDeratingRow)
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
            attribute2.FixedValue = "CoeffDeratingDataTable"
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
    Partial Public Class CFuseDatiInputDataTable
        Inherits Global.System.Data.TypedTableBase(Of CFuseDatiInputRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnIDGruppo As Global.System.Data.DataColumn
        
        Private columnm_Impp As Global.System.Data.DataColumn
        
        Private columnm_Isc_stc As Global.System.Data.DataColumn
        
        Private columnm_CalcutateIr As Global.System.Data.DataColumn
        
        Private columnm_Imod_reverse As Global.System.Data.DataColumn
        
        Private columnm_Voc As Global.System.Data.DataColumn
        
        Private columnm_Vmpp As Global.System.Data.DataColumn
        
        Private columnm_Alfa_Isc As Global.System.Data.DataColumn
        
        Private columnm_Beta_Voc As Global.System.Data.DataColumn
        
        Private columnm_Tmax_cell As Global.System.Data.DataColumn
        
        Private columnm_N_Pannelli_Serie As Global.System.Data.DataColumn
        
        Private columnm_N_Stringhe As Global.System.Data.DataColumn
        
        Private columnm_Tamb_ext_max As Global.System.Data.DataColumn
        
        Private columnm_Tmin_mod As Global.System.Data.DataColumn
        
        Private columnm_Irr As Global.System.Data.DataColumn
        
        Private columnm_TBox_max As Global.System.Data.DataColumn
        
        Private columnm_UnitaIngFormat As Global.System.Data.DataColumn
        
        Private columnm_Reserved01 As Global.System.Data.DataColumn
        
        Private columnm_Reserved02 As Global.System.Data.DataColumn
        
        Private columnm_Reserved03 As Global.System.Data.DataColumn
        
        Private columnm_Reserved04 As Global.System.Data.DataColumn
        
        Private columnm_Reserved05 As Global.System.Data.DataColumn
        
        Private columnm_Reserved06 As Global.System.Data.DataColumn
        
        Private columnm_Reserved07 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CFuseDatiInput"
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
        Public ReadOnly Property m_ImppColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Impp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Isc_stcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Isc_stc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_CalcutateIrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_CalcutateIr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Imod_reverseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Imod_reverse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_VocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Voc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_VmppColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Vmpp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Alfa_IscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Alfa_Isc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Beta_VocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Beta_Voc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Tmax_cellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Tmax_cell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_N_Pannelli_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_N_Pannelli_Serie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_N_StringheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_N_Stringhe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Tamb_ext_maxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Tamb_ext_max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Tmin_modColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Tmin_mod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_IrrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Irr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TBox_maxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TBox_max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_UnitaIngFormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_UnitaIngFormat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Reserved01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Reserved01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Reserved02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Reserved02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Reserved03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Reserved03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Reserved04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Reserved04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Reserved05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Reserved05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Reserved06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Reserved06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Reserved07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Reserved07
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CFuseDatiInputRow
            Get
                Return CType(Me.Rows(index),CFuseDatiInputRow)
            End Get
        End Property
        
        Public Event CFuseDatiInputRowChanging As CFuseDatiInputRowChangeEventHandler
        
        Public Event CFuseDatiInputRowChanged As CFuseDatiInputRowChangeEventHandler
        
        Public Event CFuseDatiInputRowDeleting As CFuseDatiInputRowChangeEventHandler
        
        Public Event CFuseDatiInputRowDeleted As CFuseDatiInputRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCFuseDatiInputRow(ByVal row As CFuseDatiInputRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCFuseDatiInputRow(ByVal parentCGruppoMasterRowByCGruppoMasterFuseDatiInput As CGruppoMasterRow, ByVal m_Impp As Single, ByVal m_Isc_stc As Single, ByVal m_CalcutateIr As Boolean, ByVal m_Imod_reverse As Single, ByVal m_Voc As Single, ByVal m_Vmpp As Single, ByVal m_Alfa_Isc As Single, ByVal m_Beta_Voc As Single, ByVal m_Tmax_cell As Single, ByVal m_N_Pannelli_Serie As Integer, ByVal m_N_Stringhe As Integer, ByVal m_Tamb_ext_max As Single, ByVal m_Tmin_mod As Single, ByVal m_Irr As Single, ByVal m_TBox_max As Single, ByVal m_UnitaIngFormat As Integer, ByVal m_Reserved01 As Single, ByVal m_Reserved02 As Single, ByVal m_Reserved03 As Integer, ByVal m_Reserved04 As Integer, ByVal m_Reserved05 As Short, ByVal m_Reserved06 As Short, ByVal m_Reserved07 As String) As CFuseDatiInputRow
            Dim rowCFuseDatiInputRow As CFuseDatiInputRow = CType(Me.NewRow,CFuseDatiInputRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, m_Impp, m_Isc_stc, m_CalcutateIr, m_Imod_reverse, m_Voc, m_Vmpp, m_Alfa_Isc, m_Beta_Voc, m_Tmax_cell, m_N_Pannelli_Serie, m_N_Stringhe, m_Tamb_ext_max, m_Tmin_mod, m_Irr, m_TBox_max, m_UnitaIngFormat, m_Reserved01, m_Reserved02, m_Reserved03, m_Reserved04, m_Reserved05, m_Reserved06, m_Reserved07}
            If (Not (parentCGruppoMasterRowByCGruppoMasterFuseDatiInput) Is Nothing) Then
                columnValuesArray(1) = parentCGruppoMasterRowByCGruppoMasterFuseDatiInput(0)
            End If
            rowCFuseDatiInputRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCFuseDatiInputRow)
            Return rowCFuseDatiInputRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As CFuseDatiInputRow
            Return CType(Me.Rows.Find(New Object() {ID}),CFuseDatiInputRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CFuseDatiInputDataTable = CType(MyBase.Clone,CFuseDatiInputDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CFuseDatiInputDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnIDGruppo = MyBase.Columns("IDGruppo")
            Me.columnm_Impp = MyBase.Columns("m_Impp")
            Me.columnm_Isc_stc = MyBase.Columns("m_Isc_stc")
            Me.columnm_CalcutateIr = MyBase.Columns("m_CalcutateIr")
            Me.columnm_Imod_reverse = MyBase.Columns("m_Imod_reverse")
            Me.columnm_Voc = MyBase.Columns("m_Voc")
            Me.columnm_Vmpp = MyBase.Columns("m_Vmpp")
            Me.columnm_Alfa_Isc = MyBase.Columns("m_Alfa_Isc")
            Me.columnm_Beta_Voc = MyBase.Columns("m_Beta_Voc")
            Me.columnm_Tmax_cell = MyBase.Columns("m_Tmax_cell")
            Me.columnm_N_Pannelli_Serie = MyBase.Columns("m_N_Pannelli_Serie")
            Me.columnm_N_Stringhe = MyBase.Columns("m_N_Stringhe")
            Me.columnm_Tamb_ext_max = MyBase.Columns("m_Tamb_ext_max")
            Me.columnm_Tmin_mod = MyBase.Columns("m_Tmin_mod")
            Me.columnm_Irr = MyBase.Columns("m_Irr")
            Me.columnm_TBox_max = MyBase.Columns("m_TBox_max")
            Me.columnm_UnitaIngFormat = MyBase.Columns("m_UnitaIngFormat")
            Me.columnm_Reserved01 = MyBase.Columns("m_Reserved01")
            Me.columnm_Reserved02 = MyBase.Columns("m_Reserved02")
            Me.columnm_Reserved03 = MyBase.Columns("m_Reserved03")
            Me.columnm_Reserved04 = MyBase.Columns("m_Reserved04")
            Me.columnm_Reserved05 = MyBase.Columns("m_Reserved05")
            Me.columnm_Reserved06 = MyBase.Columns("m_Reserved06")
            Me.columnm_Reserved07 = MyBase.Columns("m_Reserved07")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnIDGruppo = New Global.System.Data.DataColumn("IDGruppo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDGruppo)
            Me.columnm_Impp = New Global.System.Data.DataColumn("m_Impp", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Impp)
            Me.columnm_Isc_stc = New Global.System.Data.DataColumn("m_Isc_stc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Isc_stc)
            Me.columnm_CalcutateIr = New Global.System.Data.DataColumn("m_CalcutateIr", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_CalcutateIr)
            Me.columnm_Imod_reverse = New Global.System.Data.DataColumn("m_Imod_reverse", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Imod_reverse)
            Me.columnm_Voc = New Global.System.Data.DataColumn("m_Voc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Voc)
            Me.columnm_Vmpp = New Global.System.Data.DataColumn("m_Vmpp", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Vmpp)
            Me.columnm_Alfa_Isc = New Global.System.Data.DataColumn("m_Alfa_Isc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Alfa_Isc)
            Me.columnm_Beta_Voc = New Global.System.Data.DataColumn("m_Beta_Voc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Beta_Voc)
            Me.columnm_Tmax_cell = New Global.System.Data.DataColumn("m_Tmax_cell", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Tmax_cell)
            Me.columnm_N_Pannelli_Serie = New Global.System.Data.DataColumn("m_N_Pannelli_Serie", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_N_Pannelli_Serie)
            Me.columnm_N_Stringhe = New Global.System.Data.DataColumn("m_N_Stringhe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_N_Stringhe)
            Me.columnm_Tamb_ext_max = New Global.System.Data.DataColumn("m_Tamb_ext_max", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Tamb_ext_max)
            Me.columnm_Tmin_mod = New Global.System.Data.DataColumn("m_Tmin_mod", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Tmin_mod)
            Me.columnm_Irr = New Global.System.Data.DataColumn("m_Irr", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Irr)
            Me.columnm_TBox_max = New Global.System.Data.DataColumn("m_TBox_max", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TBox_max)
            Me.columnm_UnitaIngFormat = New Global.System.Data.DataColumn("m_UnitaIngFormat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_UnitaIngFormat)
            Me.columnm_Reserved01 = New Global.System.Data.DataColumn("m_Reserved01", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Reserved01)
            Me.columnm_Reserved02 = New Global.System.Data.DataColumn("m_Reserved02", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Reserved02)
            Me.columnm_Reserved03 = New Global.System.Data.DataColumn("m_Reserved03", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Reserved03)
            Me.columnm_Reserved04 = New Global.System.Data.DataColumn("m_Reserved04", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Reserved04)
            Me.columnm_Reserved05 = New Global.System.Data.DataColumn("m_Reserved05", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Reserved05)
            Me.columnm_Reserved06 = New Global.System.Data.DataColumn("m_Reserved06", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Reserved06)
            Me.columnm_Reserved07 = New Global.System.Data.DataColumn("m_Reserved07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Reserved07)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnm_Reserved07.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCFuseDatiInputRow() As CFuseDatiInputRow
            Return CType(Me.NewRow,CFuseDatiInputRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CFuseDatiInputRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CFuseDatiInputRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CFuseDatiInputRowChangedEvent) Is Nothing) Then
                RaiseEvent CFuseDatiInputRowChanged(Me, New CFuseDatiInputRowChangeEvent(CType(e.Row,CFuseDatiInputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CFuseDatiInputRowChangingEvent) Is Nothing) Then
                RaiseEvent CFuseDatiInputRowChanging(Me, New CFuseDatiInputRowChangeEvent(CType(e.Row,CFuseDatiInputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CFuseDatiInputRowDeletedEvent) Is Nothing) Then
                RaiseEvent CFuseDatiInputRowDeleted(Me, New CFuseDatiInputRowChangeEvent(CType(e.Row,CFuseDatiInputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CFuseDatiInputRowDeletingEvent) Is Nothing) Then
                RaiseEvent CFuseDatiInputRowDeleting(Me, New CFuseDatiInputRowChangeEvent(CType(e.Row,CFuseDatiInputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCFuseDatiInputRow(ByVal row As CFuseDatiInputRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

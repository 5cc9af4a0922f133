Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CodiceInfoFusibiliDataTable
        Inherits Global.System.Data.TypedTableBase(Of CodiceInfoFusibiliRow)
        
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
            attribute2.FixedValue = "CodiceInfoFusibiliDataTable"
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
    Partial Public Class CFusibileGruppoDataTable
        Inherits Global.System.Data.TypedTableBase(Of CFusibileGruppoRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnIDGruppo As Global.System.Data.DataColumn
        
        Private columnm_FindTestFuseType As Global.System.Data.DataColumn
        
        Private columnm_IDFuse As Global.System.Data.DataColumn
        
        Private columnm_DenominazioneFuse As Global.System.Data.DataColumn
        
        Private columnm_In_Chosen As Global.System.Data.DataColumn
        
        Private columnm_PW100 As Global.System.Data.DataColumn
        
        Private columnm_PWImpp As Global.System.Data.DataColumn
        
        Private columnm_Kth As Global.System.Data.DataColumn
        
        Private columnm_In_calc As Global.System.Data.DataColumn
        
        Private columnm_Upmin As Global.System.Data.DataColumn
        
        Private columnm_Check00 As Global.System.Data.DataColumn
        
        Private columnm_Check01 As Global.System.Data.DataColumn
        
        Private columnm_Check02 As Global.System.Data.DataColumn
        
        Private columnm_Check03 As Global.System.Data.DataColumn
        
        Private columnm_Check04 As Global.System.Data.DataColumn
        
        Private columnm_Check05 As Global.System.Data.DataColumn
        
        Private columnm_PWImppCustomFuse As Global.System.Data.DataColumn
        
        Private columnm_KthCustomFuse As Global.System.Data.DataColumn
        
        Private columnm_In_Chosen_CustomFuse As Global.System.Data.DataColumn
        
        Private columnm_UpminCustomFuse As Global.System.Data.DataColumn
        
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
            Me.TableName = "CFusibileGruppo"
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
        Public ReadOnly Property m_FindTestFuseTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_FindTestFuseType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_IDFuseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_IDFuse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_DenominazioneFuseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DenominazioneFuse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_In_ChosenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_In_Chosen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_PW100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_PW100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_PWImppColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_PWImpp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_KthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Kth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_In_calcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_In_calc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_UpminColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Upmin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Check00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Check00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Check01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Check01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Check02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Check02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Check03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Check03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Check04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Check04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Check05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Check05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_PWImppCustomFuseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_PWImppCustomFuse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_KthCustomFuseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_KthCustomFuse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_In_Chosen_CustomFuseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_In_Chosen_CustomFuse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_UpminCustomFuseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_UpminCustomFuse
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CFusibileGruppoRow
            Get
                Return CType(Me.Rows(index),CFusibileGruppoRow)
            End Get
        End Property
        
        Public Event CFusibileGruppoRowChanging As CFusibileGruppoRowChangeEventHandler
        
        Public Event CFusibileGruppoRowChanged As CFusibileGruppoRowChangeEventHandler
        
        Public Event CFusibileGruppoRowDeleting As CFusibileGruppoRowChangeEventHandler
        
        Public Event CFusibileGruppoRowDeleted As CFusibileGruppoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCFusibileGruppoRow(ByVal row As CFusibileGruppoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCFusibileGruppoRow(ByVal parentCGruppoMasterRowByCGruppoMasterFusibileGruppo1 As CGruppoMasterRow, ByVal m_FindTestFuseType As Integer, ByVal m_IDFuse As Integer, ByVal m_DenominazioneFuse As String, ByVal m_In_Chosen As Single, ByVal m_PW100 As Single, ByVal m_PWImpp As Single, ByVal m_Kth As Single, ByVal m_In_calc As Single, ByVal m_Upmin As Single, ByVal m_Check00 As Integer, ByVal m_Check01 As Integer, ByVal m_Check02 As Integer, ByVal m_Check03 As Integer, ByVal m_Check04 As Integer, ByVal m_Check05 As Integer, ByVal m_PWImppCustomFuse As Single, ByVal m_KthCustomFuse As Single, ByVal m_In_Chosen_CustomFuse As Single, ByVal m_UpminCustomFuse As Single, ByVal m_Reserved01 As Single, ByVal m_Reserved02 As Single, ByVal m_Reserved03 As Integer, ByVal m_Reserved04 As Integer, ByVal m_Reserved05 As Short, ByVal m_Reserved06 As Short, ByVal m_Reserved07 As String) As CFusibileGruppoRow
            Dim rowCFusibileGruppoRow As CFusibileGruppoRow = CType(Me.NewRow,CFusibileGruppoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, m_FindTestFuseType, m_IDFuse, m_DenominazioneFuse, m_In_Chosen, m_PW100, m_PWImpp, m_Kth, m_In_calc, m_Upmin, m_Check00, m_Check01, m_Check02, m_Check03, m_Check04, m_Check05, m_PWImppCustomFuse, m_KthCustomFuse, m_In_Chosen_CustomFuse, m_UpminCustomFuse, m_Reserved01, m_Reserved02, m_Reserved03, m_Reserved04, m_Reserved05, m_Reserved06, m_Reserved07}
            If (Not (parentCGruppoMasterRowByCGruppoMasterFusibileGruppo1) Is Nothing) Then
                columnValuesArray(1) = parentCGruppoMasterRowByCGruppoMasterFusibileGruppo1(0)
            End If
            rowCFusibileGruppoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCFusibileGruppoRow)
            Return rowCFusibileGruppoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As CFusibileGruppoRow
            Return CType(Me.Rows.Find(New Object() {ID}),CFusibileGruppoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CFusibileGruppoDataTable = CType(MyBase.Clone,CFusibileGruppoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CFusibileGruppoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnIDGruppo = MyBase.Columns("IDGruppo")
            Me.columnm_FindTestFuseType = MyBase.Columns("m_FindTestFuseType")
            Me.columnm_IDFuse = MyBase.Columns("m_IDFuse")
            Me.columnm_DenominazioneFuse = MyBase.Columns("m_DenominazioneFuse")
            Me.columnm_In_Chosen = MyBase.Columns("m_In_Chosen")
            Me.columnm_PW100 = MyBase.Columns("m_PW100")
            Me.columnm_PWImpp = MyBase.Columns("m_PWImpp")
            Me.columnm_Kth = MyBase.Columns("m_Kth")
            Me.columnm_In_calc = MyBase.Columns("m_In_calc")
            Me.columnm_Upmin = MyBase.Columns("m_Upmin")
            Me.columnm_Check00 = MyBase.Columns("m_Check00")
            Me.columnm_Check01 = MyBase.Columns("m_Check01")
            Me.columnm_Check02 = MyBase.Columns("m_Check02")
            Me.columnm_Check03 = MyBase.Columns("m_Check03")
            Me.columnm_Check04 = MyBase.Columns("m_Check04")
            Me.columnm_Check05 = MyBase.Columns("m_Check05")
            Me.columnm_PWImppCustomFuse = MyBase.Columns("m_PWImppCustomFuse")
            Me.columnm_KthCustomFuse = MyBase.Columns("m_KthCustomFuse")
            Me.columnm_In_Chosen_CustomFuse = MyBase.Columns("m_In_Chosen_CustomFuse")
            Me.columnm_UpminCustomFuse = MyBase.Columns("m_UpminCustomFuse")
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
            Me.columnm_FindTestFuseType = New Global.System.Data.DataColumn("m_FindTestFuseType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_FindTestFuseType)
            Me.columnm_IDFuse = New Global.System.Data.DataColumn("m_IDFuse", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_IDFuse)
            Me.columnm_DenominazioneFuse = New Global.System.Data.DataColumn("m_DenominazioneFuse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DenominazioneFuse)
            Me.columnm_In_Chosen = New Global.System.Data.DataColumn("m_In_Chosen", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_In_Chosen)
            Me.columnm_PW100 = New Global.System.Data.DataColumn("m_PW100", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_PW100)
            Me.columnm_PWImpp = New Global.System.Data.DataColumn("m_PWImpp", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_PWImpp)
            Me.columnm_Kth = New Global.System.Data.DataColumn("m_Kth", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Kth)
            Me.columnm_In_calc = New Global.System.Data.DataColumn("m_In_calc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_In_calc)
            Me.columnm_Upmin = New Global.System.Data.DataColumn("m_Upmin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Upmin)
            Me.columnm_Check00 = New Global.System.Data.DataColumn("m_Check00", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Check00)
            Me.columnm_Check01 = New Global.System.Data.DataColumn("m_Check01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Check01)
            Me.columnm_Check02 = New Global.System.Data.DataColumn("m_Check02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Check02)
            Me.columnm_Check03 = New Global.System.Data.DataColumn("m_Check03", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Check03)
            Me.columnm_Check04 = New Global.System.Data.DataColumn("m_Check04", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Check04)
            Me.columnm_Check05 = New Global.System.Data.DataColumn("m_Check05", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Check05)
            Me.columnm_PWImppCustomFuse = New Global.System.Data.DataColumn("m_PWImppCustomFuse", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_PWImppCustomFuse)
            Me.columnm_KthCustomFuse = New Global.System.Data.DataColumn("m_KthCustomFuse", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_KthCustomFuse)
            Me.columnm_In_Chosen_CustomFuse = New Global.System.Data.DataColumn("m_In_Chosen_CustomFuse", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_In_Chosen_CustomFuse)
            Me.columnm_UpminCustomFuse = New Global.System.Data.DataColumn("m_UpminCustomFuse", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_UpminCustomFuse)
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
            Me.columnm_DenominazioneFuse.MaxLength = 50
            Me.columnm_Reserved07.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCFusibileGruppoRow() As CFusibileGruppoRow
            Return CType(Me.NewRow,CFusibileGruppoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CFusibileGruppoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CFusibileGruppoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CFusibileGruppoRowChanged(Me, New CFusibileGruppoRowChangeEvent(CType(e.Row,CFusibileGruppoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CFusibileGruppoRowChanging(Me, New CFusibileGruppoRowChangeEvent(CType(e.Row,CFusibileGruppoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CFusibileGruppoRowDeleted(Me, New CFusibileGruppoRowChangeEvent(CType(e.Row,CFusibileGruppoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CFusibileGruppoRowDeleting(Me, New CFusibileGruppoRowChangeEvent(CType(e.Row,CFusibileGruppoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCFusibileGruppoRow(ByVal row As CFusibileGruppoRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

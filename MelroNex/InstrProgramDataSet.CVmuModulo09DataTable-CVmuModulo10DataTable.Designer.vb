Option Strict Off
Option Explicit On

Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial  Public Class CVmuModulo09DataTable
        Inherits Global.System.Data.TypedTableBase(Of CVmuModulo09Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base0AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base0A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base0BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base0B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base0CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base0C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base0DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base0D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base0EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base0E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base0FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base0F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base1A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base1B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base1C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base1D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base1EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base1E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base1FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base1F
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As CVmuModulo09Row
            Get
                Return CType(Me.Rows(index),CVmuModulo09Row)
            End Get
        End Property
        
        Public Event CVmuModulo09RowChanging As CVmuModulo09RowChangeEventHandler
        
        Public Event CVmuModulo09RowChanged As CVmuModulo09RowChangeEventHandler
        
        Public Event CVmuModulo09RowDeleting As CVmuModulo09RowChangeEventHandler
        
        Public Event CVmuModulo09RowDeleted As CVmuModulo09RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCVmuModulo09Row(ByVal row As CVmuModulo09Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCVmuModulo09Row(ByVal parentCGruppoMasterRowByCGruppoMasterCVmuModulo09 As CGruppoMasterRow, ByVal m_ModuloPos As Short, ByVal m_ModuleType As Short, ByVal m_Base00 As Short, ByVal m_Base01 As Short, ByVal m_Base02 As Short, ByVal m_Base03 As Short, ByVal m_Base04 As Short, ByVal m_Base05 As Short, ByVal m_Base06 As Short, ByVal m_Base07 As Short, ByVal m_Base08 As Short, ByVal m_Base09 As Short, ByVal m_Base0A As Short, ByVal m_Base0B As Short, ByVal m_Base0C As Short, ByVal m_Base0D As Short, ByVal m_Base0E As Short, ByVal m_Base0F As Short, ByVal m_Base10 As Short, ByVal m_Base11 As Short, ByVal m_Base12 As Short, ByVal m_Base13 As Short, ByVal m_Base14 As Short, ByVal m_Base15 As Short, ByVal m_Base16 As Short, ByVal m_Base17 As Short, ByVal m_Base18 As Short, ByVal m_Base19 As Short, ByVal m_Base1A As Short, ByVal m_Base1B As Short, ByVal m_Base1C As Short, ByVal m_Base1D As Short, ByVal m_Base1E As Short, ByVal m_Base1F As Short) As CVmuModulo09Row
            Dim rowCVmuModulo09Row As CVmuModulo09Row = CType(Me.NewRow,CVmuModulo09Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, m_ModuloPos, m_ModuleType, m_Base00, m_Base01, m_Base02, m_Base03, m_Base04, m_Base05, m_Base06, m_Base07, m_Base08, m_Base09, m_Base0A, m_Base0B, m_Base0C, m_Base0D, m_Base0E, m_Base0F, m_Base10, m_Base11, m_Base12, m_Base13, m_Base14, m_Base15, m_Base16, m_Base17, m_Base18, m_Base19, m_Base1A, m_Base1B, m_Base1C, m_Base1D, m_Base1E, m_Base1F}
            If (Not (parentCGruppoMasterRowByCGruppoMasterCVmuModulo09) Is Nothing) Then
                columnValuesArray(1) = parentCGruppoMasterRowByCGruppoMasterCVmuModulo09(0)
            End If
            rowCVmuModulo09Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowCVmuModulo09Row)
            Return rowCVmuModulo09Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As CVmuModulo09Row
            Return CType(Me.Rows.Find(New Object() {ID}),CVmuModulo09Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CVmuModulo09DataTable = CType(MyBase.Clone,CVmuModulo09DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CVmuModulo09DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars
            Me.columnID = MyBase.Columns("ID")
            Me.columnIDGruppo = MyBase.Columns("IDGruppo")
            Me.columnm_ModuloPos = MyBase.Columns("m_ModuloPos")
            Me.columnm_ModuleType = MyBase.Columns("m_ModuleType")
            Me.columnm_Base00 = MyBase.Columns("m_Base00")
            Me.columnm_Base01 = MyBase.Columns("m_Base01")
            Me.columnm_Base02 = MyBase.Columns("m_Base02")
            Me.columnm_Base03 = MyBase.Columns("m_Base03")
            Me.columnm_Base04 = MyBase.Columns("m_Base04")
            Me.columnm_Base05 = MyBase.Columns("m_Base05")
            Me.columnm_Base06 = MyBase.Columns("m_Base06")
            Me.columnm_Base07 = MyBase.Columns("m_Base07")
            Me.columnm_Base08 = MyBase.Columns("m_Base08")
            Me.columnm_Base09 = MyBase.Columns("m_Base09")
            Me.columnm_Base0A = MyBase.Columns("m_Base0A")
            Me.columnm_Base0B = MyBase.Columns("m_Base0B")
            Me.columnm_Base0C = MyBase.Columns("m_Base0C")
            Me.columnm_Base0D = MyBase.Columns("m_Base0D")
            Me.columnm_Base0E = MyBase.Columns("m_Base0E")
            Me.columnm_Base0F = MyBase.Columns("m_Base0F")
            Me.columnm_Base10 = MyBase.Columns("m_Base10")
            Me.columnm_Base11 = MyBase.Columns("m_Base11")
            Me.columnm_Base12 = MyBase.Columns("m_Base12")
            Me.columnm_Base13 = MyBase.Columns("m_Base13")
            Me.columnm_Base14 = MyBase.Columns("m_Base14")
            Me.columnm_Base15 = MyBase.Columns("m_Base15")
            Me.columnm_Base16 = MyBase.Columns("m_Base16")
            Me.columnm_Base17 = MyBase.Columns("m_Base17")
            Me.columnm_Base18 = MyBase.Columns("m_Base18")
            Me.columnm_Base19 = MyBase.Columns("m_Base19")
            Me.columnm_Base1A = MyBase.Columns("m_Base1A")
            Me.columnm_Base1B = MyBase.Columns("m_Base1B")
            Me.columnm_Base1C = MyBase.Columns("m_Base1C")
            Me.columnm_Base1D = MyBase.Columns("m_Base1D")
            Me.columnm_Base1E = MyBase.Columns("m_Base1E")
            Me.columnm_Base1F = MyBase.Columns("m_Base1F")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnIDGruppo = New Global.System.Data.DataColumn("IDGruppo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDGruppo)
            Me.columnm_ModuloPos = New Global.System.Data.DataColumn("m_ModuloPos", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_ModuloPos)
            Me.columnm_ModuleType = New Global.System.Data.DataColumn("m_ModuleType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_ModuleType)
            Me.columnm_Base00 = New Global.System.Data.DataColumn("m_Base00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base00)
            Me.columnm_Base01 = New Global.System.Data.DataColumn("m_Base01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base01)
            Me.columnm_Base02 = New Global.System.Data.DataColumn("m_Base02", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base02)
            Me.columnm_Base03 = New Global.System.Data.DataColumn("m_Base03", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base03)
            Me.columnm_Base04 = New Global.System.Data.DataColumn("m_Base04", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base04)
            Me.columnm_Base05 = New Global.System.Data.DataColumn("m_Base05", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base05)
            Me.columnm_Base06 = New Global.System.Data.DataColumn("m_Base06", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base06)
            Me.columnm_Base07 = New Global.System.Data.DataColumn("m_Base07", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base07)
            Me.columnm_Base08 = New Global.System.Data.DataColumn("m_Base08", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base08)
            Me.columnm_Base09 = New Global.System.Data.DataColumn("m_Base09", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base09)
            Me.columnm_Base0A = New Global.System.Data.DataColumn("m_Base0A", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base0A)
            Me.columnm_Base0B = New Global.System.Data.DataColumn("m_Base0B", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base0B)
            Me.columnm_Base0C = New Global.System.Data.DataColumn("m_Base0C", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base0C)
            Me.columnm_Base0D = New Global.System.Data.DataColumn("m_Base0D", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base0D)
            Me.columnm_Base0E = New Global.System.Data.DataColumn("m_Base0E", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base0E)
            Me.columnm_Base0F = New Global.System.Data.DataColumn("m_Base0F", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base0F)
            Me.columnm_Base10 = New Global.System.Data.DataColumn("m_Base10", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base10)
            Me.columnm_Base11 = New Global.System.Data.DataColumn("m_Base11", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base11)
            Me.columnm_Base12 = New Global.System.Data.DataColumn("m_Base12", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base12)
            Me.columnm_Base13 = New Global.System.Data.DataColumn("m_Base13", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base13)
            Me.columnm_Base14 = New Global.System.Data.DataColumn("m_Base14", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base14)
            Me.columnm_Base15 = New Global.System.Data.DataColumn("m_Base15", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base15)
            Me.columnm_Base16 = New Global.System.Data.DataColumn("m_Base16", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base16)
            Me.columnm_Base17 = New Global.System.Data.DataColumn("m_Base17", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base17)
            Me.columnm_Base18 = New Global.System.Data.DataColumn("m_Base18", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base18)
            Me.columnm_Base19 = New Global.System.Data.DataColumn("m_Base19", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base19)
            Me.columnm_Base1A = New Global.System.Data.DataColumn("m_Base1A", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base1A)
            Me.columnm_Base1B = New Global.System.Data.DataColumn("m_Base1B", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base1B)
            Me.columnm_Base1C = New Global.System.Data.DataColumn("m_Base1C", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base1C)
            Me.columnm_Base1D = New Global.System.Data.DataColumn("m_Base1D", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base1D)
            Me.columnm_Base1E = New Global.System.Data.DataColumn("m_Base1E", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base1E)
            Me.columnm_Base1F = New Global.System.Data.DataColumn("m_Base1F", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_Base1F)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCVmuModulo09Row() As CVmuModulo09Row
            Return CType(Me.NewRow,CVmuModulo09Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CVmuModulo09Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CVmuModulo09Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CVmuModulo09RowChangedEvent) Is Nothing) Then
                RaiseEvent CVmuModulo09RowChanged(Me, New CVmuModulo09RowChangeEvent(CType(e.Row,CVmuModulo09Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CVmuModulo09RowChangingEvent) Is Nothing) Then
                RaiseEvent CVmuModulo09RowChanging(Me, New CVmuModulo09RowChangeEvent(CType(e.Row,CVmuModulo09Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CVmuModulo09RowDeletedEvent) Is Nothing) Then
                RaiseEvent CVmuModulo09RowDeleted(Me, New CVmuModulo09RowChangeEvent(CType(e.Row,CVmuModulo09Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CVmuModulo09RowDeletingEvent) Is Nothing) Then
                RaiseEvent CVmuModulo09RowDeleting(Me, New CVmuModulo09RowChangeEvent(CType(e.Row,CVmuModulo09Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCVmuModulo09Row(ByVal row As CVmuModulo09Row)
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
            attribute2.FixedValue = "CVmuModulo09DataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial  Public Class CVmuModulo10DataTable
        Inherits Global.System.Data.TypedTableBase(Of CVmuModulo10Row)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnIDGruppo As Global.System.Data.DataColumn
        
        Private columnm_ModuloPos As Global.System.Data.DataColumn
        
        Private columnm_ModuleType As Global.System.Data.DataColumn
        
        Private columnm_Base00 As Global.System.Data.DataColumn
        
        Private columnm_Base01 As Global.System.Data.DataColumn
        
        Private columnm_Base02 As Global.System.Data.DataColumn
        
        Private columnm_Base03 As Global.System.Data.DataColumn
        
        Private columnm_Base04 As Global.System.Data.DataColumn
        
        Private columnm_Base05 As Global.System.Data.DataColumn
        
        Private columnm_Base06 As Global.System.Data.DataColumn
        
        Private columnm_Base07 As Global.System.Data.DataColumn
        
        Private columnm_Base08 As Global.System.Data.DataColumn
        
        Private columnm_Base09 As Global.System.Data.DataColumn
        
        Private columnm_Base0A As Global.System.Data.DataColumn
        
        Private columnm_Base0B As Global.System.Data.DataColumn
        
        Private columnm_Base0C As Global.System.Data.DataColumn
        
        Private columnm_Base0D As Global.System.Data.DataColumn
        
        Private columnm_Base0E As Global.System.Data.DataColumn
        
        Private columnm_Base0F As Global.System.Data.DataColumn
        
        Private columnm_Base10 As Global.System.Data.DataColumn
        
        Private columnm_Base11 As Global.System.Data.DataColumn
        
        Private columnm_Base12 As Global.System.Data.DataColumn
        
        Private columnm_Base13 As Global.System.Data.DataColumn
        
        Private columnm_Base14 As Global.System.Data.DataColumn
        
        Private columnm_Base15 As Global.System.Data.DataColumn
        
        Private columnm_Base16 As Global.System.Data.DataColumn
        
        Private columnm_Base17 As Global.System.Data.DataColumn
        
        Private columnm_Base18 As Global.System.Data.DataColumn
        
        Private columnm_Base19 As Global.System.Data.DataColumn
        
        Private columnm_Base1A As Global.System.Data.DataColumn
        
        Private columnm_Base1B As Global.System.Data.DataColumn
        
        Private columnm_Base1C As Global.System.Data.DataColumn
        
        Private columnm_Base1D As Global.System.Data.DataColumn
        
        Private columnm_Base1E As Global.System.Data.DataColumn
        
        Private columnm_Base1F As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CVmuModulo10"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CVmuModulo10RowChanging As CVmuModulo10RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CVmuModulo10RowChanged As CVmuModulo10RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CVmuModulo10RowDeleting As CVmuModulo10RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CVmuModulo10RowDeleted As CVmuModulo10RowChangeEventHandler
        
    End Class
    
End Class

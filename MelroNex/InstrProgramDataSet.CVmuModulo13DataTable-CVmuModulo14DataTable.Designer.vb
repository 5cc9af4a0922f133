Option Strict Off
Option Explicit On

Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CVmuModulo13DataTable
        Inherits Global.System.Data.TypedTableBase(Of CVmuModulo13Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CVmuModulo13Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CVmuModulo13RowChangedEvent) Is Nothing) Then
                RaiseEvent CVmuModulo13RowChanged(Me, New CVmuModulo13RowChangeEvent(CType(e.Row,CVmuModulo13Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CVmuModulo13RowChangingEvent) Is Nothing) Then
                RaiseEvent CVmuModulo13RowChanging(Me, New CVmuModulo13RowChangeEvent(CType(e.Row,CVmuModulo13Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CVmuModulo13RowDeletedEvent) Is Nothing) Then
                RaiseEvent CVmuModulo13RowDeleted(Me, New CVmuModulo13RowChangeEvent(CType(e.Row,CVmuModulo13Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CVmuModulo13RowDeletingEvent) Is Nothing) Then
                RaiseEvent CVmuModulo13RowDeleting(Me, New CVmuModulo13RowChangeEvent(CType(e.Row,CVmuModulo13Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCVmuModulo13Row(ByVal row As CVmuModulo13Row)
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
            attribute2.FixedValue = "CVmuModulo13DataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CVmuModulo14DataTable
        Inherits Global.System.Data.TypedTableBase(Of CVmuModulo14Row)
        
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
            Me.TableName = "CVmuModulo14"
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
        Public ReadOnly Property m_ModuloPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_ModuloPos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_ModuleTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_ModuleType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_Base02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_Base02
            End Get
        End Property
        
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
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CVmuModulo14Row
            Get
                Return CType(Me.Rows(index),CVmuModulo14Row)
            End Get
        End Property
        
        Public Event CVmuModulo14RowChanging As CVmuModulo14RowChangeEventHandler
        
        Public Event CVmuModulo14RowChanged As CVmuModulo14RowChangeEventHandler
        
        Public Event CVmuModulo14RowDeleting As CVmuModulo14RowChangeEventHandler
        
        Public Event CVmuModulo14RowDeleted As CVmuModulo14RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCVmuModulo14Row(ByVal row As CVmuModulo14Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCVmuModulo14Row(ByVal parentCGruppoMasterRowByCGruppoMasterCVmuModulo14 As CGruppoMasterRow, ByVal m_ModuloPos As Short, ByVal m_ModuleType As Short, ByVal m_Base00 As Short, ByVal m_Base01 As Short, ByVal m_Base02 As Short, ByVal m_Base03 As Short, ByVal m_Base04 As Short, ByVal m_Base05 As Short, ByVal m_Base06 As Short, ByVal m_Base07 As Short, ByVal m_Base08 As Short, ByVal m_Base09 As Short, ByVal m_Base0A As Short, ByVal m_Base0B As Short, ByVal m_Base0C As Short, ByVal m_Base0D As Short, ByVal m_Base0E As Short, ByVal m_Base0F As Short, ByVal m_Base10 As Short, ByVal m_Base11 As Short, ByVal m_Base12 As Short, ByVal m_Base13 As Short, ByVal m_Base14 As Short, ByVal m_Base15 As Short, ByVal m_Base16 As Short, ByVal m_Base17 As Short, ByVal m_Base18 As Short, ByVal m_Base19 As Short, ByVal m_Base1A As Short, ByVal m_Base1B As Short, ByVal m_Base1C As Short, ByVal m_Base1D As Short, ByVal m_Base1E As Short, ByVal m_Base1F As Short) As CVmuModulo14Row
            Dim rowCVmuModulo14Row As CVmuModulo14Row = CType(Me.NewRow,CVmuModulo14Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, m_ModuloPos, m_ModuleType, m_Base00, m_Base01, m_Base02, m_Base03, m_Base04, m_Base05, m_Base06, m_Base07, m_Base08, m_Base09, m_Base0A, m_Base0B, m_Base0C, m_Base0D, m_Base0E, m_Base0F, m_Base10, m_Base11, m_Base12, m_Base13, m_Base14, m_Base15, m_Base16, m_Base17, m_Base18, m_Base19, m_Base1A, m_Base1B, m_Base1C, m_Base1D, m_Base1E, m_Base1F}
            If (Not (parentCGruppoMasterRowByCGruppoMasterCVmuModulo14) Is Nothing) Then
                columnValuesArray(1) = parentCGruppoMasterRowByCGruppoMasterCVmuModulo14(0)
            End If
            rowCVmuModulo14Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowCVmuModulo14Row)
            Return rowCVmuModulo14Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As CVmuModulo14Row
            Return CType(Me.Rows.Find(New Object() {ID}),CVmuModulo14Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CVmuModulo14DataTable = CType(MyBase.Clone,CVmuModulo14DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CVmuModulo14DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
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
        
    End Class
    
End Class

Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CVmuModulo10DataTable
        Inherits Global.System.Data.TypedTableBase(Of CVmuModulo10Row)
        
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
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CVmuModulo10Row
            Get
                Return CType(Me.Rows(index),CVmuModulo10Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCVmuModulo10Row(ByVal row As CVmuModulo10Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCVmuModulo10Row( _
                    ByVal parentCGruppoMasterRowByCGruppoMasterCVmuModulo10 As CGruppoMasterRow,  _
                    ByVal m_ModuloPos As Short,  _
                    ByVal m_ModuleType As Short,  _
                    ByVal m_Base00 As Short,  _
                    ByVal m_Base01 As Short,  _
                    ByVal m_Base02 As Short,  _
                    ByVal m_Base03 As Short,  _
                    ByVal m_Base04 As Short,  _
                    ByVal m_Base05 As Short,  _
                    ByVal m_Base06 As Short,  _
                    ByVal m_Base07 As Short,  _
                    ByVal m_Base08 As Short,  _
                    ByVal m_Base09 As Short,  _
                    ByVal m_Base0A As Short,  _
                    ByVal m_Base0B As Short,  _
                    ByVal m_Base0C As Short,  _
                    ByVal m_Base0D As Short,  _
                    ByVal m_Base0E As Short,  _
                    ByVal m_Base0F As Short,  _
                    ByVal m_Base10 As Short,  _
                    ByVal m_Base11 As Short,  _
                    ByVal m_Base12 As Short,  _
                    ByVal m_Base13 As Short,  _
                    ByVal m_Base14 As Short,  _
                    ByVal m_Base15 As Short,  _
                    ByVal m_Base16 As Short,  _
                    ByVal m_Base17 As Short,  _
                    ByVal m_Base18 As Short,  _
                    ByVal m_Base19 As Short,  _
                    ByVal m_Base1A As Short,  _
                    ByVal m_Base1B As Short,  _
                    ByVal m_Base1C As Short,  _
                    ByVal m_Base1D As Short,  _
                    ByVal m_Base1E As Short,  _
                    ByVal m_Base1F As Short) As CVmuModulo10Row
            Dim rowCVmuModulo10Row As CVmuModulo10Row = CType(Me.NewRow,CVmuModulo10Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, m_ModuloPos, m_ModuleType, m_Base00, m_Base01, m_Base02, m_Base03, m_Base04, m_Base05, m_Base06, m_Base07, m_Base08, m_Base09, m_Base0A, m_Base0B, m_Base0C, m_Base0D, m_Base0E, m_Base0F, m_Base10, m_Base11, m_Base12, m_Base13, m_Base14, m_Base15, m_Base16, m_Base17, m_Base18, m_Base19, m_Base1A, m_Base1B, m_Base1C, m_Base1D, m_Base1E, m_Base1F}
            If (Not (parentCGruppoMasterRowByCGruppoMasterCVmuModulo10) Is Nothing) Then
                columnValuesArray(1) = parentCGruppoMasterRowByCGruppoMasterCVmuModulo10(0)
            End If
            rowCVmuModulo10Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowCVmuModulo10Row)
            Return rowCVmuModulo10Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As CVmuModulo10Row
            Return CType(Me.Rows.Find(New Object() {ID}),CVmuModulo10Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CVmuModulo10DataTable = CType(MyBase.Clone,CVmuModulo10DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CVmuModulo10DataTable()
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
        Public Function NewCVmuModulo10Row() As CVmuModulo10Row
            Return CType(Me.NewRow,CVmuModulo10Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CVmuModulo10Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CVmuModulo10Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CVmuModulo10RowChangedEvent) Is Nothing) Then
                RaiseEvent CVmuModulo10RowChanged(Me, New CVmuModulo10RowChangeEvent(CType(e.Row,CVmuModulo10Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CVmuModulo10RowChangingEvent) Is Nothing) Then
                RaiseEvent CVmuModulo10RowChanging(Me, New CVmuModulo10RowChangeEvent(CType(e.Row,CVmuModulo10Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CVmuModulo10RowDeletedEvent) Is Nothing) Then
                RaiseEvent CVmuModulo10RowDeleted(Me, New CVmuModulo10RowChangeEvent(CType(e.Row,CVmuModulo10Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CVmuModulo10RowDeletingEvent) Is Nothing) Then
                RaiseEvent CVmuModulo10RowDeleting(Me, New CVmuModulo10RowChangeEvent(CType(e.Row,CVmuModulo10Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCVmuModulo10Row(ByVal row As CVmuModulo10Row)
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
            attribute2.FixedValue = "CVmuModulo10DataTable"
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

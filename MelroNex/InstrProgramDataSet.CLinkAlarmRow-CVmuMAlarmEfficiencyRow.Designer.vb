Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CLinkAlarmRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_11_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_11_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_11_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_11_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_12_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_12_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_12_00Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_12_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_12_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_12_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_12_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_12_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_12_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_12_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_12_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_12_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_12_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_12_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_12_01Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_12_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_12_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_12_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_12_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_12_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_12_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_12_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_12_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_12_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_13_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_13_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_13_00Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_13_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_13_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_13_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_13_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_13_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_13_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_13_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_13_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_13_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_13_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_13_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_13_01Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_13_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_13_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_13_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_13_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_13_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_13_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_13_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_13_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_13_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_14_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_14_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_14_00Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_14_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_14_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_14_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_14_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_14_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_14_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_14_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_14_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_14_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_14_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_14_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_14_01Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_14_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_14_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_14_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_14_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_14_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_14_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_14_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_14_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_14_01Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CListaImpiantiRow
        Inherits Global.System.Data.DataRow
        
        Private tableCListaImpianti As CListaImpiantiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCListaImpianti = CType(Me.Table,CListaImpiantiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDImpianto() As Integer
            Get
                Return CType(Me(Me.tableCListaImpianti.IDImpiantoColumn),Integer)
            End Get
            Set
                Me(Me.tableCListaImpianti.IDImpiantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_NomeImpianto() As String
            Get
                Try 
                    Return CType(Me(Me.tableCListaImpianti.m_NomeImpiantoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_NomeImpianto' nella tabella 'CListaImpianti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCListaImpianti.m_NomeImpiantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TipoImpianto() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCListaImpianti.m_TipoImpiantoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_TipoImpianto' nella tabella 'CListaImpianti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCListaImpianti.m_TipoImpiantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valore() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCListaImpianti.ValoreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'Valore' nella tabella 'CListaImpianti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCListaImpianti.ValoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_NomeImpiantoNull() As Boolean
            Return Me.IsNull(Me.tableCListaImpianti.m_NomeImpiantoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_NomeImpiantoNull()
            Me(Me.tableCListaImpianti.m_NomeImpiantoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TipoImpiantoNull() As Boolean
            Return Me.IsNull(Me.tableCListaImpianti.m_TipoImpiantoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TipoImpiantoNull()
            Me(Me.tableCListaImpianti.m_TipoImpiantoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValoreNull() As Boolean
            Return Me.IsNull(Me.tableCListaImpianti.ValoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValoreNull()
            Me(Me.tableCListaImpianti.ValoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCGruppoMasterRows() As CGruppoMasterRow()
            If (Me.Table.ChildRelations("ListaImpiantiCGruppoVMU") Is Nothing) Then
                Return New CGruppoMasterRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ListaImpiantiCGruppoVMU")),CGruppoMasterRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCInfoGruppoRows() As CInfoGruppoRow()
            If (Me.Table.ChildRelations("CListaImpiantiCInfoGruppo") Is Nothing) Then
                Return New CInfoGruppoRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CListaImpiantiCInfoGruppo")),CInfoGruppoRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CompatibilityControlRow
        Inherits Global.System.Data.DataRow
        
        Private tableCompatibilityControl As CompatibilityControlDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCompatibilityControl = CType(Me.Table,CompatibilityControlDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableCompatibilityControl.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCompatibilityControl.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_VersionMyDB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCompatibilityControl.m_VersionMyDBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_VersionMyDB' nella tabella 'CompatibilityControl' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompatibilityControl.m_VersionMyDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_ValidVersionSW() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCompatibilityControl.m_ValidVersionSWColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_ValidVersionSW' nella tabella 'CompatibilityControl' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompatibilityControl.m_ValidVersionSWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompatibilityControl.m_Reserved1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Reserved1' nella tabella 'CompatibilityControl' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompatibilityControl.m_Reserved1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCompatibilityControl.m_Reserved2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Reserved2' nella tabella 'CompatibilityControl' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompatibilityControl.m_Reserved2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCompatibilityControl.m_Reserved3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Reserved3' nella tabella 'CompatibilityControl' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompatibilityControl.m_Reserved3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved4() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCompatibilityControl.m_Reserved4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Reserved4' nella tabella 'CompatibilityControl' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompatibilityControl.m_Reserved4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_VersionMyDBNull() As Boolean
            Return Me.IsNull(Me.tableCompatibilityControl.m_VersionMyDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_VersionMyDBNull()
            Me(Me.tableCompatibilityControl.m_VersionMyDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_ValidVersionSWNull() As Boolean
            Return Me.IsNull(Me.tableCompatibilityControl.m_ValidVersionSWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_ValidVersionSWNull()
            Me(Me.tableCompatibilityControl.m_ValidVersionSWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved1Null() As Boolean
            Return Me.IsNull(Me.tableCompatibilityControl.m_Reserved1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved1Null()
            Me(Me.tableCompatibilityControl.m_Reserved1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved2Null() As Boolean
            Return Me.IsNull(Me.tableCompatibilityControl.m_Reserved2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved2Null()
            Me(Me.tableCompatibilityControl.m_Reserved2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved3Null() As Boolean
            Return Me.IsNull(Me.tableCompatibilityControl.m_Reserved3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved3Null()
            Me(Me.tableCompatibilityControl.m_Reserved3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved4Null() As Boolean
            Return Me.IsNull(Me.tableCompatibilityControl.m_Reserved4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved4Null()
            Me(Me.tableCompatibilityControl.m_Reserved4Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CResetCmdRow
        Inherits Global.System.Data.DataRow
        
        Private tableCResetCmd As CResetCmdDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCResetCmd = CType(Me.Table,CResetCmdDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableCResetCmd.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCResetCmd.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDGruppo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCResetCmd.IDGruppoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'IDGruppo' nella tabella 'CResetCmd' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCResetCmd.IDGruppoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_ListResetCmd() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCResetCmd.m_ListResetCmdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_ListResetCmd' nella tabella 'CResetCmd' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCResetCmd.m_ListResetCmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CGruppoMasterRow() As CGruppoMasterRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CGruppoMasterCResetCmd")),CGruppoMasterRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CGruppoMasterCResetCmd"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDGruppoNull() As Boolean
            Return Me.IsNull(Me.tableCResetCmd.IDGruppoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDGruppoNull()
            Me(Me.tableCResetCmd.IDGruppoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_ListResetCmdNull() As Boolean
            Return Me.IsNull(Me.tableCResetCmd.m_ListResetCmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_ListResetCmdNull()
            Me(Me.tableCResetCmd.m_ListResetCmdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CVmuMAlarmEfficiencyRow
        Inherits Global.System.Data.DataRow
        
        Private tableCVmuMAlarmEfficiency As CVmuMAlarmEfficiencyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCVmuMAlarmEfficiency = CType(Me.Table,CVmuMAlarmEfficiencyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableCVmuMAlarmEfficiency.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCVmuMAlarmEfficiency.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDGruppo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMAlarmEfficiency.IDGruppoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'IDGruppo' nella tabella 'CVmuMAlarmEfficiency' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMAlarmEfficiency.IDGruppoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_DigitalInputPrescaler() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMAlarmEfficiency.m_DigitalInputPrescalerColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_DigitalInputPrescaler' nella tabella 'CVmuMAlarmEffic"& _ 
                            "iency' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMAlarmEfficiency.m_DigitalInputPrescalerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_AlarmLink() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMAlarmEfficiency.m_AlarmLinkColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_AlarmLink' nella tabella 'CVmuMAlarmEfficiency' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMAlarmEfficiency.m_AlarmLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_SetPoint1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMAlarmEfficiency.m_SetPoint1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_SetPoint1' nella tabella 'CVmuMAlarmEfficiency' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMAlarmEfficiency.m_SetPoint1Column) = value
            End Set
        End Property
        
    End Class
    
End Class

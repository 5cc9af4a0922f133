Option Strict Off
Option Explicit On

Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CFuseDatiInputRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Imod_reverse() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCFuseDatiInput.m_Imod_reverseColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Imod_reverse' nella tabella 'CFuseDatiInput' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFuseDatiInput.m_Imod_reverseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Voc() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCFuseDatiInput.m_VocColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Voc' nella tabella 'CFuseDatiInput' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFuseDatiInput.m_VocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Vmpp() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCFuseDatiInput.m_VmppColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Vmpp' nella tabella 'CFuseDatiInput' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFuseDatiInput.m_VmppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Alfa_Isc() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCFuseDatiInput.m_Alfa_IscColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Alfa_Isc' nella tabella 'CFuseDatiInput' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFuseDatiInput.m_Alfa_IscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Beta_Voc() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCFuseDatiInput.m_Beta_VocColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Beta_Voc' nella tabella 'CFuseDatiInput' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFuseDatiInput.m_Beta_VocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Tmax_cell() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCFuseDatiInput.m_Tmax_cellColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Tmax_cell' nella tabella 'CFuseDatiInput' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFuseDatiInput.m_Tmax_cellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_N_Pannelli_Serie() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCFuseDatiInput.m_N_Pannelli_SerieColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_N_Pannelli_Serie' nella tabella 'CFuseDatiInput' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCFuseDatiInput.m_N_Pannelli_SerieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_N_Stringhe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCFuseDatiInput.m_N_StringheColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_N_Stringhe' nella tabella 'CFuseDatiInput' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFuseDatiInput.m_N_StringheColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Tamb_ext_max() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCFuseDatiInput.m_Tamb_ext_maxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Tamb_ext_max' nella tabella 'CFuseDatiInput' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFuseDatiInput.m_Tamb_ext_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Tmin_mod() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCFuseDatiInput.m_Tmin_modColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Tmin_mod' nella tabella 'CFuseDatiInput' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFuseDatiInput.m_Tmin_modColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Irr() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCFuseDatiInput.m_IrrColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Irr' nella tabella 'CFuseDatiInput' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFuseDatiInput.m_IrrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TBox_max() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCFuseDatiInput.m_TBox_maxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TBox_max' nella tabella 'CFuseDatiInput' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFuseDatiInput.m_TBox_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_UnitaIngFormat() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCFuseDatiInput.m_UnitaIngFormatColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_UnitaIngFormat' nella tabella 'CFuseDatiInput' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCFuseDatiInput.m_UnitaIngFormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved01() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCFuseDatiInput.m_Reserved01Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved01' nella tabella 'CFuseDatiInput' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFuseDatiInput.m_Reserved01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved02() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCFuseDatiInput.m_Reserved02Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved02' nella tabella 'CFuseDatiInput' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFuseDatiInput.m_Reserved02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved03() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCFuseDatiInput.m_Reserved03Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved03' nella tabella 'CFuseDatiInput' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFuseDatiInput.m_Reserved03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved04() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCFuseDatiInput.m_Reserved04Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved04' nella tabella 'CFuseDatiInput' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFuseDatiInput.m_Reserved04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved05() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCFuseDatiInput.m_Reserved05Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved05' nella tabella 'CFuseDatiInput' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFuseDatiInput.m_Reserved05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved06() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCFuseDatiInput.m_Reserved06Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved06' nella tabella 'CFuseDatiInput' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFuseDatiInput.m_Reserved06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved07() As String
            Get
                Try 
                    Return CType(Me(Me.tableCFuseDatiInput.m_Reserved07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved07' nella tabella 'CFuseDatiInput' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFuseDatiInput.m_Reserved07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CGruppoMasterRow() As CGruppoMasterRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CGruppoMasterFuseDatiInput")),CGruppoMasterRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CGruppoMasterFuseDatiInput"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDGruppoNull() As Boolean
            Return Me.IsNull(Me.tableCFuseDatiInput.IDGruppoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDGruppoNull()
            Me(Me.tableCFuseDatiInput.IDGruppoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_ImppNull() As Boolean
            Return Me.IsNull(Me.tableCFuseDatiInput.m_ImppColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_ImppNull()
            Me(Me.tableCFuseDatiInput.m_ImppColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Isc_stcNull() As Boolean
            Return Me.IsNull(Me.tableCFuseDatiInput.m_Isc_stcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Isc_stcNull()
            Me(Me.tableCFuseDatiInput.m_Isc_stcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_CalcutateIrNull() As Boolean
            Return Me.IsNull(Me.tableCFuseDatiInput.m_CalcutateIrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_CalcutateIrNull()
            Me(Me.tableCFuseDatiInput.m_CalcutateIrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Imod_reverseNull() As Boolean
            Return Me.IsNull(Me.tableCFuseDatiInput.m_Imod_reverseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Imod_reverseNull()
            Me(Me.tableCFuseDatiInput.m_Imod_reverseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_VocNull() As Boolean
            Return Me.IsNull(Me.tableCFuseDatiInput.m_VocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_VocNull()
            Me(Me.tableCFuseDatiInput.m_VocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_VmppNull() As Boolean
            Return Me.IsNull(Me.tableCFuseDatiInput.m_VmppColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_VmppNull()
            Me(Me.tableCFuseDatiInput.m_VmppColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Alfa_IscNull() As Boolean
            Return Me.IsNull(Me.tableCFuseDatiInput.m_Alfa_IscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Alfa_IscNull()
            Me(Me.tableCFuseDatiInput.m_Alfa_IscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Beta_VocNull() As Boolean
            Return Me.IsNull(Me.tableCFuseDatiInput.m_Beta_VocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Beta_VocNull()
            Me(Me.tableCFuseDatiInput.m_Beta_VocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Tmax_cellNull() As Boolean
            Return Me.IsNull(Me.tableCFuseDatiInput.m_Tmax_cellColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Tmax_cellNull()
            Me(Me.tableCFuseDatiInput.m_Tmax_cellColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_N_Pannelli_SerieNull() As Boolean
            Return Me.IsNull(Me.tableCFuseDatiInput.m_N_Pannelli_SerieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_N_Pannelli_SerieNull()
            Me(Me.tableCFuseDatiInput.m_N_Pannelli_SerieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_N_StringheNull() As Boolean
            Return Me.IsNull(Me.tableCFuseDatiInput.m_N_StringheColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_N_StringheNull()
            Me(Me.tableCFuseDatiInput.m_N_StringheColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Tamb_ext_maxNull() As Boolean
            Return Me.IsNull(Me.tableCFuseDatiInput.m_Tamb_ext_maxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Tamb_ext_maxNull()
            Me(Me.tableCFuseDatiInput.m_Tamb_ext_maxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Tmin_modNull() As Boolean
            Return Me.IsNull(Me.tableCFuseDatiInput.m_Tmin_modColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Tmin_modNull()
            Me(Me.tableCFuseDatiInput.m_Tmin_modColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_IrrNull() As Boolean
            Return Me.IsNull(Me.tableCFuseDatiInput.m_IrrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_IrrNull()
            Me(Me.tableCFuseDatiInput.m_IrrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TBox_maxNull() As Boolean
            Return Me.IsNull(Me.tableCFuseDatiInput.m_TBox_maxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TBox_maxNull()
            Me(Me.tableCFuseDatiInput.m_TBox_maxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_UnitaIngFormatNull() As Boolean
            Return Me.IsNull(Me.tableCFuseDatiInput.m_UnitaIngFormatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_UnitaIngFormatNull()
            Me(Me.tableCFuseDatiInput.m_UnitaIngFormatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved01Null() As Boolean
            Return Me.IsNull(Me.tableCFuseDatiInput.m_Reserved01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved01Null()
            Me(Me.tableCFuseDatiInput.m_Reserved01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved02Null() As Boolean
            Return Me.IsNull(Me.tableCFuseDatiInput.m_Reserved02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved02Null()
            Me(Me.tableCFuseDatiInput.m_Reserved02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved03Null() As Boolean
            Return Me.IsNull(Me.tableCFuseDatiInput.m_Reserved03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved03Null()
            Me(Me.tableCFuseDatiInput.m_Reserved03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved04Null() As Boolean
            Return Me.IsNull(Me.tableCFuseDatiInput.m_Reserved04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved04Null()
            Me(Me.tableCFuseDatiInput.m_Reserved04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved05Null() As Boolean
            Return Me.IsNull(Me.tableCFuseDatiInput.m_Reserved05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved05Null()
            Me(Me.tableCFuseDatiInput.m_Reserved05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved06Null() As Boolean
            Return Me.IsNull(Me.tableCFuseDatiInput.m_Reserved06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved06Null()
            Me(Me.tableCFuseDatiInput.m_Reserved06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved07Null() As Boolean
            Return Me.IsNull(Me.tableCFuseDatiInput.m_Reserved07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved07Null()
            Me(Me.tableCFuseDatiInput.m_Reserved07Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CodiceInfoFusibiliRow
        Inherits Global.System.Data.DataRow
        
        Private tableCodiceInfoFusibili As CodiceInfoFusibiliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCodiceInfoFusibili = CType(Me.Table,CodiceInfoFusibiliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDFuse() As Integer
            Get
                Return CType(Me(Me.tableCodiceInfoFusibili.IDFuseColumn),Integer)
            End Get
            Set
                Me(Me.tableCodiceInfoFusibili.IDFuseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDProduttoreFuse() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCodiceInfoFusibili.IDProduttoreFuseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDProduttoreFuse' nella tabella 'CodiceInfoFusibili' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiceInfoFusibili.IDProduttoreFuseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_FuseCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableCodiceInfoFusibili.m_FuseCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_FuseCode' nella tabella 'CodiceInfoFusibili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiceInfoFusibili.m_FuseCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Upmin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCodiceInfoFusibili.m_UpminColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Upmin' nella tabella 'CodiceInfoFusibili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiceInfoFusibili.m_UpminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_In_Chosen() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCodiceInfoFusibili.m_In_ChosenColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_In_Chosen' nella tabella 'CodiceInfoFusibili' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiceInfoFusibili.m_In_ChosenColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

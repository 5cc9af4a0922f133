Option Strict Off
Option Explicit On

Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CFusibileGruppoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Kth() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.m_KthColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Kth' nella tabella 'CFusibileGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.m_KthColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_In_calc() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.m_In_calcColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_In_calc' nella tabella 'CFusibileGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.m_In_calcColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Upmin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.m_UpminColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Upmin' nella tabella 'CFusibileGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.m_UpminColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Check00() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.m_Check00Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Check00' nella tabella 'CFusibileGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.m_Check00Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Check01() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.m_Check01Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Check01' nella tabella 'CFusibileGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.m_Check01Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Check02() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.m_Check02Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Check02' nella tabella 'CFusibileGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.m_Check02Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Check03() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.m_Check03Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Check03' nella tabella 'CFusibileGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.m_Check03Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Check04() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.m_Check04Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Check04' nella tabella 'CFusibileGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.m_Check04Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Check05() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.m_Check05Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Check05' nella tabella 'CFusibileGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.m_Check05Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_PWImppCustomFuse() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.m_PWImppCustomFuseColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_PWImppCustomFuse' nella tabella 'CFusibileGruppo' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.m_PWImppCustomFuseColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_KthCustomFuse() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.m_KthCustomFuseColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_KthCustomFuse' nella tabella 'CFusibileGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.m_KthCustomFuseColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_In_Chosen_CustomFuse() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.m_In_Chosen_CustomFuseColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_In_Chosen_CustomFuse' nella tabella 'CFusibileGruppo' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.m_In_Chosen_CustomFuseColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_UpminCustomFuse() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.m_UpminCustomFuseColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_UpminCustomFuse' nella tabella 'CFusibileGruppo' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.m_UpminCustomFuseColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved01() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.m_Reserved01Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved01' nella tabella 'CFusibileGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.m_Reserved01Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved02() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.m_Reserved02Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved02' nella tabella 'CFusibileGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.m_Reserved02Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved03() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.m_Reserved03Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved03' nella tabella 'CFusibileGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.m_Reserved03Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved04() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.m_Reserved04Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved04' nella tabella 'CFusibileGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.m_Reserved04Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved05() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.m_Reserved05Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved05' nella tabella 'CFusibileGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.m_Reserved05Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved06() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.m_Reserved06Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved06' nella tabella 'CFusibileGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.m_Reserved06Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved07() As String
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.m_Reserved07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved07' nella tabella 'CFusibileGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.m_Reserved07Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CGruppoMasterRow() As CGruppoMasterRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CGruppoMasterFusibileGruppo1")),CGruppoMasterRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CGruppoMasterFusibileGruppo1"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDGruppoNull() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.IDGruppoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDGruppoNull()
            Me(Me.tableCFusibileGruppo.IDGruppoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_FindTestFuseTypeNull() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.m_FindTestFuseTypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_FindTestFuseTypeNull()
            Me(Me.tableCFusibileGruppo.m_FindTestFuseTypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_IDFuseNull() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.m_IDFuseColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_IDFuseNull()
            Me(Me.tableCFusibileGruppo.m_IDFuseColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_DenominazioneFuseNull() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.m_DenominazioneFuseColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_DenominazioneFuseNull()
            Me(Me.tableCFusibileGruppo.m_DenominazioneFuseColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_In_ChosenNull() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.m_In_ChosenColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_In_ChosenNull()
            Me(Me.tableCFusibileGruppo.m_In_ChosenColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_PW100Null() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.m_PW100Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_PW100Null()
            Me(Me.tableCFusibileGruppo.m_PW100Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_PWImppNull() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.m_PWImppColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_PWImppNull()
            Me(Me.tableCFusibileGruppo.m_PWImppColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_KthNull() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.m_KthColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_KthNull()
            Me(Me.tableCFusibileGruppo.m_KthColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_In_calcNull() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.m_In_calcColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_In_calcNull()
            Me(Me.tableCFusibileGruppo.m_In_calcColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_UpminNull() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.m_UpminColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_UpminNull()
            Me(Me.tableCFusibileGruppo.m_UpminColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Check00Null() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.m_Check00Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Check00Null()
            Me(Me.tableCFusibileGruppo.m_Check00Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Check01Null() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.m_Check01Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Check01Null()
            Me(Me.tableCFusibileGruppo.m_Check01Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Check02Null() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.m_Check02Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Check02Null()
            Me(Me.tableCFusibileGruppo.m_Check02Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Check03Null() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.m_Check03Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Check03Null()
            Me(Me.tableCFusibileGruppo.m_Check03Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Check04Null() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.m_Check04Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Check04Null()
            Me(Me.tableCFusibileGruppo.m_Check04Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Check05Null() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.m_Check05Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Check05Null()
            Me(Me.tableCFusibileGruppo.m_Check05Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_PWImppCustomFuseNull() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.m_PWImppCustomFuseColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_PWImppCustomFuseNull()
            Me(Me.tableCFusibileGruppo.m_PWImppCustomFuseColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_KthCustomFuseNull() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.m_KthCustomFuseColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_KthCustomFuseNull()
            Me(Me.tableCFusibileGruppo.m_KthCustomFuseColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_In_Chosen_CustomFuseNull() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.m_In_Chosen_CustomFuseColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_In_Chosen_CustomFuseNull()
            Me(Me.tableCFusibileGruppo.m_In_Chosen_CustomFuseColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_UpminCustomFuseNull() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.m_UpminCustomFuseColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_UpminCustomFuseNull()
            Me(Me.tableCFusibileGruppo.m_UpminCustomFuseColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved01Null() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.m_Reserved01Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved01Null()
            Me(Me.tableCFusibileGruppo.m_Reserved01Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved02Null() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.m_Reserved02Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved02Null()
            Me(Me.tableCFusibileGruppo.m_Reserved02Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved03Null() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.m_Reserved03Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved03Null()
            Me(Me.tableCFusibileGruppo.m_Reserved03Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved04Null() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.m_Reserved04Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved04Null()
            Me(Me.tableCFusibileGruppo.m_Reserved04Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved05Null() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.m_Reserved05Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved05Null()
            Me(Me.tableCFusibileGruppo.m_Reserved05Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved06Null() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.m_Reserved06Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved06Null()
            Me(Me.tableCFusibileGruppo.m_Reserved06Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved07Null() As Boolean
            Return Me.IsNull(Me.tableCFusibileGruppo.m_Reserved07Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved07Null()
            Me(Me.tableCFusibileGruppo.m_Reserved07Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CGruppoMasterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CGruppoMasterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CGruppoMasterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CGruppoMasterRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CLinkAlarmRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CLinkAlarmRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CLinkAlarmRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CLinkAlarmRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CListaImpiantiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CListaImpiantiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CListaImpiantiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CListaImpiantiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CompatibilityControlRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CompatibilityControlRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CompatibilityControlRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CompatibilityControlRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

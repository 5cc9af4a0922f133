Option Strict Off
Option Explicit On

Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CodiceInfoFusibiliRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_WattLossDichiarati70x100InChosen() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCodiceInfoFusibili.m_WattLossDichiarati70x100InChosenColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_WattLossDichiarati70x100InChosen' nella tabella 'Codice"& _ 
                            "InfoFusibili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiceInfoFusibili.m_WattLossDichiarati70x100InChosenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_WattLossDichiarati80x100InChosen() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCodiceInfoFusibili.m_WattLossDichiarati80x100InChosenColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_WattLossDichiarati80x100InChosen' nella tabella 'Codice"& _ 
                            "InfoFusibili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiceInfoFusibili.m_WattLossDichiarati80x100InChosenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_WattLossDichiarati100x100InChosen() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCodiceInfoFusibili.m_WattLossDichiarati100x100InChosenColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_WattLossDichiarati100x100InChosen' nella tabella 'Codice"& _ 
                            "InfoFusibili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiceInfoFusibili.m_WattLossDichiarati100x100InChosenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_WattLossMisurati70x100InChosen() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCodiceInfoFusibili.m_WattLossMisurati70x100InChosenColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_WattLossMisurati70x100InChosen' nella tabella 'CodiceIn"& _ 
                            "foFusibili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiceInfoFusibili.m_WattLossMisurati70x100InChosenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_WattLossMisurati80x100InChosen() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCodiceInfoFusibili.m_WattLossMisurati80x100InChosenColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_WattLossMisurati80x100InChosen' nella tabella 'CodiceIn"& _ 
                            "foFusibili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiceInfoFusibili.m_WattLossMisurati80x100InChosenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_WattLossMisurati100x100InChosen() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCodiceInfoFusibili.m_WattLossMisurati100x100InChosenColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_WattLossMisurati100x100InChosen' nella tabella 'CodiceIn"& _ 
                            "foFusibili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiceInfoFusibili.m_WattLossMisurati100x100InChosenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_SelezioneModoCalcolo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCodiceInfoFusibili.m_SelezioneModoCalcoloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_SelezioneModoCalcolo' nella tabella 'CodiceInfoFusibili"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiceInfoFusibili.m_SelezioneModoCalcoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_A2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCodiceInfoFusibili.m_A2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_A2' nella tabella 'CodiceInfoFusibili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiceInfoFusibili.m_A2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Kzs() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCodiceInfoFusibili.m_KzsColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Kzs' nella tabella 'CodiceInfoFusibili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiceInfoFusibili.m_KzsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_A1_45_Gradi() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCodiceInfoFusibili.m_A1_45_GradiColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_A1_45_Gradi' nella tabella 'CodiceInfoFusibili' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiceInfoFusibili.m_A1_45_GradiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_KA1_45_Gradi() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCodiceInfoFusibili.m_KA1_45_GradiColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_KA1_45_Gradi' nella tabella 'CodiceInfoFusibili' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiceInfoFusibili.m_KA1_45_GradiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Krev() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCodiceInfoFusibili.m_KrevColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Krev' nella tabella 'CodiceInfoFusibili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiceInfoFusibili.m_KrevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Kuoc() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCodiceInfoFusibili.m_KuocColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Kuoc' nella tabella 'CodiceInfoFusibili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiceInfoFusibili.m_KuocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCodiceInfoFusibili.m_Reserved1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved1' nella tabella 'CodiceInfoFusibili' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiceInfoFusibili.m_Reserved1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCodiceInfoFusibili.m_Reserved2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved2' nella tabella 'CodiceInfoFusibili' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiceInfoFusibili.m_Reserved2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCodiceInfoFusibili.m_Reserved3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved3' nella tabella 'CodiceInfoFusibili' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiceInfoFusibili.m_Reserved3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCodiceInfoFusibili.m_Reserved4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved4' nella tabella 'CodiceInfoFusibili' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiceInfoFusibili.m_Reserved4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProduttoriFusibiliRow() As ProduttoriFusibiliRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ProduttoriFusibiliCodiceInfoFusibili1")),ProduttoriFusibiliRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ProduttoriFusibiliCodiceInfoFusibili1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDProduttoreFuseNull() As Boolean
            Return Me.IsNull(Me.tableCodiceInfoFusibili.IDProduttoreFuseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDProduttoreFuseNull()
            Me(Me.tableCodiceInfoFusibili.IDProduttoreFuseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_FuseCodeNull() As Boolean
            Return Me.IsNull(Me.tableCodiceInfoFusibili.m_FuseCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_FuseCodeNull()
            Me(Me.tableCodiceInfoFusibili.m_FuseCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_UpminNull() As Boolean
            Return Me.IsNull(Me.tableCodiceInfoFusibili.m_UpminColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_UpminNull()
            Me(Me.tableCodiceInfoFusibili.m_UpminColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_In_ChosenNull() As Boolean
            Return Me.IsNull(Me.tableCodiceInfoFusibili.m_In_ChosenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_In_ChosenNull()
            Me(Me.tableCodiceInfoFusibili.m_In_ChosenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_WattLossDichiarati70x100InChosenNull() As Boolean
            Return Me.IsNull(Me.tableCodiceInfoFusibili.m_WattLossDichiarati70x100InChosenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_WattLossDichiarati70x100InChosenNull()
            Me(Me.tableCodiceInfoFusibili.m_WattLossDichiarati70x100InChosenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_WattLossDichiarati80x100InChosenNull() As Boolean
            Return Me.IsNull(Me.tableCodiceInfoFusibili.m_WattLossDichiarati80x100InChosenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_WattLossDichiarati80x100InChosenNull()
            Me(Me.tableCodiceInfoFusibili.m_WattLossDichiarati80x100InChosenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_WattLossDichiarati100x100InChosenNull() As Boolean
            Return Me.IsNull(Me.tableCodiceInfoFusibili.m_WattLossDichiarati100x100InChosenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_WattLossDichiarati100x100InChosenNull()
            Me(Me.tableCodiceInfoFusibili.m_WattLossDichiarati100x100InChosenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_WattLossMisurati70x100InChosenNull() As Boolean
            Return Me.IsNull(Me.tableCodiceInfoFusibili.m_WattLossMisurati70x100InChosenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_WattLossMisurati70x100InChosenNull()
            Me(Me.tableCodiceInfoFusibili.m_WattLossMisurati70x100InChosenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_WattLossMisurati80x100InChosenNull() As Boolean
            Return Me.IsNull(Me.tableCodiceInfoFusibili.m_WattLossMisurati80x100InChosenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_WattLossMisurati80x100InChosenNull()
            Me(Me.tableCodiceInfoFusibili.m_WattLossMisurati80x100InChosenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_WattLossMisurati100x100InChosenNull() As Boolean
            Return Me.IsNull(Me.tableCodiceInfoFusibili.m_WattLossMisurati100x100InChosenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_WattLossMisurati100x100InChosenNull()
            Me(Me.tableCodiceInfoFusibili.m_WattLossMisurati100x100InChosenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_SelezioneModoCalcoloNull() As Boolean
            Return Me.IsNull(Me.tableCodiceInfoFusibili.m_SelezioneModoCalcoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_SelezioneModoCalcoloNull()
            Me(Me.tableCodiceInfoFusibili.m_SelezioneModoCalcoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_A2Null() As Boolean
            Return Me.IsNull(Me.tableCodiceInfoFusibili.m_A2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_A2Null()
            Me(Me.tableCodiceInfoFusibili.m_A2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_KzsNull() As Boolean
            Return Me.IsNull(Me.tableCodiceInfoFusibili.m_KzsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_KzsNull()
            Me(Me.tableCodiceInfoFusibili.m_KzsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_A1_45_GradiNull() As Boolean
            Return Me.IsNull(Me.tableCodiceInfoFusibili.m_A1_45_GradiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_A1_45_GradiNull()
            Me(Me.tableCodiceInfoFusibili.m_A1_45_GradiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_KA1_45_GradiNull() As Boolean
            Return Me.IsNull(Me.tableCodiceInfoFusibili.m_KA1_45_GradiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_KA1_45_GradiNull()
            Me(Me.tableCodiceInfoFusibili.m_KA1_45_GradiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_KrevNull() As Boolean
            Return Me.IsNull(Me.tableCodiceInfoFusibili.m_KrevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_KrevNull()
            Me(Me.tableCodiceInfoFusibili.m_KrevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_KuocNull() As Boolean
            Return Me.IsNull(Me.tableCodiceInfoFusibili.m_KuocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_KuocNull()
            Me(Me.tableCodiceInfoFusibili.m_KuocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved1Null() As Boolean
            Return Me.IsNull(Me.tableCodiceInfoFusibili.m_Reserved1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved1Null()
            Me(Me.tableCodiceInfoFusibili.m_Reserved1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved2Null() As Boolean
            Return Me.IsNull(Me.tableCodiceInfoFusibili.m_Reserved2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved2Null()
            Me(Me.tableCodiceInfoFusibili.m_Reserved2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved3Null() As Boolean
            Return Me.IsNull(Me.tableCodiceInfoFusibili.m_Reserved3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved3Null()
            Me(Me.tableCodiceInfoFusibili.m_Reserved3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved4Null() As Boolean
            Return Me.IsNull(Me.tableCodiceInfoFusibili.m_Reserved4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved4Null()
            Me(Me.tableCodiceInfoFusibili.m_Reserved4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCoeffDeratingRows() As CoeffDeratingRow()
            If (Me.Table.ChildRelations("CodiceInfoFusibiliCoeffDerating1") Is Nothing) Then
                Return New CoeffDeratingRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CodiceInfoFusibiliCoeffDerating1")),CoeffDeratingRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CFusibileGruppoRow
        Inherits Global.System.Data.DataRow
        
        Private tableCFusibileGruppo As CFusibileGruppoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCFusibileGruppo = CType(Me.Table,CFusibileGruppoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableCFusibileGruppo.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCFusibileGruppo.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDGruppo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.IDGruppoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDGruppo' nella tabella 'CFusibileGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.IDGruppoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_FindTestFuseType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.m_FindTestFuseTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_FindTestFuseType' nella tabella 'CFusibileGruppo' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.m_FindTestFuseTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_IDFuse() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.m_IDFuseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_IDFuse' nella tabella 'CFusibileGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.m_IDFuseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_DenominazioneFuse() As String
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.m_DenominazioneFuseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_DenominazioneFuse' nella tabella 'CFusibileGruppo' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.m_DenominazioneFuseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_In_Chosen() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.m_In_ChosenColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_In_Chosen' nella tabella 'CFusibileGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.m_In_ChosenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_PW100() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.m_PW100Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_PW100' nella tabella 'CFusibileGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.m_PW100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_PWImpp() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCFusibileGruppo.m_PWImppColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_PWImpp' nella tabella 'CFusibileGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFusibileGruppo.m_PWImppColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

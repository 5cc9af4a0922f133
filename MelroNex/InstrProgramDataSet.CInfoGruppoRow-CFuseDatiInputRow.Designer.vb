Option Strict Off
Option Explicit On

Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CInfoGruppoRow
        Inherits Global.System.Data.DataRow
        
        Private tableCInfoGruppo As CInfoGruppoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCInfoGruppo = CType(Me.Table,CInfoGruppoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableCInfoGruppo.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCInfoGruppo.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDImpianto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCInfoGruppo.IDImpiantoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDImpianto' nella tabella 'CInfoGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCInfoGruppo.IDImpiantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDGruppo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCInfoGruppo.IDGruppoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDGruppo' nella tabella 'CInfoGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCInfoGruppo.IDGruppoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_DataCreazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableCInfoGruppo.m_DataCreazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_DataCreazione' nella tabella 'CInfoGruppo' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableCInfoGruppo.m_DataCreazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_DataVariazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableCInfoGruppo.m_DataVariazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_DataVariazione' nella tabella 'CInfoGruppo' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableCInfoGruppo.m_DataVariazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_DownloadToVMU() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCInfoGruppo.m_DownloadToVMUColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_DownloadToVMU' nella tabella 'CInfoGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCInfoGruppo.m_DownloadToVMUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCInfoGruppo.m_Reserved1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved1' nella tabella 'CInfoGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCInfoGruppo.m_Reserved1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCInfoGruppo.m_Reserved2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved2' nella tabella 'CInfoGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCInfoGruppo.m_Reserved2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCInfoGruppo.m_Reserved3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved3' nella tabella 'CInfoGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCInfoGruppo.m_Reserved3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCInfoGruppo.m_Reserved4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved4' nella tabella 'CInfoGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCInfoGruppo.m_Reserved4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCInfoGruppo.m_Reserved5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved5' nella tabella 'CInfoGruppo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCInfoGruppo.m_Reserved5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CGruppoMasterRow() As CGruppoMasterRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CGruppoMasterCInfoGruppo")),CGruppoMasterRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CGruppoMasterCInfoGruppo"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CListaImpiantiRow() As CListaImpiantiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CListaImpiantiCInfoGruppo")),CListaImpiantiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CListaImpiantiCInfoGruppo"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDImpiantoNull() As Boolean
            Return Me.IsNull(Me.tableCInfoGruppo.IDImpiantoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDImpiantoNull()
            Me(Me.tableCInfoGruppo.IDImpiantoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDGruppoNull() As Boolean
            Return Me.IsNull(Me.tableCInfoGruppo.IDGruppoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDGruppoNull()
            Me(Me.tableCInfoGruppo.IDGruppoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_DataCreazioneNull() As Boolean
            Return Me.IsNull(Me.tableCInfoGruppo.m_DataCreazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_DataCreazioneNull()
            Me(Me.tableCInfoGruppo.m_DataCreazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_DataVariazioneNull() As Boolean
            Return Me.IsNull(Me.tableCInfoGruppo.m_DataVariazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_DataVariazioneNull()
            Me(Me.tableCInfoGruppo.m_DataVariazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_DownloadToVMUNull() As Boolean
            Return Me.IsNull(Me.tableCInfoGruppo.m_DownloadToVMUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_DownloadToVMUNull()
            Me(Me.tableCInfoGruppo.m_DownloadToVMUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved1Null() As Boolean
            Return Me.IsNull(Me.tableCInfoGruppo.m_Reserved1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved1Null()
            Me(Me.tableCInfoGruppo.m_Reserved1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved2Null() As Boolean
            Return Me.IsNull(Me.tableCInfoGruppo.m_Reserved2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved2Null()
            Me(Me.tableCInfoGruppo.m_Reserved2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved3Null() As Boolean
            Return Me.IsNull(Me.tableCInfoGruppo.m_Reserved3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved3Null()
            Me(Me.tableCInfoGruppo.m_Reserved3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved4Null() As Boolean
            Return Me.IsNull(Me.tableCInfoGruppo.m_Reserved4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved4Null()
            Me(Me.tableCInfoGruppo.m_Reserved4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved5Null() As Boolean
            Return Me.IsNull(Me.tableCInfoGruppo.m_Reserved5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved5Null()
            Me(Me.tableCInfoGruppo.m_Reserved5Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProduttoriFusibiliRow
        Inherits Global.System.Data.DataRow
        
        Private tableProduttoriFusibili As ProduttoriFusibiliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProduttoriFusibili = CType(Me.Table,ProduttoriFusibiliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDProduttoreFuse() As Integer
            Get
                Return CType(Me(Me.tableProduttoriFusibili.IDProduttoreFuseColumn),Integer)
            End Get
            Set
                Me(Me.tableProduttoriFusibili.IDProduttoreFuseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomeProduttore() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduttoriFusibili.NomeProduttoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeProduttore' nella tabella 'ProduttoriFusibili' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduttoriFusibili.NomeProduttoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved1() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduttoriFusibili.m_Reserved1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved1' nella tabella 'ProduttoriFusibili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduttoriFusibili.m_Reserved1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProduttoriFusibili.m_Reserved2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved2' nella tabella 'ProduttoriFusibili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduttoriFusibili.m_Reserved2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProduttoriFusibili.m_Reserved3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved3' nella tabella 'ProduttoriFusibili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduttoriFusibili.m_Reserved3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProduttoriFusibili.m_Reserved4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved4' nella tabella 'ProduttoriFusibili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduttoriFusibili.m_Reserved4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeProduttoreNull() As Boolean
            Return Me.IsNull(Me.tableProduttoriFusibili.NomeProduttoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeProduttoreNull()
            Me(Me.tableProduttoriFusibili.NomeProduttoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved1Null() As Boolean
            Return Me.IsNull(Me.tableProduttoriFusibili.m_Reserved1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved1Null()
            Me(Me.tableProduttoriFusibili.m_Reserved1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved2Null() As Boolean
            Return Me.IsNull(Me.tableProduttoriFusibili.m_Reserved2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved2Null()
            Me(Me.tableProduttoriFusibili.m_Reserved2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved3Null() As Boolean
            Return Me.IsNull(Me.tableProduttoriFusibili.m_Reserved3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved3Null()
            Me(Me.tableProduttoriFusibili.m_Reserved3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Reserved4Null() As Boolean
            Return Me.IsNull(Me.tableProduttoriFusibili.m_Reserved4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Reserved4Null()
            Me(Me.tableProduttoriFusibili.m_Reserved4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCodiceInfoFusibiliRows() As CodiceInfoFusibiliRow()
            If (Me.Table.ChildRelations("ProduttoriFusibiliCodiceInfoFusibili1") Is Nothing) Then
                Return New CodiceInfoFusibiliRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ProduttoriFusibiliCodiceInfoFusibili1")),CodiceInfoFusibiliRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CoeffDeratingRow
        Inherits Global.System.Data.DataRow
        
        Private tableCoeffDerating As CoeffDeratingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCoeffDerating = CType(Me.Table,CoeffDeratingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableCoeffDerating.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCoeffDerating.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDFuse() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCoeffDerating.IDFuseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDFuse' nella tabella 'CoeffDerating' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoeffDerating.IDFuseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kth() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCoeffDerating.KthColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Kth' nella tabella 'CoeffDerating' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoeffDerating.KthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tfuse_CalcolataFrom() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCoeffDerating.Tfuse_CalcolataFromColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tfuse_CalcolataFrom' nella tabella 'CoeffDerating' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoeffDerating.Tfuse_CalcolataFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tfuse_CalcolataTo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCoeffDerating.Tfuse_CalcolataToColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tfuse_CalcolataTo' nella tabella 'CoeffDerating' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCoeffDerating.Tfuse_CalcolataToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _CodiceInfoFusibiliRow() As CodiceInfoFusibiliRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CodiceInfoFusibiliCoeffDerating1")),CodiceInfoFusibiliRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CodiceInfoFusibiliCoeffDerating1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDFuseNull() As Boolean
            Return Me.IsNull(Me.tableCoeffDerating.IDFuseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDFuseNull()
            Me(Me.tableCoeffDerating.IDFuseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKthNull() As Boolean
            Return Me.IsNull(Me.tableCoeffDerating.KthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKthNull()
            Me(Me.tableCoeffDerating.KthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTfuse_CalcolataFromNull() As Boolean
            Return Me.IsNull(Me.tableCoeffDerating.Tfuse_CalcolataFromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTfuse_CalcolataFromNull()
            Me(Me.tableCoeffDerating.Tfuse_CalcolataFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTfuse_CalcolataToNull() As Boolean
            Return Me.IsNull(Me.tableCoeffDerating.Tfuse_CalcolataToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTfuse_CalcolataToNull()
            Me(Me.tableCoeffDerating.Tfuse_CalcolataToColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CFuseDatiInputRow
        Inherits Global.System.Data.DataRow
        
        Private tableCFuseDatiInput As CFuseDatiInputDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCFuseDatiInput = CType(Me.Table,CFuseDatiInputDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableCFuseDatiInput.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCFuseDatiInput.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDGruppo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCFuseDatiInput.IDGruppoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDGruppo' nella tabella 'CFuseDatiInput' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFuseDatiInput.IDGruppoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Impp() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCFuseDatiInput.m_ImppColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Impp' nella tabella 'CFuseDatiInput' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFuseDatiInput.m_ImppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Isc_stc() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCFuseDatiInput.m_Isc_stcColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Isc_stc' nella tabella 'CFuseDatiInput' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFuseDatiInput.m_Isc_stcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_CalcutateIr() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCFuseDatiInput.m_CalcutateIrColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_CalcutateIr' nella tabella 'CFuseDatiInput' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFuseDatiInput.m_CalcutateIrColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

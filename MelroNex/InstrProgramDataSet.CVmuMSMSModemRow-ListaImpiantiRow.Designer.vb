Option Strict Off
Option Explicit On

Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CVmuMSMSModemRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_ControlloSMS01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMSMSModem.m_ControlloSMS01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_ControlloSMS01' nella tabella 'CVmuMSMSModem' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMSMSModem.m_ControlloSMS01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_ControlloSMS02() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMSMSModem.m_ControlloSMS02Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_ControlloSMS02' nella tabella 'CVmuMSMSModem' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMSMSModem.m_ControlloSMS02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_ControlloSMS03() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMSMSModem.m_ControlloSMS03Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_ControlloSMS03' nella tabella 'CVmuMSMSModem' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMSMSModem.m_ControlloSMS03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_ControlloSMS04() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMSMSModem.m_ControlloSMS04Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_ControlloSMS04' nella tabella 'CVmuMSMSModem' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMSMSModem.m_ControlloSMS04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_SMSNumber00() As String
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMSMSModem.m_SMSNumber00Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_SMSNumber00' nella tabella 'CVmuMSMSModem' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMSMSModem.m_SMSNumber00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_SMSNumber01() As String
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMSMSModem.m_SMSNumber01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_SMSNumber01' nella tabella 'CVmuMSMSModem' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMSMSModem.m_SMSNumber01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_SMSNumber02() As String
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMSMSModem.m_SMSNumber02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_SMSNumber02' nella tabella 'CVmuMSMSModem' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMSMSModem.m_SMSNumber02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_SMSNumber03() As String
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMSMSModem.m_SMSNumber03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_SMSNumber03' nella tabella 'CVmuMSMSModem' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMSMSModem.m_SMSNumber03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_SMSNumber04() As String
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMSMSModem.m_SMSNumber04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_SMSNumber04' nella tabella 'CVmuMSMSModem' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMSMSModem.m_SMSNumber04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CGruppoMasterRow() As CGruppoMasterRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CGruppoMasterCSMSModem")),CGruppoMasterRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CGruppoMasterCSMSModem"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDGruppoNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMSMSModem.IDGruppoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDGruppoNull()
            Me(Me.tableCVmuMSMSModem.IDGruppoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_LinguaNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMSMSModem.m_LinguaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_LinguaNull()
            Me(Me.tableCVmuMSMSModem.m_LinguaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_GlobalEnableSMSNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMSMSModem.m_GlobalEnableSMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_GlobalEnableSMSNull()
            Me(Me.tableCVmuMSMSModem.m_GlobalEnableSMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_ControlloSMS00Null() As Boolean
            Return Me.IsNull(Me.tableCVmuMSMSModem.m_ControlloSMS00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_ControlloSMS00Null()
            Me(Me.tableCVmuMSMSModem.m_ControlloSMS00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_ControlloSMS01Null() As Boolean
            Return Me.IsNull(Me.tableCVmuMSMSModem.m_ControlloSMS01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_ControlloSMS01Null()
            Me(Me.tableCVmuMSMSModem.m_ControlloSMS01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_ControlloSMS02Null() As Boolean
            Return Me.IsNull(Me.tableCVmuMSMSModem.m_ControlloSMS02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_ControlloSMS02Null()
            Me(Me.tableCVmuMSMSModem.m_ControlloSMS02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_ControlloSMS03Null() As Boolean
            Return Me.IsNull(Me.tableCVmuMSMSModem.m_ControlloSMS03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_ControlloSMS03Null()
            Me(Me.tableCVmuMSMSModem.m_ControlloSMS03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_ControlloSMS04Null() As Boolean
            Return Me.IsNull(Me.tableCVmuMSMSModem.m_ControlloSMS04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_ControlloSMS04Null()
            Me(Me.tableCVmuMSMSModem.m_ControlloSMS04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_SMSNumber00Null() As Boolean
            Return Me.IsNull(Me.tableCVmuMSMSModem.m_SMSNumber00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_SMSNumber00Null()
            Me(Me.tableCVmuMSMSModem.m_SMSNumber00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_SMSNumber01Null() As Boolean
            Return Me.IsNull(Me.tableCVmuMSMSModem.m_SMSNumber01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_SMSNumber01Null()
            Me(Me.tableCVmuMSMSModem.m_SMSNumber01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_SMSNumber02Null() As Boolean
            Return Me.IsNull(Me.tableCVmuMSMSModem.m_SMSNumber02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_SMSNumber02Null()
            Me(Me.tableCVmuMSMSModem.m_SMSNumber02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_SMSNumber03Null() As Boolean
            Return Me.IsNull(Me.tableCVmuMSMSModem.m_SMSNumber03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_SMSNumber03Null()
            Me(Me.tableCVmuMSMSModem.m_SMSNumber03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_SMSNumber04Null() As Boolean
            Return Me.IsNull(Me.tableCVmuMSMSModem.m_SMSNumber04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_SMSNumber04Null()
            Me(Me.tableCVmuMSMSModem.m_SMSNumber04Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CVmuMTempParameterRow
        Inherits Global.System.Data.DataRow
        
        Private tableCVmuMTempParameter As CVmuMTempParameterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCVmuMTempParameter = CType(Me.Table,CVmuMTempParameterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableCVmuMTempParameter.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCVmuMTempParameter.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDGruppo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMTempParameter.IDGruppoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDGruppo' nella tabella 'CVmuMTempParameter' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMTempParameter.IDGruppoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_ProbeTempType() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMTempParameter.m_ProbeTempTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_ProbeTempType' nella tabella 'CVmuMTempParameter' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMTempParameter.m_ProbeTempTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Ch1AlarmLink() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMTempParameter.m_Ch1AlarmLinkColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Ch1AlarmLink' nella tabella 'CVmuMTempParameter' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMTempParameter.m_Ch1AlarmLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Ch1SetPoint1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMTempParameter.m_Ch1SetPoint1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Ch1SetPoint1' nella tabella 'CVmuMTempParameter' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMTempParameter.m_Ch1SetPoint1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Ch1SetPoint2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMTempParameter.m_Ch1SetPoint2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Ch1SetPoint2' nella tabella 'CVmuMTempParameter' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMTempParameter.m_Ch1SetPoint2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Ch1Delay() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMTempParameter.m_Ch1DelayColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Ch1Delay' nella tabella 'CVmuMTempParameter' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMTempParameter.m_Ch1DelayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Ch2AlarmLink() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMTempParameter.m_Ch2AlarmLinkColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Ch2AlarmLink' nella tabella 'CVmuMTempParameter' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMTempParameter.m_Ch2AlarmLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Ch2SetPoint1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMTempParameter.m_Ch2SetPoint1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Ch2SetPoint1' nella tabella 'CVmuMTempParameter' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMTempParameter.m_Ch2SetPoint1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Ch2SetPoint2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMTempParameter.m_Ch2SetPoint2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Ch2SetPoint2' nella tabella 'CVmuMTempParameter' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMTempParameter.m_Ch2SetPoint2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Ch2Delay() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMTempParameter.m_Ch2DelayColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Ch2Delay' nella tabella 'CVmuMTempParameter' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMTempParameter.m_Ch2DelayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CGruppoMasterRow() As CGruppoMasterRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CGruppoVMUCVmuMAlarmTemperatura")),CGruppoMasterRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CGruppoVMUCVmuMAlarmTemperatura"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDGruppoNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMTempParameter.IDGruppoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDGruppoNull()
            Me(Me.tableCVmuMTempParameter.IDGruppoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_ProbeTempTypeNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMTempParameter.m_ProbeTempTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_ProbeTempTypeNull()
            Me(Me.tableCVmuMTempParameter.m_ProbeTempTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Ch1AlarmLinkNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMTempParameter.m_Ch1AlarmLinkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Ch1AlarmLinkNull()
            Me(Me.tableCVmuMTempParameter.m_Ch1AlarmLinkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Ch1SetPoint1Null() As Boolean
            Return Me.IsNull(Me.tableCVmuMTempParameter.m_Ch1SetPoint1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Ch1SetPoint1Null()
            Me(Me.tableCVmuMTempParameter.m_Ch1SetPoint1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Ch1SetPoint2Null() As Boolean
            Return Me.IsNull(Me.tableCVmuMTempParameter.m_Ch1SetPoint2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Ch1SetPoint2Null()
            Me(Me.tableCVmuMTempParameter.m_Ch1SetPoint2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Ch1DelayNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMTempParameter.m_Ch1DelayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Ch1DelayNull()
            Me(Me.tableCVmuMTempParameter.m_Ch1DelayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Ch2AlarmLinkNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMTempParameter.m_Ch2AlarmLinkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Ch2AlarmLinkNull()
            Me(Me.tableCVmuMTempParameter.m_Ch2AlarmLinkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Ch2SetPoint1Null() As Boolean
            Return Me.IsNull(Me.tableCVmuMTempParameter.m_Ch2SetPoint1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Ch2SetPoint1Null()
            Me(Me.tableCVmuMTempParameter.m_Ch2SetPoint1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Ch2SetPoint2Null() As Boolean
            Return Me.IsNull(Me.tableCVmuMTempParameter.m_Ch2SetPoint2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Ch2SetPoint2Null()
            Me(Me.tableCVmuMTempParameter.m_Ch2SetPoint2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Ch2DelayNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMTempParameter.m_Ch2DelayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Ch2DelayNull()
            Me(Me.tableCVmuMTempParameter.m_Ch2DelayColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ListaImpiantiRow
        Inherits Global.System.Data.DataRow
        
        Private tableListaImpianti As ListaImpiantiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableListaImpianti = CType(Me.Table,ListaImpiantiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_NomeImpianto() As String
            Get
                Try 
                    Return CType(Me(Me.tableListaImpianti.m_NomeImpiantoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_NomeImpianto' nella tabella 'ListaImpianti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListaImpianti.m_NomeImpiantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDImpianto() As Integer
            Get
                Return CType(Me(Me.tableListaImpianti.IDImpiantoColumn),Integer)
            End Get
            Set
                Me(Me.tableListaImpianti.IDImpiantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TipoImpianto() As Short
            Get
                Try 
                    Return CType(Me(Me.tableListaImpianti.m_TipoImpiantoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TipoImpianto' nella tabella 'ListaImpianti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListaImpianti.m_TipoImpiantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_NomeImpiantoNull() As Boolean
            Return Me.IsNull(Me.tableListaImpianti.m_NomeImpiantoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_NomeImpiantoNull()
            Me(Me.tableListaImpianti.m_NomeImpiantoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TipoImpiantoNull() As Boolean
            Return Me.IsNull(Me.tableListaImpianti.m_TipoImpiantoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TipoImpiantoNull()
            Me(Me.tableListaImpianti.m_TipoImpiantoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class

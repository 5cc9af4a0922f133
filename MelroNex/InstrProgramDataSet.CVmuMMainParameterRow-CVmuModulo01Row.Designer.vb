Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CVmuMMainParameterRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_StringControlFunctionNull()
            Me(Me.tableCVmuMMainParameter.m_StringControlFunctionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_PasswordNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMMainParameter.m_PasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_PasswordNull()
            Me(Me.tableCVmuMMainParameter.m_PasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_BaudRateNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMMainParameter.m_BaudRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_BaudRateNull()
            Me(Me.tableCVmuMMainParameter.m_BaudRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_UnitaIngFormatNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMMainParameter.m_UnitaIngFormatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_UnitaIngFormatNull()
            Me(Me.tableCVmuMMainParameter.m_UnitaIngFormatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_ClockFormatNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMMainParameter.m_ClockFormatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_ClockFormatNull()
            Me(Me.tableCVmuMMainParameter.m_ClockFormatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_MonthSolarToLegalNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMMainParameter.m_MonthSolarToLegalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_MonthSolarToLegalNull()
            Me(Me.tableCVmuMMainParameter.m_MonthSolarToLegalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_SundaySolarToLegalNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMMainParameter.m_SundaySolarToLegalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_SundaySolarToLegalNull()
            Me(Me.tableCVmuMMainParameter.m_SundaySolarToLegalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_HourSolarToLegalNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMMainParameter.m_HourSolarToLegalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_HourSolarToLegalNull()
            Me(Me.tableCVmuMMainParameter.m_HourSolarToLegalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_MonthLegalToSolarNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMMainParameter.m_MonthLegalToSolarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_MonthLegalToSolarNull()
            Me(Me.tableCVmuMMainParameter.m_MonthLegalToSolarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_SundayLegalToSolarNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMMainParameter.m_SundayLegalToSolarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_SundayLegalToSolarNull()
            Me(Me.tableCVmuMMainParameter.m_SundayLegalToSolarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_HourLegalToSolarNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMMainParameter.m_HourLegalToSolarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_HourLegalToSolarNull()
            Me(Me.tableCVmuMMainParameter.m_HourLegalToSolarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_AlarmLinkModuleErrorNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMMainParameter.m_AlarmLinkModuleErrorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_AlarmLinkModuleErrorNull()
            Me(Me.tableCVmuMMainParameter.m_AlarmLinkModuleErrorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CVmuModulo01Row
        Inherits Global.System.Data.DataRow
        
        Private tableCVmuModulo01 As CVmuModulo01DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCVmuModulo01 = CType(Me.Table,CVmuModulo01DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableCVmuModulo01.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCVmuModulo01.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDGruppo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.IDGruppoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'IDGruppo' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.IDGruppoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_ModuloPos() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_ModuloPosColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_ModuloPos' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_ModuloPosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_ModuleType() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_ModuleTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_ModuleType' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_ModuleTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base00' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base01' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base02() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base02Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base02' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base03() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base03Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base03' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base04() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base04Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base04' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base05() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base05Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base05' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base06() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base06Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base06' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base07() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base07Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base07' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base08() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base08Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base08' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base09() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base09Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base09' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base0A() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base0AColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base0A' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base0AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base0B() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base0BColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base0B' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base0BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base0C() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base0CColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base0C' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base0CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base0D() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base0DColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base0D' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base0DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base0E() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base0EColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base0E' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base0EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base0F() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base0FColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base0F' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base0FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base10() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base10Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base10' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base11() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base11Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base11' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base12() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base12Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base12' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base13() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base13Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base13' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base14() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base14Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base14' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base15() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base15Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base15' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base16() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base16Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base16' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base17() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base17Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base17' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base18() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base18Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base18' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base19() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base19Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base19' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base1A() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base1AColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base1A' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base1AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base1B() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base1BColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base1B' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base1BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base1C() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base1CColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base1C' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base1CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base1D() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base1DColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base1D' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base1DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base1E() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo01.m_Base1EColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore tortalor colonna 'm_Base1E' nella tabella 'CVmuModulo01' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo01.m_Base1EColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

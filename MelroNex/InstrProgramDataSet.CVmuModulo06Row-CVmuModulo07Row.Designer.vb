Option Strict Off
Option Explicit On

Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CVmuModulo06Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base0FNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo06.m_Base0FColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base0FNull()
            Me(Me.tableCVmuModulo06.m_Base0FColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base10Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo06.m_Base10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base10Null()
            Me(Me.tableCVmuModulo06.m_Base10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base11Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo06.m_Base11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base11Null()
            Me(Me.tableCVmuModulo06.m_Base11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base12Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo06.m_Base12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base12Null()
            Me(Me.tableCVmuModulo06.m_Base12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base13Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo06.m_Base13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base13Null()
            Me(Me.tableCVmuModulo06.m_Base13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base14Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo06.m_Base14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base14Null()
            Me(Me.tableCVmuModulo06.m_Base14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base15Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo06.m_Base15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base15Null()
            Me(Me.tableCVmuModulo06.m_Base15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base16Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo06.m_Base16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base16Null()
            Me(Me.tableCVmuModulo06.m_Base16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base17Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo06.m_Base17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base17Null()
            Me(Me.tableCVmuModulo06.m_Base17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base18Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo06.m_Base18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base18Null()
            Me(Me.tableCVmuModulo06.m_Base18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base19Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo06.m_Base19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base19Null()
            Me(Me.tableCVmuModulo06.m_Base19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base1ANull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo06.m_Base1AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base1ANull()
            Me(Me.tableCVmuModulo06.m_Base1AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base1BNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo06.m_Base1BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base1BNull()
            Me(Me.tableCVmuModulo06.m_Base1BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base1CNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo06.m_Base1CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base1CNull()
            Me(Me.tableCVmuModulo06.m_Base1CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base1DNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo06.m_Base1DColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base1DNull()
            Me(Me.tableCVmuModulo06.m_Base1DColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base1ENull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo06.m_Base1EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base1ENull()
            Me(Me.tableCVmuModulo06.m_Base1EColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base1FNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo06.m_Base1FColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base1FNull()
            Me(Me.tableCVmuModulo06.m_Base1FColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CVmuModulo07Row
        Inherits Global.System.Data.DataRow
        
        Private tableCVmuModulo07 As CVmuModulo07DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCVmuModulo07 = CType(Me.Table,CVmuModulo07DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableCVmuModulo07.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCVmuModulo07.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDGruppo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.IDGruppoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDGruppo' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.IDGruppoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_ModuloPos() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_ModuloPosColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_ModuloPos' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_ModuloPosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_ModuleType() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_ModuleTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_ModuleType' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_ModuleTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base00' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base01' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base02() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base02Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base02' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base03() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base03Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base03' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base04() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base04Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base04' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base05() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base05Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base05' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base06() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base06Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base06' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base07() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base07Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base07' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base08() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base08Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base08' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base09() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base09Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base09' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base0A() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base0AColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base0A' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base0AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base0B() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base0BColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base0B' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base0BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base0C() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base0CColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base0C' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base0CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base0D() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base0DColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base0D' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base0DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base0E() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base0EColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base0E' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base0EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base0F() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base0FColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base0F' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base0FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base10() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base10Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base10' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base11() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base11Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base11' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base12() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base12Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base12' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base13() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base13Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base13' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base14() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base14Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base14' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base15() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base15Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base15' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base16() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base16Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base16' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base17() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base17Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base17' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base18() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base18Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base18' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base19() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base19Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base19' nella tabella 'CVmuModulo07' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base1A() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base1AColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base1A' nella tabella 'CVmuModulo07' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base1AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base1B() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base1BColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base1B' nella tabella 'CVmuModulo07' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base1BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base1C() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo07.m_Base1CColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base1C' nella tabella 'CVmuModulo07' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo07.m_Base1CColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

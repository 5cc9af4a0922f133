Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CVmuModulo09Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_ModuleType() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_ModuleTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_ModuleType' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_ModuleTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base00' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base01' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base02() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base02Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base02' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base03() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base03Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base03' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base04() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base04Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base04' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base05() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base05Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base05' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base06() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base06Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base06' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base07() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base07Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base07' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base08() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base08Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base08' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base09() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base09Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base09' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base0A() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base0AColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base0A' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base0AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base0B() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base0BColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base0B' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base0BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base0C() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base0CColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base0C' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base0CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base0D() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base0DColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base0D' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base0DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base0E() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base0EColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base0E' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base0EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base0F() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base0FColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base0F' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base0FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base10() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base10Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base10' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base11() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base11Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base11' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base12() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base12Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base12' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base13() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base13Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base13' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base14() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base14Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base14' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base15() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base15Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base15' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base16() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base16Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base16' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base17() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base17Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base17' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base18() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base18Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base18' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base19() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base19Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base19' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base1A() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base1AColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base1A' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base1AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base1B() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base1BColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base1B' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base1BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base1C() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base1CColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base1C' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base1CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base1D() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base1DColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base1D' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base1DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base1E() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base1EColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base1E' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base1EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base1F() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo09.m_Base1FColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base1F' nella tabella 'CVmuModulo09' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo09.m_Base1FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CGruppoMasterRow() As CGruppoMasterRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CGruppoMasterCVmuModulo09")),CGruppoMasterRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CGruppoMasterCVmuModulo09"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDGruppoNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo09.IDGruppoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDGruppoNull()
            Me(Me.tableCVmuModulo09.IDGruppoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_ModuloPosNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo09.m_ModuloPosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_ModuloPosNull()
            Me(Me.tableCVmuModulo09.m_ModuloPosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_ModuleTypeNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo09.m_ModuleTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_ModuleTypeNull()
            Me(Me.tableCVmuModulo09.m_ModuleTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base00Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo09.m_Base00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base00Null()
            Me(Me.tableCVmuModulo09.m_Base00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base01Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo09.m_Base01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base01Null()
            Me(Me.tableCVmuModulo09.m_Base01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base02Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo09.m_Base02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base02Null()
            Me(Me.tableCVmuModulo09.m_Base02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base03Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo09.m_Base03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base03Null()
            Me(Me.tableCVmuModulo09.m_Base03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base04Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo09.m_Base04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base04Null()
            Me(Me.tableCVmuModulo09.m_Base04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base05Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo09.m_Base05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base05Null()
            Me(Me.tableCVmuModulo09.m_Base05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base06Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo09.m_Base06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base06Null()
            Me(Me.tableCVmuModulo09.m_Base06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base07Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo09.m_Base07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base07Null()
            Me(Me.tableCVmuModulo09.m_Base07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base08Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo09.m_Base08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base08Null()
            Me(Me.tableCVmuModulo09.m_Base08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base09Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo09.m_Base09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base09Null()
            Me(Me.tableCVmuModulo09.m_Base09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base0ANull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo09.m_Base0AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base0ANull()
            Me(Me.tableCVmuModulo09.m_Base0AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base0BNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo09.m_Base0BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base0BNull()
            Me(Me.tableCVmuModulo09.m_Base0BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base0CNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo09.m_Base0CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base0CNull()
            Me(Me.tableCVmuModulo09.m_Base0CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base0DNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo09.m_Base0DColumn)
        End Function
        
    End Class
    
End Class

Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CVmuModulo04Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base1E() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo04.m_Base1EColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base1E' nella tabella 'CVmuModulo04' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo04.m_Base1EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base1F() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo04.m_Base1FColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base1F' nella tabella 'CVmuModulo04' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo04.m_Base1FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CGruppoMasterRow() As CGruppoMasterRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CGruppoMasterCVmuModulo04")),CGruppoMasterRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CGruppoMasterCVmuModulo04"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDGruppoNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.IDGruppoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDGruppoNull()
            Me(Me.tableCVmuModulo04.IDGruppoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_ModuloPosNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_ModuloPosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_ModuloPosNull()
            Me(Me.tableCVmuModulo04.m_ModuloPosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_ModuleTypeNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_ModuleTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_ModuleTypeNull()
            Me(Me.tableCVmuModulo04.m_ModuleTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base00Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base00Null()
            Me(Me.tableCVmuModulo04.m_Base00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base01Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base01Null()
            Me(Me.tableCVmuModulo04.m_Base01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base02Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base02Null()
            Me(Me.tableCVmuModulo04.m_Base02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base03Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base03Null()
            Me(Me.tableCVmuModulo04.m_Base03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base04Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base04Null()
            Me(Me.tableCVmuModulo04.m_Base04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base05Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base05Null()
            Me(Me.tableCVmuModulo04.m_Base05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base06Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base06Null()
            Me(Me.tableCVmuModulo04.m_Base06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base07Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base07Null()
            Me(Me.tableCVmuModulo04.m_Base07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base08Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base08Null()
            Me(Me.tableCVmuModulo04.m_Base08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base09Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base09Null()
            Me(Me.tableCVmuModulo04.m_Base09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base0ANull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base0AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base0ANull()
            Me(Me.tableCVmuModulo04.m_Base0AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base0BNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base0BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base0BNull()
            Me(Me.tableCVmuModulo04.m_Base0BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base0CNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base0CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base0CNull()
            Me(Me.tableCVmuModulo04.m_Base0CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base0DNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base0DColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base0DNull()
            Me(Me.tableCVmuModulo04.m_Base0DColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base0ENull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base0EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base0ENull()
            Me(Me.tableCVmuModulo04.m_Base0EColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base0FNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base0FColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base0FNull()
            Me(Me.tableCVmuModulo04.m_Base0FColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base10Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base10Null()
            Me(Me.tableCVmuModulo04.m_Base10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base11Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base11Null()
            Me(Me.tableCVmuModulo04.m_Base11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base12Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base12Null()
            Me(Me.tableCVmuModulo04.m_Base12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base13Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base13Null()
            Me(Me.tableCVmuModulo04.m_Base13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base14Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base14Null()
            Me(Me.tableCVmuModulo04.m_Base14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base15Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base15Null()
            Me(Me.tableCVmuModulo04.m_Base15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base16Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base16Null()
            Me(Me.tableCVmuModulo04.m_Base16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base17Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base17Null()
            Me(Me.tableCVmuModulo04.m_Base17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base18Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base18Null()
            Me(Me.tableCVmuModulo04.m_Base18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base19Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base19Null()
            Me(Me.tableCVmuModulo04.m_Base19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base1ANull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base1AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base1ANull()
            Me(Me.tableCVmuModulo04.m_Base1AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base1BNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base1BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base1BNull()
            Me(Me.tableCVmuModulo04.m_Base1BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base1CNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base1CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base1CNull()
            Me(Me.tableCVmuModulo04.m_Base1CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base1DNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base1DColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base1DNull()
            Me(Me.tableCVmuModulo04.m_Base1DColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base1ENull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base1EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base1ENull()
            Me(Me.tableCVmuModulo04.m_Base1EColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base1FNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo04.m_Base1FColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base1FNull()
            Me(Me.tableCVmuModulo04.m_Base1FColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CVmuModulo05Row
        Inherits Global.System.Data.DataRow
        
        Private tableCVmuModulo05 As CVmuModulo05DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCVmuModulo05 = CType(Me.Table,CVmuModulo05DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableCVmuModulo05.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCVmuModulo05.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDGruppo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo05.IDGruppoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDGruppo' nella tabella 'CVmuModulo05' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo05.IDGruppoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_ModuloPos() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo05.m_ModuloPosColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_ModuloPos' nella tabella 'CVmuModulo05' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo05.m_ModuloPosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_ModuleType() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo05.m_ModuleTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_ModuleType' nella tabella 'CVmuModulo05' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo05.m_ModuleTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo05.m_Base00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base00' nella tabella 'CVmuModulo05' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo05.m_Base00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo05.m_Base01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base01' nella tabella 'CVmuModulo05' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo05.m_Base01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base02() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo05.m_Base02Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base02' nella tabella 'CVmuModulo05' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo05.m_Base02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base03() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo05.m_Base03Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base03' nella tabella 'CVmuModulo05' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo05.m_Base03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base04() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo05.m_Base04Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base04' nella tabella 'CVmuModulo05' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo05.m_Base04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base05() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo05.m_Base05Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base05' nella tabella 'CVmuModulo05' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo05.m_Base05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base06() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo05.m_Base06Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base06' nella tabella 'CVmuModulo05' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo05.m_Base06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base07() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo05.m_Base07Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base07' nella tabella 'CVmuModulo05' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo05.m_Base07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base08() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo05.m_Base08Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base08' nella tabella 'CVmuModulo05' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo05.m_Base08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base09() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo05.m_Base09Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base09' nella tabella 'CVmuModulo05' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo05.m_Base09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base0A() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo05.m_Base0AColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base0A' nella tabella 'CVmuModulo05' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo05.m_Base0AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base0B() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo05.m_Base0BColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base0B' nella tabella 'CVmuModulo05' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo05.m_Base0BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base0C() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo05.m_Base0CColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base0C' nella tabella 'CVmuModulo05' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo05.m_Base0CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base0D() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo05.m_Base0DColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base0D' nella tabella 'CVmuModulo05' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo05.m_Base0DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Base0E() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuModulo05.m_Base0EColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Base0E' nella tabella 'CVmuModulo05' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuModulo05.m_Base0EColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

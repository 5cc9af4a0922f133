Option Strict Off
Option Explicit On

Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CLinkAlarmRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_09_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_09_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_09_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_09_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_10_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_10_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_10_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_10_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_10_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_10_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_10_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_10_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_10_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_10_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_10_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_10_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_10_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_10_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_10_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_10_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_10_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_10_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_10_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_10_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_10_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_10_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_10_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_10_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_11_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_11_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_11_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_11_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_11_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_11_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_11_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_11_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_11_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_11_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_11_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_11_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_11_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_11_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_11_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_11_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_11_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_11_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_11_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_11_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_11_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_11_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_11_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_11_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_12_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_12_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_12_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_12_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_12_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_12_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_12_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_12_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_12_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_12_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_12_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_12_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_12_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_12_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_12_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_12_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_12_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_12_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_12_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_12_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_12_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_12_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_12_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_12_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_13_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_13_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_13_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_13_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_13_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_13_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_13_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_13_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_13_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_13_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_13_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_13_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_13_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_13_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_13_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_13_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_13_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_13_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_13_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_13_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_13_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_13_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_13_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_13_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_14_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_14_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_14_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_14_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_14_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_14_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_14_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_14_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_14_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_14_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_14_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_14_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_14_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_14_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_14_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_14_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_14_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_14_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_14_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_14_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_14_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_14_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_14_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_14_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CGruppoMasterRow() As CGruppoMasterRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CGruppoMasterCLinkAlarm")),CGruppoMasterRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CGruppoMasterCLinkAlarm"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDGruppoNull() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.IDGruppoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDGruppoNull()
            Me(Me.tableCLinkAlarm.IDGruppoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_00_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_00_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_00_00Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_00_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_00_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_00_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_00_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_00_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_00_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_00_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_00_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_00_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_00_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_00_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_00_01Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_00_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_00_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_00_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_00_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_00_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_00_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_00_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_00_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_00_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_01_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_01_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_01_00Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_01_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_01_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_01_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_01_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_01_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_01_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_01_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_01_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_01_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_01_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_01_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_01_01Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_01_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_01_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_01_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_01_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_01_01Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CLinkAlarmRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_03_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_03_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_03_00' nella tabella 'CLinkAlarm' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_03_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_03_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_03_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_03_01' nella tabella 'CLinkAlarm' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_03_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_03_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_03_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_03_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_03_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_03_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_03_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_03_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_03_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_04_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_04_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_04_00' nella tabella 'CLinkAlarm' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_04_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_04_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_04_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_04_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_04_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_04_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_04_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_04_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_04_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_04_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_04_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_04_01' nella tabella 'CLinkAlarm' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_04_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_04_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_04_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_04_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_04_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_04_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_04_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_04_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_04_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_05_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_05_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_05_00' nella tabella 'CLinkAlarm' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_05_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_05_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_05_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_05_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_05_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_05_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_05_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_05_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_05_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_05_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_05_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_05_01' nella tabella 'CLinkAlarm' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_05_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_05_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_05_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_05_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_05_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_05_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_05_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_05_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_05_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_06_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_06_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_06_00' nella tabella 'CLinkAlarm' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_06_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_06_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_06_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_06_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_06_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_06_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_06_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_06_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_06_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_06_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_06_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_06_01' nella tabella 'CLinkAlarm' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_06_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_06_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_06_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_06_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_06_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_06_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_06_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_06_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_06_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_07_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_07_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_07_00' nella tabella 'CLinkAlarm' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_07_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_07_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_07_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_07_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_07_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_07_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_07_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_07_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_07_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_07_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_07_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_07_01' nella tabella 'CLinkAlarm' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_07_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_07_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_07_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_07_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_07_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_07_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_07_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_07_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_07_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_08_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_08_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_08_00' nella tabella 'CLinkAlarm' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_08_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_08_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_08_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_08_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_08_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_08_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_08_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_08_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_08_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_08_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_08_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_08_01' nella tabella 'CLinkAlarm' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_08_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_08_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_08_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_08_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_08_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_08_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_08_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_08_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_08_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_09_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_09_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_09_00' nella tabella 'CLinkAlarm' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_09_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_09_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_09_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_09_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_09_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_09_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_09_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_09_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_09_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_09_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_09_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_09_01' nella tabella 'CLinkAlarm' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_09_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_09_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_09_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_09_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_09_01Column) = value
            End Set
        End Property
        
    End Class
    
End Class

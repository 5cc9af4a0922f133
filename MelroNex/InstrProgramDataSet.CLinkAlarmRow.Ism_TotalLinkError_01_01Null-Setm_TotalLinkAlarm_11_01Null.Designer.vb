Option Strict Off
Option Explicit On

Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CLinkAlarmRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_01_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_01_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_01_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_01_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_02_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_02_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_02_00Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_02_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_02_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_02_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_02_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_02_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_02_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_02_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_02_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_02_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_02_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_02_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_02_01Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_02_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_02_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_02_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_02_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_02_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_02_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_02_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_02_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_02_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_03_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_03_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_03_00Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_03_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_03_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_03_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_03_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_03_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_03_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_03_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_03_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_03_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_03_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_03_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_03_01Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_03_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_03_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_03_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_03_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_03_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_03_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_03_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_03_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_03_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_04_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_04_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_04_00Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_04_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_04_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_04_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_04_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_04_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_04_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_04_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_04_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_04_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_04_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_04_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_04_01Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_04_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_04_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_04_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_04_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_04_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_04_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_04_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_04_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_04_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_05_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_05_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_05_00Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_05_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_05_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_05_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_05_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_05_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_05_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_05_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_05_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_05_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_05_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_05_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_05_01Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_05_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_05_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_05_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_05_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_05_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_05_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_05_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_05_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_05_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_06_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_06_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_06_00Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_06_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_06_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_06_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_06_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_06_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_06_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_06_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_06_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_06_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_06_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_06_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_06_01Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_06_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_06_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_06_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_06_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_06_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_06_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_06_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_06_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_06_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_07_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_07_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_07_00Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_07_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_07_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_07_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_07_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_07_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_07_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_07_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_07_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_07_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_07_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_07_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_07_01Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_07_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_07_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_07_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_07_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_07_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_07_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_07_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_07_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_07_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_08_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_08_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_08_00Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_08_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_08_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_08_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_08_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_08_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_08_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_08_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_08_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_08_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_08_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_08_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_08_01Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_08_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_08_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_08_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_08_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_08_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_08_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_08_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_08_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_08_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_09_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_09_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_09_00Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_09_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_09_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_09_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_09_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_09_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_09_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_09_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_09_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_09_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_09_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_09_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_09_01Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_09_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_09_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_09_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_09_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_09_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_09_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_09_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_09_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_09_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_10_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_10_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_10_00Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_10_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_10_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_10_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_10_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_10_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_10_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_10_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_10_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_10_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_10_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_10_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_10_01Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_10_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_10_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_10_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_10_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_10_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_10_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_10_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_10_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_10_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_11_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_11_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_11_00Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_11_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_11_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_11_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_11_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_11_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkError_11_00Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkError_11_00Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkError_11_00Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkError_11_00Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TypeDigOut_11_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TypeDigOut_11_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TypeDigOut_11_01Null()
            Me(Me.tableCLinkAlarm.m_TypeDigOut_11_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TotalLinkAlarm_11_01Null() As Boolean
            Return Me.IsNull(Me.tableCLinkAlarm.m_TotalLinkAlarm_11_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TotalLinkAlarm_11_01Null()
            Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_11_01Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class

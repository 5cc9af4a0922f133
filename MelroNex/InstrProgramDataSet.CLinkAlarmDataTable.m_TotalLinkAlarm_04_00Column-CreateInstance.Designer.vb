Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CLinkAlarmDataTable
        Inherits Global.System.Data.TypedTableBase(Of CLinkAlarmRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_04_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_04_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_04_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_04_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_04_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_04_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_04_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_04_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_04_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_04_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_05_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_05_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_05_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_05_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_05_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_05_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_05_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_05_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_05_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_05_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_05_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_05_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_06_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_06_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_06_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_06_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_06_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_06_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_06_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_06_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_06_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_06_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_06_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_06_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_07_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_07_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_07_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_07_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_07_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_07_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_07_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_07_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_07_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_07_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_07_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_07_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_08_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_08_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_08_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_08_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_08_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_08_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_08_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_08_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_08_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_08_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_08_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_08_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_09_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_09_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_09_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_09_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_09_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_09_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_09_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_09_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_09_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_09_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_09_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_09_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_10_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_10_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_10_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_10_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_10_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_10_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_10_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_10_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_10_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_10_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_10_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_10_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_11_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_11_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_11_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_11_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_11_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_11_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_11_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_11_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_11_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_11_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_11_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_11_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_12_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_12_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_12_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_12_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_12_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_12_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_12_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_12_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_12_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_12_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_12_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_12_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_13_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_13_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_13_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_13_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_13_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_13_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_13_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_13_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_13_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_13_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_13_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_13_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_14_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_14_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_14_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_14_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_14_00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_14_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TypeDigOut_14_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TypeDigOut_14_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkAlarm_14_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkAlarm_14_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_TotalLinkError_14_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TotalLinkError_14_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CLinkAlarmRow
            Get
                Return CType(Me.Rows(index),CLinkAlarmRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCLinkAlarmRow(ByVal row As CLinkAlarmRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCLinkAlarmRow( _
                    ByVal parentCGruppoMasterRowByCGruppoMasterCLinkAlarm As CGruppoMasterRow,  _
                    ByVal m_TypeDigOut_00_00 As Short,  _
                    ByVal m_TotalLinkAlarm_00_00 As Short,  _
                    ByVal m_TotalLinkError_00_00 As Short,  _
                    ByVal m_TypeDigOut_00_01 As Short,  _
                    ByVal m_TotalLinkAlarm_00_01 As Short,  _
                    ByVal m_TotalLinkError_00_01 As Short,  _
                    ByVal m_TypeDigOut_01_00 As Short,  _
                    ByVal m_TotalLinkAlarm_01_00 As Short,  _
                    ByVal m_TotalLinkError_01_00 As Short,  _
                    ByVal m_TypeDigOut_01_01 As Short,  _
                    ByVal m_TotalLinkAlarm_01_01 As Short,  _
                    ByVal m_TotalLinkError_01_01 As Short,  _
                    ByVal m_TypeDigOut_02_00 As Short,  _
                    ByVal m_TotalLinkAlarm_02_00 As Short,  _
                    ByVal m_TotalLinkError_02_00 As Short,  _
                    ByVal m_TypeDigOut_02_01 As Short,  _
                    ByVal m_TotalLinkAlarm_02_01 As Short,  _
                    ByVal m_TotalLinkError_02_01 As Short,  _
                    ByVal m_TypeDigOut_03_00 As Short,  _
                    ByVal m_TotalLinkAlarm_03_00 As Short,  _
                    ByVal m_TotalLinkError_03_00 As Short,  _
                    ByVal m_TypeDigOut_03_01 As Short,  _
                    ByVal m_TotalLinkAlarm_03_01 As Short,  _
                    ByVal m_TotalLinkError_03_01 As Short,  _
                    ByVal m_TypeDigOut_04_00 As Short,  _
                    ByVal m_TotalLinkAlarm_04_00 As Short,  _
                    ByVal m_TotalLinkError_04_00 As Short,  _
                    ByVal m_TypeDigOut_04_01 As Short,  _
                    ByVal m_TotalLinkAlarm_04_01 As Short,  _
                    ByVal m_TotalLinkError_04_01 As Short,  _
                    ByVal m_TypeDigOut_05_00 As Short,  _
                    ByVal m_TotalLinkAlarm_05_00 As Short,  _
                    ByVal m_TotalLinkError_05_00 As Short,  _
                    ByVal m_TypeDigOut_05_01 As Short,  _
                    ByVal m_TotalLinkAlarm_05_01 As Short,  _
                    ByVal m_TotalLinkError_05_01 As Short,  _
                    ByVal m_TypeDigOut_06_00 As Short,  _
                    ByVal m_TotalLinkAlarm_06_00 As Short,  _
                    ByVal m_TotalLinkError_06_00 As Short,  _
                    ByVal m_TypeDigOut_06_01 As Short,  _
                    ByVal m_TotalLinkAlarm_06_01 As Short,  _
                    ByVal m_TotalLinkError_06_01 As Short,  _
                    ByVal m_TypeDigOut_07_00 As Short,  _
                    ByVal m_TotalLinkAlarm_07_00 As Short,  _
                    ByVal m_TotalLinkError_07_00 As Short,  _
                    ByVal m_TypeDigOut_07_01 As Short,  _
                    ByVal m_TotalLinkAlarm_07_01 As Short,  _
                    ByVal m_TotalLinkError_07_01 As Short,  _
                    ByVal m_TypeDigOut_08_00 As Short,  _
                    ByVal m_TotalLinkAlarm_08_00 As Short,  _
                    ByVal m_TotalLinkError_08_00 As Short,  _
                    ByVal m_TypeDigOut_08_01 As Short,  _
                    ByVal m_TotalLinkAlarm_08_01 As Short,  _
                    ByVal m_TotalLinkError_08_01 As Short,  _
                    ByVal m_TypeDigOut_09_00 As Short,  _
                    ByVal m_TotalLinkAlarm_09_00 As Short,  _
                    ByVal m_TotalLinkError_09_00 As Short,  _
                    ByVal m_TypeDigOut_09_01 As Short,  _
                    ByVal m_TotalLinkAlarm_09_01 As Short,  _
                    ByVal m_TotalLinkError_09_01 As Short,  _
                    ByVal m_TypeDigOut_10_00 As Short,  _
                    ByVal m_TotalLinkAlarm_10_00 As Short,  _
                    ByVal m_TotalLinkError_10_00 As Short,  _
                    ByVal m_TypeDigOut_10_01 As Short,  _
                    ByVal m_TotalLinkAlarm_10_01 As Short,  _
                    ByVal m_TotalLinkError_10_01 As Short,  _
                    ByVal m_TypeDigOut_11_00 As Short,  _
                    ByVal m_TotalLinkAlarm_11_00 As Short,  _
                    ByVal m_TotalLinkError_11_00 As Short,  _
                    ByVal m_TypeDigOut_11_01 As Short,  _
                    ByVal m_TotalLinkAlarm_11_01 As Short,  _
                    ByVal m_TotalLinkError_11_01 As Short,  _
                    ByVal m_TypeDigOut_12_00 As Short,  _
                    ByVal m_TotalLinkAlarm_12_00 As Short,  _
                    ByVal m_TotalLinkError_12_00 As Short,  _
                    ByVal m_TypeDigOut_12_01 As Short,  _
                    ByVal m_TotalLinkAlarm_12_01 As Short,  _
                    ByVal m_TotalLinkError_12_01 As Short,  _
                    ByVal m_TypeDigOut_13_00 As Short,  _
                    ByVal m_TotalLinkAlarm_13_00 As Short,  _
                    ByVal m_TotalLinkError_13_00 As Short,  _
                    ByVal m_TypeDigOut_13_01 As Short,  _
                    ByVal m_TotalLinkAlarm_13_01 As Short,  _
                    ByVal m_TotalLinkError_13_01 As Short,  _
                    ByVal m_TypeDigOut_14_00 As Short,  _
                    ByVal m_TotalLinkAlarm_14_00 As Short,  _
                    ByVal m_TotalLinkError_14_00 As Short,  _
                    ByVal m_TypeDigOut_14_01 As Short,  _
                    ByVal m_TotalLinkAlarm_14_01 As Short,  _
                    ByVal m_TotalLinkError_14_01 As Short) As CLinkAlarmRow
            Dim rowCLinkAlarmRow As CLinkAlarmRow = CType(Me.NewRow,CLinkAlarmRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, m_TypeDigOut_00_00, m_TotalLinkAlarm_00_00, m_TotalLinkError_00_00, m_TypeDigOut_00_01, m_TotalLinkAlarm_00_01, m_TotalLinkError_00_01, m_TypeDigOut_01_00, m_TotalLinkAlarm_01_00, m_TotalLinkError_01_00, m_TypeDigOut_01_01, m_TotalLinkAlarm_01_01, m_TotalLinkError_01_01, m_TypeDigOut_02_00, m_TotalLinkAlarm_02_00, m_TotalLinkError_02_00, m_TypeDigOut_02_01, m_TotalLinkAlarm_02_01, m_TotalLinkError_02_01, m_TypeDigOut_03_00, m_TotalLinkAlarm_03_00, m_TotalLinkError_03_00, m_TypeDigOut_03_01, m_TotalLinkAlarm_03_01, m_TotalLinkError_03_01, m_TypeDigOut_04_00, m_TotalLinkAlarm_04_00, m_TotalLinkError_04_00, m_TypeDigOut_04_01, m_TotalLinkAlarm_04_01, m_TotalLinkError_04_01, m_TypeDigOut_05_00, m_TotalLinkAlarm_05_00, m_TotalLinkError_05_00, m_TypeDigOut_05_01, m_TotalLinkAlarm_05_01, m_TotalLinkError_05_01, m_TypeDigOut_06_00, m_TotalLinkAlarm_06_00, m_TotalLinkError_06_00, m_TypeDigOut_06_01, m_TotalLinkAlarm_06_01, m_TotalLinkError_06_01, m_TypeDigOut_07_00, m_TotalLinkAlarm_07_00, m_TotalLinkError_07_00, m_TypeDigOut_07_01, m_TotalLinkAlarm_07_01, m_TotalLinkError_07_01, m_TypeDigOut_08_00, m_TotalLinkAlarm_08_00, m_TotalLinkError_08_00, m_TypeDigOut_08_01, m_TotalLinkAlarm_08_01, m_TotalLinkError_08_01, m_TypeDigOut_09_00, m_TotalLinkAlarm_09_00, m_TotalLinkError_09_00, m_TypeDigOut_09_01, m_TotalLinkAlarm_09_01, m_TotalLinkError_09_01, m_TypeDigOut_10_00, m_TotalLinkAlarm_10_00, m_TotalLinkError_10_00, m_TypeDigOut_10_01, m_TotalLinkAlarm_10_01, m_TotalLinkError_10_01, m_TypeDigOut_11_00, m_TotalLinkAlarm_11_00, m_TotalLinkError_11_00, m_TypeDigOut_11_01, m_TotalLinkAlarm_11_01, m_TotalLinkError_11_01, m_TypeDigOut_12_00, m_TotalLinkAlarm_12_00, m_TotalLinkError_12_00, m_TypeDigOut_12_01, m_TotalLinkAlarm_12_01, m_TotalLinkError_12_01, m_TypeDigOut_13_00, m_TotalLinkAlarm_13_00, m_TotalLinkError_13_00, m_TypeDigOut_13_01, m_TotalLinkAlarm_13_01, m_TotalLinkError_13_01, m_TypeDigOut_14_00, m_TotalLinkAlarm_14_00, m_TotalLinkError_14_00, m_TypeDigOut_14_01, m_TotalLinkAlarm_14_01, m_TotalLinkError_14_01}
            If (Not (parentCGruppoMasterRowByCGruppoMasterCLinkAlarm) Is Nothing) Then
                columnValuesArray(1) = parentCGruppoMasterRowByCGruppoMasterCLinkAlarm(0)
            End If
            rowCLinkAlarmRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCLinkAlarmRow)
            Return rowCLinkAlarmRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As CLinkAlarmRow
            Return CType(Me.Rows.Find(New Object() {ID}),CLinkAlarmRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CLinkAlarmDataTable = CType(MyBase.Clone,CLinkAlarmDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CLinkAlarmDataTable()
        End Function
        
    End Class
    
End Class

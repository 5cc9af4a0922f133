Option Strict Off
Option Explicit On

Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CLinkAlarmDataTable
        Inherits Global.System.Data.TypedTableBase(Of CLinkAlarmRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnIDGruppo = New Global.System.Data.DataColumn("IDGruppo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDGruppo)
            Me.columnm_TypeDigOut_00_00 = New Global.System.Data.DataColumn("m_TypeDigOut_00_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_00_00)
            Me.columnm_TotalLinkAlarm_00_00 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_00_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_00_00)
            Me.columnm_TotalLinkError_00_00 = New Global.System.Data.DataColumn("m_TotalLinkError_00_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_00_00)
            Me.columnm_TypeDigOut_00_01 = New Global.System.Data.DataColumn("m_TypeDigOut_00_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_00_01)
            Me.columnm_TotalLinkAlarm_00_01 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_00_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_00_01)
            Me.columnm_TotalLinkError_00_01 = New Global.System.Data.DataColumn("m_TotalLinkError_00_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_00_01)
            Me.columnm_TypeDigOut_01_00 = New Global.System.Data.DataColumn("m_TypeDigOut_01_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_01_00)
            Me.columnm_TotalLinkAlarm_01_00 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_01_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_01_00)
            Me.columnm_TotalLinkError_01_00 = New Global.System.Data.DataColumn("m_TotalLinkError_01_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_01_00)
            Me.columnm_TypeDigOut_01_01 = New Global.System.Data.DataColumn("m_TypeDigOut_01_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_01_01)
            Me.columnm_TotalLinkAlarm_01_01 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_01_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_01_01)
            Me.columnm_TotalLinkError_01_01 = New Global.System.Data.DataColumn("m_TotalLinkError_01_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_01_01)
            Me.columnm_TypeDigOut_02_00 = New Global.System.Data.DataColumn("m_TypeDigOut_02_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_02_00)
            Me.columnm_TotalLinkAlarm_02_00 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_02_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_02_00)
            Me.columnm_TotalLinkError_02_00 = New Global.System.Data.DataColumn("m_TotalLinkError_02_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_02_00)
            Me.columnm_TypeDigOut_02_01 = New Global.System.Data.DataColumn("m_TypeDigOut_02_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_02_01)
            Me.columnm_TotalLinkAlarm_02_01 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_02_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_02_01)
            Me.columnm_TotalLinkError_02_01 = New Global.System.Data.DataColumn("m_TotalLinkError_02_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_02_01)
            Me.columnm_TypeDigOut_03_00 = New Global.System.Data.DataColumn("m_TypeDigOut_03_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_03_00)
            Me.columnm_TotalLinkAlarm_03_00 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_03_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_03_00)
            Me.columnm_TotalLinkError_03_00 = New Global.System.Data.DataColumn("m_TotalLinkError_03_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_03_00)
            Me.columnm_TypeDigOut_03_01 = New Global.System.Data.DataColumn("m_TypeDigOut_03_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_03_01)
            Me.columnm_TotalLinkAlarm_03_01 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_03_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_03_01)
            Me.columnm_TotalLinkError_03_01 = New Global.System.Data.DataColumn("m_TotalLinkError_03_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_03_01)
            Me.columnm_TypeDigOut_04_00 = New Global.System.Data.DataColumn("m_TypeDigOut_04_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_04_00)
            Me.columnm_TotalLinkAlarm_04_00 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_04_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_04_00)
            Me.columnm_TotalLinkError_04_00 = New Global.System.Data.DataColumn("m_TotalLinkError_04_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_04_00)
            Me.columnm_TypeDigOut_04_01 = New Global.System.Data.DataColumn("m_TypeDigOut_04_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_04_01)
            Me.columnm_TotalLinkAlarm_04_01 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_04_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_04_01)
            Me.columnm_TotalLinkError_04_01 = New Global.System.Data.DataColumn("m_TotalLinkError_04_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_04_01)
            Me.columnm_TypeDigOut_05_00 = New Global.System.Data.DataColumn("m_TypeDigOut_05_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_05_00)
            Me.columnm_TotalLinkAlarm_05_00 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_05_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_05_00)
            Me.columnm_TotalLinkError_05_00 = New Global.System.Data.DataColumn("m_TotalLinkError_05_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_05_00)
            Me.columnm_TypeDigOut_05_01 = New Global.System.Data.DataColumn("m_TypeDigOut_05_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_05_01)
            Me.columnm_TotalLinkAlarm_05_01 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_05_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_05_01)
            Me.columnm_TotalLinkError_05_01 = New Global.System.Data.DataColumn("m_TotalLinkError_05_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_05_01)
            Me.columnm_TypeDigOut_06_00 = New Global.System.Data.DataColumn("m_TypeDigOut_06_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_06_00)
            Me.columnm_TotalLinkAlarm_06_00 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_06_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_06_00)
            Me.columnm_TotalLinkError_06_00 = New Global.System.Data.DataColumn("m_TotalLinkError_06_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_06_00)
            Me.columnm_TypeDigOut_06_01 = New Global.System.Data.DataColumn("m_TypeDigOut_06_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_06_01)
            Me.columnm_TotalLinkAlarm_06_01 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_06_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_06_01)
            Me.columnm_TotalLinkError_06_01 = New Global.System.Data.DataColumn("m_TotalLinkError_06_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_06_01)
            Me.columnm_TypeDigOut_07_00 = New Global.System.Data.DataColumn("m_TypeDigOut_07_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_07_00)
            Me.columnm_TotalLinkAlarm_07_00 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_07_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_07_00)
            Me.columnm_TotalLinkError_07_00 = New Global.System.Data.DataColumn("m_TotalLinkError_07_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_07_00)
            Me.columnm_TypeDigOut_07_01 = New Global.System.Data.DataColumn("m_TypeDigOut_07_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_07_01)
            Me.columnm_TotalLinkAlarm_07_01 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_07_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_07_01)
            Me.columnm_TotalLinkError_07_01 = New Global.System.Data.DataColumn("m_TotalLinkError_07_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_07_01)
            Me.columnm_TypeDigOut_08_00 = New Global.System.Data.DataColumn("m_TypeDigOut_08_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_08_00)
            Me.columnm_TotalLinkAlarm_08_00 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_08_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_08_00)
            Me.columnm_TotalLinkError_08_00 = New Global.System.Data.DataColumn("m_TotalLinkError_08_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_08_00)
            Me.columnm_TypeDigOut_08_01 = New Global.System.Data.DataColumn("m_TypeDigOut_08_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_08_01)
            Me.columnm_TotalLinkAlarm_08_01 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_08_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_08_01)
            Me.columnm_TotalLinkError_08_01 = New Global.System.Data.DataColumn("m_TotalLinkError_08_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_08_01)
            Me.columnm_TypeDigOut_09_00 = New Global.System.Data.DataColumn("m_TypeDigOut_09_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_09_00)
            Me.columnm_TotalLinkAlarm_09_00 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_09_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_09_00)
            Me.columnm_TotalLinkError_09_00 = New Global.System.Data.DataColumn("m_TotalLinkError_09_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_09_00)
            Me.columnm_TypeDigOut_09_01 = New Global.System.Data.DataColumn("m_TypeDigOut_09_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_09_01)
            Me.columnm_TotalLinkAlarm_09_01 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_09_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_09_01)
            Me.columnm_TotalLinkError_09_01 = New Global.System.Data.DataColumn("m_TotalLinkError_09_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_09_01)
            Me.columnm_TypeDigOut_10_00 = New Global.System.Data.DataColumn("m_TypeDigOut_10_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_10_00)
            Me.columnm_TotalLinkAlarm_10_00 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_10_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_10_00)
            Me.columnm_TotalLinkError_10_00 = New Global.System.Data.DataColumn("m_TotalLinkError_10_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_10_00)
            Me.columnm_TypeDigOut_10_01 = New Global.System.Data.DataColumn("m_TypeDigOut_10_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_10_01)
            Me.columnm_TotalLinkAlarm_10_01 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_10_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_10_01)
            Me.columnm_TotalLinkError_10_01 = New Global.System.Data.DataColumn("m_TotalLinkError_10_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_10_01)
            Me.columnm_TypeDigOut_11_00 = New Global.System.Data.DataColumn("m_TypeDigOut_11_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_11_00)
            Me.columnm_TotalLinkAlarm_11_00 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_11_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_11_00)
            Me.columnm_TotalLinkError_11_00 = New Global.System.Data.DataColumn("m_TotalLinkError_11_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_11_00)
            Me.columnm_TypeDigOut_11_01 = New Global.System.Data.DataColumn("m_TypeDigOut_11_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_11_01)
            Me.columnm_TotalLinkAlarm_11_01 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_11_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_11_01)
            Me.columnm_TotalLinkError_11_01 = New Global.System.Data.DataColumn("m_TotalLinkError_11_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_11_01)
            Me.columnm_TypeDigOut_12_00 = New Global.System.Data.DataColumn("m_TypeDigOut_12_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_12_00)
            Me.columnm_TotalLinkAlarm_12_00 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_12_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_12_00)
            Me.columnm_TotalLinkError_12_00 = New Global.System.Data.DataColumn("m_TotalLinkError_12_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_12_00)
            Me.columnm_TypeDigOut_12_01 = New Global.System.Data.DataColumn("m_TypeDigOut_12_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_12_01)
            Me.columnm_TotalLinkAlarm_12_01 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_12_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_12_01)
            Me.columnm_TotalLinkError_12_01 = New Global.System.Data.DataColumn("m_TotalLinkError_12_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_12_01)
            Me.columnm_TypeDigOut_13_00 = New Global.System.Data.DataColumn("m_TypeDigOut_13_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_13_00)
            Me.columnm_TotalLinkAlarm_13_00 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_13_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_13_00)
            Me.columnm_TotalLinkError_13_00 = New Global.System.Data.DataColumn("m_TotalLinkError_13_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_13_00)
            Me.columnm_TypeDigOut_13_01 = New Global.System.Data.DataColumn("m_TypeDigOut_13_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_13_01)
            Me.columnm_TotalLinkAlarm_13_01 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_13_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_13_01)
            Me.columnm_TotalLinkError_13_01 = New Global.System.Data.DataColumn("m_TotalLinkError_13_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_13_01)
            Me.columnm_TypeDigOut_14_00 = New Global.System.Data.DataColumn("m_TypeDigOut_14_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_14_00)
            Me.columnm_TotalLinkAlarm_14_00 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_14_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_14_00)
            Me.columnm_TotalLinkError_14_00 = New Global.System.Data.DataColumn("m_TotalLinkError_14_00", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_14_00)
            Me.columnm_TypeDigOut_14_01 = New Global.System.Data.DataColumn("m_TypeDigOut_14_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TypeDigOut_14_01)
            Me.columnm_TotalLinkAlarm_14_01 = New Global.System.Data.DataColumn("m_TotalLinkAlarm_14_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkAlarm_14_01)
            Me.columnm_TotalLinkError_14_01 = New Global.System.Data.DataColumn("m_TotalLinkError_14_01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TotalLinkError_14_01)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCLinkAlarmRow() As CLinkAlarmRow
            Return CType(Me.NewRow,CLinkAlarmRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CLinkAlarmRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CLinkAlarmRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CLinkAlarmRowChangedEvent) Is Nothing) Then
                RaiseEvent CLinkAlarmRowChanged(Me, New CLinkAlarmRowChangeEvent(CType(e.Row,CLinkAlarmRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CLinkAlarmRowChangingEvent) Is Nothing) Then
                RaiseEvent CLinkAlarmRowChanging(Me, New CLinkAlarmRowChangeEvent(CType(e.Row,CLinkAlarmRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CLinkAlarmRowDeletedEvent) Is Nothing) Then
                RaiseEvent CLinkAlarmRowDeleted(Me, New CLinkAlarmRowChangeEvent(CType(e.Row,CLinkAlarmRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CLinkAlarmRowDeletingEvent) Is Nothing) Then
                RaiseEvent CLinkAlarmRowDeleting(Me, New CLinkAlarmRowChangeEvent(CType(e.Row,CLinkAlarmRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCLinkAlarmRow(ByVal row As CLinkAlarmRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As InstrProgramDataSet = New InstrProgramDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CLinkAlarmDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CListaImpiantiDataTable
        Inherits Global.System.Data.TypedTableBase(Of CListaImpiantiRow)
        
        Private columnIDImpianto As Global.System.Data.DataColumn
        
        Private columnm_NomeImpianto As Global.System.Data.DataColumn
        
        Private columnm_TipoImpianto As Global.System.Data.DataColumn
        
        Private columnValore As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CListaImpianti"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public Event CListaImpiantiRowChanging As CListaImpiantiRowChangeEventHandler
        
        Public Event CListaImpiantiRowChanged As CListaImpiantiRowChangeEventHandler
        
        Public Event CListaImpiantiRowDeleting As CListaImpiantiRowChangeEventHandler
        
        Public Event CListaImpiantiRowDeleted As CListaImpiantiRowChangeEventHandler
        
    End Class
    
End Class

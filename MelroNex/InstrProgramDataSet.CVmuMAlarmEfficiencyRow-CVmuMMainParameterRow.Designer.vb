Option Strict Off
Option Explicit On

Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CVmuMAlarmEfficiencyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_SetPoint2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMAlarmEfficiency.m_SetPoint2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_SetPoint2' nella tabella 'CVmuMAlarmEfficiency' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMAlarmEfficiency.m_SetPoint2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Delay() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMAlarmEfficiency.m_DelayColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Delay' nella tabella 'CVmuMAlarmEfficiency' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMAlarmEfficiency.m_DelayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CGruppoMasterRow() As CGruppoMasterRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CGruppoVMUCVmuMAlarmEfficiency")),CGruppoMasterRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CGruppoVMUCVmuMAlarmEfficiency"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDGruppoNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMAlarmEfficiency.IDGruppoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDGruppoNull()
            Me(Me.tableCVmuMAlarmEfficiency.IDGruppoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_DigitalInputPrescalerNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMAlarmEfficiency.m_DigitalInputPrescalerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_DigitalInputPrescalerNull()
            Me(Me.tableCVmuMAlarmEfficiency.m_DigitalInputPrescalerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_AlarmLinkNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMAlarmEfficiency.m_AlarmLinkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_AlarmLinkNull()
            Me(Me.tableCVmuMAlarmEfficiency.m_AlarmLinkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_SetPoint1Null() As Boolean
            Return Me.IsNull(Me.tableCVmuMAlarmEfficiency.m_SetPoint1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_SetPoint1Null()
            Me(Me.tableCVmuMAlarmEfficiency.m_SetPoint1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_SetPoint2Null() As Boolean
            Return Me.IsNull(Me.tableCVmuMAlarmEfficiency.m_SetPoint2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_SetPoint2Null()
            Me(Me.tableCVmuMAlarmEfficiency.m_SetPoint2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_DelayNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMAlarmEfficiency.m_DelayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_DelayNull()
            Me(Me.tableCVmuMAlarmEfficiency.m_DelayColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CVmuMMainParameterRow
        Inherits Global.System.Data.DataRow
        
        Private tableCVmuMMainParameter As CVmuMMainParameterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCVmuMMainParameter = CType(Me.Table,CVmuMMainParameterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableCVmuMMainParameter.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCVmuMMainParameter.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDGruppo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMMainParameter.IDGruppoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDGruppo' nella tabella 'CVmuMMainParameter' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMMainParameter.IDGruppoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_DataOra() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMMainParameter.m_DataOraColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_DataOra' nella tabella 'CVmuMMainParameter' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMMainParameter.m_DataOraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_DayLightSaving() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMMainParameter.m_DayLightSavingColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_DayLightSaving' nella tabella 'CVmuMMainParameter'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMMainParameter.m_DayLightSavingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_DataLogEnable() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMMainParameter.m_DataLogEnableColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_DataLogEnable' nella tabella 'CVmuMMainParameter' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMMainParameter.m_DataLogEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_DataLogTimeInt() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMMainParameter.m_DataLogTimeIntColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_DataLogTimeInt' nella tabella 'CVmuMMainParameter'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMMainParameter.m_DataLogTimeIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Reserved() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMMainParameter.m_ReservedColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Reserved' nella tabella 'CVmuMMainParameter' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMMainParameter.m_ReservedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_DCACEfficiencyEnable() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMMainParameter.m_DCACEfficiencyEnableColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_DCACEfficiencyEnable' nella tabella 'CVmuMMainParam"& _ 
                            "eter' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMMainParameter.m_DCACEfficiencyEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_SourceACEnergy() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMMainParameter.m_SourceACEnergyColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_SourceACEnergy' nella tabella 'CVmuMMainParameter' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMMainParameter.m_SourceACEnergyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_DigitalInputPrescaler() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMMainParameter.m_DigitalInputPrescalerColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_DigitalInputPrescaler' nella tabella 'CVmuMMainPara"& _ 
                            "meter' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMMainParameter.m_DigitalInputPrescalerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_EnergyCounterInstr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMMainParameter.m_EnergyCounterInstrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_EnergyCounterInstr' nella tabella 'CVmuMMainParamet"& _ 
                            "er' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMMainParameter.m_EnergyCounterInstrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_PVEfficiencyEnable() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMMainParameter.m_PVEfficiencyEnableColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_PVEfficiencyEnable' nella tabella 'CVmuMMainParamete"& _ 
                            "r' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMMainParameter.m_PVEfficiencyEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_PVEfficiencyCalcType() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMMainParameter.m_PVEfficiencyCalcTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_PVEfficiencyCalcType' nella tabella 'CVmuMMainParam"& _ 
                            "eter' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMMainParameter.m_PVEfficiencyCalcTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_StringControlFunction() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMMainParameter.m_StringControlFunctionColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_StringControlFunction' nella tabella 'CVmuMMainPara"& _ 
                            "meter' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMMainParameter.m_StringControlFunctionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Password() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMMainParameter.m_PasswordColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Password' nella tabella 'CVmuMMainParameter' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMMainParameter.m_PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_BaudRate() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMMainParameter.m_BaudRateColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_BaudRate' nella tabella 'CVmuMMainParameter' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMMainParameter.m_BaudRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_UnitaIngFormat() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMMainParameter.m_UnitaIngFormatColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_UnitaIngFormat' nella tabella 'CVmuMMainParameter' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMMainParameter.m_UnitaIngFormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_ClockFormat() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMMainParameter.m_ClockFormatColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_ClockFormat' nella tabella 'CVmuMMainParameter' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMMainParameter.m_ClockFormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_MonthSolarToLegal() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMMainParameter.m_MonthSolarToLegalColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_MonthSolarToLegal' nella tabella 'CVmuMMainParameter'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMMainParameter.m_MonthSolarToLegalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_SundaySolarToLegal() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMMainParameter.m_SundaySolarToLegalColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_SundaySolarToLegal' nella tabella 'CVmuMMainParamet"& _ 
                            "er' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMMainParameter.m_SundaySolarToLegalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_HourSolarToLegal() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMMainParameter.m_HourSolarToLegalColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_HourSolarToLegal' nella tabella 'CVmuMMainParameter'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMMainParameter.m_HourSolarToLegalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_MonthLegalToSolar() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMMainParameter.m_MonthLegalToSolarColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_MonthLegalToSolar' nella tabella 'CVmuMMainParameter'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMMainParameter.m_MonthLegalToSolarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_SundayLegalToSolar() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMMainParameter.m_SundayLegalToSolarColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_SundayLegalToSolar' nella tabella 'CVmuMMainParamete"& _ 
                            "r' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMMainParameter.m_SundayLegalToSolarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_HourLegalToSolar() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMMainParameter.m_HourLegalToSolarColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_HourLegalToSolar' nella tabella 'CVmuMMainParameter'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMMainParameter.m_HourLegalToSolarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_AlarmLinkModuleError() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMMainParameter.m_AlarmLinkModuleErrorColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_AlarmLinkModuleError' nella tabella 'CVmuMMainParame"& _ 
                            "ter' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMMainParameter.m_AlarmLinkModuleErrorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CGruppoMasterRow() As CGruppoMasterRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CGruppoVMUCVmuMMainParameter")),CGruppoMasterRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CGruppoVMUCVmuMMainParameter"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDGruppoNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMMainParameter.IDGruppoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDGruppoNull()
            Me(Me.tableCVmuMMainParameter.IDGruppoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_DataOraNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMMainParameter.m_DataOraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_DataOraNull()
            Me(Me.tableCVmuMMainParameter.m_DataOraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_DayLightSavingNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMMainParameter.m_DayLightSavingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_DayLightSavingNull()
            Me(Me.tableCVmuMMainParameter.m_DayLightSavingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_DataLogEnableNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMMainParameter.m_DataLogEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_DataLogEnableNull()
            Me(Me.tableCVmuMMainParameter.m_DataLogEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_DataLogTimeIntNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMMainParameter.m_DataLogTimeIntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_DataLogTimeIntNull()
            Me(Me.tableCVmuMMainParameter.m_DataLogTimeIntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_ReservedNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMMainParameter.m_ReservedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_ReservedNull()
            Me(Me.tableCVmuMMainParameter.m_ReservedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_DCACEfficiencyEnableNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMMainParameter.m_DCACEfficiencyEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_DCACEfficiencyEnableNull()
            Me(Me.tableCVmuMMainParameter.m_DCACEfficiencyEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_SourceACEnergyNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMMainParameter.m_SourceACEnergyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_SourceACEnergyNull()
            Me(Me.tableCVmuMMainParameter.m_SourceACEnergyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_DigitalInputPrescalerNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMMainParameter.m_DigitalInputPrescalerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_DigitalInputPrescalerNull()
            Me(Me.tableCVmuMMainParameter.m_DigitalInputPrescalerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_EnergyCounterInstrNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMMainParameter.m_EnergyCounterInstrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_EnergyCounterInstrNull()
            Me(Me.tableCVmuMMainParameter.m_EnergyCounterInstrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_PVEfficiencyEnableNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMMainParameter.m_PVEfficiencyEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_PVEfficiencyEnableNull()
            Me(Me.tableCVmuMMainParameter.m_PVEfficiencyEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_PVEfficiencyCalcTypeNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMMainParameter.m_PVEfficiencyCalcTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_PVEfficiencyCalcTypeNull()
            Me(Me.tableCVmuMMainParameter.m_PVEfficiencyCalcTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_StringControlFunctionNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMMainParameter.m_StringControlFunctionColumn)
        End Function
        
    End Class
    
End Class

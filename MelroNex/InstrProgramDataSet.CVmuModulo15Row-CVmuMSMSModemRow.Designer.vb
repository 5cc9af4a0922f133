Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CVmuModulo15Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base08Null()
            Me(Me.tableCVmuModulo15.m_Base08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base09Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo15.m_Base09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base09Null()
            Me(Me.tableCVmuModulo15.m_Base09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base0ANull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo15.m_Base0AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base0ANull()
            Me(Me.tableCVmuModulo15.m_Base0AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base0BNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo15.m_Base0BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base0BNull()
            Me(Me.tableCVmuModulo15.m_Base0BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base0CNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo15.m_Base0CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base0CNull()
            Me(Me.tableCVmuModulo15.m_Base0CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base0DNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo15.m_Base0DColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base0DNull()
            Me(Me.tableCVmuModulo15.m_Base0DColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base0ENull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo15.m_Base0EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base0ENull()
            Me(Me.tableCVmuModulo15.m_Base0EColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base0FNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo15.m_Base0FColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base0FNull()
            Me(Me.tableCVmuModulo15.m_Base0FColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base10Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo15.m_Base10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base10Null()
            Me(Me.tableCVmuModulo15.m_Base10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base11Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo15.m_Base11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base11Null()
            Me(Me.tableCVmuModulo15.m_Base11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base12Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo15.m_Base12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base12Null()
            Me(Me.tableCVmuModulo15.m_Base12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base13Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo15.m_Base13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base13Null()
            Me(Me.tableCVmuModulo15.m_Base13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base14Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo15.m_Base14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base14Null()
            Me(Me.tableCVmuModulo15.m_Base14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base15Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo15.m_Base15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base15Null()
            Me(Me.tableCVmuModulo15.m_Base15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base16Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo15.m_Base16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base16Null()
            Me(Me.tableCVmuModulo15.m_Base16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base17Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo15.m_Base17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base17Null()
            Me(Me.tableCVmuModulo15.m_Base17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base18Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo15.m_Base18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base18Null()
            Me(Me.tableCVmuModulo15.m_Base18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base19Null() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo15.m_Base19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base19Null()
            Me(Me.tableCVmuModulo15.m_Base19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base1ANull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo15.m_Base1AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base1ANull()
            Me(Me.tableCVmuModulo15.m_Base1AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base1BNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo15.m_Base1BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base1BNull()
            Me(Me.tableCVmuModulo15.m_Base1BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base1CNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo15.m_Base1CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base1CNull()
            Me(Me.tableCVmuModulo15.m_Base1CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base1DNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo15.m_Base1DColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base1DNull()
            Me(Me.tableCVmuModulo15.m_Base1DColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base1ENull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo15.m_Base1EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base1ENull()
            Me(Me.tableCVmuModulo15.m_Base1EColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_Base1FNull() As Boolean
            Return Me.IsNull(Me.tableCVmuModulo15.m_Base1FColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_Base1FNull()
            Me(Me.tableCVmuModulo15.m_Base1FColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CVmuMPVParameterRow
        Inherits Global.System.Data.DataRow
        
        Private tableCVmuMPVParameter As CVmuMPVParameterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCVmuMPVParameter = CType(Me.Table,CVmuMPVParameterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableCVmuMPVParameter.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCVmuMPVParameter.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDGruppo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMPVParameter.IDGruppoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDGruppo' nella tabella 'CVmuMPVParameter' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMPVParameter.IDGruppoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_PVMaximumPower() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMPVParameter.m_PVMaximumPowerColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_PVMaximumPower' nella tabella 'CVmuMPVParameter' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMPVParameter.m_PVMaximumPowerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_PVPRef() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMPVParameter.m_PVPRefColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_PVPRef' nella tabella 'CVmuMPVParameter' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMPVParameter.m_PVPRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_PVTotalArea() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMPVParameter.m_PVTotalAreaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_PVTotalArea' nella tabella 'CVmuMPVParameter' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMPVParameter.m_PVTotalAreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_PVPowerTempCoeff() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMPVParameter.m_PVPowerTempCoeffColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_PVPowerTempCoeff' nella tabella 'CVmuMPVParameter' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMPVParameter.m_PVPowerTempCoeffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_PVNominalWorkCellTemp() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMPVParameter.m_PVNominalWorkCellTempColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_PVNominalWorkCellTemp' nella tabella 'CVmuMPVParamete"& _ 
                            "r' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMPVParameter.m_PVNominalWorkCellTempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_PVOtherPowerLoss() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMPVParameter.m_PVOtherPowerLossColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_PVOtherPowerLoss' nella tabella 'CVmuMPVParameter' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMPVParameter.m_PVOtherPowerLossColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_StringControlWindowAlarm() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMPVParameter.m_StringControlWindowAlarmColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_StringControlWindowAlarm' nella tabella 'CVmuMPVParame"& _ 
                            "ter' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMPVParameter.m_StringControlWindowAlarmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_DCACEfficiencyAlarmLink() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMPVParameter.m_DCACEfficiencyAlarmLinkColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_DCACEfficiencyAlarmLink' nella tabella 'CVmuMPVParamete"& _ 
                            "r' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMPVParameter.m_DCACEfficiencyAlarmLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_SetPoint1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMPVParameter.m_SetPoint1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_SetPoint1' nella tabella 'CVmuMPVParameter' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMPVParameter.m_SetPoint1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_SetPoint2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMPVParameter.m_SetPoint2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_SetPoint2' nella tabella 'CVmuMPVParameter' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMPVParameter.m_SetPoint2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Delay() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMPVParameter.m_DelayColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Delay' nella tabella 'CVmuMPVParameter' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMPVParameter.m_DelayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CGruppoMasterRow() As CGruppoMasterRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CGruppoVMUCVmuMPVParameter")),CGruppoMasterRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CGruppoVMUCVmuMPVParameter"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDGruppoNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMPVParameter.IDGruppoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDGruppoNull()
            Me(Me.tableCVmuMPVParameter.IDGruppoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_PVMaximumPowerNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMPVParameter.m_PVMaximumPowerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_PVMaximumPowerNull()
            Me(Me.tableCVmuMPVParameter.m_PVMaximumPowerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_PVPRefNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMPVParameter.m_PVPRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_PVPRefNull()
            Me(Me.tableCVmuMPVParameter.m_PVPRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_PVTotalAreaNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMPVParameter.m_PVTotalAreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_PVTotalAreaNull()
            Me(Me.tableCVmuMPVParameter.m_PVTotalAreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_PVPowerTempCoeffNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMPVParameter.m_PVPowerTempCoeffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_PVPowerTempCoeffNull()
            Me(Me.tableCVmuMPVParameter.m_PVPowerTempCoeffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_PVNominalWorkCellTempNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMPVParameter.m_PVNominalWorkCellTempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_PVNominalWorkCellTempNull()
            Me(Me.tableCVmuMPVParameter.m_PVNominalWorkCellTempColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_PVOtherPowerLossNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMPVParameter.m_PVOtherPowerLossColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_PVOtherPowerLossNull()
            Me(Me.tableCVmuMPVParameter.m_PVOtherPowerLossColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_StringControlWindowAlarmNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMPVParameter.m_StringControlWindowAlarmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_StringControlWindowAlarmNull()
            Me(Me.tableCVmuMPVParameter.m_StringControlWindowAlarmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_DCACEfficiencyAlarmLinkNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMPVParameter.m_DCACEfficiencyAlarmLinkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_DCACEfficiencyAlarmLinkNull()
            Me(Me.tableCVmuMPVParameter.m_DCACEfficiencyAlarmLinkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_SetPoint1Null() As Boolean
            Return Me.IsNull(Me.tableCVmuMPVParameter.m_SetPoint1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_SetPoint1Null()
            Me(Me.tableCVmuMPVParameter.m_SetPoint1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_SetPoint2Null() As Boolean
            Return Me.IsNull(Me.tableCVmuMPVParameter.m_SetPoint2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_SetPoint2Null()
            Me(Me.tableCVmuMPVParameter.m_SetPoint2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_DelayNull() As Boolean
            Return Me.IsNull(Me.tableCVmuMPVParameter.m_DelayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_DelayNull()
            Me(Me.tableCVmuMPVParameter.m_DelayColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CVmuMSMSModemRow
        Inherits Global.System.Data.DataRow
        
        Private tableCVmuMSMSModem As CVmuMSMSModemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCVmuMSMSModem = CType(Me.Table,CVmuMSMSModemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableCVmuMSMSModem.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCVmuMSMSModem.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDGruppo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMSMSModem.IDGruppoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDGruppo' nella tabella 'CVmuMSMSModem' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMSMSModem.IDGruppoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_Lingua() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMSMSModem.m_LinguaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_Lingua' nella tabella 'CVmuMSMSModem' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMSMSModem.m_LinguaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_GlobalEnableSMS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMSMSModem.m_GlobalEnableSMSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_GlobalEnableSMS' nella tabella 'CVmuMSMSModem' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMSMSModem.m_GlobalEnableSMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_ControlloSMS00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCVmuMSMSModem.m_ControlloSMS00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_ControlloSMS00' nella tabella 'CVmuMSMSModem' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCVmuMSMSModem.m_ControlloSMS00Column) = value
            End Set
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CGruppoMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableCGruppoMaster As CGruppoMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_NextNetworkAddNull()
            Me(Me.tableCGruppoMaster.m_NextNetworkAddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_StartNetworkAddNull() As Boolean
            Return Me.IsNull(Me.tableCGruppoMaster.m_StartNetworkAddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_StartNetworkAddNull()
            Me(Me.tableCGruppoMaster.m_StartNetworkAddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism_TelephoneNumberNull() As Boolean
            Return Me.IsNull(Me.tableCGruppoMaster.m_TelephoneNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm_TelephoneNumberNull()
            Me(Me.tableCGruppoMaster.m_TelephoneNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCLinkAlarmRows() As CLinkAlarmRow()
            If (Me.Table.ChildRelations("CGruppoMasterCLinkAlarm") Is Nothing) Then
                Return New CLinkAlarmRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CGruppoMasterCLinkAlarm")),CLinkAlarmRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCResetCmdRows() As CResetCmdRow()
            If (Me.Table.ChildRelations("CGruppoMasterCResetCmd") Is Nothing) Then
                Return New CResetCmdRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CGruppoMasterCResetCmd")),CResetCmdRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCVmuMAlarmEfficiencyRows() As CVmuMAlarmEfficiencyRow()
            If (Me.Table.ChildRelations("CGruppoVMUCVmuMAlarmEfficiency") Is Nothing) Then
                Return New CVmuMAlarmEfficiencyRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CGruppoVMUCVmuMAlarmEfficiency")),CVmuMAlarmEfficiencyRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCVmuMMainParameterRows() As CVmuMMainParameterRow()
            If (Me.Table.ChildRelations("CGruppoVMUCVmuMMainParameter") Is Nothing) Then
                Return New CVmuMMainParameterRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CGruppoVMUCVmuMMainParameter")),CVmuMMainParameterRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCVmuModulo01Rows() As CVmuModulo01Row()
            If (Me.Table.ChildRelations("CGruppoMasterCVmuModulo01") Is Nothing) Then
                Return New CVmuModulo01Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CGruppoMasterCVmuModulo01")),CVmuModulo01Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCVmuModulo02Rows() As CVmuModulo02Row()
            If (Me.Table.ChildRelations("CGruppoMasterCVmuModulo02") Is Nothing) Then
                Return New CVmuModulo02Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CGruppoMasterCVmuModulo02")),CVmuModulo02Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCVmuModulo03Rows() As CVmuModulo03Row()
            If (Me.Table.ChildRelations("CGruppoMasterCVmuModulo03") Is Nothing) Then
                Return New CVmuModulo03Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CGruppoMasterCVmuModulo03")),CVmuModulo03Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCVmuModulo04Rows() As CVmuModulo04Row()
            If (Me.Table.ChildRelations("CGruppoMasterCVmuModulo04") Is Nothing) Then
                Return New CVmuModulo04Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CGruppoMasterCVmuModulo04")),CVmuModulo04Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCVmuModulo05Rows() As CVmuModulo05Row()
            If (Me.Table.ChildRelations("CGruppoMasterCVmuModulo05") Is Nothing) Then
                Return New CVmuModulo05Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CGruppoMasterCVmuModulo05")),CVmuModulo05Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCVmuModulo06Rows() As CVmuModulo06Row()
            If (Me.Table.ChildRelations("CGruppoMasterCVmuModulo06") Is Nothing) Then
                Return New CVmuModulo06Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CGruppoMasterCVmuModulo06")),CVmuModulo06Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCVmuModulo07Rows() As CVmuModulo07Row()
            If (Me.Table.ChildRelations("CGruppoMasterCVmuModulo07") Is Nothing) Then
                Return New CVmuModulo07Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CGruppoMasterCVmuModulo07")),CVmuModulo07Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCVmuModulo08Rows() As CVmuModulo08Row()
            If (Me.Table.ChildRelations("CGruppoMasterCVmuModulo08") Is Nothing) Then
                Return New CVmuModulo08Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CGruppoMasterCVmuModulo08")),CVmuModulo08Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCVmuModulo09Rows() As CVmuModulo09Row()
            If (Me.Table.ChildRelations("CGruppoMasterCVmuModulo09") Is Nothing) Then
                Return New CVmuModulo09Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CGruppoMasterCVmuModulo09")),CVmuModulo09Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCVmuModulo10Rows() As CVmuModulo10Row()
            If (Me.Table.ChildRelations("CGruppoMasterCVmuModulo10") Is Nothing) Then
                Return New CVmuModulo10Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CGruppoMasterCVmuModulo10")),CVmuModulo10Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCVmuModulo11Rows() As CVmuModulo11Row()
            If (Me.Table.ChildRelations("CGruppoMasterCVmuModulo11") Is Nothing) Then
                Return New CVmuModulo11Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CGruppoMasterCVmuModulo11")),CVmuModulo11Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCVmuModulo12Rows() As CVmuModulo12Row()
            If (Me.Table.ChildRelations("CGruppoMasterCVmuModulo12") Is Nothing) Then
                Return New CVmuModulo12Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CGruppoMasterCVmuModulo12")),CVmuModulo12Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCVmuModulo13Rows() As CVmuModulo13Row()
            If (Me.Table.ChildRelations("CGruppoMasterCVmuModulo13") Is Nothing) Then
                Return New CVmuModulo13Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CGruppoMasterCVmuModulo13")),CVmuModulo13Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCVmuModulo14Rows() As CVmuModulo14Row()
            If (Me.Table.ChildRelations("CGruppoMasterCVmuModulo14") Is Nothing) Then
                Return New CVmuModulo14Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CGruppoMasterCVmuModulo14")),CVmuModulo14Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCVmuModulo15Rows() As CVmuModulo15Row()
            If (Me.Table.ChildRelations("CGruppoMasterCVmuModulo15") Is Nothing) Then
                Return New CVmuModulo15Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CGruppoMasterCVmuModulo15")),CVmuModulo15Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCVmuMPVParameterRows() As CVmuMPVParameterRow()
            If (Me.Table.ChildRelations("CGruppoVMUCVmuMPVParameter") Is Nothing) Then
                Return New CVmuMPVParameterRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CGruppoVMUCVmuMPVParameter")),CVmuMPVParameterRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCVmuMSMSModemRows() As CVmuMSMSModemRow()
            If (Me.Table.ChildRelations("CGruppoMasterCSMSModem") Is Nothing) Then
                Return New CVmuMSMSModemRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CGruppoMasterCSMSModem")),CVmuMSMSModemRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCVmuMTempParameterRows() As CVmuMTempParameterRow()
            If (Me.Table.ChildRelations("CGruppoVMUCVmuMAlarmTemperatura") Is Nothing) Then
                Return New CVmuMTempParameterRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CGruppoVMUCVmuMAlarmTemperatura")),CVmuMTempParameterRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCInfoGruppoRows() As CInfoGruppoRow()
            If (Me.Table.ChildRelations("CGruppoMasterCInfoGruppo") Is Nothing) Then
                Return New CInfoGruppoRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CGruppoMasterCInfoGruppo")),CInfoGruppoRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCFuseDatiInputRows() As CFuseDatiInputRow()
            If (Me.Table.ChildRelations("CGruppoMasterFuseDatiInput") Is Nothing) Then
                Return New CFuseDatiInputRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CGruppoMasterFuseDatiInput")),CFuseDatiInputRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCFusibileGruppoRows() As CFusibileGruppoRow()
            If (Me.Table.ChildRelations("CGruppoMasterFusibileGruppo1") Is Nothing) Then
                Return New CFusibileGruppoRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CGruppoMasterFusibileGruppo1")),CFusibileGruppoRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CLinkAlarmRow
        Inherits Global.System.Data.DataRow
        
        Private tableCLinkAlarm As CLinkAlarmDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCLinkAlarm = CType(Me.Table,CLinkAlarmDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableCLinkAlarm.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCLinkAlarm.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDGruppo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.IDGruppoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDGruppo' nella tabella 'CLinkAlarm' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.IDGruppoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_00_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_00_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_00_00' nella tabella 'CLinkAlarm' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_00_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_00_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_00_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_00_00' nella tabella 'CLinkAlarm' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_00_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_00_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_00_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_00_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_00_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_00_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_00_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_00_01' nella tabella 'CLinkAlarm' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_00_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_00_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_00_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_00_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_00_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_00_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_00_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_00_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_00_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_01_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_01_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_01_00' nella tabella 'CLinkAlarm' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_01_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_01_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_01_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_01_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_01_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_01_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_01_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_01_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_01_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_01_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_01_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_01_01' nella tabella 'CLinkAlarm' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_01_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_01_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_01_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_01_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_01_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_01_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_01_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_01_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_01_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_02_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_02_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_02_00' nella tabella 'CLinkAlarm' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_02_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_02_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_02_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_02_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_02_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_02_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_02_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_02_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_02_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_02_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_02_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_02_01' nella tabella 'CLinkAlarm' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_02_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_02_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_02_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_02_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_02_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkError_02_01() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkError_02_01Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkError_02_01' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkError_02_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TypeDigOut_03_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TypeDigOut_03_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TypeDigOut_03_00' nella tabella 'CLinkAlarm' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TypeDigOut_03_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m_TotalLinkAlarm_03_00() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_03_00Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'm_TotalLinkAlarm_03_00' nella tabella 'CLinkAlarm' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLinkAlarm.m_TotalLinkAlarm_03_00Column) = value
            End Set
        End Property
        
    End Class
    
End Class

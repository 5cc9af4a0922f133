Option Strict Off
Option Explicit On

Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("CGruppoMaster")) Is Nothing) Then
                MyBase.Tables.Add(New CGruppoMasterDataTable(ds.Tables("CGruppoMaster")))
            End If
            If (Not (ds.Tables("CLinkAlarm")) Is Nothing) Then
                MyBase.Tables.Add(New CLinkAlarmDataTable(ds.Tables("CLinkAlarm")))
            End If
            If (Not (ds.Tables("CListaImpianti")) Is Nothing) Then
                MyBase.Tables.Add(New CListaImpiantiDataTable(ds.Tables("CListaImpianti")))
            End If
            If (Not (ds.Tables("CompatibilityControl")) Is Nothing) Then
                MyBase.Tables.Add(New CompatibilityControlDataTable(ds.Tables("CompatibilityControl")))
            End If
            If (Not (ds.Tables("CResetCmd")) Is Nothing) Then
                MyBase.Tables.Add(New CResetCmdDataTable(ds.Tables("CResetCmd")))
            End If
            If (Not (ds.Tables("CVmuMAlarmEfficiency")) Is Nothing) Then
                MyBase.Tables.Add(New CVmuMAlarmEfficiencyDataTable(ds.Tables("CVmuMAlarmEfficiency")))
            End If
            If (Not (ds.Tables("CVmuMMainParameter")) Is Nothing) Then
                MyBase.Tables.Add(New CVmuMMainParameterDataTable(ds.Tables("CVmuMMainParameter")))
            End If
            If (Not (ds.Tables("CVmuModulo01")) Is Nothing) Then
                MyBase.Tables.Add(New CVmuModulo01DataTable(ds.Tables("CVmuModulo01")))
            End If
            If (Not (ds.Tables("CVmuModulo02")) Is Nothing) Then
                MyBase.Tables.Add(New CVmuModulo02DataTable(ds.Tables("CVmuModulo02")))
            End If
            If (Not (ds.Tables("CVmuModulo03")) Is Nothing) Then
                MyBase.Tables.Add(New CVmuModulo03DataTable(ds.Tables("CVmuModulo03")))
            End If
            If (Not (ds.Tables("CVmuModulo04")) Is Nothing) Then
                MyBase.Tables.Add(New CVmuModulo04DataTable(ds.Tables("CVmuModulo04")))
            End If
            If (Not (ds.Tables("CVmuModulo05")) Is Nothing) Then
                MyBase.Tables.Add(New CVmuModulo05DataTable(ds.Tables("CVmuModulo05")))
            End If
            If (Not (ds.Tables("CVmuModulo06")) Is Nothing) Then
                MyBase.Tables.Add(New CVmuModulo06DataTable(ds.Tables("CVmuModulo06")))
            End If
            If (Not (ds.Tables("CVmuModulo07")) Is Nothing) Then
                MyBase.Tables.Add(New CVmuModulo07DataTable(ds.Tables("CVmuModulo07")))
            End If
            If (Not (ds.Tables("CVmuModulo08")) Is Nothing) Then
                MyBase.Tables.Add(New CVmuModulo08DataTable(ds.Tables("CVmuModulo08")))
            End If
            If (Not (ds.Tables("CVmuModulo09")) Is Nothing) Then
                MyBase.Tables.Add(New CVmuModulo09DataTable(ds.Tables("CVmuModulo09")))
            End If
            If (Not (ds.Tables("CVmuModulo10")) Is Nothing) Then
                MyBase.Tables.Add(New CVmuModulo10DataTable(ds.Tables("CVmuModulo10")))
            End If
            If (Not (ds.Tables("CVmuModulo11")) Is Nothing) Then
                MyBase.Tables.Add(New CVmuModulo11DataTable(ds.Tables("CVmuModulo11")))
            End If
            If (Not (ds.Tables("CVmuModulo12")) Is Nothing) Then
                MyBase.Tables.Add(New CVmuModulo12DataTable(ds.Tables("CVmuModulo12")))
            End If
            If (Not (ds.Tables("CVmuModulo13")) Is Nothing) Then
                MyBase.Tables.Add(New CVmuModulo13DataTable(ds.Tables("CVmuModulo13")))
            End If
            If (Not (ds.Tables("CVmuModulo14")) Is Nothing) Then
                MyBase.Tables.Add(New CVmuModulo14DataTable(ds.Tables("CVmuModulo14")))
            End If
            If (Not (ds.Tables("CVmuModulo15")) Is Nothing) Then
                MyBase.Tables.Add(New CVmuModulo15DataTable(ds.Tables("CVmuModulo15")))
            End If
            If (Not (ds.Tables("CVmuMPVParameter")) Is Nothing) Then
                MyBase.Tables.Add(New CVmuMPVParameterDataTable(ds.Tables("CVmuMPVParameter")))
            End If
            If (Not (ds.Tables("CVmuMSMSModem")) Is Nothing) Then
                MyBase.Tables.Add(New CVmuMSMSModemDataTable(ds.Tables("CVmuMSMSModem")))
            End If
            If (Not (ds.Tables("CVmuMTempParameter")) Is Nothing) Then
                MyBase.Tables.Add(New CVmuMTempParameterDataTable(ds.Tables("CVmuMTempParameter")))
            End If
            If (Not (ds.Tables("ListaImpianti")) Is Nothing) Then
                MyBase.Tables.Add(New ListaImpiantiDataTable(ds.Tables("ListaImpianti")))
            End If
            If (Not (ds.Tables("CInfoGruppo")) Is Nothing) Then
                MyBase.Tables.Add(New CInfoGruppoDataTable(ds.Tables("CInfoGruppo")))
            End If
            If (Not (ds.Tables("ProduttoriFusibili")) Is Nothing) Then
                MyBase.Tables.Add(New ProduttoriFusibiliDataTable(ds.Tables("ProduttoriFusibili")))
            End If
            If (Not (ds.Tables("CoeffDerating")) Is Nothing) Then
                MyBase.Tables.Add(New CoeffDeratingDataTable(ds.Tables("CoeffDerating")))
            End If
            If (Not (ds.Tables("CFuseDatiInput")) Is Nothing) Then
                MyBase.Tables.Add(New CFuseDatiInputDataTable(ds.Tables("CFuseDatiInput")))
            End If
            If (Not (ds.Tables("CodiceInfoFusibili")) Is Nothing) Then
                MyBase.Tables.Add(New CodiceInfoFusibiliDataTable(ds.Tables("CodiceInfoFusibili")))
            End If
            If (Not (ds.Tables("CFusibileGruppo")) Is Nothing) Then
                MyBase.Tables.Add(New CFusibileGruppoDataTable(ds.Tables("CFusibileGruppo")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCGruppoMaster = CType(MyBase.Tables("CGruppoMaster"),CGruppoMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCGruppoMaster) Is Nothing) Then
                Me.tableCGruppoMaster.InitVars
            End If
        End If
        Me.tableCLinkAlarm = CType(MyBase.Tables("CLinkAlarm"),CLinkAlarmDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCLinkAlarm) Is Nothing) Then
                Me.tableCLinkAlarm.InitVars
            End If
        End If
        Me.tableCListaImpianti = CType(MyBase.Tables("CListaImpianti"),CListaImpiantiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCListaImpianti) Is Nothing) Then
                Me.tableCListaImpianti.InitVars
            End If
        End If
        Me.tableCompatibilityControl = CType(MyBase.Tables("CompatibilityControl"),CompatibilityControlDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompatibilityControl) Is Nothing) Then
                Me.tableCompatibilityControl.InitVars
            End If
        End If
        Me.tableCResetCmd = CType(MyBase.Tables("CResetCmd"),CResetCmdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCResetCmd) Is Nothing) Then
                Me.tableCResetCmd.InitVars
            End If
        End If
        Me.tableCVmuMAlarmEfficiency = CType(MyBase.Tables("CVmuMAlarmEfficiency"),CVmuMAlarmEfficiencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCVmuMAlarmEfficiency) Is Nothing) Then
                Me.tableCVmuMAlarmEfficiency.InitVars
            End If
        End If
        Me.tableCVmuMMainParameter = CType(MyBase.Tables("CVmuMMainParameter"),CVmuMMainParameterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCVmuMMainParameter) Is Nothing) Then
                Me.tableCVmuMMainParameter.InitVars
            End If
        End If
        Me.tableCVmuModulo01 = CType(MyBase.Tables("CVmuModulo01"),CVmuModulo01DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCVmuModulo01) Is Nothing) Then
                Me.tableCVmuModulo01.InitVars
            End If
        End If
        Me.tableCVmuModulo02 = CType(MyBase.Tables("CVmuModulo02"),CVmuModulo02DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCVmuModulo02) Is Nothing) Then
                Me.tableCVmuModulo02.InitVars
            End If
        End If
        Me.tableCVmuModulo03 = CType(MyBase.Tables("CVmuModulo03"),CVmuModulo03DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCVmuModulo03) Is Nothing) Then
                Me.tableCVmuModulo03.InitVars
            End If
        End If
        Me.tableCVmuModulo04 = CType(MyBase.Tables("CVmuModulo04"),CVmuModulo04DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCVmuModulo04) Is Nothing) Then
                Me.tableCVmuModulo04.InitVars
            End If
        End If
        Me.tableCVmuModulo05 = CType(MyBase.Tables("CVmuModulo05"),CVmuModulo05DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCVmuModulo05) Is Nothing) Then
                Me.tableCVmuModulo05.InitVars
            End If
        End If
        Me.tableCVmuModulo06 = CType(MyBase.Tables("CVmuModulo06"),CVmuModulo06DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCVmuModulo06) Is Nothing) Then
                Me.tableCVmuModulo06.InitVars
            End If
        End If
        Me.tableCVmuModulo07 = CType(MyBase.Tables("CVmuModulo07"),CVmuModulo07DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCVmuModulo07) Is Nothing) Then
                Me.tableCVmuModulo07.InitVars
            End If
        End If
        Me.tableCVmuModulo08 = CType(MyBase.Tables("CVmuModulo08"),CVmuModulo08DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCVmuModulo08) Is Nothing) Then
                Me.tableCVmuModulo08.InitVars
            End If
        End If
        Me.tableCVmuModulo09 = CType(MyBase.Tables("CVmuModulo09"),CVmuModulo09DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCVmuModulo09) Is Nothing) Then
                Me.tableCVmuModulo09.InitVars
            End If
        End If
        Me.tableCVmuModulo10 = CType(MyBase.Tables("CVmuModulo10"),CVmuModulo10DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCVmuModulo10) Is Nothing) Then
                Me.tableCVmuModulo10.InitVars
            End If
        End If
        Me.tableCVmuModulo11 = CType(MyBase.Tables("CVmuModulo11"),CVmuModulo11DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCVmuModulo11) Is Nothing) Then
                Me.tableCVmuModulo11.InitVars
            End If
        End If
        Me.tableCVmuModulo12 = CType(MyBase.Tables("CVmuModulo12"),CVmuModulo12DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCVmuModulo12) Is Nothing) Then
                Me.tableCVmuModulo12.InitVars
            End If
        End If
        Me.tableCVmuModulo13 = CType(MyBase.Tables("CVmuModulo13"),CVmuModulo13DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCVmuModulo13) Is Nothing) Then
                Me.tableCVmuModulo13.InitVars
            End If
        End If
        Me.tableCVmuModulo14 = CType(MyBase.Tables("CVmuModulo14"),CVmuModulo14DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCVmuModulo14) Is Nothing) Then
                Me.tableCVmuModulo14.InitVars
            End If
        End If
        Me.tableCVmuModulo15 = CType(MyBase.Tables("CVmuModulo15"),CVmuModulo15DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCVmuModulo15) Is Nothing) Then
                Me.tableCVmuModulo15.InitVars
            End If
        End If
        Me.tableCVmuMPVParameter = CType(MyBase.Tables("CVmuMPVParameter"),CVmuMPVParameterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCVmuMPVParameter) Is Nothing) Then
                Me.tableCVmuMPVParameter.InitVars
            End If
        End If
        Me.tableCVmuMSMSModem = CType(MyBase.Tables("CVmuMSMSModem"),CVmuMSMSModemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCVmuMSMSModem) Is Nothing) Then
                Me.tableCVmuMSMSModem.InitVars
            End If
        End If
        Me.tableCVmuMTempParameter = CType(MyBase.Tables("CVmuMTempParameter"),CVmuMTempParameterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCVmuMTempParameter) Is Nothing) Then
                Me.tableCVmuMTempParameter.InitVars
            End If
        End If
        Me.tableListaImpianti = CType(MyBase.Tables("ListaImpianti"),ListaImpiantiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListaImpianti) Is Nothing) Then
                Me.tableListaImpianti.InitVars
            End If
        End If
        Me.tableCInfoGruppo = CType(MyBase.Tables("CInfoGruppo"),CInfoGruppoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCInfoGruppo) Is Nothing) Then
                Me.tableCInfoGruppo.InitVars
            End If
        End If
        Me.tableProduttoriFusibili = CType(MyBase.Tables("ProduttoriFusibili"),ProduttoriFusibiliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduttoriFusibili) Is Nothing) Then
                Me.tableProduttoriFusibili.InitVars
            End If
        End If
        Me.tableCoeffDerating = CType(MyBase.Tables("CoeffDerating"),CoeffDeratingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCoeffDerating) Is Nothing) Then
                Me.tableCoeffDerating.InitVars
            End If
        End If
        Me.tableCFuseDatiInput = CType(MyBase.Tables("CFuseDatiInput"),CFuseDatiInputDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCFuseDatiInput) Is Nothing) Then
                Me.tableCFuseDatiInput.InitVars
            End If
        End If
        Me.tableCodiceInfoFusibili = CType(MyBase.Tables("CodiceInfoFusibili"),CodiceInfoFusibiliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCodiceInfoFusibili) Is Nothing) Then
                Me.tableCodiceInfoFusibili.InitVars
            End If
        End If
        Me.tableCFusibileGruppo = CType(MyBase.Tables("CFusibileGruppo"),CFusibileGruppoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCFusibileGruppo) Is Nothing) Then
                Me.tableCFusibileGruppo.InitVars
            End If
        End If
        Me.relationListaImpiantiCGruppoVMU = Me.Relations("ListaImpiantiCGruppoVMU")
        Me.relationCGruppoMasterCLinkAlarm = Me.Relations("CGruppoMasterCLinkAlarm")
        Me.relationCGruppoMasterCResetCmd = Me.Relations("CGruppoMasterCResetCmd")
        Me.relationCGruppoVMUCVmuMAlarmEfficiency = Me.Relations("CGruppoVMUCVmuMAlarmEfficiency")
        Me.relationCGruppoVMUCVmuMMainParameter = Me.Relations("CGruppoVMUCVmuMMainParameter")
        Me.relationCGruppoMasterCVmuModulo01 = Me.Relations("CGruppoMasterCVmuModulo01")
        Me.relationCGruppoMasterCVmuModulo02 = Me.Relations("CGruppoMasterCVmuModulo02")
        Me.relationCGruppoMasterCVmuModulo03 = Me.Relations("CGruppoMasterCVmuModulo03")
        Me.relationCGruppoMasterCVmuModulo04 = Me.Relations("CGruppoMasterCVmuModulo04")
        Me.relationCGruppoMasterCVmuModulo05 = Me.Relations("CGruppoMasterCVmuModulo05")
        Me.relationCGruppoMasterCVmuModulo06 = Me.Relations("CGruppoMasterCVmuModulo06")
        Me.relationCGruppoMasterCVmuModulo07 = Me.Relations("CGruppoMasterCVmuModulo07")
        Me.relationCGruppoMasterCVmuModulo08 = Me.Relations("CGruppoMasterCVmuModulo08")
        Me.relationCGruppoMasterCVmuModulo09 = Me.Relations("CGruppoMasterCVmuModulo09")
        Me.relationCGruppoMasterCVmuModulo10 = Me.Relations("CGruppoMasterCVmuModulo10")
        Me.relationCGruppoMasterCVmuModulo11 = Me.Relations("CGruppoMasterCVmuModulo11")
        Me.relationCGruppoMasterCVmuModulo12 = Me.Relations("CGruppoMasterCVmuModulo12")
        Me.relationCGruppoMasterCVmuModulo13 = Me.Relations("CGruppoMasterCVmuModulo13")
        Me.relationCGruppoMasterCVmuModulo14 = Me.Relations("CGruppoMasterCVmuModulo14")
        Me.relationCGruppoMasterCVmuModulo15 = Me.Relations("CGruppoMasterCVmuModulo15")
        Me.relationCGruppoVMUCVmuMPVParameter = Me.Relations("CGruppoVMUCVmuMPVParameter")
        Me.relationCGruppoMasterCSMSModem = Me.Relations("CGruppoMasterCSMSModem")
        Me.relationCGruppoVMUCVmuMAlarmTemperatura = Me.Relations("CGruppoVMUCVmuMAlarmTemperatura")
        Me.relationCGruppoMasterCInfoGruppo = Me.Relations("CGruppoMasterCInfoGruppo")
        Me.relationCListaImpiantiCInfoGruppo = Me.Relations("CListaImpiantiCInfoGruppo")
        Me.relationCGruppoMasterFuseDatiInput = Me.Relations("CGruppoMasterFuseDatiInput")
        Me.relationCodiceInfoFusibiliCoeffDerating1 = Me.Relations("CodiceInfoFusibiliCoeffDerating1")
        Me.relationProduttoriFusibiliCodiceInfoFusibili1 = Me.Relations("ProduttoriFusibiliCodiceInfoFusibili1")
        Me.relationCGruppoMasterFusibileGruppo1 = Me.Relations("CGruppoMasterFusibileGruppo1")
    End Sub
    
End Class

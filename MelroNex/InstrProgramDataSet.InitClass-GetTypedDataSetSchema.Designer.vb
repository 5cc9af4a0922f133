Option Strict Off
Option Explicit On

Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "InstrProgramDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/InstrProgramDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCGruppoMaster = New CGruppoMasterDataTable()
        MyBase.Tables.Add(Me.tableCGruppoMaster)
        Me.tableCLinkAlarm = New CLinkAlarmDataTable()
        MyBase.Tables.Add(Me.tableCLinkAlarm)
        Me.tableCListaImpianti = New CListaImpiantiDataTable()
        MyBase.Tables.Add(Me.tableCListaImpianti)
        Me.tableCompatibilityControl = New CompatibilityControlDataTable()
        MyBase.Tables.Add(Me.tableCompatibilityControl)
        Me.tableCResetCmd = New CResetCmdDataTable()
        MyBase.Tables.Add(Me.tableCResetCmd)
        Me.tableCVmuMAlarmEfficiency = New CVmuMAlarmEfficiencyDataTable()
        MyBase.Tables.Add(Me.tableCVmuMAlarmEfficiency)
        Me.tableCVmuMMainParameter = New CVmuMMainParameterDataTable()
        MyBase.Tables.Add(Me.tableCVmuMMainParameter)
        Me.tableCVmuModulo01 = New CVmuModulo01DataTable()
        MyBase.Tables.Add(Me.tableCVmuModulo01)
        Me.tableCVmuModulo02 = New CVmuModulo02DataTable()
        MyBase.Tables.Add(Me.tableCVmuModulo02)
        Me.tableCVmuModulo03 = New CVmuModulo03DataTable()
        MyBase.Tables.Add(Me.tableCVmuModulo03)
        Me.tableCVmuModulo04 = New CVmuModulo04DataTable()
        MyBase.Tables.Add(Me.tableCVmuModulo04)
        Me.tableCVmuModulo05 = New CVmuModulo05DataTable()
        MyBase.Tables.Add(Me.tableCVmuModulo05)
        Me.tableCVmuModulo06 = New CVmuModulo06DataTable()
        MyBase.Tables.Add(Me.tableCVmuModulo06)
        Me.tableCVmuModulo07 = New CVmuModulo07DataTable()
        MyBase.Tables.Add(Me.tableCVmuModulo07)
        Me.tableCVmuModulo08 = New CVmuModulo08DataTable()
        MyBase.Tables.Add(Me.tableCVmuModulo08)
        Me.tableCVmuModulo09 = New CVmuModulo09DataTable()
        MyBase.Tables.Add(Me.tableCVmuModulo09)
        Me.tableCVmuModulo10 = New CVmuModulo10DataTable()
        MyBase.Tables.Add(Me.tableCVmuModulo10)
        Me.tableCVmuModulo11 = New CVmuModulo11DataTable()
        MyBase.Tables.Add(Me.tableCVmuModulo11)
        Me.tableCVmuModulo12 = New CVmuModulo12DataTable()
        MyBase.Tables.Add(Me.tableCVmuModulo12)
        Me.tableCVmuModulo13 = New CVmuModulo13DataTable()
        MyBase.Tables.Add(Me.tableCVmuModulo13)
        Me.tableCVmuModulo14 = New CVmuModulo14DataTable()
        MyBase.Tables.Add(Me.tableCVmuModulo14)
        Me.tableCVmuModulo15 = New CVmuModulo15DataTable()
        MyBase.Tables.Add(Me.tableCVmuModulo15)
        Me.tableCVmuMPVParameter = New CVmuMPVParameterDataTable()
        MyBase.Tables.Add(Me.tableCVmuMPVParameter)
        Me.tableCVmuMSMSModem = New CVmuMSMSModemDataTable()
        MyBase.Tables.Add(Me.tableCVmuMSMSModem)
        Me.tableCVmuMTempParameter = New CVmuMTempParameterDataTable()
        MyBase.Tables.Add(Me.tableCVmuMTempParameter)
        Me.tableListaImpianti = New ListaImpiantiDataTable()
        MyBase.Tables.Add(Me.tableListaImpianti)
        Me.tableCInfoGruppo = New CInfoGruppoDataTable()
        MyBase.Tables.Add(Me.tableCInfoGruppo)
        Me.tableProduttoriFusibili = New ProduttoriFusibiliDataTable()
        MyBase.Tables.Add(Me.tableProduttoriFusibili)
        Me.tableCoeffDerating = New CoeffDeratingDataTable()
        MyBase.Tables.Add(Me.tableCoeffDerating)
        Me.tableCFuseDatiInput = New CFuseDatiInputDataTable()
        MyBase.Tables.Add(Me.tableCFuseDatiInput)
        Me.tableCodiceInfoFusibili = New CodiceInfoFusibiliDataTable()
        MyBase.Tables.Add(Me.tableCodiceInfoFusibili)
        Me.tableCFusibileGruppo = New CFusibileGruppoDataTable()
        MyBase.Tables.Add(Me.tableCFusibileGruppo)
        Me.relationListaImpiantiCGruppoVMU = New Global.System.Data.DataRelation("ListaImpiantiCGruppoVMU", New Global.System.Data.DataColumn() {Me.tableCListaImpianti.IDImpiantoColumn}, New Global.System.Data.DataColumn() {Me.tableCGruppoMaster.IDImpiantoColumn}, false)
        Me.Relations.Add(Me.relationListaImpiantiCGruppoVMU)
        Me.relationCGruppoMasterCLinkAlarm = New Global.System.Data.DataRelation("CGruppoMasterCLinkAlarm", New Global.System.Data.DataColumn() {Me.tableCGruppoMaster.IDGruppoColumn}, New Global.System.Data.DataColumn() {Me.tableCLinkAlarm.IDGruppoColumn}, false)
        Me.Relations.Add(Me.relationCGruppoMasterCLinkAlarm)
        Me.relationCGruppoMasterCResetCmd = New Global.System.Data.DataRelation("CGruppoMasterCResetCmd", New Global.System.Data.DataColumn() {Me.tableCGruppoMaster.IDGruppoColumn}, New Global.System.Data.DataColumn() {Me.tableCResetCmd.IDGruppoColumn}, false)
        Me.Relations.Add(Me.relationCGruppoMasterCResetCmd)
        Me.relationCGruppoVMUCVmuMAlarmEfficiency = New Global.System.Data.DataRelation("CGruppoVMUCVmuMAlarmEfficiency", New Global.System.Data.DataColumn() {Me.tableCGruppoMaster.IDGruppoColumn}, New Global.System.Data.DataColumn() {Me.tableCVmuMAlarmEfficiency.IDGruppoColumn}, false)
        Me.Relations.Add(Me.relationCGruppoVMUCVmuMAlarmEfficiency)
        Me.relationCGruppoVMUCVmuMMainParameter = New Global.System.Data.DataRelation("CGruppoVMUCVmuMMainParameter", New Global.System.Data.DataColumn() {Me.tableCGruppoMaster.IDGruppoColumn}, New Global.System.Data.DataColumn() {Me.tableCVmuMMainParameter.IDGruppoColumn}, false)
        Me.Relations.Add(Me.relationCGruppoVMUCVmuMMainParameter)
        Me.relationCGruppoMasterCVmuModulo01 = New Global.System.Data.DataRelation("CGruppoMasterCVmuModulo01", New Global.System.Data.DataColumn() {Me.tableCGruppoMaster.IDGruppoColumn}, New Global.System.Data.DataColumn() {Me.tableCVmuModulo01.IDGruppoColumn}, false)
        Me.Relations.Add(Me.relationCGruppoMasterCVmuModulo01)
        Me.relationCGruppoMasterCVmuModulo02 = New Global.System.Data.DataRelation("CGruppoMasterCVmuModulo02", New Global.System.Data.DataColumn() {Me.tableCGruppoMaster.IDGruppoColumn}, New Global.System.Data.DataColumn() {Me.tableCVmuModulo02.IDGruppoColumn}, false)
        Me.Relations.Add(Me.relationCGruppoMasterCVmuModulo02)
        Me.relationCGruppoMasterCVmuModulo03 = New Global.System.Data.DataRelation("CGruppoMasterCVmuModulo03", New Global.System.Data.DataColumn() {Me.tableCGruppoMaster.IDGruppoColumn}, New Global.System.Data.DataColumn() {Me.tableCVmuModulo03.IDGruppoColumn}, false)
        Me.Relations.Add(Me.relationCGruppoMasterCVmuModulo03)
        Me.relationCGruppoMasterCVmuModulo04 = New Global.System.Data.DataRelation("CGruppoMasterCVmuModulo04", New Global.System.Data.DataColumn() {Me.tableCGruppoMaster.IDGruppoColumn}, New Global.System.Data.DataColumn() {Me.tableCVmuModulo04.IDGruppoColumn}, false)
        Me.Relations.Add(Me.relationCGruppoMasterCVmuModulo04)
        Me.relationCGruppoMasterCVmuModulo05 = New Global.System.Data.DataRelation("CGruppoMasterCVmuModulo05", New Global.System.Data.DataColumn() {Me.tableCGruppoMaster.IDGruppoColumn}, New Global.System.Data.DataColumn() {Me.tableCVmuModulo05.IDGruppoColumn}, false)
        Me.Relations.Add(Me.relationCGruppoMasterCVmuModulo05)
        Me.relationCGruppoMasterCVmuModulo06 = New Global.System.Data.DataRelation("CGruppoMasterCVmuModulo06", New Global.System.Data.DataColumn() {Me.tableCGruppoMaster.IDGruppoColumn}, New Global.System.Data.DataColumn() {Me.tableCVmuModulo06.IDGruppoColumn}, false)
        Me.Relations.Add(Me.relationCGruppoMasterCVmuModulo06)
        Me.relationCGruppoMasterCVmuModulo07 = New Global.System.Data.DataRelation("CGruppoMasterCVmuModulo07", New Global.System.Data.DataColumn() {Me.tableCGruppoMaster.IDGruppoColumn}, New Global.System.Data.DataColumn() {Me.tableCVmuModulo07.IDGruppoColumn}, false)
        Me.Relations.Add(Me.relationCGruppoMasterCVmuModulo07)
        Me.relationCGruppoMasterCVmuModulo08 = New Global.System.Data.DataRelation("CGruppoMasterCVmuModulo08", New Global.System.Data.DataColumn() {Me.tableCGruppoMaster.IDGruppoColumn}, New Global.System.Data.DataColumn() {Me.tableCVmuModulo08.IDGruppoColumn}, false)
        Me.Relations.Add(Me.relationCGruppoMasterCVmuModulo08)
        Me.relationCGruppoMasterCVmuModulo09 = New Global.System.Data.DataRelation("CGruppoMasterCVmuModulo09", New Global.System.Data.DataColumn() {Me.tableCGruppoMaster.IDGruppoColumn}, New Global.System.Data.DataColumn() {Me.tableCVmuModulo09.IDGruppoColumn}, false)
        Me.Relations.Add(Me.relationCGruppoMasterCVmuModulo09)
        Me.relationCGruppoMasterCVmuModulo10 = New Global.System.Data.DataRelation("CGruppoMasterCVmuModulo10", New Global.System.Data.DataColumn() {Me.tableCGruppoMaster.IDGruppoColumn}, New Global.System.Data.DataColumn() {Me.tableCVmuModulo10.IDGruppoColumn}, false)
        Me.Relations.Add(Me.relationCGruppoMasterCVmuModulo10)
        Me.relationCGruppoMasterCVmuModulo11 = New Global.System.Data.DataRelation("CGruppoMasterCVmuModulo11", New Global.System.Data.DataColumn() {Me.tableCGruppoMaster.IDGruppoColumn}, New Global.System.Data.DataColumn() {Me.tableCVmuModulo11.IDGruppoColumn}, false)
        Me.Relations.Add(Me.relationCGruppoMasterCVmuModulo11)
        Me.relationCGruppoMasterCVmuModulo12 = New Global.System.Data.DataRelation("CGruppoMasterCVmuModulo12", New Global.System.Data.DataColumn() {Me.tableCGruppoMaster.IDGruppoColumn}, New Global.System.Data.DataColumn() {Me.tableCVmuModulo12.IDGruppoColumn}, false)
        Me.Relations.Add(Me.relationCGruppoMasterCVmuModulo12)
        Me.relationCGruppoMasterCVmuModulo13 = New Global.System.Data.DataRelation("CGruppoMasterCVmuModulo13", New Global.System.Data.DataColumn() {Me.tableCGruppoMaster.IDGruppoColumn}, New Global.System.Data.DataColumn() {Me.tableCVmuModulo13.IDGruppoColumn}, false)
        Me.Relations.Add(Me.relationCGruppoMasterCVmuModulo13)
        Me.relationCGruppoMasterCVmuModulo14 = New Global.System.Data.DataRelation("CGruppoMasterCVmuModulo14", New Global.System.Data.DataColumn() {Me.tableCGruppoMaster.IDGruppoColumn}, New Global.System.Data.DataColumn() {Me.tableCVmuModulo14.IDGruppoColumn}, false)
        Me.Relations.Add(Me.relationCGruppoMasterCVmuModulo14)
        Me.relationCGruppoMasterCVmuModulo15 = New Global.System.Data.DataRelation("CGruppoMasterCVmuModulo15", New Global.System.Data.DataColumn() {Me.tableCGruppoMaster.IDGruppoColumn}, New Global.System.Data.DataColumn() {Me.tableCVmuModulo15.IDGruppoColumn}, false)
        Me.Relations.Add(Me.relationCGruppoMasterCVmuModulo15)
        Me.relationCGruppoVMUCVmuMPVParameter = New Global.System.Data.DataRelation("CGruppoVMUCVmuMPVParameter", New Global.System.Data.DataColumn() {Me.tableCGruppoMaster.IDGruppoColumn}, New Global.System.Data.DataColumn() {Me.tableCVmuMPVParameter.IDGruppoColumn}, false)
        Me.Relations.Add(Me.relationCGruppoVMUCVmuMPVParameter)
        Me.relationCGruppoMasterCSMSModem = New Global.System.Data.DataRelation("CGruppoMasterCSMSModem", New Global.System.Data.DataColumn() {Me.tableCGruppoMaster.IDGruppoColumn}, New Global.System.Data.DataColumn() {Me.tableCVmuMSMSModem.IDGruppoColumn}, false)
        Me.Relations.Add(Me.relationCGruppoMasterCSMSModem)
        Me.relationCGruppoVMUCVmuMAlarmTemperatura = New Global.System.Data.DataRelation("CGruppoVMUCVmuMAlarmTemperatura", New Global.System.Data.DataColumn() {Me.tableCGruppoMaster.IDGruppoColumn}, New Global.System.Data.DataColumn() {Me.tableCVmuMTempParameter.IDGruppoColumn}, false)
        Me.Relations.Add(Me.relationCGruppoVMUCVmuMAlarmTemperatura)
        Me.relationCGruppoMasterCInfoGruppo = New Global.System.Data.DataRelation("CGruppoMasterCInfoGruppo", New Global.System.Data.DataColumn() {Me.tableCGruppoMaster.IDGruppoColumn}, New Global.System.Data.DataColumn() {Me.tableCInfoGruppo.IDGruppoColumn}, false)
        Me.Relations.Add(Me.relationCGruppoMasterCInfoGruppo)
        Me.relationCListaImpiantiCInfoGruppo = New Global.System.Data.DataRelation("CListaImpiantiCInfoGruppo", New Global.System.Data.DataColumn() {Me.tableCListaImpianti.IDImpiantoColumn}, New Global.System.Data.DataColumn() {Me.tableCInfoGruppo.IDImpiantoColumn}, false)
        Me.Relations.Add(Me.relationCListaImpiantiCInfoGruppo)
        Me.relationCGruppoMasterFuseDatiInput = New Global.System.Data.DataRelation("CGruppoMasterFuseDatiInput", New Global.System.Data.DataColumn() {Me.tableCGruppoMaster.IDGruppoColumn}, New Global.System.Data.DataColumn() {Me.tableCFuseDatiInput.IDGruppoColumn}, false)
        Me.Relations.Add(Me.relationCGruppoMasterFuseDatiInput)
        Me.relationCodiceInfoFusibiliCoeffDerating1 = New Global.System.Data.DataRelation("CodiceInfoFusibiliCoeffDerating1", New Global.System.Data.DataColumn() {Me.tableCodiceInfoFusibili.IDFuseColumn}, New Global.System.Data.DataColumn() {Me.tableCoeffDerating.IDFuseColumn}, false)
        Me.Relations.Add(Me.relationCodiceInfoFusibiliCoeffDerating1)
        Me.relationProduttoriFusibiliCodiceInfoFusibili1 = New Global.System.Data.DataRelation("ProduttoriFusibiliCodiceInfoFusibili1", New Global.System.Data.DataColumn() {Me.tableProduttoriFusibili.IDProduttoreFuseColumn}, New Global.System.Data.DataColumn() {Me.tableCodiceInfoFusibili.IDProduttoreFuseColumn}, false)
        Me.Relations.Add(Me.relationProduttoriFusibiliCodiceInfoFusibili1)
        Me.relationCGruppoMasterFusibileGruppo1 = New Global.System.Data.DataRelation("CGruppoMasterFusibileGruppo1", New Global.System.Data.DataColumn() {Me.tableCGruppoMaster.IDGruppoColumn}, New Global.System.Data.DataColumn() {Me.tableCFusibileGruppo.IDGruppoColumn}, false)
        Me.Relations.Add(Me.relationCGruppoMasterFusibileGruppo1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCGruppoMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCLinkAlarm() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCListaImpianti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCompatibilityControl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCResetCmd() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCVmuMAlarmEfficiency() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCVmuMMainParameter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCVmuModulo01() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCVmuModulo02() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCVmuModulo03() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCVmuModulo04() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCVmuModulo05() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCVmuModulo06() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCVmuModulo07() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCVmuModulo08() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCVmuModulo09() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCVmuModulo10() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCVmuModulo11() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCVmuModulo12() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCVmuModulo13() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCVmuModulo14() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCVmuModulo15() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCVmuMPVParameter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCVmuMSMSModem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCVmuMTempParameter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeListaImpianti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCInfoGruppo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProduttoriFusibili() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCoeffDerating() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCFuseDatiInput() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCodiceInfoFusibili() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCFusibileGruppo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As InstrProgramDataSet = new InstrProgramDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = new Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = new Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = new Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = new Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = new Global.System.IO.MemoryStream()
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

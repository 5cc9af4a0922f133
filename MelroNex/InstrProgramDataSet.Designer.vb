Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("InstrProgramDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class InstrProgramDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableCGruppoMaster As CGruppoMasterDataTable
    
    Private tableCLinkAlarm As CLinkAlarmDataTable
    
    Private tableCListaImpianti As CListaImpiantiDataTable
    
    Private tableCompatibilityControl As CompatibilityControlDataTable
    
    Private tableCResetCmd As CResetCmdDataTable
    
    Private tableCVmuMAlarmEfficiency As CVmuMAlarmEfficiencyDataTable
    
    Private tableCVmuMMainParameter As CVmuMMainParameterDataTable
    
    Private tableCVmuModulo01 As CVmuModulo01DataTable
    
    Private tableCVmuModulo02 As CVmuModulo02DataTable
    
    Private tableCVmuModulo03 As CVmuModulo03DataTable
    
    Private tableCVmuModulo04 As CVmuModulo04DataTable
    
    Private tableCVmuModulo05 As CVmuModulo05DataTable
    
    Private tableCVmuModulo06 As CVmuModulo06DataTable
    
    Private tableCVmuModulo07 As CVmuModulo07DataTable
    
    Private tableCVmuModulo08 As CVmuModulo08DataTable
    
    Private tableCVmuModulo09 As CVmuModulo09DataTable
    
    Private tableCVmuModulo10 As CVmuModulo10DataTable
    
    Private tableCVmuModulo11 As CVmuModulo11DataTable
    
    Private tableCVmuModulo12 As CVmuModulo12DataTable
    
    Private tableCVmuModulo13 As CVmuModulo13DataTable
    
    Private tableCVmuModulo14 As CVmuModulo14DataTable
    
    Private tableCVmuModulo15 As CVmuModulo15DataTable
    
    Private tableCVmuMPVParameter As CVmuMPVParameterDataTable
    
    Private tableCVmuMSMSModem As CVmuMSMSModemDataTable
    
    Private tableCVmuMTempParameter As CVmuMTempParameterDataTable
    
    Private tableListaImpianti As ListaImpiantiDataTable
    
    Private tableCInfoGruppo As CInfoGruppoDataTable
    
    Private tableProduttoriFusibili As ProduttoriFusibiliDataTable
    
    Private tableCoeffDerating As CoeffDeratingDataTable
    
    Private tableCFuseDatiInput As CFuseDatiInputDataTable
    
    Private tableCodiceInfoFusibili As CodiceInfoFusibiliDataTable
    
    Private tableCFusibileGruppo As CFusibileGruppoDataTable
    
    Private relationListaImpiantiCGruppoVMU As Global.System.Data.DataRelation
    
    Private relationCGruppoMasterCLinkAlarm As Global.System.Data.DataRelation
    
    Private relationCGruppoMasterCResetCmd As Global.System.Data.DataRelation
    
    Private relationCGruppoVMUCVmuMAlarmEfficiency As Global.System.Data.DataRelation
    
    Private relationCGruppoVMUCVmuMMainParameter As Global.System.Data.DataRelation
    
    Private relationCGruppoMasterCVmuModulo01 As Global.System.Data.DataRelation
    
    Private relationCGruppoMasterCVmuModulo02 As Global.System.Data.DataRelation
    
    Private relationCGruppoMasterCVmuModulo03 As Global.System.Data.DataRelation
    
    Private relationCGruppoMasterCVmuModulo04 As Global.System.Data.DataRelation
    
    Private relationCGruppoMasterCVmuModulo05 As Global.System.Data.DataRelation
    
    Private relationCGruppoMasterCVmuModulo06 As Global.System.Data.DataRelation
    
    Private relationCGruppoMasterCVmuModulo07 As Global.System.Data.DataRelation
    
    Private relationCGruppoMasterCVmuModulo08 As Global.System.Data.DataRelation
    
    Private relationCGruppoMasterCVmuModulo09 As Global.System.Data.DataRelation
    
    Private relationCGruppoMasterCVmuModulo10 As Global.System.Data.DataRelation
    
    Private relationCGruppoMasterCVmuModulo11 As Global.System.Data.DataRelation
    
    Private relationCGruppoMasterCVmuModulo12 As Global.System.Data.DataRelation
    
    Private relationCGruppoMasterCVmuModulo13 As Global.System.Data.DataRelation
    
    Private relationCGruppoMasterCVmuModulo14 As Global.System.Data.DataRelation
    
    Private relationCGruppoMasterCVmuModulo15 As Global.System.Data.DataRelation
    
    Private relationCGruppoVMUCVmuMPVParameter As Global.System.Data.DataRelation
    
    Private relationCGruppoMasterCSMSModem As Global.System.Data.DataRelation
    
    Private relationCGruppoVMUCVmuMAlarmTemperatura As Global.System.Data.DataRelation
    
    Private relationCGruppoMasterCInfoGruppo As Global.System.Data.DataRelation
    
    Private relationCListaImpiantiCInfoGruppo As Global.System.Data.DataRelation
    
    Private relationCGruppoMasterFuseDatiInput As Global.System.Data.DataRelation
    
    Private relationCodiceInfoFusibiliCoeffDerating1 As Global.System.Data.DataRelation
    
    Private relationProduttoriFusibiliCodiceInfoFusibili1 As Global.System.Data.DataRelation
    
    Private relationCGruppoMasterFusibileGruppo1 As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    Private m_TableAdapterManager As New InstrProgramDataSetTableAdapters.TableAdapterManager
    
    Private m_ListaImpiantiTableAdapter As New InstrProgramDataSetTableAdapters.ListaImpiantiTableAdapter
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CGruppoMaster() As CGruppoMasterDataTable
        Get
            Return Me.tableCGruppoMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CLinkAlarm() As CLinkAlarmDataTable
        Get
            Return Me.tableCLinkAlarm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CListaImpianti() As CListaImpiantiDataTable
        Get
            Return Me.tableCListaImpianti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CompatibilityControl() As CompatibilityControlDataTable
        Get
            Return Me.tableCompatibilityControl
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CResetCmd() As CResetCmdDataTable
        Get
            Return Me.tableCResetCmd
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CVmuMAlarmEfficiency() As CVmuMAlarmEfficiencyDataTable
        Get
            Return Me.tableCVmuMAlarmEfficiency
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CVmuMMainParameter() As CVmuMMainParameterDataTable
        Get
            Return Me.tableCVmuMMainParameter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CVmuModulo01() As CVmuModulo01DataTable
        Get
            Return Me.tableCVmuModulo01
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CVmuModulo02() As CVmuModulo02DataTable
        Get
            Return Me.tableCVmuModulo02
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CVmuModulo03() As CVmuModulo03DataTable
        Get
            Return Me.tableCVmuModulo03
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CVmuModulo04() As CVmuModulo04DataTable
        Get
            Return Me.tableCVmuModulo04
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CVmuModulo05() As CVmuModulo05DataTable
        Get
            Return Me.tableCVmuModulo05
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CVmuModulo06() As CVmuModulo06DataTable
        Get
            Return Me.tableCVmuModulo06
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CVmuModulo07() As CVmuModulo07DataTable
        Get
            Return Me.tableCVmuModulo07
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CVmuModulo08() As CVmuModulo08DataTable
        Get
            Return Me.tableCVmuModulo08
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CVmuModulo09() As CVmuModulo09DataTable
        Get
            Return Me.tableCVmuModulo09
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CVmuModulo10() As CVmuModulo10DataTable
        Get
            Return Me.tableCVmuModulo10
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CVmuModulo11() As CVmuModulo11DataTable
        Get
            Return Me.tableCVmuModulo11
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CVmuModulo12() As CVmuModulo12DataTable
        Get
            Return Me.tableCVmuModulo12
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CVmuModulo13() As CVmuModulo13DataTable
        Get
            Return Me.tableCVmuModulo13
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CVmuModulo14() As CVmuModulo14DataTable
        Get
            Return Me.tableCVmuModulo14
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CVmuModulo15() As CVmuModulo15DataTable
        Get
            Return Me.tableCVmuModulo15
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CVmuMPVParameter() As CVmuMPVParameterDataTable
        Get
            Return Me.tableCVmuMPVParameter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CVmuMSMSModem() As CVmuMSMSModemDataTable
        Get
            Return Me.tableCVmuMSMSModem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CVmuMTempParameter() As CVmuMTempParameterDataTable
        Get
            Return Me.tableCVmuMTempParameter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ListaImpianti() As ListaImpiantiDataTable
        Get
            Return Me.tableListaImpianti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CInfoGruppo() As CInfoGruppoDataTable
        Get
            Return Me.tableCInfoGruppo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProduttoriFusibili() As ProduttoriFusibiliDataTable
        Get
            Return Me.tableProduttoriFusibili
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CoeffDerating() As CoeffDeratingDataTable
        Get
            Return Me.tableCoeffDerating
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CFuseDatiInput() As CFuseDatiInputDataTable
        Get
            Return Me.tableCFuseDatiInput
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CodiceInfoFusibili() As CodiceInfoFusibiliDataTable
        Get
            Return Me.tableCodiceInfoFusibili
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CFusibileGruppo() As CFusibileGruppoDataTable
        Get
            Return Me.tableCFusibileGruppo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As InstrProgramDataSet = CType(MyBase.Clone,InstrProgramDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
End Class

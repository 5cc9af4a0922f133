Option Strict On
Option Explicit On

Namespace InstrProgramDataSetTableAdapters

    ''' <summary>The adapters of InstrProgramDataSet, each made with the manager.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")> _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property CListaImpiantiTableAdapter As New CListaImpiantiTableAdapter()
        Public Property CGruppoMasterTableAdapter As New CGruppoMasterTableAdapter()
        Public Property CInfoGruppoTableAdapter As New CInfoGruppoTableAdapter()
        Public Property CompatibilityControlTableAdapter As New CompatibilityControlTableAdapter()
        Public Property CLinkAlarmTableAdapter As New CLinkAlarmTableAdapter()
        Public Property CResetCmdTableAdapter As New CResetCmdTableAdapter()
        Public Property CVmuMMainParameterTableAdapter As New CVmuMMainParameterTableAdapter()
        Public Property CVmuMPVParameterTableAdapter As New CVmuMPVParameterTableAdapter()
        Public Property CVmuMSMSModemTableAdapter As New CVmuMSMSModemTableAdapter()
        Public Property CVmuMTempParameterTableAdapter As New CVmuMTempParameterTableAdapter()
        Public Property CFuseDatiInputTableAdapter As New CFuseDatiInputTableAdapter()
        Public Property CFusibileGruppoTableAdapter As New CFusibileGruppoTableAdapter()
        Public Property ProduttoriFusibiliTableAdapter As New ProduttoriFusibiliTableAdapter()
        Public Property CodiceInfoFusibiliTableAdapter As New CodiceInfoFusibiliTableAdapter()
        Public Property CoeffDeratingTableAdapter As New CoeffDeratingTableAdapter()

        Private ReadOnly _cVmuModuloTableAdapter() As IModuloTableAdapter = { _
            New CVmuModulo01TableAdapter(), New CVmuModulo02TableAdapter(), New CVmuModulo03TableAdapter(), New CVmuModulo04TableAdapter(), New CVmuModulo05TableAdapter(), _
            New CVmuModulo06TableAdapter(), New CVmuModulo07TableAdapter(), New CVmuModulo08TableAdapter(), New CVmuModulo09TableAdapter(), New CVmuModulo10TableAdapter(), _
            New CVmuModulo11TableAdapter(), New CVmuModulo12TableAdapter(), New CVmuModulo13TableAdapter(), New CVmuModulo14TableAdapter(), New CVmuModulo15TableAdapter()}

        ''' <summary>The adapter of module table CVmuModuloNN, NN = modulePos (1..15).</summary>
        Public ReadOnly Property ModuloTableAdapter(ByVal modulePos As Short) As IModuloTableAdapter
            Get
                Return Me._cVmuModuloTableAdapter(modulePos - 1)
            End Get
        End Property
    End Class

End Namespace

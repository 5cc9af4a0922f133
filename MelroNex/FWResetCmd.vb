' Wizard page that edits one reset-command choice held in a CResetCmd object. SetLocalData stores
' that object, OnLoad fills a checked list with five entries, and GetControlData and
' SetControlData copy the chosen value between the list and the object's ListResetCmd.
' SetLocalData must run before either copy method, or m_ResetCmd is still Nothing.
Option Strict On
Option Explicit On
Imports MelroNex.EnumVarie

Public Class FWResetCmd
    Inherits FWizardBase

    Private m_ResetCmd As CResetCmd = Nothing

    Private WithEvents m_ListResetCmd As MelroNex.CTortalorCheckedListBox
    Private m_Action As EnumVarie.eAction = EnumVarie.eAction.ViewVariable

#Region "Initialization"
    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        'Aggiungere il codice di inizializzazione dopo la chiamata aInitializeComponent()
        m_ListResetCmd = New CTortalorCheckedListBox(clbListResetCmd)
    End Sub

    Protected Overrides Sub SetLocalData(ByVal value As CDataWizardBase)
        ' ***************************************************************
        MyBase.SetLocalData(value)
        ' DirectCast throws if the data passed in is not a CResetCmd.
        m_ResetCmd = DirectCast(value, CResetCmd)
    End Sub

#End Region

#Region "Form Function"
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        ' Clearing first keeps a repeated load from adding the five entries twice.
        m_ListResetCmd.ClearAll()
        For i As Int32 = 0 To 4
            ' Entry i shows resource string 1751 + i and carries value i, so i = 2 gives text 1753
            ' with value 2.
            m_ListResetCmd.ctrl.Items.Add(New CListControlItem(CTortalorClassGlobal.ResourcesString("", 1751 + i), i))
        Next i
        MyBase.OnLoad(e)
    End Sub

    Protected Overrides Sub OnShown(ByVal e As System.EventArgs)
        MyBase.OnShown(e)
    End Sub

    Public Overrides Sub GetControlData()
        ' *************************************************************************
        MyBase.GetControlData()
        With m_ResetCmd
            ' CInt turns the list's current Value into the integer stored in ListResetCmd.
            .ListResetCmd = CInt(m_ListResetCmd.Value)
        End With
    End Sub

    Public Overrides Sub SetControlData()
        ' *************************************************************************
        MyBase.SetControlData()
        With m_ResetCmd
            m_ListResetCmd.Value = .ListResetCmd
        End With
    End Sub
#End Region

#Region "Properties"
    Friend WriteOnly Property Action() As EnumVarie.eAction
        Set(ByVal value As EnumVarie.eAction)
            ' ********************************************
            m_Action = value
        End Set
    End Property
#End Region
End Class

''' <summary>
''' What a wizard event handler sees: the data of every page by class name and the page concerned;
''' it may skip that page or abort the wizard.
''' </summary>
Public Class CWizardTabsEventArgs
    Inherits EventArgs

    Private m_CollCDataWizard As Dictionary(Of String, CDataWizardBase)
    Private m_ClassName As String
    Private m_SkipTab As Boolean
    Private m_AbortWizard As Boolean

    Public Sub New(ByVal collCDataWizard As Dictionary(Of String, CDataWizardBase), ByVal className As String)
        m_CollCDataWizard = collCDataWizard
        m_ClassName = className
    End Sub

    Public ReadOnly Property CollCDataWizard() As Dictionary(Of String, CDataWizardBase)
        Get
            Return m_CollCDataWizard
        End Get
    End Property

    Public Property ClassName() As String
        Get
            Return m_ClassName
        End Get
        Set(ByVal value As String)
            m_ClassName = value
        End Set
    End Property

    Public Property SkipTab() As Boolean
        Get
            Return m_SkipTab
        End Get
        Set(ByVal value As Boolean)
            m_SkipTab = value
        End Set
    End Property

    Public Property AbortWizard() As Boolean
        Get
            Return m_AbortWizard
        End Get
        Set(ByVal value As Boolean)
            m_AbortWizard = value
        End Set
    End Property

End Class

''' <summary>
''' Shows wizard pages one after the other as their buttons direct: Next and Back move to the next
''' or previous page that the Pre* handlers do not skip, End returns ButtonOk, Cancel (or closing
''' the page) returns ButtonCancel, as does AbortWizard set by a handler. The pages edit the data
''' objects given to Add; they collect their controls into them with GetControlData on each button.
''' </summary>
Public Class CWizardTabs

    Private m_Caption As String = ""
    Private m_Icon As Icon
    Private m_Pages As New List(Of FWizardBase)
    Private m_Data As New List(Of CDataWizardBase)
    Private m_CollCDataWizard As New Dictionary(Of String, CDataWizardBase)

    Public Event PreStartWizard(ByVal sender As CWizardTabs, ByVal e As CWizardTabsEventArgs)
    Public Event PreShowNextTabs(ByVal sender As CWizardTabs, ByVal e As CWizardTabsEventArgs)
    Public Event PreShowBackTabs(ByVal sender As CWizardTabs, ByVal e As CWizardTabsEventArgs)
    Public Event ButtonNextClick(ByVal sender As CWizardTabs, ByVal e As CWizardTabsEventArgs)
    Public Event ButtonBackClick(ByVal sender As CWizardTabs, ByVal e As CWizardTabsEventArgs)
    Public Event ButtonOkClick(ByVal sender As CWizardTabs, ByVal e As CWizardTabsEventArgs)

    Public Property Caption() As String
        Get
            Return m_Caption
        End Get
        Set(ByVal value As String)
            m_Caption = value
        End Set
    End Property

    Public Property Icon() As Icon
        Get
            Return m_Icon
        End Get
        Set(ByVal value As Icon)
            m_Icon = value
        End Set
    End Property

    Public Sub Add(ByVal page As FWizardBase, ByVal data As CDataWizardBase)
        m_Pages.Add(page)
        m_Data.Add(data)
        m_CollCDataWizard(data.ClassName) = data
    End Sub

    Public Function Start() As EButtonRet
        Dim e As New CWizardTabsEventArgs(m_CollCDataWizard, "")
        RaiseEvent PreStartWizard(Me, e)
        If e.AbortWizard Then Return EButtonRet.ButtonCancel

        Dim first As Integer = FindTab(0, 1, e)
        Dim index As Integer = first
        Do While index >= 0 AndAlso index < m_Pages.Count AndAlso Not e.AbortWizard
            Dim page As FWizardBase = m_Pages(index)
            page.Text = m_Caption
            If m_Icon IsNot Nothing Then page.Icon = m_Icon
            page.FirstTab = (index = first)
            page.LastTab = (index = m_Pages.Count - 1)
            page.LocalData = m_Data(index)
            page.ShowDialog()

            e.ClassName = m_Data(index).ClassName
            Select Case page.ButtonRet
                Case EButtonRet.ButtonNext
                    RaiseEvent ButtonNextClick(Me, e)
                    index = FindTab(index + 1, 1, e)
                Case EButtonRet.ButtonBack
                    RaiseEvent ButtonBackClick(Me, e)
                    index = FindTab(index - 1, -1, e)
                Case EButtonRet.ButtonOk
                    RaiseEvent ButtonOkClick(Me, e)
                    Return EButtonRet.ButtonOk
                Case Else
                    Return EButtonRet.ButtonCancel
            End Select
        Loop
        Return EButtonRet.ButtonCancel
    End Function

    ''' <summary>The first page from index on, in the direction step, that the handlers do not skip.</summary>
    Private Function FindTab(ByVal index As Integer, ByVal [step] As Integer, ByVal e As CWizardTabsEventArgs) As Integer
        Do While index >= 0 AndAlso index < m_Pages.Count
            e.ClassName = m_Data(index).ClassName
            e.SkipTab = False
            If [step] > 0 Then
                RaiseEvent PreShowNextTabs(Me, e)
            Else
                RaiseEvent PreShowBackTabs(Me, e)
            End If
            If e.AbortWizard OrElse Not e.SkipTab Then Return index
            index += [step]
        Loop
        Return index
    End Function

End Class

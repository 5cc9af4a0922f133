''' <summary>
''' Wraps a ComboBox of CListControlItem: SelectedItem is the value of the chosen item (-1 for none)
''' and selects by value. ChangedItem follows the selection, but not while items are added or cleared.
''' </summary>
Public Class CTortalorComboBox

    ''' <summary>
    ''' Assigned once in the constructor; being WithEvents, the Handles clauses below follow
    ''' whichever ComboBox is wrapped.
    ''' </summary>
    Private WithEvents m_Ctrl As ComboBox
    Private m_StopRaiseEvent As Boolean
    ''' <summary>
    ''' True only while items are added or cleared, so SelectedIndexChanged fired by the list change
    ''' does not raise ChangedItem.
    ''' </summary>
    Private m_Filling As Boolean

    Public Event ChangedItem()
    Public Event Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)

    Public Sub New(ByVal cmb As ComboBox)
        m_Ctrl = cmb
    End Sub

    Public ReadOnly Property ctrl() As ComboBox
        Get
            Return m_Ctrl
        End Get
    End Property

    Public Property StopRaiseEvent() As Boolean
        Get
            Return m_StopRaiseEvent
        End Get
        Set(ByVal value As Boolean)
            m_StopRaiseEvent = value
        End Set
    End Property

    ''' <summary>One item per key prefix+NNN, first..last (see ResourcesToControlItem).</summary>
    Public Sub AddRange(ByVal prefix As String, ByVal first As Integer, ByVal last As Integer)
        m_Filling = True
        m_Ctrl.Items.AddRange(ResourcesToControlItem(prefix, first, last))
        m_Filling = False
    End Sub

    ''' <summary>As AddRange, then selects the item of value selected.</summary>
    Public Sub AddRange(ByVal prefix As String, ByVal first As Integer, ByVal last As Integer, ByVal selected As Integer)
        AddRange(prefix, first, last)
        ' The initial selection counts as part of filling, so no ChangedItem is raised for it.
        m_Filling = True
        SelectedItem = selected
        m_Filling = False
    End Sub

    Public Sub Clear()
        m_Filling = True
        ' Clearing the items can fire SelectedIndexChanged, which the m_Filling flag keeps from
        ' reaching ChangedItem.
        m_Ctrl.Items.Clear()
        m_Filling = False
    End Sub

    Public Property SelectedItem() As Integer
        Get
            ' TryCast gives Nothing both when nothing is selected and when the item is not a
            ' CListControlItem, and both cases read as -1.
            Dim item As CListControlItem = TryCast(m_Ctrl.SelectedItem, CListControlItem)
            If item Is Nothing Then Return -1
            Return item.ID
        End Get
        Set(ByVal value As Integer)
            ' The probe item has empty text, so a match depends on how CListControlItem compares
            ' items; when IndexOf finds none it returns -1, which clears the selection.
            m_Ctrl.SelectedIndex = m_Ctrl.Items.IndexOf(New CListControlItem("", value))
        End Set
    End Property

    Public ReadOnly Property SelectedText() As String
        Get
            Dim item As CListControlItem = TryCast(m_Ctrl.SelectedItem, CListControlItem)
            If item Is Nothing Then Return ""
            Return item.ItemTextNoID
        End Get
    End Property

    Private Sub m_Ctrl_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles m_Ctrl.SelectedIndexChanged
        ' ChangedItem needs both flags off: m_Filling covers internal filling, and StopRaiseEvent
        ' lets callers mute their own changes.
        If Not m_Filling AndAlso Not m_StopRaiseEvent Then RaiseEvent ChangedItem()
    End Sub

    Private Sub m_Ctrl_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles m_Ctrl.Validating
        RaiseEvent Validating(sender, e)
    End Sub

End Class

''' <summary>
''' The RadioButtons of a container as one choice: item i is the i-th RadioButton in the container's
''' Controls, captioned with the text prefix+NNN. SelectedItem (= Value) is the checked item, -1 for
''' none; a change, by the user or by code, raises ChangedItem and ChangedValue.
''' </summary>
Public Class CTortalorRadioButtonsGroup

    ''' <summary>
    ''' The two lists run in parallel by index: m_ItemEnabled keeps each item's own wish, which is
    ''' combined with the group's m_Enabled.
    ''' </summary>
    Private m_Items As New List(Of RadioButton)
    Private m_ItemEnabled As New List(Of Boolean)
    Private m_Enabled As Boolean = True
    ''' <summary>
    ''' Changed only by the CheckedChanged handler, or set to -1 by the setter when it is given an
    ''' index out of range.
    ''' </summary>
    Private m_SelectedItem As Integer = -1

    Public Event ChangedItem(ByVal oldItem As Integer, ByVal newItem As Integer)
    Public Event ChangedValue(ByVal oldValue As Integer, ByVal newValue As Integer)

    Public Sub New(ByVal container As Control, ByVal prefix As String)
        Me.New(container, -1, prefix)
    End Sub

    ''' <summary>defaultItem is checked at once (-1: none).</summary>
    Public Sub New(ByVal container As Control, ByVal defaultItem As Integer, ByVal prefix As String)
        ' An item's index is its RadioButton's position in container.Controls, skipping any other
        ' controls; that index also picks its caption.
        For Each c As Control In container.Controls
            Dim rb As RadioButton = TryCast(c, RadioButton)
            If rb IsNot Nothing Then
                rb.Text = ResourcesString(prefix, m_Items.Count)
                ' This runs before any handler is attached, so a pre-checked button becomes the
                ' selection without events; if several are checked, the last one wins.
                If rb.Checked Then m_SelectedItem = m_Items.Count
                AddHandler rb.CheckedChanged, AddressOf Radio_CheckedChanged
                m_Items.Add(rb)
                m_ItemEnabled.Add(rb.Enabled)
            End If
        Next
        If defaultItem >= 0 Then SelectedItem = defaultItem
    End Sub

    Public Property SelectedItem() As Integer
        Get
            Return m_SelectedItem
        End Get
        Set(ByVal value As Integer)
            ' Unchecking fires CheckedChanged, but the handler ignores buttons that are not
            ' checked. Checking the target then updates m_SelectedItem and raises the events; a
            ' button already checked raises nothing.
            For i As Integer = 0 To m_Items.Count - 1
                If i <> value Then m_Items(i).Checked = False
            Next
            ' An index out of range, such as 5 with three items, leaves every button unchecked and
            ' sets -1 without raising any event.
            If value >= 0 AndAlso value < m_Items.Count Then m_Items(value).Checked = True Else m_SelectedItem = -1
        End Set
    End Property

    Public Property Value() As Integer
        Get
            Return SelectedItem
        End Get
        Set(ByVal value As Integer)
            SelectedItem = value
        End Set
    End Property

    Public Sub EnableItem(ByVal index As Integer, ByVal enable As Boolean)
        m_ItemEnabled(index) = enable
        ' A button is enabled only when both the group and the item allow it.
        m_Items(index).Enabled = m_Enabled AndAlso enable
    End Sub

    Public Property Enabled() As Boolean
        Get
            Return m_Enabled
        End Get
        Set(ByVal value As Boolean)
            m_Enabled = value
            For i As Integer = 0 To m_Items.Count - 1
                m_Items(i).Enabled = value AndAlso m_ItemEnabled(i)
            Next
        End Set
    End Property

    Private Sub Radio_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim rb As RadioButton = DirectCast(sender, RadioButton)
        Dim newItem As Integer = m_Items.IndexOf(rb)
        ' Only the newly checked button reports a change, so one user click raises the events
        ' once, not also for the button losing its check.
        If Not rb.Checked OrElse newItem = m_SelectedItem Then Return
        Dim oldItem As Integer = m_SelectedItem
        m_SelectedItem = newItem
        RaiseEvent ChangedItem(oldItem, newItem)
        ' Value is the item index, so both events carry the same pair of numbers.
        RaiseEvent ChangedValue(oldItem, newItem)
    End Sub

End Class

''' <summary>
''' Wraps a CheckedListBox of CListControlItem: Value is a bit mask, bit n set when the item of
''' value n is checked.
''' </summary>
Public Class CTortalorCheckedListBox

    Private WithEvents m_Ctrl As CheckedListBox

    Public Sub New(ByVal clb As CheckedListBox)
        m_Ctrl = clb
    End Sub

    Public ReadOnly Property ctrl() As CheckedListBox
        Get
            Return m_Ctrl
        End Get
    End Property

    Public Sub ClearAll()
        m_Ctrl.Items.Clear()
    End Sub

    Public Property Value() As Integer
        Get
            Dim mask As Integer = 0
            For i As Integer = 0 To m_Ctrl.Items.Count - 1
                If m_Ctrl.GetItemChecked(i) Then mask = BitCopy(mask, DirectCast(m_Ctrl.Items(i), CListControlItem).ID, True)
            Next
            Return mask
        End Get
        Set(ByVal value As Integer)
            For i As Integer = 0 To m_Ctrl.Items.Count - 1
                m_Ctrl.SetItemChecked(i, BitTest(value, DirectCast(m_Ctrl.Items(i), CListControlItem).ID))
            Next
        End Set
    End Property

End Class

''' <summary>
''' An item of a list control: the text shown and the value it stands for. Two items are equal
''' when their values are equal, so a list can be searched by value.
''' </summary>
Public Class CListControlItem

    Private m_Text As String
    Private m_ID As Integer

    Public Sub New(ByVal text As String, ByVal id As Integer)
        m_Text = text
        m_ID = id
    End Sub

    Public ReadOnly Property ID() As Integer
        Get
            Return m_ID
        End Get
    End Property

    ''' <summary>
    ''' The text alone, without the value.
    ''' </summary>
    Public ReadOnly Property ItemTextNoID() As String
        Get
            Return m_Text
        End Get
    End Property

    Public Overrides Function ToString() As String
        Return m_Text
    End Function

    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        Dim other As CListControlItem = TryCast(obj, CListControlItem)
        Return other IsNot Nothing AndAlso other.m_ID = m_ID
    End Function

    Public Overrides Function GetHashCode() As Integer
        Return m_ID.GetHashCode
    End Function

End Class

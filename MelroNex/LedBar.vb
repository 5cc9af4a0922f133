''' <summary>
''' A row of TotalLed LEDs with a letter each (Item(i)); LED i is lit when bit i of LedStatus is set.
''' </summary>
Public Class LedBar
    Inherits UserControl

    Private m_TotalLed As Integer = 5
    Private m_LedStatus As Integer
    Private m_TextLed As New Dictionary(Of Integer, String)

    Public Property TotalLed() As Integer
        Get
            Return m_TotalLed
        End Get
        Set(ByVal value As Integer)
            m_TotalLed = value
            Invalidate()
        End Set
    End Property

    Public Property LedStatus() As Integer
        Get
            Return m_LedStatus
        End Get
        Set(ByVal value As Integer)
            m_LedStatus = value
            Invalidate()
        End Set
    End Property

    Default Public Property Item(ByVal index As Integer) As String
        Get
            If m_TextLed.ContainsKey(index) Then Return m_TextLed(index)
            Return ""
        End Get
        Set(ByVal value As String)
            m_TextLed(index) = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        If m_TotalLed <= 0 Then Return
        Dim w As Integer = ClientSize.Width \ m_TotalLed
        For i As Integer = 0 To m_TotalLed - 1
            Dim r As New Rectangle(i * w + 1, 1, w - 2, ClientSize.Height - 2)
            e.Graphics.FillRectangle(If(BitTest(m_LedStatus, i), Brushes.LimeGreen, Brushes.DarkGray), r)
            TextRenderer.DrawText(e.Graphics, Item(i), Font, r, Color.Black, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        Next
    End Sub

End Class

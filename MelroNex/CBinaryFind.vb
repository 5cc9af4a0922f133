''' <summary>
''' Binary search over the positions first..last of a sorted sequence whose elements the caller
''' reads and compares with the key one at a time (CompareKeyWithElement). After StartFind,
''' FirstElement and LastElement are the first and last position equal to the key; FirstElement is
''' -32768 when no element equals it (NotFoundFirstElement is then the last position before the
''' key, first - 1 when there is none) and -32767 when the handler stopped the search.
''' </summary>
Public Class CBinaryFind
    Public Event CompareKeyWithElement(ByVal ElementPos As Short, ByRef bKeyMinorElement As Boolean, ByRef bElementEqualKey As Boolean, _
                                       ByRef bStopProcess As Boolean, ByVal objToFind As Object, ByVal obj As Object)

    Private m_Descending As Boolean
    Private m_Stop As Boolean
    Private m_FirstElement As Short = -32768
    Private m_LastElement As Short = -32768
    Private m_NotFoundFirstElement As Short = -32768

    ''' <summary>
    ''' descending: the sequence goes from the greatest element to the smallest.
    ''' </summary>
    Public Sub New(ByVal descending As Boolean)
        m_Descending = descending
    End Sub

    Public Sub StartFind(ByVal first As Short, ByVal last As Short, ByVal key As Object, ByVal obj As Object)
        m_Stop = False
        Dim lo As Integer = Bound(first, last, key, obj, False)
        Dim hi As Integer = Bound(lo, last, key, obj, True)
        If m_Stop Then
            m_FirstElement = -32767
        ElseIf lo < hi Then
            m_FirstElement = CShort(lo)
            m_LastElement = CShort(hi - 1)
        Else
            m_FirstElement = -32768
            m_NotFoundFirstElement = CShort(lo - 1)
        End If
    End Sub

    ''' <summary>
    ''' First position of from..last whose element comes after the key (afterOnly) or not before it;
    ''' last + 1 when there is none.
    ''' </summary>
    Private Function Bound(ByVal from As Integer, ByVal last As Integer, ByVal key As Object, ByVal obj As Object, ByVal afterOnly As Boolean) As Integer
        Dim lo As Integer = from, hi As Integer = last + 1
        Do While lo < hi AndAlso Not m_Stop
            Dim mid As Integer = (lo + hi) \ 2
            Dim keyMinor As Boolean = False, equal As Boolean = False
            RaiseEvent CompareKeyWithElement(CShort(mid), keyMinor, equal, m_Stop, key, obj)
            If (Not equal AndAlso (keyMinor Xor m_Descending)) OrElse (equal AndAlso Not afterOnly) Then hi = mid Else lo = mid + 1
        Loop
        Return lo
    End Function

    Public ReadOnly Property FirstElement() As Short
        Get
            Return m_FirstElement
        End Get
    End Property

    Public ReadOnly Property LastElement() As Short
        Get
            Return m_LastElement
        End Get
    End Property

    Public ReadOnly Property NotFoundFirstElement() As Short
        Get
            Return m_NotFoundFirstElement
        End Get
    End Property
End Class

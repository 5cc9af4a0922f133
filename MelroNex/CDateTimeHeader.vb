''' <summary>
''' Date and time at the head of each record, the first four words (8 bytes), each word low byte
''' first like every word of a record: word 0 = year, word 1 = month * 256 + day, word 2 = hour *
''' 256 + minute, word 3 = second (so byte 2 = day, 3 = month, 4 = minute, 5 = hour). 2024-03-21
''' 10:30:05 is 07E8 0315 0A1E 0005. A header that is no valid date gives empty strings.
''' </summary>
Public Class CDateTimeHeader
    Private m_DataRecord As String = ""
    Private m_TimeRecord As String = ""

    Public Sub New(ByVal ab() As Byte)
        Dim year As Integer = BitConverter.ToUInt16(ab, 0)
        Dim month As Integer = ab(3), day As Integer = ab(2), hour As Integer = ab(5), minute As Integer = ab(4)
        Dim second As Integer = BitConverter.ToUInt16(ab, 6)
        If year >= 1 AndAlso year <= 9999 AndAlso month >= 1 AndAlso month <= 12 AndAlso day >= 1 AndAlso day <= Date.DaysInMonth(year, month) _
           AndAlso hour < 24 AndAlso minute < 60 AndAlso second < 60 Then
            Dim dt As New Date(year, month, day, hour, minute, second)
            m_DataRecord = dt.ToShortDateString
            m_TimeRecord = dt.ToLongTimeString
        End If
    End Sub

    ''' <summary>
    ''' The date alone, in the short date form of the current culture (CDate reads it back).
    ''' </summary>
    Public ReadOnly Property DataRecord() As String
        Get
            Return m_DataRecord
        End Get
    End Property

    Public ReadOnly Property TimeRecord() As String
        Get
            Return m_TimeRecord
        End Get
    End Property
End Class

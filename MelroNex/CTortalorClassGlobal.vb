''' <summary>
''' Helper functions shared by the whole program: bytes, words and bits of the instrument
''' registers, strings of the memory maps, file and folder names. Every member is Shared. The
''' string table, the database copy and the other parts live in the other files of this
''' partial class.
''' </summary>
Partial Public Class CTortalorClassGlobal

#Region " Byte, word and bit"

    ''' <summary>
    ''' Low byte of a 16-bit value.
    ''' </summary>
    Public Shared Function LoByte(ByVal value As Integer) As Byte
        Return CByte(value And &HFF)
    End Function

    ''' <summary>
    ''' High byte of a 16-bit value.
    ''' </summary>
    Public Shared Function HiByte(ByVal value As Integer) As Byte
        Return CByte((value >> 8) And &HFF)
    End Function

    ''' <summary>
    ''' Low word of a 32-bit value, as a signed short.
    ''' </summary>
    Public Shared Function LoWord(ByVal value As Integer) As Short
        Return ToShort(value And &HFFFF)
    End Function

    ''' <summary>
    ''' High word of a 32-bit value, as a signed short.
    ''' </summary>
    Public Shared Function HiWord(ByVal value As Integer) As Short
        Return ToShort((value >> 16) And &HFFFF)
    End Function

    ''' <summary>
    ''' A signed short from its low byte and its high byte (low byte first, as the instrument
    ''' buffers hold them). Only the low eight bits of each argument count.
    ''' </summary>
    Public Shared Function MakeShort(ByVal lo As Short, ByVal hi As Short) As Short
        Return ToShort(((hi And &HFF) << 8) Or (lo And &HFF))
    End Function

    ''' <summary>
    ''' An unsigned short from its low byte and its high byte.
    ''' </summary>
    Public Shared Function MakeUShort(ByVal lo As Byte, ByVal hi As Byte) As UShort
        Return CUShort((CInt(hi) << 8) Or lo)
    End Function

    ''' <summary>
    ''' A 32-bit value from its low word and its high word. Only the low sixteen bits of each
    ''' argument count.
    ''' </summary>
    Public Shared Function MakeDWord(ByVal lo As Integer, ByVal hi As Integer) As Integer
        Return ((hi And &HFFFF) << 16) Or (lo And &HFFFF)
    End Function

    Public Shared Function BitTest(ByVal value As Integer, ByVal bit As Integer) As Boolean
        Return ((value >> bit) And 1) = 1
    End Function

    Public Shared Function BitSet(ByVal value As Short, ByVal bit As Integer) As Short
        Return ToShort((value Or (1 << bit)) And &HFFFF)
    End Function

    Public Shared Function BitClear(ByVal value As Short, ByVal bit As Integer) As Short
        Return ToShort((value And Not (1 << bit)) And &HFFFF)
    End Function

    ''' <summary>
    ''' The value with one bit forced to the given state.
    ''' </summary>
    Public Shared Function BitCopy(ByVal value As Integer, ByVal bit As Integer, ByVal bitValue As Boolean) As Integer
        If bitValue Then
            Return value Or (1 << bit)
        Else
            Return value And Not (1 << bit)
        End If
    End Function

    Private Shared Function ToShort(ByVal word As Integer) As Short
        If word > Short.MaxValue Then word -= &H10000
        Return CShort(word)
    End Function

#End Region

#Region " Strings"

    ''' <summary>
    ''' One byte per character (the low byte of its code).
    ''' </summary>
    Public Shared Function StringToByteArray(ByVal s As String) As Byte()
        Dim ab(s.Length - 1) As Byte
        For i As Integer = 0 To s.Length - 1
            ab(i) = LoByte(AscW(s(i)))
        Next
        Return ab
    End Function

    ''' <summary>
    ''' The zero-terminated string that starts at startIndex (or runs to the end of the array).
    ''' </summary>
    Public Shared Function ByteArraySZToString(ByVal ab() As Byte, ByVal startIndex As Integer) As String
        Dim sb As New System.Text.StringBuilder
        For i As Integer = startIndex To ab.Length - 1
            If ab(i) = 0 Then Exit For
            sb.Append(ChrW(ab(i)))
        Next
        Return sb.ToString
    End Function

#End Region

#Region " Files and folders"

    ''' <summary>
    ''' A date or time text made fit for a file name: the separators of the culture become "-".
    ''' </summary>
    Public Shared Function GetDateForFileName(ByVal value As String) As String
        Dim sb As New System.Text.StringBuilder
        Dim invalid() As Char = System.IO.Path.GetInvalidFileNameChars
        For Each c As Char In value
            If Array.IndexOf(invalid, c) >= 0 OrElse c = ":"c OrElse c = "/"c OrElse c = "\"c OrElse c = "."c OrElse c = " "c Then
                sb.Append("-"c)
            Else
                sb.Append(c)
            End If
        Next
        Return sb.ToString
    End Function

    ''' <summary>
    ''' A path shortened for display to at most maxLen characters: the start and the end are kept
    ''' and the middle is replaced by "...".
    ''' </summary>
    Public Shared Function PathCompress(ByVal path As String, ByVal maxLen As Integer) As String
        If path Is Nothing OrElse path.Length <= maxLen Then Return path
        Dim tail As Integer = (maxLen - 3) \ 2
        Dim head As Integer = maxLen - 3 - tail
        Return path.Substring(0, head) & "..." & path.Substring(path.Length - tail)
    End Function

    ''' <summary>
    ''' True when the text names a folder that exists.
    ''' </summary>
    Public Shared Function IsValidDir(ByVal path As String) As Boolean
        If String.IsNullOrEmpty(path) OrElse path.IndexOfAny(System.IO.Path.GetInvalidPathChars) >= 0 Then Return False
        Return System.IO.Directory.Exists(path)
    End Function

    ''' <summary>
    ''' True when the text can be a file name: not empty, no invalid character, no folder.
    ''' </summary>
    Public Shared Function IsValidFileName(ByVal fileName As String) As Boolean
        If String.IsNullOrEmpty(fileName) OrElse fileName.Trim.Length = 0 Then Return False
        Return fileName.IndexOfAny(System.IO.Path.GetInvalidFileNameChars) < 0 AndAlso fileName.IndexOfAny(New Char() {"\"c, "/"c, ":"c, "*"c, "?"c, """"c, "<"c, ">"c, "|"c}) < 0
    End Function

#End Region

End Class

''' <summary>
''' A settings file of [sections] and key=value lines. Values are written in the invariant culture
''' and read back as the type of the default given for them.
''' </summary>
Public Class Profile

    Private m_FileName As String
    ''' <summary>
    ''' Section and key names are compared ignoring case, so [Com] and [COM], or Port and PORT,
    ''' share one entry.
    ''' </summary>
    Private m_Sections As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)

    Public Sub New(ByVal fileName As String)
        m_FileName = fileName
        ' A missing file gives an empty profile; Save creates the file later.
        If Not IO.File.Exists(fileName) Then Return
        Dim section As Dictionary(Of String, String) = Nothing
        For Each line As String In IO.File.ReadAllLines(fileName)
            If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                section = GetSection(line.Substring(1, line.Length - 2))
            ElseIf section IsNot Nothing AndAlso line.IndexOf("="c) > 0 Then
                section(line.Substring(0, line.IndexOf("="c))) = line.Substring(line.IndexOf("="c) + 1)
            End If
        Next
    End Sub

    Public Function GetValue(Of T)(ByVal section As String, ByVal key As String, ByVal defaultValue As T) As T
        Dim entries As Dictionary(Of String, String) = Nothing
        Dim value As String = Nothing
        ' A missing section or key returns defaultValue; stored text that does not convert to T
        ' makes ChangeType throw.
        If Not m_Sections.TryGetValue(section, entries) OrElse Not entries.TryGetValue(key, value) Then Return defaultValue
        Return CType(Convert.ChangeType(value, GetType(T), Globalization.CultureInfo.InvariantCulture), T)
    End Function

    Public Sub SetValue(ByVal section As String, ByVal key As String, ByVal value As Object)
        If TypeOf value Is Single OrElse TypeOf value Is Double Then
            ' The round-trip format R writes floating values so that they parse back to the same
            ' number.
            GetSection(section)(key) = DirectCast(value, IFormattable).ToString("R", Globalization.CultureInfo.InvariantCulture)
        Else
            GetSection(section)(key) = Convert.ToString(value, Globalization.CultureInfo.InvariantCulture)
        End If
    End Sub

    Public Sub Save()
        Dim sb As New System.Text.StringBuilder
        For Each s As KeyValuePair(Of String, Dictionary(Of String, String)) In m_Sections
            sb.AppendLine("[" & s.Key & "]")
            For Each kv As KeyValuePair(Of String, String) In s.Value
                sb.AppendLine(kv.Key & "=" & kv.Value)
            Next
        Next
        ' The whole file is rewritten from the dictionaries, so lines the constructor skipped are
        ' not kept.
        IO.File.WriteAllText(m_FileName, sb.ToString)
    End Sub

    Private Function GetSection(ByVal name As String) As Dictionary(Of String, String)
        If Not m_Sections.ContainsKey(name) Then m_Sections(name) = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Return m_Sections(name)
    End Function

End Class

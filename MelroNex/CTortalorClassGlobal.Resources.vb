Imports System.Text.RegularExpressions

''' <summary>
''' The string table. A missing key gives the key itself. A text of a key ending in a number may
''' begin with "{id}", the value of the list item it names (e.g. optBaudRate002 = "{9600}9600");
''' ResourcesString leaves that prefix out, ResourcesToControlItem uses it as the item value.
''' </summary>
Partial Public Class CTortalorClassGlobal

    Private Shared m_ResourceManager As Resources.ResourceManager
    Private Shared ReadOnly m_IdPrefix As New Regex("^\{(-?\d+)\}")

    Public Shared Sub InitResourceAssembly(ByVal baseName As String, ByVal asm As Reflection.Assembly)
        m_ResourceManager = New Resources.ResourceManager(baseName, asm)
    End Sub

    ''' <summary>The text as stored (with its id prefix), Nothing when the key is missing.</summary>
    Private Shared Function RawString(ByVal key As String) As String
        If m_ResourceManager Is Nothing Then Return Nothing
        Try
            Return m_ResourceManager.GetString(key, Globalization.CultureInfo.CurrentUICulture)
        Catch ex As Resources.MissingManifestResourceException
            Return Nothing
        End Try
    End Function

    Private Shared Function EndsWithNumber(ByVal key As String) As Boolean
        Return key.Length > 0 AndAlso Char.IsDigit(key(key.Length - 1))
    End Function

    Public Shared Function ResourcesString(ByVal key As String) As String
        Dim text As String = RawString(key)
        If text Is Nothing Then Return key
        If EndsWithNumber(key) Then text = m_IdPrefix.Replace(text, "", 1)
        Return text
    End Function

    Public Shared Function ResourcesString(ByVal id As Integer) As String
        Return ResourcesString(id.ToString)
    End Function

    Public Shared Function ResourcesString(ByVal prefix As String, ByVal n As Integer) As String
        Return ResourcesString(prefix & n.ToString("000"))
    End Function

    ''' <summary>The item of one key: its value is the "{id}" of the text, else the number the key ends with.</summary>
    Public Shared Function ResourcesToControlItem(ByVal key As String) As CListControlItem
        Dim m As Match = m_IdPrefix.Match(If(RawString(key), ""))
        Dim id As Integer = 0
        If m.Success Then
            id = CInt(m.Groups(1).Value)
        ElseIf EndsWithNumber(key) Then
            id = CInt(Regex.Match(key, "\d+$").Value)
        End If
        Return New CListControlItem(ResourcesString(key), id)
    End Function

    ''' <summary>The item of the family prefix000, prefix001 ... whose value is value.</summary>
    Public Shared Function ResourcesToControlItem(ByVal prefix As String, ByVal value As Integer) As CListControlItem
        For n As Integer = 0 To 999
            Dim key As String = prefix & n.ToString("000")
            If RawString(key) Is Nothing Then Exit For
            Dim item As CListControlItem = ResourcesToControlItem(key)
            If item.ID = value Then Return item
        Next
        Return ResourcesToControlItem(prefix & value.ToString("000"))
    End Function

    Public Shared Function ResourcesToControlItem(ByVal prefix As String, ByVal first As Integer, ByVal last As Integer) As CListControlItem()
        Dim items(last - first) As CListControlItem
        For n As Integer = first To last
            items(n - first) = ResourcesToControlItem(prefix & n.ToString("000"))
        Next
        Return items
    End Function

    ''' <summary>Sets the Text of every named control inside ctrl, at any depth, from the key "ctrl.Name.control.Name.Text" where that key exists.</summary>
    Public Shared Sub LoadControlCaption(ByVal ctrl As Control)
        LoadControlCaption(ctrl.Name, ctrl)
    End Sub

    Private Shared Sub LoadControlCaption(ByVal formName As String, ByVal parent As Control)
        For Each c As Control In parent.Controls
            If c.Name <> "" Then
                Dim text As String = RawString(formName & "." & c.Name & ".Text")
                If text IsNot Nothing Then c.Text = text
            End If
            LoadControlCaption(formName, c)
        Next
    End Sub

End Class

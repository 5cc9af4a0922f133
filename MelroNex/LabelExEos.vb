''' <summary>
''' A label whose TextEx may begin with "#;BC=colour;FC=colour;#" (either part may be missing):
''' the colours are applied ("Default" = BackColorDefault / ForeColorDefault) and the rest is shown.
''' </summary>
Public Class LabelExEos
    Inherits Label

    Private m_TextEx As String = ""
    Private m_BackColorDefault As Color = SystemColors.Control
    Private m_ForeColorDefault As Color = SystemColors.ControlText

    Public Property BackColorDefault() As Color
        Get
            Return m_BackColorDefault
        End Get
        Set(ByVal value As Color)
            m_BackColorDefault = value
        End Set
    End Property

    Public Property ForeColorDefault() As Color
        Get
            Return m_ForeColorDefault
        End Get
        Set(ByVal value As Color)
            m_ForeColorDefault = value
        End Set
    End Property

    Public Property TextEx() As String
        Get
            Return m_TextEx
        End Get
        Set(ByVal value As String)
            m_TextEx = value
            Dim shown As String = value
            If value.StartsWith("#;") AndAlso value.IndexOf(";#", 1) > 0 Then
                Dim head As Integer = value.IndexOf(";#", 1)
                For Each part As String In value.Substring(2, head - 2).Split(";"c)
                    If part.StartsWith("BC=") Then BackColor = ColorOf(part.Substring(3), m_BackColorDefault)
                    If part.StartsWith("FC=") Then ForeColor = ColorOf(part.Substring(3), m_ForeColorDefault)
                Next
                shown = value.Substring(head + 2)
            End If
            Text = shown
        End Set
    End Property

    Private Shared Function ColorOf(ByVal name As String, ByVal defaultColor As Color) As Color
        If name = "Default" Then Return defaultColor
        Return Color.FromName(name)
    End Function

End Class

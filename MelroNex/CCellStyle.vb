''' <summary>
''' Look of one printed cell, taken from a prototype control: place, size, colours, frame, font
''' and text.
''' </summary>
Public Class CCellStyle

    Public Enum CellFrameMode
        None
        Full
    End Enum

    Public Point As Point
    Public Size As Size
    Public FillColor As Color = Color.White
    Public FrameColor As Color = Color.Black
    Public FrameSize As Integer = 1
    Public DrawCellFrame As CellFrameMode = CellFrameMode.None
    Public FontName As String = "Microsoft Sans Serif"
    Public FontSize As Single = 8.25
    Public FontStyle As FontStyle = FontStyle.Regular
    Public FontColor As Color = Color.Black
    Public TextAlign As ContentAlignment = ContentAlignment.MiddleLeft
    Public MultiLine As Boolean = False
    Public Trimming As StringTrimming = StringTrimming.None
    Public Text As String = ""
    Public Tag As Object

    Public Function Clone() As CCellStyle
        Return CType(MemberwiseClone(), CCellStyle)
    End Function

End Class

Imports System.Drawing.Printing

''' <summary>
''' Prints a header (optional image, then the header panel and its fields) followed by tables of
''' name/value rows, each list of strings being [title, heading 0, heading 1, name, value, ...]
''' drawn with five cell styles (title, two headings, name, value). Rows that do not fit go to the
''' next page; page number and two foot-note lines are optional.
''' </summary>
Public Class CPrintTable

    Public EnableHeader As Boolean
    Public PathImageHeader As String = ""
    Public EnablePageNumber As Boolean
    Public EnableFootNote As Boolean
    Public TestoFootNotePrimaRiga As String = ""
    Public TestoFootNoteSecondaRiga As String = ""

    ''' <summary>
    ''' One printed row: its cells and its height.
    ''' </summary>
    Private Class CRiga
        Public Celle As New List(Of CCellStyle)
        Public Altezza As Integer
    End Class

    Private WithEvents m_Document As New PrintDocument
    Private m_HeaderDoc As CCellStyle
    Private m_FieldHeaderDoc As List(Of CCellStyle)
    Private m_Righe As New List(Of CRiga)
    Private m_RigaCorrente As Integer
    Private m_Pagina As Integer

    Public Sub CreateDocument(ByVal HeaderDoc As CCellStyle, ByVal FieldHeaderDoc As List(Of CCellStyle), ByVal ListStyle As List(Of List(Of CCellStyle)), ByVal ListTable As List(Of List(Of String)))
        m_HeaderDoc = HeaderDoc
        m_FieldHeaderDoc = FieldHeaderDoc
        m_Righe.Clear()
        For t As Integer = 0 To ListTable.Count - 1
            Dim Table As List(Of String) = ListTable(t)
            Dim Style As List(Of CCellStyle) = ListStyle(t)
            ' The columns sit where the name and value prototypes sit; the title spans both.
            Dim xNome As Integer = Style(3).Point.X - Style(0).Point.X
            Dim xValore As Integer = Style(4).Point.X - Style(0).Point.X
            AggiungiRiga(New CCellStyle() {Cella(Style(0), Table(0), 0, Style(0).Size.Width)})
            AggiungiRiga(New CCellStyle() {Cella(Style(1), Table(1), xNome, Style(3).Size.Width), Cella(Style(2), Table(2), xValore, Style(4).Size.Width)})
            For i As Integer = 3 To Table.Count - 2 Step 2
                AggiungiRiga(New CCellStyle() {Cella(Style(3), Table(i), xNome, Style(3).Size.Width), Cella(Style(4), Table(i + 1), xValore, Style(4).Size.Width)})
            Next
        Next
    End Sub

    Public Sub PreviewDocument()
        Using dlg As New PrintPreviewDialog
            dlg.Document = m_Document
            dlg.WindowState = FormWindowState.Maximized
            dlg.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' The document is shown in the preview, whose toolbar sends it to the printer.
    ''' </summary>
    Public Sub PrintDocument()
        PreviewDocument()
    End Sub

    Private Function Cella(ByVal Style As CCellStyle, ByVal Testo As String, ByVal x As Integer, ByVal Larghezza As Integer) As CCellStyle
        Dim c As New CCellStyle
        With c
            .Point = New Point(x, 0)
            .Size = New Size(Larghezza, Style.Size.Height)
            .FillColor = Style.FillColor
            .FrameColor = Style.FrameColor
            .FrameSize = Style.FrameSize
            .DrawCellFrame = Style.DrawCellFrame
            .FontName = Style.FontName
            .FontSize = Style.FontSize
            .FontStyle = Style.FontStyle
            .FontColor = Style.FontColor
            .TextAlign = Style.TextAlign
            .MultiLine = Style.MultiLine
            .Trimming = Style.Trimming
            .Text = Testo
        End With
        Return c
    End Function

    ''' <summary>
    ''' The row is as high as its tallest cell, grown to fit multi-line text.
    ''' </summary>
    Private Sub AggiungiRiga(ByVal Celle As CCellStyle())
        Dim r As New CRiga
        Using bmp As New Bitmap(1, 1), g As Graphics = Graphics.FromImage(bmp)
            For Each c As CCellStyle In Celle
                Dim h As Integer = c.Size.Height
                If c.MultiLine Then
                    Using f As New Font(c.FontName, c.FontSize, c.FontStyle)
                        h = Math.Max(h, CInt(Math.Ceiling(g.MeasureString(c.Text, f, c.Size.Width).Height)) + 4)
                    End Using
                End If
                r.Altezza = Math.Max(r.Altezza, h)
                r.Celle.Add(c)
            Next
        End Using
        For Each c As CCellStyle In r.Celle
            c.Size = New Size(c.Size.Width, r.Altezza)
        Next
        m_Righe.Add(r)
    End Sub

    Private Sub m_Document_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles m_Document.BeginPrint
        m_RigaCorrente = 0
        m_Pagina = 0
    End Sub

    Private Sub m_Document_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles m_Document.PrintPage
        Dim Area As Rectangle = e.MarginBounds
        Dim y As Integer = Area.Top
        Dim Fondo As Integer = Area.Bottom
        m_Pagina += 1

        If m_Pagina = 1 Then
            If EnableHeader AndAlso PathImageHeader <> "" AndAlso IO.File.Exists(PathImageHeader) Then
                Using img As Image = Image.FromFile(PathImageHeader)
                    Dim Scala As Double = Math.Min(1.0, Area.Width / img.Width)
                    Dim h As Integer = CInt(img.Height * Scala)
                    e.Graphics.DrawImage(img, Area.Left, y, CInt(img.Width * Scala), h)
                    y += h + 10
                End Using
            End If
            If m_HeaderDoc IsNot Nothing Then
                DisegnaCella(e.Graphics, m_HeaderDoc, Area.Left, y)
                For Each c As CCellStyle In m_FieldHeaderDoc
                    DisegnaCella(e.Graphics, c, Area.Left + c.Point.X, y + c.Point.Y)
                Next
                y += m_HeaderDoc.Size.Height + 20
            End If
        End If

        If EnableFootNote OrElse EnablePageNumber Then Fondo -= 40
        While m_RigaCorrente < m_Righe.Count
            Dim r As CRiga = m_Righe(m_RigaCorrente)
            ' A row taller than an empty page is printed anyway, so the document always ends.
            If y + r.Altezza > Fondo AndAlso y > Area.Top Then Exit While
            For Each c As CCellStyle In r.Celle
                DisegnaCella(e.Graphics, c, Area.Left + c.Point.X, y)
            Next
            y += r.Altezza
            m_RigaCorrente += 1
        End While

        Using f As New Font("Microsoft Sans Serif", 8.0!)
            If EnableFootNote Then
                e.Graphics.DrawString(TestoFootNotePrimaRiga, f, Brushes.Black, Area.Left, Area.Bottom - 34)
                e.Graphics.DrawString(TestoFootNoteSecondaRiga, f, Brushes.Black, Area.Left, Area.Bottom - 18)
            End If
            If EnablePageNumber Then
                Dim s As String = m_Pagina.ToString
                e.Graphics.DrawString(s, f, Brushes.Black, Area.Right - e.Graphics.MeasureString(s, f).Width, Area.Bottom - 18)
            End If
        End Using
        e.HasMorePages = m_RigaCorrente < m_Righe.Count
    End Sub

    Private Sub DisegnaCella(ByVal g As Graphics, ByVal c As CCellStyle, ByVal x As Integer, ByVal y As Integer)
        Dim r As New Rectangle(x, y, c.Size.Width, c.Size.Height)
        Using b As New SolidBrush(c.FillColor)
            g.FillRectangle(b, r)
        End Using
        If c.DrawCellFrame = CCellStyle.CellFrameMode.Full Then
            Using p As New Pen(c.FrameColor, Math.Max(1, c.FrameSize))
                g.DrawRectangle(p, r)
            End Using
        End If
        If c.Text <> "" Then
            Using f As New Font(c.FontName, c.FontSize, c.FontStyle), b As New SolidBrush(c.FontColor), sf As New StringFormat
                sf.Trimming = c.Trimming
                If Not c.MultiLine Then sf.FormatFlags = StringFormatFlags.NoWrap
                Select Case c.TextAlign
                    Case ContentAlignment.TopLeft, ContentAlignment.MiddleLeft, ContentAlignment.BottomLeft
                        sf.Alignment = StringAlignment.Near
                    Case ContentAlignment.TopCenter, ContentAlignment.MiddleCenter, ContentAlignment.BottomCenter
                        sf.Alignment = StringAlignment.Center
                    Case Else
                        sf.Alignment = StringAlignment.Far
                End Select
                Select Case c.TextAlign
                    Case ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight
                        sf.LineAlignment = StringAlignment.Near
                    Case ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight
                        sf.LineAlignment = StringAlignment.Center
                    Case Else
                        sf.LineAlignment = StringAlignment.Far
                End Select
                r.Inflate(-2, -1)
                g.DrawString(c.Text, f, b, r, sf)
            End Using
        End If
    End Sub

End Class

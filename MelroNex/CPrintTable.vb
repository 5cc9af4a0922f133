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
    Private m_Larghezza As Integer

    Public Sub CreateDocument(ByVal HeaderDoc As CCellStyle, ByVal FieldHeaderDoc As List(Of CCellStyle), ByVal ListStyle As List(Of List(Of CCellStyle)), ByVal ListTable As List(Of List(Of String)))
        m_HeaderDoc = HeaderDoc
        m_FieldHeaderDoc = FieldHeaderDoc
        m_Righe.Clear()
        m_Larghezza = HeaderDoc.Size.Width
        For t As Integer = 0 To ListTable.Count - 1
            Dim Table As List(Of String) = ListTable(t)
            Dim Style As List(Of CCellStyle) = ListStyle(t)
            ' The title is as wide as the table: the name column as its prototype, the value
            ' column the rest.
            Dim Larghezza As Integer = Style(0).Size.Width
            Dim wNome As Integer = Style(3).Size.Width
            AggiungiRiga(New CCellStyle() {Cella(Style(0), Table(0), 0, Larghezza)})
            AggiungiRiga(New CCellStyle() {Cella(Style(1), Table(1), 0, wNome), Cella(Style(2), Table(2), wNome, Larghezza - wNome)})
            For i As Integer = 3 To Table.Count - 2 Step 2
                AggiungiRiga(New CCellStyle() {Cella(Style(3), Table(i), 0, wNome), Cella(Style(4), Table(i + 1), wNome, Larghezza - wNome)})
            Next
            m_Larghezza = Math.Max(m_Larghezza, Larghezza)
        Next
    End Sub

    ''' <summary>
    ''' Shows the pages, drawn on images, in a window whose Print button sends the document to a
    ''' printer (the preview needs none).
    ''' </summary>
    Public Sub PreviewDocument()
        Using f As New Form, pnl As New FlowLayoutPanel, ts As New ToolStrip
            f.Text = ResourcesString("tmGIPrintGruppo")
            f.Size = New Size(900, 700)
            f.StartPosition = FormStartPosition.CenterParent
            pnl.Dock = DockStyle.Fill
            pnl.AutoScroll = True
            pnl.FlowDirection = FlowDirection.TopDown
            pnl.WrapContents = False
            pnl.BackColor = Color.Gray
            For Each Pagina As Bitmap In DisegnaPagine()
                Dim pb As New PictureBox
                pb.Image = Pagina
                pb.SizeMode = PictureBoxSizeMode.AutoSize
                pb.Margin = New Padding(10)
                pnl.Controls.Add(pb)
            Next
            ts.Items.Add(ResourcesString("tmGIPrintGruppo"), Nothing, AddressOf Stampa)
            f.Controls.Add(pnl)
            f.Controls.Add(ts)
            f.ShowDialog()
        End Using
    End Sub

    Public Sub PrintDocument()
        Stampa(Nothing, Nothing)
    End Sub

    Private Sub Stampa(ByVal sender As Object, ByVal e As EventArgs)
        Using dlg As New PrintDialog
            dlg.Document = m_Document
            If dlg.ShowDialog() = DialogResult.OK Then m_Document.Print()
        End Using
    End Sub

    ''' <summary>
    ''' The document's pages on A4 images with one-inch margins (one pixel a hundredth of an inch):
    ''' without a printer there are no page settings to read.
    ''' </summary>
    Private Function DisegnaPagine() As List(Of Bitmap)
        Dim ps As PageSettings = m_Document.DefaultPageSettings
        Dim Pagina As New Rectangle(0, 0, 827, 1169)
        Dim Margini As New Rectangle(100, 100, 627, 969)
        Dim Pagine As New List(Of Bitmap)
        Dim e As PrintPageEventArgs
        m_Document_BeginPrint(Nothing, Nothing)
        Do
            Dim b As New Bitmap(Pagina.Width, Pagina.Height)
            Using g As Graphics = Graphics.FromImage(b)
                g.Clear(Color.White)
                e = New PrintPageEventArgs(g, Margini, Pagina, ps)
                m_Document_PrintPage(Nothing, e)
            End Using
            Pagine.Add(b)
        Loop While e.HasMorePages
        Return Pagine
    End Function

    Private Function Cella(ByVal Style As CCellStyle, ByVal Testo As String, ByVal x As Integer, ByVal Larghezza As Integer) As CCellStyle
        Dim c As CCellStyle = Style.Clone
        c.Point = New Point(x, 0)
        c.Size = New Size(Larghezza, Style.Size.Height)
        c.Text = Testo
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

    ''' <summary>
    ''' The content is drawn in the prototype's units, scaled down when wider than the page.
    ''' </summary>
    Private Sub m_Document_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles m_Document.PrintPage
        Dim Area As Rectangle = e.MarginBounds
        Dim Scala As Single = CSng(Math.Min(1.0, Area.Width / m_Larghezza))
        Dim Piede As Integer = If(EnableFootNote OrElse EnablePageNumber, 40, 0)
        Dim Fondo As Integer = CInt((Area.Height - Piede) / Scala)
        Dim y As Integer = 0
        m_Pagina += 1
        e.Graphics.TranslateTransform(Area.Left, Area.Top)
        e.Graphics.ScaleTransform(Scala, Scala)

        If m_Pagina = 1 Then
            If EnableHeader AndAlso PathImageHeader <> "" AndAlso IO.File.Exists(PathImageHeader) Then
                Using img As Image = Image.FromFile(PathImageHeader)
                    Dim h As Integer = CInt(img.Height * Math.Min(1.0, m_Larghezza / img.Width))
                    e.Graphics.DrawImage(img, 0, y, CInt(img.Width * Math.Min(1.0, m_Larghezza / img.Width)), h)
                    y += h + 10
                End Using
            End If
            DisegnaCella(e.Graphics, m_HeaderDoc, 0, y)
            For Each c As CCellStyle In m_FieldHeaderDoc
                DisegnaCella(e.Graphics, c, c.Point.X, y + c.Point.Y)
            Next
            y += m_HeaderDoc.Size.Height + 20
        End If

        While m_RigaCorrente < m_Righe.Count
            Dim r As CRiga = m_Righe(m_RigaCorrente)
            ' A row taller than an empty page is printed anyway, so the document always ends.
            If y + r.Altezza > Fondo AndAlso y > 0 Then Exit While
            For Each c As CCellStyle In r.Celle
                DisegnaCella(e.Graphics, c, c.Point.X, y)
            Next
            y += r.Altezza
            m_RigaCorrente += 1
        End While

        e.Graphics.ResetTransform()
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
                ' Drawn at the origin of a translated graphics: Mono's printing draws no text into a
                ' layout rectangle away from (0, 0).
                g.TranslateTransform(r.X, r.Y)
                g.DrawString(c.Text, f, b, New RectangleF(0, 0, r.Width, r.Height), sf)
                g.TranslateTransform(-r.X, -r.Y)
            End Using
        End If
    End Sub

End Class

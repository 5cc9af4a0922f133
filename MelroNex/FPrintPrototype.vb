''' <summary>
''' Uses this form's controls as a visual template for a printed layout by copying each control's
''' position, size, colours, font and tag into CCellStyle objects that callers collect in lists. The
''' constructor fills the labels with resource strings and the plant name and type. CreateHeaderDoc
''' captures the header panel and every control inside it, while CreateTableStyle captures the table
''' styles; both rely on SetCellProperty.
''' </summary>
Public Class FPrintPrototype

    Sub New(ByVal NomeImpianto As String, ByVal TipoImpianto As Integer)

        ' La chiamata è richiesta dalla finestra di progettazione.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        Me.Label2.Text = CTortalorClassGlobal.ResourcesString("FWGruppoMaster.Label1.Text")
        Me.lblNomeImpianto.Text = NomeImpianto
        ' The resource id is offset by the type, so type 2 reads string 5023.
        Me.lblTipoImpianto.Text = CTortalorClassGlobal.ResourcesString(5021 + TipoImpianto)
        Me.Label5.Text = CTortalorClassGlobal.ResourcesString(5020)

        Me.Label4.Text = CTortalorClassGlobal.ResourcesString("tmNote")
    End Sub

    Sub CreateHeaderDoc(ByVal HeaderDoc As CCellStyle, ByVal FieldHeaderDoc As List(Of CCellStyle))
        SetCellProperty(HeaderDoc, Me.panHeaderDoc)
        HeaderDoc.Size = Me.panHeaderDoc.Size
        HeaderDoc.FillColor = Me.panHeaderDoc.BackColor
        HeaderDoc.FrameColor = Me.panHeaderDoc.ForeColor
        ' The panel's Tag must convert to Integer, or CInt throws.
        HeaderDoc.FrameSize = CInt(Me.panHeaderDoc.Tag)
        HeaderDoc.DrawCellFrame = CCellStyle.CellFrameMode.Full
        Dim CFrm As Control
        For Each CFrm In Me.panHeaderDoc.Controls
            Dim FHDoc As New CCellStyle
            SetCellProperty(FHDoc, CFrm)
            ' Header fields are drawn without a frame, overriding the Full frame that
            ' SetCellProperty gives labels.
            FHDoc.DrawCellFrame = CCellStyle.CellFrameMode.None
            FieldHeaderDoc.Add(FHDoc)
        Next
    End Sub

    Public Sub CreateTableStyle(ByVal TableStyle As List(Of CCellStyle))
        Dim c As New CCellStyle
        SetCellProperty(c, Me.lblTitoloTabella)
        TableStyle.Add(c)
        ' The column title style is added twice, so the list always holds five entries: table
        ' title, two column titles, parameter name, parameter value.
        For i As Integer = 0 To 1
            c = New CCellStyle
            SetCellProperty(c, Me.lblTitoloColonna)
            TableStyle.Add(c)
        Next
        c = New CCellStyle
        SetCellProperty(c, Me.lblNomeParametro)
        TableStyle.Add(c)
        c = New CCellStyle
        SetCellProperty(c, Me.lblValoreParametro)
        TableStyle.Add(c)

    End Sub


    Private Sub SetCellProperty(ByVal c As CCellStyle, ByVal ctrl As Control)
        c.Point = ctrl.Location
        c.Size = ctrl.Size
        c.FillColor = ctrl.BackColor
        c.FontName = ctrl.Font.Name
        c.FontSize = ctrl.Font.Size
        c.FontStyle = ctrl.Font.Style
        c.FontColor = ctrl.ForeColor
        c.Tag = ctrl.Tag
        ' The exact type-name check means controls derived from Label get no text, alignment or
        ' frame.
        If ctrl.GetType.FullName = "System.Windows.Forms.Label" Then
            c.TextAlign = CType(ctrl, Label).TextAlign
            c.MultiLine = True
            c.Trimming = StringTrimming.None
            c.Text = ctrl.Text
            c.DrawCellFrame = CCellStyle.CellFrameMode.Full
        End If
    End Sub
End Class

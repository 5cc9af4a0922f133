''' <summary>
''' About dialog showing two logos, localized captions and the application version. On load each
''' logo's background colour is made transparent and the captions are filled for the current UI
''' culture. Clicking pbLogoCalmeto steps the UI culture to the next entry of
''' My.Application.SupportedCulture and reloads the captions. Clicking pbLogoApplication sets a flag
''' that the caller can read through EnableService after the dialog closes.
''' </summary>
Public NotInheritable Class FAboutBox

    Dim m_EnableService As Boolean = False

    Private Sub FAboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.GestioneImpiantiIco
        ' Caricare dati stringhe per il CultureInfo corrente.
        LoadTextCurrentCulture()
        ' Rende trasparente lo sfondo per non poterdesktop.
        Dim bmpLogoApplication As Bitmap = My.Resources.LogoInstr
        ' The colour of the top-left pixel is taken as the background, and every pixel of that
        ' colour becomes transparent.
        bmpLogoApplication.MakeTransparent(bmpLogoApplication.GetPixel(0, 0))
        pbLogoApplication.Image = bmpLogoApplication
        ' Rende trasparente lo sfondo per non poterdesktop.
        Dim bmpLogoCalmeto As Bitmap = My.Resources.ElleDor
        bmpLogoCalmeto.MakeTransparent(bmpLogoCalmeto.GetPixel(0, 0))
        pbLogoCalmeto.Image = bmpLogoCalmeto
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub

    Private Sub pbLogoCalmeto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLogoCalmeto.Click
        ' Cambia lingua.
        Dim CultureString As String = ""
        Dim CultureIndex As Integer

        CultureIndex = GetCurrentIndexCulture()
        ' If the current culture is not in the list (index -1), CultureString stays empty and the
        ' culture is not changed.
        If CultureIndex >= 0 And CultureIndex <= My.Application.SupportedCulture.GetUpperBound(0) Then
            CultureIndex += 1
            ' Wraps around: with three cultures, index 2 becomes 3 and then 0.
            If CultureIndex > My.Application.SupportedCulture.GetUpperBound(0) Then
                CultureIndex = 0
            End If
            CultureString = My.Application.SupportedCulture(CultureIndex)
        End If

        If CultureString <> "" Then
            My.Application.ChangeUICulture(CultureString)
            Trace.WriteLine(String.Format("La nuova cultura è {0}.", System.Globalization.CultureInfo.CurrentUICulture.Name))
            LoadTextCurrentCulture()
        End If
    End Sub

    ' Attention ritorna  -1  se non vuole utilizzare la risorsa
    Private Function GetCurrentIndexCulture() As Integer
        Dim CurrentCultureName As String = System.Globalization.CultureInfo.CurrentUICulture.Name
        Dim i As Integer

        For i = 0 To My.Application.SupportedCulture.GetUpperBound(0)
            ' Matches by substring, so an entry such as "it" also matches "it-IT". The first match
            ' wins, so the order of the list matters.
            If CurrentCultureName.IndexOf(My.Application.SupportedCulture(i)) <> -1 Then
                Return i
            End If
        Next
        Return -1
    End Function

    Private Sub LoadTextCurrentCulture()
        cmdOK.Text = CTortalorClassGlobal.ResourcesString("tfOKButton")
        ' Captions are loaded again after each culture change, so the controls show the new
        ' language at once.
        CTortalorClassGlobal.LoadControlCaption(Me)

        ' The {0} in the tmVersion format string receives the full assembly version.
        Me.Label3.Text = String.Format(CTortalorClassGlobal.ResourcesString("tmVersion"), My.Application.Info.Version.ToString)
    End Sub

    Private Sub pbLogoApplication_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLogoApplication.Click
        ' Set only here and never reset while the form is open.
        Me.m_EnableService = True
    End Sub

    Public ReadOnly Property EnableService() As Boolean
        Get
            Return Me.m_EnableService
        End Get
    End Property

End Class

''' <summary>
''' Fills the splash form's labels with text looked up by key through
''' CTortalorClassGlobal.ResourcesString, mostly reusing the about box's keys, then shows two
''' resource images whose corner colour is made transparent.
''' </summary>
Public NotInheritable Class FSplashScreen

    Private Sub FSplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim imgAppTmp As Bitmap
        Dim GavTmp As Bitmap

        With Me
            .Label1.Text = MelroNex.CTortalorClassGlobal.ResourcesString("FAboutBox.Label1.Text")
            .Label2.Text = MelroNex.CTortalorClassGlobal.ResourcesString("FAboutBox.Label2.Text")
            ' The tmVersion text is a format pattern; the application version appears only where
            ' it has a {0} placeholder.
            .Label3.Text = String.Format(MelroNex.CTortalorClassGlobal.ResourcesString("tmVersion"), My.Application.Info.Version.ToString)
            .Label4.Text = MelroNex.CTortalorClassGlobal.ResourcesString("FAboutBox.Label4.Text")
            .Label6.Text = MelroNex.CTortalorClassGlobal.ResourcesString("FAboutBox.Label6.Text")
            .Label5.Text = MelroNex.CTortalorClassGlobal.ResourcesString("FAboutBox.Label5.Text")
            .Label7.Text = MelroNex.CTortalorClassGlobal.ResourcesString("FAboutBox.Label7.Text")
            .Label8.Text = MelroNex.CTortalorClassGlobal.ResourcesString("FSplashScreen.Label8.Text")
        End With

        ' Images
        imgAppTmp = My.Resources.LogoInstr
        ' The top-left pixel's colour is taken as background, so every pixel of that colour turns
        ' transparent, including any inside the logo.
        imgAppTmp.MakeTransparent(imgAppTmp.GetPixel(0, 0))
        pbLogoApplication.Image = imgAppTmp

        ' Same corner-colour transparency step as for the first logo.
        GavTmp = My.Resources.ElleDor
        GavTmp.MakeTransparent(GavTmp.GetPixel(0, 0))
        pbLogoCalmeto.Image = GavTmp

    End Sub

End Class

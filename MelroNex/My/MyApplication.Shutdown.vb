Namespace My

    Partial Class MyApplication

        ''' <summary>
        ''' Mono's application framework does not honour SaveMySettingsOnExit, so the settings are
        ''' saved here when the main window closes.
        ''' </summary>
        Private Sub MyApplication_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shutdown
            If Me.SaveMySettingsOnExit Then My.Settings.Save()
        End Sub

    End Class

End Namespace

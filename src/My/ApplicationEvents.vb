Namespace My
    Partial Friend Class MyApplication
        ' The settings, voice, dictionaries, provinces and exercises are made ready once, while
        ' the splash screen shows.
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Inizia()
        End Sub
    End Class
End Namespace

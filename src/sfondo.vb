''' <summary>
''' The full-screen background behind the menu and the exercises.
''' </summary>
Public Class sfondo

    Private Sub sfondo_Visualizzato(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged, Me.Activated
        ' Always behind the window in front, even when it is shown after it or clicked.
        If Visible Then SendToBack()
    End Sub
End Class

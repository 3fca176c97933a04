''' <summary>
''' The full-screen background behind the menu and the exercises.
''' </summary>
Public Class sfondo

End Class

''' <summary>
''' Declares the splash screen form, with no members of its own here.
''' </summary>
Public NotInheritable Class SplashScreen1

End Class

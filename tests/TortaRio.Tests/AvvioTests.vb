Public Class AvvioTests
    <Fact>
    Public Sub InitVoceTrovaLaVoceItaliana()
        InitVoce()
        Assert.NotEqual("", NomeVocePrincipale)
        Assert.Equal(0, NumVoci)
    End Sub
End Class

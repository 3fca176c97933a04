''' <summary>
''' Checks that Inizia reads a settings file prepared beforehand (blank voice line, speed 3, Arial
''' 12) and loads the province table, where code RM gives Roma.
''' </summary>
Public Class AvvioTests
    <Fact>
    Public Sub IniziaLeggeImpostazioniVoceEProvince()
        NuovaCartella()
        File.WriteAllLines(PercorsoOrtografici & "\Project_4S.cfg", {"", "3", "Arial", "12"})
        Inizia()
        Assert.Equal(NomeVoce(0), NomeVocePrincipale)
        Assert.Equal(3, VoceSP.Velocita)
        Assert.Equal("Arial", NomeFontPredefinito)
        Assert.Equal(12.0F, MisuraFontPredefinito)
        Assert.Equal("Roma", Province(1, Enumerable.Range(0, NumProvince + 1).First(Function(i) Province(0, i) = "RM")))
    End Sub
End Class

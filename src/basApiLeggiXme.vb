Imports System.IO

Module basApiLeggiXme
    ''' <summary>
    ''' The program folder, without a trailing separator, written with backslashes like every path
    ''' that the program builds from it (MONO_IOMAP maps them back elsewhere). The data folders sit
    ''' beside it, one level up.
    ''' </summary>
    Public Percorso As String = My.Application.Info.DirectoryPath.Replace("/"c, "\"c)
    Public NomeVocePrincipale As String = ""
    Public NomeFontPredefinito As String = "Verdana"
    Public MisuraFontPredefinito As Single = 14
    ''' <summary>
    ''' The voice that reads, by name and by its 0-based index in the voice lists of VoceSP.
    ''' </summary>
    Public Parlante As String = ""
    Public intParlante As Integer = 0
    ''' <summary>
    ''' The temporary folder, ending in a separator.
    ''' </summary>
    Public CartellaTemp As String = Path.GetTempPath()

    ''' <summary>
    ''' Splits a text into its words, dropping spaces and punctuation.
    ''' </summary>
    Public Function SeparaParole(ByVal testo As String) As String()
        Dim separatori As String = " ,.:;!?()" & Chr(34) & vbTab & vbCr & vbLf
        Return testo.Split(separatori.ToCharArray(), StringSplitOptions.RemoveEmptyEntries)
    End Function

    ''' <summary>
    ''' The mind-map program that CreaLaMappa hands the outline to: MindMaple.exe beside this
    ''' program, or "" when it is not there. The path is a real one, for Process.Start.
    ''' </summary>
    Public Function MindMaple() As String
        Dim p As String = (Percorso & "\MindMaple.exe").Replace("\"c, Path.DirectorySeparatorChar)
        If File.Exists(p) Then Return p
        Return ""
    End Function

    ''' <summary>
    ''' The folder of the saved documents.
    ''' </summary>
    Public Function TrovaCartellaDOC() As String
        Return CartellaDoc
    End Function

    ''' <summary>
    ''' The folders of the pictures and of the sounds, beside the data folders.
    ''' </summary>
    Public Sub CreaPercorsoClipart()
        Directory.CreateDirectory(PercorsoRisorse() & "Clipart")
    End Sub

    Public Sub CreaPercorsoSuoni()
        Directory.CreateDirectory(PercorsoRisorse() & "Suoni")
    End Sub
End Module

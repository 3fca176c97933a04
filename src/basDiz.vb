Imports System.IO
Imports System.Text.RegularExpressions

Module basDiz
    ''' <summary>
    ''' The folder of the spelling dictionaries: the user's own word list and the settings file
    ''' Project_4S.cfg live here. It stays "" when the Italian dictionary is not installed.
    ''' </summary>
    Public PercorsoOrtografici As String = ""
    ''' <summary>
    ''' The dictionary that the spell checker uses, set by ScegliLingua.
    ''' </summary>
    Public Dizionario As String = ""
    ''' <summary>
    ''' Characters that SistemaSelezione trims from the start and the end of a selection.
    ''' </summary>
    Public SpaziInizio As String = " " & vbTab & vbCr & vbLf & ",.;:!?"
    Public SpaziFine As String = " " & vbTab & vbCr & vbLf & ",.;:!?"
    Public MaxSuggerimenti As Integer = 10
    Public NumErrori As Integer = 0
    Public comando As String = ""
    ''' <summary>
    ''' Words that the user's own list accepts, one a line in PercorsoOrtografici\utente.dic.
    ''' </summary>
    Public LemmiUtente As New List(Of String)

    Private Const CartellaHunspell As String = "/usr/share/hunspell/"

    Public Sub InitOrtografia()
        PercorsoOrtografici = ""
        If Not File.Exists(CartellaHunspell & "it_IT.dic") Then Exit Sub
        PercorsoOrtografici = Percorso & "\Dizionari"
        Directory.CreateDirectory(PercorsoOrtografici)
        If File.Exists(PercorsoOrtografici & "\utente.dic") Then
            LemmiUtente.AddRange(File.ReadAllLines(PercorsoOrtografici & "\utente.dic"))
        End If
    End Sub

    Public Sub ScegliLingua()
        Dizionario = "it_IT"
    End Sub

    ''' <summary>
    ''' The command that checks CartellaTemp\testo.txt (ISO-8859-15) and writes the errors to
    ''' CartellaTemp\errori.txt in ispell pipe mode, one "&amp; word count offset: s1, s2" line an
    ''' error. Each line is prefixed with "^" so that hunspell reads none as a command, and the
    ''' output is turned into the encoding that LineInput reads.
    ''' </summary>
    Public Function FormaComando() As String
        Dim testo As String = CartellaTemp & "testo.txt"
        Dim errori As String = CartellaTemp & "errori.txt"
        Return "/bin/sh -c ""sed 's/^/^/' '" & testo & "' | hunspell -a -d " & Dizionario &
            " -i ISO-8859-15 | iconv -f ISO-8859-15 -t UTF-8 > '" & errori & "'"""
    End Function

    ''' <summary>
    ''' How many times the word stands in the text as a whole word.
    ''' </summary>
    Public Function ContaOccorrenze(ByVal testo As String, ByVal parola As String) As Integer
        Return Regex.Matches(testo, "(?<!\w)" & Regex.Escape(parola) & "(?!\w)").Count
    End Function

    ''' <summary>
    ''' RichTextBox.Find(parola, inizio, RichTextBoxFinds.WholeWord) as Windows does it: Mono's Find
    ''' neither selects the hit nor takes punctuation as the end of a word. The hit is selected and
    ''' its position returned; with none, -1 and the selection stays.
    ''' </summary>
    Public Function TrovaParolaIntera(ByVal rtb As RichTextBox, ByVal parola As String, ByVal inizio As Integer) As Integer
        Dim m As Match = New Regex("(?<!\w)" & Regex.Escape(parola) & "(?!\w)", RegexOptions.IgnoreCase).Match(rtb.Text, inizio)
        If Not m.Success Then Return -1
        rtb.Select(m.Index, m.Length)
        Return m.Index
    End Function

    Public Function NumLemmiUtente() As Integer
        Return LemmiUtente.Count
    End Function

    Public Function CeLaParola(ByVal parola As String) As Boolean
        Return LemmiUtente.Contains(parola)
    End Function
End Module

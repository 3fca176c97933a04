Imports Microsoft.Speech.Synthesis

''' <summary>
''' Reads aloud through the speech engine of Microsoft Speech Platform 11, with the voice, speed
''' and volume chosen in the settings.
''' </summary>
Module VoceSP
    ''' <summary>The speech rate, from -8 to 8.</summary>
    Public Velocita As Integer = 0
    Public Volume As Integer = 100
    ''' <summary>The last index of NomeVoce and NomeCorto, inclusive; -1 with no voice.</summary>
    Public NumVoci As Integer = -1
    Public NomeVoce() As String = {}
    Public NomeCorto() As String = {}
    Public Lex As String = ""
    ''' <summary>
    ''' Where the text read by ConEco starts inside its RichTextBox, and the selection that the
    ''' forms keep around the reading.
    ''' </summary>
    Public zeppa, inizio, lungh As Integer

    Private WithEvents Sintesi As New SpeechSynthesizer
    Private Eco As RichTextBox

    Public Sub InitVoce()
        Dim voci = Sintesi.GetInstalledVoices()
        NumVoci = voci.Count - 1
        ReDim NomeVoce(NumVoci)
        ReDim NomeCorto(NumVoci)
        NomeVocePrincipale = ""
        For I As Integer = 0 To NumVoci
            NomeVoce(I) = voci(I).VoiceInfo.Name
            ' ScegliVoce saves the name it lists, and LeggiImpostazioni looks it up among NomeVoce:
            ' the two lists hold the same names.
            NomeCorto(I) = NomeVoce(I)
            If NomeVocePrincipale = "" And voci(I).VoiceInfo.Culture.Name = "it-IT" Then
                NomeVocePrincipale = NomeVoce(I)
                intParlante = I
            End If
        Next
        Parlante = NomeVocePrincipale
    End Sub

    Public Sub AggiungiLexicon(ByVal nome As String)
        Sintesi.AddLexicon(New Uri(IO.Path.GetFullPath(nome)), "application/pls+xml")
    End Sub

    ''' <summary>
    ''' Stops any reading and sets the chosen voice, speed and volume.
    ''' </summary>
    Private Sub Prepara()
        FermaVoce()
        ' Parlante may hold the short name listed in ScegliVoce, so the voice is chosen by its index.
        If Parlante <> "" Then Sintesi.SelectVoice(NomeVoce(intParlante))
        Sintesi.Rate = Velocita
        Sintesi.Volume = Volume
    End Sub

    ''' <summary>Reads without highlighting and without waiting.</summary>
    Public Sub SenzaEco(ByVal testo As String)
        Prepara()
        Sintesi.SpeakAsync(testo)
    End Sub

    ''' <summary>
    ''' Reads while the word being read is selected in the RichTextBox, where the text starts at
    ''' zeppa, and returns when the reading ends or is stopped, with the selection it had before.
    ''' </summary>
    Public Sub ConEco(ByVal rtb As RichTextBox, ByVal testo As String, ByVal fine As Integer)
        Dim da As Integer = rtb.SelectionStart, lungo As Integer = Len(rtb.SelectedText)
        Prepara()
        Eco = rtb
        Dim p As Prompt = Sintesi.SpeakAsync(testo)
        While Not p.IsCompleted
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Application.DoEvents()
        Eco = Nothing
        rtb.Select(da, lungo)
    End Sub

    Private Sub Sintesi_SpeakProgress(ByVal sender As Object, ByVal e As SpeakProgressEventArgs) Handles Sintesi.SpeakProgress
        If Eco Is Nothing OrElse Eco.IsDisposed Then Exit Sub
        Eco.SelectionStart = zeppa + e.CharacterPosition
        Eco.SelectionLength = e.CharacterCount
    End Sub

    ''' <summary>Reads and waits for the end.</summary>
    Public Sub Sincrono(ByVal testo As String)
        Prepara()
        Sintesi.Speak(testo)
    End Sub

    Public Sub LeggiMessaggi(ByVal testo As String)
        Sincrono(testo)
    End Sub

    ''' <summary>Shows the message and reads it.</summary>
    Public Sub Segnala(ByVal testo As String)
        SenzaEco(testo)
        MsgBox(testo, MsgBoxStyle.Information)
        FermaVoce()
    End Sub

    Public Sub FermaVoce()
        Sintesi.SpeakAsyncCancelAll()
        Sintesi.Resume()
    End Sub

    Public Sub Pausa()
        If Sintesi.State = SynthesizerState.Paused Then
            Sintesi.Resume()
        Else
            Sintesi.Pause()
        End If
    End Sub

    Public Function VoceStaParlando() As Boolean
        Return Sintesi.State <> SynthesizerState.Ready
    End Function

    Public Sub AumentaVelocita()
        If Velocita < 8 Then Velocita += 1
        Sintesi.Rate = Velocita
    End Sub

    Public Sub DiminuisciVelocita()
        If Velocita > -8 Then Velocita -= 1
        Sintesi.Rate = Velocita
    End Sub
End Module

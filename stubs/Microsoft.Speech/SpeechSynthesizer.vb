' Stand-in for the speech engine of Microsoft Speech Platform 11 (Microsoft.Speech.Synthesis),
' which cannot be had outside Windows. It reports one installed Italian voice, keeps rate,
' volume and voice, and "speaks" by writing each utterance on a line of standard output,
' prefixed with "VOCE: ", raising the progress and completed events word by word.
Imports System.Collections.ObjectModel
Imports System.Globalization

Namespace Global.Microsoft.Speech.Synthesis

    Public Enum SynthesizerState
        Ready
        Speaking
        Paused
    End Enum

    Public Class VoiceInfo
        Public ReadOnly Property Name As String
        Public ReadOnly Property Culture As CultureInfo
        Friend Sub New(ByVal nome As String, ByVal cultura As String)
            Name = nome
            Culture = New CultureInfo(cultura)
        End Sub
    End Class

    Public Class InstalledVoice
        Public ReadOnly Property VoiceInfo As VoiceInfo
        Public ReadOnly Property Enabled As Boolean = True
        Friend Sub New(ByVal info As VoiceInfo)
            VoiceInfo = info
        End Sub
    End Class

    Public Class Prompt
        Public Property IsCompleted As Boolean
    End Class

    Public Class SpeakProgressEventArgs
        Inherits EventArgs
        Public ReadOnly Property CharacterPosition As Integer
        Public ReadOnly Property CharacterCount As Integer
        Public ReadOnly Property Text As String
        Friend Sub New(ByVal posizione As Integer, ByVal conta As Integer, ByVal parola As String)
            CharacterPosition = posizione
            CharacterCount = conta
            Text = parola
        End Sub
    End Class

    Public Class SpeakCompletedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Prompt As Prompt
        Public ReadOnly Property Cancelled As Boolean
        Friend Sub New(ByVal p As Prompt, ByVal annullato As Boolean)
            Prompt = p
            Cancelled = annullato
        End Sub
    End Class

    Public Class SpeechSynthesizer
        Implements IDisposable

        Private Shared ReadOnly Voci As New List(Of InstalledVoice) From {
            New InstalledVoice(New VoiceInfo("Microsoft Server Speech Text to Speech Voice (it-IT, Lucia)", "it-IT"))}
        Private ReadOnly blocco As New Object
        Private stato As SynthesizerState = SynthesizerState.Ready
        Private annulla As Boolean
        Private annullamenti As Integer
        Private ReadOnly lessici As New List(Of Uri)

        Public Event SpeakProgress As EventHandler(Of SpeakProgressEventArgs)
        Public Event SpeakCompleted As EventHandler(Of SpeakCompletedEventArgs)

        ''' <summary>From -10 to 10.</summary>
        Public Property Rate As Integer
        ''' <summary>From 0 to 100.</summary>
        Public Property Volume As Integer = 100
        Public Property Voice As VoiceInfo = Voci(0).VoiceInfo

        Public ReadOnly Property State As SynthesizerState
            Get
                Return stato
            End Get
        End Property

        Public Function GetInstalledVoices() As ReadOnlyCollection(Of InstalledVoice)
            Return Voci.AsReadOnly()
        End Function

        Public Sub SelectVoice(ByVal name As String)
            For Each v In Voci
                If v.VoiceInfo.Name = name Then
                    Voice = v.VoiceInfo
                    Exit Sub
                End If
            Next
            Throw New ArgumentException("Cannot set voice. No matching voice is installed or the voice was disabled.")
        End Sub

        ''' <summary>
        ''' Empty here: speech always goes to standard output. The real method sends speech to the
        ''' default audio device.
        ''' </summary>
        Public Sub SetOutputToDefaultAudioDevice()
        End Sub

        ''' <summary>
        ''' The real method loads the lexicon and uses it for later speech. Here the Uri is only
        ''' added to a list, and mediaType is ignored.
        ''' </summary>
        Public Sub AddLexicon(ByVal uri As Uri, ByVal mediaType As String)
            lessici.Add(uri)
        End Sub

        Public Sub Speak(ByVal textToSpeak As String)
            Parla(textToSpeak, New Prompt, Nothing, Annuncia(textToSpeak))
        End Sub

        Public Function SpeakAsync(ByVal textToSpeak As String) As Prompt
            Dim p As New Prompt
            Dim contesto As SynchronizationContext = SynchronizationContext.Current
            Dim g As Integer = Annuncia(textToSpeak)
            stato = SynthesizerState.Speaking
            ' Each prompt gets its own thread, and the threads take the lock in whatever order
            ' they reach it. The real synthesizer speaks queued prompts in the order they were
            ' queued.
            Dim t As New Thread(Sub() Parla(textToSpeak, p, contesto, g))
            t.IsBackground = True
            t.Start()
            Return p
        End Function

        ''' <summary>Stops the prompt being spoken and those queued before this call.</summary>
        Public Sub SpeakAsyncCancelAll()
            annulla = True
            annullamenti += 1
        End Sub

        Public Sub Pause()
            If stato = SynthesizerState.Speaking Then stato = SynthesizerState.Paused
        End Sub

        Public Sub [Resume]()
            If stato = SynthesizerState.Paused Then stato = SynthesizerState.Speaking
        End Sub

        ''' <summary>
        ''' Prints the text as it is queued, and gives the count of cancellations so far.
        ''' </summary>
        Private Function Annuncia(ByVal testo As String) As Integer
            Console.WriteLine("VOCE: " & testo)
            Console.Out.Flush()
            Return annullamenti
        End Function

        ''' <summary>
        ''' Walks the words of a prompt queued at cancellation count g, unless a cancellation came
        ''' since, at the pace that the rate gives, raising the events through the caller's context
        ''' when it has one.
        ''' </summary>
        Private Sub Parla(ByVal testo As String, ByVal p As Prompt, ByVal contesto As SynchronizationContext, ByVal g As Integer)
            SyncLock blocco
                annulla = g <> annullamenti
                stato = SynthesizerState.Speaking
                Dim pausa As Integer = Math.Max(5, 40 - 3 * Rate)
                Dim i As Integer = 0
                While i < testo.Length AndAlso Not annulla
                    If Char.IsWhiteSpace(testo(i)) Then
                        i += 1
                        Continue While
                    End If
                    Dim fine As Integer = i
                    While fine < testo.Length AndAlso Not Char.IsWhiteSpace(testo(fine))
                        fine += 1
                    End While
                    Dim parola As New SpeakProgressEventArgs(i, fine - i, testo.Substring(i, fine - i))
                    Solleva(contesto, Sub() RaiseEvent SpeakProgress(Me, parola))
                    Thread.Sleep(pausa)
                    While stato = SynthesizerState.Paused AndAlso Not annulla
                        Thread.Sleep(10)
                    End While
                    i = fine
                End While
                Dim annullato As Boolean = annulla
                stato = SynthesizerState.Ready
                p.IsCompleted = True
                Solleva(contesto, Sub() RaiseEvent SpeakCompleted(Me, New SpeakCompletedEventArgs(p, annullato)))
            End SyncLock
        End Sub

        Private Sub Solleva(ByVal contesto As SynchronizationContext, ByVal evento As Action)
            If contesto Is Nothing Then
                evento()
            Else
                contesto.Post(Sub(s) evento(), Nothing)
            End If
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            annulla = True
        End Sub
    End Class
End Namespace

' Stand-in for My.Computer.Audio of Visual Basic's runtime. Under Mono, on a host with no sound card
' (as here), its Play never returns: Mono's player spins on the missing device. This one plays in
' silence: with WaitToComplete it waits as long as the WAV sound lasts, otherwise it returns at once.
Namespace My
    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property Audio As New AudioMuto
    End Class

    Friend Class AudioMuto
        Public Sub Play(ByVal data As IO.Stream, ByVal playMode As AudioPlayMode)
            If playMode <> AudioPlayMode.WaitToComplete Then Return
            Dim r As New IO.BinaryReader(data)
            Dim byteRate As Integer = 0
            ' After the 12 bytes of "RIFF", length and "WAVE", each chunk is a four-letter name and
            ' a length: "fmt " holds the bytes per second 8 bytes in, "data" holds the sound.
            data.Position = 12
            While data.Position + 8 <= data.Length
                Dim nome As String = Text.Encoding.ASCII.GetString(r.ReadBytes(4))
                Dim lung As Integer = r.ReadInt32()
                Dim inizio As Long = data.Position
                If nome = "fmt " Then data.Position = inizio + 8 : byteRate = r.ReadInt32()
                If nome = "data" AndAlso byteRate > 0 Then
                    Threading.Thread.Sleep(CInt(lung * 1000L \ byteRate))
                    Return
                End If
                data.Position = inizio + lung + (lung And 1)
            End While
        End Sub
    End Class
End Namespace

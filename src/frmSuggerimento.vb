''' <summary>
''' Shows a hint image and its text, which can be read aloud, and on closing raises the character of
''' SuggerimentiMin at position Obiett. Load records the start minute and second, and closing uses
''' both to decide whether and how much to add.
''' </summary>
Public Class frmSuggerimento
    Dim TempoTrascorso As Integer
    Dim durata As Integer = 11
    Dim t As String = ""
    Dim secon As Integer = 0

    Private Sub btnControlla_Click(sender As System.Object, e As System.EventArgs) Handles btnControlla.Click
        Close()
    End Sub

    Private Sub frmSuggerimento_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        FermaVoce()
        ' The voice always stops, but the score changes only if durata (11) seconds have passed
        ' since loading.
        If Now.TimeOfDay.TotalSeconds - secon < durata Then Exit Sub
        ' TempoTrascorso held the start minute and now becomes the difference; for example,
        ' opening at minute 10 and closing at 13 gives 3.
        TempoTrascorso = Now.Minute - TempoTrascorso
        Dim A As Integer = Asc(Mid(SuggerimentiMin, Obiett, 1))
        ' A close within the same minute still adds one, so 'A' becomes 'B'.
        If TempoTrascorso < 1 Then TempoTrascorso = 1
        A += TempoTrascorso
        ' The result stays between 65 ('A') and 255, so the string never holds a character below
        ' 'A'.
        If A > 255 Then A = 255
        If A < 65 Then A = 65
        Mid(SuggerimentiMin, Obiett, 1) = Chr(A)
    End Sub

    Private Sub frmImmagine_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Icon = frmPW.Icon

        Try
            PB.Image = My.Resources.ResourceManager.GetObject("Suggerimento" & SuggerimentoDaVisualizzare)
            TempoTrascorso = Now.Minute
            t = ApriUnTesto("suggerimento_" & SuggerimentoDaVisualizzare)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' This is set outside the Try, so the 11-second threshold applies even when loading
        ' failed.
        secon = Now.TimeOfDay.TotalSeconds
    End Sub

    Private Sub Leggi1_Click(sender As System.Object, e As System.EventArgs) Handles Leggi1.Click
        ' The same button starts reading or stops speech already in progress.
        If VoceStaParlando() Then
            FermaVoce()
            Exit Sub
        End If
        SenzaEco(t)
    End Sub
End Class

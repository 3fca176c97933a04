''' <summary>
''' Plays the video named by NomeVideo and, when it is closed after at least 11 seconds, counts a
''' viewing in TutorialSN for the current student and saves the user. Resizing mirrors the minimized
''' state onto sfondo.
''' </summary>
Public Class frmVideo
    Dim secon As Integer = 0
    Dim durata As Integer = 11
    Private Sub frmVideo_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub
    Private Sub frmVideo_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The player is released before the threshold check, so playback stops even after a short
        ' view.
        WMP.close()
        WMP.Dispose()
        ' Nothing is recorded unless durata (11) seconds have passed since loading.
        If Now.TimeOfDay.TotalSeconds - secon < durata Then Exit Sub
        Dim A As String = ""
        ' Viewings are counted only when a student name is set.
        If NomeAlunno <> "" Then
            Try
                A = Mid(TutorialSN, NumeroVideo, 1)
                ' This raises the character code by one, so 'A' at NumeroVideo becomes 'B'.
                Mid(TutorialSN, NumeroVideo, 1) = Chr(Asc(A) + 1)
                ' If NumeroVideo falls outside TutorialSN, or any step here throws, the exception
                ' is discarded and the save does not run.
                SalvaUtente(NomeAlunno, Classe)
            Catch
            End Try
        End If
    End Sub

    Private Sub frmVideo_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            WMP.URL = NomeVideo
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' This is set after the Try, so a failed URL still starts the timer.
        secon = Now.TimeOfDay.TotalSeconds
    End Sub

    Private Sub btnControlla_Click(sender As System.Object, e As System.EventArgs) Handles btnControlla.Click
        Close()
    End Sub
    Private Sub frmVideo_Resize(sender As System.Object, e As System.EventArgs) Handles MyBase.Resize
        ' Any state other than minimized, including maximized, restores sfondo to Normal.
        If WindowState = FormWindowState.Minimized Then
            sfondo.WindowState = FormWindowState.Minimized
        Else
            sfondo.WindowState = FormWindowState.Normal
        End If
    End Sub
    Private Sub pbAllarga_Click(sender As System.Object, e As System.EventArgs) Handles pbAllarga.Click
        Me.WindowState = FormWindowState.Maximized
    End Sub
    Private Sub pbRestringi_Click(sender As System.Object, e As System.EventArgs) Handles pbRestringi.Click
        Me.WindowState = FormWindowState.Normal
    End Sub
End Class

Imports System.IO

''' <summary>
''' The login screen. It is hidden, not closed, while the program runs, and its icon is the one
''' that every other form borrows.
''' </summary>
Public Class frmPW

    Private Sub frmPW_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Text = My.Application.Info.Title
        sfondo.Show()
        BringToFront()
        ' First start: the teacher registers, and closing that window shows this one again.
        If Not File.Exists(Percorso & "\dx.n") Then
            Hide()
            frmNuovoUtente.Show()
        End If
    End Sub

    Private Sub frmPW_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Read again at each return, after the teacher's registration or a diploma's place; a return
        ' ends the pupil's session.
        If Visible Then ApriDocente() : blnUtente = False
    End Sub

    Private Sub btnAlunno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAlunno.Click
        Dim pw As String = UCase(txtAlunno.Text.Trim())
        If pw = "" Then
            ' Without a password the pupil works as the default user UTENTE.
            If Not File.Exists(CartellaDati & "UTENTE.4s") Then
                If Not CreaUtente("UTENTE", "") Then Exit Sub
            End If
            ApriUtente("UTENTE")
        Else
            Dim f As String = VerificaPWAlunno(pw)
            If f = "" Then
                MsgBox("PASSWORD NON CORRETTA!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ApriUtente(Path.GetFileNameWithoutExtension(f))
        End If
        blnUtente = True
        DataSessione = Format(Now, "dd/MM/yyyy")
        InizioEsercizi = Now.Minute
        txtAlunno.Text = ""
        Hide()
        frmMenu.Show()
    End Sub

    Private Sub btnDocente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDocente.Click
        If Not ControllaPW(NomeDocente, Luogo, txtDocente.Text.Trim()) Then Exit Sub
        blnAutenticato = 1
        txtDocente.Text = ""
        Hide()
        frmGestione.Show()
    End Sub

    Private Sub btnImpostazioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImpostazioni.Click
        ScegliVoce.ShowDialog()
    End Sub

    Private Sub btnCredits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCredits.Click
        frmCredits.ShowDialog()
    End Sub

    Private Sub btnEsci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEsci.Click
        Close()
    End Sub
End Class

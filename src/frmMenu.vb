''' <summary>
''' Shows how many of the 20 exercises in each of five sections are done, marks full sections as
''' complete, and starts the section the user picks. Clicking a section panel or one of its labels
''' goes through a Scelta method. That method rejects a finished section, stores the section number
''' 1 to 5 in basStrutture.Obiett, and calls SceltaEsercizio. Load counts complete sections in
''' fatti, and Shown reads that count afterwards. For the "UTENTE" account with all five sections
''' complete, Shown opens a dialog and offers to delete saved progress before returning to frmPW.
''' </summary>
Public Class frmMenu
    ''' <summary>
    ''' Text colour given to the counter label of a section that reached 20.
    ''' </summary>
    Dim ColorePP As Color = Color.Black
    ''' <summary>
    ''' Number of sections found complete during Load, raised by one for each section at 20 and
    ''' compared with 5 in Shown.
    ''' </summary>
    Dim fatti As Integer = 0
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEsci.Click
        ' Progress is saved only for named students, not for the shared "UTENTE" account.
        If lblNome.Text <> "UTENTE" Then
            basStrutture.SalvaUtente(basStrutture.NomeAlunno, basStrutture.Classe)
        End If
        ' Hides the background that Load made visible.
        TortaRio.sfondo.Visible = False
        frmStatistiche.Close()
        frmPW.Show()
        Me.Close()
    End Sub
    Sub SceltaAscolto()
        ' A finished section is recognised only by the panel colour set in Load, so this check
        ' must match the colour Load assigns.
        If pnAscolto.BackColor = basVisualizza.ColoreSfondo Then
            MsgBox("SEZIONE GIA' COMPLETATA", MsgBoxStyle.Information)
        Else
            basStrutture.Obiett = 1
            SceltaEsercizio()
        End If
    End Sub
    Sub SceltaTesto()
        If pnTesto.BackColor = basVisualizza.ColoreSfondo Then
            MsgBox("SEZIONE GIA' COMPLETATA", MsgBoxStyle.Information)
        Else
            basStrutture.Obiett = 2
            SceltaEsercizio()
        End If
    End Sub
    Sub SceltaRiassunto()
        If pnRiassunto.BackColor = basVisualizza.ColoreSfondo Then
            MsgBox("SEZIONE GIA' COMPLETATA", MsgBoxStyle.Information)
        Else
            basStrutture.Obiett = 3
            SceltaEsercizio()
        End If
    End Sub
    Sub SceltaMappe()
        If pnMappe.BackColor = basVisualizza.ColoreSfondo Then
            MsgBox("SEZIONE GIA' COMPLETATA", MsgBoxStyle.Information)
        Else
            basStrutture.Obiett = 4
            SceltaEsercizio()
        End If
    End Sub
    Sub SceltaRevisione()
        If pnRevisione.BackColor = basVisualizza.ColoreSfondo Then
            MsgBox("SEZIONE GIA' COMPLETATA", MsgBoxStyle.Information)
        Else
            basStrutture.Obiett = 5
            SceltaEsercizio()
        End If
    End Sub
    Sub SceltaRisultati()
        ' Opens the statistics in student mode (blnDocente False) for the name on the label,
        ' reading from PercorsoDati.
        basStrutture.blnDocente = False
        basStrutture.NomeAlunno = lblNome.Text
        basStrutture.CartellaAttuale = basStrutture.PercorsoDati
        frmStatistiche.Show()
    End Sub

    Private Sub btnAscolto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnAscolto.Click
        SceltaAscolto()
    End Sub

    Private Sub btnTesto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnTesto.Click
        SceltaTesto()
    End Sub

    Private Sub btnRiassunto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnRiassunto.Click
        SceltaRiassunto()
    End Sub

    Private Sub btnMappe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnMappe.Click
        SceltaMappe()
    End Sub

    Private Sub btnRevisione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnRevisione.Click
        SceltaRevisione()
    End Sub

    Private Sub btnRisultati_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnRisultati.Click
        SceltaRisultati()
    End Sub

    Private Sub frmMenu_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub frmMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        TortaRio.sfondo.Visible = True
        Icon = frmPW.Icon
        Text = My.Application.Info.Title
        lblNome.Text = basStrutture.NomeAlunno
        ' The shared account gets a different exit caption, while the exit handler skips saving
        ' for it.
        If basStrutture.NomeAlunno = "UTENTE" Then btnEsci.Text = "TORNA AL LOGIN"
        Dim N As Integer = 0
        ' NumEserciziFatti(n) gives the exercises done in section n. For example, 20 shows
        ' "20/20", recolours the panel and raises fatti, while 19 shows "19/20" and leaves the
        ' panel selectable.
        N = basStrutture.NumEserciziFatti(1)
        lbl1.Text = N & "/20"
        If N = 20 Then
            pnAscolto.BackColor = basVisualizza.ColoreSfondo
            pnAscolto.ForeColor = Color.Yellow
            lbl1.ForeColor = ColorePP
            fatti = fatti + 1
        End If
        N = basStrutture.NumEserciziFatti(2)
        lbl2.Text = N & "/20"
        If N = 20 Then
            pnTesto.BackColor = basVisualizza.ColoreSfondo
            pnTesto.ForeColor = Color.Yellow
            lbl2.ForeColor = ColorePP
            fatti = fatti + 1
        End If
        N = basStrutture.NumEserciziFatti(3)
        lbl3.Text = N & "/20"
        If N = 20 Then
            pnRiassunto.BackColor = basVisualizza.ColoreSfondo
            pnRiassunto.ForeColor = Color.Yellow
            lbl3.ForeColor = ColorePP
            fatti = fatti + 1
        End If
        N = basStrutture.NumEserciziFatti(4)
        lbl4.Text = N & "/20"
        If N = 20 Then
            pnMappe.BackColor = basVisualizza.ColoreSfondo
            pnMappe.ForeColor = Color.Yellow
            lbl4.ForeColor = ColorePP
            fatti = fatti + 1
        End If
        N = basStrutture.NumEserciziFatti(5)
        lbl5.Text = N & "/20"
        If N = 20 Then
            pnRevisione.BackColor = basVisualizza.ColoreSfondo
            pnRevisione.ForeColor = Color.Yellow
            lbl5.ForeColor = ColorePP
            fatti = fatti + 1
        End If


    End Sub

    Sub SceltaEsercizio()
        ' The menu is hidden rather than closed, and ScegliEsercizio receives this form as its
        ' argument.
        Me.Hide()

        ' The next exercise index equals the count already done, so a section with 7 exercises
        ' done resumes at 7.
        basStrutture.NumEsercizio = basStrutture.NumEserciziFatti(basStrutture.Obiett)
        basSeguente.ScegliEsercizio(Me)
    End Sub

    Private Sub frmMenu_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Shown runs after Load, so fatti is final here; 5 means every section reached 20.
        If fatti = 5 Then
            If lblNome.Text = "UTENTE" Then
                frmDataLuogo.ShowDialog()
                NuovoUtenteStandard()
            End If
        End If
    End Sub
    Sub NuovoUtenteStandard()
        If lblNome.Text = "UTENTE" Then
            ' Deletion needs two Yes answers in a row, and any No keeps the file.
            Dim R As Integer = MsgBox("Vuoi cancellare i dati ed iniziare da capo?", MsgBoxStyle.YesNo)
            If R = vbYes Then
                R = MsgBox("Sei sicuro di voler cancellare i dati?", MsgBoxStyle.YesNo)
                If R = vbYes Then
                    ' Progress file of the shared account in CartellaDati; the existence check
                    ' means a missing file is skipped rather than deleted.
                    Dim P As String = basStrutture.CartellaDati & "UTENTE.4s"
                    If IO.File.Exists(P) Then
                        IO.File.Delete(P)
                    End If
                End If
            End If
        End If
        ' Returns to the login form whatever the answers were, and whether or not a file was
        ' deleted.
        frmPW.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clicking a section's label acts exactly like clicking its panel, including the
    ''' completed-section check.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        SceltaAscolto()
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        SceltaTesto()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        SceltaRiassunto()
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        SceltaMappe()
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        SceltaRevisione()
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        ' Opens the same student statistics view as clicking the results panel.
        SceltaRisultati()
    End Sub

    Private Sub pnRisultati_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnRisultati.Paint

    End Sub

    Private Sub pnAscolto_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnAscolto.Paint

    End Sub

    Private Sub pnMappe_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnMappe.Paint

    End Sub
End Class

''' <summary>
''' Runs a four-picture choice exercise. On load it restores the attempts already recorded for this
''' exercise. Init then shuffles the order array h, and RiempiSchema loads the pictures, tagging
''' each with its h value. Clicking a picture stores that tag in risposta. controlla compares
''' risposta with T1(6) and writes the outcome as a letter into OB(Obiett); it then unlocks
''' Prosegui, reshuffles for another try, or shows the right picture once MaxTentativi is reached,
''' saving the user data every time.
''' </summary>
Public Class frmEsercizioTipo07
    Dim risposta As String = ""
    Dim Immagine(4) As String
    Dim PosIniziale As Integer = 500
    Dim h(4) As Integer     'memorizza la disposizione corrente delle immagini
    Dim fatto As Integer = 0
    Dim max As Integer = 2
    ''' <summary>
    ''' Attempts used so far. Load restores it from the exercise's letter, and controlla resets it
    ''' to 0 whenever the exercise ends.
    ''' </summary>
    Dim tentativi As Integer = 0

    Private Sub frmEsercizioTipo07_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Stops any speech still playing when the form closes.
        VoceSP.FermaVoce()
    End Sub

    Private Sub frmEsercizio_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.Modifiers = Keys.Alt Then
            If e.KeyCode = Keys.Right Then
                s2()
                ScegliEsercizio(Me)
            ElseIf e.KeyCode = Keys.Left Then
                NumEsercizio = NumEsercizio - 2
                ScegliEsercizio(Me)
            End If
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = frmPW.Icon
        Me.BackColor = ColoreSfondo
        tbTipo1.BackColor = ColoreBarre
        pnComandi.BackColor = ColoreBarre
        lbTipologia.ForeColor = ColoreScritte
        ToolStripLabel2.ForeColor = ColoreScritte
        Me.Text = My.Application.Info.Title

        ' The form sees keys before its controls only when InIDE() is true, so only there do the
        ' Alt+arrow shortcuts in the KeyDown handler get keys first.
        If InIDE() Then KeyPreview = True Else KeyPreview = False

        ' Start from the identity order. Each later Init reshuffles the previous order rather than
        ' restarting from this one.
        h(1) = 1
        h(2) = 2
        h(3) = 3
        h(4) = 4

        ' Both letter cases decode to the same count: 'C' gives 67 - 64 = 3, and 'c' gives 99 - 64
        ' = 35, which drops to 3 after subtracting 32.
        tentativi = Asc(Mid(OB(Obiett), NumEsercizio)) - 64
        If tentativi > 32 Then tentativi = tentativi - 32
        Init()
    End Sub


    Sub Init()
        btnControlla.Visible = True
        pbProsegui.Visible = False
        pbFreccia.Visible = False
        risposta = ""
        lbTipologia.Text = Obiettivo(Obiett)
        ' Shuffling must come before RiempiSchema, which reads h to pick the images and tags.
        Mescola()
        RiempiSchema()
    End Sub

    Sub Leggi()
        VoceSP.FermaVoce()
    End Sub

    Sub Azzera()
        'Codice creato automaticamente
        C1.Checked = 0
        C2.Checked = 0
        C3.Checked = 0
        C4.Checked = 0
        C5.Checked = 0
        C6.Checked = 0
        C7.Checked = 0
        C8.Checked = 0
        C9.Checked = 0
        C10.Checked = 0
        C11.Checked = 0
        C12.Checked = 0
        C13.Checked = 0
        C14.Checked = 0
        C15.Checked = 0
        C16.Checked = 0
        C17.Checked = 0
        C18.Checked = 0
        C19.Checked = 0
        C20.Checked = 0
        C1.Text = ""
        C2.Text = ""
        C3.Text = ""
        C4.Text = ""
        C5.Text = ""
        C6.Text = ""
        C7.Text = ""
        C8.Text = ""
        C9.Text = ""
        C10.Text = ""
        C11.Text = ""
        C12.Text = ""
        C13.Text = ""
        C14.Text = ""
        C15.Text = ""
        C16.Text = ""
        C17.Text = ""
        C18.Text = ""
        C19.Text = ""
        C20.Text = ""
    End Sub

    Private Sub pbProsegui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbProsegui.Click
        ScegliEsercizio(Me)
    End Sub

    Sub RiempiSchema()
        ScegliSuggerimento()
        ApriTipo6(esercizio)
        MettiNumero(NumEsercizio)

        ' Picture k shows T1(1 + h(k)), so the images come from T1(2) to T1(5). Its Tag keeps h(k)
        ' as text, which a click copies into risposta and controlla compares with T1(6).
        CaricaImmagine(P1, T1(1 + h(1)))
        CaricaImmagine(P2, T1(1 + h(2)))
        CaricaImmagine(P3, T1(1 + h(3)))
        CaricaImmagine(P4, T1(1 + h(4)))
        P1.Tag = CStr(h(1))
        P2.Tag = CStr(h(2))
        P3.Tag = CStr(h(3))
        P4.Tag = CStr(h(4))
        ' Centers each picture on x = PosIniziale. A 120-pixel-wide picture gets Left = 500 - 60 =
        ' 440.
        P1.Left = PosIniziale - P1.Width \ 2
        P2.Left = PosIniziale - P2.Width \ 2
        P3.Left = PosIniziale - P3.Width \ 2
        P4.Left = PosIniziale - P4.Width \ 2

    End Sub

    Sub CaricaImmagine(ByVal p As PictureBox, ByVal i As String)
        ' A name with no matching resource makes GetObject return Nothing, leaving the box without
        ' an image.
        p.Image = My.Resources.ResourceManager.GetObject(i)

    End Sub


    Sub MettiNumero(ByVal n As Integer)
        Dim c As CheckBox
        Dim ctr As Integer = 0
        Azzera()
        ' Ticks the first n CheckBoxes in the order tbTipo1 lists them, after Azzera has cleared
        ' them all.
        For Each c In tbTipo1.Controls.OfType(Of CheckBox)()

            ctr = ctr + 1
            If ctr <= n Then
                c.Checked = True

            End If
        Next
        ' Only the box for the current exercise gets its number as text. An n outside 1 to 20
        ' matches no case and leaves every text empty.
        Select Case n
            Case 1
                C1.Text = CStr(n)
            Case 2
                C2.Text = CStr(n)
            Case 3
                C3.Text = CStr(n)
            Case 4
                C4.Text = CStr(n)
            Case 5
                C5.Text = CStr(n)
            Case 6
                C6.Text = CStr(n)
            Case 7
                C7.Text = CStr(n)
            Case 8
                C8.Text = CStr(n)
            Case 9
                C9.Text = CStr(n)
            Case 10
                C10.Text = CStr(n)
            Case 11
                C11.Text = CStr(n)
            Case 12
                C12.Text = CStr(n)
            Case 13
                C13.Text = CStr(n)
            Case 14
                C14.Text = CStr(n)
            Case 15
                C15.Text = CStr(n)
            Case 16
                C16.Text = CStr(n)
            Case 17
                C17.Text = CStr(n)
            Case 18
                C18.Text = CStr(n)
            Case 19
                C19.Text = CStr(n)
            Case 20
                C20.Text = CStr(n)

        End Select


    End Sub

    Private Sub P1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P1.Click, P2.Click, P3.Click, P4.Click

        ' Lines the arrow up with the clicked picture and takes that picture's Tag as the answer,
        ' so a later click simply replaces the choice.
        pbFreccia.Top = sender.Top
        pbFreccia.Visible = True
        risposta = sender.tag

    End Sub

    Private Sub P1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles P1.MouseEnter, P2.MouseEnter, P3.MouseEnter, P4.MouseEnter
        sender.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub P1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P1.MouseLeave, P2.MouseLeave, P3.MouseLeave, P4.MouseLeave
        ' Under Mono a new border recreates the picture's window, which raises a leave while the
        ' pointer is still inside: that one is ignored, or enter and leave would loop for ever.
        If sender.ClientRectangle.Contains(sender.PointToClient(Cursor.Position)) Then Exit Sub
        sender.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Sub Mescola()
        Dim i, j, tmp As Integer
        Dim r As Random
        ' The seed is the current second, so only 60 distinct swap sequences exist.
        r = New Random(Now.Second)
        tmp = 0
        j = 0
        ' Makes ten random swaps among the pairs (1,2), (1,3), (2,3) and (1,4). Each is a swap, so
        ' h stays a permutation of 1 to 4, and together these pairs can reach every order.
        For i = 1 To 10
            j = r.Next(4)
            Select Case j
                Case 0
                    tmp = h(1)
                    h(1) = h(2)
                    h(2) = tmp
                Case 1
                    tmp = h(1)
                    h(1) = h(3)
                    h(3) = tmp
                Case 2
                    tmp = h(3)
                    h(3) = h(2)
                    h(2) = tmp
                Case 3
                    tmp = h(4)
                    h(4) = h(1)
                    h(1) = tmp
            End Select

        Next
    End Sub

    Private Sub btnControlla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnControlla.Click
        controlla()
    End Sub

    Sub controlla()

        ' The attempt is counted before judging, so a right answer on the first try records 1.
        tentativi = tentativi + 1
        If T1(6) = risposta Then
            LeggiMessaggi("Molto bene!")
            Sleep(1000)
            btnControlla.Visible = False
            pbProsegui.Visible = True
            ' Success writes an uppercase letter, so right on the second try gives 'B'. Character
            ' 22 records the last exercise finished, with exercise 3 giving 'C'.
            Mid(OB(Obiett), NumEsercizio, 1) = Chr(64 + tentativi)
            Mid(OB(Obiett), 22, 1) = Chr(64 + NumEsercizio)
            tentativi = 0
        ElseIf tentativi < MaxTentativi Then
            Sincrono("Riprova")
            ' A wrong try below the limit writes a lowercase letter, 'a' after the first try,
            ' which Load still decodes to the same count. Init then reshuffles the pictures for
            ' the next try.
            Mid(OB(Obiett), NumEsercizio, 1) = Chr(96 + tentativi)

            Init()
        Else
            MostraRisultato()
            tentativi = 0

        End If
        ' Runs after every outcome, so each attempt is saved.
        SalvaUtente(NomeAlunno, Classe)
    End Sub

    Sub MostraRisultato()
        btnControlla.Visible = False

        Segnala("Osserva bene la risposta corretta, poi prosegui.")

        ' The arrow marks whichever picture's Tag equals T1(6), placed 6 pixels below its top.
        If P1.Tag = T1(6) Then pbFreccia.Top = P1.Top + 6 : pbFreccia.Visible = True
        If P2.Tag = T1(6) Then pbFreccia.Top = P2.Top + 6 : pbFreccia.Visible = True
        If P3.Tag = T1(6) Then pbFreccia.Top = P3.Top + 6 : pbFreccia.Visible = True
        If P4.Tag = T1(6) Then pbFreccia.Top = P4.Top + 6 : pbFreccia.Visible = True
        ' A failure stores one past the limit, 'D' when MaxTentativi is 3, so it decodes to a
        ' count above any success.
        Mid(OB(Obiett), NumEsercizio, 1) = Chr(64 + MaxTentativi + 1)

        Mid(OB(Obiett), 22, 1) = Chr(64 + NumEsercizio)

        pbProsegui.Visible = True
    End Sub

    Private Sub PB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB1.Click, PB2.Click, PB3.Click, PB4.Click
        ' PB1 to PB4 select an answer the same way as the pictures, but place the arrow 8 pixels
        ' lower.
        pbFreccia.Top = sender.Top + 8
        pbFreccia.Visible = True
        risposta = sender.tag
    End Sub

    Private Sub frmEsercizioTipo07_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' The sfondo form follows this one when it is minimized or restored, and maximizing this
        ' form is undone at once.
        If Me.WindowState = FormWindowState.Minimized Then
            sfondo.WindowState = FormWindowState.Minimized

        Else
            sfondo.WindowState = FormWindowState.Normal
        End If
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub

    Private Sub cmdLeggi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLeggi.Click

        SenzaEco(T1(1))
    End Sub

    Private Sub btnConsegna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConsegna.Click
        SenzaEco(lblMessaggio.Text)
    End Sub

    Private Sub btnTutorial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTutorial.Click
        basStrutture.MostraVideo()

    End Sub

    Private Sub btnSuggerimento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSuggerimento.Click
        basSuggerimenti.MostraSuggerimento()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        frmMenu.Show()
        Me.Close()

    End Sub

    Private Sub cmdImpostazioni_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdImpostazioni.Click
        ScegliVoce.ShowDialog()
    End Sub

    Private Sub cmdPausa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPausa.Click
        Pausa()
    End Sub

End Class

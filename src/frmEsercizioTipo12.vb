''' <summary>
''' Runs one picture-choice exercise: a prompt from the exercise file is shown above four pictures,
''' and the pupil clicks one and then asks for it to be checked. The picture order comes from h, a
''' permutation of 1 to 4 that Mescola reshuffles on each Init. Each picture's Tag carries its h
''' value, so the click handler can put it into risposta for Controlla to compare with T1(6). Load
''' restores the attempt count from the pupil's progress string before Shown calls Init, and
''' Controlla writes each outcome back into that string as one letter per exercise and saves it.
''' After a right answer, or once attempts run out and MostraRisultato points at the right picture,
''' pbProsegui moves on through ScegliEsercizio.
''' </summary>
Public Class frmEsercizioTipo12
    

    Dim risposta As String = ""

    Dim Immagine(4) As String
    ''' <summary>
    ''' Permutation of 1 to 4, indexed from 1 with element 0 unused: h(k) says which of T1(2) to
    ''' T1(5) picture Pk shows. It is set once at Load, and each Mescola shuffles the current order
    ''' further.
    ''' </summary>
    Dim h(4) As Integer
    ''' <summary>
    ''' Attempts made on the current exercise, restored from the progress string at Load and reset
    ''' to 0 when the exercise ends.
    ''' </summary>
    Dim tentativi As Integer = 0
    Dim fatto As Integer = 0
    Dim max As Integer = 2
    Private Sub Me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        VoceSP.FermaVoce()
    End Sub

    Private Sub frmEsercizio_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Scorciatoie di tastiera
        If e.Modifiers = Keys.Alt Then
            ' These shortcuts fire only while KeyPreview is on, which Load allows only when InIDE
            ' is true.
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
        ' inizializzazione generale
        Me.Icon = frmPW.Icon
        Me.BackColor = ColoreSfondo
        tbTipo1.BackColor = ColoreBarre
        pnComandi.BackColor = ColoreBarre
        lbTipologia.ForeColor = ColoreScritte
        ToolStripLabel2.ForeColor = ColoreScritte
        Me.Text = My.Application.Info.Title
        If InIDE() Then
            KeyPreview = True          ' abilitazione tasti scelta rapida solo in ambiente di sviluppo
        Else
            KeyPreview = False
        End If
        ' risorse
        h(1) = 1 : h(2) = 2 : h(3) = 3 : h(4) = 4

        ' assegna tentativi già fatti
        tentativi = Asc(Mid(OB(Obiett), NumEsercizio)) - 64
        ' The stored letter is upper case (A = 65) after a finished exercise and lower case, 32
        ' higher, after a failed try. 'C' gives 67 - 64 = 3, and 'b' gives 98 - 64 = 34, which
        ' becomes 2.
        If tentativi > 32 Then tentativi = tentativi - 32
    End Sub

    Public Sub Init()
        ' setup pagina
        pbFreccia.Visible = False
        pbProsegui.Visible = False
        btnControlla.Visible = True

        ' Clearing this starts each round with no picture chosen. If Controlla runs before any
        ' click, the empty answer is compared with T1(6) and still counts as an attempt.
        risposta = ""

        lbTipologia.Text = Obiettivo(Obiett)

        ' Mescola must run first, because RiempiSchema reads h to place the images and tags.
        Mescola()
        RiempiSchema()
    End Sub

    Public Sub Leggi()
        VoceSP.FermaVoce()
    End Sub

    Public Sub Azzera()
        ' azzera coretti toolstrip, testo valori
        C1.Checked = Nothing
        C2.Checked = Nothing
        C3.Checked = Nothing
        C4.Checked = Nothing
        C5.Checked = Nothing
        C6.Checked = Nothing
        C7.Checked = Nothing
        C8.Checked = Nothing
        C9.Checked = Nothing
        C10.Checked = Nothing
        C11.Checked = Nothing
        C12.Checked = Nothing
        C13.Checked = Nothing
        C14.Checked = Nothing
        C15.Checked = Nothing
        C16.Checked = Nothing
        C17.Checked = Nothing
        C18.Checked = Nothing
        C19.Checked = Nothing
        C20.Checked = Nothing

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

    Private Sub btnMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMenu.Click
        ' Apertura del menu
        frmMenu.Show()
        Me.Close()
    End Sub

    Private Sub pbProsegui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbProsegui.Click
        ScegliEsercizio(Me)
    End Sub

    Public Sub Controlla()   'Azione Bott 2
        ' numero dei tentativi eseguiti
        tentativi = tentativi + 1

        ' 1) controlla la risposta e dai indizio 
        If T1(6) = risposta Then
            VoceSP.LeggiMessaggi("Molto bene!")
            Sleep(1000)         ' perchÈ risposta del sintetizzatore troppo veloce
            btnControlla.Visible = False
            pbProsegui.Visible = True
            ' Success is stored as an upper-case letter for the attempt count, so 'B' means solved
            ' on the second try. Position 22 keeps the last exercise reached.
            Mid(OB(Obiett), NumEsercizio, 1) = Chr(64 + tentativi)

            Mid(OB(Obiett), 22, 1) = Chr(64 + NumEsercizio)

            tentativi = 0
        ElseIf tentativi < MaxTentativi Then
            ' Ulteriori tentativi
            VoceSP.Sincrono("Riprova")
            ' A lower-case letter marks an exercise still open after that many failed tries. Init
            ' then reshuffles the pictures and clears risposta.
            Mid(OB(Obiett), NumEsercizio, 1) = Chr(96 + tentativi)

            Init()
        Else
            ' Tentativi terminati
            MostraRisultato()
            tentativi = 0
        End If

        ' This runs in all three branches, so every attempt is saved.
        SalvaUtente(NomeAlunno, Classe)

    End Sub

    Public Sub MostraRisultato()
        ' fa vedere l'esercizio svolto
        ' setup pagina
        btnControlla.Visible = False
        Segnala("Osserva bene la risposta corretta, poi prosegui.")

        ' Only a picture whose tag equals T1(6) moves the arrow; if none matches, the arrow stays
        ' hidden.
        If P1.Tag = T1(6) Then
            pbFreccia.Top = P1.Top + 6
            pbFreccia.Visible = True
        End If
        If P2.Tag = T1(6) Then
            pbFreccia.Top = P2.Top + 6
            pbFreccia.Visible = True
        End If
        If P3.Tag = T1(6) Then
            pbFreccia.Top = P3.Top + 6
            pbFreccia.Visible = True
        End If

        If P4.Tag = T1(6) Then
            pbFreccia.Top = P4.Top + 6
            pbFreccia.Visible = True
        End If

        ' One past MaxTentativi marks the attempts as used up; with MaxTentativi at 3 this writes
        ' 'D'.
        Mid(OB(Obiett), NumEsercizio, 1) = Chr(64 + MaxTentativi + 1)
        Mid(OB(Obiett), 22, 1) = Chr(64 + NumEsercizio)

        pbProsegui.Visible = True
    End Sub

    Public Sub RiempiSchema()
        ' setup schema
        ScegliSuggerimento()           ' apre e predispone file del suggerimento

        ' Fills T1 from the exercise file: T1(1) is the prompt, T1(2) to T1(5) are image resource
        ' names, and T1(6) is the right answer.
        ApriTipo6(esercizio)      ' legge il file XML
        MettiNumero(NumEsercizio)
        lblMessaggio.Text = T1(1)

        ' Picture Pk shows T1(1 + h(k)). With h = 3,1,4,2, P1 shows T1(4) and gets Tag "3".
        CaricaImmagine(P1, T1(1 + h(1)))
        CaricaImmagine(P2, T1(1 + h(2)))
        CaricaImmagine(P3, T1(1 + h(3)))
        CaricaImmagine(P4, T1(1 + h(4)))
        P1.Tag = CStr(h(1))
        P2.Tag = CStr(h(2))
        P3.Tag = CStr(h(3))
        P4.Tag = CStr(h(4))
    End Sub

    Public Sub CaricaImmagine(ByVal p As PictureBox, ByVal i As String)
        ' The image is looked up by resource name; a name not found gives Nothing and leaves the
        ' picture empty.
        p.Image = My.Resources.ResourceManager.GetObject(i)

    End Sub

    Public Sub MettiNumero(ByVal n As Integer)
        ' Mette il numero con v. o senza il corretto tagliandolo da una lista

        Azzera()
        Dim i As Integer = 0

        ' coretto
        Dim T As CheckBox

        ' Numeri relativi al coretto
        For Each T In tbTipo1.Controls.OfType(Of CheckBox)()
            i += 1
            If (i <= n) Then
                T.Checked = True
            End If
        Next

        ' Numeri relativi al testo
        Select Case n
            ' Only the box matching n gets the number as text; an n outside 1 to 20 leaves every
            ' text empty.
            Case 1
                C1.Text = n
            Case 2
                C2.Text = n
            Case 3
                C3.Text = n
            Case 4
                C4.Text = n
            Case 5
                C5.Text = n
            Case 6
                C6.Text = n
            Case 7
                C7.Text = n
            Case 8
                C8.Text = n
            Case 9
                C9.Text = n
            Case 10
                C10.Text = n
            Case 11
                C11.Text = n
            Case 12
                C12.Text = n
            Case 13
                C13.Text = n
            Case 14
                C14.Text = n
            Case 15
                C15.Text = n
            Case 16
                C16.Text = n
            Case 17
                C17.Text = n
            Case 18
                C18.Text = n
            Case 19
                C19.Text = n
            Case 20
                C20.Text = n

        End Select

    End Sub

    Private Sub P1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P4.Click, P3.Click, P2.Click, P1.Click
        ' sender is late-bound, so one handler serves all four pictures. The arrow sits 20 pixels
        ' below the picture top here but 6 in MostraRisultato.
        pbFreccia.Top = sender.Top + 20
        pbFreccia.Visible = True

        ' The tag is that picture's h value, the number Controlla compares with T1(6).
        risposta = sender.tag
    End Sub

    Private Sub P1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P4.MouseEnter, P3.MouseEnter, P2.MouseEnter, P1.MouseEnter
        sender.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub P1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P4.MouseLeave, P3.MouseLeave, P2.MouseLeave, P1.MouseLeave
        ' Under Mono a new border recreates the picture's window, which raises a leave while the
        ' pointer is still inside: that one is ignored, or enter and leave would loop for ever.
        If sender.ClientRectangle.Contains(sender.PointToClient(Cursor.Position)) Then Exit Sub
        sender.BorderStyle = BorderStyle.Fixed3D

    End Sub

    Public Sub Mescola()
        ' setup variabili
        Dim k As New Random(Now.Second)
        Dim tmp As Integer = 0
        Dim causale As Integer = 0
        Dim indice As Integer

        ' ciclo mescolamento
        For indice = 1 To 10
            causale = k.Next(4)
            Select Case causale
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
                    tmp = h(1)
                    h(1) = h(4)
                    h(4) = tmp
            End Select
        Next
    End Sub

    Private Sub btnConferma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnControlla.Click
        Controlla()

    End Sub

    Private Sub btnSuggerimento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSuggerimento.Click
        MostraSuggerimento()
    End Sub

    Private Sub frmEsercizioTipo12_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Keeps the sfondo form minimized or restored along with this one, and undoes any maximize
        ' so the form stays at normal size.
        If WindowState = FormWindowState.Minimized Then
            sfondo.WindowState = FormWindowState.Minimized
        Else
            sfondo.WindowState = FormWindowState.Normal
        End If
        If WindowState = FormWindowState.Maximized Then
            WindowState = FormWindowState.Normal
        End If
    End Sub

    Private Sub frmEsercizioTipo12_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Init runs here rather than in Load, after the attempt count has been restored.
        Init()
    End Sub

    Private Sub btnTutorial_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTutorial.Click
        MostraVideo()
    End Sub

    Private Sub btnConsegna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConsegna.Click
        VoceSP.SenzaEco(lblMessaggio.Text)
    End Sub
End Class

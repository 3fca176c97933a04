''' <summary>
''' Runs a matching exercise in which four pictures are dragged onto four sentences. Load records
''' each picture's starting position, reads the attempts already made on this exercise from the
''' progress string OB(Obiett), and calls Init. Init resets the rows and tags, shuffles where the
''' pictures sit, and loads texts and images through RiempiSchema. Each drop updates the Tag of a
''' sentence label, and Controlla compares those tags to decide the outcome. Controlla then writes
''' the attempt count into OB(Obiett) as a letter and saves the pupil's data.
''' </summary>
Public Class frmEsercizioTipo06
    ''' <summary>
    ''' Horizontal tolerance used by verifica: Label1's width minus P4's width. A picture whose left
    ''' edge lies within this band of a label's left edge still fits inside Label1's width.
    ''' </summary>
    Dim diff As Integer
    Dim attivo As Integer = 0
    Dim Dest As Integer = 0
    Dim risposta As String = ""
    Dim Immagine(4) As String
    ''' <summary>
    ''' Home positions of P1 to P4 at indexes 1 to 4, with index 0 unused. Mescola permutes these
    ''' positions, and Init moves the pictures back to them.
    ''' </summary>
    Dim h(4) As Point
    Dim fatto As Integer = 0
    Dim max As Integer = 2
    ''' <summary>
    ''' Attempts made on this exercise. It is decoded from OB(Obiett) on load and raised by one on
    ''' each check.
    ''' </summary>
    Dim tentativi As Integer = 0

    Private Sub frmEsercizioTipo06_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Stops any reading still in progress when the form closes, including the close done by
        ' btnMenu.
        VoceSP.FermaVoce()
    End Sub
    Private Sub frmEsercizio_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Only reached when KeyPreview is on, which Load sets only when InIDE returns True.
        If e.Modifiers = Keys.Alt Then
            If e.KeyCode = Keys.Right Then
                Call s2()
                Call ScegliEsercizio(Me)
            ElseIf e.KeyCode = Keys.Left Then
                NumEsercizio = NumEsercizio - 2
                Call ScegliEsercizio(Me)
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
        ' Keyboard shortcuts are therefore active only when InIDE reports True.
        If InIDE() Then Me.KeyPreview = True Else Me.KeyPreview = False
        ' Captured before Mescola runs, so h starts from the designer layout.
        h(1) = Me.P1.Location
        h(2) = Me.P2.Location
        h(3) = Me.P3.Location
        h(4) = Me.P4.Location

        diff = Me.Label1.Width - Me.P4.Width

        'leggo il valore ASCII del carattere di OB(Obiett) alla posizione NumEsercizio
        tentativi = Asc(Mid(OB(Obiett), NumEsercizio)) - 64
        ' Asc reads the first character of the rest of the string from position NumEsercizio, and
        ' 64 maps 'A' to 1. Lowercase letters are 32 higher, so 'C' gives 67-64=3 and 'c' gives
        ' 99-64=35, then 3. This makes the uppercase success codes and the lowercase retry codes
        ' written by Controlla decode to the same count.
        If tentativi > 32 Then tentativi = tentativi - 32

        Init()
    End Sub
    Sub Init()
        Me.btnControlla.Visible = True
        Me.pbProsegui.Visible = False
        risposta = 0
        lbTipologia.Text = Obiettivo(Obiett)
        ' Restores the pictures to the current h values before reshuffling. After an earlier
        ' Mescola these are already permuted positions.
        Me.P1.Location = h(1)
        Me.P2.Location = h(2)

        Me.P3.Location = h(3)
        Me.P4.Location = h(4)
        ' Picture tags 1 to 4 identify each picture. A label Tag stores the tag of the picture
        ' placed on it, and 0 means empty. ControlloFinale expects Label n to hold tag n.
        P1.Tag = 1
        P2.Tag = 2
        P3.Tag = 3
        P4.Tag = 4
        Me.Label1.BackColor = Color.White
        Me.Label2.BackColor = Color.White
        Me.Label3.BackColor = Color.White
        Me.Label4.BackColor = Color.White
        Label1.Tag = 0 : Label2.Tag = 0 : Label3.Tag = 0 : Label4.Tag = 0
        ' Mescola must run after the positions are reset so its result is the final placement.
        Call Mescola()
        Call RiempiSchema()
    End Sub
    Sub Leggi()
        VoceSP.FermaVoce()
    End Sub

    Sub Azzera()
        ' Clears all twenty progress check boxes and their captions so MettiNumero can redraw them
        ' from scratch.
        C1.Checked = False
        C2.Checked = False
        C3.Checked = False
        C4.Checked = False
        C5.Checked = False
        C6.Checked = False
        C7.Checked = False
        C8.Checked = False
        C9.Checked = False
        C10.Checked = False
        C11.Checked = False
        C12.Checked = False
        C13.Checked = False
        C14.Checked = False
        C15.Checked = False
        C16.Checked = False
        C17.Checked = False
        C18.Checked = False
        C19.Checked = False
        C20.Checked = False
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

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbProsegui.Click
        ScegliEsercizio(Me)
    End Sub

    Private Sub cmdApriDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdApriDocumento.Click
        VoceSP.SenzaEco("Per gli esercizi questo pulsante non ha alcuna funzione.")
        MsgBox("Per gli esercizi questo pulsante non ha alcuna funzione.", MsgBoxStyle.Information)
        VoceSP.FermaVoce()
    End Sub
    Sub RiempiSchema()
        ' RiempiSchema loads the current exercise and marks its number before filling the items.
        ScegliSuggerimento()
        ApriTipo5(esercizio)
        MettiNumero(NumEsercizio)

        Try
            ' T1 holds sentence texts at odd indexes and resource names at even ones. Sentence n
            ' is therefore paired with the image of picture Pn, which is the pairing
            ' ControlloFinale checks.
            Label1.Text = T1(1)
            Label2.Text = T1(3)
            Label3.Text = T1(5)
            Label4.Text = T1(7)
            CaricaImmagine(P1, T1(2))
            CaricaImmagine(P2, T1(4))
            CaricaImmagine(P3, T1(6))
            CaricaImmagine(P4, T1(8))

        Catch ex As Exception
            ' An exception here skips every assignment after the failing one, leaving those items
            ' unfilled.
            MsgBox(ex.Message)
        End Try

    End Sub
    Sub CaricaImmagine(ByVal p As PictureBox, ByVal i As String)
        ' ResourceManager.GetObject returns Nothing for an unknown name, which leaves the picture
        ' box empty.
        p.Image = My.Resources.ResourceManager.GetObject(i)
    End Sub
    Sub MettiNumero(ByVal n As Integer)
        'aggiorna le spunte e le scritte
        Azzera()
        Dim i As Integer = 0
        ' Checks the first n check boxes in the toolbar's control order. With n=3, three boxes are
        ' ticked.
        For Each c As CheckBox In tbTipo1.Controls.OfType(Of CheckBox)()
            i = i + 1
            If i <= n Then c.Checked = True
        Next

        ' Only box Cn gets the number as its caption. Values outside 1 to 20 match no case, so no
        ' box gets a caption.
        Select Case n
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

    Private Sub cmdLeggi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLeggi.Click
        VoceSP.SenzaEco(lblMessaggio.Text)
    End Sub

    Private Sub cmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStop.Click
        VoceSP.FermaVoce()
    End Sub

    Private Sub cmdImpostazioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImpostazioni.Click
        ' Opens the voice settings as a modal dialog.
        ScegliVoce.ShowDialog()

    End Sub
    Sub Mescola()
        Dim t As Point
        Dim num As Integer

        ' The seed is the current second, so there are at most 60 distinct shuffle sequences.
        Dim n As Random = New Random(Now.Second)

        num = 0
        ' Sixteen random swaps, each chosen from five pairs: 1-2, 1-3, 3-2, 4-2 and 4-3. Pair 1-4
        ' is never swapped directly but can be reached through chains of swaps.
        For i As Integer = 1 To 16
            num = n.Next(5)
            Select Case num
                Case 0
                    t = h(1)
                    h(1) = h(2)
                    h(2) = t
                Case 1
                    t = h(1)
                    h(1) = h(3)
                    h(3) = t
                Case 2
                    t = h(3)
                    h(3) = h(2)
                    h(2) = t
                Case 3
                    t = h(4)
                    h(4) = h(2)
                    h(2) = t

                Case 4
                    t = h(4)
                    h(4) = h(3)
                    h(3) = t
            End Select

        Next
        Me.P1.Location = h(1)
        Me.P2.Location = h(2)
        Me.P3.Location = h(3)
        Me.P4.Location = h(4)
    End Sub

    Private Sub P1_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles P1.MouseDown, P2.MouseDown, P3.MouseDown, P4.MouseDown
        ' Brings the grabbed picture to the front so it draws above the others while dragged.
        sender.BringToFront()
    End Sub
    Dim spostamentoX As Single
    Dim spostamentoY As Single

    Private Sub P1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles P1.MouseMove, P2.MouseMove, P3.MouseMove, P4.MouseMove
        ' With no button pressed, the pointer offset inside the picture is stored. During a drag
        ' the picture moves by the change from that offset, so the grab point stays under the
        ' cursor. Grabbed at X=10 and now at X=30, Left increases by 20.
        If e.Button = Windows.Forms.MouseButtons.None Then
            spostamentoX = e.X
            spostamentoY = e.Y
        Else
            sender.Left = sender.Left + (e.X - spostamentoX)
            sender.Top = sender.Top + (e.Y - spostamentoY)
            ' A picture pushed past the left or top edge snaps to -20. One pushed past the bottom
            ' limit of Height-50 is set to Height-70.
            If sender.left < 0 Then sender.left = -20
            If sender.left > Me.Width - 50 Then sender.left = Me.Width - 50
            If sender.top < 0 Then sender.top = -20
            If sender.top > Me.Height - 50 Then sender.top = Me.Height - 70
        End If
    End Sub

    Private Sub P1_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles P1.MouseUp, P2.MouseUp, P3.MouseUp, P4.MouseUp
        ' Dest comes from the pointer position in form coordinates. verifica instead tests the
        ' picture's top-left corner.
        Dest = TrovaDest(sender.left + e.X, sender.top + e.Y)
        Dim n As Integer = verifica(sender)
        ' A dropped picture frees any row that held its tag, then takes the sentence it lands on.
        If Label1.Tag = sender.tag Then Label1.Tag = 0 : Label1.BackColor = Color.White
        If Label2.Tag = sender.tag Then Label2.Tag = 0 : Label2.BackColor = Color.White
        If Label3.Tag = sender.tag Then Label3.Tag = 0 : Label3.BackColor = Color.White
        If Label4.Tag = sender.tag Then Label4.Tag = 0 : Label4.BackColor = Color.White
        ' A row is claimed only when verifica finds the picture's corner inside some label's left
        ' band. The row that receives the tag is the one under the pointer. If Dest is 0, the
        ' picture stays where dropped and no row holds it.
        If n <> 0 Then

            Select Case Dest
                Case 1
                    Label1.Tag = sender.tag
                    Label1.BackColor = Color.LightGreen
                Case 2
                    Label2.Tag = sender.tag
                    Label2.BackColor = Color.LightGreen
                Case 3
                    Label3.Tag = sender.tag
                    Label3.BackColor = Color.LightGreen
                Case 4
                    Label4.Tag = sender.tag
                    Label4.BackColor = Color.LightGreen
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Uses half-open rectangle tests. Each later test overwrites an earlier match, so overlapping
    ''' labels resolve to the highest number. The result is 0 when the point lies outside all four
    ''' labels.
    ''' </summary>
    Function TrovaDest(ByVal x As Integer, ByVal y As Integer) As Integer
        TrovaDest = 0
        If y >= Label1.Top And y < Label1.Top + Label1.Height Then
            If x >= Label1.Left And x < Label1.Left + Label1.Width Then TrovaDest = 1
        End If
        If y >= Label2.Top And y < Label2.Top + Label2.Height Then
            If x >= Label2.Left And x < Label2.Left + Label2.Width Then TrovaDest = 2
        End If
        If y >= Label3.Top And y < Label3.Top + Label3.Height Then
            If x >= Label3.Left And x < Label3.Left + Label3.Width Then TrovaDest = 3
        End If
        If y >= Label4.Top And y < Label4.Top + Label4.Height Then
            If x >= Label4.Left And x < Label4.Left + Label4.Width Then TrovaDest = 4
        End If
    End Function
    ''' <summary>
    ''' Tests the picture's top-left corner against each label's height and the first diff pixels of
    ''' its width. The result is the last matching label number, or 0.
    ''' </summary>
    Function verifica(ByVal s As PictureBox) As Integer
        verifica = 0
        Dim t As Integer = s.Tag
        Dim x As Integer = s.Left
        Dim y As Integer = s.Top
        If y >= Label1.Top And y < Label1.Top + Label1.Height Then
            If x >= Label1.Left And x < Label1.Left + diff Then verifica = 1
        End If
        If y >= Label2.Top And y < Label2.Top + Label2.Height Then
            If x >= Label2.Left And x < Label2.Left + diff Then verifica = 2
        End If
        If y >= Label3.Top And y < Label3.Top + Label3.Height Then
            If x >= Label3.Left And x < Label3.Left + diff Then verifica = 3
        End If
        If y >= Label4.Top And y < Label4.Top + Label4.Height Then
            If x >= Label4.Left And x < Label4.Left + diff Then verifica = 4
        End If
    End Function
    ''' <summary>
    ''' True only when each label holds the tag of its same-numbered picture. Any empty row, holding
    ''' 0, fails the check.
    ''' </summary>
    Private Function ControlloFinale() As Boolean
        If Label1.Tag = 1 And Label2.Tag = 2 And Label3.Tag = 3 And Label4.Tag = 4 Then
            ControlloFinale = True
        Else
            ControlloFinale = False
        End If
    End Function
    Private Sub Leggi1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Leggi1.Click
        VoceSP.SenzaEco(Label1.Text)
    End Sub

    Private Sub Leggi2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Leggi2.Click
        VoceSP.SenzaEco(Label2.Text)
    End Sub

    Private Sub Leggi3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Leggi3.Click
        VoceSP.SenzaEco(Label3.Text)
    End Sub

    Private Sub Leggi4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Leggi4.Click
        VoceSP.SenzaEco(Label4.Text)
    End Sub

    Private Sub C11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C11.Click

    End Sub

    Private Sub P1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1.Click

    End Sub

    Private Sub btnControlla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnControlla.Click
        Call Controlla()
    End Sub
    Sub Controlla()
        ' The count rises before the check, so a first-try success records 1.
        tentativi = tentativi + 1
        If ControlloFinale() Then
            btnControlla.Visible = False
            pbProsegui.Visible = True
            VoceSP.LeggiMessaggi("Molto bene!")
            Sleep(1000)
            ' The Mid statement replaces one character in place. A success on the second try
            ' stores 'B' at the exercise's position.
            Mid(OB(Obiett), NumEsercizio, 1) = Chr(64 + tentativi)
            ' Position 22 stores the number of the last exercise worked on, encoded as
            ' Chr(64+NumEsercizio).
            Mid(OB(Obiett), 22, 1) = Chr(64 + NumEsercizio)
            tentativi = 0
        Else
            If tentativi < MaxTentativi Then
                VoceSP.Sincrono("Riprova")
                ' Retry attempts are stored in lowercase, for example 'a' after the first wrong
                ' check. Init then reshuffles the pictures and clears every row.
                Mid(OB(Obiett), NumEsercizio, 1) = Chr(96 + tentativi)
                Init()
            Else
                'ko
                Mid(OB(Obiett), NumEsercizio, 1) = Chr(64 + MaxTentativi + 1)
                Mid(OB(Obiett), 22, 1) = Chr(64 + NumEsercizio)
                Call MostraRisultato()
            End If
        End If
        ' Runs after every outcome, so each check is saved.
        SalvaUtente(NomeAlunno, Classe)
    End Sub
    Sub MostraRisultato()
        Dim conta As Integer = 0
        btnControlla.Visible = False
        Call Segnala("Osserva bene la risposta corretta, poi prosegui.")
        ' Lines up the pictures at fixed coordinates, 100 pixels apart, in picture-number order.
        ' Bringing them to the front keeps them visible over the labels.
        Me.P1.Left = 475
        Me.P2.Left = 475

        Me.P3.Left = 475
        Me.P4.Left = 475
        Me.P1.Top = 215
        Me.P2.Top = 315
        Me.P3.Top = 415
        Me.P4.Top = 515
        P1.BringToFront() : P2.BringToFront() : P3.BringToFront() : P4.BringToFront()
        ' Writes the same failure code and last-exercise marker as the failing branch of
        ' Controlla, then resets the attempt count.
        Mid(OB(Obiett), NumEsercizio, 1) = Chr(64 + MaxTentativi + 1)
        Mid(OB(Obiett), 22, 1) = Chr(64 + NumEsercizio)
        tentativi = 0
        pbProsegui.Visible = True
    End Sub

    Private Sub frmEsercizioTipo06_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
    End Sub

    Private Sub cmdPausa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPausa.Click
        VoceSP.Pausa()
    End Sub

    ''' <summary>
    ''' Minimizing this form also minimizes sfondo, and any other state restores sfondo. A maximize
    ''' is undone at once, which raises Resize again with state Normal.
    ''' </summary>
    Private Sub frmEsercizioTipo06_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If Me.WindowState = FormWindowState.Minimized Then
            sfondo.WindowState = FormWindowState.Minimized
        Else
            sfondo.WindowState = FormWindowState.Normal
        End If
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub

    Private Sub btnConsegna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConsegna.Click
        VoceSP.SenzaEco(lblMessaggio.Text)
    End Sub

    Private Sub btnTutorial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTutorial.Click
        Call MostraVideo()
    End Sub

    Private Sub btnSuggerimento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSuggerimento.Click
        Call MostraSuggerimento()
    End Sub

    Private Sub btnMenu_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenu.Click
        ' Shows the menu before closing, so FormClosing stops the speech once this form goes away.
        frmMenu.Show()
        Me.Close()
    End Sub
End Class

''' <summary>
''' Runs a reading exercise in which three text passages are each matched to one of three candidate
''' titles, then checks the choices and records the outcome. Load registers global hotkeys and calls
''' Init, which fills the passages, titles and correct answers through RiempiSchema. Clicking a
''' title stores its Tag in scelto, and btnControlla compares scelto with giusto. Each check writes
''' a letter code into OB(Obiett) and saves the user. RTBx tracks which passage is active so that
''' Leggi, whether reached by button or hotkey, reads the right box. Hotkeys registered at load are
''' released in FormClosing.
''' </summary>
Public Class frmEsercizioTipoR4
    Dim ColoreEvidenziato As Color = Color.FromArgb(0, 255, 255)
    Dim ColoreEvidenziato2 As Color = Color.FromArgb(0, 254, 255)
    Dim tentativi As Integer = 0
    Dim giusto(3) As String
    Dim RTBx As Integer = 1
    Dim interruzioni As Integer = 0
    Dim tmpRTF As String = ""
    Dim scelto(3) As String
    Dim blnTastiRegistrati As Boolean = False

    ''' <summary>
    ''' Releases the global hotkeys while the window handle they were registered against still
    ''' exists, and silences any speech still running.
    ''' </summary>
    Private Sub Me_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        DeRegistraTasti()
        FermaVoce()
    End Sub
    ''' <summary>
    ''' Alt+Left lowers NumEsercizio by two before ScegliEsercizio runs, while Alt+Right leaves it
    ''' unchanged. The two keys therefore reach ScegliEsercizio with exercise numbers two apart.
    ''' </summary>
    Private Sub frmEsercizio_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Modifiers = Keys.Alt Then
            If e.KeyCode = Keys.Right Then
                s2()
                ScegliEsercizio(Me)
            ElseIf e.KeyCode = Keys.Left Then
                NumEsercizio -= 2
                ScegliEsercizio(Me)
            End If
        End If

    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = frmPW.Icon
        Me.BackColor = ColoreSfondo
        tbRiassunto.BackColor = ColoreBarre
        pnComandi.BackColor = ColoreBarre
        lbTipologia.ForeColor = ColoreScritte
        Me.ToolStripLabel2.ForeColor = ColoreScritte
        Me.Text = My.Application.Info.Title
        ' Form-level KeyDown receives keys while a child control has focus only when KeyPreview is
        ' on. Here KeyPreview is on only when InIDE is true, so the Alt+arrow navigation works
        ' only in that case.
        If InIDE() = True Then
            Me.KeyPreview = True
        Else
            Me.KeyPreview = False
        End If

        ' Registration needs Me.Handle, so it runs during Load, once the window exists.
        RegistraTasti()

        If tentativi > 32 Then
            tentativi = tentativi - 32
        End If
        Init()
    End Sub
    ''' <summary>
    ''' Clears the three choices and their highlights so that a new check cannot reuse answers from
    ''' a previous exercise. It then loads the content for the current exercise.
    ''' </summary>
    Public Sub Init()
        scelto(1) = "" : scelto(2) = "" : scelto(3) = ""
        Sbianca_1() : Sbianca_2() : Sbianca_3()
        RTB1.ScrollBars = RichTextBoxScrollBars.ForcedVertical
        pbProsegui.Visible = False
        btnControlla.Visible = True
        lbTipologia.Text = Obiettivo(Obiett)
        RiempiSchema()
    End Sub

    ''' <summary>
    ''' Unticks and blanks all twenty progress checkboxes before MettiNumero marks the current
    ''' position.
    ''' </summary>
    Public Sub Azzera()
        C1.Checked = False : C2.Checked = False : C3.Checked = False : C4.Checked = False
        C5.Checked = False : C6.Checked = False : C7.Checked = False : C8.Checked = False
        C9.Checked = False : C10.Checked = False : C11.Checked = False : C12.Checked = False
        C13.Checked = False : C14.Checked = False : C15.Checked = False : C16.Checked = False
        C17.Checked = False : C18.Checked = False : C19.Checked = False : C20.Checked = False
        C1.Text = "" : C2.Text = "" : C3.Text = "" : C4.Text = "" : C5.Text = ""
        C6.Text = "" : C7.Text = "" : C8.Text = "" : C9.Text = "" : C10.Text = ""
        C11.Text = "" : C12.Text = "" : C13.Text = "" : C14.Text = "" : C15.Text = ""
        C16.Text = "" : C17.Text = "" : C18.Text = "" : C19.Text = "" : C20.Text = ""
    End Sub

    Public Sub RiempiSchema()
        Dim i As Integer
        Dim Max As Integer
        ' T1 is read after ApriTesto(esercizio), so it is expected to hold this exercise's fields
        ' from index 1 onward.
        ScegliSuggerimento()
        i = 0
        Max = 4
        ApriTesto(esercizio)
        MettiNumero(NumEsercizio)
        ' T1 is laid out in three blocks of five, one per passage: the text, three titles, then
        ' the correct-answer value. For example, passage 2 uses T1(6) through T1(10).
        Try
            RTB1.Text = T1(1)
            titolo_1_1.Text = T1(2)
            titolo_1_2.Text = T1(3)
            titolo_1_3.Text = T1(4)
            giusto(1) = T1(5)
            RTB2.Text = T1(6)
            titolo_2_1.Text = T1(7)
            titolo_2_2.Text = T1(8)
            titolo_2_3.Text = T1(9)
            giusto(2) = T1(10)
            RTB3.Text = T1(11)
            titolo_3_1.Text = T1(12)
            titolo_3_2.Text = T1(13)
            titolo_3_3.Text = T1(14)
            giusto(3) = T1(15)
        Catch ex As Exception
            MsgBox(ex.Message)
            frmMenu.Show()
            Me.Close()
        End Try
        RTB1.Focus()

    End Sub



    ''' <summary>
    ''' Ticks the first n checkboxes in the order tbRiassunto.Controls lists them, and writes the
    ''' number n on checkbox C(n). For example, n = 4 ticks four boxes and labels C4 "4". Values
    ''' above 20 label no box.
    ''' </summary>
    Public Sub MettiNumero(ByVal n As Integer)
        Dim i As Integer
        Dim x As CheckBox
        Azzera()
        i = 0
        For Each x In Me.tbRiassunto.Controls.OfType(Of CheckBox)()
            i += 1
            If i <= n Then
                x.Checked = True
            End If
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
        Next
    End Sub
    Private Sub btnMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenu.Click
        frmMenu.Show()
        Me.Close()
    End Sub
    Private Sub cmdApriDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdApriDocumento.Click
        SenzaEco("Per gli esercizi questo pulsante non ha alcuna funzione.")
        MsgBox("Per gli esercizi questo pulsante non ha alcuna funzione.", MsgBoxStyle.Information)
        FermaVoce()
    End Sub
    Private Sub cmdLeggi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLeggi.Click
        Leggi()
    End Sub
    ''' <summary>
    ''' Reads aloud from whichever passage RTBx marks as active. If text is selected, only the
    ''' selection is read. Otherwise reading runs from the caret to the end.
    ''' </summary>
    Public Sub Leggi()
        Dim X As String
        Dim RTB As RichTextBox
        FermaVoce()
        RTB = RTB1
        Select Case RTBx
            Case 1
                RTB = RTB1
            Case 2
                RTB = RTB2
            Case 3
                RTB = RTB3
        End Select
        If RTB.Text = "" Then
            SenzaEco("Non c'è nulla da leggere")
            Exit Sub
        End If
        X = ""
        ' The caret and selection are stored in the shared variables zeppa, inizio and lungh
        ' before speech starts, and the selection is put back afterwards.
        zeppa = RTB.SelectionStart
        inizio = RTB.SelectionStart
        lungh = Len(RTB.SelectedText)
        If RTB.SelectedText <> "" Then
            X = RTB.SelectedText
        Else
            ' Mid is 1-based, so the caret index is shifted by one. With the caret at 5 in a
            ' 12-character text, Mid(text, 6, 7) returns the last 7 characters.
            X = Mid(RTB.Text, zeppa + 1, Len(RTB.Text) - zeppa)
        End If
        If X <> "" Then
            ConEco(RTB, X, -1)
            RTB.Focus()
            RTB.SelectionStart = inizio
            RTB.SelectionLength = lungh
            RTB.SelectionStart = inizio
        End If
    End Sub
    Private Sub RTB1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RTB1.Click
        Scegli1()

    End Sub
    Private Sub RTB2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RTB2.Click
        Scegli2()

    End Sub
    Private Sub RTB3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RTB3.Click
        Scegli3()

    End Sub

    ''' <summary>
    ''' Makes passage 1 active: RTBx changes, the Bisque highlight moves, and the caret goes to the
    ''' start. Speech stops even when the passage was already active.
    ''' </summary>
    Public Sub Scegli1()
        If RTBx <> 1 Then
            RTBx = 1
            RTB2.BackColor = Color.White
            RTB3.BackColor = Color.White
            RTB1.BackColor = Color.Bisque
            RTB1.SelectionStart = 0
            RTB1.SelectionLength = 0
        End If
        FermaVoce()
    End Sub
    Public Sub Scegli2()
        If RTBx <> 2 Then
            RTBx = 2
            RTB1.BackColor = Color.White
            RTB3.BackColor = Color.White
            RTB2.BackColor = Color.Bisque
            RTB2.SelectionStart = 0
            RTB2.SelectionLength = 0
        End If
        FermaVoce()
    End Sub
    Public Sub Scegli3()
        If RTBx <> 3 Then
            RTBx = 3
            RTB2.BackColor = Color.White
            RTB1.BackColor = Color.White
            RTB3.BackColor = Color.Bisque
            RTB3.SelectionStart = 0
            RTB3.SelectionLength = 0
        End If
        FermaVoce()
    End Sub
    ''' <summary>
    ''' Scans every character one at a time and keeps those whose background red component is 0. The
    ''' highlight colours (0,255,255) and (0,254,255) both pass, but White and Bisque do not. Each
    ''' run of unmarked characters becomes one space, counted in interruzioni. For example, "ab cd"
    ''' with a, b and d marked gives "ab d" with interruzioni = 1.
    ''' </summary>
    Private Function TestoEvidenziato(ByVal rtb As RichTextBox) As String
        Dim id As Integer
        Dim s As String
        s = ""
        id = 0
        interruzioni = 0
        inizio = 0
        lungh = rtb.TextLength - 1
        zeppa = inizio
        For id = inizio To inizio + lungh
            rtb.SelectionStart = id
            rtb.SelectionLength = 1
            If rtb.SelectionBackColor.R = 0 Then
                s = s & rtb.SelectedText
            Else
                If s <> "" Then
                    ' Checking the last character stops repeated spaces from piling up across a
                    ' long unmarked run.
                    If Mid$(s, Len(s), 1) <> " " Then
                        s = s & " "
                        interruzioni += 1
                    End If
                End If
            End If
        Next
        ' The scan moves the selection, so it is reset to the start and scrolled into view before
        ' returning.
        rtb.SelectionStart = 0
        rtb.SelectionLength = 0

        rtb.ScrollToCaret()

        Return s
    End Function
    ''' <summary>
    ''' Runs the same character-by-character colour scan as TestoEvidenziato, but on RTB2.
    ''' Afterwards RTB2's selection is reset to the start.
    ''' </summary>
    Private Function ParoleTrovate(ByVal rtb As RichTextBox) As String()
        Dim id As Integer
        Dim s As String
        Dim Parole() As String
        s = ""
        ReDim Parole(0)
        id = 0
        inizio = 0
        lungh = RTB2.TextLength - 1
        zeppa = inizio
        For id = inizio To inizio + lungh
            RTB2.SelectionStart = id
            RTB2.SelectionLength = 1
            If RTB2.SelectionBackColor.R = 0 Then
                s = s & RTB2.SelectedText
            Else
                If s <> "" Then
                    If Mid$(s, Len(s), 1) <> " " Then
                        s = s & " "
                    End If
                End If
            End If
        Next
        RTB2.SelectionStart = 0
        RTB2.SelectionLength = 0

        RTB2.ScrollToCaret()

        Return Parole
    End Function
    Private Sub cmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStop.Click
        FermaVoce()
    End Sub
    ''' <summary>
    ''' Each call counts one attempt. The result is written as a letter into OB(Obiett): position
    ''' NumEsercizio gets the attempt letter, and position 22 gets the exercise letter. The Mid$
    ''' statement overwrites in place, so OB(Obiett) must already be at least 22 characters long.
    ''' </summary>
    Public Sub controlla()
        tentativi += 1
        If controllo() Then
            pbProsegui.Visible = True
            ' An uppercase letter means solved. For example, success on the second attempt stores
            ' Chr(66) = "B".
            Mid$(OB(Obiett), NumEsercizio, 1) = Chr(64 + tentativi)
            ' Position 22 holds the exercise number as a letter, for example exercise 3 gives "C".
            Mid$(OB(Obiett), 22, 1) = Chr(64 + NumEsercizio)
            Sincrono("Bene")
            btnControlla.Visible = False
        Else
            If tentativi < MaxTentativi Then
                ' A lowercase letter means a failed attempt that can still be retried. For
                ' example, a first failure stores Chr(97) = "a".
                Mid$(OB(Obiett), NumEsercizio, 1) = Chr(96 + tentativi)
                Segnala("Riguarda le tue scelte.")
            Else
                MostraRisultato()
            End If
        End If

        RTB1.SelectionStart = 0
        RTB1.SelectionLength = 0
        ' Saves after every check, whatever the outcome, so each attempt is stored.
        SalvaUtente(NomeAlunno, Classe)
    End Sub
    ''' <summary>
    ''' Runs once the attempts are used up. It marks the correct title in each row by matching its
    ''' Tag against giusto. It then stores the letter one past the last attempt letter, for example
    ''' "D" when MaxTentativi is 3, and resets the attempt counter.
    ''' </summary>
    Public Sub MostraRisultato()
        Segnala("Osserva bene la risposta corretta, poi prosegui.")
        btnControlla.Visible = False
        Sbianca_1()
        If titolo_1_1.Tag = giusto(1) Then titolo_1_1.BackColor = Color.PaleGreen
        If titolo_1_2.Tag = giusto(1) Then titolo_1_2.BackColor = Color.PaleGreen
        If titolo_1_3.Tag = giusto(1) Then titolo_1_3.BackColor = Color.PaleGreen
        Sbianca_2()
        If titolo_2_1.Tag = giusto(2) Then titolo_2_1.BackColor = Color.PaleGreen
        If titolo_2_2.Tag = giusto(2) Then titolo_2_2.BackColor = Color.PaleGreen
        If titolo_2_3.Tag = giusto(2) Then titolo_2_3.BackColor = Color.PaleGreen
        Sbianca_3()
        If titolo_3_1.Tag = giusto(3) Then titolo_3_1.BackColor = Color.PaleGreen
        If titolo_3_2.Tag = giusto(3) Then titolo_3_2.BackColor = Color.PaleGreen
        If titolo_3_3.Tag = giusto(3) Then titolo_3_3.BackColor = Color.PaleGreen
        Mid$(OB(Obiett), NumEsercizio, 1) = Chr(64 + MaxTentativi + 1)
        Mid$(OB(Obiett), 22, 1) = Chr(64 + NumEsercizio)
        tentativi = 0
        pbProsegui.Visible = True
    End Sub
    ''' <summary>
    ''' All three passages must match. Index 0 of both arrays is never compared.
    ''' </summary>
    Public Function controllo() As Boolean
        Dim i As Integer
        controllo = True
        i = 1
        Do
            If giusto(i) <> scelto(i) Then controllo = False
            i += 1
        Loop Until i > 3
    End Function

    Private Sub pbProsegui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbProsegui.Click
        ScegliEsercizio(Me)
    End Sub
    Private Sub cmdImpostazioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImpostazioni.Click
        ScegliVoce.ShowDialog()
    End Sub
    Private Sub cmdPausa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPausa.Click
        FermaVoce()
    End Sub
    Private Sub btnSuggerimento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSuggerimento.Click
        MostraSuggerimento()
    End Sub
    Private Sub Leggi_1_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Leggi_1_1.Click
        SenzaEco(titolo_1_1.Text)
    End Sub
    Private Sub Leggi_1_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Leggi_1_2.Click
        SenzaEco(titolo_1_2.Text)
    End Sub
    Private Sub Leggi_1_3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Leggi_1_3.Click
        SenzaEco(titolo_1_3.Text)
    End Sub
    Private Sub Leggi_2_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Leggi_2_1.Click
        SenzaEco(titolo_2_1.Text)
    End Sub
    Private Sub Leggi_2_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Leggi_2_2.Click
        SenzaEco(titolo_2_2.Text)
    End Sub
    Private Sub Leggi_2_3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Leggi_2_3.Click
        SenzaEco(titolo_2_3.Text)
    End Sub
    Private Sub Leggi_3_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Leggi_3_1.Click
        SenzaEco(titolo_3_1.Text)
    End Sub
    Private Sub Leggi_3_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Leggi_3_2.Click
        SenzaEco(titolo_3_2.Text)
    End Sub
    Private Sub Leggi_3_3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Leggi_3_3.Click
        SenzaEco(titolo_3_3.Text)
    End Sub
    Public Sub Sbianca_1()
        titolo_1_1.BackColor = Color.White : titolo_1_2.BackColor = Color.White : titolo_1_3.BackColor = Color.White
    End Sub
    Public Sub Sbianca_2()
        titolo_2_1.BackColor = Color.White : titolo_2_2.BackColor = Color.White : titolo_2_3.BackColor = Color.White
    End Sub
    Public Sub Sbianca_3()
        titolo_3_1.BackColor = Color.White : titolo_3_2.BackColor = Color.White : titolo_3_3.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' The three titles of a row share one handler. Whitening the row first keeps only one title
    ''' green. The stored value is the control's Tag, not its visible Text, because giusto is
    ''' compared against the Tag. sender is reached through late binding.
    ''' </summary>
    Private Sub titolo_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles titolo_1_1.Click, titolo_1_2.Click, titolo_1_3.Click
        Sbianca_1()
        sender.backcolor = Color.PaleGreen
        scelto(1) = sender.tag
    End Sub
    Private Sub titolo_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles titolo_2_1.Click, titolo_2_2.Click, titolo_2_3.Click
        Sbianca_2()
        sender.backcolor = Color.PaleGreen
        scelto(2) = sender.tag
    End Sub
    Private Sub titolo_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles titolo_3_1.Click, titolo_3_2.Click, titolo_3_3.Click
        Sbianca_3()
        sender.backcolor = Color.PaleGreen
        scelto(3) = sender.tag
    End Sub
    ''' <summary>
    ''' All three rows need a choice before an attempt is counted. This keeps an incomplete answer
    ''' from using up an attempt.
    ''' </summary>
    Private Sub btnControlla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnControlla.Click
        If scelto(1) = "" Or scelto(2) = "" Or scelto(3) = "" Then
            MsgBox("DEVI PRIMA SCEGLIERE UN TITOLO PER CIASCUNO DEI TRE BRANI.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        controlla()
    End Sub
    ''' <summary>
    ''' A minimized state is mirrored onto the sfondo form, and every other state restores it. A
    ''' maximized window is forced back to Normal.
    ''' </summary>
    Private Sub frmEsercizioTipoR4_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        If Me.WindowState = FormWindowState.Minimized Then
            sfondo.WindowState = FormWindowState.Minimized
        Else
            sfondo.WindowState = FormWindowState.Normal
        End If
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        End If
        Exit Sub
    End Sub
    'chiamata della WndProc unica sovrascrivibile da parte del programma 
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        ' &H312 is the Win32 WM_HOTKEY message, and WParam carries the id given to RegisterHotKey
        ' in RegistraTasti.
        If m.Msg = &H312 Then
            Select Case m.WParam.ToInt32
                Case 40000 : Leggi() '&H9C40   40000 VirKey
                Case 40001 : FermaVoce() '&H9C41   40001 VirKey
                Case 40002 : AumentaVelocita() '&H9C42   40002 VirKey
                Case 40003 : DiminuisciVelocita() '&H9C43   40003 VirKey
            End Select
        End If
        ' Passa agni altro messaggio o VirKey alla WndProc della classe base 
        MyBase.WndProc(m)
    End Sub
    ''' <summary>
    ''' Registers four system-wide hotkeys with modifier 2, which is Control in the Win32 API:
    ''' Ctrl+A, Ctrl+S, Ctrl+Up and Ctrl+Down. Their ids 40000 to 40003 must match the cases in
    ''' WndProc and the ids released in DeRegistraTasti.
    ''' </summary>
    Private Sub RegistraTasti()
        'Leggi ogni parola                      'vedi MSDN Library...RegisterHotKey 
        RegisterHotKey(Me.Handle, 40000, 2, Keys.A)
        'Blocco lettura                         vedi MSDN Library...RegisterHotKey 
        RegisterHotKey(Me.Handle, 40001, 2, Keys.S)
        'Incrementa velocità                    vedi MSDN Library...RegisterHotKey 
        RegisterHotKey(Me.Handle, 40002, 2, Keys.Up)
        'Decrementa velocità                    vedi MSDN Library...RegisterHotKey 
        RegisterHotKey(Me.Handle, 40003, 2, Keys.Down)

        blnTastiRegistrati = True
    End Sub

    ''' <summary>
    ''' Releases the same four ids against the same handle. Without this the key combinations would
    ''' stay claimed by the process after the form closes.
    ''' </summary>
    Private Sub DeRegistraTasti()
        'vedi MSDN Library...RegisterHotKey 
        UnregisterHotKey(Me.Handle, 40000)
        UnregisterHotKey(Me.Handle, 40001)
        UnregisterHotKey(Me.Handle, 40002)
        UnregisterHotKey(Me.Handle, 40003)
        blnTastiRegistrati = False

    End Sub

    Private Sub btnTutorial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTutorial.Click
        MostraVideo()
    End Sub
    ''' <summary>
    ''' Reads the text of Label1 aloud.
    ''' </summary>
    Private Sub btnConsegna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConsegna.Click
        SenzaEco(Label1.Text)
    End Sub

    Private Sub RTB1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RTB1.TextChanged

    End Sub
End Class

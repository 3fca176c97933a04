' Runs one exercise of an objective. The pupil first picks a technique with three radio buttons
' and then types an answer, which is checked against a list of accepted answers. Load reads how
' many attempts were already spent from the progress string OB(Obiett), and Init and RiempiSchema
' fill the form from T1. controlla writes the outcome back into that string and saves the pupil.
' The attempt counter tentativi is shared by the radio buttons and controlla, so wrong technique
' picks also use up tries. Global Ctrl hotkeys are registered on load, released on closing, and
' arrive through WndProc.
Imports System.Media
Public Class frmEsercizioTipoR0

    Dim ColoreEvidenziato As Color = Color.FromArgb(60, 60, 255)
    Dim ColoreEvidenziato2 As Color = Color.FromArgb(0, 254, 255)
    Dim ColoreEvidenziato3 As Color = Color.FromArgb(0, 255, 127)
    ''' <summary>
    ''' Attempts on the current exercise. In OB(Obiett) it is kept as a letter: uppercase (64 + n)
    ''' once solved, lowercase (96 + n) while still failing.
    ''' </summary>
    Dim tentativi As Integer
    ''' <summary>
    ''' Number of the correct radio button, 1 to 3, read from T1(2) and compared in the rb click
    ''' handlers.
    ''' </summary>
    Dim tecnica As Integer = 0
    Dim nRispPossibili As Integer = 0
    ''' <summary>
    ''' Accepted answers are kept at indices 1 to nRispPossibili, so T1(3) must not exceed 10.
    ''' </summary>
    Dim RispostaPossibile(10) As String
    ''' <summary>
    ''' In controlla, reaching this many attempts stops the retries and shows the correct answer.
    ''' </summary>
    Dim MaxErrori As Integer = 5
    Dim tmpRTF As String = ""
    Dim blnTastiRegistrati As Boolean = False

    Private Sub Me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' The hotkeys are registered system-wide on this form's handle, so they are released here;
        ' btnMenu's Close also passes through here.
        DeRegistraTasti()
    End Sub

    Private Sub frmEsercizio_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Alt+Right and Alt+Left both route through Seguente. The Exit Sub means other keys
        ' pressed with Alt do nothing further here.
        If e.Modifiers = Keys.Alt Then
            If e.KeyCode = Keys.Right Then
                s2()
                Seguente()
            End If

            If e.KeyCode = Keys.Left Then
                ' Only above 1, so the number handed on by subtracting two is never below zero.
                If NumEsercizio > 1 Then
                    NumEsercizio = NumEsercizio - 2
                    Seguente()
                End If
            End If
            Exit Sub
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Icon = frmPW.Icon
        lbTipologia.ForeColor = ColoreScritte

        Panel1.Visible = False
        Me.Text = My.Application.Info.Title
        ' KeyDown fires on the form only when KeyPreview is on, so Alt navigation works only in
        ' the IDE; outside it the registered hotkeys are the keyboard path.
        If modHotKey.InIDE() Then
            Me.KeyPreview = True
        Else
            Me.KeyPreview = False
        End If
        RegistraTasti()
        ' Converts the stored letter back to a count, folding lowercase onto uppercase. For
        ' example 'c' (99) gives 35, minus 32 is 3, and 'C' (67) gives 3 directly.
        tentativi = Asc(Mid(OB(Obiett), NumEsercizio)) - 64
        If tentativi > 32 Then tentativi = tentativi - 32
        Init()
    End Sub
    Sub Init()

        ' Resets the radio buttons and hides Panel1 and PROSEGUI, so the technique question is
        ' asked again before the schema is refilled.
        RTB1.ScrollBars = RichTextBoxScrollBars.ForcedVertical
        lbTipologia.Text = Obiettivo(Obiett)
        pbProsegui.Visible = False
        Panel1.Visible = False
        rb1.Checked = False
        rb2.Checked = False
        rb3.Checked = False
        rb1.Enabled = True
        rb2.Enabled = True
        rb3.Enabled = True
        RiempiSchema()
    End Sub

    Sub Azzera()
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

    Sub RiempiSchema()
        Call ScegliSuggerimento()
        Dim y As Integer
        Dim k As Integer = 0
        Dim i As Integer = 0
        Dim t As String = ""
        ' After ApriTesto, T1 is read by position: 1 is the text, 2 is the correct technique, 3 is
        ' the answer count, and 4 onward are the answers.
        ApriTesto(esercizio)
        RTB1.Text = T1(1)
        MettiNumero(NumEsercizio)

        ' RTB2 starts with the same text as RTB1; controlla later compares RTB2's content with the
        ' accepted answers.
        RTB2.Text = T1(1)

        tecnica = Val(T1(2))
        nRispPossibili = Val(T1(3))

        ' Lowercased here, and lowercased again in controlla, so the comparison ignores case.
        For y = 1 To nRispPossibili
            RispostaPossibile(y) = LCase(T1(3 + y))
        Next
    End Sub

    Sub MettiNumero(ByVal n As Integer)
        Azzera()
        Dim i As Integer = 0
        ' Checks the first n checkboxes in the order of tbRiassunto's Controls collection, marking
        ' progress. Azzera has just cleared every box and label.
        For Each Cb As CheckBox In tbRiassunto.Controls.OfType(Of CheckBox)()
            i = i + 1
            If i <= n Then
                Cb.Checked = True
            End If
            ' Only the checkbox matching n gets a label, its number; for example n = 3 writes "3"
            ' on C3 and leaves the others blank.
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
        ' Closing raises FormClosing, which unregisters the hotkeys before the menu takes over.
        Me.Close()
    End Sub

    Private Sub cmdLeggi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLeggi.Click
        Leggi()
    End Sub
    Sub Leggi()

        Dim tmp As String = ""
        Dim tmpx As String = ""
        Dim iniz As Integer = 0
        Dim Indice As Integer = 0
        Dim lung As Integer = 0
        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim added As Boolean = False


        FermaVoce()
        With RTB1
            ' SelectionStart is 0-based while Mid is 1-based, hence zeppa + 1. For example, in
            ' "ciao mondo" with the caret at 5, Mid(text, 6, 5) reads "mondo".
            If .Text = "" Then
                SenzaEco("Non c'è nulla da leggere")
                Exit Sub
            End If
            tmp = "" : tmpx = ""
            zeppa = .SelectionStart
            inizio = .SelectionStart
            lungh = Len(.SelectedText)

            ' A selection is read as is; with no selection, the text from the caret to the end is
            ' read.
            If .SelectedText <> "" Then
                tmp = .SelectedText
            Else
                tmp = Mid(.Text, zeppa + 1, Len(.Text) - zeppa)
            End If

            If tmp <> "" Then
                ConEco(RTB1, tmp, -1)
                RTB1.Focus()
                ' Selection and caret are restored after ConEco so the pupil keeps their place in
                ' the text.
                .SelectionStart = inizio
                .SelectionLength = lungh
                Me.Text = My.Application.Info.Title
                .SelectionStart = inizio
            End If
        End With
    End Sub

    Private Sub cmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStop.Click
        FermaVoce()
    End Sub

    Public Sub controlla()
        Dim trovato As Boolean
        ' UnoSpazio is applied to both sides and both are lowercased, so the two texts are
        ' compared in the same normalized form.
        Dim myTesto As String = LCase(UnoSpazio(RTB2.Text))
        trovato = False
        For y As Integer = 1 To nRispPossibili
            If LCase(UnoSpazio(RispostaPossibile(y))) = myTesto Then
                trovato = True
            End If
        Next
        If trovato = True Then
            pbProsegui.Visible = True
            tentativi = tentativi + 1
            ' Success stores the attempt count as an uppercase letter, for example first try 'A',
            ' third try 'C'. Position 22 records the last exercise reached, for example exercise 3
            ' gives 'C'.
            Mid$(OB(Obiett), NumEsercizio, 1) = Chr(64 + tentativi)
            Mid$(OB(Obiett), 22, 1) = Chr(64 + NumEsercizio)
            tentativi = 0
            Sincrono("Bene")
        Else
            tentativi = tentativi + 1
            ' A failure stores a lowercase letter so Form1_Load can tell unfinished exercises
            ' apart and still recover the count.
            Mid$(OB(Obiett), NumEsercizio, 1) = Chr(96 + tentativi)
            If tentativi < MaxErrori Then
                LeggiMessaggi("Prova ancora.")
            Else
                Mid$(OB(Obiett), 22, 1) = Chr(64 + NumEsercizio)
                MostraRisultato()
            End If
            RTB1.Focus()
        End If
        ' Once PROSEGUI shows (solved, or the answer shown) CONTROLLA goes, so the letter stays.
        btnControlla.Visible = Not pbProsegui.Visible
        RTB1.SelectionStart = 0
        RTB1.SelectionLength = 0
        SalvaUtente(NomeAlunno, Classe)

    End Sub
    Sub MostraRisultato()
        ' Shows T1(4), the first accepted answer, and resets tentativi so the counter starts from
        ' zero.
        RTB2.Text = T1(4)
        Sincrono("Osserva bene la risposta corretta, poi prosegui.")
        pbProsegui.Visible = True
        tentativi = 0
    End Sub

    Private Sub pbProsegui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbProsegui.Click
        Seguente()
    End Sub
    Sub Seguente()
        ' The chain of exercises, type 19 included, is basSeguente's: past the 20th the menu opens.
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
    Private Sub frmEsercizioTipoR3_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' The background form follows this one into and out of minimized state. Maximize is undone
        ' so the layout stays at normal size.
        If Me.WindowState = FormWindowState.Minimized Then
            sfondo.WindowState = FormWindowState.Minimized
        Else
            sfondo.WindowState = FormWindowState.Normal
        End If
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub
    Protected Overrides Sub WndProc(ByRef m As Message)
        Const WM_HOTKEY As Integer = &H312

        If m.Msg = WM_HOTKEY Then
            ' WParam carries the id passed to RegisterHotKey, so these cases must match the ids in
            ' RegistraTasti.
            Select Case CInt(m.WParam)
                Case 40000
                    Leggi()
                Case 40001
                    FermaVoce()
                Case 40002
                    AumentaVelocita()
                Case 40003
                    DiminuisciVelocita()

            End Select
        End If
        MyBase.WndProc(m)
    End Sub

    Private Sub RegistraTasti()
        ' The modifier value 2 is MOD_CONTROL. The key codes are Win32 virtual keys: 'A' and 'S'
        ' are letters, while Asc("&") = 38 and Asc("(") = 40 are the Up and Down arrows.
        Const Ctrl As Integer = 2
        RegisterHotKey(Me.Handle, 40000, Ctrl, Asc("A"))
        RegisterHotKey(Me.Handle, 40001, Ctrl, Asc("S"))
        RegisterHotKey(Me.Handle, 40002, Ctrl, Asc("&"))
        RegisterHotKey(Me.Handle, 40003, Ctrl, Asc("("))
        blnTastiRegistrati = True
    End Sub
    Private Sub DeRegistraTasti()
        ' Ids must match RegistraTasti, otherwise a hotkey would stay registered after the form
        ' closes.
        UnregisterHotKey(Me.Handle, 40000)
        UnregisterHotKey(Me.Handle, 40001)
        UnregisterHotKey(Me.Handle, 40002)
        UnregisterHotKey(Me.Handle, 40003)
        blnTastiRegistrati = False
    End Sub
    Private Sub btnTutorial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTutorial.Click
        MostraVideo()
    End Sub

    Private Sub btnConsegna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConsegna.Click
        SenzaEco(Label1.Text)
    End Sub

    Private Sub btnControlla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnControlla.Click
        controlla()
    End Sub

    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb1.Click
        ' A correct pick reveals the answer panel; a wrong one clears the choice and costs an
        ' attempt that controlla later counts toward MaxErrori.
        If tecnica = 1 Then
            disabilita()
        Else
            MsgBox("Riprova")
            rb1.Checked = False
            tentativi = tentativi + 1
        End If
    End Sub
    Private Sub rb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb2.Click
        If tecnica = 2 Then
            disabilita()
        Else
            MsgBox("Riprova")
            rb2.Checked = False
            tentativi = tentativi + 1
        End If
    End Sub

    Private Sub rb3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb3.Click
        If tecnica = 3 Then
            disabilita()
        Else
            MsgBox("Riprova")
            rb3.Checked = False
            tentativi = tentativi + 1
        End If
    End Sub

    Public Sub disabilita()
        ' Disabling all three buttons locks the choice once the correct technique is found; Init
        ' re-enables them.
        Panel1.Visible = True
        rb1.Enabled = False
        rb2.Enabled = False
        rb3.Enabled = False
    End Sub

    Private Sub rb2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb2.CheckedChanged

    End Sub
End Class

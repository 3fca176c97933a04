''' <summary>
''' Runs a summary exercise: the student highlights the important parts of a text in RTB, and the
''' program checks that choice against a reference version shown in RTB2. Shown calls Init, which
''' calls RiempiSchema to load the exercise into T1 and fill both boxes. EvidenziaPerRiassunto
''' toggles highlights and keeps a running count in NumeroSelezioni. controlla then runs controllo,
''' which extracts the highlighted text, judges it and records the attempt as a letter in
''' OB(Obiett). A character counts as highlighted whenever its background's red component is 0. The
''' extractors store their scan range in the shared fields inizio, lungh and zeppa, and
''' CancellaEvidenziato reads that range back.
''' </summary>
Public Class frmEsercizioTipoR1
    ''' <summary>
    ''' Highlight colour: its red component is 0, which is the only test the extractors make. White,
    ''' the starting background, has red 255 and so never counts as highlighted.
    ''' </summary>
    Dim ColoreEvidenziato As Color = Color.FromArgb(0, 255, 255)
    Dim ColoreEvidenziato2 As Color = Color.FromArgb(0, 254, 255)
    ''' <summary>
    ''' Running sum of highlight toggles: EvidenziaPerRiassunto adds or subtracts 1 and
    ''' ToolStripButton1 subtracts 1. Because it is a sum it can fall below zero, and the check
    ''' button refuses to run while it is under 1.
    ''' </summary>
    Dim NumeroSelezioni As Integer = 0
    ''' <summary>
    ''' Attempts on the current exercise: seeded from OB in Load, raised by controlla, and reset to
    ''' 0 once the last allowed attempt fails.
    ''' </summary>
    Dim tentativi As Integer = 0
    ''' <summary>
    ''' Last T1 index that controllo scans for key phrases, set by RiempiSchema.
    ''' </summary>
    Dim NumParti As Integer = 0
    ''' <summary>
    ''' Which box last had focus, 1 for RTB and 2 for RTB2; reading, deleting, list making and undo
    ''' all act on that box.
    ''' </summary>
    Dim RTBx As Integer = 1
    ''' <summary>
    ''' Selection or caret start captured by LeggiMi and handed to VoceSP.zeppa as the offset of the
    ''' spoken text.
    ''' </summary>
    Dim zeppa1 As Integer
    Dim zeppa2 As Integer
    Dim inizio As Integer
    Dim inizio2 As Integer
    ''' <summary>
    ''' Count of highlighted runs that are followed by unhighlighted text; only TestoEvidenziato
    ''' sets it, and controllo reads it.
    ''' </summary>
    Dim interruzioni As Integer = 0
    Dim blnRiassuntoParziale As Boolean = False
    ''' <summary>
    ''' Set when the search text changes, so the next TrovaParola starts again from the beginning.
    ''' </summary>
    Dim blnTrovaNuovo As Boolean = False
    Dim wd As Integer = 0
    Dim ht As Integer = 0
    ''' <summary>
    ''' True in keep mode (rbSel) and False in delete mode (rbCanc); it chooses the extractor used
    ''' by CancellaEvidenziato and enables CreaElenco.
    ''' </summary>
    Dim blnSelez As Boolean = True
    ''' <summary>
    ''' Stays False until Shown, so Resize events raised while the form is still being built do
    ''' nothing.
    ''' </summary>
    Dim blnFinito As Boolean = False
    ''' <summary>
    ''' RTF snapshot taken before a delete or list edit; the undo button writes it back.
    ''' </summary>
    Dim tmpRTF As String = ""
    Dim LarNormale As Integer = 1000
    Dim AltNormale As Integer = 700
    Dim LarMax As Integer = 0
    Dim AltMax As Integer = 0
    Dim LargRTB As Integer = 900
    ''' <summary>
    ''' Width given to both RTB and RTB2 by MostraRisultato; Restringi and LeggiMisure recompute it.
    ''' </summary>
    Dim MezzaLarg As Integer = 450

    ''' <summary>
    ''' Releases the four hotkeys registered by Tasti and stops any speech still playing.
    ''' </summary>
    Private Sub Me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        DeRegistraTasti()
        VoceSP.FermaVoce()
    End Sub

    ''' <summary>
    ''' Alt+Arrow navigation between exercises. It reaches this handler through KeyPreview, which is
    ''' on only inside the IDE, or when the form itself has focus.
    ''' </summary>
    Private Sub frmEsercizio_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.Modifiers = Keys.Alt Then
            If e.KeyCode = Keys.Right Then
                s2()
                ScegliEsercizio(Me)
            ElseIf e.KeyCode = Keys.Left Then
                ' Lowers NumEsercizio by two before ScegliEsercizio chooses the exercise from it.
                NumEsercizio -= 2
                ScegliEsercizio(Me)
            End If
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = frmPW.Icon

        Me.BackColor = ColoreSfondo
        tbMappe.BackColor = ColoreBarre
        pnComandi.BackColor = ColoreBarre

        lbTipologia.ForeColor = ColoreScritte
        ToolStripLabel2.ForeColor = ColoreScritte

        Me.Text = My.Application.Info.Title

        If InIDE() Then
            Me.KeyPreview = True
        Else
            Me.KeyPreview = False
        End If

        ' Reads back the attempt code that controlla stored at position NumEsercizio: Chr(64+t) on
        ' success and Chr(96+t) on failure. Subtracting 64, and then 32 more for lowercase, gives
        ' t in both cases. For example 'b' (98) gives 34 and then 2, and 'C' (67) gives 3.
        tentativi = Asc(Mid(OB(Obiett), NumEsercizio)) - 64
        If tentativi > 32 Then
            tentativi = tentativi - 32
        End If

        rbSel.Checked = True
        rbCanc.Checked = False
        ' The hotkeys are registered against this form's handle, and WndProc dispatches them.
        Tasti()
    End Sub

    ''' <summary>
    ''' Called from Shown: restores the editing buttons and keep mode, sizes the window from
    ''' blnSchermoIntero, then loads the exercise.
    ''' </summary>
    Public Sub Init()
        'COSE GENERICHE DISPONIBILI PER QUALSIASI TIPO DI ESERCIZIO
        btnRichiudi.Visible = True
        btnControlla.Visible = True
        pbAllarga.Visible = True
        pbRestringi.Visible = True

        RTB.ScrollBars = RichTextBoxScrollBars.ForcedVertical
        rbSel.Checked = True
        rbCanc.Checked = False

        pbProsegui.Visible = False

        lbTipologia.Text = Obiettivo(Obiett)

        If blnSchermoIntero Then
            Me.WindowState = FormWindowState.Maximized
        Else
            Me.WindowState = FormWindowState.Normal
        End If
        RiempiSchema()


    End Sub
    ''' <summary>
    ''' Clears the tick and the label of the progress boxes C1 to C20; MettiNumero calls it before
    ''' marking progress.
    ''' </summary>
    Public Sub Azzera()
        Me.C1.Checked = False
        Me.C2.Checked = False
        Me.C3.Checked = False
        Me.C4.Checked = False
        Me.C5.Checked = False
        Me.C6.Checked = False
        Me.C7.Checked = False
        Me.C8.Checked = False
        Me.C9.Checked = False
        Me.C10.Checked = False
        Me.C11.Checked = False
        Me.C12.Checked = False
        Me.C13.Checked = False
        Me.C14.Checked = False
        Me.C15.Checked = False
        Me.C16.Checked = False
        Me.C17.Checked = False
        Me.C18.Checked = False
        Me.C19.Checked = False
        Me.C20.Checked = False

        Me.C1.Text = ""
        Me.C2.Text = ""
        Me.C3.Text = ""
        Me.C4.Text = ""
        Me.C5.Text = ""
        Me.C6.Text = ""
        Me.C7.Text = ""
        Me.C8.Text = ""
        Me.C9.Text = ""
        Me.C10.Text = ""
        Me.C11.Text = ""
        Me.C12.Text = ""
        Me.C13.Text = ""
        Me.C14.Text = ""
        Me.C15.Text = ""
        Me.C16.Text = ""
        Me.C17.Text = ""
        Me.C18.Text = ""
        Me.C19.Text = ""
        Me.C20.Text = ""
    End Sub
    ''' <summary>
    ''' Order matters: RTB2 gets the reference highlights from the same RTF file. RTB gets that file
    ''' with its background forced to white, so nothing counts as highlighted at the start. The
    ''' result is then saved in tmpRTF, and the toggle count is reset.
    ''' </summary>
    Public Sub RiempiSchema()
        ScegliSuggerimento()
        RTB.Enabled = True
        btnControlla.Visible = True

        'A seconda della tipologia degli esercizi
        '(cioè della cartella), esistono
        'metodi specifici per aprire i files e leggerne
        'il contenuto.
        ApriTipo4(esercizio)
        ' T1 from ApriTipo4 holds the RTF file in T1(1), the image in T1(2), and key phrases from
        ' T1(3) on. For example, a UBound of 12 gives NumParti 10, so controllo checks T1(3) to
        ' T1(10), which is eight phrases.
        NumParti = UBound(T1, 1) - 2
        MettiNumero(NumEsercizio)

        Dim rtf As String
        rtf = ApriRTF(T1(1))
        CaricaEvidenziato(RTB2, rtf)
        ImmDaVisualizzare = T1(2)
        RTB.Rtf = rtf
        RTB.SelectAll()
        ' After this no character has red 0, so the student starts from an unmarked text.
        ColoraSfondo(RTB, Color.White)
        RTB.SelectionLength = 0
        ' Baseline for the undo button until the first delete or list edit replaces it.
        tmpRTF = RTB.Rtf
        NumeroSelezioni = 0
    End Sub
    ''' <summary>
    ''' Ticks the first n check boxes in tbMappe, in the order of its control collection, and writes
    ''' n on Cn. For n = 4, four boxes are ticked and C4 shows "4"; an n outside 1 to 20 labels no
    ''' box.
    ''' </summary>
    Public Sub MettiNumero(ByVal n As Integer)
        Dim cnt As Integer
        Dim chk As CheckBox
        Azzera()
        cnt = 0
        For Each chk In tbMappe.Controls.OfType(Of CheckBox)()
            cnt += 1
            If cnt <= n Then chk.Checked = True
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
    'METODI PER IL MENU
    Private Sub btnMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenu.Click
        frmMenu.Show()
        Me.Close()
    End Sub
    Private Sub cmdApriDocumento_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdApriDocumento.Click
        Segnala("Per gli esercizi questo pulsante non ha alcuna funzione.")
        FermaVoce()
    End Sub
    ''' <summary>
    ''' Both boxes scroll together so the student's text and the reference stay aligned line by
    ''' line.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSu.Click
        ScrollUp(RTB.Handle.ToInt32)
        ScrollUp(RTB2.Handle.ToInt32)
    End Sub
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGiu.Click
        ScrollDown(RTB.Handle.ToInt32)
        ScrollDown(RTB2.Handle.ToInt32)
    End Sub
    Private Sub cmdLeggi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLeggi.Click
        LeggiMi()
    End Sub

    Private Sub btnLeggiEvidenziato_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeggiEvidenziato.Click
        VoceSP.FermaVoce()
        If RTBx = 1 Then
            If rbSel.Checked = True Then VoceSP.SenzaEco(TestoEvidenziato()) Else VoceSP.SenzaEco(TestoNonEvidenziato())
        Else
            VoceSP.SenzaEco(TestoEvidenziato2())
        End If
    End Sub
    ''' <summary>
    ''' Reads the focused box aloud with echo highlighting, starting from the selection if there is
    ''' one, otherwise from the caret to the end of the text.
    ''' </summary>
    Private Sub LeggiMi()
        VoceSP.FermaVoce()

        If RTBx = 1 Then
            If RTB.Text = "" Then
                VoceSP.SenzaEco("Non c'è nulla da leggere")
                Exit Sub
            End If

            Dim testo As String = ""
            zeppa1 = RTB.SelectionStart
            inizio = RTB.SelectionStart
            lungh = Len(RTB.SelectedText)

            If RTB.SelectedText <> "" Then
                testo = RTB.SelectedText
            Else
                ' Mid is 1-based, hence zeppa1 + 1; with the caret at 5 in a 20-character text it
                ' reads characters 6 to 20.
                testo = Mid(RTB.Text, zeppa1 + 1, Len(RTB.Text) - zeppa1)
            End If

            If testo <> "" Then
                ' Offset that lets VoceSP map spoken positions back onto the box's text.
                VoceSP.zeppa = zeppa1
                ConEco(RTB, testo, -1)
                ' Only when a selection was read is it restored, at its old start and with the
                ' length that ConEco left in VoceSP.lungh.
                If lungh <> 0 Then
                    RTB.SelectionStart = inizio
                    RTB.SelectionLength = VoceSP.lungh
                End If
            End If
        Else
            If RTB2.Text = "" Then
                VoceSP.SenzaEco("Non c'è nulla da leggere")
                Exit Sub
            End If

            Dim testo As String = ""
            zeppa2 = RTB2.SelectionStart
            inizio2 = RTB2.SelectionStart
            lungh = Len(RTB2.SelectedText)

            If RTB2.SelectedText <> "" Then
                testo = RTB2.SelectedText
            Else
                testo = Mid(RTB2.Text, zeppa2 + 1, Len(RTB2.Text) - zeppa2)
            End If

            If testo <> "" Then
                VoceSP.zeppa = zeppa2
                ConEco(RTB2, testo, -1)
                If lungh <> 0 Then
                    RTB2.SelectionStart = inizio2
                    RTB2.SelectionLength = VoceSP.lungh
                End If
            End If
        End If
    End Sub

    Private Sub RTB_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RTB.GotFocus
        RTBx = 1
    End Sub
    Private Sub RTB2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RTB2.GotFocus
        RTBx = 2
    End Sub
    ''' <summary>
    ''' Builds a list with each highlighted run on its own line, scanning the selection if there is
    ''' one, otherwise the whole box. It moves the selection one character at a time, so at the end
    ''' the caret is left at the last index scanned.
    ''' </summary>
    Private Function TestoEvidenziatoEl(ByVal rtbTesto As RichTextBox) As String
        Dim I As Integer
        Dim TestoEvid As String = ""
        I = 0
        Dim blnTrovato As Boolean = False
        inizio = 0
        lungh = rtbTesto.TextLength - 1
        blnRiassuntoParziale = False
        If rtbTesto.SelectedText <> "" Then
            inizio = rtbTesto.SelectionStart
            lungh = rtbTesto.SelectionLength
            blnRiassuntoParziale = True
        End If
        zeppa = inizio
        ' One selection change and one colour probe per character, so the time taken grows with
        ' the length of the range.
        For I = inizio To inizio + lungh
            rtbTesto.SelectionStart = I
            rtbTesto.SelectionLength = 1
            If SfondoSelezione(rtbTesto).R = 0 Then
                TestoEvid += rtbTesto.SelectedText
                blnTrovato = True
            Else
                ' A line break is added once per run, because blnTrovato is cleared here;
                ' unhighlighted text before the first run adds nothing, since TestoEvid is still
                ' empty.
                If TestoEvid <> "" Then
                    If blnTrovato Then
                        TestoEvid += vbCrLf
                        blnTrovato = False
                    End If
                End If

            End If
        Next
        rtbTesto.SelectionLength = 0
        Return TestoEvid

    End Function

    ''' <summary>
    ''' Always scans the whole of RTB and ignores any selection, joining runs with single spaces. It
    ''' leaves zeppa 0 and lungh TextLength-1 for CancellaEvidenziato; an empty text skips the loop
    ''' and returns "".
    ''' </summary>
    Private Function TestoEvidenziato() As String
        Dim I As Integer
        Dim TestoEvid As String = ""
        Dim blnTrovato As Boolean = False
        I = 0
        interruzioni = 0
        inizio = 0
        lungh = RTB.TextLength - 1
        zeppa = inizio
        For I = inizio To inizio + lungh

            RTB.SelectionStart = I
            RTB.SelectionLength = 1
            ' Trace for "ab cd" with "ab" and "d" highlighted: the space closes "ab", which
            ' becomes "ab " with interruzioni 1, and then "d" is appended, giving "ab d"; "d"
            ' reaches the end, so it is not counted.
            If SfondoSelezione(RTB).R = 0 Then
                TestoEvid += RTB.SelectedText
                blnTrovato = True
            Else
                If blnTrovato Then
                    ' A highlighted run is closed by one space, unless it already ends in a space,
                    ' and counted in interruzioni. A run that reaches the end of the text is not
                    ' counted.
                    If Mid(TestoEvid, Len(TestoEvid), 1) <> " " Then TestoEvid += " "
                    interruzioni += 1
                    blnTrovato = False
                End If
            End If

        Next

        ' The scan dragged the selection across the whole text, so the caret goes back to the top
        ' and the view scrolls there.
        RTB.SelectionStart = 0
        RTB.SelectionLength = 0
        RTB.ScrollToCaret()

        Return TestoEvid

    End Function
    ''' <summary>
    ''' Same extraction on RTB2 but without counting runs; it is used to read the reference solution
    ''' aloud.
    ''' </summary>
    Private Function TestoEvidenziato2() As String
        Dim I As Integer
        Dim TestoEvid As String = ""
        I = 0
        inizio = 0
        lungh = RTB2.TextLength - 1
        zeppa = inizio
        For I = inizio To inizio + lungh

            RTB2.SelectionStart = I
            RTB2.SelectionLength = 1
            If SfondoSelezione(RTB2).R = 0 Then
                TestoEvid += RTB2.SelectedText
            Else
                ' Every unhighlighted character after the first kept text adds a space unless one
                ' is already at the end, so a gap of any length becomes a single space.
                If TestoEvid <> "" Then
                    If Mid(TestoEvid, Len(TestoEvid), 1) <> " " Then
                        TestoEvid += " "

                    End If
                End If
            End If

        Next

        RTB2.SelectionStart = 0
        RTB2.SelectionLength = 0
        RTB2.ScrollToCaret()

        Return TestoEvid

    End Function

    ''' <summary>
    ''' Keeps the characters whose background red is nonzero, that is everything not highlighted,
    ''' from the selection or else the whole text. It does not touch interruzioni, so controllo then
    ''' uses the count left by the last TestoEvidenziato call.
    ''' </summary>
    Private Function TestoNonEvidenziato() As String
        Dim I As Integer
        Dim TestoEvid As String = ""
        I = 0
        inizio = 0
        lungh = RTB.TextLength - 1
        blnRiassuntoParziale = False
        If RTB.SelectedText <> "" Then
            inizio = RTB.SelectionStart
            lungh = RTB.SelectionLength
            blnRiassuntoParziale = True
        End If
        zeppa = inizio
        For I = inizio To inizio + lungh

            RTB.SelectionStart = I
            RTB.SelectionLength = 1
            ' The red byte is used as a Boolean: any nonzero value counts as true.
            If SfondoSelezione(RTB).R Then
                TestoEvid += RTB.SelectedText
            End If
        Next

        RTB.SelectionStart = 0
        RTB.SelectionLength = 0
        RTB.ScrollToCaret()

        Return TestoEvid

    End Function

    Private Sub cmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStop.Click
        FermaVoce()
    End Sub
    ''' <summary>
    ''' Toggles the highlight on the selection after SistemaSelezione has adjusted it. A nonzero red
    ''' background gets the highlight colour and the count goes up; otherwise the background returns
    ''' to SfondoRTB and the count goes down.
    ''' </summary>
    Public Sub EvidenziaPerRiassunto()
        SistemaSelezione(RTB)
        If SfondoSelezione(RTB).R Then
            ColoraSfondo(RTB, ColoreEvidenziato)
            NumeroSelezioni += 1
        Else
            ColoraSfondo(RTB, SfondoRTB)
            NumeroSelezioni -= 1
        End If
        RTB.Focus()
    End Sub


    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        TrovaParola()
    End Sub
    ''' <summary>
    ''' StartFrom is Static, so it keeps its value between calls. It is 0 on the first call and goes
    ''' back to 1 after the search text changes or the search runs out of matches.
    ''' </summary>
    Private Sub TrovaParola()
        Static StartFrom As Integer
        If blnTrovaNuovo Then StartFrom = 1
        blnTrovaNuovo = False
        Dim Pos As Integer = RTB.Find(txtTrova.Text, StartFrom, Len(RTB.Text), RichTextBoxFinds.None)
        If Pos = -1 Then
            Segnala("Fine della ricerca")
            StartFrom = 1
        Else
            ' Selects the match, which Mono's Find does not do, and starts the next search one
            ' character after it, so the same match is not found again.
            RTB.Select(Pos, Len(txtTrova.Text))
            RTB.Focus()
            StartFrom = Pos + 1
        End If
    End Sub

    Private Sub txtTrova_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTrova.TextChanged
        blnTrovaNuovo = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnControlla.Click
        ' Without at least one net highlight, controllo would only report that nothing was
        ' selected, so the check is not run and no attempt is spent.
        If NumeroSelezioni < 1 Then
            Segnala("ATTENZIONE! Prima di controllare devi aver evidenziato il testo.")

            Exit Sub
        End If
        controlla()
    End Sub

    ''' <summary>
    ''' Runs one graded attempt: it locks RTB, counts the attempt, shows the reference beside the
    ''' text, stores the outcome in OB(Obiett) and saves the user.
    ''' </summary>
    Sub controlla()
        Dim VR As String

        'questo controllo viene fatto per ogni tipologia di esercizio
        'questa funzione è l'area del programma che contiene specifici
        'algoritmi di valutazione per ogni tipologia

        pbAllarga.Visible = False
        pbRestringi.Visible = False


        RTB.Enabled = False
        tentativi = tentativi + 1

        If controllo() Then
            MostraRisultato()
            ' Success stores Chr(64+t) at the exercise's position, and position 22 records the
            ' last finished exercise as Chr(64+n); exercise 3 is stored as 'C'.
            Mid$(OB(Obiett), NumEsercizio, 1) = Chr(64 + tentativi)
            Mid$(OB(Obiett), 22, 1) = Chr(64 + NumEsercizio)
            Sincrono("Bene")
            pbProsegui.Visible = True
        Else
            MostraRisultato()
            If tentativi < MaxTentativi Then
                ' Lowercase Chr(96+t) marks a failed attempt that is still open; Load turns it
                ' back into t.
                Mid$(OB(Obiett), NumEsercizio, 1) = Chr(96 + tentativi)
                RTB.Focus()
            Else
                btnRichiudi.Visible = False
                MostraRisultato()
                VR = "Osserva bene la risposta corretta, poi prosegui"
                Segnala(VR)
                ' Out of attempts: stored as uppercase MaxTentativi+1 and marked finished, and
                ' tentativi restarts at 0.
                Mid$(OB(Obiett), NumEsercizio, 1) = Chr(64 + MaxTentativi + 1)
                Mid$(OB(Obiett), 22, 1) = Chr(64 + NumEsercizio)
                tentativi = 0
                pbProsegui.Visible = True
            End If
        End If

        RTB.SelectionStart = 0
        RTB.SelectionLength = 0

        ' Writes the updated OB codes for this student.
        SalvaUtente(NomeAlunno, Classe)
    End Sub

    ''' <summary>
    ''' Shrinks RTB to MezzaLarg and places RTB2 45 pixels to its right at the same width, moving
    ''' the scroll buttons into the gap. RTB loses its scroll bar, so the buttons and wheel, which
    ''' drive both boxes, do the scrolling; Richiudi later doubles the width again.
    ''' </summary>
    Sub MostraRisultato()

        RTB2.Visible = True
        wd = RTB.Width
        ht = RTB.Height
        btnControlla.Visible = False
        ' Temporaneamente metto un valore grosso
        RTB.Width = MezzaLarg
        RTB2.Left = RTB.Left + MezzaLarg + 45

        RTB2.Width = MezzaLarg

        RTB2.SelectionStart = 0
        RTB2.SelectionLength = 0
        RTB2.ScrollToCaret()

        RTB.ScrollBars = RichTextBoxScrollBars.None

        RTB.Width = MezzaLarg
        btnSu.Left = MezzaLarg + 20
        btnGiu.Left = MezzaLarg + 20
        btnRichiudi.Left = MezzaLarg + 20


    End Sub

    ''' <summary>
    ''' Four tests in order; the first one that fails reports its reason and returns False.
    ''' </summary>
    Function controllo() As Boolean
        Dim VR As String
        Dim i As Integer
        Dim testoeditato As String
        Dim numparoleOr As Integer
        Dim numparoleEd As Integer
        Dim ratio, np2 As Integer
        numparoleOr = ContaParole(RTB.Text)
        testoeditato = ""
        VR = ""
        ' In keep mode this call also sets interruzioni, which the next tests depend on.
        If rbSel.Checked = True Then testoeditato = TestoEvidenziato() Else testoeditato = TestoNonEvidenziato()

        ' No closed run means either nothing was highlighted or one run reaches the end. The
        ' character at index 50 decides: if it is highlighted, the whole text is treated as
        ' selected and cleared.
        If interruzioni = 0 Then
            RTB.SelectionStart = 50
            RTB.SelectionLength = 1
            If SfondoSelezione(RTB).R = 0 Then
                Segnala("Selezionare tutto è come non selezionare niente.")
                DisEvidenziaTutto()
            Else
                VR = "Non hai selezionato niente."
                VoceSP.SenzaEco(VR)
                MsgBox(VR, MsgBoxStyle.Critical)
            End If
            Return False
        End If
        ' At least three highlighted runs, each followed by unhighlighted text, are required.
        If interruzioni < 3 Then
            VR = "Troppo piccolo il numero delle selezioni."
            Segnala(VR)
            Return False
        End If

        ' numparoleOr cannot be 0 here: getting past the run test needs a non-empty RTB.Text, and
        ' ContaParole returns at least 1 for non-empty text.
        numparoleEd = ContaParole(testoeditato)
        ' Integer percentage of words kept: 130 of 200 gives 65 and is rejected, while 120 of 200
        ' gives 60 and passes, because only values over 60 fail.
        ratio = (numparoleEd * 100) \ numparoleOr
        If ratio > 60 Then
            VR = "Il testo è stato ridotto troppo poco."
            Segnala(VR)
            Return False
        End If

        np2 = 0
        ' Each key phrase counts when it appears verbatim anywhere in the kept text; gaps between
        ' runs have become single spaces, so a phrase that spans two runs must match that spacing.
        For i = 3 To NumParti
            If InStr(testoeditato, T1(i)) <> 0 Then np2 = np2 + 1
        Next i
        ' Needs 70 percent of the phrases, rounded down: NumParti 12 means 10 phrases and a
        ' minimum of 70 \ 10 = 7.
        If np2 < ((NumParti - 2) * 7) \ 10 Then
            VR = "Mancano troppi elementi importanti: trovati solo " & np2.ToString & " su " & (NumParti - 2).ToString
            Segnala(VR)
            Return False
        End If

        Return True
    End Function

    Private Sub btnEvidenzia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEvidenzia.Click
        EvidenziaPerRiassunto()
        ' Clears the selection so that the next keystroke does not act on the range just toggled.
        RTB.SelectionLength = 0
    End Sub

    Private Sub rbSel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSel.Click
        rbCanc.Checked = False
        rbSel.Checked = True

        blnSelez = True
        btnCancellaEvidenziazione.ToolTipText = "Conserva la Selezione"

    End Sub

    Private Sub rbCanc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCanc.Click
        rbSel.Checked = False
        rbCanc.Checked = True
        blnSelez = False
        btnCancellaEvidenziazione.ToolTipText = "Cancella la Selezione"
    End Sub

    Private Sub pbProsegui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbProsegui.Click
        ScegliEsercizio(Me)
    End Sub

    ''' <summary>
    ''' Ctrl shortcuts typed inside RTB; 65 and 83 are the key codes of A and S.
    ''' </summary>
    Private Sub RTB_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RTB.KeyDown
        If e.Modifiers = Keys.Control Then
            Select Case e.KeyValue
                Case 65  'a
                    LeggiMi()

                Case 83 's
                    FermaVoce()

                Case Keys.Up 'controlup
                    AumentaVelocita()

                Case Keys.Down 'controldown
                    DiminuisciVelocita()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Releasing F1 toggles the highlight on the current selection, the same as the highlight
    ''' button.
    ''' </summary>
    Private Sub RTB_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RTB.KeyUp
        If e.KeyValue = Keys.F1 Then
            EvidenziaPerRiassunto()
        End If
    End Sub

    ''' <summary>
    ''' The wheel over either box scrolls both, keeping them aligned.
    ''' </summary>
    Private Sub RTB_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RTB.MouseWheel
        If e.Delta > 0 Then
            ScrollUp(RTB.Handle.ToInt32)
            ScrollUp(RTB2.Handle.ToInt32)
        ElseIf e.Delta < 0 Then
            ScrollDown(RTB.Handle.ToInt32)
            ScrollDown(RTB2.Handle.ToInt32)
        End If
    End Sub

    Private Sub RTB2_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RTB2.MouseWheel
        If e.Delta > 0 Then
            ScrollUp(RTB.Handle.ToInt32)
            ScrollUp(RTB2.Handle.ToInt32)
        ElseIf e.Delta < 0 Then
            ScrollDown(RTB.Handle.ToInt32)
            ScrollDown(RTB2.Handle.ToInt32)
        End If
    End Sub

    Private Sub btnRichiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRichiudi.Click
        Richiudi()
    End Sub
    ''' <summary>
    ''' Returns to editing: RTB is enabled again and its width doubles back from MezzaLarg, so 450
    ''' becomes 900. The check button comes back only if the exercise has not been finished, that is
    ''' while pbProsegui is hidden.
    ''' </summary>
    Sub Richiudi()
        RTB.Enabled = True
        btnControlla.Visible = Not pbProsegui.Visible
        pbAllarga.Visible = True
        pbRestringi.Visible = True
        RTB.ScrollBars = RichTextBoxScrollBars.ForcedVertical
        RTB.Width = RTB.Width * 2
    End Sub

    ''' <summary>
    ''' Counts the pieces that Regex.Split makes on runs of non-word characters after trimming.
    ''' "c'è" counts as 2, and trailing punctuation adds an empty piece, so "Il cane corre." counts
    ''' as 4.
    ''' </summary>
    Function ContaParole(ByVal tt As String) As Integer
        If tt = "" Then Return 0
        ' Trim removes only spaces, so CR and LF at the ends are stripped separately.
        Dim wordsBadChars As Char() = New Char(1) {ControlChars.Lf, ControlChars.Cr}
        tt = Trim(tt)
        tt = tt.TrimStart(wordsBadChars)
        tt = tt.TrimEnd(wordsBadChars)

        Return UBound(System.Text.RegularExpressions.Regex.Split(tt, "\W+")) + 1

    End Function

    Private Sub btnContaParole_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContaParole.Click
        lblNumParole.Text = ContaParole(RTB.Text).ToString
    End Sub

    Private Sub btnAnnullaEvidenzia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnullaCancellazione.Click
        ' The box that the edit changed gets its saved text back.
        If RTBx = 1 Then RTB.Rtf = tmpRTF Else RTB2.Rtf = tmpRTF
    End Sub
    ''' <summary>
    ''' Resets every character of RTB to SfondoRTB; NumeroSelezioni is left as it was.
    ''' </summary>
    Sub DisEvidenziaTutto()
        RTB.SelectAll()
        ColoraSfondo(RTB, SfondoRTB)
        RTB.SelectionLength = 0
    End Sub

    Private Sub btnImmagine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImmagine.Click
        frmImmagine2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Mirrors minimizing onto the sfondo form and matches the check button's height to RTB.
    ''' </summary>
    Private Sub frmRiassunto_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If blnFinito = False Then Exit Sub

        If Me.WindowState = FormWindowState.Minimized Then
            sfondo.WindowState = FormWindowState.Minimized
        Else
            sfondo.WindowState = FormWindowState.Normal
        End If
        btnControlla.Height = RTB.Height

    End Sub

    ''' <summary>
    ''' blnFinito is set before Init so that resizes caused by Init's window state change are
    ''' already handled.
    ''' </summary>
    Private Sub frmRiassunto_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        blnFinito = True
        Init()
    End Sub

    Private Sub cmdImpostazioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImpostazioni.Click
        ScegliVoce.ShowDialog()
    End Sub

    Private Sub cmdPausa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPausa.Click
        FermaVoce()
    End Sub

    ''' <summary>
    ''' Clipboard errors are swallowed and nothing is reported to the user.
    ''' </summary>
    Private Sub Copia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copia.Click
        Try
            RTB.Copy()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Incolla_Tutto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Incolla_Tutto.Click
        Try
            RTB.Paste()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Taglia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Taglia.Click
        Try
            RTB.Cut()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnCancellaEvidenziazione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancellaEvidenziazione.Click

        If RTBx = 1 Then
            CancellaEvidenziato(RTB)
        Else
            CancellaEvidenziato(RTB2)
        End If
    End Sub

    ''' <summary>
    ''' Replaces a range with the extracted text only. Extraction always scans the form's RTB field,
    ''' whatever box is passed, while the paste goes into the box passed in. The RTF is saved before
    ''' the edit for undo.
    ''' </summary>
    Sub CancellaEvidenziato(ByVal RTB As RichTextBox)
        Dim evid As String

        btnAnnullaCancellazione.Enabled = True
        tmpRTF = RTB.Rtf
        evid = ""
        If blnSelez Then evid = TestoEvidenziato() Else evid = TestoNonEvidenziato()

        ' Nothing extracted: only the highlight background is cleared, and the text stays as it
        ' is.
        If evid = "" Then
            RTB.SelectAll()
            ColoraSfondo(RTB, SfondoRTB)
            RTB.SelectionLength = 0
            Exit Sub
        End If
        ' The range comes from the extractor: start 0 with length TextLength-1 after
        ' TestoEvidenziato, or the scanned selection after TestoNonEvidenziato. The system
        ' clipboard is overwritten.
        RTB.SelectionStart = zeppa
        RTB.SelectionLength = lungh
        Clipboard.SetText(evid)
        ColoraSfondo(RTB, SfondoRTB)
        RTB.Paste()
        RTB.SelectionLength = 0
    End Sub

    Private Sub btnElenco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnElenco.Click
        If RTBx = 1 Then
            CreaElenco(RTB)
        Else
            CreaElenco(RTB2)
        End If
    End Sub

    ''' <summary>
    ''' Replaces the box's entire text with its highlighted runs, one per line, and works only in
    ''' keep mode; TestoEvidenziatoEl scans the box passed in.
    ''' </summary>
    Sub CreaElenco(ByVal RTB As RichTextBox)
        Dim evid As String = ""

        btnAnnullaCancellazione.Enabled = True
        tmpRTF = RTB.Rtf
        If blnSelez Then
            evid = TestoEvidenziatoEl(RTB)
        Else
            MsgBox("ATTENZIONE! Gli elenchi si possono fare solo in modalità 'Conserva'.")
            Exit Sub
        End If

        If evid = "" Then
            Exit Sub
        End If
        ' Setting Text drops the RTF formatting, so the whole box becomes plain text on SfondoRTB,
        ' recoverable from tmpRTF.
        RTB.Text = evid
        RTB.SelectAll()
        ColoraSfondo(RTB, SfondoRTB)
        RTB.SelectionLength = 0
    End Sub

    Private Sub btnSuggerimento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSuggerimento.Click
        MostraSuggerimento()
    End Sub

    Private Sub pbRestringi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbRestringi.Click
        Restringi()
        blnSchermoIntero = False
    End Sub

    ''' <summary>
    ''' LarMax is 0 until the first maximize, so the measurements are taken only once.
    ''' </summary>
    Private Sub pbAllarga_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbAllarga.Click
        Me.WindowState = FormWindowState.Maximized
        blnSchermoIntero = True
        If LarMax = 0 Then LeggiMisure()

    End Sub
    Sub Restringi()
        Me.WindowState = FormWindowState.Normal
        Me.Width = LarNormale
        Me.Height = AltNormale
        ' Assigning a Double to an Integer rounds halves to even: a width of 901 gives 450, and
        ' 903 gives 452.
        MezzaLarg = RTB.Width / 2
    End Sub

    Sub LeggiMisure()
        LarMax = Me.Width
        AltMax = Me.Height
        LargRTB = RTB.Width
        MezzaLarg = RTB.Width / 2
    End Sub

    ''' <summary>
    ''' Registers Ctrl (modifier 2) with A, S, Up and Down as system-wide hotkeys with ids 30000 to
    ''' 30003, which WndProc dispatches. DeRegistraTasti must release the same ids when the form
    ''' closes.
    ''' </summary>
    Sub Tasti()
        RegisterHotKey(Me.Handle, 30000, 2, &H41)   '+A
        RegisterHotKey(Me.Handle, 30001, 2, &H53)   '+S
        RegisterHotKey(Me.Handle, 30002, 2, &H26)  '+Su
        RegisterHotKey(Me.Handle, 30003, 2, &H28)  '+Giu

    End Sub

    Private Sub DeRegistraTasti()
        UnregisterHotKey(Me.Handle, 30000)
        UnregisterHotKey(Me.Handle, 30001)
        UnregisterHotKey(Me.Handle, 30002)
        UnregisterHotKey(Me.Handle, 30003)

    End Sub

    Public Const WM_NCLBUTTONDBLCLK As Integer = &HA3
    ''' <summary>
    ''' WM_HOTKEY (&amp;H312) carries the id of the hotkey in WParam; double clicks on the title bar
    ''' are intercepted first.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        ' Returning before MyBase.WndProc drops the message, so a title-bar double click neither
        ' maximizes nor restores the window.
        If m.Msg = WM_NCLBUTTONDBLCLK Then Exit Sub
        If m.Msg = &H312 Then
            Select Case m.WParam.ToInt32
                Case 30000  '+A
                    ' This code is called when the above defined Ctrl+A gets pressed anywhen
                    LeggiMi()

                Case 30001   '+S
                    FermaVoce()

                Case 30002  '+Su
                    AumentaVelocita()

                Case 30003  ' +Giu
                    DiminuisciVelocita()
            End Select
        End If




        ' Every other message, and each hotkey after it has been handled, still goes through the
        ' default processing.
        MyBase.WndProc(m)
    End Sub

    Private Sub TbtnZoom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbtnZoom.Click
        ' Steps of 0.1, stopping just past 5 and at 0.2 on the way down; RTB2 follows RTB, and
        ' FattoreZoom keeps the value for the rest of the program.
        If RTB.ZoomFactor < 5 Then
            RTB.ZoomFactor = RTB.ZoomFactor + 0.1
            RTB2.ZoomFactor = RTB.ZoomFactor
            FattoreZoom = RTB.ZoomFactor
        End If
    End Sub

    Private Sub btnZoomMeno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZoomMeno.Click
        If RTB.ZoomFactor > 0.2 Then
            RTB.ZoomFactor = RTB.ZoomFactor - 0.1
            RTB2.ZoomFactor = RTB.ZoomFactor
            FattoreZoom = RTB.ZoomFactor
        End If
    End Sub

    Private Sub btnTutorial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTutorial.Click
        MostraVideo()
    End Sub

    Private Sub btnConsegna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConsegna.Click
        ' Line breaks become spaces so the instructions are read as one continuous sentence.
        VoceSP.SenzaEco(lblConsegna.Text.Replace(vbCrLf, " "))
    End Sub

    ''' <summary>
    ''' Removes the highlight through TogliEvidenziazione and lowers the count by one, whatever was
    ''' actually highlighted.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        TogliEvidenziazione(RTB)
        NumeroSelezioni -= 1

    End Sub
End Class

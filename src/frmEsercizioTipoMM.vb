' Runs a concept-map exercise window. It loads an exercise text into RTB and lets the student
' either indent lines with "--->" markers (types 11 and 111) or colour phrases by level with five
' highlight colours (types 21, 31 and 41). It then checks the work and hands an indented outline
' to an external mapping program. init, called once the form is Shown, picks the layout and fills
' RTB and the solution box RTB2. btnControlla grades or reveals the solution, btnM1 turns colours
' into an arrow outline through CreaLaMappa2 and TestoEvidenziato2, and btnM2 writes that outline
' to a temp file and launches the program through CreaLaMappa. Progress is recorded as letters in
' OB(Obiett) and saved with SalvaUtente, and whether btnControlla is visible doubles as the "check
' view open" flag that the highlight buttons, M1 and M2 test before acting.
Imports System.Text.RegularExpressions
Imports System.Runtime.InteropServices

Public Class frmEserciziotipoMM
    ''' <summary>
    ''' The five highlight colours are also the level codes. TestoEvidenziato2 maps ColEv0 to the
    ''' single central node and ColEv1–ColEv4 to indent depths 1–4, and the Evidenzia methods paint
    ''' them, so changing a colour here changes both the display and the outline.
    ''' </summary>
    Dim ColEv0 As Color = Color.LightGreen
    Dim ColEv1 As Color = Color.Aqua
    Dim ColEv2 As Color = Color.Pink
    Dim ColEv3 As Color = Color.Yellow
    Dim ColEv4 As Color = Color.Silver

    ''' <summary>
    ''' Temp file that CreaLaMappa deletes and rewrites on each run, then passes in quotes to the
    ''' external mapping program.
    ''' </summary>
    Dim FilePerMappa As String = Environment.GetEnvironmentVariable("temp") & "\MapTemp.txt"
    ''' <summary>
    ''' Last launched mapping process; CreaLaMappa kills it, if still set, before starting a new
    ''' one.
    ''' </summary>
    Dim procMM As Process

    Dim tmpRTF As String = "" 'in cui viene salvato l'RTB prima di cancellare il testo (dopo aver fatto M1)
    Dim Origine As String = ""
    Dim Relazione As String = ""
    Dim Destinazione() As String
    Dim qd As Integer = 0       'numero di volte che ho premuto il pulsante domande
    ''' <summary>
    ''' Counts presses of CONTROLLA; it builds the attempt letter stored in OB(Obiett) and is
    ''' compared with MaxTentativi.
    ''' </summary>
    Dim tentativi As Integer = 0
    Dim ms As String = ""
    Public Percorso As String = My.Application.Info.DirectoryPath
    ''' <summary>
    ''' Resource text that RiempiSchema loads from the exercise file's name with "2" appended.
    ''' </summary>
    Dim SecondoTesto As String = ""
    ''' <summary>
    ''' Net count of highlight toggles: it goes up by 1 when a plain span is coloured and down by 1
    ''' when a coloured span is cleared. btnM1 requires at least 4 for types other than 11 and 111.
    ''' </summary>
    Dim NumEvidenziazioni As Integer = 0
    ''' <summary>
    ''' Set once M1 or M2 has turned the text into an outline; btnControlla then refuses to grade,
    ''' except for type 11.
    ''' </summary>
    Dim M1cliccato As Boolean = False

    ''' <summary>
    ''' Window size for normal view. The width fields below are derived from it once at
    ''' construction, e.g. 1000 gives an RTB width of 900 and a half width of 450.
    ''' </summary>
    Dim LarNormale As Integer = 1000
    Dim AltNormale As Integer = 750
    ''' <summary>
    ''' Maximised sizes come from the primary screen at construction; on a 1366-pixel-wide screen
    ''' LarMaxRtb is 1266, MezzaLargRTBmax is 633 and MezzaLargMax is 683.
    ''' </summary>
    Dim LarMax As Integer = Screen.PrimaryScreen.Bounds.Width
    Dim AltMax As Integer = Screen.PrimaryScreen.WorkingArea.Height

    Dim LargNormaleRTB As Integer = LarNormale - 100

    Dim LargRTB As Integer = LargNormaleRTB

    ''' <summary>
    ''' The / operator yields a Double that is rounded when stored in an Integer, so an odd width
    ''' such as 901 would give 450 (450.5 rounds to the even neighbour).
    ''' </summary>
    Dim MezzaLargRtbNormale As Integer = LargRTB / 2
    ''' <summary>
    ''' MezzaLarg and LargRTB are the live values. Allarga and Restringi switch them between the
    ''' normal and the maximised pair, and MostraCorretto and richiudi read them.
    ''' </summary>
    Dim MezzaLarg As Integer = MezzaLargRtbNormale

    'X form massimizzata
    Dim LarMaxRtb As Integer = LarMax - 100

    Dim MezzaLargRTBmax As Integer = LarMaxRtb / 2
    Dim MezzaLargMax As Integer = LarMax / 2

    Dim blnVisualizzaNormale As Boolean = True 'al caricamento del form è visualizzato in dimensioni normali
    ''' <summary>
    ''' Set in the Shown handler; until then the Resize handler returns at once, so size changes
    ''' made during load don't touch the background form.
    ''' </summary>
    Dim blnFinito As Boolean = False

    Dim blnTastiRegistrati As Boolean = False

    ''' <summary>
    ''' Shows progress through the exercise set. It clears all twenty boxes, ticks the first n
    ''' CheckBoxes of tbTipo1, and writes the number into box Cn only. For n = 3 the first three
    ''' boxes are ticked and C3 shows "3"; n above 20 ticks every box found but labels none, and n
    ''' of 0 or less leaves all boxes cleared.
    ''' </summary>
    Public Sub MettiNumero(ByVal n As Integer)
        Azzera()
        Dim ch As CheckBox
        Dim i As Integer = 0


        ' The order follows the container's Controls collection, not the C1–C20 numbering, so the
        ' designer's control order decides which boxes get ticked.
        For Each ch In tbTipo1.Controls.OfType(Of CheckBox)
            i = i + 1
            If i <= n Then
                ch.Checked = True

            End If

        Next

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

    ''' <summary>
    ''' Resets both the tick and the label of all twenty progress boxes; MettiNumero relies on this
    ''' to drop the label left by the previous exercise.
    ''' </summary>
    Public Sub Azzera()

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


    ''' <summary>
    ''' Hotkeys are registered against this window's handle, so they are released here before the
    ''' form goes away, and any speech still playing is stopped.
    ''' </summary>
    Private Sub frmMMaple_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        DeRegistraTasti()
        FermaVoce()


    End Sub

    ''' <summary>
    ''' Keys typed inside child controls reach this handler only when KeyPreview is on, which
    ''' Form1_Load enables only when InIDE() is true.
    ''' </summary>
    Private Sub frmEsercizio_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Modifiers = Keys.Alt Then
            ' Alt+Right calls s2() first, while Alt+Left lowers NumEsercizio by two; both then let
            ' ScegliEsercizio(Me) choose from the current values.
            Select Case e.KeyCode
                Case Keys.Right
                    s2()
                    ScegliEsercizio(Me)

                Case Keys.Left
                    NumEsercizio = NumEsercizio - 2
                    ScegliEsercizio(Me)

            End Select
        End If

    End Sub


    ''' <summary>
    ''' Applies the shared theme colours and font, registers the Ctrl hotkeys and sizes the window.
    ''' The exercise content is loaded later by init, from the Shown handler.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Icon = frmPW.Icon

        Me.BackColor = ColoreSfondo
        tbTipo1.BackColor = ColoreBarre
        pnComandi.BackColor = ColoreBarre

        Me.Text = My.Application.Info.Title
        lbTipologia.ForeColor = ColoreScritte
        ToolStripLabel2.ForeColor = ColoreScritte

        If InIDE() Then 'HotKey
            Me.KeyPreview = True
        Else
            Me.KeyPreview = False
        End If
        ' Registration uses Me.Handle, which exists by Load; DeRegistraTasti in FormClosing undoes
        ' it with the same ids.
        RegistraTasti()

        RTB.Font = FontPredefinito
        RTB.BackColor = SfondoRTB


        ms = Label1.Text 'messaggio rileggi consegna

        ' blnSchermoIntero is shared beyond this form, so the full-screen choice made with
        ' pbAllarga or pbRestringi carries over to the next exercise.
        If blnSchermoIntero = True Then
            blnVisualizzaNormale = False
            Allarga()
        Else
            blnVisualizzaNormale = True
            Restringi()

        End If

    End Sub

    ''' <summary>
    ''' Resets per-exercise state, reapplies the size mode and sets up the tools by the type that
    ''' TrovaTipo(esercizio) returns. Types 11 and 111 are indent-only: highlighting and questions
    ''' are disabled and RiempiSchema loads a plain text. Types 21, 31 and 41 enable highlighting
    ''' and load coloured texts through RiempiSchema2, and any other type leaves buttons as they
    ''' were and loads nothing. The instruction dialog is shown modally before tmpRTF captures the
    ''' starting text.
    ''' </summary>
    Sub init() 'chiamata al caricamento scegliesercizio 
        NumEvidenziazioni = 0
        If blnSchermoIntero = True Then
            blnVisualizzaNormale = False
            Allarga()
        Else
            blnVisualizzaNormale = True
            Restringi()
        End If

        M1cliccato = False
        ' M2 stays disabled until M1, or a correct check for types 11 and 111, enables it.
        btnM2.Enabled = False
        btnRichiudi.Visible = True
        Me.pbProsegui.Visible = False

        TipEs = TrovaTipo(esercizio)

        Select Case TipEs

            Case 11, 111
                btnM1.Enabled = False
                btnF0.Enabled = False
                btnF1.Enabled = False
                btnF2.Enabled = False
                btnF3.Enabled = False
                btnF4.Enabled = False
                btnDomande.Visible = False
                If TipEs = 111 Then
                    TestoConsegna = "Disponi gerarchicamente le informazioni usando il tasto TAB o il pulsante →. Dato il titolo in maiuscolo, disponi poi gerarchicamente le informazioni: inserisci una → davanti alle informazioni di 1° livello, due → → per le informazioni di secondo livello e tre → → → per le informazioni di terzo livello. Quando hai finito, premi CONTROLLA e verifica le tue risposte. Infine premi il tasto M2, posto in alto, per creare la mappa, che potrai modificare a tuo piacimento."
                Else
                    TestoConsegna = "Disponi gerarchicamente le informazioni usando il tasto TAB o il pulsante →. Dato il titolo in maiuscolo, disponi poi gerarchicamente le informazioni: inserisci una → davanti alle informazioni di 1° livello e due → → per le informazioni di secondo livello. Quando hai finito, premi CONTROLLA e verifica le tue risposte. Infine premi il tasto M2, posto in alto, per creare la mappa, che potrai modificare a tuo piacimento."
                End If
                RiempiSchema()

                frmConsegna.ShowDialog()

            Case 21
                btnM1.Enabled = True
                btnF0.Enabled = True
                btnF1.Enabled = True
                btnF2.Enabled = True
                btnF3.Enabled = True
                btnF4.Enabled = True
                btnDomande.Visible = True
                TestoConsegna = "Leggi il testo con attenzione. L’idea centrale è già in verde e il 1° livello è già in azzurro. Leggi le domande ed evidenzia le parole chiave con i colori indicati, poi clicca su CONTROLLA. Infine disponi le informazioni in modo gerarchico cliccando sul tasto M1. Genera la mappa cliccando sul tasto M2."
                RiempiSchema2()

                frmConsegna.ShowDialog()

            Case 31
                btnM1.Enabled = True
                btnF0.Enabled = True
                btnF1.Enabled = True
                btnF2.Enabled = True
                btnF3.Enabled = True
                btnF4.Enabled = True

                btnDomande.Visible = True
                TestoConsegna = "Leggi il testo con attenzione. L’idea centrale è già in verde. Leggi le domande ed evidenzia le parole chiave con i colori indicati, poi inserisci un titolo al posto della scritta azzurra. Quindi clicca su CONTROLLA. Infine disponi le informazioni in modo gerarchico cliccando sul tasto M1. Genera la mappa cliccando sul tasto M2."
                RiempiSchema2()

                frmConsegna.ShowDialog()

            Case 41
                btnM1.Enabled = True
                btnF0.Enabled = True
                btnF1.Enabled = True
                btnF2.Enabled = True
                btnF3.Enabled = True
                btnF4.Enabled = True
                btnDomande.Visible = True
                TestoConsegna = "Leggi il testo con attenzione. L’idea centrale è già in verde. Leggi le domande ed evidenzia le parole chiave con i colori indicati, poi clicca su CONTROLLA. Infine disponi le informazioni in modo gerarchico cliccando sul tasto M1. Genera la mappa cliccando sul tasto M2."
                RiempiSchema2()

                frmConsegna.ShowDialog()

        End Select
        ' Snapshot of the loaded text with its colours; btnAnnullaMappa restores it if M1 is
        ' undone before any further M1 run.
        tmpRTF = RtfEvidenziato(RTB) 'salvo la situazione iniziale

    End Sub

    ''' <summary>
    ''' Loads an indent exercise. The RTF named by T1(1) is read as plain text into RTB2 as the
    ''' reference, and into RTB with every "---&gt;" removed, so the student must restore the
    ''' markers. The resource named after the file plus "2" goes to SecondoTesto: T1(1) =
    ''' "testo.rtf" gives "testo2", and a name without a dot simply gets "2" appended.
    ''' </summary>
    Sub RiempiSchema()
        btnControlla.Visible = True
        pbProsegui.Visible = False

        RTB.Text = ""
        ScegliSuggerimento()

        ' An empty result means the exercise was not found; T1 is read only after a non-empty
        ' result.
        Dim esistente As String = ApriTipo11(esercizio)

        If esistente <> "" Then

            ' Any exception reading the image entry, such as T1 having fewer than three elements,
            ' is treated as no image and hides the image button.
            Try
                ImmDaVisualizzare = T1(2)
                btnImmagine.Visible = True
            Catch ex As Exception
                ImmDaVisualizzare = ""
                btnImmagine.Visible = False
            End Try


            MettiNumero(NumEsercizio)
            RTB2.Font = RTB.Font

            ' A throwaway RichTextBox converts the RTF to plain text without touching RTB's own
            ' content or formatting.
            Dim rtb1 As New RichTextBox
            Dim Testo1 As String = ""
            Dim NomeTesto2 As String = ""
            Dim Nch As Integer = 0

            Try
                rtb1.Rtf = ApriRTF(T1(1))
                Testo1 = rtb1.Text
                RTB2.Text = Testo1

                Testo1 = Testo1.Replace("--->", "")

                RTB.Text = Testo1
                NomeTesto2 = T1(1)
                Nch = InStr(NomeTesto2, ".")
                If Nch <> 0 Then
                    NomeTesto2 = Mid(NomeTesto2, 1, Nch - 1) & "2"

                Else
                    NomeTesto2 = NomeTesto2 & "2"
                End If


                SecondoTesto = My.Resources.ResourceManager.GetObject(NomeTesto2)


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


        Else
            MsgBox("File non trovato")
        End If

    End Sub

    ''' <summary>
    ''' Loads a highlight exercise. The file named by ApriTipo11 goes, coloured, into RTB2 as the
    ''' solution, and the same name with "a" appended goes into RTB as the student's starting text,
    ''' which the instructions describe as already partly coloured.
    ''' </summary>
    Sub RiempiSchema2()

        RTB.Text = ""
        ScegliSuggerimento()
        btnControlla.Visible = True
        pbProsegui.Visible = False

        Dim esistente As String = ApriTipo11(esercizio)
        Dim esistente2 As String = esistente & "a"

        If esistente <> "" Then

            Try
                ImmDaVisualizzare = T1(2)
                btnImmagine.Visible = True
            Catch ex As Exception
                ImmDaVisualizzare = ""
                btnImmagine.Visible = False
            End Try


            MettiNumero(NumEsercizio)
            CaricaEvidenziato(RTB2, ApriRTF(esistente))
            CaricaEvidenziato(RTB, ApriRTF(esistente2))

        Else
            MsgBox("File non trovato")
        End If

    End Sub


    ''' <summary>
    ''' Writes the current outline, or only the selected part, to FilePerMappa and opens it in the
    ''' external mapping program, blocking until that program exits. In each line "---&gt;" becomes
    ''' a tab and the line is then trimmed; Trim removes spaces only, so the tabs survive as indent
    ''' levels. For example "---&gt;---&gt;caldo " becomes two tabs followed by "caldo", and lines
    ''' are joined with LF only.
    ''' </summary>
    Sub CreaLaMappa()
        ' Deleting first means an early exit on empty text leaves no stale outline behind.
        If IO.File.Exists(FilePerMappa) Then
            Kill(FilePerMappa)
        End If

        Dim testo1 As String = ""
        If RTB.Text = "" Then
            Segnala("Non c'è testo per fare una mappa")
            Exit Sub
        End If

        If RTB.SelectedText <> "" Then
            testo1 = RTB.SelectedText

        Else
            testo1 = RTB.Text
        End If

        Dim arrTesto() As String
        ' Under Mono the outline of M1 keeps its CRLF, so "[\r\n]+" splits on both and also
        ' drops empty lines.
        arrTesto = Regex.Split(testo1, "[\r\n]+")

        testo1 = ""
        For Each r As String In arrTesto
            r = r.Replace("--->", vbTab)
            r = Trim(r)
            If r <> "" Then
                testo1 = testo1 & r & vbLf
            End If
        Next


        Dim sw As New IO.StreamWriter(FilePerMappa)
        sw.Write(testo1)
        sw.Close()
        sw = Nothing

        ' Quotes the path so a temp folder containing spaces reaches the program as a single
        ' argument.
        Dim pathfile As String = """" & FilePerMappa & """"


        ' Only one map window is kept: a still-running earlier process is killed, and any error in
        ' doing so, for example because it already exited, is ignored.
        If Not (procMM Is Nothing) Then
            Try
                procMM.Kill()
            Catch ex As Exception

            End Try

        End If
        Dim nomeApp As String = MindMaple()


        Dim prec As Integer
        prec = Me.WindowState

        ' WaitForExit runs on the UI thread, so this form stays minimised and unresponsive until
        ' the map program closes; the previous window state is restored on success and on failure.
        Try
            procMM = System.Diagnostics.Process.Start(nomeApp, pathfile)
            Me.WindowState = FormWindowState.Minimized
            procMM.WaitForExit()
            Me.WindowState = prec
        Catch ex As Exception
            Me.WindowState = prec
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' M1 step. It replaces RTB's content with the arrow outline that TestoEvidenziato2 builds from
    ''' the coloured characters, over the selection if there is one and over the whole text
    ''' otherwise. If the result is empty (no level colours, or a second central node), RTB is left
    ''' as it was. Assigning Text discards all colours, which is why btnM1 saves tmpRTF first.
    ''' </summary>
    Sub CreaLaMappa2()
        'ora genero la mappa con il testo semplice dalla parti evidenziate
        Dim inizio As Integer = 0
        Dim lung As Integer = RTB.TextLength


        If IO.File.Exists(FilePerMappa) Then
            Kill(FilePerMappa)
        End If

        Dim TestoDaAnalizzare As String = ""
        If RTB.Text = "" Then
            Segnala("Non c'è testo per fare una mappa")
            Exit Sub
        End If


        If RTB.SelectedText <> "" Then
            inizio = RTB.SelectionStart
            lung = Len(RTB.SelectedText)

        End If

        TestoDaAnalizzare = TestoEvidenziato2(inizio, lung)
        If TestoDaAnalizzare <> "" Then
            RTB.Text = ""
            RTB.SelectionBackColor = SfondoRTB

            RTB.Text = TestoDaAnalizzare
        End If



    End Sub

    ''' <summary>
    ''' Scans characters b to b+l−1 one at a time, reading each character's highlight colour, and
    ''' turns runs of colour into outline lines. Green text forms the central node; aqua, pink,
    ''' yellow and silver runs become lines indented by 1 to 4 tabs, later written as "---&gt;". The
    ''' central node, followed by a blank line, is placed in front of everything when the first
    ''' non-green coloured character is met.
    ''' </summary>
    Private Function TestoEvidenziato2(ByVal b As Integer, ByVal l As Integer) As String
        Dim Testo As String = ""
        Dim Origine As String = ""
        Dim i As Integer = 0
        Dim oldliv As Integer = -1
        Dim ColoreCorrente As Color = SfondoRTB
        Dim OrigineInserita As Boolean = False
        Dim OrigineScritta As Boolean = False

        ' Example: "Sole" in green, then an uncoloured space, then "caldo" in aqua. Origine
        ' becomes "Sole"; at "c" Testo becomes "Sole" plus two line breaks, and the level change
        ' adds another break and a tab. The result is "Sole", two empty lines and "--->caldo", and
        ' CreaLaMappa later drops the empty lines.
        For i = b To b + l - 1

            RTB.SelectionStart = i
            RTB.SelectionLength = 1
            ColoreCorrente = SfondoSelezione(RTB)
            If ColoreCorrente = ColEv0 Then
                ' Once the central node has been emitted, any further visible green character
                ' aborts the whole build with an empty result.
                If OrigineScritta AndAlso Asc(RTB.SelectedText) > 31 Then
                    Segnala("Può esserci solo un nodo centrale")
                    Return ""
                End If

                ' Control characters (code 31 or below, such as line breaks) inside the green run
                ' are skipped, so a central idea spread over two lines is joined into one string
                ' with no separator.
                If Asc(RTB.SelectedText) > 31 Then

                    If oldliv <> 0 Then
                        OrigineInserita = True
                        oldliv = 0
                    End If
                    Origine = Origine & RTB.SelectedText

                End If

            ElseIf ColoreCorrente = ColEv1 Then
                ' Origine is inserted only once: OrigineInserita is cleared and OrigineScritta set
                ' here, and the same block repeats in every level branch.
                If OrigineInserita Then
                    OrigineInserita = False
                    OrigineScritta = True
                    Testo = Origine & vbNewLine & vbNewLine & Testo
                End If

                ' Consecutive characters of the same level stay on one line. Only a level change,
                ' or a gap that reset oldliv to −1, adds a line break and that level's tabs, and
                ' no break is added before the very first line.
                If oldliv <> 1 Then
                    If Testo <> "" Then Testo = Testo & vbNewLine & vbTab
                    oldliv = 1
                End If
                Testo = Testo & RTB.SelectedText

            ElseIf ColoreCorrente = ColEv2 Then

                If OrigineInserita Then
                    OrigineInserita = False
                    OrigineScritta = True
                    Testo = Origine & vbNewLine & vbNewLine & Testo
                End If

                If oldliv <> 2 Then
                    If Testo <> "" Then Testo = Testo & vbNewLine & vbTab & vbTab

                    oldliv = 2
                End If
                Testo = Testo & RTB.SelectedText

            ElseIf ColoreCorrente = ColEv3 Then

                If OrigineInserita Then
                    OrigineInserita = False
                    OrigineScritta = True
                    Testo = Origine & vbNewLine & vbNewLine & Testo
                End If

                If oldliv <> 3 Then
                    If Testo <> "" Then Testo = Testo & vbNewLine & vbTab & vbTab & vbTab

                    oldliv = 3
                End If
                Testo = Testo & RTB.SelectedText

            ElseIf ColoreCorrente = ColEv4 Then

                If OrigineInserita Then
                    OrigineInserita = False
                    OrigineScritta = True
                    Testo = Origine & vbNewLine & vbNewLine & Testo
                End If
                If oldliv <> 4 Then
                    If Testo <> "" Then Testo = Testo & vbNewLine & vbTab & vbTab & vbTab & vbTab

                    oldliv = 4
                End If
                Testo = Testo & RTB.SelectedText

            Else
                ' An uncoloured character resets oldliv to −1, so two runs of the same colour
                ' separated by plain text become two sibling lines; the plain text itself is
                ' dropped.
                oldliv = -1
            End If


        Next

        ' Clears the last one-character selection left by the scan.
        RTB.SelectionLength = 0

        ' Tabs become the same "--->" marker that students type in types 11 and 111, so both kinds
        ' of exercise feed CreaLaMappa the same format.
        Testo = Testo.Replace(vbTab, "--->")


        Return Testo

    End Function

    ''' <summary>
    ''' Toggles the selection. If SfondoSelezione reports the plain RTB background, the span is
    ''' painted in the level colour and counted; otherwise its background is reset and the count
    ''' lowered. A span already in another colour is therefore cleared rather than recoloured.
    ''' Evidenzia1 to Evidenzia4 repeat this with ColEv1 to ColEv4.
    ''' </summary>
    Sub Evidenzia0()

        If RTB.SelectionLength < 1 Then Exit Sub
        If SfondoSelezione(RTB) = SfondoRTB Then
            ColoraSfondo(RTB, ColEv0)
            NumEvidenziazioni = NumEvidenziazioni + 1

        Else
            ColoraSfondo(RTB, SfondoRTB)
            NumEvidenziazioni = NumEvidenziazioni - 1

        End If

        RTB.SelectionLength = 0
        RTB.Focus()

    End Sub

    Sub Evidenzia1()

        If RTB.SelectionLength < 1 Then Exit Sub
        If SfondoSelezione(RTB) = SfondoRTB Then
            ColoraSfondo(RTB, ColEv1)
            NumEvidenziazioni = NumEvidenziazioni + 1
        Else
            ColoraSfondo(RTB, SfondoRTB)
            NumEvidenziazioni = NumEvidenziazioni - 1
        End If

        RTB.SelectionLength = 0
        RTB.Focus()

    End Sub

    Sub Evidenzia2()

        If RTB.SelectionLength < 1 Then Exit Sub
        If SfondoSelezione(RTB) = SfondoRTB Then
            ColoraSfondo(RTB, ColEv2)
            NumEvidenziazioni = NumEvidenziazioni + 1
        Else
            ColoraSfondo(RTB, SfondoRTB)
            NumEvidenziazioni = NumEvidenziazioni - 1
        End If

        RTB.SelectionLength = 0
        RTB.Focus()

    End Sub

    Sub Evidenzia3()

        If RTB.SelectionLength < 1 Then Exit Sub
        If SfondoSelezione(RTB) = SfondoRTB Then
            ColoraSfondo(RTB, ColEv3)
            NumEvidenziazioni = NumEvidenziazioni + 1
        Else
            ColoraSfondo(RTB, SfondoRTB)
            NumEvidenziazioni = NumEvidenziazioni - 1
        End If

        RTB.SelectionLength = 0
        RTB.Focus()

    End Sub

    Sub Evidenzia4()

        If RTB.SelectionLength < 1 Then Exit Sub
        If SfondoSelezione(RTB) = SfondoRTB Then
            ColoraSfondo(RTB, ColEv4)
            NumEvidenziazioni = NumEvidenziazioni + 1
        Else
            ColoraSfondo(RTB, SfondoRTB)
            NumEvidenziazioni = NumEvidenziazioni - 1
        End If

        RTB.SelectionLength = 0
        RTB.Focus()

    End Sub

    ''' <summary>
    ''' Clears every highlight and resets both counters, leaving an empty selection.
    ''' </summary>
    Sub DisEvidenziaTutto()
        RTB.SelectAll()
        RTB.SelectionBackColor = SfondoRTB
        RTB.SelectionLength = 0
        qd = 0
        NumEvidenziazioni = 0

    End Sub

    ''' <summary>
    ''' Highlighting is refused while the check view is open (btnControlla hidden). SistemaSelezione
    ''' runs on the selection before Evidenzia0 tests and paints it, and btnF1 to btnF4 follow the
    ''' same pattern.
    ''' </summary>
    Private Sub btnF0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnF0.Click
        If btnControlla.Visible = False Then
            Segnala("Prima di proseguire devi richiudere la finestra di controllo")
            Exit Sub
        End If
        If RTB.SelectionLength < 1 Then Exit Sub
        SistemaSelezione(RTB)
        Evidenzia0()
    End Sub

    Private Sub btnF1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnF1.Click
        If btnControlla.Visible = False Then
            Segnala("Prima di proseguire devi richiudere la finestra di controllo")
            Exit Sub
        End If
        If RTB.SelectionLength < 1 Then Exit Sub
        SistemaSelezione(RTB)
        Evidenzia1()
    End Sub

    Private Sub btnF2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnF2.Click
        If btnControlla.Visible = False Then
            Segnala("Prima di proseguire devi richiudere la finestra di controllo")
            Exit Sub
        End If
        If RTB.SelectionLength < 1 Then Exit Sub
        SistemaSelezione(RTB)
        Evidenzia2()
    End Sub

    Private Sub btnF3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnF3.Click
        If btnControlla.Visible = False Then
            Segnala("Prima di proseguire devi richiudere la finestra di controllo")
            Exit Sub
        End If
        If RTB.SelectionLength < 1 Then Exit Sub
        SistemaSelezione(RTB)
        Evidenzia3()
    End Sub

    Private Sub btnF4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnF4.Click
        If btnControlla.Visible = False Then
            Segnala("Prima di proseguire devi richiudere la finestra di controllo")
            Exit Sub
        End If
        If RTB.SelectionLength < 1 Then Exit Sub
        SistemaSelezione(RTB)
        Evidenzia4()
    End Sub

    ''' <summary>
    ''' Restores the coloured text saved by init or by the last M1, undoing the outline; clearing
    ''' M1cliccato lets CONTROLLA grade again.
    ''' </summary>
    Private Sub btnAnnullaMappa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnullaMappa.Click
        If tmpRTF <> "" Then
            CaricaEvidenziato(RTB, tmpRTF)
            M1cliccato = False
        End If


    End Sub

    ''' <summary>
    ''' Converts the highlights into an outline. It snapshots RTB into tmpRTF first because
    ''' CreaLaMappa2 overwrites the coloured text, then unlocks M2.
    ''' </summary>
    Private Sub btnM1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnM1.Click

        If btnControlla.Visible = False Then
            Segnala("Prima di proseguire devi richiudere la finestra di controllo")
            Exit Sub
        End If

        ' Types 11 and 111 skip the minimum because they have no highlighting; in a type 21
        ' exercise with 3 net highlights the student is told they are too few.
        If (Not TipEs = 11) And (Not TipEs = 111) And NumEvidenziazioni < 4 Then
            Segnala("Numero evidenziazioni: " & NumEvidenziazioni.ToString & ", davvero poche.")
            Exit Sub
        End If

        M1cliccato = True
        tmpRTF = RtfEvidenziato(RTB)
        CreaLaMappa2()

        btnM2.Enabled = True


    End Sub

    ''' <summary>
    ''' Closes any check view, then writes and opens the map. Only after the map program exits does
    ''' the form switch to the proceed state, with CONTROLLA hidden.
    ''' </summary>
    Private Sub btnM2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnM2.Click
        If btnControlla.Visible = False Then
            Segnala("Prima di proseguire devi richiudere la finestra di controllo")
            Exit Sub
        End If
        M1cliccato = True
        richiudi()
        CreaLaMappa()

        btnM2.Enabled = False
        Label1.Text = "      Ora puoi proseguire"
        pbProsegui.Visible = True
        btnControlla.Visible = False

    End Sub

    Private Sub RTB_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RTB.KeyUp

        ' F1 to F5 select highlight levels 0 to 4 directly, without the check-view guard and the
        ' SistemaSelezione call that the buttons use.
        Select Case e.KeyCode
            Case Keys.F1
                Evidenzia0()
            Case Keys.F2
                Evidenzia1()
            Case Keys.F3
                Evidenzia2()
            Case Keys.F4
                Evidenzia3()
            Case Keys.F5
                Evidenzia4()
            Case Keys.Tab
                'Per inserire la Freccia
                RTB.SelectionStart = RTB.GetFirstCharIndexOfCurrentLine()
                Dim posti As Integer
                posti = RTB.SelectionStart
                RTB.SelectionLength = 0
                RTB.SelectedText = "--->"
                RTB.SelectionStart = posti + 4
                RTB.Text = RTB.Text.Replace(vbTab, "")
                RTB.SelectionStart = posti + 3
        End Select


    End Sub


    Sub fnAnnulla()
        If RTB.CanUndo = True Then
            RTB.Undo()
        End If

    End Sub

    Sub fnRipristina()
        If RTB.CanRedo = True Then
            RTB.Redo()
        End If

    End Sub

    Sub fnTaglia()
        If RTB.SelectedText <> "" Then
            RTB.Cut()

        End If

    End Sub

    Sub fnCopia()
        ' Copia la selezione
        RTB.Copy()

    End Sub

    Sub fnIncolla()
        If My.Computer.Clipboard.ContainsText = True Or My.Computer.Clipboard.ContainsImage = True Then
            RTB.Paste()
        End If

    End Sub

    Private Sub Annulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Annulla.Click
        fnAnnulla()
    End Sub

    Private Sub Ripristina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ripristina.Click
        fnRipristina()
    End Sub

    Private Sub Taglia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Taglia.Click
        fnTaglia()
    End Sub

    Private Sub Copia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copia.Click
        fnCopia()
    End Sub

    Private Sub Incolla_Tutto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Incolla_Tutto.Click
        fnIncolla()
    End Sub

    ''' <summary>
    ''' Saves RTB as RTF when the chosen name ends exactly in ".rtf" (the comparison is
    ''' case-sensitive) and as plain text otherwise; any error during the save shows a single
    ''' generic message.
    ''' </summary>
    Private Sub SalvaDocumento()
        Dim WordSaveFileDialog As New SaveFileDialog()

        WordSaveFileDialog.Filter = "RTF files (*.rtf)|*.rtf|txt files (*.txt)|*.txt"
        WordSaveFileDialog.FilterIndex = 1
        WordSaveFileDialog.InitialDirectory = TrovaCartellaDOC()
        WordSaveFileDialog.RestoreDirectory = True

        If WordSaveFileDialog.ShowDialog() = DialogResult.OK Then

            Dim Filetosave As String = WordSaveFileDialog.FileName

            Try

                If System.IO.Path.GetExtension(Filetosave) = ".rtf" Then

                    RTB.SaveFile(Filetosave, RichTextBoxStreamType.RichText)
                Else
                    RTB.SaveFile(Filetosave, RichTextBoxStreamType.PlainText)
                End If
                Dim ic As Integer = InStrRev(Filetosave, "\")


            Catch ex As Exception
                MsgBox("Errore nel salvataggio del file", MsgBoxStyle.Critical)

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Speaks the selection, or, when nothing is selected, everything from the caret to the end.
    ''' Mid is 1-based while SelectionStart is 0-based, hence zeppa + 1: for text "abcdef" with the
    ''' caret at 2 it reads "cdef". The original selection is set again after ConEco only if there
    ''' was one.
    ''' </summary>
    Sub Leggi()

        FermaVoce()

        If RTB.Text = "" Then
            Segnala("Non c'è nulla da leggere")
            Exit Sub
        End If

        Dim ParteDaLeggere As String = ""
        zeppa = RTB.SelectionStart
        inizio = RTB.SelectionStart
        lungh = Len(RTB.SelectedText)

        If RTB.SelectedText <> "" Then
            ParteDaLeggere = RTB.SelectedText

        Else

            ParteDaLeggere = Mid(RTB.Text, zeppa + 1, Len(RTB.Text) - zeppa)

        End If

        If ParteDaLeggere <> "" Then

            ConEco(RTB, ParteDaLeggere, -1)
            If lungh <> 0 Then
                RTB.SelectionStart = inizio
                RTB.SelectionLength = lungh
            End If


        End If


    End Sub


    Private Sub btnMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenu.Click
        frmMenu.Show()
        Me.Close()
    End Sub


    ''' <summary>
    ''' Restores the normal layout before ScegliEsercizio(Me) moves on.
    ''' </summary>
    Private Sub pbProsegui_Click(sender As System.Object, e As System.EventArgs) Handles pbProsegui.Click
        richiudi()
        ScegliEsercizio(Me)

    End Sub

    ''' <summary>
    ''' Both boxes scroll together so the student's text and the solution stay side by side line for
    ''' line; both mouse-wheel handlers do the same.
    ''' </summary>
    Private Sub btnGiu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGiu.Click
        ScrollDown(RTB.Handle)
        ScrollDown(RTB2.Handle)
    End Sub

    Private Sub btnSu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSu.Click
        ScrollUp(RTB.Handle)
        ScrollUp(RTB2.Handle)
    End Sub


    ''' <summary>
    ''' Opens the side-by-side view. Controls and RTB2 are placed at offsets from MezzaLarg, so they
    ''' follow whichever size mode Allarga or Restringi set last: in normal size RTB2 starts 490
    ''' pixels right of RTB and is 450 wide. RTB's scrollbar is hidden until richiudi forces it
    ''' back.
    ''' </summary>
    Private Sub MostraCorretto() 'ridimensiona il form per permettere la visualizzazione del testo corretto
        'ridimensiona form
        btnControlla.Visible = False
        btnSu.Left = MezzaLarg + 15
        btnGiu.Left = MezzaLarg + 15
        btnRichiudi.Left = MezzaLarg + 15
        RTB2.Left = RTB.Left + MezzaLarg + 40
        RTB2.Width = MezzaLarg
        RTB2.SelectionStart = 0
        RTB2.SelectionLength = 0
        RTB2.ScrollToCaret()
        RTB.ScrollBars = RichTextBoxScrollBars.None

    End Sub

    ''' <summary>
    ''' Opens the check view: the border is fixed and RTB is narrowed to MezzaLarg − 20. Types 11
    ''' and 111 are graded by Controlla. Every other type is recorded as solved on this attempt and
    ''' the solution is shown beside the text, with no comparison.
    ''' </summary>
    Private Sub btnControlla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnControlla.Click

        If M1cliccato = True And TipEs <> 11 Then
            Segnala("Non devi controllare dopo aver preparato la struttura per la mappa.")
            Exit Sub
        End If

        If (TipEs = 11 Or TipEs = 111) And InStr(RTB.Text, "--->") = 0 Then
            Segnala("ATTENZIONE! Prima di controllare devi aver fatto l'esercizio.")
            Exit Sub
        End If

        Segnala("Ricorda di chiudere questa finestra prima di proseguire.")

        tentativi = tentativi + 1

        btnControlla.Visible = False

        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        RTB.Width = MezzaLarg - 20

        If TipEs = 11 Or TipEs = 111 Then
            Controlla()
        Else

            ' In the progress string, the character at position NumEsercizio is the attempt letter
            ' (first try "A", second "B"), and position 22 holds the exercise number as a letter,
            ' e.g. exercise 3 gives "C".
            Mid(OB(Obiett), NumEsercizio, 1) = Chr(64 + tentativi)
            'memorizzo in quale tipologia questo verrà risolto (nella stessa posizione di questo cd)
            Mid(OB(Obiett), 22, 1) = Chr(64 + NumEsercizio)

            SalvaUtente(NomeAlunno, Classe)
            MostraCorretto()
        End If

    End Sub

    ''' <summary>
    ''' Grades an indent exercise by comparing RTB line by line with the reference in RTB2, ignoring
    ''' case and leading or trailing spaces, so every "---&gt;" must match exactly. Lines beyond the
    ''' end of the reference are not compared. RTB and the arrow button stay disabled until richiudi
    ''' re-enables them.
    ''' </summary>
    Public Sub Controlla()
        pbAllarga.Visible = False
        pbRestringi.Visible = False
        RTB.Enabled = False
        btnFreccia.Enabled = False
        Dim righ1() As String = Split(RTB.Text, vbLf)
        Dim righ2() As String = Split(RTB2.Text, vbLf)
        Dim righ3() As String = Split(SecondoTesto, vbLf)

        Dim corr As Boolean = True
        Dim r As Integer = 0

        For r = 0 To UBound(righ2)


            Try
                righ3(r) = righ3(r).Replace(vbCr, "")
            Catch ex As Exception
            End Try
            ' A solution line missing from the student's outline makes it wrong.
            Try
                If UCase(Trim(righ1(r))) <> UCase(Trim(righ2(r))) Then
                    corr = False
                End If
            Catch ex As Exception
                corr = False
            End Try

        Next
        ' On a correct answer the uppercase attempt letter is stored as in btnControlla. M2 is
        ' enabled only if a path for the mapping program is found.
        If corr = True Then
            Mid(OB(Obiett), NumEsercizio, 1) = Chr(64 + tentativi)

            'memorizzo in quale tipologia questo verrà risolto (nella stessa posizione di questo cd)
            Mid(OB(Obiett), 22, 1) = Chr(64 + NumEsercizio)

            SenzaEco("Bene")
            SenzaEco("Ora puoi premere emme 2 per visualizzare la mappa")
            MsgBox("Ora puoi premere M2 per visualizzare la mappa")
            If MindMaple() <> "" Then
                btnM2.Enabled = True
            Else
                Segnala("MindMaple non trovato." & vbNewLine & "Impossibile costruire la mappa.")

            End If



        Else
            ' Past MaxTentativi the solution is revealed and the stored letter is capped at
            ' MaxTentativi + 1 (with MaxTentativi = 3 that is "D"). Below the limit a lowercase
            ' letter marks a failed attempt, e.g. the second try gives "b".
            If tentativi > MaxTentativi Then
                pbProsegui.Visible = True
                btnControlla.Visible = False
                MostraCorretto()
                ' With btnRichiudi hidden the solution view can't be closed, and pbProsegui is the
                ' only way on.
                btnRichiudi.Visible = False
                Mid(OB(Obiett), NumEsercizio, 1) = Chr(64 + MaxTentativi + 1)
                Mid(OB(Obiett), 22, 1) = Chr(64 + NumEsercizio)

                Segnala("Osserva bene il risultato corretto e poi prosegui.")

            Else
                Mid(OB(Obiett), NumEsercizio, 1) = Chr(96 + tentativi)

                Segnala("Ci sono errori")
            End If
        End If

        ' Progress is saved after every graded attempt, right or wrong.
        SalvaUtente(NomeAlunno, Classe)
    End Sub

    Private Sub btnDomande_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDomande.Click
        frmDomande.ShowDialog()
    End Sub

    ''' <summary>
    ''' Adds one indent level to the current line by inserting "---&gt;" at its start, and leaves
    ''' the caret after the marker.
    ''' </summary>
    Private Sub btnFreccia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFreccia.Click
        RTB.Focus()
        RTB.SelectionStart = RTB.GetFirstCharIndexOfCurrentLine()
        Dim posti As Integer
        posti = RTB.SelectionStart
        RTB.SelectionLength = 0
        RTB.SelectedText = "--->"
        RTB.SelectionStart = posti + 4
        RTB.Focus()

    End Sub

    Private Sub RTB_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RTB.MouseWheel

        If e.Delta > 0 Then

            ScrollUp(RTB.Handle)
            ScrollUp(RTB2.Handle)

        ElseIf e.Delta < 0 Then

            ScrollDown(RTB.Handle)
            ScrollDown(RTB2.Handle)
        End If

    End Sub




    Private Sub btnStop_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        FermaVoce()

    End Sub

    Private Sub btnLeggi_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeggi.Click
        Leggi()
    End Sub


    Private Sub btnImmagine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImmagine.Click
        frmImmagine2.ShowDialog()
    End Sub

    Private Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ScegliVoce.ShowDialog()
    End Sub

    Private Sub btnRichiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRichiudi.Click
        richiudi()
    End Sub

    ''' <summary>
    ''' Closes the check view. It restores RTB's width for the current size mode, RTB2's fixed
    ''' width, the scrollbar, and the tools that Controlla disabled. Allarga, pbRestringi, btnM2 and
    ''' pbProsegui call it before changing the layout or moving on.
    ''' </summary>
    Public Sub richiudi()
        btnControlla.Visible = True
        RTB.ScrollBars = RichTextBoxScrollBars.ForcedVertical
        RTB.Width = LargRTB
        RTB2.Width = 380
        pbAllarga.Visible = True
        pbRestringi.Visible = True
        RTB.Enabled = True
        btnFreccia.Enabled = True

    End Sub
    Private Sub RTB2_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RTB2.MouseWheel

        If e.Delta > 0 Then
            ScrollUp(RTB.Handle)
            ScrollUp(RTB2.Handle)
        ElseIf e.Delta < 0 Then
            ScrollDown(RTB.Handle)
            ScrollDown(RTB2.Handle)
        End If

    End Sub

    Private Sub btnSuggerimento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSuggerimento.Click
        MostraSuggerimento()
    End Sub

    Sub LeggiMisure()


    End Sub

    ''' <summary>
    ''' Once the form has been shown, keeps the background form minimised or restored in step with
    ''' this window.
    ''' </summary>
    Private Sub frmMMaple2_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If blnFinito = False Then Exit Sub
        If blnVisualizzaNormale = False And Me.WindowState <> FormWindowState.Maximized Then
            'Rischio di andare in loop
        End If

        If Me.WindowState = FormWindowState.Minimized Then
            sfondo.WindowState = FormWindowState.Minimized

        Else
            sfondo.WindowState = FormWindowState.Normal
        End If


    End Sub

    ''' <summary>
    ''' blnFinito is set before init, so window-state changes made by init already reach the Resize
    ''' handler.
    ''' </summary>
    Private Sub frmMMaple2_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        blnFinito = True
        init()

    End Sub


    ''' <summary>
    ''' Switches to maximised mode. It closes any check view, then sets LargRTB and MezzaLarg to the
    ''' screen-derived values so later check views use the wider halves.
    ''' </summary>
    Sub Allarga()
        richiudi()

        blnVisualizzaNormale = False
        Me.WindowState = FormWindowState.Maximized
        Me.Width = LarMax
        Me.Height = AltMax
        LargRTB = LarMaxRtb

        RTB.Width = LargRTB

        MezzaLarg = MezzaLargRTBmax

    End Sub

    ''' <summary>
    ''' Returns to 1000×750 and the normal width pair. Restringi doesn't close the check view
    ''' itself, so pbRestringi calls richiudi first.
    ''' </summary>
    Sub Restringi()
        blnVisualizzaNormale = True
        Me.WindowState = FormWindowState.Normal
        Me.Width = LarNormale
        Me.Height = AltNormale
        LargRTB = LargNormaleRTB
        RTB.Width = LargRTB

        MezzaLarg = MezzaLargRtbNormale
    End Sub


    Public Const WM_NCLBUTTONDBLCLK As Int32 = &HA3

    ''' <summary>
    ''' Swallows double-clicks on the non-client area, so the title bar can't toggle maximise and
    ''' size changes stay with pbAllarga and pbRestringi. WM_HOTKEY carries the id passed to
    ''' RegisterHotKey in WParam, so the cases 40000–40003 must match RegistraTasti.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        'Stoppa il doppio click sulla barra del form
        If m.Msg = WM_NCLBUTTONDBLCLK Then
            Return
        End If

        If m.Msg = &H312 Then 'WM_HOTKEY = 0x312
            Select Case m.WParam.ToInt32
                Case 40000 '++++++++LEGGI
                    Leggi()

                Case 40001 '++++++STOP
                    FermaVoce()

                Case 40002 '<---- FRECCIA SU
                    AumentaVelocita()

                Case 40003 '<---- FRECCIA GIU
                    DiminuisciVelocita()


            End Select
        End If
        MyBase.WndProc(m)
    End Sub

    Private Sub RegistraTasti()

        ' Modifier 2 is MOD_CONTROL. These ids are the ones WndProc dispatches on and
        ' DeRegistraTasti releases.
        RegisterHotKey(Me.Handle, 40000, 2, Asc("A"))   'LEGGI      Ctrl A
        RegisterHotKey(Me.Handle, 40001, 2, Asc("S"))   'STOP       Ctrl S
        RegisterHotKey(Me.Handle, 40002, 2, Keys.Up)    'SU         Ctrl Freccia su
        RegisterHotKey(Me.Handle, 40003, 2, Keys.Down)  'GIU        Ctrl Freccia giu
        blnTastiRegistrati = True ' Sono registrati
    End Sub

    Private Sub DeRegistraTasti()

        UnregisterHotKey(Me.Handle, 40000)
        UnregisterHotKey(Me.Handle, 40001)
        UnregisterHotKey(Me.Handle, 40002)
        UnregisterHotKey(Me.Handle, 40003)
        blnTastiRegistrati = False ' Non sono piu` registrati NO HOT KEY
    End Sub

    Private Sub btnTutorial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTutorial.Click
        MostraVideo()
    End Sub

    Private Sub btnConsegna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConsegna.Click
        frmConsegna.ShowDialog()
    End Sub


    Private Sub pbAllarga_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbAllarga.Click
        ' Also stores the choice in blnSchermoIntero, so init applies it again for the next
        ' exercise.
        blnSchermoIntero = True
        blnVisualizzaNormale = False
        Allarga()

    End Sub

    Private Sub pbRestringi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbRestringi.Click
        blnSchermoIntero = False
        blnVisualizzaNormale = True
        richiudi()
        Restringi()

    End Sub


    ''' <summary>
    ''' Removes one indent level: it selects the first four characters of the current line and
    ''' deletes them only if they are the "---&gt;" marker.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        RTB.Focus()
        RTB.SelectionStart = RTB.GetFirstCharIndexOfCurrentLine()
        RTB.SelectionLength = 4
        If RTB.SelectedText = "--->" Then
            RTB.SelectedText = ""
        Else
            RTB.SelectionLength = 0
        End If

    End Sub


    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        frmConsegna.ShowDialog()
    End Sub

    Private Sub TbtnZoom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbtnZoom.Click
        ' Zoom moves in steps of 0.1 between about 0.2 and 5. RTB2 and the shared FattoreZoom
        ' follow RTB, so both panes stay at the same scale.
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

    Private Sub RTB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RTB.TextChanged

    End Sub
End Class

Imports System.Drawing.Printing
Imports System.IO
Imports System.IO.Path

''' <summary>
''' This is the text revision exercise. The type in the last element of T1 decides the task. Type 0:
''' correct all errors, compared with T1(3). Type 1: type a count compared with T1(3). Type 2:
''' replace T1(3) with T1(4) everywhere. Type 3: one unmarked error given as "wrong|right" in T1(4).
''' Type 4: type Val(T1(3)) plus the number of items in T1(4). Type 5: several "wrong|right" pairs
''' from T1(4) onward.
''' </summary>
Public Class frmEsercizioTipoRV

    Dim altezza As Integer = basVisualizza.AltezzaCaption() + 25
    Dim tentativi As Integer = 0
    Dim TipoEs As Integer = 0  'il tipo dell'esercizio
    ''' <summary>
    ''' In type 2 it holds how often T1(3) occurs in the original text.
    ''' </summary>
    Dim Occorrenze As Integer = 0   'nel tipo 1 serve per mantenere il numero delle ricorrenze, nel tipo 4 il totale degli errori
    Dim ParolaSbagliata As String = ""   'nel tipo 3, la parola sbagliata
    Dim Parolagiusta As String = ""  'nel tipo 3, la parola giusta
    Dim PaSba() As String
    Dim PaGiu() As String
    Dim NumeroSbagliate As Integer = 0   'nel tipo 4, mantiene le parole sbagliate come variante giusta

    Dim blnCercatoErrori As Boolean = False
    '----------------QUELLE PER IL CORRETTORE  -----------
    Dim txtCorretto As String = ""
    Dim blnEvidenziato As Boolean = False   'per alternare l'evidenziatura
    Dim lines1() As String
    Dim lines2() As String
    Dim blnTrovaNuovo As Boolean
    Dim blnMostaErrori As Boolean = False
    Dim NErrori As Integer = 0
    Const MassSuggerimenti As Integer = 20          'Numero massimo di suggerimenti ammessi per ogni parola
    Const MaxErrori As Integer = 200                'Numero massimo di errori ammessi nel testo
    ''' <summary>
    ''' Slots 0 to MaxErrori are declared, but errors use slots 1 to NErrori.
    ''' </summary>
    Dim lemma(MaxErrori) As String
    Dim errata(MaxErrori) As String
    Dim NumSuggerimenti(MaxErrori) As Integer
    Dim Suggerimenti(MaxErrori, MassSuggerimenti) As String
    Dim blnInterrompi As Boolean = False            'Predisposto per interrompere la correzione (usata a cura di TrovaErrori__)
    ''' <summary>
    ''' These keep the last replacement for a single-step undo.
    ''' </summary>
    Dim UltimaSostituita As String = ""
    Dim UltimaSostituente As String = ""
    Dim UltimaPosizione As Integer = 0
    Dim blnTastiRegistrati As Boolean = False

    Private Sub frmEsercizioTipoRV_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The hot keys belong to this window's handle and must be released before the window goes.
        DeRegistraTasti()
        FermaVoce()
    End Sub
    '--------------tasti---------------
    Private Sub frmEsercizio_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Modifiers = Keys.Alt Then      'si è premuto ALT
            If e.KeyCode = Keys.Right Then
                s2()
                ScegliEsercizio(Me)
            ElseIf e.KeyCode = Keys.Left Then
                NumEsercizio = NumEsercizio - 2
                ScegliEsercizio(Me)
            End If
        End If
    End Sub

    '--------------------------------------------
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Icon = frmPW.Icon   'icona della finestra

        RTB.Font = FontPredefinito   'gestione impostazioni schema

        Me.BackColor = ColoreSfondo
        panErrori.BackColor = ColoreSfondo
        tbTipo1.BackColor = ColoreBarre
        pnComandi.BackColor = ColoreBarre
        lbTipologia.ForeColor = ColoreScritte
        ToolStripLabel2.ForeColor = ColoreScritte
        Me.Text = My.Application.Info.Title
        ' Outside the IDE key preview is off, so the Alt+arrow handler only sees keys when the
        ' form itself has focus.
        If InIDE() Then
            KeyPreview = True
        Else
            KeyPreview = False
        End If
        RegistraTasti()
        basDiz.ScegliLingua()
        ' Each exercise has one letter in OB(Obiett): Chr(64 + n) after success and Chr(96 + n)
        ' while attempts go on. Subtracting 64, and 32 more for lower case, recovers n either way:
        ' "B" is 66 - 64 = 2 and "b" is 98 - 64 - 32 = 2. The attempt count therefore resumes
        ' where it was left.
        tentativi = Asc(Mid(OB(Obiett), NumEsercizio)) - 64
        If tentativi > 32 Then tentativi = tentativi - 32
        Init()
    End Sub

    Public Sub Init()
        ' This caps how many of the stored suggestions are listed.
        basDiz.MaxSuggerimenti = 10
        basDiz.NumErrori = 0    'numero delle differenze tra il campione e quello dell'utente
        pbProsegui.Visible = False
        btnControlla.Visible = True
        lbTipologia.Text = Obiettivo(Obiett)
        txtTrova.Text = ""
        lblTrovati.Text = "ERRORI TROVATI"
        lbErrate.Items.Clear()
        lbSuggerimenti.Items.Clear()
        txtRisposta.Text = ""
        If blnSchermoIntero = True Then
            Me.WindowState = FormWindowState.Maximized
        Else
            Me.WindowState = FormWindowState.Normal
        End If
        RiempiSchema()
    End Sub

    Public Sub Leggi()
        FermaVoce()
        If RTB.Text = "" Then
            SenzaEco("Non c'è nulla da leggere")
            Exit Sub
        End If

        Dim stringa As String = ""

        zeppa = RTB.SelectionStart
        inizio = RTB.SelectionStart
        lungh = Len(RTB.SelectedText)

        If RTB.SelectedText <> "" Then      'se c'è una selezione di testo
            stringa = RTB.SelectedText
        Else
            ' Mid is 1-based, so zeppa + 1 starts at the caret. With the caret at 5 in a
            ' 12-character text, characters 6 to 12 are read.
            stringa = Mid(RTB.Text, zeppa + 1, Len(RTB.Text) - zeppa) 'se non ci sono selezioni
        End If
        If stringa <> "" Then
            ConEco(RTB, stringa, -1)
            If lungh <> 0 Then  'ripristina la selezione iniziale
                RTB.SelectionStart = inizio
                RTB.SelectionLength = lungh
            End If
        End If
    End Sub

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

    '---------------bottoni comuni-------------
    Private Sub cmdApriDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdApriDocumento.Click
        Dim MsgSt As String = "Per gli esercizi questo pulsante non ha alcuna funzione."
        SenzaEco(MsgSt)
        MsgBox(MsgSt, vbInformation)
        FermaVoce()
    End Sub

    Private Sub btnSostituisci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSostituisci.Click
        If lbSuggerimenti.SelectedIndex > -1 Then CorreggiParola()
    End Sub

    Private Sub btnIgnora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIgnora.Click
        TogliOnda()
        TogliErrata()
    End Sub

    Private Sub cmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStop.Click
        FermaVoce()
    End Sub

    '--------------------------ESERCIZIO CORRENTE-------------------------

    Public Sub RiempiSchema()
        blnCercatoErrori = False
        ScegliSuggerimento()
        txtRisposta.Clear()
        ApriTipo13(esercizio)
        MettiNumero(NumEsercizio)   'reinserisce il numero
        NumeroSbagliate = 0
        NumeroNonSegnalate = 0
        ParolaSbagliata = ""
        Parolagiusta = ""
        ' The last element of T1 holds the exercise type. T1(1) is the instruction text, T1(2) the
        ' exercise text, and T1(3) and T1(4) depend on the type.
        TipoEs = T1(UBound(T1))     'ultimo elemento contiene il tipo se è maggiore di 0
        Dim Y As Integer = 0
        Dim Z As Integer

        If TipoEs = 1 Or TipoEs = 4 Then     'se il campo Risposta deve essere visibile
            Label1.Visible = True
            txtRisposta.Visible = True
        Else
            Label1.Visible = False
            txtRisposta.Visible = False
        End If

        btnTrovaErrori.Enabled = True
        If TipoEs = 2 Or TipoEs = 4 Then        'nel tipo 2 e tipo 4 non si può usare il correttore
            btnCorreggiErrori.Enabled = False
        Else
            btnCorreggiErrori.Enabled = True
        End If

        If TipoEs = 3 Then      'cerca la parola errata e quella giusta
            ' T1(4) holds "wrong|right", and afterwards keeps only the wrong word. Without a "|",
            ' both words stay empty.
            Y = InStr(T1(4), "|")
            If Y <> 0 Then
                NumeroSbagliate = 1
                ParolaSbagliata = Mid(T1(4), 1, Y - 1)
                Parolagiusta = Mid(T1(4), Y + 1)
                T1(4) = ParolaSbagliata
            End If
        End If

        If TipoEs = 4 Then      'crea un array di parole da segnalare
            ' Example: T1(3) = "2" and T1(4) = "a|b|c" give three items and Occorrenze 5. An empty
            ' T1(4) still splits into one empty item.
            PaSba = T1(4).Split("|")    'crea un array con segnalati e non segnalati
            NumeroSbagliate = PaSba.Count   'saranno PaSba().Count - 1
            Occorrenze = Val(T1(3)) + NumeroSbagliate       'parole sbagliate e correzioni da segnalare
            PreparaNonSegnalati()
        End If

        If TipoEs = 5 Then      'crea due array con le parole corrette e quelle errate
            ' The pairs sit from T1(4) up to the element before the type. With UBound(T1) = 7
            ' there are 3 pairs, in T1(4), T1(5) and T1(6). An item without "|" leaves its slots
            ' unset.
            NumeroSbagliate = UBound(T1) - 4
            ReDim PaGiu(NumeroSbagliate)
            ReDim PaSba(NumeroSbagliate)
            For Y = 1 To NumeroSbagliate
                Z = InStr(T1(3 + Y), "|")
                If Z <> 0 Then
                    PaSba(Y) = Mid(T1(3 + Y), 1, Z - 1)
                    PaGiu(Y) = Mid(T1(3 + Y), Z + 1)
                    T1(3 + Y) = PaSba(Y)
                End If
            Next
        End If

        NumeroNonSegnalate = NumeroSbagliate
        MettiNumero(NumEsercizio)
        RTB.Text = T1(2)
        ' Selecting everything clears the highlights left by an earlier check before the selection
        ' collapses.
        RTB.SelectAll()
        RTB.Font = FontPredefinito
        RTB.SelectionBackColor = Color.White
        RTB.SelectionLength = 0
        If TipoEs = 2 Then
            Occorrenze = basDiz.ContaOccorrenze(T1(2), T1(3))      'per il tipo 2 va bene contarle in questo modo
            ' txtCorretto is the reference text for ParolePiuMeno and ControllaSostituzioni.
            ' String.Replace changes every occurrence, including those inside longer words.
            txtCorretto = RTB.Text.Replace(T1(3), T1(4))
        End If
    End Sub
    Public Sub PreparaNonSegnalati()
        PaSba = T1(4).Split("|")        'crea un array con segnalati e non segnalati
        NumeroSbagliate = PaSba.Count   'saranno PaSba().Count - 1
    End Sub

    Public Sub MettiNumero(ByVal n As Integer)
        Azzera()
        Dim C As CheckBox
        Dim conta As Integer = 0
        For Each C In tbTipo1.Controls.OfType(Of System.Windows.Forms.CheckBox)
            conta = conta + 1
            If conta <= n Then
                C.Checked = True
            End If
        Next
        ' Only the box for n shows its number; an n outside 1 to 20 leaves every label empty.
        Select Case n  'segnala il numero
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

    '-----------------program_________________
    '-----------------------
    Public Function sistemato(ByVal t As String) As String
        ' Spaces before punctuation are removed first and a single space is then added after each
        ' mark, so "Ciao ,mondo !" becomes "Ciao, mondo! ". Runs of up to four spaces end as one.
        ' A line break becomes a space, so the words on either side of one stay apart.
        t = t.Replace(" .", ".")
        t = t.Replace(" ?", "?")
        t = t.Replace(" !", "!")
        t = t.Replace(" ,", ",")
        '----------
        t = t.Replace(" ;", ";")
        t = t.Replace(" :", ":")

        t = t.Replace(".", ". ")
        t = t.Replace("?", "? ")
        t = t.Replace("!", "! ")
        t = t.Replace(",", ", ")
        t = t.Replace(";", "; ")
        t = t.Replace(":", ": ")
        t = t.Replace("   ", " ")
        t = t.Replace("  ", " ")
        t = t.Replace(Chr(10), " ")
        t = t.Replace(Chr(13), "")
        Return t
    End Function

    '-----------------program_________________
    '-----------------------
    Public Function confronta_old(ByRef s1 As String, s2 As String) As Integer
        'A causa di parse e stacco tra virgole e punti, questo codice non andrà mai bene
        Dim pos(,) As Integer   'n_word
        Dim lung As Integer
        Dim L As Integer = 0
        Dim y As Integer = 0
        Dim i As Integer
        Dim U As Integer            'ultimo elemento dell'array
        s1 = s1.Replace("'", "ç")   'senza questa sostituzione le apostrofazioni vengono considerate come blanks
        s2 = s2.Replace("'", "ç")
        Dim lines1 As String() = System.Text.RegularExpressions.Regex.Split(s1, "\W+")
        Dim lines2 As String() = System.Text.RegularExpressions.Regex.Split(s2, "\W+")
        lines1 = SistemaArray(lines1)
        lines2 = SistemaArray(lines2)
        U = UBound(lines1)
        ReDim pos(1, U)
        L = 0
        i = 0
        ' This returns -1 when the texts split into different word counts, and Controlla treats -1
        ' like a positive count.
        If UBound(lines1) <> UBound(lines2) Then Return -1
        pos(0, 0) = InStr(RTB.Text, lines1(0))
        pos(1, 0) = Len(lines1(0))
        For i = 1 To U      ' array delle posizioni della stringa testo fatto su i blanks
            pos(0, i) = InStr(pos(0, i - 1) + 1, RTB.Text, lines1(i)) - 1
            pos(1, i) = Len(lines1(i))
        Next
        For i = 0 To U
            If TipoEs = 3 Then
                If lines2(i) = ParolaSbagliata Then Continue For
            End If

            If lines1(i) <> lines2(i) Then    'se ci sono differenze
                RTB.SelectionStart = pos(0, i)             'identifica l'errore
                RTB.SelectionLength = pos(1, i)
                RTB.SelectionBackColor = Color.Yellow
                L = L + 1
            End If
        Next
        RTB.SelectionStart = 0             'identifica l'errore
        RTB.SelectionLength = 0
        '---------------
        Return L
    End Function
    '--------------------------------------------------------
    Public Function confronta(ByVal s1 As String, ByVal s2 As String) As Integer
        Dim y As Integer = 0
        Dim pos(,) As Integer   'n_word
        Dim lung As Integer
        Dim L As Integer = 0
        Dim i As Integer
        Dim U As Integer            'ultimo elemento dell'array

        y = 0
        ' Mid$ used as a statement overwrites one character in place. s1 and s2 are ByVal, so the
        ' caller's text is unchanged.
        y = InStr(ParolaSbagliata, "'")
        If y > 0 Then
            y = y + InStr(s1, ParolaSbagliata) - 1
            Mid$(s2, y, 1) = "ñ"
        End If

        y = InStr(Parolagiusta, "'")    'non serve a niente... ma lo facevo per i MsgBox
        If y > 0 Then
            y = y + InStr(s2, Parolagiusta) - 1
            Mid$(s1, y, 1) = "ñ"
        End If

        s1 = s1.Replace("'", "ç")   'senza questa sostituzione le apostrofazioni vengono considerate come blanks
        s2 = s2.Replace("'", "ç")

        Dim lines1 As String() = System.Text.RegularExpressions.Regex.Split(s1, "\W+")
        Dim lines2 As String() = System.Text.RegularExpressions.Regex.Split(s2, "\W+")
        ' SistemaArray restores the apostrophes and turns ñ into a space only after the split, so
        ' neither breaks a token.
        lines1 = SistemaArray(lines1)
        lines2 = SistemaArray(lines2)
        U = Math.Max(UBound(lines1), UBound(lines2))
        ReDim Preserve lines1(U) 'le parole mancanti alla fine del testo dell'alunno contano come differenze
        If UBound(lines2) < U Then ReDim Preserve lines2(U) 'le parole in più del testo dell'alunno contano come differenze
        ReDim pos(1, U)
        L = 0

        pos(0, 0) = InStr(RTB.Text, lines1(0))
        pos(1, 0) = Len(lines1(0))
        ' Each search starts after the previous hit, so a repeated word maps to successive
        ' occurrences. When an earlier word was not found its entry is -1 and the next start is 0.
        ' InStr raises an error for a start below 1, and the Catch reports it.
        For i = 1 To U      ' array delle posizioni della stringa testo fatto su i blanks
            Try
                pos(0, i) = InStr(pos(0, i - 1) + 1, RTB.Text, lines1(i)) - 1
            Catch ex As Exception
                MsgBox(lines1(i))
            End Try
            pos(1, i) = Len(lines1(i))
        Next

        ' Regex.Split leaves an empty last element when the text ends in punctuation, as text from
        ' sistemato does. The loop stops before that element.
        For i = 0 To U - 1      'il terzo caso
            If TipoEs = 3 Then  'si ragiona solo sulla parola obiettivo
                If lines1(i) = ParolaSbagliata Then
                    RTB.SelectionStart = pos(0, i)             'identifica l'errore
                    RTB.SelectionLength = pos(1, i)
                    ColoraSfondo(RTB, Color.Yellow)
                End If
            ElseIf TipoEs = 5 Or TipoEs = 0 Then
                ' y restarts from i on each pass, so each word is compared with the word at the
                ' same index in lines2.
                y = i

                If lines1(i) <> lines2(y) Then    'se ci sono differenze
                    L = L + 1
                    If i < U - 1 And y < U - 1 Then       'non è l'ultimo word
                        If lines1(i + 1) = lines2(y + 1) Then     'se la prossima è ok
                            y = y + 1                'slitta in avanti
                        ElseIf i < U - 2 And y < U - 2 Then   'è il penultimo
                            Try
                                If lines1(i + 2) = lines2(y) Then     'ci sono due differenze
                                    y = y - 1
                                ElseIf lines1(i) = lines2(y + 1) Then     'manca una parola
                                    y = y + 2
                                Else
                                    y = y + 1
                                End If
                            Catch ex As Exception   'se lines2(U) non c'è
                                y = y + 1
                            End Try
                        End If
                    End If
                    Try
                        RTB.SelectionStart = pos(0, i)             'identifica l'errore
                        RTB.SelectionLength = pos(1, i)
                        ColoraSfondo(RTB, Color.Yellow)
                    Catch ex As Exception

                    End Try
                Else
                    y = y + 1
                End If
            End If
        Next
        RTB.SelectionStart = 0             'identifica l'errore
        RTB.SelectionLength = 0
        '---------------
        Return L
    End Function
    '------------------------------------------
    Public Function SistemaArray(ByVal s() As String) As String()
        ' The array is changed in place and also returned.
        For i = 0 To UBound(s)
            s(i) = s(i).Replace("ç", "'")   'a questo punto è possibile ripristinare l'apostrofo
            s(i) = s(i).Replace("ñ", " ")
        Next
        Return s
    End Function

    Function vocale(ByVal s As String) As Boolean
        ' String.Contains is True for an empty string and for any run such as "ei", so vocale("")
        ' returns True.
        If "aeiouAEIOU".Contains(s) Then Return True
        Return False
    End Function

    Public Sub PulisciSfondo()
        RTB.SelectAll()
        ColoraSfondo(RTB, Color.White)
        RTB.BackColor = Color.White
        RTB.SelectionLength = 0
    End Sub
    '-------------mostra la differenza tra le parole
    Public Function ParolePiuMeno() As Integer
        '------------inizio calcolo della differenza tra parole
        Dim differenza As Integer = 0
        lines1 = System.Text.RegularExpressions.Regex.Split(txtCorretto, "\W+")     '"\W+" Separa solo dati costituiti da una o più parole
        lines2 = System.Text.RegularExpressions.Regex.Split(RTB.Text, "\W+")
        ' Example: 10 words in the reference and 12 in the pupil's text give 2 and the "2 parole
        ' in più" message.
        differenza = lines2.Count - lines1.Count   'se > 0 ci sono più parole, < 0 più parole sono state tolte
        If differenza <> 0 Then
            Select Case differenza
                Case < -1
                    Segnala("I tuo testo contiene " + Math.Abs(differenza).ToString + " parole in meno rispetto al testo originale.")
                Case > 1
                    Segnala("I tuo testo contiene " + differenza.ToString + " parole in più rispetto al testo originale.")
                Case -1
                    Segnala("I tuo testo contiene una parola in meno rispetto al testo originale.")
                Case 1
                    Segnala("I tuo testo contiene una parola in più rispetto al testo originale.")
            End Select
        End If
        '------------
        Return differenza
    End Function
    '-----------------program_________________
    '-----------------------
    Public Sub ControllaSostituzioni()
        '-------------------------
        'confronta le modifiche tra la testo corretto dell'utente e quello con le sostituzioni
        '-------------------------
        Dim pos1() As Integer           'pos testo corretto
        Dim pos2() As Integer           'pos testo dell'utente
        Dim i As Integer
        Dim y As Integer = 1          'partenza nel testo corretto
        Dim z As Integer = 1          'partenza nel testo dell'utente
        lines1 = System.Text.RegularExpressions.Regex.Split(txtCorretto, "\W+")     '"\W+" Separa solo dati costituiti da una o più parole
        lines2 = System.Text.RegularExpressions.Regex.Split(RTB.Text, "\W+")
        ' lines1 is indexed with the bounds of lines2, so both texts must split into the same
        ' number of words. btnControlla checks this with ParolePiuMeno before scoring type 2.
        ReDim pos2(lines2.Count - 1)
        ReDim pos1(lines1.Count - 1)
        Dim L As Integer = 0

        For i = 0 To lines2.Count - 1      ' array delle differenze
            ' y and z are 1-based InStr starts, each just past the word found before. pos1 and
            ' pos2 are therefore 1-based too, hence the - 1 when selecting.
            pos2(i) = InStr(y, RTB.Text, lines2(i))    'trova l'indice
            y = pos2(i) + Len(lines2(i))
            pos1(i) = InStr(z, txtCorretto, lines1(i))
            z = pos1(i) + Len(lines1(i))
        Next

        For i = 0 To lines2.Count - 1
            '-------------
            If lines1(i) <> lines2(i) Then      'cerca le differenze
                RTB.SelectionStart = pos2(i) - 1             'evidenzia nel testo definitivo
                RTB.SelectionLength = Len(lines2(i))
                ' LightCoral marks the wrong word still present, Yellow the expected replacement,
                ' and LightBlue any other change.
                If lines2(i) = T1(3) Then       'testo errato
                    ColoraSfondo(RTB, Color.LightCoral)
                ElseIf lines2(i) = T1(4) Then   'testo giusto
                    ColoraSfondo(RTB, Color.Yellow)
                Else
                    ColoraSfondo(RTB, Color.LightBlue)
                End If
                RTB.SelectionLength = 0
            End If
            '-------------
        Next
        OsservaBene()
        ' Setting Text drops all formatting, so the first pass's colours vanish. The second pass
        ' marks the same differences on the reference text, coloured by what the pupil wrote.
        RTB.Text = txtCorretto  'mettilo sempre

        For i = 0 To lines2.Count - 1      'una seconda passata che cerca solo le differenze
            If lines1(i) <> lines2(i) Then      'se ci sono differenze
                RTB.SelectionStart = pos1(i) - 1             'identificale
                RTB.SelectionLength = Len(lines1(i))
                If lines2(i) = T1(3) Then
                    ColoraSfondo(RTB, Color.LightCoral)
                ElseIf lines2(i) = T1(4) Then
                    ColoraSfondo(RTB, Color.Yellow)
                Else
                    ColoraSfondo(RTB, Color.LightBlue)
                End If
                RTB.SelectionLength = 0
            End If
        Next
    End Sub

    ''-----------------program_________________
    Public Sub MostraCorretto()
        Dim title As String = ""
        Dim pos As Integer = 0               'd'appoggio
        Dim L As Integer = 0
        pos = 0                             'd'appoggio

        Select Case TipoEs
            Case 0      'Confronta e mostra le parole in giallo rispetto alla correzione dell'utente
                PulisciSfondo()
                confronta(RTB.Text, T1(3))
                lblTrovati.Text = "ERRORI RIMASTI"

            Case 1      'controlla che le eccezioni non siano tra gli elementi in pausa
                L = 0
                Do      'finchè ci sono occorenze evidenzia

                    ' Each hit is selected (Find does it under Windows, not under Mono), so the
                    ' colour applies to it, and the next search starts one character later.
                    pos = RTB.Find(txtTrova.Text, L, Len(RTB.Text), RichTextBoxFinds.WholeWord)

                    If pos = -1 Then Exit Do
                    L = pos + 1
                    RTB.Select(pos, Len(txtTrova.Text))
                    ColoraSfondo(RTB, Color.Cyan)
                    RTB.SelectionLength = 0
                Loop
                txtRisposta.Text = "Risposta corretta: " + T1(3)


            Case 2
                ControllaSostituzioni()


            Case 3
                PulisciSfondo()
                confronta(RTB.Text, T1(3))  'mostra le parole corrette in giallo

            Case 4
                Dim x As Integer = 0
                txtRisposta.Text = "Risposta: " + Occorrenze.ToString
                If NumeroSbagliate > 0 Then
                    For x = 0 To NumeroSbagliate - 1
                        ' Only the first whole-word hit of each item is coloured.
                        pos = RTB.Find(PaSba(x), 1, Len(RTB.Text), RichTextBoxFinds.WholeWord) 'così evidenzia solo se trova l'intera parola
                        If pos <> -1 Then RTB.Select(pos, Len(PaSba(x)))
                        ColoraSfondo(RTB, Color.Cyan)
                        RTB.SelectionLength = 0
                    Next
                End If

            Case 5
                Dim i As Integer = 0
                PulisciSfondo()
                confronta(RTB.Text, T1(3))
        End Select
    End Sub

    ''-----------------program_________________
    Public Sub Controlla()
        Dim Dif As Integer
        Dim Risposta As String = ""
        ' The attempt is counted even when a branch below returns early.
        tentativi = tentativi + 1
        Dim TestoPulito As String = sistemato(RTB.Text)
        Dif = 0

        Select Case TipoEs
            Case 0      'correzione degli errori
                RTB.Text = TestoPulito
                If NErrori = 0 Then
                    Dif = confronta(TestoPulito, T1(3))
                    If Dif > 0 Or Dif = -1 Then
                        If tentativi < MaxTentativi Then
                            Segnala("Ci sono correzioni errate")
                            ' A lower-case letter stores the attempts so far, so a second wrong
                            ' try writes "b".
                            Mid(OB(Obiett), NumEsercizio, 1) = Chr(96 + tentativi)
                        Else
                            MostraCorretto()
                            OsservaBene()
                        End If
                    Else
                        Bene()
                    End If
                Else
                    Risposta = "Prima di controllare devi ancora correggere "
                    If NErrori = 1 Then
                        Risposta = Risposta + "1 errore"
                    Else
                        Risposta = Risposta + NErrori.ToString + " errori"
                    End If
                    Segnala(Risposta)
                    ' Return skips SalvaUtente at the end of the sub. btnControlla never gets
                    ' here, because it already refuses types 0, 3 and 5 while NErrori > 0.
                    Return
                End If

            Case 1  'un numero compreso
                ' This is an exact string comparison: " 3" or "03" do not match "3". btnControlla
                ' trims only to test for an empty answer.
                If txtRisposta.Text = T1(3) Then
                    Bene()
                ElseIf tentativi < MaxTentativi Then
                    Mid(OB(Obiett), NumEsercizio, 1) = Chr(96 + tentativi)
                    Segnala("Conta con più attenzione")
                Else
                    MostraCorretto()
                    OsservaBene()
                End If
            Case 2  'quante volte appare in un testo una parola e k1+k2
                RTB.Text = TestoPulito
                Dim k1 As Integer = basDiz.ContaOccorrenze(RTB.Text, T1(4))   'conta quante volte appare la parola corretta
                Dim k2 As Integer = basDiz.ContaOccorrenze(RTB.Text, T1(3))   'conta quante volte appare la parola ERRATA
                ' Passing needs as many correct words as there were wrong ones at load, and no
                ' wrong ones left. With 3 wrong occurrences in the original, k1 must be 3 and k2
                ' must be 0.
                If k1 = Occorrenze And k2 = 0 Then
                    Bene()
                ElseIf tentativi < MaxTentativi Then
                    Mid(OB(Obiett), NumEsercizio, 1) = Chr(96 + tentativi)
                    Segnala("Riguarda le sostituzioni!")
                Else
                    ' ControllaSostituzioni, reached through MostraCorretto, already calls
                    ' OsservaBene.
                    MostraCorretto()
                End If
            Case 3      'trova e correggi l'errore
                RTB.Text = TestoPulito
                If NErrori = 0 Then         'se già sono state corrette
                    If InStr(TestoPulito, ParolaSbagliata) Then   'se non ha toccato  quella sbagliata
                        If tentativi < MaxTentativi Then
                            Segnala("Devi correggere anche l'errore non segnalato")
                            Mid(OB(Obiett), NumEsercizio, 1) = Chr(96 + tentativi)
                        Else
                            MostraCorretto()
                            OsservaBene()
                        End If
                    Else
                        ' For type 3, confronta only highlights ParolaSbagliata and counts
                        ' nothing, so Dif is 0 here.
                        Dif = confronta(TestoPulito, T1(3))
                        If Dif > 0 Or Dif = -1 Then
                            If tentativi < MaxTentativi Then
                                Segnala("Ci sono correzioni errate")
                                Mid(OB(Obiett), NumEsercizio, 1) = Chr(96 + tentativi)
                            Else
                                MostraCorretto()
                                OsservaBene()
                            End If
                        Else
                            If InStr(TestoPulito, Parolagiusta) Then
                                Bene()
                            Else
                                If tentativi < MaxTentativi Then
                                    Segnala("Hai trovato l'errore non segnalato, ma non l'hai corretto bene.")
                                    Mid(OB(Obiett), NumEsercizio, 1) = Chr(96 + tentativi)
                                Else
                                    MostraCorretto()
                                    OsservaBene()
                                End If
                            End If
                        End If
                    End If
                Else    'se restano errori da correggere
                    If tentativi < MaxTentativi Then
                        Mid(OB(Obiett), NumEsercizio, 1) = Chr(96 + tentativi)
                        Risposta = "Ancora da correggere: "
                        If NErrori = 1 Then
                            Risposta = Risposta + "1 errore"
                        Else
                            Risposta = Risposta + NErrori.ToString + " errori"
                        End If
                        Segnala(Risposta)
                    Else
                        MostraCorretto()
                        OsservaBene()
                    End If
                End If
            Case 4
                If txtRisposta.Text = Occorrenze.ToString Then
                    Bene()
                ElseIf tentativi < MaxTentativi Then
                    Mid(OB(Obiett), NumEsercizio, 1) = Chr(96 + tentativi)
                    Segnala("Controlla gli errori con più attenzione")
                Else
                    MostraCorretto()
                    OsservaBene()
                End If
            Case 5
                Dim i As Integer
                Dim L As Integer
                Dim U As Integer
                RTB.Text = TestoPulito
                If NErrori = 0 Then         'se già sono state corrette
                    L = 0
                    ' RiempiSchema fills PaSba and PaGiu from index 1; index 0 is unused.
                    For i = 1 To NumeroSbagliate
                        If InStr(TestoPulito, PaSba(i)) <> 0 Then L = L + 1
                    Next
                    If L <> 0 Then
                        If tentativi < MaxTentativi Then
                            Segnala("Devi correggere anche tutti gli errori non segnalati")
                            Mid(OB(Obiett), NumEsercizio, 1) = Chr(96 + tentativi)
                        Else
                            MostraCorretto()
                            OsservaBene()
                        End If
                    Else
                        Dif = confronta(TestoPulito, T1(3))
                        If Dif > 0 Or Dif = -1 Then
                            If tentativi < MaxTentativi Then
                                Segnala("Ci sono correzioni errate")
                                Mid(OB(Obiett), NumEsercizio, 1) = Chr(96 + tentativi)
                            Else
                                MostraCorretto()
                                OsservaBene()
                            End If
                        Else
                            U = 0
                            For i = 1 To NumeroSbagliate      'verifica che si siano corrette tutte
                                If InStr(TestoPulito, PaGiu(i)) <> 0 Then U = U + 1
                            Next
                            If U = NumeroSbagliate Then
                                Bene()
                            Else
                                If tentativi < MaxTentativi Then
                                    Segnala("Hai trovato gli errori non segnalati, ma non li hai corretti bene.")
                                    Mid(OB(Obiett), NumEsercizio, 1) = Chr(96 + tentativi)
                                Else
                                    MostraCorretto()
                                    OsservaBene()
                                End If
                            End If
                        End If
                    End If
                Else    'se restano errori da correggere
                    Risposta = "Prima di controllare devi ancora correggere "
                    If NErrori = 1 Then
                        Risposta = Risposta + "1 errore segnalato"
                    Else
                        Risposta = Risposta + NErrori.ToString + " errori segnalati"
                    End If
                    Segnala(Risposta)
                End If
        End Select
        ' Progress is saved after every checked attempt, whether it succeeded or not.
        SalvaUtente(NomeAlunno, Classe)
    End Sub
    '--------
    Public Sub Bene()
        Sincrono("Bene")
        pbProsegui.Visible = True
        btnControlla.Visible = False
        ' An upper-case letter marks the exercise as reached and records the attempts, so success
        ' on the second attempt writes "B". Slot 22 records the last exercise worked on. The Mid
        ' statement writes in place and cannot lengthen the string, so OB(Obiett) must be at least
        ' 22 characters long.
        Mid(OB(Obiett), NumEsercizio, 1) = Chr(64 + tentativi)     'metti come raggiunto
        Mid(OB(Obiett), 22, 1) = Chr(64 + NumEsercizio)
    End Sub
    '--------------
    Public Sub OsservaBene()
        Dim rispo As String = ""
        Segnala("Osserva bene e poi prosegui")
        ' One letter past the highest attempt count marks the exercise as not reached.
        Mid(OB(Obiett), NumEsercizio, 1) = Chr(64 + MaxTentativi + 1)     'metti come non raggiunto
        Mid(OB(Obiett), 22, 1) = Chr(64 + NumEsercizio)
        pbProsegui.Visible = True
        btnControlla.Visible = False
    End Sub
    '--------------
    Private Sub btnControlla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnControlla.Click
        Dim nonerrorerisposta As String = ""
        Select Case TipoEs
            Case 0, 3, 5
                ' Only btnCorreggiErrori sets blnCercatoErrori, and RiempiSchema clears it.
                If blnCercatoErrori = False Then  'non ha prima cercato gli errori con la matita
                    Segnala("Prima di poter controllare, " + vbCrLf + "devi almeno aver cercato gli errori con la matita rossa.")
                    Return
                End If
                If NErrori > 0 Then  'non ha corretto tutto con il correttore
                    Segnala("Prima di poter controllare, " + vbCrLf + "devi aver corretto gli errori usando il correttore.")
                    Return
                End If
                PulisciSfondo()
                Controlla()
            Case 1, 4   'basta un numero
                If Trim(txtRisposta.Text) = "" Then
                    Segnala("Devi scrivere la risposta nello spazio dedicato.")
                    Exit Sub
                Else
                    Controlla()
                End If
            Case 2      'ha cambiato una parola
                ' A different word count stops the check without counting an attempt, whatever the
                ' pupil answers.
                If ParolePiuMeno() <> 0 Then
                    Dim X As Integer = 0
                    SenzaEco("Vuoi ripristinare il testo?")
                    X = MsgBox("Vuoi ripristinare il testo?", MsgBoxStyle.YesNo)
                    If X = MsgBoxResult.Yes Then
                        RTB.Text = T1(2)
                        Exit Sub
                    Else
                        Segnala("Allora risistema tu il testo." + Chr(13) + Chr(10) + "Se resta così non verrà controllato.")
                        Exit Sub
                    End If
                End If
                Controlla()
        End Select
    End Sub

    Private Sub btnTrovaParola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTrovaParola.Click
        TrovaParola()
    End Sub
    Dim ac As Integer

    Private Sub TrovaParola()
        Dim pos As Integer
        ' ac persists between clicks and goes back to 0 only after the search text changes.
        If blnTrovaNuovo = True Then
            ac = 0
        End If
        blnTrovaNuovo = False
        pos = basDiz.TrovaParolaIntera(RTB, txtTrova.Text, ac)
        If pos = -1 Then
            MsgBox("Fine della ricerca", vbInformation)
            ' After the last hit, the next click searches again from near the top.
            ac = 1
        Else
            ac = pos + 1
            RTB.Focus()
        End If
    End Sub
    Private Sub txtTrova_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTrova.TextChanged
        blnTrovaNuovo = True
    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click, ToolStripButton2.Click, CTutte.Click
        ' 5 or 10 as the button reads; Tutti lists every suggestion stored.
        basDiz.MaxSuggerimenti = If(sender Is CTutte, MassSuggerimenti, CInt(sender.Text))
        SelezionaErrata(lbErrate.SelectedIndex)
    End Sub
    Private Sub pbProsegui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbProsegui.Click
        ScegliEsercizio(Me)
    End Sub
    '-----------------------------------------------------------------------------------------
    '---Gestione CORRETTORE
    Public Sub IgnoraTutto()   'legge tutte le parole nel testo e annulla le eventuali onde
        Dim c As Integer        'contatore del primo carattere della parola
        Dim myUnderline As New Underline(RTB)   'crea un istanza di underline per verificare che ci siano onde
        Dim st As String        'stringa di appoggio
        Dim s As String         'stringa elemento dell'array
        st = RTB.Text
        Dim separatori As String = " ,.:!?()" + Chr(34)
        Dim delimitatori As Char() = separatori.ToCharArray()
        Dim stringhe As String() = basApiLeggiXme.SeparaParole(st)

        c = 0           'inizializza sempre a 0
        For Each s In stringhe
            ' TrovaParolaIntera selects the hit, so the underline test reads that word and the next search
            ' starts just after it.
            basDiz.TrovaParolaIntera(RTB, s, c)
            c = RTB.SelectionStart + RTB.SelectionLength        'prepara la posizione per la prossima ricerca
            If myUnderline.SelectionUnderlineStyle = Underline.UnderlineStyle.Wave Then TogliOnda()
        Next
        RTB.SelectionStart = 0
        RTB.SelectionLength = 0
    End Sub

    Public Sub MettiOnda()
        Dim myUnderline As New Underline(RTB)
        Try
            ' RichTextBox.SelectionFont is Nothing when the selection mixes fonts. The exception
            ' is swallowed, and the line after the Try still sets the wave.
            If RTB.SelectionFont.Underline = False Then
                ' The colour records the earlier state for TogliOnda: a red wave goes back to no
                ' underline, a magenta one to the plain underline the word already had.
                myUnderline.SelectionUnderlineStyle = Underline.UnderlineStyle.Wave
                myUnderline.SelectionUnderlineColor = Underline.UnderlineColor.Red
            Else
                myUnderline.SelectionUnderlineStyle = Underline.UnderlineStyle.Wave
                myUnderline.SelectionUnderlineColor = Underline.UnderlineColor.Magenta
            End If
        Catch ex As Exception

        End Try
        myUnderline.SelectionUnderlineStyle = Underline.UnderlineStyle.Wave
    End Sub

    Public Sub TogliOnda()
        Dim myUnderline As New Underline(RTB)
        If myUnderline.SelectionUnderlineStyle = Underline.UnderlineStyle.Wave Then
            ' This mirrors MettiOnda: any wave that is not red becomes a black single underline.
            If myUnderline.SelectionUnderlineColor = Underline.UnderlineColor.Red Then
                myUnderline.SelectionUnderlineStyle = Underline.UnderlineStyle.None
            Else
                myUnderline.SelectionUnderlineStyle = Underline.UnderlineStyle.Normal
                myUnderline.SelectionUnderlineColor = Underline.UnderlineColor.Black
            End If
        End If
    End Sub

    Private Sub btnTrovaErrori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTrovaErrori.Click
        If RTB.TextLength = 0 Then Exit Sub
        ' Old waves are cleared only while the error panel is shown. This path marks words but
        ' fills no lists and does not set blnCercatoErrori.
        If panErrori.Visible Then
            blnMostaErrori = False
            IgnoraTutto()
        End If
        lbErrate.Items.Clear()
        lbSuggerimenti.Items.Clear()
        lblTrovati.Text = "ERRORI TROVATI"
        SegnaErrori()
    End Sub

    Private Sub btnCorreggiErrori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCorreggiErrori.Click
        CorreggiErrori()
        blnCercatoErrori = True
    End Sub

    Private Sub CorreggiErrori()
        If RTB.TextLength = 0 Then Exit Sub
        IgnoraTutto()

        blnMostaErrori = True
        panErrori.Visible = True
        AdattaRTB()
        lblTrovati.Text = "ERRORI TROVATI"
        ' Refresh paints the waiting message before the spell check blocks the window.
        lblTrovati.Text = "ATTENDERE..."
        Me.Refresh()
        Ortografia()
    End Sub

    Public Sub SegnaErrori()
        Dim i As Integer
        Dim c As Integer = 0
        Me.Cursor = Cursors.WaitCursor
        lbErrate.Items.Clear()
        lbSuggerimenti.Items.Clear()

        TrovaErrori()
        If blnInterrompi = True Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        If NErrori < 0 Then NErrori = 0
        ' errata is 1-based. Each search starts after the previous hit, so repeated words are
        ' marked in order.
        For i = 1 To NErrori
            Try

                basDiz.TrovaParolaIntera(RTB, errata(i), c)
                MettiOnda()

                c = RTB.SelectionStart + RTB.SelectionLength
            Catch ex As Exception
            End Try
        Next
        RTB.SelectionStart = 0
        RTB.SelectionLength = 0
        Me.Cursor = Cursors.Default
    End Sub

    Public Sub TrovaErrori()       'Utilizza i servizi del correttore ortografico
        Dim c As Integer = 0        'Contatore carattere iniziale della parola da controllare
        Dim l As Integer = 0
        Dim U As Integer = 0
        Dim k As Integer = 0
        Dim FF As String = ""
        Dim FS As String = ""
        Dim stream As Integer
        Dim ilMessaggio As String = ""
        Try
            ' Old files are removed first, so errori.txt can only come from this run. A missing
            ' file is ignored.
            My.Computer.FileSystem.DeleteFile(basApiLeggiXme.CartellaTemp + "testo.txt")
            My.Computer.FileSystem.DeleteFile(basApiLeggiXme.CartellaTemp + "errori.txt")
        Catch ex As Exception
        End Try
        ' The text is written in the single-byte ISO-8859-15 code page, not UTF-8, so each
        ' accented letter is one byte.
        My.Computer.FileSystem.WriteAllText(basApiLeggiXme.CartellaTemp + "testo.txt", RTB.Text, False, System.Text.Encoding.GetEncoding(28605))
        basDiz.comando = basDiz.FormaComando()
        ' Wait is True, so errori.txt is complete before it is opened below.
        U = Shell(basDiz.comando, AppWinStyle.Hide, True)
        blnInterrompi = False
        NErrori = 0
        stream = FreeFile()
        FS = basApiLeggiXme.CartellaTemp + "errori.txt"                       'Nome del file degli errori
        FileOpen(stream, FS, OpenMode.Input)            'apertura del file degli errori
        Do While Not EOF(stream)
            ilMessaggio = LineInput(stream)
            If ilMessaggio <> "" Then
                If Asc(ilMessaggio) = 38 Then   '"&"
                    NErrori = NErrori + 1
                    ' The check runs before anything is written, so the arrays, declared 0 to
                    ' MaxErrori, are never indexed past MaxErrori.
                    If NErrori > MaxErrori Then
                        MsgBox("In questo testo vi sono più di " + CStr(MaxErrori) + " errori: sarebbe follia correggerlo.", vbCritical)
                        blnInterrompi = True
                        FileClose(stream)
                        ' The callers reset the cursor to Default after this.
                        Me.Cursor = Cursors.AppStarting
                        Exit Sub
                    End If
                    ' Each line is expected as "& word count offset: s1, s2, ...", for example "&
                    ' perche 2 14: perché, perse". Dropping the first two characters leaves the
                    ' word first, and the word ends at the first space.
                    lemma(NErrori) = Mid(ilMessaggio, 3)    'elimina "& " che precede
                    c = InStr(lemma(NErrori), " ") - 1
                    errata(NErrori) = Mid(lemma(NErrori), 1, c)
                    Select Case LCase(errata(NErrori))
                        ' These are Italian elided stems, as in dell'anno, reported without their
                        ' apostrophe. Blanking them here makes the packing below drop them.
                        Case "all", "coll", "dall", "dell", "nell", "sull", "bell", "quell", "quest", "anch", "dov", "cos", "com", "mezz"
                            errata(NErrori) = ""
                            lemma(NErrori) = ""
                    End Select
                End If
            End If
        Loop
        FileClose(stream)
        '-----ALLUNGA LE ISTRUZIONI SUL MODELLO DI CORRETTORE.TMP
        'lemma(Nerrori) contiene il codice di spiegazione mentre errata(Nerrori) contiene la parole errata
        Dim Nords As Integer = NErrori

        ' With no errors this reads lemma(0), which is Nothing and equals "" in VB, so Nords
        ' becomes -1. Ortografia and SegnaErrori clamp it back to 0.
        If lemma(NErrori) = "" Then Nords = NErrori - 1
        ' Blanked entries are packed out here, walking down from NErrori - 1; the last slot is
        ' handled just above. Example: slots 1 to 3 holding "x", "", "y" give Nords 3. Slot 2 is
        ' blank, so "y" moves into slot 2, slot 3 is cleared and Nords becomes 2.
        For L = NErrori - 1 To 1 Step -1    'sono 0 quelle irregolari da saltare
            If lemma(L) = "" Then       'Sono quelle che il correttore non ha individuato perchè nella prima pagina
                For k = L To NErrori - 1    'Slitta avanti finchè ritrova una parola
                    lemma(k) = lemma(k + 1)
                    errata(k) = errata(k + 1)
                Next
                Nords = Nords - 1
                lemma(NErrori) = ""
                errata(NErrori) = ""
            End If
        Next
        '---toglie i lemmi contenenti le parole che appartengono al vocabolario di Prj4s
        NErrori = Nords
        If basDiz.NumLemmiUtente > 0 Then
            RiduciErroriConDizUtente()
        End If
        '------------

    End Sub
    ''GESTIONE diz utente
    Public Sub RiduciErroriConDizUtente()       'Toglie gli errori utilizzando diz utente
        Dim i As Integer = 0
        Dim y As Integer = 0
        y = 0       'y è sempre <= di i

        ' Walking backwards means every entry shifted left has already been checked.
        For i = NErrori To 1 Step -1      'inizia dall ultima 
            If CeLaParola(errata(i)) = True Then    'se trova un elemento del diz utente
                errata(y) = ""                    'cancellalo subito
                lemma(y) = ""
                NErrori = NErrori - 1           'dminuisci il num degli errori
                For y = i To NErrori
                    errata(y) = errata(y + 1)
                    lemma(y) = lemma(y + 1)
                Next
            End If
        Next
    End Sub
    '--fine nuove istruzioni

    Public Sub Ortografia()
        Dim posizione As Integer = 0
        Dim i As Integer = 0
        Dim l As Integer = 0
        Dim pointer As Integer = 0
        Dim j As Integer = 0
        Dim k As Integer = 0
        Dim c As Integer = 0
        Dim cst As Integer = 0
        Me.Cursor = Cursors.WaitCursor
        TrovaErrori()               'Utilizza il correttore ortografico per individuare gli errori e li mette in FileErrori
        If blnInterrompi = True Then
            lblTrovati.Text = "ERRORI TROVATI 0"
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        lbErrate.Items.Clear()
        lbSuggerimenti.Items.Clear()
        lbPos.Items.Clear()
        ' TrovaErrori leaves NErrori at -1 when nothing was reported.
        If NErrori < 0 Then NErrori = 0
        pointer = 0       'contatore 
        i = 0       'conta le parole corrette già prese in carico
        ' Each word is searched from just past where the previous one was found, so a repeated word
        ' gets each of its occurrences. Once the blanks are removed below, lbErrate item k, lbPos
        ' item k and array slot k + 1 describe the same error, and SelezionaErrata and TogliErrata
        ' rely on that.
        For l = 1 To NErrori
            Try

                pointer = basDiz.TrovaParolaIntera(RTB, errata(l), j)
                If pointer = -1 Then
                    i = i + 1               'i rappresenta il numero delle parole corrette
                    errata(l) = ""
                    lemma(l) = ""
                Else
                    j = pointer + 1
                    lbErrate.Items.Add(errata(l))   'mette nella casella le altre parole
                    lbPos.Items.Add(pointer)
                End If
            Catch ex1 As Exception
                MsgBox(ex1.Message)
            End Try
        Next

        If i = NErrori Then
            lblTrovati.Text = "ERRORI TROVATI 0"
            NErrori = 0
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        For l = 1 To NErrori    'TOGLIE le parole corrette da errata e lemma
            If errata(l) = "" Then        'cerca parola corretta
                For j = l To NErrori - 1    'slitta indietro le parole
                    errata(j) = errata(j + 1)
                    lemma(j) = lemma(j + 1)
                Next
            End If
            ' Changing the loop variable re-examines the slot that just received a shifted entry.
            ' Past slot NErrori - i only blank slots remain, so the guard stops there.
            If errata(l) = "" And l <= NErrori - i Then l = l - 1
        Next

        NErrori = NErrori - i         'riduci perchè si sono corrette delle parole

        For l = 1 To NErrori
            NumSuggerimenti(l) = 0
            j = 1
            Do
                Suggerimenti(l, j) = ""
                j = j + 1
            Loop Until j > MassSuggerimenti
        Next


        lblTrovati.Text = "ERRORI TROVATI " & NErrori
        pointer = 0
        For l = 1 To NErrori    'CICLO GENERALE CHE TRATTA TUTTI GLI ERRORI

            i = InStr(1, lemma(l), " ") + 1       'si sposta di uno
            j = InStr(i, lemma(l), " ")           'trova la posizione del prossimo blank

            '---------------------Inizio del ciclo particolare
            '----conta i suggerimenti previsti---
            k = NumSuggerimenti(l) + 1
            ' The second field of the lemma is the suggestion count. In "perche 2 14: perché,
            ' perse", i lands on "2" and j on the space after it, so the count is 2.
            NumSuggerimenti(l) = NumSuggerimenti(l) + CType(Mid(lemma(l), i, j - i), Integer)
            i = InStr(lemma(l), ":") + 2
            ' Every suggestion but the last ends at a comma plus a space, hence i = j + 2. After
            ' the loop c is one past its end value, so the line below stores the last suggestion
            ' in the right slot. With a count of 2 the loop fills slot 1 and c is 2; with a count
            ' of 1 the loop does not run and c stays 1.
            For c = k To NumSuggerimenti(l) - 1
                j = InStr(i, lemma(l), ",")      'fino alla prima virgola
                Suggerimenti(l, c) = Mid(lemma(l), i, j - i)
                If Suggerimenti(l, c) = "po" Then Suggerimenti(l, c) = "po'"

                i = j + 2
            Next
            'ultimo elemento
            Try
                Suggerimenti(l, c) = Mid(lemma(l), i)
            Catch ex1 As Exception
            End Try

        Next

        If lbErrate.Items.Count > 0 Then
            lbErrate.SelectedIndex = 0
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Public Sub SelezionaErrata(ByVal indice As Integer)
        Dim parola As String
        Dim i As Integer
        Dim Pos1, Pos2 As Integer
        Dim cont As Integer
        Dim SuggIdx As Integer      'Indice del suggerimento selezionato

        Try

            i = 0
            parola = lbErrate.Items(indice).ToString       'parola da sostituire

            Pos1 = lbPos.Items(indice)
            ' Searching from the stored position selects that exact occurrence. If the word is no
            ' longer there, the entry is dropped.
            Pos2 = basDiz.TrovaParolaIntera(RTB, parola, Pos1)
            SuggIdx = lbSuggerimenti.SelectedIndex          'Memorizza selectedIndex

            If Pos2 = -1 Then
                TogliErrata()
                Exit Try        'si esce pulitamente
            End If
            lbSuggerimenti.Items.Clear()
            ' The arrays are 1-based while list indexes start at 0. At most basDiz.MaxSuggerimenti
            ' suggestions are listed, out of up to MassSuggerimenti stored.
            cont = NumSuggerimenti(indice + 1)

            If cont > basDiz.MaxSuggerimenti Then cont = basDiz.MaxSuggerimenti
            For i = 1 To cont
                lbSuggerimenti.Items.Add(Suggerimenti(indice + 1, i))
            Next
            ' The previous suggestion index is kept. If the new list is shorter, the Try swallows
            ' the exception.
            lbSuggerimenti.SelectedIndex = SuggIdx
        Catch ex As Exception
        End Try
        RTB.Focus()
    End Sub

    Public Sub CorreggiParola()
        'Corregge la parola selezionata nella casella lbErrate con quella selezionata nella lbSuggerimenti
        TogliOnda()         'toglie londa al testo
        If lbSuggerimenti.Items.Count = 0 Then Exit Sub
        On Error Resume Next

        SelezionaErrata(lbErrate.SelectedIndex)   'Seleziona la parola da sostituire e la evidenzia
        ' Only the last replacement is kept, for btnAnnulla.
        UltimaPosizione = RTB.SelectionStart
        UltimaSostituita = RTB.SelectedText
        UltimaSostituente = lbSuggerimenti.Items(lbSuggerimenti.SelectedIndex).ToString
        RTB.SelectedText = lbSuggerimenti.Items(lbSuggerimenti.SelectedIndex).ToString   'Effettua la sostituzione
        For k As Integer = lbErrate.SelectedIndex + 1 To lbPos.Items.Count - 1     'le parole che seguono slittano con la sostituzione
            lbPos.Items(k) = lbPos.Items(k) + Len(UltimaSostituente) - Len(UltimaSostituita)
        Next
        RTB.SelectionBackColor = SfondoRTB
        TogliErrata()       'Toglie la parola errata dagli array degli errori e la cancella da lbErrate e lbPos

    End Sub
    '-----------
    Public Sub RipristinaErrore()
        'ripristina la parola originale nel testo e torna ad evidenziare gli errori
        RTB.SelectionStart = UltimaPosizione
        RTB.SelectionLength = Len(UltimaSostituente)
        RTB.SelectedText = UltimaSostituita
        RTB.SelectionStart = 0
        RTB.SelectionLength = 0
        ' The full spell check runs again, so words ignored earlier are reported again.
        CorreggiErrori()
    End Sub
    '-----------
    Public Sub TogliErrata()            'toglie la parola dalle caselle errate degli errori corretti
        'cancella l'errore corretto e i relativi suggerimenti così come la parola trovata in RTB.
        Dim pointer As Integer
        Dim i, j As Integer

        If NErrori = 0 Then Exit Sub
        pointer = lbErrate.SelectedIndex + 1        'indice in array

        ' Suggestion slots shift down to follow the list item removed below, keeping list index k
        ' paired with slot k + 1.
        For j = pointer To lbErrate.Items.Count - 1
            NumSuggerimenti(j) = NumSuggerimenti(j + 1)
            For i = 1 To NumSuggerimenti(j)
                Suggerimenti(j, i) = Suggerimenti(j + 1, i)
            Next
        Next
        On Error Resume Next            'fondamentale
        lbErrate.Items.RemoveAt(lbErrate.SelectedIndex)
        lbPos.Items.RemoveAt(pointer - 1)
        lbSuggerimenti.Items.Clear()
        ' Setting SelectedIndex also raises lbErrate_SelectedIndexChanged, which selects and
        ' speaks the word.
        lbErrate.SelectedIndex = 0          'Se non c'è una selezione dà eccezzione
        SelezionaErrata(lbErrate.SelectedIndex)    'Seleziona la parola da sostituire e la evidenzia
        ' btnControlla checks NErrori, so every accepted or ignored word has to come through here.
        NErrori = NErrori - 1
        lblTrovati.Text = "ERRORI TROVATI " & NErrori
        If NErrori = 0 Then
            RTB.SelectionLength = 0
            RTB.SelectionStart = 0
        End If
    End Sub

    Private Sub lbErrate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbErrate.SelectedIndexChanged
        ' SelectedIndex can be -1 after the lists change, and the errors that follow are skipped.
        On Error Resume Next
        SelezionaErrata(lbErrate.SelectedIndex)
        SenzaEco(lbErrate.Items(lbErrate.SelectedIndex))
        RTB.Focus()
    End Sub

    Private Sub lbSuggerimenti_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbSuggerimenti.DoubleClick
        CorreggiParola()
    End Sub

    Private Sub lbSuggerimenti_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbSuggerimenti.SelectedIndexChanged
        On Error Resume Next
        SenzaEco(lbSuggerimenti.Items(lbSuggerimenti.SelectedIndex))
        RTB.Focus()
    End Sub

    Private Sub AdattaRTB()
        If panErrori.Visible Then
            RTB.Width = Me.Width - panErrori.Width - 17
        Else
            RTB.Width = Me.Width - 30
        End If
    End Sub

    Private Sub Incolla_Tutto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Incolla_Tutto.Click
        fnIncolla()
    End Sub

    Public Sub fnTaglia()
        If RTB.SelectedText <> "" Then RTB.Cut()
    End Sub
    Public Sub fnCopia()
        RTB.Copy()
    End Sub
    Public Sub fnIncolla()
        If My.Computer.Clipboard.ContainsText Or My.Computer.Clipboard.ContainsImage Then
            RTB.Paste()
            RTB.SelectionLength = 0
        End If
    End Sub

    Private Sub Copia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copia.Click
        fnCopia()
    End Sub

    Private Sub Taglia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Taglia.Click
        fnTaglia()
    End Sub

    Private Sub Annulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Annulla.Click
        If RTB.CanUndo Then RTB.Undo()
    End Sub

    Private Sub Ripristina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ripristina.Click
        If RTB.CanRedo Then RTB.Redo()
    End Sub

    Private Sub cmdImpostazioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImpostazioni.Click
        ScegliVoce.ShowDialog()
    End Sub

    Private Sub cmdPausa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPausa.Click
        FermaVoce()
    End Sub

    '---barra inferiore---

    Private Sub btnSuggerimento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSuggerimento.Click
        MostraSuggerimento()
    End Sub

    Private Sub frmEsercizioTipoRV_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If Me.WindowState = FormWindowState.Minimized Then
            sfondo.WindowState = FormWindowState.Minimized
        Else
            sfondo.WindowState = FormWindowState.Normal
        End If
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        RipristinaErrore()
    End Sub

    Private Sub cmdLeggi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLeggi.Click
        Leggi()
    End Sub


    '------------Sezione aggiuntiva
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        ' &HA3 is WM_NCLBUTTONDBLCLK. Dropping it stops a double click on the title bar from
        ' resizing the window.
        If m.Msg = &HA3 Then Exit Sub
        ' For WM_HOTKEY, WParam carries the id given to RegisterHotKey, so these cases must match
        ' RegistraTasti.
        If m.Msg = &H312 Then       '786 in decimale, così rapido
            Select Case CType(m.WParam, Integer)
                Case 40000
                    Leggi()
                Case 40001
                    FermaVoce()     'deve arrivare almeno dopo i fine leggi
                Case 40002
                    AumentaVelocita()
                Case 40003
                    DiminuisciVelocita()
            End Select
        End If
        MyBase.WndProc(m)
    End Sub
    Private Sub RegistraTasti()
        ' Modifier 2 is MOD_CONTROL: Ctrl+A reads, Ctrl+S stops, and Ctrl+Up and Ctrl+Down change
        ' the speed. These keys are taken system-wide until DeRegistraTasti runs on closing, so
        ' meanwhile Ctrl+A does not select all, here or in other programs.
        RegisterHotKey(Me.Handle, 40000, 2, Asc("A"))
        RegisterHotKey(Me.Handle, 40001, 2, Asc("S"))
        RegisterHotKey(Me.Handle, 40002, 2, Keys.Up)
        RegisterHotKey(Me.Handle, 40003, 2, Keys.Down)

        blnTastiRegistrati = True

    End Sub

    Private Sub DeRegistraTasti()
        UnregisterHotKey(Me.Handle, 40000)
        UnregisterHotKey(Me.Handle, 40001)
        UnregisterHotKey(Me.Handle, 40002)
        UnregisterHotKey(Me.Handle, 40003)
        blnTastiRegistrati = False

    End Sub

    Private Sub btnTutorial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTutorial.Click
        MostraVideo()
    End Sub

    Private Sub btnMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenu.Click
        frmMenu.Show()
        Me.Close()
    End Sub

    Private Sub btnConsegna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConsegna.Click
        frmConsegna.ShowDialog()

    End Sub

    Private Sub frmEsercizioTipoRV_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' btnConsegna later opens the same dialog without setting TestoConsegna again.
        TestoConsegna = T1(1)       'fondamentale per aver la giusta consegna
        frmConsegna.ShowDialog()
    End Sub

    Private Sub pnComandi_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnComandi.Paint

    End Sub

    Private Sub TbtnZoom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbtnZoom.Click
        ' Zoom moves in steps of 0.1, between about 0.1 and 5, and FattoreZoom keeps the value.
        If RTB.ZoomFactor < 5.0F Then
            RTB.ZoomFactor = RTB.ZoomFactor + 0.1
            FattoreZoom = RTB.ZoomFactor
        End If
    End Sub

    Private Sub btnZoomMeno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZoomMeno.Click
        If RTB.ZoomFactor > 0.2 Then
            RTB.ZoomFactor = RTB.ZoomFactor - 0.1
            FattoreZoom = RTB.ZoomFactor
        End If
    End Sub

    Private Sub lblMessaggio_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMessaggio.Click

    End Sub

    Private Sub pbRestringi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbRestringi.Click
        Me.WindowState = FormWindowState.Normal
        ' Init reads blnSchermoIntero when the next exercise opens.
        blnSchermoIntero = False
    End Sub

    Private Sub pbAllarga_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbAllarga.Click
        Me.WindowState = FormWindowState.Maximized
        blnSchermoIntero = True
    End Sub

    Private Sub btnDaCapo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDaCapo.Click
        ' Only the text is reset; attempts, NErrori and the error lists stay as they are.
        RTB.Text = T1(2)
    End Sub

End Class

Imports System.Runtime.InteropServices
Imports System.Threading

''' <summary>
''' The map exercises (frmEserciziotipoMM), the windows they open and the mind-map program.
''' </summary>
Public Class MappeTests

    ''' <summary>
    ''' dup returns a second descriptor for an open file; the map test uses it to keep the process's
    ''' standard output (descriptor 1) so that it can be put back after redirection.
    ''' </summary>
    <DllImport("libc")>
    Private Shared Function dup(ByVal fd As Integer) As Integer
    End Function
    ''' <summary>
    ''' dup2 makes descriptor a refer to the same file as da, closing what a referred to before.
    ''' </summary>
    <DllImport("libc")>
    Private Shared Function dup2(ByVal da As Integer, ByVal a As Integer) As Integer
    End Function
    <DllImport("libc")>
    Private Shared Function open(ByVal percorso As String, ByVal modo As Integer, ByVal permessi As Integer) As Integer
    End Function
    <DllImport("libc")>
    Private Shared Function close(ByVal fd As Integer) As Integer
    End Function

    ''' <summary>
    ''' The pupil UTENTE at map exercise n, its form shown as the chain of exercises shows it. The
    ''' windows that open meanwhile (hint, instruction) are handed to suDialogo, then closed.
    ''' </summary>
    Private Shared Function Apri(ByVal n As Integer, Optional ByVal suDialogo As Action(Of Form) = Nothing) As frmEserciziotipoMM
        ' A fresh data folder for each call, so the whole-file checks on UTENTE.4s see only what
        ' this test wrote.
        NuovaCartella()
        CreaUtente("UTENTE", "")
        ApriUtente("UTENTE")
        ' Section 4 is the one Lettera reads, through OB(4).
        Obiett = 4
        NumEsercizio = n
        esercizio = ObCorto(Obiett) & n
        ' The form is shown inside ConDialoghi, so the hint or instruction windows that showing it
        ' opens are handed on and closed rather than left open.
        ConDialoghi(Sub()
                        My.Forms.frmEserciziotipoMM.Show()
                        Application.DoEvents()
                    End Sub, suDialogo)
        ' The My.Forms default instance, the same one just shown, so the caller drives the visible
        ' form.
        Return My.Forms.frmEserciziotipoMM
    End Function

    ''' <summary>
    ''' Runs the action under ConMessaggi; each window of the exercise that opens meanwhile is
    ''' handed to suDialogo, then closed.
    ''' </summary>
    Private Shared Sub ConDialoghi(ByVal azione As Action, Optional ByVal suDialogo As Action(Of Form) = Nothing)
        ' A Windows Forms timer ticks on the UI thread whenever messages are pumped, so it also
        ' runs inside DoEvents and inside the message loop of a window shown with ShowDialog.
        Dim t As New System.Windows.Forms.Timer With {.Interval = 20}
        AddHandler t.Tick, Sub()
                               ' The list is a snapshot, because closing a form removes it from
                               ' OpenForms while the loop runs.
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   ' Only visible windows of these four types are handled; the
                                   ' exercise form itself and any hidden form are left alone.
                                   If Not f.Visible OrElse Not {"frmSuggerimento", "frmConsegna", "frmDomande", "frmImmagine2"}.Contains(f.GetType().Name) Then Continue For
                                   ' suDialogo runs before Close, while the window's labels,
                                   ' buttons and image can still be read.
                                   If suDialogo IsNot Nothing Then suDialogo(f)
                                   f.Close()
                               Next
                           End Sub
        t.Start()
        Try
            ' The action runs under ConMessaggi; the tests read its Messaggi after it returns.
            ConMessaggi(azione)
        Finally
            ' Stopping the timer in Finally keeps it from closing windows after the action, even
            ' if the action threw.
            t.Stop()
            t.Dispose()
        End Try
    End Sub

    ''' <summary>What the voice says while the action runs.</summary>
    Private Shared Function Voce(ByVal azione As Action) As String
        Dim prima As IO.TextWriter = Console.Out
        Dim sw As New StringWriter
        ' The writer is wrapped for use from several threads; the pause after the action gives
        ' output still arriving after azione returns the time to land in sw.
        Console.SetOut(TextWriter.Synchronized(sw))
        Try
            azione()
            Thread.Sleep(300)
        Finally
            ' Console output is restored even if the action throws, so later tests write to the
            ' real console.
            Console.SetOut(prima)
        End Try
        Return sw.ToString()
    End Function

    ''' <summary>
    ''' For exercise 9, Lettera(9) is its own letter, and Lettera(22) is the letter of the last
    ''' exercise done, Chr(64 + 9) = "I".
    ''' </summary>
    Private Shared Function Lettera(ByVal pos As Integer) As String
        Return Mid(OB(4), pos, 1)
    End Function

    <Fact>
    Public Sub Tipo11SchemaGiustoPassaEConUnaFrecciaInMenoNo()
        Dim f As frmEserciziotipoMM = Apri(9)
        Try
            ' RTB2 holds the solution outline, which is used below as the right answer.
            Dim soluzione As String = f.RTB2.Text
            Assert.DoesNotContain("--->", f.RTB.Text)
            ' The arrow button puts an arrow at the start of the caret's line.
            f.RTB.Select(f.RTB.GetFirstCharIndexFromLine(1) + 3, 0)
            f.btnFreccia.PerformClick()
            Assert.Equal("--->stati", f.RTB.Lines(1))
            ' One arrow missing on the last line: wrong, first attempt.
            Dim i As Integer = soluzione.LastIndexOf("--->")
            f.RTB.Text = soluzione.Remove(i, 4)
            ConMessaggi(Sub() f.btnControlla.PerformClick())
            ' A lowercase letter records a wrong check; "a" is the first attempt.
            Assert.Equal("a", Lettera(9))
            Assert.Contains("Ci sono errori", Messaggi)
            Assert.False(f.btnM2.Enabled)
            ' Rebuilt right: passes at the second attempt, and the map can be made.
            f.btnRichiudi.PerformClick()
            f.RTB.Text = soluzione
            ConMessaggi(Sub() f.btnControlla.PerformClick())
            ' An uppercase letter records a pass; "B" means it passed at the second attempt.
            Assert.Equal("B", Lettera(9))
            Assert.Equal("I", Lettera(22))
            ' No mind-map program beside this one: no map.
            Assert.Contains("MindMaple non trovato." & vbNewLine & "Impossibile costruire la mappa.", Messaggi)
            Assert.False(f.btnM2.Enabled)
            ' "@" marks exercises not done: eight of them, then "B" at position 9, twelve more,
            ' and "I" at position 22.
            Assert.Contains("@@@@@@@@B@@@@@@@@@@@@I", File.ReadAllText(CartellaDati & "UTENTE.4s"))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Tipo11SchemaConRigheMancantiNonPassa()
        Dim f As frmEserciziotipoMM = Apri(11)
        Try
            ' The pupil's outline stops before the solution's last line.
            Dim righe() As String = Split(f.RTB2.Text.TrimEnd(vbLf(0)), vbLf)
            f.RTB.Text = Join(righe.Take(righe.Length - 1).ToArray(), vbLf)
            ConMessaggi(Sub() f.btnControlla.PerformClick())
            Assert.Equal("a", Lettera(11))
            Assert.False(f.btnM2.Enabled)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Tipo11TentativiFinitiContaComeFatto()
        Dim f As frmEserciziotipoMM = Apri(11)
        Try
            f.RTB.Text = "--->"
            ' 0 To MaxTentativi makes MaxTentativi + 1 wrong checks, one more than the attempts
            ' allowed.
            For k As Integer = 0 To MaxTentativi
                ConMessaggi(Sub() f.btnControlla.PerformClick())
                f.btnRichiudi.PerformClick()
            Next
            ' Given up: the letter past the attempts, and position 22 moves on to this exercise.
            Assert.Contains("@@@@@@@@@@F@@@@@@@@@@K", File.ReadAllText(CartellaDati & "UTENTE.4s"))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub M2PassaLaMappaAlProgrammaCheStampaLAlbero()
        Dim f As frmEserciziotipoMM = Apri(10)
        Dim uscita As String = Path.GetTempFileName()
        Try
            ' The program is copied from the test output folder to the path the form looks in,
            ' built by MindMapleReale.
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MindMaple.exe"), MindMapleReale())
            f.RTB.Text = f.RTB2.Text
            ConMessaggi(Sub() f.btnControlla.PerformClick())
            f.btnRichiudi.PerformClick()
            ' The stand-in writes on the standard output that it inherits: here, a file.
            Dim salvato As Integer = dup(1)
            Dim fd As Integer = open(uscita, &H241, &O644)
            dup2(fd, 1)
            Try
                ConMessaggi(Sub() f.btnM2.PerformClick())
            Finally
                ' The original standard output is restored and both extra descriptors are closed,
                ' even if the click throws.
                dup2(salvato, 1)
                close(fd)
                close(salvato)
            End Try
            ' Any message other than the informational ones starting "Ora puoi" or "Ricorda" would
            ' mean the map was not built.
            Assert.Empty(Messaggi.Where(Function(m) Not m.StartsWith("Ora puoi") AndAlso Not m.StartsWith("Ricorda")))
            ' The outline's arrows become tabs in MapTemp.txt: zero tabs for the root, one per
            ' "--->".
            Assert.Equal("GLI ASSIRI" & vbLf & vbTab & "dove vivevano" & vbLf & vbTab & vbTab & "nel nord della Mesopotamia",
                         String.Join(vbLf, File.ReadAllLines(Environment.GetEnvironmentVariable("temp") & "/MapTemp.txt").Take(3)))
            Dim albero As String = File.ReadAllText(uscita)
            Assert.Contains("GLI ASSIRI" & vbLf & "+-- dove vivevano" & vbLf & "    +-- nel nord della Mesopotamia" & vbLf, albero)
            Assert.True(f.pbProsegui.Visible)
            Assert.False(f.btnControlla.Visible)
        Finally
            f.Close()
            File.Delete(uscita)
        End Try
    End Sub

    <Fact>
    Public Sub SuEGiuScorronoInsiemeLeDueCaselle()
        Dim f As frmEserciziotipoMM = Apri(12)
        Try
            f.RTB.Text = "--->" & f.RTB2.Text
            ConMessaggi(Sub() f.btnControlla.PerformClick())
            ' Eighty lines are more than the box shows, so there is room to scroll.
            Dim lungo As String = String.Join(vbLf, Enumerable.Range(1, 80).Select(Function(i) "riga " & i))
            f.RTB.Text = lungo
            f.RTB2.Text = lungo
            ' inCima is the index of the first visible line, found from the character under the
            ' point (1, 1).
            Dim inCima = Function(r As RichTextBox) r.GetLineFromCharIndex(r.GetCharIndexFromPosition(New Point(1, 1)))
            For i As Integer = 1 To 30
                f.btnGiu.PerformClick()
            Next
            ' Lets the scrolling messages be processed before the positions are read.
            Application.DoEvents()
            Assert.True(inCima(f.RTB) > 0)
            Assert.True(inCima(f.RTB2) > 0)
            Dim giu As Integer = inCima(f.RTB2)
            f.btnSu.PerformClick()
            Application.DoEvents()
            ' One click up moves RTB2's first visible line back up, so the buttons scroll RTB2 as
            ' well as RTB.
            Assert.True(inCima(f.RTB2) < giu)
        Finally
            f.Close()
        End Try
    End Sub

    Private Shared Function MindMapleReale() As String
        ' Backslashes become slashes so the path works where "/" is the separator, as with the
        ' libc calls above.
        Return Percorso.Replace("\"c, "/"c) & "/MindMaple.exe"
    End Function

    <Fact>
    Public Sub Tipo21ControllatoRegistraLaLetteraEMostraLaSoluzione()
        Dim letto As String = ""
        ' When the instruction window opens, its button is clicked and the voice is captured while
        ' the window is still open.
        Dim f As frmEserciziotipoMM = Apri(13, Sub(d)
                                                   If TypeOf d Is frmConsegna Then letto = Voce(Sub() CType(d, frmConsegna).btnConsegna.PerformClick())
                                               End Sub)
        Try
            Assert.Contains("VOCE: CONSEGNA Leggi il testo con attenzione.", letto)
            Assert.Contains("cliccando sul tasto emme uno", letto)
            Assert.StartsWith("L'acqua", f.RTB.Text)
            ConMessaggi(Sub() f.btnControlla.PerformClick())
            ' "A" at position 13 is a pass at the first attempt, and position 22 holds "M", Chr(64
            ' + 13).
            Assert.Equal("A", Lettera(13))
            Assert.Equal("M", Lettera(22))
            Assert.StartsWith("L'acqua", f.RTB2.Text)
            ' After the check, the solution box shows "ghiaccio" on the same yellow as the pupil's
            ' F4 highlight.
            f.RTB2.Select(f.RTB2.Text.IndexOf("ghiaccio"), 1)
            Assert.Equal(Color.Yellow, SfondoSelezione(f.RTB2))
            ' Twelve "@", then "A" at position 13, eight more "@", then "M" at position 22.
            Assert.Contains("@@@@@@@@@@@@A@@@@@@@@M", File.ReadAllText(CartellaDati & "UTENTE.4s"))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Tipo21EvidenziatoConFEM1NeFaLoSchema()
        Dim f As frmEserciziotipoMM = Apri(13)
        Dim a = Sub(parola As String) f.RTB.Select(f.RTB.Text.IndexOf(parola), parola.Length)
        Dim sfondo = Function(parola As String) As Color
                         a(parola)
                         Return SfondoSelezione(f.RTB)
                     End Function
        ' OnKeyUp is raised on RTB by reflection, as when the pupil releases a key, so the form's
        ' key handler runs.
        Dim tasto = Sub(k As Keys) GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.RTB, {New KeyEventArgs(k)})
        Try
            ' The text comes with the central idea in green and the first level in aqua.
            Assert.Equal(Color.LightGreen, sfondo("L'acqua"))
            Assert.Equal(Color.Aqua, sfondo("tre stati"))
            ' F3 (pink) with the button, F4 (yellow) with the key.
            a("solido") : f.btnF2.PerformClick()
            a("ghiaccio") : tasto(Keys.F4)
            a("liquido") : f.btnF2.PerformClick()
            a("fiumi") : tasto(Keys.F4)
            Assert.Equal(Color.Yellow, sfondo("ghiaccio"))
            ' M1 with nothing selected: the outline of the whole text.
            f.RTB.Select(0, 0)
            ConMessaggi(Sub() f.btnM1.PerformClick())
            Assert.Empty(Messaggi)
            ' Depth follows colour: green "L'acqua" has no arrow, aqua "tre stati" one, pink
            ' "solido" two, yellow "ghiaccio" three.
            Assert.Equal({"L'acqua", "--->tre stati", "--->--->solido", "--->--->--->ghiaccio", "--->--->liquido", "--->--->--->fiumi",
                          "--->acqua salata", "--->acqua dolce", "--->usi dell'acqua"}, f.RTB.Lines.Where(Function(r) r <> ""))
            ' Undoing the outline brings back the text with its colours.
            f.btnAnnullaMappa.PerformClick()
            Assert.Equal(Color.Pink, sfondo("solido"))
            Assert.Equal(Color.Aqua, sfondo("tre stati"))
            ' M1 on a selection across lines: what is highlighted inside it, and nothing after it.
            f.RTB.Select(0, f.RTB.Text.IndexOf("liquido"))
            ConMessaggi(Sub() f.btnM1.PerformClick())
            Assert.Equal({"L'acqua", "--->tre stati", "--->--->solido", "--->--->--->ghiaccio"}, f.RTB.Lines.Where(Function(r) r <> ""))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub DomandeMostraELeggeLeDomandeEImmagineMostraLaFigura()
        Dim f As frmEserciziotipoMM = Apri(16)
        Dim domande As New List(Of String)
        Dim letto As String = ""
        Dim figura As Image = Nothing
        Try
            Assert.True(f.btnDomande.Available)
            ' Only the visible question labels are collected; Leggi4 reads the fourth, which is
            ' domande(3).
            ConDialoghi(Sub() f.btnDomande.PerformClick(),
                        Sub(d)
                            Dim dd As frmDomande = CType(d, frmDomande)
                            For Each l As Label In {dd.Dom1, dd.Dom2, dd.Dom3, dd.Dom4, dd.Dom5}
                                If l.Visible Then domande.Add(l.Text)
                            Next
                            letto = Voce(Sub() dd.Leggi4.PerformClick())
                        End Sub)
            Assert.Equal(5, domande.Count)
            Assert.Equal("Scrivi un titolo per ogni paragrafo al posto della scritta azzurra.", domande(0))
            Assert.Equal("Come scrivevano i Sumeri? Usa F3 e F4.", domande(3))
            Assert.Contains("VOCE: Come scrivevano i Sumeri? Usa F3 e F4.", letto)
            ConDialoghi(Sub() f.btnImmagine.PerformClick(), Sub(d) figura = CType(d, frmImmagine2).PB.Image)
            Assert.NotNull(figura)
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>Highlights each word as the pupil does: selects it, then the button.</summary>
    Private Shared Sub Evidenzia(ByVal f As frmEserciziotipoMM, ByVal tasto As ToolStripButton, ByVal ParamArray parole() As String)
        ' Each word is found at its first occurrence in the text.
        For Each parola As String In parole
            f.RTB.Select(f.RTB.Text.IndexOf(parola), parola.Length)
            tasto.PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub Tipo21SelezioneSullaRigaACapoSiEvidenziaConF4()
        Dim f As frmEserciziotipoMM = Apri(13)
        Try
            ' "vapore acqueo" runs across the place where the line wraps; the space before it is
            ' trimmed.
            Dim i As Integer = f.RTB.Text.IndexOf("vapore acqueo")
            ' Checks that the phrase really crosses the wrap: its first character and its last, at
            ' i + 12, lie on different lines.
            Assert.NotEqual(f.RTB.GetLineFromCharIndex(i), f.RTB.GetLineFromCharIndex(i + 12))
            ' Fourteen characters from i - 1: the space before the phrase plus its 13 letters.
            f.RTB.Select(i - 1, 14)
            ' F4 runs on a background thread so that a hang fails the test at the 5 s Join instead
            ' of blocking it; being a background thread, it does not keep the process alive.
            Dim t As New Thread(Sub() f.btnF4.PerformClick()) With {.IsBackground = True}
            t.Start()
            Assert.True(t.Join(5000))
            f.RTB.Select(i, 13)
            Assert.Equal(Color.Silver, SfondoSelezione(f.RTB))
            f.RTB.Select(i - 1, 1)
            ' The leading space keeps the box's plain background, SfondoRTB.
            Assert.Equal(SfondoRTB, SfondoSelezione(f.RTB))
            ' Nor the comma after it.
            f.RTB.Select(i + 13, 1)
            Assert.Equal(SfondoRTB, SfondoSelezione(f.RTB))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub PlayDueVolteRileggeLoStessoTesto()
        Dim f As frmEserciziotipoMM = Apri(18)
        Try
            Dim i As Integer = f.RTB.Text.IndexOf("Il re più famoso")
            f.RTB.Select(i, 0)
            For k As Integer = 1 To 2
                ' The caret sits at "Il re più famoso" with nothing selected, so each reading
                ' covers the text from there to the end, and the second reading says the same as
                ' the first.
                Assert.Contains("VOCE: " & f.RTB.Text.Substring(i), Voce(Sub() f.btnLeggi.PerformClick()))
            Next
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LeggiRileggeLaSelezioneSullaRigaACapoSenzaAllungarla()
        Dim f As frmEserciziotipoMM = Apri(13)
        Try
            f.RTB.Select(f.RTB.Text.IndexOf("vapore acqueo"), 13)
            For k As Integer = 1 To 3
                ' Carriage returns are dropped, so only the line feed right after the phrase
                ' matters: the reading stops at the selection's end.
                Assert.Contains("VOCE: vapore acqueo" & vbLf, Voce(Sub() f.btnLeggi.PerformClick()).Replace(vbCr, ""))
                Assert.Equal("vapore acqueo", f.RTB.SelectedText)
            Next
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Tipo31TitoloScrittoSulloSfondoAzzurroEDiPrimoLivello()
        Dim f As frmEserciziotipoMM = Apri(16)
        ' WndProc is reached by reflection so that each key can be handed straight to the box's
        ' own message handling.
        Dim wndProc = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Try
            ' The title is typed over the first "Titolo", a key at a time.
            f.RTB.Select(f.RTB.Text.IndexOf("Titolo"), 6)
            For Each c As Char In "Mesopotamia"
                ' Each character of "Mesopotamia" goes to RTB as one message, with its code in the
                ' first parameter, and replaces the selected "Titolo" as typing would.
                wndProc.Invoke(f.RTB, {Message.Create(f.RTB.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)})
            Next
            Evidenzia(f, f.btnF2, "canali", "ziggurat", "cuneiforme", "ruota")
            ConMessaggi(Sub() f.btnM1.PerformClick())
            ' The typed title kept the aqua first-level background, so it comes out one level
            ' under the central idea "I Sumeri", with "canali" one level lower.
            Assert.Equal({"I Sumeri", "--->Mesopotamia", "--->--->canali"}, f.RTB.Lines.Where(Function(r) r <> "").Take(3))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Tipo41LaMappaHaUnNodoARigaSenzaCR()
        Dim f As frmEserciziotipoMM = Apri(18)
        Try
            Evidenzia(f, f.btnF1, "territorio", "esercito")
            Evidenzia(f, f.btnF2, "Tigri", "carri")
            ConMessaggi(Sub()
                            f.btnM1.PerformClick()
                            f.btnM2.PerformClick()
                        End Sub)
            ' F1 words are level 1 and F2 words level 2; each F2 word sits under the F1 word that
            ' precedes it in the text, with lines separated by LF only.
            Assert.Equal("Gli Assiri" & vbLf & vbTab & "territorio" & vbLf & vbTab & vbTab & "Tigri" & vbLf & vbTab & "esercito" & vbLf & vbTab & vbTab & "carri" & vbLf,
                         File.ReadAllText(Environment.GetEnvironmentVariable("temp") & "/MapTemp.txt"))
        Finally
            f.Close()
        End Try
    End Sub
End Class

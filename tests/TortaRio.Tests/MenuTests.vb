Imports System.Reflection

''' <summary>
''' The menu, the chain of exercises (basSeguente.ScegliEsercizio), hints and tutorials, and the
''' default user's end of the sections.
''' </summary>
Public Class MenuTests
    ''' <summary>The hint, tutorial and date windows that opened, in order.</summary>
    Private Aperte As New List(Of String)

    ''' <summary>
    ''' A pupil as the login screen opens one, with the given number of exercises done in each of
    ''' the five sections.
    ''' </summary>
    Private Sub Alunno(ByVal nome As String, ByVal pw As String, ByVal ParamArray fatti() As Integer)
        ' The pupil's file is made and opened first, so the counters set below land in the loaded
        ' section lines before they are saved.
        CreaUtente(nome, pw)
        ' The opening key is the name alone when there is no password, otherwise name=password;
        ' the tests later read the files as UTENTE.4s and Mario=pw1.4s.
        ApriUtente(If(pw = "", nome, nome & "=" & pw))
        For I As Integer = 1 To 5
            ' Character 22 of each section line stores the exercises done as Chr(64 + n): 0 gives
            ' "@", 7 gives "G" and 20 gives "T". The menu then shows these as "7/20" and similar.
            ' Exactly five counts must be passed, or fatti(I - 1) goes out of range.
            Mid(OB(I), 22, 1) = Chr(64 + fatti(I - 1))
        Next
        ' Saving writes the counters to disk, so later reads of the file and the menu both see
        ' them.
        SalvaUtente(NomeAlunno, Classe)
        SalvaDocente()
    End Sub

    ''' <summary>
    ''' Runs the action as ConMessaggi does; each hint or tutorial window that opens meanwhile is
    ''' recorded and closed as if it had stayed open for the given seconds, the date window is
    ''' cancelled. Every form still open at the end is closed.
    ''' </summary>
    Private Sub ConFinestre(ByVal azione As Action, Optional ByVal secondi As Double = 0)
        ' This WinForms timer ticks only while a message loop runs, for instance the loop of a
        ' modal window or DoEvents. It therefore handles windows that the action opens and is
        ' still waiting on.
        Dim t As New Timer With {.Interval = 20}
        AddHandler t.Tick, Sub()
                               ' The open forms are copied to a list because closing a form
                               ' changes Application.OpenForms during the loop.
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If TypeOf f Is frmSuggerimento Then
                                       Dim s As frmSuggerimento = f
                                       ' The entry holds the hint number, whether its picture
                                       ' loaded ("True" or "False"), and the text in the form's
                                       ' private field t. The hint test compares it with
                                       ' "Suggerimento3:True:" followed by the file text.
                                       Aperte.Add("Suggerimento" & SuggerimentoDaVisualizzare & ":" & (s.PB.Image IsNot Nothing) & ":" & Campo(f, "t"))
                                   ElseIf TypeOf f Is frmVideo Then
                                       Aperte.Add(CType(f, frmVideo).WMP.URL)
                                   ElseIf TypeOf f Is frmDataLuogo Then
                                       Aperte.Add(f.Name)
                                       ' The date window is cancelled and left out of the timing
                                       ' below, so it adds only its name to Aperte.
                                       CType(f, frmDataLuogo).btnAnnulla.PerformClick()
                                       Continue For
                                   Else
                                       ' The menu and exercise forms are left open; the tests
                                       ' inspect them through Aperta.
                                       Continue For
                                   End If
                                   ' Setting the private start field back by secondi makes the
                                   ' close count as a viewing of that length. At 36000 seconds
                                   ' into the day with secondi 30, secon becomes 35970.
                                   f.GetType().GetField("secon", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, CInt(Now.TimeOfDay.TotalSeconds - secondi))
                                   f.Close()
                               Next
                           End Sub
        t.Start()
        Try
            ConMessaggi(azione)
        Finally
            ' The timer is disposed before the sweep, so no tick runs against forms that are being
            ' closed. The Finally block clears the forms even when an assertion fails, and the
            ' next test then starts with none open.
            t.Dispose()
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                f.Close()
            Next
        End Try
    End Sub

    Private Shared Function Campo(ByVal f As Form, ByVal nome As String) As Object
        ' GetField returns Nothing for a missing name, so a renamed field fails here with a
        ' NullReferenceException.
        Return f.GetType().GetField(nome, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

    Private Shared Function Aperta(Of T As Form)() As T
        ' Single throws when there is no open form of type T or more than one, so each call also
        ' asserts exactly one.
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    <Fact>
    Public Sub MenuMostraIFattiERifiutaUnaSezioneCompletata()
        NuovaCartella()
        Alunno("UTENTE", "", 7, 20, 0, 0, 0)
        ConFinestre(Sub()
                        Dim m As New frmMenu
                        m.Show()
                        ' Each label shows the stored count over 20, taken from the counts given
                        ' to Alunno.
                        Assert.Equal({"7/20", "20/20", "0/20"}, {m.lbl1.Text, m.lbl2.Text, m.lbl3.Text})
                        ' Section 2 already holds 20, so only the message appears and the menu
                        ' stays open.
                        m.SceltaTesto()
                        Assert.Equal({"SEZIONE GIA' COMPLETATA"}, Messaggi)
                        Assert.True(m.Visible)
                        m.SceltaAscolto()
                        Assert.True(m.IsDisposed)
                        ' With 7 done, the next exercise is 8, and it opens in a type 01 form
                        ' while the menu is disposed.
                        Assert.Equal(8, NumEsercizio)
                        Aperta(Of frmEsercizioTipo01)()
                    End Sub)
    End Sub

    <Fact>
    Public Sub ScegliEsercizioApreLaFormDelTipoEDopoIlVentesimoIlMenu()
        NuovaCartella()
        Alunno("UTENTE", "", 9, 0, 0, 0, 0)
        ConFinestre(Sub()
                        Dim m As New frmMenu
                        m.Show()
                        m.SceltaAscolto()
                        Dim tipo01 As frmEsercizioTipo01 = Aperta(Of frmEsercizioTipo01)()
                        ' Solved as the exercise does it: the letter and the counter are saved.
                        s2()
                        ' Moving on closes the solved form and loads CAS-11, which opens in a type
                        ' 07 form.
                        ScegliEsercizio(tipo01)
                        Assert.True(tipo01.IsDisposed)
                        Assert.Equal("CAS-11", esercizio)
                        Dim tipo07 As frmEsercizioTipo07 = Aperta(Of frmEsercizioTipo07)()
                        NumEsercizio = 20
                        ' Once exercise 20 is passed, the chain returns to the menu. The counter
                        ' saved by s2 for exercise 10 makes the label read "10/20".
                        ScegliEsercizio(tipo07)
                        Assert.True(tipo07.IsDisposed)
                        Assert.Equal("10/20", Aperta(Of frmMenu)().lbl1.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub UnEsercizioDelloStessoTipoApreUnaFormNuova()
        NuovaCartella()
        Alunno("UTENTE", "", 0, 0, 0, 0, 0)
        ConFinestre(Sub()
                        Dim m As New frmMenu
                        m.Show()
                        m.SceltaRiassunto()
                        Dim primo As frmEsercizioTipoR0 = Aperta(Of frmEsercizioTipoR0)()
                        primo.Seguente()
                        Assert.True(primo.IsDisposed)
                        Assert.Equal(2, NumEsercizio)
                        ' The next exercise of the same type gets a different instance, not the
                        ' disposed one.
                        Assert.NotSame(primo, Aperta(Of frmEsercizioTipoR0)())
                    End Sub)
    End Sub

    <Fact>
    Public Sub IlSuggerimentoSiApreAllaPrimaDiOgniSerieESuRichiesta()
        NuovaCartella()
        Alunno("Mario", "pw1", 0, 5, 0, 0, 0)
        ' Another test may have left the last exercise seen at CTE-6; exercise 0 opens no hint.
        Obiett = 2 : NumEsercizio = 0 : ScegliSuggerimento()
        Dim testo As String = ApriUnTesto("suggerimento_3")
        ConFinestre(Sub()
                        Dim m As New frmMenu
                        m.Show()
                        m.SceltaTesto()
                        Assert.Equal({"Suggerimento3:True:" & testo}, Aperte)
                        ScegliEsercizio(Aperta(Of frmEsercizioTipo06)())
                        Assert.Equal(7, NumEsercizio)
                        ' Exercise 7 is in the same series, so no second hint opens on its own.
                        Assert.Single(Aperte)
                        Aperta(Of frmEsercizioTipo06)().btnSuggerimento.PerformClick()
                        Assert.Equal(2, Aperte.Count)
                        Assert.Equal("Suggerimento3", Aperte(1).Split(":"c)(0))
                    End Sub, 30)
        ' At least one minute for each viewing of 11 seconds or more, in the hint's section.
        Assert.Equal("@B@", Mid(SuggerimentiMin, 1, 3))
    End Sub

    <Fact>
    Public Sub IlTutorialSiVedeESiContaNelFileDellAlunno()
        NuovaCartella()
        Alunno("Mario", "pw1", 0, 0, 0, 0, 0)
        Obiett = 3
        ' A viewing of 15 seconds counts in the tutorial counter at the position of section 3.
        ConFinestre(Sub() MostraVideo(), 15)
        Assert.Equal({PercorsoVideo() & "Tutorial_03.mp4"}, Aperte)
        Assert.Equal("@@A@@", Mid(TutorialSN, 1, 5))
        Assert.Equal(TutorialSN, File.ReadAllLines(CartellaDati & "Mario=pw1.4s")(7))
    End Sub

    <Fact>
    Public Sub SuggerimentoETutorialContanoSoloDa11Secondi()
        NuovaCartella()
        Alunno("Mario", "pw1", 0, 0, 0, 0, 0)
        Obiett = 1
        ConFinestre(Sub()
                        MostraVideo()
                        MostraSuggerimento()
                    End Sub, 10)
        ' Both windows opened, but at 10 seconds neither viewing is counted.
        Assert.Equal(2, Aperte.Count)
        Assert.Equal("@@@@@", Mid(TutorialSN, 1, 5))
        Assert.Equal("@@@@@", Mid(SuggerimentiMin, 1, 5))
        ' Seventy seconds cross into another minute, and still count.
        ConFinestre(Sub()
                        MostraVideo()
                        MostraSuggerimento()
                    End Sub, 70)
        Assert.Equal("A@@@@", Mid(TutorialSN, 1, 5))
        Assert.Equal("A@@@@", Mid(SuggerimentiMin, 1, 5))
    End Sub

    <Fact>
    Public Sub TornandoIndietroDalPrimoEsercizioSiTornaAlMenu()
        NuovaCartella()
        Alunno("UTENTE", "", 0, 0, 0, 0, 0)
        ConFinestre(Sub()
                        Dim m As New frmMenu
                        m.Show()
                        m.SceltaAscolto()
                        ' Alt+Left takes two off the exercise: there is no exercise 0 and no form for it.
                        NumEsercizio -= 2
                        ScegliEsercizio(Aperta(Of frmEsercizioTipo01)())
                        ' The chain returns to the menu instead of opening a form, and the section
                        ' count stays at 0.
                        Assert.Empty(Application.OpenForms.OfType(Of frmEsercizioTipo01)())
                        Assert.Equal("0/20", Aperta(Of frmMenu)().lbl1.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub UscendoSiSalvaSoloUnAlunnoConNome()
        NuovaCartella()
        Alunno("Mario", "pw1", 0, 0, 0, 0, 0)
        ConFinestre(Sub()
                        Dim m As New frmMenu
                        m.Show()
                        ' Character 1 of section 4's line is marked, to check whether exit writes
                        ' it to disk.
                        Mid(OB(4), 1, 1) = "C"
                        m.btnEsci.PerformClick()
                        Assert.True(m.IsDisposed)
                        Assert.True(Aperta(Of frmPW)().Visible)
                    End Sub)
        Assert.StartsWith("C@", File.ReadAllLines(CartellaDati & "Mario=pw1.4s")(5))
        Alunno("UTENTE", "", 0, 0, 0, 0, 0)
        ConFinestre(Sub()
                        Dim m As New frmMenu
                        m.Show()
                        Mid(OB(4), 1, 1) = "C"
                        m.btnEsci.PerformClick()
                    End Sub)
        ' The default user's file keeps "@@", so its change on exit was not saved.
        Assert.StartsWith("@@", File.ReadAllLines(CartellaDati & "UTENTE.4s")(5))
    End Sub

    <Fact>
    Public Sub TornandoAlLoginIRisultatiSiChiudono()
        NuovaCartella()
        Alunno("Mario", "pw1", 0, 0, 0, 0, 0)
        ConFinestre(Sub()
                        Dim m As New frmMenu
                        m.Show()
                        m.SceltaRisultati()
                        m.btnEsci.PerformClick()
                        ' The results window that the menu opened is closed as well when returning
                        ' to login.
                        Assert.Empty(Application.OpenForms.OfType(Of frmStatistiche)())
                    End Sub)
    End Sub

    <Fact>
    Public Sub UtenteConTutteLeSezioniHaIlDiplomaEPuoRicominciare()
        NuovaCartella()
        Alunno("UTENTE", "", 20, 20, 20, 20, 20)
        ' Not sure: the data stay.
        Risposte.Enqueue(DialogResult.Yes)
        Risposte.Enqueue(DialogResult.No)
        ConFinestre(Sub()
                        Dim m As New frmMenu
                        m.Show()
                        ' The assertions rely on the end-of-sections steps having run while
                        ' messages were pumped here.
                        Application.DoEvents()
                        Assert.True(m.IsDisposed)
                        Assert.True(Aperta(Of frmPW)().Visible)
                    End Sub)
        ' Only the date window opened; it was cancelled by ConFinestre.
        Assert.Equal({"frmDataLuogo"}, Aperte)
        Assert.Equal(2, Messaggi.Count)
        Assert.True(File.Exists(CartellaDati & "UTENTE.4s"))
        ' Sure: the data are deleted, and the next login starts again.
        Risposte.Enqueue(DialogResult.Yes)
        Risposte.Enqueue(DialogResult.Yes)
        ConFinestre(Sub()
                        Dim m As New frmMenu
                        m.Show()
                        Application.DoEvents()
                    End Sub)
        ' Two Yes answers delete the default user's file.
        Assert.False(File.Exists(CartellaDati & "UTENTE.4s"))
        ' A named pupil who has done everything is not offered it.
        Alunno("Mario", "pw1", 20, 20, 20, 20, 20)
        ConFinestre(Sub()
                        Dim m As New frmMenu
                        m.Show()
                        Application.DoEvents()
                        ' A named pupil with all sections done keeps the menu open.
                        Assert.True(m.Visible)
                    End Sub)
        ' Aperte is never cleared, so this count covers all three runs.
        Assert.Equal(2, Aperte.Count)
        Assert.Equal(4, Messaggi.Count)
    End Sub
End Class

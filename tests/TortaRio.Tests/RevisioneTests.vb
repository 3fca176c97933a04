''' <summary>
''' The text-revision exercise (type 5, frmEsercizioTipoRV) with the real spell checker, hunspell
''' with the Italian dictionary.
''' </summary>
Public Class RevisioneTests
    ''' <summary>
    ''' A new pupil opens exercise REV-n as the chain does; the instruction window that the form
    ''' opens when shown is closed.
    ''' </summary>
    Private Shared Function Apri(ByVal n As Integer) As frmEsercizioTipoRV
        NuovaCartella()
        CreaUtente("Prova", "ABCDE")
        ApriUtente("Prova=ABCDE")
        Obiett = 5
        NumEsercizio = n
        esercizio = "REV-" & n
        TrovaTipo(esercizio)
        Dim t As New Timer With {.Interval = 20}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If TypeOf f Is frmConsegna Then f.Close()
                               Next
                           End Sub
        t.Start()
        Dim frm As New frmEsercizioTipoRV
        frm.Show()
        For i = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
        t.Stop()
        t.Dispose()
        Return frm
    End Function

    ''' <summary>Picks the suggestion for the selected error and presses SOSTITUISCI.</summary>
    Private Shared Sub Sostituisci(ByVal f As frmEsercizioTipoRV, ByVal giusta As String)
        f.lbSuggerimenti.SelectedIndex = f.lbSuggerimenti.Items.IndexOf(giusta)
        f.btnSostituisci.PerformClick()
    End Sub

    <Fact>
    Public Sub Sottotipo0CorrettoConISuggerimentiDaBene()
        Dim f = Apri(11)
        f.btnTrovaErrori.PerformClick()
        Dim u As New Underline(f.RTB)
        f.RTB.Select(f.RTB.Text.IndexOf("quore"), 5)
        Assert.Equal(Underline.UnderlineStyle.Wave, u.SelectionUnderlineStyle)
        f.btnCorreggiErrori.PerformClick()
        f.RTB.Select(f.RTB.Text.IndexOf("quore"), 5)
        Assert.Equal(Underline.UnderlineStyle.None, u.SelectionUnderlineStyle)
        Assert.Equal({"setimane", "quore", "pocchissima", "perche", "ucelli"}, f.lbErrate.Items.Cast(Of String)())
        For Each giusta In {"settimane", "cuore", "pochissima", "perché", "uccelli"}
            Sostituisci(f, giusta)
        Next
        Assert.Equal(T1(3), f.RTB.Text)
        ' A line break put between two words keeps them apart.
        f.RTB.Text = T1(3).Replace("sonno il", "sonno" & vbLf & "il")
        ConMessaggi(Sub() f.btnControlla.PerformClick())
        Assert.Empty(Messaggi)
        Assert.Equal("A", Mid(OB(5), 11, 1))
        Assert.True(f.pbProsegui.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub Sottotipo0ParolaIgnorataNonPassa()
        Dim f = Apri(3)
        f.btnCorreggiErrori.PerformClick()
        f.btnIgnora.PerformClick()
        Assert.Equal({"goccie", "atraverso"}, f.lbErrate.Items.Cast(Of String)())
        Assert.Equal(f.lbErrate.Items.Count, f.lbPos.Items.Count)
        ' "gocce" is shorter: the next error must still be found where it now stands.
        Sostituisci(f, "gocce")
        Sostituisci(f, "attraverso")
        Assert.Equal(T1(3).Replace("fredda", "freda"), f.RTB.Text)
        ConMessaggi(Sub() f.btnControlla.PerformClick())
        Assert.Equal({"Ci sono correzioni errate"}, Messaggi)
        Assert.Equal("a", Mid(OB(5), 3, 1))
        ' The word left wrong is highlighted.
        f.RTB.Select(f.RTB.Text.IndexOf("freda"), 5)
        Assert.Equal(Color.Yellow, SfondoSelezione(f.RTB))
        f.Close()
    End Sub

    <Fact>
    Public Sub Sottotipo1RispostaSbagliataPoiGiusta()
        Dim f = Apri(2)
        Assert.True(f.txtRisposta.Visible)
        f.txtRisposta.Text = "3"
        ConMessaggi(Sub() f.btnControlla.PerformClick())
        Assert.Equal({"Conta con più attenzione"}, Messaggi)
        Assert.Equal("a", Mid(OB(5), 2, 1))
        Messaggi.Clear()
        f.txtRisposta.Text = "4"
        ConMessaggi(Sub() f.btnControlla.PerformClick())
        Assert.Empty(Messaggi)
        Assert.Equal("B", Mid(OB(5), 2, 1))
        f.Close()
    End Sub

    <Fact>
    Public Sub Sottotipo2SenzaTentativiLaParolaCambiataSiVedeDoveSta()
        Dim f = Apri(4)
        ' The last "squola" is left, and the "a" after "vado", which holds an "a" too, is changed.
        f.RTB.Text = T1(2).Replace("mia squola", "mia scuola").Replace("nostra squola", "nostra scuola").Replace("vado a piedi", "vado al piedi")
        ConMessaggi(Sub()
                        For k As Integer = 1 To MaxTentativi
                            f.btnControlla.PerformClick()
                        Next
                    End Sub)
        Assert.Equal("Riguarda le sostituzioni!", Messaggi(0))
        f.RTB.Select(f.RTB.Text.IndexOf("vado a ") + 5, 1)
        Assert.Equal(Color.LightBlue, SfondoSelezione(f.RTB))
        f.Close()
    End Sub

    <Fact>
    Public Sub Sottotipo0TestoAccorciatoAllaFineNonPassa()
        Dim f = Apri(16)
        f.RTB.Text = T1(3).Replace(" e i negozi", "")
        f.btnCorreggiErrori.PerformClick()
        ConMessaggi(Sub() f.btnControlla.PerformClick())
        Assert.Equal({"Ci sono correzioni errate"}, Messaggi)
        Assert.Equal("a", Mid(OB(5), 16, 1))
        f.Close()
    End Sub

    <Fact>
    Public Sub UnErroreRipetutoSostituisceQuelloScelto()
        Dim f = Apri(3)
        f.RTB.Text = "Il cervelo pensa, il cervelo sogna, il cervelo dorme."
        f.btnCorreggiErrori.PerformClick()
        f.lbErrate.SelectedIndex = 2
        Sostituisci(f, "cervello")
        Assert.Equal("Il cervelo pensa, il cervelo sogna, il cervello dorme.", f.RTB.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub IlCorrettoreDaSuggerimentiConGliAccenti()
        Dim f = Apri(3)
        f.RTB.Text = "-- Perché la citta è bella"
        f.Ortografia()
        Assert.Equal({"citta"}, f.lbErrate.Items.Cast(Of String)())
        Assert.Equal("città", f.lbSuggerimenti.Items(0))
        ' The last two words reported stand inside longer ones, so they are dropped.
        f.RTB.Text = "-- La citta ha 2gattii e 3canii."
        f.Ortografia()
        Assert.Equal({"citta"}, f.lbErrate.Items.Cast(Of String)())
        f.Close()
    End Sub

    <Fact>
    Public Sub Suggerimenti5ETutti()
        Dim f = Apri(3)
        f.RTB.Text = "-- la citta"
        f.Ortografia()
        f.ToolStripButton1.PerformClick()
        Assert.Equal(5, f.lbSuggerimenti.Items.Count)
        f.CTutte.PerformClick()
        Assert.True(f.lbSuggerimenti.Items.Count > 10)
        f.Close()
    End Sub

    <Fact>
    Public Sub TestoPulitoETestoPiuLungoNonBloccanoIlControllo()
        ' Segna Errori on a text without errors leaves no errors to correct.
        Dim f = Apri(3)
        f.RTB.Text = T1(3)
        f.btnCorreggiErrori.PerformClick()
        f.btnTrovaErrori.PerformClick()
        ConMessaggi(Sub() f.btnControlla.PerformClick())
        Assert.Empty(Messaggi)
        Assert.Equal("A", Mid(OB(5), 3, 1))
        f.Close()
        ' A text with more words than the answer is wrong, without an exception.
        f = Apri(3)
        f.RTB.Text = T1(3) & " Fine della storia."
        f.btnCorreggiErrori.PerformClick()
        ConMessaggi(Sub() f.btnControlla.PerformClick())
        Assert.Equal({"Ci sono correzioni errate"}, Messaggi)
        f.Close()
    End Sub
End Class

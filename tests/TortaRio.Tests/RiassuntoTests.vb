Imports System.Reflection

''' <summary>
''' The summary exercises: R0 (type 19, technique and rewrite), R1 (type 4, highlighting) and R4
''' (type 18, a title for each of three passages), opened by the chain as the menu opens them.
''' </summary>
Public Class RiassuntoTests
    ''' <summary>A new pupil, then the exercise after numero in the section, in its form.</summary>
    Private Function Apri(Of T As Form)(ByVal sezione As Integer, ByVal numero As Integer) As T
        ' A form left open by a failed test would be shown again instead of loading the exercise.
        Application.OpenForms.Cast(Of Form)().ToList().ForEach(Sub(v) v.Close())
        NuovaCartella()
        CreaUtente("Mario", "AB")
        ApriUtente("Mario=AB")
        Obiett = sezione
        NumEsercizio = numero
        ScegliEsercizio(New Form)
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of T)().First()
    End Function

    ''' <summary>The section's line as saved in the pupil's file.</summary>
    Private Function Salvato() As String
        Return File.ReadAllLines(CartellaDati & NomeFile)(Obiett + 1)
    End Function

    ''' <summary>A click on a control that has no PerformClick, such as a label.</summary>
    Private Sub Clicca(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub R0TecnicaGiustaERiscritturaSalvanoA()
        Dim f = Apri(Of frmEsercizioTipoR0)(3, 1)
        Dim titolo As String = f.Text
        f.cmdLeggi.PerformClick()
        Assert.Equal(titolo, f.Text)
        f.rb2.PerformClick()
        f.RTB2.Text = "Gli antichi Romani adoravano  molti dèi ."
        f.btnControlla.PerformClick()
        Assert.Equal("@A", Left(Salvato(), 2))
        Assert.Equal("B", Mid(Salvato(), 22, 1))
        f.Close()
    End Sub

    <Fact>
    Public Sub R0TecnicaSbagliataRifiutataEControllaNonRiscriveIlRisultato()
        Dim f = Apri(Of frmEsercizioTipoR0)(3, 1)
        ConMessaggi(Sub() f.rb1.PerformClick())
        Assert.Equal({"Riprova"}, Messaggi)
        Assert.False(f.Panel1.Visible)
        f.rb2.PerformClick()
        Assert.True(f.Panel1.Visible)
        f.RTB2.Text = "Gli antichi Romani adoravano molte divinità"
        f.btnControlla.PerformClick()
        f.btnControlla.PerformClick()
        Assert.Equal("@B", Left(Salvato(), 2))
        f.Close()
    End Sub

    ''' <summary>Highlights each phrase as the pupil does: selects it, then the F1 button.</summary>
    Private Sub Evidenzia(ByVal f As frmEsercizioTipoR1, ByVal ParamArray frasi() As String)
        For Each frase As String In frasi
            f.RTB.Select(f.RTB.Text.IndexOf(frase), frase.Length)
            f.btnEvidenzia.PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub R1EvidenziandoLeFrasiChiaveSalvaA()
        Dim f = Apri(Of frmEsercizioTipoR1)(3, 12)
        ' The last two key phrases of the file count too.
        Evidenzia(f, "città indipendenti", "le sue leggi", "Atene e Sparta", "nacque la democrazia", "esercito forte")
        ConMessaggi(Sub() f.btnControlla.PerformClick())
        Assert.Empty(Messaggi)
        Assert.Equal("A", Mid(Salvato(), 13, 1))
        Assert.True(f.pbProsegui.Visible)
        ' RICHIUDI does not bring back CONTROLLA once the result is known.
        f.btnRichiudi.PerformClick()
        Assert.False(f.btnControlla.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub R1DueSelezioniSonoTroppoPoche()
        Dim f = Apri(Of frmEsercizioTipoR1)(3, 12)
        Evidenzia(f, "città indipendenti", "le sue leggi")
        ConMessaggi(Sub() f.btnControlla.PerformClick())
        Assert.Equal({"Troppo piccolo il numero delle selezioni."}, Messaggi)
        Assert.Equal("a", Mid(Salvato(), 13, 1))
        f.Close()
    End Sub

    <Fact>
    Public Sub R1TroppoPocheFrasiChiaveContateSulleFrasiControllate()
        Dim f = Apri(Of frmEsercizioTipoR1)(3, 12)
        Evidenzia(f, "città indipendenti", "le sue leggi", "Atene e Sparta", "esercito forte")
        ConMessaggi(Sub() f.btnControlla.PerformClick())
        Assert.Equal({"Mancano troppi elementi importanti: trovati solo 4 su 8"}, Messaggi)
        f.Close()
    End Sub

    <Fact>
    Public Sub R1UnaSelezioneCheFinisceDoveLaRigaVaACapoSiConta()
        Dim f = Apri(Of frmEsercizioTipoR1)(3, 12)
        ' "in guerra" ends the line that wraps before "tra loro".
        Evidenzia(f, "in guerra", "nacque la democrazia", "esercito forte")
        ConMessaggi(Sub() f.btnControlla.PerformClick())
        Assert.Equal({"Mancano troppi elementi importanti: trovati solo 2 su 8"}, Messaggi)
        f.Close()
        ' So does a part that ends with its space, once the words after it are taken off.
        f = Apri(Of frmEsercizioTipoR1)(3, 12)
        Evidenzia(f, "città indipendenti, chiamate", "chiamate", "le sue leggi, il suo", "il suo", "Atene e Sparta")
        ConMessaggi(Sub() f.btnControlla.PerformClick())
        Assert.Equal({"Mancano troppi elementi importanti: trovati solo 3 su 8"}, Messaggi)
        f.Close()
    End Sub

    <Fact>
    Public Sub R1IlTestoEvidenziatoSiRidisegnaAMetaLarghezza()
        Dim f = Apri(Of frmEsercizioTipoR1)(3, 12)
        Dim errore As Exception = Nothing
        Dim h As Threading.ThreadExceptionEventHandler = Sub(s, e) errore = e.Exception
        AddHandler Application.ThreadException, h
        Evidenzia(f, "nacque la democrazia")
        ConMessaggi(Sub() f.btnControlla.PerformClick())
        f.RTB.Refresh()
        RemoveHandler Application.ThreadException, h
        Assert.Null(errore)
        ' The highlight is still there, beside the answer.
        f.RTB.Select(f.RTB.Text.IndexOf("nacque la democrazia"), 20)
        Assert.NotEqual(SfondoRTB, SfondoSelezione(f.RTB))
        ' A list made in the answer box and undone gives that box its text back.
        Dim testo As String = f.RTB.Text, risposta As String = f.RTB2.Text
        f.RTB2.Focus()
        f.btnElenco.PerformClick()
        Assert.NotEqual(risposta, f.RTB2.Text)
        f.btnAnnullaCancellazione.PerformClick()
        Assert.Equal(testo, f.RTB.Text)
        Assert.Equal(risposta.TrimEnd(vbLf), f.RTB2.Text.TrimEnd(vbLf))
        f.Close()
    End Sub

    <Fact>
    Public Sub R1F1AllaFineDelTestoNonChiudeIlProgramma()
        Dim f = Apri(Of frmEsercizioTipoR1)(3, 12)
        f.RTB.Select(f.RTB.TextLength, 0)
        f.btnEvidenzia.PerformClick()
        Assert.Equal(f.RTB.TextLength, f.RTB.SelectionStart)
        f.Close()
    End Sub

    ''' <summary>Selects the words, which cross the place where the line wraps, and reads them three times.</summary>
    Private Sub LeggiTreVolte(ByVal f As Form, ByVal rtb As RichTextBox, ByVal parole As String, ByVal leggi As Action)
        Dim i As Integer = rtb.Text.IndexOf(parole)
        Assert.NotEqual(rtb.GetLineFromCharIndex(i), rtb.GetLineFromCharIndex(i + parole.Length - 1))
        rtb.Select(i, parole.Length)
        For k As Integer = 1 To 3
            leggi()
            Assert.Equal(parole, rtb.SelectedText)
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub R4ER0RileggonoLaSelezioneSullaRigaACapoSenzaAllungarla()
        Dim r4 = Apri(Of frmEsercizioTipoR4)(2, 11)
        LeggiTreVolte(r4, r4.RTB1, "vano segue", AddressOf r4.Leggi)
        Dim r0 = Apri(Of frmEsercizioTipoR0)(3, 5)
        LeggiTreVolte(r0, r0.RTB1, " lati della via", AddressOf r0.Leggi)
    End Sub

    <Fact>
    Public Sub R4TreTitoliGiustiSalvanoA()
        Dim f = Apri(Of frmEsercizioTipoR4)(2, 11)
        Clicca(f.titolo_1_2)
        Clicca(f.titolo_2_1)
        Clicca(f.titolo_3_3)
        f.btnControlla.PerformClick()
        Assert.Equal("A", Mid(Salvato(), 12, 1))
        Assert.True(f.pbProsegui.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub R4ControllaVuoleUnTitoloPerBrano()
        Dim f = Apri(Of frmEsercizioTipoR4)(2, 11)
        Clicca(f.titolo_1_2)
        Clicca(f.titolo_2_1)
        ConMessaggi(Sub() f.btnControlla.PerformClick())
        Assert.Equal({"DEVI PRIMA SCEGLIERE UN TITOLO PER CIASCUNO DEI TRE BRANI."}, Messaggi)
        Assert.Equal("@", Mid(OB(2), 12, 1))
        f.Close()
    End Sub
End Class

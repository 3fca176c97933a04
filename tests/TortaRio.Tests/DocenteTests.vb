Imports System.Reflection

''' <summary>
''' The teacher's side: new pupils, one pupil's results, the pupil files, class statistics, the
''' diploma and the credits.
''' </summary>
Public Class DocenteTests
    Implements IDisposable

    ''' <summary>
    ''' 22 "@" form an untouched results line, the same value a new pupil gets in OB(1).
    ''' </summary>
    Const Vuoto As String = "@@@@@@@@@@@@@@@@@@@@@@"

    ''' <summary>A pupil file as CreaUtente writes it, with these five result lines.</summary>
    Private Sub ScriviAlunno(ByVal cartella As String, ByVal nome As String, ByVal sessoEta As String, ParamArray ob() As String)
        ' The first line is "0001" and the name without its "=password" part. For example, "Verdi
        ' Luca=XYZ" gives "0001Verdi Luca". The second line is the sex-and-age code.
        Dim righe As New List(Of String) From {"0001" & Split(nome, "=")(0), sessoEta}
        For I As Integer = 0 To 4
            righe.Add(If(I < ob.Length, ob(I), Vuoto))
        Next
        ' Together with the two header lines and the five result lines, the file has 10 lines.
        righe.AddRange({"@@@@@@@@@@@@@@@@@@@@", "@@@@@@@@@@@@@@@@@@@@", "@@@@@"})
        ' cartella must already end with a separator, as CartellaDati and CartellaArchivio do,
        ' because the name is appended directly.
        File.WriteAllLines(cartella & nome & ".4s", righe)
    End Sub

    ''' <summary>Lets the shown forms load, paint and run their timers for a while.</summary>
    Private Sub Attendi(ByVal ms As Integer)
        Dim fine As Date = Now.AddMilliseconds(ms)
        While Now < fine
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>
    ''' Runs the action; each modal window that opens meanwhile is handed once to risposta, which
    ''' answers it.
    ''' </summary>
    Private Sub ConDialogo(ByVal risposta As Action(Of Form), ByVal azione As Action)
        ' The timer ticks every 100 ms while a dialog may still be showing. The set makes each
        ' form answered only once.
        Dim visti As New HashSet(Of Form)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If f.Modal AndAlso f.Visible AndAlso visti.Add(f) Then risposta(f)
                               Next
                           End Sub
        t.Start()
        Try
            azione()
        Finally
            ' Disposing stops the timer even when the action throws.
            t.Dispose()
        End Try
    End Sub

    ''' <summary>Answers Mono's save dialog with this file name, as typed, and its Save button.</summary>
    Private Sub Salva(ByVal f As Form, ByVal nome As String)
        ' The form's private field owner holds the FileDialog. fileNameComboBox and openSaveButton
        ' are private fields of Mono's FileDialog, so this works only with that implementation.
        Dim d As FileDialog = f.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
        Dim campo = Function(n As String) GetType(FileDialog).GetField(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(d)
        CType(campo("fileNameComboBox"), ComboBox).Text = nome
        CType(campo("openSaveButton"), Button).PerformClick()
    End Sub

    ''' <summary>A PDF of one page holding one picture.</summary>
    Private Sub UnaPaginaConImmagine(ByVal pdf As String)
        ' The bytes are read as ASCII only to search for PDF keywords. "/Count 1" is the page
        ' count of a one-page document.
        Dim testo As String = Text.Encoding.ASCII.GetString(File.ReadAllBytes(pdf))
        Assert.StartsWith("%PDF", testo)
        Assert.Contains("/Count 1", testo)
        Assert.Contains("/Subtype/Image", testo)
    End Sub

    Private Function Grafico(ByVal g As DataVisualization.Charting.Chart) As Double()
        Return g.Series(0).Points.Select(Function(p) p.YValue).ToArray()
    End Function

    ''' <summary>
    ''' xUnit makes a new instance for each test and disposes it afterwards. Every form left open by
    ''' a test is disposed here.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub NuovoAlunnoScrittoEContatoreSalvato()
        NuovaCartella()
        ' The counter 9 becomes 10, so the new pupil's first line starts "000A" and dx.n saves
        ' "A".
        NomeDocente = "Bianchi Maria" : Luogo = "Verona" : Provincia = 3 : UltimoUtente = 9
        Dim f As New frmNuovoAlunno
        f.Show()
        f.txtCognome.Text = "Rossi" : f.txtNome.Text = "Anna" : f.txtClasse.Text = "3B"
        ' The password "abc" is typed in lower case. The file name "Rossi Anna_3B=ABC.4s" holds it
        ' in upper case, and the class follows an underscore.
        f.txtAnni.Text = "10" : f.rbFemmina.Checked = True : f.rbDSAs.Checked = True : f.txtPW.Text = "abc"
        ConMessaggi(Sub() f.OK_Button.PerformClick())
        Assert.Empty(Messaggi)
        Assert.True(f.IsDisposed)
        Assert.Equal({"000ARossi Anna_3B", "FJS", Vuoto}, File.ReadAllLines(CartellaDati & "Rossi Anna_3B=ABC.4s").Take(3))
        Assert.Equal({"Bianchi Maria", "Verona", "3", "A"}, File.ReadAllLines(Percorso & "\dx.n"))
    End Sub

    <Fact>
    Public Sub NuovoAlunnoRifiutaCampiEtaEPassword()
        NuovaCartella()
        ' This existing pupil's password XYZ makes "xyz" count as already in use, whatever the
        ' case.
        ScriviAlunno(CartellaDati, "Verdi Luca=XYZ", "MJA")
        Dim f As New frmNuovoAlunno
        f.Show()
        f.txtCognome.Text = "Rossi" : f.txtNome.Text = "Anna" : f.txtAnni.Text = "10"
        Dim casi = {
            ({"txtNome", ""}, "Compilare i campi prima di impostare!"),
            ({"txtAnni", "dieci"}, "L'età va espressa con numeri interi"),
            ({"txtAnni", "15"}, "L'età deve essere compresa tra gli 8 e i 14 anni"),
            ({"txtPW", "AB"}, "Attenzione! La Password deve essere di 3 caratteri alfanumerici"),
            ({"txtPW", "A-B"}, "Attenzione! La Password deve contenere solo caratteri alfanumerici"),
            ({"txtPW", "xyz"}, "Password già in uso")}
        For Each c In casi
            ' Each case sets one field, expects exactly one message, and then puts the field back.
            ' The later cases therefore fail only on their own field.
            Dim campo As TextBox = f.Controls.Find(c.Item1(0), True)(0)
            Dim prima As String = campo.Text
            campo.Text = c.Item1(1)
            Messaggi.Clear()
            ConMessaggi(Sub() f.OK_Button.PerformClick())
            Assert.Equal({c.Item2}, Messaggi)
            campo.Text = prima
        Next
        Assert.False(f.IsDisposed)
        ' Only Verdi's file is in the folder, so no refused case wrote a pupil.
        Assert.Single(Directory.GetFiles(CartellaDati))
        ' A name that only begins like one in the list is another pupil's.
        f.txtCognome.Text = "Verdi" : f.txtNome.Text = "Lu"
        ConMessaggi(Sub() f.OK_Button.PerformClick())
        ' txtPW is back to empty here, so the file name has nothing after "=".
        Assert.True(File.Exists(CartellaDati & "Verdi Lu=.4s"))
    End Sub

    <Fact>
    Public Sub NuovoAlunnoSiApreVuotoAncheLaSecondaVolta()
        NuovaCartella()
        Dim g As New frmGestione
        g.Show()
        Dim visti As New List(Of String)
        For i As Integer = 1 To 2
            ConDialogo(Sub(f)
                           Dim n As frmNuovoAlunno = f
                           ' Each entry joins surname, password and the Maschio state. An empty
                           ' form gives "" & "" & True = "True" both times, even though the first
                           ' opening was filled in before cancelling.
                           visti.Add(n.txtCognome.Text & n.txtPW.Text & n.rbMaschio.Checked)
                           n.txtCognome.Text = "Rossi" : n.txtPW.Text = "ABC" : n.rbFemmina.Checked = True
                           n.btnAnnulla.PerformClick()
                       End Sub, Sub() g.btnNuovo.PerformClick())
        Next
        Assert.Equal({"True", "True"}, visti)
    End Sub

    <Fact>
    Public Sub RisultatiDiUnAlunnoDalDocenteEDalMenu()
        NuovaCartella()
        ScriviAlunno(CartellaDati, "Rossi Anna_3B=ABC", "FJA", "ABCDEe@@@@@@@@@@@@@@@F", "AAAAAAAAAAAAAAAAAAAA@T")
        ' The logged-in pupil's own results differ from the file's, so the test can tell which
        ' source each view shows.
        OB = {"", "EEEEE@@@@@@@@@@@@@@@@E", Vuoto, Vuoto, Vuoto, Vuoto, ""}
        Dim g As New frmGestione
        g.Show()
        g.cbNomi.SelectedIndex = 0
        g.btnMostra.PerformClick()
        Dim s As frmStatistiche = Application.OpenForms.OfType(Of frmStatistiche)().Single()
        Assert.Equal("Rossi Anna_3B", s.lblNome.Text)
        Dim riga = Function(r As Integer) s.dgRisultati.Rows(r).Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.Value)).ToArray()
        Assert.Equal({Obiettivo(1), "1", "2", "3", "4", "5", "- 5", "0"}, riga(0).Take(8))
        Assert.Equal("6", riga(0)(21))
        Assert.Equal("20", riga(1)(21))
        ' The teacher reads the file: the logged-in pupil's results stay as they were.
        Assert.Equal("EEEEE@@@@@@@@@@@@@@@@E", OB(1))
        s.Dispose()
        ' From the menu, the logged-in pupil's own results.
        blnDocente = False
        s = New frmStatistiche
        s.Show()
        ' Each E of OB(1) shows as 5, and the sixth character, "@", as 0.
        Assert.Equal({"5", "5", "5", "5", "5", "0"}, riga(0).Skip(1).Take(6))
    End Sub

    <Fact>
    Public Sub SpostaInArchivioERitornoPoiElimina()
        NuovaCartella()
        ScriviAlunno(CartellaDati, "Rossi Anna=ABC", "FJA")
        ScriviAlunno(CartellaDati, "Verdi Luca=XYZ", "MJA")
        Dim g As New frmGestione
        g.Show()
        g.cbNomi.SelectedItem = "Rossi Anna=ABC"
        Risposte.Enqueue(DialogResult.Yes)
        ConMessaggi(Sub() g.btnSpostaInArchivio.PerformClick())
        Assert.True(File.Exists(CartellaArchivio & "Rossi Anna=ABC.4s"))
        Assert.Equal({"Verdi Luca=XYZ"}, g.cbNomi.Items.Cast(Of String)())
        ' The list now shows the archive folder, so Rossi Anna can be moved back from there.
        g.btnArchivio.PerformClick()
        Assert.Equal({"Rossi Anna=ABC"}, g.cbNomi.Items.Cast(Of String)())
        g.cbNomi.SelectedIndex = 0
        Risposte.Enqueue(DialogResult.Yes)
        ConMessaggi(Sub() g.btnSpostaInArchivio.PerformClick())
        Assert.True(File.Exists(CartellaDati & "Rossi Anna=ABC.4s"))
        Assert.Empty(g.cbNomi.Items)
        ' Pressed again, the list returns to the data folder, which holds both pupils.
        g.btnArchivio.PerformClick()
        g.cbNomi.SelectedItem = "Verdi Luca=XYZ"
        Risposte.Enqueue(DialogResult.Yes)
        ConMessaggi(Sub() g.btnElimina.PerformClick())
        Assert.False(File.Exists(CartellaDati & "Verdi Luca=XYZ.4s"))
        Assert.Equal({"Rossi Anna=ABC"}, g.cbNomi.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub StatisticheDiClasseContateEFiltratePerSesso()
        NuovaCartella()
        ' Bands: A-E solved at try 1-5 (bands 1-5), "e" failed (band 6); "@" and "F" are in none.
        ScriviAlunno(CartellaDati, "Rossi Anna=ABC", "FJA", "ABCDEe@@@@@@@@@@@@@@@F", Vuoto, Vuoto, Vuoto, "C@@@@@@@@@@@@@@@@@@@@A")
        ScriviAlunno(CartellaDati, "Verdi Luca=XYZ", "MJA", "BBBBBF@@@@@@@@@@@@@@@F")
        Dim p As New frmPDF
        p.Show()
        Attendi(300)
        ' Rows are bands and columns are exercises. conta(b) gives, for exercises 1 to 6, how many
        ' pupils fell in band b.
        Dim conta = Function(banda As Integer) p.DataGridView1.Rows(banda - 1).Cells.Cast(Of DataGridViewCell)().Skip(1).Take(6).Select(Function(c) CInt(c.Value)).ToArray()
        Assert.Equal("2 SU 2", p.txtAlunni.Text)
        Assert.Equal({1, 0, 0, 0, 0, 0}, conta(1))
        ' Verdi's B in exercise 1, B from both pupils in exercise 2, and Verdi's B in exercises 3
        ' to 5 give {1, 2, 1, 1, 1, 0}.
        Assert.Equal({1, 2, 1, 1, 1, 0}, conta(2))
        Assert.Equal({0, 0, 1, 0, 0, 0}, conta(3))
        Assert.Equal({0, 0, 0, 0, 1, 0}, conta(5))
        ' The mean band of each exercise: exercise 6 has band 6 for one pupil, none for the other.
        Assert.Equal({1.5, 2, 2.5, 3, 3.5, 3, 0}, Grafico(p.Chart2).Take(7))
        p.CreaGraficoPro(6, p.ChartLet)
        ' For exercise 6, one pupil (Rossi, "e") is in band 6 and none is in bands 1 to 5.
        Assert.Equal({0, 0, 0, 0, 0, 1}, Grafico(p.ChartLet))
        p.rbFemmine.Checked = True
        Assert.Equal("1 SU 2", p.txtAlunni.Text)
        ' Only Rossi is left, with her B in exercise 2.
        Assert.Equal({0, 1, 0, 0, 0, 0}, conta(2))
        p.rbMaschi.Checked = True
        Assert.Equal({1, 1, 1, 1, 1, 0}, conta(2))
        ' The fifth section is read too.
        p.rbTutti.Checked = True
        p.cbSezioni.SelectedIndex = 4
        ' Rossi's fifth line starts with C, which puts exercise 1 in band 3.
        Assert.Equal({1, 0, 0, 0, 0, 0}, conta(3))
        ' Salva PDF: the panel as one page.
        Attendi(300)
        Dim pdf As String = CartellaDoc & "classe.pdf"
        ' The folder paths use backslashes. Mono's dialog on this system is given the same path
        ' with forward slashes.
        ConDialogo(Sub(f) Salva(f, pdf.Replace("\"c, "/"c)), Sub() p.btnSenzaNomi.PerformClick())
        UnaPaginaConImmagine(pdf.Replace("\"c, "/"c))
    End Sub

    <Fact>
    Public Sub DiplomaConNomeDataLuogoSalvatoInPdf()
        NuovaCartella()
        ScriviAlunno(CartellaDati, "Rossi Anna_3B=ABC", "FJA")
        blnAutenticato = 1
        Dim g As New frmGestione
        g.Show()
        g.cbNomi.SelectedIndex = 0
        ConDialogo(Sub(f)
                       Dim d As frmDataLuogo = f
                       d.txtData.Text = "31/05/2026" : d.txtLuogo.Text = "Vicenza"
                       d.OK_Button.PerformClick()
                   End Sub, Sub() g.Button1.PerformClick())
        Dim dip As frmDiploma = Application.OpenForms.OfType(Of frmDiploma)().Single()
        Attendi(300)
        Assert.Equal({"Rossi Anna_3B", "31/05/2026", "Vicenza"}, {dip.lblNome.Text, dip.lblData.Text, dip.lblLuogo.Text})
        Dim pdf As String = (CartellaDoc & "Diploma di Rossi Anna_3B.pdf").Replace("\"c, "/"c)
        File.Delete(FilTemp)
        ConDialogo(Sub(f) Salva(f, pdf), Sub() dip.btnConNomi.PerformClick())
        UnaPaginaConImmagine(pdf)
        ' Back to the teacher's screen, not to the login.
        g.Dispose()
        dip.Button4.PerformClick()
        ' g was disposed, so the single visible frmGestione found here is one that Button4 opened.
        Assert.True(Application.OpenForms.OfType(Of frmGestione)().Single().Visible)
        Assert.Empty(Application.OpenForms.OfType(Of frmPW)())
    End Sub

    <Fact>
    Public Sub CreditsScorronoEChiudonoAllaFine()
        NuovaCartella()
        Dim errore As Exception = Nothing
        ' Exceptions thrown in the credits' event handlers on this thread reach ThreadException.
        ' They are recorded instead of ending the test.
        Dim h As Threading.ThreadExceptionEventHandler = Sub(s, e) errore = e.Exception
        AddHandler Application.ThreadException, h
        Dim c As New frmCredits
        c.Show()
        ' Longer than the box, so that it has to scroll.
        c.RTB.AppendText(String.Concat(Enumerable.Repeat(vbLf & "riga", 10)))
        c.RTB.SelectionStart = 0
        c.RTB.ScrollToCaret()
        ' After ScrollToCaret the first character must be visible at the top before the scrolling
        ' starts.
        Assert.True(c.RTB.GetPositionFromCharIndex(0).Y >= 0)
        Dim scorso As Boolean = False
        Dim fine As Date = Now.AddSeconds(20)
        While Not c.IsDisposed AndAlso errore Is Nothing AndAlso Now < fine
            ' A negative Y means the first line has moved above the top edge, so the text
            ' scrolled.
            If c.RTB.GetPositionFromCharIndex(0).Y < 0 Then scorso = True
            Attendi(20)
        End While
        RemoveHandler Application.ThreadException, h
        Assert.Null(errore)
        Assert.True(scorso)
        Assert.True(c.IsDisposed)
    End Sub

    <Fact>
    Public Sub SpostamentoSuFileGiaPresenteMostraErroreELasciaTutto()
        NuovaCartella()
        ScriviAlunno(CartellaDati, "Rossi Anna=ABC", "FJA")
        ScriviAlunno(CartellaArchivio, "Rossi Anna=ABC", "FKA")
        Dim g As New frmGestione
        g.Show()
        g.cbNomi.SelectedIndex = 0
        Risposte.Enqueue(DialogResult.Yes)
        ConMessaggi(Sub() g.btnSpostaInArchivio.PerformClick())
        ' Two boxes appear: the confirmation, answered Yes, and then an error because the archive
        ' already has a file of that name.
        Assert.Equal(2, Messaggi.Count)
        Assert.Equal("FJA", File.ReadAllLines(CartellaDati & "Rossi Anna=ABC.4s")(1))
        Assert.Equal("FKA", File.ReadAllLines(CartellaArchivio & "Rossi Anna=ABC.4s")(1))
        Assert.Equal({"Rossi Anna=ABC"}, g.cbNomi.Items.Cast(Of String)())
        ' Answering No keeps the file.
        Risposte.Enqueue(DialogResult.No)
        ConMessaggi(Sub() g.btnElimina.PerformClick())
        Assert.True(File.Exists(CartellaDati & "Rossi Anna=ABC.4s"))
    End Sub
End Class

''' <summary>
''' Start, login and settings: teacher registration and login, pupil and default-user login, the
''' settings window and the voice.
''' </summary>
Public Class AccessoTests
    ' The program's default form instances (My.Forms), which its own code shows.
    Private ReadOnly Forms As Object = GetType(frmPW).Assembly.GetType("TortaRio.My.MyProject") _
        .GetProperty("Forms", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)

    ''' <summary>Writes the teacher's file and returns his password, as frmNuovoUtente makes it.</summary>
    Private Function Docente() As String
        ' The file this writes holds these four values, one per line, as the registration test
        ' reads them back: name, place, province 2 and counter 0.
        NomeDocente = "Rossi Maria" : Luogo = "Roma" : Provincia = 2 : UltimoUtente = 0
        SalvaDocente()
        Return New frmNuovoUtente().FaPW(NomeDocente, Luogo)
    End Function

    ''' <summary>Shows the login screen again, so that it reads the teacher's file.</summary>
    Private Function Login() As frmPW
        ' Forms is typed Object, so this access is late-bound. It gives the default instance,
        ' which is the same frmPW that the program's own code shows and hides.
        Dim f As frmPW = Forms.frmPW
        f.Hide()
        f.Show()
        Return f
    End Function

    Private Sub Chiudi()
        ' Forms are hidden, not closed, so default instances stay undisposed and can be shown
        ' again by the next test. The two flags then go back to their logged-out values: no pupil,
        ' teacher not authenticated.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Hide()
        Next
        blnUtente = False
        blnAutenticato = 0
    End Sub

    <Fact>
    Public Sub RegistrazioneDocenteScriveDxnEPasswordValida()
        NuovaCartella()
        Dim f As New frmNuovoUtente
        f.Show()
        ' The trailing spaces are typed on purpose. The file checked below must hold the name and
        ' the place without them.
        f.txNome.Text = "Rossi Maria "
        f.txLuogo.Text = "Roma "
        f.cbProvince.SelectedIndex = 2
        ConMessaggi(Sub() f.OK_Button.PerformClick())
        Assert.Equal({"Rossi Maria", "Roma", "2", "0"}, File.ReadAllLines(Percorso & "\dx.n"))
        ' The first click writes the file and leaves the password in txPW. The second click, taken
        ' here, must bring back the login screen.
        Dim pw As String = f.txPW.Text
        f.OK_Button.PerformClick()
        Assert.True(CType(Forms.frmPW, Form).Visible)
        ConMessaggi(Sub() Assert.True(ControllaPW(NomeDocente, Luogo, pw)))
        Chiudi()
        ' The older layout holds the counter, in hex, on the third line.
        File.WriteAllLines(Percorso & "\dx.n", {"Rossi Maria", "Roma", "1A"})
        ApriDocente()
        ' The hex counter 1A gives 1×16 + 10 = 26.
        Assert.Equal(26, UltimoUtente)
    End Sub

    <Fact>
    Public Sub DocenteEntraConLaSuaPasswordEUnaSbagliataERifiutata()
        NuovaCartella()
        Dim pw As String = Docente()
        Dim f As frmPW = Login()
        f.txtDocente.Text = "ABCDE"
        ConMessaggi(Sub() f.btnDocente.PerformClick())
        Assert.Equal({"PASSWORD NON CORRETTA!"}, Messaggi)
        Assert.Equal(0, blnAutenticato)
        ' The password is typed in lower case and still accepted, so the teacher's check does not
        ' depend on case.
        f.txtDocente.Text = LCase(pw)
        ConMessaggi(Sub() f.btnDocente.PerformClick())
        ' Messaggi is not cleared between the two clicks, so a single entry means the right
        ' password opened no message box.
        Assert.Single(Messaggi)
        Assert.Equal(1, blnAutenticato)
        Assert.True(CType(Forms.frmGestione, Form).Visible)
        Chiudi()
    End Sub

    <Fact>
    Public Sub AlunnoEntraConLaSuaPasswordEUnaSconosciutaERifiutata()
        NuovaCartella()
        Docente()
        ' These three settings are read back after login as SessoEta, "MJN".
        Sesso = "M" : Eta = "J" : DSA = "N"
        Assert.True(CreaUtente("Bianchi Luca", "XY12"))
        Dim f As frmPW = Login()
        ' This password matches no pupil file.
        f.txtAlunno.Text = "AB99"
        ConMessaggi(Sub() f.btnAlunno.PerformClick())
        Assert.Equal({"PASSWORD NON CORRETTA!"}, Messaggi)
        Assert.False(blnUtente)
        ' The lower-case "xy12" must find the file saved as XYZ12's upper-case form "XY12", and
        ' NomeFile must carry the password in upper case.
        f.txtAlunno.Text = "xy12"
        ConMessaggi(Sub() f.btnAlunno.PerformClick())
        Assert.Single(Messaggi)
        Assert.True(blnUtente)
        Assert.Equal("Bianchi Luca", NomeAlunno)
        Assert.Equal("Bianchi Luca=XY12.4s", NomeFile)
        Assert.Equal("MJN", SessoEta)
        ' A pupil just created has an untouched results line of 22 "@".
        Assert.Equal(New String("@"c, 22), OB(1))
        Assert.True(CType(Forms.frmMenu, Form).Visible)
        Chiudi()
    End Sub

    <Fact>
    Public Sub DopoLEsciDelDocenteIlDiplomaTornaAlLogin()
        NuovaCartella()
        Dim pw As String = Docente()
        Dim f As frmPW = Login()
        f.txtDocente.Text = pw
        ' No ConMessaggi here: the right password is expected to open no message box.
        f.btnDocente.PerformClick()
        ' Button7, then OK on the date-and-place form, then the diploma's Button4 are pressed in
        ' turn. Afterwards no frmGestione may be open, and the login screen must be visible.
        CType(Forms.frmGestione, frmGestione).Button7.PerformClick()
        NomeAlunno = "UTENTE"
        Dim d As frmDataLuogo = Forms.frmDataLuogo
        d.Show()
        d.OK_Button.PerformClick()
        CType(Forms.frmDiploma, frmDiploma).Button4.PerformClick()
        Assert.Empty(Application.OpenForms.OfType(Of frmGestione)())
        Assert.True(f.Visible)
        Chiudi()
    End Sub

    <Fact>
    Public Sub UnaPasswordJollyERifiutata()
        NuovaCartella()
        Docente()
        Assert.True(CreaUtente("Bianchi Luca", "XYZ"))
        Dim f As frmPW = Login()
        ' "???" has exactly as many characters as XYZ, so used as a pattern over the
        ' "name=password.4s" files it would match. "*" would match any file. Both must be refused.
        For Each pw As String In {"*", "???"}
            f.txtAlunno.Text = pw
            ConMessaggi(Sub() f.btnAlunno.PerformClick())
        Next
        Assert.Equal({"PASSWORD NON CORRETTA!", "PASSWORD NON CORRETTA!"}, Messaggi)
        Chiudi()
    End Sub

    <Fact>
    Public Sub UtenteCreatoAlPrimoUsoESalvatoNelSuoFile()
        NuovaCartella()
        Docente()
        Dim f As frmPW = Login()
        ' An empty pupil password logs in the default user UTENTE.
        f.btnAlunno.PerformClick()
        Assert.Equal("UTENTE", NomeAlunno)
        Assert.True(blnUtente)
        Assert.True(CType(Forms.frmMenu, Form).Visible)
        Chiudi()
        ' A new user's file name is kept without the folder, so saving finds it.
        Assert.True(CreaUtente("Verdi Anna", "QW34"))
        ' Sessione is emptied to one slot before saving the new user.
        ReDim Sessione(0)
        ConMessaggi(Sub() SalvaUtente(NomeAlunno, Classe))
        ' No message box may open while saving.
        Assert.Empty(Messaggi)
        Assert.Equal(11, File.ReadAllLines(CartellaDati & "Verdi Anna=QW34.4s").Length)
    End Sub

    <Fact>
    Public Sub CreaUtenteRifiutaUnNomeGiaPresente()
        NuovaCartella()
        Assert.True(CreaUtente("Bianchi Luca", "XY12"))
        ' The password differs, but the name alone makes the user a duplicate.
        ConMessaggi(Sub() Assert.False(CreaUtente("Bianchi Luca", "ZZ99")))
        Assert.Equal({"Utente già esistente"}, Messaggi)
    End Sub

    <Fact>
    Public Sub ImpostazioniSalvateERilette()
        NuovaCartella()
        ' No pupil is logged in, so the settings go to the program's own file.
        blnUtente = False
        VoceSP.Velocita = 0
        NomeFontPredefinito = "DejaVu Serif" : MisuraFontPredefinito = 12
        Dim s As New ScegliVoce
        s.Show()
        ' Index 0 is the "no voice" entry, which the last test shows being refused. Index 1 is the
        ' first real voice.
        s.cbVoci.SelectedIndex = 1
        ' Three presses from speed 0 give speed 3.
        For i As Integer = 1 To 3 : s.btnPiu.PerformClick() : Next
        s.btnOK.PerformClick()
        Assert.False(s.Visible)
        ' The values are cleared so that LeggiImpostazioni must bring each one back from the file.
        NomeVocePrincipale = "" : VoceSP.Velocita = 0 : NomeFontPredefinito = ""
        LeggiImpostazioni()
        Assert.Equal(NomeCorto(0), NomeVocePrincipale)
        Assert.Equal(3, VoceSP.Velocita)
        Assert.Equal("DejaVu Serif", NomeFontPredefinito)
        Assert.Equal(12.0F, MisuraFontPredefinito)
        ' The voice read back from the file speaks; ANNULLA puts back the saved speed.
        Sincrono("Pronto")
        s = New ScegliVoce
        s.Show()
        ' This press takes the speed to 4. ANNULLA must then drop it back to the saved 3.
        s.btnPiu.PerformClick()
        ConMessaggi(Sub() s.Button3.PerformClick())
        Assert.Empty(Messaggi)
        Assert.Equal(3, VoceSP.Velocita)
        Assert.False(s.Visible)
    End Sub

    <Fact>
    Public Sub DopoTornaAlLoginLeImpostazioniNonScrivonoNelFileDellAlunno()
        NuovaCartella()
        Docente()
        Assert.True(CreaUtente("Bianchi Luca", "XYZ"))
        Dim f As frmPW = Login()
        f.txtAlunno.Text = "XYZ"
        f.btnAlunno.PerformClick()
        CType(Forms.frmMenu, frmMenu).btnEsci.PerformClick()
        ' The pupil's file as it stood at logout. It must be byte-for-byte the same after the
        ' settings are changed.
        Dim prima As String = File.ReadAllText(CartellaDati & "Bianchi Luca=XYZ.4s")
        ' The settings window is driven from this timer. The click below is still being handled
        ' while the window is up, so it can only be answered from a timer tick. The tick acts
        ' once, on the first visible ScegliVoce, and then stops.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim s As ScegliVoce = Application.OpenForms.OfType(Of ScegliVoce)().FirstOrDefault(Function(x) x.Visible)
                               If s Is Nothing Then Exit Sub
                               t.Stop()
                               s.cbVoci.SelectedIndex = 1 : s.btnPiu.PerformClick() : s.btnOK.PerformClick()
                           End Sub
        t.Start()
        ConMessaggi(Sub() f.btnImpostazioni.PerformClick())
        t.Dispose()
        Assert.Equal(prima, File.ReadAllText(CartellaDati & "Bianchi Luca=XYZ.4s"))
        Chiudi()
    End Sub

    <Fact>
    Public Sub ProvaLeggeIlTestoSelezionandoLeParoleESenzaEcoLegge()
        NuovaCartella()
        Dim uscita As New StringWriter
        Dim prima As TextWriter = Console.Out
        ' The speech engine writes each utterance to the console as "VOCE: …", so the output is
        ' captured to check what was spoken.
        Console.SetOut(uscita)
        Try
            Dim s As New ScegliVoce
            s.Show()
            s.cbVoci.SelectedIndex = 1
            zeppa = 0
            ' Each word read is selected in turn, the last one too.
            Dim inizi As New List(Of Integer)
            AddHandler s.rtb.SelectionChanged, Sub() inizi.Add(s.rtb.SelectionStart)
            s.Button2.PerformClick()
            Assert.Contains("VOCE: " & s.rtb.Text, uscita.ToString())
            ' The start of the last word, "matura!", must be among the recorded selection starts.
            ' This shows that the last word is selected too.
            Assert.Contains(s.rtb.Text.LastIndexOf("matura!"), inizi)
            s.Close()
            SenzaEco("Bravo!")
            ' Completion events are posted to this thread's context, so messages are pumped until
            ' speaking ends.
            While VoceStaParlando() : Application.DoEvents() : End While
            Assert.Contains("VOCE: Bravo!", uscita.ToString())
        Finally
            ' Restored in Finally, so a failed assert does not leave the console redirected for
            ' later tests.
            Console.SetOut(prima)
        End Try
    End Sub

    <Fact>
    Public Sub ScegliVoceRifiutaNessunaVoce()
        NuovaCartella()
        Dim s As New ScegliVoce
        s.Show()
        s.cbVoci.SelectedIndex = 0
        ConMessaggi(Sub() s.btnOK.PerformClick())
        Assert.Equal({"PRIMA DI INIZIARE" & vbCrLf & "DEVI SELEZIONARE UNA VOCE ITALIANA"}, Messaggi)
        ' After the refusal the window stays open.
        Assert.True(s.Visible)
        s.Close()
    End Sub
End Class

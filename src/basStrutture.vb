' Shared state and file helpers for the exercise program. Exercise texts and RTF come from the
' embedded resources through ApriTesto, ApriUnTesto and ApriRTF. Each pupil is one text file in
' the dati folder: ApriUtente loads it into OB, TutorialSN, SuggerimentiMin, SegnaVelocita and
' Sessione, s2 marks an exercise in OB, and SalvaUtente writes all of it back in the same line
' order. SistemaDati runs after every load and save to derive NumEserciziFatti and the speech
' speed. InitEsercizi must run before any user-file call, because it sets CartellaDati.
Imports System.IO
Imports System.Text
''' <summary>
''' Contiene tutte le variabili Pubbliche utilizzate nel programma
''' e le principali funzioni
''' </summary>
Module basStrutture
    Public NumProvince As Integer
    ''' <summary>
    ''' Row 0, 1 and 2 hold the three tab-separated fields of each Province.txt line; the second
    ''' index is the province number.
    ''' </summary>
    Public Province(2, 0) As String
    ''' <summary>
    ''' -1 means no province; ApriDocente also sets it when dx.n has no valid province line.
    ''' </summary>
    Public Provincia As Integer = -1
    Public NomeAlunno As String = ""
    Public NomeDocente As String = ""
    Public Luogo As String = ""
    ''' <summary>
    ''' Counter behind the four-digit hex user codes; CreaUtente raises it, and dx.n stores it in
    ''' hex through SalvaDocente and ApriDocente.
    ''' </summary>
    Public UltimoUtente As Integer = 0
    Public Posiz(6) As Integer
    Public LaData As String = ""
    Public NumEsercizio As Integer = 0
    Public TipEs, Obiett As Integer
    Public esercizio As String = ""
    Public Classe As String = ""
    Public NomeFile As String = ""
    Public Sesso As String = ""
    Public Eta As String = ""
    Public DSA As String = ""
    Public SessoEta As String = ""
    Public CartellaAttuale As String = ""
    Public CartellaDati As String = ""
    Public CartellaArchivio As String = ""
    Public CartellaDoc As String = ""
    Public CartellaVideo As String = ""
    Public FileAlunno As String = ""
    ''' <summary>
    ''' T1 holds the lines of the exercise text loaded last by TrovaTipo or an ApriTipo routine; T2
    ''' holds the text after "|" on ApriTipo11's answer lines.
    ''' </summary>
    Public T1(), T2() As String
    Public Obiettivo(5) As String
    Public ObCorto(5) As String
    ''' <summary>
    ''' OB(1) to OB(5) are one line per objective: position n holds "A" once exercise n is done, and
    ''' position 22 holds a character whose distance from "@" SistemaDati reads as a count.
    ''' </summary>
    Public OB(6) As String
    Public InizioEsercizi, durata As Integer
    Public ImmDaVisualizzare As String = ""
    Public SuggerimentoDaVisualizzare As String = ""
    Public NomeVideo As String = ""
    Public NumEserciziFatti(6) As Integer
    Public nit As Integer = 0
    Public risp As String = ""
    Public MaxTentativi As Integer = 5
    Public blnUtente As Boolean = False
    Public blnDocente As Boolean = False
    Public DataSessione As String
    Public TestoConsegna As String = ""
    Public NumeroNonSegnalate As Integer = 0
    Public NumeroVideo As Integer = 0
    Public DurataSessione As Integer
    Public RisCor(4) As String
    Public TutorialSN As String = ""
    ''' <summary>
    ''' Index 0 is left empty; the saved session lines start at index 1.
    ''' </summary>
    Public Sessione() As String
    Public SuggerimentiMin As String = ""
    ''' <summary>
    ''' Only its fifth character is used, decoded by ANALIZZA_V in SistemaDati.
    ''' </summary>
    Public SegnaVelocita As String = ""
    Public VelocitaAttuale As Integer = 0
    Public CodiceUtente As String = ""
    Sub InitProvince() 'Inizializza le Province della Combo  frmPresentazione
        Dim app As String = ""
        Dim p As Integer = 0
        Dim a() As String = ApriTesto("Province.txt")
        ' This is the upper bound, not the count: a resource of 100 lines gives 99.
        NumProvince = UBound(a)
        ReDim Province(3, NumProvince)
        For I = 0 To NumProvince
            app = a(I)
            ' A line with fewer than two tabs leaves p at 0, so Mid gets a negative length and
            ' raises an exception.
            p = InStr(app, vbTab)
            Province(0, I) = Mid(app, 1, p - 1)
            app = Mid(app, p + 1)
            p = InStr(app, vbTab)
            Province(1, I) = Mid(app, 1, p - 1)
            app = Mid(app, p + 1)
            Province(2, I) = app
        Next
    End Sub
    ''' <summary>
    ''' Index 0 of Obiettivo and ObCorto stays unused, so the index matches the objective number
    ''' kept in Obiett.
    ''' </summary>
    Sub InitEsercizi()
        Obiettivo(1) = "COMPRENSIONE D'ASCOLTO"
        Obiettivo(2) = "COMPRENSIONE DI UN TESTO"
        Obiettivo(3) = "RIASSUNTO"
        Obiettivo(4) = "MAPPE"
        Obiettivo(5) = "REVISIONE DEL TESTO"
        ObCorto(1) = "CAS-"
        ObCorto(2) = "CTE-"
        ObCorto(3) = "RIA-"
        ObCorto(4) = "MAP-"
        ObCorto(5) = "REV-"
        CartellaDati = PercorsoDati()
        CartellaArchivio = PercorsoArchivio()
        CartellaDoc = PercorsoDoc()
        CartellaVideo = PercorsoVideo()
    End Sub
    Function PercorsoDati() As String
        ' Keeps Percorso up to its last backslash, so the folder is a sibling of Percorso's last
        ' part: "C:\App\bin" gives "C:\App\dati\".
        Dim I As Integer = InStrRev(Percorso, "\")
        Dim p As String = Mid(Percorso, 1, I) & "dati\"
        Return p
    End Function
    Function PercorsoArchivio() As String
        Dim I As Integer = InStrRev(Percorso, "\")
        Dim p As String = Mid(Percorso, 1, I) & "Archivio\"
        Return p
    End Function
    Function PercorsoDoc() As String
        Dim I As Integer = InStrRev(Percorso, "\")
        Dim p As String = Mid(Percorso, 1, I) & "Doc\"
        Return p
    End Function
    Function PercorsoVideo() As String
        Dim I As Integer = InStrRev(Percorso, "\")
        Dim p As String = Mid(Percorso, 1, I) & "Video\"
        Return p
    End Function
    Function PercorsoRisorse() As String
        Dim I As Integer = InStrRev(Percorso, "\")
        Dim p As String = Mid(Percorso, 1, I) & "Risorse\"
        Return p
    End Function
    Function TrovaTipo(ByVal eserc As String) As Integer
        ' Besides returning the type on the first line, this leaves the whole text in T1 for the
        ' routine that shows the exercise.
        T1 = ApriTesto(eserc)
        Return CInt(T1(0))
    End Function
    Sub ApriTipo1b(ByVal eserc As String)
        T1 = ApriTesto(eserc)
    End Sub
    Sub ApriTipo2(ByVal eserc As String)
        T1 = ApriTesto(eserc)
        Try
            ' The seventh line holds the four correct answers as single characters; if the text is
            ' shorter, the exception is swallowed and RisCor keeps its earlier values.
            RisCor(1) = Mid(T1(6), 1, 1)
            RisCor(2) = Mid(T1(6), 2, 1)
            RisCor(3) = Mid(T1(6), 3, 1)
            RisCor(4) = Mid(T1(6), 4, 1)
        Catch ex As Exception
        End Try
    End Sub
    Sub ApriTipo3(ByVal eserc As String)
        T1 = ApriTesto(eserc)
    End Sub
    Sub ApriTipo4(ByVal eserc As String)
        T1 = ApriTesto(eserc)
    End Sub
    Sub ApriTipo5(ByVal eserc As String)
        T1 = ApriTesto(eserc)
    End Sub
    Sub ApriTipo6(ByVal eserc As String)
        T1 = ApriTesto(eserc)
    End Sub
    Sub ApriTipo7(ByVal eserc As String)
        T1 = ApriTesto(eserc)
    End Sub
    Sub ApriTipo9(ByVal eserc As String)
        T1 = ApriTesto(eserc)
    End Sub
    Sub ApriTipo10(ByVal eserc As String)
        T1 = ApriTesto(eserc)
    End Sub
    Function ApriTipo11(ByVal eserc As String) As String
        T1 = ApriTesto(eserc)
        Dim p, NumRisposte, messaggio As Integer
        NumRisposte = UBound(T1)
        ' Only lines from index 3 onward are answers; with three lines or fewer, T2 is not
        ' touched.
        If NumRisposte > 2 Then
            ReDim T2(NumRisposte)
            For messaggio = 0 To p
                T2(messaggio) = ""
            Next
            For messaggio = 3 To NumRisposte
                ' A line without "|" stays whole in T1 and leaves its T2 slot Nothing.
                p = InStr(T1(messaggio), "|")
                If p <> 0 Then
                    T2(messaggio) = Mid(T1(messaggio), p + 1)
                    T1(messaggio) = Mid(T1(messaggio), 1, p - 1)
                End If
            Next
        End If
        Dim Titolo As String
        ' The title is the second line; a text of a single line makes this index raise an
        ' exception.
        Titolo = T1(1)
        Return Titolo.Trim(""""c)
    End Function
    Sub ApriTipo13(ByVal eserc As String)
        T1 = ApriTesto(eserc)
    End Sub
    Function Codice(ByVal n As Integer) As String
        ' Mid from Len-3 keeps the last four characters: 26 gives "0001A" and then "001A", while
        ' 65536 gives "0000". ApriUtente reads back exactly four characters.
        Dim s As String = "000" & Hex$(n)
        Dim I As Integer = Len(s)
        Return Mid(s, I - 3)
    End Function
    Public Function VerificaPWAlunno(ByVal pw As String) As String
        ' Only letters and digits, as frmNuovoAlunno requires, so no wildcard can widen the pattern.
        ' Dir returns only the first matching file name, without the folder.
        If pw IsNot Nothing AndAlso Not pw.All(Function(ch) Char.IsLetterOrDigit(ch)) Then Return ""
        ' The password alone picks the file, so the caller gets the pupil's name from the returned
        ' "nome=pw.4s".
        Dim pat As String = CartellaDati & "*=" & pw & ".4s"
        Return Dir(pat, FileAttribute.Normal)
    End Function
    Public Function CreaUtente(ByVal nome As String, PWA As String) As Boolean
        If nome = "" Then
            MsgBox("Manca il nome dell'utente", MsgBoxStyle.Critical)
            Return False
        End If
        NomeAlunno = nome
        Dim s As String = ""
        ' Pupils are saved as nome=PW.4s, the default user as UTENTE.4s.
        Dim palun As String = CartellaDati & nome & If(nome = "UTENTE", "", "=*") & ".4s"
        ' The wildcard ignores the password, so a name already saved with any password is refused.
        s = Dir(palun, FileAttribute.Normal)
        If s <> "" Then
            MsgBox("Utente già esistente", MsgBoxStyle.Critical)
            Return False
        End If
        If NomeAlunno = "UTENTE" Then
            NomeFile = nome & ".4s"
        Else
            NomeFile = nome & "=" & PWA & ".4s"
        End If
        Dim k As Integer
        SessoEta = Sesso & Eta & DSA
        Dim NumFileAperto As Integer = FreeFile()
        Try
            ' The counter goes up before the file is written and is stored only when SalvaDocente
            ' writes dx.n.
            UltimoUtente += 1
            CodiceUtente = Codice(UltimoUtente)
            FileOpen(NumFileAperto, CartellaDati & NomeFile, OpenMode.Output)
            ' The line order here is the order ApriUtente reads: code and name, SessoEta, five OB
            ' lines, then TutorialSN, SuggerimentiMin and SegnaVelocita.
            PrintLine(NumFileAperto, CodiceUtente & NomeAlunno)
            PrintLine(NumFileAperto, SessoEta)
            For k = 1 To 5
                ' All "@" means no exercise marked, and SistemaDati reads the count as "@" minus
                ' "@", that is 0.
                PrintLine(NumFileAperto, "@@@@@@@@@@@@@@@@@@@@@@")
            Next
            PrintLine(NumFileAperto, "@@@@@@@@@@@@@@@@@@@@")
            PrintLine(NumFileAperto, "@@@@@@@@@@@@@@@@@@@@")
            PrintLine(NumFileAperto, "@@@@@")
            FileClose(NumFileAperto)
            Return True
        Catch Ex As Exception
            MsgBox(Ex.Message & NomeFile)
            Return False
        End Try
    End Function
    Public Sub SalvaUtente(ByVal nome As String, ByVal classe As String)
        Dim NumFile As Integer
        Dim s As String = ""
        Dim palun As String = ""
        palun = CartellaDati & NomeFile
        Dim insp As String
        Dim fileEx As Boolean = False
        fileEx = System.IO.File.Exists(palun)
        If Not fileEx Then
            MsgBox("Non trovo il file di " & nome, MsgBoxStyle.Critical)
            Exit Sub
        End If
        NumFile = FreeFile()
        ' Now.Minute is the minute within the hour, so this is the elapsed time only inside one
        ' hour; anything below 1 is stored as 1, e.g. start 50 and save 5 gives -45 and stores 1.
        durata = Now.Minute - InizioEsercizi
        If durata < 1 Then durata = 1
        FileOpen(NumFile, palun, OpenMode.Output)
        Try
            PrintLine(NumFile, CodiceUtente & NomeAlunno)
            PrintLine(NumFile, SessoEta)
            For I = 1 To 5
                PrintLine(NumFile, OB(I))
            Next
            PrintLine(NumFile, TutorialSN)
            PrintLine(NumFile, SuggerimentiMin)
            PrintLine(NumFile, SegnaVelocita)
            ' Only the sessions loaded by ApriUtente are rewritten and the current one is added
            ' after them without entering Sessione, so repeated saves in one session replace that
            ' last line rather than add lines.
            For I = 1 To UBound(Sessione)
                PrintLine(NumFile, Sessione(I))
            Next
            insp = DataSessione & " " & durata.ToString
            PrintLine(NumFile, insp)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        FileClose(NumFile)
        ' Recomputes NumEserciziFatti and the speed from the values just written.
        SistemaDati()
    End Sub
    ''' <summary>
    ''' nome is the file name without ".4s", such as the value VerificaPWAlunno returns minus its
    ''' extension.
    ''' </summary>
    Public Sub ApriUtente(ByVal nome As String)
        Dim palun As String = nome
        Dim NumFile As Integer
        Dim s As String = ""
        palun = CartellaDati & nome & ".4s"
        Dim prima As String
        Dim I As Integer = 0
        Dim k As Integer
        NumFile = FreeFile()
        If File.Exists(palun) = False Then
            MsgBox("Utente NON esistente", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Resets the array so that the file's session lines fill index 1 onward.
        ReDim Sessione(0)
        I = 0
        NomeFile = nome & ".4s"
        FileOpen(NumFile, palun, OpenMode.Input)
        ' The ten header lines are read outside any Try: a shorter file makes LineInput raise an
        ' exception to the caller.
        NomeAlunno = LineInput(NumFile)
        ' The first four characters are the code written by Codice; the rest is the name.
        CodiceUtente = Mid(NomeAlunno, 1, 4)
        NomeAlunno = Mid(NomeAlunno, 5)
        SessoEta = LineInput(NumFile)
        For k = 1 To 5
            OB(k) = LineInput(NumFile)
        Next
        TutorialSN = LineInput(NumFile)
        SuggerimentiMin = LineInput(NumFile)
        SegnaVelocita = LineInput(NumFile)
        Try
            While Not EOF(NumFile)
                I += 1
                ReDim Preserve Sessione(I)
                Sessione(I) = LineInput(NumFile)
            End While
        Catch ex As Exception
            MsgBox("Errore Lettura Dati per " & NomeAlunno)
        End Try
        Try
            FileClose(NumFile)
        Catch ex As Exception
            MsgBox("Errore in Chiusura")
        End Try
        SistemaDati()
    End Sub
    Public Sub ApriDocente()
        Dim NumFile As Integer
        Dim s As String = ""
        Dim palun As String = ""
        ' dx.n sits inside Percorso itself, unlike the data folders, which are siblings of it.
        palun = Percorso & "\dx.n"
        Dim prima As String
        Dim fileEs As Boolean = False
        fileEs = File.Exists(palun)
        If Not fileEs Then
            NomeDocente = ""
            Luogo = ""
            UltimoUtente = 0
            Exit Sub
        End If
        NumFile = FreeFile()
        FileOpen(NumFile, palun, OpenMode.Input)
        NomeDocente = LineInput(NumFile)
        Luogo = LineInput(NumFile)
        prima = LineInput(NumFile)
        ' A four-line file gives the province and then the hex counter; with only three lines the
        ' fourth read fails and the third line is taken as the hex counter with no province.
        Try
            Provincia = CInt(prima)
            ' Val of "&H1A" gives 26; a missing dx.n leaves the counter at 0, so the first code is
            ' "0001".
            UltimoUtente = Val("&H" & LineInput(NumFile))
        Catch ex As Exception
            Provincia = -1
            UltimoUtente = Val("&H" & prima)
        End Try
        FileClose(NumFile)
    End Sub
    Public Sub SalvaDocente()
        Dim NumFile As Integer
        Dim s As String = ""
        Dim palun As String = ""
        palun = Percorso & "\dx.n"
        NumFile = FreeFile()
        FileOpen(NumFile, palun, OpenMode.Output)
        PrintLine(NumFile, NomeDocente)
        PrintLine(NumFile, Luogo)
        PrintLine(NumFile, Provincia.ToString)
        ' Written without padding, e.g. 26 as "1A", which ApriDocente reads back with the "&H"
        ' prefix.
        PrintLine(NumFile, Hex(UltimoUtente))
        FileClose(NumFile)
    End Sub
    Sub SistemaDati()
        Dim I, NumOb, es As Integer
        NumOb = 0
        es = 0
        For I = 1 To 5
            ' Position 22 minus "@": "C" gives 3. A line shorter than 22 characters makes Asc get
            ' an empty string, and the exception is not caught here.
            NumEserciziFatti(I) = Asc(Mid(OB(I), 22)) - Asc("@"c)
        Next
        Try
            VoceSP.Velocita = ANALIZZA_V(Mid(SegnaVelocita, 5, 1))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub CaricaRTF(ByVal r As RichTextBox, ByVal s As String)
        Using ff As New MemoryStream
            ' s must already be RTF markup, such as the text returned by ApriRTF or
            ' ApriRTFEsterno.
            Dim bb() As Byte = System.Text.Encoding.UTF8.GetBytes(s)
            ff.Write(bb, 0, bb.Length)
            ' Write leaves the position at the end, so the stream is rewound for LoadFile to read
            ' from the first byte.
            ff.Seek(0, SeekOrigin.Begin)
            r.LoadFile(ff, RichTextBoxStreamType.RichText)
        End Using
    End Sub
    Sub s2()
        Try
            ' Marks exercise NumEsercizio of objective Obiett; position 22 then gets that exercise
            ' number, so NumEsercizio 3 stores "C".
            Mid(OB(Obiett), NumEsercizio, 1) = "A"
            Mid(OB(Obiett), 22, 1) = Chr(Asc("@"c) + NumEsercizio)
            ' Any error, such as NumEsercizio 0 giving the Mid statement a start below 1, is
            ' swallowed, and nothing is saved.
            SalvaUtente(NomeAlunno, Classe)
        Catch ex As Exception
        End Try
    End Sub
    Sub MostraTutorial(ByVal T As String)
        ' The path goes through the shared NomeVideo; exceptions from the modal dialog are
        ' swallowed.
        NomeVideo = PercorsoVideo() & T
        Try
            frmVideo.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub
    Public Function ApriTestoEsterno(ByVal t As String) As String()
        Dim pEs As String = ""
        Try
            pEs = My.Computer.FileSystem.ReadAllText(t, Encoding.UTF8)
            ' Any LF left on a piece is removed next, so the lines end up free of CR and LF
            ' whether Split used the CR alone or the CrLf pair.
            Dim al() As String = pEs.Split(vbCrLf)
            Dim n, I As Integer
            For I = 0 To UBound(al)
                al(I) = al(I).Replace(vbLf, "")
            Next
            n = UBound(al)
            ' Drops one trailing blank line; an empty file gives an array with no elements.
            If Trim(al(n)) = "" Then
                ReDim Preserve al(n - 1)
            End If
            Return al
        Catch ex As Exception
            MsgBox("Ecco:" & ex.Message)
            ' On error the caller gets one element holding Nothing.
            Dim al(0) As String
            Return al
        End Try
    End Function
    Public Function ApriTesto(ByVal t As String) As String()
        ' Maps a file name to a resource name: "Es-01.txt" becomes "Es_01"; anything from the
        ' first ".txt" on is cut.
        t = t.Replace("-", "_")
        Dim p As Integer = InStr(LCase(t), ".txt")
        If p <> 0 Then t = Mid(t, 1, p - 1)
        Dim r As String = ""
        Dim r1() As String
        Dim al() As String
        Dim I, n As Integer
        Try
            r = My.Resources.ResourceManager.GetObject(t)
            ' A missing resource gives Nothing, so Split raises an exception and the Catch returns
            ' one element holding Nothing.
            r1 = r.Split(vbLf)
            For I = 0 To UBound(r1)
                r1(I) = r1(I).Replace(vbLf, "")
                r1(I) = r1(I).Replace(vbCr, "")
            Next
            n = UBound(r1)
            If Trim(r1(n)) = "" Then
                ReDim Preserve r1(n - 1)
            End If
            Return r1
        Catch ex As Exception
            Dim aa(0) As String
            Return aa
        End Try
    End Function
    Public Function ApriUnTesto(ByVal t As String) As String
        t = t.Replace("-", "_")
        Dim p As Integer = InStr(LCase(t), ".txt")
        If p <> 0 Then t = Mid(t, 1, p - 1)
        Dim r As String = ""
        ' With no Try, a missing name returns Nothing, as ResourceManager.GetObject does.
        r = My.Resources.ResourceManager.GetObject(t)
        Return r
    End Function
    Public Function ApriRTF(ByVal t As String) As String
        t = t.Replace("-", "_")
        Dim p As Integer = InStr(LCase(t), ".rtf")
        If p <> 0 Then t = Mid(t, 1, p - 1)
        Dim r As String = ""
        Try
            ' A missing resource leaves r Nothing without a message; only an exception such as a
            ' failed conversion is shown.
            r = My.Resources.ResourceManager.GetObject(t)
        Catch ex As Exception
            MsgBox(ex.Message & " " & t)
        End Try
        Return r
    End Function
    Public Function ApriRTFEsterno(ByVal t As String) As String
        Dim s As String = ""
        Try
            ' The path is built before the read, so the message shows the full Risorse path.
            t = PercorsoRisorse() & t
            s = My.Computer.FileSystem.ReadAllText(t)
        Catch ex As Exception
            MsgBox(ex.Message & " " & t)
        End Try
        Return s
    End Function
    Public Function ANALIZZA_V(ByVal S As String) As Integer
        Dim N As Integer = 0
        Dim S1 As String = ""
        Try
            ' "@" plus n gives n: "E" gives 5, while lowercase letters exceed 32 and come back
            ' negative, "e" giving 37 and then -5. An empty string shows a message and returns 0.
            N = Asc(S) - Asc("@"c)
        Catch ex As Exception
            MsgBox(S)
        End Try
        If N > 32 Then
            N -= 32
            N *= -1
        End If
        Return N
    End Function
    Public Function AnnoScol() As String
        Dim mese, anno As Integer
        mese = Now.Month
        anno = Now.Year
        ' The school year starts in July: in month 3 of year Y this gives "Y-1" to "Y", in month 9
        ' "Y" to "Y+1". Since + binds tighter than &, anno + 1 is added before joining.
        If mese < 7 Then anno -= 1
        AnnoScol = anno & "-" & anno + 1
    End Function
    Sub MostraVideo()
        ' Objectives 1 to 5 each have a tutorial; any other value shows nothing and leaves
        ' NumeroVideo as it was.
        Select Case Obiett
            Case 1
                NumeroVideo = 1
                MostraTutorial("Tutorial_01.mp4")
            Case 2
                NumeroVideo = 2
                MostraTutorial("Tutorial_02.mp4")
            Case 3
                NumeroVideo = 3
                MostraTutorial("Tutorial_03.mp4")
            Case 4
                NumeroVideo = 4
                MostraTutorial("Tutorial_04.mp4")
            Case 5
                NumeroVideo = 5
                MostraTutorial("Tutorial_05.mp4")
        End Select
    End Sub
    Public Function UnoSpazio(ByVal t As String) As String
        ' Removes the space before each mark first, then adds one after it: "Ciao ,come stai ?"
        ' becomes "Ciao, come stai? ", trailing space included.
        t = t.Replace(" .", ".")
        t = t.Replace(" ?", "?")
        t = t.Replace(" !", "!")
        t = t.Replace(" ,", ",")
        t = t.Replace(" ;", ";")
        t = t.Replace(" :", ":")
        t = t.Replace(" )", ")")
        t = t.Replace(".", ". ")
        t = t.Replace("?", "? ")
        t = t.Replace("!", "! ")
        t = t.Replace(",", ", ")
        t = t.Replace(";", "; ")
        t = t.Replace(":", ": ")
        ' Collapses the runs of spaces the step above can create.
        t = t.Replace("   ", " ")
        t = t.Replace("  ", " ")
        Return t
    End Function
    Public Sub SistemaSelezione(ByVal rtb As RichTextBox)
        'Attenzione, SpaziInizio e SpaziFine sono in basDiz
        'SPAZI  ad esigenze diverse presuppongono vocabolari diversi
        Do
            Try
                ' Each pass moves the start right by one while the first selected character is
                ' listed in SpaziInizio; Continue Do repeats until it is not, or the selection is
                ' empty.
                If rtb.SelectedText <> "" AndAlso InStr(SpaziInizio, Mid(rtb.SelectedText, 1, 1)) Then rtb.Select(rtb.SelectionStart + 1, Len(rtb.SelectedText) - 1) : Continue Do
            Catch ex As Exception
            End Try
            ' Any exception also ends the loop, leaving the selection as it stands.
            Exit Do
        Loop
        Do
            Try
                ' Shrinks the selection while its last character is listed in SpaziFine. The length
                ' comes from SelectedText, since under Mono a selection across a wrapped line has a
                ' SelectionLength one more.
                If rtb.SelectedText <> "" AndAlso InStr(SpaziFine, Right(rtb.SelectedText, 1)) Then rtb.SelectionLength = Len(rtb.SelectedText) - 1 : Continue Do
            Catch ex As Exception
            End Try
            Exit Do
        Loop
    End Sub
End Module

' Loads and saves the user settings (voice, speech speed, default font name and size) as four
' lines in Project_4S.cfg inside the spelling-dictionary folder, and runs startup. Inizia sets up
' the voice before anything else and ends the program if none is found, then sets up spelling so
' PercorsoOrtografici is known before LeggiImpostazioni reads the file.
Imports System.IO

Module basImpostazioni

    Public blnSchermoIntero As Boolean = False

    Sub LeggiImpostazioni()
        ChDrive(My.Application.Info.DirectoryPath)
        ChDir(My.Application.Info.DirectoryPath)
        If PercorsoOrtografici <> "" Then
            If Not File.Exists(PercorsoOrtografici & "\Project_4S.cfg") Then
                ScegliVoce.ShowDialog()
            End If
            ' Lines are read in the order SalvaImpostazioni writes them, so the two must change
            ' together.
            Using sr As New StreamReader(PercorsoOrtografici & "\Project_4S.cfg", False)
                Dim vvoce As String = sr.ReadLine
                ' An empty voice line keeps the voice found by InitVoce.
                If vvoce <> "" Then NomeVocePrincipale = vvoce
                Velocita = CInt(sr.ReadLine)
                NomeFontPredefinito = sr.ReadLine
                MisuraFontPredefinito = CSng(sr.ReadLine)
            End Using
        End If
        If NomeFontPredefinito = "" Then NomeFontPredefinito = "Verdana"
        ' A size outside 8 to 36 falls back to 14: 40 becomes 14, while 8 is kept.
        If MisuraFontPredefinito < 8 Or MisuraFontPredefinito > 36 Then MisuraFontPredefinito = 14
        FontPredefinito = New Font(NomeFontPredefinito, MisuraFontPredefinito, FontStyle.Regular)
        ' Only an upper cap applies to speed.
        If Velocita > 8 Then Velocita = 8
        Parlante = NomeVocePrincipale
        Volume = 99
        ' The bound NumVoci is inclusive; with no name match, intParlante keeps its previous
        ' value.
        For I As Integer = 0 To NumVoci
            If NomeVocePrincipale = NomeVoce(I) Then
                intParlante = I
            End If
        Next
    End Sub
    Sub SalvaImpostazioni()
        If PercorsoOrtografici = "" Then Exit Sub
        Using sw As New StreamWriter(PercorsoOrtografici & "\Project_4S.cfg", False)
            sw.WriteLine(NomeVocePrincipale)
            sw.WriteLine(Velocita.ToString)
            sw.WriteLine(NomeFontPredefinito)
            ' CInt rounds the size half to even, so 14.5 is saved as 14.
            sw.WriteLine(CStr(CInt(MisuraFontPredefinito)))
        End Using
    End Sub
    Sub Inizia()
        InitVisualizza()
        InitSugger()
        InitVoce()
        If NomeVocePrincipale = "" Then
            SplashScreen1.Visible = False

            MsgBox("Installare la voce italiana di Microsoft Speech Platform 11.0", MsgBoxStyle.Critical)
            End
        End If
        InitOrtografia()
        If PercorsoOrtografici = "" Then
            MsgBox("Non trovo i dizionari ortografici", MsgBoxStyle.Critical)
        End If
        LeggiImpostazioni()
        CreaPercorsoClipart()
        CreaPercorsoSuoni()
        Clipboard.Clear()
        Lex = Percorso & "\it-IT.lex"
        If File.Exists(Lex) Then
            AggiungiLexicon(Lex)
        End If
        ScegliLingua()
        InitEsercizi()
        InitProvince()
    End Sub

End Module

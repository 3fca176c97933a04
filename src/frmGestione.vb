' Manages the .4s student files kept in a data folder and an archive folder. btnArchivio switches
' which folder is listed, and blnDati and the shared CartellaAttuale track that choice. Each
' action that changes files or folders ends by refilling cbNomi through RiempiElenco. The selected
' name goes to the shared NomeAlunno before other forms are opened, and closing this form shows
' frmPW again.
Imports System.IO

Public Class frmGestione

    ''' <summary>
    ''' True while cbNomi lists CartellaDati and False while it lists CartellaArchivio; it sets the
    ''' move direction and the button labels.
    ''' </summary>
    Dim blnDati As Boolean = True


    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.Close()
    End Sub

    Private Sub frmGestione_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' With ControlBox off, ESCI is the only way out, and closing always brings back frmPW and
        ' ends the teacher's rights.
        blnAutenticato = 0
        frmPW.Show()
        sfondo.Visible = False
    End Sub

    Private Sub frmGestione_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus
        sfondo.Visible = False
    End Sub


    Private Sub frmGestione_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Text = My.Application.Info.Title

        ' Always starts on the data folder, matching blnDati's initial True. RiempiElenco reads
        ' CartellaAttuale, so it must be set first.
        CartellaAttuale = CartellaDati
        RiempiElenco()

    End Sub

    Public Sub RiempiElenco()
        ' Aggiunge i nomi dei file nella "cartella/directory" Dati
        Dim aDirFiles() As String
        Dim sLbl As String = ""

        ' Only .4s files in the current folder are listed, by name without extension, and UTENTE
        ' is left out. The folder is read again on every call.
        aDirFiles = IO.Directory.GetFiles(CartellaAttuale, "*.4s")
        cbNomi.Items.Clear()

        For Each sFileName As String In aDirFiles
            sLbl = Path.GetFileNameWithoutExtension(sFileName)
            If sLbl <> "UTENTE" Then cbNomi.Items.Add(sLbl)

        Next

    End Sub

    Private Sub lstAlunni_Click(sender As Object, e As EventArgs) Handles cbNomi.Click


    End Sub

    ''' <summary>
    ''' Builds a run of right-aligned numeric fields from characters 1 to 20 and 22 of S, skipping
    ''' character 21. S needs at least 22 characters, since Asc of an empty Mid throws.
    ''' </summary>
    Public Function ANALIZZA(ByVal S As String) As String
        ' trasforma i caratteri di una stringa in numeri da importare nella grid 
        Dim carat As String
        ' il Diario è costituito da una frase
        Dim Q, C As Integer
        carat = "" : Q = 0 : C = 0
        Dim P As String = ""
        For Q = 1 To 20
            ' Each code is Asc minus 64, so "A" gives 1, shown as "  1". For "a", 97-64=33 is
            ' above 32, so 32 more is taken off and it shows as "- 1". Letters give
            ' three-character fields.
            C = Asc(Mid(S, Q, 1)) - 64
            If C > 32 Then
                P = (C - 32).ToString
                If Len(P) > 1 Then P = "-" & P Else P = "- " & P
            Else
                P = C.ToString
                If Len(P) > 1 Then P = " " & P Else P = "  " & P
            End If
            carat = carat & P
        Next
        ' Character 22 gives one final unsigned value, right-aligned in three places when it has
        ' one digit: "   5" is cut to "  5".
        C = Asc(Mid(S, 22, 1)) - 64
        P = "   " & C
        If Len(P) > 3 Then P = Mid(P, 2)
        carat = carat & P
        ANALIZZA = carat
    End Function

    Private Sub lstAlunni_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbNomi.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Creates the archive folder when it is missing. False, after a message, when it can't be made.
    ''' </summary>
    Private Function CreaArchivio() As Boolean
        If (Not IO.Directory.Exists(CartellaArchivio)) Then
            Try
                IO.Directory.CreateDirectory(CartellaArchivio)

            Catch ex As Exception
                MsgBox("Problemi nella creazione della cartella Archivio", MsgBoxStyle.Critical)

                Return False
            End Try
        End If
        Return True
    End Function

    Private Sub btnSpostaInArchivio_Click(sender As Object, e As EventArgs) Handles btnSpostaInArchivio.Click

        If cbNomi.SelectedIndex < 0 Then Exit Sub

        Dim sFile As String

        ' CreaArchivio runs in both directions, so a move back to the data folder also stops if
        ' the archive folder can't be made.
        If Not CreaArchivio() Then Exit Sub

        Dim Z As Integer = 0

        NomeAlunno = cbNomi.SelectedItem.ToString

        If blnDati Then

            Z = MsgBox("Sposto " & NomeAlunno & " nell'archivio?", MsgBoxStyle.YesNo)
            If Z = MsgBoxResult.No Then Exit Sub

            sFile = cbNomi.SelectedItem.ToString & ".4s"

            Try
                ' Paths are plain concatenations, so CartellaDati and CartellaArchivio must end
                ' with a path separator. If File.Move throws, for example because the target
                ' exists, its message is shown and the list is not refilled.
                File.Move(CartellaDati & sFile, CartellaArchivio & sFile)
                RiempiElenco()

                MsgBox(NomeAlunno & " trasferito.", MsgBoxStyle.Information)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Exit Sub
        Else
            Z = MsgBox("Sposto " & NomeAlunno & " nei Dati?", MsgBoxStyle.YesNo)
            If Z = MsgBoxResult.No Then Exit Sub

            sFile = cbNomi.SelectedItem.ToString & ".4s"

            Try
                File.Move(CartellaArchivio & sFile, CartellaDati & sFile)
                RiempiElenco()
                MsgBox(NomeAlunno & " trasferito.", MsgBoxStyle.Information)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub btnElimina_Click(sender As Object, e As EventArgs) Handles btnElimina.Click

        If cbNomi.SelectedIndex < 0 Then Exit Sub

        Dim sFile As String

        Dim Z As Integer = MsgBox("VUOI ELININARE I DATI DI " & cbNomi.SelectedItem.ToString & "?", MsgBoxStyle.YesNo)
        If Z = MsgBoxResult.No Then Exit Sub

        ' Deletes from whichever folder is shown, via CartellaAttuale. If the file is already
        ' gone, nothing is deleted and the list entry stays.
        sFile = CartellaAttuale & cbNomi.SelectedItem.ToString & ".4s"
        If File.Exists(sFile) Then
            File.Delete(sFile)
            ' Drops the entry directly instead of rereading the folder with RiempiElenco.
            cbNomi.Items.RemoveAt(cbNomi.SelectedIndex)
            cbNomi.Refresh()


        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Apre la Form frmDataLuogo per l'inserimento di anagrafica, data, luogo e diario 
        ' The list holds file names ("Rossi Anna_3B=ABC"): the diploma takes the name before "=".
        If cbNomi.SelectedIndex < 0 Then Exit Sub
        NomeAlunno = Split(cbNomi.SelectedItem.ToString, "=")(0)
        If NomeAlunno <> "" Then frmDataLuogo.ShowDialog()

    End Sub

    Private Sub btnNuovo_Click(sender As Object, e As EventArgs) Handles btnNuovo.Click
        frmNuovoAlunno.ShowDialog()
        ' Disposing the default instance makes the next ShowDialog start from a new form. The
        ' refill then lists any file it created.
        frmNuovoAlunno.Dispose()
        RiempiElenco()
    End Sub

    Private Sub btnPDF_Click(sender As Object, e As EventArgs) Handles btnPDF.Click
        frmPDF.ShowDialog()
    End Sub

    Private Sub btnArchivio_Click(sender As Object, e As EventArgs) Handles btnArchivio.Click

        If blnDati Then
            ' Switching to the archive is refused when the folder can't be created, and labels,
            ' blnDati and CartellaAttuale stay unchanged.
            If Not CreaArchivio() Then Exit Sub
            btnArchivio.Text = "Torna ai Dati"
            btnSpostaInArchivio.Text = "Sposta in Dati"
            Label1.Text = "Project 4s - Gestione Archivio"
            blnDati = False
            CartellaAttuale = CartellaArchivio
        Else
            btnArchivio.Text = "Vai all'Archivio"
            btnSpostaInArchivio.Text = "Sposta in Archivio"
            Label1.Text = "Project 4s - Gestione Dati"
            blnDati = True
            CartellaAttuale = CartellaDati

        End If
        RiempiElenco()

    End Sub

    Private Sub frmGestione_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        sfondo.Visible = False

    End Sub

    Private Sub btnMostra_Click(sender As Object, e As EventArgs) Handles btnMostra.Click
        ' blnDocente is set even when nothing is selected. Unlike Button1, NomeAlunno gets the
        ' whole entry with no split on "=", and frmStatistiche opens without blocking this form.
        blnDocente = True
        If cbNomi.SelectedIndex < 0 Then Exit Sub
        NomeAlunno = cbNomi.SelectedItem.ToString
        frmStatistiche.Show()
    End Sub
End Class

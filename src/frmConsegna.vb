Imports System.Windows.Forms

Public Class frmConsegna

    ''' <summary>
    ''' Stops any reading in progress so the speech does not go on after the window closes.
    ''' </summary>
    Private Sub frmConsegna_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'NOME: FermaVoce
        'DESCRIZIONE: se stava leggendo lo ferma
        VoceSP.FermaVoce()
    End Sub

    Private Sub frmConsegna_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'NOME: Paramatri iniziali maschera frmConsegna
        Me.Icon = frmPW.Icon
        Me.Text = My.Application.Info.Title
        lblConsegna.Text = basStrutture.TestoConsegna
        Label2.Text = ""
        Label3.Text = ""
        If basStrutture.NumeroNonSegnalate > 0 Then
            Dim messaggio As String = "ATTENZIONE: "
            ' A count of 1 takes the singular wording and any larger count takes the plural.
            If basStrutture.NumeroNonSegnalate = 1 Then
                messaggio &= "c'è 1 errore non segnalato."
            Else
                messaggio &= "ci sono " & CStr(basStrutture.NumeroNonSegnalate) & " errori non segnalati."
            End If
            Label2.Text = messaggio
            Label3.Text = "Evidenziali con il mouse e correggili manualmente."
            Panel1.Visible = True
        Else
            Panel1.Visible = False
        End If
    End Sub

    Private Sub btnConsegna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConsegna.Click

        ' The title is read first and the parts are joined with spaces. Label2 and Label3 are empty
        ' when every error was flagged, so they add no text.
        Dim testo As String = Label1.Text & " " & lblConsegna.Text & " " & Label2.Text & " " & Label3.Text
        testo = testo.Replace("M1", "emme uno")
        testo = testo.Replace("M2", "emme due")
        ' The longest arrow run is replaced first, or "→ → →" would be read as "freccia freccia
        ' freccia" instead of "frecce".
        testo = testo.Replace("→ → →", "frecce")
        testo = testo.Replace("→ →", "frecce")
        testo = testo.Replace("→", "freccia")
        VoceSP.SenzaEco(testo)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.Close()
    End Sub
End Class

Imports System.IO

''' <summary>
''' The results of one pupil, section by section: the logged-in pupil, or for the teacher
''' (blnDocente) the pupil file NomeAlunno in CartellaAttuale.
''' </summary>
Public Class frmStatistiche

    Private Sub frmStatistiche_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Icon = frmPW.Icon
        Text = My.Application.Info.Title
        Dim righe(5) As String
        If blnDocente Then
            ' Line 1 is the code and the name, line 2 sex, age and DSA, then one line a section.
            Dim a() As String = File.ReadAllLines(CartellaAttuale & NomeAlunno & ".4s")
            lblNome.Text = Mid(a(0), 5)
            Array.Copy(a, 2, righe, 1, 5)
        Else
            lblNome.Text = NomeAlunno
            Array.Copy(OB, 1, righe, 1, 5)
        End If
        dgRisultati.Columns.Add("Sezione", "SEZIONE")
        For I As Integer = 1 To 20
            dgRisultati.Columns.Add("E" & I, I.ToString)
        Next
        dgRisultati.Columns.Add("Fatti", "FATTI")
        For I As Integer = 1 To 5
            ' ANALIZZA gives the 20 exercises in fields of three characters, then the last done.
            Dim campi As String = frmGestione.ANALIZZA(righe(I))
            Dim riga As New List(Of Object) From {Obiettivo(I)}
            For k As Integer = 0 To 19
                riga.Add(Trim(Mid(campi, k * 3 + 1, 3)))
            Next
            ' The last done takes four characters from 10 on ("  20").
            riga.Add(Trim(Mid(campi, 61)))
            dgRisultati.Rows.Add(riga.ToArray())
        Next
    End Sub

    Private Sub btnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChiudi.Click
        Close()
    End Sub
End Class

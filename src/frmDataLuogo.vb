''' <summary>
''' Asks the date and the place of the diploma of NomeAlunno, then opens it.
''' </summary>
Public Class frmDataLuogo

    Private Sub frmDataLuogo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Icon = frmPW.Icon
        Text = My.Application.Info.Title
        ' Prefilled with today as day/month/year; the place starts from the shared Luogo.
        txtData.Text = Format(Now, "dd/MM/yyyy")
        txtLuogo.Text = Luogo
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' A field that is blank or only spaces keeps the dialog open and leaves LaData and Luogo
        ' unchanged.
        If Trim(txtData.Text) = "" Or Trim(txtLuogo.Text) = "" Then
            MsgBox("Compilare i campi!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' The trimmed values are stored in the shared LaData and Luogo before frmDiploma is shown.
        LaData = Trim(txtData.Text)
        Luogo = Trim(txtLuogo.Text)
        Close()
        frmDiploma.Show()
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        ' Cancelling closes without storing anything or opening the diploma.
        Close()
    End Sub
End Class

''' <summary>
''' A form that registers a new user. It checks the province, name and place, then derives a
''' password from the name and place and shows it in txPW. It stores the trimmed values in shared
''' variables and calls SalvaDocente. A second click on OK closes the form, and every close shows
''' frmPW. If file d already exists when the form loads, the form closes straight away.
''' </summary>
Public Class frmNuovoUtente
    Dim itm(4) As String, d As String = basApiLeggiXme.Percorso & "\dx.n"

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' After a successful save the caption becomes "CHIUDI", so the same button then only
        ' closes the form.
        If OK_Button.Text = "CHIUDI" Then Me.Close() : Exit Sub
        If Not Verifica() Then Exit Sub
        NomeDocente = Trim(txNome.Text)
        Luogo = Trim(txLuogo.Text)
        UltimoUtente = 0
        SalvaDocente()
        OK_Button.Text = "CHIUDI"
    End Sub

    Private Sub frmNuovoUtente_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Every close path comes through here, including Annulla and the close during Load.
        frmPW.Show()
    End Sub
    Private Sub MessaggioTasti_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub


    Private Sub NuovoUtente_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Icon = frmPW.Icon
        cbProvince.Items.Clear()
        ' The loop runs from 0 to NumProvince inclusive, so list index i matches Province(1, i),
        ' and Provincia later stores that same index.
        For i = 0 To NumProvince
            cbProvince.Items.Add(Province(1, i))
        Next

        If IO.File.Exists(d) Then
            Me.Close()
            frmPW.Show()
        End If

    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAnnulla.Click
        Close()
    End Sub
    Private Sub txPW_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txPW.KeyUp
        If e.KeyValue = 13 Then
            ' Enter can leave line-feed or carriage-return characters, so both are trimmed from
            ' the ends.
            txPW.Text = txPW.Text.Trim(Chr(10))
            txPW.Text = txPW.Text.Trim(Chr(13))
        End If
    End Sub

    Public Function Verifica() As Boolean
        If cbProvince.SelectedIndex = -1 Then
            MsgBox("Scegliere la provincia", MsgBoxStyle.Critical)
            Verifica = False : Exit Function
        End If

        If txNome.Text = "" Or txLuogo.Text = "" Or txPW.Text = "" Then
            MsgBox("Compilare i campi prima di impostare!", MsgBoxStyle.Critical)
            Verifica = False : Exit Function
        End If

        ' These are the placeholder texts, which count as empty.
        If txNome.Text = "Cognome e Nome" Or txLuogo.Text = "Luogo" Then
            MsgBox("Compilare i campi prima di impostare!", MsgBoxStyle.Critical)
            Verifica = False : Exit Function
        End If

        ' The typed password only has to be non-empty, because it is replaced here by the derived
        ' one.
        txPW.Text = FaPW(txNome.Text, txLuogo.Text)
        btnAnnulla.Visible = False

        MsgBox("Ora copia la tua password e non dimenticarla", MsgBoxStyle.Information)
        Verifica = True

    End Function


    Function FaPW(ByVal N As String, ByVal L As String) As String
        N = Trim(N)
        L = Trim(L)
        If N = "" Then MsgBox("Manca il nome", MsgBoxStyle.Critical) : FaPW = "" : Exit Function
        If L = "" Then MsgBox("Manca il luogo", MsgBoxStyle.Critical) : FaPW = "" : Exit Function

        Dim x, X1, a, E1 As String, i, ii, r As Integer
        a = "Y" : E1 = "A"
        x = "" : ii = 0
        x = N & L & "GF"
        r = 0
        ' Each character code of name, place and "GF" is added up. For example, "A" and "B" give
        ' "ABGF", which sums to 272.
        For i = 1 To Len(x) : r = r + Asc(Mid(x, i, 1)) : Next
        ' 272 Xor 4095 is 3823, which is hex "EEF". Inserting "Y" and "A" then gives "EYEAF".
        X1 = Hex(r Xor 4095)
        X1 = Mid(X1, 1, 1) & a & Mid(X1, 2, 1) & E1 & Mid(X1, 3)
        x = ""
        x = X1
        For i = 1 To Len(x) : ii = ii + Asc(Mid(x, i, 1)) : Next
        ' The codes of "EYEAF" sum to 362, and 362 Mod 5 is 2.
        r = ii Mod 5
        ' The string is rotated left by r characters, so case 2 turns "EYEAF" into "EAFEY". When r
        ' is 0 the string is left unchanged.
        Select Case r
            Case 1
                x = Mid(x, 2) & Mid(x, 1, 1)
            Case 2
                x = Mid(x, 3) & Mid(x, 1, 2)
            Case 3
                x = Mid(x, 4) & Mid(x, 1, 3)
            Case 4
                x = Mid(x, 5) & Mid(x, 1, 4)
        End Select
        X1 = x
        FaPW = X1
    End Function

    Private Sub cbProvince_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbProvince.MouseDown
        cbProvince.DropDownStyle = Windows.Forms.ComboBoxStyle.DropDownList
        cbProvince.ForeColor = Color.Black
    End Sub

    Private Sub cbProvince_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbProvince.SelectedIndexChanged
        cbProvince.ForeColor = Color.Black
        Provincia = cbProvince.SelectedIndex
    End Sub


    Private Sub txPW_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txPW.GotFocus
        If txPW.Text = "Password" Then txPW.Text = "" : txPW.ForeColor = Color.Black
    End Sub

End Class

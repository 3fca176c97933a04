''' <summary>
''' Registers a new pupil through a dialog. On load, CreaElenco fills the owner-drawn cbNomi with
''' the existing ".4s" data files, and the gender and DSA radio buttons get their defaults. OK
''' checks that the required fields are filled and that the age is numeric, then calls NuovoUtente.
''' NuovoUtente builds the user name, validates the optional password and the age, and rejects
''' duplicates using both the data folder and cbNomi. It then sets the shared Sesso, Eta and DSA
''' values before calling CreaUtente and SalvaDocente. The dialog closes only when NuovoUtente
''' returns True, so on any rejection the user can correct the input.
''' </summary>
Public Class frmNuovoAlunno
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If txtNome.Text = "" Or txtCognome.Text = "" Or txtAnni.Text = "" Then
            MsgBox("Compilare i campi prima di impostare!", MsgBoxStyle.Critical)
        Else
            If Not IsNumeric(txtAnni.Text) Then
                MsgBox("L'età va espressa con numeri interi", MsgBoxStyle.Critical)
            Else
                If NuovoUtente() Then
                    Me.Close()
                End If
            End If
        End If
    End Sub

    Private Sub MessaggioTasti_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub

    Private Sub NuovoAlunno_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = frmPW.Icon
        Call CreaElenco()
        rbMaschio.Checked = True
        rbDSAa.Checked = True
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Me.Close()
    End Sub

    Private itm(4) As String
    Function NuovoUtente() As Boolean
        Dim NomeUtente, ClasseAlunno, pw As String
        'Legge i dati immessi:
        'Nome
        NomeUtente = Trim(txtCognome.Text & " " & txtNome.Text)
        'Classe
        ClasseAlunno = Trim(txtClasse.Text)
        ' For example, surname "Rossi", name "Mario" and class "2B" give "Rossi Mario_2B"; with an
        ' empty class the suffix is left off.
        If ClasseAlunno <> "" Then NomeUtente = NomeUtente & "_" & ClasseAlunno

        ' The password is upper-cased, so "ab1" and "AB1" count as the same password. Lengths 1
        ' and 2 are rejected, and an empty password skips all the password checks.
        pw = Trim(UCase(Trim(txtPW.Text)))
        If Len(pw) = 1 Or Len(pw) = 2 Then
            MsgBox("Attenzione! La Password deve essere di 3 caratteri alfanumerici", MsgBoxStyle.Critical)
            Return False
        End If
        If pw <> "" Then
            If Not pw.All(Function(ch) Char.IsLetterOrDigit(ch)) Then
                MsgBox("Attenzione! La Password deve contenere solo caratteri alfanumerici", MsgBoxStyle.Critical)
                Return False
            End If
            'controlla se password gia' presente
            Dim spw As String = CartellaDati & "*=" & pw & ".4s"
            If Dir(spw) <> "" Then
                MsgBox("Password già in uso", MsgBoxStyle.Critical)
                Return False
            End If
        End If
        'nomi gia' esistenti
        ' The list holds file names, "nome=PW", so a name is matched up to its "=".
        If cbNomi.FindString(NomeUtente & "=") <> -1 Then
            MsgBox("Nome già in elenco", MsgBoxStyle.Critical)
            Return False
        End If

        Dim a As Integer
        'Imposta sesso
        If rbMaschio.Checked Then
            Sesso = "M"
        Else
            Sesso = "F"
        End If
        'Controlla formalita' età dell'Alunno
        Try
            ' IsNumeric has already passed, so only an overflow is expected here; setting a to 0
            ' makes the range check below reject it. Decimals are rounded by CInt.
            a = CInt(txtAnni.Text)
        Catch ex As OverflowException
            a = 0
        End Try
        If a < 8 Or a > 14 Then
            MsgBox("L'età deve essere compresa tra gli 8 e i 14 anni", MsgBoxStyle.Critical)
            Return False
        Else
            ' The age is stored as one letter: 8 gives "H" and 14 gives "N".
            Eta = CStr(Chr(a + 64))
        End If

        'DSA
        If rbDSAs.Checked Then DSA = "S"
        ' Exactly one of the three DSA radio buttons is checked, because the load handler
        ' preselects rbDSAa.
        If rbDSAn.Checked Then DSA = "N"
        If rbDSAa.Checked Then DSA = "A"

        'Crea un nuovo Utente
        If Not CreaUtente(NomeUtente, pw) Then Return False

        ' SalvaDocente runs only after CreaUtente has succeeded.
        Call SalvaDocente()

        Return True
    End Function

    Sub CreaElenco()
        Dim nr As String
        Dim files As String()
        files = IO.Directory.GetFiles(CartellaDati)
        nr = ""
        cbNomi.Items.Clear()
        For Each file As String In files
            ' The extension test is case-sensitive, while the "UTENTE" exclusion ignores case.
            ' Items are file names without ".4s", such as "Rossi Mario_2B=AB1".
            If IO.Path.GetExtension(file) = ".4s" Then
                nr = IO.Path.GetFileNameWithoutExtension(file)
                If UCase(nr) <> "UTENTE" Then
                    cbNomi.Items.Add(nr)
                End If
            End If
        Next
        Try
            ' Clearing the selection lets the placeholder text below show instead of a pupil's
            ' name.
            cbNomi.SelectedIndex = -1
        Catch ex As Exception
        End Try
        cbNomi.Text = "Elenco Alunni"
    End Sub

    Private Sub cbNomi_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles cbNomi.DrawItem
        If e.Index < 0 Then Exit Sub
        e.Graphics.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAlias
        Dim cb As ComboBox = TryCast(sender, ComboBox)
        ' The selected item is drawn on a Bisque background, and the other items use the combo's
        ' own back colour.
        If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then
            Using br As New System.Drawing.SolidBrush(Color.Bisque)
                e.Graphics.FillRectangle(br, e.Bounds)
            End Using
        Else
            Using br As New System.Drawing.SolidBrush(cb.BackColor)
                e.Graphics.FillRectangle(br, e.Bounds)
            End Using
        End If
        Using fb As New SolidBrush(cb.ForeColor)
            e.Graphics.DrawString(cb.Items(e.Index).ToString, e.Font, fb, New Point(e.Bounds.X, e.Bounds.Y))
        End Using
        e.DrawFocusRectangle()
    End Sub

    Private Sub cbNomi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbNomi.SelectedIndexChanged
    End Sub

    Private Sub txtPW_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPW.TextChanged

    End Sub

End Class

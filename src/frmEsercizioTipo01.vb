''' <summary>
''' Runs a three-picture choice exercise: it loads the exercise file, shows three of its images in
''' the boxes P1–P3 in shuffled order, and checks the pupil's pick against the stored answer. The
''' array h maps each box to its image slot, so clicking box k stores h(k) in risposta, and
''' controlla compares that with T1(5). Progress is kept as one letter per exercise in OB(Obiett):
''' uppercase when the exercise is finished, lowercase after a wrong try. Position 22 holds the
''' number of the last finished exercise, also written as a letter. Load must run before Init,
''' because Load seeds h with 1, 2, 3 and restores the attempt count.
''' </summary>
Public Class frmEsercizioTipo01

    ''' <summary>
    ''' Holds the chosen slot number as text, such as "1". Init sets it to "0", so a check made
    ''' before any pick never matches.
    ''' </summary>
    Dim risposta As String = ""
    ''' <summary>
    ''' Image resource names taken from T1(2..4). Only indexes 1 to 3 are used, so they can be
    ''' addressed by the values in h.
    ''' </summary>
    Dim Immagine(3) As String

    Private Sub Me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        FermaVoce()
    End Sub

    Private Sub frmEsercizio_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' These shortcuts reach the form before its controls only while KeyPreview is on, and Load
        ' turns it on only when InIDE is true.
        If e.Modifiers = Keys.Alt Then
            If e.KeyCode = Keys.Right Then
                If NumEsercizio < 20 Then
                    s2()
                    ScegliEsercizio(Me)
                End If
            ElseIf e.KeyCode = Keys.Left Then
                ' Moves NumEsercizio back by two before ScegliEsercizio picks the exercise to
                ' open.
                NumEsercizio = NumEsercizio - 2
                ScegliEsercizio(Me)
            End If
        End If

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Icon = frmPW.Icon
        BackColor = ColoreSfondo
        tbTipo1.BackColor = ColoreBarre
        pnComandi.BackColor = ColoreBarre

        lbTipologia.ForeColor = ColoreScritte
        ToolStripLabel2.ForeColor = ColoreScritte

        Me.Text = My.Application.Info.Title

        ' KeyPreview controls whether the Alt+arrow handler sees keys pressed while a child
        ' control has focus.
        If InIDE() = True Then
            KeyPreview = True
        Else
            KeyPreview = False
        End If

        ' Starts h as the identity mapping (box k shows image k). Mescola then permutes it, and
        ' later calls keep permuting the previous order.
        h(1) = 1
        h(2) = 2
        h(3) = 3
        ' Builds the data file name from the objective's short prefix and the exercise number; for
        ' exercise 7 it is the prefix followed by "7.txt".
        esercizio = ObCorto(Obiett) & NumEsercizio & ".txt"

        ' Restores the attempt count from this exercise's stored letter. Uppercase and lowercase
        ' both map to the same count: "B" (66) gives 2, and "b" (98) gives 34, which becomes 2
        ' after subtracting 32.
        tentativi = (Asc(Mid(OB(Obiett), NumEsercizio)) - 64)
        If tentativi > 32 Then tentativi -= 32
        Init()

    End Sub

    ''' <summary>
    ''' Called on load and after every wrong try. It hides the selection frame and re-shuffles the
    ''' boxes, so the pupil cannot simply retry the same position.
    ''' </summary>
    Public Sub Init()
        cornice.Visible = False
        btnControlla.Text = "CONTROLLA"
        risposta = 0
        lbTipologia.Text = Obiettivo(Obiett)
        Mescola()
        pbProsegui.Visible = False
        RiempiSchema()
    End Sub

    Public Sub Leggi()
        FermaVoce()
    End Sub

    ''' <summary>
    ''' Clears the check and label on all twenty progress boxes before MettiNumero marks the current
    ''' position.
    ''' </summary>
    Public Sub Azzera()
        C1.Checked = False
        C2.Checked = False
        C3.Checked = False
        C4.Checked = False
        C5.Checked = False
        C6.Checked = False
        C7.Checked = False
        C8.Checked = False
        C9.Checked = False
        C10.Checked = False
        C11.Checked = False
        C12.Checked = False
        C13.Checked = False
        C14.Checked = False
        C15.Checked = False
        C16.Checked = False
        C17.Checked = False
        C18.Checked = False
        C19.Checked = False
        C20.Checked = False

        C1.Text = ""
        C2.Text = ""
        C3.Text = ""
        C4.Text = ""
        C5.Text = ""
        C6.Text = ""
        C7.Text = ""
        C8.Text = ""
        C9.Text = ""
        C10.Text = ""
        C11.Text = ""
        C12.Text = ""
        C13.Text = ""
        C14.Text = ""
        C15.Text = ""
        C16.Text = ""
        C17.Text = ""
        C18.Text = ""
        C19.Text = ""
        C20.Text = ""


    End Sub

    Private Sub pbProsegui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbProsegui.Click
        ScegliEsercizio(Me)
    End Sub

    Private Sub cmdApriDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdApriDocumento.Click
        SenzaEco("Per gli esercizi questo pulsante non ha alcuna funzione.")
        MsgBox("Per gli esercizi questo pulsante non ha alcuna funzione.", MsgBoxStyle.Information)
        FermaVoce()
    End Sub

    Public Sub RiempiSchema()
        ScegliSuggerimento()
        ApriTipo1b(esercizio)
        MettiNumero(NumEsercizio)
        Immagine(1) = T1(2)
        Immagine(2) = T1(3)
        Immagine(3) = T1(4)
        CaricaImmagine(P1, Immagine(h(1)))
        CaricaImmagine(P2, Immagine(h(2)))
        CaricaImmagine(P3, Immagine(h(3)))

        btnControlla.Visible = False
    End Sub

    ''' <summary>
    ''' Replaces parentheses with underscores so a name such as foto(2) is looked up as foto_2_. If
    ''' no resource has that name, GetObject returns Nothing and the box is left empty.
    ''' </summary>
    Public Sub CaricaImmagine(ByVal p As PictureBox, ByVal i As String)
        i = i.Replace("(", "_")
        i = i.Replace(")", "_")
        p.Image = My.Resources.ResourceManager.GetObject(i)
    End Sub

    ''' <summary>
    ''' Checks the first n check boxes in the container's control order and puts the number n on box
    ''' Cn. For n = 5, five boxes are checked and C5 shows "5". An n outside 1..20 gets no label.
    ''' </summary>
    Public Sub MettiNumero(ByVal n As Integer)
        Dim i As Int32
        Azzera()
        i = 0
        For Each cb As CheckBox In tbTipo1.Controls.OfType(Of CheckBox)()
            i = i + 1
            If i <= n Then cb.Checked = True
        Next

        Select Case n
            Case 1
                C1.Text = n
            Case 2
                C2.Text = n
            Case 3
                C3.Text = n
            Case 4
                C4.Text = n
            Case 5
                C5.Text = n
            Case 6
                C6.Text = n
            Case 7
                C7.Text = n
            Case 8
                C8.Text = n
            Case 9
                C9.Text = n
            Case 10
                C10.Text = n
            Case 11
                C11.Text = n
            Case 12
                C12.Text = n
            Case 13
                C13.Text = n
            Case 14
                C14.Text = n
            Case 15
                C15.Text = n
            Case 16
                C16.Text = n
            Case 17
                C17.Text = n
            Case 18
                C18.Text = n
            Case 19
                C19.Text = n
            Case 20
                C20.Text = n
        End Select

    End Sub

    Private Sub cmdLeggi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLeggi.Click
        SenzaEco(T1(1))
    End Sub

    Private Sub cmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStop.Click
        FermaVoce()
    End Sub

    ''' <summary>
    ''' Moves the frame 12 pixels left of the clicked box and records which image slot that box
    ''' shows. The check button appears only while the exercise is not yet finished.
    ''' </summary>
    Private Sub P1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1.Click
        cornice.Left = P1.Left - 12
        cornice.Visible = True
        risposta = h(1)
        btnControlla.Visible = Not pbProsegui.Visible
    End Sub

    Private Sub P2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P2.Click
        cornice.Left = P2.Left - 12
        cornice.Visible = True
        risposta = h(2)
        btnControlla.Visible = Not pbProsegui.Visible
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P3.Click
        cornice.Left = P3.Left - 12
        cornice.Visible = True
        risposta = h(3)
        btnControlla.Visible = Not pbProsegui.Visible
    End Sub

    Private Sub cmdImpostazioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImpostazioni.Click
        ScegliVoce.ShowDialog()
    End Sub
    Dim h(3) As Int32
    Dim max As Int32 = 2

    ''' <summary>
    ''' Performs ten random swaps among h(1..3), so the values stay a permutation of 1, 2 and 3. The
    ''' generator is seeded with the current second, so the seed can take only 60 values.
    ''' </summary>
    Public Sub Mescola()
        Dim r As New Random(Now.Second)
        Dim temp As Int32
        Dim sc As Int32

        temp = 0
        sc = 0
        For i As Int32 = 1 To 10
            sc = r.Next(3)
            Select Case sc
                Case 0
                    temp = h(1)
                    h(1) = h(2)
                    h(2) = temp
                Case 1
                    temp = h(1)
                    h(1) = h(3)
                    h(3) = temp
                Case 2
                    temp = h(3)
                    h(3) = h(2)
                    h(2) = temp
            End Select

        Next
    End Sub

    ''' <summary>
    ''' Counts attempts on the current exercise. Load sets it from the saved letter, and controlla
    ''' and MostraRisultato reset it to 0 once the exercise is finished.
    ''' </summary>
    Dim tentativi As Int32 = 0

    Private Sub btnControlla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnControlla.Click
        controlla()
    End Sub

    Public Sub controlla()
        ' Compares the stored answer text with the chosen slot. risposta is a String, so h(k) has
        ' already been turned into text such as "2".
        If T1(5) = risposta Then
            Sincrono("Bene")
            tentativi += 1

            Try
                ' A right answer stores an uppercase letter for the number of tries: solving on
                ' the second try writes "B". Mid assignment throws if the position lies past the
                ' end of the string, so the error is shown instead of stopping the check.
                Mid(OB(Obiett), NumEsercizio, 1) = Chr(64 + tentativi)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Try
                ' Records the exercise just finished as a letter at position 22; exercise 3 writes
                ' "C".
                Mid(OB(Obiett), 22, 1) = Chr(64 + NumEsercizio)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            pbProsegui.Visible = True
            tentativi = 0
            btnControlla.Visible = False


        Else
            ' A wrong pick below the limit stores a lowercase letter (the second try writes "b")
            ' and re-shuffles through Init. Once the limit is reached, the correct answer is shown
            ' instead.
            If tentativi < MaxTentativi Then
                tentativi += 1
                Sincrono("Riprova")

                Mid(OB(Obiett), NumEsercizio, 1) = Chr(96 + tentativi)
                Init()
            Else
                MostraRisultato()
            End If
        End If
        ' Saves the pupil's data after every check, whether right or wrong.
        SalvaUtente(NomeAlunno, Classe)
    End Sub

    ''' <summary>
    ''' Moves the frame onto whichever box shows the slot equal to T1(5). It then marks the exercise
    ''' with the letter just after the limit; with MaxTentativi at 3 that letter is "D".
    ''' </summary>
    Public Sub MostraRisultato()
        btnControlla.Visible = False
        Segnala("Osserva bene la risposta corretta, poi prosegui.")
        If CStr(h(1)) = T1(5) Then
            cornice.Left = P1.Left - 12
            cornice.Visible = True
        End If
        If CStr(h(2)) = T1(5) Then
            cornice.Left = P2.Left - 12
            cornice.Visible = True
        End If
        If CStr(h(3)) = T1(5) Then
            cornice.Left = P3.Left - 12
            cornice.Visible = True
        End If

        Mid(OB(Obiett), NumEsercizio, 1) = Chr(64 + MaxTentativi + 1)
        Mid(OB(Obiett), 22, 1) = Chr(64 + NumEsercizio)
        pbProsegui.Visible = True
        tentativi = 0
    End Sub

    Private Sub cmdPausa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPausa.Click
        Pausa()
    End Sub

    Private Sub frmEsercizioTipo01_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        ' Mirrors minimizing onto the sfondo form. Any maximize is undone so the form keeps its
        ' normal size.
        If Me.WindowState = FormWindowState.Minimized Then
            sfondo.WindowState = FormWindowState.Minimized
        Else
            sfondo.WindowState = FormWindowState.Normal
        End If
        If WindowState = FormWindowState.Maximized Then
            WindowState = FormWindowState.Normal
        End If

    End Sub

    Private Sub Button1_Click_1(sender As Object, e As System.EventArgs) Handles btnConsegna.Click
        SenzaEco(Label1.Text)
    End Sub

    ''' <summary>
    ''' Closing the form raises FormClosing, which stops any speech still playing.
    ''' </summary>
    Private Sub btnMenu_Click_1(sender As Object, e As System.EventArgs) Handles btnMenu.Click
        frmMenu.Show()
        Me.Close()
    End Sub

    Private Sub btnSuggerimento_Click_1(sender As Object, e As System.EventArgs) Handles btnSuggerimento.Click
        MostraSuggerimento()
    End Sub

    Private Sub btnTutorial_Click_1(sender As Object, e As System.EventArgs) Handles btnTutorial.Click
        MostraVideo()
    End Sub
End Class

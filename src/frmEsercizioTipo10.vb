''' <summary>
''' A drag-and-drop sorting exercise: the player drags six pictures onto six coloured slots, and the
''' form checks whether pictures 1–3 landed in the upper slot group (1a, 2a, 3a) and pictures 4–6 in
''' the lower group (1b, 2b, 3b). Each picture's Tag holds its number. When a picture is dropped,
''' the receiving slot label copies that number into its own Tag and turns green. Controlla reads
''' only those slot Tags to judge the answer. It then writes an attempt code into the shared
''' progress string OB(Obiett) and saves it. A wrong answer calls Init, which puts the pictures
''' back, reshuffles them and reloads the content.
''' </summary>
Public Class frmEsercizioTipo10
    ''' <summary>
    ''' Slot index under the last drop point, as returned by TrovaDest: 1–3 are 1a, 2a, 3a; 4–6 are
    ''' 1b, 2b, 3b; 0 means no slot.
    ''' </summary>
    Dim Dest As Integer = 0
    Dim risposta As String = ""
    Dim Immagine(3) As String
    Dim lab(8) As Label
    Dim diff As Integer
    Dim EI(8) As String
    ''' <summary>
    ''' Attempts so far on this exercise, seeded at load from the character stored for this exercise
    ''' in OB(Obiett) and written back after each check.
    ''' </summary>
    Dim tentativi As Integer = 0
    Dim h(3) As Integer
    Dim max As Integer = 2
    Dim OldDest As Integer = 0
    ''' <summary>
    ''' Slot colours: r marks an empty slot and v a filled one; MouseUp decides whether to show the
    ''' check button by testing every slot for v.
    ''' </summary>
    Dim r As Color = Color.MistyRose
    Dim v As Color = Color.LightGreen
    ''' <summary>
    ''' Starting locations of P1–P6 at indices 1–6 (index 0 unused), captured once at load so every
    ''' retry starts from the same layout before shuffling.
    ''' </summary>
    Dim xy(6) As Point
    ''' <summary>
    ''' Offset of the pointer inside the picture at the moment a drag begins, kept so the picture
    ''' does not jump under the cursor.
    ''' </summary>
    Dim w As Single
    Dim z As Single

    Private Sub Me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        FermaVoce()
    End Sub
    ''' <summary>
    ''' Reaches the form before the focused control only when KeyPreview is on, and Load turns it on
    ''' only when InIDE() is true.
    ''' </summary>
    Private Sub frmEsercizio_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Modifiers = Keys.Alt Then
            If e.KeyCode = Keys.Right Then
                s2()
                ScegliEsercizio(Me)
            ElseIf e.KeyCode = Keys.Left Then
                ' NumEsercizio is lowered by two before ScegliEsercizio picks the exercise to
                ' open.
                NumEsercizio = NumEsercizio - 2
                ScegliEsercizio(Me)
            End If
        End If
    End Sub
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = frmPW.Icon
        Me.BackColor = ColoreSfondo
        Me.tbTipo1.BackColor = ColoreBarre
        pnComandi.BackColor = ColoreBarre
        lbTipologia.ForeColor = ColoreScritte
        ToolStripLabel2.ForeColor = ColoreScritte
        Me.Text = My.Application.Info.Title
        If InIDE() = True Then
            Me.KeyPreview = True
        Else
            Me.KeyPreview = False
        End If
        h(1) = 1 : h(2) = 2 : h(3) = 3
        ' The array fills 1a, 1b, 2a, 2b, 3a, 3b, which is not the order TrovaDest numbers the
        ' slots; it is only looped over as a whole, so the order does not matter there.
        lab(1) = Label1a : lab(2) = Label1b
        lab(3) = Label2a : lab(4) = Label2b
        lab(5) = Label3a : lab(6) = Label3b
        diff = Label1a.Width - P1.Width
        ' Has to run before Init, because Init shuffles the pictures and xy must hold the
        ' unshuffled layout.
        MemorizzaIniziali()
        ' Letters map to attempt counts whatever their case: 'C' (67) gives 3, and 'c' (99) gives
        ' 35, which drops to 3 after subtracting 32.
        tentativi = Asc(Mid(OB(Obiett), NumEsercizio)) - 64
        If tentativi > 32 Then tentativi -= 32
        Init()
    End Sub
    ''' <summary>
    ''' Runs at load and again after each wrong answer that still leaves attempts, so it must
    ''' rebuild the whole board from scratch.
    ''' </summary>
    Public Sub Init()
        For k As Integer = 1 To 8
            EI(k) = ""
        Next
        pbProsegui.Visible = False
        risposta = 0
        ' These Tags are the picture numbers that MouseUp copies into slots and Controlla judges:
        ' 1–3 belong in the upper group, 4–6 in the lower.
        P1.Tag = 1
        P2.Tag = 2
        P3.Tag = 3
        P4.Tag = 4
        P5.Tag = 5
        P6.Tag = 6
        lbTipologia.Text = Obiettivo(Obiett)
        ' Positions are restored before Mescola so that each shuffle starts from the same layout
        ' instead of compounding the previous one.
        RipristinaPosizioni()
        Mescola()
        RiempiSchema()
    End Sub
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
    ''' <summary>
    ''' Slot Tags are checked with (tag + 2) \ 3: tags 0–3 give 0 or 1, tags 4–6 give 2. An upper
    ''' slot fails at 2 or more and a lower slot fails below 2. For example, picture 4 in slot 2a
    ''' gives 6 \ 3 = 2, so the answer is wrong.
    ''' </summary>
    Public Sub Controlla()
        Dim rip As Boolean = True
        Dim p As Integer = CInt(Label1a.Tag) + 2
        If p \ 3 > 1 Then rip = False
        p = CInt(Label2a.Tag) + 2
        If p \ 3 > 1 Then rip = False
        p = CInt(Label3a.Tag) + 2
        If p \ 3 > 1 Then rip = False
        p = CInt(Label1b.Tag) + 2
        If p \ 3 < 2 Then rip = False
        p = CInt(Label2b.Tag) + 2
        If p \ 3 < 2 Then rip = False
        p = CInt(Label3b.Tag) + 2
        If p \ 3 < 2 Then rip = False
        ' Counts this check before the outcome is encoded, so the stored letter includes the
        ' current attempt.
        tentativi = tentativi + 1
        If rip = True Then
            Sincrono("Bene")
            ' Success is written as an uppercase letter holding the attempt count ('B' for 2), and
            ' position 22 records the number of the exercise just finished.
            Mid(OB(Obiett), NumEsercizio, 1) = Chr(64 + tentativi)
            Mid(OB(Obiett), 22, 1) = Chr(64 + NumEsercizio)
            tentativi = 0
            pbProsegui.Visible = True
            btnControlla.Visible = False
        ElseIf tentativi < MaxTentativi Then
            Segnala("Attenzione, Ci sono errori.")
            Mid(OB(Obiett), NumEsercizio, 1) = Chr(96 + tentativi)
            Init()
        Else
            MostraRisultato()
        End If
        ' Progress is saved after every outcome: success, retry or answer shown.
        SalvaUtente(NomeAlunno, Classe)
    End Sub
    ''' <summary>
    ''' Moves P1–P3 onto the upper slots and P4–P6 onto the lower ones to display the solution; slot
    ''' Tags and colours are left as the player set them.
    ''' </summary>
    Public Sub MostraRisultato()
        Dim k As Integer = 0
        btnControlla.Visible = False
        Segnala("Osserva bene la risposta corretta, poi prosegui.")
        P1.Location = Label1a.Location
        P2.Location = Label2a.Location
        P3.Location = Label3a.Location
        P4.Location = Label1b.Location
        P5.Location = Label2b.Location
        P6.Location = Label3b.Location
        ' Stores one more than the allowed attempts, which marks an exercise whose answer had to
        ' be shown.
        Mid(OB(Obiett), NumEsercizio, 1) = Chr(64 + MaxTentativi + 1)
        Mid(OB(Obiett), 22, 1) = Chr(64 + NumEsercizio)
        tentativi = 0
        pbProsegui.Visible = True
    End Sub
    ''' <summary>
    ''' ApriTipo10 fills T1. Indices 1–4 are texts, and 5–10 are resource names for P1–P6 in Tag
    ''' order, so the images named at 5–7 must be the ones meant for the upper group.
    ''' </summary>
    Public Sub RiempiSchema()
        ScegliSuggerimento()
        ApriTipo10(esercizio)
        MettiNumero(NumEsercizio)
        lblMain.Text = T1(1)
        lblConsegna.Text = T1(2)
        Label1.Text = T1(3)
        Label2.Text = T1(4)
        CaricaImmagine(P1, T1(5))
        CaricaImmagine(P2, T1(6))
        CaricaImmagine(P3, T1(7))
        CaricaImmagine(P4, T1(8))
        CaricaImmagine(P5, T1(9))
        CaricaImmagine(P6, T1(10))
        btnControlla.Visible = False
        pbProsegui.Visible = False
    End Sub
    Public Sub CaricaImmagine(ByVal p As PictureBox, ByVal i As String)
        ' ResourceManager.GetObject returns Nothing for an unknown name, which leaves the picture
        ' box empty.
        p.Image = My.Resources.ResourceManager.GetObject(i)
    End Sub
    ''' <summary>
    ''' Shows progress on up to 20 check boxes: the first n are ticked, and only the nth is labelled
    ''' with the number. If n is 0, nothing is ticked; if n is above 20, all are ticked and none is
    ''' labelled.
    ''' </summary>
    Public Sub MettiNumero(ByVal n As Integer)
        Dim t As CheckBox
        Azzera()
        Dim cnt As Integer = 0
        ' Controls are counted in the panel's collection order, so which boxes get ticked depends
        ' on that order, not on the C1–C20 names.
        For Each t In Me.tbTipo1.Controls.OfType(Of CheckBox)()
            cnt = cnt + 1
            If cnt <= n Then t.Checked = True
        Next
        Select Case n
            Case 1 : C1.Text = n
            Case 2 : C2.Text = n
            Case 3 : C3.Text = n
            Case 4 : C4.Text = n
            Case 5 : C5.Text = n
            Case 6 : C6.Text = n
            Case 7 : C7.Text = n
            Case 8 : C8.Text = n
            Case 9 : C9.Text = n
            Case 10 : C10.Text = n
            Case 11 : C11.Text = n
            Case 12 : C12.Text = n
            Case 13 : C13.Text = n
            Case 14 : C14.Text = n
            Case 15 : C15.Text = n
            Case 16 : C16.Text = n
            Case 17 : C17.Text = n
            Case 18 : C18.Text = n
            Case 19 : C19.Text = n
            Case 20 : C20.Text = n
        End Select
    End Sub
    ''' <summary>
    ''' Makes 20 random swaps between neighbouring pictures in the cycle P1→P2→…→P6→P1; draws of 6
    ''' or 7 leave the layout unchanged for that round.
    ''' </summary>
    Public Sub Mescola()
        Dim x, n As Integer
        Dim p As Point
        ' Seeded with the current second, so two shuffles started within the same second produce
        ' the same sequence of swaps.
        Dim r As New System.Random(Now.Second)
        n = 0
        For x = 1 To 20
            n = r.Next(8)
            Select Case n
                Case 0
                    p = P1.Location
                    P1.Location = P2.Location
                    P2.Location = p
                Case 1
                    p = P2.Location
                    P2.Location = P3.Location
                    P3.Location = p
                Case 2
                    p = P3.Location
                    P3.Location = P4.Location
                    P4.Location = p
                Case 3
                    p = P4.Location
                    P4.Location = P5.Location
                    P5.Location = p
                Case 4
                    p = P5.Location
                    P5.Location = P6.Location
                    P6.Location = p
                Case 5
                    p = P6.Location
                    P6.Location = P1.Location
                    P1.Location = p
            End Select
        Next
    End Sub
    Private Sub P1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P1.MouseDown, P2.MouseDown, P3.MouseDown, P4.MouseDown, P5.MouseDown, P6.MouseDown
        sender.BringToFront()
        ' Both lookups use the pointer position in form coordinates (picture origin plus mouse
        ' offset); TrovaEtichetta yields the picture number held by the slot there, or 0.
        Dim n As Integer = TrovaEtichetta(sender.left + e.X, sender.top + e.Y)
        Dim p As Integer = TrovaDest(sender.left + e.X, sender.top + e.Y)
        ' The slot is cleared only when the picture is grabbed over the slot that records it; a
        ' slot with Tag 0 never matches a picture Tag of 1–6.
        If sender.tag = n.ToString Then
            AnnullaScelta(p)
        End If
    End Sub
    Private Sub P1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P1.MouseMove, P2.MouseMove, P3.MouseMove, P4.MouseMove, P5.MouseMove, P6.MouseMove
        ' While no button is held, the last pointer offset is remembered, so pressing the button
        ' starts the drag from that grab point.
        If e.Button = Windows.Forms.MouseButtons.None Then
            w = e.X
            z = e.Y
        Else
            sender.Left = sender.Left + (e.X - w)
            sender.Top = sender.Top + (e.Y - z)
            ' Each edge clamp snaps the picture back to a fixed position near that edge.
            If sender.left < 0 Then sender.left = -20
            If sender.left > Me.Width - 50 Then sender.left = Me.Width - 50
            If sender.top < 0 Then sender.top = -20
            If sender.top > Me.Height - 50 Then sender.top = Me.Height - 70
        End If
    End Sub
    ''' <summary>
    ''' Uses the same 1–6 slot numbering as TrovaDest; any other value changes no slot but still
    ''' resets OldDest.
    ''' </summary>
    Public Sub AnnullaScelta(ByVal te As Integer)
        Select Case te
            Case 1 : Label1a.BackColor = r : Label1a.Tag = "0"
            Case 2 : Label2a.BackColor = r : Label2a.Tag = "0"
            Case 3 : Label3a.BackColor = r : Label3a.Tag = "0"
            Case 4 : Label1b.BackColor = r : Label1b.Tag = "0"
            Case 5 : Label2b.BackColor = r : Label2b.Tag = "0"
            Case 6 : Label3b.BackColor = r : Label3b.Tag = "0"
        End Select
        OldDest = 0
    End Sub
    Private Sub P1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P1.MouseUp, P2.MouseUp, P3.MouseUp, P4.MouseUp, P5.MouseUp, P6.MouseUp
        ' The drop target is the slot under the pointer, not under the picture's corner.
        Dest = TrovaDest(sender.Left + e.X, sender.Top + e.Y)
        Dim et As String = sender.tag.ToString
        If Dest = 0 Then
            If Label1a.Tag = et Then
                Label1a.BackColor = r
                Label1a.Tag = "0"
            End If
            If Label1b.Tag = et Then
                Label1b.BackColor = r
                Label1b.Tag = "0"
            End If
            If Label2a.Tag = et Then
                Label2a.BackColor = r
                Label2a.Tag = "0"
            End If
            If Label2b.Tag = et Then
                Label2b.BackColor = r
                Label2b.Tag = "0"
            End If
            If Label3a.Tag = et Then
                Label3a.BackColor = r
                Label3a.Tag = "0"
            End If
            If Label3b.Tag = et Then
                Label3b.BackColor = r
                Label3b.Tag = "0"
            End If
            OldDest = 0
        Else
            ' A slot still holding the picture is freed too, when it was grabbed outside that slot.
            For k As Integer = 1 To 6
                ' Clearing every slot that holds this picture first keeps each picture recorded in
                ' at most one slot.
                If lab(k).Tag = et Then lab(k).BackColor = r : lab(k).Tag = "0"
            Next
            ' If Dest already recorded another picture, that record is overwritten; the other
            ' picture stays on screen but no slot holds its number.
            Select Case Dest
                Case 1 : Label1a.BackColor = v : Label1a.Tag = et
                Case 2 : Label2a.BackColor = v : Label2a.Tag = et
                Case 3 : Label3a.BackColor = v : Label3a.Tag = et
                Case 4 : Label1b.BackColor = v : Label1b.Tag = et
                Case 5 : Label2b.BackColor = v : Label2b.Tag = et
                Case 6 : Label3b.BackColor = v : Label3b.Tag = et
            End Select
            OldDest = Dest
        End If

        ' The check button appears only while all six slots are filled, and not once PROSEGUI shows.
        If Label1a.BackColor = v And Label1b.BackColor = v And _
                Label2a.BackColor = v And Label2b.BackColor = v And _
                Label3a.BackColor = v And Label3b.BackColor = v Then
            btnControlla.Visible = Not pbProsegui.Visible
        Else
            btnControlla.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Hit-tests with half-open ranges: a slot at Left 100 and Width 80 accepts x from 100 to 179.
    ''' If slots overlap, the later test wins, so the highest index is returned.
    ''' </summary>
    Public Function TrovaDest(ByVal x As Integer, ByVal y As Integer) As Integer
        TrovaDest = 0
        If y >= Label1a.Top And y < Label1a.Top + Label1a.Height Then
            If x >= Label1a.Left And x < Label1a.Left + Label1a.Width Then TrovaDest = 1
        End If
        If y >= Label2a.Top And y < Label2a.Top + Label2a.Height Then
            If x >= Label2a.Left And x < Label2a.Left + Label2a.Width Then TrovaDest = 2
        End If
        If y >= Label3a.Top And y < Label3a.Top + Label3a.Height Then
            If x >= Label3a.Left And x < Label3a.Left + Label3a.Width Then TrovaDest = 3
        End If
        If y >= Label1b.Top And y < Label1b.Top + Label1b.Height Then
            If x >= Label1b.Left And x < Label1b.Left + Label1b.Width Then TrovaDest = 4
        End If
        If y >= Label2b.Top And y < Label2b.Top + Label2b.Height Then
            If x >= Label2b.Left And x < Label2b.Left + Label2b.Width Then TrovaDest = 5
        End If
        If y >= Label3b.Top And y < Label3b.Top + Label3b.Height Then
            If x >= Label3b.Left And x < Label3b.Left + Label3b.Width Then TrovaDest = 6
        End If
    End Function
    ''' <summary>
    ''' Same hit test as TrovaDest, but returns the slot's Tag converted to Integer; with no slot
    ''' under the point, the function's default of 0 is returned.
    ''' </summary>
    Public Function TrovaEtichetta(ByVal x As Integer, ByVal y As Integer) As Integer
        If y >= Label1a.Top And y < Label1a.Top + Label1a.Height Then
            If x >= Label1a.Left And x < Label1a.Left + Label1a.Width Then TrovaEtichetta = Label1a.Tag
        End If
        If y >= Label2a.Top And y < Label2a.Top + Label2a.Height Then
            If x >= Label2a.Left And x < Label2a.Left + Label2a.Width Then TrovaEtichetta = Label2a.Tag
        End If
        If y >= Label3a.Top And y < Label3a.Top + Label3a.Height Then
            If x >= Label3a.Left And x < Label3a.Left + Label3a.Width Then TrovaEtichetta = Label3a.Tag
        End If
        If y >= Label1b.Top And y < Label1b.Top + Label1b.Height Then
            If x >= Label1b.Left And x < Label1b.Left + Label1b.Width Then TrovaEtichetta = Label1b.Tag
        End If
        If y >= Label2b.Top And y < Label2b.Top + Label2b.Height Then
            If x >= Label2b.Left And x < Label2b.Left + Label2b.Width Then TrovaEtichetta = Label2b.Tag
        End If
        If y >= Label3b.Top And y < Label3b.Top + Label3b.Height Then
            If x >= Label3b.Left And x < Label3b.Left + Label3b.Width Then TrovaEtichetta = Label3b.Tag
        End If
    End Function
    Public Sub MemorizzaIniziali()
        xy(1) = P1.Location
        xy(2) = P2.Location
        xy(3) = P3.Location
        xy(4) = P4.Location
        xy(5) = P5.Location
        xy(6) = P6.Location
    End Sub
    ''' <summary>
    ''' Turns all slots back to r; slot Tags are not changed here.
    ''' </summary>
    Public Sub RipristinaPosizioni()
        P1.Location = xy(1)
        P2.Location = xy(2)
        P3.Location = xy(3)
        P4.Location = xy(4)
        P5.Location = xy(5)
        P6.Location = xy(6)
        Label1a.BackColor = r
        Label2a.BackColor = r
        Label3a.BackColor = r
        Label1b.BackColor = r
        Label2b.BackColor = r
        Label3b.BackColor = r
    End Sub
    Private Sub btnConferma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnControlla.Click
        Controlla()
    End Sub
    Private Sub frmEsercizioTipo10_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Minimizing this form also minimizes the sfondo form, and restoring it restores sfondo.
        If Me.WindowState = FormWindowState.Minimized Then
            sfondo.WindowState = FormWindowState.Minimized
        Else
            sfondo.WindowState = FormWindowState.Normal
        End If
        ' Maximizing is undone at once, so the fixed-coordinate layout stays at normal size.
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        MostraVideo()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MostraSuggerimento()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        frmMenu.Show()
        Me.Close()
    End Sub
    Private Sub btnConsegna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConsegna.Click
        ' Reads the exercise instruction text aloud.
        SenzaEco(lblConsegna.Text)
    End Sub
End Class

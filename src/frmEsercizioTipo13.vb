''' <summary>
''' An exercise form in which the pupil drags a rectangle over a picture to enclose target points
''' listed in T1, confirming one point at a time. Load and Init call RiempiSchema, which loads the
''' image and the coordinates into coord, with one flag per point in fatto. The mouse handlers keep
''' the rectangle in inizio, fine, W and H. Each confirm runs VerificaErrore and then Controlla,
''' which writes a progress letter into OB(Obiett) and calls MostraRisultato once the error count
''' uses up MaxTentativi.
''' </summary>
Public Class frmEsercizioTipo13
    Private risposta As String = ""
    Private Immagine As String
    Private tentativi As Integer = 0
    Private coord() As Point
    Private NumCoord As Integer = 0
    Private fatto() As Boolean

    Public Sub New()
        InitializeComponent()
        ' P1_MouseDown has no Handles clause, so it is wired up here.
        AddHandler P1.MouseDown, AddressOf P1_MouseDown
    End Sub

    Private Sub frmEsercizioTipo13_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        FermaVoce()

    End Sub

    Private Sub frmEsercizio_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.Modifiers = Keys.Alt Then
            If e.KeyCode = Keys.Right Then
                'PROSSIMO ESERCIZIO
                s2()
                ScegliEsercizio(Me)
            ElseIf e.KeyCode = Keys.Left Then
                'INDIETRO ESERCIZIO
                NumEsercizio -= 2
                ScegliEsercizio(Me)
            End If
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Icon = frmPW.Icon

        Me.BackColor = ColoreSfondo
        tbTipo1.BackColor = ColoreBarre
        pnComandi.BackColor = ColoreBarre
        lbTipologia.ForeColor = ColoreScritte
        ToolStripLabel2.ForeColor = ColoreScritte
        Me.Text = My.Application.Info.Title

        If InIDE() = True Then
            'SE STA FUNZIONANDO IN AMBIENTE DI DEBUG...
            '...consente di sfruttare hot key
            KeyPreview = True
        Else
            'SE STA FUNZIONANDO IN NORMALE AMBIENTE...
            '...nega uso di hot key
            KeyPreview = False
        End If

        ' The stored letter for this exercise gives the attempt count in either case: "C" (67)
        ' gives 3, and "c" (99) gives 35, which the next step cuts to 3.
        tentativi = Asc(Mid(OB(Obiett), NumEsercizio)) - 64
        If tentativi > 32 Then
            tentativi = tentativi - 32
        End If

        Init()

    End Sub

    Public Sub Init()
        pbProsegui.Visible = False
        btnConferma.Visible = True

        risposta = 0

        lbTipologia.Text = Obiettivo(Obiett)
        RiempiSchema()
        ' Resetting the error count makes each reload start again at attempt one in Controlla.
        NumErrori = 0

    End Sub

    ''' <summary>
    ''' Clears all twenty progress boxes, so that MettiNumero can mark only the current position.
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

    Private Sub btnMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenu.Click
        frmMenu.Show()
        Me.Close()
    End Sub

    Public Sub RiempiSchema()
        ScegliSuggerimento()
        ApriTipo13(esercizio)
        MettiNumero(NumEsercizio)

        ' T1(1) holds the resource name of the picture, and each later entry holds one target
        ' point written as "X Y".
        Immagine = T1(1)
        Dim conta As Integer
        ReDim coord(0)
        ReDim fatto(0)
        NumCoord = 0

        CaricaImmagine(P1, T1(1))

        For conta = 2 To UBound(T1)
            NumCoord += 1
            ' ReDim without Preserve clears fatto on every pass, but every flag starts False
            ' anyway, so the result is NumCoord+1 False entries. Index 0 of both arrays is never
            ' used.
            ReDim fatto(NumCoord)
            ReDim Preserve coord(NumCoord)
            ' For "120 45", InStr gives 4, so X reads "120 " as 120 and Y reads " 45" as 45.
            coord(NumCoord).X = Val(Mid(T1(conta), 1, InStr(T1(conta), " ")))
            coord(NumCoord).Y = Val(Mid(T1(conta), InStr(T1(conta), " ")))
            fatto(NumCoord) = False
        Next
    End Sub

    Public Sub CaricaImmagine(ByVal p As PictureBox, ByVal i As String)
        ' ResourceManager.GetObject returns Nothing for an unknown name, which leaves the picture
        ' box empty.
        p.Image = My.Resources.ResourceManager.GetObject(i)
    End Sub

    Public Sub MettiNumero(ByVal n As Integer)
        Azzera()
        Dim N2 As Integer = 0
        Dim c As CheckBox
        ' Boxes are checked in the order of the toolbar's control collection, so the first n of
        ' them show how far the pupil has got.
        For Each c In tbTipo1.Controls.OfType(Of CheckBox)()
            N2 += 1
            If N2 <= n Then
                c.Checked = True
            End If
        Next

        ' Only the box at position n shows the number; values outside 1 to 20 label no box.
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

    ''' <summary>
    ''' The drag rectangle is shared by the mouse handlers, VerificaErrore and the green frame drawn
    ''' on a correct answer.
    ''' </summary>
    Dim bmp As Bitmap
    Dim inizio, fine As Point
    Dim W, H As Integer
    Private IsThePenDown As Boolean

    Private Sub btnConferma_Click(sender As System.Object, e As System.EventArgs) Handles btnConferma.Click
        If VerificaErrore() = False Then
            ' WaitToComplete blocks until the sound ends. The refresh then wipes the blue
            ' on-screen rectangle.
            My.Computer.Audio.Play(My.Resources.BOINGSP2, AudioPlayMode.WaitToComplete)
            P1.Refresh()
        Else
            MyPen.Color = Color.Green
            bmp = New Bitmap(P1.Width, P1.Height)
            MyPen.DashStyle = Drawing2D.DashStyle.DashDotDot
            MyPen.Width = 3
            ' Drawing into the picture's own image keeps the green rectangle after later
            ' refreshes. The blue marks are drawn on screen only and vanish on repaint.
            bmp = P1.Image
            Using g As Graphics = Graphics.FromImage(bmp)
                g.DrawRectangle(MyPen, inizio.X, inizio.Y, W, H)
            End Using
            P1.Image = bmp

            My.Computer.Audio.Play(My.Resources.si, AudioPlayMode.WaitToComplete)

            'VERIFICA ESERCIZIO CONCLUSO

            finito = True
            ' finito stays True only when every point has been found.
            For conta = 1 To NumCoord
                If fatto(conta) = False Then
                    'SE ALMENO UN PUNTO è STATO SBAGLIATO...
                    '..non è concluso
                    finito = False
                End If
            Next
        End If

        Controlla()
    End Sub

    Public Function VerificaErrore() As Boolean
        Dim Ok As Boolean = False
        For conta = 1 To NumCoord
            ' The tests are strict and compare against inizio as the low corner. A point on the
            ' edge does not count, and a drag toward the upper left matches nothing. With a
            ' rectangle from (100,40) to (200,80), point (120,45) matches.
            If coord(conta).X > inizio.X And coord(conta).X < fine.X Then
                If coord(conta).Y > inizio.Y And coord(conta).Y < fine.Y Then
                    If fatto(conta) = False Then
                        Ok = True
                        fatto(conta) = True
                        ' Only one point is credited per confirm, even when the rectangle encloses
                        ' several.
                        Exit For
                    End If
                End If
            End If
        Next

        ' A rectangle that encloses only points already found also counts as an error.
        If Ok = False Then
            'SE è SBAGLIATO...
            NumErrori += 1
            VerificaErrore = False
        Else
            'SE è GIUSTO
            VerificaErrore = True
        End If

    End Function

    Dim finito As Boolean = False

    Private NumErrori As Integer = 0

    Public Sub Controlla()
        ' With two errors, tentativi is 3. On completion this stores "C", and while the exercise
        ' is unfinished it stores "c".
        tentativi = NumErrori + 1
        If finito = True Then
            VoceSP.Sincrono("Bene")
            Mid(OB(Obiett), NumEsercizio, 1) = Chr(64 + tentativi)
            ' Position 22 records the last exercise reached as a letter, so exercise 5 is stored
            ' as "E".
            Mid(OB(Obiett), 22, 1) = Chr(64 + NumEsercizio)
            btnConferma.Visible = False
            pbProsegui.Visible = True
            finito = False

        Else    'SE NON è FINITO...

            ' Controlla also runs after a correct but unfinished answer, so that case takes this
            ' branch too.
            If tentativi < MaxTentativi Then
                'è troppo presto per dirlo giusto o sbaglialo
                Mid(OB(Obiett), NumEsercizio, 1) = Chr(96 + tentativi)
            Else
                MostraRisultato()
            End If
        End If
        ' Progress is saved after every confirm, whether the answer was right or wrong.
        SalvaUtente(NomeAlunno, Classe)
    End Sub

    Public Sub MostraRisultato()
        btnConferma.Visible = False
        ' The red crosses are drawn into the image itself, so they stay visible after later
        ' repaints.
        Dim g As Graphics = Graphics.FromImage(P1.Image)

        For conta = 1 To NumCoord
            MyPen.DashStyle = Drawing2D.DashStyle.Solid
            MyPen.Color = Color.Red
            MyPen.Width = 2
            ' Each cross spans 20 pixels on each side of the point, 40 by 40 in all.
            g.DrawLine(MyPen, coord(conta).X - 20, coord(conta).Y - 20, coord(conta).X + 20, coord(conta).Y + 20)
            g.DrawLine(MyPen, coord(conta).X - 20, coord(conta).Y + 20, coord(conta).X + 20, coord(conta).Y - 20)
        Next
        g.Dispose()
        P1.Refresh()


        Segnala("Osserva bene la risposta corretta, poi prosegui")

        ' The stored letter is one beyond the limit: with MaxTentativi at 3, it stores "D", which
        ' marks the exercise as shown rather than solved.
        Mid(OB(Obiett), NumEsercizio, 1) = Chr(64 + MaxTentativi + 1)
        Mid(OB(Obiett), 22, 1) = Chr(64 + NumEsercizio)

        pbProsegui.Visible = True
        tentativi = 0
        NumErrori = 0

    End Sub

    Private Sub P1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles P1.MouseMove
        If IsThePenDown Then
            fine.X = e.X
            fine.Y = e.Y
            ' W and H are signed, so dragging up or left makes them negative.
            W = e.X - inizio.X
            H = e.Y - inizio.Y
            MyPen.DashStyle = Drawing2D.DashStyle.DashDotDot
            MyPen.Color = pencolor
            MyPen.Width = 3

            ' Refresh erases the previous on-screen rectangle before the new one is drawn, which
            ' leaves only the current drag visible.
            P1.Refresh()
            P1.CreateGraphics.DrawRectangle(MyPen, inizio.X, inizio.Y, W, H)

        End If
    End Sub

    Private Sub P1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        IsThePenDown = True
        inizio.X = e.X
        inizio.Y = e.Y
        ' A click without any movement leaves an empty rectangle. Because of the strict tests in
        ' VerificaErrore, it encloses nothing and counts as an error.
        fine = inizio
        W = 0
        H = 0
    End Sub

    Private Sub P1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles P1.MouseUp
        ' The last rectangle stays stored after release, so btnConferma can check it.
        IsThePenDown = False
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Init rebuilds coord from T1 and sets NumErrori back to zero. It also clears the fatto
        ' flags, so the points found so far are forgotten.
        Init()
    End Sub

    Private Sub pbProsegui_Click(sender As Object, e As EventArgs) Handles pbProsegui.Click
        ScegliEsercizio(Me)
    End Sub


    Private pencolor As Color = Color.Blue
    ''' <summary>
    ''' Every drawing method changes this one shared pen, so each sets its own style, colour and
    ''' width before drawing.
    ''' </summary>
    Dim MyPen As New Pen(pencolor)
    Private Sub btnTutorial_Click(sender As System.Object, e As System.EventArgs) Handles btnTutorial.Click
        MostraVideo()
    End Sub

    Private Sub frmEsercizioTipo13_QueryAccessibilityHelp(sender As Object, e As System.Windows.Forms.QueryAccessibilityHelpEventArgs) Handles MyBase.QueryAccessibilityHelp
        ' The sfondo window follows this form when it is minimised and returns to normal
        ' otherwise. A maximised form is put back to normal size.
        If Me.WindowState = FormWindowState.Minimized Then
            sfondo.WindowState = FormWindowState.Minimized
        Else
            sfondo.WindowState = FormWindowState.Normal
        End If
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub

    Private Sub btnConsegna_Click(sender As System.Object, e As System.EventArgs) Handles btnConsegna.Click
        SenzaEco(Label1.Text)
    End Sub

    Private Sub btnSuggerimento_Click(sender As System.Object, e As System.EventArgs) Handles btnSuggerimento.Click
        MostraSuggerimento()
    End Sub

    Private Sub P1_Click(sender As System.Object, e As System.EventArgs) Handles P1.Click

    End Sub

    Private Sub tbTipo1_ItemClicked(sender As System.Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles tbTipo1.ItemClicked

    End Sub
End Class

''' <summary>
''' Shows a diploma picture in PB, with the student's name in lblNome and the date and place in
''' hidden labels, and paints those label texts into the picture's own bitmap so it can be exported.
''' When the form is shown it hides sfondo and calls Nuovo, which centres the name label and calls
''' Copia to draw the texts into PB.Image. The button with names draws again, writes the picture as
''' PNG to FilTemp and passes the name to CreaDiplomaPDF. Closing reopens frmGestione or frmPW
''' depending on blnAutenticato. Other methods capture the form or the screen into bitmaps for the
''' clipboard or a GIF file.
''' </summary>
Public Class frmDiploma

    Dim ics As Integer
    Dim ips As Integer
    Dim risultato(10) As String
    Dim SenzaNomi As Boolean = False
    Dim AScolastico As String = ""
    Dim image1 As Bitmap
    Dim percorso As String = My.Application.Info.DirectoryPath

    Private Sub frmDiploma_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If blnAutenticato = 1 Then

            frmGestione.Show()
        Else
            sfondo.Visible = True
            frmPW.Show()
        End If

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = My.Application.Info.Title
        Me.Icon = frmPW.Icon

        ' The date and place labels stay hidden; Copia only uses their text and positions to paint
        ' them into the picture.
        lblData.Text = LaData
        lblLuogo.Text = Luogo
        lblData.Visible = False
        lblLuogo.Visible = False

        lblNome.Text = NomeAlunno
    End Sub

    Function CreaImmagine2() As Bitmap
        Dim img As Bitmap
        Dim X As Integer = 0
        Dim Y As Integer = 0
        Dim Wth As Integer = Me.Width
        Dim Hgt As Integer = Me.Height
        Dim FSize As Size
        FSize.Width = Wth
        FSize.Height = Hgt

        img = New Bitmap(Wth, Hgt)
        Dim g As Graphics = Graphics.FromImage(img)
        ' CopyFromScreen takes the pixels at the form's outer bounds on screen, so any window
        ' lying over the form is captured too.
        g.CopyFromScreen(Me.Left + X, Me.Top + Y, 0, 0, FSize, CopyPixelOperation.MergeCopy)
        g.Dispose()

        'copia immagine negli appunti
        Clipboard.SetImage(img)
        Return img
    End Function

    Private Function GetFormImage() As Bitmap
        Dim Wth As Integer = PB.Width
        Dim Hgt As Integer = PB.Height

        'Disegna lo sfondo
        Dim BackImage As Bitmap = New Bitmap(Wth, Hgt)
        ' DrawToBitmap renders the whole window, border and title bar included, but the bitmap is
        ' only PB's size, so only the top-left part is kept.
        DrawToBitmap(BackImage, New Rectangle(0, 0, Wth, Hgt))

        'Disegna l'immagine
        Dim PicImage As Bitmap = New Bitmap(Wth, Hgt)
        Dim Pun As Point = New Point(0, 0)
        Pun = Me.PointToScreen(Pun)
        Dim X As Integer
        Dim Y As Integer
        X = Pun.X - (Me.Left)
        Y = Pun.Y - (Me.Top)
        Dim g As Graphics = Graphics.FromImage(PicImage)
        g.DrawImage(BackImage, 0, 0, New Rectangle(X, Y, Wth, Hgt), GraphicsUnit.Pixel)
        g.Dispose()
        BackImage.Dispose()

        'restituisco il risultato
        Return PicImage

    End Function

    Public Function CreaImma() As Bitmap
        Dim img As Bitmap
        Dim Wth As Integer = Me.Width
        Dim Hgt As Integer = Me.Height
        ' Overwrites the outer size with the client size minus 100 pixels of width.
        Wth = Me.ClientSize.Width - 100
        Hgt = Me.ClientSize.Height


        img = New Bitmap(Wth, Hgt)
        ' Sets 300 dpi only as metadata; the pixel count stays Wth by Hgt.
        img.SetResolution(300, 300)
        Dim Pun As Point = New Point(0, 0)
        Pun = Me.PointToScreen(Pun)
        Dim x, y As Integer
        x = 0
        y = 0

        Dim g As Graphics = Graphics.FromImage(img)

        Me.DrawToBitmap(img, New Rectangle(x, y, Wth, Hgt))

        Return img
    End Function

    Public Sub SalvaImmagine()

        Dim Salva As New SaveFileDialog

        ' Imposta i filtri di ricerca sull'estensione del file 
        Salva.Filter = "GIF files (*.gif)|*.gif"
        Salva.FilterIndex = 1

        ' imposta il ripristino automatico della cartella 
        Salva.RestoreDirectory = True

        ' verifica che l'utente faccia click sul pulsante Conferma e ottiene il nome selezionato; 
        If Salva.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' salva l'immagine nel percorso selezionato 
            Dim filename As String = Salva.FileName
            Me.GetFormImage.Save(filename, System.Drawing.Imaging.ImageFormat.Gif)

        End If

    End Sub

    ''' <summary>
    ''' Saves PB.Image, which holds the text painted by Copia, so Copia has to run first, as in
    ''' Button1_Click.
    ''' </summary>
    Public Sub SalvaGifTemp()
        ' PNG, since PDFsharp reads no GIF under Mono (see FilTemp).
        PB.Image.Save(FilTemp, System.Drawing.Imaging.ImageFormat.Png)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConNomi.Click

        ' Copia draws onto the same image object that PB shows, so each call adds another layer of
        ' text at the same positions.
        Copia()
        SalvaGifTemp()
        CreaDiplomaPDF(lblNome.Text)


    End Sub
    Sub Scrivi()
        Dim font As New Font("Palatino Linotype", 32, FontStyle.Regular)

        Dim brush As System.Drawing.SolidBrush = New System.Drawing.SolidBrush(Color.Black)
        brush.Color = Color.Black
        Dim graph As Graphics = Graphics.FromImage(PB.Image)
        ' Uses form coordinates without scaling, unlike Copia, which scales them to the image's
        ' pixel size.
        graph.DrawString(lblNome.Text, font, brush, lblNome.Left, lblNome.Top - lblNome.Height)
    End Sub

    Public Function CreaImmagine() As Bitmap
        Dim Larg As Integer
        Dim Alt As Integer
        Dim x As Integer = 0
        Dim y As Integer = 0
        Larg = Me.PB.Width
        Alt = Me.PB.Height

        Dim font As New Font("Palatino Linotype", 32, FontStyle.Regular)

        Dim img As Bitmap = New Bitmap(Larg, Alt)
        Dim g As Graphics = Graphics.FromImage(img)

        Dim brush As System.Drawing.SolidBrush
        brush = New System.Drawing.SolidBrush(Color.Black)

        img.SetResolution(100, 100)

        g.FillRectangle(Brushes.White, 0, 0, Larg, Alt)

        ' Drawing errors are ignored and the white bitmap is still returned.
        Try
            g.DrawString(lblNome.Text, font, brush, lblNome.Left, lblNome.Top - lblNome.Height)

        Catch

        End Try


        g.Dispose()
        Return img
    End Function

    Sub Nuovo()
        ' The result is converted to Integer on assignment, for example form width 1000 and label
        ' width 300 give 700 / 2 - 40 = 310.
        lblNome.Left = CInt(Me.Width - lblNome.Width) / 2 - 40

        Copia()
    End Sub

    Private Sub Copia()
        Dim g As Graphics
        Dim brush As System.Drawing.SolidBrush
        Try
            image1 = Me.PB.Image

        Catch ex As Exception
            ' End stops the whole application, not just this form.
            MsgBox("Nono trovo il file diploma1.jpg")
            End
        End Try

        Dim font As New Font("Palatino Linotype", 32, FontStyle.Regular)

        ' Ratio of image pixels to displayed PictureBox pixels, for example an image 2480 pixels
        ' wide shown in a PB 827 wide gives about 3, so label positions are scaled into image
        ' coordinates.
        Dim perximmagineW As Double = image1.Width / PB.Width
        Dim perximmagineH As Double = image1.Height / PB.Height

        brush = New System.Drawing.SolidBrush(Color.Black)
        brush.Color = Color.Black
        g = Graphics.FromImage(image1)
        g.DrawString(lblNome.Text, font, brush, (PB.Width - lblNome.Width) / 2 * perximmagineW, (lblNome.Top - lblNome.Height) * perximmagineH)

        font.Dispose()
        font = New Font("Palatino Linotype", 18, FontStyle.Regular)

        ' The -20 and -90 offsets are applied after scaling, so they are in image pixels.
        g.DrawString(lblData.Text, font, brush, lblData.Left * perximmagineW - 20, lblData.Top * perximmagineH - 90)
        g.DrawString(lblLuogo.Text, font, brush, lblLuogo.Left * perximmagineW - 20, lblLuogo.Top * perximmagineH - 90)

        PB.Image = image1
        g.Dispose()
        font.Dispose()
        brush.Dispose()
    End Sub

    Private Sub frmDiploma_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Keeps the sfondo form's window state matching this form, minimised or normal.
        If Me.WindowState = FormWindowState.Minimized Then
            sfondo.WindowState = FormWindowState.Minimized
        Else
            sfondo.WindowState = FormWindowState.Normal

        End If
    End Sub

    Private Sub frmPDF_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        sfondo.Visible = False
        Nuovo()
    End Sub
End Class

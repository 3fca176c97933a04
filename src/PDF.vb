Imports PdfSharp.Pdf
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports System.IO
Module PDF
    ' GDI+ writes the picture itself, outside MONO_IOMAP, so the path takes the system's separator.
    ' PDFsharp reads no GIF under Mono (1.50 refuses the short palette of Mono's indexed bitmaps,
    ' 6.x has no GIF reader), so the forms save the picture as PNG.
    Public FilTemp As String = Environment.GetEnvironmentVariable("temp") & Path.DirectorySeparatorChar & "imm.png"

    Public Sub CreaPDF(ByVal Nome As String)
        Dim document As New PdfDocument()
        Dim page As New PdfPage()
        Dim data As String
        document.Pages.Add(page)

        ' FilTemp must already hold the captured image before this is called.
        Dim image As XImage = XImage.FromFile(FilTemp)
        Dim gfx
        Using image
            ' At 72 dpi
            page.Width = (image.Width * 72) / image.HorizontalResolution
            page.Height = (image.Height * 72) / image.VerticalResolution
            gfx = XGraphics.FromPdfPage(page)
            gfx.DrawImage(image, 0, 0, page.Width, page.Height)
        End Using

        data = Mid(Now.ToString, 1, 10)
        data = data.Replace("/", "-")

        Dim Ap As New SaveFileDialog()

        Ap.FileName = Nome

        Ap.InitialDirectory = CartellaDoc
        Ap.Filter = "PDF File|*.pdf"
        Dim res As DialogResult
        res = Ap.ShowDialog
        ' The PDF is written only on OK. Cancelling discards it.
        If res.Equals(DialogResult.OK) Then
            document.Save(Ap.FileName)
            document.Close()
        End If
        image.Dispose()
    End Sub
    Public Sub CreaDiplomaPDF(ByVal Nomi As String)
        Dim document As New PdfDocument()
        Dim page As New PdfPage()
        Dim Immagine As XImage
        Dim data As String
        document.Pages.Add(page)
        Immagine = XImage.FromFile(FilTemp)

        Using image = XImage.FromFile(FilTemp)
            ' At 72 dpi
            page.Width = (image.Width * 72) / image.HorizontalResolution
            page.Height = (image.Height * 72) / image.VerticalResolution
            Dim gfx = XGraphics.FromPdfPage(page)
            gfx.DrawImage(image, 0, 0, page.Width, page.Height)
        End Using

        data = Mid(Now.ToString, 1, 10)
        data = data.Replace("/", "-")
        Dim Ap As New SaveFileDialog()

        Ap.FileName = "Diploma di " & Nomi
        Ap.InitialDirectory = ""
        Ap.Filter = "PDF File|*.pdf"
        Dim res As DialogResult
        res = Ap.ShowDialog
        If res.Equals(DialogResult.OK) Then
            document.Save(Ap.FileName)
            document.Close()
            ' Opens the saved file with the default PDF viewer. Mono opens no document by its type
            ' (it throws), and the PDF is saved all the same.
            Try
                Dim p As Process = Process.Start(Ap.FileName)
            Catch ex As System.ComponentModel.Win32Exception
            End Try
        End If
        Immagine.Dispose()
    End Sub

End Module

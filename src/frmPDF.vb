' Shows how the results of the pupils whose .4s files sit in CartellaDati fall into bands item by
' item, in a grid and in charts that can be filtered by sex and captured as an image before
' CreaPDF is called. LeggiTuttiIDati reads each file through CreaElenco, ApriAlunno and Analizza
' into per-pupil arrays. ContaTutte turns those arrays into the band counts in Risultato for the
' pupils that pass the Sesso filter. PopolaGriglia and the chart methods then read Risultato,
' Fascia and DaIncludere for the section picked in cbSezioni. Load only prepares colours, titles
' and paths, and the data is read in Shown, so anything drawn before then shows zeros.
Imports System.Windows.Forms.DataVisualization.Charting ' riferimento
Imports System.Windows.Forms.DataVisualization
Imports System.Data.OleDb
Imports System.IO
Imports System.Drawing.Printing



Public Class frmPDF

    ''' <summary>
    ''' Index 0 to 4 of the section shown, set from cbSezioni; a section covers items
    ''' SezioneCorrente * 20 + 1 to SezioneCorrente * 20 + 20, so index 2 covers items 41 to 60.
    ''' </summary>
    Private SezioneCorrente As Integer = 0
    Private SenzaNomi As Boolean = False
    Private AScolastico As String = ""

    ''' <summary>
    ''' Section titles sit in slots 1 to 5, and the combo index plus one gives the title.
    ''' </summary>
    Private Sezione(5) As String


    Private NumSezione As Integer = 0

    ''' <summary>
    ''' Column and row of the last clicked grid cell; CreaGrafici reuses c to redraw the item chart.
    ''' </summary>
    Private c As Integer = 0
    Private r As Integer = 0

    Private CheClasse As String = ""


    Dim series1 As Series, colore(7) As Color
    ''' <summary>
    ''' Risultato(band, item) is how many included pupils got that band on that item. ContaTutte
    ''' redimensions it to six bands so that band 6 fits, and row 0 collects results that matched no
    ''' band.
    ''' </summary>
    Dim Risultato(5, 100) As Integer


    ''' <summary>
    ''' Result value that marks each band: values 1 to 5 for bands 1 to 5 and -5 for band 6, set in
    ''' InitFasce and matched in Analizza.
    ''' </summary>
    Dim FASCE(6) As Integer
    Dim FasciaAttuale As Integer = 0

    'Nuovi Dati
    Dim RisInd(100, 0) As Integer
    ''' <summary>
    ''' With RisInd above, indexed (item, pupil): RisInd keeps the decoded value and Fascia its
    ''' band, 0 when no FASCE value matched. Analizza adds one pupil column at a time.
    ''' </summary>
    Dim Fascia(100, 0) As Integer
    ''' <summary>
    ''' sex(pupil) is 1 for a SessoEta starting with F and 2 otherwise; ContaTutte compares it with
    ''' Sesso.
    ''' </summary>
    Dim sex(0) As Integer
    Dim dsa(0) As Integer   '1=positivo - 0=negativo
    Dim luogo(0) As Integer '1=italiano/a - 2=italiano/a 2^ generazione - 3=straniero/a
    Dim eta(0) As Integer   '1=Cinque_o_piu - 2=Quattro - 3=Tre - 4=Due - 5=Uno
    ''' <summary>
    ''' Numbers of the pupils that passed the filter in ContaTutte, in slots 1 to NumParziale.
    ''' </summary>
    Dim DaIncludere(0) As Integer


    ''' <summary>
    ''' Males among the included pupils: sex minus one adds 0 for 1 and 1 for 2.
    ''' </summary>
    Dim nMaschi As Integer = 0
    Dim nFemmine As Integer
    Dim nArea(4) As Integer
    Dim nDSA As Integer = 0
    Dim nEta(4) As Integer

    Dim Filtri As String = ""
    ''' <summary>
    ''' NA is the number of pupils read and NumParziale how many of them pass the filter; txtAlunni
    ''' shows them as "NumParziale SU NA".
    ''' </summary>
    Dim NA As Integer = 0
    Dim NumParziale As Integer = 0
    Dim AnnoScolastico As String = ""

    Dim PercorsoCSV As String = ""
    Dim PercorsoProgramma As String = ""
    Dim Percorso As String = ""
    Dim NumClassi As String = ""

    Dim CartellaTemp As String = Environment.GetEnvironmentVariable("temp") & "\"
    Dim CartellaDocumenti As String = Environment.GetEnvironmentVariable("Documents") & "\"
    ''' <summary>
    ''' Pupil file names without extension, in slots 1 to NA, filled by CreaElenco.
    ''' </summary>
    Dim Alunno(0) As String

    Private Sub frmMostra_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    ''' <summary>
    ''' Prepares the form while no data exists yet. Setting cbSezioni.SelectedIndex and
    ''' rbTutti.Checked can raise their change handlers here, and those count and draw with NA still
    ''' 0.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Me.Icon = frmPW.Icon
        ' InitFasce runs first because, besides the bands, it sets Percorso and PercorsoCSV.
        InitFasce()

        ' A form larger than the primary screen in either direction is maximized.
        If Me.Width > Screen.PrimaryScreen.Bounds.Width Or Me.Height > Screen.PrimaryScreen.Bounds.Height Then
            Me.WindowState = FormWindowState.Maximized
        Else : Me.WindowState = FormWindowState.Normal
        End If

        PopolaGriglia()


        rbAreog.Checked = True

        ' colore(0) to colore(5) colour grid rows 0 to 5 and the slices of CreaGraficoPro, so row
        ' L.1 and band 1 share LightGreen.
        colore(0) = Color.LightGreen
        colore(1) = Color.Chartreuse
        colore(2) = Color.Yellow
        colore(3) = Color.Gold
        colore(4) = Color.Orange
        colore(5) = Color.OrangeRed
        colore(6) = Color.White

        txtAlunni.Text = NumParziale & " SU " & NA

        Sezione(1) = "COMPRENSIONE DA ASCOLTO"
        Sezione(2) = "COMPRENSIONE DEL TESTO"
        Sezione(3) = "RIASSUNTO"
        Sezione(4) = "MAPPE"
        Sezione(5) = "REVISIONE DEL TESTO"

        cbSezioni.Items.Clear()
        For cont As Integer = 1 To 5
            cbSezioni.Items.Add(Sezione(cont))
        Next

        ' Selecting the first section raises cbSezioni_SelectedIndexChanged, which refills the
        ' grid and the general chart.
        cbSezioni.SelectedIndex = 0

        rbTutti.Checked = True
        Sesso = 0

    End Sub

    ''' <summary>
    ''' Fills rows L.1 to L.5 with the counts of bands 1 to 5 for the 20 items of the current
    ''' section, then adds one blank row. The grid is then sized so every row shows without
    ''' scrolling. Band 6 and the unmatched row 0 of Risultato are not shown.
    ''' </summary>
    Public Sub PopolaGriglia()
        Dim NumAttuale As Integer
        Dim DR(21) As String


        DataGridView1.Rows.Clear()

        For cont As Integer = 1 To 5
            DR(0) = "L." & cont.ToString

            For cont2 As Integer = 1 To 20
                ' Grid column cont2 is item cont2 + SezioneCorrente * 20, so with SezioneCorrente
                ' 1, column 1 shows item 21.
                DR(cont2) = Risultato(cont, cont2 + SezioneCorrente * 20)
            Next

            DataGridView1.Rows.Add(DR)

        Next

        For cont As Integer = 0 To 20
            DR(cont) = ""
        Next

        DataGridView1.Rows.Add(DR)

        DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)


        ' The height is one row's height times the row count (six here) plus the header. It is
        ' taken from row 1, so all rows are treated as equally tall.
        NumAttuale = DataGridView1.Rows(1).Height * DataGridView1.Rows.Count + DataGridView1.Columns(0).HeaderCell.Size.Height

        DataGridView1.Height = NumAttuale

    End Sub

    ''' <summary>
    ''' Rebuilds Risultato, DaIncludere, NumParziale, nMaschi and nDSA from the per-pupil arrays,
    ''' keeping only pupils whose sex equals Sesso; Sesso 0 keeps everyone. Analizza must already
    ''' have filled sex and Fascia for pupils 1 to NA.
    ''' </summary>
    Sub ContaTutte()
        Dim ok As Boolean = False


        ReDim Risultato(6, 100)
        ReDim DaIncludere(0)
        NumParziale = 0
        nMaschi = 0
        nDSA = 0

        For cont2 As Integer = 1 To NA

            ok = True


            If Sesso <> 0 And sex(cont2) <> Sesso Then ok = False

            If ok Then

                NumParziale += 1
                ' DaIncludere grows by one for each pupil kept, ending with NumParziale slots
                ' after slot 0.
                ReDim Preserve DaIncludere(NumParziale)
                DaIncludere(NumParziale) = cont2

                nMaschi += (sex(cont2) - 1)


                For cont As Integer = 1 To 100
                    ' A result with band 0 lands in row 0 of Risultato.
                    Risultato(Fascia(cont, cont2), cont) += 1

                Next


            End If

        Next


    End Sub



    ''' <summary>
    ''' A click on column 0, the band labels, hides the item chart. A click on any other column
    ''' draws that item's band distribution in ChartLet.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        c = e.ColumnIndex
        r = e.RowIndex


        If c = 0 Then
            Me.ChartLet.Visible = False
            Label1.Visible = True
            lblProva.Text = ""

            Exit Sub

        Else

            Me.ChartLet.Visible = True

            CreaGraficoPro(c, ChartLet)


            Label1.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Each row takes the colour of its index, so the blank sixth row is OrangeRed.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(sender As System.Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        e.CellStyle.BackColor = colore(e.RowIndex)
        e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
    End Sub


    ''' <summary>
    ''' Copies the screen area under the whole form, border included, into a bitmap the size of the
    ''' form. It puts the bitmap on the clipboard and returns it. Whatever covers the form on screen
    ''' ends up in the image.
    ''' </summary>
    Function CreaImmagine() As Bitmap
        Dim bmpImage As Bitmap
        Dim screenWidth As Integer, screenHeight As Integer
        Dim graphimage As Graphics
        Dim startX As Integer, startY As Integer
        Dim dimensioni As Size

        startX = 0
        startY = 0

        screenWidth = Me.Width
        screenHeight = Me.Height

        dimensioni.Width = screenWidth
        dimensioni.Height = screenHeight

        bmpImage = New Bitmap(screenWidth, screenHeight)
        graphimage = Graphics.FromImage(bmpImage)

        graphimage.CopyFromScreen(Me.Left + startX, Me.Top + startY, 0, 0, dimensioni, CopyPixelOperation.MergeCopy)
        graphimage.Dispose()
        Clipboard.SetImage(bmpImage)


        Return bmpImage
    End Function


    ''' <summary>
    ''' Returns a copy of Panel0 taken from the screen at its on-screen position, so the panel must
    ''' be visible and uncovered when this runs.
    ''' </summary>
    Private Function GetFormImage() As Bitmap
        Dim pnlw As Integer = Panel0.Width
        Dim pnlh As Integer = Panel0.Height
        Dim bmp As New Bitmap(pnlw, pnlh)


        Dim rect As New Rectangle(0, 0, pnlw, pnlh)

        Try

            ' If drawing fails the error is swallowed and the blank bitmap is returned. Mono's
            ' DrawToBitmap leaves out the controls on the panel, so the panel is copied from the
            ' screen, where the form shows it.
            Graphics.FromImage(bmp).CopyFromScreen(Panel0.PointToScreen(rect.Location), rect.Location, rect.Size)

        Catch ex As Exception

        End Try

        Dim bmp2 As New Bitmap(pnlw, pnlh)
        Dim DL As New Point(0, 0)


        DL = Me.PointToScreen(DL)

        Dim dx As Integer = DL.X - Me.Left  'Distanza rispetto all'angolo dello schermo

        Dim dy As Integer = DL.Y - Me.Top


        Dim G As Graphics = Graphics.FromImage(bmp2)


        G.DrawImage(bmp, 0, 0, New Rectangle(dx, dy, pnlw, pnlh), GraphicsUnit.Pixel)
        G.Dispose()
        bmp2.Dispose()


        Return bmp
    End Function


    ''' <summary>
    ''' Renders the form itself, not the screen, into a bitmap 100 pixels narrower than the client
    ''' area and as tall. Any part of the form that does not fit the bitmap is cut off.
    ''' </summary>
    Function CreaImma() As Bitmap
        Dim bmpImage As Bitmap
        Dim screenWidth As Integer, screenHeight As Integer
        Dim graphimage As Graphics
        Dim startX As Integer, startY As Integer


        screenWidth = Me.Width
        screenHeight = Me.Height


        screenWidth = Me.ClientSize.Width - 100
        screenHeight = Me.ClientSize.Height


        bmpImage = New Bitmap(screenWidth, screenHeight)

        ' SetResolution only marks the bitmap as 300 dpi; the pixel size stays the same.
        bmpImage.SetResolution(300, 300)

        Dim dest As New Point(0, 0)

        dest = Me.PointToScreen(dest)

        startX = 0
        startY = 0

        graphimage = Graphics.FromImage(bmpImage)


        Me.DrawToBitmap(bmpImage, New Rectangle(startX, startY, screenWidth, screenHeight))


        Return bmpImage

    End Function


    ''' <summary>
    ''' Asks for a file name and saves the Panel0 capture there as GIF; a cancelled dialog saves
    ''' nothing.
    ''' </summary>
    Public Sub SalvaImmagine()
        Dim SalvaFile As New SaveFileDialog()
        SalvaFile.Filter = "GIF files (*.gif)|*.gif"
        SalvaFile.FilterIndex = 1
        SalvaFile.RestoreDirectory = True

        If SalvaFile.ShowDialog() = DialogResult.OK Then

            Dim fileName As String = SalvaFile.FileName
            Me.GetFormImage.Save(fileName, System.Drawing.Imaging.ImageFormat.Gif)

        End If

    End Sub

    Sub SalvaGifTemp()

        ' PNG, since PDFsharp reads no GIF under Mono (see FilTemp).
        GetFormImage.Save(FilTemp, System.Drawing.Imaging.ImageFormat.Png)

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The panel is written to the temporary file first, so the image holds what is on screen at
    ''' the click; CreaPDF is then called with CheClasse.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles btnSenzaNomi.Click
        Me.SalvaGifTemp()


        CreaPDF(CheClasse)


    End Sub

    Private Sub btnInfo_Click(sender As System.Object, e As System.EventArgs) Handles btnInfo.Click
        MsgBox("Ancora da fare", vbExclamation)
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Dim cc As Integer, rr As Integer

        cc = e.ColumnIndex
        rr = e.RowIndex

    End Sub


    ''' <summary>
    ''' Draws in chart c one point per band 1 to 6, each the band's count averaged over a group of
    ''' items. N 0 takes the 20 items of the current section, N 1 items 1 to 2, N 2 items 3 to 5 and
    ''' N 3 items 6 to 15; any other N leaves every total 0. Pie or column follows rbAreog.
    ''' </summary>
    Sub CreaGrafico(ByVal N As Integer, ByVal c As Chart)
        Dim ChArea As ChartArea   '- visualizzazione a sfere
        Dim ChLegend As Legend   '- la legenda
        Dim cont As Integer
        Dim Tot(6) As Integer


        With c  ' imposta figura

            .Legends.Clear()
            .Series.Clear()
            .ChartAreas.Clear()

        End With

        ChArea = c.ChartAreas.Add("Areas1")
        series1 = c.Series.Add("Esiti")


        For cont1 As Integer = 1 To 6
            Select Case N

                Case 0 ' unica riga

                    For cont2 As Integer = 1 To 20
                        Tot(cont1) += Risultato(cont1, cont2 + SezioneCorrente * 20)
                    Next
                    ' Storing the quotient in an Integer rounds it half to even: 50 counts over 20
                    ' items give 2.5, stored as 2.
                    Tot(cont1) = Tot(cont1) / 20

                Case 1

                    For cont2 As Integer = 1 To 2
                        Tot(cont1) += Risultato(cont1, cont2)
                    Next
                    Tot(cont1) = Tot(cont1) / 2

                Case 2

                    For cont2 As Integer = 3 To 5
                        Tot(cont1) += Risultato(cont1, cont2)
                    Next
                    Tot(cont1) = Tot(cont1) / 3

                Case 3

                    For cont2 As Integer = 6 To 15
                        Tot(cont1) += Risultato(cont1, cont2)
                    Next
                    Tot(cont1) = Tot(cont1) / 10

            End Select

        Next

        With series1

            .ChartArea = ChArea.Name

            If rbAreog.Checked Then

                .ChartType = DataVisualization.Charting.SeriesChartType.Pie

            Else

                .ChartType = DataVisualization.Charting.SeriesChartType.Column

            End If

            .Points.AddXY(Tot(1).ToString, Tot(1))
            .Points.AddXY(Tot(2).ToString, Tot(2))
            .Points.AddXY(Tot(3).ToString, Tot(3))
            .Points.AddXY(Tot(4).ToString, Tot(4))
            .Points.AddXY(Tot(5).ToString, Tot(5))
            .Points.AddXY(Tot(6).ToString, Tot(6))

            ' Here band 1 takes colore(1), one step past its grid colour, and band 6 takes white.
            .Points(0).Color = colore(1)
            .Points(1).Color = colore(2)
            .Points(2).Color = colore(3)
            .Points(3).Color = colore(4)
            .Points(4).Color = colore(5)
            .Points(5).Color = colore(6)

            .Points(0).BorderColor = Color.Black
            .Points(1).BorderColor = Color.Black
            .Points(2).BorderColor = Color.Black
            .Points(3).BorderColor = Color.Black
            .Points(4).BorderColor = Color.Black
            .Points(5).BorderColor = Color.Black
        End With

        ChLegend = c.Legends.Add("Legenda")

        c.Visible = True

    End Sub

    ''' <summary>
    ''' Data is read here rather than in Load, once the form has been shown. The grid, the count
    ''' label and both charts are then redrawn from the fresh counts.
    ''' </summary>
    Private Sub frmPDF_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown

        LeggiTuttiIDati()
        PopolaGriglia()
        txtAlunni.Text = NumParziale & " SU " & NA
        CreaGrafici()

    End Sub

    ''' <summary>
    ''' rbAreog_CheckedChanged does nothing, so chart redraws on a chart-type change come from this
    ''' handler.
    ''' </summary>
    Private Sub rbIstogr_CheckedChanged(sender As Object, e As System.EventArgs) Handles rbIstogr.CheckedChanged

        CreaGrafici()

    End Sub


    ''' <summary>
    ''' Redraws the item chart only while lblProva names one, using the last clicked column c. The
    ''' general chart is always redrawn.
    ''' </summary>
    Sub CreaGrafici()

        If lblProva.Text <> "" Then CreaGraficoPro(c, ChartLet)
        CreaGraficoGenerale()

    End Sub

    ''' <summary>
    ''' For band N, draws three columns in colore(N): its count averaged over items 1 to 2, over 3
    ''' to 5 and over 6 to 15. For example, counts 4 and 3 on items 1 and 2 give 3.5, stored as 4.
    ''' </summary>
    Sub CreaXfasce(ByVal N As Integer, ByVal c As Chart)
        Dim ChArea As ChartArea   '- visualizzazione a sfere
        Dim ChLegend As Legend   '- la legenda
        Dim cont As Integer
        Dim Tot(3) As Integer


        With c  ' imposta figura

            .Legends.Clear()
            .Series.Clear()
            .ChartAreas.Clear()

        End With

        ChArea = c.ChartAreas.Add("Areas1")
        series1 = c.Series.Add("Esiti")

        For cont1 As Integer = 1 To 3
            Tot(cont1) = 0
        Next

        For cont2 As Integer = 1 To 2
            Tot(1) += Risultato(N, cont2)
        Next
        Tot(1) = Tot(1) / 2

        For cont2 As Integer = 3 To 5
            Tot(2) += Risultato(N, cont2)
        Next
        Tot(2) = Tot(2) / 3

        For cont2 As Integer = 6 To 15
            Tot(3) += Risultato(N, cont2)
        Next
        Tot(3) = Tot(3) / 10



        With series1

            .ChartArea = ChArea.Name
            .ChartType = DataVisualization.Charting.SeriesChartType.Column


            .Points.AddXY(Tot(1).ToString, Tot(1))
            .Points.AddXY(Tot(2).ToString, Tot(2))
            .Points.AddXY(Tot(3).ToString, Tot(3))


            .Points(0).BorderColor = Color.Black
            .Points(1).BorderColor = Color.Black
            .Points(2).BorderColor = Color.Black


            .Points(0).Color = colore(N)
            .Points(1).Color = colore(N)
            .Points(2).Color = colore(N)


        End With

        ChLegend = c.Legends.Add("Legenda")

        c.Visible = True

    End Sub


    ''' <summary>
    ''' Draws bars for bands 1 to 4. With N 0, each bar is the band's count over items 1, 3, 5, 14
    ''' and 15 divided by 5. With N 1, it is the count over items 1 and 2 divided by 10. Any other N
    ''' gives zeros.
    ''' </summary>
    Sub CreaGraficoComp(ByVal N As Integer, ByVal c As Chart)
        Dim ChArea As ChartArea   '- visualizzazione a sfere
        Dim ChLegend As Legend   '- la legenda
        Dim cont As Integer
        Dim Tot(4) As Integer


        With c  ' imposta figura

            .Legends.Clear()
            .Series.Clear()
            .ChartAreas.Clear()

        End With

        ChArea = c.ChartAreas.Add("Areas1")
        series1 = c.Series.Add("Esiti")

        For cont1 As Integer = 1 To 4
            Select Case N

                Case 0 ' lettura + valutazione

                    For cont2 As Integer = 1 To 15

                        Select Case cont2

                            Case 1, 3, 5, 14, 15
                                Tot(cont1) += Risultato(cont1, cont2)
                            Case Else

                        End Select

                    Next
                    Tot(cont1) = Tot(cont1) / 5

                Case 1 ' identificazione

                    For cont2 As Integer = 1 To 2

                        Tot(cont1) += Risultato(cont1, cont2)
                    Next
                    Tot(cont1) = Tot(cont1) / 10

            End Select

        Next

        With series1

            .ChartArea = ChArea.Name
            .ChartType = DataVisualization.Charting.SeriesChartType.Bar


            .Points.AddXY(Tot(1).ToString, Tot(1))
            .Points.AddXY(Tot(2).ToString, Tot(2))
            .Points.AddXY(Tot(3).ToString, Tot(3))
            .Points.AddXY(Tot(4).ToString, Tot(4))


            .Points(0).Color = colore(1)
            .Points(1).Color = colore(2)
            .Points(2).Color = colore(3)
            .Points(3).Color = colore(4)


            .Points(0).BorderColor = Color.Black
            .Points(1).BorderColor = Color.Black
            .Points(2).BorderColor = Color.Black
            .Points(3).BorderColor = Color.Black


        End With

        ChLegend = c.Legends.Add("Legenda")

        c.Visible = True

    End Sub

    ''' <summary>
    ''' Shows how the included pupils spread over bands 1 to 6 on item N + SezioneCorrente * 20,
    ''' grid column N, titled in lblProva from the column header. A non-empty lblProva is what tells
    ''' CreaGrafici that this chart is up. Unlike the other charts, it adds no legend.
    ''' </summary>
    Sub CreaGraficoPro(ByVal N As Integer, ByVal c As Chart)
        Dim ChArea As ChartArea   '- visualizzazione a sfere
        Dim ChLegend As Legend   '- la legenda
        Dim Dimensione As Double = 1
        Dim Tot(5) As Integer

        lblProva.Text = "ESERCIZIO " & DataGridView1.Columns(N).HeaderText

        With c  ' imposta figura

            .Legends.Clear()
            .Series.Clear()
            .ChartAreas.Clear()

        End With


        ChArea = c.ChartAreas.Add("Areas1")
        series1 = c.Series.Add("e")

        For cont As Integer = 0 To 5
            ' Tot(cont) holds band cont + 1, so Tot(0) is band 1. Each count serves as both the
            ' point's label and its value.
            Tot(cont) += Risultato(cont + 1, N + SezioneCorrente * 20)
        Next

        With series1
            .ChartArea = ChArea.Name

            If rbAreog.Checked Then

                .ChartType = DataVisualization.Charting.SeriesChartType.Pie

            Else

                .ChartType = DataVisualization.Charting.SeriesChartType.Column

            End If

            .Points.AddXY(Tot(0).ToString, Tot(0))
            .Points.AddXY(Tot(1).ToString, Tot(1))
            .Points.AddXY(Tot(2).ToString, Tot(2))
            .Points.AddXY(Tot(3).ToString, Tot(3))
            .Points.AddXY(Tot(4).ToString, Tot(4))
            .Points.AddXY(Tot(5).ToString, Tot(5))

            .Points(0).Color = colore(0)
            .Points(1).Color = colore(1)
            .Points(2).Color = colore(2)
            .Points(3).Color = colore(3)
            .Points(4).Color = colore(4)
            .Points(5).Color = colore(5)

            .Points(0).BorderColor = Color.Black
            .Points(1).BorderColor = Color.Black
            .Points(2).BorderColor = Color.Black
            .Points(3).BorderColor = Color.Black
            .Points(4).BorderColor = Color.Black
            .Points(5).BorderColor = Color.Black

        End With

        c.Visible = True

    End Sub

    ''' <summary>
    ''' Draws in Chart2, for each of the 20 items of the current section, the mean band of the
    ''' included pupils, rounded down to one decimal. A result with band 0 adds 0 to the sum but
    ''' still counts in the divisor.
    ''' </summary>
    Sub CreaGraficoGenerale()
        Dim ChArea As ChartArea   '- visualizzazione a sfere
        Dim ChLegend As Legend   '- la legenda
        Dim cont, conta As Integer
        Dim Tot(100) As Single
        Dim TOT1 As Long = 0

        With Chart2  ' imposta figura

            .Legends.Clear()
            .Series.Clear()
            .ChartAreas.Clear()

        End With

        ChArea = Chart2.ChartAreas.Add("Areas1")
        series1 = Chart2.Series.Add("Esiti")


        For cont1 As Integer = 1 To 100

            For cont2 As Integer = 1 To NumParziale
                Tot(cont1) += Fascia(cont1, DaIncludere(cont2))
            Next

            Try
                ' Multiplying by ten before the integer division keeps one decimal: bands 1, 2 and
                ' 2 sum to 5, and 50 \ 3 = 16, shown as 1.6. With no pupil included, the division
                ' by zero throws and is swallowed, TOT1 stays 0, and every bar is 0.
                TOT1 = Tot(cont1) * 10 \ NumParziale
            Catch ex As Exception

            End Try


            Tot(cont1) = TOT1 / 10

        Next

        With series1

            .ChartArea = ChArea.Name
            .ChartType = DataVisualization.Charting.SeriesChartType.Column


            For cont = 1 To 20
                ' Bar labels run 1 to 20 within the section, while the values come from item cont
                ' + SezioneCorrente * 20.
                .Points.AddXY(cont.ToString, Tot(cont + SezioneCorrente * 20))

                .Points(cont - 1).Color = colore(1)
                .Points(cont - 1).BorderColor = Color.Black
            Next
        End With

        ChLegend = Chart2.Legends.Add("Legenda")

        Chart2.Visible = True

    End Sub


    Private Sub txtFiltri_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub


    Private Sub ChartLet_Click(sender As System.Object, e As System.EventArgs) Handles ChartLet.Click

    End Sub

    Private Sub rbAreog_CheckedChanged(sender As Object, e As System.EventArgs) Handles rbAreog.CheckedChanged

    End Sub

    ''' <summary>
    ''' Changing section hides the item chart, since its column would now point at another item.
    ''' Risultato already covers all 100 items, so the grid and general chart are redrawn without
    ''' recounting.
    ''' </summary>
    Private Sub cbSezioni_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbSezioni.SelectedIndexChanged
        SezioneCorrente = cbSezioni.SelectedIndex
        lblProva.Text = ""
        ChartLet.Visible = False
        Label1.Visible = True

        PopolaGriglia()
        CreaGraficoGenerale()

    End Sub

    Sub InitFasce()
        ' Slot 0 is never matched, because Analizza looks only at bands 1 to 6.
        FASCE(0) = 0
        FASCE(1) = 1
        FASCE(2) = 2
        FASCE(3) = 3
        FASCE(4) = 4
        FASCE(5) = 5
        FASCE(6) = -5

        Dim n, N1 As Integer

        ' The program folder in backslash form, as the lines below expect (Mono's own has none).
        PercorsoProgramma = basApiLeggiXme.Percorso
        ' Percorso is PercorsoProgramma up to its last backslash: "C:\A\B" gives Percorso "C:\A"
        ' and PercorsoCSV "C:\A\csv". With no backslash, n is 0 and Mid gets a length of -1, which
        ' throws ArgumentException.
        n = InStrRev(PercorsoProgramma, "\")
        Percorso = Mid(PercorsoProgramma, 1, n - 1)
        PercorsoCSV = Percorso + "\csv"


    End Sub

    ''' <summary>
    ''' Months January to June belong to the school year that began the previous calendar year. So
    ''' in month 3 of year Y this returns Y-1 and Y joined by a hyphen, and in month 9 it returns Y
    ''' and Y+1.
    ''' </summary>
    Function AnnoScol() As String
        Dim an As Integer, mese As Integer
        mese = Now.Month
        an = Now.Year
        If mese < 7 Then an = an - 1
        Return "" & an & "-" & an + 1
    End Function
    ''' <summary>
    ''' Builds a key from the hex year, the hex month and the hex day padded to two digits, and
    ''' returns True while that key sorts before the fixed string. The comparison is between
    ''' strings, not numbers, and the month is always one digit, since 1 to 12 are 1 to C in hex.
    ''' </summary>
    Function Valido() As Boolean
        Dim an, [me], gi As String
        an = Hex(Now.Year)
        [me] = Hex(Now.Month)
        gi = Hex(Now.Day)
        If Len(gi) = 1 Then gi = "0" & gi
        Return "7E9101" > an & [me] & gi
    End Function

    Private Sub ApriAlunno(ByVal nome As String)
        Dim TMP As String
        Dim ch As Integer
        Dim cont As Integer

        TMP = nome
        TMP = CartellaDati & nome & ".4s"

        ch = FreeFile()
        FileOpen(ch, TMP, OpenMode.Input)
        NomeAlunno = LineInput(ch)

        CodiceUtente = Mid(NomeAlunno, 1, 4)
        NomeAlunno = Mid(NomeAlunno, 5)
        SessoEta = LineInput(ch)

        For cont = 1 To 5
            OB(cont) = LineInput(ch)
        Next

        FileClose(ch)

    End Sub

    ''' <summary>
    ''' Puts the .4s files of CartellaDati into Alunno(1..NA), skipping one named UTENTE in any
    ''' letter case, in the order Directory.GetFiles returns them.
    ''' </summary>
    Sub CreaElenco()
        Dim TMP2 As String
        Dim A() As String
        Dim A1 As String
        Dim MioPath As String

        ReDim Alunno(0)
        NA = 0
        A = Directory.GetFiles(CartellaDati)
        TMP2 = ""
        For Each A1 In A

            If System.IO.Path.GetExtension(A1) = ".4s" Then

                TMP2 = System.IO.Path.GetFileNameWithoutExtension(A1)

                If UCase(TMP2) <> "UTENTE" Then
                    NA += 1
                    ReDim Preserve Alunno(NA)
                    Alunno(NA) = TMP2
                End If

            End If

        Next

    End Sub

    ''' <summary>
    ''' Rereads every pupil: clears the per-pupil arrays to zero pupils, lists the files, then reads
    ''' and decodes each one in turn, since Analizza works on what ApriAlunno has just loaded.
    ''' </summary>
    Sub LeggiTuttiIDati()
        Dim nAlunno As Integer

        ReDim RisInd(100, 0)
        ReDim Fascia(100, 0)

        CreaElenco()

        For cont As Integer = 1 To NA
            ApriAlunno(Alunno(cont))
            Analizza(cont)

        Next

        NumParziale = NA
        ReDim DaIncludere(NA)
        ' The counts of the bands, and DaIncludere, for the pupils just read.
        ContaTutte()


    End Sub

    ''' <summary>
    ''' Adds pupil N's column to the per-pupil arrays and decodes the 100 characters of OB, 20 per
    ''' line in section order. Each value is the character code minus 64, and codes above 96 turn
    ''' negative. So "C" gives 3 and band 3, "e" gives 37, then -5 and band 6, and "@" gives 0 and
    ''' no band.
    ''' </summary>
    Sub Analizza(ByVal N As Integer)

        ' ReDim Preserve can only grow the last dimension, which is why the pupil index comes last
        ' in RisInd and Fascia.
        ReDim Preserve RisInd(100, N)
        ReDim Preserve Fascia(100, N)
        ReDim Preserve sex(N)
        ReDim Preserve dsa(N)


        Dim S As String = Mid(SessoEta, 1, 1)
        ' Any first character other than F, an empty SessoEta included, counts as 2.
        If S = "F" Then
            sex(N) = 1
        Else
            sex(N) = 2
        End If


        Dim cont2 As Integer
        Dim Ctr As Integer, ValRit As Integer
        Dim NumFas As Integer
        Ctr = 0
        cont2 = 0

        For cont As Integer = 1 To 5
            For NumFas = 1 To 20
                cont2 += 1
                ' A line shorter than 20 characters makes Mid return an empty string, and Asc then
                ' throws.
                ValRit = Asc(Mid(OB(cont), NumFas, 1)) - 64
                If ValRit > 32 Then ValRit = -(ValRit - 32)

                RisInd(cont2, N) = ValRit
                ' The band is the one whose FASCE value the result has (0, no band, for the rest).
                For NumBanda As Integer = 1 To 6
                    If FASCE(NumBanda) = ValRit Then Fascia(cont2, N) = NumBanda
                Next
            Next
        Next

    End Sub

    ''' <summary>
    ''' Sesso changes, then the counts are made again and shown.
    ''' </summary>
    Private Sub rbTutti_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbTutti.CheckedChanged, rbFemmine.CheckedChanged, rbMaschi.CheckedChanged
        ' A radio change raises this handler once for the button that lost the check and once for
        ' the one that gained it. The counts are rebuilt twice, and only the last run's Sesso
        ' matters.
        If rbTutti.Checked Then Sesso = 0
        If rbFemmine.Checked Then Sesso = 1
        If rbMaschi.Checked Then Sesso = 2
        ContaTutte()
        PopolaGriglia()
        txtAlunni.Text = NumParziale & " SU " & NA
        CreaGrafici()
    End Sub

    Private Sub Panel0_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel0.Paint

    End Sub
End Class

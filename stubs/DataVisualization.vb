' Stand-in for the chart control of System.Windows.Forms.DataVisualization, whose Mono build cannot
' be used: adding a chart area, a series, a legend or a point throws NotImplementedException. Only
' what frmPDF calls is here: a chart draws the points of its first series as a pie, as columns or
' as bars, each in its own colour, with the legend of the point labels beside it.
Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Bar = 7
        Column = 10
        Pie = 17
    End Enum

    ''' <summary>What charts, areas, series and legends have in common: a name.</summary>
    Public Class ChartNamedElement
        Public Property Name As String = ""
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement
        Public Property BackColor As Color = Color.Empty
    End Class

    Public Class Legend
        Inherits ChartNamedElement
    End Class

    Public Class DataPoint
        Public Property AxisLabel As String = ""
        Public Property YValue As Double
        Public Property Color As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
    End Class

    Public Class DataPointCollection
        Inherits ObjectModel.Collection(Of DataPoint)

        ''' <summary>Adds a point labelled with x, of value y; returns its index.</summary>
        Public Function AddXY(ByVal x As Object, ByVal y As Object) As Integer
            Add(New DataPoint With {.AxisLabel = CStr(x), .YValue = CDbl(y)})
            Return Count - 1
        End Function
    End Class

    Public Class Series
        Inherits ChartNamedElement
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property Font As Font
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    ''' <summary>The areas, series or legends of a chart, which is drawn again when they change.</summary>
    Public Class ChartNamedElementCollection(Of T As {ChartNamedElement, New})
        Inherits ObjectModel.Collection(Of T)

        Private ReadOnly _chart As Chart

        Friend Sub New(ByVal chart As Chart)
            _chart = chart
        End Sub

        ''' <summary>Adds a new element of that name and returns it.</summary>
        Public Overloads Function Add(ByVal name As String) As T
            Dim e As New T With {.Name = name}
            Add(e)
            Return e
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            MyBase.InsertItem(index, item)
            _chart.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _chart.Invalidate()
        End Sub
    End Class

    Public Class Chart
        Inherits Control

        Public ReadOnly Property ChartAreas As ChartNamedElementCollection(Of ChartArea)
        Public ReadOnly Property Series As ChartNamedElementCollection(Of Series)
        Public ReadOnly Property Legends As ChartNamedElementCollection(Of Legend)
        Public Property BorderlineColor As Color = Color.Empty

        Public Sub New()
            ChartAreas = New ChartNamedElementCollection(Of ChartArea)(Me)
            Series = New ChartNamedElementCollection(Of Series)(Me)
            Legends = New ChartNamedElementCollection(Of Legend)(Me)
            BackColor = Color.White
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            If BorderlineColor <> Color.Empty Then
                Using p As New Pen(BorderlineColor)
                    g.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
                End Using
            End If
            If Series.Count = 0 OrElse Series(0).Points.Count = 0 Then Return
            Dim s As Series = Series(0)
            Dim area As New Rectangle(8, 8, Width - 16, Height - 16)
            ' The legend takes the right quarter: a coloured box and the label of each point of a
            ' pie, or the name of the series of columns or bars.
            If Legends.Count > 0 Then
                Dim lw As Integer = Math.Max(40, Width \ 4)
                area.Width -= lw
                Dim y As Integer = 8
                Dim voci As IEnumerable(Of DataPoint) = s.Points
                If s.ChartType <> SeriesChartType.Pie Then voci = {New DataPoint With {.AxisLabel = s.Name, .Color = s.Points(0).Color}}
                For Each p As DataPoint In voci
                    Using b As New SolidBrush(p.Color)
                        g.FillRectangle(b, area.Right + 8, y + 2, 10, 10)
                    End Using
                    g.DrawRectangle(Pens.Black, area.Right + 8, y + 2, 10, 10)
                    g.DrawString(p.AxisLabel, Font, Brushes.Black, area.Right + 22, y)
                    y += Font.Height + 2
                Next
            End If
            Dim massimo As Double = Math.Max(1, s.Points.Max(Function(p) p.YValue))
            Select Case s.ChartType
                Case SeriesChartType.Pie
                    Dim totale As Double = s.Points.Sum(Function(p) Math.Max(0, p.YValue))
                    If totale <= 0 Then Return
                    Dim lato As Integer = Math.Min(area.Width, area.Height)
                    Dim cerchio As New Rectangle(area.X + (area.Width - lato) \ 2, area.Y + (area.Height - lato) \ 2, lato, lato)
                    Dim inizio As Single = -90
                    For Each p As DataPoint In s.Points
                        Dim ampiezza As Single = CSng(360 * Math.Max(0, p.YValue) / totale)
                        If ampiezza <= 0 Then Continue For
                        Using b As New SolidBrush(p.Color), bordo As New Pen(If(p.BorderColor = Color.Empty, p.Color, p.BorderColor))
                            g.FillPie(b, cerchio, inizio, ampiezza)
                            g.DrawPie(bordo, cerchio, inizio, ampiezza)
                        End Using
                        inizio += ampiezza
                    Next
                Case Else
                    ' Columns stand on the bottom edge, bars start from the left edge; each point
                    ' has an equal slot, labelled with its label.
                    Dim n As Integer = s.Points.Count
                    Dim colonne As Boolean = s.ChartType <> SeriesChartType.Bar
                    Dim spazio As Integer = Font.Height + 2
                    Dim lungo As Integer = If(colonne, area.Height, area.Width) - spazio
                    Dim passo As Single = CSng(If(colonne, area.Width, area.Height)) / n
                    For i As Integer = 0 To n - 1
                        Dim p As DataPoint = s.Points(i)
                        Dim l As Integer = CInt(lungo * Math.Max(0, p.YValue) / massimo)
                        Dim r As Rectangle
                        If colonne Then
                            r = New Rectangle(CInt(area.X + i * passo + passo / 5), area.Bottom - spazio - l, CInt(passo * 3 / 5), l)
                            g.DrawString(p.AxisLabel, Font, Brushes.Black, area.X + i * passo + passo / 5, area.Bottom - spazio + 1)
                        Else
                            r = New Rectangle(area.X + spazio * 2, CInt(area.Y + i * passo + passo / 5), l, CInt(passo * 3 / 5))
                            g.DrawString(p.AxisLabel, Font, Brushes.Black, area.X, area.Y + i * passo + passo / 5)
                        End If
                        Using b As New SolidBrush(p.Color), bordo As New Pen(If(p.BorderColor = Color.Empty, p.Color, p.BorderColor))
                            g.FillRectangle(b, r)
                            g.DrawRectangle(bordo, r)
                        End Using
                    Next
            End Select
        End Sub
    End Class
End Namespace

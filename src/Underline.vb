''' <summary>
''' The underline of a RichTextBox's selection: plain, or the coloured wave that marks a spelling
''' error. Mono's RichTextBox has no wavy underline, so a wave is kept as an underlined font in the
''' wave's colour (red or magenta), and a plain underline as an underlined font in another colour.
''' </summary>
Public Class Underline
    Public Enum UnderlineStyle
        None
        Normal
        Wave
    End Enum

    Public Enum UnderlineColor
        Black
        Red
        Magenta
    End Enum

    Private ReadOnly rtb As RichTextBox

    Public Sub New(ByVal box As RichTextBox)
        rtb = box
    End Sub

    Public Property SelectionUnderlineStyle() As UnderlineStyle
        Get
            If rtb.SelectionFont Is Nothing OrElse Not rtb.SelectionFont.Underline Then Return UnderlineStyle.None
            If SelectionUnderlineColor = UnderlineColor.Black Then Return UnderlineStyle.Normal
            Return UnderlineStyle.Wave
        End Get
        Set(ByVal value As UnderlineStyle)
            Dim f As Font = If(rtb.SelectionFont, rtb.Font)
            Dim stile As FontStyle = f.Style And Not FontStyle.Underline
            If value <> UnderlineStyle.None Then stile = stile Or FontStyle.Underline
            rtb.SelectionFont = New Font(f, stile)
            If value <> UnderlineStyle.Wave Then
                SelectionUnderlineColor = UnderlineColor.Black
            ElseIf SelectionUnderlineColor = UnderlineColor.Black Then
                SelectionUnderlineColor = UnderlineColor.Red
            End If
        End Set
    End Property

    Public Property SelectionUnderlineColor() As UnderlineColor
        Get
            Select Case rtb.SelectionColor.ToArgb()
                Case Color.Red.ToArgb()
                    Return UnderlineColor.Red
                Case Color.Magenta.ToArgb()
                    Return UnderlineColor.Magenta
            End Select
            Return UnderlineColor.Black
        End Get
        Set(ByVal value As UnderlineColor)
            Select Case value
                Case UnderlineColor.Red
                    rtb.SelectionColor = Color.Red
                Case UnderlineColor.Magenta
                    rtb.SelectionColor = Color.Magenta
                Case Else
                    rtb.SelectionColor = Color.Black
            End Select
        End Set
    End Property
End Class

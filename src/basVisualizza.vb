Module basVisualizza
    ''' <summary>
    ''' Colours of the forms. ColoreSfondo must differ from the Ivory of frmMenu's panels, since
    ''' a section counts as completed when its panel takes this colour. SfondoRTB is the text
    ''' boxes' background and also means "not highlighted"; it is built from its components so
    ''' that it equals the colours that a RichTextBox gives back.
    ''' </summary>
    Public ColoreSfondo As Color
    Public ColoreBarre As Color
    Public ColoreScritte As Color
    Public SfondoRTB As Color
    Public FontPredefinito As Font
    Public FattoreZoom As Single = 1

    Public Sub InitVisualizza()
        ColoreSfondo = Color.FromArgb(255, 230, 200)
        ColoreBarre = Color.FromArgb(70, 130, 180)
        ColoreScritte = Color.FromArgb(255, 255, 255)
        SfondoRTB = Color.FromArgb(255, 255, 255)
        FontPredefinito = New Font(NomeFontPredefinito, MisuraFontPredefinito, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' The height of a window's title bar.
    ''' </summary>
    Public Function AltezzaCaption() As Integer
        Return SystemInformation.CaptionHeight
    End Function

    ''' <summary>
    ''' Takes the highlight off the selection.
    ''' </summary>
    Public Sub TogliEvidenziazione(ByVal rtb As RichTextBox)
        rtb.SelectionBackColor = SfondoRTB
    End Sub
End Module

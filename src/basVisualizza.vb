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
        ColoraSfondo(rtb, SfondoRTB)
    End Sub

    ''' <summary>
    ''' Mono's RichTextBox keeps one SelectionBackColor for the whole box (setting it colours no
    ''' character, reading it gives the last value set), while each run of its text does hold a
    ''' background colour. Under Mono these two set and read that colour of the selection, the
    ''' way SelectionBackColor does elsewhere; a character never coloured has the box's BackColor.
    ''' </summary>
    Public Sub ColoraSfondo(ByVal rtb As RichTextBox, ByVal colore As Color)
        If Type.GetType("Mono.Runtime") Is Nothing Then rtb.SelectionBackColor = colore : Exit Sub
        Dim doc As Object = Documento(rtb)
        Dim i() As Object = Posizione(doc, rtb.SelectionStart)
        Dim f() As Object = Posizione(doc, rtb.SelectionStart + rtb.SelectionLength)
        ' Mono joins runs that differ only in background whenever it lays the text out again (a
        ' new width, the scroll bars), so a coloured run also gets a text colour of its own, one
        ' step off the box's ForeColor, which no eye tells apart.
        Dim testo As Color = rtb.ForeColor
        If colore.ToArgb() <> rtb.BackColor.ToArgb() Then testo = Color.FromArgb(testo.R, testo.G, testo.B Xor 1)
        Dim formato As Object = [Enum].ToObject(doc.GetType().Assembly.GetType("System.Windows.Forms.FormatSpecified"), 2 Or 8)
        doc.GetType().GetMethod("FormatText", Interni).Invoke(doc, {i(1), i(3) + 1, f(1), f(3) + 1, Nothing, testo, colore, formato})
        rtb.Invalidate()
    End Sub

    Public Function SfondoSelezione(ByVal rtb As RichTextBox) As Color
        If Type.GetType("Mono.Runtime") Is Nothing Then Return rtb.SelectionBackColor
        Dim p() As Object = Posizione(Documento(rtb), rtb.SelectionStart)
        Dim pezzo As Object = p(1).GetType().GetMethod("FindTag", Interni).Invoke(p(1), {p(3) + 1})
        Dim c As Color = pezzo.GetType().GetProperty("BackColor").GetValue(pezzo)
        If c.IsEmpty Then c = rtb.BackColor
        Return c
    End Function

    Private Const Interni As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic

    Private Function Documento(ByVal rtb As RichTextBox) As Object
        Return GetType(TextBoxBase).GetField("document", Interni).GetValue(rtb)
    End Function

    ''' <summary>The line, run and place in the line of the character at indice.</summary>
    Private Function Posizione(ByVal doc As Object, ByVal indice As Integer) As Object()
        Dim a() As Object = {indice, Nothing, Nothing, 0}
        doc.GetType().GetMethod("CharIndexToLineTag", Interni).Invoke(doc, a)
        Return a
    End Function
End Module

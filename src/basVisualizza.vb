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
        ColoreScritte = Color.FromArgb(64, 0, 64)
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
    ''' way SelectionBackColor does elsewhere; a character never coloured, and the end of the text,
    ''' where the run is empty, have the box's BackColor.
    ''' </summary>
    Public Sub ColoraSfondo(ByVal rtb As RichTextBox, ByVal colore As Color)
        If Type.GetType("Mono.Runtime") Is Nothing Then rtb.SelectionBackColor = colore : Exit Sub
        Dim doc As Object = Documento(rtb)
        Dim i() As Object = Posizione(doc, rtb.SelectionStart)
        ' The end comes from SelectedText, since a selection across a line has a SelectionLength
        ' one more; where the range crosses a line, FormatText takes the end line's count of
        ' characters, not the place after the last one.
        Dim f() As Object = Posizione(doc, rtb.SelectionStart + Len(rtb.SelectedText))
        ' Mono joins runs that differ only in background whenever it lays the text out again (a
        ' new width, the scroll bars), so a coloured run also gets a text colour of its own, one
        ' step off the box's ForeColor, which no eye tells apart.
        Dim testo As Color = rtb.ForeColor
        If colore.ToArgb() <> rtb.BackColor.ToArgb() Then testo = Color.FromArgb(testo.R, testo.G, testo.B Xor 1)
        Dim formato As Object = [Enum].ToObject(doc.GetType().Assembly.GetType("System.Windows.Forms.FormatSpecified"), 2 Or 8)
        doc.GetType().GetMethod("FormatText", Interni).Invoke(doc, {i(1), i(3) + 1, f(1), f(3) + If(f(1) Is i(1), 1, 0), Nothing, testo, colore, formato})
        ' Loading an Rtf and FormatText leave side by side runs of one font and text colour,
        ' which Mono joins only when it joins two lines while laying the text out again (a new
        ' width), and then wraps the joined line through a run that is no longer in it, so that a
        ' line takes the next line's runs and drawing it fails. They are joined here, in the whole
        ' text, as Mono joins them.
        For n As Integer = 1 To Membro(doc, "Lines")
            Membro(Membro(doc, "GetLine", n), "Streamline", Membro(doc, "Lines"))
        Next
        rtb.Invalidate()
    End Sub

    Public Function SfondoSelezione(ByVal rtb As RichTextBox) As Color
        If Type.GetType("Mono.Runtime") Is Nothing Then Return rtb.SelectionBackColor
        ' The run that holds the character, as Posizione finds it: Mono's Line.FindTag reads the
        ' last character of a wrapped line in the run before it.
        Dim pezzo As Object = Posizione(Documento(rtb), rtb.SelectionStart)(2)
        Dim c As Color = pezzo.GetType().GetProperty("BackColor").GetValue(pezzo)
        If c.IsEmpty Then c = rtb.BackColor
        Return c
    End Function

    ''' <summary>
    ''' Sets rtb.Rtf keeping each \highlightN run's colour as its background, which Mono's
    ''' RichTextBox drops when loading. Under Mono the highlights are loaded as text colours; each
    ''' run whose text colour is not the box's ForeColor then gets that colour, as the named colour
    ''' of the same components (Color.Aqua, as the forms compare with), as background through
    ''' ColoraSfondo, which also gives its text the box's colour again. Last, the runs that Pezzi
    ''' leaves out and still have the highlight as text colour (the empty ones that ColoraSfondo
    ''' leaves, the line endings) get it as background in the same way, since text typed there
    ''' takes their format.
    ''' </summary>
    Public Sub CaricaEvidenziato(ByVal rtb As RichTextBox, ByVal rtf As String)
        If Type.GetType("Mono.Runtime") Is Nothing Then rtb.Rtf = rtf : Exit Sub
        rtb.Rtf = rtf.Replace("\highlight", "\cf")
        Dim nomi = [Enum].GetValues(GetType(KnownColor)).Cast(Of KnownColor).Select(AddressOf Color.FromKnownColor).Where(Function(k) Not k.IsSystemColor)
        For Each p() As Object In Pezzi(rtb, "Color", rtb.ForeColor)
            Dim c As Color = p(2)
            rtb.Select(p(0), p(1))
            ColoraSfondo(rtb, nomi.Concat({c}).First(Function(k) k.ToArgb() = c.ToArgb()))
        Next
        Dim scritta As Color = Color.FromArgb(rtb.ForeColor.R, rtb.ForeColor.G, rtb.ForeColor.B Xor 1)
        For n As Integer = 1 To Membro(Documento(rtb), "Lines")
            Dim pezzo As Object = Membro(Membro(Documento(rtb), "GetLine", n), "tags")
            Do While pezzo IsNot Nothing
                Dim c As Color = Membro(pezzo, "Color")
                If Not c.IsEmpty AndAlso c.ToArgb() <> rtb.ForeColor.ToArgb() AndAlso c.ToArgb() <> scritta.ToArgb() Then
                    pezzo.GetType().GetProperty("BackColor").SetValue(pezzo, nomi.Concat({c}).First(Function(k) k.ToArgb() = c.ToArgb()))
                    pezzo.GetType().GetProperty("Color").SetValue(pezzo, scritta)
                End If
                pezzo = Membro(pezzo, "Next")
            Loop
        Next
        rtb.Select(0, 0)
    End Sub

    ''' <summary>
    ''' rtb.Rtf with each run's background written as \highlightN, for CaricaEvidenziato: Mono's
    ''' Rtf leaves backgrounds out, so there each coloured run has its background as text colour
    ''' while the Rtf is read, then ColoraSfondo gives it back its text colour.
    ''' </summary>
    Public Function RtfEvidenziato(ByVal rtb As RichTextBox) As String
        If Type.GetType("Mono.Runtime") Is Nothing Then Return rtb.Rtf
        Dim inizio As Integer = rtb.SelectionStart, lungo As Integer = Len(rtb.SelectedText)
        Dim colorati As List(Of Object()) = Pezzi(rtb, "BackColor", rtb.BackColor)
        For Each p() As Object In colorati
            rtb.Select(p(0), p(1))
            rtb.SelectionColor = p(2)
        Next
        Dim rtf As String = rtb.Rtf.Replace("\cf", "\highlight")
        For Each p() As Object In colorati
            rtb.Select(p(0), p(1))
            ColoraSfondo(rtb, p(2))
        Next
        rtb.Select(inizio, lungo)
        Return rtf
    End Function

    ''' <summary>
    ''' The runs of rtb's text, as {start, length, colour}, whose colour named proprieta ("Color"
    ''' of the text or "BackColor") is set and differs from normale; line endings are left out.
    ''' </summary>
    Private Function Pezzi(ByVal rtb As RichTextBox, ByVal proprieta As String, ByVal normale As Color) As List(Of Object())
        Dim doc As Object = Documento(rtb)
        Dim lista As New List(Of Object())
        For n As Integer = 1 To Membro(doc, "Lines")
            Dim riga As Object = Membro(doc, "GetLine", n)
            Dim pezzo As Object = Membro(riga, "tags")
            Do While pezzo IsNot Nothing
                Dim c As Color = Membro(pezzo, proprieta)
                Dim da As Integer = Membro(pezzo, "Start") - 1
                Dim lungo As Integer = Math.Min(CInt(Membro(pezzo, "Length")), CInt(Membro(riga, "TextLengthWithoutEnding")) - da)
                If Not c.IsEmpty AndAlso c.ToArgb() <> normale.ToArgb() AndAlso lungo > 0 Then lista.Add({Membro(doc, "LineTagToCharIndex", riga, da), lungo, c})
                pezzo = Membro(pezzo, "Next")
            Loop
        Next
        Return lista
    End Function

    ''' <summary>A property, field or method (called with argomenti) of one of Mono's inner objects.</summary>
    Private Function Membro(ByVal o As Object, ByVal nome As String, ByVal ParamArray argomenti() As Object) As Object
        Dim tutti As Reflection.BindingFlags = Interni Or Reflection.BindingFlags.Public
        Dim t As Type = o.GetType()
        If t.GetProperty(nome, tutti) IsNot Nothing Then Return t.GetProperty(nome, tutti).GetValue(o)
        If t.GetField(nome, tutti) IsNot Nothing Then Return t.GetField(nome, tutti).GetValue(o)
        Return t.GetMethod(nome, tutti).Invoke(o, argomenti)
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

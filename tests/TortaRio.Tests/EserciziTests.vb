Imports System.Reflection

''' <summary>
''' The exercise forms of types 1, 6, 7, 10, 12 and 13, each loaded as ScegliEsercizio loads it
''' and answered by raising the events of the pupil's clicks and drags.
''' </summary>
Public Class EserciziTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>A new pupil, opened as the login opens it, and exercise num of section ob read.</summary>
    Private Sub Prepara(ByVal ob As Integer, ByVal num As Integer)
        NuovaCartella()
        CreaUtente("Anna", "segreta")
        ApriUtente("Anna=segreta")
        Obiett = ob
        NumEsercizio = num
        esercizio = ObCorto(Obiett) & NumEsercizio
        TrovaTipo(esercizio)
    End Sub

    Private Function Mostra(ByVal f As Form) As Form
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>The section's line as saved in the pupil's file.</summary>
    Private Function Salvato() As String
        Return File.ReadAllLines(CartellaDati & NomeFile)(1 + Obiett)
    End Function

    Private Sub Evento(ByVal c As Control, ByVal nome As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(nome, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {e})
    End Sub

    Private Sub Clicca(ByVal c As Control)
        Evento(c, "OnClick", EventArgs.Empty)
    End Sub

    Private Sub Mouse(ByVal c As Control, ByVal nome As String, ByVal tasto As MouseButtons, ByVal x As Integer, ByVal y As Integer)
        Evento(c, nome, New MouseEventArgs(tasto, 1, x, y, 0))
    End Sub

    ''' <summary>Drags p, held at (gx, gy) inside it, until its top left corner is at (x, y).</summary>
    Private Sub Trascina(ByVal p As PictureBox, ByVal x As Integer, ByVal y As Integer, Optional ByVal gx As Integer = 5, Optional ByVal gy As Integer = 5)
        Mouse(p, "OnMouseMove", MouseButtons.None, gx, gy)
        Mouse(p, "OnMouseDown", MouseButtons.Left, gx, gy)
        Mouse(p, "OnMouseMove", MouseButtons.Left, x - p.Left + gx, y - p.Top + gy)
        Mouse(p, "OnMouseUp", MouseButtons.Left, gx, gy)
    End Sub

    ''' <summary>The first of the boxes whose Tag is, or is not, the right answer T1(6).</summary>
    Private Function Figura(ByVal giusta As Boolean, ByVal ParamArray p() As PictureBox) As PictureBox
        Return p.First(Function(x) (CStr(x.Tag) = T1(6)) = giusta)
    End Function

    Private Sub Su(ByVal p As PictureBox, ByVal l As Label)
        Trascina(p, l.Left + 10, l.Top + 5)
    End Sub

    ''' <summary>The right answer leaves the letter and the form of the next exercise open.</summary>
    Private Sub Giusto(ByVal f As Form, ByVal lettera As String, ByVal prosegui As Control)
        Assert.Equal(lettera, Mid(OB(Obiett), NumEsercizio, 1))
        Assert.Equal(Chr(64 + NumEsercizio), Mid(OB(Obiett), 22, 1))
        Assert.Equal(OB(Obiett), Salvato())
        Dim n As Integer = NumEsercizio
        Clicca(prosegui)
        Assert.Equal(n + 1, NumEsercizio)
        Assert.True(f.IsDisposed)
        Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(g) g.GetType() Is f.GetType() AndAlso g.Visible)
    End Sub

    <Fact>
    Public Sub Tipo1LaFiguraGiustaDaLaLetteraESalva()
        Prepara(1, 2)
        Dim f = CType(Mostra(New frmEsercizioTipo01), frmEsercizioTipo01)
        ' Box j shows picture h(j) of the shuffle.
        Dim h() As Integer = GetType(frmEsercizioTipo01).GetField("h", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
        Clicca({f.P1, f.P2, f.P3}(Array.IndexOf(h, CInt(T1(5))) - 1))
        f.btnControlla.PerformClick()
        ' A solved exercise is not checked again.
        Clicca(f.P1)
        Assert.False(f.btnControlla.Visible)
        Giusto(f, "A", f.pbProsegui)
    End Sub

    <Fact>
    Public Sub Tipo7UnErroreDaLaMinuscolaPoiLaMaiuscola()
        Prepara(1, 12)
        Dim f = CType(Mostra(New frmEsercizioTipo07), frmEsercizioTipo07)
        Clicca(Figura(False, f.P1, f.P2, f.P3, f.P4))
        f.btnControlla.PerformClick()
        Assert.Equal("a", Mid(Salvato(), 12, 1))
        Assert.False(f.pbProsegui.Visible)
        Clicca(Figura(True, f.P1, f.P2, f.P3, f.P4))
        f.btnControlla.PerformClick()
        Giusto(f, "B", f.pbProsegui)
    End Sub

    <Fact>
    Public Sub Tipo12LaFiguraGiustaDaLaLetteraESalva()
        Prepara(2, 2)
        Dim f = CType(Mostra(New frmEsercizioTipo12), frmEsercizioTipo12)
        Clicca(Figura(True, f.P1, f.P2, f.P3, f.P4))
        f.btnControlla.PerformClick()
        Giusto(f, "A", f.pbProsegui)
    End Sub

    <Fact>
    Public Sub Tipo6OgniFiguraSullaSuaFraseDaLaLetteraESalva()
        Prepara(2, 7)
        Dim f = CType(Mostra(New frmEsercizioTipo06), frmEsercizioTipo06)
        Su(f.P1, f.Label1) : Su(f.P2, f.Label2) : Su(f.P3, f.Label3) : Su(f.P4, f.Label4)
        f.btnControlla.PerformClick()
        Giusto(f, "A", f.pbProsegui)
    End Sub

    <Fact>
    Public Sub Tipo6AlSecondoTentativoContanoSoloLeFigureSpostateDiNuovo()
        Prepara(2, 7)
        Dim f = CType(Mostra(New frmEsercizioTipo06), frmEsercizioTipo06)
        Su(f.P1, f.Label1) : Su(f.P2, f.Label2) : Su(f.P3, f.Label4) : Su(f.P4, f.Label3)
        f.btnControlla.PerformClick()
        Assert.Equal("a", Mid(Salvato(), 7, 1))
        ' The wrong check put every picture back in the start column; only two are moved now.
        Su(f.P3, f.Label3) : Su(f.P4, f.Label4)
        f.btnControlla.PerformClick()
        Assert.Equal("b", Mid(Salvato(), 7, 1))
        Assert.False(f.pbProsegui.Visible)
    End Sub

    <Fact>
    Public Sub Tipo6UnaFraseLasciataDaUnaFiguraNonLaTienePiu()
        Prepara(2, 7)
        Dim f = CType(Mostra(New frmEsercizioTipo06), frmEsercizioTipo06)
        ' P1 goes from sentence 1 on to sentence 2, where P2 then takes its place.
        Su(f.P1, f.Label1) : Su(f.P1, f.Label2) : Su(f.P2, f.Label2) : Su(f.P3, f.Label3) : Su(f.P4, f.Label4)
        f.btnControlla.PerformClick()
        Assert.Equal("a", Mid(Salvato(), 7, 1))
    End Sub

    <Fact>
    Public Sub Tipo10OgniFiguraSottoIlSuoTitoloDaLaLetteraESalva()
        Prepara(4, 2)
        Dim f = CType(Mostra(New frmEsercizioTipo10), frmEsercizioTipo10)
        Su(f.P1, f.Label1a) : Su(f.P2, f.Label2a) : Su(f.P3, f.Label3a)
        Su(f.P4, f.Label1b) : Su(f.P5, f.Label2b) : Su(f.P6, f.Label3b)
        f.btnControlla.PerformClick()
        ' A solved exercise is not checked again, even when a picture is moved in its slot.
        Su(f.P1, f.Label1a)
        Assert.False(f.btnControlla.Visible)
        Giusto(f, "A", f.pbProsegui)
    End Sub

    <Fact>
    Public Sub Tipo10UnaFiguraDelPrimoGruppoSottoIlSecondoSbagliaEDopoCinqueSiVedeLaRisposta()
        Prepara(4, 2)
        Dim f = CType(Mostra(New frmEsercizioTipo10), frmEsercizioTipo10)
        ConMessaggi(Sub()
                        ' P1 is dropped under heading a, then dragged by its far edge, outside that
                        ' slot, under heading b: the slot under a is free again, and P4 takes it.
                        Trascina(f.P1, f.Label1a.Right - 20, f.Label1a.Top + 5)
                        Trascina(f.P1, f.Label1b.Left + 10, f.Label1b.Top + 5, f.P1.Width - 5)
                        Assert.Equal("0", f.Label1a.Tag)
                        Su(f.P4, f.Label1a) : Su(f.P2, f.Label2a) : Su(f.P3, f.Label3a) : Su(f.P5, f.Label2b) : Su(f.P6, f.Label3b)
                        f.btnControlla.PerformClick()
                        Assert.Equal("a", Mid(Salvato(), 2, 1))
                        For k As Integer = 2 To MaxTentativi
                            Su(f.P4, f.Label1a) : Su(f.P1, f.Label1b) : Su(f.P2, f.Label2a)
                            Su(f.P3, f.Label3a) : Su(f.P5, f.Label2b) : Su(f.P6, f.Label3b)
                            f.btnControlla.PerformClick()
                        Next
                    End Sub)
        Assert.Equal("F", Mid(Salvato(), 2, 1))
        Assert.Equal("Osserva bene la risposta corretta, poi prosegui.", Messaggi.Last())
        ' The answer shown puts pictures 1-3 in the slots under heading a (1-3), 4-6 under b (4-6).
        Dim figure() As PictureBox = {f.P1, f.P2, f.P3, f.P4, f.P5, f.P6}
        For k As Integer = 1 To 6
            Assert.Equal((k - 1) \ 3, (f.TrovaDest(figure(k - 1).Left + 5, figure(k - 1).Top + 5) - 1) \ 3)
        Next
        Assert.True(f.pbProsegui.Visible)
    End Sub

    <Fact>
    Public Sub Tipo13UnRettangoloIntornoAOgniErroreDaLaLetteraESalva()
        Prepara(4, 6)
        Dim f = CType(Mostra(New frmEsercizioTipo13), frmEsercizioTipo13)
        For Each punto As String In T1.Skip(2)
            Dim x As Integer = Split(punto)(0), y As Integer = Split(punto)(1)
            Mouse(f.P1, "OnMouseDown", MouseButtons.Left, x - 20, y - 20)
            Mouse(f.P1, "OnMouseMove", MouseButtons.Left, x + 20, y + 20)
            Mouse(f.P1, "OnMouseUp", MouseButtons.Left, x + 20, y + 20)
            f.btnConferma.PerformClick()
        Next
        Giusto(f, "A", f.pbProsegui)
    End Sub
End Class

''' <summary>
''' Shows up to five entries read from T1 and T2 as labelled slots, each with a read-aloud button, a
''' text field and an optional picture. On load every slot is hidden, then the entries at indices 3
''' through 7 fill slots 1 through 5 in order. An entry's picture is shown only when its T2 value is
''' non-empty, with the image looked up by name in the project resources. Each read button speaks
''' its own slot's current text through VoceSP.SenzaEco, and the check button closes and disposes
''' the form.
''' </summary>
Public Class frmDomande
    

    Private Sub btnControlla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnControlla.Click
        Me.Close()
        Me.Dispose()

    End Sub

    
    Private Sub frmDomande_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Icon = frmPW.Icon
        ' UBound returns the highest index, not a count, so n = 5 means indices 3, 4 and 5 are
        ' filled.
        Dim n As Integer = UBound(T1)

        ' When n is below 3, the loop that follows has an empty range, so every slot stays hidden.
        If n < 3 Then Me.Close()

        'Domanda 1
        Leggi1.Visible = False
        Dom1.Visible = False
        Pb1.Visible = False

        'Domanda 2
        Leggi2.Visible = False
        Dom2.Visible = False
        Pb2.Visible = False

        'Domanda 3
        Leggi3.Visible = False
        Dom3.Visible = False
        Pb3.Visible = False

        'Domanda 4
        Leggi4.Visible = False
        Dom4.Visible = False
        Pb4.Visible = False

        'Domanda 5
        leggi5.Visible = False
        Dom5.Visible = False
        Pb5.Visible = False

        ' The offset of 3 maps index 3 to slot 1 and index 7 to slot 5; higher indices fall to
        ' Case Else and are ignored. For example, with n = 5, slots 1 to 3 are shown and slots 4
        ' and 5 stay hidden.
        For i As Integer = 3 To n
            'Domanda 1
            Select Case i
                Case 3
                    Leggi1.Visible = True
                    Dom1.Visible = True
                    Dom1.Text = T1(i)
                    If T2(i) <> "" Then
                        Pb1.Visible = True
                        CaricaImmagine(Pb1, T2(i))
                    End If

                Case 4
                    'Domanda 2
                    Leggi2.Visible = True
                    Dom2.Visible = True
                    Dom2.Text = T1(i)
                    If T2(i) <> "" Then
                        Pb2.Visible = True
                        CaricaImmagine(Pb2, T2(i))
                    End If
                Case 5
                    'Domanda 3
                    Leggi3.Visible = True
                    Dom3.Visible = True
                    Dom3.Text = T1(i)
                    If T2(i) <> "" Then
                        Pb3.Visible = True
                        CaricaImmagine(Pb3, T2(i))
                    End If
                Case 6
                    'Domanda 4

                    Leggi4.Visible = True
                    Dom4.Visible = True
                    Dom4.Text = T1(i)

                    If T2(i) <> "" Then
                        Pb4.Visible = True
                        CaricaImmagine(Pb4, T2(i))
                    End If
                Case 7
                    'Domanda 5
                    leggi5.Visible = True
                    Dom5.Visible = True
                    Dom5.Text = T1(i)

                    If T2(i) <> "" Then
                        Pb5.Visible = True
                        CaricaImmagine(Pb5, T2(i))
                    End If


                Case Else

            End Select
        Next


    End Sub

    ''' <summary>
    ''' The text is read from the control at click time, so it is whatever the load step placed
    ''' there.
    ''' </summary>
    Private Sub Leggi1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Leggi1.Click
        VoceSP.SenzaEco(Dom1.Text)

    End Sub


    Private Sub Leggi2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Leggi2.Click
        VoceSP.SenzaEco(Dom2.Text)


    End Sub

    Private Sub Leggi3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Leggi3.Click
        VoceSP.SenzaEco(Dom3.Text)

    End Sub

    Private Sub Leggi4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Leggi4.Click
        VoceSP.SenzaEco(Dom4.Text)

    End Sub

    Private Sub leggi5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles leggi5.Click
        VoceSP.SenzaEco(Dom5.Text)


    End Sub

    Sub CaricaImmagine(ByVal p As PictureBox, ByVal i As String)
        ' Parentheses become underscores before the lookup, so "img(2)" is looked up as "img_2_".
        ' If no resource has that name, GetObject returns Nothing and the visible picture box
        ' stays empty.
        i = i.Replace("(", "_")
        i = i.Replace(")", "_")

        p.Image = My.Resources.ResourceManager.GetObject(i)


    End Sub

End Class

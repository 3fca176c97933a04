Module basSeguente
    ''' <summary>
    ''' Opens the exercise after NumEsercizio in the section Obiett, in the form of its type, and
    ''' closes the form handed in. Past the 20th exercise, or for a type with no form, the menu
    ''' opens instead.
    ''' </summary>
    Public Sub ScegliEsercizio(ByVal frm As Form)
        Dim tipo As Integer = 0
        If NumEsercizio < 20 Then
            NumEsercizio += 1
            esercizio = ObCorto(Obiett) & NumEsercizio
            tipo = TrovaTipo(esercizio)
        End If
        ' Closed first, so that an exercise using the same form gets a new instance that loads it.
        frm.Close()
        Select Case tipo
            Case 1
                frmEsercizioTipo01.Show()
            Case 4
                frmEsercizioTipoR1.Show()
            Case 5
                frmEsercizioTipoRV.Show()
            Case 6
                frmEsercizioTipo06.Show()
            Case 7
                frmEsercizioTipo07.Show()
            Case 10
                frmEsercizioTipo10.Show()
            Case 11, 111, 21, 31, 41
                frmEserciziotipoMM.Show()
            Case 12
                frmEsercizioTipo12.Show()
            Case 13
                frmEsercizioTipo13.Show()
            Case 18
                frmEsercizioTipoR4.Show()
            Case 19
                frmEsercizioTipoR0.Show()
            Case Else
                frmMenu.Show()
        End Select
    End Sub
End Module

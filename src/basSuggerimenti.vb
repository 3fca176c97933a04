''' <summary>
''' Maps exercise numbers (objective × 100 + exercise) to hint ids in a table that InitSugger must
''' fill before ScegliSuggerimento reads it. ScegliSuggerimento sets the hint to show and opens the
''' hint dialog only at the first exercise of each hint group. MostraTutorial plays a named video.
''' </summary>
Module basSuggerimenti
    Public sugg(11) As Integer
    Public NumeroEs As Integer = 0
    ''' <summary>
    ''' Indexed 0 to 600; entries InitSugger leaves unset, such as 121 to 200, stay 0.
    ''' </summary>
    Dim suggerimento(600) As Integer

    Private UltimoEs As Integer = 0
    Public Sub InitSugger()
        Dim i As Integer
        For i = 101 To 110
            suggerimento(i) = 1
        Next i
        For i = 111 To 120
            suggerimento(i) = 2
        Next i
        For i = 201 To 205
            suggerimento(i) = 11
        Next i
        For i = 206 To 210
            suggerimento(i) = 3
        Next i
        For i = 211 To 220
            suggerimento(i) = 4
        Next i

        '301-320 integrazione
        For i = 301 To 311
            suggerimento(i) = 5
        Next i
        For i = 312 To 320
            suggerimento(i) = 6
        Next i
        '401-420 derivazione
        For i = 401 To 404
            suggerimento(i) = 7
        Next i
        For i = 405 To 408
            suggerimento(i) = 8
        Next i
        For i = 409 To 412
            suggerimento(i) = 9
        Next i
        For i = 413 To 420
            suggerimento(i) = 7
        Next i

        For i = 501 To 520
            suggerimento(i) = 10
        Next i
    End Sub
    Public Sub ScegliSuggerimento()
        ' Objective 3 with exercise 12 gives 312, whose hint is 6.
        NumeroEs = Obiett * 100 + NumEsercizio
        ' Repeated calls for the same exercise change nothing and reopen no dialog.
        If NumeroEs = UltimoEs Then Exit Sub
        UltimoEs = NumeroEs
        SuggerimentoDaVisualizzare = CStr(suggerimento(NumeroEs))
        Select Case NumeroEs
            ' Each value is the first number of a hint range, so the dialog opens once when a new
            ' group begins.
            Case 101, 111, 201, 206, 211, 301, 312, 401, 405, 409, 413, 501
                Call MostraSuggerimento()
        End Select
    End Sub
    Public Sub MostraSuggerimento()
        My.Forms.frmSuggerimento.ShowDialog()
    End Sub
    Public Sub MostraTutorial(ByVal T As String)
        NomeVideo = PercorsoVideo() & T
        Try
            My.Forms.frmVideo.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

End Module

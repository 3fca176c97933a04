Imports System.Runtime.InteropServices
Public Class frmCredits
    Private Const EM_GETSCROLLPOS As Integer = (&H400 + 221)
    Private Const EM_SETSCROLLPOS As Integer = (&H400 + 222)

    Private a As Integer = 0
    Private volte As Integer = 0

    Public Structure POINT
        Dim x As Integer
        Dim y As Integer
    End Structure

    ''' <summary>
    ''' Mono has no user32 (its SendMessage only prints the call): the two messages used here are
    ''' done on the RichTextBox itself, whose vertical scroll bar (Mono's own field) holds the
    ''' scroll offset, its Maximum the height of the text. As in Windows, a position past the end
    ''' stops at the last one.
    ''' </summary>
    Public Function SendMessage(ByVal hWnd As IntPtr, _
                                                    ByVal msg As Integer, _
                                                    ByVal wParam As Integer, _
                                                    ByRef lParam As POINT) As Integer
        Dim casella As Control = Control.FromHandle(hWnd)
        Dim barra As ScrollBar = GetType(TextBoxBase).GetField("vscroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(casella)
        If msg = EM_GETSCROLLPOS Then lParam.y = barra.Value
        If msg = EM_SETSCROLLPOS Then barra.Value = Math.Max(0, Math.Min(lParam.y, barra.Maximum - casella.ClientSize.Height))
        Return 1
    End Function

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim P As New POINT
        ' The point is passed by reference, so the control writes its current scroll offset into
        ' P.
        SendMessage(RTB.Handle, EM_GETSCROLLPOS, 0, P)
        P.y += 1
        SendMessage(RTB.Handle, EM_SETSCROLLPOS, 0, P)
        ' An unchanged position means the text can scroll no further, so the window closes itself
        ' at the end.
        If a = P.y Then
            Timer1.Enabled = False
            Me.Close()
        Else
            a = P.y
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = frmPW.Icon
        RTB.Rtf = basStrutture.ApriRTF("Credits")
        Timer2.Enabled = True
    End Sub

    Private Sub btnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChiudi.Click
        Timer1.Enabled = False
        Me.Close()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        volte += 1
        ' Timer2 keeps its default 100 ms interval, so scrolling starts after about 20 × 100 ms =
        ' 2 seconds.
        If volte = 20 Then
            Timer2.Enabled = False
            Timer1.Enabled = True
        End If
    End Sub
End Class

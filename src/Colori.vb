Module Colori

    Private Const WM_HSCROLL As Integer = &H114
    Private Const WM_VSCROLL As Integer = &H115
    ''' <summary>
    ''' Line-up and line-left share 0, and line-down and line-right share 1. WM_VSCROLL or
    ''' WM_HSCROLL decides the direction.
    ''' </summary>
    Private Const SB_LINEUP As Integer = 0
    Private Const SB_LINEDOWN As Integer = 1
    Private Const SB_LINELEFT As Integer = 0
    Private Const SB_LINERIGHT As Integer = 1

    ''' <summary>
    ''' What user32's SendMessage did here, in managed code (user32 is not there under Mono): for
    ''' WM_VSCROLL the text box scrolls a line up or down, the caret moving to the line that comes
    ''' into view. Other messages do nothing.
    ''' </summary>
    Private Function SendMessage(ByVal winHandle As Int32, ByVal wMsg As Int32, ByVal wParam As Int32, ByVal lParam As Int32) As Int32
        Dim tb As TextBoxBase = TryCast(Control.FromHandle(New IntPtr(winHandle)), TextBoxBase)
        If tb Is Nothing OrElse wMsg <> WM_VSCROLL Then Return 0
        Dim riga As Integer
        If wParam = SB_LINEUP Then
            riga = tb.GetLineFromCharIndex(tb.GetCharIndexFromPosition(New Point(1, 1))) - 1
        Else
            riga = tb.GetLineFromCharIndex(tb.GetCharIndexFromPosition(New Point(1, tb.ClientSize.Height - 1))) + 1
        End If
        If riga < 0 OrElse riga > tb.GetLineFromCharIndex(tb.TextLength) Then Return 0
        tb.Select(tb.GetFirstCharIndexFromLine(riga), 0)
        tb.ScrollToCaret()
        Return 0
    End Function

    Public Sub ScrollDown(ByVal hw As Int32)
        SendMessage(hw, WM_VSCROLL, SB_LINEDOWN, 0&)
    End Sub

    Public Sub ScrollUp(ByVal hw As Int32)
        SendMessage(hw, WM_VSCROLL, SB_LINEUP, 0&)
    End Sub
    Public Sub ScrollDx(ByVal hw As Int32)
        SendMessage(hw, WM_HSCROLL, SB_LINERIGHT, 0&)
    End Sub

    Public Sub ScrollSx(ByVal hw As Int32)
        SendMessage(hw, WM_HSCROLL, SB_LINELEFT, 0&)
    End Sub
    Public diff As Point

    Public Declare Function ShowScrollBar Lib "user32" (ByVal hwnd As Int32, ByVal wBar As Int32, ByVal bShow As Int32) As Int32

    ''' <summary>
    ''' Values for the wBar argument of ShowScrollBar.
    ''' </summary>
    Public SB_HORZ As Integer = 0
    Public SB_VERT As Integer = 1
    Public SB_BOTH As Integer = 3

    Declare Sub keybd_event Lib "user32" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Integer, ByVal dwExtraInfo As Integer)

    Const KEYEVENTF_KEYDOWN As Integer = &H0
    Const KEYEVENTF_KEYUP As Integer = &H2

    ''' <summary>
    ''' Sends the Windows+D chord, which shows the desktop. Windows is released last so that D
    ''' arrives while it is held.
    ''' </summary>
    Sub WinD()

        'Key down event el WIN
        keybd_event(91, 0, KEYEVENTF_KEYDOWN, 0)

        'Key down event la D
        keybd_event(68, 0, KEYEVENTF_KEYDOWN, 0)

        'Key up event la D
        keybd_event(68, 0, KEYEVENTF_KEYUP, 0)

        'Key up event el WIN
        keybd_event(91, 0, KEYEVENTF_KEYUP, 0)

    End Sub

End Module

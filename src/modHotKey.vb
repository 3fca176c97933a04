' Holds the program's Windows helpers and its password arithmetic. Hot-key registration is stubbed
' to fail, while the other window calls go straight to User32 through Declare. ControllaPW checks
' a five-letter password: SlittaIndietro undoes the rotation Slitta applies, then letters 1, 3 and
' 5 must equal the hex checksum PrimoPassaggio builds from the two name strings. CreaPWalunno
' derives two letters from a name and the shared UltimoUtente counter. The other helpers save
' text, test the program's drive and trim memory.
Imports System.Runtime.InteropServices
Module modHotKey
    Public Function RegisterHotKey(ByVal hwnd As IntPtr, ByVal id As Integer, _
          ByVal fsModifiers As Integer, ByVal vk As Integer) As Integer
        ' There are no system-wide hot keys here: registration fails, and the forms' buttons
        ' do the same work.
        Return 0
    End Function

    Public Function UnregisterHotKey(ByVal hwnd As IntPtr, _
          ByVal id As Integer) As Integer
        Return 0
    End Function

    '   The fsModifiers parameter can be a combination of these
    Public Const MOD_ALT = &H1
    Public Const MOD_CONTROL = &H2
    Public Const MOD_SHIFT = &H4
    Public Const MOD_WIN = &H8

    '   The RegisterHotKey, if successful, will send the WM_HOTKEY message
    Public Const WM_HOTKEY = &H312

    Public Declare Function SetActiveWindow Lib "User32" Alias "SetActiveWindow" (ByVal hwnd As IntPtr) As Integer
    Public Declare Function SetForegroundWindow Lib "User32" Alias "SetForegroundWindow" (ByVal hwnd As IntPtr) As Integer

    Public Declare Function GetActiveWindow Lib "User32" Alias "GetActiveWindow" () As IntPtr
    Public Declare Function BringWindowToTop Lib "User32" Alias "BringWindowToTop" (ByVal hwnd As IntPtr) As IntPtr
    Public Declare Function GetForegroundWindow Lib "User32" Alias "GetForegroundWindow" () As IntPtr

    ''' <summary>
    ''' Blocks the calling thread, so on the UI thread the window does not repaint during the wait.
    ''' </summary>
    Public Sub Sleep(ByVal dwMilliseconds As Integer)
        Threading.Thread.Sleep(dwMilliseconds)
    End Sub

    Public Declare Function GetWindowThreadProcessId Lib "user32.dll" (ByVal hwnd As IntPtr, ByRef lpdwProcessID As Integer) As Integer

    Public Const Freccia = "--->"
    ''' <summary>
    ''' Evaluated once, when the module is first used.
    ''' </summary>
    Public bln64bit As Boolean = getOSArchitectureLegacy() = 64
    Private Declare Sub keybd_event Lib "user32" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Integer, ByVal dwExtraInfo As IntPtr)
    ''' <summary>
    ''' Presses Win, then presses and releases M, then releases Win. Win+M is the shell's
    ''' minimize-all-windows shortcut, and the key-ups come in reverse order so the shell sees the
    ''' chord.
    ''' </summary>
    Public Sub ShowDesktop()
        ' ho spaventato l'antivirus AVAST
        ' il tasto è apertura/chiusura menù Start (Windows)
        Dim cKeyEventF_KeyUp As Integer = &H2
        Dim cKeyEvent_Win As Integer = &H5B
        keybd_event(cKeyEvent_Win, 0, 0, IntPtr.Zero)
        ' Windows squeezed
        keybd_event(&H4D, 0, 0, IntPtr.Zero)
        keybd_event(&H4D, 0, cKeyEventF_KeyUp, IntPtr.Zero)
        keybd_event(cKeyEvent_Win, 0, cKeyEventF_KeyUp, IntPtr.Zero)
    End Sub
    ''' <summary>
    ''' Returns 32 when the variable is missing or empty, or when its first three characters equal
    ''' "x86" ignoring case, and 64 otherwise, e.g. "AMD64" gives 64.
    ''' </summary>
    Public Function getOSArchitectureLegacy() As Integer
        Dim processorArchitecture As String
        processorArchitecture = Environment.GetEnvironmentVariable("PROCESSOR_ARCHITECTURE")
        getOSArchitectureLegacy = IIf(String.IsNullOrEmpty(processorArchitecture) _
            OrElse (String.Compare(processorArchitecture, 0, "x86", 0, 3, True) = 0), 32, 64)
    End Function

    ''' <summary>
    ''' Overwrites FullPath. Any error shows its message and returns False, and the Finally closes a
    ''' writer left open by a failed write.
    ''' </summary>
    Public Function SaveTextToFile(ByVal strData As String, _
                     ByVal FullPath As String) As Boolean
        Dim bAns As Boolean = False
        Dim objWriter As System.IO.StreamWriter = Nothing
        Dim strPath = ""
        Try
            objWriter = New System.IO.StreamWriter(FullPath)
            objWriter.Write(strData)
            objWriter.Close()
            bAns = True
        Catch Ex As Exception
            MsgBox(Ex.Message)
        Finally
            If objWriter IsNot Nothing Then objWriter.Close()
        End Try
        Return bAns
    End Function


    Public blnAutenticato As Integer = 0 'False

    ''' <summary>
    ''' Returns True when the drive holding the program's folder is removable, and also when
    ''' enumerating the drives throws.
    ''' </summary>
    Public Function USB() As Boolean
        Dim currentLocation As String = AppDomain.CurrentDomain.BaseDirectory ' Percorso dell'applicazione

        Try
            For Each DriveInfo As System.IO.DriveInfo In System.IO.DriveInfo.GetDrives
                ' Asc looks at the first character only, so "E:\" matches "E:\app\" (both 69). A
                ' UNC base path starting with "\" matches no drive and ends in False.
                If Asc(DriveInfo.Name) = Asc(currentLocation) Then
                    ' Se la lettera dell'unità corrente è nella stessa lettera dell'applicazione
                    If DriveInfo.DriveType.ToString = "Removable" Then USB = True : Exit Function
                End If
            Next
            USB = False
        Catch EX As Exception
            USB = True  ' è usb
        End Try

    End Function
    Public Function InIDE() As Boolean    'true se è presente prova.4s
        Return System.IO.File.Exists(Percorso & "\prova.4s")
    End Function
    ''' <summary>
    ''' Integer division in whole MiB: 62,914,560 bytes gives 60, which is not above 60, so no
    ''' collection runs.
    ''' </summary>
    Public Sub Memoria()
        Dim proc As Process = Process.GetCurrentProcess()
        Try
            proc.Refresh()
            If proc.WorkingSet64 \ (1024 * 1024) > 60 Then GC.Collect()
            proc.Close()
        Catch EX As Exception
        End Try
    End Sub


    Public Function ControllaPW(ByVal n As String, ByVal l As String, ByVal p As String) As Boolean
        If UCase(p) = "GS" And InIDE() Then Return True                   ' Cambia la Password ************
        If p = "PASSWORD" Then p = "" '                            perdi tempo a scoalro in VirtualPC
        ' The literal PASSWORD, emptied just above, also fails here.
        If Len(p) <> 5 Then MsgBox("PASSWORD " & p & " NON CORRETTA!", vbCritical) : Return False
        Dim ps As String, d, MD As Integer
        Dim Pass = UCase(p)
        Dim secondo As String
        ' The shift comes from the character sum mod 5, which a rotation leaves unchanged, so this
        ' reverses the same shift Slitta applied.
        Pass = SlittaIndietro(UCase(p))
        d = 0
        MD = 0
        ps = "*"
        secondo = "!"
        Try
            d = 2000 + Asc(Mid(Pass, 2, 1)) - 64
        Catch
            End
        End Try
        MD = Asc(Mid(Pass, 4, 1)) - 64                 ' Trasf la LSB di CF
        ps = Mid(Pass, 1, 1) + Mid(Pass, 3, 1) + Mid(Pass, 5)
        'se ps='GF' anche secondo deve essere uguale
        secondo = PrimoPassaggio(n, l)

        ' Hex yields uppercase and Pass is uppercased, so case never matters. A checksum above
        ' &HF00 gives fewer than three hex digits and matches no five-letter password.
        If ps <> secondo Then MsgBox("PASSWORD NON CORRETTA!", vbCritical) : Return False
        Return True
    End Function
    ''' <summary>
    ''' Sums the character codes of n, l and "GF", then flips the low 12 bits. For "A" and "B":
    ''' 65+66+71+70 = 272, 272 Xor 4095 = 3823 = "EEF".
    ''' </summary>
    Public Function PrimoPassaggio(ByVal n As String, ByVal l As String) As String
        Dim Tot As Integer
        Dim s As String = n + l + "GF"
        Dim i As Integer
        Tot = 0
        For i = 1 To Len(s)
            Tot = Tot + Asc(Mid(s, i, 1))
        Next
        Return Hex(Tot Xor 4095)
    End Function
    ''' <summary>
    ''' Mid(s, i) without a length still gives Asc of character i. For "Bo": 66+111 = 177, 177 mod
    ''' 32 = 17, Chr(81) = "Q". With UltimoUtente = 4 the second letter is Chr(5+64) = "E", giving
    ''' "QE".
    ''' </summary>
    Public Function CreaPWalunno(ByVal n As String) As String
        Dim i As Integer
        Dim s As String = n

        Dim Tot As Integer = 0
        For i = 1 To Len(s)
            Tot = Tot + Asc(Mid(s, i))
        Next
        Tot = Tot Mod 32
        Return UCase(Chr(Tot + 64) & Chr(((UltimoUtente + 1)) Mod 32 + 64))

    End Function
    ''' <summary>
    ''' Shows each string followed by its character codes in a single message box.
    ''' </summary>
    Public Sub Scomponi(ByVal a As String, ByVal b As String)
        Dim x, y As String : x = "" : y = ""
        Dim i As Integer
        For i = 1 To Len(a)
            x = x & Asc(Mid(a, i)).ToString & " "
        Next
        For i = 1 To Len(b)
            y = y & Asc(Mid(b, i)).ToString & " "
        Next
        MsgBox(a & x & vbCrLf & b & y)
    End Sub
    ''' <summary>
    ''' For five characters, rotates right by the sum mod 5. "BCDFA" sums to 336, so s = 1 and the
    ''' result is "A" &amp; "BCDF" = "ABCDF".
    ''' </summary>
    Public Function SlittaIndietro(ByVal a As String) As String
        SlittaIndietro = ""
        Dim i As Integer
        Dim randbit As Integer = 0
        For i = 1 To Len(a)
            randbit = randbit + Asc(Mid(a, i, 1))
        Next
        Dim s As Integer = randbit Mod 5
        Select Case s
            Case 0
                SlittaIndietro = a
            Case 1
                SlittaIndietro = Mid(a, 5) & Mid(a, 1, 4)
            Case 2
                SlittaIndietro = Mid(a, 4) & Mid(a, 1, 3)
            Case 3
                SlittaIndietro = Mid(a, 3) & Mid(a, 1, 2)
            Case 4
                SlittaIndietro = Mid(a, 2) & Mid(a, 1, 1)
        End Select
    End Function
    ''' <summary>
    ''' Rotates left by the sum mod 5, which is the inverse of SlittaIndietro: "ABCDF" (sum 336, s =
    ''' 1) becomes "BCDFA".
    ''' </summary>
    Public Function Slitta(ByVal a As String) As String
        Dim i As Integer
        Dim randbit As Integer = 0
        For i = 1 To Len(a)
            randbit = randbit + Asc(Mid(a, i, 1))
        Next
        Dim s As Integer = randbit Mod 5
        Select Case s
            Case 1
                a = Mid(a, 2) & Mid(a, 1, 1)
            Case 2
                a = Mid(a, 3) & Mid(a, 1, 2)
            Case 3
                a = Mid(a, 4) & Mid(a, 1, 3)
            Case 4
                a = Mid(a, 5) & Mid(a, 1, 4)
        End Select
        Return a
    End Function
    ''' <summary>
    ''' Only shows the notice and does not switch windows.
    ''' </summary>
    Public Sub AltTab()
        MsgBox("La scorciatoia ALT+TAB è temporaneamente disabilitata", MsgBoxStyle.Information)
    End Sub
End Module

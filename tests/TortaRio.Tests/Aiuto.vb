Imports System.Reflection

' The tests share the program's modules, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a new program folder for each test, and the message boxes that a test's
''' action opens, answered and recorded.
''' </summary>
Module Aiuto
    Public Messaggi As New List(Of String)
    Public Risposte As New Queue(Of DialogResult)

    ''' <summary>
    ''' Points the program at a new folder, with the data folders beside it, and makes it ready as
    ''' Inizia does, without the settings window.
    ''' </summary>
    Public Sub NuovaCartella()
        Dim radice As String = Path.Combine(Path.GetTempPath(), "tortario-" & Guid.NewGuid().ToString("N"))
        For Each c As String In {"prog", "dati", "Archivio", "Doc", "Video", "Risorse"}
            Directory.CreateDirectory(Path.Combine(radice, c))
        Next
        Percorso = Path.Combine(radice, "prog").Replace("/"c, "\"c)
        InitVisualizza()
        InitSugger()
        InitVoce()
        InitOrtografia()
        InitEsercizi()
        InitProvince()
        Messaggi.Clear()
        Risposte.Clear()
    End Sub

    ''' <summary>
    ''' Runs the action; each message box that opens meanwhile is recorded in Messaggi and closed
    ''' with the next answer of Risposte, or OK when there is none.
    ''' </summary>
    Public Sub ConMessaggi(ByVal azione As Action)
        Dim t As New Timer With {.Interval = 20}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If f.GetType().Name <> "MessageBoxForm" Then Continue For
                                   Messaggi.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                   f.DialogResult = If(Risposte.Count > 0, Risposte.Dequeue(), DialogResult.OK)
                               Next
                           End Sub
        t.Start()
        Try
            azione()
        Finally
            t.Stop()
            t.Dispose()
        End Try
    End Sub
End Module

' Stand-in for the mind-map program (MindMaple) that the map exercises start with the path of
' their outline, which cannot be had outside Windows. It reads the outline, one node a line with
' leading TABs for its depth, prints it on standard output as an indented tree and exits.
Module MindMaple

    Function Main(ByVal args() As String) As Integer
        If args.Length = 0 Then
            Console.Error.WriteLine("MindMaple: manca il file della mappa")
            Return 1
        End If
        ' The program hands in a path written with backslashes.
        Dim percorso As String = args(0).Replace("\"c, Path.DirectorySeparatorChar)
        If Not File.Exists(percorso) Then
            Console.Error.WriteLine("MindMaple: file non trovato: " & percorso)
            Return 1
        End If
        Console.OutputEncoding = New UTF8Encoding(False)
        Console.WriteLine("MAPPA: " & percorso)
        For Each riga As String In File.ReadAllLines(percorso, Encoding.UTF8)
            Dim nodo As String = riga.TrimStart(ControlChars.Tab)
            If nodo.Trim() = "" Then Continue For
            Dim livello As Integer = riga.Length - nodo.Length
            If livello = 0 Then
                Console.WriteLine(nodo)
            Else
                Console.WriteLine(New String(" "c, 4 * (livello - 1)) & "+-- " & nodo)
            End If
        Next
        Return 0
    End Function

End Module

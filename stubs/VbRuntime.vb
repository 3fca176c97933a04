' Stand-in for ChDrive of Visual Basic's runtime, which throws on a path without a drive letter.
' There are no drive letters here, so there is no drive to change to.
Module VbRuntime
    Public Sub ChDrive(ByVal Drive As String)
    End Sub
End Module

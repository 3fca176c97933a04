''' <summary>
''' Holds shared translation state: the chosen foreign language, an internet flag, a URL, text to
''' translate and a parent form. Alongside it sits one function per target language, each taking the
''' text t.
''' </summary>
Module basTraduci
    Public Identificatore As String = "YOUR_TRANSLATOR_APP_ID"
    Public LinguaStraniera As String = "" 'Restituisce che lingua è stata scelta
    Public MousePremuto As Boolean = False
    Public blnInternet As Boolean = True
    Public URL As String = ""
    Public DaTradurre As String = ""
    Public frmGenitore As Form
    Public Function TraduciInItaliano(ByVal t As String) As String
        ' This local DaTradurre hides the module field of the same name, so that field is not read
        ' or changed here.
        Dim DaTradurre As String = ""
        Return DaTradurre
    End Function
    Public Function TraduciInInglese(ByVal t As String) As String
        Dim DaTradurre As String = ""
        Return DaTradurre
    End Function
    Public Function TraduciInFrancese(ByVal t As String) As String
        Dim DaTradurre As String = ""
        Return DaTradurre
    End Function
    Public Function TraduciInTedesco(ByVal t As String) As String
        Dim DaTradurre As String = ""
        Return DaTradurre
    End Function
    Public Function TraduciInSpagnolo(ByVal t As String) As String
        Dim DaTradurre As String = ""
        Return DaTradurre
    End Function
End Module

' Stand-in for the Windows Media Player ActiveX control (AxWMPLib.AxWindowsMediaPlayer), which
' cannot be had outside Windows. It plays nothing: it shows the name of the file it would play.
Namespace AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits Label
        Implements System.ComponentModel.ISupportInitialize

        Private _url As String = ""

        Public Sub New()
            TextAlign = ContentAlignment.MiddleCenter
        End Sub

        ''' <summary>Kept for the designer, which hands in the control's saved state.</summary>
        Public Property OcxState() As AxHost.State

        Public Property URL() As String
            Get
                Return _url
            End Get
            Set(ByVal value As String)
                _url = value
                Text = "Video: " & value
            End Set
        End Property

        Public Sub close()
            URL = ""
        End Sub

        ''' <summary>The designer brackets the control's set-up with these, as for every ActiveX control.</summary>
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

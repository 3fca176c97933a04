''' <summary>
''' Shows in PB the resource image named by the shared ImmDaVisualizzare. If loading throws, the
''' error text appears and PB keeps its image, and btnControlla closes the form.
''' </summary>
Public Class frmImmagine2

    Private Sub btnControlla_Click(sender As Object, e As EventArgs) Handles btnControlla.Click
        Me.Close()
    End Sub

    Private Sub frmImmagine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            PB.Image = My.Resources.ResourceManager.GetObject(ImmDaVisualizzare)

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

End Class

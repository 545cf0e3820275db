''' <summary>
''' Attaches an empty handler to the base Load event, so loading runs no extra steps.
''' </summary>
Public Class pic_uploadother

    Private Sub pic_uploadother_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class

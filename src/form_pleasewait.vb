''' <summary>
''' Attaches an empty handler to the base Load event, so loading adds no setup.
''' </summary>
Public Class form_pleasewait

    Private Sub form_pleasewait_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class

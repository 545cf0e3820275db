''' <summary>
''' Shown when the license list holds no license for the demonstrator ID. wrongid tells Form1 which
''' button closed it: "true" lets the user correct a mistyped ID.
''' </summary>
Public Class purchase

    Private Sub btn_wrongid_Click(sender As Object, e As EventArgs) Handles btn_wrongid.Click
        wrongid.Text = "true"
        Close()
    End Sub

    Private Sub btn_close_Click(sender As Object, e As EventArgs) Handles btn_close.Click
        wrongid.Text = "false"
        Close()
    End Sub
End Class

''' <summary>
''' Dialog that reports its outcome to Form1 by setting Form1.dummy.Text and then closing: "" after
''' unlock, "cancel" after cancel. Enter in the unlock field runs the unlock handler.
''' </summary>
Public Class security

    Private Sub btn_unlock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_unlock.Click
        Form1.dummy.Text = ""
        Me.Close()
    End Sub

    Private Sub btn_cancelunlock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancelunlock.Click
        Form1.dummy.Text = "cancel"
        Me.Close()
    End Sub

    Private Sub btn_showunlock_Click(ByVal sender As Object, ByVal e As EventArgs)
        MsgBox("stupd")
    End Sub

    Private Sub securityload(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Focusing unlock on load lets the user type and press Enter without clicking first.
        unlock.Focus()
    End Sub
    Private Sub securityenter(sender As Object, e As KeyEventArgs) Handles unlock.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Suppressing the key press stops Enter from also reaching unlock as input.
            e.SuppressKeyPress = True
            btn_unlock.PerformClick()
        End If
    End Sub
End Class

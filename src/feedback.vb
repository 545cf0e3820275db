Public Class feedback
    Private Sub btn_loaddata_Click(sender As Object, e As EventArgs)
        Clipboard.SetText("support@mail.example" + Chr(13) + Chr(10) + "appauthor" + Chr(13) + Chr(10) + "1-555-010-0100")

        MsgBox("Copied to your clipboard.")

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Hide keeps this instance alive, so showing it again reuses it.
        Me.Hide()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The address is read from the default Form1 instance's text box when clicked.
        If Not OpenEmail(Form1.txt_wordpress.Text, "Comment on StampgGrab") Then
            MsgBox("Your e-mail program could not be opened.")
        End If

    End Sub

    Function OpenEmail(EmailAddress As String, _
              Optional ByVal Subject As String = "", _
              Optional ByVal Body As String = "") As Boolean
        ' // This function will open your email program.
        ' // It returns False when the call failed and True when it did not.
        ' // --
        ' // EmailAddress : Email address (or addresses if seperated by semicolon)
        ' // Subject      : When not empty, a fixed subject line is added
        ' // Body         : When not empty, an empty body field is added
        Dim strEmailCommand As String

        OpenEmail = True
        strEmailCommand = EmailAddress

        ' // If the email address had "MAILTO:" in it, just send it
        ' // otherwise insert it
        If Not LCase(Microsoft.VisualBasic.Left(strEmailCommand, 7)) = "mailto:" Then
            ' The check ignores case; Left returns shorter strings whole, so an empty address
            ' becomes just mailto:.
            strEmailCommand = "mailto:" & strEmailCommand
        End If

        ' // If there was a subject then Add it
        If Not Subject = "" Then
            strEmailCommand = strEmailCommand & "?subject=Comment on StampGrab"
        End If

        ' // If a body was specified then add it
        If Not Body = "" Then
            ' ? opens the query when no subject came first, else & joins it.
            strEmailCommand = strEmailCommand & _
                IIf(Subject = "", "?", "&") & "body="

        End If

        ' Any exception from Process.Start turns the result False rather than reaching the caller.
        Try
            ' // Issue the email command
            Process.Start(strEmailCommand)
        Catch ex As Exception
            ' // This part will only be reached if something in the
            ' // call failed.
            OpenEmail = False
        End Try

    End Function
End Class

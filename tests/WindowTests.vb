' The feedback window and the background picture.
Public Class WindowTests

    <Fact>
    Public Sub FeedbackWindowOpensAndItsCloseButtonHidesIt()
        Ui.Run(Sub()
                   Ui.Main.btn_feedback.PerformClick()
                   ' The default feedback instance is checked, so the window Button1 hides is the
                   ' same object that btn_feedback showed.
                   Assert.True(Ui.Forms.feedback.Visible)
                   Ui.Forms.feedback.Button1.PerformClick()
                   Assert.False(Ui.Forms.feedback.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ChosenPictureBecomesTheBackgroundAndIsKeptForTheNextStartOnRequest()
        Dim picture = Path.Combine(Ui.Work, "flowers.jpg")
        Dim notPicture = Path.Combine(Ui.Work, "notes.jpg")
        ' A real 40x30 JPEG and a text file with a .jpg name give one valid pick and one invalid
        ' pick.
        Using bmp As New Drawing.Bitmap(40, 30)
            bmp.Save(picture, Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        File.WriteAllText(notPicture, "no picture")
        Try
            ' Answers go in order: the file dialog picks picture and the save question gets Yes,
            ' then the second click's file dialog picks notPicture and its error box gets Ok.
            Dim messages = Ui.Run(Sub()
                                      Ui.Main.backgrndchange.PerformClick()
                                      Assert.Equal(New Drawing.Size(40, 30), Ui.Main.SplitContainer1.Panel1.BackgroundImage.Size)
                                      Assert.True(File.Exists("c:\stampinup\userbackground.dat"))
                                      Using restarted As New Form1()
                                          restarted.Show()
                                          Assert.Equal(New Drawing.Size(40, 30), restarted.SplitContainer1.Panel1.BackgroundImage.Size)
                                      End Using
                                      Ui.Main.backgrndchange.PerformClick()
                                  End Sub, Ui.Chosen(picture), Ui.Yes, Ui.Chosen(notPicture), Ui.Ok)
            ' Only message boxes add text, and the file dialogs add none, so exactly two entries
            ' come back.
            Assert.Equal({"Do you wish to save this for the next time?", "This is not a valid image."}, messages)
            Ui.Run(Sub()
                       ' Raise calls the protected On... methods directly, so the hover handlers
                       ' run without a real mouse.
                       Ui.Raise(Ui.Main.backgrndchange, "OnMouseHover", EventArgs.Empty)
                       Assert.Equal("Best size is 300x700", Ui.Main.Label24.Text)
                       Ui.Raise(Ui.Main.backgrndchange, "OnMouseLeave", EventArgs.Empty)
                       Assert.Equal("", Ui.Main.Label24.Text)
                   End Sub)
        Finally
            ' The file is deleted in a separate Run under Finally, so the saved background goes
            ' even after a failed assertion.
            Ui.Run(Sub() File.Delete("c:\stampinup\userbackground.dat"))
        End Try
    End Sub
End Class

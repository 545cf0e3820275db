''' <summary>
''' Checks that a newly shown Form1 starts with only its login tab, which is selected, and a
''' background image. Only the first line of the saved phrase file appears in Form1's own header and
''' in the default linktoimage form's header. The phrase file is deleted in a separate Ui.Run under
''' Finally, so it goes even when an assertion fails.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainFormStartsOnTheLoginTabWithTheBackgroundAndTheSavedImagePhrase()
        Try
            Ui.Run(Sub()
                       File.WriteAllText("C:\stampinup\imagephrase.dat", "Made with love" & vbCrLf & "second line")
                       Using started As New Form1()
                           started.Show()
                           Assert.Equal({started.tab_login}, started.mainpage.TabPages.Cast(Of TabPage)())
                           Assert.Same(started.tab_login, started.mainpage.SelectedTab)
                           Assert.NotNull(started.SplitContainer1.Panel1.BackgroundImage)
                           Assert.Equal("Made with love", Ui.Forms.linktoimage.imageheader.Text)
                           Assert.Equal("Made with love", started.loadedimageheader.Text)
                       End Using
                   End Sub)
        Finally
            Ui.Run(Sub() File.Delete("C:\stampinup\imagephrase.dat"))
        End Try
    End Sub
End Class

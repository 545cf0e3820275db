' The jobs that use the FTP and SMTP servers: Continue with a server, the product table's
' pictures, uploading other files and the public calls.
Public Class ServerTests
    ''' <summary>
    ''' The tests look in this folder for the files the server has received, and they place files
    ''' here for the existence check.
    ''' </summary>
    Private Shared ReadOnly FtpFolder As String = Path.Combine(Ui.Work, "ftp")

    ''' <summary>
    ''' Chooses FTP mode and fills all five fields. Passing a different password sets up the
    ''' wrong-login cases.
    ''' </summary>
    Private Shared Sub FtpMode(Optional pass As String = "password")
        LoginTests.PickMode(Ui.Main.btn_online)
        LoginTests.FillFields("7654321", LoginTests.FtpAddress, "username", pass, "me@example.com")
    End Sub

    <Fact>
    Public Sub FtpContinueChecksTheFieldsAndTheLoginThenEndsAtTheLicenseRefusal()
        Dim verify = Path.Combine(FtpFolder, "ftpverify.dat")
        ' The file is deleted first, so its appearance proves that only the successful login wrote
        ' it.
        File.Delete(verify)
        Dim messages = Ui.Run(Sub()
                                  FtpMode()
                                  ' A blank user name fails the field check and an invalid email
                                  ' address fails its own check. Both stop before any server is
                                  ' contacted.
                                  Ui.Main.username.Text = ""
                                  Ui.Main.btn_continue.PerformClick()
                                  FtpMode()
                                  Ui.Main.txt_wordpress.Text = "not an address"
                                  Ui.Main.btn_continue.PerformClick()
                                  ' A wrong password shows the connection message and writes no
                                  ' verify file.
                                  FtpMode("wrong")
                                  Ui.Main.btn_continue.PerformClick()
                                  Assert.False(File.Exists(verify))
                                  FtpMode()
                                  ' The correct login reaches the product tab, but the grab and
                                  ' upload buttons stay hidden after the license refusal.
                                  Ui.Main.btn_continue.PerformClick()
                                  Assert.Same(Ui.Main.tab_prodlinks, Ui.Main.mainpage.SelectedTab)
                                  Assert.False(Ui.Main.btn_grabproducts.Visible)
                                  Assert.False(Ui.Main.btn_uploadother.Visible)
                              End Sub, Ui.Ok, Ui.Ok, Ui.Ok, Ui.Ok)
        Assert.Equal({"Please fill in all fields", "Email is invalid", "An internet connection is required to continue",
                      "Your login information is incorrect.  You must correct it."}, messages)
        Assert.Equal("ftpverify", File.ReadAllText(verify))
    End Sub

    ' Five pictures: a program holds at most two connections to one server, so a picture whose
    ' response GetImage left open would stall the third.
    <Fact>
    Public Sub ProductTableWithServerFetchesEachPictureAndUploadsIt()
        Dim numbers = {"119868", "126185", "131844", "133773", "138323"}
        Dim table As String = Nothing
        Ui.Run(Sub()
                   FtpMode()
                   For Each n In numbers
                       ' Both the server copy and the local copy are removed, so every picture has
                       ' to be fetched and uploaded again.
                       File.Delete(Path.Combine(FtpFolder, n & "S.jpg"))
                       File.Delete("C:\stampinup\" & n & "S.jpg")
                   Next
                   LinkTests.ShowProducts(numbers.Select(Function(n) n & ":  9.95: 8.50: 7.00: Product " & n).ToArray())
                   ' Button7 opens the picture dialog. The handler turns the header on, names it
                   ' and confirms, and the table ends up on the clipboard.
                   Ui.Main.Button7.PerformClick()
                   table = Clipboard.GetText()
                   Assert.True(File.Exists("C:\stampinup\119868S.jpg"))
               End Sub,
               Ui.Click(Of linktoimage)(Sub(d)
                                            d.chk_includeheader.Checked = True
                                            d.imageheader.Text = "My picks"
                                        End Sub, Function(d) d.Button8),
               Ui.Ok)
        Assert.Contains("<em>My picks</em>", table)
        ' Splitting on the container marker gives one more piece than there are markers. Six
        ' pieces mean five product blocks.
        Assert.Equal(5, table.Split({"class=""product-container"""}, StringSplitOptions.None).Length - 1)
        For Each n In numbers
            Assert.Contains("src=""http://127.0.0.1:2121/" & n & "S.jpg""", table)
            ' Each picture reaches the server at 100 by 100 pixels, and the table points at it by
            ' its server address.
            Assert.Equal(New Drawing.Size(100, 100), Drawing.Image.FromFile(Path.Combine(FtpFolder, n & "S.jpg")).Size)
        Next
    End Sub

    <Fact>
    Public Sub OtherFilesAreListedFromDialogsAndSentToTheServer()
        Dim folder = Path.Combine(Ui.Work, "upload")
        Directory.CreateDirectory(folder)
        For Each name In {"a.jpg", "b.pdf", "c.mp3", "d.txt"}
            ' Each file holds its own name, so the upload check can read the contents back.
            File.WriteAllText(Path.Combine(folder, name), name)
            File.Delete(Path.Combine(FtpFolder, name))
        Next
        Dim inFolder = Function(name As String) Path.Combine(folder, name)
        ' Sets the four type filters, points the folder dialog at the upload folder and lists the
        ' matching files. Each call needs one Pressed("OK") answer.
        Dim selectFolder = Sub(all As Boolean, images As Boolean, pdf As Boolean, media As Boolean)
                               Ui.Main.chk_uploadall.Checked = all
                               Ui.Main.chk_uploadimg.Checked = images
                               Ui.Main.chk_uploadpdf.Checked = pdf
                               Ui.Main.chk_uploadmedia.Checked = media
                               Ui.Main.FolderBrowserDialog1.SelectedPath = folder
                               Ui.Main.Button1.PerformClick()
                           End Sub
        Dim listed = Function() Ui.Main.upload_list.Items.Cast(Of String)().ToArray()
        Dim messages = Ui.Run(Sub()
                                  FtpMode()
                                  Ui.Main.btn_uploadother.Visible = True
                                  Ui.Main.btn_uploadother.PerformClick()
                                  Ui.Main.btn_uploadother.Visible = False
                                  Ui.Main.upload_list.Items.Clear()
                                  selectFolder(False, True, True, True)
                                  ' With the images, PDF and media filters on, only the .txt file
                                  ' is left out.
                                  Assert.Equal({inFolder("a.jpg"), inFolder("b.pdf"), inFolder("c.mp3")}, listed())
                                  Ui.Main.Button3.PerformClick()
                                  Assert.Empty(listed())
                                  selectFolder(True, False, False, False)
                                  Assert.Equal(4, listed().Length)
                                  Ui.Main.Button3.PerformClick()
                                  ' Each browse click takes the next Chosen handler, so d.txt
                                  ' comes first and b.pdf second.
                                  Ui.Main.btn_uploadfilebrowser.PerformClick()
                                  Ui.Main.btn_uploadfilebrowser.PerformClick()
                                  Assert.Equal({inFolder("d.txt"), inFolder("b.pdf")}, listed())
                                  Ui.Main.upload_list.SelectedIndex = 1
                                  ' Removing index 1 drops b.pdf.
                                  Ui.Main.Button2.PerformClick()
                                  Assert.Equal({inFolder("d.txt")}, listed())

                                  Ui.Main.password.Text = "wrong"
                                  ' A wrong password stops the upload with the login message, and
                                  ' nothing reaches the server.
                                  Ui.Main.btn_uploadgo.PerformClick()
                                  Assert.False(File.Exists(Path.Combine(FtpFolder, "d.txt")))
                                  Ui.Main.password.Text = "password"
                                  Ui.Main.btn_uploadgo.PerformClick()
                                  ' After a successful upload the clipboard holds a line break
                                  ' followed by the file's server path.
                                  Assert.Equal(vbCrLf & "www.127.0.0.1:2121/d.txt", Clipboard.GetText())
                                  ' Clicking the label shows where the files went. That is the
                                  ' third Ok message.
                                  Ui.Raise(Ui.Main.Label23, "OnClick", EventArgs.Empty)
                              End Sub, Ui.Pressed("OK"), Ui.Pressed("OK"), Ui.Chosen(inFolder("d.txt")), Ui.Chosen(inFolder("b.pdf")),
                              Ui.Ok, Ui.Ok, Ui.Ok)
        Assert.Equal({"Your login information is incorrect.  You must correct it.", "The file names have been copied to your clipboard.",
                      "The files get uploaded to:  " & vbCrLf & "www.127.0.0.1:2121/" & vbCrLf & vbCrLf & "For a video tutorial on how to use these files in Wordpress," & vbCrLf & "please visit producttables.example and navigate to Tutorials."}, messages)
        Assert.Equal("d.txt", File.ReadAllText(Path.Combine(FtpFolder, "d.txt")))
        Ui.Run(Sub()
                   Ui.Raise(Ui.Main.Label23, "OnMouseHover", EventArgs.Empty)
                   ' Hovering the label puts the same location text into wheredidfilesgo, while
                   ' hovering the list buttons puts their help into uploadhelp.
                   Assert.StartsWith("The files get uploaded to:  " & vbCrLf & "www.127.0.0.1:2121/", Ui.Main.wheredidfilesgo.Text)
                   Ui.Raise(Ui.Main.Button3, "OnMouseHover", EventArgs.Empty)
                   Assert.Equal("Clear list", Ui.Main.uploadhelp.Text)
                   Ui.Raise(Ui.Main.Button3, "OnMouseLeave", EventArgs.Empty)
                   Assert.Equal("", Ui.Main.uploadhelp.Text)
                   Ui.Raise(Ui.Main.Button2, "OnMouseHover", EventArgs.Empty)
                   Assert.Equal("Remove selected item", Ui.Main.uploadhelp.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub PlainTextMailsTheLocalServerAndFtpFileCheckTellsWhetherAFileIsThere()
        ' A file placed in the served folder must be reported as present, while a name never
        ' written must not.
        File.WriteAllText(Path.Combine(FtpFolder, "there.txt"), "there")
        Ui.Run(Sub()
                   Ui.Main.PlainText()
                   Assert.True(Ui.Main.CheckIfFtpFileExists(LoginTests.FtpAddress & "there.txt"))
                   Assert.False(Ui.Main.CheckIfFtpFileExists(LoginTests.FtpAddress & "nothere.txt"))
               End Sub)
        Dim mails = Directory.GetFiles(Path.Combine(Ui.Work, "mail", "new"))
        ' The mail folder is searched for any message with the comments subject, since it may also
        ' hold mails from other tests.
        Assert.Contains(mails, Function(m) File.ReadAllText(m).Contains("Subject: Comments on StampGrab"))
    End Sub
End Class

' Picking a mode, saving and loading the login data, the credential buttons and
' Continue without a server.
Public Class LoginTests
    ''' <summary>
    ''' Shared with ServerTests, which fills the server field with it and uses it as the prefix of
    ''' the file paths passed to CheckIfFtpFileExists.
    ''' </summary>
    Friend Const FtpAddress As String = "ftp://127.0.0.1:2121/"
    ''' <summary>
    ''' Every successful save shows this message once, so each save adds exactly one entry to the
    ''' messages that Ui.Run collects.
    ''' </summary>
    Private Const Saved As String = "Login information successfully saved"

    ''' <summary>
    ''' The login button is clicked before the mode button, and ServerTests relies on this same
    ''' order through FtpMode.
    ''' </summary>
    Friend Shared Sub PickMode(button As Button)
        Ui.Main.btn_login.PerformClick()
        button.PerformClick()
    End Sub

    ''' <summary>
    ''' The parameters come in the same order as Fields returns them. Test values can therefore be
    ''' passed in and later compared as one array.
    ''' </summary>
    Friend Shared Sub FillFields(demo As String, server As String, user As String, pass As String, email As String)
        Ui.Main.txt_demoID.Text = demo
        Ui.Main.serveraddress.Text = server
        Ui.Main.username.Text = user
        Ui.Main.password.Text = pass
        Ui.Main.txt_wordpress.Text = email
    End Sub

    ''' <summary>
    ''' The order is demo number, server, user, password and email. A save writes them in this
    ''' order, joined by "|", as the decryption check in the save test shows.
    ''' </summary>
    Private Shared Function Fields() As String()
        Dim f = Ui.Main
        Return {f.txt_demoID.Text, f.serveraddress.Text, f.username.Text, f.password.Text, f.txt_wordpress.Text}
    End Function

    ''' <summary>
    ''' The handler fills the security dialog's password box and presses its unlock button. It
    ''' answers the dialog that loading opens in FTP mode.
    ''' </summary>
    Private Shared Function Unlock(password As String) As Action(Of Form)
        Return Ui.Click(Of security)(Sub(d) d.unlock.Text = password, Function(d) d.btn_unlock)
    End Function

    ''' <summary>
    ''' Removes the login, backup, preferences and demonstrator files, so each test starts as if
    ''' nothing had been saved. File.Delete does nothing for a file that is already gone.
    ''' </summary>
    Private Shared Sub ForgetSavedData()
        For Each name In {"info.dat", "infobackup.dat", "prefs.dat", "demoid.dat"}
            File.Delete("C:\stampinup\" & name)
        Next
    End Sub

    <Fact>
    Public Sub PickingAModeShowsItsFieldsAndRefreshesTheCatalogOrRestoresTheBackup()
        Ui.Run(Sub()
                   ' The one-line catalog is there to be replaced. After the offline pick the
                   ' catalog has six lines, and this exact text sits in the .bak copy.
                   File.WriteAllText("C:\stampinup\siucatalog.dat", "100000|1.00|old line")
                   PickMode(Ui.Main.btn_offline)
                   Assert.Equal("StampGrab 3.5 - No FTP Mode", Ui.Main.Text)
                   Assert.False(Ui.Main.serveraddress.Visible)
                   Assert.Equal(6, File.ReadAllLines("C:\stampinup\siucatalog.dat").Length)
                   Assert.Equal("100000|1.00|old line", File.ReadAllText("C:\stampinup\siucatalog.dat.bak"))
               End Sub)
        Dim messages = Ui.Run(Sub()
                                  Dim catalog = File.ReadAllText("C:\stampinup\siucatalog.dat")
                                  ' The proxy points at a local port where nothing answers, so the
                                  ' online pick cannot reach the catalog download.
                                  Dim proxy = Net.WebRequest.DefaultWebProxy
                                  Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:9")
                                  Try
                                      PickMode(Ui.Main.btn_online)
                                  Finally
                                      ' Restored in Finally so the failing proxy cannot leak into
                                      ' later tests, even if the pick throws.
                                      Net.WebRequest.DefaultWebProxy = proxy
                                  End Try
                                  Assert.Equal("StampGrab 3.5 - FTP Mode", Ui.Main.Text)
                                  Assert.True(Ui.Main.serveraddress.Visible)
                                  ' A failed download leaves the catalog untouched and adds one
                                  ' message.
                                  Assert.Equal(catalog, File.ReadAllText("C:\stampinup\siucatalog.dat"))
                              End Sub, Ui.Ok)
        Assert.Equal({"Your catalog could not be updated.  An internet connection is required to continue"}, messages)
    End Sub

    <Fact>
    Public Sub FtpLoginDataIsSavedEncryptedAndLoadedBackWithTheMasterPassword()
        ' Listed in field order, so the same array serves as FillFields input, the expected
        ' decrypted line and the expected Fields result.
        Dim values = {"1234567", FtpAddress, "username", "password", "me@example.com"}
        Dim messages = Ui.Run(Sub()
                                  ForgetSavedData()
                                  PickMode(Ui.Main.btn_online)
                                  FillFields(values(0), values(1), values(2), values(3), values(4))
                                  ' In FTP mode a save first asks for a password, which the Typed
                                  ' handler supplies, and then reports success.
                                  Ui.Main.btn_savedata.PerformClick()
                                  Dim data = File.ReadAllText("C:\stampinup\info.dat")
                                  ' The plain user name must not appear in the file. Decrypting
                                  ' with a Simple3Des keyed by the typed password must give the
                                  ' fields joined by "|", for example
                                  ' "1234567|…|username|password|…".
                                  Assert.DoesNotContain("username", data)
                                  Assert.Equal(String.Join("|", values), New Simple3Des("secret1").DecryptData(data))
                              End Sub, Ui.Typed("secret1"), Ui.Ok)
        Assert.Equal({Saved}, messages)

        messages = Ui.Run(Sub()
                              ' Cancel empties the fields first, so the later equality proves that
                              ' loading refilled all five.
                              Ui.Main.btn_cancelchanges.PerformClick()
                              Ui.Main.btn_loaddata.PerformClick()
                              Assert.Equal(values, Fields())
                              ' prefs.dat was deleted at the start, yet by now its first line is
                              ' color1=#0000ff, so a default preferences file has been written
                              ' along the way.
                              Assert.Equal("color1=#0000ff", File.ReadAllLines("C:\stampinup\prefs.dat")(0))
                          End Sub, Unlock("secret1"), Ui.Ok)
        ' Loading goes on to Continue, which ends at the license list's refusal.
        Assert.Equal({"Your login information is incorrect.  You must correct it."}, messages)

        Ui.Run(Sub()
                   ' color1 and color2 feed the link and visited colours. The two tab keys set the
                   ' matching check boxes, which are cleared first so loading has to set them.
                   File.WriteAllLines("C:\stampinup\prefs.dat", {"color1=#ff0000", "color2=#00ff00", "opentablinkin=sametab", "openimagelinkin=newtab"})
                   Ui.Main.chk_textsametab.Checked = False
                   Ui.Main.chk_imagenewtab.Checked = False
                   Ui.Main.btn_loaddata.PerformClick()
                   ' The colours are compared through ToArgb because Color equality also compares
                   ' how the colour was created, not only its channels.
                   Assert.Equal(Drawing.Color.FromArgb(255, 0, 0).ToArgb(), Ui.Main.color_textlink.BackColor.ToArgb())
                   Assert.Equal(Drawing.Color.FromArgb(0, 255, 0).ToArgb(), Ui.Main.color_visited.BackColor.ToArgb())
                   Assert.True(Ui.Main.chk_textsametab.Checked)
                   Assert.True(Ui.Main.chk_imagenewtab.Checked)
               End Sub, Unlock("secret1"), Ui.Ok)
    End Sub

    <Fact>
    Public Sub LoadingWithAWrongPasswordOrCancelChangesNoField()
        ' The handlers answer the dialogs in the order they appear: password and message for the
        ' save, wrong password and message for the first load, then a cancelled unlock for the
        ' second load.
        Dim messages = Ui.Run(Sub()
                                  ForgetSavedData()
                                  PickMode(Ui.Main.btn_online)
                                  FillFields("1234567", FtpAddress, "username", "password", "me@example.com")
                                  Ui.Main.btn_savedata.PerformClick()
                                  Ui.Main.btn_cancelchanges.PerformClick()
                                  Ui.Main.btn_loaddata.PerformClick()
                                  ' A rejected password leaves every field as empty as Cancel made
                                  ' it.
                                  Assert.Equal({"", "", "", "", ""}, Fields())
                                  Ui.Main.btn_loaddata.PerformClick()
                                  ' Cancelling the unlock dialog shows no message at all, which is
                                  ' why only two messages are expected.
                                  Assert.Equal({"", "", "", "", ""}, Fields())
                              End Sub, Ui.Typed("secret1"), Ui.Ok, Unlock("wrong-password"), Ui.Ok,
                              Ui.Click(Of security)(Sub(d) d.unlock.Text = "secret1", Function(d) d.btn_cancelunlock))
        Assert.Equal({Saved, "Whoops, that is wrong." & vbCrLf & vbCrLf & "Please try again."}, messages)
    End Sub

    <Fact>
    Public Sub SavingRefusesShortPasswordsAndKeepsTheSavedDataAndTheLastBackup()
        Dim messages = Ui.Run(Sub()
                                  ForgetSavedData()
                                  PickMode(Ui.Main.btn_online)
                                  FillFields("1111111", FtpAddress, "username", "password", "me@example.com")
                                  Ui.Main.btn_savedata.PerformClick()
                                  Dim first = File.ReadAllText("C:\stampinup\info.dat")
                                  Ui.Main.txt_demoID.Text = "2222222"
                                  ' With info.dat already present, a save copies it to
                                  ' infobackup.dat before overwriting. That adds the backup
                                  ' message ahead of the success message.
                                  Ui.Main.btn_savedata.PerformClick()
                                  Assert.Equal(first, File.ReadAllText("C:\stampinup\infobackup.dat"))
                                  Dim second = File.ReadAllText("C:\stampinup\info.dat")
                                  ' Both saves are refused: "short" has five characters against
                                  ' the minimum of six, and the empty password gets its own
                                  ' message. Neither file changes.
                                  Ui.Main.btn_savedata.PerformClick()
                                  Ui.Main.btn_savedata.PerformClick()
                                  Assert.Equal(second, File.ReadAllText("C:\stampinup\info.dat"))
                                  Assert.Equal(first, File.ReadAllText("C:\stampinup\infobackup.dat"))
                              End Sub, Ui.Typed("secret1"), Ui.Ok, Ui.Typed("secret2"), Ui.Ok, Ui.Ok,
                              Ui.Typed("short"), Ui.Ok, Ui.Typed(""), Ui.Ok)
        Assert.Equal({Saved, "Your existing login data has been backed up.", Saved,
                      "The password must be at least 6 characters long.", "You must enter a password"}, messages)
    End Sub

    <Fact>
    Public Sub NoServerModeSavesAndLoadsTheDemonstratorNumber()
        Dim messages = Ui.Run(Sub()
                                  ForgetSavedData()
                                  ' In no-server mode the save asks for no password and loading
                                  ' opens no unlock dialog, so a single Ok handler is enough.
                                  PickMode(Ui.Main.btn_offline)
                                  Ui.Main.txt_demoID.Text = "7654321"
                                  Ui.Main.btn_savedata.PerformClick()
                                  Ui.Main.txt_demoID.Text = ""
                                  Ui.Main.btn_loaddata.PerformClick()
                                  Assert.Equal("7654321", Ui.Main.txt_demoID.Text)
                              End Sub, Ui.Ok)
        Assert.Equal({Saved}, messages)
    End Sub

    <Fact>
    Public Sub CredentialButtonsDeleteTheFilesClearTheFieldsAndShowTheMaskedText()
        Dim messages = Ui.Run(Sub()
                                  PickMode(Ui.Main.btn_online)
                                  File.WriteAllText("C:\stampinup\info.dat", "x")
                                  File.WriteAllText("C:\stampinup\infobackup.dat", "x")
                                  ' One click removes both the data file and its backup and
                                  ' reports once.
                                  Ui.Main.btn_deletedata.PerformClick()
                                  Assert.False(File.Exists("C:\stampinup\info.dat"))
                                  Assert.False(File.Exists("C:\stampinup\infobackup.dat"))
                                  FillFields("1", "2", "3", "4", "5")
                                  Ui.Main.btn_cancelchanges.PerformClick()
                                  Assert.Equal({"", "", "", "", ""}, Fields())
                                  ' Collects the distinct mask characters of the five boxes. A
                                  ' one-element result means all boxes share a mask.
                                  Dim masks = Function() {Ui.Main.password, Ui.Main.username, Ui.Main.serveraddress, Ui.Main.txt_demoID, Ui.Main.txt_wordpress}.Select(Function(t) t.PasswordChar).Distinct().ToArray()
                                  ' Starting with only the password masked shows that the first
                                  ' click brings all five to no mask and the second click brings
                                  ' all five back to '*'.
                                  Ui.Main.password.PasswordChar = "*"c
                                  Ui.Main.btn_showcredentials.PerformClick()
                                  Assert.Equal({ChrW(0)}, masks())
                                  Ui.Main.btn_showcredentials.PerformClick()
                                  Assert.Equal({"*"c}, masks())
                              End Sub, Ui.Ok)
        Assert.Equal({"Login information successfully deleted"}, messages)
    End Sub

    <Fact>
    Public Sub ContinueNeedsAModeAndWithoutServerEndsAtTheLicenseRefusal()
        Dim messages = Ui.Run(Sub()
                                  ' Continue before any mode is chosen only asks for a choice.
                                  Ui.Main.btn_login.PerformClick()
                                  Ui.Main.btn_continue.PerformClick()
                                  PickMode(Ui.Main.btn_offline)
                                  Ui.Main.txt_demoID.Text = "1234567"
                                  ' With no server, Continue shows the connection message. The
                                  ' grab, search and web-page buttons stay hidden and the login
                                  ' tab stays selected.
                                  Ui.Main.btn_continue.PerformClick()
                                  Assert.False(Ui.Main.btn_grabproducts.Visible)
                                  Assert.False(Ui.Main.btn_searchmain.Visible)
                                  Assert.False(Ui.Main.btn_findonwebpage.Visible)
                                  Assert.Same(Ui.Main.tab_login, Ui.Main.mainpage.SelectedTab)
                              End Sub, Ui.Ok, Ui.Ok)
        Assert.Equal({"Please select one of the two options", "An internet connection is required to continue"}, messages)
    End Sub
End Class

Imports System.Text.RegularExpressions
Imports System.Net
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the product-number tab as the only page and re-shows the navigation buttons that a
    ''' failed login hides. btn_uploadother is left as it is, so the upload button stays as the last
    ''' login set it. The focus goes to the product number box so typing can start at once.
    ''' </summary>
    Private Sub btn_grabproducts_Click(sender As System.Object, e As System.EventArgs) Handles btn_grabproducts.Click
        clear_tabs()
        btn_grabproducts.Visible = True
        btn_searchmain.Visible = True
        btn_feedback.Visible = True
        btn_findonwebpage.Visible = True
        mainpage.TabPages.Insert(0, tab_prodlinks)
        txt_prodnum.Focus()
    End Sub

    Sub clear_tabs()
        ' Mono moves the focus out of a removed tab page onto the tab control, which then fails once it
        ' has no pages; with the focus on the tab control itself nothing has to move.
        mainpage.Focus()
        ' Every page that this file switches between is taken out, so each caller then inserts
        ' exactly the one page it wants at index 0.
        mainpage.TabPages.Remove(tab_login)
        mainpage.TabPages.Remove(tab_prodlinks)
        mainpage.TabPages.Remove(tab_weblinks)
        mainpage.TabPages.Remove(tab_upload)
        mainpage.TabPages.Remove(tab_prefs)
    End Sub

    ''' <summary>
    ''' Opens the web tab alone and loads the shop's start page, passing the demo ID as the
    ''' dbwsdemoid query value.
    ''' </summary>
    Private Sub btn_grabbunches_Click(sender As System.Object, e As System.EventArgs)
        clear_tabs()
        mainpage.TabPages.Insert(0, tab_weblinks)
        web_browser.Visible = True
        Navigate("http://www.stampinup.com/ECWeb/default.aspx?&dbwsdemoid=" & txt_demoID.Text)
    End Sub

    ''' <summary>
    ''' Leaves the upload tab as the only page shown.
    ''' </summary>
    Private Sub btn_uploadother_Click(sender As System.Object, e As System.EventArgs) Handles btn_uploadother.Click
        clear_tabs()
        mainpage.TabPages.Insert(0, tab_upload)
    End Sub

    ''' <summary>
    ''' The hover handlers below use the tab page's own Text, its caption, as the hint line. The
    ''' matching MouseLeave handler puts the default wording back.
    ''' </summary>
    Private Sub hint_loaddata(sender As System.Object, e As System.EventArgs) Handles btn_loaddata.MouseHover
        tab_login.Text = "Load your login information previously saved."
    End Sub

    ''' <summary>
    ''' hint_tabprodnums also handles these five MouseLeave events, so leaving any login button
    ''' resets both the login caption and the product caption.
    ''' </summary>
    Private Sub hint_tablogin(sender As System.Object, e As System.EventArgs) Handles btn_loaddata.MouseLeave, btn_savedata.MouseLeave, btn_deletedata.MouseLeave, btn_cancelchanges.MouseLeave, btn_continue.MouseLeave
        tab_login.Text = "This is the information needed to upload other files to your server.  If you have purchased a license, call the help number provided in your receipt if you need assistance."
    End Sub

    Private Sub hint_savedata(sender As System.Object, e As System.EventArgs) Handles btn_savedata.MouseHover
        tab_login.Text = "Save this information for future sessions in a secure file."
    End Sub

    Private Sub hint_deletedata(sender As System.Object, e As System.EventArgs) Handles btn_deletedata.MouseHover
        tab_login.Text = "Delete all previously stored credential files."
    End Sub


    Private Sub hint_cancelchanges(sender As System.Object, e As System.EventArgs) Handles btn_cancelchanges.MouseHover
        tab_login.Text = "Cancel any changes made."
    End Sub

    Private Sub hint_continue(sender As System.Object, e As System.EventArgs) Handles btn_continue.MouseHover
        tab_login.Text = "Verify credentials and continue."
    End Sub


    ''' <summary>
    ''' The mode box selects one of two login paths. Each successful path hides the wait panel,
    ''' opens the product tab through btn_grabproducts and exits early. Every other path falls
    ''' through to the end, which hides most navigation buttons so the user stays on the login page.
    ''' </summary>
    Private Sub btn_continue_Click(sender As System.Object, e As System.EventArgs) Handles btn_continue.Click
        If mode.Text = "" Then
            MsgBox("Please select one of the two options")
            Exit Sub
        End If

        ' The two-argument DownloadFile does not overwrite, so a leftover copy from an earlier run
        ' would make the download fail. That failure would then be reported as a missing
        ' connection.
        If My.Computer.FileSystem.FileExists("C:\stampinup\times.txt") = True Then
            My.Computer.FileSystem.DeleteFile("C:\stampinup\times.txt")
        End If

        Dim purchased As String = "false"
        Dim times, demon As String
        Dim expiry As Integer
        Dim todaynum As String
        ' Builds an eight-digit number that sorts like a calendar date. For example, month 3 and
        ' day 7 add 300 and 7 to the year times 10000. It is compared with the eight-character
        ' expiry at the end of each licence line. todaynum is a String, so each sum converts to a
        ' number and back.
        todaynum = (DateAndTime.Year(Today) * 10000)
        todaynum = todaynum + (DateAndTime.Month(Today) * 100)
        todaynum = todaynum + (DateAndTime.Day(Today))
        Dim failed As Boolean = False

        'offline version
        If mode.Text = "offline" Then
            ' Offline mode never offers the upload button; every other navigation button is shown
            ' before the licence check.
            btn_uploadother.Visible = False
            btn_grabproducts.Visible = True
            btn_searchmain.Visible = True
            btn_feedback.Visible = True
            btn_findonwebpage.Visible = True

            Try
                ' If the download fails, failed stays True. The rest of this branch is then
                ' skipped and control reaches the button-hiding tail.
                My.Computer.Network.DownloadFile("http://licensing.example/times.txt", "C:\stampinup\times.txt")
            Catch ex As Exception
                form_pleasewait.Hide()
                Me.Refresh()
                MsgBox("An internet connection is required to continue")
                failed = True
            End Try

            If Not failed Then
                ' File number 1 is shared with the second licence loop below. Each loop closes it
                ' before the other can run.
                FileOpen(1, "C:\stampinup\times.txt", OpenMode.Input)

                Do While Not EOF(1)
                    times = LineInput(1)
                    ' Each licence line is read as a 7-character demo ID at the start and an
                    ' 8-digit expiry at the end. Converting the last eight characters to Integer
                    ' needs them to form a number.
                    demon = Microsoft.VisualBasic.Left(times, 7)
                    expiry = Microsoft.VisualBasic.Right(times, 8)
                    If demon = txt_demoID.Text Then
                        purchased = "true"
                        ' An expiry earlier than today's number shows the purchase dialog and
                        ' closes the form. An expiry equal to today still counts as valid.
                        If expiry < todaynum Then
                            purchase.ShowDialog()
                            Me.Close()
                        Else
                            ' A later matching line overwrites this label, so the label shows the
                            ' last unexpired match in the file.
                            Label27.Text = "Expires:  " & CInt(expiry)
                        End If

                    End If
                Loop
                FileClose(1)


                ' The downloaded list is removed as soon as it has been read, so the next run
                ' downloads it again.
                My.Computer.FileSystem.DeleteFile("C:\stampinup\times.txt")
                ' The purchase dialog's wrongid box decides the outcome. "true" keeps the form
                ' open and falls through to the tail; anything else closes the form.
                If purchased <> "true" Then
                    purchase.ShowDialog()
                    If purchase.wrongid.Text = "true" Then
                        failed = True
                    Else
                        Me.Close()
                    End If
                End If

                ' Success: the product tab opens and Exit Sub skips the tail that would hide the
                ' buttons again.
                If Not failed Then
                    form_pleasewait.Hide()

                    btn_grabproducts.PerformClick()
                    Exit Sub
                End If
            End If

        Else
            'ftp version

            Navigate("http://www.stampinup.com/ECWeb/default.aspx?&dbwsdemoid=" & txt_demoID.Text)

            ' The WordPress field is not part of this check; the ValidateEmail call below is the
            ' step that rejects it and then unmasks and focuses that field.
            If txt_demoID.Text = "" Or serveraddress.Text = "" Or username.Text = "" Or password.Text = "" Then
                MsgBox("Please fill in all fields")
            Else

                Dim Valid As Boolean
                Valid = ValidateEmail()
                If Valid = False Then
                    MsgBox("Email is invalid")
                    txt_wordpress.PasswordChar = ""
                    txt_wordpress.Focus()
                Else

                    Me.Opacity = 1

                    'show the cute pleasewait panel
                    form_pleasewait.Show()
                    Me.Refresh()

                    'verify that the ftp works
                    Dim verifyfile As String = "C:\stampinup\ftpverify.dat"
                    Dim verifyhost As String = serveraddress.Text
                    Dim verifyuser As String = username.Text
                    Dim verifypass As String = password.Text

                    My.Computer.FileSystem.WriteAllText("C:\stampinup\ftpverify.dat", "ftpverify", False)

                    Try
                        My.Computer.Network.UploadFile(verifyfile, verifyhost & "ftpverify.dat", verifyuser, verifypass)
                    Catch ex As Exception
                        form_pleasewait.Hide()
                        Me.Refresh()
                        MsgBox("An internet connection is required to continue")
                        failed = True
                    End Try

                    If Not failed Then
                        ' Unlike offline mode, a working FTP login also unlocks the upload button.
                        btn_uploadother.Visible = True
                        btn_grabproducts.Visible = True
                        btn_searchmain.Visible = True
                        btn_feedback.Visible = True
                        btn_findonwebpage.Visible = True

                        ' The product tab opens before the licence list is downloaded. The licence
                        ' check below can still close the form afterwards.
                        btn_grabproducts.PerformClick()

                        'verify with server.
                        Try
                            ' Here a failed licence download is reported as bad login details
                            ' rather than as a lost connection.
                            My.Computer.Network.DownloadFile("http://licensing.example/times.txt", "C:\stampinup\times.txt")
                        Catch ex As Exception
                            form_pleasewait.Hide()
                            Me.Refresh()
                            MsgBox("Your login information is incorrect.  You must correct it.")
                            failed = True
                        End Try
                    End If

                    If Not failed Then
                        Dim DateValue As Date = Now
                        Dim myDate = DateValue.ToString("MM\/dd\/yyyy")

                        ' Same parsing and expiry rules as the offline loop.
                        FileOpen(1, "C:\stampinup\times.txt", OpenMode.Input)

                        Do While Not EOF(1)
                            times = LineInput(1)
                            demon = Microsoft.VisualBasic.Left(times, 7)
                            expiry = Microsoft.VisualBasic.Right(times, 8)
                            If demon = txt_demoID.Text Then
                                purchased = "true"

                                If expiry < todaynum Then
                                    purchase.ShowDialog()
                                    Me.Close()
                                Else
                                    Label27.Text = "Expires:  " & CInt(expiry)
                                End If
                            End If
                        Loop
                        FileClose(1)

                        My.Computer.FileSystem.DeleteFile("C:\stampinup\times.txt")
                        ' Here the purchase form is shown without waiting, and this form closes
                        ' straight away.
                        If purchased <> "true" Then
                            purchase.Show()
                            Me.Close()
                        End If

                        form_pleasewait.Hide()

                        btn_grabproducts.PerformClick()
                        Exit Sub
                    End If

                End If
            End If
        End If

        ' Reached by every path that did not exit early: missing fields, a bad email, a failed
        ' upload or download, or a rejected ID. The feedback button stays visible.
        btn_grabproducts.Visible = False
        btn_findonwebpage.Visible = False
        btn_searchmain.Visible = False
        btn_uploadother.Visible = False

        Me.Opacity = 1
    End Sub

    ''' <summary>
    ''' Returns the square of its argument; for example, 3 gives 9.
    ''' </summary>
    Function verifylicense(ByVal x As Decimal) As Decimal
        Return x * x
    End Function

    Private Sub hint_unhighlight(sender As System.Object, e As System.EventArgs) Handles btn_unhighlight.MouseHover
        tab_prodlinks.Text = "Select / Deselect highlighted items."
        helponbuttons.Text = "Select / Deselect highlighted items."
    End Sub

    ''' <summary>
    ''' Resets the product tab caption and clears the helponbuttons line whenever the pointer leaves
    ''' one of the listed login or product buttons.
    ''' </summary>
    Private Sub hint_tabprodnums(sender As System.Object, e As System.EventArgs) Handles btn_loaddata.MouseLeave, btn_savedata.MouseLeave, btn_deletedata.MouseLeave, btn_cancelchanges.MouseLeave, btn_continue.MouseLeave, btn_productadd.MouseLeave, btn_resetlist.MouseLeave, btn_unhighlight.MouseLeave, btn_createimagelinks.MouseLeave
        tab_prodlinks.Text = "Create links by entering product numbers."
        helponbuttons.Text = ""
    End Sub

    Private Sub hint_resetlist(sender As System.Object, e As System.EventArgs) Handles btn_resetlist.MouseHover
        tab_prodlinks.Text = "Remove ALL items from the list."
        helponbuttons.Text = "Remove ALL items from the list."
    End Sub

    Private Sub hint_productadd(sender As System.Object, e As System.EventArgs) Handles btn_productadd.MouseHover
        tab_prodlinks.Text = "Add the product to the list."
    End Sub

    Private Sub hint_captureproducts(sender As System.Object, e As System.EventArgs) Handles web_captureproducts.MouseHover
        tab_weblinks.Text = "Attempt to capture all products on the displayed page."
    End Sub

    Private Sub hint_captureweb(sender As System.Object, e As System.EventArgs) Handles web_captureproducts.MouseLeave
        tab_weblinks.Text = "Find products on a webpage and create links"
    End Sub

    ''' <summary>
    ''' Script errors are suppressed before any check, so every call sets this even when it
    ''' navigates nowhere. Empty input and about:blank return without navigating.
    ''' </summary>
    Private Sub Navigate(ByVal address As String)
        web_browser.ScriptErrorsSuppressed = True

        If String.IsNullOrEmpty(address) Then Return
        If address.Equals("about:blank") Then Return
        If Not address.StartsWith("http://") And _
           Not address.StartsWith("https://") Then
            address = "http://" + address
            txt_url.Text = address
        End If
        Try
            ' An address that still cannot form a Uri is dropped without any message.
            web_browser.Navigate(New Uri(address))
        Catch ex As System.UriFormatException
            Return
        End Try
    End Sub

    ''' <summary>
    ''' Also runs each time the web tab is entered, so entering the tab reloads whatever is in the
    ''' URL box.
    ''' </summary>
    Private Sub btn_url_Click(sender As System.Object, e As System.EventArgs) Handles btn_url.Click, tab_weblinks.Enter
        web_browser.Visible = True
        Navigate(txt_url.Text)
    End Sub

    ''' <summary>
    ''' Clicking the tab page itself goes back to the shop start page for the current demo ID.
    ''' </summary>
    Private Sub tab_weblinks_Click(sender As System.Object, e As System.EventArgs) Handles tab_weblinks.Click
        web_browser.Visible = True
        Navigate("http://www.stampinup.com/ECWeb/default.aspx?&dbwsdemoid=" & txt_demoID.Text)
    End Sub

    ''' <summary>
    ''' link2 is the product detail page for the typed number and the current demo ID. It is passed
    ''' on together with the raw number and the "single add" command.
    ''' </summary>
    Private Sub btn_productadd_Click(sender As System.Object, e As System.EventArgs) Handles btn_productadd.Click
        Dim link2 As String = "http://www.stampinup.com/ECWeb/ProductDetails.aspx?productID=" & txt_prodnum.Text & "&dbwsdemoid=" & txt_demoID.Text
        Dim command As String = "single add"
        Dim originallength As Integer = 0

        msg_proderror.Text = ""

        ' The code needs exactly six characters whose numeric value is at least 100000. For
        ' example, "012345" has six characters but Val gives 12345, so it is rejected. "12a456"
        ' gives 12, so it is rejected too.
        If Len(txt_prodnum.Text) <> 6 Then
            msg_proderror.Text = "A Stampin'Up! product code is 6 numbers."
        ElseIf Val(txt_prodnum.Text) < 100000 Then
            msg_proderror.Text = "The product code consists of 6 numbers"
        Else
            add_multiproduct(link2, txt_prodnum.Text, command)
            ' The count is taken after the add, so any shrink after de-duplication means the new
            ' entry was already listed.
            originallength = list_products.Items.Count

            ' The array is sized to the current count, which is at least the added item's entry;
            ' it receives a copy of the items before the list is rebuilt.
            Dim List(list_products.Items.Count - 1) As String
            list_products.Items.CopyTo(List, 0)
            ' Equal strings are collapsed. The list is then cleared and refilled from the distinct
            ' set.
            Dim query = (From n In List Select n).Distinct()
            list_products.Items.Clear()
            list_products.Items.AddRange(query.ToArray)

            If originallength > list_products.Items.Count Then
                msg_proderror.Text = "Duplicate item.  Automatically removed for you."
            End If

            txt_prodnum.Text = ""
            txt_prodnum.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Only the item at SelectedIndex is removed, which is the lowest selected index even when
    ''' several items are selected.
    ''' </summary>
    Private Sub btn_deleteproduct_Click(sender As System.Object, e As System.EventArgs) Handles btn_deleteproduct.Click
        Dim delitem As Integer
        If list_products.SelectedItems.Count > 0 Then
            delitem = list_products.SelectedIndex
            list_products.Items.RemoveAt(delitem)
            list_products.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Clears every selection one index at a time; an empty list skips the loop.
    ''' </summary>
    Private Sub btn_unhighlight_Click(sender As System.Object, e As System.EventArgs) Handles btn_unhighlight.Click
        For x As Integer = 0 To list_products.Items.Count - 1
            list_products.SetSelected(x, False)
        Next
        list_products.Focus()
    End Sub

    Private Sub btn_resetlist_Click(sender As System.Object, e As System.EventArgs) Handles btn_resetlist.Click
        'clears the box
        list_products.Items.Clear()
        list_products.Text = ""
        list_products.Focus()
    End Sub

    ''' <summary>
    ''' The password box's state decides the direction for all five fields, so they always end up
    ''' masked or unmasked together.
    ''' </summary>
    Private Sub btn_showcredentials_Click(sender As System.Object, e As System.EventArgs) Handles btn_showcredentials.Click
        'show the credentials in the login tab

        If password.PasswordChar = "*" Then
            ' Assigning an empty string to a Char gives the null character, which turns masking
            ' off.
            password.PasswordChar = ""
            username.PasswordChar = ""
            serveraddress.PasswordChar = ""
            txt_demoID.PasswordChar = ""
            txt_wordpress.PasswordChar = ""
        Else
            password.PasswordChar = "*"
            username.PasswordChar = "*"
            serveraddress.PasswordChar = "*"
            txt_demoID.PasswordChar = "*"
            txt_wordpress.PasswordChar = "*"
        End If

    End Sub

    ''' <summary>
    ''' Offline mode stores only the demo ID in plain text. FTP mode stores all five login fields
    ''' encrypted with a password that the user chooses.
    ''' </summary>
    Private Sub btn_savedata_Click(sender As System.Object, e As System.EventArgs) Handles btn_savedata.Click

        'this button is common to both version

        'simplified code for the offline version
        If mode.Text = "offline" Then
            If My.Computer.FileSystem.FileExists("C:\stampinup\demoid.dat") = True Then
                My.Computer.FileSystem.DeleteFile("C:\stampinup\demoid.dat")
            End If

            ' The old file was deleted just before, so appending leaves only the current ID in the
            ' file.
            My.Computer.FileSystem.WriteAllText("C:\stampinup\demoid.dat", txt_demoID.Text, True)
            MsgBox("Login information successfully saved")
            Exit Sub
        Else
            Dim masterpass As String = InputBox("Password protect your information.   For security purposes, it cannot be recovered if forgotten.")

            'verify params
            If masterpass = "" Then
                MsgBox("You must enter a password")
                Exit Sub
            End If

            If Len(masterpass) < 6 Then
                MsgBox("The password must be at least 6 characters long.")
                Exit Sub
            End If

            'does a weird formatting thing, so it is easier to just delete the file
            'epicfail when trying to open an ecrypted file for add, and there is an "F" in your password
            If My.Computer.FileSystem.FileExists("C:\stampinup\infobackup.dat") = True Then
                My.Computer.FileSystem.DeleteFile("C:\stampinup\infobackup.dat")
            End If

            ' Only one backup generation is kept. The older backup was deleted just above, and the
            ' current file is then moved into its place.
            If My.Computer.FileSystem.FileExists("C:\stampinup\info.dat") = True Then
                My.Computer.FileSystem.MoveFile("C:\stampinup\info.dat", "C:\stampinup\infobackup.dat")
                MsgBox("Your existing login data has been backed up.")
            End If

            'concatenate params
            Dim encr As New Simple3Des(masterpass)
            ' Fields are joined with "|" in the order that btn_loaddata splits them. A "|" inside
            ' any field would shift every later field on load.
            Dim initialtext = txt_demoID.Text & "|" & serveraddress.Text & "|" & username.Text & "|" & password.Text & "|" & txt_wordpress.Text

            'encrypt the data
            Dim encrypteddata As String = encr.EncryptData(initialtext)

            'open file and append
            My.Computer.FileSystem.WriteAllText("C:\stampinup\info.dat", encrypteddata, True)
            MsgBox("Login information successfully saved")
        End If

    End Sub

    Private Sub btn_loaddata_Click(sender As System.Object, e As System.EventArgs) Handles btn_loaddata.Click

        If mode.Text = "FTP" Then
            If My.Computer.FileSystem.FileExists("C:\stampinup\info.dat") = True Then

                Dim encrypteddata As String = My.Computer.FileSystem.ReadAllText("C:\stampinup\info.dat")
                ' ask passord
                security.ShowDialog(Me)

                ' The password is read from the security dialog after it closes. The dummy box
                ' signals a cancel from that dialog.
                Dim masterpass As String = security.unlock.Text

                'start decryption
                'declare decryption algorithm
                Dim encr As New Simple3Des(masterpass)
                'decrypt the data
                If dummy.Text = "cancel" Then
                    form_pleasewait.Hide()
                    Exit Sub
                End If

                ' An empty password stops here before any decryption is tried.
                If masterpass = "" Then
                    MsgBox("You must enter the password used to save the file")
                    form_pleasewait.Hide()
                    Exit Sub
                End If

                Try


                    ' A wrong password surfaces as a CryptographicException from decryption. The
                    ' split must then yield at least five parts, mapped in the order saved by
                    ' btn_savedata.
                    Dim decrypteddata As String = encr.DecryptData(encrypteddata)
                    'list the values from the .dat file
                    Dim credentials() As String = Split(decrypteddata, "|")
                    'reassign the values
                    txt_demoID.Text = credentials(0)
                    serveraddress.Text = credentials(1)
                    username.Text = credentials(2)
                    password.Text = credentials(3)
                    txt_wordpress.Text = credentials(4)

                Catch ex As System.Security.Cryptography.CryptographicException
                    MsgBox("Whoops, that is wrong." & vbCrLf & vbCrLf & "Please try again.", MsgBoxStyle.Critical, "Incorrect Password")
                    form_pleasewait.Hide()
                    Exit Sub
                End Try

            Else

                MsgBox("No data found to load :(")

            End If

            'load prefs
            If My.Computer.FileSystem.FileExists("C:\stampinup\prefs.dat") = True Then
                ' Only the first four lines are read, in a fixed order. The last seven characters
                ' of each colour line must form an HTML colour such as "#0000ff". The last six
                ' characters of each link line are compared with "newtab".
                Dim currentpreffilename As String = "C:\stampinup\prefs.dat"
                Dim myPrefFile As System.IO.StreamReader
                myPrefFile = My.Computer.FileSystem.OpenTextFileReader(currentpreffilename)


                'first color
                color_textlink.BackColor = System.Drawing.ColorTranslator.FromHtml(Microsoft.VisualBasic.Right(myPrefFile.ReadLine(), 7))
                'second color
                color_visited.BackColor = System.Drawing.ColorTranslator.FromHtml(Microsoft.VisualBasic.Right(myPrefFile.ReadLine(), 7))

                'new tabs for links
                If Microsoft.VisualBasic.Right(myPrefFile.ReadLine(), 6) = "newtab" Then
                    chk_textnewtab.Checked = True
                Else
                    chk_textsametab.Checked = True
                End If
                ' The fourth line chooses how image links open, in the same way as the third line
                ' does for text links.
                If Microsoft.VisualBasic.Right(myPrefFile.ReadLine(), 6) = "newtab" Then
                    chk_imagenewtab.Checked = True
                Else
                    chk_imagesametab.Checked = True
                End If

                myPrefFile.Close()
            Else
                'pref file doesnt exist, create a default one
                Dim currentpreffilename As String = "C:\stampinup\prefs.dat"
                ' Writes the default settings. Its first four lines match the layout the reader
                ' above expects, so the next load can parse them.
                Dim myPrefFile As System.IO.StreamWriter
                myPrefFile = My.Computer.FileSystem.OpenTextFileWriter(currentpreffilename, append:=False)

                myPrefFile.WriteLine("color1=#0000ff")
                myPrefFile.WriteLine("color2=#5f9ea0")
                myPrefFile.WriteLine("opentablinkin=newtab")
                myPrefFile.WriteLine("openimagelinkin=newtab")
                myPrefFile.WriteLine("includeprice=yes")
                myPrefFile.WriteLine("includesalesprice = yes")
                myPrefFile.WriteLine("showsavings = no")
                myPrefFile.WriteLine("showsavingspercent = no")
                myPrefFile.WriteLine("linktext = bold")
                myPrefFile.WriteLine("linkfont=default")
                myPrefFile.WriteLine("linkfontsize=12")
                myPrefFile.Close()
            End If

            ' Runs the login check with the loaded fields. This happens even when no credential
            ' file was found, in which case the current field values are used.
            btn_continue.PerformClick()

        Else
            ' Any mode other than "FTP" only restores the plain-text demo ID and unmasks it. It
            ' exits before the wait panel is hidden.
            If My.Computer.FileSystem.FileExists("C:\stampinup\demoid.dat") = True Then

                Dim demoID As String = My.Computer.FileSystem.ReadAllText("C:\stampinup\demoid.dat")
                txt_demoID.Text = demoID
                txt_demoID.PasswordChar = ""
                Exit Sub

            End If

        End If
        form_pleasewait.Hide()

    End Sub

    ''' <summary>
    ''' Removes the encrypted credential file and its one backup. The files demoid.dat and prefs.dat
    ''' stay.
    ''' </summary>
    Private Sub btn_deletedata_Click(sender As System.Object, e As System.EventArgs) Handles btn_deletedata.Click
        If My.Computer.FileSystem.FileExists("C:\stampinup\info.dat") = True Then
            My.Computer.FileSystem.DeleteFile("C:\stampinup\info.dat")
        End If
        If My.Computer.FileSystem.FileExists("C:\stampinup\infobackup.dat") = True Then
            My.Computer.FileSystem.DeleteFile("C:\stampinup\infobackup.dat")
        End If

        MsgBox("Login information successfully deleted")

    End Sub

    ''' <summary>
    ''' Clears the five login fields only; saved files are not touched.
    ''' </summary>
    Private Sub btn_cancelchanges_Click(sender As System.Object, e As System.EventArgs) Handles btn_cancelchanges.Click
        txt_demoID.Text = ""
        serveraddress.Text = ""
        username.Text = ""
        password.Text = ""
        txt_wordpress.Text = ""
    End Sub


#Region "FTPckeck"

    ''' <summary>
    ''' Asks the server for the file's size and treats a normal answer as proof that the file
    ''' exists. WebRequest.Create returns an FtpWebRequest only for an ftp URI, so the cast needs
    ''' such an address.
    ''' </summary>
    Public Function CheckIfFtpFileExists(ByVal fileUri As String) As Boolean
        Dim request As FtpWebRequest = DirectCast(WebRequest.Create(fileUri), FtpWebRequest)
        request.Credentials = New NetworkCredential("username", "password")
        request.Method = WebRequestMethods.Ftp.GetFileSize
        Try
            Dim response As FtpWebResponse = DirectCast(request.GetResponse(), FtpWebResponse)
            response.Close()
        Catch ex As WebException
            Dim response As FtpWebResponse = DirectCast(ex.Response, FtpWebResponse)
            ' A 550 "file unavailable" reply is the one case read as a missing file.
            If response IsNot Nothing AndAlso FtpStatusCode.ActionNotTakenFileUnavailable = response.StatusCode Then
                Return False
            End If
            ' Any other failure (no answer, a refused login) tells nothing of the file.
            Throw
        End Try
        ' Reached only when the size request succeeded.
        Return True
    End Function


#End Region

End Class

Imports System.IO
Imports System.Net.Mail
Imports System.Text.RegularExpressions
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fetches each product number from scanstart to scanend, both included, by handing its product
    ''' page address to add_multiproduct. It then writes each entry of list_products, one per line,
    ''' to a file named after the two numbers. The loop runs on the UI thread, so the form is
    ''' repainted after each number to show progress.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Dim MainURL As String
        MainURL = "http://www.stampinup.com/ECWeb/ProductDetails.aspx?productID=" + txt_prodnum.Text + "&dbwsdemoid=" + txt_demoID.Text
        Dim counter As Integer = 0

        Dim mult_prod As String = "single add"
        Dim fname As String
        Dim multsaver As StreamWriter

        Dim scan_start As Integer = 0
        Dim scan_end As Integer = 0
        fname = ""



        ' Both bounds must parse as whole numbers; otherwise the message is shown and nothing is
        ' fetched or written. A start above the end still passes this check: with 105 to 100 the
        ' loop runs zero times, yet the list is still written to a file.
        If Not Integer.TryParse(Me.scanstart.Text, scan_start) OrElse Not Integer.TryParse(Me.scanend.Text, scan_end) Then
            msg_proderror.Text = "Enter the first and the last product code of the scan."
            Exit Sub
        End If




        For counter = scan_start To scan_end
            MainURL = "http://www.stampinup.com/ECWeb/ProductDetails.aspx?productID=" + CStr(counter) + "&dbwsdemoid=" + txt_demoID.Text
            add_multiproduct(MainURL, CStr(counter), mult_prod)
            txt_prodnum.Text = ""
            txt_prodnum.Focus()
            special_counter.Text = counter
            Me.Refresh()
            msg_proderror.Text = ""


        Next
        ' Str gives a positive number a leading space for the sign, so a scan of 100 to 105 writes
        ' to "C:\stampinup\ 100 105", a file with no extension.
        fname = "C:\stampinup\" + Str(scan_start) + Str(scan_end)
        ' False means an earlier file of the same name is overwritten, not appended to.
        multsaver = My.Computer.FileSystem.OpenTextFileWriter(fname, False)
        For counter = 0 To list_products.Items.Count - 1
            multsaver.WriteLine(list_products.Items(counter))
        Next counter
        multsaver.Close()
        ' The bounds are cleared only after the file is closed, so a write that throws leaves them
        ' in place.
        scanend.Text = ""
        scanstart.Text = ""
    End Sub

    ''' <summary>
    ''' Empties the previous term and results before showing the search window, so it opens blank
    ''' with the cursor in the term box; btn_searchmain repeats the same steps.
    ''' </summary>
    Private Sub btn_search_Click(sender As Object, e As EventArgs) Handles btn_search.Click
        search.searchterm.Text = ""
        search.searchresults.Items.Clear()
        search.Show()
        search.searchterm.Focus()
    End Sub

    Private Sub btn_searchmain_Click(sender As Object, e As EventArgs) Handles btn_searchmain.Click
        search.searchterm.Text = ""
        search.searchresults.Items.Clear()
        search.Show()
        search.searchterm.Focus()
    End Sub


    ''' <summary>
    ''' Hovering either the hint label itself or Button2 shows the remove hint. Button3 has its own
    ''' hover text, and leaving either button empties the label.
    ''' </summary>
    Private Sub uploadhelp_MouseHover(sender As Object, e As EventArgs) Handles uploadhelp.MouseHover, Button2.MouseHover
        uploadhelp.Text = "Remove selected item"
    End Sub

    Private Sub uploadhelp_mouseleave(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.MouseLeave, Button3.MouseLeave
        uploadhelp.Text = ""
    End Sub
    Private Sub uploadhlp(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.MouseHover
        uploadhelp.Text = "Clear list"
    End Sub

    Private Sub filesgohelp(ByVal sender As Object, ByVal e As EventArgs) Handles Label23.MouseHover
        Dim revftp As String = ""
        revftp = serveraddress.Text.Replace("ftp://", "www.")
        wheredidfilesgo.Text = "The files get uploaded to:  " + vbCrLf + _
            revftp + vbCrLf + _
            vbCrLf + "For a video tutorial on how to use these files in Wordpress," + _
        vbCrLf + "please visit vendor-site.example and navigate to Tutorials."


    End Sub

    Private Sub tab_upload_Click(sender As Object, e As EventArgs) Handles tab_upload.Click
    End Sub

    Private Sub btn_feedback_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_feedback.Click
        feedback.Show()
    End Sub

    ''' <summary>
    ''' Lets the user pick a JPG or PNG as the left panel's background and, on request, keeps a copy
    ''' as userbackground.dat.
    ''' </summary>
    Private Sub backgrndchange_Click(ByVal sender As Object, ByVal e As EventArgs) Handles backgrndchange.Click
        Dim picdialog As OpenFileDialog
        Dim picfile As String = ""
        ' Any error from here on, not only an unreadable picture, jumps to L0 and is reported as
        ' an invalid image. Image.FromFile throws for a file that is not a supported image.
        On Error GoTo L0
        picdialog = New OpenFileDialog()
        picdialog.Title = "Select image."
        picdialog.InitialDirectory = "C:\stampinup"
        picdialog.Filter = "JPG (*.jpg)|*.jpg|PNG (*.png)|*.png"
        picdialog.FilterIndex = 1
        picdialog.RestoreDirectory = True
        ' Cancelling the dialog leaves the current background untouched.
        If picdialog.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If
        picfile = picdialog.FileName
        SplitContainer1.Panel1.BackgroundImage = Image.FromFile(picfile)
        ' Lets the panel repaint with the new picture before the modal question appears over it.
        Application.DoEvents()
        If MsgBox("Do you wish to save this for the next time?", MsgBoxStyle.YesNo, "Save?") = MsgBoxResult.Yes Then
            ' CopyFile without an overwrite flag throws if the target exists, so an earlier saved
            ' background is deleted first. The bytes are copied unchanged, whatever the picture's
            ' format, under the .dat name.
            If My.Computer.FileSystem.FileExists("c:\stampinup\userbackground.dat") Then
                My.Computer.FileSystem.DeleteFile("c:\stampinup\userbackground.dat")
            End If
            My.Computer.FileSystem.CopyFile(picfile, "c:\stampinup\userbackground.dat")
        End If
        ' Without this exit, a successful run would fall through into L0 and show the error.
        Exit Sub
L0:
        MsgBox("This is not a valid image.")
    End Sub


    Private Sub SplitContainer1_Panel1_Paint(sender As Object, e As PaintEventArgs) Handles SplitContainer1.Paint

    End Sub

    Private Sub changehelp(ByVal sender As Object, ByVal e As EventArgs) Handles backgrndchange.MouseHover
        Label24.Text = "Best size is 300x700"
    End Sub
    Private Sub changehelpx(ByVal sender As Object, ByVal e As EventArgs) Handles backgrndchange.MouseLeave
        Label24.Text = ""
    End Sub
    Private Function ValidateEmail() As Boolean
        ' Before the @ it takes letters, digits, underscore, hyphen and dot. After it comes either
        ' a bracket followed by three dotted number groups, or one or more dot-ended labels. It
        ' ends with two to four letters or one to three digits.
        Dim RegexObj As New Regex( _
         "([a-zA-Z0-9_\-\" + "." + "]+)@((\" + "[" + "[0-9]{1,3}" + "\" + "." + "[0-9]{1,3}" + "\" + "." + "[0-9]{1,3}" + "\" + "." + ")|(([a-zA-Z0-9\-]+" + _
         "\" + "." + ")+))([a-zA-Z]{2,4}|[0-9]{1,3})", _
        RegexOptions.IgnoreCase _
        Or RegexOptions.Compiled _
        Or RegexOptions.IgnorePatternWhitespace _
        Or RegexOptions.CultureInvariant)
        Dim matched As Boolean = RegexObj.IsMatch(txt_wordpress.Text)
        Dim RtValue As Boolean
        If matched = True Then
            If txt_wordpress.Text.Equals(RegexObj.Match(txt_wordpress.Text).ToString) = False Then
                MessageBox.Show("Invalid Email Address!") : RtValue = False
            Else
                RtValue = True
            End If
        Else
            RtValue = False
            txt_wordpress.Focus()
        End If
        Return RtValue
    End Function


    ''' <summary>
    ''' After clear_tabs, the web links tab is inserted at index 0 so it comes first, and Navigate
    ''' loads the store home page for the entered demonstrator ID.
    ''' </summary>
    Private Sub btn_findonwebpage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_findonwebpage.Click


        clear_tabs()
        mainpage.TabPages.Insert(0, tab_weblinks)


        web_browser.Visible = True
        Navigate("http://www.stampinup.com/ECWeb/default.aspx?&dbwsdemoid=" & txt_demoID.Text)



        txt_url.Focus()

    End Sub


    Private Sub txt_url_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txt_url.TextChanged

    End Sub

    Private Sub txt_prodnum_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txt_prodnum.TextChanged

    End Sub


    ''' <summary>
    ''' Enter in the address box acts as a click on btn_url; SuppressKeyPress keeps the key from
    ''' also reaching the text box.
    ''' </summary>
    Private Sub webenter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_url.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            btn_url.PerformClick()
        End If

    End Sub

    Private Sub btn_urlreset_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_urlreset.Click
        txt_url.Text = ""
        txt_url.Focus()

    End Sub

    ''' <summary>
    ''' Switches to FTP mode: the mode choice disappears, the credential fields and txt_wordpress
    ''' appear, and mode.Text becomes "FTP". The catalog file is then refreshed from the vendor
    ''' site.
    ''' </summary>
    Private Sub btn_online_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_online.Click
        btn_offline.Visible = False
        btn_online.Visible = False
        Label25.Visible = False
        Label26.Visible = False
        modebox.Visible = False

        Label2.Visible = True
        Label3.Visible = True
        Label4.Visible = True
        Label5.Visible = True
        btn_showcredentials.Visible = True
        btn_cancelchanges.Visible = True
        btn_deletedata.Visible = True
        serveraddress.Visible = True
        username.Visible = True
        password.Visible = True
        txt_wordpress.Visible = True
        Me.Text = "StampGrab 3.5 - FTP Mode"
        mode.Text = "FTP"

        ' CopyFile and DownloadFile, called without an overwrite flag, throw when the target
        ' exists, so the order matters. The stale backup is removed, the current catalog is copied
        ' to the backup and deleted, and only then is the new one downloaded. The backup is kept
        ' after success.
        If My.Computer.FileSystem.FileExists("C:\stampinup\siucatalog.dat.bak") Then
            My.Computer.FileSystem.DeleteFile("C:\stampinup\siucatalog.dat.bak")
        End If
        If My.Computer.FileSystem.FileExists("C:\stampinup\siucatalog.dat") Then
            My.Computer.FileSystem.CopyFile("C:\stampinup\siucatalog.dat", "C:\stampinup\siucatalog.dat.bak")
            My.Computer.FileSystem.DeleteFile("C:\stampinup\siucatalog.dat")
        End If
        Try
            My.Computer.Network.DownloadFile("http://vendor-site.example/siucatalog.dat", "C:\stampinup\siucatalog.dat")
        Catch ex As Exception
            ' A failed download copies the backup back, so the previous catalog stays in use; if
            ' there was none, no catalog file exists afterwards. The form stays in FTP mode either
            ' way.
            form_pleasewait.Hide()
            Me.Refresh()
            MsgBox("Your catalog could not be updated.  An internet connection is required to continue")

            If My.Computer.FileSystem.FileExists("C:\stampinup\siucatalog.dat.bak") Then
                My.Computer.FileSystem.CopyFile("C:\stampinup\siucatalog.dat.bak", "C:\stampinup\siucatalog.dat")
            End If
        End Try




    End Sub

    ''' <summary>
    ''' Offline counterpart of btn_online. It hides the credential controls and the mode choice,
    ''' sets mode.Text to "offline", and refreshes the catalog with the same backup, download and
    ''' restore steps.
    ''' </summary>
    Private Sub btn_offline_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_offline.Click


        btn_offline.Visible = False
        btn_online.Visible = False

        btn_cancelchanges.Visible = False
        btn_deletedata.Visible = False
        Label25.Visible = False
        Label26.Visible = False
        modebox.Visible = False

        Label2.Visible = False
        Label3.Visible = False
        Label4.Visible = False
        Label5.Visible = False
        btn_showcredentials.Visible = False
        serveraddress.Visible = False
        username.Visible = False
        password.Visible = False
        txt_wordpress.Visible = False
        txt_demoID.PasswordChar = ""

        Me.Text = "StampGrab 3.5 - No FTP Mode"
        mode.Text = "offline"

        If My.Computer.FileSystem.FileExists("C:\stampinup\siucatalog.dat.bak") Then
            My.Computer.FileSystem.DeleteFile("C:\stampinup\siucatalog.dat.bak")
        End If
        If My.Computer.FileSystem.FileExists("C:\stampinup\siucatalog.dat") Then
            My.Computer.FileSystem.CopyFile("C:\stampinup\siucatalog.dat", "C:\stampinup\siucatalog.dat.bak")
            My.Computer.FileSystem.DeleteFile("C:\stampinup\siucatalog.dat")
        End If
        Try
            My.Computer.Network.DownloadFile("http://vendor-site.example/siucatalog.dat", "C:\stampinup\siucatalog.dat")
        Catch ex As Exception
            form_pleasewait.Hide()
            Me.Refresh()
            MsgBox("Your catalog could not be updated.  An internet connection is required to continue")

            If My.Computer.FileSystem.FileExists("C:\stampinup\siucatalog.dat.bak") Then
                My.Computer.FileSystem.CopyFile("C:\stampinup\siucatalog.dat.bak", "C:\stampinup\siucatalog.dat")
            End If
        End Try


    End Sub

    Private Sub Button9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button9.Click
        Dim index As Integer
        ' Moves the selected item up one place; nothing happens with no selection or with the
        ' first item selected. For example, with A, B, C and C selected, index is 1. Inserting
        ' gives A, C, B, C, removing at 3 gives A, C, B, and index 1 is selected.
        If Me.list_products.SelectedIndex = -1 Then
        ElseIf Me.list_products.SelectedIndex > 0 Then
            index = Me.list_products.SelectedIndex - 1
            Me.list_products.Items.Insert(index, list_products.SelectedItem)
            ' The moved item stands two below its copy; Mono's list does not shift the selection.
            Me.list_products.Items.RemoveAt(index + 2)
            Me.list_products.SelectedIndex = index
        End If
    End Sub

    Private Sub Button11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button11.Click
        Dim index As Integer
        ' Moves the selected item down one place, except with no selection or the last item
        ' selected. An insert after the selection leaves SelectedIndex on the original. For
        ' example, with A, B, C and B selected, index 3 equals the count, so the copy is appended:
        ' A, B, C, B. Removing at 1 gives A, C, B, and index 2 is selected.
        If Me.list_products.SelectedIndex = -1 Then
        ElseIf Me.list_products.SelectedIndex < Me.list_products.Items.Count - 1 Then
            index = Me.list_products.SelectedIndex + 2
            Me.list_products.Items.Insert(index, Me.list_products.SelectedItem)
            Me.list_products.Items.RemoveAt(list_products.SelectedIndex)
            Me.list_products.SelectedIndex = index - 1
        End If
    End Sub
End Class

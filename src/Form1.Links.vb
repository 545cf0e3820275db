' Builds blog-ready HTML from a product list and sends files to an FTP server, all as event
' handlers on the main form. Product codes are typed into txt_prodnum or harvested as six-digit
' numbers from the page in the embedded browser, and each harvested code is passed through the
' add-product button in turn. The link builders split each list_products entry on colons, using
' field 0 as the code, field 1 as the regular price, field 3 as the sale price and field 4 as the
' name. Each builder turns every entry into an anchor, caption block or floated div, shows the
' pieces in the preview form and puts the joined text on the clipboard. The upload handlers share
' the serveraddress, username and password boxes and the C:\stampinup folder, and the online
' image-table path saves product images there before sending them to that server.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub web_captureproducts_Click(sender As Object, e As EventArgs) Handles web_captureproducts.Click
        ' The progress form is shown and given focus, and the form is refreshed, so the message
        ' paints before the file scan below blocks the UI thread.
        form_progress.txt_progress.Text = "Finding products on this page ..."
        form_progress.Show()
        form_progress.lbl_dummy.Focus()
        Refresh()

        Dim tmpfile As String = "C:\stampinup\web.dat"
        If My.Computer.FileSystem.FileExists(tmpfile) Then
            My.Computer.FileSystem.DeleteFile(tmpfile)       'this file deletion is required to clear some of the existing html files and to extract strictly the data we need.
        End If
        ' The browser's current HTML is copied to disk so it can be read line by line with the
        ' legacy file functions below.
        My.Computer.FileSystem.WriteAllText(tmpfile, web_browser.DocumentText, False)
        'code to grab the products from the webpage
        Dim thisline As String = ""
        ' File number 1 is a fixed handle, so FileClose(1) below must run before anything else
        ' opens handle 1.
        FileOpen(1, tmpfile, OpenMode.Input)      'this code reads the web page
        ' The pattern takes any run of six digits anywhere in a line, including digits inside
        ' markup, and matches do not overlap. For example, "1234567" yields only "123456".
        Dim searchnum As String = "\d{6}"
        While Not EOF(1)
            thisline = LineInput(1)
            Dim punum As New System.Text.RegularExpressions.Regex(searchnum)
            Dim itsamatch As System.Text.RegularExpressions.Match = punum.Match(thisline)
            ' Repeated codes added by this loop, including a first match added twice, are
            ' collapsed by the Distinct pass further down.
            If itsamatch.Success = True Then
                ' The match is always exactly six characters, so Right(..., 6) returns it
                ' unchanged.
                trolling.trolllist.Items.Add(Microsoft.VisualBasic.Right(itsamatch.ToString(), 6))
                While itsamatch.Success
                    trolling.trolllist.Items.Add(Microsoft.VisualBasic.Right(itsamatch.ToString(), 6))
                    itsamatch = itsamatch.NextMatch()
                End While
            End If
        End While
        FileClose(1)
        form_progress.Close()

        ' With no matches nothing else happens, so the main form stays visible and the tabs are
        ' left as they were.
        If trolling.trolllist.Items.Count >= 1 Then
            ' A VB array bound of Count - 1 gives exactly Count slots, which is what CopyTo needs.
            Dim tmp(trolling.trolllist.Items.Count - 1) As String
            trolling.trolllist.Items.CopyTo(tmp, 0)
            ' Removes duplicate codes so each one is looked up only once.
            Dim unique = (From x In tmp Select x).Distinct()
            trolling.trolllist.Items.Clear()
            trolling.trolllist.Items.AddRange(unique.ToArray)
            Dim thecode As String = ""

            trolling.msg_troll.Text = "Now checking items"
            Me.Hide()
            trolling.Show()

            ' Lets the newly shown trolling form paint before the lookup loop starts.
            Application.DoEvents()
            ' The upper bound is evaluated once when the loop starts, so it uses the de-duplicated
            ' count.
            For i As Integer = 0 To trolling.trolllist.Items.Count - 1
                If trolling.trolllist.Items.Count > 0 Then
                    thecode = Microsoft.VisualBasic.Left(trolling.trolllist.Items.Item(i), 6)
                    ' The code is placed in txt_prodnum first, so it is already in the box when
                    ' the add-product click handler runs.
                    txt_prodnum.Text = thecode
                    ' i is zero-based, so the first pass reads "On item: 0 of N".
                    trolling.msg_troll.Text = "On item:  " & i & " of " & trolling.trolllist.Items.Count & vbCrLf & "Possible item:  " & thecode
                    btn_productadd.PerformClick()
                    ' Pumps messages after each lookup so the progress text repaints during a long
                    ' run.
                    Application.DoEvents()
                End If
                trolling.trolllist.Items.Remove(i)
            Next

            trolling.msg_troll.Text = "Completed."
            msg_proderror.Text = ""
            Me.Show()
            trolling.Close()
            clear_tabs()
            ' After clear_tabs, the product-links tab is inserted at index 0 of mainpage, putting
            ' it at the front.
            mainpage.TabPages.Insert(0, tab_prodlinks)
            txt_prodnum.Focus()
        End If
    End Sub

    Private Sub btn_uploadfilebrowser_Click(sender As Object, e As EventArgs) Handles btn_uploadfilebrowser.Click

        Dim openpic As String = ""
        Dim openFileDialog1 As New OpenFileDialog()

        openFileDialog1.Title = "Select image"

        openFileDialog1.InitialDirectory = "C:\stampinup"
        openFileDialog1.Filter = "All files (*.*)|*.*"
        openFileDialog1.FilterIndex = 1
        openFileDialog1.RestoreDirectory = True

        ' If the dialog is cancelled, openpic stays empty and nothing is added to the list.
        If openFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            openpic = openFileDialog1.FileName
        End If

        If openpic <> "" Then
            upload_list.Items.Add(openpic)
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If upload_list.SelectedItems.Count > 0 Then
            ' SelectedIndex returns the lowest selected index, so only one item is removed per
            ' click even when several are selected.
            Dim idx as Integer = upload_list.SelectedIndex
            upload_list.Items.RemoveAt(idx)
            upload_list.Focus()
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)
        ' Deselects every row one by one while leaving the items in the list.
        For i as Integer = 0 To upload_list.Items.Count-1
            upload_list.SetSelected(i, False)
        Next

        upload_list.Focus()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim fileNames As System.IO.FileInfo()
        Dim rootdirectory As String = ""
        ' Nothing happens unless a folder is chosen. GetFiles searches only the top level of that
        ' folder.
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            rootdirectory = FolderBrowserDialog1.SelectedPath
            Dim directoryInfo As System.IO.DirectoryInfo = New System.IO.DirectoryInfo(rootdirectory)

            ' The four check boxes are tested independently. A file that matches more than one
            ' ticked pattern, such as a .jpg with both "all" and "images" ticked, is passed to
            ' populate_uploadlist once per matching pattern.
            If chk_uploadall.Checked = True Then
                fileNames = directoryInfo.GetFiles("*.*")
                populate_uploadlist(fileNames, rootdirectory)
            End If

            If chk_uploadimg.Checked = True Then
                fileNames = directoryInfo.GetFiles("*.jpg")
                populate_uploadlist(fileNames, rootdirectory)
                fileNames = directoryInfo.GetFiles("*.png")
                populate_uploadlist(fileNames, rootdirectory)
                fileNames = directoryInfo.GetFiles("*.jpeg")
                populate_uploadlist(fileNames, rootdirectory)
            End If

            If chk_uploadpdf.Checked = True Then
                fileNames = directoryInfo.GetFiles("*.pdf")
                populate_uploadlist(fileNames, rootdirectory)
            End If

            If chk_uploadmedia.Checked = True Then
                fileNames = directoryInfo.GetFiles("*.mp4")
                populate_uploadlist(fileNames, rootdirectory)
                fileNames = directoryInfo.GetFiles("*.avi")
                populate_uploadlist(fileNames, rootdirectory)
                fileNames = directoryInfo.GetFiles("*.ogv")
                populate_uploadlist(fileNames, rootdirectory)
                fileNames = directoryInfo.GetFiles("*.flv")
                populate_uploadlist(fileNames, rootdirectory)
                fileNames = directoryInfo.GetFiles("*.mp3")
                populate_uploadlist(fileNames, rootdirectory)
            End If
        End If
    End Sub

    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        upload_list.Items.Clear()
        ' Clears both the items and the list's text, then returns focus so the user can keep
        ' working in the list.
        upload_list.Text = ""
        upload_list.Focus()
    End Sub

    Private Sub btn_uploadgo_Click(sender As Object, e As EventArgs) Handles btn_uploadgo.Click
        Dim filetoupload As String
        Dim verifyfile As String = "C:\stampinup\ftpverify.dat"
        Dim upserver As String
        Dim upusername As String
        Dim uppassword As String
        Dim convertftp As String
        Dim FileNamefromPath As String

        msg_fileuploadcount.Text = ""
        msg_fileuploadcount.Visible = True

        pic_uploadother.Show()

        upserver = serveraddress.Text
        upusername = username.Text
        uppassword = password.Text
        ' A small marker file is written and then uploaded as a test of the server, user name and
        ' password before any real file is sent.
        My.Computer.FileSystem.WriteAllText("C:\stampinup\ftpverify.dat", "ftpverify", False)

        Try
            My.Computer.Network.UploadFile(verifyfile, upserver & "ftpverify.dat", upusername, uppassword)
        Catch ex As Exception
            ' Any exception from the test upload, not only a login rejection, lands here. The jump
            ' skips the whole file loop but still hides pic_uploadother.
            MsgBox("Your login information is incorrect.  You must correct it.")
            GoTo skipftpverify
        End Try

        filetoupload = ""
        Dim listoffiles As String = ""
        convertftp = ""
        FileNamefromPath = ""


        ' With an empty list, only the login test runs and the clipboard is left untouched.
        If upload_list.Items.Count >= 1 Then
            For i As Integer = 0 To upload_list.Items.Count - 1
                msg_fileuploadcount.Text = "Enabling " & i + 1 & " of " & upload_list.Items.Count
                Refresh()
                filetoupload = upload_list.Items(i)
                ''''''''Code to extract file names
                convertftp = serveraddress.Text.Replace("ftp://", "www.")
                FileNamefromPath = System.IO.Path.GetFileName(filetoupload)
                ' Each name is preceded by a line break, so the clipboard text begins with an
                ' empty line.
                listoffiles = listoffiles & (vbCrLf & convertftp & FileNamefromPath)
                '''''''''end of code to extract file names
                Dim myFile1 As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(filetoupload)
                Dim filename As String = myFile1.Name
                ' Each list entry is a full local path, and it is uploaded under its bare file
                ' name in the server folder.
                My.Computer.Network.UploadFile(upload_list.Items(i), upserver & filename, upusername, uppassword)
            Next
            msg_fileuploadcount.Visible = False
            Clipboard.SetText(listoffiles)
            MsgBox("The file names have been copied to your clipboard.")
        End If
skipftpverify:
        pic_uploadother.Hide()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Only opens the shared color dialog; its choice is picked up by the other handlers that
        ' read ColorDialog1.Color.
        ColorDialog1.ShowDialog()
    End Sub

    Private Sub color_textlink_Click(sender As Object, e As EventArgs) Handles color_textlink.Click
        ' The dialog result is not checked. On Cancel, ColorDialog1.Color keeps its last value, so
        ' the swatch takes the previously chosen color.
        ColorDialog1.ShowDialog()
        color_textlink.BackColor = ColorDialog1.Color
    End Sub

    Private Sub color_visited_Click(sender As Object, e As EventArgs) Handles color_visited.Click
        ' Same pattern as the text-link swatch: on Cancel, the last color held by the shared
        ' dialog is applied.
        ColorDialog1.ShowDialog()
        color_visited.BackColor = ColorDialog1.Color
    End Sub

    Private Sub btn_prefs_Click(sender As Object, e As EventArgs)
        ' Clears the tabs and then puts the preferences tab at the front.
        clear_tabs()
        mainpage.TabPages.Insert(0, tab_prefs)
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs)
        'this button has been incorporated into the form
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim thelinkCode As String
        Dim finalresult As String
        Dim seperate() As String
        Dim theproduct As String = ""
        Dim theprice As String = ""
        Dim theitem As String = ""
        Dim thesaleprice As String = ""
        Dim itemline As String = " (" & theproduct & ")"
        Dim pricingline As String = ""
        Dim theprodname As String = ""
        Dim targetnewtab As String = "&quote;_blank&quot;"

        thelinkCode = ""
        finalresult = ""
        preview.ListBox1.Items.Clear()

        For i As Integer = 0 To list_products.Items.Count - 1

            ' Entries must have at least five colon-separated fields, or indexing seperate(4)
            ' fails. A name that contains a colon is cut at that colon, and anything after it is
            ' ignored.
            seperate = list_products.Items(i).Split(":")
            theproduct = seperate(0)
            theitem = Trim(seperate(1))
            theprice = seperate(2)
            thesaleprice = Trim(seperate(3))
            theprodname = seperate(4)
            ' The attribute is reset on every entry, then blanked when the new-tab box is
            ' unticked, so the link opens in the same window.
            targetnewtab = " target=""_blank"""

            If textlink_inc_prodnum.Checked = True Then
                itemline = " (" & theproduct & ")"
            Else
                itemline = ""
            End If

            If chk_textnewtab.Checked = False Then
                targetnewtab = ""
            End If
     

            ' When the price box is unticked, pricingline is never assigned and stays empty for
            ' every entry.
            If textlink_inc_price.Checked = True Then
                ' Val reads the leading number and gives 0 for blank or non-numeric text. Sale
                ' "5.00" gives "  SALE!  $5.00"; sale "0" with field 1 "12.95" gives "    $12.95".
                If Val(thesaleprice) > 0 Then
                    pricingline = "  SALE!  " & "$" & thesaleprice
                Else
                    pricingline = "    $" & theitem

                End If
            End If

            ' The href is unquoted, with the demo ID appended and the optional target attribute
            ' placed right after it, so the attribute needs its leading space.
            thelinkCode = "<a href=http://www.stampinup.com/ECWeb/ProductDetails.aspx" & "?productID=" & theproduct & "&dbwsdemoid=" & txt_demoID.Text & targetnewtab & "><span style=""color: #3366ff;"">" & theprodname & itemline & pricingline & "</span></a>"

            preview.ListBox1.Items.Add(thelinkCode)

            finalresult = finalresult & vbCrLf & thelinkCode
        Next

        ' The header option is read from the check box on the image-link dialog, even though this
        ' builder makes text links.
        If linktoimage.chk_includeheader.Checked = True Then
            finalresult = "<p>" & imageheader.Text & "</p>" & vbCrLf & finalresult
        End If

        Clipboard.SetText(finalresult)
        MsgBox("You can now paste the links into your post.")
    End Sub

    Private Sub btn_textformat_Click(sender As Object, e As EventArgs) Handles btn_textformat.Click
        ' Any result other than Cancel applies both the color and the font to the sample label.
        If FontDialog1.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            myfont.ForeColor = FontDialog1.Color
            myfont.Font = FontDialog1.Font
        End If
    End Sub

    Private Sub btn_createimagelinks_Click(sender As Object, e As EventArgs) Handles btn_createimagelinks.Click
        Dim thelinkCode As String
        Dim finalresult As String
        Dim seperate() As String
        Dim theproduct As String = ""
        Dim theprice As String = ""
        Dim theitem As String = ""
        Dim thesaleprice As String = ""
        Dim itemline As String = " (" & theproduct & ")"
        Dim pricingline As String = ""
        Dim theprodname As String = ""
        Dim targetnewtab As String = "&quote;_blank&quot;"
        Dim thepicture As String

        thelinkCode = ""
        finalresult = ""
        thepicture = ""
        preview.ListBox1.Items.Clear()

        For i As Integer = 0 To list_products.Items.Count - 1

            seperate = list_products.Items(i).Split(":")
            theproduct = seperate(0)
            theitem = Trim(seperate(1))
            theprice = seperate(2)
            thesaleprice = Trim(seperate(3))
            theprodname = seperate(4)

            ' Uses single-quoted HTML here because the whole block is built with single quotes,
            ' inside a bracketed caption shortcode.
            targetnewtab = " target='_blank'"

            Application.DoEvents()

            If pic_inc_item.Checked = True Then
                itemline = " (" & theproduct & ")"
            Else
                itemline = ""
            End If
 
            If chk_imagenewtab.Checked = False Then
                targetnewtab = ""
            End If
          

            If pic_inc_price.Checked = True Then
                If Val(thesaleprice) > 0 Then
                    pricingline = "  SALE!  " & "$" & thesaleprice
                Else
                    pricingline = "    $" & theitem

                End If
            End If

            thepicture = "http" & Mid(serveraddress.Text, 4) & theproduct & "S.jpg"

            thelinkCode = "[caption id='' align='alignleft' width='200']<a href='http://www.stampinup.com/ECWeb/ProductDetails.aspx" & "?productID=" & theproduct & "&amp;dbwsdemoid=" & txt_demoID.Text & "'" & targetnewtab & "><img class='size-full' " & "src='" & thepicture & "' width='200' height='200' /></a><b>" & theprodname & itemline & pricingline & "</b>[/caption]"

            preview.ListBox1.Items.Add(thelinkCode)

            ' Blocks are separated by a blank line, and the header paragraph below is always
            ' prepended, whatever the header check box says.
            finalresult = finalresult & vbCrLf & vbCrLf & thelinkCode
        Next

        finalresult = "<p>" & imageheader.Text & "</p>" & vbCrLf & finalresult
        Clipboard.SetText(finalresult)
        MsgBox("You can now paste the links into your post.")
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' The list is de-duplicated in place before the options dialog opens, so the list box
        ' itself loses any repeated entries.
        If list_products.Items.Count >= 1 Then
            Dim tmp(list_products.Items.Count - 1) As String
            list_products.Items.CopyTo(tmp, 0)
            Dim unique = (From x In tmp Select x).Distinct
            list_products.Items.Clear()
            list_products.Items.AddRange(unique.ToArray)
            linktotext.ShowDialog()
            ' Builds links only when the textlink_cancel label reads "false" after the modal
            ' dialog closes. Any other text skips all output.
            If textlink_cancel.Text = "false" Then
                Dim thelinkCode As String
                Dim finalresult As String
                Dim seperate() As String
                Dim theproduct As String = ""
                Dim theprice As String = ""
                Dim theitem As String = ""
                Dim thesaleprice As String = ""
                Dim itemline As String = " (" & theproduct & ")"
                Dim pricingline As String = ""
                Dim theprodname As String = ""
                Dim targetnewtab As String = "&quote;_blank&quot;"

                thelinkCode = ""
                finalresult = ""
                preview.ListBox1.Items.Clear()

                For i As Integer = 0 To list_products.Items.Count - 1

                    seperate = list_products.Items(i).Split(":")
                    theproduct = seperate(0)
                    theitem = Trim(seperate(1))
                    theprice = seperate(2)
                    thesaleprice = Trim(seperate(3))
                    theprodname = seperate(4)
                    ' Here the target is always written out, as "_blank" or "_self", instead of
                    ' being omitted.
                    targetnewtab = "_blank"


                    If textlink_inc_prodnum.Checked = True Then
                        itemline = " (" & theproduct & ")"
                    Else
                        itemline = ""
                    End If

                    If chk_textnewtab.Checked = False Then
                        targetnewtab = "_self"
                    End If


                    If textlink_inc_price.Checked = True Then
                        If Val(thesaleprice) > 0 Then
                            pricingline = "  SALE!  " & "$" & thesaleprice
                        Else
                            pricingline = "    $" & theitem

                        End If
                    End If

                    thelinkCode = "<a href=http://www.stampinup.com/ECWeb/ProductDetails.aspx" & "?productID=" & theproduct & "&dbwsdemoid=" & txt_demoID.Text & " target=""" & targetnewtab & """><span style=""color: #3366ff;"">" & theprodname & itemline & pricingline & "</span></a>"

                    preview.ListBox1.Items.Add(thelinkCode)

                    finalresult = finalresult & vbCrLf & thelinkCode
                Next

                Clipboard.SetText(finalresult)
                ' Unlike the other text builder, this path never prepends the header paragraph.
                MsgBox("You can now return to your blog and paste your item(s) " & vbCrLf & "in the Wordpress TEXT tab (not the visual tab).")
            End If
        End If
    End Sub

    Private Sub showhelp(sender As Object, e As EventArgs) Handles btn_deleteproduct.MouseHover
        ' Hover help for the delete button; hidehelp clears the text again when the pointer
        ' leaves.
        helponbuttons.Text = "Remove the item selected in the box"
    End Sub

    Private Sub hidehelp(sender As Object, e As EventArgs) Handles btn_deleteproduct.MouseLeave
        helponbuttons.Text = ""
    End Sub

    Private Sub grabenter(sender As Object, e As KeyEventArgs) Handles txt_prodnum.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True 'we do this to suppress the beep in the application.  Press enter like a TAB KEY
            ' Enter in the product-number box acts as a click on the add-product button.
            btn_productadd.PerformClick()
        End If
    End Sub


    Private Sub Button7_Click_1(sender As Object, e As EventArgs) Handles Button7.Click
        If list_products.Items.Count >= 1 Then
            Dim tmp(list_products.Items.Count - 1) As String
            list_products.Items.CopyTo(tmp, 0)
            Dim unique = (From x In tmp Select x).Distinct
            list_products.Items.Clear()
            list_products.Items.AddRange(unique.ToArray)
            ' Runs the image-table dialog modally. Its check boxes, colors and the
            ' imagelink_cancel flag drive everything below.
            linktoimage.ShowDialog()
            If imagelink_cancel.Text = "false" Then
                Dim thelinkCode As String
                Dim finalresult As String
                Dim seperate() As String
                Dim theproduct As String = ""
                Dim theprice As String = ""
                Dim theitem As String = ""
                Dim thesaleprice As String = ""
                Dim pricingline As String = ""
                Dim theprodname As String = ""
                Dim target As String = "&quote;_blank&quot;"
                Dim cellrow As String = "<div style=""clear:both"" />"
                Dim targetnew As String = "target=""_blank"""
                Dim productcode As String = " (" & theproduct & ")"
                Dim width As String = ""
                Dim imagelinks As String = ""
                Dim adcolor As Color
                Dim titlecolor As Color
                Dim titlecolorwp As String = ""
                Dim adcolorwp As String = ""
                Dim adlink As String

                finalresult = ""

                adcolor = linktoimage.adcolour.ForeColor
                ' Converts the chosen color to a CSS hex string. For example, R=255, G=0, B=128
                ' gives "#FF0080".
                adcolorwp = String.Format("#{0:X2}{1:X2}{2:X2}", adcolor.R, adcolor.G, adcolor.B)

                ' The optional footer link is built with the ad color from the dialog and added
                ' only when chk_sglink is ticked.
                adlink = "<a href=""http://producttables.example/""" & targetnew & """><em><span style=""color: " & adcolorwp & ";"">product table created using StampGrab - find out more here</span></em> </a>"
                preview.ListBox1.Items.Clear()


                titlecolor = linktoimage.textsample.ForeColor
                titlecolorwp = String.Format("#{0:X2}{1:X2}{2:X2}", titlecolor.R, titlecolor.G, titlecolor.B)

                For i As Integer = 0 To list_products.Items.Count - 1

                    seperate = list_products.Items(i).Split(":")
                    theproduct = seperate(0)
                    theitem = Trim(seperate(1))
                    theprice = seperate(2)
                    thesaleprice = Trim(seperate(3))
                    theprodname = seperate(4)
                    target = "_blank"


                    If pic_inc_item.Checked = True Then
                        productcode = " (" & theproduct & ")"
                    Else
                        productcode = ""
                    End If

                    If chk_imagenewtab.Checked = False Then
                        target = "_self"
                    End If


                    If pic_inc_price.Checked = True Then
                        If Val(thesaleprice) > 0 Then
                            pricingline = "  SALE!  " & "$" & thesaleprice
                        Else
                            pricingline = "    $" & theitem

                        End If
                    End If

                    ' Only the exact text "120x120" selects the small size; any other choice,
                    ' including an empty box, gives 200px.
                    If select_imagesize.Text = "120x120" Then
                        width = "width: 120px; max-height: 120px;"
                    Else
                        width = "width: 200px; max-height: 200px;"


                    End If
                    ' Online mode points images at the user's own server, using the same "http"
                    ' plus Mid(..., 4) conversion as the caption builder. Offline mode points them
                    ' at the product site's image path.
                    imagelinks = "http" & Mid(serveraddress.Text, 4) & theproduct & "S.jpg"
                    If mode.Text = "offline" Then
                        imagelinks = "http://www.stampinup.com/images/EC/" & theproduct & "S.jpg"
                    End If
                    thelinkCode = "<div class=""product-container"" style=""float: left; margin-right: 20px; width: 155px; height: 220px; text-align: center; position: relative;""><div class=""product-image""><a style=""text-decoration: none; cursor: pointer; color: #16a085;"" href=""http://www.stampinup.com/ECWeb/ProductDetails.aspx" & "?productID=" & theproduct & "&amp;dbwsdemoid=" & txt_demoID.Text & """ target=""" & target & """><img style=""" & width & """ src=""" & imagelinks & """ alt="""" /></a></div><div class=""product-title""><span style=""color: " & titlecolorwp & ";"">" & theprodname & productcode & pricingline & "</span></div></div>"

                    finalresult = finalresult & vbCrLf & thelinkCode
                Next

                ' The clearing div follows the floated product boxes, so content after the table
                ' starts below them.
                finalresult = finalresult & cellrow

                If linktoimage.chk_sglink.Checked = True Then
                    finalresult = finalresult & adlink
                End If


                If linktoimage.chk_includeheader.Checked = True Then
                    ' The header is prepended last, so it sits above the products and any footer
                    ' link.
                    finalresult = "<p><span style=""color: #808080;""><em>" & imageheader.Text & "</em></span></p>" & vbCrLf & vbCrLf & vbCrLf & finalresult

                End If

                ' Offline mode stops after copying the HTML, so nothing is downloaded or uploaded.
                If mode.Text = "offline" Then
                    Clipboard.SetText(finalresult)
                    MsgBox("You can now return to your blog and paste your item(s) " & vbCrLf & "in the Wordpress TEXT tab / HTML tab (not the visual tab).")
                    Exit Sub
                End If


                'the code below is executed for linked images
                Dim itemname As String = ""
                Dim webpage As String = ""
                Dim myClient As New System.Net.WebClient()
                Dim thepic As System.Drawing.Image

                Application.DoEvents()

                For c As Integer = 0 To list_products.Items.Count - 1
                    ' Assumes each entry begins with the six-digit code; the first six characters
                    ' become the file stem, such as "127466S.jpg".
                    theproduct = Microsoft.VisualBasic.Left(list_products.Items(c).ToString(), 6)
                    'this code loads a picture from the online website and looks on the page for a product image.
                    'It then downloads the large image and stores it in the stampinup folder
                    itemname = "http://www.stampinup.com/ECWeb/ProductDetails.aspx" & "?productID=" & theproduct & "&amp;dbwsdemoid=" & txt_demoID.Text
                    webpage = myClient.DownloadString(itemname)

                    itemname = "http://www.stampinup.com/images/EC/" & theproduct & "S.jpg"

                    Form2.uploadmsg.Text = "Identifying the images ... now on : " & c & " of " & list_products.Items.Count
                    Form2.uploadedlist.Items.Add(list_products.Items(c))
                    Application.DoEvents()

                    ' Form2 is shown after its first item is added and is refreshed on every pass,
                    ' acting as the progress window for both loops.
                    Form2.Show()
                    Application.DoEvents()

                    thepic = GetImage(itemname)

                    Dim newpath As String
                    ' CreateDirectory does nothing when the folder already exists, so it is safe
                    ' to call on every pass.
                    My.Computer.FileSystem.CreateDirectory("C:\stampinup")
                    newpath = "C:\stampinup\" & theproduct & "S.jpg"
                    ' An image already saved for this code is kept, and the fresh download is
                    ' discarded rather than overwriting it.
                    If My.Computer.FileSystem.FileExists(newpath) Then
                        thepic = Nothing
                    Else
                        thepic.Save(newpath)
                        thepic = Nothing
                    End If
                Next
                myClient.Dispose()

                Form2.uploadmsg.Text = "Ensuring the availability of the images.  The box below shows the progress."
                'now that all the pictures are in the stampinup folder, we can upload them to the wordpress server
                'we determine the picture from "the product code"
                'so, for example, the product code for the product image is 127466
                'we add on the letter S.jpg to the image.  e.g.  127466S.jpg

                'before uploading the files, we copy the code to the clipboard
                Clipboard.SetText(finalresult)
                msg_proderror.Text = msg_proderror.Text & vbCrLf & "Enabling images"
                Refresh()

                Dim thefilename As String = Nothing
                Dim result2 As String
                Dim resultfiledir As String

                Dim server1 As String = serveraddress.Text
                Dim username1 As String = username.Text
                Dim password1 As String = password.Text

                Form2.uploadedlist.Items.Clear()

                For counter1 As Integer = 0 To list_products.Items.Count - 1
                    theproduct = Microsoft.VisualBasic.Left(list_products.Items(counter1).ToString(), 6)

                    ' GetFileName strips the server part, so thefilename is just "<code>S.jpg" and
                    ' must match the name the save loop wrote to C:\stampinup.
                    result2 = serveraddress.Text & theproduct & "S.jpg"
                    thefilename = System.IO.Path.GetFileName(result2)

                    resultfiledir = "C:\stampinup\" & thefilename

                    'this code uploads the image to the ftp server
                    Form2.uploadedlist.Items.Add(list_products.Items(counter1))
                    Form2.uploadmsg.Text = "Ensuring the availability of the images.  On " & counter1 + 1 & " of " & list_products.Items.Count & " items"
                    Application.DoEvents()
                    ' Uploads without the system progress dialog and with a 2000-millisecond
                    ' connection timeout. Errors are not caught here, so a failure ends the
                    ' handler before Form2 is closed.
                    My.Computer.Network.UploadFile(resultfiledir, server1 & thefilename, username1, password1, False, 2000)


                Next
                msg_proderror.Text = ""
                Form2.Close()

                MsgBox("You can now return to your blog and paste your item(s) " & vbCrLf & "in the Wordpress TEXT tab (not the visual tab).")
            End If
        End If

    End Sub

    Private Sub Label23_Click(sender As Object, e As EventArgs) Handles Label23.Click
        Dim revftp As String = ""
        revftp = serveraddress.Text.Replace("ftp://", "www.")
        MsgBox("The files get uploaded to:  " & vbCrLf & revftp & vbCrLf + vbCrLf & "For a video tutorial on how to use these files in Wordpress," & vbCrLf & "please visit producttables.example and navigate to Tutorials.")
    End Sub
End Class

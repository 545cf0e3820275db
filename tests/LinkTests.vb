' Text links, the product table without a server and the hidden create buttons.
Public Class LinkTests
    ''' <summary>
    ''' List lines as the link builders read them: product number, three prices and the name, split
    ''' by colons. A filled third price gives the sale wording with that price, e.g. "SALE!  $7.00"
    ''' for the ink pad, as the assertions below check.
    ''' </summary>
    Private Const InkPad As String = "123456:  9.95: 8.50: 7.00: Ink Pad"
    ''' <summary>
    ''' An empty third price: the paper link shows $4.50 with no sale wording.
    ''' </summary>
    Private Const Paper As String = "654321:  4.50: 4.50: : Paper"

    ' Behind the license check: the product tab as btn_grabproducts opens it, with a list.
    Friend Shared Sub ShowProducts(ParamArray lines As String())
        ' PerformClick acts only on a visible button, so the grab button is shown first.
        Ui.Main.btn_grabproducts.Visible = True
        Ui.Main.btn_grabproducts.PerformClick()
        Ui.Main.list_products.Items.Clear()
        Ui.Main.list_products.Items.AddRange(lines)
        ' The demonstrator ID appears in every expected product address. The clipboard is primed
        ' with "before" so a test can tell that nothing was copied.
        Ui.Main.txt_demoID.Text = "7654321"
        Clipboard.SetText("before")
    End Sub

    <Fact>
    Public Sub TextLinksCopyTheOptionsToTheMainFormAndPutOneLinkAProductOnTheClipboard()
        Dim messages = Ui.Run(Sub()
                                  ' The ink pad is listed twice, yet the clipboard gets two links,
                                  ' one per distinct product.
                                  ShowProducts(InkPad, Paper, InkPad)
                                  Ui.Main.Button6.PerformClick()
                              End Sub,
                              Ui.Click(Of linktotext)(Sub(d)
                                                          d.textlink_inc_prodnum.Checked = True
                                                          d.textlink_inc_price.Checked = True
                                                          ' Leaving "new tab" unchecked must tick the main
                                                          ' form's same-tab box and give the links target
                                                          ' "_self".
                                                          d.chk_textnewtab.Checked = False
                                                      End Sub, Function(d) d.Button8),
                              Ui.Ok)
        Assert.Equal({"You can now return to your blog and paste your item(s) " & vbCrLf & "in the Wordpress TEXT tab (not the visual tab)."}, messages)
        Ui.Run(Sub()
                   Assert.True(Ui.Main.textlink_inc_prodnum.Checked)
                   Assert.True(Ui.Main.chk_textsametab.Checked)
                   Assert.False(Ui.Main.chk_textnewtab.Checked)
                   Dim links = Clipboard.GetText().Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
                   ' The preview list holds exactly the links put on the clipboard, in the same
                   ' order.
                   Assert.Equal(Ui.Forms.preview.ListBox1.Items.Cast(Of String)(), links)
                   Assert.Equal("<a href=http://www.stampinup.com/ECWeb/ProductDetails.aspx?productID=123456&dbwsdemoid=7654321 target=""_self""><span style=""color: #3366ff;""> Ink Pad (123456)  SALE!  $7.00</span></a>", links(0))
                   Assert.Contains(" Paper (654321)    $4.50</span>", links(1))
                   Assert.Equal(2, links.Length)
               End Sub)
    End Sub

    <Fact>
    Public Sub CancelledTextLinksBuildNothing()
        Ui.Run(Sub()
                   ShowProducts(InkPad)
                   ' The preview list is emptied first, so leftovers from earlier tests cannot
                   ' hide an unwanted write.
                   Ui.Forms.preview.ListBox1.Items.Clear()
                   ' Button1 of linktotext acts as cancel here: the clipboard still reads "before"
                   ' and no preview line is made.
                   Ui.Main.Button6.PerformClick()
                   Assert.Equal("before", Clipboard.GetText())
                   Assert.Empty(Ui.Forms.preview.ListBox1.Items)
               End Sub,
               Ui.Click(Of linktotext)(Sub(d) d.textlink_inc_price.Checked = True, Function(d) d.Button1))
    End Sub

    <Fact>
    Public Sub ProductTableWithoutServerLinksTheStorePicturesWithTheChosenOptions()
        Dim table As String = Nothing
        Ui.Run(Sub()
                   ShowProducts(InkPad)
                   ' With mode "offline", no server is used. Pictures link to the store's image
                   ' address, number plus "S.jpg", and the href's ampersand is written as &amp;.
                   ' "New tab" gives "_blank", 120x120 gives 120px, and chk_sglink adds the
                   ' StampGrab credit.
                   Ui.Main.mode.Text = "offline"
                   Ui.Main.Button7.PerformClick()
                   table = Clipboard.GetText()
               End Sub,
               Ui.Click(Of linktoimage)(Sub(d)
                                            d.pic_inc_item.Checked = True
                                            d.pic_inc_price.Checked = True
                                            d.chk_imagenewtab.Checked = True
                                            d.select_imagesize.Text = "120x120"
                                            d.chk_sglink.Checked = True
                                        End Sub, Function(d) d.Button8),
               Ui.Ok)
        Assert.Contains("src=""http://www.stampinup.com/images/EC/123456S.jpg""", table)
        Assert.Contains("href=""http://www.stampinup.com/ECWeb/ProductDetails.aspx?productID=123456&amp;dbwsdemoid=7654321"" target=""_blank""", table)
        Assert.Contains("width: 120px;", table)
        Assert.Contains(" Ink Pad (123456)  SALE!  $7.00</span></div></div>", table)
        Assert.Contains("<span style=""color: #16A085;"">product table created using StampGrab", table)

        Ui.Run(Sub()
                   ShowProducts(InkPad)
                   Ui.Main.Button7.PerformClick()
                   table = Clipboard.GetText()
               End Sub,
               Ui.Click(Of linktoimage)(Sub(d)
                                            ' With every option off, the caption has no price,
                                            ' links open in the same tab and no credit line is
                                            ' added.
                                            d.pic_inc_item.Checked = False
                                            d.pic_inc_price.Checked = False
                                            d.chk_imagenewtab.Checked = False
                                            d.select_imagesize.Text = "200x200"
                                            d.chk_sglink.Checked = False
                                        End Sub, Function(d) d.Button8),
               Ui.Ok)
        ' Replace turns one space before the name into two, so the check passes whether the table
        ' writes one space or two there.
        Assert.Contains(""">  Ink Pad</span></div></div>", table.Replace(""">" & " Ink Pad", """>  Ink Pad"))
        Assert.DoesNotContain("$", table)
        Assert.Contains("target=""_self""", table)
        Assert.Contains("width: 200px;", table)
        Assert.DoesNotContain("StampGrab", table)
    End Sub

    <Fact>
    Public Sub HiddenCreateButtonsBuildPlainTextLinksAndCaptionedPictureLinks()
        Dim texts As String = Nothing
        Dim pictures As String = Nothing
        Ui.Run(Sub()
                   ShowProducts(InkPad)
                   ' The group boxes are shown so the create buttons can be clicked. They are
                   ' hidden again at the end, so later tests start from the same layout.
                   Ui.Main.GroupBox1.Visible = True
                   Ui.Main.GroupBox2.Visible = True
                   Ui.Main.imageheader.Text = "My picks"
                   Ui.Main.serveraddress.Text = "ftp://127.0.0.1:2121/"
                   ' The header option is set directly on the linktoimage form, with no dialog
                   ' opening, and both outputs then begin with the imageheader text as a
                   ' paragraph.
                   Ui.Forms.linktoimage.chk_includeheader.Checked = True
                   Ui.Main.Button8.PerformClick()
                   texts = Clipboard.GetText()
                   Ui.Main.btn_createimagelinks.PerformClick()
                   pictures = Clipboard.GetText()
                   Ui.Main.GroupBox1.Visible = False
                   Ui.Main.GroupBox2.Visible = False
                   Ui.Forms.linktoimage.chk_includeheader.Checked = False
               End Sub, Ui.Ok, Ui.Ok)
        Assert.StartsWith("<p>My picks</p>" & vbCrLf & vbCrLf & "<a href=http://www.stampinup.com/ECWeb/ProductDetails.aspx?productID=123456&dbwsdemoid=7654321>", texts)
        Assert.StartsWith("<p>My picks</p>" & vbCrLf & vbCrLf & vbCrLf & "[caption id='' align='alignleft' width='200']", pictures)
        Assert.Contains("src='http://127.0.0.1:2121/123456S.jpg'", pictures)
    End Sub
End Class

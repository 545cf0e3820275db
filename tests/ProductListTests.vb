' The product list, the catalog search, grabbing items from a web page and the
' range scan, against the store stand-in.
Public Class ProductListTests
    ''' <summary>
    ''' A list line holds the six-digit number and colon-separated fields, with the name last. The
    ''' field before the name can be empty, as in SnipsLine.
    ''' </summary>
    Private Const PadLine As String = "119868:  9.95: 8.50: 7.00: Classic Stampin' Pad"
    Private Const SnipsLine As String = "131844:  5.50: 4.75: : Paper Snips"

    ''' <summary>
    ''' Returns the main product list as plain strings, in display order.
    ''' </summary>
    Private Shared Function Items() As String()
        Return Ui.Main.list_products.Items.Cast(Of String)().ToArray()
    End Function

    ''' <summary>
    ''' Types the number and presses the add button, the same path the Enter key takes later in the
    ''' tests.
    ''' </summary>
    Private Shared Sub Add(number As String)
        Ui.Main.txt_prodnum.Text = number
        Ui.Main.btn_productadd.PerformClick()
    End Sub

    <Fact>
    Public Sub AddingANumberReadsItsStorePageAndChecksTheNumber()
        Ui.Run(Sub()
                   LinkTests.ShowProducts()
                   ' A known number adds the line built from its store page and leaves the error
                   ' label empty.
                   Add("119868")
                   Assert.Equal({PadLine}, Items())
                   Assert.Equal("", Ui.Main.msg_proderror.Text)
                   Add("999999")
                   Assert.Equal("The product code you entered does not exist in the SIU store", Ui.Main.msg_proderror.Text)
                   ' Five digits fail the length check. "012345" has six characters but still gets
                   ' a different message, so a leading zero is refused separately.
                   Add("12345")
                   Assert.Equal("A Stampin'Up! product code is 6 numbers.", Ui.Main.msg_proderror.Text)
                   Add("012345")
                   Assert.Equal("The product code consists of 6 numbers", Ui.Main.msg_proderror.Text)
                   ' Adding a number already in the list shows the duplicate message and leaves a
                   ' single copy of it.
                   Add("119868")
                   Assert.Equal("Duplicate item.  Automatically removed for you.", Ui.Main.msg_proderror.Text)
                   Assert.Equal({PadLine}, Items())
                   Ui.Main.txt_prodnum.Text = "131844"
                   ' Enter in the number box adds the item just as the button does, appending it
                   ' after the existing line.
                   Ui.Raise(Ui.Main.txt_prodnum, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                   Assert.Equal({PadLine, SnipsLine}, Items())
               End Sub)
    End Sub

    <Fact>
    Public Sub ListItemsMoveUpAndDownAndAreDeletedUnselectedAndCleared()
        Ui.Run(Sub()
                   LinkTests.ShowProducts("a", "b", "c")
                   Dim list = Ui.Main.list_products
                   ' Index 2 is "c". Button9 moves the selection up one place and the selection
                   ' follows it. At the top a further click changes nothing, so three clicks give
                   ' c, a, b.
                   list.SelectedIndex = 2
                   Ui.Main.Button9.PerformClick()
                   Assert.Equal({"a", "c", "b"}, Items())
                   Assert.Equal(1, list.SelectedIndex)
                   Ui.Main.Button9.PerformClick()
                   Ui.Main.Button9.PerformClick()
                   Assert.Equal({"c", "a", "b"}, Items())
                   ' Button11 moves the selection down one place. From the top, three clicks bring
                   ' "c" back to the last place and the third click is a no-op.
                   Ui.Main.Button11.PerformClick()
                   Assert.Equal({"a", "c", "b"}, Items())
                   Assert.Equal(1, list.SelectedIndex)
                   Ui.Main.Button11.PerformClick()
                   Ui.Main.Button11.PerformClick()
                   Assert.Equal({"a", "b", "c"}, Items())
                   Assert.Equal(2, list.SelectedIndex)

                   Ui.Main.btn_unhighlight.PerformClick()
                   ' Unhighlight only clears the selection and leaves the items in place.
                   Assert.Equal(-1, list.SelectedIndex)
                   list.SelectedIndex = 1
                   ' Deleting index 1 removes "b".
                   Ui.Main.btn_deleteproduct.PerformClick()
                   Assert.Equal({"a", "c"}, Items())
                   Ui.Main.btn_resetlist.PerformClick()
                   Assert.Empty(Items())
               End Sub)
    End Sub

    <Fact>
    Public Sub HoveringTheListButtonsShowsWhatTheyDo()
        Ui.Run(Sub()
                   LinkTests.ShowProducts()
                   Ui.Raise(Ui.Main.btn_deleteproduct, "OnMouseHover", EventArgs.Empty)
                   Assert.Equal("Remove the item selected in the box", Ui.Main.helponbuttons.Text)
                   ' Leaving the button clears the help label again.
                   Ui.Raise(Ui.Main.btn_deleteproduct, "OnMouseLeave", EventArgs.Empty)
                   Assert.Equal("", Ui.Main.helponbuttons.Text)
                   Ui.Raise(Ui.Main.btn_resetlist, "OnMouseHover", EventArgs.Empty)
                   Assert.Equal("Remove ALL items from the list.", Ui.Main.helponbuttons.Text)
                   Ui.Raise(Ui.Main.btn_resetlist, "OnMouseLeave", EventArgs.Empty)
                   ' After hovering the reset button, the tab text reads as an instruction to
                   ' enter product numbers.
                   Assert.Equal("Create links by entering product numbers.", Ui.Main.tab_prodlinks.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub CatalogSearchFindsLinesHoldingEveryWordAndAddsTheChosenProduct()
        Ui.Run(Sub()
                   Ui.Main.btn_login.PerformClick()
                   ' Offline mode has replaced the catalog with the six-line version, which is
                   ' what the search window loads.
                   Ui.Main.btn_offline.PerformClick()
                   LinkTests.ShowProducts()
                   ' A trailing blank line must not become an item, so the count stays at six.
                   File.AppendAllText("C:\stampinup\siucatalog.dat", vbCrLf)
                   Ui.Main.btn_searchmain.PerformClick()
                   Dim s = Ui.Forms.search
                   Assert.True(s.Visible)
                   Assert.Equal(6, s.catalog.Items.Count)
                   ' The words are matched regardless of case and order. A line must contain all
                   ' of them to be listed.
                   s.searchterm.Text = "white STOCK"
                   s.btn_productadd.PerformClick()
                   Assert.Equal({"138323 - whisper white card stock"}, s.searchresults.Items.Cast(Of String)())
                   s.searchterm.Text = "white glitter"
                   ' Enter runs the search too. No line holds both words, so one notice line takes
                   ' the place of results.
                   Ui.Raise(s.searchterm, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                   Assert.Equal({"No matches for your search."}, s.searchresults.Items.Cast(Of String)())
                   s.searchterm.Text = "pad"
                   s.btn_productadd.PerformClick()
                   s.searchresults.SelectedIndex = 0
                   ' The chosen result goes through the same lookup as Add, so the main list gets
                   ' the full PadLine.
                   s.Button7.PerformClick()
                   Assert.Equal("The item has been added", s.msg_search.Text)
                   Assert.Equal({PadLine}, Items())

                   ' Each click on the check box flips whether the search window stays on top.
                   Ui.Raise(s.searchontop, "OnClick", EventArgs.Empty)
                   Assert.True(s.TopMost)
                   Ui.Raise(s.searchontop, "OnClick", EventArgs.Empty)
                   Assert.False(s.TopMost)
                   ' Button1 clears the results and Button2 hides the window.
                   s.Button1.PerformClick()
                   Assert.Empty(s.searchresults.Items)
                   s.Button2.PerformClick()
                   Assert.False(s.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub CaptureProductsAddsEveryRealProductShownOnTheStorePage()
        Ui.Run(Sub()
                   LinkTests.ShowProducts()
                   Ui.Main.btn_findonwebpage.PerformClick()
                   Assert.Same(Ui.Main.tab_weblinks, Ui.Main.mainpage.SelectedTab)
                   ' The web tab opens the store page carrying demonstrator number 7654321.
                   Assert.Equal("http://www.stampinup.com/ECWeb/default.aspx?&dbwsdemoid=7654321", Ui.Main.web_browser.Url.ToString())
                   Ui.Main.web_captureproducts.PerformClick()
                   ' The numbers are compared sorted because only the set of captured products is
                   ' checked, not their order. Capturing also switches back to the product list
                   ' tab.
                   Assert.Equal({"119868", "126185", "131844", "133773", "138323", "141482"}, Items().Select(Function(i) i.Substring(0, 6)).OrderBy(Function(i) i))
                   Assert.Same(Ui.Main.tab_prodlinks, Ui.Main.mainpage.SelectedTab)
               End Sub)
    End Sub

    <Fact>
    Public Sub AddressBoxGoesToTheTypedPageOnEnterAndIsReset()
        Ui.Run(Sub()
                   LinkTests.ShowProducts()
                   Ui.Main.btn_findonwebpage.PerformClick()
                   Ui.Main.txt_url.Text = "www.stampinup.com/ECWeb/ProductDetails.aspx?productID=131844"
                   Ui.Raise(Ui.Main.txt_url, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                   Assert.Equal("http://www.stampinup.com/ECWeb/ProductDetails.aspx?productID=131844", Ui.Main.txt_url.Text)
                   Assert.Equal(Ui.Main.txt_url.Text, Ui.Main.web_browser.Url.ToString())
                   Assert.Contains("Paper Snips", Ui.Main.web_browser.DocumentText)
                   Ui.Main.btn_urlreset.PerformClick()
                   Assert.Equal("", Ui.Main.txt_url.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub RangeScanAddsTheKnownProductsInTheRangeAndWritesThemToAFileAndNeedsARange()
        Ui.Run(Sub()
                   LinkTests.ShowProducts()
                   ' The range button is made visible only for this test and hidden again before
                   ' the assertions.
                   Ui.Main.Button10.Visible = True
                   Ui.Main.scanstart.Text = "131840"
                   Ui.Main.scanend.Text = "131850"
                   Ui.Main.Button10.PerformClick()
                   ' Only 131844 lies in 131840–131850 and is known. It lands in the list and in
                   ' the result file named after the range.
                   Assert.Equal({SnipsLine}, Items())
                   Assert.Equal({SnipsLine}, File.ReadAllLines("C:\stampinup\ 131840 131850"))
                   ' The scan empties both fields, so a second click has no range.
                   Ui.Main.Button10.PerformClick()
                   Ui.Main.Button10.Visible = False
                   ' The second click adds nothing and sets the range message instead.
                   Assert.Equal("Enter the first and the last product code of the scan.", Ui.Main.msg_proderror.Text)
                   Assert.Equal({SnipsLine}, Items())
               End Sub)
    End Sub
End Class

''' <summary>
''' Loads a "|"-delimited catalog file into the catalog list when the form opens, storing each
''' product as "first field - lowercased third field". A search splits the search box text on spaces
''' and copies into searchresults every catalog entry that contains all the words, ignoring case;
''' pressing Enter in the box runs the same search. Adding takes the first six characters of the
''' selected result, writes them into Form1's product number box and clicks Form1's add button.
''' </summary>
Public Class search
    Private Sub loadcatalog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FileOpen(1, "C:\stampinup\siucatalog.dat", OpenMode.Input)

        Dim words As String()
        Dim delimiter As String
        Dim textbuf As String = ""
        Dim searchresult As String = ""
        delimiter = "|"

        While Not EOF(1)
            textbuf = LineInput(1)
            words = textbuf.Split(delimiter)
            ' A line with fewer than three "|" fields, such as a blank line, holds no product.
            If words.Length < 3 Then Continue While
            ' For example, "123456|x|Red Ink" becomes "123456 - red ink"; Button7 later takes the
            ' first six characters of this, so the code comes out whole only when the first field
            ' is six characters long.
            searchresult = words(0) & " - " & LCase(words(2))
            catalog.Items.Add(searchresult)
        End While
        FileClose(1)

    End Sub

    Private Sub btn_productadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_productadd.Click
        Dim words() As String
        Dim delimiter As String
        Dim aline As String = ""
        Dim counter1 As Integer = 0
        Dim counter As Integer = 0
        'Clear the dropdown controls
        searchresults.Items.Clear()
        msg_search.Text = ""
        'Break the search term into individual words
        delimiter = " "
        words = searchterm.Text.Split(delimiter) 'search term
        ' An entry matches only when every word was found, so for "red ink" counter must reach 2;
        ' doubled spaces produce empty words, which Contains always matches.
        counter1 = words.Count
        For i = 0 To catalog.Items.Count - 1
            aline = catalog.Items(i)
            For j = 0 To words.Count - 1
                If aline.ToLower.Contains(words(j).ToLower) Then
                    counter = counter + 1
                End If

            Next
            If counter = counter1 Then
                searchresults.Items.Add(aline)
            End If
            ' Reset for each entry so hits do not carry over to the next catalog line.
            counter = 0
        Next
        If searchresults.Items.Count = 0 Then
            searchresults.Items.Add("No matches for your search.")
        End If

   End Sub

    Private Sub grabenter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles searchterm.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Keeps the Enter key from also reaching the text box.
            e.SuppressKeyPress = True
            btn_productadd.PerformClick()
        End If
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Dim prodnum As String
        prodnum = ""
        msg_search.Text = "ADDING ITEM"
        ' Repaints now so "ADDING ITEM" shows before the add call runs.
        Me.Refresh()
        ' Exactly one selection is required, and the placeholder message is refused so it is never
        ' cut into a product number.
        If searchresults.SelectedItems.Count = 1 AndAlso searchresults.SelectedItem.ToString <> "No matches for your search." Then
            prodnum = Microsoft.VisualBasic.Left(searchresults.SelectedItem.ToString, 6)
            Form1.txt_prodnum.Text = prodnum
            Form1.btn_productadd.PerformClick()
            Me.BringToFront()
            msg_search.Text = "The item has been added"
        Else
            msg_search.Text = "No item selected"
        End If

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        searchresults.Items.Clear()
        searchterm.Focus()

    End Sub


    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        msg_search.Text = ""
        Me.Hide()
    End Sub
    Private Sub searchontop_Click(sender As System.Object, e As System.EventArgs) Handles searchontop.Click
        ' Stay on top of all other windows at all times
        If searchontop.Text = "Click to stay on top" Then
            Me.TopMost = True
            searchontop.Text = "Click to revert to normal"
            Me.Text = "Always on Top Mode - Search using StampGrab Database"
        Else
            Me.TopMost = False
            searchontop.Text = "Click to stay on top"
            Me.Text = "Search using StampGrab Database"
        End If
    End Sub


End Class

' Holds the main form's helpers and two event handlers. They fetch an image over HTTP, falling
' back to a resource image, and send a fixed email. They also scrape a product page through the
' form's WebBrowser into the product list, fill the upload list and return the form to its login
' tab. The scraper and the load handler both work with files under C:\stampinup. The scraper
' writes the page URL and HTML there and reads them back, and the load handler copies
' userbackground.dat over default.png before showing it.
Imports System.Net
Imports System.Net.Mail
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Drawing.Imaging
Imports System.Windows.Forms.Control
Imports Microsoft.Win32
Imports System.Text.RegularExpressions

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Function GetImage(ByVal URL As String) As Image
        ' The resource image is returned only when the response is not HTTP 200. Error statuses
        ' such as 404 make GetResponse throw a WebException instead, so they never reach this
        ' fallback.
        Dim picture As Image = My.Resources.ResourceManager.GetObject("image1")
        Dim ImgRequest As HttpWebRequest = WebRequest.Create(URL)
        Dim ImgResponse As HttpWebResponse = ImgRequest.GetResponse
        If ImgRequest.HaveResponse AndAlso ImgResponse.StatusCode = HttpStatusCode.OK Then
            ' Read into memory, since an image keeps reading the stream it was made from, so that
            ' the response can be closed and its connection freed.
            Dim ImgData As New MemoryStream
            ImgResponse.GetResponseStream.CopyTo(ImgData)
            picture = Image.FromStream(ImgData)
        End If
        ImgResponse.Close()
        Return picture
    End Function
    Public Sub PlainText()
        Dim mail As New MailMessage()
        mail.From = New MailAddress("me@sender.example")
        mail.To.Add("feedback@mailhost.example")
        mail.Subject = "Comments on StampGrab"
        mail.Body = "this is the body content of the email."
        ' The server is the local machine, and SmtpClient uses its default port because none is
        ' set.
        Dim smtp As New SmtpClient("127.0.0.1")
        smtp.Send(mail)
    End Sub

    Public Sub add_multiproduct(address As String, prodnum As String, msgweb As String)
        Dim filecontents As String = ""
        Dim prod_title As String

        Dim pattern As String
        Dim title As MatchCollection
        Dim sale_prices As MatchCollection
        Dim current_prices As MatchCollection
        Dim standard_prices As MatchCollection

        Dim foundstandard As Match
        Dim foundsale As Match

        Dim foundcurrent As Match
        Dim source As String
        Dim standard_price As String = ""
        Dim current_price As String = ""
        Dim sale_price As String = ""
        prod_title = ""
        web_browser.ScriptErrorsSuppressed = True
        web_browser.Navigate(New System.Uri(address))
        ' DoEvents pumps the UI message loop so the browser can keep loading on this same thread.
        ' Without it, ReadyState would never reach Complete and the loop would spin forever.
        While web_browser.ReadyState <> WebBrowserReadyState.Complete
            Application.DoEvents()
        End While

        ' This is the URL the browser ended on, which can differ from the address requested. It is
        ' checked below for "Default".
        source = web_browser.Url.ToString
        My.Computer.FileSystem.WriteAllText("C:\stampinup\web2.dat", source, False)

        My.Computer.FileSystem.WriteAllText("C:\stampinup\web.dat", web_browser.DocumentText, False)

        If My.Computer.FileSystem.FileExists("C:\stampinup\web2.dat") Then
            filecontents = My.Computer.FileSystem.ReadAllText("C:\stampinup\web2.dat", System.Text.Encoding.ASCII)
            If filecontents.Contains("Default") Then
                msg_proderror.Text = "The product code you entered does not exist in the SIU store"
            Else
                filecontents = My.Computer.FileSystem.ReadAllText("C:\stampinup\web.dat")
                ' The dot does not match line breaks and the star is greedy, so each capture runs
                ' to the last "<" on the same line.
                pattern = "lblItemTitle"">(.*)<"
                title = Regex.Matches(filecontents, pattern)

                standard_prices = Regex.Matches(filecontents, "ctl00_MainContentContainer_lblItemPrice"">\$(.*)<")
                current_prices = Regex.Matches(filecontents, "nonSalePrice"">\$(.*)<")
                sale_prices = Regex.Matches(filecontents, "salePrice"">\$(.*)<")

                ' Each loop keeps only its last match. A field with no match stays "".
                For Each foundtitle As Match In title
                    prod_title = foundtitle.Groups(1).Value
                Next

                For Each foundstandard In standard_prices
                    standard_price = foundstandard.Groups(1).Value
                Next
                For Each foundcurrent In current_prices
                    ' Captures that contain "span" have run on into further markup, so they are
                    ' skipped.
                    If foundcurrent.Groups(1).Value.Contains("span") Then
                    Else
                        current_price = foundcurrent.Groups(1).Value
                    End If
                Next
                For Each foundsale In sale_prices
                    sale_price = foundsale.Groups(1).Value
                Next

                ' For example, product "140001", standard "9.95", no current price, sale "7.95"
                ' and title "Ink" add the entry "140001:  9.95: : 7.95: Ink".
                list_products.Items.Add(prodnum + ":  " + standard_price + ": " + current_price + ": " + sale_price + ": " + prod_title)
                list_products.Text = ""
                list_products.Focus()
                ' msgweb is passed ByVal, so this assignment does not reach the caller.
                msgweb = ""
            End If

        End If

    End Sub

    ''' <summary>
    ''' Each entry is built as folder, then the system's separator, then the file name, for example
    ''' "C:\pics" and "a.png" give "C:\pics\a.png" on Windows. An empty array adds nothing.
    ''' </summary>
    Public Sub populate_uploadlist(ByVal selectedfiles() As System.IO.FileInfo, ByVal foldername As String)
        For Each fi As System.IO.FileInfo In selectedfiles
            upload_list.Items.Add(foldername + System.IO.Path.DirectorySeparatorChar + fi.Name)
        Next
    End Sub



    ''' <summary>
    ''' Because it also handles Me.Enter, this runs again each time the form gets focus, reloading
    ''' the header text and the background.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load, Me.Enter


        Dim background As String
        ' The tabs are cleared and the login tab is reinserted at index 0, so login is the only
        ' and first tab.
        clear_tabs()
        mainpage.TabPages.Insert(0, tab_login)
        color_textlink.BackColor = ColorTranslator.FromHtml("#0000ff")
        color_visited.BackColor = ColorTranslator.FromHtml("#5f9ea0")
        If My.Computer.FileSystem.FileExists("C:\stampinup\imagephrase.dat") Then
            Dim readimageheader As StreamReader = My.Computer.FileSystem.OpenTextFileReader("C:\stampinup\imagephrase.dat")
            ' Only the first line of imagephrase.dat is used. It fills both the link form's header
            ' and this form's label.
            linktoimage.imageheader.Text = readimageheader.ReadLine
            loadedimageheader.Text = linktoimage.imageheader.Text
            readimageheader.Close()
        End If
        If My.Computer.FileSystem.FileExists("c:\stampinup\userbackground.dat") Then
            ' The user's background replaces default.png, so it is what gets shown below. If there
            ' is no user file, the existing default.png is used.
            My.Computer.FileSystem.CopyFile("c:\stampinup\userbackground.dat", "C:\stampinup\default.png", True)
        End If
        background = "C:\stampinup\default.png"
        ' default.png must exist by this point; otherwise Image.FromFile throws
        ' FileNotFoundException. A copy is shown, so that default.png is not held open and the next
        ' load can overwrite it; the picture shown before is released.
        Dim oldbackground As Image = SplitContainer1.Panel1.BackgroundImage
        Using loaded As Image = Image.FromFile(background)
            SplitContainer1.Panel1.BackgroundImage = New Bitmap(loaded)
        End Using
        If oldbackground IsNot Nothing Then oldbackground.Dispose()

        Application.DoEvents()


    End Sub
    ''' <summary>
    ''' The tabs go back to login only, the online and offline choice controls are shown, and mode
    ''' is cleared, so a mode has to be picked again.
    ''' </summary>
    Private Sub btn_login_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_login.Click


        clear_tabs()
        mainpage.TabPages.Insert(0, tab_login)
        btn_offline.Visible = True
        btn_online.Visible = True
        Label25.Visible = True
        Label26.Visible = True
        modebox.Visible = True
        Me.Text = "StampGrab 3.5"
        mode.Text = ""

    End Sub

End Class

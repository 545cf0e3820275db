' Stand-in for three web hosts the program reaches through the http_proxy setting: the craft
' store's web site (product pages, store home, product pictures), the maker's catalog file and the
' license list. Every answer is made from products.dat and the request; the license list always
' refuses. Usage: mono Store.exe PORT
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

''' <summary>
''' Main loads products.dat into Products, keyed by each line's first field and skipping blank or
''' "#" lines, so a repeated number keeps the later line. It then accepts connections on the
''' loopback address only, each on its own background thread. Serve reads a single request line,
''' skips the headers and hands the parsed address to Answer, which picks the reply by host and
''' path. An unknown or missing productID gets a redirect to the store home rather than an error
''' page, and each connection closes after one reply.
''' </summary>
Module Program

    Private ReadOnly Products As New Dictionary(Of String, String())

    Sub Main(args As String())
        For Each line In File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "products.dat"))
            If line <> "" AndAlso Not line.StartsWith("#") Then
                Dim fields = line.Split("|"c)
                Products(fields(0)) = fields
            End If
        Next
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        listener.Start()
        Console.WriteLine("store stand-in listening on 127.0.0.1:" & args(0))
        Do
            Dim client = listener.AcceptTcpClient()
            Dim worker As New Thread(Sub() Serve(client))
            worker.IsBackground = True
            worker.Start()
        Loop
    End Sub

    ' Reads one request in proxy form ("GET http://host/path?query HTTP/1.1"), answers it and closes.
    Private Sub Serve(client As TcpClient)
        Using client
            Dim stream = client.GetStream()
            Dim reader As New StreamReader(stream, Encoding.ASCII)
            Dim requestLine = reader.ReadLine()
            Dim header = reader.ReadLine()
            While Not String.IsNullOrEmpty(header)
                header = reader.ReadLine()
            End While
            Dim parts = If(requestLine, "").Split(" "c)
            If parts.Length < 3 Then Return
            Dim target = parts(1)
            Dim uri As Uri = Nothing
            If Not Uri.TryCreate(target, UriKind.Absolute, uri) Then
                Reply(stream, "404 Not Found", "text/plain", Encoding.ASCII.GetBytes("not found"))
                Return
            End If
            Console.WriteLine(requestLine)
            Answer(stream, uri)
        End Using
    End Sub

    Private Sub Answer(stream As Stream, uri As Uri)
        Dim host = uri.Host.ToLowerInvariant()
        Dim pagePath = uri.AbsolutePath.ToLowerInvariant()
        Dim query = Web.HttpUtility.ParseQueryString(uri.Query)
        If host = "licensing.example" Then
            Reply(stream, "403 Forbidden", "text/plain", Encoding.ASCII.GetBytes("forbidden"))
        ElseIf host = "vendor-site.example" AndAlso pagePath = "/siucatalog.dat" Then
            Dim catalog As New StringBuilder()
            For Each p In Products.Values
                catalog.Append(p(0) & "|" & p(2) & "|" & p(4) & vbCrLf)
            Next
            Reply(stream, "200 OK", "text/plain", Encoding.UTF8.GetBytes(catalog.ToString()))
        ElseIf host = "www.stampinup.com" AndAlso pagePath = "/ecweb/productdetails.aspx" Then
            Dim number = query("productID")
            If number Is Nothing OrElse Not Products.ContainsKey(number) Then
                Dim redirect = "HTTP/1.1 302 Found" & vbCrLf & "Location: http://www.stampinup.com/ECWeb/Default.aspx" & vbCrLf &
                    "Content-Length: 0" & vbCrLf & "Connection: close" & vbCrLf & "Proxy-Connection: close" & vbCrLf & vbCrLf
                Dim bytes = Encoding.ASCII.GetBytes(redirect)
                stream.Write(bytes, 0, bytes.Length)
                Return
            End If
            Reply(stream, "200 OK", "text/html", Encoding.UTF8.GetBytes(ProductPage(Products(number))))
        ElseIf host = "www.stampinup.com" AndAlso pagePath = "/ecweb/default.aspx" Then
            Reply(stream, "200 OK", "text/html", Encoding.UTF8.GetBytes(HomePage(query("dbwsdemoid"))))
        ElseIf host = "www.stampinup.com" AndAlso pagePath.StartsWith("/images/ec/") AndAlso pagePath.EndsWith("s.jpg") _
            AndAlso Products.ContainsKey(Path.GetFileName(pagePath).Replace("s.jpg", "")) Then
            Reply(stream, "200 OK", "image/jpeg", Picture())
        Else
            Reply(stream, "404 Not Found", "text/plain", Encoding.ASCII.GetBytes("not found"))
        End If
    End Sub

    Private Function ProductPage(p As String()) As String
        Dim page As New StringBuilder()
        page.AppendLine("<html><head><title>" & p(4) & "</title></head><body>")
        page.AppendLine("<span id=""ctl00_MainContentContainer_lblItemTitle"">" & p(4) & "</span>")
        page.AppendLine("<span id=""ctl00_MainContentContainer_lblItemPrice"">$" & p(1) & "</span>")
        page.AppendLine("<span class=""nonSalePrice"">$" & p(2) & "</span>")
        If p(3) <> "" Then page.AppendLine("<span class=""salePrice"">$" & p(3) & "</span>")
        page.AppendLine("</body></html>")
        Return page.ToString()
    End Function

    ' Links to every product, with other six-digit numbers that are no product around them.
    Private Function HomePage(demoid As String) As String
        Dim page As New StringBuilder()
        page.AppendLine("<html><head><title>Online store</title></head><body>")
        page.AppendLine("<p>Welcome to the store of demonstrator " & demoid & ". Call 555010 or order before 202701.</p>")
        For Each p In Products.Values
            page.AppendLine("<a href=""/ECWeb/ProductDetails.aspx?productID=" & p(0) & "&dbwsdemoid=" & demoid & """>" & p(4) & "</a><br>")
        Next
        page.AppendLine("</body></html>")
        Return page.ToString()
    End Function

    ' A blank picture stands for the product photos.
    Private Function Picture() As Byte()
        Using bmp As New Drawing.Bitmap(100, 100), g = Drawing.Graphics.FromImage(bmp), ms As New MemoryStream()
            g.Clear(Drawing.Color.White)
            bmp.Save(ms, Drawing.Imaging.ImageFormat.Jpeg)
            Return ms.ToArray()
        End Using
    End Function

    Private Sub Reply(stream As Stream, status As String, type As String, body As Byte())
        Dim head = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Type: " & type & vbCrLf &
            "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & "Proxy-Connection: close" & vbCrLf & vbCrLf)
        stream.Write(head, 0, head.Length)
        stream.Write(body, 0, body.Length)
    End Sub
End Module

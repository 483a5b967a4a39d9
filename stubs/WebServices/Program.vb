' Stand-in for the four web servers that Smart Leech names and that can't be reached here: the
' vendor's status and news site (syrito.example), the leech service (transload.me, over https), the
' URL shortener (tinyurl.com) and the vendor's support page (www.vendor.example). The program reaches it
' through http_proxy: this is an HTTP proxy on 127.0.0.1 that answers for those hosts itself (https
' comes as CONNECT and is served with a certificate for transload.me) and with 502 for any other host.
' Usage: WebServices PORT [STATUS [CERT.pem KEY.pem]]; STATUS is what st.php answers (default 1).
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports System.Web

Module Program
    Private Status As String = "1"
    Private Certificate As X509Certificate2
    ' A leeched link's key and a short link's code are their places in these lists.
    Private ReadOnly Leeched As New List(Of String)
    Private ReadOnly Shortened As New List(Of String)
    Private ReadOnly Site As String = Path.Combine(AppContext.BaseDirectory, "www")

    Sub Main(args As String())
        If args.Length > 1 Then Status = args(1)
        If args.Length > 3 Then Certificate = X509Certificate2.CreateFromPemFile(args(2), args(3))
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        listener.Start()
        Console.WriteLine("Web services stand-in on 127.0.0.1:" & args(0) & ", status " & Status)
        Do
            Dim client = listener.AcceptTcpClient()
            Task.Run(Sub() Serve(client))
        Loop
    End Sub

    Private Sub Serve(client As TcpClient)
        Using client
            Dim stream As Stream = client.GetStream()
            Dim request = ReadRequestLine(stream).Split(" "c)
            If request(0) = "CONNECT" Then
                If request(1) <> "transload.me:443" OrElse Certificate Is Nothing Then
                    Reply(stream, HttpStatusCode.BadGateway, "No such host")
                    Return
                End If
                Send(stream, Encoding.ASCII.GetBytes("HTTP/1.1 200 Connection established" & vbCrLf & vbCrLf))
                Dim tls As New SslStream(stream)
                tls.AuthenticateAsServer(Certificate)
                stream = tls
                request = ReadRequestLine(stream).Split(" "c)
                request(1) = "https://transload.me" & request(1)
            End If
            Answer(stream, New Uri(request(1)))
        End Using
    End Sub

    ''' <summary>Reads a request's head and returns its first line.</summary>
    Private Function ReadRequestLine(stream As Stream) As String
        Dim head As New StringBuilder()
        Do Until head.ToString().EndsWith(vbCrLf & vbCrLf)
            Dim b = stream.ReadByte()
            If b < 0 Then Exit Do
            head.Append(ChrW(b))
        Loop
        Return head.ToString().Split({vbCrLf}, StringSplitOptions.None)(0)
    End Function

    Private Sub Answer(stream As Stream, url As Uri)
        Dim query = HttpUtility.ParseQueryString(url.Query)
        Dim segments = url.AbsolutePath.Split("/"c)
        Dim page = Path.Combine(Site, url.Host & url.AbsolutePath)
        Select Case url.Host & url.AbsolutePath
            Case "syrito.example/info/smart-leech/st.php"
                Reply(stream, HttpStatusCode.OK, Status)
            Case "transload.me/download2.php"
                Reply(stream, HttpStatusCode.OK, Leech(query("my_url")))
            Case "tinyurl.com/api-create.php"
                If String.IsNullOrEmpty(query("url")) Then
                    Reply(stream, HttpStatusCode.BadRequest, "Error")
                Else
                    Reply(stream, HttpStatusCode.OK, "http://tinyurl.com/" & Keep(Shortened, query("url")))
                End If
            Case Else
                Dim key As Integer
                If url.Host = "tinyurl.com" AndAlso segments.Length = 2 AndAlso Integer.TryParse(segments(1), key) AndAlso key < Shortened.Count Then
                    Reply(stream, HttpStatusCode.MovedPermanently, "", Shortened(key))
                ElseIf url.Host = "transload.me" AndAlso segments.Length = 4 AndAlso segments(1) = "get" AndAlso Integer.TryParse(segments(2), key) AndAlso key < Leeched.Count Then
                    Reply(stream, HttpStatusCode.OK, "File " & segments(3) & ", leeched from " & Leeched(key) & vbLf, contentType:="application/octet-stream")
                ElseIf File.Exists(page) Then
                    Reply(stream, HttpStatusCode.OK, File.ReadAllText(page), contentType:="text/html")
                ElseIf {"syrito.example", "transload.me", "tinyurl.com", "www.vendor.example"}.Contains(url.Host) Then
                    Reply(stream, HttpStatusCode.NotFound, "Not found")
                Else
                    Reply(stream, HttpStatusCode.BadGateway, "No such host")
                End If
        End Select
    End Sub

    ''' <summary>The leech service's answer: a direct http:// link for each line that is a link, and a
    ''' short error, with no link, for each line that is not.</summary>
    Private Function Leech(links As String) As String
        Dim answer As New StringBuilder()
        For Each line In If(links, "").Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim link As Uri = Nothing
            If Uri.TryCreate(line.Trim(), UriKind.Absolute, link) AndAlso (link.Scheme = "http" OrElse link.Scheme = "https") Then
                Dim name = Path.GetFileName(link.AbsolutePath)
                If name = "" Then name = "file"
                answer.Append("Direct link: http://transload.me/get/" & Keep(Leeched, link.AbsoluteUri) & "/" & name & vbLf)
            Else
                answer.Append("Error: not a link." & vbLf)
            End If
        Next
        Return answer.ToString()
    End Function

    Private Function Keep(list As List(Of String), value As String) As Integer
        SyncLock list
            list.Add(value)
            Return list.Count - 1
        End SyncLock
    End Function

    Private Sub Reply(stream As Stream, code As HttpStatusCode, body As String, Optional location As String = Nothing, Optional contentType As String = "text/plain")
        Dim data = Encoding.UTF8.GetBytes(body)
        Dim head = "HTTP/1.1 " & CInt(code) & " " & code.ToString() & vbCrLf &
            "Content-Type: " & contentType & "; charset=utf-8" & vbCrLf &
            "Content-Length: " & data.Length & vbCrLf & "Connection: close" & vbCrLf
        If location IsNot Nothing Then head &= "Location: " & location & vbCrLf
        Send(stream, Encoding.ASCII.GetBytes(head & vbCrLf))
        Send(stream, data)
    End Sub

    Private Sub Send(stream As Stream, data As Byte())
        stream.Write(data, 0, data.Length)
        stream.Flush()
    End Sub
End Module

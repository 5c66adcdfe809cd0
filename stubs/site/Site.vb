' Stand-in for the game's web servers, which no run or test may reach. A small HTTP server on
' 127.0.0.1 that the browser engine reaches as its http proxy (http_proxy): it answers any host and
' path from a folder laid out as <folder>/<host>/<path>, a path ending in "/" as its index.html, a
' query as part of the file name (<path>?<query>) where there is such a file, 404 for a page it doesn't
' have, and prints one line per request with the full URL it was asked for.
' Usage: GameSite.exe <folder> <port>
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Public Module Site

    Public Sub Main(ByVal args As String())
        Dim folder As String = args(0)
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(1)))
        listener.Start()
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Threading.ThreadPool.QueueUserWorkItem(Sub() Answer(client, folder))
        Loop
    End Sub

    Private Sub Answer(ByVal client As TcpClient, ByVal folder As String)
        Using client
            Dim stream As NetworkStream = client.GetStream()
            Dim reader As New StreamReader(stream, Encoding.ASCII)
            Dim request As String() = (reader.ReadLine() & "").Split(" "c)
            Dim host As String = ""
            Dim line As String = reader.ReadLine()
            While Not String.IsNullOrEmpty(line)
                If line.StartsWith("Host:", StringComparison.OrdinalIgnoreCase) Then host = line.Substring(5).Trim()
                line = reader.ReadLine()
            End While
            If request.Length < 2 Then Return
            Dim target As String = request(1)
            If target.StartsWith("/") Then target = "http://" & host & target
            If request(0) = "CONNECT" Then target = "https://" & target & "/"
            Console.WriteLine(target)

            Dim body As Byte() = Nothing
            Dim url As Uri = Nothing
            If Uri.TryCreate(target, UriKind.Absolute, url) AndAlso request(0) <> "CONNECT" Then
                Dim file As String = Path.Combine(folder, url.Host, Uri.UnescapeDataString(url.AbsolutePath).TrimStart("/"c))
                If file.EndsWith("/") OrElse Directory.Exists(file) Then file = Path.Combine(file, "index.html")
                If IO.File.Exists(file & Uri.UnescapeDataString(url.Query)) Then file &= Uri.UnescapeDataString(url.Query)
                If IO.File.Exists(file) Then body = IO.File.ReadAllBytes(file)
            End If
            Dim head As String
            If body Is Nothing Then
                body = Encoding.UTF8.GetBytes("<HTML><HEAD><TITLE>404 Not Found</TITLE></HEAD><BODY>404 Not Found</BODY></HTML>")
                head = "HTTP/1.0 404 Not Found"
            Else
                head = "HTTP/1.0 200 OK"
            End If
            Dim header As Byte() = Encoding.ASCII.GetBytes(head & vbCrLf & "Content-Type: text/html" & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
            stream.Write(header, 0, header.Length)
            stream.Write(body, 0, body.Length)
        End Using
    End Sub
End Module

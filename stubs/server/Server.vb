' Stand-in for the program's download server and the sites it reads (www.designsearch.example,
' files.example, and any site given to the favicon extractor), reached through http_proxy.
' It answers proxy-form requests ("GET http://host/path HTTP/1.1") from a folder:
' FOLDER/host/path when that file or folder is there, else FOLDER/path; a folder gives its
' index.html; anything else is 404.
' Usage: mono server.exe PORT FOLDER
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module Server
    Private root As String

    Sub Main(ByVal args As String())
        root = Path.GetFullPath(args(1))
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Console.WriteLine("serving " & root & " on 127.0.0.1:" & args(0))
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim worker As New Thread(Sub() Answer(client))
            worker.IsBackground = True
            worker.Start()
        Loop
    End Sub

    Private Sub Answer(ByVal client As TcpClient)
        Try
            Using stream As NetworkStream = client.GetStream()
                Dim reader As New StreamReader(stream, Encoding.ASCII)
                Dim request As String() = reader.ReadLine().Split(" "c)
                Dim host As String = ""
                Dim line As String = reader.ReadLine()
                While Not String.IsNullOrEmpty(line)
                    If line.StartsWith("Host:", StringComparison.OrdinalIgnoreCase) Then host = line.Substring(5).Trim()
                    line = reader.ReadLine()
                End While
                Dim target As String = request(1)
                If target.StartsWith("http://", StringComparison.OrdinalIgnoreCase) Then
                    Dim address As New Uri(target)
                    host = address.Host
                    target = address.AbsolutePath
                End If
                Dim relative As String = Uri.UnescapeDataString(target.Split("?"c)(0)).TrimStart("/"c)
                Dim file As String = Path.Combine(root, host.Split(":"c)(0), relative)
                If Not IO.File.Exists(file) AndAlso Not Directory.Exists(file) Then file = Path.Combine(root, relative)
                ' A folder, the site's root included, is answered with its index page.
                If Directory.Exists(file) Then file = Path.Combine(file, "index.html")
                Dim body As Byte(), status As String
                If request(0) = "GET" AndAlso IO.File.Exists(file) AndAlso Path.GetFullPath(file).StartsWith(root) Then
                    body = IO.File.ReadAllBytes(file)
                    status = "200 OK"
                Else
                    body = Encoding.ASCII.GetBytes("not found")
                    status = "404 Not Found"
                End If
                Console.WriteLine(status & " " & request(1))
                Dim type As String = If(file.EndsWith(".html"), "text/html; charset=utf-8", "application/octet-stream")
                ' A client that came through a proxy reads Proxy-Connection, not Connection: without it Mono
                ' keeps the closed connection for its next request, which then fails.
                Dim head As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Type: " & type & vbCrLf &
                    "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & "Proxy-Connection: close" & vbCrLf & vbCrLf)
                stream.Write(head, 0, head.Length)
                stream.Write(body, 0, body.Length)
            End Using
        Catch ex As Exception
            Console.WriteLine("error: " & ex.Message)
        Finally
            client.Close()
        End Try
    End Sub
End Module

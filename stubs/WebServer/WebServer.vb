' Stand-in for the union's web server (it can't be had here): a small HTTP server on 127.0.0.1 that the
' program reaches through http_proxy, so its own addresses (http://updates.example/..., http://racefiles.example/...)
' stay as they are. It serves the files under its root folder by the URL's path, whatever the host; it answers
' GET and HEAD (404 for a missing file) and stores the body of a PUT or POST at the path, so a later GET returns it.
' Usage: mono WebServer.exe [port (default 8089)] [root-folder (default: the www folder beside the exe)]
Imports System
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module WebServer
    Private Root As String

    Sub Main(args As String())
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 8089)
        Root = Path.GetFullPath(If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "www")))
        Directory.CreateDirectory(Root)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("Web server stand-in on 127.0.0.1:" & port & ", serving " & Root)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Handle(client))
            t.IsBackground = True
            t.Start()
        Loop
    End Sub

    Private Sub Handle(client As TcpClient)
        Try
            Using stream As NetworkStream = client.GetStream()
                ' Request line and headers, up to the blank line.
                Dim lines As String() = ReadHead(stream).Split(New String() {vbCrLf}, StringSplitOptions.None)
                Dim parts As String() = lines(0).Split(" "c)
                Dim method As String = parts(0).ToUpperInvariant()
                Dim target As String = parts(1)
                Dim headers As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                For Each line As String In lines.Skip(1)
                    Dim colon As Integer = line.IndexOf(":"c)
                    If colon > 0 Then headers(line.Substring(0, colon).Trim()) = line.Substring(colon + 1).Trim()
                Next

                ' Through a proxy the target is an absolute URI; serve by its path alone.
                Dim urlPath As String = If(target.StartsWith("/"), target, New Uri(target).AbsolutePath)
                If urlPath.Contains("?") Then urlPath = urlPath.Substring(0, urlPath.IndexOf("?"c))
                urlPath = Uri.UnescapeDataString(urlPath)
                Dim file As String = Path.GetFullPath(Path.Combine(Root, urlPath.TrimStart("/"c)))

                Dim status As String
                Dim body As Byte() = New Byte() {}
                Dim contentType As String = "text/plain"
                If Not file.StartsWith(Root & Path.DirectorySeparatorChar) Then
                    status = "403 Forbidden"
                ElseIf method = "GET" OrElse method = "HEAD" Then
                    If IO.File.Exists(file) Then
                        status = "200 OK"
                        body = IO.File.ReadAllBytes(file)
                        contentType = If(file.EndsWith(".xml", StringComparison.OrdinalIgnoreCase), "text/xml", "application/octet-stream")
                    Else
                        status = "404 Not Found"
                    End If
                ElseIf method = "PUT" OrElse method = "POST" Then
                    If headers.ContainsKey("Expect") Then WriteText(stream, "HTTP/1.1 100 Continue" & vbCrLf & vbCrLf)
                    Dim length As Long = If(headers.ContainsKey("Content-Length"), Long.Parse(headers("Content-Length")), 0)
                    Dim existed As Boolean = IO.File.Exists(file)
                    Directory.CreateDirectory(Path.GetDirectoryName(file))
                    Using output As New FileStream(file, FileMode.Create)
                        CopyBytes(stream, output, length)
                    End Using
                    status = If(existed, "200 OK", "201 Created")
                Else
                    status = "405 Method Not Allowed"
                End If

                WriteText(stream, "HTTP/1.1 " & status & vbCrLf &
                                  "Content-Type: " & contentType & vbCrLf &
                                  "Content-Length: " & body.Length & vbCrLf &
                                  "Connection: close" & vbCrLf & vbCrLf)
                If method <> "HEAD" Then stream.Write(body, 0, body.Length)
                Console.WriteLine(DateTime.Now.ToString("HH:mm:ss") & " " & method & " " & target & " -> " & status)
            End Using
        Catch ex As Exception
            Console.WriteLine(DateTime.Now.ToString("HH:mm:ss") & " error: " & ex.Message)
        Finally
            client.Close()
        End Try
    End Sub

    Private Function ReadHead(stream As Stream) As String
        Dim head As New List(Of Byte)
        Do
            Dim b As Integer = stream.ReadByte()
            If b < 0 Then Throw New IOException("connection closed before the request ended")
            head.Add(CByte(b))
        Loop Until head.Count >= 4 AndAlso head(head.Count - 4) = 13 AndAlso head(head.Count - 3) = 10 AndAlso
                   head(head.Count - 2) = 13 AndAlso head(head.Count - 1) = 10
        Return Encoding.ASCII.GetString(head.ToArray(), 0, head.Count - 4)
    End Function

    Private Sub CopyBytes(input As Stream, output As Stream, length As Long)
        Dim buffer(65535) As Byte
        Do While length > 0
            Dim n As Integer = input.Read(buffer, 0, CInt(Math.Min(buffer.Length, length)))
            If n <= 0 Then Throw New IOException("connection closed before the body ended")
            output.Write(buffer, 0, n)
            length -= n
        Loop
    End Sub

    Private Sub WriteText(stream As Stream, text As String)
        Dim bytes As Byte() = Encoding.ASCII.GetBytes(text)
        stream.Write(bytes, 0, bytes.Length)
    End Sub
End Module

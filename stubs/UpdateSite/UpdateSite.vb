' Stand-in for Jubiho's update site (www.notes-site.example), which cannot be reached from
' here: a small HTTP server on 127.0.0.1 that serves the files of a folder. Jubiho reaches it
' as its proxy (http_proxy), so a request names the site's full address; its path picks the
' file. Usage: UpdateSite.exe [folder] [port]
Public Module UpdateSite
    Sub Main(ByVal args As String())
        Serve(If(args.Length > 0, args(0), "www"), If(args.Length > 1, CInt(args(1)), 8731))
    End Sub

    Public Sub Serve(ByVal folder As String, ByVal port As Integer)
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, port)
        listener.Start()
        Do
            Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                Dim reader As New IO.StreamReader(stream)
                Dim target As String = reader.ReadLine().Split(" "c)(1)
                Do While reader.ReadLine() <> ""
                Loop
                Dim file As String = IO.Path.Combine(folder, New Uri(New Uri("http://localhost"), target).AbsolutePath.TrimStart("/"c))
                Dim status As String = "200 OK"
                Dim body As Byte() = {}
                If IO.File.Exists(file) Then body = IO.File.ReadAllBytes(file) Else status = "404 Not Found"
                Dim head As Byte() = Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                stream.Write(head, 0, head.Length)
                stream.Write(body, 0, body.Length)
            End Using
        Loop
    End Sub
End Module

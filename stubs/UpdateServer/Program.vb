' Stand-in for the update server that updt downloads its text from: it serves the files of a folder
' at the request's path (404 where there is none) on a port on 127.0.0.1. A run reaches it through
' http_proxy=http://127.0.0.1:PORT, so the program's own URL stays as it is.
Public Module Program
    Sub Main(args As String())
        Dim port As Integer = If(args.Length > 1, CInt(args(1)), 8080)
        Console.WriteLine("Serving " & args(0) & " on 127.0.0.1:" & port)
        Serve(args(0), port)
    End Sub

    Public Sub Serve(folder As String, port As Integer)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Do
            Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                Dim reader As New IO.StreamReader(stream)
                ' "GET /path HTTP/1.1", or "GET http://host/path HTTP/1.1" when asked as a proxy.
                Dim target As String = reader.ReadLine().Split(" "c)(1)
                Do While reader.ReadLine() <> ""
                Loop
                Dim path As String = New Uri(New Uri("http://127.0.0.1/"), target).AbsolutePath
                Dim file As String = IO.Path.Combine(folder, Uri.UnescapeDataString(path).TrimStart("/"c))
                Console.WriteLine("GET " & path)
                Dim found As Boolean = IO.File.Exists(file)
                Dim body As Byte() = If(found, IO.File.ReadAllBytes(file), New Byte() {})
                Dim header As Byte() = Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & If(found, "200 OK", "404 Not Found") & vbCrLf &
                    "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                stream.Write(header, 0, header.Length)
                stream.Write(body, 0, body.Length)
            End Using
        Loop
    End Sub
End Module

' Stand-in for the maker's version server, which can't be reached here.
' Usage: mono VersionServer.exe PORT VERSION
' Listens on 127.0.0.1:PORT and answers a GET for /v/tadc.txt with VERSION as plain text; any
' other path gets 404. The request line may carry the bare path or the whole address, as a
' client sends it to a proxy (http_proxy=http://127.0.0.1:PORT).
Module VersionServer

    Sub Main(ByVal args() As String)
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                Dim stream As NetworkStream = client.GetStream()
                Dim reader As New StreamReader(stream)
                ' Request line: GET TARGET HTTP/1.1; the headers that follow end with an empty line.
                Dim parts() As String = (reader.ReadLine() & "").Split(" "c)
                Do While reader.ReadLine() <> String.Empty
                Loop
                Dim target As String = If(parts.Length > 1, parts(1), String.Empty)
                If target.StartsWith("http://") Then target = target.Substring(target.IndexOf("/"c, 7))
                Dim found As Boolean = parts(0) = "GET" AndAlso target = "/v/tadc.txt"
                Dim body As String = If(found, args(1), "Not Found")
                Dim writer As New StreamWriter(stream)
                writer.Write("HTTP/1.1 " & If(found, "200 OK", "404 Not Found") & vbCrLf &
                             "Content-Type: text/plain" & vbCrLf &
                             "Content-Length: " & Text.Encoding.UTF8.GetByteCount(body) & vbCrLf &
                             "Connection: close" & vbCrLf & vbCrLf & body)
                writer.Flush()
            End Using
        Loop
    End Sub

End Module

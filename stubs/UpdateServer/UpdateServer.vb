' Stand-in for the program's update server, not the real one. The program's requests reach it
' as they reach an HTTP proxy (http_proxy=http://127.0.0.1:<port>), with the URL in absolute
' form; it answers with the file at the URL's path below a folder, or 404 where there is none.
' Usage: UpdateServer.exe <port> <folder>; it listens on 127.0.0.1 alone.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Public Module UpdateServer

    Public Sub Main(args As String())
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Serve(listener, args(1))
    End Sub

    ' Answers the requests that come to a started listener, one at a time, for good
    Public Sub Serve(listener As TcpListener, folder As String)
        Do
            Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                Dim reader As New StreamReader(stream, Encoding.ASCII)
                Dim target = reader.ReadLine().Split(" "c)(1)
                ' Headers end at the first empty line
                Do While reader.ReadLine() <> ""
                Loop
                Dim file = Path.Combine(folder, New Uri(target).AbsolutePath.TrimStart("/"c))
                Dim status = "404 Not Found"
                Dim body As Byte() = {}
                If IO.File.Exists(file) Then
                    status = "200 OK"
                    body = IO.File.ReadAllBytes(file)
                End If
                Dim head = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Type: text/html" & vbCrLf &
                    "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                stream.Write(head, 0, head.Length)
                stream.Write(body, 0, body.Length)
            End Using
        Loop
    End Sub

End Module

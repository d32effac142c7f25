' Stand-in for the guide author's web server, which can't be reached from here.
' Usage: VersionServer PORT FOLDER. Listens on 127.0.0.1:PORT and serves the files under FOLDER by the
' path of the requested URL (404 where no such file), also when it is asked as an HTTP proxy, whose
' request line carries the whole URL: run the program with http_proxy=http://127.0.0.1:PORT.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Public Module VersionServer
    Public Sub Main(ByVal args As String())
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Do
            Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                Dim reader As New StreamReader(stream, Encoding.ASCII)
                Dim target As String = reader.ReadLine().Split(" "c)(1)
                Do While reader.ReadLine() <> ""
                Loop
                Dim urlPath As String = New Uri(New Uri("http://localhost/"), target).AbsolutePath
                Dim localPath As String = Path.Combine(args(1), Uri.UnescapeDataString(urlPath).TrimStart("/"c))
                Dim status As String = "404 Not Found"
                Dim body As Byte() = New Byte() {}
                If File.Exists(localPath) Then
                    status = "200 OK"
                    body = File.ReadAllBytes(localPath)
                End If
                Dim head As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Type: text/plain" & vbCrLf & _
                    "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                stream.Write(head, 0, head.Length)
                stream.Write(body, 0, body.Length)
            End Using
        Loop
    End Sub
End Module

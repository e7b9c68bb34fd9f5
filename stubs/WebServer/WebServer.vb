' Stand-in for the web sites the program fetches with WebRequest and WebClient (the update texts and
' the channel pages). It is an HTTP proxy on 127.0.0.1: a proxied request for http://host/path is
' answered with the file <folder>/host/path (the query is ignored), or 404 when there is none.
' Usage: WebServer <folder> <port>
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Public Module WebServer

    Sub Main(ByVal args As String())
        Listen(args(0), CInt(args(1)))
        Thread.Sleep(Timeout.Infinite)
    End Sub

    ''' <summary>Serves the folder on 127.0.0.1 in the background; returns the port (0 picks one).</summary>
    Public Function Listen(ByVal folder As String, ByVal port As Integer) As Integer
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim server As New Thread(Sub()
                                     Do
                                         Using client As TcpClient = listener.AcceptTcpClient()
                                             Answer(client.GetStream(), folder)
                                         End Using
                                     Loop
                                 End Sub)
        server.IsBackground = True
        server.Start()
        Return CType(listener.LocalEndpoint, IPEndPoint).Port
    End Function

    Private Sub Answer(ByVal stream As NetworkStream, ByVal folder As String)
        Dim reader As New StreamReader(stream, Encoding.ASCII)
        Dim target As New Uri(reader.ReadLine().Split(" "c)(1))
        Do While reader.ReadLine() <> ""
        Loop
        Dim file As String = Path.Combine(folder, target.Host, Uri.UnescapeDataString(target.AbsolutePath.TrimStart("/"c)))
        Dim status As String = "200 OK"
        Dim body As Byte()
        If IO.File.Exists(file) Then
            body = IO.File.ReadAllBytes(file)
        Else
            status = "404 Not Found"
            body = Encoding.ASCII.GetBytes("Not found")
        End If
        Dim head As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(head, 0, head.Length)
        stream.Write(body, 0, body.Length)
    End Sub

End Module

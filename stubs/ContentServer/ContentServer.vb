' Stand-in for the outside web servers that the programs read from (the content server, the radio
' stations). Programs reach it through http_proxy=127.0.0.1:PORT: a request for
' http://any.host/some/path is answered with the file FOLDER/some/path, or 404 where there is none.
' https://www.content-server.example/some/path is answered the same way, over TLS.
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Cryptography.X509Certificates
Imports System.Threading

Public Class ContentServer
    Private ReadOnly folder As String
    Private ReadOnly listener As TcpListener
    Private Shared ReadOnly certificate As New X509Certificate2(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "content-server.pfx"))

    Public Sub New(ByVal folder As String, ByVal port As Integer)
        Me.folder = Path.GetFullPath(folder)
        listener = New TcpListener(IPAddress.Loopback, port)
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public Sub Start()
        listener.Start()
        Dim accepting As New Thread(AddressOf AcceptLoop)
        accepting.IsBackground = True
        accepting.Start()
    End Sub

    Public Sub [Stop]()
        listener.Stop()
    End Sub

    Private Sub AcceptLoop()
        Try
            While True
                Dim client As TcpClient = listener.AcceptTcpClient()
                Dim worker As New Thread(AddressOf Answer)
                worker.IsBackground = True
                worker.Start(client)
            End While
        Catch ex As Exception
            ' The listener was stopped.
        End Try
    End Sub

    Private Sub Answer(ByVal state As Object)
        Using client As TcpClient = CType(state, TcpClient), stream As NetworkStream = client.GetStream()
            Dim requestLine As String = ReadHead(New StreamReader(stream))
            If requestLine IsNot Nothing AndAlso requestLine.StartsWith("CONNECT ") Then
                ' An https address comes as CONNECT host:443; its request follows inside TLS, under
                ' the certificate content-server.pfx (www.content-server.example).
                Dim established As Byte() = Text.Encoding.ASCII.GetBytes("HTTP/1.1 200 Connection established" & vbCrLf & vbCrLf)
                stream.Write(established, 0, established.Length)
                Using secure As New SslStream(stream, True)
                    Try
                        secure.AuthenticateAsServer(certificate)
                    Catch ex As IOException
                        ' The client refused the certificate and hung up.
                        Return
                    End Try
                    Reply(secure, ReadHead(New StreamReader(secure)))
                End Using
            Else
                Reply(stream, requestLine)
            End If
            ' Closing with the client's bytes unread would reset the connection and could lose the
            ' answer on its way, so the client is told the answer is whole and heard out first.
            client.Client.Shutdown(SocketShutdown.Send)
            stream.ReadTimeout = 1000
            Dim rest(1023) As Byte
            Try
                While stream.Read(rest, 0, rest.Length) > 0
                End While
            Catch ex As IOException
                ' The client kept the connection open past the wait, or reset it.
            End Try
        End Using
    End Sub

    ''' <summary>Reads a request's line and headers, and returns the line.</summary>
    Private Shared Function ReadHead(ByVal reader As StreamReader) As String
        Dim requestLine As String = reader.ReadLine()
        ' The headers are read and left unused.
        While Not String.IsNullOrEmpty(reader.ReadLine())
        End While
        Return requestLine
    End Function

    Private Sub Reply(ByVal stream As Stream, ByVal requestLine As String)
        If requestLine Is Nothing Then Return
        Dim target As String = requestLine.Split(" "c)(1)
        Dim address As Uri = New Uri(New Uri("http://localhost/"), target)
        Dim file As String = Path.Combine(folder, Uri.UnescapeDataString(address.AbsolutePath).TrimStart("/"c))
        Dim body As Byte()
        Dim status As String
        If IO.File.Exists(file) Then
            status = "200 OK"
            body = IO.File.ReadAllBytes(file)
        Else
            status = "404 Not Found"
            body = New Byte() {}
        End If
        Dim head As Byte() = Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(head, 0, head.Length)
        stream.Write(body, 0, body.Length)
    End Sub

    ''' <summary>ContentServer FOLDER [PORT]: serves FOLDER on 127.0.0.1:PORT (default 8080) until stopped.</summary>
    Public Shared Sub Main(ByVal args As String())
        Dim server As New ContentServer(args(0), If(args.Length > 1, CInt(args(1)), 8080))
        server.Start()
        Console.WriteLine("Serving " & server.folder & " on 127.0.0.1:" & server.Port)
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Class

' Stand-in for the outside web servers that the programs read from (the content server, the radio
' stations). Programs reach it through http_proxy=127.0.0.1:PORT: a request for
' http://any.host/some/path is answered with the file FOLDER/some/path, or 404 where there is none.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Class ContentServer
    Private ReadOnly folder As String
    Private ReadOnly listener As TcpListener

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
            Dim reader As New StreamReader(stream)
            Dim requestLine As String = reader.ReadLine()
            ' The headers are read and left unused.
            While Not String.IsNullOrEmpty(reader.ReadLine())
            End While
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
        End Using
    End Sub

    ''' <summary>ContentServer FOLDER [PORT]: serves FOLDER on 127.0.0.1:PORT (default 8080) until stopped.</summary>
    Public Shared Sub Main(ByVal args As String())
        Dim server As New ContentServer(args(0), If(args.Length > 1, CInt(args(1)), 8080))
        server.Start()
        Console.WriteLine("Serving " & server.folder & " on 127.0.0.1:" & server.Port)
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Class

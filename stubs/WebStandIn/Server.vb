' Stand-in for the web servers that RalviLio asks (the publisher's hosts, the weather service,
' the IP service, the licence key lists), none of which can be reached here. The program reaches
' it through http_proxy: each request line carries the absolute address asked. A file of
' www/<host>/<path> answers that address; Routes may answer an address by code instead.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Partial Public Class Server
    Private ReadOnly _root As String
    Private _listener As TcpListener

    ''' <summary>Answers by code: given the address asked and the caller's address, the body, or Nothing.</summary>
    Public ReadOnly Routes As New List(Of Func(Of Uri, IPAddress, Byte()))

    Public Sub New(root As String)
        _root = root
        AjouterServices(root)
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(_listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    ''' <summary>Listens on 127.0.0.1 (port 0 takes a free one).</summary>
    Public Sub Start(port As Integer)
        _listener = New TcpListener(IPAddress.Loopback, port)
        _listener.Start()
        Dim t As New Thread(AddressOf Accept) With {.IsBackground = True}
        t.Start()
    End Sub

    Public Sub [Stop]()
        _listener.Stop()
    End Sub

    Private Sub Accept()
        Do
            Dim client As TcpClient
            Try
                client = _listener.AcceptTcpClient()
            Catch ex As SocketException
                Return
            Catch ex As ObjectDisposedException
                Return
            End Try
            ThreadPool.QueueUserWorkItem(Sub() Serve(client))
        Loop
    End Sub

    Private Sub Serve(client As TcpClient)
        Using client
            Dim stream = client.GetStream()
            Dim reader As New StreamReader(stream, Encoding.ASCII)
            Dim requestLine = reader.ReadLine()
            If requestLine Is Nothing Then Return
            Dim host As String = Nothing
            Do
                Dim header = reader.ReadLine()
                If String.IsNullOrEmpty(header) Then Exit Do
                If header.StartsWith("Host:", StringComparison.OrdinalIgnoreCase) Then host = header.Substring(5).Trim()
            Loop
            Dim target = requestLine.Split(" "c)(1)
            If Not target.StartsWith("http://", StringComparison.OrdinalIgnoreCase) Then target = "http://" & host & target
            Dim body = Answer(New Uri(target), CType(client.Client.RemoteEndPoint, IPEndPoint).Address)
            Dim status = If(body Is Nothing, "404 Not Found", "200 OK")
            If body Is Nothing Then body = Encoding.UTF8.GetBytes("Not found")
            Dim head = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
            Try
                stream.Write(head, 0, head.Length)
                stream.Write(body, 0, body.Length)
            Catch ex As IOException
                ' The client dropped the connection: only this answer ends.
            End Try
        End Using
    End Sub

    ''' <summary>The body for an address: a route's answer, else the file www/host/path, else Nothing.</summary>
    Public Function Answer(address As Uri, caller As IPAddress) As Byte()
        For Each route In Routes
            Dim body = route(address, caller)
            If body IsNot Nothing Then Return body
        Next
        Dim file = Path.Combine(_root, address.Host, Uri.UnescapeDataString(address.AbsolutePath).TrimStart("/"c))
        If IO.File.Exists(file) Then Return IO.File.ReadAllBytes(file)
        Return Nothing
    End Function
End Class

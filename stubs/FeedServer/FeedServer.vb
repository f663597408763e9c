' Stand-in for the two forum servers that RECoreRSSReader reads its feeds from; they can't be had.
' A small HTTP proxy on 127.0.0.1: a request for http://HOST/... is answered with the file
' HOST.xml from the folder it is given, and with 404 where there is no such file. Mono sends the
' reader's requests here when http_proxy (or WebRequest.DefaultWebProxy) points at it.
Public Class FeedServer
    Private ReadOnly mFolder As String
    Private mListener As TcpListener

    Public Sub New(ByVal folder As String)
        mFolder = folder
    End Sub

    ''' <summary>
    ''' Starts listening on the port (0 takes a free one) and returns the port in use.
    ''' </summary>
    Public Function Start(Optional ByVal port As Integer = 0) As Integer
        mListener = New TcpListener(IPAddress.Loopback, port)
        mListener.Start()
        Dim accepter As New Thread(AddressOf AcceptLoop)
        accepter.IsBackground = True
        accepter.Start()
        Return CType(mListener.LocalEndpoint, IPEndPoint).Port
    End Function

    Public Sub [Stop]()
        mListener.Stop()
    End Sub

    Private Sub AcceptLoop()
        Try
            Do
                Dim client As TcpClient = mListener.AcceptTcpClient()
                ThreadPool.QueueUserWorkItem(Sub() Answer(client))
            Loop
        Catch ex As SocketException
            ' Stop closes the listener, which ends the loop.
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Private Sub Answer(ByVal client As TcpClient)
        Using client
            Dim stream As NetworkStream = client.GetStream()
            Dim reader As New StreamReader(stream, Encoding.ASCII)
            Dim requestLine As String = reader.ReadLine()
            ' The headers are read to the blank line that ends them; none of them is needed.
            Do While Not String.IsNullOrEmpty(reader.ReadLine())
            Loop
            Dim target As Uri = Nothing
            Dim parts() As String = If(requestLine, "").Split(" "c)
            Dim file As String = Nothing
            If parts.Length = 3 AndAlso Uri.TryCreate(parts(1), UriKind.Absolute, target) Then
                file = Path.Combine(mFolder, target.Host & ".xml")
            End If
            Dim status As String = "200 OK"
            Dim body() As Byte
            If file IsNot Nothing AndAlso IO.File.Exists(file) Then
                body = IO.File.ReadAllBytes(file)
            Else
                status = "404 Not Found"
                body = Encoding.ASCII.GetBytes("No feed here")
            End If
            Dim head() As Byte = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & _
                "Content-Type: application/rss+xml" & vbCrLf & _
                "Content-Length: " & body.Length & vbCrLf & _
                "Connection: close" & vbCrLf & vbCrLf)
            stream.Write(head, 0, head.Length)
            stream.Write(body, 0, body.Length)
        End Using
    End Sub
End Class

''' <summary>
''' FeedServer.exe FOLDER [PORT]: serves the folder's feeds, prints the port on the first line and
''' runs until the process is ended.
''' </summary>
Module Program
    Sub Main(ByVal args() As String)
        Dim server As New FeedServer(args(0))
        Console.WriteLine(server.Start(If(args.Length > 1, CInt(args(1)), 0)))
        Console.Out.Flush()
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module

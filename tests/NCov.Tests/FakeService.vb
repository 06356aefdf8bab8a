Imports System.Net
Imports System.Net.Sockets
Imports System.Text

''' <summary>
''' A stand-in reply for one test: while it lives, web requests go to it as their proxy; it records
''' each request's path and query and answers every request with the same body.
''' </summary>
Class FakeService
    Implements IDisposable

    Private ReadOnly listener As New TcpListener(IPAddress.Loopback, 0)
    Private ReadOnly saved As IWebProxy = WebRequest.DefaultWebProxy
    Public ReadOnly Targets As New List(Of String)

    Sub New(body As String)
        listener.Start()
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & CType(listener.LocalEndpoint, IPEndPoint).Port)
        Dim server As New Threading.Thread(Sub() Serve(Encoding.UTF8.GetBytes(body))) With {.IsBackground = True}
        server.Start()
    End Sub

    Private Sub Serve(content As Byte())
        Try
            Do
                Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                    Dim reader As New IO.StreamReader(stream, Encoding.ASCII)
                    Dim target As String = New Uri(reader.ReadLine().Split(" "c)(1)).PathAndQuery
                    SyncLock Targets
                        Targets.Add(target)
                    End SyncLock
                    Do Until String.IsNullOrEmpty(reader.ReadLine())
                    Loop
                    Dim head As Byte() = Encoding.ASCII.GetBytes($"HTTP/1.1 200 OK{vbCrLf}Content-Length: {content.Length}{vbCrLf}Connection: close{vbCrLf}{vbCrLf}")
                    stream.Write(head, 0, head.Length)
                    stream.Write(content, 0, content.Length)
                End Using
            Loop
        Catch ex As Exception When TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
            ' The listener was stopped.
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        WebRequest.DefaultWebProxy = saved
        listener.Stop()
    End Sub

End Class

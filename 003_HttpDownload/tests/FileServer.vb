Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

''' <summary>
''' Test helper: a small HTTP server on 127.0.0.1 that serves files from memory, one request at
''' a time, and keeps each request's target (a path, or a whole URL when it acts as a proxy).
''' </summary>
Public Class FileServer
    Implements IDisposable

    Private ReadOnly listener As New TcpListener(IPAddress.Loopback, 0)
    Public ReadOnly Files As New Dictionary(Of String, Byte())
    Public ReadOnly Targets As New List(Of String)
    ''' <summary>Per path, the bytes sent before the connection is reset; the whole length is still announced.</summary>
    Public ReadOnly DroppedAfter As New Dictionary(Of String, Integer)

    Public Sub New()
        listener.Start()
        Dim worker As New Thread(AddressOf Serve)
        worker.IsBackground = True
        worker.Start()
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public ReadOnly Property Url As String
        Get
            Return "http://127.0.0.1:" & Port
        End Get
    End Property

    Private Sub Serve()
        Try
            Do
                Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                    Dim reader As New StreamReader(stream, Encoding.ASCII)
                    Dim target As String = reader.ReadLine().Split(" "c)(1)
                    Do While reader.ReadLine() <> ""
                    Loop
                    SyncLock Targets
                        Targets.Add(target)
                    End SyncLock
                    Dim body As Byte() = Nothing
                    Dim status As String = "200 OK"
                    Dim path As String = New Uri(New Uri("http://server"), target).AbsolutePath
                    If Not Files.TryGetValue(path, body) Then
                        status = "404 Not Found"
                        body = New Byte() {}
                    End If
                    Dim sent As Integer
                    If Not DroppedAfter.TryGetValue(path, sent) Then sent = body.Length
                    Dim head As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                    stream.Write(head, 0, head.Length)
                    stream.Write(body, 0, sent)
                    If sent < body.Length Then
                        ' The client reads what was sent, then the connection is reset.
                        Thread.Sleep(500)
                        client.Client.LingerState = New LingerOption(True, 0)
                        client.Client.Close()
                    End If
                End Using
            Loop
        Catch ex As SocketException
            ' Dispose stopped the listener.
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Stop()
    End Sub
End Class

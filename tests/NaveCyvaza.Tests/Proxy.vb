Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

' A web proxy on 127.0.0.1 that answers every request itself with a page titled by the address
' asked for, so that no request leaves this machine.
Public Class Proxy
    Implements IDisposable

    ''' <summary>
    ''' Port 0 lets the system pick a free port. The constructor reads the chosen port back to build
    ''' the proxy address.
    ''' </summary>
    Private ReadOnly listener As New TcpListener(IPAddress.Loopback, 0)
    ''' <summary>
    ''' Captured at construction so that Dispose can put back the proxy that was in use before this
    ''' one.
    ''' </summary>
    Private ReadOnly previous As IWebProxy = WebRequest.DefaultWebProxy
    ''' <summary>
    ''' Holds the request target of each request, the second word of the request line, which for a
    ''' proxied request is the full URL. It is locked because Serve adds to it on its own thread.
    ''' </summary>
    Public ReadOnly Asked As New List(Of String)

    Public Sub New()
        listener.Start()
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & CType(listener.LocalEndpoint, IPEndPoint).Port & "/")
        ' A background thread, so that it cannot keep the test process alive.
        Dim t As New Thread(AddressOf Serve) With {.IsBackground = True}
        t.Start()
    End Sub

    Private Sub Serve()
        ' Once Dispose stops the listener, AcceptTcpClient throws. The catch then ends the loop
        ' and the thread.
        Try
            Do
                ' One request per connection: the reply is HTTP/1.0 with a length, and the Using
                ' closes the connection after it.
                Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                    Dim reader As New IO.StreamReader(stream)
                    Dim address = reader.ReadLine().Split(" "c)(1)
                    SyncLock Asked
                        Asked.Add(address)
                    End SyncLock
                    ' Skips the headers up to the blank line; any request body is left unread.
                    While reader.ReadLine() <> ""
                    End While
                    Dim body = Text.Encoding.UTF8.GetBytes("<html><head><title>" & WebUtility.HtmlEncode(address) & "</title></head></html>")
                    Dim head = Text.Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf & "Content-Type: text/html" & vbCrLf & "Content-Length: " & body.Length & vbCrLf & vbCrLf)
                    stream.Write(head, 0, head.Length)
                    stream.Write(body, 0, body.Length)
                End Using
            Loop
        Catch ex As Exception
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Restores the earlier proxy before stopping, so later requests do not go to a closed
        ' port.
        WebRequest.DefaultWebProxy = previous
        listener.Stop()
    End Sub

End Class

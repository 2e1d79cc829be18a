' Serves one request on 127.0.0.1 with the given reply and keeps what it saw of the request.
Friend Class OneRequestServer
    Implements IDisposable

    Private ReadOnly listener As New HttpListener()
    Private ReadOnly served As Task
    Public ReadOnly Url As String = "http://127.0.0.1:" & FreePort() & "/page"
    Public Request As HttpListenerRequest
    Public Body As String

    Public Sub New(reply As Byte())
        listener.Prefixes.Add(Url.Replace("page", ""))
        listener.Start()
        served = Task.Run(Sub()
                              Dim context = listener.GetContext()
                              Request = context.Request
                              Body = New StreamReader(Request.InputStream).ReadToEnd()
                              context.Response.OutputStream.Write(reply, 0, reply.Length)
                              context.Response.Close()
                          End Sub)
    End Sub

    Public Sub WaitServed()
        Assert.True(served.Wait(10000))
    End Sub

    ' A port on 127.0.0.1 where nothing listens.
    Public Shared Function FreePort() As Integer
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Close()
    End Sub
End Class

Public Class Module1Tests
    Private Shared ReadOnly Closed As String = "http://127.0.0.1:" & OneRequestServer.FreePort() & "/"

    <Theory>
    <InlineData("UTF-8")>
    <InlineData("GB2312")>
    Public Sub GethtmlDecodesThePageInItsCharset(charset As String)
        Dim page = "<html><title>中文网页</title></html>"
        Using server As New OneRequestServer(Encoding.GetEncoding(charset).GetBytes(page))
            Assert.Equal(page, gethtml(server.Url))
            server.WaitServed()
            Assert.Equal("GET", server.Request.HttpMethod)
        End Using
    End Sub

    <Fact>
    Public Sub GethtmlGivesEmptyWhenNothingListens()
        Assert.Equal("", gethtml(Closed))
    End Sub
End Class

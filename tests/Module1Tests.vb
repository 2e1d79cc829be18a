' Serves one request on 127.0.0.1 with the given reply and keeps what it saw of the request.
Friend Class OneRequestServer
    Implements IDisposable

    ''' <summary>
    ''' One listener per instance, closed by Dispose, so each test's server frees its port when its
    ''' Using block ends.
    ''' </summary>
    Private ReadOnly listener As New HttpListener()
    Private ReadOnly served As Task
    ''' <summary>
    ''' FreePort is called as the field is built, so every server gets its own port; the path "page"
    ''' is what the code under test requests.
    ''' </summary>
    Public ReadOnly Url As String = "http://127.0.0.1:" & FreePort() & "/page"
    Public Request As HttpListenerRequest
    Public Body As String

    Public Sub New(reply As Byte())
        ' Removing "page" leaves the prefix ending in "/", which HttpListener requires, so the
        ' listener takes any path under the root.
        listener.Prefixes.Add(Url.Replace("page", ""))
        listener.Start()
        ' The single request is served on a background task because the code under test blocks on
        ' its own request on the test thread; GetContext waits until that request arrives.
        served = Task.Run(Sub()
                              Dim context = listener.GetContext()
                              ' Request and Body are written on the task, so tests read them only
                              ' after WaitServed has seen the task finish.
                              Request = context.Request
                              Body = New StreamReader(Request.InputStream).ReadToEnd()
                              context.Response.OutputStream.Write(reply, 0, reply.Length)
                              context.Response.Close()
                          End Sub)
    End Sub

    Public Sub WaitServed()
        ' Wait gives False after 10000 ms if no request came, failing the test instead of hanging
        ' it.
        Assert.True(served.Wait(10000))
    End Sub

    ' A port on 127.0.0.1 where nothing listens.
    Public Shared Function FreePort() As Integer
        ' Port 0 lets the system choose an unused port; stopping the probe releases it, so nothing
        ' listens there afterwards.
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
    ''' <summary>
    ''' Shared by the tests that check a failed connection gives an empty string rather than an
    ''' error.
    ''' </summary>
    Private Shared ReadOnly Closed As String = "http://127.0.0.1:" & OneRequestServer.FreePort() & "/"

    <Fact>
    Public Sub GetdomainGivesTheSiteRoot()
        Assert.Equal("http://www.a.com/", getdomain("www.a.com"))
        Assert.Equal("https://www.a.com/", getdomain("https://www.a.com/x/y.html?z=1"))
        Assert.Equal("", getdomain(""))
    End Sub

    <Fact>
    Public Sub SenddataPostsTheFormWithItsReferer()
        Using server As New OneRequestServer(Encoding.UTF8.GetBytes("已收到"))
            Assert.Equal("已收到", senddata("a=1&b=%E4%B8%AD", server.Url, "http://ref.test/"))
            server.WaitServed()
            Assert.Equal("POST", server.Request.HttpMethod)
            Assert.Equal("a=1&b=%E4%B8%AD", server.Body)
            Assert.Equal("application/x-www-form-urlencoded", server.Request.ContentType)
            Assert.Equal("http://ref.test/", server.Request.Headers("Referer"))
        End Using
    End Sub

    <Fact>
    Public Sub CheckfanhuiGetsThePageAsGooglebot()
        Using server As New OneRequestServer(Encoding.UTF8.GetBytes("<p>网页</p>"))
            Assert.Equal("<p>网页</p>", checkfanhui(server.Url))
            server.WaitServed()
            Assert.Contains("Googlebot/2.1", server.Request.UserAgent)
        End Using
        ' The same call against a port with no listener gives "".
        Assert.Equal("", checkfanhui(Closed))
    End Sub

    <Theory>
    <InlineData("UTF-8")>
    <InlineData("GB2312")>
    Public Sub GethtmlDecodesThePageInItsCharset(charset As String)
        Dim page = "<html><title>中文网页</title></html>"
        Using server As New OneRequestServer(Encoding.GetEncoding(charset).GetBytes(page))
            ' The same text is sent once in each charset and must come back equal both times.
            Assert.Equal(page, gethtml(server.Url))
            server.WaitServed()
            Assert.Equal("GET", server.Request.HttpMethod)
        End Using
    End Sub

    <Fact>
    Public Sub GethtmlGivesEmptyWhenNothingListens()
        Assert.Equal("", gethtml(Closed))
    End Sub

    <Fact>
    Public Sub GetemailListsEachAddressOnItsOwnLine()
        ' Each address is followed by vbCrLf, the last one included.
        Assert.Equal("a.b@x.com" & vbCrLf & "c-d@y.org.cn" & vbCrLf,
                     getemail("联系 a.b@x.com 或 c-d@y.org.cn。"))
        ' A lone "@" with no name on either side is not taken as an address.
        Assert.Equal("", getemail("没有邮箱 @ here"))
    End Sub

    <Fact>
    Public Sub GetsuijistrGivesDigitsOneToEight()
        Dim s As String = getsuijistr(200)
        Assert.Equal(200, s.Length)
        Assert.Matches("^[1-8]+$", s)
    End Sub

    <Fact>
    Public Sub IsUTF8TellsUtf8FromAsciiAndGb2312()
        ' EF BB BF is the UTF-8 byte-order mark; with it the bytes count as UTF-8 although the
        ' rest is plain ASCII, while ASCII alone below does not.
        Assert.True(IsUTF8(New Byte() {&HEF, &HBB, &HBF, &H61}))
        Assert.False(IsUTF8(Encoding.ASCII.GetBytes("plain text")))
        Assert.True(IsUTF8(Encoding.UTF8.GetBytes("abc中文")))
        Assert.False(IsUTF8(Encoding.GetEncoding("GB2312").GetBytes("abc中文")))
        ' E4 opens a three-byte sequence but only one continuation byte follows, so the input is
        ' rejected.
        Assert.False(IsUTF8(New Byte() {&HE4, &HB8}))
        ' C3 opens a two-byte sequence at the very end with nothing after it.
        Assert.False(IsUTF8(New Byte() {&H61, &H62, &HC3}))
    End Sub
End Class

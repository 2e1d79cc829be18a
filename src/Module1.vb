' Shared helpers for sending HTTP requests, fetching pages, decoding page bytes, building random
' digit strings and pulling email addresses out of text. gethtml fetches raw bytes and passes them
' to BytesToBstr. BytesToBstr asks IsUTF8 to choose between UTF-8 and GB2312 before decoding. Most
' functions trap errors and return an empty string instead of raising. The public fields hold
' state for the rest of the program and are not used by these functions.
Imports System.IO
Imports System.Net
Imports System.Text.RegularExpressions
Imports System.Text

Module Module1
    Public uname As String '登录名
    Public logintime '登录时间
    Public nid
    Public maccode As String
    Public isworking As Boolean '是否正在工作
    Public zqworking As Boolean '是否正在执行正则，防止卡死
    Public suiji
    Public ticket As String

    ''' <summary>
    ''' 发送数据
    ''' </summary>
    ''' <param name="data">post数据</param>
    ''' <param name="url">发送地址</param>
    ''' <remarks>返回发送结果</remarks>
    Public Function senddata(ByVal data, ByVal url, ByVal refer)
        ' Any failure resumes at the next statement, so on a failed request the function returns
        ' whatever str holds, Nothing if the read never ran.
        On Error Resume Next
        Dim data1 As String = data
        ' ASCII turns non-ASCII characters into "?", so data must already be URL-encoded.
        Dim byteArray As Byte() = Encoding.ASCII.GetBytes(data1)
        Dim request As HttpWebRequest = WebRequest.Create(New Uri(url))
        request.Referer = refer
        ' The timeout is in milliseconds: 300000 is five minutes.
        request.Timeout = 300000
        request.UserAgent = "Mozilla/5.0 (Windows NT 6.1; WOW64) AppleWebKit/537.36 (KHTML, like Gecko) Chrome/48.0.2564.116 Safari/537.36"
        request.Method = "POST"
        request.ContentType = "application/x-www-form-urlencoded"
        request.Accept = "application/json, text/javascript, */*; q=0.01"
        request.KeepAlive = True
        request.AllowAutoRedirect = True
        ' ContentLength must equal the byte count written below, or the request fails.
        request.ContentLength = byteArray.Length
        Dim newStream As Stream = request.GetRequestStream()
        newStream.Write(byteArray, 0, byteArray.Length)
        newStream.Flush()
        newStream.Close()
        Dim response As HttpWebResponse = request.GetResponse()
        Dim myStream As Stream = response.GetResponseStream()
        Dim reader As StreamReader = New StreamReader(myStream, Encoding.GetEncoding("utf-8"))
        Dim str As String
        str = reader.ReadToEnd()
        request.Abort()
        reader.Close()
        myStream.Close()
        response.Close()
        Return str
    End Function

    ''' <summary>
    ''' 获取网站域名
    ''' </summary>
    ''' <param name="str">url地址</param>
    ''' <returns>返回http://***.***.*/格式</returns>
    Public Function getdomain(ByVal str)
        On Error GoTo gry
        Dim s1
        If str <> "" Then
            If InStr(str, "http") = 0 Then
                str = "http://" & str & "/"
            End If
            s1 = Split(str, "/")
            ' The else branch only runs for input that already contains "http" but has fewer than
            ' two slashes.
            If UBound(s1) >= 2 Then
                getdomain = s1(0) & "//" & s1(2) & "/"
            Else
                getdomain = s1(0) & "//" & str & "/"
            End If
        Else
            getdomain = ""
        End If
' The normal path also reaches this label, so the error check keeps a successful result.
gry:
        If Err.Number <> 0 Then
            getdomain = ""
        End If
    End Function

    Public Function checkfanhui(ByVal url)
        On Error GoTo gry
        GC.Collect()
        Dim request As HttpWebRequest = WebRequest.Create(New Uri(url)) '服务器地址
        request.ServicePoint.Expect100Continue = False
        request.AllowWriteStreamBuffering = False
        ' Pooled connections are recycled after 3 seconds, and the request itself times out after
        ' 8 seconds.
        request.ServicePoint.ConnectionLeaseTimeout = 3000
        request.Referer = "http://www.googlebot.com/bot.html"
        request.Proxy = Nothing
        request.Timeout = 8000
        request.UserAgent = "Mozilla/5.0 (compatible; Googlebot/2.1; +http://www.google.com/bot.html)"
        request.Method = "GET"
        request.Accept = "*/*"
        request.AllowAutoRedirect = True
        request.KeepAlive = True
        Dim response As HttpWebResponse = request.GetResponse()
        Dim myStream As Stream = response.GetResponseStream()
        Dim reader As StreamReader = New StreamReader(myStream, Encoding.GetEncoding("utf-8"))
        checkfanhui = reader.ReadToEnd()
        request.Abort()
        myStream.Close()
        reader.Close()
        response.Close()
        response = Nothing
        myStream = Nothing
        reader = Nothing
gry:
        If Err.Number <> 0 Then
            checkfanhui = ""
            ' After an error, the response may still be open and is closed here.
            If response IsNot Nothing Then response.Close()
        End If
    End Function

    ''' <summary>
    ''' Returns numinter characters, each a digit from 1 to 8. Int(8 * Rnd()) gives an index from 0
    ''' to 7, and i is a Byte, so a count above 255 overflows.
    ''' </summary>
    Public Function getsuijistr(ByVal numinter)
        Dim suijistr As String = "1,2,3,4,5,6,7,8"
        Dim s1() As String = Split(suijistr, ",")
        Dim i As Byte
        Dim s As String = ""
        For i = 1 To numinter
            Randomize()
            s = s & s1(Int(8 * Rnd()))
        Next
        Return s
    End Function

    ''' <summary>
    ''' A heuristic. It returns False under 3 bytes and True on a UTF-8 BOM. Otherwise it walks
    ''' ASCII bytes, 2-byte (110xxxxx 10xxxxxx) and 3-byte (1110xxxx 10xxxxxx 10xxxxxx) sequences,
    ''' and returns False on any other pattern. For E4 B8 AD, one 3-byte step ends the loop with
    ''' AscN 0 and Length 3, so the result is True.
    ''' </summary>
    Public Function IsUTF8(ByVal Bytes) As Boolean
        Dim AscN, i, Length As Long
        Length = UBound(Bytes) + 1
        If Length < 3 Then
            Return False
        ElseIf Bytes(0) = &HEF And Bytes(1) = &HBB _
      And Bytes(2) = &HBF Then
            Return True
        Else
            While (i <= Length - 1)
                If Bytes(i) < &H80 Then
                    i = i + 1
                    AscN = AscN + 1
                ElseIf i + 1 < Length AndAlso (Bytes(i) And &HE0) = &HC0 AndAlso (Bytes(i + 1) _
              And &HC0) = &H80 Then
                    i = i + 2
                ElseIf i + 2 < Length Then
                    If (Bytes(i) And &HF0) = &HE0 And (Bytes(i + 1) _
                  And &HC0) = &H80 And (Bytes(i + 2) _
                  And &HC0) = &H80 Then
                        i = i + 3
                    Else
                        Return False
                    End If
                Else
                    Return False
                End If
            End While
            ' Pure ASCII counts as not UTF-8 and is decoded as GB2312, which reads ASCII the same
            ' way.
            If AscN = Length Then
                Return False
            Else
                Return True
            End If
        End If
    End Function

    Public Function BytesToBstr(ByVal Bytes)
        Dim Stream
        Dim FCharset As String
        If IsUTF8(Bytes) Then
            FCharset = "UTF-8"
        Else
            FCharset = "GB2312"
        End If
        ' ADODB.Stream is opened as binary (Type 1) and read/write (Mode 3) to take the bytes.
        ' Position is reset to 0 before switching to text (Type 2) with the chosen charset.
        Stream = CreateObject("ADODB.Stream")
        With Stream
            .Type = 1
            .Mode = 3
            .Open()
            .Write(Bytes)
            .Position = 0
            .Type = 2
            .Charset = FCharset
            BytesToBstr = .readtext
            .Close()
        End With
        Return BytesToBstr
    End Function


    ''' <summary>
    ''' 获取HTML
    ''' </summary>
    ''' <param name="url">URL地址</param>
    ''' <returns>返回Html源码</returns>
    Public Function gethtml(ByVal url As String)
        On Error GoTo gty
        Dim XMLHTTP, st, ent
        ' Open with False makes send synchronous. The loop below still caps the wait at just over
        ' 5 seconds and returns "" on timeout, calling DoEvents so the window keeps responding.
        XMLHTTP = CreateObject("Msxml2.ServerXMLHTTP")
        XMLHTTP.Open("GET", url, False)
        XMLHTTP.setRequestHeader("User-Agent", "Mozilla/5.0 (compatible; MSIE 9.0; Windows NT 6.1; WOW64; Trident/5.0)")
        XMLHTTP.send()
        st = Now()
        While XMLHTTP.ReadyState <> 4
            ent = Now()
            If DateDiff("s", st, ent) > 5 Then
                Return ""
            Else
                System.Windows.Forms.Application.DoEvents()
            End If
        End While
        ' responseBody is the raw byte array, decoded by the charset that IsUTF8 picks.
        gethtml = BytesToBstr(XMLHTTP.responseBody)
gty:
        If Err.Number <> 0 Then
            gethtml = ""
        End If
    End Function

    ''' <summary>
    ''' 从所给文本中获取邮箱
    ''' </summary>
    ''' <param name="str">文本中获取邮箱</param>
    ''' <returns>返回邮箱</returns>
    Public Function getemail(ByVal str)
        Dim matches As MatchCollection
        Dim rs As Match
        Dim x As String = ""
        Dim reg As New Regex("\w+([-+.]\w+)*@\w+([-.]\w+)*\.\w+([-.]\w+)*")
        matches = reg.Matches(str)
        For Each rs In matches
            ' Each match is followed by CRLF, and no matches gives an empty string.
            x = x & rs.Groups(0).Value & vbCrLf
        Next
        Return x
    End Function

End Module

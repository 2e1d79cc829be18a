' Stands in for the Windows COM component Msxml2.ServerXMLHTTP, which Module1.gethtml makes with
' CreateObject: there is no COM here. It holds only the members that Module1 calls, and send()
' makes the real request through HttpWebRequest.
Namespace Msxml2

    <System.Runtime.InteropServices.ProgId("Msxml2.ServerXMLHTTP")>
    Public Class ServerXMLHTTP
        Private request As HttpWebRequest

        Public ReadOnly Property ReadyState As Integer
        Public ReadOnly Property responseBody As Byte()

        ' async is taken as the component takes it; send() always waits for the reply.
        Public Sub Open(method As String, url As String, async As Boolean)
            request = WebRequest.Create(url)
            request.Method = method
            _ReadyState = 1
        End Sub

        ' HttpWebRequest takes User-Agent only through its property.
        Public Sub setRequestHeader(name As String, value As String)
            If name = "User-Agent" Then
                request.UserAgent = value
            Else
                request.Headers.Add(name, value)
            End If
        End Sub

        ' A reply with an error status still gives its body, as the component does; a request
        ' that cannot connect raises the error.
        Public Sub send()
            Dim response As WebResponse
            Try
                response = request.GetResponse()
            Catch ex As WebException When ex.Response IsNot Nothing
                response = ex.Response
            End Try
            Dim body As New MemoryStream()
            Using response
                response.GetResponseStream().CopyTo(body)
            End Using
            _responseBody = body.ToArray()
            _ReadyState = 4
        End Sub
    End Class
End Namespace

' Stands in for the Windows COM component ADODB.Stream, which Module1.BytesToBstr makes with
' CreateObject: there is no COM here. It holds only the members that Module1 calls: it keeps the
' bytes written and reads them back as text in the Charset set.
Namespace ADODB

    <System.Runtime.InteropServices.ProgId("ADODB.Stream")>
    Public Class Stream
        Private data As MemoryStream

        ' 1 for binary, 2 for text; Mode is the access mode. Both are kept as set.
        Public Property [Type] As Integer
        Public Property Mode As Integer
        Public Property Charset As String

        Public Property Position As Long
            Get
                Return data.Position
            End Get
            Set(value As Long)
                data.Position = value
            End Set
        End Property

        Public Sub Open()
            data = New MemoryStream()
        End Sub

        Public Sub Write(bytes As Byte())
            data.Write(bytes, 0, bytes.Length)
        End Sub

        ' The text from Position on, decoded with Charset; a byte-order mark is passed over.
        Public ReadOnly Property readtext As String
            Get
                Return New StreamReader(data, Encoding.GetEncoding(Charset)).ReadToEnd()
            End Get
        End Property

        Public Sub Close()
            data.Close()
        End Sub
    End Class
End Namespace

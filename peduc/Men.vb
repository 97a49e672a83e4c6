Imports System.Security.Cryptography
Imports System.Text

Namespace Common

    Public Module Men

        ''' <summary>The MD5 hash of the text's UTF-8 bytes, as lower-case hex.</summary>
        Public Function GetMd5Hash(ByVal input As String) As String
            Using md5Hash As MD5 = MD5.Create()
                ' The text is encoded as UTF-8 before hashing, so the same text always gives the
                ' same 16-byte digest. A null input makes GetBytes throw.
                Dim data As Byte() = md5Hash.ComputeHash(Encoding.UTF8.GetBytes(input))
                Dim sBuilder As New StringBuilder()
                For Each b As Byte In data
                    ' The x2 format pads each byte to two lower-case hex digits (for example, 10
                    ' becomes 0a), so the result is always 32 characters long.
                    sBuilder.Append(b.ToString("x2"))
                Next
                Return sBuilder.ToString()
            End Using
        End Function
    End Module
End Namespace

Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' MD5 digest of a text, as the passwords and licence checks store and compare it.
''' </summary>
Module modMD5
    ''' <summary>
    ''' The digest of the text's UTF-8 bytes as 32 lower-case hex digits.
    ''' </summary>
    Public Function CalculateMD5(ByVal text As String) As String
        Using md5 As MD5 = MD5.Create()
            Dim hash As Byte() = md5.ComputeHash(Encoding.UTF8.GetBytes(text))
            Dim sb As New StringBuilder()
            For Each b As Byte In hash
                sb.Append(b.ToString("x2"))
            Next
            Return sb.ToString()
        End Using
    End Function
End Module

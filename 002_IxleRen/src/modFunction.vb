Imports System.IO
Imports System.Text

Imports DevExpress.XtraEditors

''' <summary>
''' Shared button colours and fonts. Each Font is created once, when the module is first used, and
''' the same object is handed to every caller.
''' </summary>
Module modFunction
    Public btnCancelColor As Color = Color.White
    Public btnOkColor As Color = Color.FromArgb(78, 109, 156)
    Public btnOKForeColor As Color = Color.White
    Public btnCancelForeColor As Color = Color.Black
    Public btndFontOK As New Font(New FontFamily("Verdana"), 8, FontStyle.Bold)
    Public btndFontCancel As New Font(New FontFamily("Verdana"), 8, FontStyle.Regular)
    Public stdFont As New Font(New FontFamily("Verdana"), 11, FontStyle.Regular)
    Public stdFontInfo As New Font(New FontFamily("Verdana"), 11, FontStyle.Bold)
    ''' <summary>
    ''' Reads the whole file into memory. A missing file throws from FileStream, and a length above
    ''' Int32.MaxValue throws OverflowException from Convert.ToInt32.
    ''' </summary>
    Public Function GetFile(ByVal filePath As String) As Byte()
        Using sFile As FileStream = New FileStream(filePath, FileMode.Open, FileAccess.Read)
            Using fileReader As BinaryReader = New BinaryReader(sFile)
                Dim contentFile As Byte() = fileReader.ReadBytes(Convert.ToInt32(sFile.Length))
                fileReader.Close()
                sFile.Close()
                Return contentFile
            End Using
        End Using
    End Function

    Public Function String_Random(ByVal intMinLength As Integer, ByVal intMaxLength As Integer, ByVal strPrepend As String, ByVal strAppend As String, ByVal intCase As Integer, ByVal bIncludeDigits As Boolean) As String
        'Purpose : Generates a random string based on the supplied parameters
        'Accepts :
        '   intMinLength - Minimum length of string to be generated
        '   intMaxLength - Maximum length of string to be generated
        '   strPrepend   - String to be added at the beginning of generated string
        '   strAppend    - String to be added at the end of generated string
        '   intCase      - Defining the letter case of the characters in the string.
        '                 If you want the string to be generated using uppercase only, use 1. Similarly, lowercase only, use 2. Pass 0 for mixed case.
        '   bIncludeDigits - If generated string is allowed to have digits (0-9), pass True. False otherwise.
        'Returns : The random string based on the parameters supplied

        Dim chars As String = String.Empty

        Select Case intCase
            Case 1
                chars = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
                Exit Select
            Case 2
                chars = "abcdefghijklmnopqrstuvwxyz"
                Exit Select
            ' Any value other than 1 or 2 gives mixed case.
            Case Else
                chars = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz"
                Exit Select
        End Select
        If bIncludeDigits Then
            chars += "0123456789"
        End If

        ' One Random is kept across calls, because new instances created in quick succession can
        ' share a time-based seed and repeat the same output.
        Static rndm As New Random()
        ' The upper bound of Next is exclusive, so Next(5, 10) gives a length of 5 to 9. Equal
        ' bounds give exactly that length, and a minimum above the maximum throws
        ' ArgumentOutOfRangeException.
        Dim intLength As Integer = rndm.[Next](intMinLength, intMaxLength)
        Dim sb As New StringBuilder()
        If Not String.IsNullOrEmpty(strPrepend) Then
            sb.Append(strPrepend)
        End If
        For i As Integer = 1 To intLength
            ' The index runs from 0 to chars.Length - 1. Uppercase with digits draws from 36
            ' characters.
            Dim index As Integer = rndm.[Next](0, chars.Length)
            sb.Append(chars.Substring(index, 1))
        Next

        If Not String.IsNullOrEmpty(strAppend) Then
            sb.Append(strAppend)
        End If

        Return sb.ToString()
    End Function

End Module

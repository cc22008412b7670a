''' <summary>
''' modFunction: the random strings that name temporary files and the file reader that loads
''' documents before they are stored.
''' </summary>
Public Class ModFunctionTests

    ''' <summary>
    ''' The loop calls String_Random 200 times because length and letters are random; a single call
    ''' could land inside the limits by chance and hide an out-of-range result.
    ''' </summary>
    <Fact>
    Public Sub String_Random_HaeltLaengeGrossschreibungUndZiffernEin()
        For i As Integer = 1 To 200
            Dim s As String = IxleRen.modFunction.String_Random(5, 10, "pre_", ".docx", 1, False)
            Assert.StartsWith("pre_", s)
            Assert.EndsWith(".docx", s)
            ' Strips the 4-character prefix and the 5-character suffix: for "pre_ABCDEFG.docx" (16
            ' characters), Substring(4, 16 - 9) gives "ABCDEFG".
            Dim kern As String = s.Substring(4, s.Length - 9)
            ' The upper bound is exclusive: 5 to 9 characters.
            Assert.InRange(kern.Length, 5, 9)
            Assert.Matches("^[A-Z]+$", kern)
        Next
        ' A minimum of 50 with the exclusive maximum 51 fixes the length at 50, and the pattern
        ' expects only lowercase letters and digits for these arguments.
        Dim klein As String = IxleRen.modFunction.String_Random(50, 51, "", "", 2, True)
        Assert.Matches("^[a-z0-9]{50}$", klein)
        ' Nothing as prefix and suffix must add nothing, so only the 7 random characters remain.
        Assert.Equal(7, IxleRen.modFunction.String_Random(7, 7, Nothing, Nothing, 0, True).Length)
    End Sub

    <Fact>
    Public Sub String_Random_MinimumUeberMaximumWirft()
        Assert.Throws(Of ArgumentOutOfRangeException)(Function() IxleRen.modFunction.String_Random(9, 3, "", "", 0, False))
    End Sub

    <Fact>
    Public Sub GetFile_LiestDieGanzeDatei()
        Dim pfad As String = Path.GetTempFileName()
        ' daten(70000) declares 70,001 bytes, and the fixed seed 3 makes the content the same on
        ' every run.
        Dim daten(70000) As Byte
        Dim zufall As New Random(3)
        zufall.NextBytes(daten)
        File.WriteAllBytes(pfad, daten)
        Assert.Equal(daten, IxleRen.modFunction.GetFile(pfad))
        File.Delete(pfad)
        ' Once the file is deleted, GetFile must raise FileNotFoundException rather than return an
        ' empty array.
        Assert.Throws(Of FileNotFoundException)(Function() IxleRen.modFunction.GetFile(pfad))
    End Sub
End Class

' Converts between bytes or text and Base64 using lookup tables that Base64Init builds on first
' use. Base64EncodeArray and Base64DecodeArray work on byte arrays and keep the input's lower
' bound in the output, and Base64DecodeUnicode2 wraps the decoder for UTF-16 strings.
' Base64EncodeAscii and Base64DecodeAscii write into a result string preallocated with Space$.
' They reach the input and output characters through Integer arrays whose descriptors they rewrite
' with PokeLng and VarPtr, then put those descriptors back before returning. Each of the four
' routines that read the tables checks Base64Initialized first.
Option Explicit On

Imports System.Runtime.InteropServices

Module modBase64
    ''' <summary>
    ''' Set only by Base64Init, so the tables below stay all zero until the first conversion.
    ''' </summary>
    Private Base64Initialized As Boolean

    ''' <summary>
    ''' Encode tables map a 6-bit value 0..63 to a character code of the alphabet. Decode tables map
    ''' any code 0..255 back to its 6-bit value, and codes outside the alphabet stay 0.
    ''' </summary>
    Private Base64EncodeByte(0 To 63) As Byte
    Private Base64EncodeWord(0 To 63) As Integer
    Private Base64DecodeByte(0 To 255) As Byte
    Private Base64DecodeWord(0 To 255) As Integer

    ''' <summary>
    ''' Base64Init fills these as inverse maps between 0..255 and the UTF-16 code that Chr gives for
    ''' each value.
    ''' </summary>
    Private Unicode2Ascii(0 To 16383) As Integer
    Private Ascii2Unicode(0 To 255) As Integer

    Private Const Base64EmptyByte As Byte = 61 ' Asc("=")
    Private Const Base64EmptyWord As Integer = 61 ' Asc("=")

    ''' <summary>
    ''' A value-type argument is boxed before pinning, so the address is that of the box. The handle
    ''' is freed before returning, so the object is no longer pinned once its address is returned.
    ''' </summary>
    Public Function VarPtr(ByVal e As Object) As Integer
        Dim h As GCHandle = GCHandle.Alloc(e, GCHandleType.Pinned)
        VarPtr = h.AddrOfPinnedObject.ToInt32
        h.Free()
    End Function

    ''' <summary>
    ''' Copies Bytes bytes from the address held in Source to the address held in Addr; callers pass
    ''' 4 to move one 32-bit value.
    ''' </summary>
    Private Declare Sub PokeLng Lib "kernel32" Alias "RtlMoveMemory" (ByVal Addr As Long, ByVal Source As Long, Optional ByVal Bytes As Long = 4)
    ''' <summary>
    ''' Character position i+1 in the alphabet gives value i. For example, 'T' (code 84) is at
    ''' position 20, so it encodes value 19, and Base64DecodeByte(84) is 19.
    ''' </summary>
    Private Sub Base64Init()
        Dim i As Integer, c As Integer

        For i = 0 To 63
            c = Asc(Mid$("ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789+/", i + 1, 1))
            Base64EncodeByte(i) = CByte(c)
            Base64DecodeByte(c) = CByte(i)
            Base64EncodeWord(i) = c
            Base64DecodeWord(c) = i
        Next i

        ' Chr maps values above 127 through the current code page, so these two tables depend on
        ' it.
        For i = 0 To 255
            c = AscW(Chr(i))
            Ascii2Unicode(i) = c
            Unicode2Ascii(c) = i
        Next i

        Base64Initialized = True
    End Sub
    ''' <summary>
    ''' OutBytes is left untouched when Bytes is empty.
    ''' </summary>
    Public Sub Base64EncodeArray(ByRef Bytes() As Byte, ByRef OutBytes() As Byte)
        Dim lb As Long, ub As Long
        Dim i As Long, ob As Long
        Dim b0 As Byte, b1 As Byte, b2 As Byte

        lb = LBound(Bytes)
        ub = UBound(Bytes)

        If (ub < lb) Then
            Exit Sub
        End If

        ' Gives the output upper bound for four characters per started 3-byte group. With lb=0, 4
        ' bytes (ub=3) give 0+1*4+3=7, i.e. 8 characters, and 3 bytes (ub=2) give 3, i.e. 4
        ' characters.
        ob = lb + ((ub - lb) \ 3) * 4 + 3

        ReDim OutBytes(0 To ob)

        If (Base64Initialized = False) Then
            Call Base64Init()
        End If

        ob = lb

        ' Each full group splits 24 bits into four 6-bit values; bytes 77,97,110 give 19,22,5,46,
        ' which encode as TWFu.
        For i = lb To ub - 2 Step 3
            b0 = Bytes(i) : b1 = Bytes(i + 1) : b2 = Bytes(i + 2)

            OutBytes(ob) = Base64EncodeByte(b0 \ 4)
            OutBytes(ob + 1) = Base64EncodeByte((b0 And 3) * 16 Or (b1 \ 16))
            OutBytes(ob + 2) = Base64EncodeByte((b1 And 15) * 4 Or (b2 \ 64))
            OutBytes(ob + 3) = Base64EncodeByte(b2 And 63)

            ob = ob + 4
        Next i

        ' After the loop, i is the first index not yet read. ub-i=0 leaves one byte (two padding
        ' characters), 1 leaves two bytes (one padding character), and -1 leaves nothing. With 5
        ' bytes, i ends at 3, so ub-i=1.
        Select Case ub - i
            Case 0
                b0 = Bytes(i)

                OutBytes(ob) = Base64EncodeByte(b0 \ 4)
                OutBytes(ob + 1) = Base64EncodeByte((b0 And 3) * 16)
                OutBytes(ob + 2) = Base64EmptyWord
                OutBytes(ob + 3) = Base64EmptyWord
            Case 1
                b0 = Bytes(i) : b1 = Bytes(i + 1)

                OutBytes(ob) = Base64EncodeByte(b0 \ 4)
                OutBytes(ob + 1) = Base64EncodeByte((b0 And 3) * 16 Or (b1 \ 16))
                OutBytes(ob + 2) = Base64EncodeByte((b1 And 15) * 4)
                OutBytes(ob + 3) = Base64EmptyWord
        End Select

    End Sub

    ''' <summary>
    ''' Takes the UTF-16 bytes of Text, decodes them as Base64 characters and reads the result back
    ''' as UTF-16. An empty Text leaves the result as Nothing.
    ''' </summary>
    Public Function Base64DecodeUnicode2(ByRef Text As String) As String
        Dim UniText() As Byte, UniBytes() As Byte

        If (Len(Text) <> 0) Then
            UniText = System.Text.Encoding.Unicode.GetBytes(Text)
            Call Base64DecodeArray(UniText, UniBytes)
            Base64DecodeUnicode2 = System.Text.Encoding.Unicode.GetString(UniBytes)
        End If
    End Function

    Public Function Base64EncodeAscii(ByRef Text As String) As String
        Dim i As Long
        Dim InBytes() As Integer, InPtr As Long
        Dim InAddr As Long, InSize As Long
        Dim InDataAddr As Long, InSizeAddr As Long
        Dim OutLen As Long, OutBytes() As Integer
        Dim OutPtr As Long, OutAddr As Long
        Dim OutDataAddr As Long, OutSizeAddr As Long
        Dim b0 As Integer, b1 As Integer, b2 As Integer
        Dim o As Long

        InSize = Len(Text)
        If (InSize = 0) Then
            Exit Function
        End If

        ' Allows four characters per started group of three, so 5 characters give ((5+2)\3)*4=8.
        OutLen = ((InSize + 2) \ 3) * 4

        Base64EncodeAscii = Space$(OutLen)

        ' Copies the descriptor address of InBytes into InAddr, then writes Text's address at
        ' offset 12 and its length at offset 16. This is so that InBytes(1) to InBytes(InSize)
        ' address Text's characters. InPtr keeps the original data address for the restore at the
        ' end.
        ReDim InBytes(1)
        InPtr = VarPtr(InBytes(1))
        PokeLng(VarPtr(InAddr), VarPtr(InBytes), 4)
        InDataAddr = InAddr + 12
        InSizeAddr = InAddr + 16
        PokeLng(InDataAddr, VarPtr(Text), 4)
        PokeLng(InSizeAddr, InSize, 4)

        ' Applies the same rewrite to OutBytes over the preallocated result string, indexed from 0
        ' to OutLen-1.
        ReDim OutBytes(0)
        OutPtr = VarPtr(OutBytes(0))
        PokeLng(VarPtr(OutAddr), VarPtr(OutBytes), 4)
        OutDataAddr = OutAddr + 12
        OutSizeAddr = OutAddr + 16
        PokeLng(OutDataAddr, VarPtr(Base64EncodeAscii), 4)
        PokeLng(OutSizeAddr, OutLen, 4)

        If (Base64Initialized = False) Then
            Call Base64Init()
        End If

        o = 0

        ' Input is indexed from 1. After the loop, InSize-i is 0 for one leftover character and 1
        ' for two. With InSize=4, i ends at 4; with 3 characters, i also ends at 4 and the Select
        ' does nothing.
        For i = 1 To InSize - 2 Step 3
            b0 = InBytes(i) : b1 = InBytes(i + 1) : b2 = InBytes(i + 2)

            OutBytes(o) = Base64EncodeWord(b0 \ 4)
            OutBytes(o + 1) = Base64EncodeWord((b0 And 3) * 16 Or (b1 \ 16))
            OutBytes(o + 2) = Base64EncodeWord((b1 And 15) * 4 Or (b2 \ 64))
            OutBytes(o + 3) = Base64EncodeWord(b2 And 63)

            o = o + 4
        Next i

        Select Case InSize - i
            Case 0
                b0 = InBytes(i)

                OutBytes(o) = Base64EncodeWord(b0 \ 4)
                OutBytes(o + 1) = Base64EncodeByte((b0 And 3) * 16)
                OutBytes(o + 2) = Base64EmptyWord
                OutBytes(o + 3) = Base64EmptyWord

            Case 1
                b0 = InBytes(i) : b1 = InBytes(i + 1)

                OutBytes(o) = Base64EncodeWord(b0 \ 4)
                OutBytes(o + 1) = Base64EncodeWord((b0 And 3) * 16 Or (b1 \ 16))
                OutBytes(o + 2) = Base64EncodeWord((b1 And 15) * 4)
                OutBytes(o + 3) = Base64EmptyWord
        End Select

        ' Writes back the saved data addresses and a count of 1 into both descriptors, so the
        ' arrays no longer point into the strings after return.
        PokeLng(OutDataAddr, OutPtr, 4)
        PokeLng(OutSizeAddr, 1, 4)
        PokeLng(InDataAddr, InPtr, 4)
        PokeLng(InSizeAddr, 1, 4)
    End Function
    ''' <summary>
    ''' Drops up to two trailing padding bytes first, and an empty input leaves OutBytes untouched.
    ''' Bytes outside the alphabet decode as 0.
    ''' </summary>
    Public Sub Base64DecodeArray(ByRef Bytes() As Byte, ByRef OutBytes() As Byte)
        Dim lb As Long, ub As Long
        Dim i As Long, ob As Long
        Dim OutUB As Long
        Dim b0 As Byte, b1 As Byte, b2 As Byte, b3 As Byte

        lb = LBound(Bytes)
        ub = UBound(Bytes)

        If (ub < lb) Then
            Exit Sub
        End If

        If (Bytes(ub) = Base64EmptyByte) Then
            ub = ub - 1
        End If
        If (Bytes(ub) = Base64EmptyByte) Then
            ub = ub - 1
        End If

        ' Gives three bytes per four characters once padding is removed. 'TWE=' with lb=0 drops to
        ' ub=2, so OutUB=(2*3)\4=1, which means two bytes; 'TWFu' keeps ub=3, so OutUB=2.
        OutUB = lb + ((ub - lb) * 3) \ 4

        ReDim OutBytes(0 To OutUB)

        If (Base64Initialized = False) Then
            Call Base64Init()
        End If

        ob = lb

        For i = lb To ub - 3 Step 4
            b0 = Base64DecodeByte(Bytes(i)) : b1 = Base64DecodeByte(Bytes(i + 1))
            b2 = Base64DecodeByte(Bytes(i + 2)) : b3 = Base64DecodeByte(Bytes(i + 3))
            OutBytes(ob) = b0 * 4 Or b1 \ 16
            OutBytes(ob + 1) = (b1 And 15) * 16 Or b2 \ 4
            OutBytes(ob + 2) = (b2 And 3) * 64 Or b3
            ob = ob + 3
        Next i

        ' For 'TWE=', no full group runs, so OutUB-ob=1 and three characters become two bytes. A
        ' value of 0 turns two characters into one byte, and after a full final group the value is
        ' -1.
        Select Case OutUB - ob
            Case 0
                b0 = Base64DecodeByte(Bytes(i)) : b1 = Base64DecodeByte(Bytes(i + 1))

                OutBytes(ob) = b0 * 4 Or b1 \ 16

            Case 1
                b0 = Base64DecodeByte(Bytes(i)) : b1 = Base64DecodeByte(Bytes(i + 1)) : b2 = Base64DecodeByte(Bytes(i + 2))

                OutBytes(ob) = b0 * 4 Or b1 \ 16
                OutBytes(ob + 1) = (b1 And 15) * 16 Or b2 \ 4
        End Select

    End Sub
    ''' <summary>
    ''' Uses the same descriptor rewrite as Base64EncodeAscii, here over a 1-based view of Text; o
    ''' starts at 0 by default.
    ''' </summary>
    Public Function Base64DecodeAscii(ByRef Text As String) As String
        Dim i As Long
        Dim InBytes() As Integer, InPtr As Long
        Dim InAddr As Long, InSize As Long
        Dim InDataAddr As Long, InSizeAddr As Long
        Dim OutLen As Long, OutBytes() As Integer
        Dim OutPtr As Long, OutAddr As Long
        Dim OutDataAddr As Long, OutSizeAddr As Long
        Dim b0 As Integer, b1 As Integer, b2 As Integer, b3 As Integer
        Dim o As Long

        InSize = Len(Text)
        If (InSize = 0) Then
            Exit Function
        End If

        ReDim InBytes(1)
        InPtr = VarPtr(InBytes(1))
        PokeLng(VarPtr(InAddr), VarPtr(InBytes), 4)
        InDataAddr = InAddr + 12
        InSizeAddr = InAddr + 16
        PokeLng(InDataAddr, VarPtr(Text), 4)
        PokeLng(InSizeAddr, InSize, 4)

        ' Drops up to two trailing padding characters from the count. 'TQ==' leaves InSize=2, so
        ' OutLen=(2*3)\4=1.
        If (InBytes(InSize) = Base64EmptyWord) Then
            InSize = InSize - 1
        End If

        If (InBytes(InSize) = Base64EmptyWord) Then
            InSize = InSize - 1
        End If

        OutLen = (InSize * 3) \ 4

        Base64DecodeAscii = Space$(OutLen)

        ReDim OutBytes(0)
        OutPtr = VarPtr(OutBytes(0))
        PokeLng(VarPtr(OutAddr), VarPtr(OutBytes), 4)
        OutDataAddr = OutAddr + 12
        OutSizeAddr = OutAddr + 16
        PokeLng(OutDataAddr, VarPtr(Base64DecodeAscii), 4)
        PokeLng(OutSizeAddr, OutLen, 4)

        If (Base64Initialized = False) Then
            Call Base64Init()
        End If

        For i = 1 To InSize - 3 Step 4
            b0 = Base64DecodeWord(InBytes(i)) : b1 = Base64DecodeWord(InBytes(i + 1))
            b2 = Base64DecodeWord(InBytes(i + 2)) : b3 = Base64DecodeWord(InBytes(i + 3))
            OutBytes(o) = b0 * 4 Or b1 \ 16
            OutBytes(o + 1) = (b1 And 15) * 16 Or b2 \ 4
            OutBytes(o + 2) = (b2 And 3) * 64 Or b3
            o = o + 3
        Next i

        ' InSize-i is one less than the number of leftover characters. 'TQ==' ends at i=1 and
        ' takes case 1 (one byte), while 'TWE=' has InSize=3 and takes case 2 (two bytes).
        Select Case InSize - i
            Case 1
                b0 = Base64DecodeWord(InBytes(i)) : b1 = Base64DecodeWord(InBytes(i + 1))

                OutBytes(o) = b0 * 4 Or b1 \ 16

            Case 2
                b0 = Base64DecodeWord(InBytes(i)) : b1 = Base64DecodeWord(InBytes(i + 1)) : b2 = Base64DecodeWord(InBytes(i + 2))

                OutBytes(o) = b0 * 4 Or b1 \ 16
                OutBytes(o + 1) = (b1 And 15) * 16 Or b2 \ 4
        End Select

        ' Restores both descriptors, as at the end of Base64EncodeAscii.
        PokeLng(OutDataAddr, OutPtr, 4)
        PokeLng(OutSizeAddr, 1, 4)
        PokeLng(InDataAddr, InPtr, 4)
        PokeLng(InSizeAddr, 1, 4)
    End Function
End Module

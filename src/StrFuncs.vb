Module StrFuncs
    Private Const B32Map As String = "0123456789ABCDEFGHJKLMNPRSTVWXYZ"

    Function RemoveDashes(StrIn As String) As String
        Dim StrHold As String
        StrHold = Replace(StrIn, "-", "")

        RemoveDashes = StrHold
    End Function
    ''' <summary>
    ''' Treats the string as a big-endian run of 8-bit characters and shifts it left by Bits,
    ''' keeping its length.
    ''' </summary>
    Function ShiftStrLeft(ByVal StrIn As String, ByVal Bits As Integer) As String
        Dim MaskTop As Byte
        Dim MaskBot As Byte
        Dim ByteTmp As Byte
        Dim ByteTmpBot As Byte
        Dim ByteTmpTop As Byte
        Dim ByteLast As Byte
        Dim StrOut As String = ""
        Dim I As Integer
        Dim NBits As Byte
        Dim NBytes As Integer
        Dim LenSIn As Object
        Dim B32Max As Byte
        Dim LenSInBit As Object
        Dim StrHold As String

        NBits = Bits Mod 8
        NBytes = Int(Bits / 8)
        ' For Bits = 5, MaskTop = 248 and MaskBot = 7, so &HAB splits into 21 carried into the
        ' previous byte and 96 kept.
        MaskTop = 255 - (2 ^ (8 - NBits) - 1)
        MaskBot = Not (MaskTop)
        B32Max = 2 ^ (NBits) - 1
        I = 1
        LenSIn = Len(StrIn)
        LenSInBit = LenSIn * 8
        StrHold = StrIn

        ' Shifting by the whole bit length or more yields all Chr(0) of the same length.
        If LenSInBit > Bits Then
            If NBytes > 0 Then
                StrHold = Right(StrHold, LenSIn - NBytes)
                For I = 1 To NBytes
                    StrHold = StrHold & Chr(0)
                Next I

                StrOut = StrHold
            End If

            If NBits > 0 Then
                For I = 1 To Len(StrHold)
                    ' Characters must have codes 0 to 255, since Asc results are stored in a Byte.
                    ByteTmp = Asc(Mid(StrHold, I, 1))
                    ByteTmpTop = ByteTmp And MaskTop And &HFF
                    ByteTmpBot = ByteTmp And MaskBot And &HFFS
                    ByteTmpTop = Int(ByteTmpTop / (2 ^ (8 - NBits)))
                    ByteTmpBot = ByteTmpBot * (2 ^ NBits)

                    ' Each output byte is the previous character's shifted bottom bits ORed with
                    ' this character's top bits.
                    If I = 1 Then
                        ByteLast = ByteTmpBot
                        StrOut = ""
                    Else
                        ByteLast = ByteLast Or ByteTmpTop
                        StrOut = StrOut & Chr(ByteLast)
                        ByteLast = ByteTmpBot
                    End If
                Next I

                ' ByteTmpTop never has bits outside B32Max, so this adds nothing and the low NBits
                ' bits left free at the end stay zero.
                ByteLast = ByteLast Or (ByteTmpTop And Not (B32Max))
                StrOut = StrOut & Chr(ByteLast)
            End If
        Else
            For I = 1 To LenSIn
                StrOut = StrOut & Chr(0)
            Next I
        End If

        ShiftStrLeft = StrOut
    End Function
    ''' <summary>
    ''' Shifts right by Bits, filling zero bits at the front and keeping the length.
    ''' </summary>
    Function ShiftStrRight(ByVal StrIn As String, ByVal Bits As Integer) As String
        Dim MaskTop As Byte
        Dim MaskBot As Byte
        Dim ByteTmp As Byte
        Dim StrHold As String
        Dim ByteTmpBot As Byte
        Dim ByteTmpTop As Byte
        Dim ByteLast As Byte
        Dim StrOut As String = ""
        Dim I As Integer
        Dim NBits As Byte
        Dim NBytes As Integer
        Dim LenSIn As String
        Dim B32Max As Byte
        Dim LenSInBit As Object

        NBits = Bits Mod 8
        NBytes = Int(Bits / 8)
        ' For Bits = 5 MaskTop is 224: each byte's top 3 bits move down and its low 5 move into
        ' the next byte's top.
        MaskTop = 255 - (2 ^ (NBits) - 1)
        MaskBot = Not (MaskTop)
        B32Max = 2 ^ (NBits) - 1
        I = 1
        LenSIn = Len(StrIn)
        LenSInBit = LenSIn * 8
        StrHold = StrIn

        If LenSInBit > Bits Then
            If NBytes > 0 Then
                StrHold = Left(StrHold, LenSIn - NBytes)

                For I = 1 To NBytes
                    StrHold = Chr(0) & StrHold
                Next I

                StrOut = StrHold
            End If

            If NBits > 0 Then
                ' StrHold already carries the byte shift, so the bit pass rebuilds from empty.
                StrOut = ""

                For I = Len(StrHold) To 1 Step -1
                    ByteTmp = Asc(Mid(StrHold, I, 1))
                    ByteTmpTop = ByteTmp And MaskTop
                    ByteTmpTop = ByteTmpTop / (2 ^ NBits)
                    ByteTmpBot = ByteTmp And MaskBot
                    ByteTmpBot = ByteTmpBot * (2 ^ (8 - NBits))

                    If I = Len(StrHold) Then
                        ByteLast = ByteTmpTop
                    Else
                        ByteTmp = ByteTmpBot Or ByteLast
                        ByteLast = ByteTmpTop
                        StrOut = Chr(ByteTmp) & StrOut
                    End If
                Next I

                StrOut = Chr(ByteLast) & StrOut
            End If
        Else
            For I = 1 To LenSIn
                StrOut = StrOut & Chr(0)
            Next I
        End If

        ShiftStrRight = StrOut
    End Function


    '--- Base32 Encoding Routine ----------------------------------------------------------------
    '
    ' RFC3548 (http://www.faqs.org/rfcs/rfc3548.html)
    '
    Function Base32Enc(ByVal StrIn As String) As String
        Dim ByteTmp As Byte 'Temp byte
        Dim I As Integer 'Loop Var
        Dim TmpChr As String 'Temp string for encoded Char
        Dim StrOut As String = "" 'String Output buffer
        Dim Neq5 As Object 'Number of 5-bit packets that make up input string
        Dim LenSIn As Object 'Length of input string
        Dim SLast As String 'Tempstring for shifting bits
        Dim Rem5 As Integer 'Number of remaining bits in input string
        Dim MaskStr As Byte 'Byte to mask 5-bit chunks

        SLast = StrIn

        '--- Get input bit length
        Rem5 = Len(StrIn) * 8

        '--- Get number of expected 5-bit Chunks
        Neq5 = Int(Rem5 / 5)

        '--- Add trailing chunk if needed
        If Rem5 Mod 5 <> 0 Then
            ' Symbol count is bits/5 rounded up: 3 characters give 24 bits, so 5 symbols, the
            ' first holding only 4 real bits.
            Neq5 = Neq5 + 1
        End If

        '--- Get length of input string
        LenSIn = Len(StrIn)

        '--- Iterate through each character in the string and base32 encode
        Rem5 = 0
        MaskStr = 31
        ' Symbols are taken from the low end and prepended, so output reads most significant
        ' first; no padding characters are added.
        For I = 1 To Neq5
            '--- Get bottom 5 bits of last byte
            ByteTmp = Asc(Mid(SLast, Len(SLast), 1))
            ' Mid is 1-based, so the 5-bit value 0 to 31 maps to position 1 to 32 of B32Map.
            ByteTmp = (ByteTmp And MaskStr) + 1

            '--- Lookup ByteTmp in B32Map
            TmpChr = Mid(B32Map, ByteTmp, 1)

            '--- Shift ENC var right by 5 bits
            SLast = ShiftStrRight(SLast, 5)

            '--- Prepend the B32Map character to the output
            StrOut = TmpChr & StrOut
        Next I

        Base32Enc = StrOut
    End Function


    '--- Base32 Decoding Routine --------------------------------------------------
    '
    ' RFC3548 (http://www.faqs.org/rfcs/rfc3548.html)
    '
    Function Base32Dec(ByVal StrIn As String) As String
        Dim I As Integer 'Loop Var
        Dim ByteTmp As Byte 'Temp byte
        Dim StrOut As String = "" 'String output buffer
        Dim TmpChr As String 'Temp string for encoded Char
        Dim Rem5 As Integer 'Bit length of input string
        Dim LenOut As Integer 'Length of output string
        Dim Mask As Object 'Mask constant for getting the lower 5 bits
        Dim ShiftIn As Object 'constant for shifting incomming bits
        Dim StrTmp As String 'Temp string for shifting bits
        Dim LastByte As Byte 'Last shifted byte

        '--- Identify useful constants
        ShiftIn = 0
        Mask = 31
        LastByte = 0

        '--- Get input bit length
        Rem5 = Len(StrIn) * 5

        '--- Set length of output string
        LenOut = Int(Rem5 / 8)

        '--- Pad string to the length needed
        For I = 1 To LenOut
            ' The buffer holds Len(StrIn)*5\8 bytes: 8 symbols give 5 bytes and 5 symbols give 3.
            ' Bits shifted past the front are dropped, which discards the encoder's leading zero
            ' bits.
            StrOut = StrOut & Chr(0)
        Next I

        '--- Iterate through the input string and decode
        For I = 1 To Len(StrIn)
            '--- Get next character
            TmpChr = Mid(StrIn, I, 1)

            '--- Look up index for TmpChr in the B32Map
            ByteTmp = InStr(1, B32Map, TmpChr) - 1

            '--- Left shift OutString 5 bits
            StrOut = ShiftStrLeft(StrOut, 5)

            '--- Get last byte and trim from the StrOut
            StrTmp = Mid(StrOut, Len(StrOut), 1)
            StrOut = Left(StrOut, Len(StrOut) - 1)

            '--- Add the ByteTmp to the last byte
            LastByte = Asc(StrTmp)
            ' The left shift zeroed the low 5 bits, so OR places the symbol value there. A
            ' character missing from B32Map makes InStr return 0, and the resulting -1 does not
            ' fit in ByteTmp.
            LastByte = LastByte Or ByteTmp

            '--- Put the last byte back into the string
            StrTmp = Chr(LastByte)

            '--- Add last byte back to the output string
            StrOut = StrOut & StrTmp
        Next I

        '--- Return decoded string
        Base32Dec = StrOut
    End Function

    Function HexStrToBinStr(StrIn As String) As String
        Dim I As Integer
        Dim Tmp As Integer
        Dim StrTmp As String
        Dim StrOut As String
        Dim StrHold As String = ""

        ' An odd-length input ends with a single-digit value.
        For I = 1 To Len(StrIn) Step 2
            StrTmp = Mid(StrIn, I, 2)
            Tmp = Val("&H" & StrTmp)
            StrOut = Chr(Tmp)
            StrHold = StrHold + StrOut
        Next I

        HexStrToBinStr = StrHold
    End Function
    Function BinStrToHexStr(StrIn As String) As String
        Dim I As Integer
        Dim StrTmp As String
        Dim StrOut As String
        Dim StrHold As String = ""

        For I = 1 To Len(StrIn)
            StrTmp = Mid(StrIn, I, 1)
            StrOut = Hex(Asc(StrTmp))
            ' Each character must give exactly two digits, since HexStrToBinStr reads pairs.
            If Len(StrOut) = 1 Then
                StrOut = "0" + StrOut
            End If

            StrHold = StrHold + StrOut
        Next I

        BinStrToHexStr = StrHold
    End Function

End Module

''' <summary>
''' Converts between byte strings, one byte per character, and text forms: Base32 in a custom
''' 32-symbol alphabet and two-digit hex. ShiftStrLeft and ShiftStrRight treat a string as one
''' big-endian bit sequence and shift it by any bit count while keeping its length, filling vacated
''' bits with zero. Base32Enc repeatedly takes the low five bits of the last character and shifts
''' right by five; Base32Dec shifts a null-filled buffer left by five and ORs each symbol's value
''' into its last character.
''' </summary>
Module StrFuncs

''' <summary>
''' Position i (1-based) holds the symbol for value i-1; the alphabet leaves out I, O, Q and U, and
''' lookups against it are case-sensitive.
''' </summary>
Private Const B32Map As String = "0123456789ABCDEFGHJKLMNPRSTVWXYZ"

Public Function RemoveDashes(ByVal StrIn As String) As String

    RemoveDashes = Replace$(StrIn, "-", "")

End Function

Public Function ShiftStrLeft(ByVal StrIn As String, ByVal Bits As Long) As String

    Dim Bytes As Long, Rem8 As Byte, Mask1 As Byte, Mask2 As Byte , TBy As Byte

Dim RStr As String , Byte1 As Byte, Byte2 As Byte

Dim Byte1c As Byte

Dim SizeB As Integer, SizeC As Integer

Dim Mask3 As Byte

Dim SCount As Long

    Bytes = Int(Bits / 8)
    Rem8 = Bits Mod 8
    ' For Bits=5: Rem8=5, Mask1=248 keeps each character's top five bits, Mask2=7 its low three,
    ' and Mask3=31.
    Mask1 = 255 - ((2 ^ (8 - Rem8)) - 1)
    Mask2 = Not Mask1
    Mask3 = (2 ^ Rem8) - 1
    SCount = 1
    SizeB = Len(StrIn)
    SizeC = SizeB * 8
    RStr = StrIn
    
    If SizeC > Bits Then
        
        If Bytes > 0 Then
        
            RStr = Right(RStr, SizeB - Bytes)
            
            For SCount = 1 To Bytes
                RStr = RStr & vbNullChar
            Next SCount
            
            ShiftStrLeft = RStr
        
        End If
        
        If Rem8 > 0 Then
            
            For SCount = 1 To Len(RStr)
                Byte1c = Asc(Mid$(RStr, SCount, 1))
                Byte1 = Byte1c And Mask1 And 255
                Byte2 = Byte1c And Mask2 And 255
                
                '                                                Justify 1st byte (1-7)
                Byte1 = Int(Byte1 / (2 ^ (8 - Rem8)))
                
                '                                                Justify 2nd byte (0-6)
                Byte2 = Byte2 * (2 ^ (Rem8))
                
                ' Each output character is the previous character's low bits moved up ORed with
                ' the current one's top bits moved down; shifting &H01,&H80 left by 5 gives &H30
                ' then &H00.
                If SCount = 1 Then
                    TBy = Byte2
                    ShiftStrLeft = ""
                Else
                    TBy = TBy Or Byte1
                    ShiftStrLeft = ShiftStrLeft & Chr(TBy)
                    TBy = Byte2
                End If
                
            Next SCount
            
            
            ' And binds tighter than Or, and the last Byte1 never reaches the bits kept by Not
            ' Mask3, so the final character is just the last low bits moved up with zero fill.
            TBy = TBy Or Byte1 And Not Mask3
            ShiftStrLeft = ShiftStrLeft & Chr(TBy)
        
        End If
        
    Else
        
        ' When Bits covers the whole string, every bit is shifted out and the result is nulls of
        ' the input's length.
        For SCount = 1 To SizeB
            ShiftStrLeft = ShiftStrLeft & vbNullChar
        Next SCount
        
    End If
    
End Function

Public Function ShiftStrRight(ByVal StrIn As String, ByVal Bits As Long) As String

Dim Bytes As Long, Rem8 As Byte, Mask1 As Byte, Mask2 As Byte , TBy As Byte

Dim RStr As String , Byte1 As Byte

Dim Byte1c As Byte, Byte2c As Byte

Dim SizeB As Integer, SizeC As Integer

Dim Mask3 As Byte

Dim SCount As Long

    Bytes = Int(Bits / 8)
    Rem8 = Bits Mod 8
    Mask1 = 255 - ((2 ^ (Rem8)) - 1)
    Mask2 = Not Mask1
    Mask3 = ((2 ^ ((Rem8))) - 1)
    SCount = 1
    SizeB = Len(StrIn)
    SizeC = SizeB * 8
    RStr = StrIn
    
    If SizeC > Bits Then
    
        If Bytes > 0 Then
        
            RStr = Left(RStr, SizeB - Bytes)
            
            For SCount = 1 To Bytes
                RStr = vbNullChar & RStr
            Next SCount
            
            ShiftStrRight = RStr
        
        End If
        
        If Rem8 > 0 Then
            ShiftStrRight = ""
            
            ' Walks from the last character back: each character's low bits moved up are ORed with
            ' the next character's top bits moved down and prepended; after the loop the first
            ' character's top bits alone become the leading character.
            For SCount = Len(RStr) To 1 Step -1
                Byte1 = Asc(Mid$(RStr, SCount, 1))
                Byte2c = Byte1 And Mask1
                '                                    Justify 2nd byte(0-6)
                Byte2c = Byte2c / (2 ^ (Rem8))
                Byte1c = Byte1 And Mask2
                '                                     Justfiy 1st byte(1-7)
                Byte1c = Byte1c * (2 ^ (8 - (Rem8)))
                
                If SCount = Len(RStr) Then
                    TBy = Byte2c
                Else
                    Byte1 = Byte1c Or TBy
                    TBy = Byte2c
                    ShiftStrRight = Chr(Byte1) & ShiftStrRight
                End If
                
            Next SCount
            
            ShiftStrRight = Chr(TBy) & ShiftStrRight
        
        End If
        
    Else
        
        For SCount = 1 To SizeB
            ShiftStrRight = ShiftStrRight & vbNullChar
        Next SCount
        
    End If
    
End Function

Public Function Base32Enc(ByVal StrIn As String) As String

Dim byte1 As String = ""
Dim lChar As String
Dim EByteL As Byte, EMaskL As Byte
Dim SCount As Long
Dim SizeC As Long, SizeR As Integer
Dim EbStr As String

    EbStr = StrIn
    
    SizeC = Len(StrIn) * 8
    ' SizeR is the bit count divided by 5, rounded up; one character gives 8 bits and 2 symbols.
    SizeR = Int(SizeC / 5)
    
    If SizeC Mod 5 Then
        SizeR = SizeR + 1
    End If
    
    SizeC = Len(StrIn)
    SCount = 0
    EMaskL = &H1FS
    
    For SCount = 1 To SizeR
        ' For "A" (65): 65 And 31 = 1 picks "1", the right shift leaves 2, and the second pass
        ' picks "2", giving "21" (2*32+1=65).
        EByteL = Asc(Mid(EbStr, Len(EbStr), 1))
        EByteL = (EByteL And EMaskL) + 1
        lChar = Mid$(B32Map, EByteL, 1)
        EbStr = ShiftStrRight(EbStr, 5)
        byte1 = lChar & byte1
    Next SCount
    
    Base32Enc = byte1

End Function

Public Function Base32Dec(ByVal StrIn As String) As String

Dim Byte1 As String, Byte1N As Byte
Dim Byte2 As Integer, Byte2N As Integer
Dim SCount As Long, ti As String, Size1 As Long
Dim DECbLast As String, Size2 As Long
Dim bMask As Byte
Dim Dif1 As String
Dim TByte As Byte

    Byte2 = 0
    Byte2N = 31
    bMask = 0
    
    DECbLast = StrIn
        
    Size1 = (Len(StrIn) * 5)
    
    ' Output length is the symbol bits divided by 8, rounded down, and bits that do not fit fall
    ' off the left as the buffer shifts; "21" gives 10 bits and one character, 2 shifted left by 5
    ' then ORed with 1, which is 65.
    Size2 = Int(Size1 / 8)
    
    For SCount = 1 To Size2
        ti = ti & vbNullChar
    Next SCount
    
    For SCount = 1 To Len(StrIn)
        Byte1 = Mid$(DECbLast, SCount, 1)
        
        ' InStr returns 0 for a character outside B32Map, such as a lowercase letter, and
        ' subtracting 1 then yields a value a Byte cannot hold.
        Byte1N = InStr(1, B32Map, Byte1)
        
        Byte1N = Byte1N - 1
        
        ti = ShiftStrLeft(ti, 5)
        
        Dif1 = Mid$(ti, Len(ti), 1)
        
        ti = Left$(ti, Len(ti) - 1)
        
        TByte = Asc(Dif1)
        
        TByte = TByte Or Byte1N
        
        Dif1 = Chr(TByte)
        
        ti = ti & Dif1

    Next SCount
    
    Base32Dec = ti
    
End Function

Public Function HexStrToBinStr(ByVal StrIn As String) As String

Dim Byte1 As Long, SCount As Long, ChStr As String, AVal As String, StrT As String

    StrT = ""
    
    ' Reads two hex digits at a time, so "4142" gives "AB"; with odd length the last digit is read
    ' alone, and Val stops at the first non-hex character.
    For SCount = 1 To Len(StrIn) Step 2
        
        AVal = Mid$(StrIn, SCount, 2)
        
        Byte1 = Val("&H" & AVal)
        
        ChStr = Chr(Byte1)
        
        StrT = StrT & ChStr

    Next SCount

    HexStrToBinStr = StrT

End Function

Public Function BinStrToHexStr(ByVal StrIn As String) As String

Dim SCount As Long, [Sbyte] As String, ShByte As String, StrT As String

    StrT = ""
    For SCount = 1 To Len(StrIn)
        
        [Sbyte] = Mid$(StrIn, SCount, 1)
        
        ShByte = Hex(Asc([Sbyte]))
        
        ' Hex gives no leading zero, so values below 16 get one, as Chr(10) becomes "0A".
        If Len(ShByte) = 1 Then ShByte = "0" & ShByte
        
        StrT = StrT & ShByte
        
    Next SCount
    
    BinStrToHexStr = StrT
    
End Function

End Module

' Reads and writes eye, ear, nose and mouth face settings as small bit fields packed into the
' shared playerData byte array, each at its own offset. Each Get isolates its field with Mod and
' integer division, then decodes it. Each Set reads the current field again, subtracts it at its
' bit weight from the byte or 16-bit word that holds it, and adds the new value at the same
' weight, so the other bits are kept. Most fields are 4-bit sliders from -7 to 7, where raw 9 to
' 15 stand for -7 to -1, and a few of these invert the sign. EyesColor1 is a single bit, while
' EyesColor2 and Mouth_Type are 1-based numbers. The properties share only playerData and need no
' particular call order.
Partial Public Class Player13
    'face

    'face



    Property Eyes_Pupil_Position_Hori() As Integer
        Get
            ' Raw 0 to 7 stand for themselves and raw 9 to 15 stand for -7 to -1, so the readable
            ' range is -7 to 7. This variable keeps its default of 0 unless a case assigns it, so
            ' any unassigned path returns 0.
            Dim Eyes_Pupil_Position_HoriRet As Integer
            ' Integer division by 16 keeps the high nibble of the byte, so the raw value is 0 to
            ' 15. For example, byte 179 (hex B3) gives 11, which the 9 to 15 case turns into 11 -
            ' 16 = -5.
            Dim Eyes_Pupil_Position_HoriValue As Integer = playerData(Eyes_Pupil_Position_Hori_Offset) \ 16
            Select Case Eyes_Pupil_Position_HoriValue
                Case 0 To 7
                    Eyes_Pupil_Position_HoriRet = Eyes_Pupil_Position_HoriValue
                Case 9 To 15
                    Eyes_Pupil_Position_HoriRet = Eyes_Pupil_Position_HoriValue - 16
                ' Raw 8 has no slider meaning here and reads as 0. The setter never writes 8, so
                ' reading a raw 8 and writing the result back turns the nibble into 0.
                Case 8
                Case Else
                    Return Eyes_Pupil_Position_HoriRet
            End Select
            Return Eyes_Pupil_Position_HoriRet
        End Get
        Set(ByVal value As Integer)
            ' The old nibble is read first so it can be subtracted out of the byte. Because of
            ' this, the low nibble passes through the subtract-then-add step unchanged.
            Dim Eyes_Pupil_Position_HoriValue As Integer = playerData(Eyes_Pupil_Position_Hori_Offset) \ 16
            ' Only -7 to 7 are stored. Any other value matches no case, and the byte is left as it
            ' was without an error.
            Select Case value
                Case 0 To 7
                    ' The Integer result is narrowed back into the Byte element. It stays within 0
                    ' to 255 because only the high nibble changes. Setting 2 on byte 179 gives 179
                    ' - 176 + 32 = 35 (hex 23).
                    playerData(Eyes_Pupil_Position_Hori_Offset) = playerData(Eyes_Pupil_Position_Hori_Offset) - Eyes_Pupil_Position_HoriValue * 16 + value * 16
                Case -7 To -1
                    ' Negative values are stored as 16 + value, which inverts the getter's
                    ' mapping. Setting -3 on byte 179 gives 179 - 11*16 + 13*16 = 211 (hex D3), so
                    ' the high nibble becomes 13 and the low nibble 3 is kept.
                    playerData(Eyes_Pupil_Position_Hori_Offset) = playerData(Eyes_Pupil_Position_Hori_Offset) - Eyes_Pupil_Position_HoriValue * 16 + (16 + value) * 16
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Single bit at weight 32 (bit 5) of the byte at Eyes_Eye_Brightness_Offset, read as 0 or 1.
    ''' </summary>
    Property EyesColor1() As Integer
        Get
            ' Mod 128 and then Mod 64 clear bits 6 and 7, and the division by 32 drops bits 0 to
            ' 4, leaving bit 5. Byte 100 (binary 01100100) gives 100 Mod 64 = 36, and 36 \ 32 = 1.
            Dim eyescolor1part1 As Integer = playerData(Eyes_Eye_Brightness_Offset) Mod 128
            Dim eyescolor1part2 As Integer = eyescolor1part1 Mod 64
            Dim eyescolor1part3 As Integer = eyescolor1part2 \ 32
            Return eyescolor1part3
        End Get
        Set(ByVal value As Integer)
            ' The current bit is read again so that it can be subtracted before the new one is
            ' added.
            Dim eyescolor1part1 As Integer = playerData(Eyes_Eye_Brightness_Offset) Mod 128
            Dim eyescolor1part2 As Integer = eyescolor1part1 Mod 64
            Dim eyescolor1part3 As Integer = eyescolor1part2 \ 32
            ' The value is multiplied by 32 as given and is not checked, so callers must pass 0 or
            ' 1 to stay inside bit 5. Writing 0 on byte 100 gives 100 - 32 = 68.
            playerData(Eyes_Eye_Brightness_Offset) = playerData(Eyes_Eye_Brightness_Offset) - eyescolor1part3 * 32 + value * 32
        End Set
    End Property

    ''' <summary>
    ''' A 1-based number held in the low nibble of the byte at Eyes_Pupil_Color_Offset, where raw 0
    ''' to 15 appear as 1 to 16.
    ''' </summary>
    Property EyesColor2() As Integer
        Get
            Dim eyescolor2part1 As Integer = playerData(Eyes_Pupil_Color_Offset) Mod 128
            Dim eyescolor2part2 As Integer = eyescolor2part1 Mod 64
            Dim eyescolor2part3 As Integer = eyescolor2part2 Mod 32
            ' The last step, Mod 16, is what decides the result: the low 4 bits. Byte 42 (hex 2A)
            ' gives 10, and the getter returns 11.
            Dim eyescolor2part4 As Integer = eyescolor2part3 Mod 16
            Return eyescolor2part4 + 1
        End Get
        Set(ByVal value As Integer)
            Dim eyescolor2part1 As Integer = playerData(Eyes_Pupil_Color_Offset) Mod 128
            Dim eyescolor2part2 As Integer = eyescolor2part1 Mod 64
            Dim eyescolor2part3 As Integer = eyescolor2part2 Mod 32
            ' The old low nibble is isolated the same way the getter does it, so it can be removed
            ' from the byte.
            Dim eyescolor2part4 As Integer = eyescolor2part3 Mod 16
            ' Subtracting 1 undoes the getter's +1, and the weight 1 means no shift. Setting 3 on
            ' byte 42 gives 42 - 10 + 2 = 34, and the high nibble 2 is kept. Nothing checks the
            ' range, so callers must keep to 1 to 16.
            playerData(Eyes_Pupil_Color_Offset) = playerData(Eyes_Pupil_Color_Offset) - eyescolor2part4 * 1 + (value - 1) * 1
        End Set
    End Property
    ''' <summary>
    ''' Signed 4-bit slider held in bits 6 to 9 of the 16-bit word that starts at
    ''' Ears_Ear_Shape_Offset, with the same -7 to 7 encoding as the nibble sliders.
    ''' </summary>
    Property Ear_Shape_Offset() As Integer
        Get
            Dim Ear_Shape_OffsetRet As Integer
            ' BitConverter reads two bytes in the machine's byte order. The Mod chain from 32768
            ' down to 1024 keeps the low 10 bits, and the division by 64 drops the lowest 6. Word
            ' 2757 (hex 0AC5) gives 2757 Mod 1024 = 709 and 709 \ 64 = 11, which reads as -5.
            Dim defaultEar_Shape_Offset As Integer = BitConverter.ToUInt16(playerData, Ears_Ear_Shape_Offset) Mod 32768
            Dim defaultEar_Shape_Offsetpart1 As Integer = defaultEar_Shape_Offset Mod 16384
            Dim defaultEar_Shape_Offsetpart2 As Integer = defaultEar_Shape_Offsetpart1 Mod 8192
            Dim defaultEar_Shape_Offsetpart3 As Integer = defaultEar_Shape_Offsetpart2 Mod 4096
            Dim defaultEar_Shape_Offsetpart4 As Integer = defaultEar_Shape_Offsetpart3 Mod 2048
            Dim defaultEar_Shape_Offsetpart5 As Integer = defaultEar_Shape_Offsetpart4 Mod 1024
            Dim defaultEar_Shape_Offsetpart6 As Integer = defaultEar_Shape_Offsetpart5 \ 64
            Dim Ear_Shape_OffsetValue As Integer = defaultEar_Shape_Offsetpart6
            Select Case Ear_Shape_OffsetValue
                Case 0 To 7
                    Ear_Shape_OffsetRet = Ear_Shape_OffsetValue
                Case 9 To 15
                    Ear_Shape_OffsetRet = Ear_Shape_OffsetValue - 16
                ' Raw 8, for example word 512 with only bit 9 set, reads as 0.
                Case 8
                Case Else
                    Return Ear_Shape_OffsetRet
            End Select
            Return Ear_Shape_OffsetRet
        End Get
        Set(ByVal value As Integer)
            Dim defaultEar_Shape_Offset As Integer = BitConverter.ToUInt16(playerData, Ears_Ear_Shape_Offset) Mod 32768
            Dim defaultEar_Shape_Offsetpart1 As Integer = defaultEar_Shape_Offset Mod 16384
            Dim defaultEar_Shape_Offsetpart2 As Integer = defaultEar_Shape_Offsetpart1 Mod 8192
            Dim defaultEar_Shape_Offsetpart3 As Integer = defaultEar_Shape_Offsetpart2 Mod 4096
            Dim defaultEar_Shape_Offsetpart4 As Integer = defaultEar_Shape_Offsetpart3 Mod 2048
            Dim defaultEar_Shape_Offsetpart5 As Integer = defaultEar_Shape_Offsetpart4 Mod 1024
            ' The old field is decoded exactly as in the getter, so the subtraction below removes
            ' precisely those four bits.
            Dim defaultEar_Shape_Offsetpart6 As Integer = defaultEar_Shape_Offsetpart5 \ 64
            Dim Ear_Shape_OffsetValue As Integer = defaultEar_Shape_Offsetpart6
            Dim Ear_Shape_Offsetmod1 As Integer
            Dim Ear_Shape_OffsetmodFinal As Integer
            ' The whole word is read again so that the bits outside 6 to 9, including the upper
            ' byte, survive the subtract-then-add step.
            Ear_Shape_Offsetmod1 = BitConverter.ToUInt16(playerData, Ears_Ear_Shape_Offset)
            Select Case value
                Case 0 To 7
                    ' Setting 2 on word 2757 gives 2757 - 11*64 + 2*64 = 2181 (hex 0885), and only
                    ' bits 6 to 9 change.
                    Ear_Shape_OffsetmodFinal = Ear_Shape_Offsetmod1 - Ear_Shape_OffsetValue * 64 + value * 64
                    ' GetBytes of an Integer yields four bytes, and only the first two are copied
                    ' back. On a little-endian machine these are the low 16 bits, which hold the
                    ' whole result because it stays within 0 to 65535.
                    Buffer.BlockCopy(BitConverter.GetBytes(Ear_Shape_OffsetmodFinal), 0, playerData, Ears_Ear_Shape_Offset, 2)
                ' Values -7 to -1 are stored as 16 + value (9 to 15). Values outside -7 to 7 fall
                ' through and leave the word unchanged.
                Case -7 To -1
                    Ear_Shape_OffsetmodFinal = Ear_Shape_Offsetmod1 - Ear_Shape_OffsetValue * 64 + (16 + value) * 64
                    Buffer.BlockCopy(BitConverter.GetBytes(Ear_Shape_OffsetmodFinal), 0, playerData, Ears_Ear_Shape_Offset, 2)
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed slider in the high nibble of the byte at Ears_Size_Lenght_Offset, decoded and written
    ''' in the same way as Eyes_Pupil_Position_Hori.
    ''' </summary>
    Property Ears_Size_Lenght() As Integer
        Get
            Dim Ears_Size_LenghtRet As Integer
            ' Byte 159 (hex 9F) gives 159 \ 16 = 9, which reads as 9 - 16 = -7, the lowest
            ' readable value.
            Dim Ears_Size_LenghtValue As Integer = playerData(Ears_Size_Lenght_Offset) \ 16
            Select Case Ears_Size_LenghtValue
                Case 0 To 7
                    Ears_Size_LenghtRet = Ears_Size_LenghtValue
                Case 9 To 15
                    Ears_Size_LenghtRet = Ears_Size_LenghtValue - 16
                ' Raw 8 reads as 0 because the result variable keeps its default.
                Case 8
                Case Else
                    Return Ears_Size_LenghtRet
            End Select
            Return Ears_Size_LenghtRet
        End Get
        Set(ByVal value As Integer)
            Dim Ears_Size_LenghtValue As Integer = playerData(Ears_Size_Lenght_Offset) \ 16
            Select Case value
                Case 0 To 7
                    ' Setting 7 on byte 159 gives 159 - 9*16 + 7*16 = 127 (hex 7F), and the low
                    ' nibble 15 is kept.
                    playerData(Ears_Size_Lenght_Offset) = playerData(Ears_Size_Lenght_Offset) - Ears_Size_LenghtValue * 16 + value * 16
                Case -7 To -1
                    ' Setting -1 stores 15 in the high nibble. Out-of-range values change nothing.
                    playerData(Ears_Size_Lenght_Offset) = playerData(Ears_Size_Lenght_Offset) - Ears_Size_LenghtValue * 16 + (16 + value) * 16
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed slider in bits 6 to 9 of the 16-bit word at Ears_Size_Width_Offset, with the same
    ''' decoding and write-back as Ear_Shape_Offset.
    ''' </summary>
    Property Ears_Size_Width() As Integer
        Get
            Dim Ears_Size_WidthRet As Integer
            Dim defaultEars_Size_Width As Integer = BitConverter.ToUInt16(playerData, Ears_Size_Width_Offset) Mod 32768
            Dim defaultEars_Size_Widthpart1 As Integer = defaultEars_Size_Width Mod 16384
            Dim defaultEars_Size_Widthpart2 As Integer = defaultEars_Size_Widthpart1 Mod 8192
            Dim defaultEars_Size_Widthpart3 As Integer = defaultEars_Size_Widthpart2 Mod 4096
            Dim defaultEars_Size_Widthpart4 As Integer = defaultEars_Size_Widthpart3 Mod 2048
            Dim defaultEars_Size_Widthpart5 As Integer = defaultEars_Size_Widthpart4 Mod 1024
            ' The chain keeps the low 10 bits and then divides by 64. Word 1000 (hex 3E8) gives
            ' 1000 \ 64 = 15, which reads as -1.
            Dim defaultEars_Size_Widthpart6 As Integer = defaultEars_Size_Widthpart5 \ 64
            Dim Ears_Size_WidthValue As Integer = defaultEars_Size_Widthpart6
            Select Case Ears_Size_WidthValue
                Case 0 To 7
                    Ears_Size_WidthRet = Ears_Size_WidthValue
                Case 9 To 15
                    Ears_Size_WidthRet = Ears_Size_WidthValue - 16
                Case 8
                Case Else
                    Return Ears_Size_WidthRet
            End Select
            Return Ears_Size_WidthRet
        End Get
        Set(ByVal value As Integer)
            Dim defaultEars_Size_Width As Integer = BitConverter.ToUInt16(playerData, Ears_Size_Width_Offset) Mod 32768
            Dim defaultEars_Size_Widthpart1 As Integer = defaultEars_Size_Width Mod 16384
            Dim defaultEars_Size_Widthpart2 As Integer = defaultEars_Size_Widthpart1 Mod 8192
            Dim defaultEars_Size_Widthpart3 As Integer = defaultEars_Size_Widthpart2 Mod 4096
            Dim defaultEars_Size_Widthpart4 As Integer = defaultEars_Size_Widthpart3 Mod 2048
            Dim defaultEars_Size_Widthpart5 As Integer = defaultEars_Size_Widthpart4 Mod 1024
            Dim defaultEars_Size_Widthpart6 As Integer = defaultEars_Size_Widthpart5 \ 64
            Dim Ears_Size_WidthValue As Integer = defaultEars_Size_Widthpart6
            Dim Ears_Size_Widthmod1 As Integer
            Dim Ears_Size_WidthmodFinal As Integer
            ' The full word is read again so the bits outside the field are carried into the
            ' written value.
            Ears_Size_Widthmod1 = BitConverter.ToUInt16(playerData, Ears_Size_Width_Offset)
            Select Case value
                Case 0 To 7
                    ' Setting 0 on word 1000 gives 1000 - 15*64 = 40, which clears only bits 6 to
                    ' 9.
                    Ears_Size_WidthmodFinal = Ears_Size_Widthmod1 - Ears_Size_WidthValue * 64 + value * 64
                    ' Only the first two bytes of the four-byte Integer are copied back, matching
                    ' the two bytes that ToUInt16 read.
                    Buffer.BlockCopy(BitConverter.GetBytes(Ears_Size_WidthmodFinal), 0, playerData, Ears_Size_Width_Offset, 2)
                Case -7 To -1
                    ' Setting -1 stores 16 - 1 = 15, the inverse of the getter's 15 - 16.
                    Ears_Size_WidthmodFinal = Ears_Size_Widthmod1 - Ears_Size_WidthValue * 64 + (16 + value) * 64
                    Buffer.BlockCopy(BitConverter.GetBytes(Ears_Size_WidthmodFinal), 0, playerData, Ears_Size_Width_Offset, 2)
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed slider in the high nibble of the byte at Nose_Nose_Depth_Size1_Offset, using the same
    ''' mapping as the other high-nibble sliders.
    ''' </summary>
    Property Nose_Depth_Size1() As Integer
        Get
            Dim Nose_Depth_Size1Ret As Integer
            ' Byte 128 (hex 80) gives raw 8, which falls into the empty Case 8 and reads as 0.
            Dim Nose_Depth_Size1Value As Integer = playerData(Nose_Nose_Depth_Size1_Offset) \ 16
            Select Case Nose_Depth_Size1Value
                Case 0 To 7
                    Nose_Depth_Size1Ret = Nose_Depth_Size1Value
                Case 9 To 15
                    Nose_Depth_Size1Ret = Nose_Depth_Size1Value - 16
                Case 8
                Case Else
                    Return Nose_Depth_Size1Ret
            End Select
            Return Nose_Depth_Size1Ret
        End Get
        Set(ByVal value As Integer)
            Dim Nose_Depth_Size1Value As Integer = playerData(Nose_Nose_Depth_Size1_Offset) \ 16
            Select Case value
                Case 0 To 7
                    ' Setting 0 on byte 128 clears the high nibble: 128 - 8*16 + 0 = 0.
                    playerData(Nose_Nose_Depth_Size1_Offset) = playerData(Nose_Nose_Depth_Size1_Offset) - Nose_Depth_Size1Value * 16 + value * 16
                Case -7 To -1
                    ' Setting -7 stores 9, the smallest raw value in the negative range.
                    playerData(Nose_Nose_Depth_Size1_Offset) = playerData(Nose_Nose_Depth_Size1_Offset) - Nose_Depth_Size1Value * 16 + (16 + value) * 16
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed slider in bits 6 to 9 of the 16-bit word at Nose_Nose_Depth_Size2_Offset, with the
    ''' same layout and encoding as Ear_Shape_Offset.
    ''' </summary>
    Property Nose_Depth_Size2() As Integer
        Get
            Dim Nose_Depth_Size2Ret As Integer
            Dim defaultNose_Depth_Size2 As Integer = BitConverter.ToUInt16(playerData, Nose_Nose_Depth_Size2_Offset) Mod 32768
            Dim defaultNose_Depth_Size2part1 As Integer = defaultNose_Depth_Size2 Mod 16384
            Dim defaultNose_Depth_Size2part2 As Integer = defaultNose_Depth_Size2part1 Mod 8192
            Dim defaultNose_Depth_Size2part3 As Integer = defaultNose_Depth_Size2part2 Mod 4096
            Dim defaultNose_Depth_Size2part4 As Integer = defaultNose_Depth_Size2part3 Mod 2048
            Dim defaultNose_Depth_Size2part5 As Integer = defaultNose_Depth_Size2part4 Mod 1024
            ' Word 1728 (hex 6C0) gives 1728 Mod 1024 = 704 and 704 \ 64 = 11, which reads as -5.
            Dim defaultNose_Depth_Size2part6 As Integer = defaultNose_Depth_Size2part5 \ 64
            Dim Nose_Depth_Size2Value As Integer = defaultNose_Depth_Size2part6
            Select Case Nose_Depth_Size2Value
                Case 0 To 7
                    Nose_Depth_Size2Ret = Nose_Depth_Size2Value
                Case 9 To 15
                    Nose_Depth_Size2Ret = Nose_Depth_Size2Value - 16
                Case 8
                Case Else
                    Return Nose_Depth_Size2Ret
            End Select
            Return Nose_Depth_Size2Ret
        End Get
        Set(ByVal value As Integer)
            Dim defaultNose_Depth_Size2 As Integer = BitConverter.ToUInt16(playerData, Nose_Nose_Depth_Size2_Offset) Mod 32768
            Dim defaultNose_Depth_Size2part1 As Integer = defaultNose_Depth_Size2 Mod 16384
            Dim defaultNose_Depth_Size2part2 As Integer = defaultNose_Depth_Size2part1 Mod 8192
            Dim defaultNose_Depth_Size2part3 As Integer = defaultNose_Depth_Size2part2 Mod 4096
            Dim defaultNose_Depth_Size2part4 As Integer = defaultNose_Depth_Size2part3 Mod 2048
            Dim defaultNose_Depth_Size2part5 As Integer = defaultNose_Depth_Size2part4 Mod 1024
            Dim defaultNose_Depth_Size2part6 As Integer = defaultNose_Depth_Size2part5 \ 64
            Dim Nose_Depth_Size2Value As Integer = defaultNose_Depth_Size2part6
            Dim Nose_Depth_Size2mod1 As Integer
            Dim Nose_Depth_Size2modFinal As Integer
            ' The whole word is read again so the subtract-then-add step keeps the other 12 bits.
            Nose_Depth_Size2mod1 = BitConverter.ToUInt16(playerData, Nose_Nose_Depth_Size2_Offset)
            Select Case value
                Case 0 To 7
                    ' Setting 3 on word 1728 gives 1728 - 704 + 192 = 1216, which reads back as 3.
                    Nose_Depth_Size2modFinal = Nose_Depth_Size2mod1 - Nose_Depth_Size2Value * 64 + value * 64
                    Buffer.BlockCopy(BitConverter.GetBytes(Nose_Depth_Size2modFinal), 0, playerData, Nose_Nose_Depth_Size2_Offset, 2)
                Case -7 To -1
                    ' Negative values are stored as 16 + value. Values outside -7 to 7 write
                    ' nothing.
                    Nose_Depth_Size2modFinal = Nose_Depth_Size2mod1 - Nose_Depth_Size2Value * 64 + (16 + value) * 64
                    Buffer.BlockCopy(BitConverter.GetBytes(Nose_Depth_Size2modFinal), 0, playerData, Nose_Nose_Depth_Size2_Offset, 2)
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed slider in bits 5 to 8 of the 16-bit word at Nasal_Bridge_Width_Lenght_Offset, with
    ''' its sign inverted compared with most fields. Raw 1 to 7 read as -1 to -7, and raw 9 to 15
    ''' read as 7 to 1.
    ''' </summary>
    Property Nasal_Bridge_Width_Lenght() As Integer
        Get
            Dim Nasal_Bridge_Width_LenghtRet As Integer
            Dim defaultNasal_Bridge_Width_Lenght As Integer = BitConverter.ToUInt16(playerData, Nasal_Bridge_Width_Lenght_Offset) Mod 32768
            Dim defaultNasal_Bridge_Width_Lenghtpart1 As Integer = defaultNasal_Bridge_Width_Lenght Mod 16384
            Dim defaultNasal_Bridge_Width_Lenghtpart2 As Integer = defaultNasal_Bridge_Width_Lenghtpart1 Mod 8192
            Dim defaultNasal_Bridge_Width_Lenghtpart3 As Integer = defaultNasal_Bridge_Width_Lenghtpart2 Mod 4096
            Dim defaultNasal_Bridge_Width_Lenghtpart4 As Integer = defaultNasal_Bridge_Width_Lenghtpart3 Mod 2048
            Dim defaultNasal_Bridge_Width_Lenghtpart5 As Integer = defaultNasal_Bridge_Width_Lenghtpart4 Mod 1024
            Dim defaultNasal_Bridge_Width_Lenghtpart6 As Integer = defaultNasal_Bridge_Width_Lenghtpart5 Mod 512
            ' The Mod chain down to 512 keeps the low 9 bits, and the division by 32 drops 5 of
            ' them, leaving bits 5 to 8. Word 416 (hex 1A0) gives 416 \ 32 = 13, which reads as 16
            ' - 13 = 3.
            Dim defaultNasal_Bridge_Width_Lenghtpart7 As Integer = defaultNasal_Bridge_Width_Lenghtpart6 \ 32
            Dim Nasal_Bridge_Width_LenghtValue As Integer = defaultNasal_Bridge_Width_Lenghtpart7
            Select Case Nasal_Bridge_Width_LenghtValue
                Case 0 To 7
                    ' Raw 0 to 7 are negated, so raw 0 still reads as 0 and raw 3 reads as -3.
                    Nasal_Bridge_Width_LenghtRet = -Nasal_Bridge_Width_LenghtValue
                Case 9 To 15
                    Nasal_Bridge_Width_LenghtRet = 16 - Nasal_Bridge_Width_LenghtValue
                ' Raw 8 reads as 0, as in the other sliders.
                Case 8
                Case Else
                    Return Nasal_Bridge_Width_LenghtRet
            End Select
            Return Nasal_Bridge_Width_LenghtRet
        End Get
        Set(ByVal value As Integer)
            Dim defaultNasal_Bridge_Width_Lenght As Integer = BitConverter.ToUInt16(playerData, Nasal_Bridge_Width_Lenght_Offset) Mod 32768
            Dim defaultNasal_Bridge_Width_Lenghtpart1 As Integer = defaultNasal_Bridge_Width_Lenght Mod 16384
            Dim defaultNasal_Bridge_Width_Lenghtpart2 As Integer = defaultNasal_Bridge_Width_Lenghtpart1 Mod 8192
            Dim defaultNasal_Bridge_Width_Lenghtpart3 As Integer = defaultNasal_Bridge_Width_Lenghtpart2 Mod 4096
            Dim defaultNasal_Bridge_Width_Lenghtpart4 As Integer = defaultNasal_Bridge_Width_Lenghtpart3 Mod 2048
            Dim defaultNasal_Bridge_Width_Lenghtpart5 As Integer = defaultNasal_Bridge_Width_Lenghtpart4 Mod 1024
            Dim defaultNasal_Bridge_Width_Lenghtpart6 As Integer = defaultNasal_Bridge_Width_Lenghtpart5 Mod 512
            Dim defaultNasal_Bridge_Width_Lenghtpart7 As Integer = defaultNasal_Bridge_Width_Lenghtpart6 \ 32
            Dim Nasal_Bridge_Width_LenghtValue As Integer = defaultNasal_Bridge_Width_Lenghtpart7
            Dim Nasal_Bridge_Width_Lenghtmod1 As Integer
            Dim Nasal_Bridge_Width_LenghtmodFinal As Integer
            ' The full word is read again before the old field is swapped out.
            Nasal_Bridge_Width_Lenghtmod1 = BitConverter.ToUInt16(playerData, Nasal_Bridge_Width_Lenght_Offset)
            Select Case value
                ' This mirrors the inverted getter. Values -7 to 0 are stored as -value (7 down to
                ' 0), and 1 to 7 are stored as 16 - value (15 down to 9). Any other value changes
                ' nothing.
                Case -7 To 0
                    ' Setting -2 on word 416 gives 416 - 13*32 + 2*32 = 64. Reading it back gives
                    ' 64 \ 32 = 2, which is negated to -2.
                    Nasal_Bridge_Width_LenghtmodFinal = Nasal_Bridge_Width_Lenghtmod1 - Nasal_Bridge_Width_LenghtValue * 32 + (-value) * 32
                    Buffer.BlockCopy(BitConverter.GetBytes(Nasal_Bridge_Width_LenghtmodFinal), 0, playerData, Nasal_Bridge_Width_Lenght_Offset, 2)
                Case 1 To 7
                    ' Setting 3 stores raw 13, which the getter turns back into 16 - 13 = 3.
                    Nasal_Bridge_Width_LenghtmodFinal = Nasal_Bridge_Width_Lenghtmod1 - Nasal_Bridge_Width_LenghtValue * 32 + (16 - value) * 32
                    ' The low two bytes of the Integer result are copied over the same two bytes
                    ' that were read.
                    Buffer.BlockCopy(BitConverter.GetBytes(Nasal_Bridge_Width_LenghtmodFinal), 0, playerData, Nasal_Bridge_Width_Lenght_Offset, 2)
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed slider in bits 1 to 4 of the byte at Nasal_Bridge_Width_Width_Offset, with the
    ''' standard -7 to 7 mapping.
    ''' </summary>
    Property Nasal_Bridge_Width_Width() As Integer
        Get
            Dim Nasal_Bridge_Width_WidthRet As Integer
            Dim defaultNasal_Bridge_Width_Width As Integer = playerData(Nasal_Bridge_Width_Width_Offset) Mod 128
            Dim defaultNasal_Bridge_Width_Widthpart1 As Integer = defaultNasal_Bridge_Width_Width Mod 64
            Dim defaultNasal_Bridge_Width_Widthpart2 As Integer = defaultNasal_Bridge_Width_Widthpart1 Mod 32
            ' Mod 32 keeps bits 0 to 4, and the division by 2 drops bit 0. Byte 27 (binary
            ' 00011011) gives 27 \ 2 = 13, which reads as -3.
            Dim defaultNasal_Bridge_Width_Widthpart3 As Integer = defaultNasal_Bridge_Width_Widthpart2 \ 2
            Dim Nasal_Bridge_Width_WidthValue As Integer = defaultNasal_Bridge_Width_Widthpart3
            Select Case Nasal_Bridge_Width_WidthValue
                Case 0 To 7
                    Nasal_Bridge_Width_WidthRet = Nasal_Bridge_Width_WidthValue
                Case 9 To 15
                    Nasal_Bridge_Width_WidthRet = Nasal_Bridge_Width_WidthValue - 16
                Case 8
                Case Else
                    Return Nasal_Bridge_Width_WidthRet
            End Select
            Return Nasal_Bridge_Width_WidthRet
        End Get
        Set(ByVal value As Integer)
            Dim defaultNasal_Bridge_Width_Width As Integer = playerData(Nasal_Bridge_Width_Width_Offset) Mod 128
            Dim defaultNasal_Bridge_Width_Widthpart1 As Integer = defaultNasal_Bridge_Width_Width Mod 64
            Dim defaultNasal_Bridge_Width_Widthpart2 As Integer = defaultNasal_Bridge_Width_Widthpart1 Mod 32
            ' The old field is decoded as in the getter, so its weight-2 amount can be subtracted.
            Dim defaultNasal_Bridge_Width_Widthpart3 As Integer = defaultNasal_Bridge_Width_Widthpart2 \ 2
            Dim Nasal_Bridge_Width_WidthValue As Integer = defaultNasal_Bridge_Width_Widthpart3
            Select Case value
                Case 0 To 7
                    ' The weight of 2 places the value at bit 1, leaving bit 0 and bits 5 to 7 as
                    ' they were. Setting 4 on byte 27 gives 27 - 26 + 8 = 9, where bit 0 stays 1.
                    playerData(Nasal_Bridge_Width_Width_Offset) = playerData(Nasal_Bridge_Width_Width_Offset) - Nasal_Bridge_Width_WidthValue * 2 + value * 2
                Case -7 To -1
                    ' Setting -3 stores 13 at weight 2, that is 26.
                    playerData(Nasal_Bridge_Width_Width_Offset) = playerData(Nasal_Bridge_Width_Width_Offset) - Nasal_Bridge_Width_WidthValue * 2 + (16 + value) * 2
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed slider in the low nibble of the byte at Nasal_Bridge_Offset, so the field has no
    ''' shift and the setter uses weight 1.
    ''' </summary>
    Property Nasal_Bridge() As Integer
        Get
            Dim Nasal_BridgeRet As Integer
            ' Mod 16 keeps the low nibble. Byte 78 (hex 4E) gives raw 14, which reads as -2.
            Dim defaultNasal_Bridge As Integer = playerData(Nasal_Bridge_Offset) Mod 16
            Dim Nasal_BridgeValue As Integer = defaultNasal_Bridge
            Select Case Nasal_BridgeValue
                Case 0 To 7
                    Nasal_BridgeRet = Nasal_BridgeValue
                Case 9 To 15
                    Nasal_BridgeRet = Nasal_BridgeValue - 16
                Case 8
                Case Else
                    Return Nasal_BridgeRet
            End Select
            Return Nasal_BridgeRet
        End Get
        Set(ByVal value As Integer)
            Dim defaultNasal_Bridge As Integer = playerData(Nasal_Bridge_Offset) Mod 16
            Dim Nasal_BridgeValue As Integer = defaultNasal_Bridge
            Select Case value
                Case 0 To 7
                    ' Setting 5 on byte 78 gives 78 - 14 + 5 = 69 (hex 45), and the high nibble 4
                    ' is kept.
                    playerData(Nasal_Bridge_Offset) = playerData(Nasal_Bridge_Offset) - Nasal_BridgeValue * 1 + value * 1
                Case -7 To -1
                    ' Setting -2 stores 14 in the low nibble. Out-of-range values change nothing.
                    playerData(Nasal_Bridge_Offset) = playerData(Nasal_Bridge_Offset) - Nasal_BridgeValue * 1 + (16 + value) * 1
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed slider in bits 2 to 5 of the byte at Nose_Angle_Offset, with the standard -7 to 7
    ''' mapping.
    ''' </summary>
    Property Nose_Angle() As Integer
        Get
            Dim Nose_AngleRet As Integer
            Dim Nose_AngleValue As Integer = playerData(Nose_Angle_Offset) Mod 128
            Dim Nose_Anglepart1 As Integer = Nose_AngleValue Mod 64
            ' Mod 64 keeps bits 0 to 5, and the division by 4 drops bits 0 and 1. Byte 60 gives 60
            ' \ 4 = 15, which reads as -1.
            Dim Nose_Anglepart2 As Integer = Nose_Anglepart1 \ 4
            Dim defaultNose_Angle As Integer = Nose_Anglepart2
            Select Case defaultNose_Angle
                Case 0 To 7
                    Nose_AngleRet = defaultNose_Angle
                Case 9 To 15
                    Nose_AngleRet = defaultNose_Angle - 16
                Case 8
                Case Else
                    Return Nose_AngleRet
            End Select
            Return Nose_AngleRet
        End Get
        Set(ByVal value As Integer)
            Dim Nose_AngleValue As Integer = playerData(Nose_Angle_Offset) Mod 128
            Dim Nose_Anglepart1 As Integer = Nose_AngleValue Mod 64
            Dim Nose_Anglepart2 As Integer = Nose_Anglepart1 \ 4
            Dim defaultNose_Angle As Integer = Nose_Anglepart2
            Select Case value
                Case 0 To 7
                    ' The weight of 4 matches the division by 4 in the getter. Setting 1 on byte
                    ' 60 gives 60 - 60 + 4 = 4.
                    playerData(Nose_Angle_Offset) = playerData(Nose_Angle_Offset) - defaultNose_Angle * 4 + value * 4
                Case -7 To -1
                    ' Setting -1 stores 15 at weight 4, restoring byte 60 from byte 4.
                    playerData(Nose_Angle_Offset) = playerData(Nose_Angle_Offset) - defaultNose_Angle * 4 + (16 + value) * 4
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed slider in the high nibble of the byte at Nostril_Shape_Angle_Offset, with the same
    ''' mapping as the other high-nibble sliders.
    ''' </summary>
    Property Nostril_Shape_Angle() As Integer
        Get
            Dim Nostril_Shape_AngleRet As Integer
            ' Byte 200 (hex C8) gives 200 \ 16 = 12, which reads as -4.
            Dim defaultNostril_Shape_Angle As Integer = playerData(Nostril_Shape_Angle_Offset) \ 16
            Dim Nostril_Shape_AngleValue As Integer = defaultNostril_Shape_Angle
            Select Case Nostril_Shape_AngleValue
                Case 0 To 7
                    Nostril_Shape_AngleRet = Nostril_Shape_AngleValue
                Case 9 To 15
                    Nostril_Shape_AngleRet = Nostril_Shape_AngleValue - 16
                Case 8
                Case Else
                    Return Nostril_Shape_AngleRet
            End Select
            Return Nostril_Shape_AngleRet
        End Get
        Set(ByVal value As Integer)
            Dim defaultNostril_Shape_Angle As Integer = playerData(Nostril_Shape_Angle_Offset) \ 16
            Dim Nostril_Shape_AngleValue As Integer = defaultNostril_Shape_Angle
            Select Case value
                Case 0 To 7
                    ' Setting 6 on byte 200 gives 200 - 192 + 96 = 104 (hex 68), and the low
                    ' nibble 8 is kept.
                    playerData(Nostril_Shape_Angle_Offset) = playerData(Nostril_Shape_Angle_Offset) - Nostril_Shape_AngleValue * 16 + value * 16
                Case -7 To -1
                    ' Negative values are stored as 16 + value. Other out-of-range values are
                    ' ignored.
                    playerData(Nostril_Shape_Angle_Offset) = playerData(Nostril_Shape_Angle_Offset) - Nostril_Shape_AngleValue * 16 + (16 + value) * 16
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed slider in the low nibble of the byte at Nostril_Shape_Thickness_Offset, stored with
    ''' weight 1.
    ''' </summary>
    Property Nostril_Shape_Thickness() As Integer
        Get
            Dim Nostril_Shape_ThicknessRet As Integer
            ' Byte 25 (hex 19) gives 25 Mod 16 = 9, which reads as -7.
            Dim Nostril_Shape_ThicknessValue As Integer = playerData(Nostril_Shape_Thickness_Offset) Mod 16
            Select Case Nostril_Shape_ThicknessValue
                Case 0 To 7
                    Nostril_Shape_ThicknessRet = Nostril_Shape_ThicknessValue
                Case 9 To 15
                    Nostril_Shape_ThicknessRet = Nostril_Shape_ThicknessValue - 16
                Case 8
                Case Else
                    Return Nostril_Shape_ThicknessRet
            End Select
            Return Nostril_Shape_ThicknessRet
        End Get
        Set(ByVal value As Integer)
            Dim Nostril_Shape_ThicknessValue As Integer = playerData(Nostril_Shape_Thickness_Offset) Mod 16
            Select Case value
                Case 0 To 7
                    ' Setting 7 on byte 25 gives 25 - 9 + 7 = 23 (hex 17), and the high nibble 1
                    ' is unchanged.
                    playerData(Nostril_Shape_Thickness_Offset) = playerData(Nostril_Shape_Thickness_Offset) - Nostril_Shape_ThicknessValue * 1 + value * 1
                Case -7 To -1
                    ' Setting -7 stores 9. Values outside -7 to 7 change nothing.
                    playerData(Nostril_Shape_Thickness_Offset) = playerData(Nostril_Shape_Thickness_Offset) - Nostril_Shape_ThicknessValue * 1 + (16 + value) * 1
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed slider in bits 5 to 8 of the 16-bit word at Nostril_Size_Offset. The bit position
    ''' matches Nasal_Bridge_Width_Lenght, but this field uses the standard sign.
    ''' </summary>
    Property Nostril_Size() As Integer
        Get
            Dim Nostril_SizeRet As Integer
            Dim defaultNostril_Size As Integer = BitConverter.ToUInt16(playerData, Nostril_Size_Offset) Mod 32768
            Dim defaultNostril_Sizepart1 As Integer = defaultNostril_Size Mod 16384
            Dim defaultNostril_Sizepart2 As Integer = defaultNostril_Sizepart1 Mod 8192
            Dim defaultNostril_Sizepart3 As Integer = defaultNostril_Sizepart2 Mod 4096
            Dim defaultNostril_Sizepart4 As Integer = defaultNostril_Sizepart3 Mod 2048
            Dim defaultNostril_Sizepart5 As Integer = defaultNostril_Sizepart4 Mod 1024
            Dim defaultNostril_Sizepart6 As Integer = defaultNostril_Sizepart5 Mod 512
            ' With the standard sign, word 416 reads as 13 - 16 = -3 here, whereas
            ' Nasal_Bridge_Width_Lenght reads the same raw 13 as 3.
            Dim defaultNostril_Sizepart7 As Integer = defaultNostril_Sizepart6 \ 32
            Dim Nostril_SizeValue As Integer = defaultNostril_Sizepart7
            Select Case Nostril_SizeValue
                Case 0 To 7
                    Nostril_SizeRet = Nostril_SizeValue
                Case 9 To 15
                    Nostril_SizeRet = Nostril_SizeValue - 16
                Case 8
                Case Else
                    Return Nostril_SizeRet
            End Select
            Return Nostril_SizeRet
        End Get
        Set(ByVal value As Integer)
            Dim defaultNostril_Size As Integer = BitConverter.ToUInt16(playerData, Nostril_Size_Offset) Mod 32768
            Dim defaultNostril_Sizepart1 As Integer = defaultNostril_Size Mod 16384
            Dim defaultNostril_Sizepart2 As Integer = defaultNostril_Sizepart1 Mod 8192
            Dim defaultNostril_Sizepart3 As Integer = defaultNostril_Sizepart2 Mod 4096
            Dim defaultNostril_Sizepart4 As Integer = defaultNostril_Sizepart3 Mod 2048
            Dim defaultNostril_Sizepart5 As Integer = defaultNostril_Sizepart4 Mod 1024
            Dim defaultNostril_Sizepart6 As Integer = defaultNostril_Sizepart5 Mod 512
            Dim defaultNostril_Sizepart7 As Integer = defaultNostril_Sizepart6 \ 32
            Dim Nostril_SizeValue As Integer = defaultNostril_Sizepart7
            Dim Nostril_Sizemod1 As Integer
            Dim Nostril_SizemodFinal As Integer
            ' The full word is read again so the bits outside 5 to 8 are preserved.
            Nostril_Sizemod1 = BitConverter.ToUInt16(playerData, Nostril_Size_Offset)
            Select Case value
                Case 0 To 7
                    ' Setting 2 on word 416 gives 416 - 13*32 + 2*32 = 64.
                    Nostril_SizemodFinal = Nostril_Sizemod1 - Nostril_SizeValue * 32 + value * 32
                    Buffer.BlockCopy(BitConverter.GetBytes(Nostril_SizemodFinal), 0, playerData, Nostril_Size_Offset, 2)
                Case -7 To -1
                    ' Negative values are stored as 16 + value at weight 32. Only the first two
                    ' bytes of the result are copied back.
                    Nostril_SizemodFinal = Nostril_Sizemod1 - Nostril_SizeValue * 32 + (16 + value) * 32
                    Buffer.BlockCopy(BitConverter.GetBytes(Nostril_SizemodFinal), 0, playerData, Nostril_Size_Offset, 2)
            End Select
        End Set
    End Property
    ''' <summary>
    ''' A 1-based number held in the 3-bit field at bits 1 to 3 of the byte at Mouth_Type_Offset,
    ''' returned as 1 to 8.
    ''' </summary>
    Property Mouth_Type() As Integer
        Get
            Dim defaultMouth_Type As Integer = playerData(Mouth_Type_Offset) Mod 128
            Dim defaultMouth_Typepart1 As Integer = defaultMouth_Type Mod 64
            Dim defaultMouth_Typepart2 As Integer = defaultMouth_Typepart1 Mod 32
            Dim defaultMouth_Typepart3 As Integer = defaultMouth_Typepart2 Mod 16
            ' Mod 16 keeps bits 0 to 3, and the division by 2 drops bit 0, so the raw value is 0
            ' to 7. Byte 13 (binary 1101) gives 6, and the getter returns 7.
            Dim defaultMouth_Typepart4 As Integer = defaultMouth_Typepart3 \ 2
            Dim Mouth_TypeValue As Integer = defaultMouth_Typepart4
            Return Mouth_TypeValue + 1
        End Get
        Set(ByVal value As Integer)
            Dim defaultMouth_Type As Integer = playerData(Mouth_Type_Offset) Mod 128
            Dim defaultMouth_Typepart1 As Integer = defaultMouth_Type Mod 64
            Dim defaultMouth_Typepart2 As Integer = defaultMouth_Typepart1 Mod 32
            Dim defaultMouth_Typepart3 As Integer = defaultMouth_Typepart2 Mod 16
            Dim defaultMouth_Typepart4 As Integer = defaultMouth_Typepart3 \ 2
            Dim Mouth_TypeValue As Integer = defaultMouth_Typepart4
            ' Subtracting 1 undoes the getter's +1, and the weight of 2 puts the value at bit 1.
            ' Setting 1 on byte 13 gives 13 - 12 + 0 = 1. Nothing checks the range, so callers
            ' must keep to 1 to 8.
            playerData(Mouth_Type_Offset) = playerData(Mouth_Type_Offset) - Mouth_TypeValue * 2 + (value - 1) * 2
        End Set
    End Property
    ''' <summary>
    ''' Signed slider in the high nibble of the byte at Mouth_Width_Offset, with the same mapping as
    ''' the other high-nibble sliders.
    ''' </summary>
    Property Mouth_Width() As Integer
        Get
            Dim Mouth_WidthRet As Integer
            ' Byte 48 (hex 30) gives raw 3, which reads as 3.
            Dim defaultMouth_Width As Integer = playerData(Mouth_Width_Offset) \ 16
            Dim Mouth_WidthValue As Integer = defaultMouth_Width
            Select Case Mouth_WidthValue
                Case 0 To 7
                    Mouth_WidthRet = Mouth_WidthValue
                Case 9 To 15
                    Mouth_WidthRet = Mouth_WidthValue - 16
                Case 8
                Case Else
                    Return Mouth_WidthRet
            End Select
            Return Mouth_WidthRet
        End Get
        Set(ByVal value As Integer)
            Dim defaultMouth_Width As Integer = playerData(Mouth_Width_Offset) \ 16
            Dim Mouth_WidthValue As Integer = defaultMouth_Width
            Select Case value
                Case 0 To 7
                    ' Setting 0 clears the high nibble and keeps the low one.
                    playerData(Mouth_Width_Offset) = playerData(Mouth_Width_Offset) - Mouth_WidthValue * 16 + value * 16
                Case -7 To -1
                    ' Setting -3 stores 13 at weight 16, so byte 48 becomes 48 - 48 + 208 = 208.
                    playerData(Mouth_Width_Offset) = playerData(Mouth_Width_Offset) - Mouth_WidthValue * 16 + (16 + value) * 16
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed slider in bits 1 to 4 of the byte at Mouth_Position_Offset, laid out like
    ''' Nasal_Bridge_Width_Width.
    ''' </summary>
    Property Mouth_Position() As Integer
        Get
            Dim Mouth_PositionRet As Integer
            Dim defaultMouth_Position As Integer = playerData(Mouth_Position_Offset) Mod 128
            Dim defaultMouth_Positionpart1 As Integer = defaultMouth_Position Mod 64
            Dim defaultMouth_Positionpart2 As Integer = defaultMouth_Positionpart1 Mod 32
            ' Mod 32 keeps bits 0 to 4, and the division by 2 drops bit 0. Byte 17 (binary 10001)
            ' gives raw 8, which reads as 0.
            Dim defaultMouth_Positionpart3 As Integer = defaultMouth_Positionpart2 \ 2
            Dim Mouth_PositionValue As Integer = defaultMouth_Positionpart3
            Select Case Mouth_PositionValue
                Case 0 To 7
                    Mouth_PositionRet = Mouth_PositionValue
                Case 9 To 15
                    Mouth_PositionRet = Mouth_PositionValue - 16
                Case 8
                Case Else
                    Return Mouth_PositionRet
            End Select
            Return Mouth_PositionRet
        End Get
        Set(ByVal value As Integer)
            Dim defaultMouth_Position As Integer = playerData(Mouth_Position_Offset) Mod 128
            Dim defaultMouth_Positionpart1 As Integer = defaultMouth_Position Mod 64
            Dim defaultMouth_Positionpart2 As Integer = defaultMouth_Positionpart1 Mod 32
            Dim defaultMouth_Positionpart3 As Integer = defaultMouth_Positionpart2 \ 2
            Dim Mouth_PositionValue As Integer = defaultMouth_Positionpart3
            Select Case value
                Case 0 To 7
                    ' Setting 0 on byte 17 gives 17 - 16 + 0 = 1, so the raw 8 becomes 0 and bit 0
                    ' is kept.
                    playerData(Mouth_Position_Offset) = playerData(Mouth_Position_Offset) - Mouth_PositionValue * 2 + value * 2
                Case -7 To -1
                    ' Negative values are stored as 16 + value at weight 2.
                    playerData(Mouth_Position_Offset) = playerData(Mouth_Position_Offset) - Mouth_PositionValue * 2 + (16 + value) * 2
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed slider in bits 2 to 5 of the byte at Mouth_Depth_Lip_Protusion_Offset, with its sign
    ''' inverted like Nasal_Bridge_Width_Lenght.
    ''' </summary>
    Property Mouth_Depth_Lip_Protusion() As Integer
        Get
            Dim Mouth_Depth_Lip_ProtusionRet As Integer
            Dim defaultMouth_Depth_Lip_Protusion As Integer = playerData(Mouth_Depth_Lip_Protusion_Offset) Mod 128
            Dim defaultMouth_Depth_Lip_Protusionpart1 As Integer = defaultMouth_Depth_Lip_Protusion Mod 64
            ' Byte 20 gives 20 \ 4 = 5, which reads as -5. Byte 44 gives 11, which reads as 16 -
            ' 11 = 5.
            Dim defaultMouth_Depth_Lip_Protusionpart2 As Integer = defaultMouth_Depth_Lip_Protusionpart1 \ 4
            Dim Mouth_Depth_Lip_ProtusionValue As Integer = defaultMouth_Depth_Lip_Protusionpart2
            Select Case Mouth_Depth_Lip_ProtusionValue
                Case 0 To 7
                    Mouth_Depth_Lip_ProtusionRet = -Mouth_Depth_Lip_ProtusionValue
                Case 9 To 15
                    Mouth_Depth_Lip_ProtusionRet = 16 - Mouth_Depth_Lip_ProtusionValue
                Case 8
                Case Else
                    Return Mouth_Depth_Lip_ProtusionRet
            End Select
            Return Mouth_Depth_Lip_ProtusionRet
        End Get
        Set(ByVal value As Integer)
            Dim defaultMouth_Depth_Lip_Protusion As Integer = playerData(Mouth_Depth_Lip_Protusion_Offset) Mod 128
            Dim defaultMouth_Depth_Lip_Protusionpart1 As Integer = defaultMouth_Depth_Lip_Protusion Mod 64
            Dim defaultMouth_Depth_Lip_Protusionpart2 As Integer = defaultMouth_Depth_Lip_Protusionpart1 \ 4
            Dim Mouth_Depth_Lip_ProtusionValue As Integer = defaultMouth_Depth_Lip_Protusionpart2
            Select Case value
                ' Values -7 to 0 are stored as -value, and 1 to 7 as 16 - value. Values outside -7
                ' to 7 change nothing.
                Case -7 To 0
                    playerData(Mouth_Depth_Lip_Protusion_Offset) = playerData(Mouth_Depth_Lip_Protusion_Offset) - Mouth_Depth_Lip_ProtusionValue * 4 + (-value) * 4
                Case 1 To 7
                    ' Setting 5 stores 11 at weight 4, so byte 20 becomes 20 - 20 + 44 = 44.
                    playerData(Mouth_Depth_Lip_Protusion_Offset) = playerData(Mouth_Depth_Lip_Protusion_Offset) - Mouth_Depth_Lip_ProtusionValue * 4 + (16 - value) * 4
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed slider in bits 5 to 8 of the 16-bit word at Mouth_Depth_Offset, with the standard
    ''' sign, like Nostril_Size.
    ''' </summary>
    Property Mouth_Depth() As Integer
        Get
            Dim Mouth_DepthRet As Integer
            Dim defaultMouth_Depth As Integer = BitConverter.ToUInt16(playerData, Mouth_Depth_Offset) Mod 32768
            Dim defaultMouth_Depthpart1 As Integer = defaultMouth_Depth Mod 16384
            Dim defaultMouth_Depthpart2 As Integer = defaultMouth_Depthpart1 Mod 8192
            Dim defaultMouth_Depthpart3 As Integer = defaultMouth_Depthpart2 Mod 4096
            Dim defaultMouth_Depthpart4 As Integer = defaultMouth_Depthpart3 Mod 2048
            Dim defaultMouth_Depthpart5 As Integer = defaultMouth_Depthpart4 Mod 1024
            Dim defaultMouth_Depthpart6 As Integer = defaultMouth_Depthpart5 Mod 512
            ' The chain keeps the low 9 bits, and the division by 32 yields bits 5 to 8. Word 96
            ' gives 3, which reads as 3.
            Dim defaultMouth_Depthpart7 As Integer = defaultMouth_Depthpart6 \ 32
            Dim Mouth_DepthValue As Integer = defaultMouth_Depthpart7
            Select Case Mouth_DepthValue
                Case 0 To 7
                    Mouth_DepthRet = Mouth_DepthValue
                Case 9 To 15
                    Mouth_DepthRet = Mouth_DepthValue - 16
                Case 8
                Case Else
                    Return Mouth_DepthRet
            End Select
            Return Mouth_DepthRet
        End Get
        Set(ByVal value As Integer)
            Dim defaultMouth_Depth As Integer = BitConverter.ToUInt16(playerData, Mouth_Depth_Offset) Mod 32768
            Dim defaultMouth_Depthpart1 As Integer = defaultMouth_Depth Mod 16384
            Dim defaultMouth_Depthpart2 As Integer = defaultMouth_Depthpart1 Mod 8192
            Dim defaultMouth_Depthpart3 As Integer = defaultMouth_Depthpart2 Mod 4096
            Dim defaultMouth_Depthpart4 As Integer = defaultMouth_Depthpart3 Mod 2048
            Dim defaultMouth_Depthpart5 As Integer = defaultMouth_Depthpart4 Mod 1024
            Dim defaultMouth_Depthpart6 As Integer = defaultMouth_Depthpart5 Mod 512
            Dim defaultMouth_Depthpart7 As Integer = defaultMouth_Depthpart6 \ 32
            Dim Mouth_DepthValue As Integer = defaultMouth_Depthpart7
            Dim Mouth_Depthmod1 As Integer
            Dim Mouth_DepthmodFinal As Integer
            ' The whole word is read again so the other bits are carried into the result.
            Mouth_Depthmod1 = BitConverter.ToUInt16(playerData, Mouth_Depth_Offset)
            Select Case value
                Case 0 To 7
                    Mouth_DepthmodFinal = Mouth_Depthmod1 - Mouth_DepthValue * 32 + value * 32
                    Buffer.BlockCopy(BitConverter.GetBytes(Mouth_DepthmodFinal), 0, playerData, Mouth_Depth_Offset, 2)
                Case -7 To -1
                    ' Setting -1 stores 15 at weight 32. The first two bytes of the four-byte
                    ' Integer are written back.
                    Mouth_DepthmodFinal = Mouth_Depthmod1 - Mouth_DepthValue * 32 + (16 + value) * 32
                    Buffer.BlockCopy(BitConverter.GetBytes(Mouth_DepthmodFinal), 0, playerData, Mouth_Depth_Offset, 2)
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed slider in bits 1 to 4 of the byte at Mouth_Upper_Lip_Thickness_Offset, with the
    ''' standard mapping.
    ''' </summary>
    Property Mouth_Upper_Lip_Thickness() As Integer
        Get
            Dim Mouth_Upper_Lip_ThicknessRet As Integer
            Dim defaultMouth_Upper_Lip_Thickness As Integer = playerData(Mouth_Upper_Lip_Thickness_Offset) Mod 128
            Dim defaultMouth_Upper_Lip_Thicknesspart1 As Integer = defaultMouth_Upper_Lip_Thickness Mod 64
            Dim defaultMouth_Upper_Lip_Thicknesspart2 As Integer = defaultMouth_Upper_Lip_Thicknesspart1 Mod 32
            ' Byte 30 (binary 11110) gives 30 \ 2 = 15, which reads as -1.
            Dim defaultMouth_Upper_Lip_Thicknesspart3 As Integer = defaultMouth_Upper_Lip_Thicknesspart2 \ 2
            Dim Mouth_Upper_Lip_ThicknessValue As Integer = defaultMouth_Upper_Lip_Thicknesspart3
            Select Case Mouth_Upper_Lip_ThicknessValue
                Case 0 To 7
                    Mouth_Upper_Lip_ThicknessRet = Mouth_Upper_Lip_ThicknessValue
                Case 9 To 15
                    Mouth_Upper_Lip_ThicknessRet = Mouth_Upper_Lip_ThicknessValue - 16
                Case 8
                Case Else
                    Return Mouth_Upper_Lip_ThicknessRet
            End Select
            Return Mouth_Upper_Lip_ThicknessRet
        End Get
        Set(ByVal value As Integer)
            Dim defaultMouth_Upper_Lip_Thickness As Integer = playerData(Mouth_Upper_Lip_Thickness_Offset) Mod 128
            Dim defaultMouth_Upper_Lip_Thicknesspart1 As Integer = defaultMouth_Upper_Lip_Thickness Mod 64
            Dim defaultMouth_Upper_Lip_Thicknesspart2 As Integer = defaultMouth_Upper_Lip_Thicknesspart1 Mod 32
            Dim defaultMouth_Upper_Lip_Thicknesspart3 As Integer = defaultMouth_Upper_Lip_Thicknesspart2 \ 2
            Dim Mouth_Upper_Lip_ThicknessValue As Integer = defaultMouth_Upper_Lip_Thicknesspart3
            Select Case value
                Case 0 To 7
                    ' Setting 2 on byte 30 gives 30 - 30 + 4 = 4.
                    playerData(Mouth_Upper_Lip_Thickness_Offset) = playerData(Mouth_Upper_Lip_Thickness_Offset) - Mouth_Upper_Lip_ThicknessValue * 2 + value * 2
                Case -7 To -1
                    ' Negative values are stored as 16 + value at weight 2. Other out-of-range
                    ' values are ignored.
                    playerData(Mouth_Upper_Lip_Thickness_Offset) = playerData(Mouth_Upper_Lip_Thickness_Offset) - Mouth_Upper_Lip_ThicknessValue * 2 + (16 + value) * 2
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed slider in bits 3 to 6 of the byte at Mouth_Upper_Lip_Shape_Offset, with its sign
    ''' inverted.
    ''' </summary>
    Property Mouth_Upper_Lip_Shape() As Integer
        Get
            Dim Mouth_Upper_Lip_ShapeRet As Integer
            Dim defaultMouth_Upper_Lip_Shape As Integer = playerData(Mouth_Upper_Lip_Shape_Offset) Mod 128
            ' Mod 128 clears bit 7, and the division by 8 drops bits 0 to 2. Byte 104 (hex 68)
            ' gives 13, which reads as 16 - 13 = 3.
            Dim defaultMouth_Upper_Lip_Shapepart1 As Integer = defaultMouth_Upper_Lip_Shape \ 8
            Dim Mouth_Upper_Lip_ShapeValue As Integer = defaultMouth_Upper_Lip_Shapepart1
            Select Case Mouth_Upper_Lip_ShapeValue
                Case 0 To 7
                    Mouth_Upper_Lip_ShapeRet = -Mouth_Upper_Lip_ShapeValue
                Case 9 To 15
                    Mouth_Upper_Lip_ShapeRet = 16 - Mouth_Upper_Lip_ShapeValue
                Case 8
                Case Else
                    Return Mouth_Upper_Lip_ShapeRet
            End Select
            Return Mouth_Upper_Lip_ShapeRet
        End Get
        Set(ByVal value As Integer)
            Dim defaultMouth_Upper_Lip_Shape As Integer = playerData(Mouth_Upper_Lip_Shape_Offset) Mod 128
            Dim defaultMouth_Upper_Lip_Shapepart1 As Integer = defaultMouth_Upper_Lip_Shape \ 8
            Dim Mouth_Upper_Lip_ShapeValue As Integer = defaultMouth_Upper_Lip_Shapepart1
            Select Case value
                Case -7 To 0
                    ' Setting -2 on byte 104 gives 104 - 104 + 16 = 16, which reads back as -2.
                    playerData(Mouth_Upper_Lip_Shape_Offset) = playerData(Mouth_Upper_Lip_Shape_Offset) - Mouth_Upper_Lip_ShapeValue * 8 + (-value) * 8
                Case 1 To 7
                    ' Setting 3 stores 13 at weight 8. Bit 7 and the low 3 bits are kept.
                    playerData(Mouth_Upper_Lip_Shape_Offset) = playerData(Mouth_Upper_Lip_Shape_Offset) - Mouth_Upper_Lip_ShapeValue * 8 + (16 - value) * 8
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed slider in bits 6 to 9 of the 16-bit word at Mouth_Lower_Lip_Thickness_Offset, with
    ''' the standard mapping.
    ''' </summary>
    Property Mouth_Lower_Lip_Thickness() As Integer
        Get
            Dim Mouth_Lower_Lip_ThicknessRet As Integer
            Dim defaultMouth_Lower_Lip_Thickness As Integer = BitConverter.ToUInt16(playerData, Mouth_Lower_Lip_Thickness_Offset) Mod 32768
            Dim defaultMouth_Lower_Lip_Thicknesspart1 As Integer = defaultMouth_Lower_Lip_Thickness Mod 16384
            Dim defaultMouth_Lower_Lip_Thicknesspart2 As Integer = defaultMouth_Lower_Lip_Thicknesspart1 Mod 8192
            Dim defaultMouth_Lower_Lip_Thicknesspart3 As Integer = defaultMouth_Lower_Lip_Thicknesspart2 Mod 4096
            Dim defaultMouth_Lower_Lip_Thicknesspart4 As Integer = defaultMouth_Lower_Lip_Thicknesspart3 Mod 2048
            Dim defaultMouth_Lower_Lip_Thicknesspart5 As Integer = defaultMouth_Lower_Lip_Thicknesspart4 Mod 1024
            ' The chain keeps the low 10 bits, and the division by 64 yields the field. Word 448
            ' gives 7, the highest readable value.
            Dim defaultMouth_Lower_Lip_Thicknesspart6 As Integer = defaultMouth_Lower_Lip_Thicknesspart5 \ 64
            Dim Mouth_Lower_Lip_ThicknessValue As Integer = defaultMouth_Lower_Lip_Thicknesspart6
            Select Case Mouth_Lower_Lip_ThicknessValue
                Case 0 To 7
                    Mouth_Lower_Lip_ThicknessRet = Mouth_Lower_Lip_ThicknessValue
                Case 9 To 15
                    Mouth_Lower_Lip_ThicknessRet = Mouth_Lower_Lip_ThicknessValue - 16
                Case 8
                Case Else
                    Return Mouth_Lower_Lip_ThicknessRet
            End Select
            Return Mouth_Lower_Lip_ThicknessRet
        End Get
        Set(ByVal value As Integer)
            Dim defaultMouth_Lower_Lip_Thickness As Integer = BitConverter.ToUInt16(playerData, Mouth_Lower_Lip_Thickness_Offset) Mod 32768
            Dim defaultMouth_Lower_Lip_Thicknesspart1 As Integer = defaultMouth_Lower_Lip_Thickness Mod 16384
            Dim defaultMouth_Lower_Lip_Thicknesspart2 As Integer = defaultMouth_Lower_Lip_Thicknesspart1 Mod 8192
            Dim defaultMouth_Lower_Lip_Thicknesspart3 As Integer = defaultMouth_Lower_Lip_Thicknesspart2 Mod 4096
            Dim defaultMouth_Lower_Lip_Thicknesspart4 As Integer = defaultMouth_Lower_Lip_Thicknesspart3 Mod 2048
            Dim defaultMouth_Lower_Lip_Thicknesspart5 As Integer = defaultMouth_Lower_Lip_Thicknesspart4 Mod 1024
            Dim defaultMouth_Lower_Lip_Thicknesspart6 As Integer = defaultMouth_Lower_Lip_Thicknesspart5 \ 64
            Dim Mouth_Lower_Lip_ThicknessValue As Integer = defaultMouth_Lower_Lip_Thicknesspart6
            Dim Mouth_Lower_Lip_Thicknessmod1 As Integer
            Dim Mouth_Lower_Lip_ThicknessmodFinal As Integer
            ' The whole word is read again so the bits outside 6 to 9 survive.
            Mouth_Lower_Lip_Thicknessmod1 = BitConverter.ToUInt16(playerData, Mouth_Lower_Lip_Thickness_Offset)
            Select Case value
                Case 0 To 7
                    Mouth_Lower_Lip_ThicknessmodFinal = Mouth_Lower_Lip_Thicknessmod1 - Mouth_Lower_Lip_ThicknessValue * 64 + value * 64
                    Buffer.BlockCopy(BitConverter.GetBytes(Mouth_Lower_Lip_ThicknessmodFinal), 0, playerData, Mouth_Lower_Lip_Thickness_Offset, 2)
                Case -7 To -1
                    Mouth_Lower_Lip_ThicknessmodFinal = Mouth_Lower_Lip_Thicknessmod1 - Mouth_Lower_Lip_ThicknessValue * 64 + (16 + value) * 64
                    ' Setting -7 stores 9 at weight 64. Out-of-range values write nothing.
                    Buffer.BlockCopy(BitConverter.GetBytes(Mouth_Lower_Lip_ThicknessmodFinal), 0, playerData, Mouth_Lower_Lip_Thickness_Offset, 2)
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed slider in the low nibble of the byte at Mouth_Lower_Lip_Shape_Offset, with its sign
    ''' inverted and weight 1.
    ''' </summary>
    Property Mouth_Lower_Lip_Shape() As Integer
        Get
            Dim Mouth_Lower_Lip_ShapeRet As Integer
            ' Byte 12 gives raw 12, which reads as 16 - 12 = 4. Byte 4 reads as -4.
            Dim defaultMouth_Lower_Lip_Shape As Integer = playerData(Mouth_Lower_Lip_Shape_Offset) Mod 16
            Dim Mouth_Lower_Lip_ShapeValue As Integer = defaultMouth_Lower_Lip_Shape
            Select Case Mouth_Lower_Lip_ShapeValue
                Case 0 To 7
                    Mouth_Lower_Lip_ShapeRet = -Mouth_Lower_Lip_ShapeValue
                Case 9 To 15
                    Mouth_Lower_Lip_ShapeRet = 16 - Mouth_Lower_Lip_ShapeValue
                Case 8
                Case Else
                    Return Mouth_Lower_Lip_ShapeRet
            End Select
            Return Mouth_Lower_Lip_ShapeRet
        End Get
        Set(ByVal value As Integer)
            Dim defaultMouth_Lower_Lip_Shape As Integer = playerData(Mouth_Lower_Lip_Shape_Offset) Mod 16
            Dim Mouth_Lower_Lip_ShapeValue As Integer = defaultMouth_Lower_Lip_Shape
            Select Case value
                Case -7 To 0
                    ' Setting -4 stores 4 in the low nibble, leaving the high nibble alone.
                    playerData(Mouth_Lower_Lip_Shape_Offset) = playerData(Mouth_Lower_Lip_Shape_Offset) - Mouth_Lower_Lip_ShapeValue * 1 + (-value) * 1
                Case 1 To 7
                    ' Setting 4 stores 12, which the getter reads back as 16 - 12 = 4.
                    playerData(Mouth_Lower_Lip_Shape_Offset) = playerData(Mouth_Lower_Lip_Shape_Offset) - Mouth_Lower_Lip_ShapeValue * 1 + (16 - value) * 1
            End Select
        End Set
    End Property
End Class

' Exposes face, eyebrow and eye sliders of a player record as integer properties that decode and
' encode bit fields inside the shared playerData byte array. Each getter reads either one byte or
' a 16-bit word through BitConverter.ToUInt16. It isolates its field with Mod and integer
' division, then maps the raw code to the range given in its value tag. Each setter repeats that
' extraction, subtracts the old field and adds the new one, so bits owned by other properties at
' the same offset are kept and no call order between properties matters. Every signed slider
' except Eyebrow_Spacing uses a 4-bit code where 0 to 7 are themselves and 9 to 15 stand for -7 to
' -1.
Imports System.Text

Partial Public Class Player13

    'face

    'eyebrows


    'Eyes


    ''' <summary>  Face - Cheeks - Cheek Size</summary>
    ''' <value>this value range from -7 to 7</value>
    Public Property Cheek_Size() As Integer
        Get
            ' Takes the high nibble of the byte (byte \ 16, 0 to 15) and decodes it. Codes 0 to 7
            ' are returned as they are, and codes 9 to 15 as code minus 16. Code 8 matches no case
            ' and falls through to result, which is never assigned, so it returns 0. Example: byte
            ' 195 gives 195 \ 16 = 12, returned as -4.
            Dim result As Integer
            Dim x As Integer
            x = (playerData(Cheek_Size_Offset) \ 16)
            Select Case x
                Case 0
                    Return 0
                Case 1
                    Return 1
                Case 2
                    Return 2
                Case 3
                    Return 3
                Case 4
                    Return 4
                Case 5
                    Return 5
                Case 6
                    Return 6
                Case 7
                    Return 7
                Case 9
                    Return -7
                Case 10
                    Return -6
                Case 11
                    Return -5
                Case 12
                    Return -4
                Case 13
                    Return -3
                Case 14
                    Return -2
                Case 15
                    Return -1
            End Select
            Return result
        End Get
        Set(value As Integer)
            ' Replaces only the high nibble: subtracting oldvalue * 16 clears it and adding the
            ' new code * 16 fills it, leaving the low four bits as they were. Negative inputs are
            ' stored as 16 + value, the reverse of the getter. With byte 195 and value 2 the byte
            ' becomes 195 - 192 + 32 = 35. Values outside -7 to 7 match no case and leave the byte
            ' untouched.
            Dim oldvalue As Integer
            oldvalue = playerData(Cheek_Size_Offset) \ 16
            Select Case value
                Case 0 To 7
                    playerData(Cheek_Size_Offset) = playerData(Cheek_Size_Offset) - (oldvalue * 16) + (value * 16)
                Case -7 To -1
                    playerData(Cheek_Size_Offset) = playerData(Cheek_Size_Offset) - (oldvalue * 16) + ((16 + (value)) * 16)
            End Select
        End Set
    End Property
    ''' <summary>  Face - Cheeks - Face_Size</summary>
    ''' <value>this value range from -7 to 7</value>
    Public Property Face_Size() As Integer
        Get
            ' Mod 128 then Mod 64 together keep the low six bits, and \ 4 drops the lowest two, so
            ' the field is bits 2 to 5 of the byte. Example: byte 184, 184 Mod 64 = 56, 56 \ 4 =
            ' 14, returned as -2. Code 8 returns 0 as in Cheek_Size.
            Dim result As Integer
            Dim x As Integer
            x = playerData(Face_Size_Offset) Mod 128
            Dim y As Integer
            y = x Mod 64
            Dim z As Integer
            z = y \ 4
            Select Case z
                Case 0
                    Return 0
                Case 1
                    Return 1
                Case 2
                    Return 2
                Case 3
                    Return 3
                Case 4
                    Return 4
                Case 5
                    Return 5
                Case 6
                    Return 6
                Case 7
                    Return 7
                Case 9
                    Return -7
                Case 10
                    Return -6
                Case 11
                    Return -5
                Case 12
                    Return -4
                Case 13
                    Return -3
                Case 14
                    Return -2
                Case 15
                    Return -1
            End Select
            Return result
        End Get
        Set(value As Integer)
            ' Recomputes the current code z exactly as the getter does, then swaps z * 4 for the
            ' new code * 4, so bits 0, 1, 6 and 7 survive. Setting 3 on byte 184 gives 184 - 56 +
            ' 12 = 140. Setting -7 writes code 9, adding 36 after the old field is removed. Values
            ' outside -7 to 7 are ignored.
            Dim x As Integer
            x = playerData(Face_Size_Offset) Mod 128
            Dim y As Integer
            y = x Mod 64
            Dim z As Integer
            z = y \ 4
            Select Case value
                Case 0 To 7
                    playerData(Face_Size_Offset) = playerData(Face_Size_Offset) - (z * 4) + (value * 4)
                Case -7 To -1
                    playerData(Face_Size_Offset) = playerData(Face_Size_Offset) - (z * 4) + ((16 + (value)) * 4)
            End Select
        End Set
    End Property

    ''' <summary>  Face - Face_Position</summary>
    ''' <value>this value range from -7 to 7</value>
    Public Property Face_Position() As Integer
        Get
            ' The field is the low nibble (byte Mod 16); the high nibble is not read. Decoding
            ' follows the shared sign scheme, so a byte of 47 (code 15) reads as -1.
            Dim result As Integer
            Dim x As Integer
            x = playerData(Face_Position_Offset) Mod 16
            Select Case x
                Case 0
                    Return 0
                Case 1
                    Return 1
                Case 2
                    Return 2
                Case 3
                    Return 3
                Case 4
                    Return 4
                Case 5
                    Return 5
                Case 6
                    Return 6
                Case 7
                    Return 7
                Case 9
                    Return -7
                Case 10
                    Return -6
                Case 11
                    Return -5
                Case 12
                    Return -4
                Case 13
                    Return -3
                Case 14
                    Return -2
                Case 15
                    Return -1
            End Select
            Return result
        End Get
        Set(value As Integer)
            ' Only the low nibble changes: the old code x is subtracted and the new one added with
            ' weight 1. Example: byte 47 set to 5 gives 47 - 15 + 5 = 37. Out-of-range values
            ' leave the byte as it was.
            Dim x As Integer
            x = playerData(Face_Position_Offset) Mod 16
            Select Case value
                Case 0 To 7
                    playerData(Face_Position_Offset) = playerData(Face_Position_Offset) - (x * 1) + (value * 1)
                Case -7 To -1
                    playerData(Face_Position_Offset) = playerData(Face_Position_Offset) - (x * 1) + ((16 + (value)) * 1)
            End Select
        End Set
    End Property


    ''' <summary>  Face - Forehead</summary>
    ''' <value>this value range from 1 to 8</value>
    Public Property Forehead() As Integer
        Get
            ' The top three bits (byte \ 32, 0 to 7) hold the code, and adding 1 turns it into the
            ' 1 to 8 range. Example: byte 165 gives 5, read as 6.
            Dim y As Integer
            y = (playerData(Forehead_Offset) \ 32)
            Return y + 1
        End Get
        Set(value As Integer)
            ' Clears the top three bits by subtracting oldvalue * 32, then stores value - 1 there,
            ' keeping the low five bits. Setting 8 on byte 165 gives 165 - 160 + 224 = 229. There
            ' is no range check, so the caller must pass 1 to 8 for the code to fit in the three
            ' bits.
            Dim oldvalue As Integer
            oldvalue = (playerData(Forehead_Offset) \ 32)
            playerData(Forehead_Offset) = playerData(Forehead_Offset) - (oldvalue * 32) + ((value - 1) * 32)
        End Set
    End Property

    'Brows     
    ''' <summary>  Eyebrow - Brows - Eyebrow_shape</summary>
    ''' <value>this value range from 1 to 14</value>
    Public Property Eyebrow_Shape() As Integer
        Get
            ' Reads a 16-bit word, so the field can span two bytes. The Mod chain from 32768 down
            ' to 2048 leaves the low 11 bits. These form a mixed-radix number shared with
            ' Eyebrow_Type (steps of 672) and Eyebrow_Thickness (steps of 16). Mod 672 strips the
            ' type digit and \ 48 extracts the shape digit, 0 to 13, since 672 = 14 * 48; adding 1
            ' gives 1 to 14. Example: low bits 1000 give 1000 Mod 672 = 328, then 328 \ 48 = 6,
            ' read as 7.
            Dim oldvalue1 As Integer
            Dim oldvalue2 As Integer
            oldvalue1 = BitConverter.ToUInt16(playerData, Brows_Eyebrow_Shape_Offset) Mod 32768
            oldvalue2 = oldvalue1 Mod 16384
            oldvalue2 = oldvalue2 Mod 8192
            oldvalue2 = oldvalue2 Mod 4096
            oldvalue2 = oldvalue2 Mod 2048
            oldvalue2 = oldvalue2 Mod 672
            oldvalue2 = oldvalue2 \ 48
            Return (oldvalue2 + 1)
        End Get
        Set(value As Integer)
            ' Decodes the current shape digit x2 the same way. It then shifts the whole word by
            ' (value - 1 - x2) * 48, so the type digit above and the thickness digit and remainder
            ' below are unchanged. Values outside 1 to 14 are not checked; 15 would add a full 672
            ' and carry into the type digit.
            Dim oldvalue As Integer
            Dim x1 As Integer
            Dim x2 As Integer
            Dim rt As Byte()
            x1 = BitConverter.ToUInt16(playerData, Brows_Eyebrow_Shape_Offset) Mod 32768
            x2 = x1 Mod 16384
            x2 = x2 Mod 8192
            x2 = x2 Mod 4096
            x2 = x2 Mod 2048
            x2 = x2 Mod 672
            x2 = x2 \ 48
            ' Reloads the full 16-bit word so bits 11 to 15, which the Mod chain discarded, pass
            ' through the arithmetic unchanged.
            oldvalue = BitConverter.ToUInt16(playerData, Brows_Eyebrow_Shape_Offset)
            oldvalue = oldvalue - (x2 * 48) + ((value - 1) * 48)
            ' GetBytes on the Integer yields four bytes, and only the first two are copied back,
            ' rewriting both bytes at the offset.
            rt = BitConverter.GetBytes(oldvalue)
            Buffer.BlockCopy(rt, 0, playerData, Brows_Eyebrow_Shape_Offset, 2)
        End Set
    End Property


    ''' <summary>  Eyebrow - Brows - Eyebrow_thickness</summary>
    ''' <value>this value range from 1 to 3</value>
    Public Property Eyebrow_Thickness() As Integer
        Get
            ' Uses the same low-11-bit number as Eyebrow_Shape. After removing the type digit (Mod
            ' 672) and the shape digit (Mod 48), \ 16 leaves the thickness digit, 0 to 2, returned
            ' as 1 to 3. Example: 1000 gives 328, 328 Mod 48 = 40, 40 \ 16 = 2, read as 3. The
            ' remainder Mod 16 below it is not part of this field.
            Dim oldvalue1 As Integer
            Dim oldvalue2 As Integer
            oldvalue1 = BitConverter.ToUInt16(playerData, Brows_Eyebrow_Thickness_Offset) Mod 32768
            oldvalue2 = oldvalue1 Mod 16384
            oldvalue2 = oldvalue2 Mod 8192
            oldvalue2 = oldvalue2 Mod 4096
            oldvalue2 = oldvalue2 Mod 2048
            oldvalue2 = oldvalue2 Mod 672
            oldvalue2 = oldvalue2 Mod 48
            oldvalue2 = oldvalue2 \ 16
            Return (oldvalue2 + 1)
        End Get
        Set(value As Integer)
            ' Swaps x2 * 16 for (value - 1) * 16 in the full word, keeping the shape and type
            ' digits and the low remainder. Setting 1 on the example word 1000 lowers it by 32 to
            ' 968. A value above 3 is not rejected and pushes the sum into the shape digit.
            Dim oldvalue As Integer
            Dim x1 As Integer
            Dim x2 As Integer
            Dim rt As Byte()
            x1 = BitConverter.ToUInt16(playerData, Brows_Eyebrow_Thickness_Offset) Mod 32768
            x2 = x1 Mod 16384
            x2 = x2 Mod 8192
            x2 = x2 Mod 4096
            x2 = x2 Mod 2048
            x2 = x2 Mod 672
            x2 = x2 Mod 48
            x2 = x2 \ 16
            oldvalue = BitConverter.ToUInt16(playerData, Brows_Eyebrow_Thickness_Offset)
            oldvalue = oldvalue - (x2 * 16) + ((value - 1) * 16)
            rt = BitConverter.GetBytes(oldvalue)
            Buffer.BlockCopy(rt, 0, playerData, Brows_Eyebrow_Thickness_Offset, 2)
        End Set
    End Property

    ''' <summary>  Eyebrow - Brows - Eyebrow_type</summary>
    ''' <value>this value range from 1 to 3</value>
    Public Property Eyebrow_Type() As Integer
        Get
            ' Reads the top digit of the 11-bit number, low 11 bits \ 672. The largest 11-bit
            ' value is 2047, so the quotient is 0 to 3 and the result is 1 to 4. Example: 1000 \
            ' 672 = 1, read as 2.
            Dim oldvalue1 As Integer
            Dim oldvalue2 As Integer
            oldvalue1 = BitConverter.ToUInt16(playerData, Brows_Eyebrow_Type_Offset) Mod 32768
            oldvalue2 = oldvalue1 Mod 16384
            oldvalue2 = oldvalue2 Mod 8192
            oldvalue2 = oldvalue2 Mod 4096
            oldvalue2 = oldvalue2 Mod 2048
            oldvalue2 = oldvalue2 \ 672
            Return (oldvalue2 + 1)
        End Get
        Set(value As Integer)
            ' Adds (value - 1 - x2) * 672 to the whole word. This keeps the shape and thickness
            ' digits below and carries bits 11 to 15 through. Setting 3 on the example word 1000
            ' gives 1000 - 672 + 1344 = 1672.
            Dim oldvalue As Integer
            Dim x1 As Integer
            Dim x2 As Integer
            Dim rt As Byte()
            x1 = BitConverter.ToUInt16(playerData, Brows_Eyebrow_Type_Offset) Mod 32768
            x2 = x1 Mod 16384
            x2 = x2 Mod 8192
            x2 = x2 Mod 4096
            x2 = x2 Mod 2048
            x2 = x2 \ 672
            oldvalue = BitConverter.ToUInt16(playerData, Brows_Eyebrow_Type_Offset)
            oldvalue = oldvalue - (x2 * 672) + ((value - 1) * 672)
            rt = BitConverter.GetBytes(oldvalue)
            Buffer.BlockCopy(rt, 0, playerData, Brows_Eyebrow_Type_Offset, 2)
        End Set
    End Property

    ''' <summary>  Eyebrow - Brows - Brows_Angle</summary>
    ''' <value>this value range from -7 to 7</value>
    Public Property Brows_Angle() As Integer
        Get
            ' Decodes the low nibble of the byte with the shared sign scheme. Code 8 yields 0
            ' through the unassigned result.
            Dim result As Integer
            Dim x As Integer
            x = playerData(Brows_Angle_Offset) Mod 16
            Select Case x
                Case 0
                    Return 0
                Case 1
                    Return 1
                Case 2
                    Return 2
                Case 3
                    Return 3
                Case 4
                    Return 4
                Case 5
                    Return 5
                Case 6
                    Return 6
                Case 7
                    Return 7
                Case 9
                    Return -7
                Case 10
                    Return -6
                Case 11
                    Return -5
                Case 12
                    Return -4
                Case 13
                    Return -3
                Case 14
                    Return -2
                Case 15
                    Return -1
            End Select
            Return result
        End Get
        Set(value As Integer)
            ' Adjusts only the low nibble by the difference between the new and old code, so -3 is
            ' written as 13. Values outside -7 to 7 change nothing.
            Dim x As Integer
            x = playerData(Brows_Angle_Offset) Mod 16
            Select Case value
                Case 0 To 7
                    playerData(Brows_Angle_Offset) = playerData(Brows_Angle_Offset) - (x * 1) + (value * 1)
                Case -7 To -1
                    playerData(Brows_Angle_Offset) = playerData(Brows_Angle_Offset) - (x * 1) + ((16 + (value)) * 1)
            End Select
        End Set
    End Property


    ''' <summary>  Eyebrow - Brows - Brows_Height</summary>
    ''' <value>this value range from -7 to 7</value>
    Public Property Brows_Height() As Integer
        Get
            ' Reads a 16-bit word and keeps its low 11 bits through the Mod chain. Dividing by 128
            ' then leaves bits 7 to 10 of the word, which span both bytes. Example: word 1408
            ' gives 1408 \ 128 = 11, read as -5.
            Dim result As Integer
            Dim x1 As Integer
            Dim x2 As Integer
            x1 = BitConverter.ToUInt16(playerData, Brows_Height_Offset) Mod 32768
            x2 = x1 Mod 16384
            x2 = x2 Mod 8192
            x2 = x2 Mod 4096
            x2 = x2 Mod 2048
            x2 = x2 \ 128
            Select Case x2
                Case 0
                    Return 0
                Case 1
                    Return 1
                Case 2
                    Return 2
                Case 3
                    Return 3
                Case 4
                    Return 4
                Case 5
                    Return 5
                Case 6
                    Return 6
                Case 7
                    Return 7
                Case 9
                    Return -7
                Case 10
                    Return -6
                Case 11
                    Return -5
                Case 12
                    Return -4
                Case 13
                    Return -3
                Case 14
                    Return -2
                Case 15
                    Return -1
            End Select
            Return result
        End Get
        Set(value As Integer)
            ' Computes the current code from the word. Each branch removes the old code's weight
            ' 128, adds the new one and copies the low two bytes of the Integer back. Bits 0 to 6
            ' and 11 to 15 are preserved. Setting 2 on 1408 gives 1408 - 1408 + 256 = 256.
            ' Out-of-range values reach neither branch, so nothing is written.
            Dim oldvalue As Integer
            Dim x1 As Integer
            Dim x2 As Integer
            Dim rt As Byte()
            x1 = BitConverter.ToUInt16(playerData, Brows_Height_Offset) Mod 32768
            x2 = x1 Mod 16384
            x2 = x2 Mod 8192
            x2 = x2 Mod 4096
            x2 = x2 Mod 2048
            x2 = x2 \ 128
            oldvalue = BitConverter.ToUInt16(playerData, Brows_Height_Offset)
            Select Case value
                Case 0 To 7
                    oldvalue = oldvalue - (x2 * 128) + (value * 128)
                    rt = BitConverter.GetBytes(oldvalue)
                    Buffer.BlockCopy(rt, 0, playerData, Brows_Height_Offset, 2)
                Case -7 To -1
                    oldvalue = oldvalue - (x2 * 128) + ((16 + value) * 128)
                    rt = BitConverter.GetBytes(oldvalue)
                    Buffer.BlockCopy(rt, 0, playerData, Brows_Height_Offset, 2)
            End Select
        End Set
    End Property

    ''' <summary>  Eyebrow - Brows - Eyebrow_Spacing</summary>
    ''' <value>this value range from -7 to 7</value>
    Public Property Eyebrow_Spacing() As Integer
        Get
            ' Uses the high nibble with the sign reversed compared with the other sliders. Codes 1
            ' to 7 return -1 to -7, and codes 9 to 15 return 16 - code, that is 7 down to 1. Code
            ' 0 returns 0 and code 8 falls through to 0. Example: byte 58 gives code 3, read as
            ' -3.
            Dim result As Integer
            Dim x As Integer
            x = (playerData(Brows_Eyebrow_Spacing_Offset) \ 16)
            Select Case x
                Case 0
                    Return -0
                Case 1
                    Return -1
                Case 2
                    Return -2
                Case 3
                    Return -3
                Case 4
                    Return -4
                Case 5
                    Return -5
                Case 6
                    Return -6
                Case 7
                    Return -7
                Case 9
                    Return 16 - 9
                Case 10
                    Return 16 - 10
                Case 11
                    Return 16 - 11
                Case 12
                    Return 16 - 12
                Case 13
                    Return 16 - 13
                Case 14
                    Return 16 - 14
                Case 15
                    Return 16 - 15
            End Select
            Return result
        End Get
        Set(value As Integer)
            ' Mirrors the getter: 0 and negatives are stored as -value (-3 becomes 3) and
            ' positives as 16 - value (2 becomes 14). The code is placed in the high nibble with
            ' weight 16 while the low nibble is kept. Setting 2 on byte 58 gives 58 - 48 + 224 =
            ' 234. Values outside -7 to 7 are ignored.
            Dim oldvalue As Integer
            oldvalue = playerData(Brows_Eyebrow_Spacing_Offset) \ 16
            Select Case value
                Case -7 To 0
                    playerData(Brows_Eyebrow_Spacing_Offset) = playerData(Brows_Eyebrow_Spacing_Offset) - (oldvalue * 16) + ((0 - (value)) * 16)
                Case 1 To 7
                    playerData(Brows_Eyebrow_Spacing_Offset) = playerData(Brows_Eyebrow_Spacing_Offset) - (oldvalue * 16) + ((16 - (value)) * 16)
            End Select
        End Set
    End Property


    ''' <summary>  Eyebrow - Brows - Brow_Lenght</summary>
    ''' <value>this value range from -7 to 7</value>
    Public Property Brow_Lenght() As Integer
        Get
            Dim result As Integer
            Dim x As Integer
            ' Mod 128 drops bit 7 and \ 8 drops bits 0 to 2, so the code lives in bits 3 to 6.
            ' Example: byte 232, 232 Mod 128 = 104, 104 \ 8 = 13, read as -3.
            x = (playerData(Brows_Brow_Lenght_Offset) Mod 128)
            x = x \ 8
            Select Case x
                Case 0
                    Return 0
                Case 1
                    Return 1
                Case 2
                    Return 2
                Case 3
                    Return 3
                Case 4
                    Return 4
                Case 5
                    Return 5
                Case 6
                    Return 6
                Case 7
                    Return 7
                Case 9
                    Return -7
                Case 10
                    Return -6
                Case 11
                    Return -5
                Case 12
                    Return -4
                Case 13
                    Return -3
                Case 14
                    Return -2
                Case 15
                    Return -1
            End Select
            Return result
        End Get
        Set(value As Integer)
            ' Repeats the extraction, then replaces oldvalue * 8 with the new code * 8, leaving
            ' bit 7 and bits 0 to 2 intact. Setting 1 on 232 gives 232 - 104 + 8 = 136. Inputs
            ' outside -7 to 7 change nothing.
            Dim oldvalue As Integer
            oldvalue = playerData(Brows_Brow_Lenght_Offset) Mod 128
            oldvalue = oldvalue \ 8
            Select Case value
                Case 0 To 7
                    playerData(Brows_Brow_Lenght_Offset) = playerData(Brows_Brow_Lenght_Offset) - (oldvalue * 8) + (value * 8)
                Case -7 To -1
                    playerData(Brows_Brow_Lenght_Offset) = playerData(Brows_Brow_Lenght_Offset) - (oldvalue * 8) + ((16 + (value)) * 8)
            End Select
        End Set
    End Property



    ''' <summary>  Eyebrow - Brows - Brows_Depth_Forehead</summary>
    ''' <value>this value range from -7 to 7</value>
    Public Property Brows_Depth_Forehead() As Integer
        Get
            Dim result As Integer
            Dim x As Integer
            ' Uses the same bit layout as Brow_Lenght, bits 3 to 6 at its own offset, with the
            ' shared sign decoding. Example: byte 72 gives 72 \ 8 = 9, read as -7.
            x = (playerData(Brows_Depth_Forehead_Offset) Mod 128)
            x = x \ 8
            Select Case x
                Case 0
                    Return 0
                Case 1
                    Return 1
                Case 2
                    Return 2
                Case 3
                    Return 3
                Case 4
                    Return 4
                Case 5
                    Return 5
                Case 6
                    Return 6
                Case 7
                    Return 7
                Case 9
                    Return -7
                Case 10
                    Return -6
                Case 11
                    Return -5
                Case 12
                    Return -4
                Case 13
                    Return -3
                Case 14
                    Return -2
                Case 15
                    Return -1
            End Select
            Return result
        End Get
        Set(value As Integer)
            ' Swaps the 4-bit code at weight 8; -7 is stored as code 9, adding 72 after the old
            ' field is cleared. Out-of-range inputs are ignored.
            Dim oldvalue As Integer
            oldvalue = playerData(Brows_Depth_Forehead_Offset) Mod 128
            oldvalue = oldvalue \ 8
            Select Case value
                Case 0 To 7
                    playerData(Brows_Depth_Forehead_Offset) = playerData(Brows_Depth_Forehead_Offset) - (oldvalue * 8) + (value * 8)
                Case -7 To -1
                    playerData(Brows_Depth_Forehead_Offset) = playerData(Brows_Depth_Forehead_Offset) - (oldvalue * 8) + ((16 + (value)) * 8)
            End Select
        End Set
    End Property

    ''' <summary>  Eyebrow - Brows - Brows_Darkness</summary>
    ''' <value>this value range from 1 to 4</value>
    Public Property Brows_Darkness() As Integer
        Get
            Dim y1 As Integer
            Dim y2 As Integer
            Dim y3 As Integer
            ' The three Mod steps reduce to Mod 32, and \ 8 then yields bits 3 and 4, a code from
            ' 0 to 3 returned as 1 to 4. Example: byte 91, 91 Mod 32 = 27, 27 \ 8 = 3, read as 4.
            y1 = (playerData(Brows_Darkness_Offset) Mod 128)
            y2 = y1 Mod 64
            y3 = y2 Mod 32
            y3 = y3 \ 8
            Return (y3 + 1)
        End Get
        Set(value As Integer)
            Dim y1 As Integer
            Dim y2 As Integer
            Dim y3 As Integer
            ' Replaces the two-bit field at weight 8 with value - 1, keeping bits 0 to 2 and 5 to
            ' 7. Setting 1 on 91 gives 91 - 24 = 67. No range check is made, so a value above 4
            ' spills into bit 5 and higher.
            y1 = playerData(Brows_Darkness_Offset) Mod 128
            y2 = y1 Mod 64
            y3 = y2 Mod 32
            y3 = y3 \ 8
            playerData(Brows_Darkness_Offset) = playerData(Brows_Darkness_Offset) - (y3 * 8) + ((value - 1) * 8)
        End Set
    End Property

    ''' <summary>
    ''' Eyebrow_Color1_R is a six-bit field, 0 to 63, held in the low bits of its byte and returned
    ''' without any offset.
    ''' </summary>
    Public Property Eyebrow_Color1_R() As Integer
        Get
            Dim y1 As Integer
            ' Mod 64 keeps bits 0 to 5; the top two bits are not part of this field. Example: byte
            ' 197 reads as 5.
            y1 = playerData(Eyebrow_Color1_R_Offset) Mod 64
            Return (y1)
        End Get
        Set(value As Integer)
            Dim y1 As Integer
            ' Clears the six-bit field and adds value directly, without scaling or range check.
            ' The caller must pass 0 to 63 to leave the top two bits alone. Setting 20 on 197
            ' gives 197 - 5 + 20 = 212.
            y1 = playerData(Eyebrow_Color1_R_Offset) Mod 64
            playerData(Eyebrow_Color1_R_Offset) = playerData(Eyebrow_Color1_R_Offset) - y1 + value
        End Set
    End Property

    ''' <summary>
    ''' Eyebrow_Color2_G is a six-bit field read from a 16-bit word, so it can cross a byte
    ''' boundary.
    ''' </summary>
    Public Property Eyebrow_Color2_G() As Integer
        Get
            Dim x As Integer
            Dim x2 As Integer
            ' The Mod chain reduces to Mod 4096 (low 12 bits), and \ 64 removes bits 0 to 5. That
            ' leaves bits 6 to 11, a value from 0 to 63. Example: word 2765 gives 2765 \ 64 = 43.
            x = BitConverter.ToUInt16(playerData, Eyebrow_Color2_G_Offset) Mod 32768
            x2 = x Mod 16384
            x2 = x2 Mod 8192
            x2 = x2 Mod 4096
            x2 = x2 \ 64
            Return x2
        End Get
        Set(value As Integer)
            ' Swaps x2 * 64 for value * 64 in the full word and writes the two low bytes back, so
            ' bits 0 to 5 and 12 to 15 are kept. Setting 10 on 2765 gives 2765 - 2752 + 640 = 653.
            ' The value is not range-checked; anything over 63 reaches bit 12 and above.
            Dim oldvalue As Integer
            Dim x1 As Integer
            Dim x2 As Integer
            Dim rt As Byte()
            x1 = BitConverter.ToUInt16(playerData, Eyebrow_Color2_G_Offset) Mod 32768
            x2 = x1 Mod 16384
            x2 = x2 Mod 8192
            x2 = x2 Mod 4096
            x2 = x2 \ 64
            oldvalue = BitConverter.ToUInt16(playerData, Eyebrow_Color2_G_Offset)
            oldvalue = oldvalue - (x2 * 64) + (value * 64)
            rt = BitConverter.GetBytes(oldvalue)
            Buffer.BlockCopy(rt, 0, playerData, Eyebrow_Color2_G_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Eyebrow_Color3_B is a six-bit field in the top bits of its byte.
    ''' </summary>
    Public Property Eyebrow_Color3_B() As Integer
        Get
            Dim y2 As Integer
            ' Integer division by 4 discards bits 0 and 1, so the result is 0 to 63. Example: byte
            ' 197 gives 49.
            y2 = playerData(Eyebrow_Color3_B_Offset) \ 4
            Return y2
        End Get
        Set(value As Integer)
            Dim oldValue As Integer
            ' Clears the top six bits and writes value * 4 there, keeping bits 0 and 1. Setting 10
            ' on 197 gives 197 - 196 + 40 = 41. The caller must keep value within 0 to 63 for the
            ' sum to stay a byte.
            oldValue = playerData(Eyebrow_Color3_B_Offset) \ 4
            playerData(Eyebrow_Color3_B_Offset) = playerData(Eyebrow_Color3_B_Offset) - (oldValue * 4) + (value * 4)
        End Set
    End Property

    ''' <summary>  Eyes - Eyes</summary>
    ''' <value>this value range from 1 to 16</value>
    Public Property Eyes() As Integer
        Get
            Dim oldvalue1 As Integer
            Dim oldvalue2 As Integer
            ' The low nibble (0 to 15) holds the code and is returned plus one, 1 to 16; the high
            ' nibble is not read. Example: byte 74 gives 10, read as 11.
            oldvalue1 = playerData(Eyes_Eyes_Offset) Mod 16
            oldvalue2 = oldvalue1 Mod 16
            Return (oldvalue2 + 1)
        End Get
        Set(value As Integer)
            ' Builds the new byte from the full old one by removing the low nibble and adding
            ' value - 1, then assigns it back, so the high nibble survives. Setting 16 on 74 gives
            ' 74 - 10 + 15 = 79. Values outside 1 to 16 are not checked and borrow from or carry
            ' into the high nibble.
            Dim oldvalue As Integer
            Dim x1 As Integer
            x1 = playerData(Eyes_Eyes_Offset) Mod 16
            oldvalue = playerData(Eyes_Eyes_Offset)
            oldvalue = oldvalue - (x1 * 1) + ((value - 1) * 1)
            playerData(Eyes_Eyes_Offset) = oldvalue
        End Set
    End Property

    ''' <summary>  Eyes - Bottom_Eyelid</summary>
    ''' <value>this value range from 1 to 16</value>
    Public Property Bottom_Eyelid() As Integer
        Get
            Dim oldvalue1 As Integer
            Dim oldvalue2 As Integer
            ' Mod 128 and \ 8 isolate bits 3 to 6, a 4-bit code from 0 to 15 returned plus one.
            ' Example: byte 158, 158 Mod 128 = 30, 30 \ 8 = 3, read as 4.
            oldvalue1 = playerData(Eyes_Bottom_Eyelid_Offset) Mod 128
            oldvalue2 = oldvalue1 \ 8
            Return (oldvalue2 + 1)
        End Get
        Set(value As Integer)
            ' Replaces the code at weight 8 with value - 1, keeping bit 7 and bits 0 to 2. Setting
            ' 16 on 158 gives 158 - 24 + 120 = 254. No range check is made, so values above 16
            ' reach bit 7.
            Dim oldvalue As Integer
            Dim x1 As Integer
            x1 = playerData(Eyes_Bottom_Eyelid_Offset) Mod 128
            oldvalue = x1 \ 8
            playerData(Eyes_Bottom_Eyelid_Offset) = playerData(Eyes_Bottom_Eyelid_Offset) - (oldvalue * 8) + ((value - 1) * 8)
        End Set
    End Property

    ''' <summary>  Eyes - Eye_Shape</summary>
    ''' <value>this value range from -7 to 7</value>
    Public Property Eye_Shape() As Integer
        Get
            Dim result As Integer
            Dim x As Integer
            ' Decodes the high nibble with the shared sign scheme: 0 to 7 as they are, 9 to 15 as
            ' code - 16, and 8 falling through to 0. Example: byte 0x95 = 149 gives code 9, read
            ' as -7.
            x = (playerData(Eyes_Eye_Shape_Offset) \ 16)
            Select Case x
                Case 0
                    Return 0
                Case 1
                    Return 1
                Case 2
                    Return 2
                Case 3
                    Return 3
                Case 4
                    Return 4
                Case 5
                    Return 5
                Case 6
                    Return 6
                Case 7
                    Return 7
                Case 9
                    Return -7
                Case 10
                    Return -6
                Case 11
                    Return -5
                Case 12
                    Return -4
                Case 13
                    Return -3
                Case 14
                    Return -2
                Case 15
                    Return -1
            End Select
            Return result
        End Get
        Set(value As Integer)
            ' Swaps the high nibble and stores negatives as 16 + value. For example, -1 becomes
            ' code 15 and adds 240 after the old nibble is cleared. Inputs outside -7 to 7 leave
            ' the byte alone.
            Dim oldvalue As Integer
            oldvalue = playerData(Eyes_Eye_Shape_Offset) \ 16
            Select Case value
                Case 0 To 7
                    playerData(Eyes_Eye_Shape_Offset) = playerData(Eyes_Eye_Shape_Offset) - (oldvalue * 16) + (value * 16)
                Case -7 To -1
                    playerData(Eyes_Eye_Shape_Offset) = playerData(Eyes_Eye_Shape_Offset) - (oldvalue * 16) + ((16 + (value)) * 16)
            End Select
        End Set
    End Property


    ''' <summary>  Eyes - Eye_Size_Upper</summary>
    ''' <value>this value range from -7 to 7</value>
    Public Property Eye_Size_Upper() As Integer
        Get
            Dim result As Integer
            Dim x As Integer
            ' Mod 64 then \ 4 selects bits 2 to 5, so bits 0, 1, 6 and 7 are not read. Example:
            ' byte 124, 124 Mod 64 = 60, 60 \ 4 = 15, read as -1.
            x = playerData(Eyes_Size_Upper_Offset) Mod 64
            x = x \ 4
            Select Case x
                Case 0
                    Return 0
                Case 1
                    Return 1
                Case 2
                    Return 2
                Case 3
                    Return 3
                Case 4
                    Return 4
                Case 5
                    Return 5
                Case 6
                    Return 6
                Case 7
                    Return 7
                Case 9
                    Return -7
                Case 10
                    Return -6
                Case 11
                    Return -5
                Case 12
                    Return -4
                Case 13
                    Return -3
                Case 14
                    Return -2
                Case 15
                    Return -1
            End Select
            Return result
        End Get
        Set(value As Integer)
            ' Clears the code at weight 4 and adds the new one. Setting 0 on 124 gives 124 - 60 =
            ' 64. Out-of-range values write nothing.
            Dim oldvalue As Integer
            oldvalue = playerData(Eyes_Size_Upper_Offset) Mod 64
            oldvalue = oldvalue \ 4
            Select Case value
                Case 0 To 7
                    playerData(Eyes_Size_Upper_Offset) = playerData(Eyes_Size_Upper_Offset) - (oldvalue * 4) + (value * 4)
                Case -7 To -1
                    playerData(Eyes_Size_Upper_Offset) = playerData(Eyes_Size_Upper_Offset) - (oldvalue * 4) + ((16 + (value)) * 4)
            End Select
        End Set
    End Property

    ''' <summary>  Eyes - Eye_Size_Lower</summary>
    ''' <value>this value range from -7 to 7</value>
    Public Property Eye_Size_Lower() As Integer
        Get
            Dim result As Integer
            Dim x1 As Integer
            Dim x2 As Integer
            ' The Mod chain keeps the low 10 bits of the 16-bit word, and \ 64 gives bits 6 to 9,
            ' so the code spans both bytes at the offset. Example: word 704 gives 11, read as -5.
            x1 = BitConverter.ToUInt16(playerData, Eyes_Size_Lower_Offset) Mod 32768
            x2 = x1 Mod 16384
            x2 = x2 Mod 8192
            x2 = x2 Mod 4096
            x2 = x2 Mod 2048
            x2 = x2 Mod 1024
            x2 = x2 \ 64
            Select Case x2
                Case 0
                    Return 0
                Case 1
                    Return 1
                Case 2
                    Return 2
                Case 3
                    Return 3
                Case 4
                    Return 4
                Case 5
                    Return 5
                Case 6
                    Return 6
                Case 7
                    Return 7
                Case 9
                    Return -7
                Case 10
                    Return -6
                Case 11
                    Return -5
                Case 12
                    Return -4
                Case 13
                    Return -3
                Case 14
                    Return -2
                Case 15
                    Return -1
            End Select
            Return result
        End Get
        Set(value As Integer)
            ' Rewrites the whole word with the 4-bit code at weight 64 replaced, then copies its
            ' two low bytes back. Bits 0 to 5 and 10 to 15 are preserved. Setting 3 on 704 gives
            ' 704 - 704 + 192 = 192. Only -7 to 7 reach a branch, so other values leave the data
            ' unchanged.
            Dim x1 As Integer
            Dim x2 As Integer
            Dim rt As Byte()
            x1 = BitConverter.ToUInt16(playerData, Eyes_Size_Lower_Offset) Mod 32768
            x2 = x1 Mod 16384
            x2 = x2 Mod 8192
            x2 = x2 Mod 4096
            x2 = x2 Mod 2048
            x2 = x2 Mod 1024
            x2 = x2 \ 64
            Dim oldvalue As Integer
            oldvalue = BitConverter.ToUInt16(playerData, Eyes_Size_Lower_Offset)
            Select Case value
                Case 0 To 7
                    oldvalue = oldvalue - (x2 * 64) + (value * 64)
                    rt = BitConverter.GetBytes(oldvalue)
                    Buffer.BlockCopy(rt, 0, playerData, Eyes_Size_Lower_Offset, 2)
                Case -7 To -1
                    oldvalue = oldvalue - (x2 * 64) + ((16 + (value)) * 64)
                    rt = BitConverter.GetBytes(oldvalue)
                    Buffer.BlockCopy(rt, 0, playerData, Eyes_Size_Lower_Offset, 2)
            End Select
        End Set
    End Property


    ''' <summary>  Eyes - Eye_Width</summary>
    ''' <value>this value range from -7 to 7</value>
    Public Property Eye_Width() As Integer
        Get
            Dim result As Integer
            Dim x1 As Integer
            Dim x2 As Integer
            ' Uses the same word layout as Eye_Size_Lower at its own offset: bits 6 to 9, read
            ' through the low-10-bit Mod chain and \ 64.
            x1 = BitConverter.ToUInt16(playerData, Eyes_Eye_Width_Offset) Mod 32768
            x2 = x1 Mod 16384
            x2 = x2 Mod 8192
            x2 = x2 Mod 4096
            x2 = x2 Mod 2048
            x2 = x2 Mod 1024
            x2 = x2 \ 64
            Select Case x2
                Case 0
                    Return 0
                Case 1
                    Return 1
                Case 2
                    Return 2
                Case 3
                    Return 3
                Case 4
                    Return 4
                Case 5
                    Return 5
                Case 6
                    Return 6
                Case 7
                    Return 7
                Case 9
                    Return -7
                Case 10
                    Return -6
                Case 11
                    Return -5
                Case 12
                    Return -4
                Case 13
                    Return -3
                Case 14
                    Return -2
                Case 15
                    Return -1
            End Select
            Return result
        End Get
        Set(value As Integer)
            ' Does the same read-modify-write of the 16-bit word as Eye_Size_Lower. For example,
            ' -2 is stored as code 14, adding 896 after the old 64-weighted code is removed.
            Dim x1 As Integer
            Dim x2 As Integer
            Dim rt As Byte()
            x1 = BitConverter.ToUInt16(playerData, Eyes_Eye_Width_Offset) Mod 32768
            x2 = x1 Mod 16384
            x2 = x2 Mod 8192
            x2 = x2 Mod 4096
            x2 = x2 Mod 2048
            x2 = x2 Mod 1024
            x2 = x2 \ 64
            Dim oldvalue As Integer
            oldvalue = BitConverter.ToUInt16(playerData, Eyes_Eye_Width_Offset)
            Select Case value
                Case 0 To 7
                    oldvalue = oldvalue - (x2 * 64) + (value * 64)
                    rt = BitConverter.GetBytes(oldvalue)
                    Buffer.BlockCopy(rt, 0, playerData, Eyes_Eye_Width_Offset, 2)
                Case -7 To -1
                    oldvalue = oldvalue - (x2 * 64) + ((16 + (value)) * 64)
                    rt = BitConverter.GetBytes(oldvalue)
                    Buffer.BlockCopy(rt, 0, playerData, Eyes_Eye_Width_Offset, 2)
            End Select
        End Set
    End Property

    ''' <summary>  Eyes - Eye_Position_Height</summary>
    ''' <value>this value range from -7 to 7</value>
    Public Property Eye_Position_Height() As Integer
        Get
            Dim result As Integer
            Dim x1 As Integer
            Dim x2 As Integer
            ' Keeps the low 11 bits of the word and divides by 128, so the code is bits 7 to 10.
            ' Example: word 1152 gives 9, read as -7.
            x1 = BitConverter.ToUInt16(playerData, Eyes_Eye_Position_Height_Offset) Mod 32768
            x2 = x1 Mod 16384
            x2 = x2 Mod 8192
            x2 = x2 Mod 4096
            x2 = x2 Mod 2048
            x2 = x2 \ 128
            Select Case x2
                Case 0
                    Return 0
                Case 1
                    Return 1
                Case 2
                    Return 2
                Case 3
                    Return 3
                Case 4
                    Return 4
                Case 5
                    Return 5
                Case 6
                    Return 6
                Case 7
                    Return 7
                Case 9
                    Return -7
                Case 10
                    Return -6
                Case 11
                    Return -5
                Case 12
                    Return -4
                Case 13
                    Return -3
                Case 14
                    Return -2
                Case 15
                    Return -1
            End Select
            Return result
        End Get
        Set(value As Integer)
            ' Replaces the 128-weighted code in the full word and writes both bytes back. Setting
            ' 7 on 1152 gives 1152 - 1152 + 896 = 896. Values outside -7 to 7 do nothing.
            Dim x1 As Integer
            Dim x2 As Integer
            Dim rt As Byte()
            x1 = BitConverter.ToUInt16(playerData, Eyes_Eye_Position_Height_Offset) Mod 32768
            x2 = x1 Mod 16384
            x2 = x2 Mod 8192
            x2 = x2 Mod 4096
            x2 = x2 Mod 2048
            x2 = x2 \ 128
            Dim oldvalue As Integer
            oldvalue = BitConverter.ToUInt16(playerData, Eyes_Eye_Position_Height_Offset)
            Select Case value
                Case 0 To 7
                    oldvalue = oldvalue - (x2 * 128) + (value * 128)
                    rt = BitConverter.GetBytes(oldvalue)
                    Buffer.BlockCopy(rt, 0, playerData, Eyes_Eye_Position_Height_Offset, 2)
                Case -7 To -1
                    oldvalue = oldvalue - (x2 * 128) + ((16 + (value)) * 128)
                    rt = BitConverter.GetBytes(oldvalue)
                    Buffer.BlockCopy(rt, 0, playerData, Eyes_Eye_Position_Height_Offset, 2)
            End Select
        End Set
    End Property

    ''' <summary>  Eyes - Eye_Position_Distance</summary>
    ''' <value>this value range from -7 to 7</value>
    Public Property Eye_Position_Distance() As Integer
        Get
            Dim result As Integer
            Dim x1 As Integer
            Dim x2 As Integer
            Dim x3 As Integer
            ' Takes x1 Mod 32, which keeps bits 0 to 4, then \ 2, which drops bit 0, so the code
            ' is bits 1 to 4. Example: byte 87, 87 Mod 32 = 23, 23 \ 2 = 11, read as -5.
            x1 = playerData(Eyes_Eye_Position_Distance_Offset) Mod 128
            x2 = x1 Mod 64
            x3 = x1 Mod 32
            x3 = x3 \ 2
            Select Case x3
                Case 0
                    Return 0
                Case 1
                    Return 1
                Case 2
                    Return 2
                Case 3
                    Return 3
                Case 4
                    Return 4
                Case 5
                    Return 5
                Case 6
                    Return 6
                Case 7
                    Return 7
                Case 9
                    Return -7
                Case 10
                    Return -6
                Case 11
                    Return -5
                Case 12
                    Return -4
                Case 13
                    Return -3
                Case 14
                    Return -2
                Case 15
                    Return -1
            End Select
            Return result
        End Get
        Set(value As Integer)
            ' Replaces the code at weight 2, keeping bit 0 and bits 5 to 7. Setting 4 on 87 gives
            ' 87 - 22 + 8 = 73. Out-of-range values leave the byte alone.
            Dim x1 As Integer
            Dim x2 As Integer
            Dim x3 As Integer
            x1 = playerData(Eyes_Eye_Position_Distance_Offset) Mod 128
            x2 = x1 Mod 64
            x3 = x1 Mod 32
            x3 = x3 \ 2
            Select Case value
                Case 0 To 7
                    playerData(Eyes_Eye_Position_Distance_Offset) = playerData(Eyes_Eye_Position_Distance_Offset) - (x3 * 2) + (value * 2)
                Case -7 To -1
                    playerData(Eyes_Eye_Position_Distance_Offset) = playerData(Eyes_Eye_Position_Distance_Offset) - (x3 * 2) + ((16 + (value)) * 2)
            End Select
        End Set
    End Property

    ''' <summary>  Eyes - Inner_Eye_Corner</summary>
    ''' <value>this value range from -7 to 7</value>
    Public Property Inner_Eye_Corner() As Integer
        Get
            Dim result As Integer
            Dim x As Integer
            ' Decodes the low nibble of its byte with the shared sign scheme. Example: byte 25
            ' gives code 9, read as -7.
            x = playerData(Eyes_Inner_Eye_Corner_Offset) Mod 16
            Select Case x
                Case 0
                    Return 0
                Case 1
                    Return 1
                Case 2
                    Return 2
                Case 3
                    Return 3
                Case 4
                    Return 4
                Case 5
                    Return 5
                Case 6
                    Return 6
                Case 7
                    Return 7
                Case 9
                    Return -7
                Case 10
                    Return -6
                Case 11
                    Return -5
                Case 12
                    Return -4
                Case 13
                    Return -3
                Case 14
                    Return -2
                Case 15
                    Return -1
            End Select
            Return result
        End Get
        Set(value As Integer)
            ' Adjusts the low nibble only, keeping the high nibble. Setting 0 on 25 gives 25 - 9 =
            ' 16.
            Dim x As Integer
            x = playerData(Eyes_Inner_Eye_Corner_Offset) Mod 16
            Select Case value
                Case 0 To 7
                    playerData(Eyes_Inner_Eye_Corner_Offset) = playerData(Eyes_Inner_Eye_Corner_Offset) - (x * 1) + (value * 1)
                Case -7 To -1
                    playerData(Eyes_Inner_Eye_Corner_Offset) = playerData(Eyes_Inner_Eye_Corner_Offset) - (x * 1) + ((16 + (value)) * 1)
            End Select
        End Set
    End Property

    ''' <summary>  Eyes - Eye_Corner</summary>
    ''' <value>this value range from -7 to 7</value>
    Public Property Eye_Corner() As Integer
        Get
            Dim result As Integer
            Dim x As Integer
            ' Decodes the low nibble the same way as Inner_Eye_Corner, read from its own offset.
            x = playerData(Eyes_Eye_Corner_Offset) Mod 16
            Select Case x
                Case 0
                    Return 0
                Case 1
                    Return 1
                Case 2
                    Return 2
                Case 3
                    Return 3
                Case 4
                    Return 4
                Case 5
                    Return 5
                Case 6
                    Return 6
                Case 7
                    Return 7
                Case 9
                    Return -7
                Case 10
                    Return -6
                Case 11
                    Return -5
                Case 12
                    Return -4
                Case 13
                    Return -3
                Case 14
                    Return -2
                Case 15
                    Return -1
            End Select
            Return result
        End Get
        Set(value As Integer)
            ' Writes negatives as 16 + value, so -6 stores 10 in the low nibble. Out-of-range
            ' inputs write nothing.
            Dim x As Integer
            x = playerData(Eyes_Eye_Corner_Offset) Mod 16
            Select Case value
                Case 0 To 7
                    playerData(Eyes_Eye_Corner_Offset) = playerData(Eyes_Eye_Corner_Offset) - (x * 1) + (value * 1)
                Case -7 To -1
                    playerData(Eyes_Eye_Corner_Offset) = playerData(Eyes_Eye_Corner_Offset) - (x * 1) + ((16 + (value)) * 1)
            End Select
        End Set
    End Property

    ''' <summary>  Eyes - Eyes_Depth</summary>
    ''' <value>this value range from -7 to 7</value>
    Public Property Eyes_Depth() As Integer
        Get
            Dim result As Integer
            Dim x As Integer
            ' Decodes the low nibble with the shared sign scheme. Code 8 returns 0 because result
            ' is left at its default.
            x = playerData(Eyes_Depth_Offset) Mod 16
            Select Case x
                Case 0
                    Return 0
                Case 1
                    Return 1
                Case 2
                    Return 2
                Case 3
                    Return 3
                Case 4
                    Return 4
                Case 5
                    Return 5
                Case 6
                    Return 6
                Case 7
                    Return 7
                Case 9
                    Return -7
                Case 10
                    Return -6
                Case 11
                    Return -5
                Case 12
                    Return -4
                Case 13
                    Return -3
                Case 14
                    Return -2
                Case 15
                    Return -1
            End Select
            Return result
        End Get
        Set(value As Integer)
            ' Replaces only the low nibble with the encoded value, keeping the high nibble.
            ' Example: byte 0x30 = 48 set to -1 gives 48 + 15 = 63.
            Dim x As Integer
            x = playerData(Eyes_Depth_Offset) Mod 16
            Select Case value
                Case 0 To 7
                    playerData(Eyes_Depth_Offset) = playerData(Eyes_Depth_Offset) - (x * 1) + (value * 1)
                Case -7 To -1
                    playerData(Eyes_Depth_Offset) = playerData(Eyes_Depth_Offset) - (x * 1) + ((16 + (value)) * 1)
            End Select
        End Set
    End Property


    ''' <summary>  Eyes - Eyes_Pupil_Size</summary>
    ''' <value>this value range from -7 to 7</value>
    Public Property Eyes_Pupil_Size() As Integer
        Get
            Dim result As Integer
            Dim x As Integer
            Dim y As Integer
            ' Mod 128 and Mod 64 together keep bits 0 to 5, and \ 4 then gives bits 2 to 5, the
            ' same position as Face_Size. Example: byte 36 gives 9, read as -7.
            x = (playerData(Eyes_Pupil_Size_Offset)) Mod 128
            y = x Mod 64
            y = y \ 4
            Select Case y
                Case 0
                    Return 0
                Case 1
                    Return 1
                Case 2
                    Return 2
                Case 3
                    Return 3
                Case 4
                    Return 4
                Case 5
                    Return 5
                Case 6
                    Return 6
                Case 7
                    Return 7
                Case 9
                    Return -7
                Case 10
                    Return -6
                Case 11
                    Return -5
                Case 12
                    Return -4
                Case 13
                    Return -3
                Case 14
                    Return -2
                Case 15
                    Return -1
            End Select
            Return result
        End Get
        Set(value As Integer)
            ' Replaces the 4-weighted code. Setting 2 on 36 gives 36 - 36 + 8 = 8. Out-of-range
            ' inputs are ignored.
            Dim x As Integer
            Dim y As Integer
            x = (playerData(Eyes_Pupil_Size_Offset)) Mod 128
            y = x Mod 64
            y = y \ 4
            Select Case value
                Case 0 To 7
                    playerData(Eyes_Pupil_Size_Offset) = playerData(Eyes_Pupil_Size_Offset) - (y * 4) + (value * 4)
                Case -7 To -1
                    playerData(Eyes_Pupil_Size_Offset) = playerData(Eyes_Pupil_Size_Offset) - (y * 4) + ((16 + (value)) * 4)
            End Select
        End Set
    End Property

    ''' <summary>  Eyes - Eyes_Pupil_Position_Vert</summary>
    ''' <value>this value range from -7 to 7</value>
    Public Property Eyes_Pupil_Position_Vert() As Integer
        Get
            Dim result As Integer
            Dim x1 As Integer
            Dim x2 As Integer
            ' Takes the low 10 bits of the word \ 64, so bits 6 to 9, the same position as
            ' Eye_Size_Lower and Eye_Width. Example: word 320 gives 5.
            x1 = BitConverter.ToUInt16(playerData, Eyes_Pupil_Position_Vert_Offset) Mod 32768
            x2 = x1 Mod 16384
            x2 = x2 Mod 8192
            x2 = x2 Mod 4096
            x2 = x2 Mod 2048
            x2 = x2 Mod 1024
            x2 = x2 \ 64
            Select Case x2
                Case 0
                    Return 0
                Case 1
                    Return 1
                Case 2
                    Return 2
                Case 3
                    Return 3
                Case 4
                    Return 4
                Case 5
                    Return 5
                Case 6
                    Return 6
                Case 7
                    Return 7
                Case 9
                    Return -7
                Case 10
                    Return -6
                Case 11
                    Return -5
                Case 12
                    Return -4
                Case 13
                    Return -3
                Case 14
                    Return -2
                Case 15
                    Return -1
            End Select
            Return result
        End Get
        Set(value As Integer)
            ' Rewrites the word with the 64-weighted code replaced and copies two bytes back.
            ' Setting -1 on 320 gives 320 - 320 + 960 = 960. Nothing is written for values outside
            ' -7 to 7.
            Dim x1 As Integer
            Dim x2 As Integer
            Dim rt As Byte()
            x1 = BitConverter.ToUInt16(playerData, Eyes_Pupil_Position_Vert_Offset) Mod 32768
            x2 = x1 Mod 16384
            x2 = x2 Mod 8192
            x2 = x2 Mod 4096
            x2 = x2 Mod 2048
            x2 = x2 Mod 1024
            x2 = x2 \ 64
            Dim oldvalue As Integer
            oldvalue = BitConverter.ToUInt16(playerData, Eyes_Pupil_Position_Vert_Offset)
            Select Case value
                Case 0 To 7
                    oldvalue = oldvalue - (x2 * 64) + (value * 64)
                    rt = BitConverter.GetBytes(oldvalue)
                    Buffer.BlockCopy(rt, 0, playerData, Eyes_Pupil_Position_Vert_Offset, 2)
                Case -7 To -1
                    oldvalue = oldvalue - (x2 * 64) + ((16 + (value)) * 64)
                    rt = BitConverter.GetBytes(oldvalue)
                    Buffer.BlockCopy(rt, 0, playerData, Eyes_Pupil_Position_Vert_Offset, 2)
            End Select
        End Set
    End Property

End Class

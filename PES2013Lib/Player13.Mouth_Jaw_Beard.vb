' Decodes face and beard settings packed as bit fields inside playerData. Each property takes its
' bits from one byte, or from one 16-bit word read with BitConverter, at an offset member, and
' writes back only those bits. The Mod chains by powers of two strip the higher bits, and the
' integer division drops the lower ones. Mouth shape and the three jaw size fields are 4-bit
' signed values mapped to -7..7, while the neck line and the beard colours are plain unsigned
' fields. Beard_Type and Beard_Darkness decode the same 7-bit code, type*4 minus (darkness-1), and
' Beard_Type's setter reads Beard_Darkness.
Partial Public Class Player13

    'Partial Class for lib 2013

    'Tab_Face_Beard

    ' Mouth Shape
    Public Property Mouth_Shape() As Integer
        Get
            Dim returnValue As Integer
            ' The Mod chain keeps the low 10 bits and \ 64 then takes bits 6 to 9, a 4-bit field
            ' from 0 to 15. For a stored word &H0380 the low 10 bits are 896, and 896 \ 64 = 14.
            Dim num As Integer = BitConverter.ToUInt16(playerData, Mouth_Shape_Offset) Mod 32768
            Dim num2 As Integer = num Mod 16384
            Dim num3 As Integer = num2 Mod 8192
            Dim num4 As Integer = num3 Mod 4096
            Dim num5 As Integer = num4 Mod 2048
            Dim num6 As Integer = num5 Mod 1024
            Dim num7 As Integer = num6 \ 64

            ' Raw 0-7 read as themselves and raw 9-15 as negatives (raw 14 returns -2); raw 8
            ' returns the never-assigned returnValue, so it reads as 0.
            Select Case num7
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    Return num7

                Case 9, 10, 11, 12, 13, 14, 15
                    Return num7 - 16

                Case 8
                    Return returnValue

            End Select
        End Get
        Set(ByVal value As Integer)
            Dim num As Integer = BitConverter.ToUInt16(playerData, Mouth_Shape_Offset) Mod 32768
            Dim num2 As Integer = num Mod 16384
            Dim num3 As Integer = num2 Mod 8192
            Dim num4 As Integer = num3 Mod 4096
            Dim num5 As Integer = num4 Mod 2048
            Dim num6 As Integer = num5 Mod 1024
            Dim num7 As Integer = num6 \ 64

            Dim oldValue As Integer = BitConverter.ToUInt16(playerData, Mouth_Shape_Offset)
            Dim newValue As Integer

            ' Only -7 to 7 are written; any other value leaves the data untouched without an
            ' error, so raw 8 is never produced here.
            Select Case value
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    newValue = oldValue - num7 * 64 + value * 64
                    Buffer.BlockCopy(BitConverter.GetBytes(newValue), 0, playerData, Mouth_Shape_Offset, 2)

                Case -7, -6, -5, -4, -3, -2, -1
                    ' Negatives are stored as 16 + value, so -2 becomes raw 14 and 14 * 64 = 896
                    ' is added back. GetBytes gives four bytes, and only the first two (the low
                    ' ones on a little-endian machine) are copied.
                    newValue = oldValue - num7 * 64 + (16 + value) * 64
                    Buffer.BlockCopy(BitConverter.GetBytes(newValue), 0, playerData, Mouth_Shape_Offset, 2)

            End Select
        End Set
    End Property
    ' Jaw (Lenght)
    Public Property Jaw_Lenght() As Integer
        Get
            Dim returnValue As Integer
            ' The high nibble (bits 4-7) holds the length; byte &HA3 gives 10, which reads as -6.
            Dim num As Integer = playerData(Jaw_Lenght_Offset) \ 16
            Select Case num
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    Return num

                Case 9, 10, 11, 12, 13, 14, 15
                    Return num - 16

                Case 8
                    Return returnValue

            End Select
        End Get
        Set(ByVal value As Integer)
            Dim num As Integer = playerData(Jaw_Lenght_Offset) \ 16
            Select Case value
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    ' Replaces only the high nibble: byte &HA3 set to 3 gives &HA3 - 160 + 48 =
                    ' &H33, keeping the low nibble 3.
                    playerData(Jaw_Lenght_Offset) = playerData(Jaw_Lenght_Offset) - (num * 16) + (value * 16)

                Case -7, -6, -5, -4, -3, -2, -1
                    playerData(Jaw_Lenght_Offset) = playerData(Jaw_Lenght_Offset) - (num * 16) + ((16 + value) * 16)

            End Select
        End Set
    End Property
    ' Jaw (Width)
    Public Property Jaw_Width() As Integer
        Get
            Dim returnValue As Integer
            ' Mod 32 keeps bits 0-4 and \ 2 drops bit 0, leaving bits 1-4; byte &H1B (27) gives
            ' 13, which reads as -3.
            Dim num As Integer = playerData(Jaw_Width_Offset) Mod 128
            Dim num2 As Integer = num Mod 64
            Dim num3 As Integer = num2 Mod 32
            Dim num4 As Integer = num3 \ 2

            Select Case num4
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    Return num4

                Case 9, 10, 11, 12, 13, 14, 15
                    Return num4 - 16

                Case 8
                    Return returnValue

            End Select
        End Get
        Set(ByVal value As Integer)

            Dim num As Integer = playerData(Jaw_Width_Offset) Mod 128
            Dim num2 As Integer = num Mod 64
            Dim num3 As Integer = num2 Mod 32
            Dim num4 As Integer = num3 \ 2

            Select Case value
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    ' Each unit is worth 2 here because the field starts at bit 1; bits 0 and 5-7
                    ' survive.
                    playerData(Jaw_Width_Offset) = playerData(Jaw_Width_Offset) - (num4 * 2) + (value * 2)

                Case -7, -6, -5, -4, -3, -2, -1
                    playerData(Jaw_Width_Offset) = playerData(Jaw_Width_Offset) - (num4 * 2) + ((16 + value) * 2)

            End Select
        End Set
    End Property
    ' Jaw (Depth)
    Public Property Jaw_Depth() As Integer
        Get

            Dim returnValue As Integer
            Dim num As Integer = playerData(Jaw_Depth_Offset) Mod 16
            Select Case num
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    Return num

                Case 9, 10, 11, 12, 13, 14, 15
                    Return num - 16

                Case 8
                    Return returnValue

            End Select
        End Get
        Set(ByVal value As Integer)

            Dim num As Integer = playerData(Jaw_Depth_Offset) Mod 16
            Select Case value
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    playerData(Jaw_Depth_Offset) = playerData(Jaw_Depth_Offset) - (num * 1) + (value * 1)

                Case -7, -6, -5, -4, -3, -2, -1
                    playerData(Jaw_Depth_Offset) = playerData(Jaw_Depth_Offset) - (num * 1) + ((16 + value) * 1)

            End Select
        End Set
    End Property
    ' Jaw (Neck_Line)
    Public Property Jaw_Neck_Line() As Integer
        Get

            ' Keeps bits 0-2, an unsigned 0 to 7 with no sign mapping.
            Dim num As Integer = playerData(Jaw_Neck_Line_Offset) Mod 128
            Dim num2 As Integer = num Mod 64
            Dim num3 As Integer = num2 Mod 32
            Dim num4 As Integer = num3 Mod 8

            Return num4

        End Get
        Set(ByVal value As Integer)

            Dim num As Integer = playerData(Jaw_Neck_Line_Offset) Mod 128
            Dim num2 As Integer = num Mod 64
            Dim num3 As Integer = num2 Mod 32
            Dim num4 As Integer = num3 Mod 8

            ' The setter does not limit value: a value above 7 carries into bit 3 and up, and a
            ' result outside 0-255 raises OverflowException on the Byte assignment.
            playerData(Jaw_Neck_Line_Offset) = playerData(Jaw_Neck_Line_Offset) - (num4 * 1) + (value * 1)

        End Set
    End Property
    ' Beard Type
    Public Property Beard_Type() As Integer
        Get
            ' Bits 0-6 hold type*4 - (darkness - 1); num2 is the quotient by 4 and num3 the
            ' remainder. Code 18 gives num2 4 and num3 2.
            Dim num As Integer = playerData(Beard_Type_Offset) Mod 128
            Dim num2 As Integer = num \ 4
            Dim num3 As Integer = num Mod 4

            Select Case num
                Case 0
                    Return 0

            End Select
            ' A zero remainder means darkness 1, where the quotient is the type itself; otherwise
            ' the subtraction borrowed one, so the type is num2 + 1 and code 18 reads as type 5.
            Select Case num3
                Case 0
                    Return num2

            End Select
            Return num2 + 1
        End Get
        Set(ByVal value As Integer)
            Dim num As Integer = playerData(Beard_Type_Offset) Mod 128
            Dim num2 As Integer = num \ 4
            Dim num3 As Integer = num Mod 4
            ' Value 0 clears all of bits 0-6, darkness included. Other values keep the current
            ' darkness; when Beard_Darkness reads 0, the type is written with darkness 1.
            Select Case value
                Case 0
                    playerData(Beard_Type_Offset) = playerData(Beard_Type_Offset) - num
                Case Else
                    Select Case Beard_Darkness
                        Case 0, 1
                            playerData(Beard_Type_Offset) = playerData(Beard_Type_Offset) - num + ((value * 4) - 0)

                        Case 2, 3, 4
                            ' Type 5 with darkness 3 stores 20 - 2 = 18. Bit 7 survives because
                            ' only num, the old bits 0-6, is removed.
                            playerData(Beard_Type_Offset) = playerData(Beard_Type_Offset) - num + ((value * 4) - (Beard_Darkness - 1))

                    End Select
            End Select
        End Set
    End Property
    ' Beard Darkness
    Public Property Beard_Darkness() As Integer
        Get

            Dim num As Integer = playerData(Beard_Darkness_Offset) Mod 128
            Dim num2 As Integer = num \ 4
            Dim num3 As Integer = num Mod 4
            Select Case num
                Case 0
                    Return 0
            End Select
            ' Remainder 0 means darkness 1, and remainders 3, 2 and 1 map to darkness 2, 3 and 4
            ' through 5 - num3, so code 18 reads darkness 3. A zero code reads 0.
            Select Case num3
                Case 0
                    Return 1 + num3
            End Select
            Return 5 - num3
        End Get
        Set(ByVal value As Integer)
            Dim num As Integer = playerData(Beard_Darkness_Offset) Mod 128
            Dim num2 As Integer = num \ 4
            Dim num3 As Integer = num Mod 4
            Select Case value
                Case 0
                    ' Value 0 clears only bits 0-1 and leaves the quotient bits as they are.
                    playerData(Beard_Darkness_Offset) = playerData(Beard_Darkness_Offset) - (num3 * 1) + (value * 1)

                Case Else
                    Select Case num3
                        Case 0
                            If num2 > 0 Then
                                ' The current darkness is 1, so the code is type*4; subtracting
                                ' value - 1 gives the new encoding, so 20 set to darkness 3
                                ' becomes 18.
                                playerData(Beard_Darkness_Offset) = playerData(Beard_Darkness_Offset) - (num3 * 1) - ((value - 1) * 1)
                            ElseIf value > 1 Then
                                ' With no beard, 5 - value is type 1 with this darkness.
                                playerData(Beard_Darkness_Offset) = playerData(Beard_Darkness_Offset) - (num3 * 1) + ((5 - value) * 1)
                            End If

                        Case Else
                            ' Removes the old remainder and adds 5 - value: code 18 set to
                            ' darkness 1 becomes 18 - 2 + 4 = 20, which carries into the quotient
                            ' and still reads as type 5.
                            playerData(Beard_Darkness_Offset) = playerData(Beard_Darkness_Offset) - (num3 * 1) + ((5 - value) * 1)

                    End Select
            End Select
        End Set
    End Property
    ' Beard Color 1 (R)
    Public Property Beard_Color1_R() As Integer
        Get
            '0-63
            Dim num As Integer = playerData(Beard_Color1_R_Offset) \ 4
            ' The integer division drops bits 0-1, so the colour sits in bits 2-7.
            Return num

        End Get
        Set(ByVal value As Integer)

            Dim num As Integer = playerData(Beard_Color1_R_Offset) \ 4
            ' Bits 0-1 are kept. The value is not limited, so above 63 the sum exceeds 255 and the
            ' Byte assignment throws OverflowException.
            playerData(Beard_Color1_R_Offset) = playerData(Beard_Color1_R_Offset) - (num * 4) + (value * 4)

        End Set
    End Property
    ' Beard Color 2 (G)
    Public Property Beard_Color2_G() As Integer
        Get

            Dim num As Integer = playerData(Beard_Color2_G_Offset) Mod 128
            ' Mod 128 and then Mod 64 keep bits 0-5; bits 6-7 are not part of the value, and the
            ' setter keeps them.
            Dim num2 As Integer = num Mod 64
            '0-63
            Return num2

        End Get
        Set(ByVal value As Integer)

            Dim num As Integer = playerData(Beard_Color2_G_Offset) Mod 128
            Dim num2 As Integer = num Mod 64
            playerData(Beard_Color2_G_Offset) = playerData(Beard_Color2_G_Offset) - (num2) + (value)

        End Set
    End Property
    ' Beard Color 3 (B)
    Public Property Beard_Color3_B() As Integer
        Get

            ' Within the 16-bit word, Mod 8192 keeps bits 0-12 and \ 128 takes bits 7-12; the word
            ' &H0F80 (3968) gives 31.
            Dim num As Integer = BitConverter.ToUInt16(playerData, Beard_Color3_B_Offset) Mod 32768
            Dim num2 As Integer = num Mod 16384
            Dim num3 As Integer = num2 Mod 8192
            Dim num4 As Integer = num3 \ 128

            Return num4

        End Get
        Set(ByVal value As Integer)

            Dim num As Integer = BitConverter.ToUInt16(playerData, Beard_Color3_B_Offset) Mod 32768
            Dim num2 As Integer = num Mod 16384
            Dim num3 As Integer = num2 Mod 8192
            Dim num4 As Integer = num3 \ 128

            Dim oldValue5 As Integer = BitConverter.ToUInt16(playerData, Beard_Color3_B_Offset)
            Dim newValue5 As Integer = oldValue5 - num4 * 128 + (value) * 128
            ' Only the two low bytes of the Int32 are copied back, so bits 0-6 and 13-15 of the
            ' word stay as they were.
            Buffer.BlockCopy(BitConverter.GetBytes(newValue5), 0, playerData, Beard_Color3_B_Offset, 2)

        End Set
    End Property

End Class

' Exposes a player's kit, body, head and face attributes as properties that decode and re-encode
' packed fields inside the byte array playerData, each at its own offset constant. Getters isolate
' a field with chains of Mod and integer division. Setters subtract the old field value times its
' place weight and add the new one, so the other bits of the byte or 16-bit word keep their
' values. Fields take four forms: single-bit flags; unsigned numbers, some shifted to start at 1
' or at a base height; 4-bit signed numbers where 0–7 read as themselves and 9–15 as −7 to −1; and
' a mixed-radix group for the eyebrows. Every setter re-reads the current byte or word before
' writing, so properties can be set in any order, and Weight alone spreads one value over two
' offsets.
Partial Public Class Player11

    ''' <summary>
    ''' Bit 4 of the byte at Uniform_Socks_Offset, read as 0 or 1.
    ''' </summary>
    Public Property UniformSocks As Integer
        Get
            Dim a As Integer
            ' The Mod 128, 64 and 32 steps strip bits 7, 6 and 5 in turn, and \16 then keeps bit
            ' 4; e.g. a byte of 90 gives 90, 26, 26 and then 1.
            Dim b As Integer = playerData(Uniform_Socks_Offset) Mod 128
            Dim c As Integer = b Mod 64
            Dim d As Integer = c Mod 32
            a = d \ 16
            Return a
        End Get
        Set(value As Integer)
            Dim a As Integer
            Dim b As Integer = playerData(Uniform_Socks_Offset) Mod 128
            Dim c As Integer = b Mod 64
            Dim d As Integer = c Mod 32
            a = d \ 16
            ' Removes the old bit's weight and adds value times 16, leaving every other bit as it
            ' was; value is expected to be 0 or 1, e.g. byte 90 set to 0 becomes 74. CByte throws
            ' OverflowException if the sum leaves 0 to 255.
            playerData(Uniform_Socks_Offset) = CByte(playerData(Uniform_Socks_Offset) - a * 16 + value * 16)
        End Set
    End Property

    ''' <summary>
    ''' Top two bits of the byte, 0 to 3; e.g. a byte of 200 gives 200 \ 64 = 3.
    ''' </summary>
    Public Property UniformSleeves As Integer
        Get
            Dim a As Integer = playerData(Uniform_Sleeves_Offset) \ 64
            Return a
        End Get
        Set(value As Integer)
            Dim a As Integer = playerData(Uniform_Sleeves_Offset) \ 64
            ' Keeps the low six bits and replaces bits 6 and 7 with value; any value of 4 or more
            ' pushes the sum to 256 or beyond, which CByte rejects with an OverflowException.
            playerData(Uniform_Sleeves_Offset) = CByte(playerData(Uniform_Sleeves_Offset) - a * 64 + value * 64)
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of the byte at Tight_Kit_Offset, used as a flag.
    ''' </summary>
    Public Property Tight_Kit As Boolean
        Get
            Dim a As Integer = playerData(Tight_Kit_Offset) \ 128
            If a > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(value As Boolean)
            Dim a As Integer = playerData(Tight_Kit_Offset) \ 128
            ' Comparison binds tighter than And, so this reads value And (a < 1); 128 is added or
            ' removed only when the flag changes, so setting the current state again leaves the
            ' byte untouched and the sum stays within 0 to 255.
            If value And a < 1 Then
                playerData(Tight_Kit_Offset) += CByte(128)
            ElseIf Not value And a > 0 Then
                playerData(Tight_Kit_Offset) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 0 of the byte at Inners_Offset; the chain ends at Mod 2, and that last step alone
    ''' decides the result.
    ''' </summary>
    Public Property Inners As Boolean
        Get
            Dim a As Integer = playerData(Inners_Offset) Mod 128
            Dim b As Integer = a Mod 64
            Dim c As Integer = b Mod 32
            Dim d As Integer = c Mod 16
            Dim e As Integer = d Mod 8
            Dim f As Integer = e Mod 4
            Dim g As Integer = f Mod 2
            If g > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(value As Boolean)
            Dim a As Integer = playerData(Inners_Offset) Mod 128
            Dim b As Integer = a Mod 64
            Dim c As Integer = b Mod 32
            Dim d As Integer = c Mod 16
            Dim e As Integer = d Mod 8
            Dim f As Integer = e Mod 4
            Dim g As Integer = f Mod 2
            ' Same change-only update as Tight_Kit, here adding or removing 1 in the lowest bit.
            If value And g < 1 Then
                playerData(Inners_Offset) += CByte(1)
            ElseIf Not value And g > 0 Then
                playerData(Inners_Offset) -= CByte(1)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The low seven bits store height minus 148, so readable heights run from 148 to 275; e.g. a
    ''' stored 35 reads as 183.
    ''' </summary>
    Public Property Height As Integer
        Get
            Dim a As Integer = playerData(Height_Offset) Mod 128
            Return a + 148
        End Get
        Set(value As Integer)
            Dim a As Integer = playerData(Height_Offset) Mod 128
            ' Bit 7 is kept; value must lie in 148 to 275 to fit, e.g. 183 stores 35, while a
            ' value below 148 can make the sum negative so that CByte throws.
            playerData(Height_Offset) = CByte(playerData(Height_Offset) - a + value - 148)
        End Set
    End Property

    ''' <summary>
    ''' Weight is split over two bytes: the low seven bits at Weight2_Offset hold weight \ 2, and
    ''' bit 7 of the byte at Weight_Offset holds the odd bit.
    ''' </summary>
    Public Property Weight As Integer
        Get
            Dim a As Integer = playerData(Weight2_Offset) Mod 128
            ' e.g. 37 in Weight2's low bits with this bit set reads 37 * 2 + 1 = 75; with the bit
            ' clear it reads 74.
            If playerData(Weight_Offset) >= 128 Then
                Return a * 2 + 1
            End If
            Return a * 2
        End Get
        Set(value As Integer)
            ' c is always True, so the ElseIf below is taken exactly when EstPair returns True.
            Dim c As Boolean = True
            Dim a As Integer = playerData(Weight2_Offset) Mod 128
            Dim b As Boolean = EstPair(value)
            ' This branch stores the value as odd: (value - 1) / 2 goes into Weight2, and bit 7 of
            ' the Weight byte is set if it was clear; e.g. 75 stores 37 and sets the bit.
            If Not b Then
                If playerData(Weight_Offset) >= 128 Then
                    ' The / operator yields a Double, which is whole here because value - 1 is
                    ' even in this branch; CByte turns the sum back into a byte, and Weight2's bit
                    ' 7 is kept.
                    playerData(Weight2_Offset) = CByte(playerData(Weight2_Offset) - a + (value - 1) / 2)
                Else
                    playerData(Weight2_Offset) = CByte(playerData(Weight2_Offset) - a + (value - 1) / 2)
                    playerData(Weight_Offset) = CByte(playerData(Weight_Offset) + 128)
                End If
            ElseIf b = c Then
                ' This branch puts value / 2 into Weight2 and clears bit 7 of the Weight byte if
                ' it was set; e.g. 74 stores 37 with the bit clear, which reads back as 74.
                If playerData(Weight_Offset) >= 128 Then
                    playerData(Weight2_Offset) = CByte(playerData(Weight2_Offset) - a + value / 2)
                    playerData(Weight_Offset) = CByte(playerData(Weight_Offset) - 128)
                Else
                    playerData(Weight2_Offset) = CByte(playerData(Weight2_Offset) - a + value / 2)
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Signed field in the low four bits: 0 to 7 read as they are, and 9 to 15 read as the nibble
    ''' minus 16, giving −7 to −1.
    ''' </summary>
    Public Property Neck_Lenght As Integer
        Get
            Dim a As Integer
            Dim b As Integer = playerData(Neck_Lenght_Offset) Mod 16
            ' A nibble of 8 fits neither case, so the getter falls through to Return a, which
            ' still holds its default 0.
            Select Case b
                Case 0 To 7
                    Return b
                Case 9 To 15
                    Return b - 16
            End Select
            Return a
        End Get
        Set(value As Integer)
            Dim a As Integer = playerData(Neck_Lenght_Offset) Mod 16
            ' Values outside −7 to 7 match no case and leave the byte unchanged. A negative value
            ' is stored as 16 + value, e.g. −3 stores 13, and the getter turns that back into 13 −
            ' 16 = −3.
            Select Case value
                Case 0 To 7
                    ' The * 1 is the place weight of the low nibble; the high nibble is kept.
                    playerData(Neck_Lenght_Offset) = CByte(playerData(Neck_Lenght_Offset) - a * 1 + value * 1)
                Case -7 To -1
                    playerData(Neck_Lenght_Offset) = CByte(playerData(Neck_Lenght_Offset) - a * 1 + (16 + value) * 1)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Same signed encoding as Neck_Lenght, but in the high nibble with place weight 16.
    ''' </summary>
    Public Property Neck_Size As Integer
        Get
            Dim a As Integer
            Dim b As Integer = playerData(Neck_Size_Offset) \ 16
            Select Case b
                Case 0 To 7
                    Return b
                Case 9 To 15
                    Return b - 16
            End Select
            Return a
        End Get
        Set(value As Integer)
            Dim a As Integer = playerData(Neck_Size_Offset) \ 16
            Select Case value
                Case 0 To 7
                    ' e.g. a byte of 37 (high nibble 2, low nibble 5) set to 4 becomes 37 − 32 +
                    ' 64 = 69, and the low nibble 5 is untouched.
                    playerData(Neck_Size_Offset) = CByte(playerData(Neck_Size_Offset) - a * 16 + value * 16)
                Case -7 To -1
                    ' e.g. value −2 puts 14 in the high nibble, adding 224 once the old nibble has
                    ' been removed.
                    playerData(Neck_Size_Offset) = CByte(playerData(Neck_Size_Offset) - a * 16 + (16 + value) * 16)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Signed high-nibble field; e.g. a byte of 240 reads 15 − 16 = −1.
    ''' </summary>
    Public Property Shoulder_Height As Integer
        Get
            Dim a As Integer = playerData(Shoulder_Height_Offset) \ 16
            Dim b As Integer
            Select Case a
                Case 0 To 7
                    Return a
                Case 9 To 15
                    Return a - 16
            End Select
            Return b
        End Get
        Set(value As Integer)
            Dim a As Integer = playerData(Shoulder_Height_Offset) \ 16
            Select Case value
                Case 0 To 7
                    ' The low nibble is kept; values outside −7 to 7 write nothing.
                    playerData(Shoulder_Height_Offset) = CByte(playerData(Shoulder_Height_Offset) - a * 16 + value * 16)
                Case -7 To -1
                    playerData(Shoulder_Height_Offset) = CByte(playerData(Shoulder_Height_Offset) - a * 16 + (16 + value) * 16)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Signed low-nibble field; e.g. a byte of 250 gives 250 Mod 16 = 10, which reads as −6.
    ''' </summary>
    Public Property Shoulder_Width As Integer
        Get
            Dim a As Integer = playerData(Shoulder_Width_Offset) Mod 16
            Dim b As Integer
            Select Case a
                Case 0 To 7
                    Return a
                Case 9 To 15
                    Return a - 16
            End Select
            Return b
        End Get
        Set(value As Integer)
            Dim a As Integer = playerData(Shoulder_Width_Offset) Mod 16
            Select Case value
                Case 0 To 7
                    playerData(Shoulder_Width_Offset) = CByte(playerData(Shoulder_Width_Offset) - a * 1 + value * 1)
                Case -7 To -1
                    ' e.g. value −6 stores 10 in the low nibble, matching the getter example
                    ' above.
                    playerData(Shoulder_Width_Offset) = CByte(playerData(Shoulder_Width_Offset) - a * 1 + (16 + value) * 1)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Signed high-nibble field, read and written like Neck_Size.
    ''' </summary>
    Public Property Chest_Measurement As Integer
        Get
            Dim a As Integer
            Dim b As Integer = playerData(Chest_Measurement_Offset) \ 16
            Select Case b
                Case 0 To 7
                    Return b
                Case 9 To 15
                    Return b - 16
            End Select
            Return a
        End Get
        Set(value As Integer)
            Dim a As Integer = playerData(Chest_Measurement_Offset) \ 16
            Select Case value
                Case 0 To 7
                    playerData(Chest_Measurement_Offset) = CByte(playerData(Chest_Measurement_Offset) - a * 16 + value * 16)
                Case -7 To -1
                    playerData(Chest_Measurement_Offset) = CByte(playerData(Chest_Measurement_Offset) - a * 16 + (16 + value) * 16)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Signed high-nibble field; a nibble of 8 reads as 0, because b is never assigned.
    ''' </summary>
    Public Property Waist_Size As Integer
        Get
            Dim a As Integer = playerData(Waist_Size_Offset) \ 16
            Dim b As Integer
            Select Case a
                Case 0 To 7
                    Return a
                Case 9 To 15
                    Return a - 16
            End Select
            Return b
        End Get
        Set(value As Integer)
            Dim a As Integer = playerData(Waist_Size_Offset) \ 16
            Select Case value
                Case 0 To 7
                    playerData(Waist_Size_Offset) = CByte(playerData(Waist_Size_Offset) - a * 16 + value * 16)
                Case -7 To -1
                    playerData(Waist_Size_Offset) = CByte(playerData(Waist_Size_Offset) - a * 16 + (16 + value) * 16)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Signed low-nibble field; e.g. a byte of 71 gives 7, read as 7.
    ''' </summary>
    Public Property Arm_Size As Integer
        Get
            Dim a As Integer
            Dim b As Integer = playerData(Arm_Size_Offset) Mod 16
            Select Case b
                Case 0 To 7
                    Return b
                Case 9 To 15
                    Return b - 16
            End Select
            Return a
        End Get
        Set(value As Integer)
            Dim a As Integer = playerData(Arm_Size_Offset) Mod 16
            Select Case value
                Case 0 To 7
                    playerData(Arm_Size_Offset) = CByte(playerData(Arm_Size_Offset) - a * 1 + value * 1)
                Case -7 To -1
                    playerData(Arm_Size_Offset) = CByte(playerData(Arm_Size_Offset) - a * 1 + (16 + value) * 1)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Signed low-nibble field, encoded as in Neck_Lenght.
    ''' </summary>
    Public Property Thigh_Size As Integer
        Get
            Dim a As Integer = playerData(Thigh_Size_Offset) Mod 16
            Dim b As Integer
            Select Case a
                Case 0 To 7
                    Return a
                Case 9 To 15
                    Return a - 16
            End Select
            Return b
        End Get
        Set(value As Integer)
            Dim a As Integer = playerData(Thigh_Size_Offset) Mod 16
            Select Case value
                Case 0 To 7
                    playerData(Thigh_Size_Offset) = CByte(playerData(Thigh_Size_Offset) - a * 1 + value * 1)
                Case -7 To -1
                    playerData(Thigh_Size_Offset) = CByte(playerData(Thigh_Size_Offset) - a * 1 + (16 + value) * 1)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Signed high-nibble field; e.g. a byte of 150 gives 150 \ 16 = 9, read as −7.
    ''' </summary>
    Public Property Calf_Size As Integer
        Get
            Dim a As Integer
            Dim b As Integer = playerData(Calf_Size_Offset) \ 16
            Select Case b
                Case 0 To 7
                    Return b
                Case 9 To 15
                    Return b - 16
            End Select
            Return a
        End Get
        Set(value As Integer)
            Dim a As Integer = playerData(Calf_Size_Offset) \ 16
            Select Case value
                Case 0 To 7
                    playerData(Calf_Size_Offset) = CByte(playerData(Calf_Size_Offset) - a * 16 + value * 16)
                Case -7 To -1
                    playerData(Calf_Size_Offset) = CByte(playerData(Calf_Size_Offset) - a * 16 + (16 + value) * 16)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Signed low-nibble field; the setter ignores values outside −7 to 7.
    ''' </summary>
    Public Property Leg_Lenght As Integer
        Get
            Dim a As Integer
            Dim b As Integer = playerData(Leg_Lenght_Offset) Mod 16
            Select Case b
                Case 0 To 7
                    Return b
                Case 9 To 15
                    Return b - 16
            End Select
            Return a
        End Get
        Set(value As Integer)
            Dim a As Integer = playerData(Leg_Lenght_Offset) Mod 16
            Select Case value
                Case 0 To 7
                    playerData(Leg_Lenght_Offset) = CByte(playerData(Leg_Lenght_Offset) - a * 1 + value * 1)
                Case -7 To -1
                    playerData(Leg_Lenght_Offset) = CByte(playerData(Leg_Lenght_Offset) - a * 1 + (16 + value) * 1)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Signed high-nibble field, encoded as in Neck_Size.
    ''' </summary>
    Public Property Head_Lenght As Integer
        Get
            Dim a As Integer
            Dim b As Integer = playerData(Head_Lenght_Offset) \ 16
            Select Case b
                Case 0 To 7
                    Return b
                Case 9 To 15
                    Return b - 16
            End Select
            Return a
        End Get
        Set(value As Integer)
            Dim a As Integer = playerData(Head_Lenght_Offset) \ 16
            Select Case value
                Case 0 To 7
                    playerData(Head_Lenght_Offset) = CByte(playerData(Head_Lenght_Offset) - a * 16 + value * 16)
                Case -7 To -1
                    playerData(Head_Lenght_Offset) = CByte(playerData(Head_Lenght_Offset) - a * 16 + (16 + value) * 16)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Signed high-nibble field; e.g. value 5 on a byte of 200 (nibble 12) gives 200 − 192 + 80 =
    ''' 88.
    ''' </summary>
    Public Property Head_Width As Integer
        Get
            Dim a As Integer
            Dim b As Integer = playerData(Head_Width_Offset) \ 16
            Select Case b
                Case 0 To 7
                    Return b
                Case 9 To 15
                    Return b - 16
            End Select
            Return a
        End Get
        Set(value As Integer)
            Dim a As Integer = playerData(Head_Width_Offset) \ 16
            Select Case value
                Case 0 To 7
                    playerData(Head_Width_Offset) = CByte(playerData(Head_Width_Offset) - a * 16 + value * 16)
                Case -7 To -1
                    playerData(Head_Width_Offset) = CByte(playerData(Head_Width_Offset) - a * 16 + (16 + value) * 16)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Signed low-nibble field, encoded as in Neck_Lenght.
    ''' </summary>
    Public Property Head_Depth As Integer
        Get
            Dim a As Integer
            Dim b As Integer = playerData(Head_Depth_Offset) Mod 16
            Select Case b
                Case 0 To 7
                    Return b
                Case 9 To 15
                    Return b - 16
            End Select
            Return a
        End Get
        Set(value As Integer)
            Dim a As Integer = playerData(Head_Depth_Offset) Mod 16
            Select Case value
                Case 0 To 7
                    playerData(Head_Depth_Offset) = CByte(playerData(Head_Depth_Offset) - a * 1 + value * 1)
                Case -7 To -1
                    playerData(Head_Depth_Offset) = CByte(playerData(Head_Depth_Offset) - a * 1 + (16 + value) * 1)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' The top three bits store the colour minus 1, so values run from 1 to 8; e.g. a byte of 100
    ''' gives 100 \ 32 = 3, read as 4.
    ''' </summary>
    Public Property SkinColor As Integer
        Get
            Dim a As Integer = playerData(Skin_Color_Offset) \ 32
            Return a + 1
        End Get
        Set(value As Integer)
            Dim a As Integer = playerData(Skin_Color_Offset) \ 32
            ' Keeps the low five bits; value must be 1 to 8, because value 0 subtracts 32 and can
            ' drive the byte below 0, which CByte rejects.
            playerData(Skin_Color_Offset) = CByte(playerData(Skin_Color_Offset) - a * 32 + (value - 1) * 32)
        End Set
    End Property

    ''' <summary>
    ''' The high nibble stores the type minus 1, so values run from 1 to 16.
    ''' </summary>
    Public Property SkinType As Integer
        Get
            Dim a As Integer = playerData(Skin_Type_Offset) \ 16
            Return a + 1
        End Get
        Set(value As Integer)
            Dim a As Integer = playerData(Skin_Type_Offset) \ 16
            playerData(Skin_Type_Offset) = CByte(playerData(Skin_Type_Offset) - a * 16 + (value - 1) * 16)
        End Set
    End Property

    ''' <summary>
    ''' Bits 3 to 5 store the value minus 1, so values run from 1 to 8; e.g. a byte of 45 gives 45
    ''' Mod 64 = 45 and 45 \ 8 = 5, read as 6.
    ''' </summary>
    Public Property Wrinkles As Integer
        Get
            Dim a As Integer = playerData(Wrinkles_Offset) Mod 128
            Dim b As Integer = a Mod 64
            Dim c As Integer = b \ 8
            Return c + 1
        End Get
        Set(value As Integer)
            Dim a As Integer = playerData(Wrinkles_Offset) Mod 128
            Dim b As Integer = a Mod 64
            Dim c As Integer = b \ 8
            ' Bits 0–2 and 6–7 are kept; only the three-bit field changes.
            playerData(Wrinkles_Offset) = CByte(playerData(Wrinkles_Offset) - c * 8 + (value - 1) * 8)
        End Set
    End Property

    ''' <summary>
    ''' Signed 4-bit field at bits 7 to 10 of a 16-bit word read with BitConverter.ToUInt16 at the
    ''' offset, so it spans two bytes.
    ''' </summary>
    Public Property Facial_Build As Integer
        Get
            Dim a As Integer
            ' The Mod steps strip bits 15 down to 11, and \128 drops bits 0–6; e.g. a word of 1920
            ' gives 15, read as −1, and a word of 1000 gives 7.
            Dim b As Integer = BitConverter.ToUInt16(playerData, Facial_Build_Offset) Mod 32768
            Dim c As Integer = b Mod 16384
            Dim d As Integer = c Mod 8192
            Dim e As Integer = d Mod 4096
            Dim f As Integer = e Mod 2048
            Dim g As Integer = f \ 128
            Select Case g
                Case 0 To 7
                    Return g
                Case 9 To 15
                    Return g - 16
            End Select
            Return a
        End Get
        Set(value As Integer)
            Dim a As Integer
            Dim b As Integer = BitConverter.ToUInt16(playerData, Facial_Build_Offset) Mod 32768
            Dim c As Integer = b Mod 16384
            Dim d As Integer = c Mod 8192
            Dim e As Integer = d Mod 4096
            Dim f As Integer = e Mod 2048
            Dim g As Integer = f \ 128
            ' The whole word is read again so that h differs from it only in the field's bits.
            a = BitConverter.ToUInt16(playerData, Facial_Build_Offset)
            Dim h As Integer
            Select Case value
                Case 0 To 7
                    h = a - g * 128 + value * 128
                    ' GetBytes of the Integer h gives four bytes in machine order, the same order
                    ' ToUInt16 used; on a little-endian machine the first two are the low 16 bits.
                    ' Values outside −7 to 7 skip both copies.
                    Buffer.BlockCopy(BitConverter.GetBytes(h), 0, playerData, Facial_Build_Offset, 2)
                Case -7 To -1
                    h = a - g * 128 + (16 + value) * 128
                    Buffer.BlockCopy(BitConverter.GetBytes(h), 0, playerData, Facial_Build_Offset, 2)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Signed field at bits 3 to 6; e.g. a byte of 200 gives 72 after Mod 128, then 72 \ 8 = 9,
    ''' read as −7.
    ''' </summary>
    Public Property Jaw_Width_Height As Integer
        Get
            Dim a As Integer
            Dim b As Integer = playerData(Jaw_Width_Height_Offset) Mod 128
            Dim c As Integer = b \ 8
            Select Case c
                Case 0 To 7
                    Return c
                Case 9 To 15
                    Return c - 16
            End Select
            Return a
        End Get
        Set(value As Integer)
            Dim a As Integer = playerData(Jaw_Width_Height_Offset) Mod 128
            Dim b As Integer = a \ 8
            Select Case value
                Case 0 To 7
                    ' Bit 7 and bits 0–2 are kept; the place weight is 8.
                    playerData(Jaw_Width_Height_Offset) = CByte(playerData(Jaw_Width_Height_Offset) - b * 8 + value * 8)
                Case -7 To -1
                    playerData(Jaw_Width_Height_Offset) = CByte(playerData(Jaw_Width_Height_Offset) - b * 8 + (16 + value) * 8)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Signed field at bits 2 to 5; e.g. a byte of 60 gives 60 \ 4 = 15, read as −1.
    ''' </summary>
    Public Property Jaw_Width_Width As Integer
        Get
            Dim a As Integer
            Dim b As Integer = playerData(Jaw_Width_Width_Offset) Mod 128
            Dim c As Integer = b Mod 64
            Dim d As Integer = c \ 4
            Select Case d
                Case 0 To 7
                    Return d
                Case 9 To 15
                    Return d - 16
            End Select
            Return a
        End Get
        Set(value As Integer)
            Dim a As Integer = playerData(Jaw_Width_Width_Offset) Mod 128
            Dim b As Integer = a Mod 64
            Dim c As Integer = b \ 4
            Select Case value
                Case 0 To 7
                    ' Bits 6–7 and 0–1 are kept; the place weight is 4.
                    playerData(Jaw_Width_Width_Offset) = CByte(playerData(Jaw_Width_Width_Offset) - c * 4 + value * 4)
                Case -7 To -1
                    playerData(Jaw_Width_Width_Offset) = CByte(playerData(Jaw_Width_Width_Offset) - c * 4 + (16 + value) * 4)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Signed 4-bit field at bits 6 to 9 of the 16-bit word; e.g. a word of 640 gives 640 \ 64 =
    ''' 10, read as −6.
    ''' </summary>
    Public Property Cheekbone_Size As Integer
        Get
            Dim a As Integer
            Dim b As Integer = BitConverter.ToUInt16(playerData, Cheekbone_Size_Offset) Mod 32768
            Dim c As Integer = b Mod 16384
            Dim d As Integer = c Mod 8192
            Dim e As Integer = d Mod 4096
            Dim f As Integer = e Mod 2048
            Dim g As Integer = f Mod 1024
            Dim h As Integer = g \ 64
            Select Case h
                Case 0 To 7
                    Return h
                Case 9 To 15
                    Return h - 16
            End Select
            Return a
        End Get
        Set(value As Integer)
            Dim a As Integer
            Dim b As Integer = BitConverter.ToUInt16(playerData, Cheekbone_Size_Offset) Mod 32768
            Dim c As Integer = b Mod 16384
            Dim d As Integer = c Mod 8192
            Dim e As Integer = d Mod 4096
            Dim f As Integer = e Mod 2048
            Dim g As Integer = f Mod 1024
            Dim h As Integer = g \ 64
            a = BitConverter.ToUInt16(playerData, Cheekbone_Size_Offset)
            Dim i As Integer
            Select Case value
                Case 0 To 7
                    ' Same whole-word update as Facial_Build, with place weight 64.
                    i = a - h * 64 + value * 64
                    Buffer.BlockCopy(BitConverter.GetBytes(i), 0, playerData, Cheekbone_Size_Offset, 2)
                Case -7 To -1
                    i = a - h * 64 + (16 + value) * 64
                    Buffer.BlockCopy(BitConverter.GetBytes(i), 0, playerData, Cheekbone_Size_Offset, 2)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Signed high-nibble field, encoded as in Neck_Size.
    ''' </summary>
    Public Property Cheek_Size As Integer
        Get
            Dim a As Integer
            Dim b As Integer = playerData(Cheek_Size_Offset) \ 16
            Select Case b
                Case 0 To 7
                    Return b
                Case 9 To 15
                    Return b - 16
            End Select
            Return a
        End Get
        Set(value As Integer)
            Dim a As Integer = playerData(Cheek_Size_Offset) \ 16
            Select Case value
                Case 0 To 7
                    playerData(Cheek_Size_Offset) = CByte(playerData(Cheek_Size_Offset) - a * 16 + value * 16)
                Case -7 To -1
                    playerData(Cheek_Size_Offset) = CByte(playerData(Cheek_Size_Offset) - a * 16 + (16 + value) * 16)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Signed field at bits 2 to 5, encoded as in Jaw_Width_Width.
    ''' </summary>
    Public Property Face_Size As Integer
        Get
            Dim a As Integer
            Dim b As Integer = playerData(Face_Size_Offset) Mod 128
            Dim c As Integer = b Mod 64
            Dim d As Integer = c \ 4
            Select Case d
                Case 0 To 7
                    Return d
                Case 9 To 15
                    Return d - 16
            End Select
            Return a
        End Get
        Set(value As Integer)
            Dim a As Integer = playerData(Face_Size_Offset) Mod 128
            Dim b As Integer = a Mod 64
            Dim c As Integer = b \ 4
            Select Case value
                Case 0 To 7
                    playerData(Face_Size_Offset) = CByte(playerData(Face_Size_Offset) - c * 4 + value * 4)
                Case -7 To -1
                    playerData(Face_Size_Offset) = CByte(playerData(Face_Size_Offset) - c * 4 + (16 + value) * 4)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Signed low-nibble field, encoded as in Neck_Lenght.
    ''' </summary>
    Public Property Face_Position As Integer
        Get
            Dim a As Integer
            Dim b As Integer = playerData(Face_Position_Offset) Mod 16
            Select Case b
                Case 0 To 7
                    Return b
                Case 9 To 15
                    Return b - 16
            End Select
            Return a
        End Get
        Set(value As Integer)
            Dim a As Integer = playerData(Face_Position_Offset) Mod 16
            Select Case value
                Case 0 To 7
                    playerData(Face_Position_Offset) = CByte(playerData(Face_Position_Offset) - a * 1 + value * 1)
                Case -7 To -1
                    playerData(Face_Position_Offset) = CByte(playerData(Face_Position_Offset) - a * 1 + (16 + value) * 1)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' The top three bits store the value minus 1, giving 1 to 8, as in SkinColor.
    ''' </summary>
    Public Property Forehead As Integer
        Get
            Dim a As Integer = playerData(Forehead_Offset) \ 32
            Return a + 1
        End Get
        Set(value As Integer)
            Dim a As Integer = playerData(Forehead_Offset) \ 32
            playerData(Forehead_Offset) = CByte(playerData(Forehead_Offset) - a * 32 + (value - 1) * 32)
        End Set
    End Property

    ''' <summary>
    ''' The low 11 bits of the word hold a mixed-radix number, type * 672 + shape * 48 + thickness *
    ''' 16 + a part below 16, where 672 = 14 * 48; this getter reads the shape digit.
    ''' </summary>
    Public Property Eyebrow_Shape As Integer
        Get
            Dim a As Integer = BitConverter.ToUInt16(playerData, Brows_Eyebrow_Shape_Offset) Mod 32768
            Dim b As Integer = a Mod 16384
            Dim c As Integer = b Mod 8192
            Dim d As Integer = c Mod 4096
            Dim e As Integer = d Mod 2048
            ' Mod 672 removes the type digit, and \48 gives a shape of 0 to 13, read as 1 to 14;
            ' e.g. a word of 1000 gives 328, then 6, read as 7.
            Dim f As Integer = e Mod 672
            Dim g As Integer = f \ 48
            Return g + 1
        End Get
        Set(value As Integer)
            Dim a As Integer
            Dim b As Integer = BitConverter.ToUInt16(playerData, Brows_Eyebrow_Shape_Offset) Mod 32768
            Dim c As Integer = b Mod 16384
            Dim d As Integer = c Mod 8192
            Dim e As Integer = d Mod 4096
            Dim f As Integer = e Mod 2048
            Dim g As Integer = f Mod 672
            Dim h As Integer = g \ 48
            a = BitConverter.ToUInt16(playerData, Brows_Eyebrow_Shape_Offset)
            ' Replaces only the shape digit in the full word; a value from 1 to 14 keeps the digit
            ' inside its 48-wide slot, so type and thickness read back unchanged.
            Dim i As Integer = a - h * 48 + (value - 1) * 48
            Buffer.BlockCopy(BitConverter.GetBytes(i), 0, playerData, Brows_Eyebrow_Shape_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Thickness digit of the same mixed-radix group: the remainder below 48, divided by 16, gives
    ''' 0 to 2, read as 1 to 3.
    ''' </summary>
    Public Property Eyebrow_Thickness As Integer
        Get
            Dim a As Integer = BitConverter.ToUInt16(playerData, Brows_Eyebrow_Thickness_Offset) Mod 32768
            Dim b As Integer = a Mod 16384
            Dim c As Integer = b Mod 8192
            Dim d As Integer = c Mod 4096
            Dim e As Integer = d Mod 2048
            Dim f As Integer = e Mod 672
            ' e.g. a word of 1000 gives 328 after Mod 672 and 40 after Mod 48; 40 \ 16 = 2 reads
            ' as 3.
            Dim g As Integer = f Mod 48
            Dim h As Integer = g \ 16
            Return h + 1
        End Get
        Set(value As Integer)
            Dim a As Integer
            Dim b As Integer = BitConverter.ToUInt16(playerData, Brows_Eyebrow_Thickness_Offset) Mod 32768
            Dim c As Integer = b Mod 16384
            Dim d As Integer = c Mod 8192
            Dim e As Integer = d Mod 4096
            Dim f As Integer = e Mod 2048
            Dim g As Integer = f Mod 672
            Dim h As Integer = g Mod 48
            Dim i As Integer = h \ 16
            a = BitConverter.ToUInt16(playerData, Brows_Eyebrow_Thickness_Offset)
            ' The part below 16 and the higher digits are kept as long as value stays within 1 to
            ' 3.
            Dim j As Integer = a - i * 16 + (value - 1) * 16
            Buffer.BlockCopy(BitConverter.GetBytes(j), 0, playerData, Brows_Eyebrow_Thickness_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Type digit: the low 11 bits divided by 672 give 0 to 3, read as 1 to 4; e.g. a word of 1000
    ''' gives 1, read as 2.
    ''' </summary>
    Public Property Eyebrow_Type As Integer
        Get
            Dim a As Integer = BitConverter.ToUInt16(playerData, Brows_Eyebrow_Type_Offset) Mod 32768
            Dim b As Integer = a Mod 16384
            Dim c As Integer = b Mod 8192
            Dim d As Integer = c Mod 4096
            Dim e As Integer = d Mod 2048
            Dim f As Integer = e \ 672
            Return f + 1
        End Get
        Set(value As Integer)
            Dim a As Integer
            Dim b As Integer = BitConverter.ToUInt16(playerData, Brows_Eyebrow_Type_Offset) Mod 32768
            Dim c As Integer = b Mod 16384
            Dim d As Integer = c Mod 8192
            Dim e As Integer = d Mod 4096
            Dim f As Integer = e Mod 2048
            Dim g As Integer = f \ 672
            a = BitConverter.ToUInt16(playerData, Brows_Eyebrow_Type_Offset)
            ' e.g. a word of 1000 set to 3 becomes 1000 − 672 + 1344 = 1672, and 1672 \ 672 = 2
            ' reads back as 3. A digit of 3 stays within the 11 bits the getter reads only if the
            ' lower digits total at most 31.
            Dim h As Integer = a - g * 672 + (value - 1) * 672
            Buffer.BlockCopy(BitConverter.GetBytes(h), 0, playerData, Brows_Eyebrow_Type_Offset, 2)
        End Set
    End Property

End Class

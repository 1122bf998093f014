' Exposes face-shape settings for eyes, ears, nose, nostrils and mouth as integer properties that
' read and write small bit fields packed into the shared playerData byte array, each at its own
' offset. Every getter isolates its field with Mod and integer division. Every setter first
' recomputes that same field from the current data, then subtracts the old contribution and adds
' the new one, so neighbouring bits in the same byte or 16-bit word survive. Most fields are four
' bits wide and signed: raw 0..7 read as 0..7, raw 9..15 read as -7..-1, and raw 8 reads as 0. The
' colour and type fields are one-based instead, and no property keeps any state beyond playerData.
Partial Public Class Player10


#Region "Eyes"


    ''' <summary>
    ''' Signed four-bit field in bits 5 to 8 of the 16-bit word read with BitConverter at
    ''' Eyes_Depth_Offset. On a little-endian machine, bits 5 to 7 come from the first byte and bit
    ''' 8 from the second, which is why two bytes are read. The getter and setter must extract
    ''' result identically, because the setter subtracts result*32 to clear the old field before
    ''' adding the new one.
    ''' </summary>
    Public Property Eyes_Depth() As Integer
        Get
            ' The chain of Mod steps from 32768 down to 512 equals a single Mod 512: each divisor
            ' divides the one before, so only the low nine bits survive.
            Dim temp As Integer = BitConverter.ToUInt16(playerData, Eyes_Depth_Offset) Mod 32768
            Dim temp16bits As Integer = temp Mod 16384
            Dim temp15bits As Integer = temp16bits Mod 8192
            Dim temp14bits As Integer = temp15bits Mod 4096
            Dim temp13bits As Integer = temp14bits Mod 2048
            Dim temp12bits As Integer = temp13bits Mod 1024
            Dim temp11bits As Integer = temp12bits Mod 512
            ' Dividing by 32 drops bits 0 to 4, leaving the field as 0..15; for example, word 419
            ' gives 419 \ 32 = 13.
            Dim result As Integer = temp11bits \ 32

            ' Raw 9..15 are read as negatives by subtracting 16, so 13 returns -3; raw 8 has no
            ' counterpart in -7..7 and is read as 0.
            Select Case result
                Case 0 To 7
                    Return result
                Case 9 To 15
                    Return result - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(value As Integer)
            ' The setter repeats the getter's extraction to learn which raw code is stored now,
            ' since that exact amount must be removed before the new code is added.
            Dim temp As Integer = BitConverter.ToUInt16(playerData, Eyes_Depth_Offset) Mod 32768
            Dim temp16bits As Integer = temp Mod 16384
            Dim temp15bits As Integer = temp16bits Mod 8192
            Dim temp14bits As Integer = temp15bits Mod 4096
            Dim temp13bits As Integer = temp14bits Mod 2048
            Dim temp12bits As Integer = temp13bits Mod 1024
            Dim temp11bits As Integer = temp12bits Mod 512
            Dim result As Integer = temp11bits \ 32
            ' t keeps the whole unmasked word, including bits below 5 and above 8, so the rewrite
            ' leaves those bits as they were.
            Dim t As Integer = BitConverter.ToUInt16(playerData, Eyes_Depth_Offset)
            ' Values outside -7..7 match no case, and the setter then returns without writing
            ' anything.
            Select Case value
                Case 0 To 7
                    ' Only the field changes: with t = 419 (raw 13) and value 2, newValue = 419 -
                    ' 416 + 64 = 67, whose bits 5 to 8 now hold 2 while the low five bits stay 3.
                    Dim newValue As Integer = t - result * 32 + value * 32
                    ' GetBytes of an Integer yields four bytes; newValue stays within 0..65535,
                    ' and on a little-endian machine the first two bytes copied back are its low
                    ' 16 bits.
                    Dim newBytes As Byte() = BitConverter.GetBytes(newValue)
                    Buffer.BlockCopy(newBytes, 0, playerData, Eyes_Depth_Offset, 2)
                Case -7 To -1
                    ' Negatives are stored as 16 + value, so -3 becomes raw 13 and reads back as
                    ' -3, and -7 becomes raw 9, the getter's lowest negative code.
                    Dim newValue As Integer = t - result * 32 + (16 + value) * 32
                    Dim newBytes As Byte() = BitConverter.GetBytes(newValue)
                    Buffer.BlockCopy(newBytes, 0, playerData, Eyes_Depth_Offset, 2)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Same layout as Eyes_Depth, at Eyes_Pupil_Size_Offset. Example: word 33056 becomes 288 after
    ''' Mod 32768, and 288 \ 32 = 9, which reads as -7.
    ''' </summary>
    Public Property Eyes_Pupil_Size() As Integer
        Get
            ' Mod 32768 drops bit 15 only from the copy used for reading; the setter works from
            ' the full word t, so a stored bit 15 is kept.
            Dim temp As Integer = BitConverter.ToUInt16(playerData, Eyes_Pupil_Size_Offset) Mod 32768
            Dim temp16bits As Integer = temp Mod 16384
            Dim temp15bits As Integer = temp16bits Mod 8192
            Dim temp14bits As Integer = temp15bits Mod 4096
            Dim temp13bits As Integer = temp14bits Mod 2048
            Dim temp12bits As Integer = temp13bits Mod 1024
            Dim temp11bits As Integer = temp12bits Mod 512
            Dim result As Integer = temp11bits \ 32

            ' Raw 9 is the smallest negative code, so the readable range is -7..7 with no -8.
            Select Case result
                Case 0 To 7
                    Return result
                Case 9 To 15
                    Return result - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(value As Integer)
            Dim temp As Integer = BitConverter.ToUInt16(playerData, Eyes_Pupil_Size_Offset) Mod 32768
            Dim temp16bits As Integer = temp Mod 16384
            Dim temp15bits As Integer = temp16bits Mod 8192
            Dim temp14bits As Integer = temp15bits Mod 4096
            Dim temp13bits As Integer = temp14bits Mod 2048
            Dim temp12bits As Integer = temp13bits Mod 1024
            Dim temp11bits As Integer = temp12bits Mod 512
            Dim result As Integer = temp11bits \ 32
            Dim t As Integer = BitConverter.ToUInt16(playerData, Eyes_Pupil_Size_Offset)
            Select Case value
                Case 0 To 7
                    ' Setting 7 on word 33056 (raw 9) gives 33056 - 288 + 224 = 32992; its Mod 512
                    ' is 224, and 224 \ 32 = 7, while bit 15 stays set.
                    Dim newValue As Integer = t - result * 32 + value * 32
                    Dim newBytes As Byte() = BitConverter.GetBytes(newValue)
                    Buffer.BlockCopy(newBytes, 0, playerData, Eyes_Pupil_Size_Offset, 2)
                Case -7 To -1
                    ' A value of -1 adds 15*32 = 480 after the old raw code times 32 has been
                    ' removed.
                    Dim newValue As Integer = t - result * 32 + (16 + value) * 32
                    Dim newBytes As Byte() = BitConverter.GetBytes(newValue)
                    Buffer.BlockCopy(newBytes, 0, playerData, Eyes_Pupil_Size_Offset, 2)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Signed four-bit field in bits 2 to 5 of the single byte at Eyes_Pupil_Height_Offset; the
    ''' setter leaves bits 0, 1, 6 and 7 alone.
    ''' </summary>
    Public Property Eyes_Pupil_Height() As Integer
        Get
            ' Mod 128 followed by Mod 64 equals Mod 64, keeping bits 0 to 5.
            Dim temp As Integer = playerData(Eyes_Pupil_Height_Offset) Mod 128
            Dim temp7bits As Integer = temp Mod 64
            ' Dividing by 4 drops bits 0 and 1; byte 60 (binary 00111100) gives 60 \ 4 = 15, which
            ' the Select below reads as -1.
            Dim result As Integer = temp7bits \ 4

            ' Raw 8, for example byte 32, falls into Case Else and reads as 0.
            Select Case result
                Case 0 To 7
                    Return result
                Case 9 To 15
                    Return result - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(value As Integer)
            Dim temp As Integer = playerData(Eyes_Pupil_Height_Offset) Mod 128
            Dim temp7bits As Integer = temp Mod 64
            Dim result As Integer = temp7bits \ 4

            ' Out-of-range values such as 8 or -8 match no case and leave the byte unchanged.
            Select Case value
                Case 0 To 7
                    ' Only the 0..15 field is replaced, so the sum stays within 0..255 for CByte.
                    ' For example, byte 131 (raw 0) set to 5 becomes 131 + 20 = 151, keeping bits
                    ' 0, 1 and 7.
                    playerData(Eyes_Pupil_Height_Offset) = CByte(playerData(Eyes_Pupil_Height_Offset) - (result * 4) + (value * 4))
                Case -7 To -1
                    ' Input -4 stores raw 12, so byte 60 (raw 15) becomes 60 - 60 + 48 = 48.
                    playerData(Eyes_Pupil_Height_Offset) = CByte(playerData(Eyes_Pupil_Height_Offset) - (result * 4) + ((16 + value) * 4))
            End Select
        End Set
    End Property

    ''' <summary>
    ''' One-based value taken from bit 6 of the byte at Eyes_Eye_Brightness_Offset, so it reads only
    ''' as 1 or 2.
    ''' </summary>
    Public Property EyesColor1() As Integer
        Get
            ' Mod 128 clears bit 7, and \ 64 then isolates bit 6; byte 200 (binary 11001000) gives
            ' 72 \ 64 = 1, so the property returns 2.
            Dim temp As Integer = playerData(Eyes_Eye_Brightness_Offset) Mod 128
            Dim result As Integer = temp \ 64
            Return result + 1
        End Get
        Set(value As Integer)
            Dim temp As Integer = playerData(Eyes_Eye_Brightness_Offset) Mod 128
            Dim result As Integer = temp \ 64
            ' There is no range check: a value of 1 or 2 rewrites only bit 6. Other values shift
            ' neighbouring bits, and a sum outside 0..255 makes CByte throw an OverflowException.
            playerData(Eyes_Eye_Brightness_Offset) = CByte(playerData(Eyes_Eye_Brightness_Offset) - (result * 64) + ((value - 1) * 64))
        End Set
    End Property

    ''' <summary>
    ''' One-based value held in the low four bits of the byte at Eyes_Pupil_Color_Offset, reading as
    ''' 1..16; the upper four bits are preserved on write.
    ''' </summary>
    Public Property EyesColor2() As Integer
        Get
            ' Mod 16 keeps bits 0 to 3, and the \ 1 that follows leaves the number unchanged; byte
            ' 167 (0xA7) gives 7 and returns 8.
            Dim temp As Integer = playerData(Eyes_Pupil_Color_Offset) Mod 16
            Dim result As Integer = temp \ 1
            Return result + 1
        End Get
        Set(value As Integer)
            Dim temp As Integer = playerData(Eyes_Pupil_Color_Offset) Mod 16
            Dim result As Integer = temp \ 1
            ' value - 1 converts back to the zero-based code, so values 1..16 stay inside the
            ' nibble; setting 16 on byte 167 gives 167 - 7 + 15 = 175.
            playerData(Eyes_Pupil_Color_Offset) = CByte(playerData(Eyes_Pupil_Color_Offset) - (result * 1) + ((value - 1) * 1))
        End Set
    End Property
#End Region

#Region "Ears"


    ''' <summary>
    ''' Signed four-bit field in the low nibble of the byte at Ears_Shape_Vertical_Offset, with the
    ''' same -7..7 mapping as the eye fields; bits 4 to 7 are preserved.
    ''' </summary>
    Public Property Ears_Shape_Vertical() As Integer
        Get
            ' Mod 32 then Mod 16 reduces to Mod 16, and \ 1 changes nothing, so result is simply
            ' the low nibble.
            Dim temp As Integer = playerData(Ears_Shape_Vertical_Offset) Mod 32
            Dim temp4bits As Integer = temp Mod 16
            Dim result As Integer = temp4bits \ 1

            ' Byte 91 (0x5B) has low nibble 11, which reads as 11 - 16 = -5.
            Select Case result
                Case 0 To 7
                    Return result
                Case 9 To 15
                    Return result - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(value As Integer)
            Dim temp As Integer = playerData(Ears_Shape_Vertical_Offset) Mod 32
            Dim temp4bits As Integer = temp Mod 16
            Dim result As Integer = temp4bits \ 1

            ' As in the other signed setters, a value outside -7..7 leaves the byte unchanged.
            Select Case value
                Case 0 To 7
                    playerData(Ears_Shape_Vertical_Offset) = CByte(playerData(Ears_Shape_Vertical_Offset) - (result * 1) + (value * 1))
                Case -7 To -1
                    ' Setting -2 stores raw 14, so byte 91 becomes 91 - 11 + 14 = 94 (0x5E), with
                    ' the upper nibble still 5.
                    playerData(Ears_Shape_Vertical_Offset) = CByte(playerData(Ears_Shape_Vertical_Offset) - (result * 1) + ((16 + value) * 1))
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Same low-nibble signed layout, at Ears_Shape_Horizontal_Offset. Byte 24 (0x18) has nibble 8,
    ''' so the getter returns 0 even though the stored code is not 0.
    ''' </summary>
    Public Property Ears_Shape_Horizontal() As Integer
        Get
            Dim temp As Integer = playerData(Ears_Shape_Horizontal_Offset) Mod 32
            Dim temp4bits As Integer = temp Mod 16
            Dim result As Integer = temp4bits \ 1

            Select Case result
                Case 0 To 7
                    Return result
                Case 9 To 15
                    Return result - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(value As Integer)
            Dim temp As Integer = playerData(Ears_Shape_Horizontal_Offset) Mod 32
            Dim temp4bits As Integer = temp Mod 16
            Dim result As Integer = temp4bits \ 1

            Select Case value
                Case 0 To 7
                    ' Writing 0 over that byte clears the nibble: 24 - 8 + 0 = 16, after which the
                    ' stored code is raw 0.
                    playerData(Ears_Shape_Horizontal_Offset) = CByte(playerData(Ears_Shape_Horizontal_Offset) - (result * 1) + (value * 1))
                Case -7 To -1
                    playerData(Ears_Shape_Horizontal_Offset) = CByte(playerData(Ears_Shape_Horizontal_Offset) - (result * 1) + ((16 + value) * 1))
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Low-nibble signed field at Ears_Size_Lenght_Offset; for byte 247 (0xF7) the nibble is 7, and
    ''' 7 is returned unchanged.
    ''' </summary>
    Public Property Ears_Size_Lenght() As Integer
        Get
            Dim temp As Integer = playerData(Ears_Size_Lenght_Offset) Mod 32
            Dim temp4bits As Integer = temp Mod 16
            Dim result As Integer = temp4bits \ 1

            Select Case result
                Case 0 To 7
                    Return result
                Case 9 To 15
                    Return result - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(value As Integer)
            Dim temp As Integer = playerData(Ears_Size_Lenght_Offset) Mod 32
            Dim temp4bits As Integer = temp Mod 16
            Dim result As Integer = temp4bits \ 1

            Select Case value
                Case 0 To 7
                    ' Positive values are stored as they are: writing 3 over byte 247 gives 247 -
                    ' 7 + 3 = 243, with the upper nibble 0xF untouched.
                    playerData(Ears_Size_Lenght_Offset) = CByte(playerData(Ears_Size_Lenght_Offset) - (result * 1) + (value * 1))
                Case -7 To -1
                    playerData(Ears_Size_Lenght_Offset) = CByte(playerData(Ears_Size_Lenght_Offset) - (result * 1) + ((16 + value) * 1))
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Low-nibble signed field at Ears_Size_Width_Offset; the getter and setter must keep identical
    ''' extraction so that the setter subtracts exactly what is stored.
    ''' </summary>
    Public Property Ears_Size_Width() As Integer
        Get
            Dim temp As Integer = playerData(Ears_Size_Width_Offset) Mod 32
            Dim temp4bits As Integer = temp Mod 16
            Dim result As Integer = temp4bits \ 1

            Select Case result
                Case 0 To 7
                    Return result
                Case 9 To 15
                    Return result - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(value As Integer)
            Dim temp As Integer = playerData(Ears_Size_Width_Offset) Mod 32
            Dim temp4bits As Integer = temp Mod 16
            Dim result As Integer = temp4bits \ 1

            Select Case value
                Case 0 To 7
                    playerData(Ears_Size_Width_Offset) = CByte(playerData(Ears_Size_Width_Offset) - (result * 1) + (value * 1))
                Case -7 To -1
                    ' -7 is the lowest accepted value and maps to raw 9, so byte 0 becomes 0 - 0 +
                    ' 9 = 9, which the getter reads as -7.
                    playerData(Ears_Size_Width_Offset) = CByte(playerData(Ears_Size_Width_Offset) - (result * 1) + ((16 + value) * 1))
            End Select
        End Set
    End Property
#End Region

#Region "Nose"

    ''' <summary>
    ''' Low-nibble signed field at Nose_Nose_Depth_Size1_Offset. Every byte from 0 to 255 maps to a
    ''' value in -7..7, because the nibble can only hold 0..15.
    ''' </summary>
    Public Property Nose_Depth_Size1() As Integer
        Get
            Dim temp As Integer = playerData(Nose_Nose_Depth_Size1_Offset) Mod 32
            Dim temp4bits As Integer = temp Mod 16
            Dim result As Integer = temp4bits \ 1

            Select Case result
                Case 0 To 7
                    Return result
                Case 9 To 15
                    Return result - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(value As Integer)
            Dim temp As Integer = playerData(Nose_Nose_Depth_Size1_Offset) Mod 32
            Dim temp4bits As Integer = temp Mod 16
            Dim result As Integer = temp4bits \ 1

            Select Case value
                Case 0 To 7
                    playerData(Nose_Nose_Depth_Size1_Offset) = CByte(playerData(Nose_Nose_Depth_Size1_Offset) - (result * 1) + (value * 1))
                Case -7 To -1
                    ' 16 + value is 9..15 for value -7..-1, so the stored code stays inside the
                    ' nibble and CByte receives a value within 0..255.
                    playerData(Nose_Nose_Depth_Size1_Offset) = CByte(playerData(Nose_Nose_Depth_Size1_Offset) - (result * 1) + ((16 + value) * 1))
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Low-nibble signed field at Nose_Nose_Depth_Size2_Offset. Assigning the value just read
    ''' writes back the same byte, except that a stored raw 8 (read as 0) is replaced by raw 0.
    ''' </summary>
    Public Property Nose_Depth_Size2() As Integer
        Get
            Dim temp As Integer = playerData(Nose_Nose_Depth_Size2_Offset) Mod 32
            Dim temp4bits As Integer = temp Mod 16
            Dim result As Integer = temp4bits \ 1

            Select Case result
                Case 0 To 7
                    Return result
                Case 9 To 15
                    Return result - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(value As Integer)
            Dim temp As Integer = playerData(Nose_Nose_Depth_Size2_Offset) Mod 32
            Dim temp4bits As Integer = temp Mod 16
            Dim result As Integer = temp4bits \ 1

            Select Case value
                Case 0 To 7
                    playerData(Nose_Nose_Depth_Size2_Offset) = CByte(playerData(Nose_Nose_Depth_Size2_Offset) - (result * 1) + (value * 1))
                Case -7 To -1
                    playerData(Nose_Nose_Depth_Size2_Offset) = CByte(playerData(Nose_Nose_Depth_Size2_Offset) - (result * 1) + ((16 + value) * 1))
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Signed field in bits 5 to 8 of the 16-bit word at Nose_Base_Width_Offset, handled like
    ''' Eyes_Depth. Word 65535 gives 511 after the Mod chain, and 511 \ 32 = 15 reads as -1.
    ''' </summary>
    Public Property Nose_Base_Width() As Integer
        Get
            Dim temp As Integer = BitConverter.ToUInt16(playerData, Nose_Base_Width_Offset) Mod 32768
            Dim temp16bits As Integer = temp Mod 16384
            Dim temp15bits As Integer = temp16bits Mod 8192
            Dim temp14bits As Integer = temp15bits Mod 4096
            Dim temp13bits As Integer = temp14bits Mod 2048
            Dim temp12bits As Integer = temp13bits Mod 1024
            Dim temp11bits As Integer = temp12bits Mod 512
            Dim result As Integer = temp11bits \ 32

            Select Case result
                Case 0 To 7
                    Return result
                Case 9 To 15
                    Return result - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(value As Integer)
            Dim temp As Integer = BitConverter.ToUInt16(playerData, Nose_Base_Width_Offset) Mod 32768
            Dim temp16bits As Integer = temp Mod 16384
            Dim temp15bits As Integer = temp16bits Mod 8192
            Dim temp14bits As Integer = temp15bits Mod 4096
            Dim temp13bits As Integer = temp14bits Mod 2048
            Dim temp12bits As Integer = temp13bits Mod 1024
            Dim temp11bits As Integer = temp12bits Mod 512
            Dim result As Integer = temp11bits \ 32
            Dim t As Integer = BitConverter.ToUInt16(playerData, Nose_Base_Width_Offset)
            Select Case value
                Case 0 To 7
                    ' Setting 1 on word 65535 gives 65535 - 480 + 32 = 65087 (0xFE3F); its low
                    ' nine bits are 63, so 63 \ 32 = 1, and every bit outside 5..8 stays 1.
                    Dim newValue As Integer = t - result * 32 + value * 32
                    Dim newBytes As Byte() = BitConverter.GetBytes(newValue)
                    Buffer.BlockCopy(newBytes, 0, playerData, Nose_Base_Width_Offset, 2)
                Case -7 To -1
                    Dim newValue As Integer = t - result * 32 + (16 + value) * 32
                    Dim newBytes As Byte() = BitConverter.GetBytes(newValue)
                    Buffer.BlockCopy(newBytes, 0, playerData, Nose_Base_Width_Offset, 2)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Low-nibble signed field in the single byte at Nose_Lenght_Offset, so the byte is read and
    ''' assigned directly without BitConverter.
    ''' </summary>
    Public Property Nose_Lenght() As Integer
        Get
            Dim temp As Integer = playerData(Nose_Lenght_Offset) Mod 32
            Dim temp4bits As Integer = temp Mod 16
            Dim result As Integer = temp4bits \ 1

            Select Case result
                Case 0 To 7
                    Return result
                Case 9 To 15
                    Return result - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(value As Integer)
            Dim temp As Integer = playerData(Nose_Lenght_Offset) Mod 32
            Dim temp4bits As Integer = temp Mod 16
            Dim result As Integer = temp4bits \ 1

            Select Case value
                Case 0 To 7
                    ' Writing 6 over byte 74 (0x4A, nibble 10, read as -6) gives 74 - 10 + 6 = 70
                    ' (0x46).
                    playerData(Nose_Lenght_Offset) = CByte(playerData(Nose_Lenght_Offset) - (result * 1) + (value * 1))
                Case -7 To -1
                    playerData(Nose_Lenght_Offset) = CByte(playerData(Nose_Lenght_Offset) - (result * 1) + ((16 + value) * 1))
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Bits 5 to 8 of the 16-bit word at Nose_Width_Offset, same scheme as Eyes_Depth; word 224
    ''' (0x00E0) gives 224 \ 32 = 7 and reads as 7.
    ''' </summary>
    Public Property Nose_Width() As Integer
        Get
            Dim temp As Integer = BitConverter.ToUInt16(playerData, Nose_Width_Offset) Mod 32768
            Dim temp16bits As Integer = temp Mod 16384
            Dim temp15bits As Integer = temp16bits Mod 8192
            Dim temp14bits As Integer = temp15bits Mod 4096
            Dim temp13bits As Integer = temp14bits Mod 2048
            Dim temp12bits As Integer = temp13bits Mod 1024
            Dim temp11bits As Integer = temp12bits Mod 512
            Dim result As Integer = temp11bits \ 32

            Select Case result
                Case 0 To 7
                    Return result
                Case 9 To 15
                    Return result - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(value As Integer)
            Dim temp As Integer = BitConverter.ToUInt16(playerData, Nose_Width_Offset) Mod 32768
            Dim temp16bits As Integer = temp Mod 16384
            Dim temp15bits As Integer = temp16bits Mod 8192
            Dim temp14bits As Integer = temp15bits Mod 4096
            Dim temp13bits As Integer = temp14bits Mod 2048
            Dim temp12bits As Integer = temp13bits Mod 1024
            Dim temp11bits As Integer = temp12bits Mod 512
            Dim result As Integer = temp11bits \ 32
            ' No write happens between the field extraction and this second ToUInt16, so both
            ' reads see the same word.
            Dim t As Integer = BitConverter.ToUInt16(playerData, Nose_Width_Offset)
            Select Case value
                Case 0 To 7
                    Dim newValue As Integer = t - result * 32 + value * 32
                    Dim newBytes As Byte() = BitConverter.GetBytes(newValue)
                    Buffer.BlockCopy(newBytes, 0, playerData, Nose_Width_Offset, 2)
                Case -7 To -1
                    ' Setting -7 on word 224 stores raw 9: 224 - 224 + 288 = 288.
                    Dim newValue As Integer = t - result * 32 + (16 + value) * 32
                    Dim newBytes As Byte() = BitConverter.GetBytes(newValue)
                    Buffer.BlockCopy(newBytes, 0, playerData, Nose_Width_Offset, 2)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Signed field in bits 5 to 8 of the word at Nose_Angle_Offset; a word of 256 has raw code 8
    ''' and reads as 0.
    ''' </summary>
    Public Property Nose_Angle() As Integer
        Get
            Dim temp As Integer = BitConverter.ToUInt16(playerData, Nose_Angle_Offset) Mod 32768
            Dim temp16bits As Integer = temp Mod 16384
            Dim temp15bits As Integer = temp16bits Mod 8192
            Dim temp14bits As Integer = temp15bits Mod 4096
            Dim temp13bits As Integer = temp14bits Mod 2048
            Dim temp12bits As Integer = temp13bits Mod 1024
            Dim temp11bits As Integer = temp12bits Mod 512
            Dim result As Integer = temp11bits \ 32

            Select Case result
                Case 0 To 7
                    Return result
                Case 9 To 15
                    Return result - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(value As Integer)
            Dim temp As Integer = BitConverter.ToUInt16(playerData, Nose_Angle_Offset) Mod 32768
            Dim temp16bits As Integer = temp Mod 16384
            Dim temp15bits As Integer = temp16bits Mod 8192
            Dim temp14bits As Integer = temp15bits Mod 4096
            Dim temp13bits As Integer = temp14bits Mod 2048
            Dim temp12bits As Integer = temp13bits Mod 1024
            Dim temp11bits As Integer = temp12bits Mod 512
            Dim result As Integer = temp11bits \ 32
            Dim t As Integer = BitConverter.ToUInt16(playerData, Nose_Angle_Offset)
            Select Case value
                Case 0 To 7
                    ' Writing 0 over word 256 replaces raw 8 with raw 0: 256 - 256 + 0 = 0.
                    Dim newValue As Integer = t - result * 32 + value * 32
                    Dim newBytes As Byte() = BitConverter.GetBytes(newValue)
                    Buffer.BlockCopy(newBytes, 0, playerData, Nose_Angle_Offset, 2)
                Case -7 To -1
                    Dim newValue As Integer = t - result * 32 + (16 + value) * 32
                    Dim newBytes As Byte() = BitConverter.GetBytes(newValue)
                    Buffer.BlockCopy(newBytes, 0, playerData, Nose_Angle_Offset, 2)
            End Select
        End Set
    End Property
#End Region

#Region "Nostril"
    ''' <summary>
    ''' Low-nibble signed field at Nostril_Shape_Angle_Offset. The Mod 32 and Mod 16 steps affect
    ''' only the copy used for reading; the setter subtracts result from the full byte, so bits 4 to
    ''' 7 survive.
    ''' </summary>
    Public Property Nostril_Shape_Angle() As Integer
        Get
            Dim temp As Integer = playerData(Nostril_Shape_Angle_Offset) Mod 32
            Dim temp4bits As Integer = temp Mod 16
            Dim result As Integer = temp4bits \ 1

            Select Case result
                Case 0 To 7
                    Return result
                Case 9 To 15
                    Return result - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(value As Integer)
            Dim temp As Integer = playerData(Nostril_Shape_Angle_Offset) Mod 32
            Dim temp4bits As Integer = temp Mod 16
            Dim result As Integer = temp4bits \ 1

            Select Case value
                Case 0 To 7
                    playerData(Nostril_Shape_Angle_Offset) = CByte(playerData(Nostril_Shape_Angle_Offset) - (result * 1) + (value * 1))
                Case -7 To -1
                    ' For value -1, the byte moves from its old nibble to 15, for example 0x20
                    ' becomes 0x2F.
                    playerData(Nostril_Shape_Angle_Offset) = CByte(playerData(Nostril_Shape_Angle_Offset) - (result * 1) + ((16 + value) * 1))
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Bits 5 to 8 of the 16-bit word at Nostril_Shape_Thickness_Offset, same layout as Eyes_Depth.
    ''' The two-byte copy rewrites the byte after the offset as well, but only bit 8 of the word
    ''' changes there.
    ''' </summary>
    Public Property Nostril_Shape_Thickness() As Integer
        Get
            Dim temp As Integer = BitConverter.ToUInt16(playerData, Nostril_Shape_Thickness_Offset) Mod 32768
            Dim temp16bits As Integer = temp Mod 16384
            Dim temp15bits As Integer = temp16bits Mod 8192
            Dim temp14bits As Integer = temp15bits Mod 4096
            Dim temp13bits As Integer = temp14bits Mod 2048
            Dim temp12bits As Integer = temp13bits Mod 1024
            Dim temp11bits As Integer = temp12bits Mod 512
            Dim result As Integer = temp11bits \ 32

            Select Case result
                Case 0 To 7
                    Return result
                Case 9 To 15
                    Return result - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(value As Integer)
            Dim temp As Integer = BitConverter.ToUInt16(playerData, Nostril_Shape_Thickness_Offset) Mod 32768
            Dim temp16bits As Integer = temp Mod 16384
            Dim temp15bits As Integer = temp16bits Mod 8192
            Dim temp14bits As Integer = temp15bits Mod 4096
            Dim temp13bits As Integer = temp14bits Mod 2048
            Dim temp12bits As Integer = temp13bits Mod 1024
            Dim temp11bits As Integer = temp12bits Mod 512
            Dim result As Integer = temp11bits \ 32
            Dim t As Integer = BitConverter.ToUInt16(playerData, Nostril_Shape_Thickness_Offset)
            Select Case value
                Case 0 To 7
                    Dim newValue As Integer = t - result * 32 + value * 32
                    Dim newBytes As Byte() = BitConverter.GetBytes(newValue)
                    Buffer.BlockCopy(newBytes, 0, playerData, Nostril_Shape_Thickness_Offset, 2)
                Case -7 To -1
                    ' -5 becomes raw 11, which adds 352 after the old raw code times 32 has been
                    ' removed.
                    Dim newValue As Integer = t - result * 32 + (16 + value) * 32
                    Dim newBytes As Byte() = BitConverter.GetBytes(newValue)
                    Buffer.BlockCopy(newBytes, 0, playerData, Nostril_Shape_Thickness_Offset, 2)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Low-nibble signed field at Nostril_Size_Offset; byte 255 has nibble 15 and reads as -1.
    ''' </summary>
    Public Property Nostril_Size() As Integer
        Get
            Dim temp As Integer = playerData(Nostril_Size_Offset) Mod 32
            Dim temp4bits As Integer = temp Mod 16
            Dim result As Integer = temp4bits \ 1

            Select Case result
                Case 0 To 7
                    Return result
                Case 9 To 15
                    Return result - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(value As Integer)
            Dim temp As Integer = playerData(Nostril_Size_Offset) Mod 32
            Dim temp4bits As Integer = temp Mod 16
            Dim result As Integer = temp4bits \ 1

            Select Case value
                Case 0 To 7
                    ' Writing 0 over byte 255 gives 255 - 15 = 240, clearing only the nibble.
                    playerData(Nostril_Size_Offset) = CByte(playerData(Nostril_Size_Offset) - (result * 1) + (value * 1))
                Case -7 To -1
                    playerData(Nostril_Size_Offset) = CByte(playerData(Nostril_Size_Offset) - (result * 1) + ((16 + value) * 1))
            End Select
        End Set
    End Property
#End Region

#Region "Mouth"
    ''' <summary>
    ''' One-based type read from bits 4 upward of the byte at Mouth_Type_Offset, reduced with Mod 80
    ''' rather than a power of two.
    ''' </summary>
    Public Property Mouth_Type() As Integer
        Get
            ' Mod 80 leaves bytes 0..79 as they are, so for those bytes the next step reads bits 4
            ' to 6 directly: byte 48 gives 48 \ 16 = 3 and returns 4. Larger bytes wrap, so 96 Mod
            ' 80 = 16 gives 1 and returns 2.
            Dim temp As Integer = playerData(Mouth_Type_Offset) Mod 80
            Dim result As Integer = temp \ 16

            ' result lies in 0..4, so the getter returns 1..5.
            Return result + 1
        End Get
        Set(value As Integer)
            Dim temp As Integer = playerData(Mouth_Type_Offset) Mod 80
            Dim result As Integer = temp \ 16

            ' The setter subtracts result*16, the amount the getter saw, then adds (value - 1)*16.
            ' From byte 96, value 3 gives 96 - 16 + 32 = 112, and 112 Mod 80 = 32 reads back as 3.
            ' A sum outside 0..255 makes CByte throw an OverflowException.
            playerData(Mouth_Type_Offset) = CByte(playerData(Mouth_Type_Offset) - (result * 16) + ((value - 1) * 16))
        End Set
    End Property

    ''' <summary>
    ''' Signed four-bit field in bits 2 to 5 of the byte at Mouth_Width_Offset, same layout as
    ''' Eyes_Pupil_Height.
    ''' </summary>
    Public Property Mouth_Width() As Integer
        Get
            Dim temp As Integer = playerData(Mouth_Width_Offset) Mod 128
            Dim temp7bits As Integer = temp Mod 64
            ' Byte 232 (0xE8) becomes 104 after Mod 128 and 40 after Mod 64; 40 \ 4 = 10 reads as
            ' -6.
            Dim result As Integer = temp7bits \ 4

            Select Case result
                Case 0 To 7
                    Return result
                Case 9 To 15
                    Return result - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(value As Integer)
            Dim temp As Integer = playerData(Mouth_Width_Offset) Mod 128
            Dim temp7bits As Integer = temp Mod 64
            Dim result As Integer = temp7bits \ 4

            Select Case value
                Case 0 To 7
                    ' Setting 3 on byte 232 gives 232 - 40 + 12 = 204 (binary 11001100), keeping
                    ' the top two bits and the low two bits.
                    playerData(Mouth_Width_Offset) = CByte(playerData(Mouth_Width_Offset) - (result * 4) + (value * 4))
                Case -7 To -1
                    playerData(Mouth_Width_Offset) = CByte(playerData(Mouth_Width_Offset) - (result * 4) + ((16 + value) * 4))
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Low-nibble signed field at Mouth_Position_Offset. Nibble 8 also reads as 0, so a stored 0
    ''' may be raw 0 or raw 8, and the setter writes only raw 0.
    ''' </summary>
    Public Property Mouth_Position() As Integer
        Get
            Dim temp As Integer = playerData(Mouth_Position_Offset) Mod 32
            Dim temp4bits As Integer = temp Mod 16
            Dim result As Integer = temp4bits \ 1

            Select Case result
                Case 0 To 7
                    Return result
                Case 9 To 15
                    Return result - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(value As Integer)
            Dim temp As Integer = playerData(Mouth_Position_Offset) Mod 32
            Dim temp4bits As Integer = temp Mod 16
            Dim result As Integer = temp4bits \ 1

            Select Case value
                Case 0 To 7
                    playerData(Mouth_Position_Offset) = CByte(playerData(Mouth_Position_Offset) - (result * 1) + (value * 1))
                Case -7 To -1
                    playerData(Mouth_Position_Offset) = CByte(playerData(Mouth_Position_Offset) - (result * 1) + ((16 + value) * 1))
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Bits 5 to 8 of the 16-bit word at Mouth_Depth_Lip_Protusion_Offset, with the same extraction
    ''' and sign mapping as Eyes_Depth.
    ''' </summary>
    Public Property Mouth_Depth_Lip_Protusion() As Integer
        Get
            Dim temp As Integer = BitConverter.ToUInt16(playerData, Mouth_Depth_Lip_Protusion_Offset) Mod 32768
            Dim temp16bits As Integer = temp Mod 16384
            Dim temp15bits As Integer = temp16bits Mod 8192
            Dim temp14bits As Integer = temp15bits Mod 4096
            Dim temp13bits As Integer = temp14bits Mod 2048
            Dim temp12bits As Integer = temp13bits Mod 1024
            Dim temp11bits As Integer = temp12bits Mod 512
            Dim result As Integer = temp11bits \ 32

            Select Case result
                Case 0 To 7
                    Return result
                Case 9 To 15
                    Return result - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(value As Integer)
            Dim temp As Integer = BitConverter.ToUInt16(playerData, Mouth_Depth_Lip_Protusion_Offset) Mod 32768
            Dim temp16bits As Integer = temp Mod 16384
            Dim temp15bits As Integer = temp16bits Mod 8192
            Dim temp14bits As Integer = temp15bits Mod 4096
            Dim temp13bits As Integer = temp14bits Mod 2048
            Dim temp12bits As Integer = temp13bits Mod 1024
            Dim temp11bits As Integer = temp12bits Mod 512
            Dim result As Integer = temp11bits \ 32
            Dim t As Integer = BitConverter.ToUInt16(playerData, Mouth_Depth_Lip_Protusion_Offset)
            Select Case value
                Case 0 To 7
                    ' Because the field starts at bit 5, each step of value moves the word by 32;
                    ' raising the value from 1 to 4 adds 96.
                    Dim newValue As Integer = t - result * 32 + value * 32
                    Dim newBytes As Byte() = BitConverter.GetBytes(newValue)
                    Buffer.BlockCopy(newBytes, 0, playerData, Mouth_Depth_Lip_Protusion_Offset, 2)
                Case -7 To -1
                    Dim newValue As Integer = t - result * 32 + (16 + value) * 32
                    Dim newBytes As Byte() = BitConverter.GetBytes(newValue)
                    Buffer.BlockCopy(newBytes, 0, playerData, Mouth_Depth_Lip_Protusion_Offset, 2)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Same bits 5 to 8 layout, at Mouth_Depth_Offset. The getter and setter both work directly on
    ''' playerData, so a set is seen by the next get without any refresh.
    ''' </summary>
    Public Property Mouth_Depth() As Integer
        Get
            Dim temp As Integer = BitConverter.ToUInt16(playerData, Mouth_Depth_Offset) Mod 32768
            Dim temp16bits As Integer = temp Mod 16384
            Dim temp15bits As Integer = temp16bits Mod 8192
            Dim temp14bits As Integer = temp15bits Mod 4096
            Dim temp13bits As Integer = temp14bits Mod 2048
            Dim temp12bits As Integer = temp13bits Mod 1024
            Dim temp11bits As Integer = temp12bits Mod 512
            Dim result As Integer = temp11bits \ 32

            Select Case result
                Case 0 To 7
                    Return result
                Case 9 To 15
                    Return result - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(value As Integer)
            Dim temp As Integer = BitConverter.ToUInt16(playerData, Mouth_Depth_Offset) Mod 32768
            Dim temp16bits As Integer = temp Mod 16384
            Dim temp15bits As Integer = temp16bits Mod 8192
            Dim temp14bits As Integer = temp15bits Mod 4096
            Dim temp13bits As Integer = temp14bits Mod 2048
            Dim temp12bits As Integer = temp13bits Mod 1024
            Dim temp11bits As Integer = temp12bits Mod 512
            Dim result As Integer = temp11bits \ 32
            Dim t As Integer = BitConverter.ToUInt16(playerData, Mouth_Depth_Offset)
            Select Case value
                Case 0 To 7
                    Dim newValue As Integer = t - result * 32 + value * 32
                    Dim newBytes As Byte() = BitConverter.GetBytes(newValue)
                    Buffer.BlockCopy(newBytes, 0, playerData, Mouth_Depth_Offset, 2)
                Case -7 To -1
                    ' -1 stores raw 15, the largest code, which adds 480 after the old field has
                    ' been removed.
                    Dim newValue As Integer = t - result * 32 + (16 + value) * 32
                    Dim newBytes As Byte() = BitConverter.GetBytes(newValue)
                    Buffer.BlockCopy(newBytes, 0, playerData, Mouth_Depth_Offset, 2)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Signed field in bits 2 to 5 of the byte at Mouth_Upper_Lip_Thickness_Offset, same layout as
    ''' Mouth_Width.
    ''' </summary>
    Public Property Mouth_Upper_Lip_Thickness() As Integer
        Get
            Dim temp As Integer = playerData(Mouth_Upper_Lip_Thickness_Offset) Mod 128
            Dim temp7bits As Integer = temp Mod 64
            Dim result As Integer = temp7bits \ 4

            Select Case result
                Case 0 To 7
                    Return result
                Case 9 To 15
                    Return result - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(value As Integer)
            Dim temp As Integer = playerData(Mouth_Upper_Lip_Thickness_Offset) Mod 128
            Dim temp7bits As Integer = temp Mod 64
            Dim result As Integer = temp7bits \ 4

            Select Case value
                Case 0 To 7
                    playerData(Mouth_Upper_Lip_Thickness_Offset) = CByte(playerData(Mouth_Upper_Lip_Thickness_Offset) - (result * 4) + (value * 4))
                Case -7 To -1
                    ' -7 stores raw 9, which is 36 in the byte: byte 0 becomes 0 - 0 + 36 = 36,
                    ' and 36 \ 4 = 9 reads back as -7.
                    playerData(Mouth_Upper_Lip_Thickness_Offset) = CByte(playerData(Mouth_Upper_Lip_Thickness_Offset) - (result * 4) + ((16 + value) * 4))
            End Select
        End Set
    End Property

#End Region

End Class

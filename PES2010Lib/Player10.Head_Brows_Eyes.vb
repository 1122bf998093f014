' Reads and writes a player's head, brow and eye appearance settings that are packed as small bit
' fields inside the playerData byte array, at the offsets held by the matching *_Offset members.
' Most properties are signed sliders kept in four bits: the low nibble, the high nibble, bits 3 to
' 6 of a byte, or bits 5 to 8 of a 16-bit word. Stored 0..7 read as themselves, 9..15 read as
' -7..-1, and 8 reads as zero. A few properties are unsigned style indexes that are stored
' zero-based and shown one-based. Every setter first reads the field's current value, subtracts it
' and adds the new encoding, so with an in-range value the other bits sharing the byte or word
' keep their values. The properties share only playerData and need no order of calls.
Partial Public Class Player10

#Region "large head catogory"
    ''' <summary>
    ''' Signed slider in the low nibble of its byte. Readable values are -7..7, and the high nibble
    ''' belongs to another setting and is never touched.
    ''' </summary>
    Public Property Calf_Size() As Integer
        Get

            ' Mod 16 keeps only bits 0 to 3, giving a raw nibble of 0..15. Every raw value falls
            ' into one of the three cases below, so the getter always returns.
            Dim val As Integer = playerData(Calf_Size_Offset) Mod 16
            Select Case val
                Case 0 To 7
                    Return val
                Case 9 To 15
                    Return val - 16
                ' Raw 8 has no place in -7..7. Nothing for an Integer is 0, so a stored 8 reads
                ' the same as a stored 0, and writing 0 back replaces the 8 with a real 0.
                Case 8
                    Return Nothing
            End Select
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim val As Integer = playerData(Calf_Size_Offset) Mod 16
            ' Only -7..7 match a case. Any other value, -8 included, falls through the Select
            ' without a Case Else and leaves the byte unchanged without raising an error.
            Select Case value
                Case 0 To 7
                    ' Subtracting the old nibble clears bits 0 to 3 without touching the upper
                    ' four, and adding the new one fills them. Example: byte 61 (0x3D) has nibble
                    ' 13, read as -3; setting 5 gives 61 - 13 + 5 = 53 (0x35).
                    playerData(Calf_Size_Offset) = playerData(Calf_Size_Offset) - (val * 1) + (value * 1)
                Case -7 To -1
                    ' Negative values are stored in two's-complement style as 16 + value. Example:
                    ' byte 61 with nibble 13, set to -2, gives 61 - 13 + 14 = 62 (0x3E), which
                    ' reads back as 14 - 16 = -2.
                    playerData(Calf_Size_Offset) = playerData(Calf_Size_Offset) - (val * 1) + ((16 + value) * 1)
            End Select

        End Set
    End Property
    ''' <summary>
    ''' Same signed slider as Calf_Size, but held in the high nibble (bits 4 to 7), so every step is
    ''' scaled by 16 and the low nibble is preserved.
    ''' </summary>
    Public Property Leg_Lenght() As Integer
        Get
            ' Integer division by 16 drops the low nibble. Example: byte 165 (0xA5) gives 10,
            ' which the case below turns into 10 - 16 = -6.
            Dim val As Integer = playerData(Leg_Lenght_Offset) \ 16
            Select Case val
                Case 0 To 7
                    Return val
                Case 9 To 15
                    Return val - 16
                Case 8
                    Return Nothing
            End Select
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim val As Integer = playerData(Leg_Lenght_Offset) \ 16
            Select Case value
                Case 0 To 7
                    ' The old nibble and the new one are both weighted by 16 so only bits 4 to 7
                    ' change. Example: byte 165 set to 3 gives 165 - 160 + 48 = 53 (0x35), and its
                    ' low nibble 5 survives.
                    playerData(Leg_Lenght_Offset) = playerData(Leg_Lenght_Offset) - (val * 16) + (value * 16)
                Case -7 To -1
                    playerData(Leg_Lenght_Offset) = playerData(Leg_Lenght_Offset) - (val * 16) + ((16 + value) * 16)
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Low-nibble signed slider on its own offset, encoded and range-limited exactly as Calf_Size.
    ''' </summary>
    Public Property Head_Lenght() As Integer
        Get
            Dim val As Integer = playerData(Head_Lenght_Offset) Mod 16
            Select Case val
                Case 0 To 7
                    Return val
                Case 9 To 15
                    Return val - 16
                Case 8
                    Return Nothing
            End Select
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim val As Integer = playerData(Head_Lenght_Offset) Mod 16
            Select Case value
                Case 0 To 7
                    playerData(Head_Lenght_Offset) = playerData(Head_Lenght_Offset) - (val * 1) + (value * 1)
                Case -7 To -1
                    playerData(Head_Lenght_Offset) = playerData(Head_Lenght_Offset) - (val * 1) + ((16 + value) * 1)
            End Select
        End Set
    End Property
    ''' <summary>
    ''' High-nibble signed slider, encoded like Leg_Lenght. The low nibble of the same byte is left
    ''' intact by the setter.
    ''' </summary>
    Public Property Head_Width() As Integer
        Get
            Dim val As Integer = playerData(Head_Width_Offset) \ 16
            Select Case val
                Case 0 To 7
                    Return val
                Case 9 To 15
                    Return val - 16
                Case 8
                    Return Nothing
            End Select
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim val As Integer = playerData(Head_Width_Offset) \ 16
            Select Case value
                Case 0 To 7
                    playerData(Head_Width_Offset) = playerData(Head_Width_Offset) - (val * 16) + (value * 16)
                Case -7 To -1
                    playerData(Head_Width_Offset) = playerData(Head_Width_Offset) - (val * 16) + ((16 + value) * 16)
            End Select
        End Set
    End Property
    ''' <summary>
    ''' High-nibble signed slider with the same scaling by 16 and the same -7..7 setter range as
    ''' Head_Width.
    ''' </summary>
    Public Property Head_Depth() As Integer
        Get
            Dim val As Integer = playerData(Head_Depth_Offset) \ 16
            Select Case val
                Case 0 To 7
                    Return val
                Case 9 To 15
                    Return val - 16
                Case 8
                    Return Nothing
            End Select
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim val As Integer = playerData(Head_Depth_Offset) \ 16
            Select Case value
                Case 0 To 7
                    playerData(Head_Depth_Offset) = playerData(Head_Depth_Offset) - (val * 16) + (value * 16)
                Case -7 To -1
                    playerData(Head_Depth_Offset) = playerData(Head_Depth_Offset) - (val * 16) + ((16 + value) * 16)
            End Select
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Index kept in the top three bits (5 to 7) of its byte and exposed one-based, so stored 0..7
    ''' read as 1..8. The lower five bits are another setting's and are kept.
    ''' </summary>
    Public Property SkinColor() As Integer
        Get
            Dim val As Integer = playerData(Skin_Color_Offset) \ 32
            ' Example: byte 106 (0x6A) divided by 32 gives 3, which reads as 4.
            Return val + 1
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim val As Integer = playerData(Skin_Color_Offset) \ 32
            ' There is no range check here, so the caller must pass 1..8. Outside that range,
            ' (value - 1) * 32 either pushes the byte past 255 or below 0, or spills into other
            ' bits. Example: byte 106 set to 7 gives 106 - 96 + 192 = 202 (0xCA), read back as 6 +
            ' 1 = 7.
            playerData(Skin_Color_Offset) = playerData(Skin_Color_Offset) - (val * 32) + ((value - 1) * 32)
        End Set
    End Property

    ''' <summary>
    ''' Top-three-bit, one-based index encoded exactly like SkinColor. The caller must keep the
    ''' value within 1..8.
    ''' </summary>
    Public Property SkinTexture() As Integer
        Get
            Dim val As Integer = playerData(Skin_Type_Offset) \ 32
            Return val + 1
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim val As Integer = playerData(Skin_Type_Offset) \ 32
            playerData(Skin_Type_Offset) = playerData(Skin_Type_Offset) - (val * 32) + ((value - 1) * 32)
        End Set
    End Property

    ''' <summary>
    ''' Same top-three-bit, one-based layout as SkinColor, with the same 1..8 precondition on the
    ''' setter.
    ''' </summary>
    Public Property Wrinkles() As Integer
        Get
            Dim val As Integer = playerData(Wrinkles_Offset) \ 32
            Return val + 1
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim val As Integer = playerData(Wrinkles_Offset) \ 32
            playerData(Wrinkles_Offset) = playerData(Wrinkles_Offset) - (val * 32) + ((value - 1) * 32)
        End Set
    End Property
#Region "medium head catogory"
    ''' <summary>
    ''' Signed slider in bits 3 to 6. Mod 128 strips bit 7 and the division by 8 drops bits 0 to 2,
    ''' leaving a 4-bit raw value 0..15 that is decoded like the nibble sliders.
    ''' </summary>
    Public Property Profile_Jawbone_Shape() As Integer
        Get
            Dim prov As Integer = playerData(Profile_Jawbone_Shape_Offset) Mod 128
            ' Example: byte 211 (0xD3) Mod 128 is 83, and 83 \ 8 is 10, which reads as -6.
            Dim val As Integer = prov \ 8
            Select Case val
                Case 0 To 7
                    Return val
                Case 9 To 15
                    Return val - 16
                Case 8
                    Return Nothing
            End Select
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim prov As Integer = playerData(Profile_Jawbone_Shape_Offset) Mod 128
            Dim val As Integer = prov \ 8
            Select Case value
                Case 0 To 7
                    ' Weighting by 8 limits the change to bits 3 to 6, so bit 7 and bits 0 to 2
                    ' are preserved. Example: byte 211 set to 2 gives 211 - 80 + 16 = 147 (0x93),
                    ' and 147 Mod 128 \ 8 reads back as 2.
                    playerData(Profile_Jawbone_Shape_Offset) = playerData(Profile_Jawbone_Shape_Offset) - (val * 8) + (value * 8)
                Case -7 To -1
                    playerData(Profile_Jawbone_Shape_Offset) = playerData(Profile_Jawbone_Shape_Offset) - (val * 8) + ((16 + value) * 8)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Bits 3 to 6 slider with the same Mod 128 then divide-by-8 decoding and the same
    ''' weighted-by-8 setter as Profile_Jawbone_Shape.
    ''' </summary>
    Public Property Profile_Cheek_Shape() As Integer
        Get
            Dim prov As Integer = playerData(Profile_Cheek_Shape_Offset) Mod 128
            Dim val As Integer = prov \ 8
            Select Case val
                Case 0 To 7
                    Return val
                Case 9 To 15
                    Return val - 16
                Case 8
                    Return Nothing
            End Select
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim prov As Integer = playerData(Profile_Cheek_Shape_Offset) Mod 128
            Dim val As Integer = prov \ 8
            Select Case value
                Case 0 To 7
                    playerData(Profile_Cheek_Shape_Offset) = playerData(Profile_Cheek_Shape_Offset) - (val * 8) + (value * 8)
                Case -7 To -1
                    playerData(Profile_Cheek_Shape_Offset) = playerData(Profile_Cheek_Shape_Offset) - (val * 8) + ((16 + value) * 8)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Low-nibble slider. Because 16 divides 32, taking Mod 32 and then Mod 16 gives the same value
    ''' as Mod 16 alone, so only bits 0 to 3 matter.
    ''' </summary>
    Public Property Cheekbone_Size() As Integer
        Get
            Dim prov As Integer = playerData(Cheekbone_Size_Offset) Mod 32
            Dim val As Integer = prov Mod 16
            Select Case val
                Case 0 To 7
                    Return val
                Case 9 To 15
                    Return val - 16
                Case 8
                    Return Nothing
            End Select
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim prov As Integer = playerData(Cheekbone_Size_Offset) Mod 32
            Dim val As Integer = prov Mod 16
            Select Case value
                Case 0 To 7
                    playerData(Cheekbone_Size_Offset) = playerData(Cheekbone_Size_Offset) - (val * 1) + (value * 1)
                Case -7 To -1
                    playerData(Cheekbone_Size_Offset) = playerData(Cheekbone_Size_Offset) - (val * 1) + ((16 + value) * 1)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Signed slider that sits in a 16-bit word read from two consecutive bytes, because its four
    ''' bits are not confined to a single byte.
    ''' </summary>
    Public Property Face_Size() As Integer
        Get
            ' This chain of Mod operations by shrinking powers of two ends with prov7 equal to the
            ' word Mod 512, which keeps bits 0 to 8.
            Dim prov1 As Integer = BitConverter.ToUInt16(playerData, Face_Size_Offset) Mod (16 * 2048)
            Dim prov2 As Integer = prov1 Mod (8 * 2048)
            Dim prov3 As Integer = prov2 Mod (4 * 2048)
            Dim prov4 As Integer = prov3 Mod (2 * 2048)
            Dim prov5 As Integer = prov4 Mod (1 * 2048)
            Dim prov6 As Integer = prov5 Mod (4 * 256)
            Dim prov7 As Integer = prov6 Mod (2 * 256)
            ' Dividing by 32 then drops bits 0 to 4, leaving bits 5 to 8 as 0..15. On a
            ' little-endian machine these are the top three bits of the byte at the offset plus
            ' the lowest bit of the next byte. Example: word 487 (0x01E7) gives 487 \ 32 = 15,
            ' which reads as -1.
            Dim val As Integer = prov7 \ 32
            Select Case val
                Case 0 To 7
                    Return val
                Case 9 To 15
                    Return val - 16
                Case 8
                    Return Nothing
            End Select
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim prov1 As Integer = BitConverter.ToUInt16(playerData, Face_Size_Offset) Mod (16 * 2048)
            Dim prov2 As Integer = prov1 Mod (8 * 2048)
            Dim prov3 As Integer = prov2 Mod (4 * 2048)
            Dim prov4 As Integer = prov3 Mod (2 * 2048)
            Dim prov5 As Integer = prov4 Mod (1 * 2048)
            Dim prov6 As Integer = prov5 Mod (4 * 256)
            Dim prov7 As Integer = prov6 Mod (2 * 256)
            Dim val As Integer = prov7 \ 32
            Dim b, c As Integer
            ' The whole unmasked word is read so that bits outside 5 to 8 carry through into c
            ' unchanged.
            b = BitConverter.ToUInt16(playerData, Face_Size_Offset)
            Select Case value
                Case 0 To 7
                    c = b - (val * 32) + (value * 32)
                    ' GetBytes of an Integer yields four bytes, and only the first two are copied
                    ' back over the same two bytes. On little-endian these are the low 16 bits,
                    ' which hold the whole result because c stays within 0..65535. Example: word
                    ' 487 set to 4 gives 487 - 480 + 128 = 135.
                    Buffer.BlockCopy(BitConverter.GetBytes(c), 0, playerData, Face_Size_Offset, 2)
                Case -7 To -1
                    c = b - (val * 32) + ((16 + value) * 32)
                    Buffer.BlockCopy(BitConverter.GetBytes(c), 0, playerData, Face_Size_Offset, 2)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Low-nibble slider. The Mod 32 step does not change the result, and the setter rewrites bits
    ''' 0 to 3 only.
    ''' </summary>
    Public Property Face_Position() As Integer
        Get
            Dim prov As Integer = playerData(Face_Position_Offset) Mod 32
            Dim val As Integer = prov Mod 16
            Select Case val
                Case 0 To 7
                    Return val
                Case 9 To 15
                    Return val - 16
                Case 8
                    Return Nothing
            End Select
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim prov As Integer = playerData(Face_Position_Offset) Mod 32
            Dim val As Integer = prov Mod 16
            Select Case value
                Case 0 To 7
                    playerData(Face_Position_Offset) = playerData(Face_Position_Offset) - (val * 1) + (value * 1)
                Case -7 To -1
                    playerData(Face_Position_Offset) = playerData(Face_Position_Offset) - (val * 1) + ((16 + value) * 1)
            End Select
        End Set
    End Property

#End Region

#Region "small group 1"
    ''' <summary>
    ''' One-based style index in the low nibble: stored 0..15 read as 1..16, and the high nibble is
    ''' left alone.
    ''' </summary>
    Public Property Brows() As Integer
        Get
            Dim prov As Integer = playerData(Brows_Offset) Mod 32
            Dim val As Integer = prov Mod 16
            Return val + 1
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim prov As Integer = playerData(Brows_Offset) Mod 32
            Dim val As Integer = prov Mod 16
            ' There is no range check, so the caller must pass 1..16 for value - 1 to fit the
            ' nibble. Example: byte 43 (0x2B) has nibble 11, read as 12; setting 3 gives 43 - 11 +
            ' 2 = 34 (0x22).
            playerData(Brows_Offset) = playerData(Brows_Offset) - (val * 1) + ((value - 1) * 1)
        End Set
    End Property

    ''' <summary>
    ''' Signed slider in bits 3 to 6, with the same Mod 128 and weighted-by-8 scheme as
    ''' Profile_Jawbone_Shape.
    ''' </summary>
    Public Property Brows_Angle() As Integer
        Get
            Dim prov As Integer = playerData(Brows_Angle_Offset) Mod 128
            Dim val As Integer = prov \ 8
            Select Case val
                Case 0 To 7
                    Return val
                Case 9 To 15
                    Return val - 16
                Case 8
                    Return Nothing
            End Select
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim prov As Integer = playerData(Brows_Angle_Offset) Mod 128
            Dim val As Integer = prov \ 8
            Select Case value
                Case 0 To 7
                    playerData(Brows_Angle_Offset) = playerData(Brows_Angle_Offset) - (val * 8) + (value * 8)
                Case -7 To -1
                    playerData(Brows_Angle_Offset) = playerData(Brows_Angle_Offset) - (val * 8) + ((16 + value) * 8)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Low-nibble signed slider that is decoded and written like Calf_Size.
    ''' </summary>
    Public Property Brows_Height() As Integer
        Get
            Dim prov As Integer = playerData(Brows_Height_Offset) Mod 32
            Dim val As Integer = prov Mod 16
            Select Case val
                Case 0 To 7
                    Return val
                Case 9 To 15
                    Return val - 16
                Case 8
                    Return Nothing
            End Select
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim prov As Integer = playerData(Brows_Height_Offset) Mod 32
            Dim val As Integer = prov Mod 16
            Select Case value
                Case 0 To 7
                    playerData(Brows_Height_Offset) = playerData(Brows_Height_Offset) - (val * 1) + (value * 1)
                Case -7 To -1
                    playerData(Brows_Height_Offset) = playerData(Brows_Height_Offset) - (val * 1) + ((16 + value) * 1)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Low-nibble slider with the sign inverted compared with the others: stored 0..7 read as
    ''' 0..-7, stored 9..15 read as 7..1, and 8 reads as 0.
    ''' </summary>
    Public Property Eyebrow_Spacing() As Integer
        Get
            Dim prov As Integer = playerData(Brows_Eyebrow_Spacing_Offset) Mod 32
            Dim val As Integer = prov Mod 16
            Select Case val
                Case 0 To 7
                    ' Example: a stored 3 reads as -3, and a stored 13 reads as 16 - 13 = 3.
                    Return 0 - val
                Case 9 To 15
                    Return 16 - val
                Case 8
                    Return Nothing
            End Select
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim prov As Integer = playerData(Brows_Eyebrow_Spacing_Offset) Mod 32
            Dim val As Integer = prov Mod 16
            Select Case value
                ' These cases mirror the getter, so -7..0 are stored as their positive magnitude
                ' and 1..7 as 16 - value. Setting 5 stores 11, which reads back as 5. Values
                ' outside -7..7 leave the byte unchanged.
                Case -7 To 0
                    playerData(Brows_Eyebrow_Spacing_Offset) = playerData(Brows_Eyebrow_Spacing_Offset) - (val * 1) + ((0 - value) * 1)
                Case 1 To 7
                    playerData(Brows_Eyebrow_Spacing_Offset) = playerData(Brows_Eyebrow_Spacing_Offset) - (val * 1) + ((16 - value) * 1)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Slider in bits 5 to 8 of a 16-bit word, decoded through the same Mod 512 then divide-by-32
    ''' chain as Face_Size. Two bytes are rewritten on set.
    ''' </summary>
    Public Property Eyebrow_Lenght() As Integer
        Get
            Dim prov1 As Integer = BitConverter.ToUInt16(playerData, Brows_Eyebrow_Lenght_Offset) Mod (16 * 2048)
            Dim prov2 As Integer = prov1 Mod (8 * 2048)
            Dim prov3 As Integer = prov2 Mod (4 * 2048)
            Dim prov4 As Integer = prov3 Mod (2 * 2048)
            Dim prov5 As Integer = prov4 Mod (1 * 2048)
            Dim prov6 As Integer = prov5 Mod (4 * 256)
            Dim prov7 As Integer = prov6 Mod (2 * 256)
            Dim val As Integer = prov7 \ 32
            Select Case val
                Case 0 To 7
                    Return val
                Case 9 To 15
                    Return val - 16
                Case 8
                    Return Nothing
            End Select
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim prov1 As Integer = BitConverter.ToUInt16(playerData, Brows_Eyebrow_Lenght_Offset) Mod (16 * 2048)
            Dim prov2 As Integer = prov1 Mod (8 * 2048)
            Dim prov3 As Integer = prov2 Mod (4 * 2048)
            Dim prov4 As Integer = prov3 Mod (2 * 2048)
            Dim prov5 As Integer = prov4 Mod (1 * 2048)
            Dim prov6 As Integer = prov5 Mod (4 * 256)
            Dim prov7 As Integer = prov6 Mod (2 * 256)
            Dim val As Integer = prov7 \ 32
            Dim b, c As Integer
            b = BitConverter.ToUInt16(playerData, Brows_Eyebrow_Lenght_Offset)
            Select Case value
                Case 0 To 7
                    c = b - (val * 32) + (value * 32)
                    Buffer.BlockCopy(BitConverter.GetBytes(c), 0, playerData, Brows_Eyebrow_Lenght_Offset, 2)
                Case -7 To -1
                    c = b - (val * 32) + ((16 + value) * 32)
                    Buffer.BlockCopy(BitConverter.GetBytes(c), 0, playerData, Brows_Eyebrow_Lenght_Offset, 2)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Low-nibble signed slider with the same layout as Calf_Size, limited to -7..7 on set.
    ''' </summary>
    Public Property Brows_Depth_Between() As Integer
        Get
            Dim prov As Integer = playerData(Brows_Depth_Between_Offset) Mod 32
            Dim val As Integer = prov Mod 16
            Select Case val
                Case 0 To 7
                    Return val
                Case 9 To 15
                    Return val - 16
                Case 8
                    Return Nothing
            End Select
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim prov As Integer = playerData(Brows_Depth_Between_Offset) Mod 32
            Dim val As Integer = prov Mod 16
            Select Case value
                Case 0 To 7
                    playerData(Brows_Depth_Between_Offset) = playerData(Brows_Depth_Between_Offset) - (val * 1) + (value * 1)
                Case -7 To -1
                    playerData(Brows_Depth_Between_Offset) = playerData(Brows_Depth_Between_Offset) - (val * 1) + ((16 + value) * 1)
            End Select
        End Set
    End Property

#End Region

#Region "Bottom eyelid"
    ''' <summary>
    ''' One-based index in the high nibble: stored 0..15 read as 1..16, and the low nibble is
    ''' preserved.
    ''' </summary>
    Public Property Eyes() As Integer
        Get
            Dim val As Integer = playerData(Eyes_Eyes_Offset) \ 16
            Return val + 1
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim val As Integer = playerData(Eyes_Eyes_Offset) \ 16
            ' There is no range check, so the caller must pass 1..16. Example: byte 76 (0x4C)
            ' reads as 4 + 1 = 5; setting 10 gives 76 - 64 + 144 = 156 (0x9C), and its low nibble
            ' 12 is kept.
            playerData(Eyes_Eyes_Offset) = playerData(Eyes_Eyes_Offset) - (val * 16) + ((value - 1) * 16)
        End Set
    End Property

    ''' <summary>
    ''' One-based index in the low nibble, the same as Brows. The caller must keep the value within
    ''' 1..16 so that it fits in four bits.
    ''' </summary>
    Public Property Bottom_Eyelid() As Integer
        Get
            Dim prov As Integer = playerData(Eyes_Bottom_Eyelid_Offset) Mod 32
            Dim val As Integer = prov Mod 16
            Return val + 1
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim prov As Integer = playerData(Eyes_Bottom_Eyelid_Offset) Mod 32
            Dim val As Integer = prov Mod 16
            playerData(Eyes_Bottom_Eyelid_Offset) = playerData(Eyes_Bottom_Eyelid_Offset) - (val * 1) + ((value - 1) * 1)
        End Set
    End Property

    ''' <summary>
    ''' Bits 5 to 8 slider in a 16-bit word, encoded like Face_Size, so its setter rewrites two
    ''' bytes starting at the offset.
    ''' </summary>
    Public Property Eyelid_Shape() As Integer
        Get
            Dim prov1 As Integer = BitConverter.ToUInt16(playerData, Eyes_Eyelid_Shape_Offset) Mod (16 * 2048)
            Dim prov2 As Integer = prov1 Mod (8 * 2048)
            Dim prov3 As Integer = prov2 Mod (4 * 2048)
            Dim prov4 As Integer = prov3 Mod (2 * 2048)
            Dim prov5 As Integer = prov4 Mod (1 * 2048)
            Dim prov6 As Integer = prov5 Mod (4 * 256)
            Dim prov7 As Integer = prov6 Mod (2 * 256)
            Dim val As Integer = prov7 \ 32
            Select Case val
                Case 0 To 7
                    Return val
                Case 9 To 15
                    Return val - 16
                Case 8
                    Return Nothing
            End Select
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim prov1 As Integer = BitConverter.ToUInt16(playerData, Eyes_Eyelid_Shape_Offset) Mod (16 * 2048)
            Dim prov2 As Integer = prov1 Mod (8 * 2048)
            Dim prov3 As Integer = prov2 Mod (4 * 2048)
            Dim prov4 As Integer = prov3 Mod (2 * 2048)
            Dim prov5 As Integer = prov4 Mod (1 * 2048)
            Dim prov6 As Integer = prov5 Mod (4 * 256)
            Dim prov7 As Integer = prov6 Mod (2 * 256)
            Dim val As Integer = prov7 \ 32
            Dim b, c As Integer
            b = BitConverter.ToUInt16(playerData, Eyes_Eyelid_Shape_Offset)
            Select Case value
                Case 0 To 7
                    c = b - (val * 32) + (value * 32)
                    Buffer.BlockCopy(BitConverter.GetBytes(c), 0, playerData, Eyes_Eyelid_Shape_Offset, 2)
                Case -7 To -1
                    c = b - (val * 32) + ((16 + value) * 32)
                    Buffer.BlockCopy(BitConverter.GetBytes(c), 0, playerData, Eyes_Eyelid_Shape_Offset, 2)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Low-nibble signed slider, range -7..7 on set, with stored 8 reading as 0.
    ''' </summary>
    Public Property Eye_Corner_Height() As Integer
        Get
            Dim prov As Integer = playerData(Eyes_Eye_Corner_Height_Offset) Mod 32
            Dim val As Integer = prov Mod 16
            Select Case val
                Case 0 To 7
                    Return val
                Case 9 To 15
                    Return val - 16
                Case 8
                    Return Nothing
            End Select
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim prov As Integer = playerData(Eyes_Eye_Corner_Height_Offset) Mod 32
            Dim val As Integer = prov Mod 16
            Select Case value
                Case 0 To 7
                    playerData(Eyes_Eye_Corner_Height_Offset) = playerData(Eyes_Eye_Corner_Height_Offset) - (val * 1) + (value * 1)
                Case -7 To -1
                    playerData(Eyes_Eye_Corner_Height_Offset) = playerData(Eyes_Eye_Corner_Height_Offset) - (val * 1) + ((16 + value) * 1)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Low-nibble signed slider with the same encoding as Calf_Size.
    ''' </summary>
    Public Property Eye_Size_Lenght() As Integer
        Get
            Dim prov As Integer = playerData(Eye_Size_Lenght_Offset) Mod 32
            Dim val As Integer = prov Mod 16
            Select Case val
                Case 0 To 7
                    Return val
                Case 9 To 15
                    Return val - 16
                Case 8
                    Return Nothing
            End Select
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim prov As Integer = playerData(Eye_Size_Lenght_Offset) Mod 32
            Dim val As Integer = prov Mod 16
            Select Case value
                Case 0 To 7
                    playerData(Eye_Size_Lenght_Offset) = playerData(Eye_Size_Lenght_Offset) - (val * 1) + (value * 1)
                Case -7 To -1
                    playerData(Eye_Size_Lenght_Offset) = playerData(Eye_Size_Lenght_Offset) - (val * 1) + ((16 + value) * 1)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Bits 5 to 8 slider read from and written to a 16-bit word, using the same Mod 512,
    ''' divide-by-32 and two-byte write-back as Face_Size.
    ''' </summary>
    Public Property Eyes_Size_Width() As Integer
        Get
            Dim prov1 As Integer = BitConverter.ToUInt16(playerData, Eye_Size_Width_Offset) Mod (16 * 2048)
            Dim prov2 As Integer = prov1 Mod (8 * 2048)
            Dim prov3 As Integer = prov2 Mod (4 * 2048)
            Dim prov4 As Integer = prov3 Mod (2 * 2048)
            Dim prov5 As Integer = prov4 Mod (1 * 2048)
            Dim prov6 As Integer = prov5 Mod (4 * 256)
            Dim prov7 As Integer = prov6 Mod (2 * 256)
            Dim val As Integer = prov7 \ 32
            Select Case val
                Case 0 To 7
                    Return val
                Case 9 To 15
                    Return val - 16
                Case 8
                    Return Nothing
            End Select
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim prov1 As Integer = BitConverter.ToUInt16(playerData, Eye_Size_Width_Offset) Mod (16 * 2048)
            Dim prov2 As Integer = prov1 Mod (8 * 2048)
            Dim prov3 As Integer = prov2 Mod (4 * 2048)
            Dim prov4 As Integer = prov3 Mod (2 * 2048)
            Dim prov5 As Integer = prov4 Mod (1 * 2048)
            Dim prov6 As Integer = prov5 Mod (4 * 256)
            Dim prov7 As Integer = prov6 Mod (2 * 256)
            Dim val As Integer = prov7 \ 32
            Dim b, c As Integer
            b = BitConverter.ToUInt16(playerData, Eye_Size_Width_Offset)
            Select Case value
                Case 0 To 7
                    c = b - (val * 32) + (value * 32)
                    Buffer.BlockCopy(BitConverter.GetBytes(c), 0, playerData, Eye_Size_Width_Offset, 2)
                Case -7 To -1
                    c = b - (val * 32) + ((16 + value) * 32)
                    Buffer.BlockCopy(BitConverter.GetBytes(c), 0, playerData, Eye_Size_Width_Offset, 2)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Bits 5 to 8 slider in a 16-bit word. The setter rewrites both bytes at the offset, keeping
    ''' every bit outside 5 to 8.
    ''' </summary>
    Public Property Eye_Position_Height() As Integer
        Get
            Dim prov1 As Integer = BitConverter.ToUInt16(playerData, Eyes_Eye_Position_Height_Offset) Mod (16 * 2048)
            Dim prov2 As Integer = prov1 Mod (8 * 2048)
            Dim prov3 As Integer = prov2 Mod (4 * 2048)
            Dim prov4 As Integer = prov3 Mod (2 * 2048)
            Dim prov5 As Integer = prov4 Mod (1 * 2048)
            Dim prov6 As Integer = prov5 Mod (4 * 256)
            Dim prov7 As Integer = prov6 Mod (2 * 256)
            Dim val As Integer = prov7 \ 32
            Select Case val
                Case 0 To 7
                    Return val
                Case 9 To 15
                    Return val - 16
                Case 8
                    Return Nothing
            End Select
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim prov1 As Integer = BitConverter.ToUInt16(playerData, Eyes_Eye_Position_Height_Offset) Mod (16 * 2048)
            Dim prov2 As Integer = prov1 Mod (8 * 2048)
            Dim prov3 As Integer = prov2 Mod (4 * 2048)
            Dim prov4 As Integer = prov3 Mod (2 * 2048)
            Dim prov5 As Integer = prov4 Mod (1 * 2048)
            Dim prov6 As Integer = prov5 Mod (4 * 256)
            Dim prov7 As Integer = prov6 Mod (2 * 256)
            Dim val As Integer = prov7 \ 32
            Dim b, c As Integer
            b = BitConverter.ToUInt16(playerData, Eyes_Eye_Position_Height_Offset)
            Select Case value
                Case 0 To 7
                    c = b - (val * 32) + (value * 32)
                    Buffer.BlockCopy(BitConverter.GetBytes(c), 0, playerData, Eyes_Eye_Position_Height_Offset, 2)
                Case -7 To -1
                    c = b - (val * 32) + ((16 + value) * 32)
                    Buffer.BlockCopy(BitConverter.GetBytes(c), 0, playerData, Eyes_Eye_Position_Height_Offset, 2)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Low-nibble signed slider. Values outside -7..7 are ignored by the setter.
    ''' </summary>
    Public Property Eye_Position_Gap_Between_Eyes() As Integer
        Get
            Dim prov As Integer = playerData(Eyes_Eye_Position_Gap_Between_Offset) Mod 32
            Dim val As Integer = prov Mod 16
            Select Case val
                Case 0 To 7
                    Return val
                Case 9 To 15
                    Return val - 16
                Case 8
                    Return Nothing
            End Select
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim prov As Integer = playerData(Eyes_Eye_Position_Gap_Between_Offset) Mod 32
            Dim val As Integer = prov Mod 16
            Select Case value
                Case 0 To 7
                    playerData(Eyes_Eye_Position_Gap_Between_Offset) = playerData(Eyes_Eye_Position_Gap_Between_Offset) - (val * 1) + (value * 1)
                Case -7 To -1
                    playerData(Eyes_Eye_Position_Gap_Between_Offset) = playerData(Eyes_Eye_Position_Gap_Between_Offset) - (val * 1) + ((16 + value) * 1)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Low-nibble signed slider like the other small eye settings: stored 9..15 read as -7..-1, and
    ''' stored 8 reads as 0.
    ''' </summary>
    Public Property Eyes_Angle() As Integer
        Get
            Dim prov As Integer = playerData(Eyes_Angle_Offset) Mod 32
            Dim val As Integer = prov Mod 16
            Select Case val
                Case 0 To 7
                    Return val
                Case 9 To 15
                    Return val - 16
                Case 8
                    Return Nothing
            End Select
        End Get
        Set(ByVal value As Integer)
            'Reset the value
            Dim prov As Integer = playerData(Eyes_Angle_Offset) Mod 32
            Dim val As Integer = prov Mod 16
            Select Case value
                Case 0 To 7
                    playerData(Eyes_Angle_Offset) = playerData(Eyes_Angle_Offset) - (val * 1) + (value * 1)
                Case -7 To -1
                    playerData(Eyes_Angle_Offset) = playerData(Eyes_Angle_Offset) - (val * 1) + ((16 + value) * 1)
            End Select
        End Set
    End Property

#End Region

End Class

' Reads and writes eyebrow, eye and ear appearance settings by packing each one into a few bits of
' the shared playerData byte array, at the offset named after the property. Every property follows
' one scheme. The getter isolates its field with Mod, which drops higher bits, and integer
' division, which drops lower bits. The setter recomputes the same field, subtracts it and adds
' the new value at the same bit position, so neighbouring fields in the same byte or word keep
' their bits. Fields that cross a byte boundary are read as a 16-bit word with
' BitConverter.ToUInt16 and written back as two bytes with Buffer.BlockCopy. Most fields are
' four-bit signed sliders holding -7..7 in two's-complement form, while colour, darkness and
' selection fields are unsigned, some shown 1-based; each write is seen at once by any property
' reading the same bytes.
Partial Public Class Player11

#Region "Proprietà"
    ''' <summary>
    ''' Signed slider held in bits 0-3 of its byte as four-bit two's complement, so the values -7..7
    ''' fit in a nibble; the upper nibble belongs to other data and the setter keeps it.
    ''' </summary>
    Public Property Brows_Angle() As Int32
        Get
            ' Mod 16 drops the upper nibble, leaving the raw field 0..15.
            Dim val = playerData(Brows_Angle_Offset) Mod 16
            ' Raw 0..7 are positive as they stand and 9..15 are negatives, e.g. raw 13 reads as 13
            ' - 16 = -3; raw 8, which would be -8, falls to Case Else and reads as 0.
            Select Case val
                Case 0 To 7
                    Return val
                Case 9 To 15
                    Return val - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal value As Int32)
            ' The current raw nibble is subtracted before the new one is added; the difference
            ' only touches bits 0-3, so the byte stays within 0..255 and the upper nibble is
            ' unchanged.
            Dim BA = playerData(Brows_Angle_Offset) Mod 16
            ' Only -7..7 are written; any other value matches no Case and the byte is left as it
            ' was, with no error raised.
            Select Case value
                Case 0 To 7
                    playerData(Brows_Angle_Offset) = playerData(Brows_Angle_Offset) - BA * 1 + value * 1
                Case -7 To -1
                    ' Negatives are stored as 16 + value, e.g. -3 becomes raw 13, which the getter
                    ' turns back into -3.
                    playerData(Brows_Angle_Offset) = playerData(Brows_Angle_Offset) - BA * 1 + (16 + value) * 1
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Same signed four-bit encoding, but the field crosses a byte boundary, so it is read from the
    ''' 16-bit word at Brows_Height_Offset and occupies bits 7-10 of that word.
    ''' </summary>
    Public Property Brows_Height() As Int32
        Get
            ' ToUInt16 reads two bytes from the offset in the machine's byte order, which is
            ' little-endian on the usual platforms, so bits 7-10 span the top of the first byte
            ' and the bottom of the second.
            Dim BH As Integer = BitConverter.ToUInt16(playerData, Brows_Height_Offset) Mod 32768
            Dim BH2 As Integer = BH Mod 16384
            Dim BH3 As Integer = BH2 Mod 8192
            Dim BH4 As Integer = BH3 Mod 4096
            ' The chain of Mod by 32768, 16384, 8192, 4096 and 2048 equals a single Mod 2048,
            ' because each divisor is a power of two dividing the one before; it keeps bits 0-10.
            Dim BH5 As Integer = BH4 Mod 2048
            ' Dividing by 128 drops bits 0-6, leaving the four-bit field 0..15.
            Dim BH6 As Integer = BH5 \ 128
            Select Case BH6
                Case 0 To 7
                    Return BH6
                Case 9 To 15
                    Return BH6 - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal value As Int32)
            Dim BH As Integer = BitConverter.ToUInt16(playerData, Brows_Height_Offset) Mod 32768
            Dim BH2 As Integer = BH Mod 16384
            Dim BH3 As Integer = BH2 Mod 8192
            Dim BH4 As Integer = BH3 Mod 4096
            Dim BH5 As Integer = BH4 Mod 2048
            Dim BH6 As Integer = BH5 \ 128
            ' The full, unmasked word is needed because the field is replaced by arithmetic on the
            ' whole value, which carries every other bit through unchanged.
            Dim bytesFile As Int32 = BitConverter.ToUInt16(playerData, Brows_Height_Offset)
            Select Case value
                Case 0 To 7
                    Dim tempInt As Int32 = bytesFile - (BH6 * 128) + (value * 128)
                    ' GetBytes on the Int32 yields the low byte first on little-endian hardware,
                    ' so copying only the first two bytes writes the 16-bit result back in the
                    ' order ToUInt16 read it.
                    System.Buffer.BlockCopy(BitConverter.GetBytes(tempInt), 0, playerData, Brows_Height_Offset, 2)
                Case -7 To -1
                    ' E.g. word 896 holds raw 7; setting -2 gives 896 - 7 * 128 + 14 * 128 = 1792,
                    ' and reading it back yields 14 - 16 = -2.
                    Dim tempInt As Int32 = bytesFile - (BH6 * 128) + ((16 + value) * 128)
                    System.Buffer.BlockCopy(BitConverter.GetBytes(tempInt), 0, playerData, Brows_Height_Offset, 2)
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed four-bit slider in bits 4-7 whose sign is inverted compared with the other sliders:
    ''' raw 0..7 read as 0..-7 and raw 9..15 read as 7..1.
    ''' </summary>
    Public Property Eyebrow_Spacing() As Int32
        Get
            ' Integer division by 16 drops the low nibble, leaving bits 4-7 as 0..15.
            Dim ES = playerData(Brows_Eyebrow_Spacing_Offset) \ 16
            ' E.g. raw 4 reads as -4, raw 13 reads as 16 - 13 = 3, and raw 8 reads as 0.
            Select Case ES
                Case 0 To 7
                    Return -ES
                Case 9 To 15
                    Return 16 - ES
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal value As Int32)
            Dim ES = playerData(Brows_Eyebrow_Spacing_Offset) \ 16
            ' The two cases mirror the getter's inversion, so a value that is written and read
            ' back is unchanged; values outside -7..7 are ignored.
            Select Case value
                Case -7 To 0
                    playerData(Brows_Eyebrow_Spacing_Offset) = playerData(Brows_Eyebrow_Spacing_Offset) - ES * 16 + (-value) * 16
                Case 1 To 7
                    ' Positive values are stored as 16 - value, e.g. 3 becomes raw 13; multiplying
                    ' by 16 places it in the high nibble.
                    playerData(Brows_Eyebrow_Spacing_Offset) = playerData(Brows_Eyebrow_Spacing_Offset) - ES * 16 + (16 - value) * 16
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed four-bit slider in bits 3-6 of its byte; bit 7 and bits 0-2 belong to other data.
    ''' </summary>
    Public Property Brow_Lenght() As Int32
        Get
            ' Mod 128 clears bit 7, and the division by 8 that follows drops bits 0-2.
            Dim BL As Integer = playerData(Brows_Brow_Lenght_Offset) Mod 128
            Dim BL2 As Integer = BL \ 8
            Select Case BL2
                Case 0 To 7
                    Return BL2
                Case 9 To 15
                    Return BL2 - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal value As Int32)
            Dim BL As Integer = playerData(Brows_Brow_Lenght_Offset) Mod 128
            Dim BL2 As Integer = BL \ 8
            ' Multiplying by 8 puts the raw field back at bit 3, e.g. -1 is stored as 15 * 8 = 120
            ' once the old field is removed; out-of-range values leave the byte unchanged.
            Select Case value
                Case 0 To 7
                    playerData(Brows_Brow_Lenght_Offset) = playerData(Brows_Brow_Lenght_Offset) - BL2 * 8 + value * 8
                Case -7 To -1
                    playerData(Brows_Brow_Lenght_Offset) = playerData(Brows_Brow_Lenght_Offset) - BL2 * 8 + (16 + value) * 8
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Same layout and encoding as Brow_Lenght: a signed four-bit field in bits 3-6 of its own
    ''' byte.
    ''' </summary>
    Public Property Brows_Depth_Forehead() As Int32
        Get
            Dim BD As Integer = playerData(Brows_Depth_Forehead_Offset) Mod 128
            Dim BD2 As Integer = BD \ 8
            Select Case BD2
                Case 0 To 7
                    Return BD2
                Case 9 To 15
                    Return BD2 - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal value As Int32)
            Dim BD As Integer = playerData(Brows_Depth_Forehead_Offset) Mod 128
            Dim BD2 As Integer = BD \ 8
            Select Case value
                Case 0 To 7
                    playerData(Brows_Depth_Forehead_Offset) = playerData(Brows_Depth_Forehead_Offset) - BD2 * 8 + value * 8
                Case -7 To -1
                    playerData(Brows_Depth_Forehead_Offset) = playerData(Brows_Depth_Forehead_Offset) - BD2 * 8 + (16 + value) * 8
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Unsigned two-bit field in bits 6-7 of the byte, shown 1-based, so raw 0..3 reads as 1..4.
    ''' </summary>
    Public Property Brows_Darkness() As Int32
        Get
            ' Integer division by 64 keeps only bits 6-7.
            Dim BDK = playerData(Brows_Darkness_Offset) \ 64
            Return BDK + 1
        End Get
        Set(ByVal value As Int32)
            Dim BDK = playerData(Brows_Darkness_Offset) \ 64
            ' Stores value - 1 in bits 6-7; the caller must pass 1..4 so the result fits those two
            ' bits and the byte stays within 0..255.
            playerData(Brows_Darkness_Offset) = playerData(Brows_Darkness_Offset) - BDK * 64 + (value - 1) * 64
        End Set
    End Property
    ''' <summary>
    ''' Unsigned six-bit channel, 0..63, in bits 0-5 of its byte, with no sign handling and no
    ''' 1-based shift.
    ''' </summary>
    Public Property Eyebrow_Color1_R() As Int32
        Get
            Dim EC1R = playerData(Eyebrow_Color1_R_Offset) Mod 64
            Return EC1R
        End Get
        Set(ByVal value As Int32)
            Dim EC1R = playerData(Eyebrow_Color1_R_Offset) Mod 64
            ' Replaces bits 0-5 with value, which must be 0..63 for bits 6-7 to stay intact.
            playerData(Eyebrow_Color1_R_Offset) = playerData(Eyebrow_Color1_R_Offset) - EC1R + value
        End Set
    End Property
    ''' <summary>
    ''' Unsigned six-bit channel in bits 6-11 of a 16-bit word, so it spans two bytes.
    ''' </summary>
    Public Property Eyebrow_Color2_G() As Int32
        Get
            Dim EC2G As Integer = BitConverter.ToUInt16(playerData, Eyebrow_Color2_G_Offset) Mod 32768
            Dim EC2G2 As Integer = EC2G Mod 16384
            Dim EC2G3 As Integer = EC2G2 Mod 8192
            Dim EC2G4 As Integer = EC2G3 Mod 4096
            ' The Mod chain reduces to Mod 4096, keeping bits 0-11, and the division by 64 drops
            ' bits 0-5, giving 0..63.
            Dim EC2G5 As Integer = EC2G4 \ 64
            Return EC2G5
        End Get
        Set(ByVal value As Int32)
            Dim EC2G As Integer = BitConverter.ToUInt16(playerData, Eyebrow_Color2_G_Offset) Mod 32768
            Dim EC2G2 As Integer = EC2G Mod 16384
            Dim EC2G3 As Integer = EC2G2 Mod 8192
            Dim EC2G4 As Integer = EC2G3 Mod 4096
            Dim EC2G5 As Integer = EC2G4 \ 64
            Dim bytesFile As Int32 = BitConverter.ToUInt16(playerData, Eyebrow_Color2_G_Offset)
            ' Only bits 6-11 change when value is 0..63, e.g. raw 10 set to 12 adds (12 - 10) * 64
            ' = 128 to the word.
            Dim tempInt As Int32 = bytesFile - (EC2G5 * 64) + (value * 64)
            ' Writes the low two bytes of the Int32 back in the same order ToUInt16 read them.
            System.Buffer.BlockCopy(BitConverter.GetBytes(tempInt), 0, playerData, Eyebrow_Color2_G_Offset, 2)
        End Set
    End Property
    ''' <summary>
    ''' Unsigned six-bit channel in bits 2-7 of its byte; division by 4 drops bits 0-1.
    ''' </summary>
    Public Property Eyebrow_Color3_B() As Int32
        Get
            Dim EC3B = playerData(Eyebrow_Color3_B_Offset) \ 4
            Return EC3B
        End Get
        Set(ByVal value As Int32)
            Dim EC3B = playerData(Eyebrow_Color3_B_Offset) \ 4
            ' Multiplying by 4 puts the value back at bit 2; bits 0-1 are kept when value is
            ' 0..63.
            playerData(Eyebrow_Color3_B_Offset) = playerData(Eyebrow_Color3_B_Offset) - EC3B * 4 + value * 4
        End Set
    End Property
    ''' <summary>
    ''' Unsigned four-bit selection in bits 0-3 of the byte, shown 1-based as 1..16.
    ''' </summary>
    Public Property Eyes() As Int32
        Get
            Dim ES = playerData(Eyes_Eyes_Offset) Mod 16
            Return ES + 1
        End Get
        Set(ByVal value As Int32)
            Dim ES = playerData(Eyes_Eyes_Offset) Mod 16
            ' Stores value - 1, so the caller must pass 1..16 for raw 0..15 to fit the low nibble.
            playerData(Eyes_Eyes_Offset) = playerData(Eyes_Eyes_Offset) - ES * 1 + (value - 1) * 1
        End Set
    End Property
    ''' <summary>
    ''' Unsigned four-bit selection in bits 3-6, shown 1-based as 1..16; Mod 128 clears bit 7 and
    ''' the division by 8 drops bits 0-2.
    ''' </summary>
    Public Property Bottom_Eyelid() As Int32
        Get
            Dim BE = playerData(Eyes_Bottom_Eyelid_Offset) Mod 128
            Dim BE2 = BE \ 8
            Return BE2 + 1
        End Get
        Set(ByVal value As Int32)
            Dim BE = playerData(Eyes_Bottom_Eyelid_Offset) Mod 128
            Dim BE2 = BE \ 8
            ' Writes value - 1 at bit 3, so value must be 1..16 for bits 0-2 and bit 7 to stay
            ' intact.
            playerData(Eyes_Bottom_Eyelid_Offset) = playerData(Eyes_Bottom_Eyelid_Offset) - BE2 * 8 + (value - 1) * 8
        End Set
    End Property
    ''' <summary>
    ''' Signed four-bit slider in the high nibble, bits 4-7: raw 0..7 read as they are, 9..15 read
    ''' as -7..-1, and 8 reads as 0.
    ''' </summary>
    Public Property Eye_Shape() As Int32
        Get
            Dim ESH = playerData(Eyes_Eye_Shape_Offset) \ 16
            Select Case ESH
                Case 0 To 7
                    Return ESH
                Case 9 To 15
                    Return ESH - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal value As Int32)
            Dim ESH = playerData(Eyes_Eye_Shape_Offset) \ 16
            Select Case value
                Case 0 To 7
                    playerData(Eyes_Eye_Shape_Offset) = playerData(Eyes_Eye_Shape_Offset) - ESH * 16 + value * 16
                Case -7 To -1
                    ' E.g. -5 is stored as raw 11, which moves into the high nibble as 176.
                    playerData(Eyes_Eye_Shape_Offset) = playerData(Eyes_Eye_Shape_Offset) - ESH * 16 + (16 + value) * 16
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed four-bit slider in bits 2-5: Mod 64 clears bits 6-7 and the division by 4 drops bits
    ''' 0-1.
    ''' </summary>
    Public Property Eye_Size_Upper() As Int32
        Get
            Dim ESU = playerData(Eyes_Size_Upper_Offset) Mod 64
            Dim ESU2 = ESU \ 4
            Select Case ESU2
                Case 0 To 7
                    Return ESU2
                Case 9 To 15
                    Return ESU2 - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal value As Int32)
            Dim ESU = playerData(Eyes_Size_Upper_Offset) Mod 64
            Dim ESU2 = ESU \ 4
            Select Case value
                Case 0 To 7
                    playerData(Eyes_Size_Upper_Offset) = playerData(Eyes_Size_Upper_Offset) - ESU2 * 4 + value * 4
                Case -7 To -1
                    playerData(Eyes_Size_Upper_Offset) = playerData(Eyes_Size_Upper_Offset) - ESU2 * 4 + (16 + value) * 4
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed four-bit slider in bits 6-9 of a 16-bit word; the Mod chain reduces to Mod 1024,
    ''' keeping bits 0-9, and the division by 64 drops bits 0-5.
    ''' </summary>
    Public Property Eye_Size_Lower() As Int32
        Get
            Dim ESL As Integer = BitConverter.ToUInt16(playerData, Eyes_Size_Lower_Offset) Mod 32768
            Dim ESL2 As Integer = ESL Mod 16384
            Dim ESL3 As Integer = ESL2 Mod 8192
            Dim ESL4 As Integer = ESL3 Mod 4096
            Dim ESL5 As Integer = ESL4 Mod 2048
            Dim ESL6 As Integer = ESL5 Mod 1024
            Dim ESL7 As Integer = ESL6 \ 64
            Select Case ESL7
                Case 0 To 7
                    Return ESL7
                Case 9 To 15
                    Return ESL7 - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal value As Int32)
            Dim ESL As Integer = BitConverter.ToUInt16(playerData, Eyes_Size_Lower_Offset) Mod 32768
            Dim ESL2 As Integer = ESL Mod 16384
            Dim ESL3 As Integer = ESL2 Mod 8192
            Dim ESL4 As Integer = ESL3 Mod 4096
            Dim ESL5 As Integer = ESL4 Mod 2048
            Dim ESL6 As Integer = ESL5 Mod 1024
            Dim ESL7 As Integer = ESL6 \ 64
            Dim bytesFile As Int32 = BitConverter.ToUInt16(playerData, Eyes_Size_Lower_Offset)
            Select Case value
                Case 0 To 7
                    ' E.g. raw 2 set to 5 adds (5 - 2) * 64 = 192 to the word, and the other
                    ' twelve bits keep their values.
                    Dim tempInt As Int32 = bytesFile - (ESL7 * 64) + (value * 64)
                    System.Buffer.BlockCopy(BitConverter.GetBytes(tempInt), 0, playerData, Eyes_Size_Lower_Offset, 2)
                Case -7 To -1
                    Dim tempInt As Int32 = bytesFile - (ESL7 * 64) + ((16 + value) * 64)
                    System.Buffer.BlockCopy(BitConverter.GetBytes(tempInt), 0, playerData, Eyes_Size_Lower_Offset, 2)
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Same word layout as Eye_Size_Lower: a signed four-bit slider in bits 6-9 of the 16-bit value
    ''' at its own offset.
    ''' </summary>
    Public Property Eye_Width() As Int32
        Get
            Dim EW As Integer = BitConverter.ToUInt16(playerData, Eyes_Eye_Width_Offset) Mod 32768
            Dim EW2 As Integer = EW Mod 16384
            Dim EW3 As Integer = EW2 Mod 8192
            Dim EW4 As Integer = EW3 Mod 4096
            Dim EW5 As Integer = EW4 Mod 2048
            Dim EW6 As Integer = EW5 Mod 1024
            Dim EW7 As Integer = EW6 \ 64
            Select Case EW7
                Case 0 To 7
                    Return EW7
                Case 9 To 15
                    Return EW7 - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal value As Int32)
            Dim EW As Integer = BitConverter.ToUInt16(playerData, Eyes_Eye_Width_Offset) Mod 32768
            Dim EW2 As Integer = EW Mod 16384
            Dim EW3 As Integer = EW2 Mod 8192
            Dim EW4 As Integer = EW3 Mod 4096
            Dim EW5 As Integer = EW4 Mod 2048
            Dim EW6 As Integer = EW5 Mod 1024
            Dim EW7 As Integer = EW6 \ 64
            ' The whole word is kept so the arithmetic replacement leaves every bit outside 6-9 as
            ' it was.
            Dim bytesFile As Int32 = BitConverter.ToUInt16(playerData, Eyes_Eye_Width_Offset)
            Select Case value
                Case 0 To 7
                    Dim tempInt As Int32 = bytesFile - (EW7 * 64) + (value * 64)
                    System.Buffer.BlockCopy(BitConverter.GetBytes(tempInt), 0, playerData, Eyes_Eye_Width_Offset, 2)
                Case -7 To -1
                    Dim tempInt As Int32 = bytesFile - (EW7 * 64) + ((16 + value) * 64)
                    System.Buffer.BlockCopy(BitConverter.GetBytes(tempInt), 0, playerData, Eyes_Eye_Width_Offset, 2)
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Same word layout as Brows_Height: a signed four-bit slider in bits 7-10.
    ''' </summary>
    Public Property Eye_Position_Height() As Int32
        Get
            Dim EPH As Integer = BitConverter.ToUInt16(playerData, Eyes_Eye_Position_Height_Offset) Mod 32768
            Dim EPH2 As Integer = EPH Mod 16384
            Dim EPH3 As Integer = EPH2 Mod 8192
            Dim EPH4 As Integer = EPH3 Mod 4096
            Dim EPH5 As Integer = EPH4 Mod 2048
            Dim EPH6 As Integer = EPH5 \ 128
            Select Case EPH6
                Case 0 To 7
                    Return EPH6
                Case 9 To 15
                    Return EPH6 - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal value As Int32)
            Dim EPH As Integer = BitConverter.ToUInt16(playerData, Eyes_Eye_Position_Height_Offset) Mod 32768
            Dim EPH2 As Integer = EPH Mod 16384
            Dim EPH3 As Integer = EPH2 Mod 8192
            Dim EPH4 As Integer = EPH3 Mod 4096
            Dim EPH5 As Integer = EPH4 Mod 2048
            Dim EPH6 As Integer = EPH5 \ 128
            Dim bytesFile As Int32 = BitConverter.ToUInt16(playerData, Eyes_Eye_Position_Height_Offset)
            Select Case value
                Case 0 To 7
                    Dim tempInt As Int32 = bytesFile - (EPH6 * 128) + (value * 128)
                    System.Buffer.BlockCopy(BitConverter.GetBytes(tempInt), 0, playerData, Eyes_Eye_Position_Height_Offset, 2)
                Case -7 To -1
                    Dim tempInt As Int32 = bytesFile - (EPH6 * 128) + ((16 + value) * 128)
                    ' E.g. -7 is stored as raw 9, contributing 9 * 128 = 1152 to the word once the
                    ' old field is removed.
                    System.Buffer.BlockCopy(BitConverter.GetBytes(tempInt), 0, playerData, Eyes_Eye_Position_Height_Offset, 2)
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed four-bit slider in bits 1-4 of the byte.
    ''' </summary>
    Public Property Eye_Position_Distance() As Int32
        Get
            Dim EPD = playerData(Eyes_Eye_Position_Distance_Offset) Mod 128
            Dim EPD2 = EPD Mod 64
            ' Mod 32 on EPD keeps bits 0-4, and the division by 2 that follows drops bit 0.
            Dim EPD3 = EPD Mod 32
            Dim EPD4 = EPD3 \ 2
            Select Case EPD4
                Case 0 To 7
                    Return EPD4
                Case 9 To 15
                    Return EPD4 - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal value As Int32)
            Dim EPD = playerData(Eyes_Eye_Position_Distance_Offset) Mod 128
            Dim EPD2 = EPD Mod 64
            Dim EPD3 = EPD Mod 32
            Dim EPD4 = EPD3 \ 2
            Select Case value
                Case 0 To 7
                    ' Multiplying by 2 puts the field back at bit 1, leaving bit 0 and bits 5-7
                    ' untouched.
                    playerData(Eyes_Eye_Position_Distance_Offset) = playerData(Eyes_Eye_Position_Distance_Offset) - EPD4 * 2 + value * 2
                Case -7 To -1
                    playerData(Eyes_Eye_Position_Distance_Offset) = playerData(Eyes_Eye_Position_Distance_Offset) - EPD4 * 2 + (16 + value) * 2
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed four-bit slider in the low nibble, with the same encoding and write rule as
    ''' Brows_Angle.
    ''' </summary>
    Public Property Inner_Eye_Corner() As Int32
        Get
            Dim IEC = playerData(Eyes_Inner_Eye_Corner_Offset) Mod 16
            Select Case IEC
                Case 0 To 7
                    Return IEC
                Case 9 To 15
                    Return IEC - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal value As Int32)
            Dim IEC = playerData(Eyes_Inner_Eye_Corner_Offset) Mod 16
            Select Case value
                Case 0 To 7
                    playerData(Eyes_Inner_Eye_Corner_Offset) = playerData(Eyes_Inner_Eye_Corner_Offset) - IEC * 1 + value * 1
                Case -7 To -1
                    playerData(Eyes_Inner_Eye_Corner_Offset) = playerData(Eyes_Inner_Eye_Corner_Offset) - IEC * 1 + (16 + value) * 1
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed four-bit slider in the low nibble of its byte, encoded like Brows_Angle.
    ''' </summary>
    Public Property Eye_Corner() As Int32
        Get
            Dim EC = playerData(Eyes_Eye_Corner_Offset) Mod 16
            Select Case EC
                Case 0 To 7
                    Return EC
                Case 9 To 15
                    Return EC - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal value As Int32)
            Dim EC = playerData(Eyes_Eye_Corner_Offset) Mod 16
            Select Case value
                Case 0 To 7
                    playerData(Eyes_Eye_Corner_Offset) = playerData(Eyes_Eye_Corner_Offset) - EC * 1 + value * 1
                Case -7 To -1
                    playerData(Eyes_Eye_Corner_Offset) = playerData(Eyes_Eye_Corner_Offset) - EC * 1 + (16 + value) * 1
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed four-bit slider in the low nibble of its byte, encoded like Brows_Angle; raw 8 reads
    ''' as 0.
    ''' </summary>
    Public Property Eyes_Depth() As Int32
        Get
            Dim ED = playerData(Eyes_Depth_Offset) Mod 16
            Select Case ED
                Case 0 To 7
                    Return ED
                Case 9 To 15
                    Return ED - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal value As Int32)
            Dim ED = playerData(Eyes_Depth_Offset) Mod 16
            Select Case value
                Case 0 To 7
                    playerData(Eyes_Depth_Offset) = playerData(Eyes_Depth_Offset) - ED * 1 + value * 1
                Case -7 To -1
                    playerData(Eyes_Depth_Offset) = playerData(Eyes_Depth_Offset) - ED * 1 + (16 + value) * 1
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed four-bit slider in bits 2-5: Mod 128 followed by Mod 64 clears bits 6-7, and the
    ''' division by 4 drops bits 0-1.
    ''' </summary>
    Public Property Eyes_Pupil_Size() As Int32
        Get
            Dim PS = playerData(Eyes_Pupil_Size_Offset) Mod 128
            Dim PS2 = PS Mod 64
            Dim PS3 = PS2 \ 4
            Select Case PS3
                Case 0 To 7
                    Return PS3
                Case 9 To 15
                    Return PS3 - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal value As Int32)
            Dim PS = playerData(Eyes_Pupil_Size_Offset) Mod 128
            Dim PS2 = PS Mod 64
            Dim PS3 = PS2 \ 4
            Select Case value
                Case 0 To 7
                    playerData(Eyes_Pupil_Size_Offset) = playerData(Eyes_Pupil_Size_Offset) - PS3 * 4 + value * 4
                Case -7 To -1
                    ' E.g. -1 is written as raw 15, adding 15 * 4 = 60 once the old field is
                    ' removed.
                    playerData(Eyes_Pupil_Size_Offset) = playerData(Eyes_Pupil_Size_Offset) - PS3 * 4 + (16 + value) * 4
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed four-bit slider in bits 6-9 of a 16-bit word, with the same layout as Eye_Size_Lower.
    ''' </summary>
    Public Property Eyes_Pupil_Position_Vert() As Int32
        Get
            Dim PP As Integer = BitConverter.ToUInt16(playerData, Eyes_Pupil_Position_Vert_Offset) Mod 32768
            Dim PP2 As Integer = PP Mod 16384
            Dim PP3 As Integer = PP2 Mod 8192
            Dim PP4 As Integer = PP3 Mod 4096
            Dim PP5 As Integer = PP4 Mod 2048
            Dim PP6 As Integer = PP5 Mod 1024
            Dim PP7 As Integer = PP6 \ 64
            Select Case PP7
                Case 0 To 7
                    Return PP7
                Case 9 To 15
                    Return PP7 - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal value As Int32)
            Dim PP As Integer = BitConverter.ToUInt16(playerData, Eyes_Pupil_Position_Vert_Offset) Mod 32768
            Dim PP2 As Integer = PP Mod 16384
            Dim PP3 As Integer = PP2 Mod 8192
            Dim PP4 As Integer = PP3 Mod 4096
            Dim PP5 As Integer = PP4 Mod 2048
            Dim PP6 As Integer = PP5 Mod 1024
            Dim PP7 As Integer = PP6 \ 64
            Dim bytesFile As Int32 = BitConverter.ToUInt16(playerData, Eyes_Pupil_Position_Vert_Offset)
            Select Case value
                Case 0 To 7
                    Dim tempInt As Int32 = bytesFile - (PP7 * 64) + (value * 64)
                    System.Buffer.BlockCopy(BitConverter.GetBytes(tempInt), 0, playerData, Eyes_Pupil_Position_Vert_Offset, 2)
                Case -7 To -1
                    Dim tempInt As Int32 = bytesFile - (PP7 * 64) + ((16 + value) * 64)
                    System.Buffer.BlockCopy(BitConverter.GetBytes(tempInt), 0, playerData, Eyes_Pupil_Position_Vert_Offset, 2)
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed four-bit slider in the high nibble, bits 4-7, of its byte.
    ''' </summary>
    Public Property Eyes_Pupil_Position_Hori() As Int32
        Get
            Dim PP = playerData(Eyes_Pupil_Position_Hori_Offset) \ 16
            Select Case PP
                Case 0 To 7
                    Return PP
                Case 9 To 15
                    Return PP - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal value As Int32)
            Dim PP = playerData(Eyes_Pupil_Position_Hori_Offset) \ 16
            Select Case value
                Case 0 To 7
                    playerData(Eyes_Pupil_Position_Hori_Offset) = playerData(Eyes_Pupil_Position_Hori_Offset) - PP * 16 + value * 16
                Case -7 To -1
                    playerData(Eyes_Pupil_Position_Hori_Offset) = playerData(Eyes_Pupil_Position_Hori_Offset) - PP * 16 + (16 + value) * 16
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Single-bit field at bit 5 of the byte at Eyes_Eye_Brightness_Offset, read as 0 or 1; Mod 64
    ''' clears bits 6-7 and the division by 32 drops bits 0-4.
    ''' </summary>
    Public Property EyesColor1() As Int32
        Get
            Dim EB = playerData(Eyes_Eye_Brightness_Offset) Mod 128
            Dim EB2 = EB Mod 64
            Dim EB3 = EB2 \ 32
            Return EB3
        End Get
        Set(ByVal value As Int32)
            Dim EB = playerData(Eyes_Eye_Brightness_Offset) Mod 128
            Dim EB2 = EB Mod 64
            Dim EB3 = EB2 \ 32
            ' Accepts 0 or 1, since value * 32 then sets or clears only bit 5.
            playerData(Eyes_Eye_Brightness_Offset) = playerData(Eyes_Eye_Brightness_Offset) - EB3 * 32 + value * 32
        End Set
    End Property
    ''' <summary>
    ''' Unsigned four-bit field in bits 0-3 of the byte at Eyes_Pupil_Color_Offset, shown 1-based as
    ''' 1..16; the Mod chain reduces to Mod 16.
    ''' </summary>
    Public Property EyesColor2() As Int32
        Get
            Dim EC = playerData(Eyes_Pupil_Color_Offset) Mod 128
            Dim EC2 = EC Mod 64
            Dim EC3 = EC2 Mod 32
            Dim EC4 = EC3 Mod 16
            Return EC4 + 1
        End Get
        Set(ByVal value As Int32)
            Dim EC = playerData(Eyes_Pupil_Color_Offset) Mod 128
            Dim EC2 = EC Mod 64
            Dim EC3 = EC2 Mod 32
            Dim EC4 = EC3 Mod 16
            ' Stores value - 1, so value must be 1..16 to stay within bits 0-3.
            playerData(Eyes_Pupil_Color_Offset) = playerData(Eyes_Pupil_Color_Offset) - EC4 * 1 + (value - 1) * 1
        End Set
    End Property
    ''' <summary>
    ''' Returns a slider value rather than a position: a signed four-bit field in bits 6-9 of the
    ''' 16-bit word at Ears_Ear_Shape_Offset.
    ''' </summary>
    Public Property Ear_Shape_Offset() As Int32
        Get
            Dim ES As Integer = BitConverter.ToUInt16(playerData, Ears_Ear_Shape_Offset) Mod 32768
            Dim ES2 As Integer = ES Mod 16384
            Dim ES3 As Integer = ES2 Mod 8192
            Dim ES4 As Integer = ES3 Mod 4096
            Dim ES5 As Integer = ES4 Mod 2048
            Dim ES6 As Integer = ES5 Mod 1024
            Dim ES7 As Integer = ES6 \ 64
            Select Case ES7
                Case 0 To 7
                    Return ES7
                Case 9 To 15
                    Return ES7 - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal value As Int32)
            Dim ES As Integer = BitConverter.ToUInt16(playerData, Ears_Ear_Shape_Offset) Mod 32768
            Dim ES2 As Integer = ES Mod 16384
            Dim ES3 As Integer = ES2 Mod 8192
            Dim ES4 As Integer = ES3 Mod 4096
            Dim ES5 As Integer = ES4 Mod 2048
            Dim ES6 As Integer = ES5 Mod 1024
            Dim ES7 As Integer = ES6 \ 64
            Dim bytesFile As Int32 = BitConverter.ToUInt16(playerData, Ears_Ear_Shape_Offset)
            Select Case value
                Case 0 To 7
                    Dim tempInt As Int32 = bytesFile - (ES7 * 64) + (value * 64)
                    System.Buffer.BlockCopy(BitConverter.GetBytes(tempInt), 0, playerData, Ears_Ear_Shape_Offset, 2)
                Case -7 To -1
                    ' E.g. -4 becomes raw 12, so the word gains 12 * 64 = 768 once the old field
                    ' is removed.
                    Dim tempInt As Int32 = bytesFile - (ES7 * 64) + ((16 + value) * 64)
                    System.Buffer.BlockCopy(BitConverter.GetBytes(tempInt), 0, playerData, Ears_Ear_Shape_Offset, 2)
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed four-bit slider in the high nibble, bits 4-7, of its byte.
    ''' </summary>
    Public Property Ears_Size_Lenght() As Int32
        Get
            Dim SL = playerData(Ears_Size_Lenght_Offset) \ 16
            Select Case SL
                Case 0 To 7
                    Return SL
                Case 9 To 15
                    Return SL - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal value As Int32)
            Dim SL = playerData(Ears_Size_Lenght_Offset) \ 16
            Select Case value
                Case 0 To 7
                    playerData(Ears_Size_Lenght_Offset) = playerData(Ears_Size_Lenght_Offset) - SL * 16 + value * 16
                Case -7 To -1
                    ' E.g. -6 becomes raw 10, which is written into the high nibble as 160.
                    playerData(Ears_Size_Lenght_Offset) = playerData(Ears_Size_Lenght_Offset) - SL * 16 + (16 + value) * 16
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Signed four-bit slider in bits 6-9 of its 16-bit word, with the same layout as
    ''' Ear_Shape_Offset.
    ''' </summary>
    Public Property Ears_Size_Width() As Int32
        Get
            Dim SW As Integer = BitConverter.ToUInt16(playerData, Ears_Size_Width_Offset) Mod 32768
            Dim SW2 As Integer = SW Mod 16384
            Dim SW3 As Integer = SW2 Mod 8192
            Dim SW4 As Integer = SW3 Mod 4096
            Dim SW5 As Integer = SW4 Mod 2048
            Dim SW6 As Integer = SW5 Mod 1024
            Dim SW7 As Integer = SW6 \ 64
            Select Case SW7
                Case 0 To 7
                    Return SW7
                Case 9 To 15
                    Return SW7 - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal value As Int32)
            Dim SW As Integer = BitConverter.ToUInt16(playerData, Ears_Size_Width_Offset) Mod 32768
            Dim SW2 As Integer = SW Mod 16384
            Dim SW3 As Integer = SW2 Mod 8192
            Dim SW4 As Integer = SW3 Mod 4096
            Dim SW5 As Integer = SW4 Mod 2048
            Dim SW6 As Integer = SW5 Mod 1024
            Dim SW7 As Integer = SW6 \ 64
            ' The full word is read so that the arithmetic replacement carries bits outside 6-9
            ' through unchanged.
            Dim bytesFile As Int32 = BitConverter.ToUInt16(playerData, Ears_Size_Width_Offset)
            Select Case value
                Case 0 To 7
                    Dim tempInt As Int32 = bytesFile - (SW7 * 64) + (value * 64)
                    System.Buffer.BlockCopy(BitConverter.GetBytes(tempInt), 0, playerData, Ears_Size_Width_Offset, 2)
                Case -7 To -1
                    Dim tempInt As Int32 = bytesFile - (SW7 * 64) + ((16 + value) * 64)
                    System.Buffer.BlockCopy(BitConverter.GetBytes(tempInt), 0, playerData, Ears_Size_Width_Offset, 2)
            End Select
        End Set
    End Property
#End Region

End Class

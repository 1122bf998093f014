Option Strict On

Partial Public Class Player11

#Region "  Offsets "

#End Region 'Offsets

#Region "  Face  "

    ''' <summary>
    ''' Reads and writes a signed 4-bit value from -7 to 7 held in the high nibble of one byte of
    ''' playerData. The getter turns raw 9 to 15 back into negatives, and the setter stores
    ''' negatives as 16 + value.
    ''' </summary>
    Public Property Nose_Depth_Size1 As Integer
        '4 Bits (FIRST HALF)
        Get
            ' A byte \ 16 is its high nibble, bits 4 to 7. Mouth_Width, Nostril_Shape_Angle and
            ' Jaw_Lenght use the same layout.
            Dim parteB As Integer = playerData(Nose_Nose_Depth_Size1_Offset) \ 16
            ' Raw 8 matches neither branch, so the getter reaches End Get without a Return and
            ' yields Integer's default of 0.
            Select Case parteB
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    Return parteB
                Case Else
                    ' Example: byte 208 gives raw 13, which is returned as 13 - 16 = -3.
                    If parteB >= 9 AndAlso parteB <= Byte.MaxValue Then
                        Return parteB - 16
                    End If
            End Select
        End Get
        Set(ByVal value As Integer)
            ' The old nibble is read first so the setter can subtract exactly its share of the
            ' byte. parteB is 0 to 15 here, so the byte never drops below its low nibble.
            Dim parteB As Integer = playerData(Nose_Nose_Depth_Size1_Offset) \ 16
            ' Positive values are stored as they are and negatives as 16 + value. The stored
            ' nibble is therefore 0 to 7 or 9 to 15, and these setters never write 8.
            Select Case value
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    ' Subtracting the old nibble times 16 and adding the new one rewrites bits 4
                    ' to 7 only, so the low nibble survives and CByte always gets 0 to 255.
                    ' Example: byte 53 (high 3, low 5) set to -2 becomes 53 - 48 + 14 * 16 = 229.
                    playerData(Nose_Nose_Depth_Size1_Offset) = CByte(playerData(Nose_Nose_Depth_Size1_Offset) - parteB * 16 + value * 16)
                ' Example: -7 stores nibble 9. Byte 53 (high 3, low 5) becomes 53 - 48 + 144 =
                ' 149, which the getter reads as 9 - 16 = -7.
                Case -7 To -1
                    playerData(Nose_Nose_Depth_Size1_Offset) = CByte(playerData(Nose_Nose_Depth_Size1_Offset) - parteB * 16 + (16 + value) * 16)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' A signed 4-bit value held in bits 6 to 9 of the 16-bit word that starts at the offset. The
    ''' field crosses from the first byte into the second, so the setter must write both bytes back.
    ''' </summary>
    Public Property Nose_Depth_Size2 As Integer
        Get
            ' The chain of Mod by halving powers of two reduces to Mod 1024, which keeps bits 0 to
            ' 9 of the 16-bit word at the offset. The \ 64 then leaves bits 6 to 9 as a 4-bit
            ' field. Example: word 832 (bytes 64 and 3 on a little-endian machine) gives 832 \ 64
            ' = 13, which reads as -3.
            Dim parteA As Integer = BitConverter.ToUInt16(playerData, Nose_Nose_Depth_Size2_Offset) Mod 32768
            Dim parteZ As Integer = parteA Mod 16384
            Dim parteY As Integer = parteZ Mod 8192
            Dim parteX As Integer = parteY Mod 4096
            Dim parteW As Integer = parteX Mod 2048
            Dim parteV As Integer = parteW Mod 1024
            ' Dividing by 64 drops bits 0 to 5, which belong to other data. Example: word 65535
            ' reduces to 1023, and 1023 \ 64 = 15, which reads as -1.
            Dim parteB As Integer = parteV \ 64

            ' Raw 0 to 7 are returned as they are. Raw 9 to 15 are -7 to -1 in 4-bit two's
            ' complement, so 16 is subtracted. The same decoding is used by every signed face
            ' property here.
            Select Case parteB
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    Return parteB
                Case Else
                    If parteB >= 9 AndAlso parteB <= Byte.MaxValue Then
                        Return parteB - 16
                    End If
            End Select
        End Get
        Set(ByVal value As Integer)
            ' The old field value is read before the write because it must be subtracted out.
            ' Replacing the field this way leaves every bit outside it unchanged and keeps the
            ' word within 0 to 65535.
            Dim parteA As Integer = BitConverter.ToUInt16(playerData, Nose_Nose_Depth_Size2_Offset) Mod 32768
            Dim parteZ As Integer = parteA Mod 16384
            Dim parteY As Integer = parteZ Mod 8192
            Dim parteX As Integer = parteY Mod 4096
            Dim parteW As Integer = parteX Mod 2048
            Dim parteV As Integer = parteW Mod 1024
            Dim parteB As Integer = parteV \ 64

            ' data is the full, unmasked word, so bits 0 to 5 and 10 to 15 carry into newValue
            ' unchanged.
            Dim data As Integer = BitConverter.ToUInt16(playerData, Nose_Nose_Depth_Size2_Offset)
            Dim newValue As Integer
            ' Values outside -7 to 7 match no case, so the record is left unchanged. Every signed
            ' setter here behaves the same way.
            Select Case value
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    ' Example: word 65535 (raw 15) set to 2 gives 65535 - 960 + 128 = 64703. Its
                    ' low ten bits are 191, and 191 \ 64 = 2.
                    newValue = data - parteB * 64 + value * 64
                    ' On a little-endian machine, the first two bytes of the Int32 are its low 16
                    ' bits, which is the same pair ToUInt16 read. The offset and the byte after it
                    ' must both lie inside playerData.
                    Buffer.BlockCopy(BitConverter.GetBytes(newValue), 0, playerData, Nose_Nose_Depth_Size2_Offset, 2)
                Case -7 To -1
                    ' Negatives are stored as 16 + value. Example: -3 is stored as 13, which adds
                    ' 13 * 64 = 832 to the field's bits.
                    newValue = data - parteB * 64 + (16 + value) * 64
                    ' Example: word 0 set to -1 gives 0 + 15 * 64 = 960, so only bits 6 to 9 are
                    ' set.
                    Buffer.BlockCopy(BitConverter.GetBytes(newValue), 0, playerData, Nose_Nose_Depth_Size2_Offset, 2)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' A signed 4-bit field in bits 5 to 8 of the word at its offset. It follows the same steps as
    ''' Nose_Depth_Size2, with a weight of 32 instead of 64.
    ''' </summary>
    Public Property Nasal_Bridge_Width_Lenght As Integer
        '4 Bits 
        Get
            ' On a little-endian machine ToUInt16 takes the byte at the offset as the low half and
            ' the next byte as the high half. Bits 5 to 8 are therefore the top three bits of the
            ' first byte and the lowest bit of the second.
            Dim parteA As Integer = BitConverter.ToUInt16(playerData, Nasal_Bridge_Width_Lenght_Offset) Mod 32768
            Dim parteZ As Integer = parteA Mod 16384
            Dim parteY As Integer = parteZ Mod 8192
            Dim parteX As Integer = parteY Mod 4096
            Dim parteW As Integer = parteX Mod 2048
            Dim parteV As Integer = parteW Mod 1024
            Dim parteU As Integer = parteV Mod 512
            ' Mod 512 \ 32 takes bits 5 to 8 of the word, one bit lower than the \ 64 fields.
            ' Nostril_Size and Mouth_Depth use the same layout. Example: word 480 gives 480 \ 32 =
            ' 15, which reads as -1.
            Dim parteB As Integer = parteU \ 32

            ' Example: word 800 reduces to 288 through the Mod chain, and 288 \ 32 = 9, which is
            ' returned as -7, the smallest value the setter writes.
            Select Case parteB
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    Return parteB
                Case Else
                    If parteB >= 9 AndAlso parteB <= Byte.MaxValue Then
                        Return parteB - 16
                    End If
            End Select
        End Get
        Set(ByVal value As Integer)
            Dim parteA As Integer = BitConverter.ToUInt16(playerData, Nasal_Bridge_Width_Lenght_Offset) Mod 32768
            Dim parteZ As Integer = parteA Mod 16384
            Dim parteY As Integer = parteZ Mod 8192
            Dim parteX As Integer = parteY Mod 4096
            Dim parteW As Integer = parteX Mod 2048
            Dim parteV As Integer = parteW Mod 1024
            Dim parteU As Integer = parteV Mod 512
            Dim parteB As Integer = parteU \ 32

            ' Only parteB * 32 is taken out of the unmasked word, so bits 0 to 4 and 9 to 15 reach
            ' newValue intact.
            Dim data As Integer = BitConverter.ToUInt16(playerData, Nasal_Bridge_Width_Lenght_Offset)
            Dim newValue As Integer
            ' The two branches differ only in whether value or 16 + value is multiplied by 32.
            Select Case value
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    ' Only bits 5 to 8 change. Example: word 480 set to 2 becomes 480 - 480 + 64 =
                    ' 64.
                    newValue = data - parteB * 32 + value * 32
                    Buffer.BlockCopy(BitConverter.GetBytes(newValue), 0, playerData, Nasal_Bridge_Width_Lenght_Offset, 2)
                Case -7 To -1
                    ' Example: word 31 (raw 0, low bits 31) set to -4 gives 31 + 12 * 32 = 415,
                    ' and the low five bits are still 31.
                    newValue = data - parteB * 32 + (16 + value) * 32
                    Buffer.BlockCopy(BitConverter.GetBytes(newValue), 0, playerData, Nasal_Bridge_Width_Lenght_Offset, 2)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' A signed 4-bit field in bits 1 to 4 of a single byte. Unlike the word-based fields, it never
    ''' touches the byte after its offset.
    ''' </summary>
    Public Property Nasal_Bridge_Width_Width As Integer
        '4 Bits 
        Get
            Dim parteA As Integer = playerData(Nasal_Bridge_Width_Width_Offset) Mod 128
            Dim parteZ As Integer = parteA Mod 64
            Dim parteY As Integer = parteZ Mod 32
            ' Mod 32 \ 2 takes bits 1 to 4. Mouth_Position, Mouth_Upper_Lip_Thickness and
            ' Jaw_Width use the same layout.
            Dim parteB As Integer = parteY \ 2

            ' Example: byte 19 stays 19 after the Mod chain, and 19 \ 2 = 9, which is returned as
            ' -7.
            Select Case parteB
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    Return parteB
                Case Else
                    If parteB >= 9 AndAlso parteB <= Byte.MaxValue Then
                        Return parteB - 16
                    End If
            End Select
        End Get
        Set(ByVal value As Integer)
            Dim parteA As Integer = playerData(Nasal_Bridge_Width_Width_Offset) Mod 128
            Dim parteZ As Integer = parteA Mod 64
            Dim parteY As Integer = parteZ Mod 32
            Dim parteB As Integer = parteY \ 2

            Select Case value
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    ' Bit 0 and bits 5 to 7 are kept because only the field's weight of 2 per step
                    ' is replaced. Example: byte 255 holds raw 15 (-1), and setting 0 gives 255 -
                    ' 30 = 225.
                    playerData(Nasal_Bridge_Width_Width_Offset) = CByte(playerData(Nasal_Bridge_Width_Width_Offset) - parteB * 2 + value * 2)
                Case -7 To -1
                    ' Example: byte 1 set to -3 gives 1 + 13 * 2 = 27. It reads back as 27 \ 2 =
                    ' 13, that is -3, and bit 0 stays set.
                    playerData(Nasal_Bridge_Width_Width_Offset) = CByte(playerData(Nasal_Bridge_Width_Width_Offset) - parteB * 2 + (16 + value) * 2)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' A signed 4-bit field in the low nibble of one byte. The setter's weight of 1 means the
    ''' encoded value is added to the byte directly.
    ''' </summary>
    Public Property Nasal_Bridge As Integer
        '4 Bits (FIRST HALF)
        Get
            ' Mod 16 is the low nibble, bits 0 to 3, which gives a bit weight of 1.
            ' Nostril_Shape_Thickness, Mouth_Lower_Lip_Shape and Jaw_Depth use the same layout.
            Dim parteA As Integer = playerData(Nasal_Bridge_Offset) Mod 16
            ' Example: byte 250 gives 250 Mod 16 = 10, which is returned as -6.
            Select Case parteA
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    Return parteA
                Case Else
                    If parteA >= 9 AndAlso parteA <= Byte.MaxValue Then
                        Return parteA - 16
                    End If
            End Select
        End Get
        Set(ByVal value As Integer)
            Dim parteA As Integer = playerData(Nasal_Bridge_Offset) Mod 16
            Select Case value
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    ' The high nibble survives. Example: byte 53 (low 5) set to -7 becomes 53 - 5
                    ' + 9 = 57.
                    playerData(Nasal_Bridge_Offset) = CByte(playerData(Nasal_Bridge_Offset) - parteA * 1 + value * 1)
                Case -7 To -1
                    ' Negatives add 16 + value, so -1 adds 15. Byte 48 becomes 63, and its high
                    ' nibble stays 3.
                    playerData(Nasal_Bridge_Offset) = CByte(playerData(Nasal_Bridge_Offset) - parteA * 1 + (16 + value) * 1)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' The same signed encoding with a step of 4 per raw unit. The byte's other four bits pass
    ''' through both the getter and the setter untouched.
    ''' </summary>
    Public Property Nose_Angle As Integer
        '4 bits (FIRST HALF)
        Get
            Dim parteA As Integer = playerData(Nose_Angle_Offset) Mod 128
            Dim parteZ As Integer = parteA Mod 64
            ' Mod 64 \ 4 takes bits 2 to 5. Mouth_Depth_Lip_Protusion uses the same layout.
            Dim parteB As Integer = parteZ \ 4
            ' Example: byte 255 gives 63 after Mod 64, and 63 \ 4 = 15, which is returned as -1.
            Select Case parteB
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    Return parteB
                Case Else
                    If parteB >= 9 AndAlso parteB <= Byte.MaxValue Then
                        Return parteB - 16
                    End If
            End Select
        End Get
        Set(ByVal value As Integer)
            Dim parteA As Integer = playerData(Nose_Angle_Offset) Mod 128
            Dim parteZ As Integer = parteA Mod 64
            Dim parteB As Integer = parteZ \ 4
            Select Case value
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    ' Bits 0 to 1 and 6 to 7 are kept. Example: byte 7 (raw 1, low bits 3) set to
                    ' 5 becomes 7 - 4 + 20 = 23.
                    playerData(Nose_Angle_Offset) = CByte(playerData(Nose_Angle_Offset) - parteB * 4 + value * 4)
                Case -7 To -1
                    ' Example: byte 255 (raw 15) set to -5 gives 255 - 60 + 44 = 239. Then 239 Mod
                    ' 64 = 47 and 47 \ 4 = 11, which reads as -5.
                    playerData(Nose_Angle_Offset) = CByte(playerData(Nose_Angle_Offset) - parteB * 4 + (16 + value) * 4)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' A high-nibble signed field that uses the same getter and setter steps as Nose_Depth_Size1 at
    ''' its own offset.
    ''' </summary>
    Public Property Nostril_Shape_Angle As Integer
        '4 bits (FIRST HALF)
        Get
            Dim parteB As Integer = playerData(Nostril_Shape_Angle_Offset) \ 16
            Select Case parteB
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    Return parteB
                Case Else
                    If parteB >= 9 AndAlso parteB <= Byte.MaxValue Then
                        Return parteB - 16
                    End If
            End Select
        End Get
        Set(ByVal value As Integer)
            ' Example: byte 15 (high 0, low 15) set to 7 becomes 15 + 112 = 127. The largest
            ' positive value leaves bit 7 clear.
            Dim parteB As Integer = playerData(Nostril_Shape_Angle_Offset) \ 16
            Select Case value
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    playerData(Nostril_Shape_Angle_Offset) = CByte(playerData(Nostril_Shape_Angle_Offset) - parteB * 16 + value * 16)
                Case -7 To -1
                    ' The highest nibble written is 15, so even with a low nibble of 15 the byte
                    ' tops out at 255 and CByte does not overflow.
                    playerData(Nostril_Shape_Angle_Offset) = CByte(playerData(Nostril_Shape_Angle_Offset) - parteB * 16 + (16 + value) * 16)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' A low-nibble signed field with the same weight-of-1 arithmetic as Nasal_Bridge.
    ''' </summary>
    Public Property Nostril_Shape_Thickness As Integer
        '4 bits (FIRST HALF)
        Get
            Dim parteA As Integer = playerData(Nostril_Shape_Thickness_Offset) Mod 16
            ' Example: byte 31 gives 31 Mod 16 = 15, which is returned as -1.
            Select Case parteA
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    Return parteA
                Case Else
                    If parteA >= 9 AndAlso parteA <= Byte.MaxValue Then
                        Return parteA - 16
                    End If
            End Select
        End Get
        Set(ByVal value As Integer)
            Dim parteA As Integer = playerData(Nostril_Shape_Thickness_Offset) Mod 16
            Select Case value
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    playerData(Nostril_Shape_Thickness_Offset) = CByte(playerData(Nostril_Shape_Thickness_Offset) - parteA * 1 + value * 1)
                Case -7 To -1
                    ' Example: byte 240 set to -2 gives 240 + 14 = 254, and the high nibble stays
                    ' 15.
                    playerData(Nostril_Shape_Thickness_Offset) = CByte(playerData(Nostril_Shape_Thickness_Offset) - parteA * 1 + (16 + value) * 1)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' A signed field in bits 5 to 8 of the word at its offset, with the same layout and arithmetic
    ''' as Nasal_Bridge_Width_Lenght.
    ''' </summary>
    Public Property Nostril_Size As Integer
        'four bits (second half)
        Get
            ' Example: on a little-endian machine, bytes 32 and 1 form word 288. This gives raw 9,
            ' which reads as -7.
            Dim parteA As Integer = BitConverter.ToUInt16(playerData, Nostril_Size_Offset) Mod 32768
            Dim parteZ As Integer = parteA Mod 16384
            Dim parteY As Integer = parteZ Mod 8192
            Dim parteX As Integer = parteY Mod 4096
            Dim parteW As Integer = parteX Mod 2048
            Dim parteV As Integer = parteW Mod 1024
            Dim parteU As Integer = parteV Mod 512
            Dim parteB As Integer = parteU \ 32

            Select Case parteB
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    Return parteB
                Case Else
                    If parteB >= 9 AndAlso parteB <= Byte.MaxValue Then
                        Return parteB - 16
                    End If
            End Select
        End Get
        Set(ByVal value As Integer)
            Dim parteA As Integer = BitConverter.ToUInt16(playerData, Nostril_Size_Offset) Mod 32768
            Dim parteZ As Integer = parteA Mod 16384
            Dim parteY As Integer = parteZ Mod 8192
            Dim parteX As Integer = parteY Mod 4096
            Dim parteW As Integer = parteX Mod 2048
            Dim parteV As Integer = parteW Mod 1024
            Dim parteU As Integer = parteV Mod 512
            Dim parteB As Integer = parteU \ 32

            ' The word is read again as data because parteU has lost bits 9 to 15, and those bits
            ' must be written back.
            Dim data As Integer = BitConverter.ToUInt16(playerData, Nostril_Size_Offset)
            Dim newValue As Integer
            Select Case value
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    newValue = data - parteB * 32 + value * 32
                    ' Example: word 512 (raw 0) set to 5 gives 512 + 160 = 672. Bit 9 stays set,
                    ' and 672 Mod 512 \ 32 = 5.
                    Buffer.BlockCopy(BitConverter.GetBytes(newValue), 0, playerData, Nostril_Size_Offset, 2)
                Case -7 To -1
                    newValue = data - parteB * 32 + (16 + value) * 32
                    Buffer.BlockCopy(BitConverter.GetBytes(newValue), 0, playerData, Nostril_Size_Offset, 2)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' An unsigned 3-bit field shown as 1 to 8. Unlike the neighbouring face properties, it has no
    ''' negative decoding and no Select Case in either accessor.
    ''' </summary>
    Public Property Mouth_Type As Integer
        Get
            Dim parteA As Integer = playerData(Mouth_Type_Offset) Mod 128
            Dim parteZ As Integer = parteA Mod 64
            Dim parteY As Integer = parteZ Mod 32
            Dim parteX As Integer = parteY Mod 16
            ' Mod 16 \ 2 takes bits 1 to 3. This is a 3-bit unsigned field, and raw 0 to 7 is
            ' shown as type 1 to 8.
            Dim parteB As Integer = parteX \ 2

            ' The + 1 means raw 0 reads as type 1, so this getter returns 1 to 8 and never 0.
            ' Example: byte 37 gives 37 Mod 16 = 5 and 5 \ 2 = 2, so type 3.
            Return parteB + 1
        End Get
        Set(ByVal value As Integer)
            Dim parteA As Integer = playerData(Mouth_Type_Offset) Mod 128
            Dim parteZ As Integer = parteA Mod 64
            Dim parteY As Integer = parteZ Mod 32
            Dim parteX As Integer = parteY Mod 16
            ' Example: byte 37 (type 3) set to 8 gives 37 - 4 + 14 = 47, and 47 Mod 16 \ 2 = 7
            ' reads back as type 8. Bit 0 and bits 4 to 7 stay as they were.
            Dim parteB As Integer = parteX \ 2


            ' The value is not range-checked. Only 1 to 8 stays inside bits 1 to 3. Other values
            ' change neighbouring bits, or they make CByte throw an OverflowException when the
            ' result leaves 0 to 255.
            playerData(Mouth_Type_Offset) = CByte(playerData(Mouth_Type_Offset) - parteB * 2 + (value - 1) * 2)
        End Set
    End Property

    ''' <summary>
    ''' A high-nibble signed field, decoded and encoded as in Nose_Depth_Size1.
    ''' </summary>
    Public Property Mouth_Width As Integer
        '4 bits (FIRST HALF)
        Get
            Dim parteB As Integer = playerData(Mouth_Width_Offset) \ 16
            Select Case parteB
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    Return parteB
                Case Else
                    If parteB >= 9 AndAlso parteB <= Byte.MaxValue Then
                        Return parteB - 16
                    End If
            End Select
        End Get
        Set(ByVal value As Integer)
            Dim parteB As Integer = playerData(Mouth_Width_Offset) \ 16
            Select Case value
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    ' Example: byte 200 (high 12, low 8) set to 4 becomes 200 - 192 + 64 = 72.
                    playerData(Mouth_Width_Offset) = CByte(playerData(Mouth_Width_Offset) - parteB * 16 + value * 16)
                Case -7 To -1
                    playerData(Mouth_Width_Offset) = CByte(playerData(Mouth_Width_Offset) - parteB * 16 + (16 + value) * 16)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' A signed field in bits 1 to 4 of one byte, with the same layout as Nasal_Bridge_Width_Width.
    ''' </summary>
    Public Property Mouth_Position As Integer
        '4 bits (FIRST HALF)
        Get
            Dim parteA As Integer = playerData(Mouth_Position_Offset) Mod 128
            Dim parteZ As Integer = parteA Mod 64
            Dim parteY As Integer = parteZ Mod 32
            Dim parteB As Integer = parteY \ 2

            ' Example: byte 6 gives 6 \ 2 = 3, which is returned unchanged.
            Select Case parteB
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    Return parteB
                Case Else
                    If parteB >= 9 AndAlso parteB <= Byte.MaxValue Then
                        Return parteB - 16
                    End If
            End Select
        End Get
        Set(ByVal value As Integer)
            Dim parteA As Integer = playerData(Mouth_Position_Offset) Mod 128
            Dim parteZ As Integer = parteA Mod 64
            Dim parteY As Integer = parteZ Mod 32
            Dim parteB As Integer = parteY \ 2

            Select Case value
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    playerData(Mouth_Position_Offset) = CByte(playerData(Mouth_Position_Offset) - parteB * 2 + value * 2)
                Case -7 To -1
                    ' Example: byte 6 (raw 3) set to -7 gives 6 - 6 + 18 = 18, and 18 \ 2 = 9
                    ' reads back as -7.
                    playerData(Mouth_Position_Offset) = CByte(playerData(Mouth_Position_Offset) - parteB * 2 + (16 + value) * 2)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' A signed field in bits 2 to 5 of one byte, with the step of 4 used by Nose_Angle.
    ''' </summary>
    Public Property Mouth_Depth_Lip_Protusion As Integer
        '4 bits (FIRST HALF)
        Get
            Dim parteA As Integer = playerData(Mouth_Depth_Lip_Protusion_Offset) Mod 128
            Dim parteZ As Integer = parteA Mod 64
            Dim parteB As Integer = parteZ \ 4

            ' Example: byte 200 gives 72 after Mod 128, then 8 after Mod 64, and 8 \ 4 = 2.
            Select Case parteB
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    Return parteB
                Case Else
                    If parteB >= 9 AndAlso parteB <= Byte.MaxValue Then
                        Return parteB - 16
                    End If
            End Select
        End Get
        Set(ByVal value As Integer)
            Dim parteA As Integer = playerData(Mouth_Depth_Lip_Protusion_Offset) Mod 128
            Dim parteZ As Integer = parteA Mod 64
            Dim parteB As Integer = parteZ \ 4

            Select Case value
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    playerData(Mouth_Depth_Lip_Protusion_Offset) = CByte(playerData(Mouth_Depth_Lip_Protusion_Offset) - parteB * 4 + value * 4)
                Case -7 To -1
                    ' Example: byte 200 (raw 2) set to -1 gives 200 - 8 + 60 = 252. This reads
                    ' back as 252 Mod 64 = 60 and 60 \ 4 = 15, that is -1.
                    playerData(Mouth_Depth_Lip_Protusion_Offset) = CByte(playerData(Mouth_Depth_Lip_Protusion_Offset) - parteB * 4 + (16 + value) * 4)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' A signed field in bits 5 to 8 of a two-byte word. The setter reads and writes both bytes
    ''' that start at the offset.
    ''' </summary>
    Public Property Mouth_Depth As Integer
        Get
            Dim parteA As Integer = BitConverter.ToUInt16(playerData, Mouth_Depth_Offset) Mod 32768
            Dim parteZ As Integer = parteA Mod 16384
            Dim parteY As Integer = parteZ Mod 8192
            Dim parteX As Integer = parteY Mod 4096
            Dim parteW As Integer = parteX Mod 2048
            Dim parteV As Integer = parteW Mod 1024
            Dim parteU As Integer = parteV Mod 512
            Dim parteB As Integer = parteU \ 32

            Select Case parteB
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    Return parteB
                Case Else
                    If parteB >= 9 AndAlso parteB <= Byte.MaxValue Then
                        Return parteB - 16
                    End If
            End Select
        End Get
        Set(ByVal value As Integer)
            Dim parteA As Integer = BitConverter.ToUInt16(playerData, Mouth_Depth_Offset) Mod 32768
            Dim parteZ As Integer = parteA Mod 16384
            Dim parteY As Integer = parteZ Mod 8192
            Dim parteX As Integer = parteY Mod 4096
            Dim parteW As Integer = parteX Mod 2048
            Dim parteV As Integer = parteW Mod 1024
            Dim parteU As Integer = parteV Mod 512
            Dim parteB As Integer = parteU \ 32

            ' Example: word 1000 reduces to 488, which is raw 15. Setting 0 gives 1000 - 480 =
            ' 520, which keeps bit 3 and bit 9 as they were.
            Dim data As Integer = BitConverter.ToUInt16(playerData, Mouth_Depth_Offset)
            Dim newValue As Integer
            Select Case value
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    newValue = data - parteB * 32 + value * 32
                    Buffer.BlockCopy(BitConverter.GetBytes(newValue), 0, playerData, Mouth_Depth_Offset, 2)
                Case -7 To -1
                    newValue = data - parteB * 32 + (16 + value) * 32
                    Buffer.BlockCopy(BitConverter.GetBytes(newValue), 0, playerData, Mouth_Depth_Offset, 2)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' A signed field in bits 1 to 4 of one byte, as in Mouth_Position.
    ''' </summary>
    Public Property Mouth_Upper_Lip_Thickness As Integer
        '4 bits 
        Get
            Dim parteA As Integer = playerData(Mouth_Upper_Lip_Thickness_Offset) Mod 128
            Dim parteZ As Integer = parteA Mod 64
            Dim parteY As Integer = parteZ Mod 32
            Dim parteB As Integer = parteY \ 2

            ' Example: byte 129 is 1 after the Mod chain and 0 after \ 2, so bits 0 and 7 alone
            ' read as 0.
            Select Case parteB
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    Return parteB
                Case Else
                    If parteB >= 9 AndAlso parteB <= Byte.MaxValue Then
                        Return parteB - 16
                    End If
            End Select
        End Get
        Set(ByVal value As Integer)
            Dim parteA As Integer = playerData(Mouth_Upper_Lip_Thickness_Offset) Mod 128
            Dim parteZ As Integer = parteA Mod 64
            Dim parteY As Integer = parteZ Mod 32
            Dim parteB As Integer = parteY \ 2

            Select Case value
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    playerData(Mouth_Upper_Lip_Thickness_Offset) = CByte(playerData(Mouth_Upper_Lip_Thickness_Offset) - parteB * 2 + value * 2)
                Case -7 To -1
                    ' Example: byte 129 set to -7 gives 129 + 18 = 147, and bits 0 and 7 stay set.
                    ' Then 147 Mod 32 = 19 and 19 \ 2 = 9, which reads as -7.
                    playerData(Mouth_Upper_Lip_Thickness_Offset) = CByte(playerData(Mouth_Upper_Lip_Thickness_Offset) - parteB * 2 + (16 + value) * 2)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' A signed field in bits 3 to 6 of one byte. It is the only face field in this class part with
    ''' a step of 8.
    ''' </summary>
    Public Property Mouth_Upper_Lip_Shape As Integer
        '4 bits 
        Get
            Dim parteA As Integer = playerData(Mouth_Upper_Lip_Shape_Offset) Mod 128
            ' Mod 128 \ 8 takes bits 3 to 6, so bits 0 to 2 and bit 7 belong to other data.
            Dim parteB As Integer = parteA \ 8
            ' Example: byte 255 gives 127 after Mod 128, and 127 \ 8 = 15, which is returned as
            ' -1.
            Select Case parteB
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    Return parteB
                Case Else
                    If parteB >= 9 AndAlso parteB <= Byte.MaxValue Then
                        Return parteB - 16
                    End If
            End Select
        End Get
        Set(ByVal value As Integer)
            Dim parteA As Integer = playerData(Mouth_Upper_Lip_Shape_Offset) Mod 128
            Dim parteB As Integer = parteA \ 8
            Select Case value
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    ' Example: byte 130 (bit 7 set, raw 0, low bits 2) set to -1 becomes 130 + 15
                    ' * 8 = 250.
                    playerData(Mouth_Upper_Lip_Shape_Offset) = CByte(playerData(Mouth_Upper_Lip_Shape_Offset) - parteB * 8 + value * 8)
                Case -7 To -1
                    ' The largest raw value, 15, adds 120. With bits 0 to 2 and bit 7 all set the
                    ' byte reaches exactly 255, so CByte still succeeds.
                    playerData(Mouth_Upper_Lip_Shape_Offset) = CByte(playerData(Mouth_Upper_Lip_Shape_Offset) - parteB * 8 + (16 + value) * 8)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' A signed field in bits 6 to 9 of a two-byte word, with the same layout as Nose_Depth_Size2.
    ''' </summary>
    Public Property Mouth_Lower_Lip_Thickness As Integer
        Get
            ' Example: on a little-endian machine, bytes 192 and 1 form word 448, and 448 \ 64 =
            ' 7.
            Dim parteA As Integer = BitConverter.ToUInt16(playerData, Mouth_Lower_Lip_Thickness_Offset) Mod 32768
            Dim parteZ As Integer = parteA Mod 16384
            Dim parteY As Integer = parteZ Mod 8192
            Dim parteX As Integer = parteY Mod 4096
            Dim parteW As Integer = parteX Mod 2048
            Dim parteV As Integer = parteW Mod 1024
            Dim parteB As Integer = parteV \ 64

            Select Case parteB
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    Return parteB
                Case Else
                    If parteB >= 9 AndAlso parteB <= Byte.MaxValue Then
                        Return parteB - 16
                    End If
            End Select
        End Get
        Set(ByVal value As Integer)
            Dim parteA As Integer = BitConverter.ToUInt16(playerData, Mouth_Lower_Lip_Thickness_Offset) Mod 32768
            Dim parteZ As Integer = parteA Mod 16384
            Dim parteY As Integer = parteZ Mod 8192
            Dim parteX As Integer = parteY Mod 4096
            Dim parteW As Integer = parteX Mod 2048
            Dim parteV As Integer = parteW Mod 1024
            Dim parteB As Integer = parteV \ 64

            ' Example: word 64 (raw 1) set to 7 gives 64 - 64 + 448 = 448, which changes bits 6 to
            ' 8 only.
            Dim data As Integer = BitConverter.ToUInt16(playerData, Mouth_Lower_Lip_Thickness_Offset)
            Dim newValue As Integer
            Select Case value
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    newValue = data - parteB * 64 + value * 64
                    Buffer.BlockCopy(BitConverter.GetBytes(newValue), 0, playerData, Mouth_Lower_Lip_Thickness_Offset, 2)
                Case -7 To -1
                    newValue = data - parteB * 64 + (16 + value) * 64
                    Buffer.BlockCopy(BitConverter.GetBytes(newValue), 0, playerData, Mouth_Lower_Lip_Thickness_Offset, 2)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' A low-nibble signed field with the weight-of-1 arithmetic of Nasal_Bridge.
    ''' </summary>
    Public Property Mouth_Lower_Lip_Shape As Integer
        '4 bits
        Get
            Dim parteA As Integer = playerData(Mouth_Lower_Lip_Shape_Offset) Mod 16
            Select Case parteA
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    Return parteA
                Case Else
                    If parteA >= 9 AndAlso parteA <= Byte.MaxValue Then
                        Return parteA - 16
                    End If
            End Select
        End Get
        Set(ByVal value As Integer)
            Dim parteA As Integer = playerData(Mouth_Lower_Lip_Shape_Offset) Mod 16
            Select Case value
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    ' Example: byte 17 (low 1) set to 7 gives 17 - 1 + 7 = 23, and the high nibble
                    ' stays 1.
                    playerData(Mouth_Lower_Lip_Shape_Offset) = CByte(playerData(Mouth_Lower_Lip_Shape_Offset) - parteA * 1 + value * 1)
                Case -7 To -1
                    playerData(Mouth_Lower_Lip_Shape_Offset) = CByte(playerData(Mouth_Lower_Lip_Shape_Offset) - parteA * 1 + (16 + value) * 1)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' A word-based signed field whose setter copies two bytes back. Like the other word fields, it
    ''' needs the offset and the byte after it to exist.
    ''' </summary>
    Public Property Mouth_Shape As Integer
        Get
            Dim parteA As Integer = BitConverter.ToUInt16(playerData, Mouth_Shape_Offset) Mod 32768
            Dim parteZ As Integer = parteA Mod 16384
            Dim parteY As Integer = parteZ Mod 8192
            Dim parteX As Integer = parteY Mod 4096
            Dim parteW As Integer = parteX Mod 2048
            Dim parteV As Integer = parteW Mod 1024
            ' Same bits 6 to 9 layout as Nose_Depth_Size2 and Mouth_Lower_Lip_Thickness.
            Dim parteB As Integer = parteV \ 64

            Select Case parteB
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    Return parteB
                Case Else
                    If parteB >= 9 AndAlso parteB <= Byte.MaxValue Then
                        Return parteB - 16
                    End If
            End Select
        End Get
        Set(ByVal value As Integer)
            Dim parteA As Integer = BitConverter.ToUInt16(playerData, Mouth_Shape_Offset) Mod 32768
            Dim parteZ As Integer = parteA Mod 16384
            Dim parteY As Integer = parteZ Mod 8192
            Dim parteX As Integer = parteY Mod 4096
            Dim parteW As Integer = parteX Mod 2048
            Dim parteV As Integer = parteW Mod 1024
            Dim parteB As Integer = parteV \ 64

            Dim data As Integer = BitConverter.ToUInt16(playerData, Mouth_Shape_Offset)
            Dim newValue As Integer
            Select Case value
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    newValue = data - parteB * 64 + value * 64
                    Buffer.BlockCopy(BitConverter.GetBytes(newValue), 0, playerData, Mouth_Shape_Offset, 2)
                Case -7 To -1
                    ' Example: word 960 (raw 15) set to -2 gives 960 - 960 + 14 * 64 = 896, which
                    ' reads back as 14, that is -2.
                    newValue = data - parteB * 64 + (16 + value) * 64
                    Buffer.BlockCopy(BitConverter.GetBytes(newValue), 0, playerData, Mouth_Shape_Offset, 2)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' A high-nibble signed field. Its setter names the old nibble parteA, but the arithmetic
    ''' matches Nose_Depth_Size1.
    ''' </summary>
    Public Property Jaw_Lenght As Integer
        '4 bits
        Get
            Dim parteB As Integer = playerData(Jaw_Lenght_Offset) \ 16

            Select Case parteB
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    Return parteB
                Case Else
                    If parteB >= 9 AndAlso parteB <= Byte.MaxValue Then
                        Return parteB - 16
                    End If
            End Select
        End Get
        Set(ByVal value As Integer)
            ' The old high nibble is read before the write so it can be subtracted out.
            Dim parteA As Integer = playerData(Jaw_Lenght_Offset) \ 16

            Select Case value
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    playerData(Jaw_Lenght_Offset) = CByte(playerData(Jaw_Lenght_Offset) - parteA * 16 + value * 16)
                Case -7 To -1
                    ' Example: byte 0 set to -1 gives 0 + 15 * 16 = 240, which reads back as raw
                    ' 15, that is -1.
                    playerData(Jaw_Lenght_Offset) = CByte(playerData(Jaw_Lenght_Offset) - parteA * 16 + (16 + value) * 16)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' A signed field in bits 1 to 4 of one byte, as in Nasal_Bridge_Width_Width.
    ''' </summary>
    Public Property Jaw_Width As Integer
        '4 bits
        Get
            Dim parteA As Integer = playerData(Jaw_Width_Offset) Mod 128
            Dim parteZ As Integer = parteA Mod 64
            Dim parteY As Integer = parteZ Mod 32
            Dim parteB As Integer = parteY \ 2
            Select Case parteB
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    Return parteB
                Case Else
                    If parteB >= 9 AndAlso parteB <= Byte.MaxValue Then
                        Return parteB - 16
                    End If
            End Select

        End Get
        Set(ByVal value As Integer)
            Dim parteA As Integer = playerData(Jaw_Width_Offset) Mod 128
            Dim parteZ As Integer = parteA Mod 64
            Dim parteY As Integer = parteZ Mod 32
            Dim parteB As Integer = parteY \ 2
            Select Case value
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    playerData(Jaw_Width_Offset) = CByte(playerData(Jaw_Width_Offset) - parteB * 2 + value * 2)
                Case -7 To -1
                    ' Example: byte 255 (raw 15) set to -7 gives 255 - 30 + 18 = 243. Then 243 Mod
                    ' 32 = 19 and 19 \ 2 = 9, which reads as -7.
                    playerData(Jaw_Width_Offset) = CByte(playerData(Jaw_Width_Offset) - parteB * 2 + (16 + value) * 2)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' A low-nibble signed field, handled like Nasal_Bridge.
    ''' </summary>
    Public Property Jaw_Depth As Integer
        Get
            Dim parteA As Integer = playerData(Jaw_Depth_Offset) Mod 16
            Select Case parteA
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    Return parteA
                Case Else
                    If parteA >= 9 AndAlso parteA <= Byte.MaxValue Then
                        Return parteA - 16
                    End If
            End Select
        End Get
        Set(ByVal value As Integer)
            Dim parteA As Integer = playerData(Jaw_Depth_Offset) Mod 16
            Select Case value
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    ' Example: byte 95 (low 15) set to 3 gives 95 - 15 + 3 = 83, and the high
                    ' nibble stays 5.
                    playerData(Jaw_Depth_Offset) = CByte(playerData(Jaw_Depth_Offset) - parteA * 1 + value * 1)
                Case -7 To -1
                    playerData(Jaw_Depth_Offset) = CByte(playerData(Jaw_Depth_Offset) - parteA * 1 + (16 + value) * 1)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Returns 0 for no beard, and otherwise a type recovered from the low seven bits. The setter
    ''' reads the Beard_Darkness property before it writes, so the current darkness is carried into
    ''' the new encoding.
    ''' </summary>
    Public Property Beard_Type As Integer
        Get
            ' Beard type is packed with beard darkness in the low seven bits of this byte as type
            ' * 4 - (darkness - 1), so darkness 1 to 4 leaves 0, 3, 2 or 1 in the low two bits.
            ' Bit 7 is masked off here and is never changed by this property. Example: type 3 with
            ' darkness 2 is stored as 12 - 1 = 11.
            Dim beardByte As Integer = playerData(Beard_Type_Offset) Mod 128
            ' Example: raw 1 gives parte1 0 and parte2 1, so the getter returns type 1. Raw 4
            ' gives parte1 1 and parte2 0, so it also returns type 1.
            Dim parte1 As Integer = beardByte \ 4
            Dim parte2 As Integer = beardByte Mod 4
            ' Raw 0 means no beard. For any other value, a nonzero remainder means the darkness
            ' subtraction pulled the value below a multiple of 4, so the type is rounded back up.
            ' Example: 11 \ 4 = 2 and 11 Mod 4 = 3, which gives type 3.
            Select Case beardByte
                Case 0
                    Return 0
                Case Else
                    Select Case parte2
                        Case 0
                            Return parte1
                        Case Else
                            Return parte1 + 1
                    End Select
            End Select

        End Get
        Set(ByVal value As Integer)
            Dim beardByte As Integer = playerData(Beard_Type_Offset) Mod 128
            ' parte1 and parte2 are only used by the getter's decoding; the setter works from
            ' beardByte and the current darkness.
            Dim parte1 As Integer = beardByte \ 4
            Dim parte2 As Integer = beardByte Mod 4
            Select Case value
                Case 0
                    ' Subtracting the masked seven bits clears type and darkness bits together and
                    ' leaves bit 7 as it was.
                    playerData(Beard_Type_Offset) = CByte(playerData(Beard_Type_Offset) - beardByte)
                Case Else
                    ' The current darkness decides how far below type * 4 the new value is
                    ' written. With no beard, darkness reads 0 and the type is written with
                    ' darkness 1.
                    Select Case Beard_Darkness
                        ' For darkness 0 or 1, nothing is subtracted from type * 4, so the low two
                        ' bits end up zero. Example: byte 128 set to type 2 gives 128 + 8 = 136,
                        ' which this getter reads back as type 2.
                        Case 0, 1
                            playerData(Beard_Type_Offset) = CByte(playerData(Beard_Type_Offset) - beardByte + value * 4)
                        Case 2, 3, 4
                            ' Example: type 3 with darkness 4 writes 12 - 3 = 9 into the low bits.
                            ' Type must stay between 1 and 31. A larger type * 4 reaches bit 7, or
                            ' it makes CByte throw an OverflowException once the sum passes 255.
                            playerData(Beard_Type_Offset) = CByte(playerData(Beard_Type_Offset) - beardByte + ((value * 4) - (Beard_Darkness - 1)))
                    End Select
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Darkness 0 to 4 is taken from the low two bits of the masked seven bits. For values 1 to 4,
    ''' the setter moves the byte only within one group of four, so the value divided by 4 and
    ''' rounded up does not change.
    ''' </summary>
    Public Property Beard_Darkness As Integer
        Get
            Dim parteA As Integer = playerData(Beard_Darkness_Offset) Mod 128
            Dim parteZ As Integer = parteA \ 4
            Dim parteB As Integer = parteA Mod 4
            ' Raw 0 reads as darkness 0. Otherwise a remainder of 0 maps to darkness 1, and
            ' remainders 3, 2 and 1 map to darkness 2, 3 and 4. Example: 11 Mod 4 = 3 gives 5 - 3
            ' = 2.
            Select Case parteA
                ' Example: raw 8 has remainder 0 and reads as darkness 1. Raw 7 has remainder 3
                ' and reads as darkness 2.
                Case 0
                    Return 0
                Case Else
                    Select Case parteB
                        Case 0
                            Return 1 + parteB
                        Case Else
                            Return 5 - parteB
                    End Select
            End Select
        End Get
        Set(ByVal value As Integer)
            Dim parteA As Integer = playerData(Beard_Darkness_Offset) Mod 128
            Dim parteZ As Integer = parteA \ 4
            Dim parteB As Integer = parteA Mod 4
            Select Case value
                ' Value 0 rounds the seven bits down to a multiple of 4. Darkness reads 0
                ' afterwards only when the result is 0, as with raw 3. Example: 11 becomes 8,
                ' which still reads as darkness 1.
                Case 0
                    ' Value 0 clears only the low two bits; the bits above them are kept.
                    playerData(Beard_Darkness_Offset) = CByte(playerData(Beard_Darkness_Offset) - parteB * 1 + value * 1)
                Case Else
                    Select Case parteB
                        ' When all seven bits are zero and the value is 1, neither branch of the
                        ' If writes, so the byte stays at no beard.
                        Case 0
                            ' A byte that holds an exact multiple of 4 reads as darkness 1, so
                            ' darkness d is applied by subtracting d - 1. Example: 12 set to 3
                            ' gives 10, which reads back as 5 - 2 = 3.
                            If parteZ > 0 Then
                                playerData(Beard_Darkness_Offset) = CByte(playerData(Beard_Darkness_Offset) - parteB * 1 - (value - 1) * 1)
                            ElseIf value > 1 Then
                                ' With no beard, 5 - value is type 1 with this darkness.
                                playerData(Beard_Darkness_Offset) = CByte(playerData(Beard_Darkness_Offset) - parteB * 1 + (5 - value) * 1)
                            End If
                        Case Else
                            ' The low two bits are removed first, dropping to the multiple of 4
                            ' below, and then 5 - value is added. Example: 11 set to 1 gives 8 + 4
                            ' = 12, which reads as darkness 1 and still rounds up to 3.
                            playerData(Beard_Darkness_Offset) = CByte(playerData(Beard_Darkness_Offset) - parteB * 1 + (5 - value) * 1)
                    End Select
            End Select
        End Set
    End Property
#End Region
End Class

' Exposes packed player settings held in the shared byte array playerData as typed properties,
' each reading and writing a bit field at an offset kept elsewhere in the class. Getters isolate a
' field with Mod by a power of two, which keeps the lower bits, and with \ by a power of two,
' which drops them; setters subtract the old field times its scale and add the new value times
' that scale, so neighbouring bits survive while the value fits the field. Some fields span two
' bytes, read with BitConverter.ToUInt16 and written back as the first two bytes of
' BitConverter.GetBytes through Buffer.BlockCopy, both in the machine's byte order. HairMode and
' FaceMode build one label from bits in two bytes, and FaceSlot splits its number between a
' ten-bit field and bit 7 of another byte, with EstPair choosing the split. Most setters read the
' current byte or word before writing it back, so each change depends on what playerData holds at
' that moment.
Partial Public Class Player11
#Region "Skills"
#End Region

#Region "AnimationStyle"
#End Region

#Region "Goal Celebration"
#End Region

#Region "Face and Hair"

#End Region

#Region "Boots and gears"

#End Region

#Region "Attributes"

#End Region

#Region "properties"

#Region "Skills"

    ''' <summary>
    ''' Reads bit 6 (value 64) of the byte at P02_Deep_Cover_Offset: Mod 128 drops bit 7 and \ 64
    ''' leaves bit 6. Example: byte 197 gives 197 Mod 128 = 69, then 69 \ 64 = 1, so True.
    ''' </summary>
    Public Property P02_Deep_Cover() As Boolean
        Get
            Dim firstTwoBits As Integer = playerData(P02_Deep_Cover_Offset) Mod 128
            Dim firstBit As Integer = firstTwoBits \ 64
            If firstBit > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim firstTwoBits As Integer = playerData(P02_Deep_Cover_Offset) Mod 128
            Dim firstBit As Integer = firstTwoBits \ 64

            ' The byte changes only when the stored bit differs from value, so 64 is added only
            ' while bit 6 is clear and never carries into bit 7, and subtracted only while it is
            ' set and never borrows; setting the same value twice leaves the byte as it is.
            If value = True And firstBit < 1 Then
                playerData(P02_Deep_Cover_Offset) += 64
            ElseIf value = False And firstBit > 0 Then
                playerData(P02_Deep_Cover_Offset) -= 64
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 5 (value 32): Mod 128 then Mod 64 keeps bits 0 to 5, and \ 32 isolates bit 5. Example:
    ''' byte 228 gives 100, then 36, then 1, so True.
    ''' </summary>
    Public Property S14_Cruyff_Turn() As Boolean
        Get
            Dim firstFourBits As Integer = playerData(S14_Offset) Mod 128
            Dim firstTwoBits As Integer = firstFourBits Mod 64
            Dim firstBit As Integer = firstTwoBits \ 32
            If firstBit > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim firstFourBits As Integer = playerData(S14_Offset) Mod 128
            Dim firstTwoBits As Integer = firstFourBits Mod 64
            Dim firstBit As Integer = firstTwoBits \ 32
            ' The same guarded add or subtract as the other flags: 32 is added only while bit 5 is
            ' clear and removed only while it is set, so the other seven bits stay put.
            If value = True And firstBit < 1 Then
                playerData(S14_Offset) += 32
            ElseIf value = False And firstBit > 0 Then
                playerData(S14_Offset) -= 32
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 2 (value 4). Only the last Mod 8 matters, since a smaller power-of-two remainder taken
    ''' after a larger one gives the same result as taking it directly; \ 4 then isolates bit 2.
    ''' Example: byte 45 gives 45 Mod 8 = 5, 5 \ 4 = 1, so True.
    ''' </summary>
    Public Property S15_Classical_Roulette() As Boolean
        Get
            Dim firstFiveBits As Integer = playerData(S15_Offset) Mod 64
            Dim firstFourBits As Integer = firstFiveBits Mod 32
            Dim firstThreeBits As Integer = firstFourBits Mod 16
            Dim firstTwoBits As Integer = firstThreeBits Mod 8
            Dim firstBit As Integer = firstTwoBits \ 4

            If firstBit > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim firstFiveBits As Integer = playerData(S15_Offset) Mod 64
            Dim firstFourBits As Integer = firstFiveBits Mod 32
            Dim firstThreeBits As Integer = firstFourBits Mod 16
            Dim firstTwoBits As Integer = firstThreeBits Mod 8
            Dim firstBit As Integer = firstTwoBits \ 4
            If value = True And firstBit < 1 Then
                playerData(S15_Offset) += 4
            ElseIf value = False And firstBit > 0 Then
                playerData(S15_Offset) -= 4
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 3 (value 8): the chain reduces to Mod 16, keeping bits 0 to 3, and \ 8 picks bit 3.
    ''' Example: byte 90 gives 90 Mod 16 = 10, 10 \ 8 = 1, so True; writing False stores 82.
    ''' </summary>
    Public Property S16_One_Footed_Roulette() As Boolean
        Get
            Dim firstFiveBits As Integer = playerData(S16_Offset) Mod 64
            Dim firstFourBits As Integer = firstFiveBits Mod 32
            Dim firstThreeBits As Integer = firstFourBits Mod 16
            Dim firstBit As Integer = firstThreeBits \ 8

            If firstBit > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim firstFiveBits As Integer = playerData(S16_Offset) Mod 64
            Dim firstFourBits As Integer = firstFiveBits Mod 32
            Dim firstThreeBits As Integer = firstFourBits Mod 16
            Dim firstBit As Integer = firstThreeBits \ 8
            If value = True And firstBit < 1 Then
                playerData(S16_Offset) += 8
            ElseIf value = False And firstBit > 0 Then
                playerData(S16_Offset) -= 8
            End If
        End Set
    End Property

    ''' <summary>
    ''' byte \ 64 is nonzero for any byte of 64 or more. The setter adds 64 only below 64 and
    ''' clears both bits 6 and 7 at 64 or more.
    ''' </summary>
    Public Property S17_FlipFlap() As Boolean
        Get
            Dim firstBit As Integer = playerData(S17_Offset) \ 64
            If firstBit > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            ' Example: byte 200 gives 200 \ 64 = 3, so True; writing False subtracts 3 * 64 = 192
            ' and stores 8, while writing True leaves 200 unchanged.
            Dim firstBit As Integer = playerData(S17_Offset) \ 64
            If value = True And firstBit < 1 Then
                playerData(S17_Offset) += 64
            ElseIf value = False And firstBit > 0 Then
                playerData(S17_Offset) -= firstBit * 64
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same layout as S17_FlipFlap on its own offset: byte \ 64 is the top two bits as 0 to 3, and
    ''' any nonzero value reads as True. Example: byte 130 gives 2, so True; writing False subtracts
    ''' 2 * 64 and stores 2.
    ''' </summary>
    Public Property S18_CR7() As Boolean
        Get
            Dim firstBit As Integer = playerData(S18_Offset) \ 64
            If firstBit > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim firstBit As Integer = playerData(S18_Offset) \ 64
            If value = True And firstBit < 1 Then
                playerData(S18_Offset) += 64
            ElseIf value = False And firstBit > 0 Then
                playerData(S18_Offset) -= firstBit * 64
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 0 (value 1), the byte's parity; only the final Mod 2 decides. Example: byte 55 is odd,
    ''' so True, and writing False stores 54.
    ''' </summary>
    Public Property S19_Special_Step_Over() As Boolean
        Get
            Dim firstThreeBits As Integer = playerData(S19_Offset) Mod 8
            Dim firstTwoBits As Integer = firstThreeBits Mod 4
            Dim firstBit As Integer = firstTwoBits Mod 2
            If firstBit > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim firstThreeBits As Integer = playerData(S19_Offset) Mod 8
            Dim firstTwoBits As Integer = firstThreeBits Mod 4
            Dim firstBit As Integer = firstTwoBits Mod 2
            If value = True And firstBit < 1 Then
                playerData(S19_Offset) += 1
            ElseIf value = False And firstBit > 0 Then
                playerData(S19_Offset) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 1 (value 2): the chain reduces to Mod 4, keeping bits 0 and 1, and \ 2 selects bit 1.
    ''' Example: byte 14 gives 14 Mod 4 = 2, 2 \ 2 = 1, so True.
    ''' </summary>
    Public Property S20_Chip_Ball() As Boolean
        Get
            Dim firstThreeBits As Integer = playerData(S20_Offset) Mod 8
            Dim firstTwoBits As Integer = firstThreeBits Mod 4
            Dim secondBit As Integer = firstTwoBits \ 2
            If secondBit > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim firstThreeBits As Integer = playerData(S20_Offset) Mod 8
            Dim firstTwoBits As Integer = firstThreeBits Mod 4
            Dim secondBit As Integer = firstTwoBits \ 2
            If value = True And secondBit < 1 Then
                playerData(S20_Offset) += 2
            ElseIf value = False And secondBit > 0 Then
                playerData(S20_Offset) -= 2
            End If
        End Set
    End Property
#End Region


#Region "AnimationStyle"
    ''' <summary>
    ''' Bits 0 and 1 hold the style minus one, so the property runs from 1 to 4. Example: byte 46
    ''' gives 46 Mod 4 = 2, returned as 3.
    ''' </summary>
    Public Property DribblingStyle() As Integer
        Get
            Dim firstFourBits As Integer = playerData(Dribbling_Style_Offset) Mod 16
            Dim firstTwoBits As Integer = firstFourBits Mod 4
            Return firstTwoBits + 1

        End Get
        Set(ByVal value As Integer)
            Dim firstFourBits As Integer = playerData(Dribbling_Style_Offset) Mod 16
            Dim firstTwoBits As Integer = firstFourBits Mod 4
            ' Subtracting the old field and adding value - 1 replaces only bits 0 and 1; value has
            ' to be 1 to 4 for the sum to stay inside those bits and within CByte's 0 to 255.
            ' Example: byte 46 set to 1 gives 46 - 2 + 0 = 44.
            playerData(Dribbling_Style_Offset) = CByte(playerData(Dribbling_Style_Offset) - firstTwoBits * 1 + (value - 1) * 1)
        End Set
    End Property

    ''' <summary>
    ''' The top three bits (byte \ 32, 0 to 7) hold the style minus one, giving 1 to 8. Example:
    ''' byte 163 gives 163 \ 32 = 5, returned as 6.
    ''' </summary>
    Public Property PenaltyKickStyle() As Integer
        Get
            Dim firstThreeBits As Integer = playerData(Penalty_Kick_Style_Offset) \ 32
            Return firstThreeBits + 1

        End Get
        Set(ByVal value As Integer)
            Dim firstThreeBits As Integer = playerData(Penalty_Kick_Style_Offset) \ 32
            ' Replaces bits 5 to 7 and keeps bits 0 to 4. Example: byte 163 set to 2 gives 163 -
            ' 160 + 32 = 35. Values 1 to 8 keep the result inside a byte; a larger one makes CByte
            ' throw OverflowException.
            playerData(Penalty_Kick_Style_Offset) = CByte(playerData(Penalty_Kick_Style_Offset) - firstThreeBits * 32 + (value - 1) * 32)
        End Set
    End Property

    ''' <summary>
    ''' Bits 2 and 3 (Mod 16, then \ 4) hold the style minus one, range 1 to 4. Example: byte 59
    ''' gives 59 Mod 16 = 11, 11 \ 4 = 2, returned as 3.
    ''' </summary>
    Public Property DropKickStyle() As Integer
        Get
            Dim firstFourBits As Integer = playerData(Drop_Kick_Style_Offset) Mod 16
            Dim firstTwoBits As Integer = firstFourBits \ 4
            Return firstTwoBits + 1

        End Get
        Set(ByVal value As Integer)
            Dim firstFourBits As Integer = playerData(Drop_Kick_Style_Offset) Mod 16
            Dim firstTwoBits As Integer = firstFourBits \ 4
            ' Bits 0, 1 and 4 to 7 are kept and only the scaled field is swapped. Example: byte 59
            ' set to 1 gives 59 - 8 + 0 = 51.
            playerData(Drop_Kick_Style_Offset) = CByte(playerData(Drop_Kick_Style_Offset) - firstTwoBits * 4 + (value - 1) * 4)
        End Set
    End Property

    ''' <summary>
    ''' Bits 1 to 4 (Mod 32, then \ 2) hold the style minus one, so 1 to 16. Example: byte 87 gives
    ''' 87 Mod 32 = 23, 23 \ 2 = 11, returned as 12.
    ''' </summary>
    Public Property FreeKickStyle() As Integer
        Get
            Dim firstFiveBits As Integer = playerData(Free_Kick_Style_Offset) Mod 32
            Dim firstFourBits As Integer = firstFiveBits \ 2
            Return firstFourBits + 1
        End Get
        Set(ByVal value As Integer)
            Dim firstFiveBits As Integer = playerData(Free_Kick_Style_Offset) Mod 32
            Dim firstFourBits As Integer = firstFiveBits \ 2
            ' Bit 0 and bits 5 to 7 survive the write. Example: byte 87 set to 1 gives 87 - 22 + 0
            ' = 65, which reads back as 1.
            playerData(Free_Kick_Style_Offset) = CByte(playerData(Free_Kick_Style_Offset) - firstFourBits * 2 + (value - 1) * 2)
        End Set
    End Property
#End Region

#Region "GoalCelebration"
    ''' <summary>
    ''' The low seven bits hold the celebration number 0 to 127 as stored, without the offset by one
    ''' used by the style properties; bit 7 is left alone. Example: byte 133 returns 5.
    ''' </summary>
    Public Property GoalCelebration1() As Integer
        Get
            Dim firstSevenBits As Integer = playerData(Goal_Celebration1_Offset) Mod 128
            Return firstSevenBits
        End Get
        Set(ByVal value As Integer)
            Dim firstSevenBits As Integer = playerData(Goal_Celebration1_Offset) Mod 128
            ' Replacing the low seven bits keeps bit 7 only while value is 0 to 127. Example: byte
            ' 133 set to 20 gives 133 - 5 + 20 = 148.
            playerData(Goal_Celebration1_Offset) = CByte(playerData(Goal_Celebration1_Offset) - firstSevenBits + value)
        End Set
    End Property

    ''' <summary>
    ''' Same seven-bit field as GoalCelebration1, read from and written to Goal_Celebration2_Offset.
    ''' </summary>
    Public Property GoalCelebration2() As Integer
        Get
            Dim firstSevenBits As Integer = playerData(Goal_Celebration2_Offset) Mod 128
            Return firstSevenBits
        End Get
        Set(ByVal value As Integer)
            Dim firstSevenBits As Integer = playerData(Goal_Celebration2_Offset) Mod 128
            playerData(Goal_Celebration2_Offset) = CByte(playerData(Goal_Celebration2_Offset) - firstSevenBits + value)
        End Set
    End Property
#End Region

#Region "Face and Hair"

    ''' <summary>
    ''' True when n is even, zero included; VB's Mod keeps the dividend's sign, so a negative odd
    ''' number gives -1 rather than 0 and still counts as odd. FaceSlot's setter uses it to choose
    ''' how to split a slot number.
    ''' </summary>
    Function EstPair(ByVal n As Long) As Boolean
        EstPair = ((n Mod 2) = 0)
    End Function

    ''' <summary>
    ''' The hair slot is the low 11 bits of a two-byte word read with BitConverter.ToUInt16; only
    ''' the last Mod 2048 sets the result, giving 0 to 2047. Example: word 10245 gives 10245 - 5 *
    ''' 2048 = 5.
    ''' </summary>
    Public Property HairSlot() As Integer
        Get
            Dim firstSixteenBits As Integer = BitConverter.ToUInt16(playerData, Hair_Slot_Offset) Mod 65536
            Dim firstFifteenBits As Integer = firstSixteenBits Mod 32768
            Dim firstFourteenBits As Integer = firstFifteenBits Mod 16384
            Dim firstThirteenBits As Integer = firstFourteenBits Mod 8192
            Dim firstTwelveBits As Integer = firstThirteenBits Mod 4096
            Dim firstElevenBits As Integer = firstTwelveBits Mod 2048
            Return firstElevenBits
        End Get

        Set(ByVal value As Integer)
            ' The chain ends in Mod 2048, so firstTenBits holds the same low 11 bits that the
            ' getter returns.
            Dim firstSixteenBits As Integer = BitConverter.ToUInt16(playerData, Hair_Slot_Offset)
            Dim firstFifteenBits As Integer = BitConverter.ToUInt16(playerData, Hair_Slot_Offset) Mod 65536
            Dim firstFourteenBits As Integer = firstFifteenBits Mod 32768
            Dim firstThirteenBits As Integer = firstFourteenBits Mod 16384
            Dim firstTwelveBits As Integer = firstThirteenBits Mod 8192
            Dim firstElevenBits As Integer = firstTwelveBits Mod 4096
            Dim firstTenBits As Integer = firstElevenBits Mod 2048

            ' GetBytes of an Integer yields four bytes and only the first two are copied back,
            ' which on a little-endian machine are the low 16 bits, so bits 11 to 15 of the old
            ' word carry over. Example: word 10245 set to 100 gives 10245 - 5 + 100 = 10340.
            Buffer.BlockCopy(BitConverter.GetBytes(firstSixteenBits - firstTenBits + value), 0, playerData, Hair_Slot_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' True when either of the top two bits of the byte at Hair_Mode_Offset is set, since byte \ 64
    ''' is 0 to 3. The setter does not touch that byte and passes value on to HasLinkedHair2.
    ''' </summary>
    Public Property HasLinkedHair() As Boolean
        Get
            Dim firstBit As Integer = playerData(Hair_Mode_Offset) \ 64
            If firstBit > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            HasLinkedHair2 = value
        End Set
    End Property

    ''' <summary>
    ''' Derives a label from two fields: the top two bits of the hair mode byte and the top two bits
    ''' of the byte at Edited_Mode3_Offset. A hair mode of 1 means Special whatever the other field
    ''' holds; hair mode 0 is Build when the second field is nonzero and Default otherwise. Hair
    ''' mode 2 or 3 falls to the final Else and reads as Default.
    ''' </summary>
    Public Property HairMode() As String
        Get
            Dim firstBit_Mode As Integer = playerData(Hair_Mode_Offset) \ 64
            Dim firstBit_EditedMode3 As Integer = playerData(Edited_Mode3_Offset) \ 64
            If firstBit_Mode = 0 And firstBit_EditedMode3 = 0 Then
                Return "Default"
            ElseIf firstBit_Mode = 1 Then
                Return "Special"
            ElseIf firstBit_Mode = 0 And firstBit_EditedMode3 > 0 Then
                Return "Build"
            Else
                Return "Default"
            End If
        End Get
        Set(ByVal value As String)
            Dim firstBit_Mode As Integer = playerData(Hair_Mode_Offset) \ 64
            Dim firstBit_EditedMode3 As Integer = playerData(Edited_Mode3_Offset) \ 64
            ' Each case moves between states by adding or subtracting 64 on one or both bytes, so
            ' the lower six bits of both are kept. An unrecognised string matches no case, and a
            ' hair mode of 2 or 3 fails every guard below, so in both situations nothing changes.
            Select Case value
                Case "Default"
                    If firstBit_Mode = 1 Then
                        playerData(Hair_Mode_Offset) -= 64
                    End If
                    ' Default needs both fields at 0, so a Special byte pair of 64 and 64 becomes
                    ' 0 and 0 through this step and the one above.
                    If firstBit_Mode < 2 And firstBit_EditedMode3 > 0 Then
                        playerData(Edited_Mode3_Offset) -= 64
                    End If
                Case "Special"
                    ' Both branches set hair mode to 1 and leave the edited field as it is, which
                    ' is enough because the getter tests for hair mode 1 before looking at that
                    ' field.
                    If firstBit_Mode = 0 And firstBit_EditedMode3 = 0 Then
                        playerData(Hair_Mode_Offset) += 64
                    ElseIf firstBit_Mode = 0 And firstBit_EditedMode3 > 0 Then
                        playerData(Hair_Mode_Offset) += 64
                    End If
                Case "Build"
                    If firstBit_Mode = 0 And firstBit_EditedMode3 = 0 Then
                        playerData(Edited_Mode3_Offset) += 64
                    ElseIf firstBit_Mode = 1 Then
                        playerData(Hair_Mode_Offset) -= 64
                        If firstBit_EditedMode3 = 0 Then
                            playerData(Edited_Mode3_Offset) += 64
                        End If
                    End If
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Bits 7 to 12 of the two-byte word: Mod 8192 keeps the low 13 bits and \ 128 drops the lowest
    ''' seven, giving 0 to 63. Example: word 9029 gives 837, then 6.
    ''' </summary>
    Public Property Hair_Color1_R() As Integer
        Get
            Dim firstFifteenBits As Integer = BitConverter.ToUInt16(playerData, Hair_Color1_R_Offset) Mod 32768
            Dim firstFourteenBits As Integer = firstFifteenBits Mod 16384
            Dim firstThirteenBits As Integer = firstFourteenBits Mod 8192
            Dim firstTwoBits As Integer = firstThirteenBits \ 128
            Return firstTwoBits
        End Get
        Set(ByVal value As Integer)
            Dim firstFifteenBits As Integer = BitConverter.ToUInt16(playerData, Hair_Color1_R_Offset) Mod 32768
            Dim firstFourteenBits As Integer = firstFifteenBits Mod 16384
            Dim firstThirteenBits As Integer = firstFourteenBits Mod 8192
            Dim firstTwoBits As Integer = firstThirteenBits \ 128
            Dim farbytes() As Byte

            ' Swaps only the six-bit field and copies two bytes back, so bits 0 to 6 and 13 to 15
            ' keep their old values. Example: word 9029 set to 10 gives 9029 - 768 + 1280 = 9541.
            farbytes = BitConverter.GetBytes(BitConverter.ToUInt16(playerData, Hair_Color1_R_Offset) - firstTwoBits * 128 + value * 128)
            Buffer.BlockCopy(farbytes, 0, playerData, Hair_Color1_R_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Bits 3 to 8 of the word: the chain ends in Mod 512, keeping nine bits, and \ 8 drops three.
    ''' Example: word 4660 gives 4660 Mod 512 = 52, then 52 \ 8 = 6.
    ''' </summary>
    Public Property Hair_Color2_G() As Integer  'Range 0 - 3f
        Get
            Dim firstSixteenBits As Integer = BitConverter.ToUInt16(playerData, Hair_Color2_G_Offset) Mod 32768
            Dim firstFifteenBits As Integer = firstSixteenBits Mod 16384
            Dim firstFourteenBits As Integer = firstFifteenBits Mod 8192
            Dim firstThirteenBits As Integer = firstFourteenBits Mod 4096
            Dim firstTwelveBits As Integer = firstThirteenBits Mod 2048
            Dim firstElevenBits As Integer = firstTwelveBits Mod 1024
            Dim firstTenBits As Integer = firstElevenBits Mod 512
            Dim firstNineBits As Integer = firstTenBits \ 8
            Return firstNineBits
        End Get
        Set(ByVal value As Integer)
            Dim firstSixteenBits As Integer = BitConverter.ToUInt16(playerData, Hair_Color2_G_Offset) Mod 32768
            Dim firstFifteenBits As Integer = firstSixteenBits Mod 16384
            Dim firstFourteenBits As Integer = firstFifteenBits Mod 8192
            Dim firstThirteenBits As Integer = firstFourteenBits Mod 4096
            Dim firstTwelveBits As Integer = firstThirteenBits Mod 2048
            Dim firstElevenBits As Integer = firstTwelveBits Mod 1024
            Dim firstTenBits As Integer = firstElevenBits Mod 512
            Dim firstNineBits As Integer = firstTenBits \ 8
            ' Only bits 3 to 8 change, and value must stay within 0 to 63 to keep clear of the
            ' neighbouring bits. Example: word 4660 set to 40 gives 4660 - 48 + 320 = 4932.
            Dim farbytes() As Byte = BitConverter.GetBytes(BitConverter.ToUInt16(playerData, Hair_Color2_G_Offset) - firstNineBits * 8 + value * 8)
            Buffer.BlockCopy(farbytes, 0, playerData, Hair_Color2_G_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Bits 4 to 9 of the word at Hair_Color3_B_Offset: the chain ends in Mod 1024, keeping ten
    ''' bits, and \ 16 drops four. Example: word 4660 gives 564, then 564 \ 16 = 35.
    ''' </summary>
    Public Property Hair_Color3_B() As Integer 'Range 0 - 3f
        Get
            Dim firstSixteenBits As Integer = BitConverter.ToUInt16(playerData, Hair_Color3_B_Offset) Mod 32768
            Dim firstFifteenBits As Integer = firstSixteenBits Mod 16384
            Dim firstFourteenBits As Integer = firstFifteenBits Mod 8192
            Dim firstThirteenBits As Integer = firstFourteenBits Mod 4096
            Dim firstTwelveBits As Integer = firstThirteenBits Mod 2048
            Dim firstElevenBits As Integer = firstTwelveBits Mod 1024

            Dim fourBits As Integer = firstElevenBits \ 16
            Return fourBits
        End Get
        Set(ByVal value As Integer)
            Dim firstSixteenBits As Integer = BitConverter.ToUInt16(playerData, Hair_Color3_B_Offset) Mod 32768
            Dim firstFifteenBits As Integer = firstSixteenBits Mod 16384
            Dim firstFourteenBits As Integer = firstFifteenBits Mod 8192
            Dim firstThirteenBits As Integer = firstFourteenBits Mod 4096
            Dim firstTwelveBits As Integer = firstThirteenBits Mod 2048
            Dim firstElevenBits As Integer = firstTwelveBits Mod 1024
            Dim fourBits As Integer = firstElevenBits \ 16
            ' Bits 0 to 3 and 10 to 15 are carried over. Example: word 4660 set to 0 gives 4660 -
            ' 560 = 4100.
            Dim farbytes() As Byte = BitConverter.GetBytes(BitConverter.ToUInt16(playerData, Hair_Color3_B_Offset) - fourBits * 16 + value * 16)
            Buffer.BlockCopy(farbytes, 0, playerData, Hair_Color3_B_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Low six bits of a single byte (the chain reduces to Mod 64), 0 to 63; the setter keeps bits
    ''' 6 and 7. Example: byte 200 gives 8.
    ''' </summary>
    Public Property Accessory_Hair_Color1_R() As Integer
        Get
            Dim firstSevenBits As Integer = playerData(Accessory_Hair_Color1_R_Offset) Mod 128
            Dim firstSixBits As Integer = firstSevenBits Mod 64
            Return firstSixBits
        End Get
        Set(ByVal value As Integer)
            Dim firstSevenBits As Integer = playerData(Accessory_Hair_Color1_R_Offset) Mod 128
            Dim firstSixBits As Integer = firstSevenBits Mod 64
            ' Example: byte 200 set to 63 gives 200 - 8 + 63 = 255, with bits 6 and 7 still set.
            playerData(Accessory_Hair_Color1_R_Offset) = CByte(playerData(Accessory_Hair_Color1_R_Offset) - firstSixBits + value)
        End Set
    End Property

    ''' <summary>
    ''' Same layout as Hair_Color3_B, bits 4 to 9 of a two-byte word, at
    ''' Accessory_Hair_Color2_G_Offset, whereas the red and blue accessory colours sit in single
    ''' bytes.
    ''' </summary>
    Public Property Accessory_Hair_Color2_G() As Integer 'Range 0 - 3f
        Get
            Dim firstSixteenBits As Integer = BitConverter.ToUInt16(playerData, Accessory_Hair_Color2_G_Offset) Mod 32768
            Dim firstFifteenBits As Integer = firstSixteenBits Mod 16384
            Dim firstFourteenBits As Integer = firstFifteenBits Mod 8192
            Dim firstThirteenBits As Integer = firstFourteenBits Mod 4096
            Dim firstTwelveBits As Integer = firstThirteenBits Mod 2048
            Dim firstElevenBits As Integer = firstTwelveBits Mod 1024
            Dim fourBits As Integer = firstElevenBits \ 16
            Return fourBits
        End Get
        Set(ByVal value As Integer)
            Dim firstSixteenBits As Integer = BitConverter.ToUInt16(playerData, Accessory_Hair_Color2_G_Offset) Mod 32768
            Dim firstFifteenBits As Integer = firstSixteenBits Mod 16384
            Dim firstFourteenBits As Integer = firstFifteenBits Mod 8192
            Dim firstThirteenBits As Integer = firstFourteenBits Mod 4096
            Dim firstTwelveBits As Integer = firstThirteenBits Mod 2048
            Dim firstElevenBits As Integer = firstTwelveBits Mod 1024
            Dim fourBits As Integer = firstElevenBits \ 16
            Dim farbytes() As Byte = BitConverter.GetBytes(BitConverter.ToUInt16(playerData, Accessory_Hair_Color2_G_Offset) - fourBits * 16 + value * 16)
            ' Both bytes of the word are written back, and the bits outside the field are restored
            ' from the value read just above.
            Buffer.BlockCopy(farbytes, 0, playerData, Accessory_Hair_Color2_G_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Same low-six-bit byte field as Accessory_Hair_Color1_R, at Accessory_Hair_Color3_B_Offset.
    ''' </summary>
    Public Property Accessory_Hair_Color3_B() As Integer 'Range 0 - 3f
        Get
            Dim firstSevenBits As Integer = playerData(Accessory_Hair_Color3_B_Offset) Mod 128
            Dim firstSixBits As Integer = firstSevenBits Mod 64
            Return firstSixBits
        End Get
        Set(ByVal value As Integer)
            Dim firstSevenBits As Integer = playerData(Accessory_Hair_Color3_B_Offset) Mod 128
            Dim firstSixBits As Integer = firstSevenBits Mod 64
            playerData(Accessory_Hair_Color3_B_Offset) = CByte(playerData(Accessory_Hair_Color3_B_Offset) - firstSixBits + value)
        End Set
    End Property

    ''' <summary>
    ''' The face slot is split across two places: the low ten bits of the word at Face_Slot_Offset
    ''' hold the slot divided by two, and bit 7 of the byte at Extra_Byte_HandF_Offset holds its
    ''' lowest bit, so the slot runs 0 to 2047. Example: a field of 300 with that byte at 128 or
    ''' more returns 601.
    ''' </summary>
    Public Property FaceSlot() As Integer
        Get
            Dim firstSixteenBits As Integer = BitConverter.ToUInt16(playerData, Face_Slot_Offset) Mod 65536
            Dim firstFifteenBits As Integer = firstSixteenBits Mod 32768
            Dim firstFourteenBits As Integer = firstFifteenBits Mod 16384
            Dim firstThirteenBits As Integer = firstFourteenBits Mod 8192
            Dim firstTwelveBits As Integer = firstThirteenBits Mod 4096
            Dim firstElevenBits As Integer = firstTwelveBits Mod 2048
            Dim firstTenBits As Integer = firstElevenBits Mod 1024
            ' Only bit 7 of this byte belongs to the face slot; testing for 128 or more reads it
            ' without regard to the other bits.
            If playerData(Extra_Byte_HandF_Offset) >= 128 Then
                Return firstTenBits * 2 + 1
            Else : Return firstTenBits * 2
            End If
        End Get

        Set(ByVal value As Integer)
            Dim r As Boolean = True
            Dim firstSixteenBits As Integer = BitConverter.ToUInt16(playerData, Face_Slot_Offset)
            Dim firstFifteenBits As Integer = BitConverter.ToUInt16(playerData, Face_Slot_Offset) Mod 65536
            Dim firstFourteenBits As Integer = firstFifteenBits Mod 32768
            Dim firstThirteenBits As Integer = firstFourteenBits Mod 16384
            Dim firstTwelveBits As Integer = firstThirteenBits Mod 8192
            Dim firstElevenBits As Integer = firstTwelveBits Mod 4096
            Dim firstTenBits As Integer = firstElevenBits Mod 2048
            ' The chain ends in Mod 1024, so firstNineBits is the same ten-bit field the getter
            ' reads.
            Dim firstNineBits As Integer = firstTenBits Mod 1024
            ' Parity picks the split: an odd slot stores (value - 1) / 2 and needs bit 7 set, an
            ' even slot stores value / 2 and needs it clear. The / operator yields a Double, which
            ' CInt turns back into an exact integer because the halves are whole; value 0 to 2047
            ' keeps the half within ten bits.
            Dim isEven As Boolean = EstPair(value)

            If isEven = False Then
                If playerData(Extra_Byte_HandF_Offset) >= 128 Then
                    ' Example: value 601 with word 1124, whose field is 100, stores 300 + 1124 -
                    ' 100 = 1324, changing the field to 300 and keeping the top six bits.
                    Dim newSlot As Integer = CInt(((value - 1) / 2) + firstSixteenBits - firstNineBits)
                    Buffer.BlockCopy(BitConverter.GetBytes(newSlot), 0, playerData, Face_Slot_Offset, 2)
                    Dim farbytes() As Byte = BitConverter.GetBytes(newSlot)
                Else
                    Dim newSlot As Integer = CInt(((value - 1) / 2) + firstSixteenBits - firstNineBits)
                    Buffer.BlockCopy(BitConverter.GetBytes(newSlot), 0, playerData, Face_Slot_Offset, 2)
                    Dim farbytes() As Byte = BitConverter.GetBytes(newSlot)
                    ' Bit 7 was clear in this branch, so adding 128 sets it without carrying out
                    ' of the byte.
                    playerData(Extra_Byte_HandF_Offset) += 128
                End If
            ElseIf isEven = r Then
                If playerData(Extra_Byte_HandF_Offset) >= 128 Then
                    Dim newSlot As Integer = CInt(((value) / 2) + firstSixteenBits - firstNineBits)
                    Buffer.BlockCopy(BitConverter.GetBytes(newSlot), 0, playerData, Face_Slot_Offset, 2)
                    Dim farbytes() As Byte = BitConverter.GetBytes(newSlot)
                    ' Bit 7 was set in this branch, so subtracting 128 clears it and leaves bits 0
                    ' to 6.
                    playerData(Extra_Byte_HandF_Offset) -= 128
                Else
                    Dim newSlot As Integer = CInt(((value) / 2) + firstSixteenBits - firstNineBits)
                    Buffer.BlockCopy(BitConverter.GetBytes(newSlot), 0, playerData, Face_Slot_Offset, 2)
                    Dim farbytes() As Byte = BitConverter.GetBytes(newSlot)
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 5 and 6 of the byte at Face_Mode_Offset: Mod 128 drops bit 7 and \ 32 drops bits 0 to
    ''' 4, and either bit set reads as True. The setter passes value to HasLinkedFace2 and leaves
    ''' this byte alone.
    ''' </summary>
    Public Property HasLinkedFace() As Boolean
        Get
            Dim firstSevenBits As Integer = playerData(Face_Mode_Offset) Mod 128
            Dim firstSixBits As Integer = firstSevenBits \ 32
            If firstSixBits > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            HasLinkedFace2 = value
        End Set
    End Property

    ''' <summary>
    ''' Face mode is the top three bits of its byte (byte \ 32, 0 to 7): 1 means Special and 4, bit
    ''' 7 alone, means Scan. Bits 4 and 5 of the byte at Edited_Mode4_Offset (Mod 64, then \ 16)
    ''' mark Build when face mode is 0. Face modes 2, 3, 5, 6 and 7 fall to the final Else and read
    ''' as Default.
    ''' </summary>
    Public Property FaceMode() As String
        Get
            Dim firstSevenBits_FaceMode As Integer = playerData(Face_Mode_Offset) \ 32
            Dim firstSevenBits_EditedMode3 As Integer = playerData(Edited_Mode3_Offset) \ 64
            Dim firstSixBits_EditedMode4 As Integer = playerData(Edited_Mode4_Offset) Mod 64
            Dim firstFourBits_EditedMode4 As Integer = firstSixBits_EditedMode4 \ 16

            If firstSevenBits_FaceMode = 0 And firstFourBits_EditedMode4 = 0 Then
                Return "Default"
            ElseIf firstSevenBits_FaceMode = 1 Then
                Return "Special"
            ElseIf firstSevenBits_FaceMode = 0 And firstFourBits_EditedMode4 > 0 Then
                Return "Build"
            ElseIf firstSevenBits_FaceMode = 4 Then
                Return "Scan"
            Else
                Return "Default"
            End If
        End Get
        Set(ByVal value As String)
            Dim firstSevenBits_FaceMode As Integer = playerData(Face_Mode_Offset) \ 32
            Dim firstSevenBits_EditedMode3 As Integer = playerData(Edited_Mode3_Offset) \ 64
            Dim firstSixBits_EditedMode4 As Integer = playerData(Edited_Mode4_Offset) Mod 64
            Dim firstFourBits_EditedMode4 As Integer = firstSixBits_EditedMode4 \ 16
            ' Transitions add or subtract 32 for Special and 128 for Scan on the face byte, and 16
            ' on the edited byte for Build, so the other bits of both bytes remain. Unknown
            ' strings, and face modes other than 0, 1 and 4, change nothing.
            Select Case value
                Case "Default"
                    If firstSevenBits_FaceMode = 1 Then
                        playerData(Face_Mode_Offset) -= 32
                    ElseIf firstSevenBits_FaceMode = 0 And firstFourBits_EditedMode4 > 0 Then
                        playerData(Edited_Mode4_Offset) -= 16
                    ElseIf firstSevenBits_FaceMode = 4 Then
                        playerData(Face_Mode_Offset) -= 128
                    End If
                Case "Special"
                    If firstSevenBits_FaceMode = 0 And firstFourBits_EditedMode4 = 0 Then
                        playerData(Face_Mode_Offset) += 32
                    ElseIf firstSevenBits_FaceMode = 0 And firstFourBits_EditedMode4 > 0 Then
                        ' The Build marker is cleared at the same time, although the getter would
                        ' report Special either way because it tests face mode 1 first.
                        playerData(Face_Mode_Offset) += 32
                        playerData(Edited_Mode4_Offset) -= 16
                    ElseIf firstSevenBits_FaceMode = 4 Then
                        ' Going from Scan to Special subtracts 96 = 128 - 32, clearing bit 7 and
                        ' setting bit 5 in one step. Example: byte 133, face mode 4, becomes 37,
                        ' face mode 1.
                        playerData(Face_Mode_Offset) -= 96
                    End If
                Case "Build"
                    If firstSevenBits_FaceMode = 0 And firstFourBits_EditedMode4 = 0 Then
                        playerData(Edited_Mode4_Offset) += 16
                    ElseIf firstSevenBits_FaceMode = 1 Then
                        playerData(Face_Mode_Offset) -= 32
                        playerData(Edited_Mode4_Offset) += 16
                    ElseIf firstSevenBits_FaceMode = 4 Then
                        ' Leaving Scan clears bit 7 before setting the Build marker, since the
                        ' getter reports Build only when face mode is 0.
                        playerData(Face_Mode_Offset) -= 128
                        playerData(Edited_Mode4_Offset) += 16
                    End If
                Case "Scan"
                    If firstSevenBits_FaceMode = 0 And firstFourBits_EditedMode4 = 0 Then
                        playerData(Face_Mode_Offset) += 128

                    ElseIf firstSevenBits_FaceMode = 0 And firstFourBits_EditedMode4 > 0 Then
                        playerData(Face_Mode_Offset) += 128
                        playerData(Edited_Mode4_Offset) -= 16
                    ElseIf firstSevenBits_FaceMode = 1 Then
                        ' From Special, adding 96 turns bit 5 into bit 7: byte 37 becomes 133.
                        playerData(Face_Mode_Offset) += 96
                    End If
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Exposes the whole hair mode byte as a decimal string, the same byte whose top two bits
    ''' HasLinkedHair and HairMode read. The setter replaces all eight bits at once.
    ''' </summary>
    Public Property Activation_Hair() As String
        Get
            Return CStr(playerData(Hair_Mode_Offset))
        End Get
        Set(ByVal value As String)
            ' CByte parses the text; a non-numeric string throws InvalidCastException and a number
            ' outside 0 to 255 throws OverflowException.
            playerData(Hair_Mode_Offset) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Same raw access to the face mode byte that FaceMode and HasLinkedFace read; a write replaces
    ''' all its bits, including the Special and Scan flags.
    ''' </summary>
    Public Property Activation_Face() As String
        Get
            Return CStr(playerData(Face_Mode_Offset))
        End Get
        Set(ByVal value As String)
            playerData(Face_Mode_Offset) = CByte(value)
        End Set
    End Property
#End Region

#Region "Boots and gears"

    ''' <summary>
    ''' Bit 7 of the byte: byte \ 128 is 1 for values 128 to 255 and 0 below.
    ''' </summary>
    Public Property Untucked_shirt() As Boolean
        Get
            Dim firstEightbits As Integer = playerData(Untucked_Shirt_Offset) \ 128
            If firstEightbits > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim firstEightbits As Integer = playerData(Untucked_Shirt_Offset) \ 128
            ' 128 is added only while bit 7 is clear, so the result never passes 255.
            If value = True And firstEightbits < 1 Then
                playerData(Untucked_Shirt_Offset) += 128
            ElseIf value = False And firstEightbits > 0 Then
                playerData(Untucked_Shirt_Offset) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' The boot number is the top six bits (byte \ 4, 0 to 63), and bits 0 and 1 are kept by the
    ''' setter. Example: byte 241 gives 60.
    ''' </summary>
    Public Property Boot() As Integer
        Get
            Dim firstSixBits As Integer = playerData(Boots_Offset) \ 4
            Return firstSixBits

        End Get

        Set(ByVal value As Integer)
            Dim firstSixBits As Integer = playerData(Boots_Offset) \ 4
            ' Example: byte 241 set to 5 gives 241 - 240 + 20 = 21, so the low bits, here 1, stay.
            ' A value above 63 pushes the sum past 255 and CByte throws.
            playerData(Boots_Offset) = CByte(playerData(Boots_Offset) - firstSixBits * 4 + value * 4)
        End Set

    End Property

    ''' <summary>
    ''' Bit 1 (value 2); only the final Mod 4 and \ 2 matter. Example: byte 14 gives True, and
    ''' writing False stores 12.
    ''' </summary>
    Public Property Tape() As Boolean
        Get
            Dim sevenFirstBits As Integer = playerData(Tape_Offset) Mod 128
            Dim sixFirstBits As Integer = sevenFirstBits Mod 64
            Dim fiveFirstBits As Integer = sixFirstBits Mod 32
            Dim fourFirstBits As Integer = fiveFirstBits Mod 16
            Dim threeFirstBits As Integer = fourFirstBits Mod 8
            Dim twoFirstBits As Integer = threeFirstBits Mod 4
            Dim secondBit As Integer = twoFirstBits \ 2
            If secondBit > 0 Then
                Return True
            Else
                Return False
            End If
        End Get

        Set(ByVal value As Boolean)
            Dim sevenFirstBits As Integer = playerData(Tape_Offset) Mod 128
            Dim sixFirstBits As Integer = sevenFirstBits Mod 64
            Dim fiveFirstBits As Integer = sixFirstBits Mod 32
            Dim fourFirstBits As Integer = fiveFirstBits Mod 16
            Dim threeFirstBits As Integer = fourFirstBits Mod 8
            Dim twoFirstBits As Integer = threeFirstBits Mod 4
            Dim secondBit As Integer = twoFirstBits \ 2
            If value = True And secondBit < 1 Then
                playerData(Tape_Offset) += 2
            ElseIf value = False And secondBit > 0 Then
                playerData(Tape_Offset) -= 2
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7, handled the same way as Untucked_shirt but at Gloves_Offset.
    ''' </summary>
    Public Property Gloves() As Boolean
        Get
            Dim firstBit As Integer = playerData(Gloves_Offset) \ 128
            If firstBit > 0 Then
                Return True
            Else
                Return False
            End If
        End Get

        Set(ByVal value As Boolean)
            Dim firstBit As Integer = playerData(Gloves_Offset) \ 128
            If value = True And firstBit < 1 Then
                playerData(Gloves_Offset) += 128
            ElseIf value = False And firstBit > 0 Then
                playerData(Gloves_Offset) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 2 (value 4), through the final Mod 8 and \ 4. Example: byte 44 gives 44 Mod 8 = 4, so
    ''' True; writing False stores 40.
    ''' </summary>
    Public Property FriendshipBraceletRight() As Boolean
        Get
            Dim sevenFirstBits As Integer = playerData(Friendship_Bracelet_Right_Offset) Mod 128
            Dim sixFirstBits As Integer = sevenFirstBits Mod 64
            Dim fiveFirstBits As Integer = sixFirstBits Mod 32
            Dim fourFirstBits As Integer = fiveFirstBits Mod 16
            Dim threeFirstBits As Integer = fourFirstBits Mod 8
            Dim firstBit As Integer = threeFirstBits \ 4
            If firstBit > 0 Then
                Return True
            Else
                Return False
            End If
        End Get

        Set(ByVal value As Boolean)
            Dim sevenFirstBits As Integer = playerData(Friendship_Bracelet_Right_Offset) Mod 128
            Dim sixFirstBits As Integer = sevenFirstBits Mod 64
            Dim fiveFirstBits As Integer = sixFirstBits Mod 32
            Dim fourFirstBits As Integer = fiveFirstBits Mod 16
            Dim threeFirstBits As Integer = fourFirstBits Mod 8
            Dim firstBit As Integer = threeFirstBits \ 4
            If value = True And firstBit < 1 Then
                playerData(Friendship_Bracelet_Right_Offset) += 4
            ElseIf value = False And firstBit > 0 Then
                playerData(Friendship_Bracelet_Right_Offset) -= 4
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 1 to 3 (Mod 16, then \ 2) as a colour index 0 to 7; bit 0 and bits 4 to 7 are kept.
    ''' Example: byte 91 gives 11, then 5.
    ''' </summary>
    Public Property FriendshipBraceletRightColour() As Integer
        Get
            Dim sevenFirstBits As Integer = playerData(Friendship_Bracelet_Right_Color_Offset) Mod 128
            Dim sixFirstBits As Integer = sevenFirstBits Mod 64
            Dim fiveFirstBits As Integer = sixFirstBits Mod 32
            Dim fourFirstBits As Integer = fiveFirstBits Mod 16
            Dim threeFirstBits As Integer = fourFirstBits \ 2
            Return threeFirstBits
        End Get

        Set(ByVal value As Integer)
            Dim sevenFirstBits As Integer = playerData(Friendship_Bracelet_Right_Color_Offset) Mod 128
            Dim sixFirstBits As Integer = sevenFirstBits Mod 64
            Dim fiveFirstBits As Integer = sixFirstBits Mod 32
            Dim fourFirstBits As Integer = fiveFirstBits Mod 16
            Dim threeFirstBits As Integer = fourFirstBits \ 2
            ' Example: byte 91 set to 2 gives 91 - 10 + 4 = 85, which reads back as 2.
            playerData(Friendship_Bracelet_Right_Color_Offset) = CByte(playerData(Friendship_Bracelet_Right_Color_Offset) - threeFirstBits * 2 + value * 2)
        End Set
    End Property

    ''' <summary>
    ''' Bit 0, the byte's parity, through the final Mod 2.
    ''' </summary>
    Public Property FriendshipBraceletLeft() As Boolean
        Get
            Dim sevenFirstBits As Integer = playerData(Friendship_Bracelet_Left_Offset) Mod 128
            Dim sixFirstBits As Integer = sevenFirstBits Mod 64
            Dim fiveFirstBits As Integer = sixFirstBits Mod 32
            Dim fourFirstBits As Integer = fiveFirstBits Mod 16
            Dim threeFirstBits As Integer = fourFirstBits Mod 8
            Dim twoFirstBits As Integer = threeFirstBits Mod 4
            Dim firstBit As Integer = twoFirstBits Mod 2
            If firstBit > 0 Then
                Return True
            Else
                Return False
            End If
        End Get

        Set(ByVal value As Boolean)
            Dim sevenFirstBits As Integer = playerData(Friendship_Bracelet_Left_Offset) Mod 128
            Dim sixFirstBits As Integer = sevenFirstBits Mod 64
            Dim fiveFirstBits As Integer = sixFirstBits Mod 32
            Dim fourFirstBits As Integer = fiveFirstBits Mod 16
            Dim threeFirstBits As Integer = fourFirstBits Mod 8
            Dim twoFirstBits As Integer = threeFirstBits Mod 4
            Dim firstBit As Integer = twoFirstBits Mod 2
            If value = True And firstBit < 1 Then
                playerData(Friendship_Bracelet_Left_Offset) += 1
            ElseIf value = False And firstBit > 0 Then
                playerData(Friendship_Bracelet_Left_Offset) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Top three bits (byte \ 32) as a colour 0 to 7; bits 0 to 4 are kept. Example: byte 225 gives
    ''' 7.
    ''' </summary>
    Public Property FriendshipBraceletLeftColour() As Integer
        Get
            Dim sevenFirstBits As Integer = playerData(Friendship_Bracelet_Left_Color_Offset) \ 32
            Return sevenFirstBits
        End Get

        Set(ByVal value As Integer)
            Dim sevenFirstBits As Integer = playerData(Friendship_Bracelet_Left_Color_Offset) \ 32
            ' Example: byte 225 set to 3 gives 225 - 224 + 96 = 97.
            playerData(Friendship_Bracelet_Left_Color_Offset) = CByte(playerData(Friendship_Bracelet_Left_Color_Offset) - sevenFirstBits * 32 + value * 32)
        End Set
    End Property

    ''' <summary>
    ''' Bit 0 again, handled like FriendshipBraceletLeft at Wristband_Right_Offset.
    ''' </summary>
    Public Property WristbandRight() As Boolean
        Get
            Dim sevenFirstBits As Integer = playerData(Wristband_Right_Offset) Mod 128
            Dim sixFirstBits As Integer = sevenFirstBits Mod 64
            Dim fiveFirstBits As Integer = sixFirstBits Mod 32
            Dim fourFirstBits As Integer = fiveFirstBits Mod 16
            Dim threeFirstBits As Integer = fourFirstBits Mod 8
            Dim twoFirstBits As Integer = threeFirstBits Mod 4
            Dim firstBit As Integer = twoFirstBits Mod 2
            If firstBit > 0 Then
                Return True
            Else
                Return False
            End If
        End Get

        Set(ByVal value As Boolean)
            Dim sevenFirstBits As Integer = playerData(Wristband_Right_Offset) Mod 128
            Dim sixFirstBits As Integer = sevenFirstBits Mod 64
            Dim fiveFirstBits As Integer = sixFirstBits Mod 32
            Dim fourFirstBits As Integer = fiveFirstBits Mod 16
            Dim threeFirstBits As Integer = fourFirstBits Mod 8
            Dim twoFirstBits As Integer = threeFirstBits Mod 4
            Dim firstBit As Integer = twoFirstBits Mod 2
            If value = True And firstBit < 1 Then
                playerData(Wristband_Right_Offset) += 1
            ElseIf value = False And firstBit > 0 Then
                playerData(Wristband_Right_Offset) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Low three bits (the chain reduces to Mod 8) as a colour 0 to 7; the setter scales by 1, so
    ''' bits 3 to 7 are kept as long as value is 0 to 7. Example: byte 77 gives 5.
    ''' </summary>
    Public Property WristbandRightColour() As Integer
        Get
            Dim sevenFirstBits As Integer = playerData(Wristband_Right_Color_Offset) Mod 128
            Dim sixFirstBits As Integer = sevenFirstBits Mod 64
            Dim fiveFirstBits As Integer = sixFirstBits Mod 32
            Dim fourFirstBits As Integer = fiveFirstBits Mod 16
            Dim threeFirstBits As Integer = fourFirstBits Mod 8
            Return threeFirstBits
        End Get

        Set(ByVal value As Integer)
            Dim sevenFirstBits As Integer = playerData(Wristband_Right_Color_Offset) Mod 128
            Dim sixFirstBits As Integer = sevenFirstBits Mod 64
            Dim fiveFirstBits As Integer = sixFirstBits Mod 32
            Dim fourFirstBits As Integer = fiveFirstBits Mod 16
            Dim threeFirstBits As Integer = fourFirstBits Mod 8
            playerData(Wristband_Right_Color_Offset) = CByte(playerData(Wristband_Right_Color_Offset) - threeFirstBits * 1 + value * 1)
        End Set
    End Property

    ''' <summary>
    ''' Bit 5 (value 32): Mod 64 drops the top two bits and \ 32 isolates bit 5. Example: byte 160
    ''' gives 32, then 1, so True.
    ''' </summary>
    Public Property WristbandLeft() As Boolean
        Get
            Dim sevenFirstBits As Integer = playerData(Wristband_Left_Offset) Mod 128
            Dim sixFirstBits As Integer = sevenFirstBits Mod 64
            Dim thirdBit As Integer = sixFirstBits \ 32
            If thirdBit > 0 Then
                Return True
            Else
                Return False
            End If
        End Get

        Set(ByVal value As Boolean)
            Dim sevenFirstBits As Integer = playerData(Wristband_Left_Offset) Mod 128
            Dim sixFirstBits As Integer = sevenFirstBits Mod 64
            Dim thirdBit As Integer = sixFirstBits \ 32
            If value = True And thirdBit < 1 Then
                playerData(Wristband_Left_Offset) += 32
            ElseIf value = False And thirdBit > 0 Then
                playerData(Wristband_Left_Offset) -= 32
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 2 to 4 (Mod 32, then \ 4) as a colour 0 to 7. Example: byte 125 gives 29, then 7.
    ''' </summary>
    Public Property WristbandLeftColour() As Integer
        Get
            Dim sevenFirstBits As Integer = playerData(Wristband_Left_Color_Offset) Mod 128
            Dim sixFirstBits As Integer = sevenFirstBits Mod 64
            Dim fiveFirstBits As Integer = sixFirstBits Mod 32
            Dim threeFirstBits As Integer = fiveFirstBits \ 4
            Return threeFirstBits
        End Get

        Set(ByVal value As Integer)
            Dim sevenFirstBits As Integer = playerData(Wristband_Left_Color_Offset) Mod 128
            Dim sixFirstBits As Integer = sevenFirstBits Mod 64
            Dim fiveFirstBits As Integer = sixFirstBits Mod 32
            Dim threeFirstBits As Integer = fiveFirstBits \ 4
            ' Example: byte 125 set to 1 gives 125 - 28 + 4 = 101, keeping bits 0, 1 and 5 to 7.
            playerData(Wristband_Left_Color_Offset) = CByte(playerData(Wristband_Left_Color_Offset) - threeFirstBits * 4 + value * 4)
        End Set
    End Property

    ''' <summary>
    ''' Bit 5, extracted as in WristbandLeft but at Undershorts_Offset.
    ''' </summary>
    Public Property Undershorts() As Boolean
        Get
            Dim sevenFirstBits As Integer = playerData(Undershorts_Offset) Mod 128
            Dim sixFirstBits As Integer = sevenFirstBits Mod 64
            Dim thirdBit As Integer = sixFirstBits \ 32
            If thirdBit > 0 Then
                Return True
            Else
                Return False
            End If
        End Get

        Set(ByVal value As Boolean)
            Dim sevenFirstBits As Integer = playerData(Undershorts_Offset) Mod 128
            Dim sixFirstBits As Integer = sevenFirstBits Mod 64
            Dim thirdBit As Integer = sixFirstBits \ 32
            If value = True And thirdBit < 1 Then
                playerData(Undershorts_Offset) += 32
            ElseIf value = False And thirdBit > 0 Then
                playerData(Undershorts_Offset) -= 32
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 4 to 6 (Mod 128, then \ 16) as a colour 0 to 7; bit 7 and bits 0 to 3 are kept.
    ''' Example: byte 211 gives 83, then 5.
    ''' </summary>
    Public Property UndershortsColour() As Integer
        Get
            Dim sevenFirstBits As Integer = playerData(Undershorts_Color_Offset) Mod 128
            Dim threeFirstBits As Integer = sevenFirstBits \ 16
            Return threeFirstBits
        End Get

        Set(ByVal value As Integer)
            Dim sevenFirstBits As Integer = playerData(Undershorts_Color_Offset) Mod 128

            Dim threeFirstBits As Integer = sevenFirstBits \ 16
            ' Example: byte 211 set to 2 gives 211 - 80 + 32 = 163, which reads back as 2.
            playerData(Undershorts_Color_Offset) = CByte(playerData(Undershorts_Color_Offset) - threeFirstBits * 16 + value * 16)
        End Set
    End Property
#End Region

#End Region

End Class

Imports PROEVOEditeur2008
''' <summary>
''' Editable view over one player's record held as raw bytes. Every property reads or writes
''' playerDataBAL in place, and many fields share a byte, so each property must change only its own
''' bits and leave the rest for its neighbours. The highest offset touched is 218 (Age2), so the
''' record must be at least 219 bytes long. Setters assign Integer results back into Byte elements.
''' With Visual Basic's default overflow checking, a result outside 0-255 raises OverflowException
''' instead of wrapping, and for most setters that is the only range check.
''' </summary>
Public Class PlayerBAL_Now
    ''' <summary>
    ''' Starts empty, so any property that touches the bytes throws until PlayerByte has been set.
    ''' </summary>
    Public playerDataBAL() As Byte = New Byte() {}

    ''' <summary>
    ''' Keeps the caller's array itself, not a copy, so every edit made through this class lands
    ''' directly in that array.
    ''' </summary>
    Public WriteOnly Property PlayerByte As Byte()
        Set(ByVal value As Byte())
            ' Nothing is accepted here without a check, and after that every property that indexes
            ' the array throws NullReferenceException. A shorter array still serves the properties
            ' whose offsets fit inside it, while the others throw IndexOutOfRangeException.
            playerDataBAL = value
        End Set
    End Property
    '1st 0-3
    Public ReadOnly Property PlayedID2 As Integer
        Get
            ' Bytes 0-3 as a signed 32-bit integer in machine byte order. There is no setter for
            ' the ID.
            Return BitConverter.ToInt32(playerDataBAL, 0)
        End Get
    End Property

    '2nd 4-95
    Public Property PlayerName12() As String
        Get
            ' Bytes 4-49, 46 bytes of UTF-8. The name ends at the first zero byte, so a full
            ' 46-byte name with no terminator still reads in full.
            Return New System.Text.UTF8Encoding().GetString(playerDataBAL, 4, 46).Split(Chr(0))(0)
        End Get
        Set(ByVal Value As String)
            ' Zero the whole field first so that a shorter new name leaves no tail of the old one.
            For i = 4 To 49
                ' The loop covers 4 through 49 inclusive, exactly the 46 bytes the getter decodes.
                ' Clearing runs before the encode, so when the encode throws, a Nothing value
                ' included, the field is left all zeros rather than holding part of the old name.
                playerDataBAL(i) = 0
            Next
            ' The write is not clipped to the field, so the caller must keep the UTF-8 encoding to
            ' 46 bytes or fewer, or it runs on into PlayerName22 at byte 50. Accented characters
            ' take two bytes or more, so 46 bytes can hold fewer than 46 characters. A Nothing
            ' value throws on Value.Length.
            System.Text.Encoding.UTF8.GetBytes(Value, 0, Value.Length, playerDataBAL, 4)
        End Set
    End Property

    ''' <summary>
    ''' Second name field, laid out like PlayerName12 but starting at byte 50. Getter and setter
    ''' work on this range alone, so reading or writing it leaves the first name in bytes 4-49 as it
    ''' was, as long as the new encoding fits.
    ''' </summary>
    Public Property PlayerName22() As String
        Get
            ' Second name field, bytes 50-95, with the same 46-byte length and the same cut at the
            ' first zero byte.
            Return New System.Text.UTF8Encoding().GetString(playerDataBAL, 50, 46).Split(Chr(0))(0)
        End Get
        Set(ByVal Value As String)
            ' Clears bytes 50 through 95, all 46 of them, so a shorter name reads back without the
            ' tail of a longer one and the getter's cut at the first zero finds its end.
            For i = 50 To 95
                playerDataBAL(i) = 0
            Next
            ' Same limit: an encoding longer than 46 bytes runs into the shirt name at byte 96.
            System.Text.Encoding.UTF8.GetBytes(Value, 0, Value.Length, playerDataBAL, 50)
        End Set
    End Property
    '3rd Block 96 To 111 Shirt Name

    Public Property ShirtName2() As String
        Get
            ' Bytes 96-111. After the cut at the first zero byte, spaces are trimmed from both
            ' ends, so a space-padded name reads back without the padding.
            Return New System.Text.UTF8Encoding().GetString(playerDataBAL, 96, 16).Split(Chr(0))(0).Trim(Chr(32))
        End Get
        Set(ByVal Value As String)
            ' Clears all 16 bytes before the library call writes, so whatever that call stores is
            ' followed by zeros and the getter's cut at the first zero byte finds the end of a
            ' short name.
            For i = 96 To 111
                playerDataBAL(i) = 0
            Next
            ' Only 16 bytes here; a longer encoding is cut to the whole characters that fit.
            PES2009Lib.Team09.Write_UTF8(Value, playerDataBAL, 96, 16)
        End Set
    End Property

    '4th Block 112 113 Call Name
    Public Property CallName2() As Integer
        Get
            ' A signed 16-bit read, so stored values above 32767 come back negative: 40000 reads
            ' as -25536.
            Return BitConverter.ToInt16(playerDataBAL, 112)
        End Get
        Set(ByVal value As Integer)
            ' GetBytes returns four bytes and only the first two are copied, which are the low
            ' half on a little-endian machine. Values outside 0-65535 lose their upper bits.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, playerDataBAL, 112, 2)
        End Set
    End Property

    ''' <summary>
    ''' Byte 115, also exposed raw as Offset1152. The Get returns a Boolean as Integer, so the
    ''' result is -1 when bit 3 (8) is set and 0 otherwise.
    ''' </summary>
    Public Property ActiveCallname2() As Integer
        Get
            ' Only bit 3 is tested, through And 8. Byte 12 (bits 2 and 3) reads -1 and byte 7
            ' (bits 0-2) reads 0. Offset1152 writes this same byte whole, so it can switch this
            ' flag as a side effect.
            If (playerDataBAL(115) And 8) = 8 Then Return True Else Return False
        End Get
        Set(ByVal Value As Integer)
            ' The setter acts only on -1 and 0. -1 sets bit 3 when it is clear, and 0 clears it when
            ' it is set, keeping the other bits. Any other value changes nothing.
            If (value = -1 And (playerDataBAL(115) And 8) = 0) Then
                ' Adding 8 is done only after bit 3 was seen clear, so nothing carries into bit 4.
                ' Such a byte is at most 247, so the sum stays within 255. Example: byte 5 becomes
                ' 13.
                playerDataBAL(115) = playerDataBAL(115) + 8
            ElseIf (value = 0 And (playerDataBAL(115) And 8) = 8) Then
                ' Subtracting 8 happens only while bit 3 is set, so nothing borrows from the lower
                ' bits. Example: byte 13 becomes 5, and bits 0 and 2 stay set.
                playerDataBAL(115) = playerDataBAL(115) - 8
            End If
        End Set
    End Property
    '5th Spacing  114
    Public Property Spacing2() As Integer
        Get
            ' Stored as the value minus one. Setting 0 gives -1, which does not fit a Byte and
            ' throws.
            Return playerDataBAL(114) + 1
        End Get
        Set(ByVal value As Integer)
            ' The usable range is 1-256: setting 1 stores 0, 256 stores 255, and 257 would need
            ' 256 and throws OverflowException. Example: setting 4 stores 3, which reads back 4.
            playerDataBAL(114) = value - 1
        End Set
    End Property

    '116 block
    Public Property StrongerFoot2() As String
        Get
            Dim StrongerFoot__1 As Integer = 0
            ' Bit 0 of byte 116 is the foot, with 1 meaning Left. Bits 1-4 hold FreeKickStyle2 and
            ' bits 5-7 PenaltyKickStyle2, so only bit 0 is tested and moved.
            StrongerFoot__1 = playerDataBAL(116) Mod 32
            Dim StrongerFoot__2 As Integer = 0
            ' Because 32 is a multiple of 2, the Mod 2 of the Mod 32 result equals byte Mod 2.
            ' Example: byte 37 gives 37 Mod 32 = 5, then 5 Mod 2 = 1, which reads Left.
            StrongerFoot__2 = StrongerFoot__1 Mod 2
            If (StrongerFoot__2 > 0) Then
                Return "Left"
            Else
                ' Every even byte lands here, 0 included, so a record whose byte 116 is zero reads
                ' Right.
                Return "Right"
            End If
        End Get
        Set(ByVal aValue As String)
            Dim StrongerFoot__1 As Integer = 0
            StrongerFoot__1 = playerDataBAL(116) Mod 32
            Dim StrongerFoot__2 As Integer = 0
            StrongerFoot__2 = StrongerFoot__1 Mod 2
            ' Only the exact string "Right" clears the bit. Every other string, "Both" or a typo
            ' included, sets it to Left.
            If aValue = "Right" Then
                If StrongerFoot__2 > 0 Then
                    ' Subtracting 1 only when bit 0 is set clears it without a borrow, so
                    ' FreeKickStyle2 and PenaltyKickStyle2 in bits 1-7 keep their values. Example:
                    ' 37 becomes 36. FavouredSide2 is stored relative to this bit, so its reported
                    ' Left or Right flips along with it.
                    playerDataBAL(116) = playerDataBAL(116) - 1
                End If
            Else
                If Not StrongerFoot__2 > 0 Then
                    ' Adding 1 only when bit 0 is clear cannot carry, and an even byte is at most
                    ' 254, so the result stays in range. Example: 36 becomes 37.
                    playerDataBAL(116) = playerDataBAL(116) + 1
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' BitConverter uses the machine's byte order, so on little-endian hardware byte 216 is the low
    ''' byte of the word. Getter and setter both pick their branch from the word already stored, not
    ''' from the value being written.
    ''' </summary>
    Public Property Nationality2() As Integer
        Get
            ' Nationality is a 16-bit word at bytes 216-217; byte 218 is Age2. Up to 5647 the
            ' whole word is the nationality. Above that, the nationality is the low 13 bits when
            ' they exceed 4136, else the low 12 bits, and the bits above it are kept on write.
            Dim Nationality__1 As Integer = 0
            ' The whole word read unsigned, 0-65535, so no stored value reads back negative.
            Nationality__1 = BitConverter.ToUInt16(playerDataBAL, 216)
            Dim Nationality__2 As Integer = 0
            ' Low 13 bits, 0-8191; the top three bits of the word are dropped.
            Nationality__2 = BitConverter.ToUInt16(playerDataBAL, 216) Mod 8192
            Dim Nationality__3 As Integer = 0
            ' Low 12 bits, 0-4095; the top four bits are dropped.
            Nationality__3 = BitConverter.ToUInt16(playerDataBAL, 216) Mod 4096
            Dim Nationality__4 As Integer = 0
            Nationality__4 = Nationality__2 \ 4096

            ' Both branches for words up to 5647 return the whole word; only larger words are
            ' split. Example: word 8292 has low 13 bits 100, which is below 4137, so its low 12
            ' bits, also 100, are returned.
            If Nationality__1 <= 5647 And Nationality__2 < 4137 Then
                ' Example: word 3000 is at most 5647 and its low 13 bits are below 4137, so 3000
                ' comes back whole.
                Return Nationality__1
            ElseIf Nationality__1 <= 5647 And Nationality__2 > 4136 Then
                Return Nationality__1
            ElseIf Nationality__1 > 5647 And Nationality__2 > 4136 Then
                ' Example: word 12500 has low 13 bits 12500 - 8192 = 4308, above 4136, so 4308 is
                ' returned. Word 6000 also lands here and returns 6000, since its top three bits
                ' are zero.
                Return Nationality__2
            ElseIf Nationality__1 > 5647 And Nationality__2 < 4137 Then
                Return Nationality__3
            End If
            Return Nothing
        End Get
        Set(ByVal Value As Integer)
            Dim Nationality__1 As Integer = 0
            Nationality__1 = BitConverter.ToUInt16(playerDataBAL, 216)
            Dim Nationality__2 As Integer = 0
            Nationality__2 = BitConverter.ToUInt16(playerDataBAL, 216) Mod 8192
            Dim Nationality__3 As Integer = 0
            Nationality__3 = BitConverter.ToUInt16(playerDataBAL, 216) Mod 4096
            Dim Nationality__4 As Integer = 0
            Nationality__4 = Nationality__2 \ 4096

            ' The four tests are the getter's, applied to the old word, so the same new value can
            ' be written whole or merged depending on what the record held before.
            If Nationality__1 <= 5647 And Nationality__2 < 4137 Then
                ' For words up to 5647 the new value replaces both bytes outright, and nothing
                ' above it is kept.
                Buffer.BlockCopy(BitConverter.GetBytes(Value), 0, playerDataBAL, 216, 2)
            ElseIf Nationality__1 <= 5647 And Nationality__2 > 4136 Then
                ' Example: word 5000 set to 7000 is replaced outright by 7000. A later read then
                ' sees a word above 5647 whose low 13 bits are 7000, above 4136, so it still
                ' returns 7000.
                Buffer.BlockCopy(BitConverter.GetBytes(Value), 0, playerDataBAL, 216, 2)
            ElseIf Nationality__1 > 5647 And Nationality__2 > 4136 Then
                ' For larger words only the low 13 bits are swapped and the bits above them stay.
                ' The value must be small enough not to carry into them.
                Buffer.BlockCopy(BitConverter.GetBytes(Nationality__1 - Nationality__2 + Value), 0, playerDataBAL, 216, 2)
            ElseIf Nationality__1 > 5647 And Nationality__2 < 4137 Then
                ' Here only the low 12 bits are swapped: word 8292 holding 100, set to 200,
                ' becomes 8292 - 100 + 200 = 8392.
                Buffer.BlockCopy(BitConverter.GetBytes(Nationality__1 - Nationality__3 + Value), 0, playerDataBAL, 216, 2)
            End If
        End Set
    End Property

    Public Property Age2() As Integer
        Get
            ' Stored as age minus 15, so byte 10 reads 25. The range is 15-270, and any age below
            ' 15 throws.
            Return playerDataBAL(218) + 15
        End Get
        Set(ByVal value As Integer)
            ' Example: setting 25 stores 10, and 271 would need 256 and throws OverflowException.
            playerDataBAL(218) = value - 15
        End Set
    End Property

    ''' <summary>
    ''' Only Height2 reads or writes byte 160, and the two forms are told apart solely by comparing
    ''' the stored byte with 57, so the form changes only when a write lands on the other side of
    ''' 57.
    ''' </summary>
    Public Property Height2() As Integer
        Get
            ' Byte 160 has two forms. Up to 57 it holds height minus 148, covering 148-205. Above
            ' 57 it holds height minus 148 plus 64. Example: byte 20 reads 168 and byte 90 reads
            ' 174.
            If playerDataBAL(160) <= 57 Then
                ' Example: byte 0 reads 148 and byte 57 reads 205, the two ends of the low form.
                Return playerDataBAL(160) + 148
            Else : Return playerDataBAL(160) + 148 - 64
            End If
        End Get
        Set(ByVal value As Integer)
            ' The form is chosen from the byte already stored, not from the new value, so the
            ' value must fit the current form. In the low form only 148-205 read back unchanged:
            ' setting 210 stores 62, which then reads as 146.
            If playerDataBAL(160) <= 57 Then
                ' Example in the low form: setting 180 stores 32. In the high form the same 180
                ' stores 180 - 148 + 64 = 96. In the low form a value below 148 goes negative and
                ' throws.
                playerDataBAL(160) = value - 148
            Else : playerDataBAL(160) = value - 148 + 64
            End If
        End Set
    End Property
    '161 block
    Public Property Weight2() As Integer
        Get
            ' Bit 7 of byte 161 is Untucked_shirt2, and the weight is the low 7 bits (0-127).
            ' Branching on the stored byte keeps that flag through a write. A weight above 127
            ' would land in bit 7.
            If playerDataBAL(161) <= 127 Then
                ' Example: byte 70 has bit 7 clear and reads 70 as it is.
                Return playerDataBAL(161)
            Else : Return playerDataBAL(161) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(161) <= 127 Then
                ' Example: with Untucked_shirt2 set (byte 200), writing 80 stores 208; with it
                ' clear, 80 is stored as is.
                playerDataBAL(161) = value
            Else : playerDataBAL(161) = value + 128
            End If
        End Set
    End Property

    Public Property Injury2() As String
        Get
            ' Integer division by 64 drops bits 0-5 and leaves 0-3. Example: byte 100 gives 100 \
            ' 64 = 1, which reads B.
            Dim injury__1 As Integer = 0
            ' Bits 6-7 of byte 144: 0 is C, 1 is B and 2 is A. The value 3 has no letter and reads
            ' as C. Bits 3-5 of the same byte are WeakFootFreq2.
            injury__1 = playerDataBAL(144) \ 64
            If injury__1 = 0 Then
                Return "C"
            ElseIf injury__1 = 1 Then
                Return "B"
            ElseIf injury__1 = 2 Then
                Return "A"
            End If
            Return "C"
        End Get
        Set(ByVal Value As String)
            Dim injury__1 As Integer = 0
            injury__1 = playerDataBAL(144) \ 64
            If Value = "C" Then
                ' Clears bits 6-7 by subtracting their old value, then adds the new grade, leaving
                ' the lower bits alone. Any string other than A, B or C leaves the byte unchanged.
                playerDataBAL(144) = playerDataBAL(144) - injury__1 * 64 + 0
            ElseIf Value = "B" Then
                ' Example: byte 200 (code 3) set to B becomes 200 - 192 + 64 = 72, keeping its low
                ' 8.
                playerDataBAL(144) = playerDataBAL(144) - injury__1 * 64 + 64
            ElseIf Value = "A" Then
                ' Example: byte 100 (code 1) set to A becomes 100 - 64 + 128 = 164, and 164 \ 64 =
                ' 2 reads A while the low 36 stay.
                playerDataBAL(144) = playerDataBAL(144) - injury__1 * 64 + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' No other property in the class reads or writes byte 150, so the setter is free to replace
    ''' the whole byte.
    ''' </summary>
    Public Property GrowthType2() As Integer
        Get
            ' The whole of byte 150, with no offset and no range check beyond the Byte range.
            Return playerDataBAL(150)
        End Get
        Set(ByVal Value As Integer)
            ' A value outside 0-255 throws OverflowException, and any value in range overwrites
            ' all eight bits.
            playerDataBAL(150) = Value
        End Set
    End Property

    Public Property Reputation2() As Integer
        Get
            Dim Reputation__1 As Integer = 0
            ' Only bits 0-2 of byte 149 are the reputation. The chain of Mod steps comes down to
            ' byte Mod 8, which gives 0-7.
            Reputation__1 = (playerDataBAL(149) Mod 128)
            Dim Reputation__2 As Integer = 0
            Reputation__2 = (Reputation__1 Mod 64)
            Dim Reputation__3 As Integer = 0
            Reputation__3 = (Reputation__2 Mod 32)
            Dim Reputation__4 As Integer = 0
            Reputation__4 = (Reputation__3 Mod 16)
            Dim Reputation__5 As Integer = 0
            ' Example: byte 165 runs 37, 37, 5, 5 and ends at 5, the same as 165 Mod 8, so the
            ' reputation reads 5.
            Reputation__5 = (Reputation__4 Mod 8)
            Return Reputation__5
        End Get
        Set(ByVal Value As Integer)
            ' Swaps only bits 0-2, so Cruyff_Turn2 (bit 5) and FlipFlap2 (bits 6-7) stay. A
            ' value outside 0-7 carries into the bits above.
            playerDataBAL(149) = playerDataBAL(149) - playerDataBAL(149) Mod 8 + Value
        End Set
    End Property

    'Block   Positions
    Public Property Attack2() As Integer
        Get
            ' Bytes 118-143 each hold an ability (0-99) in the low bits and a flag in bit 7. The
            ' position flags GK2 to CF2 sit on bytes 118-129, and the skill flags Penalties2 to
            ' Side2 on bytes 130-143. The getter tells the two apart by comparing with 99, not by
            ' testing bit 7, so byte 203 reads 75 with the flag on.
            If playerDataBAL(118) <= 99 Then
                ' Example: byte 64 is at most 99, so Attack2 reads 64 and GK2 reads False.
                Return playerDataBAL(118)
            Else : Return (playerDataBAL(118) - 128)
            End If
        End Get
        Set(ByVal value As Integer)
            ' Keeps bit 7 as found. The value must stay 0-99: 110 written in the unflagged form
            ' makes the byte read as flagged, giving -18.
            If playerDataBAL(118) <= 99 Then
                ' Example: with GK2 on (byte 203), writing 90 stores 218, which still reads GK2
                ' True and Attack2 90.
                playerDataBAL(118) = value
            Else : playerDataBAL(118) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: byte 119 = 190 is above 99, so Defence2 reads 190 - 128 = 62 and CWP2 reads True.
    ''' </summary>
    Public Property Defence2() As Integer
        Get
            ' Same as Attack2 on byte 119, whose bit 7 is CWP2.
            If playerDataBAL(119) <= 99 Then
                Return playerDataBAL(119)
            Else : Return (playerDataBAL(119) - 128)
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(119) <= 99 Then
                ' Example: with CWP2 off (byte 40), writing 45 stores 45, and CWP2 still reads
                ' False since 45 is at most 99.
                playerDataBAL(119) = value
            Else : playerDataBAL(119) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: byte 120 = 227 is the largest flagged form that holds a 0-99 value: BodyBalance2
    ''' reads 99 and CB2 reads True.
    ''' </summary>
    Public Property BodyBalance2() As Integer
        Get
            ' Same as Attack2 on byte 120, whose bit 7 is CB2.
            If playerDataBAL(120) <= 99 Then
                Return playerDataBAL(120)
            Else : Return (playerDataBAL(120) - 128)
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(120) <= 99 Then
                ' Example: with CB2 off, writing 0 stores 0; with it on, 0 stores 128, which still
                ' reads CB2 True because 128 exceeds 99.
                playerDataBAL(120) = value
            Else : playerDataBAL(120) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: byte 121 = 99 is the largest unflagged form: Stamina2 reads 99 and SB2 reads False.
    ''' </summary>
    Public Property Stamina2() As Integer
        Get
            ' Same as Attack2 on byte 121, whose bit 7 is SB2.
            If playerDataBAL(121) <= 99 Then
                Return playerDataBAL(121)
            Else : Return (playerDataBAL(121) - 128)
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(121) <= 99 Then
                ' Example: with SB2 off (byte 30), writing 56 stores 56, and setting SB2
                ' afterwards turns it into 184.
                playerDataBAL(121) = value
            Else : playerDataBAL(121) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: byte 122 = 128, the smallest flagged byte, reads TopSpeed2 0 with DMF2 True.
    ''' </summary>
    Public Property TopSpeed2() As Integer
        Get
            ' Same as Attack2 on byte 122, whose bit 7 is DMF2.
            If playerDataBAL(122) <= 99 Then
                Return playerDataBAL(122)
            Else : Return (playerDataBAL(122) - 128)
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(122) <= 99 Then
                ' Example: with DMF2 off, writing 99 stores 99, the highest value that still
                ' leaves DMF2 reading False.
                playerDataBAL(122) = value
            Else : playerDataBAL(122) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: byte 123 = 150 reads Acceleration2 22 and WB2 True.
    ''' </summary>
    Public Property Acceleration2() As Integer
        Get
            ' Same as Attack2 on byte 123, whose bit 7 is WB2.
            If playerDataBAL(123) <= 99 Then
                Return playerDataBAL(123)
            Else : Return (playerDataBAL(123) - 128)
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(123) <= 99 Then
                ' Example: with WB2 off, writing 33 stores 33; turning WB2 on afterwards makes the
                ' byte 161, and Acceleration2 still reads 33.
                playerDataBAL(123) = value
            Else : playerDataBAL(123) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: byte 124 = 77 is at most 99, so Response2 reads 77 and CMF2 False.
    ''' </summary>
    Public Property Response2() As Integer
        Get
            ' Same as Attack2 on byte 124, whose bit 7 is CMF2.
            If playerDataBAL(124) <= 99 Then
                Return playerDataBAL(124)
            Else : Return (playerDataBAL(124) - 128)
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(124) <= 99 Then
                ' Example: with CMF2 on (byte 177), writing 12 stores 140.
                playerDataBAL(124) = value
            Else : playerDataBAL(124) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: byte 125 = 180 reads Agility2 52 with SMF2 True.
    ''' </summary>
    Public Property Agility2() As Integer
        Get
            ' Same as Attack2 on byte 125, whose bit 7 is SMF2.
            If playerDataBAL(125) <= 99 Then
                Return playerDataBAL(125)
            Else : Return (playerDataBAL(125) - 128)
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(125) <= 99 Then
                ' Example: with SMF2 on, writing 99 stores 227, the largest byte this setter makes
                ' from an in-range value.
                playerDataBAL(125) = value
            Else : playerDataBAL(125) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: byte 126 = 200 reads DribbleAcc2 72 with AMF2 True.
    ''' </summary>
    Public Property DribbleAcc2() As Integer
        Get
            ' Same as Attack2 on byte 126, whose bit 7 is AMF2.
            If playerDataBAL(126) <= 99 Then
                Return playerDataBAL(126)
            Else : Return (playerDataBAL(126) - 128)
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(126) <= 99 Then
                ' Example: with AMF2 off (byte 20), writing 68 stores 68.
                playerDataBAL(126) = value
            Else : playerDataBAL(126) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: byte 127 = 10 reads DribbleSpeed2 10 with WF2 False.
    ''' </summary>
    Public Property DribbleSpeed2() As Integer
        Get
            ' Same as Attack2 on byte 127, whose bit 7 is WF2.
            If playerDataBAL(127) <= 99 Then
                Return playerDataBAL(127)
            Else : Return (playerDataBAL(127) - 128)
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(127) <= 99 Then
                ' Example: with WF2 on (byte 150), writing 10 stores 138.
                playerDataBAL(127) = value
            Else : playerDataBAL(127) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: byte 128 = 209 reads ShortPassAcc2 81 with SS2 True.
    ''' </summary>
    Public Property ShortPassAcc2() As Integer
        Get
            ' Same as Attack2 on byte 128, whose bit 7 is SS2.
            If playerDataBAL(128) <= 99 Then
                Return playerDataBAL(128)
            Else : Return (playerDataBAL(128) - 128)
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(128) <= 99 Then
                ' Example: with SS2 off, writing 81 stores 81, and setting SS2 afterwards makes it
                ' 209.
                playerDataBAL(128) = value
            Else : playerDataBAL(128) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: byte 129 = 170 reads ShortPassSpeed2 42 with CF2 True.
    ''' </summary>
    Public Property ShortPassSpeed2() As Integer
        Get
            ' Same as Attack2 on byte 129, whose bit 7 is CF2.
            If playerDataBAL(129) <= 99 Then
                Return playerDataBAL(129)
            Else : Return (playerDataBAL(129) - 128)
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(129) <= 99 Then
                ' Example: with CF2 on (byte 170), writing 55 stores 183.
                playerDataBAL(129) = value
            Else : playerDataBAL(129) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: byte 130 = 88 reads LongPassAcc2 88 with Penalties2 False.
    ''' </summary>
    Public Property LongPassAcc2() As Integer
        Get
            ' Same as Attack2 on byte 130, whose bit 7 is Penalties2.
            If playerDataBAL(130) <= 99 Then
                Return playerDataBAL(130)
            Else : Return (playerDataBAL(130) - 128)
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(130) <= 99 Then
                ' Example: with Penalties2 on (byte 216), writing 20 stores 148.
                playerDataBAL(130) = value
            Else : playerDataBAL(130) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: byte 131 = 225 reads LongPassSpeed2 97 with Centre2 True.
    ''' </summary>
    Public Property LongPassSpeed2() As Integer
        Get
            ' Same as Attack2 on byte 131, whose bit 7 is Centre2.
            If playerDataBAL(131) <= 99 Then
                Return playerDataBAL(131)
            Else : Return (playerDataBAL(131) - 128)
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(131) <= 99 Then
                ' Example: with Centre2 off, writing 97 stores 97.
                playerDataBAL(131) = value
            Else : playerDataBAL(131) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: byte 132 = 140 reads ShootAcc2 12 with Dribbling2 True.
    ''' </summary>
    Public Property ShootAcc2() As Integer
        Get
            ' Same as Attack2 on byte 132, whose bit 7 is Dribbling2.
            If playerDataBAL(132) <= 99 Then
                Return playerDataBAL(132)
            Else : Return (playerDataBAL(132) - 128)
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(132) <= 99 Then
                ' Example: with Dribbling2 on, writing 91 stores 219.
                playerDataBAL(132) = value
            Else : playerDataBAL(132) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: byte 133 = 59 reads ShootPower2 59 with TacticalDribbling2 False.
    ''' </summary>
    Public Property ShootPower2() As Integer
        Get
            ' Same as Attack2 on byte 133, whose bit 7 is TacticalDribbling2.
            If playerDataBAL(133) <= 99 Then
                Return playerDataBAL(133)
            Else : Return (playerDataBAL(133) - 128)
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(133) <= 99 Then
                ' Example: with TacticalDribbling2 on (byte 200), writing 59 stores 187.
                playerDataBAL(133) = value
            Else : playerDataBAL(133) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: byte 134 = 195 reads ShootTechnique2 67 with Positionning2 True.
    ''' </summary>
    Public Property ShootTechnique2() As Integer
        Get
            ' Same as Attack2 on byte 134, whose bit 7 is Positionning2.
            If playerDataBAL(134) <= 99 Then
                Return playerDataBAL(134)
            Else : Return (playerDataBAL(134) - 128)
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(134) <= 99 Then
                ' Example: with Positionning2 off, writing 30 stores 30.
                playerDataBAL(134) = value
            Else : playerDataBAL(134) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: byte 135 = 1 reads FKAcc2 1 with Reaction2 False.
    ''' </summary>
    Public Property FKAcc2() As Integer
        Get
            ' Same as Attack2 on byte 135, whose bit 7 is Reaction2.
            If playerDataBAL(135) <= 99 Then
                Return playerDataBAL(135)
            Else : Return (playerDataBAL(135) - 128)
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(135) <= 99 Then
                ' Example: with Reaction2 on (byte 140), writing 1 stores 129.
                playerDataBAL(135) = value
            Else : playerDataBAL(135) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: byte 136 = 214 reads Swerve2 86 with Playmaking2 True.
    ''' </summary>
    Public Property Swerve2() As Integer
        Get
            ' Same as Attack2 on byte 136, whose bit 7 is Playmaking2.
            If playerDataBAL(136) <= 99 Then
                Return playerDataBAL(136)
            Else : Return (playerDataBAL(136) - 128)
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(136) <= 99 Then
                ' Example: with Playmaking2 off, writing 86 stores 86.
                playerDataBAL(136) = value
            Else : playerDataBAL(136) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: byte 137 = 160 reads Header2 32 with Passing2 True.
    ''' </summary>
    Public Property Header2() As Integer
        Get
            ' Same as Attack2 on byte 137, whose bit 7 is Passing2.
            If playerDataBAL(137) <= 99 Then
                Return playerDataBAL(137)
            Else : Return (playerDataBAL(137) - 128)
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(137) <= 99 Then
                ' Example: with Passing2 on (byte 160), writing 44 stores 172.
                playerDataBAL(137) = value
            Else : playerDataBAL(137) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: byte 138 = 73 reads Jump2 73 with Scoring2 False.
    ''' </summary>
    Public Property Jump2() As Integer
        Get
            ' Same as Attack2 on byte 138, whose bit 7 is Scoring2.
            If playerDataBAL(138) <= 99 Then
                Return playerDataBAL(138)
            Else : Return (playerDataBAL(138) - 128)
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(138) <= 99 Then
                ' Example: with Scoring2 on, writing 73 stores 201.
                playerDataBAL(138) = value
            Else : playerDataBAL(138) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: byte 139 = 222 reads TeamWork2 94 with Shot1on12 True.
    ''' </summary>
    Public Property TeamWork2() As Integer
        Get
            ' Same as Attack2 on byte 139, whose bit 7 is Shot1on12.
            If playerDataBAL(139) <= 99 Then
                Return playerDataBAL(139)
            Else : Return (playerDataBAL(139) - 128)
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(139) <= 99 Then
                ' Example: with Shot1on12 off, writing 94 stores 94.
                playerDataBAL(139) = value
            Else : playerDataBAL(139) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: byte 140 = 50 reads Technique2 50 with PostPlayer2 False.
    ''' </summary>
    Public Property Technique2() As Integer
        Get
            ' Same as Attack2 on byte 140, whose bit 7 is PostPlayer2.
            If playerDataBAL(140) <= 99 Then
                Return playerDataBAL(140)
            Else : Return (playerDataBAL(140) - 128)
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(140) <= 99 Then
                ' Example: with PostPlayer2 on, writing 50 stores 178.
                playerDataBAL(140) = value
            Else : playerDataBAL(140) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: byte 141 = 131 reads Aggression2 3 with DFPositionning2 True.
    ''' </summary>
    Public Property Aggression2() As Integer
        Get
            ' Same as Attack2 on byte 141, whose bit 7 is DFPositionning2.
            If playerDataBAL(141) <= 99 Then
                Return playerDataBAL(141)
            Else : Return (playerDataBAL(141) - 128)
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(141) <= 99 Then
                ' Example: with DFPositionning2 off, writing 3 stores 3.
                playerDataBAL(141) = value
            Else : playerDataBAL(141) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: byte 142 = 66 reads Mentality2 66 with ShootFromDistance2 False.
    ''' </summary>
    Public Property Mentality2() As Integer
        Get
            ' Same as Attack2 on byte 142, whose bit 7 is ShootFromDistance2.
            If playerDataBAL(142) <= 99 Then
                Return playerDataBAL(142)
            Else : Return (playerDataBAL(142) - 128)
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(142) <= 99 Then
                ' Example: with ShootFromDistance2 on, writing 66 stores 194.
                playerDataBAL(142) = value
            Else : playerDataBAL(142) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: byte 143 = 176 reads GKSkill2 48 with Side2 True.
    ''' </summary>
    Public Property GKSkill2() As Integer
        Get
            ' Same as Attack2 on byte 143, whose bit 7 is Side2.
            If playerDataBAL(143) <= 99 Then
                Return playerDataBAL(143)
            Else : Return (playerDataBAL(143) - 128)
            End If
        End Get
        Set(ByVal value As Integer)
            If playerDataBAL(143) <= 99 Then
                ' Example: with Side2 off, writing 48 stores 48.
                playerDataBAL(143) = value
            Else : playerDataBAL(143) = value + 128
            End If
        End Set
    End Property

    Public Property ConditionFitness2() As Integer
        Get
            Dim ConditionFitness__1 As Integer = 0
            ' Byte 145 holds the condition in bits 0-2, WeakFootAcc2 in bits 3-5 and FavouredSide2
            ' in bits 6-7. The condition is stored minus one, so its range is 1-8. Example: byte
            ' 90 has low 6 bits 26, of which bits 0-2 are 2, so it reads 3.
            ConditionFitness__1 = playerDataBAL(145) Mod 64
            Dim ConditionFitness__2 As Integer = 0
            ' Mod 8 of the Mod 64 result is simply byte Mod 8, because 64 is a multiple of 8.
            ConditionFitness__2 = ConditionFitness__1 Mod 8
            Return ConditionFitness__2 + 1
        End Get
        Set(ByVal Value As Integer)
            Dim ConditionFitness__1 As Integer = 0
            ConditionFitness__1 = playerDataBAL(145) Mod 64
            Dim ConditionFitness__2 As Integer = 0
            ' Example: byte 90 holds 2 in bits 0-2; setting condition 6 writes 90 - 2 + 5 = 93,
            ' and 93 Mod 8 = 5 reads back 6 while bits 3-7 stay.
            ConditionFitness__2 = ConditionFitness__1 Mod 8
            ' Swaps only bits 0-2. A value outside 1-8 carries into WeakFootAcc2 or takes the byte
            ' out of range.
            playerDataBAL(145) = playerDataBAL(145) - ConditionFitness__2 * 1 + (Value - 1) * 1
        End Set
    End Property

    Public Property WeakFootAcc2() As Integer
        Get
            Dim WeakFootAcc__1 As Integer = 0
            WeakFootAcc__1 = playerDataBAL(145) Mod 64
            Dim WeakFootAcc__2 As Integer = 0
            ' Bits 3-5 of byte 145, stored minus one: byte 90 gives 26 \ 8 = 3, which reads 4.
            WeakFootAcc__2 = WeakFootAcc__1 \ 8
            Return WeakFootAcc__2 + 1
        End Get
        Set(ByVal Value As Integer)
            Dim WeakFootAcc__1 As Integer = 0
            WeakFootAcc__1 = playerDataBAL(145) Mod 64
            Dim WeakFootAcc__2 As Integer = 0
            ' Example: byte 90 holds 3 here; setting 2 writes 90 - 24 + 8 = 74, and 74 Mod 64 =
            ' 10, 10 \ 8 = 1 reads back 2, with bits 0-2 and 6-7 unchanged.
            WeakFootAcc__2 = WeakFootAcc__1 \ 8
            ' The value must be 1-8; 9 would carry into FavouredSide2's bits.
            playerDataBAL(145) = playerDataBAL(145) - WeakFootAcc__2 * 8 + (Value - 1) * 8
        End Set
    End Property

    Public Property WeakFootFreq2() As Integer
        Get
            Dim WeakFootFreq__1 As Integer = 0
            ' Mod 64 removes Injury2's bits 6-7 before \ 8 picks out bits 3-5. No property in this
            ' class reads bits 0-2 of byte 144.
            WeakFootFreq__1 = playerDataBAL(144) Mod 64
            Dim WeakFootFreq__2 As Integer = 0
            ' Bits 3-5 of byte 144, stored minus one, so 1-8. Bits 6-7 are Injury2.
            WeakFootFreq__2 = WeakFootFreq__1 \ 8
            Return WeakFootFreq__2 + 1
        End Get
        Set(ByVal Value As Integer)
            Dim WeakFootFreq__1 As Integer = 0
            WeakFootFreq__1 = playerDataBAL(144) Mod 64
            Dim WeakFootFreq__2 As Integer = 0
            ' Example: byte 100 holds 4 here (100 Mod 64 = 36, 36 \ 8 = 4), reading 5; setting 1
            ' writes 100 - 32 + 0 = 68, keeping Injury2's code 1 and the low 4.
            WeakFootFreq__2 = WeakFootFreq__1 \ 8
            ' Same 1-8 limit; a larger value carries into Injury2.
            playerDataBAL(144) = playerDataBAL(144) - WeakFootFreq__2 * 8 + (Value - 1) * 8
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 118, whose low bits hold Attack2. The flag is read as "byte above 99", which
    ''' matches bit 7 only while the ability stays 0-99.
    ''' </summary>
    Public Property GK2() As Boolean
        Get
            ' Example: byte 203 reads True and byte 99 reads False.
            If playerDataBAL(118) > 99 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            ' Adds or removes 128 only when the state changes. Passing the current state does
            ' nothing, and the ability value is never touched.
            If value = True And playerDataBAL(118) <= 99 Then
                ' Example: byte 64 becomes 192, and Attack2 still reads 64.
                playerDataBAL(118) = playerDataBAL(118) + 128
            ElseIf value = False And playerDataBAL(118) > 99 Then
                ' Example: byte 192 becomes 64; the ability value is not touched.
                playerDataBAL(118) = playerDataBAL(118) - 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 119, shared with Defence2.
    ''' </summary>
    Public Property CWP2() As Boolean
        Get
            If playerDataBAL(119) > 99 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(119) <= 99 Then
                ' Example: byte 62 becomes 190, and Defence2 still reads 62.
                playerDataBAL(119) = playerDataBAL(119) + 128
            ElseIf value = False And playerDataBAL(119) > 99 Then
                playerDataBAL(119) = playerDataBAL(119) - 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of byte 120, shared with BodyBalance2.
    ''' </summary>
    Public Property CB2() As Boolean
        Get
            If playerDataBAL(120) > 99 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(120) <= 99 Then
                ' Example: byte 99 becomes 227, the largest result for an in-range BodyBalance2.
                playerDataBAL(120) = playerDataBAL(120) + 128
            ElseIf value = False And playerDataBAL(120) > 99 Then
                playerDataBAL(120) = playerDataBAL(120) - 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of byte 121, shared with Stamina2.
    ''' </summary>
    Public Property SB2() As Boolean
        Get
            If playerDataBAL(121) > 99 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(121) <= 99 Then
                ' Example: byte 52 becomes 180.
                playerDataBAL(121) = playerDataBAL(121) + 128
            ElseIf value = False And playerDataBAL(121) > 99 Then
                playerDataBAL(121) = playerDataBAL(121) - 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of byte 122, shared with TopSpeed2.
    ''' </summary>
    Public Property DMF2() As Boolean
        Get
            If playerDataBAL(122) > 99 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(122) <= 99 Then
                playerDataBAL(122) = playerDataBAL(122) + 128
            ElseIf value = False And playerDataBAL(122) > 99 Then
                ' Example: byte 128 becomes 0, and TopSpeed2 still reads 0.
                playerDataBAL(122) = playerDataBAL(122) - 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of byte 123, shared with Acceleration2.
    ''' </summary>
    Public Property WB2() As Boolean
        Get
            If playerDataBAL(123) > 99 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(123) <= 99 Then
                ' Example: byte 22 becomes 150.
                playerDataBAL(123) = playerDataBAL(123) + 128
            ElseIf value = False And playerDataBAL(123) > 99 Then
                playerDataBAL(123) = playerDataBAL(123) - 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of byte 124, shared with Response2.
    ''' </summary>
    Public Property CMF2() As Boolean
        Get
            If playerDataBAL(124) > 99 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(124) <= 99 Then
                ' Example: byte 77 becomes 205.
                playerDataBAL(124) = playerDataBAL(124) + 128
            ElseIf value = False And playerDataBAL(124) > 99 Then
                playerDataBAL(124) = playerDataBAL(124) - 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of byte 125, shared with Agility2.
    ''' </summary>
    Public Property SMF2() As Boolean
        Get
            If playerDataBAL(125) > 99 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(125) <= 99 Then
                playerDataBAL(125) = playerDataBAL(125) + 128
            ElseIf value = False And playerDataBAL(125) > 99 Then
                ' Example: byte 180 becomes 52.
                playerDataBAL(125) = playerDataBAL(125) - 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of byte 126, shared with DribbleAcc2.
    ''' </summary>
    Public Property AMF2() As Boolean
        Get
            If playerDataBAL(126) > 99 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(126) <= 99 Then
                ' Example: byte 72 becomes 200.
                playerDataBAL(126) = playerDataBAL(126) + 128
            ElseIf value = False And playerDataBAL(126) > 99 Then
                playerDataBAL(126) = playerDataBAL(126) - 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of byte 127, shared with DribbleSpeed2.
    ''' </summary>
    Public Property WF2() As Boolean
        Get
            If playerDataBAL(127) > 99 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(127) <= 99 Then
                ' Example: byte 95 becomes 223.
                playerDataBAL(127) = playerDataBAL(127) + 128
            ElseIf value = False And playerDataBAL(127) > 99 Then
                playerDataBAL(127) = playerDataBAL(127) - 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of byte 128, shared with ShortPassAcc2.
    ''' </summary>
    Public Property SS2() As Boolean
        Get
            If playerDataBAL(128) > 99 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(128) <= 99 Then
                ' Example: byte 40 becomes 168.
                playerDataBAL(128) = playerDataBAL(128) + 128
            ElseIf value = False And playerDataBAL(128) > 99 Then
                playerDataBAL(128) = playerDataBAL(128) - 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of byte 129, shared with ShortPassSpeed2.
    ''' </summary>
    Public Property CF2() As Boolean
        Get
            If playerDataBAL(129) > 99 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(129) <= 99 Then
                playerDataBAL(129) = playerDataBAL(129) + 128
            ElseIf value = False And playerDataBAL(129) > 99 Then
                ' Example: byte 170 becomes 42.
                playerDataBAL(129) = playerDataBAL(129) - 128
            End If
        End Set

    End Property

    ''' <summary>
    ''' Getter and setter share one code table, GK 0 and SWP 2 up to CF 12, so every name the setter
    ''' accepts reads back unchanged.
    ''' </summary>
    Public Property Registered2() As String
        Get
            Dim Registered__1 As Integer = 0
            ' The high nibble of byte 117. The low nibble holds DribblingStyle2 in bits 0-1 and
            ' DropKickStyle2 in bits 2-3. Code 1 has no name and reads as GK, and so do 13-15.
            Registered__1 = playerDataBAL(117) \ 16
            ' Example: byte 117 = 165 gives 165 \ 16 = 10, which reads WF; the low nibble 5
            ' belongs to the two style fields.
            If Registered__1 = 0 Then
                Return "GK"
            ElseIf Registered__1 = 2 Then
                Return "SWP"
            ElseIf Registered__1 = 3 Then
                Return "CB"
            ElseIf Registered__1 = 4 Then
                Return "SB"
            ElseIf Registered__1 = 5 Then
                Return "DMF"
            ElseIf Registered__1 = 6 Then
                Return "WB"
            ElseIf Registered__1 = 7 Then
                Return "CMF"
            ElseIf Registered__1 = 8 Then
                Return "SMF"
            ElseIf Registered__1 = 9 Then
                Return "AMF"
            ElseIf Registered__1 = 10 Then
                Return "WF"
            ElseIf Registered__1 = 11 Then
                Return "SS"
            ElseIf Registered__1 = 12 Then
                Return "CF"
            End If
            Return "GK"
        End Get
        Set(ByVal Value As String)
            Dim Registered__1 As Integer = 0
            Registered__1 = playerDataBAL(117) \ 16
            ' Every branch, GK included, starts from Registered__1 read above, so the old code is
            ' taken out in full before the new one is added.
            If Value = "GK" Then
                ' Each branch clears the high nibble and adds the code times 16. Code 1 is never
                ' written, so SWP is code 2 (32). An unknown string leaves the byte unchanged.
                playerDataBAL(117) = playerDataBAL(117) - Registered__1 * 16 + 0
            ElseIf Value = "SWP" Then
                ' Example: byte 165 set to SWP becomes 165 - 160 + 32 = 37, keeping the low nibble
                ' 5.
                playerDataBAL(117) = playerDataBAL(117) - Registered__1 * 16 + 32
            ElseIf Value = "CB" Then
                playerDataBAL(117) = playerDataBAL(117) - Registered__1 * 16 + 48
            ElseIf Value = "SB" Then
                playerDataBAL(117) = playerDataBAL(117) - Registered__1 * 16 + 64
            ElseIf Value = "DMF" Then
                playerDataBAL(117) = playerDataBAL(117) - Registered__1 * 16 + 80
            ElseIf Value = "WB" Then
                playerDataBAL(117) = playerDataBAL(117) - Registered__1 * 16 + 96
            ElseIf Value = "CMF" Then
                playerDataBAL(117) = playerDataBAL(117) - Registered__1 * 16 + 112
            ElseIf Value = "SMF" Then
                playerDataBAL(117) = playerDataBAL(117) - Registered__1 * 16 + 128
            ElseIf Value = "AMF" Then
                playerDataBAL(117) = playerDataBAL(117) - Registered__1 * 16 + 144
            ElseIf Value = "WF" Then
                playerDataBAL(117) = playerDataBAL(117) - Registered__1 * 16 + 160
            ElseIf Value = "SS" Then
                playerDataBAL(117) = playerDataBAL(117) - Registered__1 * 16 + 176
            ElseIf Value = "CF" Then
                ' CF, code 12 (192), is the highest code written; this setter never produces codes
                ' 1 or 13-15.
                playerDataBAL(117) = playerDataBAL(117) - Registered__1 * 16 + 192
            End If
        End Set
    End Property

    ''' <summary>
    ''' The favoured side is kept relative to the stronger foot. Bits 6-7 of byte 145 are 0 for the
    ''' same side as StrongerFoot2, 1 for the other side and 2 for Both, and 3 reads "Nothing".
    ''' </summary>
    Public Property FavouredSide2() As String
        Get
            Dim FavouredSide__1 As Integer = 0
            FavouredSide__1 = playerDataBAL(116) Mod 32
            Dim FavouredSide__2 As Integer = 0
            ' Same test as StrongerFoot2, byte 116 Mod 2, so an odd byte means the foot is Left.
            FavouredSide__2 = FavouredSide__1 Mod 2
            Dim FavouredSide__3 As String
            Dim FavouredSide__4 As String
            If FavouredSide__2 > 0 Then
                FavouredSide__4 = "Left"
                ' __4 holds the foot's own side and __3 the opposite one, which turns the relative
                ' codes into absolute Left or Right.
                FavouredSide__3 = "Right"
            Else
                FavouredSide__4 = "Right"
                FavouredSide__3 = "Left"
            End If
            Dim FavouredSide__5 As Integer = 0
            ' Example: foot Left (bit 0 of byte 116 set) with byte 145 = 70 gives 70 \ 64 = 1, the
            ' opposite side, so this returns "Right".
            FavouredSide__5 = playerDataBAL(145) \ 64
            If FavouredSide__5 = 0 Then
                Return FavouredSide__4
            ElseIf FavouredSide__5 = 1 Then
                Return FavouredSide__3
            ElseIf FavouredSide__5 = 2 Then
                ' Both does not depend on the foot, so it reads the same after a foot change.
                Return "Both"
            End If
            ' Code 3 is the only value left here, and the result is the text "Nothing", not a null
            ' reference.
            Return "Nothing"
        End Get
        Set(ByVal Value As String)
            Dim FavouredSide__1 As Integer = 0
            FavouredSide__1 = playerDataBAL(116) Mod 32
            Dim FavouredSide__2 As Integer = 0
            FavouredSide__2 = FavouredSide__1 Mod 2
            Dim FavouredSide__3 As String
            Dim FavouredSide__4 As String
            If FavouredSide__2 > 0 Then
                FavouredSide__4 = "Left"
                FavouredSide__3 = "Right"
            Else
                FavouredSide__4 = "Right"
                FavouredSide__3 = "Left"
            End If
            Dim FavouredSide__5 As Integer = 0
            ' Bits 6-7 of byte 145, 0-3. Each branch below subtracts them before adding the new
            ' code, so ConditionFitness2 and WeakFootAcc2 in bits 0-5 stay.
            FavouredSide__5 = playerDataBAL(145) \ 64
            ' "Left" and "Right" are stored relative to the current StrongerFoot2, so set the foot
            ' first. Changing the foot afterwards flips the side this property returns.
            If FavouredSide__2 = 0 And Value = "Right" Then
                ' Right foot and Right side: code 0, the same side. Example: byte 90 (code 1)
                ' becomes 26.
                playerDataBAL(145) = playerDataBAL(145) - FavouredSide__5 * 64 + 0
            ElseIf FavouredSide__2 = 1 And Value = "Right" Then
                ' Left foot and Right side: code 1, the opposite side. Example: byte 26 becomes
                ' 90.
                playerDataBAL(145) = playerDataBAL(145) - FavouredSide__5 * 64 + 64
            ElseIf FavouredSide__2 = 1 And Value = "Left" Then
                ' Left foot and Left side: code 0.
                playerDataBAL(145) = playerDataBAL(145) - FavouredSide__5 * 64 + 0
            ElseIf FavouredSide__2 = 0 And Value = "Left" Then
                ' Right foot and Left side: code 1. Example: byte 154 (Both) becomes 154 - 128 +
                ' 64 = 90.
                playerDataBAL(145) = playerDataBAL(145) - FavouredSide__5 * 64 + 64
            ElseIf Value = "Both" Then
                ' "Both" writes code 2 whatever the foot is, and "Nothing" code 3. A string not
                ' handled by the branches above leaves the byte unchanged.
                playerDataBAL(145) = playerDataBAL(145) - FavouredSide__5 * 64 + 128
            ElseIf Value = "Nothing" Then
                ' Example: byte 26 set to Nothing becomes 218, whose 218 \ 64 = 3 reads back as
                ' the text "Nothing".
                playerDataBAL(145) = playerDataBAL(145) - FavouredSide__5 * 64 + 192
            ElseIf FavouredSide__2 > 1 And Value = "Both" AndAlso FavouredSide__4 = Value Then
                If playerDataBAL(145) > 128 Then
                    playerDataBAL(145) = playerDataBAL(145) - 128
                ElseIf playerDataBAL(145) > 64 And playerDataBAL(145) < 128 Then
                    playerDataBAL(145) = playerDataBAL(145) - 64
                ElseIf playerDataBAL(145) >= 64 Then
                    If playerDataBAL(145) > 128 Then
                        playerDataBAL(145) = playerDataBAL(145) - 64
                    Else
                        If playerDataBAL(145) > 64 And playerDataBAL(145) < 128 Then

                        ElseIf playerDataBAL(145) < 64 Then
                            playerDataBAL(145) = playerDataBAL(145) + 64
                        End If
                    End If
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 130, shared with LongPassAcc2.
    ''' </summary>
    Public Property Penalties2() As Boolean
        Get
            If playerDataBAL(130) > 99 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(130) <= 99 Then
                ' Example: byte 88 becomes 216, and LongPassAcc2 still reads 88.
                playerDataBAL(130) = playerDataBAL(130) + 128
            ElseIf value = False And playerDataBAL(130) > 99 Then
                playerDataBAL(130) = playerDataBAL(130) - 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 131, shared with LongPassSpeed2.
    ''' </summary>
    Public Property Centre2() As Boolean
        Get
            If playerDataBAL(131) > 99 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(131) <= 99 Then
                playerDataBAL(131) = playerDataBAL(131) + 128
            ElseIf value = False And playerDataBAL(131) > 99 Then
                ' Example: byte 225 becomes 97.
                playerDataBAL(131) = playerDataBAL(131) - 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of byte 132, shared with ShootAcc2.
    ''' </summary>
    Public Property Dribbling2() As Boolean
        Get
            If playerDataBAL(132) > 99 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(132) <= 99 Then
                ' Example: byte 12 becomes 140.
                playerDataBAL(132) = playerDataBAL(132) + 128
            ElseIf value = False And playerDataBAL(132) > 99 Then
                playerDataBAL(132) = playerDataBAL(132) - 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of byte 133, shared with ShootPower2.
    ''' </summary>
    Public Property TacticalDribbling2() As Boolean
        Get
            If playerDataBAL(133) > 99 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(133) <= 99 Then
                playerDataBAL(133) = playerDataBAL(133) + 128
            ElseIf value = False And playerDataBAL(133) > 99 Then
                ' Example: byte 187 becomes 59.
                playerDataBAL(133) = playerDataBAL(133) - 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of byte 134, shared with ShootTechnique2.
    ''' </summary>
    Public Property Positionning2() As Boolean
        Get
            If playerDataBAL(134) > 99 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(134) <= 99 Then
                ' Example: byte 67 becomes 195.
                playerDataBAL(134) = playerDataBAL(134) + 128
            ElseIf value = False And playerDataBAL(134) > 99 Then
                playerDataBAL(134) = playerDataBAL(134) - 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of byte 135, shared with FKAcc2.
    ''' </summary>
    Public Property Reaction2() As Boolean
        Get
            If playerDataBAL(135) > 99 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(135) <= 99 Then
                playerDataBAL(135) = playerDataBAL(135) + 128
            ElseIf value = False And playerDataBAL(135) > 99 Then
                ' Example: byte 129 becomes 1.
                playerDataBAL(135) = playerDataBAL(135) - 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of byte 136, shared with Swerve2.
    ''' </summary>
    Public Property Playmaking2() As Boolean
        Get
            If playerDataBAL(136) > 99 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(136) <= 99 Then
                ' Example: byte 86 becomes 214.
                playerDataBAL(136) = playerDataBAL(136) + 128
            ElseIf value = False And playerDataBAL(136) > 99 Then
                playerDataBAL(136) = playerDataBAL(136) - 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of byte 137, shared with Header2.
    ''' </summary>
    Public Property Passing2() As Boolean
        Get
            If playerDataBAL(137) > 99 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(137) <= 99 Then
                playerDataBAL(137) = playerDataBAL(137) + 128
            ElseIf value = False And playerDataBAL(137) > 99 Then
                ' Example: byte 172 becomes 44.
                playerDataBAL(137) = playerDataBAL(137) - 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of byte 138, shared with Jump2.
    ''' </summary>
    Public Property Scoring2() As Boolean
        Get
            If playerDataBAL(138) > 99 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(138) <= 99 Then
                ' Example: byte 73 becomes 201.
                playerDataBAL(138) = playerDataBAL(138) + 128
            ElseIf value = False And playerDataBAL(138) > 99 Then
                playerDataBAL(138) = playerDataBAL(138) - 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of byte 139, shared with TeamWork2.
    ''' </summary>
    Public Property Shot1on12() As Boolean
        Get
            If playerDataBAL(139) > 99 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(139) <= 99 Then
                playerDataBAL(139) = playerDataBAL(139) + 128
            ElseIf value = False And playerDataBAL(139) > 99 Then
                ' Example: byte 222 becomes 94.
                playerDataBAL(139) = playerDataBAL(139) - 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of byte 140, shared with Technique2.
    ''' </summary>
    Public Property PostPlayer2() As Boolean
        Get
            If playerDataBAL(140) > 99 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(140) <= 99 Then
                ' Example: byte 50 becomes 178.
                playerDataBAL(140) = playerDataBAL(140) + 128
            ElseIf value = False And playerDataBAL(140) > 99 Then
                playerDataBAL(140) = playerDataBAL(140) - 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of byte 141, shared with Aggression2.
    ''' </summary>
    Public Property DFPositionning2() As Boolean
        Get
            If playerDataBAL(141) > 99 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(141) <= 99 Then
                playerDataBAL(141) = playerDataBAL(141) + 128
            ElseIf value = False And playerDataBAL(141) > 99 Then
                ' Example: byte 131 becomes 3.
                playerDataBAL(141) = playerDataBAL(141) - 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of byte 142, shared with Mentality2.
    ''' </summary>
    Public Property ShootFromDistance2() As Boolean
        Get
            If playerDataBAL(142) > 99 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(142) <= 99 Then
                ' Example: byte 66 becomes 194.
                playerDataBAL(142) = playerDataBAL(142) + 128
            ElseIf value = False And playerDataBAL(142) > 99 Then
                playerDataBAL(142) = playerDataBAL(142) - 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of byte 143, shared with GKSkill2.
    ''' </summary>
    Public Property Side2() As Boolean
        Get
            If playerDataBAL(143) > 99 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(143) <= 99 Then
                playerDataBAL(143) = playerDataBAL(143) + 128
            ElseIf value = False And playerDataBAL(143) > 99 Then
                ' Example: byte 176 becomes 48.
                playerDataBAL(143) = playerDataBAL(143) - 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 146 holds eight flags, one per bit: 0 OneTouchPass2, 1 OutsideOfTheBoot2, 2 Marking2, 3
    ''' SlidingTackle2, 4 Covering2, 5 DFControl2, 6 PenaltyStopper2, 7 Stopper1on12. Each Mod by a
    ''' smaller power of two keeps the lower bits, so the chain below comes down to byte Mod 2.
    ''' </summary>
    Public Property OneTouchPass2() As Boolean
        Get
            Dim OneTouchPass__1 As Integer = 0
            OneTouchPass__1 = playerDataBAL(146) Mod 128
            Dim OneTouchPass__2 As Integer = 0
            OneTouchPass__2 = OneTouchPass__1 Mod 64
            Dim OneTouchPass__3 As Integer = 0
            OneTouchPass__3 = OneTouchPass__2 Mod 32
            Dim OneTouchPass__4 As Integer = 0
            OneTouchPass__4 = OneTouchPass__3 Mod 16
            Dim OneTouchPass__5 As Integer = 0
            OneTouchPass__5 = OneTouchPass__4 Mod 8
            Dim OneTouchPass__6 As Integer = 0
            OneTouchPass__6 = OneTouchPass__5 Mod 4
            Dim OneTouchPass__7 As Integer = 0
            ' Example: byte 37 runs 37, 37, 5, 5, 5, 1 and 1, so the flag reads True.
            OneTouchPass__7 = OneTouchPass__6 Mod 2
            If OneTouchPass__7 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim OneTouchPass__1 As Integer = 0
            OneTouchPass__1 = playerDataBAL(146) Mod 128
            Dim OneTouchPass__2 As Integer = 0
            OneTouchPass__2 = OneTouchPass__1 Mod 64
            Dim OneTouchPass__3 As Integer = 0
            OneTouchPass__3 = OneTouchPass__2 Mod 32
            Dim OneTouchPass__4 As Integer = 0
            OneTouchPass__4 = OneTouchPass__3 Mod 16
            Dim OneTouchPass__5 As Integer = 0
            OneTouchPass__5 = OneTouchPass__4 Mod 8
            Dim OneTouchPass__6 As Integer = 0
            OneTouchPass__6 = OneTouchPass__5 Mod 4
            Dim OneTouchPass__7 As Integer = 0
            OneTouchPass__7 = OneTouchPass__6 Mod 2
            ' Adds or subtracts only when the bit differs from the wanted state. The other seven
            ' flags stay untouched, and the byte cannot leave 0-255.
            If Value And OneTouchPass__7 < 1 Then
                ' Example: byte 36 becomes 37; bits 1-7 are unchanged.
                playerDataBAL(146) = playerDataBAL(146) + 1
            ElseIf Not Value And OneTouchPass__7 > 0 Then
                playerDataBAL(146) = playerDataBAL(146) - 1
            End If
        End Set
    End Property
    'Fin block   Positions

    Public Property OutsideOfTheBoot2() As Boolean
        Get
            Dim OutsideOfTheBoot__1 As Integer = 0
            OutsideOfTheBoot__1 = playerDataBAL(146) Mod 128
            Dim OutsideOfTheBoot__2 As Integer = 0
            OutsideOfTheBoot__2 = OutsideOfTheBoot__1 Mod 64
            Dim OutsideOfTheBoot__3 As Integer = 0
            OutsideOfTheBoot__3 = OutsideOfTheBoot__2 Mod 32
            Dim OutsideOfTheBoot__4 As Integer = 0
            OutsideOfTheBoot__4 = OutsideOfTheBoot__3 Mod 16
            Dim OutsideOfTheBoot__5 As Integer = 0
            OutsideOfTheBoot__5 = OutsideOfTheBoot__4 Mod 8
            Dim OutsideOfTheBoot__6 As Integer = 0
            OutsideOfTheBoot__6 = OutsideOfTheBoot__5 Mod 4
            Dim OutsideOfTheBoot__7 As Integer = 0
            ' Bit 1: byte Mod 4, then \ 2, so byte 6 reads True.
            OutsideOfTheBoot__7 = OutsideOfTheBoot__6 \ 2
            If OutsideOfTheBoot__7 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim OutsideOfTheBoot__1 As Integer = 0
            OutsideOfTheBoot__1 = playerDataBAL(146) Mod 128
            Dim OutsideOfTheBoot__2 As Integer = 0
            OutsideOfTheBoot__2 = OutsideOfTheBoot__1 Mod 64
            Dim OutsideOfTheBoot__3 As Integer = 0
            OutsideOfTheBoot__3 = OutsideOfTheBoot__2 Mod 32
            Dim OutsideOfTheBoot__4 As Integer = 0
            OutsideOfTheBoot__4 = OutsideOfTheBoot__3 Mod 16
            Dim OutsideOfTheBoot__5 As Integer = 0
            OutsideOfTheBoot__5 = OutsideOfTheBoot__4 Mod 8
            Dim OutsideOfTheBoot__6 As Integer = 0
            OutsideOfTheBoot__6 = OutsideOfTheBoot__5 Mod 4
            Dim OutsideOfTheBoot__7 As Integer = 0
            OutsideOfTheBoot__7 = OutsideOfTheBoot__6 \ 2
            If Value And OutsideOfTheBoot__7 < 1 Then
                ' Example: byte 1 becomes 3, and OneTouchPass2 in bit 0 stays set.
                playerDataBAL(146) = playerDataBAL(146) + 1 * 2
            ElseIf Not Value And OutsideOfTheBoot__7 > 0 Then
                ' Example: byte 6 becomes 4.
                playerDataBAL(146) = playerDataBAL(146) - 1 * 2
            End If
        End Set
    End Property

    Public Property Marking2() As Boolean
        Get
            Dim Marking2__1 As Integer = 0
            Marking2__1 = playerDataBAL(146) Mod 128
            Dim Marking2__2 As Integer = 0
            Marking2__2 = Marking2__1 Mod 64
            Dim Marking2__3 As Integer = 0
            Marking2__3 = Marking2__2 Mod 32
            Dim Marking2__4 As Integer = 0
            Marking2__4 = Marking2__3 Mod 16
            Dim Marking2__5 As Integer = 0
            Marking2__5 = Marking2__4 Mod 8
            Dim Marking2__6 As Integer = 0
            ' Bit 2 of byte 146.
            Marking2__6 = Marking2__5 \ 4
            ' Example: byte 13 gives 13 Mod 8 = 5 and 5 \ 4 = 1, so Marking2 reads True.
            If Marking2__6 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim Marking2__1 As Integer = 0
            Marking2__1 = playerDataBAL(146) Mod 128
            Dim Marking2__2 As Integer = 0
            Marking2__2 = Marking2__1 Mod 64
            Dim Marking2__3 As Integer = 0
            Marking2__3 = Marking2__2 Mod 32
            Dim Marking2__4 As Integer = 0
            Marking2__4 = Marking2__3 Mod 16
            Dim Marking2__5 As Integer = 0
            Marking2__5 = Marking2__4 Mod 8
            Dim Marking2__6 As Integer = 0
            Marking2__6 = Marking2__5 \ 4
            If Value And Marking2__6 < 1 Then
                ' Example: byte 3 becomes 7.
                playerDataBAL(146) = playerDataBAL(146) + 1 * 4
            ElseIf Not Value And Marking2__6 > 0 Then
                playerDataBAL(146) = playerDataBAL(146) - 1 * 4
            End If
        End Set
    End Property

    Public Property SlidingTackle2() As Boolean
        Get
            Dim SlidingTackle2__1 As Integer = 0
            SlidingTackle2__1 = playerDataBAL(146) Mod 128
            Dim SlidingTackle2__2 As Integer = 0
            SlidingTackle2__2 = SlidingTackle2__1 Mod 64
            Dim SlidingTackle2__3 As Integer = 0
            SlidingTackle2__3 = SlidingTackle2__2 Mod 32
            Dim SlidingTackle2__4 As Integer = 0
            SlidingTackle2__4 = SlidingTackle2__3 Mod 16
            Dim SlidingTackle2__5 As Integer = 0
            ' Bit 3 of byte 146.
            SlidingTackle2__5 = SlidingTackle2__4 \ 8
            ' Example: byte 24 gives 24 Mod 16 = 8 and 8 \ 8 = 1, so the flag reads True.
            If SlidingTackle2__5 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim SlidingTackle2__1 As Integer = 0
            SlidingTackle2__1 = playerDataBAL(146) Mod 128
            Dim SlidingTackle2__2 As Integer = 0
            SlidingTackle2__2 = SlidingTackle2__1 Mod 64
            Dim SlidingTackle2__3 As Integer = 0
            SlidingTackle2__3 = SlidingTackle2__2 Mod 32
            Dim SlidingTackle2__4 As Integer = 0
            SlidingTackle2__4 = SlidingTackle2__3 Mod 16
            Dim SlidingTackle2__5 As Integer = 0
            SlidingTackle2__5 = SlidingTackle2__4 \ 8
            If Value And SlidingTackle2__5 < 1 Then
                ' Example: byte 7 becomes 15.
                playerDataBAL(146) = playerDataBAL(146) + 1 * 8
            ElseIf Not Value And SlidingTackle2__5 > 0 Then
                playerDataBAL(146) = playerDataBAL(146) - 1 * 8
            End If
        End Set
    End Property

    Public Property Covering2() As Boolean
        Get
            Dim Covering2__1 As Integer = 0
            Covering2__1 = playerDataBAL(146) Mod 128
            Dim Covering2__2 As Integer = 0
            Covering2__2 = Covering2__1 Mod 64
            Dim Covering2__3 As Integer = 0
            Covering2__3 = Covering2__2 Mod 32
            Dim Covering2__4 As Integer = 0
            ' Bit 4 of byte 146.
            Covering2__4 = Covering2__3 \ 16
            ' Example: byte 48 gives 48 Mod 32 = 16 and 16 \ 16 = 1, so the flag reads True.
            If Covering2__4 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim Covering2__1 As Integer = 0
            Covering2__1 = playerDataBAL(146) Mod 128
            Dim Covering2__2 As Integer = 0
            Covering2__2 = Covering2__1 Mod 64
            Dim Covering2__3 As Integer = 0
            Covering2__3 = Covering2__2 Mod 32
            Dim Covering2__4 As Integer = 0
            Covering2__4 = Covering2__3 \ 16
            If Value And Covering2__4 < 1 Then
                ' Example: byte 15 becomes 31.
                playerDataBAL(146) = playerDataBAL(146) + 1 * 16
            ElseIf Not Value And Covering2__4 > 0 Then
                playerDataBAL(146) = playerDataBAL(146) - 1 * 16
            End If
        End Set
    End Property

    Public Property DFControl2() As Boolean
        Get
            Dim DFControl2__1 As Integer = 0
            DFControl2__1 = playerDataBAL(146) Mod 128
            Dim DFControl2__2 As Integer = 0
            DFControl2__2 = DFControl2__1 Mod 64
            Dim DFControl2__3 As Integer = 0
            ' Bit 5 of byte 146.
            DFControl2__3 = DFControl2__2 \ 32
            ' Example: byte 96 gives 96 Mod 64 = 32 and 32 \ 32 = 1, so True; byte 64 gives 0 and
            ' reads False.
            If DFControl2__3 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim DFControl2__1 As Integer = 0
            DFControl2__1 = playerDataBAL(146) Mod 128
            Dim DFControl2__2 As Integer = 0
            DFControl2__2 = DFControl2__1 Mod 64
            Dim DFControl2__3 As Integer = 0
            DFControl2__3 = DFControl2__2 \ 32
            If Value And DFControl2__3 < 1 Then
                ' Example: byte 31 becomes 63.
                playerDataBAL(146) = playerDataBAL(146) + 1 * 32
            ElseIf Not Value And DFControl2__3 > 0 Then
                playerDataBAL(146) = playerDataBAL(146) - 1 * 32
            End If
        End Set
    End Property

    Public Property PenaltyStopper2() As Boolean
        Get
            Dim PenaltyStopper2__1 As Integer = 0
            PenaltyStopper2__1 = playerDataBAL(146) Mod 128
            Dim PenaltyStopper2__2 As Integer = 0
            ' Bit 6 of byte 146.
            PenaltyStopper2__2 = PenaltyStopper2__1 \ 64
            ' Example: byte 192 gives 64 after Mod 128, so True; byte 128 gives 0 and reads False.
            If PenaltyStopper2__2 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim PenaltyStopper2__1 As Integer = 0
            PenaltyStopper2__1 = playerDataBAL(146) Mod 128
            Dim PenaltyStopper2__2 As Integer = 0
            PenaltyStopper2__2 = PenaltyStopper2__1 \ 64
            If Value And PenaltyStopper2__2 < 1 Then
                ' Example: byte 63 becomes 127.
                playerDataBAL(146) = playerDataBAL(146) + 1 * 64
            ElseIf Not Value And PenaltyStopper2__2 > 0 Then
                playerDataBAL(146) = playerDataBAL(146) - 1 * 64
            End If
        End Set
    End Property

    Public Property Stopper1on12() As Boolean
        Get
            Dim Stopper1on12__1 As Integer = 0
            ' Bit 7 of byte 146.
            Stopper1on12__1 = playerDataBAL(146) \ 128
            ' Any byte from 128 up reads True.
            If Stopper1on12__1 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim Stopper1on12__1 As Integer = 0
            Stopper1on12__1 = playerDataBAL(146) \ 128
            If Value And Stopper1on12__1 < 1 Then
                ' Example: byte 127 becomes 255; the add runs only with bit 7 clear, so the byte
                ' cannot pass 255.
                playerDataBAL(146) = playerDataBAL(146) + 1 * 128
            ElseIf Not Value And Stopper1on12__1 > 0 Then
                playerDataBAL(146) = playerDataBAL(146) - 1 * 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 148, whose low part is GoalCelebration22. The test compares with 71, so it
    ''' sees the flag only while the celebration value stays 0-71.
    ''' </summary>
    Public Property LongThrow2() As Boolean
        Get
            ' Example: byte 150 reads True, and GoalCelebration22 reads 22 from the same byte.
            If playerDataBAL(148) > 71 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerDataBAL(148) <= 71 Then
                ' Example: byte 40 becomes 168, which this getter and GoalCelebration22's both
                ' treat as the flagged form.
                playerDataBAL(148) = playerDataBAL(148) + 128
            ElseIf value = False And playerDataBAL(148) > 71 Then
                ' Example: byte 168 becomes 40.
                playerDataBAL(148) = playerDataBAL(148) - 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 147, whose low part holds GoalCelebration12 (0-71).
    ''' </summary>
    Public Property S212() As Boolean
        Get
            Dim S212__1 As Integer = 0
            ' Tests bit 7 directly with \ 128. Example: byte 150 reads True and byte 100 reads
            ' False.
            S212__1 = playerDataBAL(147) \ 128
            If S212__1 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim S212__1 As Integer = 0
            S212__1 = playerDataBAL(147) \ 128
            If Value And S212__1 < 1 Then
                ' Example: byte 30 becomes 158, and GoalCelebration12 still reads 30.
                playerDataBAL(147) = playerDataBAL(147) + 1 * 128
            ElseIf Not Value And S212__1 > 0 Then
                playerDataBAL(147) = playerDataBAL(147) - 1 * 128
            End If
        End Set
    End Property

    '153 Block  PlayerPosition
    Public Property P032() As Boolean
        Get
            ' Byte 153 holds eight flags, from high to low: P032 (bit 7), P022, P012, C01_Def2,
            ' C01_Bal2, C01_Att2 (bit 2), B153_022, B153_012 (bit 0).
            Dim P032__1 As Integer = 0
            ' Example: byte 153 = 130 gives 130 \ 128 = 1, so True.
            P032__1 = playerDataBAL(153) \ 128
            If P032__1 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim P032__1 As Integer = 0
            P032__1 = playerDataBAL(153) \ 128
            If Value And P032__1 < 1 Then
                ' Example: byte 5 becomes 133; the seven lower flags stay.
                playerDataBAL(153) = playerDataBAL(153) + 1 * 128
            ElseIf Not Value And P032__1 > 0 Then
                playerDataBAL(153) = playerDataBAL(153) - 1 * 128
            End If
        End Set
    End Property

    Public Property P022() As Boolean
        Get
            Dim P022__1 As Integer = 0
            P022__1 = playerDataBAL(153) Mod 128
            Dim P022__2 As Integer = 0
            ' Mod 128 drops P032 first, so byte 192 gives 64 \ 64 = 1, True, and byte 128 gives 0,
            ' False.
            P022__2 = P022__1 \ 64
            If P022__2 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim P022__1 As Integer = 0
            P022__1 = playerDataBAL(153) Mod 128
            Dim P022__2 As Integer = 0
            P022__2 = P022__1 \ 64
            If Value And P022__2 < 1 Then
                ' Example: byte 133 becomes 197.
                playerDataBAL(153) = playerDataBAL(153) + 1 * 64
            ElseIf Not Value And P022__2 > 0 Then
                playerDataBAL(153) = playerDataBAL(153) - 1 * 64
            End If
        End Set
    End Property


    Public Property P012() As Boolean
        Get
            Dim P012__1 As Integer = 0
            P012__1 = playerDataBAL(153) Mod 128
            Dim P012__2 As Integer = 0
            P012__2 = P012__1 Mod 64
            Dim P012__3 As Integer = 0
            ' Example: byte 100 gives 36 after Mod 64, and 36 \ 32 = 1, so True.
            P012__3 = P012__2 \ 32
            If P012__3 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim P012__1 As Integer = 0
            P012__1 = playerDataBAL(153) Mod 128
            Dim P012__2 As Integer = 0
            P012__2 = P012__1 Mod 64
            Dim P012__3 As Integer = 0
            P012__3 = P012__2 \ 32
            If Value And P012__3 < 1 Then
                ' Example: byte 16 becomes 48.
                playerDataBAL(153) = playerDataBAL(153) + 1 * 32
            ElseIf Not Value And P012__3 > 0 Then
                playerDataBAL(153) = playerDataBAL(153) - 1 * 32
            End If
        End Set
    End Property

    Public Property C01_Def2() As Boolean
        Get
            Dim C01_Def2__1 As Integer = 0
            C01_Def2__1 = playerDataBAL(153) Mod 128
            Dim C01_Def2__2 As Integer = 0
            C01_Def2__2 = C01_Def2__1 Mod 64
            Dim C01_Def2__3 As Integer = 0
            C01_Def2__3 = C01_Def2__2 Mod 32
            Dim C01_Def2__4 As Integer = 0
            ' Example: byte 20 gives 20 after Mod 32, and 20 \ 16 = 1, so True.
            C01_Def2__4 = C01_Def2__3 \ 16
            If C01_Def2__4 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim C01_Def2__1 As Integer = 0
            C01_Def2__1 = playerDataBAL(153) Mod 128
            Dim C01_Def2__2 As Integer = 0
            C01_Def2__2 = C01_Def2__1 Mod 64
            Dim C01_Def2__3 As Integer = 0
            C01_Def2__3 = C01_Def2__2 Mod 32
            Dim C01_Def2__4 As Integer = 0
            C01_Def2__4 = C01_Def2__3 \ 16
            If Value And C01_Def2__4 < 1 Then
                ' Example: byte 8 becomes 24.
                playerDataBAL(153) = playerDataBAL(153) + 1 * 16
            ElseIf Not Value And C01_Def2__4 > 0 Then
                playerDataBAL(153) = playerDataBAL(153) - 1 * 16
            End If
        End Set
    End Property


    Public Property C01_Bal2() As Boolean
        Get
            Dim C01_Bal2__1 As Integer = 0
            C01_Bal2__1 = playerDataBAL(153) Mod 128
            Dim C01_Bal2__2 As Integer = 0
            C01_Bal2__2 = C01_Bal2__1 Mod 64
            Dim C01_Bal2__3 As Integer = 0
            C01_Bal2__3 = C01_Bal2__2 Mod 32
            Dim C01_Bal2__4 As Integer = 0
            C01_Bal2__4 = C01_Bal2__3 Mod 16
            Dim C01_Bal2__5 As Integer = 0
            ' Example: byte 12 gives 12 after Mod 16, and 12 \ 8 = 1, so True.
            C01_Bal2__5 = C01_Bal2__4 \ 8
            If C01_Bal2__5 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim C01_Bal2__1 As Integer = 0
            C01_Bal2__1 = playerDataBAL(153) Mod 128
            Dim C01_Bal2__2 As Integer = 0
            C01_Bal2__2 = C01_Bal2__1 Mod 64
            Dim C01_Bal2__3 As Integer = 0
            C01_Bal2__3 = C01_Bal2__2 Mod 32
            Dim C01_Bal2__4 As Integer = 0
            C01_Bal2__4 = C01_Bal2__3 Mod 16
            Dim C01_Bal2__5 As Integer = 0
            C01_Bal2__5 = C01_Bal2__4 \ 8
            If Value And C01_Bal2__5 < 1 Then
                ' Example: byte 4 becomes 12.
                playerDataBAL(153) = playerDataBAL(153) + 1 * 8
            ElseIf Not Value And C01_Bal2__5 > 0 Then
                playerDataBAL(153) = playerDataBAL(153) - 1 * 8
            End If
        End Set

    End Property

    Public Property C01_Att2() As Boolean
        Get
            Dim C01_Att2__1 As Integer = 0
            C01_Att2__1 = playerDataBAL(153) Mod 128
            Dim C01_Att2__2 As Integer = 0
            C01_Att2__2 = C01_Att2__1 Mod 64
            Dim C01_Att2__3 As Integer = 0
            C01_Att2__3 = C01_Att2__2 Mod 32
            Dim C01_Att2__4 As Integer = 0
            C01_Att2__4 = C01_Att2__3 Mod 16
            Dim C01_Att2__5 As Integer = 0
            C01_Att2__5 = C01_Att2__4 Mod 8
            Dim C01_Att2__6 As Integer = 0
            C01_Att2__6 = C01_Att2__5 Mod 4
            Dim C01_Att2__7 As Integer = 0
            C01_Att2__7 = C01_Att2__6 Mod 2
            Dim C01_Att2__8 As Integer = 0
            C01_Att2__8 = C01_Att2__5 \ 4
            Dim C01_Att2__9 As Integer = 0
            C01_Att2__9 = C01_Att2__6 \ 2
            ' Reads bit 2 only; B153_022 and B153_012 in bits 0-1 do not affect it.
            If C01_Att2__8 > 0 Then
                ' Example: byte 6 gives 6 Mod 8 = 6 and 6 \ 4 = 1, so True; byte 3 falls to the
                ' later branches and reads False.
                Return True
            ElseIf C01_Att2__9 > 0 Then
                Return False
            ElseIf C01_Att2__7 > 0 Then
                Return False
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim C01_Att2__1 As Integer = 0
            C01_Att2__1 = playerDataBAL(153) Mod 128
            Dim C01_Att2__2 As Integer = 0
            C01_Att2__2 = C01_Att2__1 Mod 64
            Dim C01_Att2__3 As Integer = 0
            C01_Att2__3 = C01_Att2__2 Mod 32
            Dim C01_Att2__4 As Integer = 0
            C01_Att2__4 = C01_Att2__3 Mod 16
            Dim C01_Att2__5 As Integer = 0
            C01_Att2__5 = C01_Att2__4 Mod 8
            Dim C01_Att2__8 As Integer = 0
            C01_Att2__8 = C01_Att2__5 \ 4
            If Value And C01_Att2__8 < 1 Then
                ' Example: byte 3 becomes 7, setting bit 2 beside the two lower flags.
                playerDataBAL(153) = playerDataBAL(153) + 1 * 4
            ElseIf Not Value And C01_Att2__8 > 0 Then
                playerDataBAL(153) = playerDataBAL(153) - 1 * 4
            End If
        End Set
    End Property

    Public Property B153_022() As Boolean
        Get
            Dim B153_022__1 As Integer = 0
            B153_022__1 = playerDataBAL(153) Mod 128
            Dim B153_022__2 As Integer = 0
            B153_022__2 = B153_022__1 Mod 64
            Dim B153_022__3 As Integer = 0
            B153_022__3 = B153_022__2 Mod 32
            Dim B153_022__4 As Integer = 0
            B153_022__4 = B153_022__3 Mod 16
            Dim B153_022__5 As Integer = 0
            B153_022__5 = B153_022__4 Mod 8
            Dim B153_022__6 As Integer = 0
            B153_022__6 = B153_022__5 Mod 4
            Dim B153_022__7 As Integer = 0
            ' Example: byte 6 gives 6 Mod 4 = 2 and 2 \ 2 = 1, so True.
            B153_022__7 = B153_022__6 \ 2
            If B153_022__7 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim B153_022__1 As Integer = 0
            B153_022__1 = playerDataBAL(153) Mod 128
            Dim B153_022__2 As Integer = 0
            B153_022__2 = B153_022__1 Mod 64
            Dim B153_022__3 As Integer = 0
            B153_022__3 = B153_022__2 Mod 32
            Dim B153_022__4 As Integer = 0
            B153_022__4 = B153_022__3 Mod 16
            Dim B153_022__5 As Integer = 0
            B153_022__5 = B153_022__4 Mod 8
            Dim B153_022__6 As Integer = 0
            B153_022__6 = B153_022__5 Mod 4
            Dim B153_022__7 As Integer = 0
            B153_022__7 = B153_022__6 \ 2
            If Value And B153_022__7 < 1 Then
                ' Example: byte 1 becomes 3.
                playerDataBAL(153) = playerDataBAL(153) + 1 * 2
            ElseIf Not Value And B153_022__7 > 0 Then
                playerDataBAL(153) = playerDataBAL(153) - 1 * 2
            End If
        End Set
    End Property

    Public Property B153_012() As Boolean
        Get
            Dim B153_012__1 As Integer = 0
            B153_012__1 = playerDataBAL(153) Mod 128
            Dim B153_012__2 As Integer = 0
            B153_012__2 = B153_012__1 Mod 64
            Dim B153_012__3 As Integer = 0
            B153_012__3 = B153_012__2 Mod 32
            Dim B153_012__4 As Integer = 0
            B153_012__4 = B153_012__3 Mod 16
            Dim B153_012__5 As Integer = 0
            B153_012__5 = B153_012__4 Mod 8
            Dim B153_012__6 As Integer = 0
            B153_012__6 = B153_012__5 Mod 4
            Dim B153_012__7 As Integer = 0
            ' Bit 0: any odd byte reads True.
            B153_012__7 = B153_012__6 Mod 2
            If B153_012__7 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim B153_012__1 As Integer = 0
            B153_012__1 = playerDataBAL(153) Mod 128
            Dim B153_012__2 As Integer = 0
            B153_012__2 = B153_012__1 Mod 64
            Dim B153_012__3 As Integer = 0
            B153_012__3 = B153_012__2 Mod 32
            Dim B153_012__4 As Integer = 0
            B153_012__4 = B153_012__3 Mod 16
            Dim B153_012__5 As Integer = 0
            B153_012__5 = B153_012__4 Mod 8
            Dim B153_012__6 As Integer = 0
            B153_012__6 = B153_012__5 Mod 4
            Dim B153_012__7 As Integer = 0
            B153_012__7 = B153_012__6 Mod 2
            If Value And B153_012__7 < 1 Then
                ' Example: byte 6 becomes 7.
                playerDataBAL(153) = playerDataBAL(153) + 1 * 1
            ElseIf Not Value And B153_012__7 > 0 Then
                playerDataBAL(153) = playerDataBAL(153) - 1 * 1
            End If
        End Set
    End Property

    '154 Block  PlayerPosition
    Public Property P042() As Boolean
        Get
            ' Byte 154 holds eight flags, P042 in bit 0 up to P112 in bit 7, one bit per property.
            Dim P042__1 As Integer = 0
            P042__1 = playerDataBAL(154) Mod 128
            Dim P042__2 As Integer = 0
            P042__2 = P042__1 Mod 64
            Dim P042__3 As Integer = 0
            P042__3 = P042__2 Mod 32
            Dim P042__4 As Integer = 0
            P042__4 = P042__3 Mod 16
            Dim P042__5 As Integer = 0
            P042__5 = P042__4 Mod 8
            Dim P042__6 As Integer = 0
            P042__6 = P042__5 Mod 4
            Dim P042__7 As Integer = 0
            ' Example: byte 154 = 9 reads True and 8 reads False.
            P042__7 = P042__6 Mod 2
            If P042__7 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim P042__1 As Integer = 0
            P042__1 = playerDataBAL(154) Mod 128
            Dim P042__2 As Integer = 0
            P042__2 = P042__1 Mod 64
            Dim P042__3 As Integer = 0
            P042__3 = P042__2 Mod 32
            Dim P042__4 As Integer = 0
            P042__4 = P042__3 Mod 16
            Dim P042__5 As Integer = 0
            P042__5 = P042__4 Mod 8
            Dim P042__6 As Integer = 0
            P042__6 = P042__5 Mod 4
            Dim P042__7 As Integer = 0
            P042__7 = P042__6 Mod 2
            If Value And P042__7 < 1 Then
                ' Example: byte 8 becomes 9.
                playerDataBAL(154) = playerDataBAL(154) + 1 * 1
            ElseIf Not Value And P042__7 > 0 Then
                playerDataBAL(154) = playerDataBAL(154) - 1 * 1
            End If
        End Set
    End Property

    Public Property P052() As Boolean
        Get
            Dim P052__1 As Integer = 0
            P052__1 = playerDataBAL(154) Mod 128
            Dim P052__2 As Integer = 0
            P052__2 = P052__1 Mod 64
            Dim P052__3 As Integer = 0
            P052__3 = P052__2 Mod 32
            Dim P052__4 As Integer = 0
            P052__4 = P052__3 Mod 16
            Dim P052__5 As Integer = 0
            P052__5 = P052__4 Mod 8
            Dim P052__6 As Integer = 0
            P052__6 = P052__5 Mod 4
            Dim P052__7 As Integer = 0
            ' Bit 1: byte 10 gives 10 Mod 4 = 2, then 1, so True.
            P052__7 = P052__6 \ 2
            If P052__7 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim P052__1 As Integer = 0
            P052__1 = playerDataBAL(154) Mod 128
            Dim P052__2 As Integer = 0
            P052__2 = P052__1 Mod 64
            Dim P052__3 As Integer = 0
            P052__3 = P052__2 Mod 32
            Dim P052__4 As Integer = 0
            P052__4 = P052__3 Mod 16
            Dim P052__5 As Integer = 0
            P052__5 = P052__4 Mod 8
            Dim P052__6 As Integer = 0
            P052__6 = P052__5 Mod 4
            Dim P052__7 As Integer = 0
            P052__7 = P052__6 \ 2
            If Value And P052__7 < 1 Then
                ' Example: byte 9 becomes 11.
                playerDataBAL(154) = playerDataBAL(154) + 1 * 2
            ElseIf Not Value And P052__7 > 0 Then
                playerDataBAL(154) = playerDataBAL(154) - 1 * 2
            End If
        End Set
    End Property

    Public Property P062() As Boolean
        Get
            Dim P062__1 As Integer = 0
            P062__1 = playerDataBAL(154) Mod 128
            Dim P062__2 As Integer = 0
            P062__2 = P062__1 Mod 64
            Dim P062__3 As Integer = 0
            P062__3 = P062__2 Mod 32
            Dim P062__4 As Integer = 0
            P062__4 = P062__3 Mod 16
            Dim P062__5 As Integer = 0
            P062__5 = P062__4 Mod 8
            Dim P062__6 As Integer = 0
            ' Bit 2: byte 13 gives 5 after Mod 8, then 1, so True.
            P062__6 = P062__5 \ 4
            If P062__6 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim P062__1 As Integer = 0
            P062__1 = playerDataBAL(154) Mod 128
            Dim P062__2 As Integer = 0
            P062__2 = P062__1 Mod 64
            Dim P062__3 As Integer = 0
            P062__3 = P062__2 Mod 32
            Dim P062__4 As Integer = 0
            P062__4 = P062__3 Mod 16
            Dim P062__5 As Integer = 0
            P062__5 = P062__4 Mod 8
            Dim P062__6 As Integer = 0
            P062__6 = P062__5 \ 4
            If Value And P062__6 < 1 Then
                ' Example: byte 11 becomes 15.
                playerDataBAL(154) = playerDataBAL(154) + 1 * 4
            ElseIf Not Value And P062__6 > 0 Then
                playerDataBAL(154) = playerDataBAL(154) - 1 * 4
            End If
        End Set
    End Property

    Public Property P072() As Boolean
        Get
            Dim P072__1 As Integer = 0
            P072__1 = playerDataBAL(154) Mod 128
            Dim P072__2 As Integer = 0
            P072__2 = P072__1 Mod 64
            Dim P072__3 As Integer = 0
            P072__3 = P072__2 Mod 32
            Dim P072__4 As Integer = 0
            P072__4 = P072__3 Mod 16
            Dim P072__5 As Integer = 0
            ' Bit 3: byte 25 gives 9 after Mod 16, then 1, so True.
            P072__5 = P072__4 \ 8
            If P072__5 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim P072__1 As Integer = 0
            P072__1 = playerDataBAL(154) Mod 128
            Dim P072__2 As Integer = 0
            P072__2 = P072__1 Mod 64
            Dim P072__3 As Integer = 0
            P072__3 = P072__2 Mod 32
            Dim P072__4 As Integer = 0
            P072__4 = P072__3 Mod 16
            Dim P072__5 As Integer = 0
            P072__5 = P072__4 \ 8
            If Value And P072__5 < 1 Then
                ' Example: byte 17 becomes 25.
                playerDataBAL(154) = playerDataBAL(154) + 1 * 8
            ElseIf Not Value And P072__5 > 0 Then
                playerDataBAL(154) = playerDataBAL(154) - 1 * 8
            End If
        End Set
    End Property

    Public Property P082() As Boolean
        Get
            Dim P082__1 As Integer = 0
            P082__1 = playerDataBAL(154) Mod 128
            Dim P082__2 As Integer = 0
            P082__2 = P082__1 Mod 64
            Dim P082__3 As Integer = 0
            P082__3 = P082__2 Mod 32
            Dim P082__4 As Integer = 0
            ' Bit 4: byte 50 gives 18 after Mod 32, then 1, so True.
            P082__4 = P082__3 \ 16
            If P082__4 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim P082__1 As Integer = 0
            P082__1 = playerDataBAL(154) Mod 128
            Dim P082__2 As Integer = 0
            P082__2 = P082__1 Mod 64
            Dim P082__3 As Integer = 0
            P082__3 = P082__2 Mod 32
            Dim P082__4 As Integer = 0
            P082__4 = P082__3 \ 16
            If Value And P082__4 < 1 Then
                ' Example: byte 34 becomes 50.
                playerDataBAL(154) = playerDataBAL(154) + 1 * 16
            ElseIf Not Value And P082__4 > 0 Then
                playerDataBAL(154) = playerDataBAL(154) - 1 * 16
            End If
        End Set
    End Property


    Public Property P092() As Boolean
        Get
            Dim P092__1 As Integer = 0
            P092__1 = playerDataBAL(154) Mod 128
            Dim P092__2 As Integer = 0
            P092__2 = P092__1 Mod 64
            Dim P092__3 As Integer = 0
            ' Bit 5: byte 100 gives 36 after Mod 64, then 1, so True.
            P092__3 = P092__2 \ 32
            If P092__3 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim P092__1 As Integer = 0
            P092__1 = playerDataBAL(154) Mod 128
            Dim P092__2 As Integer = 0
            P092__2 = P092__1 Mod 64
            Dim P092__3 As Integer = 0
            P092__3 = P092__2 \ 32
            If Value And P092__3 < 1 Then
                ' Example: byte 68 becomes 100.
                playerDataBAL(154) = playerDataBAL(154) + 1 * 32
            ElseIf Not Value And P092__3 > 0 Then
                playerDataBAL(154) = playerDataBAL(154) - 1 * 32
            End If
        End Set
    End Property

    Public Property P102() As Boolean
        Get
            Dim P102__1 As Integer = 0
            P102__1 = playerDataBAL(154) Mod 128
            Dim P102__2 As Integer = 0
            ' Bit 6: byte 200 gives 72 after Mod 128, then 1, so True.
            P102__2 = P102__1 \ 64
            If P102__2 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim P102__1 As Integer = 0
            P102__1 = playerDataBAL(154) Mod 128
            Dim P102__2 As Integer = 0
            P102__2 = P102__1 \ 64
            If Value And P102__2 < 1 Then
                ' Example: byte 136 becomes 200.
                playerDataBAL(154) = playerDataBAL(154) + 1 * 64
            ElseIf Not Value And P102__2 > 0 Then
                playerDataBAL(154) = playerDataBAL(154) - 1 * 64
            End If
        End Set
    End Property

    Public Property P112() As Boolean
        Get
            Dim P112__1 As Integer = 0
            ' Bit 7: any byte from 128 up reads True.
            P112__1 = playerDataBAL(154) \ 128
            If P112__1 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim P112__1 As Integer = 0
            P112__1 = playerDataBAL(154) \ 128
            If Value And P112__1 < 1 Then
                ' Example: byte 72 becomes 200.
                playerDataBAL(154) = playerDataBAL(154) + 1 * 128
            ElseIf Not Value And P112__1 > 0 Then
                playerDataBAL(154) = playerDataBAL(154) - 1 * 128
            End If
        End Set
    End Property

    Public Property P122() As Boolean
        Get
            Dim P122__1 As Integer = 0
            ' Byte 155 holds eight flags, P122 in bit 0 up to P192 in bit 7.
            P122__1 = playerDataBAL(155) Mod 128
            Dim P122__2 As Integer = 0
            P122__2 = P122__1 Mod 64
            Dim P122__3 As Integer = 0
            P122__3 = P122__2 Mod 32
            Dim P122__4 As Integer = 0
            P122__4 = P122__3 Mod 16
            Dim P122__5 As Integer = 0
            P122__5 = P122__4 Mod 8
            Dim P122__6 As Integer = 0
            P122__6 = P122__5 Mod 4
            Dim P122__7 As Integer = 0
            P122__7 = P122__6 Mod 2
            ' Example: byte 155 = 3 reads True.
            If P122__7 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim P122__1 As Integer = 0
            P122__1 = playerDataBAL(155) Mod 128
            Dim P122__2 As Integer = 0
            P122__2 = P122__1 Mod 64
            Dim P122__3 As Integer = 0
            P122__3 = P122__2 Mod 32
            Dim P122__4 As Integer = 0
            P122__4 = P122__3 Mod 16
            Dim P122__5 As Integer = 0
            P122__5 = P122__4 Mod 8
            Dim P122__6 As Integer = 0
            P122__6 = P122__5 Mod 4
            Dim P122__7 As Integer = 0
            P122__7 = P122__6 Mod 2
            If Value And P122__7 < 1 Then
                ' Example: byte 2 becomes 3.
                playerDataBAL(155) = playerDataBAL(155) + 1 * 1
            ElseIf Not Value And P122__7 > 0 Then
                playerDataBAL(155) = playerDataBAL(155) - 1 * 1
            End If
        End Set
    End Property

    Public Property P132() As Boolean
        Get
            Dim P132__1 As Integer = 0
            P132__1 = playerDataBAL(155) Mod 128
            Dim P132__2 As Integer = 0
            P132__2 = P132__1 Mod 64
            Dim P132__3 As Integer = 0
            P132__3 = P132__2 Mod 32
            Dim P132__4 As Integer = 0
            P132__4 = P132__3 Mod 16
            Dim P132__5 As Integer = 0
            P132__5 = P132__4 Mod 8
            Dim P132__6 As Integer = 0
            P132__6 = P132__5 Mod 4
            Dim P132__7 As Integer = 0
            ' Bit 1: byte 3 gives 3 after Mod 4, then 1, so True.
            P132__7 = P132__6 \ 2
            If P132__7 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim P132__1 As Integer = 0
            P132__1 = playerDataBAL(155) Mod 128
            Dim P132__2 As Integer = 0
            P132__2 = P132__1 Mod 64
            Dim P132__3 As Integer = 0
            P132__3 = P132__2 Mod 32
            Dim P132__4 As Integer = 0
            P132__4 = P132__3 Mod 16
            Dim P132__5 As Integer = 0
            P132__5 = P132__4 Mod 8
            Dim P132__6 As Integer = 0
            P132__6 = P132__5 Mod 4
            Dim P132__7 As Integer = 0
            P132__7 = P132__6 \ 2
            If Value And P132__7 < 1 Then
                ' Example: byte 1 becomes 3.
                playerDataBAL(155) = playerDataBAL(155) + 1 * 2
            ElseIf Not Value And P132__7 > 0 Then
                playerDataBAL(155) = playerDataBAL(155) - 1 * 2
            End If
        End Set
    End Property


    Public Property P142() As Boolean
        Get
            Dim P142__1 As Integer = 0
            P142__1 = playerDataBAL(155) Mod 128
            Dim P142__2 As Integer = 0
            P142__2 = P142__1 Mod 64
            Dim P142__3 As Integer = 0
            P142__3 = P142__2 Mod 32
            Dim P142__4 As Integer = 0
            P142__4 = P142__3 Mod 16
            Dim P142__5 As Integer = 0
            P142__5 = P142__4 Mod 8
            Dim P142__6 As Integer = 0
            ' Bit 2: byte 4 gives 4 after Mod 8, then 1, so True.
            P142__6 = P142__5 \ 4
            If P142__6 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim P142__1 As Integer = 0
            P142__1 = playerDataBAL(155) Mod 128
            Dim P142__2 As Integer = 0
            P142__2 = P142__1 Mod 64
            Dim P142__3 As Integer = 0
            P142__3 = P142__2 Mod 32
            Dim P142__4 As Integer = 0
            P142__4 = P142__3 Mod 16
            Dim P142__5 As Integer = 0
            P142__5 = P142__4 Mod 8
            Dim P142__6 As Integer = 0
            P142__6 = P142__5 \ 4
            If Value And P142__6 < 1 Then
                ' Example: byte 3 becomes 7.
                playerDataBAL(155) = playerDataBAL(155) + 1 * 4
            ElseIf Not Value And P142__6 > 0 Then
                playerDataBAL(155) = playerDataBAL(155) - 1 * 4
            End If
        End Set
    End Property


    Public Property P152() As Boolean
        Get
            Dim P152__1 As Integer = 0
            P152__1 = playerDataBAL(155) Mod 128
            Dim P152__2 As Integer = 0
            P152__2 = P152__1 Mod 64
            Dim P152__3 As Integer = 0
            P152__3 = P152__2 Mod 32
            Dim P152__4 As Integer = 0
            P152__4 = P152__3 Mod 16
            Dim P152__5 As Integer = 0
            ' Bit 3: byte 12 gives 12 after Mod 16, then 1, so True.
            P152__5 = P152__4 \ 8
            If P152__5 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim P152__1 As Integer = 0
            P152__1 = playerDataBAL(155) Mod 128
            Dim P152__2 As Integer = 0
            P152__2 = P152__1 Mod 64
            Dim P152__3 As Integer = 0
            P152__3 = P152__2 Mod 32
            Dim P152__4 As Integer = 0
            P152__4 = P152__3 Mod 16
            Dim P152__5 As Integer = 0
            P152__5 = P152__4 \ 8
            If Value And P152__5 < 1 Then
                ' Example: byte 7 becomes 15.
                playerDataBAL(155) = playerDataBAL(155) + 1 * 8
            ElseIf Not Value And P152__5 > 0 Then
                playerDataBAL(155) = playerDataBAL(155) - 1 * 8
            End If
        End Set
    End Property

    Public Property P162() As Boolean
        Get
            Dim P162__1 As Integer = 0
            P162__1 = playerDataBAL(155) Mod 128
            Dim P162__2 As Integer = 0
            P162__2 = P162__1 Mod 64
            Dim P162__3 As Integer = 0
            P162__3 = P162__2 Mod 32
            Dim P162__4 As Integer = 0
            ' Bit 4: byte 16 gives 16 after Mod 32, then 1, so True.
            P162__4 = P162__3 \ 16
            If P162__4 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim P162__1 As Integer = 0
            P162__1 = playerDataBAL(155) Mod 128
            Dim P162__2 As Integer = 0
            P162__2 = P162__1 Mod 64
            Dim P162__3 As Integer = 0
            P162__3 = P162__2 Mod 32
            Dim P162__4 As Integer = 0
            P162__4 = P162__3 \ 16
            If Value And P162__4 < 1 Then
                ' Example: byte 1 becomes 17.
                playerDataBAL(155) = playerDataBAL(155) + 1 * 16
            ElseIf Not Value And P162__4 > 0 Then
                playerDataBAL(155) = playerDataBAL(155) - 1 * 16
            End If
        End Set
    End Property

    Public Property P172() As Boolean
        Get
            Dim P172__1 As Integer = 0
            P172__1 = playerDataBAL(155) Mod 128
            Dim P172__2 As Integer = 0
            P172__2 = P172__1 Mod 64
            Dim P172__3 As Integer = 0
            ' Bit 5: byte 32 gives 32 after Mod 64, then 1, so True.
            P172__3 = P172__2 \ 32
            If P172__3 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim P172__1 As Integer = 0
            P172__1 = playerDataBAL(155) Mod 128
            Dim P172__2 As Integer = 0
            P172__2 = P172__1 Mod 64
            Dim P172__3 As Integer = 0
            P172__3 = P172__2 \ 32
            If Value And P172__3 < 1 Then
                ' Example: byte 2 becomes 34.
                playerDataBAL(155) = playerDataBAL(155) + 1 * 32
            ElseIf Not Value And P172__3 > 0 Then
                playerDataBAL(155) = playerDataBAL(155) - 1 * 32
            End If
        End Set
    End Property


    Public Property P182() As Boolean
        Get
            Dim P182__1 As Integer = 0
            P182__1 = playerDataBAL(155) Mod 128
            Dim P182__2 As Integer = 0
            ' Bit 6: byte 64 reads True, while byte 128 gives 0 after Mod 128 and reads False.
            P182__2 = P182__1 \ 64
            If P182__2 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim P182__1 As Integer = 0
            P182__1 = playerDataBAL(155) Mod 128
            Dim P182__2 As Integer = 0
            P182__2 = P182__1 \ 64
            If Value And P182__2 < 1 Then
                ' Example: byte 128 becomes 192.
                playerDataBAL(155) = playerDataBAL(155) + 1 * 64
            ElseIf Not Value And P182__2 > 0 Then
                playerDataBAL(155) = playerDataBAL(155) - 1 * 64
            End If
        End Set
    End Property

    Public Property P192() As Boolean
        Get
            Dim P192__1 As Integer = 0
            ' Bit 7: any byte from 128 up reads True.
            P192__1 = playerDataBAL(155) \ 128
            If P192__1 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim P192__1 As Integer = 0
            P192__1 = playerDataBAL(155) \ 128
            If Value And P192__1 < 1 Then
                ' Example: byte 64 becomes 192.
                playerDataBAL(155) = playerDataBAL(155) + 1 * 128
            ElseIf Not Value And P192__1 > 0 Then
                playerDataBAL(155) = playerDataBAL(155) - 1 * 128
            End If
        End Set
    End Property

    Public Property P202() As Boolean
        Get
            Dim P202__1 As Integer = 0
            ' Byte 157: P202 is bit 0 and P212 is bit 1.
            P202__1 = playerDataBAL(157) Mod 128
            Dim P202__2 As Integer = 0
            P202__2 = P202__1 Mod 64
            Dim P202__3 As Integer = 0
            P202__3 = P202__2 Mod 32
            Dim P202__4 As Integer = 0
            P202__4 = P202__3 Mod 16
            Dim P202__5 As Integer = 0
            P202__5 = P202__4 Mod 8
            Dim P202__6 As Integer = 0
            P202__6 = P202__5 Mod 4
            Dim P202__7 As Integer = 0
            P202__7 = P202__6 Mod 2
            ' Example: byte 157 = 1 reads True. No property in this class uses bits 2-7 of byte
            ' 157.
            If P202__7 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim P202__1 As Integer = 0
            P202__1 = playerDataBAL(157) Mod 128
            Dim P202__2 As Integer = 0
            P202__2 = P202__1 Mod 64
            Dim P202__3 As Integer = 0
            P202__3 = P202__2 Mod 32
            Dim P202__4 As Integer = 0
            P202__4 = P202__3 Mod 16
            Dim P202__5 As Integer = 0
            P202__5 = P202__4 Mod 8
            Dim P202__6 As Integer = 0
            P202__6 = P202__5 Mod 4
            Dim P202__7 As Integer = 0
            P202__7 = P202__6 Mod 2
            If Value And P202__7 < 1 Then
                ' Example: byte 2 becomes 3.
                playerDataBAL(157) = playerDataBAL(157) + 1 * 1
            ElseIf Not Value And P202__7 > 0 Then
                playerDataBAL(157) = playerDataBAL(157) - 1 * 1
            End If
        End Set
    End Property

    Public Property P212() As Boolean
        Get
            Dim P212__1 As Integer = 0
            P212__1 = playerDataBAL(157) Mod 128
            Dim P212__2 As Integer = 0
            P212__2 = P212__1 Mod 64
            Dim P212__3 As Integer = 0
            P212__3 = P212__2 Mod 32
            Dim P212__4 As Integer = 0
            P212__4 = P212__3 Mod 16
            Dim P212__5 As Integer = 0
            P212__5 = P212__4 Mod 8
            Dim P212__6 As Integer = 0
            P212__6 = P212__5 Mod 4
            Dim P212__7 As Integer = 0
            ' Bit 1: byte 2 reads True and byte 1 reads False.
            P212__7 = P212__6 \ 2
            If P212__7 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim P212__1 As Integer = 0
            P212__1 = playerDataBAL(157) Mod 128
            Dim P212__2 As Integer = 0
            P212__2 = P212__1 Mod 64
            Dim P212__3 As Integer = 0
            P212__3 = P212__2 Mod 32
            Dim P212__4 As Integer = 0
            P212__4 = P212__3 Mod 16
            Dim P212__5 As Integer = 0
            P212__5 = P212__4 Mod 8
            Dim P212__6 As Integer = 0
            P212__6 = P212__5 Mod 4
            Dim P212__7 As Integer = 0
            P212__7 = P212__6 \ 2
            If Value And P212__7 < 1 Then
                ' Example: byte 1 becomes 3.
                playerDataBAL(157) = playerDataBAL(157) + 1 * 2
            ElseIf Not Value And P212__7 > 0 Then
                playerDataBAL(157) = playerDataBAL(157) - 1 * 2
            End If
        End Set
    End Property

    Public Property DribblingStyle2() As Integer
        Get
            ' Bits 0-1 of byte 117, stored minus one, so 1-4. A value above 4 carries into
            ' DropKickStyle2.
            Dim DribblingStyle__1 As Integer = 0
            DribblingStyle__1 = playerDataBAL(117) Mod 16
            Dim DribblingStyle__2 As Integer = 0
            ' Example: byte 117 = 165 gives 165 Mod 16 = 5 and 5 Mod 4 = 1, which reads 2.
            DribblingStyle__2 = DribblingStyle__1 Mod 4
            Return DribblingStyle__2 + 1
        End Get
        Set(ByVal Value As Integer)
            Dim DribblingStyle__1 As Integer = 0
            DribblingStyle__1 = playerDataBAL(117) Mod 16
            Dim DribblingStyle__2 As Integer = 0
            DribblingStyle__2 = DribblingStyle__1 Mod 4
            ' Example: byte 165 set to 4 writes 165 - 1 + 3 = 167; the high nibble (Registered2)
            ' and bits 2-3 are unchanged.
            playerDataBAL(117) = playerDataBAL(117) - DribblingStyle__2 * 1 + (Value - 1) * 1
        End Set
    End Property

    Public Property PenaltyKickStyle2() As Integer
        Get
            Dim PenaltyKickStyle__1 As Integer = 0
            ' Bits 5-7 of byte 116, stored minus one, so 1-8. Nine or more pushes the byte past
            ' 255 and throws.
            PenaltyKickStyle__1 = playerDataBAL(116) \ 32
            ' Example: byte 116 = 165 gives 165 \ 32 = 5, which reads 6.
            Return PenaltyKickStyle__1 + 1
        End Get
        Set(ByVal Value As Integer)
            Dim PenaltyKickStyle__1 As Integer = 0
            PenaltyKickStyle__1 = playerDataBAL(116) \ 32
            ' Example: byte 165 set to 2 writes 165 - 160 + 32 = 37, and bits 0-4 keep their 5.
            playerDataBAL(116) = playerDataBAL(116) - PenaltyKickStyle__1 * 32 + (Value - 1) * 32
        End Set
    End Property

 
    Public Property DropKickStyle2() As String
        Get
            Dim DropKickStyle__1 As Integer = 0
            DropKickStyle__1 = playerDataBAL(117) Mod 16
            Dim DropKickStyle__2 As Integer = 0
            ' Bits 2-3 of byte 117, stored minus one, so 1-4. The property is declared as String:
            ' the Get turns the number into text ("1"-"4"), and the Set converts the text back, so
            ' non-numeric text throws InvalidCastException.
            DropKickStyle__2 = DropKickStyle__1 \ 4
            ' Example: byte 117 = 165 gives 5 \ 4 = 1, returned as the text "2".
            Return DropKickStyle__2 + 1
        End Get
        Set(ByVal Value As String)
            Dim DropKickStyle__1 As Integer = 0
            DropKickStyle__1 = playerDataBAL(117) Mod 16
            Dim DropKickStyle__2 As Integer = 0
            DropKickStyle__2 = DropKickStyle__1 \ 4
            ' Example: byte 165 set to "3" writes 165 - 4 + 8 = 169, and 169 Mod 16 = 9, 9 \ 4 = 2
            ' reads back "3"; bits 0-1 and the high nibble stay.
            playerDataBAL(117) = playerDataBAL(117) - DropKickStyle__2 * 4 + (Value - 1) * 4
        End Set
    End Property

    Public Property FreeKickStyle2() As Integer
        Get
            Dim FreeKickStyle__1 As Integer = 0
            FreeKickStyle__1 = playerDataBAL(116) Mod 32
            Dim FreeKickStyle__2 As Integer = 0
            ' Bits 1-4 of byte 116, stored minus one, so 1-16, between the foot bit and
            ' PenaltyKickStyle2. Example: byte 37 gives 37 Mod 32 = 5 and 5 \ 2 = 2, which reads
            ' 3.
            FreeKickStyle__2 = FreeKickStyle__1 \ 2
            Return FreeKickStyle__2 + 1
        End Get
        Set(ByVal Value As Integer)
            Dim FreeKickStyle__1 As Integer = 0
            FreeKickStyle__1 = playerDataBAL(116) Mod 32
            Dim FreeKickStyle__2 As Integer = 0
            FreeKickStyle__2 = FreeKickStyle__1 \ 2
            ' Example: byte 37 (code 2) set to 5 writes 37 - 4 + 8 = 41, and 41 Mod 32 = 9, 9 \ 2
            ' = 4 reads back 5, with bit 0 and bits 5-7 unchanged.
            playerDataBAL(116) = playerDataBAL(116) - FreeKickStyle__2 * 2 + (Value - 1) * 2
        End Set
    End Property

    '147 Block  GoalCelebration1
    Public Property GoalCelebration12() As Integer
        Get
            ' Byte 147 without its bit 7, which is S212. Values must stay 0-71, because anything
            ' above 71 reads as the flagged form.
            If playerDataBAL(147) <= 71 Then
                ' Example: byte 60 reads 60, and byte 190 reads 62 with S212 True.
                Return playerDataBAL(147)
            Else : Return playerDataBAL(147) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            ' Keeps bit 7 (S212) as found.
            If playerDataBAL(147) <= 71 Then
                ' Example: with S212 set (byte 190), writing 10 stores 138.
                playerDataBAL(147) = value
            Else : playerDataBAL(147) = value + 128
            End If
        End Set
    End Property

    '148 Block  GoalCelebration2
    Public Property GoalCelebration22() As Integer
        Get
            ' Byte 148 without its bit 7, which is LongThrow2. The same 0-71 limit applies.
            If playerDataBAL(148) <= 71 Then
                ' Example: byte 133 reads 5 with LongThrow2 True.
                Return playerDataBAL(148)
            Else : Return playerDataBAL(148) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            ' Keeps bit 7 (LongThrow2) as found.
            If playerDataBAL(148) <= 71 Then
                ' Example: unflagged, writing 71 stores 71, the top of the range.
                playerDataBAL(148) = value
            Else : playerDataBAL(148) = value + 128
            End If
        End Set
    End Property

    Public Property FlipFlap2() As Boolean
        Get
            Dim FlipFlap__1 As Integer = 0
            ' Tests byte 149 \ 64, so any value from 64 up reads True, including one with only bit
            ' 7 set. Bits 0-2 are Reputation2, bit 5 is Cruyff_Turn2, and the Reputation2 setter
            ' changes only bits 0-2.
            FlipFlap__1 = playerDataBAL(149) \ 64
            If FlipFlap__1 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim FlipFlap__1 As Integer = 0
            ' The setter looks at bit 6 alone, (byte \ 64) Mod 2. Example: byte 101 (bits 6, 5, 2
            ' and 0) set to False becomes 37, keeping Cruyff_Turn2 and a reputation of 5.
            FlipFlap__1 = (playerDataBAL(149) \ 64) Mod 2
            If Value And FlipFlap__1 < 1 Then
                ' Example: byte 37 becomes 101.
                playerDataBAL(149) = playerDataBAL(149) + 1 * 64
            ElseIf Not Value And FlipFlap__1 > 0 Then
                playerDataBAL(149) = playerDataBAL(149) - 1 * 64
            End If
        End Set
    End Property

  

    Public Property CR72() As Boolean
        Get
            Dim CR72__1 As Integer = 0
            ' Bits 6-7 of byte 151, read together like FlipFlap2. Bits 1-3 hold the curling shot
            ' and the two roulettes.
            CR72__1 = playerDataBAL(151) \ 64
            ' Example: byte 151 = 64 and byte 151 = 128 both read True, and byte 14 reads False.
            If CR72__1 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim CR72__1 As Integer = 0
            CR72__1 = playerDataBAL(151) \ 64
            If Value And CR72__1 < 1 Then
                ' Example: byte 14 (bits 1-3) becomes 78, and the three moves in bits 1-3 stay
                ' set.
                playerDataBAL(151) = playerDataBAL(151) + 1 * 64
            ElseIf Not Value And CR72__1 > 0 Then
                playerDataBAL(151) = playerDataBAL(151) - 1 * 64
            End If
        End Set
    End Property

    Public Property Cruyff_Turn2() As Boolean
        Get
            Dim Cruyff_Turn__1 As Integer = 0
            Cruyff_Turn__1 = playerDataBAL(149) Mod 128
            Dim Cruyff_Turn__2 As Integer = 0
            Cruyff_Turn__2 = Cruyff_Turn__1 Mod 64
            Dim Cruyff_Turn__3 As Integer = 0
            ' Bit 5 of byte 149.
            Cruyff_Turn__3 = Cruyff_Turn__2 \ 32
            ' Example: byte 165 gives 37, 37, then 37 \ 32 = 1, so True.
            If Cruyff_Turn__3 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim Cruyff_Turn__1 As Integer = 0
            Cruyff_Turn__1 = playerDataBAL(149) Mod 128
            Dim Cruyff_Turn__2 As Integer = 0
            Cruyff_Turn__2 = Cruyff_Turn__1 Mod 64
            Dim Cruyff_Turn__3 As Integer = 0
            Cruyff_Turn__3 = Cruyff_Turn__2 \ 32
            If Value And Cruyff_Turn__3 < 1 Then
                ' Example: byte 69 becomes 101, leaving FlipFlap2's bit 6 and the reputation 5.
                playerDataBAL(149) = playerDataBAL(149) + 1 * 32
            ElseIf Not Value And Cruyff_Turn__3 > 0 Then
                playerDataBAL(149) = playerDataBAL(149) - 1 * 32
            End If
        End Set
    End Property

    Public Property Chip_Ball2() As Boolean
        Get
            Dim Chip_Ball__1 As Integer = 0
            ' Bit 1 of byte 152; bit 0 is Special_Step_Over2.
            Chip_Ball__1 = playerDataBAL(152) Mod 8
            Dim Chip_Ball__2 As Integer = 0
            Chip_Ball__2 = Chip_Ball__1 Mod 4
            Dim Chip_Ball__3 As Integer = 0
            Chip_Ball__3 = Chip_Ball__2 \ 2
            ' Example: byte 152 = 6 gives 6 Mod 8 = 6, 6 Mod 4 = 2 and 2 \ 2 = 1, so True. No
            ' property here uses bits 2-7 of byte 152.
            If Chip_Ball__3 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim Chip_Ball__1 As Integer = 0
            Chip_Ball__1 = playerDataBAL(152) Mod 8
            Dim Chip_Ball__2 As Integer = 0
            Chip_Ball__2 = Chip_Ball__1 Mod 4
            Dim Chip_Ball__3 As Integer = 0
            Chip_Ball__3 = Chip_Ball__2 \ 2
            If Value And Chip_Ball__3 < 1 Then
                ' Example: byte 1 becomes 3.
                playerDataBAL(152) = playerDataBAL(152) + 1 * 2
            ElseIf Not Value And Chip_Ball__3 > 0 Then
                playerDataBAL(152) = playerDataBAL(152) - 1 * 2
            End If
        End Set
    End Property



    Public Property Special_Step_Over2() As Boolean
        Get
            Dim Special_Step_Over__1 As Integer = 0
            Special_Step_Over__1 = playerDataBAL(152) Mod 8
            Dim Special_Step_Over__2 As Integer = 0
            Special_Step_Over__2 = Special_Step_Over__1 Mod 4
            Dim Special_Step_Over__3 As Integer = 0
            ' Bit 0 of byte 152.
            Special_Step_Over__3 = Special_Step_Over__2 Mod 2
            ' Any odd byte 152 reads True.
            If Special_Step_Over__3 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim Special_Step_Over__1 As Integer = 0
            Special_Step_Over__1 = playerDataBAL(152) Mod 8
            Dim Special_Step_Over__2 As Integer = 0
            Special_Step_Over__2 = Special_Step_Over__1 Mod 4
            Dim Special_Step_Over__3 As Integer = 0
            Special_Step_Over__3 = Special_Step_Over__2 Mod 2
            If Value And Special_Step_Over__3 < 1 Then
                ' Example: byte 2 becomes 3, and Chip_Ball2 stays set.
                playerDataBAL(152) = playerDataBAL(152) + 1 * 1
            ElseIf Not Value And Special_Step_Over__3 > 0 Then
                playerDataBAL(152) = playerDataBAL(152) - 1 * 1
            End If
        End Set
    End Property

    Public Property One_Footed_Roulette2() As Boolean
        Get
            Dim One_Footed_Roulette__1 As Integer = 0
            One_Footed_Roulette__1 = playerDataBAL(151) Mod 64
            Dim One_Footed_Roulette__2 As Integer = 0
            One_Footed_Roulette__2 = One_Footed_Roulette__1 Mod 32
            Dim One_Footed_Roulette__3 As Integer = 0
            One_Footed_Roulette__3 = One_Footed_Roulette__2 Mod 16
            Dim One_Footed_Roulette__4 As Integer = 0
            ' Bit 3 of byte 151.
            One_Footed_Roulette__4 = One_Footed_Roulette__3 \ 8
            ' Example: byte 151 = 78 gives 14, 14, 14 and 14 \ 8 = 1, so True.
            If One_Footed_Roulette__4 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim One_Footed_Roulette__1 As Integer = 0
            One_Footed_Roulette__1 = playerDataBAL(151) Mod 64
            Dim One_Footed_Roulette__2 As Integer = 0
            One_Footed_Roulette__2 = One_Footed_Roulette__1 Mod 32
            Dim One_Footed_Roulette__3 As Integer = 0
            One_Footed_Roulette__3 = One_Footed_Roulette__2 Mod 16
            Dim One_Footed_Roulette__4 As Integer = 0
            One_Footed_Roulette__4 = One_Footed_Roulette__3 \ 8
            If Value And One_Footed_Roulette__4 < 1 Then
                ' Example: byte 6 becomes 14.
                playerDataBAL(151) = playerDataBAL(151) + 1 * 8
            ElseIf Not Value And One_Footed_Roulette__4 > 0 Then
                playerDataBAL(151) = playerDataBAL(151) - 1 * 8
            End If
        End Set
    End Property

    Public Property Classical_Roulette2() As Boolean
        Get
            Dim Classical_Roulette__1 As Integer = 0
            Classical_Roulette__1 = playerDataBAL(151) Mod 64
            Dim Classical_Roulette__2 As Integer = 0
            Classical_Roulette__2 = Classical_Roulette__1 Mod 32
            Dim Classical_Roulette__3 As Integer = 0
            Classical_Roulette__3 = Classical_Roulette__2 Mod 16
            Dim Classical_Roulette__4 As Integer = 0
            Classical_Roulette__4 = Classical_Roulette__3 Mod 8
            Dim Classical_Roulette__5 As Integer = 0
            ' Bit 2 of byte 151.
            Classical_Roulette__5 = Classical_Roulette__4 \ 4
            ' Example: byte 14 gives 14 Mod 8 = 6 and 6 \ 4 = 1, so True.
            If Classical_Roulette__5 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim Classical_Roulette__1 As Integer = 0
            Classical_Roulette__1 = playerDataBAL(151) Mod 64
            Dim Classical_Roulette__2 As Integer = 0
            Classical_Roulette__2 = Classical_Roulette__1 Mod 32
            Dim Classical_Roulette__3 As Integer = 0
            Classical_Roulette__3 = Classical_Roulette__2 Mod 16
            Dim Classical_Roulette__4 As Integer = 0
            Classical_Roulette__4 = Classical_Roulette__3 Mod 8
            Dim Classical_Roulette__5 As Integer = 0
            Classical_Roulette__5 = Classical_Roulette__4 \ 4
            If Value And Classical_Roulette__5 < 1 Then
                ' Example: byte 10 becomes 14.
                playerDataBAL(151) = playerDataBAL(151) + 1 * 4
            ElseIf Not Value And Classical_Roulette__5 > 0 Then
                playerDataBAL(151) = playerDataBAL(151) - 1 * 4
            End If
        End Set
    End Property

    Public Property Special_Curling_Shot2() As Boolean
        Get
            Dim Special_Curling_Shot__1 As Integer = 0
            Special_Curling_Shot__1 = playerDataBAL(151) Mod 64
            Dim Special_Curling_Shot__2 As Integer = 0
            Special_Curling_Shot__2 = Special_Curling_Shot__1 Mod 32
            Dim Special_Curling_Shot__3 As Integer = 0
            Special_Curling_Shot__3 = Special_Curling_Shot__2 Mod 16
            Dim Special_Curling_Shot__4 As Integer = 0
            Special_Curling_Shot__4 = Special_Curling_Shot__3 Mod 8
            Dim Special_Curling_Shot__5 As Integer = 0
            Special_Curling_Shot__5 = Special_Curling_Shot__4 Mod 4
            Dim Special_Curling_Shot__6 As Integer = 0
            ' Bit 1 of byte 151.
            Special_Curling_Shot__6 = Special_Curling_Shot__5 \ 2
            ' Example: byte 14 gives 14 Mod 4 = 2 and 2 \ 2 = 1, so True. No property here uses
            ' bits 0, 4 or 5 of byte 151.
            If Special_Curling_Shot__6 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim Special_Curling_Shot__1 As Integer = 0
            Special_Curling_Shot__1 = playerDataBAL(151) Mod 64
            Dim Special_Curling_Shot__2 As Integer = 0
            Special_Curling_Shot__2 = Special_Curling_Shot__1 Mod 32
            Dim Special_Curling_Shot__3 As Integer = 0
            Special_Curling_Shot__3 = Special_Curling_Shot__2 Mod 16
            Dim Special_Curling_Shot__4 As Integer = 0
            Special_Curling_Shot__4 = Special_Curling_Shot__3 Mod 8
            Dim Special_Curling_Shot__5 As Integer = 0
            Special_Curling_Shot__5 = Special_Curling_Shot__4 Mod 4
            Dim Special_Curling_Shot__6 As Integer = 0
            Special_Curling_Shot__6 = Special_Curling_Shot__5 \ 2
            If Value And Special_Curling_Shot__6 < 1 Then
                ' Example: byte 12 becomes 14.
                playerDataBAL(151) = playerDataBAL(151) + 1 * 2
            ElseIf Not Value And Special_Curling_Shot__6 > 0 Then
                playerDataBAL(151) = playerDataBAL(151) - 1 * 2
            End If
        End Set
    End Property

    ''' <summary>
    ''' A 16-bit word at bytes 164-165. The slot is the low 11 bits (0-2047), and the upper 5 bits
    ''' are kept on write.
    ''' </summary>
    Public Property HairSlot2() As Integer
        Get
            Dim HairSlot__1 As Integer = 0
            ' Read unsigned in the machine's byte order, like Nationality2, so the word is
            ' 0-65535.
            HairSlot__1 = BitConverter.ToUInt16(playerDataBAL, 164)
            Dim HairSlot__2 As Integer = 0
            HairSlot__2 = BitConverter.ToUInt16(playerDataBAL, 164) Mod 4096
            Dim HairSlot__3 As Integer = 0
            ' Only this result is returned: word 2565 gives 2565 - 2048 = 517.
            HairSlot__3 = BitConverter.ToUInt16(playerDataBAL, 164) Mod 2048
            Return HairSlot__3
        End Get
        Set(ByVal Value As Integer)
            Dim HairSlot__1 As Integer = 0
            HairSlot__1 = BitConverter.ToUInt16(playerDataBAL, 164)
            Dim HairSlot__2 As Integer = 0
            HairSlot__2 = BitConverter.ToUInt16(playerDataBAL, 164) Mod 4096
            Dim HairSlot__3 As Integer = 0
            HairSlot__3 = BitConverter.ToUInt16(playerDataBAL, 164) Mod 2048
            ' Example: word 2565 holds slot 517 (2565 Mod 2048), and setting 20 writes 2565 - 517
            ' + 20 = 2068. Values above 2047 carry into the kept bits.
            Buffer.BlockCopy(BitConverter.GetBytes(HairSlot__1 - HairSlot__3 + Value), 0, playerDataBAL, 164, 2)
        End Set
    End Property

    ''' <summary>
    ''' Worked out from bytes 163 and 215 with the same bands FaceMode2 uses. It is True only for
    ''' bands 81-88, 209-216, 97-104 and 225-232 with byte 215 at 0-31. A pair that matches no rule
    ''' falls off the end of the Get and reads False.
    ''' </summary>
    Public Property HasLinkedHair2() As Boolean
        Get
            Dim IsException As Integer
            Dim IsException2 As Integer

            ' Most bands from 129 up are a lower band plus 128, the Tape2 bit: 145-152 is 17-24
            ' plus 128, 161-168 is 33-40, 209-216 is 81-88 and 225-232 is 97-104, and each pair
            ' gives the same answer here.
            IsException = (playerDataBAL(163))
            IsException2 = (playerDataBAL(215))
            ' With byte 215 in 0-31 or 96-127, the Default bands 1-8 and 129-144 return False here
            ' before any other band is looked at.
            If (IsException >= 1 And IsException <= 8) And (IsException2 >= 0 And IsException2 <= 31) Then Return False
            If (IsException >= 1 And IsException <= 8) And (IsException2 >= 96 And IsException2 <= 127) Then Return False

            If (IsException >= 129 And IsException <= 144) And (IsException2 >= 0 And IsException2 <= 31) Then Return False
            If (IsException >= 129 And IsException <= 144) And (IsException2 >= 96 And IsException2 <= 127) Then Return False

            If (IsException >= 17 And IsException <= 24) And (IsException2 >= 0 And IsException2 <= 31) Then Return False
            If (IsException >= 145 And IsException <= 152) And (IsException2 >= 0 And IsException2 <= 31) Then Return False
            ' Example: 163 = 83 with 215 = 10 reads True, while 163 = 20 with the same 215
            ' returned False one rule earlier.
            If (IsException >= 81 And IsException <= 88) And (IsException2 >= 0 And IsException2 <= 31) Then Return True
            If (IsException >= 209 And IsException <= 216) And (IsException2 >= 0 And IsException2 <= 31) Then Return True

            ' Byte 215 = 128 returns False here, before the Scan rules are reached.
            If (IsException2 = 128) Then Return False

            If (IsException >= 33 And IsException <= 40) And (IsException2 >= 0 And IsException2 <= 31) Then Return False
            If (IsException >= 161 And IsException <= 168) And (IsException2 >= 0 And IsException2 <= 31) Then Return False

            ' Example: 163 = 99 with 215 = 0 reads True.
            If (IsException >= 97 And IsException <= 104) And (IsException2 >= 0 And IsException2 <= 31) Then Return True
            If (IsException >= 225 And IsException <= 232) And (IsException2 >= 0 And IsException2 <= 31) Then Return True
        End Get
        Set(ByVal value As Boolean)
            ' Stores only into HasLinkedHair3. The Get never reads that field, so assigning here
            ' does not change what HasLinkedHair2 returns.
            HasLinkedHair3 = value
        End Set
    End Property

    ''' <summary>
    ''' Assigned by HasLinkedHair2's setter, or directly since the field is public, and read only by
    ''' FaceMode2's Special branch, which uses it to choose between the 81-88 and 17-24 bands.
    ''' </summary>
    Public HasLinkedHair3 As Boolean

    ''' <summary>
    ''' Same layout as HairSlot2, on the word at bytes 166-167.
    ''' </summary>
    Public Property FaceSlot2() As Integer
        Get
            Dim FaceSlot__1 As Integer = 0
            FaceSlot__1 = BitConverter.ToUInt16(playerDataBAL, 166)
            Dim FaceSlot__2 As Integer = 0
            FaceSlot__2 = BitConverter.ToUInt16(playerDataBAL, 166) Mod 4096
            Dim FaceSlot__3 As Integer = 0
            ' Example: word 40000 gives 40000 - 19 × 2048 = 1088.
            FaceSlot__3 = BitConverter.ToUInt16(playerDataBAL, 166) Mod 2048
            Return FaceSlot__3
        End Get
        Set(ByVal Value As Integer)
            ' Example: word 40000 set to 5 writes 40000 - 1088 + 5 = 38917, which reads back 5
            ' with the top five bits unchanged.
            Dim FaceSlot__1 As Integer = 0
            FaceSlot__1 = BitConverter.ToUInt16(playerDataBAL, 166)
            Dim FaceSlot__2 As Integer = 0
            FaceSlot__2 = BitConverter.ToUInt16(playerDataBAL, 166) Mod 4096
            Dim FaceSlot__3 As Integer = 0
            FaceSlot__3 = BitConverter.ToUInt16(playerDataBAL, 166) Mod 2048
            ' Same arithmetic as HairSlot2: the upper 5 bits stay and the value must be 0-2047.
            Buffer.BlockCopy(BitConverter.GetBytes(FaceSlot__1 - FaceSlot__3 + Value), 0, playerDataBAL, 166, 2)
        End Set
    End Property

    ''' <summary>
    ''' True only for the Special bands 17-24, 145-152, 81-88 and 209-216 with byte 215 at 0-31.
    ''' Every other pair, matched by a rule or not, reads False.
    ''' </summary>
    Public Property HasLinkedFace2() As Boolean
        Get
            Dim IsException As Integer
            Dim IsException2 As Integer

            IsException = (playerDataBAL(163))
            IsException2 = (playerDataBAL(215))

            ' Example: 163 = 5 with 215 = 100 reads False, as every Default pair does.
            If (IsException >= 1 And IsException <= 8) And (IsException2 >= 0 And IsException2 <= 31) Then Return False
            If (IsException >= 1 And IsException <= 8) And (IsException2 >= 96 And IsException2 <= 127) Then Return False

            If (IsException >= 129 And IsException <= 144) And (IsException2 >= 0 And IsException2 <= 31) Then Return False
            If (IsException >= 129 And IsException <= 144) And (IsException2 >= 96 And IsException2 <= 127) Then Return False


            ' Example: 163 = 20 with 215 = 5 reads True, and 163 = 99 with the same 215 reaches
            ' the Scan rules below and reads False.
            If (IsException >= 17 And IsException <= 24) And (IsException2 >= 0 And IsException2 <= 31) Then Return True
            If (IsException >= 145 And IsException <= 152) And (IsException2 >= 0 And IsException2 <= 31) Then Return True
            If (IsException >= 81 And IsException <= 88) And (IsException2 >= 0 And IsException2 <= 31) Then Return True
            If (IsException >= 209 And IsException <= 216) And (IsException2 >= 0 And IsException2 <= 31) Then Return True

            ' Byte 215 = 128 reads False even when byte 163 is in a Special band, because those
            ' rules need byte 215 at 0-31.
            If (IsException2 = 128) Then Return False

            If (IsException >= 33 And IsException <= 40) And (IsException2 >= 0 And IsException2 <= 31) Then Return False
            If (IsException >= 161 And IsException <= 168) And (IsException2 >= 0 And IsException2 <= 31) Then Return False

            If (IsException >= 97 And IsException <= 104) And (IsException2 >= 0 And IsException2 <= 31) Then Return False
            If (IsException >= 225 And IsException <= 232) And (IsException2 >= 0 And IsException2 <= 31) Then Return False

        End Get
        Set(ByVal value As Boolean)
            ' Stores only into HasLinkedFace3. The Get above always works from bytes 163 and 215
            ' and ignores that field.
            HasLinkedFace3 = value
        End Set
    End Property

    ''' <summary>
    ''' Read by FaceMode2's Special branch: while it is False, setting Special leaves both bytes
    ''' unchanged.
    ''' </summary>
    Public HasLinkedFace3 As Boolean

    ''' <summary>
    ''' Raw byte 163 as text. The Set goes through CByte, so text that does not convert to a number
    ''' in 0-255 throws. This byte also carries the face mode bands and Tape2.
    ''' </summary>
    Public Property Activation2() As String
        Get
            ' The Integer becomes its decimal text on return, so byte 83 comes back as "83".
            Return CType(playerDataBAL(163), Integer)
        End Get
        Set(ByVal Value As String)
            ' Setting "83" stores 83, replacing the face mode band and the Tape2 bit in one write.
            playerDataBAL(163) = CByte(Value)
        End Set
    End Property
    ''' <summary>
    ''' Raw byte 215 as text, with the same CByte rule. FaceMode2 reads 128 here as Build.
    ''' </summary>
    Public Property ActivationDefault2() As String
        Get
            ' Comes back as decimal text, for example "128" when FaceMode2 reads Build.
            Return CType(playerDataBAL(215), Integer)
        End Get
        Set(ByVal Value As String)
            ' FaceMode2, HasLinkedFace2 and HasLinkedHair2 all read byte 215, so a write here can
            ' change what all three report.
            playerDataBAL(215) = CByte(Value)
        End Set
    End Property

    ''' <summary>
    ''' Byte 163 sits in one of several narrow bands, and together with byte 215 it picks the mode.
    ''' Bands 1-8 and 129-144 with byte 215 at 0-31 or 96-127 are Default. Bands 17-24, 145-152,
    ''' 81-88 and 209-216 are Special. Byte 215 = 128 is Build. Bands 33-40, 161-168, 97-104 and
    ''' 225-232 are Scan. Special and Scan need byte 215 at 0-31. The rules run in order, so Build
    ''' is only reached when no Default or Special rule matched, and anything unmatched reads
    ''' Default. Bit 7 of byte 163 is Tape2.
    ''' </summary>
    Public Property FaceMode2() As String
        Get
            Dim IsException As Integer
            Dim IsException2 As Integer

            ' Each byte is read once into a local, and every rule below tests those copies.
            IsException = (playerDataBAL(163))
            IsException2 = (playerDataBAL(215))

            ' Example: 163 = 5 with 215 = 100 reads Default.
            If (IsException >= 1 And IsException <= 8) And (IsException2 >= 0 And IsException2 <= 31) Then Return "Default"
            If (IsException >= 1 And IsException <= 8) And (IsException2 >= 96 And IsException2 <= 127) Then Return "Default"

            If (IsException >= 129 And IsException <= 144) And (IsException2 >= 0 And IsException2 <= 31) Then Return "Default"
            If (IsException >= 129 And IsException <= 144) And (IsException2 >= 96 And IsException2 <= 127) Then Return "Default"

            ' Example: 163 = 20 with 215 = 0 reads Special.
            If (IsException >= 17 And IsException <= 24) And (IsException2 >= 0 And IsException2 <= 31) Then Return "Special"
            If (IsException >= 145 And IsException <= 152) And (IsException2 >= 0 And IsException2 <= 31) Then Return "Special"
            If (IsException >= 81 And IsException <= 88) And (IsException2 >= 0 And IsException2 <= 31) Then Return "Special"
            If (IsException >= 209 And IsException <= 216) And (IsException2 >= 0 And IsException2 <= 31) Then Return "Special"

            ' Example: 163 = 40 with 215 = 128 reads Build; once byte 215 is 128 the band in byte
            ' 163 makes no difference.
            If (IsException2 = 128) Then Return "Build"

            ' Example: 163 = 36 with 215 = 0 reads Scan.
            If (IsException >= 33 And IsException <= 40) And (IsException2 >= 0 And IsException2 <= 31) Then Return "Scan"
            If (IsException >= 161 And IsException <= 168) And (IsException2 >= 0 And IsException2 <= 31) Then Return "Scan"

            If (IsException >= 97 And IsException <= 104) And (IsException2 >= 0 And IsException2 <= 31) Then Return "Scan"
            If (IsException >= 225 And IsException <= 232) And (IsException2 >= 0 And IsException2 <= 31) Then Return "Scan"

            ' Example: 163 = 50 with 215 = 0 matches no band and reads Default, as does any pair
            ' whose byte 215 is 32-95 or above 128.
            Return "Default"
        End Get
        Set(ByVal Value As String)
            ' Only "Special", "Build" and "Scan" are handled. "Default" or any other text leaves
            ' both bytes unchanged.
            Dim IsException As Integer
            Dim IsException2 As Integer

            ' Both bytes are captured before any write, so every test in the ElseIf chains below
            ' sees the old values, not ones changed earlier in the same call.
            IsException = (playerDataBAL(163))
            IsException2 = (playerDataBAL(215))

            ' The Special offsets move byte 163 into the 81-88 band when both face and hair are
            ' linked, and into 17-24 when only the face is, keeping the position within the band:
            ' 35 + 80 - 32 = 83. The links are taken from HasLinkedFace3 and HasLinkedHair3, as
            ' last assigned through HasLinkedFace2 and HasLinkedHair2. Byte 215 is reset to 0.
            If Value = "Special" Then
                ' Example for band 1-8: byte 3 becomes 83 when face and hair are both linked, 19
                ' when only the face is, and stays 3 otherwise.
                If (IsException >= 1 And IsException <= 8) And (IsException2 >= 0 And IsException2 <= 31) Then
                    If HasLinkedFace3 = True And HasLinkedHair3 = True Then
                        playerDataBAL(163) += 80
                        playerDataBAL(215) = 0
                    ElseIf HasLinkedFace3 = True And HasLinkedHair3 = False Then
                        playerDataBAL(163) += 16
                        playerDataBAL(215) = 0
                    End If
                ElseIf (IsException >= 1 And IsException <= 8) And (IsException2 >= 96 And IsException2 <= 127) Then
                    If HasLinkedFace3 = True And HasLinkedHair3 = True Then
                        playerDataBAL(163) += 80
                        playerDataBAL(215) = 0
                    ElseIf HasLinkedFace3 = True And HasLinkedHair3 = False Then
                        playerDataBAL(163) += 16
                        playerDataBAL(215) = 0
                    End If
                ElseIf (IsException >= 129 And IsException <= 144) And (IsException2 >= 0 And IsException2 <= 31) Then
                    If HasLinkedFace3 = True And HasLinkedHair3 = True Then
                        playerDataBAL(163) += 80
                        playerDataBAL(215) = 0
                    ElseIf HasLinkedFace3 = True And HasLinkedHair3 = False Then
                        playerDataBAL(163) += 16
                        playerDataBAL(215) = 0
                    End If
                ElseIf (IsException >= 129 And IsException <= 144) And (IsException2 >= 96 And IsException2 <= 127) Then
                    If HasLinkedFace3 = True And HasLinkedHair3 = True Then
                        playerDataBAL(163) += 80
                        playerDataBAL(215) = 0
                    ElseIf HasLinkedFace3 = True And HasLinkedHair3 = False Then
                        playerDataBAL(163) += 16
                        playerDataBAL(215) = 0
                    End If
                ElseIf (IsException2 = 128) Then
                    If HasLinkedFace3 = True And HasLinkedHair3 = True Then
                        playerDataBAL(163) += 80
                        playerDataBAL(215) = 0
                    ElseIf HasLinkedFace3 = True And HasLinkedHair3 = False Then
                        playerDataBAL(163) += 16
                        playerDataBAL(215) = 0
                    End If


                ElseIf (IsException >= 33 And IsException <= 40) And (IsException2 >= 0 And IsException2 <= 31) Then
                    If HasLinkedFace3 = True And HasLinkedHair3 = True Then
                        playerDataBAL(163) = playerDataBAL(163) + 80 - 32
                        playerDataBAL(215) = 0
                    ElseIf HasLinkedFace3 = True And HasLinkedHair3 = False Then
                        playerDataBAL(163) = playerDataBAL(163) + 16 - 32
                        playerDataBAL(215) = 0
                    End If
                ElseIf (IsException >= 161 And IsException <= 168) And (IsException2 >= 0 And IsException2 <= 31) Then
                    If HasLinkedFace3 = True And HasLinkedHair3 = True Then
                        playerDataBAL(163) = playerDataBAL(163) + 80 - 32
                        playerDataBAL(215) = 0
                    ElseIf HasLinkedFace3 = True And HasLinkedHair3 = False Then
                        playerDataBAL(163) = playerDataBAL(163) + 16 - 32
                        playerDataBAL(215) = 0
                    End If


                ElseIf (IsException >= 97 And IsException <= 104) And (IsException2 >= 0 And IsException2 <= 31) Then
                    If HasLinkedFace3 = True And HasLinkedHair3 = True Then
                        playerDataBAL(163) = playerDataBAL(163) + 80 - 96
                        playerDataBAL(215) = 0
                    ElseIf HasLinkedFace3 = True And HasLinkedHair3 = False Then
                        playerDataBAL(163) = playerDataBAL(163) + 16 - 96
                        playerDataBAL(215) = 0
                    End If
                ElseIf (IsException >= 225 And IsException <= 232) And (IsException2 >= 0 And IsException2 <= 31) Then
                    If HasLinkedFace3 = True And HasLinkedHair3 = True Then
                        playerDataBAL(163) = playerDataBAL(163) + 80 - 96
                        playerDataBAL(215) = 0
                    ElseIf HasLinkedFace3 = True And HasLinkedHair3 = False Then
                        playerDataBAL(163) = playerDataBAL(163) + 16 - 96
                        playerDataBAL(215) = 0
                    End If
                End If
            ElseIf Value = "Build" Then
                ' Build sets byte 215 to 128 and moves byte 163 back into the 1-8 band, keeping
                ' the offset within the band: 83 - 80 = 3. The Default bands keep byte 163 as it
                ' is. Bands from 145 up also drop to 1-8, which leaves bit 7 (Tape2) clear.
                If (IsException >= 1 And IsException <= 8) And (IsException2 >= 0 And IsException2 <= 31) Then
                    ' Example: 5 with byte 215 = 20 keeps 5, and byte 215 becomes 128.
                    playerDataBAL(215) = 128
                ElseIf (IsException >= 1 And IsException <= 8) And (IsException2 >= 96 And IsException2 <= 127) Then
                    playerDataBAL(215) = 128
                ElseIf (IsException >= 129 And IsException <= 144) And (IsException2 >= 0 And IsException2 <= 31) Then
                    playerDataBAL(215) = 128
                ElseIf (IsException >= 129 And IsException <= 144) And (IsException2 >= 96 And IsException2 <= 127) Then
                    playerDataBAL(215) = 128
 
                ElseIf (IsException >= 17 And IsException <= 24) And (IsException2 >= 0 And IsException2 <= 31) Then
                    ' Example: 20 becomes 4.
                    playerDataBAL(163) -= 16
                    playerDataBAL(215) = 128
                ElseIf (IsException >= 145 And IsException <= 152) And (IsException2 >= 0 And IsException2 <= 31) Then
                    ' Example: 150 becomes 6.
                    playerDataBAL(163) -= 144
                    playerDataBAL(215) = 128
                ElseIf (IsException >= 81 And IsException <= 88) And (IsException2 >= 0 And IsException2 <= 31) Then
                    playerDataBAL(163) -= 80
                    playerDataBAL(215) = 128
                ElseIf (IsException >= 209 And IsException <= 216) And (IsException2 >= 0 And IsException2 <= 31) Then
                    ' Example: 210 becomes 2.
                    playerDataBAL(163) -= 208
                    playerDataBAL(215) = 128
                ElseIf (IsException >= 33 And IsException <= 40) And (IsException2 >= 0 And IsException2 <= 31) Then
                    ' Example: 36 becomes 4.
                    playerDataBAL(163) = playerDataBAL(163) - 32
                    playerDataBAL(215) = 128
                ElseIf (IsException >= 161 And IsException <= 168) And (IsException2 >= 0 And IsException2 <= 31) Then
                    ' Example: 165 becomes 5.
                    playerDataBAL(163) = playerDataBAL(163) - 160
                    playerDataBAL(215) = 128
                ElseIf (IsException >= 97 And IsException <= 104) And (IsException2 >= 0 And IsException2 <= 31) Then
                    ' Example: 99 becomes 3.
                    playerDataBAL(163) = playerDataBAL(163) - 96
                    playerDataBAL(215) = 128
                ElseIf (IsException >= 225 And IsException <= 232) And (IsException2 >= 0 And IsException2 <= 31) Then
                    ' Example: 230 becomes 6.
                    playerDataBAL(163) = playerDataBAL(163) - 224
                    playerDataBAL(215) = 128
                End If
            ElseIf Value = "Scan" Then
                ' Scan moves byte 163 to 33-40 when only the face is linked and to 97-104
                ' otherwise, and resets byte 215 to 0: 20 + 32 - 16 = 36. From the bands at 145
                ' and up the result lands below 128, which leaves Tape2 clear. The first test here
                ' takes bands 1-8 and 129-136 and accepts any byte 215 from 0 to 127.
                If ((IsException >= 1 And IsException <= 8) Or (IsException >= 129 And IsException <= 136)) And (IsException2 >= 0 And IsException2 <= 127) Then
                    ' HasLinkedFace2 and HasLinkedHair2 here are the computed getters, read from
                    ' the bytes as they stand, not the fields the Special branch uses. In this
                    ' first group both always read False, so the Else adds 96: byte 5 becomes 101.
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerDataBAL(163) += 32
                        playerDataBAL(215) = 0
                    Else
                        playerDataBAL(163) += 96
                        playerDataBAL(215) = 0
                    End If
                ElseIf (IsException2 = 128) Then
                    ' With byte 215 = 128 both getters return False, so the Else runs. Example: 3
                    ' becomes 99.
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerDataBAL(163) += 32
                        playerDataBAL(215) = 0
                    Else
                        playerDataBAL(163) += 96
                        playerDataBAL(215) = 0
                    End If
                ElseIf (IsException >= 17 And IsException <= 24) And (IsException2 >= 0 And IsException2 <= 31) Then
                    ' In band 17-24 HasLinkedFace2 reads True and HasLinkedHair2 False, so the
                    ' first arm always runs here.
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerDataBAL(163) = playerDataBAL(163) + 32 - 16
                        playerDataBAL(215) = 0
                    Else
                        playerDataBAL(163) = playerDataBAL(163) + 96 - 16
                        playerDataBAL(215) = 0
                    End If
                ElseIf (IsException >= 145 And IsException <= 152) And (IsException2 >= 0 And IsException2 <= 31) Then
                    ' Band 145-152 also reads face-linked only: 150 becomes 150 + 32 - 144 = 38.
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerDataBAL(163) = playerDataBAL(163) + 32 - 144
                        playerDataBAL(215) = 0
                    Else
                        playerDataBAL(163) = playerDataBAL(163) + 96 - 144
                        playerDataBAL(215) = 0
                    End If
                ElseIf (IsException >= 81 And IsException <= 88) And (IsException2 >= 0 And IsException2 <= 31) Then
                    ' Band 81-88 reads both linked, so the Else runs: 83 becomes 83 + 96 - 80 =
                    ' 99.
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerDataBAL(163) = playerDataBAL(163) + 32 - 80
                        playerDataBAL(215) = 0
                    Else
                        playerDataBAL(163) = playerDataBAL(163) + 96 - 80
                        playerDataBAL(215) = 0
                    End If
                ElseIf (IsException >= 209 And IsException <= 216) And (IsException2 >= 0 And IsException2 <= 31) Then
                    ' Band 209-216 likewise takes the Else: 210 becomes 210 + 96 - 208 = 98.
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerDataBAL(163) = playerDataBAL(163) + 32 - 208
                        playerDataBAL(215) = 0
                    Else
                        playerDataBAL(163) = playerDataBAL(163) + 96 - 208
                        playerDataBAL(215) = 0
                    End If
                End If
            End If

        End Set
    End Property

    Public Property SkinColor2() As Integer
        Get
            Dim SkinColor__1 As Integer = 0
            ' Bits 5-7 of byte 212, stored minus one, so 1-8; the low 5 bits are kept. Nine or
            ' more pushes the byte past 255 and throws.
            SkinColor__1 = playerDataBAL(212) \ 32
            ' Example: byte 212 = 100 gives 100 \ 32 = 3, which reads 4.
            Return SkinColor__1 + 1
        End Get
        Set(ByVal Value As Integer)
            Dim SkinColor__1 As Integer = 0
            SkinColor__1 = playerDataBAL(212) \ 32
            ' Example: byte 100 set to 6 writes 100 - 96 + 160 = 164, and the low 4 stays.
            playerDataBAL(212) = playerDataBAL(212) - SkinColor__1 * 32 + (Value - 1) * 32
        End Set
    End Property

    Public Property SkinTexture2() As Integer
        Get
            Dim SkinTexture__1 As Integer = 0
            ' Same layout as SkinColor2, on byte 201.
            SkinTexture__1 = playerDataBAL(201) \ 32
            ' Example: byte 201 = 31 reads 1 and 224 reads 8.
            Return SkinTexture__1 + 1
        End Get
        Set(ByVal Value As Integer)
            Dim SkinTexture__1 As Integer = 0
            SkinTexture__1 = playerDataBAL(201) \ 32
            ' Example: byte 224 set to 1 writes 224 - 224 + 0 = 0.
            playerDataBAL(201) = playerDataBAL(201) - SkinTexture__1 * 32 + (Value - 1) * 32
        End Set
    End Property

    ''' <summary>
    ''' Raw byte 115, the byte whose bit 3 ActiveCallname2 tests. CByte on set, so text outside 0-255
    ''' throws.
    ''' </summary>
    Public Property Offset1152() As String
        Get
            ' Returned as decimal text, so byte 12 comes back as "12".
            Return CType(playerDataBAL(115), Integer)
        End Get
        Set(ByVal Value As String)
            ' Replacing the byte rewrites bit 3 as well: "8" makes ActiveCallname2 read -1 and "0"
            ' makes it read 0.
            playerDataBAL(115) = CByte(Value)
        End Set
    End Property

    Public Property Untucked_shirt2() As Boolean
        Get
            Dim Untucked_shirt__1 As Integer = 0
            ' Bit 7 of byte 161; the low 7 bits are Weight2.
            Untucked_shirt__1 = playerDataBAL(161) \ 128
            ' Example: byte 200 reads True, and Weight2 reads 72 from it.
            If Untucked_shirt__1 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim Untucked_shirt__1 As Integer = 0
            Untucked_shirt__1 = playerDataBAL(161) \ 128
            If Value And Untucked_shirt__1 < 1 Then
                ' Example: byte 72 becomes 200, and Weight2 still reads 72.
                playerDataBAL(161) = playerDataBAL(161) + 1 * 128
            ElseIf Not Value And Untucked_shirt__1 > 0 Then
                playerDataBAL(161) = playerDataBAL(161) - 1 * 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' The boot number is split across two bytes. Its low 3 bits are bits 5-7 of byte 204, and its
    ''' high part is the low nibble of byte 205, so boot = nibble × 8 + byte 204 \ 32. The Mod chain
    ''' on byte 205 comes down to Mod 16.
    ''' </summary>
    Public Property Boot2() As Integer
        Get
            Dim Boot2__1 As Integer = 0
            ' Bits 5-7 of byte 204, the boot number's low three bits, 0-7.
            Boot2__1 = playerDataBAL(204) \ 32

         
            Dim Boot2__3 As Integer = 0
            Boot2__3 = playerDataBAL(205) Mod 128
            Dim Boot2__4 As Integer = 0
            Boot2__4 = Boot2__3 Mod 64
            Dim Boot2__5 As Integer = 0
            Boot2__5 = Boot2__4 Mod 32
            Dim Boot2__6 As Integer = 0
            ' The Mod chain ends at Mod 16, the low nibble of byte 205, which holds the boot
            ' number's high part.
            Boot2__6 = Boot2__5 Mod 16
            Select Case Boot2__6
                ' Nibble 1 adds 8, because (b + 256) \ 32 is b \ 32 + 8, and nibble 2 adds 16. A
                ' nibble above 3 falls through and reads 0.
                Case 0
                    Return Boot2__1
                Case 1
                    ' Example: byte 204 = 101 with nibble 1 gives (101 + 256) \ 32 = 357 \ 32 =
                    ' 11, that is 1 × 8 + 3.
                    Return (playerDataBAL(204) + 256) \ 32
                Case 2
                    Return (playerDataBAL(204) + 512) \ 32
                Case 3
                    ' Example: byte 204 = 224 with nibble 3 gives (224 + 768) \ 32 = 31, the
                    ' largest boot the getter can return.
                    Return (playerDataBAL(204) + 768) \ 32
                Case Else
            End Select
            Return Nothing
        End Get
        Set(ByVal Value As Integer)
            Dim Boot2__1 As Integer = 0
            ' The old low bits, 0-7, which each row below takes back out of byte 204.
            Boot2__1 = playerDataBAL(204) \ 32

            Dim Boot2__3 As Integer = 0
            Boot2__3 = playerDataBAL(205) Mod 128
            Dim Boot2__4 As Integer = 0
            Boot2__4 = Boot2__3 Mod 64
            Dim Boot2__5 As Integer = 0
            Boot2__5 = Boot2__4 Mod 32
            Dim Boot2__6 As Integer = 0
            Boot2__6 = Boot2__5 Mod 16
            Select Case Boot2__6
                Case 0
                    ' Each row writes Value Mod 8 into bits 5-7 of byte 204, with the offsets
                    ' taking the 8s off again. With byte 204 = 69 (bits 5-7 = 2) and boot 11: 69 -
                    ' (64 + 256) + 352 = 101 = 3 × 32 + 5. Values outside 0-31 match no row and
                    ' leave byte 204 unchanged.
                    Select Case Value
                        Case 0, 1, 2, 3, 4, 5, 6, 7
                            ' Example: byte 204 = 101 and boot 5 write 101 - 96 + 160 = 165,
                            ' keeping the low 5 bits.
                            playerDataBAL(204) = playerDataBAL(204) - Boot2__1 * 32 + Value * 32
                        Case 8, 9, 10, 11, 12, 13, 14, 15
                            playerDataBAL(204) = playerDataBAL(204) - (Boot2__1 * 32 + 256) + Value * 32
                        Case 16, 17, 18, 19, 20, 21, 22, 23
                            ' Example: byte 204 = 0 and boot 18 write 0 - 512 + 576 = 64, that is
                            ' 2 × 32.
                            playerDataBAL(204) = playerDataBAL(204) - (Boot2__1 * 32 + 512) + Value * 32
                        Case 24, 25, 26, 27, 28, 29, 30, 31
                            ' Example: byte 204 = 0 and boot 31 write 0 - 768 + 992 = 224; the
                            ' nibble then becomes 3, and the getter reads 31.
                            playerDataBAL(204) = playerDataBAL(204) - (Boot2__1 * 32 + 768) + Value * 32
                    End Select
                    Exit Select
                Case 1
                    ' The rows repeat those for nibble 0: the byte 204 arithmetic depends only on
                    ' Value and the old low bits, and the old nibble only chooses the Case.
                    Select Case Value
                        Case 0, 1, 2, 3, 4, 5, 6, 7
                            playerDataBAL(204) = playerDataBAL(204) - Boot2__1 * 32 + Value * 32
                        Case 8, 9, 10, 11, 12, 13, 14, 15
                            playerDataBAL(204) = playerDataBAL(204) - (Boot2__1 * 32 + 256) + Value * 32
                        Case 16, 17, 18, 19, 20, 21, 22, 23
                            playerDataBAL(204) = playerDataBAL(204) - (Boot2__1 * 32 + 512) + Value * 32
                        Case 24, 25, 26, 27, 28, 29, 30, 31
                            playerDataBAL(204) = playerDataBAL(204) - (Boot2__1 * 32 + 768) + Value * 32
                    End Select
                Case 2, 3
                    Select Case Value
                        Case 0, 1, 2, 3, 4, 5, 6, 7
                            playerDataBAL(204) = playerDataBAL(204) - Boot2__1 * 32 + Value * 32
                        Case 8, 9, 10, 11, 12, 13, 14, 15
                            playerDataBAL(204) = playerDataBAL(204) - (Boot2__1 * 32 + 256) + Value * 32
                        Case 16, 17, 18, 19, 20, 21, 22, 23
                            playerDataBAL(204) = playerDataBAL(204) - (Boot2__1 * 32 + 512) + Value * 32
                        Case 24, 25, 26, 27, 28, 29, 30, 31
                            playerDataBAL(204) = playerDataBAL(204) - (Boot2__1 * 32 + 768) + Value * 32
                    End Select
                ' With a nibble above 3 no row runs, so byte 204 keeps its bits and only byte 205
                ' is rewritten below.
                Case Else
            End Select
            ' The low nibble of byte 205 is then replaced by Value \ 8, so boot 11 gives 1. The
            ' upper bits of byte 205 are kept.
            playerDataBAL(205) = playerDataBAL(205) - Boot2__6 + Value \ 8
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 163, the byte whose low bits FaceMode2 rewrites. The Build and Scan moves from
    ''' bands at 145 and up leave this bit clear, so set Tape2 after the face mode.
    ''' </summary>
    Public Property Tape2() As Boolean
        Get
            Dim Tape__1 As Integer = 0
            ' Example: byte 163 = 150 reads True, and the same byte sits in FaceMode2's Special
            ' band 145-152.
            Tape__1 = playerDataBAL(163) \ 128
            If Tape__1 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim Tape__1 As Integer = 0
            Tape__1 = playerDataBAL(163) \ 128
            If Value And Tape__1 < 1 Then
                ' Example: with byte 215 in 0-31, byte 20 becomes 148, moving from band 17-24 to
                ' 145-152, which FaceMode2 still reads as Special.
                playerDataBAL(163) = playerDataBAL(163) + 1 * 128
            ElseIf Not Value And Tape__1 > 0 Then
                ' Example: 230 becomes 102, moving from Scan band 225-232 to 97-104.
                playerDataBAL(163) = playerDataBAL(163) - 1 * 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 168.
    ''' </summary>
    Public Property Gloves2() As Boolean
        Get
            Dim Gloves__1 As Integer = 0
            Gloves__1 = playerDataBAL(168) \ 128
            ' Example: byte 168 = 130 reads True. No other property in the class touches byte 168.
            If Gloves__1 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim Gloves__1 As Integer = 0
            Gloves__1 = playerDataBAL(168) \ 128
            If Value And Gloves__1 < 1 Then
                ' Example: byte 5 becomes 133, leaving the low seven bits.
                playerDataBAL(168) = playerDataBAL(168) + 1 * 128
            ElseIf Not Value And Gloves__1 > 0 Then
                playerDataBAL(168) = playerDataBAL(168) - 1 * 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 197.
    ''' </summary>
    Public Property FriendshipBraceletRight2() As Boolean
        Get
            Dim FriendshipBraceletRight__1 As Integer = 0
            FriendshipBraceletRight__1 = playerDataBAL(197) \ 128
            ' Example: byte 197 = 200 reads True and 100 reads False.
            If FriendshipBraceletRight__1 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim FriendshipBraceletRight__1 As Integer = 0
            FriendshipBraceletRight__1 = playerDataBAL(197) \ 128
            If Value And FriendshipBraceletRight__1 < 1 Then
                ' Example: byte 9 becomes 137.
                playerDataBAL(197) = playerDataBAL(197) + 1 * 128
            ElseIf Not Value And FriendshipBraceletRight__1 > 0 Then
                playerDataBAL(197) = playerDataBAL(197) - 1 * 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 191, stored minus one, so 1-8; the low 5 bits are kept.
    ''' </summary>
    Public Property FriendshipBraceletRightColour2() As Integer
        Get
            Dim FriendshipBraceletRightColour__1 As Integer = 0
            FriendshipBraceletRightColour__1 = playerDataBAL(191) \ 32
            ' Example: byte 191 = 70 gives 70 \ 32 = 2, which reads 3.
            Return FriendshipBraceletRightColour__1 + 1
        End Get
        Set(ByVal Value As Integer)
            Dim FriendshipBraceletRightColour__1 As Integer = 0
            FriendshipBraceletRightColour__1 = playerDataBAL(191) \ 32
            ' Example: byte 70 set to 8 writes 70 - 64 + 224 = 230; 9 would need 262 and throws
            ' OverflowException.
            playerDataBAL(191) = playerDataBAL(191) - FriendshipBraceletRightColour__1 * 32 + (Value - 1) * 32
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 199.
    ''' </summary>
    Public Property FriendshipBraceletLeft2() As Boolean
        Get
            Dim FriendshipBraceletLeft__1 As Integer = 0
            FriendshipBraceletLeft__1 = playerDataBAL(199) \ 128
            ' Example: byte 199 = 128 reads True.
            If FriendshipBraceletLeft__1 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim FriendshipBraceletLeft__1 As Integer = 0
            FriendshipBraceletLeft__1 = playerDataBAL(199) \ 128
            If Value And FriendshipBraceletLeft__1 < 1 Then
                ' Example: byte 0 becomes 128.
                playerDataBAL(199) = playerDataBAL(199) + 1 * 128
            ElseIf Not Value And FriendshipBraceletLeft__1 > 0 Then
                playerDataBAL(199) = playerDataBAL(199) - 1 * 128
            End If
        End Set
    End Property


    ''' <summary>
    ''' Bits 5-7 of byte 200, stored minus one, so 1-8.
    ''' </summary>
    Public Property FriendshipBraceletLeftColour2() As Integer
        Get
            Dim FriendshipBraceletLeftColour__1 As Integer = 0
            FriendshipBraceletLeftColour__1 = playerDataBAL(200) \ 32
            ' Example: byte 200 = 0 reads 1, the lowest colour value.
            Return FriendshipBraceletLeftColour__1 + 1
        End Get
        Set(ByVal Value As Integer)
            Dim FriendshipBraceletLeftColour__1 As Integer = 0
            FriendshipBraceletLeftColour__1 = playerDataBAL(200) \ 32
            ' Example: byte 0 set to 4 writes 0 - 0 + 96 = 96, which reads back 4.
            playerDataBAL(200) = playerDataBAL(200) - FriendshipBraceletLeftColour__1 * 32 + (Value - 1) * 32
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 193.
    ''' </summary>
    Public Property WristbandRight2() As Boolean
        Get
            Dim WristbandRight__1 As Integer = 0
            WristbandRight__1 = playerDataBAL(193) \ 128
            ' Example: byte 193 = 192 reads True.
            If WristbandRight__1 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim WristbandRight__1 As Integer = 0
            WristbandRight__1 = playerDataBAL(193) \ 128
            If Value And WristbandRight__1 < 1 Then
                ' Example: byte 64 becomes 192.
                playerDataBAL(193) = playerDataBAL(193) + 1 * 128
            ElseIf Not Value And WristbandRight__1 > 0 Then
                playerDataBAL(193) = playerDataBAL(193) - 1 * 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 173, stored minus one, so 1-8.
    ''' </summary>
    Public Property WristbandRightColour2() As Integer
        Get
            Dim WristbandRightColour__1 As Integer = 0
            WristbandRightColour__1 = playerDataBAL(173) \ 32
            ' Example: byte 173 = 255 gives 7, which reads 8.
            Return WristbandRightColour__1 + 1
        End Get
        Set(ByVal Value As Integer)
            Dim WristbandRightColour__1 As Integer = 0
            WristbandRightColour__1 = playerDataBAL(173) \ 32
            ' Example: byte 255 set to 2 writes 255 - 224 + 32 = 63.
            playerDataBAL(173) = playerDataBAL(173) - WristbandRightColour__1 * 32 + (Value - 1) * 32
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 195.
    ''' </summary>
    Public Property WristbandLeft2() As Boolean
        Get
            Dim WristbandLeft__1 As Integer = 0
            WristbandLeft__1 = playerDataBAL(195) \ 128
            ' Example: byte 195 = 129 reads True.
            If WristbandLeft__1 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim WristbandLeft__1 As Integer = 0
            WristbandLeft__1 = playerDataBAL(195) \ 128
            If Value And WristbandLeft__1 < 1 Then
                playerDataBAL(195) = playerDataBAL(195) + 1 * 128
            ElseIf Not Value = True And WristbandLeft__1 > 0 Then
                ' Reached when Value is False and bit 7 is set; in the test above Not binds after
                ' the comparison, so it means Not (Value = True), the same as the plain Not Value
                ' elsewhere. Example: 200 becomes 72.
                playerDataBAL(195) = playerDataBAL(195) - 1 * 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 190, stored minus one, so 1-8.
    ''' </summary>
    Public Property WristbandLeftColour2() As Integer
        Get
            Dim WristbandLeftColour__1 As Integer = 0
            WristbandLeftColour__1 = playerDataBAL(190) \ 32
            ' Example: byte 190 = 130 gives 4, which reads 5.
            Return WristbandLeftColour__1 + 1
        End Get
        Set(ByVal Value As Integer)
            Dim WristbandLeftColour__1 As Integer = 0
            WristbandLeftColour__1 = playerDataBAL(190) \ 32
            ' Example: byte 130 set to 1 writes 130 - 128 + 0 = 2.
            playerDataBAL(190) = playerDataBAL(190) - WristbandLeftColour__1 * 32 + (Value - 1) * 32
        End Set
    End Property


    ''' <summary>
    ''' Bit 0 of byte 172; bits 1-2 are UniformSleeves2.
    ''' </summary>
    Public Property Undershorts2() As Boolean
        Get
            Dim Undershorts__1 As Integer = 0
            ' Bit 0: any odd byte 172 reads True.
            Undershorts__1 = playerDataBAL(172) Mod 2
            If Undershorts__1 > 0 Then
                Return True
            Else : Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            Dim Undershorts__1 As Integer = 0
            Undershorts__1 = playerDataBAL(172) Mod 2
            If Value And Undershorts__1 < 1 Then
                ' Example: byte 4 becomes 5, and UniformSleeves2 in bits 1-2 still reads 2.
                playerDataBAL(172) = playerDataBAL(172) + 1 * 1
            ElseIf Not Value = True And Undershorts__1 > 0 Then
                ' Same reading of Not (Value = True) as in WristbandLeft2. Example: byte 5 becomes
                ' 4.
                playerDataBAL(172) = playerDataBAL(172) - 1 * 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 169, stored minus one, so 1-8.
    ''' </summary>
    Public Property UndershortsColour2() As Integer
        Get
            Dim UndershortsColour__1 As Integer = 0
            UndershortsColour__1 = playerDataBAL(169) \ 32
            ' Example: byte 169 = 33 gives 1, which reads 2.
            Return UndershortsColour__1 + 1
        End Get
        Set(ByVal Value As Integer)
            Dim UndershortsColour__1 As Integer = 0
            UndershortsColour__1 = playerDataBAL(169) \ 32
            ' Example: byte 33 set to 3 writes 33 - 32 + 64 = 65, keeping the low 1.
            playerDataBAL(169) = playerDataBAL(169) - UndershortsColour__1 * 32 + (Value - 1) * 32
        End Set
    End Property

    ''' <summary>
    ''' Only bit 5 of byte 213, so 0 or 1 with no offset; 2 would carry into bit 6.
    ''' </summary>
    Public Property UniformSocks2() As Integer
        Get
            Dim UniformSocks__1 As Integer = 0
            UniformSocks__1 = playerDataBAL(213) Mod 64
            Dim UniformSocks__2 As Integer = 0
            ' Example: byte 213 = 100 gives 100 Mod 64 = 36 and 36 \ 32 = 1.
            UniformSocks__2 = UniformSocks__1 \ 32
            Return UniformSocks__2
        End Get
        Set(ByVal Value As Integer)
            Dim UniformSocks__1 As Integer = 0
            UniformSocks__1 = playerDataBAL(213) Mod 64
            Dim UniformSocks__2 As Integer = 0
            UniformSocks__2 = UniformSocks__1 \ 32
            ' Example: byte 100 set to 0 writes 100 - 32 + 0 = 68, keeping bits 6 and 2. No other
            ' property reads byte 213.
            playerDataBAL(213) = playerDataBAL(213) - UniformSocks__2 * 32 + Value * 32
        End Set
    End Property


    ''' <summary>
    ''' Bits 1-2 of byte 172, 0-3 with no offset; bit 0 is Undershorts2. Example: byte 5 gives 5 Mod
    ''' 8 = 5 and 5 \ 2 = 2.
    ''' </summary>
    Public Property UniformSleeves2() As Integer
        Get
            Dim UniformSleeves__1 As Integer = 0
            UniformSleeves__1 = playerDataBAL(172) Mod 128
            Dim UniformSleeves__2 As Integer = 0
            UniformSleeves__2 = UniformSleeves__1 Mod 32
            Dim UniformSleeves__3 As Integer = 0
            UniformSleeves__3 = UniformSleeves__1 Mod 8
            Dim UniformSleeves__4 As Integer = 0
            UniformSleeves__4 = UniformSleeves__3 \ 2
            Return UniformSleeves__4
        End Get
        Set(ByVal Value As Integer)
            Dim UniformSleeves__1 As Integer = 0
            UniformSleeves__1 = playerDataBAL(172) Mod 128
            Dim UniformSleeves__2 As Integer = 0
            UniformSleeves__2 = UniformSleeves__1 Mod 32
            Dim UniformSleeves__3 As Integer = 0
            UniformSleeves__3 = UniformSleeves__1 Mod 8
            Dim UniformSleeves__4 As Integer = 0
            ' Example: byte 5 (sleeves 2) set to 3 writes 5 - 4 + 6 = 7, and bit 0, Undershorts2,
            ' stays set.
            UniformSleeves__4 = UniformSleeves__3 \ 2
            ' Value must be 0-3, or it carries into bit 3 and above.
            playerDataBAL(172) = playerDataBAL(172) - UniformSleeves__4 * 2 + Value * 2
        End Set
    End Property

End Class

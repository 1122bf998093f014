''' <summary>
''' Wraps one player record held as a byte array and exposes each stored attribute as a typed
''' property that decodes and encodes it in place at a fixed byte offset. Most bytes are shared by
''' several properties, so each setter rebuilds only its own bit range with integer division and Mod
''' and leaves the rest of the byte as it was; byte 145, for example, holds ConditionFitness in bits
''' 0-2, WeakFootAcc in bits 3-5 and the FavouredSide code in bits 6-7. PlayerByte must be assigned
''' before any other property is used, and every change lands directly in the array it was given.
''' Some properties depend on others: FavouredSide is stored relative to the StrongerFoot bit, and
''' the FaceMode setter reads the HasLinkedFace2 and HasLinkedHair2 fields, so HasLinkedFace and
''' HasLinkedHair must be set before FaceMode.
''' </summary>
Public Class PlayerBAL_Start
    ''' <summary>
    ''' Starts with no elements, so every property that touches the record fails with an index error
    ''' until PlayerByte supplies one. The fixed offsets used below reach index 218 (Age), so a
    ''' record of at least 219 bytes serves them all.
    ''' </summary>
    Public playerDataBALStart(-1) As Byte 'On redéfinit le tableau en entier
    ''' <summary>
    ''' Holds the choice last given to the HasLinkedFace setter. In this class it is read only by
    ''' the FaceMode setter, where it decides whether byte 163 moves into a Special or Scan range
    ''' and by how much.
    ''' </summary>
    Public HasLinkedFace2 As Boolean
    ''' <summary>
    ''' Holds the choice last given to the HasLinkedHair setter; the FaceMode setter combines it
    ''' with HasLinkedFace2 to pick the offset it adds to byte 163 (80 or 16 for Special, 96 or 32
    ''' for Scan).
    ''' </summary>
    Public HasLinkedHair2 As Boolean

    ''' <summary>
    ''' Stores the caller's array itself, not a copy, so every setter below edits that array in
    ''' place and the caller sees the changes through its own reference without reading anything
    ''' back. There is no getter, which is why the caller must keep that reference.
    ''' </summary>
    Public WriteOnly Property PlayerByte() As Byte()
        Set(ByVal value As Byte())
            playerDataBALStart = value
        End Set
    End Property

    ''' <summary>
    ''' Reads bytes 0-3 as a signed 32-bit integer in the machine's byte order through BitConverter.
    ''' There is no setter, so the id is never rewritten through this class.
    ''' </summary>
    Public ReadOnly Property PlayedID() As Integer
        Get
            Return BitConverter.ToInt32(playerDataBALStart, 0)
        End Get
    End Property

    ''' <summary>
    ''' First name field: 46 bytes at offsets 4-49, UTF-8 text padded with zero bytes.
    ''' </summary>
    Public Property PlayerName1() As String
        Get
            Dim EncU8 As New Text.UTF8Encoding
            ' Decodes all 46 bytes and keeps only the text before the first NUL, so the padding is
            ' dropped; a field with no zero byte at all returns the whole 46 bytes decoded.
            Return EncU8.GetString(playerDataBALStart, 4, 46).Split(Chr(00))(0)
        End Get
        Set(ByVal value As String)
            ' Clears the whole field before writing, so a new name shorter than the old one leaves
            ' none of the old characters behind for the getter to pick up; an empty string
            ' therefore reads back as empty.
            For i = 4 To 49
                playerDataBALStart(i) = 0
            Next
            ' Encodes the full string into the array starting at offset 4. A Nothing value fails
            ' at value.Length, after the field has already been cleared.
            Text.Encoding.UTF8.GetBytes(value, 0, value.Length, playerDataBALStart, 4)
        End Set
    End Property
    ''' <summary>
    ''' Second name field: 46 bytes at offsets 50-95, laid out and handled exactly like PlayerName1,
    ''' immediately after it.
    ''' </summary>
    Public Property PlayerName2() As String
        Get
            Dim EncU8 As New Text.UTF8Encoding
            ' Same NUL cut as PlayerName1, starting at offset 50.
            Return EncU8.GetString(playerDataBALStart, 50, 46).Split(Chr(00))(0)
        End Get
        Set(ByVal value As String)
            ' Zeroes bytes 50-95 first so the getter's NUL split finds the end of a shorter new
            ' name.
            For i = 50 To 95
                playerDataBALStart(i) = 0
            Next
            Text.Encoding.UTF8.GetBytes(value, 0, value.Length, playerDataBALStart, 50)
        End Set
    End Property
    ''' <summary>
    ''' 16-byte UTF-8 field at bytes 96-111.
    ''' </summary>
    Public Property ShirtName() As String
        Get
            Dim EncU8 As New Text.UTF8Encoding
            Return EncU8.GetString(playerDataBALStart, 96, 16).Split(Chr(00))(0).Trim(Chr(32)) 'Retourne la première chaine et ecrase taille fixe avec du vide( ASCII " " = 32)
        End Get
        Set(ByVal value As String)
            ' Clears all 16 bytes before writing, so the getter's NUL split finds the end of a
            ' shorter new shirt name and no old characters survive after it.
            For i = 96 To 111
                playerDataBALStart(i) = 0
            Next
            ' A longer encoding is cut to the whole characters that fit in the 16 bytes.
            PES2009Lib.Team09.Write_UTF8(value, playerDataBALStart, 96, 16)
        End Set
    End Property

    ''' <summary>
    ''' 16-bit value at bytes 112-113. The getter reads it as signed, so raw values above 32767 come
    ''' back negative; raw 65535 reads as -1.
    ''' </summary>
    Public Property CallName() As Integer
        Get
            Return BitConverter.ToInt16(playerDataBALStart, 112)
        End Get
        Set(ByVal value As Integer)
            ' Copies the first two of the four bytes GetBytes produces for the Integer; on a
            ' little-endian machine those are its low 16 bits, so 300 stores 44 then 1, and any
            ' higher bits of the value are dropped.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, playerDataBALStart, 112, 2)
        End Set
    End Property

    ''' <summary>
    ''' Reports bit 3 (value 8) of byte 115 as -1 for set and 0 for clear, the numeric forms of True
    ''' and False in Visual Basic.
    ''' </summary>
    Public Property ActiveCallname() As Integer
        Get
            ' Bit 3 (8) set reads as active, whatever the other bits of byte 115 hold.
            If (playerDataBALStart(115) And 8) = 8 Then
                Return -1
            Else
                Return 0
            End If
        End Get
        Set(ByVal value As Integer)
            ' (byte \ 8) Mod 2 isolates bit 3, and adding or subtracting 8 flips only that bit, so
            ' the rest of byte 115 is kept: byte 115 = 5 set to -1 becomes 13. Any value other
            ' than -1 or 0 changes nothing.
            If value = -1 And (playerDataBALStart(115) \ 8) Mod 2 = 0 Then
                playerDataBALStart(115) += 8
            ElseIf value = 0 And (playerDataBALStart(115) \ 8) Mod 2 = 1 Then
                playerDataBALStart(115) -= 8
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 114 holds the spacing minus one, so stored 0 reads as 1 and stored 255 as 256.
    ''' </summary>
    Public Property Spacing As Integer
        Get
            Return CInt(playerDataBALStart(114)) + 1
        End Get
        Set(value As Integer)
            ' Writes value - 1, so accepted values run 1-256; the Byte assignment needs the result
            ' within 0-255.
            playerDataBALStart(114) = value - 1
        End Set
    End Property

    ''' <summary>
    ''' Bit 0 of byte 116: set reads Left, clear reads Right. Bits 1-4 of the same byte are
    ''' FreeKickStyle and bits 5-7 PenaltyKickStyle, and FavouredSide interprets its own code
    ''' relative to this bit.
    ''' </summary>
    Public Property StrongerFoot As String
        Get
            ' Mod 32 then Mod 2 leaves bit 0: for byte 116 = 37, 37 Mod 32 = 5 and 5 Mod 2 = 1, so
            ' Left.
            Select Case playerDataBALStart(116) Mod 32 Mod 2
            Case Is > 0
                Return "Left"
            Case Else
                Return "Right"
            End Select
        End Get
        Set(value As String)
            ' Only "Right" clears the bit; every other string, not just "Left", sets it, by adding
            ' or subtracting 1 so bits 1-7 are untouched. Changing this also changes which side
            ' FavouredSide reports for its codes 0 and 1.
            Select Case value
            Case "Right"
                If playerDataBALStart(116) Mod 32 Mod 2 > 0 Then playerDataBALStart(116) -= 1
            Case Else
                If playerDataBALStart(116) Mod 32 Mod 2 <= 0 Then playerDataBALStart(116) += 1
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Nationality kept in the 16-bit value at bytes 216-217. Which bits count depends on the whole
    ''' value and on its low 13 bits, compared against the fixed limits 5647 and 4136.
    ''' </summary>
    Public Property Nationality() As Integer
        Get
            Dim bigOffset As Integer = BitConverter.ToUInt16(playerDataBALStart, 216)
            Dim littleOffset, littleNationality, bigNationality As Integer
            ' littleOffset keeps the low 13 bits (Mod 8192) and littleNationality the low 12 bits
            ' (Mod 4096) of the same stored value.
            littleOffset = (BitConverter.ToUInt16(playerDataBALStart, 216) Mod 8192)
            littleNationality = (BitConverter.ToUInt16(playerDataBALStart, 216) Mod 4096)
            bigNationality = littleOffset \ 4096
            ' The four tests cover every combination, since littleOffset is either below 4137 or
            ' above 4136, so one of them always returns. Up to 5647 the whole value is returned.
            ' Raw 6000 is above 5647 with low 13 bits 6000, above 4136, so 6000 comes back; raw
            ' 9000 has low 13 bits 808, so the last test returns 9000 Mod 4096 = 808.
            If bigOffset <= 5647 And littleOffset < 4137 Then Return bigOffset
            If bigOffset <= 5647 And littleOffset > 4136 Then Return bigOffset 'un joueur de la team 2 n'est pas sélectionnable sur le terrain, sauf erreur de ma part bien entendu!!!!
            If bigOffset > 5647 And littleOffset > 4136 Then Return littleOffset
            If bigOffset > 5647 And littleOffset < 4137 Then Return littleNationality
        End Get
        Set(value As Integer)
            ' Recomputes the same parts from the value currently stored, so the branch chosen
            ' matches the one the getter takes on the old value, not on the new one.
            Dim bigOffset As Integer = BitConverter.ToUInt16(playerDataBALStart, 216)
            Dim littleOffset As Integer = BitConverter.ToUInt16(playerDataBALStart, 216) Mod 8192
            Dim bigNationality As Integer = BitConverter.ToUInt16(playerDataBALStart, 216) Mod 4096
            Dim littleNationality As Integer = littleOffset \ 4096
            ' Each test uses the locals captured above, so exactly one write happens even though
            ' the first write changes the stored bytes. In the two branches at or below 5647 the
            ' whole 16 bits are replaced by the value.
            If bigOffset <= 5647 And littleOffset < 4137 Then Buffer.BlockCopy(BitConverter.GetBytes(value), 0, playerDataBALStart, 216, 2)
            If bigOffset <= 5647 And littleOffset > 4136 Then Buffer.BlockCopy(BitConverter.GetBytes(value), 0, playerDataBALStart, 216, 2)
            ' Above 5647 with low 13 bits over 4136, bigOffset - littleOffset keeps bits 13-15 and
            ' the new value fills the low 13 bits.
            If bigOffset > 5647 And littleOffset > 4136 Then Buffer.BlockCopy(BitConverter.GetBytes(((bigOffset - littleOffset) + value)), 0, playerDataBALStart, 216, 2)
            ' With low 13 bits below 4137 only the low 12 bits are replaced (bigNationality here
            ' is the value Mod 4096): stored 9000 keeps 8192, so setting 100 writes 8292, which
            ' the getter reads back as 8292 Mod 4096 = 100.
            If bigOffset > 5647 And littleOffset < 4137 Then Buffer.BlockCopy(BitConverter.GetBytes(((bigOffset - bigNationality) + value)), 0, playerDataBALStart, 216, 2)
        End Set
    End Property

    ''' <summary>
    ''' Byte 218 stores age minus 15, so stored 0 reads as 15 and the readable range is 15-270; the
    ''' setter needs a value from 15 to 270 for the byte to hold it.
    ''' </summary>
    Public Property Age As Integer
        Get
            Return playerDataBALStart(218) + 15
        End Get
        Set(value As Integer)
            playerDataBALStart(218) = value - 15
        End Set
    End Property

    ''' <summary>
    ''' Byte 160 holds height - 148 in its low range (bytes 0-57, heights 148-205); a byte above 57
    ''' is read with 64 taken off, so stored 100 reads as 184.
    ''' </summary>
    Public Property Height() As Integer
        Get
            If playerDataBALStart(160) <= 57 Then
                Return playerDataBALStart(160) + 148
            Else
                Return playerDataBALStart(160) + 148 - 64
            End If
        End Get
        Set(value As Integer)
            ' The setter keeps whichever range the byte is currently in: with stored 100, setting
            ' 190 writes 190 - 148 + 64 = 106. In the low range keep heights within 148-205 so the
            ' byte stays at most 57 and reads back through the same branch.
            If playerDataBALStart(160) <= 57 Then
                playerDataBALStart(160) = value - 148
            Else
                playerDataBALStart(160) = value - 148 + 64
            End If
        End Set
    End Property

    ''' <summary>
    ''' Low 7 bits of byte 161; bit 7 belongs to Untucked_shirt, so stored 200 reads as weight 72
    ''' with the shirt flag set.
    ''' </summary>
    Public Property Weight() As Integer
        Get
            If playerDataBALStart(161) <= 127 Then
                Return playerDataBALStart(161)
            Else
                Return playerDataBALStart(161) - 128
            End If
        End Get
        Set(value As Integer)
            ' Adds 128 back when the flag bit was already set, so writing a weight never changes
            ' Untucked_shirt; the weight must stay within 0-127 to avoid disturbing it.
            If playerDataBALStart(161) <= 127 Then
                playerDataBALStart(161) = value
            Else
                playerDataBALStart(161) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Top two bits of byte 144 as a letter grade: code 0 is C, 1 is B, 2 is A, and code 3 also
    ''' reads as C. Bits 3-5 of the same byte are WeakFootFreq.
    ''' </summary>
    Public Property Injury() As String
        Get
            Select Case playerDataBALStart(144) \ 64
            Case 0
                Return "C"
            Case 1
                Return "B"
            Case 2
                Return "A"
            Case Else
                Return "C"
            End Select
        End Get
        Set(value As String)
            Select Case value
            Case "C"
                ' Each branch subtracts the current top-two-bit value and adds the new code times
                ' 64, keeping bits 0-5: byte 200 (code 3) set to "B" becomes 200 - 192 + 64 = 72.
                ' An unknown string matches no case and leaves the byte alone.
                playerDataBALStart(144) = playerDataBALStart(144) - (playerDataBALStart(144) \ 64) * 64 + 0
            Case "B"
                playerDataBALStart(144) = playerDataBALStart(144) - (playerDataBALStart(144) \ 64) * 64 + 64
            Case "A"
                playerDataBALStart(144) = playerDataBALStart(144) - (playerDataBALStart(144) \ 64) * 64 + 128
            End Select
        End Set
    End Property


    ''' <summary>
    ''' The whole of byte 150 with no offset or masking; values must be 0-255.
    ''' </summary>
    Public Property GrowthType() As Integer
        Get
            Return playerDataBALStart(150)
        End Get
        Set(value As Integer)
            playerDataBALStart(150) = value
        End Set
    End Property

    ''' <summary>
    ''' The chain of Mod operations reduces to byte 149 Mod 8, bits 0-2. Bit 5 of the same byte is
    ''' Cruyff_Turn and FlipFlap works on bit 6.
    ''' </summary>
    Public Property Reputation() As Integer
        Get
            Return ((playerDataBALStart(149) Mod 128) Mod 64) Mod 32 Mod 16 Mod 8
        End Get
        Set(value As Integer)
            ' Clears bits 0-2 and adds the value, so values 0-7 leave the rest of the byte
            ' unchanged: byte 101 (101 Mod 8 = 5) set to 2 becomes 101 - 5 + 2 = 98.
            playerDataBALStart(149) = playerDataBALStart(149) - (playerDataBALStart(149) Mod 8) + value
        End Set
    End Property

    ''' <summary>
    ''' Byte 118 packs Attack (0-99) with the GK flag: a byte above 99 is taken as flagged and read
    ''' with 128 removed, so stored 203 reads Attack 75 with GK True.
    ''' </summary>
    Public Property Attack() As Integer
        Get
            If playerDataBALStart(118) <= 99 Then
                Return playerDataBALStart(118)
            Else
                Return playerDataBALStart(118) - 128
            End If
        End Get
        Set(value As Integer)
            ' Adds 128 when the byte was above 99, so writing Attack keeps GK: writing 75 over
            ' stored 203 gives 203 again. Values must be 0-99 to read back through the same
            ' branch.
            If playerDataBALStart(118) <= 99 Then
                playerDataBALStart(118) = value
            Else
                playerDataBALStart(118) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same packing as Attack on byte 119, shared with the CWP flag: stored 150 reads Defence 22
    ''' with CWP True.
    ''' </summary>
    Public Property Defence() As Integer
        Get
            If playerDataBALStart(119) <= 99 Then
                Return playerDataBALStart(119)
            Else
                Return playerDataBALStart(119) - 128
            End If
        End Get
        Set(value As Integer)
            ' Keeps CWP by re-adding 128 when the byte was above 99; a value above 99 written to
            ' an unflagged byte would read back as flagged.
            If playerDataBALStart(119) <= 99 Then
                playerDataBALStart(119) = value
            Else
                playerDataBALStart(119) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 120 shared with the CB flag: at most 99 is read as the value, above 99 as the value
    ''' plus 128.
    ''' </summary>
    Public Property BodyBalance() As Integer
        Get
            If playerDataBALStart(120) <= 99 Then
                Return playerDataBALStart(120)
            Else
                Return playerDataBALStart(120) - 128
            End If
        End Get
        Set(value As Integer)
            ' Re-adds 128 when CB is set, so writing BodyBalance never clears the flag.
            If playerDataBALStart(120) <= 99 Then
                playerDataBALStart(120) = value
            Else
                playerDataBALStart(120) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 121 shared with the SB flag, with the same 99 threshold and 128 flag weight.
    ''' </summary>
    Public Property Stamina() As Integer
        Get
            If playerDataBALStart(121) <= 99 Then
                Return playerDataBALStart(121)
            Else
                Return playerDataBALStart(121) - 128
            End If
        End Get
        Set(value As Integer)
            ' Preserves SB by choosing between value and value + 128 from the byte's current
            ' range.
            If playerDataBALStart(121) <= 99 Then
                playerDataBALStart(121) = value
            Else
                playerDataBALStart(121) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 122 shared with the DMF flag: stored 227 reads TopSpeed 99 with DMF set.
    ''' </summary>
    Public Property TopSpeed() As Integer
        Get
            If playerDataBALStart(122) <= 99 Then
                Return playerDataBALStart(122)
            Else
                Return playerDataBALStart(122) - 128
            End If
        End Get
        Set(value As Integer)
            ' Keeps DMF by re-adding 128 when the current byte is above 99.
            If playerDataBALStart(122) <= 99 Then
                playerDataBALStart(122) = value
            Else
                playerDataBALStart(122) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 123 shared with the WB flag, same 99 threshold and 128 flag weight.
    ''' </summary>
    Public Property Acceleration() As Integer
        Get
            If playerDataBALStart(123) <= 99 Then
                Return playerDataBALStart(123)
            Else
                Return playerDataBALStart(123) - 128
            End If
        End Get
        Set(value As Integer)
            ' Preserves WB the same way; the value must be 0-99.
            If playerDataBALStart(123) <= 99 Then
                playerDataBALStart(123) = value
            Else
                playerDataBALStart(123) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 124 shared with the CMF flag; bytes above 99 read with 128 removed.
    ''' </summary>
    Public Property Response() As Integer
        Get
            If playerDataBALStart(124) <= 99 Then
                Return playerDataBALStart(124)
            Else
                Return playerDataBALStart(124) - 128
            End If
        End Get
        Set(value As Integer)
            ' Keeps CMF by re-adding 128 when the byte was above 99.
            If playerDataBALStart(124) <= 99 Then
                playerDataBALStart(124) = value
            Else
                playerDataBALStart(124) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 125 shared with the SMF flag, same packing as Attack.
    ''' </summary>
    Public Property Agility() As Integer
        Get
            If playerDataBALStart(125) <= 99 Then
                Return playerDataBALStart(125)
            Else
                Return playerDataBALStart(125) - 128
            End If
        End Get
        Set(value As Integer)
            ' Preserves SMF by writing value + 128 when the byte was flagged.
            If playerDataBALStart(125) <= 99 Then
                playerDataBALStart(125) = value
            Else
                playerDataBALStart(125) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 126 shared with the AMF flag; stored 180 reads 52 with AMF set.
    ''' </summary>
    Public Property DribbleAcc() As Integer
        Get
            If playerDataBALStart(126) <= 99 Then
                Return playerDataBALStart(126)
            Else
                Return playerDataBALStart(126) - 128
            End If
        End Get
        Set(value As Integer)
            ' Keeps AMF by choosing value or value + 128 from the current range.
            If playerDataBALStart(126) <= 99 Then
                playerDataBALStart(126) = value
            Else
                playerDataBALStart(126) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 127 shared with the WF flag, same 99 threshold.
    ''' </summary>
    Public Property DribbleSpeed() As Integer
        Get
            If playerDataBALStart(127) <= 99 Then
                Return playerDataBALStart(127)
            Else
                Return playerDataBALStart(127) - 128
            End If
        End Get
        Set(value As Integer)
            ' Preserves WF; values must stay within 0-99.
            If playerDataBALStart(127) <= 99 Then
                playerDataBALStart(127) = value
            Else
                playerDataBALStart(127) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 128 shared with the SS flag: bytes up to 99 are the plain value, higher ones carry the
    ''' flag at 128.
    ''' </summary>
    Public Property ShortPassAcc() As Integer
        Get
            If playerDataBALStart(128) <= 99 Then
                Return playerDataBALStart(128)
            Else
                Return playerDataBALStart(128) - 128
            End If
        End Get
        Set(value As Integer)
            ' Keeps SS by re-adding 128 when the byte was above 99.
            If playerDataBALStart(128) <= 99 Then
                playerDataBALStart(128) = value
            Else
                playerDataBALStart(128) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 129 shared with the CF flag, same packing.
    ''' </summary>
    Public Property ShortPassSpeed() As Integer
        Get
            If playerDataBALStart(129) <= 99 Then
                Return playerDataBALStart(129)
            Else
                Return playerDataBALStart(129) - 128
            End If
        End Get
        Set(value As Integer)
            ' Preserves CF the same way.
            If playerDataBALStart(129) <= 99 Then
                playerDataBALStart(129) = value
            Else
                playerDataBALStart(129) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 130 shared with the Penalties flag, not a position flag; bytes above 99 read with 128
    ''' removed.
    ''' </summary>
    Public Property LongPassAcc() As Integer
        Get
            If playerDataBALStart(130) <= 99 Then
                Return playerDataBALStart(130)
            Else
                Return playerDataBALStart(130) - 128
            End If
        End Get
        Set(value As Integer)
            ' Keeps Penalties by re-adding 128 when it is set.
            If playerDataBALStart(130) <= 99 Then
                playerDataBALStart(130) = value
            Else
                playerDataBALStart(130) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 131 shared with the Centre flag.
    ''' </summary>
    Public Property LongPassSpeed() As Integer
        Get
            If playerDataBALStart(131) <= 99 Then
                Return playerDataBALStart(131)
            Else
                Return playerDataBALStart(131) - 128
            End If
        End Get
        Set(value As Integer)
            ' Preserves Centre by choosing value or value + 128.
            If playerDataBALStart(131) <= 99 Then
                playerDataBALStart(131) = value
            Else
                playerDataBALStart(131) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 132 shared with the Dribbling flag.
    ''' </summary>
    Public Property ShootAcc() As Integer
        Get
            If playerDataBALStart(132) <= 99 Then
                Return playerDataBALStart(132)
            Else
                Return playerDataBALStart(132) - 128
            End If
        End Get
        Set(value As Integer)
            ' Keeps Dribbling; values must be 0-99.
            If playerDataBALStart(132) <= 99 Then
                playerDataBALStart(132) = value
            Else
                playerDataBALStart(132) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 133 shared with the TacticalDribbling flag.
    ''' </summary>
    Public Property ShootPower() As Integer
        Get
            If playerDataBALStart(133) <= 99 Then
                Return playerDataBALStart(133)
            Else
                Return playerDataBALStart(133) - 128
            End If
        End Get
        Set(value As Integer)
            ' Preserves TacticalDribbling by re-adding 128 when set.
            If playerDataBALStart(133) <= 99 Then
                playerDataBALStart(133) = value
            Else
                playerDataBALStart(133) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 134 shared with the Positionning flag.
    ''' </summary>
    Public Property ShootTechnique() As Integer
        Get
            If playerDataBALStart(134) <= 99 Then
                Return playerDataBALStart(134)
            Else
                Return playerDataBALStart(134) - 128
            End If
        End Get
        Set(value As Integer)
            ' Keeps Positionning by choosing value or value + 128.
            If playerDataBALStart(134) <= 99 Then
                playerDataBALStart(134) = value
            Else
                playerDataBALStart(134) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 135 shared with the Reaction flag.
    ''' </summary>
    Public Property FKAcc() As Integer
        Get
            If playerDataBALStart(135) <= 99 Then
                Return playerDataBALStart(135)
            Else
                Return playerDataBALStart(135) - 128
            End If
        End Get
        Set(value As Integer)
            ' Preserves Reaction; values must be 0-99.
            If playerDataBALStart(135) <= 99 Then
                playerDataBALStart(135) = value
            Else
                playerDataBALStart(135) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 136 shared with the Playmaking flag.
    ''' </summary>
    Public Property Swerve() As Integer
        Get
            If playerDataBALStart(136) <= 99 Then
                Return playerDataBALStart(136)
            Else
                Return playerDataBALStart(136) - 128
            End If
        End Get
        Set(value As Integer)
            ' Keeps Playmaking by re-adding 128 when set.
            If playerDataBALStart(136) <= 99 Then
                playerDataBALStart(136) = value
            Else
                playerDataBALStart(136) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 137 shared with the Passing flag.
    ''' </summary>
    Public Property Header() As Integer
        Get
            If playerDataBALStart(137) <= 99 Then
                Return playerDataBALStart(137)
            Else
                Return playerDataBALStart(137) - 128
            End If
        End Get
        Set(value As Integer)
            ' Preserves Passing the same way.
            If playerDataBALStart(137) <= 99 Then
                playerDataBALStart(137) = value
            Else
                playerDataBALStart(137) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 138 shared with the Scoring flag.
    ''' </summary>
    Public Property Jump() As Integer
        Get
            If playerDataBALStart(138) <= 99 Then
                Return playerDataBALStart(138)
            Else
                Return playerDataBALStart(138) - 128
            End If
        End Get
        Set(value As Integer)
            ' Keeps Scoring by choosing value or value + 128.
            If playerDataBALStart(138) <= 99 Then
                playerDataBALStart(138) = value
            Else
                playerDataBALStart(138) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 139 shared with the Shot1on1 flag.
    ''' </summary>
    Public Property TeamWork() As Integer
        Get
            If playerDataBALStart(139) <= 99 Then
                Return playerDataBALStart(139)
            Else
                Return playerDataBALStart(139) - 128
            End If
        End Get
        Set(value As Integer)
            ' Preserves Shot1on1; values must be 0-99.
            If playerDataBALStart(139) <= 99 Then
                playerDataBALStart(139) = value
            Else
                playerDataBALStart(139) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 140 shared with the PostPlayer flag.
    ''' </summary>
    Public Property Technique() As Integer
        Get
            If playerDataBALStart(140) <= 99 Then
                Return playerDataBALStart(140)
            Else
                Return playerDataBALStart(140) - 128
            End If
        End Get
        Set(value As Integer)
            ' Keeps PostPlayer by re-adding 128 when set.
            If playerDataBALStart(140) <= 99 Then
                playerDataBALStart(140) = value
            Else
                playerDataBALStart(140) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 141 shared with the DFPositionning flag.
    ''' </summary>
    Public Property Aggression() As Integer
        Get
            If playerDataBALStart(141) <= 99 Then
                Return playerDataBALStart(141)
            Else
                Return playerDataBALStart(141) - 128
            End If
        End Get
        Set(value As Integer)
            ' Preserves DFPositionning the same way.
            If playerDataBALStart(141) <= 99 Then
                playerDataBALStart(141) = value
            Else
                playerDataBALStart(141) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 142 shared with the ShootFromDistance flag.
    ''' </summary>
    Public Property Mentality() As Integer
        Get
            If playerDataBALStart(142) <= 99 Then
                Return playerDataBALStart(142)
            Else
                Return playerDataBALStart(142) - 128
            End If
        End Get
        Set(value As Integer)
            ' Keeps ShootFromDistance by choosing value or value + 128.
            If playerDataBALStart(142) <= 99 Then
                playerDataBALStart(142) = value
            Else
                playerDataBALStart(142) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 143 shared with the Side flag; last of the 26 value-plus-flag bytes that run from 118
    ''' to 143.
    ''' </summary>
    Public Property GKSkill() As Integer
        Get
            If playerDataBALStart(143) <= 99 Then
                Return playerDataBALStart(143)
            Else
                Return playerDataBALStart(143) - 128
            End If
        End Get
        Set(value As Integer)
            ' Preserves Side; values must be 0-99.
            If playerDataBALStart(143) <= 99 Then
                playerDataBALStart(143) = value
            Else
                playerDataBALStart(143) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 0-2 of byte 145 plus one, giving 1-8: for byte 157, 157 Mod 64 = 29 and 29 Mod 8 = 5,
    ''' so 6.
    ''' </summary>
    Public Property ConditionFitness() As Integer
        Get
            Return ((playerDataBALStart(145) Mod 64) Mod 8) + 1
        End Get
        Set(value As Integer)
            ' Removes the current bits 0-2 and adds value - 1, keeping WeakFootAcc and the
            ' FavouredSide code above them; values outside 1-8 would carry into or borrow from
            ' those bits.
            playerDataBALStart(145) = (playerDataBALStart(145) - ((playerDataBALStart(145) Mod 64) Mod 8) * 1) + ((value - 1) * 1)
        End Set
    End Property

    ''' <summary>
    ''' Bits 3-5 of byte 145 plus one: byte 157 gives 29 \ 8 = 3, so 4.
    ''' </summary>
    Public Property WeakFootAcc() As Integer
        Get
            Return ((playerDataBALStart(145) Mod 64)) \ 8 + 1
        End Get
        Set(value As Integer)
            ' Replaces only bits 3-5; the Mod 64 keeps the FavouredSide bits out of the current
            ' code, so byte 157 set to 8 becomes 157 - 24 + 56 = 189, with bits 0-2 and 6-7
            ' unchanged.
            playerDataBALStart(145) = (playerDataBALStart(145) - (((playerDataBALStart(145) Mod 64)) \ 8) * 8) + ((value - 1) * 8)
        End Set
    End Property

    ''' <summary>
    ''' Bits 3-5 of byte 144 plus one (1-8); Injury holds bits 6-7 of the same byte.
    ''' </summary>
    Public Property WeakFootFreq() As Integer
        Get
            Return ((playerDataBALStart(144) Mod 64)) \ 8 + 1
        End Get
        Set(value As Integer)
            ' Subtracts the current code times 8 and adds (value - 1) * 8: byte 77 has code 1 (77
            ' Mod 64 = 13, 13 \ 8 = 1), so setting 5 gives 77 - 8 + 32 = 101, and Injury still
            ' reads B.
            playerDataBALStart(144) = (playerDataBALStart(144) - (((playerDataBALStart(144) Mod 64)) \ 8) * 8) + ((value - 1) * 8)
        End Set
    End Property

    ''' <summary>
    ''' True when byte 118 is above 99, the same test Attack uses to decide whether to remove 128.
    ''' </summary>
    Public Property GK() As Boolean
        Get
            If playerDataBALStart(118) <= 99 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Adds or removes 128 only when the flag has to change, so Attack underneath is kept:
            ' Attack 75 is stored as 75 without GK and 203 with it.
            If value And (playerDataBALStart(118) <= 99) Then
                playerDataBALStart(118) += 128
            ElseIf Not value And (playerDataBALStart(118) > 99) Then
                playerDataBALStart(118) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag on byte 119, paired with Defence: True above 99.
    ''' </summary>
    Public Property CWP() As Boolean
        Get
            If playerDataBALStart(119) <= 99 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Toggles 128 only on change, leaving Defence intact.
            If value And (playerDataBALStart(119) <= 99) Then
                playerDataBALStart(119) += 128
            ElseIf Not value And (playerDataBALStart(119) > 99) Then
                playerDataBALStart(119) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag on byte 120, paired with BodyBalance.
    ''' </summary>
    Public Property CB() As Boolean
        Get
            If playerDataBALStart(120) <= 99 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Adds or removes 128 only when needed, keeping BodyBalance.
            If value And (playerDataBALStart(120) <= 99) Then
                playerDataBALStart(120) += 128
            ElseIf Not value And (playerDataBALStart(120) > 99) Then
                playerDataBALStart(120) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag on byte 121, paired with Stamina.
    ''' </summary>
    Public Property SB() As Boolean
        Get
            If playerDataBALStart(121) <= 99 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Toggles 128 only on change, keeping Stamina.
            If value And (playerDataBALStart(121) <= 99) Then
                playerDataBALStart(121) += 128
            ElseIf Not value And (playerDataBALStart(121) > 99) Then
                playerDataBALStart(121) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag on byte 122, paired with TopSpeed.
    ''' </summary>
    Public Property DMF() As Boolean
        Get
            If playerDataBALStart(122) <= 99 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Adds or removes 128 only when needed, keeping TopSpeed.
            If value And (playerDataBALStart(122) <= 99) Then
                playerDataBALStart(122) += 128
            ElseIf Not value And (playerDataBALStart(122) > 99) Then
                playerDataBALStart(122) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag on byte 123, paired with Acceleration.
    ''' </summary>
    Public Property WB() As Boolean
        Get
            If playerDataBALStart(123) <= 99 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Toggles 128 only on change, keeping Acceleration.
            If value And (playerDataBALStart(123) <= 99) Then
                playerDataBALStart(123) += 128
            ElseIf Not value And (playerDataBALStart(123) > 99) Then
                playerDataBALStart(123) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag on byte 124, paired with Response.
    ''' </summary>
    Public Property CMF() As Boolean
        Get
            If playerDataBALStart(124) <= 99 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Adds or removes 128 only when needed, keeping Response.
            If value And (playerDataBALStart(124) <= 99) Then
                playerDataBALStart(124) += 128
            ElseIf Not value And (playerDataBALStart(124) > 99) Then
                playerDataBALStart(124) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag on byte 125, paired with Agility.
    ''' </summary>
    Public Property SMF() As Boolean
        Get
            If playerDataBALStart(125) <= 99 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Toggles 128 only on change, keeping Agility.
            If value And (playerDataBALStart(125) <= 99) Then
                playerDataBALStart(125) += 128
            ElseIf Not value And (playerDataBALStart(125) > 99) Then
                playerDataBALStart(125) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag on byte 126, paired with DribbleAcc.
    ''' </summary>
    Public Property AMF() As Boolean
        Get
            If playerDataBALStart(126) <= 99 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Adds or removes 128 only when needed, keeping DribbleAcc.
            If value And (playerDataBALStart(126) <= 99) Then
                playerDataBALStart(126) += 128
            ElseIf Not value And (playerDataBALStart(126) > 99) Then
                playerDataBALStart(126) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag on byte 127, paired with DribbleSpeed.
    ''' </summary>
    Public Property WF() As Boolean
        Get
            If playerDataBALStart(127) <= 99 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Toggles 128 only on change, keeping DribbleSpeed.
            If value And (playerDataBALStart(127) <= 99) Then
                playerDataBALStart(127) += 128
            ElseIf Not value And (playerDataBALStart(127) > 99) Then
                playerDataBALStart(127) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag on byte 128, paired with ShortPassAcc.
    ''' </summary>
    Public Property SS() As Boolean
        Get
            If playerDataBALStart(128) <= 99 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Adds or removes 128 only when needed, keeping ShortPassAcc.
            If value And (playerDataBALStart(128) <= 99) Then
                playerDataBALStart(128) += 128
            ElseIf Not value And (playerDataBALStart(128) > 99) Then
                playerDataBALStart(128) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag on byte 129, paired with ShortPassSpeed.
    ''' </summary>
    Public Property CF() As Boolean
        Get
            If playerDataBALStart(129) <= 99 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Toggles 128 only on change, keeping ShortPassSpeed.
            If value And (playerDataBALStart(129) <= 99) Then
                playerDataBALStart(129) += 128
            ElseIf Not value And (playerDataBALStart(129) > 99) Then
                playerDataBALStart(129) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' High nibble of byte 117 as a position code: 0 is GK and 2-12 the listed positions; code 1
    ''' and codes 13-15 fall to Case Else and also read as GK. The low nibble holds DropKickStyle
    ''' (bits 2-3) and DribblingStyle (bits 0-1).
    ''' </summary>
    Public Property Registered() As String
        Get
            Select Case playerDataBALStart(117) \ 16
            Case 0
                Return "GK"
            Case 2
                Return "SWP"
            Case 3
                Return "CB"
            Case 4
                Return "SB"
            Case 5
                Return "DMF"
            Case 6
                Return "WB"
            Case 7
                Return "CMF"
            Case 8
                Return "SMF"
            Case 9
                Return "AMF"
            Case 10
                Return "WF"
            Case 11
                Return "SS"
            Case 12
                Return "CF"
            Case Else
                Return "GK"
            End Select
        End Get
        Set(value As String)
            Select Case value
            Case "GK"
                ' Every branch subtracts the current high nibble times 16 and adds the new code
                ' times 16, so the low nibble is kept: byte 37 (SWP, low nibble 5) set to "CF"
                ' becomes 37 - 32 + 192 = 197. No branch writes code 1, and unknown text leaves
                ' the byte alone.
                playerDataBALStart(117) = playerDataBALStart(117) - ((playerDataBALStart(117) \ 16) * 16) + 0
            Case "SWP"
                playerDataBALStart(117) = playerDataBALStart(117) - ((playerDataBALStart(117) \ 16) * 16) + 32
            Case "CB"
                playerDataBALStart(117) = playerDataBALStart(117) - ((playerDataBALStart(117) \ 16) * 16) + 48
            Case "SB"
                playerDataBALStart(117) = playerDataBALStart(117) - ((playerDataBALStart(117) \ 16) * 16) + 64
            Case "DMF"
                playerDataBALStart(117) = playerDataBALStart(117) - ((playerDataBALStart(117) \ 16) * 16) + 80
            Case "WB"
                playerDataBALStart(117) = playerDataBALStart(117) - ((playerDataBALStart(117) \ 16) * 16) + 96
            Case "CMF"
                playerDataBALStart(117) = playerDataBALStart(117) - ((playerDataBALStart(117) \ 16) * 16) + 112
            Case "SMF"
                playerDataBALStart(117) = playerDataBALStart(117) - ((playerDataBALStart(117) \ 16) * 16) + 128
            Case "AMF"
                playerDataBALStart(117) = playerDataBALStart(117) - ((playerDataBALStart(117) \ 16) * 16) + 144
            Case "WF"
                playerDataBALStart(117) = playerDataBALStart(117) - ((playerDataBALStart(117) \ 16) * 16) + 160
            Case "SS"
                playerDataBALStart(117) = playerDataBALStart(117) - ((playerDataBALStart(117) \ 16) * 16) + 176
            Case "CF"
                playerDataBALStart(117) = playerDataBALStart(117) - ((playerDataBALStart(117) \ 16) * 16) + 192
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Two-bit code in bits 6-7 of byte 145 whose meaning depends on StrongerFoot: 0 is the
    ''' stronger foot's side, 1 the other side, 2 Both and 3 Nothing. With StrongerFoot Left, byte
    ''' 64 reads Right; switching StrongerFoot to Right without touching byte 145 makes the same
    ''' byte read Left, so set StrongerFoot before FavouredSide.
    ''' </summary>
    Public Property FavouredSide() As String
        Get
            Dim side1, side2 As String
            Dim tmp As Integer = 0
            tmp = playerDataBALStart(116) Mod 32
            Dim leftOrRight As Integer = 0
            ' leftOrRight is bit 0 of byte 116, the bit StrongerFoot reads; side1 becomes the
            ' stronger side and side2 the other.
            leftOrRight = tmp Mod 2
            If leftOrRight > 0 Then
                side1 = "Left"
                side2 = "Right"
            Else
                side1 = "Right"
                side2 = "Left"
            End If
            Select Case playerDataBALStart(145) \ 64
            Case 0
                Return side1
            Case 1
                Return side2
            Case 2
                Return "Both"
            Case Else
                Return "Nothing"
            End Select
        End Get
        Set(value As String)
            Dim side1, side2 As String
            Dim tmp As Integer = 0
            tmp = playerDataBALStart(116) Mod 32
            Dim leftOrRight As Integer = 0
            leftOrRight = tmp Mod 2
            If leftOrRight > 0 Then
                side1 = "Left"
                side2 = "Right"
            Else
                side1 = "Right"
                side2 = "Left"
            End If
            ' The side code is the top two bits of byte 145; each branch below removes it and adds
            ' the new code times 64, keeping ConditionFitness and WeakFootAcc in bits 0-5.
            Dim sideValue As Integer = playerDataBALStart(145) \ 64
            ' Right or Left becomes code 0 when it matches the stronger foot and code 1 otherwise:
            ' with the stronger foot Left (bit set), "Right" writes code 1, which the getter reads
            ' back as side2, Right.
            If leftOrRight = 0 And value = "Right" Then
                playerDataBALStart(145) = playerDataBALStart(145) - (sideValue * 64) + 0
            ElseIf leftOrRight = 1 And value = "Right" Then
                playerDataBALStart(145) = playerDataBALStart(145) - (sideValue * 64) + 64
            ElseIf leftOrRight = 1 And value = "Left" Then
                playerDataBALStart(145) = playerDataBALStart(145) - (sideValue * 64) + 0
            ElseIf leftOrRight = 0 And value = "Left" Then
                playerDataBALStart(145) = playerDataBALStart(145) - (sideValue * 64) + 64
            ElseIf value = "Both" Then
                ' Both writes code 2 whatever the foot is, and Nothing writes code 3. Any other
                ' string leaves the byte as it was.
                playerDataBALStart(145) = playerDataBALStart(145) - (sideValue * 64) + 128
            ElseIf value = "Nothing" Then
                playerDataBALStart(145) = playerDataBALStart(145) - (sideValue * 64) + 192
            ElseIf leftOrRight > 1 And value = "Both" Then
                If (side1 = value) Then
                    If playerDataBALStart(145) > 128 Then
                        playerDataBALStart(145) -= 128
                    ElseIf playerDataBALStart(145) > 64 And playerDataBALStart(145) < 128 Then
                        playerDataBALStart(145) -= 64
                    ElseIf playerDataBALStart(145) >= 64 Then
                        If playerDataBALStart(145) > 128 Then
                            playerDataBALStart(145) -= 64
                        ElseIf playerDataBALStart(145) > 64 And playerDataBALStart(145) < 128 Then
                            Exit Property
                        ElseIf playerDataBALStart(145) < 64 Then
                            playerDataBALStart(145) += 64
                        End If
                    End If

                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag on byte 130, paired with LongPassAcc: True above 99.
    ''' </summary>
    Public Property Penalties() As Boolean
        Get
            If playerDataBALStart(130) <= 99 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Adds or removes 128 only when needed, keeping LongPassAcc.
            If value And (playerDataBALStart(130) <= 99) Then
                playerDataBALStart(130) += 128
            ElseIf Not value And (playerDataBALStart(130) > 99) Then
                playerDataBALStart(130) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag on byte 131, paired with LongPassSpeed.
    ''' </summary>
    Public Property Centre() As Boolean
        Get
            If playerDataBALStart(131) <= 99 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Toggles 128 only on change, keeping LongPassSpeed.
            If value And (playerDataBALStart(131) <= 99) Then
                playerDataBALStart(131) += 128
            ElseIf Not value And (playerDataBALStart(131) > 99) Then
                playerDataBALStart(131) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag on byte 132, paired with ShootAcc.
    ''' </summary>
    Public Property Dribbling() As Boolean
        Get
            If playerDataBALStart(132) <= 99 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Adds or removes 128 only when needed, keeping ShootAcc.
            If value And (playerDataBALStart(132) <= 99) Then
                playerDataBALStart(132) += 128
            ElseIf Not value And (playerDataBALStart(132) > 99) Then
                playerDataBALStart(132) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag on byte 133, paired with ShootPower.
    ''' </summary>
    Public Property TacticalDribbling() As Boolean
        Get
            If playerDataBALStart(133) <= 99 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Toggles 128 only on change, keeping ShootPower.
            If value And (playerDataBALStart(133) <= 99) Then
                playerDataBALStart(133) += 128
            ElseIf Not value And (playerDataBALStart(133) > 99) Then
                playerDataBALStart(133) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag on byte 134, paired with ShootTechnique.
    ''' </summary>
    Public Property Positionning() As Boolean
        Get
            If playerDataBALStart(134) <= 99 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Adds or removes 128 only when needed, keeping ShootTechnique.
            If value And (playerDataBALStart(134) <= 99) Then
                playerDataBALStart(134) += 128
            ElseIf Not value And (playerDataBALStart(134) > 99) Then
                playerDataBALStart(134) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag on byte 135, paired with FKAcc.
    ''' </summary>
    Public Property Reaction() As Boolean
        Get
            If playerDataBALStart(135) <= 99 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Toggles 128 only on change, keeping FKAcc.
            If value And (playerDataBALStart(135) <= 99) Then
                playerDataBALStart(135) += 128
            ElseIf Not value And (playerDataBALStart(135) > 99) Then
                playerDataBALStart(135) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag on byte 136, paired with Swerve.
    ''' </summary>
    Public Property Playmaking() As Boolean
        Get
            If playerDataBALStart(136) <= 99 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Adds or removes 128 only when needed, keeping Swerve.
            If value And (playerDataBALStart(136) <= 99) Then
                playerDataBALStart(136) += 128
            ElseIf Not value And (playerDataBALStart(136) > 99) Then
                playerDataBALStart(136) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag on byte 137, paired with Header.
    ''' </summary>
    Public Property Passing() As Boolean
        Get
            If playerDataBALStart(137) <= 99 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Toggles 128 only on change, keeping Header.
            If value And (playerDataBALStart(137) <= 99) Then
                playerDataBALStart(137) += 128
            ElseIf Not value And (playerDataBALStart(137) > 99) Then
                playerDataBALStart(137) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag on byte 138, paired with Jump.
    ''' </summary>
    Public Property Scoring() As Boolean
        Get
            If playerDataBALStart(138) <= 99 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Adds or removes 128 only when needed, keeping Jump.
            If value And (playerDataBALStart(138) <= 99) Then
                playerDataBALStart(138) += 128
            ElseIf Not value And (playerDataBALStart(138) > 99) Then
                playerDataBALStart(138) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag on byte 139, paired with TeamWork.
    ''' </summary>
    Public Property Shot1on1() As Boolean
        Get
            If playerDataBALStart(139) <= 99 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Toggles 128 only on change, keeping TeamWork.
            If value And (playerDataBALStart(139) <= 99) Then
                playerDataBALStart(139) += 128
            ElseIf Not value And (playerDataBALStart(139) > 99) Then
                playerDataBALStart(139) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag on byte 140, paired with Technique.
    ''' </summary>
    Public Property PostPlayer() As Boolean
        Get
            If playerDataBALStart(140) <= 99 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Adds or removes 128 only when needed, keeping Technique.
            If value And (playerDataBALStart(140) <= 99) Then
                playerDataBALStart(140) += 128
            ElseIf Not value And (playerDataBALStart(140) > 99) Then
                playerDataBALStart(140) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag on byte 141, paired with Aggression.
    ''' </summary>
    Public Property DFPositionning() As Boolean
        Get
            If playerDataBALStart(141) <= 99 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Toggles 128 only on change, keeping Aggression.
            If value And (playerDataBALStart(141) <= 99) Then
                playerDataBALStart(141) += 128
            ElseIf Not value And (playerDataBALStart(141) > 99) Then
                playerDataBALStart(141) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag on byte 142, paired with Mentality.
    ''' </summary>
    Public Property ShootFromDistance() As Boolean
        Get
            If playerDataBALStart(142) <= 99 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Adds or removes 128 only when needed, keeping Mentality.
            If value And (playerDataBALStart(142) <= 99) Then
                playerDataBALStart(142) += 128
            ElseIf Not value And (playerDataBALStart(142) > 99) Then
                playerDataBALStart(142) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag on byte 143, paired with GKSkill.
    ''' </summary>
    Public Property Side() As Boolean
        Get
            If playerDataBALStart(143) <= 99 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Toggles 128 only on change, keeping GKSkill.
            If value And (playerDataBALStart(143) <= 99) Then
                playerDataBALStart(143) += 128
            ElseIf Not value And (playerDataBALStart(143) > 99) Then
                playerDataBALStart(143) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 0 of byte 146. The chain of Mod operations from 128 down to 2 reduces to byte Mod 2; the
    ''' seven flags after this one use bits 1-7 of the same byte, one bit each.
    ''' </summary>
    Public Property OneTouchPass() As Boolean
        Get
            Dim temp1, temp2, temp3, temp4, temp5, temp6 As Integer
            temp1 = 0
            temp1 = playerDataBALStart(146) Mod 128
            temp2 = 0
            temp2 = temp1 Mod 64
            temp3 = 0
            temp3 = temp2 Mod 32
            temp4 = 0
            temp4 = temp3 Mod 16
            temp5 = 0
            temp5 = temp4 Mod 8
            temp6 = 0
            temp6 = temp5 Mod 4
            Dim tmp As Integer = 0
            tmp = temp6 Mod 2
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3, temp4, temp5, temp6 As Integer
            temp1 = 0
            temp1 = playerDataBALStart(146) Mod 128
            temp2 = 0
            temp2 = temp1 Mod 64
            temp3 = 0
            temp3 = temp2 Mod 32
            temp4 = 0
            temp4 = temp3 Mod 16
            temp5 = 0
            temp5 = temp4 Mod 8
            temp6 = 0
            temp6 = temp5 Mod 4
            Dim tmp As Integer = 0
            tmp = temp6 Mod 2
            ' Adds or subtracts 1 only when the bit is the opposite of the request, so the other
            ' seven flags in byte 146 stay as they were.
            If value And tmp < 1 Then
                playerDataBALStart(146) += 1
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(146) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 1 of byte 146: the Mods leave byte Mod 4 and \ 2 picks the upper of those two bits, so
    ''' byte 6 reads True and byte 5 False.
    ''' </summary>
    Public Property OutsideOfTheBoot() As Boolean
        Get
            Dim temp1, temp2, temp3, temp4, temp5, temp6 As Integer
            temp1 = 0
            temp1 = playerDataBALStart(146) Mod 128
            temp2 = 0
            temp2 = temp1 Mod 64
            temp3 = 0
            temp3 = temp2 Mod 32
            temp4 = 0
            temp4 = temp3 Mod 16
            temp5 = 0
            temp5 = temp4 Mod 8
            temp6 = 0
            temp6 = temp5 Mod 4
            Dim tmp As Integer
            tmp = temp6 \ 2
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3, temp4, temp5, temp6 As Integer
            temp1 = 0
            temp1 = playerDataBALStart(146) Mod 128
            temp2 = 0
            temp2 = temp1 Mod 64
            temp3 = 0
            temp3 = temp2 Mod 32
            temp4 = 0
            temp4 = temp3 Mod 16
            temp5 = 0
            temp5 = temp4 Mod 8
            temp6 = 0
            temp6 = temp5 Mod 4
            Dim tmp As Integer
            tmp = temp6 \ 2
            ' Flips bit 1 by adding or subtracting 2 only when it differs from the request.
            If value And tmp < 1 Then
                playerDataBALStart(146) += 2
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(146) -= 2
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 2 of byte 146: the chain stops at Mod 8 and \ 4 picks bit 2, so byte 12 reads True.
    ''' </summary>
    Public Property Marking() As Boolean
        Get
            Dim temp1, temp2, temp3, temp4, temp5 As Integer
            temp1 = 0
            temp1 = playerDataBALStart(146) Mod 128
            temp2 = 0
            temp2 = temp1 Mod 64
            temp3 = 0
            temp3 = temp2 Mod 32
            temp4 = 0
            temp4 = temp3 Mod 16
            temp5 = 0
            temp5 = temp4 Mod 8
            Dim tmp As Integer
            tmp = temp5 \ 4
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3, temp4, temp5 As Integer
            temp1 = 0
            temp1 = playerDataBALStart(146) Mod 128
            temp2 = 0
            temp2 = temp1 Mod 64
            temp3 = 0
            temp3 = temp2 Mod 32
            temp4 = 0
            temp4 = temp3 Mod 16
            temp5 = 0
            temp5 = temp4 Mod 8
            Dim tmp As Integer
            tmp = temp5 \ 4
            ' Adds or subtracts 4 only on change, leaving bits 0-1 and 3-7 intact.
            If value And tmp < 1 Then
                playerDataBALStart(146) += 4
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(146) -= 4
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 3 of byte 146 (Mod 16, then \ 8).
    ''' </summary>
    Public Property SlidingTackle() As Boolean
        Get
            Dim temp1, temp2, temp3, temp4 As Integer
            temp1 = 0
            temp1 = playerDataBALStart(146) Mod 128
            temp2 = 0
            temp2 = temp1 Mod 64
            temp3 = 0
            temp3 = temp2 Mod 32
            temp4 = 0
            temp4 = temp3 Mod 16
            Dim tmp As Integer
            tmp = temp4 \ 8
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3, temp4 As Integer
            temp1 = 0
            temp1 = playerDataBALStart(146) Mod 128
            temp2 = 0
            temp2 = temp1 Mod 64
            temp3 = 0
            temp3 = temp2 Mod 32
            temp4 = 0
            temp4 = temp3 Mod 16
            Dim tmp As Integer
            tmp = temp4 \ 8
            ' Adds or subtracts 8 only on change.
            If value And tmp < 1 Then
                playerDataBALStart(146) += 8
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(146) -= 8
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 4 of byte 146 (Mod 32, then \ 16).
    ''' </summary>
    Public Property Covering() As Boolean
        Get
            Dim temp1, temp2, temp3 As Integer
            temp1 = 0
            temp1 = playerDataBALStart(146) Mod 128
            temp2 = 0
            temp2 = temp1 Mod 64
            temp3 = 0
            temp3 = temp2 Mod 32
            Dim tmp As Integer
            tmp = temp3 \ 16
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3 As Integer
            temp1 = 0
            temp1 = playerDataBALStart(146) Mod 128
            temp2 = 0
            temp2 = temp1 Mod 64
            temp3 = 0
            temp3 = temp2 Mod 32
            Dim tmp As Integer
            tmp = temp3 \ 16
            ' Adds or subtracts 16 only on change.
            If value And tmp < 1 Then
                playerDataBALStart(146) += 16
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(146) -= 16
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 5 of byte 146 (Mod 64, then \ 32).
    ''' </summary>
    Public Property DFControl() As Boolean
        Get
            Dim temp1, temp2 As Integer
            temp1 = 0
            temp1 = playerDataBALStart(146) Mod 128
            temp2 = 0
            temp2 = temp1 Mod 64
            Dim tmp As Integer
            tmp = temp2 \ 32
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2 As Integer
            temp1 = 0
            temp1 = playerDataBALStart(146) Mod 128
            temp2 = 0
            temp2 = temp1 Mod 64
            Dim tmp As Integer
            tmp = temp2 \ 32
            ' Adds or subtracts 32 only on change.
            If value And tmp < 1 Then
                playerDataBALStart(146) += 32
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(146) -= 32
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 6 of byte 146 (Mod 128, then \ 64).
    ''' </summary>
    Public Property PenaltyStopper() As Boolean
        Get
            Dim temp1 As Integer
            temp1 = 0
            temp1 = playerDataBALStart(146) Mod 128
            Dim tmp As Integer
            tmp = temp1 \ 64
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1 As Integer
            temp1 = 0
            temp1 = playerDataBALStart(146) Mod 128
            Dim tmp As Integer
            tmp = temp1 \ 64
            ' Adds or subtracts 64 only on change.
            If value And tmp < 1 Then
                playerDataBALStart(146) += 64
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(146) -= 64
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 146; \ 128 needs no Mod because it is the top bit.
    ''' </summary>
    Public Property Stopper1on1() As Boolean
        Get
            Dim tmp As Integer
            tmp = playerDataBALStart(146) \ 128
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim tmp As Integer
            tmp = playerDataBALStart(146) \ 128
            ' Adds or subtracts 128 only on change, keeping the seven lower flags.
            If value And tmp < 1 Then
                playerDataBALStart(146) += 128
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(146) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 148 is shared with GoalCelebration2: a byte above 71 counts as the flag being set, and
    ''' the flag is worth 128, so celebration 10 is stored as 10 without the flag and 138 with it.
    ''' </summary>
    Public Property LongThrow() As Boolean
        Get
            If playerDataBALStart(148) <= 71 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(value As Boolean)
            ' Adds or removes 128 only when the flag changes, keeping the celebration number below
            ' it.
            If value And playerDataBALStart(148) <= 71 Then
                playerDataBALStart(148) += 128
            ElseIf Not value And playerDataBALStart(148) > 71 Then
                playerDataBALStart(148) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 147 (byte \ 128). GoalCelebration1 reads the same byte and removes 128 from
    ''' any byte above 71.
    ''' </summary>
    Public Property S21() As Boolean
        Get
            Dim tmp As Integer
            tmp = playerDataBALStart(147) \ 128
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim tmp As Integer
            tmp = playerDataBALStart(147) \ 128
            ' Adds or subtracts 128 only on change, so the celebration number in the lower bits
            ' survives.
            If value And tmp < 1 Then
                playerDataBALStart(147) += 128
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(147) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 153, tested with byte \ 128.
    ''' </summary>
    Public Property P03() As Boolean
        Get
            Dim tmp As Integer
            tmp = playerDataBALStart(153) \ 128
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim tmp As Integer
            tmp = playerDataBALStart(153) \ 128
            ' Adds or subtracts 128 only on change; bits 0-6 are the other flags of byte 153.
            If value And tmp < 1 Then
                playerDataBALStart(153) += 128
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(153) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 6 of byte 153 (Mod 128, then \ 64).
    ''' </summary>
    Public Property P02() As Boolean
        Get
            Dim temp1 As Integer
            temp1 = playerDataBALStart(153) Mod 128
            Dim tmp As Integer
            tmp = temp1 \ 64
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1 As Integer
            temp1 = playerDataBALStart(153) Mod 128
            Dim tmp As Integer
            tmp = temp1 \ 64
            ' Adds or subtracts 64 only on change.
            If value And tmp < 1 Then
                playerDataBALStart(153) += 64
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(153) -= 64
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 5 of byte 153 (Mod 64, then \ 32).
    ''' </summary>
    Public Property P01() As Boolean
        Get
            Dim temp1, temp2 As Integer
            temp1 = playerDataBALStart(153) Mod 128
            temp2 = temp1 Mod 64
            Dim tmp As Integer
            tmp = temp2 \ 32
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2 As Integer
            temp1 = playerDataBALStart(153) Mod 128
            temp2 = temp1 Mod 64
            Dim tmp As Integer
            tmp = temp2 \ 32
            ' Adds or subtracts 32 only on change.
            If value And tmp < 1 Then
                playerDataBALStart(153) += 32
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(153) -= 32
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 4 of byte 153 (Mod 32, then \ 16).
    ''' </summary>
    Public Property C01_Def() As Boolean
        Get
            Dim temp1, temp2, temp3 As Integer
            temp1 = playerDataBALStart(153) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            Dim tmp As Integer
            tmp = temp3 \ 16
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3 As Integer
            temp1 = playerDataBALStart(153) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            Dim tmp As Integer
            tmp = temp3 \ 16
            ' Adds or subtracts 16 only on change.
            If value And tmp < 1 Then
                playerDataBALStart(153) += 16
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(153) -= 16
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 3 of byte 153 (Mod 16, then \ 8).
    ''' </summary>
    Public Property C01_Bal() As Boolean
        Get
            Dim temp1, temp2, temp3, temp4 As Integer
            temp1 = playerDataBALStart(153) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            Dim tmp As Integer
            tmp = temp4 \ 8
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3, temp4 As Integer
            temp1 = playerDataBALStart(153) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            Dim tmp As Integer
            tmp = temp4 \ 8
            ' Adds or subtracts 8 only on change.
            If value And tmp < 1 Then
                playerDataBALStart(153) += 8
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(153) -= 8
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 2 of byte 153 (temp5 \ 4); the getter and the setter read and change only that bit.
    ''' Bits 0 and 1 are B153_01 and B153_02.
    ''' </summary>
    Public Property C01_Att() As Boolean
        Get
            Dim temp1, temp2, temp3, temp4, temp5, temp6, temp7 As Integer
            temp1 = playerDataBALStart(153) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            temp5 = temp4 Mod 8
            temp6 = temp5 Mod 4
            temp7 = temp6 Mod 2
            Dim tmp2, tmp3 As Integer
            tmp2 = temp5 \ 4
            tmp3 = temp6 \ 2
            If tmp2 > 0 Then
                Return True
            ElseIf tmp3 > 0 Then
                Return False
            ElseIf temp7 > 0 Then
                Return False
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3, temp4, temp5 As Integer
            temp1 = playerDataBALStart(153) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            temp5 = temp4 Mod 8
            Dim tmp As Integer
            tmp = temp5 \ 4
            If value And tmp < 1 Then
                playerDataBALStart(153) += 4
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(153) -= 4
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 1 of byte 153.
    ''' </summary>
    Public Property B153_02() As Boolean
        Get
            Dim temp1, temp2, temp3, temp4, temp5, temp6 As Integer
            temp1 = playerDataBALStart(153) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            temp5 = temp4 Mod 8
            temp6 = temp5 Mod 4
            Dim tmp2 As Integer
            tmp2 = temp6 \ 2
            If tmp2 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3, temp4, temp5, temp6 As Integer
            temp1 = playerDataBALStart(153) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            temp5 = temp4 Mod 8
            temp6 = temp5 Mod 4
            Dim tmp2 As Integer
            tmp2 = temp6 \ 2
            ' Adding or subtracting 2 only when bit 1 differs keeps every other bit: byte 5 set
            ' True becomes 7.
            If value And tmp2 < 1 Then
                playerDataBALStart(153) += 2
            ElseIf Not value And tmp2 > 0 Then
                playerDataBALStart(153) -= 2
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 0 of byte 153.
    ''' </summary>
    Public Property B153_01() As Boolean
        Get
            Dim temp1, temp2, temp3, temp4, temp5, temp6 As Integer
            temp1 = playerDataBALStart(153) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            temp5 = temp4 Mod 8
            temp6 = temp5 Mod 4
            Dim tmp As Integer
            tmp = temp6 Mod 2
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3, temp4, temp5, temp6 As Integer
            temp1 = playerDataBALStart(153) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            temp5 = temp4 Mod 8
            temp6 = temp5 Mod 4
            Dim tmp As Integer
            tmp = temp6 Mod 2
            ' Adding or subtracting 1 only when bit 0 differs keeps every other bit: byte 6 set
            ' True becomes 7.
            If value And tmp < 1 Then
                playerDataBALStart(153) += 1
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(153) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 0 of byte 154; P04 to P11 take bits 0 to 7 of that byte in order.
    ''' </summary>
    Public Property P04() As Boolean
        Get
            Dim temp1, temp2, temp3, temp4, temp5, temp6 As Integer
            temp1 = playerDataBALStart(154) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            temp5 = temp4 Mod 8
            temp6 = temp5 Mod 4
            Dim tmp As Integer
            tmp = temp6 Mod 2
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3, temp4, temp5, temp6 As Integer
            temp1 = playerDataBALStart(154) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            temp5 = temp4 Mod 8
            temp6 = temp5 Mod 4
            Dim tmp As Integer
            tmp = temp6 Mod 2
            ' Adds or subtracts 1 only on change.
            If value And tmp < 1 Then
                playerDataBALStart(154) += 1
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(154) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 1 of byte 154 (Mod 4, then \ 2).
    ''' </summary>
    Public Property P05() As Boolean
        Get
            Dim temp1, temp2, temp3, temp4, temp5, temp6 As Integer
            temp1 = playerDataBALStart(154) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            temp5 = temp4 Mod 8
            temp6 = temp5 Mod 4
            Dim tmp As Integer
            tmp = temp6 \ 2
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3, temp4, temp5, temp6 As Integer
            temp1 = playerDataBALStart(154) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            temp5 = temp4 Mod 8
            temp6 = temp5 Mod 4
            Dim tmp As Integer
            tmp = temp6 \ 2
            ' Adds or subtracts 2 only on change.
            If value And tmp < 1 Then
                playerDataBALStart(154) += 2
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(154) -= 2
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 2 of byte 154 (Mod 8, then \ 4).
    ''' </summary>
    Public Property P06() As Boolean
        Get
            Dim temp1, temp2, temp3, temp4, temp5 As Integer
            temp1 = playerDataBALStart(154) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            temp5 = temp4 Mod 8
            Dim tmp As Integer
            tmp = temp5 \ 4
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3, temp4, temp5 As Integer
            temp1 = playerDataBALStart(154) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            temp5 = temp4 Mod 8
            Dim tmp As Integer
            tmp = temp5 \ 4
            ' Adds or subtracts 4 only on change.
            If value And tmp < 1 Then
                playerDataBALStart(154) += 4
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(154) -= 4
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 3 of byte 154 (Mod 16, then \ 8).
    ''' </summary>
    Public Property P07() As Boolean
        Get
            Dim temp1, temp2, temp3, temp4 As Integer
            temp1 = playerDataBALStart(154) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            Dim tmp As Integer
            tmp = temp4 \ 8
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3, temp4 As Integer
            temp1 = playerDataBALStart(154) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            Dim tmp As Integer
            tmp = temp4 \ 8
            ' Adds or subtracts 8 only on change.
            If value And tmp < 1 Then
                playerDataBALStart(154) += 8
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(154) -= 8
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 4 of byte 154 (Mod 32, then \ 16).
    ''' </summary>
    Public Property P08() As Boolean
        Get
            Dim temp1, temp2, temp3 As Integer
            temp1 = playerDataBALStart(154) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            Dim tmp As Integer
            tmp = temp3 \ 16
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3 As Integer
            temp1 = playerDataBALStart(154) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            Dim tmp As Integer
            tmp = temp3 \ 16
            ' Adds or subtracts 16 only on change.
            If value And tmp < 1 Then
                playerDataBALStart(154) += 16
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(154) -= 16
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 5 of byte 154 (Mod 64, then \ 32).
    ''' </summary>
    Public Property P09() As Boolean
        Get
            Dim temp1, temp2 As Integer
            temp1 = playerDataBALStart(154) Mod 128
            temp2 = temp1 Mod 64
            Dim tmp As Integer
            tmp = temp2 \ 32
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2 As Integer
            temp1 = playerDataBALStart(154) Mod 128
            temp2 = temp1 Mod 64
            Dim tmp As Integer
            tmp = temp2 \ 32
            ' Adds or subtracts 32 only on change.
            If value And tmp < 1 Then
                playerDataBALStart(154) += 32
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(154) -= 32
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 6 of byte 154 (Mod 128, then \ 64).
    ''' </summary>
    Public Property P10() As Boolean
        Get
            Dim temp1 As Integer
            temp1 = playerDataBALStart(154) Mod 128
            Dim tmp As Integer
            tmp = temp1 \ 64
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1 As Integer
            temp1 = playerDataBALStart(154) Mod 128
            Dim tmp As Integer
            tmp = temp1 \ 64
            ' Adds or subtracts 64 only on change.
            If value And tmp < 1 Then
                playerDataBALStart(154) += 64
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(154) -= 64
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 154 (byte \ 128).
    ''' </summary>
    Public Property P11() As Boolean
        Get
            Dim tmp As Integer
            tmp = playerDataBALStart(154) \ 128
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim tmp As Integer
            tmp = playerDataBALStart(154) \ 128
            ' Adds or subtracts 128 only on change.
            If value And tmp < 1 Then
                playerDataBALStart(154) += 128
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(154) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 0 of byte 155; P12 to P19 take bits 0 to 7 of that byte in order.
    ''' </summary>
    Public Property P12() As Boolean
        Get
            Dim temp1, temp2, temp3, temp4, temp5, temp6 As Integer
            temp1 = playerDataBALStart(155) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            temp5 = temp4 Mod 8
            temp6 = temp5 Mod 4
            Dim tmp As Integer
            tmp = temp6 Mod 2
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3, temp4, temp5, temp6 As Integer
            temp1 = playerDataBALStart(155) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            temp5 = temp4 Mod 8
            temp6 = temp5 Mod 4
            Dim tmp As Integer
            tmp = temp6 Mod 2
            ' Adds or subtracts 1 only on change.
            If value And tmp < 1 Then
                playerDataBALStart(155) += 1
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(155) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 1 of byte 155 (Mod 4, then \ 2).
    ''' </summary>
    Public Property P13() As Boolean
        Get
            Dim temp1, temp2, temp3, temp4, temp5, temp6 As Integer
            temp1 = playerDataBALStart(155) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            temp5 = temp4 Mod 8
            temp6 = temp5 Mod 4
            Dim tmp As Integer
            tmp = temp6 \ 2
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3, temp4, temp5, temp6 As Integer
            temp1 = playerDataBALStart(155) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            temp5 = temp4 Mod 8
            temp6 = temp5 Mod 4
            Dim tmp As Integer
            tmp = temp6 \ 2
            ' Adds or subtracts 2 only on change.
            If value And tmp < 1 Then
                playerDataBALStart(155) += 2
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(155) -= 2
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 2 of byte 155 (Mod 8, then \ 4).
    ''' </summary>
    Public Property P14() As Boolean
        Get
            Dim temp1, temp2, temp3, temp4, temp5 As Integer
            temp1 = playerDataBALStart(155) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            temp5 = temp4 Mod 8
            Dim tmp As Integer
            tmp = temp5 \ 4
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3, temp4, temp5 As Integer
            temp1 = playerDataBALStart(155) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            temp5 = temp4 Mod 8
            Dim tmp As Integer
            tmp = temp5 \ 4
            ' Adds or subtracts 4 only on change.
            If value And tmp < 1 Then
                playerDataBALStart(155) += 4
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(155) -= 4
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 3 of byte 155 (Mod 16, then \ 8).
    ''' </summary>
    Public Property P15() As Boolean
        Get
            Dim temp1, temp2, temp3, temp4 As Integer
            temp1 = playerDataBALStart(155) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            Dim tmp As Integer
            tmp = temp4 \ 8
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3, temp4 As Integer
            temp1 = playerDataBALStart(155) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            Dim tmp As Integer
            tmp = temp4 \ 8
            ' Adds or subtracts 8 only on change.
            If value And tmp < 1 Then
                playerDataBALStart(155) += 8
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(155) -= 8
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 4 of byte 155 (Mod 32, then \ 16).
    ''' </summary>
    Public Property P16() As Boolean
        Get
            Dim temp1, temp2, temp3 As Integer
            temp1 = playerDataBALStart(155) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            Dim tmp As Integer
            tmp = temp3 \ 16
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3 As Integer
            temp1 = playerDataBALStart(155) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            Dim tmp As Integer
            tmp = temp3 \ 16
            ' Adds or subtracts 16 only on change.
            If value And tmp < 1 Then
                playerDataBALStart(155) += 16
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(155) -= 16
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 5 of byte 155 (Mod 64, then \ 32).
    ''' </summary>
    Public Property P17() As Boolean
        Get
            Dim temp1, temp2 As Integer
            temp1 = playerDataBALStart(155) Mod 128
            temp2 = temp1 Mod 64
            Dim tmp As Integer
            tmp = temp2 \ 32
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2 As Integer
            temp1 = playerDataBALStart(155) Mod 128
            temp2 = temp1 Mod 64
            Dim tmp As Integer
            tmp = temp2 \ 32
            ' Adds or subtracts 32 only on change.
            If value And tmp < 1 Then
                playerDataBALStart(155) += 32
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(155) -= 32
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 6 of byte 155 (Mod 128, then \ 64).
    ''' </summary>
    Public Property P18() As Boolean
        Get
            Dim temp1 As Integer
            temp1 = playerDataBALStart(155) Mod 128
            Dim tmp As Integer
            tmp = temp1 \ 64
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1 As Integer
            temp1 = playerDataBALStart(155) Mod 128
            Dim tmp As Integer
            tmp = temp1 \ 64
            ' Adds or subtracts 64 only on change.
            If value And tmp < 1 Then
                playerDataBALStart(155) += 64
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(155) -= 64
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 155 (byte \ 128).
    ''' </summary>
    Public Property P19() As Boolean
        Get
            Dim tmp As Integer
            tmp = playerDataBALStart(155) \ 128
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim tmp As Integer
            tmp = playerDataBALStart(155) \ 128
            ' Adds or subtracts 128 only on change.
            If value And tmp < 1 Then
                playerDataBALStart(155) += 128
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(155) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 0 of byte 157; P21 uses bit 1 of the same byte.
    ''' </summary>
    Public Property P20() As Boolean
        Get
            Dim temp1, temp2, temp3, temp4, temp5, temp6 As Integer
            temp1 = playerDataBALStart(157) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            temp5 = temp4 Mod 8
            temp6 = temp5 Mod 4
            Dim tmp As Integer
            tmp = temp6 Mod 2
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3, temp4, temp5, temp6 As Integer
            temp1 = playerDataBALStart(157) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            temp5 = temp4 Mod 8
            temp6 = temp5 Mod 4
            Dim tmp As Integer
            tmp = temp6 Mod 2
            ' Adds or subtracts 1 only on change.
            If value And tmp < 1 Then
                playerDataBALStart(157) += 1
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(157) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 1 of byte 157 (Mod 4, then \ 2).
    ''' </summary>
    Public Property P21() As Boolean
        Get
            Dim temp1, temp2, temp3, temp4, temp5, temp6 As Integer
            temp1 = playerDataBALStart(157) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            temp5 = temp4 Mod 8
            temp6 = temp5 Mod 4
            Dim tmp As Integer
            tmp = temp6 \ 2
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3, temp4, temp5, temp6 As Integer
            temp1 = playerDataBALStart(157) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 Mod 32
            temp4 = temp3 Mod 16
            temp5 = temp4 Mod 8
            temp6 = temp5 Mod 4
            Dim tmp As Integer
            tmp = temp6 \ 2
            ' Adds or subtracts 2 only on change.
            If value And tmp < 1 Then
                playerDataBALStart(157) += 2
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(157) -= 2
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 0-1 of byte 117 plus one, range 1-4; Mod 16 then Mod 4 is simply Mod 4.
    ''' </summary>
    Public Property DribblingStyle() As Integer
        Get
            Dim temp1, temp2 As Integer
            temp1 = 0
            temp1 = playerDataBALStart(117) Mod 16
            temp2 = 0
            temp2 = temp1 Mod 4
            Return temp2 + 1
        End Get
        Set(value As Integer)
            Dim temp1, temp2 As Integer
            temp1 = 0
            temp1 = playerDataBALStart(117) Mod 16
            temp2 = 0
            temp2 = temp1 Mod 4
            ' Subtracts the current two-bit code and adds value - 1, leaving DropKickStyle and the
            ' Registered code: byte 197 (197 Mod 4 = 1) set to 4 becomes 197 - 1 + 3 = 199.
            playerDataBALStart(117) = (playerDataBALStart(117) - (temp2 * 1)) + ((value - 1) * 1)
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 116 plus one, range 1-8.
    ''' </summary>
    Public Property PenaltyKickStyle() As Integer
        Get
            Dim tmp As Integer
            tmp = playerDataBALStart(116) \ 32
            Return tmp + 1
        End Get
        Set(value As Integer)
            Dim tmp As Integer
            tmp = playerDataBALStart(116) \ 32
            ' Replaces only bits 5-7, keeping FreeKickStyle and StrongerFoot below: byte 37 (code
            ' 1) set to 4 becomes 37 - 32 + 96 = 101, and 101 Mod 32 is still 5.
            playerDataBALStart(116) = (playerDataBALStart(116) - (tmp * 32)) + ((value - 1) * 32)
        End Set
    End Property

    ''' <summary>
    ''' Bits 2-3 of byte 117 plus one (1-4), exposed as text: the getter returns the number as its
    ''' decimal string and the setter converts the string back to a number, so the text must convert
    ''' to a number from 1 to 4.
    ''' </summary>
    Public Property DropKickStyle() As String
        Get
            Dim temp1, temp2 As Integer
            temp1 = 0
            temp1 = playerDataBALStart(117) Mod 16
            temp2 = 0
            temp2 = temp1 \ 4
            Return temp2 + 1
        End Get
        Set(value As String)
            Dim temp1, temp2 As Integer
            temp1 = 0
            temp1 = playerDataBALStart(117) Mod 16
            temp2 = 0
            temp2 = temp1 \ 4
            ' Replaces bits 2-3 only: byte 197 (197 Mod 16 = 5, code 1) set to "3" becomes 197 - 4
            ' + 8 = 201, whose bits 0-1 and high nibble match 197.
            playerDataBALStart(117) = (playerDataBALStart(117) - (temp2 * 4)) + ((value - 1) * 4)
        End Set
    End Property

    ''' <summary>
    ''' Bits 1-4 of byte 116 plus one, range 1-16; bit 0 below is StrongerFoot and bits 5-7
    ''' PenaltyKickStyle.
    ''' </summary>
    Public Property FreeKickStyle() As Integer
        Get
            Dim temp1, temp2 As Integer
            temp1 = 0
            temp1 = playerDataBALStart(116) Mod 32
            temp2 = 0
            temp2 = temp1 \ 2
            Return temp2 + 1
        End Get
        Set(value As Integer)
            Dim temp1, temp2 As Integer
            temp1 = 0
            temp1 = playerDataBALStart(116) Mod 32
            temp2 = 0
            temp2 = temp1 \ 2
            ' Removes the current code times 2 and adds (value - 1) * 2: byte 37 (37 Mod 32 = 5,
            ' code 2) set to 10 gives 37 - 4 + 18 = 51, with bit 0 and bits 5-7 untouched.
            playerDataBALStart(116) = (playerDataBALStart(116) - (temp2 * 2)) + ((value - 1) * 2)
        End Set
    End Property

    ''' <summary>
    ''' Byte 147 with the S21 flag: values up to 71 read directly and any byte above 71 reads with
    ''' 128 removed, so 138 reads as 10.
    ''' </summary>
    Public Property GoalCelebration1() As Integer
        Get
            If playerDataBALStart(147) <= 71 Then
                Return playerDataBALStart(147)
            Else
                Return playerDataBALStart(147) - 128
            End If
        End Get
        Set(value As Integer)
            ' Re-adds 128 when the byte was above 71, so writing the celebration keeps S21; the
            ' number must stay within 0-71 to read back through the same branch.
            If playerDataBALStart(147) <= 71 Then
                playerDataBALStart(147) = value
            Else
                playerDataBALStart(147) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 148 with the LongThrow flag, same 71 threshold and 128 flag weight as GoalCelebration1.
    ''' </summary>
    Public Property GoalCelebration2() As Integer
        Get
            If playerDataBALStart(148) <= 71 Then
                Return playerDataBALStart(148)
            Else
                Return playerDataBALStart(148) - 128
            End If
        End Get
        Set(value As Integer)
            ' Keeps LongThrow by re-adding 128 when the byte was above 71.
            If playerDataBALStart(148) <= 71 Then
                playerDataBALStart(148) = value
            Else
                playerDataBALStart(148) = value + 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 149 at 64 or above reads True. The setter works on bit 6 alone ((byte \ 64) Mod 2) and
    ''' adds or subtracts 64 only when that bit differs, keeping Reputation in bits 0-2 and
    ''' Cruyff_Turn in bit 5.
    ''' </summary>
    Public Property FlipFlap() As Boolean
        Get
            Dim tmp As Integer
            tmp = playerDataBALStart(149) \ 64
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim tmp As Integer = (playerDataBALStart(149) \ 64) Mod 2
            If value And tmp < 1 Then
                playerDataBALStart(149) += 64
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(149) -= 64
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 151 at 64 or above reads True; the setter adds 64 when the byte is below 64 and removes
    ''' 64 when it is at least 64. Bits 1-3 of the same byte are Special_Curling_Shot,
    ''' Classical_Roulette and One_Footed_Roulette.
    ''' </summary>
    Public Property CR7() As Boolean
        Get
            Dim tmp As Integer
            tmp = playerDataBALStart(151) \ 64
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim tmp As Integer = playerDataBALStart(151) \ 64
            If value And tmp < 1 Then
                playerDataBALStart(151) += 64
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(151) -= 64
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 5 of byte 149 (Mod 64, then \ 32), set and cleared by adding or subtracting 32 only when
    ''' it differs, so Reputation and the bit 6 FlipFlap uses stay put.
    ''' </summary>
    Public Property Cruyff_Turn() As Boolean
        Get
            Dim temp1, temp2, temp3 As Integer
            temp1 = playerDataBALStart(149) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 \ 32
            If temp3 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3 As Integer
            temp1 = playerDataBALStart(149) Mod 128
            temp2 = temp1 Mod 64
            temp3 = temp2 \ 32
            If value And temp3 < 1 Then
                playerDataBALStart(149) += 32
            ElseIf Not value And temp3 > 0 Then
                playerDataBALStart(149) -= 32
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 1 of byte 152; the Mod 8 and Mod 4 steps reduce to Mod 4 before \ 2. Special_Step_Over
    ''' is bit 0 of the same byte.
    ''' </summary>
    Public Property Chip_Ball() As Boolean
        Get
            Dim temp1, temp2, temp3 As Integer
            temp1 = playerDataBALStart(152) Mod 8
            temp2 = temp1 Mod 4
            temp3 = temp2 \ 2
            If temp3 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3 As Integer
            temp1 = playerDataBALStart(152) Mod 8
            temp2 = temp1 Mod 4
            temp3 = temp2 \ 2
            ' Adds or subtracts 2 only on change, leaving bit 0 alone.
            If value And temp3 < 1 Then
                playerDataBALStart(152) += 2
            ElseIf Not value And temp3 > 0 Then
                playerDataBALStart(152) -= 2
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 0 of byte 152; the Mod chain ends in Mod 2.
    ''' </summary>
    Public Property Special_Step_Over() As Boolean
        Get
            Dim temp1, temp2, temp3 As Integer
            temp1 = playerDataBALStart(152) Mod 8
            temp2 = temp1 Mod 4
            temp3 = temp2 Mod 2
            If temp3 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3 As Integer
            temp1 = playerDataBALStart(152) Mod 8
            temp2 = temp1 Mod 4
            temp3 = temp2 Mod 2
            ' Adds or subtracts 1 only on change, leaving Chip_Ball in bit 1.
            If value And temp3 < 1 Then
                playerDataBALStart(152) += 1
            ElseIf Not value And temp3 > 0 Then
                playerDataBALStart(152) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 3 of byte 151: Mod 64 down to Mod 16, then \ 8.
    ''' </summary>
    Public Property One_Footed_Roulette() As Boolean
        Get
            Dim temp1, temp2, temp3, temp4 As Integer
            temp1 = playerDataBALStart(151) Mod 64
            temp2 = temp1 Mod 32
            temp3 = temp2 Mod 16
            temp4 = temp3 \ 8
            If temp4 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3, temp4 As Integer
            temp1 = playerDataBALStart(151) Mod 64
            temp2 = temp1 Mod 32
            temp3 = temp2 Mod 16
            temp4 = temp3 \ 8
            ' Adds or subtracts 8 only on change.
            If value And temp4 < 1 Then
                playerDataBALStart(151) += 8
            ElseIf Not value And temp4 > 0 Then
                playerDataBALStart(151) -= 8
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 2 of byte 151 (Mod 8, then \ 4).
    ''' </summary>
    Public Property Classical_Roulette() As Boolean
        Get
            Dim temp1, temp2, temp3, temp4, temp5 As Integer
            temp1 = playerDataBALStart(151) Mod 64
            temp2 = temp1 Mod 32
            temp3 = temp2 Mod 16
            temp4 = temp3 Mod 8
            temp5 = temp4 \ 4
            If temp5 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3, temp4, temp5 As Integer
            temp1 = playerDataBALStart(151) Mod 64
            temp2 = temp1 Mod 32
            temp3 = temp2 Mod 16
            temp4 = temp3 Mod 8
            temp5 = temp4 \ 4
            ' Adds or subtracts 4 only on change.
            If value And temp5 < 1 Then
                playerDataBALStart(151) += 4
            ElseIf Not value And temp5 > 0 Then
                playerDataBALStart(151) -= 4
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 1 of byte 151 (Mod 4, then \ 2).
    ''' </summary>
    Public Property Special_Curling_Shot() As Boolean
        Get
            Dim temp1, temp2, temp3, temp4, temp5, temp6 As Integer
            temp1 = playerDataBALStart(151) Mod 64
            temp2 = temp1 Mod 32
            temp3 = temp2 Mod 16
            temp4 = temp3 Mod 8
            temp5 = temp4 Mod 4
            temp6 = temp5 \ 2
            If temp6 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1, temp2, temp3, temp4, temp5, temp6 As Integer
            temp1 = playerDataBALStart(151) Mod 64
            temp2 = temp1 Mod 32
            temp3 = temp2 Mod 16
            temp4 = temp3 Mod 8
            temp5 = temp4 Mod 4
            temp6 = temp5 \ 2
            ' Adds or subtracts 2 only on change.
            If value And temp6 < 1 Then
                playerDataBALStart(151) += 2
            ElseIf Not value And temp6 > 0 Then
                playerDataBALStart(151) -= 2
            End If
        End Set
    End Property

    ''' <summary>
    ''' Low 11 bits of the 16-bit value at bytes 164-165, taken with Mod 2048, so the slot runs
    ''' 0-2047.
    ''' </summary>
    Public Property HairSlot() As Integer
        Get
            Dim bigOffset As Integer = BitConverter.ToUInt16(playerDataBALStart, 164)
            Dim littleOffset As Integer = BitConverter.ToUInt16(playerDataBALStart, 164) Mod 4096
            Dim littleHair As Integer = BitConverter.ToUInt16(playerDataBALStart, 164) Mod 2048
            Return littleHair
        End Get
        Set(value As Integer)
            Dim bigOffset As Integer = BitConverter.ToUInt16(playerDataBALStart, 164)
            Dim littleOffset As Integer = BitConverter.ToUInt16(playerDataBALStart, 164) Mod 4096
            Dim littleHair As Integer = BitConverter.ToUInt16(playerDataBALStart, 164) Mod 2048
            ' Keeps bits 11-15 by subtracting only the current slot and adding the new one: raw
            ' 2053 (slot 5) set to 100 writes 2148, which reads back as 100. Values must be 0-2047
            ' to leave the upper bits alone.
            Buffer.BlockCopy(BitConverter.GetBytes(((bigOffset - littleHair) + value)), 0, playerDataBALStart, 164, 2)
        End Set
    End Property

    ''' <summary>
    ''' Derives the answer from bytes 163 and 215 rather than from HasLinkedHair2: True only for
    ''' byte 163 in 81-88, 97-104, 209-216 or 225-232 with byte 215 below 32, the ranges the
    ''' FaceMode setter reaches by adding 80 for Special or 96 for Scan.
    ''' </summary>
    Public Property HasLinkedHair() As Boolean
        Get
            Dim temp1 As Integer = playerDataBALStart(163)
            Dim temp2 As Integer = playerDataBALStart(215)
            ' Tests run in order and the first match returns; a pair matched by none, such as byte
            ' 215 between 32 and 95, reaches the end of the getter and returns False, the Boolean
            ' default.
            If (temp1 >= 1 And temp1 <= 8 And temp2 >= 0 And temp2 < 32) Then Return False
            If (temp1 >= 1 And temp1 <= 8 And temp2 >= 96 And temp2 < 128) Then Return False
            If (temp1 >= 129 And temp1 <= 144 And temp2 >= 0 And temp2 < 32) Then Return False
            If (temp1 >= 129 And temp1 <= 144 And temp2 >= 96 And temp2 < 128) Then Return False
            If (temp1 >= 17 And temp1 <= 24 And temp2 >= 0 And temp2 < 32) Then Return False
            If (temp1 >= 145 And temp1 <= 152 And temp2 >= 0 And temp2 < 32) Then Return False
            If (temp1 >= 81 And temp1 <= 88 And temp2 >= 0 And temp2 < 32) Then Return True
            If (temp1 >= 209 And temp1 <= 216 And temp2 >= 0 And temp2 < 32) Then Return True
            If (temp2 = 128) Then Return False
            If (temp1 >= 33 And temp1 <= 40 And temp2 >= 0 And temp2 < 32) Then Return False
            If (temp1 >= 161 And temp1 <= 168 And temp2 >= 0 And temp2 < 32) Then Return False
            If (temp1 >= 97 And temp1 <= 104 And temp2 >= 0 And temp2 < 32) Then Return True
            If (temp1 >= 225 And temp1 <= 232 And temp2 >= 0 And temp2 < 32) Then Return True
        End Get
        Set(value As Boolean)
            ' Stores the choice in HasLinkedHair2 only; the record does not change, and the getter
            ' keeps deriving its answer from bytes 163 and 215, so reading the property right
            ' after setting it can give a different value. The FaceMode setter applies the choice.
            HasLinkedHair2 = value
        End Set
    End Property

    ''' <summary>
    ''' Low 11 bits of the 16-bit value at bytes 166-167 (Mod 2048), range 0-2047, laid out like
    ''' HairSlot.
    ''' </summary>
    Public Property FaceSlot() As Integer
        Get
            Dim bigOffset As Integer = BitConverter.ToUInt16(playerDataBALStart, 166)
            Dim littleOffset As Integer = BitConverter.ToUInt16(playerDataBALStart, 166) Mod 4096
            Dim littleFace As Integer = BitConverter.ToUInt16(playerDataBALStart, 166) Mod 2048
            Return littleFace
        End Get
        Set(value As Integer)
            Dim bigOffset As Integer = BitConverter.ToUInt16(playerDataBALStart, 166)
            Dim littleOffset As Integer = BitConverter.ToUInt16(playerDataBALStart, 166) Mod 4096
            Dim littleFace As Integer = BitConverter.ToUInt16(playerDataBALStart, 166) Mod 2048
            ' Keeps bits 11-15 by swapping only the low 11 bits: raw 4100 (slot 4) set to 9 writes
            ' 4105.
            Buffer.BlockCopy(BitConverter.GetBytes(((bigOffset - littleFace) + value)), 0, playerDataBALStart, 166, 2)
        End Set
    End Property

    ''' <summary>
    ''' Same byte 163 and 215 table as HasLinkedHair, but True for 17-24, 145-152, 81-88 and 209-216
    ''' with byte 215 below 32, the ranges the FaceMode setter reaches for Special with a linked
    ''' face; the Scan ranges read False here. Unmatched pairs fall through to False.
    ''' </summary>
    Public Property HasLinkedFace() As Boolean
        Get
            Dim temp1 As Integer = playerDataBALStart(163)
            Dim temp2 As Integer = playerDataBALStart(215)
            If (temp1 >= 1 And temp1 <= 8 And temp2 >= 0 And temp2 < 32) Then Return False
            If (temp1 >= 1 And temp1 <= 8 And temp2 >= 96 And temp2 < 128) Then Return False
            If (temp1 >= 129 And temp1 <= 144 And temp2 >= 0 And temp2 < 32) Then Return False
            If (temp1 >= 129 And temp1 <= 144 And temp2 >= 96 And temp2 < 128) Then Return False
            If (temp1 >= 17 And temp1 <= 24 And temp2 >= 0 And temp2 < 32) Then Return True
            If (temp1 >= 145 And temp1 <= 152 And temp2 >= 0 And temp2 < 32) Then Return True
            If (temp1 >= 81 And temp1 <= 88 And temp2 >= 0 And temp2 < 32) Then Return True
            If (temp1 >= 209 And temp1 <= 216 And temp2 >= 0 And temp2 < 32) Then Return True
            If (temp2 = 128) Then Return False
            If (temp1 >= 33 And temp1 <= 40 And temp2 >= 0 And temp2 < 32) Then Return False
            If (temp1 >= 161 And temp1 <= 168 And temp2 >= 0 And temp2 < 32) Then Return False
            If (temp1 >= 97 And temp1 <= 104 And temp2 >= 0 And temp2 < 32) Then Return False
            If (temp1 >= 225 And temp1 <= 232 And temp2 >= 0 And temp2 < 32) Then Return False
        End Get
        Set(value As Boolean)
            ' Only records the choice in HasLinkedFace2 for the FaceMode setter; nothing in the
            ' record changes until FaceMode is set.
            HasLinkedFace2 = value
        End Set
    End Property

    ''' <summary>
    ''' Raw byte 163 as text: the getter returns the number's decimal string and the setter converts
    ''' the string back to a number, which must fall within 0-255. The same byte carries the Tape
    ''' flag in bit 7 and the ranges FaceMode tests.
    ''' </summary>
    Public Property Activation() As String
        Get
            Return playerDataBALStart(163)
        End Get
        Set(value As String)
            playerDataBALStart(163) = value
        End Set
    End Property

    ''' <summary>
    ''' Raw byte 215 as text, with the same conversion rule as Activation; FaceMode treats 128 as
    ''' Build and below 32 or 96-127 as the other modes.
    ''' </summary>
    Public Property ActivationDefault() As String
        Get
            Return playerDataBALStart(215)
        End Get
        Set(value As String)
            playerDataBALStart(215) = value
        End Set
    End Property

    ''' <summary>
    ''' Classifies bytes 163 and 215 into Default, Special, Build or Scan by range, first match
    ''' wins. Each Special and Scan range has a twin 128 higher (17-24 and 145-152, 33-40 and
    ''' 161-168, and so on), so setting Tape in bit 7 of byte 163 does not change the mode read.
    ''' </summary>
    Public Property FaceMode() As String
        Get
            Dim temp1 As Integer = playerDataBALStart(163)
            Dim temp2 As Integer = playerDataBALStart(215)
            If (temp1 >= 1 And temp1 <= 8 And temp2 >= 0 And temp2 < 32) Then Return "Default"
            If (temp1 >= 1 And temp1 <= 8 And temp2 >= 96 And temp2 < 128) Then Return "Default"
            If (temp1 >= 129 And temp1 <= 144 And temp2 >= 0 And temp2 < 32) Then Return "Default"
            If (temp1 >= 129 And temp1 <= 144 And temp2 >= 96 And temp2 < 128) Then Return "Default"
            If (temp1 >= 17 And temp1 <= 24 And temp2 >= 0 And temp2 < 32) Then Return "Special"
            If (temp1 >= 145 And temp1 <= 152 And temp2 >= 0 And temp2 < 32) Then Return "Special"
            If (temp1 >= 81 And temp1 <= 88 And temp2 >= 0 And temp2 < 32) Then Return "Special"
            If (temp1 >= 209 And temp1 <= 216 And temp2 >= 0 And temp2 < 32) Then Return "Special"
            ' Byte 215 = 128 matches none of the earlier tests, which all need it below 128, so it
            ' reads Build whatever byte 163 holds.
            If (temp2 = 128) Then Return "Build"
            If (temp1 >= 33 And temp1 <= 40 And temp2 >= 0 And temp2 < 32) Then Return "Scan"
            If (temp1 >= 161 And temp1 <= 168 And temp2 >= 0 And temp2 < 32) Then Return "Scan"
            If (temp1 >= 97 And temp1 <= 104 And temp2 >= 0 And temp2 < 32) Then Return "Scan"
            If (temp1 >= 225 And temp1 <= 232 And temp2 >= 0 And temp2 < 32) Then Return "Scan"
            ' Any pair that fits no range, such as byte 215 between 32 and 95, reads as Default.
            Return "Default"
        End Get
        Set(value As String)
            ' Reads both bytes once before changing anything, so every test below sees the old
            ' values; HasLinkedFace2 and HasLinkedHair2 decide how far byte 163 moves.
            Dim temp1 As Integer = playerDataBALStart(163)
            Dim temp2 As Integer = playerDataBALStart(215)
            ' Only "Special", "Build" and "Scan" are handled; "Default" or any other text leaves
            ' both bytes as they were.
            If value = "Special" Then
                ' From a Default range, Special adds 80 when face and hair are both linked and 16
                ' when only the face is, then clears byte 215: byte 163 = 3 becomes 83 or 19, both
                ' read back as Special. With no linked face nothing is written.
                If (temp1 >= 1 And temp1 <= 8 And temp2 >= 0 And temp2 < 32) Then
                    If (HasLinkedFace2 And HasLinkedHair2) Then
                        playerDataBALStart(163) += 80
                        playerDataBALStart(215) = 0
                    ElseIf (HasLinkedFace2 And HasLinkedHair2 = False) Then
                        playerDataBALStart(163) += 16
                        playerDataBALStart(215) = 0
                    End If
                ElseIf (temp1 >= 1 And temp1 <= 8 And temp2 >= 96 And temp2 < 128) Then
                    If (HasLinkedFace2 And HasLinkedHair2) Then
                        playerDataBALStart(163) += 80
                        playerDataBALStart(215) = 0
                    ElseIf (HasLinkedFace2 And HasLinkedHair2 = False) Then
                        playerDataBALStart(163) += 16
                        playerDataBALStart(215) = 0
                    End If
                ElseIf (temp1 >= 129 And temp1 <= 144 And temp2 >= 0 And temp2 < 32) Then
                    If (HasLinkedFace2 And HasLinkedHair2) Then
                        playerDataBALStart(163) += 80
                        playerDataBALStart(215) = 0
                    ElseIf (HasLinkedFace2 And HasLinkedHair2 = False) Then
                        playerDataBALStart(163) += 16
                        playerDataBALStart(215) = 0
                    End If
                ElseIf (temp1 >= 129 And temp1 <= 144 And temp2 >= 96 And temp2 < 128) Then
                    If (HasLinkedFace2 And HasLinkedHair2) Then
                        playerDataBALStart(163) += 80
                        playerDataBALStart(215) = 0
                    ElseIf (HasLinkedFace2 And HasLinkedHair2 = False) Then
                        playerDataBALStart(163) += 16
                        playerDataBALStart(215) = 0
                    End If
                ElseIf (temp2 = 128) Then
                    If (HasLinkedFace2 And HasLinkedHair2) Then
                        playerDataBALStart(163) += 80
                        playerDataBALStart(215) = 0
                    ElseIf (HasLinkedFace2 And HasLinkedHair2 = False) Then
                        playerDataBALStart(163) += 16
                        playerDataBALStart(215) = 0
                    End If
                ElseIf (temp1 >= 33 And temp1 <= 40 And temp2 >= 0 And temp2 < 32) Then
                    If (HasLinkedFace2 And HasLinkedHair2) Then
                        playerDataBALStart(163) += (80 - 32)
                        playerDataBALStart(215) = 0
                    ElseIf (HasLinkedFace2 And HasLinkedHair2 = False) Then
                        playerDataBALStart(163) += (16 - 32)
                        playerDataBALStart(215) = 0
                    End If
                ElseIf (temp1 >= 161 And temp1 <= 168 And temp2 >= 0 And temp2 < 32) Then
                    If (HasLinkedFace2 And HasLinkedHair2) Then
                        playerDataBALStart(163) += (80 - 32)
                        playerDataBALStart(215) = 0
                    ElseIf (HasLinkedFace2 And HasLinkedHair2 = False) Then
                        playerDataBALStart(163) += (16 - 32)
                        playerDataBALStart(215) = 0
                    End If
                ElseIf (temp1 >= 97 And temp1 <= 104 And temp2 >= 0 And temp2 < 32) Then
                    If (HasLinkedFace2 And HasLinkedHair2) Then
                        playerDataBALStart(163) += (80 - 96)
                        playerDataBALStart(215) = 0
                    ElseIf (HasLinkedFace2 And HasLinkedHair2 = False) Then
                        playerDataBALStart(163) += (16 - 96)
                        playerDataBALStart(215) = 0
                    End If
                ElseIf (temp1 >= 225 And temp1 <= 232 And temp2 >= 0 And temp2 < 32) Then
                    If (HasLinkedFace2 And HasLinkedHair2) Then
                        playerDataBALStart(163) += (80 - 96)
                        playerDataBALStart(215) = 0
                    ElseIf (HasLinkedFace2 And HasLinkedHair2 = False) Then
                        playerDataBALStart(163) += (16 - 96)
                        playerDataBALStart(215) = 0
                    End If
                End If
            ElseIf value = "Build" Then
                ' Build sets byte 215 to 128 and, from a Special or Scan range, takes byte 163
                ' down by that range's offset, so Special 83 and Scan 99 both become 3.
                If (temp1 >= 1 And temp1 <= 8 And temp2 >= 0 And temp2 < 32) Then
                    playerDataBALStart(215) = 128
                ElseIf (temp1 >= 1 And temp1 <= 8 And temp2 >= 96 And temp2 < 128) Then
                    playerDataBALStart(215) = 128
                ElseIf (temp1 >= 129 And temp1 <= 144 And temp2 >= 0 And temp2 < 32) Then
                    playerDataBALStart(215) = 128
                ElseIf (temp1 >= 129 And temp1 <= 144 And temp2 >= 96 And temp2 < 128) Then
                    playerDataBALStart(215) = 128
                ElseIf (temp1 >= 17 And temp1 <= 24 And temp2 >= 0 And temp2 < 32) Then
                    playerDataBALStart(163) -= 16
                    playerDataBALStart(215) = 128
                ElseIf (temp1 >= 145 And temp1 <= 152 And temp2 >= 0 And temp2 < 32) Then
                    ' For the twin ranges above 128 the subtraction (144, 208, 160 or 224) also
                    ' removes bit 7, the bit Tape reads: 211 becomes 3.
                    playerDataBALStart(163) -= 144
                    playerDataBALStart(215) = 128
                ElseIf (temp1 >= 81 And temp1 <= 88 And temp2 >= 0 And temp2 < 32) Then
                    playerDataBALStart(163) -= 80
                    playerDataBALStart(215) = 128
                ElseIf (temp1 >= 209 And temp1 <= 216 And temp2 >= 0 And temp2 < 32) Then
                    playerDataBALStart(163) -= 208
                    playerDataBALStart(215) = 128
                ElseIf (temp1 >= 33 And temp1 <= 40 And temp2 >= 0 And temp2 < 32) Then
                    playerDataBALStart(163) -= 32
                    playerDataBALStart(215) = 128
                ElseIf (temp1 >= 161 And temp1 <= 168 And temp2 >= 0 And temp2 < 32) Then
                    playerDataBALStart(163) -= 160
                    playerDataBALStart(215) = 128
                ElseIf (temp1 >= 97 And temp1 <= 104 And temp2 >= 0 And temp2 < 32) Then
                    playerDataBALStart(163) -= 96
                    playerDataBALStart(215) = 128
                ElseIf (temp1 >= 225 And temp1 <= 232 And temp2 >= 0 And temp2 < 32) Then
                    playerDataBALStart(163) -= 224
                    playerDataBALStart(215) = 128
                End If
            ElseIf value = "Scan" Then
                ' Scan from a Default byte 163 (1-8 or 129-136) with byte 215 below 128, or from
                ' Build: adds 32 when only the face is linked and 96 in every other case,
                ' including when nothing is linked, then clears byte 215; 3 becomes 35 or 99.
                If ((temp1 >= 1 And temp1 <= 8) Or (temp1 >= 129 And temp1 <= 136)) And (temp2 >= 0 And temp2 < 128) Then
                    If (HasLinkedFace2 And (HasLinkedHair2 = False)) Then
                        playerDataBALStart(163) += 32
                        playerDataBALStart(215) = 0
                    Else
                        playerDataBALStart(163) += 96
                        playerDataBALStart(215) = 0
                    End If
                ElseIf (temp2 = 128) Then
                    If (HasLinkedFace2 And (HasLinkedHair2 = False)) Then
                        playerDataBALStart(163) += 32
                        playerDataBALStart(215) = 0
                    Else
                        playerDataBALStart(163) += 96
                        playerDataBALStart(215) = 0
                    End If
                ElseIf (temp1 >= 17 And temp1 <= 24 And temp2 >= 0 And temp2 < 32) Then
                    If (HasLinkedFace2 And (HasLinkedHair2 = False)) Then
                        playerDataBALStart(163) += 32 - 16
                        playerDataBALStart(215) = 0
                    Else
                        playerDataBALStart(163) += 96 - 16
                        playerDataBALStart(215) = 0
                    End If
                ElseIf (temp1 >= 145 And temp1 <= 152 And temp2 >= 0 And temp2 < 32) Then
                    If (HasLinkedFace2 And (HasLinkedHair2 = False)) Then
                        playerDataBALStart(163) += 32 - 144
                        playerDataBALStart(215) = 0
                    Else
                        playerDataBALStart(163) += 96 - 144
                        playerDataBALStart(215) = 0
                    End If
                ElseIf (temp1 >= 81 And temp1 <= 88 And temp2 >= 0 And temp2 < 32) Then
                    If (HasLinkedFace2 And (HasLinkedHair2 = False)) Then
                        playerDataBALStart(163) += 32 - 80
                        playerDataBALStart(215) = 0
                    Else
                        playerDataBALStart(163) += 96 - 80
                        playerDataBALStart(215) = 0
                    End If
                ElseIf (temp1 >= 209 And temp1 <= 216 And temp2 >= 0 And temp2 < 32) Then
                    If (HasLinkedFace2 And (HasLinkedHair2 = False)) Then
                        playerDataBALStart(163) += 32 - 208
                        playerDataBALStart(215) = 0
                    Else
                        playerDataBALStart(163) += 96 - 208
                        playerDataBALStart(215) = 0
                    End If
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 212 plus one, range 1-8.
    ''' </summary>
    Public Property SkinColor() As Integer
        Get
            Dim tmp As Integer
            tmp = playerDataBALStart(212) \ 32
            Return tmp + 1
        End Get
        Set(value As Integer)
            Dim tmp As Integer
            tmp = playerDataBALStart(212) \ 32
            ' Removes the current code times 32 and adds (value - 1) * 32, keeping bits 0-4: byte
            ' 70 (code 2) set to 6 gives 70 - 64 + 160 = 166.
            playerDataBALStart(212) = (playerDataBALStart(212) - (tmp * 32)) + ((value - 1) * 32)
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 201 plus one, range 1-8, stored like SkinColor.
    ''' </summary>
    Public Property SkinTexture() As Integer
        Get
            Dim tmp As Integer
            tmp = playerDataBALStart(201) \ 32
            Return tmp + 1
        End Get
        Set(value As Integer)
            Dim tmp As Integer
            tmp = playerDataBALStart(201) \ 32
            ' Replaces only bits 5-7; values outside 1-8 would carry past the byte or borrow from
            ' bits 0-4.
            playerDataBALStart(201) = (playerDataBALStart(201) - (tmp * 32)) + ((value - 1) * 32)
        End Set
    End Property

    ''' <summary>
    ''' Raw byte 115 as text, the byte whose bit 3 ActiveCallname tests. The same numeric-string rule
    ''' applies.
    ''' </summary>
    Public Property Offset115() As String
        Get
            Return playerDataBALStart(115)
        End Get
        Set(value As String)
            playerDataBALStart(115) = value
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 161, shared with Weight in bits 0-6; adding or removing 128 only on change
    ''' keeps the weight.
    ''' </summary>
    Public Property Untucked_shirt() As Boolean
        Get
            Dim tmp As Integer
            tmp = playerDataBALStart(161) \ 128
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim tmp As Integer
            tmp = playerDataBALStart(161) \ 128
            If value And tmp < 1 Then
                playerDataBALStart(161) += 128
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(161) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Boot number 0-31 split over two bytes: bits 5-7 of byte 204 hold value Mod 8 and the low
    ''' four bits of byte 205 hold value \ 8. The Mod chain on byte 205 reduces to Mod 16.
    ''' </summary>
    Public Property Boot() As Integer
        Get
            Dim tmp1 As Integer
            tmp1 = playerDataBALStart(204) \ 32
            Dim tmp2 As Integer
            tmp2 = playerDataBALStart(205) Mod 128
            Dim tmp3 As Integer
            tmp3 = tmp2 Mod 64
            Dim tmp4, tmp5 As Integer
            tmp4 = tmp3 Mod 32
            tmp5 = tmp4 Mod 16
            ' Each case adds 256 times the high part before dividing by 32, the same as tmp1 + 8 *
            ' tmp5: byte 204 = 96 (tmp1 3) with tmp5 2 gives (96 + 512) \ 32 = 19. A tmp5 of 4 or
            ' more matches no case and the getter returns 0, the Integer default.
            Select Case tmp5
            Case 0
                Return tmp1
            Case 1
                Return (playerDataBALStart(204) + 256) \ 32
            Case 2
                Return (playerDataBALStart(204) + 512) \ 32
            Case 3
                Return (playerDataBALStart(204) + 768) \ 32
            End Select
        End Get
        Set(value As Integer)

            Dim tmp1 As Integer
            tmp1 = playerDataBALStart(204) \ 32
            Dim tmp2 As Integer
            tmp2 = playerDataBALStart(205) Mod 128
            Dim tmp3 As Integer
            tmp3 = tmp2 Mod 64
            Dim tmp4, tmp5 As Integer
            tmp4 = tmp3 Mod 32
            tmp5 = tmp4 Mod 16

            ' The outer cases run identical inner code, so the stored high part does not change
            ' what lands in byte 204. The extra 256, 512 or 768 cancels the value's own high part,
            ' leaving byte - tmp1 * 32 + (value Mod 8) * 32: value 19 over byte 64 gives 64 - 576
            ' + 608 = 96. Values outside 0-31 leave byte 204 alone.
            Select Case tmp5
            Case 0
                Select Case value
                    Case 0, 1, 2, 3, 4, 5, 6, 7
                        playerDataBALStart(204) = (playerDataBALStart(204) - (tmp1 * 32)) + (value * 32)
                    Case 8, 9, 10, 11, 12, 13, 14, 15
                        playerDataBALStart(204) = (playerDataBALStart(204) - ((tmp1 * 32) + 256)) + (value * 32)
                    Case 16, 17, 18, 19, 20, 21, 22, 23
                        playerDataBALStart(204) = (playerDataBALStart(204) - ((tmp1 * 32) + 512)) + (value * 32)
                    Case 24, 25, 26, 27, 28, 29, 30, 31
                        playerDataBALStart(204) = (playerDataBALStart(204) - ((tmp1 * 32) + 768)) + (value * 32)
                End Select
            Case 1
                Select Case value
                    Case 0, 1, 2, 3, 4, 5, 6, 7
                        playerDataBALStart(204) = (playerDataBALStart(204) - (tmp1 * 32)) + (value * 32)
                    Case 8, 9, 10, 11, 12, 13, 14, 15
                        playerDataBALStart(204) = (playerDataBALStart(204) - ((tmp1 * 32) + 256)) + (value * 32)
                    Case 16, 17, 18, 19, 20, 21, 22, 23
                        playerDataBALStart(204) = (playerDataBALStart(204) - ((tmp1 * 32) + 512)) + (value * 32)
                    Case 24, 25, 26, 27, 28, 29, 30, 31
                        playerDataBALStart(204) = (playerDataBALStart(204) - ((tmp1 * 32) + 768)) + (value * 32)
                End Select
            Case 2, 3
                Select Case value
                    Case 0, 1, 2, 3, 4, 5, 6, 7
                        playerDataBALStart(204) = (playerDataBALStart(204) - (tmp1 * 32)) + (value * 32)
                    Case 8, 9, 10, 11, 12, 13, 14, 15
                        playerDataBALStart(204) = (playerDataBALStart(204) - ((tmp1 * 32) + 256)) + (value * 32)
                    Case 16, 17, 18, 19, 20, 21, 22, 23
                        playerDataBALStart(204) = (playerDataBALStart(204) - ((tmp1 * 32) + 512)) + (value * 32)
                    Case 24, 25, 26, 27, 28, 29, 30, 31
                        playerDataBALStart(204) = (playerDataBALStart(204) - ((tmp1 * 32) + 768)) + (value * 32)
                End Select
            End Select

            ' Replaces the low four bits of byte 205 with value \ 8, keeping bits 4-7: value 19
            ' writes 2, which the getter pairs with bits 5-7 = 3 to give 19.
            playerDataBALStart(205) = (playerDataBALStart(205) - tmp5) + (value \ 8)
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 163, the byte FaceMode, HasLinkedFace and HasLinkedHair classify; toggling it
    ''' moves a Special or Scan value to its twin range 128 higher and a Default 1-8 value into
    ''' 129-136, which those getters treat alike.
    ''' </summary>
    Public Property Tape() As Boolean
        Get
            Dim tmp As Integer
            tmp = playerDataBALStart(163) \ 128
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim tmp As Integer
            tmp = playerDataBALStart(163) \ 128
            ' Adds or subtracts 128 only on change, leaving the face-mode bits below.
            If value And tmp < 1 Then
                playerDataBALStart(163) += 128
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(163) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 168, toggled by adding or removing 128 only when it differs.
    ''' </summary>
    Public Property Gloves() As Boolean
        Get
            Dim tmp As Integer
            tmp = playerDataBALStart(168) \ 128
            If tmp > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim tmp As Integer
            tmp = playerDataBALStart(168) \ 128
            If value And tmp < 1 Then
                playerDataBALStart(168) += 128
            ElseIf Not value And tmp > 0 Then
                playerDataBALStart(168) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 197; the colour is kept separately in byte 191.
    ''' </summary>
    Public Property FriendshipBraceletRight() As Boolean
        Get
            Dim temp1 As Integer
            temp1 = playerDataBALStart(197) \ 128
            If temp1 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1 As Integer
            temp1 = playerDataBALStart(197) \ 128
            ' Adds or subtracts 128 only on change, leaving bits 0-6 of byte 197.
            If value And temp1 < 1 Then
                playerDataBALStart(197) += 128
            ElseIf Not value And temp1 > 0 Then
                playerDataBALStart(197) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 191 plus one, range 1-8.
    ''' </summary>
    Public Property FriendshipBraceletRightColour() As Integer
        Get
            Dim tmp As Integer
            tmp = playerDataBALStart(191) \ 32
            Return tmp + 1
        End Get
        Set(value As Integer)
            Dim tmp As Integer
            tmp = playerDataBALStart(191) \ 32
            ' Replaces only bits 5-7, keeping bits 0-4; values must be 1-8.
            playerDataBALStart(191) = (playerDataBALStart(191) - (tmp * 32)) + ((value - 1) * 32)
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 199; the colour is kept separately in byte 200.
    ''' </summary>
    Public Property FriendshipBraceletLeft() As Boolean
        Get
            Dim temp1 As Integer
            temp1 = playerDataBALStart(199) \ 128
            If temp1 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1 As Integer
            temp1 = playerDataBALStart(199) \ 128
            ' Adds or subtracts 128 only on change.
            If value And temp1 < 1 Then
                playerDataBALStart(199) += 128
            ElseIf Not value And temp1 > 0 Then
                playerDataBALStart(199) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 200 plus one, range 1-8.
    ''' </summary>
    Public Property FriendshipBraceletLeftColour() As Integer
        Get
            Dim tmp As Integer
            tmp = playerDataBALStart(200) \ 32
            Return tmp + 1
        End Get
        Set(value As Integer)
            Dim tmp As Integer
            tmp = playerDataBALStart(200) \ 32
            ' Replaces only bits 5-7, keeping bits 0-4; values must be 1-8.
            playerDataBALStart(200) = (playerDataBALStart(200) - (tmp * 32)) + ((value - 1) * 32)
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 193; the colour is kept separately in byte 173.
    ''' </summary>
    Public Property WristbandRight() As Boolean
        Get
            Dim temp1 As Integer
            temp1 = playerDataBALStart(193) \ 128
            If temp1 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1 As Integer
            temp1 = playerDataBALStart(193) \ 128
            ' Adds or subtracts 128 only on change.
            If value And temp1 < 1 Then
                playerDataBALStart(193) += 128
            ElseIf Not value And temp1 > 0 Then
                playerDataBALStart(193) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 173 plus one, range 1-8.
    ''' </summary>
    Public Property WristbandRightColour() As Integer
        Get
            Dim tmp As Integer
            tmp = playerDataBALStart(173) \ 32
            Return tmp + 1
        End Get
        Set(value As Integer)
            Dim tmp As Integer
            tmp = playerDataBALStart(173) \ 32
            ' Replaces only bits 5-7: byte 40 (code 1) set to 8 becomes 40 - 32 + 224 = 232.
            playerDataBALStart(173) = (playerDataBALStart(173) - (tmp * 32)) + ((value - 1) * 32)
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 195; the colour is kept separately in byte 190.
    ''' </summary>
    Public Property WristbandLeft() As Boolean
        Get
            Dim temp1 As Integer
            temp1 = playerDataBALStart(195) \ 128
            If temp1 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1 As Integer
            temp1 = playerDataBALStart(195) \ 128
            ' Adds or subtracts 128 only on change.
            If value And temp1 < 1 Then
                playerDataBALStart(195) += 128
            ElseIf Not value And temp1 > 0 Then
                playerDataBALStart(195) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 190 plus one, range 1-8.
    ''' </summary>
    Public Property WristbandLeftColour() As Integer
        Get
            Dim tmp As Integer
            tmp = playerDataBALStart(190) \ 32
            Return tmp + 1
        End Get
        Set(value As Integer)
            Dim tmp As Integer
            tmp = playerDataBALStart(190) \ 32
            ' Replaces only bits 5-7, keeping bits 0-4; values must be 1-8.
            playerDataBALStart(190) = (playerDataBALStart(190) - (tmp * 32)) + ((value - 1) * 32)
        End Set
    End Property

    ''' <summary>
    ''' Bit 0 of byte 172; UniformSleeves uses bits 1-2 of the same byte.
    ''' </summary>
    Public Property Undershorts() As Boolean
        Get
            Dim temp1 As Integer
            temp1 = playerDataBALStart(172) Mod 2
            If temp1 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim temp1 As Integer
            temp1 = playerDataBALStart(172) Mod 2
            ' Adds or subtracts 1 only on change, leaving the sleeve code.
            If value And temp1 < 1 Then
                playerDataBALStart(172) += 1
            ElseIf Not value And temp1 > 0 Then
                playerDataBALStart(172) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-7 of byte 169 plus one, range 1-8.
    ''' </summary>
    Public Property UndershortsColour() As Integer
        Get
            Dim tmp As Integer
            tmp = playerDataBALStart(169) \ 32
            Return tmp + 1
        End Get
        Set(value As Integer)
            Dim tmp As Integer
            tmp = playerDataBALStart(169) \ 32
            ' Replaces only bits 5-7, keeping bits 0-4; values must be 1-8.
            playerDataBALStart(169) = (playerDataBALStart(169) - (tmp * 32)) + ((value - 1) * 32)
        End Set
    End Property

    ''' <summary>
    ''' Bit 5 of byte 213 (Mod 64, then \ 32), returned as 0 or 1 with no offset.
    ''' </summary>
    Public Property UniformSocks() As Integer
        Get
            Dim temp1, temp2 As Integer
            temp1 = 0
            temp1 = playerDataBALStart(213) Mod 64
            temp2 = temp1 \ 32
            Return temp2
        End Get
        Set(value As Integer)
            Dim temp1, temp2 As Integer
            temp1 = 0
            temp1 = playerDataBALStart(213) Mod 64
            temp2 = temp1 \ 32
            ' Replaces only bit 5 with value * 32, so the value must be 0 or 1 to leave the other
            ' bits: byte 200 (bit 5 clear) set to 1 becomes 232.
            playerDataBALStart(213) = (playerDataBALStart(213) - (temp2 * 32)) + (value * 32)
        End Set
    End Property

    ''' <summary>
    ''' Bits 1-2 of byte 172, range 0-3; Mod 128 then Mod 8 reduces to Mod 8, and \ 2 drops bit 0,
    ''' which is Undershorts.
    ''' </summary>
    Public Property UniformSleeves() As Integer
        Get
            Dim temp1, temp2 As Integer
            temp1 = 0
            temp1 = playerDataBALStart(172) Mod 128
            Dim temp3 As Integer
            temp3 = 0
            temp3 = temp1 Mod 32
            Dim temp4 As Integer
            temp4 = 0
            temp4 = temp1 Mod 8
            temp2 = temp4 \ 2
            Return temp2
        End Get
        Set(value As Integer)
            Dim temp1, temp2 As Integer
            temp1 = 0
            temp1 = playerDataBALStart(172) Mod 128
            Dim temp3 As Integer
            temp3 = 0
            temp3 = temp1 Mod 32
            Dim temp4 As Integer
            temp4 = 0
            temp4 = temp1 Mod 8
            temp2 = temp4 \ 2
            ' Subtracts the current two-bit code times 2 and adds value * 2: byte 13 (code 2,
            ' Undershorts set) set to 1 becomes 13 - 4 + 2 = 11, still odd, so Undershorts stays
            ' True.
            playerDataBALStart(172) = (playerDataBALStart(172) - (temp2 * 2)) + (value * 2)
        End Set
    End Property


End Class

''' <summary>
''' Views one player record as a raw byte array and maps every field to fixed offsets inside it.
''' Nothing is cached: each getter decodes playerData on the spot and each setter edits it in place.
''' Many properties share one byte, so the order of writes can matter. Most setters subtract the old
''' field and add the new one, leaving the neighbouring bits as they were. Under Visual Basic's
''' default overflow checking, Byte arithmetic and CByte throw OverflowException when a result
''' leaves 0..255.
''' </summary>
Public Class Player09

    ''' <summary>
    ''' Empty until PlayerByte is assigned. Every property indexes fixed offsets, so using one
    ''' before that throws.
    ''' </summary>
    Public playerData() As Byte = {}
    ''' <summary>
    ''' INPUT/OUTPUT The Byte[] value of a 284-byte-long player in the CPK file
    ''' </summary>
    ''' <value>284-byte-long player as BYTE[]</value>
    Public WriteOnly Property PlayerByte() As Byte()
        Set(ByVal value As Byte())
            ' Keeps the caller's array itself, not a copy, so every setter below writes straight
            ' into the buffer the caller passed in. The edited bytes are also reachable through
            ' the public playerData field. No length check is made; the fields below reach offset
            ' 214, so the array must hold at least 215 bytes.
            playerData = value
        End Set
    End Property

#Region "Database properties"
    ''' <summary>
    ''' Bytes 0-3 read as one Int32 in the machine's byte order. FirstID (bytes 0-1) and FakeID
    ''' (bytes 2-3) split the same four bytes, so setting this overwrites both. On a little-endian
    ''' machine 0x00020001 gives FirstID 1 and FakeID 2.
    ''' </summary>
    Public Property PlayedID As Integer
        ''' <summary>
        ''' INPUT/OUTPUT the PlayerID of the player. The PlayerID is specific for a language, hence the name of this function. In italian language for example, the PlayerID is the same as the position of that player in the FasApp
        ''' </summary>
        ''' <returns>Integer</returns>
        Get
            Return BitConverter.ToInt32(playerData, 0)
        End Get
        Set(ByVal value As Integer)
            ' Copies all four bytes of the Int32, so a negative value is stored as its
            ' two's-complement pattern and reads back unchanged.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, playerData, 0, 4)
        End Set
    End Property

    ''' <summary>
    ''' OUTPUT the FirstID (PlayerID == 0) of that player in the game
    ''' </summary>
    ''' <returns>Integer</returns>
    Public ReadOnly Property FirstID As Integer
        Get
            ' Unsigned low half of the PlayedID field; read-only, so change it through PlayedID.
            Return BitConverter.ToUInt16(playerData, 0)
        End Get
    End Property

    ''' <summary>
    ''' OUTPUT the FakeID (PlayerID) of that player in the game. The PlayerID is specific for a language.
    ''' </summary>
    ''' <returns>Integer</returns>
    Public ReadOnly Property FakeID As Integer
        Get
            ' Unsigned high half of the PlayedID field on a little-endian machine; read-only.
            Return BitConverter.ToUInt16(playerData, 2)
        End Get
    End Property

    ''' <summary>
    ''' OUTPUT the type of player based on the PlayerID of that player
    ''' </summary>
    ''' <returns>String ("Disabled","Default","ML Young","Extended1","Extended2","Edited")</returns>
    Public ReadOnly Property PlayedType As String
        Get
            Dim typeName As String = ""
            ' This local hides the property of the same name but reads the same four bytes.
            Dim PlayedID As Integer = BitConverter.ToInt32(playerData, 0)
            Select Case PlayedID
                Case 0
                    Return "Disabled"
                Case 1 To 49999
                    Return "Default"
                Case 50000 To 52474
                    Return "ML Young"
                Case 52475 To 52888
                    Return "Extended1"
                Case 65588 To 104483
                    Return "Extended2"
                Case 1048576 To 1048735
                    Return "Edited"
            End Select
            ' Reached for IDs outside every range above, for example 60000 or -1, which give the
            ' empty string rather than an exception.
            Return typeName
        End Get
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT the Name of the player. It should be less than 23 characters: the initial ID of that player determines, in game, the max character number.
    ''' </summary>
    ''' <returns>String</returns>
    Public Property PlayerName As String
        Get
            ' Decodes the whole 46-byte field 0x32-0x5F and keeps the text before the first NUL. A
            ' field with no NUL returns all 46 bytes decoded.
            Dim utf As New System.Text.UTF8Encoding
            Dim text As String = utf.GetString(playerData, &H32, 46)
            Dim texts() As String = text.Split(Chr(0))
            text = texts(0)
            Return text
        End Get
        Set(ByVal value As String)
            ' Clears the whole field first so a shorter new name leaves no tail of the old one;
            ' the getter stops at the first NUL.
            For z = &H32 To &H5F
                playerData(z) = 0
            Next
            ' A longer encoded name is cut to 46 bytes, at a character boundary, since the bytes
            ' after 0x5F belong to ShirtName.
            Team09.Write_UTF8(value, playerData, &H32, 46)
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Name of the player as printed on the shirt. In game it appear on the back of the shirt too.
    ''' </summary>
    ''' <returns>String (Trimmed)</returns>
    Public Property ShirtName As String
        Get
            ' 16-byte field 0x60-0x6F; text before the first NUL, with padding spaces trimmed from
            ' both ends.
            Dim utf As New System.Text.UTF8Encoding
            Dim text As String = utf.GetString(playerData, &H60, 16)
            Dim texts() As String = text.Split(Chr(0))
            text = texts(0)
            Return text.Trim(" "c)
        End Get
        Set(ByVal value As String)
            ' Cleared first for the same reason as PlayerName; spaces are not added back.
            For z = &H60 To &H6F
                playerData(z) = 0
            Next
            ' A longer encoded name is cut to 16 bytes; the two bytes after 0x6F hold CallName.
            Team09.Write_UTF8(value, playerData, &H60, 16)
        End Set
    End Property

    ''' <summary>
    '''  INPUT/OUTPUT The Call Name of the player. When the ActiveCallname flag is on it replace the Name in various circumstances inside the game (i.e. for commentaries, inside the database, ecc).
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Property CallName As Integer
        Get
            ' Signed 16-bit read of bytes 0x70-0x71, so stored values from 32768 up come back
            ' negative. 40000 is written as 0x9C40 and reads back as -25536.
            Return BitConverter.ToInt16(playerData, &H70)
        End Get
        Set(ByVal value As Integer)
            ' Only the low two bytes of the Int32 are kept on a little-endian machine.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, playerData, &H70, 2)
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT (0/-1) Flags up if that player has an active Call name that can/should be used in game instead of the Surname
    ''' </summary>
    ''' <returns>Boolean</returns>
    Public Property ActiveCallname As Integer
        Get
            ' Bit 3 (8) of byte 115 (0x73) is the flag; the other bits of the byte are left out. The
            ' -1 and 0 match CInt(True) and CInt(False). Offset115 exposes the same byte raw.
            If (playerData(115) And 8) = 8 Then
                Return -1
            Else
                Return 0
            End If
        End Get
        Set(ByVal value As Integer)
            ' Only bit 3 is added or removed, so the other bits of the byte keep their values.
            If value = -1 And (playerData(115) And 8) = 0 Then
                playerData(115) += CByte(8)
            ElseIf value = 0 And (playerData(115) And 8) = 8 Then
                playerData(115) -= CByte(8)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Name Spacing of the player. When higher it create some more space between the name letters (for example when both High and Low are enabled, inside the game).
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Property Spacing As Integer
        Get
            ' Byte 114 stores the spacing minus one, so stored 0 reads as 1 and the setter accepts
            ' 1..256.
            Return playerData(114) + 1
        End Get
        Set(ByVal value As Integer)
            playerData(114) = CByte(value - 1)
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Stronger Foot of the player.
    ''' </summary>
    ''' <returns>String ("Left","Right")</returns>
    Public Property StrongerFoot As String
        Get
            Dim favouredSideSpareInt As Integer = 0
            ' Only bit 0 of byte 116 is the foot (Mod 32 then Mod 2 is just Mod 2), and set means
            ' Left. Bits 1-4 are FreeKickStyle and bits 5-7 PenaltyKickStyle, in the same byte.
            favouredSideSpareInt = playerData(116) Mod 32
            Dim leftFootBit As Integer = 0
            leftFootBit = favouredSideSpareInt Mod 2
            If leftFootBit > 0 Then
                Return "Left"
            End If
            Return "Right"
        End Get
        Set(ByVal value As String)
            ' FavouredSide stores its side relative to this bit, so set StrongerFoot before
            ' FavouredSide. Changing the foot afterwards flips the favoured side it reports,
            ' except Both.
            Dim favouredSideSpareInt As Integer = 0
            favouredSideSpareInt = playerData(116) Mod 32
            Dim leftFootBit As Integer = 0
            leftFootBit = favouredSideSpareInt Mod 2

            ' Any string other than "Right", including null or another letter case, is treated as
            ' Left. The bit is changed by one only when it differs, so the kick styles stay
            ' intact.
            If value = "Right" Then
                If leftFootBit > 0 Then
                    playerData(116) -= CByte(1)
                End If
            Else
                If leftFootBit <= 0 Then
                    playerData(116) += CByte(1)
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Nationality of the player. The language can influence the parameter: for ex. if the language is set on Italian the Nationality 0 is the italian of the FasApp. It will also influence in game other database files (like the bmp national anthem file).
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Property Nationality As Integer  'Byte Offset 212-213
        Get
            ' Bytes 212-213 (0xD4) as an unsigned 16-bit value. Up to 0x160F (5647) the whole
            ' value is the nationality. Above that the top bits are treated as extra data. If the
            ' low 13 bits exceed 0x1028 (4136) they are the nationality; otherwise only the low 12
            ' bits are.
            Dim value As Integer = BitConverter.ToUInt16(playerData, &HD4)
            Dim Nationality1 As Integer
            Dim low13Bits As Integer = BitConverter.ToUInt16(playerData, &HD4) Mod &H2000
            Dim low12Bits As Integer = BitConverter.ToUInt16(playerData, &HD4) Mod &H1000
            Dim htmlColor As Integer = low13Bits \ &H1000
            If (value <= &H160F) And (low13Bits < &H1029) Then
                Return value
            End If
            If (value <= &H160F) And (low13Bits > &H1028) Then
                Return value
            End If
            If (value > &H160F) And (low13Bits > &H1028) Then
                Return low13Bits
            End If
            If (value > &H160F) And (low13Bits < &H1029) Then
                Return low12Bits
            End If
            Return Nationality1
        End Get
        Set(ByVal valuenew As Integer)
            ' The branch is chosen from the value already stored, not from valuenew.
            Dim value As Integer = BitConverter.ToUInt16(playerData, &HD4)
            Dim low13Bits As Integer = BitConverter.ToUInt16(playerData, &HD4) Mod &H2000
            Dim low12Bits As Integer = BitConverter.ToUInt16(playerData, &HD4) Mod &H1000
            Dim htmlColor As Integer = low13Bits \ &H1000
            If (value <= &H160F) And (low13Bits < &H1029) Then
                ' Raw values up to 0x160F are replaced outright by the low two bytes of valuenew.
                Buffer.BlockCopy(BitConverter.GetBytes(valuenew), 0, playerData, &HD4, 2)
            ElseIf (value <= &H160F) And (low13Bits > &H1028) Then
                Buffer.BlockCopy(BitConverter.GetBytes(valuenew), 0, playerData, &HD4, 2)
            ElseIf (value > &H160F) And (low13Bits > &H1028) Then
                ' Keeps the bits above the 13-bit slice and swaps only the slice. valuenew must
                ' fit the slice, or it carries into the kept bits.
                Buffer.BlockCopy(BitConverter.GetBytes(value - low13Bits + valuenew), 0, playerData, &HD4, 2)
            ElseIf (value > &H160F) And (low13Bits < &H1029) Then
                ' Same as above with a 12-bit slice. Example: raw 0x3005 has low 13 bits 0x1005,
                ' not above 0x1028, so it reads as 5; setting 7 stores 0x3005 - 5 + 7 = 0x3007.
                Buffer.BlockCopy(BitConverter.GetBytes(value - low12Bits + valuenew), 0, playerData, &HD4, 2)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Age of the player.
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Property Age As Integer
        Get
            ' Byte 214 stores age minus 15, so stored 0 is 15. The setter accepts 15..270, and
            ' anything younger fails the CByte conversion.
            Return playerData(214) + 15
        End Get
        Set(ByVal value As Integer)
            playerData(214) = CByte(value - 15)
        End Set
    End Property
#End Region

#Region "Profile properties"
    ''' <summary>
    ''' INPUT/OUTPUT The Height in centimeters of the player.
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Property Height As Integer 'INCM
        Get
            ' Byte 156: up to 0x39 the height is the byte plus 0x94 (148), giving 148..205 cm.
            ' Above that, bit 6 (0x40) is treated as a flag set on top of the height: 0x4A reads
            ' as 0x4A + 148 - 64 = 158.
            If playerData(156) <= &H39 Then
                Return playerData(156) + &H94
            End If
            Return playerData(156) + &H94 - &H40
        End Get
        Set(ByVal value As Integer)
            ' The current byte decides whether bit 6 is kept; the setter never adds or clears it.
            If playerData(156) <= &H39 Then
                playerData(156) = CByte(value - &H94)
                Exit Property
            End If
            playerData(156) = CByte(value - &H94 + &H40)
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Weigth in kilograms of the player.
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Property Weight As Integer
        Get
            ' Byte 157 keeps a flag in bit 7 beside the weight in the low seven bits, so weights
            ' run 0..127 kg. 0xC8 reads as 200 - 128 = 72.
            If playerData(157) <= 127 Then
                Return playerData(157)
            End If
            Return playerData(157) - &H80
        End Get
        Set(ByVal value As Integer)
            ' The current byte decides whether bit 7 is kept; the setter never changes it.
            If playerData(157) <= 127 Then
                playerData(157) = CByte(value)
                Exit Property
            End If
            playerData(157) = CByte(value + &H80)
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Injury Resistance factor of the player.
    ''' </summary>
    ''' <returns>String ("C","B","A")</returns>
    Public Property Injury As String '1  C - B - A
        Get
            ' Top two bits of byte 144. Code 3 has no grade of its own and reads as C. The low six
            ' bits belong to WeakFootFreq (bits 3-5) and bits 0-2.
            Dim injuryLevel As Integer = playerData(144) \ 64
            Select Case injuryLevel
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
        Set(ByVal value As String)
            Dim injuryLevel As Integer = playerData(144) \ 64
            If value = "C" Then
                ' Clears the old two-bit code and adds the new one, leaving the low six bits. Any
                ' string other than C, B or A changes nothing.
                playerData(144) = CByte(playerData(144) - injuryLevel * 64 + &H0)
            ElseIf value = "B" Then
                playerData(144) = CByte(playerData(144) - injuryLevel * 64 + &H40)
            ElseIf value = "A" Then
                playerData(144) = CByte(playerData(144) - injuryLevel * 64 + &H80)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Whole byte 150 with no decoding; the setter accepts 0..255.
    ''' </summary>
    Public Property GrowthType As Integer
        Get
            Return CInt(playerData(150))
        End Get
        Set(ByVal value As Integer)
            playerData(150) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT (1 to 5) The Reputation (or popularity) of the player.
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Property Reputation As Integer
        Get
            ' The chain of Mod keeps only bits 0-2 of byte 149, so the result is 0..7. Bit 5 is
            ' Cruyff_Turn and bits 6-7 are read by FlipFlap.
            Dim sparereputation As Integer = playerData(149) Mod 128
            Dim sparereputation2 As Integer = sparereputation Mod 64
            Dim sparereputation3 As Integer = sparereputation2 Mod 32
            Dim sparereputation4 As Integer = sparereputation3 Mod 16
            Dim sparereputation5 As Integer = sparereputation4 Mod 8
            Return sparereputation5
        End Get
        Set(ByVal value As Integer)
            ' Writes the whole byte, so it clears Cruyff_Turn, FlipFlap and every other bit of
            ' byte 149. Set Reputation before those flags.
            playerData(149) = CByte(value)
        End Set
    End Property

#End Region

#Region "Basic Offensive and Defensive skills"
    ''' <summary>
    ''' INPUT/OUTPUT The Attack basic skill of the player. Editor usually show a value between 0 and 99, but inside the game that value will be different (better or worst) according to the playing position.
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Property Attack As Integer
        Get
            ' Bytes 118-143 each pack a rating in the low seven bits and a position or
            ' playing-skill flag in bit 7; byte 118 is shared with GK. A byte above 99 is taken as
            ' flagged, so Attack 85 with GK set is stored as 213 (0xD5) and reads back as 85.
            If playerData(118) <= 99 Then
                Return playerData(118)
            Else
                Return playerData(118) - 128
            End If

        End Get
        Set(ByVal value As Integer)
            ' Keeps the flag as found: the rating is written with or without +128 depending on the
            ' current byte. Ratings must stay within 0..99, because a stored 100..127 would read
            ' as flagged and come back negative.
            If playerData(118) <= 99 Then
                playerData(118) = CByte(value)
            Else
                playerData(118) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Defensive basic skill of the player. Editor usually show a value between 0 and 99, but inside the game that value will be different (better or worst) according to the playing position.
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Property Defence As Integer
        Get
            ' Byte 119, flag bit shared with CWP; same packing as Attack.
            If playerData(119) <= 99 Then
                Return playerData(119)
            Else
                Return playerData(119) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(119) <= 99 Then
                playerData(119) = CByte(value)
            Else
                playerData(119) = CByte(value + 128)
            End If
        End Set
    End Property
#End Region

#Region "Specifics Skills"
    ''' <summary>
    ''' INPUT/OUTPUT The Balance specific skill of the player. Editor usually show a value between 0 and 99, but inside the game that value will be different according to the playing position.
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Property BodyBalance As Integer 'Byte Offset 120
        Get
            ' Byte 120, flag bit shared with CB; same packing as Attack.
            If playerData(120) <= 99 Then
                Return playerData(120)
            Else
                Return playerData(120) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(120) <= 99 Then
                playerData(120) = CByte(value)
            Else
                playerData(120) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Stamina specific skill of the player. Editor usually show a value between 0 and 99, but inside the game that value will be different according to the playing position.
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Property Stamina As Integer 'Byte Offset 121
        Get
            ' Byte 121, flag bit shared with SB; same packing as Attack.
            If playerData(121) <= 99 Then
                Return playerData(121)
            Else
                Return playerData(121) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(121) <= 99 Then
                playerData(121) = CByte(value)
            Else
                playerData(121) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Top Speed specific skill of the player. Editor usually show a value between 0 and 99, but inside the game that value will be different according to the playing position.
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Property TopSpeed As Integer 'Byte Offset 122
        Get
            ' Byte 122, flag bit shared with DMF; same packing as Attack.
            If playerData(122) <= 99 Then
                Return playerData(122)
            Else
                Return playerData(122) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(122) <= 99 Then
                playerData(122) = CByte(value)
            Else
                playerData(122) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Acceleration specific skill of the player. Editor usually show a value between 0 and 99, but inside the game that value will be different according to the playing position.
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Property Acceleration As Integer 'Byte Offset 123
        Get
            ' Byte 123, flag bit shared with WB; same packing as Attack.
            If playerData(123) <= 99 Then
                Return playerData(123)
            Else
                Return playerData(123) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(123) <= 99 Then
                playerData(123) = CByte(value)
            Else
                playerData(123) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Response specific skill of the player. Editor usually show a value between 0 and 99, but inside the game that value will be different according to the playing position.
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Property Response As Integer 'Byte Offset 124
        Get
            ' Byte 124, flag bit shared with CMF; same packing as Attack.
            If playerData(124) <= 99 Then
                Return playerData(124)
            Else
                Return playerData(124) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(124) <= 99 Then
                playerData(124) = CByte(value)
            Else
                playerData(124) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Agility specific skill of the player. Editor usually show a value between 0 and 99, but inside the game that value will be different according to the playing position.
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Property Agility As Integer 'Byte Offset 125
        Get
            ' Byte 125, flag bit shared with SMF; same packing as Attack.
            If playerData(125) <= 99 Then
                Return playerData(125)
            Else
                Return playerData(125) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(125) <= 99 Then
                playerData(125) = CByte(value)
            Else
                playerData(125) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Dribbling Accuracy specific skill of the player. Editor usually show a value between 0 and 99, but inside the game that value will be different according to the playing position.
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Property DribbleAcc As Integer 'Byte Offset 126
        Get
            ' Byte 126, flag bit shared with AMF; same packing as Attack.
            If playerData(126) <= 99 Then
                Return playerData(126)
            Else
                Return playerData(126) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(126) <= 99 Then
                playerData(126) = CByte(value)
            Else
                playerData(126) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Dribbling Speed specific skill of the player. Editor usually show a value between 0 and 99, but inside the game that value will be different according to the playing position.
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Property DribbleSpeed As Integer 'Byte Offset 127
        Get
            ' Byte 127, flag bit shared with WF; same packing as Attack.
            If playerData(127) <= 99 Then
                Return playerData(127)
            Else
                Return playerData(127) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(127) <= 99 Then
                playerData(127) = CByte(value)
            Else
                playerData(127) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Short Pass Accuracy specific skill of the player. Editor usually show a value between 0 and 99, but inside the game that value will be different according to the playing position.
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Property ShortPassAcc As Integer
        Get
            ' Byte 128, flag bit shared with SS; same packing as Attack.
            If playerData(128) <= 99 Then
                Return playerData(128)
            Else
                Return playerData(128) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(128) <= 99 Then
                playerData(128) = CByte(value)
            Else
                playerData(128) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Short Pass Speed specific skill of the player. Editor usually show a value between 0 and 99, but inside the game that value will be different according to the playing position.
    ''' </summary> 
    ''' <returns>Integer</returns>
    Public Property ShortPassSpeed As Integer 'Byte Offset 129
        Get
            ' Byte 129, flag bit shared with CF; same packing as Attack.
            If playerData(129) <= 99 Then
                Return playerData(129)
            Else
                Return playerData(129) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(129) <= 99 Then
                playerData(129) = CByte(value)
            Else
                playerData(129) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Long Pass Accuracy specific skill of the player. Editor usually show a value between 0 and 99, but inside the game that value will be different according to the playing position.
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Property LongPassAcc As Integer 'Byte Offset 130
        Get
            ' Byte 130, flag bit shared with Penalties; same packing as Attack.
            If playerData(130) <= 99 Then
                Return playerData(130)
            Else
                Return playerData(130) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(130) <= 99 Then
                playerData(130) = CByte(value)
            Else
                playerData(130) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Long Pass Speed specific skill of the player. Editor usually show a value between 0 and 99, but inside the game that value will be different according to the playing position.
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Property LongPassSpeed As Integer 'Byte Offset 131
        Get
            ' Byte 131, flag bit shared with Centre; same packing as Attack.
            If playerData(131) <= 99 Then
                Return playerData(131)
            Else
                Return playerData(131) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(131) <= 99 Then
                playerData(131) = CByte(value)
            Else
                playerData(131) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Shoot Accuracy specific skill of the player. Editor usually show a value between 0 and 99, but inside the game that value will be different according to the playing position.
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Property ShootAcc As Integer 'Byte Offset 132
        Get
            ' Byte 132, flag bit shared with Dribbling; same packing as Attack.
            If playerData(132) <= 99 Then
                Return playerData(132)
            Else
                Return playerData(132) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(132) <= 99 Then
                playerData(132) = CByte(value)
            Else
                playerData(132) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Shoot Power specific skill of the player. Editor usually show a value between 0 and 99, but inside the game that value will be different according to the playing position.
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Property ShootPower As Integer 'Byte Offset 133
        Get
            ' Byte 133, flag bit shared with TacticalDribbling; same packing as Attack.
            If playerData(133) <= 99 Then
                Return playerData(133)
            Else
                Return playerData(133) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(133) <= 99 Then
                playerData(133) = CByte(value)
            Else
                playerData(133) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Shoot Technique specific skill of the player. Editor usually show a value between 0 and 99, but inside the game that value will be different according to the playing position.
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Property ShootTechnique As Integer
        Get
            ' Byte 134, flag bit shared with Positionning; same packing as Attack.
            If playerData(134) <= 99 Then
                Return playerData(134)
            Else
                Return playerData(134) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(134) <= 99 Then
                playerData(134) = CByte(value)
            Else
                playerData(134) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Free Kick specific skill of the player. Editor usually show a value between 0 and 99, but inside the game that value will be different according to the playing position.
    ''' </summary>
    Public Property FKAcc As Integer
        Get
            ' Byte 135, flag bit shared with Reaction; same packing as Attack.
            If playerData(135) <= 99 Then
                Return playerData(135)
            Else
                Return playerData(135) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(135) <= 99 Then
                playerData(135) = CByte(value)
            Else
                playerData(135) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Swerve / Curve specific skill of the player. Editor usually show a value between 0 and 99, but inside the game that value will be different according to the playing position.
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Property Swerve As Integer 'Byte Offset 136
        Get
            ' Byte 136, flag bit shared with Playmaking; same packing as Attack.
            If playerData(136) <= 99 Then
                Return playerData(136)
            Else
                Return playerData(136) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(136) <= 99 Then
                playerData(136) = CByte(value)
            Else
                playerData(136) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Heading (to score with) specific skill of the player. Editor usually show a value between 0 and 99, but inside the game that value will be different according to the playing position.
    ''' </summary>
    Public Property Header As Integer 'Byte Offset 137
        Get
            ' Byte 137, flag bit shared with Passing; same packing as Attack.
            If playerData(137) <= 99 Then
                Return playerData(137)
            Else
                Return playerData(137) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(137) <= 99 Then
                playerData(137) = CByte(value)
            Else
                playerData(137) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Jump specific skill of the player. Editor usually show a value between 0 and 99, but inside the game that value will be different according to the playing position.
    ''' </summary>
    Public Property Jump As Integer 'Byte Offset 138
        Get
            ' Byte 138, flag bit shared with Scoring; same packing as Attack.
            If playerData(138) <= 99 Then
                Return playerData(138)
            Else
                Return playerData(138) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(138) <= 99 Then
                playerData(138) = CByte(value)
            Else
                playerData(138) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Teamwork specific skill of the player. Editor usually show a value between 0 and 99, but inside the game that value will be different according to the playing position.
    ''' </summary>
    Public Property TeamWork As Integer 'Byte Offset 139
        Get
            ' Byte 139, flag bit shared with Shot1on1; same packing as Attack.
            If playerData(139) <= 99 Then
                Return playerData(139)
            Else
                Return playerData(139) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(139) <= 99 Then
                playerData(139) = CByte(value)
            Else
                playerData(139) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Technique specific skill of the player. Editor usually show a value between 0 and 99, but inside the game that value will be different according to the playing position.
    ''' </summary>
    Public Property Technique As Integer 'Byte Offset 140
        Get
            ' Byte 140, flag bit shared with PostPlayer; same packing as Attack.
            If playerData(140) <= 99 Then
                Return playerData(140)
            Else
                Return playerData(140) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(140) <= 99 Then
                playerData(140) = CByte(value)
            Else
                playerData(140) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Aggression specific skill of the player. Editor usually show a value between 0 and 99, but inside the game that value will be different according to the playing position.
    ''' </summary>
    Public Property Aggression As Integer 'Byte Offset 141
        Get
            ' Byte 141, flag bit shared with DFPositionning; same packing as Attack.
            If playerData(141) <= 99 Then
                Return playerData(141)
            Else
                Return playerData(141) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(141) <= 99 Then
                playerData(141) = CByte(value)
            Else
                playerData(141) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Mentality specific skill of the player. Editor usually show a value between 0 and 99, but inside the game that value will be different according to the playing position.
    ''' </summary>
    Public Property Mentality As Integer 'Byte Offset 142
        Get
            ' Byte 142, flag bit shared with ShootFromDistance; same packing as Attack.
            If playerData(142) <= 99 Then
                Return playerData(142)
            Else
                Return playerData(142) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(142) <= 99 Then
                playerData(142) = CByte(value)
            Else
                playerData(142) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The GK stat (Just a Goalkeeping ability) of the player. Editor usually show a value between 0 and 99, but inside the game that value will be different according to the playing position.
    ''' </summary>
    Public Property GKSkill As Integer 'Byte Offset 143
        Get
            ' Byte 143, flag bit shared with Side; same packing as Attack.
            If playerData(143) <= 99 Then
                Return playerData(143)
            Else
                Return playerData(143) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(143) <= 99 Then
                playerData(143) = CByte(value)
            Else
                playerData(143) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Condition/Fitness (Never injure itself)  of the player.
    ''' </summary>
    Public Property ConditionFitness As Integer 'Byte Offset 145
        Get
            ' Bits 0-2 of byte 145 plus one, so 1..8. Bits 3-5 are WeakFootAcc and bits 6-7
            ' FavouredSide. Example: 0x5B has low six bits 27, giving ConditionFitness 27 Mod 8 +
            ' 1 = 4 and WeakFootAcc 27 \ 8 + 1 = 4.
            Dim x As Integer = 0
            x = playerData(145) Mod 64
            Dim conditionFitness1 As Integer = 0
            conditionFitness1 = x Mod 8
            Return conditionFitness1 + 1
        End Get
        Set(ByVal value As Integer)
            Dim x As Integer = 0
            x = playerData(145) Mod 64
            Dim conditionFitness1 As Integer = 0
            conditionFitness1 = x Mod 8
            ' Replaces only bits 0-2; values outside 1..8 spill into WeakFootAcc or go below zero.
            playerData(145) = CByte(playerData(145) - conditionFitness1 * 1 + (value - 1) * 1)
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT ("1 to 5 stars") The Weak Foot Accuracy (or The foot quality) of the player
    ''' </summary>
    Public Property WeakFootAcc As Integer 'Byte Offset 145
        Get
            ' Bits 3-5 of byte 145 plus one, so 1..8 can be stored.
            Dim x As Integer = 0
            x = playerData(145) Mod 64
            Dim weakFootAcc1 As Integer = x \ 8
            Return weakFootAcc1 + 1
        End Get
        Set(ByVal value As Integer)
            Dim x As Integer = 0
            x = playerData(145) Mod 64
            Dim weakFootAcc1 As Integer = x \ 8
            ' Values outside 1..8 spill into the FavouredSide bits.
            playerData(145) = CByte(playerData(145) - weakFootAcc1 * 8 + (value - 1) * 8)
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT ("1 to 5 stars") The Weak Foot Usage (or how often the player use the weak foot)  of the player.
    ''' </summary>
    Public Property WeakFootFreq As Integer 'Byte Offset 144
        Get
            ' Bits 3-5 of byte 144 plus one; the top two bits of that byte are Injury.
            Dim x As Integer = 0
            x = playerData(144) Mod 64
            Dim weakFootFreq1 As Integer = x \ 8
            Return weakFootFreq1 + 1
        End Get
        Set(ByVal value As Integer)
            Dim x As Integer = 0
            x = playerData(144) Mod 64
            Dim weakFootFreq1 As Integer = x \ 8
            ' Values outside 1..8 spill into the Injury bits.
            playerData(144) = CByte(playerData(144) - weakFootFreq1 * 8 + (value - 1) * 8)
        End Set
    End Property
#End Region

#Region "Position Skills "
    ''' <summary>
    ''' INPUT/OUTPUT The GK specific skill of the player. When enabled the player can play as GK.
    ''' </summary>
    Public Property GK As Boolean 'Byte Offset 118
        Get
            ' Bit 7 of byte 118, tested as > 99 to match the Attack packing, so any byte above 99
            ' counts as set.
            If playerData(118) > 99 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Adds or removes 128 only when the state changes, so the Attack rating in the low
            ' bits is untouched.
            If value And playerData(118) <= 99 Then
                playerData(118) += CByte(128)
            ElseIf value = False And playerData(118) > 99 Then
                playerData(118) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The CWP specific skill of the player. When enabled the player can play as Central WingPlayer.
    ''' </summary>
    Public Property CWP As Boolean 'Byte Offset 119
        Get
            ' Bit 7 of byte 119, shared with Defence; same test and toggle as GK.
            If playerData(119) > 99 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value And playerData(119) <= 99 Then
                playerData(119) += CByte(128)
            ElseIf value = False And playerData(119) > 99 Then
                playerData(119) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The CB specific skill of the player. When enabled the player can play as Central Backer.
    ''' </summary>
    Public Property CB As Boolean 'Byte Offset 120
        Get
            ' Bit 7 of byte 120, shared with BodyBalance; same test and toggle as GK.
            If playerData(120) > 99 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value And playerData(120) <= 99 Then
                playerData(120) += CByte(128)
            ElseIf value = False And playerData(120) > 99 Then
                playerData(120) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The SB specific skill of the player. When enabled the player can play as Side Backer.
    ''' </summary>
    Public Property SB As Boolean 'Byte Offset 121
        Get
            ' Bit 7 of byte 121, shared with Stamina; same test and toggle as GK.
            If playerData(121) > 99 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value And playerData(121) <= 99 Then
                playerData(121) += CByte(128)
            ElseIf value = False And playerData(121) > 99 Then
                playerData(121) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The DMF specific skill of the player. When enabled the player can play as Defensive Midlier.
    ''' </summary>
    Public Property DMF As Boolean 'Byte Offset 122
        Get
            ' Bit 7 of byte 122, shared with TopSpeed; same test and toggle as GK.
            If playerData(122) > 99 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value And playerData(122) <= 99 Then
                playerData(122) += CByte(128)
            ElseIf value = False And playerData(122) > 99 Then
                playerData(122) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The WB specific skill of the player. When enabled the player can play as WingBacker.
    ''' </summary>
    Public Property WB As Boolean 'Byte Offset 123
        Get
            ' Bit 7 of byte 123, shared with Acceleration; same test and toggle as GK.
            If playerData(123) > 99 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value And playerData(123) <= 99 Then
                playerData(123) += CByte(128)
            ElseIf value = False And playerData(123) > 99 Then
                playerData(123) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The CMF specific skill of the player. When enabled the player can play as Central Midfielder.
    ''' </summary>
    Public Property CMF As Boolean 'Byte Offset 124
        Get
            ' Bit 7 of byte 124, shared with Response; same test and toggle as GK.
            If playerData(124) > 99 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value And playerData(124) <= 99 Then
                playerData(124) += CByte(128)
            ElseIf value = False And playerData(124) > 99 Then
                playerData(124) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The SMF specific skill of the player. When enabled the player can play as Side Midfielder.
    ''' </summary>
    Public Property SMF As Boolean 'Byte Offset 125
        Get
            ' Bit 7 of byte 125, shared with Agility; same test and toggle as GK.
            If playerData(125) > 99 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value And playerData(125) <= 99 Then
                playerData(125) += CByte(128)
            ElseIf value = False And playerData(125) > 99 Then
                playerData(125) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The AMF specific skill of the player. When enabled the player can play as Attacking Midfielder.
    ''' </summary>
    Public Property AMF As Boolean 'Byte Offset 126
        Get
            ' Bit 7 of byte 126, shared with DribbleAcc; same test and toggle as GK.
            If playerData(126) > 99 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value And playerData(126) <= 99 Then
                playerData(126) += CByte(128)
            ElseIf value = False And playerData(126) > 99 Then
                playerData(126) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The WF specific skill of the player. When enabled the player can play as WingForwarder.
    ''' </summary>
    Public Property WF As Boolean 'Byte Offset 127
        Get
            ' Bit 7 of byte 127, shared with DribbleSpeed; same test and toggle as GK.
            If playerData(127) > 99 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value And playerData(127) <= 99 Then
                playerData(127) += CByte(128)
            ElseIf value = False And playerData(127) > 99 Then
                playerData(127) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The SS specific skill of the player. When enabled the player can play as Second Striker.
    ''' </summary>
    Public Property SS As Boolean 'Byte Offset 128
        Get
            ' Bit 7 of byte 128, shared with ShortPassAcc; same test and toggle as GK.
            If playerData(128) > 99 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value And playerData(128) <= 99 Then
                playerData(128) += CByte(128)
            ElseIf value = False And playerData(128) > 99 Then
                playerData(128) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The CF specific skill of the player. When enabled the player can play as Centre Forward.
    ''' </summary>
    Public Property CF As Boolean 'Byte Offset 129
        Get
            ' Bit 7 of byte 129, shared with ShortPassSpeed; same test and toggle as GK.
            If playerData(129) > 99 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value And playerData(129) <= 99 Then
                playerData(129) += CByte(128)
            ElseIf value = False And playerData(129) > 99 Then
                playerData(129) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The current playing position of the player.
    ''' </summary>
    ''' <returns>String ("GK","SWP","CB","SB","DMF","WB","CMF","SMF","AMF","WF","SS","CF")</returns>
    Public Property Registered As String 'Byte Offset 117
        Get
            ' Upper nibble of byte 117. Codes 0 and 2..12 name positions; 1 and 13..15 have no
            ' name and fall back to GK. The low nibble holds DropKickStyle (bits 2-3) and
            ' DribblingStyle (bits 0-1).
            Dim registeredSpareInt As Integer = playerData(117) \ 16
            Select Case registeredSpareInt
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
            End Select
            Return "GK"
        End Get
        Set(ByVal value As String)
            ' Replaces only the upper nibble, and an unknown string leaves the byte unchanged.
            ' Example: 0x37 (CB) set to CF becomes 0x37 - 0x30 + 0xC0 = 0xC7.
            Dim registeredSpareInt As Integer = playerData(117) \ 16
            If value = "GK" Then
                playerData(117) = CByte(playerData(117) - registeredSpareInt * &H10 + &H0)
            ElseIf value = "SWP" Then
                playerData(117) = CByte(playerData(117) - registeredSpareInt * &H10 + &H20)
            ElseIf value = "CB" Then
                playerData(117) = CByte(playerData(117) - registeredSpareInt * &H10 + &H30)
            ElseIf value = "SB" Then
                playerData(117) = CByte(playerData(117) - registeredSpareInt * &H10 + &H40)
            ElseIf value = "DMF" Then
                playerData(117) = CByte(playerData(117) - registeredSpareInt * &H10 + &H50)
            ElseIf value = "WB" Then
                playerData(117) = CByte(playerData(117) - registeredSpareInt * &H10 + &H60)
            ElseIf value = "CMF" Then
                playerData(117) = CByte(playerData(117) - registeredSpareInt * &H10 + &H70)
            ElseIf value = "SMF" Then
                playerData(117) = CByte(playerData(117) - registeredSpareInt * &H10 + &H80)
            ElseIf value = "AMF" Then
                playerData(117) = CByte(playerData(117) - registeredSpareInt * &H10 + &H90)
            ElseIf value = "WF" Then
                playerData(117) = CByte(playerData(117) - registeredSpareInt * &H10 + &HA0)
            ElseIf value = "SS" Then
                playerData(117) = CByte(playerData(117) - registeredSpareInt * &H10 + &HB0)
            ElseIf value = "CF" Then
                playerData(117) = CByte(playerData(117) - registeredSpareInt * &H10 + &HC0)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT the Favoured Side and Preferred Foot of the player. Favouredside options: ("Left","Right","Both").
    ''' </summary>
    ''' <returns>String</returns>
    Public Property FavouredSide As String 'Byte Offset 116, 145
        Get
            ' The favoured side is stored relative to StrongerFoot (bit 0 of byte 116), in the top
            ' two bits of byte 145. Code 0 means the stronger foot's side, 1 the other side, 2
            ' Both, and 3 reads as Nothing. Example: stronger foot Left with code 1 reads as
            ' Right.
            Dim favouredSideSpareInt As Integer = 0
            favouredSideSpareInt = playerData(116) Mod 32
            Dim leftFootBit As Integer = 0
            leftFootBit = favouredSideSpareInt Mod 2
            Dim Fav As String
            Dim Norm As String
            If leftFootBit > 0 Then
                Fav = "Left"
                Norm = "Right"
            Else
                Fav = "Right"
                Norm = "Left"
            End If
            ' The low six bits of byte 145 are ConditionFitness and WeakFootAcc; only the top two
            ' are used here.
            Dim sparefavouredSide As Integer = playerData(145) \ 64
            If sparefavouredSide = 0 Then
                Return Fav
            ElseIf sparefavouredSide = 1 Then
                Return Norm
            ElseIf sparefavouredSide = 2 Then
                Return "Both"
            Else : Return "Nothing"
            End If
        End Get
        Set(ByVal value As String)
            Dim favouredSideSpareInt As Integer = 0
            favouredSideSpareInt = playerData(116) Mod 32
            Dim leftFootBit As Integer = 0
            leftFootBit = favouredSideSpareInt Mod 2
            Dim Fav As String
            Dim Norm As String
            If leftFootBit > 0 Then
                Fav = "Left"
                Norm = "Right"
            Else
                Fav = "Right"
                Norm = "Left"
            End If
            Dim sparefavouredSide As Integer = playerData(145) \ 64
            ' Turns the requested side into the relative code using the current foot bit, keeping
            ' the low six bits of byte 145. Only Left, Right and Both are handled; Nothing cannot
            ' be written.
            If leftFootBit = 0 And value = "Right" Then
                playerData(145) = CByte(playerData(145) - sparefavouredSide * 64 + &H0)
            ElseIf leftFootBit = 1 And value = "Right" Then
                playerData(145) = CByte(playerData(145) - sparefavouredSide * 64 + &H40)
            ElseIf leftFootBit = 1 And value = "Left" Then
                playerData(145) = CByte(playerData(145) - sparefavouredSide * 64 + &H0)
            ElseIf leftFootBit = 0 And value = "Left" Then
                playerData(145) = CByte(playerData(145) - sparefavouredSide * 64 + &H40)
            ElseIf value = "Both" Then
                playerData(145) = CByte(playerData(145) - sparefavouredSide * 64 + &H80)
            ElseIf leftFootBit > 1 And value = "Both" AndAlso Fav = value Then
                If playerData(145) > &H80 Then
                    playerData(145) -= CByte(&H80)
                ElseIf playerData(145) > &H40 And playerData(145) < &H80 Then
                    playerData(145) -= CByte(&H40)
                ElseIf playerData(145) >= &H40 Then
                    If playerData(145) > &H80 Then
                        playerData(145) -= CByte(&H40)
                    ElseIf playerData(145) > &H40 And playerData(145) < &H80 Then
                        'nothing to do
                    ElseIf playerData(145) < &H40 Then
                        playerData(145) += CByte(&H40)
                    End If
                End If
            End If
        End Set
    End Property
#End Region

#Region "Specifics Playing Skill"
    ''' <summary>
    ''' INPUT/OUTPUT The Penalties specific skill of the player. When enabled the player is considered a central penalties player.
    ''' </summary>
    Public Property Penalties As Boolean 'Byte Offset 130
        Get
            ' Bit 7 of byte 130, shared with LongPassAcc; same test and toggle as GK.
            If playerData(130) > 99 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value And playerData(130) <= 99 Then
                playerData(130) += CByte(128)
            ElseIf value = False And playerData(130) > 99 Then
                playerData(130) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Centre specific playing skill of the player. When enabled the player will tend to play through the central path of the pitch (in game).
    ''' </summary>
    Public Property Centre As Boolean 'Byte Offset 131
        Get
            ' Bit 7 of byte 131, shared with LongPassSpeed; same test and toggle as GK.
            If playerData(131) > 99 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value And playerData(131) <= 99 Then
                playerData(131) += CByte(128)
            ElseIf value = False And playerData(131) > 99 Then
                playerData(131) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Dribbling specific playing skill of the player. When enabled the player will tend to run with the ball at his feet (in game).
    ''' </summary>
    Public Property Dribbling As Boolean 'Byte Offset 132
        Get
            ' Bit 7 of byte 132, shared with ShootAcc; same test and toggle as GK.
            If playerData(132) > 99 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value And playerData(132) <= 99 Then
                playerData(132) += CByte(128)
            ElseIf value = False And playerData(132) > 99 Then
                playerData(132) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Tactical Dribbling specific playing skill of the player. When enabled the player is able (in game) to hide with the ball at his feet while running toward the goal, in order to avoid a belier blitz of the defense.
    ''' </summary>
    Public Property TacticalDribbling As Boolean 'Byte Offset 133
        Get
            ' Bit 7 of byte 133, shared with ShootPower; same test and toggle as GK.
            If playerData(133) > 99 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value And playerData(133) <= 99 Then
                playerData(133) += CByte(128)
            ElseIf value = False And playerData(133) > 99 Then
                playerData(133) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Offensive Positioning specific playing skill of the player.  When enabled the player will tend to stay in space to receive the ball.
    ''' </summary>
    Public Property Positionning As Boolean 'Byte Offset 134
        Get
            ' Bit 7 of byte 134, shared with ShootTechnique; same test and toggle as GK.
            If playerData(134) > 99 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value And playerData(134) <= 99 Then
                playerData(134) += CByte(128)
            ElseIf value = False And playerData(134) > 99 Then
                playerData(134) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Reaction specific playing skill of the player. When enabled the player will return ready to move also from a big effort (in game).
    ''' </summary>
    Public Property Reaction As Boolean 'Byte Offset 135
        Get
            ' Bit 7 of byte 135, shared with FKAcc; same test and toggle as GK.
            If playerData(135) > 99 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value And playerData(135) <= 99 Then
                playerData(135) += CByte(128)
            ElseIf value = False And playerData(135) > 99 Then
                playerData(135) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Playmaking specific playing skill of the player. When enabled the player is created to be your playmaker (in game).
    ''' </summary>
    Public Property Playmaking As Boolean 'Byte Offset 136
        Get
            ' Bit 7 of byte 136, shared with Swerve; same test and toggle as GK.
            If playerData(136) > 99 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value And playerData(136) <= 99 Then
                playerData(136) += CByte(128)
            ElseIf value = False And playerData(136) > 99 Then
                playerData(136) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Passing specific playing skill of the player.  (Findspace?) On the attack (Passing through balls?) On Defence (in game).
    ''' </summary>
    Public Property Passing As Boolean 'Byte Offset 137
        Get
            ' Bit 7 of byte 137, shared with Header; same test and toggle as GK.
            If playerData(137) > 99 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value And playerData(137) <= 99 Then
                playerData(137) += CByte(128)
            ElseIf value = False And playerData(137) > 99 Then
                playerData(137) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Defence specific playing (Scoring) skill of the player. [When Enabled the player prefer to run towards the goal rather than toward the wings and will use the longball as a weapon] (in game).
    ''' </summary>
    Public Property Scoring As Boolean 'Byte Offset 138
        Get
            ' Bit 7 of byte 138, shared with Jump; same test and toggle as GK.
            If playerData(138) > 99 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value And playerData(138) <= 99 Then
                playerData(138) += CByte(128)
            ElseIf value = False And playerData(138) > 99 Then
                playerData(138) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Shot 1 on 1 playing specific skill of the player. When enabled / higher the player will be focused to shoot without leaving the ball to the teammates in front of the goalkeeper (in game).
    ''' </summary>
    Public Property Shot1on1 As Boolean 'Byte Offset 139
        Get
            ' Bit 7 of byte 139, shared with TeamWork; same test and toggle as GK.
            If playerData(139) > 99 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value And playerData(139) <= 99 Then
                playerData(139) += CByte(128)
            ElseIf value = False And playerData(139) > 99 Then
                playerData(139) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Cover specific playing (Postplayer) skill of the player. When enabled the player will try to cover behind your defenders when facing the goalkeeper one-on-one (in game).
    ''' </summary>
    Public Property PostPlayer As Boolean 'Byte Offset 140
        Get
            ' Bit 7 of byte 140, shared with Technique; same test and toggle as GK.
            If playerData(140) > 99 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value And playerData(140) <= 99 Then
                playerData(140) += CByte(128)
            ElseIf value = False And playerData(140) > 99 Then
                playerData(140) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Defensive Positioning specific playing skill of the player. When disabled/lower your defender will climb with less facility and especially their skill to keep lines could be faulty (in game).
    ''' </summary>
    Public Property DFPositionning As Boolean 'Byte Offset 141
        Get
            ' Bit 7 of byte 141, shared with Aggression; same test and toggle as GK.
            If playerData(141) > 99 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value And playerData(141) <= 99 Then
                playerData(141) += CByte(128)
            ElseIf value = False And playerData(141) > 99 Then
                playerData(141) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Shoot from Distance specific playing skill of the player. When enabled the player could try to shoot from a long distance forward the goal (in game).
    ''' </summary>
    Public Property ShootFromDistance As Boolean 'Byte Offset 142
        Get
            ' Bit 7 of byte 142, shared with Mentality; same test and toggle as GK.
            If playerData(142) > 99 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value And playerData(142) <= 99 Then
                playerData(142) += CByte(128)
            ElseIf value = False And playerData(142) > 99 Then
                playerData(142) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Side specific playing skill of the player. It is part of the side style of the player.
    ''' </summary>
    Public Property Side As Boolean 'Byte Offset 143
        Get
            ' Bit 7 of byte 143, shared with GKSkill; same test and toggle as GK.
            If playerData(143) > 99 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value And playerData(143) <= 99 Then
                playerData(143) += CByte(128)
            ElseIf value = False And playerData(143) > 99 Then
                playerData(143) -= CByte(128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The One Touch Pass specific playing skill of the player. It is part of the defence style of the player. When enabled the player will tend to play the ball without receiving in space the ball (in game).
    ''' </summary>
    Public Property OneTouchPass As Boolean 'Byte Offset 146
        Get
            ' Byte 146 holds eight independent one-bit flags: bit 0 OneTouchPass, 1
            ' OutsideOfTheBoot, 2 Marking, 3 SlidingTackle, 4 Covering, 5 DFControl, 6
            ' PenaltyStopper, 7 Stopper1on1. The Mod chain here reduces to bit 0.
            Dim sparefavouredSide As Integer = 0
            sparefavouredSide = playerData(146) Mod 128
            Dim sparefacePlayerID As Integer = 0
            sparefacePlayerID = sparefavouredSide Mod 64
            Dim face1384 As Integer = 0
            face1384 = sparefacePlayerID Mod 32
            Dim face1 As Integer = 0
            face1 = face1384 Mod 16
            Dim allStars2 As Integer = 0
            allStars2 = face1 Mod 8
            Dim allStars1 As Integer = allStars2 Mod 4
            Dim oneTouchPass2 As Integer = allStars1 Mod 2
            If oneTouchPass2 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim sparefavouredSide As Integer = 0
            sparefavouredSide = playerData(146) Mod 128
            Dim sparefacePlayerID As Integer = 0
            sparefacePlayerID = sparefavouredSide Mod 64
            Dim face1384 As Integer = 0
            face1384 = sparefacePlayerID Mod 32
            Dim face1 As Integer = 0
            face1 = face1384 Mod 16
            Dim allStars2 As Integer = 0
            allStars2 = face1 Mod 8
            Dim allStars1 As Integer = allStars2 Mod 4
            Dim oneTouchPass2 As Integer = allStars1 Mod 2
            ' Adds or subtracts 1 only when the bit changes, so the other seven flags stay as they
            ' are and the byte cannot leave 0..255.
            If value And oneTouchPass2 < 1 Then
                playerData(146) += CByte(&H1)
            ElseIf value = False And oneTouchPass2 > 0 Then
                playerData(146) -= CByte(&H1)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Outside of the Foot specific playing skill of the player. It is part of the defence style of the player. (In game it creates a strange Offset 116 for the ball touch).
    ''' </summary>
    Public Property OutsideOfTheBoot As Boolean 'Byte Offset 146
        Get
            ' The chain reduces to bit 1 of byte 146 ((b Mod 4) \ 2); the setter toggles 0x02 only
            ' on a change.
            Dim sparefavouredSide As Integer = 0
            sparefavouredSide = playerData(146) Mod 128
            Dim sparefacePlayerID As Integer = 0
            sparefacePlayerID = sparefavouredSide Mod 64
            Dim face1384 As Integer = 0
            face1384 = sparefacePlayerID Mod 32
            Dim face1 As Integer = 0
            face1 = face1384 Mod 16
            Dim allStars2 As Integer = 0
            allStars2 = face1 Mod 8
            Dim allStars1 As Integer = 0
            allStars1 = allStars2 Mod 4
            Dim outsideOfTheBoot1 As Integer = allStars1 \ 2
            If outsideOfTheBoot1 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim sparefavouredSide As Integer = 0
            sparefavouredSide = playerData(146) Mod 128
            Dim sparefacePlayerID As Integer = 0
            sparefacePlayerID = sparefavouredSide Mod 64
            Dim face1384 As Integer = 0
            face1384 = sparefacePlayerID Mod 32
            Dim face1 As Integer = 0
            face1 = face1384 Mod 16
            Dim allStars2 As Integer = 0
            allStars2 = face1 Mod 8
            Dim allStars1 As Integer = 0
            allStars1 = allStars2 Mod 4
            Dim outsideOfTheBoot1 As Integer = allStars1 \ 2
            If value And outsideOfTheBoot1 < 1 Then
                playerData(146) += CByte(&H2)
            ElseIf value = False And outsideOfTheBoot1 > 0 Then
                playerData(146) -= CByte(&H2)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Marking specific playing skill of the player. It is part of the defence style of the player. When enabled the player prefers to go in front / to receive the oncoming opponent (in game)
    ''' </summary>
    Public Property Marking As Boolean 'Byte Offset 146
        Get
            ' The chain reduces to bit 2 of byte 146 ((b Mod 8) \ 4); the setter toggles 0x04 only
            ' on a change.
            Dim sparefavouredSide As Integer = 0
            sparefavouredSide = playerData(146) Mod 128
            Dim sparefacePlayerID As Integer = 0
            sparefacePlayerID = sparefavouredSide Mod 64
            Dim face1384 As Integer = 0
            face1384 = sparefacePlayerID Mod 32
            Dim face1 As Integer = 0
            face1 = face1384 Mod 16
            Dim allStars2 As Integer = 0
            allStars2 = face1 Mod 8
            Dim marking1 As Integer = 0
            marking1 = allStars2 \ 4
            If marking1 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim sparefavouredSide As Integer = 0
            sparefavouredSide = playerData(146) Mod 128
            Dim sparefacePlayerID As Integer = 0
            sparefacePlayerID = sparefavouredSide Mod 64
            Dim face1384 As Integer = 0
            face1384 = sparefacePlayerID Mod 32
            Dim face1 As Integer = 0
            face1 = face1384 Mod 16
            Dim allStars2 As Integer = 0
            allStars2 = face1 Mod 8
            Dim marking1 As Integer = 0
            marking1 = allStars2 \ 4
            If value And marking1 < 1 Then
                playerData(146) += CByte(&H4)
            ElseIf value = False And marking1 > 0 Then
                playerData(146) -= CByte(&H4)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Sliding Tackle specific playing skill of the player. It is part of the defence style of the player. When enabled the player will try to use a doubile foots tackle (in game).
    ''' </summary>
    Public Property SlidingTackle As Boolean 'Byte Offset 146
        Get
            ' The chain reduces to bit 3 of byte 146; the setter toggles 0x08 only on a change.
            Dim sparefavouredSide As Integer = 0
            sparefavouredSide = playerData(146) Mod 128
            Dim sparefacePlayerID As Integer = 0
            sparefacePlayerID = sparefavouredSide Mod 64
            Dim face1384 As Integer = 0
            face1384 = sparefacePlayerID Mod 32
            Dim face1 As Integer = 0
            face1 = face1384 Mod 16
            Dim slidingTackle1 As Integer = face1 \ 8
            If slidingTackle1 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim sparefavouredSide As Integer = 0
            sparefavouredSide = playerData(146) Mod 128
            Dim sparefacePlayerID As Integer = 0
            sparefacePlayerID = sparefavouredSide Mod 64
            Dim face1384 As Integer = 0
            face1384 = sparefacePlayerID Mod 32
            Dim face1 As Integer = 0
            face1 = face1384 Mod 16
            Dim slidingTackle1 As Integer = face1 \ 8
            If value And slidingTackle1 < 1 Then
                playerData(146) += CByte(&H8)
            ElseIf value = False And slidingTackle1 > 0 Then
                playerData(146) -= CByte(&H8)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Covering specific playing skill of the player. It is part of the defence style of the player. When enabled the player will try to cover behind your defenders when facing the goalkeeper even on the sides (in game).
    ''' </summary>
    Public Property Covering As Boolean 'Byte Offset 146
        Get
            ' The chain reduces to bit 4 of byte 146; the setter toggles 0x10 only on a change.
            Dim sparefavouredSide As Integer = 0
            sparefavouredSide = playerData(146) Mod 128
            Dim sparefacePlayerID As Integer = 0
            sparefacePlayerID = sparefavouredSide Mod 64
            Dim face1384 As Integer = 0
            face1384 = sparefacePlayerID Mod 32
            Dim covering1 As Integer = 0
            covering1 = face1384 \ 16
            If covering1 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim sparefavouredSide As Integer = 0
            sparefavouredSide = playerData(146) Mod 128
            Dim sparefacePlayerID As Integer = 0
            sparefacePlayerID = sparefavouredSide Mod 64
            Dim face1384 As Integer = 0
            face1384 = sparefacePlayerID Mod 32
            Dim covering1 As Integer = 0
            covering1 = face1384 \ 16
            If value And covering1 < 1 Then
                playerData(146) += CByte(&H10)
            ElseIf value = False And covering1 > 0 Then
                playerData(146) -= CByte(&H10)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The DF Control specific playing skill of the player. It is part of the defence style of the player. When enabled the player will keep possession and control of the ball instead of throwing it forward when under pressure (in game).
    ''' </summary>
    Public Property DFControl As Boolean 'Byte Offset 146
        Get
            ' The chain reduces to bit 5 of byte 146; the setter toggles 0x20 only on a change.
            Dim sparefavouredSide As Integer = 0
            sparefavouredSide = playerData(146) Mod 128
            Dim sparefacePlayerID As Integer = 0
            sparefacePlayerID = sparefavouredSide Mod 64
            Dim df1 As Integer = 0
            df1 = sparefacePlayerID \ 32
            If df1 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim sparefavouredSide As Integer = 0
            sparefavouredSide = playerData(146) Mod 128
            Dim sparefacePlayerID As Integer = 0
            sparefacePlayerID = sparefavouredSide Mod 64
            Dim df1 As Integer = 0
            df1 = sparefacePlayerID \ 32
            If value And df1 < 1 Then
                playerData(146) += CByte(&H20)
            ElseIf value = False And df1 > 0 Then
                playerData(146) -= CByte(&H20)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Penalty Stopper specific playing skill of the player. It is part of the defence style of the player. When enabled the player will become a better goalkeeper on the penalties (in game).
    ''' </summary>
    Public Property PenaltyStopper As Boolean 'Byte Offset 146
        Get
            ' Bit 6 of byte 146; the setter toggles 0x40 only on a change.
            Dim sparefavouredSide As Integer = 0
            sparefavouredSide = playerData(146) Mod 128
            Dim df As Integer = 0
            df = sparefavouredSide \ 64
            If df > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim sparefavouredSide As Integer = 0
            sparefavouredSide = playerData(146) Mod 128
            Dim df As Integer = 0
            df = sparefavouredSide \ 64
            If value And df < 1 Then
                playerData(146) += CByte(&H40)
            ElseIf value = False And df > 0 Then
                playerData(146) -= CByte(&H40)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Stopper (1 on 1) specific playing skill of the player. It is part of the defence style of the player. When enabled the player will become a better goalkeeper on the 1 to 1 situations (in game).
    ''' </summary>
    Public Property Stopper1on1 As Boolean 'Byte Offset 146
        Get
            ' Bit 7 of byte 146; the setter toggles 0x80 only on a change.
            Dim stopper As Integer = playerData(146) \ 128
            If stopper > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim stopper As Integer = playerData(146) \ 128
            If value And stopper < 1 Then
                playerData(146) += CByte(&H80)
            ElseIf value = False And stopper > 0 Then
                playerData(146) -= CByte(&H80)
            End If
        End Set
    End Property
#End Region

    Public Property LongThrow As Boolean 'Byte Offset 148
        Get
            ' Byte 148 also holds GoalCelebration2. Any byte above 0x47 (71) counts as this flag,
            ' so the celebration number must stay at or below 71. The flag itself is the 0x80 the
            ' setter adds or removes.
            If playerData(148) > &H47 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value And playerData(148) <= &H47 Then
                playerData(148) += CByte(&H80)
            ElseIf value = False And playerData(148) > &H47 Then
                playerData(148) -= CByte(&H80)
            End If
        End Set
    End Property

#Region "Play Styles"
    ''' <summary>
    ''' INPUT/OUTPUT The Play Style Style of the player. Play Style Style allowed: "Normal,Dribbler,Bomber",
    ''' </summary>
    ''' <returns>Integer ("1 to 3")</returns>
    Public Property DribblingStyle As Integer 'Byte Offset 117
        Get
            ' Bits 0-1 of byte 117, stored as style minus one, so 1..4. The upper nibble is
            ' Registered and bits 2-3 DropKickStyle.
            Dim x As Integer = 0
            x = playerData(117) Mod 16
            Dim DribblingStyle1 As Integer = 0
            DribblingStyle1 = x Mod 4
            Return DribblingStyle1 + 1
        End Get
        Set(ByVal value As Integer)
            Dim x As Integer = 0
            x = playerData(117) Mod 16
            Dim DribblingStyle1 As Integer = 0
            DribblingStyle1 = x Mod 4
            ' Values outside 1..4 spill into DropKickStyle's bits or go below zero.
            playerData(117) = CByte(playerData(117) - DribblingStyle1 * 1 + (value - 1) * 1)
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Penalty Kick Style of the player. Play Style Style allowed: "Normal,Low Driver,High Driver, chip".
    ''' </summary>
    ''' <returns>Integer ("1 to 4")</returns>
    Public Property PenaltyKickStyle As Integer
        Get
            ' 0: Normal    2: High Driver
            ' 1: Low Driver    3: Chip
            Dim penaltyKickStyle1 As Integer = playerData(116) \ 32
            ' Bits 5-7 of byte 116 plus one, so values 1..8 can be read.
            Return penaltyKickStyle1 + 1
        End Get
        Set(ByVal value As Integer)
            Dim penaltyKickStyle1 As Integer = playerData(116) \ 32
            ' Replaces only bits 5-7; values 1..8 fit.
            playerData(116) = CByte(playerData(116) - penaltyKickStyle1 * 32 + (value - 1) * 32)
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Drop Kick Style of the player. Play Style Style allowed: "Normal,Low Driver,High Driver, chip".
    ''' </summary>
    ''' <returns>String ("1 to 4")</returns>
    Public Property DropKickStyle As String 'Byte Offset 117
        Get
            ' Bits 2-3 of byte 117 plus one (1..4). The property is a String: the getter's Integer
            ' becomes its decimal text, and the setter's value - 1 converts the text to a number,
            ' so non-numeric text throws InvalidCastException.
            Dim x As Integer = 0
            x = playerData(117) Mod 16
            Dim spareDropKickStyle As Integer = x \ 4
            Return spareDropKickStyle + 1
        End Get
        Set(ByVal value As String)
            Dim x As Integer = 0
            x = playerData(117) Mod 16
            Dim spareDropKickStyle As Integer = x \ 4
            playerData(117) = CByte(playerData(117) - spareDropKickStyle * 4 + (value - 1) * 4)
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Free Kick Style of the player. Play Style Style allowed: "Normal,Low Driver,High Driver, chip".
    ''' </summary>
    ''' <returns>Integer ("1 to 4")</returns>
    Public Property FreeKickStyle As Integer 'Byte Offset 116
        Get
            ' Bits 1-4 of byte 116 ((b Mod 32) \ 2) plus one, so 1..16. Example: byte 0x47 gives
            ' FreeKickStyle 3 + 1 = 4, StrongerFoot Left from bit 0, and PenaltyKickStyle 2 + 1 =
            ' 3.
            Dim xa As Integer = 0
            xa = playerData(116) Mod 32
            Dim freeKickStyle1 As Integer = xa \ 2
            Return freeKickStyle1 + 1
        End Get
        Set(ByVal value As Integer)
            Dim xa As Integer = 0
            xa = playerData(116) Mod 32
            Dim freeKickStyle1 As Integer = xa \ 2
            ' Replaces only bits 1-4, keeping StrongerFoot and PenaltyKickStyle; values outside
            ' 1..16 spill into them.
            playerData(116) = CByte(playerData(116) - freeKickStyle1 * 2 + (value - 1) * 2)
        End Set
    End Property

#End Region

#Region "Goal Celebration"
    Public Property GoalCelebration1 As Integer 'Byte Offset 147
        Get
            ' Byte 147 packs a celebration number up to 0x47 (71) under bit 7. Above 0x47 the byte
            ' is taken as having bit 7 set, and 128 is removed.
            If playerData(147) <= &H47 Then
                Return playerData(147)
            Else
                Return playerData(147) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            ' The current byte decides whether bit 7 is kept; the setter never changes it.
            If playerData(147) <= &H47 Then
                playerData(147) = CByte(value)
            Else
                playerData(147) = CByte(value + 128)
            End If
        End Set
    End Property

    Public Property GoalCelebration2 As Integer 'Byte Offset 148
        Get
            ' Same packing on byte 148, whose bit 7 is LongThrow.
            If playerData(148) <= &H47 Then
                Return playerData(148)
            Else
                Return playerData(148) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(148) <= &H47 Then
                playerData(148) = CByte(value)
            Else
                playerData(148) = CByte(value + 128)
            End If
        End Set
    End Property

    Public Property FlipFlap As Boolean 'Byte Offset 149
        Get
            ' The top two bits of byte 149 taken together: set if either is set. The setter adds
            ' or removes only 0x40 (bit 6). Reputation rewrites this byte whole.
            Dim x As Integer = playerData(149) \ 64
            If x > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim x As Integer = playerData(149) \ 64
            If value And x < 1 Then
                playerData(149) += CByte(&H40)
            ElseIf value = False And x > 0 Then
                playerData(149) -= CByte(&H40)
            End If
        End Set
    End Property

    Public Property CR7 As Boolean 'Byte Offset 151
        Get
            ' Same test on byte 151, which also holds the roulette and curling-shot bits.
            Dim x As Integer = playerData(151) \ &H40
            If x > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim x As Integer = playerData(151) \ 64
            If value And x < 1 Then
                playerData(151) += CByte(&H40)
            ElseIf value = False And x > 0 Then
                playerData(151) -= CByte(&H40)
            End If
        End Set
    End Property

#End Region

#Region "Special skills"
    Public Property Cruyff_Turn As Boolean 'Byte Offset 149
        Get
            ' Bit 5 of byte 149; toggled by 0x20 only on a change. Reputation rewrites this byte
            ' whole.
            Dim x As Integer = playerData(149) Mod 128
            Dim spare As Integer = x Mod 64
            Dim cruyffTurn1 As Integer = spare \ 32
            If cruyffTurn1 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim x As Integer = playerData(149) Mod 128
            Dim spare As Integer = x Mod 64
            Dim cruyffTurn1 As Integer = spare \ 32
            If value And cruyffTurn1 < 1 Then
                playerData(149) += CByte(&H20)
            ElseIf value = False And cruyffTurn1 > 0 Then
                playerData(149) -= CByte(&H20)
            End If
        End Set
    End Property

    Public Property Chip_Ball As Boolean 'Byte Offset 152
        Get
            ' Bit 1 of byte 152; B152 exposes the same byte raw.
            Dim x As Integer = playerData(152) Mod 8
            Dim spare0 As Integer = x Mod 4
            Dim chipBall1 As Integer = spare0 \ 2
            If chipBall1 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim x As Integer = playerData(152) Mod 8
            Dim spare0 As Integer = x Mod 4
            Dim chipBall1 As Integer = spare0 \ 2
            If value And chipBall1 < 1 Then
                playerData(152) += CByte(2)
            ElseIf value = False And chipBall1 > 0 Then
                playerData(152) -= CByte(2)
            End If
        End Set
    End Property

    Public Property Special_Step_Over As Boolean 'Byte Offset 152
        Get
            ' Bit 0 of byte 152; toggled by 1 only on a change.
            Dim x As Integer = playerData(152) Mod 8
            Dim spare0 As Integer = x Mod 4
            Dim specialStepOver1 As Integer = spare0 Mod 2
            If specialStepOver1 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim x As Integer = playerData(152) Mod 8
            Dim spare0 As Integer = x Mod 4
            Dim specialStepOver1 As Integer = spare0 Mod 2
            If value And specialStepOver1 < 1 Then
                playerData(152) += CByte(1)
            ElseIf value = False And specialStepOver1 > 0 Then
                playerData(152) -= CByte(1)
            End If
        End Set
    End Property

    Public Property One_Footed_Roulette As Boolean 'Byte Offset 151
        Get
            ' Bit 3 of byte 151; CR7 reads bits 6-7 of the same byte.
            Dim x As Integer = playerData(151) Mod 64
            Dim spare As Integer = x Mod 32
            Dim spare0 As Integer = spare Mod 16
            Dim oneFootedRoulette1 As Integer = spare0 \ 8
            If oneFootedRoulette1 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim x As Integer = playerData(151) Mod 64
            Dim spare As Integer = x Mod 32
            Dim spare0 As Integer = spare Mod 16
            Dim oneFootedRoulette1 As Integer = spare0 \ 8
            If value And oneFootedRoulette1 < 1 Then
                playerData(151) += CByte(8)
            ElseIf value = False And oneFootedRoulette1 > 0 Then
                playerData(151) -= CByte(8)
            End If
        End Set
    End Property

    Public Property Classical_Roulette As Boolean 'Byte Offset 151
        Get
            ' Bit 2 of byte 151; toggled by 4 only on a change.
            Dim x As Integer = playerData(151) Mod 64
            Dim spare As Integer = x Mod 32
            Dim spare0 As Integer = spare Mod 16
            Dim classicalRoulette1 As Integer = spare0 Mod 8
            classicalRoulette1 = classicalRoulette1 \ 4
            If classicalRoulette1 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim x As Integer = playerData(151) Mod 64
            Dim spare As Integer = x Mod 32
            Dim spare0 As Integer = spare Mod 16
            Dim classicalRoulette1 As Integer = spare0 Mod 8
            classicalRoulette1 = classicalRoulette1 \ 4
            If value And classicalRoulette1 < 1 Then
                playerData(151) += CByte(4)
            ElseIf value = False And classicalRoulette1 > 0 Then
                playerData(151) -= CByte(4)
            End If
        End Set
    End Property

    Public Property Special_Curling_Shot As Boolean 'Byte Offset 151
        Get
            ' Bit 1 of byte 151; toggled by 2 only on a change.
            Dim x As Integer = playerData(151) Mod 64
            Dim spare As Integer = x Mod 32
            Dim spare0 As Integer = spare Mod 16
            Dim specialCurlingShot1 As Integer = spare0 Mod 8
            specialCurlingShot1 = specialCurlingShot1 Mod 4
            specialCurlingShot1 = specialCurlingShot1 \ 2
            If specialCurlingShot1 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim x As Integer = playerData(151) Mod 64
            Dim spare As Integer = x Mod 32
            Dim spare0 As Integer = spare Mod 16
            Dim specialCurlingShot1 As Integer = spare0 Mod 8
            specialCurlingShot1 = specialCurlingShot1 Mod 4
            specialCurlingShot1 = specialCurlingShot1 \ 2
            If value And specialCurlingShot1 < 1 Then
                playerData(151) += CByte(2)
            ElseIf value = False And specialCurlingShot1 > 0 Then
                playerData(151) -= CByte(2)
            End If
        End Set
    End Property


#End Region

#Region "Hair and Face"
    ''' <summary>
    ''' INPUT/OUTPUT The Hair Slot of the player. Hair Slot range: 0 to 511.
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Property HairSlot As Integer '512 styles 0-511
        Get
            ' Bytes 160-161 (0xA0) as an unsigned 16-bit value. The slot is the low 11 bits (Mod
            ' 2048), and the upper five bits are other data. Example: raw 0x1805 gives slot 5.
            Dim totHairID As Integer = BitConverter.ToUInt16(playerData, &HA0)
            Dim totHairPlayerID As Integer = BitConverter.ToUInt16(playerData, &HA0) Mod 4096
            Dim totHair2048 As Integer = BitConverter.ToUInt16(playerData, &HA0) Mod 2048
            Return totHair2048
        End Get
        Set(ByVal value As Integer)
            Dim totHairID As Integer = BitConverter.ToUInt16(playerData, &HA0)
            Dim totHairPlayerID As Integer = BitConverter.ToUInt16(playerData, &HA0) Mod 4096
            Dim totHair2048 As Integer = BitConverter.ToUInt16(playerData, &HA0) Mod 2048
            ' Keeps the upper five bits and swaps the low 11, so value must stay within 0..2047 or
            ' it carries into them. Raw 0x1805 set to 300 becomes 0x1800 + 300 = 0x192C.
            Buffer.BlockCopy(BitConverter.GetBytes(totHairID - totHair2048 + value), 0, playerData, &HA0, 2)
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Hair Activation Status of the player. DID NOT work as expected (in game) and guesstiming the right value is extremely difficult.
    ''' </summary>
    ''' <returns>Boolean</returns>
    Public Property HasLinkedHair As Boolean
        Get
            ' Derived from byte 159 (Activation) and byte 211 (ActivationDefault). Each mode range
            ' appears twice, once plain and once 0x80 higher, because bit 7 of byte 159 is the
            ' Tape flag. Only the 0x50-based special range and the 0x60-based scan range, with
            ' byte 211 below 0x20, count as linked hair. Example: byte 159 at 0x53 with byte 211
            ' at 0 reads True.
            Dim hairActivation As Integer = playerData(159)
            Dim hairMode As Integer = playerData(211)
            'Default
            If hairActivation >= 1 And hairActivation <= 8 And _
                hairMode >= 0 And hairMode < &H20 Then 'Default Everything linked D = 1-8, 0-31
                Return False
            End If
            If hairActivation >= 1 And hairActivation <= 8 And _
                hairMode >= &H60 And hairMode < &H80 Then 'Default Everything linked D = 1-8  96-127
                Return False
            End If
            If hairActivation >= &H81 And hairActivation <= &H90 And _
                hairMode >= 0 And hairMode < &H20 Then 'Default Everything linked D
                Return False
            End If
            If hairActivation >= &H81 And hairActivation <= &H90 And _
                hairMode >= &H60 And hairMode < &H80 Then 'Default Everything linked D 129-144
                Return False
            End If
            'Special Face - Hair On - Hair Off
            If hairActivation >= &H11 And hairActivation <= &H18 And _
                hairMode >= 0 And hairMode < &H20 Then 'Special Face - Hair On - Hair Off 17-24
                Return False
            End If
            If hairActivation >= &H91 And hairActivation <= &H98 And _
                hairMode >= 0 And hairMode < &H20 Then 'Special Face - Hair On - Hair Off
                Return False
            End If
            If hairActivation >= &H51 And hairActivation <= &H58 And _
                hairMode >= 0 And hairMode < &H20 Then 'Special Face - Hair On - Hair Off 81-88
                Return True
            End If
            If hairActivation >= &HD1 And hairActivation <= &HD8 And _
                hairMode >= 0 And hairMode < &H20 Then 'Special Face - Hair On - Hair Off Special Face - Default Hair
                Return True
            End If
            'Build 128
            If hairMode = &H80 Then 'Build 80
                Return False
            End If
            'Scan 32
            If hairActivation >= &H21 And hairActivation <= &H28 And _
                hairMode >= 0 And hairMode < &H20 Then 'Scan 32  33-40
                Return False
            End If
            If hairActivation >= &HA1 And hairActivation <= &HA8 And _
                hairMode >= 0 And hairMode < &H20 Then 'Scan 32
                Return False
            End If
            If hairActivation >= &H61 And hairActivation <= &H68 And _
                hairMode >= 0 And hairMode < &H20 Then 'Scan 32  97-104
                Return True
            End If
            If hairActivation >= &HE1 And hairActivation <= &HE8 And _
                hairMode >= 0 And hairMode < &H20 Then 'Scan 32
                Return True
            End If
            Return False
        End Get
        Set(value As Boolean)
            ' Does not touch the record: the value is only kept in HasLinkedHair2 for the FaceMode
            ' setter. Reading HasLinkedHair right after setting it still reports the stored bytes.
            ' Set it, and HasLinkedFace, before FaceMode.
            HasLinkedHair2 = value
        End Set
    End Property
    ''' <summary>
    ''' Staging value read only by the FaceMode setter; it starts False, so FaceMode treats the face
    ''' as unlinked until HasLinkedFace is set.
    ''' </summary>
    Public HasLinkedHair2 As Boolean

    ''' <summary>
    ''' INPUT/OUTPUT The Face Slot of the player. Face Slot range: 256 to 511.
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Property FaceSlot As Integer '512 styles 256-511
        Get
            ' Same 11-bit slot layout as HairSlot, at bytes 162-163 (0xA2).
            Dim totHairID As Integer = BitConverter.ToUInt16(playerData, &HA2)
            Dim totHairPlayerID As Integer = BitConverter.ToUInt16(playerData, &HA2) Mod 4096
            Dim totHair2048 As Integer = BitConverter.ToUInt16(playerData, &HA2) Mod 2048
            Return totHair2048
        End Get
        Set(ByVal value As Integer)
            Dim totHairID As Integer = BitConverter.ToUInt16(playerData, &HA2)
            Dim totHairPlayerID As Integer = BitConverter.ToUInt16(playerData, &HA2) Mod 4096
            Dim totHair2048 As Integer = BitConverter.ToUInt16(playerData, &HA2) Mod 2048
            ' Same replacement as HairSlot, keeping the upper five bits; value must stay within
            ' 0..2047.
            Buffer.BlockCopy(BitConverter.GetBytes(totHairID - totHair2048 + value), 0, playerData, &HA2, 2)
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Face Activation Status of the player. DID NOT work as expected (in game) and guesstiming the right value is extremely difficult.
    ''' </summary>
    ''' <returns>Boolean</returns>
    Public Property HasLinkedFace As Boolean
        Get
            ' Same table as HasLinkedHair, but here every special-face range counts as linked
            ' face, with or without the Tape bit: 0x11-0x18, 0x51-0x58, 0x91-0x98 and 0xD1-0xD8.
            ' No scan range counts as linked face.
            Dim hairActivation As Integer = playerData(159)
            Dim hairMode As Integer = playerData(211)
            'Default
            If hairActivation >= 1 And hairActivation <= 8 And _
                hairMode >= 0 And hairMode < &H20 Then 'Default Everything linked D = 1-8, 0-31
                Return False
            End If
            If hairActivation >= 1 And hairActivation <= 8 And _
                hairMode >= &H60 And hairMode < &H80 Then 'Default Everything linked D = 1-8  96-127
                Return False
            End If
            If hairActivation >= &H81 And hairActivation <= &H90 And _
                hairMode >= 0 And hairMode < &H20 Then 'Default Everything linked D
                Return False
            End If
            If hairActivation >= &H81 And hairActivation <= &H90 And _
                hairMode >= &H60 And hairMode < &H80 Then 'Default Everything linked D 129-144
                Return False
            End If
            'Special Face - Hair On - Hair Off
            If hairActivation >= &H11 And hairActivation <= &H18 And _
                hairMode >= 0 And hairMode < &H20 Then 'Special Face - Hair On - Hair Off 17-24
                Return True
            End If
            If hairActivation >= &H91 And hairActivation <= &H98 And _
                hairMode >= 0 And hairMode < &H20 Then 'Special Face - Hair On - Hair Off
                Return True
            End If
            If hairActivation >= &H51 And hairActivation <= &H58 And _
                hairMode >= 0 And hairMode < &H20 Then 'Special Face - Hair On - Hair Off 81-88
                Return True
            End If
            If hairActivation >= &HD1 And hairActivation <= &HD8 And _
                hairMode >= 0 And hairMode < &H20 Then 'Special Face - Hair On - Hair Off Special Face - Default Hair
                Return True
            End If
            'Build 128
            If hairMode = &H80 Then 'Build 80
                Return False
            End If
            'Scan 32
            If hairActivation >= &H21 And hairActivation <= &H28 And _
                hairMode >= 0 And hairMode < &H20 Then 'Scan 32  33-40
                Return False
            End If
            If hairActivation >= &HA1 And hairActivation <= &HA8 And _
                hairMode >= 0 And hairMode < &H20 Then 'Scan 32
                Return False
            End If
            If hairActivation >= &H61 And hairActivation <= &H68 And _
                hairMode >= 0 And hairMode < &H20 Then 'Scan 32  97-104
                Return False
            End If
            If hairActivation >= &HE1 And hairActivation <= &HE8 And _
                hairMode >= 0 And hairMode < &H20 Then 'Scan 32
                Return False
            End If
            Return False
        End Get
        Set(value As Boolean)
            ' Like HasLinkedHair, this only stages the value in HasLinkedFace2 for the FaceMode
            ' setter and does not write the record.
            HasLinkedFace2 = value
        End Set
    End Property
    Public HasLinkedFace2 As Boolean

    ''' <summary>
    ''' INPUT/OUTPUT The Hair or Face Activation value (1 to 8).
    ''' </summary>
    ''' <returns>String</returns>
    Public Property Activation As String
        Get
            ' Whole byte 159 as text, so it includes the mode bits and the Tape bit, not just
            ' 1..8. A special face with tape reads as "211" (0xD3).
            Return playerData(159)
        End Get
        Set(value As String)
            ' The text is converted implicitly to a Byte: non-numeric text throws
            ' InvalidCastException and numbers outside 0..255 throw OverflowException. Writing it
            ' replaces the mode and Tape bits as well.
            playerData(159) = value
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Hair or Face Activation Default value (1 to 8).
    ''' </summary>
    ''' <returns>String</returns>
    Public Property ActivationDefault As String
        Get
            ' Whole byte 211 as text. FaceMode treats values below 0x20 and 0x60..0x7F as
            ' ordinary, and exactly 0x80 as Build.
            Return playerData(211)
        End Get
        Set(value As String)
            ' Same implicit text-to-Byte conversion and exceptions as Activation.
            playerData(211) = value
        End Set
    End Property

    ''' <returns>String</returns>
    Public Property FaceMode As String
        Get
            ' Same decision table as HasLinkedHair and HasLinkedFace, mapped to a mode name. The
            ' checks run in order, and any combination not listed reads as Default, Activation 0
            ' included. A byte 211 of exactly 0x80 is Build whatever byte 159 holds, because the
            ' earlier ranges all need byte 211 below 0x20 or within 0x60..0x7F.
            Dim hairActivation As Integer = playerData(159)
            Dim hairMode As Integer = playerData(211)
            'Default
            If hairActivation >= 1 And hairActivation <= 8 And _
                hairMode >= 0 And hairMode < &H20 Then 'Default Everything linked D = 1-8, 0-31
                Return "Default"
            End If
            If hairActivation >= 1 And hairActivation <= 8 And _
                hairMode >= &H60 And hairMode < &H80 Then 'Default Everything linked D = 1-8  96-127
                Return "Default"
            End If
            If hairActivation >= &H81 And hairActivation <= &H90 And _
                hairMode >= 0 And hairMode < &H20 Then 'Default Everything linked D
                Return "Default"
            End If
            If hairActivation >= &H81 And hairActivation <= &H90 And _
                hairMode >= &H60 And hairMode < &H80 Then 'Default Everything linked D 129-144
                Return "Default"
            End If
            'Special Face - Hair On - Hair Off
            If hairActivation >= &H11 And hairActivation <= &H18 And _
                hairMode >= 0 And hairMode < &H20 Then 'Special Face - Hair On - Hair Off 17-24
                Return "Special"
            End If
            If hairActivation >= &H91 And hairActivation <= &H98 And _
                hairMode >= 0 And hairMode < &H20 Then 'Special Face - Hair On - Hair Off
                Return "Special"
            End If
            If hairActivation >= &H51 And hairActivation <= &H58 And _
                hairMode >= 0 And hairMode < &H20 Then 'Special Face - Hair On - Hair Off 81-88
                Return "Special"
            End If
            If hairActivation >= &HD1 And hairActivation <= &HD8 And _
                hairMode >= 0 And hairMode < &H20 Then 'Special Face - Hair On - Hair Off Special Face - Default Hair
                Return "Special"
            End If
            'Build 128
            If hairMode = &H80 Then 'Build 80
                Return "Build"
            End If
            'Scan 32
            If hairActivation >= &H21 And hairActivation <= &H28 And _
                hairMode >= 0 And hairMode < &H20 Then 'Scan 32  33-40
                Return "Scan"
            End If
            If hairActivation >= &HA1 And hairActivation <= &HA8 And _
                hairMode >= 0 And hairMode < &H20 Then 'Scan 32
                Return "Scan"
            End If
            If hairActivation >= &H61 And hairActivation <= &H68 And _
                hairMode >= 0 And hairMode < &H20 Then 'Scan 32  97-104
                Return "Scan"
            End If
            If hairActivation >= &HE1 And hairActivation <= &HE8 And _
                hairMode >= 0 And hairMode < &H20 Then 'Scan 32
                Return "Scan"
            End If
            Return "Default"
        End Get
        Set(ByVal value As String)
            Dim hairActivation As Integer = playerData(159)
            Dim hairMode As Integer = playerData(211)
            ' Special adds 0x50 when face and hair are both staged as linked, and 0x10 when only
            ' the face is. With HasLinkedFace2 False nothing changes, and values already in a
            ' special range are left as they are. Byte 211 is cleared to 0. Example: Activation 3
            ' with both staged becomes 0x53. Strings other than Special, Build and Scan change
            ' nothing, and Default cannot be set here.
            If value = "Special" Then
                '1-8, 0-31
                If hairActivation >= 1 And hairActivation <= 8 And _
                    hairMode >= 0 And hairMode < &H20 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        playerData(159) += CByte(&H50)
                        playerData(211) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerData(159) += CByte(&H10)
                        playerData(211) = 0
                    End If
                ElseIf hairActivation >= 1 And hairActivation <= 8 And _
                    hairMode >= &H60 And hairMode < &H80 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        playerData(159) += CByte(&H50)
                        playerData(211) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerData(159) += CByte(&H10)
                        playerData(211) = 0
                    End If
                ElseIf hairActivation >= &H81 And hairActivation <= &H90 And _
                    hairMode >= 0 And hairMode < &H20 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        playerData(159) += CByte(&H50)
                        playerData(211) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerData(159) += CByte(&H10)
                        playerData(211) = 0
                    End If
                ElseIf hairActivation >= &H81 And hairActivation <= &H90 And _
                    hairMode >= &H60 And hairMode < &H80 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        playerData(159) += CByte(&H50)
                        playerData(211) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerData(159) += CByte(&H10)
                        playerData(211) = 0
                    End If
                ElseIf hairMode = &H80 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        playerData(159) += CByte(&H50)
                        playerData(211) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerData(159) += CByte(&H10)
                        playerData(211) = 0
                    End If
                ElseIf hairActivation >= &H21 And hairActivation <= &H28 And _
                    hairMode >= 0 And hairMode < &H20 Then
                    ' Scan values first drop their own offset: 0x23 becomes 0x23 + 0x50 - 0x20 =
                    ' 0x53, or 0x13 with only the face linked.
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        playerData(159) = CByte(playerData(159) + &H50 - &H20)
                        playerData(211) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerData(159) = CByte(playerData(159) + &H10 - &H20)
                        playerData(211) = 0
                    End If
                ElseIf hairActivation >= &HA1 And hairActivation <= &HA8 And _
                    hairMode >= 0 And hairMode < &H20 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        playerData(159) = CByte(playerData(159) + &H50 - &HA0)
                        playerData(211) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerData(159) = CByte(playerData(159) + &H10 - &HA0)
                        playerData(211) = 0
                    End If
                ElseIf hairActivation >= &H61 And hairActivation <= &H68 And _
                    hairMode >= 0 And hairMode < &H20 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        playerData(159) = CByte(playerData(159) + &H50 - &H60)
                        playerData(211) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerData(159) = CByte(playerData(159) + &H10 - &H60)
                        playerData(211) = 0
                    End If
                ElseIf hairActivation >= &HE1 And hairActivation <= &HE8 And _
                    hairMode >= 0 And hairMode < &H20 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = True Then
                        playerData(159) = CByte(playerData(159) + &H50 - &HE0)
                        playerData(211) = 0
                    ElseIf HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerData(159) = CByte(playerData(159) + &H10 - &HE0)
                        playerData(211) = 0
                    End If
                End If
            ElseIf value = "Build" Then
                ' Build sets byte 211 to 0x80. For the plain Default values only byte 211 changes.
                ' From Special and Scan the mode offset is also subtracted, leaving the activation
                ' number: 0x53 becomes 3.
                If hairActivation >= 1 And hairActivation <= 8 And _
                    hairMode >= 0 And hairMode < &H20 Then
                    playerData(211) = &H80
                ElseIf hairActivation >= 1 And hairActivation <= 8 And _
                    hairMode >= &H60 And hairMode < &H80 Then
                    playerData(211) = &H80
                ElseIf hairActivation >= &H81 And hairActivation <= &H90 And _
                    hairMode >= 0 And hairMode < &H20 Then
                    playerData(211) = &H80
                ElseIf hairActivation >= &H81 And hairActivation <= &H90 And _
                    hairMode >= &H60 And hairMode < &H80 Then
                    playerData(211) = &H80
                ElseIf hairActivation >= &H11 And hairActivation <= &H18 And _
                    hairMode >= 0 And hairMode < &H20 Then
                    playerData(159) -= CByte(&H10)
                    playerData(211) = &H80
                ElseIf hairActivation >= &H91 And hairActivation <= &H98 And _
                    hairMode >= 0 And hairMode < &H20 Then
                    playerData(159) -= CByte(&H90)
                    playerData(211) = &H80
                ElseIf hairActivation >= &H51 And hairActivation <= &H58 And _
                    hairMode >= 0 And hairMode < &H20 Then
                    playerData(159) -= CByte(&H50)
                    playerData(211) = &H80
                ElseIf hairActivation >= &HD1 And hairActivation <= &HD8 And _
                    hairMode >= 0 And hairMode < &H20 Then
                    playerData(159) -= CByte(&HD0)
                    playerData(211) = &H80
                ElseIf hairActivation >= &H21 And hairActivation <= &H28 And _
                    hairMode >= 0 And hairMode < &H20 Then
                    playerData(159) -= CByte(&H20)
                    playerData(211) = &H80
                ElseIf hairActivation >= &HA1 And hairActivation <= &HA8 And _
                    hairMode >= 0 And hairMode < &H20 Then
                    playerData(159) -= CByte(&HA0)
                    playerData(211) = &H80
                ElseIf hairActivation >= &H61 And hairActivation <= &H68 And _
                    hairMode >= 0 And hairMode < &H20 Then
                    playerData(159) -= CByte(&H60)
                    playerData(211) = &H80
                ElseIf hairActivation >= &HE1 And hairActivation <= &HE8 And _
                    hairMode >= 0 And hairMode < &H20 Then
                    playerData(159) -= CByte(&HE0)
                    playerData(211) = &H80
                End If
            ElseIf value = "Scan" Then 'Scan example 0 = 128 HAIR
                ' Scan adds 0x20 when only the face is staged as linked and 0x60 otherwise, so
                ' with nothing staged it also takes 0x60. Byte 211 is cleared. Example: 3 with
                ' only the face linked becomes 0x23. This first branch accepts any byte 211 below
                ' 0x80.
                If hairActivation >= 1 And hairActivation <= 8 And _
                    hairMode >= 0 And hairMode < &H80 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerData(159) += CByte(&H20)
                        playerData(211) = 0
                    Else
                        playerData(159) += CByte(&H60)
                        playerData(211) = 0
                    End If
                ElseIf hairMode = &H80 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerData(159) += CByte(&H20)
                        playerData(211) = 0
                    Else
                        playerData(159) += CByte(&H60)
                        playerData(211) = 0
                    End If
                ElseIf hairActivation >= &H11 And hairActivation <= &H18 And _
                    hairMode >= 0 And hairMode < &H20 Then
                    ' From Special the 0x10 offset is removed first: 0x13 becomes 0x13 + 0x20 -
                    ' 0x10 = 0x23, or 0x63.
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerData(159) = CByte(playerData(159) + &H20 - &H10)
                        playerData(211) = 0
                    Else
                        playerData(159) = CByte(playerData(159) + &H60 - &H10)
                        playerData(211) = 0
                    End If
                ElseIf hairActivation >= &H91 And hairActivation <= &H98 And _
                    hairMode >= 0 And hairMode < &H20 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerData(159) = CByte(playerData(159) + &H20 - &H90)
                        playerData(211) = 0
                    Else
                        playerData(159) = CByte(playerData(159) + &H60 - &H90)
                        playerData(211) = 0
                    End If
                ElseIf hairActivation >= &H51 And hairActivation <= &H58 And _
                    hairMode >= 0 And hairMode < &H20 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerData(159) = CByte(playerData(159) + &H20 - &H50)
                        playerData(211) = 0
                    Else
                        playerData(159) = CByte(playerData(159) + &H60 - &H50)
                        playerData(211) = 0
                    End If
                ElseIf hairActivation >= &HD1 And hairActivation <= &HD8 And _
                    hairMode >= 0 And hairMode < &H20 Then
                    If HasLinkedFace2 = True And HasLinkedHair2 = False Then
                        playerData(159) = CByte(playerData(159) + &H20 - &HD0)
                        playerData(211) = 0
                    Else
                        playerData(159) = CByte(playerData(159) + &H60 - &HD0)
                        playerData(211) = 0
                    End If
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Skin color of the player.
    ''' </summary>
    ''' <returns>Integer ("1 to 4")</returns>
    Public Property SkinColor As Integer
        Get
            ' Bits 5-7 of byte 208 plus one, so 1..8; the setter keeps bits 0-4.
            Dim x As Integer = playerData(208) \ 32
            Return x + 1
        End Get
        Set(ByVal value As Integer)
            Dim x As Integer = playerData(208) \ 32
            playerData(208) = CByte(playerData(208) - x * 32 + (value - 1) * 32)
        End Set
    End Property

    Public Property SkinTexture As Integer
        Get
            ' Same three-bit layout in byte 197, 1..8.
            Dim x As Integer = playerData(197) \ 32
            Return x + 1
        End Get
        Set(ByVal value As Integer)
            Dim x As Integer = playerData(197) \ 32
            playerData(197) = CByte(playerData(197) - x * 32 + (value - 1) * 32)
        End Set
    End Property

#End Region

#Region "Boots"
    ''' <summary>
    ''' INPUT/OUTPUT The Boot Color of the player.
    ''' </summary>
    ''' <returns>String ("0 2A 45 4F 49 4F 4C 4C")</returns>
    Public Property Offset115 As String 'Byte Offset 115
        Get
            ' 2A 45 49 4A 4C
            Return playerData(115)
        End Get
        Set(ByVal value As String)
            ' Byte 115 is the ActiveCallname byte, so writing it here replaces that flag too. The
            ' text is converted implicitly to a Byte.
            playerData(115) = value
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Boot Pattern of the player.
    ''' </summary>
    ''' <returns>Integer ("0->7, 9-15")</returns>
    Public Property Boot As Integer
        Get
            ' The boot number is split. Bits 5-7 of byte 200 give 0..7, and a nonzero low nibble
            ' of byte 201 adds 8. Example: byte 200 at 0x65 with low nibble 1 gives (0x65 + 256) \
            ' 32 = 11.
            Dim bootLowBits As Integer = playerData(200) \ 32
            Dim Spare As Integer = playerData(201) Mod 128
            Dim spare0 As Integer = Spare Mod 64
            Dim spare00 As Integer = spare0 Mod 32
            Dim spare000 As Integer = spare00 Mod 16
            If spare000 = 0 Then
                Return bootLowBits
            End If
            Return (playerData(200) + 256) \ 32
        End Get
        Set(ByVal value As Integer)
            Dim bootLowBits As Integer = playerData(200) \ 32
            Dim Spare As Integer = playerData(201) Mod 128
            Dim spare0 As Integer = Spare Mod 64
            Dim spare00 As Integer = spare0 Mod 32
            Dim spare000 As Integer = spare00 Mod 16
            ' Rewrites bits 5-7 of byte 200 with value Mod 8 and sets the low nibble of byte 201
            ' to value \ 8, which is 0 or 1. Only a stored low nibble of 0 or 1 is handled; any
            ' other leaves both bytes unchanged. Values must stay within 0..15.
            If spare000 = 0 And value <= 7 Then
                playerData(200) = CByte(playerData(200) - bootLowBits * &H20 + value * &H20)
                playerData(201) = CByte(playerData(201) - spare000 + value \ &H8)
            ElseIf spare000 = 1 And value > 7 Then
                playerData(200) = CByte(playerData(200) - (bootLowBits * &H20 + &H100) + value * &H20)
                playerData(201) = CByte(playerData(201) - spare000 + value \ &H8)
            ElseIf spare000 = 1 And value <= 7 Then
                playerData(200) = CByte(playerData(200) - bootLowBits * &H20 + value * &H20)
                playerData(201) = CByte(playerData(201) - spare000 + value \ &H8)
            ElseIf spare000 = 0 And value > 7 Then
                playerData(200) = CByte(playerData(200) - (bootLowBits * &H20 + &H100) + value * &H20)
                playerData(201) = CByte(playerData(201) - spare000 + value \ &H8)
            End If
        End Set
    End Property

    Public Property Boot2 As Integer
        Get
            Dim Spare As Integer = playerData(201) Mod 128
            Dim spare0 As Integer = Spare Mod 64
            Dim spare00 As Integer = spare0 Mod 32
            Dim spare000 As Integer = spare00 Mod 16
            ' Returns byte 201 whole, including the low nibble Boot uses to pick 8..15.
            Return playerData(201)
        End Get
        Set(ByVal value As Integer)
            playerData(201) = CByte(value)
        End Set
    End Property
#End Region

#Region "Accessories"
    ''' <summary>
    ''' INPUT/OUTPUT If Tape shin guards.
    ''' </summary>
    ''' <returns>Boolean</returns>
    Public Property Tape As Boolean 'Byte Offset 159
        Get
            ' Bit 7 of byte 159, the same byte FaceMode reads as Activation. That is why each
            ' face-mode range there appears again 0x80 higher. The setter toggles 0x80 only on a
            ' change.
            Dim tape2 As Integer = playerData(159) \ 128
            If tape2 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim tape2 As Integer = playerData(159) \ 128
            If value And tape2 < 1 Then
                playerData(159) += CByte(&H80)
            ElseIf value = False And tape2 > 0 Then
                playerData(159) -= CByte(&H80)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT If Gloves are worn.
    ''' </summary>
    ''' <returns>Boolean</returns>
    Public Property Gloves As Boolean 'Byte Offset 164 
        Get
            ' Bit 7 of byte 164; toggled by 0x80 only on a change.
            Dim gloves2 As Integer = playerData(164) \ 128
            If gloves2 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim gloves2 As Integer = playerData(164) \ 128
            If value And gloves2 < 1 Then
                playerData(164) += CByte(&H80)
            ElseIf value = False And gloves2 > 0 Then
                playerData(164) -= CByte(&H80)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT If Bracelet is worn on the right wrist.
    ''' </summary>
    ''' <returns>Boolean</returns>
    Public Property FriendshipBraceletRight As Boolean
        Get
            ' Bit 7 of byte 193; its colour is in byte 187.
            Dim friendshipBraceletR As Integer = playerData(193) \ 128
            If friendshipBraceletR > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim friendshipBraceletR As Integer = playerData(193) \ 128
            If value And friendshipBraceletR < 1 Then
                playerData(193) += CByte(&H80)
            ElseIf value = False And friendshipBraceletR > 0 Then
                playerData(193) -= CByte(&H80)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The color of the bracelet on the right  wrist.
    ''' </summary>
    ''' <returns>Integer ("1 to 8")</returns>
    Public Property FriendshipBraceletRightColour As Integer
        Get
            ' Bits 5-7 of byte 187 plus one, so 1..8. The setter keeps bits 0-4 and needs 1..8 to
            ' stay inside the byte.
            Dim x As Integer = playerData(187) \ &H20
            Return x + 1
        End Get
        Set(ByVal value As Integer)
            Dim x As Integer = playerData(187) \ &H20
            playerData(187) = CByte(playerData(187) - x * &H20 + (value - 1) * &H20)
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT If Bracelet is worn on the left wrist.
    ''' </summary>
    ''' <returns>Boolean</returns>
    Public Property FriendshipBraceletLeft As Boolean 'Byte Offset 195
        Get
            ' Bit 7 of byte 195; its colour is in byte 196.
            Dim friendshipBraceletL As Integer = playerData(195) \ &H80
            If friendshipBraceletL > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim friendshipBraceletL As Integer = playerData(195) \ &H80
            If value And friendshipBraceletL < 1 Then
                playerData(195) += CByte(&H80)
            ElseIf value = False And friendshipBraceletL > 0 Then
                playerData(195) -= CByte(&H80)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The color of the bracelet on the left  wrist.
    ''' </summary>
    ''' <returns>Integer ("1 to 8")</returns>
    Public Property FriendshipBraceletLeftColour As Integer
        Get
            ' Bits 5-7 of byte 196 plus one, 1..8; same rules as the right-wrist colour.
            Dim x As Integer = playerData(196) \ &H20
            Return x + 1
        End Get
        Set(ByVal value As Integer)
            Dim x As Integer = playerData(196) \ &H20
            playerData(196) = CByte(playerData(196) - x * &H20 + (value - 1) * &H20)
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT If Wristband is worn on the right wrist.
    ''' </summary>
    ''' <returns>Boolean</returns>
    Public Property WristbandRight As Boolean
        Get
            ' Bit 7 of byte 189; its colour is in byte 169.
            Dim wristbandR As Integer = playerData(189) \ &H80
            If wristbandR > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim wristbandR As Integer = playerData(189) \ 128
            If value And wristbandR < 1 Then
                playerData(189) += CByte(&H80)
            ElseIf value = False And wristbandR > 0 Then
                playerData(189) -= CByte(&H80)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The color of the wristband on the right  wrist.
    ''' </summary>
    ''' <returns>Integer ("1 to 8")</returns>
    Public Property WristbandRightColour As Integer
        Get
            ' Bits 5-7 of byte 169 plus one, 1..8; same rules as the bracelet colours.
            Dim x As Integer = playerData(169) \ 32
            Return x + 1
        End Get
        Set(ByVal value As Integer)
            Dim x As Integer = playerData(169) \ 32
            playerData(169) = CByte(playerData(169) - x * 32 + (value - 1) * 32)
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT If Wristband is worn on the left wrist.
    ''' </summary>
    ''' <returns>Boolean</returns>
    Public Property WristbandLeft As Boolean 'Byte Offset 191
        Get
            ' Bit 7 of byte 191; its colour is in byte 186.
            Dim wristbandL As Integer = playerData(191) \ &H80
            If wristbandL > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim wristbandL As Integer = playerData(191) \ &H80
            If value And wristbandL < 1 Then
                playerData(191) += CByte(&H80)
            ElseIf value = False And wristbandL > 0 Then
                playerData(191) -= CByte(&H80)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The color of the wristband on the left wrist.
    ''' </summary>
    ''' <returns>Integer ("1 to 8")</returns>
    Public Property WristbandLeftColour As Integer
        Get
            ' Bits 5-7 of byte 186 plus one, 1..8; same rules as the bracelet colours.
            Dim x As Integer = playerData(186) \ &H20
            Return x + 1
        End Get
        Set(ByVal value As Integer)
            Dim x As Integer = playerData(186) \ &H20
            playerData(186) = CByte(playerData(186) - x * &H20 + (value - 1) * &H20)
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT If Undershort are worn (over the uniform shorts).
    ''' </summary>
    ''' <returns>Boolean</returns>
    Public Property Undershorts As Boolean
        Get
            Dim x As Integer = 0
            ' Bit 0 of byte 168; bits 1-2 of the same byte are UniformSleeves.
            x = playerData(168) Mod 2
            If x > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim x As Integer = 0
            x = playerData(168) Mod 2
            If value And x < 1 Then
                playerData(168) += CByte(&H1)
            ElseIf value = False And x > 0 Then
                playerData(168) -= CByte(&H1)
            End If
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The color of the undershort on the left  wrist.
    ''' </summary>
    ''' <returns>Integer ("1 to 8")</returns>
    Public Property UndershortsColour As Integer
        Get
            ' Bits 5-7 of byte 165 plus one, 1..8; same rules as the bracelet colours.
            Dim x As Integer = playerData(165) \ &H20
            Return x + 1
        End Get
        Set(ByVal value As Integer)
            Dim x As Integer = playerData(165) \ &H20
            playerData(165) = CByte(playerData(165) - x * &H20 + (value - 1) * &H20)
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Uniform skin (the socks pattern of the player.
    ''' </summary>
    ''' <returns>Integer ("0->7")</returns>
    Public Property UniformSocks As Integer
        Get
            Dim apparelBits As Integer = 0
            ' Only bit 5 of byte 209 is read ((b Mod 64) \ 32), so the result is 0 or 1. The
            ' setter expects the same range, since a value of 2 or more adds into bit 6 and up.
            apparelBits = playerData(209) Mod 64
            Dim sparesocks As Integer = apparelBits \ 32
            Return sparesocks
        End Get
        Set(ByVal value As Integer)
            Dim apparelBits As Integer = 0
            apparelBits = playerData(209) Mod 64
            Dim sparesocks As Integer = apparelBits \ 32
            playerData(209) = CByte(playerData(209) - sparesocks * 32 + value * 32)
        End Set
    End Property

    ''' <summary>
    ''' INPUT/OUTPUT The Uniform sleeves (short or long sleeves) of the player.
    ''' </summary>
    ''' <returns>Integer (1 or 2)</returns>
    Public Property UniformSleeves As Integer 'Byte Offset 168
        Get
            ' Bits 1-2 of byte 168 ((b Mod 8) \ 2) with no offset, so 0..3; bit 0 is Undershorts.
            Dim sparecontrol As Integer = 0
            sparecontrol = playerData(168) Mod 128
            Dim sparecontrol000 As Integer = 0
            sparecontrol000 = sparecontrol Mod 32
            Dim sparecontrol0000 As Integer = 0
            sparecontrol0000 = sparecontrol Mod 8
            Dim sparecontrol00000 As Integer = 0
            sparecontrol00000 = sparecontrol0000 \ 2
            Return sparecontrol00000
        End Get
        Set(ByVal value As Integer)
            Dim sparecontrol As Integer = 0
            sparecontrol = playerData(168) Mod 128
            Dim sparecontrol000 As Integer = 0
            sparecontrol000 = sparecontrol Mod 32
            Dim sparecontrol0000 As Integer = 0
            sparecontrol0000 = sparecontrol Mod 8
            Dim sparecontrol00000 As Integer = 0
            sparecontrol00000 = sparecontrol0000 \ 2
            ' Replaces only bits 1-2; values must stay within 0..3.
            playerData(168) = CByte(playerData(168) - sparecontrol00000 * 2 + value * 2)
        End Set
    End Property
#End Region

    Public Property B152 As Integer    'Byte Offset 152
        Get
            ' Whole byte 152, which holds Special_Step_Over (bit 0) and Chip_Ball (bit 1), so the
            ' setter overwrites both. The Integer is narrowed implicitly, and values outside
            ' 0..255 throw OverflowException.
            Return playerData(152)
        End Get
        Set(ByVal value As Integer)
            playerData(152) = value
        End Set
    End Property

End Class

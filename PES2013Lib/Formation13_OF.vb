Imports system.text
''' <summary>
''' Wraps one team's block of formation data held in formationData. Every member reads or writes
''' fixed byte offsets into that array, so the array must already hold a whole block. The highest
''' byte touched is 0x962 (Compactness_PT4), so the block needs at least 0x963 = 2403 bytes.
''' </summary>
Public Class Formation13_OF
    ''' <summary>
    ''' Bytes 0 and 1 are shared by three properties. IDTeam reads both as one 16-bit value, TeamID
    ''' is byte 0 alone and IDActiv is byte 1 alone, so writing through any one of them changes what
    ''' the other two return.
    ''' </summary>
    Dim Offset_Team_ID As Integer = &H0
    ''' <summary>
    ''' Nothing in the class reads this field; byte 1 is reached as Offset_Team_ID + 1 by IDActiv
    ''' and as the high half of IDTeam.
    ''' </summary>
    Dim Offset_IDActiv As Integer
    ''' <summary>
    ''' Team names sit in slots 0x48 = 72 bytes apart, starting here. For example, Arabic is slot
    ''' 19: 0x2 + 19 * 0x48 = 0x55A.
    ''' </summary>
    Dim TeamName_English_Offset As Integer = &H2
    ''' <summary>
    ''' Each name property reads and clears only the first 0x1D = 29 bytes of its 72-byte slot. The
    ''' remaining 43 bytes of each slot are left untouched.
    ''' </summary>
    Dim TeamNames_Lenght As Integer = &H1D
    ''' <summary>
    ''' Each following language is 0x48 past the one before. Keep that spacing if an offset is
    ''' changed, or the name windows will overlap.
    ''' </summary>
    Dim TeamName_French_Offset As Integer = &H4A
    ''' <summary>
    ''' German is slot 2: 0x2 + 2 * 0x48 = 0x92, so its 29-byte window runs 0x92 to 0xAE and the
    ''' unread tail runs on to 0xD9, one byte before Italian.
    ''' </summary>
    Dim TeamName_German_Offset As Integer = &H92
    ''' <summary>
    ''' Italian is slot 3: 0x2 + 3 * 0x48 = 0xDA, so its window ends at 0xDA + 0x1C = 0xF6.
    ''' </summary>
    Dim TeamName_Italian_Offset As Integer = &HDA
    ''' <summary>
    ''' Spanish is slot 4: 0x2 + 4 * 0x48 = 0x2 + 0x120 = 0x122, with its window ending at 0x13E.
    ''' </summary>
    Dim TeamName_Spanish_Offset As Integer = &H122
    ''' <summary>
    ''' Japanese is slot 5 at 0x16A. Most Japanese characters take 3 bytes in UTF-8, so at most nine
    ''' fit in the 29-byte window (27 bytes), because a tenth would need 30.
    ''' </summary>
    Dim TeamName_Japanese_Offset As Integer = &H16A
    ''' <summary>
    ''' Korean is slot 6 at 0x1B2. Hangul syllables also take 3 bytes each, so the same
    ''' nine-character ceiling applies here.
    ''' </summary>
    Dim TeamName_Korean_Offset As Integer = &H1B2
    ''' <summary>
    ''' Chinese is slot 7 at 0x1FA, with its window running to 0x216.
    ''' </summary>
    Dim TeamName_Chinese_Offset As Integer = &H1FA
    ''' <summary>
    ''' USA is slot 8: 0x2 + 8 * 0x48 = 0x2 + 0x240 = 0x242.
    ''' </summary>
    Dim TeamName_USA_Offset As Integer = &H242
    ''' <summary>
    ''' Polish is slot 9 at 0x28A. Letters with diacritics take 2 bytes each, so a Polish name fits
    ''' in fewer than 29 characters.
    ''' </summary>
    Dim TeamName_Polish_Offset As Integer = &H28A
    ''' <summary>
    ''' Portugues is slot 10: 0x2 + 10 * 0x48 = 0x2 + 0x2D0 = 0x2D2.
    ''' </summary>
    Dim TeamName_Portugues_Offset As Integer = &H2D2
    ''' <summary>
    ''' Mexican is slot 11 at 0x31A, window 0x31A to 0x336.
    ''' </summary>
    Dim TeamName_Mexican_Offset As Integer = &H31A
    ''' <summary>
    ''' Russian is slot 12 at 0x362. Cyrillic letters take 2 bytes each, so at most 14 fit (28
    ''' bytes) and the 29th byte of the window stays zero.
    ''' </summary>
    Dim TeamName_Russian_Offset As Integer = &H362
    ''' <summary>
    ''' Greek is slot 13 at 0x3AA. Greek letters are 2 bytes each in UTF-8, giving the same
    ''' 14-letter ceiling as Russian.
    ''' </summary>
    Dim TeamName_Greek_Offset As Integer = &H3AA
    ''' <summary>
    ''' Swedish is slot 14 at 0x3F2, window 0x3F2 to 0x40E.
    ''' </summary>
    Dim TeamName_Swedish_Offset As Integer = &H3F2
    ''' <summary>
    ''' Dutch is slot 15 at 0x43A, window 0x43A to 0x456.
    ''' </summary>
    Dim TeamName_Dutch_Offset As Integer = &H43A
    ''' <summary>
    ''' Brasilian is slot 16 at 0x482, window 0x482 to 0x49E.
    ''' </summary>
    Dim TeamName_Brasilian_Offset As Integer = &H482
    ''' <summary>
    ''' Turkish is slot 17: 0x2 + 17 * 0x48 = 0x4CA. Its unread tail ends at 0x511, one byte before
    ''' TeamName_Unk_Offset.
    ''' </summary>
    Dim TeamName_Turkish_Offset As Integer = &H4CA
    ''' <summary>
    ''' Slot 18 of the name table; the name is kept as it stands.
    ''' </summary>
    Dim TeamName_Unk_Offset As Integer = &H512
    ''' <summary>
    ''' Slot 19 ends at 0x55A + 0x48 - 1 = 0x5A1, one byte before TeamName_Abrev_Offset. Arabic
    ''' letters take 2 bytes each, so up to 14 fit in the window.
    ''' </summary>
    Dim TeamName_Arabic_Offset As Integer = &H55A
    ''' <summary>
    ''' This lands on slot 20 of the same 72-byte spacing (0x2 + 20 * 0x48 = 0x5A2). Only 3 bytes
    ''' are used, and the 6-byte gap up to Offset_Players_Order is not otherwise read.
    ''' </summary>
    Dim TeamName_Abrev_Offset As Integer = &H5A2
    ''' <summary>
    ''' 32 single-byte entries, 0x5A8 to 0x5C7, read by Po1 to Po32. The block ends exactly where
    ''' Offset_Rosters begins.
    ''' </summary>
    Dim Offset_Players_Order As Integer = &H5A8
    ''' <summary>
    ''' 128 bytes, 0x5C8 to 0x647, copied whole by the Rosters property.
    ''' </summary>
    Dim Offset_Rosters As Integer = &H5C8
    ''' <summary>
    ''' Three consecutive single bytes at 0x649, 0x64A and 0x64B.
    ''' </summary>
    Dim Offset_Tactical_Assistance_Down As Integer = &H649
    ''' <summary>
    ''' One byte past Down. These three bytes follow the roster block, which ends at 0x647.
    ''' </summary>
    Dim Offset_Tactical_Assistance_Up As Integer = &H64A
    ''' <summary>
    ''' This is the last of the three tactical-assistance bytes, and CB_Overlap follows at 0x64C.
    ''' Byte 0x648, between the roster block and Down, is not read by any member.
    ''' </summary>
    Dim Offset_Tactical_Assistance_Left As Integer = &H64B
    ''' <summary>
    ''' Four bytes, 0x64C to 0x64F, read by CB_Overlap and Player_Join_Attack_1 to _3.
    ''' </summary>
    Dim Offset_Extra_Takers As Integer = &H64C
    ''' <summary>
    ''' Seven bytes, 0x654 to 0x65A, read by FKL through Capitaine.
    ''' </summary>
    Dim Offset_Takers As Integer = &H654
    ''' <summary>
    ''' Start of the first of four sets with identical layout. Inside a set, XY pairs are at +0x00
    ''' (20 bytes), positions at +0x14 (11 bytes), the preset byte at +0x56 and tactics at +0xB0 (7
    ''' bytes).
    ''' </summary>
    Dim Offset_Players_PositionXY_PT1 As Integer = &H660
    ''' <summary>
    ''' 0x660 + 0x14; the 20 XY bytes end exactly here.
    ''' </summary>
    Dim Offset_Players_Position_PT1 As Integer = &H674
    ''' <summary>
    ''' 0x660 + 0x56.
    ''' </summary>
    Dim Offset_Preset_Tactics_PT1 As Integer = &H6B6
    ''' <summary>
    ''' 0x660 + 0xB0. These seven bytes are stored as five times the value the properties expose.
    ''' </summary>
    Dim Offset_Tactics_PT1 As Integer = &H710
    ''' <summary>
    ''' Each later set starts 0xC4 = 196 bytes after the previous one. For example, set 3 XY is at
    ''' 0x660 + 2 * 0xC4 = 0x7E8.
    ''' </summary>
    Dim Offset_Players_PositionXY_PT2 As Integer = &H724
    ''' <summary>
    ''' 0x724 + 0x14 = 0x738. As in set 1, the 20 XY bytes of set 2 end exactly where its position
    ''' bytes begin.
    ''' </summary>
    Dim Offset_Players_Position_PT2 As Integer = &H738
    ''' <summary>
    ''' 0x724 + 0x56 = 0x77A, the single preset byte of set 2.
    ''' </summary>
    Dim Offset_Preset_Tactics_PT2 As Integer = &H77A
    ''' <summary>
    ''' 0x724 + 0xB0 = 0x7D4, so set 2 tactics run 0x7D4 to 0x7DA. Set 1 tactics end at 0x716, which
    ''' leaves 0x717 to 0x723 unread before set 2 starts.
    ''' </summary>
    Dim Offset_Tactics_PT2 As Integer = &H7D4
    ''' <summary>
    ''' Set 3 XY runs 0x7E8 to 0x7FB.
    ''' </summary>
    Dim Offset_Players_PositionXY_PT3 As Integer = &H7E8
    ''' <summary>
    ''' 0x7E8 + 0x14 = 0x7FC, with the keeper at 0x7FC and player 11 at 0x806.
    ''' </summary>
    Dim Offset_Players_Position_PT3 As Integer = &H7FC
    ''' <summary>
    ''' 0x7E8 + 0x56 = 0x83E.
    ''' </summary>
    Dim Offset_Preset_Tactics_PT3 As Integer = &H83E
    ''' <summary>
    ''' 0x7E8 + 0xB0 = 0x898, so set 3 tactics run 0x898 to 0x89E.
    ''' </summary>
    Dim Offset_Tactics_PT3 As Integer = &H898
    ''' <summary>
    ''' Set 4 ends with the tactics block at 0x95C to 0x962, which is the end of the range this
    ''' class touches.
    ''' </summary>
    Dim Offset_Players_PositionXY_PT4 As Integer = &H8AC
    ''' <summary>
    ''' The set 4 base is 0x660 + 3 * 0xC4 = 0x660 + 0x24C = 0x8AC, so positions sit at 0x8AC + 0x14
    ''' = 0x8C0.
    ''' </summary>
    Dim Offset_Players_Position_PT4 As Integer = &H8C0
    ''' <summary>
    ''' 0x8AC + 0x56 = 0x902.
    ''' </summary>
    Dim Offset_Preset_Tactics_PT4 As Integer = &H902
    ''' <summary>
    ''' 0x8AC + 0xB0 = 0x95C. Adding 0xC4 once more to this base would pass the end of the range the
    ''' class reads.
    ''' </summary>
    Dim Offset_Tactics_PT4 As Integer = &H95C
    ''' <summary>
    ''' Empty until a block is assigned. Any property read or write before then throws, because
    ''' every offset is past the end of a zero-length array.
    ''' </summary>
    Public formationData As Byte() = New Byte() {}
    ''' <summary>
    ''' Stores the caller's array reference and does not copy it. Every later property write changes
    ''' the caller's array directly, and reading the block back goes through formationData.
    ''' </summary>
    Public WriteOnly Property TeamByte() As Byte()
        Set(ByVal value As Byte())
            ' The array length is not checked. A shorter block serves the low members and fails
            ' only on the higher ones: a 0x5A8-byte array still serves the IDs and names, but Po1
            ' at 0x5A8 throws IndexOutOfRangeException. Assigning Nothing makes every later member
            ' throw NullReferenceException. A new assignment redirects every member at once, so
            ' the previous array stops being changed.
            formationData = value
        End Set
    End Property

    ''' <summary>
    ''' Writes the UTF-8 bytes of value at offset, at most size bytes, and only whole characters.
    ''' </summary>
    Private Sub WriteUtf8(ByVal value As String, ByVal offset As Integer, ByVal size As Integer)
        ' Every name setter and TeamAbrev go through here, each passing its own window size. Their
        ' clearing loops have already zeroed the window by the time this runs.
        Player13.WriteName(value, formationData, offset, size)
    End Sub


    ''' <summary>
    ''' The two ID bytes read as one little-endian 16-bit number on the little-endian hardware .NET
    ''' Framework runs on: IDTeam = TeamID + IDActiv * 256. For example, TeamID 5 with IDActiv 1
    ''' reads as 261.
    ''' </summary>
    Public Property IDTeam As Integer
        Get
            ' The result is always in the range 0 to 65535; no sign is carried.
            Return BitConverter.ToUInt16(formationData, Offset_Team_ID)
        End Get
        Set(value As Integer)
            ' Only the low two bytes of the 32-bit value are written. For example, 70000 (0x11170)
            ' stores 0x1170 and reads back as 4464, and -1 stores FF FF and reads back as 65535.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, formationData, Offset_Team_ID, 2)
        End Set
    End Property
    ''' <summary>
    ''' Same byte as the low half of IDTeam.
    ''' </summary>
    Public Property TeamID As Integer
        Get
            ' The Byte is widened to Integer, so the result is 0 to 255 and equals IDTeam Mod 256.
            ' For example, IDTeam 261 gives 5.
            Return formationData(Offset_Team_ID)
        End Get
        Set(value As Integer)
            ' The Integer is narrowed to a Byte here, so the value must be 0 to 255. The same rule
            ' holds for every single-byte setter below.
            formationData(Offset_Team_ID) = value
        End Set
    End Property
    ''' <summary>
    ''' Same byte as the high half of IDTeam.
    ''' </summary>
    Public Property IDActiv As Integer
        Get
            ' This equals IDTeam \ 256. For IDTeam 261 that is 1.
            Return formationData(Offset_Team_ID + 1)
        End Get
        Set(value As Integer)
            ' With TeamID at 5, setting IDActiv to 2 makes IDTeam read 5 + 2 * 256 = 517. When the
            ' narrowing rejects a value, byte 1 keeps its old content.
            formationData(Offset_Team_ID + 1) = value
        End Set
    End Property
    ''' <summary>
    ''' English name in the first slot. Every name property below follows this same read and write
    ''' pattern, only at its own offset.
    ''' </summary>
    Public Property TeamName As String
        Get
            ' Decodes the whole 29-byte window, then keeps the text before the first NUL. A name
            ' that fills all 29 bytes has no NUL and is returned whole. A multi-byte character cut
            ' by the window end decodes to U+FFFD. Assigning to the property name sets the Get
            ' result.
            TeamName = New System.Text.UTF8Encoding().GetString(formationData, TeamName_English_Offset, TeamNames_Lenght).Split(vbNullChar)(0)
        End Get
        Set(value As String)
            ' Clears the window first so a shorter new name leaves no tail of the old one. This
            ' must run before the write below.
            For i = TeamName_English_Offset To TeamName_English_Offset + TeamNames_Lenght - 1
                ' The loop bounds are inclusive, so i runs start to start + 28, which is 29 bytes:
                ' 0x2 to 0x1E for English. The zeros left after a short name are what the getter
                ' splits on.
                formationData(i) = &H0
            Next
            ' Writes the encoded bytes, stopping at the 29-byte window. value.Length counts
            ' characters, not bytes; for example, six Cyrillic letters take 12 bytes. A character
            ' that would not fit whole is left out. A Nothing value fails at GetBytes.
            WriteUtf8(value, TeamName_English_Offset, TeamNames_Lenght)
        End Set
    End Property
    ''' <summary>
    ''' Same pattern as TeamName, at slot 1. The language properties that follow differ only in
    ''' their offset.
    ''' </summary>
    Public Property TeamName_French As String
        Get
            ' The French window is 0x4A to 0x66. A window that is all zero reads back as an empty
            ' string, because the first piece of the split is empty.
            TeamName_French = New System.Text.UTF8Encoding().GetString(formationData, TeamName_French_Offset, TeamNames_Lenght).Split(vbNullChar)(0)
        End Get
        Set(value As String)
            ' Clears 0x4A to 0x66 before the write, so a name shorter than the old one reads back
            ' without the old tail.
            For i = TeamName_French_Offset To TeamName_French_Offset + TeamNames_Lenght - 1
                formationData(i) = &H0
            Next
            ' For example, "Équipe" takes 7 bytes because É needs two. The other 22 bytes of the
            ' window stay zero from the loop above.
            WriteUtf8(value, TeamName_French_Offset, TeamNames_Lenght)
        End Set
    End Property
    ''' <summary>
    ''' Slot 2, window 0x92 to 0xAE.
    ''' </summary>
    Public Property TeamName_German As String
        Get
            ' A NUL anywhere in the window ends the name even when text follows it. Bytes "AB", 0,
            ' "CD" read back as "AB".
            TeamName_German = New System.Text.UTF8Encoding().GetString(formationData, TeamName_German_Offset, TeamNames_Lenght).Split(vbNullChar)(0)
        End Get
        Set(value As String)
            For i = TeamName_German_Offset To TeamName_German_Offset + TeamNames_Lenght - 1
                formationData(i) = &H0
            Next
            ' An empty string writes no bytes, so after the clearing loop the slot reads back as
            ' "".
            WriteUtf8(value, TeamName_German_Offset, TeamNames_Lenght)
        End Set
    End Property
    ''' <summary>
    ''' Slot 3, window 0xDA to 0xF6.
    ''' </summary>
    Public Property TeamName_Italian As String
        Get
            ' Each read builds a new UTF8Encoding and a new string, so two reads return equal but
            ' separate strings.
            TeamName_Italian = New System.Text.UTF8Encoding().GetString(formationData, TeamName_Italian_Offset, TeamNames_Lenght).Split(vbNullChar)(0)
        End Get
        Set(value As String)
            For i = TeamName_Italian_Offset To TeamName_Italian_Offset + TeamNames_Lenght - 1
                formationData(i) = &H0
            Next
            ' A 30-character ASCII name has only its first 29 characters written. No NUL is left
            ' in the window, so the getter returns those 29 characters whole.
            WriteUtf8(value, TeamName_Italian_Offset, TeamNames_Lenght)
        End Set
    End Property
    ''' <summary>
    ''' Slot 4, window 0x122 to 0x13E.
    ''' </summary>
    Public Property TeamName_Spanish As String
        Get
            ' Bytes that are not valid UTF-8, such as a lone 0xFF, decode to U+FFFD rather than
            ' throwing, because the parameterless UTF8Encoding constructor does not throw on
            ' invalid input.
            TeamName_Spanish = New System.Text.UTF8Encoding().GetString(formationData, TeamName_Spanish_Offset, TeamNames_Lenght).Split(vbNullChar)(0)
        End Get
        Set(value As String)
            For i = TeamName_Spanish_Offset To TeamName_Spanish_Offset + TeamNames_Lenght - 1
                formationData(i) = &H0
            Next
            ' For example, "España" is 7 bytes for 6 characters, since ñ takes two.
            WriteUtf8(value, TeamName_Spanish_Offset, TeamNames_Lenght)
        End Set
    End Property
    ''' <summary>
    ''' Slot 5, window 0x16A to 0x186.
    ''' </summary>
    Public Property TeamName_Japanese As String
        Get
            ' The decode always covers all 29 bytes, wherever the name ends, and the split then
            ' trims at the first NUL.
            TeamName_Japanese = New System.Text.UTF8Encoding().GetString(formationData, TeamName_Japanese_Offset, TeamNames_Lenght).Split(vbNullChar)(0)
        End Get
        Set(value As String)
            For i = TeamName_Japanese_Offset To TeamName_Japanese_Offset + TeamNames_Lenght - 1
                formationData(i) = &H0
            Next
            ' A ten-character Japanese name needs 30 bytes, so only the first nine (27 bytes) are
            ' written and the last two bytes of the window stay zero.
            WriteUtf8(value, TeamName_Japanese_Offset, TeamNames_Lenght)
        End Set
    End Property
    ''' <summary>
    ''' Slot 6, window 0x1B2 to 0x1CE.
    ''' </summary>
    Public Property TeamName_Korean As String
        Get
            ' Zero bytes between Hangul characters would cut the name there, because decoding
            ' keeps only the text before the first NUL.
            TeamName_Korean = New System.Text.UTF8Encoding().GetString(formationData, TeamName_Korean_Offset, TeamNames_Lenght).Split(vbNullChar)(0)
        End Get
        Set(value As String)
            For i = TeamName_Korean_Offset To TeamName_Korean_Offset + TeamNames_Lenght - 1
                formationData(i) = &H0
            Next
            ' Follows the same 3-byte arithmetic as Japanese: nine Hangul syllables use 27 of the
            ' 29 bytes.
            WriteUtf8(value, TeamName_Korean_Offset, TeamNames_Lenght)
        End Set
    End Property
    ''' <summary>
    ''' Slot 7, window 0x1FA to 0x216.
    ''' </summary>
    Public Property TeamName_Chinese As String
        Get
            ' A character cut by the window end shows as U+FFFD at the end of the returned string,
            ' since the cut bytes come before any NUL.
            TeamName_Chinese = New System.Text.UTF8Encoding().GetString(formationData, TeamName_Chinese_Offset, TeamNames_Lenght).Split(vbNullChar)(0)
        End Get
        Set(value As String)
            For i = TeamName_Chinese_Offset To TeamName_Chinese_Offset + TeamNames_Lenght - 1
                formationData(i) = &H0
            Next
            ' Nine common Chinese characters fill 27 bytes here, the same limit as the other
            ' 3-byte scripts.
            WriteUtf8(value, TeamName_Chinese_Offset, TeamNames_Lenght)
        End Set
    End Property
    ''' <summary>
    ''' Slot 8, window 0x242 to 0x25E.
    ''' </summary>
    Public Property TeamName_USA As String
        Get
            ' A plain ASCII name of up to 28 characters always leaves at least one zero byte, so
            ' the split ends it cleanly.
            TeamName_USA = New System.Text.UTF8Encoding().GetString(formationData, TeamName_USA_Offset, TeamNames_Lenght).Split(vbNullChar)(0)
        End Get
        Set(value As String)
            For i = TeamName_USA_Offset To TeamName_USA_Offset + TeamNames_Lenght - 1
                formationData(i) = &H0
            Next
            ' Writing here touches only 0x242 to 0x25E, so the neighbouring slots are unaffected.
            WriteUtf8(value, TeamName_USA_Offset, TeamNames_Lenght)
        End Set
    End Property
    ''' <summary>
    ''' Slot 9, window 0x28A to 0x2A6.
    ''' </summary>
    Public Property TeamName_Polish As String
        Get
            TeamName_Polish = New System.Text.UTF8Encoding().GetString(formationData, TeamName_Polish_Offset, TeamNames_Lenght).Split(vbNullChar)(0)
        End Get
        Set(value As String)
            For i = TeamName_Polish_Offset To TeamName_Polish_Offset + TeamNames_Lenght - 1
                formationData(i) = &H0
            Next
            ' For example, "Łódź" is 7 bytes, since Ł, ó and ź take two bytes each and d takes
            ' one.
            WriteUtf8(value, TeamName_Polish_Offset, TeamNames_Lenght)
        End Set
    End Property
    ''' <summary>
    ''' Slot 10, window 0x2D2 to 0x2EE.
    ''' </summary>
    Public Property TeamName_Portugues As String
        Get
            TeamName_Portugues = New System.Text.UTF8Encoding().GetString(formationData, TeamName_Portugues_Offset, TeamNames_Lenght).Split(vbNullChar)(0)
        End Get
        Set(value As String)
            For i = TeamName_Portugues_Offset To TeamName_Portugues_Offset + TeamNames_Lenght - 1
                formationData(i) = &H0
            Next
            ' For example, "São Paulo" is 9 characters but 10 bytes, because ã takes two.
            WriteUtf8(value, TeamName_Portugues_Offset, TeamNames_Lenght)
        End Set
    End Property
    ''' <summary>
    ''' Slot 11, window 0x31A to 0x336.
    ''' </summary>
    Public Property TeamName_Mexican As String
        Get
            TeamName_Mexican = New System.Text.UTF8Encoding().GetString(formationData, TeamName_Mexican_Offset, TeamNames_Lenght).Split(vbNullChar)(0)
        End Get
        Set(value As String)
            For i = TeamName_Mexican_Offset To TeamName_Mexican_Offset + TeamNames_Lenght - 1
                formationData(i) = &H0
            Next
            ' Accented Spanish letters count as two bytes toward the 29-byte limit, as in the
            ' Spanish slot.
            WriteUtf8(value, TeamName_Mexican_Offset, TeamNames_Lenght)
        End Set
    End Property
    ''' <summary>
    ''' Slot 12, window 0x362 to 0x37E.
    ''' </summary>
    Public Property TeamName_Russian As String
        Get
            TeamName_Russian = New System.Text.UTF8Encoding().GetString(formationData, TeamName_Russian_Offset, TeamNames_Lenght).Split(vbNullChar)(0)
        End Get
        Set(value As String)
            For i = TeamName_Russian_Offset To TeamName_Russian_Offset + TeamNames_Lenght - 1
                formationData(i) = &H0
            Next
            ' For example, the seven Cyrillic letters of "Спартак" take 14 bytes, leaving 15 zeros
            ' in the window.
            WriteUtf8(value, TeamName_Russian_Offset, TeamNames_Lenght)
        End Set
    End Property
    ''' <summary>
    ''' Slot 13, window 0x3AA to 0x3C6.
    ''' </summary>
    Public Property TeamName_Greek As String
        Get
            TeamName_Greek = New System.Text.UTF8Encoding().GetString(formationData, TeamName_Greek_Offset, TeamNames_Lenght).Split(vbNullChar)(0)
        End Get
        Set(value As String)
            For i = TeamName_Greek_Offset To TeamName_Greek_Offset + TeamNames_Lenght - 1
                formationData(i) = &H0
            Next
            ' Names written in Greek letters get at most 14 letters, since each takes 2 bytes.
            WriteUtf8(value, TeamName_Greek_Offset, TeamNames_Lenght)
        End Set
    End Property
    ''' <summary>
    ''' Slot 14, window 0x3F2 to 0x40E. For example, "Malmö" is 6 bytes.
    ''' </summary>
    Public Property TeamName_Swedish As String
        Get
            TeamName_Swedish = New System.Text.UTF8Encoding().GetString(formationData, TeamName_Swedish_Offset, TeamNames_Lenght).Split(vbNullChar)(0)
        End Get
        Set(value As String)
            For i = TeamName_Swedish_Offset To TeamName_Swedish_Offset + TeamNames_Lenght - 1
                formationData(i) = &H0
            Next
            WriteUtf8(value, TeamName_Swedish_Offset, TeamNames_Lenght)
        End Set
    End Property
    ''' <summary>
    ''' Slot 15, window 0x43A to 0x456.
    ''' </summary>
    Public Property TeamName_Dutch As String
        Get
            TeamName_Dutch = New System.Text.UTF8Encoding().GetString(formationData, TeamName_Dutch_Offset, TeamNames_Lenght).Split(vbNullChar)(0)
        End Get
        Set(value As String)
            For i = TeamName_Dutch_Offset To TeamName_Dutch_Offset + TeamNames_Lenght - 1
                formationData(i) = &H0
            Next
            WriteUtf8(value, TeamName_Dutch_Offset, TeamNames_Lenght)
        End Set
    End Property
    ''' <summary>
    ''' Slot 16, window 0x482 to 0x49E.
    ''' </summary>
    Public Property TeamName_Brasilian As String
        Get
            TeamName_Brasilian = New System.Text.UTF8Encoding().GetString(formationData, TeamName_Brasilian_Offset, TeamNames_Lenght).Split(vbNullChar)(0)
        End Get
        Set(value As String)
            For i = TeamName_Brasilian_Offset To TeamName_Brasilian_Offset + TeamNames_Lenght - 1
                formationData(i) = &H0
            Next
            WriteUtf8(value, TeamName_Brasilian_Offset, TeamNames_Lenght)
        End Set
    End Property
    ''' <summary>
    ''' Slot 17, window 0x4CA to 0x4E6. For example, "Beşiktaş" is 8 characters but 10 bytes,
    ''' because each ş takes two.
    ''' </summary>
    Public Property TeamName_Turkish As String
        Get
            TeamName_Turkish = New System.Text.UTF8Encoding().GetString(formationData, TeamName_Turkish_Offset, TeamNames_Lenght).Split(vbNullChar)(0)
        End Get
        Set(value As String)
            For i = TeamName_Turkish_Offset To TeamName_Turkish_Offset + TeamNames_Lenght - 1
                formationData(i) = &H0
            Next
            WriteUtf8(value, TeamName_Turkish_Offset, TeamNames_Lenght)
        End Set
    End Property
    ''' <summary>
    ''' Same pattern as TeamName, at slot 18; the name stays as it stands.
    ''' </summary>
    Public Property TeamName_Unk As String
        Get
            ' Window 0x512 to 0x52E, read by the same decode-and-split steps as every other slot.
            TeamName_Unk = New System.Text.UTF8Encoding().GetString(formationData, TeamName_Unk_Offset, TeamNames_Lenght).Split(vbNullChar)(0)
        End Get
        Set(value As String)
            For i = TeamName_Unk_Offset To TeamName_Unk_Offset + TeamNames_Lenght - 1
                formationData(i) = &H0
            Next
            ' Writes only within 0x512 to 0x52E, between the Turkish and Arabic slots.
            WriteUtf8(value, TeamName_Unk_Offset, TeamNames_Lenght)
        End Set
    End Property
    ''' <summary>
    ''' Slot 19, window 0x55A to 0x576.
    ''' </summary>
    Public Property TeamName_Arabic As String
        Get
            TeamName_Arabic = New System.Text.UTF8Encoding().GetString(formationData, TeamName_Arabic_Offset, TeamNames_Lenght).Split(vbNullChar)(0)
        End Get
        Set(value As String)
            For i = TeamName_Arabic_Offset To TeamName_Arabic_Offset + TeamNames_Lenght - 1
                formationData(i) = &H0
            Next
            ' After this write, bytes 0x577 to 0x5A1 of the slot are untouched, just as in every
            ' other slot.
            WriteUtf8(value, TeamName_Arabic_Offset, TeamNames_Lenght)
        End Set
    End Property
    ''' <summary>
    ''' Three-byte window. A three-character ASCII abbreviation fills it with no NUL and is returned
    ''' whole by the window limit.
    ''' </summary>
    Public Property TeamAbrev As String
        Get
            ' The window is 0x5A2 to 0x5A4. "AB" reads back as "AB" because the setter cleared the
            ' third byte, and a non-ASCII letter such as É uses two of the three bytes.
            TeamAbrev = New System.Text.UTF8Encoding().GetString(formationData, TeamName_Abrev_Offset, 3).Split(vbNullChar)(0)
        End Get
        Set(value As String)
            ' Clearing must come before the write, as with the team names.
            For i = TeamName_Abrev_Offset To TeamName_Abrev_Offset + 3 - 1
                ' Clears 0x5A2, 0x5A3 and 0x5A4 only. Bytes 0x5A5 to 0x5A7 up to the order block
                ' are left as they are.
                formationData(i) = &H0
            Next
            ' Only whole characters that fit in the 3-byte window are written.
            WriteUtf8(value, TeamName_Abrev_Offset, 3)
        End Set
    End Property

    ''' <summary>
    ''' Po1 to Po32 each map to Offset_Players_Order + (n - 1), one byte apart. For example, Po17 is
    ''' 0x5A8 + 16 = 0x5B8.
    ''' </summary>
    Public Property Po1() As Integer
        Get
            ' Po1 is at 0x5A8. The 32 order bytes are not checked against each other, so two
            ' entries can hold the same value.
            Return formationData(Offset_Players_Order)
        End Get
        Set(ByVal value As Integer)
            ' A rejected narrowing leaves the byte at 0x5A8 unchanged.
            formationData(Offset_Players_Order) = value
        End Set
    End Property
    Public Property Po2() As Integer
        Get
            ' Po2 is at 0x5A9.
            Return formationData(Offset_Players_Order + 1)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 1) = value
        End Set
    End Property
    Public Property Po3() As Integer
        Get
            Return formationData(Offset_Players_Order + 2)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 2) = value
        End Set
    End Property
    Public Property Po4() As Integer
        Get
            ' Po4 is at 0x5AB.
            Return formationData(Offset_Players_Order + 3)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 3) = value
        End Set
    End Property
    Public Property Po5() As Integer
        Get
            Return formationData(Offset_Players_Order + 4)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 4) = value
        End Set
    End Property
    Public Property Po6() As Integer
        Get
            Return formationData(Offset_Players_Order + 5)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 5) = value
        End Set
    End Property
    Public Property Po7() As Integer
        Get
            Return formationData(Offset_Players_Order + 6)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 6) = value
        End Set
    End Property
    Public Property Po8() As Integer
        Get
            ' Po8 is at 0x5A8 + 7 = 0x5AF.
            Return formationData(Offset_Players_Order + 7)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 7) = value
        End Set
    End Property
    Public Property Po9() As Integer
        Get
            Return formationData(Offset_Players_Order + 8)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 8) = value
        End Set
    End Property
    Public Property Po10() As Integer
        Get
            Return formationData(Offset_Players_Order + 9)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 9) = value
        End Set
    End Property
    Public Property Po11() As Integer
        Get
            ' Po11 is at 0x5A8 + 10 = 0x5B2.
            Return formationData(Offset_Players_Order + 10)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 10) = value
        End Set
    End Property
    Public Property Po12() As Integer
        Get
            Return formationData(Offset_Players_Order + 11)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 11) = value
        End Set
    End Property
    Public Property Po13() As Integer
        Get
            Return formationData(Offset_Players_Order + 12)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 12) = value
        End Set
    End Property
    Public Property Po14() As Integer
        Get
            Return formationData(Offset_Players_Order + 13)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 13) = value
        End Set
    End Property
    Public Property Po15() As Integer
        Get
            Return formationData(Offset_Players_Order + 14)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 14) = value
        End Set
    End Property
    Public Property Po16() As Integer
        Get
            ' Po16 is at 0x5A8 + 15 = 0x5B7, the last byte of the first half of the order block.
            Return formationData(Offset_Players_Order + 15)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 15) = value
        End Set
    End Property
    Public Property Po17() As Integer
        Get
            Return formationData(Offset_Players_Order + 16)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 16) = value
        End Set
    End Property
    Public Property Po18() As Integer
        Get
            Return formationData(Offset_Players_Order + 17)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 17) = value
        End Set
    End Property
    Public Property Po19() As Integer
        Get
            Return formationData(Offset_Players_Order + 18)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 18) = value
        End Set
    End Property
    Public Property Po20() As Integer
        Get
            Return formationData(Offset_Players_Order + 19)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 19) = value
        End Set
    End Property
    Public Property Po21() As Integer
        Get
            Return formationData(Offset_Players_Order + 20)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 20) = value
        End Set
    End Property
    Public Property Po22() As Integer
        Get
            Return formationData(Offset_Players_Order + 21)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 21) = value
        End Set
    End Property
    Public Property Po23() As Integer
        Get
            Return formationData(Offset_Players_Order + 22)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 22) = value
        End Set
    End Property
    Public Property Po24() As Integer
        Get
            ' Po24 is at 0x5A8 + 23 = 0x5BF.
            Return formationData(Offset_Players_Order + 23)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 23) = value
        End Set
    End Property
    Public Property Po25() As Integer
        Get
            Return formationData(Offset_Players_Order + 24)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 24) = value
        End Set
    End Property
    Public Property Po26() As Integer
        Get
            Return formationData(Offset_Players_Order + 25)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 25) = value
        End Set
    End Property
    Public Property Po27() As Integer
        Get
            Return formationData(Offset_Players_Order + 26)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 26) = value
        End Set
    End Property
    Public Property Po28() As Integer
        Get
            Return formationData(Offset_Players_Order + 27)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 27) = value
        End Set
    End Property
    Public Property Po29() As Integer
        Get
            Return formationData(Offset_Players_Order + 28)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 28) = value
        End Set
    End Property
    Public Property Po30() As Integer
        Get
            Return formationData(Offset_Players_Order + 29)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 29) = value
        End Set
    End Property
    Public Property Po31() As Integer
        Get
            Return formationData(Offset_Players_Order + 30)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 30) = value
        End Set
    End Property
    Public Property Po32() As Integer
        Get
            ' Po32 is at 0x5A8 + 31 = 0x5C7. Rosters begins at the next byte, so a wrong offset
            ' here would land in roster data.
            Return formationData(Offset_Players_Order + 31)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Order + 31) = value
        End Set
    End Property
    ''' <summary>
    ''' The three tactical-assistance bytes are independent single bytes. The names do not follow a
    ''' left, right, up, down ordering of the offsets, so match by offset, not by name.
    ''' </summary>
    Public Property Tactical_Assistance_Down As Integer
        Get
            ' Byte 0x649. The value is returned as stored, with no scaling, unlike the times-5
            ' tactics bytes.
            Return formationData(Offset_Tactical_Assistance_Down)
        End Get
        Set(value As Integer)
            ' Only byte 0x649 changes, so the Up and Left bytes beside it keep their values.
            formationData(Offset_Tactical_Assistance_Down) = value
        End Set
    End Property
    Public Property Tactical_Assistance_Up As Integer
        Get
            ' Byte 0x64A.
            Return formationData(Offset_Tactical_Assistance_Up)
        End Get
        Set(value As Integer)
            formationData(Offset_Tactical_Assistance_Up) = value
        End Set
    End Property
    Public Property Tactical_Assistance_Left As Integer
        Get
            ' Byte 0x64B.
            Return formationData(Offset_Tactical_Assistance_Left)
        End Get
        Set(value As Integer)
            formationData(Offset_Tactical_Assistance_Left) = value
        End Set
    End Property
    ''' <summary>
    ''' Set-piece block. FKL is +0, FKS +1, FK2 +2, CKL +3, CKR +4, Penalties +5 and Capitaine +6.
    ''' </summary>
    Public Property FKL As Integer
        Get
            ' FKL is at 0x654. Bytes 0x650 to 0x653, between the last extra-taker byte and this
            ' one, are not read by any member.
            Return formationData(Offset_Takers)
        End Get
        Set(value As Integer)
            formationData(Offset_Takers) = value
        End Set
    End Property
    Public Property FKS As Integer
        Get
            ' FKS is at 0x655.
            Return formationData(Offset_Takers + 1)
        End Get
        Set(value As Integer)
            formationData(Offset_Takers + 1) = value
        End Set
    End Property
    Public Property FK2 As Integer
        Get
            ' FK2 is at 0x656.
            Return formationData(Offset_Takers + 2)
        End Get
        Set(value As Integer)
            formationData(Offset_Takers + 2) = value
        End Set
    End Property
    Public Property CKL As Integer
        Get
            ' CKL is at 0x657.
            Return formationData(Offset_Takers + 3)
        End Get
        Set(value As Integer)
            formationData(Offset_Takers + 3) = value
        End Set
    End Property
    Public Property CKR As Integer
        Get
            ' CKR is at 0x658.
            Return formationData(Offset_Takers + 4)
        End Get
        Set(value As Integer)
            formationData(Offset_Takers + 4) = value
        End Set
    End Property
    Public Property Penalties As Integer
        Get
            ' Penalties is at 0x659.
            Return formationData(Offset_Takers + 5)
        End Get
        Set(value As Integer)
            formationData(Offset_Takers + 5) = value
        End Set
    End Property
    ''' <summary>
    ''' Last byte of the takers block, 0x65A.
    ''' </summary>
    Public Property Capitaine As Integer
        Get
            ' After 0x65A, bytes 0x65B to 0x65F are not read, and set 1 begins at 0x660.
            Return formationData(Offset_Takers + 6)
        End Get
        Set(value As Integer)
            formationData(Offset_Takers + 6) = value
        End Set
    End Property

    ''' <summary>
    ''' CB_Overlap and Player_Join_Attack_1 to _3 read the four bytes at Offset_Extra_Takers +0 to
    ''' +3.
    ''' </summary>
    Public Property CB_Overlap As Integer
        Get
            ' CB_Overlap is at 0x64C, directly after Tactical_Assistance_Left at 0x64B.
            Return formationData(Offset_Extra_Takers)
        End Get
        Set(value As Integer)
            formationData(Offset_Extra_Takers) = value
        End Set
    End Property
    Public Property Player_Join_Attack_1 As Integer
        Get
            ' Player_Join_Attack_1 is at 0x64D.
            Return formationData(Offset_Extra_Takers + 1)
        End Get
        Set(value As Integer)
            formationData(Offset_Extra_Takers + 1) = value
        End Set
    End Property
    Public Property Player_Join_Attack_2 As Integer
        Get
            ' Player_Join_Attack_2 is at 0x64E.
            Return formationData(Offset_Extra_Takers + 2)
        End Get
        Set(value As Integer)
            formationData(Offset_Extra_Takers + 2) = value
        End Set
    End Property
    Public Property Player_Join_Attack_3 As Integer
        Get
            ' Player_Join_Attack_3 is at 0x64F, the last of the four extra-taker bytes.
            Return formationData(Offset_Extra_Takers + 3)
        End Get
        Set(value As Integer)
            formationData(Offset_Extra_Takers + 3) = value
        End Set
    End Property

    ''' <summary>
    ''' One byte per set, at the set base + 0x56. Preset_Tactics_n uses set n.
    ''' </summary>
    Public Property Preset_Tactics_1 As Integer
        Get
            ' 0x6B6 lies between the set 1 position bytes, which end at 0x67E, and the set 1
            ' tactics at 0x710. It is stored as is, not scaled by 5.
            Return formationData(Offset_Preset_Tactics_PT1)
        End Get
        Set(value As Integer)
            formationData(Offset_Preset_Tactics_PT1) = value
        End Set
    End Property
    Public Property Preset_Tactics_2 As Integer
        Get
            ' Preset for set 2 at 0x77A.
            Return formationData(Offset_Preset_Tactics_PT2)
        End Get
        Set(value As Integer)
            formationData(Offset_Preset_Tactics_PT2) = value
        End Set
    End Property
    Public Property Preset_Tactics_3 As Integer
        Get
            ' Preset for set 3 at 0x83E.
            Return formationData(Offset_Preset_Tactics_PT3)
        End Get
        Set(value As Integer)
            formationData(Offset_Preset_Tactics_PT3) = value
        End Set
    End Property
    Public Property Preset_Tactics_4 As Integer
        Get
            ' Preset for set 4 at 0x902.
            Return formationData(Offset_Preset_Tactics_PT4)
        End Get
        Set(value As Integer)
            formationData(Offset_Preset_Tactics_PT4) = value
        End Set
    End Property

    ''' <summary>
    ''' Whole 128-byte roster block as an array.
    ''' </summary>
    Public Property Rosters As Byte()
        Get
            ' VB array bounds are inclusive, so (127) gives 128 elements.
            Dim Array(127) As Byte
            ' Returns a copy. Editing the returned array changes nothing in formationData until it
            ' is assigned back through the setter.
            Buffer.BlockCopy(formationData, Offset_Rosters, Array, 0, 128)
            ' A new array is built on each read, so two reads return separate arrays with the same
            ' content.
            Return Array
        End Get
        Set(ByVal value As Byte())
            ' value must hold at least 128 bytes or BlockCopy throws. Only the first 128 bytes are
            ' used and anything beyond is ignored.
            Buffer.BlockCopy(value, 0, formationData, Offset_Rosters, 128)
        End Set
    End Property

    ''' <summary>
    ''' XY pairs for players 2 to 11 of set 1; the keeper has no pair here. Player n's X is at +2 *
    ''' (n - 2) and Y one byte later. For example, player 7 X is +10 and Y is +11.
    ''' </summary>
    Public Property PlayerPosition2X() As Integer
        Get
            ' Player 2 X for set 1 is at 0x660, the first byte of the set.
            Return formationData(Offset_Players_PositionXY_PT1)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT1) = value
        End Set
    End Property
    Public Property PlayerPosition2Y() As Integer
        Get
            ' Player 2 Y is at 0x661.
            Return formationData(Offset_Players_PositionXY_PT1 + 1)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT1 + 1) = value
        End Set
    End Property
    Public Property PlayerPosition3X() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT1 + 2)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT1 + 2) = value
        End Set
    End Property
    Public Property PlayerPosition3Y() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT1 + 3)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT1 + 3) = value
        End Set
    End Property
    Public Property PlayerPosition4X() As Integer
        Get
            ' Player 4 X is at 0x660 + 2 * (4 - 2) = 0x664.
            Return formationData(Offset_Players_PositionXY_PT1 + 4)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT1 + 4) = value
        End Set
    End Property
    Public Property PlayerPosition4Y() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT1 + 5)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT1 + 5) = value
        End Set
    End Property
    Public Property PlayerPosition5X() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT1 + 6)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT1 + 6) = value
        End Set
    End Property
    Public Property PlayerPosition5Y() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT1 + 7)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT1 + 7) = value
        End Set
    End Property
    Public Property PlayerPosition6X() As Integer
        Get
            ' Player 6 X is at 0x660 + 8 = 0x668.
            Return formationData(Offset_Players_PositionXY_PT1 + 8)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT1 + 8) = value
        End Set
    End Property
    Public Property PlayerPosition6Y() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT1 + 9)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT1 + 9) = value
        End Set
    End Property
    Public Property PlayerPosition7X() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT1 + 10)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT1 + 10) = value
        End Set
    End Property
    Public Property PlayerPosition7Y() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT1 + 11)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT1 + 11) = value
        End Set
    End Property
    Public Property PlayerPosition8X() As Integer
        Get
            ' Player 8 X is at 0x660 + 12 = 0x66C.
            Return formationData(Offset_Players_PositionXY_PT1 + 12)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT1 + 12) = value
        End Set
    End Property
    Public Property PlayerPosition8Y() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT1 + 13)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT1 + 13) = value
        End Set
    End Property
    Public Property PlayerPosition9X() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT1 + 14)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT1 + 14) = value
        End Set
    End Property
    Public Property PlayerPosition9Y() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT1 + 15)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT1 + 15) = value
        End Set
    End Property
    Public Property PlayerPosition10X() As Integer
        Get
            ' Player 10 X is at 0x660 + 16 = 0x670.
            Return formationData(Offset_Players_PositionXY_PT1 + 16)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT1 + 16) = value
        End Set
    End Property
    Public Property PlayerPosition10Y() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT1 + 17)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT1 + 17) = value
        End Set
    End Property
    Public Property PlayerPosition11X() As Integer
        Get
            ' Player 11 X is at 0x660 + 18 = 0x672.
            Return formationData(Offset_Players_PositionXY_PT1 + 18)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT1 + 18) = value
        End Set
    End Property
    ''' <summary>
    ''' Byte +19, the last of the 20 XY bytes. Offset_Players_Position_PT1 starts on the next byte.
    ''' </summary>
    Public Property PlayerPosition11Y() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT1 + 19)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT1 + 19) = value
        End Set
    End Property

    ''' <summary>
    ''' Position bytes for set 1. The keeper is at +0 and player n at +(n - 1), so player 11 is +10,
    ''' the last of 11 bytes.
    ''' </summary>
    Public Property PlayerPositionGK() As Integer
        Get
            ' The set 1 keeper is at 0x674, right after player 11 Y at 0x673.
            Return formationData(Offset_Players_Position_PT1)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT1) = value
        End Set
    End Property
    Public Property PlayerPosition2() As Integer
        Get
            ' Player 2 position is at 0x675, so the position bytes are numbered one higher than
            ' the XY pairs, which start at player 2.
            Return formationData(Offset_Players_Position_PT1 + 1)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT1 + 1) = value
        End Set
    End Property
    Public Property PlayerPosition3() As Integer
        Get
            Return formationData(Offset_Players_Position_PT1 + 2)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT1 + 2) = value
        End Set
    End Property
    Public Property PlayerPosition4() As Integer
        Get
            Return formationData(Offset_Players_Position_PT1 + 3)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT1 + 3) = value
        End Set
    End Property
    Public Property PlayerPosition5() As Integer
        Get
            Return formationData(Offset_Players_Position_PT1 + 4)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT1 + 4) = value
        End Set
    End Property
    Public Property PlayerPosition6() As Integer
        Get
            ' Player 6 position is at 0x674 + 5 = 0x679.
            Return formationData(Offset_Players_Position_PT1 + 5)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT1 + 5) = value
        End Set
    End Property
    Public Property PlayerPosition7() As Integer
        Get
            Return formationData(Offset_Players_Position_PT1 + 6)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT1 + 6) = value
        End Set
    End Property
    Public Property PlayerPosition8() As Integer
        Get
            Return formationData(Offset_Players_Position_PT1 + 7)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT1 + 7) = value
        End Set
    End Property
    Public Property PlayerPosition9() As Integer
        Get
            Return formationData(Offset_Players_Position_PT1 + 8)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT1 + 8) = value
        End Set
    End Property
    Public Property PlayerPosition10() As Integer
        Get
            Return formationData(Offset_Players_Position_PT1 + 9)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT1 + 9) = value
        End Set
    End Property
    Public Property PlayerPosition11() As Integer
        Get
            ' Player 11 position is at 0x674 + 10 = 0x67E, the last of the 11 bytes.
            Return formationData(Offset_Players_Position_PT1 + 10)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT1 + 10) = value
        End Set
    End Property

    ''' <summary>
    ''' The seven tactics bytes hold five times the exposed value. Reads divide by 5 and writes
    ''' multiply by 5. For example, a stored 35 reads as 7, and setting 7 stores 35.
    ''' </summary>
    Public Property Player_Support_PT1() As Integer
        Get
            ' Integer division drops any remainder. A stored 37 reads as 7, and writing that back
            ' stores 35, so a round trip can change bytes that were not multiples of 5.
            Return formationData(Offset_Tactics_PT1) \ 5
        End Get
        Set(ByVal value As Integer)
            ' value * 5 must fit in a byte, so only 0 to 51 can be set (51 * 5 = 255). 52 gives
            ' 260, which cannot be narrowed.
            formationData(Offset_Tactics_PT1) = value * 5
        End Set
    End Property
    Public Property Support_Range_PT1() As Integer
        Get
            ' Support_Range for set 1 is at 0x711. A stored 4 reads as 0, since 4 \ 5 = 0.
            Return formationData(Offset_Tactics_PT1 + 1) \ 5
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Tactics_PT1 + 1) = value * 5
        End Set
    End Property
    Public Property Position_Switch_PT1() As Integer
        Get
            ' Position_Switch is at 0x712. A stored 255 reads as 51.
            Return formationData(Offset_Tactics_PT1 + 2) \ 5
        End Get
        Set(ByVal value As Integer)
            ' For example, setting 10 stores 50 at 0x712. A negative value gives a negative
            ' product, which the narrowing rejects.
            formationData(Offset_Tactics_PT1 + 2) = value * 5
        End Set
    End Property
    Public Property Attacking_Style_PT1() As Integer
        Get
            ' Attacking_Style is at 0x713.
            Return formationData(Offset_Tactics_PT1 + 3) \ 5
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Tactics_PT1 + 3) = value * 5
        End Set
    End Property
    Public Property Pressing_PT1() As Integer
        Get
            ' Pressing is at 0x714. A stored 50 reads as 10.
            Return formationData(Offset_Tactics_PT1 + 4) \ 5
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Tactics_PT1 + 4) = value * 5
        End Set
    End Property
    Public Property Defensive_Line_PT1() As Integer
        Get
            ' Defensive_Line is at 0x715.
            Return formationData(Offset_Tactics_PT1 + 5) \ 5
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Tactics_PT1 + 5) = value * 5
        End Set
    End Property
    Public Property Compactness_PT1() As Integer
        Get
            ' Compactness is at 0x716, the last tactics byte of set 1.
            Return formationData(Offset_Tactics_PT1 + 6) \ 5
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Tactics_PT1 + 6) = value * 5
        End Set
    End Property
    ''' <summary>
    ''' Set 2 repeats the set 1 layout shifted by 0xC4. XY starts at 0x724, with player n's X at +2
    ''' * (n - 2).
    ''' </summary>
    Public Property PlayerPosition2X_PT2() As Integer
        Get
            ' Player 2 X for set 2 is at 0x724.
            Return formationData(Offset_Players_PositionXY_PT2)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT2) = value
        End Set
    End Property
    Public Property PlayerPosition2Y_PT2() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT2 + 1)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT2 + 1) = value
        End Set
    End Property
    Public Property PlayerPosition3X_PT2() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT2 + 2)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT2 + 2) = value
        End Set
    End Property
    Public Property PlayerPosition3Y_PT2() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT2 + 3)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT2 + 3) = value
        End Set
    End Property
    Public Property PlayerPosition4X_PT2() As Integer
        Get
            ' Player 4 X for set 2 is at 0x724 + 4 = 0x728.
            Return formationData(Offset_Players_PositionXY_PT2 + 4)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT2 + 4) = value
        End Set
    End Property
    Public Property PlayerPosition4Y_PT2() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT2 + 5)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT2 + 5) = value
        End Set
    End Property
    Public Property PlayerPosition5X_PT2() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT2 + 6)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT2 + 6) = value
        End Set
    End Property
    Public Property PlayerPosition5Y_PT2() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT2 + 7)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT2 + 7) = value
        End Set
    End Property
    Public Property PlayerPosition6X_PT2() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT2 + 8)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT2 + 8) = value
        End Set
    End Property
    Public Property PlayerPosition6Y_PT2() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT2 + 9)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT2 + 9) = value
        End Set
    End Property
    Public Property PlayerPosition7X_PT2() As Integer
        Get
            ' Player 7 X for set 2 is at 0x724 + 10 = 0x72E.
            Return formationData(Offset_Players_PositionXY_PT2 + 10)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT2 + 10) = value
        End Set
    End Property
    Public Property PlayerPosition7Y_PT2() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT2 + 11)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT2 + 11) = value
        End Set
    End Property
    Public Property PlayerPosition8X_PT2() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT2 + 12)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT2 + 12) = value
        End Set
    End Property
    Public Property PlayerPosition8Y_PT2() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT2 + 13)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT2 + 13) = value
        End Set
    End Property
    Public Property PlayerPosition9X_PT2() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT2 + 14)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT2 + 14) = value
        End Set
    End Property
    Public Property PlayerPosition9Y_PT2() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT2 + 15)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT2 + 15) = value
        End Set
    End Property
    Public Property PlayerPosition10X_PT2() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT2 + 16)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT2 + 16) = value
        End Set
    End Property
    Public Property PlayerPosition10Y_PT2() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT2 + 17)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT2 + 17) = value
        End Set
    End Property
    Public Property PlayerPosition11X_PT2() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT2 + 18)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT2 + 18) = value
        End Set
    End Property
    Public Property PlayerPosition11Y_PT2() As Integer
        Get
            ' Player 11 Y for set 2 is at 0x724 + 19 = 0x737, right before the set 2 keeper at
            ' 0x738.
            Return formationData(Offset_Players_PositionXY_PT2 + 19)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT2 + 19) = value
        End Set
    End Property

    ''' <summary>
    ''' Set 2 positions, keeper at +0 and player n at +(n - 1).
    ''' </summary>
    Public Property PlayerPositionGK_PT2() As Integer
        Get
            ' The set 2 keeper is at 0x738.
            Return formationData(Offset_Players_Position_PT2)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT2) = value
        End Set
    End Property
    Public Property PlayerPosition2_PT2() As Integer
        Get
            Return formationData(Offset_Players_Position_PT2 + 1)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT2 + 1) = value
        End Set
    End Property
    Public Property PlayerPosition3_PT2() As Integer
        Get
            Return formationData(Offset_Players_Position_PT2 + 2)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT2 + 2) = value
        End Set
    End Property
    Public Property PlayerPosition4_PT2() As Integer
        Get
            Return formationData(Offset_Players_Position_PT2 + 3)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT2 + 3) = value
        End Set
    End Property
    Public Property PlayerPosition5_PT2() As Integer
        Get
            Return formationData(Offset_Players_Position_PT2 + 4)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT2 + 4) = value
        End Set
    End Property
    Public Property PlayerPosition6_PT2() As Integer
        Get
            Return formationData(Offset_Players_Position_PT2 + 5)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT2 + 5) = value
        End Set
    End Property
    Public Property PlayerPosition7_PT2() As Integer
        Get
            ' Player 7 position for set 2 is at 0x738 + 6 = 0x73E.
            Return formationData(Offset_Players_Position_PT2 + 6)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT2 + 6) = value
        End Set
    End Property
    Public Property PlayerPosition8_PT2() As Integer
        Get
            Return formationData(Offset_Players_Position_PT2 + 7)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT2 + 7) = value
        End Set
    End Property
    Public Property PlayerPosition9_PT2() As Integer
        Get
            Return formationData(Offset_Players_Position_PT2 + 8)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT2 + 8) = value
        End Set
    End Property
    Public Property PlayerPosition10_PT2() As Integer
        Get
            Return formationData(Offset_Players_Position_PT2 + 9)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT2 + 9) = value
        End Set
    End Property
    Public Property PlayerPosition11_PT2() As Integer
        Get
            ' Player 11 position for set 2 is at 0x738 + 10 = 0x742.
            Return formationData(Offset_Players_Position_PT2 + 10)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT2 + 10) = value
        End Set
    End Property

    ''' <summary>
    ''' Same times-5 storage as set 1; only 0 to 51 can be set.
    ''' </summary>
    Public Property Player_Support_PT2() As Integer
        Get
            ' Player_Support for set 2 is at 0x7D4, read as the stored byte \ 5.
            Return formationData(Offset_Tactics_PT2) \ 5
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Tactics_PT2) = value * 5
        End Set
    End Property
    Public Property Support_Range_PT2() As Integer
        Get
            ' Support_Range for set 2 is at 0x7D5.
            Return formationData(Offset_Tactics_PT2 + 1) \ 5
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Tactics_PT2 + 1) = value * 5
        End Set
    End Property
    Public Property Position_Switch_PT2() As Integer
        Get
            Return formationData(Offset_Tactics_PT2 + 2) \ 5
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Tactics_PT2 + 2) = value * 5
        End Set
    End Property
    Public Property Attacking_Style_PT2() As Integer
        Get
            Return formationData(Offset_Tactics_PT2 + 3) \ 5
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Tactics_PT2 + 3) = value * 5
        End Set
    End Property
    Public Property Pressing_PT2() As Integer
        Get
            ' Pressing for set 2 is at 0x7D8. For example, a stored 23 reads as 4.
            Return formationData(Offset_Tactics_PT2 + 4) \ 5
        End Get
        Set(ByVal value As Integer)
            ' A round trip of that 23 writes back 20, as set 1 also shows.
            formationData(Offset_Tactics_PT2 + 4) = value * 5
        End Set
    End Property
    Public Property Defensive_Line_PT2() As Integer
        Get
            Return formationData(Offset_Tactics_PT2 + 5) \ 5
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Tactics_PT2 + 5) = value * 5
        End Set
    End Property
    Public Property Compactness_PT2() As Integer
        Get
            ' Compactness for set 2 is at 0x7DA, the last byte of set 2.
            Return formationData(Offset_Tactics_PT2 + 6) \ 5
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Tactics_PT2 + 6) = value * 5
        End Set
    End Property
    ''' <summary>
    ''' Set 3 repeats the layout shifted by 2 * 0xC4. XY starts at 0x7E8.
    ''' </summary>
    Public Property PlayerPosition2X_PT3() As Integer
        Get
            ' Player 2 X for set 3 is at 0x7E8.
            Return formationData(Offset_Players_PositionXY_PT3)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT3) = value
        End Set
    End Property
    Public Property PlayerPosition2Y_PT3() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT3 + 1)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT3 + 1) = value
        End Set
    End Property
    Public Property PlayerPosition3X_PT3() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT3 + 2)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT3 + 2) = value
        End Set
    End Property
    Public Property PlayerPosition3Y_PT3() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT3 + 3)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT3 + 3) = value
        End Set
    End Property
    Public Property PlayerPosition4X_PT3() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT3 + 4)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT3 + 4) = value
        End Set
    End Property
    Public Property PlayerPosition4Y_PT3() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT3 + 5)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT3 + 5) = value
        End Set
    End Property
    Public Property PlayerPosition5X_PT3() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT3 + 6)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT3 + 6) = value
        End Set
    End Property
    Public Property PlayerPosition5Y_PT3() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT3 + 7)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT3 + 7) = value
        End Set
    End Property
    Public Property PlayerPosition6X_PT3() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT3 + 8)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT3 + 8) = value
        End Set
    End Property
    Public Property PlayerPosition6Y_PT3() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT3 + 9)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT3 + 9) = value
        End Set
    End Property
    Public Property PlayerPosition7X_PT3() As Integer
        Get
            ' Player 7 X for set 3 is at 0x7E8 + 10 = 0x7F2.
            Return formationData(Offset_Players_PositionXY_PT3 + 10)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT3 + 10) = value
        End Set
    End Property
    Public Property PlayerPosition7Y_PT3() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT3 + 11)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT3 + 11) = value
        End Set
    End Property
    Public Property PlayerPosition8X_PT3() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT3 + 12)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT3 + 12) = value
        End Set
    End Property
    Public Property PlayerPosition8Y_PT3() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT3 + 13)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT3 + 13) = value
        End Set
    End Property
    Public Property PlayerPosition9X_PT3() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT3 + 14)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT3 + 14) = value
        End Set
    End Property
    Public Property PlayerPosition9Y_PT3() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT3 + 15)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT3 + 15) = value
        End Set
    End Property
    Public Property PlayerPosition10X_PT3() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT3 + 16)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT3 + 16) = value
        End Set
    End Property
    Public Property PlayerPosition10Y_PT3() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT3 + 17)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT3 + 17) = value
        End Set
    End Property
    Public Property PlayerPosition11X_PT3() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT3 + 18)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT3 + 18) = value
        End Set
    End Property
    Public Property PlayerPosition11Y_PT3() As Integer
        Get
            ' Player 11 Y for set 3 is at 0x7E8 + 19 = 0x7FB.
            Return formationData(Offset_Players_PositionXY_PT3 + 19)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT3 + 19) = value
        End Set
    End Property
    ''' <summary>
    ''' Set 3 positions, keeper at +0 and player n at +(n - 1).
    ''' </summary>
    Public Property PlayerPositionGK_PT3() As Integer
        Get
            ' The set 3 keeper is at 0x7FC.
            Return formationData(Offset_Players_Position_PT3)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT3) = value
        End Set
    End Property
    Public Property PlayerPosition2_PT3() As Integer
        Get
            Return formationData(Offset_Players_Position_PT3 + 1)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT3 + 1) = value
        End Set
    End Property
    Public Property PlayerPosition3_PT3() As Integer
        Get
            Return formationData(Offset_Players_Position_PT3 + 2)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT3 + 2) = value
        End Set
    End Property
    Public Property PlayerPosition4_PT3() As Integer
        Get
            Return formationData(Offset_Players_Position_PT3 + 3)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT3 + 3) = value
        End Set
    End Property
    Public Property PlayerPosition5_PT3() As Integer
        Get
            Return formationData(Offset_Players_Position_PT3 + 4)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT3 + 4) = value
        End Set
    End Property
    Public Property PlayerPosition6_PT3() As Integer
        Get
            Return formationData(Offset_Players_Position_PT3 + 5)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT3 + 5) = value
        End Set
    End Property
    Public Property PlayerPosition7_PT3() As Integer
        Get
            Return formationData(Offset_Players_Position_PT3 + 6)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT3 + 6) = value
        End Set
    End Property
    Public Property PlayerPosition8_PT3() As Integer
        Get
            Return formationData(Offset_Players_Position_PT3 + 7)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT3 + 7) = value
        End Set
    End Property
    Public Property PlayerPosition9_PT3() As Integer
        Get
            Return formationData(Offset_Players_Position_PT3 + 8)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT3 + 8) = value
        End Set
    End Property
    Public Property PlayerPosition10_PT3() As Integer
        Get
            Return formationData(Offset_Players_Position_PT3 + 9)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT3 + 9) = value
        End Set
    End Property
    Public Property PlayerPosition11_PT3() As Integer
        Get
            ' Player 11 position for set 3 is at 0x7FC + 10 = 0x806.
            Return formationData(Offset_Players_Position_PT3 + 10)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT3 + 10) = value
        End Set
    End Property

    ''' <summary>
    ''' Same times-5 storage as set 1; only 0 to 51 can be set.
    ''' </summary>
    Public Property Player_Support_PT3() As Integer
        Get
            ' Player_Support for set 3 is at 0x898.
            Return formationData(Offset_Tactics_PT3) \ 5
        End Get
        Set(ByVal value As Integer)
            ' For example, setting 20 stores 100 at 0x898, and a later read returns 20.
            formationData(Offset_Tactics_PT3) = value * 5
        End Set
    End Property
    Public Property Support_Range_PT3() As Integer
        Get
            Return formationData(Offset_Tactics_PT3 + 1) \ 5
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Tactics_PT3 + 1) = value * 5
        End Set
    End Property
    Public Property Position_Switch_PT3() As Integer
        Get
            Return formationData(Offset_Tactics_PT3 + 2) \ 5
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Tactics_PT3 + 2) = value * 5
        End Set
    End Property
    Public Property Attacking_Style_PT3() As Integer
        Get
            Return formationData(Offset_Tactics_PT3 + 3) \ 5
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Tactics_PT3 + 3) = value * 5
        End Set
    End Property
    Public Property Pressing_PT3() As Integer
        Get
            ' Pressing for set 3 is at 0x898 + 4 = 0x89C.
            Return formationData(Offset_Tactics_PT3 + 4) \ 5
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Tactics_PT3 + 4) = value * 5
        End Set
    End Property
    Public Property Defensive_Line_PT3() As Integer
        Get
            Return formationData(Offset_Tactics_PT3 + 5) \ 5
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Tactics_PT3 + 5) = value * 5
        End Set
    End Property
    Public Property Compactness_PT3() As Integer
        Get
            ' Compactness for set 3 is at 0x89E.
            Return formationData(Offset_Tactics_PT3 + 6) \ 5
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Tactics_PT3 + 6) = value * 5
        End Set
    End Property
    ''' <summary>
    ''' Set 4 repeats the layout shifted by 3 * 0xC4. XY starts at 0x8AC.
    ''' </summary>
    Public Property PlayerPosition2X_PT4() As Integer
        Get
            ' Player 2 X for set 4 is at 0x8AC.
            Return formationData(Offset_Players_PositionXY_PT4)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT4) = value
        End Set
    End Property
    Public Property PlayerPosition2Y_PT4() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT4 + 1)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT4 + 1) = value
        End Set
    End Property
    Public Property PlayerPosition3X_PT4() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT4 + 2)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT4 + 2) = value
        End Set
    End Property
    Public Property PlayerPosition3Y_PT4() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT4 + 3)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT4 + 3) = value
        End Set
    End Property
    Public Property PlayerPosition4X_PT4() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT4 + 4)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT4 + 4) = value
        End Set
    End Property
    Public Property PlayerPosition4Y_PT4() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT4 + 5)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT4 + 5) = value
        End Set
    End Property
    Public Property PlayerPosition5X_PT4() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT4 + 6)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT4 + 6) = value
        End Set
    End Property
    Public Property PlayerPosition5Y_PT4() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT4 + 7)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT4 + 7) = value
        End Set
    End Property
    Public Property PlayerPosition6X_PT4() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT4 + 8)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT4 + 8) = value
        End Set
    End Property
    Public Property PlayerPosition6Y_PT4() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT4 + 9)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT4 + 9) = value
        End Set
    End Property
    Public Property PlayerPosition7X_PT4() As Integer
        Get
            ' Player 7 X for set 4 is at 0x8AC + 10 = 0x8B6.
            Return formationData(Offset_Players_PositionXY_PT4 + 10)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT4 + 10) = value
        End Set
    End Property
    Public Property PlayerPosition7Y_PT4() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT4 + 11)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT4 + 11) = value
        End Set
    End Property
    Public Property PlayerPosition8X_PT4() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT4 + 12)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT4 + 12) = value
        End Set
    End Property
    Public Property PlayerPosition8Y_PT4() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT4 + 13)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT4 + 13) = value
        End Set
    End Property
    Public Property PlayerPosition9X_PT4() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT4 + 14)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT4 + 14) = value
        End Set
    End Property
    Public Property PlayerPosition9Y_PT4() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT4 + 15)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT4 + 15) = value
        End Set
    End Property
    Public Property PlayerPosition10X_PT4() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT4 + 16)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT4 + 16) = value
        End Set
    End Property
    Public Property PlayerPosition10Y_PT4() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT4 + 17)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT4 + 17) = value
        End Set
    End Property
    Public Property PlayerPosition11X_PT4() As Integer
        Get
            Return formationData(Offset_Players_PositionXY_PT4 + 18)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT4 + 18) = value
        End Set
    End Property
    Public Property PlayerPosition11Y_PT4() As Integer
        Get
            ' Player 11 Y for set 4 is at 0x8AC + 19 = 0x8BF.
            Return formationData(Offset_Players_PositionXY_PT4 + 19)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_PositionXY_PT4 + 19) = value
        End Set
    End Property

    ''' <summary>
    ''' Set 4 positions, keeper at +0 and player n at +(n - 1).
    ''' </summary>
    Public Property PlayerPositionGK_PT4() As Integer
        Get
            ' The set 4 keeper is at 0x8C0.
            Return formationData(Offset_Players_Position_PT4)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT4) = value
        End Set
    End Property
    Public Property PlayerPosition2_PT4() As Integer
        Get
            Return formationData(Offset_Players_Position_PT4 + 1)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT4 + 1) = value
        End Set
    End Property
    Public Property PlayerPosition3_PT4() As Integer
        Get
            Return formationData(Offset_Players_Position_PT4 + 2)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT4 + 2) = value
        End Set
    End Property
    Public Property PlayerPosition4_PT4() As Integer
        Get
            Return formationData(Offset_Players_Position_PT4 + 3)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT4 + 3) = value
        End Set
    End Property
    Public Property PlayerPosition5_PT4() As Integer
        Get
            Return formationData(Offset_Players_Position_PT4 + 4)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT4 + 4) = value
        End Set
    End Property
    Public Property PlayerPosition6_PT4() As Integer
        Get
            Return formationData(Offset_Players_Position_PT4 + 5)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT4 + 5) = value
        End Set
    End Property
    Public Property PlayerPosition7_PT4() As Integer
        Get
            Return formationData(Offset_Players_Position_PT4 + 6)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT4 + 6) = value
        End Set
    End Property
    Public Property PlayerPosition8_PT4() As Integer
        Get
            Return formationData(Offset_Players_Position_PT4 + 7)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT4 + 7) = value
        End Set
    End Property
    Public Property PlayerPosition9_PT4() As Integer
        Get
            Return formationData(Offset_Players_Position_PT4 + 8)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT4 + 8) = value
        End Set
    End Property
    Public Property PlayerPosition10_PT4() As Integer
        Get
            Return formationData(Offset_Players_Position_PT4 + 9)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT4 + 9) = value
        End Set
    End Property
    Public Property PlayerPosition11_PT4() As Integer
        Get
            ' Player 11 position for set 4 is at 0x8C0 + 10 = 0x8CA.
            Return formationData(Offset_Players_Position_PT4 + 10)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Players_Position_PT4 + 10) = value
        End Set
    End Property

    ''' <summary>
    ''' Same times-5 storage as set 1; only 0 to 51 can be set.
    ''' </summary>
    Public Property Player_Support_PT4() As Integer
        Get
            ' Player_Support for set 4 is at 0x95C.
            Return formationData(Offset_Tactics_PT4) \ 5
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Tactics_PT4) = value * 5
        End Set
    End Property
    Public Property Support_Range_PT4() As Integer
        Get
            ' Support_Range for set 4 is at 0x95D.
            Return formationData(Offset_Tactics_PT4 + 1) \ 5
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Tactics_PT4 + 1) = value * 5
        End Set
    End Property
    Public Property Position_Switch_PT4() As Integer
        Get
            ' Position_Switch for set 4 is at 0x95E.
            Return formationData(Offset_Tactics_PT4 + 2) \ 5
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Tactics_PT4 + 2) = value * 5
        End Set
    End Property
    Public Property Attacking_Style_PT4() As Integer
        Get
            ' Attacking_Style for set 4 is at 0x95F.
            Return formationData(Offset_Tactics_PT4 + 3) \ 5
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Tactics_PT4 + 3) = value * 5
        End Set
    End Property
    Public Property Pressing_PT4() As Integer
        Get
            ' Pressing for set 4 is at 0x960.
            Return formationData(Offset_Tactics_PT4 + 4) \ 5
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Tactics_PT4 + 4) = value * 5
        End Set
    End Property
    Public Property Defensive_Line_PT4() As Integer
        Get
            ' Defensive_Line for set 4 is at 0x961.
            Return formationData(Offset_Tactics_PT4 + 5) \ 5
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Tactics_PT4 + 5) = value * 5
        End Set
    End Property
    ''' <summary>
    ''' Byte 0x962, the highest offset in the class. formationData must be longer than this for any
    ''' set 4 tactic to work.
    ''' </summary>
    Public Property Compactness_PT4() As Integer
        Get
            ' A block of exactly 0x962 bytes would serve every other member, yet this read would
            ' throw IndexOutOfRangeException.
            Return formationData(Offset_Tactics_PT4 + 6) \ 5
        End Get
        Set(ByVal value As Integer)
            ' Setting 51 stores 255, the highest value the byte can take. Setting 52 is rejected,
            ' and the byte keeps its old value.
            formationData(Offset_Tactics_PT4 + 6) = value * 5
        End Set
    End Property
End Class

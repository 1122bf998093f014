''' <summary>
''' Typed view over one formation record held in formationData; every offset below is a byte index
''' from the start of that array. The highest byte touched is Offset_Tactics_PB + 7 = 0x75F, so the
''' array needs at least 0x760 (1888) bytes for every property to work, and properties past the end
''' of a shorter array throw. Single-byte setters go through CByte, so with the default integer
''' overflow checks a value outside 0..255 throws OverflowException rather than wrapping.
''' </summary>
Public Class Formation11_OF

    ''' <summary>
    ''' Byte 0 is read two ways: as the low byte of IDTeam and as TeamID. Byte 1 is both the high
    ''' byte of IDTeam and IDActiv. Setting any of the three changes what the others return.
    ''' </summary>
    Private Offset_Team_ID As Integer = &H0
    Private Offset_IDActiv As Integer

    ''' <summary>
    ''' Start of the first name slot, directly after the two ID bytes at 0x0 and 0x1. TeamName,
    ''' which has no language suffix, uses it, and its 29-byte window covers 0x2..0x1E.
    ''' </summary>
    Private TeamName_English_Offset As Integer = &H2
    ''' <summary>
    ''' Length in bytes, not characters, of the part of each name slot that is read and cleared. The
    ''' slots start 0x48 (72) bytes apart, so bytes 29..71 of each slot are never touched here.
    ''' </summary>
    Private TeamNames_Lenght As Integer = 29

    ''' <summary>
    ''' Each language slot starts 0x48 after the previous one: 0x2 + 0x48 = 0x4A, 0x4A + 0x48 =
    ''' 0x92, and so on up to 0x512.
    ''' </summary>
    Private TeamName_French_Offset As Integer = &H4A
    ''' <summary>
    ''' Every language offset follows offset = 0x2 + k * 0x48, where k runs from 0 for the English
    ''' slot to 18 for TeamName_Unk_Offset. Here k = 2, so 0x2 + 0x90 = 0x92 (146).
    ''' </summary>
    Private TeamName_German_Offset As Integer = &H92
    ''' <summary>
    ''' k = 3: 0x2 + 0xD8 = 0xDA (218).
    ''' </summary>
    Private TeamName_Italian_Offset As Integer = &HDA
    Private TeamName_Spanish_Offset As Integer = &H122
    ''' <summary>
    ''' k = 5: 0x2 + 5 * 72 = 362 = 0x16A.
    ''' </summary>
    Private TeamName_Japanese_Offset As Integer = &H16A
    Private TeamName_Korean_Offset As Integer = &H1B2
    Private TeamName_Chinese_Offset As Integer = &H1FA
    ''' <summary>
    ''' k = 8: 0x2 + 8 * 72 = 578 = 0x242.
    ''' </summary>
    Private TeamName_USA_Offset As Integer = &H242
    Private TeamName_Polish_Offset As Integer = &H28A
    Private TeamName_Portugues_Offset As Integer = &H2D2
    Private TeamName_Mexican_Offset As Integer = &H31A
    ''' <summary>
    ''' k = 12: 0x2 + 12 * 72 = 866 = 0x362.
    ''' </summary>
    Private TeamName_Russian_Offset As Integer = &H362
    Private TeamName_Greek_Offset As Integer = &H3AA
    Private TeamName_Swedish_Offset As Integer = &H3F2
    Private TeamName_Dutch_Offset As Integer = &H43A
    ''' <summary>
    ''' k = 16: 0x2 + 16 * 72 = 1154 = 0x482.
    ''' </summary>
    Private TeamName_Brasilian_Offset As Integer = &H482
    Private TeamName_Turkish_Offset As Integer = &H4CA
    ''' <summary>
    ''' k = 18: 0x2 + 0x510 = 0x512 (1298). Its 29-byte window ends at 0x52E, so 0x52F..0x559 lie
    ''' between it and the abbreviation, and no property reads or writes them.
    ''' </summary>
    Private TeamName_Unk_Offset As Integer = &H512
    ''' <summary>
    ''' Starts one slot after TeamName_Unk_Offset (0x512 + 0x48) and is handled as 3 bytes. Bytes
    ''' 0x55D..0x55F, before the player order, are left alone.
    ''' </summary>
    Private TeamName_Abrev_Offset As Integer = &H55A
    ''' <summary>
    ''' 32 one-byte entries at 0x560..0x57F, read by Po1..Po32. They end exactly where
    ''' Offset_Rosters starts.
    ''' </summary>
    Private Offset_Players_Order As Integer = &H560

    ''' <summary>
    ''' 128 bytes at 0x580..0x5FF, handled only as a whole block by Rosters.
    ''' </summary>
    Private Offset_Rosters As Integer = &H580
    ''' <summary>
    ''' Four one-byte keys stored in the order B, A, Y, X: ModifierPlanJeuB is at +0 and
    ''' ModifierPlanJeuX at +3.
    ''' </summary>
    Private Offset_Strategy As Integer = &H600
    ''' <summary>
    ''' Four bytes at 0x604..0x607: DebordAC, then JoueurMontantAtt1..3.
    ''' </summary>
    Private Offset_Extra_Takers As Integer = &H604
    ''' <summary>
    ''' Seven bytes at 0x60C..0x612, in the order FKL, FKS, FK2, CKL, CKR, Penalties, Capitaine.
    ''' </summary>
    Private Offset_Takers As Integer = &H60C
    'relatif nouveau (P2011)
    Public Offset_Players_PositionXY_PA As Integer = &H5E4
    ''' <summary>
    ''' The plan A and plan B offsets are Public and not read-only. Changing one on an instance
    ''' moves every property of that instance that is built on it.
    ''' </summary>
    Public Offset_Players_Position_PA As Integer = &H5F8
    ''' <summary>
    ''' Eight raw tactic bytes at 0x694..0x69B, one more than the main tactics block.
    ''' </summary>
    Public Offset_Tactics_PA As Integer = &H694
    ''' <summary>
    ''' Ten X/Y byte pairs (20 bytes) for players 2 to 11; the goalkeeper has no pair. Player n's X
    ''' is at +2*(n-2) and its Y is the next byte. For example, player 7 uses +0xA and +0xB.
    ''' </summary>
    Private Offset_Players_PositionXY As Integer = &H618
    ''' <summary>
    ''' Plan B XY list: 20 bytes at 0x6A8..0x6BB, ending right where Offset_Players_Position_PB
    ''' begins.
    ''' </summary>
    Public Offset_Players_PositionXY_PB As Integer = &H6A8
    ''' <summary>
    ''' Eleven bytes: the goalkeeper is at +0 and player n is at +(n-1).
    ''' </summary>
    Private Offset_Players_Position As Integer = &H62C
    ''' <summary>
    ''' Eleven bytes at 0x6BC..0x6C6. The single byte 0x6C7 separates this list from the main
    ''' tactics at 0x6C8, and no property reads or writes it.
    ''' </summary>
    Public Offset_Players_Position_PB As Integer = &H6BC

    ''' <summary>
    ''' Seven tactic bytes read through a scale of 5 (see Player_Support). The plan blocks at
    ''' Offset_Tactics_PA and Offset_Tactics_PB hold unscaled bytes.
    ''' </summary>
    Private Offset_Tactics As Integer = &H6C8
    ''' <summary>
    ''' Eight raw bytes at 0x758..0x75F. Nothing is read or written between the end of the main
    ''' tactics at 0x6CE and this block, which covers 0x6CF..0x757.
    ''' </summary>
    Public Offset_Tactics_PB As Integer = &H758

    ''' <summary>
    ''' Starts empty, so every property throws until TeamByte is set. The field is Public because it
    ''' is the only way to read the edited record back; TeamByte has no getter.
    ''' </summary>
    Public formationData() As Byte = New Byte() {}
    ''' <summary>
    ''' Every other member depends on this assignment; the class itself never resizes formationData.
    ''' Assigning a second array moves the whole view to it, and the earlier array keeps whatever
    ''' edits were already made to it.
    ''' </summary>
    Public WriteOnly Property TeamByte() As Byte()
        Set(ByVal value As Byte())
            ' Keeps the caller's array reference without copying it. Every setter below edits that
            ' same array in place, and the caller sees the changes at once. After Nothing is
            ' assigned, every property throws.
            Me.formationData = value
        End Set
    End Property

    ''' <summary>
    ''' 16-bit view of bytes 0 and 1 in the machine byte order, which is little-endian on x86. For
    ''' example, bytes 0x2C 0x01 read as 300. The getter returns 0..65535.
    ''' </summary>
    Public Property IDTeam() As Integer
        Get
            ' ToUInt16 needs both bytes 0 and 1, so an array shorter than 2 bytes throws here. The
            ' UShort result widens to Integer without a sign, which is why the getter never
            ' returns a negative value, even after -1 was set.
            Return BitConverter.ToUInt16(Me.formationData, Me.Offset_Team_ID)
        End Get
        Set(ByVal value As Integer)
            ' Copies only the first two of the four bytes BitConverter.GetBytes returns for an
            ' Integer. On little-endian hardware the value is therefore kept modulo 65536 and no
            ' overflow is raised: 70000 is stored as 4464, and -1 reads back as 65535.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Me.formationData, Me.Offset_Team_ID, 2)
        End Set
    End Property

    ''' <summary>
    ''' The low byte of IDTeam alone. Setting it leaves byte 1, and so the high part of IDTeam,
    ''' unchanged. With IDTeam = 300 this reads 44.
    ''' </summary>
    Public Property TeamID() As Integer
        Get
            ' Widening a Byte to Integer gives 0..255 with no sign extension, so byte 0xFF reads
            ' as 255, not -1.
            Return Me.formationData(Me.Offset_Team_ID)
        End Get
        Set(ByVal value As Integer)
            ' Unlike the IDTeam setter, which keeps values modulo 65536, CByte here throws
            ' OverflowException for 300 instead of storing 44. A full 16-bit id therefore has to
            ' be written through IDTeam.
            Me.formationData(Me.Offset_Team_ID) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' The same byte as the high part of IDTeam. With IDTeam = 300 this reads 1, and setting it to
    ''' 2 makes IDTeam read 2 * 256 + 44 = 556.
    ''' </summary>
    Public Property IDActiv() As Integer
        Get
            ' The index is written as Offset_Team_ID + 1, so it always follows the high byte of
            ' IDTeam. With bytes 0x2C 0x01 it returns 1.
            Return Me.formationData(Me.Offset_Team_ID + 1)
        End Get
        Set(ByVal value As Integer)
            ' Writing here changes IDTeam by a multiple of 256 while TeamID stays the same. For
            ' example, setting 0 on a record whose IDTeam is 300 leaves IDTeam at 44.
            Me.formationData(Me.Offset_Team_ID + 1) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Name held in the slot at 0x2. Every other TeamName_ property repeats this code with its own
    ''' offset, so the rules below apply to all of them.
    ''' </summary>
    Public Property TeamName() As String
        Get
            ' Decodes the whole 29-byte window, then keeps only the text before the first NUL.
            ' Split always returns at least one element, so an all-zero slot gives "". A name that
            ' fills all 29 bytes has no NUL and is returned whole. A multi-byte character cut at
            ' byte 29 decodes as U+FFFD.
            Dim splitted() As String = (New System.Text.UTF8Encoding()).GetString(Me.formationData, Me.TeamName_English_Offset, Me.TeamNames_Lenght).Split(ChrW(0))
            ' Element 0 is the text before the first NUL, and everything after it in the window is
            ' ignored. For the bytes 41 42 00 43 44 the result is "AB", and a window whose first
            ' byte is 0 reads as "" even if later bytes are set.
            Return splitted(0)
        End Get
        Set(ByVal value As String)
            ' The window is cleared first so that a shorter name is followed by a NUL. Writing
            ' "Lyon" over "Marseille" without this step would leave "Lyonseille", because the
            ' getter reads up to the first NUL.
            For i As Integer = Me.TeamName_English_Offset To Me.TeamName_English_Offset + Me.TeamNames_Lenght - 1 Step 1
                ' The To bound is inclusive, so Offset + 29 - 1 gives exactly 29 iterations. For
                ' this slot it zeroes 0x2..0x1E and leaves 0x1F onward alone.
                Me.formationData(i) = CByte(0)
            Next
            ' The byte count comes from UTF-8, not from the window size. ASCII takes 1 byte per
            ' character, Cyrillic and Greek take 2, and most Chinese, Japanese and Korean
            ' characters take 3. A name keeps a terminating NUL inside the 29 bytes only up to 28
            ' encoded bytes, for example 14 Cyrillic letters or 9 CJK characters; a longer one is
            ' cut to the 29 bytes at a character boundary.
            Stadium11.WriteName(value, Me.formationData, Me.TeamName_English_Offset, Me.TeamNames_Lenght)
        End Set
    End Property

    ''' <summary>
    ''' Slot k = 1. The getter and setter work on 0x4A..0x66 and follow the same decode, clear and
    ''' write steps as TeamName.
    ''' </summary>
    Public Property TeamName_French() As String
        Get
            ' A new UTF8Encoding is built on every call. With its default settings it replaces
            ' invalid byte sequences instead of throwing, so damaged name bytes still yield a
            ' string.
            Dim splitted() As String = (New System.Text.UTF8Encoding()).GetString(Me.formationData, Me.TeamName_French_Offset, Me.TeamNames_Lenght).Split(ChrW(0))
            Return splitted(0)
        End Get
        Set(ByVal value As String)
            ' Zeroes 0x4A..0x66 before the write. Without this loop, a shorter name would be
            ' followed by the tail of the previous one.
            For i As Integer = Me.TeamName_French_Offset To Me.TeamName_French_Offset + Me.TeamNames_Lenght - 1 Step 1
                Me.formationData(i) = CByte(0)
            Next
            ' The offset and length passed here must stay in step with the clearing loop above and
            ' with the getter. Changing only one of the three would make the write, the clear and
            ' the read cover different bytes.
            Stadium11.WriteName(value, Me.formationData, Me.TeamName_French_Offset, Me.TeamNames_Lenght)
        End Set
    End Property

    ''' <summary>
    ''' Slot k = 2, window 0x92..0xAE.
    ''' </summary>
    Public Property TeamName_German() As String
        Get
            ' Letters such as ö take 2 bytes in UTF-8, so a 15-letter word with one ö is read from
            ' 16 bytes of this window.
            Dim splitted() As String = (New System.Text.UTF8Encoding()).GetString(Me.formationData, Me.TeamName_German_Offset, Me.TeamNames_Lenght).Split(ChrW(0))
            Return splitted(0)
        End Get
        Set(ByVal value As String)
            ' Clears 0x92..0xAE, the same 29 bytes the getter decodes.
            For i As Integer = Me.TeamName_German_Offset To Me.TeamName_German_Offset + Me.TeamNames_Lenght - 1 Step 1
                Me.formationData(i) = CByte(0)
            Next
            Stadium11.WriteName(value, Me.formationData, Me.TeamName_German_Offset, Me.TeamNames_Lenght)
        End Set
    End Property

    ''' <summary>
    ''' Slot k = 3, window 0xDA..0xF6.
    ''' </summary>
    Public Property TeamName_Italian() As String
        Get
            ' The window ends at 0xF6, so bytes 0xF7..0x121 of this 0x48-byte slot are neither
            ' decoded here nor cleared by the setter.
            Dim splitted() As String = (New System.Text.UTF8Encoding()).GetString(Me.formationData, Me.TeamName_Italian_Offset, Me.TeamNames_Lenght).Split(ChrW(0))
            Return splitted(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = Me.TeamName_Italian_Offset To Me.TeamName_Italian_Offset + Me.TeamNames_Lenght - 1 Step 1
                Me.formationData(i) = CByte(0)
            Next
            Stadium11.WriteName(value, Me.formationData, Me.TeamName_Italian_Offset, Me.TeamNames_Lenght)
        End Set
    End Property

    ''' <summary>
    ''' Slot k = 4, window 0x122..0x13E.
    ''' </summary>
    Public Property TeamName_Spanish() As String
        Get
            ' An ñ takes 2 bytes, so a 28-character name containing one ñ already fills all 29
            ' bytes and reads back with no NUL to stop at.
            Dim splitted() As String = (New System.Text.UTF8Encoding()).GetString(Me.formationData, Me.TeamName_Spanish_Offset, Me.TeamNames_Lenght).Split(ChrW(0))
            Return splitted(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = Me.TeamName_Spanish_Offset To Me.TeamName_Spanish_Offset + Me.TeamNames_Lenght - 1 Step 1
                Me.formationData(i) = CByte(0)
            Next
            Stadium11.WriteName(value, Me.formationData, Me.TeamName_Spanish_Offset, Me.TeamNames_Lenght)
        End Set
    End Property

    ''' <summary>
    ''' Slot k = 5, window 0x16A..0x186.
    ''' </summary>
    Public Property TeamName_Japanese() As String
        Get
            ' In UTF-8 a 0x00 byte only ever encodes U+0000, so splitting on ChrW(0) can never cut
            ' a multi-byte kana or kanji character in half.
            Dim splitted() As String = (New System.Text.UTF8Encoding()).GetString(Me.formationData, Me.TeamName_Japanese_Offset, Me.TeamNames_Lenght).Split(ChrW(0))
            Return splitted(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = Me.TeamName_Japanese_Offset To Me.TeamName_Japanese_Offset + Me.TeamNames_Lenght - 1 Step 1
                Me.formationData(i) = CByte(0)
            Next
            Stadium11.WriteName(value, Me.formationData, Me.TeamName_Japanese_Offset, Me.TeamNames_Lenght)
        End Set
    End Property

    ''' <summary>
    ''' Slot k = 6, window 0x1B2..0x1CE.
    ''' </summary>
    Public Property TeamName_Korean() As String
        Get
            Dim splitted() As String = (New System.Text.UTF8Encoding()).GetString(Me.formationData, Me.TeamName_Korean_Offset, Me.TeamNames_Lenght).Split(ChrW(0))
            Return splitted(0)
        End Get
        Set(ByVal value As String)
            ' If formationData ends inside this window, the loop zeroes the bytes that exist and
            ' then throws IndexOutOfRangeException. Those bytes stay cleared, and WriteName is
            ' never reached.
            For i As Integer = Me.TeamName_Korean_Offset To Me.TeamName_Korean_Offset + Me.TeamNames_Lenght - 1 Step 1
                Me.formationData(i) = CByte(0)
            Next
            Stadium11.WriteName(value, Me.formationData, Me.TeamName_Korean_Offset, Me.TeamNames_Lenght)
        End Set
    End Property

    ''' <summary>
    ''' Slot k = 7, window 0x1FA..0x216.
    ''' </summary>
    Public Property TeamName_Chinese() As String
        Get
            ' GetString is given the offset and a count of 29. An array shorter than 0x217 bytes
            ' makes it throw before Split runs.
            Dim splitted() As String = (New System.Text.UTF8Encoding()).GetString(Me.formationData, Me.TeamName_Chinese_Offset, Me.TeamNames_Lenght).Split(ChrW(0))
            Return splitted(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = Me.TeamName_Chinese_Offset To Me.TeamName_Chinese_Offset + Me.TeamNames_Lenght - 1 Step 1
                Me.formationData(i) = CByte(0)
            Next
            Stadium11.WriteName(value, Me.formationData, Me.TeamName_Chinese_Offset, Me.TeamNames_Lenght)
        End Set
    End Property

    ''' <summary>
    ''' Slot k = 8, window 0x242..0x25E.
    ''' </summary>
    Public Property TeamName_USA() As String
        Get
            ' No trimming is done, so leading or trailing spaces stored in the slot are returned
            ' as part of the name.
            Dim splitted() As String = (New System.Text.UTF8Encoding()).GetString(Me.formationData, Me.TeamName_USA_Offset, Me.TeamNames_Lenght).Split(ChrW(0))
            Return splitted(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = Me.TeamName_USA_Offset To Me.TeamName_USA_Offset + Me.TeamNames_Lenght - 1 Step 1
                Me.formationData(i) = CByte(0)
            Next
            Stadium11.WriteName(value, Me.formationData, Me.TeamName_USA_Offset, Me.TeamNames_Lenght)
        End Set
    End Property

    ''' <summary>
    ''' Slot k = 9, window 0x28A..0x2A6.
    ''' </summary>
    Public Property TeamName_Polish() As String
        Get
            Dim splitted() As String = (New System.Text.UTF8Encoding()).GetString(Me.formationData, Me.TeamName_Polish_Offset, Me.TeamNames_Lenght).Split(ChrW(0))
            Return splitted(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = Me.TeamName_Polish_Offset To Me.TeamName_Polish_Offset + Me.TeamNames_Lenght - 1 Step 1
                Me.formationData(i) = CByte(0)
            Next
            Stadium11.WriteName(value, Me.formationData, Me.TeamName_Polish_Offset, Me.TeamNames_Lenght)
        End Set
    End Property

    ''' <summary>
    ''' Slot k = 10, window 0x2D2..0x2EE.
    ''' </summary>
    Public Property TeamName_Portugues() As String
        Get
            Dim splitted() As String = (New System.Text.UTF8Encoding()).GetString(Me.formationData, Me.TeamName_Portugues_Offset, Me.TeamNames_Lenght).Split(ChrW(0))
            Return splitted(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = Me.TeamName_Portugues_Offset To Me.TeamName_Portugues_Offset + Me.TeamNames_Lenght - 1 Step 1
                Me.formationData(i) = CByte(0)
            Next
            Stadium11.WriteName(value, Me.formationData, Me.TeamName_Portugues_Offset, Me.TeamNames_Lenght)
        End Set
    End Property

    ''' <summary>
    ''' Slot k = 11, window 0x31A..0x336.
    ''' </summary>
    Public Property TeamName_Mexican() As String
        Get
            Dim splitted() As String = (New System.Text.UTF8Encoding()).GetString(Me.formationData, Me.TeamName_Mexican_Offset, Me.TeamNames_Lenght).Split(ChrW(0))
            Return splitted(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = Me.TeamName_Mexican_Offset To Me.TeamName_Mexican_Offset + Me.TeamNames_Lenght - 1 Step 1
                Me.formationData(i) = CByte(0)
            Next
            Stadium11.WriteName(value, Me.formationData, Me.TeamName_Mexican_Offset, Me.TeamNames_Lenght)
        End Set
    End Property

    ''' <summary>
    ''' Slot k = 12, window 0x362..0x37E. Cyrillic letters take 2 bytes each, so 14 of them use 28
    ''' bytes.
    ''' </summary>
    Public Property TeamName_Russian() As String
        Get
            Dim splitted() As String = (New System.Text.UTF8Encoding()).GetString(Me.formationData, Me.TeamName_Russian_Offset, Me.TeamNames_Lenght).Split(ChrW(0))
            Return splitted(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = Me.TeamName_Russian_Offset To Me.TeamName_Russian_Offset + Me.TeamNames_Lenght - 1 Step 1
                Me.formationData(i) = CByte(0)
            Next
            Stadium11.WriteName(value, Me.formationData, Me.TeamName_Russian_Offset, Me.TeamNames_Lenght)
        End Set
    End Property

    ''' <summary>
    ''' Slot k = 13, window 0x3AA..0x3C6.
    ''' </summary>
    Public Property TeamName_Greek() As String
        Get
            Dim splitted() As String = (New System.Text.UTF8Encoding()).GetString(Me.formationData, Me.TeamName_Greek_Offset, Me.TeamNames_Lenght).Split(ChrW(0))
            Return splitted(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = Me.TeamName_Greek_Offset To Me.TeamName_Greek_Offset + Me.TeamNames_Lenght - 1 Step 1
                Me.formationData(i) = CByte(0)
            Next
            Stadium11.WriteName(value, Me.formationData, Me.TeamName_Greek_Offset, Me.TeamNames_Lenght)
        End Set
    End Property

    ''' <summary>
    ''' Slot k = 14, window 0x3F2..0x40E.
    ''' </summary>
    Public Property TeamName_Swedish() As String
        Get
            Dim splitted() As String = (New System.Text.UTF8Encoding()).GetString(Me.formationData, Me.TeamName_Swedish_Offset, Me.TeamNames_Lenght).Split(ChrW(0))
            Return splitted(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = Me.TeamName_Swedish_Offset To Me.TeamName_Swedish_Offset + Me.TeamNames_Lenght - 1 Step 1
                Me.formationData(i) = CByte(0)
            Next
            Stadium11.WriteName(value, Me.formationData, Me.TeamName_Swedish_Offset, Me.TeamNames_Lenght)
        End Set
    End Property

    ''' <summary>
    ''' Slot k = 15, window 0x43A..0x456.
    ''' </summary>
    Public Property TeamName_Dutch() As String
        Get
            Dim splitted() As String = (New System.Text.UTF8Encoding()).GetString(Me.formationData, Me.TeamName_Dutch_Offset, Me.TeamNames_Lenght).Split(ChrW(0))
            Return splitted(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = Me.TeamName_Dutch_Offset To Me.TeamName_Dutch_Offset + Me.TeamNames_Lenght - 1 Step 1
                Me.formationData(i) = CByte(0)
            Next
            Stadium11.WriteName(value, Me.formationData, Me.TeamName_Dutch_Offset, Me.TeamNames_Lenght)
        End Set
    End Property

    ''' <summary>
    ''' Slot k = 16, window 0x482..0x49E.
    ''' </summary>
    Public Property TeamName_Brasilian() As String
        Get
            Dim splitted() As String = (New System.Text.UTF8Encoding()).GetString(Me.formationData, Me.TeamName_Brasilian_Offset, Me.TeamNames_Lenght).Split(ChrW(0))
            Return splitted(0)
        End Get
        Set(ByVal value As String)
            For i As Integer = Me.TeamName_Brasilian_Offset To Me.TeamName_Brasilian_Offset + Me.TeamNames_Lenght - 1 Step 1
                Me.formationData(i) = CByte(0)
            Next
            Stadium11.WriteName(value, Me.formationData, Me.TeamName_Brasilian_Offset, Me.TeamNames_Lenght)
        End Set
    End Property

    ''' <summary>
    ''' Slot k = 17, window 0x4CA..0x4E6.
    ''' </summary>
    Public Property TeamName_Turkish() As String
        Get
            Dim splitted() As String = (New System.Text.UTF8Encoding()).GetString(Me.formationData, Me.TeamName_Turkish_Offset, Me.TeamNames_Lenght).Split(ChrW(0))
            Return splitted(0)
        End Get
        Set(ByVal value As String)
            ' On an array of 0x4D0 bytes this loop zeroes 0x4CA..0x4CF and then throws at 0x4D0,
            ' leaving the slot partly cleared.
            For i As Integer = Me.TeamName_Turkish_Offset To Me.TeamName_Turkish_Offset + Me.TeamNames_Lenght - 1 Step 1
                Me.formationData(i) = CByte(0)
            Next
            Stadium11.WriteName(value, Me.formationData, Me.TeamName_Turkish_Offset, Me.TeamNames_Lenght)
        End Set
    End Property

    ''' <summary>
    ''' Slot at 0x512, directly after the Turkish one, with the same rules as TeamName.
    ''' </summary>
    Public Property TeamName_Unk() As String
        Get
            ' Window 0x512..0x52E. All 19 name properties, English through this one, read their
            ' length from TeamNames_Lenght. Raising it past 0x48 would make each window run into
            ' the next slot.
            Dim splitted() As String = (New System.Text.UTF8Encoding()).GetString(Me.formationData, Me.TeamName_Unk_Offset, Me.TeamNames_Lenght).Split(ChrW(0))
            Return splitted(0)
        End Get
        Set(ByVal value As String)
            ' Clears 0x512..0x52E. Bytes after 0x52E keep their contents.
            For i As Integer = Me.TeamName_Unk_Offset To Me.TeamName_Unk_Offset + Me.TeamNames_Lenght - 1 Step 1
                Me.formationData(i) = CByte(0)
            Next
            Stadium11.WriteName(value, Me.formationData, Me.TeamName_Unk_Offset, Me.TeamNames_Lenght)
        End Set
    End Property
    ''' <summary>
    ''' Three-byte window. Three ASCII letters fill it with no NUL and are returned as written; a
    ''' shorter value is NUL-padded by the clearing loop.
    ''' </summary>
    Public Property TeamAbrev() As String
        Get
            ' Decodes 0x55A..0x55C. If the third byte starts a multi-byte character that does not
            ' fit, that partial sequence decodes as U+FFFD rather than throwing.
            Dim splitted() As String = (New System.Text.UTF8Encoding()).GetString(Me.formationData, Me.TeamName_Abrev_Offset, 3).Split(ChrW(0))
            Return splitted(0)
        End Get
        Set(ByVal value As String)
            ' Clears exactly the three bytes 0x55A..0x55C, using the literal 3 instead of
            ' TeamNames_Lenght.
            For i As Integer = Me.TeamName_Abrev_Offset To Me.TeamName_Abrev_Offset + 3 - 1 Step 1
                Me.formationData(i) = CByte(0)
            Next
            ' Only whole characters that fit in the 3-byte window are written; a single Cyrillic
            ' letter already takes 2 of them.
            Stadium11.WriteName(value, Me.formationData, Me.TeamName_Abrev_Offset, 3)
        End Set
    End Property
    ''' <summary>
    ''' Po1 is the entry at +0, so PoN reads offset N-1. Po32 is at +0x1F = 0x57F, the last byte
    ''' before the roster block. Getters return 0..255.
    ''' </summary>
    Public Property Po1() As Integer
        Get
            ' Absolute byte 0x560. The raw byte is returned with no lookup or check, so whatever
            ' value is stored reads back unchanged.
            Return Me.formationData(Me.Offset_Players_Order)
        End Get
        Set(ByVal value As Integer)
            ' Each Po setter writes one byte and looks at no other entry. Storing the same value
            ' in Po1 and Po2 is accepted.
            Me.formationData(Me.Offset_Players_Order) = CByte(value)
        End Set
    End Property
    Public Property Po2() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Order + &H1)
        End Get
        Set(ByVal value As Integer)
            ' CByte(-1) throws OverflowException instead of storing 255, so the byte keeps its old
            ' value.
            Me.formationData(Me.Offset_Players_Order + &H1) = CByte(value)
        End Set
    End Property
    Public Property Po3() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Order + &H2)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &H2) = CByte(value)
        End Set
    End Property
    Public Property Po4() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Order + &H3)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &H3) = CByte(value)
        End Set
    End Property
    Public Property Po5() As Integer
        Get
            ' Absolute byte 0x564.
            Return Me.formationData(Me.Offset_Players_Order + &H4)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &H4) = CByte(value)
        End Set
    End Property
    Public Property Po6() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Order + &H5)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &H5) = CByte(value)
        End Set
    End Property
    Public Property Po7() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Order + &H6)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &H6) = CByte(value)
        End Set
    End Property
    Public Property Po8() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Order + &H7)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &H7) = CByte(value)
        End Set
    End Property
    Public Property Po9() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Order + &H8)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &H8) = CByte(value)
        End Set
    End Property
    Public Property Po10() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Order + &H9)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &H9) = CByte(value)
        End Set
    End Property
    Public Property Po11() As Integer
        Get
            ' Absolute byte 0x56A.
            Return Me.formationData(Me.Offset_Players_Order + &HA)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &HA) = CByte(value)
        End Set
    End Property
    Public Property Po12() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Order + &HB)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &HB) = CByte(value)
        End Set
    End Property
    Public Property Po13() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Order + &HC)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &HC) = CByte(value)
        End Set
    End Property
    Public Property Po14() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Order + &HD)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &HD) = CByte(value)
        End Set
    End Property
    Public Property Po15() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Order + &HE)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &HE) = CByte(value)
        End Set
    End Property
    Public Property Po16() As Integer
        Get
            ' Absolute byte 0x56F, the last of the first 16 entries. Po17..Po32 cover
            ' 0x570..0x57F.
            Return Me.formationData(Me.Offset_Players_Order + &HF)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &HF) = CByte(value)
        End Set
    End Property
    Public Property Po17() As Integer
        Get
            ' Absolute byte 0x570.
            Return Me.formationData(Me.Offset_Players_Order + &H10)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &H10) = CByte(value)
        End Set
    End Property
    Public Property Po18() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Order + &H11)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &H11) = CByte(value)
        End Set
    End Property
    Public Property Po19() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Order + &H12)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &H12) = CByte(value)
        End Set
    End Property
    Public Property Po20() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Order + &H13)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &H13) = CByte(value)
        End Set
    End Property
    Public Property Po21() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Order + &H14)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &H14) = CByte(value)
        End Set
    End Property
    Public Property Po22() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Order + &H15)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &H15) = CByte(value)
        End Set
    End Property
    Public Property Po23() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Order + &H16)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &H16) = CByte(value)
        End Set
    End Property
    Public Property Po24() As Integer
        Get
            ' Absolute byte 0x577.
            Return Me.formationData(Me.Offset_Players_Order + &H17)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &H17) = CByte(value)
        End Set
    End Property
    Public Property Po25() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Order + &H18)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &H18) = CByte(value)
        End Set
    End Property
    Public Property Po26() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Order + &H19)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &H19) = CByte(value)
        End Set
    End Property
    Public Property Po27() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Order + &H1A)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &H1A) = CByte(value)
        End Set
    End Property
    Public Property Po28() As Integer
        Get
            ' Absolute byte 0x57B.
            Return Me.formationData(Me.Offset_Players_Order + &H1B)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &H1B) = CByte(value)
        End Set
    End Property
    Public Property Po29() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Order + &H1C)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &H1C) = CByte(value)
        End Set
    End Property
    Public Property Po30() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Order + &H1D)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &H1D) = CByte(value)
        End Set
    End Property
    Public Property Po31() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Order + &H1E)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &H1E) = CByte(value)
        End Set
    End Property
    Public Property Po32() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Order + &H1F)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Order + &H1F) = CByte(value)
        End Set
    End Property

    'Modifier Plan de Jeu (L2/R2 + touches) 
    Public Property ModifierPlanJeuB() As Integer
        Get
            ' Absolute byte 0x600, the first byte after the roster block that ends at 0x5FF.
            Return Me.formationData(Me.Offset_Strategy)
        End Get
        Set(ByVal value As Integer)
            ' Accepts 0..255. The four keys are not checked against each other, so two of them can
            ' hold the same byte.
            Me.formationData(Me.Offset_Strategy) = CByte(value)
        End Set
    End Property

    Public Property ModifierPlanJeuA() As Integer
        Get
            ' Absolute byte 0x601, key A.
            Return Me.formationData(Me.Offset_Strategy + &H1)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Strategy + &H1) = CByte(value)
        End Set
    End Property

    Public Property ModifierPlanJeuY() As Integer
        Get
            ' Absolute byte 0x602, key Y.
            Return Me.formationData(Me.Offset_Strategy + &H2)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Strategy + &H2) = CByte(value)
        End Set
    End Property

    Public Property ModifierPlanJeuX() As Integer
        Get
            ' Absolute byte 0x603, key X. The next byte, 0x604, is DebordAC, so the strategy and
            ' extra-taker blocks are contiguous.
            Return Me.formationData(Me.Offset_Strategy + &H3)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Strategy + &H3) = CByte(value)
        End Set
    End Property

    Public Property FKL() As Integer
        Get
            ' Absolute byte 0x60C. Bytes 0x608..0x60B, between the extra takers and this block,
            ' are read and written by no property.
            Return Me.formationData(Me.Offset_Takers)
        End Get
        Set(ByVal value As Integer)
            ' Taker bytes are stored as given. Nothing compares them with the Po entries or the
            ' roster contents.
            Me.formationData(Me.Offset_Takers) = CByte(value)
        End Set
    End Property

    Public Property FKS() As Integer
        Get
            ' Absolute byte 0x60D.
            Return Me.formationData(Me.Offset_Takers + &H1)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Takers + &H1) = CByte(value)
        End Set
    End Property

    Public Property FK2() As Integer
        Get
            ' Absolute byte 0x60E.
            Return Me.formationData(Me.Offset_Takers + &H2)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Takers + &H2) = CByte(value)
        End Set
    End Property

    Public Property CKL() As Integer
        Get
            ' Absolute byte 0x60F.
            Return Me.formationData(Me.Offset_Takers + &H3)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Takers + &H3) = CByte(value)
        End Set
    End Property

    Public Property CKR() As Integer
        Get
            ' Absolute byte 0x610.
            Return Me.formationData(Me.Offset_Takers + &H4)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Takers + &H4) = CByte(value)
        End Set
    End Property

    Public Property Penalties() As Integer
        Get
            ' Absolute byte 0x611.
            Return Me.formationData(Me.Offset_Takers + &H5)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Takers + &H5) = CByte(value)
        End Set
    End Property

    Public Property Capitaine() As Integer
        Get
            ' Absolute byte 0x612, the last taker byte. Bytes 0x613..0x617, up to the XY list at
            ' 0x618, are not touched.
            Return Me.formationData(Me.Offset_Takers + &H6)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Takers + &H6) = CByte(value)
        End Set
    End Property

    Public Property DebordAC() As Integer
        Get
            ' Absolute byte 0x604.
            Return Me.formationData(Me.Offset_Extra_Takers)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Extra_Takers) = CByte(value)
        End Set
    End Property
    Public Property JoueurMontantAtt1() As Integer
        Get
            ' Absolute byte 0x605.
            Return Me.formationData(Me.Offset_Extra_Takers + &H1)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Extra_Takers + &H1) = CByte(value)
        End Set
    End Property
    Public Property JoueurMontantAtt2() As Integer
        Get
            ' Absolute byte 0x606.
            Return Me.formationData(Me.Offset_Extra_Takers + &H2)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Extra_Takers + &H2) = CByte(value)
        End Set
    End Property
    Public Property JoueurMontantAtt3() As Integer
        Get
            ' Absolute byte 0x607, the last byte of the extra-taker block.
            Return Me.formationData(Me.Offset_Extra_Takers + &H3)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Extra_Takers + &H3) = CByte(value)
        End Set
    End Property
    ''' <summary>
    ''' The first XY pair belongs to player 2, not the goalkeeper. See Offset_Players_PositionXY for
    ''' the index rule.
    ''' </summary>
    Public Property PlayerPosition2X() As Integer
        Get
            ' Absolute byte 0x618.
            Return Me.formationData(Me.Offset_Players_PositionXY)
        End Get
        Set(ByVal value As Integer)
            ' X and Y are separate bytes. Setting X alone leaves Y as it was, so moving a player
            ' takes both setters.
            Me.formationData(Me.Offset_Players_PositionXY) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition2Y() As Integer
        Get
            ' Absolute byte 0x619.
            Return Me.formationData(Me.Offset_Players_PositionXY + &H1)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY + &H1) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition3X() As Integer
        Get
            ' Absolute byte 0x61A: 0x618 + 2 * (3 - 2).
            Return Me.formationData(Me.Offset_Players_PositionXY + &H2)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY + &H2) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition3Y() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY + &H3)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY + &H3) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition4X() As Integer
        Get
            ' Absolute byte 0x61C.
            Return Me.formationData(Me.Offset_Players_PositionXY + &H4)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY + &H4) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition4Y() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY + &H5)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY + &H5) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition5X() As Integer
        Get
            ' Absolute byte 0x61E.
            Return Me.formationData(Me.Offset_Players_PositionXY + &H6)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY + &H6) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition5Y() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY + &H7)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY + &H7) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition6X() As Integer
        Get
            ' Absolute byte 0x620.
            Return Me.formationData(Me.Offset_Players_PositionXY + &H8)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY + &H8) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition6Y() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY + &H9)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY + &H9) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition7X() As Integer
        Get
            ' Absolute byte 0x622.
            Return Me.formationData(Me.Offset_Players_PositionXY + &HA)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY + &HA) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition7Y() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY + &HB)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY + &HB) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition8X() As Integer
        Get
            ' Absolute byte 0x624.
            Return Me.formationData(Me.Offset_Players_PositionXY + &HC)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY + &HC) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition8Y() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY + &HD)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY + &HD) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition9X() As Integer
        Get
            ' Absolute byte 0x626.
            Return Me.formationData(Me.Offset_Players_PositionXY + &HE)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY + &HE) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition9Y() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY + &HF)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY + &HF) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition10X() As Integer
        Get
            ' Absolute byte 0x628.
            Return Me.formationData(Me.Offset_Players_PositionXY + &H10)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY + &H10) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition10Y() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY + &H11)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY + &H11) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition11X() As Integer
        Get
            ' Absolute byte 0x62A: 0x618 + 2 * (11 - 2) = 0x618 + 18.
            Return Me.formationData(Me.Offset_Players_PositionXY + &H12)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY + &H12) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition11Y() As Integer
        Get
            ' Absolute byte 0x62B, the last XY byte. The very next byte, 0x62C, is
            ' PlayerPositionGK.
            Return Me.formationData(Me.Offset_Players_PositionXY + &H13)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY + &H13) = CByte(value)
        End Set
    End Property
    ''' <summary>
    ''' The goalkeeper is at +0 and PlayerPositionN at +(N-1). Numbering here is therefore shifted
    ''' by one against the XY list, where player 2 sits at +0.
    ''' </summary>
    Public Property PlayerPositionGK() As Integer
        Get
            ' Absolute byte 0x62C.
            Return Me.formationData(Me.Offset_Players_Position)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition2() As Integer
        Get
            ' Absolute byte 0x62D. Player 2's position is at +1 here, but its X coordinate is at
            ' +0 in the XY list.
            Return Me.formationData(Me.Offset_Players_Position + &H1)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position + &H1) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition3() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Position + &H2)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position + &H2) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition4() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Position + &H3)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position + &H3) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition5() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Position + &H4)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position + &H4) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition6() As Integer
        Get
            ' Absolute byte 0x631.
            Return Me.formationData(Me.Offset_Players_Position + &H5)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position + &H5) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition7() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Position + &H6)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position + &H6) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition8() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Position + &H7)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position + &H7) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition9() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Position + &H8)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position + &H8) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition10() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Position + &H9)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position + &H9) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition11() As Integer
        Get
            ' Absolute byte 0x636, the last of the 11 entries. Bytes 0x637..0x693, up to the plan
            ' A tactics, are not touched.
            Return Me.formationData(Me.Offset_Players_Position + &HA)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position + &HA) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Stored as value * 5 and read back with integer division. The settable range is 0..51, since
    ''' 51 * 5 = 255 and 52 makes CByte throw. A stored byte that is not a multiple of 5 loses its
    ''' remainder: 37 reads as 7 and is written back as 35.
    ''' </summary>
    Public Property Player_Support() As Integer
        Get
            ' Absolute byte 0x6C8. Byte 255 reads as 51, and bytes 0..4 all read as 0.
            Return Me.formationData(Me.Offset_Tactics) \ 5
        End Get
        Set(ByVal value As Integer)
            ' Value 0 stores 0 and value 20 stores 100. Any negative value gives a negative
            ' product, and CByte throws.
            Me.formationData(Me.Offset_Tactics) = CByte(value * 5)
        End Set
    End Property
    ''' <summary>
    ''' Inverted scale: the byte holds (20 - value) * 5, so value 20 stores 0 and value 0 stores
    ''' 100. A value above 20 gives a negative product and CByte throws; so does any value below
    ''' -31, because (20 + 32) * 5 = 260. A stored byte above 100 reads as a negative value, for
    ''' example 120 reads as 20 - 24 = -4.
    ''' </summary>
    Public Property Support_Range() As Integer
        Get
            ' Absolute byte 0x6C9. Byte 0 reads as 20, byte 50 as 10, and byte 100 as 0.
            Return 20 - (Me.formationData(Me.Offset_Tactics + &H1) \ 5)
        End Get
        Set(ByVal value As Integer)
            ' The subtraction happens before the multiplication, so value 13 stores (20 - 13) * 5
            ' = 35, and reading 35 gives 20 - 7 = 13 again.
            Me.formationData(Me.Offset_Tactics + &H1) = CByte((20 - value) * 5)
        End Set
    End Property
    ''' <summary>
    ''' Position_Switch, Attacking_Style, Pressing and Defensive_Line use the same * 5 scale and the
    ''' same 0..51 range as Player_Support.
    ''' </summary>
    Public Property Position_Switch() As Integer
        Get
            ' Absolute byte 0x6CA. Byte 64 reads as 12 and is written back as 60.
            Return Me.formationData(Me.Offset_Tactics + &H2) \ 5
        End Get
        Set(ByVal value As Integer)
            ' Value 51 stores 255, the largest accepted value.
            Me.formationData(Me.Offset_Tactics + &H2) = CByte(value * 5)
        End Set
    End Property
    Public Property Attacking_Style() As Integer
        Get
            ' Absolute byte 0x6CB.
            Return Me.formationData(Me.Offset_Tactics + &H3) \ 5
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Tactics + &H3) = CByte(value * 5)
        End Set
    End Property

    Public Property Pressing() As Integer
        Get
            ' Absolute byte 0x6CC.
            Return Me.formationData(Me.Offset_Tactics + &H4) \ 5
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Tactics + &H4) = CByte(value * 5)
        End Set
    End Property

    Public Property Defensive_Line() As Integer
        Get
            ' Absolute byte 0x6CD.
            Return Me.formationData(Me.Offset_Tactics + &H5) \ 5
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Tactics + &H5) = CByte(value * 5)
        End Set
    End Property

    ''' <summary>
    ''' Inverted in the same way as Support_Range: the byte holds (20 - value) * 5.
    ''' </summary>
    Public Property Compactness() As Integer
        Get
            ' Absolute byte 0x6CE, the last main tactic byte. Bytes 35 and 37 both read as 13
            ' because of the integer division.
            Return 20 - (Me.formationData(Me.Offset_Tactics + &H6) \ 5)
        End Get
        Set(ByVal value As Integer)
            ' Value 21 gives (20 - 21) * 5 = -5, and CByte throws. Value 20 stores 0.
            Me.formationData(Me.Offset_Tactics + &H6) = CByte((20 - value) * 5)
        End Set
    End Property
    ''' <summary>
    ''' The getter returns a fresh 128-byte copy, so editing that array changes nothing until it is
    ''' assigned back. The setter copies the first 128 bytes of value and ignores the rest. A
    ''' shorter array makes Buffer.BlockCopy throw ArgumentException, and Nothing makes it throw
    ''' ArgumentNullException.
    ''' </summary>
    Public Property Rosters() As Byte()
        Get
            ' Dim res(127) declares an upper bound of 127, so the array has 128 elements, matching
            ' the copy length.
            Dim res(127) As Byte
            ' The source range ends at 0x580 + 128 = 0x600. On a formationData shorter than 0x600
            ' bytes, BlockCopy throws before anything is returned.
            Buffer.BlockCopy(Me.formationData, Me.Offset_Rosters, res, 0, 128)
            Return res
        End Get
        Set(ByVal value As Byte())
            ' Copies into formationData in place. Unlike TeamByte, the caller's array is not kept,
            ' so later edits to value do not reach the record.
            Buffer.BlockCopy(value, 0, Me.formationData, Me.Offset_Rosters, 128)
        End Set
    End Property
    ''' <summary>
    ''' Plan A XY list with the same pair layout as the main list: player 2's X is at +0 and player
    ''' 11's Y at +0x13.
    ''' </summary>
    Public Property PlayerPosition2XPA() As Integer
        Get
            ' Absolute byte 0x5E4 by default. The public offset field is read on each call, so the
            ' property follows any later change to it.
            Return Me.formationData(Me.Offset_Players_PositionXY_PA)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PA) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition2YPA() As Integer
        Get
            ' Absolute byte 0x5E5.
            Return Me.formationData(Me.Offset_Players_PositionXY_PA + &H1)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PA + &H1) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition3XPA() As Integer
        Get
            ' Absolute byte 0x5E6.
            Return Me.formationData(Me.Offset_Players_PositionXY_PA + &H2)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PA + &H2) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition3YPA() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PA + &H3)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PA + &H3) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition4XPA() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PA + &H4)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PA + &H4) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition4YPA() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PA + &H5)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PA + &H5) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition5XPA() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PA + &H6)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PA + &H6) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition5YPA() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PA + &H7)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PA + &H7) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition6XPA() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PA + &H8)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PA + &H8) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition6YPA() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PA + &H9)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PA + &H9) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition7XPA() As Integer
        Get
            ' Absolute byte 0x5EE: 0x5E4 + 0xA for player 7.
            Return Me.formationData(Me.Offset_Players_PositionXY_PA + &HA)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PA + &HA) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition7YPA() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PA + &HB)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PA + &HB) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition8XPA() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PA + &HC)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PA + &HC) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition8YPA() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PA + &HD)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PA + &HD) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition9XPA() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PA + &HE)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PA + &HE) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition9YPA() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PA + &HF)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PA + &HF) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition10XPA() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PA + &H10)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PA + &H10) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition10YPA() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PA + &H11)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PA + &H11) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition11XPA() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PA + &H12)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PA + &H12) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition11YPA() As Integer
        Get
            ' Absolute byte 0x5F7, the last byte of the plan A XY list.
            Return Me.formationData(Me.Offset_Players_PositionXY_PA + &H13)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PA + &H13) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Plan A position list, shifted in the same way as PlayerPositionGK: goalkeeper at +0, player
    ''' N at +(N-1).
    ''' </summary>
    Public Property PlayerPositionGKPA() As Integer
        Get
            ' Absolute byte 0x5F8.
            Return Me.formationData(Me.Offset_Players_Position_PA)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position_PA) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition2PA() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Position_PA + &H1)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position_PA + &H1) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition3PA() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Position_PA + &H2)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position_PA + &H2) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition4PA() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Position_PA + &H3)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position_PA + &H3) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition5PA() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Position_PA + &H4)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position_PA + &H4) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition6PA() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Position_PA + &H5)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position_PA + &H5) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition7PA() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Position_PA + &H6)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position_PA + &H6) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition8PA() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Position_PA + &H7)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position_PA + &H7) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition9PA() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Position_PA + &H8)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position_PA + &H8) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition10PA() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Position_PA + &H9)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position_PA + &H9) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition11PA() As Integer
        Get
            ' Absolute byte 0x602: 0x5F8 + 0xA.
            Return Me.formationData(Me.Offset_Players_Position_PA + &HA)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position_PA + &HA) = CByte(value)
        End Set
    End Property
    ''' <summary>
    ''' Plan A tactic bytes are used raw, with no * 5 scale and no inversion. Player_Support = 10
    ''' stores 50, but Player_SupportPA = 10 stores 10, so copying values between the main and plan
    ''' properties needs that conversion done by the caller.
    ''' </summary>
    Public Property Player_SupportPA() As Integer
        Get
            ' Absolute byte 0x694. The full byte range 0..255 reads back unchanged.
            Return Me.formationData(Me.Offset_Tactics_PA)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Tactics_PA) = CByte(value)
        End Set
    End Property
    ''' <summary>
    ''' Not inverted, unlike Support_Range: the raw byte is returned unchanged.
    ''' </summary>
    Public Property Support_RangePA() As Integer
        Get
            ' Absolute byte 0x695. Support_Range = 13 stores 35, so matching that byte here takes
            ' the value 35.
            Return Me.formationData(Me.Offset_Tactics_PA + &H1)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Tactics_PA + &H1) = CByte(value)
        End Set
    End Property
    Public Property Position_SwitchPA() As Integer
        Get
            ' Absolute byte 0x696.
            Return Me.formationData(Me.Offset_Tactics_PA + &H2)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Tactics_PA + &H2) = CByte(value)
        End Set
    End Property
    Public Property Attacking_StylePA() As Integer
        Get
            ' Absolute byte 0x697.
            Return Me.formationData(Me.Offset_Tactics_PA + &H3)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Tactics_PA + &H3) = CByte(value)
        End Set
    End Property

    Public Property PressingPA() As Integer
        Get
            ' Absolute byte 0x698.
            Return Me.formationData(Me.Offset_Tactics_PA + &H4)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Tactics_PA + &H4) = CByte(value)
        End Set
    End Property

    Public Property Defensive_LinePA() As Integer
        Get
            ' Absolute byte 0x699.
            Return Me.formationData(Me.Offset_Tactics_PA + &H5)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Tactics_PA + &H5) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Not inverted, unlike Compactness: the raw byte is returned unchanged.
    ''' </summary>
    Public Property CompactnessPA() As Integer
        Get
            ' Absolute byte 0x69A. Compactness = 20 stores 0, so the matching raw value here is 0.
            Return Me.formationData(Me.Offset_Tactics_PA + &H6)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Tactics_PA + &H6) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Eighth byte of the plan block (+7). The main tactics block has no matching property.
    ''' </summary>
    Public Property Defensive_StrategyPA() As Integer
        Get
            ' Absolute byte 0x69B. Bytes 0x69C..0x6A7, up to the plan B XY list, are not touched.
            Return Me.formationData(Me.Offset_Tactics_PA + &H7)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Tactics_PA + &H7) = CByte(value)
        End Set
    End Property
    ''' <summary>
    ''' Plan B XY list at 0x6A8, with the same pair layout as the main and plan A lists.
    ''' </summary>
    Public Property PlayerPosition2XPB() As Integer
        Get
            ' Absolute byte 0x6A8, player 2's X in plan B.
            Return Me.formationData(Me.Offset_Players_PositionXY_PB)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PB) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition2YPB() As Integer
        Get
            ' Absolute byte 0x6A9.
            Return Me.formationData(Me.Offset_Players_PositionXY_PB + &H1)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PB + &H1) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition3XPB() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PB + &H2)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PB + &H2) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition3YPB() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PB + &H3)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PB + &H3) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition4XPB() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PB + &H4)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PB + &H4) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition4YPB() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PB + &H5)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PB + &H5) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition5XPB() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PB + &H6)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PB + &H6) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition5YPB() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PB + &H7)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PB + &H7) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition6XPB() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PB + &H8)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PB + &H8) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition6YPB() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PB + &H9)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PB + &H9) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition7XPB() As Integer
        Get
            ' Absolute byte 0x6B2: 0x6A8 + 0xA for player 7.
            Return Me.formationData(Me.Offset_Players_PositionXY_PB + &HA)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PB + &HA) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition7YPB() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PB + &HB)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PB + &HB) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition8XPB() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PB + &HC)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PB + &HC) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition8YPB() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PB + &HD)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PB + &HD) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition9XPB() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PB + &HE)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PB + &HE) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition9YPB() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PB + &HF)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PB + &HF) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition10XPB() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PB + &H10)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PB + &H10) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition10YPB() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PB + &H11)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PB + &H11) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition11XPB() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_PositionXY_PB + &H12)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PB + &H12) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition11YPB() As Integer
        Get
            ' Absolute byte 0x6BB, the last plan B XY byte.
            Return Me.formationData(Me.Offset_Players_PositionXY_PB + &H13)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_PositionXY_PB + &H13) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Plan B position list at 0x6BC: goalkeeper at +0, player N at +(N-1).
    ''' </summary>
    Public Property PlayerPositionGKPB() As Integer
        Get
            ' Absolute byte 0x6BC.
            Return Me.formationData(Me.Offset_Players_Position_PB)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position_PB) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition2PB() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Position_PB + &H1)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position_PB + &H1) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition3PB() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Position_PB + &H2)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position_PB + &H2) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition4PB() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Position_PB + &H3)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position_PB + &H3) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition5PB() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Position_PB + &H4)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position_PB + &H4) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition6PB() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Position_PB + &H5)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position_PB + &H5) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition7PB() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Position_PB + &H6)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position_PB + &H6) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition8PB() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Position_PB + &H7)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position_PB + &H7) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition9PB() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Position_PB + &H8)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position_PB + &H8) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition10PB() As Integer
        Get
            Return Me.formationData(Me.Offset_Players_Position_PB + &H9)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position_PB + &H9) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition11PB() As Integer
        Get
            ' Absolute byte 0x6C6. The next byte, 0x6C7, is the untouched gap before the main
            ' tactics.
            Return Me.formationData(Me.Offset_Players_Position_PB + &HA)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Players_Position_PB + &HA) = CByte(value)
        End Set
    End Property
    ''' <summary>
    ''' Plan B tactics are raw bytes like plan A, eight of them at 0x758..0x75F. These are the last
    ''' bytes this class touches.
    ''' </summary>
    Public Property Player_SupportPB() As Integer
        Get
            ' Absolute byte 0x758, stored with no * 5 scale. Value 10 stores 10 here, while
            ' Player_Support = 10 stores 50.
            Return Me.formationData(Me.Offset_Tactics_PB)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Tactics_PB) = CByte(value)
        End Set
    End Property
    Public Property Support_RangePB() As Integer
        Get
            ' Absolute byte 0x759, not inverted. Byte 0 reads as 0 here, while Support_Range would
            ' read it as 20.
            Return Me.formationData(Me.Offset_Tactics_PB + &H1)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Tactics_PB + &H1) = CByte(value)
        End Set
    End Property
    Public Property Position_SwitchPB() As Integer
        Get
            ' Absolute byte 0x75A.
            Return Me.formationData(Me.Offset_Tactics_PB + &H2)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Tactics_PB + &H2) = CByte(value)
        End Set
    End Property
    Public Property Attacking_StylePB() As Integer
        Get
            ' Absolute byte 0x75B.
            Return Me.formationData(Me.Offset_Tactics_PB + &H3)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Tactics_PB + &H3) = CByte(value)
        End Set
    End Property

    Public Property PressingPB() As Integer
        Get
            ' Absolute byte 0x75C.
            Return Me.formationData(Me.Offset_Tactics_PB + &H4)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Tactics_PB + &H4) = CByte(value)
        End Set
    End Property

    Public Property Defensive_LinePB() As Integer
        Get
            ' Absolute byte 0x75D.
            Return Me.formationData(Me.Offset_Tactics_PB + &H5)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Tactics_PB + &H5) = CByte(value)
        End Set
    End Property

    Public Property CompactnessPB() As Integer
        Get
            ' Absolute byte 0x75E, not inverted. Byte 0 reads as 0 here, while Compactness reads
            ' it as 20.
            Return Me.formationData(Me.Offset_Tactics_PB + &H6)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Tactics_PB + &H6) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Byte 0x75F, the highest index read or written here, which sets the 0x760-byte minimum for
    ''' formationData.
    ''' </summary>
    Public Property Defensive_StrategyPB() As Integer
        Get
            Return Me.formationData(Me.Offset_Tactics_PB + &H7)
        End Get
        Set(ByVal value As Integer)
            ' On an array of exactly 0x75F bytes only this property throws
            ' IndexOutOfRangeException; every property at a lower offset still works.
            Me.formationData(Me.Offset_Tactics_PB + &H7) = CByte(value)
        End Set
    End Property
End Class

''' <summary>
''' Exposes one team's kit record as typed properties over a single byte array. Every property reads
''' or writes KitsData directly at a fixed offset, so nothing is cached and a set is visible to the
''' next get at once. The highest byte touched is 313 (away formation icon, 105 + 208), so the array
''' must hold at least 314 bytes or the away properties throw.
''' </summary>
Public Class Kits13
    ''' <summary>
    ''' Team number, two bytes at offsets 0 and 1.
    ''' </summary>
    Private IDTeam_Offset As Integer = 0

    ''' <summary>
    ''' These two single bytes sit in the header between the team number and the first kit block,
    ''' not inside any kit, so they have no +104 or +208 copies.
    ''' </summary>
    Private PlHomeLocation_Offset As Integer = 2
    ''' <summary>
    ''' Byte 3 closes the header; bytes 4–15, between it and the first goalkeeper colour at 16, are
    ''' not mapped by any property, so they keep whatever the array held.
    ''' </summary>
    Private ActivPlHome_Offset As Integer = 3

    ''' <summary>
    ''' Goalkeeper block. Colour fields take two bytes each (16–17, 22–23, 26–27, 34–35), the 3D
    ''' model takes 102–103, and every other field is one byte. Bytes in the gaps between these
    ''' offsets are never read or written here, so whatever the array held there stays as it was.
    ''' </summary>
    Private GKHome_Shirt_Color_Offset As Integer = 16
    ''' <summary>
    ''' Despite its name, this offset is used only by GKHome_Shirt_Second_Color, which takes bytes
    ''' 22–23. Its shifted copies at 126 and 230 serve PlHome_Shirt_Second_Color and
    ''' PlAway_Shirt_Second_Color. No property reads a formation icon colour under that name.
    ''' </summary>
    Private GKHome_Formation_Icon_Color_Offset As Integer = 22
    ''' <summary>
    ''' Bytes 26–27. Bytes 24–25, between this pair and the pair at 22–23, are left alone.
    ''' </summary>
    Private GKHome_Short_Color_Offset As Integer = 26
    ''' <summary>
    ''' Bytes 34–35 are the highest colour pair. After them the layout jumps to the collar at 62, so
    ''' bytes 36–61 are not mapped.
    ''' </summary>
    Private GKHome_Socks_Color_Offset As Integer = 34

    ''' <summary>
    ''' Single byte at 62. The derived copies land at 166 for home and 270 for away.
    ''' </summary>
    Private GKHomeCollar_Offset As Integer = 62
    ''' <summary>
    ''' The location and shape bytes sit at 73, 75, 77 and 78. Bytes 74, 76 and 79 fall between them
    ''' and no property reads them.
    ''' </summary>
    Private GKHomeBackNameLoc_Offset As Integer = 73
    Private GKHomeNameShape_Offset As Integer = 75
    Private GKHomeFrontNumLoc_Offset As Integer = 77
    Private GKHomeShortNumLoc_Offset As Integer = 78
    ''' <summary>
    ''' Sleeve at 80 opens a gap-free run of one-byte fields from 80 to 84, followed by an unmapped
    ''' byte at 85.
    ''' </summary>
    Private GKHomeSleeve_Offset As Integer = 80


    ''' <summary>
    ''' The four badge bytes 81–84 alternate long and short sleeve, left side first. Swapping two
    ''' adjacent offsets here would swap the fields in all three blocks at once, since the home and
    ''' away offsets are derived from these.
    ''' </summary>
    Private GKHome_Long_Sleeve_Badge_Left_Pos_Offset As Integer = 81
    Private GKHome_Short_Sleeve_Badge_Left_Pos_Offset As Integer = 82
    Private GKHome_Long_Sleeve_Badge_Right_Pos_Offset As Integer = 83
    Private GKHome_Short_Sleeve_Badge_Right_Pos_Offset As Integer = 84

    ''' <summary>
    ''' Back number position and size take 86 and 87, so the run 86–93 has no gaps.
    ''' </summary>
    Private GKHomeBack_Num_Pos_LR_Offset As Integer = 86
    Private GKHomeBack_Num_Size_Offset As Integer = 87
    ''' <summary>
    ''' On the front, up/down (88) comes before left/right (89). On the shorts the order is
    ''' left/right (91) then up/down (92). Keep each name on its own offset when adding fields.
    ''' </summary>
    Private GKHomeFront_Num_Pos_UD_Offset As Integer = 88
    ''' <summary>
    ''' Byte 89. Its home copy is 193 and its away copy 297.
    ''' </summary>
    Private GKHomeFront_Num_Pos_LR_Offset As Integer = 89
    ''' <summary>
    ''' Front size is 90, after both front positions. In the back group, size at 87 follows its
    ''' single position at 86.
    ''' </summary>
    Private GKHomeFront_Num_Size_Offset As Integer = 90
    Private GKHomeShort_Num_Pos_LR_Offset As Integer = 91
    Private GKHomeShort_Num_Pos_UD_Offset As Integer = 92
    ''' <summary>
    ''' Byte 93 ends the contiguous number run that starts at 86.
    ''' </summary>
    Private GKHomeShort_Num_Size_Offset As Integer = 93

    ''' <summary>
    ''' Font position and size take 94 and 95, directly before the flag at 96.
    ''' </summary>
    Private GKHome_Font_Pos_Offset As Integer = 94
    Private GKHome_Font_Size_Offset As Integer = 95

    ''' <summary>
    ''' The flag is one byte at 96. Bytes 97–101 lie unmapped before the 3D model at 102.
    ''' </summary>
    Private GKHomeFlag_Offset As Integer = 96
    ''' <summary>
    ''' Two bytes at 102–103, so Tecfit sits right after it at 104.
    ''' </summary>
    Private GKHome3DModel_Offset As Integer = 102
    ''' <summary>
    ''' Byte 104. Its home copy lands on 208, which equals the away stride as a number, but that is
    ''' simply another byte in the array and does not overlap anything.
    ''' </summary>
    Private GKHome_Tecfit_Offset As Integer = 104
    ''' <summary>
    ''' Byte 105 is the highest goalkeeper offset, so it fixes the top of each derived block: 209
    ''' for home and 313 for away.
    ''' </summary>
    Private GKHome_Formation_Icon_Offset As Integer = 105

    ''' <summary>
    ''' The home player kit is the goalkeeper layout shifted by 104 bytes: shirt colour 16 becomes
    ''' 120, formation icon 105 becomes 209. The goalkeeper block spans 16–105, less than 104 bytes,
    ''' so the shifted blocks never overlap. These initializers run in declaration order and read
    ''' the goalkeeper fields, so the goalkeeper declarations must stay above them or the sums would
    ''' use 0.
    ''' </summary>
    Private PlHome_Shirt_Color_Offset As Integer = GKHome_Shirt_Color_Offset + 104
    ''' <summary>
    ''' 22 + 104 = 126, so PlHome_Shirt_Second_Color reads bytes 126–127.
    ''' </summary>
    Private PlHome_Formation_Icon_Color_Offset As Integer = GKHome_Formation_Icon_Color_Offset + 104
    Private PlHome_Short_Color_Offset As Integer = GKHome_Short_Color_Offset + 104
    ''' <summary>
    ''' 34 + 104 = 138, giving bytes 138–139.
    ''' </summary>
    Private PlHome_Socks_Color_Offset As Integer = GKHome_Socks_Color_Offset + 104

    ''' <summary>
    ''' 62 + 104 = 166.
    ''' </summary>
    Private PlHomeCollar_Offset As Integer = GKHomeCollar_Offset + 104
    Private PlHomeBackNameLoc_Offset As Integer = GKHomeBackNameLoc_Offset + 104
    Private PlHomeNameShape_Offset As Integer = GKHomeNameShape_Offset + 104
    Private PlHomeFrontNumLoc_Offset As Integer = GKHomeFrontNumLoc_Offset + 104
    Private PlHomeShortNumLoc_Offset As Integer = GKHomeShortNumLoc_Offset + 104
    ''' <summary>
    ''' 80 + 104 = 184, the start of the home run 184–188.
    ''' </summary>
    Private PlHomeSleeve_Offset As Integer = GKHomeSleeve_Offset + 104

    Private PlHome_Long_Sleeve_Badge_Left_Pos_Offset As Integer = GKHome_Long_Sleeve_Badge_Left_Pos_Offset + 104
    Private PlHome_Short_Sleeve_Badge_Left_Pos_Offset As Integer = GKHome_Short_Sleeve_Badge_Left_Pos_Offset + 104
    Private PlHome_Long_Sleeve_Badge_Right_Pos_Offset As Integer = GKHome_Long_Sleeve_Badge_Right_Pos_Offset + 104
    Private PlHome_Short_Sleeve_Badge_Right_Pos_Offset As Integer = GKHome_Short_Sleeve_Badge_Right_Pos_Offset + 104

    ''' <summary>
    ''' 86 + 104 = 190, and size on the next line is 191.
    ''' </summary>
    Private PlHomeBack_Num_Pos_LR_Offset As Integer = GKHomeBack_Num_Pos_LR_Offset + 104
    Private PlHomeBack_Num_Size_Offset As Integer = GKHomeBack_Num_Size_Offset + 104
    ''' <summary>
    ''' These sums are listed in a different order from the goalkeeper declarations. Each one adds
    ''' 104 to its own matching goalkeeper field, which is declared earlier, so the order here
    ''' changes nothing. Size lands on 194, up/down on 192 and left/right on 193.
    ''' </summary>
    Private PlHomeFront_Num_Size_Offset As Integer = GKHomeFront_Num_Size_Offset + 104
    Private PlHomeFront_Num_Pos_UD_Offset As Integer = GKHomeFront_Num_Pos_UD_Offset + 104
    Private PlHomeFront_Num_Pos_LR_Offset As Integer = GKHomeFront_Num_Pos_LR_Offset + 104
    ''' <summary>
    ''' On the shorts, size is 197, left/right 195 and up/down 196.
    ''' </summary>
    Private PlHomeShort_Num_Size_Offset As Integer = GKHomeShort_Num_Size_Offset + 104
    Private PlHomeShort_Num_Pos_LR_Offset As Integer = GKHomeShort_Num_Pos_LR_Offset + 104
    Private PlHomeShort_Num_Pos_UD_Offset As Integer = GKHomeShort_Num_Pos_UD_Offset + 104

    ''' <summary>
    ''' Font position and size are 198 and 199.
    ''' </summary>
    Private PlHome_Font_Pos_Offset As Integer = GKHome_Font_Pos_Offset + 104
    Private PlHome_Font_Size_Offset As Integer = GKHome_Font_Size_Offset + 104

    ''' <summary>
    ''' 96 + 104 = 200, read by PlHomeFlag.
    ''' </summary>
    Private PlHomeFlag_Offset As Integer = GKHomeFlag_Offset + 104
    ''' <summary>
    ''' 102 + 104 = 206, so the home model covers 206–207 and ends right before PlHome_Tecfit at
    ''' 208.
    ''' </summary>
    Private PlHome3DModel_Offset As Integer = GKHome3DModel_Offset + 104
    Private PlHome_Tecfit_Offset As Integer = GKHome_Tecfit_Offset + 104
    ''' <summary>
    ''' 105 + 104 = 209, the top of the home block. The away block starts at 224, so bytes 210–223
    ''' are never touched.
    ''' </summary>
    Private PlHome_Formation_Icon_Offset As Integer = GKHome_Formation_Icon_Offset + 104


    ''' <summary>
    ''' The away player kit is the same layout shifted by 208, two strides: shirt colour 224, 3D
    ''' model 310–311, formation icon 313, the last byte any property uses.
    ''' </summary>
    Private PlAway_Shirt_Color_Offset As Integer = GKHome_Shirt_Color_Offset + 208
    ''' <summary>
    ''' 22 + 208 = 230, giving bytes 230–231.
    ''' </summary>
    Private PlAway_Formation_Icon_Color_Offset As Integer = GKHome_Formation_Icon_Color_Offset + 208
    Private PlAway_Short_Color_Offset As Integer = GKHome_Short_Color_Offset + 208
    ''' <summary>
    ''' 34 + 208 = 242, giving bytes 242–243.
    ''' </summary>
    Private PlAway_Socks_Color_Offset As Integer = GKHome_Socks_Color_Offset + 208

    ''' <summary>
    ''' 62 + 208 = 270.
    ''' </summary>
    Private PlAwayCollar_Offset As Integer = GKHomeCollar_Offset + 208
    Private PlAwayBackNameLoc_Offset As Integer = GKHomeBackNameLoc_Offset + 208
    Private PlAwayNameShape_Offset As Integer = GKHomeNameShape_Offset + 208
    Private PlAwayFrontNumLoc_Offset As Integer = GKHomeFrontNumLoc_Offset + 208
    Private PlAwayShortNumLoc_Offset As Integer = GKHomeShortNumLoc_Offset + 208
    ''' <summary>
    ''' 80 + 208 = 288, opening the away run 288–292.
    ''' </summary>
    Private PlAwaySleeve_Offset As Integer = GKHomeSleeve_Offset + 208

    Private PlAway_Long_Sleeve_Badge_Left_Pos_Offset As Integer = GKHome_Long_Sleeve_Badge_Left_Pos_Offset + 208
    Private PlAway_Short_Sleeve_Badge_Left_Pos_Offset As Integer = GKHome_Short_Sleeve_Badge_Left_Pos_Offset + 208
    Private PlAway_Long_Sleeve_Badge_Right_Pos_Offset As Integer = GKHome_Long_Sleeve_Badge_Right_Pos_Offset + 208
    Private PlAway_Short_Sleeve_Badge_Right_Pos_Offset As Integer = GKHome_Short_Sleeve_Badge_Right_Pos_Offset + 208

    ''' <summary>
    ''' Back number position and size are 294 and 295.
    ''' </summary>
    Private PlAwayBack_Num_Pos_LR_Offset As Integer = GKHomeBack_Num_Pos_LR_Offset + 208
    Private PlAwayBack_Num_Size_Offset As Integer = GKHomeBack_Num_Size_Offset + 208
    ''' <summary>
    ''' Front size is 298. The next two fields put up/down at 296 and left/right at 297.
    ''' </summary>
    Private PlAwayFront_Num_Size_Offset As Integer = GKHomeFront_Num_Size_Offset + 208
    Private PlAwayFront_Num_Pos_UD_Offset As Integer = GKHomeFront_Num_Pos_UD_Offset + 208
    Private PlAwayFront_Num_Pos_LR_Offset As Integer = GKHomeFront_Num_Pos_LR_Offset + 208
    ''' <summary>
    ''' On the shorts, size is 301, left/right 299 and up/down 300.
    ''' </summary>
    Private PlAwayShort_Num_Size_Offset As Integer = GKHomeShort_Num_Size_Offset + 208
    Private PlAwayShort_Num_Pos_LR_Offset As Integer = GKHomeShort_Num_Pos_LR_Offset + 208
    Private PlAwayShort_Num_Pos_UD_Offset As Integer = GKHomeShort_Num_Pos_UD_Offset + 208

    ''' <summary>
    ''' Font position and size are 302 and 303.
    ''' </summary>
    Private PlAway_Font_Pos_Offset As Integer = GKHome_Font_Pos_Offset + 208
    Private PlAway_Font_Size_Offset As Integer = GKHome_Font_Size_Offset + 208

    ''' <summary>
    ''' 96 + 208 = 304.
    ''' </summary>
    Private PlAwayFlag_Offset As Integer = GKHomeFlag_Offset + 208
    ''' <summary>
    ''' 102 + 208 = 310, so the away model spans 310–311.
    ''' </summary>
    Private PlAway3DModel_Offset As Integer = GKHome3DModel_Offset + 208
    Private PlAway_Tecfit_Offset As Integer = GKHome_Tecfit_Offset + 208
    ''' <summary>
    ''' Because 313 is the top offset, the record needs 314 bytes. A longer array is accepted, and
    ''' bytes past 313 are never read or written.
    ''' </summary>
    Private PlAway_Formation_Icon_Offset As Integer = GKHome_Formation_Icon_Offset + 208

    ''' <summary>
    ''' Starts empty, so every property throws until PlayerByte or KitsData is given a full record.
    ''' </summary>
    Public KitsData() As Byte = {}

    ''' <summary>
    ''' Stores the caller's array itself, not a copy: every set below writes straight into it, so
    ''' edits show up in the caller's buffer. There is no getter; read the result back through
    ''' KitsData.
    ''' </summary>
    Public WriteOnly Property PlayerByte() As Byte()
        Set(value As Byte())
            ' No length or null check is done here. Assigning Nothing is accepted, and afterwards
            ' indexing throws NullReferenceException while BitConverter and Buffer.BlockCopy throw
            ' ArgumentNullException. A short array is only discovered when a property reaches past
            ' its end.
            KitsData = value
        End Set
    End Property

    ''' <summary>
    ''' Covers bytes 0–1 only. The setter copies exactly two bytes, so the header bytes 2 and 3
    ''' owned by PlHomeLocation and ActivPlHome are never overwritten by a team change.
    ''' </summary>
    Public Property IDTeam() As Integer
        Get
            ' ToUInt16 makes the value 0–65535, never negative. Byte order follows the machine's,
            ' the same order GetBytes uses when writing, so a set followed by a get round-trips.
            Return BitConverter.ToUInt16(KitsData, IDTeam_Offset)
        End Get
        Set(ByVal value As Integer)
            ' GetBytes on an Integer yields four bytes and only the first two are copied, so the
            ' high bits are dropped without error. On a little-endian machine 70000 (0x00011170)
            ' is stored as 0x1170 and reads back as 4464, and -1 reads back as 65535.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, IDTeam_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Byte 104. A value set in range reads back unchanged: set 200, get 200. An array of 105 bytes
    ''' is just long enough for this property but not for the formation icon at 105.
    ''' </summary>
    Public Property GKHome_Tecfit() As Integer
        Get
            ' A single byte widened to Integer, so the value is always 0–255.
            Return KitsData(GKHome_Tecfit_Offset)
        End Get
        Set(ByVal value As Integer)
            ' The Integer is narrowed to Byte on assignment, so it must be 0–255. Under the
            ' default overflow checking, a value outside that range raises an OverflowException
            ' rather than wrapping. The same holds for every one-byte setter below.
            KitsData(GKHome_Tecfit_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Bytes 102–103. If the array holds only 103 bytes, ToUInt16 at 102 has one byte left and
    ''' throws ArgumentException, and the BlockCopy in the setter fails the same way.
    ''' </summary>
    Public Property GKHome3DModel() As Integer
        Get
            ' The two-byte rules described under IDTeam apply here and to every colour property.
            Return BitConverter.ToUInt16(KitsData, GKHome3DModel_Offset)
        End Get
        Set(ByVal value As Integer)
            ' Example on a little-endian machine: setting 513 (0x00000201) copies 0x01 to byte 102
            ' and 0x02 to byte 103, and the getter returns 513.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, GKHome3DModel_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Byte 62. Under the overflow checking described above, setting 256 fails during the narrowing
    ''' before the store, so byte 62 keeps its previous value.
    ''' </summary>
    Public Property GKHomeCollar() As Integer
        Get
            Return KitsData(GKHomeCollar_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeCollar_Offset) = value
        End Set
    End Property

    Public Property GKHomeFlag() As Boolean
        Get
            ' Only 1 reads as True. Any other byte, including values above 1, falls out of the
            ' Select, and Exit Property returns the default False.
            Select Case KitsData(GKHomeFlag_Offset)
                Case &H1 : Return True
                Case &H0 : Return False
            End Select
            ' Reached only when the byte is 2–255, since 0 and 1 both return inside the Select.
            Exit Property
        End Get
        Set(ByVal value As Boolean)
            ' Only 0 or 1 is ever written. Because an unexpected byte reads as False, a get
            ' followed by a set replaces it with 0.
            Dim bl2 As Boolean = True
            ' value is a Boolean and bl2 is True, so exactly one of the two branches runs on every
            ' call and the byte always ends as 0 or 1.
            If value = False Then
                KitsData(GKHomeFlag_Offset) = &H0
            ElseIf value = bl2 Then
                KitsData(GKHomeFlag_Offset) = &H1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 73. Byte 74, between this and NameShape, is unmapped.
    ''' </summary>
    Public Property GKHomeBackNameLoc() As Integer
        Get
            Return KitsData(GKHomeBackNameLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeBackNameLoc_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 75.
    ''' </summary>
    Public Property GKHomeNameShape() As Integer
        Get
            Return KitsData(GKHomeNameShape_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeNameShape_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 78, one past FrontNumLoc at 77, even though this property is declared first.
    ''' </summary>
    Public Property GKHomeShortNumLoc() As Integer
        Get
            Return KitsData(GKHomeShortNumLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeShortNumLoc_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 77.
    ''' </summary>
    Public Property GKHomeFrontNumLoc() As Integer
        Get
            Return KitsData(GKHomeFrontNumLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeFrontNumLoc_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Two bytes at 16–17, not one. The setter keeps only the low 16 bits, as with IDTeam.
    ''' </summary>
    Public Property GKHome_Shirt_Color() As Integer
        Get
            ' Example on a little-endian machine: byte 16 = 0x34 and byte 17 = 0x12 read back as
            ' 0x1234, which is 4660.
            Return BitConverter.ToUInt16(KitsData, GKHome_Shirt_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, GKHome_Shirt_Color_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Bytes 26–27.
    ''' </summary>
    Public Property GKHome_Short_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, GKHome_Short_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, GKHome_Short_Color_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Bytes 34–35, the highest goalkeeper colour pair.
    ''' </summary>
    Public Property GKHome_Socks_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, GKHome_Socks_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, GKHome_Socks_Color_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes the two bytes at GKHome_Formation_Icon_Color_Offset, 22–23. No separate
    ''' second-colour offset is declared.
    ''' </summary>
    Public Property GKHome_Shirt_Second_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, GKHome_Formation_Icon_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, GKHome_Formation_Icon_Color_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Byte 80.
    ''' </summary>
    Public Property GKHomeSleeve() As Integer
        Get
            Return KitsData(GKHomeSleeve_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeSleeve_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 81.
    ''' </summary>
    Public Property GKHome_Long_Sleeve_Badge_Left_Pos() As Integer
        Get
            Return KitsData(GKHome_Long_Sleeve_Badge_Left_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHome_Long_Sleeve_Badge_Left_Pos_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 82.
    ''' </summary>
    Public Property GKHome_Short_Sleeve_Badge_Left_Pos() As Integer
        Get
            Return KitsData(GKHome_Short_Sleeve_Badge_Left_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHome_Short_Sleeve_Badge_Left_Pos_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 83.
    ''' </summary>
    Public Property GKHome_Long_Sleeve_Badge_Right_Pos() As Integer
        Get
            Return KitsData(GKHome_Long_Sleeve_Badge_Right_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHome_Long_Sleeve_Badge_Right_Pos_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 84. Byte 85 after it is unmapped.
    ''' </summary>
    Public Property GKHome_Short_Sleeve_Badge_Right_Pos() As Integer
        Get
            Return KitsData(GKHome_Short_Sleeve_Badge_Right_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHome_Short_Sleeve_Badge_Right_Pos_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 86.
    ''' </summary>
    Public Property GKHomeBack_Num_Pos_LR() As Integer
        Get
            Return KitsData(GKHomeBack_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeBack_Num_Pos_LR_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 87.
    ''' </summary>
    Public Property GKHomeBack_Num_Size() As Integer
        Get
            Return KitsData(GKHomeBack_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeBack_Num_Size_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 90. It is declared before the two front position properties even though it follows them
    ''' in the array.
    ''' </summary>
    Public Property GKHomeFront_Num_Size() As Integer
        Get
            Return KitsData(GKHomeFront_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeFront_Num_Size_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 88.
    ''' </summary>
    Public Property GKHomeFront_Num_Pos_UD() As Integer
        Get
            Return KitsData(GKHomeFront_Num_Pos_UD_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeFront_Num_Pos_UD_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 89.
    ''' </summary>
    Public Property GKHomeFront_Num_Pos_LR() As Integer
        Get
            Return KitsData(GKHomeFront_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeFront_Num_Pos_LR_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 93.
    ''' </summary>
    Public Property GKHomeShort_Num_Size() As Integer
        Get
            Return KitsData(GKHomeShort_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeShort_Num_Size_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 91.
    ''' </summary>
    Public Property GKHomeShort_Num_Pos_LR() As Integer
        Get
            Return KitsData(GKHomeShort_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeShort_Num_Pos_LR_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 92.
    ''' </summary>
    Public Property GKHomeShort_Num_Pos_UD() As Integer
        Get
            Return KitsData(GKHomeShort_Num_Pos_UD_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeShort_Num_Pos_UD_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 94.
    ''' </summary>
    Public Property GKHome_Font_Pos() As Integer
        Get
            Return KitsData(GKHome_Font_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHome_Font_Pos_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 95.
    ''' </summary>
    Public Property GKHome_Font_Size() As Integer
        Get
            Return KitsData(GKHome_Font_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHome_Font_Size_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 105, the last goalkeeper field. The property says Icon_Formation while its offset says
    ''' Formation_Icon, so both spellings refer to this one byte.
    ''' </summary>
    Public Property GKHome_Icon_Formation() As Integer
        Get
            Return KitsData(GKHome_Formation_Icon_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHome_Formation_Icon_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Header byte 2, not part of any kit block and not shifted.
    ''' </summary>
    Public Property PlHomeLocation() As Integer
        Get
            Return KitsData(PlHomeLocation_Offset)
        End Get
        Set(ByVal value As Integer)
            ' Any Integer outside 0–255 overflows here, as in the other one-byte setters. No
            ' offset stride applies to this header byte.
            KitsData(PlHomeLocation_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Header byte 3, also in the header and not shifted.
    ''' </summary>
    Public Property ActivPlHome() As Integer
        Get
            Return KitsData(ActivPlHome_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(ActivPlHome_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 208 (104 + 104), with the same one-byte rules as GKHome_Tecfit.
    ''' </summary>
    Public Property PlHome_Tecfit() As Integer
        Get
            ' Inside the home block (120–209), this is the second-highest byte, right below the
            ' home formation icon at 209.
            Return KitsData(PlHome_Tecfit_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHome_Tecfit_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Bytes 206–207. The setter copies exactly these two bytes, so PlHome_Tecfit at 208 is left
    ''' intact.
    ''' </summary>
    Public Property PlHome3DModel() As Integer
        Get
            ' Bytes 206–207 (102 + 104).
            Return BitConverter.ToUInt16(KitsData, PlHome3DModel_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlHome3DModel_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Byte 166 (62 + 104).
    ''' </summary>
    Public Property PlHomeCollar() As Integer
        Get
            Return KitsData(PlHomeCollar_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeCollar_Offset) = value
        End Set
    End Property

    Public Property PlHomeFlag() As Boolean
        Get
            ' Byte 200 (96 + 104), with the same reading rules as GKHomeFlag.
            Select Case KitsData(PlHomeFlag_Offset)
                Case &H1 : Return True
                Case &H0 : Return False
            End Select
            Exit Property
        End Get
        Set(ByVal value As Boolean)
            ' bl2 is True, so the ElseIf matches every True value, just as in GKHomeFlag.
            Dim bl2 As Boolean = True
            If value = False Then
                KitsData(PlHomeFlag_Offset) = &H0
            ElseIf value = bl2 Then
                KitsData(PlHomeFlag_Offset) = &H1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 177 (73 + 104).
    ''' </summary>
    Public Property PlHomeBackNameLoc() As Integer
        Get
            Return KitsData(PlHomeBackNameLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeBackNameLoc_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 179 (75 + 104).
    ''' </summary>
    Public Property PlHomeNameShape() As Integer
        Get
            Return KitsData(PlHomeNameShape_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeNameShape_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 182 (78 + 104).
    ''' </summary>
    Public Property PlHomeShortNumLoc() As Integer
        Get
            Return KitsData(PlHomeShortNumLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeShortNumLoc_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 181 (77 + 104).
    ''' </summary>
    Public Property PlHomeFrontNumLoc() As Integer
        Get
            Return KitsData(PlHomeFrontNumLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeFrontNumLoc_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Bytes 120–121, the lowest offsets of the home block.
    ''' </summary>
    Public Property PlHome_Shirt_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, PlHome_Shirt_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlHome_Shirt_Color_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Bytes 130–131 (26 + 104).
    ''' </summary>
    Public Property PlHome_Short_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, PlHome_Short_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlHome_Short_Color_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Bytes 138–139 (34 + 104).
    ''' </summary>
    Public Property PlHome_Socks_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, PlHome_Socks_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlHome_Socks_Color_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Bytes 126–127, the home copy of the goalkeeper second-colour field.
    ''' </summary>
    Public Property PlHome_Shirt_Second_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, PlHome_Formation_Icon_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlHome_Formation_Icon_Color_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Byte 184 (80 + 104).
    ''' </summary>
    Public Property PlHomeSleeve() As Integer
        Get
            Return KitsData(PlHomeSleeve_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeSleeve_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 185 (81 + 104).
    ''' </summary>
    Public Property PlHome_Long_Sleeve_Badge_Left_Pos() As Integer
        Get
            Return KitsData(PlHome_Long_Sleeve_Badge_Left_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHome_Long_Sleeve_Badge_Left_Pos_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 186 (82 + 104).
    ''' </summary>
    Public Property PlHome_Short_Sleeve_Badge_Left_Pos() As Integer
        Get
            Return KitsData(PlHome_Short_Sleeve_Badge_Left_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHome_Short_Sleeve_Badge_Left_Pos_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 187 (83 + 104).
    ''' </summary>
    Public Property PlHome_Long_Sleeve_Badge_Right_Pos() As Integer
        Get
            Return KitsData(PlHome_Long_Sleeve_Badge_Right_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHome_Long_Sleeve_Badge_Right_Pos_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 188 (84 + 104).
    ''' </summary>
    Public Property PlHome_Short_Sleeve_Badge_Right_Pos() As Integer
        Get
            Return KitsData(PlHome_Short_Sleeve_Badge_Right_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHome_Short_Sleeve_Badge_Right_Pos_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 190 (86 + 104).
    ''' </summary>
    Public Property PlHomeBack_Num_Pos_LR() As Integer
        Get
            Return KitsData(PlHomeBack_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeBack_Num_Pos_LR_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 191 (87 + 104).
    ''' </summary>
    Public Property PlHomeBack_Num_Size() As Integer
        Get
            Return KitsData(PlHomeBack_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeBack_Num_Size_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 194 (90 + 104).
    ''' </summary>
    Public Property PlHomeFront_Num_Size() As Integer
        Get
            Return KitsData(PlHomeFront_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeFront_Num_Size_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 192 (88 + 104).
    ''' </summary>
    Public Property PlHomeFront_Num_Pos_UD() As Integer
        Get
            Return KitsData(PlHomeFront_Num_Pos_UD_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeFront_Num_Pos_UD_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 193 (89 + 104).
    ''' </summary>
    Public Property PlHomeFront_Num_Pos_LR() As Integer
        Get
            Return KitsData(PlHomeFront_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeFront_Num_Pos_LR_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 197 (93 + 104).
    ''' </summary>
    Public Property PlHomeShort_Num_Size() As Integer
        Get
            Return KitsData(PlHomeShort_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeShort_Num_Size_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 195 (91 + 104).
    ''' </summary>
    Public Property PlHomeShort_Num_Pos_LR() As Integer
        Get
            Return KitsData(PlHomeShort_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeShort_Num_Pos_LR_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 196 (92 + 104).
    ''' </summary>
    Public Property PlHomeShort_Num_Pos_UD() As Integer
        Get
            Return KitsData(PlHomeShort_Num_Pos_UD_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeShort_Num_Pos_UD_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 198 (94 + 104).
    ''' </summary>
    Public Property PlHome_Font_Pos() As Integer
        Get
            Return KitsData(PlHome_Font_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHome_Font_Pos_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 199 (95 + 104).
    ''' </summary>
    Public Property PlHome_Font_Size() As Integer
        Get
            Return KitsData(PlHome_Font_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHome_Font_Size_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 209, the top of the home block. A 210-byte array serves every header, goalkeeper and
    ''' home property, but every away property fails on it because the lowest away offset is 224.
    ''' </summary>
    Public Property PlHome_Icon_Formation() As Integer
        Get
            Return KitsData(PlHome_Formation_Icon_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHome_Formation_Icon_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 312 (104 + 208).
    ''' </summary>
    Public Property PlAway_Tecfit() As Integer
        Get
            ' An array of exactly 313 bytes reaches this byte but not the formation icon at 313.
            Return KitsData(PlAway_Tecfit_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAway_Tecfit_Offset) = value
        End Set
    End Property

    Public Property PlAway3DModel() As Integer
        Get
            ' Bytes 310–311 (102 + 208).
            Return BitConverter.ToUInt16(KitsData, PlAway3DModel_Offset)
        End Get
        Set(ByVal value As Integer)
            ' Copies exactly two bytes to 310–311, leaving PlAway_Tecfit at 312 and the icon at
            ' 313 unchanged.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlAway3DModel_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Byte 270 (62 + 208).
    ''' </summary>
    Public Property PlAwayCollar() As Integer
        Get
            Return KitsData(PlAwayCollar_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayCollar_Offset) = value
        End Set
    End Property

    Public Property PlAwayFlag() As Boolean
        Get
            ' Byte 304 (96 + 208), with the same reading rules as GKHomeFlag.
            Select Case KitsData(PlAwayFlag_Offset)
                Case &H1 : Return True
                Case &H0 : Return False
            End Select
            Exit Property
        End Get
        Set(ByVal value As Boolean)
            ' bl2 is True, so the ElseIf matches every True value, as in GKHomeFlag.
            Dim bl2 As Boolean = True
            If value = False Then
                KitsData(PlAwayFlag_Offset) = &H0
            ElseIf value = bl2 Then
                KitsData(PlAwayFlag_Offset) = &H1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 281 (73 + 208).
    ''' </summary>
    Public Property PlAwayBackNameLoc() As Integer
        Get
            Return KitsData(PlAwayBackNameLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayBackNameLoc_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 283 (75 + 208).
    ''' </summary>
    Public Property PlAwayNameShape() As Integer
        Get
            Return KitsData(PlAwayNameShape_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayNameShape_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 286 (78 + 208).
    ''' </summary>
    Public Property PlAwayShortNumLoc() As Integer
        Get
            Return KitsData(PlAwayShortNumLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayShortNumLoc_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 285 (77 + 208).
    ''' </summary>
    Public Property PlAwayFrontNumLoc() As Integer
        Get
            Return KitsData(PlAwayFrontNumLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayFrontNumLoc_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Bytes 224–225, the lowest away offsets. On a 224-byte array ToUInt16 here throws
    ''' ArgumentException, and a 225-byte array still throws because only one byte is left.
    ''' </summary>
    Public Property PlAway_Shirt_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, PlAway_Shirt_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlAway_Shirt_Color_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Bytes 234–235 (26 + 208).
    ''' </summary>
    Public Property PlAway_Short_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, PlAway_Short_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlAway_Short_Color_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Bytes 242–243 (34 + 208).
    ''' </summary>
    Public Property PlAway_Socks_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, PlAway_Socks_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlAway_Socks_Color_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Bytes 230–231 (22 + 208).
    ''' </summary>
    Public Property PlAway_Shirt_Second_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, PlAway_Formation_Icon_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlAway_Formation_Icon_Color_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Byte 288 (80 + 208).
    ''' </summary>
    Public Property PlAwaySleeve() As Integer
        Get
            Return KitsData(PlAwaySleeve_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwaySleeve_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 289 (81 + 208).
    ''' </summary>
    Public Property PlAway_Long_Sleeve_Badge_Left_Pos() As Integer
        Get
            Return KitsData(PlAway_Long_Sleeve_Badge_Left_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAway_Long_Sleeve_Badge_Left_Pos_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 290 (82 + 208).
    ''' </summary>
    Public Property PlAway_Short_Sleeve_Badge_Left_Pos() As Integer
        Get
            Return KitsData(PlAway_Short_Sleeve_Badge_Left_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAway_Short_Sleeve_Badge_Left_Pos_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 291 (83 + 208).
    ''' </summary>
    Public Property PlAway_Long_Sleeve_Badge_Right_Pos() As Integer
        Get
            Return KitsData(PlAway_Long_Sleeve_Badge_Right_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAway_Long_Sleeve_Badge_Right_Pos_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 292 (84 + 208).
    ''' </summary>
    Public Property PlAway_Short_Sleeve_Badge_Right_Pos() As Integer
        Get
            Return KitsData(PlAway_Short_Sleeve_Badge_Right_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAway_Short_Sleeve_Badge_Right_Pos_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 294 (86 + 208).
    ''' </summary>
    Public Property PlAwayBack_Num_Pos_LR() As Integer
        Get
            Return KitsData(PlAwayBack_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayBack_Num_Pos_LR_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 295 (87 + 208).
    ''' </summary>
    Public Property PlAwayBack_Num_Size() As Integer
        Get
            Return KitsData(PlAwayBack_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayBack_Num_Size_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 298 (90 + 208).
    ''' </summary>
    Public Property PlAwayFront_Num_Size() As Integer
        Get
            Return KitsData(PlAwayFront_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayFront_Num_Size_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 296 (88 + 208).
    ''' </summary>
    Public Property PlAwayFront_Num_Pos_UD() As Integer
        Get
            Return KitsData(PlAwayFront_Num_Pos_UD_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayFront_Num_Pos_UD_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 297 (89 + 208).
    ''' </summary>
    Public Property PlAwayFront_Num_Pos_LR() As Integer
        Get
            Return KitsData(PlAwayFront_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayFront_Num_Pos_LR_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 301 (93 + 208).
    ''' </summary>
    Public Property PlAwayShort_Num_Size() As Integer
        Get
            Return KitsData(PlAwayShort_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayShort_Num_Size_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 299 (91 + 208).
    ''' </summary>
    Public Property PlAwayShort_Num_Pos_LR() As Integer
        Get
            Return KitsData(PlAwayShort_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayShort_Num_Pos_LR_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 300 (92 + 208).
    ''' </summary>
    Public Property PlAwayShort_Num_Pos_UD() As Integer
        Get
            Return KitsData(PlAwayShort_Num_Pos_UD_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayShort_Num_Pos_UD_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 302 (94 + 208).
    ''' </summary>
    Public Property PlAway_Font_Pos() As Integer
        Get
            Return KitsData(PlAway_Font_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAway_Font_Pos_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 303 (95 + 208).
    ''' </summary>
    Public Property PlAway_Font_Size() As Integer
        Get
            Return KitsData(PlAway_Font_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAway_Font_Size_Offset) = value
        End Set
    End Property

    Public Property PlAway_Icon_Formation() As Integer
        Get
            ' Byte 313, the highest offset in the record. An array shorter than 314 bytes throws
            ' here even when every other property works.
            Return KitsData(PlAway_Formation_Icon_Offset)
        End Get
        Set(ByVal value As Integer)
            ' The same 0–255 rule applies. This write touches byte 313 only, the highest byte any
            ' setter in the class reaches.
            KitsData(PlAway_Formation_Icon_Offset) = value
        End Set
    End Property

End Class

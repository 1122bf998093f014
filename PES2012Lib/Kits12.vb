''' <summary>
''' Gives typed read and write access to one team's kit record held in a raw byte array, turning
''' fixed byte offsets into Integer and Boolean properties. The caller hands the array in through
''' PlayerByte, which must happen before any other property is touched. Every getter and setter then
''' works directly on that same array, so edits land in the caller's buffer with no separate save
''' step. Three kit blocks, the GK home block and the Pl home and Pl away blocks, share one field
''' layout, with the Pl blocks placed 102 and 204 bytes after the GK block. Each field is stored as
''' a single byte, as a two-byte word through BitConverter, or as a 0/1 flag byte.
''' </summary>
Public Class Kits12
    ''' <summary>
    ''' Team id occupies bytes 0 and 1 as an unsigned 16-bit word. Bytes 2 and 3 hold the two
    ''' single-byte fields below, and no property in this class reads or writes bytes 4 to 15.
    ''' </summary>
    Private Const IDTeam_Offset = 0
    ''' <summary>
    ''' PlHomeLocation and ActivPlHome sit before all three kit blocks and have no GK or Pl away
    ''' counterpart, so they are not part of the 102-byte shift.
    ''' </summary>
    Private Const PlHomeLocation_Offset = 2
    Private Const ActivPlHome_Offset = 3

    ''' <summary>
    ''' GK block field offsets. Every Pl home and Pl away offset below is built from one of these
    ''' constants, so changing a GK offset here also moves the matching field in both Pl blocks.
    ''' </summary>
    Private Const GKHome_Shirt_Color_Offset = 16
    ''' <summary>
    ''' Two-byte word at 22 and 23. Only GKHome_Shirt_Second_Color uses this offset; no property
    ''' with Formation_Icon_Color in its name exists.
    ''' </summary>
    Private Const GKHome_Formation_Icon_Color_Offset = 22
    Private Const GKHome_Short_Color_Offset = 26
    Private Const GKHome_Socks_Color_Offset = 34
    ''' <summary>
    ''' Between the fields above, bytes 24-25, 28-33 and 36-61 are not mapped to any property,
    ''' because the colour words at 22, 26 and 34 each take only two bytes.
    ''' </summary>
    Private Const GKHomeCollar_Offset = 62
    Private Const GKHomeBackNameLoc_Offset = 73
    Private Const GKHomeNameShape_Offset = 75
    Private Const GKHomeFrontNumLoc_Offset = 77
    Private Const GKHomeShortNumLoc_Offset = 78
    ''' <summary>
    ''' From 80 to 96 the fields are adjacent single bytes, except byte 85, which no property uses.
    ''' Each one is written with CByte, so a write never spills into its neighbour.
    ''' </summary>
    Private Const GKHomeSleeve_Offset = 80
    Private Const GKHome_Long_Sleeve_Badge_Left_Pos_Offset = 81
    Private Const GKHome_Short_Sleeve_Badge_Left_Pos_Offset = 82
    Private Const GKHome_Long_Sleeve_Badge_Right_Pos_Offset = 83
    Private Const GKHome_Short_Sleeve_Badge_Right_Pos_Offset = 84
    Private Const GKHomeBack_Num_Pos_LR_Offset = 86
    Private Const GKHomeBack_Num_Size_Offset = 87
    Private Const GKHomeFront_Num_Pos_UD_Offset = 88
    Private Const GKHomeFront_Num_Pos_LR_Offset = 89
    Private Const GKHomeFront_Num_Size_Offset = 90
    Private Const GKHomeShort_Num_Pos_LR_Offset = 91
    Private Const GKHomeShort_Num_Pos_UD_Offset = 92
    Private Const GKHomeShort_Num_Size_Offset = 93
    Private Const GKHome_Font_Pos_Offset = 94
    Private Const GKHome_Font_Size_Offset = 95
    Private Const GKHomeFlag_Offset = 96
    ''' <summary>
    ''' Two-byte word spanning 102 and 103. Tecfit at 104 and the formation icon at 105 close the
    ''' block, making 105 the highest GK offset.
    ''' </summary>
    Private Const GKHome3DModel_Offset = 102
    Private Const GKHome_Tecfit_Offset = 104
    Private Const GKHome_Formation_Icon_Offset = 105

    ''' <summary>
    ''' Pl home block: each offset is its GK counterpart plus 102. For example, the shirt colour
    ''' word moves from 16 to 118 and the formation icon from 105 to 207. The blocks cannot overlap,
    ''' because the GK block ends at 105, before 118.
    ''' </summary>
    Private Const PlHome_Shirt_Color_Offset = GKHome_Shirt_Color_Offset + 102
    Private Const PlHome_Formation_Icon_Color_Offset = GKHome_Formation_Icon_Color_Offset + 102
    Private Const PlHome_Short_Color_Offset = GKHome_Short_Color_Offset + 102
    Private Const PlHome_Socks_Color_Offset = GKHome_Socks_Color_Offset + 102
    Private Const PlHomeCollar_Offset = GKHomeCollar_Offset + 102
    Private Const PlHomeBackNameLoc_Offset = GKHomeBackNameLoc_Offset + 102
    Private Const PlHomeNameShape_Offset = GKHomeNameShape_Offset + 102
    Private Const PlHomeFrontNumLoc_Offset = GKHomeFrontNumLoc_Offset + 102
    Private Const PlHomeShortNumLoc_Offset = GKHomeShortNumLoc_Offset + 102
    Private Const PlHomeSleeve_Offset = GKHomeSleeve_Offset + 102
    Private Const PlHome_Long_Sleeve_Badge_Left_Pos_Offset = GKHome_Long_Sleeve_Badge_Left_Pos_Offset + 102
    Private Const PlHome_Short_Sleeve_Badge_Left_Pos_Offset = GKHome_Short_Sleeve_Badge_Left_Pos_Offset + 102
    Private Const PlHome_Long_Sleeve_Badge_Right_Pos_Offset = GKHome_Long_Sleeve_Badge_Right_Pos_Offset + 102
    Private Const PlHome_Short_Sleeve_Badge_Right_Pos_Offset = GKHome_Short_Sleeve_Badge_Right_Pos_Offset + 102
    Private Const PlHomeBack_Num_Pos_LR_Offset = GKHomeBack_Num_Pos_LR_Offset + 102
    Private Const PlHomeBack_Num_Size_Offset = GKHomeBack_Num_Size_Offset + 102
    ''' <summary>
    ''' The front number constants are declared in a different order than in the GK block. Each
    ''' still equals its GK offset plus 102, so the order of declaration has no effect.
    ''' </summary>
    Private Const PlHomeFront_Num_Size_Offset = GKHomeFront_Num_Size_Offset + 102
    Private Const PlHomeFront_Num_Pos_UD_Offset = GKHomeFront_Num_Pos_UD_Offset + 102
    Private Const PlHomeFront_Num_Pos_LR_Offset = GKHomeFront_Num_Pos_LR_Offset + 102
    Private Const PlHomeShort_Num_Size_Offset = GKHomeShort_Num_Size_Offset + 102
    Private Const PlHomeShort_Num_Pos_LR_Offset = GKHomeShort_Num_Pos_LR_Offset + 102
    Private Const PlHomeShort_Num_Pos_UD_Offset = GKHomeShort_Num_Pos_UD_Offset + 102
    Private Const PlHome_Font_Pos_Offset = GKHome_Font_Pos_Offset + 102
    Private Const PlHome_Font_Size_Offset = GKHome_Font_Size_Offset + 102
    Private Const PlHomeFlag_Offset = GKHomeFlag_Offset + 102
    Private Const PlHome3DModel_Offset = GKHome3DModel_Offset + 102
    Private Const PlHome_Tecfit_Offset = GKHome_Tecfit_Offset + 102
    Private Const PlHome_Formation_Icon_Offset = GKHome_Formation_Icon_Offset + 102

    ''' <summary>
    ''' Pl away block: GK offset plus 204, giving 220 for the shirt colour and 309 for the formation
    ''' icon. 309 is the highest byte any property touches, so KitsData must hold at least 310 bytes
    ''' for every property to work.
    ''' </summary>
    Private Const PlAway_Shirt_Color_Offset = GKHome_Shirt_Color_Offset + 204
    Private Const PlAway_Formation_Icon_Color_Offset = GKHome_Formation_Icon_Color_Offset + 204
    Private Const PlAway_Short_Color_Offset = GKHome_Short_Color_Offset + 204
    Private Const PlAway_Socks_Color_Offset = GKHome_Socks_Color_Offset + 204
    Private Const PlAwayCollar_Offset = GKHomeCollar_Offset + 204
    Private Const PlAwayBackNameLoc_Offset = GKHomeBackNameLoc_Offset + 204
    Private Const PlAwayNameShape_Offset = GKHomeNameShape_Offset + 204
    Private Const PlAwayFrontNumLoc_Offset = GKHomeFrontNumLoc_Offset + 204
    Private Const PlAwayShortNumLoc_Offset = GKHomeShortNumLoc_Offset + 204
    Private Const PlAwaySleeve_Offset = GKHomeSleeve_Offset + 204
    Private Const PlAway_Long_Sleeve_Badge_Left_Pos_Offset = GKHome_Long_Sleeve_Badge_Left_Pos_Offset + 204
    Private Const PlAway_Short_Sleeve_Badge_Left_Pos_Offset = GKHome_Short_Sleeve_Badge_Left_Pos_Offset + 204
    Private Const PlAway_Long_Sleeve_Badge_Right_Pos_Offset = GKHome_Long_Sleeve_Badge_Right_Pos_Offset + 204
    Private Const PlAway_Short_Sleeve_Badge_Right_Pos_Offset = GKHome_Short_Sleeve_Badge_Right_Pos_Offset + 204
    Private Const PlAwayBack_Num_Pos_LR_Offset = GKHomeBack_Num_Pos_LR_Offset + 204
    Private Const PlAwayBack_Num_Size_Offset = GKHomeBack_Num_Size_Offset + 204
    Private Const PlAwayFront_Num_Size_Offset = GKHomeFront_Num_Size_Offset + 204
    Private Const PlAwayFront_Num_Pos_UD_Offset = GKHomeFront_Num_Pos_UD_Offset + 204
    Private Const PlAwayFront_Num_Pos_LR_Offset = GKHomeFront_Num_Pos_LR_Offset + 204
    Private Const PlAwayShort_Num_Size_Offset = GKHomeShort_Num_Size_Offset + 204
    Private Const PlAwayShort_Num_Pos_LR_Offset = GKHomeShort_Num_Pos_LR_Offset + 204
    Private Const PlAwayShort_Num_Pos_UD_Offset = GKHomeShort_Num_Pos_UD_Offset + 204
    Private Const PlAway_Font_Pos_Offset = GKHome_Font_Pos_Offset + 204
    Private Const PlAway_Font_Size_Offset = GKHome_Font_Size_Offset + 204
    Private Const PlAwayFlag_Offset = GKHomeFlag_Offset + 204
    Private Const PlAway3DModel_Offset = GKHome3DModel_Offset + 204
    Private Const PlAway_Tecfit_Offset = GKHome_Tecfit_Offset + 204
    Private Const PlAway_Formation_Icon_Offset = GKHome_Formation_Icon_Offset + 204

    ''' <summary>
    ''' Declared with upper bound -1, which gives zero elements. Any property read or write before
    ''' PlayerByte has been assigned therefore fails with an index or argument exception. Being
    ''' public, it is also the way callers read the edited bytes back, since PlayerByte has no
    ''' getter.
    ''' </summary>
    Public KitsData(-1) As Byte

    ''' <summary>
    ''' Write-only entry point that supplies the record every other property works on.
    ''' </summary>
    Public WriteOnly Property PlayerByte() As Byte()
        Set(ByVal value As Byte())
            ' Keeps a reference to the caller's array rather than a copy. Every later setter
            ' therefore modifies the caller's buffer in place, and any change the caller makes to
            ' that array shows up in the getters. No length check happens here: a short array is
            ' accepted and fails only when a property past its end is accessed.
            KitsData = value
        End Set
    End Property

    ''' <summary>
    ''' Team id read as an unsigned 16-bit word from bytes 0-1, so the value returned lies between 0
    ''' and 65535.
    ''' </summary>
    Public Property IDTeam() As Integer
        Get
            ' BitConverter uses the host byte order for both this read and the matching write, so
            ' the two stay consistent. On a little-endian host, byte 0 is the low byte.
            Return BitConverter.ToUInt16(KitsData, IDTeam_Offset)
        End Get
        Set(ByVal value As Integer)
            ' GetBytes on an Integer yields four bytes, and only the first two are copied, so on a
            ' little-endian host values wrap modulo 65536 instead of raising an error. For
            ' example, 70000 gives bytes 70 11 01 00, stores 70 11 and reads back as 4464; -1
            ' stores FF FF and reads back as 65535. Copying exactly two bytes keeps the write from
            ' reaching PlHomeLocation and ActivPlHome at bytes 2 and 3.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, IDTeam_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Single-byte field at 104. The getter widens the byte to an Integer, so reads always fall in
    ''' 0..255.
    ''' </summary>
    Public Property GKHome_Tecfit() As Integer
        Get
            Return KitsData(GKHome_Tecfit_Offset)
        End Get
        Set(ByVal value As Integer)
            ' CByte is a checked conversion: a value below 0 or above 255 throws OverflowException
            ' and leaves the byte unchanged. The two-byte setters behave differently and wrap
            ' without an error.
            KitsData(GKHome_Tecfit_Offset) = CByte(value)
        End Set
    End Property

    Public Property GKHome3DModel() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, GKHome3DModel_Offset)
        End Get
        Set(ByVal value As Integer)
            ' Same two-byte copy as IDTeam, writing bytes 102 and 103 only, so Tecfit at 104 is
            ' never overwritten by this setter.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, GKHome3DModel_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Collar is the single byte at 62. Reads give 0..255, and writes outside that range throw in
    ''' CByte before anything is stored.
    ''' </summary>
    Public Property GKHomeCollar() As Integer
        Get
            Return KitsData(GKHomeCollar_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeCollar_Offset) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Stores a Boolean as the byte at 96, which the code treats as 0 for False and 1 for True.
    ''' </summary>
    Public Property GKHomeFlag() As Boolean
        Get
            ' Only the values 1 and 0 are matched. For any other byte no Case runs and the getter
            ' reaches End Get, which in Visual Basic returns the default False. A stored 2 or 255
            ' therefore reads as False.
            Select Case KitsData(GKHomeFlag_Offset)
                Case 1 : Return True
                Case 0 : Return False
            End Select
        End Get
        Set(ByVal value As Boolean)
            ' Writes back only 0 or 1, so reading a non-standard byte and assigning the result
            ' again turns it into 0.
            Select Case value
                Case False : KitsData(GKHomeFlag_Offset) = 0
                Case True : KitsData(GKHomeFlag_Offset) = 1
            End Select
        End Set
    End Property

    Public Property GKHomeBackNameLoc() As Integer
        Get
            Return KitsData(GKHomeBackNameLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeBackNameLoc_Offset) = CByte(value)
        End Set
    End Property

    Public Property GKHomeNameShape() As Integer
        Get
            Return KitsData(GKHomeNameShape_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeNameShape_Offset) = CByte(value)
        End Set
    End Property

    Public Property GKHomeShortNumLoc() As Integer
        Get
            Return KitsData(GKHomeShortNumLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeShortNumLoc_Offset) = CByte(value)
        End Set
    End Property

    Public Property GKHomeFrontNumLoc() As Integer
        Get
            Return KitsData(GKHomeFrontNumLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeFrontNumLoc_Offset) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Two-byte colour word at 16-17. The full range 0..65535 round-trips unchanged; larger or
    ''' negative values wrap, as with IDTeam.
    ''' </summary>
    Public Property GKHome_Shirt_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, GKHome_Shirt_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, GKHome_Shirt_Color_Offset, 2)
        End Set
    End Property

    Public Property GKHome_Short_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, GKHome_Short_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, GKHome_Short_Color_Offset, 2)
        End Set
    End Property

    Public Property GKHome_Socks_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, GKHome_Socks_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, GKHome_Socks_Color_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes the word at GKHome_Formation_Icon_Color_Offset, bytes 22-23, which no other
    ''' property touches.
    ''' </summary>
    Public Property GKHome_Shirt_Second_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, GKHome_Formation_Icon_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, GKHome_Formation_Icon_Color_Offset, 2)
        End Set
    End Property

    Public Property GKHomeSleeve() As Integer
        Get
            Return KitsData(GKHomeSleeve_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeSleeve_Offset) = CByte(value)
        End Set
    End Property

    Public Property GKHome_Long_Sleeve_Badge_Left_Pos() As Integer
        Get
            Return KitsData(GKHome_Long_Sleeve_Badge_Left_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHome_Long_Sleeve_Badge_Left_Pos_Offset) = CByte(value)
        End Set
    End Property

    Public Property GKHome_Short_Sleeve_Badge_Left_Pos() As Integer
        Get
            Return KitsData(GKHome_Short_Sleeve_Badge_Left_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHome_Short_Sleeve_Badge_Left_Pos_Offset) = CByte(value)
        End Set
    End Property

    Public Property GKHome_Long_Sleeve_Badge_Right_Pos() As Integer
        Get
            Return KitsData(GKHome_Long_Sleeve_Badge_Right_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHome_Long_Sleeve_Badge_Right_Pos_Offset) = CByte(value)
        End Set
    End Property

    Public Property GKHome_Short_Sleeve_Badge_Right_Pos() As Integer
        Get
            Return KitsData(GKHome_Short_Sleeve_Badge_Right_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHome_Short_Sleeve_Badge_Right_Pos_Offset) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Back number position at 86 and size at 87 are neighbouring bytes. The number and font
    ''' properties down to GKHome_Font_Size cover 86 through 95 with no gap, so their offsets can be
    ''' checked by counting.
    ''' </summary>
    Public Property GKHomeBack_Num_Pos_LR() As Integer
        Get
            Return KitsData(GKHomeBack_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeBack_Num_Pos_LR_Offset) = CByte(value)
        End Set
    End Property

    Public Property GKHomeBack_Num_Size() As Integer
        Get
            Return KitsData(GKHomeBack_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeBack_Num_Size_Offset) = CByte(value)
        End Set
    End Property

    Public Property GKHomeFront_Num_Size() As Integer
        Get
            Return KitsData(GKHomeFront_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeFront_Num_Size_Offset) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' The UD and LR position bytes are stored as given. No check is applied beyond the 0..255
    ''' range enforced by CByte.
    ''' </summary>
    Public Property GKHomeFront_Num_Pos_UD() As Integer
        Get
            Return KitsData(GKHomeFront_Num_Pos_UD_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeFront_Num_Pos_UD_Offset) = CByte(value)
        End Set
    End Property

    Public Property GKHomeFront_Num_Pos_LR() As Integer
        Get
            Return KitsData(GKHomeFront_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeFront_Num_Pos_LR_Offset) = CByte(value)
        End Set
    End Property

    Public Property GKHomeShort_Num_Size() As Integer
        Get
            Return KitsData(GKHomeShort_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeShort_Num_Size_Offset) = CByte(value)
        End Set
    End Property

    Public Property GKHomeShort_Num_Pos_LR() As Integer
        Get
            Return KitsData(GKHomeShort_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeShort_Num_Pos_LR_Offset) = CByte(value)
        End Set
    End Property

    Public Property GKHomeShort_Num_Pos_UD() As Integer
        Get
            Return KitsData(GKHomeShort_Num_Pos_UD_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeShort_Num_Pos_UD_Offset) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Font position at 94 and font size at 95 are the last single bytes before the flag at 96.
    ''' </summary>
    Public Property GKHome_Font_Pos() As Integer
        Get
            Return KitsData(GKHome_Font_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHome_Font_Pos_Offset) = CByte(value)
        End Set
    End Property

    Public Property GKHome_Font_Size() As Integer
        Get
            Return KitsData(GKHome_Font_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHome_Font_Size_Offset) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Formation icon at 105 is the last byte of the GK block. Bytes 106 to 117, before the Pl home
    ''' block, have no property.
    ''' </summary>
    Public Property GKHome_Icon_Formation() As Integer
        Get
            Return KitsData(GKHome_Formation_Icon_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHome_Formation_Icon_Offset) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Byte 2 lies outside every kit block. The only neighbouring write is IDTeam's two-byte copy,
    ''' which stops at byte 1.
    ''' </summary>
    Public Property PlHomeLocation() As Integer
        Get
            Return KitsData(PlHomeLocation_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeLocation_Offset) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Byte 3 is stored as a plain 0..255 number rather than with the 0/1 handling of the Flag
    ''' properties, so any byte value reads back unchanged.
    ''' </summary>
    Public Property ActivPlHome() As Integer
        Get
            Return KitsData(ActivPlHome_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(ActivPlHome_Offset) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' From here, the Pl home accessors repeat the GK ones with offsets shifted by 102; Tecfit, for
    ''' example, moves from 104 to 206.
    ''' </summary>
    Public Property PlHome_Tecfit() As Integer
        Get
            Return KitsData(PlHome_Tecfit_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHome_Tecfit_Offset) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Two-byte word at 204-205, which is the GK offset 102 plus the shift of 102.
    ''' </summary>
    Public Property PlHome3DModel() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, PlHome3DModel_Offset)
        End Get
        Set(ByVal value As Integer)
            ' The copy of exactly two bytes stops at 205, leaving PlHome_Tecfit at 206 untouched.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlHome3DModel_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Collar byte at 164 (62+102). It is independent of the GK collar at 62, so setting one never
    ''' changes the other.
    ''' </summary>
    Public Property PlHomeCollar() As Integer
        Get
            Return KitsData(PlHomeCollar_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeCollar_Offset) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Flag byte at 198 (96+102), with the same rules as GKHomeFlag: only 1 reads True, other
    ''' non-zero bytes read False, and the setter writes 0 or 1.
    ''' </summary>
    Public Property PlHomeFlag() As Boolean
        Get
            Select Case KitsData(PlHomeFlag_Offset)
                Case 1 : Return True
                Case 0 : Return False
            End Select
        End Get
        Set(ByVal value As Boolean)
            Select Case value
                Case False : KitsData(PlHomeFlag_Offset) = 0
                Case True : KitsData(PlHomeFlag_Offset) = 1
            End Select
        End Set
    End Property

    Public Property PlHomeBackNameLoc() As Integer
        Get
            Return KitsData(PlHomeBackNameLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeBackNameLoc_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlHomeNameShape() As Integer
        Get
            Return KitsData(PlHomeNameShape_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeNameShape_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlHomeShortNumLoc() As Integer
        Get
            Return KitsData(PlHomeShortNumLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeShortNumLoc_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlHomeFrontNumLoc() As Integer
        Get
            Return KitsData(PlHomeFrontNumLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeFrontNumLoc_Offset) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Shirt colour word at 118-119. It shares no bytes with the GK shirt colour at 16-17.
    ''' </summary>
    Public Property PlHome_Shirt_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, PlHome_Shirt_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlHome_Shirt_Color_Offset, 2)
        End Set
    End Property

    Public Property PlHome_Short_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, PlHome_Short_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlHome_Short_Color_Offset, 2)
        End Set
    End Property

    Public Property PlHome_Socks_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, PlHome_Socks_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlHome_Socks_Color_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Word at PlHome_Formation_Icon_Color_Offset, bytes 124-125 (22+102).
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
    ''' Sleeve at 182 starts the same single-byte run as in the GK block: 182 to 186, then 188 to
    ''' 198, with 187 unmapped.
    ''' </summary>
    Public Property PlHomeSleeve() As Integer
        Get
            Return KitsData(PlHomeSleeve_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeSleeve_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlHome_Long_Sleeve_Badge_Left_Pos() As Integer
        Get
            Return KitsData(PlHome_Long_Sleeve_Badge_Left_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHome_Long_Sleeve_Badge_Left_Pos_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlHome_Short_Sleeve_Badge_Left_Pos() As Integer
        Get
            Return KitsData(PlHome_Short_Sleeve_Badge_Left_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHome_Short_Sleeve_Badge_Left_Pos_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlHome_Long_Sleeve_Badge_Right_Pos() As Integer
        Get
            Return KitsData(PlHome_Long_Sleeve_Badge_Right_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHome_Long_Sleeve_Badge_Right_Pos_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlHome_Short_Sleeve_Badge_Right_Pos() As Integer
        Get
            Return KitsData(PlHome_Short_Sleeve_Badge_Right_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHome_Short_Sleeve_Badge_Right_Pos_Offset) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Back number LR at 188 and size at 189, each the GK offset plus 102.
    ''' </summary>
    Public Property PlHomeBack_Num_Pos_LR() As Integer
        Get
            Return KitsData(PlHomeBack_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeBack_Num_Pos_LR_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlHomeBack_Num_Size() As Integer
        Get
            Return KitsData(PlHomeBack_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeBack_Num_Size_Offset) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' The front number group covers 190 to 192: UD at 190, LR at 191 and size at 192.
    ''' </summary>
    Public Property PlHomeFront_Num_Size() As Integer
        Get
            Return KitsData(PlHomeFront_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeFront_Num_Size_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlHomeFront_Num_Pos_UD() As Integer
        Get
            Return KitsData(PlHomeFront_Num_Pos_UD_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeFront_Num_Pos_UD_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlHomeFront_Num_Pos_LR() As Integer
        Get
            Return KitsData(PlHomeFront_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeFront_Num_Pos_LR_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlHomeShort_Num_Size() As Integer
        Get
            Return KitsData(PlHomeShort_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeShort_Num_Size_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlHomeShort_Num_Pos_LR() As Integer
        Get
            Return KitsData(PlHomeShort_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeShort_Num_Pos_LR_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlHomeShort_Num_Pos_UD() As Integer
        Get
            Return KitsData(PlHomeShort_Num_Pos_UD_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeShort_Num_Pos_UD_Offset) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Font position at 196 and font size at 197, followed by the flag at 198.
    ''' </summary>
    Public Property PlHome_Font_Pos() As Integer
        Get
            Return KitsData(PlHome_Font_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHome_Font_Pos_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlHome_Font_Size() As Integer
        Get
            Return KitsData(PlHome_Font_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHome_Font_Size_Offset) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Formation icon at 207 closes the Pl home block. Bytes 208 to 219 have no property, and the
    ''' Pl away block begins at 220.
    ''' </summary>
    Public Property PlHome_Icon_Formation() As Integer
        Get
            Return KitsData(PlHome_Formation_Icon_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHome_Formation_Icon_Offset) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Pl away accessors use the GK offset plus 204, so Tecfit sits at 308.
    ''' </summary>
    Public Property PlAway_Tecfit() As Integer
        Get
            Return KitsData(PlAway_Tecfit_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAway_Tecfit_Offset) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' 3D model word at 306-307. Reads range 0..65535 and are subject to the same host byte order
    ''' as the other words.
    ''' </summary>
    Public Property PlAway3DModel() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, PlAway3DModel_Offset)
        End Get
        Set(ByVal value As Integer)
            ' The copy of exactly two bytes ends at 307, leaving Tecfit at 308 and the formation
            ' icon at 309 untouched; values above 65535 wrap as with IDTeam.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlAway3DModel_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Collar byte at 266 (62+204).
    ''' </summary>
    Public Property PlAwayCollar() As Integer
        Get
            Return KitsData(PlAwayCollar_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayCollar_Offset) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Flag byte at 300 (96+204).
    ''' </summary>
    Public Property PlAwayFlag() As Boolean
        Get
            ' Same matching as the other flags: any byte other than 0 or 1 falls through to the
            ' default False.
            Select Case KitsData(PlAwayFlag_Offset)
                Case 1 : Return True
                Case 0 : Return False
            End Select
        End Get
        Set(ByVal value As Boolean)
            Select Case value
                Case False : KitsData(PlAwayFlag_Offset) = 0
                Case True : KitsData(PlAwayFlag_Offset) = 1
            End Select
        End Set
    End Property

    Public Property PlAwayBackNameLoc() As Integer
        Get
            Return KitsData(PlAwayBackNameLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayBackNameLoc_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlAwayNameShape() As Integer
        Get
            Return KitsData(PlAwayNameShape_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayNameShape_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlAwayShortNumLoc() As Integer
        Get
            Return KitsData(PlAwayShortNumLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayShortNumLoc_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlAwayFrontNumLoc() As Integer
        Get
            Return KitsData(PlAwayFrontNumLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayFrontNumLoc_Offset) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Shirt colour word at 220-221, the first byte of the Pl away block that any property uses.
    ''' </summary>
    Public Property PlAway_Shirt_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, PlAway_Shirt_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlAway_Shirt_Color_Offset, 2)
        End Set
    End Property

    Public Property PlAway_Short_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, PlAway_Short_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlAway_Short_Color_Offset, 2)
        End Set
    End Property

    Public Property PlAway_Socks_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, PlAway_Socks_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlAway_Socks_Color_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' Word at PlAway_Formation_Icon_Color_Offset, bytes 226-227 (22+204).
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
    ''' Sleeve at 284 starts the Pl away single-byte run, 284 to 288 and 290 to 300, with 289
    ''' unmapped.
    ''' </summary>
    Public Property PlAwaySleeve() As Integer
        Get
            Return KitsData(PlAwaySleeve_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwaySleeve_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlAway_Long_Sleeve_Badge_Left_Pos() As Integer
        Get
            Return KitsData(PlAway_Long_Sleeve_Badge_Left_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAway_Long_Sleeve_Badge_Left_Pos_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlAway_Short_Sleeve_Badge_Left_Pos() As Integer
        Get
            Return KitsData(PlAway_Short_Sleeve_Badge_Left_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAway_Short_Sleeve_Badge_Left_Pos_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlAway_Long_Sleeve_Badge_Right_Pos() As Integer
        Get
            Return KitsData(PlAway_Long_Sleeve_Badge_Right_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAway_Long_Sleeve_Badge_Right_Pos_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlAway_Short_Sleeve_Badge_Right_Pos() As Integer
        Get
            Return KitsData(PlAway_Short_Sleeve_Badge_Right_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAway_Short_Sleeve_Badge_Right_Pos_Offset) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Back number LR at 290 and size at 291.
    ''' </summary>
    Public Property PlAwayBack_Num_Pos_LR() As Integer
        Get
            Return KitsData(PlAwayBack_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayBack_Num_Pos_LR_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlAwayBack_Num_Size() As Integer
        Get
            Return KitsData(PlAwayBack_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayBack_Num_Size_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlAwayFront_Num_Size() As Integer
        Get
            Return KitsData(PlAwayFront_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayFront_Num_Size_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlAwayFront_Num_Pos_UD() As Integer
        Get
            Return KitsData(PlAwayFront_Num_Pos_UD_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayFront_Num_Pos_UD_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlAwayFront_Num_Pos_LR() As Integer
        Get
            Return KitsData(PlAwayFront_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayFront_Num_Pos_LR_Offset) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Short number size at 297. The short number LR and UD bytes follow it at 295 and 296,
    ''' matching the GK order 91, 92, 93.
    ''' </summary>
    Public Property PlAwayShort_Num_Size() As Integer
        Get
            Return KitsData(PlAwayShort_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayShort_Num_Size_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlAwayShort_Num_Pos_LR() As Integer
        Get
            Return KitsData(PlAwayShort_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayShort_Num_Pos_LR_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlAwayShort_Num_Pos_UD() As Integer
        Get
            Return KitsData(PlAwayShort_Num_Pos_UD_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayShort_Num_Pos_UD_Offset) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Font position at 298 and size at 299, just before the flag at 300.
    ''' </summary>
    Public Property PlAway_Font_Pos() As Integer
        Get
            Return KitsData(PlAway_Font_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAway_Font_Pos_Offset) = CByte(value)
        End Set
    End Property

    Public Property PlAway_Font_Size() As Integer
        Get
            Return KitsData(PlAway_Font_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAway_Font_Size_Offset) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Formation icon at 309 is the highest offset any property uses. With an array of 309 bytes or
    ''' fewer, this property fails with IndexOutOfRangeException while lower fields still work.
    ''' </summary>
    Public Property PlAway_Icon_Formation() As Integer
        Get
            Return KitsData(PlAway_Formation_Icon_Offset)
        End Get
        Set(ByVal value As Integer)
            ' If CByte throws for a value outside 0..255, nothing is written, so the previous byte
            ' at 309 stays as it was.
            KitsData(PlAway_Formation_Icon_Offset) = CByte(value)
        End Set
    End Property

End Class

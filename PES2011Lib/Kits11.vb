''' <summary>
''' Wraps one team's kit record held in a byte array and exposes each kit setting as a property that
''' reads or writes KitsData in place at a fixed offset. The record holds four blocks with the same
''' layout: goalkeeper home, player home, goalkeeper away and player away. Their offsets come from
''' the goalkeeper home offsets plus 0x68, 0xD0 and 0x138, so the blocks sit 0x68 bytes apart. A
''' caller must first hand in a record through PlayerByte or KitsData, then read or edit properties,
''' and every edit lands in that same array. Colours, the 3D model and the team ID are two-byte
''' values; every other property is a single raw byte or a 0/1 flag shown as a Boolean.
''' </summary>
Public Class Kits11
    ''' <summary>
    ''' The team ID spans bytes 0x0 and 0x1 and lies outside the four repeated kit blocks, so no
    ''' stride is ever added to it and it has no per-block copy.
    ''' </summary>
    Private IDTeam_Offset As Integer = &H0
    ''' <summary>
    ''' The goalkeeper home offsets from here to 0x6B are the template for all four blocks. Every
    ''' later group adds a fixed stride to these fields instead of holding its own numbers, so
    ''' changing one value here moves the matching field in all four blocks at once.
    ''' </summary>
    Private GKHome_Shirt_Color_Offset As Integer = &H10
    ''' <summary>
    ''' A two-byte field covering 0x16 and 0x17. The GKHome_Shirt_Second_Color property reads and
    ''' writes through this offset, and no other property in the goalkeeper home block uses it.
    ''' </summary>
    Private GKHome_Formation_Icon_Color_Offset As Integer = &H16
    Private GKHome_Short_Color_Offset As Integer = &H1A
    ''' <summary>
    ''' The colour words at 0x10, 0x16, 0x1A and 0x22 each take two bytes. They are read with
    ''' BitConverter.ToUInt16 and written with a two-byte BlockCopy, so no property touches the
    ''' bytes 0x12 to 0x15, 0x18 to 0x19 or 0x1C to 0x21 between them.
    ''' </summary>
    Private GKHome_Socks_Color_Offset As Integer = &H22
    Private GKHomeCollar_Offset As Integer = &H3E
    Private GKHomeBackNameLoc_Offset As Integer = &H49
    Private GKHomeNameShape_Offset As Integer = &H4B
    Private GKHomeFrontNumLoc_Offset As Integer = &H4D
    Private GKHomeShortNumLoc_Offset As Integer = &H4E
    ''' <summary>
    ''' Sleeve through the short-sleeve right badge fill 0x50 to 0x54 as consecutive single bytes.
    ''' No property reads or writes 0x55 before the back-number byte at 0x56.
    ''' </summary>
    Private GKHomeSleeve_Offset As Integer = &H50
    Private GKHome_Long_Sleeve_Badge_Left_Pos_Offset As Integer = &H51
    Private GKHome_Short_Sleeve_Badge_Left_Pos_Offset As Integer = &H52
    Private GKHome_Long_Sleeve_Badge_Right_Pos_Offset As Integer = &H53
    Private GKHome_Short_Sleeve_Badge_Right_Pos_Offset As Integer = &H54
    ''' <summary>
    ''' The back-number group at 0x56 and 0x57 is followed by the front-number group 0x58 to 0x5A
    ''' and the shorts-number group 0x5B to 0x5D. Every one of these is read and written as one
    ''' whole byte, so splitting a byte into the 4-bit halves described in the property comments is
    ''' left to the caller.
    ''' </summary>
    Private GKHomeBack_Num_Pos_LR_Offset As Integer = &H56
    Private GKHomeBack_Num_Size_Offset As Integer = &H57
    Private GKHomeFront_Num_Pos_UD_Offset As Integer = &H58
    Private GKHomeFront_Num_Pos_LR_Offset As Integer = &H59
    Private GKHomeFront_Num_Size_Offset As Integer = &H5A
    Private GKHomeShort_Num_Pos_LR_Offset As Integer = &H5B
    Private GKHomeShort_Num_Pos_UD_Offset As Integer = &H5C
    Private GKHomeShort_Num_Size_Offset As Integer = &H5D
    Private GKHome_Font_Pos_Offset As Integer = &H5E
    Private GKHome_Font_Size_Offset As Integer = &H5F
    ''' <summary>
    ''' A single byte that the Flag property maps to and from a Boolean as 0 or 1. Bytes 0x61 to
    ''' 0x65 sit between it and the 3D model, and this class never reads or writes them.
    ''' </summary>
    Private GKHomeFlag_Offset As Integer = &H60
    ''' <summary>
    ''' The only two-byte field after the colours. It covers 0x66 and 0x67 and ends just before the
    ''' location byte at 0x68, so writing it never spills into the location byte.
    ''' </summary>
    Private GKHome3DModel_Offset As Integer = &H66
    ''' <summary>
    ''' Location, active, tecfit and formation icon are the four single bytes 0x68 to 0x6B that
    ''' close the block. The formation icon at 0x6B is the highest offset in the goalkeeper home
    ''' template.
    ''' </summary>
    Private GKHomeLocation_Offset As Integer = &H68
    Private ActivGKHome_Offset As Integer = &H69
    Private GKHome_Tecfit_Offset As Integer = &H6A
    Private GKHome_Formation_Icon_Offset As Integer = &H6B

    ''' <summary>
    ''' Player home block: each offset is the goalkeeper home offset plus 0x68, so the shirt colour
    ''' is 0x10 + 0x68 = 0x78. VB runs instance field initializers in declaration order, so these
    ''' sums only see the right base values because the goalkeeper home fields are declared above
    ''' them. A base field declared below its user would still read 0 at this point.
    ''' </summary>
    Private PlHome_Shirt_Color_Offset As Integer = GKHome_Shirt_Color_Offset + &H68
    Private PlHome_Formation_Icon_Color_Offset As Integer = GKHome_Formation_Icon_Color_Offset + &H68
    Private PlHome_Short_Color_Offset As Integer = GKHome_Short_Color_Offset + &H68
    Private PlHome_Socks_Color_Offset As Integer = GKHome_Socks_Color_Offset + &H68
    Private PlHomeCollar_Offset As Integer = GKHomeCollar_Offset + &H68
    Private PlHomeBackNameLoc_Offset As Integer = GKHomeBackNameLoc_Offset + &H68
    Private PlHomeNameShape_Offset As Integer = GKHomeNameShape_Offset + &H68
    Private PlHomeFrontNumLoc_Offset As Integer = GKHomeFrontNumLoc_Offset + &H68
    Private PlHomeShortNumLoc_Offset As Integer = GKHomeShortNumLoc_Offset + &H68
    Private PlHomeSleeve_Offset As Integer = GKHomeSleeve_Offset + &H68
    Private PlHome_Long_Sleeve_Badge_Left_Pos_Offset As Integer = GKHome_Long_Sleeve_Badge_Left_Pos_Offset + &H68
    Private PlHome_Short_Sleeve_Badge_Left_Pos_Offset As Integer = GKHome_Short_Sleeve_Badge_Left_Pos_Offset + &H68
    Private PlHome_Long_Sleeve_Badge_Right_Pos_Offset As Integer = GKHome_Long_Sleeve_Badge_Right_Pos_Offset + &H68
    Private PlHome_Short_Sleeve_Badge_Right_Pos_Offset As Integer = GKHome_Short_Sleeve_Badge_Right_Pos_Offset + &H68
    Private PlHomeBack_Num_Pos_LR_Offset As Integer = GKHomeBack_Num_Pos_LR_Offset + &H68
    Private PlHomeBack_Num_Size_Offset As Integer = GKHomeBack_Num_Size_Offset + &H68
    Private PlHomeFront_Num_Size_Offset As Integer = GKHomeFront_Num_Size_Offset + &H68
    Private PlHomeFront_Num_Pos_UD_Offset As Integer = GKHomeFront_Num_Pos_UD_Offset + &H68
    Private PlHomeFront_Num_Pos_LR_Offset As Integer = GKHomeFront_Num_Pos_LR_Offset + &H68
    Private PlHomeShort_Num_Size_Offset As Integer = GKHomeShort_Num_Size_Offset + &H68
    Private PlHomeShort_Num_Pos_LR_Offset As Integer = GKHomeShort_Num_Pos_LR_Offset + &H68
    Private PlHomeShort_Num_Pos_UD_Offset As Integer = GKHomeShort_Num_Pos_UD_Offset + &H68
    Private PlHome_Font_Pos_Offset As Integer = GKHome_Font_Pos_Offset + &H68
    Private PlHome_Font_Size_Offset As Integer = GKHome_Font_Size_Offset + &H68
    ''' <summary>
    ''' The flag lands at 0x60 + 0x68 = 0xC8. The 3D model lands at 0x66 + 0x68 = 0xCE and takes two
    ''' bytes, 0xCE and 0xCF.
    ''' </summary>
    Private PlHomeFlag_Offset As Integer = GKHomeFlag_Offset + &H68
    Private PlHome3DModel_Offset As Integer = GKHome3DModel_Offset + &H68
    Private PlHomeLocation_Offset As Integer = GKHomeLocation_Offset + &H68
    ''' <summary>
    ''' The active byte is 0x69 + 0x68 = 0xD1. The block ends with the formation icon at 0x6B + 0x68
    ''' = 0xD3, still below the first goalkeeper away offset at 0xE0.
    ''' </summary>
    Private ActivPlHome_Offset As Integer = ActivGKHome_Offset + &H68
    Private PlHome_Tecfit_Offset As Integer = GKHome_Tecfit_Offset + &H68
    Private PlHome_Formation_Icon_Offset As Integer = GKHome_Formation_Icon_Offset + &H68

    ''' <summary>
    ''' Goalkeeper away block: the goalkeeper home offsets plus 0xD0, which is twice the 0x68
    ''' stride, so it starts right after the player home block. For example, the shirt colour is
    ''' 0x10 + 0xD0 = 0xE0 and the formation icon is 0x6B + 0xD0 = 0x13B.
    ''' </summary>
    Private GKAway_Shirt_Color_Offset As Integer = GKHome_Shirt_Color_Offset + &HD0
    Private GKAway_Formation_Icon_Color_Offset As Integer = GKHome_Formation_Icon_Color_Offset + &HD0
    Private GKAway_Short_Color_Offset As Integer = GKHome_Short_Color_Offset + &HD0
    Private GKAway_Socks_Color_Offset As Integer = GKHome_Socks_Color_Offset + &HD0
    Private GKAwayCollar_Offset As Integer = GKHomeCollar_Offset + &HD0
    Private GKAwayBackNameLoc_Offset As Integer = GKHomeBackNameLoc_Offset + &HD0
    Private GKAwayNameShape_Offset As Integer = GKHomeNameShape_Offset + &HD0
    Private GKAwayFrontNumLoc_Offset As Integer = GKHomeFrontNumLoc_Offset + &HD0
    Private GKAwayShortNumLoc_Offset As Integer = GKHomeShortNumLoc_Offset + &HD0
    Private GKAwaySleeve_Offset As Integer = GKHomeSleeve_Offset + &HD0
    Private GKAway_Long_Sleeve_Badge_Left_Pos_Offset As Integer = GKHome_Long_Sleeve_Badge_Left_Pos_Offset + &HD0
    Private GKAway_Short_Sleeve_Badge_Left_Pos_Offset As Integer = GKHome_Short_Sleeve_Badge_Left_Pos_Offset + &HD0
    Private GKAway_Long_Sleeve_Badge_Right_Pos_Offset As Integer = GKHome_Long_Sleeve_Badge_Right_Pos_Offset + &HD0
    Private GKAway_Short_Sleeve_Badge_Right_Pos_Offset As Integer = GKHome_Short_Sleeve_Badge_Right_Pos_Offset + &HD0
    Private GKAwayBack_Num_Pos_LR_Offset As Integer = GKHomeBack_Num_Pos_LR_Offset + &HD0
    Private GKAwayBack_Num_Size_Offset As Integer = GKHomeBack_Num_Size_Offset + &HD0
    Private GKAwayFront_Num_Size_Offset As Integer = GKHomeFront_Num_Size_Offset + &HD0
    Private GKAwayFront_Num_Pos_UD_Offset As Integer = GKHomeFront_Num_Pos_UD_Offset + &HD0
    Private GKAwayFront_Num_Pos_LR_Offset As Integer = GKHomeFront_Num_Pos_LR_Offset + &HD0
    Private GKAwayShort_Num_Size_Offset As Integer = GKHomeShort_Num_Size_Offset + &HD0
    Private GKAwayShort_Num_Pos_LR_Offset As Integer = GKHomeShort_Num_Pos_LR_Offset + &HD0
    Private GKAwayShort_Num_Pos_UD_Offset As Integer = GKHomeShort_Num_Pos_UD_Offset + &HD0
    Private GKAway_Font_Pos_Offset As Integer = GKHome_Font_Pos_Offset + &HD0
    Private GKAway_Font_Size_Offset As Integer = GKHome_Font_Size_Offset + &HD0
    ''' <summary>
    ''' The flag is 0x60 + 0xD0 = 0x130. The two-byte 3D model just below is 0x66 + 0xD0 = 0x136 and
    ''' covers 0x136 and 0x137.
    ''' </summary>
    Private GKAwayFlag_Offset As Integer = GKHomeFlag_Offset + &HD0
    Private GKAway3DModel_Offset As Integer = GKHome3DModel_Offset + &HD0
    Private GKAwayLocation_Offset As Integer = GKHomeLocation_Offset + &HD0
    Private ActivGKAway_Offset As Integer = ActivGKHome_Offset + &HD0
    Private GKAway_Tecfit_Offset As Integer = GKHome_Tecfit_Offset + &HD0
    Private GKAway_Formation_Icon_Offset As Integer = GKHome_Formation_Icon_Offset + &HD0

    ''' <summary>
    ''' Player away block: the goalkeeper home offsets plus 0x138, three strides of 0x68. These are
    ''' still added to the goalkeeper home fields, not the goalkeeper away ones, so every group
    ''' depends only on the first group. For example, the shirt colour is 0x10 + 0x138 = 0x148.
    ''' </summary>
    Private PlAway_Shirt_Color_Offset As Integer = GKHome_Shirt_Color_Offset + &H138
    Private PlAway_Formation_Icon_Color_Offset As Integer = GKHome_Formation_Icon_Color_Offset + &H138
    Private PlAway_Short_Color_Offset As Integer = GKHome_Short_Color_Offset + &H138
    Private PlAway_Socks_Color_Offset As Integer = GKHome_Socks_Color_Offset + &H138
    Private PlAwayCollar_Offset As Integer = GKHomeCollar_Offset + &H138
    Private PlAwayBackNameLoc_Offset As Integer = GKHomeBackNameLoc_Offset + &H138
    Private PlAwayNameShape_Offset As Integer = GKHomeNameShape_Offset + &H138
    Private PlAwayFrontNumLoc_Offset As Integer = GKHomeFrontNumLoc_Offset + &H138
    Private PlAwayShortNumLoc_Offset As Integer = GKHomeShortNumLoc_Offset + &H138
    Private PlAwaySleeve_Offset As Integer = GKHomeSleeve_Offset + &H138
    Private PlAway_Long_Sleeve_Badge_Left_Pos_Offset As Integer = GKHome_Long_Sleeve_Badge_Left_Pos_Offset + &H138
    Private PlAway_Short_Sleeve_Badge_Left_Pos_Offset As Integer = GKHome_Short_Sleeve_Badge_Left_Pos_Offset + &H138
    Private PlAway_Long_Sleeve_Badge_Right_Pos_Offset As Integer = GKHome_Long_Sleeve_Badge_Right_Pos_Offset + &H138
    Private PlAway_Short_Sleeve_Badge_Right_Pos_Offset As Integer = GKHome_Short_Sleeve_Badge_Right_Pos_Offset + &H138
    Private PlAwayBack_Num_Pos_LR_Offset As Integer = GKHomeBack_Num_Pos_LR_Offset + &H138
    Private PlAwayBack_Num_Size_Offset As Integer = GKHomeBack_Num_Size_Offset + &H138
    Private PlAwayFront_Num_Size_Offset As Integer = GKHomeFront_Num_Size_Offset + &H138
    Private PlAwayFront_Num_Pos_UD_Offset As Integer = GKHomeFront_Num_Pos_UD_Offset + &H138
    Private PlAwayFront_Num_Pos_LR_Offset As Integer = GKHomeFront_Num_Pos_LR_Offset + &H138
    Private PlAwayShort_Num_Size_Offset As Integer = GKHomeShort_Num_Size_Offset + &H138
    Private PlAwayShort_Num_Pos_LR_Offset As Integer = GKHomeShort_Num_Pos_LR_Offset + &H138
    Private PlAwayShort_Num_Pos_UD_Offset As Integer = GKHomeShort_Num_Pos_UD_Offset + &H138
    Private PlAway_Font_Pos_Offset As Integer = GKHome_Font_Pos_Offset + &H138
    Private PlAway_Font_Size_Offset As Integer = GKHome_Font_Size_Offset + &H138
    Private PlAwayFlag_Offset As Integer = GKHomeFlag_Offset + &H138
    Private PlAway3DModel_Offset As Integer = GKHome3DModel_Offset + &H138
    Private PlAwayLocation_Offset As Integer = GKHomeLocation_Offset + &H138
    Private ActivPlAway_Offset As Integer = ActivGKHome_Offset + &H138
    Private PlAway_Tecfit_Offset As Integer = GKHome_Tecfit_Offset + &H138
    ''' <summary>
    ''' 0x6B + 0x138 = 0x1A3 is the highest offset any property touches. KitsData must therefore
    ''' hold at least 0x1A4 = 420 bytes before every property can be used without an out-of-range
    ''' error.
    ''' </summary>
    Private PlAway_Formation_Icon_Offset As Integer = GKHome_Formation_Icon_Offset + &H138

    ''' <summary>
    ''' The backing record for every property. It starts empty, so reading or writing any property
    ''' before a real record is assigned throws: the array index throws for single bytes, and
    ''' BitConverter or Buffer throws for two-byte fields. It is public, so callers can also read
    ''' the edited bytes back out.
    ''' </summary>
    Public KitsData As Byte() = New Byte() {}
    ''' <summary>
    ''' A write-only entry point for the record. It has no getter, so edited bytes can only be read
    ''' back through KitsData.
    ''' </summary>
    Public WriteOnly Property PlayerByte As Byte()
        Set(value As Byte())
            ' Stores the caller's array reference itself, since assigning an array in VB does not
            ' copy it. Property setters therefore change the caller's buffer directly, and later
            ' changes the caller makes to that buffer show up in the getters.
            KitsData = value
        End Set
    End Property

    '***************************************************Properties*************************************************************
#Region "..."
    '0X0 
    Public Property IDTeam() As Integer
        Get
            ' Reads bytes 0 and 1 in the machine's byte order, which is little-endian on the usual
            ' .NET platforms, and widens the unsigned result 0 to 65535 to Integer.
            Return BitConverter.ToUInt16(KitsData, IDTeam_Offset)
        End Get
        Set(ByVal value As Integer)
            ' GetBytes on an Integer yields four bytes, and only the first two are copied, which
            ' on a little-endian machine are the low-order ones. So 300 becomes bytes 2C 01, while
            ' 70000 (0x11170) writes 70 11 and reads back as 0x1170 = 4464. Values above 65535 are
            ' cut down silently rather than rejected.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, IDTeam_Offset, 2)
        End Set
    End Property

    '*************************************************GKHOME***********************************************************
    '0X68 
    Public Property GKHomeLocation() As Integer
        Get
            ' Single bytes come back unchanged as 0 to 255 widened to Integer. No lookup or
            ' decoding of the stored code happens here or in any other single-byte getter.
            Return KitsData(GKHomeLocation_Offset)
        End Get
        Set(ByVal value As Integer)
            ' Under VB's default integer overflow checking, CByte throws OverflowException for
            ' values outside 0 to 255 instead of wrapping them. The same rule holds for every
            ' single-byte setter in this class.
            KitsData(GKHomeLocation_Offset) = CByte(value)
        End Set
    End Property

    '0X69 
    Public Property ActivGKHome() As Integer
        Get
            ' The active byte is returned raw. Unlike the Flag properties it is not mapped to a
            ' Boolean, so any byte value from 0 to 255 passes through unchanged in both
            ' directions.
            Return KitsData(ActivGKHome_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(ActivGKHome_Offset) = CByte(value)
        End Set
    End Property

    '0X6a 
    Public Property GKHome_Tecfit() As Integer
        Get
            ' The tecfit byte at 0x6A sits between the active byte and the formation icon and is
            ' returned as a plain number.
            Return KitsData(GKHome_Tecfit_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHome_Tecfit_Offset) = CByte(value)
        End Set
    End Property

    '0X66 
    Public Property GKHome3DModel() As Integer
        Get
            ' A two-byte read over 0x66 and 0x67. It ends exactly where GKHomeLocation begins at
            ' 0x68, so the two properties never share a byte.
            Return BitConverter.ToUInt16(KitsData, GKHome3DModel_Offset)
        End Get
        Set(ByVal value As Integer)
            ' Copies the two low bytes of value to 0x66. A value over 65535 loses its upper bits;
            ' 65536, for example, writes 00 00 and reads back as 0.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, GKHome3DModel_Offset, 2)
        End Set
    End Property

    '0X3E 
    Public Property GKHomeCollar() As Integer
        Get
            ' The collar byte at 0x3E, well before the numbering group, read as a raw number.
            Return KitsData(GKHomeCollar_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeCollar_Offset) = CByte(value)
        End Set
    End Property

    '0X60 
    Public Property GKHomeFlag() As Boolean
        Get
            ' Only the byte values 1 and 0 are matched. For any other stored value, such as 2 or
            ' 255, neither Case returns, and the getter ends with the default Boolean, False.
            Select Case KitsData(GKHomeFlag_Offset)
                Case 1
                    Return True
                Case 0
                    Return False
            End Select
        End Get
        Set(ByVal value As Boolean)
            ' Flag is always True, so the ElseIf test is the same as value = True. Between them
            ' the two branches cover both Boolean values and only ever store 0 or 1, which the
            ' getter reads back as the same Boolean.
            Dim Flag As Boolean = True
            If value = False Then
                KitsData(GKHomeFlag_Offset) = 0
            ElseIf value = Flag Then
                KitsData(GKHomeFlag_Offset) = 1
            End If
        End Set
    End Property

    '0X49 
    Public Property GKHomeBackNameLoc() As Integer
        Get
            ' The back name location byte at 0x49 is returned raw. The name shape byte two places
            ' later at 0x4B is separate, and 0x4A between them has no property.
            Return KitsData(GKHomeBackNameLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeBackNameLoc_Offset) = CByte(value)
        End Set
    End Property

    '0X4B 
    Public Property GKHomeNameShape() As Integer
        Get
            Return KitsData(GKHomeNameShape_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeNameShape_Offset) = CByte(value)
        End Set
    End Property

    '0X4e 
    Public Property GKHomeShortNumLoc() As Integer
        Get
            ' The shorts number location at 0x4E comes right after the front number location at
            ' 0x4D. Both are independent single bytes, so setting one never changes the other.
            Return KitsData(GKHomeShortNumLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeShortNumLoc_Offset) = CByte(value)
        End Set
    End Property

    '0X4D 
    Public Property GKHomeFrontNumLoc() As Integer
        Get
            Return KitsData(GKHomeFrontNumLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeFrontNumLoc_Offset) = CByte(value)
        End Set
    End Property

    '0X10 
    Public Property GKHome_Shirt_Color() As Integer
        Get
            ' The shirt colour word at 0x10 and 0x11, returned as an unsigned 16-bit number; no
            ' colour decoding is done.
            Return BitConverter.ToUInt16(KitsData, GKHome_Shirt_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            ' Writes the two low bytes of value. A negative input such as -1 stores FF FF and
            ' reads back as 65535, because the getter is unsigned.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, GKHome_Shirt_Color_Offset, 2)
        End Set
    End Property

    '0X1A 
    Public Property GKHome_Short_Color() As Integer
        Get
            ' The shorts colour word at 0x1A and 0x1B, read the same way as the shirt colour.
            Return BitConverter.ToUInt16(KitsData, GKHome_Short_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, GKHome_Short_Color_Offset, 2)
        End Set
    End Property

    '0X22 
    Public Property GKHome_Socks_Color() As Integer
        Get
            ' The socks colour word at 0x22 and 0x23 is the last colour field before the collar
            ' byte at 0x3E.
            Return BitConverter.ToUInt16(KitsData, GKHome_Socks_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, GKHome_Socks_Color_Offset, 2)
        End Set
    End Property

    '0X16 
    Public Property GKHome_Shirt_Second_Color() As Integer
        Get
            ' Backed by GKHome_Formation_Icon_Color_Offset, so this property and that offset name
            ' the same two bytes, 0x16 and 0x17.
            Return BitConverter.ToUInt16(KitsData, GKHome_Formation_Icon_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            ' Writing here changes the bytes at the offset named for the formation icon colour. No
            ' separate formation-icon-colour property exists to conflict with it.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, GKHome_Formation_Icon_Color_Offset, 2)
        End Set
    End Property

    '0X50 
    Public Property GKHomeSleeve() As Integer
        Get
            ' The sleeve byte at 0x50 opens the run of badge and number bytes that ends at 0x5F.
            Return KitsData(GKHomeSleeve_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeSleeve_Offset) = CByte(value)
        End Set
    End Property

    '0X51 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    '0x0 left
    Public Property GKHome_Long_Sleeve_Badge_Left_Pos() As Integer
        Get
            ' Returns the whole byte, 0 to 255. Splitting it into the two 4-bit halves described
            ' above is left to the caller, and a value read here can be written straight back
            ' unchanged.
            Return KitsData(GKHome_Long_Sleeve_Badge_Left_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            ' Takes a byte that is already packed: the caller combines the two halves before the
            ' call, because the setter does no shifting or masking. For example, 3 in the low half
            ' alone is passed as 3.
            KitsData(GKHome_Long_Sleeve_Badge_Left_Pos_Offset) = CByte(value)
        End Set
    End Property

    '0X52 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property GKHome_Short_Sleeve_Badge_Left_Pos() As Integer
        Get
            Return KitsData(GKHome_Short_Sleeve_Badge_Left_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHome_Short_Sleeve_Badge_Left_Pos_Offset) = CByte(value)
        End Set
    End Property

    '0X53 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property GKHome_Long_Sleeve_Badge_Right_Pos() As Integer
        Get
            Return KitsData(GKHome_Long_Sleeve_Badge_Right_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            ' Like the other badge setters, this replaces the whole byte, so changing only one
            ' 4-bit half requires reading the byte, changing that half and writing the full value
            ' back.
            KitsData(GKHome_Long_Sleeve_Badge_Right_Pos_Offset) = CByte(value)
        End Set
    End Property

    '0X54 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property GKHome_Short_Sleeve_Badge_Right_Pos() As Integer
        Get
            Return KitsData(GKHome_Short_Sleeve_Badge_Right_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHome_Short_Sleeve_Badge_Right_Pos_Offset) = CByte(value)
        End Set
    End Property

    '0X56 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property GKHomeBack_Num_Pos_LR() As Integer
        Get
            Return KitsData(GKHomeBack_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            ' The back number left-right byte at 0x56 is independent of the size byte at 0x57 next
            ' to it.
            KitsData(GKHomeBack_Num_Pos_LR_Offset) = CByte(value)
        End Set
    End Property

    '0X57 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property GKHomeBack_Num_Size() As Integer
        Get
            Return KitsData(GKHomeBack_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeBack_Num_Size_Offset) = CByte(value)
        End Set
    End Property

    '0X5A (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property GKHomeFront_Num_Size() As Integer
        Get
            ' The front number size at 0x5A is declared above its position bytes at 0x58 and 0x59,
            ' but the order of properties has no effect on the layout, which the offset fields
            ' alone decide.
            Return KitsData(GKHomeFront_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeFront_Num_Size_Offset) = CByte(value)
        End Set
    End Property

    '0X58 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    '4 up 
    Public Property GKHomeFront_Num_Pos_UD() As Integer
        Get
            Return KitsData(GKHomeFront_Num_Pos_UD_Offset)
        End Get
        Set(ByVal value As Integer)
            ' Stores the packed up-down byte as given. Any meaning of particular values, such as
            ' the one noted above, is not checked here.
            KitsData(GKHomeFront_Num_Pos_UD_Offset) = CByte(value)
        End Set
    End Property

    '0X59 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    '4 right
    Public Property GKHomeFront_Num_Pos_LR() As Integer
        Get
            Return KitsData(GKHomeFront_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeFront_Num_Pos_LR_Offset) = CByte(value)
        End Set
    End Property

    '0X5D (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property GKHomeShort_Num_Size() As Integer
        Get
            ' The shorts number size at 0x5D closes the numbering group. The font bytes follow at
            ' 0x5E and 0x5F.
            Return KitsData(GKHomeShort_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeShort_Num_Size_Offset) = CByte(value)
        End Set
    End Property

    '0X5b (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property GKHomeShort_Num_Pos_LR() As Integer
        Get
            Return KitsData(GKHomeShort_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeShort_Num_Pos_LR_Offset) = CByte(value)
        End Set
    End Property

    '0X5C (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property GKHomeShort_Num_Pos_UD() As Integer
        Get
            Return KitsData(GKHomeShort_Num_Pos_UD_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHomeShort_Num_Pos_UD_Offset) = CByte(value)
        End Set
    End Property

    '0X5E 
    Public Property GKHome_Font_Pos() As Integer
        Get
            ' The font position byte at 0x5E, returned raw.
            Return KitsData(GKHome_Font_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHome_Font_Pos_Offset) = CByte(value)
        End Set
    End Property

    '0X5F 
    Public Property GKHome_Font_Size() As Integer
        Get
            Return KitsData(GKHome_Font_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHome_Font_Size_Offset) = CByte(value)
        End Set
    End Property

    '0X6B 
    Public Property GKHome_Icon_Formation() As Integer
        Get
            ' The formation icon at 0x6B is the last byte of the goalkeeper home block; the next
            ' block's fields start at 0x78.
            Return KitsData(GKHome_Formation_Icon_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKHome_Formation_Icon_Offset) = CByte(value)
        End Set
    End Property

    '**************************************************PLHOME***********************************************************
    '0xD0 
    Public Property PlHomeLocation() As Integer
        Get
            ' 0x68 + 0x68 = 0xD0. The same single-byte rules as GKHomeLocation apply, but on the
            ' player home copy of the block.
            Return KitsData(PlHomeLocation_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeLocation_Offset) = CByte(value)
        End Set
    End Property

    '0Xd1 
    Public Property ActivPlHome() As Integer
        Get
            ' The player home active byte is 0x69 + 0x68. Writing it does not touch the goalkeeper
            ' home active byte at 0x69.
            Return KitsData(ActivPlHome_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(ActivPlHome_Offset) = CByte(value)
        End Set
    End Property

    '0Xd2 
    Public Property PlHome_Tecfit() As Integer
        Get
            Return KitsData(PlHome_Tecfit_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHome_Tecfit_Offset) = CByte(value)
        End Set
    End Property

    '0Xce 
    Public Property PlHome3DModel() As Integer
        Get
            ' Two bytes at 0x66 + 0x68 = 0xCE, covering 0xCE and 0xCF and ending just before
            ' PlHomeLocation at 0xD0.
            Return BitConverter.ToUInt16(KitsData, PlHome3DModel_Offset)
        End Get
        Set(ByVal value As Integer)
            ' The same two-byte truncation as GKHome3DModel: only the low 16 bits of value are
            ' kept.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlHome3DModel_Offset, 2)
        End Set
    End Property

    '0Xa6 
    Public Property PlHomeCollar() As Integer
        Get
            Return KitsData(PlHomeCollar_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeCollar_Offset) = CByte(value)
        End Set
    End Property

    '0xc8 
    Public Property PlHomeFlag() As Boolean
        Get
            ' The player home flag byte at 0xC8 follows the same rule: 1 reads True, and 0 or any
            ' other value reads False.
            Select Case KitsData(PlHomeFlag_Offset)
                Case 1
                    Return True
                Case 0
                    Return False
            End Select
        End Get
        Set(ByVal value As Boolean)
            ' Stores only 0 or 1 at 0xC8, so a value written here survives a read-back unchanged.
            Dim Flag As Boolean = True
            If value = False Then
                KitsData(PlHomeFlag_Offset) = 0
            ElseIf value = Flag Then
                KitsData(PlHomeFlag_Offset) = 1
            End If
        End Set
    End Property

    '0xb1 
    Public Property PlHomeBackNameLoc() As Integer
        Get
            ' The player home back name location is 0x49 + 0x68 = 0xB1, read raw.
            Return KitsData(PlHomeBackNameLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeBackNameLoc_Offset) = CByte(value)
        End Set
    End Property

    '0xb3 
    Public Property PlHomeNameShape() As Integer
        Get
            Return KitsData(PlHomeNameShape_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeNameShape_Offset) = CByte(value)
        End Set
    End Property

    '0xb6 
    Public Property PlHomeShortNumLoc() As Integer
        Get
            Return KitsData(PlHomeShortNumLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeShortNumLoc_Offset) = CByte(value)
        End Set
    End Property

    '0xb5 
    Public Property PlHomeFrontNumLoc() As Integer
        Get
            Return KitsData(PlHomeFrontNumLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeFrontNumLoc_Offset) = CByte(value)
        End Set
    End Property

    '0x78 
    Public Property PlHome_Shirt_Color() As Integer
        Get
            ' The player home shirt colour is 0x10 + 0x68, a two-byte unsigned read like the
            ' goalkeeper version.
            Return BitConverter.ToUInt16(KitsData, PlHome_Shirt_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            ' Copies the two low bytes of value. 70000, for example, is stored as 0x1170 and reads
            ' back as 4464.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlHome_Shirt_Color_Offset, 2)
        End Set
    End Property

    '0x82 
    Public Property PlHome_Short_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, PlHome_Short_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlHome_Short_Color_Offset, 2)
        End Set
    End Property

    '0x8a 
    Public Property PlHome_Socks_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, PlHome_Socks_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlHome_Socks_Color_Offset, 2)
        End Set
    End Property

    '0x7e 
    Public Property PlHome_Shirt_Second_Color() As Integer
        Get
            ' Backed by PlHome_Formation_Icon_Color_Offset, 0x16 + 0x68 = 0x7E, covering 0x7E and
            ' 0x7F.
            Return BitConverter.ToUInt16(KitsData, PlHome_Formation_Icon_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlHome_Formation_Icon_Color_Offset, 2)
        End Set
    End Property

    '0Xb8 
    Public Property PlHomeSleeve() As Integer
        Get
            Return KitsData(PlHomeSleeve_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeSleeve_Offset) = CByte(value)
        End Set
    End Property

    '0xb9 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    '0x0 left
    Public Property PlHome_Long_Sleeve_Badge_Left_Pos() As Integer
        Get
            ' Returns the player home long-sleeve left badge byte whole. The caller splits the two
            ' 4-bit halves.
            Return KitsData(PlHome_Long_Sleeve_Badge_Left_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHome_Long_Sleeve_Badge_Left_Pos_Offset) = CByte(value)
        End Set
    End Property

    '0xba (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property PlHome_Short_Sleeve_Badge_Left_Pos() As Integer
        Get
            Return KitsData(PlHome_Short_Sleeve_Badge_Left_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHome_Short_Sleeve_Badge_Left_Pos_Offset) = CByte(value)
        End Set
    End Property

    '0xbb (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property PlHome_Long_Sleeve_Badge_Right_Pos() As Integer
        Get
            Return KitsData(PlHome_Long_Sleeve_Badge_Right_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHome_Long_Sleeve_Badge_Right_Pos_Offset) = CByte(value)
        End Set
    End Property

    '0xbc (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property PlHome_Short_Sleeve_Badge_Right_Pos() As Integer
        Get
            Return KitsData(PlHome_Short_Sleeve_Badge_Right_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHome_Short_Sleeve_Badge_Right_Pos_Offset) = CByte(value)
        End Set
    End Property

    '0xbe (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property PlHomeBack_Num_Pos_LR() As Integer
        Get
            ' The player home back number left-right byte, 0x56 + 0x68 = 0xBE, read and written as
            ' one byte.
            Return KitsData(PlHomeBack_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeBack_Num_Pos_LR_Offset) = CByte(value)
        End Set
    End Property

    '0xbf (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property PlHomeBack_Num_Size() As Integer
        Get
            Return KitsData(PlHomeBack_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeBack_Num_Size_Offset) = CByte(value)
        End Set
    End Property

    '0xc2 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property PlHomeFront_Num_Size() As Integer
        Get
            ' Front number size at 0x5A + 0x68 = 0xC2, after the up-down and left-right bytes at
            ' 0xC0 and 0xC1.
            Return KitsData(PlHomeFront_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeFront_Num_Size_Offset) = CByte(value)
        End Set
    End Property

    '0xc0 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property PlHomeFront_Num_Pos_UD() As Integer
        Get
            Return KitsData(PlHomeFront_Num_Pos_UD_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeFront_Num_Pos_UD_Offset) = CByte(value)
        End Set
    End Property

    '0xc1 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property PlHomeFront_Num_Pos_LR() As Integer
        Get
            Return KitsData(PlHomeFront_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeFront_Num_Pos_LR_Offset) = CByte(value)
        End Set
    End Property

    '0xc5 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property PlHomeShort_Num_Size() As Integer
        Get
            ' Shorts number size at 0x5D + 0x68 = 0xC5, the last of the three shorts-number bytes
            ' 0xC3 to 0xC5.
            Return KitsData(PlHomeShort_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeShort_Num_Size_Offset) = CByte(value)
        End Set
    End Property

    '0xc3 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property PlHomeShort_Num_Pos_LR() As Integer
        Get
            Return KitsData(PlHomeShort_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeShort_Num_Pos_LR_Offset) = CByte(value)
        End Set
    End Property

    '0xc4 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property PlHomeShort_Num_Pos_UD() As Integer
        Get
            Return KitsData(PlHomeShort_Num_Pos_UD_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHomeShort_Num_Pos_UD_Offset) = CByte(value)
        End Set
    End Property

    '0xc6 
    Public Property PlHome_Font_Pos() As Integer
        Get
            Return KitsData(PlHome_Font_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHome_Font_Pos_Offset) = CByte(value)
        End Set
    End Property

    '0xc7 
    Public Property PlHome_Font_Size() As Integer
        Get
            ' The font size byte at 0x5F + 0x68 = 0xC7 sits directly before the player home flag
            ' byte at 0xC8.
            Return KitsData(PlHome_Font_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHome_Font_Size_Offset) = CByte(value)
        End Set
    End Property

    '0xd3 
    Public Property PlHome_Icon_Formation() As Integer
        Get
            ' The player home formation icon at 0xD3 is the highest offset in the player home
            ' block.
            Return KitsData(PlHome_Formation_Icon_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlHome_Formation_Icon_Offset) = CByte(value)
        End Set
    End Property

    '*************************************************GKAway***********************************************************
    '0x138 
    Public Property GKAwayLocation() As Integer
        Get
            ' 0x68 + 0xD0 = 0x138. This is the goalkeeper away location byte, separate from both
            ' home location bytes.
            Return KitsData(GKAwayLocation_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKAwayLocation_Offset) = CByte(value)
        End Set
    End Property

    '0X139 
    Public Property ActivGKAway() As Integer
        Get
            ' The goalkeeper away active byte is 0x69 + 0xD0 = 0x139 and is returned as a raw
            ' number.
            Return KitsData(ActivGKAway_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(ActivGKAway_Offset) = CByte(value)
        End Set
    End Property

    '0X13a 
    Public Property GKAway_Tecfit() As Integer
        Get
            Return KitsData(GKAway_Tecfit_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKAway_Tecfit_Offset) = CByte(value)
        End Set
    End Property

    '0X136 
    Public Property GKAway3DModel() As Integer
        Get
            ' Two bytes at 0x66 + 0xD0, covering 0x136 and 0x137.
            Return BitConverter.ToUInt16(KitsData, GKAway3DModel_Offset)
        End Get
        Set(ByVal value As Integer)
            ' Writes only the two low bytes, so 65536 stores 00 00 and reads back as 0.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, GKAway3DModel_Offset, 2)
        End Set
    End Property

    '0X10e 
    Public Property GKAwayCollar() As Integer
        Get
            Return KitsData(GKAwayCollar_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKAwayCollar_Offset) = CByte(value)
        End Set
    End Property

    '0x130 
    Public Property GKAwayFlag() As Boolean
        Get
            ' As in the home blocks, only the byte value 1 reads as True. 0 and every other value
            ' read as False.
            Select Case KitsData(GKAwayFlag_Offset)
                Case 1
                    Return True
                Case 0
                    Return False
            End Select
        End Get
        Set(ByVal value As Boolean)
            ' Writes 0 for False and 1 for True at 0x130; no other byte value is ever stored.
            Dim Flag As Boolean = True
            If value = False Then
                KitsData(GKAwayFlag_Offset) = 0
            ElseIf value = Flag Then
                KitsData(GKAwayFlag_Offset) = 1
            End If
        End Set
    End Property

    '0x119 
    Public Property GKAwayBackNameLoc() As Integer
        Get
            ' The goalkeeper away back name location is 0x49 + 0xD0 = 0x119.
            Return KitsData(GKAwayBackNameLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKAwayBackNameLoc_Offset) = CByte(value)
        End Set
    End Property

    '0x11B 
    Public Property GKAwayNameShape() As Integer
        Get
            Return KitsData(GKAwayNameShape_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKAwayNameShape_Offset) = CByte(value)
        End Set
    End Property

    '0x11e 
    Public Property GKAwayShortNumLoc() As Integer
        Get
            Return KitsData(GKAwayShortNumLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKAwayShortNumLoc_Offset) = CByte(value)
        End Set
    End Property

    '0x11d 
    Public Property GKAwayFrontNumLoc() As Integer
        Get
            Return KitsData(GKAwayFrontNumLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKAwayFrontNumLoc_Offset) = CByte(value)
        End Set
    End Property

    '0xe0 
    Public Property GKAway_Shirt_Color() As Integer
        Get
            ' The goalkeeper away shirt colour word is 0x10 + 0xD0, read unsigned from two bytes.
            Return BitConverter.ToUInt16(KitsData, GKAway_Shirt_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            ' A negative value such as -1 is stored as FF FF and comes back as 65535.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, GKAway_Shirt_Color_Offset, 2)
        End Set
    End Property

    '0xea 
    Public Property GKAway_Short_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, GKAway_Short_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, GKAway_Short_Color_Offset, 2)
        End Set
    End Property

    '0xf2 
    Public Property GKAway_Socks_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, GKAway_Socks_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, GKAway_Socks_Color_Offset, 2)
        End Set
    End Property

    '0xe6 
    Public Property GKAway_Shirt_Second_Color() As Integer
        Get
            ' Backed by GKAway_Formation_Icon_Color_Offset, 0x16 + 0xD0 = 0xE6, covering 0xE6 and
            ' 0xE7.
            Return BitConverter.ToUInt16(KitsData, GKAway_Formation_Icon_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, GKAway_Formation_Icon_Color_Offset, 2)
        End Set
    End Property

    '0x120 
    Public Property GKAwaySleeve() As Integer
        Get
            Return KitsData(GKAwaySleeve_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKAwaySleeve_Offset) = CByte(value)
        End Set
    End Property

    '0x121 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property GKAway_Long_Sleeve_Badge_Left_Pos() As Integer
        Get
            ' The whole packed byte is returned. Splitting the two 4-bit halves is up to the
            ' caller.
            Return KitsData(GKAway_Long_Sleeve_Badge_Left_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKAway_Long_Sleeve_Badge_Left_Pos_Offset) = CByte(value)
        End Set
    End Property

    '0x122 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property GKAway_Short_Sleeve_Badge_Left_Pos() As Integer
        Get
            Return KitsData(GKAway_Short_Sleeve_Badge_Left_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKAway_Short_Sleeve_Badge_Left_Pos_Offset) = CByte(value)
        End Set
    End Property

    '0x123 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property GKAway_Long_Sleeve_Badge_Right_Pos() As Integer
        Get
            Return KitsData(GKAway_Long_Sleeve_Badge_Right_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKAway_Long_Sleeve_Badge_Right_Pos_Offset) = CByte(value)
        End Set
    End Property

    '0x124 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property GKAway_Short_Sleeve_Badge_Right_Pos() As Integer
        Get
            Return KitsData(GKAway_Short_Sleeve_Badge_Right_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKAway_Short_Sleeve_Badge_Right_Pos_Offset) = CByte(value)
        End Set
    End Property

    '0x126 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property GKAwayBack_Num_Pos_LR() As Integer
        Get
            ' The goalkeeper away back number left-right byte, 0x56 + 0xD0, one byte read raw.
            Return KitsData(GKAwayBack_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKAwayBack_Num_Pos_LR_Offset) = CByte(value)
        End Set
    End Property

    '0x127 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property GKAwayBack_Num_Size() As Integer
        Get
            Return KitsData(GKAwayBack_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKAwayBack_Num_Size_Offset) = CByte(value)
        End Set
    End Property

    '0x12a (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property GKAwayFront_Num_Size() As Integer
        Get
            Return KitsData(GKAwayFront_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKAwayFront_Num_Size_Offset) = CByte(value)
        End Set
    End Property

    '0x128 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property GKAwayFront_Num_Pos_UD() As Integer
        Get
            Return KitsData(GKAwayFront_Num_Pos_UD_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKAwayFront_Num_Pos_UD_Offset) = CByte(value)
        End Set
    End Property

    '0x129 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property GKAwayFront_Num_Pos_LR() As Integer
        Get
            Return KitsData(GKAwayFront_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKAwayFront_Num_Pos_LR_Offset) = CByte(value)
        End Set
    End Property

    '0x12d (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property GKAwayShort_Num_Size() As Integer
        Get
            ' The shorts number size at 0x5D + 0xD0 = 0x12D comes after the left-right and up-down
            ' bytes at 0x12B and 0x12C.
            Return KitsData(GKAwayShort_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKAwayShort_Num_Size_Offset) = CByte(value)
        End Set
    End Property

    '0x12b (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property GKAwayShort_Num_Pos_LR() As Integer
        Get
            Return KitsData(GKAwayShort_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKAwayShort_Num_Pos_LR_Offset) = CByte(value)
        End Set
    End Property

    '0x12c (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property GKAwayShort_Num_Pos_UD() As Integer
        Get
            Return KitsData(GKAwayShort_Num_Pos_UD_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKAwayShort_Num_Pos_UD_Offset) = CByte(value)
        End Set
    End Property

    '0x12e 
    Public Property GKAway_Font_Pos() As Integer
        Get
            Return KitsData(GKAway_Font_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKAway_Font_Pos_Offset) = CByte(value)
        End Set
    End Property

    '0x12f 
    Public Property GKAway_Font_Size() As Integer
        Get
            ' Font size at 0x5F + 0xD0 = 0x12F, directly before the goalkeeper away flag at 0x130.
            Return KitsData(GKAway_Font_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKAway_Font_Size_Offset) = CByte(value)
        End Set
    End Property

    '0x13b 
    Public Property GKAway_Icon_Formation() As Integer
        Get
            ' The goalkeeper away formation icon at 0x13B closes that block. Player away fields
            ' begin at 0x148.
            Return KitsData(GKAway_Formation_Icon_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(GKAway_Formation_Icon_Offset) = CByte(value)
        End Set
    End Property

    '**************************************************PlAway**********************************************************

    '0x1a0
    Public Property PlAwayLocation() As Integer
        Get
            ' 0x68 + 0x138 = 0x1A0. The player away location is one of the last four bytes of the
            ' record layout.
            Return KitsData(PlAwayLocation_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayLocation_Offset) = CByte(value)
        End Set
    End Property

    '0X1a1
    Public Property ActivPlAway() As Integer
        Get
            ' The player away active byte is 0x69 + 0x138 = 0x1A1 and is returned as a raw number.
            Return KitsData(ActivPlAway_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(ActivPlAway_Offset) = CByte(value)
        End Set
    End Property

    '0X1a2 
    Public Property PlAway_Tecfit() As Integer
        Get
            Return KitsData(PlAway_Tecfit_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAway_Tecfit_Offset) = CByte(value)
        End Set
    End Property

    '0X19e 
    Public Property PlAway3DModel() As Integer
        Get
            ' Two bytes at 0x66 + 0x138, covering 0x19E and 0x19F, right before PlAwayLocation at
            ' 0x1A0.
            Return BitConverter.ToUInt16(KitsData, PlAway3DModel_Offset)
        End Get
        Set(ByVal value As Integer)
            ' The same low-16-bit truncation as the other 3D model setters; larger values wrap
            ' silently.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlAway3DModel_Offset, 2)
        End Set
    End Property

    '0X176 
    Public Property PlAwayCollar() As Integer
        Get
            Return KitsData(PlAwayCollar_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayCollar_Offset) = CByte(value)
        End Set
    End Property

    '0X198
    Public Property PlAwayFlag() As Boolean
        Get
            ' Reads the flag at 0x60 + 0x138 = 0x198. Values other than 1 and 0 fall through to
            ' the default False.
            Select Case KitsData(PlAwayFlag_Offset)
                Case 1
                    Return True
                Case 0
                    Return False
            End Select
        End Get
        Set(ByVal value As Boolean)
            ' Only 0 or 1 is written at 0x198, so the getter always matches one of its two cases
            ' after this setter runs.
            Dim Flag As Boolean = True
            If value = False Then
                KitsData(PlAwayFlag_Offset) = 0
            ElseIf value = Flag Then
                KitsData(PlAwayFlag_Offset) = 1
            End If
        End Set
    End Property

    '0X181 
    Public Property PlAwayBackNameLoc() As Integer
        Get
            Return KitsData(PlAwayBackNameLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayBackNameLoc_Offset) = CByte(value)
        End Set
    End Property

    '0X183 
    Public Property PlAwayNameShape() As Integer
        Get
            Return KitsData(PlAwayNameShape_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayNameShape_Offset) = CByte(value)
        End Set
    End Property

    '0X186 
    Public Property PlAwayShortNumLoc() As Integer
        Get
            Return KitsData(PlAwayShortNumLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayShortNumLoc_Offset) = CByte(value)
        End Set
    End Property

    '0X185 
    Public Property PlAwayFrontNumLoc() As Integer
        Get
            Return KitsData(PlAwayFrontNumLoc_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayFrontNumLoc_Offset) = CByte(value)
        End Set
    End Property

    '0X148 
    Public Property PlAway_Shirt_Color() As Integer
        Get
            ' The player away shirt colour is 0x10 + 0x138 = 0x148, a two-byte unsigned read.
            Return BitConverter.ToUInt16(KitsData, PlAway_Shirt_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            ' Two low bytes of value only: 300 stores 2C 01 on a little-endian machine.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlAway_Shirt_Color_Offset, 2)
        End Set
    End Property

    '0X152 
    Public Property PlAway_Short_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, PlAway_Short_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlAway_Short_Color_Offset, 2)
        End Set
    End Property

    '0X15a 
    Public Property PlAway_Socks_Color() As Integer
        Get
            Return BitConverter.ToUInt16(KitsData, PlAway_Socks_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlAway_Socks_Color_Offset, 2)
        End Set
    End Property

    '0X14e 
    Public Property PlAway_Shirt_Second_Color() As Integer
        Get
            ' Backed by PlAway_Formation_Icon_Color_Offset, 0x16 + 0x138 = 0x14E, covering 0x14E
            ' and 0x14F.
            Return BitConverter.ToUInt16(KitsData, PlAway_Formation_Icon_Color_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsData, PlAway_Formation_Icon_Color_Offset, 2)
        End Set
    End Property

    '0X188
    Public Property PlAwaySleeve() As Integer
        Get
            Return KitsData(PlAwaySleeve_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwaySleeve_Offset) = CByte(value)
        End Set
    End Property

    '0x189 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property PlAway_Long_Sleeve_Badge_Left_Pos() As Integer
        Get
            ' The whole player away long-sleeve left badge byte is returned. The caller splits the
            ' two 4-bit halves.
            Return KitsData(PlAway_Long_Sleeve_Badge_Left_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAway_Long_Sleeve_Badge_Left_Pos_Offset) = CByte(value)
        End Set
    End Property

    '0x18A (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property PlAway_Short_Sleeve_Badge_Left_Pos() As Integer
        Get
            Return KitsData(PlAway_Short_Sleeve_Badge_Left_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAway_Short_Sleeve_Badge_Left_Pos_Offset) = CByte(value)
        End Set
    End Property

    '0x18B (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property PlAway_Long_Sleeve_Badge_Right_Pos() As Integer
        Get
            Return KitsData(PlAway_Long_Sleeve_Badge_Right_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAway_Long_Sleeve_Badge_Right_Pos_Offset) = CByte(value)
        End Set
    End Property

    '0x18C (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property PlAway_Short_Sleeve_Badge_Right_Pos() As Integer
        Get
            Return KitsData(PlAway_Short_Sleeve_Badge_Right_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAway_Short_Sleeve_Badge_Right_Pos_Offset) = CByte(value)
        End Set
    End Property

    '0x18E (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property PlAwayBack_Num_Pos_LR() As Integer
        Get
            ' The player away back number left-right byte is 0x56 + 0x138 = 0x18E, read and
            ' written whole.
            Return KitsData(PlAwayBack_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayBack_Num_Pos_LR_Offset) = CByte(value)
        End Set
    End Property

    '0x18F (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property PlAwayBack_Num_Size() As Integer
        Get
            Return KitsData(PlAwayBack_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayBack_Num_Size_Offset) = CByte(value)
        End Set
    End Property

    '0x192 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property PlAwayFront_Num_Size() As Integer
        Get
            Return KitsData(PlAwayFront_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayFront_Num_Size_Offset) = CByte(value)
        End Set
    End Property

    '0x190 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property PlAwayFront_Num_Pos_UD() As Integer
        Get
            Return KitsData(PlAwayFront_Num_Pos_UD_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayFront_Num_Pos_UD_Offset) = CByte(value)
        End Set
    End Property

    '0x191 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property PlAwayFront_Num_Pos_LR() As Integer
        Get
            Return KitsData(PlAwayFront_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayFront_Num_Pos_LR_Offset) = CByte(value)
        End Set
    End Property

    '0x195 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property PlAwayShort_Num_Size() As Integer
        Get
            ' Shorts number size at 0x5D + 0x138 = 0x195 closes the player away numbering group.
            Return KitsData(PlAwayShort_Num_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayShort_Num_Size_Offset) = CByte(value)
        End Set
    End Property

    '0x193 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property PlAwayShort_Num_Pos_LR() As Integer
        Get
            Return KitsData(PlAwayShort_Num_Pos_LR_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayShort_Num_Pos_LR_Offset) = CByte(value)
        End Set
    End Property

    '0x194 (Positive Values Last 4 Bits , Negative Values First 4 Bits)
    Public Property PlAwayShort_Num_Pos_UD() As Integer
        Get
            Return KitsData(PlAwayShort_Num_Pos_UD_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAwayShort_Num_Pos_UD_Offset) = CByte(value)
        End Set
    End Property

    '0x196 
    Public Property PlAway_Font_Pos() As Integer
        Get
            Return KitsData(PlAway_Font_Pos_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAway_Font_Pos_Offset) = CByte(value)
        End Set
    End Property

    '0x197 
    Public Property PlAway_Font_Size() As Integer
        Get
            ' The font size byte at 0x5F + 0x138 = 0x197 sits just before the player away flag at
            ' 0x198.
            Return KitsData(PlAway_Font_Size_Offset)
        End Get
        Set(ByVal value As Integer)
            KitsData(PlAway_Font_Size_Offset) = CByte(value)
        End Set
    End Property

    '0x1A3 
    Public Property PlAway_Icon_Formation() As Integer
        Get
            ' Reads the byte at 0x1A3, the highest index any property uses. A record shorter than
            ' 420 bytes fails here even when every other player away property still works.
            Return KitsData(PlAway_Formation_Icon_Offset)
        End Get
        Set(ByVal value As Integer)
            ' Writes the last byte the class manages. CByte rejects values outside 0 to 255 before
            ' anything is stored.
            KitsData(PlAway_Formation_Icon_Offset) = CByte(value)
        End Set
    End Property
#End Region
End Class

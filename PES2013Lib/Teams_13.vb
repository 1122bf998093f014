''' <summary>
''' Two classes give typed access to raw team records held in public byte arrays, one for general
''' team data and one for a team's map location. Each property reads or writes a fixed offset in its
''' array, so the array is both the only state and the form in which the record is loaded and saved.
''' Two-byte fields go through BitConverter, and one-byte fields go through direct indexing with
''' CByte. The caller must assign a buffer of the right length before using any property, and
''' changes are visible at once in that same array.
''' </summary>
Public Class Teams_Manager13
    ''' <summary>
    ''' Byte positions inside Teams_M_Data: two-byte fields start at 0 and 2, and one-byte fields
    ''' sit at 4, 5, 0xE, 0x10, 0x11 and 0x12.
    ''' </summary>
    Private Team_ID_Offset As Integer = &H0
    Private Country_Offset As Integer = &H2
    Private Continent_Offset As Integer = &H5
    Private License_Offset As Integer = &H4
    Private Rank_Offset As Integer = &HE
    Private Stage_Offset As Integer = &H10
    Private Winner_Of_Offset As Integer = &H11
    Private Champion_Of_Offset As Integer = &H12
    ''' <summary>
    ''' This starts as an empty array, so any property access throws until a record buffer is
    ''' assigned.
    ''' </summary>
    Public Teams_M_Data(-1) As Byte
    Public Property ID() As Integer

        Get
            ' The read is unsigned 16-bit in machine byte order, so the result is always 0 to
            ' 65535.
            Return BitConverter.ToUInt16(Teams_M_Data, Team_ID_Offset)
        End Get

        Set(ByVal value As Integer)
            ' GetBytes on an Integer gives four bytes and only the first two are copied. On a
            ' little-endian machine 300 is stored as 2C 01, and 70000 silently becomes 4464.
            System.Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Teams_M_Data, Team_ID_Offset, 2)
        End Set

    End Property
    Public Property Country() As Integer

        Get
            Return BitConverter.ToUInt16(Teams_M_Data, Country_Offset)
        End Get

        Set(ByVal value As Integer)
            System.Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Teams_M_Data, Country_Offset, 2)
        End Set

    End Property
    Public Property Continent() As Integer

        Get
            Return Teams_M_Data(Continent_Offset)
        End Get

        Set(ByVal value As Integer)
            ' CByte throws OverflowException outside 0 to 255, unlike the two-byte setters, which
            ' keep only the low bytes.
            Teams_M_Data(Continent_Offset) = CByte(value)
        End Set

    End Property
    Public Property License() As Integer

        Get
            Return Teams_M_Data(License_Offset)
        End Get

        Set(ByVal value As Integer)
            Teams_M_Data(License_Offset) = CByte(value)
        End Set
    End Property
    Public Property Rank() As Integer
        Get
            Return Teams_M_Data(Rank_Offset)
        End Get

        Set(ByVal value As Integer)
            Teams_M_Data(Rank_Offset) = CByte(value)
        End Set

    End Property
    Public Property Stage() As Integer

        Get
            Return Teams_M_Data(Stage_Offset)
        End Get

        Set(ByVal value As Integer)
            Teams_M_Data(Stage_Offset) = CByte(value)
        End Set

    End Property
    Public Property Winner_Of() As Integer

        Get
            Return Teams_M_Data(Winner_Of_Offset)
        End Get

        Set(ByVal value As Integer)
            Teams_M_Data(Winner_Of_Offset) = CByte(value)
        End Set
    End Property
    Public Property Champion_Of() As Integer

        Get
            Return Teams_M_Data(Champion_Of_Offset)
        End Get

        Set(ByVal value As Integer)
            Teams_M_Data(Champion_Of_Offset) = CByte(value)
        End Set
    End Property
    ''' <summary>
    ''' Bytes 6 to 8 have no named offset and are exposed by raw position.
    ''' </summary>
    Public Property Byte_6() As Integer

        Get
            Return Teams_M_Data(&H6)
        End Get

        Set(ByVal value As Integer)
            Teams_M_Data(&H6) = CByte(value)

        End Set
    End Property
    Public Property Byte_7() As Integer

        Get
            Return Teams_M_Data(&H7)
        End Get

        Set(ByVal value As Integer)
            Teams_M_Data(&H7) = CByte(value)
        End Set

    End Property
    Public Property Byte_8() As Integer

        Get
            Return Teams_M_Data(&H8)
        End Get

        Set(ByVal value As Integer)
            Teams_M_Data(&H8) = CByte(value)
        End Set
    End Property

    Public WriteOnly Property Byte_11() As Integer

        Set(ByVal value As Integer)
            ' The assigned value is ignored, so any assignment stores 0xFF at offset 0xB, and
            ' there is no getter to read it back.
            Teams_M_Data(&HB) = &HFF
        End Set

    End Property
End Class

''' <summary>
''' Same buffer rules as the manager class: assign Teams_L_Data before use. Map_Texture is byte 0,
''' ID is bytes 2 to 3, and the positions use bytes 4 to 7, leaving byte 1 unused by these
''' properties.
''' </summary>
Public Class Teams_Location13
    Public Teams_L_Data(-1) As Byte
    Private Teams_Location_ID_Offset As Integer = &H2
    Private Teams_Location_Map_Offset As Integer = &H0
    Private Teams_Location_PosX_Offset As Integer = &H4
    Private Teams_Location_PosY_Offset As Integer = &H6
    ''' <summary>
    ''' These equal the PosX and PosY offsets, so Position_X_After and Position_Y_After share bytes
    ''' with Position_X and Position_Y, and setting either one changes the other.
    ''' </summary>
    Private Teams_Location_World_PosX_Offset_Offset As Integer = &H4
    Private Teams_Location_World_PosY_Offset_Offset As Integer = &H6

    Public Property ID() As Integer

        Get
            Return BitConverter.ToUInt16(Teams_L_Data, Teams_Location_ID_Offset)
        End Get

        Set(ByVal value As Integer)
            ' The same two-byte copy as the manager ID keeps only the low 16 bits, so 65536 is
            ' stored as 0.
            System.Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Teams_L_Data, Teams_Location_ID_Offset, 2)
        End Set

    End Property
    Public Property Map_Texture() As Integer

        Get
            Return Teams_L_Data(Teams_Location_Map_Offset)
        End Get

        Set(ByVal value As Integer)
            ' Only byte 0 is written, and the one-byte value must fit 0 to 255 or CByte throws.
            Teams_L_Data(Teams_Location_Map_Offset) = CByte(value)
        End Set

    End Property
    Public Property Position_X() As Integer

        Get
            Return BitConverter.ToUInt16(Teams_L_Data, Teams_Location_PosX_Offset)
        End Get

        Set(ByVal value As Integer)
            System.Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Teams_L_Data, Teams_Location_PosX_Offset, 2)
        End Set

    End Property
    Public Property Position_Y() As Integer

        Get
            Return BitConverter.ToUInt16(Teams_L_Data, Teams_Location_PosY_Offset)
        End Get

        Set(ByVal value As Integer)
            System.Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Teams_L_Data, Teams_Location_PosY_Offset, 2)
        End Set

    End Property
    Public Property Position_X_After() As Integer

        Get
            Return BitConverter.ToUInt16(Teams_L_Data, Teams_Location_World_PosX_Offset_Offset)
        End Get

        Set(ByVal value As Integer)
            System.Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Teams_L_Data, Teams_Location_World_PosX_Offset_Offset, 2)
        End Set

    End Property
    Public Property Position_Y_After() As Integer

        Get
            Return BitConverter.ToUInt16(Teams_L_Data, Teams_Location_World_PosY_Offset_Offset)
        End Get

        Set(ByVal value As Integer)
            System.Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Teams_L_Data, Teams_Location_World_PosY_Offset_Offset, 2)
        End Set

    End Property

End Class

''' <summary>
''' Exposes fixed-layout binary records as typed properties, each one reading or writing a fixed
''' byte range of a byte array that its class holds. Team11 maps a team record of at least 1386
''' bytes: nineteen 29-byte UTF-8 name slots spaced 72 bytes apart, a 3-byte text field, 16-bit
''' numbers, single bytes and two flags kept in the top bit of a byte. Team11DB maps two name slots
''' in another record, and Teams_Manager11 and Teams_Location11 map short records of 16-bit and byte
''' fields. Every accessor works on whatever array is currently assigned, so the buffer must be set
''' before any property is used; the default empty array makes every access throw. Setters change
''' that array in place, and text setters zero their slot before handing the encoding to
''' Stadium11.WriteName.
''' </summary>
Public Class Team11
    ''' <summary>
    ''' Holds the record being edited; TeamByte replaces the reference, and callers can read this
    ''' field to get the edited bytes back.
    ''' </summary>
    Public teamData() As Byte = New Byte() {}

    ''' <summary>
    ''' Start of the first name slot; the slot offsets below all step by 72, so each slot owns 72
    ''' bytes, of which the name accessors touch only the first 29.
    ''' </summary>
    Private TeamName_English_Offset As Integer = 0
    ''' <summary>
    ''' Byte width shared by every name slot, both for decoding and for the zeroing loops; changing
    ''' it changes how much of each 72-byte slot is read and cleared.
    ''' </summary>
    Private TeamNames_Lenght As Integer = 29

    Private TeamName_French_Offset As Integer = 72
    Private TeamName_German_Offset As Integer = 144
    Private TeamName_Italian_Offset As Integer = 216
    Private TeamName_Spanish_Offset As Integer = 288
    Private TeamName_Japanese_Offset As Integer = 360
    Private TeamName_Korean_Offset As Integer = 432
    Private TeamName_Chinese_Offset As Integer = 504
    Private TeamName_USA_Offset As Integer = 576
    Private TeamName_Polish_Offset As Integer = 648
    Private TeamName_Portugues_Offset As Integer = 720
    Private TeamName_Mexican_Offset As Integer = 792
    Private TeamName_Russian_Offset As Integer = 864
    Private TeamName_Greek_Offset As Integer = 936
    Private TeamName_Swedish_Offset As Integer = 1008
    Private TeamName_Dutch_Offset As Integer = 1080
    Private TeamName_Brasilian_Offset As Integer = 1152
    Private TeamName_Turkish_Offset As Integer = 1224
    ''' <summary>
    ''' Last name slot, bytes 1296 to 1324; the gap up to 1368 is not touched by any accessor here.
    ''' </summary>
    Private TeamName_Unk_Offset As Integer = 1296

    ''' <summary>
    ''' Only 3 bytes are used here (1368 to 1370); byte 1371 lies between this field and the
    ''' two-byte field at 1372 and is never written.
    ''' </summary>
    Private TeamName_Abrev_Offset As Integer = 1368
    Private TeamName_IDTeam_Offset As Integer = 1372
    ''' <summary>
    ''' This 16-bit field spans 1374 and 1375, so it shares byte 1375 with the flag at the next
    ''' offset.
    ''' </summary>
    Private TeamName_IDLogo_Offset As Integer = 1374
    ''' <summary>
    ''' Only the top bit of this byte is the flag; the low seven bits also belong to the high byte
    ''' of the IDLogo value.
    ''' </summary>
    Private TeamName_Activ_Edited_Logo_Offset As Integer = 1375
    Private TeamName_Color1_Offset As Integer = 1376
    Private TeamName_Color2_Offset As Integer = 1378
    Private TeamName_Color3_Offset As Integer = 1380
    Private TeamName_Stadium_Offset As Integer = 1382
    Private TeamName_Activ_Chants_Offset As Integer = 1383
    Private TeamName_ID3_Offset As Integer = 1384

    ''' <summary>
    ''' Stores the array reference without copying any bytes, so later property sets write straight
    ''' into the array the caller passed.
    ''' </summary>
    Public WriteOnly Property TeamByte() As Byte()
        Set(ByVal value As Byte())
            teamData = value
        End Set
    End Property

    Public Property TeamName() As String
        Get
            ' Decodes the full 29-byte slot as UTF-8 even when the stored text is shorter; a
            ' multi-byte character cut at the slot end decodes to a replacement character rather
            ' than throwing.
            Dim str As String = New System.Text.UTF8Encoding().GetString(teamData, TeamName_English_Offset, TeamNames_Lenght)
            ' Keeps only the text before the first NUL, so zero padding is dropped; a slot whose
            ' first byte is zero yields an empty string, and a slot with no NUL returns everything
            ' decoded from the 29 bytes.
            Dim nme As String = str.Split(Chr(&H0))(0)
            Return nme
        End Get
        Set(ByVal value As String)
            ' Zeroes the whole slot before writing so a shorter new name leaves no tail of the old
            ' one; e.g. writing a 3-byte name over a 10-byte one leaves bytes 3 to 28 as zero,
            ' which the getter's NUL split then strips.
            For i As Integer = TeamName_English_Offset To TeamName_English_Offset + TeamNames_Lenght - 1
                teamData(i) = Convert.ToByte(&H0)
            Next
            ' The encoded value is cut to the 29 bytes just cleared, at a character boundary. It
            ' is written with no terminator and relies on the zeros above. An empty string writes
            ' nothing and reads back as empty.
            Stadium11.WriteName(value, teamData, TeamName_English_Offset, TeamNames_Lenght)
        End Set
    End Property

    ''' <summary>
    ''' Same decode and zero-then-write pattern as TeamName, on bytes 72 to 100; each language
    ''' property below differs only in its slot offset.
    ''' </summary>
    Public Property TeamName_French() As String
        Get
            Dim str As String = New System.Text.UTF8Encoding().GetString(teamData, TeamName_French_Offset, TeamNames_Lenght)
            Dim nme As String = str.Split(Chr(&H0))(0)
            Return nme
        End Get
        Set(ByVal value As String)
            For i As Integer = TeamName_French_Offset To TeamName_French_Offset + TeamNames_Lenght - 1
                teamData(i) = Convert.ToByte(&H0)
            Next
            Stadium11.WriteName(value, teamData, TeamName_French_Offset, TeamNames_Lenght)
        End Set
    End Property

    Public Property TeamName_German() As String
        Get
            Dim str As String = New System.Text.UTF8Encoding().GetString(teamData, TeamName_German_Offset, TeamNames_Lenght)
            Dim nme As String = str.Split(Chr(&H0))(0)
            Return nme
        End Get
        Set(ByVal value As String)
            For i As Integer = TeamName_German_Offset To TeamName_German_Offset + TeamNames_Lenght - 1
                teamData(i) = Convert.ToByte(&H0)
            Next
            Stadium11.WriteName(value, teamData, TeamName_German_Offset, TeamNames_Lenght)
        End Set
    End Property

    Public Property TeamName_Italian() As String
        Get
            Dim str As String = New System.Text.UTF8Encoding().GetString(teamData, TeamName_Italian_Offset, TeamNames_Lenght)
            Dim nme As String = str.Split(Chr(&H0))(0)
            Return nme
        End Get
        Set(ByVal value As String)
            For i As Integer = TeamName_Italian_Offset To TeamName_Italian_Offset + TeamNames_Lenght - 1
                teamData(i) = Convert.ToByte(&H0)
            Next
            Stadium11.WriteName(value, teamData, TeamName_Italian_Offset, TeamNames_Lenght)
        End Set
    End Property

    Public Property TeamName_Spanish() As String
        Get
            Dim str As String = New System.Text.UTF8Encoding().GetString(teamData, TeamName_Spanish_Offset, TeamNames_Lenght)
            Dim nme As String = str.Split(Chr(&H0))(0)
            Return nme
        End Get
        Set(ByVal value As String)
            For i As Integer = TeamName_Spanish_Offset To TeamName_Spanish_Offset + TeamNames_Lenght - 1
                teamData(i) = Convert.ToByte(&H0)
            Next
            Stadium11.WriteName(value, teamData, TeamName_Spanish_Offset, TeamNames_Lenght)
        End Set
    End Property

    Public Property TeamName_Japanese() As String
        Get
            Dim str As String = New System.Text.UTF8Encoding().GetString(teamData, TeamName_Japanese_Offset, TeamNames_Lenght)
            Dim nme As String = str.Split(Chr(&H0))(0)
            Return nme
        End Get
        Set(ByVal value As String)
            For i As Integer = TeamName_Japanese_Offset To TeamName_Japanese_Offset + TeamNames_Lenght - 1
                teamData(i) = Convert.ToByte(&H0)
            Next
            Stadium11.WriteName(value, teamData, TeamName_Japanese_Offset, TeamNames_Lenght)
        End Set
    End Property


    Public Property TeamName_Korean() As String
        Get
            Dim str As String = New System.Text.UTF8Encoding().GetString(teamData, TeamName_Korean_Offset, TeamNames_Lenght)
            Dim nme As String = str.Split(Chr(&H0))(0)
            Return nme
        End Get
        Set(ByVal value As String)
            For i As Integer = TeamName_Korean_Offset To TeamName_Korean_Offset + TeamNames_Lenght - 1
                teamData(i) = Convert.ToByte(&H0)
            Next
            Stadium11.WriteName(value, teamData, TeamName_Korean_Offset, TeamNames_Lenght)
        End Set
    End Property


    Public Property TeamName_Chinese() As String
        Get
            Dim str As String = New System.Text.UTF8Encoding().GetString(teamData, TeamName_Chinese_Offset, TeamNames_Lenght)
            Dim nme As String = str.Split(Chr(&H0))(0)
            Return nme
        End Get
        Set(ByVal value As String)
            For i As Integer = TeamName_Chinese_Offset To TeamName_Chinese_Offset + TeamNames_Lenght - 1
                teamData(i) = Convert.ToByte(&H0)
            Next
            Stadium11.WriteName(value, teamData, TeamName_Chinese_Offset, TeamNames_Lenght)
        End Set
    End Property


    Public Property TeamName_USA() As String
        Get
            Dim str As String = New System.Text.UTF8Encoding().GetString(teamData, TeamName_USA_Offset, TeamNames_Lenght)
            Dim nme As String = str.Split(Chr(&H0))(0)
            Return nme
        End Get
        Set(ByVal value As String)
            For i As Integer = TeamName_USA_Offset To TeamName_USA_Offset + TeamNames_Lenght - 1
                teamData(i) = Convert.ToByte(&H0)
            Next
            Stadium11.WriteName(value, teamData, TeamName_USA_Offset, TeamNames_Lenght)
        End Set
    End Property


    Public Property TeamName_Polish() As String
        Get
            Dim str As String = New System.Text.UTF8Encoding().GetString(teamData, TeamName_Polish_Offset, TeamNames_Lenght)
            Dim nme As String = str.Split(Chr(&H0))(0)
            Return nme
        End Get
        Set(ByVal value As String)
            For i As Integer = TeamName_Polish_Offset To TeamName_Polish_Offset + TeamNames_Lenght - 1
                teamData(i) = Convert.ToByte(&H0)
            Next
            Stadium11.WriteName(value, teamData, TeamName_Polish_Offset, TeamNames_Lenght)
        End Set
    End Property


    Public Property TeamName_Portugues() As String
        Get
            Dim str As String = New System.Text.UTF8Encoding().GetString(teamData, TeamName_Portugues_Offset, TeamNames_Lenght)
            Dim nme As String = str.Split(Chr(&H0))(0)
            Return nme
        End Get
        Set(ByVal value As String)
            For i As Integer = TeamName_Portugues_Offset To TeamName_Portugues_Offset + TeamNames_Lenght - 1
                teamData(i) = Convert.ToByte(&H0)
            Next
            Stadium11.WriteName(value, teamData, TeamName_Portugues_Offset, TeamNames_Lenght)
        End Set
    End Property

    Public Property TeamName_Mexican() As String
        Get
            Dim str As String = New System.Text.UTF8Encoding().GetString(teamData, TeamName_Mexican_Offset, TeamNames_Lenght)
            Dim nme As String = str.Split(Chr(&H0))(0)
            Return nme
        End Get
        Set(ByVal value As String)
            For i As Integer = TeamName_Mexican_Offset To TeamName_Mexican_Offset + TeamNames_Lenght - 1
                teamData(i) = Convert.ToByte(&H0)
            Next
            Stadium11.WriteName(value, teamData, TeamName_Mexican_Offset, TeamNames_Lenght)
        End Set
    End Property


    Public Property TeamName_Russian() As String
        Get
            Dim str As String = New System.Text.UTF8Encoding().GetString(teamData, TeamName_Russian_Offset, TeamNames_Lenght)
            Dim nme As String = str.Split(Chr(&H0))(0)
            Return nme
        End Get
        Set(ByVal value As String)
            For i As Integer = TeamName_Russian_Offset To TeamName_Russian_Offset + TeamNames_Lenght - 1
                teamData(i) = Convert.ToByte(&H0)
            Next
            Stadium11.WriteName(value, teamData, TeamName_Russian_Offset, TeamNames_Lenght)
        End Set
    End Property


    Public Property TeamName_Greek() As String
        Get
            Dim str As String = New System.Text.UTF8Encoding().GetString(teamData, TeamName_Greek_Offset, TeamNames_Lenght)
            Dim nme As String = str.Split(Chr(&H0))(0)
            Return nme
        End Get
        Set(ByVal value As String)
            For i As Integer = TeamName_Greek_Offset To TeamName_Greek_Offset + TeamNames_Lenght - 1
                teamData(i) = Convert.ToByte(&H0)
            Next
            Stadium11.WriteName(value, teamData, TeamName_Greek_Offset, TeamNames_Lenght)
        End Set
    End Property


    Public Property TeamName_Swedish() As String
        Get
            Dim str As String = New System.Text.UTF8Encoding().GetString(teamData, TeamName_Swedish_Offset, TeamNames_Lenght)
            Dim nme As String = str.Split(Chr(&H0))(0)
            Return nme
        End Get
        Set(ByVal value As String)
            For i As Integer = TeamName_Swedish_Offset To TeamName_Swedish_Offset + TeamNames_Lenght - 1
                teamData(i) = Convert.ToByte(&H0)
            Next
            Stadium11.WriteName(value, teamData, TeamName_Swedish_Offset, TeamNames_Lenght)
        End Set
    End Property

    Public Property TeamName_Dutch() As String
        Get
            Dim str As String = New System.Text.UTF8Encoding().GetString(teamData, TeamName_Dutch_Offset, TeamNames_Lenght)
            Dim nme As String = str.Split(Chr(&H0))(0)
            Return nme
        End Get
        Set(ByVal value As String)
            For i As Integer = TeamName_Dutch_Offset To TeamName_Dutch_Offset + TeamNames_Lenght - 1
                teamData(i) = Convert.ToByte(&H0)
            Next
            Stadium11.WriteName(value, teamData, TeamName_Dutch_Offset, TeamNames_Lenght)
        End Set
    End Property


    Public Property TeamName_Brasilian() As String
        Get
            Dim str As String = New System.Text.UTF8Encoding().GetString(teamData, TeamName_Brasilian_Offset, TeamNames_Lenght)
            Dim nme As String = str.Split(Chr(&H0))(0)
            Return nme
        End Get
        Set(ByVal value As String)
            For i As Integer = TeamName_Brasilian_Offset To TeamName_Brasilian_Offset + TeamNames_Lenght - 1
                teamData(i) = Convert.ToByte(&H0)
            Next
            Stadium11.WriteName(value, teamData, TeamName_Brasilian_Offset, TeamNames_Lenght)
        End Set
    End Property


    Public Property TeamName_Turkish() As String
        Get
            Dim str As String = New System.Text.UTF8Encoding().GetString(teamData, TeamName_Turkish_Offset, TeamNames_Lenght)
            Dim nme As String = str.Split(Chr(&H0))(0)
            Return nme
        End Get
        Set(ByVal value As String)
            For i As Integer = TeamName_Turkish_Offset To TeamName_Turkish_Offset + TeamNames_Lenght - 1
                teamData(i) = Convert.ToByte(&H0)
            Next
            Stadium11.WriteName(value, teamData, TeamName_Turkish_Offset, TeamNames_Lenght)
        End Set
    End Property

    Public Property TeamName_Unk() As String
        Get
            Dim str As String = New System.Text.UTF8Encoding().GetString(teamData, TeamName_Unk_Offset, TeamNames_Lenght)
            Dim nme As String = str.Split(Chr(&H0))(0)
            Return nme
        End Get
        Set(ByVal value As String)
            For i As Integer = TeamName_Unk_Offset To TeamName_Unk_Offset + TeamNames_Lenght - 1
                teamData(i) = Convert.ToByte(&H0)
            Next
            Stadium11.WriteName(value, teamData, TeamName_Unk_Offset, TeamNames_Lenght)
        End Set
    End Property

    ''' <summary>
    ''' Uses a width of 3 instead of TeamNames_Lenght, so at most 3 bytes of UTF-8 are kept; one
    ''' two-byte character plus one ASCII letter already fills it.
    ''' </summary>
    Public Property TeamAbrev() As String
        Get
            Dim str As String = New System.Text.UTF8Encoding().GetString(teamData, TeamName_Abrev_Offset, 3)
            Dim nme As String = str.Split(Chr(&H0))(0)
            Return nme
        End Get
        Set(ByVal value As String)
            For i As Integer = TeamName_Abrev_Offset To TeamName_Abrev_Offset + 3 - 1
                teamData(i) = Convert.ToByte(&H0)
            Next
            Stadium11.WriteName(value, teamData, TeamName_Abrev_Offset, 3)
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes a 16-bit unsigned value in the machine's byte order, so the getter always
    ''' returns 0 to 65535.
    ''' </summary>
    Public Property IDTeam() As Integer
        Get
            Return BitConverter.ToUInt16(teamData, TeamName_IDTeam_Offset)
        End Get
        Set(ByVal value As Integer)
            ' GetBytes yields the four bytes of the Integer and only the first two are copied; on
            ' a little-endian host 300 is stored as 2C 01 and reads back as 300, 70000 keeps only
            ' its low 16 bits and reads back as 4464, and -1 reads back as 65535.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, teamData, TeamName_IDTeam_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' The value read includes byte 1375 as its high byte on a little-endian host, so a set flag
    ''' there adds 32768; e.g. low byte 5 with the flag set reads as 32773.
    ''' </summary>
    Public Property IDLogo() As Integer
        Get
            Dim nme As Integer = Convert.ToInt32(BitConverter.ToUInt16(teamData, TeamName_IDLogo_Offset))
            Return nme
        End Get
        Set(ByVal value As Integer)
            ' Also overwrites byte 1375, setting or clearing the Activ_Edited_Logo bit from bit 15
            ' of the value, so that flag has to be set after this property when both change.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, teamData, TeamName_IDLogo_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' A flag packed into the top bit of byte 1375; reading and writing it leave the low seven bits
    ''' alone.
    ''' </summary>
    Public Property Activ_Edited_Logo() As Boolean
        Get
            ' Integer division by 128 maps 0 to 127 to 0 and 128 to 255 to 1, so one of the two
            ' returns below is always taken.
            Dim check As Integer = teamData(TeamName_Activ_Edited_Logo_Offset) \ 128
            If check = 0 Then Return False
            If check = 1 Then Return True
        End Get
        Set(ByVal value As Boolean)
            Dim check As Integer = teamData(TeamName_Activ_Edited_Logo_Offset) \ 128
            ' Adds or removes 0x80 only when the bit differs from the request, so the byte stays
            ' within 0 to 255; e.g. 0x05 set True becomes 0x85, and setting True again leaves 0x85
            ' unchanged.
            If value = True And check < 1 Then
                teamData(TeamName_Activ_Edited_Logo_Offset) += &H80
            ElseIf value = False And check > 0 Then
                teamData(TeamName_Activ_Edited_Logo_Offset) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' The color fields are three consecutive 16-bit values at 1376, 1378 and 1380, using the same
    ''' two-byte copy as IDTeam, so values above 65535 keep only their low 16 bits.
    ''' </summary>
    Public Property Color1() As Integer
        Get
            Dim nme As Integer = Convert.ToInt32(BitConverter.ToUInt16(teamData, TeamName_Color1_Offset))
            Return nme
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, teamData, TeamName_Color1_Offset, 2)
        End Set
    End Property


    Public Property Color2() As Integer
        Get
            Dim nme As Integer = Convert.ToInt32(BitConverter.ToUInt16(teamData, TeamName_Color2_Offset))
            Return nme
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, teamData, TeamName_Color2_Offset, 2)
        End Set
    End Property


    Public Property Color3() As Integer
        Get
            Dim nme As Integer = Convert.ToInt32(BitConverter.ToUInt16(teamData, TeamName_Color3_Offset))
            Return nme
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, teamData, TeamName_Color3_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' A single byte at 1382; the getter widens it to 0 to 255.
    ''' </summary>
    Public Property Stadium() As Integer
        Get
            Return teamData(TeamName_Stadium_Offset)
        End Get
        Set(ByVal value As Integer)
            ' Assigning an Integer to a Byte element is a checked narrowing conversion, so a value
            ' outside 0 to 255 throws OverflowException instead of wrapping.
            teamData(TeamName_Stadium_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Same top-bit flag scheme as Activ_Edited_Logo, on byte 1383, which no other field here
    ''' overlaps.
    ''' </summary>
    Public Property ActivChant() As Boolean
        Get
            Dim check As Integer = teamData(TeamName_Activ_Chants_Offset) \ 128
            If check = 0 Then Return False
            If check = 1 Then Return True
        End Get
        Set(ByVal value As Boolean)
            Dim check As Integer = teamData(TeamName_Activ_Chants_Offset) \ 128
            If value = True And check < 1 Then
                teamData(TeamName_Activ_Chants_Offset) += &H80
            ElseIf value = False And check > 0 Then
                teamData(TeamName_Activ_Chants_Offset) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' Last mapped field, bytes 1384 and 1385, so a Team11 buffer must hold at least 1386 bytes for
    ''' every property to work.
    ''' </summary>
    Public Property ID3() As Integer
        Get
            Dim nme As Integer = Convert.ToInt32(BitConverter.ToUInt16(teamData, TeamName_ID3_Offset))
            Return nme
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, teamData, TeamName_ID3_Offset, 2)
        End Set
    End Property
End Class

''' <summary>
''' Maps a record holding two 29-byte name slots, at 0 to 28 and 74 to 102, with the same decode and
''' zero-then-write rules as Team11; the buffer needs at least 103 bytes.
''' </summary>
Public Class Team11DB
    ''' <summary>
    ''' Same ownership as Team11.teamData: TeamByte stores the caller's array without copying it.
    ''' </summary>
    Public teamDBData() As Byte = New Byte() {}

    Public WriteOnly Property TeamByte() As Byte()
        Set(ByVal value As Byte())
            teamDBData = value
        End Set
    End Property

    Public Property TeamName() As String
        Get
            Dim str As String = New System.Text.UTF8Encoding().GetString(teamDBData, 0, 29)
            Dim nme As String = str.Split(Chr(&H0))(0)
            Return nme
        End Get
        Set(ByVal value As String)
            ' 0 To 28 is inclusive, so this clears exactly the 29 bytes that WriteName is given.
            For i As Integer = 0 To 28
                teamDBData(i) = Convert.ToByte(&H0)
            Next
            Stadium11.WriteName(value, teamDBData, 0, 29)
        End Set
    End Property

    Public Property TeamName2() As String
        Get
            Dim str As String = New System.Text.UTF8Encoding().GetString(teamDBData, 74, 29)
            Dim nme As String = str.Split(Chr(&H0))(0)
            Return nme
        End Get
        Set(ByVal value As String)
            ' 74 To 102 likewise covers exactly 29 bytes; bytes 29 to 73 lie outside both slots
            ' and are never touched.
            For i As Integer = 74 To 102
                teamDBData(i) = Convert.ToByte(&H0)
            Next
            Stadium11.WriteName(value, teamDBData, 74, 29)
        End Set
    End Property

End Class


''' <summary>
''' Maps a short record: a 16-bit ID at 0, a 16-bit Country at 2, single bytes at 4 to 8 and 14, and
''' a marker written at 11; there is no TeamByte setter, so callers assign Teams_M_Data directly,
''' and it needs at least 15 bytes.
''' </summary>
Public Class Teams_Manager11
    Public Teams_M_Data() As Byte = New Byte() {}

    Public Property ID() As Integer
        Get
            Return BitConverter.ToUInt16(Teams_M_Data, 0)
        End Get
        Set(ByVal value As Integer)
            ' Copies the low two of GetBytes' four bytes, as in Team11.IDTeam, so the same
            ' truncation above 65535 applies.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Teams_M_Data, 0, 2)
        End Set
    End Property

    Public Property Country() As Integer
        Get
            Return BitConverter.ToUInt16(Teams_M_Data, 2)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Teams_M_Data, 2, 2)
        End Set
    End Property

    ''' <summary>
    ''' Continent sits at byte 5 and License at byte 4, the reverse of their declaration order.
    ''' </summary>
    Public Property Continent() As Integer
        Get
            Return Teams_M_Data(5)
        End Get
        Set(ByVal value As Integer)
            ' Checked Integer-to-Byte conversion: values outside 0 to 255 throw, as for every
            ' single-byte setter in this file.
            Teams_M_Data(5) = value
        End Set
    End Property

    Public Property License() As Integer
        Get
            Return Teams_M_Data(4)
        End Get
        Set(ByVal value As Integer)
            Teams_M_Data(4) = value
        End Set
    End Property

    ''' <summary>
    ''' Byte 14 is the highest offset this class touches; bytes 9, 10, 12 and 13 are not mapped.
    ''' </summary>
    Public Property Rank() As Integer
        Get
            Return Teams_M_Data(14)
        End Get
        Set(ByVal value As Integer)
            Teams_M_Data(14) = value
        End Set
    End Property

    Public Property Byte_6() As Integer
        Get
            Return Teams_M_Data(6)
        End Get
        Set(ByVal value As Integer)
            Teams_M_Data(6) = value
        End Set
    End Property

    Public Property Byte_7() As Integer
        Get
            Return Teams_M_Data(7)
        End Get
        Set(ByVal value As Integer)
            Teams_M_Data(7) = value
        End Set
    End Property

    Public Property Byte_8() As Integer
        Get
            Return Teams_M_Data(8)
        End Get
        Set(ByVal value As Integer)
            Teams_M_Data(8) = value
        End Set
    End Property

    ''' <summary>
    ''' Write-only and ignores its argument: any assignment stores 255 in byte 11, and there is no
    ''' getter to read it back.
    ''' </summary>
    Public WriteOnly Property Byte_11() As Integer

        Set(ByVal value As Integer)
            Teams_M_Data(11) = 255
        End Set
    End Property

End Class

''' <summary>
''' Maps a 12-byte record: a 16-bit ID, one byte at 3, and two pairs of 16-bit coordinates at 4 to
''' 11; byte 2 is left untouched, and callers assign Teams_L_Data directly.
''' </summary>
Public Class Teams_Location11
    Public Teams_L_Data() As Byte = New Byte() {}

    Public Property ID() As Integer
        Get
            Return BitConverter.ToUInt16(Teams_L_Data, 0)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Teams_L_Data, 0, 2)
        End Set
    End Property

    Public Property Map_Texture() As Integer
        Get
            Return Teams_L_Data(3)
        End Get
        Set(ByVal value As Integer)
            Teams_L_Data(3) = value
        End Set
    End Property

    ''' <summary>
    ''' Coordinates are unsigned 16-bit, so reads return 0 to 65535, and a negative value written in
    ''' the range -65536 to -1 reads back as 65536 plus that value.
    ''' </summary>
    Public Property Position_X() As Integer
        Get
            Return BitConverter.ToUInt16(Teams_L_Data, 4)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Teams_L_Data, 4, 2)
        End Set
    End Property

    Public Property Position_Y() As Integer
        Get
            Return BitConverter.ToUInt16(Teams_L_Data, 6)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Teams_L_Data, 6, 2)
        End Set
    End Property

    ''' <summary>
    ''' The second coordinate pair sits right after the first, at 8 to 9 and 10 to 11, with the same
    ''' two-byte encoding.
    ''' </summary>
    Public Property Position_X_After() As Integer
        Get
            Return BitConverter.ToUInt16(Teams_L_Data, 8)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Teams_L_Data, 8, 2)
        End Set
    End Property

    Public Property Position_Y_After() As Integer
        Get
            Return BitConverter.ToUInt16(Teams_L_Data, 10)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Teams_L_Data, 10, 2)
        End Set
    End Property

End Class

''' <summary>
''' Maps one team record held in teamData onto typed properties: twenty 29-byte UTF-8 name slots
''' spaced 72 bytes apart, a 3-byte abbreviation, 16-bit identifiers and colours in the machine's
''' byte order, a one-byte stadium number, and flags packed into bytes 1447 and 1459. There is no
''' parsing or copying step. TeamByte hands over the array, and every getter and setter reads or
''' edits those bytes in place. The highest byte touched is 1459, so the array must hold at least
''' 1460 bytes before any property is used. Text setters zero their window first and then write
''' through WriteUtf8.
''' </summary>
Public Class Team13

    Private TeamName_English_Offset As Integer = 0
    ''' <summary>
    ''' Only the first 29 bytes of each 72-byte slot are read or cleared, so bytes 29 to 71 of every
    ''' slot are never changed by these properties.
    ''' </summary>
    Private TeamNames_Lenght As Integer = 29

    Private TeamName_French_Offset As Integer = 72
    Private TeamName_German_Offset As Integer = 144
    Private TeamName_Italian_Offset As Integer = 216
    ''' <summary>
    ''' 144 * 2 is 288, which is 216 + 72, so the Spanish slot keeps the same 72-byte spacing as its
    ''' neighbours.
    ''' </summary>
    Private TeamName_Spanish_Offset As Integer = 144 * 2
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
    Private TeamName_Unk_Offset As Integer = 1296
    Private TeamName_Arabic_Offset As Integer = 1368

    ''' <summary>
    ''' In offset order, the fields after the names are: abbreviation 1440–1442, ID3 1444–1445,
    ''' IDLogo 1446–1447, colours 1448–1453, stadium 1454, IDTeam 1456–1457, and the shared flag
    ''' byte 1459.
    ''' </summary>
    Private TeamName_Abrev_Offset As Integer = 1440
    Private TeamName_IDTeam_Offset As Integer = 1456
    ''' <summary>
    ''' IDLogo reads and writes two bytes, 1446 and 1447, and 1447 is also the edited-logo flag
    ''' byte. On a little-endian machine a set flag therefore adds 32768 to the IDLogo value read,
    ''' and writing IDLogo replaces the flag.
    ''' </summary>
    Private TeamName_IDLogo_Offset As Integer = 1446
    Private TeamName_Activ_Edited_Logo_Offset As Integer = 1447
    Private TeamName_Color1_Offset As Integer = 1448
    Private TeamName_Color2_Offset As Integer = 1450
    Private TeamName_Color3_Offset As Integer = 1452
    Private TeamName_Stadium_Offset As Integer = 1454
    Private TeamName_ID3_Offset As Integer = 1444
    Private TeamName_Activ_Chants_Offset As Integer = 1459
    ''' <summary>
    ''' Both offsets name byte 1459. ActivChant works on its lowest bits and Activ_Stadium_Name on
    ''' its value divided by 4, so the two flags share one byte.
    ''' </summary>
    Private TeamName_Activ_Stadium_Name_Offset As Integer = 1459

    ''' <summary>
    ''' The array starts empty, and every property indexes into it directly, so any read or write
    ''' throws until a full record is supplied through TeamByte or by direct assignment.
    ''' </summary>
    Public teamData() As Byte = {}


    Public WriteOnly Property TeamByte As Byte()
        Set(ByVal Value As Byte())

            ' The array itself is stored, not a copy, so property setters change the caller's
            ' bytes and the caller sees those changes without any save step.
            teamData = Value

        End Set
    End Property

    ''' <summary>
    ''' Writes the UTF-8 bytes of Value at Offset, at most Size bytes and only whole characters.
    ''' </summary>
    Private Sub WriteUtf8(ByVal Value As String, ByVal Offset As Integer, ByVal Size As Integer)
        Player13.WriteName(Value, teamData, Offset, Size)
    End Sub

#Region "TeamName"
    Public Property TeamName As String
        Get
            ' Decodes the whole 29-byte window and keeps what comes before the first zero byte.
            ' For example, "Lazio" followed by 24 zeros gives "Lazio". A name that fills all 29
            ' bytes has no zero after it and is returned whole.
            Dim ReadableTeamName As String = System.Text.Encoding.UTF8.GetString(teamData, TeamName_English_Offset, TeamNames_Lenght)
            Return ReadableTeamName.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            ' Clears exactly 29 bytes, 0 to 28, the same window the getter reads, so the next slot
            ' at 72 is not touched.
            For i As Integer = TeamName_English_Offset To TeamName_English_Offset + TeamNames_Lenght - 1
                teamData(i) = 0
            Next

            ' At most 29 bytes are written, cut at a whole character, and non-ASCII letters take
            ' two or more bytes each. An empty string writes nothing and leaves the field zeroed. A
            ' null value throws in GetBytes.
            WriteUtf8(Value, TeamName_English_Offset, TeamNames_Lenght)

        End Set
    End Property

    Public Property TeamName_French As String
        Get
            Dim ReadableTeamNameFrench As String = System.Text.Encoding.UTF8.GetString(teamData, TeamName_French_Offset, TeamNames_Lenght)
            Return ReadableTeamNameFrench.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            For i As Integer = TeamName_French_Offset To TeamName_French_Offset + TeamNames_Lenght - 1
                teamData(i) = 0
            Next

            WriteUtf8(Value, TeamName_French_Offset, TeamNames_Lenght)

        End Set
    End Property

    Public Property TeamName_German As String
        Get
            Dim ReadableTeamNameGerman As String = System.Text.Encoding.UTF8.GetString(teamData, TeamName_German_Offset, TeamNames_Lenght)
            Return ReadableTeamNameGerman.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            For i As Integer = TeamName_German_Offset To TeamName_German_Offset + TeamNames_Lenght - 1
                teamData(i) = 0
            Next

            WriteUtf8(Value, TeamName_German_Offset, TeamNames_Lenght)

        End Set
    End Property

    Public Property TeamName_Italian As String
        Get
            Dim ReadableTeamNameItalian As String = System.Text.Encoding.UTF8.GetString(teamData, TeamName_Italian_Offset, TeamNames_Lenght)
            Return ReadableTeamNameItalian.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            For i As Integer = TeamName_Italian_Offset To TeamName_Italian_Offset + TeamNames_Lenght - 1
                teamData(i) = 0
            Next

            WriteUtf8(Value, TeamName_Italian_Offset, TeamNames_Lenght)

        End Set
    End Property

    Public Property TeamName_Spanish As String
        Get
            Dim ReadableTeamNameSpanish As String = System.Text.Encoding.UTF8.GetString(teamData, TeamName_Spanish_Offset, TeamNames_Lenght)
            Return ReadableTeamNameSpanish.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            For i As Integer = TeamName_Spanish_Offset To TeamName_Spanish_Offset + TeamNames_Lenght - 1
                teamData(i) = 0
            Next

            WriteUtf8(Value, TeamName_Spanish_Offset, TeamNames_Lenght)

        End Set
    End Property

    Public Property TeamName_Japanese As String
        Get
            ' Japanese kana and kanji take three UTF-8 bytes each, so at most 9 of them fit in the
            ' 29-byte window, using 27 bytes.
            Dim ReadableTeamNameJapanese As String = System.Text.Encoding.UTF8.GetString(teamData, TeamName_Japanese_Offset, TeamNames_Lenght)
            Return ReadableTeamNameJapanese.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            For i As Integer = TeamName_Japanese_Offset To TeamName_Japanese_Offset + TeamNames_Lenght - 1
                teamData(i) = 0
            Next

            WriteUtf8(Value, TeamName_Japanese_Offset, TeamNames_Lenght)

        End Set
    End Property

    Public Property TeamName_Korean As String
        Get
            ' Hangul syllables also take three UTF-8 bytes each, so a Korean name of more than 9
            ' syllables cannot fit the window.
            Dim ReadableTeamNameKorean As String = System.Text.Encoding.UTF8.GetString(teamData, TeamName_Korean_Offset, TeamNames_Lenght)
            Return ReadableTeamNameKorean.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            For i As Integer = TeamName_Korean_Offset To TeamName_Korean_Offset + TeamNames_Lenght - 1
                teamData(i) = 0
            Next

            WriteUtf8(Value, TeamName_Korean_Offset, TeamNames_Lenght)

        End Set
    End Property
    Public Property TeamName_Chinese As String
        Get
            Dim ReadableTeamNameChinese As String = System.Text.Encoding.UTF8.GetString(teamData, TeamName_Chinese_Offset, TeamNames_Lenght)
            ' Chinese characters take three UTF-8 bytes each, which gives the same limit of 9 per
            ' 29-byte window.
            Return ReadableTeamNameChinese.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            For i As Integer = TeamName_Chinese_Offset To TeamName_Chinese_Offset + TeamNames_Lenght - 1
                teamData(i) = 0
            Next

            WriteUtf8(Value, TeamName_Chinese_Offset, TeamNames_Lenght)

        End Set
    End Property
    Public Property TeamName_USA As String
        Get
            Dim ReadableTeamNameUSA As String = System.Text.Encoding.UTF8.GetString(teamData, TeamName_USA_Offset, TeamNames_Lenght)
            Return ReadableTeamNameUSA.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            For i As Integer = TeamName_USA_Offset To TeamName_USA_Offset + TeamNames_Lenght - 1
                teamData(i) = 0
            Next

            WriteUtf8(Value, TeamName_USA_Offset, TeamNames_Lenght)

        End Set
    End Property
    Public Property TeamName_Polish As String
        Get
            Dim ReadableTeamNamePolish As String = System.Text.Encoding.UTF8.GetString(teamData, TeamName_Polish_Offset, TeamNames_Lenght)
            Return ReadableTeamNamePolish.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            For i As Integer = TeamName_Polish_Offset To TeamName_Polish_Offset + TeamNames_Lenght - 1
                teamData(i) = 0
            Next

            WriteUtf8(Value, TeamName_Polish_Offset, TeamNames_Lenght)

        End Set
    End Property
    Public Property TeamName_Portugues As String
        Get
            Dim ReadableTeamNamePortugues As String = System.Text.Encoding.UTF8.GetString(teamData, TeamName_Portugues_Offset, TeamNames_Lenght)
            Return ReadableTeamNamePortugues.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            For i As Integer = TeamName_Portugues_Offset To TeamName_Portugues_Offset + TeamNames_Lenght - 1
                teamData(i) = 0
            Next

            WriteUtf8(Value, TeamName_Portugues_Offset, TeamNames_Lenght)

        End Set
    End Property
    Public Property TeamName_Mexican As String
        Get
            Dim ReadableTeamNameMexican As String = System.Text.Encoding.UTF8.GetString(teamData, TeamName_Mexican_Offset, TeamNames_Lenght)
            Return ReadableTeamNameMexican.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            For i As Integer = TeamName_Mexican_Offset To TeamName_Mexican_Offset + TeamNames_Lenght - 1
                teamData(i) = 0
            Next

            WriteUtf8(Value, TeamName_Mexican_Offset, TeamNames_Lenght)

        End Set
    End Property
    Public Property TeamName_Russian As String
        Get
            ' Cyrillic letters take two UTF-8 bytes each, so an all-Cyrillic name longer than 14
            ' letters (28 bytes) cannot fit the 29-byte window.
            Dim ReadableTeamNameRussian As String = System.Text.Encoding.UTF8.GetString(teamData, TeamName_Russian_Offset, TeamNames_Lenght)
            Return ReadableTeamNameRussian.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            For i As Integer = TeamName_Russian_Offset To TeamName_Russian_Offset + TeamNames_Lenght - 1
                teamData(i) = 0
            Next

            WriteUtf8(Value, TeamName_Russian_Offset, TeamNames_Lenght)

        End Set
    End Property
    Public Property TeamName_Greek As String
        Get
            ' Greek letters are also two bytes each in UTF-8, so the same 14-letter limit applies
            ' here.
            Dim ReadableTeamNameGreek As String = System.Text.Encoding.UTF8.GetString(teamData, TeamName_Greek_Offset, TeamNames_Lenght)
            Return ReadableTeamNameGreek.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            For i As Integer = TeamName_Greek_Offset To TeamName_Greek_Offset + TeamNames_Lenght - 1
                teamData(i) = 0
            Next

            WriteUtf8(Value, TeamName_Greek_Offset, TeamNames_Lenght)

        End Set
    End Property
    Public Property TeamName_Swedish As String
        Get
            Dim ReadableTeamNameSwedish As String = System.Text.Encoding.UTF8.GetString(teamData, TeamName_Swedish_Offset, TeamNames_Lenght)
            Return ReadableTeamNameSwedish.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            For i As Integer = TeamName_Swedish_Offset To TeamName_Swedish_Offset + TeamNames_Lenght - 1
                teamData(i) = 0
            Next

            WriteUtf8(Value, TeamName_Swedish_Offset, TeamNames_Lenght)

        End Set
    End Property
    Public Property TeamName_Dutch As String
        Get
            Dim ReadableTeamNameDutch As String = System.Text.Encoding.UTF8.GetString(teamData, TeamName_Dutch_Offset, TeamNames_Lenght)
            Return ReadableTeamNameDutch.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            For i As Integer = TeamName_Dutch_Offset To TeamName_Dutch_Offset + TeamNames_Lenght - 1
                teamData(i) = 0
            Next

            WriteUtf8(Value, TeamName_Dutch_Offset, TeamNames_Lenght)

        End Set
    End Property
    Public Property TeamName_Brasilian As String
        Get
            Dim ReadableTeamNameBrasilian As String = System.Text.Encoding.UTF8.GetString(teamData, TeamName_Brasilian_Offset, TeamNames_Lenght)
            Return ReadableTeamNameBrasilian.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            For i As Integer = TeamName_Brasilian_Offset To TeamName_Brasilian_Offset + TeamNames_Lenght - 1
                teamData(i) = 0
            Next

            WriteUtf8(Value, TeamName_Brasilian_Offset, TeamNames_Lenght)

        End Set
    End Property
    Public Property TeamName_Turkish As String
        Get
            Dim ReadableTeamNameTurkish As String = System.Text.Encoding.UTF8.GetString(teamData, TeamName_Turkish_Offset, TeamNames_Lenght)
            Return ReadableTeamNameTurkish.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            For i As Integer = TeamName_Turkish_Offset To TeamName_Turkish_Offset + TeamNames_Lenght - 1
                teamData(i) = 0
            Next

            WriteUtf8(Value, TeamName_Turkish_Offset, TeamNames_Lenght)

        End Set
    End Property
    Public Property TeamName_Unk As String
        Get
            Dim ReadableTeamNameUnk As String = System.Text.Encoding.UTF8.GetString(teamData, TeamName_Unk_Offset, TeamNames_Lenght)
            Return ReadableTeamNameUnk.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            For i As Integer = TeamName_Unk_Offset To TeamName_Unk_Offset + TeamNames_Lenght - 1
                teamData(i) = 0
            Next

            WriteUtf8(Value, TeamName_Unk_Offset, TeamNames_Lenght)

        End Set
    End Property
    Public Property TeamName_Arabic As String
        Get
            ' This is the last name slot, bytes 1368 to 1396. The gap up to the abbreviation at
            ' 1440 is never read or written here.
            Dim ReadableTeamNameArabic As String = System.Text.Encoding.UTF8.GetString(teamData, TeamName_Arabic_Offset, TeamNames_Lenght)
            Return ReadableTeamNameArabic.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            For i As Integer = TeamName_Arabic_Offset To TeamName_Arabic_Offset + TeamNames_Lenght - 1
                teamData(i) = 0
            Next

            WriteUtf8(Value, TeamName_Arabic_Offset, TeamNames_Lenght)

        End Set
    End Property

#End Region

    Public Property TeamAbrev As String
        Get
            ' Reads three bytes, 1440 to 1442. An abbreviation that fills all three, such as
            ' "ABC", has no zero after it and is still read whole, because Split then returns the
            ' full string. A two-byte letter such as "Ö" leaves room for only one more ASCII
            ' letter.
            Dim ReadableTeamAbrev As String = System.Text.Encoding.UTF8.GetString(teamData, TeamName_Abrev_Offset, 3)
            Return ReadableTeamAbrev.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            ' Clears 1440 to 1442 only and leaves byte 1443 as it is.
            For i As Integer = TeamName_Abrev_Offset To TeamName_Abrev_Offset + 3 - 1
                teamData(i) = 0
            Next

            WriteUtf8(Value, TeamName_Abrev_Offset, 3)

        End Set
    End Property

    Public Property IDTeam As Integer
        Get
            ' The value is read as unsigned, so it is always 0 to 65535 even though the property
            ' type is Integer.
            Return BitConverter.ToUInt16(teamData, TeamName_IDTeam_Offset)
        End Get
        Set(ByVal Value As Integer)
            ' GetBytes of an Integer gives four bytes, and only the first two are copied. On a
            ' little-endian machine that is the low half, so 70000 is stored as 4464 and −1 reads
            ' back as 65535.
            Buffer.BlockCopy(BitConverter.GetBytes(Value), 0, teamData, TeamName_IDTeam_Offset, 2)
        End Set
    End Property

    Public Property IDLogo As Integer
        Get
            Return BitConverter.ToUInt16(teamData, TeamName_IDLogo_Offset)
        End Get
        Set(ByVal Value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(Value), 0, teamData, TeamName_IDLogo_Offset, 2)
        End Set
    End Property

    Public Property Activ_Edited_Logo As Boolean
        Get
            ' Integer division by 128 isolates the top bit: a byte of 133 gives 1 (True) and 5
            ' gives 0 (False). A Byte can give only 0 or 1 here, so one of the cases always
            ' returns.
            Select Case teamData(TeamName_Activ_Edited_Logo_Offset) \ 128
                Case 0
                    Return False
                Case 1
                    Return True
            End Select
        End Get
        Set(ByVal Value As Boolean)

            ' Adds or subtracts 128 only when the bit must change, leaving the low seven bits as
            ' they were. For example, 5 becomes 133 on True and goes back to 5 on False, and
            ' setting the current value again changes nothing.
            If Value = True And teamData(TeamName_Activ_Edited_Logo_Offset) \ 128 < 1 Then
                teamData(TeamName_Activ_Edited_Logo_Offset) += 128

            ElseIf Value = False And teamData(TeamName_Activ_Edited_Logo_Offset) \ 128 > 0 Then
                teamData(TeamName_Activ_Edited_Logo_Offset) -= 128
            End If

        End Set
    End Property

    Public Property Color1 As Integer
        Get
            ' The colours are read like the IDs, as unsigned 16-bit values at 1448, 1450 and 1452.
            ' Each setter keeps only the low two bytes of the Integer, so each colour holds 0 to
            ' 65535.
            Return BitConverter.ToUInt16(teamData, TeamName_Color1_Offset)
        End Get
        Set(ByVal Value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(Value), 0, teamData, TeamName_Color1_Offset, 2)
        End Set
    End Property
    Public Property Color2 As Integer
        Get
            Return BitConverter.ToUInt16(teamData, TeamName_Color2_Offset)
        End Get
        Set(ByVal Value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(Value), 0, teamData, TeamName_Color2_Offset, 2)
        End Set
    End Property
    Public Property Color3 As Integer
        Get
            Return BitConverter.ToUInt16(teamData, TeamName_Color3_Offset)
        End Get
        Set(ByVal Value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(Value), 0, teamData, TeamName_Color3_Offset, 2)
        End Set
    End Property

    Public Property Stadium As Integer
        Get
            ' The stadium number is a single byte, so it is 0 to 255, and the setter narrows the
            ' Integer to a Byte when storing it.
            Return teamData(TeamName_Stadium_Offset)
        End Get
        Set(ByVal Value As Integer)
            teamData(TeamName_Stadium_Offset) = Value
        End Set
    End Property

    Public Property ActivChant As Boolean
        Get
            ' Mod 4 takes the two lowest bits. Only 0 and 1 have a case; for 2 or 3 no Return
            ' runs, so the property gives Boolean's default, False.
            Select Case teamData(TeamName_Activ_Chants_Offset) Mod 4
                Case 0
                    Return False
                Case 1
                    Return True
            End Select
        End Get
        Set(ByVal Value As Boolean)

            ' Adds 1 when the low two bits are 0 and subtracts 1 when they are not. With low bits
            ' 0 or 1, this turns bit 0 on or off and leaves bits 2 and up alone. For example, 4
            ' becomes 5 on True, and False takes 5 back to 4 while Activ_Stadium_Name still reads
            ' True.
            If Value = True And teamData(TeamName_Activ_Chants_Offset) Mod 4 < 1 Then
                teamData(TeamName_Activ_Chants_Offset) += 1

            ElseIf Value = False And teamData(TeamName_Activ_Chants_Offset) Mod 4 > 0 Then
                teamData(TeamName_Activ_Chants_Offset) -= 1
            End If

        End Set
    End Property

    Public Property Activ_Stadium_Name As Boolean
        Get
            ' Integer division by 4 gives 1 for bytes 4 to 7 (True) and 0 for bytes 0 to 3
            ' (False). A byte of 8 or more matches no case and reads False.
            Select Case teamData(TeamName_Activ_Stadium_Name_Offset) \ 4
                Case 0
                    Return False
                Case 1
                    Return True
            End Select
        End Get
        Set(ByVal Value As Boolean)

            ' The write goes through TeamName_Activ_Chants_Offset, which holds the same value,
            ' 1459, as the offset tested, so both name one byte. Adding 4 to a byte of 1 gives 5,
            ' and 5 Mod 4 is still 1, so chants stay on.
            If Value = True And teamData(TeamName_Activ_Stadium_Name_Offset) \ 4 < 1 Then
                teamData(TeamName_Activ_Chants_Offset) += 4

            ElseIf Value = False And teamData(TeamName_Activ_Stadium_Name_Offset) \ 4 > 0 Then
                teamData(TeamName_Activ_Chants_Offset) -= 4
            End If

        End Set
    End Property

    Public Property ID3 As Integer
        Get
            ' ID3 sits at 1444–1445, between the abbreviation and IDLogo, and is read and written
            ' the same way as IDTeam.
            Return BitConverter.ToUInt16(teamData, TeamName_ID3_Offset)
        End Get
        Set(ByVal Value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(Value), 0, teamData, TeamName_ID3_Offset, 2)
        End Set
    End Property

End Class

Imports Xunit
Imports PES2013Lib

' Records of the game-version libraries read back after a write at their offsets.
Public Class LibraryRecordTests

    <Fact>
    Public Sub Team13_NameAndIdsReadBackFromTheirOffsets()
        ' 1460 bytes; IDTeam is stored in the two bytes from 1456.
        Dim data(1459) As Byte
        Dim team As New Team13 With {.TeamByte = data}
        team.TeamName = "Olympique"
        ' 70000 is &H11170; only &H1170 is kept, since 70000 - 65536 = 4464.
        team.IDTeam = 70000
        Assert.Equal("Olympique", team.TeamName)
        ' IDTeam keeps only its low two bytes, at 1456.
        Assert.Equal(4464, team.IDTeam)
        ' The low byte comes first at 1456: 4464 And 255 = 112 (&H70), so the value is
        ' little-endian.
        Assert.Equal(CByte(4464 And 255), data(1456))
        ' A shorter name clears the tail of the old one.
        team.TeamName = "OM"
        Assert.Equal("OM", team.TeamName)
        ' Byte 2 held a letter of the longer name; it must be zero now, so the read-back stops
        ' after OM.
        Assert.Equal(0, data(2))
    End Sub

    <Fact>
    Public Sub Stadium13DB_LongContinentIsCutToItsField()
        ' The continent is bytes 16 to 31; the bytes after it are not its own.
        Dim data(234) As Byte
        ' A marker outside the continent's bytes 16 to 31, checked after the write.
        data(40) = 7
        Dim stadium As New Stadium13DB With {.StadiumDataDB_Infos = data}
        ' 28 characters; only the first 16 fit the 16 bytes.
        stadium.Continent = "Amerique du Nord et centrale"
        Assert.Equal("Amerique du Nord", stadium.Continent)
        Assert.Equal(7, CInt(data(40)))
    End Sub

    <Fact>
    Public Sub Player10_LongNameIsCutAtACharacterInsideItsField()
        Dim data(219) As Byte
        Dim player As New PES2010Lib.Player10 With {.playerData = data}
        ' Written first so the later name write can be seen not to overrun into it.
        player.ShirtName = "KEEP"
        ' 49 bytes of UTF-8: only "a" and 22 two-byte letters fit the 46-byte field.
        player.PlayerName = "a" & New String("é"c, 24)
        Assert.Equal("a" & New String("é"c, 22), player.PlayerName)
        Assert.Equal("KEEP", player.ShirtName)
    End Sub

    <Fact>
    Public Sub Boots11_LongNamesAreCutAndLeaveTheNextFields()
        ' A 292-byte record; ID and Color are set before the long strings so the asserts show
        ' those fields survive.
        Dim boots As New PES2011Lib.Boots11 With {.BootsData = New Byte(&H123) {}}
        boots.ID = 513
        boots.Color = "Black"
        boots.BootsName = New String("N"c, 70)
        boots.Material = New String("M"c, 140)
        ' 70 N become 64, so the name holds 64 bytes, and the ID set before keeps its value.
        Assert.Equal(New String("N"c, 64), boots.BootsName)
        Assert.Equal(513, boots.ID)
        Assert.Equal("Black", boots.Color)
        boots.Color = New String("C"c, 90)
        ' 90 C become 87: the colour field holds 87 bytes.
        Assert.Equal(New String("C"c, 87), boots.Color)
    End Sub

    <Fact>
    Public Sub Balls11_LongNameIsCutAndLeavesTheID()
        ' A 70-byte record (0 to &H45); 70 B are cut to 64 and the ID stays 300.
        Dim ball As New PES2011Lib.Balls11 With {.BallsData = New Byte(&H45) {}}
        ball.ID = 300
        ball.Name = New String("B"c, 70)
        Assert.Equal(New String("B"c, 64), ball.Name)
        Assert.Equal(300, ball.ID)
    End Sub

    <Fact>
    Public Sub Callnames11_LongNameIsCutToTheEndOfTheRecord()
        Dim callname As New PES2011Lib.Callnames11 With {.CallnamesData = New Byte(87) {}}
        callname.Name = New String("Z"c, 61)
        ' An 88-byte record; 61 Z are cut to 60, the room left up to the record's end.
        Assert.Equal(New String("Z"c, 60), callname.Name)
    End Sub

    <Fact>
    Public Sub Player10_UpperLipShapeIsWrittenToItsOwnByte()
        Dim data(219) As Byte
        Dim player As New PES2010Lib.Player10 With {.playerData = data}
        ' A negative value is kept as a signed byte and reads back as -3; the thickness, still 0,
        ' shows the write stays in its one byte.
        player.Mouth_Upper_Lip_Shape = -3
        Assert.Equal(-3, player.Mouth_Upper_Lip_Shape)
        Assert.Equal(0, player.Mouth_Upper_Lip_Thickness)
    End Sub

    <Fact>
    Public Sub Player10_HairModeReadsBackEachModeSet()
        Dim data(219) As Byte
        Dim player As New PES2010Lib.Player10 With {.playerData = data}
        player.HairMode = "Special"
        player.HairMode = "Build"
        Assert.Equal("Build", player.HairMode)
        player.HairMode = "Default"
        Assert.Equal("Default", player.HairMode)
    End Sub

    <Fact>
    Public Sub Player10_BeardDarknessKeepsTheBeardType()
        Dim data(219) As Byte
        data(168) = 20 ' beard type 5, darkness 1
        Dim player As New PES2010Lib.Player10 With {.playerData = data}
        ' Darkness shares byte 168 with the beard type, so the setter must change only its own
        ' bits; type 5 is still read afterwards.
        player.Beard_Darkness = 2
        Assert.Equal(2, player.Beard_Darkness)
        Assert.Equal(5, player.Beard_Type)
    End Sub

    <Fact>
    Public Sub Player10_ActiveCallnameIsBit3AndKeepsTheOtherBits()
        Dim data(219) As Byte
        ' 12 = 8 + 4: bit 3 is the active callname, and bit 2 must survive both writes.
        data(115) = 12
        Dim player As New PES2010Lib.Player10 With {.playerData = data}
        Assert.Equal(-1, player.ActiveCallname)
        player.ActiveCallname = 0
        ' Clearing bit 3 leaves 4; setting -1 (True) restores 12.
        Assert.Equal(4, CInt(data(115)))
        player.ActiveCallname = -1
        Assert.Equal(12, CInt(data(115)))
    End Sub

    <Fact>
    Public Sub Player11_ActiveCallnameIsBit3AndKeepsTheOtherBits()
        ' A 240-byte record; &H75 is byte 117.
        Dim data(&HEF) As Byte
        data(&H75) = 12
        Dim player As New PES2011Lib.Player11 With {.playerData = data}
        Assert.Equal(-1, player.ActiveCallname)
        player.ActiveCallname = 0
        Assert.Equal(4, CInt(data(&H75)))
        player.ActiveCallname = -1
        Assert.Equal(12, CInt(data(&H75)))
    End Sub

    <Fact>
    Public Sub Player09_ActiveCallnameIsBit3AndKeepsTheBootColour()
        ' Byte 115 also holds the boot colour, e.g. &H4C with the callname bit set.
        Dim data(219) As Byte
        ' &H4C = &H40 + 8 + 4; only the 8 (bit 3) belongs to the callname.
        data(115) = &H4C
        Dim player As New PES2009Lib.Player09 With {.playerData = data}
        Assert.Equal(-1, player.ActiveCallname)
        player.ActiveCallname = 0
        ' &H44 is &H4C without bit 3, so the boot colour bits are kept.
        Assert.Equal(&H44, CInt(data(115)))
        player.ActiveCallname = -1
        Assert.Equal(&H4C, CInt(data(115)))
    End Sub

    <Fact>
    Public Sub Player09_Boot2ReadsBackAndLeavesBootAlone()
        Dim data(219) As Byte
        ' Byte 200 must still read &H65 after Boot2 is set to 5, so the write keeps the rest of
        ' that byte.
        data(200) = &H65
        Dim player As New PES2009Lib.Player09 With {.playerData = data}
        player.Boot2 = 5
        Assert.Equal(5, player.Boot2)
        Assert.Equal(&H65, CInt(data(200)))
    End Sub

End Class

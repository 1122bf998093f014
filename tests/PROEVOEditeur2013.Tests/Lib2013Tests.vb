Imports Xunit
Imports PES2013Lib

' 2013 records read back through their classes after a write at the offsets of their layout.
Public Class Lib2013Tests

    <Fact>
    Public Sub Boots13_ReadsTheFieldsOfA292ByteRecord()
        ' A 292-byte record (indices 0 to &H123): the name at 0, ID and Order as little-endian
        ' 16-bit values at &H40 and &H42, and single bytes at &H44, &H45, &H47 and &H4B that the
        ' asserts below read as Brand, Location, Shot_Power and Swerve.
        Dim data(&H123) As Byte
        Text.Encoding.UTF8.GetBytes("Predator", 0, 8, data, 0)
        Buffer.BlockCopy(BitConverter.GetBytes(CUShort(513)), 0, data, &H40, 2)
        Buffer.BlockCopy(BitConverter.GetBytes(CUShort(12)), 0, data, &H42, 2)
        data(&H44) = 38
        data(&H45) = 3
        data(&H47) = 80 : data(&H4B) = 70
        Text.Encoding.UTF8.GetBytes("Leather", 0, 7, data, &H4C)
        Text.Encoding.UTF8.GetBytes("Black", 0, 5, data, &HCD)
        Dim boots As New Boots13 With {.BootsData = data}
        Assert.Equal("Predator", boots.BootsName)
        Assert.Equal(513, boots.ID)
        Assert.Equal(12, boots.Order)
        ' Brand is not stored as text: the class turns the code 38 written at &H44 into this name.
        Assert.Equal("Mizuno", boots.Brand)
        Assert.Equal(3, boots.Location)
        Assert.Equal(80, boots.Shot_Power)
        Assert.Equal(70, boots.Swerve)
        Assert.Equal("Leather", boots.Material)
        Assert.Equal("Black", boots.Color)
    End Sub

    <Fact>
    Public Sub Callnames13_ReadsIdNameAndTheSixWholeSlots()
        ' 88 bytes: a 32-bit ID at 0, six 32-bit slots at 4, 8 ... 24, and the name from &H1C (28)
        ' to the end.
        Dim data(87) As Byte
        Buffer.BlockCopy(BitConverter.GetBytes(4321UI), 0, data, 0, 4)
        For s As Integer = 1 To 6
            ' Slot s gets 70000 + s at offset 4 * s, so each slot holds a distinct value above
            ' 65535.
            Buffer.BlockCopy(BitConverter.GetBytes(CUInt(70000 + s)), 0, data, 4 * s, 4)
        Next
        Text.Encoding.UTF8.GetBytes("Zizou", 0, 5, data, &H1C)
        Dim callname As New Callnames13 With {.CallnamesData = data}
        Assert.Equal(4321, callname.ID)
        Assert.Equal("Zizou", callname.Name)
        ' A slot is read whole, so a value above 16 bits survives.
        Assert.Equal(70001UI, callname.Slot1)
        Assert.Equal(70006UI, callname.Slot6)
    End Sub

    <Fact>
    Public Sub Leagues13_DB_ReadsNamesSettingsAndFlags()
        ' 196 bytes; the short name starts at &H5C (92), which bounds the long name to 92 bytes.
        Dim data(&HC3) As Byte
        Text.Encoding.UTF8.GetBytes("Ligue 1", 0, 7, data, 0)
        Text.Encoding.UTF8.GetBytes("L1", 0, 2, data, &H5C)
        Buffer.BlockCopy(BitConverter.GetBytes(CUShort(17)), 0, data, &HB8, 2)
        data(&HBA) = 2
        data(&HBC) = &HFF : data(&HBD) = &HFF
        data(&HBE) = 1
        data(&HC0) = 5
        ' 1 Or 4 is 5, with bits 0 and 2 set and bit 1 clear; the three flag asserts below read
        ' this back as True, False, True.
        data(&HC2) = 1 Or 4
        Dim league As New Leagues13_DB With {.LeagueData = data}
        Assert.Equal("Ligue 1", league.League_Name)
        Assert.Equal("L1", league.League_Name1)
        Assert.Equal(17, league.ID_Logo)
        Assert.Equal(2, league.Badge)
        ' &HFFFF is the "not used" value the league form tests for.
        Assert.Equal(-1, league.Standing_Ranking)
        Assert.Equal(1, league.Cards_Collected)
        Assert.Equal(5, league.Ball_Type)
        Assert.True(league.Activ_Edited)
        Assert.False(league.Activ_Edited_Logo)
        Assert.True(league.Cup_Match)
    End Sub

    <Fact>
    Public Sub Leagues13_DB_LongNameIsCutAtACharacterInsideItsField()
        ' 31 three-byte characters are 93 bytes: only 30 whole ones fit the 92-byte field.
        Dim league As New Leagues13_DB With {.LeagueData = New Byte(&HC3) {}}
        ' The setter drops the 31st character whole instead of writing part of it, so the
        ' read-back gives exactly 30 characters and no broken one.
        league.League_Name = New String("リ"c, 31)
        Assert.Equal(New String("リ"c, 30), league.League_Name)
    End Sub

    <Fact>
    Public Sub Other13_OF_ReadsTheChantAsASigned16BitValue()
        ' Chant is taken from the first two bytes, little-endian: {7, 0} gives 7, and bytes 2 and
        ' 3 are not read.
        Dim other As New Other13_OF With {.OtherData = New Byte() {7, 0, 9, 9}}
        Assert.Equal(7, other.Chant)
        ' The team table's Chants column is Int16, so &HFFFF must come out as -1.
        other.OtherData = New Byte() {&HFF, &HFF, 0, 0}
        Assert.Equal(-1, other.Chant)
    End Sub

    <Fact>
    Public Sub Player13_DefenceResistanceKeepsTheOtherBitsOfItsByte()
        ' Byte 127 also holds S16 (bit 7) and bits 2-6; only bits 0-1 are the resistance.
        Dim pl As New Player13 With {.playerData = New Byte(227) {}}
        ' 133 is 128 + 4 + 1: bits 7 and 2 are set and bits 0-1 hold 1.
        pl.playerData(127) = 133
        pl.Defence_Resistance = 3
        ' 134 is 128 + 4 + 2: the upper bits are as before and bits 0-1 now hold 2 for a
        ' resistance of 3, so the stored field is one below the value read, as the next assert
        ' confirms.
        Assert.Equal(134, CInt(pl.playerData(127)))
        Assert.Equal(3, pl.Defence_Resistance)
    End Sub

    <Fact>
    Public Sub Player13_ActiveCallnameIsBit3AndKeepsTheOtherEditBits()
        ' An edited player holds 12 (8 for the callname, 4 for the edit) in byte 117.
        Dim pl As New Player13 With {.playerData = New Byte(227) {}}
        pl.playerData(117) = 12
        ' Bit 3 (8) is set in 12, and the getter returns -1, the Visual Basic value of True.
        Assert.Equal(-1, pl.ActiveCallname)
        pl.ActiveCallname = 0
        ' Clearing bit 3 leaves 4, so the edit bit survives; setting -1 puts the 8 back.
        Assert.Equal(4, CInt(pl.playerData(117)))
        pl.ActiveCallname = -1
        Assert.Equal(12, CInt(pl.playerData(117)))
    End Sub

    <Fact>
    Public Sub Player13_HairModeGoesFromSpecialToBuild()
        Dim pl As New Player13 With {.playerData = New Byte(227) {}}
        pl.HairMode = "Special"
        ' The second write replaces the first mode: the read-back shows Build, not Special.
        pl.HairMode = "Build"
        Assert.Equal("Build", pl.HairMode)
    End Sub

    <Fact>
    Public Sub Player13_BeardIsGivenToABeardlessPlayerInTheOrderTheSaveWritesIt()
        ' Save_Players_OF writes Beard_Darkness, then Beard_Type.
        Dim pl As New Player13 With {.playerData = New Byte(227) {}}
        ' On a zeroed record the darkness is written first; the type write after it must leave the
        ' darkness as set, and both are read back.
        pl.Beard_Darkness = 2
        pl.Beard_Type = 3
        Assert.Equal(3, pl.Beard_Type)
        Assert.Equal(2, pl.Beard_Darkness)
    End Sub

    <Fact>
    Public Sub Player13_LongShirtNameIsCutAndLeavesTheCallname()
        Dim pl As New Player13 With {.playerData = New Byte(227) {}}
        pl.CallName = 12345UI
        ' 19 characters into a 16-byte field: the setter keeps the first 16, and the callname set
        ' just before is unchanged.
        pl.ShirtName = "VAN DER SAR-JANSSEN"
        Assert.Equal("VAN DER SAR-JANS", pl.ShirtName)
        Assert.Equal(12345UI, pl.CallName)
    End Sub

End Class

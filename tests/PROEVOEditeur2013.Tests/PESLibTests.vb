Imports System.IO
Imports Xunit
Imports PESLib.Misc

' The game's packed files (PESLib.Misc.Zlib) and the PES 2008 player record (PESLib.Player.Player).
Public Class PESLibTests

    ''' <summary>
    ''' Random content is seeded with the length, so each case gets the same bytes on every run.
    ''' Otherwise the bytes repeat 0 to 6, which compresses well.
    ''' </summary>
    Private Shared Function MakeBuffer(ByVal length As Integer, ByVal random As Boolean) As Byte()
        Dim data(length - 1) As Byte
        If random Then
            Dim r As New Random(length)
            r.NextBytes(data)
        Else
            For i As Integer = 0 To length - 1
                data(i) = CByte(i Mod 7)
            Next
        End If
        Return data
    End Function

    ''' <summary>
    ''' The cases are an empty buffer, 5 random bytes, 100000 patterned bytes and 20000 random bytes
    ''' that hardly compress.
    ''' </summary>
    <Theory>
    <InlineData(0, False)>
    <InlineData(5, True)>
    <InlineData(100000, False)>
    <InlineData(20000, True)>
    Public Sub Zlib_CompressThenDeCompress_GivesTheInputBack(ByVal length As Integer, ByVal random As Boolean)
        Dim data As Byte() = MakeBuffer(length, random)
        Dim packed As Byte() = New Zlib().Compress(data)
        ' The round trip must give back the exact bytes, length included, for each case.
        Assert.Equal(data, New Zlib().DeCompress(packed))
    End Sub

    <Fact>
    Public Sub Zlib_PackedFileHasTheWesysHeaderAndAZlibStream()
        Dim data As Byte() = MakeBuffer(3000, False)
        Dim path As String = IO.Path.GetTempFileName()
        ' The packed bytes go through a file and back, so the checks are on what lies on disk.
        File.WriteAllBytes(path, New Zlib().Compress(data))
        Dim packed As Byte() = File.ReadAllBytes(path)
        File.Delete(path)

        ' Header: byte 2 is 1 for a packed file, WESYS sits at 3 to 7, the packed length less the
        ' 16-byte header at 8, and the unpacked length at 12. The zlib stream begins at 16.
        Assert.Equal(1, packed(2))
        Assert.Equal("WESYS", Text.Encoding.ASCII.GetString(packed, 3, 5))
        Assert.Equal(CUInt(packed.Length - 16), BitConverter.ToUInt32(packed, 8))
        Assert.Equal(3000UI, BitConverter.ToUInt32(packed, 12))
        ' zlib: header check (CMF*256 + FLG) Mod 31 = 0, Adler-32 of the data last, big-endian.
        Assert.Equal(0, (packed(16) * 256 + packed(17)) Mod 31)
        ' Adler-32 over the unpacked data: a starts at 1 and b at 0, both kept modulo 65521.
        Dim a As Integer = 1, b As Integer = 0
        For Each x As Byte In data
            a = (a + x) Mod 65521
            b = (b + a) Mod 65521
        Next
        ' Worked: b's two bytes come before a's, high byte first in each.
        Assert.Equal(New Byte() {CByte(b >> 8), CByte(b And 255), CByte(a >> 8), CByte(a And 255)}, packed.Skip(packed.Length - 4).ToArray())
        Assert.Equal(data, New Zlib().DeCompress(packed))

        ' A plain WESYS file (byte 2 = 0) and a raw block come back unchanged.
        packed(2) = 0
        ' Assert.Same shows that with byte 2 set to 0 DeCompress hands back the same array, not a
        ' copy.
        Assert.Same(packed, New Zlib().DeCompress(packed))
        Dim raw As Byte() = MakeBuffer(40, True)
        ' 40 random bytes with no header also come back as the same array.
        Assert.Same(raw, New Zlib().DeCompress(raw))
    End Sub

    <Fact>
    Public Sub Player2008_FieldsReadBackFromTheirOffsets()
        ' A 168-byte PES 2008 player record; each write below is read back by the group named in
        ' its comment.
        Dim data(167) As Byte
        ' Worked: &H30 × 256 + &H39 = 12288 + 57 = 12345, low byte first.
        data(0) = &H39 : data(1) = &H30                       ' index 12345
        Text.Encoding.UTF8.GetBytes("Zidane", 0, 6, data, 2)
        Text.Encoding.UTF8.GetBytes("ZIDANE  ", 0, 8, data, 48)
        ' Spacing reads as the stored value plus one, so 2 gives 3.
        data(66) = 2                                          ' spacing 3
        data(68) = &H47                                       ' left foot, FK 4, PK 3
        data(69) = &H96                                       ' registered AMF, DK 2, dribble 3
        data(70) = 85 + 128                                   ' attack 85, GK flag
        data(95) = 70                                         ' GK skill 70, no Side flag
        data(96) = &H80 + &H10                                ' injury A, weak foot frequency 3
        data(97) = &H40 + &H1B                                ' other side, weak foot acc 4, condition 4
        data(98) = &H5                                        ' one touch pass and marking
        ' Height reads as 148 plus the stored value, so 30 gives 178.
        data(108) = 30                                        ' 178 cm
        ' Bit 7 is masked off the weight, so 72 + 128 reads as 72.
        data(109) = 72 + 128                                  ' 72 kg with bit 7
        data(111) = &HD3 : data(163) = 0                      ' tape, special face with linked hair
        data(112) = &H5 : data(113) = &H18                    ' hair slot 5
        data(122) = &HD2                                      ' neck length 2, neck width -3
        data(152) = &H60 : data(153) = 1                      ' boot 11
        data(160) = &HA0                                      ' skin colour 6
        data(164) = &H5 : data(165) = &H30                    ' nationality 5 (low 12 bits)
        ' Age reads as 15 plus the stored value, so 12 gives 27.
        data(166) = 12                                        ' age 27

        ' The Player is built on data itself, with True as its second argument.
        Dim p As New PESLib.Player.Player(data, True)
        Assert.Equal(12345, p.PlayerName.LongIndex)
        Assert.Equal("Zidane", p.PlayerName.Name)
        Assert.Equal("ZIDANE", p.PlayerName.Shirts)
        Assert.Equal(3, p.PlayerName.Spacing)
        Assert.Equal("Left", p.BasicSettings.StrongerFoot)
        Assert.Equal(4, p.Motion.FK)
        Assert.Equal(3, p.Motion.PK)
        Assert.Equal("AMF", p.Position.Registered)
        Assert.Equal(2, p.Motion.DK)
        Assert.Equal(3, p.Motion.Dribble)
        Assert.Equal(85, p.Ability.Attack)
        Assert.True(p.Position.GK)
        Assert.Equal(70, p.Ability.GKSkill)
        Assert.False(p.SpecialAbilities.Side)
        Assert.Equal("A", p.BasicSettings.Injury)
        Assert.Equal(3, p.Ability.WeakFootFreq)
        Assert.Equal("Right", p.Position.FavoriteSide)
        Assert.Equal(4, p.Ability.WeakFootAccurancy)
        Assert.Equal(4, p.Ability.Condition)
        Assert.True(p.SpecialAbilities.OneTouchPass)
        Assert.False(p.SpecialAbilities.Outside)
        Assert.True(p.SpecialAbilities.Marking)
        Assert.Equal(178, p.Physique.Height)
        Assert.Equal(72, p.Physique.Weight)
        Assert.True(p.Accessories.Tape)
        Assert.Equal("Special", p.Appearance.FaceMode)
        Assert.True(p.Appearance.hasLinkedFace)
        Assert.True(p.Appearance.hasLinkedHair)
        Assert.Equal(5, p.Appearance.HairSlot)
        Assert.Equal(2, p.Physique.NeckLength)
        Assert.Equal(-3, p.Physique.NeckWidth)
        Assert.Equal(11, p.Accessories.Boot)
        Assert.Equal(6, p.Appearance.Base.SkinColor)
        Assert.Equal(5, p.BasicSettings.Nationality)
        Assert.Equal(27, p.BasicSettings.Age)

        ' The groups read the caller's array itself.
        data(166) = 13
        ' Worked: 13 gives 28 without building a new Player.
        Assert.Equal(28, p.BasicSettings.Age)
    End Sub

End Class

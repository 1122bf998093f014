Imports Xunit
Imports PES2012Lib

' 2012 records read back through their classes after a write at the offsets of their layout.
Public Class PES2012Tests

    <Fact>
    Public Sub Team12_ReadsA1460ByteRecordWithTheArabicSlot()
        ' A 1460-byte team record, with only the fields below set.
        Dim data(1459) As Byte
        Text.Encoding.UTF8.GetBytes("Marseille", 0, 9, data, 0)
        Text.Encoding.UTF8.GetBytes("Marsilia", 0, 8, data, 19 * 72)
        Text.Encoding.UTF8.GetBytes("OM", 0, 2, data, 1440)
        Buffer.BlockCopy(BitConverter.GetBytes(CUShort(113)), 0, data, 1456, 2)
        ' 4 Or 1 = 5 sets bits 0 and 2 of the last byte, and both ActivChant and
        ' Activ_Stadium_Name read True from it.
        data(1459) = 4 Or 1
        Dim team As New Team12 With {.teamData = data}
        Assert.Equal("Marseille", team.TeamName)
        Assert.Equal("Marsilia", team.TeamName_Arabic)
        Assert.Equal("OM", team.TeamAbrev)
        Assert.Equal(113, team.IDTeam)
        Assert.True(team.ActivChant)
        Assert.True(team.Activ_Stadium_Name)
    End Sub

    <Fact>
    Public Sub Player12_ReadsThe2011SkillsH24ToH30BesideThe2013Fields()
        ' A 228-byte player record, with only the fields below set.
        Dim data(227) As Byte
        Buffer.BlockCopy(BitConverter.GetBytes(1048577), 0, data, 0, 4)
        Text.Encoding.UTF8.GetBytes("Ribery", 0, 6, data, 50)
        ' H24 is bit 7 of byte 139.
        data(139) = &H80
        ' H28 (bit 2) and H31 (bit 5) share byte 150.
        data(150) = &H4 Or &H20
        Dim pl As New Player12 With {.playerData = data}
        Assert.Equal(1048577UI, pl.PlayedID)
        Assert.Equal("Ribery", pl.PlayerName)
        Assert.True(pl.H24)
        Assert.False(pl.H25)
        Assert.True(pl.H28)
        Assert.False(pl.H29)
        Assert.True(pl.H31)
        ' Worked: byte 150 starts at &H24. Setting H30 adds bit 4, giving &H34, and clearing H28
        ' drops bit 2, giving &H30. H31 on bit 5 stays set.
        pl.H30 = True
        pl.H28 = False
        ' The setters write into data itself, so the caller's array shows the change.
        Assert.Equal(&H10 Or &H20, CInt(data(150)))
    End Sub

    <Fact>
    Public Sub Formation12_OF_ReadsThe2011NamesAtThe2013Offsets()
        ' A 2756-byte formation record, with only the bytes below set.
        Dim data(2755) As Byte
        Buffer.BlockCopy(BitConverter.GetBytes(CUShort(261)), 0, data, 0, 2)
        Text.Encoding.UTF8.GetBytes("Marsilia", 0, 8, data, &H55A)
        Text.Encoding.UTF8.GetBytes("OM", 0, 2, data, &H5A2)
        data(&H648) = 3 : data(&H64B) = 6
        data(&H64C) = 1 : data(&H64F) = 9
        data(&H654) = 7
        ' Player 2's X at &H660 and player 11's Y at &H673 are the two ends of the position bytes
        ' read here.
        data(&H660) = 20 : data(&H673) = 40
        data(&H674) = 0 : data(&H67E) = 13
        data(&H710) = 35
        data(&H716) = 60
        Dim form As New Formation12_OF With {.formationData = data}
        Assert.Equal(261, form.IDTeam)
        Assert.Equal("Marsilia", form.TeamName_Arabic)
        Assert.Equal("OM", form.TeamAbrev)
        Assert.Equal(3, form.ModifierPlanJeuB)
        Assert.Equal(6, form.ModifierPlanJeuX)
        Assert.Equal(1, form.DebordAC)
        Assert.Equal(9, form.JoueurMontantAtt3)
        Assert.Equal(7, form.FKL)
        Assert.Equal(20, form.PlayerPosition2X)
        Assert.Equal(40, form.PlayerPosition11Y)
        Assert.Equal(13, form.PlayerPosition11)
        ' The tactics bytes hold five times the value.
        Assert.Equal(7, form.Player_Support)
        ' Worked: 35 at &H710 reads as 7, and 60 at &H716 reads as 12.
        Assert.Equal(12, form.Compactness)
    End Sub

End Class

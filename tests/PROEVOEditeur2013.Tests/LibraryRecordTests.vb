Imports Xunit
Imports PES2013Lib

' Records of the game-version libraries read back after a write at their offsets.
Public Class LibraryRecordTests

    <Fact>
    Public Sub Team13_NameAndIdsReadBackFromTheirOffsets()
        Dim data(1459) As Byte
        Dim team As New Team13 With {.TeamByte = data}
        team.TeamName = "Olympique"
        team.IDTeam = 70000
        Assert.Equal("Olympique", team.TeamName)
        ' IDTeam keeps only its low two bytes, at 1456.
        Assert.Equal(4464, team.IDTeam)
        Assert.Equal(CByte(4464 And 255), data(1456))
        ' A shorter name clears the tail of the old one.
        team.TeamName = "OM"
        Assert.Equal("OM", team.TeamName)
        Assert.Equal(0, data(2))
    End Sub

End Class

Imports System.Reflection
Imports Xunit

' The 2012 import lives in the program, so this file needs the test project to reference
' PROEVOEditeur2013. The program's modules and most of the main form's tables are Friend, hence
' the reflection.
Public Class PES2012ImportTests
    Inherits KeepsProgramState

    ''' <summary>
    ''' Offsets, lengths and counts of the 2012 layout all come from Parametres_2012, so the buffers
    ''' follow the program's own constants.
    ''' </summary>
    Private Shared Function Int(ByVal field As String) As Integer
        Return CInt(ModuleValue("Parametres_2012", field))
    End Function

    Private Shared Function Table(ByVal form As Object, ByVal name As String) As DataTable
        Return CType(Member(form, name), DataTable)
    End Function

    ' The main form, with the 2012 ID list (team 113 first, among the national teams) and
    ' nationality list in dir, and a log there.
    Private Shared Function Start(ByVal dir As String) As PROEVOEditeur2013.Main_2013_Form
        ' teams.cfg holds a header and one line with index 0 for ID 113, which is why team 113
        ' gets Order_Base 0.
        Dim ids As String = IO.Path.Combine(dir, "teams.cfg")
        IO.File.WriteAllLines(ids, {"Index;ID;Name;Real_Name", "0;113;OM;Olympique de Marseille"})
        Dim nations As String = IO.Path.Combine(dir, "nations.cfg")
        ' There is one line per nationality, each an index followed by 22 semicolons.
        IO.File.WriteAllLines(nations, Enumerable.Range(0, Int("NB_Nationalities_DB_2012")).Select(Function(i) i & New String(";"c, 22)))
        ' Both cfg paths are set before the main window starts and before any import runs.
        SetModuleValue("Parametres_2012", "Path_ID_Teams_2012_cfg", ids)
        SetModuleValue("Parametres_2012", "Path_Nationalities_2012_cfg", nations)
        Dim form = StartMain()
        ' The log writes into dir, which each case deletes in its Finally.
        SetSetting("MyLog", New Global.PROEVOEditeur2013.cLog(False, dir))
        Return form
    End Function

    <Fact>
    Public Sub Charger_OF2_2012_FillsPlayersAndTeamsAndLinksTheRoster()
        ' A zero-filled option file of the full 2012 length; only the fields below are set before
        ' it is encrypted.
        Dim plain(Int("OF_Lenght_2012") - 1) As Byte
        ' Player slot 3: an edited player with H24 set.
        Dim pl As Integer = Int("Offset_OF_Players_2012") + 3 * Int("Data_Players_Lenght_2012")
        ' Player record: ID at 0, name at 50, and H24 as bit 7 of byte 139.
        Buffer.BlockCopy(BitConverter.GetBytes(1048577), 0, plain, pl, 4)
        Text.Encoding.UTF8.GetBytes("Ribery", 0, 6, plain, pl + 50)
        plain(pl + 139) = &H80
        ' Team slot 2, with its chant and home-ground name in the same slot of their blocks.
        Dim team As Integer = Int("Offset_OF_TeamsNames_2012") + 2 * Int("Data_TeamNames_Lenght_2012")
        ' Team names record: name at 0, Arabic name at 19 × 72 and team ID at 1456, the layout
        ' Team12 reads.
        Text.Encoding.UTF8.GetBytes("Marseille", 0, 9, plain, team)
        Text.Encoding.UTF8.GetBytes("Marsilia", 0, 8, plain, team + 19 * 72)
        Buffer.BlockCopy(BitConverter.GetBytes(CUShort(113)), 0, plain, team + 1456, 2)
        ' The chant value 12 goes in slot 2 of the chants block, matching team slot 2.
        Buffer.BlockCopy(BitConverter.GetBytes(CShort(12)), 0, plain, Int("Offset_OF_Chants_2012") + 2 * Int("Data_Chants_Lenght_2012"), 2)
        Text.Encoding.UTF8.GetBytes("Velodrome", 0, 9, plain, Int("Offset_OF_HomeGrounds_Names_2012") + 2 * Int("Data_Team_Stadium_Name_Lenght_2012"))
        ' Roster slot 5 of team 113: the player in its first place with number 7.
        Dim roster As Integer = Int("Offset_OF_Rosters_Numbers_2012") + 5 * Int("Data_Rosters_Numbers_Lenght_2012")
        ' Roster record: team ID at 0, first player ID at 4, and his number 128 bytes after that
        ' ID.
        Buffer.BlockCopy(BitConverter.GetBytes(CUShort(113)), 0, plain, roster, 2)
        Buffer.BlockCopy(BitConverter.GetBytes(1048577), 0, plain, roster + 4, 4)
        plain(roster + 4 + 128) = 7
        ' Formation slot 7 of team 113.
        Dim formation As Integer = Int("Offset_OF_Formations_2012") + 7 * Int("Data_Formations_Lenght_2012")
        Buffer.BlockCopy(BitConverter.GetBytes(CUShort(113)), 0, plain, formation, 2)
        Text.Encoding.UTF8.GetBytes("Marsilia", 0, 8, plain, formation + &H55A)
        ' The same array is written to disk after this call, so the encryption works on it in
        ' place, and Charger_OF2_2012 is given an encrypted file.
        Global.PES2013Lib.Load_Option_File._encrypt(plain, plain.Length)

        Dim dir As String = TempFolder()
        Try
            Dim path As String = IO.Path.Combine(dir, "EDIT.bin")
            IO.File.WriteAllBytes(path, plain)
            ' Start runs after the file is written and before the import, so the cfg files and the
            ' log exist when the import reads them.
            Dim form = Start(dir)

            ' Charger_OF2_2012 is Shared, so it is invoked with no target object.
            Program.GetType("PROEVOEditeur2013.PES2012_OF2").GetMethod("Charger_OF2_2012").Invoke(Nothing, {path})

            Dim players As DataTable = Table(form, "Table_Players_2012_OF2")
            ' The players table gets one row per player slot of the file, not only for the edited
            ' one.
            Assert.Equal(Int("NB_Max_Players_OF_2012"), players.Rows.Count)
            Assert.Equal("Ribery", players.Rows(3)("Nom").ToString())
            ' H24 of the file lands in the Reflexe column, while slot 4, left zero, reads False.
            Assert.True(CBool(players.Rows(3)("Reflexe")))
            Assert.False(CBool(players.Rows(4)("Reflexe")))
            ' The roster links the player to team row 2 and gives him his number.
            Assert.Equal(2, CInt(players.Rows(3)("SelNat")))
            ' SelNat 2 is the team row whose ID 113 matches the roster, and NumeroSelNat holds the
            ' number 7 as text.
            Assert.Equal("7", players.Rows(3)("NumeroSelNat").ToString())
            Dim teams As DataRow = Table(form, "Table_Teams_2012_OF2").Rows(2)
            Assert.Equal(113, CInt(teams("ID")))
            Assert.Equal(0, CInt(teams("Order_Base")))
            Assert.Equal("Marseille", teams("TeamName1").ToString())
            Assert.Equal("Marsilia", teams("TeamName_Arabic").ToString())
            Assert.Equal("Velodrome", teams("Team_Stadium_Name").ToString())
            Assert.Equal(12, CInt(teams("Chants")))
            ' Roster slot 5 and formation slot 7 are linked to team row 2 by ID 113, not by their
            ' slot numbers.
            Assert.Equal(113, CInt(teams("ID_Rosters")))
            Assert.Equal(113, CInt(teams("ID_Formation")))
            Assert.Equal("Marsilia", Table(form, "Table_Formations_2012_OF2").Rows(7)("TeamName_Arabic").ToString())
        Finally
            ' Deleting dir removes the option file, both cfg files and the log.
            IO.Directory.Delete(dir, True)
        End Try
    End Sub

    <Fact>
    Public Sub Charger_OF2_2012_ASecondFile_LinksThePlayerFromItsOwnRoster()
        Dim dir As String = TempFolder()
        Try
            Dim form = Start(dir)
            ' Two files with player 1048577 in team 113, whose roster sits in slot 5 of the first and
            ' slot 6 of the second; his number is the slot.
            For Each slot As Integer In {5, 6}
                Dim plain(Int("OF_Lenght_2012") - 1) As Byte
                Buffer.BlockCopy(BitConverter.GetBytes(1048577), 0, plain, Int("Offset_OF_Players_2012") + 3 * Int("Data_Players_Lenght_2012"), 4)
                Buffer.BlockCopy(BitConverter.GetBytes(CUShort(113)), 0, plain, Int("Offset_OF_TeamsNames_2012") + 2 * Int("Data_TeamNames_Lenght_2012") + 1456, 2)
                Dim roster As Integer = Int("Offset_OF_Rosters_Numbers_2012") + slot * Int("Data_Rosters_Numbers_Lenght_2012")
                Buffer.BlockCopy(BitConverter.GetBytes(CUShort(113)), 0, plain, roster, 2)
                Buffer.BlockCopy(BitConverter.GetBytes(1048577), 0, plain, roster + 4, 4)
                ' The number written equals the slot, so the result shows which file's roster the
                ' link came from.
                plain(roster + 4 + 128) = CByte(slot)
                Global.PES2013Lib.Load_Option_File._encrypt(plain, plain.Length)
                Dim path As String = IO.Path.Combine(dir, slot & ".bin")
                IO.File.WriteAllBytes(path, plain)
                Program.GetType("PROEVOEditeur2013.PES2012_OF2").GetMethod("Charger_OF2_2012").Invoke(Nothing, {path})
            Next

            Dim player As DataRow = Table(form, "Table_Players_2012_OF2").Rows(3)
            Assert.Equal(2, CInt(player("SelNat")))
            ' Worked: the first load gives number 5, the second replaces it with 6, and SelNat
            ' stays 2.
            Assert.Equal("6", player("NumeroSelNat").ToString())
        Finally
            IO.Directory.Delete(dir, True)
        End Try
    End Sub

    ''' <summary>
    ''' After a DLC 4 file has been read, a base-game file must switch the team ID table back to
    ''' teams.cfg.
    ''' </summary>
    <Fact>
    Public Sub Charger_OF2_2012_ABaseFileAfterADlc4File_ReadsTheBaseTeamList()
        Dim dir As String = TempFolder()
        Try
            Dim form = Start(dir)
            Dim dlc As String = IO.Path.Combine(dir, "teams_dlc4.cfg")
            IO.File.WriteAllLines(dlc, {"Index;ID;Name;Real_Name", "0;114;PSG;Paris Saint-Germain"})
            SetModuleValue("Parametres_2012", "Path_ID_Teams_DLC_4_2012_cfg", dlc)
            ' The DLC version is at 788: 400 for DLC 4, then 0 for the base game.
            For Each version As UShort In {400US, 0US}
                Dim plain(Int("OF_Lenght_2012") - 1) As Byte
                ' Version 400 makes the import read teams_dlc4.cfg and its ID 114; version 0 makes
                ' it read teams.cfg and its ID 113.
                Buffer.BlockCopy(BitConverter.GetBytes(version), 0, plain, 788, 2)
                Global.PES2013Lib.Load_Option_File._encrypt(plain, plain.Length)
                Dim path As String = IO.Path.Combine(dir, version & ".bin")
                IO.File.WriteAllBytes(path, plain)
                Program.GetType("PROEVOEditeur2013.PES2012_OF2").GetMethod("Charger_OF2_2012").Invoke(Nothing, {path})
                Assert.Equal(If(version = 400, 114, 113), CInt(Table(form, "Table_ID_Teams_2012_OF2").Rows(0)("ID")))
            Next
        Finally
            IO.Directory.Delete(dir, True)
        End Try
    End Sub

End Class

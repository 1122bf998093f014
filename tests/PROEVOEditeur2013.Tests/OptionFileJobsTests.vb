Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit
Imports PES2013Lib

' The main window's option-file jobs on an option file the test builds: open, a refused file,
' save and reopen, version change, and compress/decompress and encrypt/decrypt through the Tools
' menu. Needs the test project to reference PROEVOEditeur2013; modules and controls are Friend,
' hence the reflection.
Public Class OptionFileJobsTests
    Inherits KeepsProgramState

    ''' <summary>
    ''' Reads a size, offset or count from the Parametres_2013 module as an Integer.
    ''' </summary>
    Private Shared Function P(ByVal name As String) As Integer
        Return CInt(ModuleValue("Parametres_2013", name))
    End Function

    Private Shared Function Players(ByVal main As Form) As DataTable
        Return CType(Member(main, "Table_Players_2013"), DataTable)
    End Function

    ' An option file with player 1 "Dupont" in the first player record, teams 1 "Olympique", 2, 3...
    ' in the team records and team 1 in the first roster record with Dupont in slot 0, number 9,
    ' encrypted as the game keeps it, and the callname list (which ships empty) naming him.
    Friend Shared Function Build_Option_File(ByVal folder As String) As String
        ' The buffer has the exact option file length, which Charger_OF requires. Every byte not
        ' written below stays 0.
        Dim src(P("OF_Lenght_2013") - 1) As Byte
        Dim player As New Player13 With {.playerData = New Byte(P("Data_Players_Lenght_2013") - 1) {}}
        player.PlayedID = 1
        player.PlayerName = "Dupont"
        Buffer.BlockCopy(player.playerData, 0, src, P("Offset_OF_Players_2013"), player.playerData.Length)
        ' Team records sit back to back from the team names offset, one record length apart. Team
        ' i gets ID i + 1, so team 1 is the first record.
        For i As Integer = 0 To P("NB_Max_Teams_OF_2013") - 1
            Dim team As New Team13 With {.TeamByte = New Byte(P("Data_TeamNames_Lenght_2013") - 1) {}}
            team.TeamName = If(i = 0, "Olympique", "Team " & i)
            team.IDTeam = i + 1
            Buffer.BlockCopy(team.teamData, 0, src, P("Offset_OF_TeamsNames_2013") + i * team.teamData.Length, team.teamData.Length)
        Next
        Dim roster As New Rosters_Numbers13 With {.Rosters_NumbersData = New Byte(P("Data_Rosters_Numbers_Lenght_2013") - 1) {}}
        roster.IDTeam = 1
        ' Player 1 in slot 0 (IDs from byte 4), number 9 (numbers from byte 132).
        roster.Rosters_NumbersData(4) = 1 : roster.Rosters_NumbersData(132) = 9
        Buffer.BlockCopy(roster.Rosters_NumbersData, 0, src, P("Offset_OF_Rosters_Numbers_2013"), roster.Rosters_NumbersData.Length)
        ' The buffer is encrypted in place before writing, as the loader expects the file in its
        ' encrypted form.
        Load_Option_File._encrypt(src, src.Length)
        Dim path As String = IO.Path.Combine(folder, "EDIT.bin")
        File.WriteAllBytes(path, src)

        ' The callname list is a ';' file whose path is held in the English callnames setting.
        ' English is also chosen as the country, so the list read is this one.
        File.WriteAllLines(IO.Path.Combine(folder, "callnames.cfg"), {"7;Dupont"})
        SetSetting("Path_Callnames_English_cfg", IO.Path.Combine(folder, "callnames.cfg"))
        SetSetting("Callnames_Country", "English")
        Return path
    End Function

    Private Shared Sub Open(ByVal main As Form, ByVal path As String)
        ' Charger_OF is public, so GetMethod finds it without binding flags. Invoke passes the
        ' path as its only argument.
        main.GetType().GetMethod("Charger_OF").Invoke(main, {path})
    End Sub

    ''' <summary>
    ''' One load fills the player, team and callname tables together; the callname comes from the
    ''' cfg list, not from the option file.
    ''' </summary>
    <Fact>
    Public Sub Open_ReadsThePlayersAndTeams_AndUnlocksTheOptionFileMenus()
        Using main As New PROEVOEditeur2013.Main_2013_Form
            main.Show()
            Dim path As String = Build_Option_File(TempFolder())
            Open(main, path)
            Assert.Equal("OF_MODE", Setting("EDIT_MODE"))
            Assert.Equal(path, Setting("Path_OF"))
            Assert.Equal("Dupont", Players(main).Rows(0)("Nom"))
            Assert.Equal("Olympique", CType(Member(main, "Table_Teams_2013"), DataTable).Rows(0)("TeamName1"))
            Assert.Equal("Dupont", CType(Member(main, "Table_Callnames_2013"), DataTable).Rows(0)("Callname"))
            Assert.True(CType(Member(main, "SaveToolStripMenuItem"), ToolStripMenuItem).Enabled)
            Assert.True(CType(Member(main, "ToolStripButton_Players"), ToolStripButton).Enabled)
        End Using
    End Sub

    ''' <summary>
    ''' A 100-byte file is refused with a message giving the expected length, and the edit mode
    ''' stays as it was before the load.
    ''' </summary>
    <Fact>
    Public Sub Open_RefusesAFileOfAnotherLength_WithItsMessage()
        Using main As New PROEVOEditeur2013.Main_2013_Form
            main.Show()
            SetSetting("EDIT_MODE", "DB_MODE")
            Dim path As String = IO.Path.Combine(TempFolder(), "short.bin")
            File.WriteAllBytes(path, New Byte(99) {})
            Dim texts As New List(Of String)
            Using Answering(DialogResult.OK, texts)
                Open(main, path)
            End Using
            ' texts collects the text of each dialog shown during the load; one of them must name
            ' the required length.
            Assert.Contains(texts, Function(s) s IsNot Nothing AndAlso s.Contains("The file should have : " & P("OF_Lenght_2013") & " octets."))
            Assert.Equal("DB_MODE", Setting("EDIT_MODE"))
        End Using
    End Sub

    ''' <summary>
    ''' Save writes the table edits back into the option file at full length and encrypted, and a
    ''' reopen reads them from disk.
    ''' </summary>
    <Fact>
    Public Sub Save_WritesTheEditedPlayerEncrypted_AndTheFileReopensWithIt()
        Using main As New PROEVOEditeur2013.Main_2013_Form
            main.Show()
            Dim path As String = Build_Option_File(TempFolder())
            Open(main, path)
            Players(main).Rows(0)("Nom") = "Durand"
            Using Answering(DialogResult.OK, New List(Of String))
                CType(Member(main, "SaveToolStripMenuItem"), ToolStripMenuItem).PerformClick()
            End Using
            Dim saved As Byte() = File.ReadAllBytes(path)
            Assert.Equal(P("OF_Lenght_2013"), saved.Length)
            ' The name is changed in memory after the save, so reading Durand again proves the
            ' reopen read the file.
            Players(main).Rows(0)("Nom") = "Other"
            Open(main, path)
            Assert.Equal("Durand", Players(main).Rows(0)("Nom"))
            Assert.Equal("Olympique", CType(Member(main, "Table_Teams_2013"), DataTable).Rows(0)("TeamName1"))
        End Using
    End Sub

    <Fact>
    Public Sub VersionMenus_StampTheVersionIntoTheLoadedFile()
        Using main As New PROEVOEditeur2013.Main_2013_Form
            main.Show()
            Open(main, Build_Option_File(TempFolder()))
            CType(Member(main, "ToolStripMenuItem11"), ToolStripMenuItem).PerformClick()
            CType(Member(main, "ToolStripComboBox_Choose_Game_Version"), ToolStripComboBox).SelectedItem = "1.01"
            ' src is the loaded option file held by ModuleBase, so the version stamp is checked in
            ' memory, not on disk.
            Dim src As Byte() = CType(ModuleValue("ModuleBase", "src"), Byte())
            ' Choosing 1.01 puts 101 in byte 800, while the 16-bit word at 788 reads 100 and the
            ' DLC button shows 1.00.
            Assert.Equal(100, BitConverter.ToUInt16(src, 788))
            Assert.Equal(101, src(800))
            Assert.Equal("1.00", CType(Member(main, "ToolStripSplitButton_DLC_Version"), ToolStripItem).Text)
            Assert.Equal("1.01", Setting("Version_Game_OF"))
        End Using
    End Sub

    <Fact>
    Public Sub CompressThenDecompress_AndEncryptThenDecrypt_GiveTheFileBack()
        Dim dir As String = TempFolder()
        Dim original As String = IO.Path.Combine(dir, "data.bin")
        ' The 5000 bytes repeat 0 to 6 and so compress well, which is why the zlib file must come
        ' out smaller.
        Dim data As Byte() = Enumerable.Range(0, 5000).Select(Function(i) CByte(i Mod 7)).ToArray()
        File.WriteAllBytes(original, data)
        Using main As New PROEVOEditeur2013.Main_2013_Form
            main.Show()
            ' The paths answer the file dialogs in turn. Compress goes from data.bin to data.zlib
            ' and decompress from data.zlib to back.bin, while encrypt and decrypt rewrite
            ' data.bin itself, as the checks show.
            Using Answering(DialogResult.OK, New List(Of String), original, IO.Path.Combine(dir, "data.zlib"), IO.Path.Combine(dir, "data.zlib"), IO.Path.Combine(dir, "back.bin"), original)
                CType(Member(main, "CompressFileToolStripMenuItem"), ToolStripMenuItem).PerformClick()
                CType(Member(main, "DecompressFileToolStripMenuItem"), ToolStripMenuItem).PerformClick()
                CType(Member(main, "EncryptFileToolStripMenuItem"), ToolStripMenuItem).PerformClick()
                ' Encryption changed data.bin, so the decrypt that follows has something to undo.
                Assert.NotEqual(data, File.ReadAllBytes(original))
                CType(Member(main, "DecryptFileToolStripMenuItem"), ToolStripMenuItem).PerformClick()
            End Using
        End Using
        Assert.True(File.ReadAllBytes(IO.Path.Combine(dir, "data.zlib")).Length < data.Length)
        Assert.Equal(data, File.ReadAllBytes(IO.Path.Combine(dir, "back.bin")))
        Assert.Equal(data, File.ReadAllBytes(original))
    End Sub

    <Fact>
    Public Sub TeamsOfTheIdList_TakeTheirPlaceInTheBaseOrder_SoTheTransfersEditorListsThem()
        Dim folder As String = TempFolder()
        Dim list As String = IO.Path.Combine(folder, "PES2013_Teams.cfg")
        ' The list is a header line, then one line per database team: index i, ID i + 1 and the
        ' name "Team i".
        File.WriteAllLines(list, {"# Index;ID;Teams Names;Real Names"}.Concat(Enumerable.Range(0, P("NB_Teams_DB_2013")).Select(Function(i) i & ";" & (i + 1) & ";Team " & i & ";")))
        SetSetting("Path_ID_Teams_cfg", list)
        Using main As New PROEVOEditeur2013.Main_2013_Form, t = Answering(DialogResult.OK, Nothing)
            main.Show()
            Open(main, Build_Option_File(folder))
            ' The first two teams take base order 0 and 1 from the ID list, and the transfers
            ' editor then lists the first team under its option file name.
            Assert.Equal({0, 1}, CType(Member(main, "Table_Teams_2013"), DataTable).Rows.Cast(Of DataRow)().Take(2).Select(Function(r) CInt(r("Order_Base"))).ToArray())
            CType(Member(main, "ToolStripButtonTransfert"), ToolStripButton).PerformClick()
            Dim transfers = Assert.Single(main.MdiChildren.OfType(Of PROEVOEditeur2013.Transfers_2013_Form)())
            Assert.Equal("Olympique", CType(Member(transfers, "ComboLST1"), ComboBox).Items(0))
        End Using
    End Sub

    ''' <summary>
    ''' The abbreviation is cut to its three bytes, so ID3, set before it, keeps its value.
    ''' </summary>
    <Fact>
    Public Sub Team13_ALongAbbreviationIsCutToItsThreeBytes_AndID3Stays()
        Dim team As New Team13 With {.TeamByte = New Byte(P("Data_TeamNames_Lenght_2013") - 1) {}}
        team.ID3 = 7
        team.TeamAbrev = "MARSE"
        Assert.Equal("MAR", team.TeamAbrev)
        Assert.Equal(7, team.ID3)
    End Sub

    ''' <summary>
    ''' The English name is cut inside its own window, so the French name written before it is left
    ''' intact.
    ''' </summary>
    <Fact>
    Public Sub Team13_ALongNameIsCutToWholeLettersOfItsWindow_AndTheNextLanguageStays()
        Dim team As New Team13 With {.TeamByte = New Byte(P("Data_TeamNames_Lenght_2013") - 1) {}}
        team.TeamName_French = "Olympique"
        ' 40 Cyrillic letters take 80 bytes; 14 whole letters fit in the 29-byte window.
        team.TeamName = New String(ChrW(&H41B), 40)
        Assert.Equal("Olympique", team.TeamName_French)
        Assert.Equal(New String(ChrW(&H41B), 14), team.TeamName)
    End Sub

End Class

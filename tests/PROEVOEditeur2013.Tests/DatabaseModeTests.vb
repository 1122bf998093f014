Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit
Imports PES2013Lib

' Database mode (the game's img\dt0x.img archives) and Kitserver mode (the same database files
' loose in a Kitserver folder) on files the test builds in the layout the loaders read, packed by
' PESLib's Compress: they load, an edit made in the tables is saved, and it is there when the files
' are loaded again. Each job starts from its menu item, with the folder of the profile. Needs the
' test project to reference PROEVOEditeur2013; modules and tables are Friend, hence the
' reflection. The boxes the loaders and saves show are closed by a timer.
Public Class DatabaseModeTests
    Inherits KeepsProgramState

    Private Shared Function P(ByVal name As String) As Integer
        Return CInt(ModuleValue("Parametres_2013", name))
    End Function

    ' The tables are WithEvents fields, so properties.
    Private Shared Function Table(ByVal main As Form, ByVal name As String) As DataTable
        Return CType(Member(main, name), DataTable)
    End Function

    ' The user's click on a menu item, reached through menus that are not greyed out.
    Private Shared Sub Click(ByVal main As Form, ByVal item As String)
        Dim menu As ToolStripItem = CType(Member(main, item), ToolStripItem)
        Dim way As ToolStripItem = menu
        Do Until way Is Nothing
            Assert.True(way.Enabled, way.Text & " is greyed out")
            way = way.OwnerItem
        Loop
        menu.PerformClick()
    End Sub

    ' A database file: the block count at 0, then from 8 one 12-byte entry per block (offset,
    ' length, text offset), then the blocks.
    Private Shared Function Container(ParamArray blocks()() As Byte) As Byte()
        Dim data As New List(Of Byte)(New Byte(8 + blocks.Length * 12 - 1) {})
        data(0) = CByte(blocks.Length)
        For i As Integer = 0 To blocks.Length - 1
            Put(data, 8 + i * 12, data.Count, blocks(i).Length)
            data.AddRange(blocks(i))
        Next
        Return data.ToArray()
    End Function

    Private Shared Sub Put(ByVal data As List(Of Byte), ByVal at As Integer, ByVal offset As Integer, ByVal lenght As Integer)
        Dim entry As Byte() = BitConverter.GetBytes(CLng(offset) Or (CLng(lenght) << 32))
        For k As Integer = 0 To 7
            data(at + k) = entry(k)
        Next
    End Sub

    ' count records of the given length: the ID i + 1 at 0, then what fill(record, i) writes.
    Private Shared Function Records(ByVal lenght As Integer, ByVal count As Integer, Optional ByVal fill As Action(Of Byte(), Integer) = Nothing) As Byte()
        Dim block(lenght * count - 1) As Byte
        For i As Integer = 0 To count - 1
            Dim record(lenght - 1) As Byte
            record(0) = CByte(i + 1)
            If fill IsNot Nothing Then fill(record, i)
            Buffer.BlockCopy(record, 0, block, lenght * i, lenght)
        Next
        Return block
    End Function

    ''' <summary>The database files the loaders read, by slot, unpacked; two players and two teams.</summary>
    Private Shared Function Database() As Dictionary(Of Integer, Byte())
        Dim Files As New Dictionary(Of Integer, Byte())
        Files(P("Players_DB_2013")) = Container(Records(P("Data_Players_Lenght_2013"), 2, Sub(r, i)
                                                                                             Dim pl As New Player13 With {.playerData = r}
                                                                                             pl.PlayedID = CUInt(i + 1)
                                                                                             pl.PlayerName = {"Zidane", "Henry"}(i)
                                                                                         End Sub))
        Files(P("Teams_Names_DB_2013")) = Container(Records(P("Data_TeamNames_Lenght_2013"), 2, Sub(r, i)
                                                                                                   Dim team As New Team13 With {.TeamByte = r}
                                                                                                   team.TeamName = {"Marseille", "Lyon"}(i)
                                                                                                   team.IDTeam = i + 1
                                                                                               End Sub))
        Files(P("Formations_DB_2013")) = Container(Records(P("Data_DB_Formations_Lenght_2013"), 2))
        Files(P("Rosters_DB_2013")) = Container(Records(P("Data_Rosters_Numbers_Lenght_2013"), 2, Sub(r, i) r(4) = CByte(i + 1)))
        Files(P("Kits_DB_2013")) = Container(Records(P("Data_Kits_Lenght_2013"), 2))
        Files(P("CL_Kits_DB_2013")) = Container(Records(P("Data_Kits_Lenght_2013"), 1))
        ' The teams file: the managers, then the banners (slot 3).
        Files(P("Teams_DB_2013")) = Container(Records(P("Data_Teams_Manager_Lenght_2013"), 2), Records(P("Data_Teams_Banners_Lenght_2013"), 2, Sub(r, i) r(2) = 3))
        Files(P("Boots_DB_2013")) = Container(Records(P("Data_Boots_Lenght_2013"), 1, Sub(r, i)
                                                                                         Dim boots As New Boots13 With {.BootsData = r}
                                                                                         boots.BootsName = "Predator"
                                                                                     End Sub))
        Files(P("Balls_DB_2013")) = Container(Records(P("Data_Balls_Lenght_2013"), 1))
        Files(P("Nationalities_DB_2013")) = Container(Records(P("Data_Nationalities_Lenght_2013"), 2, Sub(r, i)
                                                                                                          Text.Encoding.UTF8.GetBytes({"France", "Italy"}(i), 0, {"France", "Italy"}(i).Length, r, 0)
                                                                                                          r(1444) = CByte(i + 1)
                                                                                                      End Sub))
        Files(P("Nationalities_Groups_DB_2013")) = Container(New Byte() {1, 0, 2, 0})
        Files(P("Leagues_DB_2013")) = Container(New Byte() {1, 0, 2, 0})
        ' A chant record: the team at 0, its first chant slot at 4.
        Files(P("Chants_DB_2013")) = Container(Records(P("Data_Chants_DB_Lenght_2013"), 1, Sub(r, i) r(4) = 231))
        Files(P("Callnames_DB_ENG_2013")) = Container(New Byte(3) {}, New Byte() {1, 0, 0, 0}.Concat(Records(&H58, 1)).ToArray())
        ' The 128 logos file is kept unpacked: one logo, its texture at 16 + 24 and its name at 16 + 28.
        Dim logos(47) As Byte
        logos(16) = 1 : logos(24) = 24 : logos(28) = 4 : logos(32) = 28 : logos(44) = 65
        Files(P("Flags_DB_2013")) = logos
        Return Files
    End Function

    ' An archive: the entry count at 4, then from 8 one 8-byte entry (offset, size) per slot. Each
    ' packed file is followed by room bytes to grow.
    Private Shared Sub Write_Archive(ByVal path As String, ByVal count As Integer, ByVal files As Dictionary(Of Integer, Byte()), Optional ByVal room As Integer = 256)
        Dim data As New List(Of Byte)(New Byte(8 + count * 8 - 1) {})
        data(4) = CByte(count)
        For i As Integer = 0 To count - 1
            Dim file As Byte() = If(Not files.ContainsKey(i), New Byte() {}, If(i = P("Flags_DB_2013"), files(i), New PESLib.Misc.Zlib().Compress(files(i))))
            Put(data, 8 + i * 8, data.Count, file.Length)
            data.AddRange(file)
            If file.Length > 0 Then data.AddRange(New Byte(room - 1) {})
        Next
        File.WriteAllBytes(path, data.ToArray())
    End Sub

    Private Shared Function Folder() As String
        Dim path As String = TempFolder() & "/"
        Directory.CreateDirectory(path & "img")
        File.WriteAllBytes(path & "pes2013.exe", New Byte(P("Data_DB_Stadiums_Lenght_2013") * P("NB_Stadiums_DB_2013") - 1) {})
        Return path
    End Function

    ' The edits are made in the tables, as the editors make them.
    Private Shared Sub Edit(ByVal main As Form)
        Table(main, "Table_Players_2013").Rows(0)("Nom") = "Zinedine Zidane"
        Table(main, "Table_Teams_2013").Rows(1)("TeamName1") = "Olympique Lyonnais"
        Table(main, "Table_Nationalites_2013").Rows(0)("Name_English") = "Francia"
        Table(main, "Table_Boots_2013").Rows(0)("Nom") = "Copa Mundial"
        Table(main, "Table_Chants_2013").Rows(0)("Slot_0") = 240
    End Sub

    Private Shared Sub Assert_Loaded(ByVal main As Form, ByVal player As String, ByVal team As String, ByVal country As String, ByVal boots As String, ByVal chant As Integer)
        Assert.Equal({player, "Henry"}, Table(main, "Table_Players_2013").Rows.Cast(Of DataRow).Select(Function(r) r("Nom").ToString))
        Assert.Equal({"Marseille", team}, Table(main, "Table_Teams_2013").Rows.Cast(Of DataRow).Select(Function(r) r("TeamName1").ToString))
        Assert.Equal(country, Table(main, "Table_Nationalites_2013").Rows(0)("Name_English"))
        Assert.Equal(boots, Table(main, "Table_Boots_2013").Rows(0)("Nom"))
        Assert.Equal(chant, CInt(Table(main, "Table_Chants_2013").Rows(0)("Slot_0")))
        Assert.Equal(2, Table(main, "Table_Teams_Manager_2013").Rows.Count)
    End Sub

    ' A game folder whose img\ holds the database archives.
    Friend Shared Function Game_Folder(Optional ByVal room As Integer = 256) As String
        Dim path As String = Folder()
        Dim files = Database()
        Dim dt03 As New Dictionary(Of Integer, Byte()) From {{P("Chants_DB_2013"), files(P("Chants_DB_2013"))}, {P("Callnames_DB_ENG_2013"), files(P("Callnames_DB_ENG_2013"))}}
        Write_Archive(path & "img/dt04.img", P("Flags_DB_2013") + 2, files, room)
        Write_Archive(path & "img/dt03.img", P("Chants_DB_2013") + 2, dt03, room)
        For Each name As String In {"dt05_f", "dt06", "dt07", "dt0b", "dt0c"}
            Write_Archive(path & "img/" & name & ".img", 1, New Dictionary(Of Integer, Byte()))
        Next
        Return path
    End Function

    <Fact>
    Public Sub GameFolder_LoadsSavesAndLoadsAgainWithTheEdits()
        Dim path As String = Game_Folder()
        SetSetting("Path_PES", path)
        Dim texts As New List(Of String)
        Using main As New PROEVOEditeur2013.Main_2013_Form, t = Answering(DialogResult.OK, texts)
            main.Show()
            Click(main, "OpenWithPresetFolderToolStripMenuItem1")
            Assert_Loaded(main, "Zidane", "Lyon", "France", "Predator", 231)
            Assert.Equal(3, CInt(Table(main, "Table_Teams_2013").Rows(0)("SlotFlag")))
            Click(main, "ShowTableOFOverviewToolStripMenuItem")
            Assert.Single(Application.OpenForms.OfType(Of PROEVOEditeur2013.Table_Overview)()).Close()
            Edit(main)
            Click(main, "SaveDatabaseToolStripMenuItem")
            Click(main, "OpenWithPresetFolderToolStripMenuItem1")
            Assert_Loaded(main, "Zinedine Zidane", "Olympique Lyonnais", "Francia", "Copa Mundial", 240)
        End Using
        Assert.Contains("Database Saved !", texts)
        Directory.Delete(path, True)
    End Sub

    <Fact>
    Public Sub GameFolder_LeaguesEditorOpensOnTheDatabaseLeagues()
        SetSetting("Path_PES", Game_Folder())
        Using main As New PROEVOEditeur2013.Main_2013_Form, t = Answering(DialogResult.OK, Nothing)
            main.Show()
            Click(main, "OpenWithPresetFolderToolStripMenuItem1")
            Click(main, "ToolStripButton_Leagues")
            Dim leagues = Assert.Single(main.MdiChildren.OfType(Of PROEVOEditeur2013.Leagues_2013_Form)())
            Assert.Equal(0, CType(Member(leagues, "ComboBox_Leagues_DB"), ComboBox).SelectedIndex)
            Assert.True(CType(Member(leagues, "ToolStripTextRecherche"), ToolStripTextBox).Width > 0)
        End Using
        Directory.Delete(CStr(Setting("Path_PES")), True)
    End Sub

    ' The league lists Marseille (1) then Lyon (2): a drag of Marseille onto Lyon swaps them, and
    ' the removal of Marseille, now second, leaves Lyon alone in the league.
    <Fact>
    Public Sub GameFolder_LeagueTeamsSwappedThenOneRemoved_KeepsTheOtherTeam()
        SetSetting("Path_PES", Game_Folder())
        Using main As New PROEVOEditeur2013.Main_2013_Form, t = Answering(DialogResult.OK, Nothing)
            main.Show()
            Click(main, "OpenWithPresetFolderToolStripMenuItem1")
            Click(main, "ToolStripButton_Leagues")
            Dim leagues = Assert.Single(main.MdiChildren.OfType(Of PROEVOEditeur2013.Leagues_2013_Form)())
            Dim teams = CType(Member(leagues, "ListView2"), ListView)
            ' With no team selected the two menus change nothing.
            teams.SelectedIndices.Clear()
            CType(Member(leagues, "RemoveSelectedTeamToolStripMenuItem"), ToolStripMenuItem).PerformClick()
            CType(Member(leagues, "DeleteSelectedTeamToolStripMenuItem"), ToolStripMenuItem).PerformClick()
            teams.Items(1).Selected = True
            teams.Focus()
            Application.DoEvents()
            leagues.GetType().GetMethod("Listview2_DragDrop", Flags).Invoke(leagues, {teams, New DragEventArgs(New DataObject(teams.Items(0)), 1, 0, 0, DragDropEffects.Move, DragDropEffects.Move)})
            CType(Member(leagues, "RemoveSelectedTeamToolStripMenuItem"), ToolStripMenuItem).PerformClick()
            Assert.Equal({2, 0}, CType(ModuleValue("ModuleBase", "Block_Leagues_DB"), Byte()())(0))
        End Using
        Directory.Delete(CStr(Setting("Path_PES")), True)
    End Sub

    ' The files that a DLC version takes from the DLC folder (dt0f.img) in place of the base ones.
    Private Shared ReadOnly DLC_Files As String() = {"Players_DB_2013", "Teams_Names_DB_2013", "Formations_DB_2013", "Rosters_DB_2013", "Kits_DB_2013", "CL_Kits_DB_2013", "Teams_DB_2013", "Boots_DB_2013", "Balls_DB_2013", "Leagues_DB_2013", "Chants_DB_2013", "Flags_DB_2013"}

    ' Kitserver Mode > Base Game ... (menus ...1) on the base files, DLC 1.00 and after ... (menus
    ' ...2) for a DLC version, which reads and writes the DLC folder's copies: the base files stay as
    ' they were, so the reload shows the edits only from there. Then Open Option File + Kitserver
    ' Files twice, Save Files, and the next load shows what was saved.
    <Theory>
    <InlineData("1", "0.00")>
    <InlineData("2", "1.00")>
    Public Sub KitserverFolder_LoadsSavesAndLoadsAgainWithTheEdits(ByVal menu As String, ByVal dlc As String)
        Dim path As String = Folder()
        For Each sub_folder As String In {"img/dt04.img", "img/dt03.img", "img/dt0c.img", "img/dt0f.img"}
            Directory.CreateDirectory(path & sub_folder)
        Next
        Dim files = Database()
        ' Where a file of the set of a version is.
        Dim place = Function(slot As String, version As String) If(version <> "0.00" AndAlso DLC_Files.Contains(slot), "img/dt0f.img/unnamed_" & P("Extra_DLC_" & slot), If(slot = "Chants_DB_2013" Or slot = "Callnames_DB_ENG_2013", "img/dt03.img/unnamed_", "img/dt04.img/unnamed_") & P(slot)) & ".bin"
        For Each slot As String In DLC_Files.Concat({"Nationalities_DB_2013", "Nationalities_Groups_DB_2013", "Callnames_DB_ENG_2013"})
            Dim data As Byte() = If(slot = "Flags_DB_2013", files(P(slot)), New PESLib.Misc.Zlib().Compress(files(P(slot))))
            IO.File.WriteAllBytes(path & place(slot, "0.00"), data)
            IO.File.WriteAllBytes(path & place(slot, dlc), data)
        Next
        File.Move(path & "pes2013.exe", path & "img/pes2013.exe")
        SetSetting("Path_Kitserver_Img", path & "img/")
        SetSetting("Version_DLC_OF", dlc)
        Dim texts As New List(Of String)
        Using main As New PROEVOEditeur2013.Main_2013_Form, t = Answering(DialogResult.OK, texts)
            main.Show()
            Click(main, "OpenWithPresetKitserverFolderToolStripMenuItem" & menu)
            Assert_Loaded(main, "Zidane", "Lyon", "France", "Predator", 231)
            Edit(main)
            Click(main, "SaveFilesToolStripMenuItem" & menu)
            ' What was not edited is written back as it was read.
            For Each slot As String In {"CL_Kits_DB_2013", "Teams_DB_2013", "Formations_DB_2013", "Kits_DB_2013", "Rosters_DB_2013", "Leagues_DB_2013", "Nationalities_Groups_DB_2013"}
                Assert.Equal(files(P(slot)), New PESLib.Misc.Zlib().DeCompress(File.ReadAllBytes(path & place(slot, dlc))))
            Next
            Click(main, "OpenWithPresetKitserverFolderToolStripMenuItem" & menu)
            Assert_Loaded(main, "Zinedine Zidane", "Olympique Lyonnais", "Francia", "Copa Mundial", 240)

            SetSetting("Path_OF", OptionFileJobsTests.Build_Option_File(TempFolder()))
            Click(main, "OptionFileKitserverFilesToolStripMenuItem")
            Click(main, "OptionFileKitserverFilesToolStripMenuItem")
            Table(main, "Table_Players_2013").Rows(0)("Nom") = "Durand"
            Table(main, "Table_Boots_2013").Rows(0)("Nom") = "Tiempo"
            Click(main, "SaveFilesToolStripMenuItem")
            Click(main, "OptionFileKitserverFilesToolStripMenuItem")
            Assert.Equal({"Durand", "Tiempo"}, {Table(main, "Table_Players_2013").Rows(0)("Nom"), Table(main, "Table_Boots_2013").Rows(0)("Nom")})
        End Using
        Assert.Contains("Kitserver Files Save !", texts)
        Directory.Delete(path, True)
    End Sub

    <Fact>
    Public Sub GameFolder_WithoutDt04_SaysSoAndLoadsNothing()
        Dim path As String = Folder()
        Write_Archive(path & "img/dt03.img", 1, New Dictionary(Of Integer, Byte()))
        Dim texts As New List(Of String)
        Using main As New PROEVOEditeur2013.Main_2013_Form, t = Answering(DialogResult.OK, texts)
            main.Show()
            Table(main, "Table_Players_2013").Clear()
            SetSetting("Path_PES", path)
            Click(main, "OpenWithPresetFolderToolStripMenuItem1")
            Assert.Equal(0, Table(main, "Table_Players_2013").Rows.Count)
        End Using
        Assert.Contains("dt04.img is not found or doesn't exist", texts)
        Directory.Delete(path, True)
    End Sub

    ' The four Select-folder items show their folder dialog under Mono too, where Program Files
    ' has no path; Cancel leaves the program as it was.
    <Theory>
    <InlineData("OpenSelectFolderToolStripMenuItem")>
    <InlineData("OpenSelectFolderToolStripMenuItem1")>
    <InlineData("OpenSelectKitserverFolderToolStripMenuItem1")>
    <InlineData("OpenSelectKitserverFolderToolStripMenuItem2")>
    Public Sub SelectFolder_ShowsItsDialogAndCancelLoadsNothing(ByVal item As String)
        Using main As New PROEVOEditeur2013.Main_2013_Form, t = Answering(DialogResult.Cancel, Nothing)
            main.Show()
            Dim status As ToolStripItem = CType(Member(main, "ToolStripStatusLabel_Infos"), ToolStripItem)
            Dim before As String = status.Text
            Click(main, item)
            Assert.Equal(before, status.Text)
        End Using
    End Sub

    ' Files packed with no room between them: each fits its place exactly, so the save takes them.
    <Fact>
    Public Sub GameFolder_PackedTight_IsSavedWithTheEdit()
        Dim path As String = Game_Folder(0)
        SetSetting("Path_PES", path)
        Dim texts As New List(Of String)
        Using main As New PROEVOEditeur2013.Main_2013_Form, t = Answering(DialogResult.OK, texts)
            main.Show()
            Click(main, "OpenWithPresetFolderToolStripMenuItem1")
            Table(main, "Table_Chants_2013").Rows(0)("Slot_0") = 240
            Click(main, "SaveDatabaseToolStripMenuItem")
            Click(main, "OpenWithPresetFolderToolStripMenuItem1")
            Assert_Loaded(main, "Zidane", "Lyon", "France", "Predator", 240)
        End Using
        Assert.DoesNotContain("File too long !", texts)
        Directory.Delete(path, True)
    End Sub

    ' A players file that holds no block makes the load fail: the wait form is closed and the
    ' archives are let go, so another program can open them.
    <Fact>
    Public Sub GameFolder_WithAPlayersFileOfNoBlock_FailsAndReleasesTheArchives()
        Dim path As String = Game_Folder()
        Dim files = Database()
        files(P("Players_DB_2013")) = New Byte(7) {}
        Write_Archive(path & "img/dt04.img", P("Flags_DB_2013") + 2, files)
        SetSetting("Path_PES", path)
        Using main As New PROEVOEditeur2013.Main_2013_Form, t = Answering(DialogResult.OK, Nothing)
            main.Show()
            Assert.ThrowsAny(Of Exception)(Sub() Click(main, "OpenWithPresetFolderToolStripMenuItem1"))
            Assert.Empty(Application.OpenForms.OfType(Of PROEVOEditeur2013.WaitForm1)())
        End Using
        For Each name As String In {"dt03", "dt04", "dt07", "dt0b", "dt0c"}
            File.Open(path & "img/" & name & ".img", FileMode.Open, FileAccess.ReadWrite, FileShare.None).Close()
        Next
        Directory.Delete(path, True)
    End Sub

End Class

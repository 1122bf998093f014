Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Windows.Forms
Imports Xunit
Imports PES2013Lib

' The shared modules (INI files, colours, names) and the jobs of the Countries, Boots, Checksum
' and Leagues editors. Needs the test project to reference PROEVOEditeur2013; the program's
' modules and controls are Friend, hence the reflection.
Public Class ModulesTests
    Inherits KeepsProgramState

    ''' <summary>
    ''' EcrireINI takes the file first, then section, key and value, while LireINI takes section and
    ''' key first and the file last. A key the file lacks reads back as the text "Error".
    ''' </summary>
    <Fact>
    Public Sub Ini_EcrireINI_IsReadBackByLireINI_AMissingKeyReadsError()
        ' GetTempFileName creates an empty file, so the INI write starts from a file with no
        ' sections.
        Dim file As String = Path.GetTempFileName()
        Try
            Assert.True(CBool(CallModule("ModuleBase", "EcrireINI", file, "Profil", "Path_OF", "C:\Save\EDIT.bin")))
            Assert.Equal("C:\Save\EDIT.bin", CStr(CallModule("ModuleBase", "LireINI", "Profil", "Path_OF", file)))
            Assert.Equal("Error", CStr(CallModule("ModuleBase", "LireINI", "Profil", "Missing", file)))
        Finally
            ' This runs in Finally, so the temp file is removed even when an assertion fails.
            IO.File.Delete(file)
        End Try
    End Sub

    ''' <summary>
    ''' Both export menus write into the folder named by the Output_Directory setting, under the
    ''' fixed names PES2013_Countries.csv and PES2013_Countries.txt.
    ''' </summary>
    <Fact>
    Public Sub Countries_ExportMenus_WriteTheCountriesAsTxtAndCsv()
        Dim dir As String = TempFolder()
        Using main = StartMain(), form As New PROEVOEditeur2013.Countries_2013_Form
            SetSetting("Output_Directory", dir)
            Dim table As DataTable = CType(Member(main, "Table_Nationalites_2013"), DataTable)
            ' The countries table is emptied first, so each export holds exactly the one row added
            ' below.
            table.Rows.Clear()
            Dim row As DataRow = table.NewRow()
            row("ID") = 7 : row("Name_English") = "France" : row("Name_French") = "La France"
            table.Rows.Add(row)
            ' Both clicks run inside one Answering scope, so any dialog either export raises gets
            ' these answers instead of waiting for a user.
            Using Answering(DialogResult.No, Nothing, "")
                Member(form, "CountriesAstxtFileToolStripMenuItem").PerformClick()
                Member(form, "CountriesAscsvFileToolStripMenuItem").PerformClick()
            End Using
        End Using
        Dim csv As String() = IO.File.ReadAllLines(Path.Combine(dir, "PES2013_Countries.csv"))
        ' The csv is ';'-separated with a header line. A country with no German name leaves that
        ' column empty, hence the ";;" after La France.
        Assert.StartsWith("ID;English;French;German;", csv(0))
        Assert.StartsWith("7;France;La France;;", csv(1))
        Dim txt As String() = IO.File.ReadAllLines(Path.Combine(dir, "PES2013_Countries.txt"))
        Assert.Equal("# Countries List", txt(0))
        ' The txt export opens with a "# Countries List" line and then carries the same ';' lines
        ' as the csv.
        Assert.Contains(csv(1), txt)
    End Sub

    ''' <summary>
    ''' In KITSERVER_MODE, Accept pushes the edited name into the Nom column of the boots table and
    ''' into the toolbar list.
    ''' </summary>
    <Fact>
    Public Sub Boots_AcceptAfterRename_WritesTheNameIntoTheTableAndList()
        Using main = StartMain()
            SetSetting("EDIT_MODE", "KITSERVER_MODE")
            Dim table As DataTable = CType(Member(main, "Table_Boots_2013"), DataTable)
            table.Rows.Clear()
            Dim row As DataRow = table.NewRow()
            row("Index") = 0 : row("ID") = 1 : row("Nom") = "Boot A" : row("Brand") = "Nike"
            ' Every stat column gets a value, so no field of the row is left null.
            For Each stat As String In {"Shot_Power", "Shot_Accuracy", "Acceleration", "Top_Speed", "Swerve"}
                row(stat) = 1
            Next
            table.Rows.Add(row)
            Using boots As New PROEVOEditeur2013.Boots_2013_Form
                ' The form is shown first, so its Load has run before the name is edited and
                ' accepted.
                boots.Show()
                Member(boots, "TextBox_Boots_Name").Text = "Boot B"
                Member(boots, "Button_Accept_Boots").PerformClick()
                Assert.Equal("Boot B", CStr(table.Rows(0)("Nom")))
                Assert.Equal("Boot B", CStr(Member(boots, "ToolStripListBoots").Items(0)))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Checksum_ReadsTheFileVersionAndSavesTheChosenOne_AlsoTwice()
        ' The body is the bytes 0 to 252 repeating, so a wrong byte anywhere in the round trip
        ' shows in the final comparison.
        Dim plain(1023) As Byte
        For i As Integer = 0 To plain.Length - 1
            plain(i) = CByte(i Mod 253)
        Next
        ' The 16-bit little-endian word at byte 396 holds the version times 100: 100 reads back as
        ' "1.00" below, and 300 is what a save with "3.00" chosen must write.
        Buffer.BlockCopy(BitConverter.GetBytes(100US), 0, plain, 396, 2)
        Dim file As String = Path.Combine(TempFolder(), "EDIT.bin")
        ' A clone is encrypted, since _encrypt works on the array in place and plain must stay
        ' unencrypted for the comparison at the end.
        Dim data As Byte() = CType(plain.Clone(), Byte())
        Load_Option_File._encrypt(data, data.Length)
        IO.File.WriteAllBytes(file, data)
        Using form As New PROEVOEditeur2013.Checksum_2013
            form.Show()
            ' The open dialog is answered with the path of the file just written.
            Using Answering(DialogResult.No, Nothing, file)
                Member(form, "BtnLoad_File").PerformClick()
            End Using
            Assert.Equal("1.00", CStr(Member(form, "TextBox2").Text))
            Member(form, "ComboBox1").SelectedItem = "3.00"
            ' A second save writes the same file: the loaded data is encrypted once each time.
            Using Answering(DialogResult.No, Nothing, "")
                Member(form, "Button_Save").PerformClick()
                Member(form, "Button_Save").PerformClick()
            End Using
        End Using
        data = IO.File.ReadAllBytes(file)
        Load_Option_File._decrypt(data, data.Length)
        ' Only the version word should differ from what was loaded: choosing "3.00" gives 300 at
        ' byte 396.
        Buffer.BlockCopy(BitConverter.GetBytes(300US), 0, plain, 396, 2)
        Assert.Equal(plain, data)
    End Sub

    ''' <summary>
    ''' Export PNG writes the emblem held in Stream_League_Emblem to the path the save dialog
    ''' returns, keeping its size and pixels.
    ''' </summary>
    <Fact>
    Public Sub Leagues_ExportPng_SavesTheShownEmblem()
        Dim file As String = Path.Combine(TempFolder(), "emblem.png")
        Using form As New PROEVOEditeur2013.Leagues_2013_Form, emblem As New Bitmap(16, 8)
            ' One red pixel at (3, 2) on an otherwise empty 16 by 8 bitmap checks both the size
            ' and where each pixel lands.
            emblem.SetPixel(3, 2, Color.Red)
            Dim stream As New MemoryStream()
            emblem.Save(stream, ImageFormat.Png)
            ' Left at its end, as after the emblem was shown.
            form.Stream_League_Emblem = stream
            Dim button As ToolStripButton = CType(Member(form, "ToolStripButton_Export_PNG"), ToolStripButton)
            ' The button is enabled by hand because a disabled ToolStripButton ignores
            ' PerformClick.
            button.Enabled = True
            Using Answering(DialogResult.No, Nothing, file)
                button.PerformClick()
            End Using
        End Using
        ' A Bitmap opened from a file keeps that file locked, so it is disposed inside Using.
        Using saved As New Bitmap(file)
            Assert.Equal(New Size(16, 8), saved.Size)
            Assert.Equal(Color.Red.ToArgb(), saved.GetPixel(3, 2).ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub Leagues_OptionFile_ShowsTheBallOfTheLeague_AndSavesTheEditedBallAndName()
        ' League 0 plays with ball 5, a ball of the list the program ships in cfg.
        Dim src(CInt(ModuleValue("Parametres_2013", "OF_Lenght_2013")) - 1) As Byte
        ' LeagueData is sized to one league record, so Ball_Type and League_Name read and write
        ' inside it. The record is placed at the leagues offset of an otherwise zero option file.
        Dim league As New Leagues13_DB With {.LeagueData = New Byte(CInt(ModuleValue("Parametres_2013", "Data_Leagues_Lenght_2013")) - 1) {}}
        league.Ball_Type = 5
        Buffer.BlockCopy(league.LeagueData, 0, src, CInt(ModuleValue("Parametres_2013", "Offset_Leagues_OF_2013")), league.LeagueData.Length)
        Load_Option_File._encrypt(src, src.Length)
        Dim file As String = Path.Combine(TempFolder(), "EDIT.bin")
        IO.File.WriteAllBytes(file, src)
        ' The OK answer held by t covers every dialog for the whole Using, through both the load
        ' and the save.
        Using main As New PROEVOEditeur2013.Main_2013_Form, t = Answering(DialogResult.OK, Nothing)
            main.Show()
            main.Charger_OF(file)
            CType(Member(main, "ToolStripButton_Leagues"), ToolStripButton).PerformClick()
            Dim form = Assert.Single(main.MdiChildren.OfType(Of PROEVOEditeur2013.Leagues_2013_Form)())
            Dim balls As ComboBox = CType(Member(form, "ComboBox_Balls_Leagues"), ComboBox)
            ' The combo box index is the ball number minus one: ball 5 shows at index 4, and index
            ' 8, set next, saves as ball 9.
            Assert.Equal(4, balls.SelectedIndex)
            balls.SelectedIndex = 8
            ' Enter in the name box renames the listed league and fills Name 2.
            CType(Member(form, "TextBox_Name"), TextBox).Text = "Ligue 1"
            ' The KeyUp handler is called directly with an Enter key, passing no sender.
            form.GetType().GetMethod("TextBox_Name_KeyUp", Flags).Invoke(form, {Nothing, New KeyEventArgs(Keys.Enter)})
            Assert.Equal("Ligue 1", CType(Member(form, "ToolStripListLeagues"), ToolStripComboBox).Items(0))
            Assert.Equal("Ligue 1", CType(Member(form, "TextBox_Name_2"), TextBox).Text)
            CType(Member(form, "Button_Accept_Leagues"), Button).PerformClick()
            ' Accept writes the form's fields into the loaded league, and the main form's Save
            ' then writes the file it was loaded from, which is read back below.
            CType(Member(main, "SaveToolStripMenuItem"), ToolStripMenuItem).PerformClick()
        End Using
        src = IO.File.ReadAllBytes(file)
        Load_Option_File._decrypt(src, src.Length)
        ' The saved bytes are copied back into the same league object so its properties decode the
        ' two edited fields.
        Buffer.BlockCopy(src, CInt(ModuleValue("Parametres_2013", "Offset_Leagues_OF_2013")), league.LeagueData, 0, league.LeagueData.Length)
        Assert.Equal(9, league.Ball_Type)
        Assert.Equal("Ligue 1", league.League_Name)
    End Sub

    ''' <summary>
    ''' LireColor takes the colour as a decimal string and splits it into three 5-bit fields, red
    ''' lowest. Each field is scaled from 0..31 to 0..255.
    ''' </summary>
    <Fact>
    Public Sub LireColor_SplitsTheFiveBitFieldsRedGreenBlueAndScalesThemTo255()
        ' 32799 is &H801F: its low five bits are 31 and the next ten are 0, giving red 255. Bit 15
        ' is also set and does not reach the result.
        Assert.Equal(New Integer() {255, 0, 0}, CType(CallModule("Shared_Helpers", "LireColor", "32799"), Integer()))
        ' Green 31 and blue 16 give 255 and 132, since 16 × 255 / 31 is 131.6, which rounds to
        ' 132.
        Assert.Equal(New Integer() {0, 255, 132}, CType(CallModule("Shared_Helpers", "LireColor", CStr((31 << 5) Or (16 << 10))), Integer()))
    End Sub

    ''' <summary>
    ''' Mode 0 capitalises each word, including the part after a hyphen; 1 gives all capitals, 2 all
    ''' lower case, and -1 leaves the text as given.
    ''' </summary>
    <Theory>
    <InlineData(0, "Jean-Pierre Papin")>
    <InlineData(1, "JEAN-PIERRE PAPIN")>
    <InlineData(2, "jean-pierre papin")>
    <InlineData(-1, "jean-PIERRE papin")>
    Public Sub Capitalize_AppliesTheChosenStyle(mode As Integer, expected As String)
        Assert.Equal(expected, CStr(CallModule("Shared_Helpers", "Capitalize", "jean-PIERRE papin", mode)))
    End Sub

    ''' <summary>
    ''' Each team of an option file league shows with the abbreviation and name of the team row
    ''' whose ID it holds, whatever its place in the league.
    ''' </summary>
    <Fact>
    Public Sub Leagues_OptionFileTeams_ShowTheTeamWithTheLowestIdByItsOwnName()
        Using main = StartMain(), form As New PROEVOEditeur2013.Leagues_2013_Form
            SetSetting("Language_OF", "English")
            Dim teams As DataTable = CType(Member(main, "Table_Teams_2013"), DataTable)
            AddRow(teams, "Index", 0, "ID", 1, "TeamAbrev", "OM", "TeamName1", "Marseille")
            AddRow(teams, "Index", 1, "ID", 2, "TeamAbrev", "PSG", "TeamName1", "Paris")
            ' The league lists Paris, then Marseille, whose ID sorts first.
            Dim blocks(100)() As Byte
            ' A league block is a run of 16-bit little-endian team IDs, so these four bytes are
            ' IDs 2 and 1.
            blocks(0) = New Byte() {2, 0, 1, 0}
            ' Only league 0 gets a block; the other 100 entries of the array stay Nothing.
            SetModuleValue("ModuleBase", "Block_Leagues_OF", blocks)
            Dim leagues As ComboBox = CType(Member(form, "ComboBox_Leagues_OF"), ComboBox)
            leagues.Items.Add("Ligue 1")
            ' The block must be set before this selection, since ListView5 is read right after it.
            leagues.SelectedIndex = 0
            ' Item 1 is the league's second slot, Marseille.
            Dim item As ListViewItem = CType(Member(form, "ListView5"), ListView).Items(1)
            Assert.Equal({"1", "OM", "Marseille"}, item.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(x) x.Text))
        End Using
    End Sub

    ' A team abbreviation that no team row has finds -1, as an index that finds no team does.
    <Fact>
    Public Sub FindIdTeamByAbrev_UnknownAbbreviation_FindsMinusOne()
        Using main = StartMain()
            ' The row has Index 0 but ID 7, so the lookup is seen to return the team ID and not
            ' the row index.
            AddRow(Member(main, "Table_Teams_2013"), "Index", 0, "ID", 7, "TeamAbrev", "OM", "TeamName1", "Marseille")
            Assert.Equal({7, -1}, {CInt(CallModule("ModuleBase", "Find_ID_Team_By_Abrev", "OM")), CInt(CallModule("ModuleBase", "Find_ID_Team_By_Abrev", "XYZ"))})
        End Using
    End Sub

    ' The database league holds Marseille then Paris, the option file league Paris alone. With the
    ' option file league picked after the database one, Paris dropped from the database teams on
    ' Marseille's slot of the database league leaves that league Paris, Paris.
    <Fact>
    Public Sub Leagues_DatabaseTeamDroppedAfterAnOptionFileLeagueIsPicked_EditsTheDatabaseLeague()
        ' Dropping from the all-teams list onto the database league must edit the database league
        ' block, even though the option file league was selected last.
        Using main = StartMain(), form As New PROEVOEditeur2013.Leagues_2013_Form
            SetSetting("EDIT_MODE", "")
            SetSetting("MyLog", New PROEVOEditeur2013.cLog(False))
            form.Show()
            Dim teams As DataTable = CType(Member(main, "Table_Teams_2013"), DataTable)
            AddRow(teams, "Index", 0, "ID", 1, "TeamAbrev", "OM", "TeamName1", "Marseille")
            AddRow(teams, "Index", 1, "ID", 2, "TeamAbrev", "PSG", "TeamName1", "Paris")
            ' The database league row gives league 0 a Lenght of 4, the byte size of db(0).
            AddRow(Member(main, "Table_Leagues_DB"), "Index", 0, "Lenght", 4)
            Dim db(100)() As Byte, [of](100)() As Byte
            ' IDs 1 and 2, each as 16-bit little-endian: Marseille then Paris. The option file
            ' league holds ID 2 alone.
            db(0) = New Byte() {1, 0, 2, 0}
            [of](0) = New Byte() {2, 0}
            SetModuleValue("ModuleBase", "Block_Leagues_DB", db)
            SetModuleValue("ModuleBase", "Block_Leagues_OF", [of])
            For Each name As String In {"ComboBox_Leagues_DB", "ComboBox_Leagues_OF"}
                CType(Member(form, name), ComboBox).Items.Add("Ligue 1")
                ' The database combo box is filled and selected before the option file one, so the
                ' option file league is the one picked last.
                CType(Member(form, name), ComboBox).SelectedIndex = 0
            Next
            CType(Member(form, "TabControl_Leagues"), TabControl).SelectTab(2)
            Dim all As ListView = CType(Member(form, "ListView1"), ListView)
            all.Items.Add(New ListViewItem({"2", "PSG", "Paris"}))
            ' Slot 0 of the database league, Marseille's, is the drop target.
            CType(Member(form, "ListView2"), ListView).Items(0).Selected = True
            ' The source list takes the focus, and DoEvents lets that focus change go through
            ' before the drop handler is called directly.
            all.Focus()
            Application.DoEvents()
            form.GetType().GetMethod("Listview2_DragDrop", Flags).Invoke(form, {Nothing, New DragEventArgs(New DataObject(all.Items(0)), 1, 0, 0, DragDropEffects.Move, DragDropEffects.Move)})
            ' Paris took slot 0, so the block now lists ID 2 twice. The module holds the same
            ' outer array db, so the change shows here.
            Assert.Equal({2, 0, 2, 0}, db(0))
        End Using
    End Sub

    ' The option file league holds Marseille then Paris: a drag of Marseille onto Paris swaps them,
    ' then Lyon dropped from the teams on the first slot replaces Paris, and the grid shows Lyon,
    ' Marseille as the league does.
    <Fact>
    Public Sub Leagues_OptionFileTeamsSwappedThenReplaced_ShowInTheGridAsInTheLeague()
        Using main = StartMain(), form As New PROEVOEditeur2013.Leagues_2013_Form
            SetSetting("EDIT_MODE", "")
            SetSetting("MyLog", New PROEVOEditeur2013.cLog(False))
            form.Show()
            Dim blocks(100)() As Byte
            blocks(0) = New Byte() {1, 0, 2, 0}
            SetModuleValue("ModuleBase", "Block_Leagues_OF", blocks)
            Dim leagues As ComboBox = CType(Member(form, "ComboBox_Leagues_OF"), ComboBox)
            leagues.Items.Add("Ligue 1")
            leagues.SelectedIndex = 0
            CType(Member(form, "TabControl_Leagues"), TabControl).SelectTab(1)
            Dim league As ListView = CType(Member(form, "ListView5"), ListView), all As ListView = CType(Member(form, "ListView11"), ListView)
            all.Items.Add(New ListViewItem({"3", "OL", "Lyon"}))
            ' drop selects the target slot in the league list, focuses the source list and calls
            ' the league list's drop handler with the item wrapped in a DataObject.
            Dim drop = Sub(list As ListView, item As ListViewItem, slot As Integer)
                           league.Items(slot).Selected = True
                           list.Focus()
                           Application.DoEvents()
                           form.GetType().GetMethod("ListView5_DragDrop", Flags).Invoke(form, {league, New DragEventArgs(New DataObject(item), 1, 0, 0, DragDropEffects.Move, DragDropEffects.Move)})
                       End Sub
            ' Marseille in slot 0 is dropped onto Paris in slot 1, so the two change places:
            ' Paris, Marseille.
            drop(league, league.Items(0), 1)
            ' Lyon from the all-teams list is dropped on slot 0 and replaces Paris, leaving Lyon,
            ' Marseille.
            drop(all, all.Items(0), 0)
            Dim grid As DataTable = CType(CType(Member(form, "DataGridView16"), DataGridView).DataSource, DataTable)
            ' The grid's table must follow the league's order, so its IDs read 3 then 1.
            Assert.Equal({3, 1}, grid.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("ID"))))
        End Using
    End Sub

    ' The log of the day cannot be opened (its name is taken by a folder): the error is shown and
    ' the write goes on without a file.
    <Fact>
    Public Sub Log_WhoseFileCannotBeOpened_WritesWithoutFailing()
        Dim dir As String = TempFolder()
        ' The assembly name is taken from the program's own My.Application.Info, so the folder
        ' below gets exactly the name of the day's log file.
        Dim info As Object = Program.GetType("PROEVOEditeur2013.My.MyProject").GetProperty("Application", Flags).GetValue(Nothing).Info
        ' The name is the date as yyyyMMdd, an underscore, the assembly name and ".log". A folder
        ' holding that name makes opening the file fail.
        Directory.CreateDirectory(Path.Combine(dir, Format(Now, "yyyyMMdd") & "_" & info.AssemblyName & ".log"))
        Dim log As New PROEVOEditeur2013.cLog(True, dir)
        Using Answering(DialogResult.OK, Nothing)
            ' The test passes if Write returns without throwing. The OK answer dismisses the error
            ' message it shows.
            log.Write("Editor started")
        End Using
        ' Delete is recursive because the folder holds the folder made above.
        Directory.Delete(dir, True)
    End Sub

End Class

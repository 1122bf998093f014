Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

' Global Editing, PES Database and IMG Explorer on tables filled as the readers fill them. Needs
' the test project to reference PROEVOEditeur2013; the controls are Friend, hence the
' reflection. Their "Done !" boxes and the IMG open dialog are answered by a timer.
Public Class GlobalPesDbImgTests
    Inherits KeepsProgramState

    <Fact>
    Public Sub GlobalEditing_SetsAStatForTheTeamsPlayersOnly_AndConvertsInjuryGrades()
        ' The answerer stays alive for the whole Using block, so each "Done !" box raised inside
        ' it is answered.
        Using main As New PROEVOEditeur2013.Main_2013_Form, t = Answering(DialogResult.No, Nothing)
            main.Show()
            ' Team index 0 has ID 7, and the ID table maps 7 to index 0.
            AddRow(Member(main, "Table_Teams_2013"), "Index", 0, "ID", 7, "TeamName1", "France", "Order_Base", 0)
            AddRow(Member(main, "Table_ID_Teams_2013"), "ID", 7, "Index", 0)
            Dim players = CType(Member(main, "Table_Players_2013"), DataTable)
            ' Zidane and Henry have SelNat 0, which places them in team 0. Ronaldo's -1 keeps him
            ' out, so the filter counts 2.
            AddRow(players, "Index", 0, "Nom", "Zidane", "Age", 30, "SelNat", 0, "Attaque", 90, "FrequenceBlessure", 3)
            AddRow(players, "Index", 1, "Nom", "Henry", "Age", 25, "SelNat", 0, "Attaque", 85, "FrequenceBlessure", 1)
            AddRow(players, "Index", 2, "Nom", "Ronaldo", "Age", 27, "SelNat", -1, "Attaque", 95, "FrequenceBlessure", 3)

            Using form As New PROEVOEditeur2013.Global_Editing_2013_Form
                form.Show()
                CType(Member(form, "ToolStripComboBox_Teams_Filter"), ToolStripComboBox).SelectedIndex = 1
                Assert.Equal("2 players found ", CType(Member(form, "ToolStripStatusLabelNumberPlayers"), ToolStripStatusLabel).Text)

                ' Attack set to 77 for the team's two players.
                CType(Member(form, "CBoxStats"), ComboBox).SelectedIndex = 1
                ' Method index 2 writes the NUDStats value as it stands. Both team players become
                ' 77, while Ronaldo keeps 95.
                CType(Member(form, "CBoxMethode"), ComboBox).SelectedIndex = 2
                CType(Member(form, "NUDStats"), NumericUpDown).Value = 77
                CType(Member(form, "BtnStats"), Button).PerformClick()
                Assert.Equal({77, 77, 95}, players.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("Attaque"))).ToArray())

                ' "A ==> B" lowers only the A (3) players of the team to B (2).
                CType(Member(form, "ComboBox_GE_Others"), ComboBox).SelectedIndex = 1
                CType(Member(form, "ComboBox_Boots_Nationality"), ComboBox).SelectedItem = "A ==> B"
                CType(Member(form, "BtnStats5"), Button).PerformClick()
                ' Zidane goes from 3 to 2 and Henry's 1 is left alone. Ronaldo's 3 is untouched
                ' because he is outside the team.
                Assert.Equal({2, 1, 3}, players.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("FrequenceBlessure"))).ToArray())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub PesDatabase_ImportsItsCsv_MergesTheLoadedPlayersIntoItsRows_AndExportsIt()
        Dim dbDir As String = Path.Combine(Application.StartupPath, "Ressources", "DB")
        Dim csv As String = Path.Combine(dbDir, "Konami_Players_DB_2013_2.00.csv")
        Dim master As String = Path.Combine(TempFolder(), "Konami_Players_DB.csv")
        ' The 27 ";False" fields are the version flags that close each master row.
        Dim versions As String = String.Concat(Enumerable.Repeat(";False", 27))
        ' The master CSV keeps the shipped header and holds two rows, with PlayerIDs 100 and 200.
        ' Only 100 matches a loaded player.
        File.WriteAllLines(master, {File.ReadAllLines(Path.Combine(dbDir, "Konami_Players_DB.csv"))(0), "0;100;Old name;;;0;0;0;;False;0;" & versions, "1;200;Other;;;0;0;0;;False;0;" & versions})
        SetSetting("Path_Konami_Players_DB", master)
        Using main As New PROEVOEditeur2013.Main_2013_Form, t = Answering(DialogResult.No, Nothing)
            main.Show()
            AddRow(Member(main, "Table_Nationalites_2013"), "ID", 12, "Name_English", "France")
            AddRow(Member(main, "Table_Players_2013"), "PlayerID", 100, "Nom", "Zidane", "Nationalite", 12, "Age", 30, "Taille", 185,
                   "Poids", 80, "Positionenregistree", "AMF")
            Dim db = CType(Member(main, "Table_PES_Database_2013"), DataTable)

            Using form As New PROEVOEditeur2013.PES_DB_2013_Form
                form.Show()
                ' Import loads the master named by Path_Konami_Players_DB into
                ' Table_PES_Database_2013, and the next click lists the loaded players.
                CType(Member(form, "ImportToolStripMenuItem"), ToolStripMenuItem).PerformClick()
                CType(Member(form, "CurrentPlayersListToolStripMenuItem"), ToolStripMenuItem).PerformClick()
                Assert.Equal("Zidane", CType(Member(form, "ListPlayer"), ListView).Items(0).SubItems(1).Text)

                ' The update matches rows by PlayerID. Row 0 takes Zidane's name, nationality name
                ' and position, its Update count becomes 1 and the PES2013_2.00 flag becomes True.
                ' Row 1 keeps Update 0.
                CType(Member(form, "Button_Update_DB"), Button).PerformClick()
                Assert.Equal({"Zidane", "France", "AMF", "1", "True"}, {"Name", "Nationality", "Position", "Update", "PES2013_2.00"}.Select(Function(c) db.Rows(0)(c).ToString()).ToArray())
                Assert.Equal({"Other", "0", "False"}, {"Name", "Update", "PES2013_2.00"}.Select(Function(c) db.Rows(1)(c).ToString()).ToArray())
                ' The update also writes the versioned CSV into Ressources\DB, which is deleted at
                ' the end of the test.
                Assert.Contains("0;100;Zidane;;France;30;185;80;AMF;False;1;", File.ReadAllText(csv))

                CType(Member(form, "ExportToolStripMenuItem"), ToolStripMenuItem).PerformClick()
                Assert.Contains("1;200;Other;", File.ReadAllLines(master)(2))
                Assert.StartsWith("0;100;Zidane;", File.ReadAllLines(master)(1))
            End Using
        End Using
        File.Delete(csv)
    End Sub

    <Fact>
    Public Sub ImgExplorer_ListsTheSlotsOfAnArchive_AndShowsTheSlotTypedInflated()
        ' AFS archive: count at 4, offset/size pairs from 8; slot 1 is a zlib stream.
        Dim data As Byte() = Text.Encoding.ASCII.GetBytes("Bytes of a PES 2013 sub-file")
        ' The slot holds the compressed bytes minus their first 16. The explorer must inflate
        ' these back to data, as the last assertion checks.
        Dim zlib As Byte() = New PESLib.Misc.Zlib().Compress(data).Skip(16).ToArray()
        Dim plain As Byte() = Text.Encoding.ASCII.GetBytes("unknown slot")
        Dim img As New MemoryStream()
        Dim w As New BinaryWriter(img)
        ' The header is "AFS" and a zero byte, then the Int32 slot count 2 at offset 4.
        w.Write(Text.Encoding.ASCII.GetBytes("AFS")) : w.Write(CByte(0)) : w.Write(2)
        ' From offset 8 come the two offset and size pairs: slot 0 at 0x20, 12 bytes long, and
        ' slot 1 at 0x40. The table ends at 0x18, before either slot.
        w.Write(&H20) : w.Write(plain.Length) : w.Write(&H40) : w.Write(zlib.Length)
        ' SetLength pads the stream to 0x40 so slot 1 starts exactly there. The plain text goes to
        ' 0x20.
        img.SetLength(&H40) : img.Position = &H20 : w.Write(plain)
        img.Position = &H40 : w.Write(zlib)
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".img")
        IO.File.WriteAllBytes(file, img.ToArray())
        ' The tmp\tmp2 folder ships beside the exe.
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "tmp", "tmp2"))
        Try
            ' The answerer also receives the archive path, which it answers the open dialog with.
            Using main As New PROEVOEditeur2013.Main_2013_Form, t = Answering(DialogResult.No, Nothing, file)
                main.Show()
                ' Mono's PerformClick clicks a disabled button too.
                Dim button = CType(Member(main, "ToolStripButton_IMG_Explorer"), ToolStripButton)
                Assert.True(button.Enabled)
                button.PerformClick()
                ' The explorer opens as the main form's only IMG_Explorer_2013_Form MDI child.
                Dim form = main.MdiChildren.OfType(Of PROEVOEditeur2013.IMG_Explorer_2013_Form).Single()
                CType(Member(form, "ToolStripButton_Open"), ToolStripButton).PerformClick()
                Dim list = CType(Member(form, "ListViewIMG"), ListView)
                ' The zlib slot is named .bin and the plain slot .unk.
                Assert.Equal({"unnamed_0.unk", "unnamed_1.bin"}, list.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray())

                CType(Member(form, "ToolStripButton1"), ToolStripButton).Checked = True
                Dim search = CType(Member(form, "TextEdit_Search_Slot"), TextBox)
                search.Text = "1"
                ' OnKeyUp is protected, so it is invoked through reflection to raise KeyUp as
                ' typing "1" would. This selects slot 1.
                GetType(Control).GetMethod("OnKeyUp", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(search, {New KeyEventArgs(Keys.D1)})
                Assert.True(list.Items(1).Selected)
                Dim shown = CType(Member(form, "HexBox1"), Be.Windows.Forms.HexBox).ByteProvider
                ' The hex box shows slot 1 inflated, byte for byte equal to data.
                Assert.Equal(data, Enumerable.Range(0, CInt(shown.Length)).Select(Function(i) shown.ReadByte(i)).ToArray())
            End Using
        Finally
            ' The temporary archive is deleted even when an assertion fails.
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub GlobalEditing_ByTeam_AClubPastThe2012Clubs_ListsItsPlayers()
        Using main As New PROEVOEditeur2013.Main_2013_Form
            main.Show()
            ' Team index 270 is a club in PES 2013 (88 to 285), past the clubs of PES 2012 (88 to 267).
            AddRow(Member(main, "Table_Teams_2013"), "Index", 0, "ID", 500, "TeamName1", "Club", "Order_Base", 0)
            ' Team ID 500 maps to team index 270.
            AddRow(Member(main, "Table_ID_Teams_2013"), "ID", 500, "Index", 270)
            Dim players = CType(Member(main, "Table_Players_2013"), DataTable)
            ' Clubman has Team 0 and Other 5, while Outsider has the reverse. Only Clubman must be
            ' listed.
            AddRow(players, "Index", 0, "Nom", "Clubman", "Age", 25, "Team", 0, "Other", 5)
            AddRow(players, "Index", 1, "Nom", "Outsider", "Age", 25, "Team", 5, "Other", 0)
            Using form As New PROEVOEditeur2013.Global_Editing_2013_Form
                form.Show()
                CType(Member(form, "ToolStripComboBox_Teams_Filter"), ToolStripComboBox).SelectedIndex = 1
                Assert.Equal({"Clubman"}, CType(Member(form, "tableStats"), DataView).Cast(Of DataRowView).Select(Function(r) CStr(r("Nom"))).ToArray())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub PesDatabase_Merge_ANationalityMissingFromTheList_KeepsTheRowsNationality()
        Dim dbDir As String = Path.Combine(Application.StartupPath, "Ressources", "DB")
        Dim master As String = Path.Combine(TempFolder(), "Konami_Players_DB.csv")
        ' The master row carries the nationality name Brazil for PlayerID 100.
        File.WriteAllLines(master, {File.ReadAllLines(Path.Combine(dbDir, "Konami_Players_DB.csv"))(0), "0;100;Old name;;Brazil;0;0;0;;False;0;" & String.Concat(Enumerable.Repeat(";False", 27))})
        SetSetting("Path_Konami_Players_DB", master)
        Using main As New PROEVOEditeur2013.Main_2013_Form, t = Answering(DialogResult.No, Nothing)
            main.Show()
            ' No nationality row is added, so this Nationalite value has no name in the
            ' nationality table.
            AddRow(Member(main, "Table_Players_2013"), "PlayerID", 100, "Nom", "Ronaldo", "Nationalite", 4096 + 99, "Age", 27)
            Using form As New PROEVOEditeur2013.PES_DB_2013_Form
                form.Show()
                CType(Member(form, "ImportToolStripMenuItem"), ToolStripMenuItem).PerformClick()
                CType(Member(form, "Button_Update_DB"), Button).PerformClick()
                Dim db = CType(Member(main, "Table_PES_Database_2013"), DataTable)
                ' Name and age come from the loaded player, while Brazil stays as the row's
                ' nationality.
                Assert.Equal({"Ronaldo", "Brazil", "27"}, {"Name", "Nationality", "Age"}.Select(Function(c) db.Rows(0)(c).ToString()).ToArray())
            End Using
        End Using
        ' This removes the versioned CSV that the update wrote beside the executable.
        File.Delete(Path.Combine(dbDir, "Konami_Players_DB_2013_2.00.csv"))
    End Sub

    <Fact>
    Public Sub ImgExplorer_AnArchiveWithASlotOfFiveBytes_ListsEverySlot()
        Dim plain As Byte() = Text.Encoding.ASCII.GetBytes("unknown slot")
        Dim img As New MemoryStream()
        Dim w As New BinaryWriter(img)
        w.Write(Text.Encoding.ASCII.GetBytes("AFS")) : w.Write(CByte(0)) : w.Write(2)
        ' Slot 0 claims 5 bytes at 0x20, and slot 1 holds the 12-byte text at 0x40.
        w.Write(&H20) : w.Write(5) : w.Write(&H40) : w.Write(plain.Length)
        ' The bytes from 0x18 to 0x3F stay zero from SetLength, so slot 0 reads as five zero
        ' bytes.
        img.SetLength(&H40) : img.Position = &H40 : w.Write(plain)
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".img")
        IO.File.WriteAllBytes(file, img.ToArray())
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "tmp", "tmp2"))
        Try
            Using main As New PROEVOEditeur2013.Main_2013_Form, t = Answering(DialogResult.No, Nothing, file)
                main.Show()
                CType(Member(main, "ToolStripButton_IMG_Explorer"), ToolStripButton).PerformClick()
                Dim form = main.MdiChildren.OfType(Of PROEVOEditeur2013.IMG_Explorer_2013_Form).Single()
                CType(Member(form, "ToolStripButton_Open"), ToolStripButton).PerformClick()
                ' Here slot 0 is named .bin and the text slot .unk, the reverse of the earlier
                ' archive.
                Assert.Equal({"unnamed_0.bin", "unnamed_1.unk"}, CType(Member(form, "ListViewIMG"), ListView).Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray())
                ' The archive is held in memory byte for byte.
                Assert.Equal(img.ToArray(), CType(Member(form, "Source"), Byte()))
            End Using
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

End Class

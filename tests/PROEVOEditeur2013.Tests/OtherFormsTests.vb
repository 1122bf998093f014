Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

' The dialogs opened from the editors, on tables filled as the readers fill them: face relink,
' kits relink, the boots expansion and the players generator. Controls and modules are Friend,
' hence the reflection.
Public Class OtherFormsTests
    Inherits KeepsProgramState

    ''' <summary>
    ''' Only Zidane has LinkingFace and LinkingHair set. The assertions check that Update_Faces_List
    ''' copies him onto the faces row of his slot, while Henry's row stays marked free.
    ''' </summary>
    <Fact>
    Public Sub FaceRelink_ShowsTheLinkedPlayerOnHisSlotAndLeavesTheOthersFree()
        Using main = StartMain()
            ' Both tables belong to the started main window. The dialog below reads and writes
            ' them there, so they are fetched before it runs and read after it is disposed.
            Dim faces = CType(Member(main, "Table_Faces"), DataTable)
            Dim players = CType(Member(main, "Table_Players_2013"), DataTable)
            ' AddRow takes alternating column names and values, as every call in this class passes
            ' them.
            AddRow(players, "Index", 0, "Nom", "Zidane", "LinkingFace", True, "FaceSlot", 5, "LinkingHair", True, "HairSlot", 5)
            ' A slot number without the link flag holds no slot.
            AddRow(players, "Index", 1, "Nom", "Henry", "LinkingFace", False, "FaceSlot", 6, "LinkingHair", False, "HairSlot", 6)

            ' Only Update_Faces_List is called, without Show, so the checks are on the table it
            ' fills rather than on any control of the dialog.
            Using relink As New PROEVOEditeur2013.FaceRelink
                relink.Update_Faces_List()
            End Using
            ' FaceSlot 5 is the fifth slot of dt0c.img, numbered from First_Face_Slot_2013.
            Assert.Equal(CInt(ModuleValue("Parametres_2013", "First_Face_Slot_2013")) + 4, faces.Rows(4)("SlotFace"))
            ' Row i of the faces table holds FaceSlot i + 1. FaceSlot 5 lands on row 4, whose
            ' SlotFace is First_Face_Slot_2013 + 4.
            Assert.Equal("Zidane", faces.Rows(4)("NomFace"))
            ' IndexFace is compared with the text "0", not the integer 0, so the column holds the
            ' player's index as a string.
            Assert.Equal("0", faces.Rows(4)("IndexFace"))
            Assert.Equal("Zidane", faces.Rows(4)("NomHair"))
            ' Row 5 is where FaceSlot 6 would go, and Henry's false flags leave both of its name
            ' columns at "-".
            Assert.Equal("-", faces.Rows(5)("NomFace"))
            Assert.Equal("-", faces.Rows(5)("NomHair"))
        End Using
    End Sub

    ''' <summary>
    ''' Base slot 3 is shared, extra slot 5 is used once, and every other row carries 255. The
    ''' second half links a team picked in the kits map onto base slot 9.
    ''' </summary>
    <Fact>
    Public Sub KitsRelink_ListsTeamsOnTheirSlotsAndLinksAMappedTeamToAnother()
        Using main = StartMain()
            SetModuleValue("ModuleBase", "Current_Team_Index", 0)
            Dim teams = CType(Member(main, "Table_Teams_2013"), DataTable)
            ' One row is added per team of the 2013 database, as NB_Teams_DB_2013 counts them, so
            ' the dialog sees a full table.
            Dim count = CInt(ModuleValue("Parametres_2013", "NB_Teams_DB_2013"))
            ' Two teams share base slot 3, one uses extra slot 5, the others are not relinked.
            For i As Integer = 0 To count - 1
                ' Worked: rows 0 and 1 get ActivPlHome 0 with PlHomeLoc 3. Row 2 gets 1 with
                ' PlHomeLoc 5. Every later row gets 255, with a location of 3 that is not used.
                Dim active As Integer = If(i < 2, 0, If(i = 2, 1, 255))
                AddRow(teams, "Index", i, "ID", 100 + i, "Teamname1", "Team" & i, "ActivPlHome", active, "PlHomeLoc", If(i = 2, 5, 3))
            Next

            Using relink As New PROEVOEditeur2013.KitsRelink
                ' Show fills both lists. Column 2 of ListView1 names the teams on each base slot
                ' and column 2 of ListView2 those on each extra slot; a slot used by two teams
                ' lists both names joined by ", ".
                relink.Show()
                Dim base = CType(Member(relink, "ListView1"), ListView)
                Assert.Equal("Team0, Team1", base.Items(3).SubItems(2).Text)
                Assert.Equal("Team2", CType(Member(relink, "ListView2"), ListView).Items(5).SubItems(2).Text)
                Assert.Equal("255", CType(Member(relink, "TextBox1"), TextBox).Text)
                ' TextBox4 shows count − 3, the number of rows left at 255. TextBox1 reads 255
                ' here and 254 once slot 9 is taken below.
                Assert.Equal(CStr(count - 3), CType(Member(relink, "TextBox4"), TextBox).Text)

                ' With the kits map, a double-click on a base slot links the team picked in the map.
                CType(Member(relink, "ComboBox1"), ComboBox).SelectedIndex = 0
                ' With ComboBox1 at index 0 the link is written into Table_Teams_2013; the CL kits
                ' case below uses index 1 to reach Table_CL_Kits_2013.
                CType(Member(relink, "CheckBox_Use_Kits_Map"), CheckBox).Checked = True
                ' Item 7 of the map is Team7, the team row 7 that the asserts check afterwards.
                CType(Member(relink, "ListViewKits"), ListView).Items(7).Selected = True
                ' Clearing first leaves slot 9 as the only selected item when the handler reads
                ' ListView1.
                base.SelectedItems.Clear()
                base.Items(9).Selected = True
                ' The double-click handler is called with ListView1 as sender, as the control
                ' itself would raise it.
                relink.ListView1_DoubleClick(base, EventArgs.Empty)
                ' Worked: row 7 goes from ActivPlHome 255 to 0, the base list, and from PlHomeLoc
                ' 3 to 9. The list item of slot 9 is refreshed to show Team7.
                Assert.Equal(0, CInt(teams.Rows(7)("ActivPlHome")))
                Assert.Equal(9, CInt(teams.Rows(7)("PlHomeLoc")))
                Assert.Equal("Team7", base.Items(9).SubItems(2).Text)
                Assert.Equal("254", CType(Member(relink, "TextBox1"), TextBox).Text)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Block 0 holds two boots marked 7 and 8. Asking for four must leave both in place, append two
    ''' copies of boots_OF2012(0), and write the packed result to Path_Boots_Data_DB.
    ''' </summary>
    <Fact>
    Public Sub ExpandBoots_AddsCopiesOfTheFirstBootToBlockZeroAndSavesTheFile()
        ' Data_Boots_Lenght is the byte size of one boot, and every offset of the buffer is built
        ' from it.
        Dim size = CInt(ModuleValue("Parametres_2011", "Data_Boots_Lenght"))
        ' One block of two boots at offset 20: count at 0, offset at 8 and length at 12.
        Dim src(20 + 2 * size - 1) As Byte
        src(0) = 1
        Buffer.BlockCopy(BitConverter.GetBytes(20), 0, src, 8, 4)
        Buffer.BlockCopy(BitConverter.GetBytes(2 * size), 0, src, 12, 4)
        ' The first byte of each boot is marked so that originals and copies can be told apart in
        ' the saved file.
        src(20) = 7 : src(20 + size) = 8
        Dim first(size - 1) As Byte
        ' The expansion's copies come out with the mark of boot 0, so boots_OF2012(0) gets exactly
        ' the bytes of the first boot.
        Buffer.BlockCopy(src, 20, first, 0, size)
        ' GetTempFileName creates an empty file on disk; the saved database fills it, and it is
        ' deleted after reading.
        Dim path = IO.Path.GetTempFileName()
        SetModuleValue("ModuleBase", "src_Boots", src)
        CType(ModuleValue("Parametres_2012", "boots_OF2012"), Byte()())(0) = first
        SetModuleValue("Parametres_Generaux", "Path_Boots_Data_DB", path)

        Using expand As New PROEVOEditeur2013.Expand_Boots
            ' The argument is the new boot count of block 0, not the number added: 2 boots become
            ' 4 here, and 1 becomes 2 in the second expand case.
            expand.Expand_Boots_DB(4)
        End Using
        ' The saved file is packed, so it is read back through Zlib.DeCompress before its offsets
        ' are checked.
        Dim saved = New PESLib.Misc.Zlib().DeCompress(File.ReadAllBytes(path))
        File.Delete(path)
        ' Worked: the 20-byte header plus 4 × size bytes, with the length field at 12 rewritten
        ' from 2 × size to 4 × size.
        Assert.Equal(20 + 4 * size, saved.Length)
        Assert.Equal(4 * size, BitConverter.ToInt32(saved, 12))
        ' Boot 1 keeps its 8, and boots 2 and 3 both start with 7, the mark of boot 0.
        Assert.Equal(8, saved(20 + size))
        Assert.Equal(7, saved(20 + 2 * size))
        Assert.Equal(7, saved(20 + 3 * size))
    End Sub

    ''' <summary>
    ''' Rows 1 and 3 carry PlayerID UInteger.MaxValue with a blank name. Generating two players must
    ''' fill those rows, in row order, with IDs counting up from NUDMinID.
    ''' </summary>
    <Fact>
    Public Sub AddPlayersManager_GivesTheFreeSlotsFollowingIdsFromTheFirstOne()
        ' The manager reads the main window's tables both as Main_Form and as its default instance,
        ' one window in the program.
        Dim forms As Object = Program.GetType("PROEVOEditeur2013.My.MyProject").GetProperty("Forms", Flags).GetValue(Nothing)
        ' The main window is taken from My.Forms, so the default instance and the Main_Form
        ' setting are one and the same object.
        Using main = CType(Member(forms, "Main_2013_Form"), Form)
            SetSetting("Main_Form", main)
            Dim players = CType(Member(main, "Table_Players_2013"), DataTable)
            ' PlayerID values are UInteger literals, the type the later asserts compare with.
            AddRow(players, "Index", 0, "PlayerID", 10UI, "Nom", "Zidane")
            AddRow(players, "Index", 1, "PlayerID", 4294967295UI, "Nom", " ")
            AddRow(players, "Index", 2, "PlayerID", 12UI, "Nom", "Henry")
            AddRow(players, "Index", 3, "PlayerID", 4294967295UI, "Nom", " ")

            ' The DLC locked-players file: one block (offset 32, 8 bytes) of the IDs 10 and 12.
            Dim locked(39) As Byte
            ' Each pair is {byte position, value}: the value is written as a 4-byte little-endian
            ' Int32 at that position.
            For Each v In {({0, 1}), ({8, 32}), ({12, 8}), ({32, 10}), ({36, 12})}
                BitConverter.GetBytes(v(1)).CopyTo(locked, v(0))
            Next
            ' The manager reads the locked IDs from this module field, so it is set before Show.
            SetModuleValue("Parametres_2013", "Extra_DLC_Locked_Players_DB_dt0f_Unz", locked)

            Using manager As New PROEVOEditeur2013.Add_Players_Manager_2013
                ' Its Load names the blocks from the shipped cfg/PES2013_Locked_Players.cfg.
                manager.Show()
                ' One block in the locked-players data gives exactly one ComboBox entry.
                Assert.Equal({"Block 0"}, CType(Member(manager, "ComboBox_Locked_Players"), ComboBox).Items.Cast(Of String)())
                Assert.Equal("2", CType(Member(manager, "TextBoxNbPlayer_Max_DB"), TextBox).Text)
                CType(Member(manager, "NUDMinID"), NumericUpDown).Value = 5001
                CType(Member(manager, "NUDNbPlayerWanted"), NumericUpDown).Value = 2
                ' Generate_Players_OF is invoked through reflection with no arguments, after both
                ' NumericUpDown values are set.
                manager.GetType().GetMethod("Generate_Players_OF", Flags).Invoke(manager, Nothing)
            End Using
            ' Worked: row 1 gets 5001 and row 3 gets 5002, each named "[Added Player]", while
            ' Henry on row 2 keeps his name.
            Assert.Equal(5001UI, players.Rows(1)("PlayerID"))
            Assert.Equal("[Added Player]", players.Rows(1)("Nom"))
            Assert.Equal(5002UI, players.Rows(3)("PlayerID"))
            Assert.Equal("Henry", players.Rows(2)("Nom"))
        End Using
    End Sub

    ''' <summary>
    ''' There are two blocks of one locked ID each, and the unlock-all menu entry must empty both,
    ''' not only the one shown.
    ''' </summary>
    <Fact>
    Public Sub AddPlayersManager_UnlockAllPlayersMenuClearsEveryBlock()
        Dim forms As Object = Program.GetType("PROEVOEditeur2013.My.MyProject").GetProperty("Forms", Flags).GetValue(Nothing)
        Using main = CType(Member(forms, "Main_2013_Form"), Form)
            SetSetting("Main_Form", main)
            AddRow(CType(Member(main, "Table_Players_2013"), DataTable), "Index", 0, "PlayerID", 10UI, "Nom", "Zidane")
            ' Two blocks of one ID each: 10 at offset 32 (offset at 8, length at 12), 12 at 36.
            Dim locked(39) As Byte
            ' Pairs as above: count 2 at 0, block 0 at offset 32 with length 4, block 1 at offset
            ' 36 with length 4, then the IDs 10 and 12.
            For Each v In {({0, 2}), ({8, 32}), ({12, 4}), ({20, 36}), ({24, 4}), ({32, 10}), ({36, 12})}
                BitConverter.GetBytes(v(1)).CopyTo(locked, v(0))
            Next
            SetModuleValue("Parametres_2013", "Extra_DLC_Locked_Players_DB_dt0f_Unz", locked)

            Using manager As New PROEVOEditeur2013.Add_Players_Manager_2013
                manager.Show()
                ' The menu entry is enabled with block 1 shown.
                CType(Member(manager, "ComboBox_Locked_Players"), ComboBox).SelectedIndex = 1
                ' PerformClick runs the entry's Click handlers as a user click would.
                CType(Member(manager, "UnlockAllPlayersToolStripMenuItem"), ToolStripMenuItem).PerformClick()
            End Using
            ' Block_Locked_Players holds one byte array per block. The first Int32 of each is read
            ' back after the manager is disposed.
            Dim blocks = CType(ModuleValue("ModuleBase", "Block_Locked_Players"), Byte()())
            Assert.Equal({0, 0}, {BitConverter.ToInt32(blocks(0), 0), BitConverter.ToInt32(blocks(1), 0)})
        End Using
    End Sub

    ''' <summary>
    ''' A double-click on a face slot, with no player chosen in the players editor, must leave the
    ''' player's link flag and slot unchanged.
    ''' </summary>
    <Fact>
    Public Sub FaceRelink_WithNoPlayerSelectedLinksNobody()
        ' The editor is created with nothing selected in it and is registered as Players_Form, so
        ' the dialog finds it.
        Using main = StartMain(), editor As New PROEVOEditeur2013.Players_2013_Form
            Dim players = CType(Member(main, "Table_Players_2013"), DataTable)
            AddRow(players, "Index", 0, "Nom", "Zidane", "FaceSlot", 1, "HairSlot", 1)
            SetSetting("Players_Form", editor)
            Using relink As New PROEVOEditeur2013.FaceRelink
                relink.Show()
                Dim list = CType(Member(relink, "ListViewFaces"), ListView)
                ' Item 3 is a slot other than Zidane's FaceSlot 1.
                list.Items(3).Selected = True
                relink.GetType().GetMethod("ListViewFaces_DoubleClick", Flags).Invoke(relink, {list, EventArgs.Empty})
            End Using
            Assert.False(CBool(players.Rows(0)("LinkingFace")))
            Assert.Equal(1, CInt(players.Rows(0)("FaceSlot")))
        End Using
    End Sub

    ''' <summary>
    ''' A face and then a hair are imported for the player shown in the BAL editor. The checks cover
    ''' the BAL editor's special face and hair and the files written under the kitserver folder.
    ''' </summary>
    <Fact>
    Public Sub FaceRelinkBAL_ImportsLinkTheBALEditorsPlayer()
        Dim forms As Object = Program.GetType("PROEVOEditeur2013.My.MyProject").GetProperty("Forms", Flags).GetValue(Nothing)
        ' The slot names list the dialog reads; empty, the slots have no names.
        Dim names = Path.Combine(Application.StartupPath, "Ressources", "Faces.txt")
        ' The empty file gives the dialog a names list with no entries; it is deleted once the
        ' windows are closed.
        File.WriteAllText(names, "")
        Dim kitserver = TempFolder()
        ' The imported face and hair files are written into this cv06.img folder.
        Directory.CreateDirectory(Path.Combine(kitserver, "img", "cv06.img"))
        SetSetting("Path_Kitserver", kitserver)
        ' This temp file is the source that the answered file dialog gives for both imports.
        Dim source = Path.GetTempFileName()
        Using main = StartMain(), editor As New PROEVOEditeur2013.Players_2013_Form, bal = CType(Member(forms, "BAL_Editor"), Form)
            SetSetting("Players_Form", editor)
            ' The BAL editor's name appears in the slot list and in both file names.
            CType(Member(bal, "TextNom"), TextBox).Text = "Legend"
            Using relink As New PROEVOEditeur2013.FaceRelinkBAL, t = Answering(DialogResult.OK, Nothing, source)
                relink.Show()
                Dim list = CType(Member(relink, "ListViewFaces"), ListView)
                list.Items(0).Selected = True
                relink.GetType().GetMethod("BtnImportFace_Click", Flags).Invoke(relink, {Nothing, EventArgs.Empty})
                ' Importing on item 0 sets the special face to 727 and writes Legend into that
                ' item's column 2.
                Assert.Equal("727", CType(Member(bal, "ComboBoxSpecialFace"), ComboBox).Text)
                Assert.Equal("Legend", list.Items(0).SubItems(2).Text)
                list.Items(0).Selected = False
                ' Only item 1 is selected for the hair import.
                list.Items(1).Selected = True
                relink.GetType().GetMethod("ButtonImportHair_Click", Flags).Invoke(relink, {Nothing, EventArgs.Empty})
            End Using
            ' After the hair import the face reads 728, one past item 0's 727, and the hair reads
            ' 4320 with its check box set.
            Assert.Equal("728", CType(Member(bal, "ComboBoxSpecialFace"), ComboBox).Text)
            Assert.Equal("4320", CType(Member(bal, "ComboBoxSpecialHair"), ComboBox).Text)
            Assert.True(CType(Member(bal, "CheckBoxSpecialHair"), CheckBox).Checked)
            ' The players editor's own combo stays empty, because the import writes only to the
            ' BAL editor.
            Assert.Equal("", CType(Member(editor, "ComboBoxSpecialFace"), ComboBox).Text)
        End Using
        File.Delete(names)
        ' The files are named face_<name>_<number>.bin and hair_<name>_<number>.bin from the
        ' values checked above.
        Assert.True(File.Exists(Path.Combine(kitserver, "img", "cv06.img", "face_Legend_727.bin")))
        Assert.True(File.Exists(Path.Combine(kitserver, "img", "cv06.img", "hair_Legend_4320.bin")))
    End Sub

    ''' <summary>
    ''' This is the same map link as before, but with ComboBox1 at index 1 the target is the CL kits
    ''' table.
    ''' </summary>
    <Fact>
    Public Sub KitsRelink_LinksTheCLKitsOfTheTeamPickedInTheMap()
        Using main = StartMain(), t = Answering(DialogResult.OK, Nothing)
            SetModuleValue("ModuleBase", "Current_Team_Index", 0)
            Dim teams = CType(Member(main, "Table_Teams_2013"), DataTable)
            For i As Integer = 0 To CInt(ModuleValue("Parametres_2013", "NB_Teams_DB_2013")) - 1
                AddRow(teams, "Index", i, "ID", 100 + i, "Teamname1", "Team" & i, "ActivPlHome", 255)
            Next
            Dim cl = CType(Member(main, "Table_CL_Kits_2013"), DataTable)
            ' CL row 0 has ID 107, the ID of Team7, so picking map item 7 links that row.
            AddRow(cl, "Index", 0, "ID", 107, "ActivPlHome", 255)

            Using relink As New PROEVOEditeur2013.KitsRelink
                relink.Show()
                CType(Member(relink, "ComboBox1"), ComboBox).SelectedIndex = 1
                CType(Member(relink, "CheckBox_Use_Kits_Map"), CheckBox).Checked = True
                CType(Member(relink, "ListViewKits"), ListView).Items(7).Selected = True
                Dim base = CType(Member(relink, "ListView1"), ListView)
                base.Items(9).Selected = True
                relink.ListView1_DoubleClick(base, EventArgs.Empty)
            End Using
            ' Worked: CL row 0 moves from ActivPlHome 255 to 0 with PlHomeLoc 9.
            Assert.Equal(0, CInt(cl.Rows(0)("ActivPlHome")))
            Assert.Equal(9, CInt(cl.Rows(0)("PlHomeLoc")))
        End Using
    End Sub

    <Fact>
    Public Sub MLEditor_OpenedSave_ShowsTheGoalkeeperHomeShortNumberLocation()
        Dim save = Path.GetTempFileName()
        ' A zeroed save of 3,740,872 bytes is the file ChargerML loads here.
        Dim data(3740871) As Byte
        ' Kit block at 3539348: GK home short number location at 0x44, GK away one at 0xE8.
        data(3539348 + &H44) = 1
        File.WriteAllBytes(save, data)
        Using main = StartMain(), editor As New PROEVOEditeur2013.ML_Editor, t = Answering(DialogResult.OK, Nothing)
            editor.Show()
            ' ChargerML is called through reflection with the save path as its only argument.
            editor.GetType().GetMethod("ChargerML", Flags).Invoke(editor, {save})
            ' ComboBox93 shows index 1, from the byte set at 0x44, and ComboBox75 shows index 0,
            ' from the untouched byte at 0xE8.
            Assert.Equal({1, 0}, {CType(Member(editor, "ComboBox93"), ComboBox).SelectedIndex, CType(Member(editor, "ComboBox75"), ComboBox).SelectedIndex})
        End Using
        File.Delete(save)
    End Sub

    ''' <summary>
    ''' Two colours are picked through ColorDialog1, and the two 16-bit kit colours stored in
    ''' kits09LM are checked.
    ''' </summary>
    <Fact>
    Public Sub MLEditor_KitColourPickersStoreEachChannelOnItsFiveBits()
        Dim save = Path.GetTempFileName()
        File.WriteAllBytes(save, New Byte(3740871) {})
        Using main = StartMain(), editor As New PROEVOEditeur2013.ML_Editor
            editor.Show()
            ' The dialog's Color is set before each click, and the answered dialog returns OK with
            ' that colour.
            Dim dialog = CType(Member(editor, "ColorDialog1"), ColorDialog)
            ' Answers the box on the logo list the program doesn't ship, then the colour dialogs.
            Using t = Answering(DialogResult.OK, Nothing)
                ' The load runs inside the Answering block because it raises the message box about
                ' the logo list.
                editor.GetType().GetMethod("ChargerML", Flags).Invoke(editor, {save})
                ' Red 64, green 128 and blue 200 scale to 8, 16 and 24: 1 11000 10000 01000.
                dialog.Color = System.Drawing.Color.FromArgb(64, 128, 200)
                ' The GK home handler takes the first colour and the player home handler the
                ' second.
                editor.GetType().GetMethod("PictureBoxGKHomeColorML_Click", Flags).Invoke(editor, {Nothing, EventArgs.Empty})
                ' Red 40 scales to 5: 1 00000 00000 00101.
                dialog.Color = System.Drawing.Color.FromArgb(40, 0, 0)
                editor.GetType().GetMethod("PictureBoxPlHomeColorML_Click", Flags).Invoke(editor, {Nothing, EventArgs.Empty})
            End Using
            ' &HE208 is bit 15 set, blue 24 in bits 10–14, green 16 in bits 5–9 and red 8 in bits
            ' 0–4. &H8005 is bit 15 with red 5.
            Assert.Equal(&HE208, editor.kits09LM.GKHomeColor)
            Assert.Equal(&H8005, editor.kits09LM.PlHomeColor)
        End Using
        File.Delete(save)
    End Sub

    ''' <summary>
    ''' Block 0 holds one boot and is followed by a 4-byte block 1. Growing block 0 to two boots
    ''' must push block 1 back by one boot and rewrite its offset.
    ''' </summary>
    <Fact>
    Public Sub ExpandBoots_MovesTheBlockAfterBlockZeroAndItsOffset()
        Dim size = CInt(ModuleValue("Parametres_2011", "Data_Boots_Lenght"))
        ' Two blocks: one boot at offset 32 (offset at 8, length at 12), then 4 bytes (at 20, 24).
        Dim src(32 + size + 4 - 1) As Byte
        src(0) = 2
        Buffer.BlockCopy(BitConverter.GetBytes(32), 0, src, 8, 4)
        Buffer.BlockCopy(BitConverter.GetBytes(size), 0, src, 12, 4)
        Buffer.BlockCopy(BitConverter.GetBytes(32 + size), 0, src, 20, 4)
        Buffer.BlockCopy(BitConverter.GetBytes(4), 0, src, 24, 4)
        ' 7 marks the boot, and 9 marks the first byte of block 1.
        src(32) = 7 : src(32 + size) = 9
        Dim first(size - 1) As Byte
        Buffer.BlockCopy(src, 32, first, 0, size)
        Dim path = IO.Path.GetTempFileName()
        SetModuleValue("ModuleBase", "src_Boots", src)
        CType(ModuleValue("Parametres_2012", "boots_OF2012"), Byte()())(0) = first
        SetModuleValue("Parametres_Generaux", "Path_Boots_Data_DB", path)

        Using expand As New PROEVOEditeur2013.Expand_Boots
            expand.Expand_Boots_DB(2)
        End Using
        Dim saved = New PESLib.Misc.Zlib().DeCompress(File.ReadAllBytes(path))
        File.Delete(path)
        Assert.Equal(7, saved(32 + size))
        ' Worked: block 1's offset at 20 goes from 32 + size to 32 + 2 × size, and its 9 is found
        ' there. The copy of the boot, with its 7, fills the gap at 32 + size.
        Assert.Equal(32 + 2 * size, BitConverter.ToInt32(saved, 20))
        Assert.Equal(9, saved(32 + 2 * size))
    End Sub

    ''' <summary>
    ''' Every entry of the shown block gets a row, named from the players table, including IDs that
    ''' no player has and the empty entry.
    ''' </summary>
    <Fact>
    Public Sub AddPlayersManager_ShowsEachBlockEntryWithItsOwnName()
        Dim forms As Object = Program.GetType("PROEVOEditeur2013.My.MyProject").GetProperty("Forms", Flags).GetValue(Nothing)
        Using main = CType(Member(forms, "Main_2013_Form"), Form)
            SetSetting("Main_Form", main)
            AddRow(CType(Member(main, "Table_Players_2013"), DataTable), "Index", 0, "PlayerID", 10UI, "Nom", "Zidane")

            ' One block (offset 32, 12 bytes) of ID 10, ID 99 that no player has, and the empty
            ' entry FFFFFFFF.
            Dim locked(43) As Byte
            ' -1 is written as the four bytes FF FF FF FF.
            For Each v In {({0, 1}), ({8, 32}), ({12, 12}), ({32, 10}), ({36, 99}), ({40, -1})}
                BitConverter.GetBytes(v(1)).CopyTo(locked, v(0))
            Next
            SetModuleValue("Parametres_2013", "Extra_DLC_Locked_Players_DB_dt0f_Unz", locked)

            Using manager As New PROEVOEditeur2013.Add_Players_Manager_2013
                manager.Show()
                ' Each row is reduced to its ID text and its name column, joined by a space.
                Dim shown = CType(Member(manager, "ListView5"), ListView).Items.Cast(Of ListViewItem).Select(Function(i) i.Text & " " & i.SubItems(1).Text)
                ' Worked: 10 finds Zidane, 99 matches no player so its name is empty, and the -1
                ' entry gets a row of dashes.
                Assert.Equal({"10 Zidane", "99 ", "-1 ------------"}, shown)
            End Using
        End Using
    End Sub

End Class

Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Reflection
Imports System.Text
Imports System.Windows.Forms
Imports Xunit

' The forms and modules written for what the program called and lacked: balls and stadiums read,
' edited and written back; the new-profile name check; the image, list-sorting and database-block
' helpers the editors rest on.
Public Class MissingFormsTests
    Inherits KeepsProgramState

    ''' <summary>
    ''' Builds a square bitmap of one colour and returns it as PNG bytes; the tests tell an old and
    ''' a new image apart by their size.
    ''' </summary>
    Private Shared Function Png(couleur As Color, taille As Integer) As Byte()
        Using image As New Bitmap(taille, taille), ms As New MemoryStream
            Using g As Graphics = Graphics.FromImage(image)
                g.Clear(couleur)
            End Using
            image.Save(ms, ImageFormat.Png)
            Return ms.ToArray()
        End Using
    End Function

    <Fact>
    Public Sub Balls_ReadEditedAndSaved_WriteOnlyTheEditedRecord()
        Using main = StartMain(), balls As New PROEVOEditeur2013.Balls_2013_Form
            ' Container: one entry at 8, the block of two 72-byte records at 32.
            Dim unz(32 + 144 - 1) As Byte
            ' Count 1 at 0, offset 32 at 8, size 144 at 12: record 0 starts at 32 and record 1 at
            ' 104 (32 + 72).
            unz(0) = 1 : unz(8) = 32 : unz(12) = 144
            Encoding.UTF8.GetBytes("Tango", 0, 5, unz, 32)
            ' Record 0 has 1 at &H42 and &H46; the reads below show &H42 as the brand code and
            ' &H46 as the Visible flag.
            unz(32 + &H40) = 5 : unz(32 + &H42) = 1 : unz(32 + &H46) = 1
            Encoding.UTF8.GetBytes("Seitiro", 0, 7, unz, 104)
            ' Record 1 has brand code 2, a clear Visible byte and 99 at &H47, which the save must
            ' keep.
            unz(104 + &H42) = 2 : unz(104 + &H47) = 99
            SetModuleValue("Parametres_2013", "Balls_dt04_Unz", unz)
            ' A copy of the container before the edit, to compare what the save touches.
            Dim avant As Byte() = CType(unz.Clone(), Byte())

            ' Reads Balls_dt04_Unz into the main form's Table_Balls_2013; Save_Balls_DB later
            ' writes the table back into the same array.
            balls.Lire_Balls_DB()
            Dim table As DataTable = CType(Member(main, "Table_Balls_2013"), DataTable)
            Assert.Equal("Tango", table.Rows(0)("Nom"))
            Assert.Equal("Adidas", table.Rows(0)("Brand"))
            Assert.True(CBool(table.Rows(0)("Visible")))
            Assert.False(CBool(table.Rows(1)("Visible")))

            table.Rows(1)("Nom") = "Ordem"
            table.Rows(1)("Brand") = "Puma"
            table.Rows(1)("Visible") = True
            balls.Save_Balls_DB()

            Dim apres As Byte() = CType(ModuleValue("Parametres_2013", "Balls_dt04_Unz"), Byte())
            ' The header and record 0, the first 104 bytes, are unchanged: only the edited record
            ' is written.
            Assert.Equal(avant.Take(104), apres.Take(104))
            Assert.Equal("Ordem", Encoding.UTF8.GetString(apres, 104, 5))
            ' Byte 109 held a letter of the longer old name; the shorter name zero-fills the rest
            ' of its field.
            Assert.Equal(0, apres(109))
            ' The new brand is written as code 3 and Visible as 1 at &H46.
            Assert.Equal(3, apres(104 + &H42))
            Assert.Equal(1, apres(104 + &H46))
            Assert.Equal(99, apres(104 + &H47))
        End Using
    End Sub

    <Fact>
    Public Sub Stadiums_ReadFromTheOptionFile_RenameWritesBothNameCopies()
        Using main = StartMain(), stades As New PROEVOEditeur2013.Stadiums_2013_Form
            ' 89 records of 194 bytes from the option file's stadium offset; only the name at &H61
            ' of record 3 and one byte of record 4 are set.
            Dim debut As Integer = CInt(ModuleValue("Parametres_2013", "Offset_Stadiums_OF_2013"))
            Dim src(debut + 89 * 194 - 1) As Byte
            ' Only the copy at &H61 is filled, so the read must take the name from it.
            Encoding.UTF8.GetBytes("Velodrome", 0, 9, src, debut + 3 * 194 + &H61)
            src(debut + 4 * 194 + &H70) = 7
            SetModuleValue("ModuleBase", "src", src)

            stades.Lire_Stadiums_OF()
            Dim table As DataTable = CType(Member(main, "Table_Stadiums_2013"), DataTable)
            Assert.Equal(89, table.Rows.Count)
            Assert.Equal("Velodrome", table.Rows(3)("Nom"))

            table.Rows(3)("Nom") = "Orange Velodrome"
            ' The save writes the new name to both copies, at 0 and at &H61 of the record; the new
            ' name is exactly 16 bytes.
            stades.Save_Stadiums_OF()
            Assert.Equal("Orange Velodrome", Encoding.UTF8.GetString(src, debut + 3 * 194, 16))
            Assert.Equal("Orange Velodrome", Encoding.UTF8.GetString(src, debut + 3 * 194 + &H61, 16))
            ' An unchanged stadium keeps its bytes, even those behind its name.
            Assert.Equal(7, src(debut + 4 * 194 + &H70))
        End Using
    End Sub

    <Fact>
    Public Sub NewProfile_RefusesAnEmptyName()
        Using dialogue As New PROEVOEditeur2013.NewProfile
            ' The dialog's controls are private, so they are reached through Member.
            Dim nom = CType(Member(dialogue, "TextBox_Profile_Name"), TextBox)
            Dim ok = CType(Member(dialogue, "Button_OK"), Button)
            nom.Text = "   "
            Assert.False(ok.Enabled)
            ' A random name, so no existing profile can share it; a non-blank name enables OK.
            nom.Text = "Profile_" & Guid.NewGuid().ToString("N")
            Assert.True(ok.Enabled)
            ' Going back to empty disables OK again: the check follows each change of the text.
            nom.Text = ""
            Assert.False(ok.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Images_PngBehindAHeader_DecodesAndIsReplacedInItsContainer()
        ' Container: one entry (offset 32, size, text offset), a 16-byte header before the image,
        ' then a name behind it.
        Dim ancien = Png(Color.Red, 4)
        ' Subfile size: the 16-byte header plus the PNG.
        Dim taille = 16 + ancien.Length
        Dim unz(32 + taille + 8 - 1) As Byte
        unz(0) = 1 : unz(8) = 32
        Buffer.BlockCopy(BitConverter.GetBytes(taille), 0, unz, 12, 4)
        ' The text offset, 32 + taille, points just past the subfile, where the name is written.
        Buffer.BlockCopy(BitConverter.GetBytes(32 + taille), 0, unz, 16, 4)
        Encoding.ASCII.GetBytes("WE00", 0, 4, unz, 32)
        ' The PNG starts at 48, after the 16-byte header from 32.
        Buffer.BlockCopy(ancien, 0, unz, 48, ancien.Length)
        Encoding.ASCII.GetBytes("logo", 0, 4, unz, 32 + taille)

        Dim subfile = unz.Skip(32).Take(taille).ToArray()
        ' Given the subfile, Decode_Image_To_Byte returns the PNG without its header, byte for
        ' byte.
        Assert.Equal(ancien, CType(CallModule("Traitement_Images", "Decode_Image_To_Byte", subfile), Byte()))

        Dim nouveau = Png(Color.Blue, 8)
        ' Encode_Image puts the 8-pixel PNG in place of the old image within the whole container.
        Dim resultat = CType(CallModule("Traitement_Images", "Encode_Image", unz, New MemoryStream(nouveau), Nothing), Byte())
        ' The entry's size becomes 16 + the new PNG's length, so the header is kept.
        Assert.Equal(16 + nouveau.Length, BitConverter.ToInt32(resultat, 12))
        Assert.Equal("WE00", Encoding.ASCII.GetString(resultat, 32, 4))
        Dim texte = BitConverter.ToInt32(resultat, 16)
        ' The text offset moves with the new size, and the name is found there.
        Assert.Equal(32 + 16 + nouveau.Length, texte)
        Assert.Equal("logo", Encoding.ASCII.GetString(resultat, texte, 4))
        Using apercu = Image.FromStream(CType(CallModule("Traitement_Images", "Decode_Image", resultat.Skip(32).Take(16 + nouveau.Length).ToArray()), Stream))
            ' Width 8, not 4: the stream holds the new image.
            Assert.Equal(8, apercu.Width)
        End Using
    End Sub

    <Fact>
    Public Sub Images_Dxt1Texture_DecodesItsTwoColours()
        ' A 128-byte DDS header, magic included, and one 8-byte DXT1 block, enough for a 4 x 4
        ' image.
        Dim dds(128 + 8 - 1) As Byte
        Encoding.ASCII.GetBytes("DDS ", 0, 4, dds, 0)
        ' Height at 12 and width at 16, both 4; the FourCC DXT1 is at 84.
        dds(12) = 4 : dds(16) = 4
        Encoding.ASCII.GetBytes("DXT1", 0, 4, dds, 84)
        ' c0 red, c1 blue; pixel 1 takes colour 1, the others colour 0.
        Buffer.BlockCopy(BitConverter.GetBytes(&HF800US), 0, dds, 128, 2)
        Buffer.BlockCopy(BitConverter.GetBytes(&H1FUS), 0, dds, 130, 2)
        ' Each pixel takes two bits from bit 0, so &H4 gives pixel 0 index 0 and pixel 1 index 1;
        ' since c0 (&HF800) is greater than c1 (&H1F), the block is in four-colour mode and these
        ' indices are the two end colours.
        dds(132) = &H4
        Using image As New Bitmap(CType(CallModule("Traitement_Images", "Decode_Image", dds), Stream))
            ' &HF800 is full red and &H1F full blue in 5-6-5 bits, which decode to exactly
            ' Color.Red and Color.Blue.
            Assert.Equal(Color.Red.ToArgb(), image.GetPixel(0, 0).ToArgb())
            Assert.Equal(Color.Blue.ToArgb(), image.GetPixel(1, 0).ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub ListViewComparer_ComparesNumbersAsNumbersAndFollowsTheSortOrder()
        Using liste As New ListView
            liste.Columns.Add("ID")
            ' As text, 10 sorts before 9; as numbers, 9 comes before 10.
            Dim neuf = liste.Items.Add("9"), dix = liste.Items.Add("10")
            ' The comparer is given only a column; the order comes from the items' ListView,
            ' changed between the two compares.
            Dim comparer As New PROEVOEditeur2013.ListViewComparer With {.SortColumn = 0}
            liste.Sorting = SortOrder.Ascending
            Assert.True(comparer.Compare(neuf, dix) < 0)
            liste.Sorting = SortOrder.Descending
            Assert.True(comparer.Compare(neuf, dix) > 0)
        End Using
    End Sub

    <Fact>
    Public Sub LVSort_MovesTheArrowAndRemembersTheColumn()
        Using liste As New ListView
            liste.Columns.Add("ID") : liste.Columns.Add("Name")
            liste.Sorting = SortOrder.Ascending
            ' An array, so the ByRef column argument written by SetSortIcons shows in args(1)
            ' after the call: list, last sorted column, new column.
            Dim args As Object() = {liste, 0, 0}
            CallModule("LVSort", "SetSortIcons", args)
            liste.Sorting = SortOrder.Descending
            args(2) = 1
            ' Second call: column 1 is sorted descending after column 0.
            CallModule("LVSort", "SetSortIcons", args)
            Assert.Equal("ID", liste.Columns(0).Text)
            ' Column 0 loses its arrow; column 1 gets a space and U+25BC, the down arrow, for
            ' descending.
            Assert.Equal("Name " & ChrW(&H25BC), liste.Columns(1).Text)
            ' The last sorted column is now 1.
            Assert.Equal(1, args(1))
        End Using
    End Sub

    <Fact>
    Public Sub TeamsDbDatas_GrownBlockMovesTheBlocksBehindIt()
        Using main = StartMain()
            ' Two blocks: 4 bytes at 32, 4 bytes at 36.
            Dim unz As Byte() = New Byte(39) {}
            ' Count 2; block 0 has offset 32 at 8 and size 4 at 12, block 1 offset 36 at 20 and
            ' size 4 at 24; 77 marks block 1's first byte.
            unz(0) = 2 : unz(8) = 32 : unz(12) = 4 : unz(20) = 36 : unz(24) = 4
            unz(36) = 77
            SetModuleValue("Parametres_2013", "Teams_DB_dt04_Unz", unz)
            ' Load splits the container into BlockTeams_Manager, one array per block; the save
            ' rebuilds the container from them.
            CallModule("Teams_DB_Datas_2013", "Load_Teams_DB_Datas")

            Dim blocs = CType(ModuleValue("ModuleBase", "BlockTeams_Manager"), Byte()())
            ' Block 0 grows from 4 to 12 bytes.
            blocs(0) = New Byte(11) {}
            CallModule("Teams_DB_Datas_2013", "Save_Teams_DB_Datas_In_Database")

            Dim resultat = CType(ModuleValue("Parametres_2013", "Teams_DB_dt04_Unz"), Byte())
            ' 32 + 12 + 4 = 48; block 0's size is now 12 and block 1 moves from 36 to 44, its 77
            ' with it.
            Assert.Equal(48, resultat.Length)
            Assert.Equal(12, BitConverter.ToInt32(resultat, 12))
            Assert.Equal(44, BitConverter.ToInt32(resultat, 20))
            Assert.Equal(77, resultat(44))
        End Using
    End Sub

    <Fact>
    Public Sub Logos128_ReadNamesAndBlocks_EmblemNamesGiveTheLogoIds_AddedLogosReadBackUnsaved_AndTheOpenTeamsEditorListsThem()
        Using main = StartMain(), expand As New PROEVOEditeur2013.Expand_Logos, manager As New PROEVOEditeur2013.Add_Teams_Manager_2013, teams As New PROEVOEditeur2013.Teams_2013_Form
            main.Show()
            ' Two logos, offsets counting from 16: the first empty, the second 4 bytes at 40 named
            ' emblem_8080_0123 at 48.
            Dim flags(16 + 48 + 17 - 1) As Byte
            ' Count 2 at 16; the second entry's offset 40, size 4 and text offset 48 sit at 36, 40
            ' and 44, so its data is at 56 and its name at 64.
            flags(16) = 2
            flags(36) = 40 : flags(40) = 4 : flags(44) = 48
            flags(56) = 9
            ' The name ends in 0123, which the asserts below read as logo ID 123.
            Encoding.ASCII.GetBytes("emblem_8080_0123", 0, 16, flags, 64)
            SetModuleValue("Parametres_2013", "Flags_128_dt04", flags)

            ' Reading splits the image data into Block_Logos_128, one array per logo.
            expand.Load_Logos128_Data_From_DB()
            Dim blocs = CType(ModuleValue("Parametres_2013", "Block_Logos_128"), Byte()())
            Assert.Equal(New Byte() {9, 0, 0, 0}, blocs(1))
            ' Builds Table_Logos_2013 from the names read; the empty first logo gets no row, and
            ' Slot is the logo's index as a Short.
            manager.Update_Table_Logos_2013()

            Dim logos = CType(Member(main, "Table_Logos_2013"), DataTable)
            Assert.Equal(1, logos.Rows.Count)
            Assert.Equal(123, logos.Rows(0)("ID"))
            Assert.Equal(1S, logos.Rows(0)("Slot"))
            teams.Show()

            ' 2 -> 3 through the button: the copy of logo 1 and every texture and name placed again
            ' on 16-byte boundaries after the 3 entries; the file read back before any save, and the
            ' Logo list of the open Teams editor.
            Using t = Answering(DialogResult.OK, Nothing)
                expand.Show()
                ' 3 logos asked for, one more than the 2 read.
                CType(Member(expand, "NUD_Nb_Logos"), NumericUpDown).Value = 3
                CType(Member(expand, "Button_Add_Logos"), Button).PerformClick()
            End Using
            Dim table = CType(Member(main, "Table_Logos_128"), DataTable)
            ' With 3 entries the data starts at 48; logo 0 has no data (offset 0), and logo 1's 4
            ' bytes at 48 are padded to 64, where the copy starts.
            Assert.Equal({0UI, 48UI, 64UI}, table.Rows.Cast(Of DataRow).Select(Function(r) CUInt(r("Offset"))))
            ' A 17-byte name from 80 ends at 97, so the next one starts at the 16-byte boundary
            ' 112.
            Assert.Equal({80UI, 112UI}, {CUInt(table.Rows(1)("Offset_Text")), CUInt(table.Rows(2)("Offset_Text"))})
            ' The open editor lists both logos; the copy gets ID 124 and a name with the matching
            ' number.
            Assert.Equal({"123 | emblem_8080_0123", "124 | emblem_8080_0124"}, CType(Member(teams, "ComboBoxLogo"), ComboBox).Items.Cast(Of Object).Select(Function(i) i.ToString))
            ' Reloading from Flags_128_dt04, still unsaved, shows the new name and that logo 2's
            ' data is a copy of logo 1's.
            expand.Load_Logos128_Data_From_DB()
            Assert.Equal({"", "emblem_8080_0123", "emblem_8080_0124"}, table.Rows.Cast(Of DataRow).Select(Function(r) r("Text").ToString))
            Assert.Equal(New Byte() {9, 0, 0, 0}, blocs(1))
            Assert.Equal(New Byte() {9, 0, 0, 0}, blocs(2))
        End Using
    End Sub

End Class

' Lets the user pick a compressed boots database file and a compressed boots preview file, lists
' their entries in two grids, and grows both by a chosen number of boots. Each file is
' zlib-decompressed into a shared buffer whose header holds a count at byte 0 and a table of
' 12-byte entries from byte 8. Load_Boots_Data and Load_Extra_DLC_Boots_Preview fill the tables
' and per-entry byte arrays that Expand_Boots_DB and Expand_Nb_Boots_Preview then rebuild from, so
' a file must be loaded before it is expanded. Expanding the database must run first, because it
' sets the counts the preview expansion uses; Refresh_Boots then reloads both files from disk.
Imports System.IO
Imports System.Text
Imports PESLib
Imports PESLib.Misc
Imports PES2013Lib

Public Class Expand_Boots
    ''' <summary>
    ''' Target number of boot records, taken from NUD_Nb_Boots when Expand_Boots_DB runs.
    ''' </summary>
    Private Nb_Boots As Integer
    ''' <summary>
    ''' Number of boot records in block 0 before expansion; the difference from Nb_Boots is how many
    ''' records and preview entries are added.
    ''' </summary>
    Private Nb_Boots_Avant As Integer
    Private Nb_Boots_Preview As Integer
    ''' <summary>
    ''' Entry count read from byte 0 of the preview file; Expand_Nb_Boots_Preview keeps the first
    ''' this many entries and adds new ones after them.
    ''' </summary>
    Private Nb_Extra_Boots_Preview As Integer
    ''' <summary>
    ''' Row built by the preview loaders and the preview expansion, shared as a field rather than
    ''' held as a local in each method.
    ''' </summary>
    Private Nrow As DataRow
    Private First_Slot As Integer
    ''' <summary>
    ''' Block count from byte 0 of the database buffer, which sizes the offset and length arrays.
    ''' </summary>
    Private Nb_Blocks_Boots As Integer

    ''' <summary>
    ''' Sets up the check boxes and the Add button for each of the four combinations of which file
    ''' paths point at existing files.
    ''' </summary>
    Private Sub Expand_Boots_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "P.E.E.S. | Expand Boots Wizard " & Expand_Boots_Wizard_Version
        DataGridView1.DataSource = Nothing
        DataGridView2.DataSource = Nothing
        ' Load never decompresses the data file itself; it shows what Main_Form.Table_Boots_2013 already
        ' holds and reloads only the preview file.
        If Not Parametres_Generaux.ExistFile(Path_Boots_Data_DB) And Not Parametres_Generaux.ExistFile(Path_Extra_DLC_Boots_Preview_File) Then
            CheckBox1.Checked = False
            CheckBox2.Checked = False
            Button_Add_Boots.Enabled = False
        ElseIf Parametres_Generaux.ExistFile(Path_Boots_Data_DB) And Not Parametres_Generaux.ExistFile(Path_Extra_DLC_Boots_Preview_File) Then
            CheckBox1.Checked = True
            CheckBox2.Checked = False
            Button_Add_Boots.Enabled = True
            Afficher_Boots()
        ElseIf Not Parametres_Generaux.ExistFile(Path_Boots_Data_DB) And Parametres_Generaux.ExistFile(Path_Extra_DLC_Boots_Preview_File) Then
            CheckBox1.Checked = False
            CheckBox2.Checked = True
            Button_Add_Boots.Enabled = True
            Afficher_Boots()
            Load_Extra_DLC_Boots_Preview(Path_Extra_DLC_Boots_Preview_File)
        ElseIf Parametres_Generaux.ExistFile(Path_Boots_Data_DB) And Parametres_Generaux.ExistFile(Path_Extra_DLC_Boots_Preview_File) Then
            CheckBox1.Checked = True
            CheckBox2.Checked = True
            Button_Add_Boots.Enabled = True
            Afficher_Boots()
            Load_Extra_DLC_Boots_Preview(Path_Extra_DLC_Boots_Preview_File)
        End If
    End Sub

    ''' <summary>
    ''' Loads the chosen database file, shows it, and marks it as loaded; Cancel leaves the current
    ''' data and path unchanged.
    ''' </summary>
    Private Sub Button_Load_Boots_Datas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Load_Boots_Datas.Click
        OpenFileDialog1.Title = "Open unnamed" & Boots_DB_Filename & " file from " & DataBase_IMG_Name & " or unnamed" & Extra_DLC_Boots_DB_Filename & " from " & Extra_DLC_IMG_Name
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Boots_DB_Filename
        OpenFileDialog1.Filter = "(" & Extra_DLC_Boots_DB_Filename_Search & ")|" & Extra_DLC_Boots_DB_Filename_Search & "|(" & Boots_DB_Filename_Search & ")|" & Boots_DB_Filename_Search & "|All files (*.*)|*.*"
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        Parametres_Generaux.Path_Boots_Data_DB = OpenFileDialog1.FileName
        Load_Boots_Data(Path_Boots_Data_DB)
        Afficher_Boots()
        CheckBox1.Checked = True
    End Sub
    ''' <summary>
    ''' Loads the chosen preview file into the extra DLC preview table and refreshes both grids.
    ''' </summary>
    Private Sub Button_Load_Boots_Preview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Load_Boots_Preview.Click
        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_Boots_Preview_Filename & " file from " & Extra_DLC_IMG_Name
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Boots_Preview_Filename
        OpenFileDialog1.Filter = "(" & Extra_DLC_Boots_Preview_Filename_Search & ")|" & Extra_DLC_Boots_Preview_Filename_Search & "|All files (*.*)|*.*"
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        Parametres_Generaux.Path_Extra_DLC_Boots_Preview_File = OpenFileDialog1.FileName
        Load_Extra_DLC_Boots_Preview(Path_Extra_DLC_Boots_Preview_File)
        Afficher_Boots()
        CheckBox2.Checked = True
    End Sub
    ''' <summary>
    ''' Reads the database header, then splits block 0 into fixed-size records and turns each one
    ''' into a row of Main_Form.Table_Boots_2013.
    ''' </summary>
    Public Sub Load_Boots_Data(ByVal filename As String)
        Main_Form.Table_Boots_2013.Clear()
        Parametres_Generaux.Path_Boots_Data_DB = filename
        mZlib.BeforeDecompress(filename)
        src_Boots = New Zlib().DeCompress(File.ReadAllBytes(filename))
        ' Header layout is a count at byte 0, then for block i its offset at 8 + i*12 and its
        ' length at 12 + i*12, e.g. block 2 has its offset at byte 32 and its length at byte 36.
        Nb_Blocks_Boots = BitConverter.ToUInt32(src_Boots, 0)
        Dim Boots_Data_DB_Offset(Nb_Blocks_Boots - 1) As Object
        Dim Boots_Data_DB_Lenght(Nb_Blocks_Boots - 1) As Object
        For i = 0 To Nb_Blocks_Boots - 1
            Boots_Data_DB_Offset(i) = BitConverter.ToUInt32(src_Boots, 8 + i * 12)
            Boots_Data_DB_Lenght(i) = BitConverter.ToUInt32(src_Boots, 12 + i * 12)
        Next
        Offset_DB_04_Boots_2012 = Boots_Data_DB_Offset(0)
        ReDim Boots_Data_OF2012(Boots_Data_DB_Lenght(0) - 1)
        Buffer.BlockCopy(src_Boots, Offset_DB_04_Boots_2012, Boots_Data_OF2012, 0, Boots_Data_DB_Lenght(0))
        ' Integer division, so a trailing partial record is dropped; a block 0 length of 31
        ' records' worth of bytes gives 31 rows.
        NB_Boots_DB_2012 = Boots_Data_OF2012.Length \ Data_Boots_Lenght_2012
        For j = 0 To NB_Boots_DB_2012 - 1
            ' boots_OF2012 keeps every record's bytes after loading; Expand_Boots_DB copies record
            ' 0 from it as the template for each added boot.
            ReDim boots_OF2012(j)(Data_Boots_Lenght_2012 - 1)
            Buffer.BlockCopy(Boots_Data_OF2012, Data_Boots_Lenght_2012 * j, boots_OF2012(j), 0, Data_Boots_Lenght_2012)
            Boots12.BootsData = boots_OF2012(j)
            row = Main_Form.Table_Boots_2013.NewRow
            ' Index is 1-based here, while the preview tables number their entries from 0.
            row("Index") = j + 1
            row("ID") = Boots12.ID
            row("Nom") = Boots12.BootsName
            row("Shot_Power") = Boots12.Shot_Power
            row("Shot_Accuracy") = Boots12.Shot_Accuracy
            row("Acceleration") = Boots12.Acceleration
            row("Top_Speed") = Boots12.Top_Speed
            row("Swerve") = Boots12.Swerve
            row("Material") = Boots12.Material
            row("Color") = Boots12.Color
            row("Order") = Boots12.Order
            row("Brand") = Boots12.Brand
            row("Location") = Boots12.Location
            Main_Form.Table_Boots_2013.Rows.Add(row)
        Next
    End Sub
    ''' <summary>
    ''' Same parsing as Load_Extra_DLC_Boots_Preview, but fills Table_Boots_Preview and
    ''' Block_Boots_Preview and stores the path in Path_Boots_Preview_File.
    ''' </summary>
    Public Sub Load_Boots_Preview(ByVal filename As String)
        Table_Boots_Preview.Clear()
        Parametres_Generaux.Path_Boots_Preview_File = filename
        mZlib.BeforeDecompress(filename)
        src_Boots_Preview = New Zlib().DeCompress(File.ReadAllBytes(filename))
        Nb_Boots_Preview = BitConverter.ToUInt32(src_Boots_Preview, 0)
        ' Bytes 16 and 28 are the text offsets of entries 0 and 1, so their difference is the size
        ' of every name slot, e.g. 40 and 72 give 32 bytes per name.
        Dim Second_Offset_Text As UInt32 = BitConverter.ToUInt32(src_Boots_Preview, 28)
        Dim First_Offset_Text As UInt32 = BitConverter.ToUInt32(src_Boots_Preview, 16)
        Dim Text_Lenght As UInt32 = (Second_Offset_Text - First_Offset_Text)
        Dim Encoding As UTF8Encoding = New UTF8Encoding
        For ii = 0 To Nb_Boots_Preview - 1
            Nrow = Table_Boots_Preview.NewRow
            Nrow("Index") = ii
            Dim Offset As Integer = BitConverter.ToUInt32(src_Boots_Preview, (8 + ii * 12))
            Dim Lenght As Integer = BitConverter.ToUInt32(src_Boots_Preview, (12 + ii * 12))
            Dim Offset_Text As Integer = BitConverter.ToUInt32(src_Boots_Preview, (16 + ii * 12))
            Nrow("Offset") = Offset
            Nrow("Lenght") = Lenght
            Nrow("Offset_Text") = Offset_Text
            ' Each name is read as a fixed-size slot and cut at the first zero byte.
            Nrow("Text") = Encoding.GetString(src_Boots_Preview, Offset_Text, Text_Lenght).Split(Chr(0))(0)
            ReDim Block_Boots_Preview(ii)(Lenght - 1)
            Buffer.BlockCopy(src_Boots_Preview, Offset, Block_Boots_Preview(ii), 0, Lenght)
            Table_Boots_Preview.Rows.Add(Nrow)
        Next
    End Sub
    ''' <summary>
    ''' Fills Table_Extra_DLC_Boots_Preview with each entry's offset, length, text offset and name,
    ''' and copies each entry's data into Block_Extra_DLC_Boots_Preview for Expand_Nb_Boots_Preview
    ''' to rebuild from.
    ''' </summary>
    Public Sub Load_Extra_DLC_Boots_Preview(ByVal filename As String)
        Table_Extra_DLC_Boots_Preview.Clear()
        Parametres_Generaux.Path_Extra_DLC_Boots_Preview_File = filename
        mZlib.BeforeDecompress(filename)
        src_Extra_DLC_Boots_Preview = New Zlib().DeCompress(File.ReadAllBytes(filename))
        Nb_Extra_Boots_Preview = BitConverter.ToUInt32(src_Extra_DLC_Boots_Preview, 0)
        Dim Second_Offset_Text As UInt32 = BitConverter.ToUInt32(src_Extra_DLC_Boots_Preview, 28)
        Dim First_Offset_Text As UInt32 = BitConverter.ToUInt32(src_Extra_DLC_Boots_Preview, 16)
        ' Needs at least two entries; all names are read with the slot size taken from the first
        ' two.
        Dim Text_Lenght As UInt32 = (Second_Offset_Text - First_Offset_Text)
        Dim Encoding As UTF8Encoding = New UTF8Encoding
        For ii = 0 To Nb_Extra_Boots_Preview - 1
            Nrow = Table_Extra_DLC_Boots_Preview.NewRow
            Nrow("Index") = ii
            Dim Offset As Integer = BitConverter.ToUInt32(src_Extra_DLC_Boots_Preview, (8 + ii * 12))
            Dim Lenght As Integer = BitConverter.ToUInt32(src_Extra_DLC_Boots_Preview, (12 + ii * 12))
            Dim Offset_Text As Integer = BitConverter.ToUInt32(src_Extra_DLC_Boots_Preview, (16 + ii * 12))
            Nrow("Offset") = Offset
            Nrow("Lenght") = Lenght
            Nrow("Offset_Text") = Offset_Text
            Nrow("Text") = Encoding.GetString(src_Extra_DLC_Boots_Preview, Offset_Text, Text_Lenght).Split(Chr(0))(0)
            ReDim Block_Extra_DLC_Boots_Preview(ii)(Lenght - 1)
            Buffer.BlockCopy(src_Extra_DLC_Boots_Preview, Offset, Block_Extra_DLC_Boots_Preview(ii), 0, Lenght)
            Table_Extra_DLC_Boots_Preview.Rows.Add(Nrow)
        Next
    End Sub
    ''' <summary>
    ''' An empty database path leaves grid 1 and the counter untouched; the preview grid is always
    ''' rebound.
    ''' </summary>
    Private Sub Afficher_Boots()
        If Path_Boots_Data_DB = "" Then
        Else
            ' Value is set before Minimum, and raising Minimum above Value lifts Value with it, so
            ' 25 rows with NB_Boots_Base 28 show 28, while 31 rows give a minimum of 31 and fewer
            ' boots than already exist can't be picked.
            NUD_Nb_Boots.Value = Main_Form.Table_Boots_2013.Rows.Count
            If Main_Form.Table_Boots_2013.Rows.Count < NB_Boots_Base Then
                NUD_Nb_Boots.Minimum = NB_Boots_Base
            Else
                NUD_Nb_Boots.Minimum = Main_Form.Table_Boots_2013.Rows.Count
            End If
            DataGridView1.DataSource = Main_Form.Table_Boots_2013
        End If
        DataGridView2.DataSource = Table_Extra_DLC_Boots_Preview
    End Sub
    ''' <summary>
    ''' Rebuilds the database buffer from src_Boots with block 0 grown to value records, adjusts the
    ''' header, then compresses and writes the buffer back to Path_Boots_Data_DB.
    ''' </summary>
    Public Sub Expand_Boots_DB(ByVal value As Integer)
        Nb_Boots = value
        ' The header is read again from src_Boots as it stands, so a call repeated without
        ' reloading works on the buffer this method left behind.
        Nb_Blocks_Boots = BitConverter.ToUInt32(src_Boots, 0)
        Dim Boots_Data_DB_Offset(Nb_Blocks_Boots - 1) As Object
        Dim Boots_Data_DB_Lenght(Nb_Blocks_Boots - 1) As Object
        For i = 0 To Nb_Blocks_Boots - 1
            Boots_Data_DB_Offset(i) = BitConverter.ToUInt32(src_Boots, 8 + i * 12)
            Boots_Data_DB_Lenght(i) = BitConverter.ToUInt32(src_Boots, 12 + i * 12)
        Next
        Offset_DB_04_Boots_2012 = Boots_Data_DB_Offset(0)
        Nb_Boots_Avant = (Boots_Data_DB_Lenght(0) / Data_Boots_Lenght)
        ' The buffer grows by one record per added boot, e.g. 31 to 35 adds 4 records. The copies
        ' are inserted straight after block 0's existing records and the bytes after them move up.
        Dim Insert_Pos As Integer = CInt(Offset_DB_04_Boots_2012) + CInt(Boots_Data_DB_Lenght(0))
        Dim Added_Lenght As Integer = Data_Boots_Lenght * (Nb_Boots - Nb_Boots_Avant)
        ' Copies the buffer in two parts around Insert_Pos, leaving a zeroed gap of Added_Lenght
        ' bytes that the loop below fills with records.
        Dim Old_Boots() As Byte = src_Boots
        src_Boots = New Byte(Old_Boots.Length + Added_Lenght - 1) {}
        Buffer.BlockCopy(Old_Boots, 0, src_Boots, 0, Insert_Pos)
        Buffer.BlockCopy(Old_Boots, Insert_Pos, src_Boots, Insert_Pos + Added_Lenght, Old_Boots.Length - Insert_Pos)
        ' Block 0 is skipped; each later block whose data starts at or after the insert point gets
        ' its offset moved up by Added_Lenght, e.g. an offset of 5000 with 4 records of 100 bytes
        ' added becomes 5400.
        For i = 1 To Nb_Blocks_Boots - 1
            If CLng(Boots_Data_DB_Offset(i)) >= Insert_Pos Then
                Buffer.BlockCopy(BitConverter.GetBytes(CUInt(CLng(Boots_Data_DB_Offset(i)) + Added_Lenght)), 0, src_Boots, 8 + i * 12, 4)
            End If
        Next
        ' Each new record is a copy of record 0 as loaded by Load_Boots_Data, so that method must
        ' have run on this file first.
        For ii = 0 To (Nb_Boots - Nb_Boots_Avant - 1)
            Buffer.BlockCopy(boots_OF2012(0), 0, src_Boots, Offset_DB_04_Boots_2012 + (Data_Boots_Lenght * (Nb_Boots_Avant + ii)), Data_Boots_Lenght)
        Next
        ' Byte 12 is block 0's length field (12 + 0*12); later blocks' offsets were moved above. When
        ' the value equals the current count nothing is added and the file is rewritten as is.
        Buffer.BlockCopy(BitConverter.GetBytes((Boots_Data_DB_Lenght(0) + Data_Boots_Lenght * (Nb_Boots - Nb_Boots_Avant))), 0, src_Boots, 12, 4)
        ' Only the file is written here; Main_Form.Table_Boots_2013 keeps the old rows until
        ' Refresh_Boots reloads them.
        File.WriteAllBytes(Path_Boots_Data_DB, New Zlib().Compress(src_Boots))
    End Sub
    ''' <summary>
    ''' Rebuilds the preview file with Nb_Boots - Nb_Boots_Avant extra entries: the header table
    ''' grows, data blocks move down, new blocks are copies of entry 0, and names are written after
    ''' the data in fixed-size slots.
    ''' </summary>
    Public Sub Expand_Nb_Boots_Preview()
        Dim Total_Size As Object
        Dim Offset_Text_Avant As Integer
        Dim Offset_Text As Integer
        Dim Offset_Text_Datas As Integer
        Dim Lenght_New_Boots_Preview As Integer
        ' The added count comes from fields set by Expand_Boots_DB, so calling it right after that
        ' method adds as many preview entries as boot records were added.
        Dim New_Nb_Boots_Preview As Integer = (Nb_Extra_Boots_Preview + (Nb_Boots - Nb_Boots_Avant))
        ' Slot size between consecutive names, taken from entries 0 and 1, so at least two entries
        ' must be loaded.
        Dim Offset_Text_Difference As Integer = (Table_Extra_DLC_Boots_Preview.Rows(1).Item("Offset_Text") - Table_Extra_DLC_Boots_Preview.Rows(0).Item("Offset_Text"))
        Dim Table_New_Brands As DataTable = Table_Extra_DLC_Boots_Preview.Clone
        Dim Data_New_Boots_Preview() As Byte
        Dim Data_Boots_Preview() As Byte
        Dim Lenght_Old_Boots_Preview As Integer
        Dim Total_Lenght As Integer
        Dim Fixe_Offset As Integer
        ' Fills the new table with zeroed rows first so the loops below can set and read any row
        ' by index.
        For u = 0 To New_Nb_Boots_Preview - 1
            Nrow = Table_New_Brands.NewRow
            Nrow("Index") = u
            Dim DB_Empty_Offset As Integer = 0
            Dim DB_Empty_Lenght As Integer = 0
            Dim DB_Empty_Offset_Text As UInteger = 0
            Nrow("Offset") = DB_Empty_Offset
            Nrow("Lenght") = DB_Empty_Lenght
            Nrow("Offset_Text") = DB_Empty_Offset_Text
            Nrow("Text") = ""
            Table_New_Brands.Rows.Add(Nrow)
        Next
        Data_New_Boots_Preview = Block_Extra_DLC_Boots_Preview(0)
        ' The header table grows by 12 bytes per added entry, e.g. 10 entries plus 4 gives 168
        ' against 120, a shift of 48 bytes.
        Total_Size = ((New_Nb_Boots_Preview) * 12)
        ReDim Data_Boots_Preview(Total_Size - 1)
        Offset_Text_Avant = (Nb_Extra_Boots_Preview * 12)
        Offset_Text = Total_Size
        Lenght_New_Boots_Preview = (Offset_Text - Offset_Text_Avant)
        For o = 0 To (New_Nb_Boots_Preview - 1)
            Select Case o
                Case 0 To (Nb_Extra_Boots_Preview - 1)
                    ' Existing data blocks keep their length and move down by the header growth.
                    Table_New_Brands.Rows(o).Item("Offset") = Table_Extra_DLC_Boots_Preview.Rows(o).Item("Offset") + Lenght_New_Boots_Preview
                    Table_New_Brands.Rows(o).Item("Lenght") = Table_Extra_DLC_Boots_Preview.Rows(o).Item("Lenght")
                Case Nb_Extra_Boots_Preview To New_Nb_Boots_Preview - 1
                    ' Each new block starts where the one before it ends and is as long as entry
                    ' 0's data, which it copies.
                    Table_New_Brands.Rows(o).Item("Offset") = Table_New_Brands.Rows(o - 1).Item("Offset") + Table_New_Brands.Rows(o - 1).Item("Lenght")
                    Table_New_Brands.Rows(o).Item("Lenght") = Data_New_Boots_Preview.Length
                    Lenght_Old_Boots_Preview = Data_New_Boots_Preview.Length
                    ReDim Block_Extra_DLC_Boots_Preview(o)(Lenght_Old_Boots_Preview - 1)
                    Buffer.BlockCopy(Data_New_Boots_Preview, 0, Block_Extra_DLC_Boots_Preview(o), 0, Lenght_Old_Boots_Preview)
            End Select
        Next
        ' Names start right after the last data block, one slot per entry, in entry order.
        Offset_Text_Datas = Table_New_Brands.Rows(New_Nb_Boots_Preview - 1).Item("Offset") + Table_New_Brands.Rows(New_Nb_Boots_Preview - 1).Item("Lenght")
        For oo = 0 To (New_Nb_Boots_Preview - 1)
            Select Case oo
                Case 0 To (Nb_Extra_Boots_Preview - 1)
                    Table_New_Brands.Rows(oo).Item("Offset_Text") = (Offset_Text_Datas + Offset_Text_Difference * (oo))
                    Table_New_Brands.Rows(oo).Item("Text") = Table_Extra_DLC_Boots_Preview.Rows(oo).Item("Text")
                Case Nb_Extra_Boots_Preview To New_Nb_Boots_Preview - 1
                    Table_New_Brands.Rows(oo).Item("Offset_Text") = Table_New_Brands.Rows(oo - 1).Item("Offset_Text") + Offset_Text_Difference
                    ' New names are numbered by entry index, e.g. entry 12 gets
                    ' edit_spike_012.tex.
                    Table_New_Brands.Rows(oo).Item("Text") = "edit_spike_0" & oo & ".tex"
            End Select
        Next
        ' File size is the last name's offset plus one slot, so nothing follows the names.
        Total_Lenght = Table_New_Brands.Rows(New_Nb_Boots_Preview - 1).Item("Offset_Text") + Offset_Text_Difference
        ' The new array starts zeroed, so slot bytes past a shorter name stay zero and the
        ' loaders' split at Chr(0) ends the name there.
        Dim New_Boots_Preview(Total_Lenght - 1) As Byte
        ' Keeps the first 8 header bytes, then overwrites their low 2 bytes with the new count.
        Buffer.BlockCopy(src_Extra_DLC_Boots_Preview, 0, New_Boots_Preview, 0, 8)
        Buffer.BlockCopy(BitConverter.GetBytes(New_Nb_Boots_Preview), 0, New_Boots_Preview, 0, 2)
        For bb = 0 To New_Nb_Boots_Preview - 1
            Dim Offset As Integer = Table_New_Brands.Rows(bb).Item("Offset")
            Dim Lenght As Integer = Table_New_Brands.Rows(bb).Item("Lenght")
            Offset_Text = Table_New_Brands.Rows(bb).Item("Offset_Text")
            Dim Text As String = Table_New_Brands.Rows(bb).Item("Text").ToString
            Buffer.BlockCopy(BitConverter.GetBytes(Offset), 0, New_Boots_Preview, 8 + bb * 12, 4)
            Buffer.BlockCopy(BitConverter.GetBytes(Lenght), 0, New_Boots_Preview, 12 + bb * 12, 4)
            Buffer.BlockCopy(BitConverter.GetBytes(Offset_Text), 0, New_Boots_Preview, 16 + bb * 12, 4)
            ' Encodes Text.Length characters into the name slot; a name longer than the slot would
            ' run into the next one.
            Encoding.UTF8.GetBytes(Text, 0, Text.Length, New_Boots_Preview, Offset_Text)
            Buffer.BlockCopy(Block_Extra_DLC_Boots_Preview(bb), 0, New_Boots_Preview, Offset, Lenght)
        Next
        ' Shows the rebuilt table at once; Refresh_Boots later replaces it with the file as reread
        ' from disk.
        DataGridView2.DataSource = Table_New_Brands
        File.WriteAllBytes(Path_Extra_DLC_Boots_Preview_File, New Zlib().Compress(New_Boots_Preview))
    End Sub
    ''' <summary>
    ''' Both files must be marked loaded before anything is expanded; the two option boxes then
    ''' choose which files are rewritten.
    ''' </summary>
    Private Sub Button_Add_Boots_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Add_Boots.Click
        If CheckBox1.Checked Then
            If CheckBox2.Checked Then
                If CheckBox_Add_Boots_Datas.Checked And CheckBox_Add_Boots_Preview.Checked Then
                    ' The database goes first because Expand_Nb_Boots_Preview uses the counts it
                    ' sets.
                    Expand_Boots_DB(NUD_Nb_Boots.Value)
                    Expand_Nb_Boots_Preview()
                    Refresh_Boots()
                    MessageBox.Show("Boots Datas and Preview Files expanded and saved !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ElseIf CheckBox_Add_Boots_Datas.Checked And Not CheckBox_Add_Boots_Preview.Checked Then
                    Expand_Boots_DB(NUD_Nb_Boots.Value)
                    Refresh_Boots()
                    MessageBox.Show("Boots Datas File expanded and saved !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ElseIf Not CheckBox_Add_Boots_Datas.Checked And CheckBox_Add_Boots_Preview.Checked Then
                    ' Runs without Expand_Boots_DB, so the number of entries added depends on
                    ' Nb_Boots and Nb_Boots_Avant as an earlier expansion left them, which is zero
                    ' on a first run.
                    Expand_Nb_Boots_Preview()
                    Refresh_Boots()
                    MessageBox.Show("Boots Preview File expanded and saved !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ElseIf CheckBox_Add_Boots_Datas.Checked = False And CheckBox_Add_Boots_Preview.Checked = False Then
                    MessageBox.Show("Check datas you want to expand !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                MessageBox.Show("You have to load unnamed_1814.bin !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Else
            MessageBox.Show("You have to load unnamed_1823.bin !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
    ''' <summary>
    ''' Rereads both files from disk, using the same paths the expansions wrote to.
    ''' </summary>
    Public Sub Refresh_Boots()
        Load_Boots_Data(Path_Boots_Data_DB)
        Load_Extra_DLC_Boots_Preview(Path_Extra_DLC_Boots_Preview_File)
        Afficher_Boots()
    End Sub
    ''' <summary>
    ''' Checking enables the Add button, but unchecking never disables it again.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            CheckBox1.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold)
            CheckBox1.Text = IO.Path.GetFileNameWithoutExtension(Path_Boots_Data_DB) & " loaded (datas)"
            Button_Add_Boots.Enabled = True
        Else
            CheckBox1.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular)
            CheckBox1.Text = IO.Path.GetFileNameWithoutExtension(Path_Boots_Data_DB) & " not loaded (datas)"
        End If
    End Sub
    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            CheckBox2.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold)
            CheckBox2.Text = IO.Path.GetFileNameWithoutExtension(Path_Extra_DLC_Boots_Preview_File) & " loaded (preview)"
            Button_Add_Boots.Enabled = True
        Else
            CheckBox2.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular)
            CheckBox2.Text = IO.Path.GetFileNameWithoutExtension(Path_Extra_DLC_Boots_Preview_File) & " not loaded (preview)"
        End If
    End Sub

    ''' <summary>
    ''' Shows ON only when a database path is set; otherwise the box reads OFF whatever its checked
    ''' state.
    ''' </summary>
    Private Sub CheckBox_Add_Boots_Datas_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_Add_Boots_Datas.CheckedChanged
        If CheckBox_Add_Boots_Datas.Checked = True Then
            If Path_Boots_Data_DB = "" Then
                CheckBox_Add_Boots_Datas.Font = Font
                CheckBox_Add_Boots_Datas.Text = "OFF"
                PictureBox_Boots_Datas.BackgroundImage = Global.PROEVOEditeur2013.My.Resources.Resources.delete2
            Else
                CheckBox_Add_Boots_Datas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
                CheckBox_Add_Boots_Datas.Text = "ON"
                PictureBox_Boots_Datas.BackgroundImage = Global.PROEVOEditeur2013.My.Resources.Resources.OK
            End If
        Else
            CheckBox_Add_Boots_Datas.Font = Font
            CheckBox_Add_Boots_Datas.Text = "OFF"
            PictureBox_Boots_Datas.BackgroundImage = Global.PROEVOEditeur2013.My.Resources.Resources.delete2
        End If
    End Sub

    ''' <summary>
    ''' Shows ON only when a preview path is set, as the database option does.
    ''' </summary>
    Private Sub CheckBox_Add_Boots_Preview_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_Add_Boots_Preview.CheckedChanged
        If CheckBox_Add_Boots_Preview.Checked = True Then
            If Path_Extra_DLC_Boots_Preview_File = "" Then
                CheckBox_Add_Boots_Preview.Font = Font
                CheckBox_Add_Boots_Preview.Text = "OFF"
                PictureBox_Boots_Preview.BackgroundImage = Global.PROEVOEditeur2013.My.Resources.Resources.delete2
            Else
                CheckBox_Add_Boots_Preview.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
                CheckBox_Add_Boots_Preview.Text = "ON"
                PictureBox_Boots_Preview.BackgroundImage = Global.PROEVOEditeur2013.My.Resources.Resources.OK
            End If
        Else
            CheckBox_Add_Boots_Preview.Font = Font
            CheckBox_Add_Boots_Preview.Text = "OFF"
            PictureBox_Boots_Preview.BackgroundImage = Global.PROEVOEditeur2013.My.Resources.Resources.delete2
        End If
    End Sub
    ''' <summary>
    ''' Closing goes through Expand_Boots_FormClosing, which may still cancel it.
    ''' </summary>
    Private Sub Button_Quit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Quit.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' On Yes, tells Editeur which files have paths and refreshes Boots_2013_Form whenever a
    ''' database path is set; No cancels the close.
    ''' </summary>
    Private Sub Expand_Boots_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim whatUserClicked As DialogResult = MessageBox.Show("Do you really want to quit ?", "PEES Info", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        If whatUserClicked = DialogResult.No Then
            e.Cancel = True
        ElseIf Path_Boots_Data_DB = "" And Path_Extra_DLC_Boots_Preview_File = "" Then
            Editeur.CheckBox143.Checked = False
            Editeur.CheckBox147.Checked = False
        ElseIf Not Path_Boots_Data_DB = "" And Path_Extra_DLC_Boots_Preview_File = "" Then
            Editeur.CheckBox143.Checked = True
            Editeur.CheckBox147.Checked = False
            Boots_2013_Form.Afficher_Boots_Datas()
        ElseIf Path_Boots_Data_DB = "" And Not Path_Extra_DLC_Boots_Preview_File = "" Then
            Editeur.CheckBox143.Checked = False
            Editeur.CheckBox147.Checked = True
        ElseIf Not Path_Boots_Data_DB = "" And Not Path_Extra_DLC_Boots_Preview_File = "" Then
            Editeur.CheckBox143.Checked = True
            Editeur.CheckBox147.Checked = True
            Boots_2013_Form.Afficher_Boots_Datas()
        End If
    End Sub
End Class

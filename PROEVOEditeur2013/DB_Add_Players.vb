' Runs a wizard form that gives new player IDs to edited players in the main players table and
' writes those IDs into a zlib-compressed block file. Load_Locked_Players_Data decompresses the
' chosen file, splits it into blocks using a header of 12 bytes per block, and lists the 4-byte
' IDs held in block 0. Lire_Nb_Players_OF reads the main table to propose the first free ID and to
' cap how many edited players can be numbered. On Add, Generate_Players_OF numbers the edited
' rows, then Generate_Players_DB rebuilds block 0 from the numbered IDs, repacks the blocks and
' overwrites the loaded file. Modes that write the file need a prior load, because the repack
' reads the block table, blocks and source bytes kept from it.
Imports System.IO
Public Class DB_Add_Players
    ''' <summary>
    ''' Count of main-table rows whose PlayerID is 4294967295, refreshed by Lire_Nb_Players_OF; it
    ''' caps NUDNbPlayerWanted.
    ''' </summary>
    Dim Nb_Edited_Players As Integer
    Dim Nrow As DataRow
    ''' <summary>
    ''' Block count read from the first four bytes of the decompressed file; Generate_Players_DB
    ''' reuses it, so a file must be loaded before that runs.
    ''' </summary>
    Dim Nb_Blocks_Locked As Integer

    Private Sub DB_Add_Players_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "P.E.E.S. | Add Players Wizard " & Parametres_Generaux.Add_Players_Wizard_Version
        Lire_Nb_Players_OF()
    End Sub

    ''' <summary>
    ''' The path is kept in Parametres_Generaux because Generate_Players_DB later writes the rebuilt
    ''' data back to that same file.
    ''' </summary>
    Private Sub Button_Load_Nb_Players_Datas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Load_Nb_Players_Datas.Click
        OpenFileDialog1.Title = "Open unnamed" & Parametres_2013.Extra_DLC_Locked_Players_DB_Filename_2013 & " file from " & Parametres_2013.DataBase_IMG_Name_2013 & " or unnamed" & Parametres_2013.Extra_DLC_Locked_Players_DB_Filename_2013 & " from " & Parametres_2013.Extra_DLC_IMG_Name_2013
        OpenFileDialog1.FileName = "unnamed" & Parametres_2013.Extra_DLC_Locked_Players_DB_Filename_2013
        OpenFileDialog1.Filter = "(" & Parametres_2013.Extra_DLC_Locked_Players_DB_Filename_Search_2013 & ")|" & Parametres_2013.Extra_DLC_Locked_Players_DB_Filename_Search_2013 & "|All files (*.*)|*.*"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        Parametres_Generaux.Path_Locked_Players_Data_DB = OpenFileDialog1.FileName
        Load_Locked_Players_Data(Parametres_Generaux.Path_Locked_Players_Data_DB)
        ' Ticking CheckBox1 marks the file as loaded; the Add handler checks it before any mode
        ' that writes the file.
        CheckBox1.Checked = True

    End Sub

    ''' <summary>
    ''' Both tables are cleared first, so loading a second file replaces the earlier rows instead of
    ''' appending to them.
    ''' </summary>
    Public Sub Load_Locked_Players_Data(ByVal filename As String)
        Dim Infile_Path As String
        Dim OFS_Player_Attribut As Integer
        Dim Lenght As Integer
        Dim INDEX As Integer
        Dim OFS_Offset_Text As Integer
        'Table_Players correspond à la table avec un index et son ID
        Table_Players.Clear() 'On vide la table des IDs
        DB_Locked_Players_Manager_Form.Table_Locked_Players.Clear()
        Infile_Path = filename
        ' src_Locked_Players keeps the whole decompressed file, because Generate_Players_DB copies
        ' its header bytes again when rebuilding.
        src_Locked_Players = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Infile_Path)) 'Source unnamed_1974.bin
        Nb_Blocks_Locked = BitConverter.ToUInt32(src_Locked_Players, 0)
        Dim enc As New System.Text.UTF8Encoding()

        Dim Longueur_Total As Integer
        Longueur_Total = BitConverter.ToUInt32(src_Locked_Players, 28) - BitConverter.ToUInt32(src_Locked_Players, 16)

        ' Each block owns a 12-byte header entry starting at byte 8: block offset, block length
        ' and a text offset. For example, block 2's entry starts at 8 + 2 * 12 = 32.
        For INDEX = 0 To Nb_Blocks_Locked - 1
            Nrow = DB_Locked_Players_Manager_Form.Table_Locked_Players.NewRow
            Nrow("Index") = INDEX
            OFS_Player_Attribut = BitConverter.ToUInt32(src_Locked_Players, 8 + INDEX * 12)  'BS 4
            Lenght = BitConverter.ToUInt32(src_Locked_Players, 12 + INDEX * 12)  'Longueur des BLocks
            OFS_Offset_Text = BitConverter.ToInt32(src_Locked_Players, 16 + INDEX * 12)  ' BS 0x10
            Nrow("Offset") = OFS_Player_Attribut
            Nrow("Lenght") = Lenght
            Nrow("Offset_Text") = OFS_Offset_Text
            ' Only the element for this block is resized here, so the outer jagged array must
            ' already hold at least Nb_Blocks_Locked entries.
            ReDim Block_Locked_Players(INDEX)(0 To Lenght - 1)
            Buffer.BlockCopy(src_Locked_Players, OFS_Player_Attribut, Block_Locked_Players(INDEX), 0, Lenght)
            DB_Locked_Players_Manager_Form.Table_Locked_Players.Rows.Add(Nrow)
        Next

        DataGridView1.DataSource = DB_Locked_Players_Manager_Form.Table_Locked_Players
        ' Block 0 is a flat list of 4-byte IDs, so its length divided by 4 gives the ID count; for
        ' example, a length of 4000 gives 1000 IDs.
        Parametres_2011.NB_Players_Max_DB = DB_Locked_Players_Manager_Form.Table_Locked_Players.Rows(0)("Lenght") / 4

        ' Each ID is read little-endian from block 0 at byte index * 4, matching the layout
        ' Generate_Players_DB writes back.
        For index = 0 To Parametres_2011.NB_Players_Max_DB - 1
            Nrow = Table_Players.NewRow
            Nrow("Index") = index
            Nrow("ID") = BitConverter.ToUInt32(Block_Locked_Players(0), index * 4)
            Table_Players.Rows.Add(Nrow)
        Next
        DataGridView2.DataSource = Table_Players
        TextBoxNbPlayer_Max_DB.Text = Parametres_2011.NB_Players_Max_DB
        Lire_Nb_Players_OF()
    End Sub

    ''' <summary>
    ''' Lire_Nb_Players_OF runs on form load, after each file load and after numbering, so the
    ''' suggested start ID and the edited count always reflect the current main table.
    ''' </summary>
    Private Sub Lire_Nb_Players_OF()
        Dim Table_Players_View As DataView
        Dim PlayersView As DataView
        Dim Edited_Players_View As DataView


        Table_Players_View = New DataView(Parametres_Generaux.Main_Form.Table_Players_2013)
        Table_Players_View.Sort = "PlayerID ASC"
        Table_Players_View.RowFilter = "PlayerID <> 4294967295 and PlayerID >0 and Nom <> ' '"


        ' The view is sorted by PlayerID, so this is the largest ID among the valid rows. At least
        ' one such row must exist, since Count - 1 is used as
        ' a position.
        Parametres_2011.Last_Player_Index = Table_Players_View(Table_Players_View.Count - 1)("PlayerID")
        ' Setting Minimum before Value stops the start ID from being set below the current largest
        ' valid ID; for example, if the largest is 4999, numbering starts at 5000 or above.
        NUDMinID.Minimum = Parametres_2011.Last_Player_Index + 1
        NUDMinID.Value = Parametres_2011.Last_Player_Index + 1

        PlayersView = New DataView()
        PlayersView.Table = Parametres_Generaux.Main_Form.Table_Players_2013
        ' The edited count becomes the upper limit for how many players can be numbered in one
        ' run.
        PlayersView.RowFilter = "PlayerID = 4294967295" '4294967295=> Players Edited
        Nb_Edited_Players = PlayersView.Count
        TextBox_Nb_Edited_Players.Text = Nb_Edited_Players
        NUDNbPlayerWanted.Maximum = Nb_Edited_Players
    End Sub

    ''' <summary>
    ''' Both spin boxes update the end of the ID range the same way; for example, start 5000 with 10
    ''' players gives 5009.
    ''' </summary>
    Private Sub NUDMinID_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDMinID.ValueChanged
        NUDMaxID.Value = NUDMinID.Value + NUDNbPlayerWanted.Value - 1
    End Sub

    Private Sub NUDNbPlayerWanted_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDNbPlayerWanted.ValueChanged
        NUDMaxID.Value = NUDMinID.Value + NUDNbPlayerWanted.Value - 1
    End Sub

    ''' <summary>
    ''' The DataView's filter only matches PlayerID = 4294967295, so every row given an ID leaves
    ''' the view at once.
    ''' </summary>
    Private Sub Generate_Players_OF()
        Dim view2 As DataView
        view2 = New DataView()
        view2.Table = Parametres_Generaux.Main_Form.Table_Players_2013
        view2.RowFilter = "PlayerID = 4294967295" '4294967295=> Players Edited
        Dim Nb_Edited_Players As Integer = view2.Count
        Dim COMPTEUR As Integer = 0
        ProgressBar1.Step = 1
        ProgressBar1.Minimum = 0
        Dim TABLE_PTR_EDITED_PLAYERS(Convert.ToInt32(NUDNbPlayerWanted.Value - 1)) As Integer
        Dim INDEX As Integer
        Dim PTR_EDITED_PLAYER As Integer

        ' Row indexes are captured before any ID changes; renumbering inside this loop would
        ' shrink the filtered view and shift the positions being read.
        For INDEX = 0 To Convert.ToInt32(NUDNbPlayerWanted.Value - 1)
            TABLE_PTR_EDITED_PLAYERS(INDEX) = view2(INDEX)("Index")
        Next


        For INDEX = 0 To Convert.ToInt32(NUDNbPlayerWanted.Value - 1)
            ProgressBar1.Maximum = Convert.ToInt32(NUDNbPlayerWanted.Value)
            PTR_EDITED_PLAYER = TABLE_PTR_EDITED_PLAYERS(INDEX)
            ' The captured Index value is used as the row's position in Table_Players_2013. IDs
            ' rise by one from NUDMinID; for example, start 5000 with 3 players gives 5000, 5001
            ' and 5002.
            Parametres_Generaux.Main_Form.Table_Players_2013.Rows(PTR_EDITED_PLAYER)("PlayerID") = NUDMinID.Value + COMPTEUR
            COMPTEUR = COMPTEUR + 1
            ProgressBar1.PerformStep()
        Next

    End Sub


    ''' <summary>
    ''' Rebuilds block 0 from the main table, moves the later blocks to fit its new size, and
    ''' overwrites the loaded file with the recompressed result.
    ''' </summary>
    Private Sub Generate_Players_DB()
        Dim ADDVAL As Integer
        Dim PlayersViewDB As DataView
        PlayersViewDB = New DataView()
        PlayersViewDB.Table = Parametres_Generaux.Main_Form.Table_Players_2013
        PlayersViewDB.Sort = "Index ASC"
        ' Rows still marked 4294967295 and IDs of 1048576 or more are left out. Sorting by Index
        ' fixes the order in which IDs are written.
        PlayersViewDB.RowFilter = "PlayerID <> 4294967295 and PlayerID < 1048576"
        Dim Nb_Players_DB As Integer = PlayersViewDB.Count
        Dim Offset As Object
        Dim Lenght As Integer
        Dim Offset_Block As Integer
        Dim ID_PLAYER_BLOC As Integer = 0
        Dim Block_Locked_Players2() As Byte

        Lenght = DB_Locked_Players_Manager_Form.Table_Locked_Players.Rows(ID_PLAYER_BLOC)("Lenght")
        Dim new_lenght As Integer = Nb_Players_DB * 4
        ' ADDVAL is how far every later block moves; for example, growing block 0 from 4000 to
        ' 4200 bytes gives ADDVAL = 200.
        ADDVAL = new_lenght - Lenght
        DB_Locked_Players_Manager_Form.Table_Locked_Players.Rows(ID_PLAYER_BLOC)("Lenght") = new_lenght

        For index = ID_PLAYER_BLOC + 1 To Nb_Blocks_Locked - 1
            DB_Locked_Players_Manager_Form.Table_Locked_Players.Rows(index)("Offset") = DB_Locked_Players_Manager_Form.Table_Locked_Players.Rows(index)("Offset") + ADDVAL
        Next

        ' Block 0 is reallocated at its new size before the IDs are written into it, 4 bytes each.
        ReDim Block_Locked_Players(ID_PLAYER_BLOC)(0 To new_lenght - 1)

        For INDEX = 0 To Nb_Players_DB - 1
            Buffer.BlockCopy(BitConverter.GetBytes(PlayersViewDB(INDEX)("PlayerID")), 0, Block_Locked_Players(0), INDEX * 4, 4)

        Next
        Dim NEW_SIZE_BLOCKS_PLAYERS As Integer
        ' The new file size is the end of the last block, using the offsets already shifted by
        ' ADDVAL.
        NEW_SIZE_BLOCKS_PLAYERS = DB_Locked_Players_Manager_Form.Table_Locked_Players.Rows(Nb_Blocks_Locked - 1)("Offset") + DB_Locked_Players_Manager_Form.Table_Locked_Players.Rows(Nb_Blocks_Locked - 1)("Lenght")
        ReDim Block_Locked_Players2(0 To NEW_SIZE_BLOCKS_PLAYERS - 1)

        Offset = DB_Locked_Players_Manager_Form.Table_Locked_Players.Rows(0)("Offset")
        ' Bytes from the start of the file up to block 0 are copied unchanged; this includes the
        ' block count and each header entry's text-offset field, which the loop below never
        ' rewrites.
        Buffer.BlockCopy(src_Locked_Players, 0, Block_Locked_Players2, 0, DB_Locked_Players_Manager_Form.Table_Locked_Players.Rows(0)("Offset"))

        ' Each block is placed right after the previous one, so the blocks are packed with no
        ' gaps. Its offset and length go back into its 12-byte header entry.
        For INDEX = 0 To Nb_Blocks_Locked - 1
            Select Case INDEX
                Case 0
                    Offset_Block = DB_Locked_Players_Manager_Form.Table_Locked_Players.Rows(INDEX)("Offset")
                    Lenght = DB_Locked_Players_Manager_Form.Table_Locked_Players.Rows(INDEX)("Lenght")
                Case 1 To Nb_Blocks_Locked - 1
                    Offset_Block = DB_Locked_Players_Manager_Form.Table_Locked_Players.Rows(INDEX - 1)("Offset") + DB_Locked_Players_Manager_Form.Table_Locked_Players.Rows(INDEX - 1)("Lenght")
                    Lenght = DB_Locked_Players_Manager_Form.Table_Locked_Players.Rows(INDEX)("Lenght")
            End Select
            Buffer.BlockCopy(BitConverter.GetBytes(Offset_Block), 0, Block_Locked_Players2, 8 + INDEX * 12, 4)
            Buffer.BlockCopy(BitConverter.GetBytes(Lenght), 0, Block_Locked_Players2, 12 + INDEX * 12, 4)
            Buffer.BlockCopy(Block_Locked_Players(INDEX), 0, Block_Locked_Players2, Offset_Block, Lenght)
        Next
        ' The compressed result replaces the file chosen at load time; no separate copy is
        ' written.
        File.WriteAllBytes(Parametres_Generaux.Path_Locked_Players_Data_DB, (New PESLib.Misc.Zlib).Compress(Block_Locked_Players2))
    End Sub

    ''' <summary>
    ''' In the combined mode, numbering runs before the file is rebuilt, so the newly assigned IDs
    ''' are already in the main table when Generate_Players_DB selects its rows.
    ''' </summary>
    Private Sub Button_Add_Players_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Add_Players.Click
        If RadioButton_Add_DB_et_OF.Checked Then
            If CheckBox1.Checked Then
                Generate_Players_OF()
                Parametres_Generaux.Players_Form.AfficherListPlayer()
                Generate_Players_DB()
                MessageBox.Show("OK" & vbNewLine & Convert.ToInt32(NUDNbPlayerWanted.Value) & " players generated !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Lire_Nb_Players_OF()
            Else
                MessageBox.Show("You have to load unnamed_1974.bin from dt0f.img !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        ElseIf RadioButton_Add_OF.Checked Then
            Generate_Players_OF()
            Parametres_Generaux.Players_Form.AfficherListPlayer()
            MessageBox.Show("OK" & vbNewLine & Convert.ToInt32(NUDNbPlayerWanted.Value) & " players generated !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Lire_Nb_Players_OF()
        ElseIf RadioButton_Add_DB.Checked Then
            ' File-only mode writes the IDs already in the main table; no edited rows are numbered
            ' in this path.
            If CheckBox1.Checked Then
                Generate_Players_DB()
                MessageBox.Show("OK" & vbNewLine & Convert.ToInt32(NUDNbPlayerWanted.Value) & " players added !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("You have to load unnamed_1974.bin from dt0f.img !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Else
            MessageBox.Show("You have to choose an option for Adding Players !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Switches the label and the Add button to show whether the block file is loaded; the filename
    ''' shown comes from the last stored path.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            CheckBox1.Font = New Font("Trebuchet MS", 9, FontStyle.Bold)
            CheckBox1.Text = Path.GetFileNameWithoutExtension(Parametres_Generaux.Path_Locked_Players_Data_DB) & " loaded (datas)"
            Button_Add_Players.Enabled = True
        Else
            CheckBox1.Font = New Font("Trebuchet MS", 8, FontStyle.Regular)
            CheckBox1.Text = Path.GetFileNameWithoutExtension(Parametres_Generaux.Path_Locked_Players_Data_DB) & " not loaded (datas)"
            Button_Add_Players.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Choosing any mode turns the Add button on even without a loaded file; the Add handler still
    ''' checks CheckBox1 before writing the file.
    ''' </summary>
    Private Sub RadioButton_Add_DB_et_OF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Add_DB_et_OF.CheckedChanged
        If RadioButton_Add_DB_et_OF.Checked Then
            RadioButton_Add_DB_et_OF.Font = New Font("Trebuchet MS", 9, FontStyle.Bold)
            Button_Add_Players.Enabled = True
        Else
            RadioButton_Add_DB_et_OF.Font = New Font("Trebuchet MS", 8, FontStyle.Regular)
        End If
    End Sub

    Private Sub RadioButton_Add_OF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Add_OF.CheckedChanged
        If RadioButton_Add_OF.Checked Then
            RadioButton_Add_OF.Font = New Font("Trebuchet MS", 9, FontStyle.Bold)
            Button_Add_Players.Enabled = True
        Else
            RadioButton_Add_OF.Font = New Font("Trebuchet MS", 8, FontStyle.Regular)
        End If
    End Sub

    Private Sub RadioButton_Add_DB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Add_DB.CheckedChanged
        If RadioButton_Add_DB.Checked Then
            RadioButton_Add_DB.Font = New Font("Trebuchet MS", 9, FontStyle.Bold)
            Button_Add_Players.Enabled = True
        Else
            RadioButton_Add_DB.Font = New Font("Trebuchet MS", 8, FontStyle.Regular)
        End If
    End Sub

    Private Sub Button_Quit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Quit.Click
        Me.Close()
    End Sub

End Class

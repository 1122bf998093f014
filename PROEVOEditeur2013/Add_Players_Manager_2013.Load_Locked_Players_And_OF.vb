Partial Public Class Add_Players_Manager_2013
    Inherits System.Windows.Forms.Form

    Private Sub Add_Players_Manager_2013_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "P.E.E.S. | " & Add_Players_Manager_Title & " " & Add_Players_Manager_Version
        Load_Locked_Players_Data()

        Afficher_Players_OF()
        Charger_Combobox_Locked()
        ' Charger_Combobox_Locked must add at least one item, or this throws.
        ComboBox_Locked_Players.SelectedIndex = 0
    End Sub


#Region "MAJ Locked Players Data"
    Public Sub Load_Locked_Players_Data()
        Main_Form.Table_Players.Clear()
        Main_Form.Table_Locked_Players.Clear()
        Nb_Blocks_Locked = BitConverter.ToUInt32(Extra_DLC_Locked_Players_DB_dt0f_Unz, 0)

        Dim Players_Rights_Block_Lenght As Integer
        Dim E As New System.Text.UTF8Encoding
        Players_Rights_Block_Lenght = BitConverter.ToUInt32(Extra_DLC_Locked_Players_DB_dt0f_Unz, 28) - BitConverter.ToUInt32(Extra_DLC_Locked_Players_DB_dt0f_Unz, 16)

        For i = 0 To Nb_Blocks_Locked - 1
            row = Main_Form.Table_Locked_Players.NewRow
            row.Item("Index") = i

            Dim Block_Offset, Block_Lenght, Block_Offset_Text As Integer
            ' The header holds one 12-byte entry per block, starting at byte 8: offset, length,
            ' then text offset. Block 2 reads bytes 32, 36 and 40.
            Block_Offset = CInt(BitConverter.ToUInt32(Extra_DLC_Locked_Players_DB_dt0f_Unz, 8 + i * 12))
            Block_Lenght = CInt(BitConverter.ToUInt32(Extra_DLC_Locked_Players_DB_dt0f_Unz, 12 + i * 12))
            Block_Offset_Text = BitConverter.ToInt32(Extra_DLC_Locked_Players_DB_dt0f_Unz, 16 + i * 12)

            row.Item("Offset") = Block_Offset
            row.Item("Lenght") = Block_Lenght
            row.Item("Offset_Text") = Block_Offset_Text


            ' Block_Locked_Players must already hold at least Nb_Blocks_Locked entries.
            ReDim Block_Locked_Players(i)(Block_Lenght - 1)
            Buffer.BlockCopy(Extra_DLC_Locked_Players_DB_dt0f_Unz, Block_Offset, Block_Locked_Players(i), 0, Block_Lenght)

            Main_Form.Table_Locked_Players.Rows.Add(row)
        Next

        DataGridView1.DataSource = Main_Form.Table_Locked_Players

        ' Only block 0 is read as player IDs, at 4 bytes each, so a length of 400 gives 100 IDs.
        ' This throws when the file has no blocks.
        NB_Players_Max_DB = CInt(Main_Form.Table_Locked_Players.Rows(0).Item("Lenght") / 4)

        For i = 0 To NB_Players_Max_DB - 1
            row = Main_Form.Table_Players.NewRow
            row.Item("Index") = i
            row.Item("ID") = BitConverter.ToUInt32(Block_Locked_Players(0), CInt(i * 4))

            Main_Form.Table_Players.Rows.Add(row)
        Next

        DataGridView2.DataSource = Main_Form.Table_Players

        TextBoxNbPlayer_Max_DB.Text = NB_Players_Max_DB
        Lire_Nb_Players_OF()
    End Sub

    ''' <summary>
    ''' Table_Players is not cleared here, so the rows are appended to whatever it already holds.
    ''' </summary>
    Private Sub Afficher_Locked_Players()
        DataGridView1.DataSource = Main_Form.Table_Locked_Players
        NB_Players_Max_DB = CInt(Main_Form.Table_Locked_Players.Rows(0).Item("Lenght") / 4)
        For i = 0 To NB_Players_Max_DB - 1
            row = Main_Form.Table_Players.NewRow
            row.Item("Index") = i
            row.Item("ID") = BitConverter.ToUInt32(Block_Locked_Players(0), CInt(i * 4))

            Main_Form.Table_Players.Rows.Add(row)
        Next

        DataGridView2.DataSource = Main_Form.Table_Players
        TextBoxNbPlayer_Max_DB.Text = NB_Players_Max_DB
        Lire_Nb_Players_OF()
    End Sub

    Private Sub Lire_Nb_Players_OF()
        Dim DATA_OF_Query As New DataView


        'First let's know how many players we have : 
        'For this we need to determine the last index

        '--> But we need to know where to start --> the last Players is consinstant ID + index
        'So now we determine the largest index.

        'Pour le moment considerons que les joueurs sont aléatoires (pas de logique) et ne doivent pas etres
        'tries. Seulement nous voulons connaitre le dernier index.

        DATA_OF_Query.Table = Main_2013_Form.Table_Players_2013
        DATA_OF_Query.Sort = "PlayerID ASC"
        ' 4294967295 is UInt32.MaxValue and marks an empty slot. Zero IDs and names of a single
        ' space are left out as well.
        DATA_OF_Query.RowFilter = "PlayerID <> 4294967295 and PlayerID >0 and Nom <> ' '"

        ' The query is sorted by PlayerID, so this takes the largest ID of the filled slots. It
        ' throws when no row passes the filter.
        Last_Player_Index = CInt(DATA_OF_Query.Item(DATA_OF_Query.Count - 1).Item("PlayerID"))

        '-->We should the starting position
        NUDMinID.Minimum = Last_Player_Index + 1
        NUDMinID.Value = Last_Player_Index + 1

        'Second step : knowing the last index we can know the nb of players editable in OF.
        Dim Query_Nb_Players As New DataView
        Query_Nb_Players.Table = Main_Form.Table_Players_2013
        ' A free slot is one whose PlayerID is still 4294967295.
        Query_Nb_Players.RowFilter = "PlayerID = 4294967295"

        TextBox_Nb_Edited_Players.Text = Query_Nb_Players.Count
        ' This caps the request at the free slot count, so DATA_OF_Query.Item(j) in
        ' Generate_Players_OF stays in range.
        NUDNbPlayerWanted.Maximum = Query_Nb_Players.Count
    End Sub
#End Region

#Region "Formating"
    Private Sub Generate_Players_OF()
        Dim DATA_OF_Query As New DataView
        DATA_OF_Query.Table = Main_Form.Table_Players_2013
        DATA_OF_Query.RowFilter = "PlayerID = 4294967295"

        Dim Nb_Players_max_OF, Index_To_Multi As Integer

        Nb_Players_max_OF = DATA_OF_Query.Count


        Dim Nb_players_generated As Integer
        Nb_players_generated = 0

        ToolStripProgressBar1.Step = 1
        ToolStripProgressBar1.Minimum = 0

        Dim Array_Index_Players_Generate() As Integer
        ' When the wanted count is 0, ReDim gives an empty array and neither loop runs.
        ReDim Array_Index_Players_Generate(CInt(NUDNbPlayerWanted.Value - 1))

        ' Slot indexes are copied out first because writing a PlayerID removes that row from the
        ' filtered view, so reading Item(j) while writing would skip free slots.
        For j = 0 To CInt(NUDNbPlayerWanted.Value - 1)
            Array_Index_Players_Generate(j) = CInt(DATA_OF_Query.Item(j).Item("Index"))
        Next

        For j = 0 To CInt(NUDNbPlayerWanted.Value - 1)

            ToolStripProgressBar1.Maximum = CInt(NUDNbPlayerWanted.Value)
            Index_To_Multi = Array_Index_Players_Generate(j)
            ' IDs run on from NUDMinID, so with 5001 and three slots wanted they become 5001, 5002
            ' and 5003. The Index column value is used as the row position in Table_Players_2013.
            Main_Form.Table_Players_2013.Rows(Index_To_Multi).Item("PlayerID") = NUDMinID.Value + Nb_players_generated
            Main_Form.Table_Players_2013.Rows(Index_To_Multi).Item("Nom") = "[Added Player]"
            Nb_players_generated = Nb_players_generated + 1
            ToolStripProgressBar1.PerformStep()

        Next

    End Sub
#End Region

End Class

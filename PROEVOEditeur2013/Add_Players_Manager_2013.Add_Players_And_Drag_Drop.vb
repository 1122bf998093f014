' Lets the user fill and edit blocks of 4-byte player IDs inside a locked-players data buffer,
' then rebuild that buffer. Main_Form.Table_Locked_Players holds each block's Offset and Lenght,
' Block_Locked_Players holds each block's bytes, and Extra_DLC_Locked_Players_DB_dt0f_Unz holds
' the whole buffer. Each edit resizes one block, shifts the Offset of every later block by the
' size change, and then rewrites that block's bytes. Choosing a block loads it into tableBlockTmp
' and ListView5, which must stay row-for-row in step because the drop, remove and blank handlers
' use the same index in both.
Partial Public Class Add_Players_Manager_2013
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaces block 0 with the PlayerID of each filtered row of Table_Players_2013, in ascending
    ''' Index order, then rebuilds the whole buffer. A block takes four bytes a player: 300 players
    ''' give 1200 bytes, and if block 0 held 1000 bytes, Difference is 200 and each later block's
    ''' Offset moves up by 200. ListView5 and tableBlockTmp are not refreshed here.
    ''' </summary>
    Private Sub Generate_Players_DB()
        Dim View As New DataView
        View.Table = Main_Form.Table_Players_2013
        View.Sort = "Index ASC"
        View.RowFilter = "PlayerID <> 4294967295 and PlayerID < 1048576"

        Dim Debut, Lenght, toMoveNext, LenghtTmp, Block_Total_Lenght, x_maj_block, x, i As Integer
        Dim Debut_Block As Object
        Dim Data_Buffer() As Byte
        Dim Difference, Nb_players As Integer

        '=============================================================================
        '==============================BLOCK LOCKED PLAYERS=================================
        '=============================================================================
        Debut = 0
        Nb_players = View.Count
        LenghtTmp = CInt(Main_Form.Table_Locked_Players.Rows(Debut).Item("Lenght"))

        Block_Total_Lenght = Nb_players * 4
        Difference = Block_Total_Lenght - LenghtTmp

        Main_Form.Table_Locked_Players.Rows(Debut)("Lenght") = Block_Total_Lenght
        For x_maj_block = Debut + 1 To Nb_Blocks_Locked - 1
            Main_Form.Table_Locked_Players.Rows(x_maj_block)("Offset") += Difference
        Next

        ' recopiage
        ReDim Block_Locked_Players(Debut)(Block_Total_Lenght - 1)

        For x = 0 To Nb_players - 1
            ' Player x goes to bytes x*4 to x*4+3 of block 0, written by BitConverter in the
            ' machine's byte order.
            Buffer.BlockCopy(BitConverter.GetBytes(View.Item(x).Item("PlayerID")), 0, Block_Locked_Players(0), x * 4, 4)
        Next

        'end recopiage

        'reintegration des data
        toMoveNext = CInt(Main_Form.Table_Locked_Players.Rows(Nb_Blocks_Locked - 1)("Offset") + Main_Form.Table_Locked_Players.Rows(Nb_Blocks_Locked - 1)("Lenght"))

        ReDim Data_Buffer(toMoveNext - 1)
        Debut_Block = Main_Form.Table_Locked_Players.Rows(0)("Offset")

        'on complete avec les 1ere data avant le 1er block
        Buffer.BlockCopy(Extra_DLC_Locked_Players_DB_dt0f_Unz, 0, Data_Buffer, 0, Main_Form.Table_Locked_Players.Rows(0)("Offset"))

        ' Each block gets a 12-byte header entry from byte 8. Its offset goes at 8+i*12 and its
        ' length at 12+i*12, so block 2 writes at bytes 32 and 36. The 4 bytes after each pair are
        ' not written here.
        For i = 0 To Nb_Blocks_Locked - 1
            Select Case i
                Case 0
                    Debut = Main_Form.Table_Locked_Players.Rows(i)("Offset")
                    Lenght = Main_Form.Table_Locked_Players.Rows(i)("Lenght")
                Case 1 To Nb_Blocks_Locked - 1
                    ' Each later block starts where the previous one ends, not at its own Offset,
                    ' so the blocks are packed back to back from block 0's Offset.
                    Debut = Main_Form.Table_Locked_Players.Rows(i - 1)("Offset") + Main_Form.Table_Locked_Players.Rows(i - 1)("Lenght")
                    Lenght = Main_Form.Table_Locked_Players.Rows(i)("Lenght")
            End Select
            Buffer.BlockCopy(BitConverter.GetBytes(Debut), 0, Data_Buffer, 8 + i * 12, 4)
            Buffer.BlockCopy(BitConverter.GetBytes(Lenght), 0, Data_Buffer, 12 + i * 12, 4)

            Buffer.BlockCopy(Block_Locked_Players(i), 0, Data_Buffer, Debut, Lenght)
        Next

        Extra_DLC_Locked_Players_DB_dt0f_Unz = Data_Buffer
    End Sub

    ''' <summary>
    ''' Each option runs its steps in a fixed order and then reloads the locked-player data. The
    ''' success message shows NUDNbPlayerWanted.Value, not a count taken from the generated data.
    ''' </summary>
    Private Sub Button_Add_Players_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Add_Players.Click
        If RadioButton_Add_DB_et_OF.Checked = True Then
            Generate_Players_OF()
            If Players_Form_Load = True Then
                Players_Form.AfficherListPlayer()
            End If

            ' Generate_Players_DB reads Table_Players_2013 at call time, so it sees whatever
            ' Generate_Players_OF has just left in that table.
            Generate_Players_DB()
            Load_Locked_Players_Data()

            MessageBox.Show("OK" & vbNewLine & Convert.ToInt32(NUDNbPlayerWanted.Value) & " players generated !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

        ElseIf RadioButton_Add_OF.Checked = True Then
            Generate_Players_OF()
            If Players_Form_Load = True Then
                Players_Form.AfficherListPlayer()
            End If

            Load_Locked_Players_Data()

            MessageBox.Show("OK" & vbNewLine & Convert.ToInt32(NUDNbPlayerWanted.Value) & " players generated !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

        ElseIf RadioButton_Add_DB.Checked = True Then
            Generate_Players_DB()
            Load_Locked_Players_Data()

            MessageBox.Show("OK" & vbNewLine & Convert.ToInt32(NUDNbPlayerWanted.Value) & " players added !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("You have to choose an option for Adding Players !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    ''' <summary>
    ''' The three option handlers share one pattern. The checked option turns bold at size 9 and
    ''' enables the add button, and an unchecked one goes back to regular size 8. None of them
    ''' disables the button again.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_Add_DB_et_OF.CheckedChanged
        If RadioButton_Add_DB_et_OF.Checked = True Then
            Me.RadioButton_Add_DB_et_OF.Font = New Drawing.Font("Trebuchet MS", 9, FontStyle.Bold)
            Button_Add_Players.Enabled = True
        Else
            Me.RadioButton_Add_DB_et_OF.Font = New Drawing.Font("Trebuchet MS", 8, FontStyle.Regular)
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_Add_OF.CheckedChanged
        If RadioButton_Add_OF.Checked = True Then
            Me.RadioButton_Add_OF.Font = New Drawing.Font("Trebuchet MS", 9, FontStyle.Bold)
            Button_Add_Players.Enabled = True
        Else
            Me.RadioButton_Add_OF.Font = New Drawing.Font("Trebuchet MS", 8, FontStyle.Regular)
        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_Add_DB.CheckedChanged
        If RadioButton_Add_DB.Checked = True Then
            Me.RadioButton_Add_DB.Font = New Drawing.Font("Trebuchet MS", 9, FontStyle.Bold)
            Button_Add_Players.Enabled = True
        Else
            Me.RadioButton_Add_DB.Font = New Drawing.Font("Trebuchet MS", 8, FontStyle.Regular)
        End If
    End Sub


    ''' <summary>
    ''' Lists every row of Table_Players_2013 without a filter, as PlayerID and Nom, so each
    ''' ListView11 item sits at its table row's index. ListView5_DragDrop reads the dragged player
    ''' back from ListView11 by that index.
    ''' </summary>
    Private Sub Afficher_Players_OF()
        Me.ListView11.Items.Clear()

        ' The list is laid out once, not once a player.
        ListView11.BeginUpdate()
        Dim Item As ListViewItem
        For i As Integer = 0 To Main_Form.Table_Players_2013.Rows.Count - 1
            Item = New ListViewItem
            Item.Text = CStr(Main_Form.Table_Players_2013.Rows(i)("PlayerID"))
            Item.SubItems.Add(Main_Form.Table_Players_2013.Rows(i)("Nom"))
            ListView11.Items.Add(Item)

        Next
        ListView11.EndUpdate()
        LabelControl1.Text = "Nb Players: " & ListView11.Items.Count
    End Sub


    ''' <summary>
    ''' Reads one line for each block, so combo index i names block i. The other handlers use the
    ''' selected index directly as the block number. Finally closes the reader even if a read or add
    ''' throws.
    ''' </summary>
    Private Sub Charger_Combobox_Locked()
        Me.ComboBox_Locked_Players.Items.Clear()
        Dim ligne As String
        Dim lecteur As System.IO.StreamReader
        lecteur = New System.IO.StreamReader(Path_Locked_Players_cfg, System.Text.Encoding.Default)
        Try
        For i As Integer = 0 To Nb_Blocks_Locked - 1

            'Lecture de la ligne
            ligne = lecteur.ReadLine

            'Ajout de la ligne au controle
            ComboBox_Locked_Players.Items.Add(ligne)

        Next
        Finally
            'Fermeture du flux
            lecteur.Close()
        End Try


    End Sub

    Private Sub ComboBox_Locked_Players_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Locked_Players.SelectedIndexChanged

        Select Case ComboBox_Locked_Players.SelectedIndex
            Case 0
                UnlockAllPlayersToolStripMenuItem.Enabled = False
            Case 1
                UnlockAllPlayersToolStripMenuItem.Enabled = True
        End Select


        ListView5.Items.Clear()
        Dim index_player As Integer
        Dim index_Table_players As String
        Dim ColIndexData As DataColumn
        Dim index_block As Integer


        index_block = ComboBox_Locked_Players.SelectedIndex

        ' Each selection starts a fresh table. Edits are not lost, because every handler writes
        ' them into Block_Locked_Players as it goes.
        tableBlockTmp = New DataTable

        ColIndexData = tableBlockTmp.Columns.Add("ID", Type.GetType("System.Int32"))

        tableBlockTmp.Columns.Add("Name", Type.GetType("System.String"))

        Dim View As New DataView
        View.Table = Main_Form.Table_Players_2013
        ' Sorting on PlayerID lets View.Find look a player up by ID. The Index value of the found
        ' row is then used as a row number into Table_Players_2013.
        View.Sort = "PlayerID"
        ' There is one entry every 4 bytes: a 12-byte block gives x = 0, 1 and 2, read at offsets
        ' 0, 4 and 8.
        For x As Integer = 0 To Block_Locked_Players(index_block).Length / 4 - 1
            row = tableBlockTmp.NewRow

            Dim ListItem1 As New ListViewItem

            ' The ID is read as a signed 32-bit value, so an entry with its top bit set comes out
            ' negative and takes the dashed branch.
            Sel_ID_Player = BitConverter.ToInt32(Block_Locked_Players(index_block), 0 + x * 4)
            row("ID") = Sel_ID_Player
            If Sel_ID_Player >= 0 Then
                index_player = View.Find(Sel_ID_Player)
                Player_Name = ""

                If index_player >= 0 Then
                    index_Table_players = View.Item(index_player).Item("Index").ToString

                    Player_Name = Main_Form.Table_Players_2013.Rows(CInt(index_Table_players))("Nom")
                    row("Name") = Player_Name
                End If

            Else
                Player_Name = "------------"
                row("Name") = Player_Name

            End If

            tableBlockTmp.Rows.Add(row)

            ListItem1.Text = Sel_ID_Player
            ListItem1.SubItems.Add(Player_Name)

            ListView5.Items.Add(ListItem1)

        Next

        LabelControl2.Text = "Nb Players: " & ListView5.Items.Count
    End Sub


    Private Sub ListView11_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles ListView11.ItemDrag
        ' This method initiates a drag-and-drop operation.

        If Not sender Is Nothing Then
            If TypeOf (sender) Is ListView Then
                Dim lst As ListView = CType(sender, ListView)

                ' These effects are used to indicate whether the items being 
                ' dragged from this list view will be copied or moved to the 
                ' target drop location. The call to DoDragDrop will block until 
                ' the drag operation is complete. 
                lst.DoDragDrop(e.Item, DragDropEffects.Copy Or DragDropEffects.Move)
                lst = Nothing
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs while the pointer moves over ListView5 and records in IndexInsertion and ctrlPress
    ''' where and how a drop would apply. Over empty space below the items it exits without setting
    ''' an effect.
    ''' </summary>
    Private Sub ListView5_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListView5.DragOver

        ' This event handler allows the drop operation to occur, based 
        ' on the data present in DragEventArgs. The event arguments include 
        ' the location where the drop will occur. 

        ' Check for the existance of the ListViewItem format. 
        If e.Data.GetDataPresent(GetType(ListViewItem)) Then

            ' Find the item under the drop point.
            Dim drop_point As Point = ListView5.PointToClient(New Point(e.X, e.Y))
            Dim item As ListViewItem = ListView5.GetItemAt(drop_point.X, drop_point.Y)
            If item Is Nothing Then
                Exit Sub
            End If

            ' Each branch below also selects the hovered item. ListView5_DragDrop takes its target
            ' from SelectedIndices(0), the first selected index, not from IndexInsertion.
            IndexInsertion = item.Index

            ' KeyState holds buttons and modifiers as bit flags: left button 1, SHIFT 4, CTRL 8.
            ' So 9 is CTRL with the left button and 5 is SHIFT with it. The tests are exact, so
            ' any other combination, such as both keys, falls to the last branch.
            If (e.KeyState = 9) Then
                ' CTRL key is pressed.
                e.Effect = DragDropEffects.Copy
                ctrlPress = 1
                ' Select the target item.
                ListView5.Items.Item(IndexInsertion).Selected = True
            ElseIf e.KeyState = 5 Then
                ' SHIFT key is pressed.
                e.Effect = DragDropEffects.Move
                ctrlPress = 2
                ' Select the target item.
                ListView5.Items.Item(IndexInsertion).Selected = True
            Else
                ' No modifier key.
                e.Effect = DragDropEffects.Move
                ctrlPress = 0
                ' Select the target item.
                ListView5.Items.Item(IndexInsertion).Selected = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' Applies the drop to tableBlockTmp and ListView5 together, then resizes the current block and
    ''' rewrites its bytes from tableBlockTmp. With ctrlPress 0 the target row is overwritten, with
    ''' 1 the player is inserted before it, and with 2 it is appended. The whole buffer is not
    ''' touched here; Save_file_Locked_Players rebuilds it from these arrays.
    ''' </summary>
    Private Sub ListView5_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListView5.DragDrop

        Dim data As ListViewItem = New ListViewItem
        Dim lst As ListView

        lst = CType(sender, ListView)
        ' Holds the row count before the drop and grows by one for each row added, so the block
        ' length below matches the new count.
        Dim Maxi_Players_Locked As Integer = ListView5.Items.Count

        If e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", False) Then


            data = CType(e.Data.GetData("System.Windows.Forms.ListViewItem"), ListViewItem)
            ' Get the index of the item that is being dragged.
            Dim dragIndex As Integer = data.Index
            Dim InsertedIndex As Integer

            InsertedIndex = ListView5.SelectedIndices(0)

            Sel_ID_Player = CInt(ListView11.Items.Item(dragIndex).SubItems.Item(0).Text)
            Player_Name = ListView11.Items.Item(dragIndex).SubItems.Item(1).Text


            Select Case ctrlPress

                Case Is = 0

                    tableBlockTmp.Rows(InsertedIndex)("ID") = Sel_ID_Player
                    tableBlockTmp.Rows(InsertedIndex)("Name") = Player_Name
                    ListView5.Items.Item(InsertedIndex).SubItems.Item(0).Text = Sel_ID_Player
                    ListView5.Items.Item(InsertedIndex).SubItems.Item(1).Text = Player_Name
                Case Is = 1
                    Dim view1 As New DataView(tableBlockTmp)
                    Dim BlockLenghtDB As Integer = view1.Count
                    If Maxi_Players_Locked <= BlockLenghtDB Then
                        Maxi_Players_Locked += 1
                        Dim Row_Block As DataRow = tableBlockTmp.NewRow
                        Row_Block("ID") = Sel_ID_Player
                        Row_Block("Name") = Player_Name
                        tableBlockTmp.Rows.InsertAt(Row_Block, InsertedIndex)

                        Dim Row_Data() As String = {CStr(Sel_ID_Player), Player_Name}

                        Dim ListData As New ListViewItem(Row_Data)
                        ListView5.Items.Insert(InsertedIndex, ListData)
                    Else

                        Dim Row_Block As DataRow = tableBlockTmp.NewRow
                        Row_Block("ID") = Sel_ID_Player
                        Row_Block("Name") = Player_Name
                        tableBlockTmp.Rows.InsertAt(Row_Block, InsertedIndex)

                        Dim Row_Data() As String = {CStr(Sel_ID_Player), Player_Name}

                        Dim ListData As New ListViewItem(Row_Data)
                        ListView5.Items.Insert(InsertedIndex, ListData)
                    End If

                Case Is = 2

                    Maxi_Players_Locked += 1

                    Dim Row_Block As DataRow = tableBlockTmp.NewRow
                    Row_Block("ID") = Sel_ID_Player
                    Row_Block("Name") = Player_Name
                    tableBlockTmp.Rows.Add(Row_Block)

                    Dim Row_Data() As String = {CStr(Sel_ID_Player), Player_Name}

                    Dim ListData As New ListViewItem(Row_Data)
                    ListView5.Items.Add(ListData)
            End Select


            '*********************************************************
            '************************Block Locked*********************
            '*********************************************************

            Dim index_block As Integer = ComboBox_Locked_Players.SelectedIndex

            Dim LenghtTmp As Integer = CInt(Main_Form.Table_Locked_Players.Rows(index_block)("Lenght"))

            ' A CTRL drop on a 10-player block of 40 bytes gives 11 players and 44 bytes.
            ' Difference is then +4, and each later block's Offset moves up by 4.
            Dim Block_Total_Lenght As Integer = Maxi_Players_Locked * 4
            Dim Difference As Integer = Block_Total_Lenght - LenghtTmp
            Dim x_maj_block As Integer

            Main_Form.Table_Locked_Players.Rows(index_block)("Lenght") = Block_Total_Lenght
            For x_maj_block = index_block + 1 To Nb_Blocks_Locked - 1
                Main_Form.Table_Locked_Players.Rows(x_maj_block)("Offset") += Difference
            Next

            ' recopiage
            ReDim Block_Locked_Players(index_block)(Block_Total_Lenght - 1)

            For x_maj_block = 0 To tableBlockTmp.Rows.Count - 1
                Buffer.BlockCopy(BitConverter.GetBytes(tableBlockTmp.Rows(x_maj_block)("ID")), 0, Block_Locked_Players(index_block), x_maj_block * 4, 4)
            Next

            'end recopiage

        End If


    End Sub

    Private Sub ListView5_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles ListView5.ItemDrag

    End Sub

    ''' <summary>
    ''' Rebuilds the whole buffer in memory with the same layout as the end of Generate_Players_DB.
    ''' It keeps the old bytes before block 0, writes a 12-byte header entry for each block from
    ''' byte 8, and packs the blocks back to back. No file is written here.
    ''' </summary>
    Sub Save_file_Locked_Players(ByVal filename As String)

        Dim objBitmap As Object
        Dim objOffset1, toMoveNext, i As Integer


        toMoveNext = CInt(Main_Form.Table_Locked_Players.Rows(Nb_Blocks_Locked - 1)("Offset") + Main_Form.Table_Locked_Players.Rows(Nb_Blocks_Locked - 1)("Lenght"))

        Dim longueur As Integer
        Dim TempBuffer(toMoveNext - 1) As Byte
        objBitmap = Main_Form.Table_Locked_Players.Rows(0)("Offset")

        'on complete avec les 1ere data avant le 1er block
        Buffer.BlockCopy(Extra_DLC_Locked_Players_DB_dt0f_Unz, 0, TempBuffer, 0, Main_Form.Table_Locked_Players.Rows(0)("Offset"))
        For i = 0 To Nb_Blocks_Locked - 1
            Select Case i
                Case Is = 0
                    objOffset1 = Main_Form.Table_Locked_Players.Rows(i)("Offset")
                    longueur = Main_Form.Table_Locked_Players.Rows(i)("Lenght")

                Case 1 To Nb_Blocks_Locked - 1
                    objOffset1 = Main_Form.Table_Locked_Players.Rows(i - 1)("Offset") + Main_Form.Table_Locked_Players.Rows(i - 1)("Lenght")
                    longueur = Main_Form.Table_Locked_Players.Rows(i)("Lenght")
            End Select

            Buffer.BlockCopy(BitConverter.GetBytes(objOffset1), 0, TempBuffer, 8 + i * 12, 4)
            Buffer.BlockCopy(BitConverter.GetBytes(longueur), 0, TempBuffer, 12 + i * 12, 4)
            Buffer.BlockCopy(Block_Locked_Players(i), 0, TempBuffer, objOffset1, longueur)

        Next

        Extra_DLC_Locked_Players_DB_dt0f_Unz = TempBuffer
    End Sub


    ''' <summary>
    ''' Removes the selected entry from tableBlockTmp and ListView5 at the same index, then shrinks
    ''' the block by 4 bytes and moves each later Offset down by 4. A 10-player block becomes 9
    ''' players and 36 bytes, with Difference -4.
    ''' </summary>
    Private Sub RemoveSelectedTeamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveSelectedTeamToolStripMenuItem.Click
        If ListView5.SelectedIndices.Count = 0 Then Exit Sub
        Dim Maxi_Players_Locked As Integer = ListView5.Items.Count
        Dim dragIndex As Integer = ListView5.SelectedIndices(0)

        Sel_ID_Player = CInt(ListView5.Items.Item(dragIndex).SubItems.Item(0).Text)
        tableBlockTmp.Rows.RemoveAt(ListView5.SelectedIndices(0))
        ListView5.Items.RemoveAt(ListView5.SelectedIndices(0))


        Maxi_Players_Locked = Maxi_Players_Locked - 1

        ' ********************************************************
        '********************* Block Locked ************************
        '***********************************************************

        Dim index_block, LenghtTmp, Lenght_Total_Block_Selected, Difference, x_maj_block As Integer

        index_block = ComboBox_Locked_Players.SelectedIndex

        LenghtTmp = CInt(Main_Form.Table_Locked_Players.Rows(index_block)("Lenght"))
        Lenght_Total_Block_Selected = Maxi_Players_Locked * 4

        Difference = Lenght_Total_Block_Selected - LenghtTmp

        Main_Form.Table_Locked_Players.Rows(index_block)("Lenght") = Lenght_Total_Block_Selected
        For x_maj_block = index_block + 1 To Nb_Blocks_Locked - 1
            Main_Form.Table_Locked_Players.Rows(x_maj_block)("Offset") += Difference
        Next

        'reconstruction du block locked
        ReDim Block_Locked_Players(index_block)(Lenght_Total_Block_Selected - 1)

        For x_maj_block = 0 To tableBlockTmp.Rows.Count - 1
            Buffer.BlockCopy(BitConverter.GetBytes(tableBlockTmp.Rows(x_maj_block)("ID")), 0, Block_Locked_Players(index_block), x_maj_block * 4, 4)
        Next

        LabelControl2.Text = "Nb Players: " & ListView5.Items.Count

    End Sub

    ''' <summary>
    ''' Blanks the selected entry rather than removing it: its ID becomes 0 and its name a dashed
    ''' line. The count is unchanged, so Difference is 0 when the stored length already matches, and
    ''' only that slot's bytes become zero. When the block is reopened, 0 is looked up like any
    ''' other ID because it is not negative.
    ''' </summary>
    Private Sub DeleteSelectedTeamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteSelectedTeamToolStripMenuItem.Click
        If ListView5.SelectedIndices.Count = 0 Then Exit Sub

        Dim Maxi_Players_Locked As Integer = ListView5.Items.Count
        Dim View As New DataView(tableBlockTmp)
        Dim BlockLenghtDB As Integer = View.Count


        tableBlockTmp.Rows(ListView5.SelectedIndices(0))("ID") = 0
        tableBlockTmp.Rows(ListView5.SelectedIndices(0))("Name") = "-----------"
        ListView5.Items.Item(ListView5.SelectedIndices(0)).SubItems.Item(0).Text = 0
        ListView5.Items.Item(ListView5.SelectedIndices(0)).SubItems.Item(1).Text = "-----------"
        ' ********************************************************
        '********************* Block Locked ************************
        '***********************************************************

        Dim index_block, LenghtTmp, Lenght_Total_Block_Selected, Difference, x_maj_block As Integer

        index_block = ComboBox_Locked_Players.SelectedIndex

        LenghtTmp = CInt(Main_Form.Table_Locked_Players.Rows(index_block)("Lenght"))
        Lenght_Total_Block_Selected = Maxi_Players_Locked * 4

        Difference = Lenght_Total_Block_Selected - LenghtTmp

        Main_Form.Table_Locked_Players.Rows(index_block)("Lenght") = Lenght_Total_Block_Selected
        For x_maj_block = index_block + 1 To Nb_Blocks_Locked - 1
            Main_Form.Table_Locked_Players.Rows(x_maj_block)("Offset") += Difference
        Next

        'reconstruction du block locked
        ReDim Block_Locked_Players(index_block)(Lenght_Total_Block_Selected - 1)

        For x_maj_block = 0 To tableBlockTmp.Rows.Count - 1
            Buffer.BlockCopy(BitConverter.GetBytes(tableBlockTmp.Rows(x_maj_block)("ID")), 0, Block_Locked_Players(index_block), x_maj_block * 4, 4)
        Next

        LabelControl2.Text = "Nb Players: " & ListView5.Items.Count
    End Sub


End Class

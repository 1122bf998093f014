Imports System.IO
Imports PESLib.IO
Imports PESLib.Misc

Imports System.Data
Imports System.Windows.Forms
Imports PESLib
Imports Microsoft.VisualBasic
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Text


Partial Public Class DB_Locked_Players_Manager_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the blocks back to Path_Locked_Players_Data_DB, the path last loaded or opened. The
    ''' message box shows only after Save_file_Locked_Players returns, so an exception during the
    ''' save skips it.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Save_file_Locked_Players(Path_Locked_Players_Data_DB)
        MessageBox.Show("File Saved !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Runs the same save as the Save menu item, to the same stored path.
    ''' </summary>
    Private Sub ToolStripBtnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripBtnSave.Click
        Save_file_Locked_Players(Path_Locked_Players_Data_DB)
        MessageBox.Show("File Saved !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Save As writes to the chosen file but leaves Path_Locked_Players_Data_DB unchanged, so a
    ''' later plain Save still targets the originally opened file. The dialog text, default name and
    ''' filter pairs are built from the _2012 names.
    ''' </summary>
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        SaveFileDialog1.Title = "Save unnamed" & Locked_Players_DB_Filename_2012 & " file from " & DataBase_IMG_Name_2012 & " or unnamed" & Extra_DLC_Locked_Players_DB_Filename_2012 & " from " & Extra_DLC_IMG_Name_2012
        SaveFileDialog1.FileName = "Leagues" & Extra_DLC_Locked_Players_DB_Filename_2012
        SaveFileDialog1.Filter = "(" & Extra_DLC_Locked_Players_DB_Filename_Search_2012 & ")|" & Extra_DLC_Locked_Players_DB_Filename_Search_2012 & "|(" & Locked_Players_DB_Filename_Search_2012 & ")|" & Locked_Players_DB_Filename_Search_2012 & "|All files (*.*)|*.*"
        If SaveFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Save_file_Locked_Players(SaveFileDialog1.FileName)
            MessageBox.Show(Path.GetFileName(SaveFileDialog1.FileName) & " have been saved here :" & vbCrLf & vbCrLf & SaveFileDialog1.FileName, "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Fills ListView11 by row position, so item k stands for row k of Table_Players_2012_OF2.
    ''' ListView11_SelectedIndexChanged relies on that match when it reads Rows(lig).
    ''' </summary>
    Private Sub Afficher_Players_OF()
        ListView11.Items.Clear()
        For k As Integer = 0 To NB_Max_Players_OF_2012 - 1
            Dim Item As New ListViewItem
            Item.Text = Main_Form.Table_Players_2012_OF2.Rows(k)("PlayerID")
            Item.SubItems.Add(Main_Form.Table_Players_2012_OF2.Rows(k)("Nom"))
            ListView11.Items.Add(Item)
        Next
    End Sub

    ''' <summary>
    ''' Reads one block name per line for each of the Nb_Blocks_Locked blocks, so
    ''' Load_Locked_Players_Data must have set that count first.
    ''' </summary>
    Private Sub Charger_Combobox_Locked()
        ComboBox_Locked_Players.Items.Clear()

        Dim TM As String
        Dim LecteurT As StreamReader
        LecteurT = New StreamReader(Path_Locked_Players_cfg, System.Text.Encoding.Default)
        Try
        For i As Integer = 0 To Nb_Blocks_Locked - 1
            TM = LecteurT.ReadLine
            ComboBox_Locked_Players.Items.Add(TM)
        Next
        Finally
            LecteurT.Close()
        End Try
        ' Clearing the items reset the selection, so setting index 0 raises SelectedIndexChanged
        ' and builds the player list for block 0. This needs at least one block.
        ComboBox_Locked_Players.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Decompresses the file into src_Locked_Players, which Save_file_Locked_Players later reuses
    ''' for the header bytes. The table is cleared first so a reload does not add duplicate rows.
    ''' </summary>
    Public Sub Load_Locked_Players_Data(ByVal filename As String)
        Table_Locked_Players.Clear()
        Path_Locked_Players_Data_DB = filename
        BeforeDecompress(filename)
        src_Locked_Players = New Zlib().DeCompress(System.IO.File.ReadAllBytes(filename))

        ' The block count is the first 32-bit word. The entry table starts at byte 8, and each
        ' entry is 12 bytes: block offset, block length, text offset.
        Nb_Blocks_Locked = BitConverter.ToUInt32(src_Locked_Players, &H0)
        Dim Lenght_Locked_Block As Integer
        Dim Offset_Locked_Block As Integer
        Dim Lenght_of_Lenght As Integer
        Dim Encoding As New UTF8Encoding()
        Lenght_of_Lenght = BitConverter.ToUInt32(src_Locked_Players, &H1C) - BitConverter.ToUInt32(src_Locked_Players, &H10)

        For k As Integer = 0 To Nb_Blocks_Locked - 1

            Nrow = Table_Locked_Players.NewRow()
            Nrow("Index") = k

            ' Entry k sits at 8 + 12 * k. For k = 2 that is byte 32 for the offset, 36 for the
            ' length and 40 for the text offset.
            Offset_Locked_Block = BitConverter.ToUInt32(src_Locked_Players, &H8 + k * &HC)
            Lenght_Locked_Block = BitConverter.ToUInt32(src_Locked_Players, &HC + k * &HC)
            Dim Offset_Text As Integer = BitConverter.ToInt32(src_Locked_Players, &H10 + k * &HC)

            Nrow("Offset") = Offset_Locked_Block
            Nrow("Lenght") = Lenght_Locked_Block
            Nrow("Offset_Text") = Offset_Text
            ' Each block is copied into its own array, so edits change Block_Locked_Players and
            ' leave src_Locked_Players as loaded.
            ReDim Block_Locked_Players(k)(Lenght_Locked_Block - 1)
            System.Buffer.BlockCopy(src_Locked_Players, Offset_Locked_Block, Block_Locked_Players(k), 0, Lenght_Locked_Block)
            Table_Locked_Players.Rows.Add(Nrow)

        Next
    End Sub

    Private Sub Afficher_Locked_Players()

        ToolStripStatusLabel1.Text = Path_Locked_Players_Data_DB
        TextBox_Nb_Blocks.Text = Nb_Blocks_Locked
        DataGridView11.DataSource = Table_Locked_Players

    End Sub

    ''' <summary>
    ''' Rebuilds tableBlockTmp and ListView5 for the chosen block, row for row. The drop, remove,
    ''' delete and unlock handlers rely on the table row index matching the list item index.
    ''' </summary>
    Private Sub ComboBox_Locked_Players_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Locked_Players.SelectedIndexChanged

        ToolStripProgressBar1.Minimum = 0
        ToolStripProgressBar1.Value = 0

        ListView5.Items.Clear()

        Dim v As Integer = ComboBox_Locked_Players.SelectedIndex
        tableBlockTmp = New DataTable()

        Dim dtcolID As DataColumn = tableBlockTmp.Columns.Add("ID", Type.GetType("System.Int32"))
        Dim dtcolname As DataColumn = tableBlockTmp.Columns.Add("Name", Type.GetType("System.String"))

        Dim Offset_GB As Integer = Table_Locked_Players.Rows(v)("Offset")
        Dim Lenght_Block_GB As Integer = Table_Locked_Players.Rows(v)("Lenght")
        ' A block is a run of 4-byte player IDs, so a 40-byte block holds 10 players.
        ' NUD_Nb_Players keeps this count and the edit handlers derive the new block length from
        ' it.
        Dim Nb_Players As Integer = Lenght_Block_GB / 4

        NUD_Nb_Players.Value = Nb_Players

        Dim Player_Name As String = ""
        Dim dview As New System.Data.DataView()
        dview.Table = Main_Form.Table_Players_2012_OF2
        For k As Integer = 0 To Nb_Players - 1

            ToolStripProgressBar1.Maximum = Nb_Players

            Nrow = tableBlockTmp.NewRow()
            Dim newItem As New ListViewItem
            ' Slot k is the little-endian Int32 at byte 4 * k of the block.
            Dim Player_ID As Integer = BitConverter.ToInt32(Block_Locked_Players(v), 0 + k * 4)
            Nrow("ID") = Player_ID
            Player_Name = ""
            ' An ID of 0 is an empty slot and is shown as a dashed name rather than looked up.
            If Player_ID = 0 Then
                Player_Name = "------------"
                Nrow("Name") = Player_Name
            Else
                dview.Sort = "PlayerID"
                ' Find returns -1 for an ID not in Table_Players_2012_OF2, and the name then stays
                ' empty. A match gives the row's "Index" value, which is used to read "Nom" from
                ' the table.
                Dim ligne = dview.Find(Player_ID)
                If ligne >= 0 Then
                    Player_Name = Main_Form.Table_Players_2012_OF2.Rows(dview(ligne)("Index").ToString())("Nom")
                End If
                Nrow("Name") = Player_Name
            End If
            tableBlockTmp.Rows.Add(Nrow)

            newItem.Text = Player_ID

            newItem.SubItems.Add(Player_Name)

            ListView5.Items.Add(newItem)
            ToolStripProgressBar1.PerformStep()
        Next
        DataGridView16.DataSource = tableBlockTmp

    End Sub

    ''' <summary>
    ''' Stores the selected player in Player_Name and TextBox_PlayerID. ListView5_DragDrop writes
    ''' these two values, not the contents of the dragged item.
    ''' </summary>
    Private Sub ListView11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView11.SelectedIndexChanged
        For Each lig As Integer In ListView11.SelectedIndices
            Player_Name = Main_Form.Table_Players_2012_OF2.Rows(lig)("Nom")
            TextBox_PlayerID.Text = Main_Form.Table_Players_2012_OF2.Rows(lig)("PlayerID")
        Next
    End Sub

    ''' <summary>
    ''' The dragged ListViewItem is the drag data, and ListView5_DragDrop checks for exactly this
    ''' type name.
    ''' </summary>
    Private Sub ListView11_ItemDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles ListView11.ItemDrag
        DoDragDrop(e.Item, DragDropEffects.Move Or DragDropEffects.Copy)
    End Sub

    ''' <summary>
    ''' Chooses the edit the drop will make and selects the item under the pointer. The drop then
    ''' uses the first selected index as its target.
    ''' </summary>
    Private Sub ListView5_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListView5.DragOver
        Dim pointX As Integer
        Dim pointY As Integer
        Dim targetIndex As Integer
        Dim itemAtPoint As New ListViewItem
        Dim listview1_obj As ListView

        listview1_obj = CType(sender, ListView)

        ' Get the point where the user dragged the item to ( this is 
        ' in screen coordinates ), and convert it to represent 
        ' coordinates in the ListView.
        pointX = listview1_obj.PointToClient(New Point(e.X, e.Y)).X
        pointY = listview1_obj.PointToClient(New Point(e.X, e.Y)).Y

        ' Get the item that is located at the specified screen
        ' coordinates and return its index.
        itemAtPoint = CType(sender, ListView).GetItemAt(pointX, pointY)
        ' With no item under the pointer, ctrlPress and the selection keep their last values.
        If itemAtPoint Is Nothing Then Return
        targetIndex = itemAtPoint.Index
        If targetIndex >= 0 Then

            ' KeyState is a bit set: 1 is the left button, 4 is Shift and 8 is Ctrl. So 9 (left +
            ' Ctrl) means insert (ctrlPress 1) and 5 (left + Shift) means append (ctrlPress 2).
            ' Any other combination, including extra keys, replaces the slot (ctrlPress 0).
            If e.KeyState = 9 Then
                ' Set the Effect to Copy or Move depending on the key pressed.
                e.Effect = DragDropEffects.Copy
                ctrlPress = 1
                ' Select the item we are currently dragging over.
                ListView5.Items(targetIndex).Selected = True
            ElseIf e.KeyState = 5 Then
                e.Effect = DragDropEffects.Move
                ctrlPress = 2
                ListView5.Items(targetIndex).Selected = True
            Else

                e.Effect = DragDropEffects.Move
                ctrlPress = 0
                ListView5.Items(targetIndex).Selected = True
            End If
        End If

    End Sub

    Private Sub ListView5_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListView5.DragDrop
        ' This method will be called when the user drops the item.
        Dim draggedItem As New ListViewItem
        Dim listview2_obj As ListView
        listview2_obj = CType(sender, ListView)

        ' Code to insert item into second listview if it is 
        ' dragged from the first listview.
        If e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", False) = True Then
            draggedItem = CType(e.Data.GetData("System.Windows.Forms.ListViewItem"), ListViewItem)
            Dim targetIndex As Integer = draggedItem.Index

            Dim targetIndex2, NewLenght, Lenght_GB, Diff_Lenght As Integer
            ' The target is the ListView5 item selected during DragOver, which is also the
            ' tableBlockTmp row with that index.
            targetIndex2 = ListView5.SelectedIndices(0)
            Select Case ctrlPress

                ' Replace overwrites the target slot, so the player count and the block length
                ' stay the same.
                Case 0

                    tableBlockTmp.Rows(targetIndex2)("ID") = TextBox_PlayerID.Text
                    tableBlockTmp.Rows(targetIndex2)("Name") = Player_Name

                    ListView5.Items(targetIndex2).SubItems(0).Text = TextBox_PlayerID.Text
                    ListView5.Items(targetIndex2).SubItems(1).Text = Player_Name

                ' Insert puts the player before the target slot. Both branches insert the row, and
                ' the count only decides whether NUD_Nb_Players is raised.
                Case 1

                    Dim nbsel As Integer = NUD_Nb_Players.Value
                    Dim dview2 As New System.Data.DataView(tableBlockTmp)
                    Dim nb_lig As Integer = dview2.Count
                    If nbsel <= nb_lig Then
                        NUD_Nb_Players.Value = NUD_Nb_Players.Value + 1
                        Dim Row_Data(1) As String
                        Dim drow As DataRow
                        drow = tableBlockTmp.NewRow

                        drow("ID") = TextBox_PlayerID.Text
                        drow("Name") = Player_Name
                        tableBlockTmp.Rows.InsertAt(drow, targetIndex2)
                        Row_Data(0) = TextBox_PlayerID.Text
                        Row_Data(1) = Player_Name
                        Dim ListData As New ListViewItem(Row_Data)
                        ListView5.Items.Insert(targetIndex2, ListData)
                    Else

                        Dim drow As DataRow
                        drow = tableBlockTmp.NewRow
                        drow("ID") = TextBox_PlayerID.Text
                        drow("Name") = Player_Name
                        tableBlockTmp.Rows.InsertAt(drow, targetIndex2)

                        Dim Row_Data(1) As String

                        Row_Data(0) = TextBox_PlayerID.Text
                        Row_Data(1) = Player_Name
                        Dim ListData As New ListViewItem(Row_Data)
                        ListView5.Items.Insert(targetIndex2, ListData)
                    End If

                ' Append adds the player after the last slot and raises the count by one.
                Case 2

                    NUD_Nb_Players.Value = NUD_Nb_Players.Value + 1
                    Dim drow As DataRow
                    drow = tableBlockTmp.NewRow
                    drow("ID") = TextBox_PlayerID.Text
                    drow("Name") = Player_Name
                    tableBlockTmp.Rows.Add(drow)

                    Dim Row_Data(1) As String

                    Row_Data(0) = TextBox_PlayerID.Text
                    Row_Data(1) = Player_Name
                    Dim ListData As New ListViewItem(Row_Data)
                    ListView5.Items.Add(ListData)
            End Select


            ' Sets the new block length from the player count. Every later block's stored offset
            ' moves by the difference so blocks stay contiguous. For example, 10 players (40
            ' bytes) plus one insert gives 44 bytes, and each later offset grows by 4.
            Dim w As Integer = ComboBox_Locked_Players.SelectedIndex
            Dim Lenght_GB_BEFORE As Integer = Table_Locked_Players.Rows(w)("Lenght")
            NewLenght = NUD_Nb_Players.Value * 4
            Lenght_GB = NewLenght
            Diff_Lenght = Lenght_GB - Lenght_GB_BEFORE
            Table_Locked_Players.Rows(w)("Lenght") = Lenght_GB
            For k As Integer = w + 1 To Nb_Blocks_Locked - 1
                Table_Locked_Players.Rows(k)("Offset") += Diff_Lenght
            Next
            ' ReDim without Preserve empties the block, so it is fully rewritten from
            ' tableBlockTmp, 4 bytes per row.
            ReDim Block_Locked_Players(w)(Lenght_GB - 1)
            For l As Integer = 0 To tableBlockTmp.Rows.Count - 1
                ' The ID column is Int32, so GetBytes gives exactly the 4 bytes copied.
                Dim p = BitConverter.GetBytes(tableBlockTmp.Rows(l)("ID"))
                System.Buffer.BlockCopy(p, 0, Block_Locked_Players(w), 4 * l, 4)

            Next

        End If
        DataGridView16.DataSource = tableBlockTmp
    End Sub

    Private Sub ListView5_ItemDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles ListView5.ItemDrag
    End Sub

    ''' <summary>
    ''' Rebuilds the whole file from the header of the loaded data, the edited entry table and the
    ''' edited blocks, then compresses it. It needs at least one block, because it reads the last
    ''' and first rows.
    ''' </summary>
    Public Sub Save_file_Locked_Players(ByVal filename As String)
        Dim Offset_Locked_Block As Integer
        Dim Lenght_Locked_Block As Integer

        ' The output ends where the last block ends. For example, a last block at offset 500 with
        ' length 40 gives a 540-byte buffer.
        Dim Lenght_GB As Integer = Table_Locked_Players.Rows(Nb_Blocks_Locked - 1)("Offset") + Table_Locked_Players.Rows(Nb_Blocks_Locked - 1)("Lenght")

        Dim Offset_Paquet As Integer
        Dim Data(0 To Lenght_GB - 1) As Byte

        ' Everything before block 0 is copied unchanged, including the count and each text offset.
        ' Only the offset and length words are rewritten below.
        Buffer.BlockCopy(src_Locked_Players, 0, Data, 0, Table_Locked_Players.Rows(0)("Offset"))

        For k As Integer = 0 To Nb_Blocks_Locked - 1

            ' Block 0 keeps its stored offset. Each later block starts right after the previous
            ' one, using that row's stored offset plus length. A block at 200 with length 40 puts
            ' the next at 240.
            Select Case k
                Case 0
                    Offset_Paquet = Table_Locked_Players.Rows(k)("Offset")
                    Lenght_Locked_Block = Table_Locked_Players.Rows(k)("Lenght")
                Case 1 To Nb_Blocks_Locked - 1
                    Offset_Paquet = Table_Locked_Players.Rows(k - 1)("Offset") + Table_Locked_Players.Rows(k - 1)("Lenght")
                    Lenght_Locked_Block = Table_Locked_Players.Rows(k)("Lenght")

            End Select

            ' Len of an Integer is 4, so each word fills exactly its 4-byte slot in the 12-byte
            ' entry.
            Buffer.BlockCopy(BitConverter.GetBytes(Offset_Paquet), 0, Data, &H8 + k * &HC, Len(Offset_Paquet))
            Buffer.BlockCopy(BitConverter.GetBytes(Lenght_Locked_Block), 0, Data, &HC + k * &HC, Len(Lenght_Locked_Block))

            Buffer.BlockCopy(Block_Locked_Players(k), 0, Data, Offset_Paquet, Lenght_Locked_Block)


        Next

        ' The packed buffer is compressed with the same Zlib class used to load it.
        File.WriteAllBytes(filename, New Zlib().Compress(Data))
    End Sub

    ''' <summary>
    ''' Removes the selected slot, so the count drops by one, the block shrinks by 4 bytes, and
    ''' every later offset moves back by 4.
    ''' </summary>
    Private Sub RemoveSelectedTeamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveSelectedTeamToolStripMenuItem.Click
        Dim Diff_Lenght, Lenght_GB_BEFORE, Lenght_GB, NewLenght As Integer

        Dim nbsel As Integer = NUD_Nb_Players.Value
        Dim dview2 As New System.Data.DataView(tableBlockTmp)
        Dim nb_lig As Integer = dview2.Count

        If ListView5.SelectedIndices.Count = 0 Then Return
        ' The table row is removed before the list item. Both calls use the selection index, which
        ' still refers to the same slot when the table row is removed.
        tableBlockTmp.Rows.RemoveAt(ListView5.SelectedIndices(0))

        ListView5.Items.RemoveAt(ListView5.SelectedIndices(0))
        NUD_Nb_Players.Value = NUD_Nb_Players.Value - 1

        Dim w As Integer = ComboBox_Locked_Players.SelectedIndex
        Lenght_GB_BEFORE = Table_Locked_Players.Rows(w)("Lenght")
        NewLenght = NUD_Nb_Players.Value * 4

        Lenght_GB = NewLenght
        Diff_Lenght = Lenght_GB - Lenght_GB_BEFORE

        Table_Locked_Players.Rows(w)("Lenght") = Lenght_GB
        For k As Integer = w + 1 To Nb_Blocks_Locked - 1
            Table_Locked_Players.Rows(k)("Offset") += Diff_Lenght
        Next
        ReDim Block_Locked_Players(w)(Lenght_GB - 1)
        For l As Integer = 0 To tableBlockTmp.Rows.Count - 1
            Dim p = BitConverter.GetBytes(tableBlockTmp.Rows(l)("ID"))
            System.Buffer.BlockCopy(p, 0, Block_Locked_Players(w), 4 * l, 4)

        Next

        DataGridView16.DataSource = tableBlockTmp
    End Sub

    ''' <summary>
    ''' Empties the selected slot by setting its ID to 0, the value shown as dashes. The count is
    ''' unchanged, so the length difference is normally 0 and later offsets stay put. The block
    ''' bytes are still rewritten.
    ''' </summary>
    Private Sub DeleteSelectedTeamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteSelectedTeamToolStripMenuItem.Click
        Dim Diff_Lenght, Lenght_GB_BEFORE, Lenght_GB, NewLenght As Integer
        Dim nbsel As Integer = NUD_Nb_Players.Value
        Dim dview2 As New System.Data.DataView(tableBlockTmp)
        Dim nb_lig As Integer = dview2.Count

        If ListView5.SelectedIndices.Count = 0 Then Return
        tableBlockTmp.Rows(ListView5.SelectedIndices(0))("ID") = 0
        tableBlockTmp.Rows(ListView5.SelectedIndices(0))("Name") = "-----------"

        ListView5.Items(ListView5.SelectedIndices(0)).SubItems(0).Text = 0
        ListView5.Items(ListView5.SelectedIndices(0)).SubItems(1).Text = "-----------"

        Dim w As Integer = ComboBox_Locked_Players.SelectedIndex
        Lenght_GB_BEFORE = Table_Locked_Players.Rows(w)("Lenght")
        NewLenght = NUD_Nb_Players.Value * 4

        Lenght_GB = NewLenght
        Diff_Lenght = Lenght_GB - Lenght_GB_BEFORE

        Table_Locked_Players.Rows(w)("Lenght") = Lenght_GB

        For k As Integer = w + 1 To Nb_Blocks_Locked - 1
            Table_Locked_Players.Rows(k)("Offset") += Diff_Lenght

        Next
        ReDim Block_Locked_Players(w)(Lenght_GB - 1)
        For l As Integer = 0 To tableBlockTmp.Rows.Count - 1
            Dim p = BitConverter.GetBytes(tableBlockTmp.Rows(l)("ID"))

            System.Buffer.BlockCopy(p, 0, Block_Locked_Players(w), 4 * l, 4)

        Next
        DataGridView16.DataSource = tableBlockTmp
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Empties every slot of the shown block. The length is taken from the row count rather than
    ''' from NUD_Nb_Players.
    ''' </summary>
    Private Sub Button_Unlock_Sel_Block_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Unlock_Sel_Block.Click

        Dim dview2 As New System.Data.DataView(tableBlockTmp)
        Dim nb_lig As Integer = dview2.Count

        For k As Integer = 0 To nb_lig - 1

            tableBlockTmp.Rows(k)("ID") = 0
            tableBlockTmp.Rows(k)("Name") = "-----------"

            ListView5.Items(k).SubItems(0).Text = 0
            ListView5.Items(k).SubItems(1).Text = "-----------"

        Next

        Dim w As Integer = ComboBox_Locked_Players.SelectedIndex

        Dim Lenght_GB_BEFORE As Integer = Table_Locked_Players.Rows(w)("Lenght")
        Dim NewLenght As Integer = nb_lig * 4

        Dim Lenght_GB As Integer = NewLenght
        Dim Diff_Lenght As Integer = Lenght_GB - Lenght_GB_BEFORE

        Table_Locked_Players.Rows(w)("Lenght") = Lenght_GB
        For k As Integer = w + 1 To Nb_Blocks_Locked - 1
            Table_Locked_Players.Rows(k)("Offset") += Diff_Lenght
        Next
        ReDim Block_Locked_Players(w)(Lenght_GB - 1)
        For l As Integer = 0 To tableBlockTmp.Rows.Count - 1
            Dim p = BitConverter.GetBytes(tableBlockTmp.Rows(l)("ID"))
            System.Buffer.BlockCopy(p, 0, Block_Locked_Players(w), 4 * l, 4)
        Next
        DataGridView16.DataSource = tableBlockTmp
    End Sub
End Class

' Edits groups of 16-bit IDs held in a compressed database file. After an 8-byte preamble, a
' header holds one 12-byte entry per group: offset, length and text offset.
' Load_Nationalities_Data_DB decompresses the file into src_Nationalities_Manager, fills
' Table_Nationalities_DB from the header and copies each group into Block_Nationalities_Manager.
' Choosing a group in ComboBox_Nationalities turns its block into tableBlockTmp and ListView5.
' Drops from ListView11, the right-click menu and ID edits in TextBox1 change tableBlockTmp,
' ListView5 and the block together, then reset the group's length and shift the offsets of each
' later group. Save_file_Nationalities_Manager rebuilds and recompresses the file from these
' shared structures, so a load must come first.
Imports System.IO
Imports System.Text
Imports PES2013Lib
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports PESLib.Misc

Partial Public Class DB_Countries_Manager_Form
    Inherits System.Windows.Forms.Form

    '------------------------- GLOBALS --------------------------


#Region "Nationalities Manager"

    '- Load Datas from Memory
    Private Sub Charger_Combobox_Nationalities()
        Dim Nationalities_name As String

        ComboBox_Nationalities.Items.Clear()

        ' Reads one display name per group from the groups config file, in group order, so line n
        ' names the group at index n; the file is read with the system default encoding.
        Dim reader_cfg As StreamReader = New StreamReader(Path_Nationalities_Groups_cfg, Encoding.Default)
        Try
        For i As Integer = 0 To Nb_Nationalities_Block - 1
            Nationalities_name = reader_cfg.ReadLine
            ComboBox_Nationalities.Items.Add(Nationalities_name)
            Select Case Nb_Nationalities_Block
                Case 17 To Nb_Nationalities_Block - 1
                    ComboBox_Nationalities.Items.Add("???")
            End Select
        Next
        Finally
            reader_cfg.Close()
        End Try

        ' Selecting index 0 raises SelectedIndexChanged, which fills ListView5 with the first
        ' group, so Table_Nationalities_DB and the blocks must already be loaded.
        ComboBox_Nationalities.SelectedIndex = 0
    End Sub

    'Load datas from Memory DB File
    Public Sub Load_Nationalities_Data_DB(filename As String)

        ' Clearing first keeps row index equal to group index, which the other methods rely on
        ' when they read Table_Nationalities_DB.Rows(i).
        Table_Nationalities_DB.Clear()
        Path_Nationalities_Data_DB = filename

        'Check if compressed
        BeforeDecompress(filename)
        Dim zlib As New PESLib.Misc.Zlib
        ' The decompressed bytes are kept because saving copies the header and everything before
        ' the first group from them.
        src_Nationalities_Manager = zlib.DeCompress(File.ReadAllBytes(filename))

        Dim ms As New MemoryStream(src_Nationalities_Manager, True)
        Dim br As New BinaryReader(ms)

        ms.Seek(0, SeekOrigin.Begin)


        'Header
        Nb_Nationalities_Block = CInt(br.ReadUInt32)
        ' The second header word is read only to step past it; saving keeps it by copying the
        ' original header bytes.
        Dim unk As Integer = CInt(br.ReadUInt32)

        'Fill datatable
        For i As Integer = 0 To Nb_Nationalities_Block - 1

            Nrow = Table_Nationalities_DB.NewRow
            Nrow("Index") = i
            ' Each group's header entry is 12 bytes (offset, length, text offset), read in that
            ' order from byte 8 onward.
            Dim offset As Integer = CInt(br.ReadUInt32)
            Nrow("Offset") = offset

            Dim lenght_tmp As Integer = CInt(br.ReadUInt32)
            ' The length is forced to an even number because the block is read as 2-byte IDs; CInt
            ' rounds halves to even, so a stored 10 stays 10, 5 becomes 4 and 7 becomes 8.
            Dim part_int As Integer = CInt(lenght_tmp / 2)
            Dim lenght As Integer = part_int * 2
            Nrow("Lenght") = lenght

            Dim offset_text As Integer = br.ReadInt32
            Nrow("Offset_Text") = offset_text

            Table_Nationalities_DB.Rows.Add(Nrow)


            ' Each group gets its own array of exactly lenght bytes, copied from its absolute
            ' offset in the decompressed data; the outer Block_Nationalities_Manager array must
            ' already have an element at index i.
            ReDim Block_Nationalities_Manager(i)(lenght - 1)
            Buffer.BlockCopy(src_Nationalities_Manager, offset, Block_Nationalities_Manager(i), 0, lenght)

        Next

        br.Close()
        ms.Close()

    End Sub

    'Show Datas
    Private Sub Afficher_Nationalities_Data_DB()
        ' Shows the loaded path, the group count and binds the header table to the grid.
        ToolStripStatusLabel1.Text = Path_Nationalities_Data_DB
        TextBoxNbFiles66.Text = Nb_Nationalities_Block
        DataGridView11.DataSource = Table_Nationalities_DB

    End Sub

    'Show Nationality content
    Private Sub ComboBox_Nationalities_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Nationalities.SelectedIndexChanged
        ListView5.Items.Clear()

        Dim i As Integer = ComboBox_Nationalities.SelectedIndex

        ' A fresh table per selection holds the chosen group's entries; its row order matches
        ' ListView5 and the block's 2-byte slots, and the drop, menu and TextBox1 handlers all
        ' index it by ListView5 position.
        tableBlockTmp = New DataTable()
        Dim column1 As DataColumn = tableBlockTmp.Columns.Add("ID", Type.GetType("System.Int16"))    'ID
        tableBlockTmp.Columns.Add("Name", Type.GetType("System.String"))    'Nationality name

        Dim offset As Integer = Table_Nationalities_DB.Rows(i)("Offset")

        Dim lenght_tmp As Integer = Table_Nationalities_DB.Rows(i)("Lenght")
        Dim part_int As Integer = CInt(lenght_tmp / 2)
        ' The up-down control holds the entry count; the edit handlers derive the new byte length
        ' from it as Value * 2.
        NUD_Nb_Nationalities.Value = part_int

        'Add with names from the nationalities table
        Dim Name_Tmp As String = ""

        For z = 0 To part_int - 1

            Nrow = tableBlockTmp.NewRow

            Dim lvt As New ListViewItem

            ' Entry z is the Int16 at byte z*2; with Lenght 10 the group has 5 entries at bytes 0,
            ' 2, 4, 6 and 8.
            Dim TeamID As Integer = BitConverter.ToInt16(Block_Nationalities_Manager(i), 0 + (z * 2))
            Nrow("ID") = TeamID

            'if id = 0 dont look up the name
            If TeamID <> 0 Then
                Name_Tmp = ""
                Dim b As New DataView
                b.Table = Parametres_Generaux.Main_Form.Table_Nationalites_2013
                ' Sorting on ID lets Find look the row up by key; Find returns -1 for an absent
                ' ID, which leaves the name empty.
                b.Sort = "ID"
                Dim p3 As Integer = b.Find(TeamID)
                If p3 >= 0 Then
                    Name_Tmp = b(p3)("Name_English").ToString
                End If

                Nrow("Name") = Name_Tmp

            Else
                ' ID 0 marks an empty slot and is shown as dashes without a lookup.
                Name_Tmp = "------------"
                Nrow("Name") = Name_Tmp

            End If

            tableBlockTmp.Rows.Add(Nrow)

            lvt.Text = TeamID
            lvt.SubItems.Add(Name_Tmp)

            ListView5.Items.Add(lvt)

        Next

        DataGridView16.DataSource = tableBlockTmp


    End Sub

    'Select a nationality in the list on the left
    Private Sub ListView11_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView11.SelectedIndexChanged
        Dim index As ListView.SelectedIndexCollection = Me.ListView11.SelectedIndices
        ' The list position is used as a row index into Table_Nationalites_2013, so ListView11
        ' must list that table's rows in the same order; Teamname and TextBoxTeamID set here are
        ' what a later drop on ListView5 writes.
        For Each item As Integer In index
            'Retrieving the name of the selected country
            Teamname = Parametres_Generaux.Main_Form.Table_Nationalites_2013.Rows(item).Item("Name_English")
            TextBoxTeamID.Text = Parametres_Generaux.Main_Form.Table_Nationalites_2013.Rows(item).Item("ID")
        Next
    End Sub

    'Allowing drag with mouse button left on listbox left
    Private Sub ListView11_ItemDrag(sender As Object, e As ItemDragEventArgs) Handles ListView11.ItemDrag
        'Put the selected item from ListView11 to the DragDrop event
        DoDragDrop(e.Item, DragDropEffects.Copy Or DragDropEffects.Move)
    End Sub

    'Drag over the list on the right
    Private Sub ListView5_DragOver(sender As Object, e As DragEventArgs) Handles ListView5.DragOver
        'Allows determining the row index from the drag and drop objects
        Dim lvtarget As New ListViewItem
        Dim lv1 As ListView = CType(sender, ListView)
        Dim p As New Point(e.X, e.Y)
        ' Drag coordinates arrive in screen space; converting them to client space lets GetItemAt
        ' find the row under the pointer.
        Dim q As Point = lv1.PointToClient(p)
        Dim targetX As Integer = q.X
        Dim lv2 As ListView = CType(sender, ListView)
        Dim p2 As New Point(e.X, e.Y)
        Dim q2 As Point = lv2.PointToClient(p2)
        Dim targetY As Integer = q2.Y
        lvtarget = CType(sender, ListView).GetItemAt(targetX, targetY)
        Dim y As Integer = -1
        If lvtarget IsNot Nothing Then y = lvtarget.Index

        If y >= 0 Then

            ' KeyState is a bit set (1 left button, 4 Shift, 8 Ctrl): 9 is left+Ctrl and inserts
            ' before the row, 5 is left+Shift and appends, and any other mix, such as 13 for
            ' Ctrl+Shift, replaces the row. Over empty space no effect or mode is set here.
            If e.KeyState = 9 Then
                e.Effect = DragDropEffects.Copy
                'Ctrl Down = 1
                ctrlPress = 1

                ' Select the node at the mouse position.
                ListView5.Items(y).Selected = True
            ElseIf e.KeyState = 5 Then
                e.Effect = DragDropEffects.Move
                'Shift Down = 2
                ctrlPress = 2

                ' Select the node at the mouse position.
                ListView5.Items(y).Selected = True
            Else
                e.Effect = DragDropEffects.Move
                'Nothing
                ctrlPress = 0

                ' Select the node at the mouse position.
                ListView5.Items(y).Selected = True
            End If

        End If

    End Sub

    'Insert or replace id and team name
    Private Sub ListView5_DragDrop(sender As Object, e As DragEventArgs) Handles ListView5.DragDrop
        Dim lvt As New ListViewItem
        Dim lv2 As ListView = CType(sender, ListView)

        'Make sure an item (sender) is being dropped in this method
        If e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", False) Then
            'Get the dragged item
            lvt = CType(e.Data.GetData("System.Windows.Forms.ListViewItem"), ListViewItem)

            ' The target is the row DragOver selected. The ID and name come from the last
            ' ListView11 selection, not from the dragged item. With nothing selected in this list,
            ' the drop appends at the end.
            If ListView5.SelectedIndices.Count = 0 Then ctrlPress = 2
            Dim Dropposition As Integer = If(ListView5.SelectedIndices.Count > 0, ListView5.SelectedIndices.Item(0), 0)


            ' ctrlPress holds the mode DragOver last set, or 2 when nothing is selected.
            Select Case ctrlPress
                Case 0
                    'Insert in place (base selection)
                    tableBlockTmp.Rows(Dropposition).Item("ID") = TextBoxTeamID.Text
                    tableBlockTmp.Rows(Dropposition).Item("Name") = Teamname

                    ' Replacing in place leaves the entry count unchanged, so the length update
                    ' below gives an offset_diff of 0.
                    ListView5.Items.Item(Dropposition).SubItems.Item(0).Text = TextBoxTeamID.Text
                    ListView5.Items.Item(Dropposition).SubItems.Item(1).Text = Teamname


                Case 1
                    '-----------Control + drop: insert a new row
                    Dim x_nbr As Integer = NUD_Nb_Nationalities.Value
                    Dim Tmptable As New DataView(tableBlockTmp)
                    Dim presence As Integer = Tmptable.Count
                    ' The count normally equals the row count, so this branch runs and the count
                    ' grows by one; if it was already above the row count, the row is inserted
                    ' without raising it.
                    If x_nbr <= presence Then
                        NUD_Nb_Nationalities.Value = NUD_Nb_Nationalities.Value + 1

                        'Insert the new row
                        Dim Nrow As DataRow
                        Nrow = tableBlockTmp.NewRow()
                        Nrow("ID") = TextBoxTeamID.Text
                        Nrow("Name") = Teamname
                        ' InsertAt pushes later rows down by one, matching the ListView insert at
                        ' the same position.
                        tableBlockTmp.Rows.InsertAt(Nrow, Dropposition)

                        Dim arr(1) As String
                        arr(0) = TextBoxTeamID.Text
                        arr(1) = Teamname
                        Dim lvt2 As New ListViewItem(arr)
                        ListView5.Items.Insert(Dropposition, lvt2)
                    Else
                        'Insert the new row
                        Dim Nrow As DataRow
                        Nrow = tableBlockTmp.NewRow()
                        Nrow("ID") = TextBoxTeamID.Text
                        Nrow("Name") = Teamname
                        tableBlockTmp.Rows.InsertAt(Nrow, Dropposition)

                        Dim arr(1) As String
                        arr(0) = TextBoxTeamID.Text
                        arr(1) = Teamname
                        Dim lvt2 As New ListViewItem(arr)
                        ListView5.Items.Insert(Dropposition, lvt2)
                    End If

                Case 2
                    '---------Shift + drop
                    'Add a new row to the end
                    NUD_Nb_Nationalities.Value = NUD_Nb_Nationalities.Value + 1

                    Dim Nrow As DataRow
                    Nrow = tableBlockTmp.NewRow()
                    Nrow("ID") = TextBoxTeamID.Text
                    Nrow("Name") = Teamname
                    ' Appending adds the entry after the last slot, both in the table and in the
                    ' list.
                    tableBlockTmp.Rows.Add(Nrow)

                    Dim arr(1) As String
                    arr(0) = TextBoxTeamID.Text
                    arr(1) = Teamname
                    Dim lvt2 As New ListViewItem(arr)
                    ListView5.Items.Add(lvt2)
            End Select

            'Update Lenght
            Dim i As Integer
            i = ComboBox_Nationalities.SelectedIndex
            Dim offset_diff As Integer
            ' With 5 IDs (Lenght 10) and one insert, the count is 6, a is 12 and offset_diff is
            ' +2, so each later group's Offset moves 2 bytes; a replace gives 0.
            Dim size As Integer = Table_Nationalities_DB.Rows(i)("Lenght")

            Dim a As Integer = NUD_Nb_Nationalities.Value * 2

            offset_diff = a - size
            Table_Nationalities_DB.Rows(i)("Lenght") = a

            'String offset
            For k As Integer = i + 1 To Nb_Nationalities_Block - 1

                'All Offset +(-) offset_diff
                Table_Nationalities_DB.Rows(k)("Offset") += offset_diff

            Next


            ' The block is rebuilt at the new size and refilled from tableBlockTmp, each ID as 2
            ' bytes at j*2; the row count must not exceed a/2 or the copy runs past the array.
            ReDim Block_Nationalities_Manager(i)(a - 1)

            For j As Integer = 0 To tableBlockTmp.Rows.Count - 1
                ' The ID column is Int16, so GetBytes yields exactly the 2 bytes copied.
                Buffer.BlockCopy(BitConverter.GetBytes(tableBlockTmp.Rows(j).Item("ID")), 0, Block_Nationalities_Manager(i), j * 2, 2)
            Next

        End If

        DataGridView16.DataSource = tableBlockTmp

    End Sub

    Private Sub ListView5_ItemDrag(sender As Object, e As ItemDragEventArgs) Handles ListView5.ItemDrag
        'the value must does not change
    End Sub


    'Save new file
    Public Sub Save_file_Nationalities_Manager(filename As String)

        Dim Data As Object
        Dim Newlenght As Integer
        Dim NewOffset As Integer

        ' The new file ends at the last group's offset plus its length, so the last row must be
        ' the group stored last; a last group at Offset 500 with Lenght 20 gives a 520-byte file.
        Dim NewFileSize As Integer = Table_Nationalities_DB.Rows(Nb_Nationalities_Block - 1)("Offset") + Table_Nationalities_DB.Rows(Nb_Nationalities_Block - 1)("Lenght")
        Dim NewFile(NewFileSize - 1) As Byte

        'First part src
        Data = Table_Nationalities_DB.Rows(0)("Offset")
        ' Everything before the first group (the count, the second header word and each text
        ' offset) is copied unchanged from the decompressed source.
        Buffer.BlockCopy(src_Nationalities_Manager, 0, NewFile, 0, Table_Nationalities_DB.Rows(0)("Offset"))

        For i As Integer = 0 To Nb_Nationalities_Block - 1

            Select Case i

                Case 0
                    NewOffset = Table_Nationalities_DB.Rows(i)("Offset")
                    Newlenght = Table_Nationalities_DB.Rows(i)("Lenght")

                Case 1 To Nb_Nationalities_Block - 1
                    ' Each later group starts at the previous row's stored Offset plus its Lenght;
                    ' group 0 at 200 with Lenght 10 puts group 1 at 210.
                    NewOffset = Table_Nationalities_DB.Rows(i - 1)("Offset") + Table_Nationalities_DB.Rows(i - 1)("Lenght")
                    Newlenght = Table_Nationalities_DB.Rows(i)("Lenght")

            End Select

            'Replace new header
            Buffer.BlockCopy(BitConverter.GetBytes(NewOffset), 0, NewFile, 8 + i * 12, 4)
            ' Only the offset and length of each 12-byte entry are rewritten; the text offset at
            ' 16 + i*12 keeps its copied value.
            Buffer.BlockCopy(BitConverter.GetBytes(Newlenght), 0, NewFile, 12 + i * 12, 4)

            'Replace new texts
            Buffer.BlockCopy(Block_Nationalities_Manager(i), 0, NewFile, NewOffset, Newlenght)

        Next

        Dim zlib As New PESLib.Misc.Zlib
        ' The rebuilt bytes are compressed again before writing, matching the decompression on
        ' load.
        File.WriteAllBytes(filename, zlib.Compress(NewFile))

    End Sub

#End Region


#Region "'Right Click Menu"

    'Remove selected Team
    Private Sub RemoveSelectedTeamToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoveSelectedTeamToolStripMenuItem.Click
        ' Without a selected row there is nothing to remove.
        If ListView5.SelectedIndices.Count = 0 Then Exit Sub
        Dim x_nbr As Integer = NUD_Nb_Nationalities.Value
        Dim Tmptable As New DataView(tableBlockTmp)
        Dim presence As Integer = Tmptable.Count
        ' Row and list item are removed at the same position to keep tableBlockTmp and ListView5
        ' aligned; the count drops by one, so a group of 5 IDs goes from Lenght 10 to 8 and later
        ' offsets move back 2.
        tableBlockTmp.Rows.RemoveAt(ListView5.SelectedIndices.Item(0))
        ListView5.Items.RemoveAt(ListView5.SelectedIndices.Item(0))
        NUD_Nb_Nationalities.Value = NUD_Nb_Nationalities.Value - 1


        'Update Lenght
        Dim i As Integer = ComboBox_Nationalities.SelectedIndex

        Dim offset_diff As Integer
        Dim size As Integer = Table_Nationalities_DB.Rows(i)("Lenght")
        Dim a As Integer = NUD_Nb_Nationalities.Value * 2
        offset_diff = a - size
        Table_Nationalities_DB.Rows(i)("Lenght") = a

        'String offset
        For k As Integer = i + 1 To Nb_Nationalities_Block - 1
            'All Offset +(-) offset_diff
            Table_Nationalities_DB.Rows(k)("Offset") += offset_diff
        Next

        ReDim Block_Nationalities_Manager(i)(a - 1)

        For j As Integer = 0 To tableBlockTmp.Rows.Count - 1
            Buffer.BlockCopy(BitConverter.GetBytes(tableBlockTmp.Rows(j).Item("ID")), 0, Block_Nationalities_Manager(i), j * 2, 2)
        Next
        DataGridView16.DataSource = tableBlockTmp

    End Sub

    'Delete selected Team (==0) and content
    Private Sub DeleteSelectedTeamToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteSelectedTeamToolStripMenuItem.Click
        If ListView5.SelectedIndices.Count = 0 Then Exit Sub
        Dim x_nbr As Integer = NUD_Nb_Nationalities.Value
        Dim Tmptable As New DataView(tableBlockTmp)

        Dim presence As Integer = Tmptable.Count
        ' Zeroing keeps the slot, so the count and Lenght stay the same and offset_diff is 0; the
        ' 0 shows as dashes when the group is next displayed.
        tableBlockTmp.Rows.Item(ListView5.SelectedIndices.Item(0)).Item("ID") = 0
        tableBlockTmp.Rows.Item(ListView5.SelectedIndices.Item(0)).Item("Name") = "-----------"

        ListView5.Items.Item(ListView5.SelectedIndices.Item(0)).SubItems.Item(0).Text = 0
        ListView5.Items.Item(ListView5.SelectedIndices.Item(0)).SubItems.Item(1).Text = "-----------"

        'Update Lenght
        Dim i As Integer = ComboBox_Nationalities.SelectedIndex

        Dim offset_diff As Integer
        Dim size As Integer = Table_Nationalities_DB.Rows(i)("Lenght")

        Dim a As Integer = NUD_Nb_Nationalities.Value * 2

        offset_diff = a - size
        Table_Nationalities_DB.Rows(i)("Lenght") = a

        'String offset
        For k As Integer = i + 1 To Nb_Nationalities_Block - 1

            'All Offset +(-) offset_diff
            Table_Nationalities_DB.Rows(k)("Offset") += offset_diff

        Next

        ' The block is still rebuilt in full from tableBlockTmp so the zeroed ID reaches the bytes
        ' that get saved.
        ReDim Block_Nationalities_Manager(i)(a - 1)


        For j As Integer = 0 To tableBlockTmp.Rows.Count - 1
            Buffer.BlockCopy(BitConverter.GetBytes(tableBlockTmp.Rows(j).Item("ID")), 0, Block_Nationalities_Manager(i), j * 2, 2)
        Next

        DataGridView16.DataSource = tableBlockTmp


    End Sub

#End Region

    'Show Names under mouse to select and change id item
    Private Sub ListView5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView5.SelectedIndexChanged
        Dim index As ListView.SelectedIndexCollection = Me.ListView5.SelectedIndices
        ' Teamname2 and TextBox1 take the selected entry, and TextBox1_KeyUp writes back to this
        ' same row.
        For Each item As Integer In index
            'Retrieving the name of the selected country
            Teamname2 = tableBlockTmp.Rows(item).Item("Name")
            TextBox1.Text = tableBlockTmp.Rows(item).Item("ID")
        Next

    End Sub

    'Insert another id in place of selected id
    Private Sub TextBox1_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyUp
        Try
            If e.KeyCode = Keys.Enter Then

                Dim DropPosition As Integer = ListView5.SelectedIndices.Item(0)
                ' tableBlockTmp, the list and the byte block take the new ID here. The name stays
                ' that of the row being edited.
                tableBlockTmp.Rows.Item(ListView5.SelectedIndices.Item(0)).Item("ID") = TextBox1.Text
                tableBlockTmp.Rows.Item(ListView5.SelectedIndices.Item(0)).Item("Name") = Teamname2
                ' Only the edited 2-byte slot is rewritten; the count and Lenght stay the same, so
                ' no offsets move.
                Buffer.BlockCopy(BitConverter.GetBytes(tableBlockTmp.Rows(DropPosition).Item("ID")), 0, Block_Nationalities_Manager(ComboBox_Nationalities.SelectedIndex), DropPosition * 2, 2)

                Dim rrow As Integer = tableBlockTmp.Rows.Count
                ' The list is rebuilt from tableBlockTmp, which clears the selection, so a second
                ' Enter needs a row chosen again.
                ListView5.Items.Clear()
                For j As Integer = 0 To rrow - 1
                    Dim lvt As New ListViewItem
                    lvt.Text = tableBlockTmp.Rows(j).Item("ID")
                    lvt.SubItems.Add(tableBlockTmp.Rows(j).Item("Name"))
                    ListView5.Items.Add(lvt)
                Next

            End If

        Catch ex As ArgumentOutOfRangeException
            ' A missing selection lands here; other failures, such as text that cannot become an
            ' Int16 ID, show their own message.
            MsgBox("Select a row before !")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub ImportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportToolStripMenuItem.Click

    End Sub

    Private Sub ExportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportToolStripMenuItem.Click
        Export_Nationalities()
    End Sub

End Class

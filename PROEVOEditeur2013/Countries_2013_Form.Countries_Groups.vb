' Edits the list of nationality IDs stored in one group block, kept as a byte array of two-byte
' entries. Choosing a group in the combo decodes its bytes into tableBlockTmp and ListView5,
' looking up each ID's abbreviation and localized name in Main_Form.Table_Nationalites_2013.
' Dragging a row from ListView11 onto ListView5 replaces, inserts or appends an entry, depending
' on the keys that DragOver recorded in ctrlPress. After each edit, the block's Lenght in
' Table_Nationalities_DB becomes two bytes per row, the Offset of every later block shifts by the
' change, and the byte array is rebuilt from tableBlockTmp. A group must be selected first,
' because the other handlers rely on tableBlockTmp and the combo index.
Imports System.Data.SqlClient
Imports System.data.OleDb
Imports Microsoft.Win32
Imports System.Text

Partial Public Class Countries_2013_Form
    Inherits System.Windows.Forms.Form

    Private Sub ComboBox_Nationalities_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Countries_Groups.SelectedIndexChanged

        ' The list is cleared first so that items from a previously selected group never stay
        ' behind.
        ListView5.Items.Clear()

        Dim nb_Enreg As DataColumn

        ' This one index addresses the group's byte array here, and the matching metadata row in
        ' Table_Nationalities_DB in the edit handlers.
        Dim selected As Integer = ComboBox_Countries_Groups.SelectedIndex

        ' A new table replaces the old one on every selection; its rows stay in the same order as
        ' the ListView5 items, so one index reaches both in the drop and menu handlers.
        tableBlockTmp = New DataTable

        ' The ID column is Int16, matching the two-byte entries, so each value can be written back
        ' as exactly two bytes.
        nb_Enreg = tableBlockTmp.Columns.Add("ID", Type.GetType("System.Int16"))
        tableBlockTmp.Columns.Add("Name", Type.GetType("System.String"))
        tableBlockTmp.Columns.Add("Abrev", Type.GetType("System.String"))

        ' Each entry takes two bytes, so an even-length block of 10 bytes gives five passes with
        ' id 0 to 4.
        For id As Integer = 0 To (Block_Nationalities_Groups(selected).Length / 2) - 1

            Nrow = tableBlockTmp.NewRow()

            Dim ListItem As New ListViewItem

            ' Entry id starts at byte id*2 and is read in the machine's byte order, the same order
            ' that BitConverter.GetBytes uses when the block is rebuilt.
            Dim Sel As Integer = BitConverter.ToInt16(Block_Nationalities_Groups(selected), 0 + (id * 2))

            Nrow("ID") = Sel

            ' An ID of 0 marks an empty slot, shown with dashes instead of a looked-up country.
            If Sel <> 0 Then

                Dim Find As DataView = New DataView
                Find.Table = Main_Form.Table_Nationalites_2013
                ' DataView.Find searches the sort key, so sorting on ID is needed before the
                ' lookup below.
                Find.Sort = "ID"

                ' Find returns the position in the view sorted by ID (0 for the lowest ID), or -1
                ' when no country has it. The Index column of that row gives the row number in
                ' Table_Nationalites_2013.
                Dim foundRows As Integer = Find.Find(Sel)
                If foundRows >= 0 Then
                    Dim Index As String = Find(foundRows)("Index").ToString
                    Abrev = Main_Form.Table_Nationalites_2013.Rows(CInt(Index))("Name_Abrev")
                    Nrow("Abrev") = Abrev

                    ' Language_OF picks which name column is shown; a value not listed here leaves
                    ' Teamname as it was.
                    Select Case Language_OF
                        Case "English"
                            Teamname = Main_Form.Table_Nationalites_2013.Rows(CInt(Index))("Name_English")
                        Case "French"
                            Teamname = Main_Form.Table_Nationalites_2013.Rows(CInt(Index))("Name_French")
                        Case "German"
                            Teamname = Main_Form.Table_Nationalites_2013.Rows(CInt(Index))("Name_German")
                        Case "Italian"
                            Teamname = Main_Form.Table_Nationalites_2013.Rows(CInt(Index))("Name_Italian")
                        Case "Spanish"
                            Teamname = Main_Form.Table_Nationalites_2013.Rows(CInt(Index))("Name_Spanish")
                        Case "Japanese"
                            Teamname = Main_Form.Table_Nationalites_2013.Rows(CInt(Index))("Name_Japanese")
                        Case "Korean"
                            Teamname = Main_Form.Table_Nationalites_2013.Rows(CInt(Index))("Name_Korean")
                        Case "Chinese"
                            Teamname = Main_Form.Table_Nationalites_2013.Rows(CInt(Index))("Name_Chinese")
                        Case "USA"
                            Teamname = Main_Form.Table_Nationalites_2013.Rows(CInt(Index))("Name_USA")
                        Case "Polish"
                            Teamname = Main_Form.Table_Nationalites_2013.Rows(CInt(Index))("Name_Polish")
                        Case "Portugues"
                            Teamname = Main_Form.Table_Nationalites_2013.Rows(CInt(Index))("Name_Portugues")
                        Case "Mexican"
                            Teamname = Main_Form.Table_Nationalites_2013.Rows(CInt(Index))("Name_Mexican")
                        Case "Russian"
                            Teamname = Main_Form.Table_Nationalites_2013.Rows(CInt(Index))("Name_Russian")
                        Case "Greek"
                            Teamname = Main_Form.Table_Nationalites_2013.Rows(CInt(Index))("Name_Greek")
                        Case "Swedish"
                            Teamname = Main_Form.Table_Nationalites_2013.Rows(CInt(Index))("Name_Swedish")
                        Case "Dutch"
                            Teamname = Main_Form.Table_Nationalites_2013.Rows(CInt(Index))("Name_Dutch")
                        Case "Brasilian"
                            Teamname = Main_Form.Table_Nationalites_2013.Rows(CInt(Index))("Name_Brasilian")
                        Case "Turkish"
                            Teamname = Main_Form.Table_Nationalites_2013.Rows(CInt(Index))("Name_Turkish")
                        Case "Unknown"
                            Teamname = Main_Form.Table_Nationalites_2013.Rows(CInt(Index))("Name_Unk")

                    End Select

                End If
                Nrow("Name") = Teamname
            Else
                Abrev = "---"
                Nrow("Abrev") = Abrev
                Teamname = "------------"
                Nrow("Name") = Teamname

            End If

            ' The row is added before the list item, which keeps table row i and list item i
            ' describing the same entry.
            tableBlockTmp.Rows.Add(Nrow)

            ' Columns go in the order ID, abbreviation, name, which is the order of SubItems(0) to
            ' (2) that the drop handler reads from ListView11.
            ListItem.Text = Sel
            'Ajoute le Status
            ListItem.SubItems.Add(Abrev)
            'Ajoute le name de la nationalité à la Liste
            ListItem.SubItems.Add(Teamname)

            ListView5.Items.Add(ListItem)

        Next

        ' The count includes empty slots with ID 0, since every two-byte entry gets a list item.
        LabelControl2.Text = "Nb Nationalities: " & ListView5.Items.Count

    End Sub

    ''' <summary>
    ''' Starts a drag from ListView11. The dragged ListViewItem itself is the data, so the drop
    ''' handler can use its Index to read the source row.
    ''' </summary>
    Private Sub ListView11_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles ListView11.ItemDrag

        If sender IsNot Nothing Then
            If Not TypeOf sender Is ListView Then
                Exit Sub
            End If
            Dim lv As ListView = DirectCast(sender, ListView)
            ' Both Copy and Move are offered; DragOver chooses between them from the key state.
            lv.DoDragDrop(e.Item, DragDropEffects.Copy Or DragDropEffects.Move)
            lv = Nothing
        End If


    End Sub


    ''' <summary>
    ''' Tracks the ListView5 row under the cursor and selects it, because the drop handler takes its
    ''' target from SelectedIndices(0).
    ''' </summary>
    Private Sub ListView5_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListView5.DragOver


        If sender IsNot Nothing Then

            If Not TypeOf sender Is ListView Then
                Exit Sub
            End If
            If (e.Data.GetDataPresent(GetType(ListViewItem))) Then
                ' e.X and e.Y are screen coordinates, so they are converted to ListView5 client
                ' coordinates before the hit test.
                Dim p As Point = ListView5.PointToClient(New Point(e.X, e.Y))
                Dim [item] As ListViewItem = ListView5.GetItemAt(p.X, p.Y)
                'Montre la position de l'insertion
                If [item] Is Nothing Then
                    ' Over an empty area of the list, ctrlPress and the selection keep their last
                    ' values.
                    Exit Sub
                End If
                IndexInsertion = [item].Index
                ' KeyState is a bit set: 1 is the left button, 4 is Shift and 8 is Ctrl. So 9
                ' means left plus Ctrl, and 5 means left plus Shift. The test is for exact
                ' equality, so Ctrl+Shift (13) falls through to the last branch.
                If e.KeyState = 9 Then
                    e.Effect = DragDropEffects.Copy

                    ' ctrlPress tells the drop handler what to do: 1 inserts at the target row, 2
                    ' appends at the end, and 0 overwrites the target row.
                    ctrlPress = 1
                    ListView5.Items(IndexInsertion).Selected = True

                ElseIf e.KeyState = 5 Then
                    e.Effect = DragDropEffects.Move

                    ctrlPress = 2
                    ListView5.Items(IndexInsertion).Selected = True

                Else
                    e.Effect = DragDropEffects.Move

                    ctrlPress = 0
                    ListView5.Items(IndexInsertion).Selected = True

                End If
            End If


        End If

    End Sub


    ''' <summary>
    ''' Applies a drop from ListView11 to the current group, then brings the group's length, the
    ''' later blocks' offsets and its byte array in line with tableBlockTmp.
    ''' </summary>
    Private Sub ListView5_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListView5.DragDrop


        Dim ListItemCopy As ListViewItem = New ListViewItem()

        ' copy
        Dim Lview As ListView = CType(sender, ListView)

        ' Temp starts as the current entry count and ends as the count used to work out the new
        ' byte length.
        Dim Temp As Integer = ListView5.Items.Count

        If (e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", False)) Then
            ListItemCopy = CType(e.Data.GetData("System.Windows.Forms.ListViewItem"), ListViewItem)

            Dim Index As Integer = ListItemCopy.Index
            ' Despite its name, this is the index of the target row chosen in DragOver.
            Dim SelectedCount As Integer = ListView5.SelectedIndices(0)

            'Copy From List
            Sel_ID_Team = CInt(ListView11.Items(Index).SubItems(0).Text)

            Abrev = ListView11.Items(Index).SubItems(1).Text
            Teamname = ListView11.Items(Index).SubItems(2).Text

            Select Case ctrlPress

                ' Overwrite in place: the entry count does not change, so the length stays Temp*2.
                Case 0

                    tableBlockTmp.Rows(SelectedCount)("ID") = Sel_ID_Team
                    tableBlockTmp.Rows(SelectedCount)("Abrev") = Abrev
                    tableBlockTmp.Rows(SelectedCount)("Name") = Teamname

                    ListView5.Items(SelectedCount).SubItems(0).Text = Sel_ID_Team
                    ListView5.Items(SelectedCount).SubItems(1).Text = Abrev
                    ListView5.Items(SelectedCount).SubItems(2).Text = Teamname

                ' Both branches insert the same row at the target index in the table and in the
                ' list. Only the first adds one to Temp. While the table and list are in step,
                ' Count equals Temp, so the first branch is the one taken.
                Case 1

                    Dim View As DataView = New DataView(tableBlockTmp)
                    Dim Count As Integer = View.Count

                    If Temp <= Count Then

                        Temp = Temp + 1

                        Dim NewRow As DataRow = tableBlockTmp.NewRow()

                        NewRow("ID") = Sel_ID_Team
                        NewRow("Abrev") = Abrev
                        NewRow("Name") = Teamname

                        tableBlockTmp.Rows.InsertAt(NewRow, SelectedCount)

                        Dim str As String() = New String(2) {}
                        str(0) = Sel_ID_Team
                        str(1) = Abrev
                        str(2) = Teamname


                        Dim ListItem As ListViewItem = New ListViewItem(str)
                        ListView5.Items.Insert(SelectedCount, ListItem)

                    Else

                        Dim NewRow As DataRow = tableBlockTmp.NewRow()

                        NewRow("ID") = Sel_ID_Team
                        NewRow("Abrev") = Abrev
                        NewRow("Name") = Teamname

                        tableBlockTmp.Rows.InsertAt(NewRow, SelectedCount)

                        Dim str As String() = New String(2) {}
                        str(0) = Sel_ID_Team
                        str(1) = Abrev
                        str(2) = Teamname

                        Dim ListItem As ListViewItem = New ListViewItem(str)
                        ListView5.Items.Insert(SelectedCount, ListItem)

                    End If

                ' Append: the new entry goes at the end whatever the target row, and the count
                ' grows by one.
                Case 2

                    Temp = Temp + 1

                    Dim NewRow As DataRow = tableBlockTmp.NewRow()

                    NewRow("ID") = Sel_ID_Team
                    NewRow("Abrev") = Abrev
                    NewRow("Name") = Teamname

                    tableBlockTmp.Rows.Add(NewRow)

                    Dim str As String() = New String(2) {}
                    str(0) = Sel_ID_Team
                    str(1) = Abrev
                    str(2) = Teamname

                    Dim ListItem As ListViewItem = New ListViewItem(str)
                    ListView5.Items.Add(ListItem)

            End Select

            Dim IndexSelected As Integer = ComboBox_Countries_Groups.SelectedIndex

            ' The stored Lenght is the block's byte size before this edit; the difference to the
            ' new size moves every later block.
            Dim LenghtValue As Integer = Main_Form.Table_Nationalities_DB.Rows(IndexSelected)("Lenght")

            ' For example, 20 entries make 40 bytes. An insert raises Temp to 21, giving 42 bytes
            ' and LenghtDif = +2.
            Dim NewLenght As Integer = Temp * 2

            Dim LenghtDif As Integer = NewLenght - LenghtValue

            Main_Form.Table_Nationalities_DB.Rows(IndexSelected)("Lenght") = NewLenght

            ' Blocks follow one another, so each later block's Offset moves by LenghtDif; with a
            ' +2 change, a block at offset 500 moves to 502.
            For i As Integer = IndexSelected + 1 To Nb_Nationalities_Block - 1
                Main_Form.Table_Nationalities_DB.Rows(i)("Offset") = Main_Form.Table_Nationalities_DB.Rows(i)("Offset") + LenghtDif

            Next

            ' ReDim without Preserve discards the old bytes; the loop below rewrites every entry
            ' from tableBlockTmp.
            ReDim Block_Nationalities_Groups(IndexSelected)(0 To NewLenght - 1)

            For i As Integer = 0 To tableBlockTmp.Rows.Count - 1

                ' Row i's Int16 ID becomes two bytes written at offset i*2, mirroring the decoding
                ' in the selection handler.
                Buffer.BlockCopy(BitConverter.GetBytes(tableBlockTmp.Rows(i)("ID")), 0, _
                                 Block_Nationalities_Groups(IndexSelected), i * 2, 2)
            Next

        End If


    End Sub

    Private Sub ListView5_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles ListView5.ItemDrag

    End Sub


    ''' <summary>
    ''' Removes the selected entry from both the table and the list, which shrinks the block by two
    ''' bytes and shifts later offsets back.
    ''' </summary>
    Private Sub RemoveSelectedTeamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveSelectedTeamToolStripMenuItem.Click
        If ListView5.SelectedIndices.Count = 0 Then Exit Sub


        Dim Temp As Integer = ListView5.Items.Count

        Dim View As DataView = New DataView(tableBlockTmp)
        Dim Count_View As Integer = View.Count


        ' The table row is removed before the list item. Both use the same selected index, which
        ' the list still reports because it has not changed yet.
        tableBlockTmp.Rows.RemoveAt(ListView5.SelectedIndices(0))
        ListView5.Items.RemoveAt(ListView5.SelectedIndices(0))

        ' For example, 12 entries become 11, so NewLenght is 22; against a stored 24, LenghtDif is
        ' -2.
        Temp = Temp - 1

        Dim IndexSelected As Integer = ComboBox_Countries_Groups.SelectedIndex

        Dim LenghtValue As Integer = Main_Form.Table_Nationalities_DB.Rows(IndexSelected)("Lenght")

        Dim NewLenght As Integer = Temp * 2

        Dim LenghtDif As Integer = NewLenght - LenghtValue

        Main_Form.Table_Nationalities_DB.Rows(IndexSelected)("Lenght") = NewLenght

        For i As Integer = IndexSelected + 1 To Nb_Nationalities_Block - 1
            Main_Form.Table_Nationalities_DB.Rows(i)("Offset") = Main_Form.Table_Nationalities_DB.Rows(i)("Offset") + LenghtDif

        Next

        ReDim Block_Nationalities_Groups(IndexSelected)(0 To NewLenght - 1)

        For i As Integer = 0 To tableBlockTmp.Rows.Count - 1

            Buffer.BlockCopy(BitConverter.GetBytes(tableBlockTmp.Rows(i)("ID")), 0, _
                             Block_Nationalities_Groups(IndexSelected), i * 2, 2)
        Next


    End Sub

    ''' <summary>
    ''' Blanks the selected slot to ID 0 instead of removing it. The entry count stays the same, so
    ''' NewLenght is the old count times two, and later offsets move only if the stored Lenght
    ''' differed from that.
    ''' </summary>
    Private Sub DeleteSelectedTeamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteSelectedTeamToolStripMenuItem.Click
        If ListView5.SelectedIndices.Count = 0 Then Exit Sub

        Dim Temp As Integer = ListView5.Items.Count

        Dim View As DataView = New DataView(tableBlockTmp)
        Dim Count_View As Integer = View.Count


        ' Writing 0 into the ID makes the rebuilt block hold a zero entry, which the selection
        ' handler shows as an empty slot.
        tableBlockTmp.Rows(ListView5.SelectedIndices(0))("ID") = 0
        tableBlockTmp.Rows(ListView5.SelectedIndices(0))("Name") = "-----------"

        ListView5.Items(ListView5.SelectedIndices(0)).SubItems(0).Text = 0
        ListView5.Items(ListView5.SelectedIndices(0)).SubItems(1).Text = "-----------"


        Dim IndexSelected As Integer = ComboBox_Countries_Groups.SelectedIndex

        Dim LenghtValue As Integer = Main_Form.Table_Nationalities_DB.Rows(IndexSelected)("Lenght")

        Dim NewLenght As Integer = Temp * 2

        Dim LenghtDif As Integer = NewLenght - LenghtValue

        Main_Form.Table_Nationalities_DB.Rows(IndexSelected)("Lenght") = NewLenght

        For i As Integer = IndexSelected + 1 To Nb_Nationalities_Block - 1
            Main_Form.Table_Nationalities_DB.Rows(i)("Offset") = Main_Form.Table_Nationalities_DB.Rows(i)("Offset") + LenghtDif

        Next

        ReDim Block_Nationalities_Groups(IndexSelected)(0 To NewLenght - 1)

        For i As Integer = 0 To tableBlockTmp.Rows.Count - 1

            Buffer.BlockCopy(BitConverter.GetBytes(tableBlockTmp.Rows(i)("ID")), 0, _
                             Block_Nationalities_Groups(IndexSelected), i * 2, 2)
        Next

    End Sub

    Private Sub ImportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportToolStripMenuItem.Click

    End Sub

    Private Sub CountriesAstxtFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountriesAstxtFileToolStripMenuItem.Click

        Export_Countries_As_Txt()

    End Sub

    Private Sub CountriesAscsvFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountriesAscsvFileToolStripMenuItem.Click

        Export_Countries_As_CSV()

    End Sub

End Class

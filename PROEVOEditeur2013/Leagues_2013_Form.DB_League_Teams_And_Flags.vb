' Lets the user edit which teams belong to each league, and reads the league flag bytes from the
' game executable. Each league's team list is held in Block_Leagues_DB as a byte array of 16-bit
' team IDs. Choosing a league decodes that array into tableBlockTmp and ListView2, and looks up
' names and abbreviations in the main form's team table. Drag-and-drop and the context menu then
' replace, insert, append, swap, remove or blank slots; DragOver records the modifier mode in
' ctrlPress and selects the target item, which DragDrop then reads. After each edit the block is
' rewritten from tableBlockTmp, its Lenght in Table_Leagues_DB is reset, and every later league's
' Offset is shifted by the size difference, so table rows, list items and 2-byte slots must stay
' index-aligned.
Imports System.IO
Imports System.Windows.Forms.ListBox
Imports PROEVOEditeur2013.ModuleBase
Imports PROEVOEditeur2013.Parametres_Generaux
Imports PROEVOEditeur2013.Parametres_2013
Imports DevExpress.Utils

Partial Public Class Leagues_2013_Form
    Inherits System.Windows.Forms.Form

    ' Create a new DataTable.
    ' Declare a DataRow object.

    Private Sub ComboBox_Leagues_DB_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ComboBox_Leagues_DB.SelectedIndexChanged
        ' Clearing the list first stops items from piling up across league changes. tableBlockTmp
        ' is replaced below rather than cleared.
        ListView2.Items.Clear()

        Dim IDEx, IDColumn As DataColumn
        Dim Index2 As Integer
        Dim I As Integer
        Dim ID As Integer
        Dim IDRow As String
        Dim Index As Integer
        Dim Language_OF As String
        Dim NotFound As Integer
        Dim dviewkits As New DataView()


        I = ComboBox_Leagues_DB.SelectedIndex

        ' Create new DataTable instance.
        tableBlockTmp = New DataTable()

        ' Create new DataColumn, set DataType, 
        ' ColumnName and add to DataTable.    
        IDColumn = tableBlockTmp.Columns.Add("ID", Type.GetType("System.Int32"))

        ' Create third column.
        tableBlockTmp.Columns.Add("Name", Type.GetType("System.String"))
        ' These three columns (ID, Name, Abrev) are the schema every other handler in this file
        ' writes to. Row J of this table mirrors ListView2 item J and byte offset J*2 of the
        ' league block.
        tableBlockTmp.Columns.Add("Abrev", Type.GetType("System.String"))

        dviewkits.Table = Parametres_Generaux.Main_Form.Table_Teams_2013
        ' DataView.Find searches the sort key, so sorting by ID is what lets the lookup below
        ' work. Find returns -1 when no team has that ID.
        dviewkits.Sort = "ID"

        ' Each team takes two bytes, so the slot count is the block length halved; for example, a
        ' 40-byte block gives slots 0 to 19. An empty block gives an upper bound of -1, so the
        ' loop never runs.
        For Index2 = 0 To (Block_Leagues_DB(I).Length / 2) - 1
            ' Create new DataRow objects and add to Datatable

            row = tableBlockTmp.NewRow()
            Dim item As New ListViewItem

            ' Reads slot Index2 as an unsigned 16-bit little-endian value at byte offset Index2*2;
            ' for example, slot 3 reads bytes 6 and 7.
            ID = BitConverter.ToUInt16((Block_Leagues_DB(I)), 0 + (Index2 * 2))
            row("ID") = ID

            ' An ID of 0 marks an empty slot. It gets dash placeholders instead of a lookup.
            If ID <> 0 Then

                Index = dviewkits.Find(ID)
                ' Abrev and Teamname are form-level fields. Resetting them here means an ID
                ' missing from the team table ends up with an empty name, not the previous team's
                ' values.
                Abrev = ""
                Teamname = ""
                If Index >= 0 Then

                    ' A position in the sorted view is not a row position in the underlying table,
                    ' so the row's stored "Index" value is used to reach it in Table_Teams_2013.
                    ' This relies on that column holding each row's own position.
                    IDRow = dviewkits.Item(Index).Item("Index").ToString

                    Abrev = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(IDRow)("TeamAbrev")
                    row("Abrev") = Abrev


                    Language_OF = Parametres_Generaux.Language_OF
                    ' The name column is picked by the global language setting. A setting not
                    ' listed here leaves Teamname empty.
                    Select Case Language_OF
                        Case "English"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(IDRow)("TeamName1")
                        Case "French"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(IDRow)("TeamName_French")
                        Case "German"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(IDRow)("TeamName_German")
                        Case "Italian"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(IDRow)("TeamName_Italian")
                        Case "Spanish"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(IDRow)("TeamName_Spanish")
                        Case "Japanese"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(IDRow)("TeamName_Japanese")
                        Case "Korean"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(IDRow)("TeamName_Korean")
                        Case "Chinese"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(IDRow)("TeamName_Chinese")
                        Case "USA"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(IDRow)("TeamName_USA")
                        Case "Polish"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(IDRow)("TeamName_Polish")
                        Case "Portugues"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(IDRow)("TeamName_Portugues")
                        Case "Mexican"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(IDRow)("TeamName_Mexican")
                        Case "Russian"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(IDRow)("TeamName_Russian")
                        Case "Greek"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(IDRow)("TeamName_Greek")
                        Case "Swedish"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(IDRow)("TeamName_Swedish")
                        Case "Dutch"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(IDRow)("TeamName_Dutch")
                        Case "Brasilian"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(IDRow)("TeamName_Brasilian")
                        Case "Turkish"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(IDRow)("TeamName_Turkish")
                        Case "Unknown"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(IDRow)("TeamName_Unk")
                    End Select

                End If

                ' When the ID was not found, Name is set to an empty string, while the table's
                ' Abrev cell stays unset (DBNull) and the list shows it as empty.
                row("Name") = Teamname

            Else
                Abrev = "---"
                row("Abrev") = Abrev
                Teamname = "------------"
                row("Name") = Teamname
            End If

            ' Rows are added in slot order. The block rewrite loops in the drop and menu handlers
            ' depend on this row-to-slot match.
            tableBlockTmp.Rows.Add(row)

            ' Sub-items 0, 1 and 2 hold ID, abbreviation and name; these are the positions the
            ' drag-drop handlers read back.
            item.Text = ID
            item.SubItems.Add(Abrev)
            item.SubItems.Add(Teamname)
            ListView2.Items.Add(item)

        Next Index2

        LabelControl4.Text = "Nb Teams: " + CType((ListView2.Items.Count), String)

    End Sub


    ''' <summary>
    ''' Starts a drag from the source team list, carrying the ListViewItem itself and allowing both
    ''' Move and Copy, so that ListView2's DragOver can offer either. DoDragDrop does not return
    ''' until the drop completes or is cancelled.
    ''' </summary>
    Private Sub Listview1_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles ListView1.ItemDrag


        If sender Is Nothing Then
            Return
        End If

        Dim l As ListView

        If TypeOf sender Is ListView Then
            l = DirectCast(sender, ListView)
        Else
            Return
        End If

        l.DoDragDrop(e.Item, DragDropEffects.Move Or DragDropEffects.Copy)
        l = Nothing

    End Sub


    ''' <summary>
    ''' Runs repeatedly while a drag is over ListView2. It selects the item under the cursor so
    ''' DragDrop can use it as the target, and stores in ctrlPress the drop mode asked for by the
    ''' modifier keys.
    ''' </summary>
    Private Sub Listview2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListView2.DragOver


        If sender Is Nothing Then
            Return
        End If

        If Not TypeOf sender Is ListView Then
            Return
        End If

        If e.Data.GetDataPresent(GetType(System.Windows.Forms.ListViewItem)) Then
            ' Get the location of the ListViewItem that is being dragged.
            Dim p As Point = ListView2.PointToClient(New Point(e.X, e.Y))
            ' e.X and e.Y are screen coordinates, so they are converted to ListView2 client
            ' coordinates before the hit test.
            Dim dragToItem As ListViewItem = ListView2.GetItemAt(p.X, p.Y)
            ' If there is no item to swap or insert before then exit.

            If dragToItem Is Nothing Then
                ' Over empty space (for example, below the last item), no new target is selected
                ' and ctrlPress keeps its last value.
                Exit Sub
            End If

            'Set the destination index of the moved item.
            IndexInsertion = dragToItem.Index

            'Copy 
            If e.KeyState = 9 Then
                ' KeyState is a bit mask: 1 is the left button, 4 is Shift and 8 is Ctrl. The
                ' value 9 means left button plus Ctrl only, which selects insert mode (ctrlPress
                ' 1).
                e.Effect = DragDropEffects.Copy
                ctrlPress = 1
                ' Select this item.
                ListView2.Items.Item(IndexInsertion).Selected = True

                'Move
            ElseIf e.KeyState = 5 Then
                ' 5 means left button plus Shift only, which selects append mode (ctrlPress 2).
                e.Effect = DragDropEffects.Move
                ctrlPress = 2
                ' Select this item.
                ListView2.Items.Item(IndexInsertion).Selected = True
            Else
                ' Any other combination, including Ctrl+Shift (13), selects replace mode
                ' (ctrlPress 0).
                e.Effect = DragDropEffects.Move
                ctrlPress = 0
                ' Select this item.
                ListView2.Items.Item(IndexInsertion).Selected = True

            End If

        End If

    End Sub

    ''' <summary>
    ''' Applies the drop in one of two ways, depending on which list has focus. From ListView1, the
    ''' dragged team goes into ListView2 as ctrlPress directs and the league block is rebuilt and
    ''' resized. Within ListView2, the dragged slot and the target slot swap in place.
    ''' </summary>
    Private Sub Listview2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListView2.DragDrop

        Dim SubItems As ListViewItem
        Dim tmpItem As New ListViewItem

        Dim ListItems As ListView
        Dim Index, ColumnIndex As Integer

        ListItems = CType(sender, ListView)
        Dim Index_Leagues As Integer = ComboBox_Leagues_DB.SelectedIndex


        ' Nb_Lg_Teams is the count before the drop. Insert and append add one to it before the new
        ' block size is computed.
        Dim Nb_Lg_Teams = ListView2.Items.Count

        If ListView1.Focused AndAlso e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", False) Then

            tmpItem = e.Data.GetData("System.Windows.Forms.ListViewItem")
            ' Index is the dragged item's position in ListView1, the list it came from. The target
            ' slot is ListView2's first selected index, set by DragOver.
            Index = tmpItem.Index

            'get the item that's currently selected
            ColumnIndex = ListView2.SelectedIndices.Item(0)

            ' Sel_ID_Team, Abrev and Teamname are form-level fields, filled from the dragged
            ' item's text sub-items.
            Sel_ID_Team = ListView1.Items(Index).SubItems(0).Text
            Abrev = ListView1.Items(Index).SubItems(1).Text
            Teamname = (ListView1.Items(Index).SubItems(2).Text)

            Select Case ctrlPress

                ' Replace mode overwrites the target slot in both the table and the list. The
                ' count is unchanged, so the length below stays the same and later offsets shift
                ' by zero.
                Case 0

                    tableBlockTmp.Rows(ColumnIndex)("ID") = Sel_ID_Team
                    tableBlockTmp.Rows(ColumnIndex)("Abrev") = Abrev
                    tableBlockTmp.Rows(ColumnIndex)("Name") = Teamname
                    ListView2.Items(ColumnIndex).SubItems(0).Text = Sel_ID_Team
                    ListView2.Items(ColumnIndex).SubItems(1).Text = Abrev
                    ListView2.Items(ColumnIndex).SubItems(2).Text = Teamname


                    'and insert the dragged item in its spot        
                Case 1

                    Dim tableBlockTmp0 As New DataView(tableBlockTmp)
                    Dim Nb_Lg_Teams_Max As Integer

                    Nb_Lg_Teams_Max = tableBlockTmp0.Count

                    ' Nb_Lg_Teams_Max counts tableBlockTmp's rows, which equals ListView2's item
                    ' count while the two stay aligned, so this test normally holds.
                    If Nb_Lg_Teams <= Nb_Lg_Teams_Max Then

                        'augment the nb of teams for the block
                        Nb_Lg_Teams = Nb_Lg_Teams + 1

                        ' Create new DataRow objects and add to DataTable.

                        Dim newRow As DataRow
                        newRow = tableBlockTmp.NewRow()

                        newRow("ID") = Sel_ID_Team
                        newRow("Abrev") = Abrev
                        newRow("Name") = Teamname
                        ' InsertAt puts the new row before the target and pushes later rows down
                        ' one. For example, dropping on slot 4 of 20 puts the new team at 4, moves
                        ' the old slot 4 to 5, and gives 21 rows.
                        tableBlockTmp.Rows.InsertAt(newRow, ColumnIndex)

                        Dim strArray(2) As String
                        Dim item As ListViewItem

                        strArray(0) = Sel_ID_Team
                        strArray(1) = Abrev
                        strArray(2) = Teamname
                        item = New ListViewItem(strArray)
                        ' The list insert uses the same position, so row and item indices stay
                        ' aligned.
                        ListView2.Items.Insert(ColumnIndex, item)
                    Else
                        Dim newRow As DataRow
                        newRow = tableBlockTmp.NewRow()

                        newRow("ID") = Sel_ID_Team
                        newRow("Abrev") = Abrev
                        newRow("Name") = Teamname
                        tableBlockTmp.Rows.InsertAt(newRow, ColumnIndex)
                        Dim strArray(2) As String
                        Dim item As ListViewItem

                        strArray(0) = Sel_ID_Team
                        strArray(1) = Abrev
                        strArray(2) = Teamname
                        item = New ListViewItem(strArray)
                        ListView2.Items.Insert(ColumnIndex, item)
                    End If

                ' Append mode adds the team after the last slot, whatever item was targeted.
                Case 2

                    'augment the nb of teams for the block
                    Nb_Lg_Teams = Nb_Lg_Teams + 1

                    ' Create new DataRow objects and add to DataTable.

                    Dim newRow As DataRow
                    newRow = tableBlockTmp.NewRow()

                    newRow("ID") = Sel_ID_Team
                    newRow("Abrev") = Abrev
                    newRow("Name") = Teamname
                    tableBlockTmp.Rows.Add(newRow)

                    Dim strArray(2) As String
                    Dim item As ListViewItem

                    strArray(0) = Sel_ID_Team
                    strArray(1) = Abrev
                    strArray(2) = Teamname
                    item = New ListViewItem(strArray)
                    ListView2.Items.Add(item)

            End Select


            Dim Lenght2 As Integer
            Dim New_Lenght, Old_Lenght, Offset As Integer
            Dim Index2, J As Integer


            'Search in MAIN_leagues table
            Dim Index3 As Integer
            ' The league index comes from the combo box again and has to match the block being
            ' edited.
            Index3 = ComboBox_Leagues_DB.SelectedIndex

            'get old lenght of block
            Old_Lenght = Parametres_Generaux.Main_Form.Table_Leagues_DB.Rows(Index3).Item("Lenght")
            'calculate new lenght based on the nb of items * 2 (1 item = 2 bytes)
            New_Lenght = Nb_Lg_Teams * 2
            'get the difference between new and old lenght
            Offset = New_Lenght - Old_Lenght

            'update Lenght
            Parametres_Generaux.Main_Form.Table_Leagues_DB.Rows(Index3).Item("Lenght") = New_Lenght

            'Update all suivants

            For Index2 = Index3 + 1 To Nb_Leagues - 1

                'calculate the new Offset_TB_block
                Parametres_Generaux.Main_Form.Table_Leagues_DB.Rows(Index2).Item("Offset") = Parametres_Generaux.Main_Form.Table_Leagues_DB.Rows(Index2).Item("Offset") + Offset

            Next Index2


            ' By this point, Lenght and every later league's Offset have moved by the size
            ' difference. For example, inserting into a 20-team league gives Old_Lenght 40 and
            ' New_Lenght 42, so each later Offset grows by 2. ReDim without Preserve gives a
            ' zeroed array of exactly New_Lenght bytes, so the whole block is rewritten below.
            ReDim Block_Leagues_DB(Index3)(New_Lenght - 1)

            'Copy modified clubs table back to main block
            For J = 0 To tableBlockTmp.Rows.Count - 1

                ' Each ID becomes bytes, and only the first two go into slot J*2: the low 16 bits
                ' in little-endian order. This is the same layout the league selection handler
                ' decodes.
                Buffer.BlockCopy(BitConverter.GetBytes(tableBlockTmp.Rows(J).Item("ID")), 0, Block_Leagues_DB(Index3), J * 2, 2)

            Next J

        End If

        ' Reorder branch: a drag within ListView2 swaps the dragged slot with the target slot. The
        ' count does not change, so the block is patched in place instead of being resized.
        If ListView2.Focused AndAlso e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", False) Then

            tmpItem = e.Data.GetData("System.Windows.Forms.ListViewItem")
            Index = tmpItem.Index

            'get the item that's currently selected
            ColumnIndex = ListView2.SelectedIndices.Item(0)

            Sel_ID_Team = ListView2.Items(Index).SubItems(0).Text
            Abrev = ListView2.Items(Index).SubItems(1).Text
            Teamname = (ListView2.Items(Index).SubItems(2).Text)

            ' The target slot's values are saved before being overwritten, so they can move to the
            ' dragged item's former slot.
            Sel_ID_Team2 = ListView2.Items(ColumnIndex).SubItems(0).Text
            Abrev2 = ListView2.Items(ColumnIndex).SubItems(1).Text
            Teamname2 = ListView2.Items(ColumnIndex).SubItems(2).Text


            ListView2.Items(ColumnIndex).SubItems(0).Text = Sel_ID_Team
            ListView2.Items(ColumnIndex).SubItems(1).Text = Abrev
            ListView2.Items(ColumnIndex).SubItems(2).Text = Teamname
            ListView2.Items(Index).SubItems(0).Text = Sel_ID_Team2
            ListView2.Items(Index).SubItems(1).Text = Abrev2
            ListView2.Items(Index).SubItems(2).Text = Teamname2
            tableBlockTmp.Rows(ColumnIndex)("ID") = Sel_ID_Team
            tableBlockTmp.Rows(ColumnIndex)("Abrev") = Abrev
            tableBlockTmp.Rows(ColumnIndex)("Name") = Teamname
            tableBlockTmp.Rows(Index)("ID") = Sel_ID_Team2
            tableBlockTmp.Rows(Index)("Abrev") = Abrev2
            tableBlockTmp.Rows(Index)("Name") = Teamname2

            ' Writes both IDs into their swapped 2-byte slots in the block chosen by
            ' Index_Leagues, which was read when the handler started.
            Buffer.BlockCopy(BitConverter.GetBytes(Sel_ID_Team), 0, Block_Leagues_DB(Index_Leagues), (ColumnIndex * 2), 2)
            Buffer.BlockCopy(BitConverter.GetBytes(Sel_ID_Team2), 0, Block_Leagues_DB(Index_Leagues), (Index * 2), 2)
            'Flag as modified
            Modified_Leagues_Structure = 1

        End If
        LabelControl4.Text = "Nb Teams: " + CType((ListView2.Items.Count), String)

        ' Rebinding the grid shows the current tableBlockTmp after every drop.
        DataGridView2.DataSource = tableBlockTmp
        Return

    End Sub


    ''' <summary>
    ''' Drags started inside ListView2 allow only Move and end in DragDrop's swap branch.
    ''' </summary>
    Private Sub Listview2_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles ListView2.ItemDrag


        If sender Is Nothing Then
            Return
        End If

        Dim l As ListView

        If TypeOf sender Is ListView Then
            l = DirectCast(sender, ListView)
        Else
            Return
        End If

        l.DoDragDrop(e.Item, DragDropEffects.Move)
        l = Nothing

    End Sub

    ''' <summary>
    ''' Deletes the selected slot entirely and shrinks the block by two bytes. For example, an
    ''' 18-team league (36 bytes) becomes 17 teams (34 bytes), and every later league's Offset drops
    ''' by 2.
    ''' </summary>
    Private Sub RemoveSelectedTeamToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles RemoveSelectedTeamToolStripMenuItem.Click
        If ListView2.SelectedIndices.Count = 0 Then Exit Sub


        Dim Index As Integer
        Dim Nb_Lg_Teams = ListView2.Items.Count
        Dim IndexTmp = ListView2.SelectedIndices.Item(0)
        Sel_ID_Team = ListView2.Items(IndexTmp).SubItems(0).Text

        ' The table row is removed first because removing the list item clears the selection this
        ' index comes from. Both removals read the same index.
        tableBlockTmp.Rows.RemoveAt(ListView2.SelectedIndices.Item(0))
        ListView2.Items.RemoveAt(ListView2.SelectedIndices.Item(0))

        'decrease the nb of teams for the block
        Nb_Lg_Teams = Nb_Lg_Teams - 1

        Dim Lenght2 As Integer
        Dim New_Lenght, Old_Lenght, Offset As Integer
        Dim Index2, J As Integer

        Dim Index3 As Integer
        Index3 = ComboBox_Leagues_DB.SelectedIndex

        'get old lenght of block
        Old_Lenght = Parametres_Generaux.Main_Form.Table_Leagues_DB.Rows(Index3).Item("Lenght")
        'calculate new lenght based on the nb of items * 2 (1 item = 2 bytes)
        New_Lenght = Nb_Lg_Teams * 2
        'get the difference between new and old lenght
        Offset = New_Lenght - Old_Lenght

        'update Lenght
        Parametres_Generaux.Main_Form.Table_Leagues_DB.Rows(Index3).Item("Lenght") = New_Lenght

        'Update all suivants

        For Index2 = Index3 + 1 To Nb_Leagues - 1

            'calculate the new Offset_TB_block
            Parametres_Generaux.Main_Form.Table_Leagues_DB.Rows(Index2).Item("Offset") = Parametres_Generaux.Main_Form.Table_Leagues_DB.Rows(Index2).Item("Offset") + Offset

        Next Index2

        ' The block is reallocated at the reduced size. The loop below runs to Nb_Lg_Teams - 1,
        ' which matches the remaining row count.
        ReDim Block_Leagues_DB(Index3)(New_Lenght - 1)

        'Copy modified clubs table back to main block
        For J = 0 To Nb_Lg_Teams - 1

            Buffer.BlockCopy(BitConverter.GetBytes(tableBlockTmp.Rows(J).Item("ID")), 0, Block_Leagues_DB(Index3), J * 2, 2)

        Next J

        LabelControl4.Text = "Nb Teams: " + CType((ListView2.Items.Count), String)

        DataGridView2.DataSource = tableBlockTmp

        Return


    End Sub

    ''' <summary>
    ''' Blanks the selected slot to ID 0 with dash placeholders instead of removing it. The team
    ''' count and block length stay the same, so later offsets shift by zero, and the league
    ''' selection handler shows the slot as empty.
    ''' </summary>
    Private Sub DeleteSelectedTeamToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles DeleteSelectedTeamToolStripMenuItem.Click
        If ListView2.SelectedIndices.Count = 0 Then Exit Sub


        Dim Index As Integer
        ' The unchanged item count is what sets the block length below.
        Dim Nb_Lg_C = ListView2.Items.Count
        'get number of rows in datatable
        Dim tableBlockTmp0 As New DataView(tableBlockTmp)
        Dim Nb_Lg_Teams_Max = tableBlockTmp0.Count

        tableBlockTmp.Rows(ListView2.SelectedIndices.Item(0))("ID") = 0
        tableBlockTmp.Rows(ListView2.SelectedIndices.Item(0))("Abrev") = "---"
        tableBlockTmp.Rows(ListView2.SelectedIndices.Item(0))("Name") = "-----------"
        ListView2.Items(ListView2.SelectedIndices.Item(0)).SubItems(0).Text = (0)
        ListView2.Items(ListView2.SelectedIndices.Item(0)).SubItems(1).Text = "---"
        ListView2.Items(ListView2.SelectedIndices.Item(0)).SubItems(2).Text = "-----------"

        Dim Lenght2 As Integer
        Dim New_Lenght, Old_Lenght, Offset As Integer
        Dim Index2, J As Integer

        Dim Index3 As Integer
        Index3 = ComboBox_Leagues_DB.SelectedIndex

        'get old lenght of block
        Old_Lenght = Parametres_Generaux.Main_Form.Table_Leagues_DB.Rows(Index3).Item("Lenght")
        'calculate new lenght based on the nb of items * 2 (1 item = 2 bytes)
        New_Lenght = Nb_Lg_C * 2
        'get the difference between new and old lenght
        Offset = New_Lenght - Old_Lenght

        'update Lenght
        Parametres_Generaux.Main_Form.Table_Leagues_DB.Rows(Index3).Item("Lenght") = New_Lenght

        'Update all suivants

        For Index2 = Index3 + 1 To Nb_Leagues - 1

            'calculate the new Offset_TB_block
            Parametres_Generaux.Main_Form.Table_Leagues_DB.Rows(Index2).Item("Offset") = Parametres_Generaux.Main_Form.Table_Leagues_DB.Rows(Index2).Item("Offset") + Offset

        Next Index2

        ReDim Block_Leagues_DB(Index3)(New_Lenght - 1)


        'Copy modified clubs table back to main block
        For J = 0 To tableBlockTmp.Rows.Count - 1

            ' The rewritten block matches the old one except that the blanked slot now holds two
            ' zero bytes.
            Buffer.BlockCopy(BitConverter.GetBytes(tableBlockTmp.Rows(J).Item("ID")), 0, Block_Leagues_DB(Index3), J * 2, 2)

        Next J

        LabelControl4.Text = "Nb Teams: " + CType((ListView2.Items.Count), String)

        DataGridView2.DataSource = tableBlockTmp

        Return

    End Sub

    ''' <summary>
    ''' Passes the toolbar league list's selection to Afficher_Leagues_OF to redisplay the leagues.
    ''' </summary>
    Private Sub ToolStripButton_Refresh_Click(sender As Object, e As System.EventArgs) Handles ToolStripButton_Refresh.Click
        Afficher_Leagues_OF(ToolStripListLeagues.SelectedIndex)

    End Sub

    ''' <summary>
    ''' The checkbox sets the Modified_Leagues_Structure flag directly; this is the same flag the
    ''' swap in DragDrop sets to 1.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged

        Select Case CheckBox1.Checked
            Case True
                Modified_Leagues_Structure = 1
            Case False
                Modified_Leagues_Structure = 0
        End Select

    End Sub

    ''' <summary>
    ''' Index 0 clears the picture. Any other index N loads N.png from the Ressources\Leagues Flags
    ''' folder under the startup path; for example, index 3 gives ".../Ressources/Leagues
    ''' Flags/3.png" once backslashes become forward slashes. Image.FromFile throws if that file is
    ''' missing.
    ''' </summary>
    Private Sub ComboBox_Flag_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ComboBox_Flag.SelectedIndexChanged
        Dim Index As Integer
        Index = ComboBox_Flag.SelectedIndex
        Select Case Index
            Case 0
                PictureBox_League_Flag.Image = Nothing
            Case Else
                PictureBox_League_Flag.Image = Image.FromFile((System.Windows.Forms.Application.StartupPath + "\" + "Ressources\Leagues Flags" + "\" + CType(ComboBox_Flag.SelectedIndex, String) + ".png").Replace("\", "/"))

        End Select

    End Sub

    Public Sub Lire_Leagues_Flags()


        Dim Version As String
        Dim myFVI As FileVersionInfo
        Dim myProductName As String
        Dim longueur_lue As Long
        Dim Offset As Integer

        myFVI = FileVersionInfo.GetVersionInfo(Path_PES_EXE)
        ' Stream_exe is a form-level field. FileShare.ReadWrite lets the file open even while
        ' other handles to it are reading or writing.
        Stream_exe = New FileStream(Path_PES_EXE, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)

        Version = myFVI.FileVersion

        Select Case Version
            Case "1.0.0.0"
                myProductName = myFVI.ProductName
                Select Case myProductName
                    Case "Pro Evolution Soccer 2013 DEMO"
                        Offset_Leagues_Flags_2013 = 17231952
                    Case "Pro Evolution Soccer 2013 DEMO2"
                        Offset_Leagues_Flags_2013 = 17231952
                    Case "Pro Evolution Soccer 2013"
                        longueur_lue = Stream_exe.Length
                        Select Case longueur_lue
                            Case 19519792
                                Offset_Leagues_Flags_2013 = 16663776
                            Case 19969024
                                Offset_Leagues_Flags_2013 = 16660704
                        End Select
                End Select

            Case "1.1.0.0"

                longueur_lue = Stream_exe.Length
                Select Case longueur_lue
                    Case 28610480
                        Offset_Leagues_Flags_2013 = 16784800
                    Case 19877888
                        Offset_Leagues_Flags_2013 = 16781728
                End Select
            Case "1.2.0.0"

                Offset_Leagues_Flags_2013 = 18143000
            Case "1.3.0.0"

                Offset_Leagues_Flags_2013 = 18143000
        End Select

        ' ReDim with upper bound 27 gives indices 0 to 27, room for the 28 bytes read below.
        ReDim Leagues_Flags_EXE(27)

        Stream_exe.Seek(Offset_Leagues_Flags_2013, SeekOrigin.Begin)
        ' Seek then Read copy 28 bytes, starting at the chosen offset, into the array.
        Stream_exe.Read(Leagues_Flags_EXE, 0, 28)


        ' Closing the stream releases the handle on the executable.
        Stream_exe.Close()

    End Sub


End Class

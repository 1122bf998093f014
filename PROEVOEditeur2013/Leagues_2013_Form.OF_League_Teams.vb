' Shows and edits which teams fill each option-file league, and loads the database league blocks.
' Choosing a league decodes that league's block of two-byte team IDs into ListView5 and into
' tableBlockTmp_OF, one row per slot. Dragging an item from ListView11, or within ListView5,
' rewrites one or two slots in the list, the table and the byte block together, then raises the
' modified-structure flag. List row i, table row i and block bytes 2i and 2i+1 must stay aligned,
' and DragOver must select the target row before DragDrop reads it. The database loader and the
' team-range filter work apart from the drag path.
Imports System.IO
Imports PES2008Lib


Partial Public Class Leagues_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The option file league's table, kept apart from the database league's tableBlockTmp, which
    ''' the database list's edits write back to its block.
    ''' </summary>
    Dim tableBlockTmp_OF As DataTable

    ''' <summary>
    ''' Rebuilds ListView5 and tableBlockTmp_OF from the selected league's block, so any earlier
    ''' drop edits to the list and table are replaced by what the block now holds.
    ''' </summary>
    Private Sub ComboBox_Leagues_OF_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Leagues_OF.SelectedIndexChanged


        ListView5.Items.Clear()

        Dim Index As Int32 = ComboBox_Leagues_OF.SelectedIndex

        ' The table is rebuilt on every league selection, and the drops on ListView5 keep it in
        ' step with the list.
        tableBlockTmp_OF = New DataTable
        ' The columns are added in the order ID, Name, Abrev, but the ListView subitems go ID,
        ' Abrev, Name; the drop handler writes these columns by name, so the two orders need not
        ' match.
        Dim Column1 As DataColumn = tableBlockTmp_OF.Columns.Add("ID", Type.GetType("System.Int32"))
        tableBlockTmp_OF.Columns.Add("Name", Type.GetType("System.String"))
        tableBlockTmp_OF.Columns.Add("Abrev", Type.GetType("System.String"))

        ' The view is sorted on ID so that Find below can look a team up by its ID value.
        Dim dv As New DataView()
        dv.Table = Parametres_Generaux.Main_Form.Table_Teams_2013
        dv.Sort = "ID"


        ' Each slot takes two bytes, so a 6-byte block gives i = 0, 1, 2 and reads IDs at byte
        ' offsets 0, 2 and 4.
        For i As Int32 = 0 To (Block_Leagues_OF(Index).Length / 2) - 1

            row = tableBlockTmp_OF.NewRow

            Dim Myitem As New ListViewItem

            ' The ID is decoded with the platform byte order of BitConverter, which matches the
            ' order GetBytes uses when the drop handler writes slots back.
            Dim ID As Int32 = BitConverter.ToUInt16(Block_Leagues_OF(Index), 0 + (i * 2))

            row("ID") = ID

            ' An ID of 0 marks an empty slot, which is shown as dashes rather than looked up.
            If ID <> 0 Then

                ' Find returns the position in the sorted view, or -1 when no team has this ID.
                Dim rowIndex As Int32 = dv.Find(ID)

                ' Abrev and Teamname are not local to this handler, so they are cleared here;
                ' otherwise an ID that is not found would show the previous slot's names.
                Abrev = ""
                Teamname = ""

                If rowIndex >= 0 Then
                    ' The view position is not a row number in Table_Teams_2013; the row's own
                    ' "Index" column is read to reach the matching table row.
                    Dim Resultat As String = dv(rowIndex)("Index").ToString
                    Abrev = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(CInt(Resultat))("TeamAbrev")
                    row("Abrev") = Abrev

                    ' The displayed name follows the option-file language. A language string not
                    ' listed here leaves Teamname empty.
                    Select Case Parametres_Generaux.Language_OF
                        Case "English"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(CInt(Resultat))("TeamName1")
                        Case "French"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(CInt(Resultat))("TeamName_French")
                        Case "German"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(CInt(Resultat))("TeamName_German")
                        Case "Italian"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(CInt(Resultat))("TeamName_Italian")
                        Case "Spanish"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(CInt(Resultat))("TeamName_Spanish")
                        Case "Japanese"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(CInt(Resultat))("TeamName_Japanese")
                        Case "Korean"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(CInt(Resultat))("TeamName_Korean")
                        Case "Chinese"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(CInt(Resultat))("TeamName_Chinese")
                        Case "USA"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(CInt(Resultat))("TeamName_USA")
                        Case "Polish"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(CInt(Resultat))("TeamName_Polish")
                        Case "Portugues"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(CInt(Resultat))("TeamName_Portugues")
                        Case "Mexican"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(CInt(Resultat))("TeamName_Mexican")
                        Case "Russian"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(CInt(Resultat))("TeamName_Russian")
                        Case "Greek"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(CInt(Resultat))("TeamName_Greek")
                        Case "Swedish"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(CInt(Resultat))("TeamName_Swedish")
                        Case "Dutch"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(CInt(Resultat))("TeamName_Dutch")
                        Case "Brasilian"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(CInt(Resultat))("TeamName_Brasilian")
                        Case "Turkish"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(CInt(Resultat))("TeamName_Turkish")
                        Case "Unknown"
                            Teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(CInt(Resultat))("TeamName_Unk")
                    End Select
                End If
                ' When the ID is not found, Name is stored as an empty string while the Abrev cell
                ' stays unset.
                row("Name") = Teamname

            Else

                Abrev = "---"
                row("Abrev") = Abrev
                Teamname = "------------"
                row("Name") = Teamname

            End If


            ' Adding the table row and the list item in the same pass keeps row i and item i on
            ' the same slot, which the drop handler relies on.
            tableBlockTmp_OF.Rows.Add(row)


            Myitem.Text = ID
            Myitem.SubItems.Add(Abrev)
            Myitem.SubItems.Add(Teamname)

            ListView5.Items.Add(Myitem)

        Next


        ' The count is the number of slots, empty ones included.
        LabelControl2.Text = "Nb Teams: " & ListView5.Items.Count

    End Sub

    ''' <summary>
    ''' Starts a drag from ListView11 carrying the ListViewItem itself, which the drop handler
    ''' unpacks to copy its ID, abbreviation and name.
    ''' </summary>
    Private Sub ListView11_ItemDrag(sender As Object, e As System.Windows.Forms.ItemDragEventArgs) Handles ListView11.ItemDrag

        If sender Is Nothing OrElse TypeOf sender Is System.Windows.Forms.ListView = False Then
            Return
        Else
            Dim LV As System.Windows.Forms.ListView = DirectCast(sender, System.Windows.Forms.ListView)
            LV.DoDragDrop(e.Item, System.Windows.Forms.DragDropEffects.Copy Or System.Windows.Forms.DragDropEffects.Move)
            LV = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Tracks the row under the cursor and selects it, so that ListView5_DragDrop can take the drop
    ''' target from SelectedIndices(0).
    ''' </summary>
    Private Sub ListView5_DragOver(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles ListView5.DragOver

        If sender Is Nothing OrElse TypeOf sender Is System.Windows.Forms.ListView = False Then
            Return
        Else
            ' Drags of anything other than a ListViewItem leave the effect unchanged, so they
            ' cannot be dropped.
            If e.Data.GetDataPresent(GetType(System.Windows.Forms.ListViewItem)) Then
                Dim LV As System.Windows.Forms.ListView = ListView5
                Dim LVIT As System.Windows.Forms.ListViewItem
                Dim pt As System.Drawing.Point
                pt = LV.PointToClient(New System.Drawing.Point(e.X, e.Y))
                ' Drag coordinates are screen-based, so they are converted to client coordinates
                ' before the hit test.
                LVIT = ListView5.GetItemAt(pt.X, pt.Y)
                ' Over empty space there is no target row, so the effect is not set to Move and
                ' the drop is not accepted.
                If LVIT Is Nothing Then
                    Return
                Else
                    IndexInsertion = LVIT.Index
                    e.Effect = DragDropEffects.Move
                    ListView5.Items(IndexInsertion).Selected = True
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' Uses focus to tell where the dragged item came from. From ListView11, the item is copied
    ''' into the target slot. From ListView5, the dragged slot and the target slot swap places. Each
    ''' change goes to the list, the table and the league block.
    ''' </summary>
    Private Sub ListView5_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles ListView5.DragDrop

        Dim Item As New ListViewItem
        Dim ITS As ListView

        ITS = DirectCast(sender, ListView)
        Dim index As Int32 = ComboBox_Leagues_OF.SelectedIndex

        If ListView11.Focused = True AndAlso e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", False) Then
            Item = e.Data.GetData("System.Windows.Forms.ListViewItem")
            Dim num1 As Int32 = Item.Index
            ' num2 is the row that DragOver selected under the cursor. num1 is the dragged item's
            ' index within its own list.
            Dim num2 As Int32 = ListView5.SelectedIndices(0)
            Sel_ID_Team = ListView11.Items.Item(num1).SubItems(0).Text
            Abrev = ListView11.Items.Item(num1).SubItems(1).Text
            Teamname = ListView11.Items.Item(num1).SubItems(2).Text
            ListView5.Items(num2).SubItems(0).Text = Sel_ID_Team
            ListView5.Items(num2).SubItems(1).Text = Abrev
            ListView5.Items(num2).SubItems(2).Text = Teamname
            ' Table row num2 stands for the same slot as list row num2 because both were built in
            ' slot order.
            tableBlockTmp_OF.Rows(num2)("ID") = Sel_ID_Team
            tableBlockTmp_OF.Rows(num2)("Abrev") = Abrev
            tableBlockTmp_OF.Rows(num2)("Name") = Teamname
            ' Only the first two bytes from GetBytes are copied, at byte offset num2 * 2. A drop
            ' on row 3 writes block bytes 6 and 7.
            Buffer.BlockCopy(BitConverter.GetBytes(Sel_ID_Team), 0, Block_Leagues_OF(index), num2 * 2, 2)

            ' The flag marks that league blocks have been edited.
            Parametres_2013.Modified_Leagues_Structure = 1
        End If

        ' Dragging within ListView5 swaps the two slots. The target's values are saved first,
        ' because the target row is overwritten before the source row gets them.
        If ListView5.Focused = True AndAlso e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", False) Then
            Item = e.Data.GetData("System.Windows.Forms.ListViewItem")
            Dim num1 As Int32 = Item.Index
            Dim num2 As Int32 = ListView5.SelectedIndices(0)
            Sel_ID_Team = ListView5.Items.Item(num1).SubItems(0).Text
            Abrev = ListView5.Items.Item(num1).SubItems(1).Text
            Teamname = ListView5.Items.Item(num1).SubItems(2).Text
            ' When an item is dropped on itself, num1 equals num2, and both writes put back the
            ' same values.
            Sel_ID_Team2 = ListView5.Items.Item(num2).SubItems(0).Text
            Abrev2 = ListView5.Items.Item(num2).SubItems(1).Text
            Teamname2 = ListView5.Items.Item(num2).SubItems(2).Text
            ListView5.Items(num2).SubItems(0).Text = Sel_ID_Team
            ListView5.Items(num2).SubItems(1).Text = Abrev
            ListView5.Items(num2).SubItems(2).Text = Teamname
            ListView5.Items(num1).SubItems(0).Text = Sel_ID_Team2
            ListView5.Items(num1).SubItems(1).Text = Abrev2
            ListView5.Items(num1).SubItems(2).Text = Teamname2
            tableBlockTmp_OF.Rows(num2)("ID") = Sel_ID_Team
            tableBlockTmp_OF.Rows(num2)("Abrev") = Abrev
            tableBlockTmp_OF.Rows(num2)("Name") = Teamname
            tableBlockTmp_OF.Rows(num1)("ID") = Sel_ID_Team2
            tableBlockTmp_OF.Rows(num1)("Abrev") = Abrev2
            tableBlockTmp_OF.Rows(num1)("Name") = Teamname2
            ' Both slots are written to the block, so the swap keeps the block in step with the
            ' list and the table.
            Buffer.BlockCopy(BitConverter.GetBytes(Sel_ID_Team), 0, Block_Leagues_OF(index), num2 * 2, 2)
            Buffer.BlockCopy(BitConverter.GetBytes(Sel_ID_Team2), 0, Block_Leagues_OF(index), num1 * 2, 2)

            Parametres_2013.Modified_Leagues_Structure = 1
        End If

        LabelControl2.Text = "Nb Teams: " & ListView5.Items.Count

        ' The grid is bound again to the table each time a drop is made.
        DataGridView16.DataSource = tableBlockTmp_OF


    End Sub

    ''' <summary>
    ''' Drags inside ListView5 allow only Move, matching the effect that DragOver sets.
    ''' </summary>
    Private Sub ListView5_ItemDrag(sender As Object, e As System.Windows.Forms.ItemDragEventArgs) Handles ListView5.ItemDrag

        If sender Is Nothing OrElse TypeOf sender Is System.Windows.Forms.ListView = False Then
            Return
        Else
            Dim LV As System.Windows.Forms.ListView = DirectCast(sender, System.Windows.Forms.ListView)
            LV.DoDragDrop(e.Item, System.Windows.Forms.DragDropEffects.Move)
            LV = Nothing
        End If


    End Sub

    ''' <summary>
    ''' Parses a header and a table of fixed-size league records from Leagues_DB_dt04_Unz, adds one
    ''' Table_Leagues_DB row per league, and copies each league's bytes into Block_Leagues_DB.
    ''' Block_Leagues_DB must already have at least Nb_Leagues elements.
    ''' </summary>
    Sub Lire_Leagues_Data_DB()

        ' Clearing first keeps repeated loads from piling up rows.
        Parametres_Generaux.Main_Form.Table_Leagues_DB.Clear()

        Dim ms As New MemoryStream(Parametres_2013.Leagues_DB_dt04_Unz, True)
        Dim br As New BinaryReader(ms)


        ms.Seek(0, SeekOrigin.Begin)

        Parametres_2013.Nb_Leagues = br.ReadUInt32

        ' The second header word is read only to move past it; each record starts after these 8
        ' bytes.
        Dim padding As Int32 = br.ReadUInt32

        ' Each record is 12 bytes: offset, length and text offset. Record i therefore starts at
        ' byte 8 + 12 * i.
        For i As Int32 = 0 To Parametres_2013.Nb_Leagues - 1

            row = Parametres_Generaux.Main_Form.Table_Leagues_DB.NewRow

            row("Index") = i

            ' The offset counts from the start of the whole buffer, not from the end of the record
            ' table.
            Dim Offset As Int32 = br.ReadUInt32
            row("Offset") = Offset

            Dim Length As Int32 = br.ReadUInt32
            ' For an even length, Length_Data equals Length; for example, 40 gives 20 pairs and 40
            ' bytes.
            Dim Nb_Pair As Int32 = Length / 2
            Dim Length_Data As Int32 = Nb_Pair * 2

            ' "Lenght" is the column name as the table defines it.
            row("Lenght") = Length_Data

            Dim Offset_Text As Int32 = br.ReadInt32
            row("Offset_Text") = Offset_Text

            Parametres_Generaux.Main_Form.Table_Leagues_DB.Rows.Add(row)

            ' A length of 0 gives an empty block, and the copy below then moves no bytes.
            ReDim Block_Leagues_DB(i)(Length_Data - 1)
            Buffer.BlockCopy(Parametres_2013.Leagues_DB_dt04_Unz, Offset, Block_Leagues_DB(i), 0, Length_Data)
        Next

        br.Close()
        ms.Close()

    End Sub

    ''' <summary>
    ''' Maps each filter choice to a range of team IDs for Tri_Teams_DB, then shows how many items
    ''' ListView1 holds. Choice 0 uses Tri_All_Teams_DB instead, and an index outside 0 to 22
    ''' changes nothing.
    ''' </summary>
    Private Sub ComboBox_Teams_In_DB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Teams_In_DB.SelectedIndexChanged

        Select Case ComboBox_Teams_In_DB.SelectedIndex

            Case 0
                Tri_All_Teams_DB()
                LabelControl3.Text = "Nb Teams: " & ListView1.Items.Count
            Case 1
                ' Choices 1 to 20 give adjacent ranges from 0 to 329 with no gaps, each next range
                ' starting one past the last one's end.
                Tri_Teams_DB(0, 33)
                LabelControl3.Text = "Nb Teams: " & ListView1.Items.Count
            Case 2
                Tri_Teams_DB(34, 47)
                LabelControl3.Text = "Nb Teams: " & ListView1.Items.Count
            Case 3
                Tri_Teams_DB(48, 53)
                LabelControl3.Text = "Nb Teams: " & ListView1.Items.Count
            Case 4
                Tri_Teams_DB(54, 63)
                LabelControl3.Text = "Nb Teams: " & ListView1.Items.Count
            Case 5
                Tri_Teams_DB(64, 80)
                LabelControl3.Text = "Nb Teams: " & ListView1.Items.Count
            Case 6
                Tri_Teams_DB(81, 87)
                LabelControl3.Text = "Nb Teams: " & ListView1.Items.Count
            Case 7
                Tri_Teams_DB(88, 107)
                LabelControl3.Text = "Nb Teams: " & ListView1.Items.Count
            Case 8
                Tri_Teams_DB(108, 127)
                LabelControl3.Text = "Nb Teams: " & ListView1.Items.Count
            Case 9
                Tri_Teams_DB(128, 147)
                LabelControl3.Text = "Nb Teams: " & ListView1.Items.Count
            Case 10
                Tri_Teams_DB(148, 165)
                LabelControl3.Text = "Nb Teams: " & ListView1.Items.Count
            Case 11
                Tri_Teams_DB(166, 181)
                LabelControl3.Text = "Nb Teams: " & ListView1.Items.Count
            Case 12
                Tri_Teams_DB(182, 201)
                LabelControl3.Text = "Nb Teams: " & ListView1.Items.Count
            Case 13
                Tri_Teams_DB(202, 225)
                LabelControl3.Text = "Nb Teams: " & ListView1.Items.Count
            Case 14
                Tri_Teams_DB(226, 229)
                LabelControl3.Text = "Nb Teams: " & ListView1.Items.Count
            Case 15
                Tri_Teams_DB(230, 249)
                LabelControl3.Text = "Nb Teams: " & ListView1.Items.Count
            Case 16
                Tri_Teams_DB(250, 267)
                LabelControl3.Text = "Nb Teams: " & ListView1.Items.Count
            Case 17
                Tri_Teams_DB(268, 285)
                LabelControl3.Text = "Nb Teams: " & ListView1.Items.Count
            Case 18
                Tri_Teams_DB(286, 294)
                LabelControl3.Text = "Nb Teams: " & ListView1.Items.Count
            Case 19
                ' Here the start and end are the same, so the range holds the single ID 295.
                Tri_Teams_DB(295, 295)
                LabelControl3.Text = "Nb Teams: " & ListView1.Items.Count
            Case 20
                Tri_Teams_DB(296, 329)
                LabelControl3.Text = "Nb Teams: " & ListView1.Items.Count
            Case 21
                ' The upper bound depends on the database team count, so this range changes size
                ' with the loaded data.
                Tri_Teams_DB(330, Parametres_2013.NB_Teams_DB_2013 - 1)
                LabelControl3.Text = "Nb Teams: " & ListView1.Items.Count
            Case 22
                ' Starts just past the last database team and runs to one below the option-file
                ' maximum.
                Tri_Teams_DB(Parametres_2013.NB_Teams_DB_2013, Parametres_2013.NB_Max_Teams_OF_2013 - 1)
                LabelControl3.Text = "Nb Teams: " & ListView1.Items.Count

        End Select


    End Sub
End Class

' Edits the team list of one league inside a league database that is held as one raw byte block
' per league, and writes the whole file back compressed. Picking a league in ComboBox_League
' decodes its block into tableBlockTmp and ListView5, kept in the same row order. Selecting a team
' in ListView11 stores its ID and name in TextBoxTeamID and Teamname. Dragging onto ListView5 then
' replaces, inserts or appends that team. Each drop or removal recomputes the league's byte length
' from NUDNbTeams66, shifts the offsets of every later league in Table_Leagues_DB and rebuilds
' Block_Leagues_DB(n), which Save_File_League_Manager relies on to lay out the file.
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.IO
Imports System.Math
Imports checksum
Imports System.Runtime.InteropServices.Marshal
Imports PESLib.Misc
Partial Public Class DB_League_Manager_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Decodes the selected league's byte block into team rows, rebuilding both tableBlockTmp and
    ''' ListView5 from scratch so their row indexes match one to one.
    ''' </summary>
    Private Sub ComboBox_League_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox_League.SelectedIndexChanged
        ListView5.Items.Clear()
        Dim n = ComboBox_League.SelectedIndex
        Dim PlayerID, Lenght, Offset As Integer

        ' A fresh table is made on every league change, so unsaved row edits are dropped here,
        ' while Block_Leagues_DB keeps whatever the last drop or removal wrote.
        tableBlockTmp = New System.Data.DataTable
        Dim Column0 As DataColumn = tableBlockTmp.Columns.Add("ID", Type.GetType("System.Int16"))
        Dim Column1 As DataColumn = tableBlockTmp.Columns.Add("Name", Type.GetType("System.String"))

        Dim Comparer As String

        Offset = Table_Leagues_DB.Rows(n)("Offset")
        Lenght = Table_Leagues_DB.Rows(n)("Lenght")

        ' Each team takes two bytes, so a Lenght of 40 gives 20 teams.
        Dim nb_teams As Integer = Lenght / 2

        ' The counter is the team count that the drop and remove handlers later multiply by two to
        ' get the new byte length.
        NUDNbTeams66.Value = nb_teams

        Dim NameOfTeam As String = ""

        For i = 0 To nb_teams - 1

            Nrow = tableBlockTmp.NewRow()

            ' création des lignes 
            Dim item As New ListViewItem()

            ' Team i is the 16-bit value at byte i*2, read in the machine's byte order, the same
            ' layout the drop and remove handlers write back.
            PlayerID = BitConverter.ToInt16(Block_Leagues_DB(n), 0 + (i * 2))

            Nrow("ID") = PlayerID

            ' An ID of zero is treated as an empty slot and shown as a dashed placeholder instead
            ' of being looked up.
            If PlayerID <> 0 Then
                NameOfTeam = ""

                Dim ID As New DataView
                ID.Table = Main_Form.Table_Teams_2013
                ID.Sort = "ID"
                ' Find returns -1 when no team has this ID, and the name then stays empty.
                Dim Position As Integer = ID.Find(PlayerID)
                If Position >= 0 Then
                    ' The Index column is converted back to a row position in Table_Teams_2013,
                    ' which is where the localized name columns are read.
                    Comparer = ID.Item(Position)("Index").ToString
                    ' The name column follows the interface language; a language not listed here
                    ' leaves the name empty.
                    Select Case Language_OF
                        Case "English"
                            NameOfTeam = Main_Form.Table_Teams_2013.Rows(Comparer)("TeamName1")
                        Case "French"
                            NameOfTeam = Main_Form.Table_Teams_2013.Rows(Comparer)("TeamName_French")
                        Case "German"
                            NameOfTeam = Main_Form.Table_Teams_2013.Rows(Comparer)("TeamName_German")
                        Case "Italian"
                            NameOfTeam = Main_Form.Table_Teams_2013.Rows(Comparer)("TeamName_Italian")
                        Case "Spanish"
                            NameOfTeam = Main_Form.Table_Teams_2013.Rows(Comparer)("TeamName_Spanish")
                        Case "Japanese"
                            NameOfTeam = Main_Form.Table_Teams_2013.Rows(Comparer)("TeamName_Japanese")
                        Case "Korean"
                            NameOfTeam = Main_Form.Table_Teams_2013.Rows(Comparer)("TeamName_Korean")
                        Case "Chinese"
                            NameOfTeam = Main_Form.Table_Teams_2013.Rows(Comparer)("TeamName_Chinese")
                        Case "USA"
                            NameOfTeam = Main_Form.Table_Teams_2013.Rows(Comparer)("TeamName_USA")
                        Case "Polish"
                            NameOfTeam = Main_Form.Table_Teams_2013.Rows(Comparer)("TeamName_Polish")
                        Case "Portugues"
                            NameOfTeam = Main_Form.Table_Teams_2013.Rows(Comparer)("TeamName_Portugues")
                        Case "Mexican"
                            NameOfTeam = Main_Form.Table_Teams_2013.Rows(Comparer)("TeamName_Mexican")
                        Case "Russian"
                            NameOfTeam = Main_Form.Table_Teams_2013.Rows(Comparer)("TeamName_Russian")
                        Case "Greek"
                            NameOfTeam = Main_Form.Table_Teams_2013.Rows(Comparer)("TeamName_Greek")
                        Case "Swedish"
                            NameOfTeam = Main_Form.Table_Teams_2013.Rows(Comparer)("TeamName_Swedish")
                        Case "Dutch"
                            NameOfTeam = Main_Form.Table_Teams_2013.Rows(Comparer)("TeamName_Dutch")
                        Case "Brasilian"
                            NameOfTeam = Main_Form.Table_Teams_2013.Rows(Comparer)("TeamName_Brasilian")
                        Case "Turkish"
                            NameOfTeam = Main_Form.Table_Teams_2013.Rows(Comparer)("TeamName_Turkish")
                        Case "Unknown"
                            NameOfTeam = Main_Form.Table_Teams_2013.Rows(Comparer)("TeamName_Unk")
                    End Select
                End If
                Nrow("Name") = NameOfTeam
            Else

                NameOfTeam = "------------"
                Nrow("Name") = NameOfTeam
            End If

 
            tableBlockTmp.Rows.Add(Nrow)

            item.Text = PlayerID
            item.SubItems.Add(NameOfTeam)

            ' ajoute les lignes à la liste 
            ListView5.Items.Add(item)
        Next
        ' The grid shows the same table the drop, remove and save steps work from.
        DataGridView16.DataSource = tableBlockTmp
    End Sub

    ' Affiche l'ID de l'équipe sélectionnée dans le ListView11 dans la TextBoxTeamID
    Private Sub ListView11_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView11.SelectedIndexChanged
        Dim lv As ListView.SelectedIndexCollection
        lv = ListView11.SelectedIndices

        Dim t As Integer
        Dim Position As Integer

        ' With several rows selected the loop runs for each, so the last selected team is the one
        ' left in Teamname and TextBoxTeamID.
        For Each t In lv
            ' Filter 0 lists teams through vue_triee_Teams_1 and other filters through vue_triee2,
            ' so the row position comes from a different column in each view.
            Select Case ComboBox_Filter_1.SelectedIndex
                Case 0
                    Position = vue_triee_Teams_1(t)("Index")
                Case Else
                    Position = vue_triee2(t)("Index_Team")
            End Select


            ' Teamname is a form-level value that the drop handler reads; a language not listed
            ' here keeps the name from the previous selection.
            Select Case Language_OF
                Case "English"
                    Teamname = Main_Form.Table_Teams_2013.Rows(Position)("TeamName1")
                Case "French"
                    Teamname = Main_Form.Table_Teams_2013.Rows(Position)("TeamName_French")
                Case "German"
                    Teamname = Main_Form.Table_Teams_2013.Rows(Position)("TeamName_German")
                Case "Italian"
                    Teamname = Main_Form.Table_Teams_2013.Rows(Position)("TeamName_Italian")
                Case "Spanish"
                    Teamname = Main_Form.Table_Teams_2013.Rows(Position)("TeamName_Spanish")
                Case "Japanese"
                    Teamname = Main_Form.Table_Teams_2013.Rows(Position)("TeamName_Japanese")
                Case "Korean"
                    Teamname = Main_Form.Table_Teams_2013.Rows(Position)("TeamName_Korean")
                Case "Chinese"
                    Teamname = Main_Form.Table_Teams_2013.Rows(Position)("TeamName_Chinese")
                Case "USA"
                    Teamname = Main_Form.Table_Teams_2013.Rows(Position)("TeamName_USA")
                Case "Polish"
                    Teamname = Main_Form.Table_Teams_2013.Rows(Position)("TeamName_Polish")
                Case "Portugues"
                    Teamname = Main_Form.Table_Teams_2013.Rows(Position)("TeamName_Portugues")
                Case "Mexican"
                    Teamname = Main_Form.Table_Teams_2013.Rows(Position)("TeamName_Mexican")
                Case "Russian"
                    Teamname = Main_Form.Table_Teams_2013.Rows(Position)("TeamName_Russian")
                Case "Greek"
                    Teamname = Main_Form.Table_Teams_2013.Rows(Position)("TeamName_Greek")
                Case "Swedish"
                    Teamname = Main_Form.Table_Teams_2013.Rows(Position)("TeamName_Swedish")
                Case "Dutch"
                    Teamname = Main_Form.Table_Teams_2013.Rows(Position)("TeamName_Dutch")
                Case "Brasilian"
                    Teamname = Main_Form.Table_Teams_2013.Rows(Position)("TeamName_Brasilian")
                Case "Turkish"
                    Teamname = Main_Form.Table_Teams_2013.Rows(Position)("TeamName_Turkish")
                Case "Unknown"
                    Teamname = Main_Form.Table_Teams_2013.Rows(Position)("TeamName_Unk")
            End Select
            ' The drop handler takes the team ID from this text box, not from the dragged item.
            TextBoxTeamID.Text = Main_Form.Table_Teams_2013.Rows(Position)("ID")
 
        Next t
    End Sub

    ''' <summary>
    ''' Starts a drag from the team list, allowing Copy or Move; the item only carries the gesture,
    ''' since the drop reads the team from TextBoxTeamID and Teamname.
    ''' </summary>
    Private Sub ListView11_ItemDrag(sender As Object, e As ItemDragEventArgs) Handles ListView11.ItemDrag
        ' drag an item between listview's 
        If sender Is Nothing Then Return

        Dim listV As ListView = TryCast(sender, ListView)
        If listV Is Nothing Then Return
        ' begin dragging items 
        listV.DoDragDrop(e.Item, DragDropEffects.Copy Or DragDropEffects.Move)
        listV = Nothing
    End Sub
    Private Sub ListView5_DragOver(sender As Object, e As DragEventArgs) Handles ListView5.DragOver
        ' drag over a listview (or itself)

        If sender Is Nothing Then Return
        If Not TypeOf sender Is ListView Then Return
        If e.Data.GetDataPresent(GetType(ListViewItem)) Then
            Dim listV As ListView = ListView5
            ' calculate where the item would be if dropped and change the selected index of the list accordingly 
            Dim location As Point = listV.PointToClient(New Point(e.X, e.Y))
            Dim itemAtPoint As ListViewItem = ListView5.GetItemAt(location.X, location.Y)
            If itemAtPoint Is Nothing Then Return
            ' Selecting the row under the pointer is how the target reaches the drop handler,
            ' which reads ListView5.SelectedIndices(0). Over empty space the handler returns
            ' early, leaving the last target and ctrlPress as they were.
            IndexInsertion = itemAtPoint.Index
            ' KeyState is a bit mask: 1 is the left mouse button, 4 is Shift and 8 is Ctrl. So 9
            ' is left button with Ctrl, meaning insert (ctrlPress 1), and 5 is left button with
            ' Shift, meaning append (ctrlPress 2). Any other combination replaces the target row
            ' (ctrlPress 0).
            If e.KeyState = 9 Then
                e.Effect = DragDropEffects.Copy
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
    End Sub

    '  Sub Drag and Drop
    Private Sub ListView5_DragDrop(sender As Object, e As DragEventArgs) Handles ListView5.DragDrop
        ' drop a dragged item from one listview to another  

        Dim item As New ListViewItem

        Dim TheListOfTheTeams As ListView = DirectCast(sender, ListView)

        ' holds the data we receive with our drop; and at this point, it could only be another listview item collection
        If e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", False) Then 'Only allow one item at a time to be dropped for drag/drop 
            ' The dropped item is read but its index is not used afterwards; the new row's data
            ' comes from the last ListView11 selection.
            item = e.Data.GetData("System.Windows.Forms.ListViewItem")

            Dim IndexOfDraggedValue = item.Index

            ' A target row must already be selected, normally by DragOver; with no selection this
            ' index lookup fails.
            Dim IndexOfInsertion = ListView5.SelectedIndices(0)

            Select Case ctrlPress
                ' Replace: the target row keeps its position and the team count does not change.
                Case 0
                    ' The ID column is Int16, so the text is converted on assignment, and a
                    ' non-numeric or out-of-range ID fails here.
                    tableBlockTmp.Rows(IndexOfInsertion)("ID") = TextBoxTeamID.Text
                    tableBlockTmp.Rows(IndexOfInsertion)("Name") = Teamname
                    ListView5.Items(IndexOfInsertion).SubItems(0).Text = TextBoxTeamID.Text
                    ListView5.Items(IndexOfInsertion).SubItems(1).Text = Teamname

                ' Insert: the new team goes before the target row, pushing the following rows down
                ' by one.
                Case 1

                    Dim compter As Integer = Convert.ToInt32(NUDNbTeams66.Value)

                    Dim vue_tableBlockTmp = New DataView(tableBlockTmp)
                    Dim NumberOfRows As Integer = vue_tableBlockTmp.Count
                    ' The counter is raised only while it does not exceed the row count; otherwise
                    ' the row is inserted and the counter left as it is.
                    If compter <= NumberOfRows Then

                        NUDNbTeams66.Value += 1

                        ' Ajoute une Ligne
                        Dim Ligne As DataRow = (tableBlockTmp.NewRow)

                        Ligne("ID") = TextBoxTeamID.Text
                        Ligne("Name") = Teamname
                        tableBlockTmp.Rows.InsertAt(Ligne, IndexOfInsertion)

                        Dim row(1) As String
                        row(0) = TextBoxTeamID.Text
                        row(1) = Teamname

                        ' copy an item and insert it in the destination listview 
                        Dim newItem As New ListViewItem(row)

                        ListView5.Items.Insert(IndexOfInsertion, newItem)

                    Else

                        ' Ajoute une Ligne
                        Dim Ligne As DataRow = (tableBlockTmp.NewRow)

                        Ligne("ID") = TextBoxTeamID.Text
                        Ligne("Name") = Teamname
                        tableBlockTmp.Rows.InsertAt(Ligne, IndexOfInsertion)

                        Dim row(1) As String
                        row(0) = TextBoxTeamID.Text
                        row(1) = Teamname

                        ' copy an item and insert it in the destination listview 
                        Dim newItem As New ListViewItem(row)
                        ListView5.Items.Insert(IndexOfInsertion, newItem)

                    End If

                ' Append: the team is added after the last row whatever the target row was.
                Case 2
                    NUDNbTeams66.Value += 1
                    ' Ajoute une Ligne
                    Dim Ligne As DataRow = (tableBlockTmp.NewRow)

                    Ligne("ID") = TextBoxTeamID.Text
                    Ligne("Name") = Teamname
                    tableBlockTmp.Rows.Add(Ligne)

                    Dim row(1) As String
                    row(0) = TextBoxTeamID.Text
                    row(1) = Teamname

                    ' copy an item and add it to the destination listview 
                    Dim newItem As New ListViewItem(row)

                    ListView5.Items.Add(newItem)

            End Select

            ' Updates the league's byte length and rebuilds its block so the save step sees the
            ' edit.
            Dim n = ComboBox_League.SelectedIndex
            Dim new_NbOfTeams As Integer
            Dim Lenght As Integer = Table_Leagues_DB.Rows(n)("Lenght")

            ' For example, an old Lenght of 40 with the counter raised to 21 gives 42, a delta of
            ' +2.
            new_NbOfTeams = Convert.ToInt32(NUDNbTeams66.Value * 2)

            Dim NewOffsetDelta As Integer = (new_NbOfTeams - Lenght)

            ' change la valeur du champ "Lenght" dans la ligne 
            Table_Leagues_DB.Rows(n)("Lenght") = new_NbOfTeams

            ' met à jour les "offset"
            For i = n + 1 To Nb_Leagues - 1
                ' Every league stored after this one moves by the delta, so with +2 a following
                ' league at offset 500 moves to 502.
                Table_Leagues_DB.Rows(i)("Offset") = Table_Leagues_DB.Rows(i)("Offset") + NewOffsetDelta
            Next

            ' adapte la longueur du tableau en fonction des modifs
            ReDim Block_Leagues_DB(n)(new_NbOfTeams - 1)

            ' remplit le tableau avec les nouvelles valeurs
            For K = 0 To tableBlockTmp.Rows.Count - 1
                ' ReDim without Preserve clears the block, so every row is written again. The
                ' Int16 ID column gives two bytes per team at K*2, matching how the block is read.
                Buffer.BlockCopy(BitConverter.GetBytes(tableBlockTmp.Rows(K)("ID")), 0, Block_Leagues_DB(n), K * 2, 2)
            Next
        End If

        DataGridView16.DataSource = tableBlockTmp
    End Sub

    Private Sub ListView5_ItemDrag(sender As Object, e As ItemDragEventArgs) Handles ListView5.ItemDrag

    End Sub

    ''' <summary>
    ''' Rebuilds the whole file in memory from the original header and the per-league blocks, then
    ''' writes it Zlib-compressed to filename.
    ''' </summary>
    Public Sub Save_File_League_Manager(filename As String)

        Dim Lenght, Offset As Integer

        ' The file ends where the last league's data ends, for example offset 900 plus length 60
        ' gives a 960-byte buffer.
        Dim TailleFichier As Integer = Table_Leagues_DB.Rows(Nb_Leagues - 1)("Offset") + Table_Leagues_DB.Rows(Nb_Leagues - 1)("Lenght")
        ' Only the bytes before the first league's offset are copied from the original data; this
        ' header holds the per-league offset and length entries that are overwritten below.
        Dim bufferFile(TailleFichier - 1) As Byte

        ' Copie dans le nouveau buffer l'entête du fichier LEAGUELIST.BIN original
        Buffer.BlockCopy(Leagues_DB_dt04_Unz, 0, bufferFile, 0, Table_Leagues_DB.Rows(0)("Offset"))

        ' Puis on le complete avec les données existantes      

        For K = 0 To Nb_Leagues - 1
            ' The first league keeps its stored offset; each later one starts right after the
            ' previous league's data. For example, offset 200 with length 40 puts league 1 at 240.
            Select Case K
                Case 0
                    Offset = Table_Leagues_DB.Rows(K)("Offset")
                    Lenght = Table_Leagues_DB.Rows(K)("Lenght")
                Case 1 To Nb_Leagues - 1
                    Offset = Table_Leagues_DB.Rows(K - 1)("Offset") + Table_Leagues_DB.Rows(K - 1)("Lenght")
                    Lenght = Table_Leagues_DB.Rows(K)("Lenght")
            End Select

            ' Sauvegarde dans le fichier la valeur du nouvel Offset
            Buffer.BlockCopy(BitConverter.GetBytes(Offset), 0, bufferFile, 8 + (K * 12), 4)
            ' Entries are 12 bytes apart, with the offset at 8 + K*12 and the length at 12 + K*12,
            ' so league 1 writes to bytes 20 and 24. The other four bytes of each entry are kept
            ' from the original header.
            Buffer.BlockCopy(BitConverter.GetBytes(Lenght), 0, bufferFile, 12 + (K * 12), 4)

            ' Copie dans le nouveau buffer, les leagues teams reconstitués à partir du blocktmp
            Buffer.BlockCopy(Block_Leagues_DB(K), 0, bufferFile, Offset, Lenght)
        Next


        ' ecrit le fichier sur le disque
        System.IO.File.WriteAllBytes(filename, (New Zlib).Compress(bufferFile))

    End Sub

    ''' <summary>
    ''' Deletes the selected team from the current league and updates the league's length, later
    ''' offsets and byte block the same way a drop does.
    ''' </summary>
    Private Sub RemoveSelectedTeamToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoveSelectedTeamToolStripMenuItem.Click
        Dim NewOffsetDelta As Integer

        ' The table row is removed first, then the list item at the same selected index, keeping
        ' both collections in the same order; a row must be selected.
        tableBlockTmp.Rows.RemoveAt(ListView5.SelectedIndices(0))
        ListView5.Items.RemoveAt(ListView5.SelectedIndices(0))
        ' Removing one team shrinks the block by two bytes, so the delta below is -2 and every
        ' later league's offset moves back by two.
        NUDNbTeams66.Value -= 1


        Dim n = ComboBox_League.SelectedIndex
        Dim new_NbOfTeams As Integer
        Dim Lenght As Integer = Table_Leagues_DB.Rows(n)("Lenght")

        new_NbOfTeams = Convert.ToInt32(NUDNbTeams66.Value * 2)

        NewOffsetDelta = (new_NbOfTeams - Lenght)

        ' change la valeur du champ "Lenght" dans la ligne 
        Table_Leagues_DB.Rows(n)("Lenght") = new_NbOfTeams

        ' met à jour les "offset"
        For i = n + 1 To Nb_Leagues - 1
            Table_Leagues_DB.Rows(i)("Offset") = Table_Leagues_DB.Rows(i)("Offset") + NewOffsetDelta
        Next

        ' adapte la longueur du tableau en fonction des modifs
        ReDim Block_Leagues_DB(n)(new_NbOfTeams - 1)

        ' remplit le tableau avec les nouvelles valeurs
        For K = 0 To tableBlockTmp.Rows.Count - 1
            ' Refills the cleared block from the remaining rows, two bytes per ID, as the drop
            ' handler does.
            Buffer.BlockCopy(BitConverter.GetBytes(tableBlockTmp.Rows(K)("ID")), 0, Block_Leagues_DB(n), K * 2, 2)
        Next

        ' Refreshes the grid with the table after the removal.
        DataGridView16.DataSource = tableBlockTmp
    End Sub


End Class

' Unlocks locked-player blocks by blanking the IDs held in the working table tableBlockTmp and its
' ListView5 display, then rebuilding the raw byte array for each affected entry of
' Block_Locked_Players at 4 bytes per row. Changing a block's length means its new size is written
' to the "Lenght" column of Main_Form.Table_Locked_Players, and the same difference is added to
' the "Offset" of every later block so the blocks stay packed end to end. The table, the list view
' and the combo box's selected block index are shared by all three handlers.
Partial Public Class Add_Players_Manager_2013
    Inherits Form

    Private Sub Button_Unlock_Sel_Block_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Suppression des noms devant les IDS
        Dim dv As DataView = New DataView(tableBlockTmp)
        Dim rowCount As Integer = dv.Count
        ' Row k of the table and item k of ListView5 are assumed to line up, so both are blanked
        ' together.
        For k = 0 To rowCount - 1
            tableBlockTmp.Rows(k).Item("ID") = 0
            tableBlockTmp.Rows(k).Item("Name") = "-----------"
            Me.ListView5.Items(k).SubItems(0).Text = 0
            Me.ListView5.Items(k).SubItems(1).Text = "-----------"
        Next
        Dim idx = ComboBox_Locked_Players.SelectedIndex
        Dim ancienneTaille As Integer = CInt(Main_Form.Table_Locked_Players.Rows(idx).Item("Lenght"))
        Dim nouvelleTaille As Integer = rowCount * 4
        ' Worked case: old length 40 with 12 rows gives 48, so difference is +8 and each later
        ' block's Offset moves by 8.
        Dim difference As Integer = nouvelleTaille - ancienneTaille
        Main_Form.Table_Locked_Players.Rows(idx).Item("Lenght") = nouvelleTaille
        ' Only blocks after the selected one shift; earlier offsets are unaffected by its size.
        For z = idx + 1 To Parametres_2013.Nb_Blocks_Locked - 1
            Main_Form.Table_Locked_Players.Rows(z).Item("Offset") += difference
        Next
        'Reconstruit le Block de Locked_Players
        ReDim Block_Locked_Players(idx)(0 To nouvelleTaille - 1)
        For unlock As Integer = 0 To tableBlockTmp.Rows.Count - 1
            ' Each row's ID fills the 4-byte slot starting at unlock * 4.
            Buffer.BlockCopy(BitConverter.GetBytes(tableBlockTmp.Rows(unlock).Item("ID")), 0, Block_Locked_Players(idx), unlock * 4, 4)
        Next
    End Sub

    Private Sub Button_Unlock_All_Players_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnlockAllPlayersToolStripMenuItem.Click
        ' Suppression des noms devant les IDS
        For g = 0 To Parametres_2013.Nb_Blocks_Locked - 1
            Dim dv As DataView = New DataView(tableBlockTmp)
            Dim rowCount As Integer = dv.Count
            For k = 0 To rowCount - 1
                tableBlockTmp.Rows(k).Item("ID") = 0
                tableBlockTmp.Rows(k).Item("Name") = "-----------"
                Me.ListView5.Items(k).SubItems(0).Text = 0
                Me.ListView5.Items(k).SubItems(1).Text = "-----------"
            Next
            Dim idx = g
            Dim ancienneTaille As Integer = CInt(Main_Form.Table_Locked_Players.Rows(idx).Item("Lenght"))
            ' Only the selected block is resized; for every other block the length is kept, so
            ' difference is 0 and no offsets move.
            Dim nouvelleTaille As Integer = If(idx = ComboBox_Locked_Players.SelectedIndex, rowCount * 4, ancienneTaille)
            Dim difference As Integer = nouvelleTaille - ancienneTaille
            Main_Form.Table_Locked_Players.Rows(idx).Item("Lenght") = nouvelleTaille
            For z = idx + 1 To Parametres_2013.Nb_Blocks_Locked - 1
                Main_Form.Table_Locked_Players.Rows(z).Item("Offset") += difference
            Next
            'Reconstruit le Block de Locked_Players
            ReDim Block_Locked_Players(idx)(0 To nouvelleTaille - 1)
            ' Copying stops at the block's slot count, so a block with length 20 (5 slots) takes
            ' only the first 5 of 8 table rows.
            For unlock As Integer = 0 To Math.Min(tableBlockTmp.Rows.Count, nouvelleTaille \ 4) - 1
                Buffer.BlockCopy(BitConverter.GetBytes(tableBlockTmp.Rows(unlock).Item("ID")), 0, Block_Locked_Players(idx), unlock * 4, 4)
            Next
        Next
    End Sub

    ''' <summary>
    ''' This runs the same clearing steps as the selected-block button.
    ''' </summary>
    Private Sub UnlockAllPlayersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Suppression des noms devant les IDS
        Dim dv As DataView = New DataView(tableBlockTmp)
        Dim rowCount As Integer = dv.Count
        For k = 0 To rowCount - 1
            tableBlockTmp.Rows(k).Item("ID") = 0
            tableBlockTmp.Rows(k).Item("Name") = "-----------"
            Me.ListView5.Items(k).SubItems(0).Text = 0
            Me.ListView5.Items(k).SubItems(1).Text = "-----------"
        Next
        Dim idx = ComboBox_Locked_Players.SelectedIndex
        Dim ancienneTaille As Integer = CInt(Main_Form.Table_Locked_Players.Rows(idx).Item("Lenght"))
        Dim nouvelleTaille As Integer = rowCount * 4
        Dim difference As Integer = nouvelleTaille - ancienneTaille
        Main_Form.Table_Locked_Players.Rows(idx).Item("Lenght") = nouvelleTaille
        For z = idx + 1 To Parametres_2013.Nb_Blocks_Locked - 1
            Main_Form.Table_Locked_Players.Rows(z).Item("Offset") += difference
        Next
        'Reconstruit le Block de Locked_Players
        ReDim Block_Locked_Players(idx)(0 To nouvelleTaille - 1)
        For unlock As Integer = 0 To tableBlockTmp.Rows.Count - 1
            Buffer.BlockCopy(BitConverter.GetBytes(tableBlockTmp.Rows(unlock).Item("ID")), 0, Block_Locked_Players(idx), unlock * 4, 4)
        Next
    End Sub

    ''' <summary>
    ''' Once this form closes, the teams manager gets its Afficher_infos call only when
    ''' Add_Teams_Manager_Load is True.
    ''' </summary>
    Private Sub Button_Quit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Quit.Click
        Close()
        If Add_Teams_Manager_Load = True Then
            Add_Teams_Manager_2013.Afficher_infos()
        End If

    End Sub

End Class

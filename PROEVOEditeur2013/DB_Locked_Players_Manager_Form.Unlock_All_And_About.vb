' Clears every locked-player entry: each row of tableBlockTmp and ListView5 gets ID 0 and a dashed
' name, then each block in Table_Locked_Players is resized and rebuilt, with the offsets of the
' blocks after it shifted. A second handler shows an About box.
Partial Public Class DB_Locked_Players_Manager_Form
    Inherits System.Windows.Forms.Form

    'DÉBLOQUER TOUT
    Private Sub Button_Unlock_All_Players_Click(sender As System.Object, e As System.EventArgs) Handles Button_Unlock_All_Players.Click
        Dim idBlock As Integer = 0
        For i = idBlock To Nb_Blocks_Locked - 1

            Dim views As New DataView(tableBlockTmp)
            ' The view's row count sets how many table rows and list items are blanked, so
            ' ListView5 must hold at least that many items.
            Dim Nb_Joueur_ds_ContratsViews As Integer = views.Count

            For j = 0 To Nb_Joueur_ds_ContratsViews - 1
                tableBlockTmp.Rows(j).Item("ID") = 0
                tableBlockTmp.Rows(j).Item("Name") = "-----------"
                ListView5.Items(j).SubItems(0).Text = CStr(0)
                ListView5.Items(j).SubItems(1).Text = "-----------"
            Next

            Dim index As Integer = i
            ' Each locked block is handled in turn; only the selected one is shown in tableBlockTmp.
            Dim OldLenght As Integer = Table_Locked_Players.Rows(index).Item("Lenght")

            Dim isShown As Boolean = (index = ComboBox_Locked_Players.SelectedIndex)
            ' Only the selected block gets four bytes per row, for example 12 rows give 48 bytes.
            Dim NewLenght As Integer = If(isShown, Nb_Joueur_ds_ContratsViews * 4, OldLenght)

            Dim lenghtDect As Integer = NewLenght - OldLenght
            Table_Locked_Players.Rows(index).Item("Lenght") = NewLenght

            For k = index + 1 To Nb_Blocks_Locked - 1
                ' With an old length of 40 and a new one of 48, every later block's offset moves
                ' up by 8.
                Table_Locked_Players.Rows(k).Item("Offset") += lenghtDect
            Next
            ' ReDim without Preserve gives a zero-filled array, so unselected blocks keep their
            ' length but lose their bytes.
            ReDim Block_Locked_Players(index)(NewLenght - 1)

            ' An upper bound of -1 skips the copy for unselected blocks.
            For j = 0 To If(isShown, tableBlockTmp.Rows.Count, 0) - 1
                Buffer.BlockCopy(BitConverter.GetBytes(tableBlockTmp.Rows(j).Item("ID")), 0, Block_Locked_Players(index), j * 4, 4)
            Next
        Next

        DataGridView16.DataSource = tableBlockTmp
    End Sub

    'MENU À PROPOS
    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        MessageBox.Show(DB_Locked_Players_Manager_Title & vbCrLf &
                        "Version : " & DB_Locked_Players_Manager_Version & vbCrLf & Editor_Copyright, "About P.E.E.S. | " & DB_Locked_Players_Manager_Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Exit Sub
    End Sub

End Class

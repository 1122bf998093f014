Partial Public Class PES_DB_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lists the players of the loaded option file, the ones Update DB merges into the database:
    ''' ID, name and registered position.
    ''' </summary>
    Private Sub CurrentPlayersListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentPlayersListToolStripMenuItem.Click
        ListPlayer.BeginUpdate()
        ListPlayer.Items.Clear()
        For Each Player As DataRow In Main_Form.Table_Players_2013.Rows
            ListPlayer.Items.Add(New ListViewItem(New String() {CStr(Player("PlayerID")), CStr(Player("Nom")), CStr(Player("Positionenregistree"))}))
        Next
        ListPlayer.EndUpdate()
        ToolStripStatusLabelNumberPlayers.Text = ListPlayer.Items.Count & " players"
    End Sub

    ''' <summary>
    ''' Merges the players of the loaded option file (Table_Players_2013) into the database and
    ''' writes its CSV, with the merge of the game this editor is for.
    ''' </summary>
    Private Sub Button_Update_DB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Update_DB.Click
        Select Case Original_Game_Version
            Case "PES2013"
                Merge_DB2013()
            Case "PES2012"
                Merge_DB2012()
        End Select
        MessageBox.Show("Done !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Merges the players of an older game's option file loaded beside it (its players table is
    ''' filled only then) into the database and writes the CSV of that version.
    ''' </summary>
    Private Sub Button_Merge_DB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Merge_DB.Click
        If Main_Form.Table_Players_2011.Rows.Count > 0 Then Merge_DB2011()
        If Main_Form.Table_Players_2010.Rows.Count > 0 Then Merge_DB2010()
        If Main_Form.Table_Players_2009.Rows.Count > 0 Then Merge_DB2009()
        MessageBox.Show("Done !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

End Class

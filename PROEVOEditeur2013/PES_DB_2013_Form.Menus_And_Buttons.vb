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
    ''' Reads the database from its CSV (Path_Konami_Players_DB), laid out as Export writes it: a
    ''' line of column names, then one line a player. An empty field stays empty.
    ''' </summary>
    Private Sub ImportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportToolStripMenuItem.Click
        Main_Form.Table_PES_Database_2013.Clear()
        Dim Lignes() As String = IO.File.ReadAllLines(Path_Konami_Players_DB, System.Text.Encoding.UTF8)
        Dim Colonnes() As String = Split(Lignes(0), ";")
        For a As Integer = 1 To Lignes.Length - 1
            Dim tabl() As String = Split(Lignes(a), ";")
            Dim row As DataRow = Main_Form.Table_PES_Database_2013.NewRow()
            For c As Integer = 0 To Colonnes.Length - 1
                If tabl(c) <> "" Then row(Colonnes(c)) = tabl(c)
            Next
            Main_Form.Table_PES_Database_2013.Rows.Add(row)
        Next
        ToolStripStatusLabelNumberPlayers.Text = Main_Form.Table_PES_Database_2013.Rows.Count & " players"
    End Sub

    ''' <summary>
    ''' Writes the database back to its CSV (Path_Konami_Players_DB), sorted by ID.
    ''' </summary>
    Private Sub ExportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToolStripMenuItem.Click
        Export_Datatable_To_CSV(Main_Form.Table_PES_Database_2013, "ID", Path_Konami_Players_DB, ";", System.Text.Encoding.UTF8)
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

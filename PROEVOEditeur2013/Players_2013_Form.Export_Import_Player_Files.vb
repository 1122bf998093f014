' Handles two card check boxes and the menu commands that move one player record between the
' shared byte array Players_Data_OF2013 and files on disk. The check boxes keep the shared counter
' Count_Cards in step with their state and call Remaining_Cards after each change. Each export or
' import handler first turns the selected list row into a record number through the table that
' fills the player list. It then either writes that record's fixed-length slice to a .player13
' file, or puts file bytes back into the slice and redraws the form. Older .player12 files are not
' copied directly; their bytes go to LireDataPlayer_2012 with the record number.
Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

#Region "Declarations"
#End Region

    ''' <summary>
    ''' Checking adds one to Count_Cards and shows the label larger and bold, while unchecking
    ''' subtracts one and restores the regular font. The count stays balanced only because each
    ''' uncheck undoes exactly one earlier check.
    ''' </summary>
    Private Sub CheckEdit_S25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_S25.CheckedChanged
        Select Case CheckEdit_S25.Checked
            Case False
                CheckEdit_S25.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards -= 1
            Case True
                CheckEdit_S25.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards += 1
        End Select

        ' Called after the counter is updated, so Remaining_Cards sees the new value.
        Remaining_Cards()
    End Sub

    ''' <summary>
    ''' Same counting rule as CheckEdit_S25. Both boxes add to the single shared Count_Cards.
    ''' </summary>
    Private Sub CheckEdit_S26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit_S26.CheckedChanged
        Select Case CheckEdit_S26.Checked
            Case False
                CheckEdit_S26.Font = New Font("Tahoma", 8, FontStyle.Regular)
                Count_Cards -= 1
            Case True
                CheckEdit_S26.Font = New Font("Tahoma", 9, FontStyle.Bold)
                Count_Cards += 1
        End Select

        Remaining_Cards()
    End Sub

    Private Sub ExportPlayerAsplayer13FileToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportPlayerAsplayer13FileToolStripMenuItem.Click
        Dim type_liste As Integer = ToolStripComboBox1.SelectedIndex
        Dim No_Liste As Integer
        Dim Selected_Team As Integer = ToolStripComboSelec.SelectedIndex
        Dim Error_Code As Integer = ToolStripListPlayer.SelectedIndex
        Dim Player_Name As String = ""
        Dim No_Player As Integer

        ' SelectedIndex is -1 when no row is selected, so the handler returns before any table
        ' lookup. Because of this, the Error_Code >= 0 tests inside the cases always pass.
        If Error_Code < 0 Then Exit Sub

        ' The selected list row is only a position in whichever table fills the player list. The
        ' matching table's "Index" column turns it into the record number used for both
        ' Table_Players_2013 and the byte arrays. With a list type outside these cases, No_Player
        ' stays 0.
        Select Case type_liste
            ' For these list types the row number indexes vue_triee directly. The name taken from
            ' the "Nom" column is used only to suggest the file name.
            Case 0, 1, 2, 4, 5, 6, 7, 8, 12
                If Error_Code >= 0 Then
                    No_Player = CInt(vue_triee(Error_Code)("Index"))
                    Player_Name = Main_Form.Table_Players_2013.Rows(No_Player)("Nom").ToString
                End If
            Case 3
                If Error_Code >= 0 Then
                    No_Player = CInt(Main_Form.TableFormationListPlayer_2013.Rows(Error_Code)("Index"))
                    Player_Name = Main_Form.Table_Players_2013.Rows(No_Player)("Nom").ToString
                End If
            Case 9
                If Error_Code >= 0 Then
                    No_Player = CInt(tableDuplicate.Rows(Error_Code)("Index"))
                    Player_Name = Main_Form.Table_Players_2013.Rows(No_Player)("Nom").ToString
                End If
            Case 10
                If Error_Code >= 0 Then
                    No_Player = CInt(tableDuplicate2.Rows(Error_Code)("Index"))
                    Player_Name = Main_Form.Table_Players_2013.Rows(No_Player)("Nom").ToString
                End If
            Case 11
                If Error_Code >= 0 Then
                    No_Player = CInt(tableSearch.Rows(Error_Code)("Index"))
                    Player_Name = Main_Form.Table_Players_2013.Rows(No_Player)("Nom").ToString
                End If
        End Select

        Dim Enreg_Search As New SaveFileDialog()
        Enreg_Search.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        Enreg_Search.Title = "Export Player .player13"
        ' With a list type outside the handled cases, Player_Name stays empty and the suggested
        ' name is just ".player13".
        Enreg_Search.FileName = Player_Name & ".player13"
        Enreg_Search.Filter = "(*.player13)|*.player13"

        If Enreg_Search.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim File_Name As String = Enreg_Search.FileName
            ' Allocates a fresh buffer of exactly one record length for this player's entry,
            ' replacing any earlier contents. BlockCopy below needs a destination at least
            ' Data_Players_Lenght_2013 bytes long.
            ReDim players_OF2013(No_Player)(Data_Players_Lenght_2013 - 1)

            'copy to players(x) array
            Buffer.BlockCopy(Players_Data_OF2013, Data_Players_Lenght_2013 * No_Player, players_OF2013(No_Player), 0, Data_Players_Lenght_2013)
            ' The whole record is written, including its first 4 bytes. The source offset is the
            ' record length times the record number, so record 3 starts at byte 3*L. Passing False
            ' overwrites an existing file instead of appending to it.
            My.Computer.FileSystem.WriteAllBytes(File_Name, players_OF2013(No_Player), False)

            ' Shown only after a confirmed save. Cancelling the dialog writes nothing.
            MessageBox.Show(IO.Path.GetFileName(Enreg_Search.FileName) & " have been exported and saved here :" & vbCrLf & vbCrLf & Enreg_Search.FileName, "PEES Players Export Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Imports a .player13 file into the selected player's slot. The selection is checked before
    ''' the dialog opens, so the row that was selected when the menu was clicked is the one that
    ''' gets overwritten.
    ''' </summary>
    Private Sub ImportPlayerFromplayer13FileToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImportPlayerFromplayer13FileToolStripMenuItem.Click
        Dim type_liste As Integer = ToolStripComboBox1.SelectedIndex
        Dim No_Liste As Integer
        Dim Selected_Team As Integer = ToolStripComboSelec.SelectedIndex
        Dim Error_Code As Integer = ToolStripListPlayer.SelectedIndex
        Dim No_Player As Integer

        If Error_Code < 0 Then Exit Sub

        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        OpenFileDialog1.Title = "Import Player file .player13 or .PES13_Player"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "(*.player13)|*.player13|(*.PES13_Player)|*.PES13_Player|All files (*.*)|*.*"
        ' Only Cancel stops the import here. Any other dialog result continues with the chosen
        ' file name.
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Dim File_Name As String = OpenFileDialog1.FileName

        ' Same row-to-record mapping as the export, without looking up the name.
        Select Case type_liste
            Case 0, 1, 2, 4, 5, 6, 7, 8, 12
                If Error_Code >= 0 Then
                    No_Player = CInt(vue_triee(Error_Code)("Index"))
                End If
            Case 3
                If Error_Code >= 0 Then
                    No_Player = CInt(Main_Form.TableFormationListPlayer_2013.Rows(Error_Code)("Index"))
                End If
            Case 9
                If Error_Code >= 0 Then
                    No_Player = CInt(tableDuplicate.Rows(Error_Code)("Index"))
                End If
            Case 10
                If Error_Code >= 0 Then
                    No_Player = CInt(tableDuplicate2.Rows(Error_Code)("Index"))
                End If
            Case 11
                If Error_Code >= 0 Then
                    No_Player = CInt(tableSearch.Rows(Error_Code)("Index"))
                End If
        End Select

        'read file and copy datas to Players_Data_OF2013() array at index (No_Player)
        Dim b() As Byte = IO.File.ReadAllBytes(File_Name)
        ' The first 4 bytes of the file and of the player's slot are skipped, so the slot keeps
        ' its own first 4 bytes. Example: with record length L and player 7, bytes 4 to L-1 of the
        ' file land at 7*L+4 onward. A file shorter than L bytes is not imported.
        If b.Length < Data_Players_Lenght_2013 Then
            MessageBox.Show("The file is too short to be a player file.", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' Since b holds at least L bytes, reading from offset 4 for L-4 bytes stays in bounds. Any
        ' bytes past L in a longer file are ignored.
        Buffer.BlockCopy(b, 4, Players_Data_OF2013, 4 + (Data_Players_Lenght_2013 * No_Player), Data_Players_Lenght_2013 - 4)

        'reload Player datas
        LireDataPlayer_2013(No_Player)
        ' The record is reread from the updated array first, then the list is redrawn so it shows
        ' the imported values.
        AfficherListPlayer()

        MessageBox.Show("OK !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Selects the imported player's row again after the list has been redrawn.
        ToolStripListPlayer.SelectedIndex = Error_Code
    End Sub

    ''' <summary>
    ''' Imports an older .player12 record. The selection handling and dialog flow match the
    ''' .player13 import, but the minimum length is checked against Data_Players_Lenght_2012.
    ''' </summary>
    Private Sub ImportPlayerFromplayer12FileToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImportPlayerFromplayer12FileToolStripMenuItem1.Click
        Dim type_liste As Integer = ToolStripComboBox1.SelectedIndex
        Dim No_Liste As Integer
        Dim Selected_Team As Integer = ToolStripComboSelec.SelectedIndex
        Dim Error_Code As Integer = ToolStripListPlayer.SelectedIndex
        Dim No_Player As Integer

        If Error_Code < 0 Then Exit Sub

        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        OpenFileDialog1.Title = "Import Player file .player12 or .PES12_Player"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "(*.player12)|*.player12|(*.PES12_Player)|*.PES12_Player|All files (*.*)|*.*"
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Dim File_Name As String = OpenFileDialog1.FileName

        Select Case type_liste
            Case 0, 1, 2, 4, 5, 6, 7, 8, 12
                If Error_Code >= 0 Then
                    No_Player = CInt(vue_triee(Error_Code)("Index"))
                End If
            Case 3
                If Error_Code >= 0 Then
                    No_Player = CInt(Main_Form.TableFormationListPlayer_2013.Rows(Error_Code)("Index"))
                End If
            Case 9
                If Error_Code >= 0 Then
                    No_Player = CInt(tableDuplicate.Rows(Error_Code)("Index"))
                End If
            Case 10
                If Error_Code >= 0 Then
                    No_Player = CInt(tableDuplicate2.Rows(Error_Code)("Index"))
                End If
            Case 11
                If Error_Code >= 0 Then
                    No_Player = CInt(tableSearch.Rows(Error_Code)("Index"))
                End If
        End Select

        Dim b() As Byte = IO.File.ReadAllBytes(File_Name)
        If b.Length < Data_Players_Lenght_2012 Then
            MessageBox.Show("The file is too short to be a player file.", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' Unlike the .player13 path, no bytes are copied here. The whole file buffer and the
        ' record number are passed on, so any change to Players_Data_OF2013 happens inside
        ' LireDataPlayer_2012.
        LireDataPlayer_2012(b, No_Player)
        AfficherListPlayer()

        MessageBox.Show("OK !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Restores the row selection after AfficherListPlayer has rebuilt the list, as in the
        ' .player13 import.
        ToolStripListPlayer.SelectedIndex = Error_Code
    End Sub

End Class

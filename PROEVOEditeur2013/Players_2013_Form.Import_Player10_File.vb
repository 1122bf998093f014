' Lets the user import one player from a .player10 or .PES10_Player file into the player slot
' behind the selected list row. The handler reads the list position and display mode, shows the
' file dialog, and maps the row to a slot through the table that fills the list in that mode. It
' then hands the file's bytes and the slot to LireDataPlayer_2010. Finally it refreshes the list
' and reselects the row.
Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form


#Region "Menu bouttons..."

    Private Sub ImportPlayerFromplayer10FileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportPlayerFromplayer10FileToolStripMenuItem.Click
        Dim filePath As String
        Dim i As Integer
        ' Both the mode and the row are read before the dialog opens.
        Dim combolist As Integer = Me.ToolStripComboBox1.SelectedIndex
        Dim combo As Integer
        i = Me.ToolStripListPlayer.SelectedIndex
        Me.OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        Me.OpenFileDialog1.Title = "Import Player file .player10 or .PES10_Player"
        ' Clearing the name stops an earlier choice from being preselected.
        Me.OpenFileDialog1.FileName = ""
        Me.OpenFileDialog1.Filter = "(*.player10)|*.player10|(*.PES10_Player)|*.PES10_Player|All files (*.*)|*.*"
        ' Cancelling leaves the form untouched, since nothing has been read yet.
        If (OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel) Then Exit Sub
        filePath = OpenFileDialog1.FileName
        ' The list row is turned into a player slot through the "Index" column of whichever table
        ' fills the list in this mode. If no row is selected, or the mode is outside 0 to 12,
        ' nothing is loaded.
        If i < 0 Then Exit Sub
        Select Case combolist
            Case 0, 1, 2, 4, 5, 6, 7, 8, 12
                If i >= 0 Then
                    combo = CInt(vue_triee(i).Item("Index"))
                End If
            Case 3
                If i >= 0 Then
                    combo = CInt(Parametres_Generaux.Main_Form.TableFormationListPlayer_2013.Rows(i).Item("Index"))
                End If
            Case 9
                If i >= 0 Then
                    combo = CInt(tableDuplicate.Rows(i).Item("Index"))
                End If
            Case 10
                If i >= 0 Then
                    combo = CInt(tableDuplicate2.Rows(i).Item("Index"))
                End If
            Case 11
                If i >= 0 Then
                    combo = CInt(tableSearch.Rows(i).Item("Index"))
                End If
            Case Else
                Exit Sub
        End Select
        Dim MyBytesarrayp() As Byte = IO.File.ReadAllBytes(filePath)
        ' The raw bytes go in as a whole, together with the slot number from the Index column.
        LireDataPlayer_2010(MyBytesarrayp, combo)
        ' After the list is rebuilt, the same row position is selected again below.
        AfficherListPlayer()
        MessageBox.Show("OK !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.ToolStripListPlayer.SelectedIndex = i
    End Sub

#End Region

End Class

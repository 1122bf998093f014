' Imports a chosen .player11 or .PES11_Player file over the player currently selected in the list.
' The handler first resolves the selected list row to that player's "Index" value, using a lookup
' source that depends on the display mode, and only then asks for the file. The file's raw bytes
' and that index go to LireDataPlayer_2011. Afterwards the list is rebuilt and the original row
' position is selected again.
Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

    Private Sub ImportPlayerFromplayer11FileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportPlayerFromplayer11FileToolStripMenuItem.Click

        Dim index As Integer
        ' Display mode from the combo box; it decides which table the row position is looked up
        ' in.
        Dim index_aff = ToolStripComboBox1.SelectedIndex
        Dim index_player As Integer
        index = ToolStripListPlayer.SelectedIndex
        ' With no selected player there is no target, so the handler exits before any dialog is
        ' shown.
        If index < 0 Then
            Return
        End If
        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        OpenFileDialog1.Title = "Import Player file .player11 or .PES11_Player"
        ' Clearing FileName keeps the dialog from prefilling the previously chosen file.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "(*.player11)|*.player11|(*.PES11_Player)|*.PES11_Player|All files (*.*)|*.*"
        ' Cancelling leaves every player unchanged.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Return
        End If
        Dim file = OpenFileDialog1.FileName

        ' The list row position maps to the player's "Index" column, which is what gets
        ' overwritten. Modes 3, 9, 10 and 11 fill the list from their own tables, while every
        ' other mode reads the sorted view, so the source must match the mode. If no row is
        ' selected (index -1), the handler has already returned before the dialog.
        Select Case index_aff

            Case 0
                If index >= 0 Then
                    index_player = vue_triee.Item(index).Item("Index")
                End If

            Case 1
                If index >= 0 Then
                    index_player = vue_triee.Item(index).Item("Index")
                End If

            Case 2
                If index >= 0 Then
                    index_player = vue_triee.Item(index).Item("Index")
                End If

            Case 3
                If index >= 0 Then
                    index_player = Parametres_Generaux.Main_Form.TableFormationListPlayer_2013.Rows(index).Item("Index")
                End If

            Case 4
                If index >= 0 Then
                    index_player = vue_triee.Item(index).Item("Index")
                End If

            Case 5
                If index >= 0 Then
                    index_player = vue_triee.Item(index).Item("Index")
                End If

            Case 6
                If index >= 0 Then
                    index_player = vue_triee.Item(index).Item("Index")
                End If

            Case 7
                If index >= 0 Then
                    index_player = vue_triee.Item(index).Item("Index")
                End If

            Case 8
                If index >= 0 Then
                    index_player = vue_triee.Item(index).Item("Index")
                End If

            Case 9
                If index >= 0 Then
                    index_player = tableDuplicate.Rows(index).Item("Index")
                End If

            Case 10
                If index >= 0 Then
                    index_player = tableDuplicate2.Rows(index).Item("Index")
                End If

            Case 11
                If index >= 0 Then
                    index_player = tableSearch.Rows(index).Item("Index")
                End If

            Case 12
                If index >= 0 Then
                    index_player = vue_triee.Item(index).Item("Index")
                End If
        End Select


        ' The whole file is read into memory in one call; there is no Try, so a missing or locked
        ' file raises an exception out of the handler.
        Dim data() As Byte = IO.File.ReadAllBytes(file)

        ' If the mode was outside 0 to 12, no case above matched and index_player is still 0, so
        ' that player is the one written.
        LireDataPlayer_2011(data, index_player)

        ' The list is rebuilt so the imported values appear.
        AfficherListPlayer()

        MessageBox.Show("OK !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' The row position is restored, not the player Index, so a reordered list may highlight a
        ' different player.
        ToolStripListPlayer.SelectedIndex = index
    End Sub

End Class

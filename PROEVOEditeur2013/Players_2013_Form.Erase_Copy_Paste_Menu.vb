' Erase, copy and paste menu actions for player records held in the byte buffer
' Players_Data_OF2013. Each handler turns the selected list row into a record index using the
' table behind the current page: vue_triee for most pages, the formation table for page 3, the
' duplicate tables for pages 9 and 10, and the search table for page 11. Erase overwrites that
' record from a template file, and copy saves the index in the shared field Index_Copy_Player.
' Paste later hands that index and the current target to Copy_Player, so copy must run before
' paste.
Imports System.IO

Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

    Private Sub ErasePlayerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ErasePlayerToolStripMenuItem.Click
        Dim Path_Current_Dummy_Source As String
        Dim Index_Page As Integer = ToolStripComboBox1.SelectedIndex
        Dim Index_Player As Integer = ToolStripListPlayer.SelectedIndex
        Dim Index_Select As Integer
        Dim select_tab As Integer = ToolStripComboSelec.SelectedIndex

        Path_Current_Dummy_Source = Application.StartupPath & "\Ressources\DUMMY.player13"
        Dim Dummy_Player() As Byte
        ' The template file is read on every erase and must be at least Data_Players_Lenght_2013
        ' bytes long.
        Dummy_Player = File.ReadAllBytes(Path_Current_Dummy_Source)

        ' The row index points into the displayed list, not into the buffer, so it is mapped
        ' through the table that fills the list on this page.
        Select Case Index_Page
            Case 0, 1, 2, 4, 5, 6, 7, 8, 12
                If Index_Player >= 0 Then
                    Index_Select = vue_triee(Index_Player)("Index")
                    ' Records sit back to back, so record i starts at Data_Players_Lenght_2013 *
                    ' i. Copying starts 4 bytes in, which keeps each record's first 4 bytes. For
                    ' example, with a length of L and index 2, bytes 2L+4 through 3L-1 are
                    ' replaced.
                    Buffer.BlockCopy(Dummy_Player, 4, Players_Data_OF2013, 4 + Data_Players_Lenght_2013 * Index_Select, Data_Players_Lenght_2013 - 4)
                End If
            Case 3
                If Index_Player >= 0 Then
                    Index_Select = Main_Form.TableFormationListPlayer_2013.Rows(Index_Player)("Index")
                    Buffer.BlockCopy(Dummy_Player, 4, Players_Data_OF2013, 4 + Data_Players_Lenght_2013 * Index_Select, Data_Players_Lenght_2013 - 4)
                End If
            Case 9
                If Index_Player >= 0 Then
                    Index_Select = tableDuplicate.Rows(Index_Player)("Index")
                    Buffer.BlockCopy(Dummy_Player, 4, Players_Data_OF2013, 4 + Data_Players_Lenght_2013 * Index_Select, Data_Players_Lenght_2013 - 4)
                End If
            Case 10
                If Index_Player >= 0 Then
                    Index_Select = tableDuplicate2.Rows(Index_Player)("Index")
                    Buffer.BlockCopy(Dummy_Player, 4, Players_Data_OF2013, 4 + Data_Players_Lenght_2013 * Index_Select, Data_Players_Lenght_2013 - 4)
                End If
            Case 11
                If Index_Player >= 0 Then
                    Index_Select = tableSearch.Rows(Index_Player)("Index")
                    Buffer.BlockCopy(Dummy_Player, 4, Players_Data_OF2013, 4 + Data_Players_Lenght_2013 * Index_Select, Data_Players_Lenght_2013 - 4)
                End If
        End Select

        ' Reloads the erased record into the form so the edit controls show the template values.
        LireDataPlayer_2013(Index_Select)

        ' Page 1 skips the list rebuild; every other page refreshes the list so the erased
        ' player's new data appears.
        Select Case ToolStripComboBox1.SelectedIndex
            Case 1
            Case Else
                AfficherListPlayer()
        End Select

        AfficherFreePlayer()

    End Sub


    Private Sub CopyPlayerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CopyPlayerToolStripMenuItem.Click

        Dim Index_Page As Integer = ToolStripComboBox1.SelectedIndex
        Dim Index_Player As Integer = ToolStripListPlayer.SelectedIndex
        Dim Index_Select As Integer
        Select Case Index_Page
            Case 0, 1, 2, 4, 5, 6, 7, 8, 12
                If Index_Player >= 0 Then
                    Index_Select = vue_triee(Index_Player)("Index")
                End If
            Case 3
                If Index_Player >= 0 Then
                    Index_Select = Main_Form.TableFormationListPlayer_2013.Rows(Index_Player)("Index")
                End If
            Case 9
                If Index_Player >= 0 Then
                    Index_Select = tableDuplicate.Rows(Index_Player)("Index")
                End If
            Case 10
                If Index_Player >= 0 Then
                    Index_Select = tableDuplicate2.Rows(Index_Player)("Index")
                End If
            Case 11
                If Index_Player >= 0 Then
                    Index_Select = tableSearch.Rows(Index_Player)("Index")
                End If
        End Select

        ' Only the index is kept, not the record bytes, so paste uses whatever that record holds
        ' at the moment of pasting.
        Index_Copy_Player = Index_Select

    End Sub

    Private Sub PastePlayerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PastePlayerToolStripMenuItem.Click
        Dim Index_Page As Integer = ToolStripComboBox1.SelectedIndex
        Dim Index_Select, Index_Player As Integer
        Dim select_tab As Integer = ToolStripComboSelec.SelectedIndex
        Index_Player = ToolStripListPlayer.SelectedIndex
        ' Paste needs a target row, so it stops when nothing is selected.
        If Index_Player < 0 Then Exit Sub
        Select Case Index_Page
            Case 0, 1, 2, 4, 5, 6, 7, 8, 12
                If Index_Player >= 0 Then
                    Index_Select = vue_triee(Index_Player)("Index")
                End If
            Case 3
                If Index_Player >= 0 Then
                    Index_Select = Main_Form.TableFormationListPlayer_2013.Rows(Index_Player)("Index")
                End If
            Case 9
                If Index_Player >= 0 Then
                    Index_Select = tableDuplicate.Rows(Index_Player)("Index")
                End If
            Case 10
                If Index_Player >= 0 Then
                    Index_Select = tableDuplicate2.Rows(Index_Player)("Index")
                End If
            Case 11
                If Index_Player >= 0 Then
                    Index_Select = tableSearch.Rows(Index_Player)("Index")
                End If
        End Select

        ' The current selection is the destination and the record saved by the last copy is the
        ' source.
        Copy_Player(Index_Select, Index_Copy_Player)


        AfficherListPlayer()
        MessageBox.Show("OK !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Rebuilding the list loses the selection, so the same row position is selected again
        ' after the message closes.
        ToolStripListPlayer.SelectedIndex = Index_Player

    End Sub

End Class

' Provides the context-menu actions for the two team lists of the transfer form, editing 2013
' player data held in shared tables and byte buffers. The bulk actions walk the 32 slots of the
' first list's formation table, skip empty slots (IDJoueur 0), and use each slot's Index to reach
' a player row or player bytes. The fill action writes player IDs straight into the selected
' team's roster bytes. The remove actions clear the player's team fields and the slot, save the
' formation, redraw the list and call FindPlayerInTeamAndClub so team links match the new data.
Imports System.IO

Partial Public Class Transfers_2013_Form
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Erase All Players where selected in list 1 !
	''' </summary>
	Private Sub EraseAllPlayersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EraseAllPlayersToolStripMenuItem.Click

		Dim playerDataFile_2013 As String

		Try
			' The template file is found relative to the startup folder; if it is missing,
			' ReadAllBytes throws, the error is logged and no player is touched.
			playerDataFile_2013 = Application.StartupPath & "\Ressources\Dummy.player13"

			Dim filedummy_2013 As Byte() = File.ReadAllBytes(playerDataFile_2013)

			' Slots are handled in order, so an exception partway leaves the earlier slots erased
			' and the later ones unchanged.
			For i = 0 To 31
				If Main_Form.TableFormationTmp1_2013.Rows(i)("IDJoueur") > 0 Then
					Dim PlayerIndex As Integer = Main_Form.TableFormationTmp1_2013.Rows(i)("Index")
					' Copies 224 template bytes, starting at template offset 4, into the player
					' block at 4 + PlayerIndex * 228; for PlayerIndex 10 that is offset 2284. The
					' 4 bytes between consecutive copied blocks are left as they were.
					Buffer.BlockCopy(filedummy_2013, 4, Players_Data_OF2013, 4 + (PlayerIndex * 228), 224)
					' Re-reads the overwritten bytes into the player's table row so the table
					' shows the erased data.
					Players_2013_Form.LireDataPlayer_2013(PlayerIndex)
				End If
			Next

			MessageBox.Show("Players have been erased in " & ComboLST1.Text, "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
			' Redraws list 1 so the erased players appear with their new data.
			AfficherListTeam1()

		Catch ex As Exception
			MyLog.Write(ex.Message, cLog.LEVEL._ERROR)
		End Try

	End Sub

	''' <summary>
	''' Baggy all players in list 1 !
	''' </summary>
	Private Sub BaggyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BaggyToolStripMenuItem.Click

		' Changes only the Tight_kit column of the player table, with no byte copy and no list
		' redraw; the tight and tuck handlers below follow the same pattern.
		For i = 0 To 31
			If Main_Form.TableFormationTmp1_2013.Rows(i)("IDJoueur") > 0 Then
				Dim PlayerIndex As Integer = Main_Form.TableFormationTmp1_2013.Rows(i)("Index")
				Main_Form.Table_Players_2013.Rows(PlayerIndex)("Tight_kit") = False
			End If
		Next

		MessageBox.Show("All Players from " & ComboLST1.Text & " have baggy shirts now !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
	End Sub

	''' <summary>
	''' Tight all players in list 1
	''' </summary>
	Private Sub TightToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TightToolStripMenuItem.Click

		For i = 0 To 31
			If Main_Form.TableFormationTmp1_2013.Rows(i)("IDJoueur") > 0 Then
				Dim PlayerIndex As Integer = Main_Form.TableFormationTmp1_2013.Rows(i)("Index")
				Main_Form.Table_Players_2013.Rows(PlayerIndex)("Tight_kit") = True
			End If
		Next

		MessageBox.Show("All Players from " & ComboLST1.Text & " have tight shirts now !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
	End Sub

	''' <summary>
	''' Tuck all players in list 1 !
	''' </summary>
	Private Sub TuckedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TuckedToolStripMenuItem.Click

		' Same slot walk as above; here the Untucked column is set to False for each filled slot.
		For i = 0 To 31
			If Main_Form.TableFormationTmp1_2013.Rows(i)("IDJoueur") > 0 Then
				Dim PlayerIndex As Integer = Main_Form.TableFormationTmp1_2013.Rows(i)("Index")
				Main_Form.Table_Players_2013.Rows(PlayerIndex)("Untucked") = False
			End If
		Next

		MessageBox.Show("All Players from " & ComboLST1.Text & " have tucked shirts now !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
	End Sub

	''' <summary>
	''' Untuck all players in list 1 !
	''' </summary>
	Private Sub UntuckedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UntuckedToolStripMenuItem.Click

		For i = 0 To 31
			If Main_Form.TableFormationTmp1_2013.Rows(i)("IDJoueur") > 0 Then
				Dim PlayerIndex As Integer = Main_Form.TableFormationTmp1_2013.Rows(i)("Index")
				Main_Form.Table_Players_2013.Rows(PlayerIndex)("Untucked") = True
			End If
		Next

		MessageBox.Show("All Players from " & ComboLST1.Text & " have Untucked shirts now !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
	End Sub

	''' <summary>
	''' 'Auto fill with all available players
	''' </summary>
	Private Sub ToolStripComboBox_Nb_Players_Fill_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox_Nb_Players_Fill.SelectedIndexChanged

		' The Focused test keeps the handler from overwriting the roster when SelectedIndex
		' changes from code rather than from the user.
		If ToolStripComboBox_Nb_Players_Fill.Focused Then

			Dim i As Integer
			Dim Player_ID As Integer
			' The chosen entry is read as the number of roster slots to fill with free players.
			Dim nb_joueurs_to_fill = CInt(ToolStripComboBox_Nb_Players_Fill.SelectedItem)
			Dim vue_triee_Sans_Choisir As DataView
			Dim Sans_Equipe As Integer

			vue_triee_Sans_Choisir = New DataView(Main_Form.Table_Players_2013)
			vue_triee_Sans_Choisir.Sort = "Nom ASC"
			' The ID limits apply to rows named '[Added Player]' as to rows named ' '.
			vue_triee_Sans_Choisir.RowFilter = "PlayerID <> 4294967295 and PlayerID >0 and (Nom = ' ' or Nom = '[Added Player]')"
			' Number of candidate players, sorted by name, that can be placed.
			Sans_Equipe = vue_triee_Sans_Choisir.Count

			For i = 0 To 31
				' Slots beyond the requested count or beyond the candidates get ID 0; with 20
				' requested and 12 candidates, slots 0 to 11 get IDs and slots 12 to 31 get 0.
				If i < nb_joueurs_to_fill AndAlso i < Sans_Equipe Then
					Player_ID = vue_triee_Sans_Choisir.Item(i)("PlayerID")
				Else
					Player_ID = 0
				End If
				' Writes each slot's 4-byte ID at offset 4 * i in the roster buffer of the team
				' selected in ComboLST1, in the byte order BitConverter produces, so all 32 slots
				' are rewritten.
				Buffer.BlockCopy(BitConverter.GetBytes(Player_ID), 0, rosters_OF2013(vue_triee_Teams_1.Item(ComboLST1.SelectedIndex)("Index")), 4 * i, 4)
			Next i

			' Rebuilds team and club links from the changed roster bytes before list 1 is redrawn.
			Players_2013_Form.FindPlayerInTeamAndClub()
			ContextMenuStripListview1.Close()

			MessageBox.Show("Done !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
			AfficherListTeam1()
		End If

	End Sub

	''' <summary>
	''' Remove your player from this team
	''' </summary>
	Private Sub RemovePlayerFromThisTeamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemovePlayerFromThisTeamToolStripMenuItem.Click

		' Without a selection there is no slot to clear, so the handler stops here.
		If ListView1.SelectedIndices.Count = 0 Then
			MsgBox("Select a player before !")
			Exit Sub
		End If

		' Only the first selected item is used; its position in the list is taken as the row
		' number in the formation table.
		Dim Index As Integer = ListView1.SelectedIndices(0)
		Dim vue As DataView
		Dim IndexTeam As Integer = Index_Team1_Transfer_Tab
		Dim IndexJoueur As Integer = Main_Form.TableFormationTmp1_2013.Rows(Index)("Index")
		Dim Position_Joueur As String = Main_Form.Table_Players_2013.Rows(IndexJoueur)("PositionEnregistree")


		' The team's fields are cleared only when the lookup yields a non-empty result; otherwise
		' only the slot itself is changed.
		If ModuleBase.Find_Index_IDTeam2(Main_Form.Table_Rosters_2013.Rows(IndexTeam)("ID")) <> "" Then

			Dim IndexTeam_Team1 As Integer = ModuleBase.Find_Index_IDTeam2(Main_Form.Table_Rosters_2013.Rows(IndexTeam)("ID"))

			' The team's index range picks which pair of player fields is reset: national,
			' classic, club (regular and extra clubs share the same fields) or Other; -1 and a
			' single space mark no team and no number.
			Select Case IndexTeam_Team1
				Case 0 To Last_National_Team_2013
					Main_Form.Table_Players_2013.Rows(IndexJoueur)("SelNat") = -1
					Main_Form.Table_Players_2013.Rows(IndexJoueur)("NumeroSelNat") = " "

				Case First_Classic_2013 To Last_Classic_2013
					Main_Form.Table_Players_2013.Rows(IndexJoueur)("Classic") = -1
					Main_Form.Table_Players_2013.Rows(IndexJoueur)("NumeroClassic") = " "

				Case First_Club_2013 To Last_Club_2013
					Main_Form.Table_Players_2013.Rows(IndexJoueur)("Team") = -1
					Main_Form.Table_Players_2013.Rows(IndexJoueur)("NumeroClub") = " "

				Case First_Extra_Club_2013 To Last_Extra_Club_2013
					Main_Form.Table_Players_2013.Rows(IndexJoueur)("Team") = -1
					Main_Form.Table_Players_2013.Rows(IndexJoueur)("NumeroClub") = " "

				Case Else
					Main_Form.Table_Players_2013.Rows(IndexJoueur)("Other") = -1
					Main_Form.Table_Players_2013.Rows(IndexJoueur)("Numero_Other") = " "

			End Select
		End If

		vue = Nothing

		'Save the team in tableformationtmp1
		If CheckBoxAS.Checked Then
			' Check Auto subs
			autosub(Main_Form.TableFormationTmp1_2013, Index, IndexTeam)
		Else
			' Remove player
			Main_Form.TableFormationTmp1_2013.Rows(Index)("Nom") = ""
			' An empty slot is marked by ID 0, Index 0 and number 255, the same ID test the bulk
			' actions use to skip slots.
			Main_Form.TableFormationTmp1_2013.Rows(Index)("IDJoueur") = 0
			Main_Form.TableFormationTmp1_2013.Rows(Index)("Index") = 0
			Main_Form.TableFormationTmp1_2013.Rows(Index)("N°") = 255
		End If

		' Writes the edited formation table back to the team before the list is redrawn from it.
		SaveTeamdansTableFormationTMP1(IndexTeam)

		AfficherListTeam1()
		AfficherNbJoueurListTeam1()

		' Refreshes team and club links after the membership change.
		Call Players_2013_Form.FindPlayerInTeamAndClub()
	End Sub

	''' <summary>
	''' Remove this player from this team list2
	''' </summary>
	Private Sub RemovePlayerFromThisTeamToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemovePlayerFromThisTeamToolStripMenuItem1.Click
		' Mirrors the list 1 removal, using TableFormationTmp2_2013 and Index_Team2_Transfer_Tab
		' in place of the list 1 table and team.
		If ListView2.SelectedIndices.Count = 0 Then
			MsgBox("Select a player before !")
			Exit Sub
		End If

		Dim Index As Integer = ListView2.SelectedIndices(0)
		Dim IndexJoueur As Integer = Main_Form.TableFormationTmp2_2013.Rows(Index)("Index")
		Dim vue As DataView

		Dim Position_Joueur As String = Main_Form.Table_Players_2013.Rows(IndexJoueur)("PositionEnregistree")

		' As in list 1, no player field is cleared unless the team lookup yields a non-empty
		' result.
		If ModuleBase.Find_Index_IDTeam2(Main_Form.Table_Rosters_2013.Rows(Index_Team2_Transfer_Tab)("ID")) <> "" Then

			Dim IndexTeam_Team1 As Integer = ModuleBase.Find_Index_IDTeam2(Main_Form.Table_Rosters_2013.Rows(Index_Team2_Transfer_Tab)("ID"))

			Select Case IndexTeam_Team1
				Case 0 To Last_National_Team_2013
					Main_Form.Table_Players_2013.Rows(IndexJoueur)("SelNat") = -1
					Main_Form.Table_Players_2013.Rows(IndexJoueur)("NumeroSelNat") = " "

				Case First_Classic_2013 To Last_Classic_2013
					Main_Form.Table_Players_2013.Rows(IndexJoueur)("Classic") = -1
					Main_Form.Table_Players_2013.Rows(IndexJoueur)("NumeroClassic") = " "

				Case First_Club_2013 To Last_Club_2013
					Main_Form.Table_Players_2013.Rows(IndexJoueur)("Team") = -1
					Main_Form.Table_Players_2013.Rows(IndexJoueur)("NumeroClub") = " "

				Case First_Extra_Club_2013 To Last_Extra_Club_2013
					Main_Form.Table_Players_2013.Rows(IndexJoueur)("Team") = -1
					Main_Form.Table_Players_2013.Rows(IndexJoueur)("NumeroClub") = " "


				Case Else
					Main_Form.Table_Players_2013.Rows(IndexJoueur)("Other") = -1
					Main_Form.Table_Players_2013.Rows(IndexJoueur)("Numero_Other") = " "

			End Select
		End If

		vue = Nothing

		'Save the team in tableformationtmp2
		If CheckBoxAS.Checked Then
			' Check Auto subs
			autosub(Main_Form.TableFormationTmp2_2013, Index, Index_Team2_Transfer_Tab)
		Else
			' Remove player
			Main_Form.TableFormationTmp2_2013.Rows(Index)("Nom") = ""
			Main_Form.TableFormationTmp2_2013.Rows(Index)("IDJoueur") = 0
			Main_Form.TableFormationTmp2_2013.Rows(Index)("Index") = 0
			Main_Form.TableFormationTmp2_2013.Rows(Index)("N°") = 255
		End If

		' Saves list 2's formation back to its team before list 2 and its player count are
		' redrawn.
		SaveTeamdansTableFormationTMP2(Index_Team2_Transfer_Tab)

		AfficherListTeam2_2013_OF1(Index_Team2_Transfer_Tab)
		AfficherNbJoueurListTeam2()

		Call Players_2013_Form.FindPlayerInTeamAndClub()
	End Sub

End Class

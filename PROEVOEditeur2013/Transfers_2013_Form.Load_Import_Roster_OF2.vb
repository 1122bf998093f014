' Loads one team from the second option-file data into the 32-row temporary formation table used
' for import. The team's row in Table_Teams_2013_OF2 gives an ID, which is looked up among the
' loaded rosters. The matching roster and shirt-number records are then copied slot by slot into
' the table. Each copied player ID is finally searched in Table_Players_2013_OF2 to add that
' player's index and name. Nothing is written when the ID has no roster entry, and the formation
' table must already hold at least 32 rows.
Imports ComponentFactory.Krypton.Toolkit
Imports XPExplorerBar
Imports Be.Windows.Forms
Imports StickyWindow.StickyWindow
Imports Un4seen.Bass
Imports ListViewEx
Partial Public Class Transfers_2013_Form
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' SI4 is a row position in Table_Teams_2013_OF2, not a team ID. The team ID is read from that
	''' row's "ID" column, so a position outside the table throws before anything else runs.
	''' </summary>
	Private Sub ChargerTeamdansTableFormationTMPImport_OF2_2013(ByVal SI4 As Integer)
		Dim j As Integer
		Dim ID_Equipe As Integer
		Dim dvIDJ As System.Data.DataView
		ID_Equipe = CInt(Main_Form.Table_Teams_2013_OF2.Rows(SI4)("ID"))
		' On cherche les données de la Team
		' Si la team existe
		If PES2013_OF2.Find_Index_Rosters_OF2_2013(ID_Equipe) <> "" Then
			' The lookup returns a string, and an empty string means the team has no roster.
			' Otherwise the string is the roster position, converted here to an integer; the
			' lookup is run a second time to get it.
			j = CInt(PES2013_OF2.Find_Index_Rosters_OF2_2013(ID_Equipe))
			' The same position j is used for both rosters_OF2_2013 and numbers_OF2_2013, so the
			' two arrays must be ordered alike. The shared rost13 and numb13 objects are loaded
			' with raw data and then read field by field below.
			rost13.RosterData = rosters_OF2_2013(j)
			numb13.NumberData = numbers_OF2_2013(j)
			' Row k receives slot k+1 of the numbers record. For example, row 0 takes NPl1 and row
			' 31 takes NPl32, so the table needs rows 0 to 31.
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(0)("N°") = numb13.NPl1
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(1)("N°") = numb13.NPl2
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(2)("N°") = numb13.NPl3
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(3)("N°") = numb13.NPl4
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(4)("N°") = numb13.NPl5
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(5)("N°") = numb13.NPl6
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(6)("N°") = numb13.NPl7
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(7)("N°") = numb13.NPl8
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(8)("N°") = numb13.NPl9
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(9)("N°") = numb13.NPl10
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(10)("N°") = numb13.NPl11
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(11)("N°") = numb13.NPl12
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(12)("N°") = numb13.NPl13
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(13)("N°") = numb13.NPl14
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(14)("N°") = numb13.NPl15
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(15)("N°") = numb13.NPl16
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(16)("N°") = numb13.NPl17
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(17)("N°") = numb13.NPl18
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(18)("N°") = numb13.NPl19
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(19)("N°") = numb13.NPl20
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(20)("N°") = numb13.NPl21
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(21)("N°") = numb13.NPl22
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(22)("N°") = numb13.NPl23
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(23)("N°") = numb13.NPl24
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(24)("N°") = numb13.NPl25
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(25)("N°") = numb13.NPl26
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(26)("N°") = numb13.NPl27
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(27)("N°") = numb13.NPl28
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(28)("N°") = numb13.NPl29
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(29)("N°") = numb13.NPl30
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(30)("N°") = numb13.NPl31
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(31)("N°") = numb13.NPl32
			' Player IDs follow the same slot order as the shirt numbers. Row k therefore pairs
			' the number and the player ID of the same roster slot.
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(0)("IDJoueur") = rost13.Pl1
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(1)("IDJoueur") = rost13.Pl2
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(2)("IDJoueur") = rost13.Pl3
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(3)("IDJoueur") = rost13.Pl4
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(4)("IDJoueur") = rost13.Pl5
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(5)("IDJoueur") = rost13.Pl6
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(6)("IDJoueur") = rost13.Pl7
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(7)("IDJoueur") = rost13.Pl8
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(8)("IDJoueur") = rost13.Pl9
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(9)("IDJoueur") = rost13.Pl10
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(10)("IDJoueur") = rost13.Pl11
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(11)("IDJoueur") = rost13.Pl12
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(12)("IDJoueur") = rost13.Pl13
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(13)("IDJoueur") = rost13.Pl14
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(14)("IDJoueur") = rost13.Pl15
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(15)("IDJoueur") = rost13.Pl16
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(16)("IDJoueur") = rost13.Pl17
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(17)("IDJoueur") = rost13.Pl18
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(18)("IDJoueur") = rost13.Pl19
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(19)("IDJoueur") = rost13.Pl20
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(20)("IDJoueur") = rost13.Pl21
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(21)("IDJoueur") = rost13.Pl22
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(22)("IDJoueur") = rost13.Pl23
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(23)("IDJoueur") = rost13.Pl24
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(24)("IDJoueur") = rost13.Pl25
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(25)("IDJoueur") = rost13.Pl26
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(26)("IDJoueur") = rost13.Pl27
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(27)("IDJoueur") = rost13.Pl28
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(28)("IDJoueur") = rost13.Pl29
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(29)("IDJoueur") = rost13.Pl30
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(30)("IDJoueur") = rost13.Pl31
			Main_Form.TableFormationTMPImport_OF2_2013.Rows(31)("IDJoueur") = rost13.Pl32
			' On met les index et les noms sur le stade
			dvIDJ = New System.Data.DataView()
			' The view over the players table is used only to look up players by ID.
			dvIDJ.Table = Main_Form.Table_Players_2013_OF2
			Dim I As Integer
			Dim idx_J As Integer
			Dim Index_Joueur As String
			Dim Nom_Joueur As String
			For I = 0 To 31
				' DataView.Find searches the column named in Sort, so the view must be sorted on
				' "PlayerID" before Find is called.
				dvIDJ.Sort = "PlayerID"
				' Find returns the row's position within the sorted view, or -1 when no player has
				' that ID.
				idx_J = dvIDJ.Find(Main_Form.TableFormationTMPImport_OF2_2013.Rows(I)("IDJoueur"))
				' When a player ID is not found, that row's Index and Nom columns are left as they
				' were, including any values from an earlier team load.
				If idx_J >= 0 Then
					' Both values are converted to strings before being stored in the formation
					' table.
					Index_Joueur = dvIDJ(idx_J)("Index").ToString()
					Nom_Joueur = dvIDJ(idx_J)("Nom").ToString()
					Main_Form.TableFormationTMPImport_OF2_2013.Rows(I)("Index") = Index_Joueur
					Main_Form.TableFormationTMPImport_OF2_2013.Rows(I)("Nom") = Nom_Joueur
				End If
			Next I
		End If
	End Sub
End Class

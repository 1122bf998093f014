' Copies one team's data from the second set of 2013 tables (the _OF2 tables on Main_Form) onto a
' team of the main 2013 tables, with each category gated by its own checkbox on this form. Both
' teams are addressed by row position, Index_TeamOF1 in Table_Teams_2013 and Index_TeamOF2 in
' Table_Teams_2013_OF2, and target columns are overwritten in place with the source values.
' Categories run in a fixed order: IDs, roster, shirt numbers, formation and tactics, names, short
' name, stadium, chants, fan colours, then kits. The roster step pairs slot k of the two 32-row
' temporary formation tables and relies on helper routines of this class to look up, copy, adjust
' and save players. Because the shirt-number step reads the target team's "ID" column, turning on
' the ID import changes which roster that step looks up.
Imports System.Data.OleDb
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Index_TeamOF1 and Index_TeamOF2 are row positions, not team IDs: every Rows(...) access
    ''' below uses them directly, so each must be a valid position in its table or the first access
    ''' throws. Nothing is returned; the effect is the in-place edits to the Main_Form tables, the
    ''' numbers_OF2013 array and the roster grid on this form.
    ''' </summary>
    Private Sub Import_datas_teams_OF2_2013(ByVal Index_TeamOF1 As Integer, ByVal Index_TeamOF2 As Integer)
        Dim Index_player_freekick_Number_OF1, Index_Kits_OF1, Index_Rosters_OF1, Index_Formation_OF1 As Integer
        Dim Index_player_freekick_Number_OF2, Index_Kits_OF2, Index_Rosters_OF2, Index_Formation_OF2 As Integer
        Dim IDPlayer_InTeamOF1, IDPlayer_InTeamOF2 As Integer
        Dim Index_PlayerOF1, Index_PlayerOF2 As Integer
        Dim player, Ligne, counter, j, number As Integer
        Dim namef As String = "", Statut1 As Integer = 0
        Dim dataview_tableplayer_index As New DataView
        dataview_tableplayer_index.Table = Main_Form.Table_Players_2013
        Dim ViewTeamOF2 As DataView
        Dim Count_Players_TeamOF1 As Integer


        ' The progress bar is reset before any work; its Maximum is set to 32 inside the roster
        ' loops, one step per player slot.
        Main_Form.ToolStripProgressBar1.Minimum = 0

        ' Barre de progression
        Main_Form.ToolStripProgressBar1.Value = 0

        ' Despite the variable name, this view sits over the target side's temporary formation
        ' table; the filter leaves out slots whose IDJoueur is 0 or below, so only occupied slots
        ' are counted.
        ViewTeamOF2 = New DataView(Main_Form.TableFormationTmpOF1_2013)
        ViewTeamOF2.RowFilter = "IDJoueur > 0"

        ' Counted once, before any roster edit, so the mode branches see the target team as it was
        ' on entry. Example: if 25 of the 32 rows have IDJoueur above 0 the count is 25; a count
        ' of 0 sends Replace and Update modes to build new players instead of adjusting the
        ' existing ones.
        Count_Players_TeamOF1 = ViewTeamOF2.Count


        ' ID import: the target team takes the source team's ID, ID3 and its three link IDs, and
        ' then one row in each of Table_Kits_2013_OF2, Table_Rosters_2013_OF2 and
        ' Table_Formations_2013_OF2 is given the new link ID.
        If CheckBox_Import_ID_Team_OF2013.Checked = True Then

            ' The old link IDs are read before the copies below overwrite them, because the three
            ' lookups further down search by these old values.
            Index_Kits_OF1 = Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("ID_Kits")
            Index_Rosters_OF1 = Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("ID_Rosters")
            Index_Formation_OF1 = Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("ID_Formation")

            ' From here the target team row carries the source team's IDs; the kit, roster and
            ' formation steps below read ID_Kits, ID_Rosters and ID_Formation back from this row,
            ' so they write the new values.
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("ID") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("ID")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("ID3") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("ID3")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("ID_Kits") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("ID_Kits")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("ID_Formation") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("ID_Formation")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("ID_Rosters") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("ID_Rosters")


            ' Récupérer les index dans les autres tables 
            If Find_Index_Kits(Index_Kits_OF1) = "" Then
                'Récupére un nouveau index
                Dim dataview_tablekits_index As New DataView
                ' The lookup answered with an empty string, meaning no row matched the old kit ID,
                ' so a fresh slot in Table_Kits_2013_OF2 is picked instead.
                dataview_tablekits_index.Table = Main_Form.Table_Kits_2013_OF2
                ' Rows whose ID is 65535 or above are treated as free; the view counts only the
                ' rows below that bound.
                dataview_tablekits_index.RowFilter = "ID < 65535"
                Dim Nindex_tablekits As Integer = dataview_tablekits_index.Count
                ' The count is used as a row position: with 40 rows below 65535, row 40, the
                ' forty-first, receives the new kit ID. This reaches a free row only when every
                ' used row comes before the free ones in the table's row order.
                Main_Form.Table_Kits_2013_OF2.Rows(Nindex_tablekits).Item("ID") = Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("ID_Kits")
            Else
                ' The lookup runs again here instead of reusing the first answer; its string
                ' result is converted implicitly to Integer, so it must hold a number.
                Dim Index_tablekits As Integer = Find_Index_Kits(Index_Kits_OF1)
                ' The row found for the old kit ID is relabelled with the team's new ID_Kits, so
                ' the team's link still resolves.
                Main_Form.Table_Kits_2013_OF2.Rows(Index_tablekits).Item("ID") = Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("ID_Kits")
            End If


            If Find_Index_Rosters(Index_Rosters_OF1) = "" Then
                'Récupére un nouveau index
                Dim dataview_tableRosters_index As New DataView
                ' Same free-slot rule as for kits: rows with ID 65535 or above count as free, and
                ' the number of rows below that bound becomes the row position written.
                dataview_tableRosters_index.Table = Main_Form.Table_Rosters_2013_OF2
                dataview_tableRosters_index.RowFilter = "ID < 65535"
                Dim Nindex_tableRosters As Integer = dataview_tableRosters_index.Count
                ' Example: with 12 roster rows below 65535, row 12 receives the team's new
                ' ID_Rosters.
                Main_Form.Table_Rosters_2013_OF2.Rows(Nindex_tableRosters).Item("ID") = Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("ID_Rosters")
            Else
                ' Second call of the same lookup, converted implicitly from its string answer to a
                ' row position.
                Dim Index_tableRosters As Integer = Find_Index_Rosters(Index_Rosters_OF1)
                ' The roster row that carried the old ID now carries the new ID_Rosters.
                Main_Form.Table_Rosters_2013_OF2.Rows(Index_tableRosters).Item("ID") = Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("ID_Rosters")
            End If

            If Find_Index_Formation(Index_Formation_OF1) = "" Then
                'Récupére un nouveau index
                Dim dataview_tableformation_index As New DataView
                ' Same free-slot rule again, applied to the formation table of the _OF2 set.
                dataview_tableformation_index.Table = Main_Form.Table_Formations_2013_OF2
                dataview_tableformation_index.RowFilter = "ID < 65535"
                Dim Nindex_tableformation As Integer = dataview_tableformation_index.Count
                ' The count of rows below 65535 is the row written, so used rows must come first
                ' for this to land on a free row.
                Main_Form.Table_Formations_2013_OF2.Rows(Nindex_tableformation).Item("ID") = Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("ID_Formation")
            Else
                ' Second call of the formation lookup; its string answer is converted implicitly
                ' to a row position.
                Dim Index_tableformation As Integer = Find_Index_Formation(Index_Formation_OF1)
                ' The formation row found for the old ID takes the team's new ID_Formation.
                Main_Form.Table_Formations_2013_OF2.Rows(Index_tableformation).Item("ID") = Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("ID_Formation")
            End If


        End If

        ' Roster import: slot k of TableFormationTmp_OF2_2013 is paired with slot k of
        ' TableFormationTmpOF1_2013 for k = 0 to 31. Each of the three modes is tested by its own
        ' If, and the result is saved and shown once after them.
        If CheckBox_Import_Rosters_OF2013.Checked = True Then

            ' Import mode always starts by building new players for the target side, whatever its
            ' current count, then copies or relinks each of the 32 slots.
            If RadioButton_Import_Mode_OF2013.Checked = True Then

                ' Runs before the loop, which then reads IDJoueur and Index from the target table,
                ' so whatever this call writes there is what the loop works on.
                Remplir_Nouveaux_Joueurs_2013_Team_OF1()

                ' Fixed 32 slots: both temporary formation tables need at least 32 rows, or
                ' Rows(counter) throws.
                For counter = 0 To 31

                    ' Set on every pass to the same value; the body ends with one PerformStep per
                    ' slot.
                    Main_Form.ToolStripProgressBar1.Maximum = 32

                    IDPlayer_InTeamOF1 = Main_Form.TableFormationTmpOF1_2013.Rows(counter).Item("IDJoueur")

                    ' Index is the value passed to Import_Datas_Players_OF2013 as the target
                    ' player, while IDJoueur is the key used for matching.
                    Index_PlayerOF1 = Main_Form.TableFormationTmpOF1_2013.Rows(counter).Item("Index")

                    IDPlayer_InTeamOF2 = Main_Form.TableFormationTmp_OF2_2013.Rows(counter).Item("IDJoueur")

                    Index_PlayerOF2 = Main_Form.TableFormationTmp_OF2_2013.Rows(counter).Item("Index")

                    ' An answer of 0 means the source player has no counterpart already in the
                    ' main tables, so its data are copied onto the target slot's player; any other
                    ' answer is taken as the ID of that counterpart.
                    If Find_Player_Existe_Deja_2013(IDPlayer_InTeamOF2) = 0 Then

                        ' Copies the source player's data onto the target player named by the two
                        ' Index values of slot counter.
                        Import_Datas_Players_OF2013(Index_PlayerOF1, Index_PlayerOF2)

                    Else

                        ' Instead of copying, the slot is pointed at the player that already
                        ' exists, so the same player is not created twice. Example: if the lookup
                        ' returns 1234 for source slot 5, target slot 5 gets IDJoueur 1234 and
                        ' keeps its Index.
                        IDPlayer_InTeamOF1 = Find_Player_Existe_Deja_2013(IDPlayer_InTeamOF2)
                        Main_Form.TableFormationTmpOF1_2013.Rows(counter).Item("IDJoueur") = IDPlayer_InTeamOF1

                    End If

                    ' Advances the bar once per slot whichever branch ran.
                    Main_Form.ToolStripProgressBar1.PerformStep()
                Next
            End If

            ' Replace mode reuses the target's existing players when there are any, reshaping the
            ' roster first, then fills the 32 slots with the same copy-or-relink rule as Import
            ' mode.
            If RadioButton_Replace_Mode_OF2013.Checked = True Then

                ' The target team was empty on entry, so new players are built as in Import mode.
                If Count_Players_TeamOF1 = 0 Then
                    Remplir_Nouveaux_Joueurs_2013_Team_OF1()
                Else

                    ' With the national check on, Conserver_Joueurs_OF1_2013 decides whether
                    ' target players are kept; when it answers True the kept players are handed to
                    ' AfficherJoueurConserverImportTeam_OF2_2013, source team index first.
                    If CheckBox_Check_National_OF2013.Checked = True Then
                        If Conserver_Joueurs_OF1_2013(Index_TeamOF1) = True Then
                            AfficherJoueurConserverImportTeam_OF2_2013(Index_TeamOF2, Index_TeamOF1)
                        End If
                    Else
                        ' Without the national check the player count is adjusted here, and again
                        ' right after this If.
                        Ajuster_Nb_players_2013_Team_OF1()
                    End If

                    ' Runs in both branches, after the national-check step, so the count
                    ' adjustment follows any players kept there.
                    Ajuster_Nb_players_2013_Team_OF1()

                End If

                ' Same per-slot loop as Import mode: 32 slots, both tables read at the same
                ' position.
                For counter = 0 To 31

                    Main_Form.ToolStripProgressBar1.Maximum = 32

                    IDPlayer_InTeamOF1 = Main_Form.TableFormationTmpOF1_2013.Rows(counter).Item("IDJoueur")

                    Index_PlayerOF1 = Main_Form.TableFormationTmpOF1_2013.Rows(counter).Item("Index")

                    IDPlayer_InTeamOF2 = Main_Form.TableFormationTmp_OF2_2013.Rows(counter).Item("IDJoueur")

                    Index_PlayerOF2 = Main_Form.TableFormationTmp_OF2_2013.Rows(counter).Item("Index")

                    ' 0 means the source player is new to the main tables, so its data go onto the
                    ' target slot's player.
                    If Find_Player_Existe_Deja_2013(IDPlayer_InTeamOF2) = 0 Then

                        ' The target player at this slot is overwritten with the source player's
                        ' data.
                        Import_Datas_Players_OF2013(Index_PlayerOF1, Index_PlayerOF2)
                    Else

                        ' Existing counterpart: the slot is relinked to it instead of receiving a
                        ' copy.
                        IDPlayer_InTeamOF1 = Find_Player_Existe_Deja_2013(IDPlayer_InTeamOF2)
                        Main_Form.TableFormationTmpOF1_2013.Rows(counter).Item("IDJoueur") = IDPlayer_InTeamOF1

                    End If

                    ' One progress step per slot.
                    Main_Form.ToolStripProgressBar1.PerformStep()

                Next

            End If

            ' Update mode copies a source player only onto a new target player made for that slot,
            ' and relinks slots whose source player already exists, so the player the slot held
            ' before is not written over.
            If RadioButton_Update_Mode_OF2013.Checked = True Then

                ' Empty target on entry: build new players; otherwise the count is adjusted once
                ' before the loop.
                If Count_Players_TeamOF1 = 0 Then
                    Remplir_Nouveaux_Joueurs_2013_Team_OF1()
                Else
                    Ajuster_Nb_players_2013_Team_OF1()
                End If

                For counter = 0 To 31

                    Main_Form.ToolStripProgressBar1.Maximum = 32

                    IDPlayer_InTeamOF1 = Main_Form.TableFormationTmpOF1_2013.Rows(counter).Item("IDJoueur")

                    Index_PlayerOF1 = Main_Form.TableFormationTmpOF1_2013.Rows(counter).Item("Index")

                    ' Source slot values at the same position as the target slot.
                    IDPlayer_InTeamOF2 = Main_Form.TableFormationTmp_OF2_2013.Rows(counter).Item("IDJoueur")

                    Index_PlayerOF2 = Main_Form.TableFormationTmp_OF2_2013.Rows(counter).Item("Index")

                    ' 0 means no counterpart exists yet, so a new target player is made for this
                    ' slot.
                    If Find_Player_Existe_Deja_2013(IDPlayer_InTeamOF2) = 0 Then

                        ' prendre le petit nouveau avec la valeur du nouveau joueurs
                        Index_PlayerOF1 = Nouveau_Joueur_In_TableFormationTmpOF1_2013(counter)
                        ' Index_PlayerOF1 was just replaced by what
                        ' Nouveau_Joueur_In_TableFormationTmpOF1_2013 reports for this slot, so
                        ' the copy goes to that player and not to the one read from the table
                        ' above.
                        Import_Datas_Players_OF2013(Index_PlayerOF1, Index_PlayerOF2)
                        ' The count is adjusted after each new player, so it may run up to 32
                        ' times in this loop.
                        Ajuster_Nb_players_2013_Team_OF1()

                    Else

                        ' Existing counterpart: relink the slot by ID only, leaving the player
                        ' data untouched.
                        IDPlayer_InTeamOF1 = Find_Player_Existe_Deja_2013(IDPlayer_InTeamOF2)
                        Main_Form.TableFormationTmpOF1_2013.Rows(counter).Item("IDJoueur") = IDPlayer_InTeamOF1

                    End If

                    ' One progress step per slot.
                    Main_Form.ToolStripProgressBar1.PerformStep()

                Next
            End If


            ' Runs after whichever mode ran, handing the edited target temporary table, with its
            ' relinked IDs and new players, to SaveTeamdansTableFormationTmpOF1_2013 for this
            ' team.
            SaveTeamdansTableFormationTmpOF1_2013(Index_TeamOF1)

            ' Rebinding shows the edited target slots in the roster grid.
            DataGridView_Table_Players_OF2013.DataSource = Main_Form.TableFormationTmpOF1_2013

        End If


        If CheckBox_Import_Players_Numbers_OF2013.Checked = True Then
            ' Import des numeros
            Dim Index_Rosters As Integer
            ' Reads the target team's "ID", not its ID_Rosters, as the roster key; if the ID
            ' import ran above, this is already the source team's ID.
            Index_Rosters_OF1 = Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("ID")

            ' An empty answer means no roster matched, and the shirt numbers are left as they
            ' were.
            If Find_Index_Rosters(Index_Rosters_OF1) <> "" Then

                ' Second call of the same lookup, converted implicitly from its string answer to
                ' Integer.
                Index_Rosters = Find_Index_Rosters(Index_Rosters_OF1)

                ' All 32 source slots are copied by position, slot k's "N°" into entry k of that
                ' roster's number list, whether or not the roster import ran.
                For player = 0 To 31
                    ' numbers_OF2013(Index_Rosters) must hold at least 32 entries for this to
                    ' succeed.
                    numbers_OF2013(Index_Rosters)(player) = Main_Form.TableFormationTmp_OF2_2013.Rows(player).Item("N°")
                Next

            End If

        End If

        If CheckBox_Import_Formation_OF2013.Checked = True Then

            ' The lookup key is the source team's own ID, which the ID import leaves unchanged.
            Index_Formation_OF2 = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("ID")
            ' Columns are copied only when a formation is found for that ID; the save call below
            ' runs either way.
            If Find_Index_Formation_OF2_2013(Index_Formation_OF2) <> "" Then

                ' The found position is stored, but the copies below address both formation tables
                ' by the team row positions, so each formation table is expected to line up row
                ' for row with its team table.
                Dim Index_Formation As Integer = Find_Index_Formation_OF2_2013(Index_Formation_OF2)

                ' First group: the columns Cap, FKL, FKS, FK2, CKL, CKR and Pen, copied as they
                ' are.
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Cap") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Cap")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("FKL") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("FKL")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("FKS") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("FKS")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("FK2") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("FK2")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("CKL") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("CKL")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("CKR") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("CKR")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Pen") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Pen")


                ' Attack-joining players, tactical assistance in three directions and CB_Overlap.
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Player_Join_Attack_1") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Player_Join_Attack_1")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Player_Join_Attack_2") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Player_Join_Attack_2")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Player_Join_Attack_3") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Player_Join_Attack_3")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Tactical_Assistance_Down") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Tactical_Assistance_Down")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Tactical_Assistance_Left") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Tactical_Assistance_Left")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Tactical_Assistance_Up") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Tactical_Assistance_Up")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("CB_Overlap") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("CB_Overlap")

                ' Four preset tactic blocks follow, each with the same eight columns suffixed PT1
                ' to PT4; a new tactic column must be added to all four blocks.
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Preset_Tactics_1") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Preset_Tactics_1")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Player_Support_PT1") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Player_Support_PT1")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Support_Range_PT1") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Support_Range_PT1")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Position_Switch_PT1") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Position_Switch_PT1")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Attacking_Style_PT1") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Attacking_Style_PT1")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Pressing_PT1") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Pressing_PT1")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Defensive_Line_PT1") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Defensive_Line_PT1")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Compactness_PT1") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Compactness_PT1")

                ' Second preset block, same eight columns with the PT2 suffix.
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Preset_Tactics_2") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Preset_Tactics_2")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Player_Support_PT2") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Player_Support_PT2")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Support_Range_PT2") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Support_Range_PT2")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Position_Switch_PT2") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Position_Switch_PT2")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Attacking_Style_PT2") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Attacking_Style_PT2")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Pressing_PT2") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Pressing_PT2")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Defensive_Line_PT2") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Defensive_Line_PT2")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Compactness_PT2") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Compactness_PT2")

                ' Third preset block, PT3 suffix.
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Preset_Tactics_3") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Preset_Tactics_3")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Player_Support_PT3") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Player_Support_PT3")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Support_Range_PT3") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Support_Range_PT3")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Position_Switch_PT3") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Position_Switch_PT3")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Attacking_Style_PT3") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Attacking_Style_PT3")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Pressing_PT3") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Pressing_PT3")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Defensive_Line_PT3") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Defensive_Line_PT3")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Compactness_PT3") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Compactness_PT3")

                ' Fourth preset block, PT4 suffix.
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Preset_Tactics_4") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Preset_Tactics_4")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Player_Support_PT4") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Player_Support_PT4")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Support_Range_PT4") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Support_Range_PT4")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Position_Switch_PT4") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Position_Switch_PT4")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Attacking_Style_PT4") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Attacking_Style_PT4")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Pressing_PT4") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Pressing_PT4")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Defensive_Line_PT4") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Defensive_Line_PT4")
                Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("Compactness_PT4") = Main_Form.Table_Formations_2013_OF2.Rows(Index_TeamOF2).Item("Compactness_PT4")
            End If


            ' Saves the formation data for the target team; it is reached whether or not a
            ' formation was found above.
            Save_FormationTmp_Data_OF2_2013(Index_TeamOF1)

        End If

        ' Every language name column is written to both Table_Teams_2013 and Table_Formations_2013
        ' at the same row position, so the two tables' name columns stay equal; a new language
        ' column has to be added to both lists.
        If CheckBox_Import_Team_Name_OF2013.Checked = True Then

            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("TeamName1") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName1")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("TeamName_French") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_French")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("TeamName_German") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_German")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("TeamName_Italian") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Italian")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("TeamName_Spanish") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Spanish")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("TeamName_Japanese") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Japanese")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("TeamName_Korean") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Korean")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("TeamName_Chinese") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Chinese")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("TeamName_USA") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_USA")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("TeamName_Polish") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Polish")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("TeamName_Portugues") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Portugues")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("TeamName_Mexican") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Mexican")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("TeamName_Russian") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Russian")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("TeamName_Greek") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Greek")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("TeamName_Swedish") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Swedish")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("TeamName_Dutch") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Dutch")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("TeamName_Brasilian") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Brasilian")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("TeamName_Turkish") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Turkish")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("TeamName_Unk") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Unk")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("TeamName_Arabic") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Arabic")

            ' The second copy still reads from the source team row, not from the _OF2 formation
            ' table.
            Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("TeamName1") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName1")
            Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("TeamName_French") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_French")
            Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("TeamName_German") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_German")
            Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("TeamName_Italian") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Italian")
            Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("TeamName_Spanish") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Spanish")
            Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("TeamName_Japanese") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Japanese")
            Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("TeamName_Korean") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Korean")
            Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("TeamName_Chinese") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Chinese")
            Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("TeamName_USA") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_USA")
            Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("TeamName_Polish") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Polish")
            Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("TeamName_Portugues") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Portugues")
            Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("TeamName_Mexican") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Mexican")
            Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("TeamName_Russian") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Russian")
            Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("TeamName_Greek") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Greek")
            Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("TeamName_Swedish") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Swedish")
            Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("TeamName_Dutch") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Dutch")
            Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("TeamName_Brasilian") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Brasilian")
            Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("TeamName_Turkish") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Turkish")
            Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("TeamName_Unk") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Unk")
            Main_Form.Table_Formations_2013.Rows(Index_TeamOF1).Item("TeamName_Arabic") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamName_Arabic")

        End If

        If CheckBox_Import_Short_Team_Name_OF2013.Checked = True Then

            ' Short team name only; the full names are handled by their own checkbox.
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("TeamAbrev") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("TeamAbrev")

        End If

        If CheckBox_Import_Stadium_OF2013.Checked = True Then

            ' Stadium value and stadium name are copied together so they stay matched.
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("Stadium") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("Stadium")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("Team_Stadium_Name") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("Team_Stadium_Name")

        End If

        If CheckBox_Import_Chants_OF2013.Checked = True Then

            ' The chant switch and the chant data are copied together.
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("ActivChant") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("ActivChant")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("Chants") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("Chants")

        End If

        If CheckBox_Import_Fans_Colors_OF2013.Checked = True Then

            ' All three fan colour columns are copied as a set.
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("Color1") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("Color1")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("Color2") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("Color2")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("Color3") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("Color3")

        End If


        ' Kits: three blocks of columns, goalkeeper home, player home and player away, each
        ' copying the same fields under its own prefix; a new kit field must be added to each
        ' block.
        If CheckBox_Import_Kits_OF2013.Checked = True Then

            'Copie des Données GK_PL_HOME_KIT_DATA_2013_OF2
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHomeLoc") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHomeLoc")
            ' ActivPlHome, like PlHomeLoc before it, is copied within the goalkeeper block even
            ' though it carries the player-home prefix.
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("ActivPlHome") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("ActivPlHome")
            ' Goalkeeper home fields from here on: model, collar, flag, name and number layout,
            ' colours, sleeves, fonts and badge positions.
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHome3DModel") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHome3DModel")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHomeCollar") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHomeCollar")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHomeFlag") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHomeFlag")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHomeBackNameLoc") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHomeBackNameLoc")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHomeNameShape") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHomeNameShape")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHomeShortNumPos") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHomeShortNumPos")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHomeFrontNumPos") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHomeFrontNumPos")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHomeShirtColor") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHomeShirtColor")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHomeShortColor") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHomeShortColor")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHomeSocksColor") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHomeSocksColor")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHomeSecondShirtColor") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHomeSecondShirtColor")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHomeSleeve") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHomeSleeve")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHomeBack_Num_Pos_LR") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHomeBack_Num_Pos_LR")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHomeBack_Num_Size") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHomeBack_Num_Size")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHomeFront_Num_Size") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHomeFront_Num_Size")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHomeFront_Num_Pos_UD") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHomeFront_Num_Pos_UD")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHomeFront_Num_Pos_LR") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHomeFront_Num_Pos_LR")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHomeShort_Num_Size") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHomeShort_Num_Size")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHomeShort_Num_Pos_LR") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHomeShort_Num_Pos_LR")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHomeShort_Num_Pos_UD") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHomeShort_Num_Pos_UD")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHome_Font_Pos") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHome_Font_Pos")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHome_Font_Size") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHome_Font_Size")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHome_Tecfit") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHome_Tecfit")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHome_Icon_Form") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHome_Icon_Form")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHome_Long_Sleeve_Badge_Left_Pos") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHome_Long_Sleeve_Badge_Left_Pos")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHome_Short_Sleeve_Badge_Left_Pos") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHome_Short_Sleeve_Badge_Left_Pos")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHome_Long_Sleeve_Badge_Right_Pos") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHome_Long_Sleeve_Badge_Right_Pos")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("GKHome_Short_Sleeve_Badge_Right_Pos") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("GKHome_Short_Sleeve_Badge_Right_Pos")

            'Copie des Données Pl_HOME_KIT_DATA_2013_OF2
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHome3DModel") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHome3DModel")
            ' Player home block: the same field list as the goalkeeper block, with the PlHome
            ' prefix.
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHomeCollar") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHomeCollar")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHomeFlag") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHomeFlag")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHomeBackNameLoc") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHomeBackNameLoc")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHomeNameShape") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHomeNameShape")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHomeShortNumPos") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHomeShortNumPos")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHomeFrontNumPos") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHomeFrontNumPos")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHomeShirtColor") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHomeShirtColor")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHomeShortColor") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHomeShortColor")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHomeSocksColor") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHomeSocksColor")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHomeSecondShirtColor") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHomeSecondShirtColor")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHomeSleeve") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHomeSleeve")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHomeBack_Num_Pos_LR") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHomeBack_Num_Pos_LR")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHomeBack_Num_Size") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHomeBack_Num_Size")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHomeFront_Num_Size") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHomeFront_Num_Size")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHomeFront_Num_Pos_UD") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHomeFront_Num_Pos_UD")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHomeFront_Num_Pos_LR") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHomeFront_Num_Pos_LR")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHomeShort_Num_Size") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHomeShort_Num_Size")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHomeShort_Num_Pos_LR") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHomeShort_Num_Pos_LR")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHomeShort_Num_Pos_UD") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHomeShort_Num_Pos_UD")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHome_Font_Pos") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHome_Font_Pos")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHome_Font_Size") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHome_Font_Size")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHome_Tecfit") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHome_Tecfit")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHome_Icon_Form") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHome_Icon_Form")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHome_Long_Sleeve_Badge_Left_Pos") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHome_Long_Sleeve_Badge_Left_Pos")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHome_Short_Sleeve_Badge_Left_Pos") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHome_Short_Sleeve_Badge_Left_Pos")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHome_Long_Sleeve_Badge_Right_Pos") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHome_Long_Sleeve_Badge_Right_Pos")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlHome_Short_Sleeve_Badge_Right_Pos") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlHome_Short_Sleeve_Badge_Right_Pos")


            'Copie des Données Pl_Away_KIT_DATA_2013_OF2
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAway3DModel") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAway3DModel")
            ' Player away block, same fields with the PlAway prefix; no goalkeeper away columns
            ' are copied here.
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAwayCollar") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAwayCollar")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAwayFlag") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAwayFlag")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAwayBackNameLoc") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAwayBackNameLoc")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAwayNameShape") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAwayNameShape")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAwayShortNumPos") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAwayShortNumPos")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAwayFrontNumPos") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAwayFrontNumPos")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAwayShirtColor") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAwayShirtColor")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAwayShortColor") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAwayShortColor")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAwaySocksColor") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAwaySocksColor")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAwaySecondShirtColor") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAwaySecondShirtColor")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAwaySleeve") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAwaySleeve")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAwayBack_Num_Pos_LR") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAwayBack_Num_Pos_LR")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAwayBack_Num_Size") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAwayBack_Num_Size")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAwayFront_Num_Size") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAwayFront_Num_Size")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAwayFront_Num_Pos_UD") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAwayFront_Num_Pos_UD")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAwayFront_Num_Pos_LR") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAwayFront_Num_Pos_LR")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAwayShort_Num_Size") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAwayShort_Num_Size")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAwayShort_Num_Pos_LR") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAwayShort_Num_Pos_LR")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAwayShort_Num_Pos_UD") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAwayShort_Num_Pos_UD")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAway_Font_Pos") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAway_Font_Pos")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAway_Font_Size") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAway_Font_Size")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAway_Tecfit") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAway_Tecfit")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAway_Icon_Form") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAway_Icon_Form")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAway_Long_Sleeve_Badge_Left_Pos") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAway_Long_Sleeve_Badge_Left_Pos")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAway_Short_Sleeve_Badge_Left_Pos") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAway_Short_Sleeve_Badge_Left_Pos")
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAway_Long_Sleeve_Badge_Right_Pos") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAway_Long_Sleeve_Badge_Right_Pos")
            ' Last kit column; like every other category, the kit edits change only the in-memory
            ' rows of Main_Form.Table_Teams_2013.
            Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("PlAway_Short_Sleeve_Badge_Right_Pos") = Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("PlAway_Short_Sleeve_Badge_Right_Pos")

        End If


    End Sub


End Class

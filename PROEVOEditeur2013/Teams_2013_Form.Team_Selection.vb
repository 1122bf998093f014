' Refreshes the team editor whenever a team is picked in the toolbar list. The list position is
' mapped through the sorted view vue_triee to the team's real row in Main_Form.Table_Teams_2013.
' ChargerTeamdansTableFormationTMP then rebuilds the shared Main_Form.TableFormationTmp_2013 rows
' from the per-team roster, number and formation buffers. After that, the display routines chosen
' by EDIT_MODE run in a fixed order. State is shared across calls through form fields
' (Selected_Team, Current_Team_Index, Selected_Kit) and the reusable record objects rost13, numb13
' and form13_DB, each of which is overwritten on every selection.
Partial Public Class Teams_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every selection change, including programmatic ones; when the list has no selection
    ''' the index is -1 and nothing after the guard runs, so the panels keep showing the previous
    ''' team.
    ''' </summary>
    Private Sub ToolStriplistTeam_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripListTeam.SelectedIndexChanged

        TextBoxIDTeam.ReadOnly = True
        Dim Selected_Index As Integer
        Dim Selected_League As Integer = ToolStripComboBox1.SelectedIndex

        Selected_Index = ToolStripListTeam.SelectedIndex
        ' Selected_Team keeps the position in the displayed list, while Current_Team_Index below
        ' keeps the real table row; the two differ whenever the view is sorted.
        Selected_Team = Selected_Index

        If Selected_Index >= 0 Then
            ' The list shows vue_triee's order, so its "Index" column is the way back to the
            ' underlying row; for example list position 0 may map to row 42 of Table_Teams_2013,
            ' and every call below receives 42, not 0.
            Dim RealDataIndex As Integer = vue_triee.Item(Selected_Index).Item("Index")
            Current_Team_Index = RealDataIndex

            ' EDIT_MODE is matched as an exact string; a value other than the four below runs no
            ' branch, yet the two combo resets after the Select still happen.
            Select Case EDIT_MODE
                Case "DB_MODE"
                    Dim TeamID As Integer = Main_Form.Table_Teams_2013.Rows(RealDataIndex).Item("ID")

                    ' Find_Index_CL_Kits returns a string and an empty result means the team has
                    ' no entry there; that choice decides which source fills the kit combo. The
                    ' lookup runs twice when an entry exists.
                    If Not Find_Index_CL_Kits(TeamID) = "" Then
                        Charger_ComboBox_Kits_DB()
                        Dim FormIndex As Integer = Find_Index_CL_Kits(TeamID)
                        ToolStripLabel2.Text = "Champions League Kits avalaible !"
                        ' Selected_Kit is reapplied after the combo is refilled, so it must still
                        ' be a valid position in the new item list or setting SelectedIndex
                        ' throws.
                        ToolStripComboBox_Kits.SelectedIndex = Selected_Kit
                    Else
                        Charger_ComboBox_Kits_OF()
                        ToolStripLabel2.Text = ""
                        ToolStripComboBox_Kits.SelectedIndex = Selected_Kit
                    End If

                    ' The temporary formation table is rebuilt before any display call, so each
                    ' display routine that follows runs after the roster, numbers and, in this
                    ' mode, formation values are in place.
                    ChargerTeamdansTableFormationTMP(RealDataIndex)
                    Afficher_Teams_Manager(RealDataIndex)
                    Afficher_Banner(RealDataIndex)
                    AfficherTeamInfoGene(RealDataIndex)
                    Afficher_Kits(RealDataIndex)
                    Afficher_Chants(RealDataIndex)
                    Afficher_Logos(RealDataIndex)
                    AfficherListTeamFormation(RealDataIndex)
                    ' Takes no team index, so what it shows depends on form or shared state set by
                    ' the calls before it rather than on an argument.
                    AfficherNbJoueurListTeamFormation()
                    AfficherJoueursSpeciaux(RealDataIndex)
                    Afficher_Preset_Tactics_1(RealDataIndex)

                ' Same kit check and same call sequence as DB_MODE.
                Case "KITSERVER_MODE"
                    Dim TeamID As Integer = Main_Form.Table_Teams_2013.Rows(RealDataIndex).Item("ID")

                    If Not Find_Index_CL_Kits(TeamID) = "" Then
                        Charger_ComboBox_Kits_DB()
                        Dim FormIndex As Integer = Find_Index_CL_Kits(TeamID)
                        ToolStripLabel2.Text = "Champions League Kits avalaible !"
                        ToolStripComboBox_Kits.SelectedIndex = Selected_Kit
                    Else
                        Charger_ComboBox_Kits_OF()
                        ToolStripLabel2.Text = ""
                        ToolStripComboBox_Kits.SelectedIndex = Selected_Kit
                    End If

                    ChargerTeamdansTableFormationTMP(RealDataIndex)
                    Afficher_Teams_Manager(RealDataIndex)
                    Afficher_Banner(RealDataIndex)
                    AfficherTeamInfoGene(RealDataIndex)
                    Afficher_Kits(RealDataIndex)
                    Afficher_Chants(RealDataIndex)
                    Afficher_Logos(RealDataIndex)
                    AfficherListTeamFormation(RealDataIndex)
                    AfficherNbJoueurListTeamFormation()
                    AfficherJoueursSpeciaux(RealDataIndex)
                    Afficher_Preset_Tactics_1(RealDataIndex)

                ' Differs from the two modes above by also calling
                ' ChargerTeamdansTableFormationAffichage and Afficher_Tactical_Assistance, and by
                ' showing manager and banner last instead of first.
                Case "OF_KITSERVER_MODE"
                    Dim TeamID As Integer = Main_Form.Table_Teams_2013.Rows(RealDataIndex).Item("ID")

                    If Not Find_Index_CL_Kits(TeamID) = "" Then
                        Charger_ComboBox_Kits_DB()
                        Dim FormIndex As Integer = Find_Index_CL_Kits(TeamID)
                        ToolStripLabel2.Text = "Champions League Kits avalaible !"
                        ToolStripComboBox_Kits.SelectedIndex = Selected_Kit
                    Else
                        Charger_ComboBox_Kits_OF()
                        ToolStripLabel2.Text = ""
                        ToolStripComboBox_Kits.SelectedIndex = Selected_Kit
                    End If

                    ChargerTeamdansTableFormationTMP(RealDataIndex)
                    ChargerTeamdansTableFormationAffichage(RealDataIndex)
                    AfficherTeamInfoGene(RealDataIndex)
                    Afficher_Kits(RealDataIndex)
                    Afficher_Chants(RealDataIndex)
                    Afficher_Logos(RealDataIndex)
                    AfficherListTeamFormation(RealDataIndex)
                    AfficherNbJoueurListTeamFormation()
                    AfficherJoueursSpeciaux(RealDataIndex)
                    Afficher_Tactical_Assistance(RealDataIndex)
                    Afficher_Preset_Tactics_1(RealDataIndex)
                    Afficher_Teams_Manager(RealDataIndex)
                    Afficher_Banner(RealDataIndex)

                ' No kit-combo reload here, so the kit list and ToolStripLabel2 keep whatever an
                ' earlier selection in another mode left in them.
                Case "OF_MODE"
                    ChargerTeamdansTableFormationTMP(RealDataIndex)
                    ChargerTeamdansTableFormationAffichage(RealDataIndex)
                    Afficher_Teams_Manager(RealDataIndex)
                    Afficher_Banner(RealDataIndex)
                    AfficherTeamInfoGene(RealDataIndex)
                    Afficher_Kits(RealDataIndex)
                    Afficher_Chants(RealDataIndex)
                    Afficher_Logos(RealDataIndex)
                    AfficherListTeamFormation(RealDataIndex)
                    AfficherNbJoueurListTeamFormation()
                    AfficherJoueursSpeciaux(RealDataIndex)
                    Afficher_Tactical_Assistance(RealDataIndex)
                    Afficher_Preset_Tactics_1(RealDataIndex)

            End Select
            ' Both combos go back to their first entry for each new team; setting SelectedIndex
            ' raises their own change handlers when the value differs, and each combo needs at
            ' least one item.
            ComboBox_GeneForm.SelectedIndex = 0
            ComboBox_Change_Preset_Tactics.SelectedIndex = 0
            ' The relink panel's title shows the team's "Teamname1" column from the real row, not
            ' from the sorted view.
            KitsRelink.GroupControl1.Text = Main_Form.Table_Teams_2013.Rows(RealDataIndex).Item("Teamname1")

        End If

    End Sub

    ''' <summary>
    ''' Fills the 32 roster rows of TableFormationTmp_2013 for the team at row SI4: formation and
    ''' tactic values through the mode-specific reader, then shirt numbers and player IDs from the
    ''' per-team buffers, then each player's index and name from Table_Players_2013. If the team has
    ''' no roster entry the whole method does nothing and the table keeps the previous team's
    ''' values.
    ''' </summary>
    Sub ChargerTeamdansTableFormationTMP(ByVal SI4 As Integer)
        Dim TeamID As Integer = Main_Form.Table_Teams_2013.Rows(SI4).Item("ID")
        ' Find_Index_Rosters also signals "not found" with an empty string; a non-empty result is
        ' converted to Integer and used as the slot in rosters_OF2013 and numbers_OF2013, so "5"
        ' selects slot 5 of both.
        If Not Find_Index_Rosters(TeamID) = "" Then
            Dim Roster_index As Integer = Find_Index_Rosters(TeamID)

            ' DB_MODE and KITSERVER_MODE decode the formation with the reader below, while both OF
            ' modes use Lire_FormationTmp_Data_OF; an unlisted mode skips the formation step but
            ' still loads roster and numbers.
            Select Case EDIT_MODE
                Case "DB_MODE"
                    Lire_FormationTmp_Data_DB(SI4)

                Case "KITSERVER_MODE"
                    Lire_FormationTmp_Data_DB(SI4)

                Case "OF_MODE"
                    Lire_FormationTmp_Data_OF(SI4)

                Case "OF_KITSERVER_MODE"
                    Lire_FormationTmp_Data_OF(SI4)
            End Select
            Dim Data As DataView
            ' Assigning the raw data replaces what the record objects held, so the NPl and Pl
            ' values read next belong to this team only.
            rost13.RosterData = rosters_OF2013(Roster_index)
            numb13.NumberData = numbers_OF2013(Roster_index)

            ' Slot n of the record goes to row n-1; the table must already hold at least 32 rows,
            ' since these assignments index rows directly and add none.
            Main_Form.TableFormationTmp_2013.Rows(0).Item("N°") = numb13.NPl1
            Main_Form.TableFormationTmp_2013.Rows(1).Item("N°") = numb13.NPl2
            Main_Form.TableFormationTmp_2013.Rows(2).Item("N°") = numb13.NPl3
            Main_Form.TableFormationTmp_2013.Rows(3).Item("N°") = numb13.NPl4
            Main_Form.TableFormationTmp_2013.Rows(4).Item("N°") = numb13.NPl5
            Main_Form.TableFormationTmp_2013.Rows(5).Item("N°") = numb13.NPl6
            Main_Form.TableFormationTmp_2013.Rows(6).Item("N°") = numb13.NPl7
            Main_Form.TableFormationTmp_2013.Rows(7).Item("N°") = numb13.NPl8
            Main_Form.TableFormationTmp_2013.Rows(8).Item("N°") = numb13.NPl9
            Main_Form.TableFormationTmp_2013.Rows(9).Item("N°") = numb13.NPl10
            Main_Form.TableFormationTmp_2013.Rows(10).Item("N°") = numb13.NPl11
            Main_Form.TableFormationTmp_2013.Rows(11).Item("N°") = numb13.NPl12
            Main_Form.TableFormationTmp_2013.Rows(12).Item("N°") = numb13.NPl13
            Main_Form.TableFormationTmp_2013.Rows(13).Item("N°") = numb13.NPl14
            Main_Form.TableFormationTmp_2013.Rows(14).Item("N°") = numb13.NPl15
            Main_Form.TableFormationTmp_2013.Rows(15).Item("N°") = numb13.NPl16
            Main_Form.TableFormationTmp_2013.Rows(16).Item("N°") = numb13.NPl17
            Main_Form.TableFormationTmp_2013.Rows(17).Item("N°") = numb13.NPl18
            Main_Form.TableFormationTmp_2013.Rows(18).Item("N°") = numb13.NPl19
            Main_Form.TableFormationTmp_2013.Rows(19).Item("N°") = numb13.NPl20
            Main_Form.TableFormationTmp_2013.Rows(20).Item("N°") = numb13.NPl21
            Main_Form.TableFormationTmp_2013.Rows(21).Item("N°") = numb13.NPl22
            Main_Form.TableFormationTmp_2013.Rows(22).Item("N°") = numb13.NPl23
            Main_Form.TableFormationTmp_2013.Rows(23).Item("N°") = numb13.NPl24
            Main_Form.TableFormationTmp_2013.Rows(24).Item("N°") = numb13.NPl25
            Main_Form.TableFormationTmp_2013.Rows(25).Item("N°") = numb13.NPl26
            Main_Form.TableFormationTmp_2013.Rows(26).Item("N°") = numb13.NPl27
            Main_Form.TableFormationTmp_2013.Rows(27).Item("N°") = numb13.NPl28
            Main_Form.TableFormationTmp_2013.Rows(28).Item("N°") = numb13.NPl29
            Main_Form.TableFormationTmp_2013.Rows(29).Item("N°") = numb13.NPl30
            Main_Form.TableFormationTmp_2013.Rows(30).Item("N°") = numb13.NPl31
            Main_Form.TableFormationTmp_2013.Rows(31).Item("N°") = numb13.NPl32

            ' Player IDs use the same row order as the shirt numbers above, so row i pairs a
            ' number with its player.
            Main_Form.TableFormationTmp_2013.Rows(0).Item("IDJoueur") = rost13.Pl1
            Main_Form.TableFormationTmp_2013.Rows(1).Item("IDJoueur") = rost13.Pl2
            Main_Form.TableFormationTmp_2013.Rows(2).Item("IDJoueur") = rost13.Pl3
            Main_Form.TableFormationTmp_2013.Rows(3).Item("IDJoueur") = rost13.Pl4
            Main_Form.TableFormationTmp_2013.Rows(4).Item("IDJoueur") = rost13.Pl5
            Main_Form.TableFormationTmp_2013.Rows(5).Item("IDJoueur") = rost13.Pl6
            Main_Form.TableFormationTmp_2013.Rows(6).Item("IDJoueur") = rost13.Pl7
            Main_Form.TableFormationTmp_2013.Rows(7).Item("IDJoueur") = rost13.Pl8
            Main_Form.TableFormationTmp_2013.Rows(8).Item("IDJoueur") = rost13.Pl9
            Main_Form.TableFormationTmp_2013.Rows(9).Item("IDJoueur") = rost13.Pl10
            Main_Form.TableFormationTmp_2013.Rows(10).Item("IDJoueur") = rost13.Pl11
            Main_Form.TableFormationTmp_2013.Rows(11).Item("IDJoueur") = rost13.Pl12
            Main_Form.TableFormationTmp_2013.Rows(12).Item("IDJoueur") = rost13.Pl13
            Main_Form.TableFormationTmp_2013.Rows(13).Item("IDJoueur") = rost13.Pl14
            Main_Form.TableFormationTmp_2013.Rows(14).Item("IDJoueur") = rost13.Pl15
            Main_Form.TableFormationTmp_2013.Rows(15).Item("IDJoueur") = rost13.Pl16
            Main_Form.TableFormationTmp_2013.Rows(16).Item("IDJoueur") = rost13.Pl17
            Main_Form.TableFormationTmp_2013.Rows(17).Item("IDJoueur") = rost13.Pl18
            Main_Form.TableFormationTmp_2013.Rows(18).Item("IDJoueur") = rost13.Pl19
            Main_Form.TableFormationTmp_2013.Rows(19).Item("IDJoueur") = rost13.Pl20
            Main_Form.TableFormationTmp_2013.Rows(20).Item("IDJoueur") = rost13.Pl21
            Main_Form.TableFormationTmp_2013.Rows(21).Item("IDJoueur") = rost13.Pl22
            Main_Form.TableFormationTmp_2013.Rows(22).Item("IDJoueur") = rost13.Pl23
            Main_Form.TableFormationTmp_2013.Rows(23).Item("IDJoueur") = rost13.Pl24
            Main_Form.TableFormationTmp_2013.Rows(24).Item("IDJoueur") = rost13.Pl25
            Main_Form.TableFormationTmp_2013.Rows(25).Item("IDJoueur") = rost13.Pl26
            Main_Form.TableFormationTmp_2013.Rows(26).Item("IDJoueur") = rost13.Pl27
            Main_Form.TableFormationTmp_2013.Rows(27).Item("IDJoueur") = rost13.Pl28
            Main_Form.TableFormationTmp_2013.Rows(28).Item("IDJoueur") = rost13.Pl29
            Main_Form.TableFormationTmp_2013.Rows(29).Item("IDJoueur") = rost13.Pl30
            Main_Form.TableFormationTmp_2013.Rows(30).Item("IDJoueur") = rost13.Pl31
            Main_Form.TableFormationTmp_2013.Rows(31).Item("IDJoueur") = rost13.Pl32

            Dim I As Integer

            ' A fresh view over the full players table, used only to turn each player ID into that
            ' player's row index and name.
            Data = New DataView
            Data.Table = Main_Form.Table_Players_2013

            Dim Trouve As Integer
            Dim RealDataIndex As String
            Dim RealDataName As String

            For I = 0 To 31
                With Data
                    ' Find searches the column named in Sort, so this Sort must be set before the
                    ' Find call below.
                    .Sort = "PlayerID"
                    ' Find returns the position of the matching row within the sorted view, or -1
                    ' when no player has that ID.
                    Trouve = .Find(Main_Form.TableFormationTmp_2013.Rows(I).Item("IDJoueur"))
                    ' On a miss the row's "Index" and "Nom" are left as they were, which can be
                    ' values from a previously selected team.
                    If Trouve >= 0 Then
                        ' Both values are taken through ToString and stored as text, even though
                        ' "Index" is a row number.
                        RealDataIndex = .Item(Trouve).Item("Index").ToString
                        RealDataName = .Item(Trouve).Item("Nom").ToString
                        Main_Form.TableFormationTmp_2013.Rows(I).Item("Index") = RealDataIndex
                        Main_Form.TableFormationTmp_2013.Rows(I).Item("Nom") = RealDataName
                    End If
                End With
            Next

        End If

    End Sub

    ''' <summary>
    ''' Decodes the team's fixed-size formation record from the flat Formations_Data_OF2013 buffer
    ''' into TableFormationTmp_2013: team-level fields and first-tactic settings on row 0, positions
    ''' for the 11 starters on rows 0 to 10. Called from ChargerTeamdansTableFormationTMP in the
    ''' DB-style modes; a team without a formation entry leaves those columns unchanged.
    ''' </summary>
    Private Sub Lire_FormationTmp_Data_DB(ByVal SI4 As Integer)

        ' ## FORMATION

        Dim TeamID As Integer = Main_Form.Table_Teams_2013.Rows(SI4).Item("ID")

        If Not Find_Index_Formation(TeamID) = "" Then
            Dim Formation_Index As Integer = Find_Index_Formation(TeamID)

            ' ReDim gives this slot a fresh buffer of exactly one record length, discarding
            ' whatever the slot held before the copy.
            ReDim formation_OF2013(Formation_Index)(Data_DB_Formations_Lenght_2013 - 1)

            ' BlockCopy offsets and counts are in bytes; with record length L and Formation_Index
            ' 3, bytes 3L through 4L-1 of the flat buffer land in this slot.
            Buffer.BlockCopy(Formations_Data_OF2013, Data_DB_Formations_Lenght_2013 * Formation_Index, _
                       formation_OF2013(Formation_Index), 0, Data_DB_Formations_Lenght_2013)

            ' form13_DB reads its properties out of this buffer, so every value below comes from
            ' the record just copied.
            form13_DB.formationData = formation_OF2013(Formation_Index)

            ' Team-wide values are kept only on row 0; the other 31 rows get nothing in these
            ' columns.
            Main_Form.TableFormationTmp_2013.Rows(0).Item("RelinkID") = form13_DB.TeamID
            Main_Form.TableFormationTmp_2013.Rows(0).Item("ActivCL") = form13_DB.IDActiv
            ' The first tactic's seven values, which Global Editing's team style edit changes.
            Main_Form.TableFormationTmp_2013.Rows(0).Item("PlayerSupport") = form13_DB.Player_Support_PT1
            Main_Form.TableFormationTmp_2013.Rows(0).Item("SupportRange") = form13_DB.Support_Range_PT1
            Main_Form.TableFormationTmp_2013.Rows(0).Item("PositionSwitch") = form13_DB.Position_Switch_PT1
            Main_Form.TableFormationTmp_2013.Rows(0).Item("AttackingStyle") = form13_DB.Attacking_Style_PT1
            Main_Form.TableFormationTmp_2013.Rows(0).Item("Pressing") = form13_DB.Pressing_PT1
            Main_Form.TableFormationTmp_2013.Rows(0).Item("DefensiveLine") = form13_DB.Defensive_Line_PT1
            Main_Form.TableFormationTmp_2013.Rows(0).Item("Compactness") = form13_DB.Compactness_PT1

            ' The X column receives each record's Y property, for rows 1 to 10 only; row 0, the
            ' goalkeeper, gets no coordinates.
            Main_Form.TableFormationTmp_2013.Rows(1).Item("PlayerPositionX_PT1") = form13_DB.PlayerPosition2Y
            Main_Form.TableFormationTmp_2013.Rows(2).Item("PlayerPositionX_PT1") = form13_DB.PlayerPosition3Y
            Main_Form.TableFormationTmp_2013.Rows(3).Item("PlayerPositionX_PT1") = form13_DB.PlayerPosition4Y
            Main_Form.TableFormationTmp_2013.Rows(4).Item("PlayerPositionX_PT1") = form13_DB.PlayerPosition5Y
            Main_Form.TableFormationTmp_2013.Rows(5).Item("PlayerPositionX_PT1") = form13_DB.PlayerPosition6Y
            Main_Form.TableFormationTmp_2013.Rows(6).Item("PlayerPositionX_PT1") = form13_DB.PlayerPosition7Y
            Main_Form.TableFormationTmp_2013.Rows(7).Item("PlayerPositionX_PT1") = form13_DB.PlayerPosition8Y
            Main_Form.TableFormationTmp_2013.Rows(8).Item("PlayerPositionX_PT1") = form13_DB.PlayerPosition9Y
            Main_Form.TableFormationTmp_2013.Rows(9).Item("PlayerPositionX_PT1") = form13_DB.PlayerPosition10Y
            Main_Form.TableFormationTmp_2013.Rows(10).Item("PlayerPositionX_PT1") = form13_DB.PlayerPosition11Y

            ' Mirror of the block above: the Y column receives the X properties, again for the ten
            ' outfield rows.
            Main_Form.TableFormationTmp_2013.Rows(1).Item("PlayerPositionY_PT1") = form13_DB.PlayerPosition2X
            Main_Form.TableFormationTmp_2013.Rows(2).Item("PlayerPositionY_PT1") = form13_DB.PlayerPosition3X
            Main_Form.TableFormationTmp_2013.Rows(3).Item("PlayerPositionY_PT1") = form13_DB.PlayerPosition4X
            Main_Form.TableFormationTmp_2013.Rows(4).Item("PlayerPositionY_PT1") = form13_DB.PlayerPosition5X
            Main_Form.TableFormationTmp_2013.Rows(5).Item("PlayerPositionY_PT1") = form13_DB.PlayerPosition6X
            Main_Form.TableFormationTmp_2013.Rows(6).Item("PlayerPositionY_PT1") = form13_DB.PlayerPosition7X
            Main_Form.TableFormationTmp_2013.Rows(7).Item("PlayerPositionY_PT1") = form13_DB.PlayerPosition8X
            Main_Form.TableFormationTmp_2013.Rows(8).Item("PlayerPositionY_PT1") = form13_DB.PlayerPosition9X
            Main_Form.TableFormationTmp_2013.Rows(9).Item("PlayerPositionY_PT1") = form13_DB.PlayerPosition10X
            Main_Form.TableFormationTmp_2013.Rows(10).Item("PlayerPositionY_PT1") = form13_DB.PlayerPosition11X


            ' Position codes are set for all eleven starters, the goalkeeper included, in row
            ' order 0 to 10.
            Main_Form.TableFormationTmp_2013.Rows(0).Item("PlayerPosition_PT1") = form13_DB.PlayerPositionGK
            Main_Form.TableFormationTmp_2013.Rows(1).Item("PlayerPosition_PT1") = form13_DB.PlayerPosition2
            Main_Form.TableFormationTmp_2013.Rows(2).Item("PlayerPosition_PT1") = form13_DB.PlayerPosition3
            Main_Form.TableFormationTmp_2013.Rows(3).Item("PlayerPosition_PT1") = form13_DB.PlayerPosition4
            Main_Form.TableFormationTmp_2013.Rows(4).Item("PlayerPosition_PT1") = form13_DB.PlayerPosition5
            Main_Form.TableFormationTmp_2013.Rows(5).Item("PlayerPosition_PT1") = form13_DB.PlayerPosition6
            Main_Form.TableFormationTmp_2013.Rows(6).Item("PlayerPosition_PT1") = form13_DB.PlayerPosition7
            Main_Form.TableFormationTmp_2013.Rows(7).Item("PlayerPosition_PT1") = form13_DB.PlayerPosition8
            Main_Form.TableFormationTmp_2013.Rows(8).Item("PlayerPosition_PT1") = form13_DB.PlayerPosition9
            Main_Form.TableFormationTmp_2013.Rows(9).Item("PlayerPosition_PT1") = form13_DB.PlayerPosition10
            Main_Form.TableFormationTmp_2013.Rows(10).Item("PlayerPosition_PT1") = form13_DB.PlayerPosition11

        End If

    End Sub


End Class

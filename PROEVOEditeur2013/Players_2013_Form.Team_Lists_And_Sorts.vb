Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

#Region "Trier Joueur"

    ''' <summary>
    ''' Fills the sub-combo with the team names in Order_Base order. A combo position is a position
    ''' in dvTeam, which ChargerTeamdansTableFormationListPlayer reads back.
    ''' </summary>
    Private Sub AfficherEquipesOF1()
        ToolStripComboSelec.Items.Clear()

        dvTeam = New DataView(Main_Form.Table_Teams_2013)
        dvTeam.Sort = "Order_Base Asc"

        ' If EDIT_MODE matches none of these modes, NB_Teams keeps the value it already had.
        Select Case EDIT_MODE
            Case "DB_MODE", "KITSERVER_MODE"
                NB_Teams = NB_Teams_DB_2013
            Case "OF_MODE", "OF_KITSERVER_MODE"
                NB_Teams = NB_Max_Teams_OF_2013
        End Select

        ' English names are in Teamname1 and the unknown language in Teamname_Unk. Every other
        ' language has a Teamname_ column of its own name.
        Dim Colonne As String
        Select Case Language_OF
            Case "English"
                Colonne = "Teamname1"
            Case "Unknown"
                Colonne = "Teamname_Unk"
            Case Else
                Colonne = "Teamname_" & Language_OF
        End Select

        For j As Integer = 0 To NB_Teams - 1
            ' A team with an empty Teamname1 gets the placeholder in every language.
            If dvTeam(j)("Teamname1") = "" Then
                ToolStripComboSelec.Items.Add("unnamed_team_ " & j)
            Else
                ToolStripComboSelec.Items.Add(dvTeam(j)(Colonne))
            End If
        Next j
    End Sub

    ''' <summary>
    ''' Appends without clearing, so the caller clears the combo first and combo index equals the
    ''' array index.
    ''' </summary>
    Private Sub AfficherPositionComboSelec()
        For j As Integer = 0 To tb_pos_2013.Length - 1
            ToolStripComboSelec.Items.Add(tb_pos_2013(j))
        Next
    End Sub

    Private Sub AfficherCapacitesComboSelec()
        For j As Integer = 0 To tb_abilities_2013.Length - 1
            ToolStripComboSelec.Items.Add(tb_abilities_2013(j))
        Next
    End Sub

    Private Sub AfficherCapacitesSpecialesComboSelec()
        For j As Integer = 0 To tb_skills_2013.Length - 1
            ToolStripComboSelec.Items.Add(tb_skills_2013(j))
        Next
    End Sub

    ''' <summary>
    ''' Lists the squad of the team at position Index of dvTeam. The squad is loaded into
    ''' TableFormationListPlayer_2013, whose rows the save handlers read for list mode 3.
    ''' </summary>
    Private Sub TriJoueursParEquipe(ByVal Index As Integer)
        ToolStripListPlayer.Items.Clear()

        ' Clearing the sub-combo selects nothing (-1), and then no team is loaded.
        If Index >= 0 Then
            ChargerTeamdansTableFormationListPlayer(Index)
            Dim team_joueurs_index As Integer
            For j As Integer = 0 To 31
                team_joueurs_index = CInt(Main_Form.TableFormationListPlayer_2013.Rows(j)("Index"))
                ' Slots whose Index is 0 or less are empty and not shown.
                If team_joueurs_index > 0 Then
                    ToolStripListPlayer.Items.Add(Main_Form.Table_Players_2013.Rows(team_joueurs_index)("Nom"))
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Lists players whose six first ratings are all equal, whatever their names. Each pair adds
    ''' both players to tableDuplicate2, which maps list positions back to players in mode 10.
    ''' </summary>
    Private Sub TriJoueursDuplicate2()
        tableDuplicate2 = New DataTable
        tableDuplicate2.Columns.Add("Nom", Type.GetType("System.String"))
        tableDuplicate2.Columns.Add("Index", Type.GetType("System.Int16"))

        ToolStripListPlayer.Items.Clear()

        vue_triee = New DataView(Main_Form.Table_Players_2013)
        vue_triee.Sort = "Index ASC"
        ' Rows with PlayerID 0 or an empty Nom are left out of the comparison.
        vue_triee.RowFilter = "PlayerID >0 and Nom <> '' "

        Dim NbJoueurs As Integer = vue_triee.Count
        For i As Integer = 0 To NbJoueurs - 1
            ' Starting j at i + 1 compares each pair once and never a player with himself.
            For j As Integer = i + 1 To NbJoueurs - 1
                If vue_triee(i)("Attaque") = vue_triee(j)("Attaque") AndAlso vue_triee(i)("Defense") = vue_triee(j)("Defense") _
                    AndAlso vue_triee(i)("Equilibre") = vue_triee(j)("Equilibre") AndAlso vue_triee(i)("ConditionPhysique") = vue_triee(j)("ConditionPhysique") _
                    AndAlso vue_triee(i)("Vitessemaximum") = vue_triee(j)("Vitessemaximum") AndAlso vue_triee(i)("Acceleration") = vue_triee(j)("Acceleration") Then
                    For Each k As Integer In New Integer() {i, j}
                        row = tableDuplicate2.NewRow()
                        row("Nom") = vue_triee(k)("Nom")
                        row("Index") = vue_triee(k)("Index")
                        tableDuplicate2.Rows.Add(row)
                        ToolStripListPlayer.Items.Add(vue_triee(k)("Nom"))
                    Next
                End If
            Next j
        Next i
    End Sub

#End Region

    ''' <summary>
    ''' Links every player found in a team roster to that team and stores his shirt number, picking
    ''' the column pair by the team's Order_Base range, as FindPlayerInTeamAndClub_OF2_2013 does
    ''' for the second option file. Rosters change between calls (transfers, duplicates), so every
    ''' link is cleared first and a player who left a roster loses it.
    ''' </summary>
    Sub FindPlayerInTeamAndClub()
        Dim dv_players As New DataView(Main_Form.Table_Players_2013)
        Dim foundrows As Integer
        Dim Index_Player As Integer
        Dim Team_index As String
        Dim Index_team, Index_rosters As Integer
        Dim id_player, PlayerNumber As Integer

        For Each Player As DataRow In Main_Form.Table_Players_2013.Rows
            Player("SelNat") = -1
            Player("Team") = -1
            Player("Other") = -1
            Player("Classic") = -1
            Player("NumeroClub") = " "
            Player("NumeroSelNat") = " "
            Player("NumeroClassic") = " "
            Player("Numero_Other") = " "
        Next

        ' Find searches the Sort column.
        dv_players.Sort = "PlayerID"

        For i As Integer = 0 To Main_Form.Table_Teams_2013.Rows.Count - 1
            Team_index = Find_Index_Rosters(CInt(Main_Form.Table_Teams_2013.Rows(i).Item("ID")))
            ' A team without a roster links no players.
            If Team_index <> "" Then
                Index_rosters = CInt(Team_index)
                Index_team = CInt(Main_Form.Table_Teams_2013.Rows(i).Item("Order_Base"))

                ' 32 slots: a 4-byte player ID each in the roster, a shirt-number byte each in the
                ' numbers.
                For j As Integer = 0 To 31
                    id_player = BitConverter.ToInt32(rosters_OF2013(Index_rosters), 4 * j)
                    PlayerNumber = numbers_OF2013(Index_rosters)(j)

                    ' Zero and negative IDs mark empty slots.
                    If id_player > 0 Then
                        foundrows = dv_players.Find(id_player)
                        If foundrows >= 0 Then
                            Index_Player = CInt(dv_players.Item(foundrows)("Index"))
                            With Main_Form.Table_Players_2013.Rows(Index_Player)
                                ' Ranges are tested top down; club and extra club teams both fill
                                ' Team and NumeroClub.
                                Select Case Index_team
                                    Case 0 To Last_National_Team_2013
                                        .Item("SelNat") = Index_team
                                        .Item("NumeroSelNat") = PlayerNumber
                                    Case First_Classic_2013 To Last_Classic_2013
                                        .Item("Classic") = Index_team
                                        .Item("NumeroClassic") = PlayerNumber
                                    Case First_Club_2013 To Last_Club_2013, First_Extra_Club_2013 To Last_Extra_Club_2013
                                        .Item("Team") = Index_team
                                        .Item("NumeroClub") = PlayerNumber
                                    Case Else
                                        .Item("Other") = Index_team
                                        .Item("Numero_Other") = PlayerNumber
                                End Select
                            End With
                        End If
                    End If
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' One entry per row of Table_Callnames_2013, in row order, then a last entry for the value
    ''' 4294967295, which Save_Basic_Infos stores for it.
    ''' </summary>
    Public Sub Charger_ComboBox_Player_Callnames()
        ComboBoxCommentaire.Items.Clear()

        For i As Integer = 0 To Main_Form.Table_Callnames_2013.Rows.Count - 1
            ComboBoxCommentaire.Items.Add(Main_Form.Table_Callnames_2013.Rows(i).Item("Callname"))
        Next
        ComboBoxCommentaire.Items.Add("No Callname")
    End Sub

End Class

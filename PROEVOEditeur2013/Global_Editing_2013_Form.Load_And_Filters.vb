' Sets the global editing form's default choices when it loads, and narrows the team and player
' views by a team filter. The teams filter maps its selected index to a pair of team index bounds,
' passes them to Tri_Teams and Tri_Players, then updates the status label count and whether the
' single-team list can be used. The players filter and position filter handlers rerun only
' Tri_Players, using the same bounds for whatever the teams filter currently shows. For that
' reason, the three Select Case tables must stay identical.
Partial Public Class Global_Editing_2013_Form
    Inherits PESLib.Player.FormExtended

    Private Sub Global_Editing_2013_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'On fixe par défaut les listes
        Me.ToolStripComboBox_Players_Filter.SelectedIndex = 0
        Me.ToolStripComboBox_Teams_Filter.SelectedIndex = 0

        Me.CBoxStats.SelectedIndex = 0
        ' CBoxMethode is the only box here that defaults to index 2 rather than 0, so its list
        ' must hold at least three items.
        Me.CBoxMethode.SelectedIndex = 2
        Me.CBoxSpecAbility.SelectedIndex = 0

        Me.ComboBox_GE_Others.SelectedIndex = 0

        Me.ComboBox_Boots_Nationality.SelectedIndex = 0

        Me.ComboBox_Team_Style.SelectedIndex = 0
        Me.ComboBox_Methode_Team_Style.SelectedIndex = 0

        Me.ComboBox_Capitalize_Players.SelectedIndex = 0
        Me.RBtnCapAllplayer.Checked = True
        Me.ComboBox_Capitalize_Teams.SelectedIndex = 0
        Me.RBtnCApAllTeam.Checked = True

        Me.ComboBox30.SelectedIndex = 0

        ' The team edits load and save a team through the Teams editor's loaders, also when that
        ' editor was never opened: its default instance serves them, as it serves the readers.
        If Teams_Form Is Nothing Then Teams_Form = My.Forms.Teams_2013_Form
        ' Because of the row count check, the formation tables are filled only while the temporary
        ' table on Main_Form is empty, so loading this form again does not fill it a second time.
        If Main_Form.TableFormationTmp_2013.Rows.Count = 0 Then Remplir_Tables_Formations()

    End Sub

    ''' <summary>
    ''' Case 0 shows all teams, case 1 shows one team picked in ToolStripListTeam, and cases 2 to 23
    ''' show a range of team indices from the first argument to the second. Consecutive ranges join:
    ''' each starts one after the previous one ends, running from 0 up to NB_Max_Teams_OF_2012 - 1.
    ''' The same bounds appear in both handlers below, so any change here must be copied there.
    ''' </summary>
    Private Sub ToolStripComboBox_Teams_Filter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox_Teams_Filter.SelectedIndexChanged
        Select Case Me.ToolStripComboBox_Teams_Filter.SelectedIndex
            Case 0
                Tri_All_Teams()

                Tri_Players(0, 0)
                ' In the all-teams case, the count comes from the team list's items, not from
                ' vue_triee as in the range cases. The list stays disabled because no single team
                ' is chosen.
                Me.ToolStripStatusLabelNumberTeams.Text = CStr(Me.ToolStripListTeam.Items.Count) & " teams found "

                Me.ToolStripListTeam.Enabled = False
            Case 1
                Tri_All_Teams()
                Me.ToolStripListTeam.Enabled = True
                ' Selecting the first team right after Tri_All_Teams gives Tri_Players a team to
                ' start from. With the index at 0, the call below passes (0, 0), the same
                ' arguments as case 0.
                Me.ToolStripListTeam.SelectedIndex = 0

                Tri_Players(Me.ToolStripListTeam.SelectedIndex, 0)

                ' The status text is fixed to one team instead of being counted.
                Me.ToolStripStatusLabelNumberTeams.Text = " 1 team found "
            Case 2
                Tri_Teams(0, 33)
                Tri_Players(0, 33)
                ' The count is read only after both Tri_Teams and Tri_Players have run, so it
                ' shows vue_triee as they leave it.
                Me.ToolStripStatusLabelNumberTeams.Text = CStr(vue_triee.Count) & " teams found "
                Me.ToolStripListTeam.Enabled = False
            Case 3
                Tri_Teams(34, 47)
                Tri_Players(34, 47)
                Me.ToolStripStatusLabelNumberTeams.Text = CStr(vue_triee.Count) & " teams found "
                Me.ToolStripListTeam.Enabled = False
            Case 4
                Tri_Teams(48, 53)
                Tri_Players(48, 53)
                Me.ToolStripStatusLabelNumberTeams.Text = CStr(vue_triee.Count) & " teams found "
                Me.ToolStripListTeam.Enabled = False
            Case 5
                Tri_Teams(54, 63)
                Tri_Players(54, 63)
                Me.ToolStripStatusLabelNumberTeams.Text = CStr(vue_triee.Count) & " teams found "
                Me.ToolStripListTeam.Enabled = False
            Case 6
                Tri_Teams(64, 80)
                Tri_Players(64, 80)
                Me.ToolStripStatusLabelNumberTeams.Text = CStr(vue_triee.Count) & " teams found "
                Me.ToolStripListTeam.Enabled = False
            Case 7
                Tri_Teams(81, 87)
                Tri_Players(81, 87)
                Me.ToolStripStatusLabelNumberTeams.Text = CStr(vue_triee.Count) & " teams found "
                Me.ToolStripListTeam.Enabled = False
            Case 8
                Tri_Teams(88, 107)
                Tri_Players(88, 107)
                Me.ToolStripStatusLabelNumberTeams.Text = CStr(vue_triee.Count) & " teams found "
                Me.ToolStripListTeam.Enabled = False
            Case 9
                Tri_Teams(108, 127)
                Tri_Players(108, 127)
                Me.ToolStripStatusLabelNumberTeams.Text = CStr(vue_triee.Count) & " teams found "
                Me.ToolStripListTeam.Enabled = False
            Case 10
                Tri_Teams(128, 147)
                Tri_Players(128, 147)
                Me.ToolStripStatusLabelNumberTeams.Text = CStr(vue_triee.Count) & " teams found "
                Me.ToolStripListTeam.Enabled = False
            Case 11
                Tri_Teams(148, 165)
                Tri_Players(148, 165)
                Me.ToolStripStatusLabelNumberTeams.Text = CStr(vue_triee.Count) & " teams found "
                Me.ToolStripListTeam.Enabled = False
            Case 12
                Tri_Teams(166, 181)
                Tri_Players(166, 181)
                Me.ToolStripStatusLabelNumberTeams.Text = CStr(vue_triee.Count) & " teams found "
                Me.ToolStripListTeam.Enabled = False
            Case 13
                Tri_Teams(182, 201)
                Tri_Players(182, 201)
                Me.ToolStripStatusLabelNumberTeams.Text = CStr(vue_triee.Count) & " teams found "
                Me.ToolStripListTeam.Enabled = False
            Case 14
                Tri_Teams(202, 229)
                Tri_Players(202, 229)
                Me.ToolStripStatusLabelNumberTeams.Text = CStr(vue_triee.Count) & " teams found "
                Me.ToolStripListTeam.Enabled = False
            Case 15
                Tri_Teams(230, 231)
                Tri_Players(230, 231)
                Me.ToolStripStatusLabelNumberTeams.Text = CStr(vue_triee.Count) & " teams found "
                Me.ToolStripListTeam.Enabled = False
            Case 16
                Tri_Teams(232, 249)
                Tri_Players(232, 249)
                Me.ToolStripStatusLabelNumberTeams.Text = CStr(vue_triee.Count) & " teams found "
                Me.ToolStripListTeam.Enabled = False
            Case 17
                Tri_Teams(250, 267)
                Tri_Players(250, 267)
                Me.ToolStripStatusLabelNumberTeams.Text = CStr(vue_triee.Count) & " teams found "
                Me.ToolStripListTeam.Enabled = False
            Case 18
                Tri_Teams(268, 274)
                Tri_Players(268, 274)
                Me.ToolStripStatusLabelNumberTeams.Text = CStr(vue_triee.Count) & " teams found "
                Me.ToolStripListTeam.Enabled = False
            Case 19
                Tri_Teams(275, 276)
                Tri_Players(275, 276)
                Me.ToolStripStatusLabelNumberTeams.Text = CStr(vue_triee.Count) & " teams found "
                Me.ToolStripListTeam.Enabled = False
            Case 20
                Tri_Teams(277, 288)
                Tri_Players(277, 288)
                Me.ToolStripStatusLabelNumberTeams.Text = CStr(vue_triee.Count) & " teams found "
                Me.ToolStripListTeam.Enabled = False
            Case 21
                Tri_Teams(289, 326)
                Tri_Players(289, 326)
                Me.ToolStripStatusLabelNumberTeams.Text = CStr(vue_triee.Count) & " teams found "
                Me.ToolStripListTeam.Enabled = False
            Case 22
                ' The fixed bounds end at 326, and from here the bounds come from Parametres_2012.
                ' This case runs from 327 to NB_Teams_DB_2012 - 1, and case 23 picks up at
                ' NB_Teams_DB_2012 and runs to NB_Max_Teams_OF_2012 - 1, so no index between them
                ' is skipped.
                Tri_Teams(327, Parametres_2012.NB_Teams_DB_2012 - 1)
                Tri_Players(327, Parametres_2012.NB_Teams_DB_2012 - 1)
                Me.ToolStripStatusLabelNumberTeams.Text = CStr(vue_triee.Count) & " teams found "
                Me.ToolStripListTeam.Enabled = False
            Case 23
                Tri_Teams(Parametres_2012.NB_Teams_DB_2012, Parametres_2012.NB_Max_Teams_OF_2012 - 1)
                Tri_Players(Parametres_2012.NB_Teams_DB_2012, Parametres_2012.NB_Max_Teams_OF_2012 - 1)
                Me.ToolStripStatusLabelNumberTeams.Text = CStr(vue_triee.Count) & " teams found "
                Me.ToolStripListTeam.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' Rebuilds only the player view, for the team range the teams filter currently selects,
    ''' without touching the team view or the status label. It then enables the position filter for
    ''' every players filter choice except index 0.
    ''' </summary>
    Private Sub ToolStripComboBox_Players_Filter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox_Players_Filter.SelectedIndexChanged

        Select Case Me.ToolStripComboBox_Teams_Filter.SelectedIndex
            Case 0
                Tri_Players(0, 0)
            Case 1
                Tri_Players(Me.ToolStripListTeam.SelectedIndex, 0)
            Case 2
                Tri_Players(0, 33)
            Case 3
                Tri_Players(34, 47)
            Case 4
                Tri_Players(48, 53)
            Case 5
                Tri_Players(54, 63)
            Case 6
                Tri_Players(64, 80)
            Case 7
                Tri_Players(81, 87)
            Case 8
                Tri_Players(88, 107)
            Case 9
                Tri_Players(108, 127)
            Case 10
                Tri_Players(128, 147)
            Case 11
                Tri_Players(148, 165)
            Case 12
                Tri_Players(166, 181)
            Case 13
                Tri_Players(182, 201)
            Case 14
                Tri_Players(202, 229)
            Case 15
                Tri_Players(230, 231)
            Case 16
                Tri_Players(232, 249)
            Case 17
                Tri_Players(250, 267)
            Case 18
                Tri_Players(268, 274)
            Case 19
                Tri_Players(275, 276)
            Case 20
                Tri_Players(277, 288)
            Case 21
                Tri_Players(289, 326)
            Case 22
                Tri_Players(327, Parametres_2012.NB_Teams_DB_2012 - 1)
            Case 23
                Tri_Players(Parametres_2012.NB_Teams_DB_2012, Parametres_2012.NB_Max_Teams_OF_2012 - 1)
        End Select

        ' Changing the position filter's Enabled state does not change its selection, so it does
        ' not raise the handler below and cause a second Tri_Players call.
        Select Case Me.ToolStripComboBox_Players_Filter.SelectedIndex
            Case 0
                Me.ToolStripComboBox_Filter_Pos.Enabled = False
            Case Else
                Me.ToolStripComboBox_Filter_Pos.Enabled = True
        End Select

    End Sub

    ''' <summary>
    ''' Uses the same team-range dispatch as the players filter handler, so choosing a position
    ''' reruns Tri_Players for the current teams filter, but this handler leaves the enabled state
    ''' alone. Case 1 reads ToolStripListTeam.SelectedIndex at call time, so the player view follows
    ''' whichever team the list currently shows.
    ''' </summary>
    Private Sub ToolStripComboBox_Filter_Pos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox_Filter_Pos.SelectedIndexChanged

        Select Case Me.ToolStripComboBox_Teams_Filter.SelectedIndex
            Case 0
                Tri_Players(0, 0)
            Case 1
                Tri_Players(Me.ToolStripListTeam.SelectedIndex, 0)
            Case 2
                Tri_Players(0, 33)
            Case 3
                Tri_Players(34, 47)
            Case 4
                Tri_Players(48, 53)
            Case 5
                Tri_Players(54, 63)
            Case 6
                Tri_Players(64, 80)
            Case 7
                Tri_Players(81, 87)
            Case 8
                Tri_Players(88, 107)
            Case 9
                Tri_Players(108, 127)
            Case 10
                Tri_Players(128, 147)
            Case 11
                Tri_Players(148, 165)
            Case 12
                Tri_Players(166, 181)
            Case 13
                Tri_Players(182, 201)
            Case 14
                Tri_Players(202, 229)
            Case 15
                Tri_Players(230, 231)
            Case 16
                Tri_Players(232, 249)
            Case 17
                Tri_Players(250, 267)
            Case 18
                Tri_Players(268, 274)
            Case 19
                Tri_Players(275, 276)
            Case 20
                Tri_Players(277, 288)
            Case 21
                Tri_Players(289, 326)
            Case 22
                Tri_Players(327, Parametres_2012.NB_Teams_DB_2012 - 1)
            Case 23
                Tri_Players(Parametres_2012.NB_Teams_DB_2012, Parametres_2012.NB_Max_Teams_OF_2012 - 1)
        End Select
    End Sub

End Class

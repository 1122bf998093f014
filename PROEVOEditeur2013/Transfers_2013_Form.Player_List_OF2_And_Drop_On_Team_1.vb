Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

#Region "Liste Joueurs OF2 2013"

    ''' <summary>
    ''' Same choices as ToolStripComboBox1, for the players of the OF2: index 3 lists the OF2 teams
    ''' in ComboSelec_OF2013, and the team import reads that list through dvTeam.
    ''' </summary>
    Private Sub ComboBox1_OF2013_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1_OF2013.SelectedIndexChanged

        ' The mode index decides how the OF2 player list is filled. Modes 0, 1, 5 and 6 sort at
        ' once and lock ComboSelec_OF2013. Modes 2, 3, 4, 7 and 8 fill ComboSelec_OF2013 and then
        ' set its SelectedIndex, which raises ComboSelec_OF2013_SelectedIndexChanged, and that
        ' handler builds the list.
        Select Case ComboBox1_OF2013.SelectedIndex
            Case 0
                ComboSelec_OF2013.Enabled = False
                TriJoueursParIndex_OF2013()
            Case 1
                ComboSelec_OF2013.Enabled = False
                TriJoueursParOrdreAlpha_OF2013()
            Case 2
                ComboSelec_OF2013.Enabled = True
                AfficherNationalites_OF2013()
                ' Item 18 of the nationality list is preselected, so AfficherNationalites_OF2013
                ' must add at least 19 items or this assignment throws.
                ComboSelec_OF2013.SelectedIndex = 18
            Case 3
                ComboSelec_OF2013.Enabled = True
                AfficherEquipes_OF2013()
                ComboSelec_OF2013.SelectedIndex = 0
            Case 4
                ComboSelec_OF2013.Enabled = True
                ' Clearing the items resets the selection to -1. Setting index 0 afterwards is
                ' then a real change, so the selection handler runs even when item 0 was already
                ' selected before.
                ComboSelec_OF2013.Items.Clear()
                AfficherPositionComboSelec_OF2013()
                ComboSelec_OF2013.SelectedIndex = 0
            Case 5
                ComboSelec_OF2013.Enabled = False
                TriJoueursSansClub_OF2013()
            Case 6
                ComboSelec_OF2013.Enabled = False
                TriJoueursSansClubETselection_OF2013()
            Case 7
                ComboSelec_OF2013.Enabled = True
                ComboSelec_OF2013.Items.Clear()
                AfficherCapacitesComboSelec_OF2013()
                ComboSelec_OF2013.SelectedIndex = 0
            Case 8
                ComboSelec_OF2013.Enabled = True
                ComboSelec_OF2013.Items.Clear()
                ' The special-ability names come in tb_skills_2013 order. The position picked here
                ' is the value that TriJoueursParCapaciteSpec_OF2013 receives.
                For j As Integer = 0 To tb_skills_2013.Length - 1
                    ComboSelec_OF2013.Items.Add(tb_skills_2013(j))
                Next
                ComboSelec_OF2013.SelectedIndex = 0
        End Select
        ' The selection handler runs while SelectedIndex is being set above, so by this line the
        ' count already reflects the filtered list for the modes that use ComboSelec_OF2013.
        LabelNumberPlayers_OF2013.Text = ListPlayers_OF2013.Items.Count & " players found "

    End Sub

    ''' <summary>
    ''' Applies the sub-choice of ComboSelec_OF2013 to the mode chosen in ComboBox1_OF2013. Modes 0,
    ''' 1, 5 and 6 match no case here, so for those modes only the count label is rewritten.
    ''' </summary>
    Private Sub ComboSelec_OF2013_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboSelec_OF2013.SelectedIndexChanged

        Dim Selection As Integer = ComboSelec_OF2013.SelectedIndex
        ' Items.Clear in the mode handler sets the index to -1 and raises this event. Leaving at
        ' that point keeps -1 from reaching the sort routines.
        If Selection < 0 Then Exit Sub

        Select Case ComboBox1_OF2013.SelectedIndex
            Case 2
                TriJoueursParNationalite_OF2013(Selection)
            Case 3
                ' The team's 32 slots, empty ones left out, like TriJoueursParEquipe for the OF1.
                ListPlayers_OF2013.Items.Clear()
                ' Fills TableFormationListPlayer_2013_OF2 with the picked team's slots.
                ' Afficher_ListPlayer_OF2013 reads that table instead of vuetriee_OF2013 because
                ' the mode is 3.
                ChargerTeamdansTableFormationListPlayer_OF2_2013(Selection)
                For j As Integer = 0 To 31
                    ' j is the slot number, and Afficher_ListPlayer_OF2013 uses it as a row of the
                    ' formation table. The table must therefore hold at least 32 rows, and an
                    ' IDJoueur of 0 marks an empty slot.
                    If CInt(Main_Form.TableFormationListPlayer_2013_OF2.Rows(j)("IDJoueur")) > 0 Then
                        Afficher_ListPlayer_OF2013(j)
                    End If
                Next
            Case 4
                ' Position mode passes the item's text, for example "CB", rather than its index.
                TriJoueursParPosition_OF2013(CStr(ComboSelec_OF2013.SelectedItem))
            Case 7
                TriJoueursParCapacite_OF2013(Selection)
            Case 8
                TriJoueursParCapaciteSpec_OF2013(Selection)
        End Select
        LabelNumberPlayers_OF2013.Text = ListPlayers_OF2013.Items.Count & " players found "

    End Sub

    ''' <summary>
    ''' Adds one ListPlayers_OF2013 item for position Index of vuetriee_OF2013, or of the team slots
    ''' when the list shows a team. The item's Tag keeps the player's row in Table_Players_2013_OF2.
    ''' </summary>
    Private Sub Afficher_ListPlayer_OF2013(ByVal Index As Integer)

        ' The view is sorted on ID so that Find can look up the player's nationality by its ID.
        ' Find needs a sort key set and returns -1 when nothing matches.
        Dim dv6 As New DataView(Main_Form.Table_Nationalites_2013)
        dv6.Sort = "ID"
        Dim Couleur As Color = Color.Empty
        Dim index_player As Integer

        ' The source must follow the same mode test as the caller. In team mode Index is a slot
        ' row of the formation table, and in every other mode it is a position in vuetriee_OF2013.
        If ComboBox1_OF2013.SelectedIndex = 3 Then
            index_player = CInt(Main_Form.TableFormationListPlayer_2013_OF2.Rows(Index)("Index"))
        Else
            index_player = CInt(vuetriee_OF2013(Index)("Index"))
        End If

        ' The registered position picks the colour of the position cell. For example, "CMF" gives
        ' GreenYellow, and a code in none of the four groups keeps Color.Empty.
        Dim Pos As String = CStr(Main_Form.Table_Players_2013_OF2.Rows(index_player)("PositionEnregistree"))
        Select Case Pos
            Case "GK"
                Couleur = Color.Orange
            Case "SW", "CB", "RB", "LB"
                Couleur = Color.Turquoise
            Case "DMF", "WB", "CMF", "RMF", "LMF", "AMF"
                Couleur = Color.GreenYellow
            Case "LWF", "RWF", "SS", "CF"
                Couleur = Color.Red
        End Select

        Dim Item_Player As New ListViewItem
        ' Without this, the sub-items would take the item's own colours and font, and the per-cell
        ' colours set below would be ignored.
        Item_Player.UseItemStyleForSubItems = False
        ' The row number in Table_Players_2013_OF2 is stored here.
        ' ListPlayers_OF2013_SelectedIndexChanged reads it back to show the player.
        Item_Player.Tag = index_player
        ' When the nationality is not in Table_Nationalites_2013, T1 is -1 and the item gets no
        ' flag. Otherwise the nationality row's Index column becomes the image index.
        Dim T1 As Integer = dv6.Find(Main_Form.Table_Players_2013_OF2.Rows(index_player)("Nationalite"))
        If T1 >= 0 Then Item_Player.ImageIndex = CInt(dv6(T1)("Index").ToString)
        ' The item's own text stays empty, so the position goes into the second column and the
        ' name into the third.
        Item_Player.SubItems.Add(Pos, Couleur, Color.Black, FontBoldListTeam)
        Item_Player.SubItems.Add(CStr(Main_Form.Table_Players_2013_OF2.Rows(index_player)("Nom")), Color.Black, Color.Empty, FontBoldListTeam)
        ListPlayers_OF2013.Items.Add(Item_Player)

    End Sub

    ''' <summary>
    ''' Shows the OF2 player picked in ListPlayers_OF2013: identity, teams, positions, face,
    ''' abilities (in the order of tb_abilities_2013) and special abilities.
    ''' </summary>
    Private Sub ListPlayers_OF2013_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ListPlayers_OF2013.SelectedIndexChanged

        ' These boxes are paired by position with the column names in tb_pos_2013. Both must list
        ' positions in the same order, and tb_pos_2013 may not be longer than these 14 boxes.
        Dim Positions_OF2013() As CheckBox = {CheckBox_Player_GK_OF2013, CheckBox_Player_SW_OF2013, CheckBox_Player_CB_OF2013, CheckBox_Player_LB_OF2013, CheckBox_Player_RB_OF2013, CheckBox_Player_DMF_OF2013, CheckBox_Player_CMF_OF2013, CheckBox_Player_LMF_OF2013, CheckBox_Player_RMF_OF2013, CheckBox_Player_AMF_OF2013, CheckBox_Player_LWF_OF2013, CheckBox_Player_RWF_OF2013, CheckBox_Player_SS_OF2013, CheckBox_Player_CF_OF2013}
        ' Labels_Abilities and Columns_Abilities are read in step at the same index and both hold
        ' 29 entries. A label added to one array needs its column added at the same place in the
        ' other.
        Dim Labels_Abilities() As Label = {Label92, Label91, Label90, Label89, Label88, Label87, Label86, Label85, Label84, Label83, Label82, Label81, Label80, Label79, Label78, Label77, Label76, Label75, Label74, Label73, Label72, Label71, Label70, Label69, Label68, Label67, Label12, Label11, Label10}
        Dim Columns_Abilities() As String = {"Attaque", "Defense", "Tete", "PrDribble", "PrPasseCourte", "VtPasseCourte", "PrPasseLongue", "VtPasseLongue", "PrecisionTir", "PrecisionCF", "Effet", "Technique", "PrPiedFaible", "FrPiedFaible", "TechniqueGardien", "Reaction", "Agilite", "VtDribble", "VitesseMaximum", "Equilibre", "ConditionPhysique", "PuissanceTir", "Detente", "FrequenceBlessure", "Agressivite", "Acceleration", "Endurance", "Mental", "Jeud'equipe"}
        ' Labels_Skills and Columns_Skills are paired the same way, with 44 entries each. The loop
        ' bound comes from the label array.
        Dim Labels_Skills() As Label = {Label16, Label17, Label18, Label19, Label20, Label21, Label22, Label23, Label24, Label25, Label26, Label27, Label28, Label29, Label30, Label31, Label32, Label33, Label34, Label35, Label36, Label37, Label38, Label39, Label40, Label41, Label44, Label45, Label46, Label47, Label48, Label49, Label50, Label51, Label52, Label53, Label54, Label55, Label56, Label57, Label58, Label59, Label60, Label61}
        Dim Columns_Skills() As String = {"P01", "P02", "P03", "P04", "P05", "P06", "P07", "P08", "P09", "P10", "P11", "P12", "P13", "P14", "P15", "P16", "P17", "P18", "Passesanscontrole", "Exterieur", "ToucheLongue", "S04", "S05", "S06", "S07", "S08", "S09", "S10", "S11", "S12", "S13", "S14", "S15", "S16", "S17", "S18", "S19", "S20", "S21", "S22", "S23", "S24", "S25", "S26"}

        ' When the selection is removed, this loop does not run and the previous player's values
        ' stay on screen. If several items are selected, the last one shown wins.
        For Each Item_Player As ListViewItem In ListPlayers_OF2013.SelectedItems

            ' The Tag holds the row number written by Afficher_ListPlayer_OF2013, not a PlayerID.
            Dim Joueur As DataRow = Main_Form.Table_Players_2013_OF2.Rows(CInt(Item_Player.Tag))
            Dim dv13 As New DataView(Main_Form.Table_Nationalites_2013)
            dv13.Sort = "ID"
            ' I5 is -1 for an unknown nationality, and the raw nationality value is then shown
            ' instead of the English name.
            Dim I5 As Integer = dv13.Find(Joueur("Nationalite"))

            TextBox_Player_Index_OF2013.Text = CStr(Joueur("Index"))
            TextBox_Player_ID_OF2013.Text = CStr(Joueur("PlayerID"))
            TextBox_Player_Name_OF2013.Text = CStr(Joueur("Nom"))
            TextBox_Player_ShirtName_OF2013.Text = CStr(Joueur("NomDos"))
            TextBox_Player_Spacing_OF2013.Text = CStr(Joueur("EspacementLettre"))
            TextBox_Player_Age_OF2013.Text = CStr(Joueur("Age"))
            If I5 >= 0 Then TextBox_Player_Nationality_OF2013.Text = dv13(I5)("Name_English").ToString Else TextBox_Player_Nationality_OF2013.Text = CStr(Joueur("Nationalite"))
            ' The & operator turns the stored number into text, so a height of 180 shows as "180
            ' cm".
            TextBox_Player_Height_OF2013.Text = Joueur("Taille") & " cm"
            TextBox_Player_Weight_OF2013.Text = Joueur("Poids") & " kg"
            TextBox_Player_StrongerFoot_OF2013.Text = CStr(Joueur("PiedFort"))
            TextBox_Player_FavouredSide_OF2013.Text = CStr(Joueur("CotePrefere"))
            TextBox_Player_RegisteredPosition_OF2013.Text = CStr(Joueur("PositionEnregistree"))

            ' Team, SelNat, Classic and Other hold the Order_Base of the OF2 team, -1 for none.
            TextBox_Player_Club_OF2013.Text = Nom_Equipe_OF2_2013(CInt(Joueur("Team")))
            TextBox_Player_Club_NB_OF2013.Text = CStr(Joueur("NumeroClub"))
            TextBox_Player_NationalTeam_OF2013.Text = Nom_Equipe_OF2_2013(CInt(Joueur("SelNat")))
            TextBox_Player_NationalTeam_NB_OF2013.Text = CStr(Joueur("NumeroSelNat"))
            TextBox_Player_ClassicTeam_OF2013.Text = Nom_Equipe_OF2_2013(CInt(Joueur("Classic")))
            TextBox_Player_ClassicTeam_NB_OF2013.Text = CStr(Joueur("NumeroClassic"))
            TextBox_Player_OtherTeam_OF2013.Text = Nom_Equipe_OF2_2013(CInt(Joueur("Other")))
            TextBox_Player_OtherTeam_NB_OF2013.Text = CStr(Joueur("Numero_Other"))

            ' A nonzero value in a position column ticks that position's box.
            For i As Integer = 0 To tb_pos_2013.Length - 1
                Positions_OF2013(i).Checked = CBool(Joueur(tb_pos_2013(i)))
            Next

            Label_Face_Mode_OF2013.Text = "Face mode : " & Joueur("FaceMode").ToString
            Label_Face_Slot_OF2013.Text = "Face slot : " & Joueur("FaceSlot").ToString
            ' Face slot and hair slot are shown as a single pair. For example, face slot 12 with
            ' hair slot 40 shows "12/40".
            TextBox2.Text = Joueur("FaceSlot").ToString & "/" & Joueur("HairSlot").ToString

            For i As Integer = 0 To Labels_Abilities.Length - 1
                Labels_Abilities(i).Text = CStr(Joueur(Columns_Abilities(i)))
            Next
            ' Runs only after every ability label has been filled, because the colouring reads the
            ' values shown.
            AffichageCouleurTextbox_OF2013()

            ' A special ability the player has shows enabled.
            For i As Integer = 0 To Labels_Skills.Length - 1
                ' CBool turns any nonzero stored value into True, which shows the label enabled.
                Labels_Skills(i).Enabled = CBool(Joueur(Columns_Skills(i)))
            Next
        Next

    End Sub

    ''' <summary>
    ''' Teamname1 of the OF2 team whose Order_Base is given, "" for -1 or an unknown team.
    ''' </summary>
    Private Function Nom_Equipe_OF2_2013(ByVal Order_Base As Integer) As String
        ' A linear scan where the first team with a matching Order_Base wins. A value that no team
        ' holds, such as -1, falls through and returns "".
        For Each Equipe As DataRow In Main_Form.Table_Teams_2013_OF2.Rows
            If CInt(Equipe("Order_Base")) = Order_Base Then Return CStr(Equipe("Teamname1"))
        Next
        Return ""
    End Function

#End Region

#Region "ListView1 DragDrop"

    ''' <summary>
    ''' Mirror of ListView2_DragDrop: a drop onto team 1 from the pool, from team 2 (an OF team, or
    ''' an OF2 team whose player is first found or imported in the OF) or from team 1 itself. The
    ''' target row is ListView1's selected row, or the row under the drop point when none is
    ''' selected; with Ctrl (ctrlPress 1) the player goes into the first empty row.
    ''' </summary>
    Private Sub ListView1_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles ListView1.DragDrop

        ' Drops that carry anything other than a ListViewItem are ignored. The source list is not
        ' read from the data; it is worked out below from whichever control has focus.
        If Not e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", False) Then Exit Sub
        Dim A As ListViewItem = CType(e.Data.GetData("System.Windows.Forms.ListViewItem"), ListViewItem)
        ' rowsrc is the dragged item's position in its own list. Each source block below reads it
        ' against its own backing table.
        Dim rowsrc As Integer = A.Index
        Dim Tmp1 As DataTable = Main_Form.TableFormationTmp1_2013
        Dim Tmp2 As DataTable = Main_Form.TableFormationTmp2_2013
        Dim Team2_Changed As Boolean = False

        Dim row1 As Integer = -1
        ' e.X and e.Y are screen coordinates, so they are converted to ListView1 client
        ' coordinates before the hit test.
        Dim Sous As ListViewItem = ListView1.GetItemAt(ListView1.PointToClient(New Point(e.X, e.Y)).X, ListView1.PointToClient(New Point(e.X, e.Y)).Y)
        ' Target order: with Ctrl, the first empty row of team 1; otherwise ListView1's selected
        ' row; otherwise the row under the cursor. If all three fail, row1 stays -1.
        If ctrlPress = 1 Then
            row1 = FirstEmptyRow(Tmp1)
        ElseIf ListView1.SelectedIndices.Count > 0 Then
            row1 = ListView1.SelectedIndices(0)
        ElseIf Sous IsNot Nothing Then
            row1 = Sous.Index
        End If
        ' Only an Add from an OF team 2 needs no target row; a full team 1 takes no player.
        If row1 < 0 And Not (ListView2.Focused And RBtnAjout.Checked And ComboBox_Show_OF2_ListTeam2.SelectedItem = "[PES 2013] OF") Then Exit Sub

        ' Focus tells which list the drag started from. The three source blocks are separate If
        ' statements and expect only one of those controls to have focus.
        If ListPlayer.Focused Then
            Dim indexreel_Player As Integer
            ' The pool's display mode decides which table rowsrc refers to. For example, in mode 3
            ' rowsrc is a row of TableFormationListPlayer_2013_Bis, and in mode 11 it is a row of
            ' tableSearch.
            Select Case ToolStripComboBox1.SelectedIndex
                Case 0, 1, 2, 4, 5, 6, 7, 8, 12
                    indexreel_Player = CInt(vue_triee_Players(rowsrc)("Index"))
                Case 3
                    indexreel_Player = CInt(TableFormationListPlayer_2013_Bis.Rows(rowsrc)("Index"))
                Case 9
                    indexreel_Player = CInt(tableDuplicate.Rows(rowsrc)("Index"))
                Case 10
                    indexreel_Player = CInt(tableDuplicate2.Rows(rowsrc)("Index"))
                Case 11
                    indexreel_Player = CInt(tableSearch.Rows(rowsrc)("Index"))
            End Select
            ' Players taken from the pool get the shirt number 32, as in team 2.
            Ecrire_Ligne_Formation(Tmp1, row1, Main_Form.Table_Players_2013.Rows(indexreel_Player)("Nom"), 32, Main_Form.Table_Players_2013.Rows(indexreel_Player)("PlayerID"), indexreel_Player)
        End If

        If ListView2.Focused Then
            Select Case ComboBox_Show_OF2_ListTeam2.SelectedItem
                Case "[PES 2013] OF"
                    Dim Src As DataRow = Tmp2.Rows(rowsrc)
                    ' The source values are copied before any write, because an exchange
                    ' overwrites row rowsrc of team 2 first.
                    Dim Nom As Object = Src("Nom"), NUM As Object = Src("N°"), DQ As Object = Src("IDJoueur"), Index As Object = Src("Index")
                    ' An exchange swaps the two slots. For example, team 2 slot 3 and team 1 slot
                    ' 0 trade name, shirt number, ID and index.
                    If RBtnEchange.Checked Then
                        Ecrire_Ligne_Formation(Tmp2, rowsrc, Tmp1.Rows(row1)("Nom"), Tmp1.Rows(row1)("N°"), Tmp1.Rows(row1)("IDJoueur"), Tmp1.Rows(row1)("Index"))
                        Ecrire_Ligne_Formation(Tmp1, row1, Nom, NUM, DQ, Index)
                    End If
                    ' Replace writes into row1. Add goes ahead only when team 1 has an empty row
                    ' and moves the target to the first one. In both cases the source slot in team
                    ' 2 is then emptied.
                    If RBtnRemplace.Checked Or (RBtnAjout.Checked AndAlso FirstEmptyRow(Tmp1) >= 0) Then
                        If RBtnAjout.Checked Then row1 = FirstEmptyRow(Tmp1)
                        Ecrire_Ligne_Formation(Tmp1, row1, Nom, NUM, DQ, Index)
                        If CheckBoxAS.Checked Then
                            ' With CheckBoxAS ticked, autosub deals with the emptied slot.
                            ' Otherwise the slot is blanked with an empty name, number 255 and
                            ' zero IDs.
                            autosub(Tmp2, rowsrc, Index_Team2_Transfer_Tab)
                        Else
                            Ecrire_Ligne_Formation(Tmp2, rowsrc, "", 255, 0, 0)
                        End If
                    End If
                    ' This is set whichever button is checked, so team 2 is saved and reloaded
                    ' below. The OF2 branch never sets it, so an OF2 team 2 is never rewritten.
                    Team2_Changed = True

                Case "[PES 2013] OF2"
                    ' The OF2 squad is read from TableFormationTmp_OF2_2013. Only team 1 is
                    ' written in this branch.
                    Dim Src As DataRow = Main_Form.TableFormationTmp_OF2_2013.Rows(rowsrc)
                    Dim Index_OF2 As Integer = CInt(Src("Index"))
                    ' An Index of 0 or less is an empty slot. Leaving here also skips every save
                    ' and refresh below.
                    If Index_OF2 <= 0 Then Exit Sub
                    ' A result of 0 means no existing OF1 player should be used, so the OF2 player
                    ' has to be imported.
                    Dim IDJoueur As Integer = Find_Player_Existe_Deja_2013(CInt(Src("IDJoueur")))
                    Dim Joueurs As New DataView(Main_Form.Table_Players_2013)
                    If IDJoueur = 0 Then
                        ' The OF2 player goes into the first free edited player, as in a team import.
                        Joueurs.Sort = "Nom ASC"
                        ' Only rows with a positive PlayerID other than 4294967295 and a
                        ' placeholder name count as free. Sorting on Nom decides which free player
                        ' is used first.
                        Joueurs.RowFilter = "PlayerID <> 4294967295 and PlayerID >0 and (Nom = ' ' or Nom = '[Added Player]')"
                        ' When there is no free player, the user is told and nothing in either
                        ' team changes.
                        If Joueurs.Count = 0 Then
                            MessageBox.Show("You don't have enought free players to make this operation !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Exit Sub
                        End If
                    Else
                        ' The PlayerID came from a row of this same table, so the filtered view
                        ' holds at least one row.
                        Joueurs.RowFilter = "PlayerID = " & IDJoueur
                    End If
                    ' Read before the import, which renames the free player out of the view.
                    Dim Index_OF1 As Integer = CInt(Joueurs(0)("Index"))
                    ' An existing OF1 player is placed in the team unchanged. Only a free player
                    ' receives the OF2 data.
                    If IDJoueur = 0 Then Import_Datas_Players_OF2013(Index_OF1, Index_OF2)
                    Dim Joueur_OF1 As DataRow = Main_Form.Table_Players_2013.Rows(Index_OF1)
                    ' The shirt number comes from the OF2 slot. Name, PlayerID and Index come from
                    ' the OF1 row, read after the import.
                    Ecrire_Ligne_Formation(Tmp1, row1, Joueur_OF1("Nom"), Src("N°"), Joueur_OF1("PlayerID"), Index_OF1)
            End Select
        End If

        If ListView1.Focused Then
            ' Reordering inside team 1: the two rows are swapped.
            Dim Src As DataRow = Tmp1.Rows(rowsrc)
            Dim Nom As Object = Src("Nom"), NUM As Object = Src("N°"), DQ As Object = Src("IDJoueur"), Index As Object = Src("Index")
            Ecrire_Ligne_Formation(Tmp1, rowsrc, Tmp1.Rows(row1)("Nom"), Tmp1.Rows(row1)("N°"), Tmp1.Rows(row1)("IDJoueur"), Tmp1.Rows(row1)("Index"))
            Ecrire_Ligne_Formation(Tmp1, row1, Nom, NUM, DQ, Index)
        End If

        ' Team 1 is saved before it is reloaded at the end, so the reload shows the new order.
        ' When both sides show the same team, the team 2 save is skipped and only the team 1 save
        ' stands.
        Call SaveTeamdansTableFormationTMP1(Index_Team1_Transfer_Tab)
        If Team2_Changed Then
            If Index_Team1_Transfer_Tab <> Index_Team2_Transfer_Tab Then
                Call SaveTeamdansTableFormationTMP2(Index_Team2_Transfer_Tab)
            End If
            ' Team 2 is reloaded from the OF1 data even when it was shown in another way before
            ' the drop.
            Call ChargerTeamdansTableFormationTMP2_2013_OF1(Index_Team2_Transfer_Tab)
            Call AfficherListTeam2_2013_OF1(Index_Team2_Transfer_Tab)
            Call AfficherNbJoueurListTeam2()
        End If

        ' Reloading and redrawing team 1 last means the list reflects what was just saved.
        Call ChargerTeamdansTableFormationTMP1(Index_Team1_Transfer_Tab)
        Call AfficherListTeam1()
        Call AfficherNbJoueurListTeam1()

        ' The players form is told to look up team and club memberships again after the change.
        Players_2013_Form.FindPlayerInTeamAndClub()

    End Sub

    ''' <summary>
    ''' Writes the four slot columns of one formation row. row must be a valid row, so a target of
    ''' -1 throws. Swaps call it twice, once for each side.
    ''' </summary>
    Private Sub Ecrire_Ligne_Formation(ByVal Table As DataTable, ByVal row As Integer, ByVal Nom As Object, ByVal NUM As Object, ByVal DQ As Object, ByVal Index As Object)
        Table.Rows(row)("Nom") = Nom
        Table.Rows(row)("N°") = NUM
        Table.Rows(row)("IDJoueur") = DQ
        Table.Rows(row)("Index") = Index
    End Sub

#End Region

#Region "Import Players OF2 2013"

    ''' <summary>
    ''' Returns the PlayerID of the OF1 player who is the OF2 player IDPlayer_OF2, or 0 when there is
    ''' none and the OF2 player has to be imported. Only with "Use the OF1 player if he exists"
    ''' ticked: the OF1 player must match on every ticked criterion of GroupBox7, or on the PlayerID
    ''' when none is ticked.
    ''' </summary>
    Private Function Find_Player_Existe_Deja_2013(ByVal IDPlayer_OF2 As Integer) As Integer

        ' A result of 0 sends the caller to import. That happens when matching is switched off or
        ' the OF2 ID is 0 or below.
        If Not CheckBox_Imported_Player_Exist_OF1_OF2013.Checked Or IDPlayer_OF2 <= 0 Then Return 0

        Dim Joueur_OF2 As DataRow = Nothing
        ' The first OF2 row with this PlayerID is the one compared. CLng is used so large IDs
        ' convert without overflow.
        For Each Joueur As DataRow In Main_Form.Table_Players_2013_OF2.Rows
            If CLng(Joueur("PlayerID")) = IDPlayer_OF2 Then
                Joueur_OF2 = Joueur
                Exit For
            End If
        Next
        If Joueur_OF2 Is Nothing Then Return 0

        Dim Criteres As New List(Of String)
        If CheckBox_Existing_Players_Names_2013.Checked Then Criteres.Add("Nom")
        If CheckBox_Existing_Players_Nationality_2013.Checked Then Criteres.Add("Nationalite")
        If CheckBox_Existing_Players_Age_2013.Checked Then Criteres.Add("Age")
        If CheckBox_Existing_Players_Height_2013.Checked Then Criteres.Add("Taille")
        If CheckBox_Existing_Players_Weight_2013.Checked Then Criteres.Add("Poids")
        If CheckBox_Existing_Players_Position_2013.Checked Then Criteres.Add("PositionEnregistree")
        ' With no criterion ticked, the players are matched on PlayerID alone.
        If Criteres.Count = 0 Then Criteres.Add("PlayerID")

        For Each Joueur As DataRow In Main_Form.Table_Players_2013.Rows
            ' OF1 rows with a PlayerID of 0 or less, or equal to 4294967295, are never matched.
            If CLng(Joueur("PlayerID")) > 0 And CLng(Joueur("PlayerID")) <> 4294967295 Then
                Dim Pareil As Boolean = True
                For Each Critere As String In Criteres
                    ' Values are compared as text, so an Age of 25 matches "25". A single
                    ' differing criterion rejects the row.
                    If Joueur(Critere).ToString <> Joueur_OF2(Critere).ToString Then
                        Pareil = False
                        Exit For
                    End If
                Next
                ' The first OF1 row in table order that passes every criterion is returned, even
                ' if later rows would match too.
                If Pareil Then Return CInt(Joueur("PlayerID"))
            End If
        Next
        Return 0

    End Function

    ''' <summary>
    ''' Copies the groups ticked in GroupBox8 from row Index_PlayerOF2 of Table_Players_2013_OF2 onto
    ''' row Index_PlayerOF1 of Table_Players_2013, with the same groups as Players_2013_Form's
    ''' Copy_Player. Index 0 is an empty slot and copies nothing.
    ''' </summary>
    Private Sub Import_Datas_Players_OF2013(ByVal Index_PlayerOF1 As Integer, ByVal Index_PlayerOF2 As Integer)

        ' Row 0 on either side counts as an empty slot, and nothing is copied.
        If Index_PlayerOF1 <= 0 Or Index_PlayerOF2 <= 0 Then Exit Sub
        Dim Dest As DataRow = Main_Form.Table_Players_2013.Rows(Index_PlayerOF1)
        Dim Ini As DataRow = Main_Form.Table_Players_2013_OF2.Rows(Index_PlayerOF2)
        ' Columns are collected group by group from the ticked boxes. With no box ticked the list
        ' stays empty and the row is left unchanged.
        Dim Colonnes As New List(Of String)

        If CheckBox_Import_Player_Name_OF2013.Checked Then
            Colonnes.AddRange({"Nom", "NomDos", "Commentaire", "EspacementLettre"})
        End If
        If CheckBox_Import_Basic_OF2013.Checked Then
            Colonnes.AddRange({"Nationalite", "Age", "PiedFort", "FrequenceBlessure", "TypedeProgression", "Attack_Level", "Reputation"})
        End If
        If CheckBox_Import_Positions_OF2013.Checked Then
            Colonnes.AddRange({"CF", "SS", "RWF", "LWF", "AMF", "RMF", "LMF", "CMF", "DMF", "RB", "LB", "CB", "SW", "GK", "Coteprefere", "Positionenregistree"})
        End If
        If CheckBox_Import_Abilities_OF2013.Checked Then
            Colonnes.AddRange({"Attaque", "Defense", "Equilibre", "ConditionPhysique", "VitesseMaximum", "Acceleration", "Reaction", "Agilite", "PrDribble", "VtDribble", "PrPasseCourte", "VtPasseCourte", "PrPasseLongue", "VtPasseLongue", "PrecisionTir", "PuissanceTir", "TechniqueTir", "PrecisionCF", "Effet", "Tete", "Detente", "Technique", "Agressivite", "Mental", "TechniqueGardien", "Jeud'equipe", "Endurance", "PrPiedFaible", "FrPiedFaible"})
        End If
        If CheckBox_Import_Player_Index_OF2013.Checked Then
            Colonnes.AddRange({"P01", "P02", "P03", "P04", "P05", "P06", "P07", "P08", "P09", "P10", "P11", "P12", "P13", "P14", "P15", "P16", "P17", "P18", "PasseSansControle", "Exterieur", "ToucheLongue", "S04", "S05", "S06", "S07", "S08", "S09", "S10", "S11", "S12", "S13", "S14", "S15", "S16", "S17", "S18", "S19", "S20", "S21", "S22", "S23", "S24", "S25", "S26"})
        End If
        If CheckBox_Import_Appearance_OF2013.Checked Then
            Colonnes.AddRange({"FaceMode", "LinkingFace", "LinkingHair", "FaceSlot", "Hairslot", "HairMode", "Hair_Color1_R", "Hair_Color2_G", "Hair_Color3_B", "Accessory_Hair_Color1_R", "Accessory_Hair_Color2_G", "Accessory_Hair_Color3_B"})
        End If
        If CheckBox_Import_Physique_OF2013.Checked Then
            Colonnes.AddRange({"SkinColor", "SkinTexture", "Wrinkles", "Facial_Build", "Jaw_Width_Height", "Jaw_Width_Width", "Cheekbone_Size", "Cheek_Size", "Face_Size", "Face_Position", "Forehead", "Eyebrow_Shape", "Eyebrow_Thickness", "Eyebrow_Type", "Brows_Darkness", "Brows_Angle", "Brows_Height", "Eyebrow_Spacing", "Brow_Lenght", "Brows_Depth_Forehead", "Eyebrow_Color1_R", "Eyebrow_Color2_G", "Eyebrow_Color3_B", "Eyes", "Bottom_Eyelid", "Eye_Shape", "Eye_Size_Upper", "Eye_Size_Lower", "Eye_Width", "Eye_Position_Height", "Eye_Position_Distance", "Inner_Eye_Corner", "Eye_Corner", "Eyes_Depth", "Eyes_Pupil_Size", "Eyes_Pupil_Position_Vertical", "Eyes_Pupil_Position_Horizontal", "Eyes_Color1", "Eyes_Color2", "Ear_Shape", "Ears_Size_Lenght", "Ears_Size_Width", "Nose_Depth_Size1", "Nose_Depth_Size2", "Nasal_Bridge_Width_Lenght", "Nasal_Bridge_Width_Width", "Nasal_Bridge", "Nose_Angle", "Nostril_Shape_Angle", "Nostril_Shape_Thickness", "Nostril_Size", "Mouth_Type", "Mouth_Width", "Mouth_Position", "Mouth_Depth_Lip_Protusion", "Mouth_Depth", "Mouth_Upper_Lip_Thickness", "Mouth_Upper_Lip_Shape", "Mouth_Lower_Lip_Thickness", "Mouth_Lower_Lip_Shape", "Mouth_Shape", "Jaw_Lenght", "Jaw_Width", "Jaw_Depth", "Jaw_Neck_Line", "Beard_Type", "Beard_Darkness", "Beard_Color1_R", "Beard_Color2_G", "Beard_Color3_B", "Taille", "Poids", "NeckLength", "NeckWidth", "ShoulderHeight", "ShoulderWidth", "Chest", "Waist", "Arm", "LegCirc", "Calf", "LegLength", "HeadLength", "HeadWidth", "HeadDepth"})
        End If
        If CheckBox_Import_Accessories_OF2013.Checked Then
            Colonnes.AddRange({"Boots", "Gloves", "FBR", "CFBR", "FBL", "CFBL", "WBR", "CWBR", "WBL", "CWBL", "UnderShort", "ColorUnderShort", "Tape", "UniformSocks", "UniformSleeves", "Untucked", "Tight_kit", "Inners"})
        End If
        If CheckBox_Import_Motions_OF2013.Checked Then
            Colonnes.AddRange({"MouvDribble", "CoupFranc", "TirauBut", "Degagement", "Danseapresbut1", "Danseapresbut2"})
        End If

        ' Every name in the list must exist in both tables, or the DataRow lookup throws partway
        ' through the copy.
        For Each Colonne As String In Colonnes
            Dest(Colonne) = Ini(Colonne)
        Next

        ' The extra year is added only when the basic group, which holds Age, was copied. For
        ' example, an OF2 age of 24 becomes 25.
        If CheckBox_Import_Basic_OF2013.Checked And CheckBox_Add_1_Year_OF2013.Checked Then
            Dest("Age") = CInt(Dest("Age")) + 1
        End If
        ' A special face points at a face slot of the OF2; the built face uses the copied features.
        If CheckBox_Import_Appearance_OF2013.Checked And CheckBox_Face_Built_OF2013.Checked And Dest("FaceMode").ToString = "Special" Then
            Dest("FaceMode") = "Build"
        End If

    End Sub

#End Region

#Region "Couleurs Player 2"

    ''' <summary>
    ''' Same colours as AffichageCouleurTextboxPlayer1, on the boxes of the player of team 2.
    ''' </summary>
    Private Sub AffichageCouleurTextboxPlayer2()

        ' The 26 ability boxes are coloured by band: 95 to 99 red, 90 to 94 orange, 80 to 89
        ' yellow, 75 to 79 green-yellow, and anything below 75 white. Each box must hold integer
        ' text, or CInt throws.
        For Each Box As TextBox In {TextBox163, TextBox162, TextBox161, TextBox160, TextBox159, TextBox158, TextBox157, TextBox156, TextBox155, TextBox154, TextBox153, TextBox152, TextBox151, TextBox150, TextBox149, TextBox148, TextBox147, TextBox146, TextBox145, TextBox144, TextBox143, TextBox142, TextBox141, TextBox140, TextBox139, TextBox138}
            If CInt(Box.Text) > 94 And CInt(Box.Text) < 100 Then
                Box.BackColor = System.Drawing.Color.Red
            ElseIf CInt(Box.Text) < 95 And CInt(Box.Text) > 89 Then
                Box.BackColor = System.Drawing.Color.Orange
            ElseIf CInt(Box.Text) < 90 And CInt(Box.Text) > 79 Then
                Box.BackColor = System.Drawing.Color.Yellow
            ElseIf CInt(Box.Text) < 80 And CInt(Box.Text) > 74 Then
                Box.BackColor = System.Drawing.Color.GreenYellow
            Else
                Box.BackColor = System.Drawing.Color.White
            End If
        Next

        ' These three boxes take 8 as red and 7 as orange; any other value is white.
        For Each Box As TextBox In {TextBox137, TextBox136, TextBox135}
            If CInt(Box.Text) = 8 Then
                Box.BackColor = System.Drawing.Color.Red
            ElseIf CInt(Box.Text) = 7 Then
                Box.BackColor = System.Drawing.Color.Orange
            Else
                Box.BackColor = System.Drawing.Color.White
            End If
        Next

        ' TextBox31 takes 3 as red and 2 as orange; any other value is white.
        If CInt(TextBox31.Text) = 3 Then
            TextBox31.BackColor = System.Drawing.Color.Red
        ElseIf CInt(TextBox31.Text) = 2 Then
            TextBox31.BackColor = System.Drawing.Color.Orange
        Else
            TextBox31.BackColor = System.Drawing.Color.White
        End If

    End Sub

#End Region

#Region "Tri Teams 2 OF2 2011"

    ''' <summary>
    ''' Tri_Teams_2_OF2_2013 for the teams of a PES 2011 OF2 (Table_Teams_2011): fills ComboLST2
    ''' with the teams whose Index (Order_Base in the OF modes) lies in ID_Start..ID_End.
    ''' </summary>
    Sub Tri_Teams_2_OF2_2011(ByVal ID_Start As Integer, ByVal ID_End As Integer)

        ' DB and kitserver modes key teams on Index, and the OF modes key them on Order_Base. Any
        ' other mode leaves ComboLST2 as it was.
        Dim Cle As String
        Select Case Parametres_Generaux.EDIT_MODE
            Case "DB_MODE", "KITSERVER_MODE" : Cle = "Index"
            Case "OF_MODE", "OF_KITSERVER_MODE" : Cle = "Order_Base"
            Case Else : Exit Sub
        End Select

        Dim Colonne As String
        ' The name column follows the OF language. For example, "French" reads TeamName_French. An
        ' unlisted language leaves Colonne empty.
        Select Case Parametres_Generaux.Language_OF
            Case "English" : Colonne = "TeamName1"
            Case "Unknown" : Colonne = "TeamName_Unk"
            Case "French", "German", "Italian", "Spanish", "Japanese", "Korean", "Chinese", "USA", "Polish", "Portugues", "Mexican", "Russian", "Greek", "Swedish", "Dutch", "Brasilian", "Turkish"
                Colonne = "TeamName_" & Parametres_Generaux.Language_OF
            Case Else : Colonne = ""
        End Select

        ' The view is stored in vue_triee_Teams_2, so ComboLST2 item n lines up with row n of this
        ' sorted view.
        Me.ComboLST2.Items.Clear()
        vue_triee_Teams_2 = New DataView(Parametres_Generaux.Main_Form.Table_Teams_2011)
        vue_triee_Teams_2.Sort = Cle & " ASC"
        ' Both bounds are inclusive. For example, 34 to 47 keeps 14 teams.
        vue_triee_Teams_2.RowFilter = Cle & " >=  '" & CStr(ID_Start) & "' and " & Cle & " <=  '" & CStr(ID_End) & "' "

        ' With no usable name column, ComboLST2 stays empty even though the view is built.
        If Colonne = "" Then Exit Sub
        For I As Integer = 0 To vue_triee_Teams_2.Count - 1
            ' The team's Index is used as its row position in Table_Teams_2011, so the two must
            ' agree.
            Dim ID As Integer = vue_triee_Teams_2(I)("Index")
            ' A team with an empty name is listed as "unnamed_team_ " followed by its Index, for
            ' example "unnamed_team_ 57".
            If Parametres_Generaux.Main_Form.Table_Teams_2011.Rows(ID)(Colonne) = "" Then
                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
            Else
                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2011.Rows(ID)(Colonne))
            End If
        Next

    End Sub

#End Region

End Class

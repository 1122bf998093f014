' Writes the editor's controls back into Main_Form.Table_Players_2013 for the player picked in
' ToolStripListPlayer. Each of the three button handlers first turns the list position into a
' table row number. It does this by reading the "Index" column of whichever source backs the list
' mode chosen in ToolStripComboBox1, then calls a writer that copies control values into that row.
' The skills handler can refuse the whole save while the card-limit check is on. The basic-info
' and appearance handlers then rebuild the player list and restore the selection so the edited
' player stays shown.
Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the identity, position and accessory fields of the selected player. The row lookup and
    ''' both writes happen before AfficherListPlayer, so they use the list as it was when the button
    ''' was clicked. With nothing selected (PListIndex = -1) no row is written, but the list is
    ''' still rebuilt and the status line is left as it was.
    ''' </summary>
    Private Sub BtnSave_Basic_Infos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSave_Basic_Infos.Click
        '******************************************************************************************************
        '         SAUVEGARDE DANS LE TABLEAU _Players_2013 des informations particulieres du joueur
        '*******************************************************************************************************
        Dim SelectedList As Integer = ToolStripComboBox1.SelectedIndex
        ' PListIndex is a position in the visible list, not a row of Table_Players_2013; the
        ' Select Case below converts it.
        Dim PListIndex As Integer = ToolStripListPlayer.SelectedIndex
        Dim SelectedPlayer As Integer = ToolStripComboSelec.SelectedIndex
        '**********************************************************************
        'Trouver l'index du joueur dans la table _Players_2013
        '**********************************************************************
        Dim Player_Index As Integer = -1
        ' The list mode decides which source the visible list was filled from, so the same
        ' position must be read from that source. Modes 0, 1, 2, 4 to 8 and 12 share vue_triee, 3
        ' uses TableFormationListPlayer_2013, 9 tableDuplicate, 10 tableDuplicate2 and 11
        ' tableSearch. Any other mode, including -1 when no mode is chosen, matches no Case and
        ' nothing is saved.
        Select Case SelectedList
            Case 0, 1, 2, 4, 5, 6, 7, 8, 12
                'Afficher les joueurs de type Starter Player dans une liste triée
                If PListIndex >= 0 Then
                    ' The "Index" column holds the player's row number in Table_Players_2013, and
                    ' Save_Basic_Infos and Save_Accessories use it directly as Rows(SI). Example:
                    ' if position 4 of the sorted list carries Index 1203, row 1203 is
                    ' overwritten, so Index has to equal the row's position in that table.
                    Player_Index = vue_triee.Item(PListIndex).Item("Index")
                    '************************
                    'Basic Infos
                    '************************
                    Save_Basic_Infos(Player_Index)
                    '************************
                    'Accessories
                    '************************
                    Save_Accessories(Player_Index)
                End If
            ' Mode 3 reads the formation table at the same list position, so the visible list must
            ' show that table's rows in the same order.
            Case 3
                If PListIndex >= 0 Then
                    '*************************************************************************
                    'Retrouver l'index du joueur dans _Players_2013 à partir de son nom
                    '*************************************************************************
                    Player_Index = Main_Form.TableFormationListPlayer_2013.Rows(PListIndex).Item("Index")
                    '************************
                    'Basic Infos
                    '************************
                    Save_Basic_Infos(Player_Index)
                    '************************
                    'Accessories
                    '************************
                    Save_Accessories(Player_Index)
                End If
            Case 9
                If PListIndex >= 0 Then
                    '*************************************************************************
                    'Retrouver l'index du joueur dans _Players_2013 à partir de son nom
                    '*************************************************************************
                    Player_Index = tableDuplicate.Rows(PListIndex).Item("Index")
                    ' In every branch Save_Basic_Infos runs before Save_Accessories on the same
                    ' row number.
                    Save_Basic_Infos(Player_Index)
                    '************************
                    'Accessories
                    '************************
                    Save_Accessories(Player_Index)
                End If
            Case 10
                If PListIndex >= 0 Then
                    '*************************************************************************
                    'Retrouver l'index du joueur dans _Players_2013 à partir de son nom
                    '*************************************************************************
                    Player_Index = tableDuplicate2.Rows(PListIndex).Item("Index")
                    '************************
                    'Basic Infos
                    '************************
                    Save_Basic_Infos(Player_Index)
                    '************************
                    'Accessories
                    '************************
                    Save_Accessories(Player_Index)
                End If
            ' Search results carry the source row number in "Index", so editing a search hit
            ' writes to the player's own row in Table_Players_2013.
            Case 11 'Recherche
                If PListIndex >= 0 Then
                    '*************************************************************************
                    'Retrouver l'index du joueur dans _Players_2013 à partir de son nom
                    '*************************************************************************
                    Player_Index = tableSearch.Rows(PListIndex).Item("Index")
                    '************************
                    'Basic Infos
                    '************************
                    Save_Basic_Infos(Player_Index)
                    '************************
                    'Accessories
                    '************************
                    Save_Accessories(Player_Index)
                End If
        End Select
        '**********************************************************
        'Mise à jour de la listPlayer lors de la sauvegarde
        '**********************************************************
        AfficherListPlayer()
        '***********************************************************************************************************
        'Après la mise à jours des joueurs, sélectionner l'index du joueur pour éviter qu'il soit perdu et masqué
        '***********************************************************************************************************
        If ToolStripComboBox1.SelectedIndex = 1 Then
            ' In mode 1 the rebuilt list is sorted and the saved player may have moved, so the
            ' position is looked up by PlayerName in vue_triee instead of reusing the old one; the
            ' Find result is assigned as it is, including when nothing is found.
            Dim index_triee As Integer = vue_triee.Find(Me.PlayerName)
            ToolStripListPlayer.SelectedIndex = index_triee
        Else
            ' Other modes put the selection back at the position kept in ListIndex, so the same
            ' entry is highlighted again after the rebuild.
            ToolStripListPlayer.SelectedIndex = ListIndex
        End If
        '***********************************************************************************************************
        'Actualiser la liste des joueurs libres
        '***********************************************************************************************************
        AfficherFreePlayer()
        ' The status line reads "Nom" after Save_Basic_Infos wrote it, so it shows the name just
        ' entered; it is skipped when no row was found.
        If Player_Index >= 0 Then ToolStripStatusLabel1.Text = Main_Form.Table_Players_2013.Rows(Player_Index).Item("Nom") & " Player profile save !"
    End Sub
    ''' <summary>
    ''' Copies the Basic Infos controls into row SI of Table_Players_2013. Columns are assigned one
    ''' by one with no rollback, so an exception on a later line leaves the earlier columns already
    ''' changed.
    ''' </summary>
    Private Sub Save_Basic_Infos(ByVal SI As Integer)
        ' Name, Japanese name and back name are stored exactly as typed, empty text included.
        Main_Form.Table_Players_2013.Rows(SI).Item("Nom") = TextNom.Text
        Main_Form.Table_Players_2013.Rows(SI).Item("Japanese_Name") = TextBox_Japanese_Name.Text
        Main_Form.Table_Players_2013.Rows(SI).Item("NomDos") = TextNomDos.Text
        ' The last entry of ComboBoxCommentaire writes the fixed value 4294967295 instead of an ID
        ' from Table_Callnames_2013. When the combo holds no items, Count - 1 is -1 and
        ' SelectedIndex is also -1, so this branch writes the fixed value too.
        If ComboBoxCommentaire.SelectedIndex = ComboBoxCommentaire.Items.Count - 1 Then
            Main_Form.Table_Players_2013.Rows(SI).Item("Commentaire") = 4294967295
        ElseIf ComboBoxCommentaire.SelectedIndex <> -1 Then
            ' Combo entry n must match row n of Table_Callnames_2013. With no entry selected (a
            ' callname ID that the list does not hold), the column keeps the value that was read.
            Main_Form.Table_Players_2013.Rows(SI).Item("Commentaire") = Main_Form.Table_Callnames_2013.Rows(ComboBoxCommentaire.SelectedIndex).Item("ID")
        End If
        ' NumericUpDown values are Decimal; the DataTable column converts them on assignment, and
        ' a value the column type cannot hold raises an exception.
        Main_Form.Table_Players_2013.Rows(SI).Item("EspacementLettre") = NUDSpacing.Value
        ' Combo entry n maps to row n of Table_Nationalites_2013, and the stored value is that
        ' row's ID. This line needs a selection: there is no -1 check here, and Rows(-1) raises an
        ' exception after the fields above are already written.
        Main_Form.Table_Players_2013.Rows(SI).Item("Nationalite") = Main_Form.Table_Nationalites_2013.Rows(ImageComboBox_Nationality_Player.SelectedIndex).Item("ID")
        Main_Form.Table_Players_2013.Rows(SI).Item("Age") = NUDAge.Value
        ' Height is taken from the control's Text rather than Value, so it is the displayed string
        ' that the column converts.
        Main_Form.Table_Players_2013.Rows(SI).Item("Taille") = NUDTaille.Text
        Main_Form.Table_Players_2013.Rows(SI).Item("Poids") = NUDPoids.Value
        ' Strong foot here, and preferred side and registered position below, are stored as the
        ' combo's displayed text, so the column holds the label itself, not an index.
        Main_Form.Table_Players_2013.Rows(SI).Item("PiedFort") = ComboPiedFort.Text
        Main_Form.Table_Players_2013.Rows(SI).Item("Reputation") = NumericUpDownReputation.Value

        ' The growth type is stored as a code, not as the combo index: entries 0 to 5 map to 81,
        ' 55, 9, 51, 8 and 10. For example, picking index 3 stores 51. Any other index, including
        ' -1, matches no Case and the stored code is left as it was.
        Select Case ComboBoxGrowthType.SelectedIndex
            Case 0
                'Physical
                Main_Form.Table_Players_2013.Rows(SI).Item("TypedeProgression") = 81
            Case 1
                'Technical
                Main_Form.Table_Players_2013.Rows(SI).Item("TypedeProgression") = 55
            Case 2
                'Late Blooming
                Main_Form.Table_Players_2013.Rows(SI).Item("TypedeProgression") = 9
            Case 3
                'Early Blooming
                Main_Form.Table_Players_2013.Rows(SI).Item("TypedeProgression") = 51
            Case 4
                'No Growth
                Main_Form.Table_Players_2013.Rows(SI).Item("TypedeProgression") = 8
            Case 5
                'Normal
                Main_Form.Table_Players_2013.Rows(SI).Item("TypedeProgression") = 10
        End Select

        Main_Form.Table_Players_2013.Rows(SI).Item("Coteprefere") = ComboCotePref.Text
        Main_Form.Table_Players_2013.Rows(SI).Item("Positionenregistree") = ComboPosEnreg.Text

        ' Each position checkbox writes its Checked state to the column of the same name. Several
        ' positions can be true at once, and none is compared with ComboPosEnreg.
        Main_Form.Table_Players_2013.Rows(SI).Item("CF") = CheckBox_CF.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("SS") = CheckBox_SS.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("RWF") = CheckBox_RWF.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("LWF") = CheckBox_LWF.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("AMF") = CheckBox_AMF.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("RMF") = CheckBox_RMF.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("LMF") = CheckBox_LMF.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("CMF") = CheckBox_CMF.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("DMF") = CheckBox_DMF.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("LB") = CheckBox_LB.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("RB") = CheckBox_RB.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("CB") = CheckBox_CB.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("SW") = CheckBox_SW.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("GK") = CheckBox_GK.Checked
    End Sub

    ''' <summary>
    ''' Saves attributes, playing styles and skills of the selected player. Before any row is
    ''' touched it can refuse the save because too many cards are ticked, and on refusal nothing in
    ''' the row changes. Unlike the other two handlers, it does not rebuild the player list or
    ''' restore the selection afterwards.
    ''' </summary>
    Private Sub BtnSave_Skills_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSave_Skills.Click

        '******************************************************************************************************
        '       Sauvegarde des statistiques principales et secondaires dans _Players_2013
        '******************************************************************************************************
        Dim SelectedList As Integer = ToolStripComboBox1.SelectedIndex
        Dim PListIndex As Integer = ToolStripListPlayer.SelectedIndex
        ' Stays -1 when no row is picked, which is what the status update at the end checks.
        Dim Player_Index As Integer = -1
        Dim SelectedPlayer As Integer = ToolStripComboSelec.SelectedIndex
        ' Computed before the check so the message can quote it: with 14 cards ticked it is 3.
        ' Below the limit it is zero or negative, and the message never shows it then.
        Dim Number_Excess_Cards As Integer = Count_Cards - 11
        ' When Check_Player_Cards_Limitation is False the empty False case falls through and the
        ' save always goes on.
        Select Case Check_Player_Cards_Limitation
            Case False
            Case True
                ' Only counts of 12 or more stop the save; exactly 11 passes because the test is >
                ' 11.
                If Count_Cards >= 0 Then
                    If Count_Cards > 11 Then
                        MessageBox.Show("You can select only 11 cards (Skills or Playing Style Cards)" & vbNewLine & _
                                        "Player Abilities and Cards won't be saved !" & vbNewLine & vbNewLine & _
                                        "Unchecked " & Number_Excess_Cards & " Card(s)", "Cards info", _
                                        MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        ' Leaves before the row lookup, so neither Save_Skills nor the status line
                        ' runs, and the form keeps the unsaved values for the user to adjust.
                        Exit Sub
                    End If
                End If
        End Select
        '**********************************************************************
        'Trouver l'index du joueur dans la vue_triee
        '**********************************************************************
        Select Case SelectedList
            ' Same mode-to-source mapping as in BtnSave_Basic_Infos_Click. A mode added there has
            ' to be added here and in BtnSave_Appearance_Click too, or saving from that mode
            ' writes nothing.
            Case 0, 1, 2, 4, 5, 6, 7, 8, 12 'Starter Players
                'Afficher les joueurs de type Starter Player dans une liste triée
                If PListIndex >= 0 Then
                    ' The vue_triee position becomes a Table_Players_2013 row through the "Index"
                    ' column.
                    Player_Index = vue_triee.Item(PListIndex).Item("Index")
                    Save_Skills(Player_Index)
                End If
            Case 3 'PES Starters
                If PListIndex >= 0 Then
                    '*************************************************************************
                    'Retrouver l'index du joueur dans _Players_2013 à partir de son nom
                    '*************************************************************************
                    Player_Index = Main_Form.TableFormationListPlayer_2013.Rows(PListIndex).Item("Index")
                    Save_Skills(Player_Index)
                End If
            Case 9 'effacer les modifs
                If PListIndex >= 0 Then
                    '*************************************************************************
                    'Retrouver l'index du joueur dans _Players_2013 à partir de son nom
                    '*************************************************************************
                    Player_Index = tableDuplicate.Rows(PListIndex).Item("Index")
                    Save_Skills(Player_Index)
                End If
            Case 10 'récupérer les joueurs les plus utilisés de TOP_LIST
                If PListIndex >= 0 Then
                    '*************************************************************************
                    'Retrouver l'index du joueur dans _Players_2013 à partir de son nom
                    '*************************************************************************
                    Player_Index = tableDuplicate2.Rows(PListIndex).Item("Index")
                    Save_Skills(Player_Index)
                End If
            Case 11 'Recherche
                If PListIndex >= 0 Then
                    '*************************************************************************
                    'Retrouver l'index du joueur dans _Players_2013 à partir de son nom
                    '*************************************************************************
                    Player_Index = tableSearch.Rows(PListIndex).Item("Index")
                    Save_Skills(Player_Index)
                End If
        End Select
        ' Shows the name already in the row; Save_Skills does not write "Nom".
        If Player_Index >= 0 Then ToolStripStatusLabel1.Text = Main_Form.Table_Players_2013.Rows(Player_Index).Item("Nom") & " Skills save !"

    End Sub
    ''' <summary>
    ''' Copies the attribute spinners, the 18 playing-style boxes P01 to P18 and the 26 skill boxes
    ''' S01 to S26 into row SI. Each column is fed by the control named on its own line, which does
    ''' not always match the column name.
    ''' </summary>
    Private Sub Save_Skills(ByVal SI As Integer)
        '**********************************
        'Sauvegarde des characteristics
        '**********************************
        Main_Form.Table_Players_2013.Rows(SI).Item("Attaque") = NUDAttaque.Value
        Main_Form.Table_Players_2013.Rows(SI).Item("Defense") = NUDDefense.Value
        Main_Form.Table_Players_2013.Rows(SI).Item("Equilibre") = NUDEquilibre.Value
        Main_Form.Table_Players_2013.Rows(SI).Item("ConditionPhysique") = NUDConditionPhysique.Value
        Main_Form.Table_Players_2013.Rows(SI).Item("VitesseMaximum") = NUDVitesseMaximum.Value
        ' Acceleration takes its value from NUD_Defence_Resistance, so that spinner is the one
        ' that sets this column.
        Main_Form.Table_Players_2013.Rows(SI).Item("Acceleration") = NUD_Defence_Resistance.Value
        Main_Form.Table_Players_2013.Rows(SI).Item("Reaction") = NUDReaction.Value
        Main_Form.Table_Players_2013.Rows(SI).Item("Agilite") = NUDAgilite.Value
        Main_Form.Table_Players_2013.Rows(SI).Item("PrDribble") = NUDPrDribble.Value
        Main_Form.Table_Players_2013.Rows(SI).Item("VtDribble") = NUDVtDribble.Value
        Main_Form.Table_Players_2013.Rows(SI).Item("PrPasseCourte") = NUDPrPasseCourte.Value
        Main_Form.Table_Players_2013.Rows(SI).Item("VtPasseCourte") = NUDVtPasseCourte.Value
        Main_Form.Table_Players_2013.Rows(SI).Item("PrPasseLongue") = NUDPrPasseLongue.Value
        Main_Form.Table_Players_2013.Rows(SI).Item("VtPasseLongue") = NUDVtPasseLongue.Value
        Main_Form.Table_Players_2013.Rows(SI).Item("PrecisionTir") = NUDPrecisionTir.Value
        Main_Form.Table_Players_2013.Rows(SI).Item("PuissanceTir") = NUDPuissanceTir.Value
        Main_Form.Table_Players_2013.Rows(SI).Item("PrecisionCF") = NUDPrecisionCF.Value
        Main_Form.Table_Players_2013.Rows(SI).Item("Effet") = NUDEffet.Value
        Main_Form.Table_Players_2013.Rows(SI).Item("Tete") = NUDTete.Value
        Main_Form.Table_Players_2013.Rows(SI).Item("Detente") = NUDDetente.Value
        Main_Form.Table_Players_2013.Rows(SI).Item("Technique") = NUDTechnique.Value
        ' Agressivite likewise takes its value from NUD_Attack_Resistance.
        Main_Form.Table_Players_2013.Rows(SI).Item("Agressivite") = NUD_Attack_Resistance.Value
        Main_Form.Table_Players_2013.Rows(SI).Item("Mental") = NUDMental.Value
        Main_Form.Table_Players_2013.Rows(SI).Item("TechniqueGardien") = NUDTechniqueGardien.Value
        ' The column name contains an apostrophe and must be matched exactly as written.
        Main_Form.Table_Players_2013.Rows(SI).Item("Jeud'equipe") = NUDJeuEquipe.Value
        ' The injury frequency comes from NumericUpDown_Injury, outside the NUD naming used by the
        ' other attributes.
        Main_Form.Table_Players_2013.Rows(SI).Item("FrequenceBlessure") = NumericUpDown_Injury.Value
        Main_Form.Table_Players_2013.Rows(SI).Item("Endurance") = NUDEndu.Value
        Main_Form.Table_Players_2013.Rows(SI).Item("PrPiedFaible") = NUDPrecPiedFai.Value
        Main_Form.Table_Players_2013.Rows(SI).Item("FrPiedFaible") = NUDFrPiedFai.Value
        '**********************************
        'Sauvegarde des Playing Styles
        '**********************************
        Main_Form.Table_Players_2013.Rows(SI).Item("P01") = CheckEdit_P01.Checked
        ' Playing-style flags are stored as Booleans, one column per checkbox with the same
        ' number.
        Main_Form.Table_Players_2013.Rows(SI).Item("P02") = CheckEdit_P02.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("P03") = CheckEdit_P03.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("P04") = CheckEdit_P04.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("P05") = CheckEdit_P05.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("P06") = CheckEdit_P06.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("P07") = CheckEdit_P07.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("P08") = CheckEdit_P08.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("P09") = CheckEdit_P09.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("P10") = CheckEdit_P10.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("P11") = CheckEdit_P11.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("P12") = CheckEdit_P12.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("P13") = CheckEdit_P13.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("P14") = CheckEdit_P14.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("P15") = CheckEdit_P15.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("P16") = CheckEdit_P16.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("P17") = CheckEdit_P17.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("P18") = CheckEdit_P18.Checked
        '**********************************
        'Sauvegarde des Skills
        '**********************************
        Main_Form.Table_Players_2013.Rows(SI).Item("PasseSansControle") = CheckEdit_S01.Checked
        ' S01 to S03 go to named columns (PasseSansControle, Exterieur, ToucheLongue), and S04 to
        ' S26 go to columns named like their checkboxes.
        Main_Form.Table_Players_2013.Rows(SI).Item("Exterieur") = CheckEdit_S02.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("ToucheLongue") = CheckEdit_S03.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("S04") = CheckEdit_S04.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("S05") = CheckEdit_S05.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("S06") = CheckEdit_S06.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("S07") = CheckEdit_S07.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("S08") = CheckEdit_S08.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("S09") = CheckEdit_S09.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("S10") = CheckEdit_S10.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("S11") = CheckEdit_S11.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("S12") = CheckEdit_S12.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("S13") = CheckEdit_S13.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("S14") = CheckEdit_S14.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("S15") = CheckEdit_S15.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("S16") = CheckEdit_S16.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("S17") = CheckEdit_S17.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("S18") = CheckEdit_S18.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("S19") = CheckEdit_S19.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("S20") = CheckEdit_S20.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("S21") = CheckEdit_S21.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("S22") = CheckEdit_S22.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("S23") = CheckEdit_S23.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("S24") = CheckEdit_S24.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("S25") = CheckEdit_S25.Checked
        Main_Form.Table_Players_2013.Rows(SI).Item("S26") = CheckEdit_S26.Checked
    End Sub

    ''' <summary>
    ''' Saves the appearance of the selected player using the same row lookup as the other handlers.
    ''' It then rebuilds the list and restores the selection like BtnSave_Basic_Infos_Click, but
    ''' does not call AfficherFreePlayer.
    ''' </summary>
    Private Sub BtnSave_Appearance_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSave_Appearance.Click
        '******************************************************************************************************
        '         SAUVEGARDE DANS LE TABLEAU _Players_2013 des informations particulieres du joueur
        '*******************************************************************************************************
        Dim SelectedList As Integer = ToolStripComboBox1.SelectedIndex
        Dim PListIndex As Integer = ToolStripListPlayer.SelectedIndex
        Dim SelectedPlayer As Integer = ToolStripComboSelec.SelectedIndex
        '**********************************************************************
        'Trouver l'index du joueur dans la table _Players_2013
        '**********************************************************************
        Dim Player_Index As Integer = -1
        ' Same five sources per list mode. With no selection Player_Index stays -1, and only the
        ' list refresh and reselection run.
        Select Case SelectedList
            Case 0, 1, 2, 4, 5, 6, 7, 8, 12
                'Afficher les joueurs de type Starter Player dans une liste triée
                If PListIndex >= 0 Then
                    Player_Index = vue_triee.Item(PListIndex).Item("Index")
                    '************************
                    'Basic Infos
                    '************************
                    Save_Appearance(Player_Index)
                End If
            ' The mode 3 row comes from Main_Form.TableFormationListPlayer_2013, a table held by
            ' the main form rather than this one.
            Case 3
                If PListIndex >= 0 Then
                    '*************************************************************************
                    'Retrouver l'index du joueur dans _Players_2013 à partir de son nom
                    '*************************************************************************
                    Player_Index = Main_Form.TableFormationListPlayer_2013.Rows(PListIndex).Item("Index")
                    '************************
                    'Basic Infos
                    '************************
                    Save_Appearance(Player_Index)
                End If
            Case 9
                If PListIndex >= 0 Then
                    '*************************************************************************
                    'Retrouver l'index du joueur dans _Players_2013 à partir de son nom
                    '*************************************************************************
                    Player_Index = tableDuplicate.Rows(PListIndex).Item("Index")
                    Save_Appearance(Player_Index)
                End If
            Case 10
                If PListIndex >= 0 Then
                    '*************************************************************************
                    'Retrouver l'index du joueur dans _Players_2013 à partir de son nom
                    '*************************************************************************
                    Player_Index = tableDuplicate2.Rows(PListIndex).Item("Index")
                    '************************
                    'Basic Infos
                    '************************
                    Save_Appearance(Player_Index)
                End If
            Case 11 'Recherche
                If PListIndex >= 0 Then
                    '*************************************************************************
                    'Retrouver l'index du joueur dans _Players_2013 à partir de son nom
                    '*************************************************************************
                    Player_Index = tableSearch.Rows(PListIndex).Item("Index")
                    '************************
                    'Basic Infos
                    '************************
                    Save_Appearance(Player_Index)
                End If
        End Select
        '**********************************************************
        'Mise à jour de la listPlayer lors de la sauvegarde
        '**********************************************************
        AfficherListPlayer()
        '***********************************************************************************************************
        'Après la mise à jours des joueurs, sélectionner l'index du joueur pour éviter qu'il soit perdu et masqué
        '***********************************************************************************************************
        If ToolStripComboBox1.SelectedIndex = 1 Then
            ' Same mode-1 reselection by PlayerName as after a basic-info save, since the sorted
            ' rebuild can move the player.
            Dim index_triee As Integer = vue_triee.Find(Me.PlayerName)
            ToolStripListPlayer.SelectedIndex = index_triee
        Else
            ToolStripListPlayer.SelectedIndex = ListIndex
        End If

        ' The status line is set only when a row was saved; the name shown is read from the row,
        ' not from TextNom.
        If Player_Index >= 0 Then ToolStripStatusLabel1.Text = Main_Form.Table_Players_2013.Rows(Player_Index).Item("Nom") & " Appearance save !"
    End Sub
End Class

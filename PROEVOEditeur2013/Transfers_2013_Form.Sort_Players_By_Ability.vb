' Fills the form's player list from the shared 2013 player table held by Main_Form, either ordered
' by one chosen ability column or narrowed to players with one chosen special-ability flag, and
' fills a toolbar combo with nationality names. Both player methods take the same path: clear
' ListPlayer, replace the shared vue_triee_Players field with a fresh DataView on the table, set
' Sort or RowFilter from the index, then call Afficher_ListPlayer once for each position of that
' view from 0 upward. Because every call rebuilds the view, a sort or filter set by an earlier
' call never carries over into the next one. The ability method handles indexes 0 to 28 and the
' special-ability method handles 0 to 43. Any other value leaves the list empty.
Imports System.Data.OleDb
Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the player list ordered by one ability column, highest value first. IndexCap picks
    ''' the column, and the 29 cases differ only in the Sort string. No RowFilter is set here, so
    ''' every row of the table is listed, including rows with PlayerID 0 or below that the
    ''' special-ability method leaves out. Example: IndexCap 18 sorts on Vitessemaximum, so the row
    ''' with the largest value in that column is the first one passed, as position 0.
    ''' </summary>
    Private Sub TriJoueursParCapacite(ByVal IndexCap As Integer)
        ' Cleared first so the new listing replaces the previous one instead of being appended to
        ' it. If IndexCap matches no case, nothing is added afterwards and the list stays empty.
        ListPlayer.Items.Clear()
        ' A new view on each call discards any RowFilter left by TriJoueursParCapaciteSpec.
        ' Reusing the old view would sort only the previously filtered subset. The field is shared
        ' with the rest of the form, so after this call it holds the sorted, unfiltered view.
        vue_triee_Players = New DataView(Main_Form.Table_Players_2013)
        ' The case comments name the ability in French, but only the Sort string matters. It must
        ' name a column that exists in Table_Players_2013, or the Sort assignment throws before
        ' any row is listed.
        Select Case IndexCap
            Case 0 'attaque
                ' DESC puts the largest Attaque value at position 0. Each later case uses the same
                ' pattern with a different column.
                vue_triee_Players.Sort = "Attaque DESC"
                ' Positions run from 0 to Count - 1 of the view as it stands after Sort is set, so
                ' Afficher_ListPlayer is called in descending order of the chosen column. An empty
                ' table gives Count 0, so the loop body never runs and the list stays empty.
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 1 'defense
                vue_triee_Players.Sort = "Defense DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 2 'jeu de tête
                vue_triee_Players.Sort = "Tete DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 3 ' Controle de Balle
                vue_triee_Players.Sort = "PrDribble DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 4 ' Precision Passe Courte
                vue_triee_Players.Sort = "PrPasseCourte DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 5 ' Vitesse de Passe Courte
                vue_triee_Players.Sort = "VtPasseCourte DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 6 ' Precision Passe Longue
                vue_triee_Players.Sort = "PrPasseLongue DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 7 ' Vitesse de Passe Longue
                vue_triee_Players.Sort = "VtPasseLongue DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 8 ' Precision de Tir
                vue_triee_Players.Sort = "PrecisionTir DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 9 ' Precision de Coup Franc
                vue_triee_Players.Sort = "PrecisionCF DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 10 ' Effet
                vue_triee_Players.Sort = "Effet DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 11 ' Technique
                vue_triee_Players.Sort = "Technique DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 12 ' Precision Pied Faible
                vue_triee_Players.Sort = "PrPiedFaible DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 13 ' Frequence Pied Fable
                vue_triee_Players.Sort = "FrPiedFaible DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 14 ' Technique gardien
                vue_triee_Players.Sort = "TechniqueGardien DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 15 ' Reaction
                vue_triee_Players.Sort = "Reaction DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 16 ' Agilite
                vue_triee_Players.Sort = "Agilite DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 17 ' Vitesse de Dribble
                vue_triee_Players.Sort = "VtDribble DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 18 ' Vitesse max
                ' Case 18 is the worked example above: the column name here is written as
                ' Vitessemaximum, and the Sort string must match the table's column for it.
                vue_triee_Players.Sort = "Vitessemaximum DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 19 ' Equilibre
                vue_triee_Players.Sort = "Equilibre DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 20 ' Condition Physique
                vue_triee_Players.Sort = "ConditionPhysique DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 21 ' PuissanceTir 
                vue_triee_Players.Sort = "PuissanceTir DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 22 ' Detente
                vue_triee_Players.Sort = "Detente DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 23 ' Frequence Blessure
                vue_triee_Players.Sort = "FrequenceBlessure DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 24 ' Agressivite
                vue_triee_Players.Sort = "Agressivite DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 25 ' Acceleration
                vue_triee_Players.Sort = "Acceleration DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 26 ' Endurance
                vue_triee_Players.Sort = "Endurance DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 27 ' Mental
                vue_triee_Players.Sort = "Mental DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 28 ' Jeu D'Equpie
                ' Last ability case. Adding an ability means adding a case with the next index,
                ' 29, and a Sort string naming an existing column. Whatever selects IndexCap has
                ' to offer that index as well.
                vue_triee_Players.Sort = "Jeud'Equipe DESC"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
        End Select
    End Sub

    ''' <summary>
    ''' Rebuilds the player list with only the players whose chosen special-ability flag is True. No
    ''' Sort is set, so they appear in the table's row order. IndexCap 0 to 17 select P01 to P18,
    ''' where the column number is IndexCap + 1. IndexCap 18 to 20 select three named flag columns.
    ''' IndexCap 21 to 43 select S04 to S26, where the column number is IndexCap − 17. For example,
    ''' IndexCap 25 gives 25 − 17 = 8, so the filter tests S08.
    ''' </summary>
    Private Sub TriJoueursParCapaciteSpec(ByVal IndexCap As Integer)
        ' Cleared before filtering so that a list built by either method is fully replaced. An
        ' index with no matching case leaves it empty.
        ListPlayer.Items.Clear()
        ' The fresh view drops any descending Sort left by TriJoueursParCapacite, which is why the
        ' filtered rows come out in table order rather than in the last ability order.
        vue_triee_Players = New DataView(Main_Form.Table_Players_2013)
        Select Case IndexCap
            Case 0
                ' Each filter joins two conditions with And. A row with PlayerID 0 or below never
                ' appears here, even when its flag is True. The flag itself must compare equal to
                ' True, so a False flag excludes the row.
                vue_triee_Players.RowFilter = "PlayerID >0 and P01 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 1
                vue_triee_Players.RowFilter = "PlayerID >0 and P02 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 2
                vue_triee_Players.RowFilter = "PlayerID >0 and P03 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 3
                vue_triee_Players.RowFilter = "PlayerID >0 and P04 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 4
                vue_triee_Players.RowFilter = "PlayerID >0 and P05 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 5
                vue_triee_Players.RowFilter = "PlayerID >0 and P06 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 6
                vue_triee_Players.RowFilter = "PlayerID >0 and P07 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 7
                vue_triee_Players.RowFilter = "PlayerID >0 and P08 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 8
                vue_triee_Players.RowFilter = "PlayerID >0 and P09 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 9
                ' IndexCap 9 maps to P10, following the IndexCap + 1 rule that holds for every
                ' case from 0 to 17.
                vue_triee_Players.RowFilter = "PlayerID >0 and P10 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 10
                vue_triee_Players.RowFilter = "PlayerID >0 and P11 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 11
                vue_triee_Players.RowFilter = "PlayerID >0 and P12 = True "
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 12
                vue_triee_Players.RowFilter = "PlayerID >0 and P13 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 13
                vue_triee_Players.RowFilter = "PlayerID >0 and P14 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 14
                vue_triee_Players.RowFilter = "PlayerID >0 and P15 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 15
                vue_triee_Players.RowFilter = "PlayerID >0 and P16 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 16
                vue_triee_Players.RowFilter = "PlayerID >0 and P17 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 17
                vue_triee_Players.RowFilter = "PlayerID >0 and P18 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 18
                ' Indexes 18 to 20 break the numbered pattern and test named flag columns instead.
                ' Inserting a case here would shift every later index, so the offset of 17 used
                ' for the S columns would no longer hold.
                vue_triee_Players.RowFilter = "PlayerID >0 and Passesanscontrole = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 19
                vue_triee_Players.RowFilter = "PlayerID >0 and Exterieur = True "
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 20
                vue_triee_Players.RowFilter = "PlayerID >0 and ToucheLongue = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 21
                ' The S series starts at S04 with IndexCap 21, which is where the IndexCap − 17
                ' rule begins.
                vue_triee_Players.RowFilter = "PlayerID >0 and S04 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 22
                vue_triee_Players.RowFilter = "PlayerID >0 and S05 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 23
                vue_triee_Players.RowFilter = "PlayerID >0 and S06 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 24
                vue_triee_Players.RowFilter = "PlayerID >0 and S07 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 25
                ' The worked example: IndexCap 25 filters on S08.
                vue_triee_Players.RowFilter = "PlayerID >0 and S08 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 26
                vue_triee_Players.RowFilter = "PlayerID >0 and S09 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 27
                vue_triee_Players.RowFilter = "PlayerID >0 and S10 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 28
                vue_triee_Players.RowFilter = "PlayerID >0 and S11 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 29
                vue_triee_Players.RowFilter = "PlayerID >0 and S12 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 30
                vue_triee_Players.RowFilter = "PlayerID >0 and S13 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 31
                vue_triee_Players.RowFilter = "PlayerID >0 and S14 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 32
                vue_triee_Players.RowFilter = "PlayerID >0 and S15 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 33
                vue_triee_Players.RowFilter = "PlayerID >0 and S16 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 34
                vue_triee_Players.RowFilter = "PlayerID >0 and S17 = True "
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 35
                vue_triee_Players.RowFilter = "PlayerID >0 and S18 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 36
                vue_triee_Players.RowFilter = "PlayerID >0 and S19 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 37
                vue_triee_Players.RowFilter = "PlayerID >0 and S20 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 38
                vue_triee_Players.RowFilter = "PlayerID >0 and S21 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 39
                vue_triee_Players.RowFilter = "PlayerID >0 and S22 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 40
                vue_triee_Players.RowFilter = "PlayerID >0 and S23 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 41
                vue_triee_Players.RowFilter = "PlayerID >0 and S24 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 42
                vue_triee_Players.RowFilter = "PlayerID >0 and S25 = True "
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
            Case 43
                ' Last special-ability case: 43 − 17 = 26, so it tests S26. An index above 43 or
                ' below 0 matches no case, so the list stays cleared and the new view stays
                ' unfiltered.
                vue_triee_Players.RowFilter = "PlayerID >0 and S26 = True"
                For x = 0 To vue_triee_Players.Count - 1
                    Afficher_ListPlayer(x)
                Next
        End Select
    End Sub

    ''' <summary>
    ''' Fills the toolbar combo with the English name from each row of Table_Nationalites_2013, in
    ''' table order. Combo item i therefore lines up with table row i, as long as the table is not
    ''' reordered or changed between filling and reading the combo.
    ''' </summary>
    Private Sub AfficherNationalitesOF1()
        ' Cleared first so that calling this method again does not duplicate every nationality.
        ToolStripComboSelec.Items.Clear()
        ' Walks rows 0 to Count - 1. An empty nationality table leaves the combo with no items.
        For i As Integer = 0 To Main_Form.Table_Nationalites_2013.Rows.Count - 1
            ' The cell value from the Name_English column is added as an object, and the combo
            ' shows that object's text.
            ToolStripComboSelec.Items.Add(Main_Form.Table_Nationalites_2013.Rows(i)("Name_English"))
        Next
    End Sub
End Class

Imports PROEVOEditeur2013.Parametres_Generaux
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors.ButtonsPanelControl
Imports Be.Windows.Forms

Partial Public Class Teams_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the preset chosen by the family and detail combos, then stores the resulting label
    ''' positions into the temporary formation table. The positions go into the columns of the
    ''' tactic selected in ComboBox_Change_Preset_Tactics. The store step runs whatever branch was
    ''' taken, so every selection change overwrites those ten rows.
    ''' </summary>
    Private Sub CBoxDetailForm_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles CBoxDetailForm.SelectedIndexChanged


        ' Read once at the start, so the columns written below follow the tactic selected when
        ' this handler fires.
        Dim Tactics As Integer = ComboBox_Change_Preset_Tactics.SelectedIndex
        ' SelectedIndex is -1 when nothing is selected. That matches no branch, so nothing is
        ' redrawn, but the current label positions are still written below.
        Dim GeneForm As Integer = ComboBox_GeneForm.SelectedIndex
        ' Each family below has its own number of variants, so the same index means a different
        ' table in each family. An index past the last case of a family leaves the previous
        ' display in place.
        Dim DetailForm As Integer = CBoxDetailForm.SelectedIndex
        ' Only the custom branch uses this team index.
        Dim i As Integer = ModuleBase.Current_Team_Index

        'Gene
        '0 : Personnalisé
        '1 : 451
        '2 : 442
        '3 : 433

        If GeneForm = 0 Then

            ' This handler never sets Enabled back to True. The other families leave the control
            ' as it is.
            CBoxDetailForm.Enabled = False

            'On recharge la formation custom
            AfficherPositionJoueur_PT1(i)

        ElseIf GeneForm = 1 Then

            ' Family 1 handles indices 0 to 14. The case order must match the order of the items
            ' in CBoxDetailForm for this family. Each case shows a shape table and then the player
            ' table with the same name plus P.
            Select Case DetailForm
                Case 0
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb451A1)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb451A1P)
                Case 1
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb451A2)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb451A2P)
                Case 2
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb451A3)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb451A3P)
                Case 3
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb451A4)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb451A4P)
                Case 4
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb451A5)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb451A5P)
                Case 5
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb451A6)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb451A6P)
                Case 6
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb451B1)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb451B1P)
                Case 7
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb451B2)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb451B2P)
                Case 8
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb451B3)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb451B3P)
                Case 9
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb451B4)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb451B4P)
                Case 10
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb451B5)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb451B5P)
                Case 11
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb451C1)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb451C1P)
                Case 12
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb451C2)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb451C2P)
                Case 13
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb451C3)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb451C3P)
                Case 14
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb451C4)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb451C4P)
            End Select

        ElseIf GeneForm = 2 Then

            ' Family 2 handles indices 0 to 14, in the same shape-then-players order.
            Select Case DetailForm
                Case 0
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb442A1)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb442A1P)
                Case 1
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb442A2)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb442A2P)
                Case 2
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb442A3)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb442A3P)
                Case 3
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb442A4)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb442A4P)
                Case 4
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb442A5)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb442A5P)
                Case 5
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb442B1)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb442B1P)
                Case 6
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb442B2)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb442B2P)
                Case 7
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb442B3)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb442B3P)
                Case 8
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb442B4)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb442B4P)
                Case 9
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb442C1)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb442C1P)
                Case 10
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb442C2)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb442C2P)
                Case 11
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb442C3)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb442C3P)
                Case 12
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb442C4)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb442C4P)
                Case 13
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb442C5)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb442C5P)
                Case 14
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb442C6)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb442C6P)
            End Select

        ElseIf GeneForm = 3 Then

            ' Family 3 handles only indices 0 to 10. A higher index shows nothing new.
            Select Case DetailForm
                Case 0
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb433A1)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb433A1P)
                Case 1
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb433A2)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb433A2P)
                Case 2
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb433A3)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb433A3P)
                Case 3
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb433A4)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb433A4P)
                Case 4
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb433B1)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb433B1P)
                Case 5
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb433B2)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb433B2P)
                Case 6
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb433C1)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb433C1P)
                Case 7
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb433C2)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb433C2P)
                Case 8
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb433C3)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb433C3P)
                Case 9
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb433C4)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb433C4P)
                Case 10
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb433C5)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb433C5P)
            End Select
        ElseIf GeneForm = 4 Then

            ' Family 4 handles indices 0 to 10. The families go beyond the values listed in the
            ' comment above.
            Select Case DetailForm
                Case 0
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb361A1)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb361A1P)
                Case 1
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb361A2)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb361A2P)
                Case 2
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb361A3)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb361A3P)
                Case 3
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb361A4)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb361A4P)
                Case 4
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb361A5)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb361A5P)
                Case 5
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb361B1)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb361B1P)
                Case 6
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb361B2)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb361B2P)
                Case 7
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb361B3)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb361B3P)
                Case 8
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb361B4)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb361B4P)
                Case 9
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb361B5)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb361B5P)
                Case 10
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb361B6)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb361B6P)
            End Select

        ElseIf GeneForm = 5 Then

            ' Family 5 handles indices 0 to 10.
            Select Case DetailForm
                Case 0
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb352A1)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb352A1P)
                Case 1
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb352A2)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb352A2P)
                Case 2
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb352A3)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb352A3P)
                Case 3
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb352A4)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb352A4P)
                Case 4
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb352A5)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb352A5P)
                Case 5
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb352A6)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb352A6P)
                Case 6
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb352B1)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb352B1P)
                Case 7
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb352B2)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb352B2P)
                Case 8
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb352B3)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb352B3P)
                Case 9
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb352B4)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb352B4P)
                Case 10
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb352B5)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb352B5P)
            End Select

        ElseIf GeneForm = 6 Then

            ' Family 6 handles indices 0 to 14.
            Select Case DetailForm
                Case 0
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb343A1)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb343A1P)
                Case 1
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb343A2)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb343A2P)
                Case 2
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb343A3)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb343A3P)
                Case 3
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb343A4)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb343A4P)
                Case 4
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb343A5)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb343A5P)
                Case 5
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb343B1)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb343B1P)
                Case 6
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb343B2)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb343B2P)
                Case 7
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb343B3)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb343B3P)
                Case 8
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb343B4)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb343B4P)
                Case 9
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb343C1)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb343C1P)
                Case 10
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb343C2)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb343C2P)
                Case 11
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb343C3)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb343C3P)
                Case 12
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb343C4)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb343C4P)
                Case 13
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb343C5)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb343C5P)
                Case 14
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb343C6)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb343C6P)
            End Select

        ElseIf GeneForm = 7 Then

            ' Family 7 handles indices 0 to 14.
            Select Case DetailForm
                Case 0
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb541A1)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb541A1P)
                Case 1
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb541A2)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb541A2P)
                Case 2
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb541A3)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb541A3P)
                Case 3
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb541A4)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb541A4P)
                Case 4
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb541A5)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb541A5P)
                Case 5
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb541B1)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb541B1P)
                Case 6
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb541B2)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb541B2P)
                Case 7
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb541B3)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb541B3P)
                Case 8
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb541B4)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb541B4P)
                Case 9
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb541C1)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb541C1P)
                Case 10
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb541C2)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb541C2P)
                Case 11
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb541C3)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb541C3P)
                Case 12
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb541C4)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb541C4P)
                Case 13
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb541C5)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb541C5P)
                Case 14
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb541C6)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb541C6P)
            End Select


        ElseIf GeneForm = 8 Then

            ' Family 8 handles indices 0 to 10. Any family index above 8 matches no branch.
            Select Case DetailForm
                Case 0
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb532A1)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb532A1P)
                Case 1
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb532A2)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb532A2P)
                Case 2
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb532A3)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb532A3P)
                Case 3
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb532A4)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb532A4P)
                Case 4
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb532B1)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb532B1P)
                Case 5
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb532B2)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb532B2P)
                Case 6
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb532C1)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb532C1P)
                Case 7
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb532C2)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb532C2P)
                Case 8
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb532C3)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb532C3P)
                Case 9
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb532C4)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb532C4P)
                Case 10
                    'On affiche la formation predefini
                    AfficherFormationPredefini(tb532C5)

                    'On affiche le preset des joueurs
                    AfficherPlayerPositionPredefini(tb532C5P)
            End Select
        End If

        ' This step reads the label positions as they are after the display branch above, so it
        ' must stay after it. Tactics index 0 to 3 picks the column suffix PT1 to PT4. Any other
        ' index, including -1 when nothing is selected, writes nothing. It also runs for the
        ' custom family and for a detail index that matched no case.
        Select Case Tactics
            Case 0
                ' Row n always takes label P(n+1), so rows 1 to 10 come from P2 to P11 and row 0
                ' is never written here. The table must have at least 11 rows. X is (Location.X +
                ' 10) / 2.7211538461538463, which equals (X + 10) * 104 / 283. For example,
                ' Location.X 273 gives 104 and Location.X -10 gives 0.
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(1)("PlayerPositionX_PT1") = (LabelControl_P2.Location.X - (-10)) / 2.7211538461538463
                ' Y is (365 - Location.Y - 10) / 7.604166666666667, which equals (355 - Y) * 48 /
                ' 365. Screen Y grows downward, so the subtraction flips the axis and a lower
                ' label gives a smaller value. For example, Location.Y 282 gives 9.6, Location.Y
                ' -10 gives 48 and Location.Y 355 gives 0.
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(1)("PlayerPositionY_PT1") = (365 - LabelControl_P2.Location.Y - (10)) / 7.604166666666667

                ' Each row uses the same two formulas, so a change to the scale or offset must be
                ' made on every line of all four tactic cases.
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(2)("PlayerPositionX_PT1") = (LabelControl_P3.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(2)("PlayerPositionY_PT1") = (365 - LabelControl_P3.Location.Y - (10)) / 7.604166666666667


                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(3)("PlayerPositionX_PT1") = (LabelControl_P4.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(3)("PlayerPositionY_PT1") = (365 - LabelControl_P4.Location.Y - (10)) / 7.604166666666667


                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(4)("PlayerPositionX_PT1") = (LabelControl_P5.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(4)("PlayerPositionY_PT1") = (365 - LabelControl_P5.Location.Y - (10)) / 7.604166666666667

                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(5)("PlayerPositionX_PT1") = (LabelControl_P6.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(5)("PlayerPositionY_PT1") = (365 - LabelControl_P6.Location.Y - (10)) / 7.604166666666667


                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(6)("PlayerPositionX_PT1") = (LabelControl_P7.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(6)("PlayerPositionY_PT1") = (365 - LabelControl_P7.Location.Y - (10)) / 7.604166666666667

                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(7)("PlayerPositionX_PT1") = (LabelControl_P8.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(7)("PlayerPositionY_PT1") = (365 - LabelControl_P8.Location.Y - (10)) / 7.604166666666667

                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(8)("PlayerPositionX_PT1") = (LabelControl_P9.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(8)("PlayerPositionY_PT1") = (365 - LabelControl_P9.Location.Y - (10)) / 7.604166666666667


                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(9)("PlayerPositionX_PT1") = (LabelControl_P10.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(9)("PlayerPositionY_PT1") = (365 - LabelControl_P10.Location.Y - (10)) / 7.604166666666667

                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(10)("PlayerPositionX_PT1") = (LabelControl_P11.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(10)("PlayerPositionY_PT1") = (365 - LabelControl_P11.Location.Y - (10)) / 7.604166666666667


            ' This case is identical to tactic 0 except that it writes the PT2 columns. Keep the
            ' four cases in step.
            Case 1
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(1)("PlayerPositionX_PT2") = (LabelControl_P2.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(1)("PlayerPositionY_PT2") = (365 - LabelControl_P2.Location.Y - (10)) / 7.604166666666667

                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(2)("PlayerPositionX_PT2") = (LabelControl_P3.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(2)("PlayerPositionY_PT2") = (365 - LabelControl_P3.Location.Y - (10)) / 7.604166666666667


                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(3)("PlayerPositionX_PT2") = (LabelControl_P4.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(3)("PlayerPositionY_PT2") = (365 - LabelControl_P4.Location.Y - (10)) / 7.604166666666667


                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(4)("PlayerPositionX_PT2") = (LabelControl_P5.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(4)("PlayerPositionY_PT2") = (365 - LabelControl_P5.Location.Y - (10)) / 7.604166666666667

                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(5)("PlayerPositionX_PT2") = (LabelControl_P6.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(5)("PlayerPositionY_PT2") = (365 - LabelControl_P6.Location.Y - (10)) / 7.604166666666667


                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(6)("PlayerPositionX_PT2") = (LabelControl_P7.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(6)("PlayerPositionY_PT2") = (365 - LabelControl_P7.Location.Y - (10)) / 7.604166666666667

                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(7)("PlayerPositionX_PT2") = (LabelControl_P8.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(7)("PlayerPositionY_PT2") = (365 - LabelControl_P8.Location.Y - (10)) / 7.604166666666667

                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(8)("PlayerPositionX_PT2") = (LabelControl_P9.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(8)("PlayerPositionY_PT2") = (365 - LabelControl_P9.Location.Y - (10)) / 7.604166666666667


                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(9)("PlayerPositionX_PT2") = (LabelControl_P10.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(9)("PlayerPositionY_PT2") = (365 - LabelControl_P10.Location.Y - (10)) / 7.604166666666667

                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(10)("PlayerPositionX_PT2") = (LabelControl_P11.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(10)("PlayerPositionY_PT2") = (365 - LabelControl_P11.Location.Y - (10)) / 7.604166666666667


            ' This case is identical to tactic 0 except that it writes the PT3 columns.
            Case 2
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(1)("PlayerPositionX_PT3") = (LabelControl_P2.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(1)("PlayerPositionY_PT3") = (365 - LabelControl_P2.Location.Y - (10)) / 7.604166666666667

                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(2)("PlayerPositionX_PT3") = (LabelControl_P3.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(2)("PlayerPositionY_PT3") = (365 - LabelControl_P3.Location.Y - (10)) / 7.604166666666667


                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(3)("PlayerPositionX_PT3") = (LabelControl_P4.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(3)("PlayerPositionY_PT3") = (365 - LabelControl_P4.Location.Y - (10)) / 7.604166666666667


                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(4)("PlayerPositionX_PT3") = (LabelControl_P5.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(4)("PlayerPositionY_PT3") = (365 - LabelControl_P5.Location.Y - (10)) / 7.604166666666667

                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(5)("PlayerPositionX_PT3") = (LabelControl_P6.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(5)("PlayerPositionY_PT3") = (365 - LabelControl_P6.Location.Y - (10)) / 7.604166666666667


                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(6)("PlayerPositionX_PT3") = (LabelControl_P7.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(6)("PlayerPositionY_PT3") = (365 - LabelControl_P7.Location.Y - (10)) / 7.604166666666667

                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(7)("PlayerPositionX_PT3") = (LabelControl_P8.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(7)("PlayerPositionY_PT3") = (365 - LabelControl_P8.Location.Y - (10)) / 7.604166666666667

                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(8)("PlayerPositionX_PT3") = (LabelControl_P9.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(8)("PlayerPositionY_PT3") = (365 - LabelControl_P9.Location.Y - (10)) / 7.604166666666667


                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(9)("PlayerPositionX_PT3") = (LabelControl_P10.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(9)("PlayerPositionY_PT3") = (365 - LabelControl_P10.Location.Y - (10)) / 7.604166666666667

                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(10)("PlayerPositionX_PT3") = (LabelControl_P11.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(10)("PlayerPositionY_PT3") = (365 - LabelControl_P11.Location.Y - (10)) / 7.604166666666667


            ' This case is identical to tactic 0 except that it writes the PT4 columns.
            Case 3
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(1)("PlayerPositionX_PT4") = (LabelControl_P2.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(1)("PlayerPositionY_PT4") = (365 - LabelControl_P2.Location.Y - (10)) / 7.604166666666667

                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(2)("PlayerPositionX_PT4") = (LabelControl_P3.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(2)("PlayerPositionY_PT4") = (365 - LabelControl_P3.Location.Y - (10)) / 7.604166666666667


                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(3)("PlayerPositionX_PT4") = (LabelControl_P4.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(3)("PlayerPositionY_PT4") = (365 - LabelControl_P4.Location.Y - (10)) / 7.604166666666667


                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(4)("PlayerPositionX_PT4") = (LabelControl_P5.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(4)("PlayerPositionY_PT4") = (365 - LabelControl_P5.Location.Y - (10)) / 7.604166666666667

                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(5)("PlayerPositionX_PT4") = (LabelControl_P6.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(5)("PlayerPositionY_PT4") = (365 - LabelControl_P6.Location.Y - (10)) / 7.604166666666667


                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(6)("PlayerPositionX_PT4") = (LabelControl_P7.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(6)("PlayerPositionY_PT4") = (365 - LabelControl_P7.Location.Y - (10)) / 7.604166666666667

                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(7)("PlayerPositionX_PT4") = (LabelControl_P8.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(7)("PlayerPositionY_PT4") = (365 - LabelControl_P8.Location.Y - (10)) / 7.604166666666667

                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(8)("PlayerPositionX_PT4") = (LabelControl_P9.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(8)("PlayerPositionY_PT4") = (365 - LabelControl_P9.Location.Y - (10)) / 7.604166666666667


                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(9)("PlayerPositionX_PT4") = (LabelControl_P10.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(9)("PlayerPositionY_PT4") = (365 - LabelControl_P10.Location.Y - (10)) / 7.604166666666667

                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(10)("PlayerPositionX_PT4") = (LabelControl_P11.Location.X - (-10)) / 2.7211538461538463
                Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(10)("PlayerPositionY_PT4") = (365 - LabelControl_P11.Location.Y - (10)) / 7.604166666666667

        End Select
    End Sub

End Class

' Fills the player editor's controls from one player's source ratings, which are held as text in
' the form's text boxes. The mapped values are name, age, height, weight, nationality, strong
' foot, NUDPrecPiedFai and NUDFrPiedFai, NUDEndu, ComboFreqBles, the playable-position checkboxes,
' the registered position and the preferred side. AfficherInfoJoueur does this in one pass and
' only reads the text boxes, plus the result of Convert_FM_Nationality, so the boxes must already
' be filled when it is called. A rating of exactly 20 picks the strong foot and the registered
' position, and fixed bands turn other ratings into small scales. Several mappings leave a control
' unchanged when no band matches, so a value from an earlier call can remain.
Option Strict Off
Imports QueensLib
Imports FreeImageAPI

Partial Class FIFAtoPES
    Inherits System.Windows.Forms.Form


#Region "CODE FIFA TO PES PLAYER EDITOR 2013"

    ''' <summary>
    ''' Runs top to bottom with no error handling. Every CType on a text box throws if the text is
    ''' not a number. VB's And and Or evaluate both sides, so every foot and position box named in a
    ''' condition is converted even when the other side already decides the result. A throw part-way
    ''' through leaves the controls set so far in place.
    ''' </summary>
    Private Sub AfficherInfoJoueur()

        ' A nickname made only of spaces is not equal to "" and is shown instead of the last name.
        If TextBoxNickName.Text = "" Then 'Verification si nickname vide
            TextNom.Text = TextBoxLastName.Text
        Else
            TextNom.Text = TextBoxNickName.Text 'Affichage nickname
        End If

        'Affichage age, taille et poids
        NUDAge.Value = CType(TextBoxAge2.Text, Decimal)
        NUDTaille.Value = CType(TextBoxHeight2.Text, Decimal)
        NUDPoids.Value = CType(TextBoxWeight2.Text, Decimal)

        'Affichage Nationalité
        ComboNation.SelectedItem = Convert_FM_Nationality(TextBoxNationality2.Text)

        'Affichage de Piedfort, precision, FR et +
        If TextBoxRightFoot.Text = "20" Then 'Pied droit fort
            ' RightFoot is tested first, so a player with 20 on both feet is shown as
            ' right-footed. If neither foot is 20, the previous selection stays.
            ComboPiedFort.SelectedItem = "Right"
        ElseIf TextBoxLeftFoot.Text = "20" Then 'Pied gauche fort
            ComboPiedFort.SelectedItem = "Left"
        End If

        ' Scales fitness linearly and rounds to a whole number. For example, 20 gives 0.35*20+1 =
        ' 8, and 1 gives 1.35, which rounds to 1. Math.Round with no mode rounds halves to even,
        ' so 10 gives 4.5, which becomes 4, not 5.
        NUDEndu.Value = CType(Math.Round(CType(TextBoxNaturalFitness.Text, Integer) * 0.35 + 1, 0), Decimal)

        ' With the right foot at 20, the left-foot rating picks a band: 1-4, 5-6, 7-8, 9-11,
        ' 12-13, 14-15, 16-17 and 18 or more give NUDFrPiedFai 1 to 8. NUDPrecPiedFai equals that
        ' band value, plus one when technique is above 16. For example, left 10 with technique 17
        ' gives NUDFrPiedFai 4 and NUDPrecPiedFai 5.
        If CType(TextBoxRightFoot.Text, Integer) = 20 And (CType(TextBoxLeftFoot.Text, Integer) > 0 And CType(TextBoxLeftFoot.Text, Integer) < 5) Then
            If CType(TextBoxTechnique.Text, Integer) > 16 Then
                NUDPrecPiedFai.Value = 2
            Else
                NUDPrecPiedFai.Value = 1
            End If
            ' NUDFrPiedFai depends only on the weak-foot band and never on technique.
            NUDFrPiedFai.Value = 1
        ElseIf CType(TextBoxRightFoot.Text, Integer) = 20 And (CType(TextBoxLeftFoot.Text, Integer) >= 5 And CType(TextBoxLeftFoot.Text, Integer) < 7) Then
            If CType(TextBoxTechnique.Text, Integer) > 16 Then
                NUDPrecPiedFai.Value = 3
            Else
                NUDPrecPiedFai.Value = 2
            End If
            NUDFrPiedFai.Value = 2
        ElseIf CType(TextBoxRightFoot.Text, Integer) = 20 And (CType(TextBoxLeftFoot.Text, Integer) >= 7 And CType(TextBoxLeftFoot.Text, Integer) < 9) Then
            If CType(TextBoxTechnique.Text, Integer) > 16 Then
                NUDPrecPiedFai.Value = 4
            Else
                NUDPrecPiedFai.Value = 3
            End If
            NUDFrPiedFai.Value = 3
        ElseIf CType(TextBoxRightFoot.Text, Integer) = 20 And (CType(TextBoxLeftFoot.Text, Integer) >= 9 And CType(TextBoxLeftFoot.Text, Integer) < 12) Then
            If CType(TextBoxTechnique.Text, Integer) > 16 Then
                NUDPrecPiedFai.Value = 5
            Else
                NUDPrecPiedFai.Value = 4
            End If
            NUDFrPiedFai.Value = 4
        ElseIf CType(TextBoxRightFoot.Text, Integer) = 20 And (CType(TextBoxLeftFoot.Text, Integer) >= 12 And CType(TextBoxLeftFoot.Text, Integer) < 14) Then
            If CType(TextBoxTechnique.Text, Integer) > 16 Then
                NUDPrecPiedFai.Value = 6
            Else
                NUDPrecPiedFai.Value = 5
            End If
            NUDFrPiedFai.Value = 5
        ElseIf CType(TextBoxRightFoot.Text, Integer) = 20 And (CType(TextBoxLeftFoot.Text, Integer) >= 14 And CType(TextBoxLeftFoot.Text, Integer) < 16) Then
            If CType(TextBoxTechnique.Text, Integer) > 16 Then
                NUDPrecPiedFai.Value = 7
            Else
                NUDPrecPiedFai.Value = 6
            End If
            NUDFrPiedFai.Value = 6
        ElseIf CType(TextBoxRightFoot.Text, Integer) = 20 And (CType(TextBoxLeftFoot.Text, Integer) >= 16 And CType(TextBoxLeftFoot.Text, Integer) < 18) Then
            If CType(TextBoxTechnique.Text, Integer) > 16 Then
                NUDPrecPiedFai.Value = 8
            Else
                NUDPrecPiedFai.Value = 7
            End If
            NUDFrPiedFai.Value = 7
        ElseIf CType(TextBoxRightFoot.Text, Integer) = 20 And CType(TextBoxLeftFoot.Text, Integer) >= 18 Then
            ' The top band sets both values to 8 whatever the technique, so NUDPrecPiedFai never
            ' goes above 8.
            NUDPrecPiedFai.Value = 8
            NUDFrPiedFai.Value = 8
        End If

        ' Mirrors the block above with the feet swapped. It runs afterwards, so if both feet are
        ' 20, each block hits its 18-or-more band and both values end as 8. A weak-foot rating of
        ' 0 or below matches no band in either block, and both controls keep their earlier values.
        If CType(TextBoxLeftFoot.Text, Integer) = 20 And (CType(TextBoxRightFoot.Text, Integer) > 0 And CType(TextBoxRightFoot.Text, Integer) < 5) Then
            If CType(TextBoxTechnique.Text, Integer) > 16 Then
                NUDPrecPiedFai.Value = 2
            Else
                NUDPrecPiedFai.Value = 1
            End If
            NUDFrPiedFai.Value = 1
        ElseIf CType(TextBoxLeftFoot.Text, Integer) = 20 And (CType(TextBoxRightFoot.Text, Integer) >= 5 And CType(TextBoxRightFoot.Text, Integer) < 7) Then
            If CType(TextBoxTechnique.Text, Integer) > 16 Then
                NUDPrecPiedFai.Value = 3
            Else
                NUDPrecPiedFai.Value = 2
            End If
            NUDFrPiedFai.Value = 2
        ElseIf CType(TextBoxLeftFoot.Text, Integer) = 20 And (CType(TextBoxRightFoot.Text, Integer) >= 7 And CType(TextBoxRightFoot.Text, Integer) < 9) Then
            If CType(TextBoxTechnique.Text, Integer) > 16 Then
                NUDPrecPiedFai.Value = 4
            Else
                NUDPrecPiedFai.Value = 3
            End If
            NUDFrPiedFai.Value = 3
        ElseIf CType(TextBoxLeftFoot.Text, Integer) = 20 And (CType(TextBoxRightFoot.Text, Integer) >= 9 And CType(TextBoxRightFoot.Text, Integer) < 12) Then
            If CType(TextBoxTechnique.Text, Integer) > 16 Then
                NUDPrecPiedFai.Value = 5
            Else
                NUDPrecPiedFai.Value = 4
            End If
            NUDFrPiedFai.Value = 4
        ElseIf CType(TextBoxLeftFoot.Text, Integer) = 20 And (CType(TextBoxRightFoot.Text, Integer) >= 12 And CType(TextBoxRightFoot.Text, Integer) < 14) Then
            If CType(TextBoxTechnique.Text, Integer) > 16 Then
                NUDPrecPiedFai.Value = 6
            Else
                NUDPrecPiedFai.Value = 5
            End If
            NUDFrPiedFai.Value = 5
        ElseIf CType(TextBoxLeftFoot.Text, Integer) = 20 And (CType(TextBoxRightFoot.Text, Integer) >= 14 And CType(TextBoxRightFoot.Text, Integer) < 16) Then
            If CType(TextBoxTechnique.Text, Integer) > 16 Then
                NUDPrecPiedFai.Value = 7
            Else
                NUDPrecPiedFai.Value = 6
            End If
            NUDFrPiedFai.Value = 6
        ElseIf CType(TextBoxLeftFoot.Text, Integer) = 20 And (CType(TextBoxRightFoot.Text, Integer) >= 16 And CType(TextBoxRightFoot.Text, Integer) < 18) Then
            If CType(TextBoxTechnique.Text, Integer) > 16 Then
                NUDPrecPiedFai.Value = 8
            Else
                NUDPrecPiedFai.Value = 7
            End If
            NUDFrPiedFai.Value = 7
        ElseIf CType(TextBoxLeftFoot.Text, Integer) = 20 And CType(TextBoxRightFoot.Text, Integer) >= 18 Then
            NUDPrecPiedFai.Value = 8
            NUDFrPiedFai.Value = 8
        End If


        ' Maps injury ratings 1-10 to A, 11-15 to B and 16 or more to C. For example, 15 gives B
        ' and 16 gives C. A rating of 0 or below selects nothing, and the previous letter stays.
        If (CType(TextBoxInjuryProness.Text, Integer) > 0 And CType(TextBoxInjuryProness.Text, Integer) < 11) Then
            ComboFreqBles.SelectedItem = "A"
        ElseIf (CType(TextBoxInjuryProness.Text, Integer) >= 11 And CType(TextBoxInjuryProness.Text, Integer) < 16) Then
            ComboFreqBles.SelectedItem = "B"
        ElseIf (CType(TextBoxInjuryProness.Text, Integer) >= 16) Then
            ComboFreqBles.SelectedItem = "C"
        End If

        ' Playable positions use a threshold of 15. Unlike the other fields, each checkbox is
        ' always set to True or False, so no earlier state survives.
        If CType(TextBoxGK.Text, Integer) >= 15 Then
            CheckBoxGK.Checked = True
        Else
            CheckBoxGK.Checked = False
        End If

        If CType(TextBoxSW.Text, Integer) >= 15 Then
            CheckBoxCWP.Checked = True
        Else
            CheckBoxCWP.Checked = False
        End If

        If CType(TextBoxDC.Text, Integer) >= 15 Then
            CheckBoxCB.Checked = True
        Else
            CheckBoxCB.Checked = False
        End If

        ' The side positions are merged: one side at 15 or more is enough to tick the box. For
        ' example, DL 16 and DR 3 gives True.
        If CType(TextBoxDR.Text, Integer) >= 15 Or CType(TextBoxDL.Text, Integer) >= 15 Then
            CheckBoxSB.Checked = True
        Else
            CheckBoxSB.Checked = False
        End If

        If CType(TextBoxDM.Text, Integer) >= 15 Then
            CheckBoxDMF.Checked = True
        Else
            CheckBoxDMF.Checked = False
        End If

        If CType(TextBoxWBL.Text, Integer) >= 15 Or CType(TextBoxWBR.Text, Integer) >= 15 Then
            CheckBoxWB.Checked = True
        Else
            CheckBoxWB.Checked = False
        End If

        If CType(TextBoxML.Text, Integer) >= 15 Or CType(TextBoxMR.Text, Integer) >= 15 Then
            CheckBoxSMF.Checked = True
        Else
            CheckBoxSMF.Checked = False
        End If

        If CType(TextBoxMC.Text, Integer) >= 15 Then
            CheckBoxCMF.Checked = True
        Else
            CheckBoxCMF.Checked = False
        End If

        If CType(TextBoxAML.Text, Integer) >= 15 Or CType(TextBoxAMR.Text, Integer) >= 15 Then
            CheckBoxWF.Checked = True
        Else
            CheckBoxWF.Checked = False
        End If

        If CType(TextBoxAMC.Text, Integer) >= 15 Then
            CheckBoxAMF.Checked = True
        Else
            CheckBoxAMF.Checked = False
        End If

        If CType(TextBoxST.Text, Integer) >= 15 Then
            CheckBoxCF.Checked = True
        Else
            CheckBoxCF.Checked = False
        End If

        If CType(TextBoxFR.Text, Integer) >= 15 Then
        End If

        'Affichage des différents postes évolués et basiques

        If CType(TextBoxGK.Text, Integer) = 20 Then
            ' The registered position is the first rating of exactly 20 in this order, so GK beats
            ' everything else. DL and DR both map to SB, WBL and WBR both map to WB, ML and MR to
            ' SMF, and AML and AMR to WF. If no rating is 20, the previous selection stays. The
            ' playable checkboxes above have already put the code into ComboPosEnreg's list.
            ComboPosEnreg.SelectedItem = "GK"
        ElseIf CType(TextBoxSW.Text, Integer) = 20 Then
            ComboPosEnreg.SelectedItem = "CWP"
        ElseIf CType(TextBoxDL.Text, Integer) = 20 Then
            ' DL is tested before DC and DR, so a player rated 20 at both DL and DC is registered
            ' as SB, not CB.
            ComboPosEnreg.SelectedItem = "SB"
        ElseIf CType(TextBoxDC.Text, Integer) = 20 Then
            ComboPosEnreg.SelectedItem = "CB"
        ElseIf CType(TextBoxDR.Text, Integer) = 20 Then
            ComboPosEnreg.SelectedItem = "SB"
        ElseIf CType(TextBoxDM.Text, Integer) = 20 Then
            ComboPosEnreg.SelectedItem = "DMF"
        ElseIf CType(TextBoxWBL.Text, Integer) = 20 Then
            ComboPosEnreg.SelectedItem = "WB"
        ElseIf CType(TextBoxWBR.Text, Integer) = 20 Then
            ComboPosEnreg.SelectedItem = "WB"
        ElseIf CType(TextBoxML.Text, Integer) = 20 Then
            ComboPosEnreg.SelectedItem = "SMF"
        ElseIf CType(TextBoxMC.Text, Integer) = 20 Then
            ' MC falls between ML and MR in the order. ML 20 with MC 20 gives SMF, but MC 20 with
            ' MR 20 gives CMF.
            ComboPosEnreg.SelectedItem = "CMF"
        ElseIf CType(TextBoxMR.Text, Integer) = 20 Then
            ComboPosEnreg.SelectedItem = "SMF"

        ElseIf CType(TextBoxAML.Text, Integer) = 20 Then
            ComboPosEnreg.SelectedItem = "WF"
        ElseIf CType(TextBoxAMC.Text, Integer) = 20 Then
            ComboPosEnreg.SelectedItem = "AMF"
        ElseIf CType(TextBoxAMR.Text, Integer) = 20 Then
            ComboPosEnreg.SelectedItem = "WF"
        ElseIf CType(TextBoxST.Text, Integer) = 20 Then
            ' ST is the last position that sets a value. A player whose only 20 is elsewhere keeps
            ' the earlier registered position.
            ComboPosEnreg.SelectedItem = "CF"
        ElseIf CType(TextBoxFR.Text, Integer) = 20 Then
        End If

        ' The side choice compares the strong foot with TextBoxLeft and TextBoxRight, which are
        ' not the foot boxes. A right-footed player gets Right when TextBoxLeft is 1-14 and Both
        ' when it is 15 or more. A left-footed player gets Left or Both from TextBoxRight in the
        ' same way. The right-foot tests come first, so with both feet at 20 and TextBoxLeft at
        ' 10, the result is Right. If the tested side rating is 0 or below and no later test
        ' matches, the selection stays unchanged.
        If CType(TextBoxRightFoot.Text, Integer) = 20 And (CType(TextBoxLeft.Text, Integer) > 0 And CType(TextBoxLeft.Text, Integer) < 15) Then
            ComboCotePref.SelectedItem = "Right"
        ElseIf CType(TextBoxRightFoot.Text, Integer) = 20 And CType(TextBoxLeft.Text, Integer) >= 15 Then
            ComboCotePref.SelectedItem = "Both"
        ElseIf CType(TextBoxLeftFoot.Text, Integer) = 20 And (CType(TextBoxRight.Text, Integer) > 0 And CType(TextBoxRight.Text, Integer) < 15) Then
            ComboCotePref.SelectedItem = "Left"
        ElseIf CType(TextBoxLeftFoot.Text, Integer) = 20 And CType(TextBoxRight.Text, Integer) >= 15 Then
            ComboCotePref.SelectedItem = "Both"
        End If

    End Sub

#End Region


End Class

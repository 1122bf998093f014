Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ball control follows the shared bands and the rule of storing 50 for values under 50.
    ''' </summary>
    Private Sub NUDTechnique_ValueChanged(sender As Object, e As EventArgs) Handles NUDTechnique.ValueChanged
        Select Case NUDTechnique.Value
            Case 0 To 49
                Ball_Ctrl = 50
                NUDTechnique.BackColor = Color.White
            Case 50 To 74
                Ball_Ctrl = Convert.ToInt32(NUDTechnique.Value)
                NUDTechnique.BackColor = Color.White
            Case 75 To 79
                Ball_Ctrl = Convert.ToInt32(NUDTechnique.Value)
                NUDTechnique.BackColor = Color.GreenYellow
            Case 80 To 89
                Ball_Ctrl = Convert.ToInt32(NUDTechnique.Value)
                NUDTechnique.BackColor = Color.Yellow
            Case 90 To 94
                Ball_Ctrl = Convert.ToInt32(NUDTechnique.Value)
                NUDTechnique.BackColor = Color.Orange
            Case 95 To 99
                Ball_Ctrl = Convert.ToInt32(NUDTechnique.Value)
                NUDTechnique.BackColor = Color.Red
        End Select

        Afficher_Radar()
        Technique_Rating()
    End Sub

    ''' <summary>
    ''' GK_Skill follows the shared bands and the rule of storing 50 for values under 50.
    ''' </summary>
    Private Sub NUDTechniqueGardien_ValueChanged(sender As Object, e As EventArgs) Handles NUDTechniqueGardien.ValueChanged
        Select Case NUDTechniqueGardien.Value
            Case 0 To 49
                GK_Skill = 50
                NUDTechniqueGardien.BackColor = Color.White
            Case 50 To 74
                GK_Skill = Convert.ToInt32(NUDTechniqueGardien.Value)
                NUDTechniqueGardien.BackColor = Color.White
            Case 75 To 79
                GK_Skill = Convert.ToInt32(NUDTechniqueGardien.Value)
                NUDTechniqueGardien.BackColor = Color.GreenYellow
            Case 80 To 89
                GK_Skill = Convert.ToInt32(NUDTechniqueGardien.Value)
                NUDTechniqueGardien.BackColor = Color.Yellow
            Case 90 To 94
                GK_Skill = Convert.ToInt32(NUDTechniqueGardien.Value)
                NUDTechniqueGardien.BackColor = Color.Orange
            Case 95 To 99
                GK_Skill = Convert.ToInt32(NUDTechniqueGardien.Value)
                NUDTechniqueGardien.BackColor = Color.Red
        End Select

        Afficher_Radar()
    End Sub

    ''' <summary>
    ''' Tenacity and teamwork feed no rating, so these two boxes only recolour themselves, like the
    ''' free-kick precision box.
    ''' </summary>
    Private Sub NUDMental_ValueChanged(sender As Object, e As EventArgs) Handles NUDMental.ValueChanged
        Select Case NUDMental.Value
            Case 0 To 74
                NUDMental.BackColor = Color.White
            Case 75 To 79
                NUDMental.BackColor = Color.GreenYellow
            Case 80 To 89
                NUDMental.BackColor = Color.Yellow
            Case 90 To 94
                NUDMental.BackColor = Color.Orange
            Case 95 To 99
                NUDMental.BackColor = Color.Red
        End Select
    End Sub

    Private Sub NUDJeuEquipe_ValueChanged(sender As Object, e As EventArgs) Handles NUDJeuEquipe.ValueChanged
        Select Case NUDJeuEquipe.Value
            Case 0 To 74
                NUDJeuEquipe.BackColor = Color.White
            Case 75 To 79
                NUDJeuEquipe.BackColor = Color.GreenYellow
            Case 80 To 89
                NUDJeuEquipe.BackColor = Color.Yellow
            Case 90 To 94
                NUDJeuEquipe.BackColor = Color.Orange
            Case 95 To 99
                NUDJeuEquipe.BackColor = Color.Red
        End Select
    End Sub

    ''' <summary>
    ''' The 1 to 3 awareness scale of NUD_Defence_Resistance: 1 is white, 2 orange, 3 red.
    ''' </summary>
    Private Sub NUD_Attack_Resistance_ValueChanged(sender As Object, e As EventArgs) Handles NUD_Attack_Resistance.ValueChanged
        Select Case NUD_Attack_Resistance.Value
            Case 1
                NUD_Attack_Resistance.BackColor = Color.White
            Case 2
                NUD_Attack_Resistance.BackColor = Color.Orange
            Case 3
                NUD_Attack_Resistance.BackColor = Color.Red
        End Select

        Afficher_Radar()
    End Sub

    ''' <summary>
    ''' Injury tolerance uses the colours of the player sheet: 3 red, 2 orange, 1 white.
    ''' </summary>
    Private Sub NumericUpDown_Injury_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_Injury.ValueChanged
        Select Case NumericUpDown_Injury.Value
            Case 3
                NumericUpDown_Injury.BackColor = Color.Red
            Case 2
                NumericUpDown_Injury.BackColor = Color.Orange
            Case Else
                NumericUpDown_Injury.BackColor = Color.White
        End Select
    End Sub

    ''' <summary>
    ''' Form and both weak-foot boxes use the 1 to 8 scale of the player sheet: 8 red, 7 orange,
    ''' 6 yellow, the rest white.
    ''' </summary>
    Private Sub NUDEndu_ValueChanged(sender As Object, e As EventArgs) Handles NUDEndu.ValueChanged
        Select Case NUDEndu.Value
            Case 8
                NUDEndu.BackColor = Color.Red
            Case 7
                NUDEndu.BackColor = Color.Orange
            Case 6
                NUDEndu.BackColor = Color.Yellow
            Case Else
                NUDEndu.BackColor = Color.White
        End Select
    End Sub

    Private Sub NUDPrecPiedFai_ValueChanged(sender As Object, e As EventArgs) Handles NUDPrecPiedFai.ValueChanged
        Select Case NUDPrecPiedFai.Value
            Case 8
                NUDPrecPiedFai.BackColor = Color.Red
            Case 7
                NUDPrecPiedFai.BackColor = Color.Orange
            Case 6
                NUDPrecPiedFai.BackColor = Color.Yellow
            Case Else
                NUDPrecPiedFai.BackColor = Color.White
        End Select
    End Sub

    Private Sub NUDFrPiedFai_ValueChanged(sender As Object, e As EventArgs) Handles NUDFrPiedFai.ValueChanged
        Select Case NUDFrPiedFai.Value
            Case 8
                NUDFrPiedFai.BackColor = Color.Red
            Case 7
                NUDFrPiedFai.BackColor = Color.Orange
            Case 6
                NUDFrPiedFai.BackColor = Color.Yellow
            Case Else
                NUDFrPiedFai.BackColor = Color.White
        End Select
    End Sub

    ''' <summary>
    ''' The category ratings are the rounded mean of the category's boxes, shown in the caption of
    ''' the category's group. Technique counts header, dribble and pass accuracy and speed, shot
    ''' accuracy, place kicking, swerve and ball control.
    ''' </summary>
    Private Sub Technique_Rating()
        Technique_Rate = Math.Round((NUDTete.Value + NUDPrDribble.Value + NUDPrPasseCourte.Value + NUDVtPasseCourte.Value + NUDPrPasseLongue.Value _
                                     + NUDVtPasseLongue.Value + NUDPrecisionTir.Value + NUDPrecisionCF.Value + NUDEffet.Value + NUDTechnique.Value) / 10, 0)
        GroupControl7.Text = "Technique : " & Technique_Rate
    End Sub

    ''' <summary>
    ''' Speed counts responsiveness, explosive power, dribble speed and top speed.
    ''' </summary>
    Private Sub Speed_Rating()
        Speed_Rate = Math.Round((NUDReaction.Value + NUDAgilite.Value + NUDVtDribble.Value + NUDVitesseMaximum.Value) / 4, 0)
        GroupControl8.Text = "Speed : " & Speed_Rate
    End Sub

    ''' <summary>
    ''' Physical counts body balance, stamina, kicking power and jump.
    ''' </summary>
    Private Sub Physical_Rating()
        Physical_Rate = Math.Round((NUDEquilibre.Value + NUDConditionPhysique.Value + NUDPuissanceTir.Value + NUDDetente.Value) / 4, 0)
        GroupControl9.Text = "Physical : " & Physical_Rate
    End Sub

End Class

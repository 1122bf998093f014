' Handles edits to the player ability spin boxes on this form. Each handler reads its control's
' new value, stores it in the matching form field and tints the box by how high the value is.
' After the switch it redraws the radar with Afficher_Radar, then recomputes one of three group
' ratings: physical, speed or technique. The handlers share no state except those form fields.
' Each one runs whenever its control's value changes, including when code sets the value.
Imports System.IO, System.Drawing.Imaging, System.Runtime.InteropServices
Imports System.Text, System.Configuration, System.Collections, System.Data

Imports Microsoft.VisualBasic.PowerPacks
Imports PES2013Lib.CPlayer
Imports PES2013Lib.Classe_Joueur

Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Balance handler, and the pattern every 0–99 handler below follows. The colour bands are 0–74
    ''' white, 75–79 green-yellow, 80–89 yellow, 90–94 orange and 95–99 red. For example, 82 falls
    ''' in the 80 To 89 case, so Body_Balance becomes 82 and the box turns yellow. 30 falls in the
    ''' first case, so Body_Balance becomes 50 and the box stays white.
    ''' </summary>
    Private Sub NUDEqui_ValueChanged(sender As Object, e As EventArgs) Handles NUDEquilibre.ValueChanged

        ' Select Case tests the control's Decimal value against inclusive ranges. The six ranges
        ' cover every whole number from 0 to 99 with no overlap, so any integer in that span hits
        ' exactly one case. A value outside 0–99 hits none, leaving the field and colour
        ' unchanged, but the radar and rating below still run.
        Select Case NUDEquilibre.Value
            Case 0 To 49
                ' Floor: an input below 50 is not copied, so the field is set to 50 while the box
                ' keeps showing the lower number.
                Body_Balance = 50
                NUDEquilibre.BackColor = Color.White

            Case 50 To 74
                ' Convert.ToInt32 narrows the Decimal to Integer, which is exact for whole-number
                ' values.
                Body_Balance = Convert.ToInt32(NUDEquilibre.Value)
                NUDEquilibre.BackColor = Color.White

            Case 75 To 79

                Body_Balance = Convert.ToInt32(NUDEquilibre.Value)
                NUDEquilibre.BackColor = Color.GreenYellow

            Case 80 To 89

                Body_Balance = Convert.ToInt32(NUDEquilibre.Value)
                NUDEquilibre.BackColor = Color.Yellow

            Case 90 To 94

                Body_Balance = Convert.ToInt32(NUDEquilibre.Value)
                NUDEquilibre.BackColor = Color.Orange

            Case 95 To 99

                Body_Balance = Convert.ToInt32(NUDEquilibre.Value)
                NUDEquilibre.BackColor = Color.Red

        End Select

        ' These calls come after the switch, so the redraw and the physical rating follow the
        ' value just stored.
        Afficher_Radar()
        Physical_Rating()

    End Sub

    ''' <summary>
    ''' Stamina uses the same banding as balance. For example, 40 stores 50 and leaves the box
    ''' white, while 91 stores 91 and turns it orange.
    ''' </summary>
    Private Sub NUDCondPhys_ValueChanged(sender As Object, e As EventArgs) Handles NUDConditionPhysique.ValueChanged

        Select Case NUDConditionPhysique.Value
            Case 0 To 49
                Stamina = 50
                NUDConditionPhysique.BackColor = Color.White

            Case 50 To 74

                Stamina = Convert.ToInt32(NUDConditionPhysique.Value)
                NUDConditionPhysique.BackColor = Color.White

            Case 75 To 79

                Stamina = Convert.ToInt32(NUDConditionPhysique.Value)
                NUDConditionPhysique.BackColor = Color.GreenYellow

            Case 80 To 89

                Stamina = Convert.ToInt32(NUDConditionPhysique.Value)
                NUDConditionPhysique.BackColor = Color.Yellow

            Case 90 To 94

                Stamina = Convert.ToInt32(NUDConditionPhysique.Value)
                NUDConditionPhysique.BackColor = Color.Orange

            Case 95 To 99

                Stamina = Convert.ToInt32(NUDConditionPhysique.Value)
                NUDConditionPhysique.BackColor = Color.Red

        End Select

        ' Stamina, balance, kicking power and jump are the four abilities in this file that
        ' recompute Physical_Rating.
        Afficher_Radar()
        Physical_Rating()


    End Sub

    ''' <summary>
    ''' Top speed writes Top_Speed with the same 50 floor and colour bands, then refreshes the speed
    ''' group.
    ''' </summary>
    Private Sub NUDVitMax_ValueChanged(sender As Object, e As EventArgs) Handles NUDVitesseMaximum.ValueChanged

        Select Case NUDVitesseMaximum.Value
            Case 0 To 49
                Top_Speed = 50
                NUDVitesseMaximum.BackColor = Color.White

            Case 50 To 74
                Top_Speed = Convert.ToInt32(NUDVitesseMaximum.Value)
                NUDVitesseMaximum.BackColor = Color.White

            Case 75 To 79
                Top_Speed = Convert.ToInt32(NUDVitesseMaximum.Value)
                NUDVitesseMaximum.BackColor = Color.GreenYellow

            Case 80 To 89
                Top_Speed = Convert.ToInt32(NUDVitesseMaximum.Value)
                NUDVitesseMaximum.BackColor = Color.Yellow

            Case 90 To 94
                Top_Speed = Convert.ToInt32(NUDVitesseMaximum.Value)
                NUDVitesseMaximum.BackColor = Color.Orange

            Case 95 To 99
                Top_Speed = Convert.ToInt32(NUDVitesseMaximum.Value)
                NUDVitesseMaximum.BackColor = Color.Red

        End Select

        Afficher_Radar()
        ' Top speed, reaction, agility and dribble speed are the handlers here that recompute
        ' Speed_Rating.
        Speed_Rating()

    End Sub

    ''' <summary>
    ''' Defence resistance uses a three-step scale instead of 0–99: 1 is white, 2 orange and 3 red.
    ''' No field is written here. Any value other than 1, 2 or 3 matches no case and keeps the
    ''' previous colour.
    ''' </summary>
    Private Sub NUD_Defence_Resistance_ValueChanged(sender As Object, e As EventArgs) Handles NUD_Defence_Resistance.ValueChanged

        Select Case NUD_Defence_Resistance.Value
            Case 1

                NUD_Defence_Resistance.BackColor = Color.White

            Case 2

                NUD_Defence_Resistance.BackColor = Color.Orange

            Case 3

                NUD_Defence_Resistance.BackColor = Color.Red

        End Select

        ' Only the radar is redrawn, because this ability triggers none of the three rating
        ' routines.
        Afficher_Radar()

    End Sub

    ''' <summary>
    ''' Reaction writes Response. For example, 77 stores 77 with a green-yellow box, and 12 stores
    ''' 50 with a white box.
    ''' </summary>
    Private Sub NUDReac_ValueChanged(sender As Object, e As EventArgs) Handles NUDReaction.ValueChanged

        Select Case NUDReaction.Value
            Case 0 To 49

                Response = 50
                NUDReaction.BackColor = Color.White

            Case 50 To 74

                Response = Convert.ToInt32(NUDReaction.Value)
                NUDReaction.BackColor = Color.White

            Case 75 To 79

                Response = Convert.ToInt32(NUDReaction.Value)
                NUDReaction.BackColor = Color.GreenYellow

            Case 80 To 89

                Response = Convert.ToInt32(NUDReaction.Value)
                NUDReaction.BackColor = Color.Yellow

            Case 90 To 94

                Response = Convert.ToInt32(NUDReaction.Value)
                NUDReaction.BackColor = Color.Orange

            Case 95 To 99

                Response = Convert.ToInt32(NUDReaction.Value)
                NUDReaction.BackColor = Color.Red

        End Select

        Afficher_Radar()
        ' Reaction belongs to the speed group, so Speed_Rating is recomputed.
        Speed_Rating()

    End Sub

    ''' <summary>
    ''' The agility control writes the Explosive field, using the usual 50 floor and colour bands.
    ''' </summary>
    Private Sub NUDAgilite_ValueChanged(sender As Object, e As EventArgs) Handles NUDAgilite.ValueChanged

        Select Case NUDAgilite.Value
            Case 0 To 49

                Explosive = 50
                NUDAgilite.BackColor = Color.White

            Case 50 To 74

                Explosive = Convert.ToInt32(NUDAgilite.Value)
                NUDAgilite.BackColor = Color.White

            Case 75 To 79

                Explosive = Convert.ToInt32(NUDAgilite.Value)
                NUDAgilite.BackColor = Color.GreenYellow

            Case 80 To 89

                Explosive = Convert.ToInt32(NUDAgilite.Value)
                NUDAgilite.BackColor = Color.Yellow

            Case 90 To 94

                Explosive = Convert.ToInt32(NUDAgilite.Value)
                NUDAgilite.BackColor = Color.Orange

            Case 95 To 99

                Explosive = Convert.ToInt32(NUDAgilite.Value)
                NUDAgilite.BackColor = Color.Red

        End Select

        Afficher_Radar()
        ' Agility also feeds the speed group.
        Speed_Rating()

    End Sub

    ''' <summary>
    ''' Dribble accuracy writes Dribble_Acc. Values 0–49 store 50, and 50–99 store the shown number.
    ''' </summary>
    Private Sub NUDPrecDrib_ValueChanged(sender As Object, e As EventArgs) Handles NUDPrDribble.ValueChanged

        Select Case NUDPrDribble.Value
            Case 0 To 49

                Dribble_Acc = 50
                NUDPrDribble.BackColor = Color.White

            Case 50 To 74

                Dribble_Acc = Convert.ToInt32(NUDPrDribble.Value)
                NUDPrDribble.BackColor = Color.White

            Case 75 To 79

                Dribble_Acc = Convert.ToInt32(NUDPrDribble.Value)
                NUDPrDribble.BackColor = Color.GreenYellow

            Case 80 To 89

                Dribble_Acc = Convert.ToInt32(NUDPrDribble.Value)
                NUDPrDribble.BackColor = Color.Yellow

            Case 90 To 94

                Dribble_Acc = Convert.ToInt32(NUDPrDribble.Value)
                NUDPrDribble.BackColor = Color.Orange

            Case 95 To 99

                Dribble_Acc = Convert.ToInt32(NUDPrDribble.Value)
                NUDPrDribble.BackColor = Color.Red

        End Select

        Afficher_Radar()
        ' Dribble accuracy is grouped with technique, unlike dribble speed below.
        Technique_Rating()

    End Sub

    ''' <summary>
    ''' Dribble speed writes Dribble_Speed with the same floor and bands.
    ''' </summary>
    Private Sub NUDVitDrib_ValueChanged(sender As Object, e As EventArgs) Handles NUDVtDribble.ValueChanged

        Select Case NUDVtDribble.Value
            Case 0 To 49

                Dribble_Speed = 50
                NUDVtDribble.BackColor = Color.White

            Case 50 To 74

                Dribble_Speed = Convert.ToInt32(NUDVtDribble.Value)
                NUDVtDribble.BackColor = Color.White

            Case 75 To 79

                Dribble_Speed = Convert.ToInt32(NUDVtDribble.Value)
                NUDVtDribble.BackColor = Color.GreenYellow

            Case 80 To 89

                Dribble_Speed = Convert.ToInt32(NUDVtDribble.Value)
                NUDVtDribble.BackColor = Color.Yellow

            Case 90 To 94

                Dribble_Speed = Convert.ToInt32(NUDVtDribble.Value)
                NUDVtDribble.BackColor = Color.Orange

            Case 95 To 99

                Dribble_Speed = Convert.ToInt32(NUDVtDribble.Value)
                NUDVtDribble.BackColor = Color.Red

        End Select

        Afficher_Radar()
        ' Dribble speed feeds Speed_Rating, not Technique_Rating, so the two dribble controls
        ' update different group ratings.
        Speed_Rating()

    End Sub

    ''' <summary>
    ''' Short pass accuracy writes S_P_Acc. For example, 96 stores 96 and turns the box red.
    ''' </summary>
    Private Sub NUDPrecPasCt_ValueChanged(sender As Object, e As EventArgs) Handles NUDPrPasseCourte.ValueChanged

        Select Case NUDPrPasseCourte.Value
            Case 0 To 49

                S_P_Acc = 50
                NUDPrPasseCourte.BackColor = Color.White

            Case 50 To 74

                S_P_Acc = Convert.ToInt32(NUDPrPasseCourte.Value)
                NUDPrPasseCourte.BackColor = Color.White

            Case 75 To 79

                S_P_Acc = Convert.ToInt32(NUDPrPasseCourte.Value)
                NUDPrPasseCourte.BackColor = Color.GreenYellow

            Case 80 To 89

                S_P_Acc = Convert.ToInt32(NUDPrPasseCourte.Value)
                NUDPrPasseCourte.BackColor = Color.Yellow

            Case 90 To 94

                S_P_Acc = Convert.ToInt32(NUDPrPasseCourte.Value)
                NUDPrPasseCourte.BackColor = Color.Orange

            Case 95 To 99

                S_P_Acc = Convert.ToInt32(NUDPrPasseCourte.Value)
                NUDPrPasseCourte.BackColor = Color.Red

        End Select

        Afficher_Radar()
        ' Passing, shooting accuracy, curl and heading controls all recompute Technique_Rating.
        Technique_Rating()

    End Sub

    ''' <summary>
    ''' Short pass speed writes S_P_Speed. Unlike dribble speed, it counts toward technique rather
    ''' than speed.
    ''' </summary>
    Private Sub NUDVitPasCt_ValueChanged(sender As Object, e As EventArgs) Handles NUDVtPasseCourte.ValueChanged
        Select Case NUDVtPasseCourte.Value
            Case 0 To 49

                S_P_Speed = 50
                NUDVtPasseCourte.BackColor = Color.White

            Case 50 To 74

                S_P_Speed = Convert.ToInt32(NUDVtPasseCourte.Value)
                NUDVtPasseCourte.BackColor = Color.White

            Case 75 To 79

                S_P_Speed = Convert.ToInt32(NUDVtPasseCourte.Value)
                NUDVtPasseCourte.BackColor = Color.GreenYellow

            Case 80 To 89

                S_P_Speed = Convert.ToInt32(NUDVtPasseCourte.Value)
                NUDVtPasseCourte.BackColor = Color.Yellow

            Case 90 To 94

                S_P_Speed = Convert.ToInt32(NUDVtPasseCourte.Value)
                NUDVtPasseCourte.BackColor = Color.Orange

            Case 95 To 99

                S_P_Speed = Convert.ToInt32(NUDVtPasseCourte.Value)
                NUDVtPasseCourte.BackColor = Color.Red

        End Select

        Afficher_Radar()
        ' Recompute the technique group after the stored pass speed changes.
        Technique_Rating()
    End Sub

    ''' <summary>
    ''' Long pass accuracy writes L_P_Acc. For example, 88 falls in 80 To 89, stores 88 and turns
    ''' the box yellow.
    ''' </summary>
    Private Sub NUDPrecPasLg_ValueChanged(sender As Object, e As EventArgs) Handles NUDPrPasseLongue.ValueChanged
        Select Case NUDPrPasseLongue.Value
            Case 0 To 49

                L_P_Acc = 50
                NUDPrPasseLongue.BackColor = Color.White

            Case 50 To 74

                L_P_Acc = Convert.ToInt32(NUDPrPasseLongue.Value)
                NUDPrPasseLongue.BackColor = Color.White

            Case 75 To 79

                L_P_Acc = Convert.ToInt32(NUDPrPasseLongue.Value)
                NUDPrPasseLongue.BackColor = Color.GreenYellow

            Case 80 To 89

                L_P_Acc = Convert.ToInt32(NUDPrPasseLongue.Value)
                NUDPrPasseLongue.BackColor = Color.Yellow

            Case 90 To 94

                L_P_Acc = Convert.ToInt32(NUDPrPasseLongue.Value)
                NUDPrPasseLongue.BackColor = Color.Orange

            Case 95 To 99

                L_P_Acc = Convert.ToInt32(NUDPrPasseLongue.Value)
                NUDPrPasseLongue.BackColor = Color.Red

        End Select

        Afficher_Radar()
        ' Long pass accuracy belongs to the technique group.
        Technique_Rating()
    End Sub

    ''' <summary>
    ''' Long pass speed writes L_P_Speed and, like short pass speed, refreshes technique rather than
    ''' speed.
    ''' </summary>
    Private Sub NUDVitPasLg_ValueChanged(sender As Object, e As EventArgs) Handles NUDVtPasseLongue.ValueChanged
        Select Case NUDVtPasseLongue.Value
            Case 0 To 49

                L_P_Speed = 50
                NUDVtPasseLongue.BackColor = Color.White

            Case 50 To 74

                L_P_Speed = Convert.ToInt32(NUDVtPasseLongue.Value)
                NUDVtPasseLongue.BackColor = Color.White

            Case 75 To 79

                L_P_Speed = Convert.ToInt32(NUDVtPasseLongue.Value)
                NUDVtPasseLongue.BackColor = Color.GreenYellow

            Case 80 To 89

                L_P_Speed = Convert.ToInt32(NUDVtPasseLongue.Value)
                NUDVtPasseLongue.BackColor = Color.Yellow

            Case 90 To 94

                L_P_Speed = Convert.ToInt32(NUDVtPasseLongue.Value)
                NUDVtPasseLongue.BackColor = Color.Orange

            Case 95 To 99

                L_P_Speed = Convert.ToInt32(NUDVtPasseLongue.Value)
                NUDVtPasseLongue.BackColor = Color.Red

        End Select

        Afficher_Radar()
        ' Refresh the technique group for the new long pass speed.
        Technique_Rating()
    End Sub

    ''' <summary>
    ''' Shot accuracy writes Shot_Acc. For example, 93 falls in 90 To 94, stores 93 and turns the
    ''' box orange.
    ''' </summary>
    Private Sub NUDPrecTir_ValueChanged(sender As Object, e As EventArgs) Handles NUDPrecisionTir.ValueChanged
        Select Case NUDPrecisionTir.Value
            Case 0 To 49

                Shot_Acc = 50
                NUDPrecisionTir.BackColor = Color.White

            Case 50 To 74

                Shot_Acc = Convert.ToInt32(NUDPrecisionTir.Value)
                NUDPrecisionTir.BackColor = Color.White

            Case 75 To 79

                Shot_Acc = Convert.ToInt32(NUDPrecisionTir.Value)
                NUDPrecisionTir.BackColor = Color.GreenYellow

            Case 80 To 89

                Shot_Acc = Convert.ToInt32(NUDPrecisionTir.Value)
                NUDPrecisionTir.BackColor = Color.Yellow

            Case 90 To 94

                Shot_Acc = Convert.ToInt32(NUDPrecisionTir.Value)
                NUDPrecisionTir.BackColor = Color.Orange

            Case 95 To 99

                Shot_Acc = Convert.ToInt32(NUDPrecisionTir.Value)
                NUDPrecisionTir.BackColor = Color.Red

        End Select

        Afficher_Radar()
        ' Shot accuracy belongs to the technique group.
        Technique_Rating()
    End Sub

    ''' <summary>
    ''' The shot power control writes the Kicking field. Unlike shot accuracy, it is counted in the
    ''' physical group.
    ''' </summary>
    Private Sub NUDPuisTir_ValueChanged(sender As Object, e As EventArgs) Handles NUDPuissanceTir.ValueChanged
        Select Case NUDPuissanceTir.Value
            Case 0 To 49

                Kicking = 50
                NUDPuissanceTir.BackColor = Color.White

            Case 50 To 74

                Kicking = Convert.ToInt32(NUDPuissanceTir.Value)
                NUDPuissanceTir.BackColor = Color.White

            Case 75 To 79

                Kicking = Convert.ToInt32(NUDPuissanceTir.Value)
                NUDPuissanceTir.BackColor = Color.GreenYellow

            Case 80 To 89

                Kicking = Convert.ToInt32(NUDPuissanceTir.Value)
                NUDPuissanceTir.BackColor = Color.Yellow

            Case 90 To 94

                Kicking = Convert.ToInt32(NUDPuissanceTir.Value)
                NUDPuissanceTir.BackColor = Color.Orange

            Case 95 To 99

                Kicking = Convert.ToInt32(NUDPuissanceTir.Value)
                NUDPuissanceTir.BackColor = Color.Red

        End Select

        Afficher_Radar()
        ' Kicking is recomputed with physical, not technique, even though its neighbouring shot
        ' accuracy goes to technique.
        Physical_Rating()
    End Sub

    ''' <summary>
    ''' This control only changes colour: no field is assigned in any case, so there is no 50 floor.
    ''' The 0–49 and 50–74 cases therefore do the same thing, leaving the box white. The radar and
    ''' technique rating are still refreshed afterwards.
    ''' </summary>
    Private Sub NUDPrecCF_ValueChanged(sender As Object, e As EventArgs) Handles NUDPrecisionCF.ValueChanged
        Select Case NUDPrecisionCF.Value
            Case 0 To 49

                ' This case matches the next one because there is no stored value to raise to 50.
                NUDPrecisionCF.BackColor = Color.White

            Case 50 To 74

                NUDPrecisionCF.BackColor = Color.White

            Case 75 To 79

                NUDPrecisionCF.BackColor = Color.GreenYellow

            Case 80 To 89

                NUDPrecisionCF.BackColor = Color.Yellow

            Case 90 To 94

                NUDPrecisionCF.BackColor = Color.Orange

            Case 95 To 99

                NUDPrecisionCF.BackColor = Color.Red

        End Select

        Afficher_Radar()
        ' Refresh even though nothing was stored above, so the radar and technique rating run
        ' after every change of this control.
        Technique_Rating()
    End Sub

    ''' <summary>
    ''' Colour-only handler like the previous one: the box is tinted by band, no field is written,
    ''' and the radar and technique rating are refreshed.
    ''' </summary>
    Private Sub NUDEffet_ValueChanged(sender As Object, e As EventArgs) Handles NUDEffet.ValueChanged
        Select Case NUDEffet.Value
            Case 0 To 49

                NUDEffet.BackColor = Color.White

            Case 50 To 74

                NUDEffet.BackColor = Color.White

            Case 75 To 79

                NUDEffet.BackColor = Color.GreenYellow

            Case 80 To 89

                NUDEffet.BackColor = Color.Yellow

            Case 90 To 94

                NUDEffet.BackColor = Color.Orange

            Case 95 To 99

                NUDEffet.BackColor = Color.Red

        End Select

        Afficher_Radar()
        ' Curl belongs to the technique group.
        Technique_Rating()
    End Sub

    ''' <summary>
    ''' Heading writes Header. For example, 49 stores 50 and 50 stores 50, so the field cannot tell
    ''' those two inputs apart.
    ''' </summary>
    Private Sub NUDTete_ValueChanged(sender As Object, e As EventArgs) Handles NUDTete.ValueChanged
        Select Case NUDTete.Value
            Case 0 To 49

                Header = 50
                NUDTete.BackColor = Color.White

            Case 50 To 74

                Header = Convert.ToInt32(NUDTete.Value)
                NUDTete.BackColor = Color.White

            Case 75 To 79

                Header = Convert.ToInt32(NUDTete.Value)
                NUDTete.BackColor = Color.GreenYellow

            Case 80 To 89

                Header = Convert.ToInt32(NUDTete.Value)
                NUDTete.BackColor = Color.Yellow

            Case 90 To 94

                Header = Convert.ToInt32(NUDTete.Value)
                NUDTete.BackColor = Color.Orange

            Case 95 To 99

                Header = Convert.ToInt32(NUDTete.Value)
                NUDTete.BackColor = Color.Red

        End Select

        Afficher_Radar()
        ' Heading is grouped with technique here, not with jump's physical group.
        Technique_Rating()
    End Sub

    ''' <summary>
    ''' The jump control writes the Jump field with the usual floor and bands. For example, 97
    ''' stores 97 and turns the box red.
    ''' </summary>
    Private Sub NUDDetente_ValueChanged(sender As Object, e As EventArgs) Handles NUDDetente.ValueChanged
        Select Case NUDDetente.Value
            Case 0 To 49

                Jump = 50
                NUDDetente.BackColor = Color.White

            Case 50 To 74

                Jump = Convert.ToInt32(NUDDetente.Value)
                NUDDetente.BackColor = Color.White

            Case 75 To 79

                Jump = Convert.ToInt32(NUDDetente.Value)
                NUDDetente.BackColor = Color.GreenYellow

            Case 80 To 89

                Jump = Convert.ToInt32(NUDDetente.Value)
                NUDDetente.BackColor = Color.Yellow

            Case 90 To 94

                Jump = Convert.ToInt32(NUDDetente.Value)
                NUDDetente.BackColor = Color.Orange

            Case 95 To 99

                Jump = Convert.ToInt32(NUDDetente.Value)
                NUDDetente.BackColor = Color.Red

        End Select

        Afficher_Radar()
        ' Jump completes the physical group together with balance, stamina and kicking.
        Physical_Rating()
    End Sub

End Class

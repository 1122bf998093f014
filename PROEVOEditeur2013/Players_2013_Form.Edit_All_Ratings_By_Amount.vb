Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Subtracts NUD_StatsIndiv points from every rating, with a floor of 1. Example: 60 minus 10
    ''' gives 50, while 5 minus 10 gives -5, which is stored as 1.
    ''' </summary>
    Private Sub Button_Moins_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Moins.Click
        ' The locals live only for this click, so nothing carries over between clicks. Each run
        ' starts from whatever the 23 rating controls show at that moment.
        Dim Attaque, Defense, Equilibre, Ageg, Cond_, CondPhy, RECONST, VitMAX, Reac, BallCtrl, Agil, RapDribb, VtDribb, PassC_pr, PassC_u, PassL_pr, PassL_u, TirPrec_, TirForce_, Centre_, CalibFK, EffeT, TeteE, Detente, Garde, GardeVivac, Mental, Tactick As Integer
        ' Every result is computed before any control is written, so each one uses the ratings as
        ' they stood at the click. Value is Decimal, and assigning it to an Integer rounds; this
        ' only matters when a value has a fractional part.
        Attaque = (NUDAttaque.Value - NUD_StatsIndiv.Value)
        ' Each line reads NUD_StatsIndiv again. No rating is written until the checks below, so
        ' every one of the 23 subtractions uses the same amount.
        Defense = (NUDDefense.Value - NUD_StatsIndiv.Value)
        Equilibre = (NUDEquilibre.Value - NUD_StatsIndiv.Value)
        ' With a fractional amount the conversion rounds half to even. So 60 minus 2.5 is 57.5,
        ' stored as 58, while 60 minus 3.5 is 56.5, stored as 56.
        CondPhy = (NUDConditionPhysique.Value - NUD_StatsIndiv.Value)
        VitMAX = (NUDVitesseMaximum.Value - NUD_StatsIndiv.Value)
        Reac = (NUDReaction.Value - NUD_StatsIndiv.Value)
        Agil = (NUDAgilite.Value - NUD_StatsIndiv.Value)
        RapDribb = (NUDPrDribble.Value - NUD_StatsIndiv.Value)
        VtDribb = (NUDVtDribble.Value - NUD_StatsIndiv.Value)
        PassC_pr = (NUDPrPasseCourte.Value - NUD_StatsIndiv.Value)
        ' Each difference depends only on its own control's old value and the shared amount. These
        ' lines can therefore be reordered without changing any result.
        PassC_u = (NUDVtPasseCourte.Value - NUD_StatsIndiv.Value)
        PassL_pr = (NUDPrPasseLongue.Value - NUD_StatsIndiv.Value)
        PassL_u = (NUDVtPasseLongue.Value - NUD_StatsIndiv.Value)
        TirPrec_ = (NUDPrecisionTir.Value - NUD_StatsIndiv.Value)
        TirForce_ = (NUDPuissanceTir.Value - NUD_StatsIndiv.Value)
        CalibFK = (NUDPrecisionCF.Value - NUD_StatsIndiv.Value)
        EffeT = (NUDEffet.Value - NUD_StatsIndiv.Value)
        TeteE = (NUDTete.Value - NUD_StatsIndiv.Value)
        Detente = (NUDDetente.Value - NUD_StatsIndiv.Value)
        ' Cond_ holds the NUDTechnique result here and in both percent handlers, and Ageg holds
        ' the NUDJeuEquipe one.
        Cond_ = (NUDTechnique.Value - NUD_StatsIndiv.Value)
        ' Mental, GardeVivac and Ageg follow the same pattern as the lines above. Each reads one
        ' rating control and the shared amount, and nothing else.
        Mental = (NUDMental.Value - NUD_StatsIndiv.Value)
        GardeVivac = (NUDTechniqueGardien.Value - NUD_StatsIndiv.Value)
        Ageg = (NUDJeuEquipe.Value - NUD_StatsIndiv.Value)

        ' Only the floor is checked. With a non-negative amount, a result cannot rise above the
        ' rating it started from.
        If Attaque < 1 Then
            NUDAttaque.Value = 1
        Else
            ' The Integer widens back to Decimal on assignment. Setting Value requires the number
            ' to lie within the control's Minimum and Maximum range, so the floor of 1 relies on
            ' each control accepting 1.
            NUDAttaque.Value = Attaque
        End If
        If Defense < 1 Then
            NUDDefense.Value = 1
        Else
            NUDDefense.Value = Defense
        End If
        If Equilibre < 1 Then
            NUDEquilibre.Value = 1
        Else
            NUDEquilibre.Value = Equilibre
        End If
        If CondPhy < 1 Then
            NUDConditionPhysique.Value = 1
        Else
            NUDConditionPhysique.Value = CondPhy
        End If
        ' Every value written by this handler is either 1 or a rounded Integer. A rating therefore
        ' always leaves this handler as a whole number, even if it held a fraction before.
        If VitMAX < 1 Then
            NUDVitesseMaximum.Value = 1
        Else
            NUDVitesseMaximum.Value = VitMAX
        End If
        If Reac < 1 Then
            NUDReaction.Value = 1
        Else
            NUDReaction.Value = Reac
        End If
        If Agil < 1 Then
            NUDAgilite.Value = 1
        Else
            NUDAgilite.Value = Agil
        End If
        If RapDribb < 1 Then
            NUDPrDribble.Value = 1
        Else
            NUDPrDribble.Value = RapDribb
        End If
        If VtDribb < 1 Then
            NUDVtDribble.Value = 1
        Else
            NUDVtDribble.Value = VtDribb
        End If
        ' The Pr and Vt pairs for dribble and passes get the same treatment as every other rating.
        ' No rating's result depends on another rating.
        If PassC_pr < 1 Then
            NUDPrPasseCourte.Value = 1
        Else
            NUDPrPasseCourte.Value = PassC_pr
        End If
        If PassC_u < 1 Then
            NUDVtPasseCourte.Value = 1
        Else
            NUDVtPasseCourte.Value = PassC_u
        End If
        If PassL_pr < 1 Then
            NUDPrPasseLongue.Value = 1
        Else
            NUDPrPasseLongue.Value = PassL_pr
        End If
        If PassL_u < 1 Then
            NUDVtPasseLongue.Value = 1
        Else
            NUDVtPasseLongue.Value = PassL_u
        End If
        If TirPrec_ < 1 Then
            NUDPrecisionTir.Value = 1
        Else
            NUDPrecisionTir.Value = TirPrec_
        End If
        ' Each If and Else pair is independent, so a rating that hits the floor does not affect
        ' the ones written after it.
        If TirForce_ < 1 Then
            NUDPuissanceTir.Value = 1
        Else
            NUDPuissanceTir.Value = TirForce_
        End If
        If CalibFK < 1 Then
            NUDPrecisionCF.Value = 1
        Else
            NUDPrecisionCF.Value = CalibFK
        End If
        If EffeT < 1 Then
            NUDEffet.Value = 1
        Else
            NUDEffet.Value = EffeT
        End If
        If TeteE < 1 Then
            NUDTete.Value = 1
        Else
            NUDTete.Value = TeteE
        End If
        If Detente < 1 Then
            NUDDetente.Value = 1
        Else
            NUDDetente.Value = Detente
        End If
        ' The Cond_ check decides NUDTechnique. Renaming either side must keep this pairing
        ' consistent with the matching computation line in each of the three arithmetic handlers.
        If Cond_ < 1 Then
            NUDTechnique.Value = 1
        Else
            NUDTechnique.Value = Cond_
        End If
        If Mental < 1 Then
            NUDMental.Value = 1
        Else
            NUDMental.Value = Mental
        End If
        If GardeVivac < 1 Then
            NUDTechniqueGardien.Value = 1
        Else
            NUDTechniqueGardien.Value = GardeVivac
        End If
        ' NUDJeuEquipe is written last. If an earlier assignment throws, this rating and any
        ' others not yet reached keep their old values.
        If Ageg < 1 Then
            NUDJeuEquipe.Value = 1
        Else
            NUDJeuEquipe.Value = Ageg
        End If

    End Sub
    ''' <summary>
    ''' Raises every rating by NUD_StatsIndiv percent of itself, capped at 99. The Decimal
    ''' arithmetic is exact, and storing into an Integer rounds half to even. So 75 plus 7.5 gives
    ''' 82.5, which becomes 82, and 85 plus 8.5 gives 93.5, which becomes 94.
    ''' </summary>
    Private Sub Button_Plus_Pourcent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Plus_Pourcent.Click
        ' Each Decimal sum is rounded as it is stored in these Integer locals, before the ceiling
        ' check runs.
        Dim Attaque, Defense, Equilibre, Ageg, Cond_, CondPhy, RECONST, VitMAX, Reac, BallCtrl, Agil, RapDribb, VtDribb, PassC_pr, PassC_u, PassL_pr, PassL_u, TirPrec_, TirForce_, Centre_, CalibFK, EffeT, TeteE, Detente, Garde, GardeVivac, Mental, Tactick As Integer
        ' Small ratings may not move at all. For example, 3 raised by 10% is 3.3, which rounds
        ' back to 3, so repeated clicks leave it there.
        Attaque = (NUDAttaque.Value + (NUDAttaque.Value * NUD_StatsIndiv.Value) / 100)
        Defense = (NUDDefense.Value + (NUDDefense.Value * NUD_StatsIndiv.Value) / 100)
        Equilibre = (NUDEquilibre.Value + (NUDEquilibre.Value * NUD_StatsIndiv.Value) / 100)
        CondPhy = (NUDConditionPhysique.Value + (NUDConditionPhysique.Value * NUD_StatsIndiv.Value) / 100)
        VitMAX = (NUDVitesseMaximum.Value + (NUDVitesseMaximum.Value * NUD_StatsIndiv.Value) / 100)
        Reac = (NUDReaction.Value + (NUDReaction.Value * NUD_StatsIndiv.Value) / 100)
        Agil = (NUDAgilite.Value + (NUDAgilite.Value * NUD_StatsIndiv.Value) / 100)
        ' A percentage of 0 makes the added term 0, so each rating comes back unchanged.
        RapDribb = (NUDPrDribble.Value + (NUDPrDribble.Value * NUD_StatsIndiv.Value) / 100)
        VtDribb = (NUDVtDribble.Value + (NUDVtDribble.Value * NUD_StatsIndiv.Value) / 100)
        PassC_pr = (NUDPrPasseCourte.Value + (NUDPrPasseCourte.Value * NUD_StatsIndiv.Value) / 100)
        PassC_u = (NUDVtPasseCourte.Value + (NUDVtPasseCourte.Value * NUD_StatsIndiv.Value) / 100)
        PassL_pr = (NUDPrPasseLongue.Value + (NUDPrPasseLongue.Value * NUD_StatsIndiv.Value) / 100)
        PassL_u = (NUDVtPasseLongue.Value + (NUDVtPasseLongue.Value * NUD_StatsIndiv.Value) / 100)
        TirPrec_ = (NUDPrecisionTir.Value + (NUDPrecisionTir.Value * NUD_StatsIndiv.Value) / 100)
        TirForce_ = (NUDPuissanceTir.Value + (NUDPuissanceTir.Value * NUD_StatsIndiv.Value) / 100)
        CalibFK = (NUDPrecisionCF.Value + (NUDPrecisionCF.Value * NUD_StatsIndiv.Value) / 100)
        EffeT = (NUDEffet.Value + (NUDEffet.Value * NUD_StatsIndiv.Value) / 100)
        TeteE = (NUDTete.Value + (NUDTete.Value * NUD_StatsIndiv.Value) / 100)
        ' As in the subtraction handler, each sum reads only its own control and the shared
        ' percentage, so the order of these lines does not affect the results.
        Detente = (NUDDetente.Value + (NUDDetente.Value * NUD_StatsIndiv.Value) / 100)
        Cond_ = (NUDTechnique.Value + (NUDTechnique.Value * NUD_StatsIndiv.Value) / 100)
        Mental = (NUDMental.Value + (NUDMental.Value * NUD_StatsIndiv.Value) / 100)
        GardeVivac = (NUDTechniqueGardien.Value + (NUDTechniqueGardien.Value * NUD_StatsIndiv.Value) / 100)
        ' Ageg receives the NUDJeuEquipe result here too. The checks below must keep writing it
        ' back to NUDJeuEquipe.
        Ageg = (NUDJeuEquipe.Value + (NUDJeuEquipe.Value * NUD_StatsIndiv.Value) / 100)

        ' Only the ceiling is checked. With a non-negative percentage the result never drops below
        ' the starting rating. Example: 80 raised by 30% is 104, which is stored as 99.
        If Attaque > 99 Then
            NUDAttaque.Value = 99
        Else
            ' Results up to 99 are written as the rounded Integer, so every rating this handler
            ' sets is a whole number.
            NUDAttaque.Value = Attaque
        End If
        If Defense > 99 Then
            NUDDefense.Value = 99
        Else
            NUDDefense.Value = Defense
        End If
        If Equilibre > 99 Then
            NUDEquilibre.Value = 99
        Else
            NUDEquilibre.Value = Equilibre
        End If
        If CondPhy > 99 Then
            NUDConditionPhysique.Value = 99
        Else
            NUDConditionPhysique.Value = CondPhy
        End If
        If VitMAX > 99 Then
            NUDVitesseMaximum.Value = 99
        Else
            NUDVitesseMaximum.Value = VitMAX
        End If
        If Reac > 99 Then
            NUDReaction.Value = 99
        Else
            NUDReaction.Value = Reac
        End If
        If Agil > 99 Then
            NUDAgilite.Value = 99
        Else
            NUDAgilite.Value = Agil
        End If
        ' Like the rest, the dribble rating is capped on its own. A rating already at 99 stays at
        ' 99 for any non-negative percentage.
        If RapDribb > 99 Then
            NUDPrDribble.Value = 99
        Else
            NUDPrDribble.Value = RapDribb
        End If
        If VtDribb > 99 Then
            NUDVtDribble.Value = 99
        Else
            NUDVtDribble.Value = VtDribb
        End If
        If PassC_pr > 99 Then
            NUDPrPasseCourte.Value = 99
        Else
            NUDPrPasseCourte.Value = PassC_pr
        End If
        If PassC_u > 99 Then
            NUDVtPasseCourte.Value = 99
        Else
            NUDVtPasseCourte.Value = PassC_u
        End If
        If PassL_pr > 99 Then
            NUDPrPasseLongue.Value = 99
        Else
            NUDPrPasseLongue.Value = PassL_pr
        End If
        If PassL_u > 99 Then
            NUDVtPasseLongue.Value = 99
        Else
            NUDVtPasseLongue.Value = PassL_u
        End If
        ' Each cap decision looks only at one rating's result, so capping one value does not scale
        ' down the others.
        If TirPrec_ > 99 Then
            NUDPrecisionTir.Value = 99
        Else
            NUDPrecisionTir.Value = TirPrec_
        End If
        If TirForce_ > 99 Then
            NUDPuissanceTir.Value = 99
        Else
            NUDPuissanceTir.Value = TirForce_
        End If
        If CalibFK > 99 Then
            NUDPrecisionCF.Value = 99
        Else
            NUDPrecisionCF.Value = CalibFK
        End If
        If EffeT > 99 Then
            NUDEffet.Value = 99
        Else
            NUDEffet.Value = EffeT
        End If
        If TeteE > 99 Then
            NUDTete.Value = 99
        Else
            NUDTete.Value = TeteE
        End If
        If Detente > 99 Then
            NUDDetente.Value = 99
        Else
            NUDDetente.Value = Detente
        End If
        ' Cond_ here holds the raised NUDTechnique value, and it is written back to NUDTechnique.
        If Cond_ > 99 Then
            NUDTechnique.Value = 99
        Else
            NUDTechnique.Value = Cond_
        End If
        If Mental > 99 Then
            NUDMental.Value = 99
        Else
            NUDMental.Value = Mental
        End If
        If GardeVivac > 99 Then
            NUDTechniqueGardien.Value = 99
        Else
            NUDTechniqueGardien.Value = GardeVivac
        End If
        ' At a percentage of 100, every rating of 50 or more doubles to at least 100 and ends at
        ' 99. A rating of 49 doubles to 98 and is stored as is.
        If Ageg > 99 Then
            NUDJeuEquipe.Value = 99
        Else
            NUDJeuEquipe.Value = Ageg
        End If

    End Sub
    ''' <summary>
    ''' Lowers every rating by NUD_StatsIndiv percent of itself, with a floor of 1 and the same
    ''' half-to-even rounding as the raise. So 50 minus 15% is 42.5, stored as 42, and 99 minus 50%
    ''' is 49.5, stored as 50.
    ''' </summary>
    Private Sub Button_Moins_Pourcent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Moins_Pourcent.Click
        ' Each result below equals the old rating times (100 minus the percentage) over 100,
        ' rounded half to even when it is stored in these Integer locals.
        Dim Attaque, Defense, Equilibre, Ageg, Cond_, CondPhy, RECONST, VitMAX, Reac, BallCtrl, Agil, RapDribb, VtDribb, PassC_pr, PassC_u, PassL_pr, PassL_u, TirPrec_, TirForce_, Centre_, CalibFK, EffeT, TeteE, Detente, Garde, GardeVivac, Mental, Tactick As Integer

        ' For a percentage of 100 or more, each result is 0 or below, so every rating ends at 1.
        ' For percentages from 0 to 100, a rating of 1 stays 1, either by rounding or by the
        ' floor.
        Attaque = (NUDAttaque.Value - (NUDAttaque.Value * NUD_StatsIndiv.Value) / 100)
        Defense = (NUDDefense.Value - (NUDDefense.Value * NUD_StatsIndiv.Value) / 100)
        Equilibre = (NUDEquilibre.Value - (NUDEquilibre.Value * NUD_StatsIndiv.Value) / 100)
        CondPhy = (NUDConditionPhysique.Value - (NUDConditionPhysique.Value * NUD_StatsIndiv.Value) / 100)
        VitMAX = (NUDVitesseMaximum.Value - (NUDVitesseMaximum.Value * NUD_StatsIndiv.Value) / 100)
        Reac = (NUDReaction.Value - (NUDReaction.Value * NUD_StatsIndiv.Value) / 100)
        Agil = (NUDAgilite.Value - (NUDAgilite.Value * NUD_StatsIndiv.Value) / 100)
        RapDribb = (NUDPrDribble.Value - (NUDPrDribble.Value * NUD_StatsIndiv.Value) / 100)
        ' A percentage of 0 leaves every rating as it was, since the subtracted term is 0.
        VtDribb = (NUDVtDribble.Value - (NUDVtDribble.Value * NUD_StatsIndiv.Value) / 100)
        PassC_pr = (NUDPrPasseCourte.Value - (NUDPrPasseCourte.Value * NUD_StatsIndiv.Value) / 100)
        PassC_u = (NUDVtPasseCourte.Value - (NUDVtPasseCourte.Value * NUD_StatsIndiv.Value) / 100)
        PassL_pr = (NUDPrPasseLongue.Value - (NUDPrPasseLongue.Value * NUD_StatsIndiv.Value) / 100)
        PassL_u = (NUDVtPasseLongue.Value - (NUDVtPasseLongue.Value * NUD_StatsIndiv.Value) / 100)
        TirPrec_ = (NUDPrecisionTir.Value - (NUDPrecisionTir.Value * NUD_StatsIndiv.Value) / 100)
        TirForce_ = (NUDPuissanceTir.Value - (NUDPuissanceTir.Value * NUD_StatsIndiv.Value) / 100)
        CalibFK = (NUDPrecisionCF.Value - (NUDPrecisionCF.Value * NUD_StatsIndiv.Value) / 100)
        EffeT = (NUDEffet.Value - (NUDEffet.Value * NUD_StatsIndiv.Value) / 100)
        TeteE = (NUDTete.Value - (NUDTete.Value * NUD_StatsIndiv.Value) / 100)
        Detente = (NUDDetente.Value - (NUDDetente.Value * NUD_StatsIndiv.Value) / 100)
        ' Cond_ takes the lowered NUDTechnique value here, the same pairing the other two
        ' arithmetic handlers use.
        Cond_ = (NUDTechnique.Value - (NUDTechnique.Value * NUD_StatsIndiv.Value) / 100)
        Mental = (NUDMental.Value - (NUDMental.Value * NUD_StatsIndiv.Value) / 100)
        GardeVivac = (NUDTechniqueGardien.Value - (NUDTechniqueGardien.Value * NUD_StatsIndiv.Value) / 100)
        Ageg = (NUDJeuEquipe.Value - (NUDJeuEquipe.Value * NUD_StatsIndiv.Value) / 100)

        ' Only the floor is checked. With a percentage from 0 to 100, a result can never exceed
        ' the rating it started from.
        If Attaque < 1 Then
            NUDAttaque.Value = 1
        Else
            ' Values of 1 or more are written as the rounded Integer, so the stored rating is
            ' always a whole number.
            NUDAttaque.Value = Attaque
        End If
        If Defense < 1 Then
            NUDDefense.Value = 1
        Else
            NUDDefense.Value = Defense
        End If
        If Equilibre < 1 Then
            NUDEquilibre.Value = 1
        Else
            NUDEquilibre.Value = Equilibre
        End If
        If CondPhy < 1 Then
            NUDConditionPhysique.Value = 1
        Else
            NUDConditionPhysique.Value = CondPhy
        End If
        If VitMAX < 1 Then
            NUDVitesseMaximum.Value = 1
        Else
            NUDVitesseMaximum.Value = VitMAX
        End If
        If Reac < 1 Then
            NUDReaction.Value = 1
        Else
            NUDReaction.Value = Reac
        End If
        If Agil < 1 Then
            NUDAgilite.Value = 1
        Else
            NUDAgilite.Value = Agil
        End If
        ' Each floor check is separate, so one rating reaching 1 has no effect on the others.
        If RapDribb < 1 Then
            NUDPrDribble.Value = 1
        Else
            NUDPrDribble.Value = RapDribb
        End If
        If VtDribb < 1 Then
            NUDVtDribble.Value = 1
        Else
            NUDVtDribble.Value = VtDribb
        End If
        If PassC_pr < 1 Then
            NUDPrPasseCourte.Value = 1
        Else
            NUDPrPasseCourte.Value = PassC_pr
        End If
        If PassC_u < 1 Then
            NUDVtPasseCourte.Value = 1
        Else
            NUDVtPasseCourte.Value = PassC_u
        End If
        If PassL_pr < 1 Then
            NUDPrPasseLongue.Value = 1
        Else
            NUDPrPasseLongue.Value = PassL_pr
        End If
        If PassL_u < 1 Then
            NUDVtPasseLongue.Value = 1
        Else
            NUDVtPasseLongue.Value = PassL_u
        End If
        ' The shooting ratings follow the same rule. 40 lowered by 60% is 16, stored directly,
        ' while 1 lowered by 60% is 0.4, which rounds to 0 and becomes 1.
        If TirPrec_ < 1 Then
            NUDPrecisionTir.Value = 1
        Else
            NUDPrecisionTir.Value = TirPrec_
        End If
        If TirForce_ < 1 Then
            NUDPuissanceTir.Value = 1
        Else
            NUDPuissanceTir.Value = TirForce_
        End If
        If CalibFK < 1 Then
            NUDPrecisionCF.Value = 1
        Else
            NUDPrecisionCF.Value = CalibFK
        End If
        If EffeT < 1 Then
            NUDEffet.Value = 1
        Else
            NUDEffet.Value = EffeT
        End If
        If TeteE < 1 Then
            NUDTete.Value = 1
        Else
            NUDTete.Value = TeteE
        End If
        If Detente < 1 Then
            NUDDetente.Value = 1
        Else
            NUDDetente.Value = Detente
        End If
        ' NUDTechnique is written from Cond_, matching its computation above.
        If Cond_ < 1 Then
            NUDTechnique.Value = 1
        Else
            NUDTechnique.Value = Cond_
        End If
        If Mental < 1 Then
            NUDMental.Value = 1
        Else
            NUDMental.Value = Mental
        End If
        If GardeVivac < 1 Then
            NUDTechniqueGardien.Value = 1
        Else
            NUDTechniqueGardien.Value = GardeVivac
        End If
        ' All four handlers write the ratings in the same order, ending with NUDJeuEquipe.
        If Ageg < 1 Then
            NUDJeuEquipe.Value = 1
        Else
            NUDJeuEquipe.Value = Ageg
        End If
    End Sub
    ''' <summary>
    ''' Copies NUD_StatsIndiv into every rating with no clamping, so the 1 to 99 bounds hold only as
    ''' far as NUD_StatsIndiv's own range allows. NumericUpDown throws ArgumentOutOfRangeException
    ''' when Value is set outside a control's Minimum to Maximum range. In that case, ratings
    ''' earlier in this list keep their new value and later ones are not set.
    ''' </summary>
    Private Sub Button_Equal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Equal.Click
        ' No arithmetic and no Integer conversion happen here. NUD_StatsIndiv's Decimal value goes
        ' to each rating as it is, fractional part included, unlike the rounded results of the
        ' other handlers.
        NUDAttaque.Value = NUD_StatsIndiv.Value
        NUDDefense.Value = NUD_StatsIndiv.Value
        NUDEquilibre.Value = NUD_StatsIndiv.Value
        NUDConditionPhysique.Value = NUD_StatsIndiv.Value
        NUDVitesseMaximum.Value = NUD_StatsIndiv.Value
        NUDReaction.Value = NUD_StatsIndiv.Value
        NUDAgilite.Value = NUD_StatsIndiv.Value
        NUDPrDribble.Value = NUD_StatsIndiv.Value
        NUDVtDribble.Value = NUD_StatsIndiv.Value
        NUDPrPasseCourte.Value = NUD_StatsIndiv.Value
        NUDVtPasseCourte.Value = NUD_StatsIndiv.Value
        ' Each line reads NUD_StatsIndiv again, and NUD_StatsIndiv is never one of the targets, so
        ' every rating receives the same amount.
        NUDPrPasseLongue.Value = NUD_StatsIndiv.Value
        NUDVtPasseLongue.Value = NUD_StatsIndiv.Value
        NUDPrecisionTir.Value = NUD_StatsIndiv.Value
        NUDPuissanceTir.Value = NUD_StatsIndiv.Value
        NUDPrecisionCF.Value = NUD_StatsIndiv.Value
        NUDEffet.Value = NUD_StatsIndiv.Value
        NUDTete.Value = NUD_StatsIndiv.Value
        NUDDetente.Value = NUD_StatsIndiv.Value
        NUDTechnique.Value = NUD_StatsIndiv.Value
        NUDMental.Value = NUD_StatsIndiv.Value
        NUDTechniqueGardien.Value = NUD_StatsIndiv.Value
        ' These are the same 23 ratings the three arithmetic handlers adjust, written in the same
        ' order.
        NUDJeuEquipe.Value = NUD_StatsIndiv.Value
    End Sub
End Class

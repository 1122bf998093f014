' Raises all 23 rating controls of the player form in one click. ButtonP10, ButtonP5 and ButtonP2
' each raise every rating by a fixed share of its own current value (ten, five or two percent).
' Button_Plus instead adds the amount held in NUD_StatsIndiv to every rating. Each handler follows
' the same two steps: it first computes all 23 new values into locals, rounding each to an
' integer, then writes them back and stores any result above 99 as 99. The handlers share nothing
' but the form's controls, and each click starts from whatever those controls show at that moment,
' so repeated clicks compound.
Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a click on ButtonP10 by raising each rating by ten percent of its current value. The
    ''' first block reads every control and keeps its new value in a local. The second block writes
    ''' those locals back, capped at 99. Each new value depends only on its own control's value
    ''' before the click, so no rating is affected by another one that was raised earlier in the
    ''' same click.
    ''' </summary>
    Private Sub ButtonP10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonP10.Click
        ' The increase is the value times 10, divided by 100, added to the value. VB's / operator
        ' never truncates, so the sum keeps its fraction until Convert.ToInt32 rounds it to the
        ' nearest integer, with exact halves going to the even neighbour. For example, 75 gives
        ' 82.5, which becomes 82, while 85 gives 93.5, which becomes 94.
        Dim pPuissanceTir As Integer = Convert.ToInt32(NUDPuissanceTir.Value + ((NUDPuissanceTir.Value * 10) / 100))
        Dim pPrecTir As Integer = Convert.ToInt32(NUDPrecisionTir.Value + ((NUDPrecisionTir.Value * 10) / 100))
        Dim pPrecCoupFrc As Integer = Convert.ToInt32(NUDPrecisionCF.Value + ((NUDPrecisionCF.Value * 10) / 100))
        Dim pPrecPasseCourt As Integer = Convert.ToInt32(NUDPrPasseCourte.Value + ((NUDPrPasseCourte.Value * 10) / 100))
        Dim pPrecPasseLong As Integer = Convert.ToInt32(NUDPrPasseLongue.Value + ((NUDPrPasseLongue.Value * 10) / 100))
        Dim pEquilibre As Integer = Convert.ToInt32(NUDEquilibre.Value + ((NUDEquilibre.Value * 10) / 100))
        Dim pCondPhysique As Integer = Convert.ToInt32(NUDConditionPhysique.Value + ((NUDConditionPhysique.Value * 10) / 100))
        Dim pEffet As Integer = Convert.ToInt32(NUDEffet.Value + ((NUDEffet.Value * 10) / 100))
        ' Low ratings may not move at all: 4 gives 4.4, which rounds back to 4, while 5 gives 5.5,
        ' which rounds to 6. So ten percent changes a rating only from 5 upward.
        Dim pDetente As Integer = Convert.ToInt32(NUDDetente.Value + ((NUDDetente.Value * 10) / 100))
        Dim pVitesseMax As Integer = Convert.ToInt32(NUDVitesseMaximum.Value + ((NUDVitesseMaximum.Value * 10) / 100))
        Dim pVitessePasseCourt As Integer = Convert.ToInt32(NUDVtPasseCourte.Value + ((NUDVtPasseCourte.Value * 10) / 100))
        Dim pVitessePasseLong As Integer = Convert.ToInt32(NUDVtPasseLongue.Value + ((NUDVtPasseLongue.Value * 10) / 100))
        Dim pVitesseDribbl As Integer = Convert.ToInt32(NUDVtDribble.Value + ((NUDVtDribble.Value * 10) / 100))
        Dim pTete As Integer = Convert.ToInt32(NUDTete.Value + ((NUDTete.Value * 10) / 100))
        Dim pReaction As Integer = Convert.ToInt32(NUDReaction.Value + ((NUDReaction.Value * 10) / 100))
        Dim pAgilite As Integer = Convert.ToInt32(NUDAgilite.Value + ((NUDAgilite.Value * 10) / 100))
        Dim pRapiditeDribble As Integer = Convert.ToInt32(NUDPrDribble.Value + ((NUDPrDribble.Value * 10) / 100))
        Dim pAttaque As Integer = Convert.ToInt32(NUDAttaque.Value + ((NUDAttaque.Value * 10) / 100))
        Dim pDefense As Integer = Convert.ToInt32(NUDDefense.Value + ((NUDDefense.Value * 10) / 100))
        Dim pJeuEquipe As Integer = Convert.ToInt32(NUDJeuEquipe.Value + ((NUDJeuEquipe.Value * 10) / 100))
        Dim pTechnique As Integer = Convert.ToInt32(NUDTechnique.Value + ((NUDTechnique.Value * 10) / 100))
        Dim pTechniqueGard As Integer = Convert.ToInt32(NUDTechniqueGardien.Value + ((NUDTechniqueGardien.Value * 10) / 100))
        ' At this point all 23 results are held in locals and no control has been changed yet;
        ' only the If blocks below write to the form.
        Dim pMental As Integer = Convert.ToInt32(NUDMental.Value + ((NUDMental.Value * 10) / 100))
        ' A result over 99 is stored as 99 instead. For example, 91 gives 100.1, which rounds to
        ' 100 and is stored as 99, while 90 gives exactly 99 and is stored as computed. A rating
        ' already at 99 computes 108.9, rounds to 109, and stays at 99.
        If pAttaque > 99 Then : NUDAttaque.Value = 99
        Else : NUDAttaque.Value = pAttaque
        End If
        If pDefense > 99 Then : NUDDefense.Value = 99
        Else : NUDDefense.Value = pDefense
        End If
        If pEquilibre > 99 Then : NUDEquilibre.Value = 99
        Else : NUDEquilibre.Value = pEquilibre
        End If
        If pCondPhysique > 99 Then : NUDConditionPhysique.Value = 99
        Else : NUDConditionPhysique.Value = pCondPhysique
        End If
        If pVitesseMax > 99 Then : NUDVitesseMaximum.Value = 99
        Else : NUDVitesseMaximum.Value = pVitesseMax
        End If
        If pReaction > 99 Then : NUDReaction.Value = 99
        Else : NUDReaction.Value = pReaction
        End If
        If pAgilite > 99 Then : NUDAgilite.Value = 99
        Else : NUDAgilite.Value = pAgilite
        End If
        If pRapiditeDribble > 99 Then : NUDPrDribble.Value = 99
        Else : NUDPrDribble.Value = pRapiditeDribble
        End If
        If pVitesseDribbl > 99 Then : NUDVtDribble.Value = 99
        Else : NUDVtDribble.Value = pVitesseDribbl
        End If
        If pPrecPasseCourt > 99 Then : NUDPrPasseCourte.Value = 99
        Else : NUDPrPasseCourte.Value = pPrecPasseCourt
        End If
        If pVitessePasseCourt > 99 Then : NUDVtPasseCourte.Value = 99
        Else : NUDVtPasseCourte.Value = pVitessePasseCourt
        End If
        ' The writes follow a different order from the computations above. Because each one uses
        ' only its own local, that order does not change any value this handler computes.
        If pPrecPasseLong > 99 Then : NUDPrPasseLongue.Value = 99
        Else : NUDPrPasseLongue.Value = pPrecPasseLong
        End If
        If pVitessePasseLong > 99 Then : NUDVtPasseLongue.Value = 99
        Else : NUDVtPasseLongue.Value = pVitessePasseLong
        End If
        If pPrecTir > 99 Then : NUDPrecisionTir.Value = 99
        Else : NUDPrecisionTir.Value = pPrecTir
        End If
        If pPuissanceTir > 99 Then : NUDPuissanceTir.Value = 99
        Else : NUDPuissanceTir.Value = pPuissanceTir
        End If
        If pPrecCoupFrc > 99 Then : NUDPrecisionCF.Value = 99
        Else : NUDPrecisionCF.Value = pPrecCoupFrc
        End If
        If pEffet > 99 Then : NUDEffet.Value = 99
        Else : NUDEffet.Value = pEffet
        End If
        If pTete > 99 Then : NUDTete.Value = 99
        Else : NUDTete.Value = pTete
        End If
        If pDetente > 99 Then : NUDDetente.Value = 99
        Else : NUDDetente.Value = pDetente
        End If
        If pTechnique > 99 Then : NUDTechnique.Value = 99
        Else : NUDTechnique.Value = pTechnique
        End If
        If pMental > 99 Then : NUDMental.Value = 99
        Else : NUDMental.Value = pMental
        End If
        If pTechniqueGard > 99 Then : NUDTechniqueGardien.Value = 99
        Else : NUDTechniqueGardien.Value = pTechniqueGard
        End If
        ' After this last write, every one of the 23 controls holds either its raised value or 99.
        ' A further click starts again from these values, so two clicks on 50 give 55 and then
        ' 60.5, which rounds to 60.
        If pJeuEquipe > 99 Then : NUDJeuEquipe.Value = 99
        Else : NUDJeuEquipe.Value = pJeuEquipe
        End If
    End Sub

    ''' <summary>
    ''' Handles a click on ButtonP5 with the same two steps as the ten percent handler, using a
    ''' factor of 5. Every rating is raised by five percent of itself, rounded to an integer, then
    ''' capped at 99.
    ''' </summary>
    Private Sub ButtonP5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonP5.Click
        ' Five percent of the value is added before Convert.ToInt32 rounds, with halves going to
        ' even. For example, 50 gives 52.5, which becomes 52, while 70 gives 73.5, which becomes
        ' 74. Small ratings stay put: 9 gives 9.45, which is 9, and 10 gives 10.5, which rounds to
        ' 10. A rating first moves at 11, which gives 11.55 and becomes 12.
        Dim pPuissanceTir As Integer = Convert.ToInt32(NUDPuissanceTir.Value + ((NUDPuissanceTir.Value * 5) / 100))
        Dim pPrecTir As Integer = Convert.ToInt32(NUDPrecisionTir.Value + ((NUDPrecisionTir.Value * 5) / 100))
        Dim pPrecCoupFrc As Integer = Convert.ToInt32(NUDPrecisionCF.Value + ((NUDPrecisionCF.Value * 5) / 100))
        Dim pPrecPasseCourt As Integer = Convert.ToInt32(NUDPrPasseCourte.Value + ((NUDPrPasseCourte.Value * 5) / 100))
        Dim pPrecPasseLong As Integer = Convert.ToInt32(NUDPrPasseLongue.Value + ((NUDPrPasseLongue.Value * 5) / 100))
        Dim pEquilibre As Integer = Convert.ToInt32(NUDEquilibre.Value + ((NUDEquilibre.Value * 5) / 100))
        Dim pCondPhysique As Integer = Convert.ToInt32(NUDConditionPhysique.Value + ((NUDConditionPhysique.Value * 5) / 100))
        Dim pEffet As Integer = Convert.ToInt32(NUDEffet.Value + ((NUDEffet.Value * 5) / 100))
        Dim pDetente As Integer = Convert.ToInt32(NUDDetente.Value + ((NUDDetente.Value * 5) / 100))
        Dim pVitesseMax As Integer = Convert.ToInt32(NUDVitesseMaximum.Value + ((NUDVitesseMaximum.Value * 5) / 100))
        Dim pVitessePasseCourt As Integer = Convert.ToInt32(NUDVtPasseCourte.Value + ((NUDVtPasseCourte.Value * 5) / 100))
        Dim pVitessePasseLong As Integer = Convert.ToInt32(NUDVtPasseLongue.Value + ((NUDVtPasseLongue.Value * 5) / 100))
        Dim pVitesseDribbl As Integer = Convert.ToInt32(NUDVtDribble.Value + ((NUDVtDribble.Value * 5) / 100))
        Dim pTete As Integer = Convert.ToInt32(NUDTete.Value + ((NUDTete.Value * 5) / 100))
        Dim pReaction As Integer = Convert.ToInt32(NUDReaction.Value + ((NUDReaction.Value * 5) / 100))
        Dim pAgilite As Integer = Convert.ToInt32(NUDAgilite.Value + ((NUDAgilite.Value * 5) / 100))
        Dim pRapiditeDribble As Integer = Convert.ToInt32(NUDPrDribble.Value + ((NUDPrDribble.Value * 5) / 100))
        Dim pAttaque As Integer = Convert.ToInt32(NUDAttaque.Value + ((NUDAttaque.Value * 5) / 100))
        Dim pDefense As Integer = Convert.ToInt32(NUDDefense.Value + ((NUDDefense.Value * 5) / 100))
        Dim pJeuEquipe As Integer = Convert.ToInt32(NUDJeuEquipe.Value + ((NUDJeuEquipe.Value * 5) / 100))
        Dim pTechnique As Integer = Convert.ToInt32(NUDTechnique.Value + ((NUDTechnique.Value * 5) / 100))
        Dim pTechniqueGard As Integer = Convert.ToInt32(NUDTechniqueGardien.Value + ((NUDTechniqueGardien.Value * 5) / 100))
        Dim pMental As Integer = Convert.ToInt32(NUDMental.Value + ((NUDMental.Value * 5) / 100))
        ' A rating only reaches the cap here from 94 upward. For example, 95 gives 99.75, which
        ' rounds to 100 and is stored as 99. 94 gives 98.7, which rounding alone makes 99, so the
        ' cap is not needed for it.
        If pAttaque > 99 Then : NUDAttaque.Value = 99
        Else : NUDAttaque.Value = pAttaque
        End If
        If pDefense > 99 Then : NUDDefense.Value = 99
        Else : NUDDefense.Value = pDefense
        End If
        If pEquilibre > 99 Then : NUDEquilibre.Value = 99
        Else : NUDEquilibre.Value = pEquilibre
        End If
        If pCondPhysique > 99 Then : NUDConditionPhysique.Value = 99
        Else : NUDConditionPhysique.Value = pCondPhysique
        End If
        If pVitesseMax > 99 Then : NUDVitesseMaximum.Value = 99
        Else : NUDVitesseMaximum.Value = pVitesseMax
        End If
        If pReaction > 99 Then : NUDReaction.Value = 99
        Else : NUDReaction.Value = pReaction
        End If
        If pAgilite > 99 Then : NUDAgilite.Value = 99
        Else : NUDAgilite.Value = pAgilite
        End If
        If pRapiditeDribble > 99 Then : NUDPrDribble.Value = 99
        Else : NUDPrDribble.Value = pRapiditeDribble
        End If
        If pVitesseDribbl > 99 Then : NUDVtDribble.Value = 99
        Else : NUDVtDribble.Value = pVitesseDribbl
        End If
        If pPrecPasseCourt > 99 Then : NUDPrPasseCourte.Value = 99
        Else : NUDPrPasseCourte.Value = pPrecPasseCourt
        End If
        If pVitessePasseCourt > 99 Then : NUDVtPasseCourte.Value = 99
        Else : NUDVtPasseCourte.Value = pVitessePasseCourt
        End If
        ' Each control is written only once, from the local computed for it above, so a rating's
        ' new value never feeds into another rating in the same click.
        If pPrecPasseLong > 99 Then : NUDPrPasseLongue.Value = 99
        Else : NUDPrPasseLongue.Value = pPrecPasseLong
        End If
        If pVitessePasseLong > 99 Then : NUDVtPasseLongue.Value = 99
        Else : NUDVtPasseLongue.Value = pVitessePasseLong
        End If
        If pPrecTir > 99 Then : NUDPrecisionTir.Value = 99
        Else : NUDPrecisionTir.Value = pPrecTir
        End If
        If pPuissanceTir > 99 Then : NUDPuissanceTir.Value = 99
        Else : NUDPuissanceTir.Value = pPuissanceTir
        End If
        If pPrecCoupFrc > 99 Then : NUDPrecisionCF.Value = 99
        Else : NUDPrecisionCF.Value = pPrecCoupFrc
        End If
        If pEffet > 99 Then : NUDEffet.Value = 99
        Else : NUDEffet.Value = pEffet
        End If
        If pTete > 99 Then : NUDTete.Value = 99
        Else : NUDTete.Value = pTete
        End If
        If pDetente > 99 Then : NUDDetente.Value = 99
        Else : NUDDetente.Value = pDetente
        End If
        If pTechnique > 99 Then : NUDTechnique.Value = 99
        Else : NUDTechnique.Value = pTechnique
        End If
        If pMental > 99 Then : NUDMental.Value = 99
        Else : NUDMental.Value = pMental
        End If
        If pTechniqueGard > 99 Then : NUDTechniqueGardien.Value = 99
        Else : NUDTechniqueGardien.Value = pTechniqueGard
        End If
        ' After this last write, all 23 ratings are raised or held at 99, and the next click of
        ' any handler works from these new values.
        If pJeuEquipe > 99 Then : NUDJeuEquipe.Value = 99
        Else : NUDJeuEquipe.Value = pJeuEquipe
        End If
    End Sub
    ''' <summary>
    ''' Handles a click on ButtonP2 with the same two steps as the ten and five percent handlers,
    ''' using a factor of 2. This is the smallest of the three fixed steps, and many low ratings
    ''' come out unchanged.
    ''' </summary>
    Private Sub ButtonP2_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles ButtonP2.Click
        ' Two percent of the value is added, and then Convert.ToInt32 rounds to the nearest
        ' integer, with halves going to even. For example, 24 gives 24.48, which falls back to 24,
        ' while 25 gives 25.5, which becomes 26. So this step moves nothing below 25. Higher up,
        ' 75 gives 76.5, which becomes 76 because halves go to the even neighbour.
        Dim pPuissanceTir As Integer = Convert.ToInt32(NUDPuissanceTir.Value + ((NUDPuissanceTir.Value * 2) / 100))
        Dim pPrecTir As Integer = Convert.ToInt32(NUDPrecisionTir.Value + ((NUDPrecisionTir.Value * 2) / 100))
        Dim pPrecCoupFrc As Integer = Convert.ToInt32(NUDPrecisionCF.Value + ((NUDPrecisionCF.Value * 2) / 100))
        Dim pPrecPasseCourt As Integer = Convert.ToInt32(NUDPrPasseCourte.Value + ((NUDPrPasseCourte.Value * 2) / 100))
        Dim pPrecPasseLong As Integer = Convert.ToInt32(NUDPrPasseLongue.Value + ((NUDPrPasseLongue.Value * 2) / 100))
        Dim pEquilibre As Integer = Convert.ToInt32(NUDEquilibre.Value + ((NUDEquilibre.Value * 2) / 100))
        Dim pCondPhysique As Integer = Convert.ToInt32(NUDConditionPhysique.Value + ((NUDConditionPhysique.Value * 2) / 100))
        Dim pEffet As Integer = Convert.ToInt32(NUDEffet.Value + ((NUDEffet.Value * 2) / 100))
        Dim pDetente As Integer = Convert.ToInt32(NUDDetente.Value + ((NUDDetente.Value * 2) / 100))
        Dim pVitesseMax As Integer = Convert.ToInt32(NUDVitesseMaximum.Value + ((NUDVitesseMaximum.Value * 2) / 100))
        Dim pVitessePasseCourt As Integer = Convert.ToInt32(NUDVtPasseCourte.Value + ((NUDVtPasseCourte.Value * 2) / 100))
        Dim pVitessePasseLong As Integer = Convert.ToInt32(NUDVtPasseLongue.Value + ((NUDVtPasseLongue.Value * 2) / 100))
        Dim pVitesseDribbl As Integer = Convert.ToInt32(NUDVtDribble.Value + ((NUDVtDribble.Value * 2) / 100))
        Dim pTete As Integer = Convert.ToInt32(NUDTete.Value + ((NUDTete.Value * 2) / 100))
        Dim pReaction As Integer = Convert.ToInt32(NUDReaction.Value + ((NUDReaction.Value * 2) / 100))
        Dim pAgilite As Integer = Convert.ToInt32(NUDAgilite.Value + ((NUDAgilite.Value * 2) / 100))
        Dim pRapiditeDribble As Integer = Convert.ToInt32(NUDPrDribble.Value + ((NUDPrDribble.Value * 2) / 100))
        Dim pAttaque As Integer = Convert.ToInt32(NUDAttaque.Value + ((NUDAttaque.Value * 2) / 100))
        Dim pDefense As Integer = Convert.ToInt32(NUDDefense.Value + ((NUDDefense.Value * 2) / 100))
        Dim pJeuEquipe As Integer = Convert.ToInt32(NUDJeuEquipe.Value + ((NUDJeuEquipe.Value * 2) / 100))
        Dim pTechnique As Integer = Convert.ToInt32(NUDTechnique.Value + ((NUDTechnique.Value * 2) / 100))
        Dim pTechniqueGard As Integer = Convert.ToInt32(NUDTechniqueGardien.Value + ((NUDTechniqueGardien.Value * 2) / 100))
        Dim pMental As Integer = Convert.ToInt32(NUDMental.Value + ((NUDMental.Value * 2) / 100))
        ' Only a rating of 98 or 99 goes over 99 here: 98 gives 99.96, which rounds to 100 and is
        ' stored as 99. A rating of 97 gives 98.94, which rounds to 99 and is stored as computed.
        If pAttaque > 99 Then : NUDAttaque.Value = 99
        Else : NUDAttaque.Value = pAttaque
        End If
        If pDefense > 99 Then : NUDDefense.Value = 99
        Else : NUDDefense.Value = pDefense
        End If
        If pEquilibre > 99 Then : NUDEquilibre.Value = 99
        Else : NUDEquilibre.Value = pEquilibre
        End If
        If pCondPhysique > 99 Then : NUDConditionPhysique.Value = 99
        Else : NUDConditionPhysique.Value = pCondPhysique
        End If
        If pVitesseMax > 99 Then : NUDVitesseMaximum.Value = 99
        Else : NUDVitesseMaximum.Value = pVitesseMax
        End If
        If pReaction > 99 Then : NUDReaction.Value = 99
        Else : NUDReaction.Value = pReaction
        End If
        If pAgilite > 99 Then : NUDAgilite.Value = 99
        Else : NUDAgilite.Value = pAgilite
        End If
        If pRapiditeDribble > 99 Then : NUDPrDribble.Value = 99
        Else : NUDPrDribble.Value = pRapiditeDribble
        End If
        If pVitesseDribbl > 99 Then : NUDVtDribble.Value = 99
        Else : NUDVtDribble.Value = pVitesseDribbl
        End If
        If pPrecPasseCourt > 99 Then : NUDPrPasseCourte.Value = 99
        Else : NUDPrPasseCourte.Value = pPrecPasseCourt
        End If
        If pVitessePasseCourt > 99 Then : NUDVtPasseCourte.Value = 99
        Else : NUDVtPasseCourte.Value = pVitessePasseCourt
        End If
        ' The write order differs from the computation order, which has no effect because every
        ' local was fixed before the first write.
        If pPrecPasseLong > 99 Then : NUDPrPasseLongue.Value = 99
        Else : NUDPrPasseLongue.Value = pPrecPasseLong
        End If
        If pVitessePasseLong > 99 Then : NUDVtPasseLongue.Value = 99
        Else : NUDVtPasseLongue.Value = pVitessePasseLong
        End If
        If pPrecTir > 99 Then : NUDPrecisionTir.Value = 99
        Else : NUDPrecisionTir.Value = pPrecTir
        End If
        If pPuissanceTir > 99 Then : NUDPuissanceTir.Value = 99
        Else : NUDPuissanceTir.Value = pPuissanceTir
        End If
        If pPrecCoupFrc > 99 Then : NUDPrecisionCF.Value = 99
        Else : NUDPrecisionCF.Value = pPrecCoupFrc
        End If
        If pEffet > 99 Then : NUDEffet.Value = 99
        Else : NUDEffet.Value = pEffet
        End If
        If pTete > 99 Then : NUDTete.Value = 99
        Else : NUDTete.Value = pTete
        End If
        If pDetente > 99 Then : NUDDetente.Value = 99
        Else : NUDDetente.Value = pDetente
        End If
        If pTechnique > 99 Then : NUDTechnique.Value = 99
        Else : NUDTechnique.Value = pTechnique
        End If
        If pMental > 99 Then : NUDMental.Value = 99
        Else : NUDMental.Value = pMental
        End If
        If pTechniqueGard > 99 Then : NUDTechniqueGardien.Value = 99
        Else : NUDTechniqueGardien.Value = pTechniqueGard
        End If
        ' After this last write, every rating holds its two percent result or 99. Ratings under 25
        ' are unchanged, so clicking again leaves them exactly where they were.
        If pJeuEquipe > 99 Then : NUDJeuEquipe.Value = 99
        Else : NUDJeuEquipe.Value = pJeuEquipe
        End If
    End Sub

    ''' <summary>
    ''' Handles a click on Button_Plus by adding the amount shown in NUD_StatsIndiv to every rating,
    ''' instead of a percentage. The computed results are then written back with the same cap at 99
    ''' as the percentage handlers. Every rating moves by the same amount whatever its size, unlike
    ''' the percentage steps, which move high ratings further than low ones.
    ''' </summary>
    Private Sub Button_Plus_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles Button_Plus.Click
        ' NUD_StatsIndiv is read again for each of the 23 ratings. Nothing between these reads
        ' changes it, so all of them use the same step. Convert.ToInt32 rounds only when the sum
        ' has a fraction, with halves going to even. For example, a step of 7 turns 80 into 87.
        Dim pPuissanceTir As Integer = Convert.ToInt32(NUDPuissanceTir.Value + NUD_StatsIndiv.Value)
        Dim pPrecTir As Integer = Convert.ToInt32(NUDPrecisionTir.Value + NUD_StatsIndiv.Value)
        Dim pPrecCoupFrc As Integer = Convert.ToInt32(NUDPrecisionCF.Value + NUD_StatsIndiv.Value)
        Dim pPrecPasseCourt As Integer = Convert.ToInt32(NUDPrPasseCourte.Value + NUD_StatsIndiv.Value)
        Dim pPrecPasseLong As Integer = Convert.ToInt32(NUDPrPasseLongue.Value + NUD_StatsIndiv.Value)
        Dim pEquilibre As Integer = Convert.ToInt32(NUDEquilibre.Value + NUD_StatsIndiv.Value)
        Dim pCondPhysique As Integer = Convert.ToInt32(NUDConditionPhysique.Value + NUD_StatsIndiv.Value)
        Dim pEffet As Integer = Convert.ToInt32(NUDEffet.Value + NUD_StatsIndiv.Value)
        Dim pDetente As Integer = Convert.ToInt32(NUDDetente.Value + NUD_StatsIndiv.Value)
        Dim pVitesseMax As Integer = Convert.ToInt32(NUDVitesseMaximum.Value + NUD_StatsIndiv.Value)
        Dim pVitessePasseCourt As Integer = Convert.ToInt32(NUDVtPasseCourte.Value + NUD_StatsIndiv.Value)
        Dim pVitessePasseLong As Integer = Convert.ToInt32(NUDVtPasseLongue.Value + NUD_StatsIndiv.Value)
        Dim pVitesseDribbl As Integer = Convert.ToInt32(NUDVtDribble.Value + NUD_StatsIndiv.Value)
        Dim pTete As Integer = Convert.ToInt32(NUDTete.Value + NUD_StatsIndiv.Value)
        Dim pReaction As Integer = Convert.ToInt32(NUDReaction.Value + NUD_StatsIndiv.Value)
        Dim pAgilite As Integer = Convert.ToInt32(NUDAgilite.Value + NUD_StatsIndiv.Value)
        Dim pRapiditeDribble As Integer = Convert.ToInt32(NUDPrDribble.Value + NUD_StatsIndiv.Value)
        Dim pAttaque As Integer = Convert.ToInt32(NUDAttaque.Value + NUD_StatsIndiv.Value)
        Dim pDefense As Integer = Convert.ToInt32(NUDDefense.Value + NUD_StatsIndiv.Value)
        Dim pJeuEquipe As Integer = Convert.ToInt32(NUDJeuEquipe.Value + NUD_StatsIndiv.Value)
        Dim pTechnique As Integer = Convert.ToInt32(NUDTechnique.Value + NUD_StatsIndiv.Value)
        Dim pTechniqueGard As Integer = Convert.ToInt32(NUDTechniqueGardien.Value + NUD_StatsIndiv.Value)
        ' This is the last of the 23 sums, and no control has been written yet, so the step amount
        ' and every rating read above are still the values the user saw when clicking.
        Dim pMental As Integer = Convert.ToInt32(NUDMental.Value + NUD_StatsIndiv.Value)
        ' The cap applies as in the percentage handlers. For example, with a step of 7, a rating
        ' of 95 sums to 102 and is stored as 99, while 92 sums to exactly 99 and is stored as
        ' computed.
        If pAttaque > 99 Then : NUDAttaque.Value = 99
        Else : NUDAttaque.Value = pAttaque
        End If
        If pDefense > 99 Then : NUDDefense.Value = 99
        Else : NUDDefense.Value = pDefense
        End If
        If pEquilibre > 99 Then : NUDEquilibre.Value = 99
        Else : NUDEquilibre.Value = pEquilibre
        End If
        If pCondPhysique > 99 Then : NUDConditionPhysique.Value = 99
        Else : NUDConditionPhysique.Value = pCondPhysique
        End If
        If pVitesseMax > 99 Then : NUDVitesseMaximum.Value = 99
        Else : NUDVitesseMaximum.Value = pVitesseMax
        End If
        If pReaction > 99 Then : NUDReaction.Value = 99
        Else : NUDReaction.Value = pReaction
        End If
        If pAgilite > 99 Then : NUDAgilite.Value = 99
        Else : NUDAgilite.Value = pAgilite
        End If
        If pRapiditeDribble > 99 Then : NUDPrDribble.Value = 99
        Else : NUDPrDribble.Value = pRapiditeDribble
        End If
        If pVitesseDribbl > 99 Then : NUDVtDribble.Value = 99
        Else : NUDVtDribble.Value = pVitesseDribbl
        End If
        If pPrecPasseCourt > 99 Then : NUDPrPasseCourte.Value = 99
        Else : NUDPrPasseCourte.Value = pPrecPasseCourt
        End If
        If pVitessePasseCourt > 99 Then : NUDVtPasseCourte.Value = 99
        Else : NUDVtPasseCourte.Value = pVitessePasseCourt
        End If
        ' Each write uses only the local computed for that control, so the order of these blocks
        ' does not change the stored results.
        If pPrecPasseLong > 99 Then : NUDPrPasseLongue.Value = 99
        Else : NUDPrPasseLongue.Value = pPrecPasseLong
        End If
        If pVitessePasseLong > 99 Then : NUDVtPasseLongue.Value = 99
        Else : NUDVtPasseLongue.Value = pVitessePasseLong
        End If
        If pPrecTir > 99 Then : NUDPrecisionTir.Value = 99
        Else : NUDPrecisionTir.Value = pPrecTir
        End If
        If pPuissanceTir > 99 Then : NUDPuissanceTir.Value = 99
        Else : NUDPuissanceTir.Value = pPuissanceTir
        End If
        If pPrecCoupFrc > 99 Then : NUDPrecisionCF.Value = 99
        Else : NUDPrecisionCF.Value = pPrecCoupFrc
        End If
        If pEffet > 99 Then : NUDEffet.Value = 99
        Else : NUDEffet.Value = pEffet
        End If
        If pTete > 99 Then : NUDTete.Value = 99
        Else : NUDTete.Value = pTete
        End If
        If pDetente > 99 Then : NUDDetente.Value = 99
        Else : NUDDetente.Value = pDetente
        End If
        If pTechnique > 99 Then : NUDTechnique.Value = 99
        Else : NUDTechnique.Value = pTechnique
        End If
        If pMental > 99 Then : NUDMental.Value = 99
        Else : NUDMental.Value = pMental
        End If
        If pTechniqueGard > 99 Then : NUDTechniqueGardien.Value = 99
        Else : NUDTechniqueGardien.Value = pTechniqueGard
        End If
        ' After this last write, every rating holds its old value plus the step, or 99. Because
        ' the step is read on each click, changing NUD_StatsIndiv between clicks changes the next
        ' increase without affecting values already stored.
        If pJeuEquipe > 99 Then : NUDJeuEquipe.Value = 99
        Else : NUDJeuEquipe.Value = pJeuEquipe
        End If
    End Sub
End Class

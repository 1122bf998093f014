Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the forum markup for one rating, for example 92 becomes
    ''' "[color=orange][b]92[/b][/color]". Bands are red 95 to 99, orange 90 to 94, yellow 80 to 89
    ''' and green 75 to 79. Any value outside 75 to 99, including 100 or above, falls to Case Else
    ''' and is only bolded.
    ''' </summary>
    Private Function Color_Value(ByVal Value As Integer) As String
        ' Each Case lists its values one by one, so a value matches exactly one branch and the
        ' bands meet without overlap: 94 is orange, 95 red, 89 yellow, 79 green and 74 plain.
        Select Case Value
            ' The & operator turns the Integer into its decimal text, so 97 yields
            ' "[color=red][b]97[/b][/color]"; between branches only the color word changes, and
            ' every branch keeps the [b] wrapper.
            Case 95, 96, 97, 98, 99
                ' The function returns by assigning to its own name, so every branch must set
                ' Color_Value or the result is Nothing.
                Color_Value = "[color=red][b]" & Value & "[/b][/color]"
            ' Orange is 90 to 94. A red 99 lowered once by ButtonM10_Click becomes 89, so it
            ' passes over orange and lands in yellow.
            Case 90, 91, 92, 93, 94
                Color_Value = "[color=orange][b]" & Value & "[/b][/color]"
            ' Yellow is the widest band, with ten values; 85 gives
            ' "[color=yellow][b]85[/b][/color]".
            Case 80, 81, 82, 83, 84, 85, 86, 87, 88, 89
                Color_Value = "[color=yellow][b]" & Value & "[/b][/color]"
            ' 75 is the lowest colored value. ButtonM5_Click takes it to 75 - 3.75 = 71.25, which
            ' rounds to 71, and 71 is no longer colored.
            Case 75, 76, 77, 78, 79
                Color_Value = "[color=green][b]" & Value & "[/b][/color]"
            ' Every value not listed above lands here, such as 74, 0 or 100, giving "[b]74[/b]". A
            ' negative value keeps its sign, so -3 gives "[b]-3[/b]".
            Case Else
                Color_Value = "[b]" & Value & "[/b]"
        End Select
    End Function

    ''' <summary>
    ''' Lowers all 23 ratings by 10 percent, then raises any result under 1 back to 1.
    ''' ButtonM5_Click and ButtonM2_Click repeat the same steps with 5 and 2, so any change to the
    ''' rule has to be made in all three.
    ''' </summary>
    Private Sub ButtonM10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonM10.Click
        ' Value is a Decimal, so the percentage is exact, and CInt rounds halves to the even
        ' integer. For example, 75 - 7.5 = 67.5 gives 68, while 85 - 8.5 = 76.5 gives 76. Values
        ' below 5 round back to themselves and do not drop at all, for example 4 - 0.4 = 3.6 gives
        ' 4.
        Dim Attaque As Int32 = CInt(NUDAttaque.Value - ((NUDAttaque.Value * 10) / 100))
        ' Every new rating is computed before the first Value is assigned, so each result comes
        ' from the values present when the button was clicked. A ValueChanged handler fired by an
        ' assignment below cannot change these already captured inputs. Defense 60 drops by
        ' exactly 6 to 54.
        Dim Defense As Int32 = CInt(NUDDefense.Value - ((NUDDefense.Value * 10) / 100))
        Dim Equilibre As Int32 = CInt(NUDEquilibre.Value - ((NUDEquilibre.Value * 10) / 100))
        ' Ten percent of most ratings has a fraction, so rounding decides the result: 63 - 6.3 =
        ' 56.7 gives 57, and 99 - 9.9 = 89.1 gives 89.
        Dim ConditionPhysique As Int32 = CInt(NUDConditionPhysique.Value - ((NUDConditionPhysique.Value * 10) / 100))
        Dim VitesseMaximum As Int32 = CInt(NUDVitesseMaximum.Value - ((NUDVitesseMaximum.Value * 10) / 100))
        Dim Reaction As Int32 = CInt(NUDReaction.Value - ((NUDReaction.Value * 10) / 100))
        Dim Agilite As Int32 = CInt(NUDAgilite.Value - ((NUDAgilite.Value * 10) / 100))
        ' Repeated clicks stop shrinking a rating at 4. A 6 goes to 5.4, which rounds to 5, then 5
        ' - 0.5 = 4.5 rounds to the even 4, and 4 no longer moves.
        Dim PrDribble As Int32 = CInt(NUDPrDribble.Value - ((NUDPrDribble.Value * 10) / 100))
        Dim VtDribble As Int32 = CInt(NUDVtDribble.Value - ((NUDVtDribble.Value * 10) / 100))
        Dim PrPasseCourte As Int32 = CInt(NUDPrPasseCourte.Value - ((NUDPrPasseCourte.Value * 10) / 100))
        Dim VtPasseCourte As Int32 = CInt(NUDVtPasseCourte.Value - ((NUDVtPasseCourte.Value * 10) / 100))
        Dim PrPasseLongue As Int32 = CInt(NUDPrPasseLongue.Value - ((NUDPrPasseLongue.Value * 10) / 100))
        ' Rounding half to even can merge neighbours: 95 - 9.5 = 85.5 gives 86, and 96 - 9.6 =
        ' 86.4 also gives 86.
        Dim VtPasseLongue As Int32 = CInt(NUDVtPasseLongue.Value - ((NUDVtPasseLongue.Value * 10) / 100))
        Dim PrecisionTir As Int32 = CInt(NUDPrecisionTir.Value - ((NUDPrecisionTir.Value * 10) / 100))
        Dim PuissanceTir As Int32 = CInt(NUDPuissanceTir.Value - ((NUDPuissanceTir.Value * 10) / 100))
        Dim PrecisionCF As Int32 = CInt(NUDPrecisionCF.Value - ((NUDPrecisionCF.Value * 10) / 100))
        Dim Effet As Int32 = CInt(NUDEffet.Value - ((NUDEffet.Value * 10) / 100))
        ' Two clicks are not the same as one 19 percent cut, because each pass rounds. A 85 gives
        ' 76 and then 76 - 7.6 = 68.4, so 68, while 85 - 16.15 = 68.85 would round to 69.
        Dim Tete As Int32 = CInt(NUDTete.Value - ((NUDTete.Value * 10) / 100))
        Dim Detente As Int32 = CInt(NUDDetente.Value - ((NUDDetente.Value * 10) / 100))
        Dim Technique As Int32 = CInt(NUDTechnique.Value - ((NUDTechnique.Value * 10) / 100))
        Dim Mental As Int32 = CInt(NUDMental.Value - ((NUDMental.Value * 10) / 100))
        Dim TechniqueGardien As Int32 = CInt(NUDTechniqueGardien.Value - ((NUDTechniqueGardien.Value * 10) / 100))
        ' None of these lines reads another rating's variable, so their order does not affect any
        ' result.
        Dim JeuEquipe As Int32 = CInt(NUDJeuEquipe.Value - ((NUDJeuEquipe.Value * 10) / 100))


        ' Cutting a non-negative rating never gives less than 0, and only a rating of 0 comes out
        ' under 1, so this step lifts 0 to 1. Assigning a Value outside the control's Minimum to
        ' Maximum range throws ArgumentOutOfRangeException, so 1 must lie inside every control's
        ' range.
        If Attaque < 1 Then
            ' Writing Value raises the control's ValueChanged event whenever the number differs,
            ' so handlers on these controls run once per changed rating, in the order of the
            ' assignments below.
            NUDAttaque.Value = 1
        Else
            ' For a non-negative rating the lowered value is never above the original, but it can
            ' fall below the control's Minimum. The setter then throws, and ratings already
            ' written in this handler stay lowered while later ones keep their old values.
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

        ' The Else branch is taken for every original rating of 1 or more, since even 1 - 0.1 =
        ' 0.9 rounds back to 1.
        If ConditionPhysique < 1 Then
            NUDConditionPhysique.Value = 1
        Else
            NUDConditionPhysique.Value = ConditionPhysique
        End If
        If VitesseMaximum < 1 Then
            NUDVitesseMaximum.Value = 1
        Else
            NUDVitesseMaximum.Value = VitesseMaximum
        End If

        If Reaction < 1 Then
            NUDReaction.Value = 1
        Else
            NUDReaction.Value = Reaction
        End If

        If Agilite < 1 Then
            NUDAgilite.Value = 1
        Else
            NUDAgilite.Value = Agilite
        End If

        ' Each test reads the rounded local rather than the control, so the comparison with 1 sees
        ' exactly the value that is about to be written.
        If PrDribble < 1 Then
            NUDPrDribble.Value = 1
        Else
            NUDPrDribble.Value = PrDribble
        End If

        If VtDribble < 1 Then
            NUDVtDribble.Value = 1
        Else
            NUDVtDribble.Value = VtDribble
        End If

        If PrPasseCourte < 1 Then
            NUDPrPasseCourte.Value = 1
        Else
            NUDPrPasseCourte.Value = PrPasseCourte
        End If

        If VtPasseCourte < 1 Then
            NUDVtPasseCourte.Value = 1
        Else
            NUDVtPasseCourte.Value = VtPasseCourte
        End If
        ' A rating of 90 becomes 81 here, which moves it from orange to yellow in Color_Value's
        ' bands.
        If PrPasseLongue < 1 Then
            NUDPrPasseLongue.Value = 1
        Else
            NUDPrPasseLongue.Value = PrPasseLongue
        End If

        If VtPasseLongue < 1 Then
            NUDVtPasseLongue.Value = 1
        Else
            NUDVtPasseLongue.Value = VtPasseLongue
        End If
        If PrecisionTir < 1 Then
            NUDPrecisionTir.Value = 1
        Else
            NUDPrecisionTir.Value = PrecisionTir
        End If

        If PuissanceTir < 1 Then
            NUDPuissanceTir.Value = 1
        Else
            NUDPuissanceTir.Value = PuissanceTir
        End If

        If PrecisionCF < 1 Then
            NUDPrecisionCF.Value = 1
        Else
            NUDPrecisionCF.Value = PrecisionCF
        End If

        ' The floor writes the constant 1 rather than the computed 0. Later clicks leave it at 1,
        ' because 1 - 0.1 = 0.9 rounds back to 1.
        If Effet < 1 Then
            NUDEffet.Value = 1
        Else
            NUDEffet.Value = Effet
        End If

        If Tete < 1 Then
            NUDTete.Value = 1
        Else
            NUDTete.Value = Tete
        End If

        If Detente < 1 Then
            NUDDetente.Value = 1
        Else
            NUDDetente.Value = Detente
        End If

        ' Technique follows the same pattern as every other rating; no rating gets a different
        ' floor or percentage.
        If Technique < 1 Then
            NUDTechnique.Value = 1
        Else
            NUDTechnique.Value = Technique
        End If

        If Mental < 1 Then
            NUDMental.Value = 1
        Else
            NUDMental.Value = Mental
        End If

        If TechniqueGardien < 1 Then
            NUDTechniqueGardien.Value = 1
        Else
            NUDTechniqueGardien.Value = TechniqueGardien
        End If

        ' This is the last of the 23 assignments. The handler reads nothing back, so the next
        ' click starts from whatever values the controls hold now.
        If JeuEquipe < 1 Then
            NUDJeuEquipe.Value = 1
        Else
            NUDJeuEquipe.Value = JeuEquipe
        End If

    End Sub

    ''' <summary>
    ''' Same steps as ButtonM10_Click with a 5 percent cut, and the same floor of 1.
    ''' </summary>
    Private Sub ButtonM5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonM5.Click
        ' With half-to-even rounding, ratings up to 10 do not change: 10 - 0.5 = 9.5 gives 10.
        ' Higher values drop by 4 or 5, for example 70 - 3.5 = 66.5 gives 66, and 90 - 4.5 = 85.5
        ' gives 86.
        Dim Attaque As Int32 = CInt(NUDAttaque.Value - ((NUDAttaque.Value * 5) / 100))
        ' As in the 10 percent handler, all results are computed before any control is written.
        ' Five percent of 50 is 2.5, and 47.5 rounds to the even 48, while 30 - 1.5 = 28.5 rounds
        ' to the even 28.
        Dim Defense As Int32 = CInt(NUDDefense.Value - ((NUDDefense.Value * 5) / 100))
        Dim Equilibre As Int32 = CInt(NUDEquilibre.Value - ((NUDEquilibre.Value * 5) / 100))
        Dim ConditionPhysique As Int32 = CInt(NUDConditionPhysique.Value - ((NUDConditionPhysique.Value * 5) / 100))
        Dim VitesseMaximum As Int32 = CInt(NUDVitesseMaximum.Value - ((NUDVitesseMaximum.Value * 5) / 100))
        Dim Reaction As Int32 = CInt(NUDReaction.Value - ((NUDReaction.Value * 5) / 100))
        ' Repeated clicks stop a rating at 10. From 11 to 20 each click removes at most 1, and 11
        ' - 0.55 = 10.45 gives 10, so no rating of 10 or more is pushed below 10.
        Dim Agilite As Int32 = CInt(NUDAgilite.Value - ((NUDAgilite.Value * 5) / 100))
        Dim PrDribble As Int32 = CInt(NUDPrDribble.Value - ((NUDPrDribble.Value * 5) / 100))
        Dim VtDribble As Int32 = CInt(NUDVtDribble.Value - ((NUDVtDribble.Value * 5) / 100))
        Dim PrPasseCourte As Int32 = CInt(NUDPrPasseCourte.Value - ((NUDPrPasseCourte.Value * 5) / 100))
        Dim VtPasseCourte As Int32 = CInt(NUDVtPasseCourte.Value - ((NUDVtPasseCourte.Value * 5) / 100))
        ' 99 - 4.95 = 94.05 gives 94, which moves a red rating to orange; 95 - 4.75 = 90.25 gives
        ' 90, which is still orange.
        Dim PrPasseLongue As Int32 = CInt(NUDPrPasseLongue.Value - ((NUDPrPasseLongue.Value * 5) / 100))
        Dim VtPasseLongue As Int32 = CInt(NUDVtPasseLongue.Value - ((NUDVtPasseLongue.Value * 5) / 100))
        Dim PrecisionTir As Int32 = CInt(NUDPrecisionTir.Value - ((NUDPrecisionTir.Value * 5) / 100))
        Dim PuissanceTir As Int32 = CInt(NUDPuissanceTir.Value - ((NUDPuissanceTir.Value * 5) / 100))
        Dim PrecisionCF As Int32 = CInt(NUDPrecisionCF.Value - ((NUDPrecisionCF.Value * 5) / 100))
        ' 80 - 4 = 76 exactly, with no rounding, since five percent of any multiple of 20 is a
        ' whole number.
        Dim Effet As Int32 = CInt(NUDEffet.Value - ((NUDEffet.Value * 5) / 100))
        Dim Tete As Int32 = CInt(NUDTete.Value - ((NUDTete.Value * 5) / 100))
        Dim Detente As Int32 = CInt(NUDDetente.Value - ((NUDDetente.Value * 5) / 100))
        Dim Technique As Int32 = CInt(NUDTechnique.Value - ((NUDTechnique.Value * 5) / 100))
        Dim Mental As Int32 = CInt(NUDMental.Value - ((NUDMental.Value * 5) / 100))
        Dim TechniqueGardien As Int32 = CInt(NUDTechniqueGardien.Value - ((NUDTechniqueGardien.Value * 5) / 100))
        ' With this last line every local holds its final value, and the block below only writes
        ' them.
        Dim JeuEquipe As Int32 = CInt(NUDJeuEquipe.Value - ((NUDJeuEquipe.Value * 5) / 100))


        ' As in the 10 percent handler, only a rating of 0 reaches this branch, and 1 must lie
        ' inside the control's Minimum to Maximum range.
        If Attaque < 1 Then
            ' Zero is the only rating whose 5 percent cut gives less than 1, so this branch is
            ' reached only for 0.
            NUDAttaque.Value = 1
        Else
            NUDAttaque.Value = Attaque
        End If

        If Defense < 1 Then
            NUDDefense.Value = 1
        Else
            NUDDefense.Value = Defense
        End If

        ' Any result below the control's Minimum makes the setter throw at this point, and the
        ' remaining ratings keep their old values.
        If Equilibre < 1 Then
            NUDEquilibre.Value = 1
        Else
            NUDEquilibre.Value = Equilibre
        End If

        If ConditionPhysique < 1 Then
            NUDConditionPhysique.Value = 1
        Else
            NUDConditionPhysique.Value = ConditionPhysique
        End If
        If VitesseMaximum < 1 Then
            NUDVitesseMaximum.Value = 1
        Else
            NUDVitesseMaximum.Value = VitesseMaximum
        End If

        If Reaction < 1 Then
            NUDReaction.Value = 1
        Else
            NUDReaction.Value = Reaction
        End If

        If Agilite < 1 Then
            NUDAgilite.Value = 1
        Else
            NUDAgilite.Value = Agilite
        End If

        If PrDribble < 1 Then
            NUDPrDribble.Value = 1
        Else
            NUDPrDribble.Value = PrDribble
        End If

        If VtDribble < 1 Then
            NUDVtDribble.Value = 1
        Else
            NUDVtDribble.Value = VtDribble
        End If

        ' With a 5 percent cut, each rating from 1 to 10 is written back with the value it already
        ' had, so it raises no ValueChanged event.
        If PrPasseCourte < 1 Then
            NUDPrPasseCourte.Value = 1
        Else
            NUDPrPasseCourte.Value = PrPasseCourte
        End If

        If VtPasseCourte < 1 Then
            NUDVtPasseCourte.Value = 1
        Else
            NUDVtPasseCourte.Value = VtPasseCourte
        End If
        If PrPasseLongue < 1 Then
            NUDPrPasseLongue.Value = 1
        Else
            NUDPrPasseLongue.Value = PrPasseLongue
        End If

        If VtPasseLongue < 1 Then
            NUDVtPasseLongue.Value = 1
        Else
            NUDVtPasseLongue.Value = VtPasseLongue
        End If
        If PrecisionTir < 1 Then
            NUDPrecisionTir.Value = 1
        Else
            NUDPrecisionTir.Value = PrecisionTir
        End If

        If PuissanceTir < 1 Then
            NUDPuissanceTir.Value = 1
        Else
            NUDPuissanceTir.Value = PuissanceTir
        End If

        If PrecisionCF < 1 Then
            NUDPrecisionCF.Value = 1
        Else
            NUDPrecisionCF.Value = PrecisionCF
        End If

        ' Effet 40 gives 38 exactly, and 41 - 2.05 = 38.95 rounds to 39.
        If Effet < 1 Then
            NUDEffet.Value = 1
        Else
            NUDEffet.Value = Effet
        End If

        If Tete < 1 Then
            NUDTete.Value = 1
        Else
            NUDTete.Value = Tete
        End If

        If Detente < 1 Then
            NUDDetente.Value = 1
        Else
            NUDDetente.Value = Detente
        End If

        If Technique < 1 Then
            NUDTechnique.Value = 1
        Else
            NUDTechnique.Value = Technique
        End If

        If Mental < 1 Then
            NUDMental.Value = 1
        Else
            NUDMental.Value = Mental
        End If

        If TechniqueGardien < 1 Then
            NUDTechniqueGardien.Value = 1
        Else
            NUDTechniqueGardien.Value = TechniqueGardien
        End If

        ' This is the last write in this handler. All 23 controls hold their new values only if no
        ' setter above threw.
        If JeuEquipe < 1 Then
            NUDJeuEquipe.Value = 1
        Else
            NUDJeuEquipe.Value = JeuEquipe
        End If

    End Sub

    ''' <summary>
    ''' Same steps as ButtonM10_Click with a 2 percent cut, and the same floor of 1.
    ''' </summary>
    Private Sub ButtonM2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonM2.Click
        ' A 2 percent cut is less than 0.5 for any rating below 25, so CInt rounds those ratings
        ' back and they do not change. From 25 up they drop by 1 or 2: 25 - 0.5 = 24.5 gives 24,
        ' 75 - 1.5 = 73.5 gives 74, and 99 - 1.98 = 97.02 gives 97.
        Dim Attaque As Int32 = CInt(NUDAttaque.Value - ((NUDAttaque.Value * 2) / 100))
        ' 50 - 1 = 49 exactly, 80 - 1.6 = 78.4 gives 78, and 90 - 1.8 = 88.2 gives 88.
        Dim Defense As Int32 = CInt(NUDDefense.Value - ((NUDDefense.Value * 2) / 100))
        Dim Equilibre As Int32 = CInt(NUDEquilibre.Value - ((NUDEquilibre.Value * 2) / 100))
        Dim ConditionPhysique As Int32 = CInt(NUDConditionPhysique.Value - ((NUDConditionPhysique.Value * 2) / 100))
        Dim VitesseMaximum As Int32 = CInt(NUDVitesseMaximum.Value - ((NUDVitesseMaximum.Value * 2) / 100))
        Dim Reaction As Int32 = CInt(NUDReaction.Value - ((NUDReaction.Value * 2) / 100))
        ' Repeated clicks bring any rating of 24 or more down to 24 and no lower: 26 - 0.52 =
        ' 25.48 gives 25, then 24.5 gives the even 24, and 24 - 0.48 = 23.52 rounds back to 24.
        Dim Agilite As Int32 = CInt(NUDAgilite.Value - ((NUDAgilite.Value * 2) / 100))
        Dim PrDribble As Int32 = CInt(NUDPrDribble.Value - ((NUDPrDribble.Value * 2) / 100))
        Dim VtDribble As Int32 = CInt(NUDVtDribble.Value - ((NUDVtDribble.Value * 2) / 100))
        Dim PrPasseCourte As Int32 = CInt(NUDPrPasseCourte.Value - ((NUDPrPasseCourte.Value * 2) / 100))
        Dim VtPasseCourte As Int32 = CInt(NUDVtPasseCourte.Value - ((NUDVtPasseCourte.Value * 2) / 100))
        Dim PrPasseLongue As Int32 = CInt(NUDPrPasseLongue.Value - ((NUDPrPasseLongue.Value * 2) / 100))
        ' 95 - 1.9 = 93.1 gives 93, which turns a red rating orange, while 97 - 1.94 = 95.06 gives
        ' 95 and stays red.
        Dim VtPasseLongue As Int32 = CInt(NUDVtPasseLongue.Value - ((NUDVtPasseLongue.Value * 2) / 100))
        Dim PrecisionTir As Int32 = CInt(NUDPrecisionTir.Value - ((NUDPrecisionTir.Value * 2) / 100))
        Dim PuissanceTir As Int32 = CInt(NUDPuissanceTir.Value - ((NUDPuissanceTir.Value * 2) / 100))
        Dim PrecisionCF As Int32 = CInt(NUDPrecisionCF.Value - ((NUDPrecisionCF.Value * 2) / 100))
        Dim Effet As Int32 = CInt(NUDEffet.Value - ((NUDEffet.Value * 2) / 100))
        ' 76 - 1.52 = 74.48 gives 74, which drops below Color_Value's green band.
        Dim Tete As Int32 = CInt(NUDTete.Value - ((NUDTete.Value * 2) / 100))
        Dim Detente As Int32 = CInt(NUDDetente.Value - ((NUDDetente.Value * 2) / 100))
        Dim Technique As Int32 = CInt(NUDTechnique.Value - ((NUDTechnique.Value * 2) / 100))
        Dim Mental As Int32 = CInt(NUDMental.Value - ((NUDMental.Value * 2) / 100))
        Dim TechniqueGardien As Int32 = CInt(NUDTechniqueGardien.Value - ((NUDTechniqueGardien.Value * 2) / 100))
        ' None of these results can be above the original non-negative rating, and any fall below
        ' the control's Minimum throws in the assignment block.
        Dim JeuEquipe As Int32 = CInt(NUDJeuEquipe.Value - ((NUDJeuEquipe.Value * 2) / 100))


        ' As in the other handlers, only a rating of 0 is raised here, and 1 must lie inside the
        ' control's Minimum to Maximum range.
        If Attaque < 1 Then
            ' Every rating from 1 to 24 comes back unchanged, for example 1 - 0.02 = 0.98 rounds
            ' to 1, so this branch and the Else differ only for 0.
            NUDAttaque.Value = 1
        Else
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

        If ConditionPhysique < 1 Then
            NUDConditionPhysique.Value = 1
        Else
            NUDConditionPhysique.Value = ConditionPhysique
        End If
        If VitesseMaximum < 1 Then
            NUDVitesseMaximum.Value = 1
        Else
            NUDVitesseMaximum.Value = VitesseMaximum
        End If

        If Reaction < 1 Then
            NUDReaction.Value = 1
        Else
            NUDReaction.Value = Reaction
        End If

        If Agilite < 1 Then
            NUDAgilite.Value = 1
        Else
            NUDAgilite.Value = Agilite
        End If

        ' A rating of 99 ends at 97 here, since 99 - 1.98 = 97.02.
        If PrDribble < 1 Then
            NUDPrDribble.Value = 1
        Else
            NUDPrDribble.Value = PrDribble
        End If

        If VtDribble < 1 Then
            NUDVtDribble.Value = 1
        Else
            NUDVtDribble.Value = VtDribble
        End If

        If PrPasseCourte < 1 Then
            NUDPrPasseCourte.Value = 1
        Else
            NUDPrPasseCourte.Value = PrPasseCourte
        End If

        If VtPasseCourte < 1 Then
            NUDVtPasseCourte.Value = 1
        Else
            NUDVtPasseCourte.Value = VtPasseCourte
        End If
        If PrPasseLongue < 1 Then
            NUDPrPasseLongue.Value = 1
        Else
            NUDPrPasseLongue.Value = PrPasseLongue
        End If

        If VtPasseLongue < 1 Then
            NUDVtPasseLongue.Value = 1
        Else
            NUDVtPasseLongue.Value = VtPasseLongue
        End If
        If PrecisionTir < 1 Then
            NUDPrecisionTir.Value = 1
        Else
            NUDPrecisionTir.Value = PrecisionTir
        End If

        If PuissanceTir < 1 Then
            NUDPuissanceTir.Value = 1
        Else
            NUDPuissanceTir.Value = PuissanceTir
        End If

        ' PrecisionCF 60 gives 60 - 1.2 = 58.8, which rounds to 59, a drop of only 1.
        If PrecisionCF < 1 Then
            NUDPrecisionCF.Value = 1
        Else
            NUDPrecisionCF.Value = PrecisionCF
        End If

        If Effet < 1 Then
            NUDEffet.Value = 1
        Else
            NUDEffet.Value = Effet
        End If

        If Tete < 1 Then
            NUDTete.Value = 1
        Else
            NUDTete.Value = Tete
        End If

        If Detente < 1 Then
            NUDDetente.Value = 1
        Else
            NUDDetente.Value = Detente
        End If

        If Technique < 1 Then
            NUDTechnique.Value = 1
        Else
            NUDTechnique.Value = Technique
        End If

        If Mental < 1 Then
            NUDMental.Value = 1
        Else
            NUDMental.Value = Mental
        End If

        If TechniqueGardien < 1 Then
            NUDTechniqueGardien.Value = 1
        Else
            NUDTechniqueGardien.Value = TechniqueGardien
        End If

        ' This last write completes the pass. As in the other two handlers, each rating has been
        ' lowered once, or raised from 0 to 1.
        If JeuEquipe < 1 Then
            NUDJeuEquipe.Value = 1
        Else
            NUDJeuEquipe.Value = JeuEquipe
        End If

    End Sub

End Class

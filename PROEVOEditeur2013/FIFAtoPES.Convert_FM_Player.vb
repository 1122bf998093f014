' Reads whole-number ratings typed into the form's text boxes and writes a derived rating into
' each NUD control, one assignment per control. Each derived value has the same shape: a fixed
' base, a weighted sum of one to three source boxes, and four SI terms. Each SI term receives the
' MOYENNE result for an array built from those same boxes, one of the thresholds 14.49 to 17.49,
' and the arguments 2 and 0, and the total is rounded to a whole number. The boxes are parsed
' again inside every expression rather than read once, so every box must hold text that CInt
' accepts when the method runs.
Imports System.Data.OleDb
Imports ComponentFactory.Krypton.Toolkit
Imports System.Drawing.Drawing2D
Imports Microsoft.Office.Interop


Partial Public Class FIFAtoPES
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Call this only after all source boxes are filled, because CInt throws on empty or
    ''' non-numeric text. Each assignment takes effect at once, so a failure partway through leaves
    ''' the controls above it updated and those below it unchanged. Text such as 12.5 is accepted
    ''' and rounded to even by CInt, giving 12.
    ''' </summary>
    Private Sub ConvertFMtoPESPlayer()
        ' The array passed to MOYENNE holds exactly the boxes that feed the sum on the next line,
        ' so keep the two in step when changing which inputs a rating uses.
        Dim NumArray1() As Integer = {CInt(TextBoxFinishing.Text), CInt(TextBoxOffTheBall.Text), CInt(TextBoxTechnique.Text)}
        ' Three-input ratings start from 31 with a weight of 1 each, so Finishing 15, OffTheBall
        ' 12 and Technique 18 give 31 + 45 = 76 before the SI terms. Math.Round(x, 0) uses the
        ' .NET default of rounding halves to the nearest even integer.
        NUDAttaque.Value = Math.Round(31 + CInt(TextBoxFinishing.Text) + CInt(TextBoxOffTheBall.Text) + CInt(TextBoxTechnique.Text) + SI(MOYENNE(NumArray1), 14.49, 2, 0) + SI(MOYENNE(NumArray1), 15.49, 2, 0) + SI(MOYENNE(NumArray1), 16.49, 2, 0) + SI(MOYENNE(NumArray1), 17.49, 2, 0), 0)
        Dim NumArray2() As Integer = {CInt(TextBoxMarking.Text), CInt(TextBoxTackling.Text), CInt(TextBoxPositionning.Text)}
        NUDDefense.Value = Math.Round(31 + CInt(TextBoxMarking.Text) + CInt(TextBoxTackling.Text) + CInt(TextBoxPositionning.Text) + SI(MOYENNE(NumArray2), 14.49, 2, 0) + SI(MOYENNE(NumArray2), 15.49, 2, 0) + SI(MOYENNE(NumArray2), 16.49, 2, 0) + SI(MOYENNE(NumArray2), 17.49, 2, 0), 0)
        Dim NumArray3() As Integer = {CInt(TextBoxBalance.Text), CInt(TextBoxStrength.Text)}
        ' The two weights add up to 2, so the input part covers the same scale as a doubled single
        ' input. Balance 10 and Strength 15 give 51 + 12 + 12 = 75 before the SI terms.
        NUDEqui.Value = Math.Round(51 + CInt(TextBoxBalance.Text) * 1.2 + CInt(TextBoxStrength.Text) * 0.8 + SI(MOYENNE(NumArray3), 14.49, 2, 0) + SI(MOYENNE(NumArray3), 15.49, 2, 0) + SI(MOYENNE(NumArray3), 16.49, 2, 0) + SI(MOYENNE(NumArray3), 17.49, 2, 0), 0)
        Dim NumArray4() As Integer = {CInt(TextBoxStamina.Text)}
        ' Single-input ratings start from 51 and double the input, so Stamina 14 gives 51 + 28 =
        ' 79 before the SI terms. The one-element array means MOYENNE receives only that value.
        NUDCondPhys.Value = Math.Round(51 + CInt(TextBoxStamina.Text) * 2 + SI(MOYENNE(NumArray4), 14.49, 2, 0) + SI(MOYENNE(NumArray4), 15.49, 2, 0) + SI(MOYENNE(NumArray4), 16.49, 2, 0) + SI(MOYENNE(NumArray4), 17.49, 2, 0), 0)
        Dim NumArray5() As Integer = {CInt(TextBoxPace.Text)}
        NUDVitMax.Value = Math.Round(51 + CInt(TextBoxPace.Text) * 2 + SI(MOYENNE(NumArray5), 14.49, 2, 0) + SI(MOYENNE(NumArray5), 15.49, 2, 0) + SI(MOYENNE(NumArray5), 16.49, 2, 0) + SI(MOYENNE(NumArray5), 17.49, 2, 0), 0)
        Dim NumArray6() As Integer = {CInt(TextBoxAcceleration.Text)}
        NUDAccel.Value = Math.Round(51 + CInt(TextBoxAcceleration.Text) * 2 + SI(MOYENNE(NumArray6), 14.49, 2, 0) + SI(MOYENNE(NumArray6), 15.49, 2, 0) + SI(MOYENNE(NumArray6), 16.49, 2, 0) + SI(MOYENNE(NumArray6), 17.49, 2, 0), 0)
        Dim NumArray7() As Integer = {CInt(TextBoxAnticipation.Text), CInt(TextBoxDecisions.Text)}
        ' Anticipation 14 and Decisions 9 give 51 + 21 + 4.5 = 76.5. If the four SI results add to
        ' a whole number, the fraction stays at .5 and Math.Round takes the even neighbour, 76, so
        ' the half is dropped rather than rounded up.
        NUDReac.Value = Math.Round(51 + CInt(TextBoxAnticipation.Text) * 1.5 + CInt(TextBoxDecisions.Text) * 0.5 + SI(MOYENNE(NumArray7), 14.49, 2, 0) + SI(MOYENNE(NumArray7), 15.49, 2, 0) + SI(MOYENNE(NumArray7), 16.49, 2, 0) + SI(MOYENNE(NumArray7), 17.49, 2, 0), 0)
        Dim NumArray8() As Integer = {CInt(TextBoxAgility.Text)}
        NUDAgilite.Value = Math.Round(51 + CInt(TextBoxAgility.Text) * 2 + SI(MOYENNE(NumArray8), 14.49, 2, 0) + SI(MOYENNE(NumArray8), 15.49, 2, 0) + SI(MOYENNE(NumArray8), 16.49, 2, 0) + SI(MOYENNE(NumArray8), 17.49, 2, 0), 0)
        Dim NumArray9() As Integer = {CInt(TextBoxDribbling.Text)}
        NUDPrecDrib.Value = Math.Round(51 + CInt(TextBoxDribbling.Text) * 2 + SI(MOYENNE(NumArray9), 14.49, 2, 0) + SI(MOYENNE(NumArray9), 15.49, 2, 0) + SI(MOYENNE(NumArray9), 16.49, 2, 0) + SI(MOYENNE(NumArray9), 17.49, 2, 0), 0)
        Dim NumArray10() As Integer = {CInt(TextBoxDribbling.Text), CInt(TextBoxFirstTouch.Text)}
        NUDVitDrib.Value = Math.Round(51 + CInt(TextBoxDribbling.Text) + CInt(TextBoxFirstTouch.Text) + SI(MOYENNE(NumArray10), 14.49, 2, 0) + SI(MOYENNE(NumArray10), 15.49, 2, 0) + SI(MOYENNE(NumArray10), 16.49, 2, 0) + SI(MOYENNE(NumArray10), 17.49, 2, 0), 0)
        Dim NumArray11() As Integer = {CInt(TextBoxPassing.Text)}
        NUDPrecPasCt.Value = Math.Round(51 + CInt(TextBoxPassing.Text) * 2 + SI(MOYENNE(NumArray11), 14.49, 2, 0) + SI(MOYENNE(NumArray11), 15.49, 2, 0) + SI(MOYENNE(NumArray11), 16.49, 2, 0) + SI(MOYENNE(NumArray11), 17.49, 2, 0), 0)
        Dim NumArray12() As Integer = {CInt(TextBoxPassing.Text), CInt(TextBoxFirstTouch.Text)}
        NUDVitPasCt.Value = Math.Round(51 + CInt(TextBoxPassing.Text) + CInt(TextBoxFirstTouch.Text) + SI(MOYENNE(NumArray12), 14.49, 2, 0) + SI(MOYENNE(NumArray12), 15.49, 2, 0) + SI(MOYENNE(NumArray12), 16.49, 2, 0) + SI(MOYENNE(NumArray12), 17.49, 2, 0), 0)
        Dim NumArray13() As Integer = {CInt(TextBoxCrossing.Text), CInt(TextBoxCorners.Text), CInt(TextBoxTechnique.Text)}
        NUDPrecPasLg.Value = Math.Round(31 + CInt(TextBoxCrossing.Text) + CInt(TextBoxCorners.Text) + CInt(TextBoxTechnique.Text) + SI(MOYENNE(NumArray13), 14.49, 2, 0) + SI(MOYENNE(NumArray13), 15.49, 2, 0) + SI(MOYENNE(NumArray13), 16.49, 2, 0) + SI(MOYENNE(NumArray13), 17.49, 2, 0), 0)
        Dim NumArray14() As Integer = {CInt(TextBoxPassing.Text), CInt(TextBoxTechnique.Text), CInt(TextBoxFirstTouch.Text)}
        ' This rating keeps base 31 but weights Passing 1.2 and Technique 0.8, so the weights
        ' still total 3 as in the other three-input ratings. Passing 10, Technique 15 and
        ' FirstTouch 12 give 31 + 12 + 12 + 12 = 67 before the SI terms.
        NUDVitPasLg.Value = Math.Round(31 + CInt(TextBoxPassing.Text) * 1.2 + CInt(TextBoxTechnique.Text) * 0.8 + CInt(TextBoxFirstTouch.Text) + SI(MOYENNE(NumArray14), 14.49, 2, 0) + SI(MOYENNE(NumArray14), 15.49, 2, 0) + SI(MOYENNE(NumArray14), 16.49, 2, 0) + SI(MOYENNE(NumArray14), 17.49, 2, 0), 0)
        Dim NumArray15() As Integer = {CInt(TextBoxFinishing.Text), CInt(TextBoxTechnique.Text)}
        NUDPrecTir.Value = Math.Round(51 + CInt(TextBoxFinishing.Text) + CInt(TextBoxTechnique.Text) + SI(MOYENNE(NumArray15), 14.49, 2, 0) + SI(MOYENNE(NumArray15), 15.49, 2, 0) + SI(MOYENNE(NumArray15), 16.49, 2, 0) + SI(MOYENNE(NumArray15), 17.49, 2, 0), 0)
        Dim NumArray16() As Integer = {CInt(TextBoxLongShots.Text), CInt(TextBoxTechnique.Text), CInt(TextBoxStrength.Text)}
        NUDPuisTir.Value = Math.Round(31 + CInt(TextBoxLongShots.Text) + CInt(TextBoxTechnique.Text) + CInt(TextBoxStrength.Text) + SI(MOYENNE(NumArray16), 14.49, 2, 0) + SI(MOYENNE(NumArray16), 15.49, 2, 0) + SI(MOYENNE(NumArray16), 16.49, 2, 0) + SI(MOYENNE(NumArray16), 17.49, 2, 0), 0)
        Dim NumArray17() As Integer = {CInt(TextBoxFinishing.Text), CInt(TextBoxTechnique.Text)}
        ' The inputs, weights and base match NUDPrecTir above, so the two controls receive the
        ' same value from this method.
        NUDTechTir.Value = Math.Round(51 + CInt(TextBoxFinishing.Text) + CInt(TextBoxTechnique.Text) + SI(MOYENNE(NumArray17), 14.49, 2, 0) + SI(MOYENNE(NumArray17), 15.49, 2, 0) + SI(MOYENNE(NumArray17), 16.49, 2, 0) + SI(MOYENNE(NumArray17), 17.49, 2, 0), 0)
        Dim NumArray18() As Integer = {CInt(TextBoxFK.Text)}
        NUDPrecCF.Value = Math.Round(51 + CInt(TextBoxFK.Text) * 2 + SI(MOYENNE(NumArray18), 14.49, 2, 0) + SI(MOYENNE(NumArray18), 15.49, 2, 0) + SI(MOYENNE(NumArray18), 16.49, 2, 0) + SI(MOYENNE(NumArray18), 17.49, 2, 0), 0)
        Dim NumArray19() As Integer = {CInt(TextBoxCrossing.Text), CInt(TextBoxFK.Text)}
        NUDEffet.Value = Math.Round(51 + CInt(TextBoxCrossing.Text) + CInt(TextBoxFK.Text) + SI(MOYENNE(NumArray19), 14.49, 2, 0) + SI(MOYENNE(NumArray19), 15.49, 2, 0) + SI(MOYENNE(NumArray19), 16.49, 2, 0) + SI(MOYENNE(NumArray19), 17.49, 2, 0), 0)
        Dim NumArray20() As Integer = {CInt(TextBoxHeading.Text)}
        NUDTete.Value = Math.Round(51 + CInt(TextBoxHeading.Text) * 2 + SI(MOYENNE(NumArray20), 14.49, 2, 0) + SI(MOYENNE(NumArray20), 15.49, 2, 0) + SI(MOYENNE(NumArray20), 16.49, 2, 0) + SI(MOYENNE(NumArray20), 17.49, 2, 0), 0)
        Dim NumArray21() As Integer = {CInt(TextBoxJumping.Text)}
        NUDDetente.Value = Math.Round(51 + CInt(TextBoxJumping.Text) * 2 + SI(MOYENNE(NumArray21), 14.49, 2, 0) + SI(MOYENNE(NumArray21), 15.49, 2, 0) + SI(MOYENNE(NumArray21), 16.49, 2, 0) + SI(MOYENNE(NumArray21), 17.49, 2, 0), 0)
        Dim NumArray22() As Integer = {CInt(TextBoxTechnique.Text)}
        NUDTech.Value = Math.Round(51 + CInt(TextBoxTechnique.Text) * 2 + SI(MOYENNE(NumArray22), 14.49, 2, 0) + SI(MOYENNE(NumArray22), 15.49, 2, 0) + SI(MOYENNE(NumArray22), 16.49, 2, 0) + SI(MOYENNE(NumArray22), 17.49, 2, 0), 0)
        Dim NumArray23() As Integer = {CInt(TextBoxAggression.Text)}
        NUDAgres.Value = Math.Round(51 + CInt(TextBoxAggression.Text) * 2 + SI(MOYENNE(NumArray23), 14.49, 2, 0) + SI(MOYENNE(NumArray23), 15.49, 2, 0) + SI(MOYENNE(NumArray23), 16.49, 2, 0) + SI(MOYENNE(NumArray23), 17.49, 2, 0), 0)
        Dim NumArray24() As Integer = {CInt(TextBoxDetermination.Text), CInt(TextBoxBravery.Text), CInt(TextBoxWorkRate.Text)}
        ' As in every three-input rating here, the base is 31 for three unit-weight inputs, while
        ' the one- and two-input ratings above use 51.
        NUDMental.Value = Math.Round(31 + CInt(TextBoxDetermination.Text) + CInt(TextBoxBravery.Text) + CInt(TextBoxWorkRate.Text) + SI(MOYENNE(NumArray24), 14.49, 2, 0) + SI(MOYENNE(NumArray24), 15.49, 2, 0) + SI(MOYENNE(NumArray24), 16.49, 2, 0) + SI(MOYENNE(NumArray24), 17.49, 2, 0), 0)
        ' This control is fixed at 50 and no text box feeds it.
        NUDTechGB.Value = 50
        Dim NumArray25() As Integer = {CInt(TextBoxTeamwork.Text)}
        ' The base here is 50 rather than the 51 used by the other single-input ratings. Teamwork
        ' 14 therefore gives 50 + 28 = 78 before the SI terms, where the same input elsewhere
        ' would give 79.
        NUDJeuEquipe.Value = Math.Round(50 + CInt(TextBoxTeamwork.Text) * 2 + SI(MOYENNE(NumArray25), 14.49, 2, 0) + SI(MOYENNE(NumArray25), 15.49, 2, 0) + SI(MOYENNE(NumArray25), 16.49, 2, 0) + SI(MOYENNE(NumArray25), 17.49, 2, 0), 0)
    End Sub

End Class

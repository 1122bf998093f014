' Shows the player picked in ListView1 by copying that row of the sorted view vuetriee into the
' form's text boxes. It then runs either the goalkeeper pair of conversions or the outfield pair,
' and refreshes the display through AfficherInfoJoueur. The row is read by fixed column positions:
' identity data in 1–7 and 81–83, attributes in 8–61, position ratings in 62–77 and side ratings
' in 78–80. The rest of the code is one event handler per NumericUpDown rating. Each one
' re-applies a 1–99 range and paints the control's background by band, so a rating's colour
' follows every change of its value, whether typed or set from code.
Imports System.Runtime.ExceptionServices
Imports System.Security.Permissions
Imports System.Data.SqlClient
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Math
Imports FreeImageAPI
Imports System.Runtime.InteropServices
Imports DevExpress.XtraEditors

Partial Public Class FIFAtoPES
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs whenever the ListView selection changes, including when it is cleared. With no row
    ''' selected the loop body never runs, so the text boxes and converted values keep showing the
    ''' previous player. With several rows selected, the whole copy, conversion and display sequence
    ''' runs once per selected row, and each row's results are overwritten by the next.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged

        'Récupération de la ligne sélectionnée dans le tableau global des joueurs pour la rechercher dans la base
        Dim selectedcells As ListView.SelectedIndexCollection = Me.ListView1.SelectedIndices
        ' Declared outside the loop and reused as the For Each variable.
        Dim indexselected As Integer

        For Each indexselected In selectedcells
            ' The list row index is used directly as the row index into vuetriee, so vuetriee must
            ' stay in the same order as the rows of ListView1. After the loop, SelectedListIndex keeps the last
            ' selected index.
            SelectedListIndex = indexselected
            ' Identity fields go through an explicit ToString. The rating columns further down are
            ' assigned as they come and rely on Visual Basic's implicit conversion to String.
            ' Column 0 of the row is never read here.
            TextBoxLastName.Text = (vuetriee(SelectedListIndex)(1)).ToString
            TextBoxFirstName.Text = (vuetriee(SelectedListIndex)(2)).ToString
            ' Nickname comes from column 82, date of birth from 81 and squad number from 83, all
            ' placed after every rating column, so the statement order here does not follow the
            ' column order.
            TextBoxNickName.Text = (vuetriee(SelectedListIndex)(82)).ToString
            TextBoxAge2.Text = (vuetriee(SelectedListIndex)(3)).ToString
            TextBoxDateOfBirth.Text = (vuetriee(SelectedListIndex)(81)).ToString
            TextBoxNationality2.Text = (vuetriee(SelectedListIndex)(4)).ToString
            TextBoxHeight2.Text = (vuetriee(SelectedListIndex)(6)).ToString
            TextBoxWeight2.Text = (vuetriee(SelectedListIndex)(7)).ToString
            ' Club is read from column 5, between nationality at 4 and height at 6, although it is
            ' filled after weight.
            TextBoxClub2.Text = (vuetriee(SelectedListIndex)(5)).ToString
            TextBoxSquadNumber.Text = (vuetriee(SelectedListIndex)(83)).ToString

            ' Columns 8 through 61 map one to one, in order, onto the 54 attribute boxes ending
            ' with the two foot ratings. Inserting or removing a box here means renumbering every
            ' index after it.
            TextBoxCorners.Text = (vuetriee(SelectedListIndex)(8))
            TextBoxCrossing.Text = (vuetriee(SelectedListIndex)(9))
            TextBoxDribbling.Text = (vuetriee(SelectedListIndex)(10))
            TextBoxFinishing.Text = (vuetriee(SelectedListIndex)(11))
            TextBoxFirstTouch.Text = (vuetriee(SelectedListIndex)(12))
            TextBoxFK.Text = (vuetriee(SelectedListIndex)(13))
            TextBoxHeading.Text = (vuetriee(SelectedListIndex)(14))
            TextBoxLongShots.Text = (vuetriee(SelectedListIndex)(15))
            TextBoxLongThrows.Text = (vuetriee(SelectedListIndex)(16))
            TextBoxMarking.Text = (vuetriee(SelectedListIndex)(17))
            TextBoxPassing.Text = (vuetriee(SelectedListIndex)(18))
            TextBoxPenTaking.Text = (vuetriee(SelectedListIndex)(19))
            TextBoxTackling.Text = (vuetriee(SelectedListIndex)(20))
            TextBoxTechnique.Text = (vuetriee(SelectedListIndex)(21))
            TextBoxAggression.Text = (vuetriee(SelectedListIndex)(22))
            TextBoxAnticipation.Text = (vuetriee(SelectedListIndex)(23))
            TextBoxBravery.Text = (vuetriee(SelectedListIndex)(24))
            TextBoxComposure.Text = (vuetriee(SelectedListIndex)(25))
            TextBoxConcentration.Text = (vuetriee(SelectedListIndex)(26))
            TextBoxCreativity.Text = (vuetriee(SelectedListIndex)(27))
            TextBoxDecisions.Text = (vuetriee(SelectedListIndex)(28))
            TextBoxDetermination.Text = (vuetriee(SelectedListIndex)(29))
            TextBoxFlair.Text = (vuetriee(SelectedListIndex)(30))
            TextBoxInfluence.Text = (vuetriee(SelectedListIndex)(31))
            TextBoxOffTheBall.Text = (vuetriee(SelectedListIndex)(32))
            TextBoxPositionning.Text = (vuetriee(SelectedListIndex)(33))
            TextBoxTeamwork.Text = (vuetriee(SelectedListIndex)(34))
            TextBoxWorkRate.Text = (vuetriee(SelectedListIndex)(35))
            TextBoxAcceleration.Text = (vuetriee(SelectedListIndex)(36))
            TextBoxAgility.Text = (vuetriee(SelectedListIndex)(37))
            TextBoxBalance.Text = (vuetriee(SelectedListIndex)(38))
            TextBoxJumping.Text = (vuetriee(SelectedListIndex)(39))
            TextBoxNaturalFitness.Text = (vuetriee(SelectedListIndex)(40))
            TextBoxPace.Text = (vuetriee(SelectedListIndex)(41))
            TextBoxStamina.Text = (vuetriee(SelectedListIndex)(42))
            TextBoxStrength.Text = (vuetriee(SelectedListIndex)(43))
            TextBoxConsistency.Text = (vuetriee(SelectedListIndex)(44))
            TextBoxDirtiness.Text = (vuetriee(SelectedListIndex)(45))
            TextBoxImportantMatch.Text = (vuetriee(SelectedListIndex)(46))
            TextBoxInjuryProness.Text = (vuetriee(SelectedListIndex)(47))
            TextBoxVersatility.Text = (vuetriee(SelectedListIndex)(48))
            TextBoxAerialAbility.Text = (vuetriee(SelectedListIndex)(49))
            TextBoxCommandofAera.Text = (vuetriee(SelectedListIndex)(50))
            TextBoxCommunication.Text = (vuetriee(SelectedListIndex)(51))
            TextBoxEccentricity.Text = (vuetriee(SelectedListIndex)(52))
            TextBoxHandling.Text = (vuetriee(SelectedListIndex)(53))
            TextBoxKicking.Text = (vuetriee(SelectedListIndex)(54))
            TextBoxOneonOnes.Text = (vuetriee(SelectedListIndex)(55))
            TextBoxReflexes.Text = (vuetriee(SelectedListIndex)(56))
            TextBoxRushingOut.Text = (vuetriee(SelectedListIndex)(57))
            TextBoxTendencyPunch.Text = (vuetriee(SelectedListIndex)(58))
            TextBoxThrowing.Text = (vuetriee(SelectedListIndex)(59))
            TextBoxLeftFoot.Text = (vuetriee(SelectedListIndex)(60))
            TextBoxRightFoot.Text = (vuetriee(SelectedListIndex)(61))

            ' Sixteen position ratings occupy columns 62 to 77. Column 62, shown in TextBoxGK, is
            ' also the value tested below to choose the conversion path.
            TextBoxGK.Text = (vuetriee(SelectedListIndex)(62))
            TextBoxSW.Text = (vuetriee(SelectedListIndex)(63))
            TextBoxDL.Text = (vuetriee(SelectedListIndex)(64))
            TextBoxDC.Text = (vuetriee(SelectedListIndex)(65))
            TextBoxDR.Text = (vuetriee(SelectedListIndex)(66))
            TextBoxDM.Text = (vuetriee(SelectedListIndex)(67))
            TextBoxWBL.Text = (vuetriee(SelectedListIndex)(68))
            TextBoxWBR.Text = (vuetriee(SelectedListIndex)(69))
            TextBoxML.Text = (vuetriee(SelectedListIndex)(70))
            TextBoxMC.Text = (vuetriee(SelectedListIndex)(71))
            TextBoxMR.Text = (vuetriee(SelectedListIndex)(72))
            TextBoxAML.Text = (vuetriee(SelectedListIndex)(73))
            TextBoxAMC.Text = (vuetriee(SelectedListIndex)(74))
            TextBoxAMR.Text = (vuetriee(SelectedListIndex)(75))
            TextBoxST.Text = (vuetriee(SelectedListIndex)(76))
            TextBoxFR.Text = (vuetriee(SelectedListIndex)(77))

            ' Columns 78, 79 and 80 fill the three side boxes; they are the last rating columns
            ' before the identity columns 81–83.
            TextBoxLeft.Text = (vuetriee(SelectedListIndex)(78))
            TextBoxCentre.Text = (vuetriee(SelectedListIndex)(79))
            TextBoxRight.Text = (vuetriee(SelectedListIndex)(80))

            'Conversion automatique des données
            If vuetriee(SelectedListIndex)(62) = 20 Then
                ' Taken only when column 62 equals 20. The goalkeeper conversion runs before the
                ' goalkeeper special abilities, and both run only after every text box above has
                ' been filled for this row.
                ConvertFMtoPESGK()
                ConvertSpecialAbilityGK()
            Else
                ' Every other value of column 62, for example 19, takes the outfield path in the
                ' same order: main conversion first, then special abilities.
                ConvertFMtoPESPlayer()
                ConvertSpecialAbilityPlayers()
            End If

            'Affichage des données
            AfficherInfoJoueur()
        Next

    End Sub

    ''' <summary>
    ''' Colours NUDAttaque by rating band each time its value changes. The twenty-one handlers that
    ''' follow repeat the same logic, each for its own control only.
    ''' </summary>
    Private Sub NUDAttaque_ValueChanged(sender As Object, e As EventArgs) Handles NUDAttaque.ValueChanged
        ' The range is re-applied on every change. Setting Minimum or Maximum clamps a Value lying
        ' outside 1–99, and that clamp raises ValueChanged again inside this call. The colour is
        ' therefore computed from the clamped value; for example, a value of 0 becomes 1 and ends
        ' white.
        NUDAttaque.Minimum = 1
        NUDAttaque.Maximum = 99
        Dim NUDAttaqueVal As Integer
        ' The Decimal Value is converted to text and parsed back as an Integer; for a whole number
        ' such as 87 this gives 87.
        NUDAttaqueVal = Integer.Parse(NUDAttaque.Value)

        ' Bands: 95–99 red, 90–94 orange, 80–89 yellow, 75–79 GreenYellow, and 1–74 white. For 94,
        ' the first test fails because 94 is not above 94 and the second holds, so it is orange.
        ' The upper bound of 100 cannot be reached once Maximum is 99. And evaluates both sides,
        ' which has no side effect here.
        If NUDAttaqueVal > 94 And NUDAttaqueVal < 100 Then
            NUDAttaque.BackColor = Color.Red
        ElseIf NUDAttaqueVal < 95 And NUDAttaqueVal > 89 Then
            NUDAttaque.BackColor = Color.Orange
        ElseIf NUDAttaqueVal < 90 And NUDAttaqueVal > 79 Then
            NUDAttaque.BackColor = Color.Yellow
        ElseIf NUDAttaqueVal < 80 And NUDAttaqueVal > 74 Then
            NUDAttaque.BackColor = Color.GreenYellow
        Else
            NUDAttaque.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Same bands as NUDAttaque, with the comparison sides written in the opposite order; 95 is the
    ''' lowest Defense value that turns red.
    ''' </summary>
    Private Sub NUDDefense_ValueChanged(sender As Object, e As EventArgs) Handles NUDDefense.ValueChanged
        NUDDefense.Minimum = 1
        NUDDefense.Maximum = 99
        Dim NUDDefenseVal As Integer
        NUDDefenseVal = Integer.Parse(NUDDefense.Value)

        If NUDDefenseVal < 100 And NUDDefenseVal > 94 Then
            NUDDefense.BackColor = Color.Red
        ElseIf NUDDefenseVal < 95 And NUDDefenseVal > 89 Then
            NUDDefense.BackColor = Color.Orange
        ElseIf NUDDefenseVal < 90 And NUDDefenseVal > 79 Then
            NUDDefense.BackColor = Color.Yellow
        ElseIf NUDDefenseVal < 80 And NUDDefenseVal > 74 Then
            NUDDefense.BackColor = Color.GreenYellow
        Else
            NUDDefense.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' A value of 89 fails the orange test because it is not above 89, so it lands in yellow.
    ''' </summary>
    Private Sub NUDEqui_ValueChanged(sender As Object, e As EventArgs) Handles NUDEqui.ValueChanged
        NUDEqui.Minimum = 1
        NUDEqui.Maximum = 99

        Dim NUDEquiVal As Integer
        NUDEquiVal = Integer.Parse(NUDEqui.Value)

        If NUDEquiVal < 100 And NUDEquiVal > 94 Then
            NUDEqui.BackColor = Color.Red
        ElseIf NUDEquiVal < 95 And NUDEquiVal > 89 Then
            NUDEqui.BackColor = Color.Orange
        ElseIf NUDEquiVal < 90 And NUDEquiVal > 79 Then
            NUDEqui.BackColor = Color.Yellow
        ElseIf NUDEquiVal < 80 And NUDEquiVal > 74 Then
            NUDEqui.BackColor = Color.GreenYellow
        Else
            NUDEqui.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' 80 is the lowest yellow value here; 79 drops to GreenYellow.
    ''' </summary>
    Private Sub NUDCondPhys_ValueChanged(sender As Object, e As EventArgs) Handles NUDCondPhys.ValueChanged
        NUDCondPhys.Minimum = 1
        NUDCondPhys.Maximum = 99

        Dim NUDCondPhysVal As Integer
        NUDCondPhysVal = Integer.Parse(NUDCondPhys.Value)

        If NUDCondPhysVal < 100 And NUDCondPhysVal > 94 Then
            NUDCondPhys.BackColor = Color.Red
        ElseIf NUDCondPhysVal < 95 And NUDCondPhysVal > 89 Then
            NUDCondPhys.BackColor = Color.Orange
        ElseIf NUDCondPhysVal < 90 And NUDCondPhysVal > 79 Then
            NUDCondPhys.BackColor = Color.Yellow
        ElseIf NUDCondPhysVal < 80 And NUDCondPhysVal > 74 Then
            NUDCondPhys.BackColor = Color.GreenYellow
        Else
            NUDCondPhys.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' 75 is the lowest GreenYellow value; 74 matches no band and falls to the Else branch, which
    ''' is white.
    ''' </summary>
    Private Sub NUDVitMax_ValueChanged(sender As Object, e As EventArgs) Handles NUDVitMax.ValueChanged
        NUDVitMax.Minimum = 1
        NUDVitMax.Maximum = 99

        Dim NUDVitMaxVal As Integer
        NUDVitMaxVal = Integer.Parse(NUDVitMax.Value)


        If NUDVitMaxVal < 100 And NUDVitMaxVal > 94 Then
            NUDVitMax.BackColor = Color.Red
        ElseIf NUDVitMaxVal < 95 And NUDVitMaxVal > 89 Then
            NUDVitMax.BackColor = Color.Orange
        ElseIf NUDVitMaxVal < 90 And NUDVitMaxVal > 79 Then
            NUDVitMax.BackColor = Color.Yellow
        ElseIf NUDVitMaxVal < 80 And NUDVitMaxVal > 74 Then
            NUDVitMax.BackColor = Color.GreenYellow
        Else
            NUDVitMax.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' The range is imposed before reading, so the band test sees at most 99 and the red band spans
    ''' only 95 to 99.
    ''' </summary>
    Private Sub NUDAccel_ValueChanged(sender As Object, e As EventArgs) Handles NUDAccel.ValueChanged
        NUDAccel.Minimum = 1
        NUDAccel.Maximum = 99

        Dim NUDAccelVal As Integer
        NUDAccelVal = Integer.Parse(NUDAccel.Value)

        If NUDAccelVal < 100 And NUDAccelVal > 94 Then
            NUDAccel.BackColor = Color.Red
        ElseIf NUDAccelVal < 95 And NUDAccelVal > 89 Then
            NUDAccel.BackColor = Color.Orange
        ElseIf NUDAccelVal < 90 And NUDAccelVal > 79 Then
            NUDAccel.BackColor = Color.Yellow
        ElseIf NUDAccelVal < 80 And NUDAccelVal > 74 Then
            NUDAccel.BackColor = Color.GreenYellow
        Else
            NUDAccel.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' 90 is the lowest orange value; 89 falls to yellow.
    ''' </summary>
    Private Sub NUDReac_ValueChanged(sender As Object, e As EventArgs) Handles NUDReac.ValueChanged
        NUDReac.Minimum = 1
        NUDReac.Maximum = 99

        Dim NUDReacVal As Integer
        NUDReacVal = Integer.Parse(NUDReac.Value)

        If NUDReacVal < 100 And NUDReacVal > 94 Then
            NUDReac.BackColor = Color.Red
        ElseIf NUDReacVal < 95 And NUDReacVal > 89 Then
            NUDReac.BackColor = Color.Orange
        ElseIf NUDReacVal < 90 And NUDReacVal > 79 Then
            NUDReac.BackColor = Color.Yellow
        ElseIf NUDReacVal < 80 And NUDReacVal > 74 Then
            NUDReac.BackColor = Color.GreenYellow
        Else
            NUDReac.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' With Minimum at 1, the lowest reachable value is 1, which is white like every value up to
    ''' 74.
    ''' </summary>
    Private Sub NUDAgilite_ValueChanged(sender As Object, e As EventArgs) Handles NUDAgilite.ValueChanged
        NUDAgilite.Minimum = 1
        NUDAgilite.Maximum = 99

        Dim NUDAgiliteVal As Integer
        NUDAgiliteVal = Integer.Parse(NUDAgilite.Value)

        If NUDAgiliteVal < 100 And NUDAgiliteVal > 94 Then
            NUDAgilite.BackColor = Color.Red
        ElseIf NUDAgiliteVal < 95 And NUDAgiliteVal > 89 Then
            NUDAgilite.BackColor = Color.Orange
        ElseIf NUDAgiliteVal < 90 And NUDAgiliteVal > 79 Then
            NUDAgilite.BackColor = Color.Yellow
        ElseIf NUDAgiliteVal < 80 And NUDAgiliteVal > 74 Then
            NUDAgilite.BackColor = Color.GreenYellow
        Else
            NUDAgilite.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' The bands are exclusive at both ends and do not overlap, so each value from 1 to 99 meets
    ''' exactly one branch; for example, 85 passes only the yellow test.
    ''' </summary>
    Private Sub NUDPrecDrib_ValueChanged(sender As Object, e As EventArgs) Handles NUDPrecDrib.ValueChanged
        NUDPrecDrib.Minimum = 1
        NUDPrecDrib.Maximum = 99

        Dim NUDPrecDribVal As Integer
        NUDPrecDribVal = Integer.Parse(NUDPrecDrib.Value)

        If NUDPrecDribVal < 100 And NUDPrecDribVal > 94 Then
            NUDPrecDrib.BackColor = Color.Red
        ElseIf NUDPrecDribVal < 95 And NUDPrecDribVal > 89 Then
            NUDPrecDrib.BackColor = Color.Orange
        ElseIf NUDPrecDribVal < 90 And NUDPrecDribVal > 79 Then
            NUDPrecDrib.BackColor = Color.Yellow
        ElseIf NUDPrecDribVal < 80 And NUDPrecDribVal > 74 Then
            NUDPrecDrib.BackColor = Color.GreenYellow
        Else
            NUDPrecDrib.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' The colour depends only on this control's own value; no other field or control is read or
    ''' changed.
    ''' </summary>
    Private Sub NUDVitDrib_ValueChanged(sender As Object, e As EventArgs) Handles NUDVitDrib.ValueChanged
        NUDVitDrib.Minimum = 1
        NUDVitDrib.Maximum = 99

        Dim NUDVitDribVal As Integer
        NUDVitDribVal = Integer.Parse(NUDVitDrib.Value)

        If NUDVitDribVal < 100 And NUDVitDribVal > 94 Then
            NUDVitDrib.BackColor = Color.Red
        ElseIf NUDVitDribVal < 95 And NUDVitDribVal > 89 Then
            NUDVitDrib.BackColor = Color.Orange
        ElseIf NUDVitDribVal < 90 And NUDVitDribVal > 79 Then
            NUDVitDrib.BackColor = Color.Yellow
        ElseIf NUDVitDribVal < 80 And NUDVitDribVal > 74 Then
            NUDVitDrib.BackColor = Color.GreenYellow
        Else
            NUDVitDrib.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' 99, the maximum after the range is set, passes the first test and is red.
    ''' </summary>
    Private Sub NUDPrecPasCt_ValueChanged(sender As Object, e As EventArgs) Handles NUDPrecPasCt.ValueChanged
        NUDPrecPasCt.Minimum = 1
        NUDPrecPasCt.Maximum = 99

        Dim NUDPrecPasCtVal As Integer
        NUDPrecPasCtVal = Integer.Parse(NUDPrecPasCt.Value)

        If NUDPrecPasCtVal < 100 And NUDPrecPasCtVal > 94 Then
            NUDPrecPasCt.BackColor = Color.Red
        ElseIf NUDPrecPasCtVal < 95 And NUDPrecPasCtVal > 89 Then
            NUDPrecPasCt.BackColor = Color.Orange
        ElseIf NUDPrecPasCtVal < 90 And NUDPrecPasCtVal > 79 Then
            NUDPrecPasCt.BackColor = Color.Yellow
        ElseIf NUDPrecPasCtVal < 80 And NUDPrecPasCtVal > 74 Then
            NUDPrecPasCt.BackColor = Color.GreenYellow
        Else
            NUDPrecPasCt.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' 76 passes neither the red, orange nor yellow test and meets the GreenYellow one.
    ''' </summary>
    Private Sub NUDVitPasCt_ValueChanged(sender As Object, e As EventArgs) Handles NUDVitPasCt.ValueChanged
        NUDVitPasCt.Minimum = 1
        NUDVitPasCt.Maximum = 99

        Dim NUDVitPasCtVal As Integer
        NUDVitPasCtVal = Integer.Parse(NUDVitPasCt.Value)

        If NUDVitPasCtVal < 100 And NUDVitPasCtVal > 94 Then
            NUDVitPasCt.BackColor = Color.Red
        ElseIf NUDVitPasCtVal < 95 And NUDVitPasCtVal > 89 Then
            NUDVitPasCt.BackColor = Color.Orange
        ElseIf NUDVitPasCtVal < 90 And NUDVitPasCtVal > 79 Then
            NUDVitPasCt.BackColor = Color.Yellow
        ElseIf NUDVitPasCtVal < 80 And NUDVitPasCtVal > 74 Then
            NUDVitPasCt.BackColor = Color.GreenYellow
        Else
            NUDVitPasCt.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' A value clamped down from above 99 reaches the band test as 99 and is coloured red.
    ''' </summary>
    Private Sub NUDPrecPasLg_ValueChanged(sender As Object, e As EventArgs) Handles NUDPrecPasLg.ValueChanged
        NUDPrecPasLg.Minimum = 1
        NUDPrecPasLg.Maximum = 99

        Dim NUDPrecPasLgVal As Integer
        NUDPrecPasLgVal = Integer.Parse(NUDPrecPasLg.Value)

        If NUDPrecPasLgVal < 100 And NUDPrecPasLgVal > 94 Then
            NUDPrecPasLg.BackColor = Color.Red
        ElseIf NUDPrecPasLgVal < 95 And NUDPrecPasLgVal > 89 Then
            NUDPrecPasLg.BackColor = Color.Orange
        ElseIf NUDPrecPasLgVal < 90 And NUDPrecPasLgVal > 79 Then
            NUDPrecPasLg.BackColor = Color.Yellow
        ElseIf NUDPrecPasLgVal < 80 And NUDPrecPasLgVal > 74 Then
            NUDPrecPasLg.BackColor = Color.GreenYellow
        Else
            NUDPrecPasLg.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' 92 is below 95 and above 89, so it is orange.
    ''' </summary>
    Private Sub NUDVitPasLg_ValueChanged(sender As Object, e As EventArgs) Handles NUDVitPasLg.ValueChanged
        NUDVitPasLg.Minimum = 1
        NUDVitPasLg.Maximum = 99

        Dim NUDVitPasLgVal As Integer
        NUDVitPasLgVal = Integer.Parse(NUDVitPasLg.Value)

        If NUDVitPasLgVal < 100 And NUDVitPasLgVal > 94 Then
            NUDVitPasLg.BackColor = Color.Red
        ElseIf NUDVitPasLgVal < 95 And NUDVitPasLgVal > 89 Then
            NUDVitPasLg.BackColor = Color.Orange
        ElseIf NUDVitPasLgVal < 90 And NUDVitPasLgVal > 79 Then
            NUDVitPasLg.BackColor = Color.Yellow
        ElseIf NUDVitPasLgVal < 80 And NUDVitPasLgVal > 74 Then
            NUDVitPasLg.BackColor = Color.GreenYellow
        Else
            NUDVitPasLg.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Same five bands; 70 matches none of the coloured ranges and is white.
    ''' </summary>
    Private Sub NUDPrecTir_ValueChanged(sender As Object, e As EventArgs) Handles NUDPrecTir.ValueChanged
        NUDPrecTir.Minimum = 1
        NUDPrecTir.Maximum = 99

        Dim NUDPrecTirVal As Integer
        NUDPrecTirVal = Integer.Parse(NUDPrecTir.Value)

        If NUDPrecTirVal < 100 And NUDPrecTirVal > 94 Then
            NUDPrecTir.BackColor = Color.Red
        ElseIf NUDPrecTirVal < 95 And NUDPrecTirVal > 89 Then
            NUDPrecTir.BackColor = Color.Orange
        ElseIf NUDPrecTirVal < 90 And NUDPrecTirVal > 79 Then
            NUDPrecTir.BackColor = Color.Yellow
        ElseIf NUDPrecTirVal < 80 And NUDPrecTirVal > 74 Then
            NUDPrecTir.BackColor = Color.GreenYellow
        Else
            NUDPrecTir.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' 96 is above 94 and below 100, so it is red.
    ''' </summary>
    Private Sub NUDPuisTir_ValueChanged(sender As Object, e As EventArgs) Handles NUDPuisTir.ValueChanged
        NUDPuisTir.Minimum = 1
        NUDPuisTir.Maximum = 99

        Dim NUDPuisTirVal As Integer
        NUDPuisTirVal = Integer.Parse(NUDPuisTir.Value)

        If NUDPuisTirVal < 100 And NUDPuisTirVal > 94 Then
            NUDPuisTir.BackColor = Color.Red
        ElseIf NUDPuisTirVal < 95 And NUDPuisTirVal > 89 Then
            NUDPuisTir.BackColor = Color.Orange
        ElseIf NUDPuisTirVal < 90 And NUDPuisTirVal > 79 Then
            NUDPuisTir.BackColor = Color.Yellow
        ElseIf NUDPuisTirVal < 80 And NUDPuisTirVal > 74 Then
            NUDPuisTir.BackColor = Color.GreenYellow
        Else
            NUDPuisTir.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' 88 is below 90 and above 79, so it is yellow.
    ''' </summary>
    Private Sub NUDTechTir_ValueChanged(sender As Object, e As EventArgs) Handles NUDTechTir.ValueChanged
        NUDTechTir.Minimum = 1
        NUDTechTir.Maximum = 99

        Dim NUDTechTirVal As Integer
        NUDTechTirVal = Integer.Parse(NUDTechTir.Value)

        If NUDTechTirVal < 100 And NUDTechTirVal > 94 Then
            NUDTechTir.BackColor = Color.Red
        ElseIf NUDTechTirVal < 95 And NUDTechTirVal > 89 Then
            NUDTechTir.BackColor = Color.Orange
        ElseIf NUDTechTirVal < 90 And NUDTechTirVal > 79 Then
            NUDTechTir.BackColor = Color.Yellow
        ElseIf NUDTechTirVal < 80 And NUDTechTirVal > 74 Then
            NUDTechTir.BackColor = Color.GreenYellow
        Else
            NUDTechTir.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' 78 is below 80 and above 74, so it is GreenYellow.
    ''' </summary>
    Private Sub NUDPrecCF_ValueChanged(sender As Object, e As EventArgs) Handles NUDPrecCF.ValueChanged
        NUDPrecCF.Minimum = 1
        NUDPrecCF.Maximum = 99

        Dim NUDPrecCFVal As Integer
        NUDPrecCFVal = Integer.Parse(NUDPrecCF.Value)

        If NUDPrecCFVal < 100 And NUDPrecCFVal > 94 Then
            NUDPrecCF.BackColor = Color.Red
        ElseIf NUDPrecCFVal < 95 And NUDPrecCFVal > 89 Then
            NUDPrecCF.BackColor = Color.Orange
        ElseIf NUDPrecCFVal < 90 And NUDPrecCFVal > 79 Then
            NUDPrecCF.BackColor = Color.Yellow
        ElseIf NUDPrecCFVal < 80 And NUDPrecCFVal > 74 Then
            NUDPrecCF.BackColor = Color.GreenYellow
        Else
            NUDPrecCF.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' 91 is below 95 and above 89, so it is orange.
    ''' </summary>
    Private Sub NUDEffet_ValueChanged(sender As Object, e As EventArgs) Handles NUDEffet.ValueChanged

        NUDEffet.Minimum = 1
        NUDEffet.Maximum = 99

        Dim NUDEffetVal As Integer
        NUDEffetVal = Integer.Parse(NUDEffet.Value)

        If NUDEffetVal < 100 And NUDEffetVal > 94 Then
            NUDEffet.BackColor = Color.Red
        ElseIf NUDEffetVal < 95 And NUDEffetVal > 89 Then
            NUDEffet.BackColor = Color.Orange
        ElseIf NUDEffetVal < 90 And NUDEffetVal > 79 Then
            NUDEffet.BackColor = Color.Yellow
        ElseIf NUDEffetVal < 80 And NUDEffetVal > 74 Then
            NUDEffet.BackColor = Color.GreenYellow
        Else
            NUDEffet.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' The local named NUDDetenteVal holds NUDTete's own value; the bands are unchanged.
    ''' </summary>
    Private Sub NUDTete_ValueChanged(sender As Object, e As EventArgs) Handles NUDTete.ValueChanged

        NUDTete.Minimum = 1
        NUDTete.Maximum = 99

        Dim NUDDetenteVal As Integer
        NUDDetenteVal = Integer.Parse(NUDTete.Value)

        If NUDDetenteVal < 100 And NUDDetenteVal > 94 Then
            NUDTete.BackColor = Color.Red
        ElseIf NUDDetenteVal < 95 And NUDDetenteVal > 89 Then
            NUDTete.BackColor = Color.Orange
        ElseIf NUDDetenteVal < 90 And NUDDetenteVal > 79 Then
            NUDTete.BackColor = Color.Yellow
        ElseIf NUDDetenteVal < 80 And NUDDetenteVal > 74 Then
            NUDTete.BackColor = Color.GreenYellow
        Else
            NUDTete.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Here the local named NUDTeteVal holds NUDDetente's value, so neither of these two handlers
    ''' reads the other's control.
    ''' </summary>
    Private Sub NUDDetente_ValueChanged(sender As Object, e As EventArgs) Handles NUDDetente.ValueChanged

        NUDDetente.Minimum = 1
        NUDDetente.Maximum = 99

        Dim NUDTeteVal As Integer
        NUDTeteVal = Integer.Parse(NUDDetente.Value)


        If NUDTeteVal < 100 And NUDTeteVal > 94 Then
            NUDDetente.BackColor = Color.Red
        ElseIf NUDTeteVal < 95 And NUDTeteVal > 89 Then
            NUDDetente.BackColor = Color.Orange
        ElseIf NUDTeteVal < 90 And NUDTeteVal > 79 Then
            NUDDetente.BackColor = Color.Yellow
        ElseIf NUDTeteVal < 80 And NUDTeteVal > 74 Then
            NUDDetente.BackColor = Color.GreenYellow
        Else
            NUDDetente.BackColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' After Maximum is set to 99, the value can never be 100, so the &lt; 100 test always holds
    ''' and only the lower bound of each band decides the colour.
    ''' </summary>
    Private Sub NUDTech_ValueChanged(sender As Object, e As EventArgs) Handles NUDTech.ValueChanged
        NUDTech.Minimum = 1
        NUDTech.Maximum = 99

        Dim NUDTechVal As Integer
        NUDTechVal = Integer.Parse(NUDTech.Value)

        If NUDTechVal < 100 And NUDTechVal > 94 Then
            NUDTech.BackColor = Color.Red
        ElseIf NUDTechVal < 95 And NUDTechVal > 89 Then
            NUDTech.BackColor = Color.Orange
        ElseIf NUDTechVal < 90 And NUDTechVal > 79 Then
            NUDTech.BackColor = Color.Yellow
        ElseIf NUDTechVal < 80 And NUDTechVal > 74 Then
            NUDTech.BackColor = Color.GreenYellow
        Else
            NUDTech.BackColor = Color.White
        End If
    End Sub
End Class

Partial Public Class Players_2013_Form
    Inherits Form

    ''' <summary>
    ''' Colours the rating box of the registered position by strength band, greys and un-bolds the
    ''' other thirteen boxes, and shows that rating as the overall on LabelControl1. Every matched
    ''' branch restyles all fourteen boxes, so the result depends only on the current position and
    ''' rating, not on what an earlier call left, as long as the position text and rating are in
    ''' range.
    ''' </summary>
    Private Sub Afficher_Couleurs_Ratings()
        ' Text that matches none of the fourteen codes below, an empty combo included, runs no
        ' branch. Overall then keeps whatever value it had before, the boxes keep their old
        ' colours and fonts, and the label block at the end is still refreshed from that stale
        ' Overall.
        Select Case ComboPosEnreg.Text
            ' The GK rating is the overall here, and TextBox_GK_Rating is the only box coloured by
            ' band and set bold.
            Case "GK"
                ' Overall must be set inside the branch because the label block after the outer
                ' Select reads it. A branch without this line would show the overall from the
                ' previous call.
                Overall = GK
                ' The bands are inclusive and are the same in every branch and in the label block:
                ' 0-74 White, 75-79 GreenYellow, 80-89 Yellow, 90-94 Orange, 95-110 Red. For
                ' example 79 gives GreenYellow and 80 gives Yellow. A rating below 0 or above 110
                ' matches no band, so the box keeps whatever colour it had, which may be the
                ' Gainsboro left from another position. A threshold change has to be made in all
                ' fourteen branches and in the label block.
                Select Case GK
                    ' Under 75 the registered box turns White rather than the Gainsboro used for
                    ' the other positions, so it still stands apart from the greyed boxes.
                    Case 0 To 74
                        ' A GK of 60 ends here. The GK box turns White and Overall becomes 60.
                        ' After the outer Select, the label turns Gainsboro for that same value,
                        ' so the label and the registered box differ in colour only in this lowest
                        ' band.
                        TextBox_GK_Rating.BackColor = Color.White
                    ' Case ranges are tried from the top, and the first match wins. Each band
                    ' starts one above where the previous one ended, so a whole-number rating
                    ' reaches exactly one colour line. A GK of 75 fails 0 To 74 and stops here.
                    Case 75 To 79
                        TextBox_GK_Rating.BackColor = Color.GreenYellow
                    ' A GK of 85 paints this box Yellow. The label block later also picks Yellow
                    ' for an Overall of 85, so for ratings of 75 and up the registered box and the
                    ' label show the same colour.
                    Case 80 To 89
                        TextBox_GK_Rating.BackColor = Color.Yellow
                    ' Both ends of the band are inclusive, so 90 and 94 are both Orange. A rating
                    ' of 89 stays Yellow above, and 95 moves on to Red below.
                    Case 90 To 94
                        TextBox_GK_Rating.BackColor = Color.Orange
                    ' Every rating from 95 through 110 lands here, so 99 and 105 look the same.
                    ' The colour cannot show a difference between two ratings inside one band.
                    Case 95 To 110
                        TextBox_GK_Rating.BackColor = Color.Red
                End Select
                ' The other boxes are reset because an earlier call may have coloured one of them
                ' for a different position. Each branch lists exactly the thirteen boxes other
                ' than its own. Leaving one out would keep a stale band colour on screen. The
                ' registered box is never greyed; its colour comes only from the band check above.
                TextBox_CF_Rating.BackColor = Color.Gainsboro
                ' Every branch greys boxes in the same fixed sequence: CF, SS, LWF, RWF, AMF, LMF,
                ' RMF, CMF, DMF, LB, RB, CB, SW, GK. Each branch drops its own box from that
                ' sequence. Comparing a branch against the sequence is the quickest way to check
                ' that the right box is missing.
                TextBox_SS_Rating.BackColor = Color.Gainsboro
                ' Setting the band colour before greying works only because the registered box is
                ' absent from this list. If it were listed, its Gainsboro line would run after the
                ' band check and overwrite the band colour.
                TextBox_LWF_Rating.BackColor = Color.Gainsboro
                TextBox_RWF_Rating.BackColor = Color.Gainsboro
                TextBox_AMF_Rating.BackColor = Color.Gainsboro
                TextBox_LMF_Rating.BackColor = Color.Gainsboro
                TextBox_RMF_Rating.BackColor = Color.Gainsboro
                TextBox_CMF_Rating.BackColor = Color.Gainsboro
                TextBox_DMF_Rating.BackColor = Color.Gainsboro
                TextBox_LB_Rating.BackColor = Color.Gainsboro
                TextBox_RB_Rating.BackColor = Color.Gainsboro
                TextBox_CB_Rating.BackColor = Color.Gainsboro
                ' SW is the last box greyed here. GK, which ends the list in every other branch,
                ' is the highlighted box in this one.
                TextBox_SW_Rating.BackColor = Color.Gainsboro
                ' Fonts are reset for the same reason, so that only the registered box ends up
                ' bold. All fourteen boxes use Microsoft Sans Serif at 8 points. A change of size
                ' or family has to be made on every Font line in every branch, or the boxes would
                ' change size as the position changes.
                TextBox_CF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                ' Each Font line builds a new Font from family, size and style instead of changing
                ' the current font's style. A System.Drawing Font cannot have its Style altered
                ' once it exists, so bolding or un-bolding a box means assigning a fresh Font.
                TextBox_SS_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_AMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_CMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_DMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_CB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                ' After this line all thirteen listed boxes are Regular. That includes whichever
                ' box was bold from the previous position.
                TextBox_SW_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                ' Each box gets exactly one font assignment per call, so it does not matter
                ' whether the bold line comes last, as here, or in list order, as in the other
                ' branches.
                TextBox_GK_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
            ' The steps match the GK branch, with SW as the rating and TextBox_SW_Rating as the
            ' highlighted box.
            Case "SW"
                ' SW is both the overall and the value tested against the bands, so the label and
                ' the box always agree.
                Overall = SW
                ' With SW at 77, the SW box turns GreenYellow and Overall becomes 77. The label
                ' block afterwards also shows 77 in GreenYellow.
                Select Case SW
                    Case 0 To 74
                        ' The SW box turns White here. The label block reads the same value
                        ' through Overall but turns the label Gainsboro, so in this band the label
                        ' blends in with the greyed boxes.
                        TextBox_SW_Rating.BackColor = Color.White
                    Case 75 To 79
                        TextBox_SW_Rating.BackColor = Color.GreenYellow
                    Case 80 To 89
                        ' An SW of 80 or 89 gives Yellow, and the label shows the same Yellow for
                        ' those values.
                        TextBox_SW_Rating.BackColor = Color.Yellow
                    Case 90 To 94
                        TextBox_SW_Rating.BackColor = Color.Orange
                    Case 95 To 110
                        TextBox_SW_Rating.BackColor = Color.Red
                End Select
                ' In this branch GK joins the grey list and SW drops out of it. If the previous
                ' call had GK registered, the GK line at the end of this list is what clears the
                ' leftover GK band colour.
                TextBox_CF_Rating.BackColor = Color.Gainsboro
                TextBox_SS_Rating.BackColor = Color.Gainsboro
                TextBox_LWF_Rating.BackColor = Color.Gainsboro
                TextBox_RWF_Rating.BackColor = Color.Gainsboro
                TextBox_AMF_Rating.BackColor = Color.Gainsboro
                TextBox_LMF_Rating.BackColor = Color.Gainsboro
                TextBox_RMF_Rating.BackColor = Color.Gainsboro
                TextBox_CMF_Rating.BackColor = Color.Gainsboro
                TextBox_DMF_Rating.BackColor = Color.Gainsboro
                TextBox_LB_Rating.BackColor = Color.Gainsboro
                TextBox_RB_Rating.BackColor = Color.Gainsboro
                TextBox_CB_Rating.BackColor = Color.Gainsboro
                ' Without this line, a GK box coloured Red on an earlier call would stay Red next
                ' to the newly highlighted SW box.
                TextBox_GK_Rating.BackColor = Color.Gainsboro
                TextBox_CF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_SS_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_AMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_CMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_DMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_CB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                ' The bold line sits at SW's place in the list order, between CB and GK. In the GK
                ' branch the bold line comes last instead.
                TextBox_SW_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
                ' GK is set Regular here, which removes the bold a GK registration would have
                ' left.
                TextBox_GK_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            ' The steps match the GK branch, with CB as the rating and TextBox_CB_Rating as the
            ' highlighted box.
            Case "CB"
                ' This branch runs only when the combo text is exactly CB. Under the default
                ' binary comparison, lowercase cb or text with a leading or trailing space matches
                ' no Case, and the method reaches the label block with Overall unchanged.
                Overall = CB
                ' A CB of 80 is the lowest value that gives Yellow, while 79 stays GreenYellow.
                ' The label follows the same split.
                Select Case CB
                    Case 0 To 74
                        TextBox_CB_Rating.BackColor = Color.White
                    Case 75 To 79
                        TextBox_CB_Rating.BackColor = Color.GreenYellow
                    Case 80 To 89
                        ' For CB from 80 to 89 the box is Yellow. A CB of 86 shows as 86 on a
                        ' Yellow label.
                        TextBox_CB_Rating.BackColor = Color.Yellow
                    Case 90 To 94
                        TextBox_CB_Rating.BackColor = Color.Orange
                    Case 95 To 110
                        TextBox_CB_Rating.BackColor = Color.Red
                End Select
                ' Compared with the SW branch, CB leaves this list and SW joins it. Switching the
                ' combo from SW to CB therefore moves the highlight rather than adding a second
                ' one.
                TextBox_CF_Rating.BackColor = Color.Gainsboro
                TextBox_SS_Rating.BackColor = Color.Gainsboro
                TextBox_LWF_Rating.BackColor = Color.Gainsboro
                TextBox_RWF_Rating.BackColor = Color.Gainsboro
                TextBox_AMF_Rating.BackColor = Color.Gainsboro
                TextBox_LMF_Rating.BackColor = Color.Gainsboro
                TextBox_RMF_Rating.BackColor = Color.Gainsboro
                TextBox_CMF_Rating.BackColor = Color.Gainsboro
                TextBox_DMF_Rating.BackColor = Color.Gainsboro
                TextBox_LB_Rating.BackColor = Color.Gainsboro
                TextBox_RB_Rating.BackColor = Color.Gainsboro
                ' SW is greyed here because it sits directly before CB in many registrations that
                ' change between the two. More importantly, any earlier SW colour must go once CB
                ' is registered.
                TextBox_SW_Rating.BackColor = Color.Gainsboro
                TextBox_GK_Rating.BackColor = Color.Gainsboro
                TextBox_CF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_SS_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_AMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_CMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_DMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                ' CB is bold and the other thirteen boxes are Regular. A box bolded for the
                ' previous position, such as SW, loses its bold in this same call.
                TextBox_CB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
                TextBox_SW_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_GK_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            ' LB and RB both read SB. A left back and a right back with the same SB get the same
            ' overall and the same band; only the coloured and bolded box differs.
            Case "LB"
                ' SB, not a separate left-back value, feeds both the overall and the band check.
                Overall = SB
                ' With SB at 91, the LB box turns Orange and the label shows 91 in Orange. The RB
                ' box is greyed further down, whatever colour it showed before.
                Select Case SB
                    Case 0 To 74
                        ' An SB of 70 makes the LB box White. The label shows 70 on Gainsboro.
                        TextBox_LB_Rating.BackColor = Color.White
                    Case 75 To 79
                        TextBox_LB_Rating.BackColor = Color.GreenYellow
                    Case 80 To 89
                        TextBox_LB_Rating.BackColor = Color.Yellow
                    Case 90 To 94
                        TextBox_LB_Rating.BackColor = Color.Orange
                    Case 95 To 110
                        TextBox_LB_Rating.BackColor = Color.Red
                End Select
                ' RB is greyed here even though it reads the same SB rating. Switching from RB to
                ' LB moves the colour from the right-back box to the left-back box while the band
                ' stays the same.
                TextBox_CF_Rating.BackColor = Color.Gainsboro
                TextBox_SS_Rating.BackColor = Color.Gainsboro
                TextBox_LWF_Rating.BackColor = Color.Gainsboro
                TextBox_RWF_Rating.BackColor = Color.Gainsboro
                TextBox_AMF_Rating.BackColor = Color.Gainsboro
                TextBox_LMF_Rating.BackColor = Color.Gainsboro
                TextBox_RMF_Rating.BackColor = Color.Gainsboro
                TextBox_CMF_Rating.BackColor = Color.Gainsboro
                TextBox_DMF_Rating.BackColor = Color.Gainsboro
                ' This RB line clears a band colour left by an RB registration. Without it, both
                ' back boxes would be coloured after switching from RB to LB.
                TextBox_RB_Rating.BackColor = Color.Gainsboro
                TextBox_CB_Rating.BackColor = Color.Gainsboro
                TextBox_SW_Rating.BackColor = Color.Gainsboro
                TextBox_GK_Rating.BackColor = Color.Gainsboro
                TextBox_CF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_SS_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_AMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_CMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_DMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                ' Only the LB box is bold. RB, on the next line, is set Regular even though it
                ' shows the same rating.
                TextBox_LB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
                TextBox_RB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_CB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_SW_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_GK_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            ' This branch uses the same SB rating as the LB branch. A change to SB shows
            ' identically whether the player is registered left or right.
            Case "RB"
                ' Overall gets the same value as in the LB branch. With SB unchanged, the label's
                ' text and colour stay the same when the combo moves between LB and RB.
                Overall = SB
                Select Case SB
                    Case 0 To 74
                        ' With SB at 70 this box turns White while LB is greyed below. The two
                        ' back boxes look different even though both were judged on the same
                        ' number.
                        TextBox_RB_Rating.BackColor = Color.White
                    Case 75 To 79
                        TextBox_RB_Rating.BackColor = Color.GreenYellow
                    Case 80 To 89
                        TextBox_RB_Rating.BackColor = Color.Yellow
                    Case 90 To 94
                        TextBox_RB_Rating.BackColor = Color.Orange
                    Case 95 To 110
                        ' An SB of 95 gives a Red RB box here and a Red LB box in the LB branch.
                        ' Only one of them is coloured at a time.
                        TextBox_RB_Rating.BackColor = Color.Red
                End Select
                TextBox_CF_Rating.BackColor = Color.Gainsboro
                TextBox_SS_Rating.BackColor = Color.Gainsboro
                TextBox_LWF_Rating.BackColor = Color.Gainsboro
                TextBox_RWF_Rating.BackColor = Color.Gainsboro
                TextBox_AMF_Rating.BackColor = Color.Gainsboro
                TextBox_LMF_Rating.BackColor = Color.Gainsboro
                TextBox_RMF_Rating.BackColor = Color.Gainsboro
                TextBox_CMF_Rating.BackColor = Color.Gainsboro
                TextBox_DMF_Rating.BackColor = Color.Gainsboro
                ' LB, the partner box, is greyed here, mirroring how the LB branch greys RB.
                TextBox_LB_Rating.BackColor = Color.Gainsboro
                TextBox_CB_Rating.BackColor = Color.Gainsboro
                TextBox_SW_Rating.BackColor = Color.Gainsboro
                TextBox_GK_Rating.BackColor = Color.Gainsboro
                TextBox_CF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_SS_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_AMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_CMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_DMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                ' RB is bold, and LB on the line above is Regular.
                TextBox_RB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
                TextBox_CB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_SW_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_GK_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            ' The steps match the GK branch, with DMF as the rating and TextBox_DMF_Rating as the
            ' highlighted box.
            Case "DMF"
                ' With DMF at 88, the DMF box turns Yellow and Overall becomes 88. A DMF of 90
                ' would turn it Orange instead.
                Overall = DMF
                Select Case DMF
                    Case 0 To 74
                        ' A DMF of 74 gives a White box with a Gainsboro label. One point more, at
                        ' 75, turns both GreenYellow.
                        TextBox_DMF_Rating.BackColor = Color.White
                    Case 75 To 79
                        TextBox_DMF_Rating.BackColor = Color.GreenYellow
                    Case 80 To 89
                        TextBox_DMF_Rating.BackColor = Color.Yellow
                    Case 90 To 94
                        TextBox_DMF_Rating.BackColor = Color.Orange
                    Case 95 To 110
                        TextBox_DMF_Rating.BackColor = Color.Red
                End Select
                ' DMF is the only box missing from this list. CMF, the neighbouring midfield box,
                ' is greyed like the rest.
                TextBox_CF_Rating.BackColor = Color.Gainsboro
                TextBox_SS_Rating.BackColor = Color.Gainsboro
                TextBox_LWF_Rating.BackColor = Color.Gainsboro
                TextBox_RWF_Rating.BackColor = Color.Gainsboro
                TextBox_AMF_Rating.BackColor = Color.Gainsboro
                TextBox_LMF_Rating.BackColor = Color.Gainsboro
                TextBox_RMF_Rating.BackColor = Color.Gainsboro
                TextBox_CMF_Rating.BackColor = Color.Gainsboro
                ' The list skips straight from CMF to LB, because DMF's own line is the one left
                ' out.
                TextBox_LB_Rating.BackColor = Color.Gainsboro
                TextBox_RB_Rating.BackColor = Color.Gainsboro
                TextBox_CB_Rating.BackColor = Color.Gainsboro
                TextBox_SW_Rating.BackColor = Color.Gainsboro
                TextBox_GK_Rating.BackColor = Color.Gainsboro
                TextBox_CF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_SS_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_AMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_CMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                ' The bold line sits at DMF's place in the list order, between CMF and LB.
                TextBox_DMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
                TextBox_LB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_CB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_SW_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_GK_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            ' The steps match the GK branch, with CMF as the rating and TextBox_CMF_Rating as the
            ' highlighted box.
            Case "CMF"
                ' CMF has its own rating rather than one shared by a left and right pair. A value
                ' in CMF shows up only when CMF is registered.
                Overall = CMF
                ' With CMF at 74 the box turns White, and at 75 it turns GreenYellow. That
                ' one-point step also switches the label from Gainsboro to GreenYellow.
                Select Case CMF
                    Case 0 To 74
                        TextBox_CMF_Rating.BackColor = Color.White
                    Case 75 To 79
                        TextBox_CMF_Rating.BackColor = Color.GreenYellow
                    Case 80 To 89
                        TextBox_CMF_Rating.BackColor = Color.Yellow
                    Case 90 To 94
                        TextBox_CMF_Rating.BackColor = Color.Orange
                    Case 95 To 110
                        ' A CMF of 100 lands in this top band. The label shows 100 in Red.
                        TextBox_CMF_Rating.BackColor = Color.Red
                End Select
                TextBox_CF_Rating.BackColor = Color.Gainsboro
                TextBox_SS_Rating.BackColor = Color.Gainsboro
                TextBox_LWF_Rating.BackColor = Color.Gainsboro
                TextBox_RWF_Rating.BackColor = Color.Gainsboro
                TextBox_AMF_Rating.BackColor = Color.Gainsboro
                TextBox_LMF_Rating.BackColor = Color.Gainsboro
                TextBox_RMF_Rating.BackColor = Color.Gainsboro
                ' DMF appears in this list because the DMF branch may have highlighted it on an
                ' earlier call.
                TextBox_DMF_Rating.BackColor = Color.Gainsboro
                TextBox_LB_Rating.BackColor = Color.Gainsboro
                TextBox_RB_Rating.BackColor = Color.Gainsboro
                TextBox_CB_Rating.BackColor = Color.Gainsboro
                TextBox_SW_Rating.BackColor = Color.Gainsboro
                TextBox_GK_Rating.BackColor = Color.Gainsboro
                TextBox_CF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_SS_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_AMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                ' CMF is eighth in the list order, so its bold line comes right after RMF.
                TextBox_CMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
                TextBox_DMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_CB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_SW_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_GK_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            ' LMF and RMF both read SMF, so both sides give the same overall and band; only the
            ' highlighted box differs.
            Case "LMF"
                ' With SMF at 83, the LMF box turns Yellow and the label shows 83 in Yellow. The
                ' RMF box, which would show the same band, is greyed instead.
                Overall = SMF
                Select Case SMF
                    Case 0 To 74
                        ' An SMF below 75 leaves the LMF box White. The label shows the value on
                        ' Gainsboro.
                        TextBox_LMF_Rating.BackColor = Color.White
                    Case 75 To 79
                        TextBox_LMF_Rating.BackColor = Color.GreenYellow
                    Case 80 To 89
                        TextBox_LMF_Rating.BackColor = Color.Yellow
                    Case 90 To 94
                        TextBox_LMF_Rating.BackColor = Color.Orange
                    Case 95 To 110
                        TextBox_LMF_Rating.BackColor = Color.Red
                End Select
                TextBox_CF_Rating.BackColor = Color.Gainsboro
                TextBox_SS_Rating.BackColor = Color.Gainsboro
                TextBox_LWF_Rating.BackColor = Color.Gainsboro
                TextBox_RWF_Rating.BackColor = Color.Gainsboro
                TextBox_AMF_Rating.BackColor = Color.Gainsboro
                ' RMF is greyed here. LMF, the box being coloured, is the one missing from the
                ' list.
                TextBox_RMF_Rating.BackColor = Color.Gainsboro
                TextBox_CMF_Rating.BackColor = Color.Gainsboro
                TextBox_DMF_Rating.BackColor = Color.Gainsboro
                TextBox_LB_Rating.BackColor = Color.Gainsboro
                TextBox_RB_Rating.BackColor = Color.Gainsboro
                TextBox_CB_Rating.BackColor = Color.Gainsboro
                TextBox_SW_Rating.BackColor = Color.Gainsboro
                TextBox_GK_Rating.BackColor = Color.Gainsboro
                TextBox_CF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_SS_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_AMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                ' LMF is sixth in the list order, so its bold line comes right after AMF.
                TextBox_LMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
                ' RMF is set Regular, clearing the bold from an RMF registration.
                TextBox_RMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_CMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_DMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_CB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_SW_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_GK_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            ' This branch uses the same SMF rating as the LMF branch. A change to SMF shows
            ' identically for a left or right midfielder.
            Case "RMF"
                ' Switching the combo from LMF to RMF keeps Overall at SMF. Only the highlighted
                ' box moves.
                Overall = SMF
                Select Case SMF
                    Case 0 To 74
                        ' With SMF at 72, this box turns White while the LMF box is greyed. The
                        ' label shows 72 on Gainsboro.
                        TextBox_RMF_Rating.BackColor = Color.White
                    Case 75 To 79
                        TextBox_RMF_Rating.BackColor = Color.GreenYellow
                    Case 80 To 89
                        TextBox_RMF_Rating.BackColor = Color.Yellow
                    Case 90 To 94
                        TextBox_RMF_Rating.BackColor = Color.Orange
                    Case 95 To 110
                        ' An SMF of 97 turns the RMF box Red here. The same 97 would turn the LMF
                        ' box Red in the LMF branch.
                        TextBox_RMF_Rating.BackColor = Color.Red
                End Select
                TextBox_CF_Rating.BackColor = Color.Gainsboro
                TextBox_SS_Rating.BackColor = Color.Gainsboro
                TextBox_LWF_Rating.BackColor = Color.Gainsboro
                TextBox_RWF_Rating.BackColor = Color.Gainsboro
                TextBox_AMF_Rating.BackColor = Color.Gainsboro
                ' LMF, the partner box, is greyed here.
                TextBox_LMF_Rating.BackColor = Color.Gainsboro
                TextBox_CMF_Rating.BackColor = Color.Gainsboro
                TextBox_DMF_Rating.BackColor = Color.Gainsboro
                TextBox_LB_Rating.BackColor = Color.Gainsboro
                TextBox_RB_Rating.BackColor = Color.Gainsboro
                TextBox_CB_Rating.BackColor = Color.Gainsboro
                TextBox_SW_Rating.BackColor = Color.Gainsboro
                TextBox_GK_Rating.BackColor = Color.Gainsboro
                TextBox_CF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_SS_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_AMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                ' RMF is bold, and LMF on the line above is Regular.
                TextBox_RMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
                TextBox_CMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_DMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_CB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_SW_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_GK_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            ' The steps match the GK branch, with AMF as the rating and TextBox_AMF_Rating as the
            ' highlighted box.
            Case "AMF"
                ' With AMF at 96, the box turns Red and the label shows 96 in Red.
                Overall = AMF
                Select Case AMF
                    Case 0 To 74
                        ' An AMF of 50 gives a White box, so the registered box still stands out
                        ' against the thirteen Gainsboro boxes.
                        TextBox_AMF_Rating.BackColor = Color.White
                    Case 75 To 79
                        TextBox_AMF_Rating.BackColor = Color.GreenYellow
                    Case 80 To 89
                        TextBox_AMF_Rating.BackColor = Color.Yellow
                    Case 90 To 94
                        TextBox_AMF_Rating.BackColor = Color.Orange
                    Case 95 To 110
                        TextBox_AMF_Rating.BackColor = Color.Red
                End Select
                ' AMF is the one box left out of this list. The four forward boxes CF, SS, LWF and
                ' RWF before it are all greyed.
                TextBox_CF_Rating.BackColor = Color.Gainsboro
                TextBox_SS_Rating.BackColor = Color.Gainsboro
                TextBox_LWF_Rating.BackColor = Color.Gainsboro
                TextBox_RWF_Rating.BackColor = Color.Gainsboro
                TextBox_LMF_Rating.BackColor = Color.Gainsboro
                TextBox_RMF_Rating.BackColor = Color.Gainsboro
                TextBox_CMF_Rating.BackColor = Color.Gainsboro
                TextBox_DMF_Rating.BackColor = Color.Gainsboro
                TextBox_LB_Rating.BackColor = Color.Gainsboro
                TextBox_RB_Rating.BackColor = Color.Gainsboro
                TextBox_CB_Rating.BackColor = Color.Gainsboro
                TextBox_SW_Rating.BackColor = Color.Gainsboro
                TextBox_GK_Rating.BackColor = Color.Gainsboro
                TextBox_CF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_SS_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                ' Bold goes to AMF, fifth in the list order.
                TextBox_AMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
                TextBox_LMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_CMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_DMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_CB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_SW_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_GK_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            ' LWF and RWF both read WF, so both wings give the same overall and band; only the
            ' highlighted box differs.
            Case "LWF"
                ' With WF at 78 the LWF box turns GreenYellow. At 80 it would be Yellow, with the
                ' label following in both cases.
                Overall = WF
                Select Case WF
                    Case 0 To 74
                        TextBox_LWF_Rating.BackColor = Color.White
                    Case 75 To 79
                        TextBox_LWF_Rating.BackColor = Color.GreenYellow
                    Case 80 To 89
                        TextBox_LWF_Rating.BackColor = Color.Yellow
                    Case 90 To 94
                        TextBox_LWF_Rating.BackColor = Color.Orange
                    Case 95 To 110
                        ' A WF from 95 up to 110 gives a Red LWF box here. The RWF branch gives
                        ' the same band for the same WF.
                        TextBox_LWF_Rating.BackColor = Color.Red
                End Select
                ' LWF is absent from this list and RWF is greyed. Only one wing is highlighted,
                ' even though both read WF.
                TextBox_CF_Rating.BackColor = Color.Gainsboro
                TextBox_SS_Rating.BackColor = Color.Gainsboro
                ' This RWF line clears a colour left by an RWF registration. Without it, both wing
                ' boxes would stay coloured after switching to LWF.
                TextBox_RWF_Rating.BackColor = Color.Gainsboro
                TextBox_AMF_Rating.BackColor = Color.Gainsboro
                TextBox_LMF_Rating.BackColor = Color.Gainsboro
                TextBox_RMF_Rating.BackColor = Color.Gainsboro
                TextBox_CMF_Rating.BackColor = Color.Gainsboro
                TextBox_DMF_Rating.BackColor = Color.Gainsboro
                TextBox_LB_Rating.BackColor = Color.Gainsboro
                TextBox_RB_Rating.BackColor = Color.Gainsboro
                TextBox_CB_Rating.BackColor = Color.Gainsboro
                TextBox_SW_Rating.BackColor = Color.Gainsboro
                TextBox_GK_Rating.BackColor = Color.Gainsboro
                TextBox_CF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_SS_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                ' Visual Basic keywords and member names are case-insensitive, so this lowercase
                ' bold still names FontStyle.Bold.
                TextBox_LWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.bold)
                ' RWF is set Regular right after the bold LWF line, so bold left over from an RWF
                ' registration is cleared.
                TextBox_RWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_AMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_CMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_DMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_CB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_SW_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_GK_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            ' This branch uses the same WF rating as the LWF branch. A change to WF shows
            ' identically for either wing.
            Case "RWF"
                ' Overall takes WF, as in the LWF branch. The label stays the same when switching
                ' between LWF and RWF.
                Overall = WF
                Select Case WF
                    Case 0 To 74
                        ' A WF of 60 gives a White RWF box and a Gainsboro label showing 60.
                        TextBox_RWF_Rating.BackColor = Color.White
                    Case 75 To 79
                        TextBox_RWF_Rating.BackColor = Color.GreenYellow
                    Case 80 To 89
                        TextBox_RWF_Rating.BackColor = Color.Yellow
                    Case 90 To 94
                        TextBox_RWF_Rating.BackColor = Color.Orange
                    Case 95 To 110
                        TextBox_RWF_Rating.BackColor = Color.Red
                End Select
                TextBox_CF_Rating.BackColor = Color.Gainsboro
                TextBox_SS_Rating.BackColor = Color.Gainsboro
                ' LWF, the partner wing, is greyed here.
                TextBox_LWF_Rating.BackColor = Color.Gainsboro
                TextBox_AMF_Rating.BackColor = Color.Gainsboro
                TextBox_LMF_Rating.BackColor = Color.Gainsboro
                TextBox_RMF_Rating.BackColor = Color.Gainsboro
                TextBox_CMF_Rating.BackColor = Color.Gainsboro
                TextBox_DMF_Rating.BackColor = Color.Gainsboro
                TextBox_LB_Rating.BackColor = Color.Gainsboro
                TextBox_RB_Rating.BackColor = Color.Gainsboro
                TextBox_CB_Rating.BackColor = Color.Gainsboro
                TextBox_SW_Rating.BackColor = Color.Gainsboro
                TextBox_GK_Rating.BackColor = Color.Gainsboro
                TextBox_CF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_SS_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                ' RWF is bold, and LWF on the line above is Regular.
                TextBox_RWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
                TextBox_AMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_CMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_DMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_CB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_SW_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_GK_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            ' The steps match the GK branch, with SS as the rating and TextBox_SS_Rating as the
            ' highlighted box.
            Case "SS"
                ' With SS at 93, the SS box and the label both turn Orange. A value of 95 would
                ' move both to Red.
                Overall = SS
                Select Case SS
                    Case 0 To 74
                        ' An SS of 74 gives a White box, while the label turns Gainsboro.
                        TextBox_SS_Rating.BackColor = Color.White
                    Case 75 To 79
                        TextBox_SS_Rating.BackColor = Color.GreenYellow
                    Case 80 To 89
                        TextBox_SS_Rating.BackColor = Color.Yellow
                    Case 90 To 94
                        TextBox_SS_Rating.BackColor = Color.Orange
                    Case 95 To 110
                        TextBox_SS_Rating.BackColor = Color.Red
                End Select
                ' This list starts at CF and leaves out SS, which is second in the usual order.
                TextBox_CF_Rating.BackColor = Color.Gainsboro
                TextBox_LWF_Rating.BackColor = Color.Gainsboro
                TextBox_RWF_Rating.BackColor = Color.Gainsboro
                TextBox_AMF_Rating.BackColor = Color.Gainsboro
                TextBox_LMF_Rating.BackColor = Color.Gainsboro
                TextBox_RMF_Rating.BackColor = Color.Gainsboro
                TextBox_CMF_Rating.BackColor = Color.Gainsboro
                TextBox_DMF_Rating.BackColor = Color.Gainsboro
                TextBox_LB_Rating.BackColor = Color.Gainsboro
                TextBox_RB_Rating.BackColor = Color.Gainsboro
                TextBox_CB_Rating.BackColor = Color.Gainsboro
                TextBox_SW_Rating.BackColor = Color.Gainsboro
                TextBox_GK_Rating.BackColor = Color.Gainsboro
                TextBox_CF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                ' SS gets the bold in second place, right after CF is set Regular.
                TextBox_SS_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
                TextBox_LWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_AMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_CMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_DMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_CB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_SW_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_GK_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            ' The steps match the GK branch, with CF as the rating and TextBox_CF_Rating as the
            ' highlighted box. Its grey list therefore starts at SS.
            Case "CF"
                ' With CF at 0, the lowest value of the first band, the box turns White and the
                ' label shows 0 on Gainsboro.
                Overall = CF
                Select Case CF
                    Case 0 To 74
                        TextBox_CF_Rating.BackColor = Color.White
                    Case 75 To 79
                        ' A CF of 79 is the top of this band. The box and label are both
                        ' GreenYellow, and 80 would make both Yellow.
                        TextBox_CF_Rating.BackColor = Color.GreenYellow
                    Case 80 To 89
                        TextBox_CF_Rating.BackColor = Color.Yellow
                    Case 90 To 94
                        TextBox_CF_Rating.BackColor = Color.Orange
                    Case 95 To 110
                        TextBox_CF_Rating.BackColor = Color.Red
                End Select
                TextBox_SS_Rating.BackColor = Color.Gainsboro
                TextBox_LWF_Rating.BackColor = Color.Gainsboro
                TextBox_RWF_Rating.BackColor = Color.Gainsboro
                TextBox_AMF_Rating.BackColor = Color.Gainsboro
                TextBox_LMF_Rating.BackColor = Color.Gainsboro
                TextBox_RMF_Rating.BackColor = Color.Gainsboro
                TextBox_CMF_Rating.BackColor = Color.Gainsboro
                TextBox_DMF_Rating.BackColor = Color.Gainsboro
                TextBox_LB_Rating.BackColor = Color.Gainsboro
                TextBox_RB_Rating.BackColor = Color.Gainsboro
                TextBox_CB_Rating.BackColor = Color.Gainsboro
                TextBox_SW_Rating.BackColor = Color.Gainsboro
                ' GK ends the grey list here, as it does in every branch except the GK branch
                ' itself.
                TextBox_GK_Rating.BackColor = Color.Gainsboro
                ' CF's bold line comes first because CF heads the list order.
                TextBox_CF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
                TextBox_SS_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RWF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_AMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_CMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_DMF_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_LB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_RB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_CB_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                TextBox_SW_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                ' After this line only CF is bold, and the method moves on to the label block.
                TextBox_GK_Rating.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End Select

        ' This runs after the outer Select whichever branch was taken. The label always shows the
        ' current Overall as text, even when no position matched and Overall is left from an
        ' earlier call.
        LabelControl1.Text = Overall
        ' The bands are the same as for the boxes except under 75, where the label goes Gainsboro
        ' instead of White. For example, an overall of 92 gives an Orange label and 74 gives
        ' Gainsboro. An overall outside 0 to 110 matches no case, so the label keeps its previous
        ' colour while its text still changes.
        Select Case Overall
            ' An Overall of 74 makes the label Gainsboro, the same grey as the unregistered boxes.
            ' The registered box with that rating is White. At 75 both turn GreenYellow.
            Case 0 To 74
                LabelControl1.BackColor = Color.Gainsboro
            Case 75 To 79
                ' For an Overall of 76 the label turns GreenYellow, matching the registered box,
                ' which was coloured from the same rating.
                LabelControl1.BackColor = Color.GreenYellow
            Case 80 To 89
                ' An Overall of 88 gives a Yellow label. The registered box was coloured Yellow
                ' from the same value in its branch.
                LabelControl1.BackColor = Color.Yellow
            Case 90 To 94
                ' Overall values 90 to 94 give Orange, the same band used for the boxes.
                LabelControl1.BackColor = Color.Orange
            Case 95 To 110
                ' Overall from 95 to 110 gives a Red label, the same Red as the registered box.
                LabelControl1.BackColor = Color.Red
        End Select
    End Sub

End Class

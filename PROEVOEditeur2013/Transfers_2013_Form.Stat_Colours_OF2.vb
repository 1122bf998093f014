Imports PES2013Lib.PES2013
Imports System.runtime.InteropServices
Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets each stat label's background from the number it shows. Every label read here must hold
    ''' text that CInt can convert. An empty or non-numeric Text throws InvalidCastException and
    ''' leaves the remaining labels with their old colours, so call this only once all of them are
    ''' filled. Two scales are in use. Most labels take the rating bands. Label80, Label79 and
    ''' Label12 use the 8/7 scale, and Label69, Label68 and Label67 use the 3/2 scale.
    ''' </summary>
    Private Sub AffichageCouleurTextbox_OF2013()

        ' Rating bands are 95–99 red, 90–94 orange, 80–89 yellow, 75–79 green-yellow, and white
        ' for everything else. For example, 92 is orange, 80 is yellow and 74 is white. The top
        ' limit is exclusive, so 100 or more also ends up white, as do zero and negative values.
        ' The bands do not overlap, so reordering the ElseIf tests would not change the result.
        ' Each block below is a separate copy of these limits. Changing a band edge means changing
        ' it in every block on the same scale.
        If CInt(Label92.Text) > 94 And CInt(Label92.Text) < 100 Then
            Label92.BackColor = Color.Red
        ElseIf CInt(Label92.Text) < 95 And CInt(Label92.Text) > 89 Then
            ' A 94 fails the > 94 test above and lands here, and so does 90, because > 89 admits
            ' 90. Orange therefore covers five values, 90 to 94.
            Label92.BackColor = Color.Orange
        ElseIf CInt(Label92.Text) < 90 And CInt(Label92.Text) > 79 Then
            ' 89 is the highest value that stays yellow and 80 the lowest, since > 79 admits 80.
            ' Yellow is the widest band, with ten values.
            Label92.BackColor = Color.Yellow
        ElseIf CInt(Label92.Text) < 80 And CInt(Label92.Text) > 74 Then
            ' Green-yellow covers only 75 to 79. A 75 passes > 74, while 74 fails it and reaches
            ' the Else.
            Label92.BackColor = Color.GreenYellow
        Else
            ' White is set explicitly rather than left as it was, so a label that showed orange
            ' for 92 is reset when its value becomes 60. Without this Else the old colour would
            ' stay on the next call.
            Label92.BackColor = Color.White
        End If
        '--------------------------------------------------------
        If CInt(Label91.Text) > 94 And CInt(Label91.Text) < 100 Then
            ' CInt rounds half to even before any comparison, so "94.5" becomes 94 and is orange,
            ' while "95.5" becomes 96 and is red. Fractional text therefore lands in exactly one
            ' band.
            Label91.BackColor = Color.Red
        ElseIf CInt(Label91.Text) < 95 And CInt(Label91.Text) > 89 Then
            Label91.BackColor = Color.Orange
        ElseIf CInt(Label91.Text) < 90 And CInt(Label91.Text) > 79 Then
            Label91.BackColor = Color.Yellow
        ElseIf CInt(Label91.Text) < 80 And CInt(Label91.Text) > 74 Then
            Label91.BackColor = Color.GreenYellow
        Else
            ' Negative text such as "-5" converts without error and falls to white here, because
            ' it fails every lower bound.
            Label91.BackColor = Color.White
        End If
        '---------------------------------------------------------
        If CInt(Label90.Text) > 94 And CInt(Label90.Text) < 100 Then
            ' Text for a number beyond the Integer range, such as "3000000000", makes CInt throw
            ' OverflowException rather than InvalidCastException. That also ends the method before
            ' the later labels are recoloured.
            Label90.BackColor = Color.Red
        ElseIf CInt(Label90.Text) < 95 And CInt(Label90.Text) > 89 Then
            Label90.BackColor = Color.Orange
        ElseIf CInt(Label90.Text) < 90 And CInt(Label90.Text) > 79 Then
            Label90.BackColor = Color.Yellow
        ElseIf CInt(Label90.Text) < 80 And CInt(Label90.Text) > 74 Then
            Label90.BackColor = Color.GreenYellow
        Else
            ' Only BackColor is written, and Text and ForeColor keep whatever the caller set. If
            ' Text is changed later without calling this method again, the colour still reflects
            ' the old number.
            Label90.BackColor = Color.White
        End If
        '---------------------------------------------------------------
        If CInt(Label89.Text) > 94 And CInt(Label89.Text) < 100 Then
            Label89.BackColor = Color.Red
        ElseIf CInt(Label89.Text) < 95 And CInt(Label89.Text) > 89 Then
            Label89.BackColor = Color.Orange
        ElseIf CInt(Label89.Text) < 90 And CInt(Label89.Text) > 79 Then
            Label89.BackColor = Color.Yellow
        ElseIf CInt(Label89.Text) < 80 And CInt(Label89.Text) > 74 Then
            Label89.BackColor = Color.GreenYellow
        Else
            ' Each block reads only its own label, so no block depends on another's result. The
            ' order matters only for failure, since the first label that cannot convert stops
            ' every block after it.
            Label89.BackColor = Color.White
        End If
        '--------------------------------------------------------------
        If CInt(Label88.Text) > 94 And CInt(Label88.Text) < 100 Then
            Label88.BackColor = Color.Red
        ElseIf CInt(Label88.Text) < 95 And CInt(Label88.Text) > 89 Then
            Label88.BackColor = Color.Orange
        ElseIf CInt(Label88.Text) < 90 And CInt(Label88.Text) > 79 Then
            Label88.BackColor = Color.Yellow
        ElseIf CInt(Label88.Text) < 80 And CInt(Label88.Text) > 74 Then
            Label88.BackColor = Color.GreenYellow
        Else
            ' Tracing 88: > 94 fails, the orange test fails on > 89, then < 90 and > 79 both hold,
            ' so the third branch sets yellow.
            Label88.BackColor = Color.White
        End If
        '----------------------------------------------------------
        If CInt(Label87.Text) > 94 And CInt(Label87.Text) < 100 Then
            Label87.BackColor = Color.Red
        ElseIf CInt(Label87.Text) < 95 And CInt(Label87.Text) > 89 Then
            Label87.BackColor = Color.Orange
        ElseIf CInt(Label87.Text) < 90 And CInt(Label87.Text) > 79 Then
            Label87.BackColor = Color.Yellow
        ElseIf CInt(Label87.Text) < 80 And CInt(Label87.Text) > 74 Then
            Label87.BackColor = Color.GreenYellow
        Else
            ' Tracing 99: > 94 and < 100 both hold, so the first branch sets red. Once a branch
            ' matches, the later ElseIf tests are not evaluated.
            Label87.BackColor = Color.White
        End If
        '-------------------------------------------------------------
        If CInt(Label86.Text) > 94 And CInt(Label86.Text) < 100 Then
            Label86.BackColor = Color.Red
        ElseIf CInt(Label86.Text) < 95 And CInt(Label86.Text) > 89 Then
            Label86.BackColor = Color.Orange
        ElseIf CInt(Label86.Text) < 90 And CInt(Label86.Text) > 79 Then
            Label86.BackColor = Color.Yellow
        ElseIf CInt(Label86.Text) < 80 And CInt(Label86.Text) > 74 Then
            Label86.BackColor = Color.GreenYellow
        Else
            ' Tracing 76: the first three tests fail on their lower bounds, and < 80 and > 74 both
            ' hold, so the fourth branch sets green-yellow.
            Label86.BackColor = Color.White
        End If
        '-----------------------------------------------------------
        If CInt(Label85.Text) > 94 And CInt(Label85.Text) < 100 Then
            Label85.BackColor = Color.Red
        ElseIf CInt(Label85.Text) < 95 And CInt(Label85.Text) > 89 Then
            Label85.BackColor = Color.Orange
        ElseIf CInt(Label85.Text) < 90 And CInt(Label85.Text) > 79 Then
            Label85.BackColor = Color.Yellow
        ElseIf CInt(Label85.Text) < 80 And CInt(Label85.Text) > 74 Then
            Label85.BackColor = Color.GreenYellow
        Else
            Label85.BackColor = Color.White
        End If
        '------------------------------------------------------
        If CInt(Label84.Text) > 94 And CInt(Label84.Text) < 100 Then
            Label84.BackColor = Color.Red
        ElseIf CInt(Label84.Text) < 95 And CInt(Label84.Text) > 89 Then
            Label84.BackColor = Color.Orange
        ElseIf CInt(Label84.Text) < 90 And CInt(Label84.Text) > 79 Then
            Label84.BackColor = Color.Yellow
        ElseIf CInt(Label84.Text) < 80 And CInt(Label84.Text) > 74 Then
            Label84.BackColor = Color.GreenYellow
        Else
            Label84.BackColor = Color.White
        End If
        '--------------------------------------------------------
        If CInt(Label83.Text) > 94 And CInt(Label83.Text) < 100 Then
            Label83.BackColor = Color.Red
        ElseIf CInt(Label83.Text) < 95 And CInt(Label83.Text) > 89 Then
            Label83.BackColor = Color.Orange
        ElseIf CInt(Label83.Text) < 90 And CInt(Label83.Text) > 79 Then
            Label83.BackColor = Color.Yellow
        ElseIf CInt(Label83.Text) < 80 And CInt(Label83.Text) > 74 Then
            Label83.BackColor = Color.GreenYellow
        Else
            Label83.BackColor = Color.White
        End If
        '-------------------------------------------------------------
        If CInt(Label82.Text) > 94 And CInt(Label82.Text) < 100 Then
            Label82.BackColor = Color.Red
        ElseIf CInt(Label82.Text) < 95 And CInt(Label82.Text) > 89 Then
            Label82.BackColor = Color.Orange
        ElseIf CInt(Label82.Text) < 90 And CInt(Label82.Text) > 79 Then
            Label82.BackColor = Color.Yellow
        ElseIf CInt(Label82.Text) < 80 And CInt(Label82.Text) > 74 Then
            Label82.BackColor = Color.GreenYellow
        Else
            Label82.BackColor = Color.White
        End If
        '--------------------------------------------------------------
        If CInt(Label81.Text) > 94 And CInt(Label81.Text) < 100 Then
            Label81.BackColor = Color.Red
        ElseIf CInt(Label81.Text) < 95 And CInt(Label81.Text) > 89 Then
            Label81.BackColor = Color.Orange
        ElseIf CInt(Label81.Text) < 90 And CInt(Label81.Text) > 79 Then
            Label81.BackColor = Color.Yellow
        ElseIf CInt(Label81.Text) < 80 And CInt(Label81.Text) > 74 Then
            Label81.BackColor = Color.GreenYellow
        Else
            ' Label81 ends the unbroken run of rating-band labels that starts at Label92.
            Label81.BackColor = Color.White
        End If
        '--------------------------------------------------------
        If CInt(Label80.Text) = 8 Then
            ' Label80 uses a small scale where only exactly 8 is red and exactly 7 is orange. Any
            ' other value, including 9 or more, stays white. CInt rounds before the comparison, so
            ' text such as "7.6" counts as 8.
            Label80.BackColor = Color.Red
        ElseIf CInt(Label80.Text) = 7 Then
            ' On the 8/7 scale, 7 reaches this branch, while 6, 0 and negatives go to white. No
            ' value equals both 8 and 7, so swapping the two tests would not change any colour.
            Label80.BackColor = Color.Orange
        Else
            ' A rating-sized number such as 85 is white on this scale, because neither equality
            ' holds.
            Label80.BackColor = Color.White
        End If
        '-------------------------------------------------

        If CInt(Label79.Text) = 8 Then
            ' Label79 follows the same 8/7 scale as Label80, where only exact matches are
            ' coloured.
            Label79.BackColor = Color.Red
        ElseIf CInt(Label79.Text) = 7 Then
            ' On this scale "7.4" rounds to 7 and is orange. Both "7.5" and "8.5" round to 8 under
            ' half-to-even and are red, and "6.5" rounds to 6 and is white.
            Label79.BackColor = Color.Orange
        Else
            Label79.BackColor = Color.White
        End If
        '------------------------------------------------
        If CInt(Label78.Text) > 94 And CInt(Label78.Text) < 100 Then
            ' Label78 returns to the rating bands after the two 8/7 labels. A value of 8 here
            ' would be white, not red.
            Label78.BackColor = Color.Red
        ElseIf CInt(Label78.Text) < 95 And CInt(Label78.Text) > 89 Then
            ' If Label79's text cannot be converted, Label80 has already been recoloured, but
            ' Label78 and every later label keep their previous colours.
            Label78.BackColor = Color.Orange
        ElseIf CInt(Label78.Text) < 90 And CInt(Label78.Text) > 79 Then
            Label78.BackColor = Color.Yellow
        ElseIf CInt(Label78.Text) < 80 And CInt(Label78.Text) > 74 Then
            Label78.BackColor = Color.GreenYellow
        Else
            Label78.BackColor = Color.White
        End If
        '--------------------------------------------------------
        If CInt(Label77.Text) > 94 And CInt(Label77.Text) < 100 Then
            Label77.BackColor = Color.Red
        ElseIf CInt(Label77.Text) < 95 And CInt(Label77.Text) > 89 Then
            Label77.BackColor = Color.Orange
        ElseIf CInt(Label77.Text) < 90 And CInt(Label77.Text) > 79 Then
            Label77.BackColor = Color.Yellow
        ElseIf CInt(Label77.Text) < 80 And CInt(Label77.Text) > 74 Then
            Label77.BackColor = Color.GreenYellow
        Else
            Label77.BackColor = Color.White
        End If
        '-------------------------------------------------------
        If CInt(Label76.Text) > 94 And CInt(Label76.Text) < 100 Then
            Label76.BackColor = Color.Red
        ElseIf CInt(Label76.Text) < 95 And CInt(Label76.Text) > 89 Then
            Label76.BackColor = Color.Orange
        ElseIf CInt(Label76.Text) < 90 And CInt(Label76.Text) > 79 Then
            Label76.BackColor = Color.Yellow
        ElseIf CInt(Label76.Text) < 80 And CInt(Label76.Text) > 74 Then
            Label76.BackColor = Color.GreenYellow
        Else
            ' Tracing 90: > 94 fails, then < 95 and > 89 both hold, so the label is orange. 90 is
            ' the lowest orange value.
            Label76.BackColor = Color.White
        End If
        '---------------------------------------------------------
        If CInt(Label75.Text) > 94 And CInt(Label75.Text) < 100 Then
            Label75.BackColor = Color.Red
        ElseIf CInt(Label75.Text) < 95 And CInt(Label75.Text) > 89 Then
            Label75.BackColor = Color.Orange
        ElseIf CInt(Label75.Text) < 90 And CInt(Label75.Text) > 79 Then
            Label75.BackColor = Color.Yellow
        ElseIf CInt(Label75.Text) < 80 And CInt(Label75.Text) > 74 Then
            Label75.BackColor = Color.GreenYellow
        Else
            Label75.BackColor = Color.White
        End If
        '----------------------------------------------------------
        If CInt(Label74.Text) > 94 And CInt(Label74.Text) < 100 Then
            Label74.BackColor = Color.Red
        ElseIf CInt(Label74.Text) < 95 And CInt(Label74.Text) > 89 Then
            Label74.BackColor = Color.Orange
        ElseIf CInt(Label74.Text) < 90 And CInt(Label74.Text) > 79 Then
            Label74.BackColor = Color.Yellow
        ElseIf CInt(Label74.Text) < 80 And CInt(Label74.Text) > 74 Then
            Label74.BackColor = Color.GreenYellow
        Else
            ' A Text of "0" converts and fails every lower bound, so the label is white. Only text
            ' that cannot be converted throws.
            Label74.BackColor = Color.White
        End If
        '------------------------------------------------------------

        If CInt(Label73.Text) > 94 And CInt(Label73.Text) < 100 Then
            Label73.BackColor = Color.Red
        ElseIf CInt(Label73.Text) < 95 And CInt(Label73.Text) > 89 Then
            Label73.BackColor = Color.Orange
        ElseIf CInt(Label73.Text) < 90 And CInt(Label73.Text) > 79 Then
            Label73.BackColor = Color.Yellow
        ElseIf CInt(Label73.Text) < 80 And CInt(Label73.Text) > 74 Then
            Label73.BackColor = Color.GreenYellow
        Else
            Label73.BackColor = Color.White
        End If
        '-------------------------------------------------------------

        If CInt(Label72.Text) > 94 And CInt(Label72.Text) < 100 Then
            Label72.BackColor = Color.Red
        ElseIf CInt(Label72.Text) < 95 And CInt(Label72.Text) > 89 Then
            Label72.BackColor = Color.Orange
        ElseIf CInt(Label72.Text) < 90 And CInt(Label72.Text) > 79 Then
            Label72.BackColor = Color.Yellow
        ElseIf CInt(Label72.Text) < 80 And CInt(Label72.Text) > 74 Then
            Label72.BackColor = Color.GreenYellow
        Else
            Label72.BackColor = Color.White
        End If
        '-------------------------------------------------------------

        If CInt(Label71.Text) > 94 And CInt(Label71.Text) < 100 Then
            Label71.BackColor = Color.Red
        ElseIf CInt(Label71.Text) < 95 And CInt(Label71.Text) > 89 Then
            Label71.BackColor = Color.Orange
        ElseIf CInt(Label71.Text) < 90 And CInt(Label71.Text) > 79 Then
            Label71.BackColor = Color.Yellow
        ElseIf CInt(Label71.Text) < 80 And CInt(Label71.Text) > 74 Then
            Label71.BackColor = Color.GreenYellow
        Else
            Label71.BackColor = Color.White
        End If
        '-------------------------------------------------------------

        If CInt(Label70.Text) > 94 And CInt(Label70.Text) < 100 Then
            Label70.BackColor = Color.Red
        ElseIf CInt(Label70.Text) < 95 And CInt(Label70.Text) > 89 Then
            Label70.BackColor = Color.Orange
        ElseIf CInt(Label70.Text) < 90 And CInt(Label70.Text) > 79 Then
            Label70.BackColor = Color.Yellow
        ElseIf CInt(Label70.Text) < 80 And CInt(Label70.Text) > 74 Then
            Label70.BackColor = Color.GreenYellow
        Else
            ' Label70 is the last rating-band label before the 3/2 scale, so a 3 placed here would
            ' be white, not red.
            Label70.BackColor = Color.White
        End If
        '---------------------------------------
        If CInt(Label69.Text) = 3 Then
            ' Label69 uses a 3/2 scale, with 3 red, 2 orange and any other value white. Labels on
            ' this scale never reach yellow or green-yellow.
            Label69.BackColor = Color.Red
        ElseIf CInt(Label69.Text) = 2 Then
            ' On this scale "2.5" rounds to 2 and is orange, while "3.5" rounds to 4 and is white.
            Label69.BackColor = Color.Orange
        Else
            ' Any value other than 3 or 2 leaves the label white, including 1, 0 and a rating such
            ' as 95.
            Label69.BackColor = Color.White
        End If
        '----------------------------------------
        If CInt(Label68.Text) = 3 Then
            ' Label68 follows the same 3/2 scale as Label69.
            Label68.BackColor = Color.Red
        ElseIf CInt(Label68.Text) = 2 Then
            ' The two equality tests match different values, so swapping their order would not
            ' change the colour.
            Label68.BackColor = Color.Orange
        Else
            Label68.BackColor = Color.White
        End If
        '------------------------------
        If CInt(Label67.Text) = 3 Then
            ' Label67 follows the same 3/2 scale as Label69.
            Label67.BackColor = Color.Red
        ElseIf CInt(Label67.Text) = 2 Then
            ' Label67 ends the 3/2 group. If its text fails to convert, Label12, Label11 and
            ' Label10 keep their previous colours.
            Label67.BackColor = Color.Orange
        Else
            Label67.BackColor = Color.White
        End If
        '----------------------------
        If CInt(Label12.Text) = 8 Then
            ' Label12 is on the 8/7 scale like Label80 and Label79, even though it sits next to
            ' the rating labels Label11 and Label10.
            Label12.BackColor = Color.Red
        ElseIf CInt(Label12.Text) = 7 Then
            ' A 7 in Label12 is orange, while a rating-sized value such as 95 is white here, since
            ' only the two exact values are coloured.
            Label12.BackColor = Color.Orange
        Else
            Label12.BackColor = Color.White
        End If
        '---------------------------------------
        If CInt(Label11.Text) > 94 And CInt(Label11.Text) < 100 Then
            ' Label11 and Label10 use the same rating bands as Label92 to Label81.
            Label11.BackColor = Color.Red
        ElseIf CInt(Label11.Text) < 95 And CInt(Label11.Text) > 89 Then
            ' Tracing 93 for Label11: > 94 fails, then < 95 and > 89 both hold, so the label is
            ' orange.
            Label11.BackColor = Color.Orange
        ElseIf CInt(Label11.Text) < 90 And CInt(Label11.Text) > 79 Then
            Label11.BackColor = Color.Yellow
        ElseIf CInt(Label11.Text) < 80 And CInt(Label11.Text) > 74 Then
            Label11.BackColor = Color.GreenYellow
        Else
            ' Tracing 60: every lower bound fails, so the Else sets white.
            Label11.BackColor = Color.White
        End If
        '-------------------------------------------------
        If CInt(Label10.Text) > 94 And CInt(Label10.Text) < 100 Then
            Label10.BackColor = Color.Red
        ElseIf CInt(Label10.Text) < 95 And CInt(Label10.Text) > 89 Then
            Label10.BackColor = Color.Orange
        ElseIf CInt(Label10.Text) < 90 And CInt(Label10.Text) > 79 Then
            Label10.BackColor = Color.Yellow
        ElseIf CInt(Label10.Text) < 80 And CInt(Label10.Text) > 74 Then
            Label10.BackColor = Color.GreenYellow
        Else
            ' Label10 is recoloured last, so it is updated only when every earlier label's text
            ' converted without throwing.
            Label10.BackColor = Color.White
        End If
        '-------------------------------------------------
    End Sub

End Class

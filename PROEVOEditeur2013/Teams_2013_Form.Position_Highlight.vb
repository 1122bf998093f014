Partial Public Class Teams_2013_Form
    Inherits Form

    ''' <summary>
    ''' Marks one squad position. Index 0 is the goalkeeper label, and Index n from 1 to 10 is label
    ''' P(n+1), so 3 selects LabelControl_P4. Every branch writes all eleven labels, so whatever an
    ''' earlier call highlighted is reset without being tracked, and repeating a call with the same
    ''' index leaves the same result.
    ''' </summary>
    Private Sub AfficherPanelPositionJoueur(ByVal Index As Integer)
        ' Index is tested against the constants 0 through 10 and only the first matching branch
        ' runs. Visual Basic does not carry on into the next Case, so no exit statement is needed
        ' between branches. A value passed ByVal cannot be changed here, and even extreme values
        ' such as Integer.MinValue reach Case Else.
        Select Case Index
            ' Index 0 highlights LabelControl_GK. There is no P1 label, so the numbered labels
            ' begin at P2 with Index 1.
            Case 0
                ' Each branch gives Form_icon0_sel to exactly one label and writes every label
                ' once. The order of the eleven assignments within a branch therefore does not
                ' matter. If a label is added to the layout, it must be set in every branch, Case
                ' Else included, or it keeps whatever icon it last had.
                Me.LabelControl_GK.Appearance.Image = My.Resources.Form_icon0_sel
                ' P2 is reset even though this branch highlights the goalkeeper. A previous call
                ' with Index 1 may have left the selected icon on it, and nothing else clears it.
                Me.LabelControl_P2.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P3.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P4.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P5.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P6.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P7.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P8.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P9.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P10.Appearance.Image = My.Resources.Form_icon0
                ' P11 is the last of the eleven writes. Once it runs, the goalkeeper is the only
                ' label carrying Form_icon0_sel, whatever state the labels were in before the
                ' call.
                Me.LabelControl_P11.Appearance.Image = My.Resources.Form_icon0
            ' From here on the label number is one above the index. The offset holds through Case
            ' 10, which selects P11.
            Case 1
                ' The goalkeeper label is cleared first in this branch. This undoes a highlight
                ' left by an earlier call with Index 0, so moving from the goalkeeper to P2 leaves
                ' a single marked position.
                Me.LabelControl_GK.Appearance.Image = My.Resources.Form_icon0
                ' Worked case: Index 1 plus one gives label number 2, so P2 receives the selected
                ' icon while the ten other labels get Form_icon0.
                Me.LabelControl_P2.Appearance.Image = My.Resources.Form_icon0_sel
                Me.LabelControl_P3.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P4.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P5.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P6.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P7.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P8.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P9.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P10.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P11.Appearance.Image = My.Resources.Form_icon0
            ' Index 2 selects P3. Counting GK as the first write, the selected icon sits on the
            ' third of the eleven assignments. In every branch it is write number Index plus one.
            Case 2
                Me.LabelControl_GK.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P2.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P3.Appearance.Image = My.Resources.Form_icon0_sel
                Me.LabelControl_P4.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P5.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P6.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P7.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P8.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P9.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P10.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P11.Appearance.Image = My.Resources.Form_icon0
            ' Like every numbered branch, this one differs from Case Else in exactly one
            ' assignment. It holds ten normal icons and one selected icon, which for Index 3 falls
            ' on P4.
            Case 3
                Me.LabelControl_GK.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P2.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P3.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P4.Appearance.Image = My.Resources.Form_icon0_sel
                Me.LabelControl_P5.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P6.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P7.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P8.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P9.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P10.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P11.Appearance.Image = My.Resources.Form_icon0
            ' Index 4 puts the selected icon on P5, the fifth write of the branch. Editing a
            ' single assignment in the wrong branch would mark two labels or none for that index.
            Case 4
                Me.LabelControl_GK.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P2.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P3.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P4.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P5.Appearance.Image = My.Resources.Form_icon0_sel
                Me.LabelControl_P6.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P7.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P8.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P9.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P10.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P11.Appearance.Image = My.Resources.Form_icon0
            ' Index 5 gives 5 + 1 = 6, so P6 is highlighted. GK through P5 before it and P7
            ' through P11 after it are all set back to Form_icon0.
            Case 5
                Me.LabelControl_GK.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P2.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P3.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P4.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P5.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P6.Appearance.Image = My.Resources.Form_icon0_sel
                Me.LabelControl_P7.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P8.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P9.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P10.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P11.Appearance.Image = My.Resources.Form_icon0
            ' Index 6 selects P7, the seventh of the eleven writes. A caller counting labels from
            ' P1 would land one label too far, because the numbered labels start at P2.
            Case 6
                Me.LabelControl_GK.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P2.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P3.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P4.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P5.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P6.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P7.Appearance.Image = My.Resources.Form_icon0_sel
                Me.LabelControl_P8.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P9.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P10.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P11.Appearance.Image = My.Resources.Form_icon0
            ' Index 7 maps to P8. The branch still resets P7, which a preceding call with Index 6
            ' would have left highlighted, so stepping through indexes in order moves a single
            ' marker.
            Case 7
                Me.LabelControl_GK.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P2.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P3.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P4.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P5.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P6.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P7.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P8.Appearance.Image = My.Resources.Form_icon0_sel
                Me.LabelControl_P9.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P10.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P11.Appearance.Image = My.Resources.Form_icon0
            ' Index 8 selects P9. Every label in this branch is written in the same GK, P2 to P11
            ' sequence as the other branches, which keeps the branches easy to compare line by
            ' line.
            Case 8
                Me.LabelControl_GK.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P2.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P3.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P4.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P5.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P6.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P7.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P8.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P9.Appearance.Image = My.Resources.Form_icon0_sel
                Me.LabelControl_P10.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P11.Appearance.Image = My.Resources.Form_icon0
            ' Index 9 selects P10, not P11. Both names share the prefix P1, so a slip between them
            ' in this branch would swap the positions shown for Index 9 and Index 10.
            Case 9
                Me.LabelControl_GK.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P2.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P3.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P4.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P5.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P6.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P7.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P8.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P9.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P10.Appearance.Image = My.Resources.Form_icon0_sel
                Me.LabelControl_P11.Appearance.Image = My.Resources.Form_icon0
            ' This is the highest index that has a label. An index of 11 falls through to Case
            ' Else and clears the highlight rather than selecting anything.
            Case 10
                ' The last valid index still begins by resetting the goalkeeper. A jump from Index
                ' 0 straight to Index 10 therefore clears GK before P11 is marked.
                Me.LabelControl_GK.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P2.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P3.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P4.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P5.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P6.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P7.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P8.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P9.Appearance.Image = My.Resources.Form_icon0
                ' P10 is cleared here because the neighbouring Index 9 call leaves it selected.
                ' Without this write, moving from Index 9 to Index 10 would show two highlighted
                ' labels.
                Me.LabelControl_P10.Appearance.Image = My.Resources.Form_icon0
                ' Worked case: Index 10 plus one gives label number 11, the highest label there
                ' is. This is the only write in the method that marks P11.
                Me.LabelControl_P11.Appearance.Image = My.Resources.Form_icon0_sel
            ' Any index outside 0 to 10 lands here, including negative values such as -1 and
            ' values of 11 or more. All eleven labels get the normal icon, so no position stays
            ' highlighted and no error is raised.
            Case Else
                ' Passing any out-of-range value, for example -1, is the way to remove the
                ' highlight from every position. The goalkeeper is cleared first, as in the
                ' numbered branches.
                Me.LabelControl_GK.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P2.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P3.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P4.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P5.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P6.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P7.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P8.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P9.Appearance.Image = My.Resources.Form_icon0
                Me.LabelControl_P10.Appearance.Image = My.Resources.Form_icon0
                ' After this final write no label shows Form_icon0_sel. The method raises no error
                ' for such input, so callers get no signal that their index was outside 0 to 10.
                Me.LabelControl_P11.Appearance.Image = My.Resources.Form_icon0
        End Select

    End Sub


End Class

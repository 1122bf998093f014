' Responds to a change of the general formation choice by rebuilding the detailed formation list
' to match it. The selected index of ComboBox_GeneForm picks one of ten cases: index 0 disables
' the detail list and redraws player positions for the current team through
' AfficherPositionJoueur_PT1. Indexes 1 to 8 enable the list, refill it with lettered codes and
' select the first code. Index 9 only disables the list.
Option Explicit On
Imports PES2013Lib
Imports FreeImageAPI
Imports DevExpress.XtraEditors
Partial Public Class Teams_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Indexes outside 0 to 9, including -1 when nothing is selected, match no case, so the detail
    ''' list and its enabled state stay as they were.
    ''' </summary>
    Private Sub CBoxGeneForm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_GeneForm.SelectedIndexChanged
        Dim index_rec_formation As Integer
        Dim saveindex As Integer
        saveindex = Me.ComboBox_Change_Preset_Tactics.SelectedIndex
        index_rec_formation = Me.ComboBox_GeneForm.SelectedIndex
        ' The current team index is read once here, but only the index 0 branch passes it on.
        Dim Index_equipe As Integer = Current_Team_Index
        Select Case index_rec_formation
            Case 0
                ' The list is disabled but not cleared, so the codes from the previous choice stay
                ' visible and greyed out.
                Me.CBoxDetailForm.Enabled = False
                ' Index 0 is the only branch that redraws positions; the other branches change
                ' only the detail list's contents and enabled state.
                AfficherPositionJoueur_PT1(Index_equipe)
            Case 1
                Me.CBoxDetailForm.Enabled = True
                ' Clearing before adding keeps the list from growing on each change, and it also
                ' resets SelectedIndex to -1 because no items remain.
                Me.CBoxDetailForm.Items.Clear()
                Me.CBoxDetailForm.Items.Add("A-1")
                Me.CBoxDetailForm.Items.Add("A-2")
                Me.CBoxDetailForm.Items.Add("A-3")
                Me.CBoxDetailForm.Items.Add("A-4")
                Me.CBoxDetailForm.Items.Add("A-5")
                Me.CBoxDetailForm.Items.Add("A-6")
                Me.CBoxDetailForm.Items.Add("B-1")
                Me.CBoxDetailForm.Items.Add("B-2")
                Me.CBoxDetailForm.Items.Add("B-3")
                Me.CBoxDetailForm.Items.Add("B-4")
                Me.CBoxDetailForm.Items.Add("B-5")
                Me.CBoxDetailForm.Items.Add("C-1")
                Me.CBoxDetailForm.Items.Add("C-2")
                Me.CBoxDetailForm.Items.Add("C-3")
                Me.CBoxDetailForm.Items.Add("C-4")
                ' After the clear the index is -1, so setting it to 0 counts as a change and
                ' raises CBoxDetailForm's SelectedIndexChanged event. Any handler on that event
                ' therefore runs once with "A-1" for every pick from 1 to 8.
                Me.CBoxDetailForm.SelectedIndex = 0
            ' This list has 15 codes: 5 in group A, 4 in B and 6 in C. Cases 6 and 7 fill exactly
            ' the same list.
            Case 2
                Me.CBoxDetailForm.Enabled = True
                Me.CBoxDetailForm.Items.Clear()
                Me.CBoxDetailForm.Items.Add("A-1")
                Me.CBoxDetailForm.Items.Add("A-2")
                Me.CBoxDetailForm.Items.Add("A-3")
                Me.CBoxDetailForm.Items.Add("A-4")
                Me.CBoxDetailForm.Items.Add("A-5")
                Me.CBoxDetailForm.Items.Add("B-1")
                Me.CBoxDetailForm.Items.Add("B-2")
                Me.CBoxDetailForm.Items.Add("B-3")
                Me.CBoxDetailForm.Items.Add("B-4")
                Me.CBoxDetailForm.Items.Add("C-1")
                Me.CBoxDetailForm.Items.Add("C-2")
                Me.CBoxDetailForm.Items.Add("C-3")
                Me.CBoxDetailForm.Items.Add("C-4")
                Me.CBoxDetailForm.Items.Add("C-5")
                Me.CBoxDetailForm.Items.Add("C-6")
                Me.CBoxDetailForm.SelectedIndex = 0
            ' This list has 11 codes: 4 in A, 2 in B and 5 in C. Case 8 repeats it exactly.
            Case 3
                Me.CBoxDetailForm.Enabled = True
                Me.CBoxDetailForm.Items.Clear()
                Me.CBoxDetailForm.Items.Add("A-1")
                Me.CBoxDetailForm.Items.Add("A-2")
                Me.CBoxDetailForm.Items.Add("A-3")
                Me.CBoxDetailForm.Items.Add("A-4")
                Me.CBoxDetailForm.Items.Add("B-1")
                Me.CBoxDetailForm.Items.Add("B-2")
                Me.CBoxDetailForm.Items.Add("C-1")
                Me.CBoxDetailForm.Items.Add("C-2")
                Me.CBoxDetailForm.Items.Add("C-3")
                Me.CBoxDetailForm.Items.Add("C-4")
                Me.CBoxDetailForm.Items.Add("C-5")
                Me.CBoxDetailForm.SelectedIndex = 0
            ' This list has only groups A and B, 5 and 6 codes, 11 in all. A code's position here
            ' is therefore not the same code as in lists that include a C group.
            Case 4
                Me.CBoxDetailForm.Enabled = True
                Me.CBoxDetailForm.Items.Clear()
                Me.CBoxDetailForm.Items.Add("A-1")
                Me.CBoxDetailForm.Items.Add("A-2")
                Me.CBoxDetailForm.Items.Add("A-3")
                Me.CBoxDetailForm.Items.Add("A-4")
                Me.CBoxDetailForm.Items.Add("A-5")
                Me.CBoxDetailForm.Items.Add("B-1")
                Me.CBoxDetailForm.Items.Add("B-2")
                Me.CBoxDetailForm.Items.Add("B-3")
                Me.CBoxDetailForm.Items.Add("B-4")
                Me.CBoxDetailForm.Items.Add("B-5")
                Me.CBoxDetailForm.Items.Add("B-6")
                Me.CBoxDetailForm.SelectedIndex = 0
            ' This list has 6 A codes and 5 B codes with no C group, 11 in all. It is the same as
            ' case 1 with the C group removed.
            Case 5
                Me.CBoxDetailForm.Enabled = True
                Me.CBoxDetailForm.Items.Clear()
                Me.CBoxDetailForm.Items.Add("A-1")
                Me.CBoxDetailForm.Items.Add("A-2")
                Me.CBoxDetailForm.Items.Add("A-3")
                Me.CBoxDetailForm.Items.Add("A-4")
                Me.CBoxDetailForm.Items.Add("A-5")
                Me.CBoxDetailForm.Items.Add("A-6")
                Me.CBoxDetailForm.Items.Add("B-1")
                Me.CBoxDetailForm.Items.Add("B-2")
                Me.CBoxDetailForm.Items.Add("B-3")
                Me.CBoxDetailForm.Items.Add("B-4")
                Me.CBoxDetailForm.Items.Add("B-5")
                Me.CBoxDetailForm.SelectedIndex = 0
            ' This list is identical to cases 2 and 7: 5 A, 4 B and 6 C codes.
            Case 6
                Me.CBoxDetailForm.Enabled = True
                Me.CBoxDetailForm.Items.Clear()
                Me.CBoxDetailForm.Items.Add("A-1")
                Me.CBoxDetailForm.Items.Add("A-2")
                Me.CBoxDetailForm.Items.Add("A-3")
                Me.CBoxDetailForm.Items.Add("A-4")
                Me.CBoxDetailForm.Items.Add("A-5")
                Me.CBoxDetailForm.Items.Add("B-1")
                Me.CBoxDetailForm.Items.Add("B-2")
                Me.CBoxDetailForm.Items.Add("B-3")
                Me.CBoxDetailForm.Items.Add("B-4")
                Me.CBoxDetailForm.Items.Add("C-1")
                Me.CBoxDetailForm.Items.Add("C-2")
                Me.CBoxDetailForm.Items.Add("C-3")
                Me.CBoxDetailForm.Items.Add("C-4")
                Me.CBoxDetailForm.Items.Add("C-5")
                Me.CBoxDetailForm.Items.Add("C-6")
                Me.CBoxDetailForm.SelectedIndex = 0
            ' This is the third branch with the same 15 codes as cases 2 and 6.
            Case 7
                Me.CBoxDetailForm.Enabled = True
                Me.CBoxDetailForm.Items.Clear()
                Me.CBoxDetailForm.Items.Add("A-1")
                Me.CBoxDetailForm.Items.Add("A-2")
                Me.CBoxDetailForm.Items.Add("A-3")
                Me.CBoxDetailForm.Items.Add("A-4")
                Me.CBoxDetailForm.Items.Add("A-5")
                Me.CBoxDetailForm.Items.Add("B-1")
                Me.CBoxDetailForm.Items.Add("B-2")
                Me.CBoxDetailForm.Items.Add("B-3")
                Me.CBoxDetailForm.Items.Add("B-4")
                Me.CBoxDetailForm.Items.Add("C-1")
                Me.CBoxDetailForm.Items.Add("C-2")
                Me.CBoxDetailForm.Items.Add("C-3")
                Me.CBoxDetailForm.Items.Add("C-4")
                Me.CBoxDetailForm.Items.Add("C-5")
                Me.CBoxDetailForm.Items.Add("C-6")
                Me.CBoxDetailForm.SelectedIndex = 0
            ' This list matches case 3: 4 A, 2 B and 5 C codes.
            Case 8
                Me.CBoxDetailForm.Enabled = True
                Me.CBoxDetailForm.Items.Clear()
                Me.CBoxDetailForm.Items.Add("A-1")
                Me.CBoxDetailForm.Items.Add("A-2")
                Me.CBoxDetailForm.Items.Add("A-3")
                Me.CBoxDetailForm.Items.Add("A-4")
                Me.CBoxDetailForm.Items.Add("B-1")
                Me.CBoxDetailForm.Items.Add("B-2")
                Me.CBoxDetailForm.Items.Add("C-1")
                Me.CBoxDetailForm.Items.Add("C-2")
                Me.CBoxDetailForm.Items.Add("C-3")
                Me.CBoxDetailForm.Items.Add("C-4")
                Me.CBoxDetailForm.Items.Add("C-5")
                Me.CBoxDetailForm.SelectedIndex = 0
            Case 9
                ' Like index 0 this disables the list without clearing it, but unlike index 0 it
                ' does not redraw player positions.
                Me.CBoxDetailForm.Enabled = False
        End Select
    End Sub

End Class

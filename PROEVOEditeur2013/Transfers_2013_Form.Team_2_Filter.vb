' Rebuilds the second team list when its filter combo changes, by mapping the chosen filter entry
' to a fixed start/end pair of team indexes and passing that pair to one of three routines:
' Tri_Teams_2, Tri_Teams_2_OF2_2013 or Tri_Teams_2_OF2_2011. Which routine runs, and which table
' of index pairs applies, depends on the text selected in ComboBox_Show_OF2_ListTeam2. After every
' rebuild, ComboLST2 is put back on its first entry. The three tables share the same filter
' positions but cut the index space at different points, and the 2011 table uses its own team
' counts.
Imports vbocg.ListViewEx
Imports System.Math
Imports ComponentFactory.Krypton.Toolkit
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports FreeImageAPI
Imports System.Data.OleDb
Imports System.Security.AccessControl
Imports System.Security.Principal
Imports CrossX

Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every selection change of ComboBox_Filter_2, including changes made from code. A
    ''' SelectedIndex of -1 or beyond the listed cases matches nothing, so the list and ComboLST2
    ''' are left as they were.
    ''' </summary>
    Private Sub ComboBox_Filter_2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Filter_2.SelectedIndexChanged

        ' SelectedItem is compared with the three literal strings. An item whose text matches none
        ' of them skips the whole handler, so a new source entry in that combo needs its own Case
        ' block here.
        Select Case ComboBox_Show_OF2_ListTeam2.SelectedItem

            Case "[PES 2013] OF"

                ' In each table the filter positions tile the index space in order: each start is
                ' one past the previous end, for example 33 then 34, and 47 then 48. Changing one
                ' boundary means shifting its neighbour too, or indexes are skipped or shown
                ' twice.
                Select Case ComboBox_Filter_2.SelectedIndex

                    ' Position 0 here stops at NB_Teams_DB_2013 - 1, unlike the OF2 tables, whose
                    ' position 0 reaches NB_Max_Teams_OF_2013 - 1. Indexes from NB_Teams_DB_2013
                    ' upward appear in this table only through positions 22 and 23.
                    Case 0
                        Tri_Teams_2(0, NB_Teams_DB_2013 - 1)
                        ' The reset comes after the sort call, so the first entry is selected in
                        ' the rebuilt list. If ComboLST2 is empty at this point, setting index 0
                        ' throws ArgumentOutOfRangeException.
                        ComboLST2.SelectedIndex = 0

                    Case 1
                        Tri_Teams_2(0, 33)
                        ComboLST2.SelectedIndex = 0

                    Case 2
                        Tri_Teams_2(34, 47)
                        ComboLST2.SelectedIndex = 0

                    Case 3
                        Tri_Teams_2(48, 53)
                        ComboLST2.SelectedIndex = 0

                    Case 4
                        Tri_Teams_2(54, 63)
                        ComboLST2.SelectedIndex = 0

                    Case 5
                        Tri_Teams_2(64, 80)
                        ComboLST2.SelectedIndex = 0

                    Case 6
                        Tri_Teams_2(81, 87)
                        ComboLST2.SelectedIndex = 0

                    Case 7
                        Tri_Teams_2(88, 107)
                        ComboLST2.SelectedIndex = 0

                    Case 8
                        Tri_Teams_2(108, 127)
                        ComboLST2.SelectedIndex = 0

                    Case 9
                        Tri_Teams_2(128, 147)
                        ComboLST2.SelectedIndex = 0

                    Case 10
                        Tri_Teams_2(148, 165)
                        ComboLST2.SelectedIndex = 0

                    Case 11
                        Tri_Teams_2(166, 181)
                        ComboLST2.SelectedIndex = 0

                    Case 12
                        Tri_Teams_2(182, 201)
                        ComboLST2.SelectedIndex = 0

                    Case 13
                        Tri_Teams_2(202, 225)
                        ComboLST2.SelectedIndex = 0

                    Case 14
                        Tri_Teams_2(226, 229)
                        ComboLST2.SelectedIndex = 0

                    Case 15
                        Tri_Teams_2(230, 249)
                        ComboLST2.SelectedIndex = 0

                    Case 16
                        Tri_Teams_2(250, 267)
                        ComboLST2.SelectedIndex = 0

                    Case 17
                        Tri_Teams_2(268, 285)
                        ComboLST2.SelectedIndex = 0

                    Case 18
                        Tri_Teams_2(286, 294)
                        ComboLST2.SelectedIndex = 0

                    Case 19
                        ' Start and end are equal, so this position asks for exactly one index,
                        ' 295.
                        Tri_Teams_2(295, 295)
                        ComboLST2.SelectedIndex = 0

                    Case 20
                        Tri_Teams_2(296, 329)
                        ComboLST2.SelectedIndex = 0

                    Case 21
                        ' The last fixed start is 330. This bound gives an end at or above the
                        ' start only when NB_Teams_DB_2013 is at least 331.
                        Tri_Teams_2(330, NB_Teams_DB_2013 - 1)
                        ComboLST2.SelectedIndex = 0

                    ' Positions 22 and 23 are handled alike. Both cover the indexes from
                    ' NB_Teams_DB_2013 up to NB_Max_Teams_OF_2013 - 1.
                    Case 22, 23
                        Tri_Teams_2(NB_Teams_DB_2013, NB_Max_Teams_OF_2013 - 1)
                        ComboLST2.SelectedIndex = 0

                End Select
            ' The same filter positions as the block above, but sent to Tri_Teams_2_OF2_2013. From
            ' position 13 onward the boundaries differ from the first table.
            Case "[PES 2013] OF2"

                Select Case ComboBox_Filter_2.SelectedIndex

                    Case 0
                        ' Unlike the first table, position 0 here runs to NB_Max_Teams_OF_2013 -
                        ' 1, so it already includes the range that positions 22 and 23 select.
                        Tri_Teams_2_OF2_2013(0, NB_Max_Teams_OF_2013 - 1)
                        ComboLST2.SelectedIndex = 0

                    Case 1
                        Tri_Teams_2_OF2_2013(0, 33)
                        ComboLST2.SelectedIndex = 0

                    Case 2
                        Tri_Teams_2_OF2_2013(34, 47)
                        ComboLST2.SelectedIndex = 0

                    Case 3
                        Tri_Teams_2_OF2_2013(48, 53)
                        ComboLST2.SelectedIndex = 0

                    Case 4
                        Tri_Teams_2_OF2_2013(54, 63)
                        ComboLST2.SelectedIndex = 0

                    Case 5
                        Tri_Teams_2_OF2_2013(64, 80)
                        ComboLST2.SelectedIndex = 0

                    Case 6
                        Tri_Teams_2_OF2_2013(81, 87)
                        ComboLST2.SelectedIndex = 0

                    Case 7
                        Tri_Teams_2_OF2_2013(88, 107)
                        ComboLST2.SelectedIndex = 0

                    Case 8
                        Tri_Teams_2_OF2_2013(108, 127)
                        ComboLST2.SelectedIndex = 0

                    Case 9
                        Tri_Teams_2_OF2_2013(128, 147)
                        ComboLST2.SelectedIndex = 0

                    Case 10
                        Tri_Teams_2_OF2_2013(148, 165)
                        ComboLST2.SelectedIndex = 0

                    Case 11
                        Tri_Teams_2_OF2_2013(166, 181)
                        ComboLST2.SelectedIndex = 0

                    Case 12
                        Tri_Teams_2_OF2_2013(182, 201)
                        ComboLST2.SelectedIndex = 0

                    Case 13
                        ' This pair, 202 to 229, is four indexes wider at the top than the first
                        ' table's 202 to 225. Every later boundary in this table moves to match.
                        Tri_Teams_2_OF2_2013(202, 229)
                        ComboLST2.SelectedIndex = 0

                    Case 14
                        ' Covers two indexes, 230 and 231, where the first table's position 14
                        ' covers 226 to 229.
                        Tri_Teams_2_OF2_2013(230, 231)
                        ComboLST2.SelectedIndex = 0

                    Case 15
                        Tri_Teams_2_OF2_2013(232, 249)
                        ComboLST2.SelectedIndex = 0

                    Case 16
                        Tri_Teams_2_OF2_2013(250, 267)
                        ComboLST2.SelectedIndex = 0

                    Case 17
                        Tri_Teams_2_OF2_2013(268, 274)
                        ComboLST2.SelectedIndex = 0

                    Case 18
                        Tri_Teams_2_OF2_2013(275, 276)
                        ComboLST2.SelectedIndex = 0

                    Case 19
                        Tri_Teams_2_OF2_2013(277, 288)
                        ComboLST2.SelectedIndex = 0

                    Case 20
                        Tri_Teams_2_OF2_2013(289, 326)
                        ComboLST2.SelectedIndex = 0

                    Case 21
                        ' This start of 327 replaces the first table's 330, following the shifted
                        ' boundaries of positions 17 to 20. The bound needs NB_Teams_DB_2013 of at
                        ' least 328.
                        Tri_Teams_2_OF2_2013(327, NB_Teams_DB_2013 - 1)
                        ComboLST2.SelectedIndex = 0

                    ' As in the first table, positions 22 and 23 share the range above the
                    ' database count, here passed to the OF2 routine.
                    Case 22, 23
                        Tri_Teams_2_OF2_2013(NB_Teams_DB_2013, NB_Max_Teams_OF_2013 - 1)
                        ComboLST2.SelectedIndex = 0

                End Select

            ' The 2011 table uses NB_Teams_DB_2011 and NB_Max_Teams_OF_2011 in place of the 2013
            ' counts. It has no case for position 23, so choosing that position while this source
            ' is active does nothing.
            Case "[PES 2011] OF2"

                Select Case ComboBox_Filter_2.SelectedIndex

                    Case 0
                        ' Position 0 spans the full 2011 maximum, from 0 to NB_Max_Teams_OF_2011 -
                        ' 1.
                        Tri_Teams_2_OF2_2011(0, NB_Max_Teams_OF_2011 - 1)
                        ComboLST2.SelectedIndex = 0

                    Case 1
                        Tri_Teams_2_OF2_2011(0, 33)
                        ComboLST2.SelectedIndex = 0

                    Case 2
                        Tri_Teams_2_OF2_2011(34, 47)
                        ComboLST2.SelectedIndex = 0

                    Case 3
                        Tri_Teams_2_OF2_2011(48, 53)
                        ComboLST2.SelectedIndex = 0

                    Case 4
                        Tri_Teams_2_OF2_2011(54, 63)
                        ComboLST2.SelectedIndex = 0

                    Case 5
                        Tri_Teams_2_OF2_2011(64, 80)
                        ComboLST2.SelectedIndex = 0

                    Case 6
                        Tri_Teams_2_OF2_2011(81, 87)
                        ComboLST2.SelectedIndex = 0

                    Case 7
                        Tri_Teams_2_OF2_2011(88, 107)
                        ComboLST2.SelectedIndex = 0

                    Case 8
                        Tri_Teams_2_OF2_2011(108, 127)
                        ComboLST2.SelectedIndex = 0

                    Case 9
                        Tri_Teams_2_OF2_2011(128, 147)
                        ComboLST2.SelectedIndex = 0

                    Case 10
                        Tri_Teams_2_OF2_2011(148, 165)
                        ComboLST2.SelectedIndex = 0

                    Case 11
                        ' From this position on, the 2011 boundaries diverge from both 2013
                        ' tables. For example, 166 to 185 here compares with 166 to 181 in each
                        ' 2013 table.
                        Tri_Teams_2_OF2_2011(166, 185)
                        ComboLST2.SelectedIndex = 0

                    Case 12
                        Tri_Teams_2_OF2_2011(186, 219)
                        ComboLST2.SelectedIndex = 0

                    Case 13
                        Tri_Teams_2_OF2_2011(220, 222)
                        ComboLST2.SelectedIndex = 0

                    Case 14
                        Tri_Teams_2_OF2_2011(223, 240)
                        ComboLST2.SelectedIndex = 0

                    Case 15
                        Tri_Teams_2_OF2_2011(241, 258)
                        ComboLST2.SelectedIndex = 0

                    Case 16
                        Tri_Teams_2_OF2_2011(259, 265)
                        ComboLST2.SelectedIndex = 0

                    Case 17
                        Tri_Teams_2_OF2_2011(266, 295)
                        ComboLST2.SelectedIndex = 0

                    Case 18
                        Tri_Teams_2_OF2_2011(296, 297)
                        ComboLST2.SelectedIndex = 0

                    Case 19
                        Tri_Teams_2_OF2_2011(298, 309)
                        ComboLST2.SelectedIndex = 0

                    Case 20
                        ' This is the widest fixed pair in any table, 310 to 349.
                        Tri_Teams_2_OF2_2011(310, 349)
                        ComboLST2.SelectedIndex = 0

                    Case 21
                        ' The start of 350 needs NB_Teams_DB_2011 to be at least 351 for the end
                        ' to reach it.
                        Tri_Teams_2_OF2_2011(350, NB_Teams_DB_2011 - 1)
                        ComboLST2.SelectedIndex = 0

                    Case 22
                        ' Position 22 alone covers the 2011 indexes from NB_Teams_DB_2011 up to
                        ' NB_Max_Teams_OF_2011 - 1.
                        Tri_Teams_2_OF2_2011(NB_Teams_DB_2011, NB_Max_Teams_OF_2011 - 1)
                        ComboLST2.SelectedIndex = 0

                End Select

        End Select

    End Sub

End Class

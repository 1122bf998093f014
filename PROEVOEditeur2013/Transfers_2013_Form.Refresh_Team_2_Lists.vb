' Rebuilds the second team list from the entry chosen in ComboBox_Show_OF2_ListTeam2 and the
' position chosen in ComboBox_Filter_2. Refresh_ListTeam_2 reloads the shared filter combo box
' with the entries for that choice while keeping the user's filter position. It then maps that
' position to a first and last team id and passes them to the matching Tri_Teams_2 routine.
' Charger_ComboBox_Filter_2_OF_2013 supplies the 2013 entries, and their order is the index both
' 2013 Select Case blocks rely on. After each listing, the first entry in ComboLST2 is selected.
Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

#Region "Refresh ComboBox_Filter_2 & ComboLST2"
    ''' <summary>
    ''' Does nothing when the chosen entry matches none of the three strings, or when no filter is
    ''' selected (index -1), because no Case then applies and ComboLST2 keeps its current contents.
    ''' </summary>
    Private Sub Refresh_ListTeam_2()
        Select Case ComboBox_Show_OF2_ListTeam2.SelectedItem
            Case "[PES 2013] OF"
                ' Saved before reloading because clearing a ComboBox's Items resets its
                ' SelectedIndex to -1. Without this copy the user's filter choice would be lost on
                ' every refresh.
                Dim index As Integer = ComboBox_Filter_2.SelectedIndex
                Charger_ComboBox_Filter_2_OF_2013()
                ' Restoring keeps its meaning only because the reloaded list has the same order.
                ' The saved index must also be below the new item count, since setting a WinForms
                ' ComboBox index past the end throws.
                ComboBox_Filter_2.SelectedIndex = index
                ' Cases 1 to 21 tile 0 to NB_Teams_DB_2013 - 1 without gaps or overlaps, each
                ' range starting one past the previous end: Europe 0..33, Africa 34..47, and so
                ' on. Moving one boundary means moving the neighbouring range's start too.
                Select Case index
                    Case 0
                        ' In the OF format, the first filter stops at NB_Teams_DB_2013 - 1. Teams
                        ' from NB_Teams_DB_2013 up to NB_Max_Teams_OF_2013 - 1 only appear under
                        ' cases 22 and 23.
                        Tri_Teams_2(0, NB_Teams_DB_2013 - 1)
                        ' Setting index 0 needs Tri_Teams_2 to have left at least one entry in
                        ' ComboLST2. On an empty list WinForms throws ArgumentOutOfRangeException.
                        ComboLST2.SelectedIndex = 0

                    Case 1
                        ' Europe covers 34 ids, 0 through 33, reading both bounds as inclusive, as
                        ' the single-id pair in case 19 requires for a non-empty list.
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
                        ' Others German Clubs is the smallest multi-team range in this block: four
                        ' ids, 226 through 229.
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
                        ' BAL Teams maps to the single id 295, so first and last are equal.
                        Tri_Teams_2(295, 295)
                        ComboLST2.SelectedIndex = 0

                    Case 20
                        Tri_Teams_2(296, 329)
                        ComboLST2.SelectedIndex = 0

                    Case 21
                        ' Copa Libertadores (Fake) takes every id from 330 up to the end of the
                        ' regular range, so its size follows NB_Teams_DB_2013 rather than a fixed
                        ' number.
                        Tri_Teams_2(330, NB_Teams_DB_2013 - 1)
                        ComboLST2.SelectedIndex = 0

                    Case 22, 23
                        ' System Teams (22) and Extra Teams (23) share one range: the ids past the
                        ' regular database, from NB_Teams_DB_2013 up to NB_Max_Teams_OF_2013 - 1.
                        Tri_Teams_2(NB_Teams_DB_2013, NB_Max_Teams_OF_2013 - 1)
                        ComboLST2.SelectedIndex = 0

                End Select

            ' Uses the same 2013 filter entries and the same id boundaries as the OF branch, but
            ' lists through Tri_Teams_2_OF2_2013 instead.
            Case "[PES 2013] OF2"
                Dim index As Integer = ComboBox_Filter_2.SelectedIndex
                Charger_ComboBox_Filter_2_OF_2013()
                ComboBox_Filter_2.SelectedIndex = index
                Select Case index
                    Case 0
                        ' Unlike the OF branch, All Teams here runs to NB_Max_Teams_OF_2013 - 1.
                        ' It therefore also includes the ids that cases 22 and 23 list on their
                        ' own.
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
                        Tri_Teams_2_OF2_2013(202, 225)
                        ComboLST2.SelectedIndex = 0

                    Case 14
                        Tri_Teams_2_OF2_2013(226, 229)
                        ComboLST2.SelectedIndex = 0

                    Case 15
                        Tri_Teams_2_OF2_2013(230, 249)
                        ComboLST2.SelectedIndex = 0

                    Case 16
                        Tri_Teams_2_OF2_2013(250, 267)
                        ComboLST2.SelectedIndex = 0

                    Case 17
                        Tri_Teams_2_OF2_2013(268, 285)
                        ComboLST2.SelectedIndex = 0

                    Case 18
                        Tri_Teams_2_OF2_2013(286, 294)
                        ComboLST2.SelectedIndex = 0

                    Case 19
                        Tri_Teams_2_OF2_2013(295, 295)
                        ComboLST2.SelectedIndex = 0

                    Case 20
                        Tri_Teams_2_OF2_2013(296, 329)
                        ComboLST2.SelectedIndex = 0

                    Case 21
                        Tri_Teams_2_OF2_2013(330, NB_Teams_DB_2013 - 1)
                        ComboLST2.SelectedIndex = 0

                    Case 22, 23
                        Tri_Teams_2_OF2_2013(NB_Teams_DB_2013, NB_Max_Teams_OF_2013 - 1)
                        ComboLST2.SelectedIndex = 0

                End Select

            ' Loads its own filter entries through Charger_ComboBox_Filter_2_OF2_2011. The
            ' restored index is therefore read against that list, not the 2013 one.
            Case "[PES 2011] OF2"
                Dim index As Integer = ComboBox_Filter_2.SelectedIndex
                Charger_ComboBox_Filter_2_OF2_2011()
                ComboBox_Filter_2.SelectedIndex = index
                ' Boundaries match the 2013 ones up to case 10 (148..165) and then diverge: case
                ' 11 here is 166..185, against 166..181 for 2013. Cases 1 to 21 again tile 0 to
                ' NB_Teams_DB_2011 - 1 contiguously, ending with 310..349 and 350 onward.
                Select Case index
                    Case 0
                        ' All Teams spans the whole 2011 range up to NB_Max_Teams_OF_2011 - 1,
                        ' including the ids past NB_Teams_DB_2011 that case 22 lists alone.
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
                        Tri_Teams_2_OF2_2011(310, 349)
                        ComboLST2.SelectedIndex = 0

                    Case 21
                        Tri_Teams_2_OF2_2011(350, NB_Teams_DB_2011 - 1)
                        ComboLST2.SelectedIndex = 0

                    Case 22
                        ' This branch has a single case for the ids past the regular 2011
                        ' database, where the 2013 branches use the pair 22, 23.
                        Tri_Teams_2_OF2_2011(NB_Teams_DB_2011, NB_Max_Teams_OF_2011 - 1)
                        ComboLST2.SelectedIndex = 0

                End Select

        End Select
    End Sub

#End Region

#Region "Charger ComboBox_Filter_2"
    ''' <summary>
    ''' Fills ComboBox_Filter_2 with the 24 filter names of the 2013 lists, indices 0 to 23. Both
    ''' 2013 branches of Refresh_ListTeam_2 pick team ranges by these indices. Inserting, removing
    ''' or reordering an entry shifts every range after it unless the Case numbers are changed to
    ''' match.
    ''' </summary>
    Private Sub Charger_ComboBox_Filter_2_OF_2013()
        ' Clearing first stops repeated calls from appending a second copy of the names. It also
        ' drops the current selection, which the caller saves and restores.
        ComboBox_Filter_2.Items.Clear()
        ' Index 0, which each branch pairs with its widest range.
        ComboBox_Filter_2.Items.Add("All Teams")
        ComboBox_Filter_2.Items.Add("Europe")
        ComboBox_Filter_2.Items.Add("Africa")
        ComboBox_Filter_2.Items.Add("North America")
        ComboBox_Filter_2.Items.Add("South America")
        ComboBox_Filter_2.Items.Add("Asia / Oceania")
        ComboBox_Filter_2.Items.Add("Classic Teams")
        ComboBox_Filter_2.Items.Add("English Premier League")
        ComboBox_Filter_2.Items.Add("French Ligue 1")
        ComboBox_Filter_2.Items.Add("Italian Serie A")
        ComboBox_Filter_2.Items.Add("Dutch Eredivisie")
        ComboBox_Filter_2.Items.Add("Portugues Liga Zon Sagres")
        ComboBox_Filter_2.Items.Add("Spanish Liga BBVA")
        ComboBox_Filter_2.Items.Add("Others Europe Clubs")
        ComboBox_Filter_2.Items.Add("Others German Clubs")
        ComboBox_Filter_2.Items.Add("Brasilian League")
        ComboBox_Filter_2.Items.Add("PES League")
        ComboBox_Filter_2.Items.Add("WE League")
        ComboBox_Filter_2.Items.Add("Master League")
        ComboBox_Filter_2.Items.Add("BAL Teams")
        ComboBox_Filter_2.Items.Add("Training Teams")
        ' Index 21, the last entry before the two (22 and 23) that both list the ids beyond the
        ' regular database.
        ComboBox_Filter_2.Items.Add("Copa Libertadores (Fake)")
        ComboBox_Filter_2.Items.Add("System Teams")
        ComboBox_Filter_2.Items.Add("Extra Teams")
    End Sub

#End Region

End Class

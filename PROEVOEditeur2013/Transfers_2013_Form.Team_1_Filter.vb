' Responds to the first team filter. Each choice in ComboBox_Filter_1 maps to a fixed start and
' end team index that is passed to Tri_Teams_1, and ComboLST1 then goes back to its first entry.
' The ranges mix literal numbers with the team counts in Parametres_2013, so they must stay in
' step with the order of the filter box items.
Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

    Private Sub ComboBox_Filter_1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Filter_1.SelectedIndexChanged
        ' An index outside 0 to 22, including -1 when nothing is selected, matches no case and
        ' leaves both lists unchanged.
        Select Case ComboBox_Filter_1.SelectedIndex
            Case 0
                ' Whole database range: if NB_Teams_DB_2013 were 400, this call would be
                ' Tri_Teams_1(0, 399).
                Tri_Teams_1(0, Parametres_2013.NB_Teams_DB_2013 - 1)
                ComboLST1.SelectedIndex = 0
            Case 1
                ' Cases 1 to 21 form adjacent ranges, each starting one past the previous end,
                ' e.g. 0 to 33 followed by 34 to 47.
                Tri_Teams_1(0, 33)
                ComboLST1.SelectedIndex = 0
            Case 2
                Tri_Teams_1(34, 47)
                ComboLST1.SelectedIndex = 0
            Case 3
                Tri_Teams_1(48, 53)
                ComboLST1.SelectedIndex = 0
            Case 4
                Tri_Teams_1(54, 63)
                ComboLST1.SelectedIndex = 0
            Case 5
                Tri_Teams_1(64, 80)
                ComboLST1.SelectedIndex = 0
            Case 6
                Tri_Teams_1(81, 87)
                ComboLST1.SelectedIndex = 0
            Case 7
                Tri_Teams_1(88, 107)
                ComboLST1.SelectedIndex = 0
            Case 8
                Tri_Teams_1(108, 127)
                ComboLST1.SelectedIndex = 0
            Case 9
                Tri_Teams_1(128, 147)
                ComboLST1.SelectedIndex = 0
            Case 10
                Tri_Teams_1(148, 165)
                ComboLST1.SelectedIndex = 0
            Case 11
                Tri_Teams_1(166, 181)
                ComboLST1.SelectedIndex = 0
            Case 12
                Tri_Teams_1(182, 201)
                ComboLST1.SelectedIndex = 0
            Case 13
                Tri_Teams_1(202, 225)
                ComboLST1.SelectedIndex = 0
            Case 14
                Tri_Teams_1(226, 229)
                ComboLST1.SelectedIndex = 0
            Case 15
                Tri_Teams_1(230, 249)
                ComboLST1.SelectedIndex = 0
            Case 16
                Tri_Teams_1(250, 267)
                ComboLST1.SelectedIndex = 0
            Case 17
                Tri_Teams_1(268, 285)
                ComboLST1.SelectedIndex = 0
            Case 18
                Tri_Teams_1(286, 294)
                ComboLST1.SelectedIndex = 0
            Case 19
                ' Start and end are equal, so this filter covers one team index.
                Tri_Teams_1(295, 295)
                ComboLST1.SelectedIndex = 0
            Case 20
                Tri_Teams_1(296, 329)
                ComboLST1.SelectedIndex = 0
            Case 21
                ' Runs from 330 to the last database team, so its size depends on
                ' NB_Teams_DB_2013.
                Tri_Teams_1(330, Parametres_2013.NB_Teams_DB_2013 - 1)
                ComboLST1.SelectedIndex = 0
            Case 22
                ' Begins just after the database range that cases 0 and 21 end on, and stops one
                ' below NB_Max_Teams_OF_2013.
                Tri_Teams_1(Parametres_2013.NB_Teams_DB_2013, Parametres_2013.NB_Max_Teams_OF_2013 - 1)
                ComboLST1.SelectedIndex = 0
        End Select
    End Sub


End Class

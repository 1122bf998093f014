' Keeps a minimum/maximum age pair consistent and bulk-rewrites the capitalization of player and
' team names in DataTables. Each rename button reads a target choice, then walks the rows by index
' and passes every chosen string through Capitalize with the style index from a combo box, writing
' the result back into the same cell. Player renames use either tableStats or
' Main_Form.Table_Players_2013, and team renames use Main_Form.Table_Teams_2013, so those edits
' land in tables reached through the main form. The radio-button handlers only swap fonts, marking
' the checked option in bold.
Imports System.Data
Imports PES2013Lib.Pes2013
Imports PES2013Lib
Imports PESLib
Imports PESLib.Player
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Math
Imports PES2013Lib.DataContracts
Imports System.Data.SqlClient

Partial Public Class Global_Editing_2013_Form
    Inherits PESLib.Player.FormExtended

    ''' <summary>
    ''' When the minimum is raised past the maximum, the maximum is pushed up to match, e.g. max 25
    ''' and min set to 26 gives max 26. That assignment raises the maximum's ValueChanged handler,
    ''' which then sees min equal to max and changes nothing, so the two handlers never bounce back
    ''' and forth.
    ''' </summary>
    Private Sub NumericUpDown_Min_Age_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown_Min_Age.ValueChanged

        If NumericUpDown_Min_Age.Value > NumericUpDown_Max_Age.Value Then

            NumericUpDown_Max_Age.Value = NumericUpDown_Min_Age.Value

        End If

    End Sub

    ''' <summary>
    ''' Mirror of the minimum handler: lowering the maximum below the minimum drags the minimum
    ''' down, e.g. min 30 and max set to 28 gives min 28. The resulting minimum event finds the two
    ''' values equal and stops there.
    ''' </summary>
    Private Sub NumericUpDown_Max_Age_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown_Max_Age.ValueChanged

        If NumericUpDown_Min_Age.Value > NumericUpDown_Max_Age.Value Then

            NumericUpDown_Min_Age.Value = NumericUpDown_Max_Age.Value

        End If

    End Sub



    ''' <summary>
    ''' Renames players in one of two scopes, chosen by RBtnCapAllplayer, using the capitalization
    ''' style picked in ComboBox_Capitalize_Players.
    ''' </summary>
    Private Sub Button_Rename_Players_Click(sender As System.Object, e As System.EventArgs) Handles Button_Rename_Players.Click

        Dim tmp As String
        Dim str As String
        Dim i As Integer

        ' Select Case True runs the first branch whose expression is True, and Checked can only be
        ' True or False, so exactly one of the two branches runs on each click.
        Select Case True

            ' Unchecked means only rows reachable through tableStats are renamed, addressed by
            ' position from 0 to Count - 1; with no rows the loop body never runs.
            Case RBtnCapAllplayer.Checked = False

                For i = 0 To tableStats.Count - 1
                    ' Each Nom value must convert to a string: CStr of a DBNull raises an
                    ' exception part way through, and rows already rewritten stay changed.
                    str = CStr(tableStats.Item(i)("Nom"))
                    ' SelectedIndex is passed straight through as the style, so it is -1 when
                    ' nothing is selected in the combo box; how that value is treated is left to
                    ' Capitalize.
                    tableStats.Item(i)("Nom") = Capitalize(str, ComboBox_Capitalize_Players.SelectedIndex)
                Next

            ' Checked means every row of the player table held by Main_Form is rewritten, not only
            ' the subset that tableStats exposes.
            Case RBtnCapAllplayer.Checked = True

                Dim Nbr_Row As Integer

                ' The row count is read once before the loop; this holds because the loop only
                ' edits cells and never adds or removes rows.
                Nbr_Row = Main_Form.Table_Players_2013.Rows.Count


                For i = 0 To Nbr_Row - 1
                    'clean column Nom
                    tmp = CStr(Main_Form.Table_Players_2013.Rows(i).Item("Nom"))
                    ' The value is read into tmp and written back to the same Nom cell, so running
                    ' the button twice with the same style applies Capitalize to its own output.
                    Main_Form.Table_Players_2013.Rows(i).Item("Nom") = Capitalize(tmp, ComboBox_Capitalize_Players.SelectedIndex)
                Next

        End Select

        ' Shown after either branch, including when no rows were processed.
        MessageBox.Show("Done !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)


    End Sub

    ''' <summary>
    ''' Bold marks the option that is in force; each change builds a new 8-point Font rather than
    ''' altering the existing one, because Font objects cannot be modified in place.
    ''' </summary>
    Private Sub RBtnCapAllplayer_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBtnCapAllplayer.CheckedChanged

        If RBtnCapAllplayer.Checked = True Then
            RBtnCapAllplayer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Bold)
        Else
            RBtnCapAllplayer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

    End Sub
    ''' <summary>
    ''' Same bold/regular toggle for the other player scope option. When the selection moves between
    ''' radio buttons in one group, each raises CheckedChanged, so the newly checked one turns bold
    ''' and the other returns to regular.
    ''' </summary>
    Private Sub RadioButton_Curent_Filter_Players_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_Curent_Filter_Players.CheckedChanged

        If RadioButton_Curent_Filter_Players.Checked = True Then
            RadioButton_Curent_Filter_Players.Font = New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Bold)
        Else
            RadioButton_Curent_Filter_Players.Font = New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

    End Sub

    ''' <summary>
    ''' Renames teams in Main_Form.Table_Teams_2013 with the style from ComboBox_Capitalize_Teams;
    ''' ComboBox30 picks which name column or columns to touch.
    ''' </summary>
    Private Sub BtnCapGoTeam_Click(sender As System.Object, e As System.EventArgs) Handles BtnCapGoTeam.Click

        Dim tmp As String


        ' Index 0 rewrites all name columns; indexes 1 to 20 each rewrite a single column in the
        ' same order as case 0 lists them. Any other index, such as -1 when nothing is selected,
        ' matches no case, so no row changes but the "Done !" message still appears.
        Select Case ComboBox30.SelectedIndex

            ' Adding a language column means updating three places together: the items of
            ' ComboBox30, this all-columns loop and a new numbered case, or the index-to-column
            ' mapping shifts.
            Case 0 'All language

                Dim Nbr_Row As Integer

                Nbr_Row = Main_Form.Table_Teams_2013.Rows.Count


                ' Every row gets twenty cells rewritten: TeamName1 plus nineteen Teamname_
                ' columns. Each cell is read and written in one statement, so each column's value
                ' comes from its own cell only.
                For i = 0 To Nbr_Row - 1
                    'clean column en 1
                    Main_Form.Table_Teams_2013.Rows(i).Item("TeamName1") = Capitalize(CStr(Main_Form.Table_Teams_2013.Rows(i).Item("TeamName1")), ComboBox_Capitalize_Teams.SelectedIndex)
                    'french
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_French") = Capitalize(CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_French")), ComboBox_Capitalize_Teams.SelectedIndex)
                    'german
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_German") = Capitalize(CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_German")), ComboBox_Capitalize_Teams.SelectedIndex)
                    'italian
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Italian") = Capitalize(CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Italian")), ComboBox_Capitalize_Teams.SelectedIndex)
                    'spanish
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Spanish") = Capitalize(CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Spanish")), ComboBox_Capitalize_Teams.SelectedIndex)

                    'japan
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Japanese") = Capitalize(CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Japanese")), ComboBox_Capitalize_Teams.SelectedIndex)
                    'korean
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Korean") = Capitalize(CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Korean")), ComboBox_Capitalize_Teams.SelectedIndex)
                    'chinese
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Chinese") = Capitalize(CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Chinese")), ComboBox_Capitalize_Teams.SelectedIndex)
                    'usa
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_USA") = Capitalize(CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_USA")), ComboBox_Capitalize_Teams.SelectedIndex)

                    'pol
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Polish") = Capitalize(CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Polish")), ComboBox_Capitalize_Teams.SelectedIndex)
                    'por
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Portugues") = Capitalize(CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Portugues")), ComboBox_Capitalize_Teams.SelectedIndex)
                    'mx
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Mexican") = Capitalize(CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Mexican")), ComboBox_Capitalize_Teams.SelectedIndex)
                    'rus
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Russian") = Capitalize(CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Russian")), ComboBox_Capitalize_Teams.SelectedIndex)
                    'grk
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Greek") = Capitalize(CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Greek")), ComboBox_Capitalize_Teams.SelectedIndex)
                    'swe
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Swedish") = Capitalize(CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Swedish")), ComboBox_Capitalize_Teams.SelectedIndex)
                    'dut
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Dutch") = Capitalize(CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Dutch")), ComboBox_Capitalize_Teams.SelectedIndex)
                    'bra
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Brasilian") = Capitalize(CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Brasilian")), ComboBox_Capitalize_Teams.SelectedIndex)
                    'tur
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Turkish") = Capitalize(CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Turkish")), ComboBox_Capitalize_Teams.SelectedIndex)
                    'unk
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Unk") = Capitalize(CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Unk")), ComboBox_Capitalize_Teams.SelectedIndex)
                    'arab
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Arabic") = Capitalize(CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Arabic")), ComboBox_Capitalize_Teams.SelectedIndex)

                Next

            ' Index 1 rewrites only TeamName1; the other language columns keep their current text.
            Case 1 ' english
                Dim Nbr_Row As Integer

                Nbr_Row = Main_Form.Table_Teams_2013.Rows.Count


                ' Like every single-column case, this loop visits every row of the team table, not
                ' a filtered subset.
                For i = 0 To Nbr_Row - 1
                    'clean column teamname1
                    tmp = CStr(Main_Form.Table_Teams_2013.Rows(i).Item("TeamName1"))
                    Main_Form.Table_Teams_2013.Rows(i).Item("TeamName1") = Capitalize(tmp, ComboBox_Capitalize_Teams.SelectedIndex)
                Next

            ' Index 2 maps to Teamname_French, the second column handled in the all-columns loop.
            Case 2 'french

                Dim Nbr_Row As Integer

                Nbr_Row = Main_Form.Table_Teams_2013.Rows.Count


                For i = 0 To Nbr_Row - 1
                    'clean Teamname_French column
                    tmp = CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_French"))
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_French") = Capitalize(tmp, ComboBox_Capitalize_Teams.SelectedIndex)
                Next
            ' Index 3 maps to Teamname_German.
            Case 3 ' german

                Dim Nbr_Row As Integer

                Nbr_Row = Main_Form.Table_Teams_2013.Rows.Count


                For i = 0 To Nbr_Row - 1
                    'clean Teamname_German column
                    tmp = CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_German"))
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_German") = Capitalize(tmp, ComboBox_Capitalize_Teams.SelectedIndex)
                Next
            ' Index 4 maps to Teamname_Italian.
            Case 4 ' italian

                Dim Nbr_Row As Integer

                Nbr_Row = Main_Form.Table_Teams_2013.Rows.Count


                For i = 0 To Nbr_Row - 1
                    'clean Teamname_Italian column
                    tmp = CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Italian"))
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Italian") = Capitalize(tmp, ComboBox_Capitalize_Teams.SelectedIndex)
                Next
            ' Index 5 maps to Teamname_Spanish.
            Case 5 ' spanish

                Dim Nbr_Row As Integer

                Nbr_Row = Main_Form.Table_Teams_2013.Rows.Count


                For i = 0 To Nbr_Row - 1
                    'clean Teamname_Spanish column
                    tmp = CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Spanish"))
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Spanish") = Capitalize(tmp, ComboBox_Capitalize_Teams.SelectedIndex)
                Next
            ' Index 6 maps to Teamname_Japanese; the same Capitalize style is applied here as for
            ' the other columns.
            Case 6 ' japanese

                Dim Nbr_Row As Integer

                Nbr_Row = Main_Form.Table_Teams_2013.Rows.Count


                For i = 0 To Nbr_Row - 1
                    'clean Teamname_Japanese column
                    tmp = CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Japanese"))
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Japanese") = Capitalize(tmp, ComboBox_Capitalize_Teams.SelectedIndex)
                Next
            ' Index 7 maps to Teamname_Korean.
            Case 7 ' korean

                Dim Nbr_Row As Integer

                Nbr_Row = Main_Form.Table_Teams_2013.Rows.Count


                For i = 0 To Nbr_Row - 1
                    'clean Teamname_Korean column
                    tmp = CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Korean"))
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Korean") = Capitalize(tmp, ComboBox_Capitalize_Teams.SelectedIndex)
                Next
            ' Index 8 maps to Teamname_Chinese.
            Case 8 ' Chine

                Dim Nbr_Row As Integer

                Nbr_Row = Main_Form.Table_Teams_2013.Rows.Count


                For i = 0 To Nbr_Row - 1
                    'clean Teamname_Chinese column
                    tmp = CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Chinese"))
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Chinese") = Capitalize(tmp, ComboBox_Capitalize_Teams.SelectedIndex)
                Next
            ' Index 9 maps to Teamname_USA.
            Case 9 ' USA

                Dim Nbr_Row As Integer

                Nbr_Row = Main_Form.Table_Teams_2013.Rows.Count


                For i = 0 To Nbr_Row - 1
                    'clean Teamname_USA column
                    tmp = CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_USA"))
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_USA") = Capitalize(tmp, ComboBox_Capitalize_Teams.SelectedIndex)
                Next
            ' Index 10 maps to Teamname_Polish.
            Case 10 ' POL

                Dim Nbr_Row As Integer

                Nbr_Row = Main_Form.Table_Teams_2013.Rows.Count


                For i = 0 To Nbr_Row - 1
                    'clean column Teamname_Polish
                    tmp = CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Polish"))
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Polish") = Capitalize(tmp, ComboBox_Capitalize_Teams.SelectedIndex)
                Next

            ' Index 11 maps to Teamname_Portugues; the column name string in the code is what the
            ' table lookup uses, not the shorter label in the loop comment.
            Case 11 ' POR

                Dim Nbr_Row As Integer

                Nbr_Row = Main_Form.Table_Teams_2013.Rows.Count


                For i = 0 To Nbr_Row - 1
                    'clean column Teamname_POR
                    tmp = CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Portugues"))
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Portugues") = Capitalize(tmp, ComboBox_Capitalize_Teams.SelectedIndex)
                Next
            ' Index 12 maps to Teamname_Mexican.
            Case 12 ' MX

                Dim Nbr_Row As Integer

                Nbr_Row = Main_Form.Table_Teams_2013.Rows.Count


                For i = 0 To Nbr_Row - 1
                    'clean column Teamname_MEx
                    tmp = CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Mexican"))
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Mexican") = Capitalize(tmp, ComboBox_Capitalize_Teams.SelectedIndex)
                Next

            ' Index 13 maps to Teamname_Russian.
            Case 13 ' RUS

                Dim Nbr_Row As Integer

                Nbr_Row = Main_Form.Table_Teams_2013.Rows.Count


                For i = 0 To Nbr_Row - 1
                    'clean column Teamname_RUS
                    tmp = CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Russian"))
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Russian") = Capitalize(tmp, ComboBox_Capitalize_Teams.SelectedIndex)
                Next
            ' Index 14 maps to Teamname_Greek.
            Case 14 ' GRK

                Dim Nbr_Row As Integer

                Nbr_Row = Main_Form.Table_Teams_2013.Rows.Count


                For i = 0 To Nbr_Row - 1
                    'clean column Teamname_GREK
                    tmp = CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Greek"))
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Greek") = Capitalize(tmp, ComboBox_Capitalize_Teams.SelectedIndex)
                Next
            ' Index 15 maps to Teamname_Swedish.
            Case 15 'SWE

                Dim Nbr_Row As Integer

                Nbr_Row = Main_Form.Table_Teams_2013.Rows.Count


                For i = 0 To Nbr_Row - 1
                    'clean column Teamname_SWE
                    tmp = CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Swedish"))
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Swedish") = Capitalize(tmp, ComboBox_Capitalize_Teams.SelectedIndex)
                Next

            ' Index 16 maps to Teamname_Dutch.
            Case 16 'Dutch

                Dim Nbr_Row As Integer

                Nbr_Row = Main_Form.Table_Teams_2013.Rows.Count


                For i = 0 To Nbr_Row - 1
                    'clean column Teamname_DUT
                    tmp = CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Dutch"))
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Dutch") = Capitalize(tmp, ComboBox_Capitalize_Teams.SelectedIndex)
                Next

            ' Index 17 maps to Teamname_Brasilian, spelled that way in the column name.
            Case 17 'BRA

                Dim Nbr_Row As Integer

                Nbr_Row = Main_Form.Table_Teams_2013.Rows.Count


                For i = 0 To Nbr_Row - 1
                    'clean column Teamname_BRA
                    tmp = CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Brasilian"))
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Brasilian") = Capitalize(tmp, ComboBox_Capitalize_Teams.SelectedIndex)
                Next
            ' Index 18 maps to Teamname_Turkish.
            Case 18 'turk

                Dim Nbr_Row As Integer

                Nbr_Row = Main_Form.Table_Teams_2013.Rows.Count


                For i = 0 To Nbr_Row - 1
                    'clean column Teamname_TUR
                    tmp = CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Turkish"))
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Turkish") = Capitalize(tmp, ComboBox_Capitalize_Teams.SelectedIndex)
                Next

            ' Index 19 maps to Teamname_Unk, which is also processed by the all-columns case.
            Case 19 'Unk

                Dim Nbr_Row As Integer

                Nbr_Row = Main_Form.Table_Teams_2013.Rows.Count


                For i = 0 To Nbr_Row - 1
                    'clean column Teamname_UNK
                    tmp = CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Unk"))
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Unk") = Capitalize(tmp, ComboBox_Capitalize_Teams.SelectedIndex)
                Next
            ' Index 20 is the last mapped value; it rewrites Teamname_Arabic and is the final
            ' column in the all-columns loop.
            Case 20 'arabic

                Dim Nbr_Row As Integer

                Nbr_Row = Main_Form.Table_Teams_2013.Rows.Count


                For i = 0 To Nbr_Row - 1
                    'clean column Teamname_ARAB
                    tmp = CStr(Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Arabic"))
                    ' As in the other cases, a cell whose value cannot be converted by CStr raises
                    ' an exception here and leaves earlier rows already rewritten.
                    Main_Form.Table_Teams_2013.Rows(i).Item("Teamname_Arabic") = Capitalize(tmp, ComboBox_Capitalize_Teams.SelectedIndex)
                Next

        End Select
        ' Displayed after the Select finishes whichever case ran, including when no case matched.
        MessageBox.Show("Done !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Bold marks the team rename option that is in force, with a fresh 8-point Font on each
    ''' change.
    ''' </summary>
    Private Sub RBtnCApAllTeam_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBtnCApAllTeam.CheckedChanged
        If RBtnCApAllTeam.Checked = True Then
            RBtnCApAllTeam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Bold)
        Else
            RBtnCApAllTeam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
    End Sub
    ''' <summary>
    ''' Same font toggle for RadioButton1, so whichever of the team-related options is checked
    ''' stands out in bold while the others return to regular.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Bold)
        Else
            RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
    End Sub


End Class

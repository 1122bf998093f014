' Applies one checkbox state, on or off, to special-ability columns of the player statistics
' table, either to every such column at once or to one column picked in a combo box, then reports
' completion and refreshes the grid. The click handler switches on the combo index: index 0 walks
' every row itself, writing 44 columns directly and advancing the status-bar progress bar, while
' indices 1 to 44 each pass a single column name to Methode_One_Card. The shared tableStats is
' edited in place and then reassigned as the DataSource of DataGridView10 so the grid shows the
' new values.
Partial Public Class Global_Editing_2013_Form
    Inherits PESLib.Player.FormExtended

    ''' <summary>
    ''' Runs on a click of BtnStats2 and holds no state of its own; the value written always comes
    ''' from CheckBoxSpecAbility.Checked, so ticking the box sets abilities and clearing it removes
    ''' them.
    ''' </summary>
    Private Sub BtnStats2_Click(sender As System.Object, e As System.EventArgs) Handles BtnStats2.Click
        ' The bar is reset first so a previous run's final position is not left showing while this
        ' run starts.
        Me.ToolStripProgressBar1.Value = 0

        ' No selection (index -1) or any index above 44 matches no case, so nothing is changed,
        ' yet the "Done !" message and the grid rebind below still run.
        Select Case CBoxSpecAbility.SelectedIndex


            ' Index 0 writes the same 44 columns that indices 1 to 44 reach one at a time: P01 to
            ' P18 (18), the three named columns (3) and S04 to S26 (23).
            Case 0 'All Players
                'Players

                Dim nb As Integer = tableStats.Count()
                ' With an empty table nb is 0, the loop body never runs and the progress bar stays
                ' at 0.
                For I As Integer = 0 To nb - 1
                    ' Each row is written through its column name, so a renamed or missing column
                    ' in tableStats fails here rather than being skipped.
                    tableStats.Item(I).Item("P01") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("P02") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("P03") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("P04") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("P05") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("P06") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("P07") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("P08") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("P09") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("P10") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("P11") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("P12") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("P13") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("P14") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("P15") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("P16") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("P17") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("P18") = CheckBoxSpecAbility.Checked
                    ' These three named columns sit between P18 and S04, matching combo indices
                    ' 19, 20 and 21 below.
                    tableStats.Item(I).Item("PasseSansControle") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("Exterieur") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("ToucheLongue") = CheckBoxSpecAbility.Checked
                    ' The S series starts at S04, not S01, both here and in the single-column
                    ' cases from index 22.
                    tableStats.Item(I).Item("S04") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("S05") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("S06") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("S07") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("S08") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("S09") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("S10") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("S11") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("S12") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("S13") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("S14") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("S15") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("S16") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("S17") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("S18") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("S19") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("S20") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("S21") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("S22") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("S23") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("S24") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("S25") = CheckBoxSpecAbility.Checked
                    tableStats.Item(I).Item("S26") = CheckBoxSpecAbility.Checked
                    ' Maximum is set before Value because a Value above Maximum is rejected by the
                    ' progress bar; setting it every pass repeats the same value. Example: 200
                    ' rows give Maximum 199 and Value running 0 to 199, ending on a full bar.
                    Me.ToolStripProgressBar1.Maximum = nb - 1
                    ' With a single row Maximum is 0 and Value is 0, so the bar shows as full
                    ' straight away.
                    Me.ToolStripProgressBar1.Value = I
                Next

            ' For indices 1 to 18 the column is "P" plus the index as two digits, for example
            ' index 7 gives "P07"; these cases do not touch the progress bar.
            Case 1
                'Players
                Methode_One_Card("P01")

            Case 2
                'Players
                Methode_One_Card("P02")

            Case 3
                'Players
                Methode_One_Card("P03")

            Case 4
                'Players
                Methode_One_Card("P04")

            Case 5
                'Players
                Methode_One_Card("P05")

            Case 6
                'Players
                Methode_One_Card("P06")

            Case 7
                'Players
                Methode_One_Card("P07")

            Case 8
                'Players
                Methode_One_Card("P08")

            Case 9
                'Players
                Methode_One_Card("P09")

            Case 10
                'Players
                Methode_One_Card("P10")

            Case 11
                'Players
                Methode_One_Card("P11")

            Case 12
                'Players
                Methode_One_Card("P12")

            Case 13
                'Players
                Methode_One_Card("P13")

            Case 14
                'Players
                Methode_One_Card("P14")

            Case 15
                'Players
                Methode_One_Card("P15")

            Case 16
                'Players
                Methode_One_Card("P16")

            Case 17
                'Players
                Methode_One_Card("P17")

            Case 18
                'Players
                Methode_One_Card("P18")

            ' Indices 19 to 21 map to the named columns instead of a numbered one.
            Case 19
                'Players
                Methode_One_Card("PasseSansControle")

            Case 20
                'Players
                Methode_One_Card("Exterieur")

            Case 21
                'Players
                Methode_One_Card("ToucheLongue")
            ' From index 22 the column is "S" plus the index minus 18 as two digits, for example
            ' 22 gives "S04" and 30 gives "S12".
            Case 22
                'Players
                Methode_One_Card("S04")

            Case 23
                'Players
                Methode_One_Card("S05")

            Case 24
                'Players
                Methode_One_Card("S06")

            Case 25
                'Players
                Methode_One_Card("S07")

            Case 26
                'Players
                Methode_One_Card("S08")

            Case 27
                'Players
                Methode_One_Card("S09")

            Case 28
                'Players
                Methode_One_Card("S10")

            Case 29
                'Players
                Methode_One_Card("S11")

            Case 30
                'Players
                Methode_One_Card("S12")

            Case 31
                'Players
                Methode_One_Card("S13")

            Case 32
                'Players
                Methode_One_Card("S14")

            Case 33
                'Players
                Methode_One_Card("S15")

            Case 34
                'Players
                Methode_One_Card("S16")

            Case 35
                'Players
                Methode_One_Card("S17")

            Case 36
                'Players
                Methode_One_Card("S18")

            Case 37
                'Players
                Methode_One_Card("S19")

            Case 38
                'Players
                Methode_One_Card("S20")

            Case 39
                'Players
                Methode_One_Card("S21")

            Case 40
                'Players
                Methode_One_Card("S22")

            Case 41
                'Players
                Methode_One_Card("S23")

            Case 42
                'Players
                Methode_One_Card("S24")

            Case 43
                'Players
                Methode_One_Card("S25")

            ' The last mapped index: 44 minus 18 is 26, giving "S26".
            Case 44
                'Players
                Methode_One_Card("S26")
        End Select


        ' Shown for every index, including ones that changed nothing.
        MessageBox.Show("Done !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Reassigning the same table as the data source makes DataGridView10 show the edited
        ' values.
        Me.DataGridView10.DataSource = (tableStats)
    End Sub

End Class

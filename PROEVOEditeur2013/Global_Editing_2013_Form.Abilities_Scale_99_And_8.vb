Partial Public Class Global_Editing_2013_Form
    Inherits PESLib.Player.FormExtended

#Region "Player Methodes"
    ''' <summary>
    ''' Applies the change chosen in CBoxMethode to the named column of every row in tableStats, on
    ''' the 1–99 scale. Percent and step amounts come from NUDStats.
    ''' </summary>
    Private Sub Methode_One_Ability_99(Ability As String)
        ' Valeur holds the old value of the named cell for the current row. Assigning the cell to
        ' this Integer turns it into a whole number first, so every difference, sum or percent
        ' below starts from that whole number and not from a fraction the cell may hold. The same
        ' variable is reused by every case and overwritten on each row.
        Dim Valeur As Integer
        ' 0 subtract, 1 add, 2 set, 3 lower by percent, 4 raise by percent, 5 cap, 6 floor, 7 set
        ' inside a range. With no selection (-1) no case matches and nothing changes.
        Select Case CBoxMethode.SelectedIndex
            ' Case 0 subtracts NUDStats.Value from the named column and floors the result at 1.
            ' Only the lower bound is checked in this case, so no row is compared with 99.
            Case 0
                ' The row count is read once. An empty view gives Nombre = 0, so the loop never
                ' runs and the progress bar is left alone.
                Dim Nombre As Integer = tableStats.Count()
                For i As Integer = 0 To Nombre - 1
                    ' A cell that can't be converted to Integer, such as an empty one, raises an
                    ' error here and ends the method. Rows handled before it keep their new
                    ' values, because every row is written in place as the loop goes and nothing
                    ' is undone.
                    Valeur = tableStats(i)(Ability)
                    ' The result depends only on this row's old value and the amount, so a second
                    ' run subtracts the amount again: 50 with 10 gives 40 on the first run and 30
                    ' on the second.
                    tableStats(i)(Ability) = Valeur - NUDStats.Value
                    ' The clamp reads back the value just written, so the write must come first.
                    ' Example: 5 - 10 = -5, stored as 1.
                    If tableStats(i)(Ability) < 1 Then
                        tableStats(i)(Ability) = 1
                    End If
                    ' Maximum and Value are set together on each pass. Because i never goes past
                    ' Nombre - 1, Value always stays within Maximum, and on the last row the bar
                    ' is full: with 4 rows it shows 0, 1, 2 and 3 out of 3.
                    ToolStripProgressBar1.Maximum = Nombre - 1
                    ToolStripProgressBar1.Value = i
                Next
            ' Case 1 adds NUDStats.Value to the named column and caps the result at 99. Only the
            ' upper bound is checked here, so the floor at 1 from case 0 plays no part.
            Case 1
                Dim Nombre As Integer = tableStats.Count()
                For i As Integer = 0 To Nombre - 1
                    Valeur = tableStats(i)(Ability)
                    tableStats(i)(Ability) = Valeur + NUDStats.Value
                    ' Example: 95 + 10 = 105, stored as 99.
                    If tableStats(i)(Ability) > 99 Then
                        tableStats(i)(Ability) = 99
                    End If
                    ToolStripProgressBar1.Maximum = Nombre - 1
                    ToolStripProgressBar1.Value = i
                Next
            ' Case 2 writes without reading the cell, so it neither depends on the old value nor
            ' converts it. Even a cell that case 0 could not read takes the spinner value, and the
            ' stored value is whatever NUDStats allows.
            Case 2
                Dim Nombre As Integer = tableStats.Count()
                For i As Integer = 0 To Nombre - 1
                    ' No clamp here; every row gets exactly the spinner value.
                    tableStats(i)(Ability) = NUDStats.Value
                    ToolStripProgressBar1.Maximum = Nombre - 1
                    ToolStripProgressBar1.Value = i
                Next
            ' Case 3 lowers the value by NUDStats.Value percent of itself. The arithmetic mixes
            ' the Integer old value with the spinner value, so the fraction survives until the
            ' write: 75 at 10 percent gives 67.5. At 150 percent, 80 gives -40, which the floor
            ' stores as 1.
            Case 3
                Dim Nombre As Integer = tableStats.Count()
                For i As Integer = 0 To Nombre - 1
                    Valeur = tableStats(i)(Ability)
                    ' The percentage is taken of Valeur, which already holds the cell as an
                    ' Integer. Example: 80 with 10 gives 80 - 8 = 72.
                    tableStats(i)(Ability) = Valeur - (Valeur * NUDStats.Value / 100)
                    If tableStats(i)(Ability) < 1 Then
                        tableStats(i)(Ability) = 1
                    End If
                    ToolStripProgressBar1.Maximum = Nombre - 1
                    ToolStripProgressBar1.Value = i
                Next
            ' Case 4 raises the value by NUDStats.Value percent of itself, so higher values gain
            ' more. At 10 percent, 40 gains 4 and becomes 44, while 95 gains 9.5 and the cap below
            ' stores it as 99.
            Case 4
                Dim Nombre As Integer = tableStats.Count()
                For i As Integer = 0 To Nombre - 1
                    Valeur = tableStats(i)(Ability)
                    ' Example: 80 with 25 gives 80 + 20 = 100, stored as 99.
                    tableStats(i)(Ability) = Valeur + (Valeur * NUDStats.Value / 100)
                    If tableStats(i)(Ability) > 99 Then
                        tableStats(i)(Ability) = 99
                    End If
                    ToolStripProgressBar1.Maximum = Nombre - 1
                    ToolStripProgressBar1.Value = i
                Next
            ' With a spinner value of 70, a cell at 85 becomes 70, and cells at 70 or 60 are
            ' untouched. This case has no check against 1 or 99.
            Case 5
                Dim Nombre As Integer = tableStats.Count()
                For i As Integer = 0 To Nombre - 1
                    Valeur = tableStats(i)(Ability)
                    ' Acts as a cap: only values above the spinner are lowered to it, and lower
                    ' values stay as they are.
                    If tableStats(i)(Ability) > NUDStats.Value Then
                        tableStats(i)(Ability) = NUDStats.Value
                    End If
                    ToolStripProgressBar1.Maximum = Nombre - 1
                    ToolStripProgressBar1.Value = i
                Next
            ' With a spinner value of 40, a cell at 25 becomes 40, and cells at 40 or 60 are
            ' untouched. This case never lowers a value.
            Case 6
                Dim Nombre As Integer = tableStats.Count()
                For i As Integer = 0 To Nombre - 1
                    Valeur = tableStats(i)(Ability)
                    ' Acts as a floor: only values below the spinner are raised to it.
                    If tableStats(i)(Ability) < NUDStats.Value Then
                        tableStats(i)(Ability) = NUDStats.Value
                    End If
                    ToolStripProgressBar1.Maximum = Nombre - 1
                    ToolStripProgressBar1.Value = i
                Next
            ' Case 7 reads its bounds from NumericUpDown_Min_Range and NumericUpDown_Max_Range and
            ' its target from NUDStats. This differs from the range case of
            ' Methode_All_Ability_99, which pulls in-range ratings between NumericUpDown_Min_Value
            ' and NumericUpDown_Max_Value instead of onto a single value.
            Case 7
                Dim Nombre As Integer = tableStats.Count()
                For i As Integer = 0 To Nombre - 1
                    Valeur = tableStats(i)(Ability)
                    ' Only values inside [Min, Max], bounds included, change. Example: min 40, max
                    ' 60, target 50 turns 45 and 58 into 50 and leaves 70 alone. If Min is above
                    ' Max, no row matches.
                    If tableStats(i)(Ability) >= NumericUpDown_Min_Range.Value AndAlso tableStats(i)(Ability) <= NumericUpDown_Max_Range.Value Then
                        ' With the next test, this moves every in-range value to the target from
                        ' either side. A value already equal to it is left as it is.
                        If tableStats(i)(Ability) < NUDStats.Value Then
                            tableStats(i)(Ability) = NUDStats.Value
                        End If
                        If tableStats(i)(Ability) > NUDStats.Value Then
                            tableStats(i)(Ability) = (NUDStats.Value)
                        End If
                    End If
                    ToolStripProgressBar1.Maximum = Nombre - 1
                    ToolStripProgressBar1.Value = i
                Next
        End Select
    End Sub
    ''' <summary>
    ''' Applies the chosen change to the Endurance, PrPiedFaible and FrPiedFaible columns at once,
    ''' on the 1–8 scale. Each column is clamped on its own.
    ''' </summary>
    Private Sub Methode_All_Ability_8()
        ' endurance, FeetL and FeetR hold the old Endurance, PrPiedFaible and FrPiedFaible values
        ' of the current row as Integers. They are overwritten on each row. A cell that can't be
        ' converted to Integer ends the method, and earlier rows keep their changes.
        Dim endurance As Integer
        Dim FeetL As Integer
        Dim FeetR As Integer
        ' Only indexes 0 to 6 have a branch here. A range choice (7) leaves all three columns
        ' unchanged.
        Select Case CBoxMethode.SelectedIndex
            ' Case 0 subtracts the same amount from all three columns. Example with 3: Endurance 6
            ' becomes 3, and PrPiedFaible 2 becomes -1, which is stored as 1. So one column can be
            ' floored while another in the same row is not.
            Case 0
                Dim Nombre As Integer = tableStats.Count()
                For i As Integer = 0 To Nombre - 1
                    endurance = tableStats(i)("Endurance")
                    FeetL = tableStats(i)("PrPiedFaible")
                    FeetR = tableStats(i)("FrPiedFaible")
                    ' All three columns are read before any is written, so each result depends
                    ' only on that column's own old value.
                    tableStats(i)("Endurance") = endurance - NUDStats.Value
                    tableStats(i)("PrPiedFaible") = FeetL - NUDStats.Value
                    tableStats(i)("FrPiedFaible") = FeetR - NUDStats.Value
                    ' Each floor tests its own stored cell after all three writes. The three
                    ' checks are therefore independent of each other, but each must stay after its
                    ' own write, or it would test the old value.
                    If tableStats(i)("Endurance") < 1 Then
                        tableStats(i)("Endurance") = 1
                    End If
                    If tableStats(i)("PrPiedFaible") < 1 Then
                        tableStats(i)("PrPiedFaible") = 1
                    End If
                    If tableStats(i)("FrPiedFaible") < 1 Then
                        tableStats(i)("FrPiedFaible") = 1
                    End If
                    ' As in the one-column methods, Value is set to the row index and Maximum to
                    ' the last index, so the bar reaches its end on the last row.
                    ToolStripProgressBar1.Maximum = Nombre - 1
                    ToolStripProgressBar1.Value = i
                Next
            ' Case 1 adds the amount to all three columns and caps each one at 8, the top of this
            ' scale. No lower check is made in this case.
            Case 1
                Dim Nombre As Integer = tableStats.Count()
                For i As Integer = 0 To Nombre - 1
                    endurance = tableStats(i)("Endurance")
                    FeetL = tableStats(i)("PrPiedFaible")
                    FeetR = tableStats(i)("FrPiedFaible")
                    tableStats(i)("Endurance") = endurance + NUDStats.Value
                    tableStats(i)("PrPiedFaible") = FeetL + NUDStats.Value
                    tableStats(i)("FrPiedFaible") = FeetR + NUDStats.Value
                    ' Example: 6 + 3 = 9, stored as 8.
                    If tableStats(i)("Endurance") > 8 Then
                        tableStats(i)("Endurance") = 8
                    End If
                    If tableStats(i)("PrPiedFaible") > 8 Then
                        tableStats(i)("PrPiedFaible") = 8
                    End If
                    If tableStats(i)("FrPiedFaible") > 8 Then
                        tableStats(i)("FrPiedFaible") = 8
                    End If
                    ToolStripProgressBar1.Maximum = Nombre - 1
                    ToolStripProgressBar1.Value = i
                Next
            ' Case 2 writes the spinner value into all three columns without reading them and
            ' without a 1 to 8 check, so the stored value is whatever NUDStats allows.
            Case 2
                Dim Nombre As Integer = tableStats.Count()
                For i As Integer = 0 To Nombre - 1
                    tableStats(i)("Endurance") = NUDStats.Value
                    tableStats(i)("PrPiedFaible") = NUDStats.Value
                    tableStats(i)("FrPiedFaible") = NUDStats.Value
                    ToolStripProgressBar1.Maximum = Nombre - 1
                    ToolStripProgressBar1.Value = i
                Next
            ' Case 3 takes the same percent of each column's own value. Example at 25 percent: 8
            ' and 4 lose 2 and 1 and become 6 and 3. A percent of 100 or more gives 0 or less,
            ' which the floors below store as 1.
            Case 3
                Dim Nombre As Integer = tableStats.Count()
                For i As Integer = 0 To Nombre - 1
                    endurance = tableStats(i)("Endurance")
                    FeetL = tableStats(i)("PrPiedFaible")
                    FeetR = tableStats(i)("FrPiedFaible")
                    ' Example: 4 with 50 gives 4 - 2 = 2.
                    tableStats(i)("Endurance") = endurance - (endurance * NUDStats.Value / 100)
                    tableStats(i)("PrPiedFaible") = FeetL - (FeetL * NUDStats.Value / 100)
                    tableStats(i)("FrPiedFaible") = FeetR - (FeetR * NUDStats.Value / 100)
                    If tableStats(i)("Endurance") < 1 Then
                        tableStats(i)("Endurance") = 1
                    End If
                    If tableStats(i)("PrPiedFaible") < 1 Then
                        tableStats(i)("PrPiedFaible") = 1
                    End If
                    If tableStats(i)("FrPiedFaible") < 1 Then
                        tableStats(i)("FrPiedFaible") = 1
                    End If
                    ToolStripProgressBar1.Maximum = Nombre - 1
                    ToolStripProgressBar1.Value = i
                Next
            Case 4
                Dim Nombre As Integer = tableStats.Count()
                For i As Integer = 0 To Nombre - 1
                    endurance = tableStats(i)("Endurance")
                    FeetL = tableStats(i)("PrPiedFaible")
                    FeetR = tableStats(i)("FrPiedFaible")
                    ' Example: 6 with 50 gives 6 + 3 = 9, stored as 8.
                    tableStats(i)("Endurance") = endurance + (endurance * NUDStats.Value / 100)
                    tableStats(i)("PrPiedFaible") = FeetL + (FeetL * NUDStats.Value / 100)
                    tableStats(i)("FrPiedFaible") = FeetR + (FeetR * NUDStats.Value / 100)
                    ' Each of the three caps acts alone. At 50 percent, Endurance 6 gives 9 and is
                    ' stored as 8, while PrPiedFaible 4 gives 6 and is kept.
                    If tableStats(i)("Endurance") > 8 Then
                        tableStats(i)("Endurance") = 8
                    End If
                    If tableStats(i)("PrPiedFaible") > 8 Then
                        tableStats(i)("PrPiedFaible") = 8
                    End If
                    If tableStats(i)("FrPiedFaible") > 8 Then
                        tableStats(i)("FrPiedFaible") = 8
                    End If
                    ToolStripProgressBar1.Maximum = Nombre - 1
                    ToolStripProgressBar1.Value = i
                Next
            ' Case 5 caps each column at the spinner value. With 5, Endurance 7 becomes 5 and
            ' PrPiedFaible 3 stays 3. A value equal to the spinner is left alone.
            Case 5
                Dim Nombre As Integer = tableStats.Count()
                For i As Integer = 0 To Nombre - 1
                    endurance = tableStats(i)("Endurance")
                    FeetL = tableStats(i)("PrPiedFaible")
                    FeetR = tableStats(i)("FrPiedFaible")
                    If tableStats(i)("Endurance") > NUDStats.Value Then
                        tableStats(i)("Endurance") = NUDStats.Value
                    End If
                    If tableStats(i)("PrPiedFaible") > NUDStats.Value Then
                        tableStats(i)("PrPiedFaible") = NUDStats.Value
                    End If
                    If tableStats(i)("FrPiedFaible") > NUDStats.Value Then
                        tableStats(i)("FrPiedFaible") = (NUDStats.Value)
                    End If
                    ToolStripProgressBar1.Maximum = Nombre - 1
                    ToolStripProgressBar1.Value = i
                Next
            ' Case 6 floors each column at the spinner value. With 4, FrPiedFaible 2 becomes 4 and
            ' Endurance 6 stays 6. This case never lowers a value.
            Case 6
                Dim Nombre As Integer = tableStats.Count()
                For i As Integer = 0 To Nombre - 1
                    endurance = tableStats(i)("Endurance")
                    FeetL = tableStats(i)("PrPiedFaible")
                    FeetR = tableStats(i)("FrPiedFaible")
                    If tableStats(i)("Endurance") < NUDStats.Value Then
                        tableStats(i)("Endurance") = NUDStats.Value
                    End If
                    If tableStats(i)("PrPiedFaible") < NUDStats.Value Then
                        tableStats(i)("PrPiedFaible") = NUDStats.Value
                    End If
                    If tableStats(i)("FrPiedFaible") < NUDStats.Value Then
                        tableStats(i)("FrPiedFaible") = (NUDStats.Value)
                    End If
                    ToolStripProgressBar1.Maximum = Nombre - 1
                    ToolStripProgressBar1.Value = i
                Next
        End Select
    End Sub
    ''' <summary>
    ''' Same rules as Methode_One_Ability_99 for the named column, with 8 as the upper bound instead
    ''' of 99.
    ''' </summary>
    Private Sub Methode_One_Ability_8(Ability As String)
        ' Valeur plays the same part as in Methode_One_Ability_99: it holds the cell's old value
        ' as a whole number before any arithmetic.
        Dim Valeur As Integer
        Select Case CBoxMethode.SelectedIndex
            ' Case 0 floors at 1 as the 99 version does, so 3 - 5 = -2 is stored as 1. Only the
            ' lower bound is checked.
            Case 0
                Dim Nombre As Integer = tableStats.Count()
                For i As Integer = 0 To Nombre - 1
                    Valeur = tableStats(i)(Ability)
                    tableStats(i)(Ability) = Valeur - NUDStats.Value
                    If tableStats(i)(Ability) < 1 Then
                        tableStats(i)(Ability) = 1
                    End If
                    ToolStripProgressBar1.Maximum = Nombre - 1
                    ToolStripProgressBar1.Value = i
                Next
            Case 1
                Dim Nombre As Integer = tableStats.Count()
                For i As Integer = 0 To Nombre - 1
                    Valeur = tableStats(i)(Ability)
                    tableStats(i)(Ability) = Valeur + NUDStats.Value
                    ' Example: 7 + 2 = 9, stored as 8.
                    If tableStats(i)(Ability) > 8 Then
                        tableStats(i)(Ability) = 8
                    End If
                    ToolStripProgressBar1.Maximum = Nombre - 1
                    ToolStripProgressBar1.Value = i
                Next
            ' Case 2 has no check against 1 or 8, so the column takes the spinner value as it
            ' stands.
            Case 2
                Dim Nombre As Integer = tableStats.Count()
                For i As Integer = 0 To Nombre - 1
                    tableStats(i)(Ability) = NUDStats.Value
                    ToolStripProgressBar1.Maximum = Nombre - 1
                    ToolStripProgressBar1.Value = i
                Next
            ' Case 3 on this scale: at 50 percent 6 gives 3, and at 25 percent 8 gives 6. The
            ' result keeps any fraction until the write, so 5 at 50 percent gives 2.5.
            Case 3
                Dim Nombre As Integer = tableStats.Count()
                For i As Integer = 0 To Nombre - 1
                    Valeur = tableStats(i)(Ability)
                    tableStats(i)(Ability) = Valeur - (Valeur * NUDStats.Value / 100)
                    If tableStats(i)(Ability) < 1 Then
                        tableStats(i)(Ability) = 1
                    End If
                    ToolStripProgressBar1.Maximum = Nombre - 1
                    ToolStripProgressBar1.Value = i
                Next
            Case 4
                Dim Nombre As Integer = tableStats.Count()
                For i As Integer = 0 To Nombre - 1
                    Valeur = tableStats(i)(Ability)
                    tableStats(i)(Ability) = Valeur + (Valeur * NUDStats.Value / 100)
                    ' Example: 6 with 50 gives 6 + 3 = 9, stored as 8.
                    If tableStats(i)(Ability) > 8 Then
                        tableStats(i)(Ability) = 8
                    End If
                    ToolStripProgressBar1.Maximum = Nombre - 1
                    ToolStripProgressBar1.Value = i
                Next
            ' Case 5 caps at the spinner value. With 5, a cell at 7 becomes 5 and one at 3 stays
            ' 3.
            Case 5
                Dim Nombre As Integer = tableStats.Count()
                For i As Integer = 0 To Nombre - 1
                    Valeur = tableStats(i)(Ability)
                    If tableStats(i)(Ability) > NUDStats.Value Then
                        tableStats(i)(Ability) = NUDStats.Value
                    End If
                    ToolStripProgressBar1.Maximum = Nombre - 1
                    ToolStripProgressBar1.Value = i
                Next
            ' Case 6 floors at the spinner value. With 4, a cell at 2 becomes 4 and one at 6 stays
            ' 6.
            Case 6
                Dim Nombre As Integer = tableStats.Count()
                For i As Integer = 0 To Nombre - 1
                    Valeur = tableStats(i)(Ability)
                    If tableStats(i)(Ability) < NUDStats.Value Then
                        tableStats(i)(Ability) = NUDStats.Value
                    End If
                    ToolStripProgressBar1.Maximum = Nombre - 1
                    ToolStripProgressBar1.Value = i
                Next
            ' Case 7 pulls in-range cells onto NUDStats. With range 3 to 6 and a spinner value of
            ' 5, a cell at 3 becomes 5, a cell at 6 becomes 5, and a cell at 8 stays 8.
            ' Methode_All_Ability_8 has no such case.
            Case 7
                Dim Nombre As Integer = tableStats.Count()
                For i As Integer = 0 To Nombre - 1
                    Valeur = tableStats(i)(Ability)
                    ' Only values inside [Min, Max], bounds included, are moved to the spinner
                    ' value. Values outside the range stay as they are.
                    If tableStats(i)(Ability) >= NumericUpDown_Min_Range.Value AndAlso tableStats(i)(Ability) <= NumericUpDown_Max_Range.Value Then
                        If tableStats(i)(Ability) < NUDStats.Value Then
                            tableStats(i)(Ability) = NUDStats.Value
                        End If
                        If tableStats(i)(Ability) > NUDStats.Value Then
                            tableStats(i)(Ability) = (NUDStats.Value)
                        End If
                    End If
                    ' With a single row, Nombre - 1 is 0, so Maximum and Value are both 0 and the
                    ' bar is at its end from the start.
                    ToolStripProgressBar1.Maximum = Nombre - 1
                    ToolStripProgressBar1.Value = i
                Next
        End Select
    End Sub
#End Region

End Class

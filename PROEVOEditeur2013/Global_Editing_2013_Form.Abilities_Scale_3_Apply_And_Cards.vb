' Applies a bulk edit, chosen in two combo boxes, to every row of tableStats. CBoxStats picks the
' column or column group to change, CBoxMethode picks how to change it, and NUDStats supplies the
' amount. BtnStats_Click resets the progress bar and sends the chosen column to an editing method,
' such as the ones here for the two 1-to-3 columns, or edits the age column inline. It then
' rebinds DataGridView10 to tableStats so the grid shows the edited rows.
' CBoxStats_SelectedIndexChanged narrows NUDStats to the column's scale, which matters because the
' set-value, ceiling and floor modes copy NUDStats.Value with no further clamping.
' Methode_One_Card instead copies the CheckBoxSpecAbility state into a named column of every row,
' and every loop in this file advances ToolStripProgressBar1 once per row.
Partial Public Class Global_Editing_2013_Form
    Inherits PESLib.Player.FormExtended

    ''' <summary>
    ''' Edits both Agressivite and Acceleration on every row in one pass, on the 1-to-3 scale used
    ''' for CBoxStats index 28. The subtracting and adding modes first read the current value into
    ''' an Integer, compute from it and write back. They then clamp the stored result: subtraction
    ''' floors it at 1 and addition caps it at 3. Modes 5 and 6 compare the stored values with
    ''' NUDStats.Value directly.
    ''' </summary>
    Private Sub Methode_All_Ability_3()
        Dim index_stats As Integer

        ' The CBoxMethode index selects the mode. An index with no Case here, such as 7 or -1 when
        ' nothing is selected, leaves every row as it was.
        index_stats = CBoxMethode.SelectedIndex
        Select Case index_stats
            Case 0 'Soustraction
                Dim Countmax As Integer = tableStats.Count()
                For ii As Integer = 0 To Countmax - 1
                    Dim SendAggressivite As Integer = tableStats(ii).Item("Agressivite")
                    Dim SendAcceleration As Integer = tableStats(ii).Item("Acceleration")
                    ' Example: Agressivite 2 with NUDStats 3 gives -1, which the check below
                    ' raises to 1.
                    tableStats(ii).Item("Agressivite") = SendAggressivite - NUDStats.Value
                    tableStats(ii).Item("Acceleration") = SendAcceleration - NUDStats.Value
                    ' The floor is tested on the value just written, so a row already at 1 stays
                    ' at 1 whatever amount is subtracted.
                    If (tableStats(ii).Item("Agressivite") < 1) Then tableStats(ii).Item("Agressivite") = 1
                    If (tableStats(ii).Item("Acceleration") < 1) Then tableStats(ii).Item("Acceleration") = 1
                    ' Increment adds 1 per row, and the bar stops at Maximum. With 10 rows,
                    ' Maximum is 9, so the bar fills as the last rows are reached.
                    ToolStripProgressBar1.Maximum = Countmax - 1
                    ToolStripProgressBar1.Increment(1)
                Next

            Case 1 'Addition
                Dim Countmax As Integer = tableStats.Count()
                For ii As Integer = 0 To Countmax - 1
                    Dim SendAggressivite As Integer = tableStats(ii).Item("Agressivite")
                    Dim SendAcceleration As Integer = tableStats(ii).Item("Acceleration")
                    ' Example: 2 plus 2 gives 4, which is capped to 3 below. An amount of 0 leaves
                    ' the row unchanged.
                    tableStats(ii).Item("Agressivite") = SendAggressivite + NUDStats.Value
                    tableStats(ii).Item("Acceleration") = SendAcceleration + NUDStats.Value
                    If (tableStats(ii).Item("Agressivite") > 3) Then tableStats(ii).Item("Agressivite") = 3
                    If (tableStats(ii).Item("Acceleration") > 3) Then tableStats(ii).Item("Acceleration") = 3
                    ToolStripProgressBar1.Maximum = Countmax - 1
                    ToolStripProgressBar1.Increment(1)
                Next

            Case 2 'Definir la valeur
                Dim Countmax As Integer = tableStats.Count()
                For ii As Integer = 0 To Countmax - 1

                    ' No clamp follows, so the written value is bounded only by the range of
                    ' NUDStats. For this group, CBoxStats_SelectedIndexChanged sets that range to
                    ' 0 through 3.
                    tableStats(ii).Item("Agressivite") = NUDStats.Value
                    tableStats(ii).Item("Acceleration") = NUDStats.Value
                    ToolStripProgressBar1.Maximum = Countmax - 1
                    ToolStripProgressBar1.Increment(1)
                Next

            Case 3 'Soustraction de X%
                Dim Countmax As Integer = tableStats.Count()
                For ii As Integer = 0 To Countmax - 1
                    Dim SendAggressivite As Integer = tableStats(ii).Item("Agressivite")
                    Dim SendAcceleration As Integer = tableStats(ii).Item("Acceleration")
                    ' The percentage is taken of the row's own value. For example, 3 at 50% gives
                    ' 3 - 1.5 = 1.5. At 100% or more the result is 0 or below, so it is floored at
                    ' 1.
                    tableStats(ii).Item("Agressivite") = SendAggressivite - ((SendAggressivite * NUDStats.Value) / 100)
                    tableStats(ii).Item("Acceleration") = SendAcceleration - ((SendAcceleration * NUDStats.Value) / 100)
                    If (tableStats(ii).Item("Agressivite") < 1) Then tableStats(ii).Item("Agressivite") = 1
                    If (tableStats(ii).Item("Acceleration") < 1) Then tableStats(ii).Item("Acceleration") = 1
                    ToolStripProgressBar1.Maximum = Countmax - 1
                    ToolStripProgressBar1.Increment(1)
                Next
            Case 4 'Addition de X%
                Dim Countmax As Integer = tableStats.Count()
                For ii As Integer = 0 To Countmax - 1
                    Dim SendAggressivite As Integer = tableStats(ii).Item("Agressivite")
                    Dim SendAcceleration As Integer = tableStats(ii).Item("Acceleration")
                    ' Example: 2 at 50% gives 2 + 1 = 3, and at 100% gives 4, which is capped to
                    ' 3. A stored 0 stays 0, because the increase is proportional to it.
                    tableStats(ii).Item("Agressivite") = SendAggressivite + ((SendAggressivite * NUDStats.Value) / 100)
                    tableStats(ii).Item("Acceleration") = SendAcceleration + ((SendAcceleration * NUDStats.Value) / 100)
                    If (tableStats(ii).Item("Agressivite") > 3) Then tableStats(ii).Item("Agressivite") = 3
                    If (tableStats(ii).Item("Acceleration") > 3) Then tableStats(ii).Item("Acceleration") = 3
                    ToolStripProgressBar1.Maximum = Countmax - 1
                    ToolStripProgressBar1.Increment(1)
                Next

            Case 5 'Maximum possible
                Dim Countmax As Integer = tableStats.Count()
                For ii As Integer = 0 To Countmax - 1
                    Dim SendAggressivite As Integer = tableStats(ii).Item("Agressivite")
                    Dim SendAcceleration As Integer = tableStats(ii).Item("Acceleration")
                    ' Ceiling mode lowers only values above NUDStats. With NUDStats 2, a 3 becomes
                    ' 2 and a 1 is left alone.
                    If (tableStats(ii).Item("Agressivite") > NUDStats.Value) Then tableStats(ii).Item("Agressivite") = NUDStats.Value
                    If (tableStats(ii).Item("Acceleration") > NUDStats.Value) Then tableStats(ii).Item("Acceleration") = NUDStats.Value
                    ToolStripProgressBar1.Maximum = Countmax - 1
                    ToolStripProgressBar1.Increment(1)
                Next

            Case 6 'Minimum possible
                Dim Countmax As Integer = tableStats.Count()
                For ii As Integer = 0 To Countmax - 1
                    Dim SendAggressivite As Integer = tableStats(ii).Item("Agressivite")
                    Dim SendAcceleration As Integer = tableStats(ii).Item("Acceleration")
                    ' Floor mode, the mirror of Case 5: with NUDStats 2, a 1 becomes 2 and a 3 is
                    ' left alone.
                    If (tableStats(ii).Item("Agressivite") < NUDStats.Value) Then tableStats(ii).Item("Agressivite") = NUDStats.Value
                    If (tableStats(ii).Item("Acceleration") < NUDStats.Value) Then tableStats(ii).Item("Acceleration") = NUDStats.Value
                    ToolStripProgressBar1.Maximum = Countmax - 1
                    ToolStripProgressBar1.Increment(1)
                Next
        End Select
    End Sub
    ''' <summary>
    ''' Applies the same seven modes and the same 1-to-3 clamps as Methode_All_Ability_3, but only
    ''' to the column named by Ability. BtnStats_Click passes either Agressivite or Acceleration.
    ''' The name is used directly as the Item key, so it must match a column of the rows in
    ''' tableStats.
    ''' </summary>
    Private Sub Methode_One_Ability_3(ByVal Ability As String)
        Dim index_stats As Integer
        index_stats = CBoxMethode.SelectedIndex
        Select Case index_stats
            Case 0 'Soustraction
                Dim Countmax As Integer = tableStats.Count()
                For ii As Integer = 0 To Countmax - 1
                    Dim SendStats As Integer = tableStats(ii).Item(Ability)
                    tableStats(ii).Item(Ability) = SendStats - NUDStats.Value
                    ' Example: a value of 3 minus 1 gives 2, which is untouched. Minus 5 gives -2,
                    ' which is raised to 1.
                    If (tableStats(ii).Item(Ability) < 1) Then tableStats(ii).Item(Ability) = 1
                    ToolStripProgressBar1.Maximum = Countmax - 1
                    ToolStripProgressBar1.Increment(1)
                Next
            Case 1 'Addition
                Dim Countmax As Integer = tableStats.Count()
                For ii As Integer = 0 To Countmax - 1
                    Dim SendStats As Integer = tableStats(ii).Item(Ability)
                    tableStats(ii).Item(Ability) = SendStats + NUDStats.Value
                    ' Example: 2 plus 1 gives 3, which stays. 3 plus 2 gives 5, which is capped to
                    ' 3.
                    If (tableStats(ii).Item(Ability) > 3) Then tableStats(ii).Item(Ability) = 3
                    ToolStripProgressBar1.Maximum = Countmax - 1
                    ToolStripProgressBar1.Increment(1)
                Next
            Case 2 'Definir la valeur
                Dim Countmax As Integer = tableStats.Count()
                For ii As Integer = 0 To Countmax - 1
                    ' The value is written without a clamp, so it depends on the NUDStats range
                    ' set for indices 29 and 30, which is 0 to 3.
                    tableStats(ii).Item(Ability) = NUDStats.Value
                    ToolStripProgressBar1.Maximum = Countmax - 1
                    ToolStripProgressBar1.Increment(1)
                Next
            Case 3 'Soustraction de X%
                Dim Countmax As Integer = tableStats.Count()
                For ii As Integer = 0 To Countmax - 1
                    Dim SendStats As Integer = tableStats(ii).Item(Ability)
                    ' Example at 33%: 3 - 0.99 = 2.01, which stays above the floor. A value of 1
                    ' drops to 0.67 and is raised back to 1.
                    tableStats(ii).Item(Ability) = SendStats - ((SendStats * NUDStats.Value) / 100)
                    If (tableStats(ii).Item(Ability) < 1) Then tableStats(ii).Item(Ability) = 1
                    ToolStripProgressBar1.Maximum = Countmax - 1
                    ToolStripProgressBar1.Increment(1)
                Next
            Case 4 'Addition de X%
                Dim Countmax As Integer = tableStats.Count()
                For ii As Integer = 0 To Countmax - 1
                    Dim SendStats As Integer = tableStats(ii).Item(Ability)
                    ' Example at 50%: 1 + 0.5 = 1.5, which stays. 3 + 1.5 = 4.5, which is capped
                    ' to 3.
                    tableStats(ii).Item(Ability) = SendStats + ((SendStats * NUDStats.Value) / 100)
                    If (tableStats(ii).Item(Ability) > 3) Then tableStats(ii).Item(Ability) = 3
                    ToolStripProgressBar1.Maximum = Countmax - 1
                    ToolStripProgressBar1.Increment(1)
                Next
            Case 5 'Maximum possible
                Dim Countmax As Integer = tableStats.Count()
                For ii As Integer = 0 To Countmax - 1
                    Dim SendStats As Integer = tableStats(ii).Item(Ability)
                    ' Only values above NUDStats.Value are lowered to it. Lower values keep their
                    ' own.
                    If (tableStats(ii).Item(Ability) > NUDStats.Value) Then tableStats(ii).Item(Ability) = NUDStats.Value
                    ToolStripProgressBar1.Maximum = Countmax - 1
                    ToolStripProgressBar1.Increment(1)
                Next
            Case 6 'Minimum possible
                Dim Countmax As Integer = tableStats.Count()
                For ii As Integer = 0 To Countmax - 1
                    Dim SendStats As Integer = tableStats(ii).Item(Ability)
                    ' Only values below NUDStats.Value are raised to it. Higher values keep their
                    ' own.
                    If (tableStats(ii).Item(Ability) < NUDStats.Value) Then tableStats(ii).Item(Ability) = NUDStats.Value
                    ToolStripProgressBar1.Maximum = Countmax - 1
                    ToolStripProgressBar1.Increment(1)
                Next
        End Select
    End Sub
    ''' <summary>
    ''' Matches the input controls to the scale of the column chosen in CBoxStats: indices 0 to 23
    ''' use 0 to 99, 24 to 27 use 0 to 8, 28 to 30 use 0 to 3, and 31 (age) uses 15 to 45.
    ''' BtnStats_Click dispatches on the same indices, so both Select Case lists must stay in step.
    ''' </summary>
    Private Sub CBoxStats_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBoxStats.SelectedIndexChanged
        ' The minimums are reset to 0 before any Maximum is lowered, which undoes the age floor of
        ' 15. Without this, lowering Maximum to 3 under a Minimum of 15 would make NumericUpDown
        ' pull Minimum down to 3 instead of 0.
        NUDStats.Minimum = 0
        Me.NumericUpDown_Min_Range.Minimum = 0
        Me.NumericUpDown_Min_Value.Minimum = 0
        Select Case CBoxStats.SelectedIndex
            Case 0 'Global
                NUDStats.Maximum = 99
                Me.NumericUpDown_Max_Range.Maximum = 99
                Me.NumericUpDown_Max_Value.Maximum = 99
            Case 1 'Attaque
                NUDStats.Maximum = 99
                Me.NumericUpDown_Max_Range.Maximum = 99
                Me.NumericUpDown_Max_Value.Maximum = 99
            Case 2 'Défense
                NUDStats.Maximum = 99
                Me.NumericUpDown_Max_Range.Maximum = 99
                Me.NumericUpDown_Max_Value.Maximum = 99
            Case 3 'Tête
                NUDStats.Maximum = 99
                Me.NumericUpDown_Max_Range.Maximum = 99
                Me.NumericUpDown_Max_Value.Maximum = 99
            Case 4 'Proba a Dribler
                NUDStats.Maximum = 99
                Me.NumericUpDown_Max_Range.Maximum = 99
                Me.NumericUpDown_Max_Value.Maximum = 99
            Case 5 'Proba a faire une Passe Courte
                NUDStats.Maximum = 99
                Me.NumericUpDown_Max_Range.Maximum = 99
                Me.NumericUpDown_Max_Value.Maximum = 99
            Case 6 'Vitesse de la Passe Courte
                NUDStats.Maximum = 99
                Me.NumericUpDown_Max_Range.Maximum = 99
                Me.NumericUpDown_Max_Value.Maximum = 99
            Case 7 'Proba a faire une Passe Longue
                NUDStats.Maximum = 99
                Me.NumericUpDown_Max_Range.Maximum = 99
                Me.NumericUpDown_Max_Value.Maximum = 99
            Case 8 'Vitesse de la Passe Longue
                NUDStats.Maximum = 99
                Me.NumericUpDown_Max_Range.Maximum = 99
                Me.NumericUpDown_Max_Value.Maximum = 99
            Case 9 'Précision de Tir
                NUDStats.Maximum = 99
                Me.NumericUpDown_Max_Range.Maximum = 99
                Me.NumericUpDown_Max_Value.Maximum = 99
            Case 10 'Précision CF
                NUDStats.Maximum = 99
                Me.NumericUpDown_Max_Range.Maximum = 99
                Me.NumericUpDown_Max_Value.Maximum = 99
            Case 11 'Effet
                NUDStats.Maximum = 99
                Me.NumericUpDown_Max_Range.Maximum = 99
                Me.NumericUpDown_Max_Value.Maximum = 99
            Case 12 'Technique
                NUDStats.Maximum = 99
                Me.NumericUpDown_Max_Range.Maximum = 99
                Me.NumericUpDown_Max_Value.Maximum = 99
            Case 13 'Technique Gardien
                NUDStats.Maximum = 99
                Me.NumericUpDown_Max_Range.Maximum = 99
                Me.NumericUpDown_Max_Value.Maximum = 99
            Case 14 'Reaction
                NUDStats.Maximum = 99
                Me.NumericUpDown_Max_Range.Maximum = 99
                Me.NumericUpDown_Max_Value.Maximum = 99
            Case 15 'Agilite
                NUDStats.Maximum = 99
                Me.NumericUpDown_Max_Range.Maximum = 99
                Me.NumericUpDown_Max_Value.Maximum = 99
            Case 16 'Vitesse de Dribble
                NUDStats.Maximum = 99
                Me.NumericUpDown_Max_Range.Maximum = 99
                Me.NumericUpDown_Max_Value.Maximum = 99
            Case 17 'Vitesse Maximum
                NUDStats.Maximum = 99
                Me.NumericUpDown_Max_Range.Maximum = 99
                Me.NumericUpDown_Max_Value.Maximum = 99
            Case 18 'Equilibre
                NUDStats.Maximum = 99
                Me.NumericUpDown_Max_Range.Maximum = 99
                Me.NumericUpDown_Max_Value.Maximum = 99
            Case 19 'Condition Physique
                NUDStats.Maximum = 99
                Me.NumericUpDown_Max_Range.Maximum = 99
                Me.NumericUpDown_Max_Value.Maximum = 99
            Case 20 'Puissance Tir
                NUDStats.Maximum = 99
                Me.NumericUpDown_Max_Range.Maximum = 99
                Me.NumericUpDown_Max_Value.Maximum = 99
            Case 21 'Detente
                NUDStats.Maximum = 99
                Me.NumericUpDown_Max_Range.Maximum = 99
                Me.NumericUpDown_Max_Value.Maximum = 99
            Case 22 'Mental
                NUDStats.Maximum = 99
                Me.NumericUpDown_Max_Range.Maximum = 99
                Me.NumericUpDown_Max_Value.Maximum = 99
            Case 23 'Jeu d'equipe
                NUDStats.Maximum = 99
                Me.NumericUpDown_Max_Range.Maximum = 99
                Me.NumericUpDown_Max_Value.Maximum = 99
            Case 24 'Global
                ' The 0-to-8 group starts here. In BtnStats_Click, index 24 goes to
                ' Methode_All_Ability_8 and indices 25 to 27 go to Methode_One_Ability_8.
                NUDStats.Maximum = 8
                Me.NumericUpDown_Max_Range.Maximum = 8
                Me.NumericUpDown_Max_Value.Maximum = 8
            Case 25 'Prob pied faible
                NUDStats.Maximum = 8
                Me.NumericUpDown_Max_Range.Maximum = 8
                Me.NumericUpDown_Max_Value.Maximum = 8
            Case 26 'Freq pied faible
                NUDStats.Maximum = 8
                Me.NumericUpDown_Max_Range.Maximum = 8
                Me.NumericUpDown_Max_Value.Maximum = 8
            Case 27 'Endurance
                NUDStats.Maximum = 8
                Me.NumericUpDown_Max_Range.Maximum = 8
                Me.NumericUpDown_Max_Value.Maximum = 8
            Case 28 'Global
                ' This ceiling of 3 matches the cap applied by Methode_All_Ability_3 and
                ' Methode_One_Ability_3, so the set and floor modes cannot write a value above it.
                NUDStats.Maximum = 3
                Me.NumericUpDown_Max_Range.Maximum = 3
                Me.NumericUpDown_Max_Value.Maximum = 3
            Case 29 'Agressivite
                NUDStats.Maximum = 3
                Me.NumericUpDown_Max_Range.Maximum = 3
                Me.NumericUpDown_Max_Value.Maximum = 3
            Case 30 'Acceleration
                NUDStats.Maximum = 3
                Me.NumericUpDown_Max_Range.Maximum = 3
                Me.NumericUpDown_Max_Value.Maximum = 3
            Case 31 'Age des joueurs
                ' Maximum is raised to 45 before Minimum is raised to 15, so Minimum never passes
                ' Maximum, even when the previous ceiling was 3 or 8.
                NUDStats.Maximum = 45
                NUDStats.Minimum = 15
                Me.NumericUpDown_Max_Range.Maximum = 45
                Me.NumericUpDown_Max_Value.Maximum = 45
                ' The floor of 15 matches the lower clamp that BtnStats_Click applies to ages.
                ' This handler sets only these bounds on the range controls.
                Me.NumericUpDown_Min_Range.Minimum = 15
                Me.NumericUpDown_Min_Value.Minimum = 15
        End Select
    End Sub

    ''' <summary>
    ''' Index 7 disables NUDStats, and indices 0 to 6 enable it. Any other index, such as -1, leaves
    ''' its Enabled state as it was.
    ''' </summary>
    Private Sub CBoxMethode_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBoxMethode.SelectedIndexChanged
        Select Case CBoxMethode.SelectedIndex
            Case 0, 1, 2, 3, 4, 5, 6
                NUDStats.Enabled = True
            Case 7
                NUDStats.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' Runs the edit chosen by the two combo boxes over all of tableStats, then shows the result in
    ''' DataGridView10.
    ''' </summary>
    Private Sub BtnStats_Click(sender As Object, e As EventArgs) Handles BtnStats.Click
        Dim Saisie_stats As Integer
        Dim index_stats As Integer
        Saisie_stats = CBoxStats.SelectedIndex
        index_stats = CBoxMethode.SelectedIndex
        ' Starting Value at 0 lets the per-row Increment calls fill the bar from empty. Each loop
        ' sets Maximum itself.
        ToolStripProgressBar1.Value = 0
        Select Case Saisie_stats
            Case 0
                ' Each CBoxStats index maps to a column name passed as a string key. These keys,
                ' spelled without accents and with the apostrophe in Jeud'equipe, must match the
                ' column names of tableStats exactly, not the combo box texts.
                Methode_All_Ability_99()
            Case 1
                Methode_One_Ability_99("Attaque")
            Case 2
                Methode_One_Ability_99("Defense")
            Case 3
                Methode_One_Ability_99("Tete")
            Case 4
                Methode_One_Ability_99("PrDribble")
            Case 5
                Methode_One_Ability_99("PrPasseCourte")
            Case 6
                Methode_One_Ability_99("VtPasseCourte")
            Case 7
                Methode_One_Ability_99("PrPasseLongue")
            Case 8
                Methode_One_Ability_99("VtPasseLongue")
            Case 9
                Methode_One_Ability_99("PrecisionTir")
            Case 10
                Methode_One_Ability_99("PrecisionCF")
            Case 11
                Methode_One_Ability_99("Effet")
            Case 12
                Methode_One_Ability_99("Technique")
            Case 13
                Methode_One_Ability_99("TechniqueGardien")
            Case 14
                Methode_One_Ability_99("Reaction")
            Case 15
                Methode_One_Ability_99("Agilite")
            Case 16
                Methode_One_Ability_99("VtDribble")
            Case 17
                Methode_One_Ability_99("VitesseMaximum")
            Case 18
                Methode_One_Ability_99("Equilibre")
            Case 19
                Methode_One_Ability_99("ConditionPhysique")
            Case 20
                Methode_One_Ability_99("PuissanceTir")
            Case 21
                Methode_One_Ability_99("Detente")
            Case 22
                Methode_One_Ability_99("Mental")
            Case 23
                Methode_One_Ability_99("Jeud'equipe")
            Case 24
                Methode_All_Ability_8()
            Case 25
                Methode_One_Ability_8("PrPiedFaible")
            Case 26
                Methode_One_Ability_8("FrPiedFaible")
            Case 27
                Methode_One_Ability_8("Endurance")
            Case 28
                Methode_All_Ability_3()
            Case 29
                Methode_One_Ability_3("Agressivite")
            Case 30
                Methode_One_Ability_3("Acceleration")
            Case 31 'Age des joueurs
                ' The age column is edited inline, with clamps at 15 and 45 that match the
                ' NUDStats range set for index 31.
                Select Case index_stats
                    Case 0 'Soustraction
                        Dim Countmax As Integer = tableStats.Count()
                        For ii As Integer = 0 To Countmax - 1
                            Dim SendAge As Integer = tableStats(ii).Item("Age")
                            ' Example: age 17 minus 5 gives 12, which is raised to 15.
                            tableStats(ii).Item("Age") = SendAge - NUDStats.Value
                            If (tableStats(ii).Item("Age") < 15) Then tableStats(ii).Item("Age") = 15
                            ToolStripProgressBar1.Maximum = Countmax - 1
                            ToolStripProgressBar1.Increment(1)
                        Next
                        ' Rebinding right after the loop shows the new ages. The assignment after
                        ' the message box binds the grid again on every path.
                        DataGridView10.DataSource = tableStats

                    Case 1 'Addition
                        Dim Countmax As Integer = tableStats.Count()
                        For ii As Integer = 0 To Countmax - 1
                            Dim SendAge As Integer = tableStats(ii).Item("Age")
                            tableStats(ii).Item("Age") = SendAge + NUDStats.Value
                            ' Example: age 40 plus 10 gives 50, which is capped to 45.
                            If (tableStats(ii).Item("Age") > 45) Then tableStats(ii).Item("Age") = 45
                            ToolStripProgressBar1.Maximum = Countmax - 1
                            ToolStripProgressBar1.Increment(1)
                        Next
                        DataGridView10.DataSource = tableStats

                    Case 2 'Definir la valeur
                        Dim Countmax As Integer = tableStats.Count()
                        For ii As Integer = 0 To Countmax - 1
                            ' The value is written as is. Once CBoxStats_SelectedIndexChanged has
                            ' run for index 31, NUDStats is limited to 15 to 45, the same bounds
                            ' the other modes clamp to.
                            tableStats(ii).Item("Age") = NUDStats.Value
                            ToolStripProgressBar1.Maximum = Countmax - 1
                            ToolStripProgressBar1.Increment(1)
                        Next
                        DataGridView10.DataSource = tableStats

                    Case 3 'Soustraction de X%
                        Dim Countmax As Integer = tableStats.Count()
                        For ii As Integer = 0 To Countmax - 1
                            Dim SendAge As Integer = tableStats(ii).Item("Age")
                            ' Example: 10% of age 30 is 3, giving 27. 50% off age 28 gives 14,
                            ' which is raised to 15.
                            tableStats(ii).Item("Age") = SendAge - ((SendAge * NUDStats.Value) / 100)
                            If (tableStats(ii).Item("Age") < 15) Then tableStats(ii).Item("Age") = 15
                            ToolStripProgressBar1.Maximum = Countmax - 1
                            ToolStripProgressBar1.Increment(1)
                        Next
                        DataGridView10.DataSource = tableStats

                    Case 4 'Addition de X%
                        Dim Countmax As Integer = tableStats.Count()
                        For ii As Integer = 0 To Countmax - 1
                            Dim SendAge As Integer = tableStats(ii).Item("Age")
                            ' Example: 20% added to age 40 gives 48, which is capped to 45.
                            tableStats(ii).Item("Age") = SendAge + ((SendAge * NUDStats.Value) / 100)
                            If (tableStats(ii).Item("Age") > 45) Then tableStats(ii).Item("Age") = 45
                            ToolStripProgressBar1.Maximum = Countmax - 1
                            ToolStripProgressBar1.Increment(1)
                        Next
                        DataGridView10.DataSource = tableStats

                    Case 5 'Maximum possible
                        Dim Countmax As Integer = tableStats.Count()
                        For ii As Integer = 0 To Countmax - 1
                            Dim SendAge As Integer = tableStats(ii).Item("Age")
                            ' Ceiling mode: with NUDStats 30, every age above 30 becomes 30.
                            If (tableStats(ii).Item("Age") > NUDStats.Value) Then tableStats(ii).Item("Age") = NUDStats.Value
                            ToolStripProgressBar1.Maximum = Countmax - 1
                            ToolStripProgressBar1.Increment(1)
                        Next
                        DataGridView10.DataSource = tableStats

                    Case 6 'Minimum possible
                        Dim Countmax As Integer = tableStats.Count()
                        For ii As Integer = 0 To Countmax - 1
                            Dim SendAge As Integer = tableStats(ii).Item("Age")
                            ' Floor mode: with NUDStats 20, every age below 20 becomes 20.
                            If (tableStats(ii).Item("Age") < NUDStats.Value) Then tableStats(ii).Item("Age") = NUDStats.Value
                            ToolStripProgressBar1.Maximum = Countmax - 1
                            ToolStripProgressBar1.Increment(1)
                        Next
                        DataGridView10.DataSource = tableStats
                End Select
        End Select
        ' The message is shown after every click, including when CBoxStats has no selection (index
        ' -1) and no branch ran.
        MessageBox.Show("Done !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Reassigning DataSource makes the grid reflect edits from any branch, including the
        ' helper methods in this file, none of which touch the grid.
        DataGridView10.DataSource = tableStats
    End Sub

    ''' <summary>
    ''' Shows the checkbox state in its own caption: bold "True" when checked and regular "False"
    ''' otherwise. Methode_One_Card reads the Checked property, not this text.
    ''' </summary>
    Private Sub CheckBoxSpecAbility_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxSpecAbility.CheckedChanged
        If CheckBoxSpecAbility.Checked = True Then
            CheckBoxSpecAbility.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
            CheckBoxSpecAbility.Text = "True"
        Else
            CheckBoxSpecAbility.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            CheckBoxSpecAbility.Text = "False"
        End If
    End Sub

    ''' <summary>
    ''' Copies the CheckBoxSpecAbility state into the column named by Card on every row of
    ''' tableStats, replacing each row's previous value. Nothing here resets the progress bar's
    ''' Value, so the bar continues from its current position.
    ''' </summary>
    Private Sub Methode_One_Card(ByVal Card As String)
        Dim tableau_length As Integer = tableStats.Count()
        For ii As Integer = 0 To tableau_length - 1
            ' Checked is a Boolean, so every row gets the same True or False. With an empty table
            ' the loop body never runs and no row or bar changes.
            tableStats(ii).Item(Card) = CheckBoxSpecAbility.Checked
            ToolStripProgressBar1.Maximum = tableau_length - 1
            ToolStripProgressBar1.Increment(1)
        Next
    End Sub

End Class

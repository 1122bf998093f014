' Lets the user choose one kind of player data in ComboBox_GE_Others, fills
' ComboBox_Boots_Nationality with the values possible for that kind, and, when BtnStats5 is
' clicked, writes the chosen value into each row of tableStats. Both handlers share the meaning of
' the indexes: the click handler reads the second combo's index or text and interprets it by the
' first combo's index, so the item lists built here and the branches of the click handler must
' stay in the same order. Reputation is not picked directly but derived from
' Rating_Registered_Position, which weighs each row's stats by its registered position. When the
' loop ends, DataGridView10 is bound to tableStats again.
Imports PES2013Lib.Data_2013
Imports PESLib.Player

Partial Public Class Global_Editing_2013_Form
    Inherits PESLib.Player.FormExtended

#Region "Boots"

    ''' <summary>
    ''' Each case rebuilds the value list for one kind of data, and each list's order is what
    ''' BtnStats5_Click relies on.
    ''' </summary>
    Private Sub ComboBox_GE_Others_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_GE_Others.SelectedIndexChanged
        Select Case ComboBox_GE_Others.SelectedIndex
            Case 0
                ComboBox_Boots_Nationality.Items.Clear()
                ' These texts are parsed by CInt in the click handler, so they must stay plain
                ' numbers.
                ComboBox_Boots_Nationality.Items.Add("1")
                ComboBox_Boots_Nationality.Items.Add("2")
                ComboBox_Boots_Nationality.Items.Add("3")
                ComboBox_Boots_Nationality.Items.Add("4")
                ComboBox_Boots_Nationality.SelectedIndex = 0
            Case 1
                ComboBox_Boots_Nationality.Items.Clear()
                ' The click handler reads only the first and last character, so a single letter
                ' sets every player and "X ==> Y" changes X into Y.
                ComboBox_Boots_Nationality.Items.Add("A")
                ComboBox_Boots_Nationality.Items.Add("B")
                ComboBox_Boots_Nationality.Items.Add("C")
                ComboBox_Boots_Nationality.Items.Add("A ==> B")
                ComboBox_Boots_Nationality.Items.Add("A ==> C")
                ComboBox_Boots_Nationality.Items.Add("B ==> A")
                ComboBox_Boots_Nationality.Items.Add("B ==> C")
                ComboBox_Boots_Nationality.Items.Add("C ==> A")
                ComboBox_Boots_Nationality.Items.Add("C ==> B")
                ComboBox_Boots_Nationality.SelectedIndex = 0
            Case 2
                ComboBox_Boots_Nationality.Items.Clear()
                ' Item i stands for row i of Table_Boots_2013, since the click handler looks up
                ' the ID by the selected index.
                For i As Integer = 0 To Parametres_Generaux.Main_Form.Table_Boots_2013.Rows.Count - 1
                    ComboBox_Boots_Nationality.Items.Add(Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(i)("Nom"))
                Next
                ' This entry must come last: its index equals the row count, which is how the
                ' click handler recognises the random choice.
                ComboBox_Boots_Nationality.Items.Add("Assign Randomly Boots")
                ComboBox_Boots_Nationality.SelectedIndex = 1
            Case 3
                ComboBox_Boots_Nationality.Items.Clear()
                ' Item i is row i of Table_Nationalites_2013, whose ID is written for the selected
                ' index.
                For i As Integer = 0 To Parametres_2013.NB_Nationalities_DB_2013 - 1
                    ComboBox_Boots_Nationality.Items.Add(Parametres_Generaux.Main_Form.Table_Nationalites_2013.Rows(i)("Name_English"))
                Next
                ComboBox_Boots_Nationality.SelectedIndex = 18
            Case 4
                ComboBox_Boots_Nationality.Items.Clear()
                ' The selected index, 0 to 4, is itself the Attack_Level stored, so this order is
                ' the value scale.
                ComboBox_Boots_Nationality.Items.Add("Only Offensive")
                ComboBox_Boots_Nationality.Items.Add("Offensive")
                ComboBox_Boots_Nationality.Items.Add("Balanced")
                ComboBox_Boots_Nationality.Items.Add("Defensive")
                ComboBox_Boots_Nationality.Items.Add("Only Defensive")
                ComboBox_Boots_Nationality.SelectedIndex = 0
            Case 5
                ComboBox_Boots_Nationality.Items.Clear()
                ' Index 0 limits the update to rows whose Reputation is 0; index 1 overwrites
                ' every row.
                ComboBox_Boots_Nationality.Items.Add("Evaluate with Stats only for players with 0")
                ComboBox_Boots_Nationality.Items.Add("Evaluate with Stats for all players")
                ComboBox_Boots_Nationality.SelectedIndex = 0
        End Select
    End Sub

    ''' <summary>
    ''' Writes the value picked in ComboBox_Boots_Nationality, for the data picked in
    ''' ComboBox_GE_Others, into every player of the current filter: injury tolerance 1 to 4, or as a
    ''' grade (A = 3, B = 2, C = 1; "X ==> Y" changes only the players graded X), the ID of the
    ''' picked boots (a random boot for the last entry), the ID of the picked nationality, the attack
    ''' level (0 = only offensive to 4 = only defensive), and the reputation worked out from the
    ''' rating of the registered position, by the bands of the players editor.
    ''' </summary>
    Private Sub BtnStats5_Click(sender As System.Object, e As System.EventArgs) Handles BtnStats5.Click
        ' Index and text are read once, before the loop, so every row gets the same choice.
        Dim Choice As Integer = ComboBox_Boots_Nationality.SelectedIndex
        Dim Value As String = ComboBox_Boots_Nationality.Text
        ' One generator for the whole loop, so each row draws its own boot from one sequence.
        Dim Random_Boots As New Random()
        Me.ToolStripProgressBar1.Value = 0
        For I As Integer = 0 To tableStats.Count - 1
            Select Case ComboBox_GE_Others.SelectedIndex
                Case 0
                    tableStats.Item(I).Item("FrequenceBlessure") = CInt(Value)
                Case 1
                    If Value.Length = 1 Then
                        ' IndexOf maps A, B, C to 0, 1, 2, so the stored value is 3, 2 or 1.
                        tableStats.Item(I).Item("FrequenceBlessure") = 3 - "ABC".IndexOf(Value)
                    ElseIf tableStats.Item(I).Item("FrequenceBlessure") = 3 - "ABC".IndexOf(Value.Chars(0)) Then
                        ' For "B ==> C", rows holding 2 (B) become 3 - 2 = 1 (C); rows with any
                        ' other value are left as they are.
                        tableStats.Item(I).Item("FrequenceBlessure") = 3 - "ABC".IndexOf(Value.Chars(Value.Length - 1))
                    End If
                Case 2
                    Dim Boot As Integer = Choice
                    ' Random.Next(n) returns 0 to n - 1, so the random boot is always an existing
                    ' row and never the random entry itself.
                    If Choice = Parametres_Generaux.Main_Form.Table_Boots_2013.Rows.Count Then Boot = Random_Boots.Next(Choice)
                    tableStats.Item(I).Item("Boots") = Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(Boot)("ID")
                Case 3
                    tableStats.Item(I).Item("Nationalite") = Parametres_Generaux.Main_Form.Table_Nationalites_2013.Rows(Choice)("ID")
                Case 4
                    ' The option's position in the list is the stored value.
                    tableStats.Item(I).Item("Attack_Level") = Choice
                Case 5
                    ' OrElse skips the lookup of the current Reputation when every player is to be
                    ' evaluated.
                    If Choice = 1 OrElse tableStats.Item(I).Item("Reputation") = 0 Then
                        ' A rating of -1, returned for an unknown position, or above 99, matches
                        ' no band, so that row keeps its Reputation.
                        Select Case Rating_Registered_Position(tableStats.Item(I))
                            Case 0 To 69 : tableStats.Item(I).Item("Reputation") = 1
                            Case 70 To 72 : tableStats.Item(I).Item("Reputation") = 2
                            Case 73 To 75 : tableStats.Item(I).Item("Reputation") = 3
                            Case 76 To 78 : tableStats.Item(I).Item("Reputation") = 4
                            Case 79 To 81 : tableStats.Item(I).Item("Reputation") = 5
                            Case 82 To 84 : tableStats.Item(I).Item("Reputation") = 6
                            Case 85 To 99 : tableStats.Item(I).Item("Reputation") = 7
                        End Select
                    End If
            End Select
            ' Maximum is set on each pass; Increment then moves the bar one row forward.
            Me.ToolStripProgressBar1.Maximum = tableStats.Count - 1
            Me.ToolStripProgressBar1.Increment(1)
        Next
        MessageBox.Show("Done !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Binding the grid again shows the edited values.
        Me.DataGridView10.DataSource = tableStats
    End Sub

    ''' <summary>
    ''' The rating of the player's registered position, with the weights of the players editor's
    ''' radar (Players_2013_Form.Afficher_Radar). -1 for a position text it does not know.
    ''' </summary>
    Private Function Rating_Registered_Position(ByVal Player As DataRowView) As Integer
        ' Each stat is read from the row as a Double, so the weighted sums below are computed
        ' without integer truncation.
        Dim Attack As Double = Player("Attaque"), Defence As Double = Player("Defense"), Body_Balance As Double = Player("Equilibre"),
            Stamina As Double = Player("ConditionPhysique"), Top_Speed As Double = Player("VitesseMaximum"), Response As Double = Player("Reaction"),
            Explosive As Double = Player("Agilite"), Dribble_Acc As Double = Player("PrDribble"), Dribble_Speed As Double = Player("VtDribble"),
            S_P_Acc As Double = Player("PrPasseCourte"), S_P_Speed As Double = Player("VtPasseCourte"), L_P_Acc As Double = Player("PrPasseLongue"),
            L_P_Speed As Double = Player("VtPasseLongue"), Shot_Acc As Double = Player("PrecisionTir"), Kicking As Double = Player("PuissanceTir"),
            Header As Double = Player("Tete"), Jump As Double = Player("Detente"), Ball_Ctrl As Double = Player("Technique"), GK_Skill As Double = Player("TechniqueGardien")
        ' The position text selects the weights; a text that matches no case falls through to -1.
        Select Case CStr(Player("Positionenregistree"))
            ' Worked case: all twelve stats at 80, weights summing to 2.05, give 164 - 91.5 =
            ' 72.5, which Math.Round with its default to-even rule turns into 72, reputation 2.
            Case "CF" : Return Math.Round(0.2 * Attack + 0.3 * Body_Balance + 0.2 * Top_Speed + 0.15 * Dribble_Acc + 0.1 * Dribble_Speed + 0.1 * S_P_Acc + 0.1 * S_P_Speed + 0.2 * Shot_Acc + 0.25 * Kicking + 0.15 * Header + 0.15 * Jump + 0.15 * Ball_Ctrl - 91.5, 0)
            Case "SS" : Return Math.Round(0.15 * Attack + 0.1 * Body_Balance + 0.2 * Top_Speed + 0.2 * Dribble_Acc + 0.15 * Dribble_Speed + 0.2 * S_P_Acc + 0.15 * S_P_Speed + 0.25 * Shot_Acc + 0.2 * Kicking + 0.1 * Response + 0.25 * Explosive + 0.2 * Ball_Ctrl - 96.5, 0)
            Case "LWF", "RWF" : Return Math.Round(0.1 * Attack + 0.2 * Body_Balance + 0.1 * Stamina + 0.25 * Top_Speed + 0.25 * Explosive + 0.2 * Dribble_Acc + 0.2 * Dribble_Speed + 0.1 * S_P_Acc + 0.1 * S_P_Speed + 0.15 * L_P_Acc + 0.1 * L_P_Speed + 0.15 * Shot_Acc + 0.2 * Kicking - 89, 0)
            Case "AMF" : Return Math.Round(0.2 * Attack + 0.15 * Body_Balance + 0.2 * Stamina + 0.15 * Top_Speed + 0.25 * Dribble_Acc + 0.15 * Dribble_Speed + 0.25 * S_P_Acc + 0.25 * S_P_Speed + 0.1 * L_P_Acc + 0.1 * L_P_Speed + 0.1 * Kicking + 0.3 * Ball_Ctrl - 99, 0)
            Case "LMF", "RMF" : Return Math.Round(0.2 * Attack + 0.15 * Body_Balance + 0.2 * Stamina + 0.3 * Top_Speed + 0.25 * Explosive + 0.2 * Dribble_Acc + 0.2 * Dribble_Speed + 0.1 * S_P_Acc + 0.1 * S_P_Speed + 0.25 * L_P_Acc + 0.1 * L_P_Speed + 0.05 * Ball_Ctrl - 89, 0)
            Case "CMF" : Return Math.Round(0.1 * Attack + 0.15 * Defence + 0.2 * Body_Balance + 0.35 * Stamina + 0.3 * Dribble_Acc + 0.25 * Dribble_Speed + 0.2 * S_P_Acc + 0.2 * S_P_Speed + 0.2 * L_P_Acc + 0.15 * L_P_Speed + 0.1 * Ball_Ctrl - 94, 0)
            Case "DMF" : Return Math.Round(0.1 * Attack + 0.25 * Defence + 0.2 * Body_Balance + 0.35 * Stamina + 0.15 * Dribble_Speed + 0.2 * S_P_Acc + 0.2 * S_P_Speed + 0.25 * L_P_Acc + 0.25 * L_P_Speed + 0.15 * Header + 0.05 * Jump + 0.1 * Ball_Ctrl - 96.5, 0)
            Case "LB", "RB" : Return Math.Round(0.15 * Attack + 0.2 * Defence + 0.15 * Body_Balance + 0.2 * Stamina + 0.2 * Top_Speed + 0.1 * Response + 0.15 * Explosive + 0.25 * Dribble_Acc + 0.25 * Dribble_Speed + 0.2 * S_P_Acc + 0.15 * S_P_Speed - 75, 0)
            ' With all six stats at 80 the weights sum to 1.8, so 144 - 65 = 79, reputation 5.
            Case "CB" : Return Math.Round(0.5 * Defence + 0.45 * Body_Balance + 0.3 * Stamina + 0.1 * Top_Speed + 0.15 * Response + 0.3 * Jump - 65, 0)
            Case "SW" : Return Math.Round(0.45 * Defence + 0.45 * Body_Balance + 0.3 * Stamina + 0.2 * Top_Speed + 0.1 * Header + 0.3 * Jump - 65, 0)
            ' Goalkeepers use only four stats; all at 80 give 1.2 * 80 - 20 = 76.
            Case "GK" : Return Math.Round(0.2 * Body_Balance + 0.35 * Response + 0.15 * Explosive + 0.5 * GK_Skill - 20, 0)
        End Select
        ' Reached only when no position case matched.
        Return -1
    End Function

#End Region

End Class

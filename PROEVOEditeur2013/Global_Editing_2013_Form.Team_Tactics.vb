Imports PESInfo.Stadiums_editing
Imports FreeImageAPI
Imports System.Drawing.Imaging
Imports PesInfoLib
Imports System.Resources
Imports System.Media
Imports PESLib.Player
Imports PES2013
Imports PESInfo.DataBase
Imports System.Data.OleDb
Imports PESInfo.Global_Classes
Imports System.Data.Odbc
Imports PES2013.DataBase

Partial Public Class Global_Editing_2013_Form
    Inherits PESLib.Player.FormExtended

   
    ''' <summary>
    ''' Applies one bulk edit to the selected team's tactics. ComboBox_Team_Style picks the field,
    ''' ComboBox_Methode_Team_Style picks the operation, and NumericUpDown_Team_Style gives the
    ''' amount. Every branch follows the same order: load the team into row 0, change the row, then
    ''' save.
    ''' </summary>
    Private Sub BtnStats6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStats6.Click
        ' Support holds PlayerSupport as it was before the edit. Because it is an Integer, each
        ' assignment from the row converts the Object value, and a DBNull in that column would
        ' make the conversion throw before anything is written.
        Dim Support As Integer
        ' AttackingStyle is filled only in branches that touch that field: the all-field branches
        ' and field index 4. In every other branch it keeps the 0 that Visual Basic gives a fresh
        ' Integer local on each call.
        Dim AttackingStyle As Integer
        ' These two hold the SupportRange and PositionSwitch values read from row 0. They are used
        ' exactly like the other five field locals: read once after the load, then combined with
        ' the amount.
        Dim Offset_SupportRange, Offset_PositionSwitch As Integer
        ' Pressing is read only after this click's own load, and locals start at 0 on every call,
        ' so a value from an earlier click never feeds into the arithmetic.
        Dim Pressing As Integer
        ' DefensiveLine, like every field local, is an Integer copy, so later writes to the row do
        ' not change it. That is what lets a formula such as DefensiveLine minus the amount use
        ' the pre-edit value.
        Dim DefensiveLine As Integer
        ' Compactness is the last of the seven tactic columns this method edits. Branches for
        ' other fields never read it, so the Compactness saved there is whatever the load left in
        ' row 0.
        Dim Compactness As Integer
        ' Taken once before any branch runs, so every load and every save in one click refers to
        ' the same team index.
        Dim SelectedTeam As Integer
        Dim Selected_Stat, Selected_Methode, SelectedPlayerFilter As Integer
        ' The same SelectedTeam index is passed to both the load and the save, so the team that is
        ' read is the team that is written.
        SelectedTeam = ToolStripListTeam.SelectedIndex
        SelectedPlayerFilter = ToolStripComboBox_Players_Filter.SelectedIndex
        Selected_Stat = CBoxStats.SelectedIndex
        Selected_Methode = CBoxMethode.SelectedIndex
        ' SelectedTactic_OF holds the same index as SelectedTeam. Indexes 0 to
        ' NB_Max_Teams_OF_2013 - 1 are edited. NB_Max_Teams_OF_2013 itself only shows a message.
        ' Any other index, such as -1 when no team is selected, matches no case, so nothing is
        ' changed and no message appears.
        Dim SelectedTactic_OF As Integer = ToolStripListTeam.SelectedIndex
        ' Only the list index decides whether any editing happens. The field combo, the method
        ' combo and the amount are read only once the index falls inside the team range.
        Select Case SelectedTactic_OF
            ' With a limit of 5, for example, indexes 0 to 4 run the editing code, index 5 shows
            ' the other message, and 6 or -1 do nothing at all.
            Case 0 To NB_Max_Teams_OF_2013 - 1
                ' Index 0 edits all seven fields with the same amount. Indexes 1 to 7 edit one
                ' field each: PlayerSupport, SupportRange, PositionSwitch, AttackingStyle,
                ' Pressing, DefensiveLine, Compactness. An index outside 0 to 7 changes nothing,
                ' but "Done !" is still shown below.
                Select Case Me.ComboBox_Team_Style.SelectedIndex
                    ' Under this field index every method branch reads and rewrites all seven
                    ' columns, so one click applies the same operation and amount to every tactic
                    ' field of the team.
                    Case 0 ' Tac Mentality
                        ' Method index: 0 subtracts the amount (floor 1), 1 adds it (ceiling 100),
                        ' 2 sets it, 3 lowers by a percentage (floor 1), 4 raises by a percentage
                        ' (ceiling 100), 5 caps values at the amount, and 6 lifts values to at
                        ' least the amount. The same numbering is used under every field below,
                        ' whatever the inline labels say.
                        Select Case Me.ComboBox_Methode_Team_Style.SelectedIndex
                            ' Subtraction for all seven fields: the same absolute amount leaves
                            ' each field, so a field at 90 and one at 20 both drop by exactly the
                            ' amount.
                            Case 0 '     Increase    Decrease
                                ' Row 0 of TableFormationTmp_2013 is read straight after this
                                ' call, so the load must come first in every branch. The values
                                ' changed and saved are the ones this call leaves in that row for
                                ' SelectedTeam.
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                ' The old values are copied into Integer locals because each new
                                ' value is computed from them while the row is being overwritten.
                                Support = Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport")
                                ' If row 0 holds a fractional value, this Integer conversion
                                ' rounds it to the nearest whole number, with halves going to the
                                ' even neighbour, rather than truncating it.
                                Offset_SupportRange = Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange")
                                ' Each field uses its own column and its own local, so the order
                                ' of these seven reads among themselves does not change any
                                ' result.
                                Offset_PositionSwitch = Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch")
                                AttackingStyle = Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle")
                                Pressing = Main_Form.TableFormationTmp_2013.Rows(0)("Pressing")
                                DefensiveLine = Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine")
                                ' Each column's read has to stay above its own write. A write
                                ' placed before its read would compute from the local's starting
                                ' value of 0 instead of the team's value.
                                Compactness = Main_Form.TableFormationTmp_2013.Rows(0)("Compactness")
                                ' NumericUpDown.Value is a Decimal, so each difference is a
                                ' Decimal when it is stored in the row. Example: PlayerSupport 30
                                ' with amount 12 gives 18.
                                Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") = Support - Me.NumericUpDown_Team_Style.Value
                                ' SupportRange example: 50 minus 12 gives 38, which passes the
                                ' floor check below unchanged.
                                Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") = Offset_SupportRange - Me.NumericUpDown_Team_Style.Value
                                ' PositionSwitch example: 7 minus 12 gives -5, which the floor
                                ' check below turns into 1.
                                Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") = Offset_PositionSwitch - Me.NumericUpDown_Team_Style.Value
                                ' AttackingStyle example: 100 minus 12 gives 88. An amount of 0
                                ' leaves every field as it was, apart from the floor check below.
                                Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") = AttackingStyle - Me.NumericUpDown_Team_Style.Value
                                ' Pressing example: 13 minus 12 gives exactly 1, which is kept
                                ' because the floor test is strictly below 1.
                                Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") = Pressing - Me.NumericUpDown_Team_Style.Value
                                ' DefensiveLine example: 12 minus 12 gives 0, which is raised to 1
                                ' below.
                                Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") = DefensiveLine - Me.NumericUpDown_Team_Style.Value
                                ' Compactness example: 64 minus 12 gives 52. All seven
                                ' subtractions finish before any floor check runs.
                                Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") = Compactness - Me.NumericUpDown_Team_Style.Value
                                ' Only the lower bound is checked here, since a nonnegative amount
                                ' can only move values down. Example: 5 minus 10 gives -5, which
                                ' is stored as 1.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") = 1
                                ' The test reads the value back from the row, so it compares what
                                ' the column now stores for the difference rather than the Decimal
                                ' computed above.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") = 1
                                ' A field that was already below 1 before the click, such as 0, is
                                ' raised to 1 here even when the amount is 0, because 0 minus 0
                                ' still fails the test.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") = 1
                                If Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") = 1
                                If Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") = 1
                                If Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") = 1
                                ' All seven floor checks sit between the subtractions and the
                                ' save, so in this branch no value below 1 reaches the save.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") = 1
                                ' DB_MODE and KITSERVER_MODE both save through the database path;
                                ' only OF_MODE writes the option file. Any other EDIT_MODE leaves
                                ' the change in the temporary table only, and "Done !" is still
                                ' shown.
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select

                            ' Addition for all seven fields: each rises by the same absolute
                            ' amount, unlike the percentage branch, where larger fields rise by
                            ' more.
                            Case 1      '   Increase    Increase
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                ' Only one method branch runs per click, so this branch repeats
                                ' the load and the seven reads rather than relying on the
                                ' subtraction branch above.
                                Support = Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport")
                                Offset_SupportRange = Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange")
                                Offset_PositionSwitch = Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch")
                                AttackingStyle = Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle")
                                Pressing = Main_Form.TableFormationTmp_2013.Rows(0)("Pressing")
                                DefensiveLine = Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine")
                                Compactness = Main_Form.TableFormationTmp_2013.Rows(0)("Compactness")
                                ' Example: Pressing 70 plus 15 gives 85. The same amount is added
                                ' to all seven fields.
                                Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") = Support + Me.NumericUpDown_Team_Style.Value
                                ' SupportRange example: 60 plus 15 gives 75.
                                Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") = Offset_SupportRange + Me.NumericUpDown_Team_Style.Value
                                ' PositionSwitch example: 99 plus 15 gives 114, which is cut to
                                ' 100 below.
                                Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") = Offset_PositionSwitch + Me.NumericUpDown_Team_Style.Value
                                ' AttackingStyle example: with an amount of 0 the sum equals the
                                ' old value, so only a value already above 100 would change,
                                ' through the ceiling check below.
                                Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") = AttackingStyle + Me.NumericUpDown_Team_Style.Value
                                Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") = Pressing + Me.NumericUpDown_Team_Style.Value
                                ' DefensiveLine example: 85 plus 15 gives exactly 100, which the
                                ' ceiling keeps because its test is strictly above 100.
                                Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") = DefensiveLine + Me.NumericUpDown_Team_Style.Value
                                ' Compactness example: 1 plus 15 gives 16.
                                Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") = Compactness + Me.NumericUpDown_Team_Style.Value
                                ' Only the upper bound is checked here, since a nonnegative amount
                                ' can only move values up. Example: 95 plus 10 gives 105, which is
                                ' stored as 100.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") = 100
                                ' A field that was already above 100 before the click is cut to
                                ' 100 here even with an amount of 0.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") = 100
                                If Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") = 100
                                If Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") = 100
                                If Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") = 100
                                If Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") = 100
                                ' These seven ceiling checks must finish before the save below, or
                                ' sums above 100 would be passed to the save.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") = 100
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select

                            ' Set for all seven fields: afterwards every field holds the same
                            ' amount, so the earlier differences between the fields are gone.
                            Case 2      '   Increase    Set
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Support = Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport")
                                Offset_SupportRange = Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange")
                                Offset_PositionSwitch = Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch")
                                AttackingStyle = Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle")
                                Pressing = Main_Form.TableFormationTmp_2013.Rows(0)("Pressing")
                                DefensiveLine = Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine")
                                Compactness = Main_Form.TableFormationTmp_2013.Rows(0)("Compactness")
                                ' Set stores the amount as it is, with no 1 to 100 check in this
                                ' method. The stored range therefore depends on the limits of
                                ' NumericUpDown_Team_Style.
                                Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") = Me.NumericUpDown_Team_Style.Value
                                ' SupportRange example: with amount 55 the result is 55, whether
                                ' the field held 12 or 90.
                                Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") = Me.NumericUpDown_Team_Style.Value
                                ' PositionSwitch gets the same amount. Unlike the add and subtract
                                ' branches, no floor or ceiling check follows.
                                Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") = Me.NumericUpDown_Team_Style.Value
                                Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") = Me.NumericUpDown_Team_Style.Value
                                Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") = Me.NumericUpDown_Team_Style.Value
                                Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") = Me.NumericUpDown_Team_Style.Value
                                ' Compactness example: an amount of 0 leaves all seven columns at
                                ' 0 when this branch saves.
                                Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") = Me.NumericUpDown_Team_Style.Value
                                ' The save receives seven equal values. Which store is written
                                ' still depends only on EDIT_MODE.
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select

                            ' Percentage decrease for all seven fields: each field keeps (100 -
                            ' amount) percent of itself, so with 20 every field keeps 80 percent
                            ' of its value.
                            Case 3 '     Decrease %   Decrease %
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Support = Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport")
                                Offset_SupportRange = Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange")
                                Offset_PositionSwitch = Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch")
                                AttackingStyle = Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle")
                                Pressing = Main_Form.TableFormationTmp_2013.Rows(0)("Pressing")
                                DefensiveLine = Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine")
                                Compactness = Main_Form.TableFormationTmp_2013.Rows(0)("Compactness")
                                ' Each field is reduced by a percentage of its own value, so
                                ' fields move by different amounts. Example with 25: 60 loses 15
                                ' and becomes 45. With 10, 55 gives 49.5, a fractional Decimal
                                ' result that is passed to the row as it is.
                                Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") = Support - (Support * NumericUpDown_Team_Style.Value) / 100
                                ' SupportRange example: 80 with 25 percent gives 80 - 20 = 60.
                                Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") = Offset_SupportRange - (Offset_SupportRange * NumericUpDown_Team_Style.Value) / 100
                                ' PositionSwitch with 0 percent removes (x * 0) / 100 = 0, so the
                                ' field is unchanged apart from the floor check below.
                                Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") = Offset_PositionSwitch - (Offset_PositionSwitch * NumericUpDown_Team_Style.Value) / 100
                                ' AttackingStyle example: 3 with 50 percent gives 1.5, which is
                                ' not below 1, so the floor check below leaves it alone.
                                Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") = AttackingStyle - (AttackingStyle * NumericUpDown_Team_Style.Value) / 100
                                ' Pressing example: if the amount can go above 100, 40 with 150
                                ' percent gives 40 - 60 = -20, which the floor check below turns
                                ' into 1.
                                Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") = Pressing - (Pressing * NumericUpDown_Team_Style.Value) / 100
                                ' DefensiveLine example: 90 with 10 percent gives 81.
                                Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") = DefensiveLine - (DefensiveLine * NumericUpDown_Team_Style.Value) / 100
                                ' Compactness example: 100 with 1 percent gives 99.
                                Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") = Compactness - (Compactness * NumericUpDown_Team_Style.Value) / 100
                                ' Values that drop below 1 are set to 1. At 100 percent every
                                ' field becomes 0 and is raised back to 1 here. A field at 1 with
                                ' 50 percent gives 0.5, which is also raised to 1.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") = 1
                                ' Because the floor is 1 rather than 0, repeated percentage cuts
                                ' can bring a field down to 1 at most, never to 0.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") = 1
                                If Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") = 1
                                If Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") = 1
                                If Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") = 1
                                If Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") = 1
                                If Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") = 1
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select

                            ' Percentage increase for all seven fields: each becomes (100 +
                            ' amount) percent of itself, so larger fields gain more than smaller
                            ' ones.
                            Case 4 '     Increase %   Increase %
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Support = Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport")
                                Offset_SupportRange = Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange")
                                Offset_PositionSwitch = Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch")
                                AttackingStyle = Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle")
                                Pressing = Main_Form.TableFormationTmp_2013.Rows(0)("Pressing")
                                DefensiveLine = Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine")
                                Compactness = Main_Form.TableFormationTmp_2013.Rows(0)("Compactness")
                                ' Example with 50: 40 becomes 40 + 20 = 60, and 80 becomes 120,
                                ' which is cut to 100 below.
                                Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") = Support + (Support * NumericUpDown_Team_Style.Value) / 100
                                ' SupportRange example: 10 with 50 percent rises by only 5, to 15.
                                Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") = Offset_SupportRange + (Offset_SupportRange * NumericUpDown_Team_Style.Value) / 100
                                ' A PositionSwitch of 0 stays 0 for any percentage, since the
                                ' added part is 0 too.
                                Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") = Offset_PositionSwitch + (Offset_PositionSwitch * NumericUpDown_Team_Style.Value) / 100
                                ' AttackingStyle example: 67 with 50 percent gives 100.5, which
                                ' ends at 100 after the ceiling check below.
                                Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") = AttackingStyle + (AttackingStyle * NumericUpDown_Team_Style.Value) / 100
                                ' Pressing with 0 percent is unchanged, apart from the ceiling
                                ' check below.
                                Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") = Pressing + (Pressing * NumericUpDown_Team_Style.Value) / 100
                                ' DefensiveLine example: 25 with 300 percent gives exactly 100,
                                ' which the ceiling keeps.
                                Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") = DefensiveLine + (DefensiveLine * NumericUpDown_Team_Style.Value) / 100
                                ' Compactness example: 50 with 10 percent gives 55.
                                Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") = Compactness + (Compactness * NumericUpDown_Team_Style.Value) / 100
                                ' A field already at 100 stays 100 for any positive percentage,
                                ' because every result above 100 is cut back.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") = 100
                                ' The ceiling test is strictly above 100, so a result of exactly
                                ' 100 passes through.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") = 100
                                If Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") = 100
                                If Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") = 100
                                If Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") = 100
                                If Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") = 100
                                ' All seven cuts must run before the save below, or values above
                                ' 100 would be passed to the save.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") = 100
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select

                            ' Cap for all seven fields: each ends no higher than the amount, and
                            ' none is raised, so fields already under the amount keep their
                            ' differences.
                            Case 5 '     Decrease   Set
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Support = Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport")
                                Offset_SupportRange = Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange")
                                Offset_PositionSwitch = Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch")
                                AttackingStyle = Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle")
                                Pressing = Main_Form.TableFormationTmp_2013.Rows(0)("Pressing")
                                DefensiveLine = Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine")
                                Compactness = Main_Form.TableFormationTmp_2013.Rows(0)("Compactness")
                                ' Only values above the amount are lowered to it; values at or
                                ' below it stay. Example with amount 70: 85 becomes 70, and 40
                                ' stays 40. No floor check follows, so the amount is written as it
                                ' is.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") > Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") = Me.NumericUpDown_Team_Style.Value
                                ' SupportRange example with amount 50: 50 is not above 50, so it
                                ' stays.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") > Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") = Me.NumericUpDown_Team_Style.Value
                                ' PositionSwitch example with amount 50: 51 becomes 50.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") > Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") = Me.NumericUpDown_Team_Style.Value
                                ' AttackingStyle with amount 100 changes only a value that is
                                ' already above 100.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") > Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") = Me.NumericUpDown_Team_Style.Value
                                ' Pressing with amount 0 sets every positive value to 0.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") > Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") = Me.NumericUpDown_Team_Style.Value
                                If Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") > Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") = Me.NumericUpDown_Team_Style.Value
                                ' Each cap compares its own column with the same amount, so the
                                ' seven checks give the same result in any order.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") > Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") = Me.NumericUpDown_Team_Style.Value
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select

                            ' Minimum for all seven fields: each ends no lower than the amount,
                            ' and none is lowered.
                            Case 6 '     Increase   Set
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Support = Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport")
                                Offset_SupportRange = Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange")
                                Offset_PositionSwitch = Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch")
                                AttackingStyle = Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle")
                                Pressing = Main_Form.TableFormationTmp_2013.Rows(0)("Pressing")
                                DefensiveLine = Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine")
                                Compactness = Main_Form.TableFormationTmp_2013.Rows(0)("Compactness")
                                ' Only values below the amount are raised to it; values at or
                                ' above it stay. Example with amount 30: 12 becomes 30, and 75
                                ' stays 75. No ceiling check follows.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") < Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") = Me.NumericUpDown_Team_Style.Value
                                ' SupportRange example with amount 30: 30 stays, because the test
                                ' is strictly below.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") < Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") = Me.NumericUpDown_Team_Style.Value
                                ' PositionSwitch with amount 0 changes only a negative value.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") < Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") = Me.NumericUpDown_Team_Style.Value
                                ' AttackingStyle with amount 100 raises every value below 100 to
                                ' 100, which for fields at or under 100 gives the same result as
                                ' Set.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") < Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") = Me.NumericUpDown_Team_Style.Value
                                If Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") < Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") = Me.NumericUpDown_Team_Style.Value
                                If Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") < Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") = Me.NumericUpDown_Team_Style.Value
                                ' The seven lifts do not depend on each other, so their order does
                                ' not matter, and all of them finish before the save.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") < Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") = Me.NumericUpDown_Team_Style.Value
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select

                        End Select
                    ' The same seven operations are applied to PlayerSupport alone. The other six
                    ' fields keep the values loaded for the team.
                    Case 1 '---------------------------------------------------------------------------------------------------------- Player Support
                        ' Under this field case each branch reads only Support from row 0, so the
                        ' arithmetic touches just the PlayerSupport column.
                        Select Case Me.ComboBox_Methode_Team_Style.SelectedIndex
                            ' Subtraction on PlayerSupport alone: for example, amount 10 takes 55
                            ' to 45.
                            Case 0 '     Increase    Decrease
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Support = Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport")
                                ' Example: PlayerSupport 8 minus 10 gives -2, which is raised to 1
                                ' on the next line.
                                Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") = Support - Me.NumericUpDown_Team_Style.Value
                                ' A result of exactly 1 is kept as computed, since the test is
                                ' strictly below 1.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") = 1
                                ' The save comes after the floor check, so the PlayerSupport
                                ' passed on by this branch is at least 1.
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select

                            ' Addition on PlayerSupport alone: for example, amount 10 takes 55 to
                            ' 65.
                            Case 1 '---------------------------------  Increase    Increase()
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Support = Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport")
                                ' Example: PlayerSupport 96 plus 10 gives 106, which is cut to 100
                                ' on the next line.
                                Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") = Support + Me.NumericUpDown_Team_Style.Value
                                ' A PlayerSupport already above 100 is cut to 100 here even with
                                ' an amount of 0.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") = 100
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select

                            ' Set on PlayerSupport: the stored value no longer depends on what the
                            ' team held before.
                            Case 2 '---------------------------------  Increase    Set
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Support = Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport")
                                ' The amount is written with no range check in this method.
                                Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") = Me.NumericUpDown_Team_Style.Value
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select

                            ' Percentage decrease on PlayerSupport: it keeps (100 - amount)
                            ' percent of itself.
                            Case 3 '     Decrease %  
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Support = Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport")
                                ' Example: PlayerSupport 40 with 30 percent gives 40 - 12 = 28.
                                Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") = Support - (Support * NumericUpDown_Team_Style.Value) / 100
                                ' At 100 percent PlayerSupport becomes 0, and this check raises it
                                ' to 1.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") = 1
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select

                            ' Percentage increase on PlayerSupport: a field at 0 stays 0, since
                            ' the added part is also 0.
                            Case 4 '     Increase %  
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Support = Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport")
                                ' Example: PlayerSupport 70 with 50 percent gives 105, which is
                                ' cut to 100 on the next line.
                                Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") = Support + (Support * NumericUpDown_Team_Style.Value) / 100
                                ' A result of exactly 100 is kept; only results above it are cut.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") = 100
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select

                            ' Cap on PlayerSupport: with amount 60, 72 becomes 60 and 60 stays 60.
                            Case 5 '-------------------------------------  Decrease   Set
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Support = Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport")
                                ' Lowers PlayerSupport only when it is above the amount. A value
                                ' already at or below the amount is saved unchanged.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") > Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") = Me.NumericUpDown_Team_Style.Value
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select

                            ' Minimum on PlayerSupport: with amount 60, 45 becomes 60 and 72 stays
                            ' 72.
                            Case 6 '---------------------------------  Increase   Set
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Support = Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport")
                                ' Raises PlayerSupport only when it is below the amount. A value
                                ' already at or above the amount is saved unchanged.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") < Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("PlayerSupport") = Me.NumericUpDown_Team_Style.Value
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                        End Select
                    ' The same seven operations are applied to SupportRange alone. The other six
                    ' fields keep the values loaded for the team.
                    Case 2 '---------------------------------------------------------------------------------------------------------- Support Range
                        Select Case Me.ComboBox_Methode_Team_Style.SelectedIndex
                            ' Subtraction on SupportRange: for example, amount 5 takes 1 to -4,
                            ' which the check below turns into 1.
                            Case 0 '     Increase    Decrease
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Offset_SupportRange = Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange")
                                ' Example: SupportRange 20 minus 5 gives 15. Results below 1 are
                                ' raised to 1 on the next line.
                                Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") = Offset_SupportRange - Me.NumericUpDown_Team_Style.Value
                                ' The floor check reads the stored difference back from the row
                                ' before comparing it.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") = 1
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Addition on SupportRange: an amount of 0 changes nothing unless the
                            ' field is already above 100.
                            Case 1 '---------------------------------  Increase    Increase()
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Offset_SupportRange = Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange")
                                ' Example: SupportRange 98 plus 5 gives 103, which is cut to 100
                                ' on the next line.
                                Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") = Offset_SupportRange + Me.NumericUpDown_Team_Style.Value
                                ' Exactly 100 is kept; only values above it are cut.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") = 100
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Set on SupportRange: for example, amount 40 stores 40 whatever the
                            ' field held.
                            Case 2 '---------------------------------  Increase    Set
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Offset_SupportRange = Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange")
                                ' The amount is written with no range check in this method.
                                Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") = Me.NumericUpDown_Team_Style.Value
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Percentage decrease on SupportRange: with 100 percent the result is
                            ' 0, which the floor check below raises to 1.
                            Case 3 '     Decrease %
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Offset_SupportRange = Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange")
                                ' Example: SupportRange 50 with 20 percent gives 50 - 10 = 40.
                                Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") = Offset_SupportRange - (Offset_SupportRange * NumericUpDown_Team_Style.Value) / 100
                                ' The test is strictly below 1, so 1 itself is kept.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") = 1
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Percentage increase on SupportRange: 90 with 20 percent gives 108,
                            ' which is cut to 100 below.
                            Case 4 '     Increase %
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Offset_SupportRange = Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange")
                                ' Example: SupportRange 50 with 20 percent gives 60. Results above
                                ' 100 are cut on the next line.
                                Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") = Offset_SupportRange + (Offset_SupportRange * NumericUpDown_Team_Style.Value) / 100
                                ' The cut runs before the save, so in this branch the saved
                                ' SupportRange is at most 100.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") = 100
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Cap on SupportRange: with amount 40, 55 becomes 40 and 25 stays 25.
                            Case 5 '-------------------------------------  Decrease   Set
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Offset_SupportRange = Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange")
                                ' Caps SupportRange at the amount. Values at or below it are saved
                                ' unchanged.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") > Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") = Me.NumericUpDown_Team_Style.Value
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Minimum on SupportRange: with amount 40, 25 becomes 40 and 55 stays
                            ' 55.
                            Case 6 '---------------------------------  Increase   Set
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Offset_SupportRange = Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange")
                                ' Lifts SupportRange to the amount. Values at or above it are
                                ' saved unchanged.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") < Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("SupportRange") = Me.NumericUpDown_Team_Style.Value
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                        End Select
                    ' The same seven operations are applied to PositionSwitch alone. The other six
                    ' fields keep the values loaded for the team.
                    Case 3 '-------------------------------------------------------------------------------------------------------------------- Position Switching
                        Select Case Me.ComboBox_Methode_Team_Style.SelectedIndex
                            ' Subtraction on PositionSwitch: amount 5 takes 40 to 35.
                            Case 0 '     Increase    Decrease
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Offset_PositionSwitch = Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch")
                                ' Example: PositionSwitch 3 minus 5 gives -2, which is raised to 1
                                ' on the next line.
                                Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") = Offset_PositionSwitch - Me.NumericUpDown_Team_Style.Value
                                ' A PositionSwitch already at 0 becomes 1 here even when the
                                ' amount is 0.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") = 1
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Addition on PositionSwitch: amount 20 takes 40 to 60.
                            Case 1 '---------------------------------  Increase    Increase()
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Offset_PositionSwitch = Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch")
                                ' Example: PositionSwitch 90 plus 20 gives 110, which is cut to
                                ' 100 on the next line.
                                Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") = Offset_PositionSwitch + Me.NumericUpDown_Team_Style.Value
                                ' The test is strictly above 100, so 100 itself is kept.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") = 100
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Set on PositionSwitch: amount 75 stores 75 whatever the field held.
                            Case 2 '---------------------------------  Increase    Set
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Offset_PositionSwitch = Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch")
                                ' The amount is written with no range check in this method.
                                Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") = Me.NumericUpDown_Team_Style.Value
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Percentage decrease on PositionSwitch: it keeps (100 - amount)
                            ' percent of itself.
                            Case 3 '     Decrease %
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Offset_PositionSwitch = Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch")
                                ' Example: PositionSwitch 80 with 25 percent gives 80 - 20 = 60.
                                Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") = Offset_PositionSwitch - (Offset_PositionSwitch * NumericUpDown_Team_Style.Value) / 100
                                ' At 100 percent the result is 0, and this check raises it to 1.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") = 1
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Percentage increase on PositionSwitch: larger starting values rise
                            ' by more; for example, 20 percent adds 4 to 20 but 16 to 80.
                            Case 4 '     Increase %
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Offset_PositionSwitch = Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch")
                                ' Example: PositionSwitch 80 with 25 percent gives 100, which is
                                ' exactly the ceiling.
                                Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") = Offset_PositionSwitch + (Offset_PositionSwitch * NumericUpDown_Team_Style.Value) / 100
                                ' With 30 percent, 80 gives 104, which this check cuts to 100.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") = 100
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Cap on PositionSwitch: with amount 30, 45 becomes 30 and 30 stays
                            ' 30.
                            Case 5 '-------------------------------------  Decrease   Set
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Offset_PositionSwitch = Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch")
                                ' Caps PositionSwitch at the amount. Values at or below it are
                                ' saved unchanged.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") > Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") = Me.NumericUpDown_Team_Style.Value
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Minimum on PositionSwitch: with amount 30, 10 becomes 30 and 45
                            ' stays 45.
                            Case 6 '---------------------------------  Increase   Set
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Offset_PositionSwitch = Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch")
                                ' Lifts PositionSwitch to the amount. Values at or above it are
                                ' saved unchanged.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") < Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("PositionSwitch") = Me.NumericUpDown_Team_Style.Value
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                        End Select
                    ' The same seven operations are applied to AttackingStyle alone. The other six
                    ' fields keep the values loaded for the team.
                    Case 4 '-------------------------------------------------------------------------------------------------------------------- AttackingStyle style
                        Select Case Me.ComboBox_Methode_Team_Style.SelectedIndex
                            ' Subtraction on AttackingStyle: any amount at least as large as the
                            ' current value gives 0 or less, which ends at 1 after the floor
                            ' check.
                            Case 0 '     Increase    Decrease
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                AttackingStyle = Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle")
                                ' Example: AttackingStyle 45 minus 10 gives 35. Results below 1
                                ' are raised to 1 on the next line.
                                Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") = AttackingStyle - Me.NumericUpDown_Team_Style.Value
                                ' The test is strictly below 1, so a result of exactly 1 is kept.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") = 1
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Addition on AttackingStyle: any amount that takes the sum past 100
                            ' ends at 100 after the ceiling check.
                            Case 1 '---------------------------------  Increase    Increase()
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                AttackingStyle = Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle")
                                ' Example: AttackingStyle 45 plus 10 gives 55. Results above 100
                                ' are cut on the next line.
                                Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") = AttackingStyle + Me.NumericUpDown_Team_Style.Value
                                ' The test is strictly above 100, so exactly 100 is kept.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") = 100
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Set on AttackingStyle: amount 20 stores 20 whatever the field held.
                            Case 2 '---------------------------------  Increase    Set
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                AttackingStyle = Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle")
                                ' The amount is written with no range check in this method.
                                Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") = Me.NumericUpDown_Team_Style.Value
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Percentage decrease on AttackingStyle: the result can be fractional;
                            ' for example, 45 with 10 percent gives 40.5.
                            Case 3 '     Decrease %   Decrease %
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                AttackingStyle = Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle")
                                ' The parentheses differ from the other percentage lines, but the
                                ' value is the same, because the multiplication runs before the
                                ' division either way. Example: 50 with 20 percent gives 50 - 10 =
                                ' 40.
                                Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") = AttackingStyle - (AttackingStyle * NumericUpDown_Team_Style.Value / 100)
                                ' At 100 percent AttackingStyle becomes 0, and this check raises
                                ' it to 1.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") = 1
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Percentage increase on AttackingStyle: 80 with 30 percent gives 104.
                            Case 4 '     Increase %   Increase %
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                AttackingStyle = Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle")
                                ' The grouping matches the line above and gives the same value as
                                ' the other fields. Example: 50 with 20 percent gives 60.
                                Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") = AttackingStyle + (AttackingStyle * NumericUpDown_Team_Style.Value / 100)
                                ' A result such as 104 is cut to 100 here; exactly 100 is kept.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") = 100
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Cap on AttackingStyle: with amount 50, 70 becomes 50 and 50 stays
                            ' 50.
                            Case 5 '-------------------------------------  Decrease   Set
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                AttackingStyle = Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle")
                                ' Caps AttackingStyle at the amount. Values at or below it are
                                ' saved unchanged.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") > Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") = Me.NumericUpDown_Team_Style.Value
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Minimum on AttackingStyle: with amount 50, 20 becomes 50 and 70
                            ' stays 70.
                            Case 6 '---------------------------------  Increase   Set
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                AttackingStyle = Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle")
                                ' Lifts AttackingStyle to the amount. Values at or above it are
                                ' saved unchanged.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") < Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("AttackingStyle") = Me.NumericUpDown_Team_Style.Value
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                        End Select
                    ' The same seven operations are applied to Pressing alone. The other six
                    ' fields keep the values loaded for the team.
                    Case 5 '-----------------------------------------------------------------------------------------------------------------------Pressing
                        Select Case Me.ComboBox_Methode_Team_Style.SelectedIndex
                            ' Subtraction on Pressing: the same amount is removed whatever the
                            ' current value.
                            Case 0 '     Increase    Decrease
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Pressing = Main_Form.TableFormationTmp_2013.Rows(0)("Pressing")
                                ' Example: Pressing 60 minus 25 gives 35. Results below 1 are
                                ' raised to 1 on the next line.
                                Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") = Pressing - Me.NumericUpDown_Team_Style.Value
                                ' A result of 0 or less becomes 1; a result of 1 is kept.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") = 1
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Addition on Pressing: amount 0 leaves values up to 100 unchanged.
                            Case 1 '---------------------------------  Increase    Increase()
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Pressing = Main_Form.TableFormationTmp_2013.Rows(0)("Pressing")
                                ' Example: Pressing 85 plus 25 gives 110, which is cut to 100 on
                                ' the next line.
                                Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") = Pressing + Me.NumericUpDown_Team_Style.Value
                                ' Any sum above 100 becomes 100.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") = 100
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Set on Pressing: amount 65 stores 65 whatever the field held.
                            Case 2 '---------------------------------  Increase    Set
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Pressing = Main_Form.TableFormationTmp_2013.Rows(0)("Pressing")
                                ' The amount is written with no range check in this method.
                                Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") = Me.NumericUpDown_Team_Style.Value
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Percentage decrease on Pressing: it keeps (100 - amount) percent of
                            ' itself.
                            Case 3 '     Decrease %
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Pressing = Main_Form.TableFormationTmp_2013.Rows(0)("Pressing")
                                ' Example: Pressing 90 with 10 percent gives 90 - 9 = 81.
                                Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") = Pressing - (Pressing * NumericUpDown_Team_Style.Value) / 100
                                ' A field at 1 falls below 1 with any percentage above 0, and this
                                ' check raises it back to 1.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") = 1
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Percentage increase on Pressing: a field at 0 stays 0.
                            Case 4 '     Increase %
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Pressing = Main_Form.TableFormationTmp_2013.Rows(0)("Pressing")
                                ' Example: Pressing 90 with 10 percent gives 99.
                                Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") = Pressing + (Pressing * NumericUpDown_Team_Style.Value) / 100
                                ' Results above 100 are cut; exactly 100 is kept.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") = 100
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Cap on Pressing: with amount 70, 90 becomes 70 and 60 stays 60.
                            Case 5 '-------------------------------------  Decrease   Set
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Pressing = Main_Form.TableFormationTmp_2013.Rows(0)("Pressing")
                                ' Caps Pressing at the amount. Values at or below it are saved
                                ' unchanged.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") > Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") = Me.NumericUpDown_Team_Style.Value
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Minimum on Pressing: with amount 70, 60 becomes 70 and 90 stays 90.
                            Case 6 '---------------------------------  Increase   Set
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Pressing = Main_Form.TableFormationTmp_2013.Rows(0)("Pressing")
                                ' Lifts Pressing to the amount. Values at or above it are saved
                                ' unchanged.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") < Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("Pressing") = Me.NumericUpDown_Team_Style.Value
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                        End Select
                    ' The same seven operations are applied to DefensiveLine alone. The other six
                    ' fields keep the values loaded for the team.
                    Case 6 '------------------------------------------------------------------------------------------------------------------Defensive Line
                        Select Case Me.ComboBox_Methode_Team_Style.SelectedIndex
                            ' Subtraction on DefensiveLine: amount 20 takes 50 to 30.
                            Case 0 '     Increase    Decrease
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                DefensiveLine = Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine")
                                ' Example: DefensiveLine 10 minus 10 gives 0, which is raised to 1
                                ' on the next line.
                                Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") = DefensiveLine - Me.NumericUpDown_Team_Style.Value
                                ' The test is strictly below 1, so exactly 1 is kept.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") = 1
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Addition on DefensiveLine: amount 20 takes 95 to 115, which the
                            ' ceiling check then cuts to 100.
                            Case 1 '---------------------------------  Increase    Increase()
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                DefensiveLine = Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine")
                                ' Example: DefensiveLine 50 plus 10 gives 60. Results above 100
                                ' are cut on the next line.
                                Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") = DefensiveLine + Me.NumericUpDown_Team_Style.Value
                                ' The test is strictly above 100, so exactly 100 is kept.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") = 100
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Set on DefensiveLine: amount 35 stores 35 whatever the field held.
                            Case 2 '---------------------------------  Increase    Set
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                DefensiveLine = Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine")
                                ' The amount is written with no range check in this method.
                                Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") = Me.NumericUpDown_Team_Style.Value
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Percentage decrease on DefensiveLine: with 100 percent the result is
                            ' 0, which the floor check below raises to 1.
                            Case 3 '     Decrease %  
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                DefensiveLine = Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine")
                                ' Example: DefensiveLine 30 with 50 percent gives 30 - 15 = 15.
                                Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") = DefensiveLine - (DefensiveLine * NumericUpDown_Team_Style.Value) / 100
                                ' This check runs before the save, so in this branch the saved
                                ' DefensiveLine is at least 1.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") = 1
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Percentage increase on DefensiveLine: 80 with 50 percent gives 120,
                            ' which is cut to 100 below.
                            Case 4 '     Increase %
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                DefensiveLine = Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine")
                                ' Example: DefensiveLine 30 with 50 percent gives 45.
                                Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") = DefensiveLine + (DefensiveLine * NumericUpDown_Team_Style.Value) / 100
                                ' This check runs before the save, so in this branch the saved
                                ' DefensiveLine is at most 100.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") = 100
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Cap on DefensiveLine: with amount 40, 65 becomes 40 and 40 stays 40.
                            Case 5 '-------------------------------------  Decrease   Set
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                DefensiveLine = Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine")
                                ' Caps DefensiveLine at the amount. Values at or below it are
                                ' saved unchanged.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") > Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") = Me.NumericUpDown_Team_Style.Value
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Minimum on DefensiveLine: with amount 40, 15 becomes 40 and 65 stays
                            ' 65.
                            Case 6 '---------------------------------  Increase   Set
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                DefensiveLine = Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine")
                                ' Lifts DefensiveLine to the amount. Values at or above it are
                                ' saved unchanged.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") < Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("DefensiveLine") = Me.NumericUpDown_Team_Style.Value
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                        End Select
                    ' The same seven operations are applied to Compactness alone. The other six
                    ' fields keep the values loaded for the team.
                    Case 7 '--------------------------------------------------------------------------------------------------------------------Compactness
                        Select Case Me.ComboBox_Methode_Team_Style.SelectedIndex
                            ' Subtraction on Compactness: amount 50 takes 30 to -20, which the
                            ' floor check then raises to 1.
                            Case 0 '     Increase    Decrease
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Compactness = Main_Form.TableFormationTmp_2013.Rows(0)("Compactness")
                                ' Example: Compactness 40 minus 15 gives 25. Results below 1 are
                                ' raised to 1 on the next line.
                                Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") = Compactness - Me.NumericUpDown_Team_Style.Value
                                ' The test is strictly below 1, so 1 is kept.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") = 1
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Addition on Compactness: amount 15 takes 40 to 55.
                            Case 1 '---------------------------------  Increase    Increase()
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Compactness = Main_Form.TableFormationTmp_2013.Rows(0)("Compactness")
                                ' Example: Compactness 90 plus 15 gives 105, which is cut to 100
                                ' on the next line.
                                Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") = Compactness + Me.NumericUpDown_Team_Style.Value
                                ' The test is strictly above 100, so 100 is kept.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") = 100
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Set on Compactness: amount 45 stores 45 whatever the field held.
                            Case 2 '---------------------------------  Increase    Set
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Compactness = Main_Form.TableFormationTmp_2013.Rows(0)("Compactness")
                                ' The amount is written with no range check in this method.
                                Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") = Me.NumericUpDown_Team_Style.Value
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Percentage decrease on Compactness: it keeps (100 - amount) percent
                            ' of itself.
                            Case 3 '     Decrease %  
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Compactness = Main_Form.TableFormationTmp_2013.Rows(0)("Compactness")
                                ' Example: Compactness 25 with 10 percent gives 25 - 2.5 = 22.5, a
                                ' fractional Decimal passed to the row as it is.
                                Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") = Compactness - (Compactness * NumericUpDown_Team_Style.Value) / 100
                                ' At 100 percent Compactness becomes 0, and this check raises it
                                ' to 1.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") < 1 Then Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") = 1
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Percentage increase on Compactness: a field at 0 stays 0.
                            Case 4 '     Increase %  
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Compactness = Main_Form.TableFormationTmp_2013.Rows(0)("Compactness")
                                ' Example: Compactness 25 with 10 percent gives 27.5. Results
                                ' above 100 are cut on the next line.
                                Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") = Compactness + (Compactness * NumericUpDown_Team_Style.Value) / 100
                                ' With 20 percent, 90 gives 108, which this check cuts to 100.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") > 100 Then Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") = 100
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Cap on Compactness: with amount 55, 80 becomes 55 and 30 stays 30.
                            Case 5 '-------------------------------------  Decrease   Set
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Compactness = Main_Form.TableFormationTmp_2013.Rows(0)("Compactness")
                                ' Caps Compactness at the amount. Values at or below it are saved
                                ' unchanged.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") > Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") = Me.NumericUpDown_Team_Style.Value
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                            ' Minimum on Compactness: with amount 55, 30 becomes 55 and 80 stays
                            ' 80.
                            Case 6 '---------------------------------  Increase   Set
                                Teams_Form.ChargerTeamdansTableFormationTMP(SelectedTeam)
                                Compactness = Main_Form.TableFormationTmp_2013.Rows(0)("Compactness")
                                ' Lifts Compactness to the amount. Values at or above it are saved
                                ' unchanged.
                                If Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") < Me.NumericUpDown_Team_Style.Value Then Main_Form.TableFormationTmp_2013.Rows(0)("Compactness") = Me.NumericUpDown_Team_Style.Value
                                Select Case EDIT_MODE
                                    Case "DB_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "KITSERVER_MODE"
                                        Teams_Form.Save_Tactics_Data_DB(SelectedTeam)
                                    Case "OF_MODE"
                                        Teams_Form.Save_Tactics_Data_OF(SelectedTeam)
                                End Select
                        End Select

                End Select
                ' Shown after every pass through the team range, including when the field or
                ' method index matched no case and nothing was written.
                MessageBox.Show("Done !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' This last index has no editing path here: nothing is loaded, changed or saved.
            Case NB_Max_Teams_OF_2013
                ' MessageBox.Show is modal and returns only when OK is pressed, after which the
                ' handler ends.
                MessageBox.Show("Not implemented yet !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Select

    End Sub

 
End Class

Partial Public Class Transfers_2013_Form
    Inherits Form

    ''' <summary>
    ''' Copies one team's temporary formation table into that team's formation record, then writes
    ''' the record into the shared formations buffer. SI4 is a row index into Table_Teams_2013, not
    ''' a team ID. TableFormationTmp_OF2_2013 must hold at least 11 rows. Row 0 is the goalkeeper
    ''' and rows 1 to 10 are players 2 to 11; rows past 10 are never read. With fewer rows a Rows(n)
    ''' lookup throws before the BlockCopy runs, so the shared buffer keeps its old bytes for this
    ''' team.
    ''' </summary>
    Private Sub Save_FormationTmp_Data_OF2_2013(ByVal SI4 As Integer)
        ' The ID cell is converted implicitly to Integer. This team ID, not SI4, is what
        ' Find_Index_Formation looks up.
        Dim TeamID As Integer = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(SI4).Item("ID")
        ' An empty result means this team has no formation record, and the whole save is skipped
        ' without any error.
        If Find_Index_Formation(TeamID) <> "" Then
            ' The lookup runs again and its result is converted to Integer. That one number both
            ' picks the record in formation_OF2013 and places it in the buffer, so both arrays
            ' must share the same team numbering.
            Dim Team_Index As Integer = Find_Index_Formation(TeamID)
            ' This must stay before every field assignment below so they go to this team's record.
            ' The BlockCopy at the end reads formation_OF2013(Team_Index), not form13_OF.
            Parametres_2013.form13_OF.formationData = Parametres_2013.formation_OF2013(Team_Index)
            ' The record's X field takes the table's PlayerPositionY_PT1 column, and the Y fields
            ' further down take PlayerPositionX_PT1. This crossing holds for all ten outfield
            ' players in every one of the four sets. A change to how one axis maps must therefore
            ' be made in all four sets, or the sets will stop storing coordinates the same way.
            Parametres_2013.form13_OF.PlayerPosition2X = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPositionY_PT1")
            ' The player number is the row index plus one. Rows(2) feeds PlayerPosition3X, and
            ' Rows(9) feeds PlayerPosition10X. Inserting, removing or reordering a row in the
            ' temporary table moves every later player to a different record field, so the table's
            ' row order must match this layout.
            Parametres_2013.form13_OF.PlayerPosition3X = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPositionY_PT1")
            ' Item returns Object, so each assignment converts the cell to the field's type at run
            ' time. A cell that cannot be converted, such as DBNull for a numeric field, throws
            ' InvalidCastException. A value outside the field's range throws OverflowException.
            ' Either one ends the method before the BlockCopy at the end.
            Parametres_2013.form13_OF.PlayerPosition4X = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPositionY_PT1")
            ' If an assignment throws partway through, the fields already written keep their new
            ' values in the record. The shared buffer still holds the old bytes for this team, so
            ' the two can disagree until the next save that succeeds.
            Parametres_2013.form13_OF.PlayerPosition5X = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPositionY_PT1")
            ' Each line looks up Main_Form and the table again, and nothing is cached in a local.
            ' Every value therefore comes from whatever TableFormationTmp_OF2_2013 holds when that
            ' line runs.
            Parametres_2013.form13_OF.PlayerPosition6X = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPositionY_PT1")
            ' Row 6 is player 7. The pattern field number equals row plus one holds on every line
            ' in this block.
            Parametres_2013.form13_OF.PlayerPosition7X = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPositionY_PT1")
            ' Row 7 becomes PlayerPosition8X. Only the record's X fields are filled in this run of
            ' lines, from the Y column.
            Parametres_2013.form13_OF.PlayerPosition8X = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPositionY_PT1")
            Parametres_2013.form13_OF.PlayerPosition9X = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPositionY_PT1")
            ' Row 9 becomes PlayerPosition10X, the second-to-last outfield player in set 1.
            Parametres_2013.form13_OF.PlayerPosition10X = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPositionY_PT1")
            ' Rows(10) is the highest row index read anywhere in this method. This is why the
            ' table needs at least 11 rows, and why a row 11 or later never reaches the record.
            Parametres_2013.form13_OF.PlayerPosition11X = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPositionY_PT1")
            ' The Y fields start here. They go over the same rows 1 to 10 again, but this time
            ' they read the table's PlayerPositionX_PT1 column. Row 1 feeds PlayerPosition2Y.
            Parametres_2013.form13_OF.PlayerPosition2Y = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPositionX_PT1")
            ' Row 2 again, now its X column into the record's Y field for player 3. That row's Y
            ' column already went to PlayerPosition3X.
            Parametres_2013.form13_OF.PlayerPosition3Y = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPositionX_PT1")
            Parametres_2013.form13_OF.PlayerPosition4Y = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPositionX_PT1")
            Parametres_2013.form13_OF.PlayerPosition5Y = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPositionX_PT1")
            ' Row 5's X column becomes PlayerPosition6Y, matching the PlayerPosition6X assignment
            ' in the block above.
            Parametres_2013.form13_OF.PlayerPosition6Y = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPositionX_PT1")
            Parametres_2013.form13_OF.PlayerPosition7Y = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPositionX_PT1")
            Parametres_2013.form13_OF.PlayerPosition8Y = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPositionX_PT1")
            Parametres_2013.form13_OF.PlayerPosition9Y = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPositionX_PT1")
            Parametres_2013.form13_OF.PlayerPosition10Y = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPositionX_PT1")
            ' When this line finishes, set 1 has 20 coordinates written: one X and one Y for each
            ' of the ten outfield players.
            Parametres_2013.form13_OF.PlayerPosition11Y = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPositionX_PT1")
            ' Roles for set 1 come from PlayerPosition_PT1. Row 0's role is the only value written
            ' for the goalkeeper in each set.
            Parametres_2013.form13_OF.PlayerPositionGK = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(0).Item("PlayerPosition_PT1")
            ' Outfield roles have field names with no X or Y letter. Each one comes from the same
            ' row as that player's coordinates, so Rows(1) gives PlayerPosition2.
            Parametres_2013.form13_OF.PlayerPosition2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPosition_PT1")
            Parametres_2013.form13_OF.PlayerPosition3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPosition_PT1")
            Parametres_2013.form13_OF.PlayerPosition4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPosition_PT1")
            Parametres_2013.form13_OF.PlayerPosition5 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPosition_PT1")
            ' Row 5's role goes to PlayerPosition6. The role, X and Y for one player always come
            ' from a single row.
            Parametres_2013.form13_OF.PlayerPosition6 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPosition_PT1")
            Parametres_2013.form13_OF.PlayerPosition7 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPosition_PT1")
            Parametres_2013.form13_OF.PlayerPosition8 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPosition_PT1")
            Parametres_2013.form13_OF.PlayerPosition9 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPosition_PT1")
            Parametres_2013.form13_OF.PlayerPosition10 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPosition_PT1")
            ' This closes set 1 with 31 values: ten X, ten Y and eleven roles, counting the
            ' goalkeeper. Each of the four sets writes the same 31.
            Parametres_2013.form13_OF.PlayerPosition11 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPosition_PT1")
            ' Tactic set 2, with the same row and X/Y layout as set 1. Here the record fields
            ' carry the _PT2 suffix, while set 1's fields have no suffix.
            Parametres_2013.form13_OF.PlayerPosition2X_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPositionY_PT2")
            ' Rows(2) with column PlayerPositionY_PT2 fills PlayerPosition3X_PT2. A column name
            ' that is missing from the table makes Item throw ArgumentException, so the table
            ' needs all four _PT column groups even for sets that were not edited.
            Parametres_2013.form13_OF.PlayerPosition3X_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPositionY_PT2")
            Parametres_2013.form13_OF.PlayerPosition4X_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPositionY_PT2")
            Parametres_2013.form13_OF.PlayerPosition5X_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPositionY_PT2")
            ' Row 5 becomes player 6's X in set 2. This field is separate from PlayerPosition6X in
            ' set 1, so a change in one set does not alter the other.
            Parametres_2013.form13_OF.PlayerPosition6X_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPositionY_PT2")
            Parametres_2013.form13_OF.PlayerPosition7X_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPositionY_PT2")
            Parametres_2013.form13_OF.PlayerPosition8X_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPositionY_PT2")
            Parametres_2013.form13_OF.PlayerPosition9X_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPositionY_PT2")
            ' Row 9 becomes PlayerPosition10X_PT2, with the same row-to-player shift as set 1.
            Parametres_2013.form13_OF.PlayerPosition10X_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPositionY_PT2")
            Parametres_2013.form13_OF.PlayerPosition11X_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPositionY_PT2")
            ' As in set 1, set 2's Y fields read the table's PlayerPositionX_PT2 column. Row 1
            ' feeds PlayerPosition2Y_PT2.
            Parametres_2013.form13_OF.PlayerPosition2Y_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPositionX_PT2")
            Parametres_2013.form13_OF.PlayerPosition3Y_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPositionX_PT2")
            Parametres_2013.form13_OF.PlayerPosition4Y_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPositionX_PT2")
            Parametres_2013.form13_OF.PlayerPosition5Y_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPositionX_PT2")
            ' Row 5's X_PT2 column becomes PlayerPosition6Y_PT2.
            Parametres_2013.form13_OF.PlayerPosition6Y_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPositionX_PT2")
            Parametres_2013.form13_OF.PlayerPosition7Y_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPositionX_PT2")
            Parametres_2013.form13_OF.PlayerPosition8Y_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPositionX_PT2")
            Parametres_2013.form13_OF.PlayerPosition9Y_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPositionX_PT2")
            Parametres_2013.form13_OF.PlayerPosition10Y_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPositionX_PT2")
            ' Row 10 is the last row used for coordinates in set 2 as well. Set 2 now has its 20
            ' coordinates.
            Parametres_2013.form13_OF.PlayerPosition11Y_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPositionX_PT2")
            ' In set 2 the suffix comes after GK in the field name, as in PlayerPositionGK_PT2.
            ' The value is still read from row 0.
            Parametres_2013.form13_OF.PlayerPositionGK_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(0).Item("PlayerPosition_PT2")
            ' Set 2's outfield roles come from PlayerPosition_PT2, row by row, as in set 1.
            Parametres_2013.form13_OF.PlayerPosition2_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPosition_PT2")
            Parametres_2013.form13_OF.PlayerPosition3_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPosition_PT2")
            Parametres_2013.form13_OF.PlayerPosition4_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPosition_PT2")
            Parametres_2013.form13_OF.PlayerPosition5_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPosition_PT2")
            Parametres_2013.form13_OF.PlayerPosition6_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPosition_PT2")
            ' Row 7's PT2 role becomes PlayerPosition8_PT2.
            Parametres_2013.form13_OF.PlayerPosition7_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPosition_PT2")
            Parametres_2013.form13_OF.PlayerPosition8_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPosition_PT2")
            Parametres_2013.form13_OF.PlayerPosition9_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPosition_PT2")
            Parametres_2013.form13_OF.PlayerPosition10_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPosition_PT2")
            ' This is the last of set 2's 31 values. Sets 1 and 2 are now both written into the
            ' record.
            Parametres_2013.form13_OF.PlayerPosition11_PT2 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPosition_PT2")
            ' Tactic set 3, same layout as set 1, using _PT3 fields and columns.
            Parametres_2013.form13_OF.PlayerPosition2X_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPositionY_PT3")
            ' Set 3 starts with player 3's X from Rows(2), column PlayerPositionY_PT3. It uses the
            ' same row mapping and the same crossed axes as sets 1 and 2.
            Parametres_2013.form13_OF.PlayerPosition3X_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPositionY_PT3")
            Parametres_2013.form13_OF.PlayerPosition4X_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPositionY_PT3")
            Parametres_2013.form13_OF.PlayerPosition5X_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPositionY_PT3")
            Parametres_2013.form13_OF.PlayerPosition6X_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPositionY_PT3")
            ' Row 6 becomes PlayerPosition7X_PT3.
            Parametres_2013.form13_OF.PlayerPosition7X_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPositionY_PT3")
            Parametres_2013.form13_OF.PlayerPosition8X_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPositionY_PT3")
            Parametres_2013.form13_OF.PlayerPosition9X_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPositionY_PT3")
            Parametres_2013.form13_OF.PlayerPosition10X_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPositionY_PT3")
            ' Row 10 becomes PlayerPosition11X_PT3, the last X field in set 3.
            Parametres_2013.form13_OF.PlayerPosition11X_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPositionY_PT3")
            ' Set 3's Y fields come from the table's PlayerPositionX_PT3 column, starting with row
            ' 1 into PlayerPosition2Y_PT3.
            Parametres_2013.form13_OF.PlayerPosition2Y_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPositionX_PT3")
            Parametres_2013.form13_OF.PlayerPosition3Y_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPositionX_PT3")
            Parametres_2013.form13_OF.PlayerPosition4Y_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPositionX_PT3")
            Parametres_2013.form13_OF.PlayerPosition5Y_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPositionX_PT3")
            Parametres_2013.form13_OF.PlayerPosition6Y_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPositionX_PT3")
            ' Row 6's X_PT3 column becomes PlayerPosition7Y_PT3.
            Parametres_2013.form13_OF.PlayerPosition7Y_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPositionX_PT3")
            Parametres_2013.form13_OF.PlayerPosition8Y_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPositionX_PT3")
            Parametres_2013.form13_OF.PlayerPosition9Y_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPositionX_PT3")
            Parametres_2013.form13_OF.PlayerPosition10Y_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPositionX_PT3")
            ' Set 3's 20 coordinates are complete after this line.
            Parametres_2013.form13_OF.PlayerPosition11Y_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPositionX_PT3")
            ' The goalkeeper role for set 3 comes from row 0, column PlayerPosition_PT3.
            Parametres_2013.form13_OF.PlayerPositionGK_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(0).Item("PlayerPosition_PT3")
            Parametres_2013.form13_OF.PlayerPosition2_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPosition_PT3")
            Parametres_2013.form13_OF.PlayerPosition3_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPosition_PT3")
            Parametres_2013.form13_OF.PlayerPosition4_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPosition_PT3")
            Parametres_2013.form13_OF.PlayerPosition5_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPosition_PT3")
            ' Row 5's role in PT3 becomes PlayerPosition6_PT3.
            Parametres_2013.form13_OF.PlayerPosition6_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPosition_PT3")
            Parametres_2013.form13_OF.PlayerPosition7_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPosition_PT3")
            Parametres_2013.form13_OF.PlayerPosition8_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPosition_PT3")
            Parametres_2013.form13_OF.PlayerPosition9_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPosition_PT3")
            Parametres_2013.form13_OF.PlayerPosition10_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPosition_PT3")
            ' This ends set 3. 93 of the 124 field values are now written.
            Parametres_2013.form13_OF.PlayerPosition11_PT3 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPosition_PT3")
            ' Tactic set 4, same layout as set 1, using _PT4 fields and columns.
            Parametres_2013.form13_OF.PlayerPosition2X_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPositionY_PT4")
            ' Set 4 is the last set, with the same mapping as the others. Rows(2) with column
            ' PlayerPositionY_PT4 fills PlayerPosition3X_PT4.
            Parametres_2013.form13_OF.PlayerPosition3X_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPositionY_PT4")
            Parametres_2013.form13_OF.PlayerPosition4X_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPositionY_PT4")
            Parametres_2013.form13_OF.PlayerPosition5X_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPositionY_PT4")
            Parametres_2013.form13_OF.PlayerPosition6X_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPositionY_PT4")
            ' Row 6 becomes PlayerPosition7X_PT4.
            Parametres_2013.form13_OF.PlayerPosition7X_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPositionY_PT4")
            Parametres_2013.form13_OF.PlayerPosition8X_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPositionY_PT4")
            Parametres_2013.form13_OF.PlayerPosition9X_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPositionY_PT4")
            Parametres_2013.form13_OF.PlayerPosition10X_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPositionY_PT4")
            ' Row 10 becomes PlayerPosition11X_PT4.
            Parametres_2013.form13_OF.PlayerPosition11X_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPositionY_PT4")
            ' Set 4's Y fields read PlayerPositionX_PT4, starting with row 1 into
            ' PlayerPosition2Y_PT4.
            Parametres_2013.form13_OF.PlayerPosition2Y_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPositionX_PT4")
            Parametres_2013.form13_OF.PlayerPosition3Y_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPositionX_PT4")
            Parametres_2013.form13_OF.PlayerPosition4Y_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPositionX_PT4")
            Parametres_2013.form13_OF.PlayerPosition5Y_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPositionX_PT4")
            Parametres_2013.form13_OF.PlayerPosition6Y_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPositionX_PT4")
            ' Row 6's X_PT4 column becomes PlayerPosition7Y_PT4.
            Parametres_2013.form13_OF.PlayerPosition7Y_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPositionX_PT4")
            Parametres_2013.form13_OF.PlayerPosition8Y_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPositionX_PT4")
            Parametres_2013.form13_OF.PlayerPosition9Y_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPositionX_PT4")
            Parametres_2013.form13_OF.PlayerPosition10Y_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPositionX_PT4")
            ' This completes set 4's 20 coordinates.
            Parametres_2013.form13_OF.PlayerPosition11Y_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPositionX_PT4")
            ' The goalkeeper role for set 4 comes from row 0, the last time row 0 is read.
            Parametres_2013.form13_OF.PlayerPositionGK_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(0).Item("PlayerPosition_PT4")
            Parametres_2013.form13_OF.PlayerPosition2_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPosition_PT4")
            Parametres_2013.form13_OF.PlayerPosition3_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPosition_PT4")
            Parametres_2013.form13_OF.PlayerPosition4_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPosition_PT4")
            Parametres_2013.form13_OF.PlayerPosition5_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPosition_PT4")
            ' Row 5's PT4 role becomes PlayerPosition6_PT4.
            Parametres_2013.form13_OF.PlayerPosition6_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPosition_PT4")
            Parametres_2013.form13_OF.PlayerPosition7_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPosition_PT4")
            Parametres_2013.form13_OF.PlayerPosition8_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPosition_PT4")
            Parametres_2013.form13_OF.PlayerPosition9_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPosition_PT4")
            Parametres_2013.form13_OF.PlayerPosition10_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPosition_PT4")
            ' This is the last of the 124 assignments: 31 for each of the four sets. Only if every
            ' one of them succeeds does the BlockCopy below run, which makes the edits visible in
            ' the shared buffer.
            Parametres_2013.form13_OF.PlayerPosition11_PT4 = Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPosition_PT4")
            ' Writes the whole record into this team's slot of the shared buffer, with offsets in
            ' bytes. Slot n starts at n × Data_Formations_Lenght_2013, so Team_Index 3 starts
            ' right after the bytes of slots 0, 1 and 2, and no other team's slot is touched.
            ' BlockCopy throws ArgumentException if the record is shorter than
            ' Data_Formations_Lenght_2013 or the buffer ends before the slot does. A longer record
            ' is cut to that length. Both arrays must have primitive element types.
            Buffer.BlockCopy(Parametres_2013.formation_OF2013(Team_Index), 0, Parametres_2013.Formations_Data_OF2013, Parametres_2013.Data_Formations_Lenght_2013 * Team_Index, Parametres_2013.Data_Formations_Lenght_2013)
        End If

    End Sub
End Class

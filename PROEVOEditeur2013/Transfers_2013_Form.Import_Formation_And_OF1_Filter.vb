' Fills a temporary formation import table from one team's stored formation, and filters the first
' team list by index range when a filter is picked in a combo box. The first method turns a row of
' Main_Form.Table_Teams_2013_OF2 into a team ID and looks that ID up through PES2013_OF2. It loads
' the matching formation_OF2_2013 entry into the shared form13_OF object and then reads that
' object's properties into rows 0 to 10 of Main_Form.TableFormationTMPImport_OF2_2013, in four
' sets of columns with suffixes PT1 to PT4. The order matters: formationData must be assigned
' before any property of form13_OF is read. The combo box handler maps each filter position to a
' call of Tri_All_Teams_OF1_2013 or Tri_Teams_OF1_2013 with a fixed pair of team indices.
Imports PROEVOEditeur2013.Language
Imports PROEVOEditeur2013.Parametres_2013
Imports System.Drawing.Imaging

Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SI4 is a row position in Main_Form.Table_Teams_2013_OF2, not a team ID, and the ID is read
    ''' from that row's "ID" column. Only the cells of TableFormationTMPImport_OF2_2013 that are
    ''' assigned here change. If no formation is found for the team, the table keeps whatever the
    ''' previous call or other code left in it. The import table must already hold at least 11 rows,
    ''' or indexing Rows(10) fails.
    ''' </summary>
    Private Sub Lire_FormationTmp_Data_TMPImport_OF2_2013(ByVal SI4 As Integer)

        ' The "ID" cell is converted to Integer when it is assigned, so a DBNull or non-numeric
        ' value in that cell raises an error before any lookup is made.
        Dim TEAM_ID As Integer = Main_Form.Table_Teams_2013_OF2.Rows(SI4)("ID")


        ' The lookup returns a string, and an empty string means no formation entry exists for
        ' this team ID, so the whole copy is skipped. The same lookup runs again on the next line
        ' rather than being stored, so both calls must give the same result for the same ID.
        If PES2013_OF2.Find_Index_Formation_OF2_2013(TEAM_ID) <> "" Then

            ' The returned text is turned into an index into formation_OF2_2013 with CInt. For
            ' example, a lookup result of "12" selects formation_OF2_2013(12).
            Dim P_ID As Integer = CInt(PES2013_OF2.Find_Index_Formation_OF2_2013(TEAM_ID))

            ' This sets the record that every form13_OF property read below is taken from. Without
            ' this step, those reads would return whatever formation was loaded into form13_OF
            ' last, possibly from another team.
            form13_OF.formationData = formation_OF2_2013(P_ID)

            ' Rows 1 to 10 correspond to players 2 to 11, so Rows(n) takes the values of player
            ' n+1. Row 0 holds the goalkeeper and gets no coordinates, only a position value
            ' further down. The table's X columns take the object's Y properties, and the Y
            ' columns below take the X properties. That pairing is the same in all four sets, so a
            ' change to one set should be mirrored in the others.
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(1)("PlayerPositionX_PT1") = form13_OF.PlayerPosition2Y
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(2)("PlayerPositionX_PT1") = form13_OF.PlayerPosition3Y
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(3)("PlayerPositionX_PT1") = form13_OF.PlayerPosition4Y
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(4)("PlayerPositionX_PT1") = form13_OF.PlayerPosition5Y
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(5)("PlayerPositionX_PT1") = form13_OF.PlayerPosition6Y
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(6)("PlayerPositionX_PT1") = form13_OF.PlayerPosition7Y
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(7)("PlayerPositionX_PT1") = form13_OF.PlayerPosition8Y
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(8)("PlayerPositionX_PT1") = form13_OF.PlayerPosition9Y
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(9)("PlayerPositionX_PT1") = form13_OF.PlayerPosition10Y
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(10)("PlayerPositionX_PT1") = form13_OF.PlayerPosition11Y

            ' This block is the mirror of the one above: each PlayerPositionY_PT1 cell takes the
            ' object's X value for the same player. Row 0 is again left untouched.
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(1)("PlayerPositionY_PT1") = form13_OF.PlayerPosition2X
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(2)("PlayerPositionY_PT1") = form13_OF.PlayerPosition3X
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(3)("PlayerPositionY_PT1") = form13_OF.PlayerPosition4X
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(4)("PlayerPositionY_PT1") = form13_OF.PlayerPosition5X
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(5)("PlayerPositionY_PT1") = form13_OF.PlayerPosition6X
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(6)("PlayerPositionY_PT1") = form13_OF.PlayerPosition7X
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(7)("PlayerPositionY_PT1") = form13_OF.PlayerPosition8X
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(8)("PlayerPositionY_PT1") = form13_OF.PlayerPosition9X
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(9)("PlayerPositionY_PT1") = form13_OF.PlayerPosition10X
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(10)("PlayerPositionY_PT1") = form13_OF.PlayerPosition11X

            ' The position value is the only PT1 column written for row 0, from PlayerPositionGK.
            ' Rows 1 to 10 take PlayerPosition2 to PlayerPosition11, so all eleven rows get a
            ' position in this set.
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(0)("PlayerPosition_PT1") = form13_OF.PlayerPositionGK
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(1)("PlayerPosition_PT1") = form13_OF.PlayerPosition2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(2)("PlayerPosition_PT1") = form13_OF.PlayerPosition3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(3)("PlayerPosition_PT1") = form13_OF.PlayerPosition4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(4)("PlayerPosition_PT1") = form13_OF.PlayerPosition5
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(5)("PlayerPosition_PT1") = form13_OF.PlayerPosition6
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(6)("PlayerPosition_PT1") = form13_OF.PlayerPosition7
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(7)("PlayerPosition_PT1") = form13_OF.PlayerPosition8
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(8)("PlayerPosition_PT1") = form13_OF.PlayerPosition9
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(9)("PlayerPosition_PT1") = form13_OF.PlayerPosition10
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(10)("PlayerPosition_PT1") = form13_OF.PlayerPosition11

            ' The second set repeats the PT1 layout exactly, reading the _PT2 variants of the same
            ' properties into the _PT2 columns. The row-to-player offset is the same: row 1 is
            ' player 2 and row 10 is player 11, with the X and Y pairing swapped as before.
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(1)("PlayerPositionX_PT2") = form13_OF.PlayerPosition2Y_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(2)("PlayerPositionX_PT2") = form13_OF.PlayerPosition3Y_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(3)("PlayerPositionX_PT2") = form13_OF.PlayerPosition4Y_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(4)("PlayerPositionX_PT2") = form13_OF.PlayerPosition5Y_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(5)("PlayerPositionX_PT2") = form13_OF.PlayerPosition6Y_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(6)("PlayerPositionX_PT2") = form13_OF.PlayerPosition7Y_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(7)("PlayerPositionX_PT2") = form13_OF.PlayerPosition8Y_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(8)("PlayerPositionX_PT2") = form13_OF.PlayerPosition9Y_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(9)("PlayerPositionX_PT2") = form13_OF.PlayerPosition10Y_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(10)("PlayerPositionX_PT2") = form13_OF.PlayerPosition11Y_PT2

            Main_Form.TableFormationTMPImport_OF2_2013.Rows(1)("PlayerPositionY_PT2") = form13_OF.PlayerPosition2X_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(2)("PlayerPositionY_PT2") = form13_OF.PlayerPosition3X_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(3)("PlayerPositionY_PT2") = form13_OF.PlayerPosition4X_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(4)("PlayerPositionY_PT2") = form13_OF.PlayerPosition5X_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(5)("PlayerPositionY_PT2") = form13_OF.PlayerPosition6X_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(6)("PlayerPositionY_PT2") = form13_OF.PlayerPosition7X_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(7)("PlayerPositionY_PT2") = form13_OF.PlayerPosition8X_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(8)("PlayerPositionY_PT2") = form13_OF.PlayerPosition9X_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(9)("PlayerPositionY_PT2") = form13_OF.PlayerPosition10X_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(10)("PlayerPositionY_PT2") = form13_OF.PlayerPosition11X_PT2

            ' As in the first set, row 0 takes the goalkeeper value PlayerPositionGK_PT2, and only
            ' this column of the set is written for it.
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(0)("PlayerPosition_PT2") = form13_OF.PlayerPositionGK_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(1)("PlayerPosition_PT2") = form13_OF.PlayerPosition2_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(2)("PlayerPosition_PT2") = form13_OF.PlayerPosition3_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(3)("PlayerPosition_PT2") = form13_OF.PlayerPosition4_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(4)("PlayerPosition_PT2") = form13_OF.PlayerPosition5_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(5)("PlayerPosition_PT2") = form13_OF.PlayerPosition6_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(6)("PlayerPosition_PT2") = form13_OF.PlayerPosition7_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(7)("PlayerPosition_PT2") = form13_OF.PlayerPosition8_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(8)("PlayerPosition_PT2") = form13_OF.PlayerPosition9_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(9)("PlayerPosition_PT2") = form13_OF.PlayerPosition10_PT2
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(10)("PlayerPosition_PT2") = form13_OF.PlayerPosition11_PT2

            ' The third set uses the _PT3 properties and columns, with the same row offset and the
            ' same X and Y pairing as the earlier sets.
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(1)("PlayerPositionX_PT3") = form13_OF.PlayerPosition2Y_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(2)("PlayerPositionX_PT3") = form13_OF.PlayerPosition3Y_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(3)("PlayerPositionX_PT3") = form13_OF.PlayerPosition4Y_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(4)("PlayerPositionX_PT3") = form13_OF.PlayerPosition5Y_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(5)("PlayerPositionX_PT3") = form13_OF.PlayerPosition6Y_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(6)("PlayerPositionX_PT3") = form13_OF.PlayerPosition7Y_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(7)("PlayerPositionX_PT3") = form13_OF.PlayerPosition8Y_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(8)("PlayerPositionX_PT3") = form13_OF.PlayerPosition9Y_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(9)("PlayerPositionX_PT3") = form13_OF.PlayerPosition10Y_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(10)("PlayerPositionX_PT3") = form13_OF.PlayerPosition11Y_PT3

            Main_Form.TableFormationTMPImport_OF2_2013.Rows(1)("PlayerPositionY_PT3") = form13_OF.PlayerPosition2X_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(2)("PlayerPositionY_PT3") = form13_OF.PlayerPosition3X_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(3)("PlayerPositionY_PT3") = form13_OF.PlayerPosition4X_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(4)("PlayerPositionY_PT3") = form13_OF.PlayerPosition5X_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(5)("PlayerPositionY_PT3") = form13_OF.PlayerPosition6X_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(6)("PlayerPositionY_PT3") = form13_OF.PlayerPosition7X_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(7)("PlayerPositionY_PT3") = form13_OF.PlayerPosition8X_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(8)("PlayerPositionY_PT3") = form13_OF.PlayerPosition9X_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(9)("PlayerPositionY_PT3") = form13_OF.PlayerPosition10X_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(10)("PlayerPositionY_PT3") = form13_OF.PlayerPosition11X_PT3

            ' The goalkeeper row gets only its PT3 position value here, matching how rows 0 are
            ' handled in the other sets.
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(0)("PlayerPosition_PT3") = form13_OF.PlayerPositionGK_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(1)("PlayerPosition_PT3") = form13_OF.PlayerPosition2_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(2)("PlayerPosition_PT3") = form13_OF.PlayerPosition3_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(3)("PlayerPosition_PT3") = form13_OF.PlayerPosition4_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(4)("PlayerPosition_PT3") = form13_OF.PlayerPosition5_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(5)("PlayerPosition_PT3") = form13_OF.PlayerPosition6_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(6)("PlayerPosition_PT3") = form13_OF.PlayerPosition7_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(7)("PlayerPosition_PT3") = form13_OF.PlayerPosition8_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(8)("PlayerPosition_PT3") = form13_OF.PlayerPosition9_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(9)("PlayerPosition_PT3") = form13_OF.PlayerPosition10_PT3
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(10)("PlayerPosition_PT3") = form13_OF.PlayerPosition11_PT3

            ' The fourth and last set uses the _PT4 properties and columns. After this block,
            ' every cell written by the method comes from the single formation record chosen by
            ' P_ID.
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(1)("PlayerPositionX_PT4") = form13_OF.PlayerPosition2Y_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(2)("PlayerPositionX_PT4") = form13_OF.PlayerPosition3Y_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(3)("PlayerPositionX_PT4") = form13_OF.PlayerPosition4Y_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(4)("PlayerPositionX_PT4") = form13_OF.PlayerPosition5Y_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(5)("PlayerPositionX_PT4") = form13_OF.PlayerPosition6Y_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(6)("PlayerPositionX_PT4") = form13_OF.PlayerPosition7Y_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(7)("PlayerPositionX_PT4") = form13_OF.PlayerPosition8Y_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(8)("PlayerPositionX_PT4") = form13_OF.PlayerPosition9Y_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(9)("PlayerPositionX_PT4") = form13_OF.PlayerPosition10Y_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(10)("PlayerPositionX_PT4") = form13_OF.PlayerPosition11Y_PT4


            Main_Form.TableFormationTMPImport_OF2_2013.Rows(1)("PlayerPositionY_PT4") = form13_OF.PlayerPosition2X_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(2)("PlayerPositionY_PT4") = form13_OF.PlayerPosition3X_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(3)("PlayerPositionY_PT4") = form13_OF.PlayerPosition4X_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(4)("PlayerPositionY_PT4") = form13_OF.PlayerPosition5X_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(5)("PlayerPositionY_PT4") = form13_OF.PlayerPosition6X_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(6)("PlayerPositionY_PT4") = form13_OF.PlayerPosition7X_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(7)("PlayerPositionY_PT4") = form13_OF.PlayerPosition8X_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(8)("PlayerPositionY_PT4") = form13_OF.PlayerPosition9X_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(9)("PlayerPositionY_PT4") = form13_OF.PlayerPosition10X_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(10)("PlayerPositionY_PT4") = form13_OF.PlayerPosition11X_PT4


            ' The last block fills the PT4 position column for all eleven rows, goalkeeper first.
            ' Once it is written, the import table holds the position values of all four sets for
            ' this team.
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(0)("PlayerPosition_PT4") = form13_OF.PlayerPositionGK_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(1)("PlayerPosition_PT4") = form13_OF.PlayerPosition2_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(2)("PlayerPosition_PT4") = form13_OF.PlayerPosition3_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(3)("PlayerPosition_PT4") = form13_OF.PlayerPosition4_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(4)("PlayerPosition_PT4") = form13_OF.PlayerPosition5_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(5)("PlayerPosition_PT4") = form13_OF.PlayerPosition6_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(6)("PlayerPosition_PT4") = form13_OF.PlayerPosition7_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(7)("PlayerPosition_PT4") = form13_OF.PlayerPosition8_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(8)("PlayerPosition_PT4") = form13_OF.PlayerPosition9_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(9)("PlayerPosition_PT4") = form13_OF.PlayerPosition10_PT4
            Main_Form.TableFormationTMPImport_OF2_2013.Rows(10)("PlayerPosition_PT4") = form13_OF.PlayerPosition11_PT4


        End If

    End Sub

    ''' <summary>
    ''' This handler runs whenever the selected filter changes, including changes made from code.
    ''' Each list position is tied to a hard-coded pair of team indices, so reordering, inserting or
    ''' removing combo box items requires shifting the matching Case entries.
    ''' </summary>
    Private Sub ComboBox_Filter_OF1_2013_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox_Filter_OF1_2013.SelectedIndexChanged
        ' When nothing is selected, SelectedIndex is -1. No Case matches that value, so no sorting
        ' or filtering call is made.
        Select Case ComboBox_Filter_OF1_2013.SelectedIndex
            ' Position 0 is the only entry that calls Tri_All_Teams_OF1_2013. Every other position
            ' passes a range to Tri_Teams_OF1_2013.
            Case 0
                Tri_All_Teams_OF1_2013()
            Case 1
                ' Read as inclusive bounds, the pairs for positions 1 to 21 run end to end without
                ' gaps or overlaps. For example, 0 to 33 is followed by 34 to 47, then 48 to 53,
                ' and so on. A changed bound must therefore be matched by a change to the
                ' neighbouring entry.
                Tri_Teams_OF1_2013(0, 33)
            Case 2
                Tri_Teams_OF1_2013(34, 47)
            Case 3
                Tri_Teams_OF1_2013(48, 53)
            Case 4
                Tri_Teams_OF1_2013(54, 63)
            Case 5
                Tri_Teams_OF1_2013(64, 80)
            Case 6
                Tri_Teams_OF1_2013(81, 87)
            Case 7
                Tri_Teams_OF1_2013(88, 107)
            Case 8
                Tri_Teams_OF1_2013(108, 127)
            Case 9
                Tri_Teams_OF1_2013(128, 147)
            Case 10
                Tri_Teams_OF1_2013(148, 165)
            Case 11
                Tri_Teams_OF1_2013(166, 181)
            Case 12
                Tri_Teams_OF1_2013(182, 201)
            Case 13
                Tri_Teams_OF1_2013(202, 225)
            Case 14
                ' This is the shortest range apart from position 19: the bounds 226 and 229 cover
                ' four indices if read inclusively.
                Tri_Teams_OF1_2013(226, 229)
            Case 15
                Tri_Teams_OF1_2013(230, 249)
            Case 16
                Tri_Teams_OF1_2013(250, 267)
            Case 17
                Tri_Teams_OF1_2013(268, 285)
            Case 18
                Tri_Teams_OF1_2013(286, 294)
            Case 19
                ' Both bounds are 295, so this entry covers a single team index, sitting between
                ' the range ending at 294 and the one starting at 296.
                Tri_Teams_OF1_2013(295, 295)
            Case 20
                Tri_Teams_OF1_2013(296, 329)
            Case 21
                ' The upper bound comes from NB_Teams_DB_2013 rather than a literal, so this range
                ' grows or shrinks with that value. It starts right after the 296 to 329 range.
                Tri_Teams_OF1_2013(330, NB_Teams_DB_2013 - 1)
            Case 22
                ' This range starts exactly at NB_Teams_DB_2013, one past the upper bound of the
                ' previous entry, and ends at NB_Max_Teams_OF_2013 - 1. The two ranges meet with
                ' no gap and no shared index.
                Tri_Teams_OF1_2013(NB_Teams_DB_2013, NB_Max_Teams_OF_2013 - 1)
        End Select
    End Sub


End Class

' Loads one team's saved formation and copies it cell by cell into
' Main_Form.TableFormationTmp2_2013. The team's ID is read from a row of
' Main_Form.Table_Teams_2013 and passed to Find_Index_Formation to locate the team's entry in
' formation_OF2013. That entry is assigned to form13_OF.formationData. The per-player values are
' then read back from form13_OF's properties and written into rows 0 to 10 of the temporary table,
' one row per player slot, repeated for four column sets suffixed PT1 to PT4. The temporary table
' and form13_OF are shared with the rest of Main_Form and this class, so after the call both hold
' this team's data.
Imports System.Data.OleDb
Partial Public Class Transfers_2013_Form
    Inherits Form

#Region "Fonctions"

    ''' <summary>
    ''' SI4 is a row position in Main_Form.Table_Teams_2013, not a team ID; the ID is read from that
    ''' row. The method returns nothing. Its effect is the overwrite of form13_OF.formationData and
    ''' of existing cells in TableFormationTmp2_2013. No rows are added or removed, and columns it
    ''' does not name keep their previous values.
    ''' </summary>
    Private Sub Lire_Formation2_Data_OF_2013_OF1(ByVal SI4 As Integer)
        Dim formation As String


        ' Rows(SI4) throws if SI4 is outside the table's row range. Item returns Object, so
        ' storing it in an Integer relies on implicit conversion, which fails at run time if the
        ' ID cell is DBNull or not numeric.
        Dim l As Integer = Main_Form.Table_Teams_2013.Rows(SI4).Item("ID")

        ' The lookup result is kept as text only so it can be tested against the empty string
        ' below; it is not used for indexing.
        formation = Find_Index_Formation(l)

        ' When the lookup text is empty, the whole block is skipped and the method ends without
        ' touching form13_OF or TableFormationTmp2_2013, which then keep whatever an earlier call
        ' left in them.
        If formation <> "" Then
            ' Find_Index_Formation is called a second time with the same ID. This time its result
            ' is converted to Integer and used as the position in formation_OF2013; a result that
            ' cannot convert to Integer throws here.
            Dim index4 As Integer = Find_Index_Formation(l)
            ' Every value copied below is read from form13_OF after this assignment, so any of
            ' those properties backed by formationData reflect the entry chosen by index4 only
            ' while this line stays ahead of the copy blocks.
            form13_OF.formationData = formation_OF2013(index4)


            ' Table rows are zero-based and player properties count from 1 with the goalkeeper
            ' first, so row r takes player r+1: row 1 gets player 2, row 10 gets player 11. Row 0
            ' gets no coordinates in any set. The X column is filled from the property named with
            ' Y; for example, row 4's PlayerPositionX_PT1 takes PlayerPosition5Y.
            Main_Form.TableFormationTmp2_2013.Rows(1).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition2Y
            Main_Form.TableFormationTmp2_2013.Rows(2).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition3Y
            Main_Form.TableFormationTmp2_2013.Rows(3).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition4Y
            Main_Form.TableFormationTmp2_2013.Rows(4).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition5Y
            Main_Form.TableFormationTmp2_2013.Rows(5).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition6Y
            Main_Form.TableFormationTmp2_2013.Rows(6).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition7Y
            Main_Form.TableFormationTmp2_2013.Rows(7).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition8Y
            Main_Form.TableFormationTmp2_2013.Rows(8).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition9Y
            Main_Form.TableFormationTmp2_2013.Rows(9).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition10Y
            Main_Form.TableFormationTmp2_2013.Rows(10).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition11Y

            ' The Y column takes the X-named property, the counterpart of the block above, so
            ' after both blocks rows 1 to 10 each carry a full coordinate pair for PT1. For
            ' example, row 9 ends with PlayerPositionX_PT1 = PlayerPosition10Y and
            ' PlayerPositionY_PT1 = PlayerPosition10X.
            Main_Form.TableFormationTmp2_2013.Rows(1).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition2X
            Main_Form.TableFormationTmp2_2013.Rows(2).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition3X
            Main_Form.TableFormationTmp2_2013.Rows(3).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition4X
            Main_Form.TableFormationTmp2_2013.Rows(4).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition5X
            Main_Form.TableFormationTmp2_2013.Rows(5).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition6X
            Main_Form.TableFormationTmp2_2013.Rows(6).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition7X
            Main_Form.TableFormationTmp2_2013.Rows(7).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition8X
            Main_Form.TableFormationTmp2_2013.Rows(8).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition9X
            Main_Form.TableFormationTmp2_2013.Rows(9).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition10X
            Main_Form.TableFormationTmp2_2013.Rows(10).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition11X
            ' PlayerPosition_PT1 is the only PT1 column written for all 11 rows, with row 0 taking
            ' the goalkeeper value, so this is the only write to row 0 in the PT1 set. The table
            ' must have at least 11 rows. Otherwise the first Rows(10) access, in the PT1 X block,
            ' throws after the earlier cells have already been overwritten.
            Main_Form.TableFormationTmp2_2013.Rows(0).Item("PlayerPosition_PT1") = form13_OF.PlayerPositionGK
            Main_Form.TableFormationTmp2_2013.Rows(1).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition2
            Main_Form.TableFormationTmp2_2013.Rows(2).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition3
            Main_Form.TableFormationTmp2_2013.Rows(3).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition4
            Main_Form.TableFormationTmp2_2013.Rows(4).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition5
            Main_Form.TableFormationTmp2_2013.Rows(5).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition6
            Main_Form.TableFormationTmp2_2013.Rows(6).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition7
            Main_Form.TableFormationTmp2_2013.Rows(7).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition8
            Main_Form.TableFormationTmp2_2013.Rows(8).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition9
            Main_Form.TableFormationTmp2_2013.Rows(9).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition10
            Main_Form.TableFormationTmp2_2013.Rows(10).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition11

            ' The PT2 set repeats PT1's layout exactly: rows 1 to 10 get coordinates from player
            ' r+1, with the X column fed by the Y-named property, and only the _PT2 suffix on the
            ' source properties differs. The four sets share this shape, so a change to the row
            ' mapping in one set leaves the others as they are unless it is repeated there.
            Main_Form.TableFormationTmp2_2013.Rows(1).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition2Y_PT2
            Main_Form.TableFormationTmp2_2013.Rows(2).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition3Y_PT2
            Main_Form.TableFormationTmp2_2013.Rows(3).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition4Y_PT2
            Main_Form.TableFormationTmp2_2013.Rows(4).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition5Y_PT2
            Main_Form.TableFormationTmp2_2013.Rows(5).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition6Y_PT2
            Main_Form.TableFormationTmp2_2013.Rows(6).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition7Y_PT2
            Main_Form.TableFormationTmp2_2013.Rows(7).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition8Y_PT2
            Main_Form.TableFormationTmp2_2013.Rows(8).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition9Y_PT2
            Main_Form.TableFormationTmp2_2013.Rows(9).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition10Y_PT2
            Main_Form.TableFormationTmp2_2013.Rows(10).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition11Y_PT2

            ' Y column for PT2 comes from the X-named _PT2 properties; row 1 here takes
            ' PlayerPosition2X_PT2.
            Main_Form.TableFormationTmp2_2013.Rows(1).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition2X_PT2
            Main_Form.TableFormationTmp2_2013.Rows(2).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition3X_PT2
            Main_Form.TableFormationTmp2_2013.Rows(3).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition4X_PT2
            Main_Form.TableFormationTmp2_2013.Rows(4).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition5X_PT2
            Main_Form.TableFormationTmp2_2013.Rows(5).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition6X_PT2
            Main_Form.TableFormationTmp2_2013.Rows(6).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition7X_PT2
            Main_Form.TableFormationTmp2_2013.Rows(7).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition8X_PT2
            Main_Form.TableFormationTmp2_2013.Rows(8).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition9X_PT2
            Main_Form.TableFormationTmp2_2013.Rows(9).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition10X_PT2
            Main_Form.TableFormationTmp2_2013.Rows(10).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition11X_PT2
            ' Role column for PT2 covers rows 0 to 10; row 0 takes PlayerPositionGK_PT2, the only
            ' PT2 value written to row 0.
            Main_Form.TableFormationTmp2_2013.Rows(0).Item("PlayerPosition_PT2") = form13_OF.PlayerPositionGK_PT2
            Main_Form.TableFormationTmp2_2013.Rows(1).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition2_PT2
            Main_Form.TableFormationTmp2_2013.Rows(2).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition3_PT2
            Main_Form.TableFormationTmp2_2013.Rows(3).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition4_PT2
            Main_Form.TableFormationTmp2_2013.Rows(4).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition5_PT2
            Main_Form.TableFormationTmp2_2013.Rows(5).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition6_PT2
            Main_Form.TableFormationTmp2_2013.Rows(6).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition7_PT2
            Main_Form.TableFormationTmp2_2013.Rows(7).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition8_PT2
            Main_Form.TableFormationTmp2_2013.Rows(8).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition9_PT2
            Main_Form.TableFormationTmp2_2013.Rows(9).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition10_PT2
            Main_Form.TableFormationTmp2_2013.Rows(10).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition11_PT2

            ' Third set, PT3, uses the same mapping; for example, row 5's PlayerPositionX_PT3 is
            ' set from PlayerPosition6Y_PT3.
            Main_Form.TableFormationTmp2_2013.Rows(1).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition2Y_PT3
            Main_Form.TableFormationTmp2_2013.Rows(2).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition3Y_PT3
            Main_Form.TableFormationTmp2_2013.Rows(3).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition4Y_PT3
            Main_Form.TableFormationTmp2_2013.Rows(4).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition5Y_PT3
            Main_Form.TableFormationTmp2_2013.Rows(5).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition6Y_PT3
            Main_Form.TableFormationTmp2_2013.Rows(6).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition7Y_PT3
            Main_Form.TableFormationTmp2_2013.Rows(7).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition8Y_PT3
            Main_Form.TableFormationTmp2_2013.Rows(8).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition9Y_PT3
            Main_Form.TableFormationTmp2_2013.Rows(9).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition10Y_PT3
            Main_Form.TableFormationTmp2_2013.Rows(10).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition11Y_PT3

            ' PT3 Y column comes from the X-named properties, for rows 1 to 10 only.
            Main_Form.TableFormationTmp2_2013.Rows(1).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition2X_PT3
            Main_Form.TableFormationTmp2_2013.Rows(2).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition3X_PT3
            Main_Form.TableFormationTmp2_2013.Rows(3).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition4X_PT3
            Main_Form.TableFormationTmp2_2013.Rows(4).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition5X_PT3
            Main_Form.TableFormationTmp2_2013.Rows(5).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition6X_PT3
            Main_Form.TableFormationTmp2_2013.Rows(6).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition7X_PT3
            Main_Form.TableFormationTmp2_2013.Rows(7).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition8X_PT3
            Main_Form.TableFormationTmp2_2013.Rows(8).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition9X_PT3
            Main_Form.TableFormationTmp2_2013.Rows(9).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition10X_PT3
            Main_Form.TableFormationTmp2_2013.Rows(10).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition11X_PT3
            ' PT3 role column; as in the other sets, it is the only PT3 column that reaches row 0,
            ' which takes the goalkeeper value.
            Main_Form.TableFormationTmp2_2013.Rows(0).Item("PlayerPosition_PT3") = form13_OF.PlayerPositionGK_PT3
            Main_Form.TableFormationTmp2_2013.Rows(1).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition2_PT3
            Main_Form.TableFormationTmp2_2013.Rows(2).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition3_PT3
            Main_Form.TableFormationTmp2_2013.Rows(3).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition4_PT3
            Main_Form.TableFormationTmp2_2013.Rows(4).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition5_PT3
            Main_Form.TableFormationTmp2_2013.Rows(5).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition6_PT3
            Main_Form.TableFormationTmp2_2013.Rows(6).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition7_PT3
            Main_Form.TableFormationTmp2_2013.Rows(7).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition8_PT3
            Main_Form.TableFormationTmp2_2013.Rows(8).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition9_PT3
            Main_Form.TableFormationTmp2_2013.Rows(9).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition10_PT3
            Main_Form.TableFormationTmp2_2013.Rows(10).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition11_PT3

            ' Fourth and last set, PT4; row 10's PlayerPositionX_PT4 comes from
            ' PlayerPosition11Y_PT4, the highest player slot copied.
            Main_Form.TableFormationTmp2_2013.Rows(1).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition2Y_PT4
            Main_Form.TableFormationTmp2_2013.Rows(2).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition3Y_PT4
            Main_Form.TableFormationTmp2_2013.Rows(3).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition4Y_PT4
            Main_Form.TableFormationTmp2_2013.Rows(4).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition5Y_PT4
            Main_Form.TableFormationTmp2_2013.Rows(5).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition6Y_PT4
            Main_Form.TableFormationTmp2_2013.Rows(6).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition7Y_PT4
            Main_Form.TableFormationTmp2_2013.Rows(7).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition8Y_PT4
            Main_Form.TableFormationTmp2_2013.Rows(8).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition9Y_PT4
            Main_Form.TableFormationTmp2_2013.Rows(9).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition10Y_PT4
            Main_Form.TableFormationTmp2_2013.Rows(10).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition11Y_PT4

            ' PT4 Y column comes from the X-named properties, rows 1 to 10.
            Main_Form.TableFormationTmp2_2013.Rows(1).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition2X_PT4
            Main_Form.TableFormationTmp2_2013.Rows(2).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition3X_PT4
            Main_Form.TableFormationTmp2_2013.Rows(3).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition4X_PT4
            Main_Form.TableFormationTmp2_2013.Rows(4).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition5X_PT4
            Main_Form.TableFormationTmp2_2013.Rows(5).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition6X_PT4
            Main_Form.TableFormationTmp2_2013.Rows(6).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition7X_PT4
            Main_Form.TableFormationTmp2_2013.Rows(7).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition8X_PT4
            Main_Form.TableFormationTmp2_2013.Rows(8).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition9X_PT4
            Main_Form.TableFormationTmp2_2013.Rows(9).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition10X_PT4
            Main_Form.TableFormationTmp2_2013.Rows(10).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition11X_PT4
            ' PT4 role column for rows 0 to 10. After this block, every named column in all four
            ' sets has been rewritten. If any single assignment throws, the cells before it stay
            ' changed and those after it keep their old values, since nothing in the method
            ' restores them.
            Main_Form.TableFormationTmp2_2013.Rows(0).Item("PlayerPosition_PT4") = form13_OF.PlayerPositionGK_PT4
            Main_Form.TableFormationTmp2_2013.Rows(1).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition2_PT4
            Main_Form.TableFormationTmp2_2013.Rows(2).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition3_PT4
            Main_Form.TableFormationTmp2_2013.Rows(3).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition4_PT4
            Main_Form.TableFormationTmp2_2013.Rows(4).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition5_PT4
            Main_Form.TableFormationTmp2_2013.Rows(5).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition6_PT4
            Main_Form.TableFormationTmp2_2013.Rows(6).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition7_PT4
            Main_Form.TableFormationTmp2_2013.Rows(7).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition8_PT4
            Main_Form.TableFormationTmp2_2013.Rows(8).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition9_PT4
            Main_Form.TableFormationTmp2_2013.Rows(9).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition10_PT4
            Main_Form.TableFormationTmp2_2013.Rows(10).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition11_PT4

        End If

    End Sub

#End Region


End Class

' Copies one team's formation into the temporary formation table held by the main form. A row
' index into the OF2 teams table is turned into a team ID, the ID is turned into a position in the
' formation_OF2_2013 collection, and that formation record is loaded into form13_OF. Its
' per-player values are then written cell by cell into TableFormationTmp_OF2_2013 for four groups
' of columns, suffixed PT1 to PT4. The teams table, the temporary table and form13_OF are all
' shared state, reached through Parametres_Generaux.Main_Form or the form itself, so callers see
' the result only through those objects.
Imports Be.Windows.Forms
Imports DevExpress.XtraEditors
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

#Region "Functions"

    ''' <summary>
    ''' SI4 is a row index into Table_Teams_2013_OF2, not a team ID; it must be in range or the
    ''' DataRowCollection indexer throws. The method returns nothing: its only output is what it
    ''' writes into TableFormationTmp_OF2_2013. That table must already hold at least eleven rows
    ''' (indices 0 to 10) and the PT1 to PT4 columns, because cells are overwritten in place and no
    ''' rows are added. Cells not assigned here keep their earlier contents.
    ''' </summary>
    Private Sub Lire_FormationTmp_Data_TMP_OF2_2013(ByVal SI4 As Int32)

        ' The ID cell is converted with CType, so a DBNull or non-numeric value raises an
        ' InvalidCastException here, before anything is written. For example, SI4 = 3 reads the ID
        ' stored in the fourth row of the teams table.
        Dim ID_Team As Integer = CType(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(SI4)("ID"), Integer)

        ' Find_Index_Formation_OF2_2013 returns its result as a string, and an empty string is
        ' taken to mean that no formation exists for this team. In that case the whole block is
        ' skipped and the temporary table keeps whatever formation it held before the call. It is
        ' therefore not cleared, and a caller cannot tell from the table alone whether a copy
        ' happened.
        If (Find_Index_Formation_OF2_2013(ID_Team) <> "") Then
            ' The lookup is run a second time rather than reusing the first result, and the string
            ' is converted with CType. A non-empty, non-numeric result would throw
            ' InvalidCastException at this point. As a worked case, a lookup that returns "7"
            ' gives SI = 7, which selects the eighth entry of formation_OF2_2013.
            Dim SI As Integer = CType(Find_Index_Formation_OF2_2013(ID_Team), Integer)

            ' Every form13_OF property read below is taken after this assignment, so the record
            ' chosen through SI has to be in place first. If these property reads were moved above
            ' this line, they would run before the selected formation record was assigned.
            form13_OF.formationData = formation_OF2_2013(SI)

            ' Rows 1 to 10 correspond to the numbered players 2 to 11; row r takes the property
            ' numbered r + 1. For example, row 1 gets PlayerPosition2Y and row 10 gets
            ' PlayerPosition11Y. Note that the X column is filled from the property whose name
            ' ends in Y, and the Y column below from the one ending in X. Any change to either
            ' side has to keep that pairing consistent with whatever reads the table later.
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(1)("PlayerPositionX_PT1") = form13_OF.PlayerPosition2Y
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(2)("PlayerPositionX_PT1") = form13_OF.PlayerPosition3Y
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(3)("PlayerPositionX_PT1") = form13_OF.PlayerPosition4Y
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(4)("PlayerPositionX_PT1") = form13_OF.PlayerPosition5Y
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(5)("PlayerPositionX_PT1") = form13_OF.PlayerPosition6Y
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(6)("PlayerPositionX_PT1") = form13_OF.PlayerPosition7Y
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(7)("PlayerPositionX_PT1") = form13_OF.PlayerPosition8Y
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(8)("PlayerPositionX_PT1") = form13_OF.PlayerPosition9Y
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(9)("PlayerPositionX_PT1") = form13_OF.PlayerPosition10Y
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(10)("PlayerPositionX_PT1") = form13_OF.PlayerPosition11Y

            ' Same row-to-player mapping as the block above, with the names crossed the other way:
            ' each PlayerPositionY_PT1 cell receives the matching PlayerPosition…X value. Row 0 is
            ' not written in either coordinate block, so its X and Y cells for PT1 keep their
            ' previous contents.
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(1)("PlayerPositionY_PT1") = form13_OF.PlayerPosition2X
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(2)("PlayerPositionY_PT1") = form13_OF.PlayerPosition3X
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(3)("PlayerPositionY_PT1") = form13_OF.PlayerPosition4X
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(4)("PlayerPositionY_PT1") = form13_OF.PlayerPosition5X
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(5)("PlayerPositionY_PT1") = form13_OF.PlayerPosition6X
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(6)("PlayerPositionY_PT1") = form13_OF.PlayerPosition7X
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(7)("PlayerPositionY_PT1") = form13_OF.PlayerPosition8X
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(8)("PlayerPositionY_PT1") = form13_OF.PlayerPosition9X
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(9)("PlayerPositionY_PT1") = form13_OF.PlayerPosition10X
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(10)("PlayerPositionY_PT1") = form13_OF.PlayerPosition11X

            ' Unlike the coordinate blocks, this block covers all eleven rows. Row 0 takes the GK
            ' value and rows 1 to 10 take PlayerPosition2 to PlayerPosition11.
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(0)("PlayerPosition_PT1") = form13_OF.PlayerPositionGK
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(1)("PlayerPosition_PT1") = form13_OF.PlayerPosition2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(2)("PlayerPosition_PT1") = form13_OF.PlayerPosition3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(3)("PlayerPosition_PT1") = form13_OF.PlayerPosition4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(4)("PlayerPosition_PT1") = form13_OF.PlayerPosition5
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(5)("PlayerPosition_PT1") = form13_OF.PlayerPosition6
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(6)("PlayerPosition_PT1") = form13_OF.PlayerPosition7
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(7)("PlayerPosition_PT1") = form13_OF.PlayerPosition8
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(8)("PlayerPosition_PT1") = form13_OF.PlayerPosition9
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(9)("PlayerPosition_PT1") = form13_OF.PlayerPosition10
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(10)("PlayerPosition_PT1") = form13_OF.PlayerPosition11


            ' The PT2 group repeats the PT1 pattern exactly, with the same X-from-Y naming and the
            ' same rows 1 to 10, but it reads the properties suffixed _PT2. The four groups differ
            ' only in this suffix, so an edit to one group's mapping generally has to be repeated
            ' in the other three.
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(1)("PlayerPositionX_PT2") = form13_OF.PlayerPosition2Y_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(2)("PlayerPositionX_PT2") = form13_OF.PlayerPosition3Y_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(3)("PlayerPositionX_PT2") = form13_OF.PlayerPosition4Y_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(4)("PlayerPositionX_PT2") = form13_OF.PlayerPosition5Y_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(5)("PlayerPositionX_PT2") = form13_OF.PlayerPosition6Y_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(6)("PlayerPositionX_PT2") = form13_OF.PlayerPosition7Y_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(7)("PlayerPositionX_PT2") = form13_OF.PlayerPosition8Y_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(8)("PlayerPositionX_PT2") = form13_OF.PlayerPosition9Y_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(9)("PlayerPositionX_PT2") = form13_OF.PlayerPosition10Y_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(10)("PlayerPositionX_PT2") = form13_OF.PlayerPosition11Y_PT2

            ' The PT2 Y columns are filled from the …X_PT2 properties for rows 1 to 10. For
            ' example, row 5 receives PlayerPosition6X_PT2.
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(1)("PlayerPositionY_PT2") = form13_OF.PlayerPosition2X_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(2)("PlayerPositionY_PT2") = form13_OF.PlayerPosition3X_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(3)("PlayerPositionY_PT2") = form13_OF.PlayerPosition4X_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(4)("PlayerPositionY_PT2") = form13_OF.PlayerPosition5X_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(5)("PlayerPositionY_PT2") = form13_OF.PlayerPosition6X_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(6)("PlayerPositionY_PT2") = form13_OF.PlayerPosition7X_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(7)("PlayerPositionY_PT2") = form13_OF.PlayerPosition8X_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(8)("PlayerPositionY_PT2") = form13_OF.PlayerPosition9X_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(9)("PlayerPositionY_PT2") = form13_OF.PlayerPosition10X_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(10)("PlayerPositionY_PT2") = form13_OF.PlayerPosition11X_PT2

            ' The second group's position codes cover rows 0 to 10. Row 0 takes
            ' PlayerPositionGK_PT2, so it is the only row where the PT2 group has a position code
            ' but no coordinates.
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(0)("PlayerPosition_PT2") = form13_OF.PlayerPositionGK_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(1)("PlayerPosition_PT2") = form13_OF.PlayerPosition2_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(2)("PlayerPosition_PT2") = form13_OF.PlayerPosition3_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(3)("PlayerPosition_PT2") = form13_OF.PlayerPosition4_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(4)("PlayerPosition_PT2") = form13_OF.PlayerPosition5_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(5)("PlayerPosition_PT2") = form13_OF.PlayerPosition6_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(6)("PlayerPosition_PT2") = form13_OF.PlayerPosition7_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(7)("PlayerPosition_PT2") = form13_OF.PlayerPosition8_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(8)("PlayerPosition_PT2") = form13_OF.PlayerPosition9_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(9)("PlayerPosition_PT2") = form13_OF.PlayerPosition10_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(10)("PlayerPosition_PT2") = form13_OF.PlayerPosition11_PT2

            ' The third group follows the same layout and writes into the PT3 columns. Row 9, for
            ' example, receives PlayerPosition10Y_PT3 in its X column.
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(1)("PlayerPositionX_PT3") = form13_OF.PlayerPosition2Y_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(2)("PlayerPositionX_PT3") = form13_OF.PlayerPosition3Y_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(3)("PlayerPositionX_PT3") = form13_OF.PlayerPosition4Y_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(4)("PlayerPositionX_PT3") = form13_OF.PlayerPosition5Y_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(5)("PlayerPositionX_PT3") = form13_OF.PlayerPosition6Y_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(6)("PlayerPositionX_PT3") = form13_OF.PlayerPosition7Y_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(7)("PlayerPositionX_PT3") = form13_OF.PlayerPosition8Y_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(8)("PlayerPositionX_PT3") = form13_OF.PlayerPosition9Y_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(9)("PlayerPositionX_PT3") = form13_OF.PlayerPosition10Y_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(10)("PlayerPositionX_PT3") = form13_OF.PlayerPosition11Y_PT3

            ' The PT3 Y columns take the …X_PT3 values, keeping the crossed naming used by every
            ' group.
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(1)("PlayerPositionY_PT3") = form13_OF.PlayerPosition2X_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(2)("PlayerPositionY_PT3") = form13_OF.PlayerPosition3X_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(3)("PlayerPositionY_PT3") = form13_OF.PlayerPosition4X_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(4)("PlayerPositionY_PT3") = form13_OF.PlayerPosition5X_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(5)("PlayerPositionY_PT3") = form13_OF.PlayerPosition6X_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(6)("PlayerPositionY_PT3") = form13_OF.PlayerPosition7X_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(7)("PlayerPositionY_PT3") = form13_OF.PlayerPosition8X_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(8)("PlayerPositionY_PT3") = form13_OF.PlayerPosition9X_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(9)("PlayerPositionY_PT3") = form13_OF.PlayerPosition10X_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(10)("PlayerPositionY_PT3") = form13_OF.PlayerPosition11X_PT3

            ' The third group's position codes cover all eleven rows, starting with the GK value
            ' in row 0.
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(0)("PlayerPosition_PT3") = form13_OF.PlayerPositionGK_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(1)("PlayerPosition_PT3") = form13_OF.PlayerPosition2_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(2)("PlayerPosition_PT3") = form13_OF.PlayerPosition3_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(3)("PlayerPosition_PT3") = form13_OF.PlayerPosition4_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(4)("PlayerPosition_PT3") = form13_OF.PlayerPosition5_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(5)("PlayerPosition_PT3") = form13_OF.PlayerPosition6_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(6)("PlayerPosition_PT3") = form13_OF.PlayerPosition7_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(7)("PlayerPosition_PT3") = form13_OF.PlayerPosition8_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(8)("PlayerPosition_PT3") = form13_OF.PlayerPosition9_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(9)("PlayerPosition_PT3") = form13_OF.PlayerPosition10_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(10)("PlayerPosition_PT3") = form13_OF.PlayerPosition11_PT3

            ' The fourth and last group writes into the PT4 columns with the same row offset. Row
            ' 8, for example, receives PlayerPosition9Y_PT4.
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(1)("PlayerPositionX_PT4") = form13_OF.PlayerPosition2Y_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(2)("PlayerPositionX_PT4") = form13_OF.PlayerPosition3Y_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(3)("PlayerPositionX_PT4") = form13_OF.PlayerPosition4Y_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(4)("PlayerPositionX_PT4") = form13_OF.PlayerPosition5Y_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(5)("PlayerPositionX_PT4") = form13_OF.PlayerPosition6Y_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(6)("PlayerPositionX_PT4") = form13_OF.PlayerPosition7Y_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(7)("PlayerPositionX_PT4") = form13_OF.PlayerPosition8Y_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(8)("PlayerPositionX_PT4") = form13_OF.PlayerPosition9Y_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(9)("PlayerPositionX_PT4") = form13_OF.PlayerPosition10Y_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(10)("PlayerPositionX_PT4") = form13_OF.PlayerPosition11Y_PT4

            ' The PT4 Y columns are filled from the …X_PT4 properties for rows 1 to 10. Row 0 is
            ' again left unchanged.
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(1)("PlayerPositionY_PT4") = form13_OF.PlayerPosition2X_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(2)("PlayerPositionY_PT4") = form13_OF.PlayerPosition3X_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(3)("PlayerPositionY_PT4") = form13_OF.PlayerPosition4X_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(4)("PlayerPositionY_PT4") = form13_OF.PlayerPosition5X_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(5)("PlayerPositionY_PT4") = form13_OF.PlayerPosition6X_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(6)("PlayerPositionY_PT4") = form13_OF.PlayerPosition7X_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(7)("PlayerPositionY_PT4") = form13_OF.PlayerPosition8X_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(8)("PlayerPositionY_PT4") = form13_OF.PlayerPosition9X_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(9)("PlayerPositionY_PT4") = form13_OF.PlayerPosition10X_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(10)("PlayerPositionY_PT4") = form13_OF.PlayerPosition11X_PT4

            ' These are the final writes of the method. Once this group is done, all four groups
            ' have been refreshed from the single record loaded into form13_OF. No commit or
            ' refresh call follows, so any change tracking or display update depends on how the
            ' DataTable is bound elsewhere.
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(0)("PlayerPosition_PT4") = form13_OF.PlayerPositionGK_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(1)("PlayerPosition_PT4") = form13_OF.PlayerPosition2_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(2)("PlayerPosition_PT4") = form13_OF.PlayerPosition3_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(3)("PlayerPosition_PT4") = form13_OF.PlayerPosition4_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(4)("PlayerPosition_PT4") = form13_OF.PlayerPosition5_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(5)("PlayerPosition_PT4") = form13_OF.PlayerPosition6_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(6)("PlayerPosition_PT4") = form13_OF.PlayerPosition7_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(7)("PlayerPosition_PT4") = form13_OF.PlayerPosition8_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(8)("PlayerPosition_PT4") = form13_OF.PlayerPosition9_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(9)("PlayerPosition_PT4") = form13_OF.PlayerPosition10_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2_2013.Rows(10)("PlayerPosition_PT4") = form13_OF.PlayerPosition11_PT4

        End If

    End Sub

#End Region

End Class

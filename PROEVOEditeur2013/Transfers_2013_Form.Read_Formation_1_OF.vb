' Loads one team's stored formation into the shared working table
' Main_Form.TableFormationTmp1_2013. A row index picks a team in Main_Form.Table_Teams_2013. Its
' ID is turned by Find_Index_Formation into an index into formation_OF2013. That entry is handed
' to form13_OF, and form13_OF's per-slot properties are then copied cell by cell into rows 0 to 10
' of the working table. The same three column groups are filled for four sets, suffixed _PT1 to
' _PT4, with the X and Y columns fed crosswise from the object's Y and X properties. When no
' formation is found for the team, nothing is written.
Imports System
Imports Microsoft.Win32
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports PROEVOEditeur2013.PESDB
Imports PROEVOEditeur2013.ModuleBase
Imports PROEVOEditeur2013.ModuleBase4
Imports System.Windows.Forms.DataVisualization.Charting
Imports PROEVOEditeur2013.ModuleBase10
Imports ComponentFactory.Krypton.Toolkit
Imports PROEVOEditeur2013.Parametres_Generaux
Imports PROEVOEditeur2013.Parametres_PES5
Imports PROEVOEditeur2013.Parametres_2013
Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SI4 is a row index into Main_Form.Table_Teams_2013, not a team ID, and it must lie within
    ''' that table's rows or the Rows indexer throws before anything is written. The method returns
    ''' nothing. Its only output is the cells it overwrites in Main_Form.TableFormationTmp1_2013 and
    ''' the entry left in form13_OF, both of which outlive the call.
    ''' </summary>
    Private Sub Lire_Formation1_Data_OF(ByVal SI4 As Integer)

        ' CInt converts whatever the ID cell holds. A DBNull or non-numeric value throws
        ' InvalidCastException here, which is still before any table cell has changed.
        Dim TeamID As Integer = CInt(Main_Form.Table_Teams_2013.Rows(SI4).Item("ID"))

        ' An empty string from Find_Index_Formation is taken to mean the team has no formation,
        ' and the whole body is skipped. The working table is not cleared in that case, so it
        ' keeps whatever an earlier call left in it, possibly another team's values.
        If Find_Index_Formation(TeamID) <> "" Then

            ' The lookup runs a second time and the string is converted. For example, a result of
            ' "3" gives LineID 3 and selects formation_OF2013(3). A non-empty result that is not
            ' numeric text makes CInt throw, so the check above only guards the empty case.
            Dim LineID As Integer = CInt(Find_Index_Formation(TeamID))

            ' This assignment precedes every property read below, so all values copied afterwards
            ' come from form13_OF as it stands once it holds the chosen entry. Moving any copy
            ' line above it would copy data from whatever form13_OF held before.
            form13_OF.formationData = formation_OF2013(LineID)

            ' Rows are offset from slots by one: row n takes slot n+1, so row 1 gets slot 2 and
            ' row 10 gets slot 11. Row 0 is reserved for the GK slot and is given no X or Y value
            ' in any of the four sets, so those cells keep their previous contents. The X column
            ' is filled from the slot's Y property; keep this crossed pairing when editing, or the
            ' stored axes swap.
            Main_Form.TableFormationTmp1_2013.Rows(1).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition2Y
            Main_Form.TableFormationTmp1_2013.Rows(2).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition3Y
            Main_Form.TableFormationTmp1_2013.Rows(3).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition4Y
            Main_Form.TableFormationTmp1_2013.Rows(4).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition5Y
            Main_Form.TableFormationTmp1_2013.Rows(5).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition6Y
            Main_Form.TableFormationTmp1_2013.Rows(6).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition7Y
            Main_Form.TableFormationTmp1_2013.Rows(7).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition8Y
            Main_Form.TableFormationTmp1_2013.Rows(8).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition9Y
            Main_Form.TableFormationTmp1_2013.Rows(9).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition10Y
            ' The slot 11 entry lands in row 10, so each block of ten coordinate writes needs the
            ' table to have at least 11 rows.
            Main_Form.TableFormationTmp1_2013.Rows(10).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition11Y

            ' The crossing also runs the other way: each Y column cell takes the slot's X
            ' property, from slot 2 into row 1 through slot 11 into row 10.
            Main_Form.TableFormationTmp1_2013.Rows(1).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition2X
            Main_Form.TableFormationTmp1_2013.Rows(2).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition3X
            Main_Form.TableFormationTmp1_2013.Rows(3).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition4X
            Main_Form.TableFormationTmp1_2013.Rows(4).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition5X
            Main_Form.TableFormationTmp1_2013.Rows(5).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition6X
            Main_Form.TableFormationTmp1_2013.Rows(6).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition7X
            Main_Form.TableFormationTmp1_2013.Rows(7).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition8X
            Main_Form.TableFormationTmp1_2013.Rows(8).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition9X
            Main_Form.TableFormationTmp1_2013.Rows(9).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition10X
            Main_Form.TableFormationTmp1_2013.Rows(10).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition11X


            ' Position values, unlike coordinates, cover all eleven rows, with PlayerPositionGK in
            ' row 0. If the table has fewer than 11 rows, a write partway through throws, and the
            ' cells already set by this method stay overwritten while the rest keep their old
            ' values.
            Main_Form.TableFormationTmp1_2013.Rows(0).Item("PlayerPosition_PT1") = form13_OF.PlayerPositionGK
            Main_Form.TableFormationTmp1_2013.Rows(1).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition2
            Main_Form.TableFormationTmp1_2013.Rows(2).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition3
            Main_Form.TableFormationTmp1_2013.Rows(3).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition4
            Main_Form.TableFormationTmp1_2013.Rows(4).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition5
            Main_Form.TableFormationTmp1_2013.Rows(5).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition6
            Main_Form.TableFormationTmp1_2013.Rows(6).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition7
            Main_Form.TableFormationTmp1_2013.Rows(7).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition8
            Main_Form.TableFormationTmp1_2013.Rows(8).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition9
            Main_Form.TableFormationTmp1_2013.Rows(9).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition10
            Main_Form.TableFormationTmp1_2013.Rows(10).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition11



            ' The second set repeats the first with the _PT2 suffix on both the properties and the
            ' target columns. The same row n to slot n+1 offset and the same X-from-Y crossing
            ' apply.
            Main_Form.TableFormationTmp1_2013.Rows(1).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition2Y_PT2
            Main_Form.TableFormationTmp1_2013.Rows(2).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition3Y_PT2
            Main_Form.TableFormationTmp1_2013.Rows(3).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition4Y_PT2
            Main_Form.TableFormationTmp1_2013.Rows(4).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition5Y_PT2
            Main_Form.TableFormationTmp1_2013.Rows(5).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition6Y_PT2
            Main_Form.TableFormationTmp1_2013.Rows(6).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition7Y_PT2
            Main_Form.TableFormationTmp1_2013.Rows(7).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition8Y_PT2
            Main_Form.TableFormationTmp1_2013.Rows(8).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition9Y_PT2
            Main_Form.TableFormationTmp1_2013.Rows(9).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition10Y_PT2
            Main_Form.TableFormationTmp1_2013.Rows(10).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition11Y_PT2

            ' Second-set Y columns are fed from the X_PT2 properties. Rows 1 to 10 take slots 2 to
            ' 11, and row 0 is again left alone.
            Main_Form.TableFormationTmp1_2013.Rows(1).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition2X_PT2
            Main_Form.TableFormationTmp1_2013.Rows(2).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition3X_PT2
            Main_Form.TableFormationTmp1_2013.Rows(3).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition4X_PT2
            Main_Form.TableFormationTmp1_2013.Rows(4).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition5X_PT2
            Main_Form.TableFormationTmp1_2013.Rows(5).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition6X_PT2
            Main_Form.TableFormationTmp1_2013.Rows(6).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition7X_PT2
            Main_Form.TableFormationTmp1_2013.Rows(7).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition8X_PT2
            Main_Form.TableFormationTmp1_2013.Rows(8).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition9X_PT2
            Main_Form.TableFormationTmp1_2013.Rows(9).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition10X_PT2
            Main_Form.TableFormationTmp1_2013.Rows(10).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition11X_PT2


            ' Row 0 takes PlayerPositionGK_PT2, so this group spans all eleven rows, as in the
            ' first set.
            Main_Form.TableFormationTmp1_2013.Rows(0).Item("PlayerPosition_PT2") = form13_OF.PlayerPositionGK_PT2
            Main_Form.TableFormationTmp1_2013.Rows(1).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition2_PT2
            Main_Form.TableFormationTmp1_2013.Rows(2).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition3_PT2
            Main_Form.TableFormationTmp1_2013.Rows(3).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition4_PT2
            Main_Form.TableFormationTmp1_2013.Rows(4).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition5_PT2
            Main_Form.TableFormationTmp1_2013.Rows(5).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition6_PT2
            Main_Form.TableFormationTmp1_2013.Rows(6).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition7_PT2
            Main_Form.TableFormationTmp1_2013.Rows(7).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition8_PT2
            Main_Form.TableFormationTmp1_2013.Rows(8).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition9_PT2
            Main_Form.TableFormationTmp1_2013.Rows(9).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition10_PT2
            Main_Form.TableFormationTmp1_2013.Rows(10).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition11_PT2

            ' The third set follows the same layout with the _PT3 suffix. Any change to the
            ' mapping in one set has to be mirrored in all four blocks, because each set is
            ' written independently and nothing checks that they match.
            Main_Form.TableFormationTmp1_2013.Rows(1).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition2Y_PT3
            Main_Form.TableFormationTmp1_2013.Rows(2).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition3Y_PT3
            Main_Form.TableFormationTmp1_2013.Rows(3).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition4Y_PT3
            Main_Form.TableFormationTmp1_2013.Rows(4).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition5Y_PT3
            Main_Form.TableFormationTmp1_2013.Rows(5).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition6Y_PT3
            Main_Form.TableFormationTmp1_2013.Rows(6).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition7Y_PT3
            Main_Form.TableFormationTmp1_2013.Rows(7).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition8Y_PT3
            Main_Form.TableFormationTmp1_2013.Rows(8).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition9Y_PT3
            Main_Form.TableFormationTmp1_2013.Rows(9).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition10Y_PT3
            Main_Form.TableFormationTmp1_2013.Rows(10).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition11Y_PT3

            ' Third-set Y cells take the X_PT3 properties, slot 2 into row 1 through slot 11 into
            ' row 10.
            Main_Form.TableFormationTmp1_2013.Rows(1).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition2X_PT3
            Main_Form.TableFormationTmp1_2013.Rows(2).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition3X_PT3
            Main_Form.TableFormationTmp1_2013.Rows(3).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition4X_PT3
            Main_Form.TableFormationTmp1_2013.Rows(4).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition5X_PT3
            Main_Form.TableFormationTmp1_2013.Rows(5).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition6X_PT3
            Main_Form.TableFormationTmp1_2013.Rows(6).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition7X_PT3
            Main_Form.TableFormationTmp1_2013.Rows(7).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition8X_PT3
            Main_Form.TableFormationTmp1_2013.Rows(8).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition9X_PT3
            Main_Form.TableFormationTmp1_2013.Rows(9).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition10X_PT3
            Main_Form.TableFormationTmp1_2013.Rows(10).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition11X_PT3


            ' Row 0 receives PlayerPositionGK_PT3, and rows 1 to 10 receive slots 2 to 11.
            Main_Form.TableFormationTmp1_2013.Rows(0).Item("PlayerPosition_PT3") = form13_OF.PlayerPositionGK_PT3
            Main_Form.TableFormationTmp1_2013.Rows(1).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition2_PT3
            Main_Form.TableFormationTmp1_2013.Rows(2).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition3_PT3
            Main_Form.TableFormationTmp1_2013.Rows(3).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition4_PT3
            Main_Form.TableFormationTmp1_2013.Rows(4).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition5_PT3
            Main_Form.TableFormationTmp1_2013.Rows(5).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition6_PT3
            Main_Form.TableFormationTmp1_2013.Rows(6).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition7_PT3
            Main_Form.TableFormationTmp1_2013.Rows(7).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition8_PT3
            Main_Form.TableFormationTmp1_2013.Rows(8).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition9_PT3
            Main_Form.TableFormationTmp1_2013.Rows(9).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition10_PT3
            Main_Form.TableFormationTmp1_2013.Rows(10).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition11_PT3


            ' The fourth and last set uses the _PT4 suffix. Its X columns are filled from the
            ' Y_PT4 properties with the same one-row offset.
            Main_Form.TableFormationTmp1_2013.Rows(1).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition2Y_PT4
            Main_Form.TableFormationTmp1_2013.Rows(2).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition3Y_PT4
            Main_Form.TableFormationTmp1_2013.Rows(3).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition4Y_PT4
            Main_Form.TableFormationTmp1_2013.Rows(4).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition5Y_PT4
            Main_Form.TableFormationTmp1_2013.Rows(5).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition6Y_PT4
            Main_Form.TableFormationTmp1_2013.Rows(6).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition7Y_PT4
            Main_Form.TableFormationTmp1_2013.Rows(7).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition8Y_PT4
            Main_Form.TableFormationTmp1_2013.Rows(8).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition9Y_PT4
            Main_Form.TableFormationTmp1_2013.Rows(9).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition10Y_PT4
            Main_Form.TableFormationTmp1_2013.Rows(10).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition11Y_PT4

            ' Fourth-set Y cells come from the X_PT4 properties. Row 0 gets no coordinate here
            ' either.
            Main_Form.TableFormationTmp1_2013.Rows(1).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition2X_PT4
            Main_Form.TableFormationTmp1_2013.Rows(2).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition3X_PT4
            Main_Form.TableFormationTmp1_2013.Rows(3).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition4X_PT4
            Main_Form.TableFormationTmp1_2013.Rows(4).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition5X_PT4
            Main_Form.TableFormationTmp1_2013.Rows(5).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition6X_PT4
            Main_Form.TableFormationTmp1_2013.Rows(6).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition7X_PT4
            Main_Form.TableFormationTmp1_2013.Rows(7).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition8X_PT4
            Main_Form.TableFormationTmp1_2013.Rows(8).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition9X_PT4
            Main_Form.TableFormationTmp1_2013.Rows(9).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition10X_PT4
            Main_Form.TableFormationTmp1_2013.Rows(10).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition11X_PT4


            ' After this final group, every cell the method writes matches the selected
            ' formation_OF2013 entry. An exception in any earlier assignment stops the copy at
            ' that point, leaving only some of the four sets updated.
            Main_Form.TableFormationTmp1_2013.Rows(0).Item("PlayerPosition_PT4") = form13_OF.PlayerPositionGK_PT4
            Main_Form.TableFormationTmp1_2013.Rows(1).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition2_PT4
            Main_Form.TableFormationTmp1_2013.Rows(2).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition3_PT4
            Main_Form.TableFormationTmp1_2013.Rows(3).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition4_PT4
            Main_Form.TableFormationTmp1_2013.Rows(4).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition5_PT4
            Main_Form.TableFormationTmp1_2013.Rows(5).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition6_PT4
            Main_Form.TableFormationTmp1_2013.Rows(6).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition7_PT4
            Main_Form.TableFormationTmp1_2013.Rows(7).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition8_PT4
            Main_Form.TableFormationTmp1_2013.Rows(8).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition9_PT4
            Main_Form.TableFormationTmp1_2013.Rows(9).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition10_PT4
            Main_Form.TableFormationTmp1_2013.Rows(10).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition11_PT4

        End If



    End Sub

End Class

' Copies one team's stored formation into a shared temporary formation table. A row position in
' Main_Form's team table gives a team ID. PES2013_OF2 maps that ID to a formation index returned
' as text. The matching entry of Parametres_2013.formation_OF2_2013 is then handed to the shared
' form13_OF object, whose properties are read back out into rows 0 to 10 of
' Main_Form.TableFormationTmp_OF2_2013, with one set of columns for each of PT1 to PT4. The team
' table, the formation array and the temporary table must all be filled before this runs, because
' every step indexes into them directly.
Imports System.Windows.Forms
Imports System.Media
Imports PROEVOEditeur2013.PES2013
Imports PROEVOEditeur2013.PES2013_OF2
Imports PROEVOEditeur2013.PES2013_OF
Imports ComponentFactory.Krypton.Toolkit


Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SI4 is a zero-based row position in Main_Form.Table_Teams_2013_OF2, not a team ID, and a
    ''' value outside that table's rows throws at Rows(SI4). Nothing is returned. The only effects
    ''' are the new formationData on form13_OF and the values written into the temporary formation
    ''' table, both of which outlive this call.
    ''' </summary>
    Private Sub Lire_Formation2_Data_OF_2013_OF2(ByVal SI4 As Integer)
        ' CInt converts the boxed ID cell, so a DBNull or non-numeric ID makes this throw before
        ' any lookup is made. The formation lookup keys on this ID rather than on SI4, so the team
        ' table's row order does not have to match the formation order.
        Dim Id_TEAM As Integer = CInt(Main_Form.Table_Teams_2013_OF2.Rows(SI4).Item("ID"))
        ' An empty string from the lookup is the only case treated as "no formation for this
        ' team". In that case nothing at all is written: form13_OF and every cell of the temporary
        ' table keep whatever an earlier call left there, so after switching to such a team the
        ' table can still describe the previous one.
        If Not PES2013_OF2.Find_Index_Formation_OF2_2013(Id_TEAM) = "" Then
            ' The lookup is called again with the same ID, and this second result is the one used.
            ' CInt throws if the text is non-empty but not a whole number. The resulting index
            ' must also lie within formation_OF2_2013's bounds, or the next line throws. For
            ' example, a returned "7" selects formation_OF2_2013(7).
            Dim Index_Formation_OF2_2013 As Integer = CInt(PES2013_OF2.Find_Index_Formation_OF2_2013(Id_TEAM))
            ' form13_OF is shared rather than local, so its previous formationData is replaced
            ' here. Every property read below comes after this assignment and must stay after it
            ' for the copied values to belong to this team's entry.
            form13_OF.formationData = Parametres_2013.formation_OF2_2013(Index_Formation_OF2_2013)


            ' Coordinate blocks write rows 1 to 10 only, and row k takes player k+1 (row 1 takes
            ' PlayerPosition2Y, row 10 takes PlayerPosition11Y). Row 0's coordinate cells are
            ' never written by this method. The table's X column is filled from the property named
            ' Y, and the following block fills the Y column from the property named X. The same
            ' crossing is repeated for PT2, PT3 and PT4, so any added set has to follow it to stay
            ' consistent.
            Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition2Y
            Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition3Y
            Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition4Y
            Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition5Y
            Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition6Y
            Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition7Y
            Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition8Y
            Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition9Y
            Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition10Y
            Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition11Y

            ' This is the other half of the crossed pairing, again for rows 1 to 10 only. Here the
            ' PT1 Y column receives the X-named property, so for example row 4 takes
            ' PlayerPosition5X.
            Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition2X
            Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition3X
            Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition4X
            Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition5X
            Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition6X
            Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition7X
            Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition8X
            Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition9X
            Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition10X
            Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition11X

            ' Unlike the coordinate blocks, the position block covers all eleven rows, 0 through
            ' 10. Row 0 takes the GK property, so the goalkeeper row gets a position value for
            ' each set but no copied coordinates.
            Main_Form.TableFormationTmp_OF2_2013.Rows(0).Item("PlayerPosition_PT1") = form13_OF.PlayerPositionGK
            Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition2
            Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition3
            Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition4
            Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition5
            Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition6
            Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition7
            Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition8
            Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition9
            Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition10
            Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition11

            ' The PT2 blocks repeat the PT1 layout exactly, with the _PT2 suffix on both the
            ' column and the property. The X column is filled from the Y-named property, for rows
            ' 1 to 10 only.
            Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition2Y_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition3Y_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition4Y_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition5Y_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition6Y_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition7Y_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition8Y_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition9Y_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition10Y_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition11Y_PT2

            ' PT2 Y column from the X-named properties, with row k taking player k+1, as in PT1.
            Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition2X_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition3X_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition4X_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition5X_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition6X_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition7X_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition8X_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition9X_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition10X_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition11X_PT2

            ' PT2 positions for all eleven rows, with the goalkeeper in row 0 taken from
            ' PlayerPositionGK_PT2.
            Main_Form.TableFormationTmp_OF2_2013.Rows(0).Item("PlayerPosition_PT2") = form13_OF.PlayerPositionGK_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition2_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition3_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition4_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition5_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition6_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition7_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition8_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition9_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition10_PT2
            Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition11_PT2

            ' The PT3 set follows the same three-block pattern. It starts with the X column filled
            ' from the Y-named _PT3 properties for rows 1 to 10.
            Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition2Y_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition3Y_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition4Y_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition5Y_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition6Y_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition7Y_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition8Y_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition9Y_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition10Y_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition11Y_PT3

            ' PT3 Y column from the X-named _PT3 properties. Row 0 is again left out.
            Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition2X_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition3X_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition4X_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition5X_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition6X_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition7X_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition8X_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition9X_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition10X_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition11X_PT3

            ' PT3 positions, including row 0 from PlayerPositionGK_PT3, so all eleven rows get a
            ' PT3 position.
            Main_Form.TableFormationTmp_OF2_2013.Rows(0).Item("PlayerPosition_PT3") = form13_OF.PlayerPositionGK_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition2_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition3_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition4_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition5_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition6_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition7_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition8_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition9_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition10_PT3
            Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition11_PT3

            ' The PT4 set is the last of the four, with the same crossing. Its X column takes the
            ' Y-named _PT4 properties for rows 1 to 10.
            Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition2Y_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition3Y_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition4Y_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition5Y_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition6Y_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition7Y_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition8Y_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition9Y_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition10Y_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition11Y_PT4

            ' PT4 Y column from the X-named _PT4 properties, with row 10 taking
            ' PlayerPosition11X_PT4.
            Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition2X_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition3X_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition4X_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition5X_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition6X_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition7X_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition8X_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition9X_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition10X_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition11X_PT4

            ' After this final block, every one of the eleven rows holds a position for all four
            ' sets, and rows 1 to 10 also hold both coordinates for all four. The table must
            ' already have at least eleven rows and every named column, because Rows(10) and Item
            ' with an unknown column name throw. Each value must also be acceptable to its
            ' column's data type. A throw partway through leaves the earlier blocks written and
            ' the later ones stale.
            Main_Form.TableFormationTmp_OF2_2013.Rows(0).Item("PlayerPosition_PT4") = form13_OF.PlayerPositionGK_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition2_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition3_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition4_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition5_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition6_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition7_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition8_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition9_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition10_PT4
            Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition11_PT4

        End If
    End Sub
End Class

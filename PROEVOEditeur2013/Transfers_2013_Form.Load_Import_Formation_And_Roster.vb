' Fills two in-memory team tables on Main_Form from per-team game data, one for each of two data
' sets marked OF1 and OF2. The first method looks up a team's formation entry and copies its
' positions, coordinates and team-wide tactical settings into the OF1 formation table. The second
' method loads the OF2 formation for a team, then copies that team's shirt numbers and player IDs
' into 32 slots. It finally resolves each ID to a player's Index and Nom through the OF2 players
' table. Both methods share the parser objects form12_OF, rost13 and numb13, so each call
' overwrites the entry they hold.
Imports System
Imports System.Drawing
Imports System.Data
Imports System.Windows.Forms
Imports PES2013Lib

Imports System.Data.OleDb
Imports ComponentFactory.Krypton.Toolkit
Imports System.Resources
Imports System.Security.Permissions
Imports System.Threading.Thread
Imports System.ComponentModel.Container
Imports System.Windows
Imports Microsoft.VisualBasic.FileIO.FileSystem


Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SI4 is a row index into Main_Form.Table_Teams_2013, not a team ID. The method writes into
    ''' fixed rows 0 to 10 of TableFormationTmpOF1_2013, so that table must already have at least 11
    ''' rows or the writes throw. When the team has no formation entry, the table is left untouched
    ''' and keeps whatever an earlier call wrote.
    ''' </summary>
    Private Sub Lire_FormationTmp_Data_TMPOF1_2013(SI4 As Integer)


        ' CInt on the cell means the ID column must hold a value convertible to Integer; a DBNull
        ' here throws InvalidCastException before any lookup happens.
        Dim Team_ID As Integer = CInt(Main_Form.Table_Teams_2013.Rows(SI4).Item("ID"))

        ' An empty string from Find_Index_Formation is treated as "no formation for this team",
        ' and the whole copy is skipped.
        If Find_Index_Formation(Team_ID) <> "" Then


            ' The lookup is run a second time here rather than reusing the first result, so the
            ' index string must parse as an Integer for the same team ID.
            Dim Formation_Index As Integer = CInt(Find_Index_Formation(Team_ID))

            ' Loading the entry into form12_OF must come before every read below, because all the
            ' values copied into the table are taken from this object after it is loaded.
            form12_OF.formationData = formation_OF2013(Formation_Index)

            ' Row n receives the coordinates of player n+1. For example, row 4 gets
            ' PlayerPosition5X and row 10 gets PlayerPosition11X. Rows 1 to 10 are the only ones
            ' given X and Y, so row 0's coordinate cells keep their previous values.
            Main_Form.TableFormationTmpOF1_2013.Rows(1).Item("PlayerPositionX") = form12_OF.PlayerPosition2X
            Main_Form.TableFormationTmpOF1_2013.Rows(2).Item("PlayerPositionX") = form12_OF.PlayerPosition3X
            Main_Form.TableFormationTmpOF1_2013.Rows(3).Item("PlayerPositionX") = form12_OF.PlayerPosition4X
            Main_Form.TableFormationTmpOF1_2013.Rows(4).Item("PlayerPositionX") = form12_OF.PlayerPosition5X

            Main_Form.TableFormationTmpOF1_2013.Rows(5).Item("PlayerPositionX") = form12_OF.PlayerPosition6X
            Main_Form.TableFormationTmpOF1_2013.Rows(6).Item("PlayerPositionX") = form12_OF.PlayerPosition7X
            Main_Form.TableFormationTmpOF1_2013.Rows(7).Item("PlayerPositionX") = form12_OF.PlayerPosition8X
            Main_Form.TableFormationTmpOF1_2013.Rows(8).Item("PlayerPositionX") = form12_OF.PlayerPosition9X
            Main_Form.TableFormationTmpOF1_2013.Rows(9).Item("PlayerPositionX") = form12_OF.PlayerPosition10X
            Main_Form.TableFormationTmpOF1_2013.Rows(10).Item("PlayerPositionX") = form12_OF.PlayerPosition11X

            '-----------------------------------------------------------------------------------------------------------

            Main_Form.TableFormationTmpOF1_2013.Rows(1).Item("PlayerPositionY") = form12_OF.PlayerPosition2Y
            ' Y uses the same offset as X: row n takes PlayerPosition(n+1)Y. Row 3, for instance,
            ' takes PlayerPosition4Y.
            Main_Form.TableFormationTmpOF1_2013.Rows(2).Item("PlayerPositionY") = form12_OF.PlayerPosition3Y
            Main_Form.TableFormationTmpOF1_2013.Rows(3).Item("PlayerPositionY") = form12_OF.PlayerPosition4Y
            Main_Form.TableFormationTmpOF1_2013.Rows(4).Item("PlayerPositionY") = form12_OF.PlayerPosition5Y

            Main_Form.TableFormationTmpOF1_2013.Rows(5).Item("PlayerPositionY") = form12_OF.PlayerPosition6Y
            Main_Form.TableFormationTmpOF1_2013.Rows(6).Item("PlayerPositionY") = form12_OF.PlayerPosition7Y
            Main_Form.TableFormationTmpOF1_2013.Rows(7).Item("PlayerPositionY") = form12_OF.PlayerPosition8Y
            Main_Form.TableFormationTmpOF1_2013.Rows(8).Item("PlayerPositionY") = form12_OF.PlayerPosition9Y
            Main_Form.TableFormationTmpOF1_2013.Rows(9).Item("PlayerPositionY") = form12_OF.PlayerPosition10Y
            Main_Form.TableFormationTmpOF1_2013.Rows(10).Item("PlayerPositionY") = form12_OF.PlayerPosition11Y

            '------------------------------------------------------------------------------------------------------------------------


            Main_Form.TableFormationTmpOF1_2013.Rows(0).Item("PlayerPosition") = form12_OF.PlayerPositionGK
            ' Unlike the coordinates, position codes fill all 11 rows. Row 0 takes the goalkeeper
            ' value and rows 1 to 10 take players 2 to 11.
            Main_Form.TableFormationTmpOF1_2013.Rows(1).Item("PlayerPosition") = form12_OF.PlayerPosition2
            Main_Form.TableFormationTmpOF1_2013.Rows(2).Item("PlayerPosition") = form12_OF.PlayerPosition3
            Main_Form.TableFormationTmpOF1_2013.Rows(3).Item("PlayerPosition") = form12_OF.PlayerPosition4
            Main_Form.TableFormationTmpOF1_2013.Rows(4).Item("PlayerPosition") = form12_OF.PlayerPosition5

            Main_Form.TableFormationTmpOF1_2013.Rows(5).Item("PlayerPosition") = form12_OF.PlayerPosition6
            Main_Form.TableFormationTmpOF1_2013.Rows(6).Item("PlayerPosition") = form12_OF.PlayerPosition7
            Main_Form.TableFormationTmpOF1_2013.Rows(7).Item("PlayerPosition") = form12_OF.PlayerPosition8
            Main_Form.TableFormationTmpOF1_2013.Rows(8).Item("PlayerPosition") = form12_OF.PlayerPosition9
            Main_Form.TableFormationTmpOF1_2013.Rows(9).Item("PlayerPosition") = form12_OF.PlayerPosition10
            Main_Form.TableFormationTmpOF1_2013.Rows(10).Item("PlayerPosition") = form12_OF.PlayerPosition11


            ' Set-piece takers and the captain are team-wide values, so they are stored only on
            ' row 0. Code reading them back must look at row 0 and not at a player's own row.
            Main_Form.TableFormationTmpOF1_2013.Rows(0).Item("FKL") = form12_OF.FKL
            Main_Form.TableFormationTmpOF1_2013.Rows(0).Item("FKS") = form12_OF.FKS
            Main_Form.TableFormationTmpOF1_2013.Rows(0).Item("FK2") = form12_OF.FK2
            Main_Form.TableFormationTmpOF1_2013.Rows(0).Item("CKL") = form12_OF.CKL
            Main_Form.TableFormationTmpOF1_2013.Rows(0).Item("CKR") = form12_OF.CKR
            Main_Form.TableFormationTmpOF1_2013.Rows(0).Item("Pen") = form12_OF.Penalties
            Main_Form.TableFormationTmpOF1_2013.Rows(0).Item("Cap") = form12_OF.Capitaine

            ' The game plan modifiers and attacking-run choices also go only to row 0, alongside
            ' the set-piece values.
            Main_Form.TableFormationTmpOF1_2013.Rows(0).Item("GamePlanB") = form12_OF.ModifierPlanJeuB
            Main_Form.TableFormationTmpOF1_2013.Rows(0).Item("GamePlanA") = form12_OF.ModifierPlanJeuA
            Main_Form.TableFormationTmpOF1_2013.Rows(0).Item("GamePlanY") = form12_OF.ModifierPlanJeuY
            Main_Form.TableFormationTmpOF1_2013.Rows(0).Item("GamePlanX") = form12_OF.ModifierPlanJeuX
            Main_Form.TableFormationTmpOF1_2013.Rows(0).Item("OverlapCB") = form12_OF.DebordAC
            Main_Form.TableFormationTmpOF1_2013.Rows(0).Item("JoueurMontantAttaque") = form12_OF.JoueurMontantAtt1
            Main_Form.TableFormationTmpOF1_2013.Rows(0).Item("JoueurMontantAttaque2") = form12_OF.JoueurMontantAtt2
            Main_Form.TableFormationTmpOF1_2013.Rows(0).Item("JoueurMontantAttaque3") = form12_OF.JoueurMontantAtt3

            ' The remaining team tactics complete row 0. Rows 1 to 10 hold only per-player
            ' position data after this method.
            Main_Form.TableFormationTmpOF1_2013.Rows(0).Item("PlayerSupport") = form12_OF.Player_Support
            Main_Form.TableFormationTmpOF1_2013.Rows(0).Item("SupportRange") = form12_OF.Support_Range
            Main_Form.TableFormationTmpOF1_2013.Rows(0).Item("PositionSwitch") = form12_OF.Position_Switch
            Main_Form.TableFormationTmpOF1_2013.Rows(0).Item("AttackingStyle") = form12_OF.Attacking_Style
            Main_Form.TableFormationTmpOF1_2013.Rows(0).Item("Pressing") = form12_OF.Pressing
            Main_Form.TableFormationTmpOF1_2013.Rows(0).Item("DefensiveLine") = form12_OF.Defensive_Line
            Main_Form.TableFormationTmpOF1_2013.Rows(0).Item("Compactness") = form12_OF.Compactness

        End If



    End Sub

    '--------------------------------------------------------------------------------------------------------------------------------------------
    '--------------------------------------------------------------------------------------------------------------------------------------------
    '--------------------------------------------------------------------------------------------------------------------------------------------
    '--------------------------------------------------------------------------------------------------------------------------------------------
    '--------------------------------------------------------------------------------------------------------------------------------------------
    '--------------------------------------------------------------------------------------------------------------------------------------------
    '--------------------------------------------------------------------------------------------------------------------------------------------
    '--------------------------------------------------------------------------------------------------------------------------------------------
    '--------------------------------------------------------------------------------------------------------------------------------------------
    '--------------------------------------------------------------------------------------------------------------------------------------------
    '--------------------------------------------------------------------------------------------------------------------------------------------
    '--------------------------------------------------------------------------------------------------------------------------------------------
    '--------------------------------------------------------------------------------------------------------------------------------------------
    '--------------------------------------------------------------------------------------------------------------------------------------------
    '--------------------------------------------------------------------------------------------------------------------------------------------
    '--------------------------------------------------------------------------------------------------------------------------------------------
    '--------------------------------------------------------------------------------------------------------------------------------------------


    Private Sub ChargerTeamdansTableFormationTMP_OF2_2013(SI4 As Integer)


        ' As in the OF1 method, SI4 indexes a row of the OF2 teams table, and the team ID is read
        ' from it before SI4 is reused as a loop counter below.
        Dim Team_ID As Integer = CInt(Main_Form.Table_Teams_2013_OF2.Rows(SI4).Item("ID"))

        ' The formation is loaded while SI4 still holds the caller's team row. It runs even when
        ' the roster lookup below finds nothing, so the formation part can change while the roster
        ' part stays as it was.
        Lire_FormationTmp_Data_TMP_OF2_2013(SI4)

        ' An empty result means no roster for this team. In that case no number, ID, Index or Nom
        ' cell is written and the 32 slots keep the previous team's data.
        If Find_Index_Rosters_OF2_2013(Team_ID) <> "" Then

            ' As with the formation lookup, the search is repeated here, and its result must parse
            ' as an Integer.
            Dim Roster_Index As Integer = CInt(Find_Index_Rosters_OF2_2013(Team_ID))

            ' The same Roster_Index selects both the roster and the numbers entry, so rosters_OF2_2013
            ' and numbers_OF2_2013 must stay aligned entry for entry for the same team.
            rost13.RosterData = rosters_OF2_2013(Roster_Index)
            numb13.NumberData = numbers_OF2_2013(Roster_Index)

            ' Slot k receives shirt number NPl(k+1). For example, row 0 takes NPl1 and row 31
            ' takes NPl32. The method addresses exactly 32 rows, so TableFormationTmp_OF2_2013
            ' must hold at least that many.
            Main_Form.TableFormationTmp_OF2_2013.Rows(0).Item("N°") = numb13.NPl1
            Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("N°") = numb13.NPl2
            Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("N°") = numb13.NPl3
            Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("N°") = numb13.NPl4
            Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("N°") = numb13.NPl5
            Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("N°") = numb13.NPl6
            Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("N°") = numb13.NPl7
            Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("N°") = numb13.NPl8
            Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("N°") = numb13.NPl9
            Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("N°") = numb13.NPl10
            Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("N°") = numb13.NPl11
            Main_Form.TableFormationTmp_OF2_2013.Rows(11).Item("N°") = numb13.NPl12
            Main_Form.TableFormationTmp_OF2_2013.Rows(12).Item("N°") = numb13.NPl13
            Main_Form.TableFormationTmp_OF2_2013.Rows(13).Item("N°") = numb13.NPl14
            Main_Form.TableFormationTmp_OF2_2013.Rows(14).Item("N°") = numb13.NPl15
            Main_Form.TableFormationTmp_OF2_2013.Rows(15).Item("N°") = numb13.NPl16
            Main_Form.TableFormationTmp_OF2_2013.Rows(16).Item("N°") = numb13.NPl17
            Main_Form.TableFormationTmp_OF2_2013.Rows(17).Item("N°") = numb13.NPl18
            Main_Form.TableFormationTmp_OF2_2013.Rows(18).Item("N°") = numb13.NPl19
            Main_Form.TableFormationTmp_OF2_2013.Rows(19).Item("N°") = numb13.NPl20
            Main_Form.TableFormationTmp_OF2_2013.Rows(20).Item("N°") = numb13.NPl21
            Main_Form.TableFormationTmp_OF2_2013.Rows(21).Item("N°") = numb13.NPl22
            Main_Form.TableFormationTmp_OF2_2013.Rows(22).Item("N°") = numb13.NPl23
            Main_Form.TableFormationTmp_OF2_2013.Rows(23).Item("N°") = numb13.NPl24
            Main_Form.TableFormationTmp_OF2_2013.Rows(24).Item("N°") = numb13.NPl25
            Main_Form.TableFormationTmp_OF2_2013.Rows(25).Item("N°") = numb13.NPl26
            Main_Form.TableFormationTmp_OF2_2013.Rows(26).Item("N°") = numb13.NPl27
            Main_Form.TableFormationTmp_OF2_2013.Rows(27).Item("N°") = numb13.NPl28
            Main_Form.TableFormationTmp_OF2_2013.Rows(28).Item("N°") = numb13.NPl29
            Main_Form.TableFormationTmp_OF2_2013.Rows(29).Item("N°") = numb13.NPl30
            Main_Form.TableFormationTmp_OF2_2013.Rows(30).Item("N°") = numb13.NPl31
            Main_Form.TableFormationTmp_OF2_2013.Rows(31).Item("N°") = numb13.NPl32

            ' Player IDs use the same slot offset as the numbers. They must be written before the
            ' loop below, because the loop reads each ID back from the table rather than from
            ' rost13.
            Main_Form.TableFormationTmp_OF2_2013.Rows(0).Item("IDJoueur") = rost13.Pl1
            Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("IDJoueur") = rost13.Pl2
            Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("IDJoueur") = rost13.Pl3
            Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("IDJoueur") = rost13.Pl4
            Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("IDJoueur") = rost13.Pl5
            Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("IDJoueur") = rost13.Pl6
            Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("IDJoueur") = rost13.Pl7
            Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("IDJoueur") = rost13.Pl8
            Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("IDJoueur") = rost13.Pl9
            Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("IDJoueur") = rost13.Pl10
            Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("IDJoueur") = rost13.Pl11
            Main_Form.TableFormationTmp_OF2_2013.Rows(11).Item("IDJoueur") = rost13.Pl12
            Main_Form.TableFormationTmp_OF2_2013.Rows(12).Item("IDJoueur") = rost13.Pl13
            Main_Form.TableFormationTmp_OF2_2013.Rows(13).Item("IDJoueur") = rost13.Pl14
            Main_Form.TableFormationTmp_OF2_2013.Rows(14).Item("IDJoueur") = rost13.Pl15
            Main_Form.TableFormationTmp_OF2_2013.Rows(15).Item("IDJoueur") = rost13.Pl16
            Main_Form.TableFormationTmp_OF2_2013.Rows(16).Item("IDJoueur") = rost13.Pl17
            Main_Form.TableFormationTmp_OF2_2013.Rows(17).Item("IDJoueur") = rost13.Pl18
            Main_Form.TableFormationTmp_OF2_2013.Rows(18).Item("IDJoueur") = rost13.Pl19
            Main_Form.TableFormationTmp_OF2_2013.Rows(19).Item("IDJoueur") = rost13.Pl20
            Main_Form.TableFormationTmp_OF2_2013.Rows(20).Item("IDJoueur") = rost13.Pl21
            Main_Form.TableFormationTmp_OF2_2013.Rows(21).Item("IDJoueur") = rost13.Pl22
            Main_Form.TableFormationTmp_OF2_2013.Rows(22).Item("IDJoueur") = rost13.Pl23
            Main_Form.TableFormationTmp_OF2_2013.Rows(23).Item("IDJoueur") = rost13.Pl24
            Main_Form.TableFormationTmp_OF2_2013.Rows(24).Item("IDJoueur") = rost13.Pl25
            Main_Form.TableFormationTmp_OF2_2013.Rows(25).Item("IDJoueur") = rost13.Pl26
            Main_Form.TableFormationTmp_OF2_2013.Rows(26).Item("IDJoueur") = rost13.Pl27
            Main_Form.TableFormationTmp_OF2_2013.Rows(27).Item("IDJoueur") = rost13.Pl28
            Main_Form.TableFormationTmp_OF2_2013.Rows(28).Item("IDJoueur") = rost13.Pl29
            Main_Form.TableFormationTmp_OF2_2013.Rows(29).Item("IDJoueur") = rost13.Pl30
            Main_Form.TableFormationTmp_OF2_2013.Rows(30).Item("IDJoueur") = rost13.Pl31
            Main_Form.TableFormationTmp_OF2_2013.Rows(31).Item("IDJoueur") = rost13.Pl32

            '--------------------------------------------------------------------------------------------------------------

            Dim dView11 As New DataView
            ' The view is built over the OF2 players table, so an ID resolves only against players
            ' of that data set, not the OF1 one.
            dView11.Table = Main_Form.Table_Players_2013_OF2
            ' RowIndex5 holds a position within the sorted view, not a row index in
            ' Table_Players_2013_OF2. It is therefore only used through dView11.
            Dim RowIndex5 As Integer

            ' SI4 is reused here as the slot counter, so after this loop it no longer holds the
            ' team row passed in. Any code added below must use Team_ID rather than SI4 to refer to
            ' the team.
            For SI4 = 0 To 31

                ' DataView.Find searches the column named in Sort, so Sort must be set to PlayerID
                ' before the first Find. Setting it again on each pass keeps the same key.
                dView11.Sort = "PlayerID"
                ' Find returns -1 when no player has this ID. That slot then gets Index 0 and an
                ' empty Nom, as an empty slot. If several players share one PlayerID, only one of
                ' them is returned.
                RowIndex5 = dView11.Find(Main_Form.TableFormationTmp_OF2_2013.Rows(SI4).Item("IDJoueur"))
                ' A non-negative result is a valid position in the view. It is used directly to
                ' read that player's columns from dView11.
                If RowIndex5 >= 0 Then

                    ' With only a Case Else branch, every slot from 0 to 31 takes the same path,
                    ' so no slot gets special handling.
                    Select Case SI4

                        Case Else
                            Dim Val256 As String
                            Dim Val257 As String

                            ' Both columns are read through ToString, so whatever type they hold
                            ' is stored into the formation table as a string.
                            Val256 = dView11(RowIndex5).Item("Index").ToString
                            Val257 = dView11(RowIndex5).Item("Nom").ToString

                            ' The slot's Index and Nom are overwritten from the matched player. A
                            ' player found at view position 5 for slot 2 therefore fills row 2
                            ' with that player's values.
                            Main_Form.TableFormationTmp_OF2_2013.Rows(SI4).Item("Index") = Val256
                            Main_Form.TableFormationTmp_OF2_2013.Rows(SI4).Item("Nom") = Val257


                    End Select
                Else
                    ' Unmatched slots are reset rather than skipped. Without this, a slot whose ID
                    ' no longer matches anyone would show the name left from the previously loaded
                    ' team.
                    Main_Form.TableFormationTmp_OF2_2013.Rows(SI4).Item("Index") = 0
                    Main_Form.TableFormationTmp_OF2_2013.Rows(SI4).Item("Nom") = ""
                End If
            Next


        End If


    End Sub

End Class

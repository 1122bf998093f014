' Loads the first team chosen on the transfers tab into shared working tables and keeps the
' selection borders and the second team list in step with it. Picking a team in ComboLST1 resolves
' the pick to a row of Table_Teams_2013, and ChargerTeamdansTableFormationTMP1 copies that team's
' 32 roster slots into TableFormationTmp1_2013. Each slot gets its shirt number, player ID and,
' from Table_Players_2013, the player's index, registered position and position ratings.
' Lire_Formation1_Data_DB takes the same kind of team row and fills TableFormationTmp_2013 with
' the team's formation bytes, read from one fixed-size block of a shared buffer. Both loaders
' write into tables owned by Parametres_Generaux.Main_Form, so they depend on those tables already
' holding enough rows.
Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every selection change in ComboLST1: sets the border images, resolves the pick to a
    ''' team row, loads that team's roster and refreshes the list and its count. In the OF modes it
    ''' can also push the same selection into the second list.
    ''' </summary>
    Private Sub ComboLST1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboLST1.SelectedIndexChanged

        ' Always True here; it is only read by the second Case of the lock-list Select below.
        Dim TeamGetsPlayer As Boolean = True
        ' Both list views accept drops again after any new selection, whatever mode is active.
        ListView1.AllowDrop = True
        ListView2.AllowDrop = True

        ' Both borders are reset first, so they stay as set here when CheckBoxSM is unchecked or
        ' when no branch below matches.
        Label177.ImageIndex = 9 'borders in gray
        Label178.ImageIndex = 9 'borders in gray

        ' The branches are tested top to bottom and the first match wins. Example: list 2 at 70
        ' and list 1 at 100 fails the first five tests and matches the sixth, so both borders stay
        ' unchanged. List 2 at 70 and list 1 at 300 reaches the seventh branch and turns Label177
        ' blue. If list 2 is exactly 57, only the equality test can match. If list 1 is exactly
        ' 212, the only branch it can still reach is the second one, which needs list 1 below 63,
        ' so that fails too.
        If CheckBoxSM.Checked = True Then
            ' The same position in both lists counts as a match, whatever the two indexes are.
            If ComboLST1.SelectedIndex = ComboLST2.SelectedIndex Then
                Label177.ImageIndex = 10 'borders in blue
                Label178.ImageIndex = 9 'borders in gray
            ElseIf ComboLST2.SelectedIndex < 57 And ComboLST1.SelectedIndex < 63 Then
                Label177.ImageIndex = 10 'borders in blue
                Label178.ImageIndex = 9 'borders in gray
            ElseIf ComboLST2.SelectedIndex < 57 And ComboLST1.SelectedIndex < 212 Then
                Label177.ImageIndex = 10 'borders in blue
                Label178.ImageIndex = 9 'borders in gray
            ElseIf ComboLST2.SelectedIndex < 57 And ComboLST1.SelectedIndex > 212 Then
                Label177.ImageIndex = 10 'borders in blue
                Label178.ImageIndex = 9 'borders in gray
            ElseIf ComboLST2.SelectedIndex > 57 And ComboLST1.SelectedIndex < 57 Then
                Label177.ImageIndex = 10 'borders in blue
                Label178.ImageIndex = 9 'borders in gray
            ElseIf ComboLST2.SelectedIndex > 57 And ComboLST1.SelectedIndex < 212 Then
                ' Among the seven branches, only this one leaves Label177 unchanged; every other
                ' branch sets it to the same blue image.
                Label177.ImageIndex = 9 'borders in gray
                Label178.ImageIndex = 9 'borders in gray
            ElseIf ComboLST2.SelectedIndex > 57 And ComboLST1.SelectedIndex > 212 Then
                Label177.ImageIndex = 10 'borders in blue
                Label178.ImageIndex = 9 'borders in gray
            End If
        End If

        ' X ends up holding the row position in Table_Teams_2013, not the combo position.
        Dim X, Filter_index_1, Team_index_1 As Integer
        '-----------------------------------------------------------
        Filter_index_1 = ComboBox_Filter_1.SelectedIndex
        Team_index_1 = ComboLST1.SelectedIndex
        '-----------------------------------------------------
        If Team_index_1 >= 0 Then
            ' The combo position is looked up in the sorted view vue_triee_Teams_1, and that row's
            ' "Index" column gives the row number that ChargerTeamdansTableFormationTMP1 then
            ' reads from Table_Teams_2013.
            X = vue_triee_Teams_1.Item(Team_index_1)("Index")
            ' Kept in a form-level field, so the selected team row is still available after this
            ' handler returns.
            Index_Team1_Transfer_Tab = X
            ' Every mode runs the same three steps in the same order: load the roster into the
            ' working table, then show the list, then show its player count. The display calls
            ' come after the load, so they see the new team.
            Select Case Parametres_Generaux.EDIT_MODE
                Case "DB_MODE"
                    ChargerTeamdansTableFormationTMP1(X)
                    AfficherListTeam1()
                    AfficherNbJoueurListTeam1()
                Case "KITSERVER_MODE"
                    ChargerTeamdansTableFormationTMP1(X)
                    AfficherListTeam1()
                    AfficherNbJoueurListTeam1()
                ' The OF modes also copy list 1's filter and team position into the second list
                ' before loading, but only while the lock box is checked.
                Case "OF_MODE", "OF_KITSERVER_MODE"
                    ' Case False does nothing. The second Case compares Checked with the
                    ' expression TeamGetsPlayer = True, which evaluates to True here, so it runs
                    ' exactly when the lock box is checked.
                    Select Case CheckEdit_Lock_Lists.Checked
                        Case False
                        Case TeamGetsPlayer = True
                            ' The filter is set before the team position. Team_index_1 is a
                            ' position in list 1 and is copied as a position, so it only points at
                            ' the same team if list 2 has the same filter and order.
                            ComboBox_Filter_2.SelectedIndex = Filter_index_1
                            ' Setting SelectedIndex in code raises ComboLST2's
                            ' SelectedIndexChanged event, just as a user pick would.
                            ComboLST2.SelectedIndex = Team_index_1
                    End Select

                    ChargerTeamdansTableFormationTMP1(X)
                    AfficherListTeam1()
                    AfficherNbJoueurListTeam1()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Fills the 32 rows of TableFormationTmp1_2013 with the team's roster, taken from the team row
    ''' SI4 of Table_Teams_2013. If the roster lookup for the team's ID gives an empty result, the
    ''' method changes nothing in the table.
    ''' </summary>
    Private Sub ChargerTeamdansTableFormationTMP1(ByVal SI4 As Integer)

        Dim myindex_2013 As Integer
        ' The team's "ID" column, not its row number, is the key used for the roster lookup.
        myindex_2013 = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(SI4).Item("ID")

        ' The lookup runs twice: once here to test for an empty result, and again on the next
        ' lines, where its result is stored in an Integer slot.
        If Find_Index_Rosters(myindex_2013) <> "" Then
            Dim buf As Integer
            buf = Find_Index_Rosters(myindex_2013)
            Dim X, Y As Integer
            Dim temp_1 As DataView

            Select Case Parametres_Generaux.EDIT_MODE
                Case "DB_MODE"
                Case "KITSERVER_MODE"
                Case "OF_KITSERVER_MODE"
                Case "OF_MODE"
            End Select

            ' The team's roster and number blocks are handed to the rost13 and numb13 readers. All
            ' the Pl and NPl reads below come from these two blocks, so these assignments must
            ' come first.
            Parametres_2013.rost13.RosterData = Parametres_2013.rosters_OF2013(buf)
            Parametres_2013.numb13.NumberData = Parametres_2013.numbers_OF2013(buf)

            ' Rows 0 to 31 are numbered in order, so the table must already contain at least 32
            ' rows or the indexing fails.
            For X = 0 To 31
                Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(X).Item("IDLigne") = X
            Next X

            ' Slot n of the number block goes into row n-1. For example, NPl1 goes into row 0 and
            ' NPl32 into row 31.
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(0).Item("N°") = Parametres_2013.numb13.NPl1
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(1).Item("N°") = Parametres_2013.numb13.NPl2
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(2).Item("N°") = Parametres_2013.numb13.NPl3
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(3).Item("N°") = Parametres_2013.numb13.NPl4
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(4).Item("N°") = Parametres_2013.numb13.NPl5
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(5).Item("N°") = Parametres_2013.numb13.NPl6
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(6).Item("N°") = Parametres_2013.numb13.NPl7
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(7).Item("N°") = Parametres_2013.numb13.NPl8
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(8).Item("N°") = Parametres_2013.numb13.NPl9
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(9).Item("N°") = Parametres_2013.numb13.NPl10
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(10).Item("N°") = Parametres_2013.numb13.NPl11
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(11).Item("N°") = Parametres_2013.numb13.NPl12
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(12).Item("N°") = Parametres_2013.numb13.NPl13
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(13).Item("N°") = Parametres_2013.numb13.NPl14
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(14).Item("N°") = Parametres_2013.numb13.NPl15
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(15).Item("N°") = Parametres_2013.numb13.NPl16
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(16).Item("N°") = Parametres_2013.numb13.NPl17
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(17).Item("N°") = Parametres_2013.numb13.NPl18
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(18).Item("N°") = Parametres_2013.numb13.NPl19
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(19).Item("N°") = Parametres_2013.numb13.NPl20
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(20).Item("N°") = Parametres_2013.numb13.NPl21
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(21).Item("N°") = Parametres_2013.numb13.NPl22
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(22).Item("N°") = Parametres_2013.numb13.NPl23
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(23).Item("N°") = Parametres_2013.numb13.NPl24
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(24).Item("N°") = Parametres_2013.numb13.NPl25
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(25).Item("N°") = Parametres_2013.numb13.NPl26
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(26).Item("N°") = Parametres_2013.numb13.NPl27
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(27).Item("N°") = Parametres_2013.numb13.NPl28
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(28).Item("N°") = Parametres_2013.numb13.NPl29
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(29).Item("N°") = Parametres_2013.numb13.NPl30
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(30).Item("N°") = Parametres_2013.numb13.NPl31
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(31).Item("N°") = Parametres_2013.numb13.NPl32

            ' Player IDs use the same slot-to-row mapping as the numbers above. The loop below
            ' uses these IDs to look up each player.
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(0).Item("IDJoueur") = Parametres_2013.rost13.Pl1
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(1).Item("IDJoueur") = Parametres_2013.rost13.Pl2
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(2).Item("IDJoueur") = Parametres_2013.rost13.Pl3
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(3).Item("IDJoueur") = Parametres_2013.rost13.Pl4
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(4).Item("IDJoueur") = Parametres_2013.rost13.Pl5
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(5).Item("IDJoueur") = Parametres_2013.rost13.Pl6
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(6).Item("IDJoueur") = Parametres_2013.rost13.Pl7
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(7).Item("IDJoueur") = Parametres_2013.rost13.Pl8
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(8).Item("IDJoueur") = Parametres_2013.rost13.Pl9
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(9).Item("IDJoueur") = Parametres_2013.rost13.Pl10
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(10).Item("IDJoueur") = Parametres_2013.rost13.Pl11
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(11).Item("IDJoueur") = Parametres_2013.rost13.Pl12
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(12).Item("IDJoueur") = Parametres_2013.rost13.Pl13
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(13).Item("IDJoueur") = Parametres_2013.rost13.Pl14
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(14).Item("IDJoueur") = Parametres_2013.rost13.Pl15
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(15).Item("IDJoueur") = Parametres_2013.rost13.Pl16
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(16).Item("IDJoueur") = Parametres_2013.rost13.Pl17
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(17).Item("IDJoueur") = Parametres_2013.rost13.Pl18
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(18).Item("IDJoueur") = Parametres_2013.rost13.Pl19
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(19).Item("IDJoueur") = Parametres_2013.rost13.Pl20
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(20).Item("IDJoueur") = Parametres_2013.rost13.Pl21
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(21).Item("IDJoueur") = Parametres_2013.rost13.Pl22
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(22).Item("IDJoueur") = Parametres_2013.rost13.Pl23
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(23).Item("IDJoueur") = Parametres_2013.rost13.Pl24
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(24).Item("IDJoueur") = Parametres_2013.rost13.Pl25
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(25).Item("IDJoueur") = Parametres_2013.rost13.Pl26
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(26).Item("IDJoueur") = Parametres_2013.rost13.Pl27
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(27).Item("IDJoueur") = Parametres_2013.rost13.Pl28
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(28).Item("IDJoueur") = Parametres_2013.rost13.Pl29
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(29).Item("IDJoueur") = Parametres_2013.rost13.Pl30
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(30).Item("IDJoueur") = Parametres_2013.rost13.Pl31
            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(31).Item("IDJoueur") = Parametres_2013.rost13.Pl32

            ' A fresh view over Table_Players_2013 is built, so searching it does not change the
            ' sort of any other view on that table.
            temp_1 = New DataView
            temp_1.Table = Parametres_Generaux.Main_Form.Table_Players_2013
            For Y = 0 To 31
                ' DataView.Find searches on the Sort key, so the key must be set before Find is
                ' called. It is set to the same value on every pass.
                temp_1.Sort = "PlayerID"
                ' Find returns the position of the matching row within the sorted view, or -1 when
                ' no row matches. The same position is then used to read that row through
                ' temp_1.Item.
                X = temp_1.Find(Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(Y).Item("IDJoueur"))
                ' Find returns -1 when the ID is not in Table_Players_2013; that row keeps its new
                ' number and ID, gets Index 0 and an empty Nom, and keeps the position and ratings
                ' it held before.
                If X >= 0 Then
                    ' Every copied value is converted with ToString before being stored, so the
                    ' columns receive text whatever type the player table holds.
                    Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(Y).Item("Index") = temp_1.Item(X).Item("Index").ToString
                    Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(Y).Item("PositionEnre") = temp_1.Item(X).Item("Positionenregistree").ToString
                    Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(Y).Item("GK") = temp_1.Item(X).Item("GK").ToString
                    Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(Y).Item("SW") = temp_1.Item(X).Item("SW").ToString
                    Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(Y).Item("CB") = temp_1.Item(X).Item("CB").ToString
                    Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(Y).Item("LB") = temp_1.Item(X).Item("LB").ToString
                    Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(Y).Item("RB") = temp_1.Item(X).Item("RB").ToString
                    Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(Y).Item("DMF") = temp_1.Item(X).Item("DMF").ToString
                    Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(Y).Item("CMF") = temp_1.Item(X).Item("CMF").ToString
                    Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(Y).Item("LMF") = temp_1.Item(X).Item("LMF").ToString
                    Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(Y).Item("RMF") = temp_1.Item(X).Item("RMF").ToString
                    Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(Y).Item("AMF") = temp_1.Item(X).Item("AMF").ToString
                    Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(Y).Item("LWF") = temp_1.Item(X).Item("LWF").ToString
                    Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(Y).Item("RWF") = temp_1.Item(X).Item("RWF").ToString
                    Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(Y).Item("SS") = temp_1.Item(X).Item("SS").ToString
                    Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(Y).Item("CF") = temp_1.Item(X).Item("CF").ToString
                Else
                    Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(Y).Item("Index") = 0
                    Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows(Y).Item("Nom") = ""
                End If
            Next Y

        End If

    End Sub

#Region "Lire formation 1 Tab Transfers"

    ''' <summary>
    ''' Reads the formation of team row SI4 into TableFormationTmp_2013. The formation is one
    ''' fixed-length block cut from the shared buffer Formations_Data_OF2013.
    ''' </summary>
    Private Sub Lire_Formation1_Data_DB(ByVal SI4 As Integer)

        Dim myf_in_2013 As Integer
        ' As with the roster, the team's "ID" column is the key for the formation lookup.
        myf_in_2013 = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(SI4).Item("ID")

        ' If the lookup gives an empty result, the method changes nothing. Otherwise the lookup
        ' runs again and its result becomes the block number.
        If Find_Index_Formation(myf_in_2013) <> "" Then
            Dim buffer_2013 As Integer
            buffer_2013 = Find_Index_Formation(myf_in_2013)
            ' ReDim gives slot buffer_2013 a new array with exactly Data_DB_Formations_Lenght_2013
            ' elements. Whatever that slot held before is discarded.
            ReDim Parametres_2013.formation_OF2013(buffer_2013)(Parametres_2013.Data_DB_Formations_Lenght_2013 - 1)
            ' BlockCopy works in bytes. The source offset is the block length times the block
            ' number, so with a length of L and block 3, the copy reads L bytes starting at byte
            ' 3L.
            System.Buffer.BlockCopy(Parametres_2013.Formations_Data_OF2013, Parametres_2013.Data_DB_Formations_Lenght_2013 * buffer_2013, Parametres_2013.formation_OF2013(buffer_2013), 0, Parametres_2013.Data_DB_Formations_Lenght_2013)
            ' The form13_DB reader is pointed at the fresh block; every property read below
            ' decodes from it.
            Parametres_2013.form13_DB.formationData = Parametres_2013.formation_OF2013(buffer_2013)

            ' Row 0 holds the team-wide values: team ID, the active flag, set-piece takers,
            ' captain and game-plan modifiers. It also holds the goalkeeper's position code.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("RelinkID") = Parametres_2013.form13_DB.TeamID
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("ActivCL") = Parametres_2013.form13_DB.IDActiv
            ' Only rows 1 to 10 receive X and Y coordinates; the goalkeeper in row 0 gets a
            ' position code but no X or Y.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(1).Item("PlayerPositionX") = Parametres_2013.form13_DB.PlayerPosition2X
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(2).Item("PlayerPositionX") = Parametres_2013.form13_DB.PlayerPosition3X
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(3).Item("PlayerPositionX") = Parametres_2013.form13_DB.PlayerPosition4X
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(4).Item("PlayerPositionX") = Parametres_2013.form13_DB.PlayerPosition5X
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(5).Item("PlayerPositionX") = Parametres_2013.form13_DB.PlayerPosition6X
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(6).Item("PlayerPositionX") = Parametres_2013.form13_DB.PlayerPosition7X
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(7).Item("PlayerPositionX") = Parametres_2013.form13_DB.PlayerPosition8X
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(8).Item("PlayerPositionX") = Parametres_2013.form13_DB.PlayerPosition9X
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(9).Item("PlayerPositionX") = Parametres_2013.form13_DB.PlayerPosition10X
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(10).Item("PlayerPositionX") = Parametres_2013.form13_DB.PlayerPosition11X
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(1).Item("PlayerPositionY") = Parametres_2013.form13_DB.PlayerPosition2Y
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(2).Item("PlayerPositionY") = Parametres_2013.form13_DB.PlayerPosition3Y
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(3).Item("PlayerPositionY") = Parametres_2013.form13_DB.PlayerPosition4Y
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(4).Item("PlayerPositionY") = Parametres_2013.form13_DB.PlayerPosition5Y
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(5).Item("PlayerPositionY") = Parametres_2013.form13_DB.PlayerPosition6Y
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(6).Item("PlayerPositionY") = Parametres_2013.form13_DB.PlayerPosition7Y
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(7).Item("PlayerPositionY") = Parametres_2013.form13_DB.PlayerPosition8Y
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(8).Item("PlayerPositionY") = Parametres_2013.form13_DB.PlayerPosition9Y
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(9).Item("PlayerPositionY") = Parametres_2013.form13_DB.PlayerPosition10Y
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(10).Item("PlayerPositionY") = Parametres_2013.form13_DB.PlayerPosition11Y
            ' Row n receives PlayerPosition n+1, with the goalkeeper code going to row 0. This
            ' matches the numbering used for the X and Y values above.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("PlayerPosition") = Parametres_2013.form13_DB.PlayerPositionGK
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(1).Item("PlayerPosition") = Parametres_2013.form13_DB.PlayerPosition2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(2).Item("PlayerPosition") = Parametres_2013.form13_DB.PlayerPosition3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(3).Item("PlayerPosition") = Parametres_2013.form13_DB.PlayerPosition4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(4).Item("PlayerPosition") = Parametres_2013.form13_DB.PlayerPosition5
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(5).Item("PlayerPosition") = Parametres_2013.form13_DB.PlayerPosition6
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(6).Item("PlayerPosition") = Parametres_2013.form13_DB.PlayerPosition7
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(7).Item("PlayerPosition") = Parametres_2013.form13_DB.PlayerPosition8
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(8).Item("PlayerPosition") = Parametres_2013.form13_DB.PlayerPosition9
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(9).Item("PlayerPosition") = Parametres_2013.form13_DB.PlayerPosition10
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(10).Item("PlayerPosition") = Parametres_2013.form13_DB.PlayerPosition11
            ' The set-piece takers, captain and game-plan values all go into row 0 only, so code
            ' that reads them back must look in that row.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("FKL") = Parametres_2013.form13_DB.FKL
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("FKS") = Parametres_2013.form13_DB.FKS
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("FK2") = Parametres_2013.form13_DB.FK2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("CKL") = Parametres_2013.form13_DB.CKL
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("CKR") = Parametres_2013.form13_DB.CKR
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("Pen") = Parametres_2013.form13_DB.Penalties
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("Cap") = Parametres_2013.form13_DB.Capitaine
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("GamePlanB") = Parametres_2013.form13_DB.ModifierPlanJeuB
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("GamePlanA") = Parametres_2013.form13_DB.ModifierPlanJeuA
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("GamePlanY") = Parametres_2013.form13_DB.ModifierPlanJeuY
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("GamePlanX") = Parametres_2013.form13_DB.ModifierPlanJeuX

        End If

    End Sub

#End Region

End Class

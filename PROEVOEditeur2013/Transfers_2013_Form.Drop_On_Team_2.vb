' Handles drag-and-drop editing between a player pool list and two team lists in a transfer
' window, plus several team 1 context-menu actions. A drop on the team 2 list writes into the team
' 2 working table in one of three ways: copying a player from the pool, swapping or moving one
' from team 1, or swapping two of its own rows. It then saves, reloads and redisplays the teams.
' The drag starts in ListPlayer's ItemDrag handler with the ListViewItem itself as payload, and
' the drop handler reads it back by that type's full name. Team rows are addressed by position in
' working tables on Main_Form, and each row's Index column points back to a row of
' Table_Players_2013. The menu actions write player order into formation bytes, reset every squad
' member's commentary value, and overwrite a player's record bytes from a template file.
Imports System.Data.DataRowState
Imports System.Runtime.InteropServices

Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once per drop on ListView2 and ends by reloading team 1 and refreshing its list,
    ''' whatever branch was taken.
    ''' </summary>
    Private Sub ListView2_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles ListView2.DragDrop


        Dim tmpListview As ListView = CType(sender, ListView)

        ' e.X and e.Y are screen coordinates, so they are converted to ListView client coordinates
        ' before hit-testing; without this GetItemAt would test the wrong spot.
        Dim pp As New Point(e.X, e.Y)
        Dim pinsertion As Point = tmpListview.PointToClient(pp)

        Dim addXinsert As Integer = pinsertion.X
        Dim addYinsert As Integer = tmpListview.PointToClient(New Point(e.X, e.Y)).Y

        Dim insertIndex As Integer
        Dim itemUnderDrop As ListViewItem = tmpListview.GetItemAt(addXinsert, addYinsert)
        ' A selected row in ListView2 takes priority over the row under the cursor, so dropping
        ' anywhere while a row is selected targets that selected row.
        If ListView2.SelectedIndices.Count > 0 Then
            insertIndex = ListView2.SelectedIndices(0)
        ElseIf itemUnderDrop IsNot Nothing Then
            insertIndex = itemUnderDrop.Index
        ElseIf Not ((ListPlayer.Focused And ctrlPress = 1) Or (ListView1.Focused And RBtnAjout.Checked)) Then
            Return
        End If

        Dim uneRow As DataRow
        ' The new row is filled with the values that mark an empty team slot: blank name, number
        ' 255, and IDs of 0, which are the same values written when a team 1 slot is cleared
        ' below.
        uneRow = Main_Form.TableFormationTmp_OF2_2013.NewRow()

        uneRow("Nom") = ""
        uneRow("N°") = 255
        uneRow("IDJoueur") = 0
        uneRow("Index") = 0
        Dim Nafter As String


        ' The source list is told apart by which control has focus, not by the drag data.
        ' ListPlayer is the pool, ListView1 is team 1, and ListView2 is team 2 reordering its own
        ' rows. In every branch the target row is ListView2's selected row, or the row under the
        ' drop point when none is selected. Only an append needs neither.
        If ListPlayer.Focused And (e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", False)) Then
            Dim A As ListViewItem = CType(e.Data.GetData("System.Windows.Forms.ListViewItem"), ListViewItem)

            Dim NUMfinal As String
            Dim DeQui As String
            Dim Nom As String
            Dim IDJ As String
            Dim Index As String
            Dim DQ As String
            Dim row As Integer

            Dim selindTarget As Integer
            Dim selindsrc As Integer
            Dim indexsrc As Integer
            Dim indexreel_Player As Integer

            ' ToolStripComboBox1 selects which source fills ListPlayer, so the dragged item's
            ' position must be translated through that same source to find its row in
            ' Table_Players_2013.
            selindsrc = ToolStripComboBox1.SelectedIndex
            selindTarget = ToolStripComboSelec.SelectedIndex
            indexsrc = A.Index

            Select Case selindsrc

                ' These selections show the sorted player view, whose Index column gives the
                ' player table row; selections 3, 9, 10 and 11 use their own tables laid out row
                ' for row with the list.
                Case 0, 1, 2, 4, 5, 6, 7, 8, 12
                    If (indexsrc >= 0) Then indexreel_Player = CInt(vue_triee_Players(indexsrc)("Index"))

                Case 3
                    If (indexsrc >= 0) Then indexreel_Player = CInt(TableFormationListPlayer_2013_Bis.Rows(indexsrc)("Index"))
                Case 9
                    If (indexsrc >= 0) Then indexreel_Player = CInt(tableDuplicate.Rows(indexsrc)("Index"))

                Case 10
                    If (indexsrc >= 0) Then indexreel_Player = CInt(tableDuplicate2.Rows(indexsrc)("Index"))

                Case 11
                    If (indexsrc >= 0) Then indexreel_Player = CInt(tableSearch.Rows(indexsrc)("Index"))

                Case Else

            End Select

            ' The name, PlayerID and Index all come from the same player table row; PlayerID is
            ' what gets written into the team's IDJoueur column.
            Nom = Main_Form.Table_Players_2013.Rows(indexreel_Player)("Nom")
            ' Every player copied from the pool gets the number 32, whatever number it had
            ' elsewhere.
            NUMfinal = 32
            DQ = Main_Form.Table_Players_2013.Rows(indexreel_Player)("PlayerID")

            Index = Main_Form.Table_Players_2013.Rows(indexreel_Player)("Index")

            ' The target is the selected team 2 row, or the row under the drop point when none
            ' is selected.
            row = insertIndex

            ' With ctrlPress 0, the target team 2 row is overwritten. With 1, the player goes
            ' into the first empty row. Any other value writes nothing.
            Select Case ctrlPress
                Case 0
                    Main_Form.TableFormationTmp2_2013.Rows(row)("Nom") = Nom
                    Main_Form.TableFormationTmp2_2013.Rows(row)("N°") = NUMfinal
                    Main_Form.TableFormationTmp2_2013.Rows(row)("IDJoueur") = DQ
                    Main_Form.TableFormationTmp2_2013.Rows(row)("Index") = Index
                Case 1
                    ' The append position is the first row whose IDJoueur is not above 0. When
                    ' every row is filled, nothing is written.
                    Dim Nombre_Joueur5 As Integer = FirstEmptyRow(Main_Form.TableFormationTmp2_2013)
                    If Nombre_Joueur5 >= 0 Then
                        Main_Form.TableFormationTmp2_2013.Rows(Nombre_Joueur5)("Nom") = Nom
                        Main_Form.TableFormationTmp2_2013.Rows(Nombre_Joueur5)("N°") = NUMfinal
                        Main_Form.TableFormationTmp2_2013.Rows(Nombre_Joueur5)("IDJoueur") = DQ
                        Main_Form.TableFormationTmp2_2013.Rows(Nombre_Joueur5)("Index") = Index
                    End If
                Case Else
            End Select

        End If

        ' Dragging from team 1 needs insertIndex only for swap and replace; the add path picks its
        ' own row with FirstEmptyRow.
        If ListView1.Focused And (e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", False)) Then
            Dim A As ListViewItem = CType(e.Data.GetData("System.Windows.Forms.ListViewItem"), ListViewItem)

            Dim NUMfinal As String
            Dim DeQui As String
            Dim Nom As String
            Dim IDJ As String
            Dim Index As String
            Dim DQ As String
            Dim row As Integer

            Dim rowsrc As Integer = A.Index
            Dim row2 As Integer = insertIndex

            ' The source row is read by the dragged item's position, so ListView1 rows must line
            ' up with TableFormationTmp1_2013 rows.
            Nom = Main_Form.TableFormationTmp1_2013.Rows(rowsrc)("Nom")
            NUMfinal = Main_Form.TableFormationTmp1_2013.Rows(rowsrc)("N°")
            DQ = Main_Form.TableFormationTmp1_2013.Rows(rowsrc)("IDJoueur")

            Index = Main_Form.TableFormationTmp1_2013.Rows(rowsrc)("Index")

            ' The target's four fields are captured before any write so that the swap can put them
            ' back into the team 1 row. Example: team 1 row 2 holds X and team 2 row 5 holds Y;
            ' after a swap, team 2 row 5 holds X and team 1 row 2 holds Y.
            Dim Nom_Before As String = CType(Main_Form.TableFormationTmp2_2013.Rows(row2)("Nom"), String)
            Dim NUMfinal_before As String = CType(Main_Form.TableFormationTmp2_2013.Rows(row2)("N°"), String)
            Dim DQ_before As String = CType(Main_Form.TableFormationTmp2_2013.Rows(row2)("IDJoueur"), String)
            Dim Index_before As String = CType(Main_Form.TableFormationTmp2_2013.Rows(row2)("Index"), String)

            If RBtnEchange.Checked Then
                Main_Form.TableFormationTmp2_2013.Rows(row2)("Nom") = Nom
                Main_Form.TableFormationTmp2_2013.Rows(row2)("N°") = NUMfinal
                Main_Form.TableFormationTmp2_2013.Rows(row2)("IDJoueur") = DQ
                Main_Form.TableFormationTmp2_2013.Rows(row2)("Index") = Index

                Main_Form.TableFormationTmp1_2013.Rows(rowsrc)("Nom") = Nom_Before
                Main_Form.TableFormationTmp1_2013.Rows(rowsrc)("N°") = NUMfinal_before
                Main_Form.TableFormationTmp1_2013.Rows(rowsrc)("IDJoueur") = DQ_before
                Main_Form.TableFormationTmp1_2013.Rows(rowsrc)("Index") = Index_before

            End If

            ' In replace mode the team 2 target is overwritten and its previous occupant is
            ' dropped rather than sent to team 1.
            If RBtnRemplace.Checked Then
                Main_Form.TableFormationTmp2_2013.Rows(row2)("Nom") = Nom
                Main_Form.TableFormationTmp2_2013.Rows(row2)("N°") = NUMfinal
                Main_Form.TableFormationTmp2_2013.Rows(row2)("IDJoueur") = DQ
                Main_Form.TableFormationTmp2_2013.Rows(row2)("Index") = Index

                Dim Position3 As String

                ' Index was read from the team 1 row and is used here as a row number of the
                ' player table to fetch the incoming player's stored position.
                Position3 = Main_Form.Table_Players_2013.Rows(Index)("PositionEnregistree")
                Dim PES As String
                PES = Position3.ToString

                Dim Rempla1 As DataView
                Rempla1 = New DataView(Main_Form.TableFormationTmp1_2013)
                ' A replacement row is looked for first among rows past IDligne 10 with the same
                ' stored position. If there is none, the fallback is any row whose column named by
                ' that position is True and that is not the incoming player. PES is pasted into
                ' the filter text, so for the fallback it must be a column name of TMP1. If both
                ' filters come back empty, no replacement is read.
                Rempla1.RowFilter = "IDligne > 10" & " And " & "PositionEnre = " & " '" & PES & "' "
                Dim countRempla As Integer
                countRempla = Rempla1.Count

                Dim IDJoueurRemplacant2 As Integer
                Dim IDligneRemplacant2 As Integer
                Dim IndexRemplacant2 As Integer
                Dim DeQuiRemplacant2 As Integer

                If (countRempla = 0) Then
                    Dim Rempla12 As DataView
                    Rempla12 = New DataView(Main_Form.TableFormationTmp1_2013)
                    Rempla12.RowFilter = "" & PES & " = True and IDJoueur <> " & DQ & ""
                    Dim count As Integer
                    count = Rempla12.Count

                    If count > 0 Then
                        IDJoueurRemplacant2 = CInt(Rempla12(0)("IDJoueur"))
                        IDligneRemplacant2 = CInt(Rempla12(0)("IDLigne"))
                        IndexRemplacant2 = CInt(Rempla12(0)("Index"))
                    End If
                Else
                    IDJoueurRemplacant2 = CInt(Rempla1(0)("IDJoueur"))
                    IDligneRemplacant2 = CInt(Rempla1(0)("IDLigne"))
                    IndexRemplacant2 = CInt(Rempla1(0)("Index"))
                End If

                ' With the auto-sub box checked, the emptied team 1 slot is handed to autosub
                ' along with the team index; otherwise the slot is reset to the empty-slot values.
                If CheckBoxAS.Checked Then
                    autosub(Main_Form.TableFormationTmp1_2013, rowsrc, Index_Team1_Transfer_Tab)
                Else
                    Main_Form.TableFormationTmp1_2013.Rows(rowsrc)("Nom") = ""
                    Main_Form.TableFormationTmp1_2013.Rows(rowsrc)("IDJoueur") = 0
                    Main_Form.TableFormationTmp1_2013.Rows(rowsrc)("Index") = 0
                    Main_Form.TableFormationTmp1_2013.Rows(rowsrc)("N°") = 255
                End If
            End If

            ' Add mode fills the first empty team 2 row and then empties the team 1 source row.
            ' When team 2 has no empty row, nothing changes in either table.
            If RBtnAjout.Checked AndAlso FirstEmptyRow(Main_Form.TableFormationTmp2_2013) >= 0 Then

                Dim Nombre_Joueur2 As Integer = FirstEmptyRow(Main_Form.TableFormationTmp2_2013)

                Main_Form.TableFormationTmp2_2013.Rows(Nombre_Joueur2)("Nom") = Nom
                Main_Form.TableFormationTmp2_2013.Rows(Nombre_Joueur2)("N°") = NUMfinal
                Main_Form.TableFormationTmp2_2013.Rows(Nombre_Joueur2)("IDJoueur") = DQ
                Main_Form.TableFormationTmp2_2013.Rows(Nombre_Joueur2)("Index") = Index

                Dim Position3 As String

                ' This lookup and the two filters repeat the replace branch step for step against
                ' the same team 1 table.
                Position3 = Main_Form.Table_Players_2013.Rows(Index)("PositionEnregistree")
                Dim PES As String
                PES = Position3.ToString

                Dim Rempla1 As DataView
                Rempla1 = New DataView(Main_Form.TableFormationTmp1_2013)
                Rempla1.RowFilter = "IDligne > 10" & " And " & "PositionEnre = " & " '" & PES & "' "
                Dim countRempla As Integer
                countRempla = Rempla1.Count

                Dim IDJoueurRemplacant2 As Integer
                Dim IDligneRemplacant2 As Integer
                Dim IndexRemplacant2 As Integer
                Dim DeQuiRemplacant2 As Integer

                If (countRempla = 0) Then
                    Dim Rempla12 As DataView
                    Rempla12 = New DataView(Main_Form.TableFormationTmp1_2013)
                    Rempla12.RowFilter = "" & PES & " = True and IDJoueur <> " & DQ & ""
                    Dim count As Integer
                    count = Rempla12.Count

                    If count > 0 Then
                        IDJoueurRemplacant2 = CInt(Rempla12(0)("IDJoueur"))
                        IDligneRemplacant2 = CInt(Rempla12(0)("IDLigne"))
                        IndexRemplacant2 = CInt(Rempla12(0)("Index"))
                    End If
                Else
                    IDJoueurRemplacant2 = CInt(Rempla1(0)("IDJoueur"))
                    IDligneRemplacant2 = CInt(Rempla1(0)("IDLigne"))
                    IndexRemplacant2 = CInt(Rempla1(0)("Index"))
                End If

                If CheckBoxAS.Checked Then
                    autosub(Main_Form.TableFormationTmp1_2013, rowsrc, Index_Team1_Transfer_Tab)
                Else

                    ' These four values are the same empty-slot markers used in the replace
                    ' branch, so FirstEmptyRow later sees this row as free because IDJoueur is 0.
                    Main_Form.TableFormationTmp1_2013.Rows(rowsrc)("Nom") = ""
                    Main_Form.TableFormationTmp1_2013.Rows(rowsrc)("IDJoueur") = 0
                    Main_Form.TableFormationTmp1_2013.Rows(rowsrc)("Index") = 0
                    Main_Form.TableFormationTmp1_2013.Rows(rowsrc)("N°") = 255

                End If
            End If

        End If

        ' Reordering within team 2 swaps all four fields between the dragged row and the target
        ' row. Example: dragging row 3 onto row 7 exchanges their contents, and dropping a row on
        ' itself writes back the same values.
        If ListView2.Focused And (e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", False)) Then

            Dim A As ListViewItem = CType(e.Data.GetData("System.Windows.Forms.ListViewItem"), ListViewItem)
            Dim NUM_before As String
            Dim DeQui_before As String
            Dim Nom_before As String
            Dim IDJ_before As String
            Dim Index_before As String
            Dim DQ_before As String

            Dim NUM_after As String
            Dim DeQui_after As String
            Dim Nom_after As String
            Dim IDJ_after As String
            Dim Index_after As String
            Dim DQ_after As String
            Dim rowsrc As Integer = A.Index
            Dim row2 As Integer = insertIndex


            ' Both rows are read in full before either is written; writing first would copy one
            ' row's values over both.
            Nom_before = Main_Form.TableFormationTmp2_2013.Rows(rowsrc)("Nom")
            NUM_before = Main_Form.TableFormationTmp2_2013.Rows(rowsrc)("N°")
            DQ_before = Main_Form.TableFormationTmp2_2013.Rows(rowsrc)("IDJoueur")
            Index_before = Main_Form.TableFormationTmp2_2013.Rows(rowsrc)("Index")

            Nom_after = Main_Form.TableFormationTmp2_2013.Rows(row2)("Nom")
            NUM_after = Main_Form.TableFormationTmp2_2013.Rows(row2)("N°")
            DQ_after = Main_Form.TableFormationTmp2_2013.Rows(row2)("IDJoueur")
            Index_after = Main_Form.TableFormationTmp2_2013.Rows(row2)("Index")

            Main_Form.TableFormationTmp2_2013.Rows(row2)("Nom") = Nom_before
            Main_Form.TableFormationTmp2_2013.Rows(row2)("N°") = NUM_before
            Main_Form.TableFormationTmp2_2013.Rows(row2)("IDJoueur") = DQ_before
            Main_Form.TableFormationTmp2_2013.Rows(row2)("Index") = Index_before

            Main_Form.TableFormationTmp2_2013.Rows(rowsrc)("Nom") = Nom_after
            Main_Form.TableFormationTmp2_2013.Rows(rowsrc)("N°") = NUM_after
            Main_Form.TableFormationTmp2_2013.Rows(rowsrc)("IDJoueur") = DQ_after
            Main_Form.TableFormationTmp2_2013.Rows(rowsrc)("Index") = Index_after
        End If

        ' Only the OF view saves team 2 and reloads it through the OF1 loader; for the other items
        ' the drop's edits stay in the working table without this save.
        Select Case ComboBox_Show_OF2_ListTeam2.SelectedItem

            Case "[PES 2013] OF"

                Call SaveTeamdansTableFormationTMP2(Index_Team2_Transfer_Tab)
                Call ChargerTeamdansTableFormationTMP2_2013_OF1(Index_Team2_Transfer_Tab)
                Call AfficherListTeam2_2013_OF1(Index_Team2_Transfer_Tab)
                Call AfficherNbJoueurListTeam2()
                ' When both lists show the same team, saving team 1 here would write the team 1
                ' table over what was just saved from team 2, so it is skipped.
                If Index_Team1_Transfer_Tab <> Index_Team2_Transfer_Tab Then
                    Call SaveTeamdansTableFormationTMP1(Index_Team1_Transfer_Tab)
                End If


            Case "[PES 2013] OF2"

            Case "[PES 2011] OF2"

            Case Else

        End Select

        ' Team 1 is reloaded from its saved state in every case, so its list reflects what the
        ' save step wrote.
        Call ChargerTeamdansTableFormationTMP1(Index_Team1_Transfer_Tab)
        Call AfficherListTeam1()
        Call AfficherNbJoueurListTeam1()

        ' Lets the player form recompute which team and club the players belong to after the
        ' rosters changed.
        Players_2013_Form.FindPlayerInTeamAndClub()

    End Sub

    ''' <summary>
    ''' Returns the position of the first row whose IDJoueur is DBNull or not above 0, or -1 when
    ''' every row is filled or the table is empty. Example: IDs 5, 12, 0, 0 give 2.
    ''' </summary>
    Private Function FirstEmptyRow(table As DataTable) As Integer
        For i As Integer = 0 To table.Rows.Count - 1
            Dim id As Object = table.Rows(i)("IDJoueur")
            If IsDBNull(id) OrElse CLng(id) <= 0 Then Return i
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Acts only in the two OF modes; DB and kitserver modes leave the data untouched.
    ''' </summary>
    Private Sub SavePlayersOrderAsRostersHereToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SavePlayersOrderAsRostersHereToolStripMenuItem.Click
        Dim IndexTeamdansTableListTeam As Integer
        Dim Order_PL As Integer
        Dim indexReelTeam As Integer
        Dim FileName As String
        Dim FileNameSplit As String
        Dim selindexTeam As Integer

        Dim IDTeamFormation As Integer
        Select Case EDIT_MODE
            Case "DB_MODE"

            Case "KITSERVER_MODE"

            Case "OF_MODE", "OF_KITSERVER_MODE"

                ' Each of the first 32 team 1 rows gets its own position as PlayerOrder, so the
                ' current on-screen order becomes the saved order; the table must have at least 32
                ' rows.
                For Order_PL = 0 To 31
                    Main_Form.TableFormationTmp1_2013.Rows(Order_PL)("PlayerOrder") = Order_PL
                Next Order_PL

                selindexTeam = ComboLST1.SelectedIndex
                indexReelTeam = CInt(vue_triee_Teams_1.Item(selindexTeam)("Index"))
                IDTeamFormation = CInt(Main_Form.Table_Teams_2013.Rows(indexReelTeam)("ID"))
                ' An empty string from Find_Index_Formation means the team has no formation entry,
                ' and then nothing is written.
                If Find_Index_Formation(IDTeamFormation) <> "" Then
                    Dim indexFormationOF2 As Integer = CInt(Find_Index_Formation(IDTeamFormation))

                    ' formation_OF2013(indexFormationOF2) is an array, so form13_OF.formationData
                    ' refers to that same array rather than a copy.
                    form13_OF.formationData = formation_OF2013(indexFormationOF2)

                    form13_OF.Po1 = CInt(Main_Form.TableFormationTmp1_2013.Rows(0)("PlayerOrder"))
                    form13_OF.Po2 = CInt(Main_Form.TableFormationTmp1_2013.Rows(1)("PlayerOrder"))
                    form13_OF.Po3 = CInt(Main_Form.TableFormationTmp1_2013.Rows(2)("PlayerOrder"))
                    form13_OF.Po4 = CInt(Main_Form.TableFormationTmp1_2013.Rows(3)("PlayerOrder"))
                    form13_OF.Po5 = CInt(Main_Form.TableFormationTmp1_2013.Rows(4)("PlayerOrder"))
                    form13_OF.Po6 = CInt(Main_Form.TableFormationTmp1_2013.Rows(5)("PlayerOrder"))
                    form13_OF.Po7 = CInt(Main_Form.TableFormationTmp1_2013.Rows(6)("PlayerOrder"))
                    form13_OF.Po8 = CInt(Main_Form.TableFormationTmp1_2013.Rows(7)("PlayerOrder"))
                    form13_OF.Po9 = CInt(Main_Form.TableFormationTmp1_2013.Rows(8)("PlayerOrder"))
                    form13_OF.Po10 = CInt(Main_Form.TableFormationTmp1_2013.Rows(9)("PlayerOrder"))
                    form13_OF.Po11 = CInt(Main_Form.TableFormationTmp1_2013.Rows(10)("PlayerOrder"))
                    form13_OF.Po12 = CInt(Main_Form.TableFormationTmp1_2013.Rows(11)("PlayerOrder"))
                    form13_OF.Po13 = CInt(Main_Form.TableFormationTmp1_2013.Rows(12)("PlayerOrder"))
                    form13_OF.Po14 = CInt(Main_Form.TableFormationTmp1_2013.Rows(13)("PlayerOrder"))
                    form13_OF.Po15 = CInt(Main_Form.TableFormationTmp1_2013.Rows(14)("PlayerOrder"))
                    form13_OF.Po16 = CInt(Main_Form.TableFormationTmp1_2013.Rows(15)("PlayerOrder"))
                    form13_OF.Po17 = CInt(Main_Form.TableFormationTmp1_2013.Rows(16)("PlayerOrder"))
                    form13_OF.Po18 = CInt(Main_Form.TableFormationTmp1_2013.Rows(17)("PlayerOrder"))
                    form13_OF.Po19 = CInt(Main_Form.TableFormationTmp1_2013.Rows(18)("PlayerOrder"))
                    form13_OF.Po20 = CInt(Main_Form.TableFormationTmp1_2013.Rows(19)("PlayerOrder"))
                    form13_OF.Po21 = CInt(Main_Form.TableFormationTmp1_2013.Rows(20)("PlayerOrder"))
                    form13_OF.Po22 = CInt(Main_Form.TableFormationTmp1_2013.Rows(21)("PlayerOrder"))
                    form13_OF.Po23 = CInt(Main_Form.TableFormationTmp1_2013.Rows(22)("PlayerOrder"))
                    form13_OF.Po24 = CInt(Main_Form.TableFormationTmp1_2013.Rows(23)("PlayerOrder"))
                    form13_OF.Po25 = CInt(Main_Form.TableFormationTmp1_2013.Rows(24)("PlayerOrder"))
                    form13_OF.Po26 = CInt(Main_Form.TableFormationTmp1_2013.Rows(25)("PlayerOrder"))
                    form13_OF.Po27 = CInt(Main_Form.TableFormationTmp1_2013.Rows(26)("PlayerOrder"))
                    form13_OF.Po28 = CInt(Main_Form.TableFormationTmp1_2013.Rows(27)("PlayerOrder"))
                    form13_OF.Po29 = CInt(Main_Form.TableFormationTmp1_2013.Rows(28)("PlayerOrder"))
                    form13_OF.Po30 = CInt(Main_Form.TableFormationTmp1_2013.Rows(29)("PlayerOrder"))
                    form13_OF.Po31 = CInt(Main_Form.TableFormationTmp1_2013.Rows(30)("PlayerOrder"))
                    form13_OF.Po32 = CInt(Main_Form.TableFormationTmp1_2013.Rows(31)("PlayerOrder"))


                    ' Writes that formation's bytes back into the combined formation buffer at its
                    ' slot. Example: index 3 with record length L starts at byte 3·L and spans L
                    ' bytes.
                    Buffer.BlockCopy(formation_OF2013(indexFormationOF2), 0, Formations_Data_OF2013, Data_Formations_Lenght_2013 * indexFormationOF2, Data_Formations_Lenght_2013)
                End If

        End Select


    End Sub

    ''' <summary>
    ''' Passes the ListViewItem itself as drag data, so its format name is
    ''' System.Windows.Forms.ListViewItem, which the drop handler checks for; DoDragDrop returns
    ''' only after the drop finishes.
    ''' </summary>
    Private Sub ListPlayer_ItemDrag(sender As Object, e As ItemDragEventArgs) Handles ListPlayer.ItemDrag
        If sender Is Nothing Then Return
        If Not TypeOf sender Is ListView Then Return

        Dim LstVw As ListView = CType(sender, ListView)
        LstVw.DoDragDrop(e.Item, DragDropEffects.Copy Or DragDropEffects.Move)

        LstVw = Nothing

    End Sub

    ''' <summary>
    ''' Records the index of the item under the cursor in IndexInsertion while dragging over the
    ''' pool; over empty space the previous value is kept.
    ''' </summary>
    Private Sub ListPlayer_DragOver(sender As Object, e As DragEventArgs) Handles ListPlayer.DragOver

        If sender Is Nothing Then Return
        If Not TypeOf sender Is ListView Then Return

        If e.Data.GetDataPresent(GetType(ListViewItem)) Then

            Dim dropLocation As Point = ListPlayer.PointToClient(New Point(e.X, e.Y))
            Dim ItemUnder As ListViewItem = ListPlayer.GetItemAt(dropLocation.X, dropLocation.Y)
            If ItemUnder Is Nothing Then Return

            IndexInsertion = ItemUnder.Index

        End If

    End Sub

    Private Sub RemoveCommentarywholeTeamToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoveCommentarywholeTeamToolStripMenuItem.Click
        Dim Value As Double
        Dim indexInside As Integer
        Dim selindexTeam As Integer
        Dim indexreel As Integer

        ' Walks the first 32 team 1 rows and skips empty slots, whose IDJoueur is 0, so only real
        ' players are changed.
        For indexInside = 0 To 31

            If Main_Form.TableFormationTmp1_2013.Rows(indexInside)("IDJoueur") > 0 Then
                indexreel = CInt(Main_Form.TableFormationTmp1_2013.Rows(indexInside)("Index"))
                ' The Commentaire column of the player's row in the player table gets the same
                ' fixed value for each squad member.
                Main_Form.Table_Players_2013.Rows(indexreel)("Commentaire") = 4294967295
            End If

        Next
        MessageBox.Show("Comentaries have been removed for all Players from" + " " & ComboLST1.Text, "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub ErasePlayerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ErasePlayerToolStripMenuItem.Click

        Try

            ' The template record is read from the Ressources folder next to the executable; if it
            ' is missing, the exception is logged and nothing changes.
            Dim Fichier As String = System.Windows.Forms.Application.StartupPath & "\Ressources\Dummy.player13"
            Dim Data() As Byte = IO.File.ReadAllBytes(Fichier)

            ' With no row selected, SelectedIndices(0) throws and the catch logs it without
            ' showing a message.
            Dim row As Integer = ListView1.SelectedIndices(0)
            Dim indexPlayer As Integer = CInt(Main_Form.TableFormationTmp1_2013.Rows(row)("Index"))

            ' Copies 224 template bytes, starting at byte 4 of the file, to offset 4 +
            ' 228·indexPlayer. Example: player 10 is written at bytes 2284 through 2507, and the 4
            ' bytes just before that span are left as they were.
            Buffer.BlockCopy(Data, 4, Players_Data_OF2013, 4 + 228 * indexPlayer, 224)

            ' Re-reads the player from the byte array, so the player form shows the erased values
            ' before team 1's list is redrawn.
            Players_2013_Form.LireDataPlayer_2013(indexPlayer)

            MessageBox.Show("Player have been erased in " & ComboLST1.Text, "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Call AfficherListTeam1()

        Catch ex As Exception
            MyLog.Write(ex.Message, cLog.LEVEL._ERROR)
        End Try

    End Sub

End Class

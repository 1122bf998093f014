' Handles reordering the squad list and editing shirt numbers on the team form, working on the
' shared Main_Form.TableFormationTmp_2013 table and relying on its row positions matching the
' list's item positions. A drag-and-drop either swaps four player columns between two rows or, in
' the OF modes, swaps the two rows' PlayerOrder values; it then saves and redraws through the
' form's save, load and display methods, all keyed by Current_Team_Index. Pressing Enter in the
' number box writes the number to the temporary row, the list, a player-table column chosen by the
' team's range and the numbers_OF2013 array. It then refreshes the views and moves on to the next
' row.
Partial Public Class Teams_2013_Form
    Inherits System.Windows.Forms.Form

    Private Sub ListViewForm_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListViewForm.DragDrop
        ' Drop operation: drop item.

        Select Case EDIT_MODE
            ' Swaps the dragged row with the list's first selected row, not with the row under the
            ' cursor. SelectedIndices(0) therefore requires at least one selected item.
            Case "DB_MODE"
                ' Retrieve item.
                Dim targetListView As ListView = CType(sender, ListView)
                Dim targetPoint As Point = targetListView.PointToClient(New Point(e.X, e.Y))
                Dim targetPosX As Integer = targetPoint.X
                Dim targetPosY As Integer = targetPoint.Y

                Dim additionalItem As ListViewItem

                With ListViewForm
                    Dim TeamIndex As Integer
                    TeamIndex = Current_Team_Index
                    If e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", False) Then
                        additionalItem = CType(e.Data.GetData("System.Windows.Forms.ListViewItem"), ListViewItem)
                        ' The dragged item's Index is its list position, and it is used directly
                        ' as a row number in TableFormationTmp_2013.
                        Dim additionalItemIndex As Integer = additionalItem.Index
                        Dim targetListViewSelectedIndices As Integer = .SelectedIndices(0)
                        Dim NomsTemp, JoueurIDTemp As String
                        Dim noJoueurTemp, IndexTemp As String

                        ' All four values of both rows are read into temporaries before any write,
                        ' so neither row's data is lost. For example, dragging row 3 while row 0
                        ' is selected leaves row 0 holding row 3's name, number, player ID and
                        ' Index, and row 3 holding row 0's.
                        NomsTemp = CType(Main_Form.TableFormationTmp_2013.Rows(additionalItemIndex)("Nom"), String)
                        noJoueurTemp = CType(Main_Form.TableFormationTmp_2013.Rows(additionalItemIndex)("N°"), String)

                        JoueurIDTemp = CType(Main_Form.TableFormationTmp_2013.Rows(additionalItemIndex)("IDJoueur"), String)
                        IndexTemp = CType(Main_Form.TableFormationTmp_2013.Rows(additionalItemIndex)("Index"), String)


                        Dim NomsTemp_, JoueurIDTemp_, noJoueurTemp_, IndexTemp_ As String


                        NomsTemp_ = CType(Main_Form.TableFormationTmp_2013.Rows(targetListViewSelectedIndices)("Nom"), String)
                        noJoueurTemp_ = CType(Main_Form.TableFormationTmp_2013.Rows(targetListViewSelectedIndices)("N°"), String)

                        JoueurIDTemp_ = CType(Main_Form.TableFormationTmp_2013.Rows(targetListViewSelectedIndices)("IDJoueur"), String)
                        IndexTemp_ = CType(Main_Form.TableFormationTmp_2013.Rows(targetListViewSelectedIndices)("Index"), String)

                        ' Only these four columns move; any other column of the two rows stays
                        ' with its position.
                        Main_Form.TableFormationTmp_2013.Rows(targetListViewSelectedIndices)("Nom") = NomsTemp
                        Main_Form.TableFormationTmp_2013.Rows(targetListViewSelectedIndices)("N°") = noJoueurTemp
                        Main_Form.TableFormationTmp_2013.Rows(targetListViewSelectedIndices)("IDJoueur") = JoueurIDTemp
                        Main_Form.TableFormationTmp_2013.Rows(targetListViewSelectedIndices)("Index") = IndexTemp

                        Main_Form.TableFormationTmp_2013.Rows(additionalItemIndex)("Nom") = NomsTemp_
                        Main_Form.TableFormationTmp_2013.Rows(additionalItemIndex)("N°") = noJoueurTemp_
                        Main_Form.TableFormationTmp_2013.Rows(additionalItemIndex)("IDJoueur") = JoueurIDTemp_
                        Main_Form.TableFormationTmp_2013.Rows(additionalItemIndex)("Index") = IndexTemp_

                        ' Runs after the swap, so the save, reload and both display calls, each
                        ' given the current team index, work on the swapped rows.
                        SaveTeamdansTableFormationTMP(TeamIndex)
                        ChargerTeamdansTableFormationTMP(TeamIndex)
                        AfficherListTeamFormation(TeamIndex)
                        AfficherPositionJoueur_PT1(TeamIndex)
                    End If
                End With
            ' Performs the same swap and the same refresh sequence as DB_MODE, step for step.
            Case "KITSERVER_MODE"
                ' Retrieve item.
                Dim targetListView As ListView = CType(sender, ListView)
                Dim targetPoint As Point = targetListView.PointToClient(New Point(e.X, e.Y))
                Dim targetPosX As Integer = targetPoint.X
                Dim targetPosY As Integer = targetPoint.Y

                Dim additionalItem As ListViewItem

                With ListViewForm
                    Dim TeamIndex As Integer
                    TeamIndex = Current_Team_Index
                    If e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", False) Then
                        additionalItem = CType(e.Data.GetData("System.Windows.Forms.ListViewItem"), ListViewItem)
                        Dim additionalItemIndex As Integer = additionalItem.Index
                        Dim targetListViewSelectedIndices As Integer = .SelectedIndices(0)
                        Dim NomsTemp, JoueurIDTemp As String
                        Dim noJoueurTemp, IndexTemp As String

                        NomsTemp = CType(Main_Form.TableFormationTmp_2013.Rows(additionalItemIndex)("Nom"), String)
                        noJoueurTemp = CType(Main_Form.TableFormationTmp_2013.Rows(additionalItemIndex)("N°"), String)

                        JoueurIDTemp = CType(Main_Form.TableFormationTmp_2013.Rows(additionalItemIndex)("IDJoueur"), String)
                        IndexTemp = CType(Main_Form.TableFormationTmp_2013.Rows(additionalItemIndex)("Index"), String)


                        Dim NomsTemp_, JoueurIDTemp_, noJoueurTemp_, IndexTemp_ As String


                        NomsTemp_ = CType(Main_Form.TableFormationTmp_2013.Rows(targetListViewSelectedIndices)("Nom"), String)
                        noJoueurTemp_ = CType(Main_Form.TableFormationTmp_2013.Rows(targetListViewSelectedIndices)("N°"), String)

                        JoueurIDTemp_ = CType(Main_Form.TableFormationTmp_2013.Rows(targetListViewSelectedIndices)("IDJoueur"), String)
                        IndexTemp_ = CType(Main_Form.TableFormationTmp_2013.Rows(targetListViewSelectedIndices)("Index"), String)

                        Main_Form.TableFormationTmp_2013.Rows(targetListViewSelectedIndices)("Nom") = NomsTemp
                        Main_Form.TableFormationTmp_2013.Rows(targetListViewSelectedIndices)("N°") = noJoueurTemp
                        Main_Form.TableFormationTmp_2013.Rows(targetListViewSelectedIndices)("IDJoueur") = JoueurIDTemp
                        Main_Form.TableFormationTmp_2013.Rows(targetListViewSelectedIndices)("Index") = IndexTemp

                        Main_Form.TableFormationTmp_2013.Rows(additionalItemIndex)("Nom") = NomsTemp_
                        Main_Form.TableFormationTmp_2013.Rows(additionalItemIndex)("N°") = noJoueurTemp_
                        Main_Form.TableFormationTmp_2013.Rows(additionalItemIndex)("IDJoueur") = JoueurIDTemp_
                        Main_Form.TableFormationTmp_2013.Rows(additionalItemIndex)("Index") = IndexTemp_

                        SaveTeamdansTableFormationTMP(TeamIndex)
                        ChargerTeamdansTableFormationTMP(TeamIndex)
                        AfficherListTeamFormation(TeamIndex)
                        AfficherPositionJoueur_PT1(TeamIndex)
                    End If
                End With
            ' Here the rows' contents are not exchanged; only their PlayerOrder values are
            ' swapped, and the target is the item under the drop point rather than the selection.
            Case "OF_MODE", "OF_KITSERVER_MODE" ' MODIF OF
                Dim targetListView As ListView = CType(sender, ListView)
                ' Converts the screen coordinates carried by the drag event to list-relative
                ' coordinates, which GetItemAt needs.
                Dim targetPoint As Point = targetListView.PointToClient(New Point(e.X, e.Y))
                Dim targetPosX As Integer = targetPoint.X
                Dim targetPosY As Integer = targetPoint.Y
                Dim TeamIndex As Integer
                Dim ligneCible As ListViewItem
                Dim additionalItem As ListViewItem

                TeamIndex = Current_Team_Index

                If e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", False) Then

                    additionalItem = CType(e.Data.GetData("System.Windows.Forms.ListViewItem"), ListViewItem)

                    ' The drop must land on an item: GetItemAt returns Nothing over empty space,
                    ' and such a drop is ignored.
                    ligneCible = CType(sender, ListView).GetItemAt(targetPosX, targetPosY)
                    If ligneCible Is Nothing Then Exit Sub

                    ' Calculate the index of the target insertion.
                    Dim ligneABouger As Integer = additionalItem.Index
                    Dim ligneCible_ As Integer = ligneCible.Index

                    Dim tmpB As Integer = CInt(TableFormationAffichage.Rows(ligneABouger)("PlayerOrder"))
                    Dim tmpC As Integer = CInt(TableFormationAffichage.Rows(ligneCible_)("PlayerOrder"))


                    ' Each row receives the other's list position as its PlayerOrder. For example,
                    ' dragging item 5 onto item 2 sets item 5's PlayerOrder to 2 and item 2's to
                    ' 5.
                    dvOrder2(ligneABouger)("PlayerOrder") = ligneCible_
                    dvOrder2(ligneCible_)("PlayerOrder") = ligneABouger


                    ' Copies the PlayerOrder column of the first 32 rows from
                    ' TableFormationAffichage into the shared temporary table ahead of the save,
                    ' so both tables need at least 32 rows.
                    For Index As Integer = 0 To 31
                        Main_Form.TableFormationTmp_2013.Rows(Index)("PlayerOrder") = TableFormationAffichage.Rows(Index)("PlayerOrder")
                    Next

                    ' Unlike the other branches, no reload or position redraw follows; only the
                    ' list is redrawn.
                    SaveTeamdansTableFormationTMP(TeamIndex)

                    AfficherListTeamFormation(TeamIndex)

                End If
        End Select


    End Sub

    Private Sub ToolStripButton_Add_Logos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Add_Logos.Click
        ' Show is modeless, so this form stays usable while Expand_Logos is open.
        Expand_Logos.Show()

    End Sub
    Private Sub NumericUpDown_Number_Player_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown_Number_Player.KeyUp

        Dim Index As Integer

        ' Only Enter commits the number, so digits and arrow keys typed into the box write nothing
        ' on their own.
        If Not e.KeyCode = Keys.Enter Then Exit Sub
        Dim static_Index As Integer = Current_Team_Index
        ' Needs a selected row; with none, nothing is written.
        If ListViewForm.SelectedIndices.Count = 0 Then Exit Sub
        Dim Index_Modified As Integer = ListViewForm.SelectedIndices(0)

        ' The number goes into the temporary row and into the list's third column, SubItems(2), so
        ' the list shows it straight away.
        Main_Form.TableFormationTmp_2013.Rows(Index_Modified)("N°") = NumericUpDown_Number_Player.Value
        ListViewForm.Items(Index_Modified).SubItems(2).Text = NumericUpDown_Number_Player.Value
        ' The row's Index column gives the row number of the same player in Table_Players_2013,
        ' where the team-specific number is stored.
        Index = CInt(Main_Form.TableFormationTmp_2013.Rows(Index_Modified)("Index"))


        ' Find_Index_IDTeam2 returns a string that is empty when the current roster ID is not
        ' found; in that case the player-table write is skipped.
        If Not Find_Index_IDTeam2(CInt(Main_Form.Table_Rosters_2013.Rows(static_Index)("ID"))) = "" Then

            Dim Indexteam As Integer = CInt(Find_Index_IDTeam2(CInt(Main_Form.Table_Rosters_2013.Rows(static_Index)("ID"))))

            ' The team's index range picks the number column. National teams run from 0, and
            ' classic and club teams use their own bounds. Extra clubs share NumeroClub with
            ' clubs, and any other index goes to Numero_Other. If ranges overlap, the first
            ' matching Case wins.
            Select Case Indexteam
                Case 0 To Last_National_Team_2013
                    Main_Form.Table_Players_2013.Rows(Index)("NumeroSelNat") = NumericUpDown_Number_Player.Value
                Case First_Classic_2013 To Last_Classic_2013
                    Main_Form.Table_Players_2013.Rows(Index)("NumeroClassic") = NumericUpDown_Number_Player.Value
                Case First_Club_2013 To Last_Club_2013
                    Main_Form.Table_Players_2013.Rows(Index)("NumeroClub") = NumericUpDown_Number_Player.Value
                Case First_Extra_Club_2013 To Last_Extra_Club_2013
                    Main_Form.Table_Players_2013.Rows(Index)("NumeroClub") = NumericUpDown_Number_Player.Value
                Case Else
                    Main_Form.Table_Players_2013.Rows(Index)("Numero_Other") = NumericUpDown_Number_Player.Value

            End Select

        End If


        ' This lookup starts from Table_Teams_2013, while the one above starts from
        ' Table_Rosters_2013, both at the same team index.
        Dim Index_Value As Integer = CInt(Main_Form.Table_Teams_2013.Rows(static_Index)("ID"))

        'V1.4
        'récupération ID OF via l'ID équipe pour la modification
        If Not Find_Index_Rosters(Index_Value) = "" Then
            Dim RosterIndex As Integer = CInt(Find_Index_Rosters(Index_Value))
            ' CByte requires the number to lie between 0 and 255 and raises OverflowException
            ' otherwise. The array is indexed by roster first, then by list row.
            numbers_OF2013(RosterIndex)(Index_Modified) = CByte(Main_Form.TableFormationTmp_2013.Rows(Index_Modified)("N°"))
        End If


        ' Rows 0 to 10 each have a label, with row 0 using the one named GK. A row from 11 on has
        ' no label, so only the list shows its number.
        Select Case Index_Modified

            Case 0
                LabelControl_GK.Text = Main_Form.TableFormationTmp_2013.Rows(Index_Modified)("N°")
            Case 1
                LabelControl_P2.Text = Main_Form.TableFormationTmp_2013.Rows(Index_Modified)("N°")
            Case 2
                LabelControl_P3.Text = Main_Form.TableFormationTmp_2013.Rows(Index_Modified)("N°")
            Case 3
                LabelControl_P4.Text = Main_Form.TableFormationTmp_2013.Rows(Index_Modified)("N°")
            Case 4
                LabelControl_P5.Text = Main_Form.TableFormationTmp_2013.Rows(Index_Modified)("N°")
            Case 5
                LabelControl_P6.Text = Main_Form.TableFormationTmp_2013.Rows(Index_Modified)("N°")
            Case 6
                LabelControl_P7.Text = Main_Form.TableFormationTmp_2013.Rows(Index_Modified)("N°")
            Case 7
                LabelControl_P8.Text = Main_Form.TableFormationTmp_2013.Rows(Index_Modified)("N°")
            Case 8
                LabelControl_P9.Text = Main_Form.TableFormationTmp_2013.Rows(Index_Modified)("N°")
            Case 9
                LabelControl_P10.Text = Main_Form.TableFormationTmp_2013.Rows(Index_Modified)("N°")
            Case 10
                LabelControl_P11.Text = Main_Form.TableFormationTmp_2013.Rows(Index_Modified)("N°")
        End Select

        ' Reloads and redraws the current team. When Transfers_Form_Load is set, the transfers
        ' form's two lists are redrawn too, so they show the new number.
        ChargerTeamdansTableFormationTMP(Current_Team_Index)
        AfficherListTeamFormation(Current_Team_Index)
        If Transfers_Form_Load Then
            Transfers_2013_Form.AfficherListTeam1()
            Transfers_2013_Form.AfficherListTeam2_2013_OF1(Transfers_2013_Form.ComboLST2.SelectedIndex)
        End If


        Dim Index_max As Integer = Main_Form.TableFormationTmp_2013.Rows.Count

        ' Moves the selection to the next row so numbers can be entered one after another. For
        ' example, after row 4 of 32 rows, row 5 is selected; after row 31 the test 32 < 32 fails
        ' and the selection stays.
        If Index_Modified + 1 < Index_max Then

            ListViewForm.Items(Index_Modified + 1).Selected = True
            ' Selecting the first two characters lets the next typed number replace a one- or
            ' two-digit value.
            NumericUpDown_Number_Player.Select(0, 2)

        End If


    End Sub

    Private Sub ListViewForm_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewForm.Click

    End Sub

    Private Sub NumericUpDown_Number_Player_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Number_Player.Click
        ' Highlights up to the first two characters so that clicking and then typing replaces the
        ' current number, as after Enter above.
        NumericUpDown_Number_Player.Select(0, 2)
    End Sub
End Class

' Builds and refreshes the form's player list, which shows the Nom of rows from
' Main_Form.Table_Players_2013, filtered and sorted by the mode chosen in ToolStripComboBox1 and,
' for some modes, by a second choice in ToolStripComboSelec. The listing methods here replace the
' shared field vue_triee and fill ToolStripListPlayer from it in view order, so a list position
' maps back to a view row. The text-box handler reads that same vue_triee to search by name,
' PlayerID or Index. Changing the main combo picks a mode, and where a second choice is needed it
' refills the secondary combo and lets that combo's handler build the list. AfficherListPlayer
' replays the current mode to rebuild the list while keeping the selection. A name search stores
' its hits in tableSearch and switches the main combo to mode 11, whose list AfficherListPlayer
' refills from that table. Both combo handlers and AfficherListPlayer finish by refreshing the
' free and edited player counts.
Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

    Private Sub ToolStripTextRecherche_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextRecherche.KeyUp
        Dim Search_With_Separator As Boolean = True

        ' The search runs once when Enter is released, not on every keystroke.
        If e.KeyCode = Keys.Enter Then


            ' Mode 0 matches on names and builds a fresh result table. Modes 1 and 2 only move the
            ' selection within the list already shown. Any other mode does nothing.
            If ToolStripComboBox_Search_Mode.SelectedIndex = 0 Then
                ' Search_With_Separator is always True, so the first Case matches when the
                ' case-sensitive button is unchecked and the second Case matches when it is
                ' checked. The first branch therefore ignores case and the second compares case
                ' exactly.
                ' A second search finds the main combo at 11 already, where setting it runs no handler:
                ' the list of the last search is emptied here.
                ToolStripListPlayer.Items.Clear()
                Select Case ToolStripButtonCaseSensitive.Checked

                    Case Search_With_Separator = False

                        ' A new table is made on every name search, so hits never pile up across
                        ' searches. It is made before the main combo is switched, and it stays in
                        ' tableSearch after this handler so that AfficherListPlayer can redraw
                        ' mode 11 later.
                        tableSearch = New DataTable

                        tableSearch.Columns.Add("Nom", Type.GetType("System.String"))
                        ' Index is stored as Int16, so each Index copied in must lie between
                        ' -32768 and 32767 for the row assignment to go through.
                        tableSearch.Columns.Add("Index", Type.GetType("System.Int16"))

                        ' A search runs only when exactly one of the three match buttons is
                        ' checked. With none or several checked, no branch matches and the combo
                        ' is not switched. The list then stays empty and the label reports 0
                        ' players.
                        If ToolStripButtonSearchExact.Checked = True And ToolStripButtonSearchContains.Checked = False And ToolStripButtonSearchStartWith.Checked = False Then

                            ' Switching the main combo to 11 makes AfficherListPlayer later rebuild
                            ' the list from tableSearch.
                            ToolStripComboBox1.SelectedIndex = 11

                            ' The loop walks vue_triee, which still holds the view from the last
                            ' listing method called. A search made while a filtered listing was
                            ' shown therefore only looks at that listing's rows. Switching the
                            ' combo to 11 does not replace vue_triee.
                            Dim total As Integer = vue_triee.Count
                            Dim actual As String = ""
                            Dim search As String = Me.ToolStripTextRecherche.Text
                            Dim Value_Index As Integer

                            For i As Integer = 0 To total - 1
                                actual = vue_triee(i)("Nom")
                                Value_Index = vue_triee(i)("Index")


                                ' This is a whole-name match that ignores case under the invariant
                                ' culture. Searching "smith" finds a row named "SMITH" but not one
                                ' named "Smithson".
                                If String.Equals(search, actual, StringComparison.InvariantCultureIgnoreCase) Then

                                    ' List items and tableSearch rows are added in the same order,
                                    ' so list position k matches tableSearch row k, which carries
                                    ' that player's Index.
                                    Me.ToolStripListPlayer.Items.Add(actual)

                                    row = tableSearch.NewRow
                                    row("Nom") = actual
                                    row("Index") = Value_Index
                                    tableSearch.Rows.Add(row)

                                End If
                            Next

                        ElseIf ToolStripButtonSearchExact.Checked = False And ToolStripButtonSearchContains.Checked = True And ToolStripButtonSearchStartWith.Checked = False Then

                            ToolStripComboBox1.SelectedIndex = 11
                            With vue_triee

                                Dim total As Integer = .Count
                                Dim actual As String = ""
                                Dim search As String = Me.ToolStripTextRecherche.Text
                                Dim Value_Index As Integer

                                For i As Integer = 0 To total - 1
                                    actual = .Item(i)("Nom")
                                    Value_Index = vue_triee(i)("Index")

                                    ' IndexOf returns 0 or more whenever the query occurs anywhere
                                    ' in the name, ignoring case. For example, "ith" is found in
                                    ' "Smith" at position 2. An empty query returns 0, so every
                                    ' row in the view matches.
                                    If actual.IndexOf(search, StringComparison.InvariantCultureIgnoreCase) >= 0 Then

                                        ToolStripListPlayer.Items.Add(actual)
                                        row = tableSearch.NewRow
                                        row("Nom") = actual
                                        row("Index") = Value_Index
                                        tableSearch.Rows.Add(row)

                                    End If
                                Next
                            End With

                        ElseIf ToolStripButtonSearchExact.Checked = False And ToolStripButtonSearchContains.Checked = False And ToolStripButtonSearchStartWith.Checked = True Then

                            ToolStripComboBox1.SelectedIndex = 11

                            Dim total As Integer = vue_triee.Count
                            Dim actual As String = ""
                            Dim search As String = Me.ToolStripTextRecherche.Text
                            Dim Value_Index As Integer

                            For i As Integer = 0 To total - 1
                                actual = vue_triee(i)("Nom")
                                Value_Index = vue_triee(i)("Index")


                                ' This is a prefix match that ignores case. "sm" matches "Smith"
                                ' and "SMALL" but not "Asmith".
                                If actual.StartsWith(search, StringComparison.InvariantCultureIgnoreCase) Then

                                    ToolStripListPlayer.Items.Add(actual)
                                    row = tableSearch.NewRow
                                    row("Nom") = actual
                                    row("Index") = Value_Index
                                    tableSearch.Rows.Add(row)

                                End If
                            Next
                        End If


                        ' The count comes from the list, which at this point holds exactly the
                        ' rows added to tableSearch by this search.
                        ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "

                        Try
                            ' When nothing was found, the list is empty and setting index 0
                            ' throws. The empty Catch lets the search end quietly with 0 players
                            ' shown.
                            ToolStripListPlayer.SelectedIndex = 0

                        Catch ex As Exception

                        End Try

                    Case Search_With_Separator = True

                        ' The table has the same two columns as in the case-insensitive branch, so
                        ' AfficherListPlayer can redraw mode 11 from either one.
                        tableSearch = New DataTable

                        tableSearch.Columns.Add("Nom", Type.GetType("System.String"))
                        tableSearch.Columns.Add("Index", Type.GetType("System.Int16"))

                        If ToolStripButtonSearchExact.Checked = True And ToolStripButtonSearchContains.Checked = False And ToolStripButtonSearchStartWith.Checked = False Then

                            ToolStripComboBox1.SelectedIndex = 11

                            Dim total As Integer = vue_triee.Count
                            Dim actual As String = ""
                            Dim search As String = Me.ToolStripTextRecherche.Text
                            Dim Value_Index As Integer

                            For i As Integer = 0 To total - 1
                                actual = vue_triee(i)("Nom")
                                Value_Index = vue_triee(i)("Index")


                                ' String.Equals without a comparison argument is ordinal, so every
                                ' character including case must match. "Smith" does not find
                                ' "smith".
                                If String.Equals(search, actual) Then

                                    ToolStripListPlayer.Items.Add(actual)

                                    row = tableSearch.NewRow
                                    row("Nom") = actual
                                    row("Index") = Value_Index
                                    tableSearch.Rows.Add(row)

                                End If
                            Next

                        ElseIf ToolStripButtonSearchExact.Checked = False And ToolStripButtonSearchContains.Checked = True And ToolStripButtonSearchStartWith.Checked = False Then

                            ToolStripComboBox1.SelectedIndex = 11

                            Dim total As Integer = vue_triee.Count
                            Dim actual As String = ""
                            Dim search As String = Me.ToolStripTextRecherche.Text
                            Dim Value_Index As Integer

                            For i As Integer = 0 To total - 1
                                actual = vue_triee(i)("Nom")
                                Value_Index = vue_triee(i)("Index")

                                ' Contains is ordinal and case-sensitive, so "mit" finds "Smith"
                                ' but "MIT" does not. An empty query matches every name.
                                If actual.Contains(search) Then

                                    ToolStripListPlayer.Items.Add(actual)
                                    row = tableSearch.NewRow
                                    row("Nom") = actual
                                    row("Index") = Value_Index

                                    tableSearch.Rows.Add(row)

                                End If
                            Next

                        ElseIf ToolStripButtonSearchExact.Checked = False And ToolStripButtonSearchContains.Checked = False And ToolStripButtonSearchStartWith.Checked = True Then

                            ToolStripComboBox1.SelectedIndex = 11

                            Dim total As Integer = vue_triee.Count
                            Dim actual As String = ""
                            Dim search As String = Me.ToolStripTextRecherche.Text
                            Dim Value_Index As Integer

                            For i As Integer = 0 To total - 1
                                actual = vue_triee(i)("Nom")
                                Value_Index = vue_triee(i)("Index")


                                ' InvariantCulture keeps case significant but compares by culture
                                ' rules rather than ordinally, unlike the exact and contains
                                ' branches of this case.
                                If actual.StartsWith(search, StringComparison.InvariantCulture) Then

                                    ToolStripListPlayer.Items.Add(actual)
                                    row = tableSearch.NewRow
                                    row("Nom") = actual
                                    row("Index") = Value_Index
                                    tableSearch.Rows.Add(row)

                                End If
                            Next
                        End If


                        ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "

                        Try
                            ToolStripListPlayer.SelectedIndex = 0

                        Catch ex As Exception

                        End Try

                End Select


            ElseIf ToolStripComboBox_Search_Mode.SelectedIndex = 1 Then

                ' Mode 1 compares the typed text with each row's PlayerID and only changes the
                ' selection. The list contents and tableSearch stay as they were.
                Dim total As Integer = vue_triee.Count
                Dim search As String = Me.ToolStripTextRecherche.Text
                Dim actual As String = ""
                Dim Find As Boolean = False
                Dim Value_Index As Integer

                For i As Integer = 0 To total - 1

                    ' Assigning the PlayerID to a String turns it into text, and the = below
                    ' compares that text. The query must match that text form exactly: for a
                    ' PlayerID of 1234, "1234" matches while "01234" or " 1234" does not.
                    actual = vue_triee(i)("PlayerID")
                    Value_Index = vue_triee(i)("Index")

                    If actual = search Then
                        ' The list holds vue_triee in its order, so the match is list position i,
                        ' whatever the row's Index. The loop does not stop at a match, so when
                        ' several rows share a PlayerID, the last one in the view is selected.
                        Me.ToolStripListPlayer.SelectedIndex = i
                        Find = True
                    End If

                Next

                If Find = False Then

                    ' This runs only when no row in the whole view matched. The text box is then
                    ' cleared so the next query starts empty.
                    MessageBox.Show("No Player find !", "PEES Infos", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Me.ToolStripTextRecherche.Clear()
                End If
            ElseIf Me.ToolStripComboBox_Search_Mode.SelectedIndex = 2 Then

                ' Mode 2 works like mode 1 but compares against the Index column, again as text,
                ' so an Index of 42 is found by "42" only.
                Dim total As Integer = vue_triee.Count
                Dim search As String = Me.ToolStripTextRecherche.Text
                Dim actual As String = ""
                Dim Find As Boolean = False

                For i As Integer = 0 To total - 1

                    actual = vue_triee(i)("Index")

                    If actual = search Then

                        ' As in the PlayerID search, the match is list position i.
                        Me.ToolStripListPlayer.SelectedIndex = i
                        Find = True

                    End If

                Next

                If Find = False Then

                    MessageBox.Show("No Player find !", "PEES Infos", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Me.ToolStripTextRecherche.Clear()

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clicking into the box selects all its text whenever one of the three match buttons is
    ''' checked, so typing replaces the previous query. With none checked, this handler selects
    ''' nothing.
    ''' </summary>
    Private Sub ToolStripTextRecherche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextRecherche.Click
        If Me.ToolStripButtonSearchExact.Checked = True Then
            Me.ToolStripTextRecherche.Select(0, Me.ToolStripTextRecherche.Text.Length)
        ElseIf Me.ToolStripButtonSearchContains.Checked = True Then
            Me.ToolStripTextRecherche.Select(0, Me.ToolStripTextRecherche.Text.Length)
        ElseIf Me.ToolStripButtonSearchStartWith.Checked = True Then
            Me.ToolStripTextRecherche.Select(0, Me.ToolStripTextRecherche.Text.Length)
        End If

    End Sub

    ''' <summary>
    ''' Switches the list to the mode at the chosen position of ToolStripComboBox1. Modes that need
    ''' a second choice (2, 3, 4, 7 and 8) enable and refill ToolStripComboSelec and then set its
    ''' index, which raises ToolStripComboSelec_SelectedIndexChanged to build the list. The other
    ''' modes build the list here and disable the second combo.
    ''' </summary>
    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged

        Select Case ToolStripComboBox1.SelectedIndex
            Case 0
                ' Modes 0 and 1 rely on TriJoueursParIndex and TriJoueursParOrdreAlpha to empty
                ' the list themselves. Modes 5, 6, 9, 10 and 11 empty it here first.
                Me.ToolStripComboSelec.Enabled = False
                TriJoueursParIndex()
                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "
                ' Setting SelectedIndex to 0 on an empty list would throw, so the count is checked
                ' before the first player is selected.
                If ToolStripListPlayer.Items.Count > 0 Then
                    Me.ToolStripListPlayer.SelectedIndex = 0
                End If


            Case 1
                Me.ToolStripComboSelec.Enabled = False
                TriJoueursParOrdreAlpha()
                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "
                If ToolStripListPlayer.Items.Count > 0 Then
                    Me.ToolStripListPlayer.SelectedIndex = 0
                End If

            Case 2
                Me.ToolStripComboSelec.Enabled = True
                ' Clearing leaves SelectedIndex at -1, so the assignment below always counts as a
                ' change. The secondary handler then runs and fills the player list.
                Me.ToolStripComboSelec.Items.Clear()
                AfficherNationalitesOF1()
                ' Position 18 of the refilled combo is selected, so the nationality entries must
                ' number at least 19 or the assignment throws.
                Me.ToolStripComboSelec.SelectedIndex = 18
                ' This runs after the secondary handler has rebuilt the list, so the count is that
                ' of the new listing.
                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "

            Case 3
                Me.ToolStripComboSelec.Enabled = True
                Me.ToolStripComboSelec.Items.Clear()
                AfficherEquipesOF1()
                ' Selects the first team entry, and the secondary handler then calls
                ' TriJoueursParEquipe with 0.
                Me.ToolStripComboSelec.SelectedIndex = 0
                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "

            Case 4
                Me.ToolStripComboSelec.Enabled = True
                Me.ToolStripComboSelec.Items.Clear()
                AfficherPositionComboSelec()
                ' Selects the first position, whose text the secondary handler passes to
                ' TriJoueursParPosition.
                Me.ToolStripComboSelec.SelectedIndex = 0
                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "

            Case 5
                Me.ToolStripComboSelec.Enabled = False
                Me.ToolStripListPlayer.Items.Clear()
                TriJoueursSansClub()

                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "
                If ToolStripListPlayer.Items.Count > 0 Then
                    Me.ToolStripListPlayer.SelectedIndex = 0
                End If

            Case 6
                Me.ToolStripComboSelec.Enabled = False
                Me.ToolStripListPlayer.Items.Clear()
                TriJoueursSansClubETselection()

                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "
                If ToolStripListPlayer.Items.Count > 0 Then
                    Me.ToolStripListPlayer.SelectedIndex = 0
                End If

            Case 7
                Me.ToolStripComboSelec.Enabled = True
                Me.ToolStripComboSelec.Items.Clear()
                AfficherCapacitesComboSelec()
                ' The first entry is selected, and TriJoueursParCapacite runs for index 0 through
                ' the secondary handler.
                Me.ToolStripComboSelec.SelectedIndex = 0

                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "
            Case 8
                Me.ToolStripComboSelec.Enabled = True
                Me.ToolStripComboSelec.Items.Clear()
                AfficherCapacitesSpecialesComboSelec()
                ' Same as mode 7, but the secondary handler calls TriJoueursParCapaciteSpec with
                ' index 0.
                Me.ToolStripComboSelec.SelectedIndex = 0

                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "

            Case 9
                Me.ToolStripComboSelec.Enabled = False
                Me.ToolStripListPlayer.Items.Clear()
                TriJoueursDuplicate()

                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "

                If ToolStripListPlayer.Items.Count > 0 Then
                    Me.ToolStripListPlayer.SelectedIndex = 0
                End If
            Case 10
                Me.ToolStripComboSelec.Enabled = False
                Me.ToolStripListPlayer.Items.Clear()
                TriJoueursDuplicate2()
                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "

                If ToolStripListPlayer.Items.Count > 0 Then
                    Me.ToolStripListPlayer.SelectedIndex = 0
                End If
            ' Mode 11 shows search results. The list is emptied here and then filled by the name
            ' search in ToolStripTextRecherche_KeyUp, which sets this mode before adding its hits.
            ' Right after the clear the count label reads 0 and nothing is selected.
            Case 11
                Me.ToolStripComboSelec.Enabled = False
                Me.ToolStripListPlayer.Items.Clear()
                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "
                If ToolStripListPlayer.Items.Count > 0 Then
                    Me.ToolStripListPlayer.SelectedIndex = 0
                End If
            Case 12
                Me.ToolStripComboSelec.Enabled = False
                TriJoueursParSpecialFaces_Index()
                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "
                If ToolStripListPlayer.Items.Count > 0 Then
                    Me.ToolStripListPlayer.SelectedIndex = 0
                End If

        End Select

        ' These calls run for every index, including any not covered above, so the free and edited
        ' counts are refreshed after each change of mode.
        AfficherFreePlayer()
        AfficherEditedPlayer()
    End Sub

    ''' <summary>
    ''' Rebuilds the list for the second choice, using the main mode to decide how
    ''' ToolStripComboSelec's selection is read. It is used as a row position for nationalities,
    ''' teams, abilities and special abilities, or as the item text for positions. For main modes
    ''' without a second choice, only the two counts are refreshed.
    ''' </summary>
    Private Sub ToolStripComboSelec_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboSelec.SelectedIndexChanged

        Dim IndexComboPrinc As Integer
        IndexComboPrinc = ToolStripComboBox1.SelectedIndex


        Select Case IndexComboPrinc

            Case 2 'Nationalite
                Dim IndexSslCombo As Integer
                IndexSslCombo = Me.ToolStripComboSelec.SelectedIndex
                Me.ToolStripListPlayer.Items.Clear()
                ' The combo position is used as a row position into
                ' Main_Form.Table_Nationalites_2013, so the combo's entries must follow that
                ' table's row order.
                TriJoueursParNationalite(IndexSslCombo)
                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "

                If ToolStripListPlayer.Items.Count > 0 Then
                    Me.ToolStripListPlayer.SelectedIndex = 0
                End If

            Case 3 'Equipe
                Dim IndexSslCombo As Integer
                IndexSslCombo = Me.ToolStripComboSelec.SelectedIndex
                Me.ToolStripListPlayer.Items.Clear()
                ' The team position is passed on as it stands, and TriJoueursParEquipe does the
                ' lookup.
                TriJoueursParEquipe(IndexSslCombo)
                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "
                If ToolStripListPlayer.Items.Count > 0 Then
                    Me.ToolStripListPlayer.SelectedIndex = 0
                End If

            Case 4 'Position
                Me.ToolStripListPlayer.Items.Clear()
                Dim MyPosition As String
                ' The displayed text of the selected item is used directly as the
                ' PositionEnregistree value to filter on.
                MyPosition = CStr(Me.ToolStripComboSelec.SelectedItem)
                TriJoueursParPosition(MyPosition)
                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "

                If ToolStripListPlayer.Items.Count > 0 Then
                    Me.ToolStripListPlayer.SelectedIndex = 0
                End If

            Case 7 'Capacite
                Me.ToolStripListPlayer.Items.Clear()
                Dim IndexSslCombo As Integer
                IndexSslCombo = Me.ToolStripComboSelec.SelectedIndex
                ' The position in the abilities combo is passed to TriJoueursParCapacite as it
                ' stands.
                TriJoueursParCapacite(IndexSslCombo)

                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "

                If ToolStripListPlayer.Items.Count > 0 Then
                    Me.ToolStripListPlayer.SelectedIndex = 0
                End If

            Case 8 'Capacite Speciale
                Me.ToolStripListPlayer.Items.Clear()
                Dim IndexSslCombo As Integer
                IndexSslCombo = Me.ToolStripComboSelec.SelectedIndex
                TriJoueursParCapaciteSpec(IndexSslCombo)


                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "

                If ToolStripListPlayer.Items.Count > 0 Then
                    Me.ToolStripListPlayer.SelectedIndex = 0
                End If
        End Select

        AfficherFreePlayer()
        AfficherEditedPlayer()
    End Sub

    ''' <summary>
    ''' Counts free player slots over the whole player table, whatever listing is shown, and writes
    ''' the number to the free-players status label.
    ''' </summary>
    Public Sub AfficherFreePlayer()

        Dim NBFreePlayers As Integer
        ' Declared locally, so this view shadows the form's vue_triee and leaves untouched the
        ' view that list positions and searches rely on.
        Dim vue_triee As DataView
        vue_triee = New DataView(Main_Form.Table_Players_2013)
        vue_triee.Sort = "Nom ASC"
        ' A row named ' ' or '[Added Player]' is counted when its PlayerID is above 0 and not
        ' 4294967295. Only Count is read, so the sort has no effect on the result.
        vue_triee.RowFilter = "PlayerID <> 4294967295 and PlayerID >0 and (Nom = ' ' or Nom = '[Added Player]')"
        NBFreePlayers = vue_triee.Count
        Me.ToolStripStatusLabelFreePlayers.Text = CStr(NBFreePlayers) & " Free Players"
    End Sub

    Public Sub AfficherEditedPlayer()

        Dim NBEditedPlayers As Integer
        ' This view is also local, so the shared vue_triee is not replaced.
        Dim vue_triee As DataView
        vue_triee = New DataView(Main_Form.Table_Players_2013)
        ' Only rows whose PlayerID is exactly 4294967295 are counted. The free-player count
        ' excludes this value.
        vue_triee.RowFilter = "PlayerID = 4294967295"
        ' Only Count is read, so this view has no sort.
        NBEditedPlayers = vue_triee.Count
        Me.ToolStripStatusLabel_Edited_Players.Text = CStr(NBEditedPlayers) & " Edited Players"
    End Sub

    ''' <summary>
    ''' Rebuilds the list for the current main and second choices without changing the main mode,
    ''' saving the selected position first and restoring it at the end. Modes 9, 10 and 11 are
    ''' redrawn from the stored tableDuplicate, tableDuplicate2 and tableSearch instead of being
    ''' recomputed. They therefore show the results of the last duplicate check or search.
    ''' </summary>
    Public Sub AfficherListPlayer()


        Dim temp As Integer
        Dim IndexComboPrinc, IndexSslCombo As Integer
        IndexComboPrinc = ToolStripComboBox1.SelectedIndex
        IndexSslCombo = ToolStripComboSelec.SelectedIndex
        ' Taken before the list is rebuilt, because emptying the list drops the selection.
        temp = ToolStripListPlayer.SelectedIndex

        ' Mode 3 has no branch in this first Select Case. The team list is built only by the
        ' second one.
        Select Case IndexComboPrinc
            Case 0
                ToolStripComboSelec.Enabled = False
                TriJoueursParIndex()
                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "

            Case 1
                ToolStripComboSelec.Enabled = False
                TriJoueursParOrdreAlpha()
                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "

            Case 2
                ToolStripComboSelec.Enabled = True
                ' Modes 2 and 4 are built here and built again in the second Select Case with the
                ' same second choice, so the final list is the same.
                TriJoueursParNationalite(IndexSslCombo)
                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "

            Case 4
                ToolStripComboSelec.Enabled = True
                Dim MyPosition As String
                MyPosition = CStr(ToolStripComboSelec.SelectedItem)
                TriJoueursParPosition(MyPosition)
                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "

            Case 5
                ToolStripComboSelec.Enabled = False
                TriJoueursSansClub()
                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "

            Case 6
                ToolStripComboSelec.Enabled = False
                TriJoueursSansClubETselection()
                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "

            Case 7
                ToolStripComboSelec.Enabled = True
                ToolStripComboSelec.Items.Clear()
                ' For modes 7 and 8 the secondary combo is refilled and set to index 0, which
                ' raises ToolStripComboSelec_SelectedIndexChanged and builds the list for the
                ' first entry. The second Select Case then reads that index 0, so these modes come
                ' back on the first entry whatever was chosen before.
                AfficherCapacitesComboSelec()
                ToolStripComboSelec.SelectedIndex = 0

                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "
            Case 8
                ToolStripComboSelec.Enabled = True
                ToolStripComboSelec.Items.Clear()
                AfficherCapacitesSpecialesComboSelec()
                ToolStripComboSelec.SelectedIndex = 0

                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "

            Case 9
                ToolStripComboSelec.Enabled = False
                ToolStripListPlayer.Items.Clear()


                ' The list is redrawn from tableDuplicate as it stands. The duplicate check itself
                ' does not run again here.
                For k As Integer = 0 To tableDuplicate.Rows.Count - 1
                    ToolStripListPlayer.Items.Add(tableDuplicate.Rows(k).Item("Nom"))
                Next

                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "

            Case 10
                ToolStripComboSelec.Enabled = False
                ToolStripListPlayer.Items.Clear()


                For k As Integer = 0 To tableDuplicate2.Rows.Count - 1
                    ToolStripListPlayer.Items.Add(tableDuplicate2.Rows(k).Item("Nom"))
                Next

                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "

            Case 11
                ToolStripComboSelec.Enabled = False
                ToolStripListPlayer.Items.Clear()

                ' Rows were added to tableSearch in the order of the last search, so the rebuilt
                ' list has the same positions it had when the search ran.
                For k As Integer = 0 To tableSearch.Rows.Count - 1
                    ToolStripListPlayer.Items.Add(tableSearch.Rows(k).Item("Nom"))
                Next

                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "

            Case 12
                ToolStripComboSelec.Enabled = False
                TriJoueursParSpecialFaces_Index()
                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "
        End Select


        ' This second pass covers the modes that depend on ToolStripComboSelec and rebuilds their
        ' list from its current selection.
        Select Case IndexComboPrinc

            Case 2 'Nationalite

                IndexSslCombo = ToolStripComboSelec.SelectedIndex
                ToolStripListPlayer.Items.Clear()
                TriJoueursParNationalite(IndexSslCombo)
                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "

            Case 3 'Equipe

                IndexSslCombo = ToolStripComboSelec.SelectedIndex
                ToolStripListPlayer.Items.Clear()
                TriJoueursParEquipe(IndexSslCombo)
                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "

            Case 4 'Position
                ToolStripListPlayer.Items.Clear()
                Dim MyPosition As String
                MyPosition = CStr(ToolStripComboSelec.SelectedItem)
                TriJoueursParPosition(MyPosition)
                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "


            Case 7 'capacité

                ToolStripListPlayer.Items.Clear()
                IndexSslCombo = ToolStripComboSelec.SelectedIndex
                TriJoueursParCapacite(IndexSslCombo)
                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "

            Case 8 'Capacite Speciale

                ToolStripListPlayer.Items.Clear()
                IndexSslCombo = ToolStripComboSelec.SelectedIndex
                TriJoueursParCapaciteSpec(IndexSslCombo)
                ToolStripStatusLabelNumberPlayers.Text = CStr(ToolStripListPlayer.Items.Count) & " players found "
        End Select

        ' Restores the earlier position. The rebuilt list must hold more than temp items, and a
        ' temp of -1 leaves nothing selected.
        ToolStripListPlayer.SelectedIndex = temp
        AfficherFreePlayer()
        AfficherEditedPlayer()
    End Sub

    ''' <summary>
    ''' Lists the whole table and makes that view the shared vue_triee. Later PlayerID and Index
    ''' searches then map their matches to positions in this list.
    ''' </summary>
    Public Sub TriJoueursParIndex()


        ToolStripListPlayer.Items.Clear()

        vue_triee = New DataView(Main_Form.Table_Players_2013)
        ' This is the full table in Index order. List position and Index value coincide here when
        ' Index runs 0, 1, 2 and so on without gaps.
        vue_triee.Sort = "Index ASC"

        Dim total As Integer = vue_triee.Count
        Dim i As Integer

        For i = 0 To total - 1

            Me.ToolStripListPlayer.Items.Add(vue_triee(i)("Nom"))
        Next
    End Sub

    ''' <summary>
    ''' Lists every player sorted by Nom and makes that sorted view the shared vue_triee, so list
    ''' position i is vue_triee row i.
    ''' </summary>
    Private Sub TriJoueursParOrdreAlpha()


        Me.ToolStripListPlayer.Items.Clear()

        vue_triee = New DataView(Main_Form.Table_Players_2013)
        vue_triee.Sort = "Nom ASC"


        Dim total As Integer = vue_triee.Count
        Dim i As Integer

        For i = 0 To total - 1

            Me.ToolStripListPlayer.Items.Add(vue_triee(i)("Nom"))
        Next

    End Sub

    ''' <summary>
    ''' Index is a row position in Main_Form.Table_Nationalites_2013. A value outside its rows, such
    ''' as -1 when nothing is selected, throws on the lookup before the list is touched.
    ''' </summary>
    Private Sub TriJoueursParNationalite(ByVal Index As Integer)

        Dim NatID As String


        NatID = Main_Form.Table_Nationalites_2013.Rows(Index).Item("ID")

        Me.ToolStripListPlayer.Items.Clear()

        vue_triee = New DataView(Main_Form.Table_Players_2013)
        vue_triee.Sort = "Nom ASC"
        ' The ID is placed in the filter as a quoted string literal, and the matching rows are
        ' ordered by Nom.
        vue_triee.RowFilter = "Nationalite =  '" & NatID & "' "


        Dim total As Integer = vue_triee.Count
        Dim i As Integer

        For i = 0 To total - 1

            Me.ToolStripListPlayer.Items.Add(vue_triee(i)("Nom"))
        Next

    End Sub

    ''' <summary>
    ''' Position is the text of the chosen secondary combo entry. Rows are kept when
    ''' PositionEnregistree equals it as a string, and they are listed in Index order.
    ''' </summary>
    Private Sub TriJoueursParPosition(ByVal Position As String)

        Dim value As String
        value = Position

        Me.ToolStripListPlayer.Items.Clear()

        vue_triee = New DataView(Main_Form.Table_Players_2013)
        vue_triee.Sort = "Index ASC"
        vue_triee.RowFilter = "PositionEnregistree =  '" & value & "' "

        Dim i, total As Integer
        total = vue_triee.Count

        For i = 0 To total - 1


            Me.ToolStripListPlayer.Items.Add(vue_triee(i)("Nom"))
        Next
    End Sub

    ''' <summary>
    ''' Lists players whose PlayerID is above 0 and whose Team is below 0, in Index order. This view
    ''' becomes the shared vue_triee, so list positions match its rows.
    ''' </summary>
    Private Sub TriJoueursSansClub()

        Me.ToolStripListPlayer.Items.Clear()

        vue_triee = New DataView(Main_Form.Table_Players_2013)
        vue_triee.Sort = "Index ASC"
        vue_triee.RowFilter = "PlayerID >0 and Team <0"

        Dim actual As String
        Dim i As Integer
        Dim total As Integer = vue_triee.Count

        Dim view_row As DataRowView

        For i = 0 To total - 1

            view_row = vue_triee(i)
            actual = view_row("Nom")

            Me.ToolStripListPlayer.Items.Add(actual)
        Next
    End Sub

End Class

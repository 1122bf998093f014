' Reads a FIFA player database from an Access file in the FIFA folder under the application's
' startup path, and lists the players in ListView1 in several sorted or filtered ways. The load
' button fills a quick four-column list straight from an OleDb reader. At the same time,
' BackgroundWorker1 builds a full DataSet through GenererDataSet903, and its completion handler
' replaces DataSet1 with that result. Every later listing rebuilds the shared DataView vuetriee
' over DataSet1.Tables(0), applies a RowFilter and Sort, and writes five columns per row.
' ComboBox1 picks the mode, ComboSelec supplies the nationality, club or position value, and
' NUDMinimumAge re-runs the current mode.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports PES2013Lib.PESDatas13

Partial Public Class FIFAtoPES
    Inherits System.Windows.Forms.Form

    Private Sub BtnLoadFMDatabase903_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLoadFMDatabase903.Click

        Dim FMDatabasePath3 As String
        ' The database path is fixed relative to the executable. If the file is absent, the
        ' handler stops here before starting the worker or opening any connection.
        FMDatabasePath3 = Application.StartupPath & "\FIFA\bdd_fifa.mdb"
        If My.Computer.FileSystem.FileExists(FMDatabasePath3) Then
        Else
            MessageBox.Show("bdd_fifa.mdb file is missing !" & vbCrLf & "You have to download it on evo-web forum !", "File missing !", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub

        End If


        ' The worker fills DataSet1 while this handler reads the same file for the quick list. If
        ' a previous load is still running, no second worker starts, and a repeated click only
        ' refreshes the quick list.
        If Not BackgroundWorker1.IsBusy Then BackgroundWorker1.RunWorkerAsync()

        ListView1.Items.Clear()

        ' The dialog's OK button stays hidden until RunWorkerCompleted shows it again, whether or
        ' not loading succeeded.
        Dialog1.OK_Button.Visible = False
        Dialog1.Show()


        ' The Jet 4.0 OLE DB provider opens the .mdb file named in the data source.
        Dim connectionAI As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data source=" & FMDatabasePath3)

        Dim commandAI As OleDbCommand = connectionAI.CreateCommand

        Dim commandAIB As OleDbCommand = connectionAI.CreateCommand


        Dim commandAITotalCount As OleDbCommand = connectionAI.CreateCommand

        ' This query returns only four columns, so the quick list has no club column and puts
        ' playerid where the sorted views put Index.
        commandAI.CommandText = "SELECT surname, firstname, nationality, playerid FROM Players"
        commandAITotalCount.CommandText = "SELECT COUNT(playerid) FROM Players"

        ' A failed open shows the provider's message and ends the handler. The worker started
        ' above keeps running on its own.
        Try
            connectionAI.Open()

        Catch ex As Exception

            MessageBox.Show(ex.Message)
            Exit Sub

        End Try

        Dim rdrAI As OleDbDataReader = commandAI.ExecuteReader

        ' The COUNT result is converted to Integer and sets the progress bar range, one step per
        ' row. For 500 players, Maximum is 500 and 500 PerformStep calls fill the bar.
        Dim TotalCount3 As Integer = commandAITotalCount.ExecuteScalar

        ProgressBar1.Step = 1
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0


        Do While rdrAI.Read
            ProgressBar1.Maximum = TotalCount3

            ' Each reader field is turned into text with ToString, so database nulls become empty
            ' strings rather than failing.
            Dim row As String() = New String() {rdrAI.Item(0).ToString, _
                                                rdrAI.Item(1).ToString, _
                                                rdrAI.Item(2).ToString, _
                                                rdrAI.Item(3).ToString}
            Dim item As ListViewItem = New ListViewItem(row)
            ListView1.Items.Add(item)

            ProgressBar1.PerformStep()

        Loop

        rdrAI.Close()
        connectionAI.Close()

        ' The label shows the COUNT query result, not the number of rows the loop actually added.
        Label13.Text = TotalCount3 & " players in list"


    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try
            ' This runs on the worker thread. The DataSet goes into e.Result for
            ' RunWorkerCompleted. If an exception occurs, Result stays Nothing and the handler
            ' shows the message.
            e.Result = GenererDataSet903("select * from Players")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Erreur...")
        End Try

    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        ' A Nothing result leaves the previous DataSet1 in place, so earlier listings still work
        ' from old data. The dialog still reports Done below.
        If e.Result IsNot Nothing Then
            ' Old rows are cleared before the new table replaces them, so a second load does not
            ' stack a copy of every player onto the table.
            DataSet1.Tables(0).Clear()
            DataSet1 = e.Result

            ' vuetriee is rebuilt over the new table because the old view still points to the
            ' table that was replaced. The grid on Show_Tables is bound to the same table.
            vuetriee = New DataView(DataSet1.Tables(0))
            Show_Tables.DataGridView1.DataSource = DataSet1.Tables(0)
        End If

        Dialog1.Label1.Text = "Done !"
        Dialog1.OK_Button.Visible = True
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Modes 0 and 1 list at once. Modes 2 to 4 fill ComboSelec and then set SelectedIndex to
        ' 0, which raises ComboSelec_SelectedIndexChanged, so the first value's players appear
        ' without a second click.
        Select Case ComboBox1.SelectedIndex

            Case 0 ' All Players

                ComboSelec.Enabled = False
                TriJoueursParIndex()

            Case 1 ' Players by Alphabetical order

                ComboSelec.Enabled = False
                TriJoueursParOrdreAlpha()

            Case 2 ' Players by Nationality

                ComboSelec.Enabled = True
                ComboSelec.Items.Clear()
                AfficherNationalites()
                ComboSelec.SelectedIndex = 0

            Case 3 ' Players by Team

                ComboSelec.Enabled = True
                ComboSelec.Items.Clear()
                AfficherEquipes()

                Dim EditorFilterIndex As Integer
                ' Index 3 of the editor's filter combo is what this form treats as team filtering.
                ' The label only warns; the team list is still built.
                EditorFilterIndex = Players_Form.ToolStripComboBox1.SelectedIndex
                If EditorFilterIndex = 3 Then
                    Label6.Text = "ok !"
                Else
                    Label6.Text = "You have to filter by Teams in editor !"
                End If

                ComboSelec.SelectedIndex = 0

            Case 4 ' Players by Position
                ComboSelec.Enabled = True
                ComboSelec.Items.Clear()
                AfficherPositionComboSelec()
                ComboSelec.SelectedIndex = 0

        End Select

    End Sub

    Private Sub ComboSelec_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboSelec.SelectedIndexChanged

        ' The handler dispatches on ComboBox1's mode, not on the chosen value. In modes 0 and 1, a
        ' change in ComboSelec does nothing.
        Select Case ComboBox1.SelectedIndex
            Case 2 ' Jou par nationalite
                TriJoueursParNationalite()

            Case 3 ' Jou par Equipes

                TriJoueursParEquipe()
                Dim EditorFilterIndex As Integer
                EditorFilterIndex = Players_Form.ToolStripComboBox1.SelectedIndex
                If EditorFilterIndex = 3 Then
                    Label6.Text = "ok !"
                Else
                    Label6.Text = "You have to filter by Teams in editor !"
                End If


            Case 4 ' Players by Position
                TriJoueursParPosition()

        End Select

    End Sub

    ''' <summary>
    ''' Public, so it can be called from outside the form. Like every listing except the team one,
    ''' it turns off checkboxes and the import controls and sets OK to 0.
    ''' </summary>
    Public Sub TriJoueursParIndex() ' Players by Index

        CheckBoxSelectAll.Enabled = False
        ButtonImportTeam.Enabled = False
        ListView1.CheckBoxes = False

        ListView1.Items.Clear()

        Dim MinimumAge As String
        vuetriee = New DataView(DataSet1.Tables(0))
        MinimumAge = NUDMinimumAge.Value.ToString
        ' The age filter compares against a quoted value and is strictly greater. A minimum of 17
        ' gives "Age >  '17' " and drops players aged exactly 17.
        vuetriee.Sort = "Index ASC"
        vuetriee.RowFilter = "Age >  '" & MinimumAge & "' "

        ProgressBar1.Step = 1
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0

        ' The count is taken after the filter, so both the progress range and the label reflect
        ' only matching rows.
        Dim Count3 As Integer = vuetriee.Count

        For i As Integer = 0 To Count3 - 1
            ProgressBar1.Maximum = Count3
            Dim ListItem4 As ListViewItem = New ListViewItem
            ListItem4.Text = vuetriee(i)("LastName").ToString
            ListItem4.SubItems.Add(vuetriee(i)("FirstName").ToString)
            ListItem4.SubItems.Add(vuetriee(i)("Nationality").ToString)
            ListItem4.SubItems.Add(vuetriee(i)("Club").ToString)
            ListItem4.SubItems.Add(vuetriee(i)("Index").ToString)
            ListView1.Items.Add(ListItem4)

            ProgressBar1.PerformStep()

        Next
        Label13.Text = Count3 & " players in list"
        OK = 0
    End Sub

    Private Sub TriJoueursParOrdreAlpha() ' Players by Alpabetical order


        CheckBoxSelectAll.Enabled = False
        ButtonImportTeam.Enabled = False
        ListView1.CheckBoxes = False

        ListView1.Items.Clear()

        Dim MinimumAge As String
        vuetriee = New DataView(DataSet1.Tables(0))
        MinimumAge = NUDMinimumAge.Value.ToString
        ' Same as the index listing except for the sort on LastName.
        vuetriee.Sort = "LastName ASC"
        vuetriee.RowFilter = "Age >  '" & MinimumAge & "' "

        ProgressBar1.Step = 1
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0

        Dim Count3 As Integer = vuetriee.Count

        For i As Integer = 0 To Count3 - 1
            ProgressBar1.Maximum = Count3
            Dim ListItem4 As ListViewItem = New ListViewItem
            ListItem4.Text = vuetriee(i)("LastName").ToString
            ListItem4.SubItems.Add(vuetriee(i)("FirstName").ToString)
            ListItem4.SubItems.Add(vuetriee(i)("Nationality").ToString)
            ListItem4.SubItems.Add(vuetriee(i)("Club").ToString)
            ListItem4.SubItems.Add(vuetriee(i)("Index").ToString)
            ListView1.Items.Add(ListItem4)

            ProgressBar1.PerformStep()

        Next
        Label13.Text = Count3 & " players in list"
        OK = 0
    End Sub

    Private Sub AfficherNationalites() ' Show nationalities

        ComboSelec.Items.Clear()

        ' vuetriee3 has no age filter, so the list holds every nationality in the table, even one
        ' whose players are all under the minimum age.
        vuetriee3 = New DataView(DataSet1.Tables(0))
        vuetriee3.Sort = "Nationality ASC"
        Dim Count3 As Integer = vuetriee3.Count

        For i2 As Integer = 0 To Count3 - 1
            ' Sorting puts equal values next to each other. A value is added for the first row or
            ' when it differs from the row before, so each value appears once.
            If i2 = 0 Then ComboSelec.Items.Add(vuetriee3(i2)("Nationality").ToString)
            If i2 > 0 Then
                ' Sorted rows BRA, BRA, ESP add BRA at i2 = 0, skip i2 = 1 and add ESP at i2 = 2.
                If vuetriee3(i2)("Nationality").ToString <> vuetriee3(i2 - 1)("Nationality").ToString Then
                    ComboSelec.Items.Add(vuetriee3(i2)("Nationality").ToString)
                End If
            End If
        Next

    End Sub

    Private Sub AfficherEquipes() ' Show teams

        ComboSelec.Items.Clear()

        ' Uses the same first-or-changed rule as the nationality list, over vuetriee2 sorted by
        ' Club, with no age filter.
        vuetriee2 = New DataView(DataSet1.Tables(0))
        vuetriee2.Sort = "Club ASC"
        Dim Count3 As Integer = vuetriee2.Count

        For i2 As Integer = 0 To Count3 - 1
            If i2 = 0 Then ComboSelec.Items.Add(vuetriee2(i2)("Club").ToString)
            If i2 > 0 Then
                If vuetriee2(i2)("Club").ToString <> vuetriee2(i2 - 1)("Club").ToString Then
                    ComboSelec.Items.Add(vuetriee2(i2)("Club").ToString)
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' These labels must match the Case strings in TriJoueursParPosition character for character. A
    ''' label without a matching Case leaves the view unfiltered.
    ''' </summary>
    Private Sub AfficherPositionComboSelec() ' Show Positions 

        ComboSelec.Items.Clear()

        ComboSelec.Items.Add("GK")
        ComboSelec.Items.Add("SW")
        ComboSelec.Items.Add("DL")
        ComboSelec.Items.Add("DC")
        ComboSelec.Items.Add("DR")
        ComboSelec.Items.Add("DM")
        ComboSelec.Items.Add("WBL")
        ComboSelec.Items.Add("WBR")
        ComboSelec.Items.Add("ML")
        ComboSelec.Items.Add("MC")
        ComboSelec.Items.Add("MR")
        ComboSelec.Items.Add("AML")
        ComboSelec.Items.Add("AMC")
        ComboSelec.Items.Add("AMR")
        ComboSelec.Items.Add("ST")
        ComboSelec.Items.Add("FR")


    End Sub

    Private Sub TriJoueursParNationalite() ' Sort players by nationality
        CheckBoxSelectAll.Enabled = False
        ButtonImportTeam.Enabled = False
        ListView1.CheckBoxes = False

        ListView1.Items.Clear()

        Dim Selection As String
        Selection = ComboSelec.SelectedItem.ToString


        vuetriee = New DataView(DataSet1.Tables(0))
        vuetriee.Sort = "Nationality ASC"
        ' Single quotes in the value are doubled so the filter literal stays closed. For example,
        ' d'Ivoire becomes d''Ivoire. This filter has no age condition, so changing NUDMinimumAge
        ' in this mode redraws the same rows.
        vuetriee.RowFilter = "Nationality =  '" & Selection.Replace("'", "''") & "' "
        ' This second Sort replaces the Nationality sort set above, so rows are ordered by last
        ' name.
        vuetriee.Sort = "LastName ASC"

        ProgressBar1.Step = 1
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0

        Dim Count3 As Integer = vuetriee.Count

        For i As Integer = 0 To Count3 - 1
            ProgressBar1.Maximum = Count3

            Dim ListItem3 As ListViewItem = New ListViewItem
            ListItem3.Text = vuetriee(i)("LastName").ToString
            ListItem3.SubItems.Add(vuetriee(i)("FirstName").ToString)
            ListItem3.SubItems.Add(vuetriee(i)("Nationality").ToString)
            ListItem3.SubItems.Add(vuetriee(i)("Club").ToString)
            ListItem3.SubItems.Add(vuetriee(i)("Index").ToString)

            ListView1.Items.Add(ListItem3)
            ProgressBar1.PerformStep()

        Next
        Label13.Text = Count3 & " players in list"
        OK = 0
    End Sub

    Private Sub TriJoueursParEquipe() ' Sort players by team


        ' The team mode is the only one that turns on item checkboxes, the select-all box and
        ' ButtonImportTeam.
        CheckBoxSelectAll.Enabled = True
        ButtonImportTeam.Enabled = True
        ListView1.CheckBoxes = True

        ListView1.Items.Clear()

        Dim Selection As String
        Selection = ComboSelec.SelectedItem.ToString

        Dim MinimumAge As String
        MinimumAge = NUDMinimumAge.Value.ToString

        vuetriee = New DataView(DataSet1.Tables(0))
        vuetriee.Sort = "Club ASC"
        ' Both conditions must hold: the club equals the chosen name (quotes doubled) and the age
        ' is strictly above the minimum.
        vuetriee.RowFilter = "Club =  '" & Selection.Replace("'", "''") & "' And Age >  '" & MinimumAge & "' "
        vuetriee.Sort = "LastName ASC"
        ProgressBar1.Step = 1
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0

        Dim Count3 As Integer = vuetriee.Count

        For i As Integer = 0 To Count3 - 1
            ProgressBar1.Maximum = Count3

            Dim ListItem3 As ListViewItem = New ListViewItem
            ListItem3.Text = vuetriee(i)("LastName").ToString
            ListItem3.SubItems.Add(vuetriee(i)("FirstName").ToString)
            ListItem3.SubItems.Add(vuetriee(i)("Nationality").ToString)
            ListItem3.SubItems.Add(vuetriee(i)("Club").ToString)
            ListItem3.SubItems.Add(vuetriee(i)("Index").ToString)

            ListView1.Items.Add(ListItem3)
            ProgressBar1.PerformStep()
        Next
        Label13.Text = Count3 & " players in list"
        ' OK is 1 only after a team listing. Every other listing method resets it to 0.
        OK = 1
    End Sub

    Private Sub TriJoueursParPosition() ' Sort players by position
        CheckBoxSelectAll.Enabled = False
        ButtonImportTeam.Enabled = False
        ListView1.CheckBoxes = False

        ListView1.Items.Clear()

        Dim Selection As String
        Selection = ComboSelec.SelectedItem.ToString

        Dim MinimumAge As String
        MinimumAge = NUDMinimumAge.Value.ToString

        vuetriee = New DataView(DataSet1.Tables(0))
        Dim Position As String
        Position = ComboSelec.SelectedItem.ToString

        ' Each position label maps to its own column, and a row qualifies only if that column
        ' equals exactly 20 and the age is above the minimum. An unknown label sets no filter, so
        ' all rows would be listed.
        Select Case Position
            Case "GK"
                vuetriee.RowFilter = "Goalkeeper = 20 And Age >  '" & MinimumAge & "' "
            Case "SW"
                vuetriee.RowFilter = "Sweeper = 20 And Age >  '" & MinimumAge & "' "
            Case "DL"
                vuetriee.RowFilter = "DefenderLeft = 20 And Age >  '" & MinimumAge & "' "
            Case "DC"
                vuetriee.RowFilter = "DefenderCentral = 20 And Age >  '" & MinimumAge & "' "
            Case "DR"
                vuetriee.RowFilter = "DefenderRight = 20 And Age >  '" & MinimumAge & "' "
            Case "DM"
                vuetriee.RowFilter = "DefensiveMidfielderCentral = 20 And Age >  '" & MinimumAge & "' "
            Case "WBL"
                vuetriee.RowFilter = "WingBackLeft = 20 And Age >  '" & MinimumAge & "' "
            Case "WBR"
                vuetriee.RowFilter = "WingBackRight = 20 And Age >  '" & MinimumAge & "' "
            Case "ML"
                vuetriee.RowFilter = "MidfielderLeft = 20 And Age >  '" & MinimumAge & "' "
            Case "MC"
                vuetriee.RowFilter = "MidfielderCentral = 20 And Age >  '" & MinimumAge & "' "
            Case "MR"
                vuetriee.RowFilter = "MidfielderRight = 20 And Age >  '" & MinimumAge & "' "
            Case "AML"
                vuetriee.RowFilter = "AttackingMidLeft = 20 And Age >  '" & MinimumAge & "' "
            Case "AMC"
                vuetriee.RowFilter = "AttackingMidCentral = 20 And Age >  '" & MinimumAge & "' "
            Case "AMR"
                vuetriee.RowFilter = "AttackingMidRight = 20 And Age >  '" & MinimumAge & "' "
            Case "ST"
                vuetriee.RowFilter = "AttackerCentral = 20 And Age >  '" & MinimumAge & "' "
            Case "FR"
                vuetriee.RowFilter = "FreeRole = 20 And Age >  '" & MinimumAge & "' "

        End Select

        vuetriee.Sort = "LastName ASC"

        ProgressBar1.Step = 1
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0

        Dim Count3 As Integer = vuetriee.Count

        For i As Integer = 0 To Count3 - 1
            ProgressBar1.Maximum = Count3

            Dim ListItem3 As ListViewItem = New ListViewItem
            ListItem3.Text = vuetriee(i)("LastName").ToString
            ListItem3.SubItems.Add(vuetriee(i)("FirstName").ToString)
            ListItem3.SubItems.Add(vuetriee(i)("Nationality").ToString)
            ListItem3.SubItems.Add(vuetriee(i)("Club").ToString)
            ListItem3.SubItems.Add(vuetriee(i)("Index").ToString)

            ListView1.Items.Add(ListItem3)
            ProgressBar1.PerformStep()
        Next
        Label13.Text = Count3 & " players in list"
        OK = 0
    End Sub

    Private Sub NUDMinimumAge_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NUDMinimumAge.ValueChanged
        ' Re-runs whichever listing ComboBox1 selects so that the new minimum age takes effect.
        ' With no mode selected (index -1), nothing happens.
        Select Case ComboBox1.SelectedIndex

            Case 0 ' All players
                TriJoueursParIndex()

            Case 1 ' Players by Alphabetical order
                TriJoueursParOrdreAlpha()

            Case 2 ' players by nationality
                TriJoueursParNationalite()

            Case 3 ' Players by team
                TriJoueursParEquipe()

            Case 4 ' Players by Position
                TriJoueursParPosition()

        End Select
    End Sub

    Private Sub ButtonSearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonSearch.Click
        ListView1.Items.Clear()

        Dim SearchedName As String
        SearchedName = TextBoxName3.Text

        vuetriee = New DataView(DataSet1.Tables(0))
        vuetriee.Sort = "LastName ASC"
        ' LIKE gets no added wildcards, so plain text matches a last name only exactly. The user
        ' can type * or %, for example Sil* to find Silva. No age filter is applied here.
        vuetriee.RowFilter = "LastName LIKE  '" & SearchedName.Replace("'", "''") & "' "

        ProgressBar1.Step = 1
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0

        Dim Count3 As Integer = vuetriee.Count

        For i As Integer = 0 To Count3 - 1
            ProgressBar1.Maximum = Count3

            Dim ListItem5 As ListViewItem = New ListViewItem
            ListItem5.Text = vuetriee(i)("LastName").ToString
            ListItem5.SubItems.Add(vuetriee(i)("FirstName").ToString)
            ListItem5.SubItems.Add(vuetriee(i)("Nationality").ToString)
            ListItem5.SubItems.Add(vuetriee(i)("Club").ToString)
            ListItem5.SubItems.Add(vuetriee(i)("Index").ToString)

            ListView1.Items.Add(ListItem5)

            ProgressBar1.PerformStep()

        Next
        ' Unlike the other listings, only the bare number is shown. OK, the checkboxes and the
        ' import controls keep whatever the previous listing set.
        Label13.Text = Count3

    End Sub
End Class

Imports System.IO

Partial Public Class Teams_2013_Form
    Inherits System.Windows.Forms.Form

#Region "Teams_Form Load"
    ''' <summary>
    ''' Teams_Form is set to this instance before any list is filled, so code that reaches the form
    ''' through that variable finds it from here on.
    ''' </summary>
    Private Sub Teams_2013_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        Teams_Form = Me
        ' The working formation table needs its 32 slot rows before a team can be shown.
        If Main_Form.TableFormationTmp_2013.Rows.Count = 0 Then Remplir_Tables_Formations()
        ' Index 0 is the name search, and setting it raises the mode handler, which clears the
        ' search text and enables the four name-search option buttons.
        ToolStripComboBox_Search_Mode.SelectedIndex = 0
        Charger_ComboBox_Team_Infos()
        Charger_ComboBox_Kits_OF()
        ToolStripComboBox_Kits.SelectedIndex = 0
        ' The first entry of ToolStripComboBox1 is selected only when teams exist; with an empty
        ' team table it stays unselected.
        If Main_Form.Table_Teams_2013.Rows.Count > 0 Then
            ToolStripComboBox1.SelectedIndex = 0
        End If
        MyLog.Write("Teams Form Loaded", cLog.LEVEL._EVENT)
    End Sub

    ''' <summary>
    ''' Stadium items are added in table row order, so an item's index equals its row in
    ''' Table_Stadiums_2013; country items read as "ID | Name_English".
    ''' </summary>
    Private Sub Charger_ComboBox_Team_Infos()
        ComboBox_Stadiums.Items.Clear()
        For i As Integer = 0 To Main_Form.Table_Stadiums_2013.Rows.Count - 1
            ComboBox_Stadiums.Items.Add(Main_Form.Table_Stadiums_2013.Rows(i)("Nom"))
        Next
        Charger_ComboBox_Logos()
        ComboBox_Country.Items.Clear()
        For i As Integer = 0 To Main_Form.Table_Nationalites_2013.Rows.Count - 1
            ComboBox_Country.Items.Add(Main_Form.Table_Nationalites_2013.Rows(i)("ID") & " | " & Main_Form.Table_Nationalites_2013.Rows(i)("Name_English"))
        Next
    End Sub

    ''' <summary>
    ''' Fills the Logo list from Table_Logos_2013, keeping the logo shown; the Expand Logos wizard
    ''' calls it again when logos are added.
    ''' </summary>
    Friend Sub Charger_ComboBox_Logos()
        ' Items.Clear resets the selection, so the old index is kept first. On first load it is
        ' -1, which is restored as no selection. If the list shrinks, for example from index 5 to
        ' a 3-row table, 5 < 3 fails and nothing is selected.
        Dim Logo As Integer = ComboBoxLogo.SelectedIndex
        ComboBoxLogo.Items.Clear()
        For i As Integer = 0 To Main_Form.Table_Logos_2013.Rows.Count - 1
            ComboBoxLogo.Items.Add(Main_Form.Table_Logos_2013.Rows(i)("ID") & " | " & Main_Form.Table_Logos_2013.Rows(i)("Name"))
        Next
        If Logo < ComboBoxLogo.Items.Count Then ComboBoxLogo.SelectedIndex = Logo
    End Sub
#End Region

    ''' <summary>
    ''' Shows the team at position Index of the full list, which is sorted on Order_Base, so the
    ''' Order_Base of a team is its position there.
    ''' </summary>
    Public Sub Select_A_Team(ByVal Index As Integer)
        ' The combo is set before the list index because Index refers to a position in the full
        ' list.
        ToolStripComboBox1.SelectedIndex = 0
        ToolStripListTeam.SelectedIndex = Index
    End Sub

    ''' <summary>
    ''' The name column follows Language_OF: "English" gives TeamName1, "Unknown" gives
    ''' TeamName_Unk, and any other value such as "French" gives TeamName_French. vue_triee is
    ''' shared with the search and player-edit code, which read row i of the view as list item i.
    ''' </summary>
    Sub Tri_Teams(ByVal ID_Start As Integer, ByVal ID_End As Integer)
        Dim Column_Name As String
        Select Case Language_OF
            Case "English" : Column_Name = "TeamName1"
            Case "Unknown" : Column_Name = "TeamName_Unk"
            Case Else : Column_Name = "TeamName_" & Language_OF
        End Select

        Me.ToolStripListTeam.Items.Clear()
        vue_triee = New DataView(Main_Form.Table_Teams_2013)
        vue_triee.Sort = "Order_Base ASC"
        ' Both bounds are inclusive, so Tri_Teams(0, 9) lists at most the ten teams with
        ' Order_Base 0 to 9, in ascending order.
        vue_triee.RowFilter = "Order_Base >=  '" & ID_Start & "' and Order_Base <=  '" & ID_End & "' "

        For i As Integer = 0 To vue_triee.Count - 1
            ' A blank name still adds an item, numbered by its view position rather than by team
            ' ID, so list positions stay aligned with vue_triee.
            If vue_triee(i)(Column_Name) = "" Then
                Me.ToolStripListTeam.Items.Add("unnamed_team_ " & i)
            Else
                Me.ToolStripListTeam.Items.Add(vue_triee(i)(Column_Name))
            End If
        Next
    End Sub

#Region "Search"
    Private Sub ToolStripButton_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Refresh.Click
        ' Refresh re-runs the list selection handler on the current selection to show the team
        ' again.
        ToolStriplistTeam_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub ToolStripComboBox_Search_Mode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox_Search_Mode.SelectedIndexChanged
        ' Clearing the text raises TextChanged, which returns at once on empty text.
        ToolStripTextRecherche.Clear()
        ' Only the name search uses the match and case options.
        Dim By_Name As Boolean = (ToolStripComboBox_Search_Mode.SelectedIndex = 0)
        ToolStripButtonCaseSensitive.Enabled = By_Name
        ToolStripButtonSearchContains.Enabled = By_Name
        ToolStripButtonSearchStartWith.Enabled = By_Name
        ToolStripButtonSearchExact.Enabled = By_Name
    End Sub

    ''' <summary>
    ''' The three match buttons act as a radio group: checking one unchecks the other two.
    ''' Unchecking all of them brings back the type-ahead search.
    ''' </summary>
    Private Sub ToolStripButtonSearchExact_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonSearchExact.CheckedChanged
        If ToolStripButtonSearchExact.Checked = True Then
            ToolStripButtonSearchContains.Checked = False
            ToolStripButtonSearchStartWith.Checked = False
        End If
    End Sub

    Private Sub ToolStripButtonSearchContains_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonSearchContains.CheckedChanged
        If ToolStripButtonSearchContains.Checked = True Then
            ToolStripButtonSearchExact.Checked = False
            ToolStripButtonSearchStartWith.Checked = False
        End If
    End Sub

    Private Sub ToolStripButtonSearchStartWith_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonSearchStartWith.CheckedChanged
        If ToolStripButtonSearchStartWith.Checked = True Then
            ToolStripButtonSearchExact.Checked = False
            ToolStripButtonSearchContains.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' With a match option on, a click selects the whole text so the next search can be typed over
    ''' it.
    ''' </summary>
    Private Sub ToolStripTextRecherche_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextRecherche.Click
        If ToolStripButtonSearchExact.Checked Or ToolStripButtonSearchContains.Checked Or ToolStripButtonSearchStartWith.Checked Then
            ToolStripTextRecherche.Select(0, ToolStripTextRecherche.Text.Length)
        End If
    End Sub

    ''' <summary>
    ''' With no match option checked, a name search follows the typing: the first team whose name
    ''' starts with the text is shown.
    ''' </summary>
    Private Sub ToolStripTextRecherche_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextRecherche.TextChanged
        ' Any match option, or case sensitivity, turns type-ahead off; the search then runs only
        ' on Enter in KeyUp.
        If ToolStripButtonSearchExact.Checked Or ToolStripButtonSearchContains.Checked Or ToolStripButtonSearchStartWith.Checked _
            Or ToolStripButtonCaseSensitive.Checked Then Exit Sub
        If ToolStripComboBox_Search_Mode.SelectedIndex <> 0 Or ToolStripTextRecherche.Text = "" Then Exit Sub

        ' FindString does a case-insensitive prefix match from the top of the list and returns -1
        ' on no match.
        Dim itemfound As Integer = ToolStripListTeam.FindString(ToolStripTextRecherche.Text)
        If itemfound <> -1 Then
            ToolStripListTeam.SelectedIndex = itemfound
        Else
            MessageBox.Show("No Team find !", "PEES Infos", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' The clear raises TextChanged with empty text, which exits, so the message is not
            ' shown twice.
            ToolStripTextRecherche.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Enter searches the listed teams from the one after the current one: by name with the checked
    ''' match option (exact, contains or start with, case sensitive or not), by ID or by index.
    ''' </summary>
    Private Sub ToolStripTextRecherche_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextRecherche.KeyUp
        ' An empty list exits here, which also keeps the Mod below from dividing by zero.
        If e.KeyCode <> Keys.Enter Or ToolStripListTeam.Items.Count = 0 Then Exit Sub
        Dim search As String = ToolStripTextRecherche.Text
        Dim Comparison As StringComparison = StringComparison.InvariantCultureIgnoreCase
        If ToolStripButtonCaseSensitive.Checked Then Comparison = StringComparison.InvariantCulture
        Dim Count As Integer = ToolStripListTeam.Items.Count
        ' With no selection, SelectedIndex is -1 and the search starts at item 0.
        Dim Start As Integer = ToolStripListTeam.SelectedIndex + 1

        For n As Integer = 0 To Count - 1
            ' The index wraps around. With 10 items and item 7 selected, it checks 8, 9, 0 and so
            ' on up to 7, so the current team is tested last and pressing Enter again moves to the
            ' next match.
            Dim i As Integer = (Start + n) Mod Count
            Dim Found As Boolean
            Select Case ToolStripComboBox_Search_Mode.SelectedIndex
                Case 1
                    ' ID and Index searches compare the text with the view row's value as a
                    ' string: "12" matches 12, but "012" does not.
                    Found = (vue_triee(i)("ID").ToString = search)
                Case 2
                    Found = (vue_triee(i)("Index").ToString = search)
                Case Else
                    Dim actual As String = ToolStripListTeam.Items(i).ToString
                    If ToolStripButtonSearchExact.Checked Then
                        Found = String.Equals(actual, search, Comparison)
                    ElseIf ToolStripButtonSearchContains.Checked Then
                        Found = actual.IndexOf(search, Comparison) >= 0
                    Else
                        Found = actual.StartsWith(search, Comparison)
                    End If
            End Select
            If Found Then
                ToolStripListTeam.SelectedIndex = i
                Exit Sub
            End If
        Next
        ' Reached only after all Count items fail.
        MessageBox.Show("No Team find !", "PEES Infos", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub
#End Region

#Region "Tools"
    Private Sub ExportTeamsListAstxtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportTeamsListAstxtToolStripMenuItem.Click
        Export_Teams_List()
        ' GetFullPath resolves the relative file name against the process's current directory.
        MessageBox.Show("Teams list has been exported here :" & vbCrLf & vbCrLf & Path.GetFullPath("PES2013_Teams.cfg"), "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Every team whose ID has a real name in Table_ID_Teams_2013 takes it as its English name.
    ''' </summary>
    Private Sub RemoveFakeTeamsNamesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveFakeTeamsNamesToolStripMenuItem.Click
        Dim dv As New DataView(Main_Form.Table_ID_Teams_2013)
        ' Sorting on ID lets Find search by ID. Find returns -1 for an ID that is not in the
        ' table, and that team is skipped.
        dv.Sort = "ID"
        For id As Integer = 0 To Main_Form.Table_Teams_2013.Rows.Count - 1
            Dim Found As Integer = dv.Find(Main_Form.Table_Teams_2013.Rows(id)("ID"))
            If Found >= 0 AndAlso dv(Found)("Real_Name").ToString <> "" Then
                Main_Form.Table_Teams_2013.Rows(id)("TeamName1") = dv(Found)("Real_Name")
            End If
        Next
        ' Calling the combo handler rebuilds the team list so the new names show.
        ToolStripComboBox1_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub EditPlayerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditPlayerToolStripMenuItem.Click
        ' A player row in the formation list and a selected team are both required.
        If ListViewForm.SelectedIndices.Count = 0 Or ToolStripListTeam.SelectedIndex < 0 Then Exit Sub
        ' The player window lists the team's players by its Order_Base, in squad order.
        Selected_Player_From_ListFormation = ListViewForm.SelectedIndices(0)
        Selected_Team_From_ListFormation = vue_triee.Item(ToolStripListTeam.SelectedIndex)("Order_Base")
        Dim frm As New Players_2013_Form
        Main_Form.CheckMdiChildren(frm)
        Players_Form.Select_A_Player(3, Selected_Team_From_ListFormation, Selected_Player_From_ListFormation)
    End Sub
#End Region

#Region "Export / Import"
    ''' <summary>
    ''' Saving opens a new SaveFileDialog, while loading reuses OpenFileDialog1. A save proposes the
    ''' current team's TeamName1 plus the extension as the file name. The function returns an empty
    ''' string on cancel, and every caller stops on that.
    ''' </summary>
    Private Function Team_File_Name(ByVal Title As String, ByVal Extension As String, ByVal Save As Boolean) As String
        Dim Dialog As FileDialog
        If Save Then Dialog = New SaveFileDialog() Else Dialog = OpenFileDialog1
        Dialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        Dialog.Title = Title
        Dialog.FileName = If(Save, Main_Form.Table_Teams_2013.Rows(Current_Team_Index)("TeamName1") & Extension, "")
        Dialog.Filter = "(*" & Extension & ")|*" & Extension
        If Dialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then Return Dialog.FileName
        Return ""
    End Function

    ''' <summary>
    ''' The record size depends on EDIT_MODE: DB_MODE and KITSERVER_MODE use the DB length, and
    ''' every other mode uses the OF length. The same value is the stride into
    ''' Formations_Data_OF2013.
    ''' </summary>
    Private Function Formation_Lenght() As Integer
        Select Case EDIT_MODE
            Case "DB_MODE", "KITSERVER_MODE"
                Return Data_DB_Formations_Lenght_2013
            Case Else
                Return Data_Formations_Lenght_2013
        End Select
    End Function

    Private Sub ExportTeamnameAsTeamname13FileToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportTeamnameAsTeamname13FileToolStripMenuItem.Click
        If ToolStripListTeam.SelectedIndex < 0 Then Exit Sub
        Dim File_Name As String = Team_File_Name("Export Teamname .teamname13", ".teamname13", True)
        If File_Name = "" Then Exit Sub
        ' The team row's Index column picks its record in nations_OF2013, and the whole record is
        ' written.
        Dim Index As Integer = Main_Form.Table_Teams_2013.Rows(Current_Team_Index)("Index")
        My.Computer.FileSystem.WriteAllBytes(File_Name, nations_OF2013(Index), False)
        MessageBox.Show(Path.GetFileName(File_Name) & " have been exported and saved here :" & vbCrLf & vbCrLf & File_Name, "PEES Teams Export Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' The record read from the file replaces the team's one; the team keeps its own ID.
    ''' </summary>
    Private Sub ImportTeamnameAsTeamname13FileToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImportTeamnameAsTeamname13FileToolStripMenuItem1.Click
        If ToolStripListTeam.SelectedIndex < 0 Then Exit Sub
        Dim File_Name As String = Team_File_Name("Import Teamname file .teamname13", ".teamname13", False)
        If File_Name = "" Then Exit Sub
        Dim Index As Integer = Main_Form.Table_Teams_2013.Rows(Current_Team_Index)("Index")
        Dim b() As Byte = File.ReadAllBytes(File_Name)
        team13.teamData = nations_OF2013(Index)
        Dim ID_Team As Integer = team13.IDTeam
        ' The copy length is the smaller of the file size and Data_TeamNames_Lenght_2013. A longer
        ' file is cut, and a shorter one overwrites only the leading bytes, leaving the rest of
        ' the record as it was.
        Buffer.BlockCopy(b, 0, nations_OF2013(Index), 0, Math.Min(b.Length, Data_TeamNames_Lenght_2013))
        team13.IDTeam = ID_Team
        LireDataTeamName(Index)
        ' Reloading the list through the combo handler changes the selection, so the list position
        ' is saved here and restored afterwards.
        Dim List_Index As Integer = ToolStripListTeam.SelectedIndex
        ToolStripComboBox1_SelectedIndexChanged(sender, e)
        ToolStripListTeam.SelectedIndex = List_Index
        MessageBox.Show("OK !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ExportFormationAsFormation13FileToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportFormationAsFormation13FileToolStripMenuItem.Click
        If ToolStripListTeam.SelectedIndex < 0 Then Exit Sub
        Dim ID_Team As Integer = Main_Form.Table_Teams_2013.Rows(Current_Team_Index)("ID")
        ' An empty result means the team has no formation record, so the method stops before
        ' asking for a file.
        If Find_Index_Formation(ID_Team) = "" Then Exit Sub
        Dim File_Name As String = Team_File_Name("Export Formation .formation13", ".formation13", True)
        If File_Name = "" Then Exit Sub
        Dim Index_Formation As Integer = Find_Index_Formation(ID_Team)
        Dim Record(Formation_Lenght() - 1) As Byte
        ' Record N starts at N times the record length; with length L, record 3 spans bytes 3L to
        ' 4L - 1.
        Buffer.BlockCopy(Formations_Data_OF2013, Formation_Lenght() * Index_Formation, Record, 0, Formation_Lenght())
        My.Computer.FileSystem.WriteAllBytes(File_Name, Record, False)
        MessageBox.Show(Path.GetFileName(File_Name) & " have been exported and saved here :" & vbCrLf & vbCrLf & File_Name, "PEES Teams Export Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' The formation record read from the file replaces the team's one, keeping the team's ID, and
    ''' the formation table row is read again from it.
    ''' </summary>
    Private Sub ImportFormationAsFormation13FileToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImportFormationAsFormation13FileToolStripMenuItem1.Click
        If ToolStripListTeam.SelectedIndex < 0 Then Exit Sub
        Dim ID_Team As Integer = Main_Form.Table_Teams_2013.Rows(Current_Team_Index)("ID")
        If Find_Index_Formation(ID_Team) = "" Then Exit Sub
        Dim File_Name As String = Team_File_Name("Import Formation file .formation13", ".formation13", False)
        If File_Name = "" Then Exit Sub
        Dim Index_Formation As Integer = Find_Index_Formation(ID_Team)
        Dim b() As Byte = File.ReadAllBytes(File_Name)
        Dim Record(Formation_Lenght() - 1) As Byte
        ' Record starts zeroed. A shorter file leaves its tail at zero, unlike the team name
        ' import, and a longer one is cut.
        Buffer.BlockCopy(b, 0, Record, 0, Math.Min(b.Length, Formation_Lenght()))
        Dim Formation As Object
        ' The parser is picked from the same length as the record: the DB length selects form13_DB
        ' and any other length form13_OF. Formation is late bound, so the property names below are
        ' resolved at run time.
        If Formation_Lenght() = Data_DB_Formations_Lenght_2013 Then Formation = form13_DB Else Formation = form13_OF
        Formation.formationData = Record
        Formation.IDTeam = ID_Team
        formation_OF2013(Index_Formation) = Record
        ' The record is stored in formation_OF2013 and also written back into the packed block at
        ' the offset the export reads.
        Buffer.BlockCopy(Record, 0, Formations_Data_OF2013, Formation_Lenght() * Index_Formation, Formation_Lenght())

        ' The DB formation fills these 15 columns. The OF formation adds 10 more, plus PT2 to PT4
        ' for seven tactics, for 46 columns in all.
        Dim Columns() As String = {"FKL", "FKS", "FK2", "CKL", "CKR", "Pen", "Cap", "Preset_Tactics_1", "Player_Support_PT1", "Support_Range_PT1", _
                                   "Position_Switch_PT1", "Attacking_Style_PT1", "Pressing_PT1", "Defensive_Line_PT1", "Compactness_PT1"}
        If Formation Is form13_OF Then
            Columns = Columns.Concat(New String() {"Preset_Tactics_2", "Preset_Tactics_3", "Preset_Tactics_4", "Tactical_Assistance_Up", _
                                                   "Tactical_Assistance_Down", "Tactical_Assistance_Left", "CB_Overlap", "Player_Join_Attack_1", _
                                                   "Player_Join_Attack_2", "Player_Join_Attack_3"}).ToArray
            For Each Tactic As String In {"Player_Support", "Support_Range", "Position_Switch", "Attacking_Style", "Pressing", "Defensive_Line", "Compactness"}
                Columns = Columns.Concat(New String() {Tactic & "_PT2", Tactic & "_PT3", Tactic & "_PT4"}).ToArray
            Next
        End If
        For Each Column As String In Columns
            Dim Property_Name As String = Column
            ' Column names equal property names except Pen and Cap. CallByName throws if the
            ' object lacks the named property.
            If Column = "Pen" Then Property_Name = "Penalties"
            If Column = "Cap" Then Property_Name = "Capitaine"
            ' Row Index_Formation of Table_Formations_2013 is taken to be the same formation as
            ' record Index_Formation.
            Main_Form.Table_Formations_2013.Rows(Index_Formation)(Column) = CallByName(Formation, Property_Name, CallType.Get)
        Next
        ' The handler shows the team again with the imported values.
        ToolStriplistTeam_SelectedIndexChanged(sender, e)
        MessageBox.Show("OK !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ExportKitsAsKits13FileToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportKitsAsKits13FileToolStripMenuItem.Click
        If ToolStripListTeam.SelectedIndex < 0 Then Exit Sub
        Dim ID_Team As Integer = Main_Form.Table_Teams_2013.Rows(Current_Team_Index)("ID")
        ' An empty result means the team has no kit record, so nothing is exported.
        If Find_Index_Kits(ID_Team) = "" Then Exit Sub
        Dim File_Name As String = Team_File_Name("Export Kits .kits13", ".kits13", True)
        If File_Name = "" Then Exit Sub
        ' The string index goes through CInt, and that kit record is written whole.
        My.Computer.FileSystem.WriteAllBytes(File_Name, kits_OF2013(CInt(Find_Index_Kits(ID_Team))), False)
        MessageBox.Show(Path.GetFileName(File_Name) & " have been exported and saved here :" & vbCrLf & vbCrLf & File_Name, "PEES Teams Export Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
#End Region

End Class

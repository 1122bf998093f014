' Drives the league editor. On load, the global edit mode decides which panels can be used, and
' the combo boxes and the league list are filled. League rows live in
' Main_Form.Table_Leagues_2013, which Lire_Leagues_OF builds from two sources: fixed-length blocks
' of the shared byte buffer src, and one semicolon-separated config line per league. A league's
' position in the list equals its row index in that table. Selecting an entry shows that row in
' the editor controls, and Accept writes the controls back into the same row. Name edits confirmed
' with Enter change only the list and the text boxes until Accept stores them.
Imports System.IO
Imports System.Text
Imports System.Buffer
Imports System.Array
Imports Be.Windows.Forms
Imports DevExpress.XtraEditors
Imports System.Windows.Forms


Partial Public Class Leagues_2013_Form
    Inherits System.Windows.Forms.Form

#Region "Leagues_TAB"
#Region "Leagues_Form Load"
    ''' <summary>
    ''' Runs when the form opens. EDIT_MODE picks one of four layouts; any other value keeps the
    ''' designer defaults, apart from the grid binding and the log entry at the end.
    ''' </summary>
    Private Sub Leagues_2013_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        ' Stores this instance in the shared Leagues_Form reference so other code can reach the
        ' open form.
        Leagues_Form = Me
#Region "EDIT MODES"
        Select Case EDIT_MODE
#Region "DB_MODE"
            ' DB-only mode: all OF editing groups and the league list are locked, only the
            ' database league names are loaded, and the third tab is shown.
            Case "DB_MODE"
                GroupControl1.Enabled = False
                GroupControl2.Enabled = False
                GroupControl3.Enabled = False
                GroupControl4.Enabled = False
                Button_Accept_Leagues.Enabled = False
                RemoveFakeLeaguesNamesToolStripMenuItem.Enabled = False
                ToolStripListLeagues.Enabled = False
                TabControl_Leagues.SelectTab(2)
                GroupControl7.Text = "Teams available in DB"
                Charger_Combobox_Leagues_DB()
                ' ComboBox_Teams_In_DB is not filled in this method, so it must already hold items
                ' when index 0 is selected.
                ComboBox_Teams_In_DB.SelectedIndex = 0
                ComboBox_Leagues_DB.SelectedIndex = 0
                ToolStripStatusLabelNumberLeagues.Text = Main_Form.Table_Leagues_DB.Rows.Count & "Leagues available in DB"
#End Region
#Region "KITSERVER_MODE"
            ' Same locked layout as DB mode, but it opens on the second tab and retitles
            ' GroupControl6 instead of GroupControl7.
            Case "KITSERVER_MODE"
                GroupControl1.Enabled = False
                GroupControl2.Enabled = False
                GroupControl3.Enabled = False
                GroupControl4.Enabled = False
                Button_Accept_Leagues.Enabled = False
                RemoveFakeLeaguesNamesToolStripMenuItem.Enabled = False
                ToolStripListLeagues.Enabled = False
                TabControl_Leagues.SelectTab(1)
                GroupControl6.Text = "Teams available in DB"
                Charger_Combobox_Leagues_DB()
                ComboBox_Teams_In_DB.SelectedIndex = 0
                ComboBox_Leagues_DB.SelectedIndex = 0
                ToolStripStatusLabelNumberLeagues.Text = Main_Form.Table_Leagues_DB.Rows.Count & "Leagues available in DB"
#End Region
#Region "OF_KITSERVER_MODE"
            ' Full editing of the OF data plus the database lists. Setting
            ' ToolStripListLeagues.SelectedIndex raises SelectedIndexChanged, which calls
            ' Afficher_Leagues_OF, and that method sets the ball combo boxes. So the balls must be
            ' loaded by Charger_ComboBox_Balls and the list built by Tri_All_Leagues before that
            ' line runs.
            Case "OF_KITSERVER_MODE"
                GroupControl1.Enabled = True
                GroupControl2.Enabled = True
                GroupControl3.Enabled = True
                GroupControl4.Enabled = True
                Button_Accept_Leagues.Enabled = True
                RemoveFakeLeaguesNamesToolStripMenuItem.Enabled = True
                ToolStripListLeagues.Enabled = True
                GroupControl7.Text = "Teams available in OF"
                Charger_Combobox_League_OF()
                Charger_ComboBox_Balls()
                ' Tri_All_Leagues reads Main_Form.Table_Leagues_2013, so the table must already be
                ' filled, for example by Lire_Leagues_OF.
                Tri_All_Leagues()
                ToolStripListLeagues.SelectedIndex = 0
                ComboBox_Teams_In_OF.SelectedIndex = 0
                ComboBox_Leagues_OF.SelectedIndex = 0
                Charger_Combobox_Leagues_DB()
                ComboBox_Teams_In_DB.SelectedIndex = 0
                ComboBox_Leagues_DB.SelectedIndex = 0
                ' Mirrors the flag read by Lire_Leagues_Structure_OF. A value other than 0 or 1
                ' leaves CheckBox1 as it was.
                Select Case Modified_Leagues_Structure
                    Case 0
                        CheckBox1.Checked = False
                    Case 1
                        CheckBox1.Checked = True
                End Select
                ' GroupControl9 is unlocked only when the configured executable path points to an
                ' existing file; otherwise it keeps its designer state.
                If File.Exists(Path_PES_EXE) Then
                    GroupControl9.Enabled = True
                End If
#End Region
#Region "OF_MODE"
            ' OF-only mode: the same editing setup as OF_KITSERVER_MODE, but the database panel
            ' and GroupControl9 are disabled and the DB combo boxes are not loaded.
            Case "OF_MODE"
                GroupControl9.Enabled = False
                Panel_Leagues_DB.Enabled = False
                GroupControl1.Enabled = True
                GroupControl2.Enabled = True
                GroupControl3.Enabled = True
                GroupControl4.Enabled = True
                Button_Accept_Leagues.Enabled = True
                RemoveFakeLeaguesNamesToolStripMenuItem.Enabled = True
                ToolStripListLeagues.Enabled = True
                Charger_Combobox_League_OF()
                Charger_ComboBox_Balls()
                Tri_All_Leagues()
                ToolStripListLeagues.SelectedIndex = 0
                ComboBox_Teams_In_OF.SelectedIndex = 0
                ComboBox_Leagues_OF.SelectedIndex = 0
                Select Case Modified_Leagues_Structure
                    Case 0
                        CheckBox1.Checked = False
                    Case 1
                        CheckBox1.Checked = True
                End Select
#End Region
        End Select
#End Region
        ' Runs in every mode, so the grid always shows the database league table whichever tab is
        ' selected.
        DataGridView1.DataSource = Main_Form.Table_Leagues_DB
#Region "Write Log"
        MyLog.Write("Leagues Form Loaded", cLog.LEVEL._EVENT)
#End Region
    End Sub
#End Region

#Region "Charger_Combobox_Leagues_DB"
    ''' <summary>
    ''' Fills the database league combo with Nb_Leagues entries. The first NB_Leagues_DB_2013 come
    ''' one per line from the league manager config file, and each later slot gets a ???
    ''' placeholder, so the combo index matches the league id.
    ''' </summary>
    Private Sub Charger_Combobox_Leagues_DB()
        ComboBox_Leagues_DB.Items.Clear()
        Dim lig As String
        Dim My_Stream As StreamReader = New StreamReader(Path_Leagues_Manager_cfg, Encoding.Default)
        ' Finally closes the reader even when reading a line or adding an item throws.
        Try
        For id As Integer = 0 To Nb_Leagues - 1
            Select Case id
                Case 0 To NB_Leagues_DB_2013 - 1
                    lig = My_Stream.ReadLine()
                    ComboBox_Leagues_DB.Items.Add(lig)
                ' Ids past the names in the file get a placeholder. If NB_Leagues_DB_2013 is not
                ' below Nb_Leagues, this case is never reached.
                Case NB_Leagues_DB_2013 To Nb_Leagues - 1
                    ComboBox_Leagues_DB.Items.Add("???")
            End Select
        Next id
        Finally
            My_Stream.Close()
        End Try
    End Sub
#End Region

#Region "Charger_Combobox_League_OF"
    ''' <summary>
    ''' Fixed list of OF league labels, and the combo index is the position in this list. Clearing
    ''' first keeps repeated loads from stacking duplicates.
    ''' </summary>
    Private Sub Charger_Combobox_League_OF()
        ComboBox_Leagues_OF.Items.Clear()
        ComboBox_Leagues_OF.Items.Add("English Premier League")
        ComboBox_Leagues_OF.Items.Add("French Ligue 1")
        ComboBox_Leagues_OF.Items.Add("Italian Serie A")
        ComboBox_Leagues_OF.Items.Add("Dutch Eredivisie")
        ComboBox_Leagues_OF.Items.Add("Spanish Liga BBVA")
        ComboBox_Leagues_OF.Items.Add("Portugues Liga Zon Sagres")
        ComboBox_Leagues_OF.Items.Add("Brasilian League")
        ComboBox_Leagues_OF.Items.Add("PES League")
        ComboBox_Leagues_OF.Items.Add("Others Europe Clubs")
        ComboBox_Leagues_OF.Items.Add("???")
        ComboBox_Leagues_OF.Items.Add("WE League")
    End Sub
#End Region

#Region "Charger_ComboBox_Balls"
    ''' <summary>
    ''' Builds the same ball list in two combo boxes, one for league entries and one for cup
    ''' entries. Each row of Table_Balls_2013 gets one item, so combo index b is ball row b.
    ''' </summary>
    Sub Charger_ComboBox_Balls()
        ComboBox_Balls_Leagues.Items.Clear()
        For b As Integer = 0 To Main_Form.Table_Balls_2013.Rows.Count - 1
            ' Visible balls get a 1-based number and hidden ones a warning prefix. For example, a
            ' visible ball in row 0 named X appears as 1-X, and a hidden one as Do Not Use -X.
            ' Both keep their slot, so indexes stay aligned with Ball_Type - 1.
            Select Case Main_Form.Table_Balls_2013.Rows(b).Item("Visible")
                Case True
                    ComboBox_Balls_Leagues.Items.Add((b + 1) & "-" & Main_Form.Table_Balls_2013.Rows(b).Item("Nom"))
                Case False
                    ComboBox_Balls_Leagues.Items.Add("Do Not Use -" & Main_Form.Table_Balls_2013.Rows(b).Item("Nom"))
            End Select
        Next
        ComboBox_Balls_Cups.Items.Clear()
        For b As Integer = 0 To Main_Form.Table_Balls_2013.Rows.Count - 1
            Select Case Main_Form.Table_Balls_2013.Rows(b).Item("Visible")
                Case True
                    ComboBox_Balls_Cups.Items.Add((b + 1) & "-" & Main_Form.Table_Balls_2013.Rows(b).Item("Nom"))
                Case False
                    ComboBox_Balls_Cups.Items.Add("Do Not Use -" & Main_Form.Table_Balls_2013.Rows(b).Item("Nom"))
            End Select
        Next
    End Sub
#End Region

#Region "Lire_Leagues_OF"
    ''' <summary>
    ''' Rebuilds Table_Leagues_2013 from two sources read in step. Line id of the leagues config
    ''' file gives the ID, default name, real name and emblem slot fields. Block id of the src
    ''' buffer gives the in-game data, decoded through League13.
    ''' </summary>
    Sub Lire_Leagues_OF()
        Main_Form.Table_Leagues_2013.Clear()
        Dim Donnees As String
        Dim Tableau As Object
        Dim My_Stream As StreamReader = New StreamReader(Path_Leagues_cfg, Encoding.Default)
        For id As Integer = 0 To NB_Leagues_OF_2013 - 1
            Donnees = My_Stream.ReadLine()
            ' Fields 0 to 3 of each split line are read, so every line needs at least four
            ' semicolon-separated fields.
            Tableau = Split(Donnees, ";")
            ' Each league gets its own copy of a fixed-length block. League id starts at
            ' Offset_Leagues_OF_2013 + id * Data_Leagues_Lenght_2013, so id 2 starts two block
            ' lengths past the base offset.
            ligues_OF2013(id) = New Byte(Data_Leagues_Lenght_2013 - 1) {}
            BlockCopy(src, Offset_Leagues_OF_2013 + Data_Leagues_Lenght_2013 * id, ligues_OF2013(id), 0, Data_Leagues_Lenght_2013)
            With League13
                ' Assigning the block makes League13 expose the decoded fields that are copied
                ' into the row below.
                .LeagueData = ligues_OF2013(id)
            End With
            row = Main_Form.Table_Leagues_2013.NewRow()
            ' Index records the read order, which is also the row position used by the list and
            ' the editor.
            row("Index") = id
            row("ID") = Tableau(0)
            row("Nom") = League13.League_Name
            row("Name1") = League13.League_Name1
            row("Activation") = League13.Activ_Edited
            row("ID_Logo") = League13.ID_Logo
            row("Activ_Logo") = League13.Activ_Edited_Logo
            row("Badge") = League13.Badge
            row("Standing_Ranking") = League13.Standing_Ranking
            row("Cards_Collected") = League13.Cards_Collected
            row("Ball_Type") = League13.Ball_Type
            row("Cup_Match") = League13.Cup_Match
            row("Default_Name") = Tableau(1)
            row("Real_Name") = Tableau(2)
            row("Emblems_Slots") = Tableau(3)
            Main_Form.Table_Leagues_2013.Rows.Add(row)
        Next
        My_Stream.Close()
#Region "Write Log"
        MyLog.Write("Read Leagues from OF", cLog.LEVEL._NORMAL)
#End Region
    End Sub
#End Region

#Region "Lire_Leagues_Structure_OF"
    ''' <summary>
    ''' Copies the league structure area of src into NB_Leagues_Structure_OF_2013 consecutive
    ''' blocks, then reads the structure flag.
    ''' </summary>
    Sub Lire_Leagues_Structure_OF()
        Dim offset As Integer = 0
        For i As Integer = 0 To NB_Leagues_Structure_OF_2013 - 1
            ' tb_Leagues_2013(i) counts 2-byte entries, so block i is twice that many bytes and
            ' starts where block i-1 ended. For example, with counts 3 and 5, block 0 covers bytes
            ' 0-5 and block 1 covers bytes 6-15 of the area.
            Block_Leagues_OF(i) = New Byte(tb_Leagues_2013(i) * 2 - 1) {}
            BlockCopy(src, Offset_OF_Leagues_Structure_2013 + offset, Block_Leagues_OF(i), 0, tb_Leagues_2013(i) * 2)
            offset = offset + tb_Leagues_2013(i) * 2
        Next
        ' Reads a 16-bit value 420 bytes into the structure area, in the machine's byte order as
        ' BitConverter does. Load shows a value of 1 as CheckBox1 checked.
        Modified_Leagues_Structure = BitConverter.ToUInt16(src, Offset_OF_Leagues_Structure_2013 + 420)
#Region "Write Log"
        MyLog.Write("Read Leagues Structure from OF", cLog.LEVEL._NORMAL)
#End Region
    End Sub
#End Region

#Region "Tri_All_Leagues"
    ''' <summary>
    ''' Refills the league list with one item per row of Table_Leagues_2013, in table row order.
    ''' This keeps list index and row index equal for the editor and the Accept button; the sorted
    ''' view supplies only the count.
    ''' </summary>
    Sub Tri_All_Leagues()
        Dim Compteur As Integer
        ToolStripListLeagues.Items.Clear()
        vue_triee = New DataView(Main_Form.Table_Leagues_2013)
        vue_triee.Sort = "Index ASC"
        Compteur = vue_triee.Count
        For id As Integer = 0 To Compteur - 1
            ' Rows with no custom name show the default name instead: an empty Nom with
            ' Default_Name X appears as <X (Default Name)>.
            If Main_Form.Table_Leagues_2013.Rows(id)("Nom") = "" Or Main_Form.Table_Leagues_2013.Rows(id)("Nom") Is DBNull.Value Then
                ToolStripListLeagues.Items.Add("<" & Main_Form.Table_Leagues_2013.Rows(id)("Default_Name") & " (Default Name)>")
            Else
                ToolStripListLeagues.Items.Add(Main_Form.Table_Leagues_2013.Rows(id)("Nom"))
            End If
        Next
        ToolStripStatusLabelNumberLeagues.Text = Main_Form.Table_Leagues_2013.Rows.Count & " Leagues"
    End Sub
#End Region

#Region "ToolStripListLeagues_SelectedIndexChanged"
    ''' <summary>
    ''' Each selection re-enables Accept and redraws the editor. SelectedIndex is -1 when nothing is
    ''' selected, which Afficher_Leagues_OF skips.
    ''' </summary>
    Private Sub ToolStripListLeagues_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripListLeagues.SelectedIndexChanged
        Button_Accept_Leagues.Enabled = True
        Dim index As Integer = ToolStripListLeagues.SelectedIndex
        Afficher_Leagues_OF(index)
    End Sub
#End Region

#Region "Afficher_Leagues_OF"
    ''' <summary>
    ''' Copies row index of Table_Leagues_2013 into the editor. Indexes 0, 2, 4, 6, 8, 10, 12 and 20
    ''' use the league controls in GroupControl2, while 1, 3, 5, 7, 9, 11 and 13 to 19 use the cup
    ''' controls in GroupControl3. Any other index only updates the names and the emblem fields.
    ''' </summary>
    Private Sub Afficher_Leagues_OF(ByVal index As Integer)
        Dim index_changed As Boolean = True
        If index >= 0 Then
            TextBox_Name.Text = Main_Form.Table_Leagues_2013.Rows(index)("Nom").ToString()
            TextBox_Name_2.Text = Main_Form.Table_Leagues_2013.Rows(index)("Name1").ToString()
            TextBox_Default_Name.Text = Main_Form.Table_Leagues_2013.Rows(index)("Default_Name").ToString()
            TextBox_Real_Name.Text = Main_Form.Table_Leagues_2013.Rows(index)("Real_Name").ToString()
            Select Case index
                Case 0, 2, 4, 6, 8, 10, 12, 20
                    GroupControl2.Enabled = True
                    GroupControl3.Enabled = False
                    ComboBox43.SelectedIndex = CInt(Main_Form.Table_Leagues_2013.Rows(index)("Badge"))
                    ' A stored -1 means the option does not apply: the combo is disabled and keeps
                    ' its previous selection.
                    Select Case Main_Form.Table_Leagues_2013.Rows(index)("Standing_Ranking")
                        Case -1
                            ComboBox44.Enabled = False
                        Case Else
                            ComboBox44.Enabled = True
                            ComboBox44.SelectedIndex = CInt(Main_Form.Table_Leagues_2013.Rows(index)("Standing_Ranking"))
                    End Select
                    Select Case Main_Form.Table_Leagues_2013.Rows(index)("Cards_Collected")
                        Case -1
                            ComboBox45.Enabled = False
                        Case Else
                            ComboBox45.Enabled = True
                            ComboBox45.SelectedIndex = CInt(Main_Form.Table_Leagues_2013.Rows(index)("Cards_Collected"))
                    End Select
                    ' Ball_Type is 1-based while the combo is 0-based, so Ball_Type 3 selects item
                    ' 2, the third ball row.
                    ComboBox_Balls_Leagues.SelectedIndex = CInt(Main_Form.Table_Leagues_2013.Rows(index)("Ball_Type") - 1)
                    ' Only league entries carry the cup-during-season flag. Setting Checked also
                    ' fires the handler that restyles the box.
                    CheckBox_Cup_during_Season.Checked = CBool(Main_Form.Table_Leagues_2013.Rows(index)("Cup_Match"))
                Case 1, 3, 5, 7, 9, 11, 13, 14, 15, 16, 17, 18, 19
                    GroupControl2.Enabled = False
                    GroupControl3.Enabled = True
                    ComboBox47.SelectedIndex = CInt(Main_Form.Table_Leagues_2013.Rows(index)("Badge"))
                    Select Case Main_Form.Table_Leagues_2013.Rows(index)("Standing_Ranking")
                        Case -1
                            ComboBox48.Enabled = False
                        Case Else
                            ComboBox48.Enabled = True
                            ComboBox48.SelectedIndex = CInt(Main_Form.Table_Leagues_2013.Rows(index)("Standing_Ranking"))
                    End Select
                    Select Case Main_Form.Table_Leagues_2013.Rows(index)("Cards_Collected")
                        Case -1
                            ComboBox46.Enabled = False
                        Case Else
                            ComboBox46.Enabled = True
                            ComboBox46.SelectedIndex = CInt(Main_Form.Table_Leagues_2013.Rows(index)("Cards_Collected"))
                    End Select
                    ComboBox_Balls_Cups.SelectedIndex = CInt(Main_Form.Table_Leagues_2013.Rows(index)("Ball_Type") - 1)
            End Select
            ToolStripTextBox_Bin_Emblem.Text = CStr(Main_Form.Table_Leagues_2013.Rows(index)("Emblems_Slots"))
            ToolStripTextBox_Img_Emblem.Text = Leagues_Logos_IMG_Name_2013
            ' index_changed is always True, so this compares the button state with True. Unchecked
            ' clears the picture and its export controls; checked loads the emblem from the row's
            ' Emblems_Slots value.
            Select Case ToolStripButton_Show_Emblem.Checked
                Case False
                    PictureBox_Leagues.BackgroundImage = Nothing
                    PictureBox_Leagues.Image = Nothing
                    ContextMenuStrip_Image.Enabled = False
                    ToolStripButton_Export_PNG.Enabled = False
                    ToolStripLabel_Image_info.Text = ""
                Case index_changed
                    Lire_Leagues_Emblems_Kitserver(CInt(Main_Form.Table_Leagues_2013.Rows(index)("Emblems_Slots")))
                Case Else
            End Select
        End If
    End Sub
#End Region

#Region "Cup_during_Season_CheckedChanged"
    ''' <summary>
    ''' Makes the checkbox state readable as text: bold ON when checked, regular OFF when cleared.
    ''' It runs both on user clicks and when Afficher_Leagues_OF sets the value.
    ''' </summary>
    Private Sub CheckBox_Cup_during_Season_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Cup_during_Season.CheckedChanged
        If CheckBox_Cup_during_Season.Checked Then
            CheckBox_Cup_during_Season.Font = New Font("Trebuchet MS", 9, FontStyle.Bold)
            CheckBox_Cup_during_Season.Text = "ON"
        Else
            CheckBox_Cup_during_Season.Font = New Font("Trebuchet MS", 8, FontStyle.Regular)
            CheckBox_Cup_during_Season.Text = "OFF"
        End If
    End Sub
#End Region

#Region "Button_Accept_Leagues_Click"
    ''' <summary>
    ''' Writes the editor controls back into the row at the selected list index, the reverse of
    ''' Afficher_Leagues_OF with the same index groups. Every accept sets Activation to True for
    ''' that league.
    ''' </summary>
    Private Sub Button_Accept_Leagues_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Accept_Leagues.Click
        Dim index As Integer = ToolStripListLeagues.SelectedIndex
        Main_Form.Table_Leagues_2013.Rows(index)("Nom") = TextBox_Name.Text
        Main_Form.Table_Leagues_2013.Rows(index)("Name1") = TextBox_Name_2.Text
        Main_Form.Table_Leagues_2013.Rows(index)("Activation") = True
        Select Case index
            Case 0, 2, 4, 6, 8, 10, 12, 20
                Main_Form.Table_Leagues_2013.Rows(index)("Badge") = ComboBox43.SelectedIndex
                Main_Form.Table_Leagues_2013.Rows(index)("Standing_Ranking") = ComboBox44.SelectedIndex
                Main_Form.Table_Leagues_2013.Rows(index)("Cards_Collected") = ComboBox45.SelectedIndex
                ' Adding 1 turns the 0-based combo index back into the 1-based Ball_Type, so item
                ' 2 stores 3.
                Main_Form.Table_Leagues_2013.Rows(index)("Ball_Type") = ComboBox_Balls_Leagues.SelectedIndex + 1
                Main_Form.Table_Leagues_2013.Rows(index)("Cup_Match") = CheckBox_Cup_during_Season.Checked
            Case 1, 3, 5, 7, 9, 11, 13, 14, 15, 16, 17, 18, 19
                Main_Form.Table_Leagues_2013.Rows(index)("Badge") = ComboBox47.SelectedIndex
                Main_Form.Table_Leagues_2013.Rows(index)("Standing_Ranking") = ComboBox48.SelectedIndex
                Main_Form.Table_Leagues_2013.Rows(index)("Cards_Collected") = ComboBox46.SelectedIndex
                Main_Form.Table_Leagues_2013.Rows(index)("Ball_Type") = ComboBox_Balls_Cups.SelectedIndex + 1
        End Select
    End Sub
#End Region

#Region "TextBox_Name_KeyUp"
    ''' <summary>
    ''' Enter copies the typed name to the list entry and the second name box; the table row changes
    ''' only when Accept is pressed.
    ''' </summary>
    Private Sub TextBox_Name_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox_Name.KeyUp
        If e.KeyCode = Keys.Enter Then
            Dim index As Integer = ToolStripListLeagues.SelectedIndex
            If index >= 0 Then
                ToolStripListLeagues.Items(index) = TextBox_Name.Text
                TextBox_Name_2.Text = TextBox_Name.Text
            End If
        End If
    End Sub
#End Region

#Region "TextBox_Default_Name_KeyUp"
    ''' <summary>
    ''' Enter puts the default name into the list entry and both name boxes, ready to be stored with
    ''' Accept.
    ''' </summary>
    Private Sub TextBox_Default_Name_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox_Default_Name.KeyUp
        If e.KeyCode = Keys.Enter Then
            Dim index As Integer = ToolStripListLeagues.SelectedIndex
            If index >= 0 Then
                ToolStripListLeagues.Items(index) = TextBox_Default_Name.Text
                TextBox_Name.Text = TextBox_Default_Name.Text
                TextBox_Name_2.Text = TextBox_Default_Name.Text
            End If
        End If
    End Sub
#End Region

#Region "TextBox_Real_Name_KeyUp"
    ''' <summary>
    ''' Same as the default-name handler, but with the real name.
    ''' </summary>
    Private Sub TextBox_Real_Name_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox_Real_Name.KeyUp
        If e.KeyCode = Keys.Enter Then
            Dim index As Integer = ToolStripListLeagues.SelectedIndex
            If index >= 0 Then
                ToolStripListLeagues.Items(index) = TextBox_Real_Name.Text
                TextBox_Name.Text = TextBox_Real_Name.Text
                TextBox_Name_2.Text = TextBox_Real_Name.Text
            End If
        End If
    End Sub
#End Region

#Region "RemoveFakeLeaguesNamesToolStripMenuItem_Click"
    ''' <summary>
    ''' Replaces both stored names of every league with its Real_Name and rebuilds the list from the
    ''' updated table. It then reselects the first entry, which redisplays league 0 through
    ''' SelectedIndexChanged.
    ''' </summary>
    Private Sub RemoveFakeLeaguesNamesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveFakeLeaguesNamesToolStripMenuItem.Click
        vue_triee = New DataView(Main_Form.Table_Leagues_2013)
        vue_triee.Sort = "Index ASC"
        Dim Compteur As Integer = vue_triee.Count
        For id As Integer = 0 To Compteur - 1
            Main_Form.Table_Leagues_2013.Rows(id)("Nom") = Main_Form.Table_Leagues_2013.Rows(id)("Real_Name")
            Main_Form.Table_Leagues_2013.Rows(id)("Name1") = Main_Form.Table_Leagues_2013.Rows(id)("Real_Name")
        Next
        Tri_All_Leagues()
        ToolStripListLeagues.SelectedIndex = 0
    End Sub
#End Region

#End Region

End Class

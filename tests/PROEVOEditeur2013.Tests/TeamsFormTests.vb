Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit
Imports PES2013Lib

' The teams editor on an option file that the test builds in src and that the program's own
' readers read: it lists the teams and shows one, an edited name and captain saved by the
' option-file writers come back when the file is read again, the teams list is exported, and
' Global Editing's team style edit reaches the team's formation record. Modules and controls are
' Friend, hence the reflection.
Public Class TeamsFormTests
    Inherits KeepsProgramState

    ''' <summary>
    ''' Looks up a static field of a program module by name, whatever its access; GetType with True
    ''' throws on an unknown module, and GetField returns Nothing for an unknown field, so the
    ''' caller fails at GetValue or SetValue.
    ''' </summary>
    Private Shared Function Setting(ByVal moduleName As String, ByVal name As String) As FieldInfo
        Return Program.GetType("PROEVOEditeur2013." & moduleName, True).GetField(name, Flags)
    End Function

    ''' <summary>
    ''' Invokes a parameterless method by name with no arguments; Flags covers both instance and
    ''' static members, public or not.
    ''' </summary>
    Private Shared Sub Run(ByVal owner As Object, ByVal method As String)
        owner.GetType().GetMethod(method, Flags).Invoke(owner, Nothing)
    End Sub

    ' src holds team 1 "Olympique" (captain 3) in the first team, formation and roster records, and
    ' player 7 "Dupont" (nationality 120, in no list the test makes) in the second player record
    ' and the first roster slot.
    Private Shared Sub Build_Option_File()
        ' Every length and offset used below is read from the program's own Parametres_2013
        ' values, so src follows the layout its readers and writers use.
        Dim P = Function(n As String) CInt(Setting("Parametres_2013", n).GetValue(Nothing))
        ' VB array bounds are upper indexes, hence the -1: src is exactly OF_Lenght_2013 bytes,
        ' all zero except the records copied in below.
        Dim src(P("OF_Lenght_2013") - 1) As Byte
        Dim player As New Player13 With {.playerData = New Byte(P("Data_Players_Lenght_2013") - 1) {}}
        player.PlayedID = 7
        player.PlayerName = "Dupont"
        player.Nationality = 120
        ' The destination is the players section start plus one record length, so Dupont lands in
        ' the second player record and the first stays all zeros.
        Buffer.BlockCopy(player.playerData, 0, src, P("Offset_OF_Players_2013") + player.playerData.Length, player.playerData.Length)
        Dim team As New Team13 With {.TeamByte = New Byte(P("Data_TeamNames_Lenght_2013") - 1) {}}
        team.TeamName = "Olympique"
        team.IDTeam = 1
        ' Copied at the start of the team names section, this is the first team record, which the
        ' editor lists first.
        Buffer.BlockCopy(team.teamData, 0, src, P("Offset_OF_TeamsNames_2013"), team.teamData.Length)
        Dim formation As New Formation13_OF With {.formationData = New Byte(P("Data_Formations_Lenght_2013") - 1) {}}
        formation.IDTeam = 1
        formation.Capitaine = 3
        Buffer.BlockCopy(formation.formationData, 0, src, P("Offset_OF_Formations_2013"), formation.formationData.Length)
        Dim roster As New Rosters_Numbers13 With {.Rosters_NumbersData = New Byte(P("Data_Rosters_Numbers_Lenght_2013") - 1) {}}
        roster.IDTeam = 1
        ' The byte just past the team ID part of the roster record gets 7, Dupont's player ID.
        roster.Rosters_NumbersData(P("Data_IDTeam_Rosters_Numbers_Lenght_2013")) = 7
        Buffer.BlockCopy(roster.Rosters_NumbersData, 0, src, P("Offset_OF_Rosters_Numbers_2013"), roster.Rosters_NumbersData.Length)
        ' src and EDIT_MODE are module globals; KeepsProgramState restores them when each test
        ' ends.
        Setting("ModuleBase", "src").SetValue(Nothing, src)
        Setting("Parametres_Generaux", "EDIT_MODE").SetValue(Nothing, "OF_MODE")
    End Sub

    ' Reads the players and teams parts of src into the main window's tables, and the lists of the
    ' cfg files the program ships, as opening the option file does (the squad list reads the
    ' players' rows and their nationalities).
    Private Shared Sub Read_Option_File(ByVal main As PROEVOEditeur2013.Main_2013_Form)
        main.Lire_Listes_cfg_OF()
        ' The team tables are cleared before reading, so a second call reads src again into empty
        ' tables rather than adding rows after the old ones.
        For Each table As String In {"Table_Teams_2013", "Table_Formations_2013", "Table_Kits_2013", "Table_Rosters_2013"}
            CType(Member(main, table), DataTable).Clear()
        Next
        ' Both forms are used only for their reader methods; they are never shown and are disposed
        ' once the tables are filled.
        Using reader As New PROEVOEditeur2013.Teams_2013_Form, players As New PROEVOEditeur2013.Players_2013_Form
            players.Read_data_players_OF()
            reader.Lire_Teamname_OF()
            reader.Lire_Formations_OF()
            players.Lire_Rosters_Numbers_OF()
            reader.Lire_Kits_OF()
        End Using
    End Sub

    <Fact>
    Public Sub Editor_ListsTheTeams_AndAnEditedNameAndCaptainComeBackFromTheSavedFile()
        Using main As New PROEVOEditeur2013.Main_2013_Form
            main.Show()
            Build_Option_File()
            Read_Option_File(main)
            Using form As New PROEVOEditeur2013.Teams_2013_Form
                form.Show()
                Dim list = CType(Member(form, "ToolStripListTeam"), ToolStripComboBox)
                ' The list has one entry per team slot of the file, not only the one record that
                ' was given data.
                Assert.Equal(CInt(Setting("Parametres_2013", "NB_Max_Teams_OF_2013").GetValue(Nothing)), list.Items.Count)
                Assert.Equal("Olympique", list.Items(0).ToString)
                Assert.Equal("Olympique", CType(Member(form, "TextBox_ENG"), TextBox).Text)
                ' The captain byte 3 written into the formation record comes back as the combo's
                ' selected index 3.
                Assert.Equal(3, CType(Member(form, "ComboBoxCap"), ComboBox).SelectedIndex)
                ' SubItems(2) is the column that holds the player's name in the squad list.
                Assert.Contains("Dupont", CType(Member(form, "ListViewForm"), ListView).Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(2).Text))

                CType(Member(form, "TextBox_ENG"), TextBox).Text = "Olympique de Marseille"
                ' The name is accepted on its own button and the captain on the formation button,
                ' and only then does the team list show the new name.
                CType(Member(form, "BtnSave_Basic_Infos"), Button).PerformClick()
                CType(Member(form, "ComboBoxCap"), ComboBox).SelectedIndex = 5
                CType(Member(form, "BtnSave_Formation"), Button).PerformClick()
                Assert.Equal("Olympique de Marseille", list.Items(0).ToString)
            End Using
            ' The saves write the edited tables back into src, and Read_Option_File then reads the
            ' tables again from those bytes, so the second form shows only what survived the round
            ' trip.
            Run(main, "Save_Teamname_OF")
            Run(main, "Save_Formations_OF")

            Read_Option_File(main)
            Using form As New PROEVOEditeur2013.Teams_2013_Form
                form.Show()
                Assert.Equal("Olympique de Marseille", CType(Member(form, "TextBox_ENG"), TextBox).Text)
                Assert.Equal(5, CType(Member(form, "ComboBoxCap"), ComboBox).SelectedIndex)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub OpenedOptionFile_TheTeamListsThePlayerOfTheFirstRecordWithHisNumber()
        Using main As New PROEVOEditeur2013.Main_2013_Form
            main.Show()
            ' This test loads a file built by another test class through Charger_OF, the program's
            ' own opening path, instead of calling the readers directly.
            main.Charger_OF(OptionFileJobsTests.Build_Option_File(TempFolder()))
            CType(Member(main, "ToolStripButton_Teams"), ToolStripButton).PerformClick()
            ' Assert.Single fails unless the toolbar button opened exactly one teams editor as an
            ' MDI child.
            Dim form = Assert.Single(main.MdiChildren.OfType(Of PROEVOEditeur2013.Teams_2013_Form)())
            Assert.True(CType(Member(form, "ToolStripTextRecherche"), ToolStripTextBox).Width > 0)
            Dim first = CType(Member(form, "ListViewForm"), ListView).Items(0)
            Assert.Equal({"Dupont", "9"}, {first.SubItems(2).Text, first.SubItems(3).Text})
        End Using
    End Sub

    <Fact>
    Public Sub GlobalEditing_TeamStyle_WithTheTeamsEditorNeverOpened_SetsTheTacticsThatComeBackFromTheSavedFile()
        ' The timer answers OK to any modal box that the global edit opens, and it is disposed
        ' together with main when the Using ends.
        Using main As New PROEVOEditeur2013.Main_2013_Form, t = Answering(DialogResult.OK, Nothing)
            main.Show()
            Build_Option_File()
            Read_Option_File(main)
            Using form As New PROEVOEditeur2013.Global_Editing_2013_Form
                form.Show()
                ' The filter, style, method and value set here are expected to give 10 to both
                ' Player_Support_PT1 and Compactness_PT1 of the first formation record.
                CType(Member(form, "ToolStripComboBox_Teams_Filter"), ToolStripComboBox).SelectedIndex = 1
                CType(Member(form, "ComboBox_Team_Style"), ComboBox).SelectedIndex = 0
                CType(Member(form, "ComboBox_Methode_Team_Style"), ComboBox).SelectedIndex = 2
                CType(Member(form, "NumericUpDown_Team_Style"), NumericUpDown).Value = 10
                CType(Member(form, "BtnStats6"), Button).PerformClick()
            End Using
            ' Written into src by the save and read back by the formations reader.
            Run(main, "Save_Formations_OF")
            ' Clearing the table first makes Rows(0) the record read back from src, not the
            ' in-memory row that the edit changed.
            CType(Member(main, "Table_Formations_2013"), DataTable).Clear()
            Using reader As New PROEVOEditeur2013.Teams_2013_Form
                reader.Lire_Formations_OF()
            End Using
            Dim formation As DataRow = CType(Member(main, "Table_Formations_2013"), DataTable).Rows(0)
            Assert.Equal({10, 10}, {CInt(formation("Player_Support_PT1")), CInt(formation("Compactness_PT1"))})
        End Using
    End Sub

    <Fact>
    Public Sub Export_Teams_List_WritesIndexIdAndNameOfEachTeam()
        ' The export writes PES2013_Teams.cfg into the current directory, so the test switches it
        ' to a fresh folder and restores it in Finally, even when the export throws.
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        Dim before As String = Environment.CurrentDirectory
        Using main As New PROEVOEditeur2013.Main_2013_Form
            main.Show()
            Build_Option_File()
            Read_Option_File(main)
            Try
                Environment.CurrentDirectory = folder
                Program.GetType("PROEVOEditeur2013.Z_Formules_Depart", True).GetMethod("Export_Teams_List").Invoke(Nothing, Nothing)
            Finally
                Environment.CurrentDirectory = before
            End Try
        End Using
        Dim lines() As String = IO.File.ReadAllLines(IO.Path.Combine(folder, "PES2013_Teams.cfg"))
        Assert.Equal("# Index;ID;Teams Names;Real Names", lines(0))
        ' Index 0 and ID 1 of the first team record, its name, and an empty real-name field.
        Assert.Equal("0;1;Olympique;", lines(1))
        ' One header line plus one line per team slot.
        Assert.Equal(CInt(Setting("Parametres_2013", "NB_Max_Teams_OF_2013").GetValue(Nothing)) + 1, lines.Length)
        IO.Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub NumberBox_EnterWithNoRowSelected_WritesNoNumber()
        Using main As New PROEVOEditeur2013.Main_2013_Form
            main.Show()
            Build_Option_File()
            Read_Option_File(main)
            Using form As New PROEVOEditeur2013.Teams_2013_Form
                form.Show()
                ' With no row selected, pressing Enter in the number box must change no squad
                ' number.
                CType(Member(form, "ListViewForm"), ListView).SelectedIndices.Clear()
                Dim squad = CType(Member(main, "TableFormationTmp_2013"), DataTable)
                ' Each call reads the N° column afresh into a new array, so the snapshot taken
                ' before and the one taken after can be compared.
                Dim numbers = Function() squad.Rows.Cast(Of DataRow)().Select(Function(r) r("N°").ToString).ToArray()
                Dim before() As String = numbers()
                Dim box = CType(Member(form, "NumericUpDown_Number_Player"), NumericUpDown)
                box.Value = 42
                ' The KeyUp handler is invoked directly, with the box as sender and Enter as the
                ' key.
                form.GetType().GetMethod("NumericUpDown_Number_Player_KeyUp", Flags).Invoke(form, {box, New KeyEventArgs(Keys.Enter)})
                Assert.Equal(before, numbers())
            End Using
        End Using
    End Sub

End Class

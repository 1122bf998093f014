Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

' The transfers editor on data laid out as the option file readers leave it: 480 teams, team 0
' with players 11 and 12 and team 1 with players 13 and 14 in their rosters, free players 15-18,
' and an OF2 whose team 0 holds players 21 and 22. The program's modules are Friend, hence the
' reflection.
Public Class TransfersFormTests
    Inherits KeepsProgramState

    ''' <summary>
    ''' Looks up a non-public instance method by name alone, so the name must not be overloaded or
    ''' GetMethod throws; any exception from the handler comes back wrapped in a
    ''' TargetInvocationException.
    ''' </summary>
    Private Shared Sub Call_(form As Object, name As String, ParamArray args() As Object)
        form.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, args)
    End Sub

    ''' <summary>
    ''' Builds one 128-byte roster block of 32 four-byte slots, writing ID s at offset 4*s in the
    ''' same byte order RosterIDs reads back; unused slots stay zero, so Roster(11, 12) gives 11 in
    ''' bytes 0-3, 12 in bytes 4-7 and zeros after. More than 32 IDs makes BlockCopy throw.
    ''' </summary>
    Private Shared Function Roster(ParamArray ids() As Integer) As Byte()
        Dim b(127) As Byte
        For s As Integer = 0 To ids.Length - 1
            Buffer.BlockCopy(BitConverter.GetBytes(ids(s)), 0, b, 4 * s, 4)
        Next
        Return b
    End Function

    Private Shared Function Table(main As Object, name As String) As DataTable
        Return CType(Member(main, name), DataTable)
    End Function

    ''' <summary>
    ''' Shows the main form before anything else, then fills its tables and the module arrays that
    ''' the transfers form reads when it is created in each test.
    ''' </summary>
    Private Shared Function Loaded() As PROEVOEditeur2013.Main_2013_Form
        Dim main As New PROEVOEditeur2013.Main_2013_Form
        main.Show()
        SetSetting("EDIT_MODE", "OF_MODE")
        AddRow(Table(main, "Table_Nationalites_2013"), "ID", 0, "Index", 0, "Name_English", "Nowhere")
        ' Index 0 gets PlayerID 0 and indexes 1-8 get IDs 11-18, so ID 10+i sits at index i and is
        ' named "Player i"; indexes 5-8 (IDs 15-18) carry the "[Added Player]" name of the free
        ' players.
        For i As Integer = 0 To 8
            AddRow(Table(main, "Table_Players_2013"), "Index", i, "PlayerID", If(i = 0, 0, 10 + i), "Nom", If(i > 4, "[Added Player]", "Player " & i), "PositionEnregistree", "CF")
        Next
        ' Index 0 is an empty row with ID 0, and players 21 and 22 sit at indexes 1 and 2, all
        ' goalkeepers.
        For i As Integer = 0 To 2
            AddRow(Table(main, "Table_Players_2013_OF2"), "Index", i, "PlayerID", If(i = 0, 0, 20 + i), "Nom", If(i = 0, "", "Import " & i), "PositionEnregistree", "GK")
        Next
        ' Team t gets ID 100 + t, so teams 0 and 1 have IDs 100 and 101, matching the roster rows
        ' added below.
        For t As Integer = 0 To CInt(ModuleValue("Parametres_2013", "NB_Max_Teams_OF_2013")) - 1
            AddRow(Table(main, "Table_Teams_2013"), "Index", t, "ID", 100 + t, "Order_Base", t, "Teamname1", "Team " & t)
            AddRow(Table(main, "Table_Teams_2013_OF2"), "Index", t, "ID", 100 + t, "Order_Base", t, "Teamname1", "OF2 Team " & t)
        Next
        AddRow(Table(main, "Table_Rosters_2013"), "ID", 100, "Index", 0)
        AddRow(Table(main, "Table_Rosters_2013"), "ID", 101, "Index", 1)
        AddRow(Table(main, "Table_Rosters_2013_OF2"), "ID", 100, "Index", 0)
        Dim rosters = CType(ModuleValue("Parametres_2013", "rosters_OF2013"), Byte()())
        ' Replaces only the first two entries of the module's roster arrays; the other teams keep
        ' whatever those arrays already hold.
        rosters(0) = Roster(11, 12) : rosters(1) = Roster(13, 14)
        CType(ModuleValue("Parametres_2013", "rosters_OF2_2013"), Byte()())(0) = Roster(21, 22)
        ' Every one of the 32 shirt-number bytes of teams 0 and 1 in both files is 255, the value
        ' the shirt-number test expects to survive.
        For Each n In {"numbers_OF2013", "numbers_OF2_2013"}
            Dim numbers = CType(ModuleValue("Parametres_2013", n), Byte()())
            numbers(0) = Enumerable.Repeat(CByte(255), 32).ToArray()
            numbers(1) = Enumerable.Repeat(CByte(255), 32).ToArray()
        Next
        ' A zero-filled buffer of 4 + 2 × 164 = 332 bytes.
        SetModuleValue("Parametres_2013", "Rosters_Numbers_Data_OF2013", New Byte(4 + 2 * 164 - 1) {})
        ' Invoked with no instance because the method is Shared; it runs only after the arrays and
        ' tables above are filled.
        Program.GetType("PROEVOEditeur2013.PES2013_OF2", True).GetMethod("Remplir_Tables_Formations_OF2013").Invoke(Nothing, Nothing)
        Return main
    End Function

    ''' <summary>
    ''' Reads back only the first two roster slots as Int32 at offsets 0 and 4, which is all the
    ''' fixture fills.
    ''' </summary>
    Private Shared Function RosterIDs(index As Integer) As Integer()
        Dim r = CType(ModuleValue("Parametres_2013", "rosters_OF2013"), Byte()())(index)
        Return {BitConverter.ToInt32(r, 0), BitConverter.ToInt32(r, 4)}
    End Function

    <Fact>
    Public Sub DragFromTeam1OntoTeam2_ExchangesThePlayersInTheRosters()
        Using main = Loaded(), form As New PROEVOEditeur2013.Transfers_2013_Form
            form.Show()
            Dim team1 = CType(Member(form, "ListView1"), ListView), team2 = CType(Member(form, "ListView2"), ListView)
            ' Index 1 puts team 1 in ListView2; its first row is player 13, which is index 3 and
            ' therefore "Player 3".
            CType(Member(form, "ComboLST2"), ComboBox).SelectedIndex = 1
            Assert.Equal("Player 3", team2.Items(0).SubItems(2).Text)
            team2.Items(0).Selected = True
            ' The focus change is processed by DoEvents before the handler is called directly, so
            ' the form sees team 1 as the source list.
            team1.Focus()
            Application.DoEvents()
            ' The drop wraps team 1's first item (player 11) and uses key state 1 with a drop
            ' point of 0, 0; since a target row is selected, that row is used instead of the
            ' point.
            Call_(form, "ListView2_DragDrop", team2, New DragEventArgs(New DataObject(team1.Items(0)), 1, 0, 0, DragDropEffects.Move, DragDropEffects.Move))
            ' Exchange is the default move mode: player 11 goes to team 1, player 13 to team 0.
            Assert.Equal({13, 12}, RosterIDs(0))
            Assert.Equal({11, 14}, RosterIDs(1))
            ' After the exchange, team 1's list shows player 13 in its first row.
            Assert.Equal("Player 3", team1.Items(0).SubItems(2).Text)
        End Using
    End Sub

    <Fact>
    Public Sub Team2Filter_LastEntryExtraTeams_ListsTheSlotsPastTheDatabaseTeams()
        Using main = Loaded(), form As New PROEVOEditeur2013.Transfers_2013_Form
            form.Show()
            Dim filter = CType(Member(form, "ComboBox_Filter_2"), ComboBox), teams = CType(Member(form, "ComboLST2"), ComboBox)
            filter.SelectedIndex = 1
            ' Entry 23 is the filter's extra-teams entry that the assertions below check.
            filter.SelectedIndex = 23
            ' The first slot past the database teams has index NB_Teams_DB_2013, so the list
            ' should hold the maximum minus that count, starting with "Team " plus that index, as
            ' Loaded names every team.
            Dim first = CInt(ModuleValue("Parametres_2013", "NB_Teams_DB_2013"))
            Assert.Equal(CInt(ModuleValue("Parametres_2013", "NB_Max_Teams_OF_2013")) - first, teams.Items.Count)
            Assert.Equal("Team " & first, CStr(teams.Items(0)))
        End Using
    End Sub

    <Fact>
    Public Sub OpenedOptionFile_ListsItsTeams_AndThePlayerOfTheFirstRecordWithHisNumber()
        Using main As New PROEVOEditeur2013.Main_2013_Form
            main.Show()
            ' Loads a built option file through the real loading path instead of the Loaded
            ' fixture.
            main.Charger_OF(OptionFileJobsTests.Build_Option_File(TempFolder()))
            CType(Member(main, "ToolStripButtonTransfert"), ToolStripButton).PerformClick()
            ' Clicking the toolbar button must open exactly one transfers form as an MDI child of
            ' the main form.
            Dim form = Assert.Single(main.MdiChildren.OfType(Of PROEVOEditeur2013.Transfers_2013_Form)())
            Assert.True(CType(Member(form, "ToolStripTextRecherche"), ToolStripTextBox).Width > 0)
            Assert.Equal(CInt(ModuleValue("Parametres_2013", "NB_Max_Teams_OF_2013")), CType(Member(form, "ComboLST1"), ComboBox).Items.Count)
            Dim first = CType(Member(form, "ListView1"), ListView).Items(0)
            ' Subitems 2 and 3 are the name and shirt-number columns of the first record.
            Assert.Equal({"Dupont", "9"}, {first.SubItems(2).Text, first.SubItems(3).Text})
        End Using
    End Sub

    <Fact>
    Public Sub OF2TeamImport_PutsItsPlayersIntoFreePlayersOfTheTeam()
        Using main = Loaded(), form As New PROEVOEditeur2013.Transfers_2013_Form
            form.Show()
            ' Together with the next line, this lists OF2 team 0, which holds players 21 and 22.
            CType(Member(form, "ComboBox1_OF2013"), ComboBox).SelectedIndex = 3
            CType(Member(form, "ComboSelec_OF2013"), ComboBox).SelectedIndex = 0
            Assert.Equal(2, CType(Member(form, "ListPlayers_OF2013"), ListView).Items.Count)
            ' The import button's single-team path, without its message box.
            Call_(form, "ChargerTeamdansTableFormationTMPOF1_2013", 0)
            Call_(form, "ChargerTeamdansTableFormationTMP_OF2_2013", 0)
            Call_(form, "Import_datas_teams_OF2_2013", 0, 0)
            Dim players = Table(main, "Table_Players_2013")
            ' Maps each roster ID to its row in the player table; indexing (0) throws if an ID has
            ' no row, so the test fails on a missing player.
            Dim names = RosterIDs(0).Select(Function(id) CStr(players.Select("PlayerID = " & id)(0)("Nom"))).ToArray()
            Assert.Equal({"Import 1", "Import 2"}, names)
        End Using
    End Sub

    <Fact>
    Public Sub DropFromTeam1OntoTeam2_WithNoRowSelected_ExchangesWithTheRowUnderTheDropPoint()
        Using main = Loaded(), form As New PROEVOEditeur2013.Transfers_2013_Form
            form.Show()
            Dim team1 = CType(Member(form, "ListView1"), ListView), team2 = CType(Member(form, "ListView2"), ListView)
            CType(Member(form, "ComboLST2"), ComboBox).SelectedIndex = 1
            team2.SelectedItems.Clear()
            team1.Focus()
            Application.DoEvents()
            ' DragEventArgs carries screen coordinates, so a point 5 px inside team 2's row 1
            ' (player 14) is converted with PointToScreen.
            Dim b = team2.Items(1).Bounds, p = team2.PointToScreen(New System.Drawing.Point(b.X + 5, b.Y + 5))
            Call_(form, "ListView2_DragDrop", team2, New DragEventArgs(New DataObject(team1.Items(0)), 1, p.X, p.Y, DragDropEffects.Move, DragDropEffects.Move))
            ' Players 11 and 14 trade places: 14 takes slot 0 of team 0 and 11 takes slot 1 of
            ' team 1.
            Assert.Equal({14, 12}, RosterIDs(0))
            Assert.Equal({13, 11}, RosterIDs(1))
        End Using
    End Sub

    <Fact>
    Public Sub ReplaceFromTeam1_WithNoSubstituteInTeam1_MovesThePlayerWithoutLeavingHimInTeam1()
        Using main = Loaded(), form As New PROEVOEditeur2013.Transfers_2013_Form
            ' The only goalkeeper: no other team 1 row has his position.
            Table(main, "Table_Players_2013").Select("PlayerID = 11")(0)("PositionEnregistree") = "GK"
            form.Show()
            Dim team1 = CType(Member(form, "ListView1"), ListView), team2 = CType(Member(form, "ListView2"), ListView)
            CType(Member(form, "ComboLST2"), ComboBox).SelectedIndex = 1
            ' Switches the drop from the default exchange mode to replace mode.
            CType(Member(form, "RBtnRemplace"), RadioButton).Checked = True
            team2.Items(0).Selected = True
            team1.Focus()
            Application.DoEvents()
            Call_(form, "ListView2_DragDrop", team2, New DragEventArgs(New DataObject(team1.Items(0)), 1, 0, 0, DragDropEffects.Move, DragDropEffects.Move))
            ' Slot 0 of team 0 is left at 0, player 11 takes team 1's slot 0, and player 13
            ' appears in neither team's first two slots.
            Assert.Equal({0, 12}, RosterIDs(0))
            Assert.Equal({11, 14}, RosterIDs(1))
        End Using
    End Sub

    <Fact>
    Public Sub ShirtNumberAbove255_EnteredOnTeam2_IsRefusedBeforeAnythingIsWritten()
        Using main = Loaded(), form As New PROEVOEditeur2013.Transfers_2013_Form, t = Answering(DialogResult.OK, Nothing)
            form.Show()
            Dim team2 = CType(Member(form, "ListView2"), ListView), box = CType(Member(form, "TextBox_Nb_Player_2"), TextBox)
            CType(Member(form, "ComboLST2"), ComboBox).SelectedIndex = 1
            team2.Items(0).Selected = True
            ' 300 does not fit in a shirt-number byte.
            box.Text = "300"
            ' Calls the KeyUp handler directly with Enter rather than typing into the box.
            Call_(form, "TextBox282_KeyUp", box, New KeyEventArgs(Keys.Enter))
            ' The number stays the 255 Loaded put in the numbers arrays, both in the temporary
            ' table and in the list.
            Assert.Equal(255, CInt(Table(main, "TableFormationTmp2_2013").Rows(0)("N°")))
            Assert.Equal("255", team2.Items(0).SubItems(3).Text)
        End Using
    End Sub

    <Fact>
    Public Sub AutoSub_StarterWhosePositionHasNoCase_TakesABenchPlayer_AndKeepsTheGoalkeeper()
        Using main = Loaded(), form As New PROEVOEditeur2013.Transfers_2013_Form, t = Answering(DialogResult.OK, Nothing)
            Dim players = Table(main, "Table_Players_2013")
            For Each r As DataRow In players.Rows
                r("NumeroSelNat") = "9"
            Next
            ' Goalkeeper player 13 in line 0, side back player 11 (SB, as the older files name him)
            ' in line 1, forward player 12 on the bench in line 11.
            players.Rows(1)("PositionEnregistree") = "SB"
            ' Clone copies only the schema, so autosub works on this private table and the form's
            ' own temporary table is not touched.
            Dim team = Table(main, "TableFormationTmp1_2013").Clone()
            For i As Integer = 0 To 31
                AddRow(team, "IDLigne", i, "N°", 255, "IDJoueur", If(i = 0, 13, If(i = 1, 11, If(i = 11, 12, 0))), "Index", If(i = 0, 3, If(i = 1, 1, If(i = 11, 2, 0))), "PositionEnre", If(i = 11, "CF", ""))
            Next
            Call_(form, "autosub", team, 1, 0)
            Assert.Equal({13, 12, 32}, {CInt(team.Rows(0)("IDJoueur")), CInt(team.Rows(1)("IDJoueur")), team.Rows.Count})
        End Using
    End Sub

    <Fact>
    Public Sub OF2TeamWithMorePlayers_FillsTheExtraSlotsFromTheFirstFreePlayers()
        Using main = Loaded(), form As New PROEVOEditeur2013.Transfers_2013_Form
            ' The OF1 team holds players 11 and 12, the OF2 team five players; four free players exist.
            Call_(form, "ChargerTeamdansTableFormationTMPOF1_2013", 0)
            ' OF2 slots 0-4 get players 21-25 and the other 27 slots are cleared.
            Dim of2 = Table(main, "TableFormationTmp_OF2_2013")
            For i As Integer = 0 To 31
                of2.Rows(i)("IDJoueur") = If(i < 5, 21 + i, 0)
            Next
            Call_(form, "Ajuster_Nb_players_2013_Team_OF1")
            ' Range(2, 3) reads slots 2, 3 and 4, the three slots the OF2 team has beyond the OF1
            ' team's two.
            Dim added = Enumerable.Range(2, 3).Select(Function(i) CInt(Table(main, "TableFormationTmpOF1_2013").Rows(i)("IDJoueur")))
            ' Intersect removes duplicates, so a count of 3 means three different free players
            ' fill those slots.
            Assert.Equal(3, added.Intersect({15, 16, 17, 18}).Count())
        End Using
    End Sub

    ' Team 0 as a national team whose players 11 and 12 also play for club 88, the box that keeps
    ' them ticked in the dialog; gives the player IDs of the team's first two slots afterwards.
    Private Shared Function Kept_Slots(main As Object, form As Object) As Integer()
        For Each r As DataRow In Table(main, "Table_Players_2013").Rows
            ' Players 11 and 12 get SelNat 0 and Team 88; every other player gets -1 in both
            ' columns.
            Dim linked As Boolean = {11, 12}.Contains(CInt(r("PlayerID")))
            r("SelNat") = If(linked, 0, -1) : r("Team") = If(linked, 88, -1)
        Next
        ' Fetches My.Forms through reflection so the test sets the checkbox on the same default
        ' ReplacedPlayers instance the form uses.
        Dim forms As Object = Program.GetType("PROEVOEditeur2013.My.MyProject").GetProperty("Forms", Flags).GetValue(Nothing)
        CType(Member(Member(forms, "ReplacedPlayers"), "CheckBoxKeep"), CheckBox).Checked = True
        Call_(form, "ChargerTeamdansTableFormationTMPOF1_2013", 0)
        ' The box must be ticked and OF1 team 0 loaded before this call, which acts on both OF1
        ' and OF2 team 0.
        Call_(form, "AfficherJoueurConserverImportTeam_OF2_2013", 0, 0)
        Dim slots = Table(main, "TableFormationTmpOF1_2013")
        Return {CInt(slots.Rows(0)("IDJoueur")), CInt(slots.Rows(1)("IDJoueur"))}
    End Function

    <Fact>
    Public Sub OF2TeamImport_KeepingPlayersOfAnotherTeam_GivesTheirSlotsToFreePlayers()
        Using main = Loaded(), form As New PROEVOEditeur2013.Transfers_2013_Form, t = Answering(DialogResult.OK, Nothing)
            ' Both kept players' slots must now hold two different free players.
            Assert.Equal(2, Kept_Slots(main, form).Intersect({15, 16, 17, 18}).Count())
        End Using
    End Sub

    <Fact>
    Public Sub OF2TeamImport_KeepingMorePlayersThanThereAreFreePlayers_IsRefusedAndLeavesTheSlots()
        Using main = Loaded(), form As New PROEVOEditeur2013.Transfers_2013_Form, t = Answering(DialogResult.OK, Nothing)
            ' Only players 16-18 match, so player 15 is the only one still named "[Added Player]",
            ' one free player for two kept players.
            For Each r In Table(main, "Table_Players_2013").Select("PlayerID > 15")
                r("Nom") = "Taken"
            Next
            ' The refusal leaves players 11 and 12 in their slots.
            Assert.Equal({11, 12}, Kept_Slots(main, form))
        End Using
    End Sub

    <Fact>
    Public Sub OF2TeamWithAnUnknownPlayerID_LeavesThatSlotEmpty_NotWithThePreviousTeamsPlayer()
        Using main = Loaded(), form As New PROEVOEditeur2013.Transfers_2013_Form
            ' The first load fills slot 1 with player 22; the roster then changes to 21, 99, and
            ' ID 99 has no OF2 player row.
            Call_(form, "ChargerTeamdansTableFormationTMP_OF2_2013", 0)
            CType(ModuleValue("Parametres_2013", "rosters_OF2_2013"), Byte()())(0) = Roster(21, 99)
            Call_(form, "ChargerTeamdansTableFormationTMP_OF2_2013", 0)
            Dim slot = Table(main, "TableFormationTmp_OF2_2013").Rows(1)
            ' The second load must clear slot 1 to index 0 and an empty name rather than keep
            ' player 22 from the first load.
            Assert.Equal({"0", ""}, {CStr(slot("Index")), CStr(slot("Nom"))})
        End Using
    End Sub

    <Fact>
    Public Sub OF2FormationImport_CopiesEachPresetTacticIntoItsOwnSlot()
        Using main = Loaded(), form As New PROEVOEditeur2013.Transfers_2013_Form
            ' The OF1 formation row has ID 999, unlike team 0's ID 100; the OF2 row has ID 100
            ' with presets 1-4.
            AddRow(Table(main, "Table_Formations_2013"), "ID", 999)
            AddRow(Table(main, "Table_Formations_2013_OF2"), "ID", 100, "Preset_Tactics_1", 1, "Preset_Tactics_2", 2, "Preset_Tactics_3", 3, "Preset_Tactics_4", 4)
            ' Only the formation import is enabled, so the rosters stay as Loaded left them.
            CType(Member(form, "CheckBox_Import_Rosters_OF2013"), CheckBox).Checked = False
            CType(Member(form, "CheckBox_Import_Formation_OF2013"), CheckBox).Checked = True
            Call_(form, "Import_datas_teams_OF2_2013", 0, 0)
            Dim row = Table(main, "Table_Formations_2013").Rows(0)
            ' Each preset k must arrive in column Preset_Tactics_k of the OF1 table's only row.
            Assert.Equal({1, 2, 3, 4}, Enumerable.Range(1, 4).Select(Function(k) CInt(row("Preset_Tactics_" & k))).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub DropFromTeam2OntoTeam1_WithNoRowSelected_ExchangesWithTheRowUnderTheDropPoint()
        Using main = Loaded(), form As New PROEVOEditeur2013.Transfers_2013_Form
            form.Show()
            Dim team1 = CType(Member(form, "ListView1"), ListView), team2 = CType(Member(form, "ListView2"), ListView)
            CType(Member(form, "ComboLST2"), ComboBox).SelectedIndex = 1
            team1.SelectedItems.Clear()
            team2.Focus()
            Application.DoEvents()
            ' The drop point is 5 px inside team 1's row 1 (player 12), converted to screen
            ' coordinates.
            Dim b = team1.Items(1).Bounds, p = team1.PointToScreen(New System.Drawing.Point(b.X + 5, b.Y + 5))
            Call_(form, "ListView1_DragDrop", team1, New DragEventArgs(New DataObject(team2.Items(0)), 1, p.X, p.Y, DragDropEffects.Move, DragDropEffects.Move))
            ' Players 12 and 13 trade places: 13 takes slot 1 of team 0 and 12 takes slot 0 of
            ' team 1.
            Assert.Equal({11, 13}, RosterIDs(0))
            Assert.Equal({12, 14}, RosterIDs(1))
        End Using
    End Sub

End Class

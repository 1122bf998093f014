Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

' The players editor on tables filled as the option-file readers fill them: picking a player shows
' his row, accepting an edit writes it back, and a name search lists and shows the match, a second
' search its own match only. The controls are Friend, hence the reflection.
Public Class PlayersFormTests

    Private Shared Function Member(ByVal owner As Object, ByVal name As String) As Object
        Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
        Dim p As PropertyInfo = owner.GetType().GetProperty(name, Flags)
        Return If(p IsNot Nothing, p.GetValue(owner), owner.GetType().GetField(name, Flags).GetValue(owner))
    End Function

    ' A row with every column set (numbers 1, flags False, texts empty), as a reader leaves it.
    Private Shared Function AddRow(ByVal table As DataTable, ByVal ParamArray values() As Object) As DataRow
        Dim row As DataRow = table.NewRow()
        For Each c As DataColumn In table.Columns
            row(c) = If(c.DataType Is GetType(Boolean), CObj(False), If(c.DataType Is GetType(String), CObj(""), CObj(1)))
        Next
        For i As Integer = 0 To values.Length - 1 Step 2
            row(CStr(values(i))) = values(i + 1)
        Next
        table.Rows.Add(row)
        Return row
    End Function

    Private Shared Sub AddPlayer(ByVal players As DataTable, ByVal index As Integer, ByVal name As String, ByVal attack As Integer)
        ' No callname (4294967295), no team, no beard change and no face or hair mode, so showing
        ' the player reads no picture file. Ear_Shape is signed (-7 to 7) as the reader gives it.
        AddRow(players, "Index", index, "PlayerID", 100 + index, "Nom", name, "Attaque", attack, "Age", 25, "Taille", 180,
               "Commentaire", 4294967295UI, "TypedeProgression", 81, "Team", -1, "SelNat", -1, "Classic", -1, "Other", -1,
               "Beard_Type", -1, "Boots", 0, "Accessory_Hair_Color1_R", "1", "Ear_Shape", -3)
    End Sub

    <Fact>
    Public Sub PickingAcceptingAndSearching_GoThroughTable_Players_2013()
        ' The tables below are the option file's: an earlier test may have left another mode set.
        GetType(PROEVOEditeur2013.Main_2013_Form).Assembly.GetType("PROEVOEditeur2013.Parametres_Generaux").GetField("EDIT_MODE").SetValue(Nothing, "OF_MODE")
        Using main As New PROEVOEditeur2013.Main_2013_Form
            main.Show()
            Dim players = CType(Member(main, "Table_Players_2013"), DataTable)
            ' The countries, boots and callnames are the lists of the cfg files the program ships;
            ' Henry's nationality and callname are put in none by the test.
            main.Lire_Listes_cfg_OF()
            AddPlayer(players, 0, "Zidane", 95)
            AddPlayer(players, 1, "Henry", 88)
            AddPlayer(players, 2, "Pires", 84)
            players.Rows(1)("Nationalite") = 120
            players.Rows(1)("Commentaire") = 5000

            Using form As New PROEVOEditeur2013.Players_2013_Form
                form.Show()
                Dim list = CType(Member(form, "ToolStripListPlayer"), ToolStripComboBox)
                Dim nom = CType(Member(form, "TextNom"), TextBox)
                Dim attaque = CType(Member(form, "NUDAttaque"), NumericUpDown)
                Assert.Equal(3, list.Items.Count)
                Assert.Equal("Zidane", nom.Text)

                ' Picking a player shows his row.
                list.SelectedIndex = 1
                Assert.Equal("Henry", nom.Text)
                Assert.Equal(88D, attaque.Value)

                ' Accepting writes the edited controls into his row only. Each accept button is clicked on
                ' its own tab (a hidden button ignores PerformClick). Skills go first: accepting the
                ' profile rebuilds the list and shows the player again from his row.
                nom.Text = "Thierry Henry"
                attaque.Value = 91
                CType(Member(form, "NUDAge"), NumericUpDown).Value = 30
                CType(Member(form, "CheckBox_CF"), CheckBox).Checked = True
                For Each accept In {"BtnSave_Skills", "BtnSave_Basic_Infos"}
                    Dim button = CType(Member(form, accept), Button)
                    CType(Member(form, "TabControl1"), TabControl).SelectedTab = CType(button.Parent, TabPage)
                    button.PerformClick()
                Next
                Assert.Equal("Thierry Henry", players.Rows(1)("Nom"))
                Assert.Equal(91, players.Rows(1)("Attaque"))
                Assert.Equal({"30", "120", "5000", "True"}, {"Age", "Nationalite", "Commentaire", "CF"}.Select(Function(c) players.Rows(1)(c).ToString))
                Assert.Equal("Zidane", players.Rows(0)("Nom"))

                ' A name search (contains, any case) lists the match and shows it.
                CType(Member(form, "ToolStripButtonSearchContains"), ToolStripButton).Checked = True
                CType(Member(form, "ToolStripTextRecherche"), ToolStripTextBox).Text = "HENRY"
                form.GetType().GetMethod("ToolStripTextRecherche_KeyUp", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form, {Nothing, New KeyEventArgs(Keys.Enter)})
                Assert.Equal(1, list.Items.Count)
                Assert.Equal("Thierry Henry", nom.Text)
                Assert.Equal(91D, attaque.Value)

                ' A second search lists its own match only.
                CType(Member(form, "ToolStripTextRecherche"), ToolStripTextBox).Text = "zid"
                form.GetType().GetMethod("ToolStripTextRecherche_KeyUp", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form, {Nothing, New KeyEventArgs(Keys.Enter)})
                Assert.Equal({"Zidane"}, list.Items.Cast(Of String)())
                Assert.Equal("Zidane", nom.Text)

                ' An export as CSV, then an import of it with Zidane's S26 set, keeps his S23-S25
                ' and sets his S26.
                players.Rows(0)("S23") = True
                Dim csv As String = IO.Path.Combine(TempFolder(), "players.csv")
                Using Answering(DialogResult.OK, Nothing, csv)
                    CType(Member(form, "ExportAllPlayersInCsvToolStripMenuItem"), ToolStripMenuItem).PerformClick()
                    Dim lines As String() = IO.File.ReadAllLines(csv)
                    Dim fields As String() = lines(1).Split(";"c)
                    fields(97) = "True"
                    lines(1) = String.Join(";", fields)
                    IO.File.WriteAllLines(csv, lines)
                    CType(Member(form, "ImportAllPlayersFromcsvFileAutomaticallyReplaceAllItemscolumnsFromcsvFileToolStripMenuItem1"), ToolStripMenuItem).PerformClick()
                End Using
                Assert.Equal({True, False, False, True}, {"S23", "S24", "S25", "S26"}.Select(Function(c) CBool(players.Rows(0)(c))))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub AnIDOrIndexSearchInTheAlphabeticalList_ShowsThePlayerFound()
        SetSetting("EDIT_MODE", "OF_MODE")
        Using main As New PROEVOEditeur2013.Main_2013_Form
            main.Show()
            Dim players = CType(Member(main, "Table_Players_2013"), DataTable)
            main.Lire_Listes_cfg_OF()
            AddPlayer(players, 0, "Zidane", 95)
            AddPlayer(players, 1, "Henry", 88)
            AddPlayer(players, 2, "Pires", 84)

            Using form As New PROEVOEditeur2013.Players_2013_Form
                form.Show()
                ' The list by name reads Henry, Pires, Zidane.
                CType(Member(form, "ToolStripComboBox1"), ToolStripComboBox).SelectedIndex = 1
                Dim nom = CType(Member(form, "TextNom"), TextBox)
                For Each search In {New Object() {1, "100", "Zidane"}, New Object() {2, "1", "Henry"}}
                    CType(Member(form, "ToolStripComboBox_Search_Mode"), ToolStripComboBox).SelectedIndex = CInt(search(0))
                    CType(Member(form, "ToolStripTextRecherche"), ToolStripTextBox).Text = CStr(search(1))
                    form.GetType().GetMethod("ToolStripTextRecherche_KeyUp", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form, {Nothing, New KeyEventArgs(Keys.Enter)})
                    Assert.Equal(CStr(search(2)), nom.Text)
                Next
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub APlayerOfAClubANationalAClassicAndAnOtherTeam_ShowsThreeOfThemWithTheirMenus()
        SetSetting("EDIT_MODE", "OF_MODE")
        Using main As New PROEVOEditeur2013.Main_2013_Form
            main.Show()
            Dim players = CType(Member(main, "Table_Players_2013"), DataTable)
            main.Lire_Listes_cfg_OF()
            For t As Integer = 0 To 3
                AddRow(CType(Member(main, "Table_Teams_2013"), DataTable), "Index", t, "ID", 100 + t, "Order_Base", t, "Teamname1", "Team " & t, "IDLogo", 0)
            Next
            AddPlayer(players, 0, "Zidane", 95)
            players.Rows(0)("Team") = 0 : players.Rows(0)("SelNat") = 1 : players.Rows(0)("Classic") = 2 : players.Rows(0)("Other") = 3

            Using form As New PROEVOEditeur2013.Players_2013_Form
                form.Show()
                ' Club, national and classic team fill the three slots, and each slot's menu is on.
                Assert.Equal({"Team 0", "Team 1", "Team 2"}, {"TextBox_Team1", "TextBox_Team2", "TextBox_Team3"}.Select(Function(n) CType(Member(form, n), TextBox).Text))
                Assert.True(CType(Member(form, "ContextMenuStrip_Edit_Teams3"), ContextMenuStrip).Enabled)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub PasteWithNoPlayerPicked_AndCsvOfUnknownNationality_LeaveTheRowsAsTheyAre_Players_2013()
        SetSetting("EDIT_MODE", "OF_MODE")
        Using main As New PROEVOEditeur2013.Main_2013_Form
            main.Show()
            Dim players = CType(Member(main, "Table_Players_2013"), DataTable)
            main.Lire_Listes_cfg_OF()
            AddPlayer(players, 0, "Zidane", 95)
            AddPlayer(players, 1, "Henry", 88)
            AddPlayer(players, 2, "Pires", 84)
            ' The shipped countries run from 0 to 253, so Pires's 300 is in none of them.
            players.Rows(1)("Nationalite") = 120
            players.Rows(2)("Nationalite") = 300

            Using form As New PROEVOEditeur2013.Players_2013_Form
                form.Show()
                Dim list = CType(Member(form, "ToolStripListPlayer"), ToolStripComboBox)
                Using Answering(DialogResult.OK, Nothing, IO.Path.Combine(TempFolder(), "players.csv"))
                    ' Pires copied, then pasted with no player picked: no row takes his data.
                    list.SelectedIndex = 2
                    CType(Member(form, "CopyPlayerToolStripMenuItem"), ToolStripMenuItem).PerformClick()
                    list.SelectedIndex = -1
                    CType(Member(form, "PastePlayerToolStripMenuItem"), ToolStripMenuItem).PerformClick()
                    Assert.Equal({"Zidane", "Henry", "Pires"}, {0, 1, 2}.Select(Function(i) CStr(players.Rows(i)("Nom"))))

                    ' An export as CSV and an import of it keep every nationality, Pires's unknown one too.
                    CType(Member(form, "ExportAllPlayersInCsvToolStripMenuItem"), ToolStripMenuItem).PerformClick()
                    CType(Member(form, "ImportAllPlayersFromcsvFileAutomaticallyReplaceAllItemscolumnsFromcsvFileToolStripMenuItem1"), ToolStripMenuItem).PerformClick()
                End Using
                Assert.Equal({1, 120, 300}, {0, 1, 2}.Select(Function(i) CInt(players.Rows(i)("Nationalite"))))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub AnIDThatIsNoNumber_AndAnImportWithNoPlayerPicked_LeaveThePlayersAsTheyWere()
        ' A .player13 file of Platini; the loaded records are zeros.
        Dim data As FieldInfo = Program.GetType("PROEVOEditeur2013.Parametres_2013", True).GetField("Players_Data_OF2013", Flags)
        Dim saved As Object = data.GetValue(Nothing)
        Dim record As New PES2013Lib.Player13 With {.playerData = New Byte(&HE4 - 1) {}}
        record.PlayerName = "Platini"
        Dim file As String = IO.Path.Combine(TempFolder(), "Platini.player13")
        IO.File.WriteAllBytes(file, record.playerData)
        SetSetting("EDIT_MODE", "OF_MODE")
        Try
            data.SetValue(Nothing, New Byte(3 * &HE4 - 1) {})
            Using main As New PROEVOEditeur2013.Main_2013_Form
                main.Show()
                Dim players = CType(Member(main, "Table_Players_2013"), DataTable)
                main.Lire_Listes_cfg_OF()
                AddPlayer(players, 0, "Zidane", 95)
                AddPlayer(players, 1, "Henry", 88)
                Using form As New PROEVOEditeur2013.Players_2013_Form
                    form.Show()
                    ' Enter on an ID that is no number keeps Zidane's ID.
                    CType(Member(form, "TextBoxID"), TextBox).Text = "abc"
                    form.GetType().GetMethod("TextBoxID_KeyUp", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form, {Nothing, New KeyEventArgs(Keys.Enter)})
                    Assert.Equal(100, players.Rows(0)("PlayerID"))

                    ' An import with no player picked imports into no one.
                    CType(Member(form, "ToolStripListPlayer"), ToolStripComboBox).SelectedIndex = -1
                    Using Answering(DialogResult.OK, Nothing, file)
                        CType(Member(form, "ImportPlayerFromplayer13FileToolStripMenuItem"), ToolStripMenuItem).PerformClick()
                    End Using
                    Assert.Equal({"Zidane", "Henry"}, players.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Nom"))))
                End Using
            End Using
        Finally
            data.SetValue(Nothing, saved)
        End Try
    End Sub

End Class

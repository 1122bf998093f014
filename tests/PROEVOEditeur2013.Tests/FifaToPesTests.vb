Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

' The FIFA / FM stats converter: its rule from the source ratings (1 to 20) to the PES 2013 ratings,
' and the import of a converted player into Table_Players_2013 through the players editor. The
' Access databases can't be opened here, so the source player is a row of the form's own table.
Public Class FifaToPesTests
    Inherits KeepsProgramState

    ''' <summary>
    ''' Reads the Value of the named NumericUpDown on the converter form, so every assertion on a
    ''' converted rating compares a Decimal such as 71D.
    ''' </summary>
    Private Shared Function Nud(ByVal form As Object, ByVal name As String) As Decimal
        Return CType(Member(form, name), NumericUpDown).Value
    End Function

    ' Every source rating 10, then the ones given.
    Private Shared Sub Ratings(ByVal form As Object, ByVal ParamArray values() As Object)
        ' Each text box whose name starts with TextBox is set to "10" first, so any rating a test
        ' does not name sits at 10 and adds no threshold bonus. WithEvents controls are exposed as
        ' properties, which is why GetProperties finds them.
        For Each p As PropertyInfo In form.GetType().GetProperties(Flags)
            If p.PropertyType Is GetType(TextBox) AndAlso p.Name.StartsWith("TextBox") Then CType(p.GetValue(form), TextBox).Text = "10"
        Next
        ' The ParamArray holds name and value pairs, hence Step 2. An odd count would make
        ' values(i + 1) throw for the last name.
        For i As Integer = 0 To values.Length - 1 Step 2
            ' The rating name is appended to "TextBox" to find its box, for example "Pace" gives
            ' TextBoxPace.
            CType(Member(form, "TextBox" & CStr(values(i))), TextBox).Text = CStr(values(i + 1))
        Next
    End Sub

    <Fact>
    Public Sub OutfieldRule_BaseTwiceTheRatingPlusTwoPerThresholdPassed()
        Using form As New PROEVOEditeur2013.FIFAtoPES
            ' Only these seven ratings leave 10. A stat built only from untouched ratings
            ' therefore gives the no-bonus value 71 that the first assertion checks.
            Ratings(form, "Pace", 20, "Acceleration", 15, "Determination", 15, "Bravery", 15, "WorkRate", 15,
                    "Dribbling", 18, "FirstTouch", 14)
            ' ConvertFMtoPESPlayer takes no arguments and reads the text boxes just filled, so
            ' Invoke gets Nothing.
            form.GetType().GetMethod("ConvertFMtoPESPlayer", Flags).Invoke(form, Nothing)
            Assert.Equal(71D, Nud(form, "NUDCondPhys"))     ' 51 + 2 x 10, no bonus
            Assert.Equal(99D, Nud(form, "NUDVitMax"))       ' 51 + 40 + 4 bonuses of 2
            Assert.Equal(83D, Nud(form, "NUDAccel"))        ' 51 + 30 + 1 bonus (15 > 14.49)
            ' Determination, Bravery and WorkRate are all 15, so their average of 15 passes the
            ' same single threshold as Acceleration.
            Assert.Equal(78D, Nud(form, "NUDMental"))       ' three ratings on a base of 31: 31 + 45 + 2
            Assert.Equal(87D, Nud(form, "NUDVitDrib"))      ' 51 + 18 + 14, average 16 passes two thresholds
            ' The special abilities are worked out after the stats, from the same ratings.
            ' Dribbling 18 ticks the dribble box while CheckBoxButeur stays clear.
            form.GetType().GetMethod("ConvertSpecialAbilityPlayers", Flags).Invoke(form, Nothing)
            Assert.True(CType(Member(form, "CheckBoxDribble"), CheckBox).Checked)
            Assert.False(CType(Member(form, "CheckBoxButeur"), CheckBox).Checked)
        End Using
    End Sub

    <Fact>
    Public Sub ImportPlayer_WritesTheConvertedPlayerIntoTable_Players_2013()
        ' An option file's players: the editor reads no database file.
        SetSetting("EDIT_MODE", "OF_MODE")
        ' EDIT_MODE is set before the main form is built, and its tables are filled by hand below.
        Using main As New PROEVOEditeur2013.Main_2013_Form
            main.Show()
            Dim players = CType(Member(main, "Table_Players_2013"), DataTable)
            Dim nations = CType(Member(main, "Table_Nationalites_2013"), DataTable)
            ' Two nationalities, with IDs 7 and 9, get Index 0 and 1 from the running row count.
            ' The import later turns the source text "FRANCE" into ID 9.
            For Each n As Object() In {New Object() {7, "ENGLAND"}, New Object() {9, "FRANCE"}}
                Dim r As DataRow = nations.NewRow()
                r("ID") = n(0) : r("Name_English") = n(1) : r("Index") = nations.Rows.Count
                nations.Rows.Add(r)
            Next
            ' A single boot row, with "Boot" in string columns and 1 elsewhere, backs the Boots
            ' value 0 given to every player.
            Dim boots = CType(Member(main, "Table_Boots_2013"), DataTable)
            Dim boot As DataRow = boots.NewRow()
            For Each c As DataColumn In boots.Columns
                boot(c) = If(c.DataType Is GetType(String), CObj("Boot"), CObj(1))
            Next
            boots.Rows.Add(boot)
            ' Two player rows are built. Every column first gets a value by type (False, "" or 1),
            ' so no column is left DBNull, and then the named columns are overwritten.
            For i As Integer = 0 To 1
                Dim r As DataRow = players.NewRow()
                For Each c As DataColumn In players.Columns
                    r(c) = If(c.DataType Is GetType(Boolean), CObj(False), If(c.DataType Is GetType(String), CObj(""), CObj(1)))
                Next
                ' Rows 0 and 1 get PlayerIDs 100 and 101. Row 1 is the slot the import overwrites,
                ' while row 0 must keep "Player0".
                r("Index") = i : r("PlayerID") = 100 + i : r("Nom") = "Player" & i : r("Commentaire") = 4294967295UI
                r("Age") = 25 : r("Taille") = 180 : r("Attaque") = 70
                r("TypedeProgression") = 81 : r("Team") = -1 : r("SelNat") = -1 : r("Classic") = -1 : r("Other") = -1
                r("Beard_Type") = -1 : r("Boots") = 0 : r("Accessory_Hair_Color1_R") = "1"
                players.Rows.Add(r)
            Next

            ' The players editor is shown before the converter, since the import goes through the
            ' editor's selected player.
            Using editor As New PROEVOEditeur2013.Players_2013_Form, form As New PROEVOEditeur2013.FIFAtoPES
                editor.Show()
                form.Show()
                ' A striker from the source database: finishing 20, striker rating 18 (no registered
                ' position, whose picture the players editor would read from Ressources).
                Dim source As DataTable = CType(Member(form, "DataSet1"), DataSet).Tables(0)
                Dim row As DataRow = source.NewRow()
                ' Every integer column among the first 84 starts at 10, so ratings this row does
                ' not set count as 10.
                For c As Integer = 0 To 83
                    If source.Columns(c).DataType Is GetType(Integer) Then row(c) = 10
                Next
                row("Index") = 1 : row("LastName") = "Henry" : row("FirstName") = "Thierry" : row("Age") = 25
                row("Nationality") = "FRANCE" : row("Height") = 188 : row("Weight") = 83 : row("Finishing") = 20
                row("RightFoot") = 20 : row("LeftFoot") = 12 : row("AttackerCentral") = 18 : row("Goalkeeper") = 1
                row("InjuryProneness") = 5 : row("NickName") = ""
                source.Rows.Add(row)
                ' ListView1 must hold Henry as item 0 after this selection for the next line to
                ' find him.
                CType(Member(form, "ComboBox1"), ComboBox).SelectedIndex = 0
                CType(Member(form, "ListView1"), ListView).Items(0).Selected = True
                ' The selection handler is called directly with a Nothing sender, so the selected
                ' player is converted before NUDPrecTir is read.
                form.GetType().GetMethod("ListView1_SelectedIndexChanged", Flags).Invoke(form, {Nothing, EventArgs.Empty})
                Assert.Equal(83D, Nud(form, "NUDPrecTir"))  ' 51 + 20 + 10 + 2 (average 15)

                ' Picking the editor's list entry 1 is what makes the import land on players row
                ' 1.
                CType(Member(editor, "ToolStripListPlayer"), ToolStripComboBox).SelectedIndex = 1
                CType(Member(form, "ButtonImportPlayer"), Button).PerformClick()
                Dim imported As DataRow = players.Rows(1)
                Assert.Equal("Henry", imported("Nom"))
                ' NomDos is expected as the upper-case last name.
                Assert.Equal("HENRY", imported("NomDos"))
                Assert.Equal(9, CInt(imported("Nationalite")))
                Assert.Equal(83, CInt(imported("PrecisionTir")))
                Assert.True(CBool(imported("CF")))
                Assert.Equal(3, CInt(imported("FrequenceBlessure")))   ' injury proneness 5 is A
                Assert.Equal("Player0", players.Rows(0)("Nom"))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ImportTeam_GivesEachPlayerOfTheTeamOneTickedPlayerInListOrder()
        ' Team 0 of the option file holds players 11 and 12 (rows 1 and 2).
        SetSetting("EDIT_MODE", "OF_MODE")
        Using main As New PROEVOEditeur2013.Main_2013_Form
            main.Show()
            Dim players = CType(Member(main, "Table_Players_2013"), DataTable)
            AddRow(Member(main, "Table_Nationalites_2013"), "ID", 9, "Index", 0, "Name_English", "FRANCE")
            Dim boots = CType(Member(main, "Table_Boots_2013"), DataTable)
            boots.Rows.Add(boots.Columns.Cast(Of DataColumn)().Select(Function(c) If(c.DataType Is GetType(String), CObj("Boot"), CObj(1))).ToArray())
            For i As Integer = 0 To 2
                Dim r As DataRow = players.NewRow()
                For Each c As DataColumn In players.Columns
                    r(c) = If(c.DataType Is GetType(Boolean), CObj(False), If(c.DataType Is GetType(String), CObj(""), CObj(1)))
                Next
                ' Row 0 gets PlayerID 0, and rows 1 and 2 get 11 and 12, the IDs placed in team
                ' 0's roster below.
                r("Index") = i : r("PlayerID") = If(i = 0, 0, 10 + i) : r("Nom") = "Player" & i : r("Commentaire") = 4294967295UI
                r("Age") = 25 : r("Taille") = 180 : r("TypedeProgression") = 81 : r("Team") = -1 : r("SelNat") = -1 : r("Classic") = -1
                r("Other") = -1 : r("Beard_Type") = -1 : r("Boots") = 0 : r("Accessory_Hair_Color1_R") = "1"
                players.Rows.Add(r)
            Next
            ' One team row is added for each index up to NB_Max_Teams_OF_2013, with IDs 100 plus
            ' the index. Roster ID 100 therefore belongs to team 0.
            For t As Integer = 0 To CInt(ModuleValue("Parametres_2013", "NB_Max_Teams_OF_2013")) - 1
                AddRow(Member(main, "Table_Teams_2013"), "Index", t, "ID", 100 + t, "Order_Base", t, "Teamname1", "Team " & t)
            Next
            AddRow(Member(main, "Table_Rosters_2013"), "ID", 100, "Index", 0)
            ' The 128-byte roster lists player 11 at byte 0 and player 12 at byte 4, with zeros
            ' everywhere else. Team 0 then gets 32 zero shirt-number bytes.
            Dim roster(127) As Byte
            roster(0) = 11 : roster(4) = 12
            CType(ModuleValue("Parametres_2013", "rosters_OF2013"), Byte()())(0) = roster
            CType(ModuleValue("Parametres_2013", "numbers_OF2013"), Byte()())(0) = New Byte(31) {}
            ' The formation tables are rebuilt only after the roster and number arrays are in
            ' place.
            CallModule("ModuleBase", "Remplir_Tables_Formations")

            Using editor As New PROEVOEditeur2013.Players_2013_Form, form As New PROEVOEditeur2013.FIFAtoPES
                editor.Show()
                form.Show()
                CType(Member(editor, "ToolStripComboBox1"), ToolStripComboBox).SelectedIndex = 3
                ' Four players of one club, listed by last name: Henry and Pires ticked.
                Dim source As DataTable = CType(Member(form, "DataSet1"), DataSet).Tables(0)
                ' The four names are added in alphabetical order, with Index 0 to 3 taken from the
                ' row count, so the list shows Barthez, Henry, Pires, Vieira.
                For Each name In {"Barthez", "Henry", "Pires", "Vieira"}
                    Dim row As DataRow = source.NewRow()
                    For c As Integer = 0 To 83
                        If source.Columns(c).DataType Is GetType(Integer) Then row(c) = 10
                    Next
                    row("Index") = source.Rows.Count : row("LastName") = name : row("FirstName") = "" : row("Age") = 25
                    row("Nationality") = "FRANCE" : row("Club") = "Arsenal" : row("Height") = 180 : row("Weight") = 75
                    row("RightFoot") = 20 : row("LeftFoot") = 12 : row("Goalkeeper") = 1 : row("InjuryProneness") = 5 : row("NickName") = ""
                    source.Rows.Add(row)
                Next
                CType(Member(form, "ComboBox1"), ComboBox).SelectedIndex = 3
                Dim list = CType(Member(form, "ListView1"), ListView)
                ' Only items 1 and 2 (Henry and Pires) are ticked.
                list.Items(1).Checked = True
                list.Items(2).Checked = True
                ' Vieira, not ticked, was looked at last.
                list.Items(3).Selected = True

                ' The ticked players fill team 0's rows 1 and 2 in list order. Row 0 keeps
                ' Player0, and the selected but unticked Vieira is not imported.
                CType(Member(form, "ButtonImportTeam"), Button).PerformClick()
                Assert.Equal({"Player0", "Henry", "Pires"}, players.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Nom"))))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub NationalityFilter_OffersTheFirstNationalityToo()
        Using form As New PROEVOEditeur2013.FIFAtoPES
            Dim source As DataTable = CType(Member(form, "DataSet1"), DataSet).Tables(0)
            ' FRANCE appears twice and first, yet the filter lists each nationality once, with
            ' ENGLAND before FRANCE. The ENGLAND row is Player1.
            For Each n In {"FRANCE", "ENGLAND", "FRANCE"}
                Dim row As DataRow = source.NewRow()
                row("LastName") = "Player" & source.Rows.Count : row("Nationality") = n
                source.Rows.Add(row)
            Next
            CType(Member(form, "ComboBox1"), ComboBox).SelectedIndex = 2
            ' Only the first choice's players are listed, so the single item must be Player1.
            Assert.Equal({"ENGLAND", "FRANCE"}, CType(Member(form, "ComboSelec"), ComboBox).Items.Cast(Of String)())
            ' The first nationality is listed at once.
            Assert.Equal("Player1", CType(Member(form, "ListView1"), ListView).Items.Cast(Of ListViewItem)().Single().Text)
        End Using
    End Sub

End Class

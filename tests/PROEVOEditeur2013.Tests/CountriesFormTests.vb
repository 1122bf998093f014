Imports System.IO
Imports System.Windows.Forms
Imports Xunit

' The Countries editor on a game folder made as DatabaseModeTests makes one (countries France and
' Italy, IDs 1 and 2, one group of both): it lists them, shows the picked one, and a rename
' accepted there is in the database after Save Database and a reload.
Public Class CountriesFormTests
    Inherits KeepsProgramState

    Private Shared Function Countries(ByVal main As Form) As PROEVOEditeur2013.Countries_2013_Form
        CType(Member(main, "ToolStripButton_Countries"), ToolStripButton).PerformClick()
        Return Assert.Single(main.MdiChildren.OfType(Of PROEVOEditeur2013.Countries_2013_Form)())
    End Function

    <Fact>
    Public Sub GameFolder_CountriesEditorListsShowsAndSavesTheCountries()
        Dim path As String = DatabaseModeTests.Game_Folder()
        Using main As New PROEVOEditeur2013.Main_2013_Form, t = Answering(DialogResult.OK, Nothing)
            main.Show()
            main.Charger_DB_Base_Game(path)
            Dim form = Countries(main)
            Dim list = CType(Member(form, "ToolStripList_Countries"), ToolStripComboBox)
            Dim english = CType(Member(form, "TextBox_ENG"), TextBox)
            Assert.True(CType(Member(form, "ToolStripTextRecherche"), ToolStripTextBox).Width > 0)
            Assert.Equal({"France", "Italy"}, list.Items.Cast(Of String))
            ' The group's remove and delete menus change nothing while no entry is selected.
            For Each menu As String In {"RemoveSelectedTeamToolStripMenuItem", "DeleteSelectedTeamToolStripMenuItem"}
                CType(Member(form, menu), ToolStripMenuItem).PerformClick()
            Next
            Assert.Equal({"France", "Italy"}, CType(Member(form, "ListView5"), ListView).Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(2).Text))
            list.SelectedIndex = 1
            Assert.Equal({"Italy", "2"}, {english.Text, CType(Member(form, "TextBoxIDTeam"), TextBox).Text})
            list.SelectedIndex = 0
            Assert.Equal("France", english.Text)
            english.Text = "Francia"
            CType(Member(form, "Button_Save_Countries"), Button).PerformClick()
            form.Close()
            main.GetType().GetMethod("SaveDatabaseToolStripMenuItem_Click", Flags).Invoke(main, {main, EventArgs.Empty})
            main.Charger_DB_Base_Game(path)
            Assert.Equal({"Francia", "Italy"}, CType(Member(Countries(main), "ToolStripList_Countries"), ToolStripComboBox).Items.Cast(Of String))
        End Using
        Directory.Delete(path, True)
    End Sub

    <Theory>
    <InlineData(0, "Italy")>
    <InlineData(1, "tal")>
    Public Sub GameFolder_CountriesSearchByNameShowsThatCountry(ByVal match As Integer, ByVal text As String)
        Dim path As String = DatabaseModeTests.Game_Folder()
        Using main As New PROEVOEditeur2013.Main_2013_Form, t = Answering(DialogResult.OK, Nothing)
            main.Show()
            main.Charger_DB_Base_Game(path)
            Dim form = Countries(main)
            ' Search by country (mode 2), exact (first entry) or contains (second entry).
            CType(Member(form, "ToolStripComboBox_Search_Mode"), ToolStripComboBox).SelectedIndex = 2
            CType(Member(form, "ToolStripComboBox1"), ToolStripComboBox).SelectedIndex = match
            CType(Member(form, "ToolStripTextRecherche"), ToolStripTextBox).Text = text
            form.GetType().GetMethod("ToolStripTextRecherche_KeyUp", Flags).Invoke(form, {form, New KeyEventArgs(Keys.Enter)})
            Assert.Equal(1, CType(Member(form, "ToolStripList_Countries"), ToolStripComboBox).SelectedIndex)
        End Using
        Directory.Delete(path, True)
    End Sub

    <Fact>
    Public Sub GameFolder_CountriesSearchOnPartOfAnIdShowsThatCountry()
        Dim path As String = DatabaseModeTests.Game_Folder()
        Using main As New PROEVOEditeur2013.Main_2013_Form, t = Answering(DialogResult.OK, Nothing)
            main.Show()
            main.Charger_DB_Base_Game(path)
            Dim form = Countries(main)
            Dim mode = CType(Member(form, "ToolStripComboBox_Search_Mode"), ToolStripComboBox)
            ' Search by ID (mode 1), in contains mode (second entry), for "2": Italy.
            mode.SelectedIndex = 1
            CType(Member(form, "ToolStripComboBox1"), ToolStripComboBox).SelectedIndex = 1
            CType(Member(form, "ToolStripTextRecherche"), ToolStripTextBox).Text = "2"
            form.GetType().GetMethod("ToolStripTextRecherche_KeyUp", Flags).Invoke(form, {form, New KeyEventArgs(Keys.Enter)})
            Assert.Equal(1, CType(Member(form, "ToolStripList_Countries"), ToolStripComboBox).SelectedIndex)
            ' Back on search by name, the match buttons can be used again.
            mode.SelectedIndex = 0
            Assert.True(CType(Member(form, "ToolStripButtonSearchExact"), ToolStripButton).Enabled)
        End Using
        Directory.Delete(path, True)
    End Sub

End Class

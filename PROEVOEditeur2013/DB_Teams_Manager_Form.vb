' Lets the user browse and edit the team-manager rows held in Main_Form.Table_Teams_Manager_2013
' through an editable list view, and move those rows to and from CSV files. Afficher_Teams fills
' the list one item per table row, turning numeric country, continent and license codes into
' readable text. Each editor control writes its value straight back into the table row whose
' number equals the selected list position, and some also update Table_Teams_2013 and the open
' Teams_2013_Form. Import matches each CSV line to a table row by its ID column and then repaints
' the list, while closing the form can refresh Teams_Form.
Imports System.IO
Imports PROEVOEditeur2013.ModuleBase

Partial Public Class DB_Teams_Manager_Form
    Inherits System.Windows.Forms.Form

    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents listViewEx1 As ListViewEx.ListViewEx
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TextBoxRank_11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTeam_11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxID_11 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxCountry As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxLicense As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxContinent As System.Windows.Forms.ComboBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar

    ''' <summary>
    ''' Indexed by the clicked sub-item number, 1 to 6, so it needs an editor control at each of
    ''' those positions before a cell is clicked.
    ''' </summary>
    Dim Editors() As Control

    ''' <summary>
    ''' Column last sorted. It starts at 0, so a first click on column 0 is treated as the same
    ''' column and a click on any other column as a new one.
    ''' </summary>
    Private _previouslySortedColumn As Integer

    ''' <summary>Number of team manager rows loaded in Main_Form.Table_Teams_Manager_2013.</summary>
    Private ReadOnly Property NB_Teams_Manager As Integer
        Get
            Return Main_Form.Table_Teams_Manager_2013.Rows.Count
        End Get
    End Property

    ''' <summary>
    ''' Rebuilds the list from scratch on each call, so it is also the way to show the table again
    ''' after an import changes it.
    ''' </summary>
    Private Sub Afficher_Teams()

        Dim sitem As ListViewItem

        listViewEx1.Items.Clear()

        Dim Continent As String = ""

        Dim License As String = ""

        ' Sorting the view by ID lets Find below search nationalities by ID instead of by row
        ' position.
        Dim View_Countries_Index As DataView = New DataView(Main_Form.Table_Nationalites_2013)
        View_Countries_Index.Sort = "ID"

        Dim Team_Country_str As String = ""

        Dim Index_NB As Integer = 0
        Dim Team_Country_int As Integer = 0

        ' Items are added in table row order, so right after a fill, list position N stands for
        ' table row N. The edit handlers depend on that when they use the selected position as a
        ' row number.
        For Number As Integer = 0 To NB_Teams_Manager - 1

            'ID Of Teams
            sitem = New ListViewItem
            sitem.Text = (Main_Form.Table_Teams_Manager_2013.Rows(Number)("Index"))
            sitem.SubItems.Add(Main_Form.Table_Teams_Manager_2013.Rows(Number)("ID"))
            sitem.SubItems.Add(Main_Form.Table_Teams_Manager_2013.Rows(Number)("Team"))

            'Nationality 
            Team_Country_int = Main_Form.Table_Teams_Manager_2013.Rows(Number)("Country")
            ' Find returns the position of the matching ID within the sorted view, or -1 when no
            ' nationality has that ID. For example, a found country 12 shows as "12 | " followed
            ' by its English name.
            Index_NB = View_Countries_Index.Find(Team_Country_int)

            If Index_NB = -1 Then
                Team_Country_str = "--------"


            Else
                Team_Country_str = Team_Country_int & " | " & View_Countries_Index(Index_NB)("Name_English").ToString
            End If
            sitem.SubItems.Add(Team_Country_str)

            'Continent
            Select Case Main_Form.Table_Teams_Manager_2013.Rows(Number)("Continent")
                Case 16
                    Continent = "Europe"
                Case 20
                    Continent = "Middle East Europe"
                Case 32
                    Continent = "Middle East Asia"
                Case 36
                    Continent = "Asia"
                Case 37
                    Continent = "Oceania"
                Case 50
                    Continent = "North America"
                Case 64
                    Continent = "Classic Europe"
                Case 65
                    Continent = "Classic America"
                Case 81
                    Continent = "South America"
                Case 99
                    Continent = "Africa"
                Case 118
                    Continent = "Imaginary"
            End Select

            sitem.SubItems.Add(Continent)

            'License

            Select Case Main_Form.Table_Teams_Manager_2013.Rows(Number)("License")
                Case 2
                    License = "Licensed Imaginary"
                Case 4
                    License = "Unlicensed Nation"
                Case 5
                    License = "Licensed Nation"
                Case 6
                    License = "Unlicensed Club"
                Case 7
                    License = "Licensed Club"
                Case 10
                    License = "Licensed Classic"
            End Select


            sitem.SubItems.Add(License)

            'Rank
            sitem.SubItems.Add(Main_Form.Table_Teams_Manager_2013.Rows(Number)("Rank"))

            ' Column order is Index, ID, Team, Country, Continent, License, Rank, which is the
            ' same order used for the CSV header.
            listViewEx1.Items.Add(sitem)

        Next

    End Sub

    ' Allow the user to edit item text.
    Private Sub listViewEx1_SubItemClicked(ByVal sender As Object, ByVal e As ListViewEx.SubItemEventArgs) Handles listViewEx1.SubItemClicked

        ' Start editing only if a subitem other than the first was clicked.
        Select Case e.SubItem
            Case 0  ' Index
            ' Columns 1 to 6 each open the editor stored at the same position in Editors.
            Case 1 To 6
                listViewEx1.StartEditing(Editors(e.SubItem), e.Item, e.SubItem)
        End Select

    End Sub


    ''' <summary>
    ''' Combo positions follow the row order of Table_Nationalites_2013, so the stored value is that
    ''' row's ID rather than the combo position.
    ''' </summary>
    Private Sub ComboBoxCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCountry.SelectedIndexChanged
        Dim str As String
        Dim Index_Country As Integer

        ' SelectedIndices.Item(0) throws when nothing is selected, so these handlers need a
        ' selected list row. Its position is used as the table row number.
        Index_Country = listViewEx1.SelectedIndices.Item(0)

        str = Index_Country.ToString

        Select Case ComboBoxCountry.SelectedIndex
            Case 0 To NB_Nationalities_DB_2013 - 1
                ' Index Number
                Main_Form.Table_Teams_Manager_2013.Rows(CInt(str))("Country") = _
            Main_Form.Table_Nationalites_2013.Rows(ComboBoxCountry.SelectedIndex)("ID")
            ' The entry one past the last nationality stores 65535 instead of a nationality ID.
            Case NB_Nationalities_DB_2013
                ' Index Number
                Main_Form.Table_Teams_Manager_2013.Rows(CInt(str))("Country") = 65535
        End Select


    End Sub


    Private Sub ComboBoxContinent_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxContinent.SelectedIndexChanged
        Dim str As String
        Dim Index_Country As Integer

        Index_Country = listViewEx1.SelectedIndices.Item(0)

        str = Index_Country.ToString

        ' Combo order differs from code order, so each position maps to its own code. For example,
        ' position 2 stores 99, which Afficher_Teams shows as "Africa", and position 4 stores 81,
        ' shown as "South America".
        Select Case ComboBoxContinent.SelectedIndex
            Case 0
                ' Index Number
                Main_Form.Table_Teams_Manager_2013.Rows(CInt(str))("Continent") = 16
            Case 1
                ' Index Number
                Main_Form.Table_Teams_Manager_2013.Rows(CInt(str))("Continent") = 20
            Case 2
                ' Index Number
                Main_Form.Table_Teams_Manager_2013.Rows(CInt(str))("Continent") = 99
            Case 3
                ' Index Number
                Main_Form.Table_Teams_Manager_2013.Rows(CInt(str))("Continent") = 50
            Case 4
                ' Index Number
                Main_Form.Table_Teams_Manager_2013.Rows(CInt(str))("Continent") = 81
            Case 5
                ' Index Number
                Main_Form.Table_Teams_Manager_2013.Rows(CInt(str))("Continent") = 37
            Case 6
                ' Index Number
                Main_Form.Table_Teams_Manager_2013.Rows(CInt(str))("Continent") = 32
            Case 7
                ' Index Number
                Main_Form.Table_Teams_Manager_2013.Rows(CInt(str))("Continent") = 36
            Case 8
                ' Index Number
                Main_Form.Table_Teams_Manager_2013.Rows(CInt(str))("Continent") = 118
            Case 9
                ' Index Number
                Main_Form.Table_Teams_Manager_2013.Rows(CInt(str))("Continent") = 64
            Case 10
                ' Index Number
                Main_Form.Table_Teams_Manager_2013.Rows(CInt(str))("Continent") = 65

        End Select

    End Sub

    ''' <summary>
    ''' Combo positions map to codes 4, 5, 6, 7, 10 and then 2. Afficher_Teams shows these as
    ''' Unlicensed Nation, Licensed Nation, Unlicensed Club, Licensed Club, Licensed Classic and
    ''' Licensed Imaginary.
    ''' </summary>
    Private Sub ComboBoxLicense_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxLicense.SelectedIndexChanged
        Dim str As String
        Dim Index_Country As Integer

        Index_Country = listViewEx1.SelectedIndices.Item(0)

        str = Index_Country.ToString

        Select Case ComboBoxLicense.SelectedIndex
            Case 0
                ' Index Number
                Main_Form.Table_Teams_Manager_2013.Rows(CInt(str))("License") = 4
            Case 1
                ' Index Number
                Main_Form.Table_Teams_Manager_2013.Rows(CInt(str))("License") = 5
            Case 2
                ' Index Number
                Main_Form.Table_Teams_Manager_2013.Rows(CInt(str))("License") = 6
            Case 3
                ' Index Number
                Main_Form.Table_Teams_Manager_2013.Rows(CInt(str))("License") = 7

            Case 4
                ' Index Number
                Main_Form.Table_Teams_Manager_2013.Rows(CInt(str))("License") = 10
            Case 5
                ' Index Number
                Main_Form.Table_Teams_Manager_2013.Rows(CInt(str))("License") = 2

        End Select

    End Sub

    ''' <summary>
    ''' Gives the team the same number as its ID, kits ID, rosters ID and formation ID, so all four
    ''' stay equal after an edit.
    ''' </summary>
    Private Sub TextBoxID_11_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxID_11.LostFocus
        Dim str As String
        Dim Index_Country As Integer

        Index_Country = listViewEx1.SelectedIndices.Item(0)

        str = Index_Country.ToString

        ' CInt throws on text that is not a number, and it then leaves both tables unchanged.
        Main_Form.Table_Teams_Manager_2013.Rows(CInt(str))("ID") = CInt(TextBoxID_11.Text)
        ' Table_Teams_2013 is addressed by the same row number, so the code expects both tables to
        ' list teams in the same row order.
        Main_Form.Table_Teams_2013.Rows(CInt(str))("ID") = CInt(TextBoxID_11.Text)
        Main_Form.Table_Teams_2013.Rows(CInt(str))("ID_Kits") = CInt(TextBoxID_11.Text)
        Main_Form.Table_Teams_2013.Rows(CInt(str))("ID_Rosters") = CInt(TextBoxID_11.Text)
        Main_Form.Table_Teams_2013.Rows(CInt(str))("ID_Formation") = CInt(TextBoxID_11.Text)

        ' Copies the new IDs into the open Teams_2013_Form so that it shows the same values as the
        ' table.
        Teams_2013_Form.TextBoxIDTeam.Text = Main_Form.Table_Teams_2013.Rows(CInt(str))("ID")
        Teams_2013_Form.TextBoxIDForm.Text = Main_Form.Table_Teams_2013.Rows(CInt(str))("ID_Formation")
        Teams_2013_Form.TextBoxIDKits.Text = Main_Form.Table_Teams_2013.Rows(CInt(str))("ID_Kits")
        Teams_2013_Form.TextBoxID22.Text = Main_Form.Table_Teams_2013.Rows(CInt(str))("ID_Rosters")

        ' The byte array holds 16 elements per row, and offset 11 within the row is set to 255.
        ' For example, row 3 writes element 11 + 48 = 59.
        Teams_Manager_Data_OF2013(11 + (16 * CInt(str))) = 255

    End Sub

    ''' <summary>
    ''' Also copies the name into Teamname1 of the same row in Table_Teams_2013, so both tables
    ''' carry the edited name.
    ''' </summary>
    Private Sub TextBoxTeam_11_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxTeam_11.LostFocus
        Dim str As String
        Dim Index_Country As Integer

        Index_Country = listViewEx1.SelectedIndices.Item(0)

        str = Index_Country.ToString
        Main_Form.Table_Teams_Manager_2013.Rows(CInt(str))("Team") = TextBoxTeam_11.Text

        Main_Form.Table_Teams_2013.Rows(CInt(str))("Teamname1") = TextBoxTeam_11.Text

    End Sub

    Private Sub TextBoxRank_11_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRank_11.LostFocus
        Dim str As String
        Dim Index_Country As Integer

        Index_Country = listViewEx1.SelectedIndices.Item(0)

        str = Index_Country.ToString

        ' CInt throws on text that is not a number, and the Rank value is then left unchanged.
        Main_Form.Table_Teams_Manager_2013.Rows(CInt(str))("Rank") = CInt(TextBoxRank_11.Text)

    End Sub



    ''' <summary>
    ''' Writes one header line and then NB_Max_Teams_OF_2013 data rows. Each field is followed by
    ''' CsvSeparator, including the last one on each line.
    ''' </summary>
    Private Sub ExportToCSVFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToCSVFileToolStripMenuItem.Click
        Dim saveFileDialog As New SaveFileDialog()
        saveFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        saveFileDialog.Title = "Export Teams Managers datas in .csv file"

        saveFileDialog.FileName = Original_Game_Version & "_Teams_Manager_export.csv"
        saveFileDialog.Filter = ".csv File (*.csv)|*.csv"
        If saveFileDialog.ShowDialog(Me) = DialogResult.OK Then
            ToolStripProgressBar1.Minimum = 0
            ToolStripProgressBar1.Value = 0
            Dim fileName As String = saveFileDialog.FileName
            Dim outfile As StreamWriter = Nothing
            ' Export_Encoding selects the encoding: 0 is the system default, 1 is ASCII, 2 is
            ' UTF-16 little-endian and 3 is UTF-8. Passing False to StreamWriter overwrites an
            ' existing file.
            Select Case Export_Encoding
                Case 0
                    outfile = New StreamWriter(saveFileDialog.FileName, False, System.Text.Encoding.[Default])
                Case 1
                    outfile = New StreamWriter(saveFileDialog.FileName, False, System.Text.Encoding.ASCII)
                Case 2
                    outfile = New StreamWriter(saveFileDialog.FileName, False, System.Text.Encoding.Unicode)
                Case 3
                    outfile = New StreamWriter(saveFileDialog.FileName, False, System.Text.Encoding.UTF8)
            End Select

            outfile.Write("Index")
            outfile.Write(CsvSeparator)
            outfile.Write("ID")
            outfile.Write(CsvSeparator)
            outfile.Write("Team")
            outfile.Write(CsvSeparator)
            outfile.Write("Country")
            outfile.Write(CsvSeparator)
            outfile.Write("Continent")
            outfile.Write(CsvSeparator)
            outfile.Write("License")
            outfile.Write(CsvSeparator)
            outfile.Write("Rank")
            outfile.WriteLine(CsvSeparator)

            ' The loop runs over the fixed maximum team count rather than NB_Teams_Manager, so the
            ' table must hold at least that many rows.
            For Index As Integer = 0 To NB_Max_Teams_OF_2013 - 1


                ToolStripProgressBar1.Maximum = NB_Max_Teams_OF_2013

                outfile.Write(Main_Form.Table_Teams_Manager_2013.Rows(Index)("Index"))
                outfile.Write(CsvSeparator)

                outfile.Write(Main_Form.Table_Teams_Manager_2013.Rows(Index)("ID"))
                outfile.Write(CsvSeparator)

                outfile.Write(Main_Form.Table_Teams_Manager_2013.Rows(Index)("Team"))
                outfile.Write(CsvSeparator)

                outfile.Write(Main_Form.Table_Teams_Manager_2013.Rows(Index)("Country"))
                outfile.Write(CsvSeparator)

                outfile.Write(Main_Form.Table_Teams_Manager_2013.Rows(Index)("Continent"))
                outfile.Write(CsvSeparator)

                outfile.Write(Main_Form.Table_Teams_Manager_2013.Rows(Index)("License"))
                outfile.Write(CsvSeparator)

                outfile.Write(Main_Form.Table_Teams_Manager_2013.Rows(Index)("Rank"))
                outfile.WriteLine(CsvSeparator)


                ' PerformStep advances the bar by the bar's Step value once per exported row.
                ToolStripProgressBar1.PerformStep()

            Next

            outfile.Close()

            MessageBox.Show(Path.GetFileName(saveFileDialog.FileName) + " have been exported and saved here :" + vbCrLf + vbCrLf + saveFileDialog.FileName, "PEES CSV Export Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    End Sub

    ''' <summary>
    ''' Reads a file in the layout written by the export. The row to update is found through the ID
    ''' in column 1, and only Country, Continent, License and Rank are taken from the file.
    ''' </summary>
    Private Sub ImportCSVFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportCSVFileToolStripMenuItem.Click

        OpenFileDialog2.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        OpenFileDialog2.Title = "Import Teams Managers datas in .csv file"
        OpenFileDialog2.FileName = Original_Game_Version & "_Teams_Manager_export.csv"
        OpenFileDialog2.Filter = "(*.csv)|*.csv"

        Dim fileName As String = OpenFileDialog2.FileName

        ' Any result other than Cancel goes on to read the file.
        If OpenFileDialog2.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            Dim View_Teams As DataView
            Dim Line As String
            Dim infile As StreamReader = Nothing

            ToolStripProgressBar1.Minimum = 0
            ToolStripProgressBar1.Value = 0

            Select Case Import_Encoding
                Case 0
                    infile = New StreamReader(OpenFileDialog2.FileName, System.Text.Encoding.[Default])
                Case 1
                    infile = New StreamReader(OpenFileDialog2.FileName, System.Text.Encoding.ASCII)
                Case 2
                    infile = New StreamReader(OpenFileDialog2.FileName, System.Text.Encoding.Unicode)
                Case 3
                    infile = New StreamReader(OpenFileDialog2.FileName, System.Text.Encoding.UTF8)
            End Select

            Dim Splitted As Object
            Dim ID_Unique_Str As String
            Dim ID_Unique_Index As Integer

            View_Teams = New DataView(Main_Form.Table_Teams_Manager_2013)

            ' Runs NB_Max_Teams_OF_2013 + 1 times: one pass for the header line and one for each
            ' data line. ReadLine returns Nothing past the end of the file, and Contains then
            ' throws, so the file must hold at least that many lines.
            For Index As Integer = 0 To NB_Max_Teams_OF_2013


                ToolStripProgressBar1.Maximum = NB_Max_Teams_OF_2013


                Line = infile.ReadLine()

                ' A line containing any ";" is split on ";", and any other line is split on ",".
                ' This lets files written with either separator be read.
                If Line.Contains(";") Then
                    Splitted = Split(Line, ";")
                Else
                    Splitted = Split(Line, ",")
                End If

                ' Index 0 is the header line, which is read but not applied.
                If Index > 0 Then
                    ID_Unique_Str = Splitted(1)
                    ' Filters the view down to rows whose ID equals the first data field.
                    View_Teams.RowFilter = "ID =  '" & ID_Unique_Str & "' "
                    ' The matching row's Index column value is used as the table row number.
                    ' View_Teams(0) throws if no row has that ID. For example, the line
                    ' "5;101;Name;12;16;7;3" finds the row whose ID is 101 and gives it Country
                    ' 12, Continent 16, License 7 and Rank 3.
                    ID_Unique_Index = View_Teams(0)("Index")

                    ' The split fields are strings, and the table column types convert them when
                    ' they are assigned.
                    Main_Form.Table_Teams_Manager_2013.Rows(ID_Unique_Index)("Country") = Splitted(3)
                    Main_Form.Table_Teams_Manager_2013.Rows(ID_Unique_Index)("Continent") = Splitted(4)
                    Main_Form.Table_Teams_Manager_2013.Rows(ID_Unique_Index)("License") = Splitted(5)
                    Main_Form.Table_Teams_Manager_2013.Rows(ID_Unique_Index)("Rank") = Splitted(6)
                End If

                ToolStripProgressBar1.PerformStep()

            Next

            infile.Close()

            ' Repaints the list so that it shows the imported values.
            Afficher_Teams()

            MessageBox.Show(OpenFileDialog2.SafeFileName + " have been imported !", "PEES Import Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Marks the link as visited and opens its address with the system's default handler.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkLabel1.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.club-coefficients.example/uefa/data/method4/trank2010.html")
    End Sub

    ''' <summary>
    ''' LinkLabel2_LinkClicked_1 also handles this click, and it does nothing.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        LinkLabel2.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.club-coefficients.example/uefa/data/method4/trank2011.html")
    End Sub

    ''' <summary>
    ''' Clicking a new column sorts it ascending. Clicking the same column again flips between
    ''' ascending and descending.
    ''' </summary>
    Public Sub listviewex1_ColumnClick(ByVal sender As Object, ByVal e As ColumnClickEventArgs) Handles listViewEx1.ColumnClick
        ' Create a comparer.
        Dim comparer As ListViewComparer
        ' The existing comparer is reused when one is already set, and only its column changes.
        If listViewEx1.ListViewItemSorter Is Nothing Then
            comparer = New ListViewComparer
        Else
            comparer = _
                CType(listViewEx1.ListViewItemSorter,  _
                ListViewComparer)
        End If

        ' New column: reset the sorting order.
        If e.Column <> _previouslySortedColumn Then
            ' Setting Sorting to None makes the switch below always choose Ascending for a newly
            ' clicked column.
            listViewEx1.Sorting = Windows.Forms.SortOrder.None
        End If

        ' Switch the sort order.
        If listViewEx1.Sorting = Windows.Forms.SortOrder.Ascending Then
            listViewEx1.Sorting = Windows.Forms.SortOrder.Descending
        Else
            listViewEx1.Sorting = Windows.Forms.SortOrder.Ascending
        End If

        ' Receives both the previous column and the clicked column.
        LVSort.SetSortIcons(listViewEx1, _previouslySortedColumn, e.Column)

        ' Sort.
        comparer.SortColumn = e.Column
        ' Assigning ListViewItemSorter makes the list view sort its items straight away with the
        ' comparer.
        listViewEx1.ListViewItemSorter = comparer
    End Sub

    ''' <summary>
    ''' Close raises FormClosing, so exiting from the menu also asks for confirmation.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Answering No cancels the close. Answering Yes lets it proceed and, when auto-load is on and
    ''' a data path is set, refreshes Teams_Form for Current_Team_Index.
    ''' </summary>
    Private Sub FrmMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim result As DialogResult = MessageBox.Show("Do you really want to quit ?", "PEES Info", _
                                           MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If result = DialogResult.No Then
            e.Cancel = True
        Else

            ' An empty Path_Teams_Data_DB skips the refresh, but the form still closes.
            If AutoLoad_Teams_Data_DB = True Then

                ' Not Nothing or Not Empty
                If Path_Teams_Data_DB = "" Then Exit Sub
                ' actualiser les données pour tes listes box
                Teams_Form.Afficher_Teams_Manager(Current_Team_Index)

            End If
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click

        MessageBox.Show(DB_Teams_Manager_Title & vbCrLf & "Version : " & DB_Teams_Manager_Version & vbCrLf & Editor_Copyright, "About P.E.E.S. | " & DB_Teams_Manager_Title, MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Runs on the same LinkLabel2 click as LinkLabel2_LinkClicked and adds no action.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked

    End Sub
End Class

' Exports the nationalities table held by Main_Form to a text or CSV file, searches the country
' list from the toolstrip, and shows or saves the selected country's names. The shared state is
' vue_triee: Refresh rebuilds it sorted by Index and fills ToolStripList_Countries in the same
' order, so a list position is also a row position in the view, and selection, search and save all
' read vue_triee through that position. Load has to copy the designer's group names into
' Group_Names before its first Refresh, because Refresh clears the group combo box and refills it
' from that array. The two exports write the same 23 fields per row, in the order of their header
' line, separated by CsvSeparator.
Imports Microsoft
Imports System.IO

Partial Public Class Countries_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes a report made of "#" comment lines (title, application title and version, current
    ''' time, game DLC and version), a column header between two star rules, then one line per row
    ''' of Table_Nationalites_2013. The file is overwritten rather than appended to, because the
    ''' second StreamWriter argument is False. Encoding.UTF8 puts a byte order mark at the start of
    ''' the file.
    ''' </summary>
    Public Sub Export_Countries_As_Txt()
        Dim NomFichier As String


        ' An empty Output_Directory falls back to the Docs folder under the executable's folder;
        ' the Docs folder is not created here, so it must already exist or the StreamWriter
        ' throws.
        If Output_Directory = "" Then
            NomFichier = Application.StartupPath + "\Docs\PES2013_Countries.txt"
        Else
            NomFichier = Output_Directory + "\PES2013_Countries.txt"
        End If

        Dim sw As New StreamWriter(NomFichier, False, System.Text.Encoding.UTF8)
        Dim j As Integer

        ' The embedded vbNewLine makes this call write two lines: "# Countries List", then a line
        ' holding a single space.
        sw.WriteLine("# Countries List" & vbNewLine & " ")
        sw.WriteLine("# " & My.Application.Info.Title.ToString)
        sw.WriteLine("# " & My.Application.Info.Version.ToString)
        sw.WriteLine("# " & Date.Now)

        sw.WriteLine("# Game DLC : " & Version_DLC_OF)
        sw.WriteLine("# Game Version : " & Version_Game_OF)


        sw.WriteLine(" ")
        sw.WriteLine("# *******************************************")
        ' 23 header names, matching the 23 values each row writes below; adding or moving a column
        ' means changing this header and the row loop together.
        sw.WriteLine("ID" & CsvSeparator & "English" & CsvSeparator & "French" & CsvSeparator & "German" & CsvSeparator & "Italian" & CsvSeparator & "Spanish" & CsvSeparator & "Japanese" & CsvSeparator & "Korean" & CsvSeparator & "Chinese" & CsvSeparator & "USA" & CsvSeparator & "Polish" & CsvSeparator & "Portuguese" & CsvSeparator & "Mexican" & CsvSeparator & "Russian" & CsvSeparator & "Greek" & CsvSeparator & "Swedish" & CsvSeparator & "Dutch" & CsvSeparator & "Brasilian" & CsvSeparator & "Turkish" & CsvSeparator & "Unknown" & CsvSeparator & "Arabic" & CsvSeparator & "Nationalite PSD" & CsvSeparator & "Flag PSD")
        sw.WriteLine("# *******************************************")
        sw.WriteLine(" ")

        ' Rows are written in the table's own order, not in the Index order of vue_triee. With
        ' zero rows only the header block is written.
        For j = 0 To Main_Form.Table_Nationalites_2013.Rows.Count - 1
            ' Write(Object) writes each value's text, so numbers come out as digits and a DBNull
            ' field comes out empty.
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("ID"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_English"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_French"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_German"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Italian"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Spanish"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Japanese"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Korean"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Chinese"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_USA"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Polish"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Portugues"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Mexican"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Russian"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Greek"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Swedish"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Dutch"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Brasilian"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Turkish"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Unk"))

            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Arabic"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Nationalite_PSD"))

            sw.Write(CsvSeparator)
            ' WriteLine on the last field ends the record, so each row takes exactly one line.
            sw.WriteLine(Main_Form.Table_Nationalites_2013.Rows(j).Item("Flag_PSD"))

        Next j


        ' Closing flushes the buffered text before the file is offered for opening; without it the
        ' opened file could be empty or cut short.
        sw.Close()
        If MessageBox.Show("Countries File List has been saved here :" & vbNewLine & vbNewLine & NomFichier & vbNewLine & vbNewLine & "Do you want to open it now ?", "PEES Export", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
            ' The file path is used as the process file name, so on the .NET Framework the shell
            ' opens it with the program associated with .txt.
            Dim Process As New System.Diagnostics.Process()
            Process.StartInfo.FileName = NomFichier
            Process.Start()
        End If

    End Sub


    ''' <summary>
    ''' Same rows and fields as the text export, but without the "#" comment block and star rules,
    ''' so the column header is the first line and a spreadsheet can read the file directly.
    ''' </summary>
    Public Sub Export_Countries_As_CSV()
        Dim NomFichier As String


        If Output_Directory = "" Then
            NomFichier = Application.StartupPath + "\Docs\PES2013_Countries.csv"
        Else
            NomFichier = Output_Directory + "\PES2013_Countries.csv"
        End If

        Dim sw As New StreamWriter(NomFichier, False, System.Text.Encoding.UTF8)
        Dim j As Integer

        ' Keep this header identical to the one in the text export; both must match the 23 writes
        ' per row.
        sw.WriteLine("ID" & CsvSeparator & "English" & CsvSeparator & "French" & CsvSeparator & "German" & CsvSeparator & "Italian" & CsvSeparator & "Spanish" & CsvSeparator & "Japanese" & CsvSeparator & "Korean" & CsvSeparator & "Chinese" & CsvSeparator & "USA" & CsvSeparator & "Polish" & CsvSeparator & "Portuguese" & CsvSeparator & "Mexican" & CsvSeparator & "Russian" & CsvSeparator & "Greek" & CsvSeparator & "Swedish" & CsvSeparator & "Dutch" & CsvSeparator & "Brasilian" & CsvSeparator & "Turkish" & CsvSeparator & "Unknown" & CsvSeparator & "Arabic" & CsvSeparator & "Nationalite PSD" & CsvSeparator & "Flag PSD")

        ' This loop mirrors the text export; a field added there must be added here too, or the
        ' two files stop lining up.
        For j = 0 To Main_Form.Table_Nationalites_2013.Rows.Count - 1
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("ID"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_English"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_French"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_German"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Italian"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Spanish"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Japanese"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Korean"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Chinese"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_USA"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Polish"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Portugues"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Mexican"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Russian"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Greek"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Swedish"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Dutch"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Brasilian"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Turkish"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Unk"))
            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_Arabic"))

            sw.Write(CsvSeparator)
            sw.Write(Main_Form.Table_Nationalites_2013.Rows(j).Item("Nationalite_PSD"))

            sw.Write(CsvSeparator)
            sw.WriteLine(Main_Form.Table_Nationalites_2013.Rows(j).Item("Flag_PSD"))

        Next j


        ' Closed before the prompt, so the file is complete if the user chooses to open it.
        sw.Close()
        If MessageBox.Show("Countries File List has been saved here :" & vbNewLine & vbNewLine & NomFichier & vbNewLine & vbNewLine & "Do you want to open it now ?", "PEES Export", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
            Dim Process As New System.Diagnostics.Process()
            Process.StartInfo.FileName = NomFichier
            Process.Start()
        End If


    End Sub

    ''' <summary>
    ''' Mode 0 searches all as the text changes, while modes 1 (ID) and 2 (country) search on Enter.
    ''' Modes 1 and 2 disable the four toggle buttons, and mode 0 enables them again.
    ''' </summary>
    Private Sub ToolStripComboBox_Search_Mode_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ToolStripComboBox_Search_Mode.SelectedIndexChanged

        ' If the box held text, clearing it raises TextChanged, so the live search handler runs
        ' once with an empty string.
        ToolStripTextRecherche.Clear()

        Select Case ToolStripComboBox_Search_Mode.SelectedIndex
            Case 0
                ''Search All
                ToolStripButtonCaseSensitive.Enabled = True
                ToolStripButtonSearchContains.Enabled = True
                ToolStripButtonSearchStartWith.Enabled = True
                ToolStripButtonSearchExact.Enabled = True


            ' Disabling the toggles does not uncheck them, so whatever they held in mode 0 is
            ' still checked when mode 0 is chosen again.
            Case 1
                ''Case ID
                ToolStripButtonCaseSensitive.Enabled = False
                ToolStripButtonSearchContains.Enabled = False
                ToolStripButtonSearchStartWith.Enabled = False
                ToolStripButtonSearchExact.Enabled = False


            Case 2
                ToolStripButtonCaseSensitive.Enabled = False
                ToolStripButtonSearchContains.Enabled = False
                ToolStripButtonSearchStartWith.Enabled = False
                ToolStripButtonSearchExact.Enabled = False


        End Select


    End Sub

    ''' <summary>
    ''' The live search runs only in mode 0 and only when none of the four toggles is checked. Any
    ''' checked toggle lands in an empty branch, and KeyUp does nothing for mode 0, so in that state
    ''' mode 0 never searches.
    ''' </summary>
    Private Sub ToolStripTextRecherche_TextChanged(sender As System.Object, e As System.EventArgs) Handles ToolStripTextRecherche.TextChanged

        ''Caution !! if you activate this, you will get a BIG PBS i case of Exact search !!!



        ''Search All

        If ToolStripButtonSearchExact.Checked Then
        ElseIf ToolStripButtonSearchContains.Checked Then
        ElseIf ToolStripButtonSearchStartWith.Checked Then
        ElseIf ToolStripButtonCaseSensitive.Checked Then
        Else

            ' Modes 1 and 2 have no case here; they search only when Enter is pressed, in KeyUp.
            Select Case ToolStripComboBox_Search_Mode.SelectedIndex

                Case 0
                    Dim Index_Find As Integer


                    ' FindString returns the first item that begins with the typed text, or -1.
                    ' For example, typing "Sw" selects the first name in the list that starts with
                    ' those letters.
                    Index_Find = ToolStripList_Countries.FindString(ToolStripTextRecherche.Text)

                    If Index_Find <> -1 Then
                        ToolStripList_Countries.SelectedIndex = Index_Find
                    Else
                        ' A failed prefix shows the warning and clears the box, and that clear
                        ' raises TextChanged a second time with an empty string.
                        MessageBox.Show("No Country find !", "PEES Infos", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        ToolStripTextRecherche.Clear()

                    End If


            End Select

        End If

    End Sub

    ''' <summary>
    ''' Exact, Contains and StartWith behave as one exclusive group: checking one unchecks the other
    ''' two. Case sensitive is outside the group and is left alone. Each unchecking raises the other
    ''' button's CheckedChanged, but that handler does nothing when its button is unchecked, so
    ''' there is no loop.
    ''' </summary>
    Private Sub ToolStripButtonSearchExact_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonSearchExact.CheckedChanged

        If ToolStripButtonSearchExact.Checked Then
            ToolStripButtonSearchContains.Checked = False
            ToolStripButtonSearchStartWith.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Same exclusive rule as the Exact handler, with Contains as the one that stays checked.
    ''' </summary>
    Private Sub ToolStripButtonSearchContains_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonSearchContains.CheckedChanged
        If ToolStripButtonSearchContains.Checked Then
            ToolStripButtonSearchExact.Checked = False
            ToolStripButtonSearchStartWith.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Same exclusive rule, with StartWith as the one that stays checked.
    ''' </summary>
    Private Sub ToolStripButtonSearchStartWith_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonSearchStartWith.CheckedChanged
        If ToolStripButtonSearchStartWith.Checked Then
            ToolStripButtonSearchExact.Checked = False
            ToolStripButtonSearchContains.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Runs a search on Enter in modes 1 and 2; ToolStripComboBox1 picks Exact (0) or Contains (1).
    ''' The loops visit every row and set SelectedIndex on each match, so when several rows match,
    ''' the last one in Index order ends up selected.
    ''' </summary>
    Private Sub ToolStripTextRecherche_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextRecherche.KeyUp
        Dim ChosenName As String
        Dim FindEntry As Boolean
        Dim ValueToFind As String
        Dim nb, i As Integer
        Dim Index_To_Show As Integer

        If e.KeyCode = Keys.Enter Then
            Select Case ToolStripComboBox_Search_Mode.SelectedIndex
                Case 0
                    ''Search All

                Case 1
                    ''Search by ID
                    nb = vue_triee.Count
                    ChosenName = ToolStripTextRecherche.Text
                    ValueToFind = ""
                    FindEntry = False


                    Select Case ToolStripComboBox1.SelectedIndex

                        Case 0 ''Exact

                            For i = 0 To nb - 1

                                ' ID arrives as Object and is converted to String for the
                                ' comparison. Index_To_Show uses the row's Index value as the list
                                ' position, which holds because Refresh lists rows in Index order.
                                ValueToFind = vue_triee.Item(i).Item("ID")
                                Index_To_Show = vue_triee.Item(i).Item("Index")
                                ' String equality, so "7" does not match an ID of "07".
                                If ValueToFind = ChosenName Then
                                    ToolStripList_Countries.SelectedIndex = Index_To_Show
                                    FindEntry = True
                                End If


                            Next


                        Case 1 ''Contains
                            For i = 0 To nb - 1

                                ValueToFind = vue_triee.Item(i).Item("ID")
                                Index_To_Show = vue_triee.Item(i).Item("Index")
                                ' String.Contains is case sensitive, and an empty search text is
                                ' contained in every ID, so Enter on an empty box selects the last
                                ' row.
                                If ValueToFind.Contains(ChosenName) Then
                                    ToolStripList_Countries.SelectedIndex = Index_To_Show
                                    FindEntry = True
                                End If

                            Next

                    End Select


                    ' FindEntry also stays False when ToolStripComboBox1 is neither Exact nor
                    ' Contains, so the warning shows without any search having been made.
                    If Not FindEntry Then
                        MessageBox.Show("No Country find !", "PEES Infos", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        ToolStripTextRecherche.Clear()

                    End If


                ' Searches by the name in the current language column: Exact asks the list itself,
                ' Contains scans vue_triee.
                Case 2

                    ''Search by Country
                    nb = vue_triee.Count
                    ChosenName = ToolStripTextRecherche.Text
                    ValueToFind = ""
                    FindEntry = False


                    Select Case ToolStripComboBox1.SelectedIndex

                        Case 0 ''Exact
                            ' The list holds the names in vue_triee order, so the position
                            ' FindStringExact returns is the entry to select. A name not found
                            ' gives -1 and no match.
                            Index_To_Show = ToolStripList_Countries.FindStringExact(ChosenName)

                            ' FindStringExact returns only the first equal item, so two countries
                            ' with the same name always give the first one.
                            If Index_To_Show <> -1 Then
                                ToolStripList_Countries.SelectedIndex = Index_To_Show
                                FindEntry = True
                            End If


                        ' Unlike the Exact branch, this one scans the view and keeps the last
                        ' match. Typing "land", for example, ends on the last name containing it
                        ' in Index order.
                        Case 1 ''Contains

                            For i = 0 To nb - 1

                                ' Name_Column is read at search time from Language_OF; it agrees
                                ' with the list text only while Language_OF is the same as at the
                                ' last Refresh.
                                ValueToFind = vue_triee.Item(i).Item(Name_Column()).ToString
                                Index_To_Show = vue_triee.Item(i).Item("Index")
                                If ValueToFind.Contains(ChosenName) Then
                                    ToolStripList_Countries.SelectedIndex = Index_To_Show
                                    FindEntry = True
                                End If


                            Next

                    End Select


                    If Not FindEntry Then
                        MessageBox.Show("No Country find !", "PEES Infos", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        ToolStripTextRecherche.Clear()

                    End If

            End Select
        End If

    End Sub

    ''' <summary>
    ''' With any of the three match-mode toggles checked, a click selects the whole search text so
    ''' the next keystrokes replace it. Case sensitive on its own does not do this.
    ''' </summary>
    Private Sub ToolStripTextRecherche_Click(sender As Object, e As EventArgs) Handles ToolStripTextRecherche.Click

        If ToolStripButtonSearchExact.Checked Then
            ToolStripTextRecherche.Select(0, ToolStripTextRecherche.Text.Length)
        ElseIf ToolStripButtonSearchContains.Checked Then
            ToolStripTextRecherche.Select(0, ToolStripTextRecherche.Text.Length)
        ElseIf ToolStripButtonSearchStartWith.Checked Then
            ToolStripTextRecherche.Select(0, ToolStripTextRecherche.Text.Length)
        End If

    End Sub

    ''' <summary>
    ''' The designer's names of the groups, kept at Load: a groups file has one block a group.
    ''' </summary>
    Dim Group_Names() As Object

    Private Sub Countries_2013_Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Copies the designer's items into an array before Refresh clears the combo box; this line
        ' must run before the Refresh call, or Group_Names would still be Nothing when Refresh
        ' reads its Length.
        Group_Names = ComboBox_Countries_Groups.Items.Cast(Of Object).ToArray
        ToolStripButton_Refresh_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The name column of Table_Nationalites_2013 for Language_OF.
    ''' </summary>
    Private Function Name_Column() As String
        ' For example, Language_OF "French" gives "Name_French", and "Unknown" gives "Name_Unk",
        ' the column the exports use for Unknown.
        Return If(Language_OF = "Unknown", "Name_Unk", "Name_" & Language_OF)
    End Function

    ''' <summary>
    ''' The name boxes in the order of Nationalities_Names.
    ''' </summary>
    Private Function Name_Boxes() As TextBox()
        ' Twenty boxes. The show and save loops index this array up to Nationalities_Names.Length
        ' - 1, so it needs at least that many boxes, in the same order as the names.
        Return {TextBox_ENG, TextBox_FRE, TextBox_GER, TextBox_ITA, TextBox_SPA, TextBox_JAP, TextBox_KOR, TextBox_CHI, TextBox_USA, TextBox_POL, _
            TextBox_POR, TextBox_MEX, TextBox_RUS, TextBox_GRE, TextBox_SWE, TextBox_DUT, TextBox_BRA, TextBox_TUR, TextBox_UNK, TextBox_ARA}
    End Function

    ''' <summary>
    ''' Lists the countries in Index order, so a list position is the Index the search selects, and
    ''' one group a block of Block_Nationalities_Groups; a block past the designer's names is shown
    ''' by its number.
    ''' </summary>
    Private Sub ToolStripButton_Refresh_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton_Refresh.Click
        ' A new view over the shared table on each refresh, so rows added or edited elsewhere show
        ' up in it.
        vue_triee = New DataView(Main_Form.Table_Nationalites_2013)
        vue_triee.Sort = "Index ASC"
        ToolStripList_Countries.Items.Clear()
        For i As Integer = 0 To vue_triee.Count - 1
            ToolStripList_Countries.Items.Add(vue_triee(i)(Name_Column()).ToString)
        Next
        ToolStripStatusLabelNumberCountries.Text = ToolStripList_Countries.Items.Count & " countries found "
        Tri_Nationalities("Index")

        ComboBox_Countries_Groups.Items.Clear()
        ' One combo item per block; with five designer names and seven blocks, for example, items
        ' 6 and 7 read "6 - ???" and "7 - ???".
        For i As Integer = 0 To Nb_Nationalities_Block - 1
            ComboBox_Countries_Groups.Items.Add(If(i < Group_Names.Length, Group_Names(i), (i + 1) & " - ???"))
        Next
        ' Selecting the first entry raises SelectedIndexChanged, which fills the boxes; with an
        ' empty table the list stays unselected.
        If ToolStripList_Countries.Items.Count > 0 Then ToolStripList_Countries.SelectedIndex = 0
        If ComboBox_Countries_Groups.Items.Count > 0 Then ComboBox_Countries_Groups.SelectedIndex = 0
    End Sub

    Private Sub ToolStripList_Countries_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ToolStripList_Countries.SelectedIndexChanged
        ' SelectedIndex is -1 when the list is cleared or nothing is selected; returning early
        ' keeps vue_triee(-1) from being read.
        If ToolStripList_Countries.SelectedIndex < 0 Then Exit Sub
        ' The list position indexes vue_triee directly, since Refresh added the items in view
        ' order.
        Dim row As DataRowView = vue_triee(ToolStripList_Countries.SelectedIndex)
        Dim Boxes() As TextBox = Name_Boxes()
        For n As Integer = 0 To Nationalities_Names.Length - 1
            Boxes(n).Text = row(Nationalities_Names(n)).ToString
        Next
        TextAbrev.Text = row("Name_Abrev").ToString
        TextBox_Index.Text = row("Index").ToString
        TextBoxIDTeam.Text = row("ID").ToString
        TextBox_PSD_Flag.Text = row("Flag_PSD").ToString
        TextBox_PSD_Nationality.Text = row("Nationalite_PSD").ToString
    End Sub

    ''' <summary>
    ''' Writes the boxes to the picked country's row (its Index and ID are read-only); Main's Save
    ''' Database or Save Files writes the row to disk.
    ''' </summary>
    Private Sub Button_Save_Countries_Click(sender As System.Object, e As System.EventArgs) Handles Button_Save_Countries.Click
        ' Index and ID are not written back, so the boxes for them have no effect on the row.
        Dim index As Integer = ToolStripList_Countries.SelectedIndex
        If index < 0 Then Exit Sub
        ' Row is the underlying DataRow of the table in Main_Form, so the edit reaches the data
        ' the exports and the rest of the program read.
        Dim row As DataRow = vue_triee(index).Row
        Dim Boxes() As TextBox = Name_Boxes()
        For n As Integer = 0 To Nationalities_Names.Length - 1
            row(Nationalities_Names(n)) = Boxes(n).Text
        Next
        row("Name_Abrev") = TextAbrev.Text
        row("Flag_PSD") = TextBox_PSD_Flag.Text
        row("Nationalite_PSD") = TextBox_PSD_Nationality.Text

        ' Updates the list text so the entry shows the edited name in the current language without
        ' a full Refresh.
        ToolStripList_Countries.Items(index) = row(Name_Column()).ToString
        Tri_Nationalities("Index")
        ' The group handler is called directly, only when a group is selected, because editing the
        ' row does not raise it by itself.
        If ComboBox_Countries_Groups.SelectedIndex >= 0 Then ComboBox_Nationalities_SelectedIndexChanged(sender, e)
    End Sub


End Class

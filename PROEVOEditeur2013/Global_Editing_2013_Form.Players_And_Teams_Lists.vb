' Exports text and CSV listings of players and teams from the tables held by Main_Form, each
' button writing one report under Output_Directory or, when that is empty, the Docs folder beside
' the executable. Player-order reports walk Main_Form.Table_Players_2013 row by row. Team-order
' reports walk the team rows, call Teams_Form.ChargerTeamdansTableFormationTMP to refill
' Main_Form.TableFormationTmp_2013 for each team, then map that team's 32 slot Index values back
' to rows of the player table. RadioButton_P_List_D_TXT chooses between those two orders in three
' of the handlers, while the two CheckedChanged handlers only restyle the radio buttons. Most
' reports end by offering to open the saved file.
Partial Public Class Global_Editing_2013_Form
    Inherits PESLib.Player.FormExtended

    ''' <summary>
    ''' Writes a Players ID report in one of two orders: when RadioButton_P_List_D_TXT is checked,
    ''' one line per player row in table order; otherwise players grouped under each team through
    ''' its formation slots. Both paths write the same header block and end with the same open-file
    ''' prompt.
    ''' </summary>
    Private Sub ButtonListPlayersID_Click(sender As Object, e As EventArgs) Handles ButtonListPlayersID.Click

        If RadioButton_P_List_D_TXT.Checked Then

            Dim CheminFileDefaultSortList As String
            ' An empty Output_Directory sends the report to the Docs subfolder of
            ' Application.StartupPath. Either way only a backslash and the file name are appended,
            ' so the folder must already exist, because StreamWriter does not create directories.
            If (Output_Directory = "") Then CheminFileDefaultSortList = Application.StartupPath & "\Docs\PlayersID_default.txt" Else CheminFileDefaultSortList = Output_Directory & "\PlayersID_default.txt"
            ' Append is False, so an existing file of the same name is overwritten on every click.
            ' Encoding.Default writes the text with the platform's default encoding.
            Dim ListFileDefaultSortList As New IO.StreamWriter(CheminFileDefaultSortList, False, System.Text.Encoding.Default)

            ' The embedded vbNewLine makes this one call emit two lines: the title, then a line
            ' holding a single space, which serves as the spacer line throughout these reports.
            ListFileDefaultSortList.WriteLine("# Players ID List" & vbNewLine & " ")
            ListFileDefaultSortList.WriteLine("# " & My.Application.Info.Title.ToString)
            ListFileDefaultSortList.WriteLine("# " & My.Application.Info.Version.ToString)
            ' Date.Now is turned into text by concatenation, so the timestamp follows the current
            ' culture's date and time format.
            ListFileDefaultSortList.WriteLine("# " & Date.Now)


            ListFileDefaultSortList.WriteLine("# Version OF : " & Version_DLC_OF)


            ListFileDefaultSortList.WriteLine(" ")
            ListFileDefaultSortList.WriteLine("Sort by player order")
            ListFileDefaultSortList.WriteLine(" ")
            ListFileDefaultSortList.WriteLine("# *******************************************")
            ' LSet pads or truncates to a fixed width to keep the columns aligned. LSet("ID", 10)
            ' is "ID" plus eight spaces, and a PlayerID of 12345 becomes "12345" plus five spaces.
            ' A value longer than ten characters is cut to ten, so the name column never shifts.
            ListFileDefaultSortList.WriteLine(LSet("ID", 10) & "Player Name")
            ListFileDefaultSortList.WriteLine("# *******************************************")
            ListFileDefaultSortList.WriteLine(" ")

            ' Rows are written in their stored order, from 0 to NB_Max_Players_OF_2013 - 1. The
            ' table must hold at least that many rows, or Rows(n2) throws.
            For n2 = 0 To NB_Max_Players_OF_2013 - 1
                ' Item returns Object, which is converted implicitly to String both for LSet and
                ' for the concatenation with the name.
                ListFileDefaultSortList.WriteLine(LSet(Main_Form.Table_Players_2013.Rows(n2).Item("PlayerID"), 10) & Main_Form.Table_Players_2013.Rows(n2).Item("Nom"))
            Next n2

            ' Closing flushes the buffered text and releases the file before the prompt, so the
            ' file is complete when the user chooses to open it.
            ListFileDefaultSortList.Close()


            ' Only a Yes answer launches the saved file by its path. No leaves it on disk with
            ' nothing further done.
            If MessageBox.Show("File with Players ID sorted by default has been saved here :" & vbNewLine & vbNewLine & CheminFileDefaultSortList & vbNewLine & vbNewLine & "Do you want to open it now ?", "Players ID list", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                Dim fich As New Process
                fich.StartInfo.FileName = CheminFileDefaultSortList
                fich.Start()
            End If
        Else

            Dim CheminFileSortByTeam As String
            ' Same location rule as the player-order branch: Docs under the startup folder when
            ' Output_Directory is empty, otherwise that directory.
            If (Output_Directory = "") Then CheminFileSortByTeam = Application.StartupPath & "\Docs\PlayersID_by_teams.txt" Else CheminFileSortByTeam = Output_Directory & "\PlayersID_by_teams.txt"
            Dim ListFileSortByTeam As New IO.StreamWriter(CheminFileSortByTeam, False, System.Text.Encoding.Default)

            ListFileSortByTeam.WriteLine("# Players ID List" & vbNewLine & " ")
            ListFileSortByTeam.WriteLine("# " & My.Application.Info.Title.ToString())
            ListFileSortByTeam.WriteLine("# " & My.Application.Info.Version.ToString())
            ListFileSortByTeam.WriteLine("# " & Date.Now)

            ListFileSortByTeam.WriteLine("# Version OF : " & Version_DLC_OF)

            ListFileSortByTeam.WriteLine(" ")
            ListFileSortByTeam.WriteLine("Sort by team")
            ListFileSortByTeam.WriteLine(" ")
            ListFileSortByTeam.WriteLine("# *******************************************")
            ListFileSortByTeam.WriteLine(LSet("ID", 10) & "Player Name")
            ListFileSortByTeam.WriteLine("# *******************************************")
            ListFileSortByTeam.WriteLine(" ")


            ' Both are declared once and reused across teams. emplacement_relatif is the slot
            ' within the current team, and res is the player-table row stored in that slot.
            Dim emplacement_relatif, res As Integer

            ' Team rows 0 to 320 are listed, 321 teams in all. Each gets a "# index name" heading
            ' between spacer lines, even when none of its slots is filled.
            For index_team = 0 To 320
                ListFileSortByTeam.WriteLine(" ")
                ListFileSortByTeam.WriteLine("# " & index_team & " " & Main_Form.Table_Teams_2013.Rows(index_team).Item("TeamName1"))
                ListFileSortByTeam.WriteLine(" ")
                ' This reloads Main_Form.TableFormationTmp_2013 for index_team. It must run before
                ' the slot loop below, or the rows read would belong to the previous team.
                Teams_Form.ChargerTeamdansTableFormationTMP(index_team)

                ' Each team is read as 32 slots, rows 0 to 31 of the temporary formation table, so
                ' that table must have at least 32 rows after loading.
                For emplacement_relatif = 0 To 31
                    res = Main_Form.TableFormationTmp_2013.Rows(emplacement_relatif).Item("Index")
                    ' Only a positive Index produces a line, so slots holding 0 or a negative
                    ' value write nothing. With Index 7, row 7 of Table_Players_2013 supplies both
                    ' the ID and the name.
                    If res > 0 Then
                        ListFileSortByTeam.WriteLine(LSet(Main_Form.Table_Players_2013.Rows(res).Item("PlayerID"), 10) & Main_Form.Table_Players_2013.Rows(res).Item("Nom"))
                    End If
                Next
            Next

            ListFileSortByTeam.Close()

            If MessageBox.Show("File with Players ID sorted by teams has been saved here :" & vbNewLine & vbNewLine & CheminFileSortByTeam & vbNewLine & vbNewLine & "Do you want to open it now ?", "Players ID list", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                Dim fich As New Process
                fich.StartInfo.FileName = CheminFileSortByTeam
                fich.Start()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes Faces.csv with one header row and one row per player. Fields are joined by
    ''' CsvSeparator, with no separator after the last field. Unlike the other reports, it ignores
    ''' the radio buttons and shows no prompt after saving.
    ''' </summary>
    Private Sub ButtonListFacesHairsRelink_Click(sender As Object, e As EventArgs) Handles ButtonListFacesHairsRelink.Click

        Dim CheminFileFaces As String
        If (Output_Directory = "") Then CheminFileFaces = Application.StartupPath & "\Docs\Faces.csv" Else CheminFileFaces = Output_Directory & "\Faces.csv"
        Dim ListFileFaces As New IO.StreamWriter(CheminFileFaces, False, System.Text.Encoding.Default)
        ListFileFaces.Write("PlayerID")
        ListFileFaces.Write(CsvSeparator)
        ListFileFaces.Write("Name")
        ListFileFaces.Write(CsvSeparator)
        ListFileFaces.Write("FaceSlot")
        ListFileFaces.Write(CsvSeparator)
        ListFileFaces.Write("HairSlot")
        ListFileFaces.Write(CsvSeparator)
        ListFileFaces.Write("LinkingFace")
        ListFileFaces.Write(CsvSeparator)
        ListFileFaces.Write("LinkingHair")
        ListFileFaces.Write(CsvSeparator)
        ListFileFaces.Write("FaceMode")
        ListFileFaces.Write(CsvSeparator)
        ' The last two headers label the Activation and BootKitserver columns written in the loop,
        ' in that order. Header and row field orders must change together, or the columns fall out
        ' of step.
        ListFileFaces.Write("Activation 159")
        ListFileFaces.Write(CsvSeparator)
        ListFileFaces.Write("Activation 211")
        ListFileFaces.WriteLine()

        ' The bound here is NB_Players_Max_2013 - 1. Each cell is passed to Write as an Object, so
        ' its text is the value's own string form.
        For n2 = 0 To NB_Players_Max_2013 - 1
            ListFileFaces.Write(Main_Form.Table_Players_2013.Rows(n2).Item("PlayerID"))
            ListFileFaces.Write(CsvSeparator)
            ListFileFaces.Write(Main_Form.Table_Players_2013.Rows(n2).Item("Nom"))
            ListFileFaces.Write(CsvSeparator)
            ListFileFaces.Write(Main_Form.Table_Players_2013.Rows(n2).Item("FaceSlot"))
            ListFileFaces.Write(CsvSeparator)
            ListFileFaces.Write(Main_Form.Table_Players_2013.Rows(n2).Item("HairSlot"))
            ListFileFaces.Write(CsvSeparator)
            ListFileFaces.Write(Main_Form.Table_Players_2013.Rows(n2).Item("LinkingFace"))
            ListFileFaces.Write(CsvSeparator)
            ListFileFaces.Write(Main_Form.Table_Players_2013.Rows(n2).Item("LinkingHair"))
            ListFileFaces.Write(CsvSeparator)
            ListFileFaces.Write(Main_Form.Table_Players_2013.Rows(n2).Item("FaceMode"))
            ListFileFaces.Write(CsvSeparator)
            ListFileFaces.Write(Main_Form.Table_Players_2013.Rows(n2).Item("Activation"))
            ListFileFaces.Write(CsvSeparator)
            ListFileFaces.Write(Main_Form.Table_Players_2013.Rows(n2).Item("BootKitserver"))
            ' WriteLine with no argument ends the current row after the ninth field.
            ListFileFaces.WriteLine()

        Next n2
        ListFileFaces.Close()

    End Sub

    ''' <summary>
    ''' Writes a callname report in player order or team order, depending on
    ''' RadioButton_P_List_D_TXT. Each player's callname comes from Callnames.ini, looked up by the
    ''' text of that player's Commentaire column.
    ''' </summary>
    Private Sub ButtonListCallnames_Click(sender As Object, e As EventArgs) Handles ButtonListCallnames.Click

        If RadioButton_P_List_D_TXT.Checked Then

            Dim CheminFileCallnames As String
            If (Output_Directory = "") Then CheminFileCallnames = Application.StartupPath & "\Docs\Callnames_by_players.txt" Else CheminFileCallnames = Output_Directory & "\Callnames_by_players.txt"
            Dim ListFileCallnames As New IO.StreamWriter(CheminFileCallnames, False, System.Text.Encoding.Default)

            ListFileCallnames.WriteLine("# Callnames List" & vbNewLine & " ")
            ListFileCallnames.WriteLine("# " & My.Application.Info.Title.ToString())
            ListFileCallnames.WriteLine("# " & My.Application.Info.Version.ToString())
            ListFileCallnames.WriteLine("# " & Date.Now)

            ListFileCallnames.WriteLine("# Version OF : " & Version_DLC_OF)

            ListFileCallnames.WriteLine(" ")
            ListFileCallnames.WriteLine("Sort by player order")
            ListFileCallnames.WriteLine(" ")
            ListFileCallnames.WriteLine("# *******************************************")
            ' Three columns: the ID padded to 10, the name padded or cut to 23, then the callname
            ' unpadded. A 30-character name is shortened to its first 23 characters.
            ListFileCallnames.WriteLine(LSet("ID", 10) & LSet("Player Name", 23) & "Callname")
            ListFileCallnames.WriteLine("# *******************************************")
            ListFileCallnames.WriteLine(" ")

            ' This branch stops at NB_Players_Max - 1 rather than at the bounds used by the
            ' Players ID and Faces reports.
            For n2 = 0 To NB_Players_Max - 1
                ' LireINI3 is called once per line with section "Callnames" and the Commentaire
                ' text as key. The INI path is always under Application.StartupPath and does not
                ' follow Output_Directory.
                ListFileCallnames.WriteLine(LSet(Main_Form.Table_Players_2013.Rows(n2).Item("PlayerID"), 10) & LSet(Main_Form.Table_Players_2013.Rows(n2).Item("Nom"), 23) & LireINI3("Callnames", Main_Form.Table_Players_2013.Rows(n2).Item("Commentaire").ToString, Application.StartupPath & "\Callnames.ini"))
            Next n2

            ListFileCallnames.Close()

            If MessageBox.Show("File with Callnames sorted by players has been saved here :" & vbNewLine & vbNewLine & CheminFileCallnames & vbNewLine & vbNewLine & "Do you want to open it now ?", "Callnames list", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                Dim fich As New Process
                fich.StartInfo.FileName = CheminFileCallnames
                fich.Start()
            End If

        Else
            Dim CheminFileSortByTeam As String
            ' Team-order callname report. Its header has no Version OF line, unlike the
            ' player-order branch.
            If (Output_Directory = "") Then CheminFileSortByTeam = Application.StartupPath & "\Docs\Callnames_by_teams.txt" Else CheminFileSortByTeam = Output_Directory & "\Callnames_by_teams.txt"
            Dim ListFileSortByTeam As New IO.StreamWriter(CheminFileSortByTeam, False, System.Text.Encoding.Default)

            ListFileSortByTeam.WriteLine("# Callnames List" & vbNewLine & " ")
            ListFileSortByTeam.WriteLine("# " & My.Application.Info.Title.ToString())
            ListFileSortByTeam.WriteLine("# " & My.Application.Info.Version.ToString())
            ListFileSortByTeam.WriteLine("# " & Date.Now)

            ListFileSortByTeam.WriteLine(" ")
            ListFileSortByTeam.WriteLine("Sort by team")
            ListFileSortByTeam.WriteLine(" ")
            ListFileSortByTeam.WriteLine("# *******************************************")
            ListFileSortByTeam.WriteLine(LSet("ID", 10) & LSet("Player Name", 23) & "Callname")
            ListFileSortByTeam.WriteLine("# *******************************************")
            ListFileSortByTeam.WriteLine(" ")


            ' Reused for every team: the slot number and the player row read from it.
            Dim emplacement_relatif, res As Integer

            For index_team = 0 To 320
                ListFileSortByTeam.WriteLine(" ")
                ListFileSortByTeam.WriteLine("# " & index_team & " " & Main_Form.Table_Teams_2013.Rows(index_team).Item("TeamName1"))
                ListFileSortByTeam.WriteLine(" ")
                ' As in the Players ID list, this refill of TableFormationTmp_2013 must come
                ' before slots 0 to 31 are read, or the previous team's players would be listed.
                Teams_Form.ChargerTeamdansTableFormationTMP(index_team)

                For emplacement_relatif = 0 To 31
                    res = Main_Form.TableFormationTmp_2013.Rows(emplacement_relatif).Item("Index")
                    If res > 0 Then
                        ' The slot's Index selects the player row, and that row's Commentaire text
                        ' becomes the key for the same Callnames.ini lookup used in player order.
                        ListFileSortByTeam.WriteLine(LSet(Main_Form.Table_Players_2013.Rows(res).Item("PlayerID"), 10) & LSet(Main_Form.Table_Players_2013.Rows(res).Item("Nom"), 23) & LireINI3("Callnames", Main_Form.Table_Players_2013.Rows(res).Item("Commentaire").ToString, Application.StartupPath & "\Callnames.ini"))
                    End If
                Next
            Next

            ListFileSortByTeam.Close()

            If MessageBox.Show("File with Callnames sorted by teams has been saved here :" & vbNewLine & vbNewLine & CheminFileSortByTeam & vbNewLine & vbNewLine & "Do you want to open it now ?", "Callnames list", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                Dim fich As New Process
                fich.StartInfo.FileName = CheminFileSortByTeam
                fich.Start()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes a growth type report in player order or team order, depending on
    ''' RadioButton_P_List_D_TXT. Each player's TypedeProgression value is the key looked up in the
    ''' "GROWTH TYPE" section of Growth Types.ini.
    ''' </summary>
    Private Sub ButtonListGrowthType_Click(sender As Object, e As EventArgs) Handles ButtonListGrowthType.Click

        If RadioButton_P_List_D_TXT.Checked Then

            Dim CheminFileGrowthType As String
            If (Output_Directory = "") Then CheminFileGrowthType = Application.StartupPath & "\Docs\GrowthType_by_players.txt" Else CheminFileGrowthType = Output_Directory & "\GrowthType_by_players.txt"
            Dim ListFileTypeProgress As New IO.StreamWriter(CheminFileGrowthType, False, System.Text.Encoding.Default)

            ListFileTypeProgress.WriteLine("# Growth Type List" & vbNewLine & " ")
            ListFileTypeProgress.WriteLine("# " & My.Application.Info.Title.ToString())
            ListFileTypeProgress.WriteLine("# " & My.Application.Info.Version.ToString())
            ListFileTypeProgress.WriteLine("# " & Date.Now)

            ListFileTypeProgress.WriteLine("# Version OF : " & Version_DLC_OF)

            ListFileTypeProgress.WriteLine(" ")
            ListFileTypeProgress.WriteLine("Sort by player order")
            ListFileTypeProgress.WriteLine(" ")
            ListFileTypeProgress.WriteLine("# *******************************************")
            ' Same layout as the callname report: ID in 10 characters, name in 23, then the
            ' looked-up text.
            ListFileTypeProgress.WriteLine(LSet("ID", 10) & LSet("Player Name", 23) & "Growth Type")
            ListFileTypeProgress.WriteLine("# *******************************************")
            ListFileTypeProgress.WriteLine(" ")

            For n2 = 0 To NB_Players_Max - 1
                ' This lookup goes through LireINI, not LireINI3. The TypedeProgression value is
                ' converted to text to form the key, and the INI file is read from the startup
                ' folder.
                ListFileTypeProgress.WriteLine(LSet(Main_Form.Table_Players_2013.Rows(n2).Item("PlayerID"), 10) & LSet(Main_Form.Table_Players_2013.Rows(n2).Item("Nom"), 23) & LireINI("GROWTH TYPE", Main_Form.Table_Players_2013.Rows(n2).Item("TypedeProgression").ToString, Application.StartupPath & "\Growth Types.ini"))
            Next n2

            ListFileTypeProgress.Close()

            If MessageBox.Show("File with Growth Type sorted by players has been saved here :" & vbNewLine & vbNewLine & CheminFileGrowthType & vbNewLine & vbNewLine & "Do you want to open it now ?", "Growth Type list", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                Dim fich As New Process
                fich.StartInfo.FileName = CheminFileGrowthType
                fich.Start()
            End If

        Else
            Dim CheminFileSortByTeam As String
            ' Team-order growth type report. As in the callname team report, its header has no
            ' Version OF line.
            If (Output_Directory = "") Then CheminFileSortByTeam = Application.StartupPath & "\Docs\GrowthType_by_teams.txt" Else CheminFileSortByTeam = Output_Directory & "\GrowthType_by_teams.txt"
            Dim ListFileSortByTeam As New IO.StreamWriter(CheminFileSortByTeam, False, System.Text.Encoding.Default)

            ListFileSortByTeam.WriteLine("# Growth Type List" & vbNewLine & " ")
            ListFileSortByTeam.WriteLine("# " & My.Application.Info.Title.ToString())
            ListFileSortByTeam.WriteLine("# " & My.Application.Info.Version.ToString())
            ListFileSortByTeam.WriteLine("# " & Date.Now)

            ListFileSortByTeam.WriteLine(" ")
            ListFileSortByTeam.WriteLine("Sort by team")
            ListFileSortByTeam.WriteLine(" ")
            ListFileSortByTeam.WriteLine("# *******************************************")
            ListFileSortByTeam.WriteLine(LSet("ID", 10) & LSet("Player Name", 23) & "Growth Type")
            ListFileSortByTeam.WriteLine("# *******************************************")
            ListFileSortByTeam.WriteLine(" ")


            Dim emplacement_relatif, res As Integer

            For index_team = 0 To 320
                ListFileSortByTeam.WriteLine(" ")
                ListFileSortByTeam.WriteLine("# " & index_team & " " & Main_Form.Table_Teams_2013.Rows(index_team).Item("TeamName1"))
                ListFileSortByTeam.WriteLine(" ")
                ' Loads the current team's slots into TableFormationTmp_2013. The slot loop that
                ' follows depends on this call having run first.
                Teams_Form.ChargerTeamdansTableFormationTMP(index_team)

                For emplacement_relatif = 0 To 31
                    res = Main_Form.TableFormationTmp_2013.Rows(emplacement_relatif).Item("Index")
                    If res > 0 Then
                        ' Same lookup as in player order, but for the player row named by the
                        ' slot's Index.
                        ListFileSortByTeam.WriteLine(LSet(Main_Form.Table_Players_2013.Rows(res).Item("PlayerID"), 10) & LSet(Main_Form.Table_Players_2013.Rows(res).Item("Nom"), 23) & LireINI("GROWTH TYPE", Main_Form.Table_Players_2013.Rows(res).Item("TypedeProgression").ToString, Application.StartupPath & "\Growth Types.ini"))
                    End If
                Next
            Next

            ListFileSortByTeam.Close()

            If MessageBox.Show("File with Growth Type sorted by teams has been saved here :" & vbNewLine & vbNewLine & CheminFileSortByTeam & vbNewLine & vbNewLine & "Do you want to open it now ?", "Growth Type list", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                Dim fich As New Process
                fich.StartInfo.FileName = CheminFileSortByTeam
                fich.Start()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes Teams_ID.txt listing team rows 0 to 399 in table order. The radio buttons are
    ''' ignored, and the file ends with the usual open prompt.
    ''' </summary>
    Private Sub ButtonCreateListTeamsID_Click(sender As Object, e As EventArgs) Handles ButtonCreateListTeamsID.Click

        Dim cheminfile As String
        If (Output_Directory = "") Then cheminfile = Application.StartupPath & "\Docs\Teams_ID.txt" Else cheminfile = Output_Directory & "\Teams_ID.txt"
        Dim ListFile As New IO.StreamWriter(cheminfile, False, System.Text.Encoding.Default)

        ListFile.WriteLine("# Teams ID List" & vbNewLine & " ")
        ListFile.WriteLine("# " & My.Application.Info.Title.ToString)
        ListFile.WriteLine("# " & My.Application.Info.Version.ToString)
        ListFile.WriteLine("# " & Date.Now)


        ListFile.WriteLine("# Version OF : " & Version_DLC_OF)


        ListFile.WriteLine(" ")
        ListFile.WriteLine("# *******************************************")
        ' The ID column is six characters wide here, narrower than the ten used for players.
        ListFile.WriteLine(LSet("ID", 6) & "Team Name")
        ListFile.WriteLine("# *******************************************")
        ListFile.WriteLine(" ")
        For n = 0 To 399
            ' LSet(n, 6) turns the integer loop index into a six-character field; team 42 gives
            ' "42" plus four spaces. The ID shown is therefore the row position, not a stored
            ' column value.
            ListFile.WriteLine(LSet(n, 6) & Main_Form.Table_Teams_2013.Rows(n).Item("TeamName1"))
        Next n

        ListFile.Close()

        If MessageBox.Show("File with Teams ID list has been saved here :" & vbNewLine & vbNewLine & cheminfile & vbNewLine & vbNewLine & "Do you want to open it now ?", "Teams ID list", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
            Dim fich As New Process
            fich.StartInfo.FileName = cheminfile
            fich.Start()
        End If

    End Sub

    ''' <summary>
    ''' Writes Teams_Squads.txt covering team rows 0 to 399. Each team gets a heading and a dashed
    ''' line, then one line per filled slot with position, number and name.
    ''' </summary>
    Private Sub ButtonCreateListTeamSquad_Click(sender As Object, e As EventArgs) Handles ButtonCreateListTeamSquad.Click

        Dim cheminfile As String
        If (Output_Directory = "") Then cheminfile = Application.StartupPath & "\Docs\Teams_Squads.txt" Else cheminfile = Output_Directory & "\Teams_Squads.txt"
        Dim ListFile As New IO.StreamWriter(cheminfile, False, System.Text.Encoding.Default)

        ListFile.WriteLine("# Teams Squads List" & vbNewLine & " ")
        ListFile.WriteLine("# " & My.Application.Info.Title.ToString)
        ListFile.WriteLine("# " & My.Application.Info.Version.ToString)
        ListFile.WriteLine("# " & Date.Now)

        ListFile.WriteLine("# Version OF : " & Version_DLC_OF)

        ListFile.WriteLine(" ")
        ListFile.WriteLine("# *******************************************")
        ListFile.WriteLine("Position  Number  Player Name")
        ListFile.WriteLine("# *******************************************")
        ListFile.WriteLine(" ")

        For index = 0 To 399
            ListFile.WriteLine(" ")
            ListFile.WriteLine("# " & index & " " & Main_Form.Table_Teams_2013.Rows(index).Item("TeamName1"))
            ListFile.WriteLine("----------------")
            ' Fills Main_Form.TableFormationTmp_2013, not TableFormationListPlayer, for this team. Rows 0
            ' to 31 are read right after, so the call must come first.
            Teams_Form.ChargerTeamdansTableFormationTMP(index)
            ' Slots 0 to 31 of the freshly loaded team are scanned in slot order, so players
            ' appear in the order the formation table holds them.
            For x = 0 To 31

                ' The slot's Index is read into an Integer. A positive value is the row of
                ' Table_Players_2013 for this slot.
                Dim TMP_Index_Joueur_Dans_TableFormationTMP As Integer = Main_Form.TableFormationTmp_2013.Rows(x).Item("Index")
                If TMP_Index_Joueur_Dans_TableFormationTMP > 0 Then
                    ' The position comes from the player's own row and the number from slot row x
                    ' of the formation table, so the number belongs to this team's slot rather
                    ' than to the player row. Both fields are padded or cut to five characters.
                    ListFile.WriteLine(LSet(Main_Form.Table_Players_2013.Rows(TMP_Index_Joueur_Dans_TableFormationTMP).Item("PositionEnregistree"), 5) & LSet(Main_Form.TableFormationTmp_2013.Rows(x).Item("N°"), 5) & Main_Form.Table_Players_2013.Rows(TMP_Index_Joueur_Dans_TableFormationTMP).Item("Nom"))
                End If
            Next
        Next

        ListFile.Close()

        If MessageBox.Show("File with Teams Squads List has been saved here :" & vbNewLine & vbNewLine & cheminfile & vbNewLine & vbNewLine & "Do you want to open it now ?", "Players ID list", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
            Dim fich As New Process
            fich.StartInfo.FileName = cheminfile
            fich.Start()
        End If
    End Sub

    ''' <summary>
    ''' Shows the checked choice in bold. The 8-point Microsoft Sans Serif font is rebuilt in either
    ''' state, so only the style changes.
    ''' </summary>
    Private Sub RadioButton_P_List_D_TXT_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_P_List_D_TXT.CheckedChanged
        If RadioButton_P_List_D_TXT.Checked Then
            RadioButton_P_List_D_TXT.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
        Else
            RadioButton_P_List_D_TXT.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
    End Sub

    ''' <summary>
    ''' Same restyling for the other radio button. It has no effect on which report is written,
    ''' because the report handlers test only RadioButton_P_List_D_TXT.
    ''' </summary>
    Private Sub RadioButton_P_List_D_CSV_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_P_List_D_CSV.CheckedChanged
        If RadioButton_P_List_D_CSV.Checked Then
            RadioButton_P_List_D_CSV.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
        Else
            RadioButton_P_List_D_CSV.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
    End Sub

End Class

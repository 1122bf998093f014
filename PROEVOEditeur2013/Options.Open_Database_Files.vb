Partial Public Class Options
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each database button follows the same steps: point the dialog at the expected file, let the
    ''' user pick it, store the path, then rerun the file checks.
    ''' </summary>
    Private Sub Button_Open_Teams_Locations_DB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Teams_Locations_DB.Click
        ' Plain concatenation with no separator, so Path_Kitserver_Img must end with a path
        ' separator for the result to name a folder inside it.
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & DataBase_IMG_Name_2013
        ' The title joins "unnamed" directly onto the expected name. With a name constant N and an
        ' image name I, it reads "Open unnamedN file from I [Teams Locations datas]". Only the
        ' bracketed label is literal text specific to this button.
        OpenFileDialog1.Title = "Open unnamed" & Teams_Location_DB_Filename_2013 & " file from " & DataBase_IMG_Name_2013 & " [Teams Locations datas]"
        ' Pre-fills the name box with the expected file name as a suggestion. The user may pick
        ' any other file.
        OpenFileDialog1.FileName = "unnamed" & Teams_Location_DB_Filename_2013
        ' Filter entries come in description|pattern pairs. The first pair is the default and
        ' lists only files whose names end with the expected name. The second pair lets the user
        ' pick a renamed copy.
        OpenFileDialog1.Filter = "database file (*" & Teams_Location_DB_Filename_2013 & ")|*" & Teams_Location_DB_Filename_2013 & "|All files (*.*)|*.*"

        ' On Cancel the stored path stays as it was and TestFiles is skipped. Any other result is
        ' taken as a chosen file.
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

        ' Stored before TestFiles so the checks run against the newly chosen path.
        Path_Teams_Location_Data_DB = OpenFileDialog1.FileName
        ' TestFiles takes no argument, so it can only see the new choice through the path field
        ' set just above. Swapping these two lines would run the checks against the previous path.
        TestFiles()

    End Sub

''' <summary>
''' OpenFileDialog1 is one component shared by every handler, so each handler resets
''' InitialDirectory, Title, FileName and Filter before showing it. Leaving one out would reuse
''' whatever the last button set.
''' </summary>
Private Sub Button_Open_Nationalities_DB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Nationalities_DB.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & DataBase_IMG_Name_2013
        ' Compared with the teams locations handler, only the name constant and the bracketed
        ' label change. The starting folder and the "unnamed" prefix are the same for every _2013
        ' database button.
        OpenFileDialog1.Title = "Open unnamed" & Nationalities_DB_Filename_2013 & " file from " & DataBase_IMG_Name_2013 & " [Nationalities datas]"
        ' Resetting FileName matters because after an earlier pick it holds that file's full path.
        ' Without this line the name box would suggest the file last chosen through another
        ' button.
        OpenFileDialog1.FileName = "unnamed" & Nationalities_DB_Filename_2013
        ' With a name constant N, the string becomes "database file (*N)|*N|All files (*.*)|*.*".
        ' Split on the bar, that gives four segments, read as two description and pattern pairs.
        OpenFileDialog1.Filter = "database file (*" & Nationalities_DB_Filename_2013 & ")|*" & Nationalities_DB_Filename_2013 & "|All files (*.*)|*.*"

        ' ShowDialog is modal, so the handler waits here until the user closes the dialog. Nothing
        ' after this line runs while it is open.
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

        ' FileName returns the full path of the chosen file, folder included, so the stored value
        ' does not depend on InitialDirectory or on the current directory.
        Path_Nationalities_Data_DB = OpenFileDialog1.FileName
        TestFiles()

    End Sub

''' <summary>
''' Writes Path_Nationalities_Groups_DB, a different field from the plain nationalities handler, so
''' choosing one of the two files leaves the other path as it was.
''' </summary>
Private Sub Button_Open_Nationalities_Groups_DB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Nationalities_Groups_DB.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & DataBase_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Nationalities_Groups_DB_Filename_2013 & " file from " & DataBase_IMG_Name_2013 & " [Nationalities Groups datas]"
        OpenFileDialog1.FileName = "unnamed" & Nationalities_Groups_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Nationalities_Groups_DB_Filename_2013 & ")|*" & Nationalities_Groups_DB_Filename_2013 & "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

        ' Each handler here assigns exactly one path field, so a pick through this button cannot
        ' alter any other stored database path.
        Path_Nationalities_Groups_DB = OpenFileDialog1.FileName
        TestFiles()

    End Sub

''' <summary>
''' Shares the "[Players datas]" label with the players CLB handler further down. The two differ
''' only in the name constant and in the field they write.
''' </summary>
Private Sub Button_Open_Players_DB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Players_DB.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & DataBase_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Players_DB_Filename_2013 & " file from " & DataBase_IMG_Name_2013 & " [Players datas]"
        OpenFileDialog1.FileName = "unnamed" & Players_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Players_DB_Filename_2013 & ")|*" & Players_DB_Filename_2013 & "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

        ' Overwrites any earlier value with no check on the file's content. Whatever validation
        ' exists is left to TestFiles on the next line.
        Path_Players_Data_DB = OpenFileDialog1.FileName
        TestFiles()

    End Sub

''' <summary>
''' Same steps with Boots_DB_Filename_2013. The result goes to Path_Boots_Data_DB.
''' </summary>
Private Sub Button_Open_Boots_DB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Boots_DB.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & DataBase_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Boots_DB_Filename_2013 & " file from " & DataBase_IMG_Name_2013 & " [Boots datas]"
        OpenFileDialog1.FileName = "unnamed" & Boots_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Boots_DB_Filename_2013 & ")|*" & Boots_DB_Filename_2013 & "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Path_Boots_Data_DB = OpenFileDialog1.FileName
        TestFiles()

    End Sub

''' <summary>
''' Same steps with Formations_DB_Filename_2013. The result goes to Path_Formations_Data_DB, which
''' the formations CLB button never writes.
''' </summary>
Private Sub Button_Open_Formations_DB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Formations_DB.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & DataBase_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Formations_DB_Filename_2013 & " file from " & DataBase_IMG_Name_2013 & " [Formations datas]"
        OpenFileDialog1.FileName = "unnamed" & Formations_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Formations_DB_Filename_2013 & ")|*" & Formations_DB_Filename_2013 & "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Path_Formations_Data_DB = OpenFileDialog1.FileName
        TestFiles()

    End Sub

''' <summary>
''' The constant is spelled Teams_Names while the target field is spelled TeamsNames. Search for
''' both forms when tracing where this path is used.
''' </summary>
Private Sub Button_Open_TeamsNames_DB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_TeamsNames_DB.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & DataBase_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Teams_Names_DB_Filename_2013 & " file from " & DataBase_IMG_Name_2013 & " [Teams Names datas]"
        OpenFileDialog1.FileName = "unnamed" & Teams_Names_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Teams_Names_DB_Filename_2013 & ")|*" & Teams_Names_DB_Filename_2013 & "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Path_TeamsNames_Data_DB = OpenFileDialog1.FileName
        TestFiles()

    End Sub

''' <summary>
''' Uses the same "[Teams Names datas]" title label as the teams names button. Only the name
''' constant and the target field Path_Rosters_Data_DB tell these two handlers apart.
''' </summary>
Private Sub Button_Open_Rosters_DB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Rosters_DB.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & DataBase_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Rosters_DB_Filename_2013 & " file from " & DataBase_IMG_Name_2013 & " [Teams Names datas]"
        OpenFileDialog1.FileName = "unnamed" & Rosters_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Rosters_DB_Filename_2013 & ")|*" & Rosters_DB_Filename_2013 & "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

        ' Stored before TestFiles for the same reason as in the first handler, so the checks see
        ' the roster file just chosen.
        Path_Rosters_Data_DB = OpenFileDialog1.FileName
        TestFiles()

    End Sub

''' <summary>
''' Same steps with Teams_DB_Filename_2013. The result goes to Path_Teams_Data_DB, distinct from
''' Path_TeamsNames_Data_DB.
''' </summary>
Private Sub Button_Open_Teams_Data_DB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Teams_Data_DB.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & DataBase_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Teams_DB_Filename_2013 & " file from " & DataBase_IMG_Name_2013 & " [Teams Names datas]"
        OpenFileDialog1.FileName = "unnamed" & Teams_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Teams_DB_Filename_2013 & ")|*" & Teams_DB_Filename_2013 & "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Path_Teams_Data_DB = OpenFileDialog1.FileName
        TestFiles()

    End Sub

''' <summary>
''' Same steps with Leagues_DB_Filename_2013. The result goes to Path_Leagues_Data_DB.
''' </summary>
Private Sub Button_Open_Leagues_DB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Leagues_DB.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & DataBase_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Leagues_DB_Filename_2013 & " file from " & DataBase_IMG_Name_2013 & " [Teams Names datas]"
        OpenFileDialog1.FileName = "unnamed" & Leagues_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Leagues_DB_Filename_2013 & ")|*" & Leagues_DB_Filename_2013 & "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Path_Leagues_Data_DB = OpenFileDialog1.FileName
        TestFiles()

    End Sub

''' <summary>
''' Same steps with Kits_DB_Filename_2013. The result goes to Path_Kits_Data_DB, a separate field
''' from the CLB kits path and the DLC CL kits path.
''' </summary>
Private Sub Button_Open_Kits_DB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Kits_DB.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & DataBase_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Kits_DB_Filename_2013 & " file from " & DataBase_IMG_Name_2013 & " [Teams Names datas]"
        OpenFileDialog1.FileName = "unnamed" & Kits_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Kits_DB_Filename_2013 & ")|*" & Kits_DB_Filename_2013 & "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Path_Kits_Data_DB = OpenFileDialog1.FileName
        TestFiles()

    End Sub

''' <summary>
''' Builds the dialog exactly like the database buttons, starting in the same database image folder,
''' but with Flags_128_Filename_2013 as the expected name.
''' </summary>
Private Sub Button_Open_Flags_128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Flags_128.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & DataBase_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Flags_128_Filename_2013 & " file from " & DataBase_IMG_Name_2013 & " [Teams Names datas]"
        OpenFileDialog1.FileName = "unnamed" & Flags_128_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Flags_128_Filename_2013 & ")|*" & Flags_128_Filename_2013 & "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

        ' The flags file goes into Path_Flags_128_File but still passes through the same database
        ' style filter as the other buttons.
        Path_Flags_128_File = OpenFileDialog1.FileName
        ' Runs the same TestFiles as the database buttons, so choosing the flags file rechecks
        ' through the same routine.
        TestFiles()

    End Sub

''' <summary>
''' The CLB handlers mirror the ones above but write to the separate _CLB_ path variables, so
''' picking one never changes the matching non-CLB path.
''' </summary>
Private Sub Button_Open_Players_CLB_DB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Players_CLB_DB.Click
        ' Starts in the same database image folder as the non-CLB buttons. Both kinds of file are
        ' browsed in one place and told apart only by the name constant.
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & DataBase_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Players_CLB_DB_Filename_2013 & " file from " & DataBase_IMG_Name_2013 & " [Players datas]"
        OpenFileDialog1.FileName = "unnamed" & Players_CLB_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Players_CLB_DB_Filename_2013 & ")|*" & Players_CLB_DB_Filename_2013 & "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

        ' Only the _CLB_ field is written here. Path_Players_Data_DB keeps its earlier value.
        Path_Players_CLB_Data_DB = OpenFileDialog1.FileName
        TestFiles()

    End Sub

''' <summary>
''' Same steps with Formations_CLB_DB_Filename_2013. The result goes to Path_Formations_CLB_Data_DB.
''' </summary>
Private Sub Button_Open_Formations_CLB_DB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Formations_CLB_DB.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & DataBase_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Formations_CLB_DB_Filename_2013 & " file from " & DataBase_IMG_Name_2013 & " [Formations datas]"
        OpenFileDialog1.FileName = "unnamed" & Formations_CLB_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Formations_CLB_DB_Filename_2013 & ")|*" & Formations_CLB_DB_Filename_2013 & "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Path_Formations_CLB_Data_DB = OpenFileDialog1.FileName
        TestFiles()

    End Sub

''' <summary>
''' Same steps with Teams_Names_CLB_DB_Filename_2013. The result goes to
''' Path_TeamsNames_CLB_Data_DB.
''' </summary>
Private Sub Button_Open_TeamsNames_CLB_DB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_TeamsNames_CLB_DB.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & DataBase_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Teams_Names_CLB_DB_Filename_2013 & " file from " & DataBase_IMG_Name_2013 & " [Teams Names datas]"
        OpenFileDialog1.FileName = "unnamed" & Teams_Names_CLB_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Teams_Names_CLB_DB_Filename_2013 & ")|*" & Teams_Names_CLB_DB_Filename_2013 & "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Path_TeamsNames_CLB_Data_DB = OpenFileDialog1.FileName
        TestFiles()

    End Sub

''' <summary>
''' Same steps with Rosters_CLB_DB_Filename_2013. The result goes to Path_Rosters_CLB_Data_DB.
''' </summary>
Private Sub Button_Open_Rosters_CLB_DB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Rosters_CLB_DB.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & DataBase_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Rosters_CLB_DB_Filename_2013 & " file from " & DataBase_IMG_Name_2013 & " [Teams Names datas]"
        OpenFileDialog1.FileName = "unnamed" & Rosters_CLB_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Rosters_CLB_DB_Filename_2013 & ")|*" & Rosters_CLB_DB_Filename_2013 & "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Path_Rosters_CLB_Data_DB = OpenFileDialog1.FileName
        TestFiles()

    End Sub

''' <summary>
''' Same steps with Teams_CLB_DB_Filename_2013. The result goes to Path_Teams_CLB_Data_DB.
''' </summary>
Private Sub Button_Open_Teams_Data_CLB_DB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Teams_Data_CLB_DB.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & DataBase_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Teams_CLB_DB_Filename_2013 & " file from " & DataBase_IMG_Name_2013 & " [Teams Names datas]"
        OpenFileDialog1.FileName = "unnamed" & Teams_CLB_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Teams_CLB_DB_Filename_2013 & ")|*" & Teams_CLB_DB_Filename_2013 & "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Path_Teams_CLB_Data_DB = OpenFileDialog1.FileName
        TestFiles()

    End Sub

''' <summary>
''' Same steps with Leagues_CLB_DB_Filename_2013. The result goes to Path_Leagues_CLB_Data_DB.
''' </summary>
Private Sub Button_Open_Leagues_CLB_DB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Leagues_CLB_DB.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & DataBase_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Leagues_CLB_DB_Filename_2013 & " file from " & DataBase_IMG_Name_2013 & " [Teams Names datas]"
        OpenFileDialog1.FileName = "unnamed" & Leagues_CLB_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Leagues_CLB_DB_Filename_2013 & ")|*" & Leagues_CLB_DB_Filename_2013 & "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Path_Leagues_CLB_Data_DB = OpenFileDialog1.FileName
        TestFiles()

    End Sub

''' <summary>
''' Same steps with Kits_CLB_DB_Filename_2013. The result goes to Path_Kits_CLB_Data_DB.
''' </summary>
Private Sub Button_Open_Kits_CLB_DB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_Kits_CLB_DB.Click
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & DataBase_IMG_Name_2013
        OpenFileDialog1.Title = "Open unnamed" & Kits_CLB_DB_Filename_2013 & " file from " & DataBase_IMG_Name_2013 & " [Teams Names datas]"
        OpenFileDialog1.FileName = "unnamed" & Kits_CLB_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Kits_CLB_DB_Filename_2013 & ")|*" & Kits_CLB_DB_Filename_2013 & "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Path_Kits_CLB_Data_DB = OpenFileDialog1.FileName
        TestFiles()

    End Sub

''' <summary>
''' Both branches store into Path_Nb_Players_Data_DB, so the last pick wins whichever source it came
''' from. The version text only decides where the dialog starts and which name it proposes.
''' </summary>
Private Sub BtnLoad_Nb_Players_Data_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnLoad_Nb_Players_Data.Click
        ' The raw box text picks the source. "0.00" gives the DataBase_IMG_Name folder with
        ' Nb_Players_DB_Filename. Any other text, such as "1.00" or an empty box, gives the extra
        ' DLC folder with Extra_DLC_Nb_Players_DB_Filename.
        Select Case TextBox_OF_Version.Text
            ' Compared as text, so "0.0" or "0.00 " falls through to Case Else.
            Case Is = "0.00"
                ' This branch uses DataBase_IMG_Name, not the _2013 name used by the database
                ' buttons above.
                OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & DataBase_IMG_Name
                ' Unlike the _2013 titles, this one reads "Select your ... in" and has no
                ' bracketed label. It also uses the constants without the _2013 suffix.
                OpenFileDialog1.Title = "Select your unnamed" & Nb_Players_DB_Filename & " file in " & DataBase_IMG_Name
                OpenFileDialog1.FileName = "unnamed" & Nb_Players_DB_Filename
                ' Only .bin files are listed. Unlike the database buttons, there is no All files
                ' entry, so a file with another extension cannot be chosen.
                OpenFileDialog1.Filter = "(*.bin)|*.bin"

                ' Exit Sub leaves the whole handler, so the TestFiles call after End Select does
                ' not run on cancel.
                If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

                ' Written inside the branch, after the cancel check, so the path changes only when
                ' a file was actually chosen from this source.
                Path_Nb_Players_Data_DB = OpenFileDialog1.FileName
            Case Else
                ' Path_Kitserver_Extra_DLC_Folder is used as it stands, with no image name
                ' appended, unlike the other branch.
                OpenFileDialog1.InitialDirectory = Path_Kitserver_Extra_DLC_Folder
                ' The title names Extra_DLC_IMG_Name while the starting folder comes from
                ' Path_Kitserver_Extra_DLC_Folder. The two values are held in separate fields.
                OpenFileDialog1.Title = "Select your unnamed" & Extra_DLC_Nb_Players_DB_Filename & " file in " & Extra_DLC_IMG_Name
                OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Nb_Players_DB_Filename
                ' Same .bin-only filter as the other branch, so only .bin files can be chosen
                ' whatever the version text says.
                OpenFileDialog1.Filter = "(*.bin)|*.bin"

                ' Cancel exits before the assignment below, so Path_Nb_Players_Data_DB keeps any
                ' earlier value from either branch.
                If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

                Path_Nb_Players_Data_DB = OpenFileDialog1.FileName
        End Select

        ' Reached only after a file was chosen in one of the two branches.
        TestFiles()
    End Sub

    ''' <summary>
    ''' Same rules as the player count handler: exactly "0.00" selects the database image, anything
    ''' else the extra DLC folder, and both branches write the one Path_Locked_Players_Data_DB.
    ''' </summary>
    Private Sub BtnLoad_Locked_Players_Data_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnLoad_Locked_Players_Data.Click
        ' Same text test as the player count handler, so for a given version text both buttons
        ' start from the same source.
        Select Case TextBox_OF_Version.Text
            Case Is = "0.00"
                OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & DataBase_IMG_Name
                ' Uses Locked_Players_DB_Filename both in the title and in the suggested name
                ' below. The two stay consistent as long as only that constant is changed.
                OpenFileDialog1.Title = "Select your unnamed" & Locked_Players_DB_Filename & " file in " & DataBase_IMG_Name
                OpenFileDialog1.FileName = "unnamed" & Locked_Players_DB_Filename
                OpenFileDialog1.Filter = "(*.bin)|*.bin"

                If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

                ' Shares its target with the Case Else branch. A later pick from the other source
                ' replaces this one.
                Path_Locked_Players_Data_DB = OpenFileDialog1.FileName
            Case Else
                OpenFileDialog1.InitialDirectory = Path_Kitserver_Extra_DLC_Folder
                ' The DLC branch swaps in Extra_DLC_Locked_Players_DB_Filename. The folder and
                ' image name match the player count handler's DLC branch.
                OpenFileDialog1.Title = "Select your unnamed" & Extra_DLC_Locked_Players_DB_Filename & " file in " & Extra_DLC_IMG_Name
                OpenFileDialog1.FileName = "unnamed" & Extra_DLC_Locked_Players_DB_Filename
                OpenFileDialog1.Filter = "(*.bin)|*.bin"

                ' Exits the whole handler, so both the assignment and the TestFiles call below are
                ' skipped on cancel.
                If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

                Path_Locked_Players_Data_DB = OpenFileDialog1.FileName
        End Select

        ' Placed after End Select so a single call covers both branches. It is reached only when
        ' one of them stored a path.
        TestFiles()
    End Sub

    Private Sub Button_Open_CL_Kits_DB_DLC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_CL_Kits_DB_DLC.Click
        ' This button starts in the extra DLC image folder rather than the database image, and
        ' stores into the DLC path variable.
        OpenFileDialog1.InitialDirectory = Path_Kitserver_Img & Extra_DLC_IMG_Name_2013
        ' The bracketed label "[CL Kits datas]" appears only on this button. It lets the user tell
        ' it apart from the kits and kits CLB dialogs.
        OpenFileDialog1.Title = "Open unnamed" & Extra_DLC_CL_Kits_DB_Filename_2013 & " file from " & Extra_DLC_IMG_Name_2013 & " [CL Kits datas]"
        OpenFileDialog1.FileName = "unnamed" & Extra_DLC_CL_Kits_DB_Filename_2013
        ' Keeps the All files entry, unlike the two .bin-only handlers above, so a renamed copy of
        ' this file can still be picked.
        OpenFileDialog1.Filter = "database file (*" & Extra_DLC_CL_Kits_DB_Filename_2013 & ")|*" & Extra_DLC_CL_Kits_DB_Filename_2013 & "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

        ' Only Path_Extra_DLC_CL_Kits_Data_DB is written. Path_Kits_Data_DB and
        ' Path_Kits_CLB_Data_DB are left as they were.
        Path_Extra_DLC_CL_Kits_Data_DB = OpenFileDialog1.FileName
        ' Runs the same checks as every other button once the DLC path is stored.
        TestFiles()

    End Sub

End Class

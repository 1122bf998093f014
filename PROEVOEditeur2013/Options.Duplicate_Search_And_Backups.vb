Imports System.IO
Imports System.Text
Imports System.Windows.Forms.DataVisualization.Charting
Imports PROEVOEditeur2013.ModuleBase
Imports PROEVOEditeur2013.Parametres_Generaux
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Partial Public Class Options
    Inherits System.Windows.Forms.Form

#Region "Options Recherche Joueur"
    ''' <summary>
    ''' Each search box sets its global search flag, and it shows the enabled state with a bold
    ''' font. Unticking the box restores the form's font.
    ''' </summary>
    Private Sub CheckBoxName_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxName.CheckedChanged
        ' When ticked, the box gets a new bold Arial 9 font and Search_Name_Option becomes True.
        ' Unticking sets the form's own font back and the flag to False, so the font always
        ' matches the flag.
        If CheckBoxName.Checked Then
            CheckBoxName.Font = New Font("Arial", 9, FontStyle.Bold)
            Search_Name_Option = True
        Else
            CheckBoxName.Font = Me.Font
            Search_Name_Option = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the name box, driving Search_Nationality_Option.
    ''' </summary>
    Private Sub CheckBoxNationality_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNationality.CheckedChanged
        If CheckBoxNationality.Checked Then
            CheckBoxNationality.Font = New Font("Arial", 9, FontStyle.Bold)
            Search_Nationality_Option = True
        Else
            CheckBoxNationality.Font = Me.Font
            Search_Nationality_Option = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the name box, driving Search_Age_Option.
    ''' </summary>
    Private Sub CheckBoxAge_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAge.CheckedChanged
        If CheckBoxAge.Checked Then
            CheckBoxAge.Font = New Font("Arial", 9, FontStyle.Bold)
            Search_Age_Option = True
        Else
            CheckBoxAge.Font = Me.Font
            Search_Age_Option = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the name box, driving Search_Height_Option.
    ''' </summary>
    Private Sub CheckBoxHeight_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxHeight.CheckedChanged
        If CheckBoxHeight.Checked Then
            CheckBoxHeight.Font = New Font("Arial", 9, FontStyle.Bold)
            Search_Height_Option = True
        Else
            CheckBoxHeight.Font = Me.Font
            Search_Height_Option = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the name box, driving Search_Weight_Option.
    ''' </summary>
    Private Sub CheckBoxWeight_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxWeight.CheckedChanged
        If CheckBoxWeight.Checked Then
            CheckBoxWeight.Font = New Font("Arial", 9, FontStyle.Bold)
            Search_Weight_Option = True
        Else
            CheckBoxWeight.Font = Me.Font
            Search_Weight_Option = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the name box, driving Search_Position_Option.
    ''' </summary>
    Private Sub CheckBoxPosition_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPosition.CheckedChanged
        If CheckBoxPosition.Checked Then
            CheckBoxPosition.Font = New Font("Arial", 9, FontStyle.Bold)
            Search_Position_Option = True
        Else
            CheckBoxPosition.Font = Me.Font
            Search_Position_Option = False
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Refreshes the backup list for whichever profile is now selected.
    ''' </summary>
    Private Sub ComboBoxProfilesBackup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxProfilesBackup.SelectedIndexChanged
        ' The & operator treats Nothing as empty text. With no profile selected, the pattern that
        ' Load_Backups builds starts with the underscore and date part only.
        Load_Backups(CStr(ComboBoxProfilesBackup.SelectedItem))
    End Sub

    ''' <summary>
    ''' Builds one backup in a fixed order. It checks that a profile is chosen and that at least one
    ''' file box is ticked, creates a folder named from the profile and the current time, and copies
    ''' each ticked file into it. It then writes SaveInfo.txt describing the copies and refreshes
    ''' the backup list. Nothing is written when either check fails.
    ''' </summary>
    Private Sub BtnCreateBackup_Click(sender As Object, e As EventArgs) Handles BtnCreateBackup.Click
        ' An empty selection (Nothing) also equals "" in this comparison, so having no profile
        ' selected shows the message too.
        If ComboBoxProfilesBackup.SelectedItem = "" Then
            ' Nothing is created here; the handler ends after the message.
            MsgBox("Add a profile before !")
        Else
            ' Every file box counts here. The message shows only when no box is ticked.
            If CheckBoxbackup_OF.Checked = False And CheckBox_backup_un1.Checked = False And CheckBox3.Checked = False And CheckBox_backup_un4.Checked = False And CheckBox_backup_un6.Checked = False And CheckBox_backup_un7.Checked = False And CheckBox_backup_un9.Checked = False And CheckBox_backup_un10.Checked = False And CheckBox_backup_un11.Checked = False And CheckBox_backup_un12.Checked = False And CheckBox_backup_un13.Checked = False And CheckBoxMapFaces.Checked = False And CheckBoxMapBoots.Checked = False And CheckBoxMapBalls.Checked = False And CheckBoxMapStadiums.Checked = False And CheckBoxMapUni.Checked = False Then
                MsgBox("Select a file to save before !")
            Else
                Dim Save_Name As String
                ' Date.Now is turned into text using the current culture, and SaveDate keeps that
                ' text as it is.
                Save_Name = Date.Now


                ' DateString gives the date as MM-dd-yyyy, and the time parts are not zero-padded,
                ' so 9:05:07 becomes "9_5_7". Two backups made in the same second get the same
                ' folder, and the copies below overwrite each other.
                Dim Sav_ne_Foldername = DateString & " " & Hour(Date.Now) & "_" & Minute(Date.Now) & "_" & Second(Date.Now)

                ' The folder name and the reload at the end use Profil_Name, not the profile
                ' chosen in the combo box.
                Dim Save_Folder As String = Path_PES & PEES_Backup_Name & Profil_Name & "_" & Sav_ne_Foldername
                ' My.Computer.FileSystem.CreateDirectory also creates missing parent folders and
                ' does nothing when the folder already exists.
                My.Computer.FileSystem.CreateDirectory(Save_Folder)

                ' Each copy keeps the source's bare file name in the backup root and overwrites
                ' any file of that name. Restore later finds a file only by this bare name, so the
                ' name is what links a backup file to its SaveInfo key.
                If CheckBoxbackup_OF.Checked Then My.Computer.FileSystem.CopyFile(Path_OF, Save_Folder & "\" & System.IO.Path.GetFileName(Path_OF), True)

                ' Each DB box is tied to one fixed path. CheckBox_backup_un1 copies
                ' Path_Balls_Data_DB, CheckBox3 copies Path_Teams_Location_Data_DB, and so on.
                ' This is the same pairing that the box's CheckedChanged handler tests and that
                ' the matching DB key below records.
                If CheckBox_backup_un1.Checked Then My.Computer.FileSystem.CopyFile(Path_Balls_Data_DB, Save_Folder & "\" & System.IO.Path.GetFileName(Path_Balls_Data_DB), True)
                If CheckBox3.Checked Then My.Computer.FileSystem.CopyFile(Path_Teams_Location_Data_DB, Save_Folder & "\" & System.IO.Path.GetFileName(Path_Teams_Location_Data_DB), True)
                If CheckBox_backup_un4.Checked Then My.Computer.FileSystem.CopyFile(Path_Players_Data_DB, Save_Folder & "\" & System.IO.Path.GetFileName(Path_Players_Data_DB), True)
                If CheckBox_backup_un6.Checked Then My.Computer.FileSystem.CopyFile(Path_Nb_Players_Data_DB, Save_Folder & "\" & System.IO.Path.GetFileName(Path_Nb_Players_Data_DB), True)
                If CheckBox_backup_un7.Checked Then My.Computer.FileSystem.CopyFile(Path_Locked_Players_Data_DB, Save_Folder & "\" & System.IO.Path.GetFileName(Path_Locked_Players_Data_DB), True)
                If CheckBox_backup_un9.Checked Then My.Computer.FileSystem.CopyFile(Path_Boots_Data_DB, Save_Folder & "\" & System.IO.Path.GetFileName(Path_Boots_Data_DB), True)
                If CheckBox_backup_un10.Checked Then My.Computer.FileSystem.CopyFile(Path_Formations_Data_DB, Save_Folder & "\" & System.IO.Path.GetFileName(Path_Formations_Data_DB), True)
                If CheckBox_backup_un11.Checked Then My.Computer.FileSystem.CopyFile(Path_Teams_Data_DB, Save_Folder & "\" & System.IO.Path.GetFileName(Path_Teams_Data_DB), True)
                If CheckBox_backup_un12.Checked Then My.Computer.FileSystem.CopyFile(Path_Leagues_Data_DB, Save_Folder & "\" & System.IO.Path.GetFileName(Path_Leagues_Data_DB), True)
                If CheckBox_backup_un13.Checked Then My.Computer.FileSystem.CopyFile(Path_Kits_Data_DB, Save_Folder & "\" & System.IO.Path.GetFileName(Path_Kits_Data_DB), True)

                ' Every map file is named map.txt, so each one goes into a subfolder named after
                ' its kind. This keeps them from overwriting one another.
                If CheckBoxMapFaces.Checked Then My.Computer.FileSystem.CopyFile(Path_Kitserver & "GDB\Faces\map.txt", Save_Folder & "\Faces\map.txt", True)
                If CheckBoxMapBoots.Checked Then My.Computer.FileSystem.CopyFile(Path_Kitserver & "GDB\Boots\map.txt", Save_Folder & "\Boots\map.txt", True)
                If CheckBoxMapBalls.Checked Then My.Computer.FileSystem.CopyFile(Path_Kitserver & "GDB\Balls\map.txt", Save_Folder & "\Balls\map.txt", True)
                If CheckBoxMapStadiums.Checked Then My.Computer.FileSystem.CopyFile(Path_Kitserver & "GDB\Stadiums\map.txt", Save_Folder & "\Stadiums\map.txt", True)
                If CheckBoxMapUni.Checked Then My.Computer.FileSystem.CopyFile(Path_Kitserver & "GDB\Uni\map.txt", Save_Folder & "\Uni\map.txt", True)


                ' Encoding.Default writes the recorded paths in the system code page, which the
                ' restore reads back.
                Dim StreamW As StreamWriter = New StreamWriter(Save_Folder & "\SaveInfo.txt", False, Encoding.Default)
                ' SaveInfo.txt is an INI-style file. The [INFO] header opens the one section that
                ' every LireINI call in this form reads, and the lines starting with # hold the
                ' program title, its version and Version_DLC_OF as plain text.
                StreamW.WriteLine("[INFO]")
                StreamW.WriteLine("# " & My.Application.Info.Title.ToString)
                StreamW.WriteLine("# " & My.Application.Info.Version.ToString)
                StreamW.WriteLine("# Version OF : " & Version_DLC_OF)
                ' This line holds a single space and separates the header lines from the keys.
                StreamW.WriteLine(" ")
                ' SaveName must equal the folder name minus the backup root, because the list
                ' later rebuilds the folder path as Path_PES & PEES_Backup_Name & SaveName.
                StreamW.WriteLine("SaveName=" & Profil_Name & "_" & Sav_ne_Foldername)
                ' Profile fills the second column of the backup list and SaveDate the third.
                ' Load_Backups reads both back by these exact key names, so renaming a key here
                ' empties its column.
                StreamW.WriteLine("Profile=" & Profil_Name)
                StreamW.WriteLine("SaveDate=" & Save_Name)

                ' The DB keys are always written, with an empty value when the box is not ticked.
                ' OptionFile and the map keys are written only when their box is ticked.
                If CheckBoxbackup_OF.Checked Then StreamW.WriteLine("OptionFile=" & Path_OF)
                ' During restore, an empty DB value gives an empty name from GetFileName. No
                ' listed file has an empty name, so a DB file that was not ticked is never copied
                ' back.
                If CheckBox_backup_un1.Checked Then StreamW.WriteLine("DB_Balls_Data=" & Path_Balls_Data_DB) Else StreamW.WriteLine("DB_Balls_Data=")
                If CheckBox3.Checked Then StreamW.WriteLine("DB_Teams_Location_Data=" & Path_Teams_Location_Data_DB) Else StreamW.WriteLine("DB_Teams_Location_Data=")
                If CheckBox_backup_un4.Checked Then StreamW.WriteLine("DB_Players_Data=" & Path_Players_Data_DB) Else StreamW.WriteLine("DB_Players_Data=")
                If CheckBox_backup_un6.Checked Then StreamW.WriteLine("DB_Nb_Players_Data=" & Path_Nb_Players_Data_DB) Else StreamW.WriteLine("DB_Nb_Players_Data=")
                If CheckBox_backup_un7.Checked Then StreamW.WriteLine("DB_Locked_Players_Data=" & Path_Locked_Players_Data_DB) Else StreamW.WriteLine("DB_Locked_Players_Data=")
                If CheckBox_backup_un9.Checked Then StreamW.WriteLine("DB_Boots_Data=" & Path_Boots_Data_DB) Else StreamW.WriteLine("DB_Boots_Data=")
                If CheckBox_backup_un10.Checked Then StreamW.WriteLine("DB_Formations_Data=" & Path_Formations_Data_DB) Else StreamW.WriteLine("DB_Formations_Data=")
                If CheckBox_backup_un11.Checked Then StreamW.WriteLine("DB_Teams_Data=" & Path_Teams_Data_DB) Else StreamW.WriteLine("DB_Teams_Data=")
                If CheckBox_backup_un12.Checked Then StreamW.WriteLine("DB_Leagues_Data=" & Path_Leagues_Data_DB) Else StreamW.WriteLine("DB_Leagues_Data=")
                If CheckBox_backup_un13.Checked Then StreamW.WriteLine("DB_Kits_Data=" & Path_Kits_Data_DB) Else StreamW.WriteLine("DB_Kits_Data=")

                ' The map keys record the Path_Kitserver_Map_ paths, while the copies above took
                ' map.txt from Path_Kitserver & "GDB\<kind>\". The restore handler reads neither
                ' key and builds its map target from Path_Kitserver.
                If CheckBoxMapFaces.Checked Then StreamW.WriteLine("Faces_Map=" & Path_Kitserver_Map_Faces)
                If CheckBoxMapBoots.Checked Then StreamW.WriteLine("Boots_Map=" & Path_Kitserver_Map_Boots)
                If CheckBoxMapBalls.Checked Then StreamW.WriteLine("Balls_Map=" & Path_Kitserver_Map_Balls)
                If CheckBoxMapStadiums.Checked Then StreamW.WriteLine("Stadiums_Map=" & Path_Kitserver_Map_Stadiums)
                If CheckBoxMapUni.Checked Then StreamW.WriteLine("Uni_Map=" & Path_Kitserver_Map_Uni)

                ' Closing flushes the writer and releases the file before Load_Backups reads
                ' SaveInfo.txt back, so the new row shows its values.
                StreamW.Close()

                MsgBox("Backup Created !")

                ' Reloads the list so the new backup shows up straight away.
                Load_Backups(Profil_Name)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills ListViewBackup with one row per backup folder of the given profile. The row text comes
    ''' from SaveName, and Profile and SaveDate are added as subitems, all read from each folder's
    ''' SaveInfo.txt. If the backup root does not exist, the method returns without clearing the
    ''' list, so rows shown earlier stay on screen.
    ''' </summary>
    Private Sub Load_Backups(profil As String)
        If Directory.Exists(Path_PES & PEES_Backup_Name) Then
            ListViewBackup.Items.Clear()
            ' The pattern matches only folders named after the profile followed by the backup
            ' date. A folder without SaveInfo.txt still gets a row, filled with whatever LireINI returns.
            For Each i In My.Computer.FileSystem.GetDirectories(Path_PES & PEES_Backup_Name, FileIO.SearchOption.SearchTopLevelOnly, profil & "_??-??-???? *")
                Dim item As New ListViewItem
                ' The row text has to be the SaveName, because the click, restore and delete
                ' handlers rebuild the folder path from it.
                item.Text = LireINI("INFO", "SaveName", i & "\SaveInfo.txt")
                item.SubItems.Add(LireINI("INFO", "Profile", i & "\SaveInfo.txt"))
                item.SubItems.Add(LireINI("INFO", "SaveDate", i & "\SaveInfo.txt"))
                ListViewBackup.Items.Add(item)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Lists every file inside the selected backup, map subfolders included, so SaveInfo.txt itself
    ''' also appears as a row. Restore compares these row names against the SaveInfo keys.
    ''' </summary>
    Private Sub ListviewBackup_Click(sender As Object, e As EventArgs) Handles ListViewBackup.Click
        ' Clearing first means that clicking another backup replaces the rows instead of adding to
        ' them.
        ListViewBackupContent.Items.Clear()
        ' SelectedItems(0) requires a selected backup. The item text is the SaveName, which gives
        ' the folder name.
        Dim Folder_Name As String = ListViewBackup.SelectedItems(0).Text
        Dim Save_Folder As String = Path_PES & PEES_Backup_Name & Folder_Name

        ' SearchAllSubDirectories is what reaches the Faces, Boots, Balls, Stadiums and Uni
        ' subfolders, where the map.txt copies are kept.
        For Each File As String In My.Computer.FileSystem.GetFiles(Save_Folder, FileIO.SearchOption.SearchAllSubDirectories)
            Dim FileInfos As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(File)
            Dim item As New ListViewItem

            ' The bare file name is what restore later compares with the SaveInfo keys, so it must
            ' stay a name and not become a full path.
            item.Text = FileInfos.Name
            ' Files in the root of the backup show the backup folder's name. Map files show their
            ' subfolder, for example "Faces".
            item.SubItems.Add(PEES_Backup_Name & FileInfos.Directory.Name)
            ' The DateTime is added as text in the current culture's date format.
            item.SubItems.Add(FileInfos.LastWriteTime)
            ListViewBackupContent.Items.Add(item)
        Next
    End Sub

    ''' <summary>
    ''' Copies each checked content row back to where it came from. The selected backup's SaveName
    ''' gives the folder, and SaveInfo.txt in that folder gives the original full path of each
    ''' option or DB file. Map files go back under Path_Kitserver. Any exception stops the remaining
    ''' copies and shows a message.
    ''' </summary>
    Private Sub BtnRestoreBackup_Click(sender As Object, e As EventArgs) Handles BtnRestoreBackup.Click
        Try
            ' With no backup selected, SelectedItems(0) throws ArgumentOutOfRangeException before
            ' anything is copied, and the first Catch turns it into a prompt.
            Dim Folder_Name As String = ListViewBackup.SelectedItems(0).Text
            Dim Save_Folder As String = Path_PES & PEES_Backup_Name & Folder_Name

            ' Only checked rows in the content list are restored, and the Text of each row is the
            ' bare file name.
            For i As Integer = 0 To ListViewBackupContent.Items.Count - 1
                If ListViewBackupContent.Items(i).Checked = True Then
                    Dim FileName As String = ListViewBackupContent.Items.Item(i).SubItems(0).Text
                    ' The tests in this loop depend only on FileName and SaveInfo.txt, not on the
                    ' file of the current pass, so they give the same result on every pass.
                    For Each FilePath As String In My.Computer.FileSystem.GetFiles(Save_Folder, FileIO.SearchOption.SearchAllSubDirectories)
                        Dim FileInfos As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(FilePath)
                        ' The backup is found by the file name alone, and it is copied back to the
                        ' full path recorded at backup time, overwriting that file. The file is
                        ' read as saveinfo.txt, which names the same file as SaveInfo.txt because
                        ' Windows file names ignore case.
                        If System.IO.Path.GetFileName(LireINI("INFO", "OptionFile", Save_Folder & "\saveinfo.txt")) = FileName Then
                            ' The source is the backup root plus the bare name of the recorded
                            ' path, which is where the backup step put the file. The destination
                            ' is the recorded path itself, so the file returns to where it was
                            ' taken from even if Path_OF points elsewhere now.
                            Dim OF_bkp As String = LireINI("INFO", "OptionFile", Save_Folder & "\saveinfo.txt")
                            My.Computer.FileSystem.CopyFile(Save_Folder & "\" & System.IO.Path.GetFileName(OF_bkp), OF_bkp, True)
                        End If

                        ' Each DB key is handled like OptionFile. For example, if DB_Balls_Data
                        ' ends in a name N and the checked row is N, the file N in the backup root
                        ' is copied over the full path stored in that key.
                        If System.IO.Path.GetFileName(LireINI("INFO", "DB_Balls_Data", Save_Folder & "\saveinfo.txt")) = FileName Then
                            Dim DB_Balls_Data_bkp As String = LireINI("INFO", "DB_Balls_Data", Save_Folder & "\saveinfo.txt")
                            My.Computer.FileSystem.CopyFile(Save_Folder & "\" & System.IO.Path.GetFileName(DB_Balls_Data_bkp), DB_Balls_Data_bkp, True)
                        End If

                        If System.IO.Path.GetFileName(LireINI("INFO", "DB_Teams_Location_Data", Save_Folder & "\saveinfo.txt")) = FileName Then
                            Dim DB_Teams_Location_Data_bkp As String = LireINI("INFO", "DB_Teams_Location_Data", Save_Folder & "\saveinfo.txt")
                            My.Computer.FileSystem.CopyFile(Save_Folder & "\" & System.IO.Path.GetFileName(DB_Teams_Location_Data_bkp), DB_Teams_Location_Data_bkp, True)
                        End If

                        If System.IO.Path.GetFileName(LireINI("INFO", "DB_Players_Data", Save_Folder & "\saveinfo.txt")) = FileName Then
                            Dim DB_Players_Data_bkp As String = LireINI("INFO", "DB_Players_Data", Save_Folder & "\saveinfo.txt")
                            My.Computer.FileSystem.CopyFile(Save_Folder & "\" & System.IO.Path.GetFileName(DB_Players_Data_bkp), DB_Players_Data_bkp, True)
                        End If

                        If System.IO.Path.GetFileName(LireINI("INFO", "DB_Nb_Players_Data", Save_Folder & "\saveinfo.txt")) = FileName Then
                            Dim DB_Nb_Players_Data_bkp As String = LireINI("INFO", "DB_Nb_Players_Data", Save_Folder & "\saveinfo.txt")
                            My.Computer.FileSystem.CopyFile(Save_Folder & "\" & System.IO.Path.GetFileName(DB_Nb_Players_Data_bkp), DB_Nb_Players_Data_bkp, True)
                        End If

                        If System.IO.Path.GetFileName(LireINI("INFO", "DB_Locked_Players_Data", Save_Folder & "\saveinfo.txt")) = FileName Then
                            Dim DB_Locked_Players_Data_bkp As String = LireINI("INFO", "DB_Locked_Players_Data", Save_Folder & "\saveinfo.txt")
                            My.Computer.FileSystem.CopyFile(Save_Folder & "\" & System.IO.Path.GetFileName(DB_Locked_Players_Data_bkp), DB_Locked_Players_Data_bkp, True)
                        End If

                        If System.IO.Path.GetFileName(LireINI("INFO", "DB_Boots_Data", Save_Folder & "\saveinfo.txt")) = FileName Then
                            Dim DB_Boots_Data_bkp As String = LireINI("INFO", "DB_Boots_Data", Save_Folder & "\saveinfo.txt")
                            My.Computer.FileSystem.CopyFile(Save_Folder & "\" & System.IO.Path.GetFileName(DB_Boots_Data_bkp), DB_Boots_Data_bkp, True)
                        End If

                        If System.IO.Path.GetFileName(LireINI("INFO", "DB_Formations_Data", Save_Folder & "\saveinfo.txt")) = FileName Then
                            Dim DB_Formations_Data_bkp As String = LireINI("INFO", "DB_Formations_Data", Save_Folder & "\saveinfo.txt")
                            My.Computer.FileSystem.CopyFile(Save_Folder & "\" & System.IO.Path.GetFileName(DB_Formations_Data_bkp), DB_Formations_Data_bkp, True)
                        End If

                        If System.IO.Path.GetFileName(LireINI("INFO", "DB_Teams_Data", Save_Folder & "\saveinfo.txt")) = FileName Then
                            Dim DB_Teams_Data_bkp As String = LireINI("INFO", "DB_Teams_Data", Save_Folder & "\saveinfo.txt")
                            My.Computer.FileSystem.CopyFile(Save_Folder & "\" & System.IO.Path.GetFileName(DB_Teams_Data_bkp), DB_Teams_Data_bkp, True)
                        End If

                        If System.IO.Path.GetFileName(LireINI("INFO", "DB_Leagues_Data", Save_Folder & "\saveinfo.txt")) = FileName Then
                            Dim DB_Leagues_Data_bkp As String = LireINI("INFO", "DB_Leagues_Data", Save_Folder & "\saveinfo.txt")
                            My.Computer.FileSystem.CopyFile(Save_Folder & "\" & System.IO.Path.GetFileName(DB_Leagues_Data_bkp), DB_Leagues_Data_bkp, True)
                        End If

                        If System.IO.Path.GetFileName(LireINI("INFO", "DB_Kits_Data", Save_Folder & "\saveinfo.txt")) = FileName Then
                            Dim DB_Kits_Data_bkp As String = LireINI("INFO", "DB_Kits_Data", Save_Folder & "\saveinfo.txt")
                            My.Computer.FileSystem.CopyFile(Save_Folder & "\" & System.IO.Path.GetFileName(DB_Kits_Data_bkp), DB_Kits_Data_bkp, True)
                        End If

                    Next
                    ' A map file goes back where the backup took it from, as the _Map keys hold
                    ' the map paths chosen in this session, empty when none was chosen.
                    For Each Map_Kind As String In {"Faces", "Boots", "Balls", "Stadiums", "Uni"}
                        ' A map row is recognised by its name map.txt together with its folder
                        ' column, which ListviewBackup_Click filled with PEES_Backup_Name & the
                        ' subfolder name. A copy taken from Faces carries PEES_Backup_Name &
                        ' "Faces", so only the Faces pass matches it.
                        If FileName = "map.txt" AndAlso ListViewBackupContent.Items(i).SubItems(1).Text = PEES_Backup_Name & Map_Kind Then
                            My.Computer.FileSystem.CopyFile(Save_Folder & "\" & Map_Kind & "\map.txt", Path_Kitserver & "GDB\" & Map_Kind & "\map.txt", True)
                        End If
                    Next
                End If
            Next
            ' This message shows after the loop even when no row was checked and nothing was
            ' copied.
            MsgBox("Backup restored !")
        Catch ex As ArgumentOutOfRangeException
            MsgBox("Select a backup before !")
        Catch ex As Exception
            ' Other failures, such as a file missing from the backup or a destination that cannot
            ' be written, show the exception's own message.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected backup folder from disk. As in restore, the SaveName in the row text
    ''' gives the folder. With nothing selected, SelectedItems(0) throws and the prompt is shown
    ''' instead.
    ''' </summary>
    Private Sub BtnDelBackup_Click(sender As Object, e As EventArgs) Handles BtnDelBackup.Click
        Try
            Dim Folder_Name As String = ListViewBackup.SelectedItems(0).Text
            Dim Save_Folder As String = Path_PES & PEES_Backup_Name & Folder_Name
            ' DeleteAllContents removes the whole backup folder, map subfolders included. Both
            ' lists are then cleared, and they are not reloaded.
            My.Computer.FileSystem.DeleteDirectory(Save_Folder, FileIO.DeleteDirectoryOption.DeleteAllContents)
            ' Because the list is emptied, other backups of the same profile disappear from view
            ' until the profile is selected again or a new backup is created.
            ListViewBackup.Items.Clear()
            ListViewBackupContent.Items.Clear()
        Catch ex As ArgumentOutOfRangeException
            MsgBox("Select a backup before !")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' A box can only stay ticked if its source file exists when it is ticked. Setting Checked =
    ''' False raises this handler again, and the Else branch then resets the font and unticks
    ''' CheckBoxAll.
    ''' </summary>
    Private Sub CheckBoxOF_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxbackup_OF.CheckedChanged
        If CheckBoxbackup_OF.Checked Then
            If My.Computer.FileSystem.FileExists(Path_OF) Then
                CheckBoxbackup_OF.Font = New Font("Arial", 9, FontStyle.Bold)
            Else
                ' This message text differs from the other boxes' "File Not Found !", but the
                ' behaviour is the same.
                MsgBox("Le fichier n'existe pas !")
                CheckBoxbackup_OF.Font = Me.Font
                CheckBoxbackup_OF.Checked = False
            End If
        Else
            CheckBoxbackup_OF.Font = Me.Font
            ' Unticking any single file clears CheckBoxAll, so that box never stays ticked while
            ' some file is left out.
            CheckBoxAll.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' This works like the option file box. The file checked for existence here is the same path
    ''' that the backup copies.
    ''' </summary>
    Private Sub CheckBox_backup_un1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_backup_un1.CheckedChanged
        If CheckBox_backup_un1.Checked Then
            If My.Computer.FileSystem.FileExists(Path_Balls_Data_DB) Then
                CheckBox_backup_un1.Font = New Font("Arial", 9, FontStyle.Bold)
            Else
                MsgBox("File Not Found !")
                CheckBox_backup_un1.Font = Me.Font
                CheckBox_backup_un1.Checked = False
            End If
        Else
            CheckBox_backup_un1.Font = Me.Font
            CheckBoxAll.Checked = False
        End If
    End Sub



    ''' <summary>
    ''' Tests Path_Teams_Location_Data_DB, the file CheckBox3 copies and records under
    ''' DB_Teams_Location_Data.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked Then
            If My.Computer.FileSystem.FileExists(Path_Teams_Location_Data_DB) Then
                CheckBox3.Font = New Font("Arial", 9, FontStyle.Bold)
            Else
                MsgBox("File Not Found !")
                CheckBox3.Font = Me.Font
                CheckBox3.Checked = False
            End If
        Else
            CheckBox3.Font = Me.Font
            CheckBoxAll.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Tests Path_Players_Data_DB, which this box copies and records under DB_Players_Data.
    ''' </summary>
    Private Sub CheckBox_backup_un4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_backup_un4.CheckedChanged
        If CheckBox_backup_un4.Checked Then
            If My.Computer.FileSystem.FileExists(Path_Players_Data_DB) Then
                CheckBox_backup_un4.Font = New Font("Arial", 9, FontStyle.Bold)
            Else
                MsgBox("File Not Found !")
                CheckBox_backup_un4.Font = Me.Font
                CheckBox_backup_un4.Checked = False
            End If
        Else
            CheckBox_backup_un4.Font = Me.Font
            CheckBoxAll.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Tests Path_Nb_Players_Data_DB, which this box copies and records under DB_Nb_Players_Data.
    ''' </summary>
    Private Sub CheckBox_backup_un6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_backup_un6.CheckedChanged
        If CheckBox_backup_un6.Checked Then
            If My.Computer.FileSystem.FileExists(Path_Nb_Players_Data_DB) Then
                CheckBox_backup_un6.Font = New Font("Arial", 9, FontStyle.Bold)
            Else
                MsgBox("File Not Found !")
                CheckBox_backup_un6.Font = Me.Font
                CheckBox_backup_un6.Checked = False
            End If
        Else
            CheckBox_backup_un6.Font = Me.Font
            CheckBoxAll.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Tests Path_Locked_Players_Data_DB, which this box copies and records under
    ''' DB_Locked_Players_Data.
    ''' </summary>
    Private Sub CheckBox_backup_un7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_backup_un7.CheckedChanged
        If CheckBox_backup_un7.Checked Then
            If My.Computer.FileSystem.FileExists(Path_Locked_Players_Data_DB) Then
                CheckBox_backup_un7.Font = New Font("Arial", 9, FontStyle.Bold)
            Else
                MsgBox("File Not Found !")
                CheckBox_backup_un7.Font = Me.Font
                CheckBox_backup_un7.Checked = False
            End If
        Else
            CheckBox_backup_un7.Font = Me.Font
            CheckBoxAll.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Tests Path_Boots_Data_DB, which this box copies and records under DB_Boots_Data.
    ''' </summary>
    Private Sub CheckBox_backup_un9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_backup_un9.CheckedChanged
        If CheckBox_backup_un9.Checked Then
            If My.Computer.FileSystem.FileExists(Path_Boots_Data_DB) Then
                CheckBox_backup_un9.Font = New Font("Arial", 9, FontStyle.Bold)
            Else
                MsgBox("File Not Found !")
                CheckBox_backup_un9.Font = Me.Font
                CheckBox_backup_un9.Checked = False
            End If
        Else
            CheckBox_backup_un9.Font = Me.Font
            CheckBoxAll.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Tests Path_Formations_Data_DB, which this box copies and records under DB_Formations_Data.
    ''' </summary>
    Private Sub CheckBox_backup_un10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_backup_un10.CheckedChanged
        If CheckBox_backup_un10.Checked Then
            If My.Computer.FileSystem.FileExists(Path_Formations_Data_DB) Then
                CheckBox_backup_un10.Font = New Font("Arial", 9, FontStyle.Bold)
            Else
                MsgBox("File Not Found !")
                CheckBox_backup_un10.Font = Me.Font
                CheckBox_backup_un10.Checked = False
            End If
        Else
            CheckBox_backup_un10.Font = Me.Font
            CheckBoxAll.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Tests Path_Teams_Data_DB, which this box copies and records under DB_Teams_Data.
    ''' </summary>
    Private Sub CheckBox_backup_un11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_backup_un11.CheckedChanged
        If CheckBox_backup_un11.Checked Then
            If My.Computer.FileSystem.FileExists(Path_Teams_Data_DB) Then
                CheckBox_backup_un11.Font = New Font("Arial", 9, FontStyle.Bold)
            Else
                MsgBox("File Not Found !")
                CheckBox_backup_un11.Font = Me.Font
                CheckBox_backup_un11.Checked = False
            End If
        Else
            CheckBox_backup_un11.Font = Me.Font
            CheckBoxAll.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Tests Path_Leagues_Data_DB, which this box copies and records under DB_Leagues_Data.
    ''' </summary>
    Private Sub CheckBox_backup_un12_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_backup_un12.CheckedChanged
        If CheckBox_backup_un12.Checked Then
            If My.Computer.FileSystem.FileExists(Path_Leagues_Data_DB) Then
                CheckBox_backup_un12.Font = New Font("Arial", 9, FontStyle.Bold)
            Else
                MsgBox("File Not Found !")
                CheckBox_backup_un12.Font = Me.Font
                CheckBox_backup_un12.Checked = False
            End If
        Else
            CheckBox_backup_un12.Font = Me.Font
            CheckBoxAll.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Tests Path_Kits_Data_DB, which this box copies and records under DB_Kits_Data.
    ''' </summary>
    Private Sub CheckBox_backup_un13_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_backup_un13.CheckedChanged
        If CheckBox_backup_un13.Checked Then
            If My.Computer.FileSystem.FileExists(Path_Kits_Data_DB) Then
                CheckBox_backup_un13.Font = New Font("Arial", 9, FontStyle.Bold)
            Else
                MsgBox("File Not Found !")
                CheckBox_backup_un13.Font = Me.Font
                CheckBox_backup_un13.Checked = False
            End If
        Else
            CheckBox_backup_un13.Font = Me.Font
            CheckBoxAll.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' The map boxes check the map.txt that the backup copies, in the GDB folder of Kitserver.
    ''' </summary>
    Private Sub CheckBoxMapFaces_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxMapFaces.CheckedChanged
        If CheckBoxMapFaces.Checked Then
            ' The existence test uses Path_Kitserver & "GDB\Faces\map.txt", the file the backup
            ' copies. Path_Kitserver_Map_Faces is only written into SaveInfo.txt.
            If My.Computer.FileSystem.FileExists(Path_Kitserver & "GDB\Faces\map.txt") Then
                CheckBoxMapFaces.Font = New Font("Arial", 9, FontStyle.Bold)
            Else
                MsgBox("File Not Found !")
                CheckBoxMapFaces.Font = Me.Font
                CheckBoxMapFaces.Checked = False
            End If
        Else
            CheckBoxMapFaces.Font = Me.Font
            CheckBoxAll.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Same check for GDB\Boots\map.txt, copied into the Boots subfolder of the backup.
    ''' </summary>
    Private Sub CheckBoxMapBoots_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxMapBoots.CheckedChanged
        If CheckBoxMapBoots.Checked Then
            If My.Computer.FileSystem.FileExists(Path_Kitserver & "GDB\Boots\map.txt") Then
                CheckBoxMapBoots.Font = New Font("Arial", 9, FontStyle.Bold)
            Else
                MsgBox("File Not Found !")
                CheckBoxMapBoots.Font = Me.Font
                CheckBoxMapBoots.Checked = False
            End If
        Else
            CheckBoxMapBoots.Font = Me.Font
            CheckBoxAll.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Same check for GDB\Balls\map.txt, copied into the Balls subfolder of the backup.
    ''' </summary>
    Private Sub CheckBoxMapBalls_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxMapBalls.CheckedChanged
        If CheckBoxMapBalls.Checked Then
            If My.Computer.FileSystem.FileExists(Path_Kitserver & "GDB\Balls\map.txt") Then
                CheckBoxMapBalls.Font = New Font("Arial", 9, FontStyle.Bold)
            Else
                MsgBox("File Not Found !")
                CheckBoxMapBalls.Font = Me.Font
                CheckBoxMapBalls.Checked = False
            End If
        Else
            CheckBoxMapBalls.Font = Me.Font
            CheckBoxAll.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Same check for GDB\Stadiums\map.txt, copied into the Stadiums subfolder of the backup.
    ''' </summary>
    Private Sub CheckBoxMapStadiums_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxMapStadiums.CheckedChanged
        If CheckBoxMapStadiums.Checked Then
            If My.Computer.FileSystem.FileExists(Path_Kitserver & "GDB\Stadiums\map.txt") Then
                CheckBoxMapStadiums.Font = New Font("Arial", 9, FontStyle.Bold)
            Else
                MsgBox("File Not Found !")
                CheckBoxMapStadiums.Font = Me.Font
                CheckBoxMapStadiums.Checked = False
            End If
        Else
            CheckBoxMapStadiums.Font = Me.Font
            CheckBoxAll.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Same check for GDB\Uni\map.txt, copied into the Uni subfolder of the backup.
    ''' </summary>
    Private Sub CheckBoxMapUni_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxMapUni.CheckedChanged
        If CheckBoxMapUni.Checked Then
            If My.Computer.FileSystem.FileExists(Path_Kitserver & "GDB\Uni\map.txt") Then
                CheckBoxMapUni.Font = New Font("Arial", 9, FontStyle.Bold)
            Else
                MsgBox("File Not Found !")
                CheckBoxMapUni.Font = Me.Font
                CheckBoxMapUni.Checked = False
            End If
        Else
            CheckBoxMapUni.Font = Me.Font
            CheckBoxAll.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Ticks every file box that can be ticked; each box then checks its own file. Unticking it
    ''' leaves the other boxes as they are, because unticking one of them clears this box.
    ''' </summary>
    Private Sub CheckBoxAll_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAll.CheckedChanged
        If CheckBoxAll.Checked Then
            CheckBoxAll.Font = New Font("Arial", 9, FontStyle.Bold)
            ' Only controls placed directly in GroupBox3 are visited, and disabled boxes are
            ' skipped. Each tick runs that box's handler at once. If its file is missing, the box
            ' unticks itself and clears CheckBoxAll, yet this loop goes on ticking the remaining
            ' boxes. CheckBoxAll then ends unticked while the boxes whose files exist stay ticked.
            For Each Box As Control In GroupBox3.Controls
                ' Leaving CheckBoxAll out keeps the loop from setting the state of the box that
                ' started it.
                If TypeOf Box Is CheckBox AndAlso Box IsNot CheckBoxAll AndAlso Box.Enabled Then DirectCast(Box, CheckBox).Checked = True
            Next
        Else
            CheckBoxAll.Font = Me.Font
        End If
    End Sub

End Class

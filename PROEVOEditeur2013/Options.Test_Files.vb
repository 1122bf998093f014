' Checks the selected profile's paths against the disk and shows each result on the options form.
' The single method first copies the form's text boxes and check boxes into shared fields. It then
' tests the top-level file and folder paths, blanking most of those that are missing. Inside the
' Kitserver image folder it recursively locates five data folders and searches them for the
' individual database files. A final pass tests each located file, setting a found or not-found
' icon and adding a line to one of two list boxes. The order matters because later tests read
' fields that earlier searches filled.
Option Strict Off
Option Explicit On
Partial Public Class Options
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the calling thread, so the recursive searches below block the form until they
    ''' return. There is no exception handler. A failing read or search, such as an unreadable
    ''' subfolder, leaves the method at that point: the list boxes are partly filled and later
    ''' fields are untouched.
    ''' </summary>
    Public Sub TestFiles()
        ' Clear_Values_Profile runs before any field below is assigned. Whatever it resets
        ' therefore cannot undo the values copied from the form in the following lines.
        Clear_Values_Profile()
        ' Both result lists are emptied so that repeated calls do not pile up old lines. Each
        ' existence test below appends exactly one line, to one list or the other.
        ListBoxFileExiste.Items.Clear()
        ListBoxFileNotFound.Items.Clear()
        ' The profile name comes from Selected_Profil_Name rather than from a control, so it
        ' reflects whichever profile was selected before this call.
        Profil_Name = Selected_Profil_Name
        ' Each call overwrites the path fields from the text boxes, so edits typed since the last
        ' call take effect here. A missing location later blanks both the field and its text box,
        ' keeping the two equal.
        Path_OF = TextBoxPathOF1.Text
        Path_Kitserver = TextBoxKitserver.Text
        ' Path_PES is only tested for existence in this method. Nothing below searches inside it.
        Path_PES = TextBox_PES_Folder.Text
        Path_PES_EXE = TextBox_Path_PES_Exe.Text
        ' Path_Kitserver_Img is the root for the five recursive folder searches further down.
        ' Unlike most other paths, it is not blanked when the folder is missing.
        Path_Kitserver_Img = TextBoxKitserverIMG.Text
        ' When Path_DLC_Folder exists, it is searched recursively for the file that ends up in
        ' Path_dt0f.
        Path_DLC_Folder = TextBox_DLC_Folder.Text
        ' The AutoLoad flags mirror the check boxes one to one. This method only stores them and
        ' never reads them back, so their effect lies with other code that reads these fields.
        AutoLoad_OF = CheckBox_AutoLoad_OF.Checked
        AutoLoad_PES_EXE = CheckBox_AutoLoad_PES_EXE.Checked


        ' The boots preview flag is stored apart from the database flags. The order of these
        ' assignments has no effect, because nothing later in this method reads any of them.
        AutoLoad_Boots_Preview_File = CheckBox_AutoLoad_Boots_Preview.Checked

        ' Flags for the base database files. Their matching Path_ fields are located by the
        ' searches further down, but a flag is never compared with whether its file was found.
        AutoLoad_Callnames_ENG_Data_DB = CheckBox_AutoLoad_Callnames_ENG_Data.Checked
        AutoLoad_Chants_Data_DB = CheckBox_AutoLoad_Chants_Data.Checked
        ' A flag and its check box are linked only by this assignment. Ticking the box after this
        ' call does not change the flag until the method runs again.
        AutoLoad_CL_Kits_Data_DB = CheckBox_AutoLoad_CL_Kits_DB.Checked
        AutoLoad_Balls_Data_DB = CheckBox_AutoLoad_Balls_DB.Checked
        AutoLoad_Teams_Location_Data_DB = CheckBox_AutoLoad_Teams_Locations_DB.Checked
        AutoLoad_Nationalities_Data_DB = CheckBox_AutoLoad_Nationalities_DB.Checked
        AutoLoad_Nationalities_Groups_DB = CheckBox_AutoLoad_Nationalities_Groups_DB.Checked
        AutoLoad_Players_Data_DB = CheckBox_AutoLoad_Players_DB.Checked
        AutoLoad_Boots_Data_DB = CheckBox_AutoLoad_Boots_DB.Checked
        AutoLoad_Formations_Data_DB = CheckBox_AutoLoad_Formations_DB.Checked
        AutoLoad_TeamsNames_Data_DB = CheckBox_AutoLoad_TeamsNames_DB.Checked
        AutoLoad_Rosters_Data_DB = CheckBox_AutoLoad_Rosters_DB.Checked
        AutoLoad_Teams_Data_DB = CheckBox_AutoLoad_Teams_Data_DB.Checked
        AutoLoad_Leagues_Data_DB = CheckBox_AutoLoad_Leagues_DB.Checked
        AutoLoad_Kits_Data_DB = CheckBox_AutoLoad_Kits_DB.Checked
        ' The Flags_128 flag lacks the _DB suffix on its check box, but it is copied the same way
        ' as the others.
        AutoLoad_Flags_128_Data_DB = CheckBox_AutoLoad_Flags_128.Checked
        AutoLoad_Players_CLB_Data_DB = CheckBox_AutoLoad_Players_CLB_DB.Checked
        AutoLoad_Formations_CLB_Data_DB = CheckBox_AutoLoad_Formations_CLB_DB.Checked
        AutoLoad_TeamsNames_CLB_Data_DB = CheckBox_AutoLoad_TeamsNames_CLB_DB.Checked
        AutoLoad_Rosters_CLB_Data_DB = CheckBox_AutoLoad_Rosters_CLB_DB.Checked
        AutoLoad_Teams_CLB_Data_DB = CheckBox_AutoLoad_Teams_Data_CLB_DB.Checked
        AutoLoad_Leagues_CLB_Data_DB = CheckBox_AutoLoad_Leagues_CLB_DB.Checked
        AutoLoad_Kits_CLB_Data_DB = CheckBox_AutoLoad_Kits_CLB_DB.Checked
        ' The banners preview flag sits among the database flags. Its file is located later under
        ' the banners folder, not under the database folder.
        AutoLoad_Banners_Preview_File = CheckBox_AutoLoad_Banners_Preview.Checked
        ' From here the Extra_DLC flags repeat the same copying for the DLC set of files. Each
        ' field takes the current Checked value, True or False, with no default kept from earlier
        ' runs.
        AutoLoad_Extra_DLC_CL_Kits_Data_DB = CheckBox_AutoLoad_Extra_DLC_CL_Kits_DB.Checked
        AutoLoad_Extra_DLC_Balls_Data_DB = CheckBox_AutoLoad_Extra_DLC_Balls_DB.Checked
        ' This check box name has no underscore after CheckBox, unlike its neighbours. The name
        ' must match the designer's control exactly for this line to compile.
        AutoLoad_Extra_DLC_Locked_Players_Data_DB = CheckBoxAutoLoad_Extra_DLC_Locked_Players_DB.Checked
        AutoLoad_Extra_DLC_Players_Data_DB = CheckBox_AutoLoad_Extra_DLC_Players_DB.Checked
        AutoLoad_Extra_DLC_Boots_Data_DB = CheckBox_AutoLoad_Extra_DLC_Boots_DB.Checked
        AutoLoad_Extra_DLC_Formations_Data_DB = CheckBox_AutoLoad_Extra_DLC_Formations_DB.Checked
        AutoLoad_Extra_DLC_TeamsNames_Data_DB = CheckBox_AutoLoad_Extra_DLC_TeamsNames_DB.Checked
        AutoLoad_Extra_DLC_Rosters_Data_DB = CheckBox_AutoLoad_Extra_DLC_Rosters_DB.Checked
        AutoLoad_Extra_DLC_Teams_Data_DB = CheckBox_AutoLoad_Extra_DLC_Teams_Data_DB.Checked
        AutoLoad_Extra_DLC_Leagues_Data_DB = CheckBox_AutoLoad_Extra_DLC_Leagues_DB.Checked
        AutoLoad_Extra_DLC_Kits_Data_DB = CheckBox_AutoLoad_Extra_DLC_Kits_DB.Checked
        AutoLoad_Extra_DLC_Flags_128_Data_DB = CheckBox_AutoLoad_Extra_DLC_Flags_128.Checked
        AutoLoad_Extra_DLC_Players_CLB_Data_DB = CheckBox_AutoLoad_Extra_DLC_Players_CLB_DB.Checked
        AutoLoad_Extra_DLC_Formations_CLB_Data_DB = CheckBox_AutoLoad_Extra_DLC_Formations_CLB_DB.Checked
        AutoLoad_Extra_DLC_TeamsNames_CLB_Data_DB = CheckBox_AutoLoad_Extra_DLC_TeamsNames_CLB_DB.Checked
        AutoLoad_Extra_DLC_Rosters_CLB_Data_DB = CheckBox_AutoLoad_Extra_DLC_Rosters_CLB_DB.Checked
        AutoLoad_Extra_DLC_Teams_CLB_Data_DB = CheckBox_AutoLoad_Extra_DLC_Teams_Data_CLB_DB.Checked
        AutoLoad_Extra_DLC_Leagues_CLB_Data_DB = CheckBox_AutoLoad_Extra_DLC_Leagues_CLB_DB.Checked
        AutoLoad_Extra_DLC_Kits_CLB_Data_DB = CheckBox_AutoLoad_Extra_DLC_Kits_CLB_DB.Checked
        AutoLoad_Extra_DLC_Chants_Data_DB = CheckBox_AutoLoad_Extra_DLC_Chants_DB.Checked
        AutoLoad_Extra_DLC_Boots_Preview_File = CheckBox_AutoLoad_Extra_DLC_Boots_Preview.Checked
        ' One flag per language suffix for the DLC callnames files, copied as is. Each has a
        ' matching picture box test near the end of the method.
        AutoLoad_Extra_DLC_Callnames_BRA_Data_DB = CheckBox_AutoLoad_Extra_DLC_Callnames_BRA_DB.Checked
        AutoLoad_Extra_DLC_Callnames_ENG_Data_DB = CheckBox_AutoLoad_Extra_DLC_Callnames_ENG_DB.Checked
        AutoLoad_Extra_DLC_Callnames_FRE_Data_DB = CheckBox_AutoLoad_Extra_DLC_Callnames_FRE_DB.Checked
        AutoLoad_Extra_DLC_Callnames_GER_Data_DB = CheckBox_AutoLoad_Extra_DLC_Callnames_GER_DB.Checked
        AutoLoad_Extra_DLC_Callnames_GRE_Data_DB = CheckBox_AutoLoad_Extra_DLC_Callnames_GRE_DB.Checked
        AutoLoad_Extra_DLC_Callnames_ITA_Data_DB = CheckBox_AutoLoad_Extra_DLC_Callnames_ITA_DB.Checked
        AutoLoad_Extra_DLC_Callnames_JAP_Data_DB = CheckBox_AutoLoad_Extra_DLC_Callnames_JAP_DB.Checked
        AutoLoad_Extra_DLC_Callnames_MEX_Data_DB = CheckBox_AutoLoad_Extra_DLC_Callnames_MEX_DB.Checked
        AutoLoad_Extra_DLC_Callnames_POR_Data_DB = CheckBox_AutoLoad_Extra_DLC_Callnames_POR_DB.Checked
        AutoLoad_Extra_DLC_Callnames_SPA_Data_DB = CheckBox_AutoLoad_Extra_DLC_Callnames_SPA_DB.Checked

        'TEST PATH OPTIONS FILE
        If System.IO.File.Exists(Path_OF) = True Then
            ' The top-level checks use the 24-pixel Find_24 and Not_Find_24 icons. The per-file
            ' checks further down use the 16-pixel variants.
            PictureBox_OF.BackgroundImage = My.Resources.Find_24
            ' A fixed message is used here. The not-found branch is the only place in this method
            ' that writes to the log.
            ListBoxFileExiste.Items.Add("Option File found")
            ' The whole option file is read into the shared src buffer in one call, replacing its
            ' previous contents. A read failure, such as a locked or unreadable file, raises an
            ' exception that is not caught here.
            src = System.IO.File.ReadAllBytes(Path_OF)
            ' The version is derived from the bytes just read, so src must be filled before this
            ' call. The result is kept in Version_DLC_OF and then shown in the version text box.
            Version_DLC_OF = Get_DLC_Version_OF2013(src)
            TextBox_OF_Version.Text = Version_DLC_OF
        Else
            ' The field and the text box are blanked together, so both show the same empty path.
            ' On the next run, File.Exists on an empty path returns False and this branch is taken
            ' again.
            Path_OF = ""
            TextBoxPathOF1.Text = ""
            ' The not-found icon replaces whatever icon an earlier run left on this picture box.
            PictureBox_OF.BackgroundImage = My.Resources.Not_Find_24
            ListBoxFileNotFound.Items.Add("Option File not found")
            ' Version_DLC_OF is not recomputed on this branch. The box therefore shows whatever
            ' value the field already held, possibly from an earlier successful run.
            TextBox_OF_Version.Text = Version_DLC_OF
            'WRITE LOG
            MyLog.Write(Original_OF_Name & " not found or doesn't exist", cLog.LEVEL._ERROR)
        End If

        'TEST PES GAME FOLDER
        If System.IO.Directory.Exists(Path_PES) = True Then
            ' Directory.Exists returns False for an empty path, so a folder path blanked on an
            ' earlier run lands in the not-found branch without raising an exception.
            PictureBox_PES_Folder.BackgroundImage = My.Resources.Find_24
            ' Original_Game_Version names the folder in both the found and the not-found messages,
            ' so the two lines read alike.
            ListBoxFileExiste.Items.Add(Original_Game_Version & " folder found")
        Else
            ' Same blanking as for the option file, but without a log entry.
            Path_PES = ""
            TextBox_PES_Folder.Text = ""
            PictureBox_PES_Folder.BackgroundImage = My.Resources.Not_Find_24
            ListBoxFileNotFound.Items.Add(Original_Game_Version & " folder not found")
        End If

        'TEST PES DLC FOLDER
        If IO.Directory.Exists(Path_DLC_Folder) = True Then
            ' The DLC folder only gets an icon and a message here. Its contents matter only
            ' through the Path_dt0f search that follows.
            PictureBox_DLC_Folder.BackgroundImage = My.Resources.Find_24
            ListBoxFileExiste.Items.Add("DLC folder found")
            ' GetFiles returns every match in all subfolders. The loop keeps assigning, so
            ' Path_dt0f ends as the last match listed. With no match the field keeps its previous
            ' value. This pattern is reused below to match folder names under the Kitserver image
            ' root.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(Path_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, Extra_DLC_IMG_Search_2013)
                ' Path_dt0f is not tested until the very end of the method, after all the
                ' Kitserver checks.
                Path_dt0f = foundFile
            Next foundFile
        Else
            ' Blanked like the other top-level paths. Path_dt0f is not cleared here, so its final
            ' test depends on the value it held before this call.
            Path_DLC_Folder = ""
            TextBox_DLC_Folder.Text = ""
            PictureBox_DLC_Folder.BackgroundImage = My.Resources.Not_Find_24
            ListBoxFileNotFound.Items.Add("DLC folder not found")
        End If

        'TEST PES EXE
        If IO.File.Exists(Path_PES_EXE) = True Then
            ' The executable's file name, not the full path, goes into the found message.
            PictureBox_PES_EXE.BackgroundImage = My.Resources.Find_24
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_PES_EXE) & " found")
            Dim myFileVersionInfo As System.Diagnostics.FileVersionInfo
            ' GetVersionInfo reads the version resource of the executable. FileVersion is Nothing
            ' when the file carries no version string, and the text box then shows empty.
            myFileVersionInfo = System.Diagnostics.FileVersionInfo.GetVersionInfo(Path_PES_EXE)
            ' Version_Game_OF keeps the version for the rest of the program and keeps it unchanged
            ' when the executable is missing on a later run.
            Version_Game_OF = myFileVersionInfo.FileVersion
            TextBox_PES_Version.Text = Version_Game_OF
        Else
            ' Blanking the path and its text box here mirrors the option file branch.
            Path_PES_EXE = ""
            TextBox_Path_PES_Exe.Text = ""
            PictureBox_PES_EXE.BackgroundImage = My.Resources.Not_Find_24
            ' The not-found message uses Original_Game_Exe_Name because Path_PES_EXE has just been
            ' blanked and would give an empty name.
            ListBoxFileNotFound.Items.Add(Original_Game_Exe_Name & " file not found")
            ' As with the option file, the version field is not recomputed here. The box shows the
            ' value it already held.
            TextBox_PES_Version.Text = Version_Game_OF
        End If

        'TEST OF 2013 SETTINGS EXE
        If System.IO.File.Exists(Path_Settings_EXE) = True Then
            ' Path_Settings_EXE is not read from any control in this method, so its value must be
            ' set before the call. It gets list lines but no icon.
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Settings_EXE) & " found")
        Else

            ' Blanked on failure like the other top-level paths, but there is no text box to
            ' clear.
            Path_Settings_EXE = ""
            ' The message uses a fixed name rather than the path, which the line above has just
            ' emptied.
            ListBoxFileNotFound.Items.Add("settings.exe not found")
        End If

        'TEST KITSERVER FOLDER
        If System.IO.Directory.Exists(Path_Kitserver) = True Then
            ' The Kitserver folder itself is only tested for existence. The data folders are
            ' searched under Path_Kitserver_Img instead.
            PictureBox_Kitserver_Folder.BackgroundImage = My.Resources.Find_24
            ListBoxFileExiste.Items.Add("Kitserver folder found")
        Else
            ' The path and its text box are blanked together, as for the game folder.
            Path_Kitserver = ""
            TextBoxKitserver.Text = ""
            PictureBox_Kitserver_Folder.BackgroundImage = My.Resources.Not_Find_24
            ListBoxFileNotFound.Items.Add("Kitserver folder not found")
        End If

        'TEST KITSERVER IMG FOLDER
        If IO.Directory.Exists(Path_Kitserver_Img) = True Then
            ' When this folder exists, the five searches below fill the folder fields that the
            ' next five existence tests read.
            PictureBox_Kitserver_IMG_Folder.BackgroundImage = My.Resources.Find_24
            ListBoxFileExiste.Items.Add("Kitserver IMG folder found")
            'FIND DATABASE IMG FOLDER 
            For Each foundDirectory2013 As String In My.Computer.FileSystem.GetDirectories(Path_Kitserver_Img, FileIO.SearchOption.SearchAllSubDirectories, DataBase_IMG_Search_2013)
                ' A recursive GetDirectories with DataBase_IMG_Search_2013 as the wildcard. The
                ' loop leaves the last matching folder in Path_Kitserver_Database_Folder. If
                ' nothing matches, the field is not touched.
                Path_Kitserver_Database_Folder = foundDirectory2013
            Next foundDirectory2013

            'FIND EXTRA_DLC IMG FOLDER 
            For Each foundDirectoryExtra_DLC As String In My.Computer.FileSystem.GetDirectories(Path_Kitserver_Img, FileIO.SearchOption.SearchAllSubDirectories, Extra_DLC_IMG_Search_2013)
                ' This is the same wildcard used on the DLC folder for files, here matched against
                ' folder names. The last matching folder becomes Path_Kitserver_Extra_DLC_Folder.
                Path_Kitserver_Extra_DLC_Folder = foundDirectoryExtra_DLC
            Next foundDirectoryExtra_DLC


            'FIND CHANTS_MAP IMG FOLDER 
            For Each foundDirectoryChants_Map As String In My.Computer.FileSystem.GetDirectories(Path_Kitserver_Img, FileIO.SearchOption.SearchAllSubDirectories, Chants_Map_IMG_Name_2013_Search)
                ' The chants map folder found here is the only place the base callnames and chants
                ' files are searched later.
                Path_Kitserver_Chants_Map_Folder = foundDirectoryChants_Map
            Next foundDirectoryChants_Map


            'FIND GRAPHICS IMG FOLDER
            For Each foundDirectory2013 As String In My.Computer.FileSystem.GetDirectories(Path_Kitserver_Img, FileIO.SearchOption.SearchAllSubDirectories, Boots_IMG_2013_Search)
                ' The folder matched by the boots wildcard is stored as the graphics folder. It
                ' later supplies only the boots preview file.
                Path_Kitserver_Graphics_Folder = foundDirectory2013
            Next foundDirectory2013


            'FIND BANNERS_PREVIEW IMG FOLDER
            For Each foundDirectoryBannersPreview2013 As String In My.Computer.FileSystem.GetDirectories(Path_Kitserver_Img, FileIO.SearchOption.SearchAllSubDirectories, Banners_Preview_IMG_Search_2013)
                ' The banners folder found here later supplies Path_Banners_Preview_File and
                ' nothing else.
                Path_Kitserver_Banners_Folder = foundDirectoryBannersPreview2013
            Next foundDirectoryBannersPreview2013

        Else
            ' Only the icon and the message change on this branch. Path_Kitserver_Img, its text
            ' box and the five folder fields all keep the values they held before.
            PictureBox_Kitserver_IMG_Folder.BackgroundImage = My.Resources.Not_Find_24
            ListBoxFileNotFound.Items.Add("Kitserver IMG folder not found")
        End If


        'TEST DATABASE_IMG_2013 FOLDER
        If IO.Directory.Exists(Path_Kitserver_Database_Folder) = True Then
            ' This test reads a field that only the search above fills. If that search did not run
            ' or matched nothing, the field's earlier value decides the result. The tab page gets
            ' the 16-pixel icon.
            XtraTabPage_dt04.Image = My.Resources.Find_16
            ' DataBase_IMG_Name_2013 labels the folder in both messages, independent of the actual
            ' folder name found.
            ListBoxFileExiste.Items.Add("Kitserver " & DataBase_IMG_Name_2013 & " folder found")

            '******************************************************************
            'PATH CL KITS DB 2013
            '******************************************************************
            For Each foundDBClKits2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & CL_Kits_DB_Filename_2013)
                ' Each file search puts "*" before the expected file name, so any file whose name
                ' ends with that text matches in any subfolder. For example, both N and "unnamed"
                ' & N match "*" & N. With several matches, the last one listed wins.
                Path_CL_Kits_Data_DB = foundDBClKits2013
            Next foundDBClKits2013


            '******************************************************************
            'PATH BALLS DB 2013
            '******************************************************************
            For Each foundDBBalls2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Balls_DB_Filename_2013)
                ' Same search for the balls database. With no match, Path_Balls_Data_DB keeps its
                ' previous value, which the balls test further down then checks.
                Path_Balls_Data_DB = foundDBBalls2013
            Next foundDBBalls2013

            '******************************************************************
            'PATH NATIONALITIES DB 2013
            '******************************************************************
            For Each foundDBNationalities2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Nationalities_DB_Filename_2013)
                ' The nationalities file located here is checked again with File.Exists further
                ' down, where PictureBox_Nationalities_DB gets its icon.
                Path_Nationalities_Data_DB = foundDBNationalities2013
            Next foundDBNationalities2013

            '******************************************************************
            'PATH NATIONALITIES GROUPS DB 2013
            '******************************************************************
            For Each foundDBNationalitiesGroups2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Nationalities_Groups_DB_Filename_2013)
                ' The nationalities groups search is independent of the one above. Its pattern is
                ' built from its own filename constant, so the two results do not overlap unless
                ' those constants share an ending.
                Path_Nationalities_Groups_DB = foundDBNationalitiesGroups2013
            Next foundDBNationalitiesGroups2013

            '******************************************************************
            'PATH PLAYERS DB 2013
            '******************************************************************
            For Each foundDBPlayers2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Players_DB_Filename_2013)
                ' The players file located here feeds the PictureBox_Players_DB test. Its CLB
                ' counterpart is searched separately a few blocks below.
                Path_Players_Data_DB = foundDBPlayers2013
            Next foundDBPlayers2013

            '******************************************************************
            'PATH BOOTS DB 2013
            '******************************************************************
            For Each foundDBBoots2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Boots_DB_Filename_2013)
                ' The boots database path is set only here. The boots preview file comes from the
                ' graphics folder instead.
                Path_Boots_Data_DB = foundDBBoots2013
            Next foundDBBoots2013

            '******************************************************************
            'PATH FORMATIONS DB 2013
            '******************************************************************
            For Each foundDBFormations2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Formations_DB_Filename_2013)
                ' The formations database path found here is rechecked in the formations picture
                ' box test.
                Path_Formations_Data_DB = foundDBFormations2013
            Next foundDBFormations2013

            '******************************************************************
            'PATH TEAMS_NAMES DB 2013
            '******************************************************************
            For Each foundDBTeamsNames2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Teams_Names_DB_Filename_2013)
                ' The team names database path found here is rechecked in the team names picture
                ' box test.
                Path_TeamsNames_Data_DB = foundDBTeamsNames2013
            Next foundDBTeamsNames2013

            '******************************************************************
            'PATH ROSTERS DB 2013
            '******************************************************************
            For Each foundDBRosters2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Rosters_DB_Filename_2013)
                ' The rosters database path; the last match in the recursive listing wins.
                Path_Rosters_Data_DB = foundDBRosters2013
            Next foundDBRosters2013

            '******************************************************************
            'PATH TEAMS FILE 2013
            '******************************************************************
            For Each foundDBTeams2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Teams_DB_Filename_2013)
                ' The teams file path, later shown through PictureBox_Teams_Data_DB.
                Path_Teams_Data_DB = foundDBTeams2013
            Next foundDBTeams2013


            '******************************************************************
            'PATH LEAGUES DB 2013
            '******************************************************************
            For Each foundDBLeagues2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Leagues_DB_Filename_2013)
                ' The leagues database path, later shown through PictureBox_Leagues_DB.
                Path_Leagues_Data_DB = foundDBLeagues2013
            Next foundDBLeagues2013


            '******************************************************************
            'PATH KITS DB 2013
            '******************************************************************
            For Each foundDBKits2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Kits_DB_Filename_2013)
                ' The kits database path. The CL kits file at the top of this block uses a
                ' separate constant and field.
                Path_Kits_Data_DB = foundDBKits2013
            Next foundDBKits2013

            '******************************************************************
            'PATH FLAGS_128 FILE 2013
            '******************************************************************
            For Each foundFlags1282013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Flags_128_Filename_2013)
                ' The flags file is stored in a field named _File rather than _Data_DB, but it is
                ' located and tested the same way.
                Path_Flags_128_File = foundFlags1282013
            Next foundFlags1282013

            '******************************************************************
            'PATH PLAYERS CLB DB 2013
            '******************************************************************
            For Each foundDBPlayersCLB2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Players_CLB_DB_Filename_2013)
                ' The CLB group starts here. It has seven searches parallel to the main ones, each
                ' with its own filename constant and Path_ field.
                Path_Players_CLB_Data_DB = foundDBPlayersCLB2013
            Next foundDBPlayersCLB2013

            '******************************************************************
            'PATH FORMATIONS CLB DB 2013
            '******************************************************************
            For Each foundDBFormationsCLB2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Formations_CLB_DB_Filename_2013)
                ' The CLB formations path, independent of the main formations path above.
                Path_Formations_CLB_Data_DB = foundDBFormationsCLB2013
            Next foundDBFormationsCLB2013

            '******************************************************************
            'PATH TEAMS_NAMES CLB DB 2013
            '******************************************************************
            For Each foundDBTeamsNamesCLB2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Teams_Names_CLB_DB_Filename_2013)
                ' The CLB team names path; with no match the previous value is kept.
                Path_TeamsNames_CLB_Data_DB = foundDBTeamsNamesCLB2013
            Next foundDBTeamsNamesCLB2013

            '******************************************************************
            'PATH ROSTERS CLB DB 2013
            '******************************************************************
            For Each foundDBRostersCLB2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Rosters_CLB_DB_Filename_2013)
                ' The CLB rosters path; the last match in the recursive listing wins.
                Path_Rosters_CLB_Data_DB = foundDBRostersCLB2013
            Next foundDBRostersCLB2013

            '******************************************************************
            'PATH TEAMS CLB FILE 2013
            '******************************************************************
            For Each foundDBTeamsCLB2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Teams_CLB_DB_Filename_2013)
                ' The CLB teams path, later shown through PictureBox_Teams_Data_CLB_DB.
                Path_Teams_CLB_Data_DB = foundDBTeamsCLB2013
            Next foundDBTeamsCLB2013

            '******************************************************************
            'PATH LEAGUES CLB DB 2013
            '******************************************************************
            For Each foundDBLeaguesCLB2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Leagues_CLB_DB_Filename_2013)
                ' The CLB leagues path, later shown through PictureBox_Leagues_CLB_DB.
                Path_Leagues_CLB_Data_DB = foundDBLeaguesCLB2013
            Next foundDBLeaguesCLB2013

            '******************************************************************
            'PATH KITS CLB DB 2013
            '******************************************************************
            For Each foundDBKitsCLB2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Kits_CLB_DB_Filename_2013)
                ' The CLB kits path closes the database folder searches. From here on, nothing
                ' else reads Path_Kitserver_Database_Folder.
                Path_Kits_CLB_Data_DB = foundDBKitsCLB2013
            Next foundDBKitsCLB2013
        Else

            ' On this branch, none of the database path fields is touched. The per-file tests
            ' further down therefore decide from whatever those fields held before this call.
            XtraTabPage_dt04.Image = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("Kitserver " & DataBase_IMG_Name_2013 & " folder not found")
        End If


        'TEST EXTRA_DLC_IMG_2013 FOLDER
        If IO.Directory.Exists(Path_Kitserver_Extra_DLC_Folder) = True Then
            ' The DLC image folder sets both a tab icon and a picture box. The base database
            ' folder sets only its tab.
            XtraTabPage_dt0f.Image = My.Resources.Find_16
            PictureBox_dt0f.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add("Kitserver " & Extra_DLC_IMG_Name_2013 & " folder found")

            '******************************************************************
            'PATH CL KITS DB 2013
            '******************************************************************
            For Each foundExtra_DLC_DBClKits2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_CL_Kits_DB_Filename_2013)
                ' The DLC searches repeat the base pattern inside Path_Kitserver_Extra_DLC_Folder,
                ' using the Extra_DLC filename constants. Each result goes to its own
                ' Path_Extra_DLC_ field.
                Path_Extra_DLC_CL_Kits_Data_DB = foundExtra_DLC_DBClKits2013
            Next foundExtra_DLC_DBClKits2013


            '******************************************************************
            'PATH BALLS DB 2013
            '******************************************************************
            For Each foundExtra_DLC_DBBalls2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Balls_DB_Filename_2013)
                ' The DLC balls path; with no match the field keeps its previous value.
                Path_Extra_DLC_Balls_Data_DB = foundExtra_DLC_DBBalls2013
            Next foundExtra_DLC_DBBalls2013


            '******************************************************************
            'PATH LOCKED_PLAYERS DB 2013
            '******************************************************************
            For Each foundExtra_DLC_DBLocked_Players2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Locked_Players_DB_Filename_2013)
                ' The locked players file exists only in the DLC set and has no base-game
                ' counterpart searched in this method.
                Path_Extra_DLC_Locked_Players_Data_DB = foundExtra_DLC_DBLocked_Players2013
            Next foundExtra_DLC_DBLocked_Players2013

            '******************************************************************
            'PATH PLAYERS DB 2013
            '******************************************************************
            For Each foundExtra_DLC_DBPlayers2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Players_DB_Filename_2013)
                ' The DLC players path, kept apart from the locked players path just above.
                Path_Extra_DLC_Players_Data_DB = foundExtra_DLC_DBPlayers2013
            Next foundExtra_DLC_DBPlayers2013

            '******************************************************************
            'PATH BOOTS DB 2013
            '******************************************************************
            For Each foundExtra_DLC_DBBoots2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Boots_DB_Filename_2013)
                ' The DLC boots database path. The DLC boots preview file is searched later in
                ' this same folder.
                Path_Extra_DLC_Boots_Data_DB = foundExtra_DLC_DBBoots2013
            Next foundExtra_DLC_DBBoots2013

            '******************************************************************
            'PATH FORMATIONS DB 2013
            '******************************************************************
            For Each foundExtra_DLC_DBFormations2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Formations_DB_Filename_2013)
                ' The DLC formations path, rechecked in the PictureBox_Formations_DB_DLC test.
                Path_Extra_DLC_Formations_Data_DB = foundExtra_DLC_DBFormations2013
            Next foundExtra_DLC_DBFormations2013

            '******************************************************************
            'PATH TEAMS_NAMES DB 2013
            '******************************************************************
            For Each foundExtra_DLC_DBTeamsNames2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Teams_Names_DB_Filename_2013)
                ' The DLC team names path, rechecked in the PictureBox_TeamsNames_DB_DLC test.
                Path_Extra_DLC_TeamsNames_Data_DB = foundExtra_DLC_DBTeamsNames2013
            Next foundExtra_DLC_DBTeamsNames2013

            '******************************************************************
            'PATH ROSTERS DB 2013
            '******************************************************************
            For Each foundExtra_DLC_DBRosters2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Rosters_DB_Filename_2013)
                ' The DLC rosters path; the last match in the recursive listing wins.
                Path_Extra_DLC_Rosters_Data_DB = foundExtra_DLC_DBRosters2013
            Next foundExtra_DLC_DBRosters2013

            '******************************************************************
            'PATH TEAMS FILE 2013
            '******************************************************************
            For Each foundExtra_DLC_DBTeams2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Teams_DB_Filename_2013)
                ' The DLC teams path, later shown through PictureBox_Teams_Data_DB_DLC.
                Path_Extra_DLC_Teams_Data_DB = foundExtra_DLC_DBTeams2013
            Next foundExtra_DLC_DBTeams2013


            '******************************************************************
            'PATH LEAGUES DB 2013
            '******************************************************************
            For Each foundExtra_DLC_DBLeagues2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Leagues_DB_Filename_2013)
                ' The DLC leagues path, later shown through PictureBox_Leagues_DB_DLC.
                Path_Extra_DLC_Leagues_Data_DB = foundExtra_DLC_DBLeagues2013
            Next foundExtra_DLC_DBLeagues2013


            '******************************************************************
            'PATH KITS DB 2013
            '******************************************************************
            For Each foundExtra_DLC_DBKits2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Kits_DB_Filename_2013)
                ' The DLC kits path. The DLC CL kits file at the start of this block uses a
                ' separate constant.
                Path_Extra_DLC_Kits_Data_DB = foundExtra_DLC_DBKits2013
            Next foundExtra_DLC_DBKits2013

            '******************************************************************
            'PATH FLAGS_128 FILE 2013
            '******************************************************************
            For Each foundExtra_DLC_DBFlags1282013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Flags_128_Filename_2013)
                ' The DLC flags file, stored in a field named _File like its base counterpart.
                Path_Extra_DLC_Flags_128_File = foundExtra_DLC_DBFlags1282013
            Next foundExtra_DLC_DBFlags1282013

            '******************************************************************
            'PATH PLAYERS CLB DB 2013
            '******************************************************************
            For Each foundExtra_DLC_DBPlayersCLB2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Players_CLB_DB_Filename_2013)
                ' The DLC CLB searches start here, mirroring the base CLB group but inside the DLC
                ' folder.
                Path_Extra_DLC_Players_CLB_Data_DB = foundExtra_DLC_DBPlayersCLB2013
            Next foundExtra_DLC_DBPlayersCLB2013

            '******************************************************************
            'PATH FORMATIONS CLB DB 2013
            '******************************************************************
            For Each foundExtra_DLC_DBFormationsCLB2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Formations_CLB_DB_Filename_2013)
                ' The DLC CLB formations path; with no match the previous value is kept.
                Path_Extra_DLC_Formations_CLB_Data_DB = foundExtra_DLC_DBFormationsCLB2013
            Next foundExtra_DLC_DBFormationsCLB2013

            '******************************************************************
            'PATH TEAMS_NAMES CLB DB 2013
            '******************************************************************
            For Each foundExtra_DLC_DBTeamsNamesCLB2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Teams_Names_CLB_DB_Filename_2013)
                ' The DLC CLB team names path, later shown through
                ' PictureBox_TeamsNames_CLB_DB_DLC.
                Path_Extra_DLC_TeamsNames_CLB_Data_DB = foundExtra_DLC_DBTeamsNamesCLB2013
            Next foundExtra_DLC_DBTeamsNamesCLB2013

            '******************************************************************
            'PATH ROSTERS CLB DB 2013
            '******************************************************************
            For Each foundExtra_DLC_DBRostersCLB2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Rosters_CLB_DB_Filename_2013)
                ' The DLC CLB rosters path; the last match in the recursive listing wins.
                Path_Extra_DLC_Rosters_CLB_Data_DB = foundExtra_DLC_DBRostersCLB2013
            Next foundExtra_DLC_DBRostersCLB2013

            '******************************************************************
            'PATH TEAMS CLB FILE 2013
            '******************************************************************
            For Each foundExtra_DLC_DBTeamsCLB2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Teams_CLB_DB_Filename_2013)
                ' The DLC CLB teams path, later shown through PictureBox_Teams_Data_CLB_DB_DLC.
                Path_Extra_DLC_Teams_CLB_Data_DB = foundExtra_DLC_DBTeamsCLB2013
            Next foundExtra_DLC_DBTeamsCLB2013

            '******************************************************************
            'PATH LEAGUES CLB DB 2013
            '******************************************************************
            For Each foundExtra_DLC_DBLeaguesCLB2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Leagues_CLB_DB_Filename_2013)
                ' The DLC CLB leagues path, later shown through PictureBox_Leagues_CLB_DB_DLC.
                Path_Extra_DLC_Leagues_CLB_Data_DB = foundExtra_DLC_DBLeaguesCLB2013
            Next foundExtra_DLC_DBLeaguesCLB2013

            '******************************************************************
            'PATH KITS CLB DB 2013
            '******************************************************************
            For Each foundExtra_DLC_DBKitsCLB2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Kits_CLB_DB_Filename_2013)
                ' The DLC CLB kits path. The CLB searches end here, and the DLC-only chants,
                ' preview and callnames files follow.
                Path_Extra_DLC_Kits_CLB_Data_DB = foundExtra_DLC_DBKitsCLB2013
            Next foundExtra_DLC_DBKitsCLB2013

            '******************************************************************
            'PATH EXTRA_DLC_CHANT FILE 2013
            '******************************************************************
            For Each foundExtra_DLC_Chants2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Chants_DB_Filename_2013)
                ' The DLC chants file is found in the DLC folder, while the base chants file is
                ' found in the chants map folder.
                Path_Extra_DLC_Chants_Data_DB = foundExtra_DLC_Chants2013
            Next foundExtra_DLC_Chants2013

            '******************************************************************
            'PATH BOOTS_PREVIEW_DLC FILE 2013
            '******************************************************************
            For Each foundExtra_DLC_Boots_Preview2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Boots_Preview_Filename_2013)
                ' The DLC boots preview file is found in the DLC folder, while the base preview is
                ' found in the graphics folder.
                Path_Extra_DLC_Boots_Preview_File = foundExtra_DLC_Boots_Preview2013
            Next foundExtra_DLC_Boots_Preview2013

            '******************************************************************
            'PATH CALLNAMES_DLC_BRA FILE 2013
            '******************************************************************
            For Each foundExtra_DLC_Callnames_BRA_DB2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Callnames_DB_BRA_Filename_2013)
                ' From here there is one callnames search per language suffix. Each uses its own
                ' constant and field, so a missing language affects only its own test.
                Path_Extra_DLC_Callnames_BRA_Data_DB = foundExtra_DLC_Callnames_BRA_DB2013
            Next foundExtra_DLC_Callnames_BRA_DB2013

            '******************************************************************
            'PATH CALLNAMES_DLC_ENG FILE 2013
            '******************************************************************
            For Each foundExtra_DLC_Callnames_ENG_DB2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Callnames_DB_ENG_Filename_2013)
                ' The DLC English callnames path is separate from the base English callnames,
                ' which the chants map folder supplies.
                Path_Extra_DLC_Callnames_ENG_Data_DB = foundExtra_DLC_Callnames_ENG_DB2013
            Next foundExtra_DLC_Callnames_ENG_DB2013


            '******************************************************************
            'PATH CALLNAMES_DLC_FRE FILE 2013
            '******************************************************************
            For Each foundExtra_DLC_Callnames_FRE_DB2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Callnames_DB_FRE_Filename_2013)
                ' The French callnames path; with no match the field keeps its previous value.
                Path_Extra_DLC_Callnames_FRE_Data_DB = foundExtra_DLC_Callnames_FRE_DB2013
            Next foundExtra_DLC_Callnames_FRE_DB2013

            '******************************************************************
            'PATH CALLNAMES_DLC_GER FILE 2013
            '******************************************************************
            For Each foundExtra_DLC_Callnames_GER_DB2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Callnames_DB_GER_Filename_2013)
                ' The German callnames path; the last match in the recursive listing wins.
                Path_Extra_DLC_Callnames_GER_Data_DB = foundExtra_DLC_Callnames_GER_DB2013
            Next foundExtra_DLC_Callnames_GER_DB2013

            '******************************************************************
            'PATH CALLNAMES_DLC_GRE FILE 2013
            '******************************************************************
            For Each foundExtra_DLC_Callnames_GRE_DB2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Callnames_DB_GRE_Filename_2013)
                ' The Greek callnames path, rechecked by PictureBox_Callnames_GRE_DLC.
                Path_Extra_DLC_Callnames_GRE_Data_DB = foundExtra_DLC_Callnames_GRE_DB2013
            Next foundExtra_DLC_Callnames_GRE_DB2013

            '******************************************************************
            'PATH CALLNAMES_DLC_ITA FILE 2013
            '******************************************************************
            For Each foundExtra_DLC_Callnames_ITA_DB2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Callnames_DB_ITA_Filename_2013)
                ' The Italian callnames path, rechecked by PictureBox_Callnames_ITA_DLC.
                Path_Extra_DLC_Callnames_ITA_Data_DB = foundExtra_DLC_Callnames_ITA_DB2013
            Next foundExtra_DLC_Callnames_ITA_DB2013

            '******************************************************************
            'PATH CALLNAMES_DLC_JAP FILE 2013
            '******************************************************************
            For Each foundExtra_DLC_Callnames_JAP_DB2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Callnames_DB_JAP_Filename_2013)
                ' The Japanese callnames path, rechecked by PictureBox_Callnames_JAP_DLC.
                Path_Extra_DLC_Callnames_JAP_Data_DB = foundExtra_DLC_Callnames_JAP_DB2013
            Next foundExtra_DLC_Callnames_JAP_DB2013

            '******************************************************************
            'PATH CALLNAMES_DLC_MEX FILE 2013
            '******************************************************************
            For Each foundExtra_DLC_Callnames_MEX_DB2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Callnames_DB_MEX_Filename_2013)
                ' The MEX callnames path, rechecked by PictureBox_Callnames_MEX_DLC.
                Path_Extra_DLC_Callnames_MEX_Data_DB = foundExtra_DLC_Callnames_MEX_DB2013
            Next foundExtra_DLC_Callnames_MEX_DB2013

            '******************************************************************
            'PATH CALLNAMES_DLC_POR FILE 2013
            '******************************************************************
            For Each foundExtra_DLC_Callnames_POR_DB2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Callnames_DB_POR_Filename_2013)
                ' The Portuguese callnames path, rechecked by PictureBox_Callnames_POR_DLC.
                Path_Extra_DLC_Callnames_POR_Data_DB = foundExtra_DLC_Callnames_POR_DB2013
            Next foundExtra_DLC_Callnames_POR_DB2013

            '******************************************************************
            'PATH CALLNAMES_DLC_SPA FILE 2013
            '******************************************************************
            For Each foundExtra_DLC_Callnames_SPA_DB2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Extra_DLC_Callnames_DB_SPA_Filename_2013)
                ' The Spanish callnames path, last of the DLC searches.
                Path_Extra_DLC_Callnames_SPA_Data_DB = foundExtra_DLC_Callnames_SPA_DB2013
            Next foundExtra_DLC_Callnames_SPA_DB2013
        Else
            ' On this branch, none of the DLC path fields is touched, so each DLC file test below
            ' reads whatever value its field already held.
            PictureBox_dt0f.BackgroundImage = My.Resources.Not_Find_16
            XtraTabPage_dt0f.Image = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("Kitserver " & Extra_DLC_IMG_Name_2013 & " folder not found")
        End If

        'TEST CHANTS_MAP_IMG_2013 FOLDER
        If IO.Directory.Exists(Path_Kitserver_Chants_Map_Folder) = True Then
            ' The chants map folder supplies only two files: the base English callnames and the
            ' chants database.
            XtraTabPage_dt03.Image = My.Resources.Find_16
            ListBoxFileExiste.Items.Add("Kitserver " & Chants_Map_IMG_Name_2013 & " folder found")

            '******************************************************************
            'PATH CALLNAMES DB 2013
            '******************************************************************
            For Each foundDBCallnamesENG2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Chants_Map_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Callnames_DB_ENG_Filename_2013)
                ' Only the English callnames file is searched in the base set. The other languages
                ' appear only among the DLC files.
                Path_Callnames_ENG_Data_DB = foundDBCallnamesENG2013
            Next foundDBCallnamesENG2013

            '******************************************************************
            'PATH CHANTS FILE 2013
            '******************************************************************
            For Each foundDBChants2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Chants_Map_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Chants_DB_Filename_2013)
                ' The chants database path, later shown through PictureBox_Chants.
                Path_Chants_Data_DB = foundDBChants2013
            Next foundDBChants2013

        Else
            ' Both the callnames and chants fields keep their earlier values on this branch.
            XtraTabPage_dt03.Image = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("Kitserver " & Chants_Map_IMG_Name_2013 & " folder not found")
        End If

        'TEST BANNERS_PREVIEW_IMG_2013 FOLDER
        If IO.Directory.Exists(Path_Kitserver_Banners_Folder) = True Then
            ' The banners folder sets only its tab icon here. The file itself gets a picture box
            ' further down.
            XtraTabPage_dt07.Image = My.Resources.Find_16
            ListBoxFileExiste.Items.Add("Kitserver " & Banners_Preview_IMG_2013 & " folder found")

            '******************************************************************
            'PATH BANNERS_PREVIEW FILE 2013
            '******************************************************************
            For Each foundDBBannersPreview2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Banners_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Banners_Preview_Filename_2013)
                ' The banners preview path; the last match in the recursive listing wins.
                Path_Banners_Preview_File = foundDBBannersPreview2013
            Next foundDBBannersPreview2013

        Else
            ' Path_Banners_Preview_File is left unchanged when the banners folder is missing.
            XtraTabPage_dt07.Image = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("Kitserver " & Banners_Preview_IMG_2013 & " folder not found")
        End If


        'TEST GRAPHICS_IMG_2013 FOLDER
        If IO.Directory.Exists(Path_Kitserver_Graphics_Folder) = True Then
            ' Boots_IMG_2013 labels this folder, which is stored in
            ' Path_Kitserver_Graphics_Folder.
            XtraTabPage_dt0c.Image = My.Resources.Find_16
            ListBoxFileExiste.Items.Add("Kitserver " & Boots_IMG_2013 & " folder found")

            '******************************************************************
            'PATH BOOTS_PREVIEW FILE 2013
            '******************************************************************
            For Each foundBootsPreview2013 As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Graphics_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*" & Boots_Preview_Filename_2013)
                ' Only the boots preview file is searched in the graphics folder.
                Path_Boots_Preview_File = foundBootsPreview2013
            Next foundBootsPreview2013
        Else
            ' Path_Boots_Preview_File keeps its earlier value on this branch.
            XtraTabPage_dt0c.Image = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("Kitserver " & Boots_IMG_2013 & " folder not found")
        End If

        'SET BOOTS_PREVIEW PICTUREBOX
        If IO.File.Exists(Path_Boots_Preview_File) = True Then
            ' From here on, each block only tests a path already located, without searching. The
            ' found line shows the real file name through GetFileName.
            PictureBox_Boots_Preview.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Boots_Preview_File) & " found")
        Else
            PictureBox_Boots_Preview.BackgroundImage = My.Resources.Not_Find_16
            ' The not-found line joins "unnamed" and the expected name constant with no separator
            ' between them. The path itself is not used, since it may be empty.
            ListBoxFileNotFound.Items.Add("unnamed" & Boots_Preview_Filename_2013 & " not found")
        End If


        'SET CALLNAMES_DB_ENG_2013 PICTUREBOX
        If IO.File.Exists(Path_Callnames_ENG_Data_DB) = True Then
            ' File.Exists returns False for an empty or unset path, so a callnames file that was
            ' never located shows as not found.
            PictureBox_Callnames_ENG.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Callnames_ENG_Data_DB) & " found")
        Else
            PictureBox_Callnames_ENG.BackgroundImage = My.Resources.Not_Find_16
            ' The not-found message is built from the constant, in the same form as the other file
            ' checks.
            ListBoxFileNotFound.Items.Add("unnamed" & Callnames_DB_ENG_Filename_2013 & " not found")
        End If

        'SET CHANTS_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Chants_Data_DB) = True Then
            ' The chants file check comes after callnames, although both were located in the same
            ' folder.
            PictureBox_Chants.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Chants_Data_DB) & " found")
        Else
            PictureBox_Chants.BackgroundImage = My.Resources.Not_Find_16
            ' An empty line follows inside this Else. It has no effect.
            ListBoxFileNotFound.Items.Add("unnamed" & Chants_DB_Filename_2013 & " not found")

        End If

        'SET CL KITS_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_CL_Kits_Data_DB) = True Then
            ' The CL kits check is the first of the database folder files. The remaining database
            ' checks follow in the order the files were searched.
            PictureBox_CL_Kits_DB.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_CL_Kits_Data_DB) & " found")
        Else
            PictureBox_CL_Kits_DB.BackgroundImage = My.Resources.Not_Find_16
            ' The "unnamed" prefix is the same as in the other not-found lines, so all missing
            ' files appear in one consistent form.
            ListBoxFileNotFound.Items.Add("unnamed" & CL_Kits_DB_Filename_2013 & " not found")
        End If

        'SET BALLS_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Balls_Data_DB) = True Then
            ' The balls check reads Path_Balls_Data_DB as the search left it, or as it was before
            ' if the search did not run.
            PictureBox_Balls_DB.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Balls_Data_DB) & " found")
        Else
            PictureBox_Balls_DB.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Balls_DB_Filename_2013 & " not found")
        End If

        'SET NATIONALITIES_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Nationalities_Data_DB) = True Then
            ' The nationalities result is independent of the nationalities groups result below.
            ' Each has its own field and picture box.
            PictureBox_Nationalities_DB.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Nationalities_Data_DB) & " found")
        Else
            PictureBox_Nationalities_DB.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Nationalities_DB_Filename_2013 & " not found")
        End If

        'SET NATIONALITIES_GROUPS_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Nationalities_Groups_DB) = True Then
            ' The groups field is named Path_Nationalities_Groups_DB, without _Data, unlike most
            ' of its neighbours.
            PictureBox_Nationalities_Groups_DB.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Nationalities_Groups_DB) & " found")
        Else
            PictureBox_Nationalities_Groups_DB.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Nationalities_Groups_DB_Filename_2013 & " not found")
        End If

        'SET PLAYERS_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Players_Data_DB) = True Then
            ' Players database check; only the base players file is tested here.
            PictureBox_Players_DB.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Players_Data_DB) & " found")
        Else
            PictureBox_Players_DB.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Players_DB_Filename_2013 & " not found")
        End If

        'SET BOOTS_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Boots_Data_DB) = True Then
            ' Boots database check, separate from the boots preview check at the top of this pass.
            PictureBox_Boots_DB.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Boots_Data_DB) & " found")
        Else
            PictureBox_Boots_DB.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Boots_DB_Filename_2013 & " not found")
        End If

        'SET FORMATIONS_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Formations_Data_DB) = True Then
            ' Formations database check.
            PictureBox_Formations_DB.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Formations_Data_DB) & " found")
        Else
            PictureBox_Formations_DB.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Formations_DB_Filename_2013 & " not found")
        End If

        'SET TEAMS_NAMES_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_TeamsNames_Data_DB) = True Then
            ' Team names database check.
            PictureBox_TeamsNames_DB.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_TeamsNames_Data_DB) & " found")
        Else
            PictureBox_TeamsNames_DB.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Teams_Names_DB_Filename_2013 & " not found")
        End If

        'SET ROSTERS_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Rosters_Data_DB) = True Then
            ' Rosters database check.
            PictureBox_Rosters_DB.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Rosters_Data_DB) & " found")
        Else
            PictureBox_Rosters_DB.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Rosters_DB_Filename_2013 & " not found")
        End If

        'SET TEAMS_2013 PICTUREBOX
        If IO.File.Exists(Path_Teams_Data_DB) = True Then
            ' The teams picture box is named with _Data_DB, and the check uses Path_Teams_Data_DB.
            PictureBox_Teams_Data_DB.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Teams_Data_DB) & " found")
        Else
            PictureBox_Teams_Data_DB.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Teams_DB_Filename_2013 & " not found")
        End If

        'SET LEAGUES_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Leagues_Data_DB) = True Then
            ' Leagues database check.
            PictureBox_Leagues_DB.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Leagues_Data_DB) & " found")
        Else
            PictureBox_Leagues_DB.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Leagues_DB_Filename_2013 & " not found")
        End If

        'SET KITS_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Kits_Data_DB) = True Then
            ' Kits database check.
            PictureBox_Kits_DB.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Kits_Data_DB) & " found")
        Else
            PictureBox_Kits_DB.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Kits_DB_Filename_2013 & " not found")
        End If

        'SET FLAGS_128_2013 PICTUREBOX
        If IO.File.Exists(Path_Flags_128_File) = True Then
            ' Flags file check; the field ends in _File but the test is the same.
            PictureBox_Flags_128.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Flags_128_File) & " found")
        Else
            PictureBox_Flags_128.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Flags_128_Filename_2013 & " not found")
        End If

        'SET PLAYERS_CLB_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Players_CLB_Data_DB) = True Then
            ' The CLB checks start here, each pairing a CLB path with its own picture box.
            PictureBox_Players_CLB_DB.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Players_CLB_Data_DB) & " found")
        Else
            PictureBox_Players_CLB_DB.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Players_CLB_DB_Filename_2013 & " not found")
        End If

        'SET FORMATIONS_CLB_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Formations_CLB_Data_DB) = True Then
            ' CLB formations check.
            PictureBox_Formations_CLB_DB.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Formations_CLB_Data_DB) & " found")
        Else
            PictureBox_Formations_CLB_DB.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Formations_CLB_DB_Filename_2013 & " not found")
        End If

        'SET TEAMS_NAMES_CLB_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_TeamsNames_CLB_Data_DB) = True Then
            ' CLB team names check.
            PictureBox_TeamsNames_CLB_DB.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_TeamsNames_CLB_Data_DB) & " found")
        Else
            PictureBox_TeamsNames_CLB_DB.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Teams_Names_CLB_DB_Filename_2013 & " not found")
        End If

        'SET ROSTERS_CLB_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Rosters_CLB_Data_DB) = True Then
            ' CLB rosters check.
            PictureBox_Rosters_CLB_DB.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Rosters_CLB_Data_DB) & " found")
        Else
            PictureBox_Rosters_CLB_DB.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Rosters_CLB_DB_Filename_2013 & " not found")
        End If

        'SET TEAMS_CLB_2013 PICTUREBOX
        If IO.File.Exists(Path_Teams_CLB_Data_DB) = True Then
            ' CLB teams check, through PictureBox_Teams_Data_CLB_DB.
            PictureBox_Teams_Data_CLB_DB.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Teams_CLB_Data_DB) & " found")
        Else
            PictureBox_Teams_Data_CLB_DB.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Teams_CLB_DB_Filename_2013 & " not found")
        End If

        'SET LEAGUES_CLB_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Leagues_CLB_Data_DB) = True Then
            ' CLB leagues check.
            PictureBox_Leagues_CLB_DB.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Leagues_CLB_Data_DB) & " found")
        Else
            PictureBox_Leagues_CLB_DB.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Leagues_CLB_DB_Filename_2013 & " not found")
        End If

        'SET KITS_CLB_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Kits_CLB_Data_DB) = True Then
            ' CLB kits check; the base database checks end here.
            PictureBox_Kits_CLB_DB.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Kits_CLB_Data_DB) & " found")
        Else
            PictureBox_Kits_CLB_DB.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Kits_CLB_DB_Filename_2013 & " not found")
        End If
        'SET BANNERS_PREVIEW_FILE PICTUREBOX
        If IO.File.Exists(Path_Banners_Preview_File) = True Then
            ' The banners preview is checked after the database files, although its folder was
            ' tested before the graphics folder.
            PictureBox_Banners_Preview.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Banners_Preview_File) & " found")
        Else
            PictureBox_Banners_Preview.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Banners_Preview_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_CL_KITS_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_CL_Kits_Data_DB) = True Then
            ' The DLC file checks begin here. Their list lines come after all the base-game lines.
            PictureBox_CL_Kits_DB_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_CL_Kits_Data_DB) & " found")
        Else
            PictureBox_CL_Kits_DB_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_CL_Kits_DB_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_BALLS_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Balls_Data_DB) = True Then
            ' DLC balls check.
            PictureBox_Balls_DB_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Balls_Data_DB) & " found")
        Else
            PictureBox_Balls_DB_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Balls_DB_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_LOCKED_PLAYERS_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Locked_Players_Data_DB) = True Then
            ' DLC locked players check, which has no base counterpart.
            PictureBox_Locked_Players_DB_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Locked_Players_Data_DB) & " found")
        Else
            PictureBox_Locked_Players_DB_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Locked_Players_DB_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_PLAYERS_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Players_Data_DB) = True Then
            ' DLC players check.
            PictureBox_Players_DB_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Players_Data_DB) & " found")
        Else
            PictureBox_Players_DB_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Players_DB_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_BOOTS_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Boots_Data_DB) = True Then
            ' DLC boots database check.
            PictureBox_Boots_DB_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Boots_Data_DB) & " found")
        Else
            PictureBox_Boots_DB_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Boots_DB_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_FORMATIONS_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Formations_Data_DB) = True Then
            ' DLC formations check.
            PictureBox_Formations_DB_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Formations_Data_DB) & " found")
        Else
            PictureBox_Formations_DB_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Formations_DB_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_TEAMS_NAMES_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_TeamsNames_Data_DB) = True Then
            ' DLC team names check.
            PictureBox_TeamsNames_DB_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_TeamsNames_Data_DB) & " found")
        Else
            PictureBox_TeamsNames_DB_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Teams_Names_DB_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_ROSTERS_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Rosters_Data_DB) = True Then
            ' DLC rosters check.
            PictureBox_Rosters_DB_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Rosters_Data_DB) & " found")
        Else
            PictureBox_Rosters_DB_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Rosters_DB_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_TEAMS_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Teams_Data_DB) = True Then
            ' DLC teams check, through PictureBox_Teams_Data_DB_DLC.
            PictureBox_Teams_Data_DB_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Teams_Data_DB) & " found")
        Else
            PictureBox_Teams_Data_DB_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Teams_DB_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_LEAGUES_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Leagues_Data_DB) = True Then
            ' DLC leagues check.
            PictureBox_Leagues_DB_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Leagues_Data_DB) & " found")
        Else
            PictureBox_Leagues_DB_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Leagues_DB_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_KITS_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Kits_Data_DB) = True Then
            ' DLC kits check.
            PictureBox_Kits_DB_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Kits_Data_DB) & " found")
        Else
            PictureBox_Kits_DB_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Kits_DB_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_FLAGS_128_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Flags_128_File) = True Then
            ' DLC flags check.
            PictureBox_Flags_128_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Flags_128_File) & " found")
        Else
            PictureBox_Flags_128_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Flags_128_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_CHANTS_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Chants_Data_DB) = True Then
            ' The DLC chants, preview and callnames checks come before the DLC CLB checks, unlike
            ' the search order. The list lines follow this test order.
            PictureBox_Chants_DB_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Chants_Data_DB) & " found")
        Else
            PictureBox_Chants_DB_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Chants_DB_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_BOOTS_PREVIEW_FILE PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Boots_Preview_File) = True Then
            ' DLC boots preview check.
            PictureBox_Boots_Preview_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Boots_Preview_File) & " found")
        Else
            PictureBox_Boots_Preview_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Boots_Preview_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_CALLNAMES_BRA_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Callnames_BRA_Data_DB) = True Then
            ' One block per callnames language follows, each reading only its own field.
            PictureBox_Callnames_BRA_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Callnames_BRA_Data_DB) & " found")
        Else
            PictureBox_Callnames_BRA_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Callnames_DB_BRA_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_CALLNAMES_ENG_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Callnames_ENG_Data_DB) = True Then
            ' The DLC English callnames check is independent of the base English callnames check
            ' above.
            PictureBox_Callnames_ENG_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Callnames_ENG_Data_DB) & " found")
        Else
            PictureBox_Callnames_ENG_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Callnames_DB_ENG_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_CALLNAMES_FRE_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Callnames_FRE_Data_DB) = True Then
            ' French callnames check.
            PictureBox_Callnames_FRE_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Callnames_FRE_Data_DB) & " found")
        Else
            PictureBox_Callnames_FRE_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Callnames_DB_FRE_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_CALLNAMES_GER_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Callnames_GER_Data_DB) = True Then
            ' German callnames check.
            PictureBox_Callnames_GER_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Callnames_GER_Data_DB) & " found")
        Else
            PictureBox_Callnames_GER_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Callnames_DB_GER_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_CALLNAMES_GRE_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Callnames_GRE_Data_DB) = True Then
            ' Greek callnames check.
            PictureBox_Callnames_GRE_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Callnames_GRE_Data_DB) & " found")
        Else
            PictureBox_Callnames_GRE_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Callnames_DB_GRE_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_CALLNAMES_ITA_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Callnames_ITA_Data_DB) = True Then
            ' Italian callnames check.
            PictureBox_Callnames_ITA_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Callnames_ITA_Data_DB) & " found")
        Else
            PictureBox_Callnames_ITA_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Callnames_DB_ITA_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_CALLNAMES_JAP_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Callnames_JAP_Data_DB) = True Then
            ' Japanese callnames check.
            PictureBox_Callnames_JAP_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Callnames_JAP_Data_DB) & " found")
        Else
            PictureBox_Callnames_JAP_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Callnames_DB_JAP_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_CALLNAMES_MEX_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Callnames_MEX_Data_DB) = True Then
            ' MEX callnames check.
            PictureBox_Callnames_MEX_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Callnames_MEX_Data_DB) & " found")
        Else
            PictureBox_Callnames_MEX_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Callnames_DB_MEX_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_CALLNAMES_POR_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Callnames_POR_Data_DB) = True Then
            ' Portuguese callnames check.
            PictureBox_Callnames_POR_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Callnames_POR_Data_DB) & " found")
        Else
            PictureBox_Callnames_POR_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Callnames_DB_POR_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_CALLNAMES_SPA_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Callnames_SPA_Data_DB) = True Then
            ' Spanish callnames check, last of the languages.
            PictureBox_Callnames_SPA_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Callnames_SPA_Data_DB) & " found")
        Else
            PictureBox_Callnames_SPA_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Callnames_DB_SPA_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_PLAYERS_CLB_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Players_CLB_Data_DB) = True Then
            ' The DLC CLB checks run last among the Kitserver files.
            PictureBox_Players_CLB_DB_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Players_CLB_Data_DB) & " found")
        Else
            PictureBox_Players_CLB_DB_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Players_CLB_DB_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_FORMATIONS_CLB_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Formations_CLB_Data_DB) = True Then
            ' DLC CLB formations check.
            PictureBox_Formations_CLB_DB_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Formations_CLB_Data_DB) & " found")
        Else
            PictureBox_Formations_CLB_DB_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Formations_CLB_DB_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_TEAMS_NAMES_CLB_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_TeamsNames_CLB_Data_DB) = True Then
            ' DLC CLB team names check.
            PictureBox_TeamsNames_CLB_DB_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_TeamsNames_CLB_Data_DB) & " found")
        Else
            PictureBox_TeamsNames_CLB_DB_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Teams_Names_CLB_DB_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_ROSTERS_CLB_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Rosters_CLB_Data_DB) = True Then
            ' DLC CLB rosters check.
            PictureBox_Rosters_CLB_DB_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Rosters_CLB_Data_DB) & " found")
        Else
            PictureBox_Rosters_CLB_DB_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Rosters_CLB_DB_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_TEAMS_CLB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Teams_CLB_Data_DB) = True Then
            ' DLC CLB teams check, through PictureBox_Teams_Data_CLB_DB_DLC.
            PictureBox_Teams_Data_CLB_DB_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Teams_CLB_Data_DB) & " found")
        Else
            PictureBox_Teams_Data_CLB_DB_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Teams_CLB_DB_Filename_2013 & " not found")
        End If

        'SET EXTRA_LEAGUES_CLB_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Leagues_CLB_Data_DB) = True Then
            ' DLC CLB leagues check.
            PictureBox_Leagues_CLB_DB_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Leagues_CLB_Data_DB) & " found")
        Else
            PictureBox_Leagues_CLB_DB_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Leagues_CLB_DB_Filename_2013 & " not found")
        End If

        'SET EXTRA_DLC_KITS_CLB_DB_2013 PICTUREBOX
        If IO.File.Exists(Path_Extra_DLC_Kits_CLB_Data_DB) = True Then
            ' DLC CLB kits check; the picture box checks end here.
            PictureBox_Kits_CLB_DB_DLC.BackgroundImage = My.Resources.Find_16
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_Extra_DLC_Kits_CLB_Data_DB) & " found")
        Else
            PictureBox_Kits_CLB_DB_DLC.BackgroundImage = My.Resources.Not_Find_16
            ListBoxFileNotFound.Items.Add("unnamed" & Extra_DLC_Kits_CLB_DB_Filename_2013 & " not found")
        End If

        ' Path_dt0f is filled only by the DLC folder search near the top. It is tested last and
        ' has no icon, only a list line.
        If IO.File.Exists(Path_dt0f) = True Then
            ListBoxFileExiste.Items.Add(IO.Path.GetFileName(Path_dt0f) & " found")
        Else
            ' Unlike the file checks above, this message has no "unnamed" prefix. It uses the
            ' folder name constant directly.
            ListBoxFileNotFound.Items.Add(Extra_DLC_IMG_Name_2013 & " not found")
        End If

    End Sub


End Class

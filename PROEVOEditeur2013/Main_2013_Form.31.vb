Imports System.IO
Imports PESInfo.Stuff.Kitserver_PES
Imports PESInfo.Stuff.Kitserver_DB
Imports PESInfo.Stuff.DataBases
Imports PESInfo.Stuff
Imports System.Runtime.InteropServices
Imports Be.Windows.Forms
Imports Be.IO
Imports PESInfo.DATA

Imports PESInfo.FileFormat
Imports PESInfo.Converters
Imports PES2013Lib
Imports _2013
Imports PES2009Lib
Imports PES2010Lib
Imports PES2011Lib
Imports PES2012Lib
Imports PESLib
Imports PESLib.Player
Imports PESLib.Interfaces
Imports System.Media
Imports PESLib.TeamPlayer
Imports PESLib.Misc
Imports PESLib.TeamPlayer.PES2010Team
Imports PESLib.Compression_Methods
Imports PESLib.Compressions
Imports PESLib.Branch
Imports PROEVOEditeur2013.LIB_2013
Imports PROEVOEditeur2013.Regs_2013
Imports PES2013Lib.Imports
Imports PES2013Lib.Frames
Imports PES2013Lib.Compression

Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended


    ''' <summary>
    ''' Startup check, done in a fixed order: the game files, then the subfolders of the Kitserver
    ''' IMG folder, then the files inside each subfolder, and last the loads into memory. Each stage
    ''' only reads path fields filled by an earlier stage. Moving a block above the one that fills
    ''' its path makes it see an old or empty value. Nothing here is caught, so an I/O error from a
    ''' read, or an exception from DeCompress, ends the method at that point. Every file after it is
    ''' then neither loaded nor logged.
    ''' </summary>
    Public Sub TestFiles_OF_and_Kitserver()

        ' A missing game file is logged at error level. Of the folders, only the database and
        ' Extra DLC ones are errors as well. Every other folder, and every single file, only logs
        ' a warning.
        If File.Exists(Path_OF) Then
            ' Path_OF is only read here and must be filled before this method runs. File.Exists
            ' returns False for Nothing or an empty string, so an unset path takes the error
            ' branch instead of throwing. The message uses the fixed Original_OF_Name, not the
            ' path, so it reads the same whichever folder the game file sits in.
            MyLog.Write(Original_OF_Name & " found")
        Else
            ' A missing game file does not end the method. The executable check and every
            ' Kitserver stage below still run, so one call can log several problems in a row.
            MyLog.Write(Original_OF_Name & "not found", cLog.LEVEL._ERROR)
        End If

        ' Like Path_OF, Path_PES_EXE is only read here and has to be set beforehand. If it is
        ' Nothing or empty, File.Exists returns False and this branch logs an error instead of
        ' throwing.
        If File.Exists(Path_PES_EXE) Then
            ' Path.GetFileName keeps only the part after the last directory separator. The log
            ' therefore shows the executable's file name without its folder.
            MyLog.Write(Path.GetFileName(Path_PES_EXE))
            ' The league flags are read only when the game executable is present. If it is
            ' missing, that step is skipped and only the error is logged.
            Leagues_2013_Form.Lire_Leagues_Flags()
        Else
            ' This message is built from the fixed Original_Game_Exe_Name, not from Path_PES_EXE.
            ' It names the expected file whatever the configured path held.
            MyLog.Write(Original_Game_Exe_Name & "not found", cLog.LEVEL._ERROR)
        End If


        ' When the IMG folder is missing, none of the six subfolder paths is set here. Each folder
        ' check below then falls to its own not-found branch, unless a field still holds a value
        ' from an earlier call.
        If Directory.Exists(Path_Kitserver_Img) Then
            ' This folder's presence only decides whether the six GetDirectories searches run. The
            ' subfolder checks further down run either way and test their own fields.
            MyLog.Write("Kitserver IMG folder found")

            ' Each For Each keeps only the last match. If several folders match the pattern, the
            ' one enumerated last wins. If none match, the field keeps whatever it held before,
            ' because this method never clears it. The same holds for every search loop below, for
            ' folders and files alike.
            For Each folder As String In My.Computer.FileSystem.GetDirectories(Path_Kitserver_Img, FileIO.SearchOption.SearchTopLevelOnly, DataBase_IMG_Search_2013)
                ' My.Computer.FileSystem.GetDirectories returns full paths, not bare folder names.
                ' The value stored here can go straight to Directory.Exists and GetFiles further
                ' down without being joined to Path_Kitserver_Img.
                Path_Kitserver_Database_Folder = folder
            Next folder

            ' Each subfolder field is filled from its own pattern. If two patterns happen to match
            ' the same folder, both fields point at it.
            For Each folder As String In My.Computer.FileSystem.GetDirectories(Path_Kitserver_Img, FileIO.SearchOption.SearchTopLevelOnly, Extra_DLC_IMG_Search_2013)
                ' Path_Kitserver_Extra_DLC_Folder is the only folder searched for the Extra DLC
                ' files, including all ten callnames languages. Its not-found branch further down
                ' logs at error level.
                Path_Kitserver_Extra_DLC_Folder = folder
            Next folder

            For Each folder As String In My.Computer.FileSystem.GetDirectories(Path_Kitserver_Img, FileIO.SearchOption.SearchTopLevelOnly, Chants_Map_IMG_Name_2013_Search)
                ' The chants map field serves only to find two file paths further down. Neither of
                ' those files is loaded into a buffer, and a missing folder here is only a
                ' warning.
                Path_Kitserver_Chants_Map_Folder = folder
            Next folder

            For Each folder As String In My.Computer.FileSystem.GetDirectories(Path_Kitserver_Img, FileIO.SearchOption.SearchTopLevelOnly, Boots_IMG_2013_Search)
                ' The boots pattern fills Path_Kitserver_Graphics_Folder. Renaming either the
                ' pattern or the field means the boots preview lookup further down must keep
                ' reading this same field, or it will search an unset folder.
                Path_Kitserver_Graphics_Folder = folder
            Next folder

            For Each folder As String In My.Computer.FileSystem.GetDirectories(Path_Kitserver_Img, FileIO.SearchOption.SearchTopLevelOnly, Banners_Preview_IMG_Search_2013)
                ' Only this field decides where the banners preview file is looked for. If no
                ' folder matches, Banners_bin_Unz is not loaded, unless the field still holds a
                ' path from an earlier call.
                Path_Kitserver_Banners_Folder = folder
            Next folder

            For Each folder As String In My.Computer.FileSystem.GetDirectories(Path_Kitserver_Img, FileIO.SearchOption.SearchTopLevelOnly, Balls_IMG_2013_Search)
                ' This is the only folder searched for the balls preview file. The balls database
                ' file is looked up in the database folder instead, and the two feed separate
                ' buffers.
                Path_Kitserver_Balls_Folder = folder
            Next folder
        Else
            ' Only a warning is written here. The database and Extra DLC folder checks that follow
            ' then log errors of their own, unless their fields kept values from an earlier call.
            MyLog.Write("Kitserver IMG folder not found", cLog.LEVEL._WARNING)
        End If

        ' Directory.Exists returns False for Nothing or an empty string. So when no database
        ' folder was matched above, or the IMG folder itself was missing, this takes the error
        ' branch instead of throwing.
        If Directory.Exists(Path_Kitserver_Database_Folder) Then
            ' The message uses DataBase_IMG_Name_2013, but the folder was matched by
            ' DataBase_IMG_Search_2013. The log shows the configured name, not necessarily the
            ' name of the folder actually found.
            MyLog.Write("Kitserver " & DataBase_IMG_Name_2013 & " folder found")

            ' The pattern is "*" followed by the file name, so any file whose name ends with that
            ' name matches, with or without something in front of it. Only the top level of the
            ' folder is searched, so a copy inside a subfolder is not picked up.
            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & CL_Kits_DB_Filename_2013)
                ' Suffix example: with a searched name of "x.bin", both "x.bin" and "old_x.bin"
                ' match, and the one GetFiles returns last is kept. Path_CL_Kits_Data_DB is
                ' decompressed into CL_Kits_DB_dt04_Unz further down.
                Path_CL_Kits_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Balls_DB_Filename_2013)
                ' Path_Balls_Data_DB feeds Balls_dt04_Unz in the load stage. It is independent of
                ' the balls preview path, which is searched in the balls folder and feeds
                ' Balls_bin_Unz.
                Path_Balls_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Nationalities_DB_Filename_2013)
                ' This path feeds Nationalities_DB_dt04_Unz. Because matching is by suffix, if
                ' Nationalities_DB_Filename_2013 were a trailing part of
                ' Nationalities_Groups_DB_Filename_2013, this loop would match the groups file as
                ' well and could keep it as its last match.
                Path_Nationalities_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Nationalities_Groups_DB_Filename_2013)
                ' Path_Nationalities_Groups_DB feeds Nationalities_Groups_DB_dt04_Unz. Unlike its
                ' neighbours, the field name has no "Data" in it, so a search for it must use the
                ' exact name.
                Path_Nationalities_Groups_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Players_DB_Filename_2013)
                ' The players path, like the CLB paths further down this block, is only recorded.
                ' This method does not read that file.
                Path_Players_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Boots_DB_Filename_2013)
                ' This path feeds Boots_dt04_Unz. The boots preview file is a different path,
                ' looked up in the folder matched by the boots pattern, and it fills Boots_bin_Unz
                ' instead.
                Path_Boots_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Formations_DB_Filename_2013)
                ' Path_Formations_Data_DB feeds Formations_DB_dt04_Unz in the load stage.
                Path_Formations_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Teams_Names_DB_Filename_2013)
                ' Path_TeamsNames_Data_DB feeds Teams_Names_DB_dt04_Unz. The field and the buffer
                ' spell the name differently, so both spellings matter when tracing this data.
                Path_TeamsNames_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Rosters_DB_Filename_2013)
                ' Path_Rosters_Data_DB feeds Rosters_DB_dt04_Unz in the load stage.
                Path_Rosters_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Teams_DB_Filename_2013)
                ' This path feeds Teams_DB_dt04_Unz. Suffix matching applies here too: if
                ' Teams_DB_Filename_2013 were a trailing part of Teams_Names_DB_Filename_2013,
                ' this search could also pick up the team names file.
                Path_Teams_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Leagues_DB_Filename_2013)
                ' Path_Leagues_Data_DB feeds Leagues_DB_dt04_Unz. That buffer is independent of
                ' the league flags read from the executable near the top of the method.
                Path_Leagues_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Kits_DB_Filename_2013)
                ' Path_Kits_Data_DB feeds Kits_DB_dt04_Unz. The CL kits path searched earlier
                ' feeds a separate buffer.
                Path_Kits_Data_DB = file
            Next

            ' The flags file is located in the database folder together with the database files,
            ' but it is loaded without decompression further down.
            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Flags_128_Filename_2013)
                ' Path_Flags_128_File is read further down into Flags_128_dt04 exactly as stored
                ' on disk.
                Path_Flags_128_File = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Players_CLB_DB_Filename_2013)
                ' Each CLB pattern is matched by suffix as well. The CLB and non-CLB searches for
                ' one kind of data stay apart only while neither file name ends with the other.
                Path_Players_CLB_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Formations_CLB_DB_Filename_2013)
                Path_Formations_CLB_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Teams_Names_CLB_DB_Filename_2013)
                Path_TeamsNames_CLB_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Rosters_CLB_DB_Filename_2013)
                Path_Rosters_CLB_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Teams_CLB_DB_Filename_2013)
                Path_Teams_CLB_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Leagues_CLB_DB_Filename_2013)
                Path_Leagues_CLB_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Kits_CLB_DB_Filename_2013)
                Path_Kits_CLB_Data_DB = file
            Next
        Else
            ' The main database loads below still run after this error. Each finds its unset path
            ' absent and warns, so a first call with no database folder logs one error followed by
            ' twelve warnings.
            MyLog.Write("Kitserver " & DataBase_IMG_Name_2013 & " folder not found", cLog.LEVEL._ERROR)
        End If


        ' The Extra DLC folder is searched the same way as the database folder: names are matched
        ' by suffix, only the top level is searched, and the last match is kept.
        If Directory.Exists(Path_Kitserver_Extra_DLC_Folder) Then
            ' As with the database folder, the log uses the configured Extra_DLC_IMG_Name_2013
            ' rather than the name of the folder actually matched.
            MyLog.Write("Kitserver " & Extra_DLC_IMG_Name_2013 & " folder found")

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_CL_Kits_DB_Filename_2013)
                ' This path feeds Extra_DLC_CL_Kits_DB_dt0f_Unz. It is kept apart from
                ' Path_CL_Kits_Data_DB, so the CL kits files from both folders can be in memory
                ' after one call.
                Path_Extra_DLC_CL_Kits_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Balls_DB_Filename_2013)
                ' Path_Extra_DLC_Balls_Data_DB feeds Extra_DLC_Balls_dt0f_Unz, separate from the
                ' balls buffer loaded from the database folder.
                Path_Extra_DLC_Balls_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Locked_Players_DB_Filename_2013)
                ' Locked players has no counterpart among the database folder searches. This path
                ' feeds Extra_DLC_Locked_Players_DB_dt0f_Unz.
                Path_Extra_DLC_Locked_Players_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Players_DB_Filename_2013)
                ' This path has no load block further down and is only recorded, like the players
                ' path of the database folder. The locked players path just above is the one that
                ' is decompressed.
                Path_Extra_DLC_Players_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Boots_DB_Filename_2013)
                ' The Extra DLC boots, formations, team names, rosters, teams, leagues and kits
                ' paths each feed an Extra_DLC buffer ending in dt0f_Unz. No dt04 buffer is filled
                ' from them.
                Path_Extra_DLC_Boots_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Formations_DB_Filename_2013)
                Path_Extra_DLC_Formations_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Teams_Names_DB_Filename_2013)
                Path_Extra_DLC_TeamsNames_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Rosters_DB_Filename_2013)
                Path_Extra_DLC_Rosters_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Teams_DB_Filename_2013)
                Path_Extra_DLC_Teams_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Leagues_DB_Filename_2013)
                Path_Extra_DLC_Leagues_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Kits_DB_Filename_2013)
                Path_Extra_DLC_Kits_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Flags_128_Filename_2013)
                ' This path is read raw into Extra_DLC_Flags_128_dt0f, without decompression, like
                ' the database folder's flags file.
                Path_Extra_DLC_Flags_128_File = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Players_CLB_DB_Filename_2013)
                ' The seven Extra DLC CLB paths from here on have no load block in this method and
                ' are only recorded.
                Path_Extra_DLC_Players_CLB_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Formations_CLB_DB_Filename_2013)
                Path_Extra_DLC_Formations_CLB_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Teams_Names_CLB_DB_Filename_2013)
                Path_Extra_DLC_TeamsNames_CLB_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Rosters_CLB_DB_Filename_2013)
                Path_Extra_DLC_Rosters_CLB_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Teams_CLB_DB_Filename_2013)
                Path_Extra_DLC_Teams_CLB_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Leagues_CLB_DB_Filename_2013)
                Path_Extra_DLC_Leagues_CLB_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Kits_CLB_DB_Filename_2013)
                Path_Extra_DLC_Kits_CLB_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Chants_DB_Filename_2013)
                ' This path feeds Extra_DLC_Chants_dt0f_Unz. It is the only chants data
                ' decompressed here, because the chants path from the chants map folder is only
                ' checked for presence.
                Path_Extra_DLC_Chants_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Boots_Preview_Filename_2013)
                ' This path feeds Extra_DLC_Boots_Preview_Unz. It is independent of
                ' Path_Boots_Preview_File, which comes from the folder matched by the boots
                ' pattern and fills Boots_bin_Unz.
                Path_Extra_DLC_Boots_Preview_File = file
            Next

            ' Each callnames language has its own file pattern and its own path field, so a
            ' missing language leaves only its own field unset.
            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Callnames_DB_BRA_Filename_2013)
                ' Every language code in a callnames path matches the code in its buffer name. For
                ' example, this BRA path fills Extra_DLC_Callnames_DB_BRA_dt0f_Unz.
                Path_Extra_DLC_Callnames_BRA_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Callnames_DB_ENG_Filename_2013)
                Path_Extra_DLC_Callnames_ENG_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Callnames_DB_FRE_Filename_2013)
                Path_Extra_DLC_Callnames_FRE_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Callnames_DB_GER_Filename_2013)
                Path_Extra_DLC_Callnames_GER_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Callnames_DB_GRE_Filename_2013)
                Path_Extra_DLC_Callnames_GRE_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Callnames_DB_ITA_Filename_2013)
                Path_Extra_DLC_Callnames_ITA_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Callnames_DB_JAP_Filename_2013)
                Path_Extra_DLC_Callnames_JAP_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Callnames_DB_MEX_Filename_2013)
                Path_Extra_DLC_Callnames_MEX_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Callnames_DB_POR_Filename_2013)
                Path_Extra_DLC_Callnames_POR_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Callnames_DB_SPA_Filename_2013)
                Path_Extra_DLC_Callnames_SPA_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Boots_Preview_Filename_2013)
                Path_Extra_DLC_Boots_Preview_File = file
            Next
        Else
            ' The Extra DLC load blocks still run after this error, each warning about its unset
            ' path. On a first call with no Extra DLC folder, that is one error followed by
            ' twenty-three warnings: thirteen data files plus ten callnames languages.
            MyLog.Write("Kitserver " & Extra_DLC_IMG_Name_2013 & " folder not found", cLog.LEVEL._ERROR)
        End If

        'CHANTS MAP
        If Directory.Exists(Path_Kitserver_Chants_Map_Folder) Then
            ' The log shows the configured Chants_Map_IMG_Name_2013, not the name of the folder
            ' actually matched.
            MyLog.Write("Kitserver " & Chants_Map_IMG_Name_2013 & " folder found")

            ' This English callnames path comes from the chants map folder. It is separate from
            ' the Extra DLC English callnames path, and neither one overwrites the other.
            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Chants_Map_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Callnames_DB_ENG_Filename_2013)
                Path_Callnames_ENG_Data_DB = file
            Next

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Chants_Map_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Chants_DB_Filename_2013)
                ' Path_Chants_Data_DB is later only tested with File.Exists and logged. No buffer
                ' is filled from it here.
                Path_Chants_Data_DB = file
            Next
        Else
            ' Only a warning is logged. The two presence checks that depend on this folder then
            ' warn as well, unless their fields kept paths from an earlier call.
            MyLog.Write("Kitserver " & Chants_Map_IMG_Name_2013 & " folder not found", cLog.LEVEL._WARNING)
        End If

        ' BANNERS IMG FOLDER
        If Directory.Exists(Path_Kitserver_Banners_Folder) Then
            ' The log line uses Banners_Preview_IMG_2013, while the folder itself was matched
            ' through Banners_Preview_IMG_Search_2013.
            MyLog.Write("Kitserver " & Banners_Preview_IMG_2013 & " folder found")

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Banners_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Banners_Preview_Filename_2013)
                ' Path_Banners_Preview_File is decompressed into Banners_bin_Unz further down,
                ' after the database loads.
                Path_Banners_Preview_File = file
            Next
        Else
            MyLog.Write("Kitserver " & Banners_Preview_IMG_2013 & " folder not found", cLog.LEVEL._WARNING)
        End If

        ' IMG FOLDER
        If Directory.Exists(Path_Kitserver_Balls_Folder) Then
            ' Balls_IMG_2013 names the folder in the log, while Balls_IMG_2013_Search was the
            ' pattern that matched it.
            MyLog.Write("Kitserver " & Balls_IMG_2013 & " folder found")

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Balls_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Balls_Preview_Filename_2013)
                ' Path_Balls_Preview_File is the first file loaded in the load stage, and it fills
                ' Balls_bin_Unz.
                Path_Balls_Preview_File = file
            Next
        Else
            MyLog.Write("Kitserver " & Balls_IMG_2013 & " folder not found", cLog.LEVEL._WARNING)
        End If

        '  IMG FOLDER
        If Directory.Exists(Path_Kitserver_Graphics_Folder) Then
            ' Path_Kitserver_Graphics_Folder holds the folder matched by Boots_IMG_2013_Search, so
            ' the boots preview file is looked up there.
            MyLog.Write("Kitserver " & Boots_IMG_2013 & " folder found")

            For Each file As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Graphics_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Boots_Preview_Filename_2013)
                ' Path_Boots_Preview_File is decompressed into Boots_bin_Unz right after the balls
                ' preview.
                Path_Boots_Preview_File = file
            Next
        Else
            ' A missing boots folder only warns. The boots preview load then warns again for its
            ' unset path.
            MyLog.Write("Kitserver " & Boots_IMG_2013 & " folder not found", cLog.LEVEL._WARNING)
        End If


        ' File.Exists returns False for Nothing, so a path the searches above never filled is
        ' logged as not found instead of raising an error. When the file is missing, the buffer
        ' field is left as it was, not emptied; the same applies to every load below.
        If File.Exists(Path_Balls_Preview_File) Then
            ' Every decompressing block calls BeforeDecompress with the same path before reading
            ' the bytes. A new block should keep that order.
            BeforeDecompress(Path_Balls_Preview_File)
            ' The whole file is read into memory and decompressed in one step. The result replaces
            ' the previous content of Balls_bin_Unz.
            Balls_bin_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Balls_Preview_File))
            ' The found line is written only after DeCompress returns. A found entry in the log
            ' therefore means this buffer was filled, and a file that exists but fails to
            ' decompress shows neither found nor not found.
            MyLog.Write(Path.GetFileName(Path_Balls_Preview_File) & " found")
        Else
            ' The warning is built from Balls_Preview_Filename_2013, the name that was searched
            ' for, because there is no path to show.
            MyLog.Write("unnamed" & Balls_Preview_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Boots_Preview_File) Then
            BeforeDecompress(Path_Boots_Preview_File)
            ' Boots_bin_Unz comes from the folder matched by the boots pattern. Boots_dt04_Unz
            ' further down comes from the database folder, and loading one never touches the
            ' other.
            Boots_bin_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Boots_Preview_File))
            MyLog.Write(Path.GetFileName(Path_Boots_Preview_File) & " found")
        Else
            MyLog.Write("unnamed" & Boots_Preview_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If


        ' The English callnames file and the chants file from the chants map folder are only
        ' checked for presence. Nothing from them is read into memory here.
        If File.Exists(Path_Callnames_ENG_Data_DB) Then
            ' Presence is logged with the file name taken from the matched path. The file's
            ' content is not opened here.
            MyLog.Write(Path.GetFileName(Path_Callnames_ENG_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Callnames_DB_ENG_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Chants_Data_DB) Then
            MyLog.Write(Path.GetFileName(Path_Chants_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Chants_DB_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If


        ' Each load below stands on its own check, so a missing file only skips its own buffer and
        ' the following blocks still run. Only an exception stops the rest.
        If File.Exists(Path_CL_Kits_Data_DB) Then
            BeforeDecompress(Path_CL_Kits_Data_DB)
            ' Each block creates its own PESLib.Misc.Zlib instance and uses it for one DeCompress
            ' call. No instance is shared between files.
            CL_Kits_DB_dt04_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_CL_Kits_Data_DB))
            MyLog.Write(Path.GetFileName(Path_CL_Kits_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & CL_Kits_DB_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Balls_Data_DB) Then
            BeforeDecompress(Path_Balls_Data_DB)
            ' The database folder buffers end in dt04_Unz, while the Extra DLC buffers loaded
            ' further down end in dt0f_Unz. Both sets stay in memory side by side.
            Balls_dt04_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Balls_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Balls_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Balls_DB_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Nationalities_Data_DB) Then
            BeforeDecompress(Path_Nationalities_Data_DB)
            ' The nationalities and nationality groups files go into separate buffers, each from
            ' its own path field, so each load depends only on its own search result.
            Nationalities_DB_dt04_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Nationalities_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Nationalities_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Nationalities_DB_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Nationalities_Groups_DB) Then
            BeforeDecompress(Path_Nationalities_Groups_DB)
            Nationalities_Groups_DB_dt04_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Nationalities_Groups_DB))
            MyLog.Write(Path.GetFileName(Path_Nationalities_Groups_DB) & " found")
        Else
            MyLog.Write("unnamed" & Nationalities_Groups_DB_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Boots_Data_DB) Then
            BeforeDecompress(Path_Boots_Data_DB)
            Boots_dt04_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Boots_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Boots_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Boots_DB_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Formations_Data_DB) Then
            BeforeDecompress(Path_Formations_Data_DB)
            Formations_DB_dt04_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Formations_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Formations_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Formations_DB_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_TeamsNames_Data_DB) Then
            BeforeDecompress(Path_TeamsNames_Data_DB)
            Teams_Names_DB_dt04_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_TeamsNames_Data_DB))
            MyLog.Write(Path.GetFileName(Path_TeamsNames_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Teams_Names_DB_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Rosters_Data_DB) Then
            BeforeDecompress(Path_Rosters_Data_DB)
            Rosters_DB_dt04_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Rosters_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Rosters_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Rosters_DB_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Teams_Data_DB) Then
            BeforeDecompress(Path_Teams_Data_DB)
            ' No load needs another one's buffer, so the order of these blocks decides only the
            ' log order and, if one throws, which buffers were already filled. For example, an
            ' exception at the teams file leaves the rosters buffer filled and the leagues buffer
            ' untouched.
            Teams_DB_dt04_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Teams_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Teams_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Teams_DB_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Leagues_Data_DB) Then
            BeforeDecompress(Path_Leagues_Data_DB)
            Leagues_DB_dt04_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Leagues_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Leagues_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Leagues_DB_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Kits_Data_DB) Then
            BeforeDecompress(Path_Kits_Data_DB)
            ' Kits_DB_dt04_Unz is filled separately from CL_Kits_DB_dt04_Unz, each from its own
            ' searched path.
            Kits_DB_dt04_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Kits_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Kits_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Kits_DB_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Flags_128_File) Then
            ' This file is kept exactly as read, with no BeforeDecompress and no DeCompress,
            ' unlike the database files around it. The Extra DLC flags file is handled the same
            ' way.
            Flags_128_dt04 = File.ReadAllBytes(Path_Flags_128_File)
            ' The found line follows a plain read, so here it only means the bytes were read, with
            ' no decompression step that could fail.
            MyLog.Write(Path.GetFileName(Path_Flags_128_File) & " found")
        Else
            MyLog.Write("unnamed" & Flags_128_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        'BANNERS
        If File.Exists(Path_Banners_Preview_File) Then
            BeforeDecompress(Path_Banners_Preview_File)
            ' The banners preview is loaded between the database flags and the Extra DLC files. If
            ' it throws, none of the Extra DLC buffers are loaded in this call.
            Banners_bin_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Banners_Preview_File))
            MyLog.Write(Path.GetFileName(Path_Banners_Preview_File) & " found")
        Else
            MyLog.Write("unnamed" & Banners_Preview_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        ' The Extra DLC loads follow the same steps as the main database ones: check,
        ' BeforeDecompress, read and decompress, then log. A file missing from the Extra DLC
        ' folder only logs a warning, although a missing Extra DLC folder is logged as an error.
        If File.Exists(Path_Extra_DLC_CL_Kits_Data_DB) Then
            BeforeDecompress(Path_Extra_DLC_CL_Kits_Data_DB)
            ' Loading an Extra DLC file never replaces its database folder counterpart. For
            ' example, Extra_DLC_CL_Kits_DB_dt0f_Unz and CL_Kits_DB_dt04_Unz can both hold data
            ' after one call.
            Extra_DLC_CL_Kits_DB_dt0f_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Extra_DLC_CL_Kits_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Extra_DLC_CL_Kits_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Extra_DLC_CL_Kits_DB_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Extra_DLC_Balls_Data_DB) Then
            BeforeDecompress(Path_Extra_DLC_Balls_Data_DB)
            Extra_DLC_Balls_dt0f_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Extra_DLC_Balls_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Extra_DLC_Balls_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Extra_DLC_Balls_DB_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Extra_DLC_Locked_Players_Data_DB) Then
            BeforeDecompress(Path_Extra_DLC_Locked_Players_Data_DB)
            ' The locked players buffer is the only players data decompressed by this method.
            Extra_DLC_Locked_Players_DB_dt0f_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Extra_DLC_Locked_Players_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Extra_DLC_Locked_Players_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Extra_DLC_Locked_Players_DB_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Extra_DLC_Boots_Data_DB) Then
            BeforeDecompress(Path_Extra_DLC_Boots_Data_DB)
            Extra_DLC_Boots_dt0f_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Extra_DLC_Boots_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Extra_DLC_Boots_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Extra_DLC_Boots_DB_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Extra_DLC_Formations_Data_DB) Then
            BeforeDecompress(Path_Extra_DLC_Formations_Data_DB)
            Extra_DLC_Formations_DB_dt0f_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Extra_DLC_Formations_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Extra_DLC_Formations_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Extra_DLC_Formations_DB_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Extra_DLC_TeamsNames_Data_DB) Then
            BeforeDecompress(Path_Extra_DLC_TeamsNames_Data_DB)
            Extra_DLC_Teams_Names_DB_dt0f_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Extra_DLC_TeamsNames_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Extra_DLC_TeamsNames_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Extra_DLC_Teams_Names_DB_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Extra_DLC_Rosters_Data_DB) Then
            BeforeDecompress(Path_Extra_DLC_Rosters_Data_DB)
            Extra_DLC_Rosters_DB_dt0f_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Extra_DLC_Rosters_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Extra_DLC_Rosters_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Extra_DLC_Rosters_DB_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Extra_DLC_Teams_Data_DB) Then
            BeforeDecompress(Path_Extra_DLC_Teams_Data_DB)
            Extra_DLC_Teams_DB_dt0f_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Extra_DLC_Teams_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Extra_DLC_Teams_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Extra_DLC_Teams_DB_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Extra_DLC_Leagues_Data_DB) Then
            BeforeDecompress(Path_Extra_DLC_Leagues_Data_DB)
            Extra_DLC_Leagues_DB_dt0f_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Extra_DLC_Leagues_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Extra_DLC_Leagues_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Extra_DLC_Leagues_DB_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Extra_DLC_Kits_Data_DB) Then
            BeforeDecompress(Path_Extra_DLC_Kits_Data_DB)
            Extra_DLC_Kits_DB_dt0f_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Extra_DLC_Kits_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Extra_DLC_Kits_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Extra_DLC_Kits_DB_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Extra_DLC_Flags_128_File) Then
            ' As with Flags_128_dt04, these bytes are kept exactly as read, with no
            ' BeforeDecompress call and no DeCompress.
            Extra_DLC_Flags_128_dt0f = File.ReadAllBytes(Path_Extra_DLC_Flags_128_File)
            MyLog.Write(Path.GetFileName(Path_Extra_DLC_Flags_128_File) & " found")
        Else
            MyLog.Write("unnamed" & Extra_DLC_Flags_128_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Extra_DLC_Chants_Data_DB) Then
            BeforeDecompress(Path_Extra_DLC_Chants_Data_DB)
            ' Extra_DLC_Chants_dt0f_Unz is the only chants buffer this method fills.
            Extra_DLC_Chants_dt0f_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Extra_DLC_Chants_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Extra_DLC_Chants_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Extra_DLC_Chants_DB_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If
        If File.Exists(Path_Extra_DLC_Boots_Preview_File) Then
            BeforeDecompress(Path_Extra_DLC_Boots_Preview_File)
            ' This buffer is separate from Boots_bin_Unz, so the boots previews from the Extra DLC
            ' folder and from the boots folder can both be in memory.
            Extra_DLC_Boots_Preview_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Extra_DLC_Boots_Preview_File))
            MyLog.Write(Path.GetFileName(Path_Extra_DLC_Boots_Preview_File) & " found")
        Else
            MyLog.Write("unnamed" & Extra_DLC_Boots_Preview_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        ' Each callnames language gets its own buffer. A missing language only logs a warning and
        ' does not stop the languages after it.
        If File.Exists(Path_Extra_DLC_Callnames_BRA_Data_DB) Then
            BeforeDecompress(Path_Extra_DLC_Callnames_BRA_Data_DB)
            ' The ten language blocks follow the same order as their path searches, from BRA to
            ' SPA. A file missing for one language leaves only that language's buffer as it was.
            Extra_DLC_Callnames_DB_BRA_dt0f_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Extra_DLC_Callnames_BRA_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Extra_DLC_Callnames_BRA_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Extra_DLC_Callnames_DB_BRA_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Extra_DLC_Callnames_ENG_Data_DB) Then
            BeforeDecompress(Path_Extra_DLC_Callnames_ENG_Data_DB)
            ' This is the only English callnames data loaded into memory. The English callnames
            ' path from the chants map folder is only checked for presence.
            Extra_DLC_Callnames_DB_ENG_dt0f_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Extra_DLC_Callnames_ENG_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Extra_DLC_Callnames_ENG_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Extra_DLC_Callnames_DB_ENG_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If


        If File.Exists(Path_Extra_DLC_Callnames_FRE_Data_DB) Then
            BeforeDecompress(Path_Extra_DLC_Callnames_FRE_Data_DB)
            Extra_DLC_Callnames_DB_FRE_dt0f_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Extra_DLC_Callnames_FRE_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Extra_DLC_Callnames_FRE_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Extra_DLC_Callnames_DB_FRE_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Extra_DLC_Callnames_GER_Data_DB) Then
            BeforeDecompress(Path_Extra_DLC_Callnames_GER_Data_DB)
            Extra_DLC_Callnames_DB_GER_dt0f_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Extra_DLC_Callnames_GER_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Extra_DLC_Callnames_GER_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Extra_DLC_Callnames_DB_GER_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Extra_DLC_Callnames_GRE_Data_DB) Then
            BeforeDecompress(Path_Extra_DLC_Callnames_GRE_Data_DB)
            Extra_DLC_Callnames_DB_GRE_dt0f_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Extra_DLC_Callnames_GRE_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Extra_DLC_Callnames_GRE_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Extra_DLC_Callnames_DB_GRE_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Extra_DLC_Callnames_ITA_Data_DB) Then
            BeforeDecompress(Path_Extra_DLC_Callnames_ITA_Data_DB)
            Extra_DLC_Callnames_DB_ITA_dt0f_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Extra_DLC_Callnames_ITA_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Extra_DLC_Callnames_ITA_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Extra_DLC_Callnames_DB_ITA_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Extra_DLC_Callnames_JAP_Data_DB) Then
            BeforeDecompress(Path_Extra_DLC_Callnames_JAP_Data_DB)
            Extra_DLC_Callnames_DB_JAP_dt0f_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Extra_DLC_Callnames_JAP_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Extra_DLC_Callnames_JAP_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Extra_DLC_Callnames_DB_JAP_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Extra_DLC_Callnames_MEX_Data_DB) Then
            BeforeDecompress(Path_Extra_DLC_Callnames_MEX_Data_DB)
            Extra_DLC_Callnames_DB_MEX_dt0f_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Extra_DLC_Callnames_MEX_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Extra_DLC_Callnames_MEX_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Extra_DLC_Callnames_DB_MEX_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Extra_DLC_Callnames_POR_Data_DB) Then
            BeforeDecompress(Path_Extra_DLC_Callnames_POR_Data_DB)
            Extra_DLC_Callnames_DB_POR_dt0f_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Extra_DLC_Callnames_POR_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Extra_DLC_Callnames_POR_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Extra_DLC_Callnames_DB_POR_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

        If File.Exists(Path_Extra_DLC_Callnames_SPA_Data_DB) Then
            BeforeDecompress(Path_Extra_DLC_Callnames_SPA_Data_DB)
            ' The method ends after this block without a summary or return value. A caller can
            ' learn which files loaded only from the log lines or from the buffers that changed.
            Extra_DLC_Callnames_DB_SPA_dt0f_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(Path_Extra_DLC_Callnames_SPA_Data_DB))
            MyLog.Write(Path.GetFileName(Path_Extra_DLC_Callnames_SPA_Data_DB) & " found")
        Else
            MyLog.Write("unnamed" & Extra_DLC_Callnames_DB_SPA_Filename_2013 & " not found", cLog.LEVEL._WARNING)
        End If

    End Sub


End Class

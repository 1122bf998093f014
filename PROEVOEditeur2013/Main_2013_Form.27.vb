Imports PESInfo.FIFA13
Imports DevExpress
Imports System.Drawing.Imaging
Imports System.IO
Imports DevExpress.XtraEditors
Imports PES2013Lib

Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

#Region "Tests Files"

    ''' <summary>
    ''' Locates the game's extracted folders and database files and loads most databases into
    ''' memory. The folder checks below do not depend on the first block: a folder path set by an
    ''' earlier call is still used when the image folder is missing now. When a search finds
    ''' nothing, the earlier path and buffer are kept, not cleared. No exception is caught here, so
    ''' a read or decompress failure leaves the method and skips every later file.
    ''' </summary>
    Public Sub TestFiles()

        ' The four folders below are looked up as subdirectories directly inside this folder,
        ' without recursing.
        If IO.Directory.Exists(Parametres_Generaux.Path_Kitserver_Img) = True Then
            Parametres_Generaux.MyLog.Write("Kitserver IMG folder found", cLog.LEVEL._EVENT)

            ' Every matching directory overwrites the same setting, so only the last one returned
            ' is kept. The same applies to the other three folder searches.
            For Each folder In My.Computer.FileSystem.GetDirectories(Parametres_Generaux.Path_Kitserver_Img, FileIO.SearchOption.SearchTopLevelOnly, Parametres_2013.DataBase_IMG_Search_2013)
                Parametres_Generaux.Path_Kitserver_Database_Folder = folder
            Next

            For Each folder In My.Computer.FileSystem.GetDirectories(Parametres_Generaux.Path_Kitserver_Img, FileIO.SearchOption.SearchTopLevelOnly, Parametres_2013.Extra_DLC_IMG_Search_2013)
                Parametres_Generaux.Path_Kitserver_Extra_DLC_Folder = folder
            Next

            For Each folder In My.Computer.FileSystem.GetDirectories(Parametres_Generaux.Path_Kitserver_Img, FileIO.SearchOption.SearchTopLevelOnly, Parametres_2013.Chants_Map_IMG_Name_2013_Search)
                Parametres_Generaux.Path_Kitserver_Chants_Map_Folder = folder
            Next

            For Each folder In My.Computer.FileSystem.GetDirectories(Parametres_Generaux.Path_Kitserver_Img, FileIO.SearchOption.SearchTopLevelOnly, Parametres_2013.Boots_IMG_2013_Search)
                Parametres_Generaux.Path_Kitserver_Graphics_Folder = folder
            Next

        Else
            ' Only a warning is written here. The four folder settings keep their earlier values,
            ' and the checks below still run against them.
            Parametres_Generaux.MyLog.Write("Kitserver IMG folder not found", cLog.LEVEL._WARNING)

        End If

        ' Directory.Exists returns False for an empty or null path. If no database folder was ever
        ' found, this block is skipped and the in-memory databases keep their earlier contents.
        If IO.Directory.Exists(Parametres_Generaux.Path_Kitserver_Database_Folder) = True Then
            ' The "*" prefix matches any file whose name ends with the configured name, so a
            ' prefixed copy also matches. With several matches, each one is read and decompressed
            ' in turn, and the last overwrites both the path and the buffer. The database loops
            ' below follow this pattern.
            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.CL_Kits_DB_Filename_2013)
                Parametres_Generaux.Path_CL_Kits_Data_DB = Files

                ' This runs on the path before its bytes are read, and every decompressed load
                ' keeps that order. The chants folder loads further down do the same.
                BeforeDecompress(Parametres_Generaux.Path_CL_Kits_Data_DB)
                ' A new Zlib instance is created for each file. The result replaces the whole
                ' buffer rather than merging into it.
                Parametres_2013.CL_Kits_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Parametres_Generaux.Path_CL_Kits_Data_DB))

            Next

            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Balls_DB_Filename_2013)
                Parametres_Generaux.Path_Balls_Data_DB = Files

                BeforeDecompress(Parametres_Generaux.Path_Balls_Data_DB)
                Parametres_2013.Balls_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Parametres_Generaux.Path_Balls_Data_DB))

            Next


            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Nationalities_DB_Filename_2013)
                Parametres_Generaux.Path_Nationalities_Data_DB = Files

                BeforeDecompress(Parametres_Generaux.Path_Nationalities_Data_DB)
                Parametres_2013.Nationalities_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Parametres_Generaux.Path_Nationalities_Data_DB))

            Next

            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Nationalities_Groups_DB_Filename_2013)
                Parametres_Generaux.Path_Nationalities_Groups_DB = Files

                BeforeDecompress(Parametres_Generaux.Path_Nationalities_Groups_DB)
                Parametres_2013.Nationalities_Groups_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Parametres_Generaux.Path_Nationalities_Groups_DB))

            Next

            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Players_DB_Filename_2013)
                Parametres_Generaux.Path_Players_Data_DB = Files

                BeforeDecompress(Parametres_Generaux.Path_Players_Data_DB)
                Parametres_2013.Players_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Parametres_Generaux.Path_Players_Data_DB))

            Next

            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Boots_DB_Filename_2013)
                Parametres_Generaux.Path_Boots_Data_DB = Files

                BeforeDecompress(Parametres_Generaux.Path_Boots_Data_DB)
                Parametres_2013.Boots_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Parametres_Generaux.Path_Boots_Data_DB))

            Next


            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Formations_DB_Filename_2013)
                Parametres_Generaux.Path_Formations_Data_DB = Files

                BeforeDecompress(Parametres_Generaux.Path_Formations_Data_DB)
                Parametres_2013.Formations_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Parametres_Generaux.Path_Formations_Data_DB))

            Next


            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Teams_Names_DB_Filename_2013)
                Parametres_Generaux.Path_TeamsNames_Data_DB = Files

                BeforeDecompress(Parametres_Generaux.Path_TeamsNames_Data_DB)
                Parametres_2013.Teams_Names_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Parametres_Generaux.Path_TeamsNames_Data_DB))

            Next


            ' Each database has a second CLB variant further down with its own path and buffer. A
            ' change to one loop usually needs the matching change in the other.
            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Rosters_DB_Filename_2013)
                Parametres_Generaux.Path_Rosters_Data_DB = Files

                BeforeDecompress(Parametres_Generaux.Path_Rosters_Data_DB)
                Parametres_2013.Rosters_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Parametres_Generaux.Path_Rosters_Data_DB))

            Next

            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Teams_DB_Filename_2013)
                Parametres_Generaux.Path_Teams_Data_DB = Files

                BeforeDecompress(Parametres_Generaux.Path_Teams_Data_DB)
                Parametres_2013.Teams_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Parametres_Generaux.Path_Teams_Data_DB))


            Next


            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Leagues_DB_Filename_2013)
                Parametres_Generaux.Path_Leagues_Data_DB = Files

                BeforeDecompress(Parametres_Generaux.Path_Leagues_Data_DB)
                Parametres_2013.Leagues_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Parametres_Generaux.Path_Leagues_Data_DB))

            Next

            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Kits_DB_Filename_2013)
                Parametres_Generaux.Path_Kits_Data_DB = Files

                BeforeDecompress(Parametres_Generaux.Path_Kits_Data_DB)
                Parametres_2013.Kits_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Parametres_Generaux.Path_Kits_Data_DB))

            Next

            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Flags_128_Filename_2013)
                Parametres_Generaux.Path_Flags_128_File = Files

                BeforeDecompress(Parametres_Generaux.Path_Flags_128_File)
                ' This file is read as raw bytes and not decompressed, so its buffer has no _Unz
                ' suffix. BeforeDecompress is still called on it first, as for the other files.
                Parametres_2013.Flags_128_dt04 = IO.File.ReadAllBytes(Parametres_Generaux.Path_Flags_128_File)

            Next

            ' This CLB block mirrors the main database loops above, storing into separate CLB
            ' paths and buffers with the same last-match-wins behaviour.
            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Players_CLB_DB_Filename_2013)
                Parametres_Generaux.Path_Players_CLB_Data_DB = Files

                BeforeDecompress(Parametres_Generaux.Path_Players_CLB_Data_DB)
                Parametres_2013.Players_CLB_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Parametres_Generaux.Path_Players_CLB_Data_DB))

            Next


            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Formations_CLB_DB_Filename_2013)
                Parametres_Generaux.Path_Formations_CLB_Data_DB = Files

                BeforeDecompress(Parametres_Generaux.Path_Formations_CLB_Data_DB)
                Parametres_2013.Formations_CLB_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Parametres_Generaux.Path_Formations_CLB_Data_DB))

            Next


            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Teams_Names_CLB_DB_Filename_2013)
                Parametres_Generaux.Path_TeamsNames_CLB_Data_DB = Files

                BeforeDecompress(Parametres_Generaux.Path_TeamsNames_CLB_Data_DB)
                Parametres_2013.TeamsNames_CLB_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Parametres_Generaux.Path_TeamsNames_CLB_Data_DB))

            Next


            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Rosters_CLB_DB_Filename_2013)
                Parametres_Generaux.Path_Rosters_CLB_Data_DB = Files

                BeforeDecompress(Parametres_Generaux.Path_Rosters_CLB_Data_DB)
                Parametres_2013.Rosters_CLB_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Parametres_Generaux.Path_Rosters_CLB_Data_DB))

            Next

            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Teams_CLB_DB_Filename_2013)
                Parametres_Generaux.Path_Teams_CLB_Data_DB = Files

                BeforeDecompress(Parametres_Generaux.Path_Teams_CLB_Data_DB)
                Parametres_2013.Teams_CLB_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Parametres_Generaux.Path_Teams_CLB_Data_DB))


            Next


            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Leagues_CLB_DB_Filename_2013)
                Parametres_Generaux.Path_Leagues_CLB_Data_DB = Files

                BeforeDecompress(Parametres_Generaux.Path_Leagues_CLB_Data_DB)
                Parametres_2013.Leagues_CLB_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Parametres_Generaux.Path_Leagues_CLB_Data_DB))

            Next


            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Kits_CLB_DB_Filename_2013)
                Parametres_Generaux.Path_Kits_CLB_Data_DB = Files

                BeforeDecompress(Parametres_Generaux.Path_Kits_CLB_Data_DB)
                Parametres_2013.Kits_CLB_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Parametres_Generaux.Path_Kits_CLB_Data_DB))

            Next

        End If

        ' The extra-content files are read into their Extra_DLC buffers, which Choose_Kitserver_Files
        ' puts in place of the base ones for a DLC version. The CLB files are only located.
        If IO.Directory.Exists(Parametres_Generaux.Path_Kitserver_Extra_DLC_Folder) = True Then
            ' The log names the extra-content folder by its configured name, so the message
            ' follows that setting.
            Parametres_Generaux.MyLog.Write("Kitserver " & Parametres_2013.Extra_DLC_IMG_Name_2013 & " folder found", cLog.LEVEL._EVENT)

            ' Like the database searches, this takes the last file whose name ends with the
            ' configured name.
            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Extra_DLC_CL_Kits_DB_Filename_2013)
                Parametres_Generaux.Path_Extra_DLC_CL_Kits_Data_DB = Files
                BeforeDecompress(Files)
                Parametres_2013.Extra_DLC_CL_Kits_DB_dt0f_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Files))
            Next

            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Extra_DLC_Balls_DB_Filename_2013)
                Parametres_Generaux.Path_Extra_DLC_Balls_Data_DB = Files
                BeforeDecompress(Files)
                Parametres_2013.Extra_DLC_Balls_dt0f_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Files))
            Next


            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Extra_DLC_Players_DB_Filename_2013)
                Parametres_Generaux.Path_Extra_DLC_Players_Data_DB = Files
                BeforeDecompress(Files)
                Parametres_2013.Extra_DLC_Players_DB_dt0f_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Files))
            Next

            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Extra_DLC_Boots_DB_Filename_2013)
                Parametres_Generaux.Path_Extra_DLC_Boots_Data_DB = Files
                BeforeDecompress(Files)
                Parametres_2013.Extra_DLC_Boots_dt0f_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Files))
            Next

            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Extra_DLC_Formations_DB_Filename_2013)
                Parametres_Generaux.Path_Extra_DLC_Formations_Data_DB = Files
                BeforeDecompress(Files)
                Parametres_2013.Extra_DLC_Formations_DB_dt0f_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Files))
            Next

            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Extra_DLC_Teams_Names_DB_Filename_2013)
                Parametres_Generaux.Path_Extra_DLC_TeamsNames_Data_DB = Files
                BeforeDecompress(Files)
                Parametres_2013.Extra_DLC_Teams_Names_DB_dt0f_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Files))
            Next

            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Extra_DLC_Rosters_DB_Filename_2013)
                Parametres_Generaux.Path_Extra_DLC_Rosters_Data_DB = Files
                BeforeDecompress(Files)
                Parametres_2013.Extra_DLC_Rosters_DB_dt0f_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Files))
            Next

            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Extra_DLC_Teams_DB_Filename_2013)
                Parametres_Generaux.Path_Extra_DLC_Teams_Data_DB = Files
                BeforeDecompress(Files)
                Parametres_2013.Extra_DLC_Teams_DB_dt0f_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Files))
            Next

            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Extra_DLC_Leagues_DB_Filename_2013)
                Parametres_Generaux.Path_Extra_DLC_Leagues_Data_DB = Files
                BeforeDecompress(Files)
                Parametres_2013.Extra_DLC_Leagues_DB_dt0f_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Files))
            Next


            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Extra_DLC_Kits_DB_Filename_2013)
                Parametres_Generaux.Path_Extra_DLC_Kits_Data_DB = Files
                BeforeDecompress(Files)
                Parametres_2013.Extra_DLC_Kits_DB_dt0f_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Files))
            Next

            ' The extra-content flags file is read as it is, like the main flags file.
            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Extra_DLC_Flags_128_Filename_2013)
                Parametres_Generaux.Path_Extra_DLC_Flags_128_File = Files
                Parametres_2013.Extra_DLC_Flags_128_dt0f = IO.File.ReadAllBytes(Files)
            Next

            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Extra_DLC_Players_CLB_DB_Filename_2013)
                Parametres_Generaux.Path_Extra_DLC_Players_CLB_Data_DB = Files

            Next

            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Extra_DLC_Formations_CLB_DB_Filename_2013)
                Parametres_Generaux.Path_Extra_DLC_Formations_CLB_Data_DB = Files

            Next

            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Extra_DLC_Teams_Names_CLB_DB_Filename_2013)
                Parametres_Generaux.Path_Extra_DLC_TeamsNames_CLB_Data_DB = Files

            Next

            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Extra_DLC_Rosters_CLB_DB_Filename_2013)
                Parametres_Generaux.Path_Extra_DLC_Rosters_CLB_Data_DB = Files

            Next

            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Extra_DLC_Teams_CLB_DB_Filename_2013)
                Parametres_Generaux.Path_Extra_DLC_Teams_CLB_Data_DB = Files

            Next

            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Extra_DLC_Leagues_CLB_DB_Filename_2013)
                Parametres_Generaux.Path_Extra_DLC_Leagues_CLB_Data_DB = Files

            Next
            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Extra_DLC_Kits_CLB_DB_Filename_2013)
                Parametres_Generaux.Path_Extra_DLC_Kits_CLB_Data_DB = Files

            Next

            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Extra_DLC_Chants_DB_Filename_2013)
                Parametres_Generaux.Path_Extra_DLC_Chants_Data_DB = Files
                BeforeDecompress(Files)
                Parametres_2013.Extra_DLC_Chants_dt0f_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Files))
            Next

            ' The extra-content boots preview is located only, like the main boots preview in the
            ' graphics folder.
            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Extra_DLC_Boots_Preview_Filename_2013)
                Parametres_Generaux.Path_Extra_DLC_Boots_Preview_File = Files
            Next

        Else
            ' This is a warning only. Extra-content paths from an earlier call are left as they
            ' were.
            Parametres_Generaux.MyLog.Write("Kitserver " & Parametres_2013.Extra_DLC_IMG_Name_2013 & " folder not found", cLog.LEVEL._WARNING)
        End If

        ' The callnames and chants files in this folder are decompressed into dt03 buffers, not
        ' dt04. No log entry is written for this folder whether it is found or missing.
        If IO.Directory.Exists(Parametres_Generaux.Path_Kitserver_Chants_Map_Folder) = True Then


            ' Only the English callnames file is searched for. A match replaces both the path and
            ' the callnames buffer.
            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Chants_Map_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Callnames_DB_ENG_Filename_2013)
                Parametres_Generaux.Path_Callnames_ENG_Data_DB = Files


                BeforeDecompress(Parametres_Generaux.Path_Callnames_ENG_Data_DB)
                Parametres_2013.Callnames_dt03_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Parametres_Generaux.Path_Callnames_ENG_Data_DB))


            Next

            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Chants_Map_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Chants_DB_Filename_2013)
                Parametres_Generaux.Path_Chants_Data_DB = Files


                BeforeDecompress(Parametres_Generaux.Path_Chants_Data_DB)
                Parametres_2013.Chants_dt03_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Parametres_Generaux.Path_Chants_Data_DB))

            Next

        End If


        ' Only the boots preview file path is recorded from the graphics folder. Nothing is
        ' loaded, and no log entry is written for this folder.
        If IO.Directory.Exists(Parametres_Generaux.Path_Kitserver_Graphics_Folder) = True Then


            ' A match only overwrites the preview path. When nothing matches, any earlier path
            ' stays in place.
            For Each Files In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Graphics_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Parametres_2013.Boots_Preview_Filename_2013)
                Parametres_Generaux.Path_Boots_Preview_File = Files

            Next

        End If

    End Sub

#End Region

End Class

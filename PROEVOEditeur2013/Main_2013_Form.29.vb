' Locates the Kitserver image folders and the game database files inside them, records their paths
' in shared fields of the form, and decompresses most database files into byte arrays for the rest
' of the editor to use. A single routine scans the top level of the Kitserver IMG folder for four
' subfolders, then searches each one for files by name. The main database files and the chants
' files are read and inflated with Zlib right away. The extra DLC and graphics files only have
' their paths stored. Folder paths must be resolved before the file searches, because every later
' block tests the folder fields this first step sets.
Imports PES2008Lib
Imports PES2009Lib
Imports PES2010Lib
Imports PES2011Lib
Imports PES2012Lib
Imports PES2013Lib
Imports PESLib.Misc
Imports PESLib.ImageWindow
Imports StickyWindows
Imports System.IO
Imports Microsoft.VisualBasic.FileIO

Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

''' <summary>
''' Runs in four stages: resolve the subfolder paths, load the main database files, record the extra
''' DLC file paths, then load the chants files and record the boots preview path. The fields it
''' fills are form-level state read by other parts of the partial class. No exception handling is
''' present, so a failed read or decompression propagates to the caller.
''' </summary>
Sub TestFiles_Kitserver_Mode()

    ' Kitserver
    Dim dir As String
    ' Subfolder discovery only happens when the root IMG folder exists; otherwise the four folder
    ' fields keep whatever values they held before this call.
    If FileIO.FileSystem.DirectoryExists(Path_Kitserver_Img) Then
        MyLog.Write("Kitserver IMG folder found", cLog.LEVEL._EVENT)
        ' Each loop overwrites the field on every match, so when several subfolders fit the
        ' pattern, the one enumerated last is kept. When none match, the field is left unchanged.
        For Each dir In My.Computer.FileSystem.GetDirectories(Path_Kitserver_Img, FileIO.SearchOption.SearchTopLevelOnly, Parametres_2013.DataBase_IMG_Search_2013)
            Path_Kitserver_Database_Folder = dir
        Next
        ' Same last-match rule for the extra DLC subfolder, which feeds the path-only block
        ' further down.
        For Each dir In My.Computer.FileSystem.GetDirectories(Path_Kitserver_Img, FileIO.SearchOption.SearchTopLevelOnly, Parametres_2013.Extra_DLC_IMG_Search_2013)
            Path_Kitserver_Extra_DLC_Folder = dir
        Next
        ' The chants/map subfolder found here is the only source of the callnames and chants files
        ' loaded near the end.
        For Each dir In My.Computer.FileSystem.GetDirectories(Path_Kitserver_Img, FileIO.SearchOption.SearchTopLevelOnly, Parametres_2013.Chants_Map_IMG_Name_2013_Search)
            Path_Kitserver_Chants_Map_Folder = dir
        Next
        ' The subfolder matched by the boots search pattern is stored as the graphics folder,
        ' which is then searched for the boots preview file.
        For Each dir In My.Computer.FileSystem.GetDirectories(Path_Kitserver_Img, FileIO.SearchOption.SearchTopLevelOnly, Parametres_2013.Boots_IMG_2013_Search)
            Path_Kitserver_Graphics_Folder = dir
        Next
    Else
        ' Only the missing root folder is logged. The missing database, chants or graphics
        ' subfolders produce no log entry.
        MyLog.Write("Kitserver IMG folder not found", cLog.LEVEL._WARNING)
    End If
    Dim file As String
    ' This test uses the field set above, so a database folder resolved during an earlier call is
    ' still loaded even if the root folder is now gone.
    If FileIO.FileSystem.DirectoryExists(Path_Kitserver_Database_Folder) Then
        ' The leading "*" lets a file match when its name ends with the configured name, for
        ' example a prefixed name such as "x" followed by the configured file name. Every matching
        ' file is decompressed in turn, and the last one enumerated decides both the path and the
        ' buffer.
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & CL_Kits_DB_Filename_2013)
            Path_CL_Kits_Data_DB = file
            ' The path field is assigned before BeforeDecompress runs, so that call and any code
            ' it reaches see the file about to be read. The bytes are read only after it returns.
            BeforeDecompress(Path_CL_Kits_Data_DB)
            ' The whole file is read into memory and inflated in one call. The result replaces any
            ' earlier buffer for this table, including one from a previous call.
            CL_Kits_DB_dt04_Unz = (New Zlib).DeCompress(IO.File.ReadAllBytes(Path_CL_Kits_Data_DB))
        Next
        ' The balls, nationalities, players, boots, formations, team names, rosters, teams,
        ' leagues and kits files below repeat the same find, prepare, read and inflate pattern,
        ' each into its own path and buffer fields.
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Balls_DB_Filename_2013)
            Path_Balls_Data_DB = file
            BeforeDecompress(Path_Balls_Data_DB)
            Balls_dt04_Unz = (New Zlib).DeCompress(IO.File.ReadAllBytes(Path_Balls_Data_DB))
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Nationalities_DB_Filename_2013)
            Path_Nationalities_Data_DB = file
            BeforeDecompress(Path_Nationalities_Data_DB)
            Nationalities_DB_dt04_Unz = (New Zlib).DeCompress(IO.File.ReadAllBytes(Path_Nationalities_Data_DB))
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Nationalities_Groups_DB_Filename_2013)
            Path_Nationalities_Groups_DB = file
            BeforeDecompress(Path_Nationalities_Groups_DB)
            Nationalities_Groups_DB_dt04_Unz = (New Zlib).DeCompress(IO.File.ReadAllBytes(Path_Nationalities_Groups_DB))
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Players_DB_Filename_2013)
            Path_Players_Data_DB = file
            BeforeDecompress(Path_Players_Data_DB)
            Players_DB_dt04_Unz = (New Zlib).DeCompress(IO.File.ReadAllBytes(Path_Players_Data_DB))
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Boots_DB_Filename_2013)
            Path_Boots_Data_DB = file
            BeforeDecompress(Path_Boots_Data_DB)
            Boots_dt04_Unz = (New Zlib).DeCompress(IO.File.ReadAllBytes(Path_Boots_Data_DB))
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Formations_DB_Filename_2013)
            Path_Formations_Data_DB = file
            BeforeDecompress(Path_Formations_Data_DB)
            Formations_DB_dt04_Unz = (New Zlib).DeCompress(IO.File.ReadAllBytes(Path_Formations_Data_DB))
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Teams_Names_DB_Filename_2013)
            Path_TeamsNames_Data_DB = file
            BeforeDecompress(Path_TeamsNames_Data_DB)
            Teams_Names_DB_dt04_Unz = (New Zlib).DeCompress(IO.File.ReadAllBytes(Path_TeamsNames_Data_DB))
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Rosters_DB_Filename_2013)
            Path_Rosters_Data_DB = file
            BeforeDecompress(Path_Rosters_Data_DB)
            Rosters_DB_dt04_Unz = (New Zlib).DeCompress(IO.File.ReadAllBytes(Path_Rosters_Data_DB))
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Teams_DB_Filename_2013)
            Path_Teams_Data_DB = file
            BeforeDecompress(Path_Teams_Data_DB)
            Teams_DB_dt04_Unz = (New Zlib).DeCompress(IO.File.ReadAllBytes(Path_Teams_Data_DB))
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Leagues_DB_Filename_2013)
            Path_Leagues_Data_DB = file
            BeforeDecompress(Path_Leagues_Data_DB)
            Leagues_DB_dt04_Unz = (New Zlib).DeCompress(IO.File.ReadAllBytes(Path_Leagues_Data_DB))
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Kits_DB_Filename_2013)
            Path_Kits_Data_DB = file
            BeforeDecompress(Path_Kits_Data_DB)
            Kits_DB_dt04_Unz = (New Zlib).DeCompress(IO.File.ReadAllBytes(Path_Kits_Data_DB))
        Next
        ' The 128 flags file is handled differently from the other database files:
        ' BeforeDecompress is still called, but its bytes are not inflated.
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Flags_128_Filename_2013)
            Path_Flags_128_File = file
            BeforeDecompress(Path_Flags_128_File)
            ' The raw file contents are stored as they are on disk, with no Zlib step.
            Flags_128_dt04 = IO.File.ReadAllBytes(Path_Flags_128_File)
        Next
        ' The CLB variants of players, formations, team names, rosters, teams, leagues and kits
        ' follow the same inflate pattern as the main tables. Each has separate path and buffer
        ' fields, so loading one never overwrites the main table of the same kind.
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Players_CLB_DB_Filename_2013)
            Path_Players_CLB_Data_DB = file
            BeforeDecompress(Path_Players_CLB_Data_DB)
            Players_CLB_DB_dt04_Unz = (New Zlib).DeCompress(IO.File.ReadAllBytes(Path_Players_CLB_Data_DB))
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Formations_CLB_DB_Filename_2013)
            Path_Formations_CLB_Data_DB = file
            BeforeDecompress(Path_Formations_CLB_Data_DB)
            Formations_CLB_DB_dt04_Unz = (New Zlib).DeCompress(IO.File.ReadAllBytes(Path_Formations_CLB_Data_DB))
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Teams_Names_CLB_DB_Filename_2013)
            Path_TeamsNames_CLB_Data_DB = file
            BeforeDecompress(Path_TeamsNames_CLB_Data_DB)
            TeamsNames_CLB_DB_dt04_Unz = (New Zlib).DeCompress(IO.File.ReadAllBytes(Path_TeamsNames_CLB_Data_DB))
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Rosters_CLB_DB_Filename_2013)
            Path_Rosters_CLB_Data_DB = file
            BeforeDecompress(Path_Rosters_CLB_Data_DB)
            Rosters_CLB_DB_dt04_Unz = (New Zlib).DeCompress(IO.File.ReadAllBytes(Path_Rosters_CLB_Data_DB))
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Teams_CLB_DB_Filename_2013)
            Path_Teams_CLB_Data_DB = file
            BeforeDecompress(Path_Teams_CLB_Data_DB)
            Teams_CLB_DB_dt04_Unz = (New Zlib).DeCompress(IO.File.ReadAllBytes(Path_Teams_CLB_Data_DB))
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Leagues_CLB_DB_Filename_2013)
            Path_Leagues_CLB_Data_DB = file
            BeforeDecompress(Path_Leagues_CLB_Data_DB)
            Leagues_CLB_DB_dt04_Unz = (New Zlib).DeCompress(IO.File.ReadAllBytes(Path_Leagues_CLB_Data_DB))
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Kits_CLB_DB_Filename_2013)
            Path_Kits_CLB_Data_DB = file
            BeforeDecompress(Path_Kits_CLB_Data_DB)
            Kits_CLB_DB_dt04_Unz = (New Zlib).DeCompress(IO.File.ReadAllBytes(Path_Kits_CLB_Data_DB))
        Next
    End If
    ' The extra DLC block only records where each file is. Nothing here reads or decompresses
    ' those files, so their buffers are untouched by this method.
    If FileIO.FileSystem.DirectoryExists(Path_Kitserver_Extra_DLC_Folder) Then
        MyLog.Write("Kitserver " & Extra_DLC_IMG_Name_2013 & " folder found", cLog.LEVEL._EVENT)
        ' Same "*" suffix match and last-match-wins rule as the main database files. A file that
        ' is absent leaves its path field at its previous value.
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_CL_Kits_DB_Filename_2013)
            Path_Extra_DLC_CL_Kits_Data_DB = file
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Balls_DB_Filename_2013)
            Path_Extra_DLC_Balls_Data_DB = file
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Players_DB_Filename_2013)
            Path_Extra_DLC_Players_Data_DB = file
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Boots_DB_Filename_2013)
            Path_Extra_DLC_Boots_Data_DB = file
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Formations_DB_Filename_2013)
            Path_Extra_DLC_Formations_Data_DB = file
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Teams_Names_DB_Filename_2013)
            Path_Extra_DLC_TeamsNames_Data_DB = file
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Rosters_DB_Filename_2013)
            Path_Extra_DLC_Rosters_Data_DB = file
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Teams_DB_Filename_2013)
            Path_Extra_DLC_Teams_Data_DB = file
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Leagues_DB_Filename_2013)
            Path_Extra_DLC_Leagues_Data_DB = file
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Kits_DB_Filename_2013)
            Path_Extra_DLC_Kits_Data_DB = file
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Flags_128_Filename_2013)
            Path_Extra_DLC_Flags_128_File = file
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Players_CLB_DB_Filename_2013)
            Path_Extra_DLC_Players_CLB_Data_DB = file
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Formations_CLB_DB_Filename_2013)
            Path_Extra_DLC_Formations_CLB_Data_DB = file
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Teams_Names_CLB_DB_Filename_2013)
            Path_Extra_DLC_TeamsNames_CLB_Data_DB = file
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Rosters_CLB_DB_Filename_2013)
            Path_Extra_DLC_Rosters_CLB_Data_DB = file
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Teams_CLB_DB_Filename_2013)
            Path_Extra_DLC_Teams_CLB_Data_DB = file
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Leagues_CLB_DB_Filename_2013)
            Path_Extra_DLC_Leagues_CLB_Data_DB = file
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Kits_CLB_DB_Filename_2013)
            Path_Extra_DLC_Kits_CLB_Data_DB = file
        Next
        ' The extra DLC chants file is located here, unlike the main chants file, which comes from
        ' the chants/map folder.
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Chants_DB_Filename_2013)
            Path_Extra_DLC_Chants_Data_DB = file
        Next
        ' The extra DLC boots preview path is kept separate from the one found in the graphics
        ' folder at the end.
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Extra_DLC_Boots_Preview_Filename_2013)
            Path_Extra_DLC_Boots_Preview_File = file
        Next
    Else
        ' The warning names the configured extra DLC image name, so the log shows which folder
        ' name was expected.
        MyLog.Write("Kitserver " & Extra_DLC_IMG_Name_2013 & " folder not found", cLog.LEVEL._WARNING)
    End If

    ' The chants/map folder supplies the two tables stored in the dt03 buffers, as opposed to the
    ' dt04 buffers filled from the database folder.
    If FileIO.FileSystem.DirectoryExists(Path_Kitserver_Chants_Map_Folder) Then

        ' Chants
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Chants_Map_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Callnames_DB_ENG_Filename_2013)
            ' Only the file matching the English callnames name is searched for, so callnames in
            ' other languages are not loaded here.
            Path_Callnames_ENG_Data_DB = file
            BeforeDecompress(Path_Callnames_ENG_Data_DB)
            ' Inflated the same way as the database tables: path first, then BeforeDecompress,
            ' then the full read and Zlib decompression.
            Callnames_dt03_Unz = (New Zlib).DeCompress(IO.File.ReadAllBytes(Path_Callnames_ENG_Data_DB))
        Next
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Chants_Map_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Chants_DB_Filename_2013)
            Path_Chants_Data_DB = file
            BeforeDecompress(Path_Chants_Data_DB)
            ' The chants buffer is replaced on each match, so the last matching file decides its
            ' contents.
            Chants_dt03_Unz = (New Zlib).DeCompress(IO.File.ReadAllBytes(Path_Chants_Data_DB))
        Next

    End If

    ' The graphics folder is the one found with the boots search pattern. Only the preview file
    ' path is taken from it.
    If FileIO.FileSystem.DirectoryExists(Path_Kitserver_Graphics_Folder) Then

        ' Graphics
        For Each file In My.Computer.FileSystem.GetFiles(Path_Kitserver_Graphics_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*" & Boots_Preview_Filename_2013)
            ' The boots preview is recorded as a path only. No bytes are read here, so whatever
            ' uses it must open the file itself.
            Path_Boots_Preview_File = file
        Next

    End If


End Sub

End Class

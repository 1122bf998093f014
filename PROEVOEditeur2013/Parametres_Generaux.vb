Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text
Imports PES2008Lib.PES2008
Imports PES2008Lib.PES2008.CPK

''' <summary>
''' Editor-wide state held as module fields, so every form reads and writes the same values. Profile
''' fields are filled by Load_Profil, emptied by Clear_Values_Profile and persisted by Save_Profil;
''' general options go through Load_Parametres and Save_Parametres.
''' </summary>
Module Parametres_Generaux

    'Forms
    Public Teams_Form As Teams_2013_Form
    ''' <summary>
    ''' Each form reference starts as Nothing because it has no initializer. Code that reaches a
    ''' form through one of these needs an instance assigned first. As module fields, they give
    ''' every caller the same instance.
    ''' </summary>
    Public Players_Form As Players_2013_Form
    Public Transfers_Form As Transfers_2013_Form
    Public Main_Form As Main_2013_Form
    Public Leagues_Form As Leagues_2013_Form


    'Variables de type class
    Public MyLog As cLog

    'Variables de type string
    '-PES2013 String
    Public OF_Folder As String
    ''' <summary>
    ''' These strings have no initializers, so they start as Nothing. The &amp; operator treats
    ''' Nothing as an empty string, but calling a member such as Length on one before it is assigned
    ''' throws.
    ''' </summary>
    Public Settings_exe_name As String
    Public Game_exe_name As String
    ''' <summary>
    ''' Load_Profil, Save_Profil and Clear_Values_Profile do not touch Version_OF2, Path_OF2 or
    ''' DB_Version. They are not part of a saved profile, and switching profiles leaves them
    ''' unchanged.
    ''' </summary>
    Public Version_OF2 As String
    Public Path_OF2 As String
    Public DB_Version As String

    ''' <summary>
    ''' This Integer starts at 0. None of the profile methods here read or write it, so it stays
    ''' apart from the values stored in a profile file.
    ''' </summary>
    Public Selected_Profil_Index As Integer
    ''' <summary>
    ''' Filled from the "Profil_Name" key inside the file, not from the file name passed to
    ''' Load_Profil. The two can differ if the key was edited or the file was renamed.
    ''' </summary>
    Public Profil_Name As String
    ''' <summary>
    ''' Paths and AutoLoad flags mostly come in pairs: the path names a file or folder, and the
    ''' matching Boolean is stored beside it in the profile. Until a profile is loaded, paths start
    ''' as Nothing and flags as False.
    ''' </summary>
    Public Path_OF As String
    Public AutoLoad_OF As Boolean
    Public AutoLoad_PES_EXE As Boolean
    ''' <summary>
    ''' Path_PES, Path_Kitserver and Path_Kitserver_Img have no AutoLoad partner; each round-trips
    ''' through the profile as plain text.
    ''' </summary>
    Public Path_PES As String
    Public Path_Kitserver As String
    Public Path_Kitserver_Img As String
    ''' <summary>
    ''' Path_PES_EXE pairs with AutoLoad_PES_EXE above, while Path_Settings_EXE and Path_DLC_Folder
    ''' have no flag of their own.
    ''' </summary>
    Public Path_PES_EXE As String
    Public Path_Settings_EXE As String
    Public Path_DLC_Folder As String
    ''' <summary>
    ''' Load_Profil and Save_Profil handle neither this path nor AutoLoad_Balls_Preview_File, and
    ''' Clear_Values_Profile leaves the flag alone as well. Across profile switches both keep
    ''' whatever value other code gives them.
    ''' </summary>
    Public Path_Balls_Preview_File As String
    Public AutoLoad_Balls_Preview_File As Boolean
    ''' <summary>
    ''' All three profile methods load, save and clear this pair, as they do the Chants and
    ''' Callnames_ENG pairs below.
    ''' </summary>
    Public Path_Boots_Preview_File As String
    Public AutoLoad_Boots_Preview_File As Boolean
    Public Path_Chants_Data_DB As String
    Public AutoLoad_Chants_Data_DB As Boolean
    Public Path_Callnames_ENG_Data_DB As String
    Public AutoLoad_Callnames_ENG_Data_DB As Boolean
    ''' <summary>
    ''' The base database paths are declared here, and their AutoLoad flags follow as a separate
    ''' block further down. A new entry needs a field in each block plus one line each in
    ''' Load_Profil, Save_Profil and Clear_Values_Profile.
    ''' </summary>
    Public Path_CL_Kits_Data_DB As String
    Public Path_Balls_Data_DB As String
    Public Path_Players_Data_DB As String
    ''' <summary>
    ''' Clear_Values_Profile resets Path_Nb_Players_Data_DB and its flag, but Load_Profil does not
    ''' read them and Save_Profil does not write them. After a successful load they still hold their
    ''' earlier values.
    ''' </summary>
    Public Path_Nb_Players_Data_DB As String
    Public Path_Locked_Players_Data_DB As String
    Public Path_Boots_Data_DB As String
    Public Path_Formations_Data_DB As String
    Public Path_TeamsNames_Data_DB As String
    Public Path_Rosters_Data_DB As String
    Public Path_Teams_Data_DB As String
    Public Path_Leagues_Data_DB As String
    Public Path_Kits_Data_DB As String
    ''' <summary>
    ''' Path_Flags_128_File pairs with AutoLoad_Flags_128_Data_DB. The two names end differently,
    ''' and the profile keys use the same two spellings.
    ''' </summary>
    Public Path_Flags_128_File As String
    Public Path_Nationalities_Data_DB As String
    Public Path_Nationalities_Groups_DB As String
    ''' <summary>
    ''' These flags default to False, the value Clear_Values_Profile also gives them. A profile file
    ''' sets them through Load_Profil.
    ''' </summary>
    Public AutoLoad_CL_Kits_Data_DB As Boolean
    Public AutoLoad_Balls_Data_DB As Boolean
    Public AutoLoad_Players_Data_DB As Boolean
    Public AutoLoad_Nb_Players_Data_DB As Boolean
    ''' <summary>
    ''' Apart from Clear_Values_Profile, no method here touches AutoLoad_Locked_Players_Data_DB;
    ''' like its path, it has no key in the profile file.
    ''' </summary>
    Public AutoLoad_Locked_Players_Data_DB As Boolean
    Public AutoLoad_Boots_Data_DB As Boolean
    Public AutoLoad_Formations_Data_DB As Boolean
    Public AutoLoad_TeamsNames_Data_DB As Boolean
    Public AutoLoad_Rosters_Data_DB As Boolean
    Public AutoLoad_Teams_Data_DB As Boolean
    Public AutoLoad_Leagues_Data_DB As Boolean
    Public AutoLoad_Kits_Data_DB As Boolean
    Public AutoLoad_Flags_128_Data_DB As Boolean
    Public AutoLoad_Nationalities_Data_DB As Boolean
    Public AutoLoad_Nationalities_Groups_DB As Boolean
    ''' <summary>
    ''' The CLB paths form a second set parallel to the base databases. Each has a flag below, and
    ''' the profile methods load, save and clear every pair in this set.
    ''' </summary>
    Public Path_Players_CLB_Data_DB As String
    Public Path_Formations_CLB_Data_DB As String
    Public Path_TeamsNames_CLB_Data_DB As String
    Public Path_Rosters_CLB_Data_DB As String
    Public Path_Teams_CLB_Data_DB As String
    Public Path_Leagues_CLB_Data_DB As String
    Public Path_Kits_CLB_Data_DB As String
    Public AutoLoad_Players_CLB_Data_DB As Boolean
    Public AutoLoad_Formations_CLB_Data_DB As Boolean
    Public AutoLoad_TeamsNames_CLB_Data_DB As Boolean
    Public AutoLoad_Rosters_CLB_Data_DB As Boolean
    Public AutoLoad_Teams_CLB_Data_DB As Boolean
    Public AutoLoad_Leagues_CLB_Data_DB As Boolean
    Public AutoLoad_Kits_CLB_Data_DB As Boolean
    ''' <summary>
    ''' None of the three profile methods touch Path_Teams_Location_Data_DB or its flag. They stay
    ''' Nothing and False unless other code sets them.
    ''' </summary>
    Public Path_Teams_Location_Data_DB As String
    Public AutoLoad_Teams_Location_Data_DB As Boolean
    ''' <summary>
    ''' The profile methods load, save and clear the banner preview pair, as they do the CLB set.
    ''' </summary>
    Public Path_Banners_Preview_File As String
    Public AutoLoad_Banners_Preview_File As Boolean
    ''' <summary>
    ''' The Extra_DLC fields mirror the base set, with a separate file for each database. Most are
    ''' stored in the profile, but Clear_Values_Profile alone handles the Nb_Players, Nationalities
    ''' and Nationalities_Groups entries.
    ''' </summary>
    Public Path_Extra_DLC_CL_Kits_Data_DB As String
    Public Path_Extra_DLC_Balls_Data_DB As String
    ''' <summary>
    ''' Unlike the base Path_Locked_Players_Data_DB, the profile file stores this extra
    ''' Locked_Players path and its flag.
    ''' </summary>
    Public Path_Extra_DLC_Locked_Players_Data_DB As String
    Public Path_Extra_DLC_Players_Data_DB As String
    Public Path_Extra_DLC_Nb_Players_Data_DB As String
    Public Path_Extra_DLC_Boots_Data_DB As String
    Public Path_Extra_DLC_Formations_Data_DB As String
    Public Path_Extra_DLC_TeamsNames_Data_DB As String
    Public Path_Extra_DLC_Rosters_Data_DB As String
    Public Path_Extra_DLC_Teams_Data_DB As String
    Public Path_Extra_DLC_Leagues_Data_DB As String
    Public Path_Extra_DLC_Kits_Data_DB As String
    Public Path_Extra_DLC_Flags_128_File As String
    Public Path_Extra_DLC_Nationalities_Data_DB As String
    Public Path_Extra_DLC_Nationalities_Groups_DB As String
    ''' <summary>
    ''' The Chants and Boots_Preview entries of this set are the last keys that Load_Profil reads
    ''' and Save_Profil writes.
    ''' </summary>
    Public Path_Extra_DLC_Chants_Data_DB As String
    Public Path_Extra_DLC_Boots_Preview_File As String
    Public AutoLoad_Extra_DLC_CL_Kits_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Balls_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Locked_Players_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Players_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Nb_Players_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Boots_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Formations_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_TeamsNames_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Rosters_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Teams_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Leagues_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Kits_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Flags_128_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Nationalities_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Nationalities_Groups_DB As Boolean
    Public AutoLoad_Extra_DLC_Chants_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Boots_Preview_File As Boolean
    Public Path_Extra_DLC_Players_CLB_Data_DB As String
    Public Path_Extra_DLC_Formations_CLB_Data_DB As String
    Public Path_Extra_DLC_TeamsNames_CLB_Data_DB As String
    Public Path_Extra_DLC_Rosters_CLB_Data_DB As String
    Public Path_Extra_DLC_Teams_CLB_Data_DB As String
    Public Path_Extra_DLC_Leagues_CLB_Data_DB As String
    Public Path_Extra_DLC_Kits_CLB_Data_DB As String
    Public AutoLoad_Extra_DLC_Players_CLB_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Formations_CLB_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_TeamsNames_CLB_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Rosters_CLB_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Teams_CLB_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Leagues_CLB_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Kits_CLB_Data_DB As Boolean
    ''' <summary>
    ''' This flag ends in "_Preview" without "_File", unlike AutoLoad_Extra_DLC_Boots_Preview_File.
    ''' Clear_Values_Profile resets the pair, but it has no key in the profile.
    ''' </summary>
    Public Path_Extra_DLC_Balls_Preview_File As String
    Public AutoLoad_Extra_DLC_Balls_Preview As Boolean
    ''' <summary>
    ''' There are ten callname databases, one per language code, each with a flag below.
    ''' Clear_Values_Profile empties all twenty fields, while Load_Profil and Save_Profil store none
    ''' of them.
    ''' </summary>
    Public Path_Extra_DLC_Callnames_BRA_Data_DB As String
    Public Path_Extra_DLC_Callnames_ENG_Data_DB As String
    Public Path_Extra_DLC_Callnames_FRE_Data_DB As String
    Public Path_Extra_DLC_Callnames_GER_Data_DB As String
    Public Path_Extra_DLC_Callnames_GRE_Data_DB As String
    Public Path_Extra_DLC_Callnames_ITA_Data_DB As String
    Public Path_Extra_DLC_Callnames_JAP_Data_DB As String
    Public Path_Extra_DLC_Callnames_MEX_Data_DB As String
    Public Path_Extra_DLC_Callnames_POR_Data_DB As String
    Public Path_Extra_DLC_Callnames_SPA_Data_DB As String
    Public AutoLoad_Extra_DLC_Callnames_BRA_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Callnames_ENG_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Callnames_FRE_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Callnames_GER_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Callnames_GRE_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Callnames_ITA_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Callnames_JAP_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Callnames_MEX_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Callnames_POR_Data_DB As Boolean
    Public AutoLoad_Extra_DLC_Callnames_SPA_Data_DB As Boolean
    ''' <summary>
    ''' Load_Profil and Save_Profil do not handle the Kitserver_Map paths or flags either, so
    ''' nothing in this module persists them.
    ''' </summary>
    Public Path_Kitserver_Map_Uni As String
    Public Path_Kitserver_Map_Faces As String
    Public Path_Kitserver_Map_Boots As String
    Public Path_Kitserver_Map_Balls As String
    Public Path_Kitserver_Map_Stadiums As String
    Public AutoLoad_Kitserver_Map_Uni As Boolean
    Public AutoLoad_Kitserver_Map_Faces As Boolean
    Public AutoLoad_Kitserver_Map_Boots As Boolean
    Public AutoLoad_Kitserver_Map_Balls As Boolean
    Public AutoLoad_Kitserver_Map_Stadiums As Boolean
    ''' <summary>
    ''' Clear_Values_Profile resets these Kitserver folder paths and flags, but the profile file
    ''' does not store them.
    ''' </summary>
    Public Path_Kitserver_Database_Folder As String
    Public AutoLoad_Kitserver_Database_Folder As Boolean
    Public Path_Kitserver_Extra_DLC_Folder As String
    Public AutoLoad_Kitserver_Extra_DLC_Folder As Boolean
    Public Path_Kitserver_Chants_Map_Folder As String
    Public AutoLoad_Kitserver_Chants_Map_Folder As Boolean
    Public Path_Kitserver_Graphics_Folder As String
    Public AutoLoad_Kitserver_Graphics_Folder As Boolean
    Public Path_Kitserver_Banners_Folder As String
    Public AutoLoad_Kitserver_Banners_Folder As Boolean
    Public Path_Kitserver_Balls_Folder As String
    Public AutoLoad_Kitserver_Balls_Folder As Boolean

    'Fonction pour connaître l'éxistence d'un fichier !
    Function ExistFile(ByVal MonFichier As String) As Boolean
        ' File.Exists returns False rather than throwing for an empty or invalid path, or for a
        ' path that names a directory, so callers cannot tell "missing" apart from "bad path".
        Return System.IO.File.Exists(MonFichier)
    End Function

    'Fonction pour compter le nombre de fichiers d'un dossier correspondant au motif
    Function Compter_Fichiers(ByRef vsFolder As String, ByRef vsPattern As String) As Integer
        ' Counts only the top level of the folder, with no subfolders. GetFiles throws if the
        ' folder does not exist, and this function does not catch it.
        Return My.Computer.FileSystem.GetFiles(vsFolder, FileIO.SearchOption.SearchTopLevelOnly, vsPattern).Count
    End Function

    ''' <summary>
    ''' Reads Path_Profils_Folder &amp; filename &amp; ".ini", so filename is passed without the
    ''' extension; "Default" becomes &lt;startup&gt;\Profils\Default.ini. Every key comes from the
    ''' "Profil" section, and the key names must stay identical to the ones Save_Profil writes or
    ''' the value will not round-trip.
    ''' </summary>
    Public Sub Load_Profil(filename As String)
        ' Path_Profils_Folder already ends in a backslash, so the profile path is built by plain
        ' concatenation. The same expression is rebuilt on every key read.
        Try
            ' Not binds more loosely than =, so this reads as Not (ExistFile(...) = True). The
            ' branch runs when the file is absent.
            If Not ExistFile(Path_Profils_Folder & filename & ".ini") = True Then
                ' Clearing runs before the message so that a missing profile leaves empty paths
                ' and False flags rather than the paths of the previously loaded profile.
                Clear_Values_Profile()
                ' The box is modal, so the log line after it is written only once the user closes
                ' the message.
                MessageBox.Show(Path_Profils_Folder & filename & ".ini" & "doesn't exist !",
                                "PEES info",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Error)
                ' The message box goes to the user and this line goes to the log, so a missing
                ' profile is reported both ways.
                MyLog.Write("" & Path_Profils_Folder & filename & ".ini doesn't exist !", cLog.LEVEL._ERROR)
            ElseIf ExistFile(Path_Profils_Folder & filename & ".ini") = True Then
                ' Assignments run in order inside one Try. If any read or conversion throws, the
                ' fields before it already hold the new profile's values and every field after it
                ' keeps its previous value, until the Catch below clears them all.
                Profil_Name = LireINI4("Profil", "Profil_Name", Path_Profils_Folder & filename & ".ini")
                ' The ElseIf above repeats the existence check instead of using Else. If the file
                ' vanishes between the two calls, neither branch runs and every field keeps its
                ' previous value, with no message.
                Path_OF = LireINI4("Profil", "Path_OF", Path_Profils_Folder & filename & ".ini")
                ' AutoLoad flags are Boolean, so the stored text must convert to Boolean. Text
                ' that does not convert throws here and stops the rest of the load.
                AutoLoad_OF = LireINI4("Profil", "AutoLoad_OF", Path_Profils_Folder & filename & ".ini")
                ' Load_Profil does not call Clear_Values_Profile before reading. Fields that have
                ' no read line here, such as the callname, Kitserver folder and Nb_Players fields,
                ' keep their pre-load values after a successful load.
                Version_Game_OF = LireINI4("Profil", "Version_Game_OF", Path_Profils_Folder & filename & ".ini")
                Version_DLC_OF = LireINI4("Profil", "Version_DLC_OF", Path_Profils_Folder & filename & ".ini")
                ' These paths are stored as plain text, and nothing here checks that the folders
                ' they name exist.
                Path_PES = LireINI4("Profil", "Path_PES", Path_Profils_Folder & filename & ".ini")
                Path_Kitserver = LireINI4("Profil", "Path_Kitserver", Path_Profils_Folder & filename & ".ini")
                Path_Kitserver_Img = LireINI4("Profil", "Path_Kitserver_Img", Path_Profils_Folder & filename & ".ini")
                ' Each path is followed by its flag where one exists. A flag whose text cannot
                ' become Boolean stops the load right after its path has been assigned.
                Path_PES_EXE = LireINI4("Profil", "Path_PES_EXE", Path_Profils_Folder & filename & ".ini")
                AutoLoad_PES_EXE = LireINI4("Profil", "AutoLoad_PES_EXE", Path_Profils_Folder & filename & ".ini")
                Path_Settings_EXE = LireINI4("Profil", "Path_Settings_EXE", Path_Profils_Folder & filename & ".ini")
                Path_DLC_Folder = LireINI4("Profil", "Path_DLC_Folder", Path_Profils_Folder & filename & ".ini")
                Path_Boots_Preview_File = LireINI4("Profil", "Path_Boots_Preview_File", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Boots_Preview_File = LireINI4("Profil", "AutoLoad_Boots_Preview_File", Path_Profils_Folder & filename & ".ini")
                ' Callnames_ENG is the only callname pair kept in the profile; the other languages
                ' exist only as Extra_DLC fields, which are not read here.
                Path_Callnames_ENG_Data_DB = LireINI4("Profil", "Path_Callnames_ENG_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Callnames_ENG_Data_DB = LireINI4("Profil", "AutoLoad_Callnames_ENG_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Chants_Data_DB = LireINI4("Profil", "Path_Chants_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Chants_Data_DB = LireINI4("Profil", "AutoLoad_Chants_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_CL_Kits_Data_DB = LireINI4("Profil", "Path_CL_Kits_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_CL_Kits_Data_DB = LireINI4("Profil", "AutoLoad_CL_Kits_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Balls_Data_DB = LireINI4("Profil", "Path_Balls_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Balls_Data_DB = LireINI4("Profil", "AutoLoad_Balls_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Nationalities_Data_DB = LireINI4("Profil", "Path_Nationalities_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Nationalities_Data_DB = LireINI4("Profil", "AutoLoad_Nationalities_Data_DB", Path_Profils_Folder & filename & ".ini")
                ' The key name includes "_Data" although the field name does not. Save_Profil
                ' writes the same key, and the two must be changed together.
                Path_Nationalities_Groups_DB = LireINI4("Profil", "Path_Nationalities_Groups_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Nationalities_Groups_DB = LireINI4("Profil", "AutoLoad_Nationalities_Groups_Data_DB", Path_Profils_Folder & filename & ".ini")
                ' From here the base databases follow a fixed path-then-flag order, which
                ' Save_Profil repeats key for key.
                Path_Players_Data_DB = LireINI4("Profil", "Path_Players_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Players_Data_DB = LireINI4("Profil", "AutoLoad_Players_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Boots_Data_DB = LireINI4("Profil", "Path_Boots_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Boots_Data_DB = LireINI4("Profil", "AutoLoad_Boots_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Formations_Data_DB = LireINI4("Profil", "Path_Formations_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Formations_Data_DB = LireINI4("Profil", "AutoLoad_Formations_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_TeamsNames_Data_DB = LireINI4("Profil", "Path_TeamsNames_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_TeamsNames_Data_DB = LireINI4("Profil", "AutoLoad_TeamsNames_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Rosters_Data_DB = LireINI4("Profil", "Path_Rosters_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Rosters_Data_DB = LireINI4("Profil", "AutoLoad_Rosters_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Teams_Data_DB = LireINI4("Profil", "Path_Teams_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Teams_Data_DB = LireINI4("Profil", "AutoLoad_Teams_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Leagues_Data_DB = LireINI4("Profil", "Path_Leagues_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Leagues_Data_DB = LireINI4("Profil", "AutoLoad_Leagues_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Kits_Data_DB = LireINI4("Profil", "Path_Kits_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Kits_Data_DB = LireINI4("Profil", "AutoLoad_Kits_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Flags_128_File = LireINI4("Profil", "Path_Flags_128_File", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Flags_128_Data_DB = LireINI4("Profil", "AutoLoad_Flags_128_Data_DB", Path_Profils_Folder & filename & ".ini")
                ' The CLB keys repeat the same pattern, with "_CLB" inserted before "_Data_DB".
                Path_Players_CLB_Data_DB = LireINI4("Profil", "Path_Players_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Players_CLB_Data_DB = LireINI4("Profil", "AutoLoad_Players_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Formations_CLB_Data_DB = LireINI4("Profil", "Path_Formations_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Formations_CLB_Data_DB = LireINI4("Profil", "AutoLoad_Formations_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_TeamsNames_CLB_Data_DB = LireINI4("Profil", "Path_TeamsNames_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_TeamsNames_CLB_Data_DB = LireINI4("Profil", "AutoLoad_TeamsNames_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Rosters_CLB_Data_DB = LireINI4("Profil", "Path_Rosters_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Rosters_CLB_Data_DB = LireINI4("Profil", "AutoLoad_Rosters_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Teams_CLB_Data_DB = LireINI4("Profil", "Path_Teams_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Teams_CLB_Data_DB = LireINI4("Profil", "AutoLoad_Teams_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Leagues_CLB_Data_DB = LireINI4("Profil", "Path_Leagues_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Leagues_CLB_Data_DB = LireINI4("Profil", "AutoLoad_Leagues_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Kits_CLB_Data_DB = LireINI4("Profil", "Path_Kits_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Kits_CLB_Data_DB = LireINI4("Profil", "AutoLoad_Kits_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                ' The banner preview pair closes the base part of the profile; the extra DLC keys
                ' follow after Path_dt0f.
                Path_Banners_Preview_File = LireINI4("Profil", "Path_Banners_Preview_File", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Banners_Preview_File = LireINI4("Profil", "AutoLoad_Banners_Preview_File", Path_Profils_Folder & filename & ".ini")
                ' Path_dt0f is read, saved and cleared like the other paths, but it has no
                ' AutoLoad flag.
                Path_dt0f = LireINI4("Profil", "Path_dt0f", Path_Profils_Folder & filename & ".ini")
                ' The extra DLC reads keep the same path-then-flag order. The Nb_Players,
                ' Nationalities, Nationalities_Groups, Balls_Preview and callname entries of this
                ' set are not among them, so a successful load leaves those as they were.
                Path_Extra_DLC_CL_Kits_Data_DB = LireINI4("Profil", "Path_Extra_DLC_CL_Kits_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Extra_DLC_CL_Kits_Data_DB = LireINI4("Profil", "AutoLoad_Extra_DLC_CL_Kits_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Extra_DLC_Balls_Data_DB = LireINI4("Profil", "Path_Extra_DLC_Balls_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Extra_DLC_Balls_Data_DB = LireINI4("Profil", "AutoLoad_Extra_DLC_Balls_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Extra_DLC_Locked_Players_Data_DB = LireINI4("Profil", "Path_Extra_DLC_Locked_Players_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Extra_DLC_Locked_Players_Data_DB = LireINI4("Profil", "AutoLoad_Extra_DLC_Locked_Players_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Extra_DLC_Players_Data_DB = LireINI4("Profil", "Path_Extra_DLC_Players_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Extra_DLC_Players_Data_DB = LireINI4("Profil", "AutoLoad_Extra_DLC_Players_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Extra_DLC_Boots_Data_DB = LireINI4("Profil", "Path_Extra_DLC_Boots_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Extra_DLC_Boots_Data_DB = LireINI4("Profil", "AutoLoad_Extra_DLC_Boots_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Extra_DLC_Formations_Data_DB = LireINI4("Profil", "Path_Extra_DLC_Formations_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Extra_DLC_Formations_Data_DB = LireINI4("Profil", "AutoLoad_Extra_DLC_Formations_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Extra_DLC_TeamsNames_Data_DB = LireINI4("Profil", "Path_Extra_DLC_TeamsNames_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Extra_DLC_TeamsNames_Data_DB = LireINI4("Profil", "AutoLoad_Extra_DLC_TeamsNames_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Extra_DLC_Rosters_Data_DB = LireINI4("Profil", "Path_Extra_DLC_Rosters_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Extra_DLC_Rosters_Data_DB = LireINI4("Profil", "AutoLoad_Extra_DLC_Rosters_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Extra_DLC_Teams_Data_DB = LireINI4("Profil", "Path_Extra_DLC_Teams_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Extra_DLC_Teams_Data_DB = LireINI4("Profil", "AutoLoad_Extra_DLC_Teams_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Extra_DLC_Leagues_Data_DB = LireINI4("Profil", "Path_Extra_DLC_Leagues_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Extra_DLC_Leagues_Data_DB = LireINI4("Profil", "AutoLoad_Extra_DLC_Leagues_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Extra_DLC_Kits_Data_DB = LireINI4("Profil", "Path_Extra_DLC_Kits_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Extra_DLC_Kits_Data_DB = LireINI4("Profil", "AutoLoad_Extra_DLC_Kits_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Extra_DLC_Flags_128_File = LireINI4("Profil", "Path_Extra_DLC_Flags_128_File", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Extra_DLC_Flags_128_Data_DB = LireINI4("Profil", "AutoLoad_Extra_DLC_Flags_128_Data_DB", Path_Profils_Folder & filename & ".ini")
                ' These are the extra DLC CLB keys, in the same order as the base CLB keys above.
                Path_Extra_DLC_Players_CLB_Data_DB = LireINI4("Profil", "Path_Extra_DLC_Players_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Extra_DLC_Players_CLB_Data_DB = LireINI4("Profil", "AutoLoad_Extra_DLC_Players_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Extra_DLC_Formations_CLB_Data_DB = LireINI4("Profil", "Path_Extra_DLC_Formations_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Extra_DLC_Formations_CLB_Data_DB = LireINI4("Profil", "AutoLoad_Extra_DLC_Formations_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Extra_DLC_TeamsNames_CLB_Data_DB = LireINI4("Profil", "Path_Extra_DLC_TeamsNames_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Extra_DLC_TeamsNames_CLB_Data_DB = LireINI4("Profil", "AutoLoad_Extra_DLC_TeamsNames_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Extra_DLC_Rosters_CLB_Data_DB = LireINI4("Profil", "Path_Extra_DLC_Rosters_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Extra_DLC_Rosters_CLB_Data_DB = LireINI4("Profil", "AutoLoad_Extra_DLC_Rosters_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Extra_DLC_Teams_CLB_Data_DB = LireINI4("Profil", "Path_Extra_DLC_Teams_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Extra_DLC_Teams_CLB_Data_DB = LireINI4("Profil", "AutoLoad_Extra_DLC_Teams_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Extra_DLC_Leagues_CLB_Data_DB = LireINI4("Profil", "Path_Extra_DLC_Leagues_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Extra_DLC_Leagues_CLB_Data_DB = LireINI4("Profil", "AutoLoad_Extra_DLC_Leagues_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Extra_DLC_Kits_CLB_Data_DB = LireINI4("Profil", "Path_Extra_DLC_Kits_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Extra_DLC_Kits_CLB_Data_DB = LireINI4("Profil", "AutoLoad_Extra_DLC_Kits_CLB_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Extra_DLC_Chants_Data_DB = LireINI4("Profil", "Path_Extra_DLC_Chants_Data_DB", Path_Profils_Folder & filename & ".ini")
                AutoLoad_Extra_DLC_Chants_Data_DB = LireINI4("Profil", "AutoLoad_Extra_DLC_Chants_Data_DB", Path_Profils_Folder & filename & ".ini")
                Path_Extra_DLC_Boots_Preview_File = LireINI4("Profil", "Path_Extra_DLC_Boots_Preview_File", Path_Profils_Folder & filename & ".ini")
                ' When this last read succeeds, every field named in the file holds its value.
                ' Nothing in this method opens the listed files or acts on the AutoLoad flags.
                AutoLoad_Extra_DLC_Boots_Preview_File = LireINI4("Profil", "AutoLoad_Extra_DLC_Boots_Preview_File", Path_Profils_Folder & filename & ".ini")
            End If
        Catch ex As Exception
            ' The fields are cleared as for a missing profile, so no mix of two profiles remains,
            ' and the user is told.
            Clear_Values_Profile()
            ' Here the log entry comes before the modal box, the opposite of the missing-file
            ' branch, so the error is recorded while the box is still open.
            MyLog.Write(ex.Message, cLog.LEVEL._ERROR)
            ' The text joins the full profile path with the exception message, so the user sees
            ' both which file failed and why.
            MessageBox.Show(Path_Profils_Folder & filename & ".ini : " & ex.Message,
                            "PEES info",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the profile file from scratch: it writes a comment header, then writes each value
    ''' as an INI key. Unlike the other methods, it has no Try, so I/O errors such as a missing
    ''' Profils folder reach the caller.
    ''' </summary>
    Public Sub Save_Profil(filename As String)
        ' Date_Now feeds the "# Created" header line below.
        Dim datesauvegarde As String
        Dim Date_Now As String
        ' Assigning Now to a String formats the date with the current culture, so the "# Created"
        ' line differs between machines.
        Date_Now = Now
        ' DateString gives the date as MM-dd-yyyy, and Hour, Minute and Second are not
        ' zero-padded. At 14:07:09 the result is the date followed by " 14_7_9".
        datesauvegarde = DateAndTime.DateString & " " & Hour(Date.Now) & "_" & Minute(Date.Now) & "_" & Second(Date.Now)
        ' Append is False, so an existing profile is truncated and every old key is discarded
        ' before the keys below are rewritten. ASCII encoding turns any non-ASCII character in the
        ' header into '?'.
        Dim Stream As New StreamWriter(Path_Profils_Folder & filename & ".ini", False, System.Text.Encoding.ASCII)

        ' Lines that start with "#" are comments in the file; the values live only in the keys
        ' written further down.
        Stream.WriteLine("# " & My.Application.Info.Title.ToString)
        ' This writes, as a comment line, the same four-part assembly version that Editor_Version
        ' holds.
        Stream.WriteLine("# " & My.Application.Info.Version.ToString)
        ' The label reads "Version OF" but the value is Version_DLC_OF. Version_Game_OF is stored
        ' only as a key further down.
        Stream.WriteLine("# Version OF : " & Version_DLC_OF)
        Stream.WriteLine("# Created : " & Date_Now)
        ' A line holding a single space separates the header comments from the section line.
        Stream.WriteLine(" ")
        ' The StreamWriter writes this section line directly. The EcrireINI calls below name their
        ' section "Profil".
        Stream.WriteLine("[PROFIL]")

        ' The writer must be closed before EcrireINI touches the same file. Otherwise the header
        ' may not be flushed yet, and the open handle can block or be overwritten by the key
        ' writes.
        Stream.Close()
        ' The count runs after the file is created, so a newly saved profile is included. Every
        ' *.ini file in the folder is counted, not only profiles written by this method.
        Numbers_Profils = Compter_Fichiers(Path_Profils_Folder, "*.ini")
        ' Each call writes one key to the file separately. Only the keys listed here are
        ' persisted; a field without a matching line here and in Load_Profil, such as
        ' Path_Locked_Players_Data_DB, is not stored in the profile.
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Profil_Name", Profil_Name)
        ' For most entries the key name is the field name itself. A new field is saved by adding
        ' one line in this form and a matching read in Load_Profil.
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_OF", Path_OF)
        ' Boolean flags are stored as text, and Load_Profil converts them back to Boolean, so the
        ' written form must stay convertible.
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_OF", AutoLoad_OF)
        ' The write order follows Load_Profil's read order, so the two lists can be compared line
        ' by line.
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Version_Game_OF", Version_Game_OF)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Version_DLC_OF", Version_DLC_OF)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_PES", Path_PES)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Kitserver", Path_Kitserver)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Kitserver_Img", Path_Kitserver_Img)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_PES_EXE", Path_PES_EXE)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_PES_EXE", AutoLoad_PES_EXE)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Settings_EXE", Path_Settings_EXE)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_DLC_Folder", Path_DLC_Folder)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Boots_Preview_File", Path_Boots_Preview_File)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Boots_Preview_File", AutoLoad_Boots_Preview_File)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Callnames_ENG_Data_DB", Path_Callnames_ENG_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Callnames_ENG_Data_DB", AutoLoad_Callnames_ENG_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Chants_Data_DB", Path_Chants_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Chants_Data_DB", AutoLoad_Chants_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_CL_Kits_Data_DB", Path_CL_Kits_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_CL_Kits_Data_DB", AutoLoad_CL_Kits_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Balls_Data_DB", Path_Balls_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Balls_Data_DB", AutoLoad_Balls_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Nationalities_Data_DB", Path_Nationalities_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Nationalities_Data_DB", AutoLoad_Nationalities_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Nationalities_Groups_Data_DB", Path_Nationalities_Groups_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Nationalities_Groups_Data_DB", AutoLoad_Nationalities_Groups_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Players_Data_DB", Path_Players_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Players_Data_DB", AutoLoad_Players_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Boots_Data_DB", Path_Boots_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Boots_Data_DB", AutoLoad_Boots_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Formations_Data_DB", Path_Formations_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Formations_Data_DB", AutoLoad_Formations_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_TeamsNames_Data_DB", Path_TeamsNames_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_TeamsNames_Data_DB", AutoLoad_TeamsNames_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Rosters_Data_DB", Path_Rosters_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Rosters_Data_DB", AutoLoad_Rosters_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Teams_Data_DB", Path_Teams_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Teams_Data_DB", AutoLoad_Teams_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Leagues_Data_DB", Path_Leagues_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Leagues_Data_DB", AutoLoad_Leagues_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Kits_Data_DB", Path_Kits_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Kits_Data_DB", AutoLoad_Kits_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Flags_128_File", Path_Flags_128_File)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Flags_128_Data_DB", AutoLoad_Flags_128_Data_DB)
        ' The CLB keys follow the base databases, in the same order as in Load_Profil.
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Players_CLB_Data_DB", Path_Players_CLB_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Players_CLB_Data_DB", AutoLoad_Players_CLB_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Formations_CLB_Data_DB", Path_Formations_CLB_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Formations_CLB_Data_DB", AutoLoad_Formations_CLB_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_TeamsNames_CLB_Data_DB", Path_TeamsNames_CLB_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_TeamsNames_CLB_Data_DB", AutoLoad_TeamsNames_CLB_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Rosters_CLB_Data_DB", Path_Rosters_CLB_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Rosters_CLB_Data_DB", AutoLoad_Rosters_CLB_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Teams_CLB_Data_DB", Path_Teams_CLB_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Teams_CLB_Data_DB", AutoLoad_Teams_CLB_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Leagues_CLB_Data_DB", Path_Leagues_CLB_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Leagues_CLB_Data_DB", AutoLoad_Leagues_CLB_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Kits_CLB_Data_DB", Path_Kits_CLB_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Kits_CLB_Data_DB", AutoLoad_Kits_CLB_Data_DB)
        ' The banner preview pair ends the base part of the file, as it does in Load_Profil.
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Banners_Preview_File", Path_Banners_Preview_File)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Banners_Preview_File", AutoLoad_Banners_Preview_File)
        ' Path_dt0f sits between the base and extra DLC keys, matching its place in Load_Profil.
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_dt0f", Path_dt0f)
        ' The extra DLC block keeps Load_Profil's order. The fields it leaves out (Nb_Players,
        ' Nationalities, Nationalities_Groups, Balls_Preview and the callnames) get no key in the
        ' rewritten file.
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Extra_DLC_CL_Kits_Data_DB", Path_Extra_DLC_CL_Kits_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Extra_DLC_CL_Kits_Data_DB", AutoLoad_Extra_DLC_CL_Kits_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Extra_DLC_Balls_Data_DB", Path_Extra_DLC_Balls_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Extra_DLC_Balls_Data_DB", AutoLoad_Extra_DLC_Balls_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Extra_DLC_Locked_PLayers_Data_DB", Path_Extra_DLC_Locked_Players_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Extra_DLC_Locked_Players_Data_DB", AutoLoad_Extra_DLC_Locked_Players_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Extra_DLC_Players_Data_DB", Path_Extra_DLC_Players_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Extra_DLC_Players_Data_DB", AutoLoad_Extra_DLC_Players_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Extra_DLC_Boots_Data_DB", Path_Extra_DLC_Boots_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Extra_DLC_Boots_Data_DB", AutoLoad_Extra_DLC_Boots_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Extra_DLC_Formations_Data_DB", Path_Extra_DLC_Formations_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Extra_DLC_Formations_Data_DB", AutoLoad_Extra_DLC_Formations_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Extra_DLC_TeamsNames_Data_DB", Path_Extra_DLC_TeamsNames_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Extra_DLC_TeamsNames_Data_DB", AutoLoad_Extra_DLC_TeamsNames_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Extra_DLC_Rosters_Data_DB", Path_Extra_DLC_Rosters_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Extra_DLC_Rosters_Data_DB", AutoLoad_Extra_DLC_Rosters_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Extra_DLC_Teams_Data_DB", Path_Extra_DLC_Teams_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Extra_DLC_Teams_Data_DB", AutoLoad_Extra_DLC_Teams_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Extra_DLC_Leagues_Data_DB", Path_Extra_DLC_Leagues_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Extra_DLC_Leagues_Data_DB", AutoLoad_Extra_DLC_Leagues_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Extra_DLC_Kits_Data_DB", Path_Extra_DLC_Kits_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Extra_DLC_Kits_Data_DB", AutoLoad_Extra_DLC_Kits_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Extra_DLC_Flags_128_File", Path_Extra_DLC_Flags_128_File)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Extra_DLC_Flags_128_Data_DB", AutoLoad_Extra_DLC_Flags_128_Data_DB)
        ' The extra DLC CLB keys mirror the base CLB keys written earlier.
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Extra_DLC_Players_CLB_Data_DB", Path_Extra_DLC_Players_CLB_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Extra_DLC_Players_CLB_Data_DB", AutoLoad_Extra_DLC_Players_CLB_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Extra_DLC_Formations_CLB_Data_DB", Path_Extra_DLC_Formations_CLB_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Extra_DLC_Formations_CLB_Data_DB", AutoLoad_Extra_DLC_Formations_CLB_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Extra_DLC_TeamsNames_CLB_Data_DB", Path_Extra_DLC_TeamsNames_CLB_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Extra_DLC_TeamsNames_CLB_Data_DB", AutoLoad_Extra_DLC_TeamsNames_CLB_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Extra_DLC_Rosters_CLB_Data_DB", Path_Extra_DLC_Rosters_CLB_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Extra_DLC_Rosters_CLB_Data_DB", AutoLoad_Extra_DLC_Rosters_CLB_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Extra_DLC_Teams_CLB_Data_DB", Path_Extra_DLC_Teams_CLB_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Extra_DLC_Teams_CLB_Data_DB", AutoLoad_Extra_DLC_Teams_CLB_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Extra_DLC_Leagues_CLB_Data_DB", Path_Extra_DLC_Leagues_CLB_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Extra_DLC_Leagues_CLB_Data_DB", AutoLoad_Extra_DLC_Leagues_CLB_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Extra_DLC_Kits_CLB_Data_DB", Path_Extra_DLC_Kits_CLB_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Extra_DLC_Kits_CLB_Data_DB", AutoLoad_Extra_DLC_Kits_CLB_Data_DB)
        ' Chants and Boots_Preview end the file, as they end Load_Profil.
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Extra_DLC_Chants_Data_DB", Path_Extra_DLC_Chants_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Extra_DLC_Chants_Data_DB", AutoLoad_Extra_DLC_Chants_Data_DB)
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "Path_Extra_DLC_Boots_Preview_File", Path_Extra_DLC_Boots_Preview_File)
        ' After this write, the file holds the header lines plus one key for each call above.
        ' Numbers_Profils was updated before any key was written.
        EcrireINI(Path_Profils_Folder & filename & ".ini", "Profil", "AutoLoad_Extra_DLC_Boots_Preview_File", AutoLoad_Extra_DLC_Boots_Preview_File)

    End Sub

    ''' <summary>
    ''' Reads the general options from File_PEES_INI. If a line throws, the options before it
    ''' already hold the file's values and the ones after it keep the initializers declared further
    ''' down in this module.
    ''' </summary>
    Public Sub Load_Parametres()
        ' Unlike Load_Profil, this method uses no existence check or message box; any failure
        ' reaches only the log.
        Try
            ' The stored text replaces the empty default as it is, and nothing checks that the
            ' folder exists.
            Output_Directory = LireINI4("General", "Output_Directory", File_PEES_INI)
            ' The default is ";" from the field initializer, but an empty value read from the file
            ' replaces it.
            CsvSeparator = LireINI4("General", "CsvSeparator", File_PEES_INI)
            ' The encodings are kept as text, so whatever the file holds, such as "0", lands in
            ' the String field without conversion.
            Export_Encoding = LireINI4("General", "Export_Encoding", File_PEES_INI)
            Import_Encoding = LireINI4("General", "Import_Encoding", File_PEES_INI)
            ' Check_Updates is the first Boolean read in this method. Text that does not convert
            ' stops the load here, leaving Check_Updates and every later option at its
            ' initializer.
            Check_Updates = LireINI4("General", "Check_Updates", File_PEES_INI)
            ' Language_Editor is text, and its starting value is "English".
            Language_Editor = LireINI4("General", "Language_Editor", File_PEES_INI)
            ' Boolean targets require text that converts to Boolean. Text that does not convert
            ' throws and ends the load at this point.
            Check_Player_Cards_Limitation = LireINI4("General", "Check_Player_Cards_Limitation", File_PEES_INI)
            Mode_Debug = LireINI4("General", "Mode_Debug", File_PEES_INI)
            ' The search options are String fields, so their values are copied without conversion
            ' and need no Boolean text to load.
            Search_Name_Option = LireINI4("General", "Search_Name_Option", File_PEES_INI)
            Search_Nationality_Option = LireINI4("General", "Search_Nationality_Option", File_PEES_INI)
            Search_Age_Option = LireINI4("General", "Search_Age_Option", File_PEES_INI)
            Search_Height_Option = LireINI4("General", "Search_Height_Option", File_PEES_INI)
            Search_Weight_Option = LireINI4("General", "Search_Weight_Option", File_PEES_INI)
            Search_Position_Option = LireINI4("General", "Search_Position_Option", File_PEES_INI)
            ' Callnames_Country is read as text, and its starting value is "English".
            Callnames_Country = LireINI4("General", "Callnames_Country", File_PEES_INI)
            ' These three keys come from a separate "Language" section of the same file.
            Language_OF = LireINI4("Language", "Language_OF", File_PEES_INI)
            Language_OF2 = LireINI4("Language", "Language_OF2", File_PEES_INI)
            Language_DB = LireINI4("Language", "Language_DB", File_PEES_INI)
            ' The INI key is spelled "Profile" while the field is spelled "Profil".
            ' Save_Parametres uses the same key, and the two must stay matched.
            Selected_Profil_Name = LireINI4("Profils", "Selected_Profile_Name", File_PEES_INI)
            ' Load_Profile is the last key read. A failure at any earlier read means this line
            ' never runs, and the flag stays False.
            Load_Profile = LireINI4("Profils", "Load_Profile", File_PEES_INI)
        Catch ex As Exception
            ' The message reaches only the log; the user sees nothing.
            MyLog.Write(ex.Message, cLog.LEVEL._ERROR)
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of Load_Parametres: same sections and the same keys. A key renamed in only one of the
    ''' two methods stops that option from round-tripping.
    ''' </summary>
    Public Sub Save_Parametres()
        ' As in Load_Parametres, a single Try surrounds every call, so the first write that throws
        ' cancels every write after it.
        Try
            ' File_PEES_INI sits in the startup folder, so these writes need write access to the
            ' program's own folder.
            EcrireINI(File_PEES_INI, "General", "Output_Directory", Output_Directory)
            EcrireINI(File_PEES_INI, "General", "CsvSeparator", CsvSeparator)
            EcrireINI(File_PEES_INI, "General", "Export_Encoding", Export_Encoding)
            EcrireINI(File_PEES_INI, "General", "Import_Encoding", Import_Encoding)
            EcrireINI(File_PEES_INI, "General", "Check_Updates", Check_Updates)
            EcrireINI(File_PEES_INI, "General", "Language_Editor", Language_Editor)
            ' Check_Player_Cards_Limitation and Mode_Debug are Booleans written as text, which
            ' Load_Parametres converts back.
            EcrireINI(File_PEES_INI, "General", "Check_Player_Cards_Limitation", Check_Player_Cards_Limitation)
            EcrireINI(File_PEES_INI, "General", "Mode_Debug", Mode_Debug)
            ' The search option Strings are written as they stand, "True" or "False" by default.
            EcrireINI(File_PEES_INI, "General", "Search_Name_Option", Search_Name_Option)
            EcrireINI(File_PEES_INI, "General", "Search_Nationality_Option", Search_Nationality_Option)
            EcrireINI(File_PEES_INI, "General", "Search_Age_Option", Search_Age_Option)
            EcrireINI(File_PEES_INI, "General", "Search_Height_Option", Search_Height_Option)
            EcrireINI(File_PEES_INI, "General", "Search_Weight_Option", Search_Weight_Option)
            EcrireINI(File_PEES_INI, "General", "Search_Position_Option", Search_Position_Option)
            EcrireINI(File_PEES_INI, "General", "Callnames_Country", Callnames_Country)
            ' The three language options go to the "Language" section, matching where
            ' Load_Parametres reads them.
            EcrireINI(File_PEES_INI, "Language", "Language_OF", Language_OF)
            EcrireINI(File_PEES_INI, "Language", "Language_OF2", Language_OF2)
            EcrireINI(File_PEES_INI, "Language", "Language_DB", Language_DB)
            ' The selected profile name and the Load_Profile flag are saved under "Profils", the
            ' section Load_Parametres reads them from.
            EcrireINI(File_PEES_INI, "Profils", "Selected_Profile_Name", Selected_Profil_Name)
            EcrireINI(File_PEES_INI, "Profils", "Load_Profile", Load_Profile)

        Catch ex As Exception
            ' Failures are logged only. Keys written before the failure stay in the file, so the
            ' file can hold a mix of new and old options.
            MyLog.Write(ex.Message, cLog.LEVEL._ERROR)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the profile fields to "" and False. Version_Game_OF and Version_DLC_OF become ""
    ''' here, not the "0.00" they start with. The Kitserver_Map_* fields and Path_Balls_Preview_File
    ''' are not reset here and keep their values.
    ''' </summary>
    Public Sub Clear_Values_Profile()
        ' Selected_Profil_Name, Selected_Profil_Index and Numbers_Profils are not touched here, so
        ' the profile selection survives a reset.
        Profil_Name = ""
        Path_OF = ""
        AutoLoad_OF = False
        Version_Game_OF = ""
        Version_DLC_OF = ""
        Path_PES = ""
        Path_Kitserver = ""
        Path_Kitserver_Img = ""
        Path_PES_EXE = ""
        AutoLoad_PES_EXE = False
        Path_Settings_EXE = ""
        Path_DLC_Folder = ""
        Path_Boots_Preview_File = ""
        AutoLoad_Boots_Preview_File = False
        Path_Chants_Data_DB = ""
        AutoLoad_Chants_Data_DB = False
        Path_Callnames_ENG_Data_DB = ""
        AutoLoad_Callnames_ENG_Data_DB = False
        Path_CL_Kits_Data_DB = ""
        Path_Balls_Data_DB = ""
        Path_Players_Data_DB = ""
        ' Path_Nb_Players_Data_DB and Path_Locked_Players_Data_DB are reset here, although
        ' Load_Profil does not set them.
        Path_Nb_Players_Data_DB = ""
        Path_Locked_Players_Data_DB = ""
        Path_Boots_Data_DB = ""
        Path_Formations_Data_DB = ""
        Path_TeamsNames_Data_DB = ""
        Path_Rosters_Data_DB = ""
        Path_Teams_Data_DB = ""
        Path_Leagues_Data_DB = ""
        Path_Kits_Data_DB = ""
        Path_Flags_128_File = ""
        Path_Nationalities_Data_DB = ""
        ' Path_Nationalities_Groups_DB is cleared with the other base paths; its flag follows in
        ' the flag block below.
        Path_Nationalities_Groups_DB = ""
        ' The base flags are cleared as a block, in the same order as their declarations.
        AutoLoad_CL_Kits_Data_DB = False
        AutoLoad_Balls_Data_DB = False
        AutoLoad_Players_Data_DB = False
        AutoLoad_Nb_Players_Data_DB = False
        AutoLoad_Locked_Players_Data_DB = False
        AutoLoad_Boots_Data_DB = False
        AutoLoad_Formations_Data_DB = False
        AutoLoad_TeamsNames_Data_DB = False
        AutoLoad_Rosters_Data_DB = False
        AutoLoad_Teams_Data_DB = False
        AutoLoad_Leagues_Data_DB = False
        AutoLoad_Kits_Data_DB = False
        AutoLoad_Flags_128_Data_DB = False
        AutoLoad_Nationalities_Data_DB = False
        AutoLoad_Nationalities_Groups_DB = False
        ' The CLB paths and flags are cleared in pairs, path then flag.
        Path_Players_CLB_Data_DB = ""
        AutoLoad_Players_CLB_Data_DB = False
        Path_Formations_CLB_Data_DB = ""
        AutoLoad_Formations_CLB_Data_DB = False
        Path_TeamsNames_CLB_Data_DB = ""
        AutoLoad_TeamsNames_CLB_Data_DB = False
        Path_Rosters_CLB_Data_DB = ""
        AutoLoad_Rosters_CLB_Data_DB = False
        Path_Teams_CLB_Data_DB = ""
        AutoLoad_Teams_CLB_Data_DB = False
        Path_Leagues_CLB_Data_DB = ""
        AutoLoad_Leagues_CLB_Data_DB = False
        Path_Kits_CLB_Data_DB = ""
        AutoLoad_Kits_CLB_Data_DB = False
        Path_Banners_Preview_File = ""
        AutoLoad_Banners_Preview_File = False
        ' Path_dt0f is emptied here, so a profile saved straight after a reset writes an empty
        ' value for its key.
        Path_dt0f = ""
        Path_Extra_DLC_CL_Kits_Data_DB = ""
        AutoLoad_Extra_DLC_CL_Kits_Data_DB = False
        Path_Extra_DLC_Balls_Data_DB = ""
        AutoLoad_Extra_DLC_Balls_Data_DB = False
        Path_Extra_DLC_Locked_Players_Data_DB = ""
        AutoLoad_Extra_DLC_Locked_Players_Data_DB = False
        ' The extra DLC Nationalities and Nationalities_Groups pairs are cleared here, though the
        ' profile file does not hold them.
        Path_Extra_DLC_Nationalities_Data_DB = ""
        AutoLoad_Extra_DLC_Nationalities_Data_DB = False
        Path_Extra_DLC_Nationalities_Groups_DB = ""
        AutoLoad_Extra_DLC_Nationalities_Groups_DB = False
        Path_Extra_DLC_Players_Data_DB = ""
        AutoLoad_Extra_DLC_Players_Data_DB = False
        Path_Extra_DLC_Nb_Players_Data_DB = ""
        AutoLoad_Extra_DLC_Nb_Players_Data_DB = False
        Path_Extra_DLC_Boots_Data_DB = ""
        AutoLoad_Extra_DLC_Boots_Data_DB = False
        Path_Extra_DLC_Formations_Data_DB = ""
        AutoLoad_Extra_DLC_Formations_Data_DB = False
        Path_Extra_DLC_TeamsNames_Data_DB = ""
        AutoLoad_Extra_DLC_TeamsNames_Data_DB = False
        Path_Extra_DLC_Rosters_Data_DB = ""
        AutoLoad_Extra_DLC_Rosters_Data_DB = False
        Path_Extra_DLC_Teams_Data_DB = ""
        AutoLoad_Extra_DLC_Teams_Data_DB = False
        Path_Extra_DLC_Leagues_Data_DB = ""
        AutoLoad_Extra_DLC_Leagues_Data_DB = False
        Path_Extra_DLC_Kits_Data_DB = ""
        AutoLoad_Extra_DLC_Kits_Data_DB = False
        Path_Extra_DLC_Flags_128_File = ""
        AutoLoad_Extra_DLC_Flags_128_Data_DB = False
        Path_Extra_DLC_Players_CLB_Data_DB = ""
        AutoLoad_Extra_DLC_Players_CLB_Data_DB = False
        Path_Extra_DLC_Formations_CLB_Data_DB = ""
        AutoLoad_Extra_DLC_Formations_CLB_Data_DB = False
        Path_Extra_DLC_TeamsNames_CLB_Data_DB = ""
        AutoLoad_Extra_DLC_TeamsNames_CLB_Data_DB = False
        Path_Extra_DLC_Rosters_CLB_Data_DB = ""
        AutoLoad_Extra_DLC_Rosters_CLB_Data_DB = False
        Path_Extra_DLC_Teams_CLB_Data_DB = ""
        AutoLoad_Extra_DLC_Teams_CLB_Data_DB = False
        Path_Extra_DLC_Leagues_CLB_Data_DB = ""
        AutoLoad_Extra_DLC_Leagues_CLB_Data_DB = False
        Path_Extra_DLC_Kits_CLB_Data_DB = ""
        AutoLoad_Extra_DLC_Kits_CLB_Data_DB = False
        Path_Extra_DLC_Chants_Data_DB = ""
        AutoLoad_Extra_DLC_Chants_Data_DB = False
        Path_Extra_DLC_Boots_Preview_File = ""
        AutoLoad_Extra_DLC_Boots_Preview_File = False
        ' From here on, no field that is reset has a profile key, so a reset followed by
        ' Save_Profil writes none of them.
        Path_Extra_DLC_Balls_Preview_File = ""
        AutoLoad_Extra_DLC_Balls_Preview = False
        ' All ten extra DLC callname paths become "", and their ten flags become False below.
        Path_Extra_DLC_Callnames_BRA_Data_DB = ""
        Path_Extra_DLC_Callnames_ENG_Data_DB = ""
        Path_Extra_DLC_Callnames_FRE_Data_DB = ""
        Path_Extra_DLC_Callnames_GER_Data_DB = ""
        Path_Extra_DLC_Callnames_GRE_Data_DB = ""
        Path_Extra_DLC_Callnames_ITA_Data_DB = ""
        Path_Extra_DLC_Callnames_JAP_Data_DB = ""
        Path_Extra_DLC_Callnames_MEX_Data_DB = ""
        Path_Extra_DLC_Callnames_POR_Data_DB = ""
        Path_Extra_DLC_Callnames_SPA_Data_DB = ""
        AutoLoad_Extra_DLC_Callnames_BRA_Data_DB = False
        AutoLoad_Extra_DLC_Callnames_ENG_Data_DB = False
        AutoLoad_Extra_DLC_Callnames_FRE_Data_DB = False
        AutoLoad_Extra_DLC_Callnames_GER_Data_DB = False
        AutoLoad_Extra_DLC_Callnames_GRE_Data_DB = False
        AutoLoad_Extra_DLC_Callnames_ITA_Data_DB = False
        AutoLoad_Extra_DLC_Callnames_JAP_Data_DB = False
        AutoLoad_Extra_DLC_Callnames_MEX_Data_DB = False
        AutoLoad_Extra_DLC_Callnames_POR_Data_DB = False
        AutoLoad_Extra_DLC_Callnames_SPA_Data_DB = False
        ' Path_Kitserver and Path_Kitserver_Img, near the top of this method, are the Kitserver
        ' paths kept in the profile; these folder paths are not.
        Path_Kitserver_Database_Folder = ""
        AutoLoad_Kitserver_Database_Folder = False
        Path_Kitserver_Extra_DLC_Folder = ""
        AutoLoad_Kitserver_Extra_DLC_Folder = False
        Path_Kitserver_Chants_Map_Folder = ""
        AutoLoad_Kitserver_Chants_Map_Folder = False
        Path_Kitserver_Graphics_Folder = ""
        AutoLoad_Kitserver_Graphics_Folder = False
        Path_Kitserver_Banners_Folder = ""
        ' After this line every field set here holds "" or False, so ExistFile returns False for
        ' any of these paths.
        AutoLoad_Kitserver_Banners_Folder = False
    End Sub


    ''' <summary>
    ''' Read from the assembly version when the module is first used, in the
    ''' Major.Minor.Build.Revision form.
    ''' </summary>
    Public Editor_Version As String = My.Application.Info.Version.ToString
    ''' <summary>
    ''' These version strings are fixed at module start. No method in this module reads them from or
    ''' writes them to an INI file.
    ''' </summary>
    Public Faces_Relink_Version As String = "1.00"
    Public Chants_Relink_Version As String = "1.10"
    Public Kits_Relink_Version As String = "1.10"
    ''' <summary>
    ''' "Not implemented" is ordinary text in the same kind of field that elsewhere holds values
    ''' like "1.10", so it cannot be treated as a number.
    ''' </summary>
    Public Banners_Relink_Version As String = "Not implemented"
    ''' <summary>
    ''' Tools that have a title keep it in a *_Title field beside their *_Version field.
    ''' </summary>
    Public Add_Players_Manager_Title As String = "Add Players Manager 2013"
    Public Add_Players_Manager_Version As String = "1.10"
    Public Add_Teams_Manager_Title As String = "Add Teams Manager 2013"
    Public Add_Teams_Manager_Version As String = "1.10"
    Public IMG_Explorer_Version As String = "Not implemented"
    Public Image_Viewer_Version As String = "Not implemented"
    Public Audio_Player_Version As String = "Not implemented"
    Public Zlib_Editor_Version As String = "Not implemented"
    Public STR_Editor_Version As String = "Not implemented"
    Public FMTOPES_Converter_Version As String = "Not implemented"
    Public BAL_Editor_Version As String = "Not implemented"
    Public ML_Editor_Version As String = "Not implemented"
    ''' <summary>
    ''' The DB manager tools have titles set, but each version field holds "Not implemented".
    ''' </summary>
    Public DB_League_Manager_Title As String = "DB Leagues Manager 2013"
    Public DB_League_Manager_Version As String = "Not implemented"
    Public DB_Teams_Manager_Title As String = "DB Teams Manager 2013"
    Public DB_Teams_Manager_Version As String = "Not implemented"
    Public DB_Countries_Manager_Title As String = "DB Nationalities Manager 2013"
    Public DB_Countries_Manager_Version As String = "Not implemented"
    Public DB_Locked_Players_Manager_Title As String = "DB Locked Players Manager 2013"
    Public DB_Locked_Players_Manager_Version As String = "Not implemented"
    Public Add_Players_Wizard_Version As String = "Not implemented"
    Public Expand_Logos_Wizard_Version As String = "Not implemented"
    Public Expand_Boots_Wizard_Version As String = "Not implemented"
    Public Expand_Balls_Wizard_Version As String = "Not implemented"
    Public Expand_Banners_Wizard_Version As String = "Not implemented"
    Public Editor_Copyright As String = "GalneTo© 2006/2012"
    ''' <summary>
    ''' These fixed names describe the game's default file and folder layout; they are not part of a
    ''' profile.
    ''' </summary>
    Public Original_Game_Exe_Name As String = "pes2013.exe"
    Public Original_OF_Name As String = "EDIT.bin"
    ''' <summary>
    ''' The folder text starts and ends with a backslash, so it fits between a base folder and a
    ''' file name: base &amp; Original_OF_Folder &amp; Original_OF_Name gives base\KONAMI\Pro
    ''' Evolution Soccer 2013\save\EDIT.bin.
    ''' </summary>
    Public Original_OF_Folder As String = "\KONAMI\Pro Evolution Soccer 2013\save\"
    ''' <summary>
    ''' This folder has the same shape, so base &amp; Original_DLC_Folder ends in "\download\",
    ''' ready for a file name.
    ''' </summary>
    Public Original_DLC_Folder As String = "\KONAMI\Pro Evolution Soccer 2013\download\"
    Public Original_Game_Version As String = "PES2013"
    ''' <summary>
    ''' A subkey path with no hive; the hive is chosen where the key is opened.
    ''' </summary>
    Public PES_Key_Registry As String = "SOFTWARE\KONAMI\PES2013"
    ''' <summary>
    ''' Ends with a backslash so that a file or folder name can be appended directly.
    ''' </summary>
    Public PEES_Backup_Name As String = "PEES2013_Backups\"

    'Chaines de caractères à ajouter après le titre principal
    Public Suffix_Version As String = " beta - ""Fuck The Cancer Edition"" "


    'Variables pour verifier si les dB sont chargés
    Public DB_Load_TMP As Boolean = False

    'Cette chaine de caractère permettra de sauvegarder la partie OF /DLC en cours pour ne plus recharger les donnéees.
    Public EDIT_MODE As String = "OF_MODE"

    ''' <summary>
    ''' The Integers start at 0, so they cannot show on their own whether a pick was made; the
    ''' Boolean beside them carries that.
    ''' </summary>
    Public Select_A_Player_From_ListFormation As Boolean = False
    Public Selected_Player_From_ListFormation As Integer = 0
    Public Selected_Team_From_ListFormation As Integer = 0

    ''' <summary>
    ''' This is the same pattern, a flag plus a team index starting at 0.
    ''' </summary>
    Public Select_A_Team_From_Players_Window As Boolean = False
    Public Selected_Team_From_Players_Window As Integer = 0

    ''' <summary>
    ''' Output_Directory stays "" until Load_Parametres reads a value from the "General" section.
    ''' </summary>
    Public Output_Directory As String = ""
    Public CsvSeparator As String = ";"
    ''' <summary>
    ''' CStr(0) gives "0". The encoding is kept as text because it round-trips through the INI file
    ''' as text.
    ''' </summary>
    Public Export_Encoding As String = CStr(0)
    Public Import_Encoding As String = CStr(0)
    ''' <summary>
    ''' Load_Parametres replaces this default with the stored value, which must convert to Boolean.
    ''' </summary>
    Public Check_Updates As Boolean = True

    ''' <summary>
    ''' Language_Editor starts at "English" and is saved in the "General" section.
    ''' </summary>
    Public Language_Editor As String = "English"

    'Search Option Value
    Public Search_Name_Option As String = True
    ''' <summary>
    ''' Like Search_Name_Option above, these are String fields given Boolean initializers, so they
    ''' hold the text "True" or "False", the same form written to and read from the INI file.
    ''' </summary>
    Public Search_Nationality_Option As String = True
    Public Search_Age_Option As String = False
    Public Search_Height_Option As String = False
    Public Search_Weight_Option As String = False
    Public Search_Position_Option As String = False

    'Language Option
    Public Language_OF As String = "English"
    ''' <summary>
    ''' Language_OF2 and Language_DB also start at "English" and live in the "Language" section.
    ''' </summary>
    Public Language_OF2 As String = "English"
    Public Language_DB As String = "English"

    ''' <summary>
    ''' This option is saved under "General", next to Mode_Debug below.
    ''' </summary>
    Public Check_Player_Cards_Limitation As Boolean = True

    ''' <summary>
    ''' Mode_Debug starts True, so the debug setting is on until Load_Parametres replaces it.
    ''' </summary>
    Public Mode_Debug As Boolean = True

    ''' <summary>
    ''' Callnames_Country is stored in the "General" section, unlike the three Language_* fields
    ''' above.
    ''' </summary>
    Public Callnames_Country As String = "English"

    ''' <summary>
    ''' A dash joins the two bounds of a span, and semicolons separate spans, so "88-258;310-349"
    ''' holds two spans of team IDs. The text form must stay in this shape for whatever parses it.
    ''' </summary>
    Public ID_NT_Range As String = "0-80"
    ''' <summary>
    ''' ID_Classics_Range holds the single span 81 to 87 and ID_Clubs_Range holds two. Together with
    ''' ID_NT_Range, 259 to 309 falls outside all three.
    ''' </summary>
    Public ID_Classics_Range As String = "81-87"
    Public ID_Clubs_Range As String = "88-258;310-349"

    ''' <summary>
    ''' "None" is the value used until Load_Parametres reads Selected_Profile_Name from the INI
    ''' file.
    ''' </summary>
    Public Selected_Profil_Name As String = "None"
    ''' <summary>
    ''' Updated by Save_Profil to the number of *.ini files in Path_Profils_Folder.
    ''' </summary>
    Public Numbers_Profils As Integer = 0
    ''' <summary>
    ''' Stored under "Profils" as Load_Profile and read back by Load_Parametres.
    ''' </summary>
    Public Load_Profile As Boolean = False

    ''' <summary>
    ''' Paths built on Application.StartupPath are evaluated once, when the module is first used,
    ''' and point into the folder of the running executable.
    ''' </summary>
    Public Path_Kit_Base As String = Application.StartupPath & "/Ressources/Kits/kit_model.Png"


    ''' <summary>
    ''' These startup-based paths use backslashes, while Path_Kit_Base above uses a forward slash;
    ''' Windows file APIs accept either.
    ''' </summary>
    Public Path_Nationalities_cfg As String = Application.StartupPath & "\cfg\PES2013_Nationalities.cfg"
    'Callnames Files
    Public Path_Callnames_Brasilian_cfg As String = Application.StartupPath & "\cfg\PES2013_Brasilian_Callnames.cfg"
    ''' <summary>
    ''' There is one cfg file per callname language, ten in all, matching the ten language codes of
    ''' the Extra_DLC callname fields.
    ''' </summary>
    Public Path_Callnames_English_cfg As String = Application.StartupPath & "\cfg\PES2013_English_Callnames.cfg"
    Public Path_Callnames_French_cfg As String = Application.StartupPath & "\cfg\PES2013_French_Callnames.cfg"
    Public Path_Callnames_German_cfg As String = Application.StartupPath & "\cfg\PES2013_German_Callnames.cfg"
    Public Path_Callnames_Greek_cfg As String = Application.StartupPath & "\cfg\PES2013_Greek_Callnames.cfg"
    Public Path_Callnames_Italian_cfg As String = Application.StartupPath & "\cfg\PES2013_Italian_Callnames.cfg"
    Public Path_Callnames_Japanese_cfg As String = Application.StartupPath & "\cfg\PES2013_Japanese_Callnames.cfg"
    Public Path_Callnames_Mexican_cfg As String = Application.StartupPath & "\cfg\PES2013_Mexican_Callnames.cfg"
    Public Path_Callnames_Portuguese_cfg As String = Application.StartupPath & "\cfg\PES2013_Portuguese_Callnames.cfg"
    Public Path_Callnames_Spanish_cfg As String = Application.StartupPath & "\cfg\PES2013_Spanish_Callnames.cfg"

    'Growth Type File
    Public Path_Growth_Types_cfg As String = Application.StartupPath & "\cfg\PES2013_Growth_Types.cfg"

    'Logos File
    Public Path_Logos_cfg As String = Application.StartupPath & "\cfg\PES2013_Logos.cfg"

    'Balls File
    Public Path_Balls_cfg As String = Application.StartupPath & "\cfg\PES2013_Balls.cfg"

    'Boots File
    Public Path_Boots_cfg As String = Application.StartupPath & "\cfg\PES2013_Boots.cfg"

    'Faces Files
    Public Path_Faces_cfg As String = Application.StartupPath & "\cfg\PES2013_Faces.cfg"
    ''' <summary>
    ''' The extra faces file has its own path beside the main faces cfg.
    ''' </summary>
    Public Path_Extra_Faces_cfg As String = Application.StartupPath & "\cfg\PES2013_Extra_Faces.cfg"

    'Stadiums Files
    Public Path_Stadiums_cfg As String = Application.StartupPath & "\cfg\PES2013_Stadiums.cfg"


    'Leagues cfg File
    Public Path_Leagues_cfg As String = Application.StartupPath & "\cfg\PES2013_Leagues_OF.cfg"

    'Locked Players file
    Public Path_Locked_Players_cfg As String = Application.StartupPath & "\cfg\PES2013_Locked_Players.cfg"

    'Leagues cfg File
    Public Path_Leagues_Manager_cfg As String = Application.StartupPath & "\cfg\PES2013_Leagues_Manager.cfg"

    'Allow to specify to which nat group listed in "group_world_cup.csv" a player belong
    Public Path_Nationalities_Groups_cfg As String = Application.StartupPath & "\cfg\PES2013_Nationalities_Groups.cfg"

    'List of teams
    Public Path_ID_Teams_cfg As String = Application.StartupPath & "\cfg\PES2013_Teams.cfg"

    'Chants
    Public Path_Chants_cfg As String = Application.StartupPath & "\cfg\PES2013_Pattern_Chants.cfg"

    'DLC 4
    Public Path_ID_Teams_DLC_4_cfg As String = Application.StartupPath & "\cfg\PES2013_Teams_DLC_4.cfg"
    ''' <summary>
    ''' The DLC_4 teams and logos files sit beside the main teams and logos cfg files under separate
    ''' names.
    ''' </summary>
    Public Path_Logos_DLC_4_cfg As String = Application.StartupPath & "\cfg\PES2013_Logos_DLC_4.cfg"

    'Konami Players Database
    Public Path_Konami_Players_DB As String = Application.StartupPath & "\Ressources\DB\Konami_Players_DB.csv"

    'Variables pour les mises à jour
    Public Serveur_URL As String = "http://www.editor-updates.example/"
    ''' <summary>
    ''' Holds file names only, with no host part.
    ''' </summary>
    Public Update_File_Server As String = "current_version_2013.txt"
    ''' <summary>
    ''' Serveur_URL ends with a slash, so appending this name or Update_File_Server gives a full
    ''' address without an added separator.
    ''' </summary>
    Public Changelog_File_Server As String = "changelog.txt"

    'PEES_INI_File
    Public File_PEES_INI As String = Application.StartupPath & "\PEES.ini"

    'Controls Forms Load
    Public PES2013_OF2_Load As Boolean = False
    ''' <summary>
    ''' These load-state flags start False and are not saved by Save_Parametres or Save_Profil.
    ''' </summary>
    Public Transfers_Form_Load As Boolean = False
    Public Players_Form_Load As Boolean = False
    Public Teams_Form_Load As Boolean = False
    Public Add_Teams_Manager_Load As Boolean = False


    'Variables pour la gestion des profils:
    Public Path_Profils_Folder As String = Application.StartupPath & "\" & "Profils\"
    ''' <summary>
    ''' "0.00" applies only before any profile is loaded. Load_Profil replaces it with the stored
    ''' text, and Clear_Values_Profile sets it to "".
    ''' </summary>
    Public Version_Game_OF As String = "0.00"
    ''' <summary>
    ''' Save_Profil writes this value into the profile header's "# Version OF" line and also stores
    ''' it as a key.
    ''' </summary>
    Public Version_DLC_OF As String = "0.00"


    'Variables pour Add Teams Manager
    Public Edit_Teams_Rank As String = ""

End Module

''' <summary>
''' Holds module-wide public settings for the 2013 game's option file: executable and file names, a
''' save-folder fragment wrapped in backslashes, a registry key, a backup folder name and version
''' strings.
''' </summary>
Module Parametres_2013_OF2
    Public OF_Folder_2013 As String
    Public Settings_exe_name_2013 As String
    Public Game_exe_name_2013 As String
    Public Original_Game_Exe_Name_2013 As String = "pes2013.exe"
    Public Original_OF_Name_2013 As String = "EDIT.bin"
    Public Original_OF_Folder_2013 As String = "\KONAMI\Pro Evolution Soccer 2013\save\"
    Public Original_Game_Version_2013 As String = "PES2013"
    Public PES_Key_Registry_2013 As String = "SOFTWARE\KONAMI\PES2013"
    Public PEES_Backup_Name_2013 As String = "PEES2013_Backups\"
    ''' <summary>
    ''' Both version fields start as "0.00" and Path_OF2013 as empty, while the first three fields
    ''' have no initializer and stay Nothing until assigned.
    ''' </summary>
    Public Version_Game_OF_2013 As String = "0.00"
    Public Version_DLC_OF_2013 As String = "0.00"
    Public Path_OF2013 As String = ""

End Module

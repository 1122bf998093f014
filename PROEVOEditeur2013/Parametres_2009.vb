' Holds the fixed settings and shared buffers for PES2009 option files: file and folder names, the
' accepted file size, record counts, the byte offsets and lengths of each data block, and team
' index ranges. The jagged arrays give one slot per record, and the read routines fill each slot
' with ReDim and BlockCopy. pl09 is the single decoder those routines reuse. Get_Version_OF2009
' maps one byte of a loaded file to a version string.
Imports PES2009Lib
Module Parametres_2009

    ' Constantes

    Public Original_Game_Exe_Name_2009 As String = "pes2009.exe"
    Public Original_OF_Name_2009 As String = "PES2009_EDIT01.bin"
    Public Original_OF_Folder_2009 As String = "\KONAMI\Pro Evolution Soccer 2009\save\"
    Public OF_Folder_2009 As String
    Public Settings_exe_name_2009 As String
    Public Game_exe_name_2009 As String
    Public Path_OF2009 As String
    Public NB_Players_OF2009 As Integer
    Public Original_Game_Version_2009 As String = "PES2009"
    Public PES_Key_Registry_2009 As String = "SOFTWARE\KONAMI\PES2009"
    Public PEES_Backup_Name_2009 As String = "PEES2009_Backups\"

    ''' <summary>
    ''' Charger_OF2009 requires exactly this byte count before it replaces src_OF2009.
    ''' </summary>
    Public OF2009_Lenght As Integer = 3747600

    ''' <summary>
    ''' This path is built from Application.StartupPath when the module's fields are initialized, so
    ''' each cfg path points into the cfg folder beside the running program.
    ''' </summary>
    Public Path_Nationalities_2009_cfg As String = Application.StartupPath & "\cfg\PES2009_Nationalities.cfg"
    Public Path_Logos_2009_cfg As String = Application.StartupPath & "\cfg\PES2009_Logos.cfg"
    Public Path_Boots_2009_cfg As String = Application.StartupPath & "\cfg\PES2009_Boots.cfg"
    Public Path_Faces_2009_cfg As String = Application.StartupPath & "\cfg\PES2009_Faces.cfg"
    Public Path_Extra_Faces_2009_cfg As String = Application.StartupPath & "\cfg\PES2009_Extra_Faces.cfg"

    ''' <summary>
    ''' This count sizes players_OF2009 below and bounds the player read loop, giving 6660 slots.
    ''' </summary>
    Public NB_Max_Players_OF2009 As Integer = 6660
    Public NB_Max_Teams_OF2009 As Integer = 400
    Public NB_Teams_OF2009 As Integer = 341
    Public NB_Stadiums_OF2009 As Integer = 45
    Public NB_Edited_Stadiums_OF2009 As Integer = 45
    Public NB_Leagues_OF2009 As Integer = 19
    Public NB_Logos_OF2009 As Integer = 40
    Public NB_Nationalities_OF2009 As Integer = 252
    Public NB_Chants_OF2009 As Integer = 131


    ' Variables
    Public Players_Data_OF2009 As Byte()
    Public Rosters_Numbers_Data_OF2009 As Byte()
    Public Teams_Data_OF2009 As Byte()
    Public Chants_Data_OF2009 As Byte()
    Public Flags_Data_OF2009 As Byte()
    Public Teams_Names_DB_Data_OF2009 As Byte()
    Public Kits_Data_OF2009 As Byte()
    Public Formations_Data_OF2009 As Byte()

    Public Offset_OF_Players_2009 As Integer = 416
    ''' <summary>
    ''' Module fields initialize in declaration order, so the two chained offsets below must stay
    ''' after this one. Rosters start at 1795620 and numbers at 1795748, splitting a 164-byte block
    ''' into 4 + 128 + 32 bytes, as the length fields below show.
    ''' </summary>
    Public Offset_OF_Rosters_Numbers_2009 As Integer = 1795616
    Public Offset_OF_Rosters_2009 As Integer = Offset_OF_Rosters_Numbers_2009 + 4
    Public Offset_OF_Numbers_2009 As Integer = Offset_OF_Rosters_2009 + 128
    Public Offset_OF_Kits_2009 As Integer = 1861216
    Public Offset_OF_Formations_2009 As Integer = 2016416
    Public Offset_OF_TeamsNames_2009 As Integer = 2774816
    Public Offset_Stadiums_OF_2009 As Integer = 3230816
    Public Offset_Leagues_OF_2009 As Integer = 3235472
    Public Offset_Logos_OF_2009 As Integer = 3238080
    Public Offset_OF_Chants_2009 As Integer = 5204304

    Public Data_Players_Lenght_2009 As Integer = 220
    Public Data_Rosters_Numbers_Lenght_2009 As Integer = 164
    Public Data_IDTeam_Rosters_Numbers_Lenght_2009 As Integer = 4
    Public Data_Rosters_Lenght_2009 As Integer = 128
    Public Data_Numbers_Lenght_2009 As Integer = 32
    Public Data_Kits_Lenght_2009 As Integer = 388
    Public Data_Formations_Lenght_2009 As Integer = 1896
    ''' <summary>
    ''' This value is both the stride between team-name records and the size of each nations_OF2009
    ''' entry.
    ''' </summary>
    Public Data_TeamNames_Lenght_2009 As Integer = 1140
    Public Data_Stadiums_Lenght_2009 As Integer = 194
    Public Data_Leagues_Lenght_2009 As Integer = 153
    Public Data_Logos_Lenght_2009 As Integer = 49152
    Public Data_Chants_Lenght_2009 As Integer = 140

    ' Ligue/Teams
    Public Last_National_Team_2009 As Integer = 80

    Public First_Classic_2009 As Integer = 81
    Public Last_Classic_2009 As Integer = 87

    Public First_Club_2009 As Integer = 88
    Public Last_Club_2009 As Integer = 258

    ''' <summary>
    ''' Indexes 259 to 309 lie between the club range and this one and belong to no range here.
    ''' </summary>
    Public First_Extra_Club_2009 As Integer = 310
    Public Last_Extra_Club_2009 As Integer = 349

    ''' <summary>
    ''' An upper bound of N - 1 gives N slots; the inner arrays stay Nothing until a reader ReDims
    ''' them.
    ''' </summary>
    Public players_OF2009(NB_Max_Players_OF2009 - 1)() As Byte
    Public nations_OF2009(NB_Max_Teams_OF2009 - 1)() As Byte
    Public nationsDB_OF2009(NB_Max_Teams_OF2009 - 1)() As Byte
    Public rosters_OF2009(NB_Max_Teams_OF2009 - 1)() As Byte
    Public numbers_OF2009(NB_Max_Teams_OF2009 - 1)() As Byte
    Public rosters_numbers_OF2009(NB_Max_Teams_OF2009 - 1)() As Byte
    Public formation_OF2009(NB_Max_Teams_OF2009 - 1)() As Byte
    Public kits_OF2009(NB_Max_Teams_OF2009 - 1)() As Byte
    Public other_OF2009(NB_Max_Teams_OF2009 - 1)() As Byte
    Public Teams_Location_OF2009(NB_Max_Teams_OF2009 - 1)() As Byte
    ''' <summary>
    ''' A fixed upper bound of 100 gives 101 slots.
    ''' </summary>
    Public ligues_OF2009(100)() As Byte
    Public stadiums_OF2009(100)() As Byte
    Public stadiumsDB_OF2009(100)() As Byte
    Public boots_OF2009(100)() As Byte
    Public balls_OF2009(100)() As Byte
    ''' <summary>
    ''' This works only because NB_Nationalities_OF2009 is declared above, so its value of 252 is
    ''' set before the array is sized.
    ''' </summary>
    Public nationalities_OF2009(NB_Nationalities_OF2009 - 1)() As Byte
    Public callnames_OF2009(2000)() As Byte

    ''' <summary>
    ''' This is the one Player09 instance; the player reader gives it each record in turn.
    ''' </summary>
    Public pl09 As Player09 = New Player09


    ''' <summary>
    ''' Byte 0x10C selects the version: 0x40 to 0x43 give "1.00" to "1.40", so 0x42 gives "1.30",
    ''' and any other byte leaves the empty string. The source must hold more than 0x10C (268)
    ''' bytes, or the index fails.
    ''' </summary>
    Public Function Get_Version_OF2009(ByVal source As Byte()) As String

        Dim version As String = ""

        Select Case source(&H10C)
            Case &H40
                version = "1.00"
            Case &H41
                version = "1.20"
            Case &H42
                version = "1.30"
            Case &H43
                version = "1.40"


        End Select

        Return version
    End Function

End Module

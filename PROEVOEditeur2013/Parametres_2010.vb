' Holds the global settings and shared state for the 2010 edit file. These include the expected
' file size, record counts, each section's byte offset and record length, config file paths, one
' jagged byte array per kind of record, and single shared instances of the PES2010Lib record
' classes. Loader code such as Charger_OF2010 and Read_data_players_OF2010 reads these fields
' directly, so changing an offset or length here changes where records are sliced from.
' Get_Version_OF2010 reads a version byte from a loaded buffer, and Charger_Skills_2010 fills the
' tb5 label table.
Imports PES2010Lib

Module Parametres_2010
    Public OF_Folder_2010 As String
    Public Settings_exe_name_2010 As String

    Public Game_exe_name_2010 As String
    Public Path_OF2010 As String
    Public NB_Players_OF_2010 As Integer
    Public Players_Data_OF2010 As Byte()
    Public Rosters_Numbers_Data_OF2010 As Byte()
    Public Teams_Data_OF2010 As Byte()

    Public Chants_Data_OF2010 As Byte()
    Public Flags_Data_OF2010 As Byte()
    Public Teams_Names_DB_Data_OF2010 As Byte()
    Public Kits_Data_OF2010 As Byte()
    Public Formations_Data_OF2010 As Byte()
    ''' <summary>
    ''' Charger_OF2010 shows Original_OF_Name_2010 in its wrong-file message.
    ''' </summary>
    Public Original_Game_Exe_Name_2010 As String = "pes2010.exe"
    Public Original_OF_Name_2010 As String = "PES2010_EDIT.bin"
    ''' <summary>
    ''' The folder string starts and ends with a backslash, so it can sit directly between a base
    ''' path and a file name.
    ''' </summary>
    Public Original_OF_Folder_2010 As String = "\KONAMI\Pro Evolution Soccer 2010\save\"
    Public Original_Game_Version_2010 As String = "PES2010"

    Public PES_Key_Registry_2010 As String = "SOFTWARE\KONAMI\PES2010"
    Public PEES_Backup_Name_2010 As String = "PEES2010_Backups\"

    ''' <summary>
    ''' Charger_OF2010 accepts a file only if it has exactly this many bytes.
    ''' </summary>
    Public OF2010_Lenght As Integer = 5260168
    ''' <summary>
    ''' These are player slots; at 220 bytes each, the player block spans 8160 × 220 = 1795200
    ''' bytes.
    ''' </summary>
    Public NB_Max_Players_OF_2010 As Integer = 8160
    Public NB_Max_Teams_OF_2010 As Integer = 400
    ''' <summary>
    ''' NB_Teams_OF_2010 (341) is lower than the 400 slots NB_Max_Teams_OF_2010 gives the team
    ''' arrays below.
    ''' </summary>
    Public NB_Teams_OF_2010 As Integer = 341
    Public NB_Stadiums_OF_2010 As Integer = 45
    Public NB_Edited_Stadiums_OF_2010 As Integer = 45
    Public NB_Leagues_OF_2010 As Integer = 19
    Public NB_Logos_OF_2010 As Integer = 40
    Public NB_Nationalities_OF_2010 As Integer = 252
    Public NB_Chants_OF_2010 As Integer = 131


    ''' <summary>
    ''' Players through team names sit back to back: each start is the previous start plus slot
    ''' count times record length. Players end at 416 + 8160 × 220 = 1795616, the
    ''' rosters-and-numbers start. Adding 400 × 164 gives 1861216 for kits, 400 × 388 gives 2016416
    ''' for formations, and 400 × 1896 gives 2774816 for team names. Then 400 × 1140 gives 3230816
    ''' for stadiums.
    ''' </summary>
    Public Offset_OF_Players_2010 As Integer = 416
    Public Offset_OF_Rosters_Numbers_2010 As Integer = 1795616
    ''' <summary>
    ''' Module fields are initialised in declaration order, so this line and the next can use the
    ''' values above them; placed above their sources they would read 0. Here 1795616 + 4 gives
    ''' 1795620, past the 4 bytes counted by Data_IDTeam_Rosters_Numbers_Lenght_2010, and numbers
    ''' then start at 1795748.
    ''' </summary>
    Public Offset_OF_Rosters_2010 As Integer = Offset_OF_Rosters_Numbers_2010 + 4
    ''' <summary>
    ''' Numbers start right after the 128-byte roster.
    ''' </summary>
    Public Offset_OF_Numbers_2010 As Integer = Offset_OF_Rosters_2010 + 128
    Public Offset_OF_Kits_2010 As Integer = 1861216
    Public Offset_OF_Formations_2010 As Integer = 2016416
    Public Offset_OF_TeamsNames_2010 As Integer = 2774816
    Public Offset_Stadiums_OF_2010 As Integer = 3230816
    Public Offset_Leagues_OF_2010 As Integer = 3235472
    Public Offset_Logos_OF_2010 As Integer = 3238080

    Public Offset_OF_Chants_2010 As Integer = 5204304

    Public Data_Players_Lenght_2010 As Integer = 220

    ''' <summary>
    ''' One rosters-and-numbers record is 4 + 128 + 32 = 164 bytes, the three lengths below it.
    ''' </summary>
    Public Data_Rosters_Numbers_Lenght_2010 As Integer = 164
    Public Data_IDTeam_Rosters_Numbers_Lenght_2010 As Integer = 4
    Public Data_Rosters_Lenght_2010 As Integer = 128
    Public Data_Numbers_Lenght_2010 As Integer = 32

    Public Data_Kits_Lenght_2010 As Integer = 388
    Public Data_Formations_Lenght_2010 As Integer = 1896

    Public Data_TeamNames_Lenght_2010 As Integer = 1140
    Public Data_Stadiums_Lenght_2010 As Integer = 194
    Public Data_Leagues_Lenght_2010 As Integer = 153
    Public Data_Logos_Lenght_2010 As Integer = 49152
    Public Data_Chants_Lenght_2010 As Integer = 140

    ''' <summary>
    ''' These team index ranges are 0–80, 81–87, 88–258 and 310–349; indices 259 to 309 fall in none
    ''' of them.
    ''' </summary>
    Public Last_National_Team_2010 As Integer = 80
    Public First_Classic_2010 As Integer = 81
    Public Last_Classic_2010 As Integer = 87
    Public First_Club_2010 As Integer = 88
    Public Last_Club_2010 As Integer = 258
    Public First_Extra_Club_2010 As Integer = 310
    Public Last_Extra_Club_2010 As Integer = 349

    ''' <summary>
    ''' Each path is built once, when the module is initialised, from the folder of the running
    ''' executable.
    ''' </summary>
    Public Path_Nationalities_2010_cfg As String = Application.StartupPath & "\cfg\PES2010_Nationalities.cfg"
    Public Path_Logos_2010_cfg As String = Application.StartupPath & "\cfg\PES2010_Logos.cfg"
    Public Path_Boots_2010_cfg As String = Application.StartupPath & "\cfg\PES2010_Boots.cfg"
    Public Path_Faces_2010_cfg As String = Application.StartupPath & "\cfg\PES2010_Faces.cfg"
    Public Path_Extra_Faces_2010_cfg As String = Application.StartupPath & "\cfg\PES2010_Extra_Faces.cfg"

    ''' <summary>
    ''' Bounds are fixed from the counts above at initialisation, giving 8160 player slots and 400
    ''' team slots. Later changes to those counts do not resize the arrays. Each inner array stays
    ''' Nothing until a loader fills it, as Read_data_players_OF2010 does with ReDim.
    ''' </summary>
    Public players_OF2010(NB_Max_Players_OF_2010 - 1)() As Byte
    Public nations_OF2010(NB_Max_Teams_OF_2010 - 1)() As Byte
    Public nationsDB_OF2010(NB_Max_Teams_OF_2010 - 1)() As Byte
    Public rosters_OF2010(NB_Max_Teams_OF_2010 - 1)() As Byte
    Public numbers_OF2010(NB_Max_Teams_OF_2010 - 1)() As Byte
    Public rosters_numbers_OF2010(NB_Max_Teams_OF_2010 - 1)() As Byte
    Public formation_OF2010(NB_Max_Teams_OF_2010 - 1)() As Byte
    Public kits_OF2010(NB_Max_Teams_OF_2010 - 1)() As Byte
    Public other_OF2010(NB_Max_Teams_OF_2010 - 1)() As Byte
    Public Teams_Location_OF2010(NB_Max_Teams_OF_2010 - 1)() As Byte

    ''' <summary>
    ''' These bounds are fixed at 100, giving 101 slots whatever the counts above say;
    ''' callnames_OF2010 has 2001 slots.
    ''' </summary>
    Public ligues_OF2010(100)() As Byte
    Public stadiums_OF2010(100)() As Byte
    Public stadiumsDB_OF2010(100)() As Byte
    Public boots_OF2010(100)() As Byte
    Public balls_OF2010(100)() As Byte
    Public nationalities_OF2010(NB_Nationalities_OF_2010 - 1)() As Byte

    Public callnames_OF2010(2000)() As Byte

    ''' <summary>
    ''' Only one instance of each record class exists here; Read_data_players_OF2010 reuses pl10 for
    ''' all 8160 player records by reassigning its playerData.
    ''' </summary>
    Public team10 As New Team10
    Public team10DB As New Team10DB
    Public pl10 As New Player10
    Public rost10 As New Rosters10
    Public numb10 As New Numbers10
    Public rost_numb10 As New Rosters_Numbers10
    Public form10_OF As New Formation10_OF
    Public form10DB As New Formation10DB
    Public kits10 As New Kits10
    Public other10 As New Other10_OF
    Public other10DB As New Other10_DB
    Public flag10 As New Flag10
    Public League10 As New League10
    Public Stadium10 As New Stadium10
    Public Stadium10DB As New Stadium10DB
    Public Boots10 As New Boots10
    Public Balls10 As New Balls10
    Public Numbers_Players_10DB As New Numbers_Players_10DB
    Public Teams_Manager10 As New Teams_Manager10

    ''' <summary>
    ''' Entries stay Nothing until Charger_Skills_2010 fills them.
    ''' </summary>
    Public tb5(56) As String

    ''' <summary>
    ''' Maps the byte at offset 396 of a loaded buffer, which lies before the player block at 416,
    ''' to a version string. Values 0 and 2 through 8 are recognised, and any other value returns an
    ''' empty string. A buffer shorter than 397 bytes throws IndexOutOfRangeException.
    ''' </summary>
    Public Function Get_Version_OF2010(source() As Byte) As String
        Dim version As String = ""
        Select Case source(396)
            Case &H0 : version = "1.00"
            Case &H2 : version = "1.20"
            Case &H3 : version = "1.30"
            Case &H4 : version = "1.40"
            Case &H5 : version = "1.50"
            Case &H6 : version = "1.60"
            Case &H7 : version = "1.70"
            Case &H8 : version = "1.80"
        End Select
        Return version
    End Function


    ''' <summary>
    ''' Fills tb5 in fixed groups: three C01 labels at 0–2, S01–S21 at 3–23, P01–P21 at 24–44 and
    ''' eleven more at 45–55. Within a group the index follows the code number, so S05 sits at 3 + 4
    ''' = 7 and P10 at 24 + 9 = 33. Calling it again rewrites the same entries.
    ''' </summary>
    Public Sub Charger_Skills_2010()
        tb5(0) = "C01 Attack Minded"
        tb5(1) = "C01 Balanced"
        tb5(2) = "C01 Defence Minded"

        tb5(3) = "S01 Reaction"
        tb5(4) = "S02 Passer"
        tb5(5) = "S03 1-on-1 Finish"
        tb5(6) = "S04 PK Taker"
        tb5(7) = "S05 1-Touch Play"
        tb5(8) = "S06 Outside Curve"
        tb5(9) = "S07 Man Marking"
        tb5(10) = "S08 Slide Tackle"
        tb5(11) = "S09 Covering"
        tb5(12) = "S10 DF Leader"
        tb5(13) = "S11 Penalty Saver"
        tb5(14) = "S12 1on1 Keeper"
        tb5(15) = "S13 Long Throw"
        tb5(16) = "S14 Quick Turn"
        tb5(17) = "S15 Marseille Roulette"
        tb5(18) = "S16 One Footed Roulette"
        tb5(19) = "S17 Elastico"
        tb5(20) = "S18 Cross Over Turn"
        tb5(21) = "S19 Quick Scissors Dribble"
        tb5(22) = "S20 Scooping"
        tb5(23) = "S21 Super-Sub"

        tb5(24) = "P01 Overlapping Run"
        tb5(25) = "P02 Deep Cover"
        tb5(26) = "P03 Classic N°10"
        tb5(27) = "P04 Anchor Man"
        tb5(28) = "P05 Trickster"
        tb5(29) = "P06 Speed Merchant"
        tb5(30) = "P07 Mazing Run"
        tb5(31) = "P08 Pinpoint Pass"
        tb5(32) = "P09 Early Cross"
        tb5(33) = "P10 Box To Box"
        tb5(34) = "P11 Cut Back Pass"
        tb5(35) = "P12 Incisive Run"
        tb5(36) = "P13 Long Ranger"
        tb5(37) = "P14 Enforcer"
        tb5(38) = "P15 Goal Poacher"
        tb5(39) = "P16 Dummy Runner"
        tb5(40) = "P17 Free Roaming"
        tb5(41) = "P18 Extra Attacker"
        tb5(42) = "P19 Chasing Back"
        tb5(43) = "P20 Talisman"
        tb5(44) = "P21 Fox In The Box"

        tb5(45) = "Dribbling"
        tb5(46) = "Tactical Dribbling"
        tb5(47) = "Positionning"
        tb5(48) = "Playmaking"
        tb5(49) = "Scoring"
        tb5(50) = "Post Player"
        tb5(51) = "DF Positionning"
        tb5(52) = "Shooting From Distance"

        tb5(53) = "Side"
        tb5(54) = "Centre"
        tb5(55) = "Special Curling Chip-Shot"

    End Sub
End Module

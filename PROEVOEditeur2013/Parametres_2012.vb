Imports System
Imports System.IO
Imports System.Text

''' <summary>
''' Module-level storage for the 2012 option file: the fixed layout (absolute offsets, record sizes
''' and counts), archive and config file names, two parallel sets of byte buffers, and helpers that
''' fill lookup tables and decode the header version fields. Every member is Public, so any code in
''' the project reads and writes the same single copy of each value.
''' </summary>
Module Parametres_2012
    'Path
    Public OF_Folder_2012 As String
    ''' <summary>
    ''' Like OF_Folder_2012 above, these three have no initializer, so the strings stay Nothing and
    ''' the count stays 0 until other code assigns them.
    ''' </summary>
    Public Settings_exe_name_2012 As String
    Public Game_exe_name_2012 As String
    Public NB_Players_OF_2012 As Integer
    ''' <summary>
    ''' Default executable name, save file name, save folder, version label and registry key for
    ''' this edition.
    ''' </summary>
    Public Original_Game_Exe_Name_2012 As String = "pes2012.exe"
    ''' <summary>
    ''' A bare file name with no folder part, so it has to be joined to a folder before the file can
    ''' be opened.
    ''' </summary>
    Public Original_OF_Name_2012 As String = "EDIT.bin"
    ''' <summary>
    ''' Starts and ends with a backslash and has no drive or root, so it is a relative fragment. A
    ''' base folder without a trailing separator goes in front of it, and Original_OF_Name_2012 can
    ''' be appended directly behind it.
    ''' </summary>
    Public Original_OF_Folder_2012 As String = "\KONAMI\Pro Evolution Soccer 2012\save\"
    ''' <summary>
    ''' A label only. Get_Game_Version_OF2012 and Get_DLC_Version_OF2012 return numeric strings such
    ''' as "1.03", not this text.
    ''' </summary>
    Public Original_Game_Version_2012 As String = "PES2012"
    ''' <summary>
    ''' A registry subkey path with no hive prefix, so the hive has to be chosen wherever the key is
    ''' opened.
    ''' </summary>
    Public PES_Key_Registry_2012 As String = "SOFTWARE\KONAMI\PES2012"
    ''' <summary>
    ''' Ends with a backslash, so a file name can be appended straight onto it.
    ''' </summary>
    Public PEES_Backup_Name_2012 As String = "PEES2012_Backups\"

    'Data
    Public Players_Data_OF2012 As Byte()
    ''' <summary>
    ''' None of these buffers has an initializer. Each stays Nothing until it is assigned, so any
    ''' read has to come after that assignment.
    ''' </summary>
    Public Rosters_Numbers_Data_OF2012 As Byte()
    Public Teams_Data_OF2012 As Byte()
    Public Chants_Data_OF2012 As Byte()
    Public Teams_Names_DB_Data_OF2012 As Byte()
    Public Kits_Data_OF2012 As Byte()
    Public Formations_Data_OF2012 As Byte()
    Public Teams_Manager_Data_OF2012 As Byte()
    Public Teams_Location_Data_OF2012 As Byte()
    Public Callnames_Data_OF2012 As Byte()
    Public Nationalities_Data_OF2012 As Byte()
    Public Balls_Data_OF2012 As Byte()
    Public Boots_Data_OF2012 As Byte()
    ''' <summary>
    ''' A second set parallel to the first. It has Flags_Data_OF2_2012, which the first set lacks,
    ''' and it has no manager, location, callname, nationality, ball or boot buffers.
    ''' </summary>
    Public Players_Data_OF2_2012 As Byte()
    Public Rosters_Numbers_Data_OF2_2012 As Byte()
    Public Teams_Data_OF2_2012 As Byte()
    Public Chants_Data_OF2_2012 As Byte()
    Public Flags_Data_OF2_2012 As Byte()
    Public Teams_Names_DB_Data_OF2_2012 As Byte()
    Public Kits_Data_OF2_2012 As Byte()
    Public Formations_Data_OF2_2012 As Byte()

    'Version Of Game
    Public Version_Game_OF_2012 As String = "0.00"
    ''' <summary>
    ''' Both start as "0.00", the same text Get_DLC_Version_OF2012 returns for code 0. An
    ''' unrecognised code from either Get_ function gives an empty string instead.
    ''' </summary>
    Public Version_DLC_OF_2012 As String = "0.00"




    'First Tab OF
    Public Path_OF2012 As String = ""
    ''' <summary>
    ''' Expected size of the option file in bytes. Every offset in this module is an absolute
    ''' position inside a file of this length.
    ''' </summary>
    Public OF_Lenght_2012 As Integer = 7776672


    ''' <summary>
    ''' Multiplied by the 228-byte record this gives the player block size, 12160 × 228 = 2772480.
    ''' It also sets the length of both player arrays.
    ''' </summary>
    Public NB_Max_Players_OF_2012 As Integer = 12160


    ''' <summary>
    ''' Sizes the per-team arrays and the per-team blocks of the option file. There are 500 reserved
    ''' slots and 370 teams in use.
    ''' </summary>
    Public NB_Max_Teams_OF_2012 As Integer = 500
    Public NB_Teams_OF_2012 As Integer = 370
    ''' <summary>
    ''' The 51 stadium records of 194 bytes take 51 × 194 = 9894 bytes. The edited stadiums start
    ''' 13776 bytes after Offset_Stadiums_OF_2012, so these two blocks are not simply back to back.
    ''' </summary>
    Public NB_Stadiums_OF_2012 As Integer = 51
    Public NB_Edited_Stadiums_OF_2012 As Integer = 20
    ''' <summary>
    ''' 21 leagues × 196 bytes = 4116, so the league block runs from 5139504 to 5143620, four bytes
    ''' before Offset_Logos_OF_2012.
    ''' </summary>
    Public NB_Leagues_OF_2012 As Integer = 21
    Public NB_Logos_OF_2012 As Integer = 51

    Public NB_Chants_2012 As Integer = 131


    'Offset
    Public Offset_OF_Players_2012 As Integer = 808
    ''' <summary>
    ''' Starts right where the player block ends: 808 + 12160 records × 228 bytes = 2773288, so
    ''' changing the player count or record size moves every block that follows.
    ''' </summary>
    Public Offset_OF_Rosters_Numbers_2012 As Integer = 2773288
    ''' <summary>
    ''' Skips the 4-byte team ID at the head of the first roster-and-numbers record: 2773288 + 4 =
    ''' 2773292. Each record is 164 bytes, so team t's roster lies t × 164 further on, e.g. team 2
    ''' at 2773292 + 328 = 2773620.
    ''' </summary>
    Public Offset_OF_Rosters_2012 As Integer = Offset_OF_Rosters_Numbers_2012 + 4

    ''' <summary>
    ''' Skips the ID and the 128-byte roster: 2773288 + 132 = 2773420, the first record's shirt
    ''' numbers. Like the roster offset, it needs t × 164 added for team t.
    ''' </summary>
    Public Offset_OF_Numbers_2012 As Integer = Offset_OF_Rosters_Numbers_2012 + 128 + 4
    ''' <summary>
    ''' Follows the roster-and-numbers block for all 500 team slots: 2773288 + 500 × 164 = 2855288.
    ''' </summary>
    Public Offset_OF_Kits_2012 As Integer = 2855288

    ''' <summary>
    ''' Follows the kits block for 500 teams: 2855288 + 500 × 310 = 3010288.
    ''' </summary>
    Public Offset_OF_Formations_2012 As Integer = 3010288

    ''' <summary>
    ''' Follows the formations block for 500 teams: 3010288 + 500 × 2756 = 4388288.
    ''' </summary>
    Public Offset_OF_TeamsNames_2012 As Integer = 4388288

    ''' <summary>
    ''' Follows the team names block for 500 teams: 4388288 + 500 × 1460 = 5118288.
    ''' </summary>
    Public Offset_Stadiums_OF_2012 As Integer = 5118288
    Public Offset_Edited_Stadiums_OF_2012 As Integer = 5132064
    ''' <summary>
    ''' Follows the edited stadiums block: 5132064 + 20 × 372 = 5139504.
    ''' </summary>
    Public Offset_Leagues_OF_2012 As Integer = 5139504
    ''' <summary>
    ''' 51 logos × 49152 bytes = 2506752, so the logo block runs from 5143624 to 7650376, 128 bytes
    ''' before Offset_OF_Chants_2012.
    ''' </summary>
    Public Offset_Logos_OF_2012 As Integer = 5143624
    ''' <summary>
    ''' 131 chants × 156 bytes = 20436, so the chants block ends at 7670940.
    ''' </summary>
    Public Offset_OF_Chants_2012 As Integer = 7650504

    Public Offset_OF_Leagues_Structure_2012 As Integer = 7728384
    ''' <summary>
    ''' 500 home-ground name records of 96 bytes end at 7728670 + 48000 = 7776670, two bytes short
    ''' of OF_Lenght_2012.
    ''' </summary>
    Public Offset_OF_HomeGrounds_Names_2012 As Integer = 7728670

    ''' <summary>
    ''' Record sizes in bytes. Where blocks are contiguous, offset + count × size gives the start of
    ''' the next block, so a size change here shifts the offsets above.
    ''' </summary>
    Public Data_Players_Lenght_2012 As Integer = 228
    ''' <summary>
    ''' One roster-and-numbers record is a 4-byte team ID, 128 bytes of roster and 32 bytes of shirt
    ''' numbers: 4 + 128 + 32 = 164.
    ''' </summary>
    Public Data_Rosters_Numbers_Lenght_2012 As Integer = 164
    ''' <summary>
    ''' Offset_OF_Rosters_2012 and Offset_OF_Numbers_2012 use the literals 4 and 128 + 4 rather than
    ''' these fields. A size change here has to be repeated there.
    ''' </summary>
    Public Data_IDTeam_Rosters_Numbers_Lenght_2012 As Integer = 4
    Public Data_Rosters_Lenght_2012 As Integer = 128
    Public Data_Numbers_Lenght_2012 As Integer = 32
    ''' <summary>
    ''' Same 310 bytes as Data_DB_Kits_Lenght_2012, so an option-file kit record and a database kit
    ''' record have equal length.
    ''' </summary>
    Public Data_Kits_Lenght_2012 As Integer = 310
    ''' <summary>
    ''' A formation record here is 2756 bytes, against 132 bytes for Data_DB_Formations_Lenght_2012
    ''' in the database layout.
    ''' </summary>
    Public Data_Formations_Lenght_2012 As Integer = 2756
    Public Data_TeamNames_Lenght_2012 As Integer = 1460
    ''' <summary>
    ''' Option-file stadium records are 194 bytes, while the database ones are 240
    ''' (Data_DB_Stadiums_Lenght_2012).
    ''' </summary>
    Public Data_Stadiums_Lenght_2012 As Integer = 194
    Public Data_Edited_Stadiums_Lenght_2012 As Integer = 372
    Public Data_Leagues_Lenght_2012 As Integer = 196
    Public Data_Logos_Lenght_2012 As Integer = 49152
    Public Data_Chants_Lenght_2012 As Integer = 156
    Public Data_Leagues_Structure_Lenght_2012 As Integer = 352
    Public Data_Team_Stadium_Name_Lenght_2012 As Integer = 96


    'Selection
    Public Last_National_Team_2012 As Integer = 80
    ''' <summary>
    ''' The team index ranges are inclusive. National teams end at 80, classics run 81–87 (7 teams),
    ''' clubs 88–267 (180 teams) and extra clubs 289–326 (38 teams). Indices 268 to 288 and those
    ''' above 326 fall in none of these ranges, and no first-national bound is defined.
    ''' </summary>
    Public First_Classic_2012 As Integer = 81
    Public Last_Classic_2012 As Integer = 87
    Public First_Club_2012 As Integer = 88
    Public Last_Club_2012 As Integer = 267
    Public First_Extra_Club_2012 As Integer = 289
    Public Last_Extra_Club_2012 As Integer = 326

    'Arrays
    'Export
    Public players_OF2012(NB_Max_Players_OF_2012 - 1)() As Byte
    ''' <summary>
    ''' Array bounds are read once, when the module initializes, and field initializers run in
    ''' declaration order. NB_Max_Teams_OF_2012 therefore already holds 500 here, giving 500
    ''' entries, 0 to 499. Assigning a new value to that field later does not resize the array, and
    ''' each entry stays Nothing until a byte array is stored in it.
    ''' </summary>
    Public nations_OF2012(NB_Max_Teams_OF_2012 - 1)() As Byte
    Public nationsDB_OF2012(NB_Max_Teams_OF_2012 - 1)() As Byte
    Public rosters_OF2012(NB_Max_Teams_OF_2012 - 1)() As Byte
    Public numbers_OF2012(NB_Max_Teams_OF_2012 - 1)() As Byte
    Public rosters_numbers_OF2012(NB_Max_Teams_OF_2012 - 1)() As Byte
    Public formation_OF2012(NB_Max_Teams_OF_2012 - 1)() As Byte
    Public kits_OF2012(NB_Max_Teams_OF_2012 - 1)() As Byte
    Public other_OF2012(NB_Max_Teams_OF_2012 - 1)() As Byte
    ''' <summary>
    ''' Sized 0 to 999, so 1000 entries, while Teams_Location_OF2_2012 is sized by
    ''' NB_Max_Teams_OF_2012 to 500.
    ''' </summary>
    Public Teams_Location_OF2012(999)() As Byte
    ''' <summary>
    ''' The literal bound 100 gives 101 entries to each of these five tables.
    ''' </summary>
    Public ligues_OF2012(100)() As Byte
    Public stadiums_OF2012(100)() As Byte
    Public stadiumsDB_OF2012(100)() As Byte
    Public boots_OF2012(100)() As Byte
    Public balls_OF2012(100)() As Byte
    ''' <summary>
    ''' 252 entries, the same figure as NB_Nationalities_DB_2012, but written as a literal, so the
    ''' two do not change together.
    ''' </summary>
    Public nationalities_OF2012(252 - 1)() As Byte
    ''' <summary>
    ''' 5001 entries, against 2001 in callnames_OF2_2012. NB_Callnames_2012 (1224) fits in both.
    ''' </summary>
    Public callnames_OF2012(5000)() As Byte
    Public Team_Stadium_Name_OF2012(NB_Max_Teams_OF_2012 - 1)() As Byte

    ''' <summary>
    ''' Each library object here is created once, when the module initializes, and all callers work
    ''' with that same shared instance.
    ''' </summary>
    Public team12 As New PES2012Lib.Team12
    Public team12DB As New PES2012Lib.Team12DB
    Public pl12 As New PES2012Lib.Player12
    Public rost12 As New PES2012Lib.Rosters12
    Public numb12 As New PES2012Lib.Numbers12
    Public rost_numb12 As New PES2012Lib.Rosters_Numbers12
    Public form12_OF As New PES2012Lib.Formation12_OF
    Public form12_DB As New PES2012Lib.Formation12_DB
    Public kits12 As New PES2012Lib.Kits12
    Public other12 As New PES2012Lib.Other12_OF
    Public other12DB As New PES2012Lib.Other12_DB
    Public flag12 As New PES2012Lib.Flag12
    Public League12 As New PES2012Lib.Leagues12_DB
    Public Stadium12 As New PES2012Lib.Stadium12
    Public Stadium12DB As New PES2012Lib.Stadium12DB
    Public Boots12 As New PES2012Lib.Boots12
    Public Balls12 As New PES2012Lib.Balls12
    Public Numbers_Players_12DB As New PES2012Lib.Numbers_Players_12DB
    ''' <summary>
    ''' The As T = New T form used from here on builds the same single shared instance as the As New
    ''' T form above.
    ''' </summary>
    Public Teams_Manager12 As PES2012Lib.Teams_Manager12 = New PES2012Lib.Teams_Manager12
    Public Teams_Location12 As PES2012Lib.Teams_Location12 = New PES2012Lib.Teams_Location12
    Public Nationalities12 As PES2012Lib.Nationalities12 = New PES2012Lib.Nationalities12
    Public Callnames12 As PES2012Lib.Callnames12 = New PES2012Lib.Callnames12
    Public team_stadium_name12 As PES2012Lib.Team_Stadium_Name12 = New PES2012Lib.Team_Stadium_Name12
    'Import pour le Game
    Public players_OF2_2012(NB_Max_Players_OF_2012 - 1)() As Byte
    Public nations_OF2_2012(NB_Max_Teams_OF_2012 - 1)() As Byte
    Public nationsDB_OF2_2012(NB_Max_Teams_OF_2012 - 1)() As Byte
    Public rosters_OF2_2012(NB_Max_Teams_OF_2012 - 1)() As Byte
    Public numbers_OF2_2012(NB_Max_Teams_OF_2012 - 1)() As Byte
    Public rosters_numbers_OF2_2012(NB_Max_Teams_OF_2012 - 1)() As Byte
    Public formation_OF2_2012(NB_Max_Teams_OF_2012 - 1)() As Byte
    Public kits_OF2_2012(NB_Max_Teams_OF_2012 - 1)() As Byte
    Public other_OF2_2012(NB_Max_Teams_OF_2012 - 1)() As Byte
    ''' <summary>
    ''' Has 500 entries, unlike the 1000 of Teams_Location_OF2012.
    ''' </summary>
    Public Teams_Location_OF2_2012(NB_Max_Teams_OF_2012 - 1)() As Byte
    Public ligues_OF2_2012(100)() As Byte
    Public stadiums_OF2_2012(100)() As Byte
    Public stadiumsDB_OF2_2012(100)() As Byte
    Public boots_OF2_2012(100)() As Byte
    Public balls_OF2_2012(100)() As Byte
    ''' <summary>
    ''' Sized from Parametres_2011.NB_Nationalities_DB rather than NB_Nationalities_DB_2012. Its
    ''' length follows that other module's value, read when this module initializes.
    ''' </summary>
    Public nationalities_OF2_2012(Parametres_2011.NB_Nationalities_DB - 1)() As Byte
    ''' <summary>
    ''' 2001 entries, fewer than the 5001 of callnames_OF2012.
    ''' </summary>
    Public callnames_OF2_2012(2000)() As Byte
    Public Team_Stadium_Name_OF2_2012(NB_Max_Teams_OF_2012 - 1)() As Byte

    'Kits
    Public NB_Kits_2012 As Integer = 256
    ''' <summary>
    ''' The goalkeeper and outfield kit slots are adjacent, 5758 then 5759. The fonts at 1858–1861
    ''' and the numbers at 2882–2885 each take four consecutive slots in the same order: GK home, GK
    ''' away, player home, player away.
    ''' </summary>
    Public Slots_First_Kits_GK_2012 As Integer = 5758
    Public Slots_First_Kits_Pl_2012 As Integer = 5759

    Public Slots_First_Fonts_GKHome_2012 As Integer = 1858
    Public Slots_First_Fonts_GKAway_2012 As Integer = 1859
    Public Slots_First_Fonts_PlHome_2012 As Integer = 1860
    Public Slots_First_Fonts_PlAway_2012 As Integer = 1861

    Public Slots_First_Numbers_GKHome_2012 As Integer = 2882
    Public Slots_First_Numbers_GKAway_2012 As Integer = 2883
    Public Slots_First_Numbers_PlHome_2012 As Integer = 2884
    Public Slots_First_Numbers_PlAway_2012 As Integer = 2885

    'ExtraKits
    Public NB_ExtraKits_2012 As Integer = 128
    ''' <summary>
    ''' The extra kit slots keep the base layout: 2117 and 2118 for kits, 398–401 for fonts and
    ''' 910–913 for numbers. They use the same GK home, GK away, player home, player away order.
    ''' </summary>
    Public ExtraSlots_First_Kits_GK_2012 As Integer = 2117
    Public ExtraSlots_First_Kits_Pl_2012 As Integer = 2118

    Public ExtraSlots_First_Fonts_GKHome_2012 As Integer = 398
    Public ExtraSlots_First_Fonts_GKAway_2012 As Integer = 399
    Public ExtraSlots_First_Fonts_PlHome_2012 As Integer = 400
    Public ExtraSlots_First_Fonts_PlAway_2012 As Integer = 401

    Public ExtraSlots_First_Numbers_GKHome_2012 As Integer = 910
    Public ExtraSlots_First_Numbers_GKAway_2012 As Integer = 911
    Public ExtraSlots_First_Numbers_PlHome_2012 As Integer = 912
    Public ExtraSlots_First_Numbers_PlAway_2012 As Integer = 913

    'Faces
    Public NB_Faces_2012 As Integer = 1700
    Public First_Face_Slot_2012 As Integer = 131

    Public First_Hair_Slot_2012 As Integer = 3906
    'ExtraFaces
    Public NB_ExtraFaces_2012 As Integer = 256
    Public First_ExtraFace_Slot_2012 As Integer = 142
    Public First_ExtraHair_Slot_2012 As Integer = 1422

    Public NB_Faces_Scan_2012 As Integer = 600
    'Banners
    Public Slot_Banners_2012 As Integer = 2941
    Public NB_Banners_Base_2012 As Integer = 38

    'Boots
    Public NB_Boots_Base_2012 As Integer = 31
    ''' <summary>
    ''' Base boot slots form four blocks spaced 50 apart: models at 5606, 3D previews at 5656,
    ''' brands at 5706 and the preview at 5756. Only 31 base boots exist.
    ''' </summary>
    Public First_Boot_Slot_2012 As Integer = 5606
    Public First_Boot_3D_Preview_Slot_2012 As Integer = 5656
    Public First_Boot_Brand_Slot_2012 As Integer = 5706
    Public Slot_Boots_Preview_2012 As Integer = 5756

    'ExtraBoots
    Public NB_ExtraBoots_2012 As Integer = 50
    Public First_ExtraBoot_Brand_Slot_2012 As Integer = 2063
    Public ExtraSlot_Boots_Preview_2012 As Integer = 2113
    ''' <summary>
    ''' The extra boots use the same 50-slot spacing, 1963, 2013, 2063 and 2113, and 50 is also
    ''' NB_ExtraBoots_2012.
    ''' </summary>
    Public First_ExtraBoot_Slot_2012 As Integer = 1963
    Public First_ExtraBoot_3D_Preview_Slot_2012 As Integer = 2013

    'Balls
    Public NB_Balls_Base_2012 As Integer = 28
    ''' <summary>
    ''' Base balls start at slot 2 and extra balls at slot 1. Balls_IMG_2012 (dt0b.img) and
    ''' Extra_DLC_Balls_IMG_2012 (dt0f.img) are different archives.
    ''' </summary>
    Public First_Ball_Slot_2012 As Integer = 2
    Public NB_ExtraBalls_2012 As Integer = 12
    Public Slot_Balls_Preview_2012 As Integer = 1677
    Public First_ExtraBall_Slot_2012 As Integer = 1

    'Leagues Logos
    Public NB_Logos_Base_2012 As Integer = 348
    ''' <summary>
    ''' NB_Logos_Base_2012 is 348, the same as NB_Teams_DB_2012 and NB_Kits_DB_2012.
    ''' </summary>
    Public First_Leagues_Logo_Slot_2012 As Integer = 35

    'Callnames
    Public Callnames_List_Slot_2012 As Integer = 2

    'Database
    Public DataBase_IMG_Name_2012 As String = "dt04.img"

    'Extra DLC
    Public Extra_DLC_IMG_Search_2012 As String = "*0f.img"

    ''' <summary>
    ''' The search pattern *0f.img matches this name and any other name ending in 0f.img, so a
    ''' folder search can return more than one file.
    ''' </summary>
    Public Extra_DLC_IMG_Name_2012 As String = "dt0f.img"

    'Kits/Faces
    Public Path_IMG_Kits_Faces_2012 As String
    'offsets
    'database
    Public Offset_DB_04_Balls_2012 As Integer
    ''' <summary>
    ''' None of the database offsets has an initializer. Each is 0 until assigned, and an unset
    ''' offset cannot be told apart from a real offset of 0.
    ''' </summary>
    Public Offset_DB_04_Teams_Names_2012 As Integer
    Public Offset_DB_04_Teams_Location_2012 As Integer
    Public Offset_DB_04_Nationalities_2012 As Integer
    Public Offset_DB_04_Players_2012 As Integer
    Public Offset_DB_04_Rosters_Numbers_2012 As Integer
    Public Offset_DB_04_Rosters_2012 As Integer
    Public Offset_DB_04_Numbers_2012 As Integer
    Public Offset_DB_04_Boots_2012 As Integer
    Public Offset_DB_04_Formations_2012 As Integer
    Public Offset_DB_04_Kits_2012 As Integer

    Public NB_Players_Max_DB_2012 As Integer = 0
    Public NB_Players_Max_2012 As Integer = 0
    Public NB_Players_Edited_2012 As Integer = 160
    Public Last_Player_Index_2012 As Integer = 0
    ''' <summary>
    ''' The database has 348 teams, 329 roster-and-numbers records
    ''' (NB_Teams_Rosters_Numbers_DB_2012) and 317 formations (NB_Formations_DB_2012). The
    ''' option-file arrays and blocks use 500 slots for each of these.
    ''' </summary>
    Public NB_Teams_DB_2012 As Integer = 348
    Public NB_Teams_Rosters_Numbers_DB_2012 As Integer = 329
    ''' <summary>
    ''' 23 database leagues, against NB_Leagues_OF_2012 of 21.
    ''' </summary>
    Public NB_Leagues_DB_2012 As Integer = 23
    Public NB_Teams_Location_2012 As Integer = 0
    Public NB_Teams_Logos_128_2012 As Integer = 0
    Public NB_Teams_Logos_64_2012 As Integer = 0
    ''' <summary>
    ''' 32 database stadiums, against NB_Stadiums_OF_2012 of 51.
    ''' </summary>
    Public NB_Stadiums_DB_2012 As Integer = 32
    Public NB_Formations_DB_2012 As Integer = 317
    Public NB_Kits_DB_2012 As Integer = 348

    'Extra DLC offsets
    Public Offset_Players_Fakes_2012 As Integer = 0
    ''' <summary>
    ''' Both start at 0, which, as with the database offsets, cannot be told apart from a real
    ''' offset of 0.
    ''' </summary>
    Public Offset_Players_Extended_2012 As Integer = 0

    Public Offset_Stadiums_DB_2012 As Integer = 0

    Public Offset_Callnames_DB_2012 As Integer = 25824

    'Database Lenght
    Public Data_Teams_Manager_Lenght_2012 As Integer = 20
    Public Data_Teams_Location_Lenght_2012 As Integer = 8
    ''' <summary>
    ''' 31 boots (NB_Boots_DB_2012) × 292 bytes = 9052 bytes of boot records.
    ''' </summary>
    Public Data_Boots_Lenght_2012 As Integer = 292
    Public Data_Balls_Lenght_2012 As Integer = 72
    ''' <summary>
    ''' 252 nationality records (NB_Nationalities_DB_2012) × 1446 bytes = 364392 bytes.
    ''' </summary>
    Public Data_Nationalities_Lenght_2012 As Integer = 1446
    ''' <summary>
    ''' 1224 callnames (NB_Callnames_2012) × 88 bytes = 107712 bytes.
    ''' </summary>
    Public Data_Callnames_Lenght_2012 As Integer = 88

    Public Data_Teams_Banners_Lenght_2012 As Integer = 12
    Public Data_DB_Stadiums_Lenght_2012 As Integer = 240
    Public Data_DB_Formations_Lenght_2012 As Integer = 132
    ''' <summary>
    ''' Equal to Data_Kits_Lenght_2012. 348 kits (NB_Kits_DB_2012) × 310 bytes = 107880 bytes.
    ''' </summary>
    Public Data_DB_Kits_Lenght_2012 As Integer = 310

    'Counts
    Public NB_Callnames_2012 As Integer = 1224
    ''' <summary>
    ''' Sets how many lines Lire_Nationalite_2012 reads, so the nationalities config file needs at
    ''' least 252 lines.
    ''' </summary>
    Public NB_Nationalities_DB_2012 As Integer = 252
    ''' <summary>
    ''' Equal to NB_Boots_Base_2012; both are 31.
    ''' </summary>
    Public NB_Boots_DB_2012 As Integer = 31

    'cfg
    Public Path_Nationalities_2012_cfg As String = Application.StartupPath & "\cfg\PES2012\PES2012_Nationalities.cfg"
    ''' <summary>
    ''' Application.StartupPath is the folder of the running executable, so every config path below
    ''' depends on where the program is installed, not on the current directory. Each path is built
    ''' once, when the module initializes.
    ''' </summary>
    Public Path_Callnames_2012_cfg As String = Application.StartupPath & "\cfg\PES2012\PES2012_English_Callnames.cfg"
    Public Path_Growth_Types_2012_cfg As String = Application.StartupPath & "\cfg\PES2012\PES2012_Growth_Types.cfg"
    Public Path_Logos_2012_cfg As String = Application.StartupPath & "\cfg\PES2012\PES2012_Logos.cfg"

    Public Path_Balls_2012_cfg As String = Application.StartupPath & "\cfg\PES2012\PES2012_Balls.cfg"
    Public Path_Boots_2012_cfg As String = Application.StartupPath & "\cfg\PES2012\PES2012_Boots.cfg"
    Public Path_Faces_2012_cfg As String = Application.StartupPath & "\cfg\PES2012\PES2012_Faces.cfg"
    Public Path_Extra_Face_2012s_cfg As String = Application.StartupPath & "\cfg\PES2012\PES2012_Extra_Faces.cfg"
    Public Path_Stadiums_2012_cfg As String = Application.StartupPath & "\cfg\PES2012\PES2012_Stadiums.cfg"
    Public Path_Leagues_2012_cfg As String = Application.StartupPath & "\cfg\PES2012\PES2012_Leagues.cfg"
    Public Path_Locked_Players_2012_cfg As String = Application.StartupPath & "\cfg\PES2012\PES2012_Locked_Players.cfg"
    Public Path_Leagues_Manager_2012_cfg As String = Application.StartupPath & "\cfg\PES2012\PES2012_Leagues_Manager.cfg"
    Public Path_Nationalities_Manager_2012_cfg As String = Application.StartupPath & "\cfg\PES2012\PES2012_Nationalities_Manager.cfg"
    Public Path_ID_Teams_2012_cfg As String = Application.StartupPath & "\cfg\PES2012\PES2012_Teams.cfg"
    Public Path_ID_Teams_DLC_4_2012_cfg As String = Application.StartupPath & "\cfg\PES2012\PES2012_Teams_DLC_4.cfg"
    Public Path_Logos_DLC_4_2012_cfg As String = Application.StartupPath & "\cfg\PES2012\PES2012_Logos_DLC_4.cfg"


    'DataBase Filename Search
    Public DataBase_IMG_Search_2012 As String = "*_dt04.img"
    ''' <summary>
    ''' Each *_NN.bin pattern is the matching plain file name further down with a leading wildcard,
    ''' so any prefix matches. The search list and the plain-name list have to stay in step.
    ''' </summary>
    Public Balls_DB_Filename_Search_2012 As String = "*_22.bin"
    Public Teams_Location_DB_Filename_Search_2012 As String = "*_23.bin"
    Public Nationalities_DB_Filename_Search_2012 As String = "*_24.bin"
    Public Nationalities_Groups_DB_Filename_Search_2012 As String = "*_25.bin"
    Public Players_DB_Filename_Search_2012 As String = "*_26.bin"
    Public Nb_Players_DB_Filename_Search_2012 As String = "*_27.bin"
    ''' <summary>
    ''' Locked players and boots share the pattern *_28.bin, so a search for either returns the same
    ''' files.
    ''' </summary>
    Public Locked_Players_DB_Filename_Search_2012 As String = "*_28.bin"
    Public Boots_DB_Filename_Search_2012 As String = "*_28.bin"
    Public Formations_DB_Filename_Search_2012 As String = "*_31.bin"
    Public Teams_DB_Filename_Search_2012 As String = "*_32.bin"
    Public Leagues_DB_Filename_Search_2012 As String = "*_33.bin"
    Public Kits_DB_Filename_Search_2012 As String = "*_34.bin"
    Public Flags_128_Filename_Search_2012 As String = "*_65.bin"
    Public Flags_64_Filename_Search_2012 As String = "*_69.bin"

    'DataBase Filename
    Public Balls_DB_Filename_2012 As String = "_22.bin"
    Public Teams_Location_DB_Filename_2012 As String = "_23.bin"
    Public Nationalities_DB_Filename_2012 As String = "_24.bin"
    Public Nationalities_Groups_DB_Filename_2012 As String = "_25.bin"
    Public Players_DB_Filename_2012 As String = "_26.bin"
    Public Nb_Players_DB_Filename_2012 As String = "_27.bin"
    Public Locked_Players_DB_Filename_2012 As String = "_28.bin"
    Public Boots_DB_Filename_2012 As String = "_28.bin"
    Public Formations_DB_Filename_2012 As String = "_31.bin"
    Public Teams_DB_Filename_2012 As String = "_32.bin"
    Public Leagues_DB_Filename_2012 As String = "_33.bin"
    Public Kits_DB_Filename_2012 As String = "_34.bin"
    Public Flags_128_Filename_2012 As String = "_65.bin"
    Public Flags_64_Filename_2012 As String = "_69.bin"

    'Extra DLC Search
    Public Extra_DLC_Balls_DB_Filename_Search_2012 As String = "*_1829.bin"
    ''' <summary>
    ''' The extra DLC names follow the same wildcard scheme with larger numbers. Here Nb_Players and
    ''' Locked_Players share *_1830.bin.
    ''' </summary>
    Public Extra_DLC_Teams_Location_DB_Filename_Search_2012 As String = "*_1816.bin"
    Public Extra_DLC_Nationalities_DB_Filename_Search_2012 As String = "*_1836.bin"
    Public Extra_DLC_Nationalities_Groups_DB_Filename_Search_2012 As String = "*_1837.bin"
    Public Extra_DLC_Players_DB_Filename_Search_2012 As String = "*_1819.bin"
    Public Extra_DLC_Nb_Players_DB_Filename_Search_2012 As String = "*_1830.bin"
    Public Extra_DLC_Locked_Players_DB_Filename_Search_2012 As String = "*_1830.bin"
    Public Extra_DLC_Boots_DB_Filename_Search_2012 As String = "*_1831.bin"
    Public Extra_DLC_Formations_DB_Filename_Search_2012 As String = "*_1824.bin"
    Public Extra_DLC_Teams_DB_Filename_Search_2012 As String = "*_1825.bin"
    Public Extra_DLC_Leagues_DB_Filename_Search_2012 As String = "*_1843.bin"
    Public Extra_DLC_Kits_DB_Filename_Search_2012 As String = "*_1827.bin"
    Public Extra_DLC_Flags_128_Filename_Search_2012 As String = "*_2379.bin"
    Public Extra_DLC_Flags_64_Filename_Search_2012 As String = "*_1921.bin"

    'Extra DLC Filename
    Public Extra_DLC_Balls_DB_Filename_2012 As String = "_1829.bin"
    ''' <summary>
    ''' Same numbers as the extra DLC search patterns above, without the leading wildcard. In this
    ''' list Nb_Players and Locked_Players also share _1830.bin.
    ''' </summary>
    Public Extra_DLC_Teams_Location_DB_Filename_2012 As String = "_1816.bin"
    Public Extra_DLC_Nationalities_DB_Filename_2012 As String = "_1836.bin"
    Public Extra_DLC_Nationalities_Groups_DB_Filename_2012 As String = "_1837.bin"
    Public Extra_DLC_Players_DB_Filename_2012 As String = "_1819.bin"
    Public Extra_DLC_Nb_Players_DB_Filename_2012 As String = "_1830.bin"
    Public Extra_DLC_Locked_Players_DB_Filename_2012 As String = "_1830.bin"
    Public Extra_DLC_Boots_DB_Filename_2012 As String = "_1831.bin"
    Public Extra_DLC_Formations_DB_Filename_2012 As String = "_1824.bin"
    Public Extra_DLC_Teams_DB_Filename_2012 As String = "_1825.bin"
    Public Extra_DLC_Leagues_DB_Filename_2012 As String = "_1843.bin"
    Public Extra_DLC_Kits_DB_Filename_2012 As String = "_1827.bin"
    Public Extra_DLC_Flags_128_Filename_2012 As String = "_2379.bin"
    Public Extra_DLC_Flags_64_Filename_2012 As String = "_1921.bin"


    'Filename_IMG
    Public Banners_Preview_IMG_2012 As String = "dt07.img"
    ''' <summary>
    ''' Boots, boot previews and the kit and face archive all name dt0c.img. Ball previews and the
    ''' extra DLC boots and balls name dt0f.img, the same as Extra_DLC_IMG_Name_2012.
    ''' </summary>
    Public Boots_IMG_2012 As String = "dt0c.img"
    Public Boots_Preview_IMG_2012 As String = "dt0c.img"
    Public Extra_DLC_Boots_IMG_2012 As String = "dt0f.img"
    Public Balls_IMG_2012 As String = "dt0b.img"
    Public Balls_Preview_IMG_2012 As String = "dt0f.img"
    Public Extra_DLC_Balls_IMG_2012 As String = "dt0f.img"
    Public IMG_Kits_Faces_2012 As String = "dt0c.img"
    Public IMG_Chants_Anthems_2012 As String = "dt01.img"
    Public IMG_Musics_Sounds_2012 As String = "dt02.img"
    ''' <summary>
    ''' League logos use the same archive name as DataBase_IMG_Name_2012, dt04.img.
    ''' </summary>
    Public Leagues_Logos_IMG_Name_2012 As String = "dt04.img"

    'Filename Search Preview
    Public Banners_Preview_Filename_Search_2012 As String = "*_2738.bin"
    ''' <summary>
    ''' The number in each preview file name is a slot number. 5706 equals
    ''' First_Boot_Brand_Slot_2012, 2113 equals ExtraSlot_Boots_Preview_2012, and 1677 equals
    ''' Slot_Balls_Preview_2012.
    ''' </summary>
    Public Boots_Preview_Filename_Search_2012 As String = "*_5706.bin"
    Public Extra_DLC_Boots_Preview_Filename_Search_2012 As String = "*_2113.bin"
    Public Extra_DLC_Balls_Preview_Filename_Search_2012 As String = "*_1677.bin"

    'Filename Preview
    Public Banners_Preview_Filename_2012 As String = "_2738.bin"
    ''' <summary>
    ''' Same numbers as the preview search patterns above, without the leading wildcard.
    ''' </summary>
    Public Boots_Preview_Filename_2012 As String = "_5706.bin"
    Public Extra_DLC_Boots_Preview_Filename_2012 As String = "_2113.bin"
    Public Extra_DLC_Balls_Preview_Filename_2012 As String = "_1677.bin"
    'tb_pos
    Public tb_pos_2012(13) As String
    ''' <summary>
    ''' tb_abilities_2012 has 29 entries (0 to 28) and tb_skills_2012 has 65 (0 to 64). Like
    ''' tb_pos_2012, each entry is Nothing until the matching Charger_ method has run.
    ''' </summary>
    Public tb_abilities_2012(28) As String
    Public tb_skills_2012(64) As String


    ''' <summary>
    ''' Builds blank formation tables of 32 rows each, with IDLigne running from 0 to 31. The five
    ''' tables cleared at the top start empty on every call, because rows are only added after
    ''' Clear.
    ''' </summary>
    Public Sub Remplir_Tables_Formations_OF2012()
        ' All five tables are emptied before any row is built. The NewRow loops below therefore
        ' start from zero rows, and the later Rows(i) loop finds exactly the rows added earlier in
        ' the same call.
        Main_Form.TableFormationTmpImport_OF2_2012.Clear()
        Main_Form.TableShowOF2.Clear()
        Main_Form.TableFormationListPlayer_2012_OF2.Clear()
        Main_Form.TableFormationTmpOF1_2012.Clear()
        Main_Form.TableFormationTmp_OF2_2012.Clear()
        ' Rows of TableFormationListPlayer_2012_OF2 set only four columns. Any other column keeps
        ' its DataColumn default, which is DBNull unless the table defines one.
        For i As Integer = 0 To 31
            Arow = Main_Form.TableFormationListPlayer_2012_OF2.NewRow()
            Arow("IDJoueur") = 0
            Arow("N°") = 0
            Arow("Index") = 0
            Arow("IDLigne") = i
            Main_Form.TableFormationListPlayer_2012_OF2.Rows.Add(Arow)
        Next
        ' The import table gets the widest row. It holds the shared position and set-piece fields,
        ' RelinkID and ActivCL, and three copies of the tactical settings: an unsuffixed copy plus
        ' PA and PB copies.
        For i As Integer = 0 To 31
            Arow = Main_Form.TableFormationTmpImport_OF2_2012.NewRow()
            Arow("Nom") = ""
            Arow("N°") = 0
            Arow("IDJoueur") = 0
            Arow("Index") = 0
            Arow("IDLigne") = i
            Arow("PositionEnre") = ""
            Arow("PlayerPositionX") = 0
            Arow("PlayerPositionY") = 0
            Arow("PlayerPosition") = 0
            Arow("FKL") = 0
            Arow("FKS") = 0
            Arow("FK2") = 0
            Arow("CKL") = 0
            Arow("CKR") = 0
            Arow("Pen") = 0
            Arow("Cap") = 0
            Arow("GamePlanB") = 0
            Arow("GamePlanA") = 0
            Arow("GamePlanY") = 0
            Arow("GamePlanX") = 0
            Arow("OverlapCB") = 0
            Arow("JoueurMontantAttaque") = 0
            Arow("ModifierPlanJeu") = 0
            Arow("ChgtAD") = 0
            Arow("LigneArriereN") = 0
            Arow("HorsJeuN") = 0
            Arow("PlayerPositionXPA") = 0
            Arow("PlayerPositionYPA") = 0
            Arow("PlayerPositionPA") = 0
            Arow("PlayerPositionXPB") = 0
            Arow("PlayerPositionYPB") = 0
            Arow("PlayerPositionPB") = 0
            Arow("LigneArriereA") = 0
            Arow("HorsJeuA") = 0
            Arow("LigneArriereB") = 0
            Arow("HorsJeuB") = 0
            ' These two fields default to 255, while every other numeric field defaults to 0.
            Arow("JoueurMontantAttaque2") = 255
            Arow("JoueurMontantAttaque3") = 255
            ' RelinkID and ActivCL start as empty strings here. The Rows(i) loop further down sets
            ' them to 0 on these same rows, so after the method returns they hold 0.
            Arow("RelinkID") = ""
            Arow("ActivCL") = ""
            ' These tactical fields exist only in the import table. The Tmp_OF2 and TmpOF1 rows
            ' built below have none of them.
            Arow("PlayerSupport") = 0
            Arow("SupportRange") = 0
            Arow("PositionSwitch") = 0
            Arow("AttackingStyle") = 0
            Arow("Pressing") = 0
            Arow("DefensiveLine") = 0
            Arow("Compactness") = 0
            Arow("DefensiveStrategy") = 0
            Arow("PlayerSupportPA") = 0
            Arow("SupportRangePA") = 0
            Arow("PositionSwitchPA") = 0
            Arow("AttackingStylePA") = 0
            Arow("PressingPA") = 0
            Arow("DefensiveLinePA") = 0
            Arow("CompactnessPA") = 0
            Arow("DefensiveStrategyPA") = 0
            Arow("PlayerSupportPB") = 0
            Arow("SupportRangePB") = 0
            Arow("PositionSwitchPB") = 0
            Arow("AttackingStylePB") = 0
            Arow("PressingPB") = 0
            Arow("DefensiveLinePB") = 0
            Arow("CompactnessPB") = 0
            Arow("DefensiveStrategyPB") = 0
            Main_Form.TableFormationTmpImport_OF2_2012.Rows.Add(Arow)
        Next
        ' Same columns as the import table up to JoueurMontantAttaque3, but without RelinkID,
        ' ActivCL or the tactical settings.
        For i As Integer = 0 To 31
            Arow = Main_Form.TableFormationTmp_OF2_2012.NewRow()
            Arow("Nom") = ""
            Arow("N°") = 0
            Arow("IDJoueur") = 0
            Arow("Index") = 0
            Arow("IDLigne") = i
            Arow("PositionEnre") = ""
            Arow("PlayerPositionX") = 0
            Arow("PlayerPositionY") = 0
            Arow("PlayerPosition") = 0
            Arow("FKL") = 0
            Arow("FKS") = 0
            Arow("FK2") = 0
            Arow("CKL") = 0
            Arow("CKR") = 0
            Arow("Pen") = 0
            Arow("Cap") = 0
            Arow("GamePlanB") = 0
            Arow("GamePlanA") = 0
            Arow("GamePlanY") = 0
            Arow("GamePlanX") = 0
            Arow("OverlapCB") = 0
            Arow("JoueurMontantAttaque") = 0
            Arow("ModifierPlanJeu") = 0
            Arow("ChgtAD") = 0
            Arow("LigneArriereN") = 0
            Arow("HorsJeuN") = 0
            Arow("PlayerPositionXPA") = 0
            Arow("PlayerPositionYPA") = 0
            Arow("PlayerPositionPA") = 0
            Arow("PlayerPositionXPB") = 0
            Arow("PlayerPositionYPB") = 0
            Arow("PlayerPositionPB") = 0
            Arow("LigneArriereA") = 0
            Arow("HorsJeuA") = 0
            Arow("LigneArriereB") = 0
            Arow("HorsJeuB") = 0
            Arow("JoueurMontantAttaque2") = 255
            Arow("JoueurMontantAttaque3") = 255
            Main_Form.TableFormationTmp_OF2_2012.Rows.Add(Arow)
        Next
        ' Rewrites the import rows in place instead of adding rows. Rows(i) needs the 32 rows
        ' added by the loop above, so this loop has to stay after it or it throws at index 0. It
        ' repeats the defaults already set and changes only RelinkID and ActivCL, from "" to 0;
        ' the tactical fields keep the 0 from the first pass.
        For i As Integer = 0 To 31
            Arow = Main_Form.TableFormationTmpImport_OF2_2012.Rows(i)
            Arow("Nom") = ""
            Arow("N°") = 0
            Arow("IDJoueur") = 0
            Arow("Index") = 0
            Arow("IDLigne") = i
            Arow("PositionEnre") = ""
            Arow("PlayerPositionX") = 0
            Arow("PlayerPositionY") = 0
            Arow("PlayerPosition") = 0
            Arow("FKL") = 0
            Arow("FKS") = 0
            Arow("FK2") = 0
            Arow("CKL") = 0
            Arow("CKR") = 0
            Arow("Pen") = 0
            Arow("Cap") = 0
            Arow("GamePlanB") = 0
            Arow("GamePlanA") = 0
            Arow("GamePlanY") = 0
            Arow("GamePlanX") = 0
            Arow("OverlapCB") = 0
            Arow("JoueurMontantAttaque") = 0
            Arow("ModifierPlanJeu") = 0
            Arow("ChgtAD") = 0
            Arow("LigneArriereN") = 0
            Arow("HorsJeuN") = 0
            Arow("PlayerPositionXPA") = 0
            Arow("PlayerPositionYPA") = 0
            Arow("PlayerPositionPA") = 0
            Arow("PlayerPositionXPB") = 0
            Arow("PlayerPositionYPB") = 0
            Arow("PlayerPositionPB") = 0
            Arow("LigneArriereA") = 0
            Arow("HorsJeuA") = 0
            Arow("LigneArriereB") = 0
            Arow("HorsJeuB") = 0
            Arow("JoueurMontantAttaque2") = 255
            Arow("JoueurMontantAttaque3") = 255
            Arow("RelinkID") = 0
            Arow("ActivCL") = 0
        Next
        ' TmpOF1 rows carry AttackArrow, Defence and Marking in unsuffixed, PA and PB forms, which
        ' the OF2 tables lack. They have no JoueurMontantAttaque2, JoueurMontantAttaque3, RelinkID
        ' or ActivCL columns.
        For i As Integer = 0 To 31
            Arow = Main_Form.TableFormationTmpOF1_2012.NewRow()
            Arow("Nom") = ""
            Arow("N°") = 0
            Arow("Index") = 0
            Arow("IDJoueur") = 0
            Arow("IDLigne") = i
            Arow("PositionEnre") = ""
            Arow("PlayerPositionX") = 0
            Arow("PlayerPositionY") = 0
            Arow("PlayerPosition") = 0
            Arow("AttackArrow") = 0
            Arow("Defence") = 0
            Arow("Marking") = 0
            Arow("FKL") = 0
            Arow("FKS") = 0
            Arow("FK2") = 0
            Arow("CKL") = 0
            Arow("CKR") = 0
            Arow("Pen") = 0
            Arow("Cap") = 0
            Arow("GamePlanB") = 0
            Arow("GamePlanA") = 0
            Arow("GamePlanY") = 0
            Arow("GamePlanX") = 0
            Arow("OverlapCB") = 0
            Arow("JoueurMontantAttaque") = 0
            Arow("ModifierPlanJeu") = 0
            Arow("ChgtAD") = 0
            Arow("LigneArriereN") = 0
            Arow("HorsJeuN") = 0
            Arow("PlayerPositionXPA") = 0
            Arow("PlayerPositionYPA") = 0
            Arow("PlayerPositionPA") = 0
            Arow("AttackArrowPA") = 0
            Arow("DefencePA") = 0
            Arow("MarkingPA") = 0
            Arow("PlayerPositionXPB") = 0
            Arow("PlayerPositionYPB") = 0
            Arow("PlayerPositionPB") = 0
            Arow("AttackArrowPB") = 0
            Arow("DefencePB") = 0
            Arow("MarkingPB") = 0
            Arow("LigneArriereA") = 0
            Arow("HorsJeuA") = 0
            Arow("LigneArriereB") = 0
            Arow("HorsJeuB") = 0
            Main_Form.TableFormationTmpOF1_2012.Rows.Add(Arow)
        Next
        ' TableShowOF2 keeps only Nom, IDJoueur, Index, N° and IDLigne.
        For i As Integer = 0 To 31
            Arow = Main_Form.TableShowOF2.NewRow()
            Arow("Nom") = ""
            Arow("IDJoueur") = 0
            Arow("Index") = 0
            Arow("N°") = 0
            Arow("IDLigne") = i
            Main_Form.TableShowOF2.Rows.Add(Arow)
        Next
    End Sub


    ''' <summary>
    ''' Fills all 65 entries: 18 P entries at 0–17, 14 S entries at 18–31 and 33 H entries at 32–64.
    ''' The prefix and number are part of the displayed text.
    ''' </summary>
    Public Sub Charger_Skills_2012()
        ' Index 0 holds P01, so the number after the prefix is index + 1 for 0–17, index − 17 for
        ' 18–31 and index − 31 for 32–64. For example, index 45 gives 45 − 31 = 14, which is H14
        ' Cruyff Turn.
        tb_skills_2012(0) = "P01 Classic N°10"
        tb_skills_2012(1) = "P02 Anchor Man"
        tb_skills_2012(2) = "P03 Trickster"
        tb_skills_2012(3) = "P04 Speed Merchant"
        ' The text Speed Merchant appears again at index 22 as S05, so only the prefix tells index
        ' 3 and index 22 apart.
        tb_skills_2012(4) = "P05 Mazing Run"
        tb_skills_2012(5) = "P06 Pinpoint Pass"
        tb_skills_2012(6) = "P07 Early Cross"
        tb_skills_2012(7) = "P08 Box To Box"
        tb_skills_2012(8) = "P09 Incisive Run"
        tb_skills_2012(9) = "P10 Long Ranger"
        tb_skills_2012(10) = "P11 Enforcer"
        tb_skills_2012(11) = "P12 Goal Poacher"
        tb_skills_2012(12) = "P13 Dummy Runner"
        tb_skills_2012(13) = "P14 Free Roaming"
        tb_skills_2012(14) = "P15 Talisman"
        tb_skills_2012(15) = "P16 Fox In The Box"
        tb_skills_2012(16) = "P17 Offensive Fullback"
        tb_skills_2012(17) = "P18 Track Back"

        ' S pour Secondaires
        tb_skills_2012(18) = "S01 1-Touch Play"
        tb_skills_2012(19) = "S02 Outside Curve"
        tb_skills_2012(20) = "S03 Long Throw"
        tb_skills_2012(21) = "S04 Super-Sub"
        tb_skills_2012(22) = "S05 Speed Merchant"
        tb_skills_2012(23) = "S06 Long Range Drive"
        tb_skills_2012(24) = "S07 Shoulder Feint Skills"
        tb_skills_2012(25) = "S08 Turning Skills"
        tb_skills_2012(26) = "S09 Roulette Skills"
        tb_skills_2012(27) = "S10 Flip Flap Skills"
        tb_skills_2012(28) = "S11 Flicking Skills"
        tb_skills_2012(29) = "S12 Scissors Skills"
        tb_skills_2012(30) = "S13 Step On Skills"
        tb_skills_2012(31) = "S14 Side Step Skills"

        ' H pour Héritées
        tb_skills_2012(32) = "H01 Dribbling"
        tb_skills_2012(33) = "H02 Tactical Dribbling"
        tb_skills_2012(34) = "H03 Positionning"
        tb_skills_2012(35) = "H04 Playmaking"
        tb_skills_2012(36) = "H05 Scoring"
        tb_skills_2012(37) = "H06 Post Player"
        tb_skills_2012(38) = "H07 DF Positionning"
        tb_skills_2012(39) = "H08 Shooting From Distance"
        tb_skills_2012(40) = "H09 Side"
        tb_skills_2012(41) = "H10 Centre"
        tb_skills_2012(42) = "H11 Special Curling Chip-Shot"
        tb_skills_2012(43) = "H12 Overlapping Run"
        tb_skills_2012(44) = "H13 Deep Cover"
        tb_skills_2012(45) = "H14 Cruyff Turn"
        tb_skills_2012(46) = "H15 Classical Roulette"
        tb_skills_2012(47) = "H16 One Footed Roulette"
        tb_skills_2012(48) = "H17 Flip Flap Dribble"
        tb_skills_2012(49) = "H18 C. Ronaldo Dribble"
        tb_skills_2012(50) = "H19 Special Step Over"
        tb_skills_2012(51) = "H20 Chip Ball"
        tb_skills_2012(52) = "H21 Cut Back Pass"
        tb_skills_2012(53) = "H22 Extra Attacker"
        tb_skills_2012(54) = "H23 Chasing Back"
        tb_skills_2012(55) = "H24 Marauding"
        tb_skills_2012(56) = "H25 Passer"
        tb_skills_2012(57) = "H26 1-on-1 Finish"
        tb_skills_2012(58) = "H27 PK Taker"
        tb_skills_2012(59) = "H28 Man Marking"
        tb_skills_2012(60) = "H29 Slide Tackle"
        tb_skills_2012(61) = "H30 Covering"
        tb_skills_2012(62) = "H31 DF Leader"
        tb_skills_2012(63) = "H32 Penalty Saver"
        ' Index 64 is the declared upper bound of tb_skills_2012. Adding a 66th entry means
        ' raising that bound too, or the assignment throws IndexOutOfRangeException.
        tb_skills_2012(64) = "H33 1on1 Keeper"
    End Sub

    ''' <summary>
    ''' Fills all 29 entries, 0 to 28. The index is the position used to look up the name.
    ''' </summary>
    Public Sub Charger_Abilities_2012()
        tb_abilities_2012(0) = "Attack"
        tb_abilities_2012(1) = "Defence"
        tb_abilities_2012(2) = "Header Accuracy"
        tb_abilities_2012(3) = "Dribble Accuracy"
        tb_abilities_2012(4) = "Short Pass Accuracy"
        tb_abilities_2012(5) = "Short Pass Speed"
        tb_abilities_2012(6) = "Long Pass Accuracy"
        tb_abilities_2012(7) = "Long Pass Speed"
        tb_abilities_2012(8) = "Shot Accuracy"
        tb_abilities_2012(9) = "Place Kicking"
        tb_abilities_2012(10) = "Swerve"
        tb_abilities_2012(11) = "Ball Control"
        tb_abilities_2012(12) = "Weak Foot Accuracy"
        tb_abilities_2012(13) = "Weak Foot Usage"
        tb_abilities_2012(14) = "Goal Keeping Skills"
        tb_abilities_2012(15) = "Responsiveness"
        tb_abilities_2012(16) = "Explosive Power"
        tb_abilities_2012(17) = "Dribble Speed"
        tb_abilities_2012(18) = "Top Speed"
        tb_abilities_2012(19) = "Body Balance"
        tb_abilities_2012(20) = "Stamina"
        tb_abilities_2012(21) = "Kicking Power"
        tb_abilities_2012(22) = "Jump"
        tb_abilities_2012(23) = "Injury"
        tb_abilities_2012(24) = "ATK Awareness"
        tb_abilities_2012(25) = "DEF Awareness"
        tb_abilities_2012(26) = "Form"
        tb_abilities_2012(27) = "Tenacity"
        ' Index 28 is the declared upper bound of tb_abilities_2012, so a 30th ability needs a
        ' larger bound.
        tb_abilities_2012(28) = "Teamwork"
    End Sub

    ''' <summary>
    ''' Fills all 14 entries, 0 to 13. The index is the position used to look up the abbreviation.
    ''' </summary>
    Public Sub Charger_Positions_2012()
        tb_pos_2012(0) = "GK"
        tb_pos_2012(1) = "SW"
        tb_pos_2012(2) = "CB"
        tb_pos_2012(3) = "LB"
        tb_pos_2012(4) = "RB"
        tb_pos_2012(5) = "DMF"
        tb_pos_2012(6) = "CMF"
        tb_pos_2012(7) = "LMF"
        tb_pos_2012(8) = "RMF"
        tb_pos_2012(9) = "AMF"
        tb_pos_2012(10) = "LWF"
        tb_pos_2012(11) = "RWF"
        tb_pos_2012(12) = "SS"
        ' Index 13 is the declared upper bound of tb_pos_2012, so a 15th position needs a larger
        ' bound.
        tb_pos_2012(13) = "CF"
    End Sub

    ''' <summary>
    ''' Reads exactly NB_Nationalities_DB_2012 lines from the config file into the nationality
    ''' table. Lines past that count are ignored. Each line needs at least 23 fields separated by
    ''' ";": the ID, 20 name columns, then the two PSD fields. A line with fewer fields throws when
    ''' it is indexed.
    ''' </summary>
    Public Sub Lire_Nationalite_2012()
        ' The table is cleared before the reader opens. If the config file is missing, the
        ' StreamReader constructor throws and the table is left empty rather than holding the
        ' previous load.
        Main_Form.Table_Nationalites_2012_OF2.Clear()
        Dim str_2 As String
        ' Encoding.Default is the system ANSI code page. The config file has to be saved in that
        ' encoding for accented names to read correctly.
        Dim objReader_2 As New System.IO.StreamReader(Parametres_2012.Path_Nationalities_2012_cfg, System.Text.Encoding.Default)
        Dim items_2 As Object
        ' If the file has fewer than 252 lines, ReadLine returns Nothing and Split turns that into
        ' a one-element array, so items_2(1) throws. Rows added before that line stay in the
        ' table.
        For idx As Integer = 0 To Parametres_2012.NB_Nationalities_DB_2012 - 1
            str_2 = objReader_2.ReadLine()
            ' Z_Formules_Depart.row is a shared row field reused for every line. It is added to
            ' the table only after all 23 fields are set, so a line that throws part-way is never
            ' added.
            Z_Formules_Depart.row = Main_Form.Table_Nationalites_2012_OF2.NewRow
            ' Index is the line position in the file. It is separate from the ID taken from the
            ' first field.
            Z_Formules_Depart.row("Index") = idx
            ' items_2 is typed Object, so the indexing below is late-bound and an out-of-range
            ' field shows up only at run time. Fields after index 22 are ignored.
            items_2 = Split(str_2, ";")
            ' ID receives the text of the first field. If the ID column is numeric, text that is
            ' not a number makes this assignment throw.
            Z_Formules_Depart.row("ID") = items_2(0)
            Z_Formules_Depart.row("Name_English") = items_2(1)
            Z_Formules_Depart.row("Name_French") = items_2(2)
            Z_Formules_Depart.row("Name_German") = items_2(3)
            Z_Formules_Depart.row("Name_Italian") = items_2(4)
            Z_Formules_Depart.row("Name_Spanish") = items_2(5)
            Z_Formules_Depart.row("Name_Japanese") = items_2(6)
            Z_Formules_Depart.row("Name_Korean") = items_2(7)
            Z_Formules_Depart.row("Name_Chinese") = items_2(8)
            Z_Formules_Depart.row("Name_USA") = items_2(9)
            Z_Formules_Depart.row("Name_Polish") = items_2(10)
            Z_Formules_Depart.row("Name_Portugues") = items_2(11)
            Z_Formules_Depart.row("Name_Mexican") = items_2(12)
            Z_Formules_Depart.row("Name_Russian") = items_2(13)
            Z_Formules_Depart.row("Name_Greek") = items_2(14)
            Z_Formules_Depart.row("Name_Swedish") = items_2(15)
            Z_Formules_Depart.row("Name_Dutch") = items_2(16)
            Z_Formules_Depart.row("Name_Brasilian") = items_2(17)
            Z_Formules_Depart.row("Name_Turkish") = items_2(18)
            Z_Formules_Depart.row("Name_Unk") = items_2(19)
            Z_Formules_Depart.row("Name_Arabic") = items_2(20)
            Z_Formules_Depart.row("Nationalite_PSD") = items_2(21)
            Z_Formules_Depart.row("Flag_PSD") = items_2(22)
            Main_Form.Table_Nationalites_2012_OF2.Rows.Add(Z_Formules_Depart.row)
        Next
        objReader_2.Close()
    End Sub

    ''' <summary>
    ''' Maps the DLC code in the option file header to a display string. source needs at least 790
    ''' bytes or BitConverter throws.
    ''' </summary>
    Public Function Get_DLC_Version_OF2012(ByVal source() As Byte) As String
        ' Starts empty, and only the five matching branches below replace it.
        Dim Versions_DLC_Str As String = ""
        ' BitConverter uses the machine's byte order, which is little-endian on Windows x86 and
        ' x64. Values other than 0, 100, 200, 300 and 400 leave the result empty rather than
        ' "0.00".
        Dim Versions_DLC As UInt16 = BitConverter.ToUInt16(source, 788)
        ' Bytes 788 and 789 lie in the header, before the player records at Offset_OF_Players_2012
        ' (808). The stored code is the DLC number times 100, so 300 maps to "3.00", while a code
        ' such as 150 matches no branch and leaves the result empty.
        If Versions_DLC = 0 Then
            'Racine de l'img
            Versions_DLC_Str = "0.00"
        ElseIf Versions_DLC = 100 Then
            'DLC 1
            Versions_DLC_Str = "1.00"
        ElseIf Versions_DLC = 200 Then
            'DLC 2
            Versions_DLC_Str = "2.00"
        ElseIf Versions_DLC = 300 Then
            'DLC 3
            Versions_DLC_Str = "3.00"
        ElseIf Versions_DLC = 400 Then
            'DLC 4
            Versions_DLC_Str = "4.00"
        End If
        Return Versions_DLC_Str
    End Function

    ''' <summary>
    ''' Maps the game version byte to a display string. source needs at least 801 bytes.
    ''' </summary>
    Public Function Get_Game_Version_OF2012(ByVal source() As Byte) As String
        Dim Versions_Game_Str As String = ""
        ' A single byte, so codes above 255 cannot occur. Any code not listed below returns an
        ' empty string.
        Dim Versions_Game As Byte = source(800)

        ' Byte 800 also lies in the header, before offset 808. The text is "1." followed by the
        ' code minus 100 in two digits, e.g. 103 gives "1.03". Only 100–103 and 106 are listed, so
        ' 104 and 105 return "".
        Select Case Versions_Game
            Case 100
                Versions_Game_Str = "1.00"
            Case 101
                Versions_Game_Str = "1.01"
            Case 102
                Versions_Game_Str = "1.02"
            Case 103
                Versions_Game_Str = "1.03"
            Case 106
                Versions_Game_Str = "1.06"
        End Select
        Return Versions_Game_Str
    End Function

End Module

' Holds the constants, byte offsets, record sizes, file names and working tables used to read and
' edit the 2011 game's option file and database, plus helpers that read version bytes and fill
' lookup and formation tables. Offsets and record sizes locate fixed-size blocks inside an
' option-file byte image, and the jagged byte tables hold one record array per player, team or
' other slot. The PES2011Lib objects are single shared instances used by every caller. Module
' field initializers run in declaration order, so derived offsets and array bounds depend on the
' fields declared above them. Tables filled by the Charger_ and Remplir_ routines hold Nothing or
' no rows until those routines run.
Imports System.Windows.Forms

Module Parametres_2011
    ''' <summary>
    ''' None of these fields is set in this module: the strings and byte buffers start as Nothing
    ''' and NB_Players_OF starts at 0 until assigned at run time.
    ''' </summary>
    Public OF_Folder_2011 As String
    Public Settings_exe_name_2011 As String
    Public Game_exe_name_2011 As String
    Public NB_Players_OF As Integer
    Public Players_Data_2011 As Byte()
    Public Rosters_Numbers_Data_2011 As Byte()
    Public Teams_Data_2011 As Byte()
    Public Chants_Data_2011 As Byte()
    Public Teams_Names_DB_Data_2011 As Byte()
    Public Kits_Data_2011 As Byte()
    Public Formations_Data_2011 As Byte()
    Public Teams_Manager_Data_2011 As Byte()
    Public Teams_Location_Data_2011 As Byte()
    ''' <summary>
    ''' The _OF2 buffers repeat most of the _2011 buffer names as separate fields, so filling one
    ''' set leaves the other untouched.
    ''' </summary>
    Public Players_Data_OF2 As Byte()
    Public Rosters_Numbers_Data_OF2 As Byte()
    Public Teams_Data_OF2 As Byte()
    Public Chants_Data_OF2 As Byte()
    Public Flags_Data_OF2 As Byte()
    Public Teams_Names_DB_Data_OF2 As Byte()
    Public Kits_Data_OF2 As Byte()
    Public Formations_Data_OF2 As Byte()
    ''' <summary>
    ''' These database offsets start at 0; reading one before it is assigned points at the start of
    ''' a buffer.
    ''' </summary>
    Public Offset_DB_Balls As Integer
    Public Offset_DB_Teams_Location As Integer
    Public Offset_DB_04_Players As Integer
    Public Offset_DB_04_Rosters_Numbers As Integer
    Public Offset_DB_04_Rosters As Integer
    Public Offset_DB_04_Numbers As Integer
    Public Offset_DB_Boots As Integer
    Public Offset_DB_10_Formations As Integer
    Public Offset_DB_13_Kits As Integer
    Public Path_IMG_Kits_Faces As String
    ''' <summary>
    ''' Original_OF_Folder_2011 starts and ends with a backslash, so it can sit between a base
    ''' folder and the option file name with no extra separator.
    ''' </summary>
    Public Original_Game_Exe_Name_2011 As String = "pes2011.exe"
    Public Original_OF_Name_2011 As String = "EDIT.bin"
    Public Original_OF_Folder_2011 As String = "\KONAMI\Pro Evolution Soccer 2011\save\"
    Public Original_Game_Version_2011 As String = "PES2011"
    ''' <summary>
    ''' A registry subkey path with no hive prefix; the hive has to be chosen by the code that opens
    ''' it.
    ''' </summary>
    Public PES_Key_Registry_2011 As String = "SOFTWARE\KONAMI\PES2011"
    ''' <summary>
    ''' Ends with a backslash, so a file name can be appended to it directly.
    ''' </summary>
    Public PEES_Backup_Name_2011 As String = "PEES2011_Backups\"
    Public Path_OF2011 As String = ""
    ''' <summary>
    ''' Every offset in the Offsets region is below this length; the largest, 6902304, leaves 360
    ''' bytes after it.
    ''' </summary>
    Public OF_Lenght_2011 As Integer = 6902664
    ''' <summary>
    ''' These two counts size the player- and team-indexed tables below; the block offsets are
    ''' literals, so changing a count resizes the tables but does not move any offset.
    ''' </summary>
    Public NB_Max_Players_OF_2011 As Integer = 10160
    Public NB_Max_Teams_OF_2011 As Integer = 500
    ''' <summary>
    ''' 370 teams against 500 team slots, so team-indexed tables keep slots 370 to 499 spare.
    ''' </summary>
    Public NB_Teams_OF As Integer = 370
    Public NB_Stadiums_OF As Integer = 47
    Public NB_Edited_Stadiums_OF As Integer = 20
    Public NB_Leagues_OF As Integer = 19
    Public NB_Logos_OF As Integer = 40
    Public NB_Nationalities_DB As Integer = 252
    Public NB_Chants As Integer = 131

#Region "Offsets OF2011"
    ''' <summary>
    ''' Player records start after a 416-byte header: 416 + 10160 × 228 = 2316896, exactly
    ''' Offset_OF_Rosters_Numbers_2011, so the player block ends where the rosters block begins.
    ''' </summary>
    Public Offset_OF_Players_2011 As Integer = 416
    ''' <summary>
    ''' 500 team records of 164 bytes: 2316896 + 500 × 164 = 2398896, which is Offset_OF_Kits_2011.
    ''' </summary>
    Public Offset_OF_Rosters_Numbers_2011 As Integer = 2316896
    ''' <summary>
    ''' The 4-byte team id leads each record, so rosters begin 4 bytes in, at 2316900; this
    ''' initializer needs Offset_OF_Rosters_Numbers_2011 declared above it, or it would read 0 and
    ''' give 4.
    ''' </summary>
    Public Offset_OF_Rosters_2011 As Integer = Offset_OF_Rosters_Numbers_2011 + 4
    ''' <summary>
    ''' Evaluates to 2316900 + 128 = 2317028.
    ''' </summary>
    Public Offset_OF_Numbers_2011 As Integer = Offset_OF_Rosters_2011 + 128
    ''' <summary>
    ''' 500 kit records of 420 bytes: 2398896 + 210000 = 2608896, which is
    ''' Offset_OF_Formations_2011.
    ''' </summary>
    Public Offset_OF_Kits_2011 As Integer = 2398896
    ''' <summary>
    ''' 500 formation records of 2488 bytes: 2608896 + 1244000 = 3852896, which is
    ''' Offset_OF_TeamsNames_2011.
    ''' </summary>
    Public Offset_OF_Formations_2011 As Integer = 2608896
    ''' <summary>
    ''' 500 name records of 1388 bytes: 3852896 + 694000 = 4546896, which is
    ''' Offset_Stadiums_OF_2011; from the stadiums onward each offset is its own literal and is not
    ''' derived from the counts and lengths.
    ''' </summary>
    Public Offset_OF_TeamsNames_2011 As Integer = 3852896
    Public Offset_Stadiums_OF_2011 As Integer = 4546896
    Public Offset_Edited_Stadiums_OF_2011 As Integer = 4552134
    Public Offset_Leagues_OF_2011 As Integer = 4559576
    Public Offset_Logos_OF_2011 As Integer = 4563304
    Public Offset_OF_Chants_2011 As Integer = 6824424
    Public Offset_OF_Leagues_Structure_2011 As Integer = 6902304

#End Region

#Region "Lenght"
    ''' <summary>
    ''' Sizes in bytes of one record; in the first five blocks above, record n would sit at offset +
    ''' n × length, e.g. player 10 at 416 + 10 × 228 = 2696.
    ''' </summary>
    Public Data_Players_Lenght_2011 As Integer = 228
    ''' <summary>
    ''' 164 = 4 + 128 + 32, the team id, rosters and numbers lengths below, matching the 4 and 128
    ''' steps between the rosters and numbers offsets.
    ''' </summary>
    Public Data_Rosters_Numbers_Lenght_2011 As Integer = 164
    Public Data_IDTeam_Rosters_Numbers_Lenght_2011 As Integer = 4
    Public Data_Rosters_Lenght_2011 As Integer = 128
    Public Data_Numbers_Lenght_2011 As Integer = 32
    Public Data_Kits_Lenght_2011 As Integer = 420
    Public Data_Formations_Lenght_2011 As Integer = 2488
    Public Data_TeamNames_Lenght_2011 As Integer = 1388
    Public Data_Stadiums_Lenght_2011 As Integer = 194
    Public Data_Edited_Stadiums_Lenght_2011 As Integer = 372
    Public Data_Leagues_Lenght_2011 As Integer = 196
    Public Data_Logos_Lenght_2011 As Integer = 49152
    Public Data_Chants_Lenght_2011 As Integer = 156
    Public Data_Leagues_Structure_Lenght_2011 As Integer = 352

#End Region

#Region "Teams"
    ''' <summary>
    ''' First_Classic = Last_National_Team + 1 and First_Club = Last_Classic + 1, so the first three
    ''' ranges sit back to back from 0 to 258; indices 259 to 309 fall in none of these ranges.
    ''' </summary>
    Public Last_National_Team As Integer = 80
    Public First_Classic As Integer = 81
    Public Last_Classic As Integer = 87
    Public First_Club As Integer = 88
    Public Last_Club As Integer = 258
    Public First_Extra_Club As Integer = 310
    Public Last_Extra_Club As Integer = 349


#End Region


#Region "Table_2011"

    ''' <summary>
    ''' Each bound is a last index, so NB_Max_Players_OF_2011 - 1 gives exactly 10160 slots, each
    ''' Nothing until a record array is stored in it. These lines need the count fields above to be
    ''' initialized first, since a count still at 0 would give a bound of -1 and an empty table.
    ''' </summary>
    Public players_OF2011(NB_Max_Players_OF_2011 - 1)() As Byte
    Public nations_OF2011(NB_Max_Teams_OF_2011 - 1)() As Byte
    Public nationsDB_OF2011(NB_Max_Teams_OF_2011 - 1)() As Byte
    Public rosters_OF2011(NB_Max_Teams_OF_2011 - 1)() As Byte
    Public numbers_OF2011(NB_Max_Teams_OF_2011 - 1)() As Byte
    Public rosters_numbers_OF2011(NB_Max_Teams_OF_2011 - 1)() As Byte
    Public formation_OF2011(NB_Max_Teams_OF_2011 - 1)() As Byte
    Public kits_OF2011(NB_Max_Teams_OF_2011 - 1)() As Byte
    Public other_OF2011(NB_Max_Teams_OF_2011 - 1)() As Byte
    Public Teams_Location_OF2011(NB_Max_Teams_OF_2011 - 1)() As Byte
    ''' <summary>
    ''' League, stadium, boot and ball tables use a fixed last index of 100, giving 101 slots each
    ''' whatever the counts declared elsewhere.
    ''' </summary>
    Public ligues_OF2011(100)() As Byte
    Public stadiums_OF2011(100)() As Byte
    Public stadiumsDB_OF2011(100)() As Byte

    Public boots_OF2011(100)() As Byte
    Public balls_OF2011(100)() As Byte


    ''' <summary>
    ''' One slot per nationality: 252 slots, indices 0 to 251.
    ''' </summary>
    Public nationalities_OF2011(NB_Nationalities_DB - 1)() As Byte


    ''' <summary>
    ''' Last index 5000 gives 5001 slots, more than NB_Callnames (1224); callnames_OF2 stops at
    ''' index 2000.
    ''' </summary>
    Public callnames_OF2011(5000)() As Byte

#End Region

#Region "Creation_Variables_DataBases_PES2011"

    ''' <summary>
    ''' Each is created once when the module first initializes; every caller works on the same
    ''' object, so state left in it by one caller is seen by the next.
    ''' </summary>
    Public team11 As New PES2011Lib.Team11
    Public team11DB As New PES2011Lib.Team11DB
    Public pl11 As New PES2011Lib.Player11
    Public rost11 As New PES2011Lib.Rosters11
    Public numb11 As New PES2011Lib.Numbers11
    Public rost_numb11 As New PES2011Lib.Rosters_Numbers11
    Public form11_OF As New PES2011Lib.Formation11_OF
    Public form11_DB As New PES2011Lib.Formation11_DB
    Public kits11 As New PES2011Lib.Kits11
    Public other11 As New PES2011Lib.Other11_OF
    Public other11DB As New PES2011Lib.Other11_DB
    Public flag11 As New PES2011Lib.Flag11
    Public League11 As New PES2011Lib.Leagues11_DB
    Public Stadium11 As New PES2011Lib.Stadium11
    Public Stadium11DB As New PES2011Lib.Stadium11DB
    Public Boots11 As New PES2011Lib.Boots11
    Public Balls11 As New PES2011Lib.Balls11
    Public Numbers_Players_11DB As New PES2011Lib.Numbers_Players_11DB
    Public Teams_Manager11 As New PES2011Lib.Teams_Manager11
    Public Teams_Location11 As New PES2011Lib.Teams_Location11
    Public Nationalities11 As New PES2011Lib.Nationalities11
    Public Callnames11 As New PES2011Lib.Callnames11
#End Region

#Region "Table_2011_OF2"

    ''' <summary>
    ''' Same bounds as the _OF2011 tables, so a record index can be used in both sets unchanged.
    ''' </summary>
    Public players_OF2(NB_Max_Players_OF_2011 - 1)() As Byte
    Public nations_OF2(NB_Max_Teams_OF_2011 - 1)() As Byte
    Public nationsDB_OF2(NB_Max_Teams_OF_2011 - 1)() As Byte
    Public rosters_OF2(NB_Max_Teams_OF_2011 - 1)() As Byte
    Public numbers_OF2(NB_Max_Teams_OF_2011 - 1)() As Byte
    Public rosters_numbers_OF2(NB_Max_Teams_OF_2011 - 1)() As Byte
    Public formation_OF2(NB_Max_Teams_OF_2011 - 1)() As Byte
    Public kits_OF2(NB_Max_Teams_OF_2011 - 1)() As Byte
    Public other_OF2(NB_Max_Teams_OF_2011 - 1)() As Byte
    Public Teams_Location_OF2(NB_Max_Teams_OF_2011 - 1)() As Byte
    Public ligues_OF2(100)() As Byte
    Public stadiums_OF2(100)() As Byte
    Public stadiumsDB_OF2(100)() As Byte
    Public boots_OF2(100)() As Byte
    Public balls_OF2(100)() As Byte
    Public nationalities_OF2(NB_Nationalities_DB - 1)() As Byte
    Public callnames_OF2(2000)() As Byte

#End Region


#Region "Kits_2011"

    ''' <summary>
    ''' Within each group the first-slot values are consecutive, GK then Pl, or GKHome, GKAway,
    ''' PlHome, PlAway; the extra groups below repeat that order with smaller starting values.
    ''' </summary>
    Public NB_Kits As Integer = 256

    Public Slots_First_Kits_GK As Integer = 5277
    Public Slots_First_Kits_Pl As Integer = 5278

    Public Slots_First_Fonts_GKHome As Integer = 1657
    Public Slots_First_Fonts_GKAway As Integer = 1658
    Public Slots_First_Fonts_PlHome As Integer = 1659
    Public Slots_First_Fonts_PlAway As Integer = 1660

    Public Slots_First_Numbers_GKHome As Integer = 2681
    Public Slots_First_Numbers_GKAway As Integer = 2682
    Public Slots_First_Numbers_PlHome As Integer = 2683
    Public Slots_First_Numbers_PlAway As Integer = 2684


    Public NB_ExtraKits As Integer = 128

    Public ExtraSlots_First_Kits_GK As Integer = 1923
    Public ExtraSlots_First_Kits_Pl As Integer = 1924

    Public ExtraSlots_First_Fonts_GKHome As Integer = 397
    Public ExtraSlots_First_Fonts_GKAway As Integer = 398
    Public ExtraSlots_First_Fonts_PlHome As Integer = 399
    Public ExtraSlots_First_Fonts_PlAway As Integer = 400

    Public ExtraSlots_First_Numbers_GKHome As Integer = 909
    Public ExtraSlots_First_Numbers_GKAway As Integer = 910
    Public ExtraSlots_First_Numbers_PlHome As Integer = 911
    Public ExtraSlots_First_Numbers_PlAway As Integer = 912


#End Region

#Region "Faces_2011"
    ''' <summary>
    ''' Counts and first slot numbers for base and extra faces and hair; none of these values is
    ''' computed from another.
    ''' </summary>
    Public NB_Faces As Integer = 1500
    Public First_Face_Slot As Integer = 131
    Public First_Hair_Slot As Integer = 3705
    Public NB_ExtraFaces As Integer = 256
    Public First_ExtraFace_Slot As Integer = 141
    Public First_ExtraHair_Slot As Integer = 1421
    Public NB_Faces_Scan As Integer = 600
    Public NB_Banners_Base As Integer = 38

#End Region


#Region "Boots_2011"


    ''' <summary>
    ''' The literals line up: First_Boot_3D_Preview_Slot = First_Boot_Slot + NB_Boots_Base (5206 +
    ''' 35 = 5241) and Slot_Boots_Preview = First_Boot_Brand_Slot + 35 = 177; changing the count
    ''' alone moves neither slot.
    ''' </summary>
    Public NB_Boots_Base As Integer = 35
    Public First_Boot_Slot As Integer = 5206
    Public First_Boot_3D_Preview_Slot As Integer = 5241
    Public First_Boot_Brand_Slot As Integer = 142
    Public Slot_Boots_Preview As Integer = 177

    ''' <summary>
    ''' Same relation for the extra boots: First_ExtraBoot_Slot + NB_ExtraBoots = 1866 + 26 = 1892,
    ''' the extra 3D preview slot.
    ''' </summary>
    Public NB_ExtraBoots As Integer = 26
    Public First_ExtraBoot_Brand_Slot As Integer = 1789
    Public ExtraSlot_Boots_Preview As Integer = 1814
    Public First_ExtraBoot_Slot As Integer = 1866
    Public First_ExtraBoot_3D_Preview_Slot As Integer = 1892


#End Region


#Region "Balls_2011"

    Public NB_Balls_Base As Integer = 28
    Public First_Ball_Slot As Integer = 2
    Public NB_ExtraBalls As Integer = 12
    ''' <summary>
    ''' 1677 is also the number inside Extra_DLC_Balls_Preview_Filename, "_1677.bin".
    ''' </summary>
    Public Slot_Balls_Preview As Integer = 1677
    Public First_ExtraBall_Slot As Integer = 1

#End Region


#Region "Logos_2011"

    ''' <summary>
    ''' Equal to NB_Teams_OF and NB_Teams_DB_2011, both 370.
    ''' </summary>
    Public NB_Logos_Base As Integer = 370
    Public First_Leagues_Logo_Slot As Integer = 35

#End Region


#Region "DataBase_2011"

    ''' <summary>
    ''' Fields set to 0 here give 0 to any reader until assigned; only NB_Players_Edited and
    ''' Offset_Callnames_DB start with other values.
    ''' </summary>
    Public Offset_Players_Fakes As Integer = 0
    Public Offset_Players_Extended As Integer = 0
    Public NB_Players_Max_DB As Integer = 0
    Public NB_Players_Max As Integer = 0
    Public NB_Players_Edited As Integer = 160
    Public Last_Player_Index As Integer = 0
    Public Offset_Stadiums_DB As Integer = 0
    Public Offset_Callnames_DB As Integer = 25824

    Public NB_Teams_DB_2011 As Integer = 370
    Public NB_Leagues_DB As Integer = 43
    Public NB_Teams_Location As Integer = 0
    Public NB_Teams_Logos_128 As Integer = 0
    Public NB_Teams_Logos_64 As Integer = 0

    Public Data_Teams_Manager_Lenght As Integer = 16
    Public Data_Teams_Location_Lenght As Integer = 12
    Public Data_Boots_Lenght As Integer = 292
    Public Data_Balls_Lenght As Integer = 72
    Public Data_Nationalities_Lenght As Integer = 1376
    Public Data_Callnames_Lenght As Integer = 88
    Public Data_Teams_Banners_Lenght As Integer = 12
    Public NB_Callnames As Integer = 1224

    ''' <summary>
    ''' Each file name has a search pattern below that adds a leading "*", so a wildcard directory
    ''' search finds the file whatever prefix comes before it; a name and its pattern must be
    ''' changed together.
    ''' </summary>
    Public DataBase_IMG_Name As String = "dt04.img"
    Public Balls_DB_Filename As String = "_21.bin"
    Public Teams_Location_DB_Filename As String = "_22.bin"
    Public Nationalities_DB_Filename As String = "_23.bin"
    Public Nationalities_Groups_DB_Filename As String = "_24.bin"
    Public Players_DB_Filename As String = "_25.bin"
    Public Nb_Players_DB_Filename As String = "_27.bin"
    Public Locked_Players_DB_Filename As String = "_28.bin"
    Public Boots_DB_Filename As String = "_30.bin"
    Public Formations_DB_Filename As String = "_31.bin"
    Public Teams_DB_Filename As String = "_32.bin"
    Public Leagues_DB_Filename As String = "_33.bin"
    Public Kits_DB_Filename As String = "_34.bin"
    Public Flags_128_Filename As String = "_68.bin"
    Public Flags_64_Filename As String = "_69.bin"


    ''' <summary>
    ''' DataBase_IMG_Search keeps the underscore before dt04, while Extra_DLC_IMG_Search below
    ''' matches any name ending in "0f.img", with or without one.
    ''' </summary>
    Public DataBase_IMG_Search As String = "*_dt04.img"
    Public Balls_DB_Filename_Search As String = "*_21.bin"
    Public Teams_Location_DB_Filename_Search As String = "*_22.bin"
    Public Nationalities_DB_Filename_Search As String = "*_23.bin"
    Public Nationalities_Groups_DB_Filename_Search As String = "*_24.bin"
    Public Players_DB_Filename_Search As String = "*_25.bin"
    Public Nb_Players_DB_Filename_Search As String = "*_27.bin"
    Public Locked_Players_DB_Filename_Search As String = "*_28.bin"
    Public Boots_DB_Filename_Search As String = "*_30.bin"
    Public Formations_DB_Filename_Search As String = "*_31.bin"
    Public Teams_DB_Filename_Search As String = "*_32.bin"
    Public Leagues_DB_Filename_Search As String = "*_33.bin"
    Public Kits_DB_Filename_Search As String = "*_34.bin"
    Public Flags_128_Filename_Search As String = "*_68.bin"
    Public Flags_64_Filename_Search As String = "*_69.bin"

    Public Extra_DLC_IMG_Search As String = "*0f.img"
    Public Extra_DLC_IMG_Name As String = "dt0f.img"

    ''' <summary>
    ''' The extra file numbers run 1815 to 1827 with 1820 absent, then 1920 and 1921 for flags, each
    ''' with a "*"-prefixed search pattern below.
    ''' </summary>
    Public Extra_DLC_Balls_DB_Filename As String = "_1815.bin"
    Public Extra_DLC_Teams_Location_DB_Filename As String = "_1816.bin"
    Public Extra_DLC_Nationalities_DB_Filename As String = "_1817.bin"
    Public Extra_DLC_Nationalities_Groups_DB_Filename As String = "_1818.bin"
    Public Extra_DLC_Players_DB_Filename As String = "_1819.bin"
    Public Extra_DLC_Nb_Players_DB_Filename As String = "_1821.bin"
    Public Extra_DLC_Locked_Players_DB_Filename As String = "_1822.bin"
    Public Extra_DLC_Boots_DB_Filename As String = "_1823.bin"
    Public Extra_DLC_Formations_DB_Filename As String = "_1824.bin"
    Public Extra_DLC_Teams_DB_Filename As String = "_1825.bin"
    Public Extra_DLC_Leagues_DB_Filename As String = "_1826.bin"
    Public Extra_DLC_Kits_DB_Filename As String = "_1827.bin"
    Public Extra_DLC_Flags_128_Filename As String = "_1920.bin"
    Public Extra_DLC_Flags_64_Filename As String = "_1921.bin"


    Public Extra_DLC_Balls_DB_Filename_Search As String = "*_1815.bin"
    Public Extra_DLC_Teams_Location_DB_Filename_Search As String = "*_1816.bin"
    Public Extra_DLC_Nationalities_DB_Filename_Search As String = "*_1817.bin"
    Public Extra_DLC_Nationalities_Groups_DB_Filename_Search As String = "*_1818.bin"
    Public Extra_DLC_Players_DB_Filename_Search As String = "*_1819.bin"
    Public Extra_DLC_Nb_Players_DB_Filename_Search As String = "*_1821.bin"
    Public Extra_DLC_Locked_Players_DB_Filename_Search As String = "*_1822.bin"
    Public Extra_DLC_Boots_DB_Filename_Search As String = "*_1823.bin"
    Public Extra_DLC_Formations_DB_Filename_Search As String = "*_1824.bin"
    Public Extra_DLC_Teams_DB_Filename_Search As String = "*_1825.bin"
    Public Extra_DLC_Leagues_DB_Filename_Search As String = "*_1826.bin"
    Public Extra_DLC_Kits_DB_Filename_Search As String = "*_1827.bin"
    Public Extra_DLC_Flags_128_Filename_Search As String = "*_1920.bin"
    Public Extra_DLC_Flags_64_Filename_Search As String = "*_1921.bin"

#End Region


#Region "Banners_Preview_2011"

    ''' <summary>
    ''' Banner preview name and its wildcard pattern, again kept in step.
    ''' </summary>
    Public Banners_Preview_IMG As String = "dt07.img"
    Public Banners_Preview_Filename As String = "_2738.bin"
    Public Banners_Preview_Filename_Search As String = "*_2738.bin"

#End Region


#Region "Boots_2011"

    ''' <summary>
    ''' Boots_IMG and IMG_Kits_Faces name the same file, dt0c.img.
    ''' </summary>
    Public Boots_IMG As String = "dt0c.img"
    Public Boots_Preview_IMG As String = "dt06.img"
    ''' <summary>
    ''' The number in "_177.bin" equals Slot_Boots_Preview, and the one in "_1814.bin" equals
    ''' ExtraSlot_Boots_Preview.
    ''' </summary>
    Public Boots_Preview_Filename As String = "_177.bin"
    Public Extra_DLC_Boots_Preview_Filename As String = "_1814.bin"
    Public Boots_Preview_Filename_Search As String = "*_177.bin"
    Public Extra_DLC_Boots_Preview_Filename_Search As String = "*_1814.bin"

#End Region


#Region "Balls_2011"

    Public Balls_IMG As String = "dt0b.img"
    ''' <summary>
    ''' Balls_Preview_IMG, Extra_DLC_Balls_IMG and Extra_DLC_IMG_Name all name dt0f.img.
    ''' </summary>
    Public Balls_Preview_IMG As String = "dt0f.img"
    Public Extra_DLC_Balls_IMG As String = "dt0f.img"
    Public Extra_DLC_Balls_Preview_Filename As String = "_1677.bin"
    Public Extra_DLC_Balls_Preview_Filename_Search As String = "*_1677.bin"

#End Region


#Region "Kits_2011"

    Public IMG_Kits_Faces As String = "dt0c.img"

#End Region


#Region "Callnames_2011"

    Public IMG_Chants_Anthems As String = "dt01.img"
    Public IMG_Musics_Sounds As String = "dt02.img"

#End Region

#Region "Arbitres_2011"


#End Region

#Region "Flags_2011"

    Public Extra_Logos_Base As Integer = 240
    Public First_ExtraLeague_Logo_Slot As Integer = 5

#End Region

#Region "Ressources_2011"

    ''' <summary>
    ''' Same file name as DataBase_IMG_Name, dt04.img.
    ''' </summary>
    Public Leagues_Logos_IMG_Name As String = "dt04.img"

#End Region

#Region "Chants_2011"

#End Region


#Region "Tableaux"
    ''' <summary>
    ''' Last indices 11, 29 and 55 give 12, 30 and 56 slots; the Charger_ routines fill 12, 29 and
    ''' 55 of them, so tb_abilities_2011(29) and tb_skills_2011(55) stay Nothing and a loop to the
    ''' upper bound meets Nothing there.
    ''' </summary>
    Public tb_pos_2011(11) As String
    Public tb_abilities_2011(29) As String
    Public tb_skills_2011(55) As String

#End Region

    ''' <summary>
    ''' Reads an unsigned 16-bit id and maps five known values to a version string, e.g. bytes 101
    ''' and 0 give 101 and "1.01". Any other id returns "", the same as the initial value. Passing
    ''' Nothing, or fewer than 398 bytes, makes BitConverter throw.
    ''' </summary>
    Public Function Get_DLC_Version_OF2011(source() As Byte) As String

        Dim dlc_ver As String = ""
        ' Bytes 396 and 397 sit in the 416-byte header before the first player record;
        ' BitConverter uses the machine's byte order, low byte first on little-endian hosts.
        Dim temp_version_id As UInt16 = BitConverter.ToUInt16(source, 396)

        Select Case temp_version_id
            ' Id 0 maps to "0.00" rather than "", so a zeroed field is still reported as a
            ' version.
            Case 0
                dlc_ver = "0.00"
            Case 100
                dlc_ver = "1.00"
            Case 101
                dlc_ver = "1.01"
            Case 200
                dlc_ver = "2.00"
            Case 700
                dlc_ver = "7.00"
        End Select

        Return dlc_ver

    End Function

    ''' <summary>
    ''' Reads the single byte at offset 408, also inside the header, and maps 100 to 103 to "1.00"
    ''' through "1.03"; any other byte, 0 included, returns "". A source of 408 bytes or fewer
    ''' throws IndexOutOfRangeException.
    ''' </summary>
    Public Function Get_Game_Version_OF2011(source() As Byte) As String


        Dim game_ver As String = ""
        Dim temp_version_id As Byte = source(408)

        Select Case temp_version_id
            Case 100
                game_ver = "1.00"
            Case 101
                game_ver = "1.01"
            Case 102
                game_ver = "1.02"
            Case 103
                game_ver = "1.03"

        End Select

        Return game_ver


    End Function

    ''' <summary>
    ''' Resets the five formation working tables on Main_Form and gives each 32 blank rows whose
    ''' IDLigne runs 0 to 31, so row i of every table stands for the same line. Every column name
    ''' assigned must exist in that table's schema, or the row indexer throws.
    ''' </summary>
    Public Sub Remplir_Tables_Formations_OF2011()

        ' Clearing comes first because the loops add rows unconditionally; a second call without
        ' it would leave 64 rows in each table.
        Main_Form.TableFormationTMPImport_OF2_2011.Clear()
        Main_Form.TableFormationTmp_OF2_2011.Clear()
        Main_Form.TableShowOF2.Clear()

        Main_Form.TableFormationListPlayer_2011.Clear()
        Main_Form.TableFormationTmpOF1_2011.Clear()

        For i As Integer = 0 To 31

            ' Arow is reused for each new row; NewRow builds a detached row with this table's
            ' columns, and it joins the table only at Rows.Add.
            Arow = Main_Form.TableFormationListPlayer_2011.NewRow()
            Arow("IDJoueur") = 0
            Arow("N°") = 0
            Arow("Index") = 0
            Arow("IDLigne") = i
            Main_Form.TableFormationListPlayer_2011.Rows.Add(Arow)

        Next

        For i As Integer = 0 To 31

            Arow = Main_Form.TableFormationTMPImport_OF2_2011.NewRow()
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
            ' These two columns start at 255 in both OF2 tables, while every other numeric column
            ' starts at 0.
            Arow("JoueurMontantAttaque2") = 255
            Arow("JoueurMontantAttaque3") = 255
            Arow("RelinkID") = ""
            Arow("ActivCL") = ""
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
            Main_Form.TableFormationTMPImport_OF2_2011.Rows.Add(Arow)

        Next

        For i As Integer = 0 To 31

            ' Same defaults as the import table, without the PA and PB copies of the PlayerSupport
            ' to DefensiveStrategy columns.
            Arow = Main_Form.TableFormationTmp_OF2_2011.NewRow()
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
            Arow("RelinkID") = ""
            Arow("ActivCL") = ""
            Arow("PlayerSupport") = 0
            Arow("SupportRange") = 0
            Arow("PositionSwitch") = 0
            Arow("AttackingStyle") = 0
            Arow("Pressing") = 0
            Arow("DefensiveLine") = 0
            Arow("Compactness") = 0
            Arow("DefensiveStrategy") = 0
            Main_Form.TableFormationTmp_OF2_2011.Rows.Add(Arow)

        Next

        For i As Integer = Main_Form.TableFormationTMPImport_OF2_2011.Rows.Count To 31

            Arow = Main_Form.TableFormationTMPImport_OF2_2011.NewRow()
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
            Main_Form.TableFormationTMPImport_OF2_2011.Rows.Add(Arow)

        Next

        For i As Integer = 0 To 31

            ' This table has AttackArrow, Defence and Marking columns with PA and PB copies and no
            ' PlayerSupport group; assigning a column the table lacks throws ArgumentException.
            Arow = Main_Form.TableFormationTmpOF1_2011.NewRow()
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
            Main_Form.TableFormationTmpOF1_2011.Rows.Add(Arow)

        Next


        For i As Integer = 0 To 31
            ' The display table carries only name, player id, index, number and line columns.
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
    ''' Fills indices 0 to 54: 0 to 22 carry S01 to S23 prefixes, 23 to 41 P01 to P19, 42 to 52
    ''' unprefixed labels, and 53 and 54 start again at P01 and P02. A label's index is its place in
    ''' this order, so inserting one shifts every later index.
    ''' </summary>
    Public Sub Charger_skills_OF2011()

        tb_skills_2011(0) = "S01 Marauding"
        tb_skills_2011(1) = "S02 Passer"
        tb_skills_2011(2) = "S03 1-on-1 Finish"
        tb_skills_2011(3) = "S04 PK Taker"
        tb_skills_2011(4) = "S05 1-Touch Play"
        tb_skills_2011(5) = "S06 Outside Curve"
        tb_skills_2011(6) = "S07 Man Marking"
        tb_skills_2011(7) = "S08 Slide Tackle"
        tb_skills_2011(8) = "S09 Covering"
        tb_skills_2011(9) = "S10 DF Leader"
        tb_skills_2011(10) = "S11 Penalty Saver"
        tb_skills_2011(11) = "S12 1on1 Keeper"
        tb_skills_2011(12) = "S13 Long Throw"
        tb_skills_2011(13) = "S14 Speed Merchant"
        tb_skills_2011(14) = "S15 Shoulder Feint Skills"
        tb_skills_2011(15) = "S16 Roulette Skills"
        tb_skills_2011(16) = "S17 Flip Flap Skills"
        tb_skills_2011(17) = "S18 Turning Skills"
        tb_skills_2011(18) = "S19 Scissors Skills"
        tb_skills_2011(19) = "S20 Flicking Skills"
        tb_skills_2011(20) = "S21 Step On Skills"
        tb_skills_2011(21) = "S22 Side Step Skills"
        tb_skills_2011(22) = "S23 Super-Sub"
        tb_skills_2011(23) = "P01 Classic N°10"
        tb_skills_2011(24) = "P02 Anchor Man"
        tb_skills_2011(25) = "P03 Trickster"
        tb_skills_2011(26) = "P04 Speed Merchant"
        tb_skills_2011(27) = "P05 Mazing Run"
        tb_skills_2011(28) = "P06 Pinpoint Pass"
        tb_skills_2011(29) = "P07 Early Cross"
        tb_skills_2011(30) = "P08 Box To Box"
        tb_skills_2011(31) = "P09 Cut Back Pass"
        tb_skills_2011(32) = "P10 Incisive Run"
        tb_skills_2011(33) = "P11 Long Ranger"
        tb_skills_2011(34) = "P12 Enforcer"
        tb_skills_2011(35) = "P13 Goal Poacher"
        tb_skills_2011(36) = "P14 Dummy Runner"
        tb_skills_2011(37) = "P15 Free Roaming"
        tb_skills_2011(38) = "P16 Extra Attacker"
        tb_skills_2011(39) = "P17 Chasing Back"
        tb_skills_2011(40) = "P18 Talisman"
        tb_skills_2011(41) = "P19 Fox In The Box"
        tb_skills_2011(42) = "Dribbling"
        tb_skills_2011(43) = "Tactical Dribbling"
        tb_skills_2011(44) = "Positionning"
        tb_skills_2011(45) = "Playmaking"
        tb_skills_2011(46) = "Scoring"
        tb_skills_2011(47) = "Post Player"
        tb_skills_2011(48) = "DF Positionning"
        tb_skills_2011(49) = "Shooting From Distance"
        tb_skills_2011(50) = "Side"
        tb_skills_2011(51) = "Centre"
        tb_skills_2011(52) = "Special Curling Chip-Shot"
        tb_skills_2011(53) = "P01 Overlapping Run"
        tb_skills_2011(54) = "P02 Deep Cover"

    End Sub

    ''' <summary>
    ''' Fills indices 0 to 28; code that picks a label by index depends on this exact order.
    ''' </summary>
    Public Sub Charger_Abilities_OF2011()

        tb_abilities_2011(0) = "Attack"
        tb_abilities_2011(1) = "Defence"
        tb_abilities_2011(2) = "Body Balance"
        tb_abilities_2011(3) = "Stamina"
        tb_abilities_2011(4) = "Top Speed"
        tb_abilities_2011(5) = "Acceleration"
        tb_abilities_2011(6) = "Réaction"
        tb_abilities_2011(7) = "Agility"
        tb_abilities_2011(8) = "Dribble Acc."
        tb_abilities_2011(9) = "Dribble Speed"
        tb_abilities_2011(10) = "S. Pass Acc."
        tb_abilities_2011(11) = "S. Pass Speed"
        tb_abilities_2011(12) = "L. Pass Acc."
        tb_abilities_2011(13) = "L. Pass Speed"
        tb_abilities_2011(14) = "Shot Accuracy"
        tb_abilities_2011(15) = "Shot Power"
        tb_abilities_2011(16) = "Shot Technique"
        tb_abilities_2011(17) = "FK Accuracy"
        tb_abilities_2011(18) = "Swerve"
        tb_abilities_2011(19) = "Header"
        tb_abilities_2011(20) = "Jump"
        tb_abilities_2011(21) = "Technique"
        tb_abilities_2011(22) = "Aggression"
        tb_abilities_2011(23) = "Mentality"
        tb_abilities_2011(24) = "GK Skills"
        tb_abilities_2011(25) = "Teamwork"
        tb_abilities_2011(26) = "Condition/Fitness"
        tb_abilities_2011(27) = "Weak Foot Acc."
        tb_abilities_2011(28) = "Weak Foot Freq."

    End Sub

    ''' <summary>
    ''' Fills all 12 slots, indices 0 to 11, one label each.
    ''' </summary>
    Public Sub Charger_Positions_OF2011()

        tb_pos_2011(0) = "GK"
        tb_pos_2011(1) = "SWP"
        tb_pos_2011(2) = "CB"
        tb_pos_2011(3) = "SB"
        tb_pos_2011(4) = "DMF"
        tb_pos_2011(5) = "WB"
        tb_pos_2011(6) = "CMF"
        tb_pos_2011(7) = "SMF"
        tb_pos_2011(8) = "AMF"
        tb_pos_2011(9) = "WF"
        tb_pos_2011(10) = "SS"
        tb_pos_2011(11) = "CF"


    End Sub


End Module

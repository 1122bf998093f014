''' <summary>
''' Shared state for the 2013 editor: offsets and record lengths inside the save file, slot numbers
''' and file names, and the buffers that hold loaded records. Every field is Public and writable, so
''' a value changed by one form is what every other caller reads. Field initializers run in
''' declaration order, so an array bound that uses a count only sees that count if it is declared
''' earlier in the file.
''' </summary>
Module Parametres_2013

    ''' <summary>
    ''' "*04.img" matches any file name ending in "04.img", not only dt04.img. The same holds for
    ''' every other pattern with a leading "*" below.
    ''' </summary>
    Public DataBase_IMG_Name_2013 As String = "dt04.img"
    ''' <summary>
    ''' The pattern is "dt04.img" with the "dt" dropped and a "*" in front. The ball and boot image
    ''' patterns further down keep the whole name after the "*", so they match only names ending in
    ''' "dt0b.img" or "dt0c.img".
    ''' </summary>
    Public DataBase_IMG_Search_2013 As String = "*04.img"
    Public Extra_DLC_IMG_Search_2013 As String = "*0f.img"
    Public Extra_DLC_IMG_Name_2013 As String = "dt0f.img"

    ''' <summary>
    ''' Starts at 0, and nothing in this module assigns it, so it holds whatever another caller last
    ''' stored.
    ''' </summary>
    Public NB_Teams As Integer = 0

    ''' <summary>
    ''' Every save-file offset declared below is smaller than this length. The largest,
    ''' Offset_Logos_OF_2013 at 5380840, leaves 2525928 bytes before this total.
    ''' </summary>
    Public OF_Lenght_2013 As Integer = 7906768
    ''' <summary>
    ''' Used in the upper bounds of players_OF2013 and players_OF2_2013. It is declared here near
    ''' the top, so those bounds see 12000 rather than 0.
    ''' </summary>
    Public NB_Max_Players_OF_2013 As Integer = 12000
    ''' <summary>
    ''' Every per-team buffer below is sized from this value minus one, so raising it enlarges all
    ''' of them together when the module initializes. The save-file offsets are written as literals
    ''' and do not follow it, so they have to be recomputed by hand.
    ''' </summary>
    Public NB_Max_Teams_OF_2013 As Integer = 480

    ''' <summary>
    ''' 379 is below NB_Max_Teams_OF_2013 (480), so the per-team buffers have 101 slots beyond this
    ''' count. The 38 on the next line is a separate field.
    ''' </summary>
    Public NB_Teams_OF_2013 As Integer = 379
    Public NB_Teams_CLB_OF_2013 As Integer = 38
    Public NB_Stadiums_OF_2013 As Integer = 89
    Public NB_Edited_Stadiums_OF_2013 As Integer = 20
    ''' <summary>
    ''' This 23 equals NB_Leagues_DB_2013 further down. NB_Logos_OF_2013 (51) differs from
    ''' NB_Logos_2013 (1224) and NB_Logos_Base_2013 (496). Each is its own field, so changing one
    ''' does not change the others.
    ''' </summary>
    Public NB_Leagues_OF_2013 As Integer = 23
    Public NB_Leagues_Structure_OF_2013 As Integer = 11
    Public NB_Logos_OF_2013 As Integer = 51

    ''' <summary>
    ''' The version fields read at 788 and 800 by the two functions at the end of this module lie
    ''' before this offset. The player block holds NB_Max_Players_OF_2013 records of
    ''' Data_Players_Lenght_2013 bytes: 12000 x 228 = 2736000, and 808 + 2736000 = 2736808, which is
    ''' exactly Offset_OF_TeamsNames_2013. Changing a count or record length here moves every later
    ''' block.
    ''' </summary>
    Public Offset_OF_Players_2013 As Integer = 808
    Public Offset_OF_TeamsNames_2013 As Integer = 2736808
    Public Offset_OF_HomeGrounds_Names_2013 As Integer = 3627408
    ''' <summary>
    ''' This block holds 480 records of Data_Rosters_Numbers_Lenght_2013 bytes: 480 x 164 = 78720,
    ''' and 3685968 + 78720 = 3764688, which is Offset_OF_Kits_2013.
    ''' </summary>
    Public Offset_OF_Rosters_Numbers_2013 As Integer = 3685968
    ''' <summary>
    ''' Adds the 4-byte team id length as a literal instead of reading
    ''' Data_IDTeam_Rosters_Numbers_Lenght_2013. That gives 3685972, which points inside the first
    ''' record only. Changing the length fields further down does not move this value.
    ''' </summary>
    Public Offset_OF_Rosters_2013 As Integer = Offset_OF_Rosters_Numbers_2013 + 4
    ''' <summary>
    ''' Skips the 4-byte id and the 128-byte roster of the first record: 3685968 + 132 = 3686100.
    ''' The 128 and 4 are literals, so a change to Data_Rosters_Lenght_2013 has to be repeated here
    ''' by hand.
    ''' </summary>
    Public Offset_OF_Numbers_2013 As Integer = Offset_OF_Rosters_Numbers_2013 + 128 + 4
    ''' <summary>
    ''' 480 kit records of 316 bytes take 151680 bytes, and 3764688 + 151680 = 3916368, which is
    ''' Offset_OF_Formations_2013.
    ''' </summary>
    Public Offset_OF_Kits_2013 As Integer = 3764688
    Public Offset_OF_Formations_2013 As Integer = 3916368
    ''' <summary>
    ''' 480 formation records of Data_Formations_Lenght_2013 (2756) bytes, starting at
    ''' Offset_OF_Formations_2013, take 1322880 bytes. They end at 5239248, which is 120 bytes
    ''' before this offset.
    ''' </summary>
    Public Offset_OF_Chants_2013 As Integer = 5239368
    ''' <summary>
    ''' 89 stadium records of &amp;HC2 (194) bytes take 17266 bytes, and 5314128 + 17266 = 5331394,
    ''' which is Offset_Leagues_OF_2013.
    ''' </summary>
    Public Offset_Stadiums_OF_2013 As Integer = 5314128
    Public Offset_Leagues_OF_2013 As Integer = 5331394
    ''' <summary>
    ''' 23 league records (NB_Leagues_OF_2013) of &amp;HC4 (196) bytes, starting at
    ''' Offset_Leagues_OF_2013, take 4508 bytes. They end at 5335902, which is 592 bytes before this
    ''' offset.
    ''' </summary>
    Public Offset_OF_Leagues_Structure_2013 As Integer = 5336494
    ''' <summary>
    ''' 160 edited players of &amp;HE4 (228) bytes take 36480 bytes, and 5336916 + 36480 = 5373396,
    ''' which is Offset_Edited_Stadiums_OF_2013. The count of 160 equals NB_Players_Edited_2013.
    ''' </summary>
    Public Offset_Edited_Players_OF_2013 As Integer = 5336916
    ''' <summary>
    ''' 20 edited stadium records (NB_Edited_Stadiums_OF_2013) of &amp;H174 (372) bytes take 7440
    ''' bytes from here. They end at 5380836, four bytes before Offset_Logos_OF_2013.
    ''' </summary>
    Public Offset_Edited_Stadiums_OF_2013 As Integer = 5373396
    ''' <summary>
    ''' 51 logo records (NB_Logos_OF_2013) of &amp;HC000 (49152) bytes take 2506752 bytes. From this
    ''' offset the block therefore reaches 7887592, which is 19176 bytes short of OF_Lenght_2013.
    ''' </summary>
    Public Offset_Logos_OF_2013 As Integer = 5380840

    ''' <summary>
    ''' 164 = 4 + 128 + 32, the sum of the team id, roster and numbers lengths declared just below.
    ''' Keep the total equal to that sum if any part changes.
    ''' </summary>
    Public Data_Rosters_Numbers_Lenght_2013 As Integer = 164
    Public Data_IDTeam_Rosters_Numbers_Lenght_2013 As Integer = 4
    Public Data_Rosters_Lenght_2013 As Integer = 128
    Public Data_Numbers_Lenght_2013 As Integer = 32
    ''' <summary>
    ''' 316 is the size of one save-file kit record. Data_DB_Kits_Lenght_2013 further down is
    ''' &amp;H13C, which is the same 316.
    ''' </summary>
    Public Data_Kits_Lenght_2013 As Integer = 316
    Public Data_Formations_Lenght_2013 As Integer = 2756

    Public Data_TeamNames_Lenght_2013 As Integer = 1460
    Public Data_Stadiums_Lenght_2013 As Integer = &HC2
    ''' <summary>
    ''' In decimal, &amp;H174 is 372, &amp;HC4 is 196, &amp;HC000 is 49152 and &amp;H9C is 156.
    ''' </summary>
    Public Data_Edited_Stadiums_Lenght_2013 As Integer = &H174
    Public Data_Leagues_Lenght_2013 As Integer = &HC4
    Public Data_Logos_Lenght_2013 As Integer = &HC000
    Public Data_Chants_Lenght_2013 As Integer = &H9C

    ''' <summary>
    ''' &amp;H160 is 352 bytes per league structure record.
    ''' </summary>
    Public Data_Leagues_Structure_Lenght_2013 As Integer = &H160
    Public Data_Team_Stadium_Name_Lenght_2013 As Integer = 96

    ''' <summary>
    ''' These are inclusive id ranges. Classics run 81..87 (7 ids), clubs 88..285 (198 ids) and
    ''' extra clubs 296..329 (34 ids). Ids 286..295 fall in none of these ranges.
    ''' </summary>
    Public Last_National_Team_2013 As Integer = 80
    Public First_Classic_2013 As Integer = 81
    Public Last_Classic_2013 As Integer = 87
    Public First_Club_2013 As Integer = 88
    Public Last_Club_2013 As Integer = 285
    Public First_Extra_Club_2013 As Integer = 296
    Public Last_Extra_Club_2013 As Integer = 329

    ''' <summary>
    ''' Holds 11 values, the same number as NB_Leagues_Structure_OF_2013.
    ''' </summary>
    Public tb_Leagues_2013() As Integer = {20, 20, 20, 18, 20, 16, 20, 18, 24, 16, 18}

    ''' <summary>
    ''' Starts at 0. The only code in this module that touches it is this initializer.
    ''' </summary>
    Public Modified_Leagues_Structure As Integer = 0

    ''' <summary>
    ''' Has no initializer, so it reads 0 until assigned. It is separate from
    ''' NB_Max_Players_OF_2013, which fixes the player buffer sizes at 12000 plus the edited
    ''' players.
    ''' </summary>
    Public NB_Players_OF_2013 As Integer

    ''' <summary>
    ''' These offsets have no initializer, so they read 0 until something assigns them.
    ''' </summary>
    Public Offset_DB_04_Teams_Names_2013 As Integer
    Public Offset_DB_04_Nationalities_2013 As Integer

    Public Offset_DB_04_Rosters_Numbers_2013 As Integer
    Public Offset_DB_04_Rosters_2013 As Integer
    Public Offset_DB_04_Numbers_2013 As Integer
    Public Offset_DB_04_Formations_2013 As Integer

    Public Offset_Stadiums_DB_2013 As Integer = 0
    Public Offset_Stadiums_Infos_DB_2013 As Integer = 0
    ''' <summary>
    ''' 53 DB stadiums fit in the 201 slots of stadiumsDB_OF2013 and stadiumsDB_Infos_2013 (bound
    ''' 200). They also fit in the 101 slots of stadiumsDB_OF2_2013 (bound 100).
    ''' </summary>
    Public NB_Stadiums_DB_2013 As Integer = 53

    Public Data_Teams_Manager_Lenght_2013 As Integer = 20
    Public Data_Teams_Location_Lenght_2013 As Integer = 8
    Public Data_Teams_Banners_Lenght_2013 As Integer = 12
    ''' <summary>
    ''' In decimal, &amp;HF0 is 240 bytes per DB stadium, &amp;H48 is 72 per stadium info record and
    ''' &amp;H84 is 132 per DB formation. The DB formation is far smaller than the 2756-byte
    ''' formation record in the save file.
    ''' </summary>
    Public Data_DB_Stadiums_Lenght_2013 As Integer = &HF0
    Public Data_DB_Stadiums_Infos_Lenght_2013 As Integer = &H48
    Public Data_DB_Formations_Lenght_2013 As Integer = &H84

    ''' <summary>
    ''' VB bounds are upper indices, so these arrays have 14, 29 and 44 slots. The Charger_* methods
    ''' fill every slot exactly.
    ''' </summary>
    Public tb_pos_2013(13) As String

    Public tb_abilities_2013(28) As String
    Public tb_skills_2013(43) As String

    Public NB_Logos_2013 As Integer = 1224

    '===========================================================

    Public balls_OF2013(100)() As Byte
    ''' <summary>
    ''' The PES2013Lib helper objects are created once, when the module is first touched, and are
    ''' shared by every caller.
    ''' </summary>
    Public Balls13 As New PES2013Lib.Balls13()

    ''' <summary>
    ''' &amp;H48 is 72 bytes per ball record, the same size as Data_DB_Stadiums_Infos_Lenght_2013.
    ''' The two are separate fields, so changing one leaves the other alone.
    ''' </summary>
    Public Data_Balls_Lenght_2013 As Integer = &H48

    ''' <summary>
    ''' 30 balls fit within balls_OF2013 and balls_OF2_2013, which both have 101 slots (bound 100).
    ''' </summary>
    Public NB_Balls_DB_2013 As Integer = 30
    Public First_Ball_Slot_2013 As Integer = 2

    Public Balls_DB_2013 As Integer = 22
    ''' <summary>
    ''' Each file name has a matching search pattern made of the same name with a leading "*". When
    ''' a slot number changes, update the number, the file name and the pattern together.
    ''' </summary>
    Public Balls_DB_Filename_2013 As String = "_22.bin"
    Public Balls_DB_Filename_Search_2013 As String = "*_22.bin"

    Public Balls_IMG_2013 As String = "dt0b.img"
    Public Balls_IMG_2013_Search As String = "*dt0b.img"
    ''' <summary>
    ''' The preview image name equals Balls_IMG_2013 but lives in its own field, and no search
    ''' pattern field is declared for it.
    ''' </summary>
    Public Balls_Preview_IMG_2013 As String = "dt0b.img"

    Public Slot_Balls_Preview_2013 As Integer = 36
    Public Balls_Preview_Filename_2013 As String = "_36.bin"
    Public Balls_Preview_Filename_Search_2013 As String = "*_36.bin"

    ''' <summary>
    ''' The 12 extra balls are numbered from slot 1, while the regular balls start at slot 2
    ''' (First_Ball_Slot_2013).
    ''' </summary>
    Public NB_ExtraBalls_2013 As Integer = 12
    Public First_ExtraBall_Slot_2013 As Integer = 1

    ''' <summary>
    ''' Same name as Extra_DLC_IMG_Name_2013 at the top, but a separate field, so a change to one is
    ''' not seen through the other. Extra_DLC_Boots_IMG_2013 and Extra_Faces_IMG_2013 also hold this
    ''' same name in their own fields.
    ''' </summary>
    Public Extra_DLC_Balls_IMG_2013 As String = "dt0f.img"
    ''' <summary>
    ''' No integer slot field is declared for 1677. The number appears only in this file name and
    ''' its search pattern.
    ''' </summary>
    Public Extra_DLC_Balls_Preview_Filename_2013 As String = "_1677.bin"
    Public Extra_DLC_Balls_Preview_Filename_Search_2013 As String = "*_1677.bin"

    Public Extra_DLC_Balls_DB_2013 As Integer = 1973
    Public Extra_DLC_Balls_DB_Filename_2013 As String = "_1973.bin"
    Public Extra_DLC_Balls_DB_Filename_Search_2013 As String = "*_1973.bin"

    '===========================================================

    Public NB_Players_Max_2013 As Integer = 0
    Public NB_Players_Edited_2013 As Integer = 160
    Public Last_Player_Index_2013 As Integer = 0

    ''' <summary>
    ''' NB_Players_Edited_2013 must stay declared above this line. If it moved below, it would still
    ''' be 0 here and the bound would become 11999. As written, the upper index is 12000 + 160 - 1 =
    ''' 12159, which gives 12160 slots: the 12000 regular players followed by the 160 edited ones.
    ''' </summary>
    Public players_OF2013(NB_Max_Players_OF_2013 + NB_Players_Edited_2013 - 1)() As Byte
    Public pl13 As New PES2013Lib.Player13()

    ''' <summary>
    ''' Both offsets and NB_Players_Max_DB_2013 start at 0, and nothing in this module assigns them.
    ''' </summary>
    Public Offset_Players_Fakes_2013 As Integer = 0
    Public Offset_Players_Extended_2013 As Integer = 0
    Public NB_Players_Max_DB_2013 As Integer = 0

    Public Numbers_Players_13DB As New PES2013Lib.Numbers_Players_13DB()

    ''' <summary>
    ''' No field initializer in this module reads this length, so declaring it after the player
    ''' buffers does not affect their bounds.
    ''' </summary>
    Public Data_Players_Lenght_2013 As Integer = &HE4

    Public Players_DB_2013 As Integer = 26
    Public Players_DB_Filename_2013 As String = "_26.bin"
    Public Players_DB_Filename_Search_2013 As String = "*_26.bin"

    Public Players_CLB_DB_2013 As Integer = 36
    ''' <summary>
    ''' This file name and search pattern are the same as Balls_Preview_Filename_2013, which also
    ''' uses slot 36.
    ''' </summary>
    Public Players_CLB_DB_Filename_2013 As String = "_36.bin"
    Public Players_CLB_DB_Filename_Search_2013 As String = "*_36.bin"

    ''' <summary>
    ''' This counter and Locked_Players_DB_2013 both start at 0, and their file names and search
    ''' patterns are identical strings.
    ''' </summary>
    Public Nb_Players_DB_2013 As Integer = 0

    Public Locked_Players_DB_2013 As Integer = 0

    Public Nb_Players_DB_Filename_2013 As String = "_xx.bin"
    Public Locked_Players_DB_Filename_2013 As String = "_xx.bin"

    Public Nb_Players_DB_Filename_Search_2013 As String = "*_xx.bin"
    Public Locked_Players_DB_Filename_Search_2013 As String = "*_xx.bin"

    '======================================================================================

    Public Extra_DLC_Players_DB_2013 As Integer = 1975
    Public Extra_DLC_Players_DB_Filename_2013 As String = "_1975.bin"
    Public Extra_DLC_Players_DB_Filename_Search_2013 As String = "*_1975.bin"

    Public Extra_DLC_Nb_Players_DB_2013 As Integer = 0
    Public Extra_DLC_Nb_Players_DB_Filename_2013 As String = "_xxxx.bin"
    Public Extra_DLC_Nb_Players_DB_Filename_Search_2013 As String = "*_xxxx.bin"

    Public Extra_DLC_Locked_Players_DB_2013 As Integer = 1974
    Public Extra_DLC_Locked_Players_DB_Filename_2013 As String = "_1974.bin"
    Public Extra_DLC_Locked_Players_DB_Filename_Search_2013 As String = "*_1974.bin"

    Public Extra_DLC_Players_CLB_DB_2013 As Integer = 1985
    Public Extra_DLC_Players_CLB_DB_Filename_2013 As String = "_1985.bin"
    Public Extra_DLC_Players_CLB_DB_Filename_Search_2013 As String = "*_1985.bin"

    '==============================================

    Public NB_Teams_DB_2013 As Integer = 341
    Public NB_Teams_Names_DB_2013 As Integer = 341

    Public NB_Teams_Location_2013 As Integer = 0

    ''' <summary>
    ''' The upper index is 480 - 1 = 479, so there is one slot per team record, numbered 0..479.
    ''' NB_Max_Teams_OF_2013 is declared near the top of the file, so its value is already set when
    ''' this bound is computed.
    ''' </summary>
    Public nations_OF2013(NB_Max_Teams_OF_2013 - 1)() As Byte
    Public nationsDB_OF2013(NB_Max_Teams_OF_2013 - 1)() As Byte
    Public other_OF2013(NB_Max_Teams_OF_2013 - 1)() As Byte
    Public Team_Stadium_Name_OF2013(NB_Max_Teams_OF_2013 - 1)() As Byte

    Public team13 As New PES2013Lib.Team13()
    Public team13DB As New PES2013Lib.Team13DB()
    Public other13 As New PES2013Lib.Other13_OF()
    Public other13DB As New PES2013Lib.Other13_DB()
    Public flag13 As New PES2013Lib.Flag13()
    Public Teams_Manager13 As New PES2013Lib.Teams_Manager13()
    Public team_stadium_name13 As New PES2013Lib.Team_Stadium_Name13()

    '===============================================

    Public Teams_Names_DB_2013 As Integer = 31
    Public Teams_Names_DB_Filename_2013 As String = "_31.bin"
    Public Teams_Names_DB_Filename_Search_2013 As String = "*_31.bin"

    Public Teams_DB_2013 As Integer = 33
    Public Teams_DB_Filename_2013 As String = "_33.bin"
    Public Teams_DB_Filename_Search_2013 As String = "*_33.bin"

    Public Teams_Names_CLB_DB_2013 As Integer = 39
    Public Teams_Names_CLB_DB_Filename_2013 As String = "_39.bin"
    Public Teams_Names_CLB_DB_Filename_Search_2013 As String = "*_39.bin"

    Public Teams_CLB_DB_2013 As Integer = 41
    Public Teams_CLB_DB_Filename_2013 As String = "_41.bin"
    Public Teams_CLB_DB_Filename_Search_2013 As String = "*_41.bin"

    '===========================================================

    Public Extra_DLC_Teams_Names_DB_2013 As Integer = 1979
    Public Extra_DLC_Teams_Names_DB_Filename_2013 As String = "_1979.bin"
    Public Extra_DLC_Teams_Names_DB_Filename_Search_2013 As String = "*_1979.bin"

    Public Extra_DLC_Teams_DB_2013 As Integer = 1981
    Public Extra_DLC_Teams_DB_Filename_2013 As String = "_1981.bin"
    Public Extra_DLC_Teams_DB_Filename_Search_2013 As String = "*_1981.bin"

    Public Extra_DLC_Teams_Names_CLB_DB_2013 As Integer = 1988
    Public Extra_DLC_Teams_Names_CLB_DB_Filename_2013 As String = "_1988.bin"
    Public Extra_DLC_Teams_Names_CLB_DB_Filename_Search_2013 As String = "*_1988.bin"

    Public Extra_DLC_Teams_CLB_DB_2013 As Integer = 1990
    Public Extra_DLC_Teams_CLB_DB_Filename_2013 As String = "_1990.bin"
    Public Extra_DLC_Teams_CLB_DB_Filename_Search_2013 As String = "*_1990.bin"

    '============================================================================================

    Public boots_OF2013(100)() As Byte
    Public Boots13 As New PES2013Lib.Boots13()

    ''' <summary>
    ''' &amp;H124 is 292 bytes per boot record. The 31 boots (NB_Boots_DB_2013) fit within the 101
    ''' slots of boots_OF2013.
    ''' </summary>
    Public Data_Boots_Lenght_2013 As Integer = &H124
    Public NB_Boots_DB_2013 As Integer = 31

    Public Boots_DB_2013 As Integer = 29
    Public Boots_DB_Filename_2013 As String = "_29.bin"
    Public Boots_DB_Filename_Search_2013 As String = "*_29.bin"

    Public Extra_DLC_Boots_DB_2013 As Integer = 1977
    Public Extra_DLC_Boots_DB_Filename_2013 As String = "_1977.bin"
    Public Extra_DLC_Boots_DB_Filename_Search_2013 As String = "*_1977.bin"

    '=========================================

    Public First_Boot_Slot_2013 As Integer = 6206
    ''' <summary>
    ''' Each boot slot range starts 50 after the previous one: 6206, 6256, 6306, and then 6356 for
    ''' the preview.
    ''' </summary>
    Public First_Boot_3D_Preview_Slot_2013 As Integer = 6256
    Public First_Boot_Brand_Slot_2013 As Integer = 6306

    Public Boots_IMG_2013 As String = "dt0c.img"
    Public Boots_IMG_2013_Search As String = "*dt0c.img"

    ''' <summary>
    ''' Same name as Boots_IMG_2013, Faces_IMG_2013 and IMG_Kits_Faces_2013, each held in its own
    ''' field.
    ''' </summary>
    Public Boots_Preview_IMG_2013 As String = "dt0c.img"

    Public Slot_Boots_Preview_2013 As Integer = 6356
    Public Boots_Preview_Filename_2013 As String = "_6356.bin"
    Public Boots_Preview_Filename_Search_2013 As String = "*_6356.bin"

    Public NB_ExtraBoots_2013 As Integer = 50

    ''' <summary>
    ''' The extra-content boot ranges are also spaced 50 apart (2007, 2057, 2107, 2157), and 50
    ''' equals NB_ExtraBoots_2013.
    ''' </summary>
    Public First_Extra_DLC_Boots_Texture_Slot_2013 As Integer = 2007
    Public First_Extra_DLC_Boots_3D_Preview_Slot_2013 As Integer = 2057
    Public First_Extra_DLC_Boots_Brand_Slot_2013 As Integer = 2107

    Public Extra_DLC_Boots_Preview_2013 As Integer = 2157
    Public Extra_DLC_Boots_Preview_Filename_2013 As String = "_2157.bin"
    Public Extra_DLC_Boots_Preview_Filename_Search_2013 As String = "*_2157.bin"

    Public Extra_DLC_Boots_IMG_2013 As String = "dt0f.img"

    '================================================

    Public NB_Formations_DB_2013 As Integer = 326

    ''' <summary>
    ''' formation_OF2013 and formation_DB2013 both have 480 slots. The 326 DB formations
    ''' (NB_Formations_DB_2013) are below that.
    ''' </summary>
    Public formation_OF2013(NB_Max_Teams_OF_2013 - 1)() As Byte
    Public form13_OF As New PES2013Lib.Formation13_OF()
    Public formation_DB2013(NB_Max_Teams_OF_2013 - 1)() As Byte
    Public form13_DB As New PES2013Lib.Formation13_DB()

    Public Formations_DB_2013 As Integer = 30
    Public Formations_DB_Filename_2013 As String = "_30.bin"
    Public Formations_DB_Filename_Search_2013 As String = "*_30.bin"

    Public Formations_CLB_DB_2013 As Integer = 38
    Public Formations_CLB_DB_Filename_2013 As String = "_38.bin"
    Public Formations_CLB_DB_Filename_Search_2013 As String = "*_38.bin"

    Public Extra_DLC_Formations_DB_2013 As Integer = 1978
    Public Extra_DLC_Formations_DB_Filename_2013 As String = "_1978.bin"
    Public Extra_DLC_Formations_DB_Filename_Search_2013 As String = "*_1978.bin"

    Public Extra_DLC_Formations_CLB_DB_2013 As Integer = 1987
    Public Extra_DLC_Formations_CLB_DB_Filename_2013 As String = "_1987.bin"
    Public Extra_DLC_Formations_CLB_DB_Filename_Search_2013 As String = "*_1987.bin"

    '=============================================

    Public NB_Teams_Rosters_Numbers_DB_2013 As Integer = 341

    Public rosters_OF2013(NB_Max_Teams_OF_2013 - 1)() As Byte
    Public numbers_OF2013(NB_Max_Teams_OF_2013 - 1)() As Byte
    Public rosters_numbers_OF2013(NB_Max_Teams_OF_2013 - 1)() As Byte
    Public rost13 As New PES2013Lib.Rosters13()
    Public numb13 As New PES2013Lib.Numbers13()
    Public rost_numb13 As New PES2013Lib.Rosters_Numbers13()

    Public Rosters_DB_2013 As Integer = 32
    Public Rosters_DB_Filename_2013 As String = "_32.bin"
    Public Rosters_DB_Filename_Search_2013 As String = "*_32.bin"

    Public Rosters_CLB_DB_2013 As Integer = 40
    Public Rosters_CLB_DB_Filename_2013 As String = "_40.bin"
    Public Rosters_CLB_DB_Filename_Search_2013 As String = "*_40.bin"


    Public Extra_DLC_Rosters_DB_2013 As Integer = 1980
    Public Extra_DLC_Rosters_DB_Filename_2013 As String = "_1980.bin"
    Public Extra_DLC_Rosters_DB_Filename_Search_2013 As String = "*_1980.bin"

    Public Extra_DLC_Rosters_CLB_DB_2013 As Integer = 1989
    Public Extra_DLC_Rosters_CLB_DB_Filename_2013 As String = "_1989.bin"
    Public Extra_DLC_Rosters_CLB_DB_Filename_Search_2013 As String = "*_1989.bin"

    '==============================================

    Public ligues_OF2013(100)() As Byte
    Public League13 As New PES2013Lib.Leagues13_DB()

    ''' <summary>
    ''' Equals NB_Leagues_OF_2013 (23) but is a separate field. 23 fits within the 101 slots of
    ''' ligues_OF2013.
    ''' </summary>
    Public NB_Leagues_DB_2013 As Integer = 23

    Public Leagues_DB_2013 As Integer = 34
    Public Leagues_DB_Filename_2013 As String = "_34.bin"
    Public Leagues_DB_Filename_Search_2013 As String = "*_34.bin"

    Public Leagues_CLB_DB_2013 As Integer = 42
    Public Leagues_CLB_DB_Filename_2013 As String = "_42.bin"
    Public Leagues_CLB_DB_Filename_Search_2013 As String = "*_42.bin"

    Public Extra_DLC_Leagues_DB_2013 As Integer = 1982
    Public Extra_DLC_Leagues_DB_Filename_2013 As String = "_1982.bin"
    Public Extra_DLC_Leagues_DB_Filename_Search_2013 As String = "*_1982.bin"

    Public Extra_DLC_Leagues_CLB_DB_2013 As Integer = 1991
    Public Extra_DLC_Leagues_CLB_DB_Filename_2013 As String = "_1991.bin"
    Public Extra_DLC_Leagues_CLB_DB_Filename_Search_2013 As String = "*_1991.bin"

    ''' <summary>
    ''' Same name as DataBase_IMG_Name_2013 at the top, in a separate field.
    ''' </summary>
    Public Leagues_Logos_IMG_Name_2013 As String = "dt04.img"
    Public First_Leagues_Logo_Slot_2013 As Integer = 35
    ''' <summary>
    ''' Starts at 0, and nothing in this module assigns it.
    ''' </summary>
    Public Offset_Leagues_Flags_2013 As Integer = 0

    '===========================================

    Public kits_OF2013(NB_Max_Teams_OF_2013 - 1)() As Byte
    Public CL_kits_OF2013(NB_Max_Teams_OF_2013 - 1)() As Byte
    Public kits13 As New PES2013Lib.Kits13()

    Public NB_Kits_DB_2013 As Integer = 341
    Public NB_CL_Kits_DB_2013 As Integer = 341
    ''' <summary>
    ''' &amp;H13C is 316, the same as Data_Kits_Lenght_2013, so a DB kit record and a save-file kit
    ''' record have equal length.
    ''' </summary>
    Public Data_DB_Kits_Lenght_2013 As Integer = &H13C

    Public CL_Kits_DB_2013 As Integer = 21
    Public CL_Kits_DB_Filename_2013 As String = "_21.bin"
    Public CL_Kits_DB_Filename_Search_2013 As String = "*_21.bin"

    Public Kits_DB_2013 As Integer = 35
    Public Kits_DB_Filename_2013 As String = "_35.bin"
    Public Kits_DB_Filename_Search_2013 As String = "*_35.bin"

    Public Kits_CLB_DB_2013 As Integer = 43
    Public Kits_CLB_DB_Filename_2013 As String = "_43.bin"
    Public Kits_CLB_DB_Filename_Search_2013 As String = "*_43.bin"

    Public Extra_DLC_CL_Kits_DB_2013 As Integer = 1972
    Public Extra_DLC_CL_Kits_DB_Filename_2013 As String = "_1972.bin"
    Public Extra_DLC_CL_Kits_DB_Filename_Search_2013 As String = "*_1972.bin"

    Public Extra_DLC_Kits_DB_2013 As Integer = 1983
    Public Extra_DLC_Kits_DB_Filename_2013 As String = "_1983.bin"
    Public Extra_DLC_Kits_DB_Filename_Search_2013 As String = "*_1983.bin"

    Public Extra_DLC_Kits_CLB_DB_2013 As Integer = 1992
    Public Extra_DLC_Kits_CLB_DB_Filename_2013 As String = "_1992.bin"
    Public Extra_DLC_Kits_CLB_DB_Filename_Search_2013 As String = "*_1992.bin"

    Public IMG_Kits_Faces_2013 As String = "dt0c.img"

    Public NB_Kits_2013 As Integer = 256

    Public Slots_First_Kits_GK_2013 As Integer = 6358
    Public Slots_First_Kits_Pl_2013 As Integer = 6359
    ''' <summary>
    ''' Each kit has four consecutive font slots. 256 kits (NB_Kits_2013) at four slots each give
    ''' 2158 + 1024 = 3182, which is exactly where the number slots begin.
    ''' </summary>
    Public Slots_First_Fonts_GKHome_2013 As Integer = 2158
    Public Slots_First_Fonts_GKAway_2013 As Integer = 2159
    Public Slots_First_Fonts_PlHome_2013 As Integer = 2160
    Public Slots_First_Fonts_PlAway_2013 As Integer = 2161

    ''' <summary>
    ''' The four number slots per kit follow the same pattern, starting at 3182.
    ''' </summary>
    Public Slots_First_Numbers_GKHome_2013 As Integer = 3182
    Public Slots_First_Numbers_GKAway_2013 As Integer = 3183
    Public Slots_First_Numbers_PlHome_2013 As Integer = 3184
    Public Slots_First_Numbers_PlAway_2013 As Integer = 3185

    Public NB_ExtraKits_2013 As Integer = 128

    Public ExtraSlots_First_Kits_GK_2013 As Integer = 2741
    Public ExtraSlots_First_Kits_Pl_2013 As Integer = 2742
    ''' <summary>
    ''' The extra-content kits follow the same layout: 412 + 4 x 128 (NB_ExtraKits_2013) = 924,
    ''' which is ExtraSlots_First_Numbers_GKHome_2013.
    ''' </summary>
    Public ExtraSlots_First_Fonts_GKHome_2013 As Integer = 412
    Public ExtraSlots_First_Fonts_GKAway_2013 As Integer = 413
    Public ExtraSlots_First_Fonts_PlHome_2013 As Integer = 414
    Public ExtraSlots_First_Fonts_PlAway_2013 As Integer = 415

    Public ExtraSlots_First_Numbers_GKHome_2013 As Integer = 924
    Public ExtraSlots_First_Numbers_GKAway_2013 As Integer = 925
    Public ExtraSlots_First_Numbers_PlHome_2013 As Integer = 926
    Public ExtraSlots_First_Numbers_PlAway_2013 As Integer = 927

    '=========================================

    Public Teams_Location_OF2013(999)() As Byte
    Public Teams_Location13 As New PES2013Lib.Teams_Location13()

    Public Teams_Location_DB_2013 As Integer = 0
    Public Teams_Location_CLB_DB_2013 As Integer = 0

    Public Teams_Location_DB_Filename_2013 As String = "_xx.bin"
    Public Teams_Location_DB_Filename_Search_2013 As String = "*_xx.bin"

    Public Extra_DLC_Teams_Location_DB_Filename_2013 As String = "_xxxx.bin"
    Public Extra_DLC_Teams_Location_DB_Filename_Search_2013 As String = "*_xxxx.bin"

    Public Chants13 As New PES2013Lib.Chants13_DB()
    Public Chants_DB_OF2013(1000)() As Byte

    ''' <summary>
    ''' 80 bytes per DB chant record, while the save-file chant record, Data_Chants_Lenght_2013, is
    ''' &amp;H9C (156) bytes. The 352 DB chants fit in the 1001 slots of Chants_DB_OF2013 (bound
    ''' 1000).
    ''' </summary>
    Public Data_Chants_DB_Lenght_2013 As Integer = 80

    Public NB_Chants_DB_2013 As Integer = 352

    Public Chants_Map_IMG_Name_2013 As String = "dt03.img"
    Public Chants_Map_IMG_Name_2013_Search As String = "*03.img"

    Public Chants_DB_2013 As Integer = 28
    Public Chants_DB_Filename_2013 As String = "_28.bin"
    Public Chants_DB_Filename_Search_2013 As String = "*_28.bin"

    Public Extra_DLC_Chants_DB_2013 As Integer = 3040
    Public Extra_DLC_Chants_DB_Filename_2013 As String = "_3040.bin"
    Public Extra_DLC_Chants_DB_Filename_Search_2013 As String = "*_3040.bin"

    Public NB_Chants_2013 As Integer = 590
    Public Slots_First_Chants_2013 As Integer = 231

    Public IMG_Chants_Anthems_2013 As String = "dt01.img"
    Public IMG_Musics_Sounds_2013 As String = "dt02.img"

    ''' <summary>
    ''' Bound 10000 gives 10001 slots, far above the 1224 callnames counted below.
    ''' callnames_OF2_2013 further down has only 2001 slots.
    ''' </summary>
    Public callnames_OF2013(10000)() As Byte
    Public Callnames13 As New PES2013Lib.Callnames13()

    ''' <summary>
    ''' &amp;H64E0 is 25824, and &amp;H58 is 88 bytes per callname record. 1224 records
    ''' (NB_Callnames_2013) take 88 x 1224 = 107712 bytes.
    ''' </summary>
    Public Offset_Callnames_DB_2013 As Integer = &H64E0
    Public Data_Callnames_Lenght_2013 As Integer = &H58
    Public NB_Callnames_2013 As Integer = 1224

    Public Callnames_DB_ENG_2013 As Integer = 2
    Public Callnames_DB_ENG_Filename_2013 As String = "_2.bin"
    Public Callnames_DB_ENG_Filename_Search_2013 As String = "*_2.bin"

    ''' <summary>
    ''' The ten extra-content callname slots run consecutively from 3003 (BRA) to 3012 (SPA). Each
    ''' has its own file name, pattern and matching *_dt0f_Unz buffer further down.
    ''' </summary>
    Public Extra_DLC_Callnames_DB_BRA_2013 As Integer = 3003
    Public Extra_DLC_Callnames_DB_BRA_Filename_2013 As String = "_3003.bin"
    Public Extra_DLC_Callnames_DB_BRA_Filename_Search_2013 As String = "*_3003.bin"

    Public Extra_DLC_Callnames_DB_ENG_2013 As Integer = 3004
    Public Extra_DLC_Callnames_DB_ENG_Filename_2013 As String = "_3004.bin"
    Public Extra_DLC_Callnames_DB_ENG_Filename_Search_2013 As String = "*_3004.bin"

    Public Extra_DLC_Callnames_DB_FRE_2013 As Integer = 3005
    Public Extra_DLC_Callnames_DB_FRE_Filename_2013 As String = "_3005.bin"
    Public Extra_DLC_Callnames_DB_FRE_Filename_Search_2013 As String = "*_3005.bin"


    Public Extra_DLC_Callnames_DB_GER_2013 As Integer = 3006
    Public Extra_DLC_Callnames_DB_GER_Filename_2013 As String = "_3006.bin"
    Public Extra_DLC_Callnames_DB_GER_Filename_Search_2013 As String = "*_3006.bin"


    Public Extra_DLC_Callnames_DB_GRE_2013 As Integer = 3007
    Public Extra_DLC_Callnames_DB_GRE_Filename_2013 As String = "_3007.bin"
    Public Extra_DLC_Callnames_DB_GRE_Filename_Search_2013 As String = "*_3007.bin"

    Public Extra_DLC_Callnames_DB_ITA_2013 As Integer = 3008
    Public Extra_DLC_Callnames_DB_ITA_Filename_2013 As String = "_3008.bin"
    Public Extra_DLC_Callnames_DB_ITA_Filename_Search_2013 As String = "*_3008.bin"


    Public Extra_DLC_Callnames_DB_JAP_2013 As Integer = 3009
    Public Extra_DLC_Callnames_DB_JAP_Filename_2013 As String = "_3009.bin"
    Public Extra_DLC_Callnames_DB_JAP_Filename_Search_2013 As String = "*_3009.bin"


    Public Extra_DLC_Callnames_DB_MEX_2013 As Integer = 3010
    Public Extra_DLC_Callnames_DB_MEX_Filename_2013 As String = "_3010.bin"
    Public Extra_DLC_Callnames_DB_MEX_Filename_Search_2013 As String = "*_3010.bin"


    Public Extra_DLC_Callnames_DB_POR_2013 As Integer = 3011
    Public Extra_DLC_Callnames_DB_POR_Filename_2013 As String = "_3011.bin"
    Public Extra_DLC_Callnames_DB_POR_Filename_Search_2013 As String = "*_3011.bin"


    Public Extra_DLC_Callnames_DB_SPA_2013 As Integer = 3012
    Public Extra_DLC_Callnames_DB_SPA_Filename_2013 As String = "_3012.bin"
    Public Extra_DLC_Callnames_DB_SPA_Filename_Search_2013 As String = "*_3012.bin"

    '=============================================

    Public NB_Nationalities_DB_2013 As Integer = 254
    Public NB_Nationalities_Groups_DB_2013 As Integer = 12
    Public Data_Nationalities_Lenght_2013 As Integer = &H5A6

    ''' <summary>
    ''' The upper index is 254 - 1 = 253, so there are 254 slots. This relies on
    ''' NB_Nationalities_DB_2013 being declared above this line.
    ''' </summary>
    Public nationalities_OF2013(NB_Nationalities_DB_2013 - 1)() As Byte
    Public Nationalities13 As New PES2013Lib.Nationalities13()

    Public Nationalities_DB_2013 As Integer = 24
    Public Nationalities_DB_Filename_2013 As String = "_24.bin"
    Public Nationalities_DB_Filename_Search_2013 As String = "*_24.bin"

    Public Nationalities_Groups_DB_2013 As Integer = 25
    Public Nationalities_Groups_DB_Filename_2013 As String = "_25.bin"
    Public Nationalities_Groups_DB_Filename_Search_2013 As String = "*_25.bin"

    Public Extra_DLC_Nationalities_DB_Filename_Search_2013 As String = "*_xxxx.bin"
    Public Extra_DLC_Nationalities_Groups_DB_Filename_Search_2013 As String = "*_xxxx.bin"

    Public Extra_DLC_Nationalities_DB_Filename_2013 As String = "_xxxx.bin"
    Public Extra_DLC_Nationalities_Groups_DB_Filename_2013 As String = "_xxxx.bin"

    '======================================================================================

    Public stadiums_OF2013(200)() As Byte
    ''' <summary>
    ''' stadiums_OF2013 above and these two DB arrays each have 201 slots (bound 200), which holds
    ''' both the 89 save-file and the 53 DB stadiums.
    ''' </summary>
    Public stadiumsDB_OF2013(200)() As Byte
    Public stadiumsDB_Infos_2013(200)() As Byte
    Public Stadium13 As New PES2013Lib.Stadium13()
    Public Stadium13DB As New PES2013Lib.Stadium13DB()

    Public Faces_IMG_2013 As String = "dt0c.img"

    Public NB_Faces_2013 As Integer = 2000
    Public First_Face_Slot_2013 As Integer = 131
    Public First_Hair_Slot_2013 As Integer = 4206

    Public Extra_Faces_IMG_2013 As String = "dt0f.img"

    Public NB_ExtraFaces_2013 As Integer = 256
    Public First_ExtraFace_Slot_2013 As Integer = 156
    Public First_ExtraHair_Slot_2013 As Integer = 1436

    Public NB_Faces_Scan_2013 As Integer = 600

    Public Banners_Preview_IMG_2013 As String = "dt07.img"
    Public Banners_Preview_IMG_Search_2013 As String = "*dt07.img"

    ''' <summary>
    ''' Both counts start at 38 but are separate fields, so one can change without the other.
    ''' NB_Logos_Base_2013 and NB_Teams_Logos_128_2013 below follow the same pattern at 496.
    ''' </summary>
    Public NB_Banners_Base_2013 As Integer = 38
    Public NB_Banners As Integer = 38

    Public Slot_Banners_2013 As Integer = 3338
    Public Banners_Preview_Filename_2013 As String = "_3338.bin"
    Public Banners_Preview_Filename_Search_2013 As String = "*_3338.bin"


    Public NB_Logos_Base_2013 As Integer = 496
    Public NB_Teams_Logos_128_2013 As Integer = 496

    ''' <summary>
    ''' Bound 1000 gives 1001 slots, more than the 496 team logos counted above.
    ''' </summary>
    Public Block_Logos_128(1000)() As Byte

    Public Flags_DB_2013 As Integer = 77
    Public Flags_128_Filename_2013 As String = "_77.bin"
    Public Flags_128_Filename_Search_2013 As String = "*_77.bin"

    Public Extra_DLC_Flags_DB_2013 As Integer = 2739
    Public Extra_DLC_Flags_128_Filename_2013 As String = "_2739.bin"
    Public Extra_DLC_Flags_128_Filename_Search_2013 As String = "*_2739.bin"

    '========================================

    Public players_OF2_2013(NB_Max_Players_OF_2013 + NB_Players_Edited_2013 - 1)() As Byte
    ''' <summary>
    ''' Each buffer in this group has the same bound as its *_OF2013 counterpart. The exceptions are
    ''' Teams_Location_OF2_2013, stadiums_OF2_2013, stadiumsDB_OF2_2013 and callnames_OF2_2013,
    ''' which are smaller.
    ''' </summary>
    Public nations_OF2_2013(NB_Max_Teams_OF_2013 - 1)() As Byte
    Public nationsDB_OF2_2013(NB_Max_Teams_OF_2013 - 1)() As Byte
    Public rosters_OF2_2013(NB_Max_Teams_OF_2013 - 1)() As Byte
    Public numbers_OF2_2013(NB_Max_Teams_OF_2013 - 1)() As Byte
    Public rosters_numbers_OF2_2013(NB_Max_Teams_OF_2013 - 1)() As Byte
    Public formation_OF2_2013(NB_Max_Teams_OF_2013 - 1)() As Byte
    Public kits_OF2_2013(NB_Max_Teams_OF_2013 - 1)() As Byte
    Public other_OF2_2013(NB_Max_Teams_OF_2013 - 1)() As Byte
    ''' <summary>
    ''' Has 480 slots, whereas Teams_Location_OF2013 has 1000 (bound 999). An index from 480 to 999
    ''' that is valid there throws IndexOutOfRangeException here.
    ''' </summary>
    Public Teams_Location_OF2_2013(NB_Max_Teams_OF_2013 - 1)() As Byte
    Public ligues_OF2_2013(100)() As Byte
    ''' <summary>
    ''' Bound 100 gives 101 slots, against 201 in stadiums_OF2013 and stadiumsDB_OF2013. An index
    ''' from 101 to 200 fits only those two arrays.
    ''' </summary>
    Public stadiums_OF2_2013(100)() As Byte
    Public stadiumsDB_OF2_2013(100)() As Byte
    Public boots_OF2_2013(100)() As Byte
    Public balls_OF2_2013(100)() As Byte
    Public nationalities_OF2_2013(NB_Nationalities_DB_2013 - 1)() As Byte
    ''' <summary>
    ''' 2001 slots against 10001 in callnames_OF2013, so indices above 2000 exist only there.
    ''' </summary>
    Public callnames_OF2_2013(2000)() As Byte
    Public Team_Stadium_Name_OF2_2013(NB_Max_Teams_OF_2013 - 1)() As Byte

    '========================================

    Public Balls_Data_OF2013() As Byte
    ''' <summary>
    ''' Declared with no size, so each stays Nothing until code assigns an array. Reading Length or
    ''' an element before then throws NullReferenceException. The same holds for every *_Unz array
    ''' further down.
    ''' </summary>
    Public Players_Data_OF2013() As Byte
    Public Teams_Data_OF2013() As Byte
    Public Teams_Names_DB_Data_OF2013() As Byte
    Public Teams_Names_DB_Data_DB2013() As Byte
    Public Teams_Manager_Data_OF2013() As Byte
    Public Boots_Data_OF2013() As Byte
    Public Formations_Data_OF2013() As Byte
    Public Formations_Data_DB2013() As Byte
    Public Rosters_Numbers_Data_OF2013() As Byte
    Public Rosters_Numbers_Data_DB2013() As Byte
    Public Nationalities_Data_OF2013() As Byte
    Public Kits_Data_OF2013() As Byte
    Public Kits_Data_DB2013() As Byte
    Public CL_Kits_Data_OF2013() As Byte
    Public Teams_Location_Data_OF2013() As Byte
    Public Chants_Data_OF2013() As Byte
    Public Callnames_Data_OF2013() As Byte

    '===========================================================================

    Public Offset_DB_04_Balls_2013 As Integer
    ''' <summary>
    ''' Like the Offset_DB_04_* fields near the top, these have no initializer and read 0 until
    ''' assigned.
    ''' </summary>
    Public Offset_DB_04_Players_2013 As Integer
    Public Offset_DB_04_Boots_2013 As Integer
    Public Offset_DB_04_Kits_2013 As Integer
    Public Offset_DB_04_CL_Kits_2013 As Integer
    Public Offset_DB_04_Formations_DB_2013 As Integer
    Public Offset_DB_04_Teams_Location_2013 As Integer
    Public Offset_DB_03_Chants_2013 As Integer

    '===========================================================================

    Public Balls_dt04_Unz() As Byte
    Public Balls_bin_Unz() As Byte


    Public Balls_Subfile() As Byte
    ''' <summary>
    ''' A String field with no initializer is Nothing, not "", until assigned. Path_Balls_Preview
    ''' and the other Path_ fields below behave the same way.
    ''' </summary>
    Public Path_Balls_Texture As String

    Public Balls_Prev_Unz() As Byte
    Public Balls_Subfile2() As Byte
    Public Path_Balls_Preview As String

    Public Extra_DLC_Balls_dt0f_Unz() As Byte

    '=======================================


    Public Players_DB_dt04_Unz() As Byte
    Public Players_CLB_DB_dt04_Unz() As Byte

    ''' <summary>
    ''' Nb_Blocks_Locked, Nb_Blocks_Teams_Location and Nb_Nationalities_Block have no initializer,
    ''' so each starts at 0.
    ''' </summary>
    Public Nb_Blocks_Locked As Integer

    Public Extra_DLC_Players_DB_dt0f_Unz() As Byte
    Public Extra_DLC_Locked_Players_DB_dt0f_Unz() As Byte
    Public Extra_DLC_Players_CLB_DB_dt0f_Unz() As Byte

    '=======================================

    Public Teams_Names_DB_dt04_Unz() As Byte
    Public Teams_DB_dt04_Unz() As Byte
    Public TeamsNames_CLB_DB_dt04_Unz() As Byte
    Public Teams_CLB_DB_dt04_Unz() As Byte

    Public Extra_DLC_Teams_Names_DB_dt0f_Unz() As Byte
    Public Extra_DLC_Teams_DB_dt0f_Unz() As Byte
    Public Extra_DLC_Teams_Names_CLB_DB_dt0f_Unz() As Byte
    Public Extra_DLC_Teams_CLB_DB_dt0f_Unz() As Byte

    '=======================================

    Public Boots_dt04_Unz() As Byte

    Public Extra_DLC_Boots_dt0f_Unz() As Byte

    Public Boots_bin_Unz() As Byte

    Public Boots_Subfile() As Byte
    Public Path_Boots_Texture As String

    Public Path_Boots_Preview As String
    Public Boots_Prev_Unz() As Byte
    Public Boots_Subfile2() As Byte

    Public Path_Boots_Brand As String
    Public Boots_Brand_Unz() As Byte

    Public Path_Boots_3DModel As String
    Public Boots_3DModel_Unz() As Byte

    Public Extra_DLC_Boots_Preview_Unz() As Byte

    '=======================================

    Public Formations_DB_dt04_Unz() As Byte
    Public Formations_CLB_DB_dt04_Unz() As Byte

    Public Extra_DLC_Formations_DB_dt0f_Unz() As Byte
    Public Extra_DLC_Formations_CLB_DB_dt0f_Unz() As Byte

    '=======================================

    Public Rosters_DB_dt04_Unz() As Byte
    Public Rosters_CLB_DB_dt04_Unz() As Byte

    Public Extra_DLC_Rosters_DB_dt0f_Unz() As Byte
    Public Extra_DLC_Rosters_CLB_DB_dt0f_Unz() As Byte

    '=======================================

    Public Nb_Leagues As Integer

    Public Leagues_DB_dt04_Unz() As Byte
    Public Leagues_CLB_DB_dt04_Unz() As Byte

    Public Extra_DLC_Leagues_DB_dt0f_Unz() As Byte
    Public Extra_DLC_Leagues_CLB_DB_dt0f_Unz() As Byte

    Public Leagues_Emblems_Unz() As Byte

    Public Emblem_Subfile() As Byte

    Public Path_Leagues_Emblems As String

    Public Leagues_Flags_EXE() As Byte

    '=======================================

    Public CL_Kits_DB_dt04_Unz() As Byte
    Public Kits_DB_dt04_Unz() As Byte

    Public Kits_CLB_DB_dt04_Unz() As Byte

    Public Extra_DLC_CL_Kits_DB_dt0f_Unz() As Byte
    Public Extra_DLC_Kits_DB_dt0f_Unz() As Byte

    Public Extra_DLC_Kits_CLB_DB_dt0f_Unz() As Byte

    Public Path_IMG_Kits_Faces_2013 As String

    '=======================================

    Public Teams_Location_dt04_Unz() As Byte

    Public Nb_Blocks_Teams_Location As Integer

    '=======================================

    Public Chants_dt03_Unz() As Byte

    Public Extra_DLC_Chants_dt0f_Unz() As Byte

    '=======================================

    Public Callnames_dt03_Unz() As Byte

    Public Extra_DLC_Callnames_DB_BRA_dt0f_Unz() As Byte
    Public Extra_DLC_Callnames_DB_ENG_dt0f_Unz() As Byte
    Public Extra_DLC_Callnames_DB_FRE_dt0f_Unz() As Byte
    Public Extra_DLC_Callnames_DB_GER_dt0f_Unz() As Byte
    Public Extra_DLC_Callnames_DB_GRE_dt0f_Unz() As Byte
    Public Extra_DLC_Callnames_DB_ITA_dt0f_Unz() As Byte
    Public Extra_DLC_Callnames_DB_JAP_dt0f_Unz() As Byte
    Public Extra_DLC_Callnames_DB_MEX_dt0f_Unz() As Byte
    Public Extra_DLC_Callnames_DB_POR_dt0f_Unz() As Byte
    Public Extra_DLC_Callnames_DB_SPA_dt0f_Unz() As Byte

    '=====================================

    Public Nationalities_DB_dt04_Unz() As Byte
    Public Nationalities_Groups_DB_dt04_Unz() As Byte

    Public Nb_Nationalities_Block As Integer


    '=======================================

    Public Path_Faces As String

    '======================================================  


    Public Banners_bin_Unz() As Byte

    Public Flags_128_dt04() As Byte
    Public Extra_DLC_Flags_128_dt0f() As Byte

    '========================================================

    Public Players_Data_OF2_2013() As Byte
    ''' <summary>
    ''' These start as Nothing, like the group above. Each name pairs with an OF2013 array, for
    ''' example Players_Data_OF2_2013 with Players_Data_OF2013, but they are separate fields, so
    ''' assigning one does not assign the other.
    ''' </summary>
    Public Rosters_Numbers_Data_OF2_2013() As Byte
    Public Teams_Data_OF2_2013() As Byte
    Public Chants_Data_OF2_2013() As Byte
    Public Flags_Data_OF2_2013() As Byte
    Public Teams_Names_DB_Data_OF2_2013() As Byte
    Public Kits_Data_OF2_2013() As Byte
    Public Formations_Data_OF2_2013() As Byte

    '========================================================

    Public Sub Charger_Skills_2013()
        ' 44 strings fill indices 0..43. P01..P18 sit at indices 0..17 (Pn at n - 1) and S01..S26
        ' at 18..43 (Sn at n + 17), so S26 lands at 43, the last slot. A 45th entry would need a
        ' larger bound. Calling the method again reassigns the same strings.
        tb_skills_2013(0) = "P01 Classic N°10"
        tb_skills_2013(1) = "P02 Anchor Man"
        tb_skills_2013(2) = "P03 Trickster"
        tb_skills_2013(3) = "P04 Darting Run"
        tb_skills_2013(4) = "P05 Mazing Run"
        tb_skills_2013(5) = "P06 Pinpoint Pass"
        tb_skills_2013(6) = "P07 Early Cross"
        tb_skills_2013(7) = "P08 Box-to-Box"
        tb_skills_2013(8) = "P09 Incisive Run"
        tb_skills_2013(9) = "P10 Long Ranger"
        tb_skills_2013(10) = "P11 Enforcer"
        tb_skills_2013(11) = "P12 Goal Poacher"
        tb_skills_2013(12) = "P13 Dummy Runner"
        tb_skills_2013(13) = "P14 Free Roaming"
        tb_skills_2013(14) = "P15 Talisman"
        tb_skills_2013(15) = "P16 Fox In The Box"
        tb_skills_2013(16) = "P17 Offensive Fullback"
        tb_skills_2013(17) = "P18 Track Back"
        tb_skills_2013(18) = "S01 One-Touch Play"
        tb_skills_2013(19) = "S02 Outside Curve"
        tb_skills_2013(20) = "S03 Long Throw"
        tb_skills_2013(21) = "S04 Super-Sub"
        tb_skills_2013(22) = "S05 Speed Merchant"
        tb_skills_2013(23) = "S06 Long Range Drive"
        tb_skills_2013(24) = "S07 Shoulder Feint Skills"
        tb_skills_2013(25) = "S08 Turning Skills"
        tb_skills_2013(26) = "S09 Roulette Skills"
        tb_skills_2013(27) = "S10 Flip Flap Skills"
        tb_skills_2013(28) = "S11 Flicking Skills"
        tb_skills_2013(29) = "S12 Scissors Skills"
        tb_skills_2013(30) = "S13 Step On Skills"
        tb_skills_2013(31) = "S14 Deft Touch Skills"
        tb_skills_2013(32) = "S15 Knuckle Shot"
        tb_skills_2013(33) = "S16 Jumping Volley"
        tb_skills_2013(34) = "S17 Scissor Kick"
        tb_skills_2013(35) = "S18 Heel Flick"
        tb_skills_2013(36) = "S19 Weighted Pass"
        tb_skills_2013(37) = "S20 Double Touch"
        tb_skills_2013(38) = "S21 Run Around"
        tb_skills_2013(39) = "S22 Sombrero"
        tb_skills_2013(40) = "S23 180 Drag"
        tb_skills_2013(41) = "S24 Lunging Tackle"
        tb_skills_2013(42) = "S25 Diving Header"
        tb_skills_2013(43) = "S26 GK Long Throw"
    End Sub

    ''' <summary>
    ''' 29 names fill indices 0..28 of tb_abilities_2013 exactly. A new name needs a larger bound
    ''' first.
    ''' </summary>
    Public Sub Charger_Abilities_2013()
        tb_abilities_2013(0) = "Attack"
        tb_abilities_2013(1) = "Defence"
        tb_abilities_2013(2) = "Header Accuracy"
        tb_abilities_2013(3) = "Dribble Accuracy"
        tb_abilities_2013(4) = "Short Pass Accuracy"
        tb_abilities_2013(5) = "Short Pass Speed"
        tb_abilities_2013(6) = "Long Pass Accuracy"
        tb_abilities_2013(7) = "Long Pass Speed"
        tb_abilities_2013(8) = "Shot Accuracy"
        tb_abilities_2013(9) = "Place Kicking"
        tb_abilities_2013(10) = "Swerve"
        tb_abilities_2013(11) = "Ball Control"
        tb_abilities_2013(12) = "Weak Foot Accuracy"
        tb_abilities_2013(13) = "Weak Foot Usage"
        tb_abilities_2013(14) = "Goal Keeping Skills"
        tb_abilities_2013(15) = "Responsiveness"
        tb_abilities_2013(16) = "Explosive Power"
        tb_abilities_2013(17) = "Dribble Speed"
        tb_abilities_2013(18) = "Top Speed"
        tb_abilities_2013(19) = "Body Balance"
        tb_abilities_2013(20) = "Stamina"
        tb_abilities_2013(21) = "Kicking Power"
        tb_abilities_2013(22) = "Jump"
        tb_abilities_2013(23) = "Injury"
        tb_abilities_2013(24) = "ATK Awareness"
        tb_abilities_2013(25) = "DEF Awareness"
        tb_abilities_2013(26) = "Form"
        tb_abilities_2013(27) = "Tenacity"
        tb_abilities_2013(28) = "Teamwork"
    End Sub

    ''' <summary>
    ''' 14 codes fill indices 0..13 of tb_pos_2013 exactly. The order fixes which index maps to
    ''' which code.
    ''' </summary>
    Public Sub Charger_Positions_2013()
        tb_pos_2013(0) = "GK"
        tb_pos_2013(1) = "SW"
        tb_pos_2013(2) = "CB"
        tb_pos_2013(3) = "LB"
        tb_pos_2013(4) = "RB"
        tb_pos_2013(5) = "DMF"
        tb_pos_2013(6) = "CMF"
        tb_pos_2013(7) = "LMF"
        tb_pos_2013(8) = "RMF"
        tb_pos_2013(9) = "AMF"
        tb_pos_2013(10) = "LWF"
        tb_pos_2013(11) = "RWF"
        tb_pos_2013(12) = "SS"
        tb_pos_2013(13) = "CF"
    End Sub

    ''' <summary>
    ''' Reads a 16-bit value at offset 788 of a loaded save. Only 0, 100, 200, 300 and 400 are
    ''' recognised, mapped to "0.00" through "4.00". Any other value returns an empty string, so
    ''' callers must expect "".
    ''' </summary>
    Public Function Get_DLC_Version_OF2013(ByVal source() As Byte) As String
        Dim b As String = ""
        ' BitConverter reads in the machine's byte order, which is little-endian on Windows
        ' x86/x64. For example, the bytes &H64 &H00 give 100, which becomes "1.00". A null source
        ' throws ArgumentNullException, and a source shorter than 790 bytes throws.
        Dim e As UShort = BitConverter.ToUInt16(source, 788)
        ' Only five exact values are checked, and each result is written out per case rather than
        ' computed. So 300, stored as the bytes &H2C &H01, gives "3.00", while 500 or 150 leave b
        ' as it started.
        If e = 0 Then
            b = "0.00"
        ElseIf e = 100 Then
            b = "1.00"
        ElseIf e = 200 Then
            b = "2.00"
        ElseIf e = 300 Then
            b = "3.00"
        ElseIf e = 400 Then
            b = "4.00"
        End If
        Return b
    End Function

    ''' <summary>
    ''' Reads one byte at offset 800. Values 100 through 104 map to "1.00" through "1.04", and
    ''' anything else returns "". A source shorter than 801 bytes throws IndexOutOfRangeException.
    ''' </summary>
    Public Function Get_Game_Version_OF2013(ByVal source() As Byte) As String
        Dim b As String = ""
        ' Unlike the extra-content field, this field is a single byte, so it can only hold 0..255.
        ' For example, 103 gives "1.03".
        Select Case source(800)
            ' Each case maps to "1.0" followed by the value minus 100: 104 - 100 = 4 gives "1.04".
            ' Byte values 0..99 and 105..255 match no case.
            Case 100
                b = "1.00"
            Case 101
                b = "1.01"
            Case 102
                b = "1.02"
            Case 103
                b = "1.03"
            Case 104
                b = "1.04"
        End Select
        Return b
    End Function

End Module

' Holds the shared state for PES 2008 option files. This covers default file and folder names, the
' registry key and the exact file length the loader accepts. It also covers capacity and count
' figures, the byte offsets and record lengths of each block, and the jagged byte arrays that hold
' one copy per record once a file is read. Team-index ranges, paths to the cfg files beside the
' executable and two name tables complete it. Get_Version_OF2008 reads a version byte from a
' loaded buffer, while Charger_Skills_2008 and LireNationalites_2008 must run before tb50 and
' tbNationalite_2008 hold any text.
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports Bass.Net
Module Parametres_2008
#Region "Variables"
    Public OF_Folder_2008 As String
    Public Original_Game_Exe_Name_2008 As String = "pes2008.exe"
    Public Original_OF_Name_2008 As String = "PES2008_EDIT01.bin"
    Public Original_OF_Folder_2008 As String = "\KONAMI\Pro Evolution Soccer 2008\save\"

    Public Settings_exe_name_2008 As String
    Public Game_exe_name_2008 As String
    Public Path_OF2008 As String

    Public Original_Game_Version_2008 As String = "PES2008"
    Public PES_Key_Registry_2008 As String = "SOFTWARE\KONAMI\PES2008"
    Public PEES_Backup_Name_2008 As String = "PEES2008_Backups\"
    ''' <summary>
    ''' Charger_OF2008 compares the file size against this value and refuses any file that differs
    ''' by even one byte; 1223404 is &amp;H12AAEC.
    ''' </summary>
    Public OF2008_Lenght As Integer = 1223404
    ''' <summary>
    ''' Sets players_OF2008 to 8160 slots, 0 to 8159; the player reader fills only the first 5459.
    ''' </summary>
    Public NB_Max_Players_OF2008 As Integer = 8160
    ''' <summary>
    ''' The per-team arrays below take their bounds from this value, giving 400 slots, 0 to 399; the
    ''' team reader fills 225 of them.
    ''' </summary>
    Public NB_Max_Teams_OF2008 As Integer = 400
    Public NB_Teams_OF2008 As Integer = 341
    Public NB_Stadiums_OF2008 As Integer = 45
    Public NB_Edited_Stadiums_OF2008 As Integer = 45
    Public NB_Leagues_OF2008 As Integer = 19
    Public NB_Logos_OF2008 As Integer = 40
    Public NB_Nationalities_OF2008 As Integer = 252
    Public NB_Chants_OF2008 As Integer = 131
    Public NB_Players_OF2008 As Integer

    ''' <summary>
    ''' &amp;H120 = 288, where Read_data_players_OF2008 starts reading player records.
    ''' </summary>
    Public Offset_OF_Players_2008 As Integer = &H120
    Public Offset_OF_Rosters_Numbers_2008 As Integer = &HE0040
    ''' <summary>
    ''' The roster starts 4 bytes in, the width given by Data_IDTeam_Rosters_Numbers_Lenght_2008:
    ''' &amp;HE0040 + 4 = &amp;HE0044.
    ''' </summary>
    Public Offset_OF_Rosters_2008 As Integer = Offset_OF_Rosters_Numbers_2008 + 4
    ''' <summary>
    ''' &amp;HE0044 + &amp;H80 = &amp;HE00C4, right after the 128-byte roster.
    ''' </summary>
    Public Offset_OF_Numbers_2008 As Integer = Offset_OF_Rosters_2008 + &H80
    Public Offset_OF_Kits_2008 As Integer = &HE8CE0
    Public Offset_OF_Formations_2008 As Integer = &H1044E0
    Public Offset_OF_TeamsNames_2008 As Integer = &H11F290
    Public Offset_Stadiums_OF_2008 As Integer = &H314C60
    Public Offset_Leagues_OF_2008 As Integer = &H315E90
    Public Offset_Logos_OF_2008 As Integer = &H3168C0
    Public Offset_OF_Chants_2008 As Integer = &H4F6950

    Public Data_Players_Lenght_2008 As Integer = &HDC
    ''' <summary>
    ''' &amp;HA4 = 164 = 4 + &amp;H80 + &amp;H20. These are the leading 4 bytes, the 128-byte roster
    ''' and the 32-byte numbers, which matches Offset_OF_Numbers_2008 sitting 4 + 128 bytes into the
    ''' block.
    ''' </summary>
    Public Data_Rosters_Numbers_Lenght_2008 As Integer = &HA4
    Public Data_IDTeam_Rosters_Numbers_Lenght_2008 As Integer = 4
    Public Data_Rosters_Lenght_2008 As Integer = &H80
    Public Data_Numbers_Lenght_2008 As Integer = &H20
    Public Data_Kits_Lenght_2008 As Integer = &H184
    Public Data_Formations_Lenght_2008 As Integer = &H768
    ''' <summary>
    ''' &amp;H94 = 148 bytes per team record. Read_data_Teams_OF2008 uses it both as the stride
    ''' between records and as the copy length, and its last field, the Int32 at &amp;H90, ends
    ''' exactly on byte 148.
    ''' </summary>
    Public Data_TeamNames_Lenght_2008 As Integer = &H94
    Public Data_Stadiums_Lenght_2008 As Integer = &HC2
    Public Data_Leagues_Lenght_2008 As Integer = &H99
    Public Data_Logos_Lenght_2008 As Integer = &HC000
    Public Data_Chants_Lenght_2008 As Integer = &H8C

    ''' <summary>
    ''' Module fields initialise in the order written, so these bounds read the NB_Max_* values
    ''' above. Declared before them, the counts would still be 0 and each array would get zero
    ''' length. Each element is Nothing until a reader assigns it a fresh array.
    ''' </summary>
    Public players_OF2008(NB_Max_Players_OF2008 - 1)() As Byte
    Public nations_OF2008(NB_Max_Teams_OF2008 - 1)() As Byte
    Public nationsDB_OF2008(NB_Max_Teams_OF2008 - 1)() As Byte
    Public rosters_OF2008(NB_Max_Teams_OF2008 - 1)() As Byte
    Public numbers_OF2008(NB_Max_Teams_OF2008 - 1)() As Byte
    Public rosters_numbers_OF2008(NB_Max_Teams_OF2008 - 1)() As Byte
    Public formation_OF2008(NB_Max_Teams_OF2008 - 1)() As Byte
    Public kits_OF2008(NB_Max_Teams_OF2008 - 1)() As Byte
    Public other_OF2008(NB_Max_Teams_OF2008 - 1)() As Byte
    Public Teams_Location_OF2008(NB_Max_Teams_OF2008 - 1)() As Byte
    ''' <summary>
    ''' A fixed upper bound of 100 gives 101 slots; callnames_OF2008 below has 2001.
    ''' </summary>
    Public ligues_OF2008(100)() As Byte
    Public stadiums_OF2008(100)() As Byte
    Public stadiumsDB_OF2008(100)() As Byte
    Public boots_OF2008(100)() As Byte
    Public balls_OF2008(100)() As Byte
    ''' <summary>
    ''' Sized from NB_Nationalities_OF2008, giving 252 slots, 0 to 251.
    ''' </summary>
    Public nationalities_OF2008(NB_Nationalities_OF2008 - 1)() As Byte
    Public callnames_OF2008(2000)() As Byte
    Public Players_Data_OF2008 As Byte()
    Public Teams_Data_OF2008 As Byte()
    Public Rosters_Numbers_Data_OF2008 As Byte()
    Public Chants_Data_OF2008 As Byte()
    Public Flags_Data_OF2008 As Byte()
    Public Teams_Names_DB_Data_OF2008 As Byte()
    Public Kits_Data_OF2008 As Byte()
    Public Formations_Data_OF2008 As Byte()

    ''' <summary>
    ''' Team index ranges, inclusive: national teams end at 80, classics are 81 to 87 (7 teams),
    ''' clubs 88 to 258 (171 teams) and extra clubs 310 to 349 (40 teams). That leaves 259 to 309
    ''' outside every range named here.
    ''' </summary>
    Public Last_National_Team_2008 As Integer = 80
    Public First_Classic_2008 As Integer = 81
    Public Last_Classic_2008 As Integer = 87
    Public First_Club_2008 As Integer = 88
    Public Last_Club_2008 As Integer = 258
    Public First_Extra_Club_2008 As Integer = 310
    Public Last_Extra_Club_2008 As Integer = 310 + 39
#End Region

#Region "Config files paths"
    ''' <summary>
    ''' These paths are built once, when the module is first used, from the folder of the running
    ''' executable, so a program started from &lt;startup&gt; reads
    ''' &lt;startup&gt;\cfg\PES2008_Nationalities.cfg.
    ''' </summary>
    Public Path_Nationalities_2008_cfg As String = Application.StartupPath & "\cfg\PES2008_Nationalities.cfg"
    Public Path_Logos_2008_cfg As String = Application.StartupPath & "\cfg\PES2008_Logos.cfg"
    Public Path_Boots_2008_cfg As String = Application.StartupPath & "\cfg\PES2008_Boots.cfg"
    Public Path_Faces_2008_cfg As String = Application.StartupPath & "\cfg\PES2008_Faces.cfg"
    Public Path_Extra_Faces_2008_cfg As String = Application.StartupPath & "\cfg\PES2008_Extra_Faces.cfg"

#End Region

#Region "Tables 2008"
    ''' <summary>
    ''' Index 0 to 56 gives 57 slots; Charger_Skills_2008 writes 0 to 55, so slot 56 stays Nothing,
    ''' and the whole table is empty until that Sub runs.
    ''' </summary>
    Public tb50(56) As String
    ''' <summary>
    ''' 106 slots, 0 to 105, all written by LireNationalites_2008; every entry is Nothing before
    ''' that call.
    ''' </summary>
    Public tbNationalite_2008(105) As String
#End Region

#Region "Versions fichier original 2008"
    ''' <summary>
    ''' Retourne le numéro de version du fichier Option Files 2008
    ''' </summary>
    ''' <param name="source">tableau de données du fichier Option Files 2008</param>
    ''' <returns>Version du fichier OF 2008</returns>
    ''' <remarks></remarks>
    Public Function Get_Version_OF2008(ByVal source() As Byte) As String
        ' Callers get this empty default for any byte not listed below, including 1 and everything
        ' from 9 to 255.
        Get_Version_OF2008 = ""
        ' Byte 396 (&H18C) of the buffer holds the version, so the buffer needs at least 397 bytes
        ' or the index throws IndexOutOfRangeException. Apart from 0, each listed value n gives
        ' "1." followed by n and 0, so 5 gives "1.50".
        Select Case source(396)

            Case 0

                Get_Version_OF2008 = "1.00"

            Case 2

                Get_Version_OF2008 = "1.20"

            Case 3
                Get_Version_OF2008 = "1.30"

            Case 4

                Get_Version_OF2008 = "1.40"
            Case 5

                Get_Version_OF2008 = "1.50"
            Case 6

                Get_Version_OF2008 = "1.60"
            Case 7

                Get_Version_OF2008 = "1.70"
            Case 8

                Get_Version_OF2008 = "1.80"

        End Select


    End Function
#End Region

#Region "Charger Skills 2008"
    Sub Charger_Skills_2008()
        ' The index is the position in this list: 0 to 2 hold the C01 styles, 3 to 23 hold S01 to
        ' S21, 24 to 44 hold P01 to P21, and 45 to 55 hold the unprefixed abilities. Calling again
        ' rewrites the same slots with the same text.
        tb50(0) = "C01 Attack Minded"
        tb50(1) = "C01 Balanced"
        tb50(2) = "C01 Defence Minded"
        tb50(3) = "S01 Reaction"
        tb50(4) = "S02 Passer"
        tb50(5) = "S03 1-on-1 Finish"
        tb50(6) = "S04 PK Taker"
        tb50(7) = "S05 1-Touch Play"
        tb50(8) = "S06 Outside Curve"
        tb50(9) = "S07 Man Marking"
        tb50(10) = "S08 Slide Tackle"
        tb50(11) = "S09 Covering"
        tb50(12) = "S10 DF Leader"
        tb50(13) = "S11 Penalty Saver"
        tb50(14) = "S12 1on1 Keeper"
        tb50(15) = "S13 Long Throw"

        tb50(16) = "S14 Quick Turn"
        tb50(17) = "S15 Marseille Roulette"
        tb50(18) = "S16 One Footed Roulette"
        tb50(19) = "S17 Elastico"
        tb50(20) = "S18 Cross Over Turn"
        tb50(21) = "S19 Quick Scissors Dribble"
        tb50(22) = "S20 Scooping"
        tb50(23) = "S21 Super-Sub"
        tb50(24) = "P01 Overlapping Run"

        tb50(25) = "P02 Deep Cover"
        tb50(26) = "P03 Classic N°10"
        tb50(27) = "P04 Anchor Man"
        tb50(28) = "P05 Trickster"
        tb50(29) = "P06 Speed Merchant"
        tb50(30) = "P07 Mazing Run"
        tb50(31) = "P08 Pinpoint Pass"
        tb50(32) = "P09 Early Cross"
        tb50(33) = "P10 Box To Box"
        tb50(34) = "P11 Cut Back Pass"
        tb50(35) = "P12 Incisive Run"
        tb50(36) = "P13 Long Ranger"
        tb50(37) = "P14 Enforcer"
        tb50(38) = "P15 Goal Poacher"
        tb50(39) = "P16 Dummy Runner"
        tb50(40) = "P17 Free Roaming"
        tb50(41) = "P18 Extra Attacker"
        tb50(42) = "P19 Chasing Back"
        tb50(43) = "P20 Talisman"
        tb50(44) = "P21 Fox In The Box"

        tb50(45) = "Dribbling"
        tb50(46) = "Tactical Dribbling"
        tb50(47) = "Positionning"
        tb50(48) = "Playmaking"
        tb50(49) = "Scoring"
        tb50(50) = "Post Player"
        tb50(51) = "DF Positionning"
        tb50(52) = "Shooting From Distance"
        tb50(53) = "Side"
        tb50(54) = "Centre"
        tb50(55) = "Special Curling Chip-Shot"

    End Sub
#End Region

#Region "Charger Nationalités 2008"
    ''' <summary>
    ''' Lecture des nationalités
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub LireNationalites_2008()

        ' Each name's index is its place in this list, so inserting an entry shifts every later
        ' index; 105 holds NATION FREE, the last slot.
        tbNationalite_2008(0) = "AUSTRIA"
        tbNationalite_2008(1) = "BELGIUM"
        tbNationalite_2008(2) = "BULGARIA"
        tbNationalite_2008(3) = "CROATIA"
        tbNationalite_2008(4) = "CZECH"
        tbNationalite_2008(5) = "DENMARK"
        tbNationalite_2008(6) = "ENGLAND"
        tbNationalite_2008(7) = "FINLAND"
        tbNationalite_2008(8) = "FRANCE"
        tbNationalite_2008(9) = "GERMANY"
        tbNationalite_2008(10) = "GREECE"
        tbNationalite_2008(11) = "HUNGARY"
        tbNationalite_2008(12) = "IRELAND"
        tbNationalite_2008(13) = "ISRAEL"
        tbNationalite_2008(14) = "ITALY"
        tbNationalite_2008(15) = "NETHERLANDS"
        tbNationalite_2008(16) = "NORTHERN IRELAND"

        tbNationalite_2008(17) = "NORWAY"
        tbNationalite_2008(18) = "POLAND"
        tbNationalite_2008(19) = "PORTUGAL"
        tbNationalite_2008(20) = "ROMANIA"
        tbNationalite_2008(21) = "RUSSIA"
        tbNationalite_2008(22) = "SCOTLAND"
        tbNationalite_2008(23) = "SERBIA"
        tbNationalite_2008(24) = "SLOVAKIA"
        tbNationalite_2008(25) = "SLOVENIA"
        tbNationalite_2008(26) = "SPAIN"
        tbNationalite_2008(27) = "SWEDEN"
        tbNationalite_2008(28) = "SWITZERLAND"
        tbNationalite_2008(29) = "TURKEY"
        tbNationalite_2008(30) = "UKRAINE"
        tbNationalite_2008(31) = "WALES"
        tbNationalite_2008(32) = "ANGOLA"
        tbNationalite_2008(33) = "CAMEROON"
        tbNationalite_2008(34) = "COTE D'IVOIRE"
        tbNationalite_2008(35) = "GHANA"
        tbNationalite_2008(36) = "NIGERIA"
        tbNationalite_2008(37) = "SOUTH AFRICA"

        tbNationalite_2008(38) = "TOGO"
        tbNationalite_2008(39) = "TUNISIA"
        tbNationalite_2008(40) = "COSTA RICA"
        tbNationalite_2008(41) = "MEXICO"
        tbNationalite_2008(42) = "TRINIDAD AND TOBAGO"
        tbNationalite_2008(43) = "UNITED STATES"
        tbNationalite_2008(44) = "ARGENTINA"
        tbNationalite_2008(45) = "BRAZIL"
        tbNationalite_2008(46) = "CHILE"
        tbNationalite_2008(47) = "COLOMBIA"
        tbNationalite_2008(48) = "ECUADOR"
        tbNationalite_2008(49) = "PARAGUAY"
        tbNationalite_2008(50) = "PERU"
        tbNationalite_2008(51) = "URUGUAY"
        tbNationalite_2008(52) = "AUSTRALIA"
        tbNationalite_2008(53) = "IRAN"
        tbNationalite_2008(54) = "JAPAN"
        tbNationalite_2008(55) = "SAUDI ARABIA"
        tbNationalite_2008(56) = "SOUTH KOREA"
        tbNationalite_2008(57) = "ALBANIA"
        tbNationalite_2008(58) = "ARMENIA"
        tbNationalite_2008(59) = "AZERBAIJAN"
        tbNationalite_2008(60) = "BELARUS"
        tbNationalite_2008(61) = "BOSNIA AND HERZEGOVINA"
        tbNationalite_2008(62) = "CYPRUS"
        tbNationalite_2008(63) = "ESTONIA"
        tbNationalite_2008(64) = "FAROE ISLANDS"
        tbNationalite_2008(65) = "GEORGIA"
        tbNationalite_2008(66) = "ICELAND"
        tbNationalite_2008(67) = "LIECHTENSTEIN"
        tbNationalite_2008(68) = "LUXEMBOURG"
        tbNationalite_2008(69) = "MACEDONIA"
        tbNationalite_2008(70) = "MOLDOVA"
        tbNationalite_2008(71) = "MONTENEGRO"

        tbNationalite_2008(72) = "ALGERIA"
        tbNationalite_2008(73) = "BENIN"
        tbNationalite_2008(74) = "BURKINA FASO"
        tbNationalite_2008(75) = "BURUNDI"
        tbNationalite_2008(76) = "CAPE VERDE"
        tbNationalite_2008(77) = "CONGO"
        tbNationalite_2008(78) = "DR CONGO"
        tbNationalite_2008(79) = "EGYPT"
        tbNationalite_2008(80) = "EQUATORIAL GUINEA"
        tbNationalite_2008(81) = "GABON"
        tbNationalite_2008(82) = "GAMBIA"
        tbNationalite_2008(83) = "GUINEA"
        tbNationalite_2008(84) = "KENYA"
        tbNationalite_2008(85) = "LIBERIA"
        tbNationalite_2008(86) = "MALI"
        tbNationalite_2008(87) = "MOROCCO"
        tbNationalite_2008(88) = "RWANDA"
        tbNationalite_2008(89) = "SENEGAL"
        tbNationalite_2008(90) = "SIERRA LEONE"
        tbNationalite_2008(91) = "ZAMBIA"
        tbNationalite_2008(92) = "ZIMBABWE"

        tbNationalite_2008(93) = "CANADA"
        tbNationalite_2008(94) = "GRENADA"
        tbNationalite_2008(95) = "HONDURAS"
        tbNationalite_2008(96) = "JAMAICA"
        tbNationalite_2008(97) = "MARTINIQUE"
        tbNationalite_2008(98) = "NETHERLANDS ANTILLES"
        tbNationalite_2008(99) = "VENEZUELA"

        tbNationalite_2008(100) = "CHINA"
        tbNationalite_2008(101) = "OMAN"
        tbNationalite_2008(102) = "QATAR"
        tbNationalite_2008(103) = "UZBEKISTAN"

        tbNationalite_2008(104) = "NEW ZEALAND"
        tbNationalite_2008(105) = "NATION FREE"

    End Sub
#End Region

End Module

' Rebuilds the main form's 2013 team table from the save bytes in src, adding one row per slot
' from 0 to NB_Max_Teams_OF_2013 - 1. Three fixed-stride regions are sliced for each slot:
' team-name records, chant records and home-ground name records. Each slice is loaded into a
' shared parser object (team13, other13, team_stadium_name13), and that object's properties are
' then copied into the row. Order_Base numbering depends on EDIT_MODE, Table_ID_Teams_2013,
' NB_Teams_DB_2013 and Find_Index_IDTeam2, so these must be ready before this runs. Kit, location
' and identifier columns that this data does not supply get zero, False or empty text.
Imports PES2013Lib.Form_Main_Teams
Imports ComponentFactory.Krypton.Toolkit
Imports PES2013Lib.Team_Colors
Imports PES2013Lib.Team_Graphics
Imports PES2013Lib.Club
Imports PES2013Lib.StatsClub
Imports PES2013Lib.Webmaster
Imports System


Partial Public Class Teams_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works as a full reload: the table is emptied first, so calling it again replaces the rows
    ''' instead of appending duplicates.
    ''' </summary>
    Sub Lire_Teamname_OF()
        Parametres_Generaux.Main_Form.Table_Teams_2013.Clear()
        ' The team-name block is copied out of src in one piece so each record can be sliced at a
        ' fixed stride of Data_TeamNames_Lenght_2013 bytes. src must extend at least this many
        ' bytes past Offset_OF_TeamsNames_2013, or BlockCopy throws.
        Teams_Data_OF2013 = New Byte((NB_Max_Teams_OF_2013 * Data_TeamNames_Lenght_2013) - 1) {}
        Buffer.BlockCopy(src, Offset_OF_TeamsNames_2013, Teams_Data_OF2013, 0, Teams_Data_OF2013.Length)
        ' The chant block is 152 bytes shorter than a full stride per slot. Each team below takes
        ' only the first 4 bytes of its own stride.
        Chants_Data_OF2013 = New Byte(((NB_Max_Teams_OF_2013 * Data_Chants_Lenght_2013) - 152) - 1) {}
        Buffer.BlockCopy(src, Offset_OF_Chants_2013, Chants_Data_OF2013, 0, Chants_Data_OF2013.Length)
        ' Counter is the next Order_Base handed to a team whose ID Find_Index_IDTeam2 does not
        ' know, so unknown teams are numbered after the known ones. For example, in DB_MODE with
        ' 300 rows in Table_ID_Teams_2013, the first unknown team gets 300 and the next gets 301.
        ' An EDIT_MODE matching none of the cases leaves Counter at 0.
        Dim Counter = 0
        Select Case Parametres_Generaux.EDIT_MODE
            Case "DB_MODE"
                Counter = Parametres_Generaux.Main_Form.Table_ID_Teams_2013.Rows.Count
            Case "KITSERVER_MODE"
                Counter = Parametres_Generaux.Main_Form.Table_ID_Teams_2013.Rows.Count
            Case "OF_KITSERVER_MODE"
                Counter = NB_Teams_DB_2013
            Case "OF_MODE"
                Counter = NB_Teams_DB_2013
        End Select
        ' Slot i uses the same index for all three regions, so a team's name record, chant and
        ' stadium name must sit at the same position in their blocks.
        For i = 0 To NB_Max_Teams_OF_2013 - 1
            nations_OF2013(i) = New Byte(Data_TeamNames_Lenght_2013 - 1) {}
            Buffer.BlockCopy(Teams_Data_OF2013, Data_TeamNames_Lenght_2013 * i, nations_OF2013(i), 0, Data_TeamNames_Lenght_2013)
            ' team13 is one object reused for every slot; it is pointed at this slot's record
            ' before any of its properties are read into the row.
            team13.teamData = nations_OF2013(i)
            other_OF2013(i) = New Byte(3) {} 'chant
            ' Copies 4 bytes starting at this slot's chant stride.
            Buffer.BlockCopy(Chants_Data_OF2013, Data_Chants_Lenght_2013 * i, other_OF2013(i), 0, 4)
            other13.OtherData = other_OF2013(i)
            Team_Stadium_Name_OF2013(i) = New Byte((Data_Team_Stadium_Name_Lenght_2013 - 1)) {} 'Stadiums Names
            ' Stadium names are read straight from src at their own offset and stride, with no
            ' intermediate block copy.
            Buffer.BlockCopy(src, Offset_OF_HomeGrounds_Names_2013 + (Data_Team_Stadium_Name_Lenght_2013 * i), Team_Stadium_Name_OF2013(i), 0, Data_Team_Stadium_Name_Lenght_2013)
            team_stadium_name13.team_Stadium_Name_Data = Team_Stadium_Name_OF2013(i) 'Stadiums Names
            row = Parametres_Generaux.Main_Form.Table_Teams_2013.NewRow
            ' Index keeps the slot position i, which ties the row back to the byte offsets used
            ' above.
            row.Item("Index") = i
            row.Item("ID") = team13.IDTeam
            ' An empty result means the ID was not found, so the running Counter supplies the
            ' order and then moves on. Otherwise the lookup is made a second time and its value is
            ' stored.
            If Find_Index_IDTeam2(team13.IDTeam) = "" Then
                row.Item("Order_Base") = Counter
                Counter = Counter + 1
            Else
                row.Item("Order_Base") = Find_Index_IDTeam2(team13.IDTeam)
            End If
            row.Item("TeamName1") = team13.TeamName
            row.Item("TeamName_French") = team13.TeamName_French
            row.Item("TeamName_German") = team13.TeamName_German
            row.Item("TeamName_Italian") = team13.TeamName_Italian
            row.Item("TeamName_Spanish") = team13.TeamName_Spanish
            row.Item("TeamName_Japanese") = team13.TeamName_Japanese
            row.Item("TeamName_Korean") = team13.TeamName_Korean
            row.Item("TeamName_Chinese") = team13.TeamName_Chinese
            row.Item("TeamName_USA") = team13.TeamName_USA
            row.Item("TeamName_Polish") = team13.TeamName_Polish
            row.Item("TeamName_Portugues") = team13.TeamName_Portugues
            row.Item("TeamName_Mexican") = team13.TeamName_Mexican
            row.Item("TeamName_Russian") = team13.TeamName_Russian
            row.Item("TeamName_Greek") = team13.TeamName_Greek
            row.Item("TeamName_Swedish") = team13.TeamName_Swedish
            row.Item("TeamName_Dutch") = team13.TeamName_Dutch
            row.Item("TeamName_Brasilian") = team13.TeamName_Brasilian
            row.Item("TeamName_Turkish") = team13.TeamName_Turkish
            row.Item("TeamName_Unk") = team13.TeamName_Unk
            row.Item("TeamName_Arabic") = team13.TeamName_Arabic
            row.Item("TeamAbrev") = team13.TeamAbrev
            row.Item("Stadium") = team13.Stadium
            'kits
            row.Item("HomeStadium") = ""
            ' Stadium details, ball, kit locations and activation flags are not in the bytes read
            ' here, so they start empty or 0.
            row.Item("Built") = "" 'StadiumBuilt
            row.Item("Capacity") = "" 'StadiumCapacity
            row.Item("City") = "" 'StadiumCity
            row.Item("HomeBall") = "" 'HomeBall
            row.Item("GKHomeLoc") = 0 'GK_HomeLocation
            row.Item("GKAwayLoc") = 0 'GK_AwayLocation
            row.Item("PlHomeLoc") = 0 'HomeLocation
            row.Item("PlAwayLoc") = 0 'AwayLocation
            row.Item("ActivGKHome") = 0 'Activ_GK_Home
            row.Item("ActivGKAway") = 0 'Activ_GK_Away
            row.Item("ActivPlHome") = 0 'Activ_Home
            row.Item("ActivPlAway") = 0 'Activ_Away
            ' Color1 is stored as text and also split into red, green and blue columns below.
            row.Item("Color1") = team13.Color1.ToString
            ' The returned array is read as red, green, blue in positions 0, 1, 2.
            Dim rgb01() As Integer = LireColor(team13.Color1.ToString)
            row.Item("Red_1") = rgb01(0)
            row.Item("Green_1") = rgb01(1)
            row.Item("Blue_1") = rgb01(2)
            ' Offset_Banner is 4 when at least two channels equal 255 and 18 otherwise. For
            ' example, (255, 255, 0) passes the third test and gives 4, white passes the first
            ' test, and (255, 0, 0) passes none and gives 18.
            If rgb01(1) = 255 And rgb01(2) = 255 Then
                row.Item("Offset_Banner") = 4
            ElseIf rgb01(0) = 255 And rgb01(2) = 255 Then
                row.Item("Offset_Banner") = 4
            ElseIf rgb01(0) = 255 And rgb01(1) = 255 Then
                row.Item("Offset_Banner") = 4
            ElseIf rgb01(0) = 255 And rgb01(1) = 255 And rgb01(2) = 255 Then
                row.Item("Offset_Banner") = 4
            Else
                row.Item("Offset_Banner") = 18
            End If
            ' Color2 and Color3 are kept as text only, with no channel columns or banner offset.
            row.Item("Color2") = team13.Color2.ToString
            row.Item("Color3") = team13.Color3.ToString
            ' ActivChant comes from the team record, while the chant value itself comes from the
            ' separate 4-byte chant slice.
            row.Item("ActivChant") = team13.ActivChant
            row.Item("Chants") = other13.Chant
            ' Flag, slot, kit, roster, activation and formation identifiers are not read here and
            ' start at 0; IDLogo and ID3 do come from the team record.
            row.Item("Flags") = 0 'Flags
            row.Item("SlotFlag") = 0 'SlotFlag
            row.Item("ID_Kits") = 0 'ID_Kits
            row.Item("ID_Rosters") = 0 'ID_Rosters
            row.Item("ActivID1") = 0 'Activ_ID1
            row.Item("ActivID22") = 0 'Activ_ID2
            row.Item("IDLogo") = team13.IDLogo
            row.Item("ID3") = team13.ID3
            row.Item("ID_Formation") = 0 'ID_Formation
            ' The same set of kit columns follows four times, for goalkeeper home, player home,
            ' goalkeeper away and player away, all set to 0 or False. The short hex notes beside
            ' some of them are kept as written.
            row.Item("GKHome3DModel") = 0 '_0x00
            row.Item("GKHomeCollar") = 0 '_0x04
            row.Item("GKHomeFlag") = False '_0x20
            row.Item("GKHomeBackNameLoc") = 0 '_0x08
            row.Item("GKHomeNameShape") = 0 '_0x08
            row.Item("GKHomeShortNumPos") = 0 '_0x09
            row.Item("GKHomeFrontNumPos") = 0 '_0x09
            row.Item("GKHomeShirtColor") = 0
            row.Item("GKHomeShortColor") = 0
            row.Item("GKHomeSocksColor") = 0
            row.Item("GKHomeSecondShirtColor") = 0
            row.Item("GKHomeSleeve") = 0
            row.Item("GKHomeBack_Num_Pos_LR") = 0
            row.Item("GKHomeBack_Num_Size") = 0
            row.Item("GKHomeFront_Num_Size") = 0
            row.Item("GKHomeFront_Num_Pos_UD") = 0
            row.Item("GKHomeFront_Num_Pos_LR") = 0
            row.Item("GKHomeShort_Num_Size") = 0
            row.Item("GKHomeShort_Num_Pos_LR") = 0
            row.Item("GKHomeShort_Num_Pos_UD") = 0
            row.Item("GKHome_Font_Pos") = 0
            row.Item("GKHome_Font_Size") = 0
            row.Item("GKHome_Tecfit") = False
            row.Item("GKHome_Icon_Form") = 0
            row.Item("GKHome_Long_Sleeve_Badge_Left_Pos") = 0
            row.Item("GKHome_Short_Sleeve_Badge_Left_Pos") = 0
            row.Item("GKHome_Long_Sleeve_Badge_Right_Pos") = 0
            row.Item("GKHome_Short_Sleeve_Badge_Right_Pos") = 0
            row.Item("PlHome3DModel") = 0 '_0x00
            row.Item("PlHomeCollar") = 0 '_0x04
            row.Item("PlHomeFlag") = False '_0x20
            row.Item("PlHomeBackNameLoc") = 0 '_0x08
            row.Item("PlHomeNameShape") = 0         '_0x08
            row.Item("PlHomeShortNumPos") = 0        '_0x09
            row.Item("PlHomeFrontNumPos") = 0        '_0x09
            row.Item("PlHomeShirtColor") = 0
            row.Item("PlHomeShortColor") = 0
            row.Item("PlHomeSocksColor") = 0
            row.Item("PlHomeSecondShirtColor") = 0
            row.Item("PlHomeSleeve") = 0
            row.Item("PlHomeBack_Num_Pos_LR") = 0
            row.Item("PlHomeBack_Num_Size") = 0
            row.Item("PlHomeFront_Num_Size") = 0
            row.Item("PlHomeFront_Num_Pos_UD") = 0
            row.Item("PlHomeFront_Num_Pos_LR") = 0
            row.Item("PlHomeShort_Num_Size") = 0
            row.Item("PlHomeShort_Num_Pos_LR") = 0
            row.Item("PlHomeShort_Num_Pos_UD") = 0
            row.Item("PlHome_Font_Pos") = 0
            row.Item("PlHome_Font_Size") = 0
            row.Item("PlHome_Tecfit") = False
            row.Item("PlHome_Icon_Form") = 0
            row.Item("PlHome_Long_Sleeve_Badge_Left_Pos") = 0
            row.Item("PlHome_Short_Sleeve_Badge_Left_Pos") = 0
            row.Item("PlHome_Long_Sleeve_Badge_Right_Pos") = 0
            row.Item("PlHome_Short_Sleeve_Badge_Right_Pos") = 0
            row.Item("GKAway3DModel") = 0 '_0x00
            row.Item("GKAwayCollar") = 0 '_0x04
            row.Item("GKAwayFlag") = False '_0x20
            row.Item("GKAwayBackNameLoc") = 0 '_0x08
            row.Item("GKAwayNameShape") = 0 '_0x08
            row.Item("GKAwayShortNumPos") = 0   '_0x09
            row.Item("GKAwayFrontNumPos") = 0    '_0x09
            row.Item("GKAwayShirtColor") = 0
            row.Item("GKAwayShortColor") = 0
            row.Item("GKAwaySocksColor") = 0
            row.Item("GKAwaySecondShirtColor") = 0
            row.Item("GKAwaySleeve") = 0
            row.Item("GKAwayBack_Num_Pos_LR") = 0
            row.Item("GKAwayBack_Num_Size") = 0
            row.Item("GKAwayFront_Num_Size") = 0
            row.Item("GKAwayFront_Num_Pos_UD") = 0
            row.Item("GKAwayFront_Num_Pos_LR") = 0
            row.Item("GKAwayShort_Num_Size") = 0
            row.Item("GKAwayShort_Num_Pos_LR") = 0
            row.Item("GKAwayShort_Num_Pos_UD") = 0
            row.Item("GKAway_Font_Pos") = 0
            row.Item("GKAway_Font_Size") = 0
            row.Item("GKAway_Tecfit") = False
            row.Item("GKAway_Icon_Form") = 0
            row.Item("GKAway_Long_Sleeve_Badge_Left_Pos") = 0
            row.Item("GKAway_Short_Sleeve_Badge_Left_Pos") = 0
            row.Item("GKAway_Long_Sleeve_Badge_Right_Pos") = 0
            row.Item("GKAway_Short_Sleeve_Badge_Right_Pos") = 0
            row.Item("PlAway3DModel") = 0 '_0x00
            row.Item("PlAwayCollar") = 0 '_0x04
            row.Item("PlAwayFlag") = False '_0x20
            row.Item("PlAwayBackNameLoc") = 0 '_0x08
            row.Item("PlAwayNameShape") = 0        '_0x08
            row.Item("PlAwayShortNumPos") = 0   '_0x09
            row.Item("PlAwayFrontNumPos") = 0    '_0x09
            row.Item("PlAwayShirtColor") = 0
            row.Item("PlAwayShortColor") = 0
            row.Item("PlAwaySocksColor") = 0
            row.Item("PlAwaySecondShirtColor") = 0
            row.Item("PlAwaySleeve") = 0
            row.Item("PlAwayBack_Num_Pos_LR") = 0
            row.Item("PlAwayBack_Num_Size") = 0
            row.Item("PlAwayFront_Num_Size") = 0
            row.Item("PlAwayFront_Num_Pos_UD") = 0
            row.Item("PlAwayFront_Num_Pos_LR") = 0
            row.Item("PlAwayShort_Num_Size") = 0
            row.Item("PlAwayShort_Num_Pos_LR") = 0
            row.Item("PlAwayShort_Num_Pos_UD") = 0
            row.Item("PlAway_Font_Pos") = 0
            row.Item("PlAway_Font_Size") = 0
            row.Item("PlAway_Tecfit") = False
            row.Item("PlAway_Icon_Form") = 0
            row.Item("PlAway_Long_Sleeve_Badge_Left_Pos") = 0
            row.Item("PlAway_Short_Sleeve_Badge_Left_Pos") = 0
            row.Item("PlAway_Long_Sleeve_Badge_Right_Pos") = 0
            row.Item("PlAway_Short_Sleeve_Badge_Right_Pos") = 0
            ' The stadium name column comes from the home-ground slice, while Activ_Stadium_Name
            ' comes from the team record.
            row.Item("Team_Stadium_Name") = team_stadium_name13.Stadium_Name
            row.Item("Activ_Stadium_Name") = team13.Activ_Stadium_Name
            ' The row is added at the end of each pass, so the table holds one row per slot in
            ' slot order.
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows.Add(row)
        Next

        ' Written only after every slot has been added; an exception from any copy above skips
        ' this entry.
        MyLog.Write("Read Teams from OF", cLog.LEVEL._NORMAL)
    End Sub

End Class

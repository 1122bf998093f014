Partial Public Class Teams_2013_Form
    Inherits System.Windows.Forms.Form

#Region "Database"

    ''' <summary>
    ''' Table columns of a kit and the Kits13 properties they hold, in the order Lire_Kits_OF reads
    ''' them: the location, then the same 28 fields for the goalkeeper home, player home and
    ''' player away kits. Table_Teams_2013 and Table_CL_Kits_2013 use the same column names.
    ''' </summary>
    Friend Shared ReadOnly Kits_Fields As List(Of String()) = Kits_Columns()

    Private Shared Function Kits_Columns() As List(Of String())
        Dim Fields As New List(Of String()) From {New String() {"PlHomeLoc", "PlHomeLocation"}, New String() {"ActivPlHome", "ActivPlHome"}}
        Dim Names(,) As String = {{"3DModel", "3DModel"}, {"Collar", "Collar"}, {"Flag", "Flag"}, {"BackNameLoc", "BackNameLoc"}, _
            {"NameShape", "NameShape"}, {"ShortNumPos", "ShortNumLoc"}, {"FrontNumPos", "FrontNumLoc"}, {"ShirtColor", "_Shirt_Color"}, _
            {"ShortColor", "_Short_Color"}, {"SocksColor", "_Socks_Color"}, {"SecondShirtColor", "_Shirt_Second_Color"}, {"Sleeve", "Sleeve"}, _
            {"Back_Num_Pos_LR", "Back_Num_Pos_LR"}, {"Back_Num_Size", "Back_Num_Size"}, {"Front_Num_Size", "Front_Num_Size"}, _
            {"Front_Num_Pos_UD", "Front_Num_Pos_UD"}, {"Front_Num_Pos_LR", "Front_Num_Pos_LR"}, {"Short_Num_Size", "Short_Num_Size"}, _
            {"Short_Num_Pos_LR", "Short_Num_Pos_LR"}, {"Short_Num_Pos_UD", "Short_Num_Pos_UD"}, {"_Font_Pos", "_Font_Pos"}, _
            {"_Font_Size", "_Font_Size"}, {"_Tecfit", "_Tecfit"}, {"_Icon_Form", "_Icon_Formation"}, _
            {"_Long_Sleeve_Badge_Left_Pos", "_Long_Sleeve_Badge_Left_Pos"}, {"_Short_Sleeve_Badge_Left_Pos", "_Short_Sleeve_Badge_Left_Pos"}, _
            {"_Long_Sleeve_Badge_Right_Pos", "_Long_Sleeve_Badge_Right_Pos"}, {"_Short_Sleeve_Badge_Right_Pos", "_Short_Sleeve_Badge_Right_Pos"}}
        For Each Kit As String In {"GKHome", "PlHome", "PlAway"}
            For n As Integer = 0 To Names.GetLength(0) - 1
                Fields.Add(New String() {Kit & Names(n, 0), Kit & Names(n, 1)})
            Next
        Next
        Return Fields
    End Function

    ''' <summary>
    ''' The records of a database file are its block 0: the offset at 8 and the length at 12 of the
    ''' entry list. Returns a copy of the block and gives its offset, where the saves write it back.
    ''' </summary>
    Private Shared Function Lire_Block_0(ByVal Data() As Byte, ByRef Offset As Integer) As Byte()
        Offset = CInt(BitConverter.ToUInt32(Data, 8))
        Dim Block(CInt(BitConverter.ToUInt32(Data, 12)) - 1) As Byte
        Buffer.BlockCopy(Data, Offset, Block, 0, Block.Length)
        Return Block
    End Function

    ''' <summary>
    ''' Reads the team name records into nations_OF2013 and Table_Teams_2013, as Lire_Teamname_OF
    ''' does from the option file. The columns a name record doesn't hold start at 0 (kits are read
    ''' next by Lire_Kits_DB).
    ''' </summary>
    Sub Lire_Teamname_DB()
        Main_Form.Table_Teams_2013.Clear()
        Teams_Data_OF2013 = Lire_Block_0(Teams_Names_DB_dt04_Unz, Offset_DB_04_Teams_Names_2013)
        NB_Teams_Names_DB_2013 = Teams_Data_OF2013.Length \ Data_TeamNames_Lenght_2013
        ' Teams not in Table_ID_Teams_2013 are numbered after the teams it holds.
        Dim Counter As Integer = Main_Form.Table_ID_Teams_2013.Rows.Count

        For i As Integer = 0 To NB_Teams_Names_DB_2013 - 1
            nations_OF2013(i) = New Byte(Data_TeamNames_Lenght_2013 - 1) {}
            Buffer.BlockCopy(Teams_Data_OF2013, Data_TeamNames_Lenght_2013 * i, nations_OF2013(i), 0, Data_TeamNames_Lenght_2013)
            team13.teamData = nations_OF2013(i)

            Dim row As DataRow = Main_Form.Table_Teams_2013.NewRow
            For Each Column As DataColumn In Main_Form.Table_Teams_2013.Columns
                row(Column) = 0
            Next
            row("Index") = i
            row("ID") = team13.IDTeam
            If Find_Index_IDTeam2(team13.IDTeam) = "" Then
                row("Order_Base") = Counter
                Counter += 1
            Else
                row("Order_Base") = Find_Index_IDTeam2(team13.IDTeam)
            End If
            row("TeamName1") = team13.TeamName
            row("TeamName_French") = team13.TeamName_French
            row("TeamName_German") = team13.TeamName_German
            row("TeamName_Italian") = team13.TeamName_Italian
            row("TeamName_Spanish") = team13.TeamName_Spanish
            row("TeamName_Japanese") = team13.TeamName_Japanese
            row("TeamName_Korean") = team13.TeamName_Korean
            row("TeamName_Chinese") = team13.TeamName_Chinese
            row("TeamName_USA") = team13.TeamName_USA
            row("TeamName_Polish") = team13.TeamName_Polish
            row("TeamName_Portugues") = team13.TeamName_Portugues
            row("TeamName_Mexican") = team13.TeamName_Mexican
            row("TeamName_Russian") = team13.TeamName_Russian
            row("TeamName_Greek") = team13.TeamName_Greek
            row("TeamName_Swedish") = team13.TeamName_Swedish
            row("TeamName_Dutch") = team13.TeamName_Dutch
            row("TeamName_Brasilian") = team13.TeamName_Brasilian
            row("TeamName_Turkish") = team13.TeamName_Turkish
            row("TeamName_Unk") = team13.TeamName_Unk
            row("TeamName_Arabic") = team13.TeamName_Arabic
            row("TeamAbrev") = team13.TeamAbrev
            row("Stadium") = team13.Stadium
            row("HomeStadium") = ""
            row("Built") = ""
            row("Capacity") = ""
            row("City") = ""
            row("HomeBall") = ""
            row("Color1") = team13.Color1.ToString
            Dim rgb01() As Integer = LireColor(team13.Color1.ToString)
            row("Red_1") = rgb01(0)
            row("Green_1") = rgb01(1)
            row("Blue_1") = rgb01(2)
            ' As in Lire_Teamname_OF: 4 when two channels of Color1 are 255, else 18.
            If (rgb01(1) = 255 And rgb01(2) = 255) Or (rgb01(0) = 255 And rgb01(2) = 255) Or (rgb01(0) = 255 And rgb01(1) = 255) Then
                row("Offset_Banner") = 4
            Else
                row("Offset_Banner") = 18
            End If
            row("Color2") = team13.Color2.ToString
            row("Color3") = team13.Color3.ToString
            row("ActivChant") = team13.ActivChant
            row("IDLogo") = team13.IDLogo
            row("ID3") = team13.ID3
            row("Team_Stadium_Name") = ""
            row("Activ_Stadium_Name") = team13.Activ_Stadium_Name
            Main_Form.Table_Teams_2013.Rows.Add(row)
        Next
        MyLog.Write("Read Teams from DB", cLog.LEVEL._NORMAL)
    End Sub

    ''' <summary>
    ''' Reads the formation records (Data_DB_Formations_Lenght_2013 bytes) into formation_OF2013,
    ''' where the squad and tactics saves of this form write them, and Table_Formations_2013. The
    ''' columns a database record doesn't hold (the other three tactics, names) start at 0 or empty.
    ''' </summary>
    Sub Lire_Formations_DB()
        Main_Form.Table_Formations_2013.Clear()
        Formations_Data_OF2013 = Lire_Block_0(Formations_DB_dt04_Unz, Offset_DB_04_Formations_2013)
        NB_Formations_DB_2013 = Formations_Data_OF2013.Length \ Data_DB_Formations_Lenght_2013

        For i As Integer = 0 To NB_Formations_DB_2013 - 1
            formation_OF2013(i) = New Byte(Data_DB_Formations_Lenght_2013 - 1) {}
            Buffer.BlockCopy(Formations_Data_OF2013, Data_DB_Formations_Lenght_2013 * i, formation_OF2013(i), 0, Data_DB_Formations_Lenght_2013)
            form13_DB.formationData = formation_OF2013(i)

            Dim row As DataRow = Main_Form.Table_Formations_2013.NewRow
            For Each Column As DataColumn In Main_Form.Table_Formations_2013.Columns
                row(Column) = If(Column.DataType Is GetType(String), CObj(""), CObj(0))
            Next
            row("Index") = i
            row("ID") = form13_DB.IDTeam
            row("FKL") = form13_DB.FKL
            row("FKS") = form13_DB.FKS
            row("FK2") = form13_DB.FK2
            row("CKL") = form13_DB.CKL
            row("CKR") = form13_DB.CKR
            row("Pen") = form13_DB.Penalties
            row("Cap") = form13_DB.Capitaine
            row("Preset_Tactics_1") = form13_DB.Preset_Tactics_1
            row("Player_Support_PT1") = form13_DB.Player_Support_PT1
            row("Support_Range_PT1") = form13_DB.Support_Range_PT1
            row("Position_Switch_PT1") = form13_DB.Position_Switch_PT1
            row("Attacking_Style_PT1") = form13_DB.Attacking_Style_PT1
            row("Pressing_PT1") = form13_DB.Pressing_PT1
            row("Defensive_Line_PT1") = form13_DB.Defensive_Line_PT1
            row("Compactness_PT1") = form13_DB.Compactness_PT1
            Main_Form.Table_Formations_2013.Rows.Add(row)

            If Find_Index_Team(form13_DB.IDTeam) = "" Then Continue For
            Main_Form.Table_Teams_2013.Rows(CInt(Find_Index_Team(form13_DB.IDTeam)))("ID_Formation") = form13_DB.IDTeam
        Next
    End Sub

    ''' <summary>
    ''' Reads the kit records into kits_OF2013 and Table_Kits_2013 and copies each kit onto the team
    ''' of its ID, as Lire_Kits_OF does; Save_kits_DB writes them back.
    ''' </summary>
    Sub Lire_Kits_DB()
        Main_Form.Table_Kits_2013.Clear()
        Kits_Data_OF2013 = Lire_Block_0(Kits_DB_dt04_Unz, Offset_DB_04_Kits_2013)
        NB_Kits_DB_2013 = Kits_Data_OF2013.Length \ Data_Kits_Lenght_2013

        For i As Integer = 0 To NB_Kits_DB_2013 - 1
            kits_OF2013(i) = New Byte(Data_Kits_Lenght_2013 - 1) {}
            Buffer.BlockCopy(Kits_Data_OF2013, Data_Kits_Lenght_2013 * i, kits_OF2013(i), 0, Data_Kits_Lenght_2013)
            kits13.KitsData = kits_OF2013(i)

            Dim row As DataRow = Main_Form.Table_Kits_2013.NewRow
            row("Index") = i
            row("ID") = kits13.IDTeam
            Main_Form.Table_Kits_2013.Rows.Add(row)

            If Find_Index_Team(kits13.IDTeam) = "" Then Continue For
            Dim Team As DataRow = Main_Form.Table_Teams_2013.Rows(CInt(Find_Index_Team(kits13.IDTeam)))
            Team("ID_Kits") = kits13.IDTeam
            For Each Field As String() In Kits_Fields
                Team(Field(0)) = CallByName(kits13, Field(1), CallType.Get)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Reads the kits of the Champions League winners into CL_kits_OF2013 and Table_CL_Kits_2013,
    ''' one row per kit with the kit's own fields; Main's Save_CL_Kits_DB writes them back.
    ''' </summary>
    Public Sub Lire_CL_Kits_DB()
        Main_Form.Table_CL_Kits_2013.Clear()
        CL_Kits_Data_OF2013 = Lire_Block_0(CL_Kits_DB_dt04_Unz, Offset_DB_04_CL_Kits_2013)
        NB_CL_Kits_DB_2013 = CL_Kits_Data_OF2013.Length \ Data_Kits_Lenght_2013

        For i As Integer = 0 To NB_CL_Kits_DB_2013 - 1
            CL_kits_OF2013(i) = New Byte(Data_Kits_Lenght_2013 - 1) {}
            Buffer.BlockCopy(CL_Kits_Data_OF2013, Data_Kits_Lenght_2013 * i, CL_kits_OF2013(i), 0, Data_Kits_Lenght_2013)
            kits13.KitsData = CL_kits_OF2013(i)

            Dim row As DataRow = Main_Form.Table_CL_Kits_2013.NewRow
            row("Index") = i
            row("ID") = kits13.IDTeam
            For Each Field As String() In Kits_Fields
                row(Field(0)) = CallByName(kits13, Field(1), CallType.Get)
            Next
            Main_Form.Table_CL_Kits_2013.Rows.Add(row)
        Next
    End Sub

    ''' <summary>
    ''' The teams managers are block 0 of the teams file (Load_Teams_DB_Datas put it in
    ''' BlockTeams_Manager), one Data_Teams_Manager_Lenght_2013 record per team.
    ''' Teams_Manager_Data_OF2013 is that same array, so a change made in it is saved with the
    ''' block; Save_DB_Teams_Manager puts the table back in it.
    ''' </summary>
    Public Sub Lire_DB_Teams_Manager()
        Main_Form.Table_Teams_Manager_2013.Clear()
        Teams_Manager_Data_OF2013 = BlockTeams_Manager(0)

        For i As Integer = 0 To Teams_Manager_Data_OF2013.Length \ Data_Teams_Manager_Lenght_2013 - 1
            Teams_Manager13.Teams_M_Data = New Byte(Data_Teams_Manager_Lenght_2013 - 1) {}
            Buffer.BlockCopy(Teams_Manager_Data_OF2013, Data_Teams_Manager_Lenght_2013 * i, Teams_Manager13.Teams_M_Data, 0, Data_Teams_Manager_Lenght_2013)

            Dim row As DataRow = Main_Form.Table_Teams_Manager_2013.NewRow
            row("Index") = i
            row("ID") = Teams_Manager13.ID
            If Find_Index_Team(Teams_Manager13.ID) = "" Then
                row("Team") = ""
            Else
                row("Team") = Main_Form.Table_Teams_2013.Rows(CInt(Find_Index_Team(Teams_Manager13.ID)))("TeamName1")
            End If
            row("Country") = Teams_Manager13.Country
            row("Continent") = Teams_Manager13.Continent
            row("License") = Teams_Manager13.License
            row("Rank") = Teams_Manager13.Rank
            row("Stage") = Teams_Manager13.Stage
            row("Winner_Of") = Teams_Manager13.Winner_Of
            row("Champion_Of") = Teams_Manager13.Champion_Of
            Main_Form.Table_Teams_Manager_2013.Rows.Add(row)
        Next
    End Sub

    Public Sub Save_DB_Teams_Manager()
        For i As Integer = 0 To Main_Form.Table_Teams_Manager_2013.Rows.Count - 1
            Teams_Manager13.Teams_M_Data = New Byte(Data_Teams_Manager_Lenght_2013 - 1) {}
            Buffer.BlockCopy(Teams_Manager_Data_OF2013, Data_Teams_Manager_Lenght_2013 * i, Teams_Manager13.Teams_M_Data, 0, Data_Teams_Manager_Lenght_2013)
            With Main_Form.Table_Teams_Manager_2013.Rows(i)
                Teams_Manager13.ID = .Item("ID")
                Teams_Manager13.Country = .Item("Country")
                Teams_Manager13.Continent = .Item("Continent")
                Teams_Manager13.License = .Item("License")
                Teams_Manager13.Rank = .Item("Rank")
                Teams_Manager13.Stage = .Item("Stage")
                Teams_Manager13.Winner_Of = .Item("Winner_Of")
                Teams_Manager13.Champion_Of = .Item("Champion_Of")
            End With
            Buffer.BlockCopy(Teams_Manager13.Teams_M_Data, 0, Teams_Manager_Data_OF2013, Data_Teams_Manager_Lenght_2013 * i, Data_Teams_Manager_Lenght_2013)
        Next
    End Sub

    ''' <summary>
    ''' The supporters' banners are block 1 of the teams file, one Data_Teams_Banners_Lenght_2013
    ''' record per team: the team ID (2 bytes) at 0, the banner slot at 2 and its density at 3. They
    ''' go to the SlotFlag and Flags columns of the team; Save_DB_Teams_Banners puts them back.
    ''' </summary>
    Public Sub Lire_DB_Teams_Banners()
        For i As Integer = 0 To BlockTeams_Manager(1).Length \ Data_Teams_Banners_Lenght_2013 - 1
            Dim Offset As Integer = Data_Teams_Banners_Lenght_2013 * i
            Dim Index_Team As String = Find_Index_Team(BitConverter.ToUInt16(BlockTeams_Manager(1), Offset))
            If Index_Team = "" Then Continue For
            Main_Form.Table_Teams_2013.Rows(CInt(Index_Team))("SlotFlag") = BlockTeams_Manager(1)(Offset + 2)
            Main_Form.Table_Teams_2013.Rows(CInt(Index_Team))("Flags") = BlockTeams_Manager(1)(Offset + 3)
        Next
    End Sub

    Public Sub Save_DB_Teams_Banners()
        For i As Integer = 0 To BlockTeams_Manager(1).Length \ Data_Teams_Banners_Lenght_2013 - 1
            Dim Offset As Integer = Data_Teams_Banners_Lenght_2013 * i
            Dim Index_Team As String = Find_Index_Team(BitConverter.ToUInt16(BlockTeams_Manager(1), Offset))
            If Index_Team = "" Then Continue For
            BlockTeams_Manager(1)(Offset + 2) = CByte(Main_Form.Table_Teams_2013.Rows(CInt(Index_Team))("SlotFlag"))
            BlockTeams_Manager(1)(Offset + 3) = CByte(Main_Form.Table_Teams_2013.Rows(CInt(Index_Team))("Flags"))
        Next
    End Sub

    ''' <summary>
    ''' Reads the chant records (Data_Chants_DB_Lenght_2013 bytes) into Chants_DB_OF2013 and
    ''' Table_Chants_2013: the team ID (2 bytes) at 0, the number of slots used at 2, the nine chant
    ''' slots (2 bytes each) from 4 and their picture choices (1 byte each, 255 for none) from 22.
    ''' Main's Save_Chants_DB writes them back.
    ''' </summary>
    Public Sub Lire_Teams_Chants_DB()
        Main_Form.Table_Chants_2013.Clear()
        Dim Chants() As Byte = Lire_Block_0(Chants_dt03_Unz, Offset_DB_03_Chants_2013)
        NB_Chants_DB_2013 = Chants.Length \ Data_Chants_DB_Lenght_2013

        For i As Integer = 0 To NB_Chants_DB_2013 - 1
            Chants_DB_OF2013(i) = New Byte(Data_Chants_DB_Lenght_2013 - 1) {}
            Buffer.BlockCopy(Chants, Data_Chants_DB_Lenght_2013 * i, Chants_DB_OF2013(i), 0, Data_Chants_DB_Lenght_2013)

            Dim row As DataRow = Main_Form.Table_Chants_2013.NewRow
            row("Index") = i
            row("ID_Team") = BitConverter.ToUInt16(Chants_DB_OF2013(i), 0)
            row("Nb_Slots") = Chants_DB_OF2013(i)(2)
            For n As Integer = 0 To 8
                row("Slot_" & n) = BitConverter.ToUInt16(Chants_DB_OF2013(i), 4 + 2 * n)
                row("Slot_" & n & "_img") = If(Chants_DB_OF2013(i)(22 + n) = 255, -1, CInt(Chants_DB_OF2013(i)(22 + n)))
            Next
            Main_Form.Table_Chants_2013.Rows.Add(row)
        Next
    End Sub

#End Region

End Class

' Loads the player, team, kit, roster-and-number and formation records held in the byte array
' src_OF2012 into the Main_Form tables whose names end in _2012_OF2, and fills a team ID list from
' a semicolon-separated text file. Charger_OF2_2012 drives the sequence. Each reader copies one
' fixed-size region out of src_OF2012, slices it into per-record byte arrays, hands each slice to
' a shared decoder object and adds one DataRow per record. The team-name reader creates the rows
' of Table_Teams_2012_OF2, and the kit, roster and formation readers then patch those rows through
' Find_Index_Team_OF2_2012, so team names must be read before them.
' FindPlayerInTeamAndClub_OF2_2012 runs last, joining roster slots to player rows to fill each
' player's team and shirt-number columns.
Imports System.IO.File
Imports System.IO
Module PES2012_OF2
    ''' <summary>
    ''' Scratch row shared by every reader in this module. Each loop calls NewRow before filling it
    ''' and adds it before the next iteration, so no row is carried from one record or one sub to
    ''' another.
    ''' </summary>
    Dim row As DataRow
#Region "PES 2012"

    ''' <summary>
    ''' Entry point for loading a PES 2012 option file. On a failed load it logs the error, shows
    ''' two messages and returns with no table touched. On success it runs the readers in an order
    ''' the later ones depend on.
    ''' </summary>
    Sub Charger_OF2_2012(filename As String)

        ' Load_OF2012 reports with a Boolean whether the file was accepted; every reader below
        ' works on src_OF2012, so none of them runs when this is False.
        Dim File_OK As Boolean = Load_OF2012(filename)

        If File_OK = False Then

            ' The failure path returns before Path_OF2012 is set, so the path of the last good
            ' file stays in place.
            MyLog.Write("Wrong file loaded", cLog.LEVEL._ERROR)
            MessageBox.Show("WRONG FILE" & vbLf & "The file is corrupted or open [PC] " & Original_OF_Name_2012, "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' OF_Lenght_2012 is the byte size expected of a valid file, shown so the user can
            ' compare it with the size of the file they chose.
            MsgBox("The file should have : " & OF_Lenght_2012 & " octets")
            Exit Sub
        ElseIf File_OK = True Then

            ' The DLC version must be known before LireIDTeams_OF2_2012 runs, because that sub
            ' picks its ID list file from Version_DLC_OF_2012.
            Version_DLC_OF_2012 = Get_DLC_Version_OF2012(src_OF2012)
            Version_Game_OF_2012 = Get_Game_Version_OF2012(src_OF2012)
            ' Fills Table_ID_Teams_2012_OF2, which Lire_Teamname_OF2_2012 uses to set Order_Base
            ' and FindPlayerInTeamAndClub_OF2_2012 uses to sort teams into categories.
            LireIDTeams_OF2_2012()
            Remplir_Tables_Formations_OF2012()
            Lire_Nationalite_2012()
            ' Players are read before the roster join at the end, which looks players up by
            ' PlayerID in Table_Players_2012_OF2.
            Read_data_players_OF2_2012()
            ' Must come before the kit, roster and formation readers: it clears and rebuilds
            ' Table_Teams_2012_OF2, and those readers write into its rows.
            Lire_Teamname_OF2_2012()
            Lire_Kits_OF2_2012()
            Lire_Rosters_Numbers_OF2_2012()
            Lire_Formations_OF2_2012()
            ' Runs last because it needs the players table, the rosters table, the filled
            ' rosters_OF2_2012 and numbers_OF2_2012 arrays, and the ID list.
            FindPlayerInTeamAndClub_OF2_2012()

            MyLog.Write("[PES 2012] OF2 loaded", cLog.LEVEL._NORMAL)
            Main_Form.ToolStripStatusLabel_Infos.Text = "[PES 2012] OF2 loaded !"
            ' The path is stored only after every reader has finished without throwing.
            Path_OF2012 = filename
            ' The Transfers form is only updated when it has been loaded; otherwise its controls
            ' are left alone.
            If Transfers_Form_Load = True Then

                ' The Contains check keeps a second load of a 2012 file from adding the same entry
                ' to the list again.
                If Not Transfers_Form.ComboBox_Show_OF2_ListTeam2.Items.Contains("[PES 2012] OF2") Then Transfers_Form.ComboBox_Show_OF2_ListTeam2.Items.Add("[PES 2012] OF2")
                Transfers_Form.Label_Path_OF2013.Text = Path_OF2012
                Transfers_Form.TextBox_Version_OF2013.Text = Get_DLC_Version_OF2013(src_OF2012)

            End If

        End If

    End Sub
    ''' <summary>
    ''' Decodes every player record of the option file into one row of Table_Players_2012_OF2. Row
    ''' "Index" is the record number, and it also equals the row's position in the table because the
    ''' table is cleared first and filled in order. Other code relies on that when it indexes Rows
    ''' by a stored Index.
    ''' </summary>
    Sub Read_data_players_OF2_2012()

        ' Clearing first keeps a reload from appending a second copy of every player.
        Main_Form.Table_Players_2012_OF2.Clear()
        ' One contiguous buffer for all NB_Max_Players_OF_2012 fixed-size records. With, say, 10
        ' records of 100 bytes, the array has indices 0 to 999.
        Players_Data_OF2_2012 = New Byte((NB_Max_Players_OF_2012 * Data_Players_Lenght_2012) - 1) {}
        ' Buffer.BlockCopy throws an ArgumentException if src_OF2012 is shorter than
        ' Offset_OF_Players_2012 plus the region length, so a truncated file fails here and not
        ' with partial data.
        Buffer.BlockCopy(src_OF2012, Offset_OF_Players_2012, Players_Data_OF2_2012, 0, (NB_Max_Players_OF_2012 * Data_Players_Lenght_2012))

        For i As Integer = 0 To NB_Max_Players_OF_2012 - 1

            ' Record i starts at byte Data_Players_Lenght_2012 * i of the region. It is kept in
            ' players_OF2_2012(i) as its own array so it can be used later without slicing the
            ' region again.
            players_OF2_2012(i) = New Byte(Data_Players_Lenght_2012 - 1) {}
            Buffer.BlockCopy(Players_Data_OF2_2012, Data_Players_Lenght_2012 * i, players_OF2_2012(i), 0, Data_Players_Lenght_2012)
            ' pl12 is one shared decoder. Assigning playerData points it at this record, and every
            ' property read below decodes from that record until the next iteration replaces it.
            pl12.playerData = players_OF2_2012(i)
            row = Main_Form.Table_Players_2012_OF2.NewRow()

            ' Index is the record number, which FindPlayerInTeamAndClub_OF2_2012 reads back to
            ' reach this row by position.
            row("Index") = i

            row("PlayerID") = pl12.PlayedID
            row("First_ID") = pl12.FirstID
            row("Fake_ID") = pl12.FakeID
            row("PlayerType") = pl12.PlayedType
            row("Japanese_Name") = pl12.Player_Japanese_Name
            row("Nom") = pl12.PlayerName
            row("NomDos") = pl12.ShirtName
            row("Commentaire") = pl12.CallName
            row("ActiveCallname") = pl12.ActiveCallname
            row("EspacementLettre") = pl12.Spacing
            row("Nationalite") = pl12.Nationality
            row("Age") = pl12.Age
            row("PiedFort") = pl12.StrongerFoot
            row("FrequenceBlessure") = pl12.Injury
            row("TypedeProgression") = pl12.GrowthType
            row("Attack_Level") = pl12.Attack_Level
            row("Reputation") = pl12.Reputation
            row("GK") = pl12.GK
            row("RB") = pl12.RB
            row("CB") = pl12.CB
            row("SW") = pl12.SW
            row("LB") = pl12.LB
            row("RMF") = pl12.RMF
            row("AMF") = pl12.AMF
            row("CMF") = pl12.CMF
            row("DMF") = pl12.DMF
            row("LMF") = pl12.LMF
            row("RWF") = pl12.RWF
            row("SS") = pl12.SS
            row("CF") = pl12.CF
            row("LWF") = pl12.LWF
            row("Coteprefere") = pl12.FavouredSide
            row("Positionenregistree") = pl12.Registered_Position
            row("Attaque") = pl12.Attack
            row("Defense") = pl12.Defence
            row("Equilibre") = pl12.BodyBalance
            row("VitesseMaximum") = pl12.TopSpeed
            row("ConditionPhysique") = pl12.Stamina
            row("Acceleration") = pl12.Defence_Resistance
            row("Reaction") = pl12.Response
            row("Agilite") = pl12.Agility
            row("PrDribble") = pl12.DribbleAcc
            row("VtDribble") = pl12.DribbleSpeed
            row("PrPasseCourte") = pl12.ShortPassAcc
            row("VtPasseCourte") = pl12.ShortPassSpeed
            row("PrPasseLongue") = pl12.LongPassAcc
            row("VtPasseLongue") = pl12.LongPassSpeed
            row("PrecisionTir") = pl12.ShootAcc
            row("PuissanceTir") = pl12.ShootPower
            row("TechniqueTir") = pl12.ShootTechnique
            row("PrecisionCF") = pl12.FKAcc
            row("Effet") = pl12.Swerve
            row("Tete") = pl12.Header
            row("Detente") = pl12.Jump
            row("Technique") = pl12.Technique
            row("Agressivite") = pl12.Attack_Resistance
            row("Mental") = pl12.Mentality
            row("TechniqueGardien") = pl12.GKSkill
            row("Jeud'equipe") = pl12.TeamWork
            row("Endurance") = pl12.ConditionFitness
            row("PrPiedFaible") = pl12.WeakFootAcc
            row("FrPiedFaible") = pl12.WeakFootFreq
            row("P01") = pl12.P01
            row("P02") = pl12.P02
            row("P03") = pl12.P03
            row("P04") = pl12.P04
            row("P05") = pl12.P05
            row("P06") = pl12.P06
            row("P07") = pl12.P07
            row("P08") = pl12.P08
            row("P09") = pl12.P09
            row("P10") = pl12.P10
            row("P11") = pl12.P11
            row("P12") = pl12.P12
            row("P13") = pl12.P13
            row("P14") = pl12.P14
            row("P15") = pl12.P15
            row("P16") = pl12.P16
            row("P17") = pl12.P17
            row("P18") = pl12.P18
            row("Passesanscontrole") = pl12.S01
            row("Exterieur") = pl12.S02
            row("ToucheLongue") = pl12.S03
            row("S04") = pl12.S04
            row("S05") = pl12.S05
            row("S06") = pl12.S06
            row("S07") = pl12.S07
            row("S08") = pl12.S08
            row("S09") = pl12.S09
            row("S10") = pl12.S10
            row("S11") = pl12.S11
            row("S12") = pl12.S12
            row("S13") = pl12.S13
            row("S14") = pl12.S14
            row("Dribble") = pl12.Dribbling
            row("Garderleballonendribble") = pl12.TacticalDribbling
            row("Placement") = pl12.Positionning
            row("Leader") = pl12.Playmaking
            row("Buteur") = pl12.Scoring
            row("Joueurdepointe") = pl12.PostPlayer
            row("Lignes") = pl12.DFPositionning
            row("Tiraucentre") = pl12.ShootFromDistance
            row("Cote") = pl12.Side
            row("Centre") = pl12.Centre
            row("SpecialCurling") = pl12.Special_Curling_Shot
            row("P20") = pl12.P01_Overlapping_Run
            row("P21") = pl12.P02_Deep_Cover
            row("CruyffTurn") = pl12.S14_Cruyff_Turn
            row("ClassicalRoulette") = pl12.S15_Classical_Roulette
            row("OneFootedRoulette") = pl12.S16_One_Footed_Roulette
            row("FlipFlapDribble") = pl12.S17_FlipFlap
            row("CRonaldoDribble") = pl12.S18_CR7
            row("SpecialStepOver") = pl12.S19_Special_Step_Over
            row("ChipBall") = pl12.S20_Chip_Ball
            row("H21") = pl12.H21
            row("H22") = pl12.H22
            row("H23") = pl12.H23
            row("Reflexe") = pl12.H24
            row("Passeur") = pl12.H25
            row("Buteur1contre1") = pl12.H26
            row("Penalty") = pl12.H27
            row("Marquage") = pl12.H28
            row("TacleGlisse") = pl12.H29
            row("Couverture") = pl12.H30
            row("Defenseenligne") = pl12.H31
            row("Gardiensurpenalty") = pl12.H32
            row("Gardien1contre1") = pl12.H33
            row("HairSlot") = pl12.HairSlot
            row("HairMode") = pl12.HairMode
            row("Hair_Color1_R") = pl12.Hair_Color1_R
            row("Hair_Color2_G") = pl12.Hair_Color2_G
            row("Hair_Color3_B") = pl12.Hair_Color3_B
            row("Accessory_Hair_Color1_R") = pl12.Accessory_Hair_Color1_R
            row("Accessory_Hair_Color2_G") = pl12.Accessory_Hair_Color2_G
            row("Accessory_Hair_Color3_B") = pl12.Accessory_Hair_Color3_B
            row("FaceSlot") = pl12.FaceSlot
            row("FaceMode") = pl12.FaceMode
            row("Activation_Hair") = pl12.Activation_Hair
            row("Activation_Face") = pl12.Activation_Face
            row("LinkingHair") = pl12.HasLinkedHair
            row("LinkingFace") = pl12.HasLinkedFace
            row("SkinColor") = pl12.SkinColor
            row("SkinTexture") = pl12.SkinType
            row("Wrinkles") = pl12.Wrinkles
            row("Facial_Build") = pl12.Facial_Build
            row("Jaw_Width_Height") = pl12.Jaw_Width_Height
            row("Jaw_Width_Width") = pl12.Jaw_Width_Width
            row("Cheekbone_Size") = pl12.Cheekbone_Size
            row("Cheek_Size") = pl12.Cheek_Size
            row("Face_Size") = pl12.Face_Size
            row("Face_Position") = pl12.Face_Position
            row("Forehead") = pl12.Forehead
            row("Eyebrow_Shape") = pl12.Eyebrow_Shape
            row("Eyebrow_Thickness") = pl12.Eyebrow_Thickness
            row("Eyebrow_Type") = pl12.Eyebrow_Type
            row("Brows_Angle") = pl12.Brows_Angle
            row("Brows_Height") = pl12.Brows_Height
            row("Eyebrow_Spacing") = pl12.Eyebrow_Spacing
            row("Brow_Lenght") = pl12.Brow_Lenght
            row("Brows_Depth_Forehead") = pl12.Brows_Depth_Forehead
            row("Brows_Darkness") = pl12.Brows_Darkness
            row("Eyebrow_Color1_R") = pl12.Eyebrow_Color1_R
            row("Eyebrow_Color2_G") = pl12.Eyebrow_Color2_G
            row("Eyebrow_Color3_B") = pl12.Eyebrow_Color3_B
            row("Eyes") = pl12.Eyes
            row("Bottom_Eyelid") = pl12.Bottom_Eyelid
            row("Eye_Shape") = pl12.Eye_Shape
            row("Eye_Size_Upper") = pl12.Eye_Size_Upper
            row("Eye_Size_Lower") = pl12.Eye_Size_Lower
            row("Eye_Width") = pl12.Eye_Width
            row("Eye_Position_Height") = pl12.Eye_Position_Height
            row("Eye_Position_Distance") = pl12.Eye_Position_Distance
            row("Inner_Eye_Corner") = pl12.Inner_Eye_Corner
            row("Eye_Corner") = pl12.Eye_Corner
            row("Eyes_Depth") = pl12.Eyes_Depth
            row("Eyes_Pupil_Size") = pl12.Eyes_Pupil_Size
            row("Eyes_Pupil_Position_Vertical") = pl12.Eyes_Pupil_Position_Vert
            row("Eyes_Pupil_Position_Horizontal") = pl12.Eyes_Pupil_Position_Hori
            row("Eyes_Color1") = pl12.EyesColor1
            row("Eyes_Color2") = pl12.EyesColor2
            row("Ear_Shape") = pl12.Ear_Shape_Offset
            row("Ears_Size_Lenght") = pl12.Ears_Size_Lenght
            row("Ears_Size_Width") = pl12.Ears_Size_Width
            row("Nose_Depth_Size1") = pl12.Nose_Depth_Size1
            row("Nose_Depth_Size2") = pl12.Nose_Depth_Size2
            row("Nasal_Bridge_Width_Lenght") = pl12.Nasal_Bridge_Width_Lenght
            row("Nasal_Bridge_Width_Width") = pl12.Nasal_Bridge_Width_Width
            row("Nasal_Bridge") = pl12.Nasal_Bridge
            row("Nose_Angle") = pl12.Nose_Angle
            row("Nostril_Shape_Angle") = pl12.Nostril_Shape_Angle
            row("Nostril_Shape_Thickness") = pl12.Nostril_Shape_Thickness
            row("Nostril_Size") = pl12.Nostril_Size
            row("Mouth_Type") = pl12.Mouth_Type
            row("Mouth_Width") = pl12.Mouth_Width
            row("Mouth_Position") = pl12.Mouth_Position
            row("Mouth_Depth_Lip_Protusion") = pl12.Mouth_Depth_Lip_Protusion
            row("Mouth_Depth") = pl12.Mouth_Depth
            row("Mouth_Upper_Lip_Thickness") = pl12.Mouth_Upper_Lip_Thickness
            row("Mouth_Upper_Lip_Shape") = pl12.Mouth_Upper_Lip_Shape
            row("Mouth_Lower_Lip_Thickness") = pl12.Mouth_Lower_Lip_Thickness
            row("Mouth_Lower_Lip_Shape") = pl12.Mouth_Lower_Lip_Shape
            row("Mouth_Shape") = pl12.Mouth_Shape
            row("Jaw_Lenght") = pl12.Jaw_Lenght
            row("Jaw_Width") = pl12.Jaw_Width
            row("Jaw_Depth") = pl12.Jaw_Depth
            row("Jaw_Neck_Line") = pl12.Jaw_Neck_Line
            row("Beard_Type") = pl12.Beard_Type
            row("Beard_Darkness") = pl12.Beard_Darkness
            row("Beard_Color1_R") = pl12.Beard_Color1_R
            row("Beard_Color2_G") = pl12.Beard_Color2_G
            row("Beard_Color3_B") = pl12.Beard_Color3_B
            row("Taille") = pl12.Height
            row("Poids") = pl12.Weight
            row("NeckLength") = pl12.Neck_Lenght
            row("NeckWidth") = pl12.Neck_Size
            row("ShoulderHeight") = pl12.Shoulder_Height
            row("ShoulderWidth") = pl12.Shoulder_Width
            row("Chest") = pl12.Chest_Measurement
            row("Waist") = pl12.Waist_Size
            row("Arm") = pl12.Arm_Size
            row("LegCirc") = pl12.Thigh_Size
            row("Calf") = pl12.Calf_Size
            row("LegLength") = pl12.Leg_Lenght
            row("HeadLength") = pl12.Head_Lenght
            row("HeadWidth") = pl12.Head_Width
            row("HeadDepth") = pl12.Head_Depth
            row("Boots") = pl12.Boot
            row("Gloves") = pl12.Gloves
            row("FBR") = pl12.FriendshipBraceletRight
            row("CFBR") = pl12.FriendshipBraceletRightColour
            row("FBL") = pl12.FriendshipBraceletLeft
            row("CFBL") = pl12.FriendshipBraceletLeftColour
            row("WBR") = pl12.WristbandRight
            row("CWBR") = pl12.WristbandRightColour
            row("WBL") = pl12.WristbandLeft
            row("CWBL") = pl12.WristbandLeftColour
            row("UnderShort") = pl12.Undershorts
            row("ColorUnderShort") = pl12.UndershortsColour
            row("Tape") = pl12.Tape
            row("UniformSocks") = pl12.UniformSocks
            row("UniformSleeves") = pl12.UniformSleeves
            row("Untucked") = pl12.Untucked_shirt
            row("Tight_kit") = pl12.Tight_Kit
            row("Inners") = pl12.Inners
            row("MouvDribble") = pl12.DribblingStyle
            row("CoupFranc") = pl12.FreeKickStyle
            row("TirauBut") = pl12.PenaltyKickStyle
            row("Degagement") = pl12.DropKickStyle
            row("Danseapresbut1") = pl12.GoalCelebration1
            row("Danseapresbut2") = pl12.GoalCelebration2
            ' Membership columns start at -1 and number columns at a single space.
            ' FindPlayerInTeamAndClub_OF2_2012 overwrites them for each player found in a roster,
            ' so a player in no roster keeps these values.
            row("SelNat") = -1
            row("Team") = -1
            row("Other") = -1
            row("Classic") = -1
            row("NumeroClub") = " "
            row("NumeroSelNat") = " "
            row("NumeroClassic") = " "
            row("Numero_Other") = " "
            ' Kit-server fields are not read from the file and start empty.
            row("FaceKitserver") = ""
            row("HairKitserver") = ""
            row("BootKitserver") = ""
            Main_Form.Table_Players_2012_OF2.Rows.Add(row)

        Next

    End Sub
    ''' <summary>
    ''' Reads one combined block per team holding a team ID, the roster slots and the shirt numbers.
    ''' It adds a row to Table_Rosters_2012_OF2 and keeps the roster and number bytes of each team
    ''' in rosters_OF2_2012 and numbers_OF2_2012 for the later player join.
    ''' </summary>
    Sub Lire_Rosters_Numbers_OF2_2012()

        ' Cleared so a reload does not stack rows; Index must stay equal to row position for
        ' Find_Index_Rosters_OF2_2012 to be usable as a row index.
        Main_Form.Table_Rosters_2012_OF2.Clear()

        ' The whole rosters-and-numbers region is NB_Max_Teams_OF_2012 blocks of
        ' Data_Rosters_Numbers_Lenght_2012 bytes each, copied in one call.
        Rosters_Numbers_Data_OF2_2012 = New Byte((NB_Max_Teams_OF_2012 * Data_Rosters_Numbers_Lenght_2012) - 1) {}
        Buffer.BlockCopy(src_OF2012, Offset_OF_Rosters_Numbers_2012, Rosters_Numbers_Data_OF2_2012, 0, NB_Max_Teams_OF_2012 * Data_Rosters_Numbers_Lenght_2012)
        For i As Integer = 0 To NB_Max_Teams_OF_2012 - 1

            rosters_numbers_OF2_2012(i) = New Byte(Data_Rosters_Numbers_Lenght_2012 - 1) {}
            Buffer.BlockCopy(Rosters_Numbers_Data_OF2_2012, Data_Rosters_Numbers_Lenght_2012 * i, rosters_numbers_OF2_2012(i), 0, Data_Rosters_Numbers_Lenght_2012)

            ' rost_numb12 decodes the team ID from this block; only IDTeam is used here.
            rost_numb12.Rosters_NumbersData = rosters_numbers_OF2_2012(i)

            row = Main_Form.Table_Rosters_2012_OF2.NewRow()
            ' The row is added whether or not a matching team exists, so every block in the file
            ' has a rosters row.
            row("Index") = i
            row("ID") = rost_numb12.IDTeam
            Main_Form.Table_Rosters_2012_OF2.Rows.Add(row)

            ' An empty string from the lookup means no team row has this ID; the team table is
            ' then left as it is.
            If Find_Index_Team_OF2_2012(rost_numb12.IDTeam) = "" Then
            Else

                Dim j As Integer = CInt(Find_Index_Team_OF2_2012(rost_numb12.IDTeam))
                ' ID_Rosters starts at 0 in Lire_Teamname_OF2_2012 and holds the team ID once a
                ' roster block for that team is found.
                Main_Form.Table_Teams_2012_OF2.Rows(j)("ID_Rosters") = rost_numb12.IDTeam
            End If

            ' The roster bytes start right after the ID header inside block i, at
            ' Data_IDTeam_Rosters_Numbers_Lenght_2012 + Data_Rosters_Numbers_Lenght_2012 * i.
            rosters_OF2_2012(i) = New Byte(Data_Rosters_Lenght_2012 - 1) {}
            Buffer.BlockCopy(Rosters_Numbers_Data_OF2_2012, Data_IDTeam_Rosters_Numbers_Lenght_2012 + Data_Rosters_Numbers_Lenght_2012 * i, rosters_OF2_2012(i), 0, Data_Rosters_Lenght_2012)

            ' The numbers follow the roster bytes in the same block. With, say, a 4-byte header,
            ' 128 roster bytes and 164-byte blocks, team 2's numbers start at 4 + 128 + 164 * 2 =
            ' 460.
            numbers_OF2_2012(i) = New Byte(Data_Numbers_Lenght_2012 - 1) {}
            Buffer.BlockCopy(Rosters_Numbers_Data_OF2_2012, Data_IDTeam_Rosters_Numbers_Lenght_2012 + Data_Rosters_Lenght_2012 + Data_Rosters_Numbers_Lenght_2012 * i, numbers_OF2_2012(i), 0, Data_Numbers_Lenght_2012)

        Next

    End Sub
    ''' <summary>
    ''' Builds one Table_Teams_2012_OF2 row per team record. It decodes names, abbreviation,
    ''' stadium, colours and chant from three regions of src_OF2012 (names, chants and home-ground
    ''' names), all indexed by the same team number i. Kit, roster and formation fields start at 0
    ''' or False so later readers can fill them for teams that have such records.
    ''' </summary>
    Sub Lire_Teamname_OF2_2012()

        ' Clearing is what lets the kit, roster and formation readers treat a row's Index as its
        ' position in Rows.
        Main_Form.Table_Teams_2012_OF2.Clear()

        ' The team-name region is NB_Max_Teams_OF_2012 records of Data_TeamNames_Lenght_2012 bytes
        ' each, copied in one call.
        Teams_Data_OF2_2012 = New Byte((NB_Max_Teams_OF_2012 * Data_TeamNames_Lenght_2012) - 1) {}
        Buffer.BlockCopy(src_OF2012, Offset_OF_TeamsNames_2012, Teams_Data_OF2_2012, 0, Teams_Data_OF2_2012.Length)
        ' Each team's four chant bytes are later taken from this buffer at a stride of
        ' Data_Chants_Lenght_2012.
        Chants_Data_OF2_2012 = New Byte((NB_Max_Teams_OF_2012 * Data_Chants_Lenght_2012) - 152 - 1) {}
        Buffer.BlockCopy(src_OF2012, Offset_OF_Chants_2012, Chants_Data_OF2_2012, 0, Chants_Data_OF2_2012.Length)

        ' Order_Base values for teams missing from the ID list continue after the last list entry.
        ' With 300 list rows (Index 0 to 299), the first unlisted team gets 300, the next 301.
        Dim count As Integer = Main_Form.Table_ID_Teams_2012_OF2.Rows.Count
        For i As Integer = 0 To NB_Max_Teams_OF_2012 - 1

            nations_OF2_2012(i) = New Byte(Data_TeamNames_Lenght_2012 - 1) {}
            Buffer.BlockCopy(Teams_Data_OF2_2012, Data_TeamNames_Lenght_2012 * i, nations_OF2_2012(i), 0, Data_TeamNames_Lenght_2012)
            ' team12 is the shared decoder for name records; it holds this team's bytes until the
            ' next iteration.
            team12.teamData = nations_OF2_2012(i)

            other_OF2_2012(i) = New Byte(3) {}
            ' Only the first 4 bytes of each chant record are kept, and other12 decodes the Chant
            ' value from them.
            Buffer.BlockCopy(Chants_Data_OF2_2012, Data_Chants_Lenght_2012 * i, other_OF2_2012(i), 0, 4)
            other12.OtherData = other_OF2_2012(i)

            Team_Stadium_Name_OF2_2012(i) = New Byte(Data_Stadiums_Lenght_2012 - 1) {}
            ' Stadium names are copied straight from src_OF2012 at a stride of
            ' Data_Team_Stadium_Name_Lenght_2012, with no intermediate region buffer.
            Buffer.BlockCopy(src_OF2012, Offset_OF_HomeGrounds_Names_2012 + Data_Team_Stadium_Name_Lenght_2012 * i, Team_Stadium_Name_OF2_2012(i), 0, Data_Team_Stadium_Name_Lenght_2012)
            team_stadium_name12.team_Stadium_Name_Data = Team_Stadium_Name_OF2_2012(i)

            row = Main_Form.Table_Teams_2012_OF2.NewRow()
            row("Index") = i
            row("ID") = team12.IDTeam

            ' A team found in the ID list takes that list's Index as Order_Base; any other team
            ' takes the next free number from count.
            If Find_Index_IDTeam2_OF2_2012(team12.IDTeam) = "" Then

                row("Order_Base") = count
                count += 1

            Else

                row("Order_Base") = Find_Index_IDTeam2_OF2_2012(team12.IDTeam)

            End If
            row("TeamName1") = team12.TeamName
            row("TeamName_French") = team12.TeamName_French
            row("TeamName_German") = team12.TeamName_German
            row("TeamName_Italian") = team12.TeamName_Italian
            row("TeamName_Spanish") = team12.TeamName_Spanish
            row("TeamName_Japanese") = team12.TeamName_Japanese
            row("TeamName_Korean") = team12.TeamName_Korean
            row("TeamName_Chinese") = team12.TeamName_Chinese
            row("TeamName_USA") = team12.TeamName_USA
            row("TeamName_Polish") = team12.TeamName_Polish
            row("TeamName_Portugues") = team12.TeamName_Portugues
            row("TeamName_Mexican") = team12.TeamName_Mexican
            row("TeamName_Russian") = team12.TeamName_Russian
            row("TeamName_Greek") = team12.TeamName_Greek
            row("TeamName_Swedish") = team12.TeamName_Swedish
            row("TeamName_Dutch") = team12.TeamName_Dutch
            row("TeamName_Brasilian") = team12.TeamName_Brasilian
            row("TeamName_Turkish") = team12.TeamName_Turkish
            row("TeamName_Unk") = team12.TeamName_Unk
            row("TeamName_Arabic") = team12.TeamName_Arabic
            row("TeamAbrev") = team12.TeamAbrev
            row("Stadium") = team12.Stadium
            ' Stadium details, home ball, kit locations and their activation flags are not in this
            ' record and start blank or 0. Among them, Lire_Kits_OF2_2012 only sets PlHomeLoc and
            ' ActivPlHome.
            row("HomeStadium") = ""
            row("Built") = ""
            row("Capacity") = ""
            row("City") = ""
            row("HomeBall") = ""
            row("GKHomeLoc") = 0
            row("GKAwayLoc") = 0
            row("PlHomeLoc") = 0
            row("PlAwayLoc") = 0
            row("ActivGKHome") = 0
            row("ActivGKAway") = 0
            row("ActivPlHome") = 0
            row("ActivPlAway") = 0
            ' Color1 is kept as text, and LireColor splits that same text into three integers,
            ' stored as Red_1, Green_1 and Blue_1 in that order.
            row("Color1") = team12.Color1.ToString
            Dim y() As Integer = LireColor(team12.Color1.ToString)
            row("Red_1") = y(0)
            row("Green_1") = y(1)
            row("Blue_1") = y(2)

            ' Offset_Banner is 4 when at least two of the three channels are 255 and 18 otherwise.
            ' For example, (255, 255, 0) gives 4, while (255, 128, 0) gives 18.
            If y(1) = 255 And y(2) = 255 Then

                row("Offset_Banner") = 4
                'Ivoire
            ElseIf y(0) = 255 And y(2) = 255 Then
                'Rose
                row("Offset_Banner") = 4
            ElseIf y(0) = 255 And y(1) = 255 Then
                'Jaune
                row("Offset_Banner") = 4
            ElseIf y(0) = 255 And y(1) = 255 And y(2) = 255 Then
                'Blanc
                row("Offset_Banner") = 4
            Else
                row("Offset_Banner") = 18
            End If


            row("Color2") = team12.Color2.ToString
            row("Color3") = team12.Color3.ToString
            row("ActivChant") = team12.ActivChant
            row("Chants") = other12.Chant
            ' ID_Kits, ID_Rosters and ID_Formation start at 0 and are set to the team ID only when
            ' the matching reader finds a record for this team.
            row("Flags") = 0
            row("SlotFlag") = 0
            row("ID_Kits") = 0
            row("ID_Rosters") = 0
            row("ActivID1") = 0
            row("ActivID22") = 0
            row("IDLogo") = team12.IDLogo
            row("ID3") = team12.ID3
            row("ID_Formation") = 0
            ' Every kit field starts at 0 or False, so a team with no kit record still has a
            ' complete row; Lire_Kits_OF2_2012 overwrites these for teams that have one.
            row("GKHome3DModel") = 0
            row("GKHomeCollar") = 0
            row("GKHomeFlag") = False
            row("GKHomeBackNameLoc") = 0
            row("GKHomeNameShape") = 0
            row("GKHomeShortNumPos") = 0
            row("GKHomeFrontNumPos") = 0
            row("GKHomeShirtColor") = 0
            row("GKHomeShortColor") = 0
            row("GKHomeSocksColor") = 0
            row("GKHomeSecondShirtColor") = 0
            row("GKHomeSleeve") = 0
            row("GKHomeBack_Num_Pos_LR") = 0
            row("GKHomeBack_Num_Size") = 0
            row("GKHomeFront_Num_Size") = 0
            row("GKHomeFront_Num_Pos_UD") = 0
            row("GKHomeFront_Num_Pos_LR") = 0
            row("GKHomeShort_Num_Size") = 0
            row("GKHomeShort_Num_Pos_LR") = 0
            row("GKHomeShort_Num_Pos_UD") = 0
            row("GKHome_Font_Pos") = 0
            row("GKHome_Font_Size") = 0
            row("GKHome_Tecfit") = False
            row("GKHome_Icon_Form") = 0
            row("GKHome_Long_Sleeve_Badge_Left_Pos") = 0
            row("GKHome_Short_Sleeve_Badge_Left_Pos") = 0
            row("GKHome_Long_Sleeve_Badge_Right_Pos") = 0
            row("GKHome_Short_Sleeve_Badge_Right_Pos") = 0
            row("PlHome3DModel") = 0
            row("PlHomeCollar") = 0
            row("PlHomeFlag") = False
            row("PlHomeBackNameLoc") = 0
            row("PlHomeNameShape") = 0
            row("PlHomeShortNumPos") = 0
            row("PlHomeFrontNumPos") = 0
            row("PlHomeShirtColor") = 0
            row("PlHomeShortColor") = 0
            row("PlHomeSocksColor") = 0
            row("PlHomeSecondShirtColor") = 0
            row("PlHomeSleeve") = 0
            row("PlHomeBack_Num_Pos_LR") = 0
            row("PlHomeBack_Num_Size") = 0
            row("PlHomeFront_Num_Size") = 0
            row("PlHomeFront_Num_Pos_UD") = 0
            row("PlHomeFront_Num_Pos_LR") = 0
            row("PlHomeShort_Num_Size") = 0
            row("PlHomeShort_Num_Pos_LR") = 0
            row("PlHomeShort_Num_Pos_UD") = 0
            row("PlHome_Font_Pos") = 0
            row("PlHome_Font_Size") = 0
            row("PlHome_Tecfit") = False
            row("PlHome_Icon_Form") = 0
            row("PlHome_Long_Sleeve_Badge_Left_Pos") = 0
            row("PlHome_Short_Sleeve_Badge_Left_Pos") = 0
            row("PlHome_Long_Sleeve_Badge_Right_Pos") = 0
            row("PlHome_Short_Sleeve_Badge_Right_Pos") = 0
            row("GKAway3DModel") = 0
            row("GKAwayCollar") = 0
            row("GKAwayFlag") = False
            row("GKAwayBackNameLoc") = 0
            row("GKAwayNameShape") = 0
            row("GKAwayShortNumPos") = 0
            row("GKAwayFrontNumPos") = 0
            row("GKAwayShirtColor") = 0
            row("GKAwayShortColor") = 0
            row("GKAwaySocksColor") = 0
            row("GKAwaySecondShirtColor") = 0
            row("GKAwaySleeve") = 0
            row("GKAwayBack_Num_Pos_LR") = 0
            row("GKAwayBack_Num_Size") = 0
            row("GKAwayFront_Num_Size") = 0
            row("GKAwayFront_Num_Pos_UD") = 0
            row("GKAwayFront_Num_Pos_LR") = 0
            row("GKAwayShort_Num_Size") = 0
            row("GKAwayShort_Num_Pos_LR") = 0
            row("GKAwayShort_Num_Pos_UD") = 0
            row("GKAway_Font_Pos") = 0
            row("GKAway_Font_Size") = 0
            row("GKAway_Tecfit") = False
            row("GKAway_Icon_Form") = 0
            row("GKAway_Long_Sleeve_Badge_Left_Pos") = 0
            row("GKAway_Short_Sleeve_Badge_Left_Pos") = 0
            row("GKAway_Long_Sleeve_Badge_Right_Pos") = 0
            row("GKAway_Short_Sleeve_Badge_Right_Pos") = 0
            row("PlAway3DModel") = 0
            row("PlAwayCollar") = 0
            row("PlAwayFlag") = False
            row("PlAwayBackNameLoc") = 0
            row("PlAwayNameShape") = 0
            row("PlAwayShortNumPos") = 0
            row("PlAwayFrontNumPos") = 0
            row("PlAwayShirtColor") = 0
            row("PlAwayShortColor") = 0
            row("PlAwaySocksColor") = 0
            row("PlAwaySecondShirtColor") = 0
            row("PlAwaySleeve") = 0
            row("PlAwayBack_Num_Pos_LR") = 0
            row("PlAwayBack_Num_Size") = 0
            row("PlAwayFront_Num_Size") = 0
            row("PlAwayFront_Num_Pos_UD") = 0
            row("PlAwayFront_Num_Pos_LR") = 0
            row("PlAwayShort_Num_Size") = 0
            row("PlAwayShort_Num_Pos_LR") = 0
            row("PlAwayShort_Num_Pos_UD") = 0
            row("PlAway_Font_Pos") = 0
            row("PlAway_Font_Size") = 0
            row("PlAway_Tecfit") = False
            row("PlAway_Icon_Form") = 0
            row("PlAway_Long_Sleeve_Badge_Left_Pos") = 0
            row("PlAway_Short_Sleeve_Badge_Left_Pos") = 0
            row("PlAway_Long_Sleeve_Badge_Right_Pos") = 0
            row("PlAway_Short_Sleeve_Badge_Right_Pos") = 0
            ' team_stadium_name12 decodes the home-ground name record read for this team above.
            row("Team_Stadium_Name") = team_stadium_name12.Stadium_Name
            row("Activ_Stadium_Name") = team12.Activ_Stadium_Name

            Main_Form.Table_Teams_2012_OF2.Rows.Add(row)

        Next

    End Sub
    ''' <summary>
    ''' Reads one kit record per team into Table_Kits_2012_OF2, then copies the decoded kit fields
    ''' onto the matching row of Table_Teams_2012_OF2. Because of that, it must run after
    ''' Lire_Teamname_OF2_2012 has rebuilt the team table.
    ''' </summary>
    Sub Lire_Kits_OF2_2012()

        Main_Form.Table_Kits_2012_OF2.Clear()

        ' The kit region is NB_Max_Teams_OF_2012 records of Data_Kits_Lenght_2012 bytes, copied in
        ' one call.
        Kits_Data_OF2_2012 = New Byte((NB_Max_Teams_OF_2012 * Data_Kits_Lenght_2012) - 1) {}
        Buffer.BlockCopy(src_OF2012, Offset_OF_Kits_2012, Kits_Data_OF2_2012, 0, NB_Max_Teams_OF_2012 * Data_Kits_Lenght_2012)
        For i As Integer = 0 To NB_Max_Teams_OF_2012 - 1

            kits_OF2_2012(i) = New Byte(Data_Kits_Lenght_2012 - 1) {}
            Buffer.BlockCopy(Kits_Data_OF2_2012, Data_Kits_Lenght_2012 * i, kits_OF2_2012(i), 0, Data_Kits_Lenght_2012)

            ' kits12 is the shared kit decoder; its properties reflect record i until the next
            ' assignment.
            kits12.KitsData = kits_OF2_2012(i)

            ' Each kit record gets its own row even when no team has its ID, so the kits table
            ' mirrors the file.
            row = Main_Form.Table_Kits_2012_OF2.NewRow()
            row("Index") = i
            row("ID") = kits12.IDTeam
            Main_Form.Table_Kits_2012_OF2.Rows.Add(row)

            ' When no team row has this ID, the kit data stays only in the kits table.
            If Find_Index_Team_OF2_2012(kits12.IDTeam) = "" Then
            Else

                ' The returned Index works as a row position because Lire_Teamname_OF2_2012 writes
                ' Index = i into a cleared table in order.
                Dim j As Integer = CInt(Find_Index_Team_OF2_2012(kits12.IDTeam))
                Main_Form.Table_Teams_2012_OF2.Rows(j)("ID_Kits") = kits12.IDTeam
                ' Of the location and activation fields, only the home player ones come from the
                ' kit record; the goalkeeper and away ones keep the 0 written by
                ' Lire_Teamname_OF2_2012.
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHomeLoc") = kits12.PlHomeLocation
                Main_Form.Table_Teams_2012_OF2.Rows(j)("ActivPlHome") = kits12.ActivPlHome
                ' The goalkeeper home, player home and player away blocks are copied field by
                ' field; goalkeeper away fields are not written here and keep their defaults.
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHome3DModel") = kits12.GKHome3DModel
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHomeCollar") = kits12.GKHomeCollar
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHomeFlag") = kits12.GKHomeFlag
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHomeBackNameLoc") = kits12.GKHomeBackNameLoc
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHomeNameShape") = kits12.GKHomeNameShape
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHomeShortNumPos") = kits12.GKHomeShortNumLoc
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHomeFrontNumPos") = kits12.GKHomeFrontNumLoc
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHomeShirtColor") = kits12.GKHome_Shirt_Color
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHomeShortColor") = kits12.GKHome_Short_Color
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHomeSocksColor") = kits12.GKHome_Socks_Color
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHomeSecondShirtColor") = kits12.GKHome_Shirt_Second_Color
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHomeSleeve") = kits12.GKHomeSleeve
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHomeBack_Num_Pos_LR") = kits12.GKHomeBack_Num_Pos_LR
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHomeBack_Num_Size") = kits12.GKHomeBack_Num_Size
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHomeFront_Num_Size") = kits12.GKHomeFront_Num_Size
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHomeFront_Num_Pos_UD") = kits12.GKHomeFront_Num_Pos_UD
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHomeFront_Num_Pos_LR") = kits12.GKHomeFront_Num_Pos_LR
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHomeShort_Num_Size") = kits12.GKHomeShort_Num_Size
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHomeShort_Num_Pos_LR") = kits12.GKHomeShort_Num_Pos_LR
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHomeShort_Num_Pos_UD") = kits12.GKHomeShort_Num_Pos_UD
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHome_Font_Pos") = kits12.GKHome_Font_Pos
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHome_Font_Size") = kits12.GKHome_Font_Size
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHome_Tecfit") = kits12.GKHome_Tecfit
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHome_Icon_Form") = kits12.GKHome_Icon_Formation
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHome_Long_Sleeve_Badge_Left_Pos") = kits12.GKHome_Long_Sleeve_Badge_Left_Pos
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHome_Short_Sleeve_Badge_Left_Pos") = kits12.GKHome_Short_Sleeve_Badge_Left_Pos
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHome_Long_Sleeve_Badge_Right_Pos") = kits12.GKHome_Long_Sleeve_Badge_Right_Pos
                Main_Form.Table_Teams_2012_OF2.Rows(j)("GKHome_Short_Sleeve_Badge_Right_Pos") = kits12.GKHome_Short_Sleeve_Badge_Right_Pos
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHome3DModel") = kits12.PlHome3DModel
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHomeCollar") = kits12.PlHomeCollar
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHomeFlag") = kits12.PlHomeFlag
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHomeBackNameLoc") = kits12.PlHomeBackNameLoc
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHomeNameShape") = kits12.PlHomeNameShape
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHomeShortNumPos") = kits12.PlHomeShortNumLoc
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHomeFrontNumPos") = kits12.PlHomeFrontNumLoc
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHomeShirtColor") = kits12.PlHome_Shirt_Color
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHomeShortColor") = kits12.PlHome_Short_Color
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHomeSocksColor") = kits12.PlHome_Socks_Color
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHomeSecondShirtColor") = kits12.PlHome_Shirt_Second_Color
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHomeSleeve") = kits12.PlHomeSleeve
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHomeBack_Num_Pos_LR") = kits12.PlHomeBack_Num_Pos_LR
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHomeBack_Num_Size") = kits12.PlHomeBack_Num_Size
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHomeFront_Num_Size") = kits12.PlHomeFront_Num_Size
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHomeFront_Num_Pos_UD") = kits12.PlHomeFront_Num_Pos_UD
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHomeFront_Num_Pos_LR") = kits12.PlHomeFront_Num_Pos_LR
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHomeShort_Num_Size") = kits12.PlHomeShort_Num_Size
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHomeShort_Num_Pos_LR") = kits12.PlHomeShort_Num_Pos_LR
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHomeShort_Num_Pos_UD") = kits12.PlHomeShort_Num_Pos_UD
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHome_Font_Pos") = kits12.PlHome_Font_Pos
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHome_Font_Size") = kits12.PlHome_Font_Size
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHome_Tecfit") = kits12.PlHome_Tecfit
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHome_Icon_Form") = kits12.PlHome_Icon_Formation
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHome_Long_Sleeve_Badge_Left_Pos") = kits12.PlHome_Long_Sleeve_Badge_Left_Pos
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHome_Short_Sleeve_Badge_Left_Pos") = kits12.PlHome_Short_Sleeve_Badge_Left_Pos
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHome_Long_Sleeve_Badge_Right_Pos") = kits12.PlHome_Long_Sleeve_Badge_Right_Pos
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlHome_Short_Sleeve_Badge_Right_Pos") = kits12.PlHome_Short_Sleeve_Badge_Right_Pos
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAway3DModel") = kits12.PlAway3DModel
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAwayCollar") = kits12.PlAwayCollar
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAwayFlag") = kits12.PlAwayFlag
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAwayBackNameLoc") = kits12.PlAwayBackNameLoc
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAwayNameShape") = kits12.PlAwayNameShape
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAwayShortNumPos") = kits12.PlAwayShortNumLoc
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAwayFrontNumPos") = kits12.PlAwayFrontNumLoc
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAwayShirtColor") = kits12.PlAway_Shirt_Color
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAwayShortColor") = kits12.PlAway_Short_Color
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAwaySocksColor") = kits12.PlAway_Socks_Color
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAwaySecondShirtColor") = kits12.PlAway_Shirt_Second_Color
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAwaySleeve") = kits12.PlAwaySleeve
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAwayBack_Num_Pos_LR") = kits12.PlAwayBack_Num_Pos_LR
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAwayBack_Num_Size") = kits12.PlAwayBack_Num_Size
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAwayFront_Num_Size") = kits12.PlAwayFront_Num_Size
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAwayFront_Num_Pos_UD") = kits12.PlAwayFront_Num_Pos_UD
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAwayFront_Num_Pos_LR") = kits12.PlAwayFront_Num_Pos_LR
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAwayShort_Num_Size") = kits12.PlAwayShort_Num_Size
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAwayShort_Num_Pos_LR") = kits12.PlAwayShort_Num_Pos_LR
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAwayShort_Num_Pos_UD") = kits12.PlAwayShort_Num_Pos_UD
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAway_Font_Pos") = kits12.PlAway_Font_Pos
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAway_Font_Size") = kits12.PlAway_Font_Size
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAway_Tecfit") = kits12.PlAway_Tecfit
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAway_Icon_Form") = kits12.PlAway_Icon_Formation
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAway_Long_Sleeve_Badge_Left_Pos") = kits12.PlAway_Long_Sleeve_Badge_Left_Pos
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAway_Short_Sleeve_Badge_Left_Pos") = kits12.PlAway_Short_Sleeve_Badge_Left_Pos
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAway_Long_Sleeve_Badge_Right_Pos") = kits12.PlAway_Long_Sleeve_Badge_Right_Pos
                Main_Form.Table_Teams_2012_OF2.Rows(j)("PlAway_Short_Sleeve_Badge_Right_Pos") = kits12.PlAway_Short_Sleeve_Badge_Right_Pos
            End If

        Next

    End Sub
    ''' <summary>
    ''' Reads one formation record per team into Table_Formations_2012_OF2 and, for teams present in
    ''' the team table, records the team ID in its ID_Formation column.
    ''' </summary>
    Sub Lire_Formations_OF2_2012()

        Main_Form.Table_Formations_2012_OF2.Clear()

        ' The formation region is NB_Max_Teams_OF_2012 records of Data_Formations_Lenght_2012
        ' bytes, copied in one call.
        Formations_Data_OF2_2012 = New Byte((NB_Max_Teams_OF_2012 * Data_Formations_Lenght_2012) - 1) {}
        Buffer.BlockCopy(src_OF2012, Offset_OF_Formations_2012, Formations_Data_OF2_2012, 0, NB_Max_Teams_OF_2012 * Data_Formations_Lenght_2012)
        For i As Integer = 0 To NB_Max_Teams_OF_2012 - 1

            formation_OF2_2012(i) = New Byte(Data_Formations_Lenght_2012 - 1) {}
            Buffer.BlockCopy(Formations_Data_OF2_2012, Data_Formations_Lenght_2012 * i, formation_OF2_2012(i), 0, Data_Formations_Lenght_2012)

            ' form12_OF decodes the team ID and the localized names from this formation record.
            form12_OF.formationData = formation_OF2_2012(i)

            row = Main_Form.Table_Formations_2012_OF2.NewRow()
            row("Index") = i
            row("ID") = form12_OF.IDTeam
            ' Formation records carry their own copy of the team names, which are stored here
            ' apart from those in the team table.
            row("TeamName1") = form12_OF.TeamName
            row("TeamName_French") = form12_OF.TeamName_French
            row("TeamName_German") = form12_OF.TeamName_German
            row("TeamName_Italian") = form12_OF.TeamName_Italian
            row("TeamName_Spanish") = form12_OF.TeamName_Spanish
            row("TeamName_Japanese") = form12_OF.TeamName_Japanese
            row("TeamName_Korean") = form12_OF.TeamName_Korean
            row("TeamName_Chinese") = form12_OF.TeamName_Chinese
            row("TeamName_USA") = form12_OF.TeamName_USA
            row("TeamName_Polish") = form12_OF.TeamName_Polish
            row("TeamName_Portugues") = form12_OF.TeamName_Portugues
            row("TeamName_Mexican") = form12_OF.TeamName_Mexican
            row("TeamName_Russian") = form12_OF.TeamName_Russian
            row("TeamName_Greek") = form12_OF.TeamName_Greek
            row("TeamName_Swedish") = form12_OF.TeamName_Swedish
            row("TeamName_Dutch") = form12_OF.TeamName_Dutch
            row("TeamName_Brasilian") = form12_OF.TeamName_Brasilian
            row("TeamName_Turkish") = form12_OF.TeamName_Turkish
            row("TeamName_Unk") = form12_OF.TeamName_Unk
            row("TeamName_Arabic") = form12_OF.TeamName_Arabic
            row("TeamAbrev") = form12_OF.TeamAbrev
            ' Added before the team lookup, so formation records with no matching team are still
            ' listed.
            Main_Form.Table_Formations_2012_OF2.Rows.Add(row)

            ' Only a team row with the same ID gets ID_Formation set; the rest keep 0.
            If Find_Index_Team_OF2_2012(form12_OF.IDTeam) = "" Then
            Else

                Dim j As Integer = CInt(Find_Index_Team_OF2_2012(form12_OF.IDTeam))
                Main_Form.Table_Teams_2012_OF2.Rows(j)("ID_Formation") = form12_OF.IDTeam

            End If

        Next

    End Sub
    ''' <summary>
    ''' Assigns players to teams. For each team row with a roster block, it walks the roster slots,
    ''' finds each slot's player by PlayerID, and writes the team's row position and the slot's
    ''' shirt number into one category column of that player. The category comes from where the team
    ''' ID falls in the ID list, using the national, classic, club and extra-club ranges.
    ''' </summary>
    Sub FindPlayerInTeamAndClub_OF2_2012()

        ' One view over the players table is reused for every lookup in the loop.
        Dim dv As New DataView
        dv.Table = Main_Form.Table_Players_2012_OF2

        Dim Index_Team_OF2 As Integer
        Dim index_Selection As Integer
        Dim index_Select As Integer
        Dim index_Player As Integer
        Dim Number_Player As Integer

        ' i is the team's row position in Table_Teams_2012_OF2, and that position, not the team
        ' ID, is what gets stored in the player columns.
        For i As Integer = 0 To Main_Form.Table_Teams_2012_OF2.Rows.Count - 1 Step 1

            ' Index_Team_OF2 first holds the team ID. Inside the slot loop the same variable is
            ' reused for the value read from each roster slot.
            Index_Team_OF2 = CInt(Main_Form.Table_Teams_2012_OF2.Rows(i)("ID"))
            ' Teams without a roster block are skipped, so their players keep the -1 and blank
            ' defaults.
            If Find_Index_Rosters_OF2_2012(Index_Team_OF2) = "" Then
            Else
                index_Selection = CInt(Find_Index_Rosters_OF2_2012(Index_Team_OF2))

                ' index_Select is the team's position in the ID list, or -1 when the team is not
                ' listed.
                If Find_Index_IDTeam2_OF2_2012(CInt(Main_Form.Table_Teams_2012_OF2.Rows(i)("ID"))) = "" Then
                    index_Select = -1
                Else

                    index_Select = CInt(Find_Index_IDTeam2_OF2_2012(CInt(Main_Form.Table_Teams_2012_OF2.Rows(i)("ID"))))
                End If

                ' Each roster holds 32 slots: 4 bytes per slot in the roster array (128 bytes) and
                ' 1 byte per slot in the numbers array. BitConverter throws if the roster array is
                ' shorter than 128 bytes.
                For j As Integer = 0 To 31 Step 1

                    ' Slot j's value is a 4-byte integer at byte 4 * j, read in the host's byte
                    ' order, which is little-endian on x86 and x64.
                    Index_Team_OF2 = BitConverter.ToInt32(rosters_OF2_2012(index_Selection), 4 * j)
                    ' The shirt number is the raw byte at the same slot position, so its range is
                    ' 0 to 255.
                    Number_Player = numbers_OF2_2012(index_Selection)(j)

                    ' Slot values of 0 or below are treated as empty and skipped.
                    If Index_Team_OF2 > 0 Then

                        ' DataView.Find searches on the Sort key, so the view must be sorted by
                        ' PlayerID before Find is called.
                        dv.Sort = "PlayerID"
                        ' Find returns the position in the sorted view, or -1 when no player has
                        ' this ID; a position in the view is not a position in the table.
                        Dim index As Integer = dv.Find(Index_Team_OF2)

                        If index >= 0 Then

                            ' The row's Index column turns the view position back into the row
                            ' position in the players table.
                            index_Player = CInt(dv.Item(index)("Index").ToString)

                            ' The ranges test the team's ID-list position. A player on several
                            ' teams of the same category keeps the last one written, since later
                            ' teams overwrite the same columns.
                            Select Case index_Select

                                'Sel. Nat.
                                Case 0 To Last_National_Team_2012

                                    ' SelNat stores i, the team's row position, and NumeroSelNat
                                    ' the slot's shirt number.
                                    Main_Form.Table_Players_2012_OF2.Rows(index_Player)("SelNat") = i
                                    Main_Form.Table_Players_2012_OF2.Rows(index_Player)("NumeroSelNat") = Number_Player


                                Case First_Classic_2012 To Last_Classic_2012

                                    Main_Form.Table_Players_2012_OF2.Rows(index_Player)("Classic") = i
                                    Main_Form.Table_Players_2012_OF2.Rows(index_Player)("NumeroClassic") = Number_Player

                                ' Club and extra-club teams write the same two columns, so the
                                ' last club roster containing the player wins.
                                Case First_Club_2012 To Last_Club_2012
                                    Main_Form.Table_Players_2012_OF2.Rows(index_Player)("Team") = i
                                    Main_Form.Table_Players_2012_OF2.Rows(index_Player)("NumeroClub") = Number_Player

                                Case First_Extra_Club_2012 To Last_Extra_Club_2012

                                    Main_Form.Table_Players_2012_OF2.Rows(index_Player)("Team") = i
                                    Main_Form.Table_Players_2012_OF2.Rows(index_Player)("NumeroClub") = Number_Player
                                ' Teams in none of the ranges, including unlisted teams with
                                ' index_Select = -1 (unless a range covers -1), go to the Other
                                ' columns.
                                Case Else

                                    Main_Form.Table_Players_2012_OF2.Rows(index_Player)("Other") = i
                                    Main_Form.Table_Players_2012_OF2.Rows(index_Player)("Numero_Other") = Number_Player


                            End Select

                        End If

                    End If

                Next

            End If

        Next

    End Sub
    ''' <summary>
    ''' Looks up a team by ID in Table_Teams_2012_OF2. It returns the first matching row's Index as
    ''' a string, or "" when nothing matches. Callers test for "" before passing the value to CInt.
    ''' </summary>
    Function Find_Index_Team_OF2_2012(ID_Team As Integer) As String

        Dim dv As New DataView
        dv.Table = Main_Form.Table_Teams_2012_OF2
        Dim ID As String = ID_Team.ToString
        ' The ID is quoted in the filter expression, so it is compared to the ID column with
        ' DataView's string-to-column-type conversion. The surrounding spaces in the expression
        ' have no effect.
        dv.RowFilter = "ID =  " & "'" & ID & "'" & " "

        ' With duplicate IDs only the first row in view order is returned.
        If dv.Count <> 0 Then
            Return CInt(dv.Item(0)("Index")).ToString
        Else
            Return ""
        End If

    End Function
    ''' <summary>
    ''' Same lookup over Table_Formations_2012_OF2, returning the formation record's Index or "".
    ''' </summary>
    Function Find_Index_Formation_OF2_2012(ID_Team As Integer) As String

        Dim dv As New DataView
        dv.Table = Main_Form.Table_Formations_2012_OF2

        Dim ID As String = ID_Team.ToString
        dv.RowFilter = "ID =  " & "'" & ID & "'" & " "

        If dv.Count <> 0 Then
            Return CInt(dv.Item(0)("Index")).ToString
        Else
            Return ""
        End If

    End Function
    ''' <summary>
    ''' Same lookup over Table_Rosters_2012_OF2. FindPlayerInTeamAndClub_OF2_2012 uses its result to
    ''' pick the roster and number arrays of a team.
    ''' </summary>
    Function Find_Index_Rosters_OF2_2012(ID_Team As Integer) As String

        Dim dv As New DataView
        dv.Table = Main_Form.Table_Rosters_2012_OF2

        Dim ID As String = ID_Team.ToString
        dv.RowFilter = "ID =  " & "'" & ID & "'" & " "

        If dv.Count <> 0 Then
            Return CInt(dv.Item(0)("Index")).ToString
        Else
            Return ""
        End If

    End Function
    ''' <summary>
    ''' Same lookup over Table_Kits_2012_OF2, returning the kit record's Index or "".
    ''' </summary>
    Function Find_Index_Kits_OF2(ID_Team As Integer) As String

        Dim dv As New DataView
        dv.Table = Main_Form.Table_Kits_2012_OF2

        Dim ID As String = ID_Team.ToString
        dv.RowFilter = "ID =  " & "'" & ID & "'" & " "

        If dv.Count <> 0 Then
            Return CInt(dv.Item(0)("Index")).ToString
        Else
            Return ""
        End If

    End Function
    ''' <summary>
    ''' Same lookup over the ID list. Its Index is the line order of the list file, starting at 0,
    ''' and it serves as Order_Base and as the value tested against the team-category ranges.
    ''' </summary>
    Function Find_Index_IDTeam2_OF2_2012(ID_Team As Integer) As String

        Dim dv As New DataView
        dv.Table = Main_Form.Table_ID_Teams_2012_OF2

        Dim ID As String = ID_Team.ToString
        dv.RowFilter = "ID =  " & "'" & ID & "'" & " "

        If dv.Count <> 0 Then
            Return CInt(dv.Item(0)("Index")).ToString
        Else
            Return ""
        End If

    End Function
    ''' <summary>
    ''' Fills the 2012 ID list from the list of the option file's DLC version.
    ''' </summary>
    Sub LireIDTeams_OF2_2012()

        ' Version "4.00" reads the DLC 4 list. Any other version reads the base list.
        Dim Path_ID_Teams As String
        ' The comparison is an exact string match, so a version with any other text, such as
        ' "4.0", reads the base list.
        Select Case Version_DLC_OF_2012

            Case "4.00"
                Path_ID_Teams = Path_ID_Teams_DLC_4_2012_cfg
            Case Else

                Path_ID_Teams = Path_ID_Teams_2012_cfg


        End Select

        ' The chosen list replaces the whole content of Table_ID_Teams_2012_OF2.
        LireIDTeams(Main_Form.Table_ID_Teams_2012_OF2, Path_ID_Teams)

    End Sub

    ''' <summary>
    ''' Fills an ID list (Table_ID_Teams_2012_OF2, Table_ID_Teams_2013) from a semicolon-separated
    ''' text file, laid out as Export_Teams_List writes it. The first line is skipped, and each
    ''' other line must have at least four fields or Split leaves too few and indexing throws.
    ''' </summary>
    Sub LireIDTeams(ByVal Table As DataTable, ByVal Path As String)

        ' Cleared first so reading a second list does not append to the first.
        Table.Clear()

        Dim MyS As StreamReader
        Dim Linedata As String
        Dim a As Integer

        ' Encoding.Default reads the file in the system's ANSI code page, so names in the list
        ' must be saved in that encoding to read back unchanged.
        MyS = New System.IO.StreamReader(Path, System.Text.Encoding.Default)
        a = 0

        ' The loop reads the file to its end, and a blank line after the header is also split and
        ' indexed.
        While Not MyS.EndOfStream

            Linedata = MyS.ReadLine()
            ' a counts lines read so far, so a = 0 is the header line, which is skipped.
            If a > 0 Then

                row = Table.NewRow()
                ' Fields beyond the fourth are ignored. A line "5;101;Name;Real" gives Index_Team
                ' "5", ID "101", Name "Name" and Real_Name "Real".
                Dim tabl = Split(Linedata, ";")
                ' Index is a - 1, so the first data line gets Index 0, matching what
                ' Find_Index_IDTeam2_OF2_2012 returns for it.
                row("Index") = a - 1
                row("Index_Team") = tabl(0)
                row("ID") = tabl(1)
                row("Name") = tabl(2)
                row("Real_Name") = tabl(3)
                Table.Rows.Add(row)

            End If
            ' Incremented for every line, the header included, which keeps Index equal to the data
            ' line's position.
            a += 1

        End While
        ' Closing releases the file once all lines are read.
        MyS.Close()

    End Sub
#End Region
    End Module

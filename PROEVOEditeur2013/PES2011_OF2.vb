Imports System.Windows.Forms
Imports System.IO
Imports System.Data

''' <summary>
''' Reads the 2011 OF2 file into the players and teams tables of Main_Form. The row and Trow fields
''' hold the row under construction and are shared by all subs in this module.
''' </summary>
Module PES2011_OF2
    ''' <summary>
    ''' Reassigned by NewRow for every player and added to Table_Players_2011 at the end of each
    ''' iteration, so the value left behind after the loop is the last player row, which the table
    ''' already holds.
    ''' </summary>
    Dim row As DataRow
    ''' <summary>
    ''' Same pattern as row, but used by Lire_Teamname_OF2011: each new team row is filled
    ''' completely and then added before the next NewRow replaces the reference.
    ''' </summary>
    Dim Trow As DataRow


    ''''''''''''''''''''''   Fichier OF2   '''''''''''''''''''''''
#Region "OF2"
    ''' <summary>
    ''' Loads a 2011 OF2 file. The size must equal OF_Lenght_2011 exactly, because every section
    ''' below is read from fixed offsets. The team table must be built before kits, rosters and
    ''' formations, since those write into existing rows by index. Players and rosters must both be
    ''' loaded before FindPlayerInTeamAndClub_OF2011 links them.
    ''' </summary>
    Sub Charger_OF2011(ByVal filename As String)
        ' The bytes are stored only after the size check. On a mismatch, src_OF2011, the tables
        ' and Path_OF2011 still reflect the previous load.
        Dim bytes As Byte() = System.IO.File.ReadAllBytes(filename)
        ' ReadAllBytes pulls the whole file into memory before any check, so the length compared
        ' below is the exact byte count of the file on disk.
        Dim taille As String = bytes.Length
        ' Any length other than OF_Lenght_2011 rejects the file, whether it is one byte short or
        ' one byte long, because every section is taken from an absolute offset.
        If taille <> OF_Lenght_2011 Then

            ' The error is logged before any dialog, so the log holds the rejection even if the
            ' user closes the dialogs without reading them.
            MyLog.Write("Wrong file loaded", cLog.LEVEL._ERROR)
            ' This dialog and the MsgBox on the next line are modal and shown one after the other,
            ' so the expected size only appears after the first dialog is closed.
            System.Windows.Forms.MessageBox.Show("WRONG FILE" & vbLf & "The file is corrupted or open [PC] " & Original_OF_Name_2011, "PEES Info", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            ' OF_Lenght_2011 is concatenated into the message as the required size in bytes.
            MsgBox("The file should have : " & OF_Lenght_2011 & " octets")
            ' Leaving here skips every reader below, so no table is cleared and nothing from the
            ' rejected file reaches the tables.
            Exit Sub
        End If
        ' Every reader below copies its section out of this shared buffer at a fixed offset, so it
        ' must be assigned before any of them runs.
        src_OF2011 = bytes
        ' Formation tables are filled before any section of the file is read.
        Remplir_Tables_Formations_OF2011()
        ' Player rows depend on nothing else this Sub loads, so they can be built before the
        ' teams; FindPlayerInTeamAndClub_OF2011 at the end needs them to be in place.
        Read_data_players_OF2011()
        ' Creates one team row per team index. Lire_Kits_OF2011, Lire_Rosters_Numbers_OF2011 and
        ' Lire_Formations_OF2011 then write into Rows(i) and fail if these rows do not exist.
        Lire_Teamname_OF2011()
        ' Kit records are matched to team rows by position only, so this call must come after
        ' Lire_Teamname_OF2011 has added one row per team index.
        Lire_Kits_OF2011()
        ' Fills rosters_OF2011 and numbers_OF2011 for every team index and writes ID_Rosters into
        ' the existing team rows.
        Lire_Rosters_Numbers_OF2011()
        ' Only writes ID_Formation into the team rows and reads nothing filled by the roster step,
        ' so it could run before or after Lire_Rosters_Numbers_OF2011.
        Lire_Formations_OF2011()
        ' Must run last. It needs the player rows plus rosters_OF2011 and numbers_OF2011 filled
        ' for every team that is not skipped.
        FindPlayerInTeamAndClub_OF2011()

        ' There is no Try block here, so an exception in any reader above leaves this Sub before
        ' this log line, and the status label below keeps its old text.
        MyLog.Write("[PES 2011] OF2 loaded", cLog.LEVEL._NORMAL)
        ' The status bar text is set only on the success path, after every section has been read
        ' and linked.
        Main_Form.ToolStripStatusLabel_Infos.Text = "[PES 2011] OF2 loaded !"
        ' The path is recorded only after every section loaded without an exception.
        Path_OF2011 = filename
    End Sub

    '#################################################################################################################
    '#################################################################################################################
    '#################################################################################################################
    '################################################   DB PLAYERS   #################################################
    '#################################################################################################################
    '#################################################################################################################
    '#################################################################################################################

    Sub Read_data_players_OF2011()

        ' Clearing before adding keeps each row's position equal to its Index value, which
        ' FindPlayerInTeamAndClub_OF2011 relies on.
        Main_Form.Table_Players_2011.Clear()
        ' ReDim without Preserve allocates a new zeroed array of NB_Max_Players_OF_2011 *
        ' Data_Players_Lenght_2011 bytes, so nothing from an earlier load remains in it.
        ReDim Players_Data_2011(NB_Max_Players_OF_2011 * Data_Players_Lenght_2011 - 1)
        ' Relies on Charger_OF2011 having checked the file length. On a shorter buffer, BlockCopy
        ' throws ArgumentException.
        Buffer.BlockCopy(src_OF2011, Offset_OF_Players_2011, Players_Data_2011, 0, NB_Max_Players_OF_2011 * Data_Players_Lenght_2011)


        ' Player slot i covers bytes Data_Players_Lenght_2011 * i up to Data_Players_Lenght_2011 *
        ' (i + 1) - 1 of Players_Data_2011. With a record length L, slot 2 spans 2L to 3L - 1.
        For i As Integer = 0 To NB_Max_Players_OF_2011 - 1
            ' Only the inner array is allocated here. players_OF2011 must already have at least
            ' NB_Max_Players_OF_2011 elements.
            ReDim players_OF2011(i)(Data_Players_Lenght_2011 - 1)
            ' The slice is copied into its own array, so players_OF2011(i) keeps the raw bytes of
            ' player i after pl11 has moved on to the following players.
            Buffer.BlockCopy(Players_Data_2011, Data_Players_Lenght_2011 * i, players_OF2011(i), 0, Data_Players_Lenght_2011)
            ' pl11 decodes whatever slice was assigned last, so every property read below refers
            ' to player i.
            pl11.playerData = players_OF2011(i)

            ' NewRow only creates a row with the table's schema. The row stays detached until
            ' Rows.Add at the end of the iteration, so every column is set before the table sees
            ' it.
            row = Main_Form.Table_Players_2011.NewRow()
            ' Index equals i, and i is also the row's position in the table because rows are added
            ' in loop order after the Clear.
            row.Item("Index") = i
            ' PlayerID is the value FindPlayerInTeamAndClub_OF2011 searches for when it resolves
            ' the player IDs stored in the team rosters.
            row.Item("PlayerID") = pl11.PlayedID
            row.Item("First_ID") = pl11.FirstID
            row.Item("Fake_ID") = pl11.FakeID
            row.Item("PlayerType") = pl11.PlayedType
            row.Item("Nom") = pl11.PlayerName
            row.Item("NomDos") = pl11.ShirtName
            row.Item("Commentaire") = pl11.CallName
            row.Item("ActiveCallname") = pl11.ActiveCallname
            row.Item("EspacementLettre") = pl11.Spacing
            ' Nationality is stored exactly as pl11 returns it; it is not looked up against the
            ' team table here.
            row.Item("Nationalite") = pl11.Nationality
            row.Item("Age") = pl11.Age
            row.Item("PiedFort") = pl11.StrongerFoot
            row.Item("FrequenceBlessure") = pl11.Injury
            row.Item("TypedeProgression") = pl11.GrowthType
            row.Item("Attack_Level") = pl11.Attack_Level
            row.Item("Reputation") = pl11.Reputation
            ' From here the position-rating columns and the pl11 properties have different names
            ' (AV takes CF, SA takes SS and so on). The pairing on each line is the mapping, so
            ' change both sides together.
            row.Item("AV") = pl11.CF
            row.Item("SA") = pl11.SS
            row.Item("AI") = pl11.WF
            row.Item("MO") = pl11.AMF
            row.Item("ML") = pl11.SMF
            row.Item("MC") = pl11.CMF
            row.Item("AL") = pl11.WB
            row.Item("MdF") = pl11.DMF
            row.Item("AR") = pl11.SB
            row.Item("SAC") = pl11.CB
            row.Item("LAC") = pl11.CWP
            row.Item("GB") = pl11.GK
            row.Item("Coteprefere") = pl11.FavouredSide
            row.Item("Positionenregistree") = pl11.Registered
            row.Item("Attaque") = pl11.Attack
            row.Item("Defense") = pl11.Defence
            row.Item("Equilibre") = pl11.BodyBalance
            row.Item("VitesseMaximum") = pl11.TopSpeed
            row.Item("ConditionPhysique") = pl11.Stamina
            row.Item("Acceleration") = pl11.Acceleration
            row.Item("Reaction") = pl11.Response
            row.Item("Agilite") = pl11.Agility
            row.Item("PrDribble") = pl11.DribbleAcc
            row.Item("VtDribble") = pl11.DribbleSpeed
            row.Item("PrPasseCourte") = pl11.ShortPassAcc
            row.Item("VtPasseCourte") = pl11.ShortPassSpeed
            row.Item("PrPasseLongue") = pl11.LongPassAcc
            row.Item("VtPasseLongue") = pl11.LongPassSpeed
            row.Item("PrecisionTir") = pl11.ShootAcc
            row.Item("PuissanceTir") = pl11.ShootPower
            row.Item("TechniqueTir") = pl11.ShootTechnique
            row.Item("PrecisionCF") = pl11.FKAcc
            row.Item("Effet") = pl11.Swerve
            row.Item("Tete") = pl11.Header
            row.Item("Detente") = pl11.Jump
            row.Item("Technique") = pl11.Technique
            row.Item("Agressivite") = pl11.Aggression
            row.Item("Mental") = pl11.Mentality
            row.Item("TechniqueGardien") = pl11.GKSkill
            row.Item("Jeud'equipe") = pl11.TeamWork
            row.Item("Endurance") = pl11.ConditionFitness
            row.Item("PrPiedFaible") = pl11.WeakFootAcc
            row.Item("FrPiedFaible") = pl11.WeakFootFreq
            ' P01 to P19 keep the same names on both sides and are copied one to one.
            row.Item("P01") = pl11.P01
            row.Item("P02") = pl11.P02
            row.Item("P03") = pl11.P03
            row.Item("P04") = pl11.P04
            row.Item("P05") = pl11.P05
            row.Item("P06") = pl11.P06
            row.Item("P07") = pl11.P07
            row.Item("P08") = pl11.P08
            row.Item("P09") = pl11.P09
            row.Item("P10") = pl11.P10
            row.Item("P11") = pl11.P11
            row.Item("P12") = pl11.P12
            row.Item("P13") = pl11.P13
            row.Item("P14") = pl11.P14
            row.Item("P15") = pl11.P15
            row.Item("P16") = pl11.P16
            row.Item("P17") = pl11.P17
            row.Item("P18") = pl11.P18
            row.Item("P19") = pl11.P19

            ' S01 to S13 go to descriptively named columns, while S14 to S23 below are stored
            ' under their numbered names.
            row.Item("Reflexe") = pl11.S01
            row.Item("Passeur") = pl11.S02
            row.Item("Buteur1contre1") = pl11.S03
            row.Item("Penalty") = pl11.S04
            row.Item("Passesanscontrole") = pl11.S05
            row.Item("Exterieur") = pl11.S06
            row.Item("Marquage") = pl11.S07
            row.Item("TacleGlisse") = pl11.S08
            row.Item("Couverture") = pl11.S09
            row.Item("Defenseenligne") = pl11.S10
            row.Item("Gardiensurpenalty") = pl11.S11
            row.Item("Gardien1contre1") = pl11.S12
            row.Item("ToucheLongue") = pl11.S13
            ' These numbered columns are filled from S14 to S23. The separate S14_... to S20_...
            ' properties further down fill the named trick columns, so the two groups do not
            ' overwrite each other.
            row.Item("S14") = pl11.S14
            row.Item("S15") = pl11.S15
            row.Item("S16") = pl11.S16
            row.Item("S17") = pl11.S17
            row.Item("S18") = pl11.S18
            row.Item("S19") = pl11.S19
            row.Item("S20") = pl11.S20
            row.Item("S21") = pl11.S21
            row.Item("S22") = pl11.S22
            row.Item("S23") = pl11.S23
            ' The properties in this group have English names and the columns do not, so when
            ' looking for a column, search by the column name rather than the property.
            row.Item("Dribble") = pl11.Dribbling
            row.Item("Garderleballonendribble") = pl11.TacticalDribbling
            row.Item("Placement") = pl11.Positionning
            row.Item("Leader") = pl11.Playmaking
            row.Item("Buteur") = pl11.Scoring
            row.Item("Joueurdepointe") = pl11.PostPlayer
            row.Item("Lignes") = pl11.DFPositionning
            row.Item("Tiraucentre") = pl11.ShootFromDistance
            row.Item("Cote") = pl11.Side
            row.Item("Centre") = pl11.Centre
            row.Item("SpecialCurling") = pl11.Special_Curling_Shot

            ' Column and property names differ here (P20 holds P01_Overlapping_Run). Match on the
            ' column name when changing this mapping.
            row.Item("P20") = pl11.P01_Overlapping_Run
            ' P21 takes P02_Deep_Cover, following the same shift between column and property names
            ' as P20.
            row.Item("P21") = pl11.P02_Deep_Cover

            ' Each of these named trick columns gets its own S14_... to S20_... property, separate
            ' from the numbered S14 to S20 columns filled above.
            row.Item("CruyffTurn") = pl11.S14_Cruyff_Turn
            row.Item("ClassicalRoulette") = pl11.S15_Classical_Roulette
            row.Item("OneFootedRoulette") = pl11.S16_One_Footed_Roulette
            row.Item("FlipFlapDribble") = pl11.S17_FlipFlap
            row.Item("CRonaldoDribble") = pl11.S18_CR7
            row.Item("SpecialStepOver") = pl11.S19_Special_Step_Over
            row.Item("ChipBall") = pl11.S20_Chip_Ball


            ' Appearance fields start here. Each colour is split into three columns, one per red,
            ' green and blue component, in the order the property names show.
            row.Item("HairSlot") = pl11.HairSlot
            row.Item("HairMode") = pl11.HairMode
            row.Item("Hair_Color1_R") = pl11.Hair_Color1_R
            row.Item("Hair_Color2_G") = pl11.Hair_Color2_G
            row.Item("Hair_Color3_B") = pl11.Hair_Color3_B
            ' Hair accessory colours use the same three-part split as the hair colours above, each
            ' component in its own column.
            row.Item("Accessory_Hair_Color1_R") = pl11.Accessory_Hair_Color1_R
            row.Item("Accessory_Hair_Color2_G") = pl11.Accessory_Hair_Color2_G
            row.Item("Accessory_Hair_Color3_B") = pl11.Accessory_Hair_Color3_B

            row.Item("FaceSlot") = pl11.FaceSlot
            row.Item("FaceMode") = pl11.FaceMode

            ' Activation and linking flags are copied as pl11 returns them; LinkingHair and
            ' LinkingFace take the HasLinked... properties.
            row.Item("Activation_Hair") = pl11.Activation_Hair
            row.Item("Activation_Face") = pl11.Activation_Face
            row.Item("LinkingHair") = pl11.HasLinkedHair
            row.Item("LinkingFace") = pl11.HasLinkedFace
            row.Item("SkinColor") = pl11.SkinColor
            ' SkinTexture is filled from SkinType; the names differ but this single line is the
            ' pairing.
            row.Item("SkinTexture") = pl11.SkinType
            row.Item("Wrinkles") = pl11.Wrinkles
            row.Item("Facial_Build") = pl11.Facial_Build
            row.Item("Jaw_Width_Height") = pl11.Jaw_Width_Height
            row.Item("Jaw_Width_Width") = pl11.Jaw_Width_Width
            row.Item("Cheekbone_Size") = pl11.Cheekbone_Size
            row.Item("Cheek_Size") = pl11.Cheek_Size
            row.Item("Face_Size") = pl11.Face_Size
            row.Item("Face_Position") = pl11.Face_Position
            row.Item("Forehead") = pl11.Forehead
            row.Item("Eyebrow_Shape") = pl11.Eyebrow_Shape
            row.Item("Eyebrow_Thickness") = pl11.Eyebrow_Thickness
            row.Item("Eyebrow_Type") = pl11.Eyebrow_Type
            row.Item("Brows_Angle") = pl11.Brows_Angle
            row.Item("Brows_Height") = pl11.Brows_Height
            row.Item("Eyebrow_Spacing") = pl11.Eyebrow_Spacing
            row.Item("Brow_Lenght") = pl11.Brow_Lenght
            row.Item("Brows_Depth_Forehead") = pl11.Brows_Depth_Forehead
            row.Item("Brows_Darkness") = pl11.Brows_Darkness
            ' Eyebrow colour uses the same red, green, blue three-column split as hair and beard.
            row.Item("Eyebrow_Color1_R") = pl11.Eyebrow_Color1_R
            row.Item("Eyebrow_Color2_G") = pl11.Eyebrow_Color2_G
            row.Item("Eyebrow_Color3_B") = pl11.Eyebrow_Color3_B
            row.Item("Eyes") = pl11.Eyes
            row.Item("Bottom_Eyelid") = pl11.Bottom_Eyelid
            row.Item("Eye_Shape") = pl11.Eye_Shape
            row.Item("Eye_Size_Upper") = pl11.Eye_Size_Upper
            row.Item("Eye_Size_Lower") = pl11.Eye_Size_Lower
            row.Item("Eye_Width") = pl11.Eye_Width
            row.Item("Eye_Position_Height") = pl11.Eye_Position_Height
            row.Item("Eye_Position_Distance") = pl11.Eye_Position_Distance
            row.Item("Inner_Eye_Corner") = pl11.Inner_Eye_Corner
            row.Item("Eye_Corner") = pl11.Eye_Corner
            row.Item("Eyes_Depth") = pl11.Eyes_Depth
            row.Item("Eyes_Pupil_Size") = pl11.Eyes_Pupil_Size
            ' The column names spell out Vertical and Horizontal, while the properties end in Vert
            ' and Hori.
            row.Item("Eyes_Pupil_Position_Vertical") = pl11.Eyes_Pupil_Position_Vert
            row.Item("Eyes_Pupil_Position_Horizontal") = pl11.Eyes_Pupil_Position_Hori
            ' Eye colour uses two columns, unlike the three-component colours elsewhere in the
            ' row.
            row.Item("Eyes_Color1") = pl11.EyesColor1
            row.Item("Eyes_Color2") = pl11.EyesColor2
            ' Ear_Shape takes the value of Ear_Shape_Offset as pl11 returns it.
            row.Item("Ear_Shape") = pl11.Ear_Shape_Offset
            row.Item("Ears_Size_Lenght") = pl11.Ears_Size_Lenght
            row.Item("Ears_Size_Width") = pl11.Ears_Size_Width
            row.Item("Nose_Depth_Size1") = pl11.Nose_Depth_Size1
            row.Item("Nose_Depth_Size2") = pl11.Nose_Depth_Size2
            row.Item("Nasal_Bridge_Width_Lenght") = pl11.Nasal_Bridge_Width_Lenght
            row.Item("Nasal_Bridge_Width_Width") = pl11.Nasal_Bridge_Width_Width
            row.Item("Nasal_Bridge") = pl11.Nasal_Bridge
            row.Item("Nose_Angle") = pl11.Nose_Angle
            row.Item("Nostril_Shape_Angle") = pl11.Nostril_Shape_Angle
            row.Item("Nostril_Shape_Thickness") = pl11.Nostril_Shape_Thickness
            row.Item("Nostril_Size") = pl11.Nostril_Size
            row.Item("Mouth_Type") = pl11.Mouth_Type
            row.Item("Mouth_Width") = pl11.Mouth_Width
            row.Item("Mouth_Position") = pl11.Mouth_Position
            row.Item("Mouth_Depth_Lip_Protusion") = pl11.Mouth_Depth_Lip_Protusion
            row.Item("Mouth_Depth") = pl11.Mouth_Depth
            row.Item("Mouth_Upper_Lip_Thickness") = pl11.Mouth_Upper_Lip_Thickness
            row.Item("Mouth_Upper_Lip_Shape") = pl11.Mouth_Upper_Lip_Shape
            row.Item("Mouth_Lower_Lip_Thickness") = pl11.Mouth_Lower_Lip_Thickness
            row.Item("Mouth_Lower_Lip_Shape") = pl11.Mouth_Lower_Lip_Shape
            row.Item("Mouth_Shape") = pl11.Mouth_Shape
            row.Item("Jaw_Lenght") = pl11.Jaw_Lenght
            row.Item("Jaw_Width") = pl11.Jaw_Width
            row.Item("Jaw_Depth") = pl11.Jaw_Depth
            row.Item("Beard_Type") = pl11.Beard_Type
            row.Item("Beard_Darkness") = pl11.Beard_Darkness
            ' Beard colour is the last three-component colour in the row and uses the same R, G, B
            ' order.
            row.Item("Beard_Color1_R") = pl11.Beard_Color1_R
            row.Item("Beard_Color2_G") = pl11.Beard_Color2_G
            row.Item("Beard_Color3_B") = pl11.Beard_Color3_B

            ' Body measurements: Taille takes Height and Poids takes Weight, and the rest follow
            ' the property names loosely, for example LegCirc from Thigh_Size.
            row.Item("Taille") = pl11.Height
            row.Item("Poids") = pl11.Weight
            row.Item("NeckLength") = pl11.Neck_Lenght
            row.Item("NeckWidth") = pl11.Neck_Size
            row.Item("ShoulderHeight") = pl11.Shoulder_Height
            row.Item("ShoulderWidth") = pl11.Shoulder_Width
            row.Item("Chest") = pl11.Chest_Measurement
            row.Item("Waist") = pl11.Waist_Size
            row.Item("Arm") = pl11.Arm_Size
            row.Item("LegCirc") = pl11.Thigh_Size
            row.Item("Calf") = pl11.Calf_Size
            row.Item("LegLength") = pl11.Leg_Lenght
            row.Item("HeadLength") = pl11.Head_Lenght
            row.Item("HeadWidth") = pl11.Head_Width
            row.Item("HeadDepth") = pl11.Head_Depth


            ' Equipment and accessories. Each bracelet, wristband and undershort has one column
            ' for the item and a matching C... or Color... column for its colour.
            row.Item("Boots") = pl11.Boot
            row.Item("Gloves") = pl11.Gloves
            row.Item("FBR") = pl11.FriendshipBraceletRight
            row.Item("CFBR") = pl11.FriendshipBraceletRightColour
            row.Item("FBL") = pl11.FriendshipBraceletLeft
            row.Item("CFBL") = pl11.FriendshipBraceletLeftColour
            row.Item("WBR") = pl11.WristbandRight
            row.Item("CWBR") = pl11.WristbandRightColour
            row.Item("WBL") = pl11.WristbandLeft
            row.Item("CWBL") = pl11.WristbandLeftColour
            row.Item("UnderShort") = pl11.Undershorts
            row.Item("ColorUnderShort") = pl11.UndershortsColour
            row.Item("Tape") = pl11.Tape
            row.Item("UniformSocks") = pl11.UniformSocks
            row.Item("UniformSleeves") = pl11.UniformSleeves
            row.Item("Untucked") = pl11.Untucked_shirt
            row.Item("Tight_kit") = pl11.Tight_Kit
            row.Item("Inners") = pl11.Inners
            ' Play-style and celebration fields: MouvDribble, CoupFranc, TirauBut and Degagement
            ' take the dribbling, free-kick, penalty and drop-kick styles.
            row.Item("MouvDribble") = pl11.DribblingStyle
            row.Item("CoupFranc") = pl11.FreeKickStyle
            row.Item("TirauBut") = pl11.PenaltyKickStyle
            row.Item("Degagement") = pl11.DropKickStyle
            row.Item("Danseapresbut1") = pl11.GoalCelebration1
            row.Item("Danseapresbut2") = pl11.GoalCelebration2
            ' -1 means the player is in no roster of that kind. FindPlayerInTeamAndClub_OF2011
            ' overwrites these for players found in a roster; everyone else keeps -1 and " ".
            row.Item("SelNat") = -1
            ' Team is shared by clubs and extra clubs in FindPlayerInTeamAndClub_OF2011, so -1
            ' here means the player was found in neither kind of roster.
            row.Item("Team") = -1
            row.Item("Other") = -1
            row.Item("Classic") = -1
            ' The number columns start as a single space, not an empty string.
            ' FindPlayerInTeamAndClub_OF2011 replaces them with the raw number byte only for
            ' rostered players.
            row.Item("NumeroClub") = " "
            row.Item("NumeroSelNat") = " "
            row.Item("NumeroClassic") = " "
            row.Item("Numero_Other") = " "

            ' These columns are not read from this file and start empty.
            row.Item("FaceKitserver") = ""
            row.Item("HairKitserver") = ""
            row.Item("BootKitserver") = ""
            ' Rows.Add appends at position i, which keeps Rows(i) and the Index column in step for
            ' the lookups done later.
            Main_Form.Table_Players_2011.Rows.Add(row)
        Next


    End Sub

    '#################################################################################################################
    '#################################################################################################################
    '#################################################################################################################
    '################################################   DB TEAMS   ###################################################
    '#################################################################################################################
    '#################################################################################################################
    '#################################################################################################################

    'Noms des équipes
    Sub Lire_Teamname_OF2011()

        ' Receives the array returned by LireColor for Color1. The code reads positions 0 to 2, so
        ' LireColor must return at least three elements.
        Dim valTemp() As Integer

        ' Clearing here makes Rows(i) in the later subs refer to team i of this file.
        Main_Form.Table_Teams_2011.Clear()
        ' The factor 1 leaves the size unchanged. New Byte(n - 1) {} holds n bytes, so the buffer
        ' is NB_Max_Teams_OF_2011 * Data_TeamNames_Lenght_2011 bytes long.
        Teams_Data_2011 = New Byte(1 * NB_Max_Teams_OF_2011 * Data_TeamNames_Lenght_2011 - 1) {}
        ' The copy length is taken from the buffer just allocated, so both size expressions stay
        ' in agreement if the allocation changes.
        Buffer.BlockCopy(src_OF2011, Offset_OF_TeamsNames_2011, Teams_Data_2011, 0, Teams_Data_2011.Length)

        'Chants des équipes
        Chants_Data_2011 = New Byte(1 * NB_Max_Teams_OF_2011 * Data_Chants_Lenght_2011 - 152 - 1) {}
        ' This buffer is 152 bytes shorter than NB_Max_Teams_OF_2011 full chant records. Reading 4
        ' bytes at Data_Chants_Lenght_2011 * i for the last team therefore needs
        ' Data_Chants_Lenght_2011 >= 156, or BlockCopy throws ArgumentException.
        Buffer.BlockCopy(src_OF2011, Offset_OF_Chants_2011, Chants_Data_2011, 0, Chants_Data_2011.Length)

        ' Team i's name record starts at byte Data_TeamNames_Lenght_2011 * i of Teams_Data_2011,
        ' and its chant record at byte Data_Chants_Lenght_2011 * i of Chants_Data_2011.
        For i As Integer = 0 To NB_Max_Teams_OF_2011 - 1
            ' nations_OF2011 must already have at least NB_Max_Teams_OF_2011 elements; only the
            ' inner arrays are allocated.
            ReDim nations_OF2011(i)(Data_TeamNames_Lenght_2011 - 1)
            ' A separate copy per team keeps nations_OF2011(i) holding team i's raw name record
            ' after team11 moves on.
            Buffer.BlockCopy(Teams_Data_2011, Data_TeamNames_Lenght_2011 * i, nations_OF2011(i), 0, Data_TeamNames_Lenght_2011)
            ' Like pl11, team11 decodes whichever record was assigned last, so the property reads
            ' below all describe team i.
            team11.teamData = nations_OF2011(i)

            ' Only the first 4 bytes of each chant record are kept and decoded by other11.
            ReDim other_OF2011(i)(3)
            ' Only 4 bytes starting at the record's first byte are copied; the rest of each chant
            ' record is not read by this loader.
            Buffer.BlockCopy(Chants_Data_2011, Data_Chants_Lenght_2011 * i, other_OF2011(i), 0, 4)
            ' other11 decodes the 4-byte slice; its Chant value fills the Chants column further
            ' down.
            other11.OtherData = other_OF2011(i)

            ' Each team row is filled completely before it is added at the end of the iteration.
            Trow = Main_Form.Table_Teams_2011.NewRow()
            Trow.Item("Index") = i
            ' ID comes from the name record. ID_Kits, ID_Rosters and ID_Formation are filled later
            ' from the IDs found in the kit, roster and formation records, so the four can differ.
            Trow.Item("ID") = team11.IDTeam
            ' Order_Base keeps the position in the file, so the team table's order can change
            ' later without losing where the team came from.
            Trow.Item("Order_Base") = i
            ' TeamName1 and each language column take the matching team11 property unchanged.
            Trow.Item("TeamName1") = team11.TeamName
            Trow.Item("TeamName_French") = team11.TeamName_French
            Trow.Item("TeamName_German") = team11.TeamName_German
            Trow.Item("TeamName_Italian") = team11.TeamName_Italian
            Trow.Item("TeamName_Spanish") = team11.TeamName_Spanish
            Trow.Item("TeamName_Japanese") = team11.TeamName_Japanese
            Trow.Item("TeamName_Korean") = team11.TeamName_Korean
            Trow.Item("TeamName_Chinese") = team11.TeamName_Chinese
            Trow.Item("TeamName_USA") = team11.TeamName_USA
            Trow.Item("TeamName_Polish") = team11.TeamName_Polish
            Trow.Item("TeamName_Portugues") = team11.TeamName_Portugues
            Trow.Item("TeamName_Mexican") = team11.TeamName_Mexican
            Trow.Item("TeamName_Russian") = team11.TeamName_Russian
            Trow.Item("TeamName_Greek") = team11.TeamName_Greek
            Trow.Item("TeamName_Swedish") = team11.TeamName_Swedish
            Trow.Item("TeamName_Dutch") = team11.TeamName_Dutch
            Trow.Item("TeamName_Brasilian") = team11.TeamName_Brasilian
            Trow.Item("TeamName_Turkish") = team11.TeamName_Turkish
            Trow.Item("TeamName_Unk") = team11.TeamName_Unk
            ' These columns do not come from this file and start empty.
            Trow.Item("TeamName2") = ""
            ' TeamAbrev and Stadium are read from the name record, while the empty columns around
            ' them have no source in this file.
            Trow.Item("TeamAbrev") = team11.TeamAbrev
            Trow.Item("Stadium") = team11.Stadium
            Trow.Item("HomeStadium") = ""
            Trow.Item("Built") = ""
            Trow.Item("Capacity") = ""
            Trow.Item("City") = ""
            Trow.Item("HomeBall") = ""
            ' Kit locations and activation flags stay 0 until Lire_Kits_OF2011 overwrites them.
            Trow.Item("GKHomeLoc") = 0
            Trow.Item("GKAwayLoc") = 0
            Trow.Item("PlHomeLoc") = 0
            Trow.Item("PlAwayLoc") = 0
            Trow.Item("ActivGKHome") = 0
            Trow.Item("ActivGKAway") = 0
            Trow.Item("ActivPlHome") = 0
            Trow.Item("ActivPlAway") = 0


            ' Color1 is stored as the string form of the value, and that same string is parsed for
            ' the components.
            Trow.Item("Color1") = team11.Color1.ToString()
            ' valTemp holds the red, green and blue values of Color1 at positions 0, 1 and 2.
            valTemp = LireColor(team11.Color1.ToString())
            ' Red_1, Green_1 and Blue_1 hold Color1's components as integers, and the banner
            ' offset decision below is based on them.
            Trow.Item("Red_1") = valTemp(0)
            Trow.Item("Green_1") = valTemp(1)
            Trow.Item("Blue_1") = valTemp(2)

            ' If any two of the three colour components are 255, the banner offset is 4; otherwise
            ' it is 18. For example, (255, 255, 0) gives 4 and (255, 0, 0) gives 18.
            If valTemp(1) = 255 And valTemp(2) = 255 Then Trow.Item("Offset_Banner") = 4 : GoTo equiped
            ' Checks the red and blue pair; the line before checks green and blue, and the line
            ' after checks red and green.
            If valTemp(0) = 255 And valTemp(2) = 255 Then Trow.Item("Offset_Banner") = 4 : GoTo equiped
            If valTemp(0) = 255 And valTemp(1) = 255 Then Trow.Item("Offset_Banner") = 4 : GoTo equiped
            If valTemp(0) = 255 And valTemp(1) = 255 And valTemp(2) = 255 Then Trow.Item("Offset_Banner") = 4 : GoTo equiped

            ' Reached only when fewer than two components are 255.
            Trow.Item("Offset_Banner") = 18
' Both paths of the banner decision meet here: the 4 branches by jumping, the 18 branch by falling
' through.
equiped:

            ' Color2 and Color3 are stored only as strings and are not split into components the
            ' way Color1 is.
            Trow.Item("Color2") = team11.Color2.ToString()
            Trow.Item("Color3") = team11.Color3.ToString()


            ' ActivChant comes from the name record, while Chants comes from the separate 4-byte
            ' chant slice decoded by other11.
            Trow.Item("ActivChant") = team11.ActivChant
            Trow.Item("Chants") = other11.Chant

            ' Flags and SlotFlag are not read from this file.
            Trow.Item("Flags") = 0
            Trow.Item("SlotFlag") = 0

            ' ID_Kits, ID_Rosters and ID_Formation are overwritten by the later subs. ActivID1 and
            ' ActivID22 stay 0 in this loader.
            Trow.Item("ID_Kits") = 0
            Trow.Item("ID_Rosters") = 0
            Trow.Item("ActivID1") = 0
            Trow.Item("ActivID22") = 0

            ' IDLogo and ID3 are the only other IDs taken from the name record; they are stored as
            ' team11 returns them.
            Trow.Item("IDLogo") = team11.IDLogo
            Trow.Item("ID3") = team11.ID3
            ' Set to 0 here so the column has a value before Lire_Formations_OF2011 writes the ID
            ' found in the formation record.
            Trow.Item("ID_Formation") = 0

            ' Every kit field gets a value here so that no column is DBNull before
            ' Lire_Kits_OF2011 fills it.
            Trow.Item("GKHome3DModel") = 0
            Trow.Item("GKHomeCollar") = 0
            ' The Flag and Tecfit columns take False rather than 0, the same kind of value
            ' Lire_Kits_OF2011 later copies from kits11.
            Trow.Item("GKHomeFlag") = False
            Trow.Item("GKHomeBackNameLoc") = 0
            Trow.Item("GKHomeNameShape") = 0
            Trow.Item("GKHomeShortNumPos") = 0
            Trow.Item("GKHomeFrontNumPos") = 0
            Trow.Item("GKHomeShirtColor") = 0
            Trow.Item("GKHomeShortColor") = 0
            Trow.Item("GKHomeSocksColor") = 0
            Trow.Item("GKHomeSecondShirtColor") = 0
            Trow.Item("GKHomeSleeve") = 0
            Trow.Item("GKHomeBack_Num_Pos_LR") = 0
            Trow.Item("GKHomeBack_Num_Size") = 0
            Trow.Item("GKHomeFront_Num_Size") = 0
            Trow.Item("GKHomeFront_Num_Pos_UD") = 0
            Trow.Item("GKHomeFront_Num_Pos_LR") = 0
            Trow.Item("GKHomeShort_Num_Size") = 0
            Trow.Item("GKHomeShort_Num_Pos_LR") = 0
            Trow.Item("GKHomeShort_Num_Pos_UD") = 0
            Trow.Item("GKHome_Font_Pos") = 0
            Trow.Item("GKHome_Font_Size") = 0
            Trow.Item("GKHome_Tecfit") = False
            Trow.Item("GKHome_Icon_Form") = 0
            Trow.Item("GKHome_Long_Sleeve_Badge_Left_Pos") = 0
            Trow.Item("GKHome_Short_Sleeve_Badge_Left_Pos") = 0
            Trow.Item("GKHome_Long_Sleeve_Badge_Right_Pos") = 0
            Trow.Item("GKHome_Short_Sleeve_Badge_Right_Pos") = 0

            ' The outfield home kit uses the same column set as the goalkeeper home kit, with the
            ' Pl prefix in place of GK.
            Trow.Item("PlHome3DModel") = 0
            Trow.Item("PlHomeCollar") = 0
            Trow.Item("PlHomeFlag") = False
            Trow.Item("PlHomeBackNameLoc") = 0
            Trow.Item("PlHomeNameShape") = 0
            Trow.Item("PlHomeShortNumPos") = 0
            Trow.Item("PlHomeFrontNumPos") = 0
            Trow.Item("PlHomeShirtColor") = 0
            Trow.Item("PlHomeShortColor") = 0
            Trow.Item("PlHomeSocksColor") = 0
            Trow.Item("PlHomeSecondShirtColor") = 0
            Trow.Item("PlHomeSleeve") = 0
            Trow.Item("PlHomeBack_Num_Pos_LR") = 0
            Trow.Item("PlHomeBack_Num_Size") = 0
            Trow.Item("PlHomeFront_Num_Size") = 0
            Trow.Item("PlHomeFront_Num_Pos_UD") = 0
            Trow.Item("PlHomeFront_Num_Pos_LR") = 0
            Trow.Item("PlHomeShort_Num_Size") = 0
            Trow.Item("PlHomeShort_Num_Pos_LR") = 0
            Trow.Item("PlHomeShort_Num_Pos_UD") = 0
            Trow.Item("PlHome_Font_Pos") = 0
            Trow.Item("PlHome_Font_Size") = 0
            Trow.Item("PlHome_Tecfit") = False
            Trow.Item("PlHome_Icon_Form") = 0
            Trow.Item("PlHome_Long_Sleeve_Badge_Left_Pos") = 0
            Trow.Item("PlHome_Short_Sleeve_Badge_Left_Pos") = 0
            Trow.Item("PlHome_Long_Sleeve_Badge_Right_Pos") = 0
            Trow.Item("PlHome_Short_Sleeve_Badge_Right_Pos") = 0

            ' The away goalkeeper kit repeats the same set of columns with the GKAway prefix.
            Trow.Item("GKAway3DModel") = 0
            Trow.Item("GKAwayCollar") = 0
            Trow.Item("GKAwayFlag") = False
            Trow.Item("GKAwayBackNameLoc") = 0
            Trow.Item("GKAwayNameShape") = 0
            Trow.Item("GKAwayShortNumPos") = 0
            Trow.Item("GKAwayFrontNumPos") = 0
            Trow.Item("GKAwayShirtColor") = 0
            Trow.Item("GKAwayShortColor") = 0
            Trow.Item("GKAwaySocksColor") = 0
            Trow.Item("GKAwaySecondShirtColor") = 0
            Trow.Item("GKAwaySleeve") = 0
            Trow.Item("GKAwayBack_Num_Pos_LR") = 0
            Trow.Item("GKAwayBack_Num_Size") = 0
            Trow.Item("GKAwayFront_Num_Size") = 0
            Trow.Item("GKAwayFront_Num_Pos_UD") = 0
            Trow.Item("GKAwayFront_Num_Pos_LR") = 0
            Trow.Item("GKAwayShort_Num_Size") = 0
            Trow.Item("GKAwayShort_Num_Pos_LR") = 0
            Trow.Item("GKAwayShort_Num_Pos_UD") = 0
            Trow.Item("GKAway_Font_Pos") = 0
            Trow.Item("GKAway_Font_Size") = 0
            Trow.Item("GKAway_Tecfit") = False
            Trow.Item("GKAway_Icon_Form") = 0
            Trow.Item("GKAway_Long_Sleeve_Badge_Left_Pos") = 0
            Trow.Item("GKAway_Short_Sleeve_Badge_Left_Pos") = 0
            Trow.Item("GKAway_Long_Sleeve_Badge_Right_Pos") = 0
            Trow.Item("GKAway_Short_Sleeve_Badge_Right_Pos") = 0

            ' The away outfield kit is the last of the four kit blocks and has the same shape as
            ' the others.
            Trow.Item("PlAway3DModel") = 0
            Trow.Item("PlAwayCollar") = 0
            Trow.Item("PlAwayFlag") = False
            Trow.Item("PlAwayBackNameLoc") = 0
            Trow.Item("PlAwayNameShape") = 0
            Trow.Item("PlAwayShortNumPos") = 0
            Trow.Item("PlAwayFrontNumPos") = 0
            Trow.Item("PlAwayShirtColor") = 0
            Trow.Item("PlAwayShortColor") = 0
            Trow.Item("PlAwaySocksColor") = 0
            Trow.Item("PlAwaySecondShirtColor") = 0
            Trow.Item("PlAwaySleeve") = 0
            Trow.Item("PlAwayBack_Num_Pos_LR") = 0
            Trow.Item("PlAwayBack_Num_Size") = 0
            Trow.Item("PlAwayFront_Num_Size") = 0
            Trow.Item("PlAwayFront_Num_Pos_UD") = 0
            Trow.Item("PlAwayFront_Num_Pos_LR") = 0
            Trow.Item("PlAwayShort_Num_Size") = 0
            Trow.Item("PlAwayShort_Num_Pos_LR") = 0
            Trow.Item("PlAwayShort_Num_Pos_UD") = 0
            Trow.Item("PlAway_Font_Pos") = 0
            Trow.Item("PlAway_Font_Size") = 0
            Trow.Item("PlAway_Tecfit") = False
            Trow.Item("PlAway_Icon_Form") = 0
            Trow.Item("PlAway_Long_Sleeve_Badge_Left_Pos") = 0
            Trow.Item("PlAway_Short_Sleeve_Badge_Left_Pos") = 0
            Trow.Item("PlAway_Long_Sleeve_Badge_Right_Pos") = 0
            Trow.Item("PlAway_Short_Sleeve_Badge_Right_Pos") = 0

            ' Rows.Add appends at position i, so after the loop Rows(i) is team i for
            ' Lire_Kits_OF2011, Lire_Rosters_Numbers_OF2011 and Lire_Formations_OF2011.
            Main_Form.Table_Teams_2011.Rows.Add(Trow)
        Next


    End Sub


    '#################################################################################################################
    '#################################################################################################################
    '#################################################################################################################
    '################################################   DB KITS   ####################################################
    '#################################################################################################################
    '#################################################################################################################
    '#################################################################################################################


    'Lecture Kits
    Sub Lire_Kits_OF2011()

        ''''''''''''''''''
        'Kits Équipes
        ''''''''''''''''''
        ReDim Kits_Data_2011(NB_Max_Teams_OF_2011 * Data_Kits_Lenght_2011 - 1)
        ' One kit record per team. Record i belongs to team row i by position, not by ID.
        Buffer.BlockCopy(src_OF2011, Offset_OF_Kits_2011, Kits_Data_2011, 0, NB_Max_Teams_OF_2011 * Data_Kits_Lenght_2011)

        ' The loop covers every team slot, matching the number of rows Lire_Teamname_OF2011 added.
        For i As Integer = 0 To NB_Max_Teams_OF_2011 - 1

            ReDim kits_OF2011(i)(Data_Kits_Lenght_2011 - 1)
            ' Team i's kit record starts at byte Data_Kits_Lenght_2011 * i; copying it gives
            ' kits_OF2011(i) its own raw bytes.
            Buffer.BlockCopy(Kits_Data_2011, Data_Kits_Lenght_2011 * i, kits_OF2011(i), 0, Data_Kits_Lenght_2011)
            ' kits11 decodes the most recently assigned record, so every read below refers to team
            ' i.
            kits11.KitsData = kits_OF2011(i)

            ' Needs Lire_Teamname_OF2011 to have added NB_Max_Teams_OF_2011 rows. ID_Kits keeps
            ' the ID stored in the kit record itself, which is separate from the row's ID column.
            Main_Form.Table_Teams_2011.Rows(i).Item("ID_Kits") = kits11.IDTeam
            ' The four kit location values overwrite the 0 placeholders written while the team
            ' rows were built.
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHomeLoc") = kits11.GKHomeLocation
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAwayLoc") = kits11.GKAwayLocation
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHomeLoc") = kits11.PlHomeLocation
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAwayLoc") = kits11.PlAwayLocation

            ' The activation flags overwrite their 0 placeholders in the same way, one per kit.
            Main_Form.Table_Teams_2011.Rows(i).Item("ActivGKHome") = kits11.ActivGKHome
            Main_Form.Table_Teams_2011.Rows(i).Item("ActivGKAway") = kits11.ActivGKAway
            Main_Form.Table_Teams_2011.Rows(i).Item("ActivPlHome") = kits11.ActivPlHome
            Main_Form.Table_Teams_2011.Rows(i).Item("ActivPlAway") = kits11.ActivPlAway

            ' The goalkeeper home kit block. Each column takes the kits11 property with the
            ' matching prefix; the only naming differences are the NumLoc/NumPos pair and
            ' Icon_Formation going to Icon_Form.
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHome3DModel") = kits11.GKHome3DModel
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHomeCollar") = kits11.GKHomeCollar
            ' Replaces the False placeholder with whatever GKHomeFlag returns.
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHomeFlag") = kits11.GKHomeFlag
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHomeBackNameLoc") = kits11.GKHomeBackNameLoc
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHomeNameShape") = kits11.GKHomeNameShape
            ' The kit properties are named ...NumLoc, while the columns are named ...NumPos.
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHomeShortNumPos") = kits11.GKHomeShortNumLoc
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHomeFrontNumPos") = kits11.GKHomeFrontNumLoc
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHomeShirtColor") = kits11.GKHome_Shirt_Color
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHomeShortColor") = kits11.GKHome_Short_Color
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHomeSocksColor") = kits11.GKHome_Socks_Color
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHomeSecondShirtColor") = kits11.GKHome_Shirt_Second_Color
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHomeSleeve") = kits11.GKHomeSleeve
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHomeBack_Num_Pos_LR") = kits11.GKHomeBack_Num_Pos_LR
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHomeBack_Num_Size") = kits11.GKHomeBack_Num_Size
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHomeFront_Num_Size") = kits11.GKHomeFront_Num_Size
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHomeFront_Num_Pos_UD") = kits11.GKHomeFront_Num_Pos_UD
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHomeFront_Num_Pos_LR") = kits11.GKHomeFront_Num_Pos_LR
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHomeShort_Num_Size") = kits11.GKHomeShort_Num_Size
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHomeShort_Num_Pos_LR") = kits11.GKHomeShort_Num_Pos_LR
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHomeShort_Num_Pos_UD") = kits11.GKHomeShort_Num_Pos_UD
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHome_Font_Pos") = kits11.GKHome_Font_Pos
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHome_Font_Size") = kits11.GKHome_Font_Size
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHome_Tecfit") = kits11.GKHome_Tecfit
            ' The Icon_Form column takes the Icon_Formation property; this naming difference
            ' repeats in all four kit blocks.
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHome_Icon_Form") = kits11.GKHome_Icon_Formation
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHome_Long_Sleeve_Badge_Left_Pos") = kits11.GKHome_Long_Sleeve_Badge_Left_Pos
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHome_Short_Sleeve_Badge_Left_Pos") = kits11.GKHome_Short_Sleeve_Badge_Left_Pos
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHome_Long_Sleeve_Badge_Right_Pos") = kits11.GKHome_Long_Sleeve_Badge_Right_Pos
            Main_Form.Table_Teams_2011.Rows(i).Item("GKHome_Short_Sleeve_Badge_Right_Pos") = kits11.GKHome_Short_Sleeve_Badge_Right_Pos
            ' The outfield home kit block reads the Pl-prefixed kits11 properties from the same
            ' kit record.
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHome3DModel") = kits11.PlHome3DModel
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHomeCollar") = kits11.PlHomeCollar
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHomeFlag") = kits11.PlHomeFlag
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHomeBackNameLoc") = kits11.PlHomeBackNameLoc
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHomeNameShape") = kits11.PlHomeNameShape
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHomeShortNumPos") = kits11.PlHomeShortNumLoc
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHomeFrontNumPos") = kits11.PlHomeFrontNumLoc
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHomeShirtColor") = kits11.PlHome_Shirt_Color
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHomeShortColor") = kits11.PlHome_Short_Color
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHomeSocksColor") = kits11.PlHome_Socks_Color
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHomeSecondShirtColor") = kits11.PlHome_Shirt_Second_Color
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHomeSleeve") = kits11.PlHomeSleeve
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHomeBack_Num_Pos_LR") = kits11.PlHomeBack_Num_Pos_LR
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHomeBack_Num_Size") = kits11.PlHomeBack_Num_Size
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHomeFront_Num_Size") = kits11.PlHomeFront_Num_Size
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHomeFront_Num_Pos_UD") = kits11.PlHomeFront_Num_Pos_UD
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHomeFront_Num_Pos_LR") = kits11.PlHomeFront_Num_Pos_LR
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHomeShort_Num_Size") = kits11.PlHomeShort_Num_Size
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHomeShort_Num_Pos_LR") = kits11.PlHomeShort_Num_Pos_LR
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHomeShort_Num_Pos_UD") = kits11.PlHomeShort_Num_Pos_UD
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHome_Font_Pos") = kits11.PlHome_Font_Pos
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHome_Font_Size") = kits11.PlHome_Font_Size
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHome_Tecfit") = kits11.PlHome_Tecfit
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHome_Icon_Form") = kits11.PlHome_Icon_Formation
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHome_Long_Sleeve_Badge_Left_Pos") = kits11.PlHome_Long_Sleeve_Badge_Left_Pos
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHome_Short_Sleeve_Badge_Left_Pos") = kits11.PlHome_Short_Sleeve_Badge_Left_Pos
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHome_Long_Sleeve_Badge_Right_Pos") = kits11.PlHome_Long_Sleeve_Badge_Right_Pos
            Main_Form.Table_Teams_2011.Rows(i).Item("PlHome_Short_Sleeve_Badge_Right_Pos") = kits11.PlHome_Short_Sleeve_Badge_Right_Pos

            ' The away goalkeeper block reads the GKAway properties from the same kit record.
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAway3DModel") = kits11.GKAway3DModel
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAwayCollar") = kits11.GKAwayCollar
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAwayFlag") = kits11.GKAwayFlag
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAwayBackNameLoc") = kits11.GKAwayBackNameLoc
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAwayNameShape") = kits11.GKAwayNameShape
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAwayShortNumPos") = kits11.GKAwayShortNumLoc
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAwayFrontNumPos") = kits11.GKAwayFrontNumLoc
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAwayShirtColor") = kits11.GKAway_Shirt_Color
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAwayShortColor") = kits11.GKAway_Short_Color
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAwaySocksColor") = kits11.GKAway_Socks_Color
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAwaySecondShirtColor") = kits11.GKAway_Shirt_Second_Color
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAwaySleeve") = kits11.GKAwaySleeve
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAwayBack_Num_Pos_LR") = kits11.GKAwayBack_Num_Pos_LR
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAwayBack_Num_Size") = kits11.GKAwayBack_Num_Size
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAwayFront_Num_Size") = kits11.GKAwayFront_Num_Size
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAwayFront_Num_Pos_UD") = kits11.GKAwayFront_Num_Pos_UD
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAwayFront_Num_Pos_LR") = kits11.GKAwayFront_Num_Pos_LR
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAwayShort_Num_Size") = kits11.GKAwayShort_Num_Size
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAwayShort_Num_Pos_LR") = kits11.GKAwayShort_Num_Pos_LR
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAwayShort_Num_Pos_UD") = kits11.GKAwayShort_Num_Pos_UD
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAway_Font_Pos") = kits11.GKAway_Font_Pos
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAway_Font_Size") = kits11.GKAway_Font_Size
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAway_Tecfit") = kits11.GKAway_Tecfit
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAway_Icon_Form") = kits11.GKAway_Icon_Formation
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAway_Long_Sleeve_Badge_Left_Pos") = kits11.GKAway_Long_Sleeve_Badge_Left_Pos
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAway_Short_Sleeve_Badge_Left_Pos") = kits11.GKAway_Short_Sleeve_Badge_Left_Pos
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAway_Long_Sleeve_Badge_Right_Pos") = kits11.GKAway_Long_Sleeve_Badge_Right_Pos
            Main_Form.Table_Teams_2011.Rows(i).Item("GKAway_Short_Sleeve_Badge_Right_Pos") = kits11.GKAway_Short_Sleeve_Badge_Right_Pos


            ' The away outfield block finishes the record; after it, every kit column of team row
            ' i holds data from the file.
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAway3DModel") = kits11.PlAway3DModel
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAwayCollar") = kits11.PlAwayCollar
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAwayFlag") = kits11.PlAwayFlag
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAwayBackNameLoc") = kits11.PlAwayBackNameLoc
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAwayNameShape") = kits11.PlAwayNameShape
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAwayShortNumPos") = kits11.PlAwayShortNumLoc
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAwayFrontNumPos") = kits11.PlAwayFrontNumLoc
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAwayShirtColor") = kits11.PlAway_Shirt_Color
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAwayShortColor") = kits11.PlAway_Short_Color
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAwaySocksColor") = kits11.PlAway_Socks_Color
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAwaySecondShirtColor") = kits11.PlAway_Shirt_Second_Color
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAwaySleeve") = kits11.PlAwaySleeve
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAwayBack_Num_Pos_LR") = kits11.PlAwayBack_Num_Pos_LR
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAwayBack_Num_Size") = kits11.PlAwayBack_Num_Size
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAwayFront_Num_Size") = kits11.PlAwayFront_Num_Size
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAwayFront_Num_Pos_UD") = kits11.PlAwayFront_Num_Pos_UD
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAwayFront_Num_Pos_LR") = kits11.PlAwayFront_Num_Pos_LR
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAwayShort_Num_Size") = kits11.PlAwayShort_Num_Size
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAwayShort_Num_Pos_LR") = kits11.PlAwayShort_Num_Pos_LR
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAwayShort_Num_Pos_UD") = kits11.PlAwayShort_Num_Pos_UD
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAway_Font_Pos") = kits11.PlAway_Font_Pos
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAway_Font_Size") = kits11.PlAway_Font_Size
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAway_Tecfit") = kits11.PlAway_Tecfit
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAway_Icon_Form") = kits11.PlAway_Icon_Formation
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAway_Long_Sleeve_Badge_Left_Pos") = kits11.PlAway_Long_Sleeve_Badge_Left_Pos
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAway_Short_Sleeve_Badge_Left_Pos") = kits11.PlAway_Short_Sleeve_Badge_Left_Pos
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAway_Long_Sleeve_Badge_Right_Pos") = kits11.PlAway_Long_Sleeve_Badge_Right_Pos
            Main_Form.Table_Teams_2011.Rows(i).Item("PlAway_Short_Sleeve_Badge_Right_Pos") = kits11.PlAway_Short_Sleeve_Badge_Right_Pos
        Next


    End Sub


    '#################################################################################################################
    '#################################################################################################################
    '#################################################################################################################
    '################################################   DB ROSTERS   #################################################
    '#################################################################################################################      
    '#################################################################################################################


    'Lire N° des joueurs + rosters
    Sub Lire_Rosters_Numbers_OF2011()

        ' One roster-and-numbers record per team index.
        ReDim Rosters_Numbers_Data_2011(NB_Max_Teams_OF_2011 * Data_Rosters_Numbers_Lenght_2011 - 1)
        ' All roster-and-number records are copied in one contiguous block starting at
        ' Offset_OF_Rosters_Numbers_2011, each Data_Rosters_Numbers_Lenght_2011 bytes long.
        Buffer.BlockCopy(src_OF2011, Offset_OF_Rosters_Numbers_2011, Rosters_Numbers_Data_2011, 0, NB_Max_Teams_OF_2011 * Data_Rosters_Numbers_Lenght_2011)

        ' Record index used by the shifted range. For i = 310 it is 298, the lowest record that
        ' range reads.
        Dim tmpInt As Integer
        ' Every team index gets a roster and a numbers array, including indexes past NB_Teams_OF,
        ' because FindPlayerInTeamAndClub_OF2011 reads both arrays for every team it does not
        ' skip.
        For i As Integer = 0 To NB_Max_Teams_OF_2011 - 1
            ' tmpInt is computed for every team but is only used by the shifted range.
            tmpInt = i - 12


            ' The two branches differ only in the record index they read (tmpInt or i). Both fill
            ' the same three arrays and the ID_Rosters column.
            Select Case i
                ' Only this range is shifted. Team indexes below 310, and any from NB_Teams_OF up,
                ' fall into Case Else and read their own record. If NB_Teams_OF is 310 or less,
                ' the range is empty and nothing is shifted.
                Case 310 To NB_Teams_OF - 1
                    ' Only the inner array is allocated, so rosters_numbers_OF2011 must already
                    ' have an element for every team index.
                    ReDim rosters_numbers_OF2011(i)(Data_Rosters_Numbers_Lenght_2011 - 1)

                    ' Teams 310 to NB_Teams_OF - 1 read the record 12 slots earlier (tmpInt = i -
                    ' 12). For example, team 315 starts at byte 303 *
                    ' Data_Rosters_Numbers_Lenght_2011, the same record team 303 reads.
                    Buffer.BlockCopy(Rosters_Numbers_Data_2011, Data_Rosters_Numbers_Lenght_2011 * (tmpInt), rosters_numbers_OF2011(i), 0, Data_Rosters_Numbers_Lenght_2011)
                    ' rost_numb11 decodes the whole shifted record; only its IDTeam is used here.
                    rost_numb11.Rosters_NumbersData = rosters_numbers_OF2011(i)
                    ' ID_Rosters is the ID found in the record that was read, so for shifted teams
                    ' it comes from record i - 12.
                    Main_Form.Table_Teams_2011.Rows(i).Item("ID_Rosters") = rost_numb11.IDTeam

                    ' The roster array is sized to Data_Rosters_Lenght_2011, the block that
                    ' FindPlayerInTeamAndClub_OF2011 reads 32 IDs from.
                    ReDim rosters_OF2011(i)(Data_Rosters_Lenght_2011 - 1)
                    ' Each roster record is laid out as the team ID
                    ' (Data_IDTeam_Rosters_Numbers_Lenght_2011 bytes), then the roster, then the
                    ' shirt numbers. The three lengths must fit inside
                    ' Data_Rosters_Numbers_Lenght_2011.
                    Buffer.BlockCopy(Rosters_Numbers_Data_2011, Data_IDTeam_Rosters_Numbers_Lenght_2011 + Data_Rosters_Numbers_Lenght_2011 * (tmpInt), rosters_OF2011(i), 0, Data_Rosters_Lenght_2011)

                    ' The numbers array holds one byte per roster slot, read by slot index in
                    ' FindPlayerInTeamAndClub_OF2011.
                    ReDim numbers_OF2011(i)(Data_Numbers_Lenght_2011 - 1)
                    ' The shirt numbers come right after the roster inside the same record.
                    Buffer.BlockCopy(Rosters_Numbers_Data_2011, Data_IDTeam_Rosters_Numbers_Lenght_2011 + Data_Rosters_Lenght_2011 + Data_Rosters_Numbers_Lenght_2011 * (tmpInt), numbers_OF2011(i), 0, Data_Numbers_Lenght_2011)


                ' Team i reads record i, at byte Data_Rosters_Numbers_Lenght_2011 * i.
                Case Else
                    ' The unshifted branch allocates the same inner arrays as the shifted one.
                    ReDim rosters_numbers_OF2011(i)(Data_Rosters_Numbers_Lenght_2011 - 1)
                    ' For example, team 5 copies bytes 5 * Data_Rosters_Numbers_Lenght_2011
                    ' onward, the full record belonging to its own index.
                    Buffer.BlockCopy(Rosters_Numbers_Data_2011, Data_Rosters_Numbers_Lenght_2011 * i, rosters_numbers_OF2011(i), 0, Data_Rosters_Numbers_Lenght_2011)
                    rost_numb11.Rosters_NumbersData = rosters_numbers_OF2011(i)
                    ' ID_Rosters receives the ID from team i's own record, so for these teams it
                    ' comes from the same index as the row.
                    Main_Form.Table_Teams_2011.Rows(i).Item("ID_Rosters") = rost_numb11.IDTeam

                    ReDim rosters_OF2011(i)(Data_Rosters_Lenght_2011 - 1)
                    ' Team 5's roster begins Data_IDTeam_Rosters_Numbers_Lenght_2011 bytes into
                    ' record 5, just past the record's team ID.
                    Buffer.BlockCopy(Rosters_Numbers_Data_2011, Data_IDTeam_Rosters_Numbers_Lenght_2011 + Data_Rosters_Numbers_Lenght_2011 * (i), rosters_OF2011(i), 0, Data_Rosters_Lenght_2011)

                    ReDim numbers_OF2011(i)(Data_Numbers_Lenght_2011 - 1)
                    ' Team 5's numbers begin after the ID and the roster, at
                    ' Data_IDTeam_Rosters_Numbers_Lenght_2011 + Data_Rosters_Lenght_2011 + 5 *
                    ' Data_Rosters_Numbers_Lenght_2011.
                    Buffer.BlockCopy(Rosters_Numbers_Data_2011, Data_IDTeam_Rosters_Numbers_Lenght_2011 + Data_Rosters_Lenght_2011 + Data_Rosters_Numbers_Lenght_2011 * (i), numbers_OF2011(i), 0, Data_Numbers_Lenght_2011)

            End Select
        Next


    End Sub


    '#################################################################################################################
    '#################################################################################################################
    '#################################################################################################################
    '###########################################   DB FORMATIONS    ##################################################
    '#################################################################################################################
    '#################################################################################################################
    '#################################################################################################################

    'Lire Formations 
    Sub Lire_Formations_OF2011()

        ' ReDim allocates a fresh buffer of one formation record per team index, replacing the
        ' previous load's data.
        ReDim Formations_Data_2011(NB_Max_Teams_OF_2011 * Data_Formations_Lenght_2011 - 1)
        ' One formation record per team index, read from Offset_OF_Formations_2011.
        Buffer.BlockCopy(src_OF2011, Offset_OF_Formations_2011, Formations_Data_2011, 0, NB_Max_Teams_OF_2011 * Data_Formations_Lenght_2011)

        ' Plays the same role as in Lire_Rosters_Numbers_OF2011: the record index for the shifted
        ' range.
        Dim tmpInt As Integer

        ' Every team row receives an ID_Formation value, overwriting the 0 written by
        ' Lire_Teamname_OF2011.
        For i As Integer = 0 To NB_Max_Teams_OF_2011 - 1
            tmpInt = i - 12
            Select Case i
                ' Same 12-slot shift as the rosters: team i in 310 to NB_Teams_OF - 1 takes
                ' formation record i - 12. For example, team 320 takes record 308.
                Case 310 To NB_Teams_OF - 1
                    ' Only the inner array is allocated; formation_OF2011 must already have an
                    ' element for every team index.
                    ReDim formation_OF2011(i)(Data_Formations_Lenght_2011 - 1)
                    ' Team 320 copies from byte 308 * Data_Formations_Lenght_2011, the same bytes
                    ' team 308 copies in the Case Else branch.
                    Buffer.BlockCopy(Formations_Data_2011, Data_Formations_Lenght_2011 * (tmpInt), formation_OF2011(i), 0, Data_Formations_Lenght_2011)

                    ' form11_OF decodes the most recently assigned record; only IDTeam is read
                    ' from it here.
                    form11_OF.formationData = formation_OF2011(i)
                    ' ID_Formation is the ID inside the record that was read, which for shifted
                    ' teams is record i - 12.
                    Main_Form.Table_Teams_2011.Rows(i).Item("ID_Formation") = form11_OF.IDTeam

                ' All team indexes outside 310 to NB_Teams_OF - 1 take their own formation record.
                Case Else
                    ReDim formation_OF2011(i)(Data_Formations_Lenght_2011 - 1)
                    ' Team i's record starts at byte Data_Formations_Lenght_2011 * i.
                    Buffer.BlockCopy(Formations_Data_2011, Data_Formations_Lenght_2011 * (i), formation_OF2011(i), 0, Data_Formations_Lenght_2011)

                    form11_OF.formationData = formation_OF2011(i)
                    ' ID_Formation receives the ID from team i's own formation record.
                    Main_Form.Table_Teams_2011.Rows(i).Item("ID_Formation") = form11_OF.IDTeam
            End Select
        Next


    End Sub


    '#################################################################################################################
    '#################################################################################################################
    '#################################################################################################################
    '#################################################################################################################
    '#################################################################################################################
    '#################################################################################################################
    '#################################################################################################################
    '#################################################################################################################
    '#################################################################################################################
    '#################################################################################################################


    Sub FindPlayerInTeamAndClub_OF2011()

        ' Holds the Index column of the matched player as text; it is converted back to an integer
        ' to address the table row.
        Dim strIndex As String
        ' Player ID read from the current roster slot; values of 0 or less are ignored.
        Dim targetPID As Integer
        ' Slot counter from 0 to 31 within the current team's roster.
        Dim intTemp As Integer
        ' The shirt number byte for the current slot, widened to Integer.
        Dim targetNum As Integer
        ' The view is used only for PlayerID lookups; writes go to Table_Players_2011 by row
        ' position.
        Dim myView As DataView = New System.Data.DataView(Main_Form.Table_Players_2011)
        ' Position of the match inside the sorted view, or -1 when Find finds no player.
        Dim rowView As Integer

        ' Teams are walked in ascending index order; when a later team writes the same column of
        ' the same player, its value replaces the earlier one.
        For i As Integer = 0 To NB_Max_Teams_OF_2011 - 1
            Select Case i
                ' Teams 298 to 309 are skipped. Their roster records are also read by teams 310 to
                ' 321 (shifted by 12), so each of those records links players only once, under the
                ' higher team index.
                Case 298 To 309
                ' Every other team index, including those past NB_Teams_OF, has its roster
                ' scanned.
                Case Else
                    ' Reset for each team so the scan always starts at slot 0.
                    intTemp = 0
                    ' Do ... Loop Until tests at the end, so the body runs for slots 0 through 31
                    ' and stops once the counter reaches 32.
                    Do
                        ' The roster holds 32 Int32 player IDs, with slot k at byte 4 * k, so
                        ' Data_Rosters_Lenght_2011 must be at least 128. BitConverter uses machine
                        ' byte order, which is little-endian on Windows x86/x64.
                        targetPID = BitConverter.ToInt32(rosters_OF2011(i), 0 + (4 * intTemp))
                        ' The shirt number for slot k is byte k of the numbers block, so
                        ' Data_Numbers_Lenght_2011 must be at least 32. The raw byte value is what
                        ' gets stored in the player row.
                        targetNum = numbers_OF2011(i)(intTemp)
                        ' An ID of 0 or less marks an empty slot and is never looked up.
                        If targetPID > 0 Then
                            ' The loop only writes the roster columns and never PlayerID, so the
                            ' view's order on PlayerID stays valid across iterations.
                            myView.Sort = "PlayerID"
                            ' Find needs the view sorted on PlayerID and returns -1 when no player
                            ' has that ID, in which case the slot is ignored. Find returns a
                            ' single row, so if PlayerIDs are duplicated only one player row is
                            ' linked.
                            rowView = myView.Find(targetPID)
                            If rowView >= 0 Then
                                ' The Index column equals the row's position in
                                ' Table_Players_2011, because Read_data_players_OF2011 clears the
                                ' table and adds rows in order. Sorting the DataView does not
                                ' reorder the table, so Rows(CInt(strIndex)) reaches the same
                                ' player.
                                strIndex = myView.Item(rowView)("Index").ToString
                                Select Case i
                                    ' Select Case takes the first range that matches, so if ranges
                                    ' overlap the earlier case wins. Teams are walked in ascending
                                    ' order, so a player listed by two teams of the same kind
                                    ' keeps the higher team index and its number.
                                    Case 0 To Last_National_Team
                                        ' For example, if slot 3 of team 7 holds ID 1500, number
                                        ' byte 3 is 10, and 7 is within 0 to Last_National_Team,
                                        ' the player with PlayerID 1500 gets SelNat 7 and
                                        ' NumeroSelNat 10.
                                        Main_Form.Table_Players_2011.Rows(CInt(strIndex)).Item("SelNat") = i
                                        Main_Form.Table_Players_2011.Rows(CInt(strIndex)).Item("NumeroSelNat") = targetNum
                                    ' Classic teams have their own pair of columns, so a player
                                    ' can keep a national, a classic and a club link together.
                                    Case First_Classic To Last_Classic
                                        Main_Form.Table_Players_2011.Rows(CInt(strIndex)).Item("Classic") = i
                                        Main_Form.Table_Players_2011.Rows(CInt(strIndex)).Item("NumeroClassic") = targetNum
                                    ' The club link goes to Team and NumeroClub, replacing the -1
                                    ' and " " placeholders for this player.
                                    Case First_Club To Last_Club
                                        Main_Form.Table_Players_2011.Rows(CInt(strIndex)).Item("Team") = i
                                        Main_Form.Table_Players_2011.Rows(CInt(strIndex)).Item("NumeroClub") = targetNum
                                    ' Extra clubs write the same Team and NumeroClub columns as
                                    ' clubs. A player listed by both ends up with whichever team
                                    ' index is higher.
                                    Case First_Extra_Club To Last_Extra_Club
                                        ' Extra clubs write the same Team and NumeroClub columns
                                        ' as ordinary clubs.
                                        Main_Form.Table_Players_2011.Rows(CInt(strIndex)).Item("Team") = i
                                        Main_Form.Table_Players_2011.Rows(CInt(strIndex)).Item("NumeroClub") = targetNum
                                    ' Any team index outside the named ranges is stored in Other
                                    ' and Numero_Other.
                                    Case Else
                                        ' Other collects every team index not covered by the four
                                        ' named ranges, for example indexes past Last_Extra_Club
                                        ' if none of the ranges reach them.
                                        Main_Form.Table_Players_2011.Rows(CInt(strIndex)).Item("Other") = i
                                        ' Numero_Other takes the number byte for that slot in the
                                        ' same way as the other number columns.
                                        Main_Form.Table_Players_2011.Rows(CInt(strIndex)).Item("Numero_Other") = targetNum
                                End Select
                            End If

                        End If
                        ' Exactly 32 slots are read per team.
                        intTemp += 1
                    Loop Until intTemp = 32
            End Select
        Next


    End Sub


#End Region

End Module

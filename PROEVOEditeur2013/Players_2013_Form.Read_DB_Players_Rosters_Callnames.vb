' Reads three byte buffers (players, team rosters with shirt numbers, and callnames) into the
' matching DataTables on Main_Form. Each reader parses the same header: a UInt32 entry count, then
' 12-byte entries that give a block offset and a block size. It copies one block out, cuts it into
' fixed-length records, and hands each record to a shared parser object (pl13, rost_numb13,
' Callnames13) whose properties fill a new row. The parsers and the shared field row are
' overwritten for every record. Each reader clears its table first, so calling it again rebuilds
' the table rather than appending to it.
Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Rebuilds Table_Players_2013 from Players_DB_dt04_Unz using only the first header entry. It
    ''' also sets the shared fields Offset_DB_04_Players_2013, Players_Data_OF2013 and
    ''' NB_Players_Max_DB_2013 and keeps each raw record in players_OF2013, so those fields describe
    ''' the most recent load.
    ''' </summary>
    Sub Read_data_players_DB()

        ' Clearing before the loop keeps a second call from leaving the rows of the first call
        ' alongside the new ones.
        Main_Form.Table_Players_2013.Clear()

        ' The entry count is the UInt32 at byte 0, read in the machine's byte order and converted
        ' to Integer. The two arrays are declared without a type, so they are Object arrays
        ' holding boxed UInteger values.
        Dim NbEntry As Integer = BitConverter.ToUInt32(Players_DB_dt04_Unz, 0)
        Dim teams_table(NbEntry - 1)
        Dim data_pl_off_table(NbEntry - 1)

        ' Entries sit in 12-byte strides from byte 8: the block offset at 8 + i*12 and the block
        ' size at 12 + i*12. For example, entry 1 reads its offset at byte 20 and its size at byte
        ' 24. The other four bytes of each stride are not read here.
        For i = 0 To NbEntry - 1
            teams_table(i) = BitConverter.ToUInt32(Players_DB_dt04_Unz, 8 + i * 12)
            data_pl_off_table(i) = BitConverter.ToUInt32(Players_DB_dt04_Unz, 12 + i * 12)
        Next

        ' Only entry 0 is used. With a count of 0 the arrays are empty and indexing element 0
        ' raises IndexOutOfRangeException, so the header must hold at least one entry.
        Offset_DB_04_Players_2013 = teams_table(0)

        ' The buffer is sized exactly to the block. Buffer.BlockCopy throws if offset plus size
        ' runs past the end of Players_DB_dt04_Unz.
        Players_Data_OF2013 = New Byte(data_pl_off_table(0) - 1) {}
        Buffer.BlockCopy(Players_DB_dt04_Unz, Offset_DB_04_Players_2013, Players_Data_OF2013, 0, data_pl_off_table(0))
        ' The record count is block length divided by record length; "/" gives a Double, which
        ' CInt rounds to an Integer. For example, a 250000-byte block with 100-byte records gives
        ' 2500 players.
        NB_Players_Max_DB_2013 = CInt(Players_Data_OF2013.Length / Data_Players_Lenght_2013)

        'Récupération des données joueurs originaux 
        For i = 0 To NB_Players_Max_DB_2013 - 1

            ' Each record gets its own array, so players_OF2013(i) does not share storage with
            ' Players_Data_OF2013. players_OF2013 must already have room for
            ' NB_Players_Max_DB_2013 slots.
            players_OF2013(i) = New Byte(Data_Players_Lenght_2013 - 1) {}
            Buffer.BlockCopy(Players_Data_OF2013, Data_Players_Lenght_2013 * i, players_OF2013(i), 0, Data_Players_Lenght_2013)

            ' pl13 is a single shared parser. Assigning playerData points it at record i, so every
            ' property read below reflects this record until the next pass replaces it.
            pl13.playerData = players_OF2013(i)

            row = Main_Form.Table_Players_2013.NewRow
            ' Index is the record's position in the block, so its byte offset there is Index *
            ' Data_Players_Lenght_2013.
            row("Index") = i
            row("PlayerID") = pl13.PlayedID
            row("First_ID") = pl13.FirstID
            row("Fake_ID") = pl13.FakeID
            row("PlayerType") = pl13.PlayedType
            row("Japanese_Name") = pl13.Player_Japanese_Name
            row("Nom") = pl13.PlayerName
            row("NomDos") = pl13.ShirtName
            ' Column names and property names do not always match. Commentaire takes CallName,
            ' Acceleration takes Defence_Resistance, and Agressivite takes Attack_Resistance.
            ' These pairs define what each table column holds.
            row("Commentaire") = pl13.CallName
            row("ActiveCallname") = pl13.ActiveCallname
            row("EspacementLettre") = pl13.Spacing
            row("Nationalite") = pl13.Nationality
            row("Age") = pl13.Age
            row("PiedFort") = pl13.StrongerFoot
            row("FrequenceBlessure") = pl13.Injury
            row("TypedeProgression") = pl13.GrowthType
            row("Attack_Level") = pl13.Attack_Level
            row("Reputation") = pl13.Reputation
            row("GK") = pl13.GK
            row("RB") = pl13.RB
            row("CB") = pl13.CB
            row("SW") = pl13.SW
            row("LB") = pl13.LB
            row("RMF") = pl13.RMF
            row("AMF") = pl13.AMF
            row("CMF") = pl13.CMF
            row("DMF") = pl13.DMF
            row("LMF") = pl13.LMF
            row("RWF") = pl13.RWF
            row("SS") = pl13.SS
            row("CF") = pl13.CF
            row("LWF") = pl13.LWF
            row("Coteprefere") = pl13.FavouredSide
            row("Positionenregistree") = pl13.Registered_Position
            row("Attaque") = pl13.Attack
            row("Defense") = pl13.Defence
            row("Equilibre") = pl13.BodyBalance
            row("VitesseMaximum") = pl13.TopSpeed
            row("ConditionPhysique") = pl13.Stamina
            row("Acceleration") = pl13.Defence_Resistance
            row("Reaction") = pl13.Response
            row("Agilite") = pl13.Agility
            row("PrDribble") = pl13.DribbleAcc
            row("VtDribble") = pl13.DribbleSpeed
            row("PrPasseCourte") = pl13.ShortPassAcc
            row("VtPasseCourte") = pl13.ShortPassSpeed
            row("PrPasseLongue") = pl13.LongPassAcc
            row("VtPasseLongue") = pl13.LongPassSpeed
            row("PrecisionTir") = pl13.ShootAcc
            row("PuissanceTir") = pl13.ShootPower
            row("TechniqueTir") = pl13.ShootTechnique
            row("PrecisionCF") = pl13.FKAcc
            row("Effet") = pl13.Swerve
            row("Tete") = pl13.Header
            row("Detente") = pl13.Jump
            row("Technique") = pl13.Technique
            row("Agressivite") = pl13.Attack_Resistance
            row("Mental") = pl13.Mentality
            row("TechniqueGardien") = pl13.GKSkill
            row("Jeud'equipe") = pl13.TeamWork
            row("Endurance") = pl13.ConditionFitness
            row("PrPiedFaible") = pl13.WeakFootAcc
            row("FrPiedFaible") = pl13.WeakFootFreq

            ' P01 to P18 are copied into columns of the same names.
            row("P01") = pl13.P01
            row("P02") = pl13.P02
            row("P03") = pl13.P03
            row("P04") = pl13.P04
            row("P05") = pl13.P05
            row("P06") = pl13.P06
            row("P07") = pl13.P07
            row("P08") = pl13.P08
            row("P09") = pl13.P09
            row("P10") = pl13.P10
            row("P11") = pl13.P11
            row("P12") = pl13.P12
            row("P13") = pl13.P13
            row("P14") = pl13.P14
            row("P15") = pl13.P15
            row("P16") = pl13.P16
            row("P17") = pl13.P17
            row("P18") = pl13.P18

            ' S01 to S03 go into descriptive column names, while S04 to S26 keep their own names
            ' as column names.
            row("Passesanscontrole") = pl13.S01
            row("Exterieur") = pl13.S02
            row("ToucheLongue") = pl13.S03
            row("S04") = pl13.S04
            row("S05") = pl13.S05
            row("S06") = pl13.S06
            row("S07") = pl13.S07
            row("S08") = pl13.S08
            row("S09") = pl13.S09
            row("S10") = pl13.S10
            row("S11") = pl13.S11
            row("S12") = pl13.S12
            row("S13") = pl13.S13
            row("S14") = pl13.S14
            row("S15") = pl13.S15
            row("S16") = pl13.S16
            row("S17") = pl13.S17
            row("S18") = pl13.S18
            row("S19") = pl13.S19
            row("S20") = pl13.S20
            row("S21") = pl13.S21
            row("S22") = pl13.S22
            row("S23") = pl13.S23
            row("S24") = pl13.S24
            row("S25") = pl13.S25
            row("S26") = pl13.S26

            row("HairSlot") = pl13.HairSlot
            row("HairMode") = pl13.HairMode
            row("Hair_Color1_R") = pl13.Hair_Color1_R
            row("Hair_Color2_G") = pl13.Hair_Color2_G
            row("Hair_Color3_B") = pl13.Hair_Color3_B
            row("Accessory_Hair_Color1_R") = pl13.Accessory_Hair_Color1_R
            row("Accessory_Hair_Color2_G") = pl13.Accessory_Hair_Color2_G
            row("Accessory_Hair_Color3_B") = pl13.Accessory_Hair_Color3_B

            row("FaceSlot") = pl13.FaceSlot
            row("FaceMode") = pl13.FaceMode


            row("Activation_Hair") = pl13.Activation_Hair
            row("Activation_Face") = pl13.Activation_Face

            row("LinkingHair") = pl13.HasLinkedHair
            row("LinkingFace") = pl13.HasLinkedFace

            row("SkinColor") = pl13.SkinColor
            row("SkinTexture") = pl13.SkinType
            row("Wrinkles") = pl13.Wrinkles
            row("Facial_Build") = pl13.Facial_Build
            row("Jaw_Width_Height") = pl13.Jaw_Width_Height
            row("Jaw_Width_Width") = pl13.Jaw_Width_Width
            row("Cheekbone_Size") = pl13.Cheekbone_Size
            row("Cheek_Size") = pl13.Cheek_Size
            row("Face_Size") = pl13.Face_Size
            row("Face_Position") = pl13.Face_Position
            row("Forehead") = pl13.Forehead

            row("Eyebrow_Shape") = pl13.Eyebrow_Shape
            row("Eyebrow_Thickness") = pl13.Eyebrow_Thickness
            row("Eyebrow_Type") = pl13.Eyebrow_Type
            row("Brows_Angle") = pl13.Brows_Angle
            row("Brows_Height") = pl13.Brows_Height
            row("Eyebrow_Spacing") = pl13.Eyebrow_Spacing
            row("Brow_Lenght") = pl13.Brow_Lenght
            row("Brows_Depth_Forehead") = pl13.Brows_Depth_Forehead
            row("Brows_Darkness") = pl13.Brows_Darkness
            row("Eyebrow_Color1_R") = pl13.Eyebrow_Color1_R
            row("Eyebrow_Color2_G") = pl13.Eyebrow_Color2_G
            row("Eyebrow_Color3_B") = pl13.Eyebrow_Color3_B

            row("Eyes") = pl13.Eyes
            row("Bottom_Eyelid") = pl13.Bottom_Eyelid

            row("Eye_Shape") = pl13.Eye_Shape
            row("Eye_Size_Upper") = pl13.Eye_Size_Upper
            row("Eye_Size_Lower") = pl13.Eye_Size_Lower
            row("Eye_Width") = pl13.Eye_Width
            row("Eye_Position_Height") = pl13.Eye_Position_Height
            row("Eye_Position_Distance") = pl13.Eye_Position_Distance

            row("Inner_Eye_Corner") = pl13.Inner_Eye_Corner
            row("Eye_Corner") = pl13.Eye_Corner

            row("Eyes_Depth") = pl13.Eyes_Depth
            row("Eyes_Pupil_Size") = pl13.Eyes_Pupil_Size
            row("Eyes_Pupil_Position_Vertical") = pl13.Eyes_Pupil_Position_Vert
            row("Eyes_Pupil_Position_Horizontal") = pl13.Eyes_Pupil_Position_Hori

            row("Eyes_Color1") = pl13.EyesColor1
            row("Eyes_Color2") = pl13.EyesColor2

            row("Ear_Shape") = pl13.Ear_Shape_Offset
            row("Ears_Size_Lenght") = pl13.Ears_Size_Lenght
            row("Ears_Size_Width") = pl13.Ears_Size_Width

            row("Nose_Depth_Size1") = pl13.Nose_Depth_Size1
            row("Nose_Depth_Size2") = pl13.Nose_Depth_Size2
            row("Nasal_Bridge_Width_Lenght") = pl13.Nasal_Bridge_Width_Lenght
            row("Nasal_Bridge_Width_Width") = pl13.Nasal_Bridge_Width_Width
            row("Nasal_Bridge") = pl13.Nasal_Bridge
            row("Nose_Angle") = pl13.Nose_Angle
            row("Nostril_Shape_Angle") = pl13.Nostril_Shape_Angle
            row("Nostril_Shape_Thickness") = pl13.Nostril_Shape_Thickness
            row("Nostril_Size") = pl13.Nostril_Size

            row("Mouth_Type") = pl13.Mouth_Type
            row("Mouth_Width") = pl13.Mouth_Width
            row("Mouth_Position") = pl13.Mouth_Position
            row("Mouth_Depth_Lip_Protusion") = pl13.Mouth_Depth_Lip_Protusion
            row("Mouth_Depth") = pl13.Mouth_Depth
            row("Mouth_Upper_Lip_Thickness") = pl13.Mouth_Upper_Lip_Thickness
            row("Mouth_Upper_Lip_Shape") = pl13.Mouth_Upper_Lip_Shape
            row("Mouth_Lower_Lip_Thickness") = pl13.Mouth_Lower_Lip_Thickness
            row("Mouth_Lower_Lip_Shape") = pl13.Mouth_Lower_Lip_Shape
            row("Mouth_Shape") = pl13.Mouth_Shape

            row("Jaw_Lenght") = pl13.Jaw_Lenght
            row("Jaw_Width") = pl13.Jaw_Width
            row("Jaw_Depth") = pl13.Jaw_Depth
            row("Jaw_Neck_Line") = pl13.Jaw_Neck_Line

            row("Beard_Type") = pl13.Beard_Type
            row("Beard_Darkness") = pl13.Beard_Darkness
            row("Beard_Color1_R") = pl13.Beard_Color1_R
            row("Beard_Color2_G") = pl13.Beard_Color2_G
            row("Beard_Color3_B") = pl13.Beard_Color3_B

            row("Taille") = pl13.Height
            row("Poids") = pl13.Weight

            row("NeckLength") = pl13.Neck_Lenght
            row("NeckWidth") = pl13.Neck_Size
            row("ShoulderHeight") = pl13.Shoulder_Height
            row("ShoulderWidth") = pl13.Shoulder_Width
            row("Chest") = pl13.Chest_Measurement
            row("Waist") = pl13.Waist_Size
            row("Arm") = pl13.Arm_Size
            row("LegCirc") = pl13.Thigh_Size
            row("Calf") = pl13.Calf_Size
            row("LegLength") = pl13.Leg_Lenght
            row("HeadLength") = pl13.Head_Lenght
            row("HeadWidth") = pl13.Head_Width
            row("HeadDepth") = pl13.Head_Depth
            row("Boots") = pl13.Boot
            row("Gloves") = pl13.Gloves
            row("FBR") = pl13.FriendshipBraceletRight
            row("CFBR") = pl13.FriendshipBraceletRightColour
            row("FBL") = pl13.FriendshipBraceletLeft
            row("CFBL") = pl13.FriendshipBraceletLeftColour
            row("WBR") = pl13.WristbandRight
            row("CWBR") = pl13.WristbandRightColour
            row("WBL") = pl13.WristbandLeft
            row("CWBL") = pl13.WristbandLeftColour

            row("UnderShort") = pl13.Undershorts
            row("ColorUnderShort") = pl13.UndershortsColour
            row("Tape") = pl13.Tape
            row("UniformSocks") = pl13.UniformSocks
            row("UniformSleeves") = pl13.UniformSleeves
            row("Untucked") = pl13.Untucked_shirt
            row("Tight_kit") = pl13.Tight_Kit
            row("Inners") = pl13.Inners

            row("MouvDribble") = pl13.DribblingStyle
            row("CoupFranc") = pl13.FreeKickStyle
            row("TirauBut") = pl13.PenaltyKickStyle
            row("Degagement") = pl13.DropKickStyle
            row("Danseapresbut1") = pl13.GoalCelebration1
            row("Danseapresbut2") = pl13.GoalCelebration2

            ' These columns are not read from the player record. Every row starts with -1 in the
            ' four link columns, a single space in the four number columns, and empty strings in
            ' the three kit server columns.
            row("SelNat") = -1
            row("Team") = -1
            row("Other") = -1
            row("Classic") = -1
            row("NumeroClub") = " "
            row("NumeroSelNat") = " "
            row("NumeroClassic") = " "
            row("Numero_Other") = " "

            row("FaceKitserver") = ""
            row("HairKitserver") = ""
            row("BootKitserver") = ""

            ' NewRow only builds a detached row with the table's schema; the row becomes part of
            ' Table_Players_2013 only when added here, after all columns are set.
            Main_Form.Table_Players_2013.Rows.Add(row)

        Next

    End Sub

    ''' <summary>
    ''' Rebuilds Table_Rosters_2013 from Rosters_DB_dt04_Unz, first header entry only. Each
    ''' fixed-length team record is kept whole and also split into a roster slice and a numbers
    ''' slice, stored in rosters_numbers_OF2013, rosters_OF2013 and numbers_OF2013 under the same
    ''' index. Matching rows of Table_Teams_2013 have their ID_Rosters set along the way.
    ''' </summary>
    Sub Lire_Rosters_Numbers_DB()

        Main_Form.Table_Rosters_2013.Clear()

        Dim NbEntry As Integer = BitConverter.ToUInt32(Rosters_DB_dt04_Unz, 0)
        Dim teams_table(NbEntry - 1)
        Dim data_pl_off_table(NbEntry - 1)

        For i = 0 To NbEntry - 1
            teams_table(i) = BitConverter.ToUInt32(Rosters_DB_dt04_Unz, 8 + i * 12)
            data_pl_off_table(i) = BitConverter.ToUInt32(Rosters_DB_dt04_Unz, 12 + i * 12)
        Next

        ' Uses the same header layout and entry 0 as the player reader, so the same requirement of
        ' at least one entry applies.
        Offset_DB_04_Rosters_Numbers_2013 = teams_table(0)
        Rosters_Numbers_Data_OF2013 = New Byte(data_pl_off_table(0) - 1) {}
        Buffer.BlockCopy(Rosters_DB_dt04_Unz, Offset_DB_04_Rosters_Numbers_2013, Rosters_Numbers_Data_OF2013, 0, data_pl_off_table(0))
        ' Number of team records, computed as block length over Data_Rosters_Numbers_Lenght_2013
        ' and rounded by CInt.
        NB_Teams_Rosters_Numbers_DB_2013 = CInt(Rosters_Numbers_Data_OF2013.Length / Data_Rosters_Numbers_Lenght_2013)

        For i = 0 To NB_Teams_Rosters_Numbers_DB_2013 - 1

            rosters_numbers_OF2013(i) = New Byte(Data_Rosters_Numbers_Lenght_2013 - 1) {}
            Buffer.BlockCopy(Rosters_Numbers_Data_OF2013, Data_Rosters_Numbers_Lenght_2013 * i, rosters_numbers_OF2013(i), 0, Data_Rosters_Numbers_Lenght_2013)

            ' rost_numb13 is a shared parser re-pointed at this record. IDTeam is read from the
            ' current record's bytes.
            rost_numb13.Rosters_NumbersData = rosters_numbers_OF2013(i)

            row = Main_Form.Table_Rosters_2013.NewRow
            row("Index") = i
            row("ID") = rost_numb13.IDTeam
            ' The roster table row stores only the record position and the team ID.
            Main_Form.Table_Rosters_2013.Rows.Add(row)


            ' Find_Index_Team returns a string. When it is empty, no team row is touched.
            ' Otherwise the string is converted to a row number in Table_Teams_2013, and that
            ' row's ID_Rosters receives this record's team ID. The lookup runs twice with the same
            ' argument.
            If Find_Index_Team(rost_numb13.IDTeam) = "" Then
            Else
                Dim j As Integer = CInt(Find_Index_Team(rost_numb13.IDTeam))
                Main_Form.Table_Teams_2013.Rows(j).Item("ID_Rosters") = rost_numb13.IDTeam
            End If

            ' The roster slice skips the team ID prefix of record i. For example, with a 4-byte ID
            ' and 128-byte records, record 2's roster starts at 4 + 256 = 260.
            rosters_OF2013(i) = New Byte(Data_Rosters_Lenght_2013 - 1) {}
            Buffer.BlockCopy(Rosters_Numbers_Data_OF2013, Data_IDTeam_Rosters_Numbers_Lenght_2013 + Data_Rosters_Numbers_Lenght_2013 * i, rosters_OF2013(i), 0, Data_Rosters_Lenght_2013)

            ' The numbers slice follows the roster slice in the same record. With the example
            ' above and a 64-byte roster, record 2's numbers start at 4 + 64 + 256 = 324.
            numbers_OF2013(i) = New Byte(Data_Numbers_Lenght_2013 - 1) {}
            Buffer.BlockCopy(Rosters_Numbers_Data_OF2013, Data_IDTeam_Rosters_Numbers_Lenght_2013 + Data_Rosters_Lenght_2013 + Data_Rosters_Numbers_Lenght_2013 * i, numbers_OF2013(i), 0, Data_Numbers_Lenght_2013)

        Next

    End Sub

    ''' <summary>
    ''' Rebuilds Table_Callnames_2013 from Callnames_dt03_Unz. Unlike the other two readers, it
    ''' takes the second header entry and gets the record count from inside the block instead of
    ''' dividing the block length.
    ''' </summary>
    Sub Lire_Callnames_DB()

        Main_Form.Table_Callnames_2013.Clear()

        Dim NbEntry As Integer = BitConverter.ToUInt32(Callnames_dt03_Unz, 0)
        Dim teams_table(NbEntry - 1)
        Dim data_pl_off_table(NbEntry - 1)

        For i = 0 To NbEntry - 1
            teams_table(i) = BitConverter.ToUInt32(Callnames_dt03_Unz, 8 + i * 12)
            data_pl_off_table(i) = BitConverter.ToUInt32(Callnames_dt03_Unz, 12 + i * 12)
        Next

        ' Entry 1 is used, so the header must hold at least two entries, or teams_table(1) is out
        ' of range.
        Offset_Callnames_DB_2013 = teams_table(1)
        Callnames_Data_OF2013 = New Byte(data_pl_off_table(1) - 1) {}
        Buffer.BlockCopy(Callnames_dt03_Unz, Offset_Callnames_DB_2013, Callnames_Data_OF2013, 0, data_pl_off_table(1))
        ' The count is the UInt32 at the block's start in the source buffer. These are the same
        ' four bytes as Callnames_Data_OF2013 positions 0 to 3, which is why records begin at byte
        ' 4.
        NB_Callnames_2013 = BitConverter.ToUInt32(Callnames_dt03_Unz, Offset_Callnames_DB_2013)

        ' Nothing here limits the count to what the block holds. If 4 + count *
        ' Data_Callnames_Lenght_2013 exceeds the block size, BlockCopy throws partway through the
        ' table.
        For i = 0 To NB_Callnames_2013 - 1
            callnames_OF2013(i) = New Byte(Data_Callnames_Lenght_2013 - 1) {}
            ' Record i starts at 4 + Data_Callnames_Lenght_2013 * i. For example, with 40-byte
            ' records, record 3 starts at byte 124.
            Buffer.BlockCopy(Callnames_Data_OF2013, 4 + Data_Callnames_Lenght_2013 * i, callnames_OF2013(i), 0, Data_Callnames_Lenght_2013)

            ' Callnames13 is a shared parser. Assigning CallnamesData makes ID, Name and Slot1 to
            ' Slot6 read from record i.
            Callnames13.CallnamesData = callnames_OF2013(i)

            row = Main_Form.Table_Callnames_2013.NewRow
            ' Index is the record's position after the count, the same value that selects its slot
            ' in callnames_OF2013.
            row("Index") = i
            row("ID") = Callnames13.ID
            row("Callname") = Callnames13.Name
            row("Slot1") = Callnames13.Slot1
            row("Slot2") = Callnames13.Slot2
            row("Slot3") = Callnames13.Slot3
            row("Slot4") = Callnames13.Slot4
            row("Slot5") = Callnames13.Slot5
            row("Slot6") = Callnames13.Slot6
            Main_Form.Table_Callnames_2013.Rows.Add(row)
        Next
    End Sub
End Class

Imports System.IO

Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

#Region "Save Database"

    ''' <summary>
    ''' Writes every row of Table_Players_2013 into its player record, as Save_Players_OF does, then
    ''' the records back into the player file where Read_data_players_DB read them.
    ''' </summary>
    Private Sub Save_Players_DB()
        ' Row i is written into record i, so the table must keep the order and count of
        ' players_OF2013 as they were read. A row with no matching record makes the index throw,
        ' and records past the last row are not rewritten here.
        For i As Integer = 0 To Table_Players_2013.Rows.Count - 1
            Dim Row As DataRow = Table_Players_2013.Rows(i)
            ' pl13 is pointed at record i before any assignment, so the setters below work on that
            ' record, which the copy at the end of the loop then places in the players area.
            pl13.playerData = players_OF2013(i)
            ' Each cell converts implicitly to the property's type. A DBNull cell, or a value the
            ' type can't hold, throws; the save then ends with the earlier records in
            ' Players_Data_OF2013 but none of them yet in Players_DB_dt04_Unz.
            pl13.PlayedID = Row("PlayerID")
            pl13.Player_Japanese_Name = Row("Japanese_Name")
            pl13.PlayerName = Row("Nom")
            pl13.ShirtName = Row("NomDos")
            pl13.CallName = Row("Commentaire")
            pl13.Spacing = Row("EspacementLettre")
            pl13.Nationality = Row("Nationalite")
            pl13.Age = Row("Age")
            pl13.Height = Row("Taille")
            pl13.Weight = Row("Poids")
            pl13.StrongerFoot = Row("PiedFort")
            pl13.Injury = Row("FrequenceBlessure")
            pl13.GrowthType = Row("TypedeProgression")
            pl13.Reputation = Row("Reputation")
            pl13.DribblingStyle = Row("MouvDribble")
            pl13.FreeKickStyle = Row("CoupFranc")
            pl13.PenaltyKickStyle = Row("TirauBut")
            pl13.DropKickStyle = Row("Degagement")
            pl13.GoalCelebration1 = Row("Danseapresbut1")
            pl13.GoalCelebration2 = Row("Danseapresbut2")
            pl13.FavouredSide = Row("Coteprefere")
            pl13.Registered_Position = Row("Positionenregistree")
            pl13.CF = Row("CF")
            pl13.SS = Row("SS")
            pl13.LWF = Row("LWF")
            pl13.RWF = Row("RWF")
            pl13.AMF = Row("AMF")
            pl13.LMF = Row("LMF")
            pl13.RMF = Row("RMF")
            pl13.CMF = Row("CMF")
            pl13.DMF = Row("DMF")
            pl13.RB = Row("RB")
            pl13.LB = Row("LB")
            pl13.CB = Row("CB")
            pl13.SW = Row("SW")
            pl13.GK = Row("GK")
            pl13.Attack = Row("Attaque")
            pl13.Defence = Row("Defense")
            pl13.BodyBalance = Row("Equilibre")
            pl13.TopSpeed = Row("VitesseMaximum")
            pl13.Stamina = Row("ConditionPhysique")
            ' Property and column names don't always match: Defence_Resistance takes the
            ' Acceleration column here, and Attack_Resistance below takes Agressivite. A change to
            ' either side has to keep the pairing as written.
            pl13.Defence_Resistance = Row("Acceleration")
            pl13.Response = Row("Reaction")
            pl13.Agility = Row("Agilite")
            pl13.DribbleAcc = Row("PrDribble")
            pl13.DribbleSpeed = Row("VtDribble")
            pl13.ShortPassAcc = Row("PrPasseCourte")
            pl13.ShortPassSpeed = Row("VtPasseCourte")
            pl13.LongPassAcc = Row("PrPasseLongue")
            pl13.LongPassSpeed = Row("VtPasseLongue")
            pl13.ShootAcc = Row("PrecisionTir")
            pl13.ShootPower = Row("PuissanceTir")
            pl13.ShootTechnique = Row("TechniqueTir")
            pl13.FKAcc = Row("PrecisionCF")
            pl13.Swerve = Row("Effet")
            pl13.Header = Row("Tete")
            pl13.Jump = Row("Detente")
            pl13.Technique = Row("Technique")
            pl13.Attack_Resistance = Row("Agressivite")
            pl13.Mentality = Row("Mental")
            pl13.GKSkill = Row("TechniqueGardien")
            pl13.TeamWork = Row("Jeud'equipe")
            pl13.ConditionFitness = Row("Endurance")
            pl13.WeakFootAcc = Row("PrPiedFaible")
            pl13.WeakFootFreq = Row("FrPiedFaible")
            pl13.P01 = Row("P01")
            pl13.P02 = Row("P02")
            pl13.P03 = Row("P03")
            pl13.P04 = Row("P04")
            pl13.P05 = Row("P05")
            pl13.P06 = Row("P06")
            pl13.P07 = Row("P07")
            pl13.P08 = Row("P08")
            pl13.P09 = Row("P09")
            pl13.P10 = Row("P10")
            pl13.P11 = Row("P11")
            pl13.P12 = Row("P12")
            pl13.P13 = Row("P13")
            pl13.P14 = Row("P14")
            pl13.P15 = Row("P15")
            pl13.P16 = Row("P16")
            pl13.P17 = Row("P17")
            pl13.P18 = Row("P18")
            ' Only the first three skill columns have their own names; the rest are S04 to S26,
            ' while the properties run S01 to S26 in order.
            pl13.S01 = Row("Passesanscontrole")
            pl13.S02 = Row("Exterieur")
            pl13.S03 = Row("ToucheLongue")
            pl13.S04 = Row("S04")
            pl13.S05 = Row("S05")
            pl13.S06 = Row("S06")
            pl13.S07 = Row("S07")
            pl13.S08 = Row("S08")
            pl13.S09 = Row("S09")
            pl13.S10 = Row("S10")
            pl13.S11 = Row("S11")
            pl13.S12 = Row("S12")
            pl13.S13 = Row("S13")
            pl13.S14 = Row("S14")
            pl13.S15 = Row("S15")
            pl13.S16 = Row("S16")
            pl13.S17 = Row("S17")
            pl13.S18 = Row("S18")
            pl13.S19 = Row("S19")
            pl13.S20 = Row("S20")
            pl13.S21 = Row("S21")
            pl13.S22 = Row("S22")
            pl13.S23 = Row("S23")
            pl13.S24 = Row("S24")
            pl13.S25 = Row("S25")
            pl13.S26 = Row("S26")
            pl13.Attack_Level = Row("Attack_Level")
            pl13.HairSlot = Row("Hairslot")
            pl13.FaceSlot = Row("FaceSlot")
            pl13.FaceMode = Row("FaceMode")
            pl13.HairMode = Row("HairMode")
            pl13.HasLinkedFace = Row("LinkingFace")
            pl13.HasLinkedHair = Row("LinkingHair")
            pl13.Hair_Color1_R = Row("Hair_Color1_R")
            pl13.Hair_Color2_G = Row("Hair_Color2_G")
            pl13.Hair_Color3_B = Row("Hair_Color3_B")
            pl13.Accessory_Hair_Color1_R = Row("Accessory_Hair_Color1_R")
            pl13.Accessory_Hair_Color2_G = Row("Accessory_Hair_Color2_G")
            pl13.Accessory_Hair_Color3_B = Row("Accessory_Hair_Color3_B")
            pl13.SkinColor = Row("SkinColor")
            pl13.SkinType = Row("SkinTexture")
            pl13.Wrinkles = Row("Wrinkles")
            pl13.Facial_Build = Row("Facial_Build")
            pl13.Jaw_Width_Height = Row("Jaw_Width_Height")
            pl13.Jaw_Width_Width = Row("Jaw_Width_Width")
            pl13.Cheekbone_Size = Row("Cheekbone_Size")
            pl13.Cheek_Size = Row("Cheek_Size")
            pl13.Face_Size = Row("Face_Size")
            pl13.Face_Position = Row("Face_Position")
            pl13.Forehead = Row("Forehead")
            pl13.Eyebrow_Shape = Row("Eyebrow_Shape")
            pl13.Eyebrow_Thickness = Row("Eyebrow_Thickness")
            pl13.Eyebrow_Type = Row("Eyebrow_Type")
            pl13.Brows_Angle = Row("Brows_Angle")
            pl13.Brows_Height = Row("Brows_Height")
            pl13.Eyebrow_Spacing = Row("Eyebrow_Spacing")
            pl13.Brow_Lenght = Row("Brow_Lenght")
            pl13.Brows_Depth_Forehead = Row("Brows_Depth_Forehead")
            pl13.Brows_Darkness = Row("Brows_Darkness")
            pl13.Eyebrow_Color1_R = Row("Eyebrow_Color1_R")
            pl13.Eyebrow_Color2_G = Row("Eyebrow_Color2_G")
            pl13.Eyebrow_Color3_B = Row("Eyebrow_Color3_B")
            pl13.Eyes = Row("Eyes")
            pl13.Bottom_Eyelid = Row("Bottom_Eyelid")
            pl13.Eye_Shape = Row("Eye_Shape")
            pl13.Eye_Size_Upper = Row("Eye_Size_Upper")
            pl13.Eye_Size_Lower = Row("Eye_Size_Lower")
            pl13.Eye_Width = Row("Eye_Width")
            pl13.Eye_Position_Height = Row("Eye_Position_Height")
            pl13.Eye_Position_Distance = Row("Eye_Position_Distance")
            pl13.Inner_Eye_Corner = Row("Inner_Eye_Corner")
            pl13.Eye_Corner = Row("Eye_Corner")
            pl13.Eyes_Depth = Row("Eyes_Depth")
            pl13.Eyes_Pupil_Size = Row("Eyes_Pupil_Size")
            pl13.Eyes_Pupil_Position_Vert = Row("Eyes_Pupil_Position_Vertical")
            pl13.Eyes_Pupil_Position_Hori = Row("Eyes_Pupil_Position_Horizontal")
            pl13.EyesColor1 = Row("Eyes_Color1")
            pl13.EyesColor2 = Row("Eyes_Color2")
            pl13.Ear_Shape_Offset = Row("Ear_Shape")
            pl13.Ears_Size_Lenght = Row("Ears_Size_Lenght")
            pl13.Ears_Size_Width = Row("Ears_Size_Width")
            pl13.Nose_Depth_Size1 = Row("Nose_Depth_Size1")
            pl13.Nose_Depth_Size2 = Row("Nose_Depth_Size2")
            pl13.Nasal_Bridge_Width_Lenght = Row("Nasal_Bridge_Width_Lenght")
            pl13.Nasal_Bridge_Width_Width = Row("Nasal_Bridge_Width_Width")
            pl13.Nasal_Bridge = Row("Nasal_Bridge")
            pl13.Nose_Angle = Row("Nose_Angle")
            pl13.Nostril_Shape_Angle = Row("Nostril_Shape_Angle")
            pl13.Nostril_Shape_Thickness = Row("Nostril_Shape_Thickness")
            pl13.Nostril_Size = Row("Nostril_Size")
            pl13.Mouth_Type = Row("Mouth_Type")
            pl13.Mouth_Width = Row("Mouth_Width")
            pl13.Mouth_Position = Row("Mouth_Position")
            pl13.Mouth_Depth_Lip_Protusion = Row("Mouth_Depth_Lip_Protusion")
            pl13.Mouth_Depth = Row("Mouth_Depth")
            pl13.Mouth_Upper_Lip_Thickness = Row("Mouth_Upper_Lip_Thickness")
            pl13.Mouth_Upper_Lip_Shape = Row("Mouth_Upper_Lip_Shape")
            pl13.Mouth_Lower_Lip_Thickness = Row("Mouth_Lower_Lip_Thickness")
            pl13.Mouth_Lower_Lip_Shape = Row("Mouth_Lower_Lip_Shape")
            pl13.Mouth_Shape = Row("Mouth_Shape")
            pl13.Jaw_Lenght = Row("Jaw_Lenght")
            pl13.Jaw_Width = Row("Jaw_Width")
            pl13.Jaw_Depth = Row("Jaw_Depth")
            pl13.Jaw_Neck_Line = Row("Jaw_Neck_Line")
            pl13.Beard_Darkness = Row("Beard_Darkness")
            pl13.Beard_Type = Row("Beard_Type")
            pl13.Beard_Color1_R = Row("Beard_Color1_R")
            pl13.Beard_Color2_G = Row("Beard_Color2_G")
            pl13.Beard_Color3_B = Row("Beard_Color3_B")
            pl13.FriendshipBraceletRight = Row("FBR")
            pl13.FriendshipBraceletRightColour = Row("CFBR")
            pl13.FriendshipBraceletLeft = Row("FBL")
            pl13.FriendshipBraceletLeftColour = Row("CFBL")
            pl13.WristbandRight = Row("WBR")
            pl13.WristbandRightColour = Row("CWBR")
            pl13.WristbandLeft = Row("WBL")
            pl13.WristbandLeftColour = Row("CWBL")
            pl13.Undershorts = Row("UnderShort")
            pl13.UndershortsColour = Row("ColorUnderShort")
            pl13.Tape = Row("Tape")
            pl13.UniformSocks = Row("UniformSocks")
            pl13.UniformSleeves = Row("UniformSleeves")
            pl13.Untucked_shirt = Row("Untucked")
            pl13.Boot = Row("Boots")
            pl13.Gloves = Row("Gloves")
            pl13.Tight_Kit = Row("Tight_kit")
            pl13.Inners = Row("Inners")
            pl13.Neck_Lenght = Row("NeckLength")
            pl13.Neck_Size = Row("NeckWidth")
            pl13.Shoulder_Height = Row("ShoulderHeight")
            pl13.Shoulder_Width = Row("ShoulderWidth")
            pl13.Chest_Measurement = Row("Chest")
            pl13.Waist_Size = Row("Waist")
            pl13.Arm_Size = Row("Arm")
            pl13.Thigh_Size = Row("LegCirc")
            pl13.Calf_Size = Row("Calf")
            pl13.Leg_Lenght = Row("LegLength")
            pl13.Head_Lenght = Row("HeadLength")
            pl13.Head_Width = Row("HeadWidth")
            pl13.Head_Depth = Row("HeadDepth")
            ' Records sit back to back, Data_Players_Lenght_2013 bytes each. With a length L,
            ' record 3 fills bytes 3L to 4L - 1 of the players area.
            Buffer.BlockCopy(players_OF2013(i), 0, Players_Data_OF2013, Data_Players_Lenght_2013 * i, Data_Players_Lenght_2013)
        Next
        ' The whole players area goes into the unpacked file buffer in one copy. Nothing reaches
        ' disk here; Save_dt0f_After_DLC or the Copa Libertadores save packs the buffer later.
        Buffer.BlockCopy(Players_Data_OF2013, 0, Players_DB_dt04_Unz, Offset_DB_04_Players_2013, Players_Data_OF2013.Length)
    End Sub

    ''' <summary>
    ''' Writes the takers and the first tactic of each Table_Formations_2013 row into its formation
    ''' record (the squad and the places are already there, put by the teams editor), then the
    ''' records back into the formations file where Lire_Formations_DB read them.
    ''' </summary>
    Private Sub Save_Formations_DB()
        ' As for players, row x must match formation record x by position.
        For x As Integer = 0 To Table_Formations_2013.Rows.Count - 1
            ' form13_DB is pointed at record x first, so the assignments land there. Fields not
            ' set below keep the bytes the record already holds.
            form13_DB.formationData = formation_OF2013(x)
            With Table_Formations_2013.Rows(x)
                form13_DB.FKL = .Item("FKL")
                form13_DB.FKS = .Item("FKS")
                form13_DB.FK2 = .Item("FK2")
                form13_DB.CKL = .Item("CKL")
                form13_DB.CKR = .Item("CKR")
                form13_DB.Penalties = .Item("Pen")
                form13_DB.Capitaine = .Item("Cap")
                ' Only the first preset tactic is written; the fields of any other tactic are left
                ' as they are.
                form13_DB.Preset_Tactics_1 = .Item("Preset_Tactics_1")
                form13_DB.Player_Support_PT1 = .Item("Player_Support_PT1")
                form13_DB.Support_Range_PT1 = .Item("Support_Range_PT1")
                form13_DB.Position_Switch_PT1 = .Item("Position_Switch_PT1")
                form13_DB.Attacking_Style_PT1 = .Item("Attacking_Style_PT1")
                form13_DB.Pressing_PT1 = .Item("Pressing_PT1")
                form13_DB.Defensive_Line_PT1 = .Item("Defensive_Line_PT1")
                form13_DB.Compactness_PT1 = .Item("Compactness_PT1")
            End With
            ' Record x goes to Data_DB_Formations_Lenght_2013 * x in the formations area, and the
            ' whole area is then copied as one block to Offset_DB_04_Formations_2013.
            Buffer.BlockCopy(formation_OF2013(x), 0, Formations_Data_OF2013, Data_DB_Formations_Lenght_2013 * x, Data_DB_Formations_Lenght_2013)
        Next
        Buffer.BlockCopy(Formations_Data_OF2013, 0, Formations_DB_dt04_Unz, Offset_DB_04_Formations_2013, Formations_Data_OF2013.Length)
    End Sub

    ''' <summary>
    ''' Writes each row of Table_Boots_2013 into its boots record, then the records back where
    ''' Lire_Boots_DB read them.
    ''' </summary>
    Private Sub Save_Boots_DB()
        ' Rows and boots records pair by position, as for players.
        For i As Integer = 0 To Table_Boots_2013.Rows.Count - 1
            Boots13.BootsData = boots_OF2013(i)
            With Table_Boots_2013.Rows(i)
                Boots13.ID = .Item("ID")
                Boots13.BootsName = .Item("Nom")
                Boots13.Shot_Power = .Item("Shot_Power")
                Boots13.Shot_Accuracy = .Item("Shot_Accuracy")
                Boots13.Acceleration = .Item("Acceleration")
                Boots13.Top_Speed = .Item("Top_Speed")
                Boots13.Swerve = .Item("Swerve")
                Boots13.Material = .Item("Material")
                Boots13.Color = .Item("Color")
                Boots13.Order = .Item("Order")
                ' ToString turns a DBNull brand into an empty string instead of failing the
                ' conversion, as the other cells here would.
                Boots13.Brand = .Item("Brand").ToString
                Boots13.Location = .Item("Location")
            End With
            Buffer.BlockCopy(boots_OF2013(i), 0, Boots_Data_OF2013, Data_Boots_Lenght_2013 * i, Data_Boots_Lenght_2013)
        Next
        ' Boots_dt04_Unz is the buffer that Save_dt0f_After_DLC packs into the DLC boots entry.
        Buffer.BlockCopy(Boots_Data_OF2013, 0, Boots_dt04_Unz, Offset_DB_04_Boots_2013, Boots_Data_OF2013.Length)
    End Sub

    ''' <summary>
    ''' Writes each row of Table_Nationalites_2013 into its nationality record (laid out as
    ''' Countries_2013_Form.Lire_Nationalite_DB reads it), then the record back in its place.
    ''' </summary>
    Private Sub Save_Nationalities_DB()
        ' There is no separate area buffer here: each record goes straight into the file buffer
        ' once it is filled.
        For i As Integer = 0 To Table_Nationalites_2013.Rows.Count - 1
            ' Record refers to the stored array, not a copy, so the writes below also change
            ' nationalities_OF2013(i).
            Dim Record() As Byte = nationalities_OF2013(i)
            With Table_Nationalites_2013.Rows(i)
                ' Each language name has a 72-byte slot at 72 * n, so name 2 fills bytes 144 to
                ' 215.
                For n As Integer = 0 To Countries_2013_Form.Nationalities_Names.Length - 1
                    Countries_2013_Form.Write_Nationality_Text(Record, 72 * n, 72, .Item(Countries_2013_Form.Nationalities_Names(n)).ToString)
                Next
                ' 1440 is 20 × 72, so the three-byte abbreviation follows twenty name slots.
                Countries_2013_Form.Write_Nationality_Text(Record, 1440, 3, .Item("Name_Abrev").ToString)
                ' The ID is stored as a UInt16 at 1444. CUShort throws for a value below 0 or
                ' above 65535, and byte 1443 is not written.
                Buffer.BlockCopy(BitConverter.GetBytes(CUShort(.Item("ID"))), 0, Record, 1444, 2)
            End With
            Buffer.BlockCopy(Record, 0, Nationalities_DB_dt04_Unz, Offset_DB_04_Nationalities_2013 + Data_Nationalities_Lenght_2013 * i, Data_Nationalities_Lenght_2013)
        Next
    End Sub

    ''' <summary>
    ''' Save_Blocks can change the buffer's length, so its result replaces the field instead of
    ''' being copied into it. The table's Offset and Offset_Text columns are updated along the way.
    ''' </summary>
    Private Sub Save_Nationalities_Groups_Data_DB()
        Nationalities_Groups_DB_dt04_Unz = Save_Blocks(Nationalities_Groups_DB_dt04_Unz, Table_Nationalities_DB, Block_Nationalities_Groups)
    End Sub

    ''' <summary>
    ''' The new array replaces Leagues_DB_dt04_Unz, and later saves pack it as it then stands.
    ''' </summary>
    Private Sub Save_Leagues_Data_DB()
        Leagues_DB_dt04_Unz = Save_Blocks(Leagues_DB_dt04_Unz, Table_Leagues_DB, Block_Leagues_DB)
    End Sub

    ''' <summary>
    ''' Table_Locked_Players and Block_Locked_Players must hold one row and one block per entry, in
    ''' entry order.
    ''' </summary>
    Private Sub Save_Locked_Players_DB()
        Extra_DLC_Locked_Players_DB_dt0f_Unz = Save_Blocks(Extra_DLC_Locked_Players_DB_dt0f_Unz, Table_Locked_Players, Block_Locked_Players)
    End Sub

    ''' <summary>
    ''' Rebuilds a file read as Lire_Leagues_Data_DB reads one (count at 0, from 8 one 12-byte entry
    ''' per block: offset, length, text offset) from its table and blocks. What comes before the
    ''' first block is kept, the blocks follow one another from there with their new offset and
    ''' length in their entry and in the table, and what followed the last block (the texts) follows
    ''' it again, the text offsets pointing there moved with it.
    ''' </summary>
    Private Function Save_Blocks(ByVal Data() As Byte, ByVal Table As DataTable, ByVal Blocks()() As Byte) As Byte()
        ' At least one row is assumed. With an empty table Last is -1, and the read of the last
        ' entry at 8 - 12 throws. Row i belongs to entry i and to Blocks(i).
        Dim Last As Integer = Table.Rows.Count - 1
        ' Start is the first entry's stored offset, so the blocks begin where the first one began.
        ' Everything before it, header and entry table included, is kept.
        Dim Start As Integer = CInt(BitConverter.ToUInt32(Data, 8))
        ' Old_End is where the last entry's block ended, its offset plus its length. The blocks
        ' are taken to lie in entry order, so what lies past Old_End is treated as the trailing
        ' texts.
        Dim Old_End As Integer = CInt(BitConverter.ToUInt32(Data, 8 + Last * 12) + BitConverter.ToUInt32(Data, 12 + Last * 12))
        ' New_End adds the new lengths to Start. Example: Start 100 and lengths 200 and 180 give
        ' New_End 480. If the old last block sat at 400 with length 50, Old_End is 450.
        Dim New_End As Integer = Start
        For i As Integer = 0 To Last
            New_End += CInt(Table.Rows(i)("Lenght"))
        Next

        ' The size is the new block area plus the unchanged tail. A 600-byte file in the example
        ' gives 480 + 600 - 450 = 630 bytes.
        Dim Buff(New_End + Data.Length - Old_End - 1) As Byte
        ' This copies the header and the entry table. Their offsets and lengths are overwritten
        ' below; their text offsets change only when they point into the tail.
        Buffer.BlockCopy(Data, 0, Buff, 0, Start)
        Dim Offset As Integer = Start
        For i As Integer = 0 To Last
            Dim Lenght As Integer = CInt(Table.Rows(i)("Lenght"))
            ' Each entry gets its new offset and length as Int32 values at 8 + 12i and 12 + 12i.
            ' The value at 16 + 12i comes over from the old header.
            Buffer.BlockCopy(BitConverter.GetBytes(Offset), 0, Buff, 8 + i * 12, 4)
            Buffer.BlockCopy(BitConverter.GetBytes(Lenght), 0, Buff, 12 + i * 12, 4)
            ' Blocks(i) must hold at least Lenght bytes, or BlockCopy throws. Any bytes past
            ' Lenght are dropped.
            Buffer.BlockCopy(Blocks(i), 0, Buff, Offset, Lenght)
            ' This keeps the table's offsets in step with the rebuilt file.
            Table.Rows(i)("Offset") = Offset
            Offset += Lenght
        Next
        ' The tail moves by New_End - Old_End. In the example, 150 bytes at 450 go to 480.
        Buffer.BlockCopy(Data, Old_End, Buff, New_End, Data.Length - Old_End)
        For i As Integer = 0 To Last
            ' Text offsets are read from the old Data, so each one is compared with the old end of
            ' the blocks.
            Dim Offset_Text As Integer = BitConverter.ToInt32(Data, 16 + i * 12)
            ' Only offsets inside the moved tail shift. One below Old_End keeps its value, so 500
            ' becomes 530 in the example while 300 stays.
            If Offset_Text >= Old_End Then
                Buffer.BlockCopy(BitConverter.GetBytes(Offset_Text + New_End - Old_End), 0, Buff, 16 + i * 12, 4)
                Table.Rows(i)("Offset_Text") = Offset_Text + New_End - Old_End
            End If
        Next
        Return Buff
    End Function

    ''' <summary>
    ''' Writes each row of Table_Chants_2013 into its chant record (laid out as
    ''' Teams_2013_Form.Lire_Teams_Chants_DB reads it), then the record back in its place.
    ''' </summary>
    Private Sub Save_Chants_DB()
        ' Row i pairs with chant record i. The record is rewritten in place in Chants_DB_OF2013
        ' and then copied out.
        For i As Integer = 0 To Table_Chants_2013.Rows.Count - 1
            With Table_Chants_2013.Rows(i)
                ' Layout: the team ID as a UInt16 at 0, the slot count at 2, nine UInt16 slots
                ' from 4 to 21, and nine image bytes from 22 to 30. Byte 3 is not written.
                Buffer.BlockCopy(BitConverter.GetBytes(CUShort(.Item("ID_Team"))), 0, Chants_DB_OF2013(i), 0, 2)
                ' CByte throws for a count below 0 or above 255.
                Chants_DB_OF2013(i)(2) = CByte(.Item("Nb_Slots"))
                For n As Integer = 0 To 8
                    ' Slot n sits at 4 + 2n, so slot 8 takes bytes 20 and 21.
                    Buffer.BlockCopy(BitConverter.GetBytes(CUShort(.Item("Slot_" & n))), 0, Chants_DB_OF2013(i), 4 + 2 * n, 2)
                    ' Only the low eight bits are kept: 300 is stored as 44 and -1 as 255, where
                    ' CByte alone would throw.
                    Chants_DB_OF2013(i)(22 + n) = CByte(CInt(.Item("Slot_" & n & "_img")) And 255)
                Next
            End With
            ' Chant record i goes to Offset_DB_03_Chants_2013 + Data_Chants_DB_Lenght_2013 * i.
            Buffer.BlockCopy(Chants_DB_OF2013(i), 0, Chants_dt03_Unz, Offset_DB_03_Chants_2013 + Data_Chants_DB_Lenght_2013 * i, Data_Chants_DB_Lenght_2013)
        Next
    End Sub

    ''' <summary>
    ''' Writes each row of Table_CL_Kits_2013 into its kit record, then the record back where
    ''' Teams_2013_Form.Lire_CL_Kits_DB read it.
    ''' </summary>
    Private Sub Save_CL_Kits_DB()
        ' kits13 is pointed at record i first, so the setters below write into it.
        For i As Integer = 0 To Table_CL_Kits_2013.Rows.Count - 1
            kits13.KitsData = CL_kits_OF2013(i)
            kits13.IDTeam = Table_CL_Kits_2013.Rows(i)("ID")
            ' Each Kits_Fields entry pairs a table column (index 0) with a kits13 property (index
            ' 1). CallByName sets the property by name at run time, so a name with no matching
            ' property throws only when the save runs.
            For Each Field As String() In Teams_2013_Form.Kits_Fields
                CallByName(kits13, Field(1), CallType.Let, Table_CL_Kits_2013.Rows(i)(Field(0)))
            Next
            Buffer.BlockCopy(CL_kits_OF2013(i), 0, CL_Kits_DB_dt04_Unz, Offset_DB_04_CL_Kits_2013 + Data_Kits_Lenght_2013 * i, Data_Kits_Lenght_2013)
        Next
    End Sub

    ''' <summary>
    ''' Packs Data and writes it in entry Index of an archive opened on Stream, whose entries Table
    ''' holds (a Read_ method filled it), as Save_dt04_Base_Game does: a shorter block is filled with
    ''' zero bytes up to the entry's size, one that runs into the next entry is refused. A longer one
    ''' that fits gets its new size in the entry (UInt32 at 12 + Index * 8), so it is read whole.
    ''' </summary>
    Private Function Save_Subfile(ByVal Stream As FileStream, ByVal Table As DataTable, ByVal Index As Integer, ByVal Data() As Byte) As Boolean
        ' The whole buffer is packed afresh on each save.
        Dim Packed() As Byte = New PESLib.Misc.Zlib().Compress(Data)
        Check_After_Decompress_Bytes(Packed)
        Dim Taille As Integer = CInt(Table.Rows(Index)("Taille"))
        ' ReDim Preserve pads a short block with zero bytes, so the old bytes past its end are
        ' overwritten. Example: a Taille of 1000 and 900 packed bytes write 1000 bytes.
        If Packed.Length < Taille Then
            ReDim Preserve Packed(Taille - 1)
        ElseIf Packed.Length > CInt(Table.Rows(Index)("TailleMax")) Then
            MessageBox.Show("File too long !", "PEES info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        ' The entry's start comes from the table, not from the file.
        Stream.Seek(CLng(Table.Rows(Index)("Offset")), SeekOrigin.Begin)
        Stream.Write(Packed, 0, Packed.Length)
        ' Only a grown block changes the header. Example: 1100 bytes over a Taille of 1000 store
        ' 1100 at 12 + Index * 8 and in the row, so later saves pad to 1100.
        If Packed.Length > Taille Then
            Stream.Seek(12 + Index * 8, SeekOrigin.Begin)
            Stream.Write(BitConverter.GetBytes(Packed.Length), 0, 4)
            Table.Rows(Index)("Taille") = Packed.Length
        End If
        Return True
    End Function

    ''' <summary>
    ''' Writes the database loaded by Charger_DB_After_DLC_1 back where it was read: the
    ''' nationalities into dt04, the rest into the DLC archive dt0f. It stops at the first section
    ''' that doesn't fit its place.
    ''' </summary>
    Private Sub Save_dt0f_After_DLC()
        Stream_dt04 = New FileStream(Path_dt04, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
        ' AndAlso stops at the first refusal, so the groups aren't written when the nationalities
        ' don't fit. A section already written stays written.
        Dim Saved As Boolean = Save_Subfile(Stream_dt04, table_dt04, Nationalities_DB_2013, Nationalities_DB_dt04_Unz) _
            AndAlso Save_Subfile(Stream_dt04, table_dt04, Nationalities_Groups_DB_2013, Nationalities_Groups_DB_dt04_Unz)
        ' The stream is closed before the check, so a refusal doesn't leave dt04 open.
        Stream_dt04.Close()
        ' If a dt04 section was refused, nothing goes to dt0f.
        If Not Saved Then Exit Sub

        Stream_dt0f = New FileStream(Path_dt0f, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
        ' Entries and Datas are parallel: entry Entries(i) receives Datas(i), so both lists must
        ' keep the same order and length. The chants and call names buffers go to dt0f entries
        ' here.
        Dim Entries() As Integer = {Extra_DLC_Balls_DB_2013, Extra_DLC_Players_DB_2013, Extra_DLC_Boots_DB_2013, Extra_DLC_Formations_DB_2013, _
            Extra_DLC_Teams_Names_DB_2013, Extra_DLC_Rosters_DB_2013, Extra_DLC_Teams_DB_2013, Extra_DLC_Leagues_DB_2013, Extra_DLC_Kits_DB_2013, _
            Extra_DLC_Chants_DB_2013, Extra_DLC_Callnames_DB_ENG_2013}
        Dim Datas()() As Byte = {Balls_dt04_Unz, Players_DB_dt04_Unz, Boots_dt04_Unz, Formations_DB_dt04_Unz, Teams_Names_DB_dt04_Unz, _
            Rosters_DB_dt04_Unz, Teams_DB_dt04_Unz, Leagues_DB_dt04_Unz, Kits_DB_dt04_Unz, Chants_dt03_Unz, Callnames_dt03_Unz}
        For i As Integer = 0 To Entries.Length - 1
            ' Sections before a refused one stay written, and those after it are not tried. The
            ' stream is closed either way.
            If Not Save_Subfile(Stream_dt0f, table_dt0f, Entries(i), Datas(i)) Then Exit For
        Next
        Stream_dt0f.Close()
    End Sub

#End Region

#Region "Copa Libertadores"

    ''' <summary>
    ''' Kitserver mode: swaps in the Copa Libertadores data set read from the Kitserver folder, as
    ''' Load Copa Libertadores Data of the database mode does.
    ''' </summary>
    Private Sub LoadCopaLibertadoresDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadCopaLibertadoresDataToolStripMenuItem.Click, LoadCopaLibertadoresDataToolStripMenuItem1.Click
        ' Both Kitserver menu items reuse the database mode's handler.
        LoadCopaLibertadoresToolStripMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Once the Copa Libertadores data set is loaded, the working buffers are its buffers: the
    ''' tables are written back into them and they go to the Copa Libertadores files, those of the
    ''' DLC folder when a DLC version is set, as Save_Kitserver_Files does for the other files.
    ''' </summary>
    Private Sub SaveCopaLibertadoresDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveCopaLibertadoresDataToolStripMenuItem.Click, SaveCopaLibertadoresDataToolStripMenuItem1.Click
        ' These write the tables into the working buffers and must all run before the packing
        ' below, which takes the buffers as they stand.
        Save_Rosters_Numbers_DB()
        Save_Players_DB()
        Save_Teamname_DB()
        Save_kits_DB()
        Save_Formations_DB()
        Save_Teams_DB_Datas_In_Database()
        Save_Leagues_Data_DB()

        ' The base game paths are used only when Version_DLC_OF is exactly "0.00". Any other
        ' string picks the DLC folder's paths.
        Dim Base As Boolean = (Version_DLC_OF = "0.00")
        ' Paths and Datas pair by index: Paths(i) receives Datas(i).
        Dim Paths() As String = {If(Base, Path_Players_CLB_Data_DB, Path_Extra_DLC_Players_CLB_Data_DB), _
            If(Base, Path_Formations_CLB_Data_DB, Path_Extra_DLC_Formations_CLB_Data_DB), If(Base, Path_TeamsNames_CLB_Data_DB, Path_Extra_DLC_TeamsNames_CLB_Data_DB), _
            If(Base, Path_Rosters_CLB_Data_DB, Path_Extra_DLC_Rosters_CLB_Data_DB), If(Base, Path_Teams_CLB_Data_DB, Path_Extra_DLC_Teams_CLB_Data_DB), _
            If(Base, Path_Leagues_CLB_Data_DB, Path_Extra_DLC_Leagues_CLB_Data_DB), If(Base, Path_Kits_CLB_Data_DB, Path_Extra_DLC_Kits_CLB_Data_DB)}
        Dim Datas()() As Byte = {Players_DB_dt04_Unz, Formations_DB_dt04_Unz, Teams_Names_DB_dt04_Unz, Rosters_DB_dt04_Unz, Teams_DB_dt04_Unz, Leagues_DB_dt04_Unz, Kits_DB_dt04_Unz}
        For i As Integer = 0 To Paths.Length - 1
            ' Each file is replaced whole by its packed buffer, with no padding or size limit as
            ' in Save_Subfile. Nationalities, boots and chants are not written here.
            My.Computer.FileSystem.WriteAllBytes(Paths(i), New PESLib.Misc.Zlib().Compress(Datas(i)), False)
        Next
        MyLog.Write("Copa Libertadores Files Save [Kitserver Mode]", cLog.LEVEL._NORMAL)
        MessageBox.Show("Copa Libertadores Data Save !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

#End Region

End Class

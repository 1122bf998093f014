' Loads player records and per-team roster and number records for the 2013 editor from in-memory
' byte buffers into the DataTables held by Main_Form. Read_data_players_OF uses EDIT_MODE to pick
' where the player block lives: the unzipped buffer Players_DB_dt04_Unz in the DB and kitserver
' modes, or src in the OF modes. It copies that block into Players_Data_OF2013, then cuts it into
' fixed-size records that pl13 turns into table rows. Lire_Rosters_Numbers_OF does the same for
' team records from src: it fills Table_Rosters_2013, links matching Table_Teams_2013 rows, and
' keeps each record's roster and number parts in separate arrays. Both rely on offsets, counts and
' record lengths being set before they run.
Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

  
    ''' <summary>
    ''' Rebuilds Table_Players_2013 from the raw player block, one row per whole record. A row's
    ''' Index column is its record position, so row k maps to players_OF2013(k) and to byte k *
    ''' Data_Players_Lenght_2013 of Players_Data_OF2013.
    ''' </summary>
    Sub Read_data_players_OF()
        Dim i As Integer
        ' These Object arrays hold boxed UInt32 values that are converted back to numbers where
        ' they are used as offsets and sizes.
        Dim LastPlayerParamAddressdt04() As Object
        Dim OffsetParamAddressdt04() As Object
        Dim paramNumPlayersDB As Integer

        ' Clearing first means rows from an earlier load or another mode never mix with the new
        ' ones, and Index starts again at 0.
        Main_Form.Table_Players_2013.Clear()

        ' An EDIT_MODE matching no case leaves Players_Data_OF2013 as it was, so the loop below
        ' rereads the previous block, or fails if none was ever set.
        Select Case EDIT_MODE
            Case "DB_MODE"
                ' The first 4 bytes hold the number of 12-byte entries that start at byte 8. A
                ' count of 0 ReDims the arrays to -1, which leaves them empty, so reading entry 0
                ' below then fails.
                paramNumPlayersDB = BitConverter.ToUInt32(Players_DB_dt04_Unz, 0)
                ReDim OffsetParamAddressdt04(paramNumPlayersDB - 1)
                ReDim LastPlayerParamAddressdt04(paramNumPlayersDB - 1)
                For i = 0 To paramNumPlayersDB - 1
                    ' Entry i sits at 8 + i * 12. Its first 4 bytes are a block's start offset,
                    ' its next 4 are that block's byte length, and its last 4 are not read. For
                    ' example, entry 2 is read at bytes 32 and 36.
                    OffsetParamAddressdt04(i) = BitConverter.ToUInt32(Players_DB_dt04_Unz, 8 + i * 12)
                    LastPlayerParamAddressdt04(i) = BitConverter.ToUInt32(Players_DB_dt04_Unz, 12 + i * 12)
                Next
                ' Only entry 0 is used; the later entries are read into the arrays, but nothing
                ' here reads them back.
                Offset_DB_04_Players_2013 = OffsetParamAddressdt04(0)
                ReDim Players_Data_OF2013(LastPlayerParamAddressdt04(0) - 1)
                ' Copies exactly entry 0's length from entry 0's offset. If offset plus length
                ' runs past the end of the buffer, BlockCopy throws an ArgumentException.
                Buffer.BlockCopy(Players_DB_dt04_Unz, Offset_DB_04_Players_2013, Players_Data_OF2013, 0, LastPlayerParamAddressdt04(0))
                ' Record count of the copied block; for example, a block of 3 *
                ' Data_Players_Lenght_2013 bytes gives 3.
                NB_Players_Max_DB_2013 = Players_Data_OF2013.Length / Data_Players_Lenght_2013
            Case "KITSERVER_MODE"
                Dim paramNumPlayersCS As Integer
                ' Same table layout as in DB_MODE: a count at byte 0, then 12-byte entries from
                ' byte 8.
                paramNumPlayersCS = BitConverter.ToUInt32(Players_DB_dt04_Unz, 0)
                Dim OffsetEspeceNamedt04(paramNumPlayersCS - 1) As Object
                Dim OffsetEspeceNameLastPlayerdt04(paramNumPlayersCS - 1) As Object


                For i = 0 To paramNumPlayersCS - 1
                    ' Whatever the array names say, the value at 8 + i * 12 is used as the start
                    ' offset and the value at 12 + i * 12 as the byte length, just as in DB_MODE.
                    ' Both modes therefore load the same block.
                    OffsetEspeceNameLastPlayerdt04(i) = BitConverter.ToUInt32(Players_DB_dt04_Unz, 8 + i * 12)
                    OffsetEspeceNamedt04(i) = BitConverter.ToUInt32(Players_DB_dt04_Unz, 12 + i * 12)
                Next
                ' As in DB_MODE, only entry 0 is used.
                Offset_DB_04_Players_2013 = OffsetEspeceNameLastPlayerdt04(0)
                ReDim Players_Data_OF2013(OffsetEspeceNamedt04(0) - 1)
                Buffer.BlockCopy(Players_DB_dt04_Unz, Offset_DB_04_Players_2013, Players_Data_OF2013, 0, OffsetEspeceNamedt04(0))
                NB_Players_Max_DB_2013 = Players_Data_OF2013.Length / Data_Players_Lenght_2013
            Case "OF_MODE", "OF_KITSERVER_MODE"
                ' With M = NB_Max_Players_OF_2013 and E = NB_Players_Edited_2013, the buffer holds
                ' M + E records. For example, M = 100 and E = 5 give 105 records, and the loop
                ' below makes 105 rows.
                ReDim Players_Data_OF2013(((NB_Max_Players_OF_2013 + NB_Players_Edited_2013) * Data_Players_Lenght_2013) - 1)
                ' The first M records come from the main player area of src and fill the start of
                ' the buffer.
                Buffer.BlockCopy(src, Offset_OF_Players_2013, Players_Data_OF2013, 0, NB_Max_Players_OF_2013 * Data_Players_Lenght_2013)
                ' The edited records come from their own area of src and are appended right after
                ' the main ones, at byte M * Data_Players_Lenght_2013. Edited player k therefore
                ' gets row index M + k.
                Buffer.BlockCopy(src, Offset_Edited_Players_OF_2013, Players_Data_OF2013, NB_Max_Players_OF_2013 * Data_Players_Lenght_2013, NB_Players_Edited_2013 * Data_Players_Lenght_2013)
        End Select
        ' In every mode the loop count comes from the number of whole records in the buffer.
        ' In the OF modes this equals NB_Max_Players_OF_2013 + NB_Players_Edited_2013.
        For i = 0 To Players_Data_OF2013.Length \ Data_Players_Lenght_2013 - 1
            ' Only the inner array is resized, so players_OF2013 must already have an element at
            ' index i or this throws. The slice is a separate copy of the record's bytes, not a
            ' view into Players_Data_OF2013.
            ReDim players_OF2013(i)(Data_Players_Lenght_2013 - 1)
            Buffer.BlockCopy(Players_Data_OF2013, Data_Players_Lenght_2013 * i, players_OF2013(i), 0, Data_Players_Lenght_2013)
            ' pl13 is handed this record before any of its values is read into the row, and the
            ' same pl13 is reused for each record.
            pl13.playerData = players_OF2013(i)
            ' NewRow gives a row with the table's columns that is not yet part of the table.
            row = Main_Form.Table_Players_2013.NewRow
            row("Index") = i
            row("PlayerID") = pl13.PlayedID
            row("First_ID") = pl13.FirstID
            row("Fake_ID") = pl13.FakeID
            row("PlayerType") = pl13.PlayedType
            row("Japanese_Name") = pl13.Player_Japanese_Name
            row("Nom") = pl13.PlayerName
            row("NomDos") = pl13.ShirtName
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

            ' The first three S values go to columns with their own names; S04 to S26 go to
            ' columns named after them.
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
            ' These columns are not read from the record. Each new row starts with -1 in the
            ' team-related columns, a single space in the shirt-number columns and empty strings
            ' in the kitserver columns.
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
            ' The row joins the table only here, so a read above that throws leaves no half-filled
            ' row behind.
            Main_Form.Table_Players_2013.Rows.Add(row)

        Next

        ' Written only after every record has been turned into a row.
        MyLog.Write("Read Players from OF", cLog.LEVEL._NORMAL)
    End Sub


    ''' <summary>
    ''' Reads NB_Max_Teams_OF_2013 fixed-size team records from src and adds one Table_Rosters_2013
    ''' row per record. It writes the team ID into the matching Table_Teams_2013 row when one is
    ''' found, and splits each record into its roster and number parts. This method does not clear
    ''' Table_Rosters_2013, so each call appends rows.
    ''' </summary>
    Sub Lire_Rosters_Numbers_OF()
        ' Each team slot has one record of Data_Rosters_Numbers_Lenght_2013 bytes; for example, 10
        ' slots of R bytes take 10 * R bytes.
        ReDim Rosters_Numbers_Data_OF2013(NB_Max_Teams_OF_2013 * Data_Rosters_Numbers_Lenght_2013 - 1)
        Buffer.BlockCopy(src, Offset_OF_Rosters_Numbers_2013, Rosters_Numbers_Data_OF2013, 0, NB_Max_Teams_OF_2013 * Data_Rosters_Numbers_Lenght_2013)
        For i = 0 To NB_Max_Teams_OF_2013 - 1
            ' As with players_OF2013, only the inner arrays are resized, so
            ' rosters_numbers_OF2013, rosters_OF2013 and numbers_OF2013 must each already have an
            ' element at index i.
            ReDim rosters_numbers_OF2013(i)(Data_Rosters_Numbers_Lenght_2013 - 1)
            Buffer.BlockCopy(Rosters_Numbers_Data_OF2013, Data_Rosters_Numbers_Lenght_2013 * i, rosters_numbers_OF2013(i), 0, Data_Rosters_Numbers_Lenght_2013)
            ' rost_numb13 is handed record i before IDTeam is read from it.
            rost_numb13.Rosters_NumbersData = rosters_numbers_OF2013(i)
            row = Main_Form.Table_Rosters_2013.NewRow
            row("Index") = i
            row("ID") = rost_numb13.IDTeam
            Main_Form.Table_Rosters_2013.Rows.Add(row)



            ' An empty result from Find_Index_Team skips the link. Any other result is converted
            ' to an Integer and used as a row position in Table_Teams_2013, so it must be numeric.
            If Find_Index_Team(rost_numb13.IDTeam) = "" Then
            Else
                ' The lookup runs a second time with the same ID, so it must return the same value
                ' both times.
                Dim h As Integer = Find_Index_Team(rost_numb13.IDTeam)
                Main_Form.Table_Teams_2013.Rows.Item(h)("ID_Rosters") = rost_numb13.IDTeam
            End If

            ReDim rosters_OF2013(i)(Data_Rosters_Lenght_2013 - 1)
            ' Record i starts at byte Data_Rosters_Numbers_Lenght_2013 * i, with the team ID part
            ' first and the roster part after it. With record length R and ID part length D,
            ' record 2's roster starts at 2 * R + D.
            Buffer.BlockCopy(Rosters_Numbers_Data_OF2013, Data_IDTeam_Rosters_Numbers_Lenght_2013 + Data_Rosters_Numbers_Lenght_2013 * i, rosters_OF2013(i), 0, Data_Rosters_Lenght_2013)

            ReDim numbers_OF2013(i)(Data_Numbers_Lenght_2013 - 1)
            ' The number part follows the roster part, so record 2's numbers start at 2 * R + D +
            ' Data_Rosters_Lenght_2013. D plus both part lengths must not exceed R, or the last
            ' record's copy runs past the buffer and BlockCopy throws.
            Buffer.BlockCopy(Rosters_Numbers_Data_OF2013, Data_IDTeam_Rosters_Numbers_Lenght_2013 + Data_Rosters_Lenght_2013 + Data_Rosters_Numbers_Lenght_2013 * i, numbers_OF2013(i), 0, Data_Numbers_Lenght_2013)

        Next
        MyLog.Write("Read Rosters ans Numbers from OF", cLog.LEVEL._NORMAL)
    End Sub

End Class

' Decodes one player record for the 2013 format and copies every decoded field into the matching
' row of the player table on the main form. The method slices a fixed-length record out of the
' shared byte buffer Players_Data_OF2013 and keeps that slice in the jagged array players_OF2013.
' It then hands the slice to the shared decoder object pl13 and copies pl13's properties into
' Main_Form.Table_Players_2013. Before any call, the buffer must be loaded and the table must
' already contain a row at the requested index. The byte buffer, the jagged array, pl13 and the
' table are all shared state outside this method.
Imports PES2008Lib
Imports PES2009Lib
Imports PES2010Lib
Imports PES2011Lib
Imports PES2012Lib
Imports PES2013Lib
Imports FreeImageAPI
Imports FreeImageAPI.Plugins

Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form


#Region "Lire Data Player"
    ''' <summary>
    ''' Refreshes row index of the table from record index of the buffer, so row position and record
    ''' position always stay paired. Preconditions: index is zero or more, and players_OF2013
    ''' already has at least index + 1 slots, because the ReDim only resizes the inner array at that
    ''' slot. Players_Data_OF2013 must hold at least (index + 1) × Data_Players_Lenght_2013 bytes,
    ''' or Buffer.BlockCopy throws before the table is touched. Nothing is returned; the only
    ''' results are the new slot array, the state of pl13 and the row values.
    ''' </summary>
    Sub LireDataPlayer_2013(ByVal index As Integer)
        ' lecture du joueur
        ReDim players_OF2013(index)(Data_Players_Lenght_2013 - 1)
        ' The ReDim just above allocates a fresh zeroed array of exactly one record's length, and
        ' this copy fills all of it. The source offset is index × Data_Players_Lenght_2013. For
        ' index 3, the copy starts at byte 3 × Data_Players_Lenght_2013 and stops just before byte
        ' 4 × Data_Players_Lenght_2013, so neighbouring records never overlap. A short buffer
        ' throws here rather than leaving a partly copied slot visible to later steps.
        Buffer.BlockCopy(Players_Data_OF2013, (Data_Players_Lenght_2013 * index), players_OF2013(index), 0, Data_Players_Lenght_2013)
        ' pl13 is one object shared by every call, and here it receives this player's bytes. This
        ' assignment has to come before every property read below, since those reads are meant to
        ' describe the record at this index. If the order is swapped, the row is filled from
        ' whichever record pl13 held last.
        pl13.playerData = players_OF2013(index)
        ' Each line below looks up Rows(index) again and writes one column by name. If a column
        ' name is absent from the table, DataRow throws at that line. Columns already written
        ' above it keep their new values, so the row is left half refreshed. The Index column
        ' stores the record position itself. Record 3 therefore shows 3, which also gives its byte
        ' offset once multiplied by the record length.
        Main_Form.Table_Players_2013.Rows(index)("Index") = index
        ' Property and column names do not always match, here and in many lines below. The pairing
        ' is fixed only by each assignment line. Renaming a column in the table, or a property on
        ' the decoder, must keep both sides of that line in step. Each value is stored through
        ' DataRow's object indexer, so the property's type must be one the column can accept.
        Main_Form.Table_Players_2013.Rows(index)("PlayerID") = pl13.PlayedID
        Main_Form.Table_Players_2013.Rows(index)("First_ID") = pl13.FirstID
        Main_Form.Table_Players_2013.Rows(index)("Fake_ID") = pl13.FakeID
        Main_Form.Table_Players_2013.Rows(index)("PlayerType") = pl13.PlayedType
        ' Three name forms are read separately: the displayed name, a Japanese name and the shirt
        ' name. The Commentaire column receives CallName, while ActiveCallname is copied to a
        ' column of the same name two lines down.
        Main_Form.Table_Players_2013.Rows(index)("Nom") = pl13.PlayerName
        Main_Form.Table_Players_2013.Rows(index)("Japanese_Name") = pl13.Player_Japanese_Name
        Main_Form.Table_Players_2013.Rows(index)("NomDos") = pl13.ShirtName
        Main_Form.Table_Players_2013.Rows(index)("Commentaire") = pl13.CallName
        Main_Form.Table_Players_2013.Rows(index)("ActiveCallname") = pl13.ActiveCallname
        Main_Form.Table_Players_2013.Rows(index)("EspacementLettre") = pl13.Spacing
        ' Nationality, age, stronger foot, injury and growth type are copied as raw decoded
        ' values. No range check or translation happens here, so any validation belongs in the
        ' decoder or in the code that displays these columns.
        Main_Form.Table_Players_2013.Rows(index)("Nationalite") = pl13.Nationality
        Main_Form.Table_Players_2013.Rows(index)("Age") = pl13.Age
        Main_Form.Table_Players_2013.Rows(index)("PiedFort") = pl13.StrongerFoot
        Main_Form.Table_Players_2013.Rows(index)("FrequenceBlessure") = pl13.Injury
        Main_Form.Table_Players_2013.Rows(index)("TypedeProgression") = pl13.GrowthType
        Main_Form.Table_Players_2013.Rows(index)("Attack_Level") = pl13.Attack_Level
        Main_Form.Table_Players_2013.Rows(index)("Reputation") = pl13.Reputation
        ' Fourteen position columns, from GK through LWF, each receive the decoder property of the
        ' same name. Registered_Position below is stored in its own column, separate from these
        ' fourteen.
        Main_Form.Table_Players_2013.Rows(index)("GK") = pl13.GK
        Main_Form.Table_Players_2013.Rows(index)("RB") = pl13.RB
        Main_Form.Table_Players_2013.Rows(index)("CB") = pl13.CB
        Main_Form.Table_Players_2013.Rows(index)("SW") = pl13.SW
        Main_Form.Table_Players_2013.Rows(index)("LB") = pl13.LB
        Main_Form.Table_Players_2013.Rows(index)("RMF") = pl13.RMF
        Main_Form.Table_Players_2013.Rows(index)("AMF") = pl13.AMF
        Main_Form.Table_Players_2013.Rows(index)("CMF") = pl13.CMF
        Main_Form.Table_Players_2013.Rows(index)("DMF") = pl13.DMF
        Main_Form.Table_Players_2013.Rows(index)("LMF") = pl13.LMF
        Main_Form.Table_Players_2013.Rows(index)("RWF") = pl13.RWF
        Main_Form.Table_Players_2013.Rows(index)("SS") = pl13.SS
        Main_Form.Table_Players_2013.Rows(index)("CF") = pl13.CF
        Main_Form.Table_Players_2013.Rows(index)("LWF") = pl13.LWF
        Main_Form.Table_Players_2013.Rows(index)("Coteprefere") = pl13.FavouredSide
        Main_Form.Table_Players_2013.Rows(index)("Positionenregistree") = pl13.Registered_Position
        ' The ability block starts here and runs down to FrPiedFaible. Several pairs are
        ' cross-named, and the pairing must be kept as written. Acceleration takes
        ' Defence_Resistance, ConditionPhysique takes Stamina, Agressivite takes Attack_Resistance
        ' and Endurance takes ConditionFitness.
        Main_Form.Table_Players_2013.Rows(index)("Attaque") = pl13.Attack
        Main_Form.Table_Players_2013.Rows(index)("Defense") = pl13.Defence
        Main_Form.Table_Players_2013.Rows(index)("Equilibre") = pl13.BodyBalance
        Main_Form.Table_Players_2013.Rows(index)("VitesseMaximum") = pl13.TopSpeed
        Main_Form.Table_Players_2013.Rows(index)("ConditionPhysique") = pl13.Stamina
        Main_Form.Table_Players_2013.Rows(index)("Acceleration") = pl13.Defence_Resistance
        Main_Form.Table_Players_2013.Rows(index)("Reaction") = pl13.Response
        Main_Form.Table_Players_2013.Rows(index)("Agilite") = pl13.Agility
        ' Dribbling, passing and shooting are each split into an accuracy column (Pr prefix) and a
        ' speed or power column (Vt prefix or Puissance). Each column reads its own decoder
        ' property, so editing one column never touches its partner.
        Main_Form.Table_Players_2013.Rows(index)("PrDribble") = pl13.DribbleAcc
        Main_Form.Table_Players_2013.Rows(index)("VtDribble") = pl13.DribbleSpeed
        Main_Form.Table_Players_2013.Rows(index)("PrPasseCourte") = pl13.ShortPassAcc
        Main_Form.Table_Players_2013.Rows(index)("VtPasseCourte") = pl13.ShortPassSpeed
        Main_Form.Table_Players_2013.Rows(index)("PrPasseLongue") = pl13.LongPassAcc
        Main_Form.Table_Players_2013.Rows(index)("VtPasseLongue") = pl13.LongPassSpeed
        Main_Form.Table_Players_2013.Rows(index)("PrecisionTir") = pl13.ShootAcc
        Main_Form.Table_Players_2013.Rows(index)("PuissanceTir") = pl13.ShootPower
        Main_Form.Table_Players_2013.Rows(index)("TechniqueTir") = pl13.ShootTechnique
        Main_Form.Table_Players_2013.Rows(index)("PrecisionCF") = pl13.FKAcc
        Main_Form.Table_Players_2013.Rows(index)("Effet") = pl13.Swerve
        Main_Form.Table_Players_2013.Rows(index)("Tete") = pl13.Header
        Main_Form.Table_Players_2013.Rows(index)("Detente") = pl13.Jump
        Main_Form.Table_Players_2013.Rows(index)("Technique") = pl13.Technique
        Main_Form.Table_Players_2013.Rows(index)("Agressivite") = pl13.Attack_Resistance
        Main_Form.Table_Players_2013.Rows(index)("Mental") = pl13.Mentality
        Main_Form.Table_Players_2013.Rows(index)("TechniqueGardien") = pl13.GKSkill
        Main_Form.Table_Players_2013.Rows(index)("Jeud'equipe") = pl13.TeamWork
        Main_Form.Table_Players_2013.Rows(index)("Endurance") = pl13.ConditionFitness
        ' The two weak-foot columns, accuracy and frequency, close the ability block. The P and S
        ' series follow, and their values are copied without any translation.
        Main_Form.Table_Players_2013.Rows(index)("PrPiedFaible") = pl13.WeakFootAcc
        Main_Form.Table_Players_2013.Rows(index)("FrPiedFaible") = pl13.WeakFootFreq
        ' Eighteen columns, P01 through P18, are copied one-to-one under identical names. The
        ' table must define all eighteen, or the first missing one throws as described above.
        Main_Form.Table_Players_2013.Rows(index)("P01") = pl13.P01
        Main_Form.Table_Players_2013.Rows(index)("P02") = pl13.P02
        Main_Form.Table_Players_2013.Rows(index)("P03") = pl13.P03
        Main_Form.Table_Players_2013.Rows(index)("P04") = pl13.P04
        Main_Form.Table_Players_2013.Rows(index)("P05") = pl13.P05
        Main_Form.Table_Players_2013.Rows(index)("P06") = pl13.P06
        Main_Form.Table_Players_2013.Rows(index)("P07") = pl13.P07
        Main_Form.Table_Players_2013.Rows(index)("P08") = pl13.P08
        Main_Form.Table_Players_2013.Rows(index)("P09") = pl13.P09
        Main_Form.Table_Players_2013.Rows(index)("P10") = pl13.P10
        Main_Form.Table_Players_2013.Rows(index)("P11") = pl13.P11
        Main_Form.Table_Players_2013.Rows(index)("P12") = pl13.P12
        Main_Form.Table_Players_2013.Rows(index)("P13") = pl13.P13
        Main_Form.Table_Players_2013.Rows(index)("P14") = pl13.P14
        Main_Form.Table_Players_2013.Rows(index)("P15") = pl13.P15
        Main_Form.Table_Players_2013.Rows(index)("P16") = pl13.P16
        Main_Form.Table_Players_2013.Rows(index)("P17") = pl13.P17
        Main_Form.Table_Players_2013.Rows(index)("P18") = pl13.P18
        ' The S series has twenty-six entries, S01 through S26. Only the first three are stored
        ' under different column names: Passesanscontrole, Exterieur and ToucheLongue. S04 onward
        ' keep the property names. Adding or removing an S property means editing this block and
        ' the table schema together.
        Main_Form.Table_Players_2013.Rows(index)("Passesanscontrole") = pl13.S01
        Main_Form.Table_Players_2013.Rows(index)("Exterieur") = pl13.S02
        Main_Form.Table_Players_2013.Rows(index)("ToucheLongue") = pl13.S03
        Main_Form.Table_Players_2013.Rows(index)("S04") = pl13.S04
        Main_Form.Table_Players_2013.Rows(index)("S05") = pl13.S05
        Main_Form.Table_Players_2013.Rows(index)("S06") = pl13.S06
        Main_Form.Table_Players_2013.Rows(index)("S07") = pl13.S07
        Main_Form.Table_Players_2013.Rows(index)("S08") = pl13.S08
        Main_Form.Table_Players_2013.Rows(index)("S09") = pl13.S09
        Main_Form.Table_Players_2013.Rows(index)("S10") = pl13.S10
        Main_Form.Table_Players_2013.Rows(index)("S11") = pl13.S11
        Main_Form.Table_Players_2013.Rows(index)("S12") = pl13.S12
        Main_Form.Table_Players_2013.Rows(index)("S13") = pl13.S13
        Main_Form.Table_Players_2013.Rows(index)("S14") = pl13.S14
        Main_Form.Table_Players_2013.Rows(index)("S15") = pl13.S15
        Main_Form.Table_Players_2013.Rows(index)("S16") = pl13.S16
        Main_Form.Table_Players_2013.Rows(index)("S17") = pl13.S17
        Main_Form.Table_Players_2013.Rows(index)("S18") = pl13.S18
        Main_Form.Table_Players_2013.Rows(index)("S19") = pl13.S19
        Main_Form.Table_Players_2013.Rows(index)("S20") = pl13.S20
        Main_Form.Table_Players_2013.Rows(index)("S21") = pl13.S21
        Main_Form.Table_Players_2013.Rows(index)("S22") = pl13.S22
        Main_Form.Table_Players_2013.Rows(index)("S23") = pl13.S23
        Main_Form.Table_Players_2013.Rows(index)("S24") = pl13.S24
        Main_Form.Table_Players_2013.Rows(index)("S25") = pl13.S25
        Main_Form.Table_Players_2013.Rows(index)("S26") = pl13.S26
        ' The appearance block starts here. Hair, accessory hair, eyebrow and beard colours are
        ' each stored as three separate columns, one per R, G and B component. A colour is
        ' therefore only consistent once all three of its lines have run.
        Main_Form.Table_Players_2013.Rows(index)("HairSlot") = pl13.HairSlot
        Main_Form.Table_Players_2013.Rows(index)("HairMode") = pl13.HairMode
        Main_Form.Table_Players_2013.Rows(index)("Hair_Color1_R") = pl13.Hair_Color1_R
        Main_Form.Table_Players_2013.Rows(index)("Hair_Color2_G") = pl13.Hair_Color2_G
        Main_Form.Table_Players_2013.Rows(index)("Hair_Color3_B") = pl13.Hair_Color3_B
        Main_Form.Table_Players_2013.Rows(index)("Accessory_Hair_Color1_R") = pl13.Accessory_Hair_Color1_R
        Main_Form.Table_Players_2013.Rows(index)("Accessory_Hair_Color2_G") = pl13.Accessory_Hair_Color2_G
        Main_Form.Table_Players_2013.Rows(index)("Accessory_Hair_Color3_B") = pl13.Accessory_Hair_Color3_B
        Main_Form.Table_Players_2013.Rows(index)("FaceSlot") = pl13.FaceSlot
        Main_Form.Table_Players_2013.Rows(index)("FaceMode") = pl13.FaceMode
        ' The two activation flags and the two linking flags come from four separate properties.
        ' LinkingHair and LinkingFace take HasLinkedHair and HasLinkedFace.
        Main_Form.Table_Players_2013.Rows(index)("Activation_Hair") = pl13.Activation_Hair
        Main_Form.Table_Players_2013.Rows(index)("Activation_Face") = pl13.Activation_Face
        Main_Form.Table_Players_2013.Rows(index)("LinkingHair") = pl13.HasLinkedHair
        Main_Form.Table_Players_2013.Rows(index)("LinkingFace") = pl13.HasLinkedFace
        ' SkinTexture reads SkinType. From here on, most face columns reuse the decoder property
        ' name unchanged, so a mismatch below stands out as an exception to this pattern.
        Main_Form.Table_Players_2013.Rows(index)("SkinColor") = pl13.SkinColor
        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = pl13.SkinType
        Main_Form.Table_Players_2013.Rows(index)("Wrinkles") = pl13.Wrinkles
        Main_Form.Table_Players_2013.Rows(index)("Facial_Build") = pl13.Facial_Build
        Main_Form.Table_Players_2013.Rows(index)("Jaw_Width_Height") = pl13.Jaw_Width_Height
        Main_Form.Table_Players_2013.Rows(index)("Jaw_Width_Width") = pl13.Jaw_Width_Width
        Main_Form.Table_Players_2013.Rows(index)("Cheekbone_Size") = pl13.Cheekbone_Size
        Main_Form.Table_Players_2013.Rows(index)("Cheek_Size") = pl13.Cheek_Size
        Main_Form.Table_Players_2013.Rows(index)("Face_Size") = pl13.Face_Size
        Main_Form.Table_Players_2013.Rows(index)("Face_Position") = pl13.Face_Position
        Main_Form.Table_Players_2013.Rows(index)("Forehead") = pl13.Forehead
        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = pl13.Eyebrow_Shape
        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = pl13.Eyebrow_Thickness
        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = pl13.Eyebrow_Type
        Main_Form.Table_Players_2013.Rows(index)("Brows_Angle") = pl13.Brows_Angle
        Main_Form.Table_Players_2013.Rows(index)("Brows_Height") = pl13.Brows_Height
        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Spacing") = pl13.Eyebrow_Spacing
        Main_Form.Table_Players_2013.Rows(index)("Brow_Lenght") = pl13.Brow_Lenght
        Main_Form.Table_Players_2013.Rows(index)("Brows_Depth_Forehead") = pl13.Brows_Depth_Forehead
        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = pl13.Brows_Darkness
        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Color1_R") = pl13.Eyebrow_Color1_R
        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Color2_G") = pl13.Eyebrow_Color2_G
        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Color3_B") = pl13.Eyebrow_Color3_B
        Main_Form.Table_Players_2013.Rows(index)("Eyes") = pl13.Eyes
        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = pl13.Bottom_Eyelid
        Main_Form.Table_Players_2013.Rows(index)("Eye_Shape") = pl13.Eye_Shape
        Main_Form.Table_Players_2013.Rows(index)("Eye_Size_Upper") = pl13.Eye_Size_Upper
        Main_Form.Table_Players_2013.Rows(index)("Eye_Size_Lower") = pl13.Eye_Size_Lower
        Main_Form.Table_Players_2013.Rows(index)("Eye_Width") = pl13.Eye_Width
        Main_Form.Table_Players_2013.Rows(index)("Eye_Position_Height") = pl13.Eye_Position_Height
        Main_Form.Table_Players_2013.Rows(index)("Eye_Position_Distance") = pl13.Eye_Position_Distance
        Main_Form.Table_Players_2013.Rows(index)("Inner_Eye_Corner") = pl13.Inner_Eye_Corner
        Main_Form.Table_Players_2013.Rows(index)("Eye_Corner") = pl13.Eye_Corner
        Main_Form.Table_Players_2013.Rows(index)("Eyes_Depth") = pl13.Eyes_Depth
        Main_Form.Table_Players_2013.Rows(index)("Eyes_Pupil_Size") = pl13.Eyes_Pupil_Size
        ' The vertical and horizontal pupil-position columns spell out Vertical and Horizontal,
        ' while the decoder properties end in Vert and Hori.
        Main_Form.Table_Players_2013.Rows(index)("Eyes_Pupil_Position_Vertical") = pl13.Eyes_Pupil_Position_Vert
        Main_Form.Table_Players_2013.Rows(index)("Eyes_Pupil_Position_Horizontal") = pl13.Eyes_Pupil_Position_Hori
        Main_Form.Table_Players_2013.Rows(index)("Eyes_Color1") = pl13.EyesColor1
        Main_Form.Table_Players_2013.Rows(index)("Eyes_Color2") = pl13.EyesColor2
        ' The Ear_Shape column is filled from Ear_Shape_Offset, not from a property named
        ' Ear_Shape.
        Main_Form.Table_Players_2013.Rows(index)("Ear_Shape") = pl13.Ear_Shape_Offset
        Main_Form.Table_Players_2013.Rows(index)("Ears_Size_Lenght") = pl13.Ears_Size_Lenght
        Main_Form.Table_Players_2013.Rows(index)("Ears_Size_Width") = pl13.Ears_Size_Width
        Main_Form.Table_Players_2013.Rows(index)("Nose_Depth_Size1") = pl13.Nose_Depth_Size1
        Main_Form.Table_Players_2013.Rows(index)("Nose_Depth_Size2") = pl13.Nose_Depth_Size2
        Main_Form.Table_Players_2013.Rows(index)("Nasal_Bridge_Width_Lenght") = pl13.Nasal_Bridge_Width_Lenght
        Main_Form.Table_Players_2013.Rows(index)("Nasal_Bridge_Width_Width") = pl13.Nasal_Bridge_Width_Width
        Main_Form.Table_Players_2013.Rows(index)("Nasal_Bridge") = pl13.Nasal_Bridge
        Main_Form.Table_Players_2013.Rows(index)("Nose_Angle") = pl13.Nose_Angle
        Main_Form.Table_Players_2013.Rows(index)("Nostril_Shape_Angle") = pl13.Nostril_Shape_Angle
        Main_Form.Table_Players_2013.Rows(index)("Nostril_Shape_Thickness") = pl13.Nostril_Shape_Thickness
        Main_Form.Table_Players_2013.Rows(index)("Nostril_Size") = pl13.Nostril_Size
        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = pl13.Mouth_Type
        Main_Form.Table_Players_2013.Rows(index)("Mouth_Width") = pl13.Mouth_Width
        Main_Form.Table_Players_2013.Rows(index)("Mouth_Position") = pl13.Mouth_Position
        Main_Form.Table_Players_2013.Rows(index)("Mouth_Depth_Lip_Protusion") = pl13.Mouth_Depth_Lip_Protusion
        Main_Form.Table_Players_2013.Rows(index)("Mouth_Depth") = pl13.Mouth_Depth
        Main_Form.Table_Players_2013.Rows(index)("Mouth_Upper_Lip_Thickness") = pl13.Mouth_Upper_Lip_Thickness
        Main_Form.Table_Players_2013.Rows(index)("Mouth_Upper_Lip_Shape") = pl13.Mouth_Upper_Lip_Shape
        Main_Form.Table_Players_2013.Rows(index)("Mouth_Lower_Lip_Thickness") = pl13.Mouth_Lower_Lip_Thickness
        Main_Form.Table_Players_2013.Rows(index)("Mouth_Lower_Lip_Shape") = pl13.Mouth_Lower_Lip_Shape
        Main_Form.Table_Players_2013.Rows(index)("Mouth_Shape") = pl13.Mouth_Shape
        Main_Form.Table_Players_2013.Rows(index)("Jaw_Lenght") = pl13.Jaw_Lenght
        Main_Form.Table_Players_2013.Rows(index)("Jaw_Width") = pl13.Jaw_Width
        Main_Form.Table_Players_2013.Rows(index)("Jaw_Depth") = pl13.Jaw_Depth
        Main_Form.Table_Players_2013.Rows(index)("Jaw_Neck_Line") = pl13.Jaw_Neck_Line
        Main_Form.Table_Players_2013.Rows(index)("Beard_Type") = pl13.Beard_Type
        Main_Form.Table_Players_2013.Rows(index)("Beard_Darkness") = pl13.Beard_Darkness
        Main_Form.Table_Players_2013.Rows(index)("Beard_Color1_R") = pl13.Beard_Color1_R
        Main_Form.Table_Players_2013.Rows(index)("Beard_Color2_G") = pl13.Beard_Color2_G
        Main_Form.Table_Players_2013.Rows(index)("Beard_Color3_B") = pl13.Beard_Color3_B
        ' The body block starts here and runs through HeadDepth. Taille and Poids take Height and
        ' Weight. Several body columns differ from their properties: NeckLength takes Neck_Lenght,
        ' NeckWidth takes Neck_Size, Chest takes Chest_Measurement, Waist takes Waist_Size, Arm
        ' takes Arm_Size and LegCirc takes Thigh_Size.
        Main_Form.Table_Players_2013.Rows(index)("Taille") = pl13.Height
        Main_Form.Table_Players_2013.Rows(index)("Poids") = pl13.Weight
        Main_Form.Table_Players_2013.Rows(index)("NeckLength") = pl13.Neck_Lenght
        Main_Form.Table_Players_2013.Rows(index)("NeckWidth") = pl13.Neck_Size
        Main_Form.Table_Players_2013.Rows(index)("ShoulderHeight") = pl13.Shoulder_Height
        Main_Form.Table_Players_2013.Rows(index)("ShoulderWidth") = pl13.Shoulder_Width
        Main_Form.Table_Players_2013.Rows(index)("Chest") = pl13.Chest_Measurement
        Main_Form.Table_Players_2013.Rows(index)("Waist") = pl13.Waist_Size
        Main_Form.Table_Players_2013.Rows(index)("Arm") = pl13.Arm_Size
        Main_Form.Table_Players_2013.Rows(index)("LegCirc") = pl13.Thigh_Size
        Main_Form.Table_Players_2013.Rows(index)("Calf") = pl13.Calf_Size
        Main_Form.Table_Players_2013.Rows(index)("LegLength") = pl13.Leg_Lenght
        Main_Form.Table_Players_2013.Rows(index)("HeadLength") = pl13.Head_Lenght
        Main_Form.Table_Players_2013.Rows(index)("HeadWidth") = pl13.Head_Width
        Main_Form.Table_Players_2013.Rows(index)("HeadDepth") = pl13.Head_Depth
        ' The equipment block covers boots, gloves and the kit options. For the bracelet and
        ' wristband entries, each item column is followed by a column with a C prefix that
        ' receives the matching Colour property. For example, FBR takes FriendshipBraceletRight
        ' and CFBR takes FriendshipBraceletRightColour, and UnderShort is paired the same way with
        ' ColorUnderShort.
        Main_Form.Table_Players_2013.Rows(index)("Boots") = pl13.Boot
        Main_Form.Table_Players_2013.Rows(index)("Gloves") = pl13.Gloves
        Main_Form.Table_Players_2013.Rows(index)("FBR") = pl13.FriendshipBraceletRight
        Main_Form.Table_Players_2013.Rows(index)("CFBR") = pl13.FriendshipBraceletRightColour
        Main_Form.Table_Players_2013.Rows(index)("FBL") = pl13.FriendshipBraceletLeft
        Main_Form.Table_Players_2013.Rows(index)("CFBL") = pl13.FriendshipBraceletLeftColour
        Main_Form.Table_Players_2013.Rows(index)("WBR") = pl13.WristbandRight
        Main_Form.Table_Players_2013.Rows(index)("CWBR") = pl13.WristbandRightColour
        Main_Form.Table_Players_2013.Rows(index)("WBL") = pl13.WristbandLeft
        Main_Form.Table_Players_2013.Rows(index)("CWBL") = pl13.WristbandLeftColour
        Main_Form.Table_Players_2013.Rows(index)("UnderShort") = pl13.Undershorts
        Main_Form.Table_Players_2013.Rows(index)("ColorUnderShort") = pl13.UndershortsColour
        Main_Form.Table_Players_2013.Rows(index)("Tape") = pl13.Tape
        Main_Form.Table_Players_2013.Rows(index)("UniformSocks") = pl13.UniformSocks
        Main_Form.Table_Players_2013.Rows(index)("UniformSleeves") = pl13.UniformSleeves
        ' The Untucked column takes the property Untucked_shirt and Tight_kit takes Tight_Kit.
        ' Only the column names must match the table, since DataTable column lookup by name
        ' ignores case only when no exact match exists.
        Main_Form.Table_Players_2013.Rows(index)("Untucked") = pl13.Untucked_shirt
        Main_Form.Table_Players_2013.Rows(index)("Tight_kit") = pl13.Tight_Kit
        Main_Form.Table_Players_2013.Rows(index)("Inners") = pl13.Inners
        ' The last block holds the dribbling, free kick, penalty and drop kick styles, plus two
        ' goal celebration slots. Each style is written under a differently named column.
        Main_Form.Table_Players_2013.Rows(index)("MouvDribble") = pl13.DribblingStyle
        Main_Form.Table_Players_2013.Rows(index)("CoupFranc") = pl13.FreeKickStyle
        Main_Form.Table_Players_2013.Rows(index)("TirauBut") = pl13.PenaltyKickStyle
        Main_Form.Table_Players_2013.Rows(index)("Degagement") = pl13.DropKickStyle
        Main_Form.Table_Players_2013.Rows(index)("Danseapresbut1") = pl13.GoalCelebration1
        ' This is the final field written. Once this line runs, every listed column in the row
        ' reflects the record at this index. No row state is accepted or committed here, so any
        ' change tracking on the table records these writes as edits.
        Main_Form.Table_Players_2013.Rows(index)("Danseapresbut2") = pl13.GoalCelebration2

    End Sub
#End Region

End Class

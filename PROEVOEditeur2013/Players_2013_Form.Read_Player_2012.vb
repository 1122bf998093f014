' Copies one decoded player record into the shared player table held by Main_Form.
' LireDataPlayer_2012 hands the caller's bytes to pl12, then reads pl12's properties one at a time
' and writes each into a named column of the row at position index. Identity, abilities,
' positions, play styles, face, body, kit and animation styles all land in that one row. Columns
' that pl12 has no property for get fixed values instead. Nothing is returned, since the updated
' row is the result, and the caller must have created that row beforehand.
Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' index is a zero-based row position in Main_Form.Table_Players_2013. For example, index 5
    ''' writes the sixth row and also stores 5 in its Index column. Rows(index) throws
    ''' IndexOutOfRangeException when index is negative or not below the table's row count, before
    ''' any column is written. The method never adds or removes rows, so filling a table of N
    ''' players means calling it once per existing row, with indexes 0 to N-1.
    ''' </summary>
    Sub LireDataPlayer_2012(ByVal source As Byte(), ByVal index As Integer)

        ' This has to come first. Every value written below is read from a pl12 property, and this
        ' is the only line that gives pl12 the caller's bytes, so moving a read above it would
        ' query pl12 before it has this record.
        pl12.playerData = source

        'LECTURE DES DONNEES DE JOUEUR
      
        Main_Form.Table_Players_2013.Rows(index)("Index") = index

        ' Each line looks the row up again through Rows(index). The DataRow indexer converts the
        ' value to the column's DataType and throws ArgumentException if the column name is
        ' missing or the value cannot be stored. There is no edit transaction, so columns written
        ' before such a failure keep their new values.
        Main_Form.Table_Players_2013.Rows(index)("PlayerID") = pl12.PlayedID

        Main_Form.Table_Players_2013.Rows(index)("First_ID") = pl12.FirstID

        Main_Form.Table_Players_2013.Rows(index)("Fake_ID") = pl12.FakeID

        Main_Form.Table_Players_2013.Rows(index)("PlayerType") = pl12.PlayedType

        ' Table columns use French labels and pl12 uses English property names. The pairing on
        ' each line, not the names, decides where a value goes: Nom gets PlayerName and NomDos
        ' gets ShirtName.
        Main_Form.Table_Players_2013.Rows(index)("Nom") = pl12.PlayerName

        Main_Form.Table_Players_2013.Rows(index)("NomDos") = pl12.ShirtName

        ' Commentaire receives CallName, and ActiveCallname below is copied separately from the
        ' record; nothing here checks that the two agree.
        Main_Form.Table_Players_2013.Rows(index)("Commentaire") = pl12.CallName

        Main_Form.Table_Players_2013.Rows(index)("ActiveCallname") = pl12.ActiveCallname

        Main_Form.Table_Players_2013.Rows(index)("EspacementLettre") = pl12.Spacing

        Main_Form.Table_Players_2013.Rows(index)("Nationalite") = pl12.Nationality

        Main_Form.Table_Players_2013.Rows(index)("Age") = pl12.Age

        Main_Form.Table_Players_2013.Rows(index)("PiedFort") = pl12.StrongerFoot

        Main_Form.Table_Players_2013.Rows(index)("FrequenceBlessure") = pl12.Injury

        Main_Form.Table_Players_2013.Rows(index)("TypedeProgression") = pl12.GrowthType

        Main_Form.Table_Players_2013.Rows(index)("Attack_Level") = pl12.Attack_Level

        Main_Form.Table_Players_2013.Rows(index)("Reputation") = pl12.Reputation

        ' The fourteen position columns from GK to LWF each take the pl12 property with exactly
        ' the same name.
        Main_Form.Table_Players_2013.Rows(index)("GK") = pl12.GK

        Main_Form.Table_Players_2013.Rows(index)("RB") = pl12.RB

        Main_Form.Table_Players_2013.Rows(index)("CB") = pl12.CB

        Main_Form.Table_Players_2013.Rows(index)("SW") = pl12.SW

        Main_Form.Table_Players_2013.Rows(index)("LB") = pl12.LB

        Main_Form.Table_Players_2013.Rows(index)("RMF") = pl12.RMF

        Main_Form.Table_Players_2013.Rows(index)("AMF") = pl12.AMF

        Main_Form.Table_Players_2013.Rows(index)("CMF") = pl12.CMF

        Main_Form.Table_Players_2013.Rows(index)("DMF") = pl12.DMF

        Main_Form.Table_Players_2013.Rows(index)("LMF") = pl12.LMF

        Main_Form.Table_Players_2013.Rows(index)("RWF") = pl12.RWF

        Main_Form.Table_Players_2013.Rows(index)("SS") = pl12.SS

        Main_Form.Table_Players_2013.Rows(index)("CF") = pl12.CF

        Main_Form.Table_Players_2013.Rows(index)("LWF") = pl12.LWF

        ' Coteprefere takes FavouredSide and Positionenregistree takes Registered_Position, both
        ' copied as pl12 returns them.
        Main_Form.Table_Players_2013.Rows(index)("Coteprefere") = pl12.FavouredSide

        Main_Form.Table_Players_2013.Rows(index)("Positionenregistree") = pl12.Registered_Position

        ' Ability values from Attaque down to FrPiedFaible are copied unchanged, with no scaling
        ' or range check here. Whatever pl12 returns is what the row holds, limited only by
        ' conversion to each column's type.
        Main_Form.Table_Players_2013.Rows(index)("Attaque") = pl12.Attack

        Main_Form.Table_Players_2013.Rows(index)("Defense") = pl12.Defence

        Main_Form.Table_Players_2013.Rows(index)("Equilibre") = pl12.BodyBalance

        Main_Form.Table_Players_2013.Rows(index)("VitesseMaximum") = pl12.TopSpeed

        Main_Form.Table_Players_2013.Rows(index)("ConditionPhysique") = pl12.Stamina

        Main_Form.Table_Players_2013.Rows(index)("Acceleration") = pl12.Defence_Resistance

        Main_Form.Table_Players_2013.Rows(index)("Reaction") = pl12.Response

        Main_Form.Table_Players_2013.Rows(index)("Agilite") = pl12.Agility

        ' The Pr and Vt prefixes pair up per skill. PrDribble takes DribbleAcc and VtDribble takes
        ' DribbleSpeed, and the short and long passing columns follow the same accuracy-then-speed
        ' pattern.
        Main_Form.Table_Players_2013.Rows(index)("PrDribble") = pl12.DribbleAcc

        Main_Form.Table_Players_2013.Rows(index)("VtDribble") = pl12.DribbleSpeed

        Main_Form.Table_Players_2013.Rows(index)("PrPasseCourte") = pl12.ShortPassAcc

        Main_Form.Table_Players_2013.Rows(index)("VtPasseCourte") = pl12.ShortPassSpeed

        Main_Form.Table_Players_2013.Rows(index)("PrPasseLongue") = pl12.LongPassAcc

        Main_Form.Table_Players_2013.Rows(index)("VtPasseLongue") = pl12.LongPassSpeed

        Main_Form.Table_Players_2013.Rows(index)("PrecisionTir") = pl12.ShootAcc

        Main_Form.Table_Players_2013.Rows(index)("PuissanceTir") = pl12.ShootPower

        Main_Form.Table_Players_2013.Rows(index)("TechniqueTir") = pl12.ShootTechnique

        Main_Form.Table_Players_2013.Rows(index)("PrecisionCF") = pl12.FKAcc

        Main_Form.Table_Players_2013.Rows(index)("Effet") = pl12.Swerve

        Main_Form.Table_Players_2013.Rows(index)("Tete") = pl12.Header

        Main_Form.Table_Players_2013.Rows(index)("Detente") = pl12.Jump

        Main_Form.Table_Players_2013.Rows(index)("Technique") = pl12.Technique

        Main_Form.Table_Players_2013.Rows(index)("Agressivite") = pl12.Attack_Resistance

        Main_Form.Table_Players_2013.Rows(index)("Mental") = pl12.Mentality

        Main_Form.Table_Players_2013.Rows(index)("TechniqueGardien") = pl12.GKSkill

        ' The column key Jeud'equipe contains an apostrophe. It is an ordinary string key, so it
        ' must match the table's column name character for character.
        Main_Form.Table_Players_2013.Rows(index)("Jeud'equipe") = pl12.TeamWork

        Main_Form.Table_Players_2013.Rows(index)("Endurance") = pl12.ConditionFitness

        ' PrPiedFaible and FrPiedFaible take WeakFootAcc and WeakFootFreq, keeping the same
        ' Pr-for-accuracy naming as the skill columns above.
        Main_Form.Table_Players_2013.Rows(index)("PrPiedFaible") = pl12.WeakFootAcc

        Main_Form.Table_Players_2013.Rows(index)("FrPiedFaible") = pl12.WeakFootFreq

        'POSITIONS SECONDAIRES
        Main_Form.Table_Players_2013.Rows(index)("P01") = pl12.P01

        ' Secondary positions P01 to P18 map one-to-one onto pl12 properties with the same names,
        ' eighteen in all. A rename on either side must be made in this block too.
        Main_Form.Table_Players_2013.Rows(index)("P02") = pl12.P02

        Main_Form.Table_Players_2013.Rows(index)("P03") = pl12.P03

        Main_Form.Table_Players_2013.Rows(index)("P04") = pl12.P04

        Main_Form.Table_Players_2013.Rows(index)("P05") = pl12.P05

        Main_Form.Table_Players_2013.Rows(index)("P06") = pl12.P06

        Main_Form.Table_Players_2013.Rows(index)("P07") = pl12.P07

        Main_Form.Table_Players_2013.Rows(index)("P08") = pl12.P08

        Main_Form.Table_Players_2013.Rows(index)("P09") = pl12.P09

        Main_Form.Table_Players_2013.Rows(index)("P10") = pl12.P10

        Main_Form.Table_Players_2013.Rows(index)("P11") = pl12.P11

        Main_Form.Table_Players_2013.Rows(index)("P12") = pl12.P12

        Main_Form.Table_Players_2013.Rows(index)("P13") = pl12.P13

        Main_Form.Table_Players_2013.Rows(index)("P14") = pl12.P14

        Main_Form.Table_Players_2013.Rows(index)("P15") = pl12.P15

        Main_Form.Table_Players_2013.Rows(index)("P16") = pl12.P16

        Main_Form.Table_Players_2013.Rows(index)("P17") = pl12.P17

        Main_Form.Table_Players_2013.Rows(index)("P18") = pl12.P18

        'STYLE DE JEU
        Main_Form.Table_Players_2013.Rows(index)("Passesanscontrole") = pl12.S01

        ' S01 to S03 go into descriptively named columns (Passesanscontrole, Exterieur,
        ' ToucheLongue), while S04 to S14 keep their numeric names in the table. The numbering of
        ' pl12's style properties therefore runs across both naming schemes.
        Main_Form.Table_Players_2013.Rows(index)("Exterieur") = pl12.S02

        Main_Form.Table_Players_2013.Rows(index)("ToucheLongue") = pl12.S03

        Main_Form.Table_Players_2013.Rows(index)("S04") = pl12.S04

        Main_Form.Table_Players_2013.Rows(index)("S05") = pl12.S05

        Main_Form.Table_Players_2013.Rows(index)("S06") = pl12.S06

        Main_Form.Table_Players_2013.Rows(index)("S07") = pl12.S07

        Main_Form.Table_Players_2013.Rows(index)("S08") = pl12.S08

        Main_Form.Table_Players_2013.Rows(index)("S09") = pl12.S09

        Main_Form.Table_Players_2013.Rows(index)("S10") = pl12.S10

        Main_Form.Table_Players_2013.Rows(index)("S11") = pl12.S11

        Main_Form.Table_Players_2013.Rows(index)("S12") = pl12.S12

        Main_Form.Table_Players_2013.Rows(index)("S13") = pl12.S13

        Main_Form.Table_Players_2013.Rows(index)("S14") = pl12.S14

        ' The table has play-style columns up to S26, but pl12 supplies only S01 to S14. The
        ' twelve columns S15 to S26 are set to False so that a row filled here holds a definite
        ' value instead of whatever an earlier fill left in it.
        Main_Form.Table_Players_2013.Rows(index)("S15") = False

        Main_Form.Table_Players_2013.Rows(index)("S16") = False

        Main_Form.Table_Players_2013.Rows(index)("S17") = False

        Main_Form.Table_Players_2013.Rows(index)("S18") = False

        Main_Form.Table_Players_2013.Rows(index)("S19") = False

        Main_Form.Table_Players_2013.Rows(index)("S20") = False

        Main_Form.Table_Players_2013.Rows(index)("S21") = False

        Main_Form.Table_Players_2013.Rows(index)("S22") = False

        Main_Form.Table_Players_2013.Rows(index)("S23") = False

        Main_Form.Table_Players_2013.Rows(index)("S24") = False

        Main_Form.Table_Players_2013.Rows(index)("S25") = False

        Main_Form.Table_Players_2013.Rows(index)("S26") = False

        ' Appearance data starts here: a slot and a mode for hair, colours, then a slot and a mode
        ' for face, followed by activation and linking values.
        Main_Form.Table_Players_2013.Rows(index)("HairSlot") = pl12.HairSlot

        Main_Form.Table_Players_2013.Rows(index)("HairMode") = pl12.HairMode

        ' Each colour is stored as three columns, one per channel, with the suffixes R, G and B.
        ' The same triple pattern repeats for accessory hair, eyebrows and beard further down, so
        ' changing a colour means updating all three columns together.
        Main_Form.Table_Players_2013.Rows(index)("Hair_Color1_R") = pl12.Hair_Color1_R

        Main_Form.Table_Players_2013.Rows(index)("Hair_Color2_G") = pl12.Hair_Color2_G

        Main_Form.Table_Players_2013.Rows(index)("Hair_Color3_B") = pl12.Hair_Color3_B

        Main_Form.Table_Players_2013.Rows(index)("Accessory_Hair_Color1_R") = pl12.Accessory_Hair_Color1_R

        Main_Form.Table_Players_2013.Rows(index)("Accessory_Hair_Color2_G") = pl12.Accessory_Hair_Color2_G

        Main_Form.Table_Players_2013.Rows(index)("Accessory_Hair_Color3_B") = pl12.Accessory_Hair_Color3_B

        Main_Form.Table_Players_2013.Rows(index)("FaceSlot") = pl12.FaceSlot

        Main_Form.Table_Players_2013.Rows(index)("FaceMode") = pl12.FaceMode

        Main_Form.Table_Players_2013.Rows(index)("Activation_Hair") = pl12.Activation_Hair

        Main_Form.Table_Players_2013.Rows(index)("Activation_Face") = pl12.Activation_Face

        ' LinkingHair and LinkingFace take HasLinkedHair and HasLinkedFace, which are separate
        ' from the Activation_ columns just above. Each value is copied independently.
        Main_Form.Table_Players_2013.Rows(index)("LinkingHair") = pl12.HasLinkedHair

        Main_Form.Table_Players_2013.Rows(index)("LinkingFace") = pl12.HasLinkedFace

        ' SkinTexture is filled from SkinType, so the column and the property do not share a name.
        Main_Form.Table_Players_2013.Rows(index)("SkinColor") = pl12.SkinColor

        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = pl12.SkinType

        Main_Form.Table_Players_2013.Rows(index)("Wrinkles") = pl12.Wrinkles

        Main_Form.Table_Players_2013.Rows(index)("Facial_Build") = pl12.Facial_Build

        Main_Form.Table_Players_2013.Rows(index)("Jaw_Width_Height") = pl12.Jaw_Width_Height

        Main_Form.Table_Players_2013.Rows(index)("Jaw_Width_Width") = pl12.Jaw_Width_Width

        Main_Form.Table_Players_2013.Rows(index)("Cheekbone_Size") = pl12.Cheekbone_Size

        Main_Form.Table_Players_2013.Rows(index)("Cheek_Size") = pl12.Cheek_Size

        Main_Form.Table_Players_2013.Rows(index)("Face_Size") = pl12.Face_Size

        Main_Form.Table_Players_2013.Rows(index)("Face_Position") = pl12.Face_Position

        Main_Form.Table_Players_2013.Rows(index)("Forehead") = pl12.Forehead

        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = pl12.Eyebrow_Shape

        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = pl12.Eyebrow_Thickness

        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = pl12.Eyebrow_Type

        Main_Form.Table_Players_2013.Rows(index)("Brows_Angle") = pl12.Brows_Angle

        Main_Form.Table_Players_2013.Rows(index)("Brows_Height") = pl12.Brows_Height

        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Spacing") = pl12.Eyebrow_Spacing

        Main_Form.Table_Players_2013.Rows(index)("Brow_Lenght") = pl12.Brow_Lenght

        Main_Form.Table_Players_2013.Rows(index)("Brows_Depth_Forehead") = pl12.Brows_Depth_Forehead

        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = pl12.Brows_Darkness

        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Color1_R") = pl12.Eyebrow_Color1_R

        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Color2_G") = pl12.Eyebrow_Color2_G

        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Color3_B") = pl12.Eyebrow_Color3_B

        Main_Form.Table_Players_2013.Rows(index)("Eyes") = pl12.Eyes

        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = pl12.Bottom_Eyelid

        Main_Form.Table_Players_2013.Rows(index)("Eye_Shape") = pl12.Eye_Shape

        Main_Form.Table_Players_2013.Rows(index)("Eye_Size_Upper") = pl12.Eye_Size_Upper

        Main_Form.Table_Players_2013.Rows(index)("Eye_Size_Lower") = pl12.Eye_Size_Lower

        Main_Form.Table_Players_2013.Rows(index)("Eye_Width") = pl12.Eye_Width

        Main_Form.Table_Players_2013.Rows(index)("Eye_Position_Height") = pl12.Eye_Position_Height

        Main_Form.Table_Players_2013.Rows(index)("Eye_Position_Distance") = pl12.Eye_Position_Distance

        Main_Form.Table_Players_2013.Rows(index)("Inner_Eye_Corner") = pl12.Inner_Eye_Corner

        Main_Form.Table_Players_2013.Rows(index)("Eye_Corner") = pl12.Eye_Corner

        Main_Form.Table_Players_2013.Rows(index)("Eyes_Depth") = pl12.Eyes_Depth

        Main_Form.Table_Players_2013.Rows(index)("Eyes_Pupil_Size") = pl12.Eyes_Pupil_Size

        ' The table names spell out Vertical and Horizontal, while the pl12 properties shorten
        ' them to Vert and Hori. Keep the two lines paired if either side is renamed.
        Main_Form.Table_Players_2013.Rows(index)("Eyes_Pupil_Position_Vertical") = pl12.Eyes_Pupil_Position_Vert

        Main_Form.Table_Players_2013.Rows(index)("Eyes_Pupil_Position_Horizontal") = pl12.Eyes_Pupil_Position_Hori

        ' Eye colour uses two columns, Eyes_Color1 and Eyes_Color2, rather than an R/G/B triple
        ' like hair, eyebrows and beard.
        Main_Form.Table_Players_2013.Rows(index)("Eyes_Color1") = pl12.EyesColor1

        Main_Form.Table_Players_2013.Rows(index)("Eyes_Color2") = pl12.EyesColor2

        ' Ear_Shape is filled from Ear_Shape_Offset; the column name drops the suffix.
        Main_Form.Table_Players_2013.Rows(index)("Ear_Shape") = pl12.Ear_Shape_Offset

        Main_Form.Table_Players_2013.Rows(index)("Ears_Size_Lenght") = pl12.Ears_Size_Lenght

        Main_Form.Table_Players_2013.Rows(index)("Ears_Size_Width") = pl12.Ears_Size_Width

        Main_Form.Table_Players_2013.Rows(index)("Nose_Depth_Size1") = pl12.Nose_Depth_Size1

        Main_Form.Table_Players_2013.Rows(index)("Nose_Depth_Size2") = pl12.Nose_Depth_Size2

        Main_Form.Table_Players_2013.Rows(index)("Nasal_Bridge_Width_Lenght") = pl12.Nasal_Bridge_Width_Lenght

        Main_Form.Table_Players_2013.Rows(index)("Nasal_Bridge_Width_Width") = pl12.Nasal_Bridge_Width_Width

        Main_Form.Table_Players_2013.Rows(index)("Nasal_Bridge") = pl12.Nasal_Bridge

        Main_Form.Table_Players_2013.Rows(index)("Nose_Angle") = pl12.Nose_Angle

        Main_Form.Table_Players_2013.Rows(index)("Nostril_Shape_Angle") = pl12.Nostril_Shape_Angle

        Main_Form.Table_Players_2013.Rows(index)("Nostril_Shape_Thickness") = pl12.Nostril_Shape_Thickness

        Main_Form.Table_Players_2013.Rows(index)("Nostril_Size") = pl12.Nostril_Size

        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = pl12.Mouth_Type

        Main_Form.Table_Players_2013.Rows(index)("Mouth_Width") = pl12.Mouth_Width

        Main_Form.Table_Players_2013.Rows(index)("Mouth_Position") = pl12.Mouth_Position

        Main_Form.Table_Players_2013.Rows(index)("Mouth_Depth_Lip_Protusion") = pl12.Mouth_Depth_Lip_Protusion

        Main_Form.Table_Players_2013.Rows(index)("Mouth_Depth") = pl12.Mouth_Depth

        Main_Form.Table_Players_2013.Rows(index)("Mouth_Upper_Lip_Thickness") = pl12.Mouth_Upper_Lip_Thickness

        Main_Form.Table_Players_2013.Rows(index)("Mouth_Upper_Lip_Shape") = pl12.Mouth_Upper_Lip_Shape

        Main_Form.Table_Players_2013.Rows(index)("Mouth_Lower_Lip_Thickness") = pl12.Mouth_Lower_Lip_Thickness

        Main_Form.Table_Players_2013.Rows(index)("Mouth_Lower_Lip_Shape") = pl12.Mouth_Lower_Lip_Shape

        Main_Form.Table_Players_2013.Rows(index)("Mouth_Shape") = pl12.Mouth_Shape

        Main_Form.Table_Players_2013.Rows(index)("Jaw_Lenght") = pl12.Jaw_Lenght

        Main_Form.Table_Players_2013.Rows(index)("Jaw_Width") = pl12.Jaw_Width

        Main_Form.Table_Players_2013.Rows(index)("Jaw_Depth") = pl12.Jaw_Depth

        Main_Form.Table_Players_2013.Rows(index)("Jaw_Neck_Line") = pl12.Jaw_Neck_Line

        Main_Form.Table_Players_2013.Rows(index)("Beard_Type") = pl12.Beard_Type

        Main_Form.Table_Players_2013.Rows(index)("Beard_Darkness") = pl12.Beard_Darkness

        Main_Form.Table_Players_2013.Rows(index)("Beard_Color1_R") = pl12.Beard_Color1_R

        Main_Form.Table_Players_2013.Rows(index)("Beard_Color2_G") = pl12.Beard_Color2_G

        Main_Form.Table_Players_2013.Rows(index)("Beard_Color3_B") = pl12.Beard_Color3_B

        ' Taille and Poids take Height and Weight. Several body columns below are named
        ' differently from their sources, such as NeckWidth from Neck_Size, Chest from
        ' Chest_Measurement and LegCirc from Thigh_Size.
        Main_Form.Table_Players_2013.Rows(index)("Taille") = pl12.Height

        Main_Form.Table_Players_2013.Rows(index)("Poids") = pl12.Weight

        Main_Form.Table_Players_2013.Rows(index)("NeckLength") = pl12.Neck_Lenght

        Main_Form.Table_Players_2013.Rows(index)("NeckWidth") = pl12.Neck_Size

        Main_Form.Table_Players_2013.Rows(index)("ShoulderHeight") = pl12.Shoulder_Height

        Main_Form.Table_Players_2013.Rows(index)("ShoulderWidth") = pl12.Shoulder_Width

        Main_Form.Table_Players_2013.Rows(index)("Chest") = pl12.Chest_Measurement

        Main_Form.Table_Players_2013.Rows(index)("Waist") = pl12.Waist_Size

        Main_Form.Table_Players_2013.Rows(index)("Arm") = pl12.Arm_Size

        Main_Form.Table_Players_2013.Rows(index)("LegCirc") = pl12.Thigh_Size

        Main_Form.Table_Players_2013.Rows(index)("Calf") = pl12.Calf_Size

        Main_Form.Table_Players_2013.Rows(index)("LegLength") = pl12.Leg_Lenght

        Main_Form.Table_Players_2013.Rows(index)("HeadLength") = pl12.Head_Lenght

        Main_Form.Table_Players_2013.Rows(index)("HeadWidth") = pl12.Head_Width

        Main_Form.Table_Players_2013.Rows(index)("HeadDepth") = pl12.Head_Depth

        ' Boots gets the constant 0 rather than a pl12 value, so every row filled by this method
        ' has the same Boots value whatever the source bytes hold.
        Main_Form.Table_Players_2013.Rows(index)("Boots") = 0

        Main_Form.Table_Players_2013.Rows(index)("Gloves") = pl12.Gloves

        ' Accessories come in item and colour pairs. FBR, FBL, WBR and WBL each hold an item, and
        ' the C-prefixed column right after holds its colour, for right and left friendship
        ' bracelets and wristbands. UnderShort and ColorUnderShort follow the same pattern.
        Main_Form.Table_Players_2013.Rows(index)("FBR") = pl12.FriendshipBraceletRight

        Main_Form.Table_Players_2013.Rows(index)("CFBR") = pl12.FriendshipBraceletRightColour

        Main_Form.Table_Players_2013.Rows(index)("FBL") = pl12.FriendshipBraceletLeft

        Main_Form.Table_Players_2013.Rows(index)("CFBL") = pl12.FriendshipBraceletLeftColour

        Main_Form.Table_Players_2013.Rows(index)("WBR") = pl12.WristbandRight

        Main_Form.Table_Players_2013.Rows(index)("CWBR") = pl12.WristbandRightColour

        Main_Form.Table_Players_2013.Rows(index)("WBL") = pl12.WristbandLeft

        Main_Form.Table_Players_2013.Rows(index)("CWBL") = pl12.WristbandLeftColour

        Main_Form.Table_Players_2013.Rows(index)("UnderShort") = pl12.Undershorts

        Main_Form.Table_Players_2013.Rows(index)("ColorUnderShort") = pl12.UndershortsColour

        Main_Form.Table_Players_2013.Rows(index)("Tape") = pl12.Tape

        Main_Form.Table_Players_2013.Rows(index)("UniformSocks") = pl12.UniformSocks

        Main_Form.Table_Players_2013.Rows(index)("UniformSleeves") = pl12.UniformSleeves

        ' Untucked is filled from Untucked_shirt, and Tight_kit just below from Tight_Kit.
        Main_Form.Table_Players_2013.Rows(index)("Untucked") = pl12.Untucked_shirt

        Main_Form.Table_Players_2013.Rows(index)("Tight_kit") = pl12.Tight_Kit

        Main_Form.Table_Players_2013.Rows(index)("Inners") = pl12.Inners

        ' Animation styles close the row: dribbling, free kick, penalty and drop kick styles, then
        ' two goal celebrations.
        Main_Form.Table_Players_2013.Rows(index)("MouvDribble") = pl12.DribblingStyle

        Main_Form.Table_Players_2013.Rows(index)("CoupFranc") = pl12.FreeKickStyle

        Main_Form.Table_Players_2013.Rows(index)("TirauBut") = pl12.PenaltyKickStyle

        Main_Form.Table_Players_2013.Rows(index)("Degagement") = pl12.DropKickStyle

        Main_Form.Table_Players_2013.Rows(index)("Danseapresbut1") = pl12.GoalCelebration1

        ' This is the last write for the row. Once it returns, every column assigned above holds
        ' this record. A row that was Unchanged is now Modified and an Added row stays Added,
        ' which matters for any later code that works from RowState.
        Main_Form.Table_Players_2013.Rows(index)("Danseapresbut2") = pl12.GoalCelebration2

    End Sub

End Class

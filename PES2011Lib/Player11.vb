Imports System.Text
Partial Public Class Player11
    'Base offset
    Private Player_ID_Offset As Integer = &H0 'Player ID & flags
    Private First_ID_Offset As Integer = &H0 'v1.01 Total Player ID
    Private Fake_ID_Offset As Integer = &H2 'v1.01 Fake ID

    'v1.02 offset changes
    Private Player_Name_Offset As Integer = &H32
    Private Player_Name_Lenght As Integer = 46
    Private Shirt_Name_Offset As Integer = &H60
    Private Shirt_Name_Lenght As Integer = 16
    Private Callname_Offset As Integer = &H70
    Private Active_Callname_Offset As Integer = &H75
    Private Spacing_Offset As Integer = &H74
    Private Nationality_Offset As Integer = &HD8
    Private Age_Offset As Integer = &HDA
    Private Stronger_Foot_Offset As Integer = &H78
    Private Injury_Offset As Integer = &H94
    Private Growth_Type_Offset As Integer = &H9A
    Private Attack_Level_Offset As Integer = &HA2
    Private Reputation_Offset As Integer = &H99

    'v1.02 Offset
    Private GK_Offset As Integer = &H7A
    Private CWP_Offset As Integer = &H7B
    Private CB_Offset As Integer = &H7C
    Private SB_Offset As Integer = &H7D
    Private DMF_Offset As Integer = &H7E
    Private WB_Offset As Integer = &H7F
    Private CMF_Offset As Integer = &H80
    Private SMF_Offset As Integer = &H81
    Private AMF_Offset As Integer = &H82
    Private WF_Offset As Integer = &H83
    Private SS_Offset As Integer = &H84
    Private CF_Offset As Integer = &H85
    Private Registered_Position_Offset As Integer = &H79 'v1.02
    Private Favoured_Side_Offset As Integer = &H95

    ''' <summary>
    ''' These rating offsets &amp;H7A to &amp;H85 are the same bytes as GK_Offset to CF_Offset
    ''' above. For values 0 to 99, the rating setters keep bit 7 of each byte.
    ''' </summary>
    Private Attack_Offset As Integer = &H7A
    Private Defence_Offset As Integer = &H7B
    Private Body_Balance_Offset As Integer = &H7C
    Private Stamina_Offset As Integer = &H7D
    Private Top_Speed_Offset As Integer = &H7E
    Private Acceleration_Offset As Integer = &H7F
    Private Response_Offset As Integer = &H80
    Private Agility_Offset As Integer = &H81
    Private Dribble_Accuracy_Offset As Integer = &H82
    Private Dribble_Speed_Offset As Integer = &H83
    Private Short_Pass_Accuracy_Offset As Integer = &H84
    Private Short_Pass_Speed_Offset As Integer = &H85
    Private Long_Pass_Accuracy_Offset As Integer = &H86
    Private Long_Pass_Speed_Offset As Integer = &H87
    Private Shot_Accuracy_Offset As Integer = &H88
    Private Shot_Power_Offset As Integer = &H89
    Private Shot_Technique_Offset As Integer = &H8A
    Private Free_Kick_Accuracy_Offset As Integer = &H8B
    Private Swerve_Offset As Integer = &H8C
    Private Header_Offset As Integer = &H8D
    Private Jump_Offset As Integer = &H8E
    Private Teamwork_Offset As Integer = &H8F
    Private Technique_Offset As Integer = &H90
    Private Aggression_Offset As Integer = &H91
    Private Mentality_Offset As Integer = &H92
    Private GK_Skills_Offset As Integer = &H93

    ''' <summary>
    ''' &amp;H95 is listed three times here and again as Favoured_Side_Offset, and &amp;H94 also
    ''' holds injury tolerance. Each field here can therefore own only part of its byte.
    ''' </summary>
    Private Condition_Fitness_Offset As Integer = &H95
    Private Weak_Foot_Accuracy_Offset As Integer = &H95
    Private Weak_Foot_Frequence_Offset As Integer = &H94

    'Playing Style
    Private P01_Offset As Integer = &H9D
    Private P02_Offset As Integer = &H9E
    Private P03_Offset As Integer = &H9E
    Private P04_Offset As Integer = &H9E
    Private P05_Offset As Integer = &H9E
    Private P06_Offset As Integer = &H9E
    Private P07_Offset As Integer = &H9E
    Private P08_Offset As Integer = &H9E
    Private P09_Offset As Integer = &H9E
    Private P10_Offset As Integer = &H9F
    Private P11_Offset As Integer = &H9F
    Private P12_Offset As Integer = &H9F
    Private P13_Offset As Integer = &H9F
    Private P14_Offset As Integer = &H9F
    Private P15_Offset As Integer = &H9F
    Private P16_Offset As Integer = &H9F
    Private P17_Offset As Integer = &H9F
    Private P18_Offset As Integer = &HA1
    Private P19_Offset As Integer = &HA1

    'Skill    
    Private S01_Offset As Integer = &H8B
    Private S02_Offset As Integer = &H8D
    Private S03_Offset As Integer = &H8F
    Private S04_Offset As Integer = &H86
    Private S05_Offset As Integer = &H96
    Private S06_Offset As Integer = &H96
    Private S07_Offset As Integer = &H96
    Private S08_Offset As Integer = &H96
    Private S09_Offset As Integer = &H96
    Private S10_Offset As Integer = &H96
    Private S11_Offset As Integer = &H96
    Private S12_Offset As Integer = &H96
    Private S13_Offset As Integer = &H98
    Private S14_Offset As Integer = &HA2
    Private S15_Offset As Integer = &H9D
    Private S16_Offset As Integer = &H9B
    Private S17_Offset As Integer = &H99
    Private S18_Offset As Integer = &H9B
    Private S19_Offset As Integer = &H9C
    Private S20_Offset As Integer = &H9C
    Private S21_Offset As Integer = &H9D
    Private S22_Offset As Integer = &HA2
    Private S23_Offset As Integer = &H97

    'Ability
    Private Centre_Offset As Integer = &H87
    Private Dribbling_Offset As Integer = &H88
    Private Tactical_Dribbling_Offset As Integer = &H89
    Private Positionning_Offset As Integer = &H8A
    Private Playmaking_Offset As Integer = &H8C
    Private Scoring_Offset As Integer = &H8E
    Private Post_Player_Offset As Integer = &H90
    Private DF_Positionning_Offset As Integer = &H91
    Private Shoot_From_Distance_Offset As Integer = &H92
    Private Side_Offset As Integer = &H93
    Private Special_Curling_Shot_Offset As Integer = &H9B

    'Playing Style TEST
    Private P01_Overlapping_Run_Offset As Integer = &H9D
    Private P02_Deep_Cover_Offset As Integer = &H9D

    'Skill TEST
    Private S14_Cruyff_Turn_Offset As Integer = &H99
    Private S15_Classical_Roulette_Offset As Integer = &H9B
    Private S16_One_Footed_Roulette_Offset As Integer = &H9B
    Private S17_FlipFlap_Offset As Integer = &H99
    Private S18_CR7_Offset As Integer = &H9B
    Private S19_Special_Step_Over_Offset As Integer = &H9C
    Private S20_Chip_Ball_Offset As Integer = &H9C

    'Playing Style three different sets offsets    
    Private Dribbling_Style_Offset As Integer = &H79
    Private Penalty_Kick_Style_Offset As Integer = &H78
    Private Drop_Kick_Style_Offset As Integer = &H79
    Private Free_Kick_Style_Offset As Integer = &H78
    Private Goal_Celebration1_Offset As Integer = &H97
    Private Goal_Celebration2_Offset As Integer = &H98

    'v1.01 Hair
    Private Hair_Mode_Offset As Integer = &HA7
    Private Hair_Slot_Offset As Integer = &HA8
    Private Hair_Color1_R_Offset As Integer = &HAE
    Private Hair_Color2_G_Offset As Integer = &HB2
    Private Hair_Color3_B_Offset As Integer = &HB4
    Private Accessory_Hair_Color1_R_Offset As Integer = &HBC
    Private Accessory_Hair_Color2_G_Offset As Integer = &HBD
    Private Accessory_Hair_Color3_B_Offset As Integer = &HC0
    Private Extra_Byte_HandF_Offset As Integer = &HA9

    'v1.01 Face
    Private Face_Slot_Offset As Integer = &HAA
    Private Face_Mode_Offset As Integer = &HDA

    'v1.01 Edited
    Private Edited_Mode_Offset As Integer = &H75
    Private Edited_Mode2_Offset As Integer = &HA1
    Private Edited_Mode3_Offset As Integer = &HD9
    Private Edited_Mode4_Offset As Integer = &HA7

    'v1.01 Head Shape
    Private Skin_Color_Offset As Integer = &HBB
    Private Skin_Type_Offset As Integer = &HCA
    Private Wrinkles_Offset As Integer = &HCC

    'v1.01 Hair Head Shape
    Private Facial_Build_Offset As Integer = &HDE

    'V1.01 Face Shape
    Private Jaw_Width_Height_Offset As Integer = &HA9
    Private Jaw_Width_Width_Offset As Integer = &HAB
    Private Cheekbone_Size_Offset As Integer = &HC0
    Private Cheek_Size_Offset As Integer = &HBF
    Private Face_Size_Offset As Integer = &HD6
    Private Face_Position_Offset As Integer = &HAD
    Private Forehead_Offset As Integer = &HB3

    'v1.01 Brow & Eyebrow
    Private Brows_Eyebrow_Shape_Offset As Integer = &HDD
    Private Brows_Eyebrow_Thickness_Offset As Integer = &HDD
    Private Brows_Eyebrow_Type_Offset As Integer = &HDD
    Private Brows_Angle_Offset As Integer = &HB0
    Private Brows_Height_Offset As Integer = &HAD
    Private Brows_Eyebrow_Spacing_Offset As Integer = &HB0
    Private Brows_Brow_Lenght_Offset As Integer = &HAE
    Private Brows_Depth_Forehead_Offset As Integer = &HB1
    Private Brows_Darkness_Offset As Integer = &HAB
    Private Eyebrow_Color1_R_Offset As Integer = &HDC
    Private Eyebrow_Color2_G_Offset As Integer = &HDC
    Private Eyebrow_Color3_B_Offset As Integer = &HD7

    'v1.01 Eyes
    Private Eyes_Eyes_Offset As Integer = &HCB
    Private Eyes_Bottom_Eyelid_Offset As Integer = &HDE
    Private Eyes_Eye_Shape_Offset As Integer = &HB7
    Private Eyes_Size_Upper_Offset As Integer = &HB5
    Private Eyes_Size_Lower_Offset As Integer = &HB8
    Private Eyes_Eye_Width_Offset As Integer = &HB5
    Private Eyes_Eye_Position_Height_Offset As Integer = &HB1
    Private Eyes_Eye_Position_Distance_Offset As Integer = &HB3
    Private Eyes_Inner_Eye_Corner_Offset As Integer = &HB7
    Private Eyes_Eye_Corner_Offset As Integer = &HD5
    Private Eyes_Depth_Offset As Integer = &HB4
    Private Eyes_Pupil_Size_Offset As Integer = &HB9
    Private Eyes_Pupil_Position_Vert_Offset As Integer = &HD6
    Private Eyes_Pupil_Position_Hori_Offset As Integer = &HCB
    Private Eyes_Eye_Brightness_Offset As Integer = &HA4
    Private Eyes_Pupil_Color_Offset As Integer = &HA6

    'v1.01 Ears
    Private Ears_Ear_Shape_Offset As Integer = &HD5
    Private Ears_Size_Lenght_Offset As Integer = &HD4
    Private Ears_Size_Width_Offset As Integer = &HCC

    'v1.01 Nose
    Private Nose_Nose_Depth_Size1_Offset As Integer = &HBE
    Private Nose_Nose_Depth_Size2_Offset As Integer = &HBC
    Private Nasal_Bridge_Width_Lenght_Offset As Integer = &HBA
    Private Nasal_Bridge_Width_Width_Offset As Integer = &HBB
    Private Nasal_Bridge_Offset As Integer = &HBF
    Private Nose_Angle_Offset As Integer = &HBD
    Private Nostril_Shape_Angle_Offset As Integer = &HC2
    Private Nostril_Shape_Thickness_Offset As Integer = &HC3
    Private Nostril_Size_Offset As Integer = &HC1

    'v1.01 Mouth
    Private Mouth_Type_Offset As Integer = &HCE
    Private Mouth_Width_Offset As Integer = &HC3
    Private Mouth_Position_Offset As Integer = &HC4
    Private Mouth_Depth_Lip_Protusion_Offset As Integer = &HC6
    Private Mouth_Depth_Offset As Integer = &HC4
    Private Mouth_Upper_Lip_Thickness_Offset As Integer = &HC5
    Private Mouth_Upper_Lip_Shape_Offset As Integer = &HC7
    Private Mouth_Lower_Lip_Thickness_Offset As Integer = &HC5
    Private Mouth_Lower_Lip_Shape_Offset As Integer = &HC8
    Private Mouth_Shape_Offset As Integer = &HC6

    'v1.01 Jaw
    Private Jaw_Lenght_Offset As Integer = &HC8
    Private Jaw_Width_Offset As Integer = &HC9
    Private Jaw_Depth_Offset As Integer = &HCA

    'v1.01 Beard
    Private Beard_Type_Offset As Integer = &HAC
    Private Beard_Darkness_Offset As Integer = &HAC
    Private Beard_Color1_R_Offset As Integer = &HB6
    Private Beard_Color2_G_Offset As Integer = &HB8
    Private Beard_Color3_B_Offset As Integer = &HB9

    'v1.01 Physic
    Private Height_Offset As Integer = &HE0
    Private Weight_Offset As Integer = &HA4
    Private Weight2_Offset As Integer = &HA5

    'v1.01 Customization    
    Private Boots_Offset As Integer = &HCD
    Private Friendship_Bracelet_Right_Offset As Integer = &HC7
    Private Friendship_Bracelet_Right_Color_Offset As Integer = &HC2
    Private Friendship_Bracelet_Left_Offset As Integer = &HC9
    Private Friendship_Bracelet_Left_Color_Offset As Integer = &HC9
    Private Wristband_Right_Offset As Integer = &HC4
    Private Wristband_Right_Color_Offset As Integer = &HB1
    Private Wristband_Left_Offset As Integer = &HC5
    Private Wristband_Left_Color_Offset As Integer = &HC1
    Private Gloves_Offset As Integer = &HAC
    Private Undershorts_Offset As Integer = &HAF
    Private Undershorts_Color_Offset As Integer = &HAD
    Private Tape_Offset As Integer = &HCC
    Private Uniform_Sleeves_Offset As Integer = &HAF
    Private Untucked_Shirt_Offset As Integer = &HA5
    Private Uniform_Socks_Offset As Integer = &HD5
    Private Inners_Offset As Integer = &HCC
    Private Tight_Kit_Offset As Integer = &HC7

    'v1.01 Physic
    Private Neck_Lenght_Offset As Integer = &HCF
    Private Neck_Size_Offset As Integer = &HCE
    Private Shoulder_Height_Offset As Integer = &HD2
    Private Shoulder_Width_Offset As Integer = &HD3
    Private Waist_Size_Offset As Integer = &HD0
    Private Arm_Size_Offset As Integer = &HD0
    Private Thigh_Size_Offset As Integer = &HD1
    Private Calf_Size_Offset As Integer = &HD1
    Private Leg_Lenght_Offset As Integer = &HD2
    Private Chest_Measurement_Offset As Integer = &HCF
    Private Head_Lenght_Offset As Integer = &HD3
    Private Head_Width_Offset As Integer = &HA6
    Private Head_Depth_Offset As Integer = &HD4

    ''' <summary>
    ''' PlayerByte stores the caller's array itself, so every setter edits that array in place.
    ''' Until it is assigned, the empty array makes every property throw. The properties in this
    ''' file reach up to &amp;HDA, so the block needs at least 219 bytes.
    ''' </summary>
    Public playerData As Byte() = New Byte() {}
    Public HasLinkedFace2 As Boolean
    Public HasLinkedHair2 As Boolean

    Public WriteOnly Property PlayerByte() As Byte()
        Set(ByVal value As Byte())
            playerData = value
        End Set
    End Property

    ''' <summary>
    ''' Writes all 4 bytes, so it replaces FirstID and FakeID together.
    ''' </summary>
    Public Property PlayedID() As Integer
        Get
            Return BitConverter.ToUInt32(playerData, Player_ID_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, playerData, Player_ID_Offset, 4)
        End Set
    End Property

    ''' <summary>
    ''' On a little-endian machine, FirstID is the low 16 bits of the ID at &amp;H0 and FakeID is
    ''' the high 16 bits. Example: PlayedID &amp;H100018 gives FirstID &amp;H18 (24) and FakeID
    ''' &amp;H10 (16).
    ''' </summary>
    Public ReadOnly Property FirstID() As Integer
        Get
            Return BitConverter.ToUInt16(playerData, First_ID_Offset)
        End Get
    End Property

    Public ReadOnly Property FakeID() As Integer
        Get
            Return BitConverter.ToUInt16(playerData, Fake_ID_Offset)
        End Get
    End Property

    ''' <summary>
    ''' Ranges are checked on the signed 32-bit value at &amp;H0, where 1048576 is &amp;H100000.
    ''' Anything outside the listed ranges falls to "Added", including negatives and the gap from
    ''' 108789 to 1048575.
    ''' </summary>
    Public ReadOnly Property PlayedType() As String
        Get
            Dim intPlayer_ID As Integer
            Dim strPlayer_Name As String = ""
            intPlayer_ID = BitConverter.ToInt32(playerData, Player_ID_Offset)
            Select Case intPlayer_ID
                Case 0
                    Return "Dummy"
                Case 1 To 49999
                    Return "Default"
                Case 50000 To 51484
                    Return "ML Young"
                Case 51485 To 54195
                    Return "Extended"
                Case 54196 To 54244
                    Return "Staff"
                Case 54245 To 65587
                    Return "Extended"
                Case 65588 To 108788
                    Return "Fake"
                Case 1048576 To 1048735
                    Return "Edited"
                Case Else
                    Return "Added"
            End Select
        End Get
    End Property

    ''' <summary>
    ''' The field is 46 bytes at &amp;H32 and ends exactly where the shirt name starts at &amp;H60.
    ''' Reading stops at the first NUL, so a name filling all 46 bytes has no terminator and reads
    ''' back whole. The limit counts bytes, not characters: UTF-8 characters outside ASCII take two
    ''' or more bytes.
    ''' </summary>
    Public Property PlayerName() As String
        Get
            Dim strPlayer_Name As String = New UTF8Encoding().GetString(playerData, Player_Name_Offset, Player_Name_Lenght).Split(vbNullChar)(0)
            Return strPlayer_Name
        End Get
        Set(ByVal value As String)
            ' The whole field is zeroed first so a shorter name leaves no tail of the old one. An
            ' encoded name longer than 46 bytes is cut at a character boundary.
            For i As Integer = Player_Name_Offset To Player_Name_Offset + Player_Name_Lenght - 1
                playerData(i) = 0
            Next
            Stadium11.WriteName(value, playerData, Player_Name_Offset, Player_Name_Lenght)
        End Set
    End Property

    ''' <summary>
    ''' The field is 16 bytes at &amp;H60 and ends where CallName starts at &amp;H70. The same
    ''' zero-first write and byte limit apply, and reads also drop leading and trailing spaces.
    ''' </summary>
    Public Property ShirtName() As String
        Get
            Dim ShirtName_Text As String = New UTF8Encoding().GetString(playerData, Shirt_Name_Offset, Shirt_Name_Lenght).Split(vbNullChar)(0)
            Return ShirtName_Text.Trim(" "c)
        End Get
        Set(ByVal value As String)
            For i As Integer = Shirt_Name_Offset To Shirt_Name_Offset + Shirt_Name_Lenght - 1
                playerData(i) = 0
            Next
            Stadium11.WriteName(value, playerData, Shirt_Name_Offset, Shirt_Name_Lenght)
        End Set
    End Property

    ''' <summary>
    ''' Four bytes at &amp;H70 to &amp;H73, directly before Spacing at &amp;H74 and the active flag
    ''' at &amp;H75.
    ''' </summary>
    Public Property CallName() As UInteger
        Get
            Return BitConverter.ToUInt32(playerData, Callname_Offset)
        End Get
        Set(ByVal value As UInteger)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, playerData, Callname_Offset, 4)
        End Set
    End Property

    ''' <summary>
    ''' Active means bit 3 (8) of the byte at &amp;H75 is set, whatever its other bits hold. This
    ''' byte is also listed as Edited_Mode_Offset.
    ''' </summary>
    Public Property ActiveCallname() As Integer
        Get
            Return If((playerData(Active_Callname_Offset) And 8) = 8, -1, 0)
        End Get
        Set(ByVal value As Integer)
            ' 8 is added only when bit 3 is clear, and setting 0 removes it only when that bit is
            ' set, so the other bits are kept. Values other than -1 and 0 are ignored.
            If value = -1 And (playerData(Active_Callname_Offset) And 8) = 0 Then
                playerData(Active_Callname_Offset) += 8
            ElseIf value = 0 And (playerData(Active_Callname_Offset) And 8) = 8 Then
                playerData(Active_Callname_Offset) -= 8
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stored as spacing minus 1, so a zero byte reads as 1. The value must be 1 to 256, or the
    ''' Byte assignment throws OverflowException.
    ''' </summary>
    Public Property Spacing() As Integer
        Get
            Return playerData(Spacing_Offset) + 1
        End Get
        Set(ByVal value As Integer)
            playerData(Spacing_Offset) = value - 1
        End Set
    End Property

    ''' <summary>
    ''' The strong foot is bit 0 of &amp;H78 (Mod 32 then Mod 2 equals Mod 2), where 1 means Left.
    ''' Other bits are kept; the byte is also listed for the penalty and free kick styles.
    ''' </summary>
    Public Property StrongerFoot() As String
        Get
            Dim hibyteFoot As Integer
            Dim lobyteFoot As Integer

            hibyteFoot = playerData(Stronger_Foot_Offset) Mod 32
            lobyteFoot = hibyteFoot Mod 2

            Return If(lobyteFoot > 0, "Left", "Right")
        End Get
        Set(ByVal value As String)
            Dim hibyteFoot As Integer
            Dim lobyteFoot As Integer

            hibyteFoot = playerData(Stronger_Foot_Offset) Mod 32
            lobyteFoot = hibyteFoot Mod 2

            ' Only the exact string "Right" clears the bit. Any other string, including "right" or
            ' an empty one, selects Left.
            Select Case value
                Case "Right"
                    If lobyteFoot > 0 Then
                        playerData(Stronger_Foot_Offset) -= 1
                    End If
                Case Else
                    If lobyteFoot <= 0 Then
                        playerData(Stronger_Foot_Offset) += 1
                    End If
            End Select
        End Set
    End Property
    'Begin Nationality  

    Public Property Nationality() As Integer

        '-------------------------------------------------------
        'WSOF Offset changes from v1.01 to v1.02
        '-------------------------------------------------------
        'Take cleaned nationality of the ID 1 to 5647 from the current WSOF offset,
        'then if it used secondary nationality (or WSOF code) of earlier verion,
        'Return the secondary nationality

        Get
            ' The 16-bit field is read by its whole value. Up to 5647 it is returned unmasked.
            ' Above that, the low 13 bits are returned when they exceed 4136, otherwise only the
            ' low 12 bits. Example: &H9034 (36916) has low 13 bits 4148, so 4148 is returned;
            ' &H8034 (32820) has low 13 bits 52, so the low 12 bits, 52, are returned.
            Dim combined_Nationality As Integer
            Dim primary_Nationality_With_Secondary_WSOF As Integer
            Dim primary_Nationality As Integer
            Dim Actived_WSOF As Integer

            combined_Nationality = BitConverter.ToUInt16(playerData, Nationality_Offset)
            primary_Nationality_With_Secondary_WSOF = BitConverter.ToUInt16(playerData, Nationality_Offset) Mod 8192
            primary_Nationality = BitConverter.ToUInt16(playerData, Nationality_Offset) Mod 4096
            Actived_WSOF = primary_Nationality_With_Secondary_WSOF \ 4096

            'First_ID 1-5647 with primary nationality only
            If combined_Nationality <= 5647 And primary_Nationality_With_Secondary_WSOF < 4137 Then
                Return combined_Nationality
            ElseIf combined_Nationality <= 5647 And primary_Nationality_With_Secondary_WSOF > 4136 Then
                Return combined_Nationality
            ElseIf combined_Nationality > 5647 And primary_Nationality_With_Secondary_WSOF > 4136 Then
                Return primary_Nationality_With_Secondary_WSOF
            ElseIf combined_Nationality > 5647 And primary_Nationality_With_Secondary_WSOF < 4137 Then
                Return primary_Nationality
            End If

        End Get

        Set(ByVal value As Integer)

            '-------------------------------------------------------
            'WSOF Offset changes from v1.01 to v1.02
            '-------------------------------------------------------

            Dim combined_Nationality As Integer
            Dim primary_Nationality_With_Secondary_WSOF As Integer
            Dim primary_Nationality As Integer
            Dim Actived_WSOF As Integer

            ' The setter picks its case from the stored value, not the new one. Up to 5647 the
            ' whole field is overwritten; above it only the masked part is replaced and the upper
            ' bits are kept. Example: stored 36916 with low 13 bits 4148 and new value 60 gives
            ' 36916 - 4148 + 60 = 32828. The value must fit the masked width (13 or 12 bits), or
            ' it carries into the kept bits. Only the low 2 bytes of the Integer are written.
            combined_Nationality = BitConverter.ToUInt16(playerData, Nationality_Offset)
            primary_Nationality_With_Secondary_WSOF = BitConverter.ToUInt16(playerData, Nationality_Offset) Mod 8192
            primary_Nationality = BitConverter.ToUInt16(playerData, Nationality_Offset) Mod 4096
            Actived_WSOF = primary_Nationality_With_Secondary_WSOF \ 4096

            'First_ID 1-5647 with primary nationality only
            If combined_Nationality <= 5647 And primary_Nationality_With_Secondary_WSOF < 4137 Then
                Buffer.BlockCopy(BitConverter.GetBytes(value), 0, playerData, Nationality_Offset, 2)
            ElseIf combined_Nationality <= 5647 And primary_Nationality_With_Secondary_WSOF > 4136 Then
                Buffer.BlockCopy(BitConverter.GetBytes(value), 0, playerData, Nationality_Offset, 2)
            ElseIf combined_Nationality > 5647 And primary_Nationality_With_Secondary_WSOF > 4136 Then
                Buffer.BlockCopy(BitConverter.GetBytes(combined_Nationality - primary_Nationality_With_Secondary_WSOF + value), _
                                 0, playerData, Nationality_Offset, 2)
            ElseIf combined_Nationality > 5647 And primary_Nationality_With_Secondary_WSOF < 4137 Then
                Buffer.BlockCopy(BitConverter.GetBytes(combined_Nationality - primary_Nationality + value), _
                                 0, playerData, Nationality_Offset, 2)
            End If
        End Set
    End Property

    '----------------------------------
    ' Player Age
    '----------------------------------

    Public Property Age() As Integer
        Get
            ' Age is the low 5 bits plus 15, so it ranges from 15 to 46; the three Mod steps equal
            ' Mod 32. The top 3 bits of &HDA are not age and are kept. This byte is also listed as
            ' Face_Mode_Offset.
            Dim hiAge As Integer
            Dim midAge As Integer
            Dim lowAge As Integer
            Dim Base_Diff As Integer = 15

            hiAge = playerData(Age_Offset) Mod 128
            midAge = hiAge Mod 64
            lowAge = midAge Mod 32

            Return lowAge + Base_Diff

        End Get
        Set(ByVal value As Integer)
            Dim hiAge As Integer
            Dim midAge As Integer
            Dim lowAge As Integer
            Dim Base_Diff As Integer = 15

            hiAge = playerData(Age_Offset) Mod 128
            midAge = hiAge Mod 64
            lowAge = midAge Mod 32

            ' Replaces only the low 5 bits. Example: &HA5 (165) holds 5, which is age 20; setting
            ' 25 writes 165 - 5 + 10 = 170 (&HAA). The value must be 15 to 46, or it leaves the
            ' 5-bit field; a result outside 0 to 255 makes the Byte assignment throw
            ' OverflowException.
            playerData(Age_Offset) = playerData(Age_Offset) - lowAge + value - Base_Diff
        End Set
    End Property

    ''' <summary>
    ''' Tolerance is the top two bits of &amp;H94: 0 is C, 1 is B, 2 is A, and 3 also reads as C.
    ''' The low 6 bits belong to another field (Weak_Foot_Frequence_Offset is the same byte) and are
    ''' never touched.
    ''' </summary>
    Public Property Injury() As String
        Get
            Dim tmpInjury As Integer
            tmpInjury = playerData(Injury_Offset) \ 64

            Select Case tmpInjury
                Case 0
                    Return "C"
                Case 1
                    Return "B"
                Case 2
                    Return "A"
                Case Else
                    Return "C"
            End Select
        End Get
        Set(ByVal value As String)
            ' Clears the top two bits, then adds the new grade. Any string other than "A", "B" or
            ' "C" leaves the byte unchanged.
            Dim tmpInjury As Integer
            tmpInjury = playerData(Injury_Offset) \ 64
            Select Case value
                Case "C"
                    playerData(Injury_Offset) = playerData(Injury_Offset) - tmpInjury * 64 + &H0
                Case "B"
                    playerData(Injury_Offset) = playerData(Injury_Offset) - tmpInjury * 64 + &H40
                Case "A"
                    playerData(Injury_Offset) = playerData(Injury_Offset) - tmpInjury * 64 + &H80
            End Select
        End Set
    End Property

    ''' <summary>
    ''' The whole byte at &amp;H9A is used with no masking. The value must be 0 to 255, or the Byte
    ''' assignment throws OverflowException.
    ''' </summary>
    Public Property GrowthType() As Integer
        Get
            Return playerData(Growth_Type_Offset)
        End Get
        Set(ByVal value As Integer)
            playerData(Growth_Type_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Reputation is the low 3 bits of &amp;H99 (the Mod chain equals Mod 8), range 0 to 7. Bits 3
    ''' to 7 are kept, and &amp;H99 is also listed for S17 and S14_Cruyff_Turn. Example: &amp;H4D
    ''' (77) reads 5; setting 2 writes 77 - 5 + 2 = 74.
    ''' </summary>
    Public Property Reputation() As Integer
        Get
            Dim hi_reputation As Integer
            Dim mid_to_reputation As Integer
            Dim mid_to_Age_Level As Integer
            Dim low_to_Age_Level As Integer
            Dim Low_bit_to_Age_Level As Integer

            hi_reputation = playerData(Reputation_Offset) Mod 128
            mid_to_reputation = hi_reputation Mod 64
            mid_to_Age_Level = mid_to_reputation Mod 32
            low_to_Age_Level = mid_to_Age_Level Mod 16
            Low_bit_to_Age_Level = low_to_Age_Level Mod 8

            Return Low_bit_to_Age_Level

        End Get
        Set(ByVal value As Integer)


            Dim hi_reputation As Integer
            Dim mid_to_reputation As Integer
            Dim mid_to_Age_Level As Integer
            Dim low_to_Age_Level As Integer
            Dim Low_bit_to_Age_Level As Integer

            hi_reputation = playerData(Reputation_Offset) Mod 128
            mid_to_reputation = hi_reputation Mod 64
            mid_to_Age_Level = mid_to_reputation Mod 32
            low_to_Age_Level = mid_to_Age_Level Mod 16
            Low_bit_to_Age_Level = low_to_Age_Level Mod 8

            playerData(Reputation_Offset) = playerData(Reputation_Offset) - Low_bit_to_Age_Level + value

        End Set
    End Property

    ''' <summary>
    ''' Attack level is bits 1 to 3 of &amp;HA2, read as (byte Mod 16) \ 2, range 0 to 7. Bit 0 and
    ''' bits 4 to 7 are kept. Example: &amp;H2B (43) reads 11 \ 2 = 5; setting 3 writes 43 - 10 + 6
    ''' = 39 (&amp;H27). The same byte is also listed for S14 and S22.
    ''' </summary>
    Public Property Attack_Level() As Integer
        Get
            Dim hi_reputation As Integer
            Dim mid_to_reputation As Integer
            Dim mid_to_Age_Level As Integer
            Dim low_to_Age_Level As Integer
            Dim Low_bit_to_Age_Level As Integer
            Dim AttackLevel As Integer

            hi_reputation = playerData(Attack_Level_Offset) Mod 128
            mid_to_reputation = hi_reputation Mod 64
            mid_to_Age_Level = mid_to_reputation Mod 32
            low_to_Age_Level = mid_to_Age_Level Mod 16
            Low_bit_to_Age_Level = low_to_Age_Level \ 2
            AttackLevel = Low_bit_to_Age_Level
            Return AttackLevel

        End Get
        Set(ByVal value As Integer)

            Dim hi_reputation As Integer
            Dim mid_to_reputation As Integer
            Dim mid_to_Age_Level As Integer
            Dim low_to_Age_Level As Integer
            Dim Low_bit_to_Age_Level As Integer

            hi_reputation = playerData(Attack_Level_Offset) Mod 128
            mid_to_reputation = hi_reputation Mod 64
            mid_to_Age_Level = mid_to_reputation Mod 32
            low_to_Age_Level = mid_to_Age_Level Mod 16
            Low_bit_to_Age_Level = low_to_Age_Level \ 2
            playerData(Attack_Level_Offset) = playerData(Attack_Level_Offset) - (Low_bit_to_Age_Level * 2) + (value * 2)

        End Set
    End Property

    ''' <summary>
    ''' Rating bytes up to 99 are plain ratings; higher ones are 128 plus the rating, so bit 7
    ''' survives writes. Example: &amp;HD5 (213) reads 85, and setting 90 writes 218. The setter
    ''' tests the old byte, so values must be 0 to 99 for the next read to match.
    ''' </summary>
    Public Property Attack() As Integer
        Get
            If playerData(Attack_Offset) <= 99 Then
                Return playerData(Attack_Offset)
            Else
                Return playerData(Attack_Offset) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(Attack_Offset) <= 99 Then
                playerData(Attack_Offset) = value
            Else
                playerData(Attack_Offset) = value + 128
            End If
        End Set
    End Property

    Public Property Defence() As Integer
        Get
            If playerData(Defence_Offset) <= 99 Then
                Return playerData(Defence_Offset)
            Else
                Return playerData(Defence_Offset) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(Defence_Offset) <= 99 Then
                playerData(Defence_Offset) = value
            Else
                playerData(Defence_Offset) = value + 128
            End If
        End Set
    End Property

    Public Property BodyBalance() As Integer
        Get
            If playerData(Body_Balance_Offset) <= 99 Then
                Return playerData(Body_Balance_Offset)
            Else
                Return playerData(Body_Balance_Offset) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(Body_Balance_Offset) <= 99 Then
                playerData(Body_Balance_Offset) = value
            Else
                playerData(Body_Balance_Offset) = value + 128
            End If
        End Set
    End Property

    Public Property Stamina() As Integer
        Get
            If playerData(Stamina_Offset) <= 99 Then
                Return playerData(Stamina_Offset)
            Else
                Return playerData(Stamina_Offset) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(Stamina_Offset) <= 99 Then
                playerData(Stamina_Offset) = value
            Else
                playerData(Stamina_Offset) = value + 128
            End If
        End Set
    End Property

    Public Property TopSpeed() As Integer
        Get
            If playerData(Top_Speed_Offset) <= 99 Then
                Return playerData(Top_Speed_Offset)
            Else
                Return playerData(Top_Speed_Offset) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(Top_Speed_Offset) <= 99 Then
                playerData(Top_Speed_Offset) = value
            Else
                playerData(Top_Speed_Offset) = value + 128
            End If
        End Set
    End Property

    Public Property Acceleration() As Integer
        Get
            If playerData(Acceleration_Offset) <= 99 Then
                Return playerData(Acceleration_Offset)
            Else
                Return playerData(Acceleration_Offset) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(Acceleration_Offset) <= 99 Then
                playerData(Acceleration_Offset) = value
            Else
                playerData(Acceleration_Offset) = value + 128
            End If
        End Set
    End Property

    Public Property Response() As Integer
        Get
            If playerData(Response_Offset) <= 99 Then
                Return playerData(Response_Offset)
            Else
                Return playerData(Response_Offset) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(Response_Offset) <= 99 Then
                playerData(Response_Offset) = value
            Else
                playerData(Response_Offset) = value + 128
            End If
        End Set
    End Property

End Class

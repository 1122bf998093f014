' Reads and writes one player record held in the byte array playerData, exposing each field as a
' typed property at a fixed offset from the region below. Getters decode bytes in place using
' BitConverter, UTF-8 text cut at the first NUL, or modulo and integer division that isolate a
' group of bits. Setters write back into that same array. Many offsets name the same byte, so
' packed setters remove only their own old bits and add the new ones, leaving the rest of the byte
' as it was. The array must be assigned, through PlayerByte or playerData, before any property is
' used, and it must reach every offset that property touches.
Partial Public Class Player13

#Region "Offset Value"
    '7E004604
    Private Player_ID_Offset As Integer = 0
    '0000
    Private First_ID_Offset As Integer = 0
    '7E00
    Private Fake_ID_Offset As Integer = 2
    '349B0B00 00000000 00000000 00000000 00000000 00000000 00000000 00000000 00000000 00000000 0000C201 2D006500 63006800 65007900 7100750065007200690061002000410063006500 00
    Private Player_Japanese_Name_Offset As Integer = 4
    ''' <summary>
    ''' The Japanese name covers bytes 4 to 49. 4 + 46 = 50 is exactly Player_Name_Offset, so the
    ''' two text fields touch but do not overlap.
    ''' </summary>
    Private Player_Japanese_Name_Lenght As Integer = 46
    '2D006500 63006800 65007900 7100750065007200690061002000410063006500 00 000000000000496E696100 5368697020 00 00 01 0008000800
    Private Player_Name_Offset As Integer = 50
    ''' <summary>
    ''' The player name covers bytes 50 to 95, and 50 + 46 = 96 is where the shirt name starts.
    ''' </summary>
    Private Player_Name_Lenght As Integer = 46
    '496E696100 5368697020 00000000000000000000000000000000 00000000000000 00004D6F6D98000C406CD8 9C 02056F0201 7A 10 00 00 00004C417043 00 00080605564C2500000000000000
    Private Shirt_Name_Offset As Integer = 96
    ''' <summary>
    ''' The shirt name covers bytes 96 to 111, and 96 + 16 = 112 is the start of the four-byte
    ''' CallName.
    ''' </summary>
    Private Shirt_Name_Lenght As Integer = 16
    '000000 10 000000 0015 011E 01 9C 00 1C6A0C 11352A42 00A5B260 00020000 00090B00 00 0005 0000 0032 24 06 6105 9A 050A 54606B 00 373B254F14506D1E6F28580A2B6B6A644269
    Private Callname_Offset As Integer = 112
    ''' <summary>
    ''' Byte 117 lies just past CallName's bytes 112 to 115 and the Spacing byte at 116.
    ''' ActiveCallname uses only its bit 3 (value 8).
    ''' </summary>
    Private Active_Callname_Offset As Integer = 117

    Private Spacing_Offset As Integer = 116
    Private Nationality_Offset As Integer = 216
    Private Age_Offset As Integer = 218
    Private Stronger_Foot_Offset As Integer = 120
    Private Injury_Offset As Integer = 148
    Private Growth_Type_Offset As Integer = 154
    Private Attack_Level_Offset As Integer = 162
    Private Reputation_Offset As Integer = 153

    ''' <summary>
    ''' These position offsets fall on the same bytes as the ability offsets further down. For
    ''' example, GK at 122 is Attack's byte and CB at 124 is BodyBalance's byte, so any code that
    ''' writes one of them changes what the other reads.
    ''' </summary>
    Private GK_Offset As Integer = 122
    Private SW_Offset As Integer = 123
    Private CB_Offset As Integer = 124
    Private LB_Offset As Integer = 135
    Private RB_Offset As Integer = 136
    Private DMF_Offset As Integer = 126
    Private CMF_Offset As Integer = 128
    Private LMF_Offset As Integer = 137
    Private RMF_Offset As Integer = 138
    Private AMF_Offset As Integer = 130
    Private LWF_Offset As Integer = 140
    Private RWF_Offset As Integer = 142
    Private SS_Offset As Integer = 132
    Private CF_Offset As Integer = 133

    Private Registered_Position_Offset As Integer = 121
    Private Favoured_Side_Offset As Integer = 149
    ''' <summary>
    ''' The abilities from Attack to GK_Skills each take one byte, in order, from 122 through 147.
    ''' The ability properties below treat a stored value above 99 as carrying an extra 0x80 on top
    ''' of the ability value.
    ''' </summary>
    Private Attack_Offset As Integer = 122
    Private Defence_Offset As Integer = 123
    Private Body_Balance_Offset As Integer = 124
    Private Stamina_Offset As Integer = 125
    Private Top_Speed_Offset As Integer = 126
    Private Defence_Resistance_Offset As Integer = 127
    Private Response_Offset As Integer = 128
    Private Agility_Offset As Integer = 129
    Private Dribble_Accuracy_Offset As Integer = 130
    Private Dribble_Speed_Offset As Integer = 131
    Private Short_Pass_Accuracy_Offset As Integer = 132
    Private Short_Pass_Speed_Offset As Integer = 133
    Private Long_Pass_Accuracy_Offset As Integer = 134
    Private Long_Pass_Speed_Offset As Integer = 135
    Private Shot_Accuracy_Offset As Integer = 136
    Private Shot_Power_Offset As Integer = 137
    Private Shot_Technique_Offset As Integer = 138
    Private Free_Kick_Accuracy_Offset As Integer = 139
    Private Swerve_Offset As Integer = 140
    Private Header_Offset As Integer = 141
    Private Jump_Offset As Integer = 142
    Private Teamwork_Offset As Integer = 143
    Private Technique_Offset As Integer = 144
    Private Attack_Resistance_Offset As Integer = 145
    Private Mentality_Offset As Integer = 146
    Private GK_Skills_Offset As Integer = 147
    ''' <summary>
    ''' Condition_Fitness, Weak_Foot_Accuracy and Favoured_Side all name byte 149.
    ''' </summary>
    Private Condition_Fitness_Offset As Integer = 149
    Private Weak_Foot_Accuracy_Offset As Integer = 149
    ''' <summary>
    ''' Byte 148 is also Injury_Offset, whose property uses only the top two bits of the byte.
    ''' </summary>
    Private Weak_Foot_Frequence_Offset As Integer = 148

    ''' <summary>
    ''' Several of these entries name the same byte (158, 159, 161). Any of them packed into one
    ''' byte must change only its own bits, the way Reputation and Attack_Level do below.
    ''' </summary>
    Private P01_Offset As Integer = 157
    Private P02_Offset As Integer = 158
    Private P03_Offset As Integer = 158
    Private P04_Offset As Integer = 158
    Private P05_Offset As Integer = 158
    Private P06_Offset As Integer = 158
    Private P07_Offset As Integer = 158
    Private P08_Offset As Integer = 158
    Private P09_Offset As Integer = 159
    Private P10_Offset As Integer = 159
    Private P11_Offset As Integer = 159
    Private P12_Offset As Integer = 159
    Private P13_Offset As Integer = 159
    Private P14_Offset As Integer = 159
    Private P15_Offset As Integer = 161
    Private P16_Offset As Integer = 161
    Private P17_Offset As Integer = 144
    Private P18_Offset As Integer = 145

    ''' <summary>
    ''' The S entries also share bytes among themselves and with other fields. For example, 162 is
    ''' Attack_Level_Offset and 153 is Reputation_Offset.
    ''' </summary>
    Private S01_Offset As Integer = 150
    Private S02_Offset As Integer = 150
    Private S03_Offset As Integer = 152
    Private S04_Offset As Integer = 151
    Private S05_Offset As Integer = 162
    Private S06_Offset As Integer = 155
    Private S07_Offset As Integer = 157
    Private S08_Offset As Integer = 155
    Private S09_Offset As Integer = 155
    Private S10_Offset As Integer = 153
    Private S11_Offset As Integer = 156
    Private S12_Offset As Integer = 156
    Private S13_Offset As Integer = 157
    Private S14_Offset As Integer = 162
    Private S15_Offset As Integer = 125
    Private S16_Offset As Integer = 127
    Private S17_Offset As Integer = 129
    Private S18_Offset As Integer = 131
    Private S19_Offset As Integer = 139
    Private S20_Offset As Integer = 141
    Private S21_Offset As Integer = 143
    Private S22_Offset As Integer = 146
    Private S23_Offset As Integer = 147
    Private S24_Offset As Integer = 150
    Private S25_Offset As Integer = 150
    Private S26_Offset As Integer = 150

    Private Centre_Offset As Integer = 135
    Private Dribbling_Offset As Integer = 136
    Private Tactical_Dribbling_Offset As Integer = 137
    Private Positionning_Offset As Integer = 138
    Private Playmaking_Offset As Integer = 140
    Private Scoring_Offset As Integer = 142
    Private Post_Player_Offset As Integer = 144
    Private DF_Positionning_Offset As Integer = 145
    Private Shoot_From_Distance_Offset As Integer = 146
    Private Side_Offset As Integer = 147

    Private Special_Curling_Shot_Offset As Integer = 155

    Private P01_Overlapping_Run_Offset As Integer = 157
    Private P02_Deep_Cover_Offset As Integer = 157

    Private S14_Cruyff_Turn_Offset As Integer = 153
    Private S15_Classical_Roulette_Offset As Integer = 155
    Private S16_One_Footed_Roulette_Offset As Integer = 155
    Private S17_FlipFlap_Offset As Integer = 153
    Private S18_CR7_Offset As Integer = 155
    Private S19_Special_Step_Over_Offset As Integer = 156 '0x40
    Private S20_Chip_Ball_Offset As Integer = 156

    Private H21_Offset As Integer = 158 '0x02
    Private H22_Offset As Integer = 159
    Private H23_Offset As Integer = 159 '0x40

    Private H31_Offset As Integer = 150 '0x20
    Private H32_Offset As Integer = 150 '0x10
    Private H33_Offset As Integer = 150 '0x40

    Private Dribbling_Style_Offset As Integer = 121
    Private Penalty_Kick_Style_Offset As Integer = 120
    Private Drop_Kick_Style_Offset As Integer = 121
    Private Free_Kick_Style_Offset As Integer = 120
    Private Goal_Celebration1_Offset As Integer = 151
    Private Goal_Celebration2_Offset As Integer = 152

    ''' <summary>
    ''' The appearance offsets from here on overlap both each other and earlier fields. For example,
    ''' 218 is also Age_Offset, 117 is also Active_Callname_Offset and 164 is named five times.
    ''' Before changing how any of them is written, check every other name for the same byte.
    ''' </summary>
    Private Hair_Mode_Offset As Integer = 167 '0C
    Private Hair_Slot_Offset As Integer = 168 '02 02 02 00 01 08 01 00 01 08 7F 7F 7F 00 00 60 0C 6C 18 7F 7F 7F 7F 7F 0C 6F 2D 2C 17 44 44 44 00 00 40 10 6F 2D 2C 17 00 00 40 90 91 91 91 00 28 7C 98 98 98 00 53 86 A0 A0 A0 00
    Private Hair_Color1_R_Offset As Integer = 174
    Private Hair_Color2_G_Offset As Integer = 178
    Private Hair_Color3_B_Offset As Integer = 180
    Private Accessory_Hair_Color1_R_Offset As Integer = 188 '0xf0
    Private Accessory_Hair_Color2_G_Offset As Integer = 189 '0xb9
    Private Accessory_Hair_Color3_B_Offset As Integer = 192 '0x68
    Private Extra_Byte_HandF_Offset As Integer = 169 '0x0f
    Private Face_Slot_Offset As Integer = 170 '00 00 00 01 01 77 05 01 02 00 0A 00 00
    Private Face_Mode_Offset As Integer = 218 '0C
    Private Edited_Mode_Offset As Integer = 117 '0c
    Private Edited_Mode2_Offset As Integer = 161 '6c
    Private Edited_Mode3_Offset As Integer = 217
    Private Edited_Mode4_Offset As Integer = 167
    Private Skin_Color_Offset As Integer = 187 '8b 8b 00 01 10 10 99 07 98 02 0B 58 00 00 0C 00 00 00 7d
    Private Skin_Type_Offset As Integer = 202 '0F
    Private Wrinkles_Offset As Integer = 204 '01
    Private Facial_Build_Offset As Integer = 222 '0F
    Private Jaw_Width_Height_Offset As Integer = 169 '68
    Private Jaw_Width_Width_Offset As Integer = 171
    Private Cheekbone_Size_Offset As Integer = 192
    Private Cheek_Size_Offset As Integer = 191
    Private Face_Size_Offset As Integer = 214
    Private Face_Position_Offset As Integer = 173 '06 00 02 01 0D 09 00 05 01 08 01
    Private Forehead_Offset As Integer = 179 '00
    Private Brows_Eyebrow_Shape_Offset As Integer = 221 '0F 0F
    Private Brows_Eyebrow_Thickness_Offset As Integer = 221
    Private Brows_Eyebrow_Type_Offset As Integer = 221
    Private Brows_Angle_Offset As Integer = 176 '27 00 00 90 70 88 01 68 60 60 00 0A 00 1E 05 1E
    Private Brows_Height_Offset As Integer = 173
    Private Brows_Eyebrow_Spacing_Offset As Integer = 176
    Private Brows_Brow_Lenght_Offset As Integer = 174
    Private Brows_Depth_Forehead_Offset As Integer = 177
    Private Brows_Darkness_Offset As Integer = 164
    Private Eyebrow_Color1_R_Offset As Integer = 220
    Private Eyebrow_Color2_G_Offset As Integer = 220
    Private Eyebrow_Color3_B_Offset As Integer = 215 '50 73 73 00 00 00 20 00 04 08 00 00 60 20 00
    Private Eyes_Eyes_Offset As Integer = 203 '0D 0D 11 02 01 04 05 09 46 4A B5 48 20 04 06 02 24 00 02 79 01
    Private Eyes_Bottom_Eyelid_Offset As Integer = 222
    Private Eyes_Eye_Shape_Offset As Integer = 183
    Private Eyes_Size_Upper_Offset As Integer = 181
    Private Eyes_Size_Lower_Offset As Integer = 184
    Private Eyes_Eye_Width_Offset As Integer = 181
    Private Eyes_Eye_Position_Height_Offset As Integer = 177
    Private Eyes_Eye_Position_Distance_Offset As Integer = 179
    Private Eyes_Inner_Eye_Corner_Offset As Integer = 183
    Private Eyes_Eye_Corner_Offset As Integer = 213
    Private Eyes_Depth_Offset As Integer = 180
    Private Eyes_Pupil_Size_Offset As Integer = 185
    Private Eyes_Pupil_Position_Vert_Offset As Integer = 214
    Private Eyes_Pupil_Position_Hori_Offset As Integer = 203
    Private Eyes_Eye_Brightness_Offset As Integer = 164
    Private Eyes_Pupil_Color_Offset As Integer = 166 '10 04 85 06 0C 33 07 03 00 4B 88 00 01 75 00 2E
    Private Ears_Ear_Shape_Offset As Integer = 213
    Private Ears_Size_Lenght_Offset As Integer = 212
    Private Ears_Size_Width_Offset As Integer = 204
    Private Nose_Nose_Depth_Size1_Offset As Integer = 190 '40 3D 33 40 40 63 00 00 80 50 03 BF 5D
    Private Nose_Nose_Depth_Size2_Offset As Integer = 188
    Private Nasal_Bridge_Width_Lenght_Offset As Integer = 186
    Private Nasal_Bridge_Width_Width_Offset As Integer = 187
    Private Nasal_Bridge_Offset As Integer = 191
    Private Nose_Angle_Offset As Integer = 189
    Private Nostril_Shape_Angle_Offset As Integer = 194
    Private Nostril_Shape_Thickness_Offset As Integer = 195
    Private Nostril_Size_Offset As Integer = 193
    Private Mouth_Type_Offset As Integer = 206 '00 01
    Private Mouth_Width_Offset As Integer = 195
    Private Mouth_Position_Offset As Integer = 196
    Private Mouth_Depth_Lip_Protusion_Offset As Integer = 198
    Private Mouth_Depth_Offset As Integer = 196
    Private Mouth_Upper_Lip_Thickness_Offset As Integer = 197
    Private Mouth_Upper_Lip_Shape_Offset As Integer = 199
    Private Mouth_Lower_Lip_Thickness_Offset As Integer = 197
    Private Mouth_Lower_Lip_Shape_Offset As Integer = 200
    Private Mouth_Shape_Offset As Integer = 198
    Private Jaw_Lenght_Offset As Integer = 200
    Private Jaw_Width_Offset As Integer = 201
    Private Jaw_Depth_Offset As Integer = 202
    Private Jaw_Neck_Line_Offset As Integer = 164
    Private Beard_Type_Offset As Integer = 172 '0A
    Private Beard_Darkness_Offset As Integer = 172
    Private Beard_Color1_R_Offset As Integer = 182
    Private Beard_Color2_G_Offset As Integer = 184
    Private Beard_Color3_B_Offset As Integer = 185
    Private Height_Offset As Integer = 224 '97
    Private Weight_Offset As Integer = 164 '72 28
    Private Weight2_Offset As Integer = 165
    Private Boots_Offset As Integer = 205 '02 20 41 01
    Private Friendship_Bracelet_Right_Offset As Integer = 199
    Private Friendship_Bracelet_Right_Color_Offset As Integer = 194
    Private Friendship_Bracelet_Left_Offset As Integer = 201
    Private Friendship_Bracelet_Left_Color_Offset As Integer = 201
    Private Wristband_Right_Offset As Integer = 196 '00 20 BA D0 14
    Private Wristband_Right_Color_Offset As Integer = 177
    Private Wristband_Left_Offset As Integer = 197
    Private Wristband_Left_Color_Offset As Integer = 193
    Private Gloves_Offset As Integer = 172 '00 06
    Private Undershorts_Offset As Integer = 175
    Private Undershorts_Color_Offset As Integer = 173
    Private Tape_Offset As Integer = 204 '00 60
    Private Uniform_Sleeves_Offset As Integer = 175
    Private Untucked_Shirt_Offset As Integer = 165
    Private Uniform_Socks_Offset As Integer = 213
    Private Inners_Offset As Integer = 204
    Private Tight_Kit_Offset As Integer = 199 '01 04
    Private Neck_Lenght_Offset As Integer = 207 '32
    Private Neck_Size_Offset As Integer = 206
    Private Shoulder_Height_Offset As Integer = 210
    Private Shoulder_Width_Offset As Integer = 211
    Private Waist_Size_Offset As Integer = 208
    Private Arm_Size_Offset As Integer = 208
    Private Thigh_Size_Offset As Integer = 209
    Private Calf_Size_Offset As Integer = 209
    Private Leg_Lenght_Offset As Integer = 210
    Private Chest_Measurement_Offset As Integer = 207
    Private Head_Lenght_Offset As Integer = 211
    Private Head_Width_Offset As Integer = 166
    Private Head_Depth_Offset As Integer = 212

#End Region


    ''' <summary>
    ''' Assigning an array here stores the caller's array reference. Every property setter then
    ''' edits that caller's array directly.
    ''' </summary>
    Public WriteOnly Property PlayerByte() As Byte()
        Set(ByVal value As Byte())
            playerData = value
        End Set
    End Property

    ''' <summary>
    ''' Starts as an empty array. Any property used before a record is assigned fails with an
    ''' out-of-range error.
    ''' </summary>
    Public playerData As Byte() = {}
    Public HasLinkedFace2 As Boolean
    Public HasLinkedHair2 As Boolean

    ''' <summary>
    ''' The ID is unsigned and read in the machine's byte order. On a little-endian machine, writing
    ''' 0x00010005 makes FirstID read 5 and FakeID read 1.
    ''' </summary>
    Public Property PlayedID() As UInteger
        Get
            Return BitConverter.ToUInt32(playerData, Player_ID_Offset)
        End Get
        Set(ByVal value As UInteger)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, playerData, Player_ID_Offset, 4)
        End Set
    End Property
    ''' <summary>
    ''' FirstID is the first two bytes of the ID, read unsigned, so it ranges from 0 to 65535.
    ''' </summary>
    Public ReadOnly Property FirstID As Integer
        Get
            Return BitConverter.ToUInt16(playerData, First_ID_Offset)
        End Get
    End Property
    ''' <summary>
    ''' FakeID is the last two bytes of the same four-byte ID.
    ''' </summary>
    Public ReadOnly Property FakeID As Integer
        Get
            Return BitConverter.ToUInt16(playerData, Fake_ID_Offset)
        End Get
    End Property
    ''' <summary>
    ''' PlayedType reads the same four bytes as signed. An ID above 2147483647 therefore comes out
    ''' negative and falls to "Added", as does anything above 1048735. Example: 51484 gives "ML
    ''' Young", 51485 gives "Extended" and 1048600 gives "Edited".
    ''' </summary>
    Public ReadOnly Property PlayedType() As String
        Get
            Dim TypeInt As Integer
            Dim Type As String = ""
            TypeInt = BitConverter.ToInt32(playerData, Player_ID_Offset)
            Select Case TypeInt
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
                Case 65588 To 1048575
                    Return "Fake"
                Case 1048576 To 1048735
                    Return "Edited"
                Case Else
                    Return "Added"
            End Select
        End Get
    End Property
    Public Property Player_Japanese_Name() As String
        Get
            ' All 46 bytes are decoded, then only the text before the first NUL is kept. If the
            ' name fills all 46 bytes there is no NUL left, and the whole field is returned.
            Dim Japanese_Name As String = New System.Text.UTF8Encoding().GetString(playerData, Player_Japanese_Name_Offset, Player_Japanese_Name_Lenght).Split(Chr(0))(0)
            Return Japanese_Name
        End Get
        Set(ByVal value As String)
            ' Zeroing the whole field first removes any tail of a longer old name and leaves the
            ' NUL that the getter splits on.
            For i As Integer = Player_Japanese_Name_Offset To (Player_Japanese_Name_Offset + Player_Japanese_Name_Lenght) - 1
                playerData(i) = 0
            Next
            ' The encoded bytes are cut to 46 at a character boundary, so they stop before
            ' PlayerName at 50.
            WriteName(value, playerData, Player_Japanese_Name_Offset, Player_Japanese_Name_Lenght)
        End Set
    End Property
    Public Property PlayerName() As String
        Get
            ' Decoded the same way as the Japanese name, over bytes 50 to 95.
            Dim Player_Name As String = New System.Text.UTF8Encoding().GetString(playerData, Player_Name_Offset, Player_Name_Lenght).Split(Chr(0))(0)
            Return Player_Name
        End Get
        Set(ByVal value As String)
            ' Clears all 46 bytes so that a shorter new name ends at a NUL.
            For i As Integer = Player_Name_Offset To (Player_Name_Offset + Player_Name_Lenght) - 1
                playerData(i) = 0
            Next
            ' The encoded bytes are cut to 46, so they stop before ShirtName.
            WriteName(value, playerData, Player_Name_Offset, Player_Name_Lenght)
        End Set
    End Property
    Public Property ShirtName() As String
        Get
            Dim Shirt_Name As String = New System.Text.UTF8Encoding().GetString(playerData, Shirt_Name_Offset, Shirt_Name_Lenght).Split(Chr(0))(0)
            ' Unlike the other two names, surrounding spaces are trimmed from the shirt name when
            ' it is read.
            Return Shirt_Name.Trim(" "c)
        End Get
        Set(ByVal value As String)
            ' Clears bytes 96 to 111 before the new text is copied in.
            For i As Integer = Shirt_Name_Offset To (Shirt_Name_Offset + Shirt_Name_Lenght) - 1
                playerData(i) = 0
            Next
            ' The encoded bytes are cut to 16, so they stop before CallName at 112.
            WriteName(value, playerData, Shirt_Name_Offset, Shirt_Name_Lenght)
        End Set
    End Property
    ''' <summary>
    ''' Copies the UTF-8 bytes of value into data at offset, taking at most length bytes. It writes
    ''' no terminator, so callers zero the field first.
    ''' </summary>
    Friend Shared Sub WriteName(ByVal value As String, ByVal data() As Byte, ByVal offset As Integer, ByVal length As Integer)
        Dim b() As Byte = System.Text.Encoding.UTF8.GetBytes(value)
        Dim n As Integer = Math.Min(b.Length, length)
        ' Steps back while the first byte left out is a UTF-8 continuation byte (10xxxxxx), so no
        ' character is split. Example: "Aé" encodes to 41 C3 A9. With length 2, n starts at 2,
        ' b(2) is A9, which is a continuation byte, so n drops to 1 and only "A" is written.
        While n > 0 AndAlso n < b.Length AndAlso (b(n) And &HC0) = &H80
            n -= 1
        End While
        ' Only n bytes are written, so the bytes after them stay as the caller cleared them.
        Array.Copy(b, 0, data, offset, n)
    End Sub
    ''' <summary>
    ''' CallName is a four-byte number at bytes 112 to 115, not text. Writing it does not reach the
    ''' Spacing byte at 116.
    ''' </summary>
    Public Property CallName() As UInteger
        Get
            Return BitConverter.ToUInt32(playerData, Callname_Offset)
        End Get
        Set(ByVal value As UInteger)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, playerData, Callname_Offset, 4)
        End Set
    End Property
    Public Property ActiveCallname() As Integer
        Get
            ' Reads -1 when bit 3 (8) is set, whatever the other bits hold, and 0 otherwise. This
            ' byte is also listed as Edited_Mode_Offset.
            Return If((playerData(Active_Callname_Offset) And 8) = 8, -1, 0)
        End Get
        Set(ByVal value As Integer)
            ' The setter adds 8 only when bit 3 is clear and removes it only when it is set, so the
            ' other bits are kept and asking for the state it already has leaves the byte unchanged.
            If value = -1 And (playerData(Active_Callname_Offset) And 8) = 0 Then
                ' Bit 3 is clear here, so the byte is at most 247 and adding 8 cannot go past 255.
                playerData(Active_Callname_Offset) += 8
            ElseIf value = 0 And (playerData(Active_Callname_Offset) And 8) = 8 Then
                playerData(Active_Callname_Offset) -= 8
            End If
        End Set
    End Property
    Public Property Spacing() As Integer
        Get
            ' The stored byte is one less than the value shown, so a stored 0 reads as 1.
            Return playerData(Spacing_Offset) + 1
        End Get
        Set(ByVal value As Integer)
            ' The conversion to Byte is checked, so any value outside 1 to 256 raises an overflow
            ' error instead of wrapping.
            playerData(Spacing_Offset) = value - 1
        End Set
    End Property
    Public Property StrongerFoot As String
        Get
            ' Mod 32 followed by Mod 2 leaves just bit 0. Example: 0x41 gives 1, which reads as
            ' "Left".
            Dim strongerFootBits As Integer = playerData(Stronger_Foot_Offset) Mod 32
            Dim leftFootBit As Integer = strongerFootBits Mod 2
            If leftFootBit > 0 Then
                Return "Left"
            Else
                Return "Right"
            End If
        End Get
        Set(ByVal value As String)
            Dim strongerFootBits As Integer = playerData(Stronger_Foot_Offset) Mod 32
            Dim leftFootBit As Integer = strongerFootBits Mod 2
            ' Only the exact string "Right" clears bit 0. Any other string, including "Left" or a
            ' misspelling, sets it. The other bits of the byte are never touched.
            Select Case value
                Case "Right"
                    If leftFootBit > 0 Then
                        playerData(Stronger_Foot_Offset) -= 1
                    End If
                Case Else
                    If leftFootBit <= 0 Then
                        playerData(Stronger_Foot_Offset) += 1
                    End If
            End Select
        End Set
    End Property
    'Nationality
    Public Property Nationality As Integer
        Get
            ' x2 is the full 16-bit value, x4 keeps its low 13 bits and x4a its low 12 bits.
            ' Example: raw 8448 is above 5647, x4 = 8448 mod 8192 = 256, which is below 4137, so
            ' x4a = 256 is returned. Raw 12329 gives x4 = 4137, so 4137 is returned.
            Dim x2 As Integer = BitConverter.ToUInt16(playerData, Nationality_Offset)
            Dim x3 As Integer
            Dim x4 As Integer = BitConverter.ToUInt16(playerData, Nationality_Offset) Mod &H2000
            Dim x4a As Integer = BitConverter.ToUInt16(playerData, Nationality_Offset) Mod &H1000
            Dim x5 As Integer = x4 \ &H1000
            If x2 <= 5647 And x4 < 4137 Then 'Real NT Nation
                Return x2
            ElseIf x2 <= 5647 And x4 > 4136 Then 'Real NT nation converted to the appropriate international country
                Return x2
            ElseIf x2 > 5647 And x4 > 4136 Then 'Converted country to international national team
                Return x4
            ElseIf x2 > 5647 And x4 < 4137 Then 'Converted country as virtual idetities of international national teams
                Return x4a
            End If
            Return x3
        End Get
        Set(ByVal value As Integer)
            ' The setter uses the same tests as the getter. In the two cases where x2 is above
            ' 5647, it keeps the bits above the returned part and replaces only that part.
            ' Example: raw 8448 with value 300 gives 8448 - 256 + 300 = 8492.
            Dim x2 As Integer = BitConverter.ToUInt16(playerData, Nationality_Offset)
            Dim x4 As Integer = BitConverter.ToUInt16(playerData, Nationality_Offset) Mod &H2000
            Dim x4a As Integer = BitConverter.ToUInt16(playerData, Nationality_Offset) Mod &H1000
            Dim x5 As Integer = x4 \ &H1000
            If x2 <= 5647 And x4 < 4137 Then 'If NT nation
                ' GetBytes gives four bytes and only the first two are copied. On a little-endian
                ' machine this keeps the low 16 bits of value, so anything above 65535 loses its
                ' higher bits.
                Buffer.BlockCopy(BitConverter.GetBytes(value), 0, playerData, Nationality_Offset, 2)
            ElseIf x2 <= 5647 And x4 > 4136 Then 'The Real nation can be setted to any nation
                Buffer.BlockCopy(BitConverter.GetBytes(value), 0, playerData, Nationality_Offset, 2)
            ElseIf x2 > 5647 And x4 > 4136 Then 'if converted country to international team I add the new Value to the base number
                Buffer.BlockCopy(BitConverter.GetBytes(x2 - x4 + value), 0, playerData, Nationality_Offset, 2)
            ElseIf x2 > 5647 And x4 < 4137 Then 'if converted country International identity I add the new Value
                Buffer.BlockCopy(BitConverter.GetBytes(x2 - x4a + value), 0, playerData, Nationality_Offset, 2)
            End If
        End Set
    End Property
    Public Property Age As Integer
        Get
            ' The three Mod steps reduce the byte to its low 5 bits, so Age ranges from 15 to 46.
            ' Example: byte 0xC5 (197) has low bits 5, which reads as 20.
            Dim AgeByte As Integer = playerData(Age_Offset) Mod &H80
            Dim AgeValue As Integer = AgeByte Mod &H40
            Dim CutAgeValue As Integer = AgeValue Mod &H20
            Return CutAgeValue + 15
        End Get
        Set(ByVal value As Integer)
            Dim AgeByte As Integer = playerData(Age_Offset) Mod &H80
            Dim AgeValue As Integer = AgeByte Mod &H40
            Dim CutAgeValue As Integer = AgeValue Mod &H20
            ' Only the low 5 bits change. Setting 25 on 197 gives 197 - 5 + 10 = 202 (0xCA). An
            ' age outside 15 to 46 carries into or borrows from the upper bits, and a result
            ' outside 0 to 255 raises an overflow error.
            playerData(Age_Offset) = playerData(Age_Offset) - CutAgeValue + value - 15
        End Set
    End Property
    Public Property Injury() As String
        Get
            ' The top two bits plus one give "1" to "4". Example: 0x85 (133) \ 64 = 2, which
            ' returns "3".
            Dim Byte1 As Integer = playerData(Injury_Offset) \ &H40
            Return CStr(Byte1 + 1)
        End Get
        Set(ByVal value As String)
            Dim Byte1 As Integer = playerData(Injury_Offset) \ &H40
            ' The string is parsed with CDbl, so non-numeric text throws. Setting "1" on 133 gives
            ' 133 - 128 + 0 = 5, keeping the low six bits.
            playerData(Injury_Offset) = CByte(playerData(Injury_Offset) - (Byte1 * &H40) + ((CDbl(value) - 1) * &H40))
        End Set
    End Property
    Public Property GrowthType() As Integer
        Get
            ' GrowthType is the whole byte, so the setter accepts 0 to 255 and overflows on
            ' anything else.
            Return playerData(Growth_Type_Offset)
        End Get
        Set(ByVal value As Integer)
            playerData(Growth_Type_Offset) = value
        End Set
    End Property
    Public Property Reputation() As Integer
        Get
            ' The chain of Mod steps keeps only the low 3 bits, so Reputation ranges from 0 to 7.
            Dim PARS1 As Integer = playerData(Reputation_Offset) Mod &H80
            Dim PARS2 As Integer = PARS1 Mod &H40
            Dim PARS3 As Integer = PARS2 Mod &H20
            Dim PARS4 As Integer = PARS3 Mod &H10
            Dim PARS5 As Integer = PARS4 Mod &H8
            Return PARS5
        End Get
        Set(ByVal value As Integer)
            Dim PARS1 As Integer = playerData(Reputation_Offset) Mod &H80
            Dim PARS2 As Integer = PARS1 Mod &H40
            Dim PARS3 As Integer = PARS2 Mod &H20
            Dim PARS4 As Integer = PARS3 Mod &H10
            Dim PARS5 As Integer = PARS4 Mod &H8
            ' Replaces just the low 3 bits. A value above 7 carries into the bits that other
            ' fields share on byte 153.
            playerData(Reputation_Offset) = playerData(Reputation_Offset) - PARS5 + value
        End Set
    End Property
    Public Property Attack_Level() As Integer
        Get
            ' Mod 16 and then \ 2 select bits 1 to 3, so the result ranges from 0 to 7. Example:
            ' byte 13 gives 13 \ 2 = 6.
            Dim PARS1 As Integer = playerData(Attack_Level_Offset) Mod &H80
            Dim PARS2 As Integer = PARS1 Mod &H40
            Dim PARS3 As Integer = PARS2 Mod &H20
            Dim PARS4 As Integer = PARS3 Mod &H10
            Dim PARS5 As Integer = PARS4 \ 2
            Return PARS5
        End Get
        Set(ByVal value As Integer)
            Dim PARS1 As Integer = playerData(Attack_Level_Offset) Mod &H80
            Dim PARS2 As Integer = PARS1 Mod &H40
            Dim PARS3 As Integer = PARS2 Mod &H20
            Dim PARS4 As Integer = PARS3 Mod &H10
            Dim PARS5 As Integer = PARS4 \ 2
            ' Subtracting PARS5 * 2 and adding value * 2 rewrites bits 1 to 3 and leaves bit 0 and
            ' bits 4 and above as they were on byte 162.
            playerData(Attack_Level_Offset) = playerData(Attack_Level_Offset) - (PARS5 * 2) + (value * 2)
        End Set
    End Property
    'INT
    Public Property Attack As Integer
        Get
            ' A stored byte above 99 is taken to include 0x80. Example: 0xD5 (213) reads as 85.
            If playerData(Attack_Offset) <= 99 Then
                Return playerData(Attack_Offset)
            Else
                Return playerData(Attack_Offset) - &H80
            End If
        End Get
        Set(ByVal value As Integer)
            ' The branch is chosen from the current byte, so the 0x80 bit is kept. Setting 90 on
            ' 213 stores 218, and setting it on 50 stores 90. This byte is also GK_Offset.
            If playerData(Attack_Offset) <= 99 Then
                playerData(Attack_Offset) = value
            Else
                playerData(Attack_Offset) = value + &H80
            End If
        End Set
    End Property
    Public Property Defence As Integer
        Get
            ' Same scheme as Attack, on byte 123, which is also SW_Offset.
            If playerData(Defence_Offset) <= 99 Then
                Return playerData(Defence_Offset)
            Else
                Return playerData(Defence_Offset) - &H80
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(Defence_Offset) <= 99 Then
                playerData(Defence_Offset) = value
            Else
                playerData(Defence_Offset) = value + &H80
            End If
        End Set
    End Property
    Public Property BodyBalance As Integer
        Get
            ' Same scheme as Attack, on byte 124, which is also CB_Offset.
            If playerData(Body_Balance_Offset) <= 99 Then
                Return playerData(Body_Balance_Offset)
            Else
                Return playerData(Body_Balance_Offset) - &H80
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(Body_Balance_Offset) <= 99 Then
                playerData(Body_Balance_Offset) = value
            Else
                playerData(Body_Balance_Offset) = value + &H80
            End If
        End Set
    End Property
    Public Property Stamina As Integer
        Get
            ' Same scheme as Attack, on byte 125, which is also S15_Offset.
            If playerData(Stamina_Offset) <= 99 Then
                Return playerData(Stamina_Offset)
            Else
                Return playerData(Stamina_Offset) - &H80
            End If
        End Get
        Set(ByVal value As Integer)
            ' Stores value + 0x80 when the 0x80 bit was already set. A value that pushes the
            ' result past 255 raises an overflow error.
            If playerData(Stamina_Offset) <= 99 Then
                playerData(Stamina_Offset) = value
            Else
                playerData(Stamina_Offset) = value + &H80
            End If
        End Set
    End Property
End Class

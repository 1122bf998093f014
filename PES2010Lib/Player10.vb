' Maps a raw player record held in a byte array onto typed properties, each of which reads or
' writes fixed byte positions in playerData. PlayerByte must be assigned before any other member
' is used, because the field starts empty and every accessor indexes into it. Whole numbers go
' through BitConverter in machine byte order, and names are fixed-width, zero-padded UTF-8 fields
' written through the shared Write_UTF8 helper. Many small values are packed into parts of one
' byte, so their setters subtract the old part and add the new one, leaving the neighbouring bits
' intact. Bytes 118 to 143 hold a 0 to 99 ability plus a position flag worth 128, so an ability
' property and a position property can share one byte.
Option Strict On
Imports System.Text
Partial Public Class Player10

#Region "Offset"
    ''' <summary>
    ''' Byte positions inside one player record. Player_ID_Offset and First_ID_Offset both point at
    ''' byte 0, so FirstID reads the first two bytes of the same four-byte field that PlayedID
    ''' covers.
    ''' </summary>
    Dim Player_ID_Offset As Integer = 0
    Dim First_ID_Offset As Integer = 0
    ''' <summary>
    ''' Byte 2 is the second half of that four-byte ID field, so writing PlayedID also changes what
    ''' FirstID and FakeID return.
    ''' </summary>
    Dim Fake_ID_Offset As Integer = 2
    ''' <summary>
    ''' The text fields sit end to end: 4 + 46 = 50 where Player_Name_Offset begins, 50 + 46 = 96
    ''' where Shirt_Name_Offset begins, and 96 + 16 = 112 where Callname_Offset begins.
    ''' </summary>
    Dim WE_Player_Name_Offset As Integer = 4
    Dim Player_Name_Offset As Integer = 50
    ''' <summary>
    ''' The one length serves both 46-byte name fields.
    ''' </summary>
    Dim Player_Name_Lenght As Integer = 46
    Dim Shirt_Name_Offset As Integer = 96
    Dim Shirt_Name_Lenght As Integer = 16
    Dim Callname_Offset As Integer = 112
    ''' <summary>
    ''' Bytes 112 and 113 carry the call name, 114 the spacing and 115 the active call name bit, so
    ''' these fields follow the shirt name without a gap.
    ''' </summary>
    Dim Active_Callname_Offset As Integer = 115
    Dim Spacing_Offset As Integer = 114
    Dim Nationality_Offset As Integer = 216
    Dim Age_Offset As Integer = 218
    ''' <summary>
    ''' Several names point at the same byte: 116 is shared by Stronger_Foot, Favoured_Side,
    ''' Penalty_Kick_Style and Free_Kick_Style, and 117 by Registered_Position, Dribbling_Style and
    ''' Drop_Kick_Style. StrongerFoot below changes only bit 0 of byte 116.
    ''' </summary>
    Dim Stronger_Foot_Offset As Integer = 116
    ''' <summary>
    ''' Byte 144 is also the byte WeakFootFreq uses; Injury keeps to its top two bits and
    ''' WeakFootFreq to bits 3 to 5.
    ''' </summary>
    Dim Injury_Offset As Integer = 144
    Dim Growth_Type_Offset As Integer = 150
    Dim Attack_Level_Offset As Integer = 153
    Dim Reputation_Offset As Integer = 149

    ''' <summary>
    ''' These twelve names label bytes 118 to 129, the same bytes the ability properties read; the
    ''' properties below index those bytes by literal number rather than through these fields.
    ''' </summary>
    Dim GK_Offset As Integer = 118 'Từ 0-99 chính là giá trị, nếu >= 128 là yes đúng vị trí
    Dim CWP_Offset As Integer = 119
    Dim CB_Offset As Integer = 120
    Dim SB_Offset As Integer = 121
    Dim DMF_Offset As Integer = 122
    Dim WB_Offset As Integer = 123
    Dim CMF_Offset As Integer = 124
    Dim SMF_Offset As Integer = 125
    Dim AMF_Offset As Integer = 126
    Dim WF_Offset As Integer = 127
    Dim SS_Offset As Integer = 128
    Dim CF_Offset As Integer = 129

    Dim Registered_Position_Offset As Integer = 117
    Dim Favoured_Side_Offset As Integer = 116
    Dim Dribbling_Style_Offset As Integer = 117
    Dim Penalty_Kick_Style_Offset As Integer = 116
    Dim Drop_Kick_Style_Offset As Integer = 117
    Dim Free_Kick_Style_Offset As Integer = 116
    Dim Goal_Celebration1_Offset As Integer = 147
    Dim Goal_Celebration2_Offset As Integer = 148

#Region "Hair Proporties"
    ''' <summary>
    ''' Hair_Mode_Offset and Face_Mode_Offset both name byte 163.
    ''' </summary>
    Dim Hair_Mode_Offset As Integer = 163
    Dim Hair_Slot_Offset As Integer = 164

    Dim Hair_Color1_R_Offset As Integer = 171
    Dim Hair_Color2_G_Offset As Integer = 175
    Dim Hair_Color3_B_Offset As Integer = 177

    Dim Accessory_Hair_Color1_R_Offset As Integer = 185
    Dim Accessory_Hair_Color2_G_Offset As Integer = 187
    Dim Accessory_Hair_Color3_B_Offset As Integer = 189
#End Region

#Region "Face Proporties"
    Dim Face_Slot_Offset As Integer = 166
    Dim Face_Mode_Offset As Integer = 163  ' 163 and 166 not equal

    Dim Edited_Mode3_Offset As Integer = 215
    Dim Edited_Mode_Offset As Integer = 217


    Dim Skin_Color_Offset As Integer = 212
    Dim Skin_Type_Offset As Integer = 201
    Dim Wrinkles_Offset As Integer = 203

    Dim Profile_Jawbone_Shape_Offset As Integer = 165
    Dim Profile_Cheek_Shape_Offset As Integer = 167
    Dim Cheekbone_Size_Offset As Integer = 190

    Dim Face_Size_Offset As Integer = 214
    Dim Face_Position_Offset As Integer = 169
    ''' <summary>
    ''' Head length and head depth share byte 211, as several pairs below share one byte each, for
    ''' example 178 for eye length and width and 206 for neck length and size.
    ''' </summary>
    Dim Head_Lenght_Offset As Integer = 211
    Dim Head_Width_Offset As Integer = 162
    Dim Head_Depth_Offset As Integer = 211

    Dim Brows_Offset As Integer = 202
    Dim Brows_Angle_Offset As Integer = 172
    Dim Brows_Height_Offset As Integer = 170
    Dim Brows_Eyebrow_Spacing_Offset As Integer = 173
    Dim Brows_Eyebrow_Lenght_Offset As Integer = 170
    Dim Brows_Depth_Between_Offset As Integer = 174

    ''' <summary>
    ''' Byte 202 is named both here and by Brows_Offset, and byte 203 by Wrinkles_Offset as well as
    ''' the bottom eyelid.
    ''' </summary>
    Dim Eyes_Eyes_Offset As Integer = 202
    Dim Eyes_Bottom_Eyelid_Offset As Integer = 203
    Dim Eyes_Eyelid_Shape_Offset As Integer = 180
    Dim Eyes_Eye_Corner_Height_Offset As Integer = 182
    Dim Eye_Size_Lenght_Offset As Integer = 178
    Dim Eye_Size_Width_Offset As Integer = 178
    Dim Eyes_Eye_Position_Height_Offset As Integer = 174
    Dim Eyes_Eye_Position_Gap_Between_Offset As Integer = 176
    Dim Eyes_Angle_Offset As Integer = 180
    Dim Eyes_Depth_Offset As Integer = 176
    Dim Eyes_Pupil_Size_Offset As Integer = 182
    Dim Eyes_Pupil_Height_Offset As Integer = 215
    Dim Eyes_Eye_Brightness_Offset As Integer = 160

    Dim Eyes_Pupil_Color_Offset As Integer = 162

    Dim Ears_Shape_Vertical_Offset As Integer = 213
    Dim Ears_Shape_Horizontal_Offset As Integer = 214
    Dim Ears_Size_Lenght_Offset As Integer = 212
    Dim Ears_Size_Width_Offset As Integer = 204

#Region "Nose"
    Dim Nose_Nose_Depth_Size1_Offset As Integer = 188
    Dim Nose_Nose_Depth_Size2_Offset As Integer = 186
    Dim Nose_Base_Width_Offset As Integer = 188
    Dim Nose_Lenght_Offset As Integer = 184
    Dim Nose_Width_Offset As Integer = 184
    Dim Nose_Angle_Offset As Integer = 186
    Dim Nostril_Shape_Angle_Offset As Integer = 192
    Dim Nostril_Shape_Thickness_Offset As Integer = 192
    Dim Nostril_Size_Offset As Integer = 191
#End Region

#Region "Mouth"
    Dim Mouth_Type_Offset As Integer = 205
    Dim Mouth_Width_Offset As Integer = 193
    Dim Mouth_Position_Offset As Integer = 194
    Dim Mouth_Depth_Lip_Protusion_Offset As Integer = 196
    Dim Mouth_Depth_Offset As Integer = 194
    Dim Mouth_Upper_Lip_Thickness_Offset As Integer = 195
    Dim Mouth_Upper_Lip_Shape_Offset As Integer = 198
    Dim Mouth_Lower_Lip_Thickness_Offset As Integer = 196
    Dim Mouth_Lower_Lip_Shape_Offset As Integer = 198
    Dim Mouth_Corner_Position_Offset As Integer = 197
#End Region
    Dim Jaw_Lenght_Offset As Integer = 199
    Dim Jaw_Width_Offset As Integer = 200
    Dim Jaw_Depth_Offset As Integer = 201
    Dim Beard_Type_Offset As Integer = 168
    Dim Beard_Darkness_Offset As Integer = 168
    Dim Beard_Color1_R_Offset As Integer = 179
    Dim Beard_Color2_G_Offset As Integer = 181
    Dim Beard_Color3_B_Offset As Integer = 183
#End Region

#Region "Body Properties"
    Dim Neck_Lenght_Offset As Integer = 206
    Dim Neck_Size_Offset As Integer = 206
    Dim Shoulder_Height_Offset As Integer = 210
    Dim Shoulder_Width_Offset As Integer = 210
    Dim Chest_Measurement_Offset As Integer = 207
    Dim Waist_Size_Offset As Integer = 208
    Dim Arm_Size_Offset As Integer = 207
    Dim Thigh_Size_Offset As Integer = 208
    Dim Calf_Size_Offset As Integer = 209
    Dim Leg_Lenght_Offset As Integer = 209
#End Region
#End Region

    ''' <summary>
    ''' Starts as an empty array, so any property read or written before PlayerByte assigns a real
    ''' record fails with an index or argument exception. The accessors here reach as far as byte
    ''' 218 (Age), so the assigned record needs at least 219 bytes.
    ''' </summary>
    Public playerData() As Byte = {}

    Public WriteOnly Property PlayerByte() As Byte()
        Set(ByVal value() As Byte)
            ' The array is kept by reference, not copied, so every edit made here changes the
            ' caller's buffer directly.
            playerData = value
        End Set
    End Property
    Public HasLinkedFace2, HasLinkedHair2 As Boolean

#Region "Customer ID"
    ''' <summary>
    ''' Reads and writes the four bytes at 0 as a signed Integer in machine byte order; the setter
    ''' always writes all four.
    ''' </summary>
    Public Property PlayedID() As Integer
        Get
            Return BitConverter.ToInt32(playerData, Player_ID_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, playerData, Player_ID_Offset, 4)
        End Set
    End Property
    ''' <summary>
    ''' ToUInt16 yields 0 to 65535, widened to Integer. There is no setter, so this half of the ID
    ''' changes only through PlayedID.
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
    ''' Sorts the whole four-byte ID at byte 0 into labelled ranges. For example, 1048600 falls in
    ''' 1048576 to 1048735 and gives "Edited", and 60000 gives "Extended". Any value from 107001 to
    ''' 1048575, above 1048735 or below 0 falls through to "Added".
    ''' </summary>
    Public ReadOnly Property PlayedType() As String
        Get
            Dim LoP = ("")
            Dim num1 = BitConverter.ToInt32(playerData, 0)
            Select Case num1
                Case 0
                    LoP = "Disabled"
                Case 1 To 49999
                    LoP = "Default"
                Case 50000 To 52474
                    LoP = "ML Young"
                Case 52475 To 65587
                    LoP = "Extended"
                Case 65588 To 107000
                    LoP = "Fake"
                Case 1048576 To 1048735
                    LoP = "Edited"
                Case Else
                    LoP = "Added"
            End Select
            Return LoP
        End Get
    End Property
#End Region

#Region "Name"
    Property WE_PlayerName() As String
        Get
            ' Decodes all 46 bytes. A multi-byte character cut off at the end of the field decodes
            ' to a replacement character rather than throwing, because a plain UTF8Encoding does
            ' not throw on invalid bytes.
            Dim str As String = (New UTF8Encoding).GetString(playerData, WE_Player_Name_Offset, Player_Name_Lenght)
            ' Only the text before the first zero byte is kept. When the field has no zero byte,
            ' as after a name that filled all 46 bytes, the whole decoded text is returned.
            Dim value As String = str.Split(New Char() {Microsoft.VisualBasic.ChrW(0)})(0)
            Return value
        End Get
        Set(ByVal value As String)
            ' Zeroing the whole field first matters because Write_UTF8 copies only the name's own
            ' bytes and writes no terminator. Without it, a shorter name would keep the tail of
            ' the old one.
            For i = WE_Player_Name_Offset To WE_Player_Name_Offset + Player_Name_Lenght - 1
                playerData(i) = 0
            Next
            ' The encoded name is cut at a character boundary so that it fits in 46 bytes, since
            ' one character can take more than one byte in UTF-8.
            Write_UTF8(value, playerData, WE_Player_Name_Offset, Player_Name_Lenght)
        End Set
    End Property

    Public Property PlayerName() As String
        Get
            Dim str As String = (New UTF8Encoding).GetString(playerData, Player_Name_Offset, Player_Name_Lenght)
            Dim value As String = str.Split(New Char() {Microsoft.VisualBasic.ChrW(0)})(0)
            Return value
        End Get
        Set(ByVal value As String)
            ' 50 To 95 is the same 46-byte span as Player_Name_Offset plus Player_Name_Lenght.
            For i = Player_Name_Offset To 95
                playerData(i) = 0
            Next
            Write_UTF8(value, playerData, Player_Name_Offset, Player_Name_Lenght)
        End Set
    End Property
    Public Property ShirtName() As String
        Get
            Dim str As String = (New UTF8Encoding).GetString(playerData, Shirt_Name_Offset, Shirt_Name_Lenght)
            Dim value As String = str.Split(New Char() {Microsoft.VisualBasic.ChrW(0)})(0)
            ' Leading and trailing spaces are dropped on read but kept on write, so a name set
            ' with padding reads back shorter.
            Return value.Trim(" "c)
        End Get
        Set(ByVal value As String)
            ' Bytes 96 through 111 are the 16 bytes of Shirt_Name_Lenght. A longer encoded name is
            ' cut to fit in 16 bytes.
            For i = Shirt_Name_Offset To 111
                playerData(i) = 0
            Next
            Write_UTF8(value, playerData, Shirt_Name_Offset, Shirt_Name_Lenght)
        End Set
    End Property

    ''' <summary>
    ''' Copies the UTF-8 bytes of value into data at offset, at most size bytes and nothing more.
    ''' Bytes after the copied part are left as they were, which is why each caller clears the field
    ''' first. An empty string copies nothing, and a Nothing value makes GetBytes throw.
    ''' </summary>
    Friend Shared Sub Write_UTF8(ByVal value As String, ByVal data As Byte(), ByVal offset As Integer, ByVal size As Integer)
        Dim bytes As Byte() = Encoding.UTF8.GetBytes(value)
        Dim n As Integer = Math.Min(bytes.Length, size)
        ' Steps n back while the byte at n is a UTF-8 continuation byte (10xxxxxx), so the copy
        ' stops before a character it would split. Example with size 16: fifteen ASCII letters and
        ' then "é" give 17 bytes. n starts at 16; byte 16 is a continuation byte, so n becomes 15;
        ' byte 15 is the lead byte, so the loop stops and 15 bytes are copied. The n <
        ' bytes.Length test keeps bytes(n) in range and skips the loop when everything fits.
        While n > 0 AndAlso n < bytes.Length AndAlso (bytes(n) And &HC0) = &H80
            n -= 1
        End While
        Buffer.BlockCopy(bytes, 0, data, offset, n)
    End Sub
#End Region

#Region "Callname"
    ''' <summary>
    ''' Two bytes at 112, read unsigned as 0 to 65535.
    ''' </summary>
    Public Property CallName() As Integer
        Get
            Return BitConverter.ToUInt16(playerData, Callname_Offset)
        End Get
        Set(ByVal value As Integer)
            ' GetBytes of an Integer gives four bytes and only the first two are copied. On a
            ' little-endian machine these are the low 16 bits, so a value above 65535 loses its
            ' upper bits instead of failing.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, playerData, Callname_Offset, 2)
        End Set
    End Property
    Public Property ActiveCallname() As Integer
        Get
            ' Byte 115 reads as active (-1) when its bit 3 (8) is set, whatever its other bits
            ' hold, and as 0 otherwise.
            If (playerData(Active_Callname_Offset) And 8) = 8 Then
                Return -1
            End If
            Return 0
        End Get
        Set(ByVal value As Integer)
            ' Setting -1 adds bit 3 when it is clear, and setting 0 removes it when it is set; the
            ' other bits are kept.
            If value = -1 And (playerData(Active_Callname_Offset) And 8) = 0 Then
                ' Adding or subtracting 8 only after checking the bit means no carry or borrow
                ' reaches the other bits.
                playerData(Active_Callname_Offset) = CByte(playerData(Active_Callname_Offset) + 8)
            ElseIf value = 0 And (playerData(Active_Callname_Offset) And 8) = 8 Then
                playerData(Active_Callname_Offset) = CByte(playerData(Active_Callname_Offset) - 8)
            End If
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Stored one lower than shown: byte 0 reads as 1 and byte 255 as 256. The setter accepts 1 to
    ''' 256; anything else makes CByte throw an OverflowException.
    ''' </summary>
    Public Property Spacing() As Integer
        Get
            Return playerData(Spacing_Offset) + 1
        End Get
        Set(ByVal value As Integer)
            playerData(Spacing_Offset) = CByte(value - 1)
        End Set
    End Property

#Region "NationalityandLegueDetail"
    ''' <summary>
    ''' Reads the 16-bit value at 216. Up to 5647, the whole value is the nationality. Above that,
    ''' the low 13 bits (Mod 8192) are returned if they exceed 4136, and otherwise only the low 12
    ''' bits (Mod 4096). Example: 13000 gives 13000 - 8192 = 4808, above 4136, so 4808; 12300 gives
    ''' 4108, not above 4136, so 12300 Mod 4096 = 12.
    ''' </summary>
    Public Property Nationality() As Integer
        Get
            Dim raw, clonum, clonum12, La As Integer
            raw = BitConverter.ToUInt16(playerData, Nationality_Offset)
            clonum = BitConverter.ToUInt16(playerData, Nationality_Offset) Mod 8192
            clonum12 = BitConverter.ToUInt16(playerData, Nationality_Offset) Mod 4096
            La = clonum \ 4096
            ' The four tests cover every combination of raw and clonum, so the getter always
            ' reaches a Return.
            If raw <= 5647 And clonum < 4137 Then Return raw
            If raw <= 5647 And clonum > 4136 Then Return raw
            If raw > 5647 And clonum > 4136 Then Return clonum
            If raw > 5647 And clonum < 4137 Then Return clonum12
        End Get
        Set(ByVal value As Integer)
            ' The branch is chosen from the value already stored, not from the new one. Up to
            ' 5647, the new value replaces all 16 bits. Above that, the bits above the low 13 or
            ' 12 are kept and the new value is added in place of the low ones.
            Dim raw, clonum, clonum12, La As Integer
            raw = BitConverter.ToUInt16(playerData, Nationality_Offset)
            clonum = BitConverter.ToUInt16(playerData, Nationality_Offset) Mod 8192
            clonum12 = BitConverter.ToUInt16(playerData, Nationality_Offset) Mod 4096
            La = clonum \ 4096
            If raw <= 5647 And clonum < 4137 Then
                ' Only the low two bytes of the Integer are copied, so the value has to fit in 16
                ' bits.
                Buffer.BlockCopy(BitConverter.GetBytes(value), 0, playerData, Nationality_Offset, 2)
            ElseIf raw <= 5647 And clonum > 4136 Then
                Buffer.BlockCopy(BitConverter.GetBytes(value), 0, playerData, Nationality_Offset, 2)
            ElseIf raw > 5647 And clonum > 4136 Then
                ' Example: stored 13000 (clonum 4808) with value 4500 writes 13000 - 4808 + 4500 =
                ' 12692, which reads back as 12692 Mod 8192 = 4500.
                Buffer.BlockCopy(BitConverter.GetBytes(raw - clonum + value), 0, playerData, Nationality_Offset, 2)
            ElseIf raw > 5647 And clonum < 4137 Then
                ' Here the 12-bit part is swapped instead. Stored 12300 (clonum12 = 12) with value
                ' 30 writes 12300 - 12 + 30 = 12318, which reads back as 12318 Mod 4096 = 30.
                Buffer.BlockCopy(BitConverter.GetBytes(raw - clonum12 + value), 0, playerData, Nationality_Offset, 2)
            End If
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Stored as years above 15, so byte 0 reads as 15. The setter accepts 15 to 270; outside that
    ''' range CByte throws.
    ''' </summary>
    Public Property Age() As Integer
        Get
            Return playerData(Age_Offset) + 15
        End Get
        Set(ByVal value As Integer)
            playerData(Age_Offset) = CByte(value - 15)
        End Set
    End Property
    Public Property StrongerFoot() As String
        Get
            ' Mod 32 then Mod 2 leaves only bit 0 of byte 116; when it is set the foot is "Left".
            Dim num1 = playerData(Stronger_Foot_Offset) Mod 32
            Dim num2 = num1 Mod 2
            If num2 > 0 Then Return "Left"
            Return "Right"
        End Get
        Set(ByVal value As String)
            Dim num1 = playerData(Stronger_Foot_Offset) Mod 32
            Dim num2 = num1 Mod 2
            Select Case value
                Case "Right"
                    If num2 > 0 Then
                        playerData(Stronger_Foot_Offset) = CByte(playerData(Stronger_Foot_Offset) - 1)
                    End If
                ' Any string other than "Right", including a misspelling, sets bit 0 and so
                ' selects "Left". Adding or removing 1 only when the bit differs keeps the other
                ' bits.
                Case Else
                    If num2 <= 0 Then
                        playerData(Stronger_Foot_Offset) = CByte(playerData(Stronger_Foot_Offset) + 1)
                    End If
            End Select
        End Set
    End Property
    Public Property Injury() As String
        Get
            ' The top two bits give 0 to 3 (byte \ 64). The values 0, 1 and 2 map to "C", "B" and
            ' "A", and 3 also reads as "C".
            Dim m = playerData(Injury_Offset) \ 64
            Select Case m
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
            Dim m = playerData(Injury_Offset) \ 64
            ' Each case removes the old top bits (m * 64) and adds the new ones, keeping the low
            ' six bits. Example: byte 200 has m = 3 and reads "C"; setting "B" writes 200 - 192 +
            ' 64 = 72. Strings other than "A", "B" and "C" change nothing.
            Select Case value
                Case "C"
                    playerData(Injury_Offset) = CByte(playerData(Injury_Offset) - m * 64 + (0))
                Case "B"
                    playerData(Injury_Offset) = CByte(playerData(Injury_Offset) - m * 64 + (1 * 64))
                Case "A"
                    playerData(Injury_Offset) = CByte(playerData(Injury_Offset) - m * 64 + (2 * 64))
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Uses the whole byte; values outside 0 to 255 make CByte throw.
    ''' </summary>
    Public Property GrowthType() As Integer
        Get
            Return CInt(playerData(Growth_Type_Offset))
        End Get
        Set(ByVal value As Integer)
            playerData(Growth_Type_Offset) = CByte(value)
        End Set
    End Property
    Public Property Reputation() As Integer
        Get
            ' The chain of Mod 128, 64, 32, 16 and 8 comes down to byte Mod 8, the low three bits.
            Dim ReputationOne = playerData(Reputation_Offset) Mod 128
            Dim ReputationTwo = ReputationOne Mod 64
            Dim ReputationThree = ReputationTwo Mod 32
            Dim ReputationFour = ReputationThree Mod 16
            Dim ReputationFive = ReputationFour Mod 8
            Return ReputationFive
        End Get
        Set(ByVal value As Integer)
            Dim ReputationOne = playerData(Reputation_Offset) Mod 128
            Dim ReputationTwo = ReputationOne Mod 64
            Dim ReputationThree = ReputationTwo Mod 32
            Dim ReputationFour = ReputationThree Mod 16
            Dim ReputationFive = ReputationFour Mod 8
            ' Swaps the low three bits for value. Example: byte 77 has low bits 5, so setting 2
            ' writes 77 - 5 + 2 = 74. A value above 7 carries into the higher bits, and one that
            ' takes the byte outside 0 to 255 makes CByte throw.
            playerData(Reputation_Offset) = CByte(playerData(Reputation_Offset) - ReputationFive + value)
        End Set
    End Property

#Region "Position"
    ''' <summary>
    ''' Attack through GKSkill each own one byte from 118 to 143 and follow one scheme: the ability
    ''' is the byte itself when it is 0 to 99, and the byte minus 128 when the position flag is set.
    ''' Example: byte 203 reads as 75. Bytes 118 to 125 are also the bytes of the position flags GK
    ''' through SMF at the end of the class.
    ''' </summary>
    Public Property Attack() As Integer
        Get
            If playerData(118) <= 99 Then
                Return playerData(118)
            Else
                Return playerData(118) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            ' The setter keeps whichever flag state the byte had: with byte 203 and value 80 it
            ' writes 208, and with byte 40 and value 80 it writes 80. A value above 127 with the
            ' flag set exceeds 255 and makes CByte throw.
            If playerData(118) <= 99 Then
                playerData(118) = CByte(value)
            Else
                playerData(118) = CByte(value + 128)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 119, shared with the CWP flag.
    ''' </summary>
    Public Property Defence() As Integer
        Get
            If playerData(119) <= 99 Then
                Return playerData(119)
            Else
                Return playerData(119) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(119) <= 99 Then
                playerData(119) = CByte(value)
            Else
                playerData(119) = CByte(value + 128)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 120, shared with the CB flag.
    ''' </summary>
    Public Property BodyBalance() As Integer
        Get
            If playerData(120) <= 99 Then
                Return playerData(120)
            Else
                Return playerData(120) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(120) <= 99 Then
                playerData(120) = CByte(value)
            Else
                playerData(120) = CByte(value + 128)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 121, shared with the SB flag.
    ''' </summary>
    Public Property Stamina() As Integer
        Get
            If playerData(121) <= 99 Then
                Return playerData(121)
            Else
                Return playerData(121) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(121) <= 99 Then
                playerData(121) = CByte(value)
            Else
                playerData(121) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 122, shared with the DMF flag.
    ''' </summary>
    Public Property TopSpeed() As Integer
        Get
            If playerData(122) <= 99 Then
                Return playerData(122)
            Else
                Return playerData(122) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(122) <= 99 Then
                playerData(122) = CByte(value)
            Else
                playerData(122) = CByte(value + 128)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 123, shared with the WB flag.
    ''' </summary>
    Public Property Acceleration() As Integer
        Get
            If playerData(123) <= 99 Then
                Return playerData(123)
            Else
                Return playerData(123) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(123) <= 99 Then
                playerData(123) = CByte(value)
            Else
                playerData(123) = CByte(value + 128)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 124, shared with the CMF flag.
    ''' </summary>
    Public Property Response() As Integer
        Get
            If playerData(124) <= 99 Then
                Return playerData(124)
            Else
                Return playerData(124) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(124) <= 99 Then
                playerData(124) = CByte(value)
            Else
                playerData(124) = CByte(value + 128)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 125, shared with the SMF flag.
    ''' </summary>
    Public Property Agility() As Integer
        Get
            If playerData(125) <= 99 Then
                Return playerData(125)
            Else
                Return playerData(125) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(125) <= 99 Then
                playerData(125) = CByte(value)
            Else
                playerData(125) = CByte(value + 128)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 126, the byte AMF_Offset names.
    ''' </summary>
    Public Property DribbleAcc() As Integer
        Get
            If playerData(126) <= 99 Then
                Return playerData(126)
            Else
                Return playerData(126) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(126) <= 99 Then
                playerData(126) = CByte(value)
            Else
                playerData(126) = CByte(value + 128)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte 127, the byte WF_Offset names.
    ''' </summary>
    Public Property DribbleSpeed() As Integer
        Get
            If playerData(127) <= 99 Then
                Return playerData(127)
            Else
                Return playerData(127) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(127) <= 99 Then
                playerData(127) = CByte(value)
            Else
                playerData(127) = CByte(value + 128)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 128, the byte SS_Offset names.
    ''' </summary>
    Public Property ShortPassAcc() As Integer
        Get
            If playerData(128) <= 99 Then
                Return playerData(128)
            Else
                Return playerData(128) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(128) <= 99 Then
                playerData(128) = CByte(value)
            Else
                playerData(128) = CByte(value + 128)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 129, the byte CF_Offset names.
    ''' </summary>
    Public Property ShortPassSpeed() As Integer
        Get
            If playerData(129) <= 99 Then
                Return playerData(129)
            Else
                Return playerData(129) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(129) <= 99 Then
                playerData(129) = CByte(value)
            Else
                playerData(129) = CByte(value + 128)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bytes 130 to 143 have no offset field above, but they use the same 0 to 99 value and 128
    ''' flag scheme.
    ''' </summary>
    Public Property LongPassAcc() As Integer
        Get
            If playerData(130) <= 99 Then
                Return playerData(130)
            Else
                Return playerData(130) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(130) <= 99 Then
                playerData(130) = CByte(value)
            Else
                playerData(130) = CByte(value + 128)
            End If
        End Set
    End Property
    Public Property LongPassSpeed() As Integer
        Get
            If playerData(131) <= 99 Then
                Return playerData(131)
            Else
                Return playerData(131) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(131) <= 99 Then
                playerData(131) = CByte(value)
            Else
                playerData(131) = CByte(value + 128)
            End If
        End Set
    End Property
    Public Property ShootAcc() As Integer
        Get
            If playerData(132) <= 99 Then
                Return playerData(132)
            Else
                Return playerData(132) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(132) <= 99 Then
                playerData(132) = CByte(value)
            Else
                playerData(132) = CByte(value + 128)
            End If
        End Set
    End Property
    Public Property ShootPower() As Integer
        Get
            If playerData(133) <= 99 Then
                Return playerData(133)
            Else
                Return playerData(133) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(133) <= 99 Then
                playerData(133) = CByte(value)
            Else
                playerData(133) = CByte(value + 128)
            End If
        End Set
    End Property
    Public Property ShootTechnique() As Integer
        Get
            If playerData(134) <= 99 Then
                Return playerData(134)
            Else
                Return playerData(134) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(134) <= 99 Then
                playerData(134) = CByte(value)
            Else
                playerData(134) = CByte(value + 128)
            End If
        End Set
    End Property
    Public Property FKAcc() As Integer
        Get
            If playerData(135) <= 99 Then
                Return playerData(135)
            Else
                Return playerData(135) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(135) <= 99 Then
                playerData(135) = CByte(value)
            Else
                playerData(135) = CByte(value + 128)
            End If
        End Set
    End Property
    Public Property Swerve() As Integer
        Get
            If playerData(136) <= 99 Then
                Return playerData(136)
            Else
                Return playerData(136) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(136) <= 99 Then
                playerData(136) = CByte(value)
            Else
                playerData(136) = CByte(value + 128)
            End If
        End Set
    End Property
    Public Property Header() As Integer
        Get
            If playerData(137) <= 99 Then
                Return playerData(137)
            Else
                Return playerData(137) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(137) <= 99 Then
                playerData(137) = CByte(value)
            Else
                playerData(137) = CByte(value + 128)
            End If
        End Set
    End Property
    Public Property Jump() As Integer
        Get
            If playerData(138) <= 99 Then
                Return playerData(138)
            Else
                Return playerData(138) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(138) <= 99 Then
                playerData(138) = CByte(value)
            Else
                playerData(138) = CByte(value + 128)
            End If
        End Set
    End Property
    Public Property TeamWork() As Integer
        Get
            If playerData(139) <= 99 Then
                Return playerData(139)
            Else
                Return playerData(139) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(139) <= 99 Then
                playerData(139) = CByte(value)
            Else
                playerData(139) = CByte(value + 128)
            End If
        End Set
    End Property
    Public Property Technique() As Integer
        Get
            If playerData(140) <= 99 Then
                Return playerData(140)
            Else
                Return playerData(140) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(140) <= 99 Then
                playerData(140) = CByte(value)
            Else
                playerData(140) = CByte(value + 128)
            End If
        End Set
    End Property
    Public Property Aggression() As Integer
        Get
            If playerData(141) <= 99 Then
                Return playerData(141)
            Else
                Return playerData(141) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(141) <= 99 Then
                playerData(141) = CByte(value)
            Else
                playerData(141) = CByte(value + 128)
            End If
        End Set
    End Property
    Public Property Mentality() As Integer
        Get
            If playerData(142) <= 99 Then
                Return playerData(142)
            Else
                Return playerData(142) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(142) <= 99 Then
                playerData(142) = CByte(value)
            Else
                playerData(142) = CByte(value + 128)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 143, the last in the run of ability bytes.
    ''' </summary>
    Public Property GKSkill() As Integer
        Get
            If playerData(143) <= 99 Then
                Return playerData(143)
            Else
                Return playerData(143) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(143) <= 99 Then
                playerData(143) = CByte(value)
            Else
                playerData(143) = CByte(value + 128)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 145 Mod 64 Mod 8 is just its low three bits, and the result is shifted up by one,
    ''' giving 1 to 8. Example: byte 45 has low bits 5 and reads as 6.
    ''' </summary>
    Public Property ConditionFitness() As Integer
        Get
            Dim sub1 = playerData(145) Mod 64
            Dim sub2 = sub1 Mod 8
            Return sub2 + 1
        End Get
        Set(ByVal value As Integer)
            Dim sub1 = playerData(145) Mod 64
            Dim sub2 = sub1 Mod 8
            ' Replaces the low three bits with value - 1. Values 1 to 8 leave the other bits of
            ' 145 as they were, and WeakFootAcc reads those bits.
            playerData(145) = CByte(playerData(145) - sub2 * 1 + (value - 1) * 1)
        End Set
    End Property
    ''' <summary>
    ''' Bits 3 to 5 of byte 145: (byte Mod 64) \ 8, plus one, giving 1 to 8. Example: byte 45 gives
    ''' 45 \ 8 = 5, so 6.
    ''' </summary>
    Public Property WeakFootAcc() As Integer
        Get
            Dim sub1 = playerData(145) Mod 64
            Dim sub2 = sub1 \ 8
            Return sub2 + 1
        End Get
        Set(ByVal value As Integer)
            Dim sub1 = playerData(145) Mod 64
            Dim sub2 = sub1 \ 8
            ' Subtracts the old three-bit group times 8 and adds the new one. With byte 45 and
            ' value 2 it writes 45 - 40 + 8 = 13, which leaves ConditionFitness at 6.
            playerData(145) = CByte(playerData(145) - sub2 * 8 + (value - 1) * 8)
        End Set
    End Property
    ''' <summary>
    ''' Uses the same layout on byte 144: bits 3 to 5, plus one. The top two bits of that byte are
    ''' the Injury grade, and the Mod 64 keeps them out of this value.
    ''' </summary>
    Public Property WeakFootFreq() As Integer
        Get
            Dim sub1 = playerData(144) Mod 64
            Dim sub2 = sub1 \ 8
            Return sub2 + 1
        End Get
        Set(ByVal value As Integer)
            Dim sub1 = playerData(144) Mod 64
            Dim sub2 = sub1 \ 8
            playerData(144) = CByte(playerData(144) - sub2 * 8 + (value - 1) * 8)
        End Set
    End Property

    ''' <summary>
    ''' The position flag counts as set when the byte is above 99. The ability properties use the
    ''' same test to decide whether to remove 128.
    ''' </summary>
    Public Property GK() As Boolean
        Get
            If playerData(118) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            ' Adds or removes 128 only when the flag state differs, so the ability value
            ' underneath is kept. Example: byte 75 set to True becomes 203, and Attack still reads
            ' 75.
            If value = True And playerData(118) <= 99 Then
                playerData(118) = CByte(playerData(118) + 128)
            ElseIf value = False And playerData(118) > 99 Then
                playerData(118) = CByte(playerData(118) - 128)
            End If
        End Set
    End Property
    ''' <summary>
    ''' CWP through SMF repeat this on bytes 119 to 125, each sharing its byte with one of Defence
    ''' through Agility.
    ''' </summary>
    Public Property CWP() As Boolean
        Get
            If playerData(119) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(119) <= 99 Then
                playerData(119) = CByte(playerData(119) + 128)
            ElseIf value = False And playerData(119) > 99 Then
                playerData(119) = CByte(playerData(119) - 128)
            End If
        End Set
    End Property
    Public Property CB() As Boolean
        Get
            If playerData(120) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(120) <= 99 Then
                playerData(120) = CByte(playerData(120) + 128)
            ElseIf value = False And playerData(120) > 99 Then
                playerData(120) = CByte(playerData(120) - 128)
            End If
        End Set
    End Property
    Public Property SB() As Boolean
        Get
            If playerData(121) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(121) <= 99 Then
                playerData(121) = CByte(playerData(121) + 128)
            ElseIf value = False And playerData(121) > 99 Then
                playerData(121) = CByte(playerData(121) - 128)
            End If
        End Set
    End Property
    Public Property DMF() As Boolean
        Get
            If playerData(122) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(122) <= 99 Then
                playerData(122) = CByte(playerData(122) + 128)
            ElseIf value = False And playerData(122) > 99 Then
                playerData(122) = CByte(playerData(122) - 128)
            End If
        End Set
    End Property
    Public Property WB() As Boolean
        Get
            If playerData(123) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(123) <= 99 Then
                playerData(123) = CByte(playerData(123) + 128)
            ElseIf value = False And playerData(123) > 99 Then
                playerData(123) = CByte(playerData(123) - 128)
            End If
        End Set
    End Property
    Public Property CMF() As Boolean
        Get
            If playerData(124) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(124) <= 99 Then
                playerData(124) = CByte(playerData(124) + 128)
            ElseIf value = False And playerData(124) > 99 Then
                playerData(124) = CByte(playerData(124) - 128)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 125, shared with Agility.
    ''' </summary>
    Public Property SMF() As Boolean
        Get
            If playerData(125) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(125) <= 99 Then
                playerData(125) = CByte(playerData(125) + 128)
            ElseIf value = False And playerData(125) > 99 Then
                playerData(125) = CByte(playerData(125) - 128)
            End If
        End Set
    End Property
#End Region

End Class

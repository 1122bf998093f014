Namespace Player

    ''' <summary>
    ''' One 168-byte player record of the PES 2008 option file, read through the groups the OF2008
    ''' import (PES2008_OF2.vb) reads. The record is laid out as the PES 2009 record
    ''' (PES2009Lib.Player09) from its name field on, 48 bytes earlier: the import reads the
    ''' face/hair activation byte as byte 111, which Player09 reads at 159. Each offset below is the
    ''' Player09 offset minus 48, with the same bit packing; the Player09 offset is given in
    ''' brackets. Where neither the tree nor Player09 gives an offset, the comment says so.
    ''' </summary>
    Public Class Player

        Private ReadOnly d As Byte()

        ''' <summary>
        ''' With shareData True the groups read the caller's array itself, as Player09.PlayerByte
        ''' keeps it, so they see later changes to it; with False they read a copy.
        ''' </summary>
        Public Sub New(ByVal data As Byte(), ByVal shareData As Boolean)
            If shareData Then d = data Else d = CType(data.Clone(), Byte())
            PlayerName = New NameGroup(d)
            BasicSettings = New BasicGroup(d)
            Physique = New PhysiqueGroup(d)
            Motion = New MotionGroup(d)
            Position = New PositionGroup(d)
            Ability = New AbilityGroup(d)
            SpecialAbilities = New SpecialGroup(d)
            Accessories = New AccessoriesGroup(d)
            Appearance = New AppearanceGroup(d)
        End Sub

        Public ReadOnly Property PlayerName As NameGroup
        Public ReadOnly Property BasicSettings As BasicGroup
        Public ReadOnly Property Physique As PhysiqueGroup
        Public ReadOnly Property Motion As MotionGroup
        Public ReadOnly Property Position As PositionGroup
        Public ReadOnly Property Ability As AbilityGroup
        Public ReadOnly Property SpecialAbilities As SpecialGroup
        Public ReadOnly Property Accessories As AccessoriesGroup
        Public ReadOnly Property Appearance As AppearanceGroup

        ''' <summary>
        ''' A rating byte keeps its value in the low seven bits and a position or skill flag in bit
        ''' 7; like Player09, a byte above 99 is taken as flagged.
        ''' </summary>
        Private Shared Function Rating(ByVal b As Byte) As Integer
            If b <= 99 Then Return b
            Return b - 128
        End Function

        Private Shared Function Flag(ByVal b As Byte) As Boolean
            Return b > 99
        End Function

        ''' <summary>Bits 5-7 plus one, 1..8, as the colours of Player09.</summary>
        Private Shared Function Colour(ByVal b As Byte) As Integer
            Return b \ 32 + 1
        End Function

        Public Class Group
            Protected ReadOnly d As Byte()
            Friend Sub New(ByVal data As Byte())
                d = data
            End Sub
        End Class

        Public Class NameGroup
            Inherits Group
            Friend Sub New(ByVal data As Byte())
                MyBase.New(data)
            End Sub

            ''' <summary>
            ''' Bytes 0-1, unsigned: the two bytes before the name. Player09 has its ID before its
            ''' names too (at 0, four bytes); the tree gives no 2008 offset.
            ''' </summary>
            Public ReadOnly Property LongIndex As Integer
                Get
                    Return BitConverter.ToUInt16(d, 0)
                End Get
            End Property

            ''' <summary>46 bytes of UTF-8 at 2 [&amp;H32], up to the first NUL.</summary>
            Public ReadOnly Property Name As String
                Get
                    Return System.Text.Encoding.UTF8.GetString(d, 2, 46).Split(Chr(0))(0)
                End Get
            End Property

            ''' <summary>16 bytes at 48 [&amp;H60], up to the first NUL, spaces trimmed.</summary>
            Public ReadOnly Property Shirts As String
                Get
                    Return System.Text.Encoding.UTF8.GetString(d, 48, 16).Split(Chr(0))(0).Trim(" "c)
                End Get
            End Property

            ''' <summary>The commentary (call name) number, signed 16 bits at 64 [&amp;H70].</summary>
            Public ReadOnly Property Commentary As Integer
                Get
                    Return BitConverter.ToInt16(d, 64)
                End Get
            End Property

            ''' <summary>Byte 66 [114] holds the spacing minus one.</summary>
            Public ReadOnly Property Spacing As Integer
                Get
                    Return d(66) + 1
                End Get
            End Property

            ''' <summary>The ID ranges of Player09.PlayedType applied to LongIndex.</summary>
            Public ReadOnly Property PlayerType As String
                Get
                    Select Case LongIndex
                        Case 0
                            Return "Disabled"
                        Case 1 To 49999
                            Return "Default"
                        Case 50000 To 52474
                            Return "ML Young"
                        Case 52475 To 52888
                            Return "Extended1"
                    End Select
                    Return ""
                End Get
            End Property
        End Class

        Public Class BasicGroup
            Inherits Group
            Friend Sub New(ByVal data As Byte())
                MyBase.New(data)
            End Sub

            ''' <summary>Byte 166 [214] holds the age minus 15.</summary>
            Public ReadOnly Property Age As Integer
                Get
                    Return d(166) + 15
                End Get
            End Property

            ''' <summary>Byte 102 [150], whole.</summary>
            Public ReadOnly Property GrowthType As Integer
                Get
                    Return d(102)
                End Get
            End Property

            ''' <summary>Top two bits of byte 96 [144]: 0 C, 1 B, 2 A, 3 C.</summary>
            Public ReadOnly Property Injury As String
                Get
                    Select Case d(96) \ 64
                        Case 1
                            Return "B"
                        Case 2
                            Return "A"
                    End Select
                    Return "C"
                End Get
            End Property

            ''' <summary>
            ''' Bytes 164-165 [212] unsigned. Up to &amp;H160F the whole value; above it the low 13
            ''' bits when they exceed &amp;H1028, else the low 12 bits (Player09's reading).
            ''' </summary>
            Public ReadOnly Property Nationality As Integer
                Get
                    Dim value As Integer = BitConverter.ToUInt16(d, 164)
                    If value <= &H160F Then Return value
                    If value Mod &H2000 > &H1028 Then Return value Mod &H2000
                    Return value Mod &H1000
                End Get
            End Property

            ''' <summary>Bit 0 of byte 68 [116]: set is Left.</summary>
            Public ReadOnly Property StrongerFoot As String
                Get
                    If d(68) Mod 2 = 1 Then Return "Left"
                    Return "Right"
                End Get
            End Property
        End Class

        Public Class PhysiqueGroup
            Inherits Group
            Friend Sub New(ByVal data As Byte())
                MyBase.New(data)
            End Sub

            ''' <summary>Byte 108 [156]: up to &amp;H39 the height is byte + 148, above it bit 6 is a flag.</summary>
            Public ReadOnly Property Height As Integer
                Get
                    If d(108) <= &H39 Then Return d(108) + &H94
                    Return d(108) + &H94 - &H40
                End Get
            End Property

            ''' <summary>Low seven bits of byte 109 [157].</summary>
            Public ReadOnly Property Weight As Integer
                Get
                    Return d(109) Mod 128
                End Get
            End Property

            ''' <summary>
            ''' The body shape values are in neither the tree's 2008 code nor Player09. They are
            ''' read as the PES 2011 record keeps them (Player11: signed 4-bit values, raw 9-15 is
            ''' -7..-1, 8 reads 0), two a byte, low nibble first, in the order below, from byte 122
            ''' on: the start of the 16 bytes (Player09 170-185) that no Player09 field reads.
            ''' </summary>
            Private Function Body(ByVal index As Integer) As Integer
                Dim b As Integer = d(122 + index \ 2)
                If index Mod 2 = 0 Then b = b Mod 16 Else b = b \ 16
                If b <= 7 Then Return b
                If b = 8 Then Return 0
                Return b - 16
            End Function

            Public ReadOnly Property NeckLength As Integer
                Get
                    Return Body(0)
                End Get
            End Property
            Public ReadOnly Property NeckWidth As Integer
                Get
                    Return Body(1)
                End Get
            End Property
            Public ReadOnly Property ShoulderHeight As Integer
                Get
                    Return Body(2)
                End Get
            End Property
            Public ReadOnly Property ShoulderWidth As Integer
                Get
                    Return Body(3)
                End Get
            End Property
            Public ReadOnly Property Chest As Integer
                Get
                    Return Body(4)
                End Get
            End Property
            Public ReadOnly Property Waist As Integer
                Get
                    Return Body(5)
                End Get
            End Property
            Public ReadOnly Property Arm As Integer
                Get
                    Return Body(6)
                End Get
            End Property
            Public ReadOnly Property LegCircumference As Integer
                Get
                    Return Body(7)
                End Get
            End Property
            Public ReadOnly Property Calf As Integer
                Get
                    Return Body(8)
                End Get
            End Property
            Public ReadOnly Property LegLength As Integer
                Get
                    Return Body(9)
                End Get
            End Property
            Public ReadOnly Property HeadLength As Integer
                Get
                    Return Body(10)
                End Get
            End Property
            Public ReadOnly Property HeadWidth As Integer
                Get
                    Return Body(11)
                End Get
            End Property
            Public ReadOnly Property HeadDepth As Integer
                Get
                    Return Body(12)
                End Get
            End Property
        End Class

        Public Class MotionGroup
            Inherits Group
            Friend Sub New(ByVal data As Byte())
                MyBase.New(data)
            End Sub

            ''' <summary>Bits 0-1 of byte 69 [117] plus one.</summary>
            Public ReadOnly Property Dribble As Integer
                Get
                    Return d(69) Mod 4 + 1
                End Get
            End Property

            ''' <summary>Bits 1-4 of byte 68 [116] plus one.</summary>
            Public ReadOnly Property FK As Integer
                Get
                    Return (d(68) Mod 32) \ 2 + 1
                End Get
            End Property

            ''' <summary>Bits 5-7 of byte 68 [116] plus one.</summary>
            Public ReadOnly Property PK As Integer
                Get
                    Return d(68) \ 32 + 1
                End Get
            End Property

            ''' <summary>Bits 2-3 of byte 69 [117] plus one.</summary>
            Public ReadOnly Property DK As Integer
                Get
                    Return (d(69) Mod 16) \ 4 + 1
                End Get
            End Property

            ''' <summary>Byte 99 [147]: up to &amp;H47 the number, above it bit 7 is set on top.</summary>
            Public ReadOnly Property Goal1 As Integer
                Get
                    If d(99) <= &H47 Then Return d(99)
                    Return d(99) - 128
                End Get
            End Property

            ''' <summary>Byte 100 [148], packed as Goal1; bit 7 is LongThrow.</summary>
            Public ReadOnly Property Goal2 As Integer
                Get
                    If d(100) <= &H47 Then Return d(100)
                    Return d(100) - 128
                End Get
            End Property

            ''' <summary>Either of the top two bits of byte 101 [149].</summary>
            Public ReadOnly Property FlipFlap As Boolean
                Get
                    Return d(101) \ 64 > 0
                End Get
            End Property

            ''' <summary>Either of the top two bits of byte 103 [151].</summary>
            Public ReadOnly Property CRonaldoDribble As Boolean
                Get
                    Return d(103) \ 64 > 0
                End Get
            End Property
        End Class

        ''' <summary>Position flags: bit 7 of the rating bytes 70-81 [118-129].</summary>
        Public Class PositionGroup
            Inherits Group
            Friend Sub New(ByVal data As Byte())
                MyBase.New(data)
            End Sub

            Public ReadOnly Property GK As Boolean
                Get
                    Return Flag(d(70))
                End Get
            End Property
            Public ReadOnly Property SW As Boolean
                Get
                    Return Flag(d(71))
                End Get
            End Property
            Public ReadOnly Property CB As Boolean
                Get
                    Return Flag(d(72))
                End Get
            End Property
            Public ReadOnly Property SB As Boolean
                Get
                    Return Flag(d(73))
                End Get
            End Property
            Public ReadOnly Property DM As Boolean
                Get
                    Return Flag(d(74))
                End Get
            End Property
            Public ReadOnly Property WB As Boolean
                Get
                    Return Flag(d(75))
                End Get
            End Property
            Public ReadOnly Property CM As Boolean
                Get
                    Return Flag(d(76))
                End Get
            End Property
            Public ReadOnly Property SM As Boolean
                Get
                    Return Flag(d(77))
                End Get
            End Property
            Public ReadOnly Property AM As Boolean
                Get
                    Return Flag(d(78))
                End Get
            End Property
            Public ReadOnly Property WF As Boolean
                Get
                    Return Flag(d(79))
                End Get
            End Property
            Public ReadOnly Property SS As Boolean
                Get
                    Return Flag(d(80))
                End Get
            End Property
            Public ReadOnly Property CF As Boolean
                Get
                    Return Flag(d(81))
                End Get
            End Property

            ''' <summary>Upper nibble of byte 69 [117]; codes 1 and 13-15 read as GK.</summary>
            Public ReadOnly Property Registered As String
                Get
                    Dim names() As String = {"GK", "GK", "SWP", "CB", "SB", "DMF", "WB", "CMF", "SMF", "AMF", "WF", "SS", "CF"}
                    Dim code As Integer = d(69) \ 16
                    If code < names.Length Then Return names(code)
                    Return "GK"
                End Get
            End Property

            ''' <summary>
            ''' Top two bits of byte 97 [145], relative to the stronger foot (bit 0 of byte 68): 0
            ''' its side, 1 the other side, 2 Both, 3 Nothing.
            ''' </summary>
            Public ReadOnly Property FavoriteSide As String
                Get
                    Dim left As Boolean = d(68) Mod 2 = 1
                    Select Case d(97) \ 64
                        Case 0
                            Return If(left, "Left", "Right")
                        Case 1
                            Return If(left, "Right", "Left")
                        Case 2
                            Return "Both"
                    End Select
                    Return "Nothing"
                End Get
            End Property
        End Class

        ''' <summary>Ratings: low seven bits of bytes 70-95 [118-143]; the last three share bytes 96-97.</summary>
        Public Class AbilityGroup
            Inherits Group
            Friend Sub New(ByVal data As Byte())
                MyBase.New(data)
            End Sub

            Public ReadOnly Property Attack As Integer
                Get
                    Return Rating(d(70))
                End Get
            End Property
            Public ReadOnly Property Defense As Integer
                Get
                    Return Rating(d(71))
                End Get
            End Property
            Public ReadOnly Property Body As Integer
                Get
                    Return Rating(d(72))
                End Get
            End Property
            Public ReadOnly Property Stamina As Integer
                Get
                    Return Rating(d(73))
                End Get
            End Property
            Public ReadOnly Property TopSpeed As Integer
                Get
                    Return Rating(d(74))
                End Get
            End Property
            Public ReadOnly Property Acceleration As Integer
                Get
                    Return Rating(d(75))
                End Get
            End Property
            Public ReadOnly Property Response As Integer
                Get
                    Return Rating(d(76))
                End Get
            End Property
            Public ReadOnly Property Agility As Integer
                Get
                    Return Rating(d(77))
                End Get
            End Property
            Public ReadOnly Property DribbleAcc As Integer
                Get
                    Return Rating(d(78))
                End Get
            End Property
            Public ReadOnly Property DribbleSpeed As Integer
                Get
                    Return Rating(d(79))
                End Get
            End Property
            Public ReadOnly Property ShortPassAcc As Integer
                Get
                    Return Rating(d(80))
                End Get
            End Property
            Public ReadOnly Property ShortPassSpd As Integer
                Get
                    Return Rating(d(81))
                End Get
            End Property
            Public ReadOnly Property LongPassAcc As Integer
                Get
                    Return Rating(d(82))
                End Get
            End Property
            Public ReadOnly Property LongPassSpd As Integer
                Get
                    Return Rating(d(83))
                End Get
            End Property
            Public ReadOnly Property ShotAcc As Integer
                Get
                    Return Rating(d(84))
                End Get
            End Property
            Public ReadOnly Property ShotPower As Integer
                Get
                    Return Rating(d(85))
                End Get
            End Property
            Public ReadOnly Property ShotTech As Integer
                Get
                    Return Rating(d(86))
                End Get
            End Property
            Public ReadOnly Property FKAcc As Integer
                Get
                    Return Rating(d(87))
                End Get
            End Property
            Public ReadOnly Property Swerve As Integer
                Get
                    Return Rating(d(88))
                End Get
            End Property
            Public ReadOnly Property Header As Integer
                Get
                    Return Rating(d(89))
                End Get
            End Property
            Public ReadOnly Property Jump As Integer
                Get
                    Return Rating(d(90))
                End Get
            End Property
            Public ReadOnly Property Teamwork As Integer
                Get
                    Return Rating(d(91))
                End Get
            End Property
            Public ReadOnly Property Technique As Integer
                Get
                    Return Rating(d(92))
                End Get
            End Property
            Public ReadOnly Property Aggression As Integer
                Get
                    Return Rating(d(93))
                End Get
            End Property
            Public ReadOnly Property Mentality As Integer
                Get
                    Return Rating(d(94))
                End Get
            End Property
            Public ReadOnly Property GKSkill As Integer
                Get
                    Return Rating(d(95))
                End Get
            End Property

            ''' <summary>Bits 0-2 of byte 97 [145] plus one.</summary>
            Public ReadOnly Property Condition As Integer
                Get
                    Return d(97) Mod 8 + 1
                End Get
            End Property

            ''' <summary>Bits 3-5 of byte 97 [145] plus one.</summary>
            Public ReadOnly Property WeakFootAccurancy As Integer
                Get
                    Return (d(97) Mod 64) \ 8 + 1
                End Get
            End Property

            ''' <summary>Bits 3-5 of byte 96 [144] plus one.</summary>
            Public ReadOnly Property WeakFootFreq As Integer
                Get
                    Return (d(96) Mod 64) \ 8 + 1
                End Get
            End Property
        End Class

        ''' <summary>
        ''' Skill flags: bit 7 of the rating bytes 82-95 [130-143], the eight bits of byte 98 [146],
        ''' and LongThrow in byte 100 [148].
        ''' </summary>
        Public Class SpecialGroup
            Inherits Group
            Friend Sub New(ByVal data As Byte())
                MyBase.New(data)
            End Sub

            Private Function Bit98(ByVal bit As Integer) As Boolean
                Return (d(98) >> bit) Mod 2 = 1
            End Function

            Public ReadOnly Property Penalties As Boolean
                Get
                    Return Flag(d(82))
                End Get
            End Property
            Public ReadOnly Property Centre As Boolean
                Get
                    Return Flag(d(83))
                End Get
            End Property
            Public ReadOnly Property Dribbling As Boolean
                Get
                    Return Flag(d(84))
                End Get
            End Property
            Public ReadOnly Property TacticalDribbling As Boolean
                Get
                    Return Flag(d(85))
                End Get
            End Property
            Public ReadOnly Property Position As Boolean
                Get
                    Return Flag(d(86))
                End Get
            End Property
            Public ReadOnly Property Reaction As Boolean
                Get
                    Return Flag(d(87))
                End Get
            End Property
            Public ReadOnly Property Playmaking As Boolean
                Get
                    Return Flag(d(88))
                End Get
            End Property
            Public ReadOnly Property Passing As Boolean
                Get
                    Return Flag(d(89))
                End Get
            End Property
            Public ReadOnly Property Scoring As Boolean
                Get
                    Return Flag(d(90))
                End Get
            End Property
            Public ReadOnly Property Scoring1on1 As Boolean
                Get
                    Return Flag(d(91))
                End Get
            End Property
            Public ReadOnly Property PostPlayer As Boolean
                Get
                    Return Flag(d(92))
                End Get
            End Property
            Public ReadOnly Property DFPositioning As Boolean
                Get
                    Return Flag(d(93))
                End Get
            End Property
            Public ReadOnly Property LongShooting As Boolean
                Get
                    Return Flag(d(94))
                End Get
            End Property
            Public ReadOnly Property Side As Boolean
                Get
                    Return Flag(d(95))
                End Get
            End Property
            Public ReadOnly Property OneTouchPass As Boolean
                Get
                    Return Bit98(0)
                End Get
            End Property
            Public ReadOnly Property Outside As Boolean
                Get
                    Return Bit98(1)
                End Get
            End Property
            Public ReadOnly Property Marking As Boolean
                Get
                    Return Bit98(2)
                End Get
            End Property
            Public ReadOnly Property SlideTackle As Boolean
                Get
                    Return Bit98(3)
                End Get
            End Property
            Public ReadOnly Property Covering As Boolean
                Get
                    Return Bit98(4)
                End Get
            End Property
            Public ReadOnly Property DFControl As Boolean
                Get
                    Return Bit98(5)
                End Get
            End Property
            Public ReadOnly Property PenaltyStopper As Boolean
                Get
                    Return Bit98(6)
                End Get
            End Property
            Public ReadOnly Property Stopper1on1 As Boolean
                Get
                    Return Bit98(7)
                End Get
            End Property

            ''' <summary>Byte 100 [148] above &amp;H47, as Player09 reads it.</summary>
            Public ReadOnly Property LongThrow As Boolean
                Get
                    Return d(100) > &H47
                End Get
            End Property
        End Class

        Public Class AccessoriesGroup
            Inherits Group
            Friend Sub New(ByVal data As Byte())
                MyBase.New(data)
            End Sub

            ''' <summary>Bits 5-7 of byte 152 [200], plus 8 when the low nibble of byte 153 [201] is set.</summary>
            Public ReadOnly Property Boot As Integer
                Get
                    If d(153) Mod 16 = 0 Then Return d(152) \ 32
                    Return d(152) \ 32 + 8
                End Get
            End Property

            ''' <summary>Bit 7 of byte 116 [164].</summary>
            Public ReadOnly Property Gloves As Boolean
                Get
                    Return d(116) >= 128
                End Get
            End Property

            ''' <summary>Bit 7 of byte 145 [193]; its colour in byte 139 [187].</summary>
            Public ReadOnly Property FriendshipBraceletRight As Boolean
                Get
                    Return d(145) >= 128
                End Get
            End Property
            Public ReadOnly Property FriendshipBraceletRightColour As Integer
                Get
                    Return Colour(d(139))
                End Get
            End Property

            ''' <summary>Bit 7 of byte 147 [195]; its colour in byte 148 [196].</summary>
            Public ReadOnly Property FriendshipBraceletLeft As Boolean
                Get
                    Return d(147) >= 128
                End Get
            End Property
            Public ReadOnly Property FriendshipBraceletLeftColour As Integer
                Get
                    Return Colour(d(148))
                End Get
            End Property

            ''' <summary>Bit 7 of byte 141 [189]; its colour in byte 121 [169].</summary>
            Public ReadOnly Property WristbandRight As Boolean
                Get
                    Return d(141) >= 128
                End Get
            End Property
            Public ReadOnly Property WristbandRightColour As Integer
                Get
                    Return Colour(d(121))
                End Get
            End Property

            ''' <summary>Bit 7 of byte 143 [191]; its colour in byte 138 [186].</summary>
            Public ReadOnly Property WristbandLeft As Boolean
                Get
                    Return d(143) >= 128
                End Get
            End Property
            Public ReadOnly Property WristbandLeftColour As Integer
                Get
                    Return Colour(d(138))
                End Get
            End Property

            ''' <summary>Bit 0 of byte 120 [168]; its colour in byte 117 [165].</summary>
            Public ReadOnly Property UnderShorts As Boolean
                Get
                    Return d(120) Mod 2 = 1
                End Get
            End Property
            Public ReadOnly Property UnderShortsColour As Integer
                Get
                    Return Colour(d(117))
                End Get
            End Property

            ''' <summary>Bit 7 of byte 111 [159], the activation byte.</summary>
            Public ReadOnly Property Tape As Boolean
                Get
                    Return d(111) >= 128
                End Get
            End Property

            ''' <summary>Bit 5 of byte 161 [209].</summary>
            Public ReadOnly Property UniformSock As Integer
                Get
                    Return (d(161) Mod 64) \ 32
                End Get
            End Property

            ''' <summary>Bits 1-2 of byte 120 [168].</summary>
            Public ReadOnly Property UniformSleeves As Integer
                Get
                    Return (d(120) Mod 8) \ 2
                End Get
            End Property
        End Class

        ''' <summary>
        ''' Face and hair. The face mode comes from the activation byte 111 [159] (bit 7 is Tape) and
        ''' the mode byte 163 [211], with Player09's table.
        ''' </summary>
        Public Class AppearanceGroup
            Inherits Group
            Friend Sub New(ByVal data As Byte())
                MyBase.New(data)
                Base = New BaseGroup(data)
            End Sub

            Public ReadOnly Property Base As BaseGroup

            ''' <summary>Low 11 bits of bytes 112-113 [160].</summary>
            Public ReadOnly Property HairSlot As Integer
                Get
                    Return BitConverter.ToUInt16(d, 112) Mod 2048
                End Get
            End Property

            ''' <summary>Low 11 bits of bytes 114-115 [162].</summary>
            Public ReadOnly Property FaceSlot As Integer
                Get
                    Return BitConverter.ToUInt16(d, 114) Mod 2048
                End Get
            End Property

            ''' <summary>Activation without the Tape bit, when the mode byte is below &amp;H20.</summary>
            Private Function Activation(ByVal first As Integer) As Boolean
                Dim a As Integer = d(111) Mod 128
                Return d(163) < &H20 AndAlso a >= first AndAlso a <= first + 7
            End Function

            ''' <summary>Special face with linked hair (&amp;H51-&amp;H58) or scan (&amp;H61-&amp;H68).</summary>
            Public ReadOnly Property hasLinkedHair As Boolean
                Get
                    Return Activation(&H51) OrElse Activation(&H61)
                End Get
            End Property

            ''' <summary>Special face (&amp;H11-&amp;H18, or &amp;H51-&amp;H58 with linked hair).</summary>
            Public ReadOnly Property hasLinkedFace As Boolean
                Get
                    Return Activation(&H11) OrElse Activation(&H51)
                End Get
            End Property

            Public ReadOnly Property FaceMode As String
                Get
                    If hasLinkedFace Then Return "Special"
                    If d(163) = &H80 Then Return "Build"
                    If Activation(&H21) OrElse Activation(&H61) Then Return "Scan"
                    Return "Default"
                End Get
            End Property
        End Class

        Public Class BaseGroup
            Inherits Group
            Friend Sub New(ByVal data As Byte())
                MyBase.New(data)
            End Sub

            ''' <summary>Bits 5-7 of byte 160 [208] plus one.</summary>
            Public ReadOnly Property SkinColor As Integer
                Get
                    Return Colour(d(160))
                End Get
            End Property
        End Class

    End Class

End Namespace

''' <summary>
''' Wraps one team's formation record as a byte array and exposes each setting as an integer
''' property that reads or writes a fixed offset in that array. A caller first hands the record in
''' through TeamByte. Every other property then works directly on that same array, so changes land
''' in the caller's buffer rather than in a copy kept by the class. Most fields are a single raw
''' byte, and the team number spans two bytes. The seven tactic sliders from offset 56 are stored as
''' five times their value. Some offsets are shared, so a write through one property can change what
''' another reads.
''' </summary>
Public Class Formation13_DB

#Region "Constructor"

    Public Sub New()
    End Sub

#End Region

#Region "Attributes"

    ''' <summary>
    ''' Starts as a zero-length array, so any property read or write before TeamByte supplies a
    ''' record throws. The single-byte properties raise IndexOutOfRangeException, and IDTeam gets an
    ''' argument exception from BitConverter. The record must be at least 110 bytes long, because
    ''' the last Y coordinate sits at offset 90 + 19 = 109.
    ''' </summary>
    Public formationData() As Byte = New Byte(-1) {}

#Region "Offsets"

    ''' <summary>
    ''' Two-byte team number at offsets 0 and 1. TeamID and IDActiv each read one of those same
    ''' bytes on its own.
    ''' </summary>
    Private Offset_Team_ID As Integer = &H0
    Private Offset_IDActiv As Integer

    ''' <summary>
    ''' Seven consecutive set-piece and captain bytes at offsets 2 through 8, used by FKL through
    ''' Capitaine.
    ''' </summary>
    Private Offset_Takers As Integer = &H2
    ''' <summary>
    ''' Four strategy bytes at offsets 24 to 27. The first of them is also the byte Preset_Tactics_1
    ''' uses.
    ''' </summary>
    Private Offset_Strategy As Integer = &H18

    ''' <summary>
    ''' Eleven position-index bytes at offsets 79 to 89, ending just before the coordinate block at
    ''' 90.
    ''' </summary>
    Private Offset_Players_Position_PT1 As Integer = &H4F '79

    ''' <summary>
    ''' Twenty coordinate bytes: X values for players 2 to 11 at 90 to 99, then the matching Y
    ''' values at 100 to 109. Each player's Y is therefore ten bytes after its X.
    ''' </summary>
    Private Offset_Players_PositionXY_PT1 As Integer = &H5A '90

    ''' <summary>
    ''' Equal to Offset_Strategy, so Preset_Tactics_1 and ModifierPlanJeuB share byte 24 and a write
    ''' through either changes what the other returns.
    ''' </summary>
    Private Offset_Preset_Tactics_PT1 As Integer = &H18

    ''' <summary>
    ''' Seven scaled tactic bytes at offsets 56 to 62, used by Player_Support_PT1 through
    ''' Compactness_PT1.
    ''' </summary>
    Private Offset_Tactics_PT1 As Integer = &H38 '56

#End Region

#End Region

#Region "Properties"

#Region "PES13_DB MASTER"

    '=========================================================================================
    '========================== PES13_DB MASTER ==============================================
    '=========================================================================================

    ''' <summary>
    ''' Formation data for a team
    ''' </summary>
    Public WriteOnly Property TeamByte() As Byte()
        Set(ByVal value As Byte())
            ' Stores the caller's array reference without copying, so later property writes modify
            ' that array directly and the caller sees them with no separate save step. Assigning
            ' another array switches the object to a different record.
            formationData = value
        End Set
    End Property

    '=========================================================================================
    '========================== PES13_DB MASTER ==============================================
    '=========================================================================================

    ''' <summary>
    ''' Team ID number
    ''' </summary>
    ''' <remarks>España : 001, Real Madrid : 012, Barcelona : 008</remarks>
    Public Property IDTeam() As Integer
        Get
            ' Reads bytes 0 and 1 as an unsigned 16-bit number in the machine's byte order. On a
            ' little-endian platform the result is byte 0 plus 256 times byte 1, and byte 1 is the
            ' one IDActiv exposes. For example, with byte 0 = 12 and byte 1 = 2 this returns 12 +
            ' 2 * 256 = 524, not 12.
            Dim ret As Integer = BitConverter.ToUInt16(formationData, Offset_Team_ID)

            Return ret
        End Get
        Set(ByVal value As Integer)

            ' GetBytes on an Integer yields four bytes, and only the first two are copied. On a
            ' little-endian platform that keeps the low 16 bits, so 70000 is stored as 4464, and
            ' the high byte overwrites IDActiv. Negative values are not rejected and wrap the same
            ' way: -1 reads back as 65535.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, formationData, Offset_Team_ID, 2)

        End Set
    End Property

    Public Property TeamID() As Integer
        Get
            ' Reads only byte 0, the low byte of IDTeam on little-endian platforms. After IDTeam =
            ' 300 (0x012C), this returns 44 (0x2C).
            Return formationData(0)
        End Get
        Set(ByVal value As Integer)
            ' Writes only byte 0 and leaves byte 1 unchanged. Values outside 0 to 255 make CByte
            ' throw an OverflowException under default integer overflow checking.
            formationData(0) = CByte(value)
        End Set
    End Property
    ''' <summary>
    ''' IDActiv indique quelle formation est active et possède tous les joueurs (01, 02, 03, 11, 12).
    ''' </summary>
    Public Property IDActiv() As Integer
        Get
            ' Byte 1 doubles as the high byte of IDTeam. Setting IDTeam afterwards overwrites this
            ' value, and raising this value by one raises IDTeam by 256.
            Return formationData(&H1)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Individuels Preteurs
    ''' </summary>
    Public Property FKL() As Integer
        Get
            ' Each taker and captain property returns the raw byte at Offset_Takers plus a fixed
            ' step, from 0 for FKL up to 6 for Capitaine, with no range check or scaling.
            Return formationData(Offset_Takers)
        End Get
        Set(ByVal value As Integer)
            ' Like every single-byte setter in the class, CByte accepts only 0 to 255. Anything
            ' else raises an OverflowException before the array is touched.
            formationData(Offset_Takers) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Second preteur coup franc
    ''' </summary>
    Public Property FKS() As Integer
        Get
            Return formationData(Offset_Takers + 1)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Takers + 1) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes offset 4, between FKS at 3 and CKL at 5.
    ''' </summary>
    Public Property FK2() As Integer
        Get
            Return formationData(Offset_Takers + 2)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Takers + 2) = CByte(value)
        End Set
    End Property
    ''' <summary>
    ''' Solo corner Preteurs
    ''' </summary>
    Public Property CKL() As Integer
        Get
            Return formationData(Offset_Takers + 3)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Takers + 3) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' CKR
    ''' </summary>
    Public Property CKR() As Integer
        Get
            ' Offset 6, directly after CKL.
            Return formationData(Offset_Takers + 4)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Takers + 4) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Penalty Preteurs 
    ''' </summary>
    Public Property Penalties() As Integer
        Get
            ' Offset 7.
            Return formationData(Offset_Takers + 5)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Takers + 5) = CByte(value)
        End Set
    End Property
    ''' <summary>
    ''' Capitaine
    ''' </summary>
    Public Property Capitaine() As Integer
        Get
            ' Offset 8, the last byte of the taker block; the next block used by these properties
            ' starts at 24.
            Return formationData(Offset_Takers + 6)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Takers + 6) = CByte(value)
        End Set
    End Property


    ''' <summary>
    ''' PlayerStrategy X0x0x0x0x1x0x0x0x0x0x0x0002XXXX XXXXXXXXXXXXXXXXXXXXXXXX XXXXXXXX XXXXXXXX XXXXXXXX XXXXXXXX
    ''' </summary>
    ''' <remarks>Value for PlayerStrategy 1</remarks>
    Public Property ModifierPlanJeuB() As Integer
        Get
            ' Offset 24, the same byte Preset_Tactics_1 reads, so both properties always return
            ' the same number.
            Return formationData(Offset_Strategy)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Strategy) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' ModifierPlanJeuA, Y and X follow at offsets 25, 26 and 27 in that order. Y is stored before
    ''' X here, unlike the coordinate properties further down.
    ''' </summary>
    Public Property ModifierPlanJeuA() As Integer
        Get
            Return formationData(Offset_Strategy + 1)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Strategy + 1) = CByte(value)
        End Set
    End Property
    Public Property ModifierPlanJeuY() As Integer
        Get
            Return formationData(Offset_Strategy + 2)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Strategy + 2) = CByte(value)
        End Set
    End Property
    Public Property ModifierPlanJeuX() As Integer
        Get
            Return formationData(Offset_Strategy + 3)
        End Get
        Set(ByVal value As Integer)
            formationData(Offset_Strategy + 3) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Parametrage 1 Predeterminer Tactique
    ''' </summary>
    ''' <remarks>Value for PresetTactic 1 </remarks>
    Public Property Preset_Tactics_1() As Integer
        Get
            ' Same byte as ModifierPlanJeuB, because Offset_Preset_Tactics_PT1 equals
            ' Offset_Strategy. It is stored unscaled, unlike the tactic sliders that follow.
            Return Me.formationData(Offset_Preset_Tactics_PT1)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Preset_Tactics_PT1) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Support Joueur  1 Predeterminer Tactique
    ''' </summary>
    ''' <value>5 pour le milieu de terrain, 3 pour les DF, les MD, les FW</value>
    ''' <remarks>Value for player support in the tactic 1 </remarks>
    Public Property Player_Support_PT1() As Integer
        Get
            ' Stored bytes hold five times the slider value, so the getter uses integer division
            ' and drops any remainder. A stored 17 reads as 3, and writing that 3 back stores 15,
            ' not 17.
            Return Me.formationData(Offset_Tactics_PT1) \ 5
        End Get
        Set(ByVal value As Integer)
            ' Multiplies before CByte, so only values 0 to 51 fit in a byte. Setting 52 gives 260,
            ' which throws an OverflowException before anything is written.
            Me.formationData(Offset_Tactics_PT1) = CByte(value * 5)
        End Set
    End Property

    ''' <summary>
    ''' Range control 1 Predeterminer Tactique
    ''' </summary>
    ''' <remarks>Value for control range player in the tactic 1 </remarks>
    Public Property Support_Range_PT1() As Integer
        Get
            ' Offset 57, with the same times-five scaling and 0 to 51 input range as
            ' Player_Support_PT1.
            Return Me.formationData(Offset_Tactics_PT1 + 1) \ 5
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Tactics_PT1 + 1) = CByte(value * 5)
        End Set
    End Property
    ''' <summary>
    ''' Position Switch 1 Predeterminer Tactique
    ''' </summary>
    ''' <remarks>Value for position switch in the tactic 1 </remarks>
    Public Property Position_Switch_PT1() As Integer
        Get
            ' Offset 58, scaled by five.
            Return Me.formationData(Offset_Tactics_PT1 + 2) \ 5
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Tactics_PT1 + 2) = CByte(value * 5)
        End Set
    End Property

    ''' <summary>
    ''' Attacking Style 1 Predeterminer Tactique
    ''' </summary>
    ''' <remarks>Value for Attacking Style in the tactic 1 </remarks>
    Public Property Attacking_Style_PT1() As Integer
        Get
            ' Offset 59, scaled by five.
            Return Me.formationData(Offset_Tactics_PT1 + 3) \ 5
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Tactics_PT1 + 3) = CByte(value * 5)
        End Set
    End Property

    ''' <summary>
    ''' Pressing 1 Predeterminer Tactique
    ''' </summary>
    ''' <remarks>Value for pressing in the tactic 1 </remarks>
    Public Property Pressing_PT1() As Integer
        Get
            ' Offset 60, scaled by five.
            Return Me.formationData(Offset_Tactics_PT1 + 4) \ 5
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Tactics_PT1 + 4) = CByte(value * 5)
        End Set
    End Property

    ''' <summary>
    ''' Defensive Line 1 Predeterminer Tactique
    ''' </summary>
    ''' <remarks>Value for Defensive line in the tactic 1 </remarks>
    Public Property Defensive_Line_PT1() As Integer
        Get
            ' Offset 61, scaled by five.
            Return Me.formationData(Offset_Tactics_PT1 + 5) \ 5
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Tactics_PT1 + 5) = CByte(value * 5)
        End Set
    End Property

    ''' <summary>
    ''' Compactness 1 Predeterminer Tactique
    ''' </summary>
    ''' <remarks>Value for Compactness in the tactic 1 </remarks>
    Public Property Compactness_PT1() As Integer
        Get
            ' Offset 62, the last of the seven scaled bytes.
            Return Me.formationData(Offset_Tactics_PT1 + 6) \ 5
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Tactics_PT1 + 6) = CByte(value * 5)
        End Set
    End Property

    #Region "Positionnement des joueurs sur le terrain XY"

    ''' <summary>
    ''' Le Gardien de But Coordonnees X
    ''' </summary>
    Public Property PlayerPosition2X() As Integer
        Get
            ' X bytes are indexed by player number minus 2 from offset 90. This one is at 90, and
            ' PlayerPosition11X is at 99.
            Return Me.formationData(Offset_Players_PositionXY_PT1)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_PositionXY_PT1) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition2Y() As Integer
        Get
            ' The matching Y sits ten bytes after its X, here at 100. The same +10 pairing holds
            ' for every player up to PlayerPosition11Y at 109.
            Return Me.formationData(Offset_Players_PositionXY_PT1 + 10)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_PositionXY_PT1 + 10) = CByte(value)
        End Set
    End Property


    Public Property PlayerPosition3X() As Integer
        Get
            ' Player 3 uses X at 91 and Y at 101.
            Return Me.formationData(Offset_Players_PositionXY_PT1 + 1)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_PositionXY_PT1 + 1) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition3Y() As Integer
        Get
            Return Me.formationData(Offset_Players_PositionXY_PT1 + 11)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_PositionXY_PT1 + 11) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition4X() As Integer
        Get
            Return Me.formationData(Offset_Players_PositionXY_PT1 + 2)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_PositionXY_PT1 + 2) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition4Y() As Integer
        Get
            Return Me.formationData(Offset_Players_PositionXY_PT1 + 12)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_PositionXY_PT1 + 12) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition5X() As Integer
        Get
            ' Player 5 uses X at 93 (90 + 3) and Y at 103 (90 + 13).
            Return Me.formationData(Offset_Players_PositionXY_PT1 + 3)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_PositionXY_PT1 + 3) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition5Y() As Integer
        Get
            Return Me.formationData(Offset_Players_PositionXY_PT1 + 13)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_PositionXY_PT1 + 13) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition6X() As Integer
        Get
            Return Me.formationData(Offset_Players_PositionXY_PT1 + 4)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_PositionXY_PT1 + 4) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition6Y() As Integer
        Get
            Return Me.formationData(Offset_Players_PositionXY_PT1 + 14)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_PositionXY_PT1 + 14) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition7X() As Integer
        Get
            Return Me.formationData(Offset_Players_PositionXY_PT1 + 5)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_PositionXY_PT1 + 5) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition7Y() As Integer
        Get
            Return Me.formationData(Offset_Players_PositionXY_PT1 + 15)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_PositionXY_PT1 + 15) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition8X() As Integer
        Get
            Return Me.formationData(Offset_Players_PositionXY_PT1 + 6)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_PositionXY_PT1 + 6) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition8Y() As Integer
        Get
            Return Me.formationData(Offset_Players_PositionXY_PT1 + 16)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_PositionXY_PT1 + 16) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition9X() As Integer
        Get
            ' Player 9 uses X at 97 and Y at 107.
            Return Me.formationData(Offset_Players_PositionXY_PT1 + 7)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_PositionXY_PT1 + 7) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition9Y() As Integer
        Get
            Return Me.formationData(Offset_Players_PositionXY_PT1 + 17)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_PositionXY_PT1 + 17) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition10X() As Integer
        Get
            Return Me.formationData(Offset_Players_PositionXY_PT1 + 8)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_PositionXY_PT1 + 8) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition10Y() As Integer
        Get
            Return Me.formationData(Offset_Players_PositionXY_PT1 + 18)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_PositionXY_PT1 + 18) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition11X() As Integer
        Get
            ' Last X byte, at offset 99. Its Y follows at 109, the highest offset any property in
            ' the class touches.
            Return Me.formationData(Offset_Players_PositionXY_PT1 + 9)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_PositionXY_PT1 + 9) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition11Y() As Integer
        Get
            Return Me.formationData(Offset_Players_PositionXY_PT1 + 19)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_PositionXY_PT1 + 19) = CByte(value)
        End Set
    End Property


#End Region
    #Region "Positionnement des joueurs sur le terrain indice"

    ''' <summary>
    ''' Le Gardien de But
    ''' </summary>
    Public Property PlayerPositionGK() As Integer
        Get
            ' Goalkeeper index byte at offset 79, directly before the ten outfield index bytes.
            Return Me.formationData(Offset_Players_Position_PT1)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_Position_PT1) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Numbers for index player team
    ''' </summary>
    ''' <remarks>Index Numbers 2 to 11 for players fields</remarks>
    Public Property PlayerPosition2() As Integer
        Get
            ' Unlike the coordinate properties, the index properties add player number minus 1 to
            ' the base offset. PlayerPosition2 is at 80 and PlayerPosition11 at 89, so the same
            ' player number steps differently in the two blocks.
            Return Me.formationData(Offset_Players_Position_PT1 + 1)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_Position_PT1 + 1) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition3() As Integer
        Get
            Return Me.formationData(Offset_Players_Position_PT1 + 2)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_Position_PT1 + 2) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition4() As Integer
        Get
            Return Me.formationData(Offset_Players_Position_PT1 + 3)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_Position_PT1 + 3) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition5() As Integer
        Get
            Return Me.formationData(Offset_Players_Position_PT1 + 4)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_Position_PT1 + 4) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition6() As Integer
        Get
            Return Me.formationData(Offset_Players_Position_PT1 + 5)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_Position_PT1 + 5) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition7() As Integer
        Get
            Return Me.formationData(Offset_Players_Position_PT1 + 6)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_Position_PT1 + 6) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition8() As Integer
        Get
            Return Me.formationData(Offset_Players_Position_PT1 + 7)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_Position_PT1 + 7) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition9() As Integer
        Get
            Return Me.formationData(Offset_Players_Position_PT1 + 8)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_Position_PT1 + 8) = CByte(value)
        End Set
    End Property

    Public Property PlayerPosition10() As Integer
        Get
            Return Me.formationData(Offset_Players_Position_PT1 + 9)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_Position_PT1 + 9) = CByte(value)
        End Set
    End Property
    Public Property PlayerPosition11() As Integer
        Get
            ' Offset 89, the last index byte, immediately followed by PlayerPosition2X at 90.
            Return Me.formationData(Offset_Players_Position_PT1 + 10)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Offset_Players_Position_PT1 + 10) = CByte(value)
        End Set
    End Property

#End Region

#End Region

#End Region

End Class

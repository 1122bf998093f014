' Reads and writes a player's special abilities, play and skill flags, kick and dribble styles,
' goal celebrations, hair and face slots, colours and modes, and kit options, all packed into the
' shared byte array playerData. Each property finds its field at a named offset, isolates it with
' integer division and Mod by powers of two, and writes back by adding or subtracting the
' difference between the old and new field value, so the other bits of the byte or 16-bit word are
' kept. HairMode, HasLinkedHair and Activation_Hair share the byte at Hair_Mode_Offset, and
' FaceMode, HasLinkedFace and Activation_Face share Face_Mode_Offset. HairMode and FaceMode also
' read Edited_Mode3_Offset, so a raw Activation write or a mode change alters what the other
' properties on that byte report. No setter checks its input range, and changes stay in playerData
' until other code uses the array.
Partial Public Class Player13
    Public Property TacticalDribbling As Boolean
        Get
            ' For a byte 0 to 255, dividing by 128 gives 1 exactly when bit 7 is set and 0
            ' otherwise. For example, 0xC3 = 195 gives 1 (True), and 0x43 = 67 gives 0 (False).
            Dim Value1 As Integer = playerData(Tactical_Dribbling_Offset) \ 128
            If Value1 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim V As Integer = playerData(Tactical_Dribbling_Offset) \ 128
            ' Adding or subtracting 128 only when the bit is in the opposite state toggles bit 7
            ' alone. It leaves bits 0 to 6 untouched and keeps the byte within 0 to 255. Setting a
            ' flag that already holds the value changes nothing.
            If value = True And V < 1 Then
                playerData(Tactical_Dribbling_Offset) += 128
            ElseIf value = False And V > 0 Then
                playerData(Tactical_Dribbling_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' This is the same bit-7 flag pattern as TacticalDribbling, applied to the byte at
    ''' Positionning_Offset.
    ''' </summary>
    Public Property Positionning As Boolean
        Get
            Dim Value1 As Integer = playerData(Positionning_Offset) \ 128
            If Value1 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim V As Integer = playerData(Positionning_Offset) \ 128
            If value = True And V < 1 Then
                playerData(Positionning_Offset) += 128
            ElseIf value = False And V > 0 Then
                playerData(Positionning_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of the byte at Playmaking_Offset is read and toggled in the same way as the other
    ''' bit-7 flags.
    ''' </summary>
    Public Property Playmaking As Boolean
        Get
            Dim Value1 As Integer = playerData(Playmaking_Offset) \ 128
            If Value1 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim V As Integer = playerData(Playmaking_Offset) \ 128
            If value = True And V < 1 Then
                playerData(Playmaking_Offset) += 128
            ElseIf value = False And V > 0 Then
                playerData(Playmaking_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' This is a bit-7 flag at Scoring_Offset. A byte of 128 or more reads True.
    ''' </summary>
    Public Property Scoring As Boolean
        Get
            Dim Value1 As Integer = playerData(Scoring_Offset) \ 128
            If Value1 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim V As Integer = playerData(Scoring_Offset) \ 128
            If value = True And V < 1 Then
                playerData(Scoring_Offset) += 128
            ElseIf value = False And V > 0 Then
                playerData(Scoring_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' This is a bit-7 flag at Post_Player_Offset, read with \ 128 and written by adding or
    ''' removing 128.
    ''' </summary>
    Public Property PostPlayer As Boolean
        Get
            Dim Value1 As Integer = playerData(Post_Player_Offset) \ 128
            If Value1 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim V As Integer = playerData(Post_Player_Offset) \ 128
            If value = True And V < 1 Then
                playerData(Post_Player_Offset) += 128
            ElseIf value = False And V > 0 Then
                playerData(Post_Player_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' This is a bit-7 flag at DF_Positionning_Offset. The lower seven bits belong to whatever else
    ''' shares the byte and are preserved.
    ''' </summary>
    Public Property DFPositionning As Boolean
        Get
            Dim Value1 As Integer = playerData(DF_Positionning_Offset) \ 128
            If Value1 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim V As Integer = playerData(DF_Positionning_Offset) \ 128
            If value = True And V < 1 Then
                playerData(DF_Positionning_Offset) += 128
            ElseIf value = False And V > 0 Then
                playerData(DF_Positionning_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' This is a bit-7 flag at Shoot_From_Distance_Offset, following the same get and guarded set
    ''' as the properties above.
    ''' </summary>
    Public Property ShootFromDistance As Boolean
        Get
            Dim Value1 As Integer = playerData(Shoot_From_Distance_Offset) \ 128
            If Value1 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim V As Integer = playerData(Shoot_From_Distance_Offset) \ 128
            If value = True And V < 1 Then
                playerData(Shoot_From_Distance_Offset) += 128
            ElseIf value = False And V > 0 Then
                playerData(Shoot_From_Distance_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' This is a bit-7 flag at Side_Offset.
    ''' </summary>
    Public Property Side As Boolean
        Get
            Dim Value1 As Integer = playerData(Side_Offset) \ 128
            If Value1 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim V As Integer = playerData(Side_Offset) \ 128
            If value = True And V < 1 Then
                playerData(Side_Offset) += 128
            ElseIf value = False And V > 0 Then
                playerData(Side_Offset) -= 128
            End If
        End Set
    End Property
    Public Property Special_Curling_Shot As Boolean
        Get
            ' The chained Mod by 64, 32, 16, 8 and 4 reduces to Mod 4, and the \ 2 then isolates
            ' bit 1. For example, 78 (0x4E) Mod 4 = 2, and 2 \ 2 = 1, so the result is True. For
            ' 77 (0x4D), Mod 4 = 1 and \ 2 = 0, so the result is False.
            Dim Value1 As Integer = playerData(Special_Curling_Shot_Offset) Mod 64
            Dim Value2 As Integer = Value1 Mod 32
            Dim Value3 As Integer = Value2 Mod 16
            Dim Value4 As Integer = Value3 Mod 8
            Dim Value5 As Integer = Value4 Mod 4
            Dim Value6 As Integer = Value5 \ 2
            If Value6 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim Value1 As Integer = playerData(Special_Curling_Shot_Offset) Mod 64
            Dim Value2 As Integer = Value1 Mod 32
            Dim Value3 As Integer = Value2 Mod 16
            Dim Value4 As Integer = Value3 Mod 8
            Dim Value5 As Integer = Value4 Mod 4
            Dim Value6 As Integer = Value5 \ 2
            ' The value 2 is the weight of bit 1. It is added or removed only when the bit differs
            ' from the requested state, so bit 0 and bits 2 to 7 stay as they were.
            If value = True And Value6 < 1 Then
                playerData(Special_Curling_Shot_Offset) += 2
            ElseIf value = False And Value6 > 0 Then
                playerData(Special_Curling_Shot_Offset) -= 2
            End If
        End Set
    End Property
    Public Property P01_Overlapping_Run As Boolean
        Get
            ' Mod 128 then Mod 64 leaves bits 0 to 5, and \ 32 picks bit 5. For example, 0xA0 =
            ' 160 gives 160 Mod 64 = 32 and \ 32 = 1, so the result is True.
            Dim Value1 As Integer = playerData(P01_Overlapping_Run_Offset) Mod 128
            Dim Value2 As Integer = Value1 Mod 64
            Dim Value As Integer = Value2 \ 32
            If Value > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim Value1 As Integer = playerData(P01_Overlapping_Run_Offset) Mod 128
            Dim Value2 As Integer = Value1 Mod 64
            Dim flag As Integer = Value2 \ 32
            If value = True And flag < 1 Then
                playerData(P01_Overlapping_Run_Offset) += 32
            ElseIf value = False And flag > 0 Then
                playerData(P01_Overlapping_Run_Offset) -= 32
            End If
        End Set
    End Property
    Public Property P02_Deep_Cover As Boolean
        Get
            ' Mod 128 drops bit 7, and \ 64 then isolates bit 6. For example, 0xC0 = 192 gives 64
            ' \ 64 = 1 (True), and 0x80 = 128 gives 0 (False).
            Dim Value1 As Integer = playerData(P02_Deep_Cover_Offset) Mod 128
            Dim Value As Integer = Value1 \ 64
            If Value > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim Value1 As Integer = playerData(P02_Deep_Cover_Offset) Mod 128
            Dim flag As Integer = Value1 \ 64
            If value = True And flag < 1 Then
                playerData(P02_Deep_Cover_Offset) += 64
            ElseIf value = False And flag > 0 Then
                playerData(P02_Deep_Cover_Offset) -= 64
            End If
        End Set
    End Property
    Public Property S14_Cruyff_Turn As Boolean
        Get
            ' This reads bit 5 of the byte at S05_Offset, with the same arithmetic as
            ' P01_Overlapping_Run.
            Dim Value1 As Integer = playerData(S05_Offset) Mod 128
            Dim Value2 As Integer = Value1 Mod 64
            Dim Value As Integer = Value2 \ 32
            If Value > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim Value1 As Integer = playerData(S05_Offset) Mod 128
            Dim Value2 As Integer = Value1 Mod 64
            Dim flag As Integer = Value2 \ 32
            If value = True And flag < 1 Then
                playerData(S05_Offset) += 32
            ElseIf value = False And flag > 0 Then
                playerData(S05_Offset) -= 32
            End If
        End Set
    End Property
    Public Property S15_Classical_Roulette As Boolean
        Get
            ' The chain reduces to Mod 8, and \ 4 selects bit 2. For example, 0x0C = 12 gives 12
            ' Mod 8 = 4 and \ 4 = 1, so the result is True.
            Dim Value1 As Integer = playerData(S06_Offset) Mod 64
            Dim Value2 As Integer = Value1 Mod 32
            Dim Value3 As Integer = Value2 Mod 16
            Dim Value4 As Integer = Value3 Mod 8
            Dim Value As Integer = Value4 \ 4
            If Value > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim Value1 As Integer = playerData(S06_Offset) Mod 64
            Dim Value2 As Integer = Value1 Mod 32
            Dim Value3 As Integer = Value2 Mod 16
            Dim Value4 As Integer = Value3 Mod 8
            Dim flag As Integer = Value4 \ 4
            If value = True And flag < 1 Then
                ' The weight of bit 2 is 4. It is adjusted only on a state change, so neighbouring
                ' bits in the byte at S06_Offset are kept.
                playerData(S06_Offset) += 4
            ElseIf value = False And flag > 0 Then
                playerData(S06_Offset) -= 4
            End If
        End Set
    End Property
    Public Property S16_One_Footed_Roulette As Boolean
        Get
            ' The chain reduces to Mod 16, and \ 8 selects bit 3. For example, 0x18 = 24 gives 24
            ' Mod 16 = 8 and \ 8 = 1 (True).
            Dim Value1 As Integer = playerData(S07_Offset) Mod 64
            Dim Value2 As Integer = Value1 Mod 32
            Dim Value3 As Integer = Value2 Mod 16
            Dim Value As Integer = Value3 \ 8
            If Value > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim Value1 As Integer = playerData(S07_Offset) Mod 64
            Dim Value2 As Integer = Value1 Mod 32
            Dim Value3 As Integer = Value2 Mod 16
            Dim flag As Integer = Value3 \ 8
            If value = True And flag < 1 Then
                playerData(S07_Offset) += 8
            ElseIf value = False And flag > 0 Then
                playerData(S07_Offset) -= 8
            End If
        End Set
    End Property
    Public Property S17_FlipFlap As Boolean
        Get
            ' This selects bit 6 of the byte at S08_Offset. Mod 128 removes bit 7 first, so a byte
            ' of 0x80 alone reads False.
            Dim Value As Integer = (playerData(S08_Offset) Mod 128) \ 64
            If Value > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim flag As Integer = (playerData(S08_Offset) Mod 128) \ 64
            If value = True And flag < 1 Then
                playerData(S08_Offset) += 64
            ElseIf value = False And flag > 0 Then
                playerData(S08_Offset) -= 64
            End If
        End Set
    End Property
    Public Property S18_CR7 As Boolean
        Get
            ' This is the same bit-6 extraction as S17_FlipFlap, on the byte at S09_Offset.
            Dim Value As Integer = (playerData(S09_Offset) Mod 128) \ 64
            If Value > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim flag As Integer = (playerData(S09_Offset) Mod 128) \ 64
            If value = True And flag < 1 Then
                playerData(S09_Offset) += 64
            ElseIf value = False And flag > 0 Then
                playerData(S09_Offset) -= 64
            End If
        End Set
    End Property
    Public Property S19_Special_Step_Over As Boolean
        Get
            ' The chain reduces to Mod 2, so the flag is bit 0. Any odd byte reads True, and
            ' setting it adds or subtracts 1.
            Dim Value1 As Integer = playerData(S10_Offset) Mod 8
            Dim Value2 As Integer = Value1 Mod 4
            Dim Value As Integer = Value2 Mod 2
            If Value > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim Value1 As Integer = playerData(S10_Offset) Mod 8
            Dim Value2 As Integer = Value1 Mod 4
            Dim flag As Integer = Value2 Mod 2
            If value = True And flag < 1 Then
                playerData(S10_Offset) += 1
            ElseIf value = False And flag > 0 Then
                playerData(S10_Offset) -= 1
            End If
        End Set
    End Property
    Public Property S20_Chip_Ball As Boolean
        Get
            ' The chain reduces to Mod 4, and \ 2 gives bit 1 of the byte at S11_Offset. For
            ' example, 7 Mod 4 = 3 and \ 2 = 1 (True).
            Dim Value1 As Integer = playerData(S11_Offset) Mod 8
            Dim Value2 As Integer = Value1 Mod 4
            Dim Value As Integer = Value2 \ 2
            If Value > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim Value1 As Integer = playerData(S11_Offset) Mod 8
            Dim Value2 As Integer = Value1 Mod 4
            Dim flag As Integer = Value2 \ 2
            If value = True And flag < 1 Then
                playerData(S11_Offset) += 2
            ElseIf value = False And flag > 0 Then
                playerData(S11_Offset) -= 2
            End If
        End Set
    End Property
    Public Property H31 As Boolean
        Get
            ' This reads bit 5 of the byte at H31_Offset, using the Mod 64 \ 32 form.
            Dim Value1 As Integer = playerData(H31_Offset) Mod 128
            Dim Value2 As Integer = Value1 Mod 64
            Dim Value As Integer = Value2 \ 32
            If Value > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim Value1 As Integer = playerData(H31_Offset) Mod 128
            Dim Value2 As Integer = Value1 Mod 64
            Dim flag As Integer = Value2 \ 32
            If value = True And flag < 1 Then
                playerData(H31_Offset) += 32
            ElseIf value = False And flag > 0 Then
                playerData(H31_Offset) -= 32
            End If
        End Set
    End Property
    Public Property H32 As Boolean
        Get
            ' This reads bit 6 of the byte at H32_Offset, ignoring bit 7.
            Dim Value1 As Integer = playerData(H32_Offset) Mod 128
            Dim Value As Integer = Value1 \ 64
            If Value > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim Value1 As Integer = playerData(H32_Offset) Mod 128
            Dim flag As Integer = Value1 \ 64
            If value = True And flag < 1 Then
                playerData(H32_Offset) += 64
            ElseIf value = False And flag > 0 Then
                playerData(H32_Offset) -= 64
            End If
        End Set
    End Property
    Public Property H33 As Boolean
        Get
            ' This is bit 7 of the byte at H33_Offset. No Mod is needed because bit 7 is the
            ' highest bit of a byte.
            Dim Value As Integer = playerData(H33_Offset) \ 128
            If Value > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim flag As Integer = playerData(H33_Offset) \ 128
            If value = True And flag < 1 Then
                playerData(H33_Offset) += 128
            ElseIf value = False And flag > 0 Then
                playerData(H33_Offset) -= 128
            End If
        End Set
    End Property
    Public Property DribblingStyle As Integer
        Get
            ' Mod 16 then Mod 4 leaves bits 0 to 1, a raw value 0 to 3, which is reported as 1 to
            ' 4. For example, 77 (0x4D) Mod 4 = 1, so the result is 2.
            Dim Value1 As Integer = playerData(Dribbling_Style_Offset) Mod 16
            Dim Value2 As Integer = Value1 Mod 4
            Return Value2 + 1
        End Get
        Set(ByVal value As Integer)
            Dim v As Integer = playerData(Dribbling_Style_Offset) Mod 16
            Dim w As Integer = v Mod 4
            ' This subtracts the old field value and adds value - 1 in one step. With 77 and value
            ' 4, the result is 77 - (1 - 3) = 79, whose low two bits are 3. The value must be 1 to
            ' 4, otherwise bits above bit 1 also change.
            playerData(Dribbling_Style_Offset) -= (w * 1) - ((value - 1) * 1)
        End Set
    End Property
    Public Property PenaltyKickStyle As Integer
        Get
            ' Bits 5 to 7 hold a raw value 0 to 7, and the property reports it as 1 to 8. For
            ' example, 165 (0xA5) \ 32 = 5, so the result is 6.
            Dim Value As Integer = playerData(Penalty_Kick_Style_Offset) \ 32
            Return Value + 1
        End Get
        Set(ByVal value As Integer)
            Dim v As Integer = playerData(Penalty_Kick_Style_Offset) \ 32
            ' The field is rewritten in units of 32, leaving bits 0 to 4. With 165 and value 2,
            ' the result is 165 - (160 - 32) = 37, and 37 \ 32 = 1, which reads back as 2. Values
            ' above 8 push the byte past 255.
            playerData(Penalty_Kick_Style_Offset) -= (v * 32) - ((value - 1) * 32)
        End Set
    End Property
    Public Property DropKickStyle As Integer
        Get
            ' Mod 16 keeps bits 0 to 3, and \ 4 takes bits 2 to 3, giving raw 0 to 3 reported as 1
            ' to 4. For example, 0x2E = 46 gives 14 \ 4 = 3, so the result is 4.
            Dim Value1 As Integer = playerData(Drop_Kick_Style_Offset) Mod 16
            Dim Value As Integer = Value1 \ 4
            Return Value + 1
        End Get
        Set(ByVal value As Integer)
            Dim v1 As Integer = playerData(Drop_Kick_Style_Offset) Mod 16
            Dim v As Integer = v1 \ 4
            ' This replaces only bits 2 to 3, in units of 4. The valid input is 1 to 4.
            playerData(Drop_Kick_Style_Offset) -= v * 4 - ((value - 1) * 4)
        End Set
    End Property
    Public Property FreeKickStyle As Integer
        Get
            ' Mod 32 then \ 2 takes bits 1 to 4, a raw value 0 to 15 reported as 1 to 16. For
            ' example, 0x2B = 43 gives 43 Mod 32 = 11 and \ 2 = 5, so the result is 6.
            Dim Value1 As Integer = playerData(Free_Kick_Style_Offset) Mod 32
            Dim Value As Integer = Value1 \ 2
            Return Value + 1
        End Get
        Set(ByVal value As Integer)
            Dim v1 As Integer = playerData(Free_Kick_Style_Offset) Mod 32
            Dim v As Integer = v1 \ 2
            ' The field is rewritten in units of 2, so bit 0 and bits 5 to 7 keep their values.
            ' The value must be 1 to 16.
            playerData(Free_Kick_Style_Offset) -= (v * 2) - ((value - 1) * 2)
        End Set
    End Property
    Public Property GoalCelebration1 As Integer
        Get
            ' The celebration number is the low seven bits, 0 to 127, returned without an offset.
            ' Bit 7 belongs to something else.
            Dim Value1 As Integer = playerData(Goal_Celebration1_Offset) Mod 128
            Return Value1
        End Get
        Set(ByVal value As Integer)
            Dim v As Integer = playerData(Goal_Celebration1_Offset) Mod 128
            ' Subtracting old minus new swaps the low seven bits and leaves bit 7. For example,
            ' 0x85 = 133 (field 5) set to 20 becomes 133 - (5 - 20) = 148, which still has bit 7
            ' set. The value must be 0 to 127.
            playerData(Goal_Celebration1_Offset) -= v - value
        End Set
    End Property
    Public Property GoalCelebration2 As Integer
        Get
            ' This is the same seven-bit field layout as GoalCelebration1, at
            ' Goal_Celebration2_Offset.
            Dim Value1 As Integer = playerData(Goal_Celebration2_Offset) Mod 128
            Return Value1
        End Get
        Set(ByVal value As Integer)
            Dim v As Integer = playerData(Goal_Celebration2_Offset) Mod 128
            playerData(Goal_Celebration2_Offset) -= v - value
        End Set
    End Property
    Function EstPair(n As Long) As Boolean
        ' This returns True for even n, including zero and negative even numbers, because their
        ' remainder by 2 is 0.
        EstPair = (n Mod 2 = 0)
    End Function
    Public Property HairSlot As Integer
        Get
            ' It reads a 16-bit word in BitConverter's byte order starting at Hair_Slot_Offset.
            ' The Mod chain reduces to Mod 2048, keeping the low 11 bits, a slot number 0 to 2047.
            ' For example, 0x1A05 = 6661 gives 6661 Mod 2048 = 517.
            Dim Value36 As Integer = BitConverter.ToUInt16(playerData, Hair_Slot_Offset) Mod 65536
            Dim Value35 As Integer = Value36 Mod 32768
            Dim Value72 As Integer = Value35 Mod 16384
            Dim Value34 As Integer = Value72 Mod 8192
            Dim Value33 As Integer = Value34 Mod 4096
            Dim Value32 As Integer = Value33 Mod 2048
            Return Value32
        End Get
        Set(ByVal value As Integer)
            Dim v As Integer = BitConverter.ToUInt16(playerData, Hair_Slot_Offset)
            Dim fullValue As Integer = BitConverter.ToUInt16(playerData, Hair_Slot_Offset) Mod 65536
            Dim Value1 As Integer = fullValue Mod 32768
            Dim Value2 As Integer = Value1 Mod 16384
            Dim Value3 As Integer = Value2 Mod 8192
            Dim Value4 As Integer = Value3 Mod 4096
            Dim Value5 As Integer = Value4 Mod 2048
            ' Adding the new slot after removing the old 11-bit field preserves bits 11 to 15.
            ' Only the first two bytes of the four-byte Integer are copied back over the word. The
            ' value must be 0 to 2047, or the upper bits are altered.
            System.Buffer.BlockCopy(BitConverter.GetBytes(v - Value5 + value), 0, playerData, Hair_Slot_Offset, 2)
        End Set
    End Property
    Public Property HasLinkedHair As Boolean
        Get
            ' This divides the whole byte by 64, so the result is True whenever bit 6 or bit 7 is
            ' set, not only bit 6.
            Dim Value As Integer = playerData(Hair_Mode_Offset) \ 64
            If Value > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            ' The setter does not touch playerData itself. It passes the value on to
            ' HasLinkedHair2.
            HasLinkedHair2 = value
        End Set
    End Property
    Public Property HairMode As String
        Get
            Dim value1 As Integer = playerData(Hair_Mode_Offset) \ 64
            Dim value2 As Integer = playerData(Edited_Mode3_Offset) \ 64
            ' value1 is bits 6 to 7 of the hair byte, and value2 is bits 6 to 7 of the
            ' Edited_Mode3 byte, each 0 to 3. The checks run in order, so a hair byte with bit 6
            ' alone reports Special whatever value2 holds.
            If value1 = 0 And value2 = 0 Then
                Return "Default"
            ElseIf value1 = 1 Then
                Return "Special"
            ElseIf value1 = 0 And value2 > 0 Then
                Return "Build"
            Else
                ' Reaching this branch means value1 is 2 or 3, with bit 7 of the hair byte set.
                ' That state reports Default.
                Return "Default"
            End If
        End Get
        Set(ByVal value As String)
            Dim value1 As Integer = playerData(Hair_Mode_Offset) \ 64
            Dim value2 As Integer = playerData(Edited_Mode3_Offset) \ 64
            ' Any string other than the three cases matches no branch, and both bytes keep their
            ' current values.
            Select Case value
                Case "Default"
                    ' Default clears bit 6 of the hair byte when only it is set. It also subtracts
                    ' 64 from Edited_Mode3 when value2 is non-zero, so neither check in the getter
                    ' still reports Special or Build.
                    If value1 = 1 Then
                        playerData(Hair_Mode_Offset) -= 64
                    End If
                    If value1 < 2 And value2 > 0 Then
                        playerData(Edited_Mode3_Offset) -= 64
                    End If
                Case "Special"
                    ' Both branches set bit 6 of the hair byte and leave Edited_Mode3 as it is.
                    ' The getter tests value1 = 1 before Build, so the result reads back as
                    ' Special.
                    If value1 = 0 And value2 = 0 Then
                        playerData(Hair_Mode_Offset) += 64
                    ElseIf value1 = 0 And value2 > 0 Then
                        playerData(Hair_Mode_Offset) += 64
                    End If
                Case "Build"
                    ' Coming from Default, this only raises Edited_Mode3 by 64. Coming from
                    ' Special, it first clears hair bit 6 so that value1 becomes 0, and then adds
                    ' 64 only if Edited_Mode3 had none. If the mode is already Build, no branch
                    ' runs.
                    If value1 = 0 And value2 = 0 Then
                        playerData(Edited_Mode3_Offset) += 64
                    ElseIf value1 = 1 Then
                        playerData(Hair_Mode_Offset) -= 64
                        If value2 = 0 Then
                            playerData(Edited_Mode3_Offset) += 64
                        End If
                    End If
            End Select
        End Set
    End Property
    Public Property Hair_Color1_R As Integer
        Get
            ' The Mod chain reduces to Mod 8192, keeping bits 0 to 12 of the 16-bit word, and \
            ' 128 drops bits 0 to 6. This leaves bits 7 to 12, a value 0 to 63. For example,
            ' 0x0A80 = 2688 gives 2688 \ 128 = 21.
            Dim Value1 As Integer = BitConverter.ToUInt16(playerData, Hair_Color1_R_Offset) Mod 32768
            Dim Value2 As Integer = Value1 Mod 16384
            Dim Value3 As Integer = Value2 Mod 8192
            Dim Value4 As Integer = Value3 \ 128
            Return Value4
        End Get
        Set(ByVal value As Integer)
            Dim Value1 As Integer = BitConverter.ToUInt16(playerData, Hair_Color1_R_Offset) Mod 32768
            Dim Value2 As Integer = Value1 Mod 16384
            Dim Value3 As Integer = Value2 Mod 8192
            Dim Value4 As Integer = Value3 \ 128
            Dim v As Integer = BitConverter.ToUInt16(playerData, Hair_Color1_R_Offset)
            ' The new value is built from the full word: it removes the old field times 128 and
            ' adds the new one, so bits 0 to 6 and 13 to 15 survive. With 2688, 21 set to 10 gives
            ' 2688 - 2688 + 1280 = 1280. The value must be 0 to 63.
            Dim newvalue As Integer = v - (Value4 * 128) + (value * 128)
            Buffer.BlockCopy(BitConverter.GetBytes(newvalue), 0, playerData, Hair_Color1_R_Offset, 2)
        End Set
    End Property
    Public Property Hair_Color2_G As Integer
        Get
            ' The chain reduces to Mod 512, keeping bits 0 to 8, and \ 8 gives bits 3 to 8, a
            ' value 0 to 63. For example, 0x01A8 = 424 gives 424 \ 8 = 53.
            Dim Value1 As Integer = BitConverter.ToUInt16(playerData, Hair_Color2_G_Offset) Mod 32768
            Dim Value2 As Integer = Value1 Mod 16384
            Dim Value3 As Integer = Value2 Mod 8192
            Dim Value4 As Integer = Value3 Mod 4096
            Dim Value5 As Integer = Value4 Mod 2048
            Dim Value6 As Integer = Value5 Mod 1024
            Dim Value7 As Integer = Value6 Mod 512
            Dim Value8 As Integer = Value7 \ 8
            Return Value8
        End Get
        Set(ByVal value As Integer)
            Dim Value1 As Integer = BitConverter.ToUInt16(playerData, Hair_Color2_G_Offset) Mod 32768
            Dim Value2 As Integer = Value1 Mod 16384
            Dim Value3 As Integer = Value2 Mod 8192
            Dim Value4 As Integer = Value3 Mod 4096
            Dim Value5 As Integer = Value4 Mod 2048
            Dim Value6 As Integer = Value5 Mod 1024
            Dim Value7 As Integer = Value6 Mod 512
            Dim Value8 As Integer = Value7 \ 8
            Dim v As Integer = BitConverter.ToUInt16(playerData, Hair_Color2_G_Offset)
            ' The field is shifted by 3 bits, weight 8. Only bits 3 to 8 change, and the first two
            ' bytes of the result overwrite the word.
            Dim newvalue As Integer = v - (Value8 * 8) + (value * 8)
            Buffer.BlockCopy(BitConverter.GetBytes(newvalue), 0, playerData, Hair_Color2_G_Offset, 2)
        End Set
    End Property
    Public Property Hair_Color3_B As Integer
        Get
            ' The chain reduces to Mod 1024, and \ 16 takes bits 4 to 9, a value 0 to 63. For
            ' example, 0x0350 = 848 gives 848 \ 16 = 53.
            Dim Value1 As Integer = BitConverter.ToUInt16(playerData, Hair_Color3_B_Offset) Mod 32768
            Dim Value2 As Integer = Value1 Mod 16384
            Dim Value3 As Integer = Value2 Mod 8192
            Dim Value4 As Integer = Value3 Mod 4096
            Dim Value5 As Integer = Value4 Mod 2048
            Dim Value6 As Integer = Value5 Mod 1024
            Dim Value7 As Integer = Value6 \ 16
            Return Value7
        End Get
        Set(ByVal value As Integer)
            Dim Value1 As Integer = BitConverter.ToUInt16(playerData, Hair_Color3_B_Offset) Mod 32768
            Dim Value2 As Integer = Value1 Mod 16384
            Dim Value3 As Integer = Value2 Mod 8192
            Dim Value4 As Integer = Value3 Mod 4096
            Dim Value5 As Integer = Value4 Mod 2048
            Dim Value6 As Integer = Value5 Mod 1024
            Dim Value7 As Integer = Value6 \ 16
            Dim v As Integer = BitConverter.ToUInt16(playerData, Hair_Color3_B_Offset)
            ' This replaces bits 4 to 9 in units of 16 and copies the low two bytes of the result
            ' back.
            Dim newvalue As Integer = v - (Value7 * 16) + (value * 16)
            Buffer.BlockCopy(BitConverter.GetBytes(newvalue), 0, playerData, Hair_Color3_B_Offset, 2)
        End Set
    End Property
    Public Property Accessory_Hair_Color1_R As Integer
        Get
            ' Mod 128 then Mod 64 keeps bits 0 to 5, a value 0 to 63, from a single byte rather
            ' than a 16-bit word.
            Dim Value1 As Integer = playerData(Accessory_Hair_Color1_R_Offset) Mod 128
            Dim Value2 As Integer = Value1 Mod 64
            Return Value2
        End Get
        Set(ByVal value As Integer)
            Dim Value1 As Integer = playerData(Accessory_Hair_Color1_R_Offset) Mod 128
            Dim Value2 As Integer = Value1 Mod 64
            ' Swapping the old value for the new one in the low six bits preserves bits 6 and 7.
            ' The value must be 0 to 63.
            playerData(Accessory_Hair_Color1_R_Offset) -= Value2 - value
        End Set
    End Property
    Public Property Accessory_Hair_Color2_G As Integer
        Get
            ' This uses the same bits 4 to 9 layout as Hair_Color3_B, on the 16-bit word at
            ' Accessory_Hair_Color2_G_Offset.
            Dim Value1 As Integer = BitConverter.ToUInt16(playerData, Accessory_Hair_Color2_G_Offset) Mod 32768
            Dim Value2 As Integer = Value1 Mod 16384
            Dim Value3 As Integer = Value2 Mod 8192
            Dim Value4 As Integer = Value3 Mod 4096
            Dim Value5 As Integer = Value4 Mod 2048
            Dim Value6 As Integer = Value5 Mod 1024
            Dim Value7 As Integer = Value6 \ 16
            Return Value7
        End Get
        Set(ByVal value As Integer)
            Dim Value1 As Integer = BitConverter.ToUInt16(playerData, Accessory_Hair_Color2_G_Offset) Mod 32768
            Dim Value2 As Integer = Value1 Mod 16384
            Dim Value3 As Integer = Value2 Mod 8192
            Dim Value4 As Integer = Value3 Mod 4096
            Dim Value5 As Integer = Value4 Mod 2048
            Dim Value6 As Integer = Value5 Mod 1024
            Dim Value7 As Integer = Value6 \ 16
            Dim v As Integer = BitConverter.ToUInt16(playerData, Accessory_Hair_Color2_G_Offset)
            ' Only bits 4 to 9 of the word are rewritten, with weight 16.
            Dim newvalue As Integer = v - (Value7 * 16) + (value * 16)
            Buffer.BlockCopy(BitConverter.GetBytes(newvalue), 0, playerData, Accessory_Hair_Color2_G_Offset, 2)
        End Set
    End Property
    Public Property Accessory_Hair_Color3_B As Integer
        Get
            ' This uses the same six-bit single-byte field as Accessory_Hair_Color1_R, at
            ' Accessory_Hair_Color3_B_Offset.
            Dim Value1 As Integer = playerData(Accessory_Hair_Color3_B_Offset) Mod 128
            Dim Value2 As Integer = Value1 Mod 64
            Return Value2
        End Get
        Set(ByVal value As Integer)
            Dim Value1 As Integer = playerData(Accessory_Hair_Color3_B_Offset) Mod 128
            Dim Value2 As Integer = Value1 Mod 64
            playerData(Accessory_Hair_Color3_B_Offset) -= Value2 - value
        End Set
    End Property
    Public Property FaceSlot As Integer
        Get
            ' This uses the same 11-bit slot layout as HairSlot, read from the 16-bit word at
            ' Face_Slot_Offset, giving a slot of 0 to 2047.
            Dim Value36 As Integer = BitConverter.ToUInt16(playerData, Face_Slot_Offset) Mod 65536
            Dim Value35 As Integer = Value36 Mod 32768
            Dim Value72 As Integer = Value35 Mod 16384
            Dim Value34 As Integer = Value72 Mod 8192
            Dim Value33 As Integer = Value34 Mod 4096
            Dim Value32 As Integer = Value33 Mod 2048
            Return Value32
        End Get
        Set(ByVal value As Integer)
            Dim v As Integer = BitConverter.ToUInt16(playerData, Face_Slot_Offset)
            Dim fullValue As Integer = BitConverter.ToUInt16(playerData, Face_Slot_Offset) Mod 65536
            Dim Value1 As Integer = fullValue Mod 32768
            Dim Value2 As Integer = Value1 Mod 16384
            Dim Value3 As Integer = Value2 Mod 8192
            Dim Value4 As Integer = Value3 Mod 4096
            Dim Value5 As Integer = Value4 Mod 2048
            ' This writes the new slot into the low 11 bits and keeps bits 11 to 15 of the word.
            System.Buffer.BlockCopy(BitConverter.GetBytes(v - Value5 + value), 0, playerData, Face_Slot_Offset, 2)
        End Set
    End Property
    Public Property HasLinkedFace As Boolean
        Get
            ' Mod 128 drops bit 7, and \ 32 leaves bits 5 to 6, so the result is True when either
            ' is set. A byte with only bit 7 set, which FaceMode reports as Scan, reads False.
            Dim Value1 As Integer = playerData(Face_Mode_Offset) Mod 128
            Dim Value As Integer = Value1 \ 32
            If Value > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            ' The setter does not touch playerData. It hands the value to HasLinkedFace2.
            HasLinkedFace2 = value
        End Set
    End Property
    Public Property FaceMode As String
        Get
            Dim value1 As Integer = playerData(Face_Mode_Offset) \ 32
            Dim value2 As Integer = playerData(Edited_Mode3_Offset) \ 64
            ' value1 is bits 5 to 7 of the face byte (0 to 7), and value4 is bits 4 to 5 of the
            ' Edited_Mode4 byte (0 to 3). Only value1 and value4 decide the mode.
            Dim value3 As Integer = playerData(Edited_Mode4_Offset) Mod 64
            Dim value4 As Integer = value3 \ 16
            If value1 = 0 And value4 = 0 Then
                Return "Default"
            ElseIf value1 = 1 Then
                Return "Special"
            ElseIf value1 = 0 And value4 > 0 Then
                Return "Build"
            ElseIf value1 = 4 Then
                Return "Scan"
            Else
                Return "Default"
            End If
        End Get
        Set(ByVal value As String)
            Dim value1 As Integer = playerData(Face_Mode_Offset) \ 32
            Dim value2 As Integer = playerData(Edited_Mode3_Offset) \ 64
            Dim value3 As Integer = playerData(Edited_Mode4_Offset) Mod 64
            Dim value4 As Integer = value3 \ 16
            ' As in HairMode, an unrecognised string leaves both bytes unchanged. Asking for the
            ' mode already in effect also matches no branch.
            Select Case value
                Case "Default"
                    If value1 = 1 Then
                        playerData(Face_Mode_Offset) -= 32
                    ElseIf value1 = 0 And value4 > 0 Then
                        playerData(Edited_Mode4_Offset) -= 16
                    ElseIf value1 = 4 Then
                        ' Leaving Scan clears bit 7. For example, 0x85 = 133 (value1 4) becomes 5,
                        ' and 5 \ 32 = 0.
                        playerData(Face_Mode_Offset) -= 128
                    End If
                Case "Special"
                    If value1 = 0 And value4 = 0 Then
                        playerData(Face_Mode_Offset) += 32
                    ElseIf value1 = 0 And value4 > 0 Then
                        playerData(Face_Mode_Offset) += 32
                        playerData(Edited_Mode4_Offset) -= 16
                    ElseIf value1 = 4 Then
                        ' Going from Scan to Special, subtracting 96 turns bit 7 into bit 5 (128 -
                        ' 96 = 32). For example, 133 becomes 37, and 37 \ 32 = 1.
                        playerData(Face_Mode_Offset) -= 96
                    End If
                Case "Build"
                    If value1 = 0 And value4 = 0 Then
                        playerData(Edited_Mode4_Offset) += 16
                    ElseIf value1 = 1 Then
                        playerData(Face_Mode_Offset) -= 32
                        playerData(Edited_Mode4_Offset) += 16
                    ElseIf value1 = 4 Then
                        ' Build requires value1 = 0 and value4 > 0. Each branch therefore clears
                        ' the face-mode bit that was set and adds 16 to Edited_Mode4.
                        playerData(Face_Mode_Offset) -= 128
                        playerData(Edited_Mode4_Offset) += 16
                    End If
                Case "Scan"
                    If value1 = 0 And value4 = 0 Then
                        ' Scan sets bit 7 of the face byte. When coming from Build, it also
                        ' removes the 16 added to Edited_Mode4, so the getter does not see Build.
                        playerData(Face_Mode_Offset) += 128
                    ElseIf value1 = 0 And value4 > 0 Then
                        playerData(Face_Mode_Offset) += 128
                        playerData(Edited_Mode4_Offset) -= 16
                    ElseIf value1 = 1 Then
                        ' Going from Special to Scan, adding 96 turns bit 5 into bit 7. For
                        ' example, 37 + 96 = 133, and 133 \ 32 = 4.
                        playerData(Face_Mode_Offset) += 96
                    End If
            End Select
        End Set
    End Property
    Public Property Activation_Hair As String
        Get
            ' The raw hair-mode byte is returned as its decimal text, so 64 comes back as "64".
            ' This exposes the bits that HairMode and HasLinkedHair interpret.
            Dim value As Byte = playerData(Hair_Mode_Offset)
            Return value
        End Get
        Set(ByVal value As String)
            ' The string is converted to a Byte and replaces the whole byte, including the mode
            ' bits. It must hold a whole number from 0 to 255, or the conversion throws.
            playerData(Hair_Mode_Offset) = value
        End Set
    End Property
    Public Property Activation_Face As String
        Get
            ' The whole face-mode byte is returned as decimal text, covering the bits that
            ' FaceMode and HasLinkedFace decode.
            Dim value As Byte = playerData(Face_Mode_Offset)
            Return value
        End Get
        Set(ByVal value As String)
            ' The whole byte is overwritten from the string, with the same 0 to 255 numeric
            ' requirement as Activation_Hair.
            playerData(Face_Mode_Offset) = value
        End Set
    End Property
    Public Property Untucked_shirt As Boolean
        Get
            ' This is a bit-7 flag at Untucked_Shirt_Offset, using the same guarded toggle by 128
            ' as the ability flags.
            Dim Value1 As Integer = playerData(Untucked_Shirt_Offset) \ 128
            If Value1 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim V As Integer = playerData(Untucked_Shirt_Offset) \ 128
            If value = True And V < 1 Then
                playerData(Untucked_Shirt_Offset) += 128
            ElseIf value = False And V > 0 Then
                playerData(Untucked_Shirt_Offset) -= 128
            End If
        End Set
    End Property
    Public Property Boot As Integer
        Get
            ' Bits 2 to 7 hold the boot number, 0 to 63. Dividing by 4 discards bits 0 to 1. For
            ' example, 0xA7 = 167 gives 167 \ 4 = 41.
            Dim v1 As Integer = playerData(Boots_Offset) \ 4
            Return v1
        End Get
        Set(ByVal value As Integer)
            Dim v As Integer = playerData(Boots_Offset) \ 4
            ' The field is replaced in units of 4, so bits 0 to 1 are preserved. With 167, 41 set
            ' to 3 gives 167 - (164 - 12) = 15, and 15 \ 4 = 3. The value must be 0 to 63.
            playerData(Boots_Offset) -= v * 4 - value * 4
        End Set
    End Property
    Public Property Tape As Boolean
        Get
            ' The chain reduces to Mod 4, and \ 2 gives bit 1 of the byte at Tape_Offset. For
            ' example, 0x0E = 14 gives 2 \ 2 = 1 (True).
            Dim Value1 As Integer = playerData(Tape_Offset) Mod 128
            Dim Value2 As Integer = Value1 Mod 64
            Dim Value3 As Integer = Value2 Mod 32
            Dim Value4 As Integer = Value3 Mod 16
            Dim Value5 As Integer = Value4 Mod 8
            Dim Value6 As Integer = Value5 Mod 4
            Dim Value As Integer = Value6 \ 2
            If Value > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim Value1 As Integer = playerData(Tape_Offset) Mod 128
            Dim Value2 As Integer = Value1 Mod 64
            Dim Value3 As Integer = Value2 Mod 32
            Dim Value4 As Integer = Value3 Mod 16
            Dim Value5 As Integer = Value4 Mod 8
            Dim Value6 As Integer = Value5 Mod 4
            Dim flag As Integer = Value6 \ 2
            ' Bit 1 has weight 2 and is changed only when it differs from the requested state.
            If value = True And flag < 1 Then
                playerData(Tape_Offset) += 2
            ElseIf value = False And flag > 0 Then
                playerData(Tape_Offset) -= 2
            End If
        End Set
    End Property
    Public Property Gloves As Boolean
        Get
            ' This is a bit-7 flag at Gloves_Offset, read as byte \ 128 and written by a guarded
            ' add or subtract of 128.
            Dim Value As Integer = playerData(Gloves_Offset) \ 128
            If Value > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim flag As Integer = playerData(Gloves_Offset) \ 128
            If value = True And flag < 1 Then
                playerData(Gloves_Offset) += 128
            ElseIf value = False And flag > 0 Then
                playerData(Gloves_Offset) -= 128
            End If
        End Set
    End Property
End Class

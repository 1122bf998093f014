Partial Public Class Player13
    'offsets
    'datas
    'attributes
    Public Property TopSpeed As Integer
        Set(value As Integer)
            ' Ratings of this kind are 0 to 99 in bits 0-6, and bit 7 of the same byte may be set.
            ' The setter reads the current byte to decide whether to keep bit 7. A byte of 99 or
            ' less means bit 7 is clear, so the value is written bare. Otherwise 128 is added
            ' back. For example, 0xD0 (208) reads 80, and setting 75 writes 203.
            If playerData(Top_Speed_Offset) <= 99 Then
                ' The branch is chosen from the byte already stored, not from value, so bit 7
                ' keeps whatever state it had before the write. For example, a stored 40 set to 75
                ' writes 75, and bit 7 stays clear.
                playerData(Top_Speed_Offset) = CByte(value)
            Else
                ' CByte throws OverflowException for a value above 127 or below 0 here (or above
                ' 255 in the other branch).
                playerData(Top_Speed_Offset) = CByte(value + 128)
            End If
        End Set
        Get
            ' This assumes the low seven bits never exceed 99. A byte from 100 to 127 would take
            ' the second branch and come out negative.
            If playerData(Top_Speed_Offset) <= 99 Then
                ' A byte from 0 to 99 is the rating itself, widened from Byte to Integer. For
                ' example, 0x4B reads 75.
                Return playerData(Top_Speed_Offset)
            Else
                ' Subtracting 128 removes bit 7 and leaves the rating held in bits 0-6. For
                ' example, 0xE3 (227) reads 99.
                Return playerData(Top_Speed_Offset) - 128
            End If
        End Get
    End Property
    ''' <summary>
    ''' This small rating sits in bits 0-1 of its byte and is stored as value - 1. Neither accessor
    ''' touches bits 2-7. A set of 4 stores 3 in those bits, and 3 reads back as 3, so only 1 to 3
    ''' come back unchanged.
    ''' </summary>
    Public Property Defence_Resistance As Integer
        Set(value As Integer)
            ' The writer removes only bits 0-1 (byte Mod 4), the two that the getter reads.
            ' Bits 2-7 survive, and value - 1 is then added. For example, byte 133 set to 3
            ' becomes 133 - 1 + 2 = 134.
            Dim oldResistance As Integer = playerData(Defence_Resistance_Offset) Mod 4
            ' The multiplier is the weight of the field's lowest bit. A weight of 1 puts the field
            ' at bit 0, while WeakFootAcc uses 8 for a field that starts at bit 3.
            Dim offset As Integer = 1
            ' CByte raises OverflowException if the result leaves 0..255. For example, value 0 on
            ' byte 0 gives -1.
            playerData(Defence_Resistance_Offset) = CByte(playerData(Defence_Resistance_Offset) - oldResistance * offset + ((value - 1) * offset))
        End Set
        Get
            ' The reader keeps only bits 0-1 of the byte. It maps 0 to 1, 1 to 2, 2 to 3, and 3 to
            ' 3. For example, 0x85 (133) Mod 128 = 5, Mod 4 = 1, so it reads 2.
            Dim resistance As Integer = playerData(Defence_Resistance_Offset) Mod 128
            ' Each Mod by a smaller power of two strips one more high bit. After the last step
            ' only bits 0-1 remain, which is the same result as a single byte Mod 4.
            Dim value1 As Integer = resistance Mod 64
            Dim value2 As Integer = value1 Mod 32
            Dim value3 As Integer = value2 Mod 16
            Dim value4 As Integer = value3 Mod 8
            Dim value5 As Integer = value4 Mod 4

            ' A stored 3 is returned without the +1 shift, so a stored 2 and a stored 3 both read
            ' as 3. For example, byte 7 gives 7 Mod 4 = 3 and returns 3.
            If value5 > 2 Then
                Return value5
            Else
                Return value5 + 1
            End If
        End Get
    End Property
    ''' <summary>
    ''' Response uses the TopSpeed scheme on its own offset: a 0 to 99 rating in bits 0-6, with bit
    ''' 7 kept by the setter. For example, byte 0x9E (158) reads 30, and setting 45 on it writes
    ''' 173.
    ''' </summary>
    Public Property Response As Integer
        Set(value As Integer)
            ' As in TopSpeed, the old byte decides the branch, so this write leaves bit 7 clear.
            If playerData(Response_Offset) <= 99 Then
                playerData(Response_Offset) = CByte(value)
            Else
                playerData(Response_Offset) = CByte(value + 128)
            End If
        End Set
        Get
            If playerData(Response_Offset) <= 99 Then
                Return playerData(Response_Offset)
            Else
                Return playerData(Response_Offset) - 128
            End If
        End Get
    End Property
    ''' <summary>
    ''' Agility uses the same two-branch encoding as TopSpeed, at Agility_Offset. With bit 7 set,
    ''' the stored byte is the rating plus 128, so a rating of 85 with the flag on is kept as 213.
    ''' </summary>
    Public Property Agility As Integer
        Set(value As Integer)
            If playerData(Agility_Offset) <= 99 Then
                playerData(Agility_Offset) = CByte(value)
            Else
                playerData(Agility_Offset) = CByte(value + 128)
            End If
        End Set
        Get
            If playerData(Agility_Offset) <= 99 Then
                Return playerData(Agility_Offset)
            Else
                Return playerData(Agility_Offset) - 128
            End If
        End Get
    End Property
    ''' <summary>
    ''' DribbleAcc uses the same encoding at Dribble_Accuracy_Offset. For example, byte 0x50 (80) is
    ''' below 100, so it reads 80 directly.
    ''' </summary>
    Public Property DribbleAcc As Integer
        Set(value As Integer)
            If playerData(Dribble_Accuracy_Offset) <= 99 Then
                playerData(Dribble_Accuracy_Offset) = CByte(value)
            Else
                playerData(Dribble_Accuracy_Offset) = CByte(value + 128)
            End If
        End Set
        Get
            If playerData(Dribble_Accuracy_Offset) <= 99 Then
                Return playerData(Dribble_Accuracy_Offset)
            Else
                Return playerData(Dribble_Accuracy_Offset) - 128
            End If
        End Get
    End Property
    ''' <summary>
    ''' DribbleSpeed uses the same encoding at Dribble_Speed_Offset. A byte of exactly 99 still
    ''' takes the first branch and reads 99, while a byte of 128 reads 0.
    ''' </summary>
    Public Property DribbleSpeed As Integer
        Set(value As Integer)
            If playerData(Dribble_Speed_Offset) <= 99 Then
                playerData(Dribble_Speed_Offset) = CByte(value)
            Else
                playerData(Dribble_Speed_Offset) = CByte(value + 128)
            End If
        End Set
        Get
            If playerData(Dribble_Speed_Offset) <= 99 Then
                Return playerData(Dribble_Speed_Offset)
            Else
                Return playerData(Dribble_Speed_Offset) - 128
            End If
        End Get
    End Property
    ''' <summary>
    ''' ShortPassAcc uses the same encoding at Short_Pass_Accuracy_Offset. Setting 60 on a stored
    ''' 0xC1 (193) writes 188, which keeps bit 7.
    ''' </summary>
    Public Property ShortPassAcc As Integer
        Set(value As Integer)
            If playerData(Short_Pass_Accuracy_Offset) <= 99 Then
                playerData(Short_Pass_Accuracy_Offset) = CByte(value)
            Else
                playerData(Short_Pass_Accuracy_Offset) = CByte(value + 128)
            End If
        End Set
        Get
            If playerData(Short_Pass_Accuracy_Offset) <= 99 Then
                Return playerData(Short_Pass_Accuracy_Offset)
            Else
                Return playerData(Short_Pass_Accuracy_Offset) - 128
            End If
        End Get
    End Property
    ''' <summary>
    ''' ShortPassSpeed uses the same encoding at Short_Pass_Speed_Offset. For example, byte 0xFF
    ''' (255) takes the second branch and reads 127.
    ''' </summary>
    Public Property ShortPassSpeed As Integer
        Set(value As Integer)
            If playerData(Short_Pass_Speed_Offset) <= 99 Then
                playerData(Short_Pass_Speed_Offset) = CByte(value)
            Else
                playerData(Short_Pass_Speed_Offset) = CByte(value + 128)
            End If
        End Set
        Get
            If playerData(Short_Pass_Speed_Offset) <= 99 Then
                Return playerData(Short_Pass_Speed_Offset)
            Else
                Return playerData(Short_Pass_Speed_Offset) - 128
            End If
        End Get
    End Property
    ''' <summary>
    ''' LongPassAcc uses the same encoding at Long_Pass_Accuracy_Offset. The getter never writes, so
    ''' reading leaves bit 7 as it is.
    ''' </summary>
    Public Property LongPassAcc As Integer
        Set(value As Integer)
            If playerData(Long_Pass_Accuracy_Offset) <= 99 Then
                playerData(Long_Pass_Accuracy_Offset) = CByte(value)
            Else
                playerData(Long_Pass_Accuracy_Offset) = CByte(value + 128)
            End If
        End Set
        Get
            If playerData(Long_Pass_Accuracy_Offset) <= 99 Then
                Return playerData(Long_Pass_Accuracy_Offset)
            Else
                Return playerData(Long_Pass_Accuracy_Offset) - 128
            End If
        End Get
    End Property
    ''' <summary>
    ''' LongPassSpeed uses the same encoding at Long_Pass_Speed_Offset. For example, byte 0xB2 (178)
    ''' reads 50.
    ''' </summary>
    Public Property LongPassSpeed As Integer
        Set(value As Integer)
            If playerData(Long_Pass_Speed_Offset) <= 99 Then
                playerData(Long_Pass_Speed_Offset) = CByte(value)
            Else
                playerData(Long_Pass_Speed_Offset) = CByte(value + 128)
            End If
        End Set
        Get
            If playerData(Long_Pass_Speed_Offset) <= 99 Then
                Return playerData(Long_Pass_Speed_Offset)
            Else
                Return playerData(Long_Pass_Speed_Offset) - 128
            End If
        End Get
    End Property
    ''' <summary>
    ''' ShootAcc uses the same encoding at Shot_Accuracy_Offset. Setting 90 on a stored 12 takes the
    ''' first branch and writes 90.
    ''' </summary>
    Public Property ShootAcc As Integer
        Set(value As Integer)
            If playerData(Shot_Accuracy_Offset) <= 99 Then
                playerData(Shot_Accuracy_Offset) = CByte(value)
            Else
                playerData(Shot_Accuracy_Offset) = CByte(value + 128)
            End If
        End Set
        Get
            If playerData(Shot_Accuracy_Offset) <= 99 Then
                Return playerData(Shot_Accuracy_Offset)
            Else
                Return playerData(Shot_Accuracy_Offset) - 128
            End If
        End Get
    End Property
    ''' <summary>
    ''' ShootPower uses the same encoding at Shot_Power_Offset. Setting 70 on a stored 0x80 (128)
    ''' takes the second branch and writes 198.
    ''' </summary>
    Public Property ShootPower As Integer
        Set(value As Integer)
            If playerData(Shot_Power_Offset) <= 99 Then
                playerData(Shot_Power_Offset) = CByte(value)
            Else
                playerData(Shot_Power_Offset) = CByte(value + 128)
            End If
        End Set
        Get
            If playerData(Shot_Power_Offset) <= 99 Then
                Return playerData(Shot_Power_Offset)
            Else
                Return playerData(Shot_Power_Offset) - 128
            End If
        End Get
    End Property
    ''' <summary>
    ''' ShootTechnique uses the same encoding at Shot_Technique_Offset. For example, byte 0xCC (204)
    ''' reads 76.
    ''' </summary>
    Public Property ShootTechnique As Integer
        Set(value As Integer)
            If playerData(Shot_Technique_Offset) <= 99 Then
                playerData(Shot_Technique_Offset) = CByte(value)
            Else
                playerData(Shot_Technique_Offset) = CByte(value + 128)
            End If
        End Set
        Get
            If playerData(Shot_Technique_Offset) <= 99 Then
                Return playerData(Shot_Technique_Offset)
            Else
                Return playerData(Shot_Technique_Offset) - 128
            End If
        End Get
    End Property
    ''' <summary>
    ''' FKAcc uses the same encoding at Free_Kick_Accuracy_Offset. Setting 0 on a byte with bit 7
    ''' set writes 128, which reads back as 0.
    ''' </summary>
    Public Property FKAcc As Integer
        Set(value As Integer)
            If playerData(Free_Kick_Accuracy_Offset) <= 99 Then
                playerData(Free_Kick_Accuracy_Offset) = CByte(value)
            Else
                playerData(Free_Kick_Accuracy_Offset) = CByte(value + 128)
            End If
        End Set
        Get
            If playerData(Free_Kick_Accuracy_Offset) <= 99 Then
                Return playerData(Free_Kick_Accuracy_Offset)
            Else
                Return playerData(Free_Kick_Accuracy_Offset) - 128
            End If
        End Get
    End Property
    ''' <summary>
    ''' Swerve uses the same encoding at Swerve_Offset. For example, byte 0x41 (65) is below 100 and
    ''' reads 65.
    ''' </summary>
    Public Property Swerve As Integer
        Set(value As Integer)
            If playerData(Swerve_Offset) <= 99 Then
                playerData(Swerve_Offset) = CByte(value)
            Else
                playerData(Swerve_Offset) = CByte(value + 128)
            End If
        End Set
        Get
            If playerData(Swerve_Offset) <= 99 Then
                Return playerData(Swerve_Offset)
            Else
                Return playerData(Swerve_Offset) - 128
            End If
        End Get
    End Property
    ''' <summary>
    ''' Header uses the same encoding at Header_Offset. For example, byte 0xE0 (224) reads 96.
    ''' </summary>
    Public Property Header As Integer
        Set(value As Integer)
            If playerData(Header_Offset) <= 99 Then
                playerData(Header_Offset) = CByte(value)
            Else
                playerData(Header_Offset) = CByte(value + 128)
            End If
        End Set
        Get
            If playerData(Header_Offset) <= 99 Then
                Return playerData(Header_Offset)
            Else
                Return playerData(Header_Offset) - 128
            End If
        End Get
    End Property
    ''' <summary>
    ''' Jump uses the same encoding at Jump_Offset. Setting 99 on a stored 0x90 (144) writes 227, so
    ''' bit 7 survives.
    ''' </summary>
    Public Property Jump As Integer
        Set(value As Integer)
            If playerData(Jump_Offset) <= 99 Then
                playerData(Jump_Offset) = CByte(value)
            Else
                playerData(Jump_Offset) = CByte(value + 128)
            End If
        End Set
        Get
            If playerData(Jump_Offset) <= 99 Then
                Return playerData(Jump_Offset)
            Else
                Return playerData(Jump_Offset) - 128
            End If
        End Get
    End Property
    ''' <summary>
    ''' TeamWork uses the same encoding at Teamwork_Offset. A zero byte reads 0, and setting 55 on
    ''' it writes 55.
    ''' </summary>
    Public Property TeamWork As Integer
        Set(value As Integer)
            If playerData(Teamwork_Offset) <= 99 Then
                playerData(Teamwork_Offset) = CByte(value)
            Else
                playerData(Teamwork_Offset) = CByte(value + 128)
            End If
        End Set
        Get
            If playerData(Teamwork_Offset) <= 99 Then
                Return playerData(Teamwork_Offset)
            Else
                Return playerData(Teamwork_Offset) - 128
            End If
        End Get
    End Property
    ''' <summary>
    ''' Unlike the ratings above, Technique has no 99 threshold. It reads all seven low bits, so any
    ''' byte yields 0 to 127.
    ''' </summary>
    Public Property Technique As Integer
        Set(value As Integer)
            ' Technique is bits 0-6 stored as is, with no -1 shift. Bit 7 is kept. The value must
            ' be 0 to 127, or the result no longer fits in a byte and the assignment overflows.
            Dim oldValue As Integer = playerData(Technique_Offset) Mod 128
            ' The weight of 1 places the field at bit 0. For example, byte 0xC5 (197) set to 70
            ' becomes 197 - 69 + 70 = 198, so bit 7 is still set.
            Dim offset As Integer = 1
            ' No CByte is used here. The Integer result is narrowed on assignment to the Byte
            ' element, and that narrowing overflows the same way outside 0..255.
            playerData(Technique_Offset) = playerData(Technique_Offset) - oldValue * offset + value * offset
        End Set
        Get
            ' Mod 128 drops bit 7 alone. For example, 0xC5 (197) gives 69.
            Dim value1 As Integer = playerData(Technique_Offset) Mod 128
            Return value1
        End Get
    End Property
    ''' <summary>
    ''' Attack_Resistance is the same 1-to-3 field in bits 0-1 as Defence_Resistance, stored as
    ''' value - 1, but at Attack_Resistance_Offset.
    ''' </summary>
    Public Property Attack_Resistance As Integer
        Set(value As Integer)
            ' Unlike Defence_Resistance, only bits 0-1 are removed (the Mod chain ends at Mod 4),
            ' so bits 2-7 are kept. For example, byte 0x2E (46): 46 Mod 4 = 2, and setting 2 gives
            ' 46 - 2 + 1 = 45.
            Dim oldResistance As Integer = playerData(Attack_Resistance_Offset) Mod 128
            ' The chain reduces the old byte to its bits 0-1, which are then subtracted before the
            ' new value - 1 is added.
            Dim resistance As Integer = oldResistance Mod 64
            Dim value1 As Integer = resistance Mod 32
            Dim value2 As Integer = value1 Mod 16
            Dim value3 As Integer = value2 Mod 8
            Dim value4 As Integer = value3 Mod 4
            Dim offset As Integer = 1
            ' For example, byte 0x2E (46) set to 1 gives 46 - 2 + 0 = 44. CByte throws if the
            ' result drops below 0, as with value 0 on a byte whose bits 0-1 are clear.
            playerData(Attack_Resistance_Offset) = CByte(playerData(Attack_Resistance_Offset) - value4 * offset + ((value - 1) * offset))
        End Set
        Get
            ' This uses the same 0->1, 1->2, 2->3, 3->3 mapping of bits 0-1 as Defence_Resistance.
            ' The chained Mod operations equal a single Mod 4.
            Dim resistance As Integer = playerData(Attack_Resistance_Offset) Mod 128
            Dim value1 As Integer = resistance Mod 64
            Dim value2 As Integer = value1 Mod 32
            Dim value3 As Integer = value2 Mod 16
            Dim value4 As Integer = value3 Mod 8
            Dim value5 As Integer = value4 Mod 4

            If value5 > 2 Then
                Return value5
            Else
                Return value5 + 1
            End If
        End Get
    End Property
    ''' <summary>
    ''' Mentality uses the TopSpeed encoding at Mentality_Offset. For example, byte 0xA5 (165) reads
    ''' 37.
    ''' </summary>
    Public Property Mentality As Integer
        Set(value As Integer)
            If playerData(Mentality_Offset) <= 99 Then
                playerData(Mentality_Offset) = CByte(value)
            Else
                playerData(Mentality_Offset) = CByte(value + 128)
            End If
        End Set
        Get
            If playerData(Mentality_Offset) <= 99 Then
                Return playerData(Mentality_Offset)
            Else
                Return playerData(Mentality_Offset) - 128
            End If
        End Get
    End Property
    ''' <summary>
    ''' GKSkill uses the same encoding at GK_Skills_Offset. Setting 40 on a stored 0xFF writes 168,
    ''' so bit 7 is kept.
    ''' </summary>
    Public Property GKSkill As Integer
        Set(value As Integer)
            If playerData(GK_Skills_Offset) <= 99 Then
                playerData(GK_Skills_Offset) = CByte(value)
            Else
                playerData(GK_Skills_Offset) = CByte(value + 128)
            End If
        End Set
        Get
            If playerData(GK_Skills_Offset) <= 99 Then
                Return playerData(GK_Skills_Offset)
            Else
                Return playerData(GK_Skills_Offset) - 128
            End If
        End Get
    End Property
    Public Property ConditionFitness As Integer
        Set(value As Integer)
            ' The star value is bits 0-2, stored as value - 1, so the range is 1 to 8. Bits 3-7
            ' are kept. For example, 0x2C (44): 44 Mod 64 Mod 8 = 4, so it reads 5. Setting 2
            ' gives 44 - 4 + 1 = 41.
            Dim old_value As Integer = playerData(Condition_Fitness_Offset) Mod 64
            ' Mod 64 followed by Mod 8 leaves only bits 0-2. The Mod 64 step does not change the
            ' result.
            Dim old_star_value As Integer = old_value Mod 8
            ' A weight of 1 puts the star field at bit 0, so the old field and the new value - 1
            ' are both taken and added in units.
            Dim offset As Integer = 1
            ' The same implicit narrowing applies as in Technique. Value 0 on a byte whose bits
            ' 0-2 are clear gives -1 and throws.
            playerData(Condition_Fitness_Offset) = playerData(Condition_Fitness_Offset) - old_star_value * offset + ((value - 1) * offset)
        End Set
        Get
            Dim old_value As Integer = playerData(Condition_Fitness_Offset) Mod 64
            Dim old_star_value As Integer = old_value Mod 8

            ' Adding 1 makes the read range 1 to 8. For example, a byte whose bits 0-2 are clear
            ' reads 1.
            Return old_star_value + 1
        End Get
    End Property
    Public Property WeakFootAcc As Integer
        Set(value As Integer)
            ' The star value lives in bits 3-5, stored as value - 1, so the range is 1 to 8. Bits
            ' 0-2, 6 and 7 are kept. For example, 0x1A (26): 26 Mod 64 \ 8 = 3, so it reads 4.
            ' Setting 6 gives 26 - 24 + 40 = 42.
            Dim old_value As Integer = playerData(Weak_Foot_Accuracy_Offset) Mod 64
            ' The value Mod 64 is 0 to 63, so \ 8 returns bits 3-5 as 0 to 7. The integer division
            ' throws away bits 0-2.
            Dim old_star_value As Integer = old_value \ 8
            ' 8 is the weight of bit 3. The old field is removed and the new one is added at that
            ' position, without touching the bits below.
            Dim offset As Integer = 8
            ' The assignment to a Byte throws OverflowException if value is outside 1..8, because
            ' the result then leaves 0..255.
            playerData(Weak_Foot_Accuracy_Offset) = playerData(Weak_Foot_Accuracy_Offset) - old_star_value * offset + ((value - 1) * offset)
        End Set
        Get
            Dim old_value As Integer = playerData(Weak_Foot_Accuracy_Offset) Mod 64
            Dim old_star_value As Integer = old_value \ 8

            ' For example, byte 0x07 has bits 3-5 clear and reads 1.
            Return old_star_value + 1
        End Get
    End Property
    Public Property WeakFootFreq As Integer
        Set(value As Integer)
            ' This uses the same bits 3-5 layout and value - 1 storage as WeakFootAcc, on its own
            ' offset.
            Dim old_value As Integer = playerData(Weak_Foot_Frequence_Offset) Mod 64
            Dim old_star_value As Integer = old_value \ 8
            Dim offset As Integer = 8
            ' For example, byte 0x3F (63) has field 7 and reads 8. Setting 1 on it gives 63 - 56 +
            ' 0 = 7, so bits 0-2 stay set.
            playerData(Weak_Foot_Frequence_Offset) = playerData(Weak_Foot_Frequence_Offset) - old_star_value * offset + ((value - 1) * offset)
        End Set
        Get
            Dim old_value As Integer = playerData(Weak_Foot_Frequence_Offset) Mod 64
            Dim old_star_value As Integer = old_value \ 8

            ' This returns 1 to 8, matching the value - 1 storage in the setter.
            Return old_star_value + 1
        End Get
    End Property
    Public Property GK As Boolean
        Set(value As Boolean)
            ' Position flags are bit 7 of their byte. \ 128 gives 1 when it is set. Adding or
            ' subtracting 128 only when the state differs keeps bits 0-6 and never overflows the
            ' byte.
            Dim old_GK As Integer = playerData(GK_Offset) \ 128
            ' Both operands of And are Booleans, so both are evaluated and the test is a plain
            ' logical and. For example, byte 0x12 (18) set True becomes 146.
            If value = True And old_GK < 1 Then
                playerData(GK_Offset) += 128
            ElseIf value = False And old_GK > 0 Then
                ' Clearing subtracts exactly the bit's weight. For example, 146 becomes 18 again,
                ' with bits 0-6 as they were.
                playerData(GK_Offset) -= 128
            End If
        End Set
        Get
            ' Any byte of 128 or more means the flag is on. The lower seven bits play no part in
            ' this reading.
            Dim old_GK As Integer = playerData(GK_Offset) \ 128
            ' For example, 0x80 reads True and 0x7F reads False.
            If old_GK > 0 Then Return True
            Return False
        End Get
    End Property
    ''' <summary>
    ''' RB uses the same bit 7 toggle as GK, at RB_Offset. For example, byte 200 set False becomes
    ''' 72.
    ''' </summary>
    Public Property RB As Boolean
        Set(value As Boolean)
            Dim old_RB As Integer = playerData(RB_Offset) \ 128
            If value = True And old_RB < 1 Then
                playerData(RB_Offset) += 128
            ElseIf value = False And old_RB > 0 Then
                playerData(RB_Offset) -= 128
            End If
        End Set
        Get
            Dim old_RB As Integer = playerData(RB_Offset) \ 128
            If old_RB > 0 Then Return True
            Return False
        End Get
    End Property
    ''' <summary>
    ''' CB uses the same bit 7 toggle, at CB_Offset. Setting True twice adds 128 only once, because
    ''' the second call sees the bit already set.
    ''' </summary>
    Public Property CB As Boolean
        Set(value As Boolean)
            Dim old_CB As Integer = playerData(CB_Offset) \ 128
            If value = True And old_CB < 1 Then
                playerData(CB_Offset) += 128
            ElseIf value = False And old_CB > 0 Then
                playerData(CB_Offset) -= 128
            End If
        End Set
        Get
            Dim old_CB As Integer = playerData(CB_Offset) \ 128
            If old_CB > 0 Then Return True
            Return False
        End Get
    End Property

    ''' <summary>
    ''' SW uses the same bit 7 toggle, at SW_Offset.
    ''' </summary>
    Public Property SW As Boolean
        Set(value As Boolean)
            Dim old_SW As Integer = playerData(SW_Offset) \ 128
            If value = True And old_SW < 1 Then
                playerData(SW_Offset) += 128
            ElseIf value = False And old_SW > 0 Then
                playerData(SW_Offset) -= 128
            End If
        End Set
        Get
            Dim old_SW As Integer = playerData(SW_Offset) \ 128
            If old_SW > 0 Then Return True
            Return False
        End Get
    End Property
    ''' <summary>
    ''' LB uses the same bit 7 toggle, at LB_Offset. For example, byte 0x3C (60) set True becomes
    ''' 188.
    ''' </summary>
    Public Property LB As Boolean
        Set(value As Boolean)
            Dim old_LB As Integer = playerData(LB_Offset) \ 128
            If value = True And old_LB < 1 Then
                playerData(LB_Offset) += 128
            ElseIf value = False And old_LB > 0 Then
                playerData(LB_Offset) -= 128
            End If
        End Set
        Get
            Dim old_LB As Integer = playerData(LB_Offset) \ 128
            If old_LB > 0 Then Return True
            Return False
        End Get
    End Property
    ''' <summary>
    ''' RMF uses the same bit 7 toggle, at RMF_Offset.
    ''' </summary>
    Public Property RMF As Boolean
        Set(value As Boolean)
            Dim old_RMF As Integer = playerData(RMF_Offset) \ 128
            If value = True And old_RMF < 1 Then
                playerData(RMF_Offset) += 128
            ElseIf value = False And old_RMF > 0 Then
                playerData(RMF_Offset) -= 128
            End If
        End Set
        Get
            Dim old_RMF As Integer = playerData(RMF_Offset) \ 128
            If old_RMF > 0 Then Return True
            Return False
        End Get
    End Property

    ''' <summary>
    ''' AMF uses the same bit 7 toggle, at AMF_Offset. For example, byte 0xFF set False becomes 127.
    ''' </summary>
    Public Property AMF As Boolean
        Set(value As Boolean)
            Dim old_AMF As Integer = playerData(AMF_Offset) \ 128
            If value = True And old_AMF < 1 Then
                playerData(AMF_Offset) += 128
            ElseIf value = False And old_AMF > 0 Then
                playerData(AMF_Offset) -= 128
            End If
        End Set
        Get
            Dim old_AMF As Integer = playerData(AMF_Offset) \ 128
            If old_AMF > 0 Then Return True
            Return False
        End Get
    End Property
    ''' <summary>
    ''' CMF uses the same bit 7 toggle, at CMF_Offset.
    ''' </summary>
    Public Property CMF As Boolean
        Set(value As Boolean)
            Dim old_CMF As Integer = playerData(CMF_Offset) \ 128
            If value = True And old_CMF < 1 Then
                playerData(CMF_Offset) += 128
            ElseIf value = False And old_CMF > 0 Then
                playerData(CMF_Offset) -= 128
            End If
        End Set
        Get
            Dim old_CMF As Integer = playerData(CMF_Offset) \ 128
            If old_CMF > 0 Then Return True
            Return False
        End Get
    End Property

    ''' <summary>
    ''' DMF uses the same bit 7 toggle, at DMF_Offset. A byte of exactly 128 reads True, and
    ''' clearing it leaves 0.
    ''' </summary>
    Public Property DMF As Boolean
        Set(value As Boolean)
            Dim old_DMF As Integer = playerData(DMF_Offset) \ 128
            If value = True And old_DMF < 1 Then
                playerData(DMF_Offset) += 128
            ElseIf value = False And old_DMF > 0 Then
                playerData(DMF_Offset) -= 128
            End If
        End Set
        Get
            Dim old_DMF As Integer = playerData(DMF_Offset) \ 128
            If old_DMF > 0 Then Return True
            Return False
        End Get
    End Property
    ''' <summary>
    ''' LMF uses the same bit 7 toggle, at LMF_Offset.
    ''' </summary>
    Public Property LMF As Boolean
        Set(value As Boolean)
            Dim old_LMF As Integer = playerData(LMF_Offset) \ 128
            If value = True And old_LMF < 1 Then
                playerData(LMF_Offset) += 128
            ElseIf value = False And old_LMF > 0 Then
                playerData(LMF_Offset) -= 128
            End If
        End Set
        Get
            Dim old_LMF As Integer = playerData(LMF_Offset) \ 128
            If old_LMF > 0 Then Return True
            Return False
        End Get
    End Property
    ''' <summary>
    ''' RWF uses the same bit 7 toggle, at RWF_Offset.
    ''' </summary>
    Public Property RWF As Boolean
        Set(value As Boolean)
            Dim old_RWF As Integer = playerData(RWF_Offset) \ 128
            If value = True And old_RWF < 1 Then
                playerData(RWF_Offset) += 128
            ElseIf value = False And old_RWF > 0 Then
                playerData(RWF_Offset) -= 128
            End If
        End Set
        Get
            Dim old_RWF As Integer = playerData(RWF_Offset) \ 128
            If old_RWF > 0 Then Return True
            Return False
        End Get
    End Property

    ''' <summary>
    ''' SS uses the same bit 7 toggle, at SS_Offset. For example, byte 0x01 set True becomes 129.
    ''' </summary>
    Public Property SS As Boolean
        Set(value As Boolean)
            Dim old_SS As Integer = playerData(SS_Offset) \ 128
            If value = True And old_SS < 1 Then
                playerData(SS_Offset) += 128
            ElseIf value = False And old_SS > 0 Then
                playerData(SS_Offset) -= 128
            End If
        End Set
        Get
            Dim old_SS As Integer = playerData(SS_Offset) \ 128
            If old_SS > 0 Then Return True
            Return False
        End Get
    End Property
    ''' <summary>
    ''' CF uses the same bit 7 toggle, at CF_Offset.
    ''' </summary>
    Public Property CF As Boolean
        Set(value As Boolean)
            Dim old_CF As Integer = playerData(CF_Offset) \ 128
            If value = True And old_CF < 1 Then
                playerData(CF_Offset) += 128
            ElseIf value = False And old_CF > 0 Then
                playerData(CF_Offset) -= 128
            End If
        End Set
        Get
            Dim old_CF As Integer = playerData(CF_Offset) \ 128
            If old_CF > 0 Then Return True
            Return False
        End Get
    End Property
    ''' <summary>
    ''' LWF uses the same bit 7 toggle, at LWF_Offset.
    ''' </summary>
    Public Property LWF As Boolean
        Set(value As Boolean)
            Dim old_LWF As Integer = playerData(LWF_Offset) \ 128
            If value = True And old_LWF < 1 Then
                playerData(LWF_Offset) += 128
            ElseIf value = False And old_LWF > 0 Then
                playerData(LWF_Offset) -= 128
            End If
        End Set
        Get
            Dim old_LWF As Integer = playerData(LWF_Offset) \ 128
            If old_LWF > 0 Then Return True
            Return False
        End Get
    End Property

    Public Property Registered_Position As String
        Set(value As String)
            ' The position is the high nibble (bits 4-7). The low nibble is kept because only
            ' old_pos * 16 is subtracted. For example, byte 0x37 (55) is nibble 3 = "LB", and
            ' setting "AMF" gives 55 - 48 + 144 = 151.
            Dim old_pos As Integer = playerData(Registered_Position_Offset) \ 16
            ' The comparison is against exact strings only. A value that matches none of the
            ' branches leaves the byte unchanged.
            If value = "GK" Then
                ' GK adds 0, so this branch only clears the high nibble. For example, byte 0x37
                ' (55) becomes 0x07.
                playerData(Registered_Position_Offset) = CByte(playerData(Registered_Position_Offset) - old_pos * 16 + 0)

            ElseIf value = "SW" Then
                ' Each name adds its nibble times 16. SW is nibble 1, so it adds 16.
                playerData(Registered_Position_Offset) = CByte(playerData(Registered_Position_Offset) - old_pos * 16 + 16)

            ElseIf value = "CB" Then
                playerData(Registered_Position_Offset) = CByte(playerData(Registered_Position_Offset) - old_pos * 16 + 32)

            ElseIf value = "LB" Then
                playerData(Registered_Position_Offset) = CByte(playerData(Registered_Position_Offset) - old_pos * 16 + 48)


            ElseIf value = "RB" Then
                playerData(Registered_Position_Offset) = CByte(playerData(Registered_Position_Offset) - old_pos * 16 + 64)

            ElseIf value = "DMF" Then
                playerData(Registered_Position_Offset) = CByte(playerData(Registered_Position_Offset) - old_pos * 16 + 80)

            ElseIf value = "CMF" Then
                playerData(Registered_Position_Offset) = CByte(playerData(Registered_Position_Offset) - old_pos * 16 + 96)

            ElseIf value = "LMF" Then
                playerData(Registered_Position_Offset) = CByte(playerData(Registered_Position_Offset) - old_pos * 16 + 112)


            ElseIf value = "RMF" Then
                ' From RMF (nibble 8) upward, the added value sets bit 7 of this byte.
                playerData(Registered_Position_Offset) = CByte(playerData(Registered_Position_Offset) - old_pos * 16 + 128)

            ElseIf value = "AMF" Then
                playerData(Registered_Position_Offset) = CByte(playerData(Registered_Position_Offset) - old_pos * 16 + 144)


            ElseIf value = "LWF" Then
                playerData(Registered_Position_Offset) = CByte(playerData(Registered_Position_Offset) - old_pos * 16 + 160)


            ElseIf value = "RWF" Then
                playerData(Registered_Position_Offset) = CByte(playerData(Registered_Position_Offset) - old_pos * 16 + 176)

            ElseIf value = "SS" Then
                playerData(Registered_Position_Offset) = CByte(playerData(Registered_Position_Offset) - old_pos * 16 + 192)

            ElseIf value = "CF" Then
                ' CF is nibble 13 (208). After subtraction the remainder is the low nibble, at
                ' most 15, so the largest result is 223 and CByte cannot overflow in any branch.
                playerData(Registered_Position_Offset) = CByte(playerData(Registered_Position_Offset) - old_pos * 16 + 208)


            End If
        End Set
        Get
            ' Nibbles 0 to 13 follow the same order as the setter. Nibbles 14 and 15 have no name
            ' and fall through to "GK".
            Dim pos As Integer = playerData(Registered_Position_Offset) \ 16

            ' The nibble comes from integer division by 16. For example, 0x97 (151) gives 9, which
            ' reads as "AMF".
            If pos = 0 Then
                Return "GK"

            ElseIf pos = 1 Then
                Return "SW"

            ElseIf pos = 2 Then
                Return "CB"

            ElseIf pos = 3 Then
                Return "LB"

            ElseIf pos = 4 Then
                Return "RB"
            ElseIf pos = 5 Then
                Return "DMF"

            ElseIf pos = 6 Then
                Return "CMF"

            ElseIf pos = 7 Then
                Return "LMF"

            ElseIf pos = 8 Then
                Return "RMF"

            ElseIf pos = 9 Then
                Return "AMF"

            ElseIf pos = 10 Then
                Return "LWF"

            ElseIf pos = 11 Then
                Return "RWF"

            ElseIf pos = 12 Then
                Return "SS"

            ElseIf pos = 13 Then
                ' Bytes 0xD0 to 0xDF give nibble 13.
                Return "CF"

            Else
                Return "GK"

            End If
        End Get

    End Property
    ''' <summary>
    ''' The stored side is relative to the strong foot, not absolute. Bit 0 of the byte at
    ''' Stronger_Foot_Offset is the strong foot (1 = Left, 0 = Right), and bits 6-7 of the
    ''' Favoured_Side_Offset byte hold 0 = strong side, 1 = weak side, 2 = both, 3 = nothing. Bits
    ''' 0-5 of that byte are always kept.
    ''' </summary>
    Public Property FavouredSide As String
        Set(value As String)
            Dim FavSide As Integer = 0
            Dim StrongFootSide As String = ""
            Dim WeakFootSide As String = ""
            Dim temp As Integer = 0
            ' Mod 32 and then Mod 2 together leave only bit 0 of the byte.
            FavSide = playerData(Stronger_Foot_Offset) Mod 32
            Dim leftFoot As Integer = 0
            leftFoot = FavSide Mod 2
            ' For example, a Stronger_Foot_Offset byte of 0x21 (33) gives 33 Mod 32 = 1, then Mod
            ' 2 = 1, so the strong foot is "Left".
            If leftFoot > 0 Then
                StrongFootSide = "Left"
                WeakFootSide = "Right"
            Else
                StrongFootSide = "Right"
                WeakFootSide = "Left"
            End If

            'get fav side
            temp = playerData(Favoured_Side_Offset) \ 64

            ' "Right" and "Left" become 0 or 64 depending on the strong foot. A left-footed player
            ' (leftFoot = 1) set to "Right" stores 64, the weak side. A right-footed player set to
            ' "Right" stores 0.
            If leftFoot = 0 And value = "Right" Then
                ' For a right-footed player, "Right" is the strong side, so bits 6-7 become 0 and
                ' bits 0-5 stay. For example, byte 0xC5 (197) has temp 3 and becomes 197 - 192 + 0
                ' = 5.
                playerData(Favoured_Side_Offset) = CByte(playerData(Favoured_Side_Offset) - temp * 64 + 0)

            ElseIf leftFoot = 1 And value = "Right" Then
                ' For example, a left-footed player with byte 0x05 set to "Right" stores 69, which
                ' is weak side 1 in bits 6-7.
                playerData(Favoured_Side_Offset) = CByte(playerData(Favoured_Side_Offset) - temp * 64 + 64)

            ElseIf leftFoot = 1 And value = "Left" Then
                ' For a left-footed player, "Left" is the strong side, so the stored field is 0.
                playerData(Favoured_Side_Offset) = CByte(playerData(Favoured_Side_Offset) - temp * 64 + 0)

            ElseIf leftFoot = 0 And value = "Left" Then
                ' For a right-footed player, "Left" is the weak side, so the stored field is 1,
                ' which is weight 64.
                playerData(Favoured_Side_Offset) = CByte(playerData(Favoured_Side_Offset) - temp * 64 + 64)


            ElseIf value = "Both" Then
                ' "Both" and "Nothing" store 2 and 3 whatever the strong foot is. For example,
                ' byte 0x45 (69) set to "Both" becomes 69 - 64 + 128 = 133.
                playerData(Favoured_Side_Offset) = CByte(playerData(Favoured_Side_Offset) - temp * 64 + 128)
            ElseIf value = "Nothing" Then
                ' The low six bits are at most 63, so 192 plus them is at most 255 and CByte does
                ' not overflow. A string that exactly matches none of the four names leaves the
                ' byte as it was.
                playerData(Favoured_Side_Offset) = CByte(playerData(Favoured_Side_Offset) - temp * 64 + 192)
            ElseIf leftFoot > 1 And value = "Both" Then
                If StrongFootSide = value Then
                    If playerData(Favoured_Side_Offset) > 128 Then
                        playerData(Favoured_Side_Offset) -= 128
                    ElseIf playerData(Favoured_Side_Offset) > 64 And playerData(Favoured_Side_Offset) < 128 Then
                        playerData(Favoured_Side_Offset) -= 64
                    ElseIf playerData(Favoured_Side_Offset) >= 64 Then
                        If playerData(Favoured_Side_Offset) > 128 Then
                            playerData(Favoured_Side_Offset) -= 64
                        ElseIf playerData(Favoured_Side_Offset) > 64 And playerData(Favoured_Side_Offset) < 128 Then
                        ElseIf playerData(Favoured_Side_Offset) < 64 Then
                            playerData(Favoured_Side_Offset) += 64
                        End If


                    End If
                End If
            End If
        End Set
        Get
            Dim FavSide As Integer = 0
            Dim StrongFootSide As String = ""
            Dim WeakFootSide As String = ""
            Dim temp As Integer = 0
            'strong foot
            FavSide = playerData(Stronger_Foot_Offset) Mod 32
            Dim leftFoot As Integer = 0
            leftFoot = FavSide Mod 2
            If leftFoot > 0 Then
                StrongFootSide = "Left"
                WeakFootSide = "Right"
            Else
                StrongFootSide = "Right"
                WeakFootSide = "Left"
            End If
            'get fav side
            temp = playerData(Favoured_Side_Offset) \ 64
            ' 0 and 1 are turned back into an absolute side through the strong foot. For example,
            ' with bit 0 = 1 and bits 6-7 = 1, this returns "Right".
            If temp = 0 Then
                ' For example, a right-footed player (bit 0 clear) with bits 6-7 at 0 reads
                ' "Right".
                Return StrongFootSide
            ElseIf temp = 1 Then
                ' For example, a right-footed player with bits 6-7 at 1 reads "Left", which is the
                ' weak foot's side.
                Return WeakFootSide
            ElseIf temp = 2 Then
                ' A stored 2 reads "Both" whatever the strong foot is, matching what the setter
                ' writes.
                Return "Both"
            End If
            ' Reached only when bits 6-7 are both set (byte 192 or above).
            Return "Nothing"
        End Get
    End Property

    Public Property P01 As Boolean
        Set(value As Boolean)
            ' P01 is bit 7 of its byte. The byte is at most 255, so \ 128 yields only 0 or 1.
            Dim p As Integer = playerData(P01_Offset) \ 128
            If value = True And p < 1 Then
                ' For example, byte 0x05 set True becomes 133, and bits 0-6 are unchanged.
                playerData(P01_Offset) += 128
            ElseIf value = False And p > 0 Then
                playerData(P01_Offset) -= 128
            End If
        End Set
        Get
            Dim p As Integer = playerData(P01_Offset) \ 128
            ' Any byte of 128 or more reads True. The lower seven bits have no effect.
            If p > 0 Then Return True
            Return False
        End Get
    End Property
    Public Property P02 As Boolean
        Set(value As Boolean)
            ' P02 is bit 0 of its byte. The Mod chain from 128 down to 2 equals a single Mod 2.
            Dim p1 As Integer = playerData(P02_Offset) Mod 128
            Dim p2 As Integer = p1 Mod 64
            Dim p3 As Integer = p2 Mod 32
            Dim p4 As Integer = p3 Mod 16
            Dim p5 As Integer = p4 Mod 8
            Dim p6 As Integer = p5 Mod 4
            Dim p7 As Integer = p6 Mod 2

            ' The bit's weight is added or subtracted only when the flag actually changes.
            ' Repeated sets are therefore harmless, and the other bits are never touched.
            If value = True And p7 < 1 Then
                ' Bit 0 is clear in this branch, so adding 1 cannot carry into bit 1. For example,
                ' 0x06 becomes 0x07.
                playerData(P02_Offset) += 1
            ElseIf value = False And p7 > 0 Then
                playerData(P02_Offset) -= 1
            End If

        End Set
        Get

            Dim p1 As Integer = playerData(P02_Offset) Mod 128
            Dim p2 As Integer = p1 Mod 64
            Dim p3 As Integer = p2 Mod 32
            Dim p4 As Integer = p3 Mod 16
            Dim p5 As Integer = p4 Mod 8
            Dim p6 As Integer = p5 Mod 4
            Dim p7 As Integer = p6 Mod 2
            ' For example, 0x81 (129) reads True. Bit 7 plays no part, because only bit 0 survives
            ' the chain.
            If p7 > 0 Then Return True
            Return False

        End Get
    End Property
    Public Property P03 As Boolean
        Set(value As Boolean)
            Dim p1 As Integer = playerData(P03_Offset) Mod 128
            Dim p2 As Integer = p1 Mod 64
            Dim p3 As Integer = p2 Mod 32
            Dim p4 As Integer = p3 Mod 16
            Dim p5 As Integer = p4 Mod 8
            Dim p6 As Integer = p5 Mod 4
            ' P03 is bit 1. The final \ 2 of a value in 0..3 gives 1 only when bit 1 is set. For
            ' example, byte 0x06: Mod 4 = 2, \ 2 = 1, so it reads True.
            Dim p7 As Integer = p6 \ 2

            If value = True And p7 < 1 Then
                ' 2 is the weight of bit 1. For example, byte 0x05 set True becomes 7, and
                ' clearing it gives 5 again.
                playerData(P03_Offset) += 2
            ElseIf value = False And p7 > 0 Then
                playerData(P03_Offset) -= 2
            End If

        End Set
        Get

            Dim p1 As Integer = playerData(P03_Offset) Mod 128
            Dim p2 As Integer = p1 Mod 64
            Dim p3 As Integer = p2 Mod 32
            Dim p4 As Integer = p3 Mod 16
            Dim p5 As Integer = p4 Mod 8
            Dim p6 As Integer = p5 Mod 4
            Dim p7 As Integer = p6 \ 2
            ' For example, byte 0x05 gives Mod 4 = 1, and \ 2 = 0, so it reads False.
            If p7 > 0 Then Return True
            Return False

        End Get
    End Property
    Public Property P04 As Boolean
        Set(value As Boolean)
            Dim p1 As Integer = playerData(P04_Offset) Mod 128
            Dim p2 As Integer = p1 Mod 64
            Dim p3 As Integer = p2 Mod 32
            Dim p4 As Integer = p3 Mod 16
            Dim p5 As Integer = p4 Mod 8
            ' P04 is bit 2. (byte Mod 8) \ 4 isolates it. For example, byte 0x0D (13): 13 Mod 8 =
            ' 5, \ 4 = 1, so it reads True. Clearing it gives 9.
            Dim p6 As Integer = p5 \ 4


            If value = True And p6 < 1 Then
                ' 4 is the weight of bit 2. For example, byte 0x02 set True becomes 6.
                playerData(P04_Offset) += 4
            ElseIf value = False And p6 > 0 Then
                playerData(P04_Offset) -= 4
            End If

        End Set
        Get
            Dim p1 As Integer = playerData(P04_Offset) Mod 128
            Dim p2 As Integer = p1 Mod 64
            Dim p3 As Integer = p2 Mod 32
            Dim p4 As Integer = p3 Mod 16
            Dim p5 As Integer = p4 Mod 8
            Dim p6 As Integer = p5 \ 4

            ' The value is 1 only when bit 2 is set. For example, byte 0x0B (11) gives Mod 8 = 3,
            ' and \ 4 = 0, so it reads False.
            If p6 > 0 Then Return True
            Return False
        End Get
    End Property
    Public Property P05 As Boolean
        Set(value As Boolean)
            Dim p1 As Integer = playerData(P05_Offset) Mod 128
            Dim p2 As Integer = p1 Mod 64
            Dim p3 As Integer = p2 Mod 32
            Dim p4 As Integer = p3 Mod 16
            ' P05 is bit 3. (byte Mod 16) \ 8 isolates it. For example, byte 0x0A (10): Mod 16 =
            ' 10, \ 8 = 1, so it reads True.
            Dim p5 As Integer = p4 \ 8


            If value = True And p5 < 1 Then
                ' 8 is the weight of bit 3. For example, byte 0x81 (129) set True becomes 137, and
                ' bit 7 stays set.
                playerData(P05_Offset) += 8
            ElseIf value = False And p5 > 0 Then
                ' For example, clearing byte 0x0A (10) leaves 2.
                playerData(P05_Offset) -= 8
            End If
        End Set
        Get
            Dim p1 As Integer = playerData(P05_Offset) Mod 128
            Dim p2 As Integer = p1 Mod 64
            Dim p3 As Integer = p2 Mod 32
            Dim p4 As Integer = p3 Mod 16
            Dim p5 As Integer = p4 \ 8

            ' For example, byte 0x17 (23) gives Mod 16 = 7, and \ 8 = 0, so it reads False.
            If p5 > 0 Then Return True
            Return False
        End Get
    End Property

End Class

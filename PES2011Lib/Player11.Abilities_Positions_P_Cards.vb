Partial Public Class Player11

    ''' <summary>
    ''' The getter and setter both branch on the byte already stored, never on the new value, so
    ''' reads and writes agree only while the low seven bits hold 0..99. Example: byte 60 reads 60,
    ''' and setting 85 on it stores 85, which reads back as 85.
    ''' </summary>
    Public Property Agility() As Integer
        Get
            ' An ability byte keeps its 0..99 value in the low seven bits. A byte above 99 is
            ' taken to have bit 7 set, and 128 is removed to get the ability. Example: byte 203
            ' reads as 75.
            If playerData(Agility_Offset) <= 99 Then
                ' Bit 7 is clear here, so the byte is the ability itself, 0 through 99, and it is
                ' returned unchanged.
                Return playerData(Agility_Offset)
            Else
                ' Bit 7 is set here, and removing 128 leaves the low seven bits. Byte 128 reads 0
                ' and byte 227 reads 99, the two ends of the range.
                Return playerData(Agility_Offset) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            ' The current byte decides whether 128 is added, not the new value, so bit 7 keeps its
            ' state. value must stay within 0..99. With bit 7 clear, writing 100 stores 100, and
            ' the getter then returns 100 - 128 = -28. The sum must also fit a byte.
            If playerData(Agility_Offset) <= 99 Then
                ' Bit 7 is clear, so value is stored as it is and bit 7 stays clear. Example: byte
                ' 40 set to 72 stores 72.
                playerData(Agility_Offset) = value
            Else
                ' Bit 7 is set, so 128 is added back to keep it set. Example: byte 168 (ability
                ' 40) set to 72 stores 200, which reads 72.
                playerData(Agility_Offset) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' DribbleAcc through GKSkill use the Agility encoding, each at its own offset. Values must
    ''' stay within 0..99 so that bit 7 keeps its meaning.
    ''' </summary>
    Public Property DribbleAcc() As Integer
        Get
            ' Byte 57 passes this test and is returned as 57. Byte 185 fails it and reads 185 -
            ' 128 = 57, so both states of bit 7 give the same ability.
            If playerData(Dribble_Accuracy_Offset) <= 99 Then
                Return playerData(Dribble_Accuracy_Offset)
            Else
                Return playerData(Dribble_Accuracy_Offset) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            ' The stored byte decides the branch. Example: byte 185 set to 90 takes the Else
            ' branch and stores 218, which still has bit 7 set.
            If playerData(Dribble_Accuracy_Offset) <= 99 Then
                playerData(Dribble_Accuracy_Offset) = value
            Else
                playerData(Dribble_Accuracy_Offset) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 99 is the highest value this getter returns directly. Byte 100 and every byte above it
    ''' go to the Else branch.
    ''' </summary>
    Public Property DribbleSpeed() As Integer
        Get
            If playerData(Dribble_Speed_Offset) <= 99 Then
                Return playerData(Dribble_Speed_Offset)
            Else
                Return playerData(Dribble_Speed_Offset) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            ' Example: byte 10 set to 0 stores 0. Byte 138 set to 0 stores 128, which still reads
            ' 0 and keeps bit 7 set.
            If playerData(Dribble_Speed_Offset) <= 99 Then
                playerData(Dribble_Speed_Offset) = value
            Else
                playerData(Dribble_Speed_Offset) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Example: byte 150 goes through the Else branch and reads 150 - 128 = 22.
    ''' </summary>
    Public Property ShortPassAcc() As Integer
        Get
            If playerData(Short_Pass_Accuracy_Offset) <= 99 Then
                Return playerData(Short_Pass_Accuracy_Offset)
            Else
                Return playerData(Short_Pass_Accuracy_Offset) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            ' Setting 65 on byte 150 stores 193, so bit 7 stays set. Setting 65 on byte 22 stores
            ' 65.
            If playerData(Short_Pass_Accuracy_Offset) <= 99 Then
                playerData(Short_Pass_Accuracy_Offset) = value
            Else
                playerData(Short_Pass_Accuracy_Offset) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Example: byte 176 reads 176 - 128 = 48, and byte 48 reads 48 as well.
    ''' </summary>
    Public Property ShortPassSpeed() As Integer
        Get
            If playerData(Short_Pass_Speed_Offset) <= 99 Then
                Return playerData(Short_Pass_Speed_Offset)
            Else
                Return playerData(Short_Pass_Speed_Offset) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            ' Example: byte 176 set to 99 stores 227. That is the largest byte this encoding
            ' produces while value stays within 0..99.
            If playerData(Short_Pass_Speed_Offset) <= 99 Then
                playerData(Short_Pass_Speed_Offset) = value
            Else
                playerData(Short_Pass_Speed_Offset) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Example: byte 91 reads 91, and byte 219 reads 219 - 128 = 91.
    ''' </summary>
    Public Property LongPassAcc() As Integer
        Get
            If playerData(Long_Pass_Accuracy_Offset) <= 99 Then
                Return playerData(Long_Pass_Accuracy_Offset)
            Else
                Return playerData(Long_Pass_Accuracy_Offset) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            ' Example: byte 219 set to 30 stores 158, which reads 30 and keeps bit 7 set.
            If playerData(Long_Pass_Accuracy_Offset) <= 99 Then
                playerData(Long_Pass_Accuracy_Offset) = value
            Else
                playerData(Long_Pass_Accuracy_Offset) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte 128 reads 0, so a zero ability can be stored with bit 7 clear (byte 0) or set (byte
    ''' 128).
    ''' </summary>
    Public Property LongPassSpeed() As Integer
        Get
            If playerData(Long_Pass_Speed_Offset) <= 99 Then
                Return playerData(Long_Pass_Speed_Offset)
            Else
                Return playerData(Long_Pass_Speed_Offset) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            ' Example: byte 0 set to 50 stores 50, and byte 128 set to 50 stores 178.
            If playerData(Long_Pass_Speed_Offset) <= 99 Then
                playerData(Long_Pass_Speed_Offset) = value
            Else
                playerData(Long_Pass_Speed_Offset) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Example: byte 64 reads 64, and byte 192 reads 192 - 128 = 64.
    ''' </summary>
    Public Property ShootAcc() As Integer
        Get
            If playerData(Shot_Accuracy_Offset) <= 99 Then
                Return playerData(Shot_Accuracy_Offset)
            Else
                Return playerData(Shot_Accuracy_Offset) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            ' Example: byte 192 set to 80 stores 208, and byte 64 set to 80 stores 80.
            If playerData(Shot_Accuracy_Offset) <= 99 Then
                playerData(Shot_Accuracy_Offset) = value
            Else
                playerData(Shot_Accuracy_Offset) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Example: byte 99 reads 99, and byte 227 reads 227 - 128 = 99.
    ''' </summary>
    Public Property ShootPower() As Integer
        Get
            If playerData(Shot_Power_Offset) <= 99 Then
                Return playerData(Shot_Power_Offset)
            Else
                Return playerData(Shot_Power_Offset) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            ' Example: byte 227 set to 1 stores 129, so the flag in bit 7 survives a drop to the
            ' lowest non-zero ability.
            If playerData(Shot_Power_Offset) <= 99 Then
                playerData(Shot_Power_Offset) = value
            Else
                playerData(Shot_Power_Offset) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Example: byte 140 reads 140 - 128 = 12.
    ''' </summary>
    Public Property ShootTechnique() As Integer
        Get
            If playerData(Shot_Technique_Offset) <= 99 Then
                Return playerData(Shot_Technique_Offset)
            Else
                Return playerData(Shot_Technique_Offset) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            ' Writing the value already held leaves the byte as it was. Example: byte 12 set to 12
            ' stores 12, and byte 140 set to 12 stores 140.
            If playerData(Shot_Technique_Offset) <= 99 Then
                playerData(Shot_Technique_Offset) = value
            Else
                playerData(Shot_Technique_Offset) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Example: byte 33 reads 33, and byte 161 reads 161 - 128 = 33.
    ''' </summary>
    Public Property FKAcc() As Integer
        Get
            If playerData(Free_Kick_Accuracy_Offset) <= 99 Then
                Return playerData(Free_Kick_Accuracy_Offset)
            Else
                Return playerData(Free_Kick_Accuracy_Offset) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            ' Example: byte 161 set to 77 stores 205.
            If playerData(Free_Kick_Accuracy_Offset) <= 99 Then
                playerData(Free_Kick_Accuracy_Offset) = value
            Else
                playerData(Free_Kick_Accuracy_Offset) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Example: byte 200 reads 200 - 128 = 72.
    ''' </summary>
    Public Property Swerve() As Integer
        Get
            If playerData(Swerve_Offset) <= 99 Then
                Return playerData(Swerve_Offset)
            Else
                Return playerData(Swerve_Offset) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            ' Example: byte 200 set to 5 stores 133, which reads 5.
            If playerData(Swerve_Offset) <= 99 Then
                playerData(Swerve_Offset) = value
            Else
                playerData(Swerve_Offset) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Example: byte 47 reads 47, and byte 175 reads 47 too.
    ''' </summary>
    Public Property Header() As Integer
        Get
            If playerData(Header_Offset) <= 99 Then
                Return playerData(Header_Offset)
            Else
                Return playerData(Header_Offset) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            ' Example: byte 47 set to 99 stores 99, the top of the range, with bit 7 still clear.
            If playerData(Header_Offset) <= 99 Then
                playerData(Header_Offset) = value
            Else
                playerData(Header_Offset) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Example: byte 180 reads 180 - 128 = 52.
    ''' </summary>
    Public Property Jump() As Integer
        Get
            If playerData(Jump_Offset) <= 99 Then
                Return playerData(Jump_Offset)
            Else
                Return playerData(Jump_Offset) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            ' Example: byte 180 set to 52 stores 180 again, and byte 52 set to 52 stays 52.
            If playerData(Jump_Offset) <= 99 Then
                playerData(Jump_Offset) = value
            Else
                playerData(Jump_Offset) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Example: byte 130 reads 130 - 128 = 2.
    ''' </summary>
    Public Property TeamWork() As Integer
        Get
            If playerData(Teamwork_Offset) <= 99 Then
                Return playerData(Teamwork_Offset)
            Else
                Return playerData(Teamwork_Offset) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            ' Example: byte 130 set to 98 stores 226.
            If playerData(Teamwork_Offset) <= 99 Then
                playerData(Teamwork_Offset) = value
            Else
                playerData(Teamwork_Offset) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Example: byte 88 reads 88, and byte 216 reads 88 too.
    ''' </summary>
    Public Property Technique() As Integer
        Get
            If playerData(Technique_Offset) <= 99 Then
                Return playerData(Technique_Offset)
            Else
                Return playerData(Technique_Offset) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            ' Example: byte 88 set to 20 stores 20, while byte 216 set to 20 stores 148.
            If playerData(Technique_Offset) <= 99 Then
                playerData(Technique_Offset) = value
            Else
                playerData(Technique_Offset) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Example: byte 129 reads 129 - 128 = 1.
    ''' </summary>
    Public Property Aggression() As Integer
        Get
            If playerData(Aggression_Offset) <= 99 Then
                Return playerData(Aggression_Offset)
            Else
                Return playerData(Aggression_Offset) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            ' Example: byte 129 set to 0 stores 128. The byte does not drop to 0, because bit 7 is
            ' kept.
            If playerData(Aggression_Offset) <= 99 Then
                playerData(Aggression_Offset) = value
            Else
                playerData(Aggression_Offset) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Example: byte 70 reads 70, and byte 198 reads 198 - 128 = 70.
    ''' </summary>
    Public Property Mentality() As Integer
        Get
            If playerData(Mentality_Offset) <= 99 Then
                Return playerData(Mentality_Offset)
            Else
                Return playerData(Mentality_Offset) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            ' Example: byte 198 set to 45 stores 173.
            If playerData(Mentality_Offset) <= 99 Then
                playerData(Mentality_Offset) = value
            Else
                playerData(Mentality_Offset) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Example: byte 160 reads 160 - 128 = 32.
    ''' </summary>
    Public Property GKSkill() As Integer
        Get
            If playerData(GK_Skills_Offset) <= 99 Then
                Return playerData(GK_Skills_Offset)
            Else
                Return playerData(GK_Skills_Offset) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            ' Example: byte 32 set to 60 stores 60, while byte 160 set to 60 stores 188.
            If playerData(GK_Skills_Offset) <= 99 Then
                playerData(GK_Skills_Offset) = value
            Else
                playerData(GK_Skills_Offset) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Reads and writes a 1..8 rating held in bits 0..2 of its byte. Both accessors leave bits 3..7
    ''' as they were.
    ''' </summary>
    Public Property ConditionFitness() As Integer
        Get
            Dim LeadingNibbleConditionStarPortion As Integer
            ' Mod 64 leaves bits 0..2 as they are, so the result is byte Mod 8. A stored 0..7
            ' reads as 1..8. Example: byte 45 gives 45 Mod 8 = 5, returned as 6.
            LeadingNibbleConditionStarPortion = playerData(Condition_Fitness_Offset) Mod 64
            Dim FirstStarRatingDigit As Integer
            FirstStarRatingDigit = LeadingNibbleConditionStarPortion Mod 8
            ' Example: byte 0 reads 1 and byte 7 reads 8. Byte 8 reads 1 again, because only bits
            ' 0..2 count.
            Return FirstStarRatingDigit + 1
        End Get
        Set(ByVal value As Integer)
            ' The setter rebuilds the stored code the same way as the getter, because the
            ' assignment below removes that code before adding the new one. Example: byte 200
            ' holds 200 Mod 8 = 0, so setting 8 stores 200 - 0 + 7 = 207, which reads 8.
            Dim LeadingNibbleConditionStarPortion As Integer
            LeadingNibbleConditionStarPortion = playerData(Condition_Fitness_Offset) Mod 64
            Dim FirstStarRatingDigit As Integer
            FirstStarRatingDigit = LeadingNibbleConditionStarPortion Mod 8
            ' Only bits 0..2 change: the old code is subtracted and value - 1 is added. value must
            ' be 1..8, or the higher bits change or the byte goes out of range. Example: byte 45
            ' holds 5, so setting 3 stores 45 - 5 + 2 = 42.
            playerData(Condition_Fitness_Offset) = playerData(Condition_Fitness_Offset) - (FirstStarRatingDigit * 1) + ((value - 1) * 1)
        End Set
    End Property
    ''' <summary>
    ''' Reads and writes a 1..8 rating in bits 3..5 of its byte. It uses the same subtract-old,
    ''' add-new step as ConditionFitness, with a weight of 8 in place of 1.
    ''' </summary>
    Public Property WeakFootAcc() As Integer
        Get
            Dim LeadingNibbleConditionStarPortion As Integer
            LeadingNibbleConditionStarPortion = playerData(Weak_Foot_Accuracy_Offset) Mod 64
            Dim SecondStarRatingDigit As Integer
            ' The rating is in bits 3..5: (byte Mod 64) \ 8, stored 0..7 and read as 1..8. Bits 6
            ' and 7 drop out. Example: byte 45 gives 5, returned as 6.
            SecondStarRatingDigit = LeadingNibbleConditionStarPortion \ 8
            ' Example: byte 200 gives 200 Mod 64 = 8, then 8 \ 8 = 1, returned as 2. Byte 7 gives
            ' 0 and is returned as 1.
            Return SecondStarRatingDigit + 1
        End Get
        Set(ByVal value As Integer)
            ' The old rating is rebuilt as in the getter, because the assignment below has to
            ' subtract exactly the old bits 3..5 before it adds the new ones.
            Dim LeadingNibbleConditionStarPortion As Integer
            LeadingNibbleConditionStarPortion = playerData(Weak_Foot_Accuracy_Offset) Mod 64
            Dim SecondStarRatingDigit As Integer
            ' Example: byte 200 holds 1 here. Setting 5 stores 200 - 8 + 32 = 224, which reads 5
            ' and keeps bits 6 and 7 set.
            SecondStarRatingDigit = LeadingNibbleConditionStarPortion \ 8
            ' Replaces bits 3..5 only and keeps bits 0..2 and 6..7. value must be 1..8. Example:
            ' byte 45 set to 2 stores 45 - 40 + 8 = 13.
            playerData(Weak_Foot_Accuracy_Offset) = playerData(Weak_Foot_Accuracy_Offset) - (SecondStarRatingDigit * 8) + ((value - 1) * 8)
        End Set
    End Property
    ''' <summary>
    ''' Same bit layout as WeakFootAcc, applied to the byte at Weak_Foot_Frequence_Offset.
    ''' </summary>
    Public Property WeakFootFreq() As Integer
        Get
            ' Example: byte 254 gives 254 Mod 64 = 62, then 62 \ 8 = 7, returned as 8.
            Dim LeadingNibbleConditionStarPortion As Integer
            LeadingNibbleConditionStarPortion = playerData(Weak_Foot_Frequence_Offset) Mod 64
            Dim SecondStarRatingDigit As Integer
            SecondStarRatingDigit = LeadingNibbleConditionStarPortion \ 8
            ' The + 1 maps a stored 0..7 to a rating of 1..8, so a setter value of 1 puts 0 in
            ' bits 3..5.
            Return SecondStarRatingDigit + 1
        End Get
        Set(ByVal value As Integer)
            Dim LeadingNibbleConditionStarPortion As Integer
            LeadingNibbleConditionStarPortion = playerData(Weak_Foot_Frequence_Offset) Mod 64
            Dim SecondStarRatingDigit As Integer
            SecondStarRatingDigit = LeadingNibbleConditionStarPortion \ 8
            ' Example: setting 1 on byte 254 stores 254 - 56 + 0 = 198. That reads 1 and keeps
            ' bits 0..2 and 6..7.
            playerData(Weak_Foot_Frequence_Offset) = playerData(Weak_Foot_Frequence_Offset) - (SecondStarRatingDigit * 8) + ((value - 1) * 8)
        End Set
    End Property
    Public Property GK() As Boolean
        Get
            ' A position flag is bit 7 of its byte. The test > 99 stands in for it, the same test
            ' the ability getters use, and it holds only while the lower seven bits stay within
            ' 0..99.
            If playerData(GK_Offset) > 99 Then
                ' Example: byte 140 is above 99, so GK reads True, and byte 12 reads False.
                Return True
            Else
                ' Any byte from 0 to 99 reads False. That covers every byte with bit 7 clear whose
                ' low bits hold an ability in range.
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            ' 128 is added or removed only when the flag actually changes. Repeated sets leave the
            ' byte alone, the lower bits are kept, and the byte stays within 0..255.
            If value = True And playerData(GK_Offset) <= 99 Then
                ' Example: setting True on byte 12 stores 140, which keeps the low seven bits, 12.
                playerData(GK_Offset) += 128
            ElseIf value = False And playerData(GK_Offset) > 99 Then
                ' Example: setting False on byte 140 stores 12 again.
                playerData(GK_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' CWP through CF use the GK encoding, each at its own offset.
    ''' </summary>
    Public Property CWP() As Boolean
        Get
            ' Example: byte 99 reads False and byte 227 reads True.
            If playerData(CWP_Offset) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            ' Example: True on byte 99 stores 227, and True on byte 227 changes nothing.
            If value = True And playerData(CWP_Offset) <= 99 Then
                playerData(CWP_Offset) += 128
            ElseIf value = False And playerData(CWP_Offset) > 99 Then
                playerData(CWP_Offset) -= 128
            End If
        End Set
    End Property
    Public Property CB() As Boolean
        Get
            ' Example: byte 0 reads False. Setting True stores 128, which reads True.
            If playerData(CB_Offset) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            ' Setting False on 128 stores 0 again, so setting True and then False gives back the
            ' original byte.
            If value = True And playerData(CB_Offset) <= 99 Then
                playerData(CB_Offset) += 128
            ElseIf value = False And playerData(CB_Offset) > 99 Then
                playerData(CB_Offset) -= 128
            End If
        End Set
    End Property
    Public Property SB() As Boolean
        Get
            ' Example: byte 200 reads True.
            If playerData(SB_Offset) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            ' Example: setting False on byte 200 stores 72, and setting False again leaves 72.
            If value = True And playerData(SB_Offset) <= 99 Then
                playerData(SB_Offset) += 128
            ElseIf value = False And playerData(SB_Offset) > 99 Then
                playerData(SB_Offset) -= 128
            End If
        End Set
    End Property
    Public Property DMF() As Boolean
        Get
            ' Example: byte 55 reads False, and setting True stores 183.
            If playerData(DMF_Offset) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(DMF_Offset) <= 99 Then
                playerData(DMF_Offset) += 128
            ElseIf value = False And playerData(DMF_Offset) > 99 Then
                playerData(DMF_Offset) -= 128
            End If
        End Set
    End Property
    Public Property WB() As Boolean
        Get
            ' Example: byte 150 reads True, and setting False stores 22.
            If playerData(WB_Offset) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(WB_Offset) <= 99 Then
                playerData(WB_Offset) += 128
            ElseIf value = False And playerData(WB_Offset) > 99 Then
                playerData(WB_Offset) -= 128
            End If
        End Set
    End Property
    Public Property CMF() As Boolean
        Get
            ' Example: byte 1 reads False, and setting True stores 129.
            If playerData(CMF_Offset) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(CMF_Offset) <= 99 Then
                playerData(CMF_Offset) += 128
            ElseIf value = False And playerData(CMF_Offset) > 99 Then
                playerData(CMF_Offset) -= 128
            End If
        End Set
    End Property
    Public Property SMF() As Boolean
        Get
            ' Example: byte 190 reads True, and setting False stores 62.
            If playerData(SMF_Offset) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(SMF_Offset) <= 99 Then
                playerData(SMF_Offset) += 128
            ElseIf value = False And playerData(SMF_Offset) > 99 Then
                playerData(SMF_Offset) -= 128
            End If
        End Set
    End Property
    Public Property AMF() As Boolean
        Get
            ' Example: byte 64 reads False, and setting True stores 192.
            If playerData(AMF_Offset) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(AMF_Offset) <= 99 Then
                playerData(AMF_Offset) += 128
            ElseIf value = False And playerData(AMF_Offset) > 99 Then
                playerData(AMF_Offset) -= 128
            End If
        End Set
    End Property
    Public Property WF() As Boolean
        Get
            ' Example: byte 129 reads True, and setting False stores 1.
            If playerData(WF_Offset) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(WF_Offset) <= 99 Then
                playerData(WF_Offset) += 128
            ElseIf value = False And playerData(WF_Offset) > 99 Then
                playerData(WF_Offset) -= 128
            End If
        End Set
    End Property
    Public Property SS() As Boolean
        Get
            ' Example: byte 30 reads False, and setting True stores 158.
            If playerData(SS_Offset) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(SS_Offset) <= 99 Then
                playerData(SS_Offset) += 128
            ElseIf value = False And playerData(SS_Offset) > 99 Then
                playerData(SS_Offset) -= 128
            End If
        End Set
    End Property
    Public Property CF() As Boolean
        Get
            ' Example: byte 250 reads True, and setting True again leaves it at 250.
            If playerData(CF_Offset) > 99 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(CF_Offset) <= 99 Then
                playerData(CF_Offset) += 128
            ElseIf value = False And playerData(CF_Offset) > 99 Then
                playerData(CF_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Maps a 4-bit position code in the high nibble to a position name and back. Twelve names are
    ''' handled, for codes 0 and 2 through 12.
    ''' </summary>
    Public Property Registered() As String
        Get
            Dim TrueRegisteredPosition As Integer
            ' The registered position is the high nibble (byte \ 16). The low nibble is other
            ' data, and the setter keeps it.
            TrueRegisteredPosition = (playerData(Registered_Position_Offset) \ 16)
            ' Example: byte 200 gives 12, so "CF", and byte 5 gives 0, so "GK".
            Select Case TrueRegisteredPosition
                Case 0
                    Return "GK"
                Case 2
                    Return "SWP"
                Case 3
                    Return "CB"
                Case 4
                    Return "SB"
                Case 5
                    Return "DMF"
                Case 6
                    Return "WB"
                Case 7
                    Return "CMF"
                Case 8
                    Return "SMF"
                Case 9
                    Return "AMF"
                Case 10
                    Return "WF"
                Case 11
                    Return "SS"
                Case 12
                    Return "CF"
                ' Codes 1, 13, 14 and 15 also read as "GK", so reading such a player and writing
                ' the result back stores code 0.
                Case Else
                    Return "GK"
            End Select
        End Get
        Set(ByVal value As String)
            Dim TrueRegisteredPosition As Integer
            ' The old code is read before any change because each branch subtracts it. Reading it
            ' after the change would leave the old nibble in place.
            TrueRegisteredPosition = (playerData(Registered_Position_Offset) \ 16)
            ' Each case subtracts the old high nibble and adds code * 16. Example: byte 117 (code
            ' 7, "CMF") set to "SB" becomes 117 - 112 + 64 = 69. A string not listed leaves the
            ' byte unchanged, and code 1 is never written.
            Select Case value
                Case "GK"
                    ' "GK" adds 0, so this branch only clears the high nibble. Example: byte 117
                    ' becomes 117 - 112 = 5.
                    playerData(Registered_Position_Offset) = playerData(Registered_Position_Offset) - (TrueRegisteredPosition * 16) + 0
                Case "SWP"
                    ' "SWP" writes code 2 (32). Code 1 is skipped, and the getter has no name for
                    ' it either.
                    playerData(Registered_Position_Offset) = playerData(Registered_Position_Offset) - (TrueRegisteredPosition * 16) + 32
                Case "CB"
                    playerData(Registered_Position_Offset) = playerData(Registered_Position_Offset) - (TrueRegisteredPosition * 16) + 48
                Case "SB"
                    playerData(Registered_Position_Offset) = playerData(Registered_Position_Offset) - (TrueRegisteredPosition * 16) + 64
                Case "DMF"
                    playerData(Registered_Position_Offset) = playerData(Registered_Position_Offset) - (TrueRegisteredPosition * 16) + 80
                Case "WB"
                    playerData(Registered_Position_Offset) = playerData(Registered_Position_Offset) - (TrueRegisteredPosition * 16) + 96
                Case "CMF"
                    playerData(Registered_Position_Offset) = playerData(Registered_Position_Offset) - (TrueRegisteredPosition * 16) + 112
                Case "SMF"
                    ' From "SMF" on, the added value is 128 or more, so these codes set bit 7 of
                    ' the byte.
                    playerData(Registered_Position_Offset) = playerData(Registered_Position_Offset) - (TrueRegisteredPosition * 16) + 128
                Case "AMF"
                    playerData(Registered_Position_Offset) = playerData(Registered_Position_Offset) - (TrueRegisteredPosition * 16) + 144
                Case "WF"
                    playerData(Registered_Position_Offset) = playerData(Registered_Position_Offset) - (TrueRegisteredPosition * 16) + 160
                Case "SS"
                    playerData(Registered_Position_Offset) = playerData(Registered_Position_Offset) - (TrueRegisteredPosition * 16) + 176
                Case "CF"
                    ' "CF" writes code 12 (192), the highest code any branch writes. Example: byte
                    ' 5 becomes 197, which reads back as "CF".
                    playerData(Registered_Position_Offset) = playerData(Registered_Position_Offset) - (TrueRegisteredPosition * 16) + 192
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Reads and writes a four-way favoured-side setting. Its Left/Right meaning depends on bit 0
    ''' of the stronger-foot byte, and the setter changes only the top two bits of the favoured-side
    ''' byte, never the stronger-foot byte.
    ''' </summary>
    Public Property FavouredSide() As String
        Get
            Dim StrongerFootTruePortion As Integer
            ' Bit 0 of the stronger-foot byte swaps what favoured-side codes 0 and 1 mean. With
            ' bit 0 set, 0 is "Left" and 1 is "Right"; with it clear, the reverse. Mod 32 leaves
            ' bit 0 as it is, so this digit is only ever 0 or 1.
            StrongerFootTruePortion = playerData(Stronger_Foot_Offset) Mod 32
            Dim FirstStrongerFootDigit As Integer
            ' Example: stronger-foot byte 37 gives 37 Mod 32 = 5, then 5 Mod 2 = 1, so codes 0 and
            ' 1 read as "Left" and "Right".
            FirstStrongerFootDigit = StrongerFootTruePortion Mod 2
            Dim Left As String
            Dim Right As String
            ' The two names are swapped, not the codes, so the Select below maps codes 0 and 1 the
            ' same way in both cases.
            If FirstStrongerFootDigit > 0 Then
                Left = "Left"
                Right = "Right"
            Else
                Left = "Right"
                Right = "Left"
            End If
            Dim FavouredSalePortion As Integer
            ' The favoured-side code is the top two bits (byte \ 64). Codes 0 and 1 depend on the
            ' stronger foot as above, 2 is "Both" and 3 is "Nothing".
            FavouredSalePortion = (playerData(Favoured_Side_Offset) \ 64)
            Select Case FavouredSalePortion
                Case 0
                    ' Example: favoured byte 20 has code 0. It reads "Left" when bit 0 of the
                    ' stronger-foot byte is set and "Right" when it is clear.
                    Return Left
                Case 1
                    Return Right
                Case 2
                    Return "Both"
                ' byte \ 64 is at most 3, so Case Else only ever sees code 3.
                Case Else
                    Return "Nothing"
            End Select
        End Get
        Set(ByVal value As String)
            ' The setter rebuilds the stronger-foot digit and the old favoured code exactly as the
            ' getter does. The digit decides which code "Left" or "Right" becomes, and the old
            ' code is subtracted in the branches below.
            Dim StrongerFootTruePortion As Integer
            StrongerFootTruePortion = 0
            StrongerFootTruePortion = playerData(Stronger_Foot_Offset) Mod 32
            Dim FirstStrongerFootDigit As Integer
            FirstStrongerFootDigit = 0
            FirstStrongerFootDigit = StrongerFootTruePortion Mod 2
            Dim Left As String
            Dim Right As String
            If FirstStrongerFootDigit > 0 Then
                Left = "Left"
                Right = "Right"
            Else
                Left = "Right"
                Right = "Left"
            End If
            Dim FavouredSalePortion As Integer
            ' Example: favoured byte 150 gives code 2, which reads as "Both".
            FavouredSalePortion = (playerData(Favoured_Side_Offset) \ 64)
            ' Each branch replaces only the top two bits and keeps bits 0..5. The digit is 0 or 1,
            ' so "Left" and "Right" always match one of the first four branches. Example: with bit
            ' 0 set and favoured byte 69 (code 1, "Right"), setting "Left" stores 69 - 64 + 0 = 5.
            If FirstStrongerFootDigit = 0 And value = "Right" Then
                ' With bit 0 clear, code 0 reads "Right", so "Right" writes code 0.
                playerData(Favoured_Side_Offset) = playerData(Favoured_Side_Offset) - (FavouredSalePortion * 64) + 0
            ElseIf FirstStrongerFootDigit = 1 And value = "Right" Then
                ' With bit 0 set, code 1 reads "Right", so 64 is written. Example: byte 5 becomes
                ' 69.
                playerData(Favoured_Side_Offset) = playerData(Favoured_Side_Offset) - (FavouredSalePortion * 64) + 64
            ElseIf FirstStrongerFootDigit = 1 And value = "Left" Then
                ' With bit 0 set, "Left" is code 0, so only the top two bits are cleared.
                playerData(Favoured_Side_Offset) = playerData(Favoured_Side_Offset) - (FavouredSalePortion * 64) + 0
            ElseIf FirstStrongerFootDigit = 0 And value = "Left" Then
                ' With bit 0 clear, "Left" is code 1, the reverse of the branch above. Example:
                ' byte 150 becomes 150 - 128 + 64 = 86.
                playerData(Favoured_Side_Offset) = playerData(Favoured_Side_Offset) - (FavouredSalePortion * 64) + 64
            ElseIf value = "Both" Then
                ' "Both" is code 2, whatever the stronger foot. Example: byte 5 becomes 133.
                playerData(Favoured_Side_Offset) = playerData(Favoured_Side_Offset) - (FavouredSalePortion * 64) + 128
            ElseIf value = "Nothing" Then
                ' "Nothing" is code 3. Example: byte 69 becomes 69 - 64 + 192 = 197. A string
                ' other than the four names leaves the byte unchanged.
                playerData(Favoured_Side_Offset) = playerData(Favoured_Side_Offset) - (FavouredSalePortion * 64) + 192
            ElseIf (FirstStrongerFootDigit > 1 And value = "Both") AndAlso Left = value Then
                If playerData(Favoured_Side_Offset) > 128 Then
                    playerData(Favoured_Side_Offset) = playerData(Favoured_Side_Offset) - 128
                ElseIf (playerData(Favoured_Side_Offset) > 64) And (playerData(Favoured_Side_Offset) < 128) Then
                    playerData(Favoured_Side_Offset) = playerData(Favoured_Side_Offset) - 64
                ElseIf playerData(Favoured_Side_Offset) >= 64 Then
                    If playerData(Favoured_Side_Offset) > 128 Then
                        playerData(Favoured_Side_Offset) = playerData(Favoured_Side_Offset) - 64
                    ElseIf playerData(Favoured_Side_Offset) > 64 And playerData(Favoured_Side_Offset) < 128 Then
                        Exit Property
                    ElseIf playerData(Favoured_Side_Offset) < 64 Then
                        playerData(Favoured_Side_Offset) = playerData(Favoured_Side_Offset) + 64
                    End If
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' P01 through P10 are one-bit flags. Each is read from a fixed bit of its own byte and written
    ''' by adding or subtracting that bit's weight only when the flag changes.
    ''' </summary>
    Public Property P01() As Boolean
        Get
            Dim P01PositionNibble As Integer
            ' P01 is bit 7. byte \ 128 can only be 0 or 1.
            P01PositionNibble = playerData(P01_Offset) \ 128
            ' This tests bit 7 itself, unlike the GK test. Example: byte 200 gives 1, so True, and
            ' byte 100 gives 0, so False.
            If P01PositionNibble > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim P01PositionNibble As Integer
            P01PositionNibble = playerData(P01_Offset) \ 128
            ' 128 is added or removed only when bit 7 changes, which keeps the lower seven bits
            ' and keeps the byte within 0..255.
            If value = True And P01PositionNibble < 1 Then
                ' Example: setting True on byte 100 stores 228.
                playerData(P01_Offset) += 128
            ElseIf value = False And P01PositionNibble > 0 Then
                ' Example: setting False on byte 228 stores 100.
                playerData(P01_Offset) -= 128
            End If
        End Set
    End Property
    Public Property P02() As Boolean
        Get
            Dim P02LeadingNibbleExclusion As Integer
            ' The Mod chain comes down to byte Mod 2, so P02 is bit 0 and the other seven bits are
            ' ignored. Example: byte 13 gives 1, so True.
            P02LeadingNibbleExclusion = playerData(P02_Offset) Mod 128
            ' Each Mod by a smaller power of two makes the Mod before it redundant, so only the
            ' last divisor decides the result.
            Dim P02EveryOtherExclusion As Integer
            P02EveryOtherExclusion = P02LeadingNibbleExclusion Mod 64
            Dim P02TRUEFCExclusion As Integer
            P02TRUEFCExclusion = P02EveryOtherExclusion Mod 32
            Dim P02ThirdNibbleExclusion As Integer
            P02ThirdNibbleExclusion = P02TRUEFCExclusion Mod 16
            Dim P02FourthNibbleExclusion As Integer
            P02FourthNibbleExclusion = P02ThirdNibbleExclusion Mod 8
            Dim P02FifthNibbleExclusion As Integer
            P02FifthNibbleExclusion = P02FourthNibbleExclusion Mod 4
            Dim P02Bit As Integer
            P02Bit = P02FifthNibbleExclusion Mod 2
            ' Example: byte 200 gives 0, so False, and setting True stores 201.
            If P02Bit > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim P02LeadingNibbleExclusion As Integer
            ' The setter repeats the getter's chain to learn the current bit 0 before deciding
            ' whether to add or subtract 1.
            P02LeadingNibbleExclusion = playerData(P02_Offset) Mod 128
            Dim P02EveryOtherExclusion As Integer
            P02EveryOtherExclusion = P02LeadingNibbleExclusion Mod 64
            Dim P02TRUEFCExclusion As Integer
            P02TRUEFCExclusion = P02EveryOtherExclusion Mod 32
            Dim P02ThirdNibbleExclusion As Integer
            P02ThirdNibbleExclusion = P02TRUEFCExclusion Mod 16
            Dim P02FourthNibbleExclusion As Integer
            P02FourthNibbleExclusion = P02ThirdNibbleExclusion Mod 8
            Dim P02FifthNibbleExclusion As Integer
            P02FifthNibbleExclusion = P02FourthNibbleExclusion Mod 4
            Dim P02Bit As Integer
            P02Bit = P02FifthNibbleExclusion Mod 2
            ' Adds or removes 1 only when bit 0 actually changes, so there is never a carry or
            ' borrow into bit 1.
            If value = True And P02Bit < 1 Then
                playerData(P02_Offset) += 1
            ElseIf value = False And P02Bit > 0 Then
                playerData(P02_Offset) -= 1
            End If
        End Set
    End Property
    Public Property P03() As Boolean
        Get
            Dim P03LeadingNibbleExclusion As Integer
            P03LeadingNibbleExclusion = playerData(P03_Offset) Mod 128
            Dim P03EveryOtherExclusion As Integer
            P03EveryOtherExclusion = P03LeadingNibbleExclusion Mod 64
            Dim P03TRUEFCExclusion As Integer
            P03TRUEFCExclusion = P03EveryOtherExclusion Mod 32
            Dim P03ThirdNibbleExclusion As Integer
            P03ThirdNibbleExclusion = P03TRUEFCExclusion Mod 16
            Dim P03FourthNibbleExclusion As Integer
            P03FourthNibbleExclusion = P03ThirdNibbleExclusion Mod 8
            Dim P03FifthNibbleExclusion As Integer
            P03FifthNibbleExclusion = P03FourthNibbleExclusion Mod 4
            Dim P03Bit As Integer
            ' The chain comes down to (byte Mod 4) \ 2, so P03 is bit 1. Example: byte 6 gives 2 \
            ' 2 = 1, so True.
            P03Bit = P03FifthNibbleExclusion \ 2
            ' Example: byte 201 gives 201 Mod 4 = 1, then 1 \ 2 = 0, so False. Setting True stores
            ' 203.
            If P03Bit > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim P03LeadingNibbleExclusion As Integer
            P03LeadingNibbleExclusion = playerData(P03_Offset) Mod 128
            Dim P03EveryOtherExclusion As Integer
            P03EveryOtherExclusion = P03LeadingNibbleExclusion Mod 64
            Dim P03TRUEFCExclusion As Integer
            P03TRUEFCExclusion = P03EveryOtherExclusion Mod 32
            Dim P03ThirdNibbleExclusion As Integer
            P03ThirdNibbleExclusion = P03TRUEFCExclusion Mod 16
            Dim P03FourthNibbleExclusion As Integer
            P03FourthNibbleExclusion = P03ThirdNibbleExclusion Mod 8
            Dim P03FifthNibbleExclusion As Integer
            P03FifthNibbleExclusion = P03FourthNibbleExclusion Mod 4
            Dim P03Bit As Integer
            P03Bit = P03FifthNibbleExclusion \ 2
            ' Adds or removes 2 only when bit 1 changes, so all other bits are kept.
            If value = True And P03Bit < 1 Then
                playerData(P03_Offset) += 2
            ElseIf value = False And P03Bit > 0 Then
                playerData(P03_Offset) -= 2
            End If
        End Set
    End Property
    Public Property P04() As Boolean
        Get
            Dim P04LeadingNibbleExclusion As Integer
            P04LeadingNibbleExclusion = playerData(P04_Offset) Mod 128
            Dim P04EveryOtherExclusion As Integer
            P04EveryOtherExclusion = P04LeadingNibbleExclusion Mod 64
            Dim P04TRUEFCExclusion As Integer
            P04TRUEFCExclusion = P04EveryOtherExclusion Mod 32
            Dim P04ThirdNibbleExclusion As Integer
            P04ThirdNibbleExclusion = P04TRUEFCExclusion Mod 16
            Dim P04FourthNibbleExclusion As Integer
            P04FourthNibbleExclusion = P04ThirdNibbleExclusion Mod 8
            Dim P04Bit As Integer
            ' P04 is bit 2: (byte Mod 8) \ 4. Example: byte 13 gives 5 \ 4 = 1, so True.
            P04Bit = P04FourthNibbleExclusion \ 4
            ' Example: byte 200 gives 200 Mod 8 = 0, so False. Setting True stores 204.
            If P04Bit > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim P04LeadingNibbleExclusion As Integer
            P04LeadingNibbleExclusion = playerData(P04_Offset) Mod 128
            Dim P04EveryOtherExclusion As Integer
            P04EveryOtherExclusion = P04LeadingNibbleExclusion Mod 64
            Dim P04TRUEFCExclusion As Integer
            P04TRUEFCExclusion = P04EveryOtherExclusion Mod 32
            Dim P04ThirdNibbleExclusion As Integer
            P04ThirdNibbleExclusion = P04TRUEFCExclusion Mod 16
            Dim P04FourthNibbleExclusion As Integer
            P04FourthNibbleExclusion = P04ThirdNibbleExclusion Mod 8
            Dim P04Bit As Integer
            P04Bit = P04FourthNibbleExclusion \ 4
            ' Adds or removes 4 only when bit 2 changes.
            If value = True And P04Bit < 1 Then
                playerData(P04_Offset) += 4
            ElseIf value = False And P04Bit > 0 Then
                playerData(P04_Offset) -= 4
            End If
        End Set
    End Property
    Public Property P05() As Boolean
        Get
            Dim P05LeadingNibbleExclusion As Integer
            P05LeadingNibbleExclusion = playerData(P05_Offset) Mod 128
            Dim P05EveryOtherExclusion As Integer
            P05EveryOtherExclusion = P05LeadingNibbleExclusion Mod 64
            Dim P05TRUEFCExclusion As Integer
            P05TRUEFCExclusion = P05EveryOtherExclusion Mod 32
            Dim P05ThirdNibbleExclusion As Integer
            P05ThirdNibbleExclusion = P05TRUEFCExclusion Mod 16
            Dim P05Bit As Integer
            ' P05 is bit 3: (byte Mod 16) \ 8. Example: byte 12 gives 1, so True, and setting
            ' False stores 4.
            P05Bit = P05ThirdNibbleExclusion \ 8
            ' Example: byte 200 gives 200 Mod 16 = 8, then 8 \ 8 = 1, so True. Setting False
            ' stores 192.
            If P05Bit > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim P05LeadingNibbleExclusion As Integer
            P05LeadingNibbleExclusion = playerData(P05_Offset) Mod 128
            Dim P05EveryOtherExclusion As Integer
            P05EveryOtherExclusion = P05LeadingNibbleExclusion Mod 64
            Dim P05TRUEFCExclusion As Integer
            P05TRUEFCExclusion = P05EveryOtherExclusion Mod 32
            Dim P05ThirdNibbleExclusion As Integer
            P05ThirdNibbleExclusion = P05TRUEFCExclusion Mod 16
            Dim P05Bit As Integer
            P05Bit = P05ThirdNibbleExclusion \ 8
            ' Adds or removes 8 only when bit 3 changes.
            If value = True And P05Bit < 1 Then
                playerData(P05_Offset) += 8
            ElseIf value = False And P05Bit > 0 Then
                playerData(P05_Offset) -= 8
            End If
        End Set
    End Property
    Public Property P06() As Boolean
        Get
            Dim P06LeadingNibbleExclusion As Integer
            P06LeadingNibbleExclusion = playerData(P06_Offset) Mod 128
            Dim P06EveryOtherExclusion As Integer
            P06EveryOtherExclusion = P06LeadingNibbleExclusion Mod 64
            Dim P06TRUEFCExclusion As Integer
            P06TRUEFCExclusion = P06EveryOtherExclusion Mod 32
            Dim P06Bit As Integer
            ' P06 is bit 4: (byte Mod 32) \ 16.
            P06Bit = P06TRUEFCExclusion \ 16
            ' Example: byte 200 gives 200 Mod 32 = 8, then 8 \ 16 = 0, so False. Setting True
            ' stores 216.
            If P06Bit > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim P06LeadingNibbleExclusion As Integer
            P06LeadingNibbleExclusion = playerData(P06_Offset) Mod 128
            Dim P06EveryOtherExclusion As Integer
            P06EveryOtherExclusion = P06LeadingNibbleExclusion Mod 64
            Dim P06TRUEFCExclusion As Integer
            P06TRUEFCExclusion = P06EveryOtherExclusion Mod 32
            Dim P06Bit As Integer
            P06Bit = P06TRUEFCExclusion \ 16
            ' Adds or removes 16 only when bit 4 changes.
            If value = True And P06Bit < 1 Then
                playerData(P06_Offset) += 16
            ElseIf value = False And P06Bit > 0 Then
                playerData(P06_Offset) -= 16
            End If
        End Set
    End Property
    Public Property P07() As Boolean
        Get
            Dim P07LeadingNibbleExclusion As Integer
            P07LeadingNibbleExclusion = playerData(P07_Offset) Mod 128
            Dim P07EveryOtherExclusion As Integer
            P07EveryOtherExclusion = P07LeadingNibbleExclusion Mod 64
            Dim P07Bit As Integer
            ' P07 is bit 5: (byte Mod 64) \ 32.
            P07Bit = P07EveryOtherExclusion \ 32
            ' Example: byte 200 gives 200 Mod 64 = 8, then 8 \ 32 = 0, so False. Setting True
            ' stores 232.
            If P07Bit > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim P07LeadingNibbleExclusion As Integer
            P07LeadingNibbleExclusion = playerData(P07_Offset) Mod 128
            Dim P07EveryOtherExclusion As Integer
            P07EveryOtherExclusion = P07LeadingNibbleExclusion Mod 64
            Dim P07Bit As Integer
            P07Bit = P07EveryOtherExclusion \ 32
            ' Adds or removes 32 only when bit 5 changes.
            If value = True And P07Bit < 1 Then
                playerData(P07_Offset) += 32
            ElseIf value = False And P07Bit > 0 Then
                playerData(P07_Offset) -= 32
            End If
        End Set
    End Property
    Public Property P08() As Boolean
        Get
            Dim P08LeadingNibbleExclusion As Integer
            P08LeadingNibbleExclusion = playerData(P08_Offset) Mod 128
            Dim P08Bit As Integer
            ' P08 is bit 6: (byte Mod 128) \ 64.
            P08Bit = P08LeadingNibbleExclusion \ 64
            ' Example: byte 200 gives 200 Mod 128 = 72, then 72 \ 64 = 1, so True. Setting False
            ' stores 136.
            If P08Bit > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim P08LeadingNibbleExclusion As Integer
            P08LeadingNibbleExclusion = playerData(P08_Offset) Mod 128
            Dim P08Bit As Integer
            P08Bit = P08LeadingNibbleExclusion \ 64
            ' Adds or removes 64 only when bit 6 changes.
            If value = True And P08Bit < 1 Then
                playerData(P08_Offset) += 64
            ElseIf value = False And P08Bit > 0 Then
                playerData(P08_Offset) -= 64
            End If
        End Set
    End Property
    Public Property P09() As Boolean
        Get
            Dim P09PositionNibble As Integer
            ' P09 is bit 7, read the same way as P01.
            P09PositionNibble = playerData(P09_Offset) \ 128
            ' Example: byte 128 reads True, and byte 127 reads False.
            If P09PositionNibble > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim P09PositionNibble As Integer
            P09PositionNibble = playerData(P09_Offset) \ 128
            ' Example: setting False on byte 128 stores 0, and setting True on byte 127 stores
            ' 255.
            If value = True And P09PositionNibble < 1 Then
                playerData(P09_Offset) += 128
            ElseIf value = False And P09PositionNibble > 0 Then
                playerData(P09_Offset) -= 128
            End If
        End Set
    End Property
    Public Property P10() As Boolean
        Get
            Dim P10LeadingNibbleExclusion As Integer
            P10LeadingNibbleExclusion = playerData(P10_Offset) Mod 128
            Dim P10EveryOtherExclusion As Integer
            P10EveryOtherExclusion = P10LeadingNibbleExclusion Mod 64
            Dim P10TRUEFCExclusion As Integer
            P10TRUEFCExclusion = P10EveryOtherExclusion Mod 32
            Dim P10ThirdNibbleExclusion As Integer
            P10ThirdNibbleExclusion = P10TRUEFCExclusion Mod 16
            Dim P10FourthNibbleExclusion As Integer
            P10FourthNibbleExclusion = P10ThirdNibbleExclusion Mod 8
            Dim P10FifthNibbleExclusion As Integer
            P10FifthNibbleExclusion = P10FourthNibbleExclusion Mod 4
            Dim P10Bit As Integer
            ' P10 is bit 0, read the same way as P02: the chain comes down to byte Mod 2.
            P10Bit = P10FifthNibbleExclusion Mod 2
            ' Example: byte 255 reads True, and byte 254 reads False.
            If P10Bit > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim P10LeadingNibbleExclusion As Integer
            P10LeadingNibbleExclusion = playerData(P10_Offset) Mod 128
            Dim P10EveryOtherExclusion As Integer
            P10EveryOtherExclusion = P10LeadingNibbleExclusion Mod 64
            Dim P10TRUEFCExclusion As Integer
            P10TRUEFCExclusion = P10EveryOtherExclusion Mod 32
            Dim P10ThirdNibbleExclusion As Integer
            P10ThirdNibbleExclusion = P10TRUEFCExclusion Mod 16
            Dim P10FourthNibbleExclusion As Integer
            P10FourthNibbleExclusion = P10ThirdNibbleExclusion Mod 8
            Dim P10FifthNibbleExclusion As Integer
            P10FifthNibbleExclusion = P10FourthNibbleExclusion Mod 4
            Dim P10Bit As Integer
            P10Bit = P10FifthNibbleExclusion Mod 2
            ' Example: setting False on byte 255 stores 254, and setting True on byte 254 stores
            ' 255 again.
            If value = True And P10Bit < 1 Then
                playerData(P10_Offset) += 1
            ElseIf value = False And P10Bit > 0 Then
                playerData(P10_Offset) -= 1
            End If
        End Set
    End Property

End Class

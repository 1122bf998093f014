' Exposes flags and small numeric fields packed into the shared playerData byte array as Boolean,
' Integer and String properties. Each getter isolates its bits with Mod, which keeps low bits, and
' integer division \, which drops low bits. Each setter subtracts the old field's contribution and
' adds the new one, so other bits in the same byte keep their values. Several properties share
' storage: bytes 149, 151, 152, 155 and 157 each carry more than one flag, and HairMode and
' HasLinkedHair read the same two bytes, so a write through one property shows at once through the
' others. The setters do no range checks, so callers must pass values that fit the field.
Partial Public Class Player10
   
#Region "ceda8 P11"
    ''' <summary>
    ''' Bit 7 (&amp;H80) of byte 154. A byte is at most 255, so playerData(154) \ &amp;H80 is either
    ''' 0 or 1, and the quotient alone tells whether the bit is set.
    ''' </summary>
    Public Property P11 As Boolean
        Get
            Dim tester As Integer = playerData(154) \ &H80
            If tester > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim tester As Integer = playerData(154) \ &H80
            ' The setter changes the byte only when the bit differs from the requested value.
            ' Adding &H80 when the top bit is clear, or subtracting it when it is set, keeps the
            ' result within 0–255 and leaves bits 0–6 untouched. The boolean setters below use the
            ' same guard pattern.
            If value = True And tester < 1 Then
                playerData(154) += &H80
            ElseIf value = False And tester > 0 Then
                playerData(154) -= &H80
            End If
        End Set
    End Property
#End Region
#Region "ceda9 P12"
    ''' <summary>
    ''' Bit 0 of byte 155. Each Mod in the chain keeps fewer low bits, and every modulus divides the
    ''' one before it, so the chain ends equal to playerData(155) Mod 2. Example: 181 (&amp;HB5)
    ''' gives 53, 53, 21, 5, 5, 1, 1, so the flag reads True.
    ''' </summary>
    Public Property P12 As Boolean
        Get
            Dim tester1 As Integer = playerData(155) Mod &H80
            Dim tester2 As Integer = tester1 Mod &H40
            Dim tester3 As Integer = tester2 Mod &H20
            Dim tester4 As Integer = tester3 Mod &H10
            Dim tester5 As Integer = tester4 Mod &H8
            Dim tester6 As Integer = tester5 Mod &H4
            Dim tester7 As Integer = tester6 Mod &H2
            If tester7 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim tester1 As Integer = playerData(155) Mod &H80
            Dim tester2 As Integer = tester1 Mod &H40
            Dim tester3 As Integer = tester2 Mod &H20
            Dim tester4 As Integer = tester3 Mod &H10
            Dim tester5 As Integer = tester4 Mod &H8
            Dim tester6 As Integer = tester5 Mod &H4
            Dim tester7 As Integer = tester6 Mod &H2
            ' Adds or removes &H1 only on a change, so bits 1–7, which P13 through P19 read, keep
            ' their values.
            If value = True And tester7 < 1 Then
                playerData(155) += &H1
            ElseIf value = False And tester7 > 0 Then
                playerData(155) -= &H1
            End If
        End Set
    End Property
#End Region
#Region "ceda9 P13"
    ''' <summary>
    ''' Bit 1 of byte 155: the Mod chain leaves the low two bits, and \ &amp;H2 drops bit 0. With
    ''' 181 (&amp;HB5) the chain reaches 1, and 1 \ 2 is 0, so P13 is False while P12 is True.
    ''' </summary>
    Public Property P13 As Boolean
        Get
            Dim tester1 As Integer = playerData(155) Mod &H80
            Dim tester2 As Integer = tester1 Mod &H40
            Dim tester3 As Integer = tester2 Mod &H20
            Dim tester4 As Integer = tester3 Mod &H10
            Dim tester5 As Integer = tester4 Mod &H8
            Dim tester6 As Integer = tester5 Mod &H4
            Dim tester As Integer = tester6 \ &H2
            If tester > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim tester1 As Integer = playerData(155) Mod &H80
            Dim tester2 As Integer = tester1 Mod &H40
            Dim tester3 As Integer = tester2 Mod &H20
            Dim tester4 As Integer = tester3 Mod &H10
            Dim tester5 As Integer = tester4 Mod &H8
            Dim tester6 As Integer = tester5 Mod &H4
            Dim tester As Integer = tester6 \ &H2
            If value = True And tester < 1 Then
                playerData(155) += &H2
            ElseIf value = False And tester > 0 Then
                playerData(155) -= &H2
            End If
        End Set
    End Property
#End Region
#Region "ceda9 P14"
    ''' <summary>
    ''' Bit 2 of byte 155: the low three bits are kept, then divided by 4. With 181, Mod 8 leaves 5
    ''' and 5 \ 4 is 1, so True.
    ''' </summary>
    Public Property P14 As Boolean
        Get
            Dim tester1 As Integer = playerData(155) Mod &H80
            Dim tester2 As Integer = tester1 Mod &H40
            Dim tester3 As Integer = tester2 Mod &H20
            Dim tester4 As Integer = tester3 Mod &H10
            Dim tester5 As Integer = tester4 Mod &H8
            Dim tester As Integer = tester5 \ &H4
            If tester > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim tester1 As Integer = playerData(155) Mod &H80
            Dim tester2 As Integer = tester1 Mod &H40
            Dim tester3 As Integer = tester2 Mod &H20
            Dim tester4 As Integer = tester3 Mod &H10
            Dim tester5 As Integer = tester4 Mod &H8
            Dim tester As Integer = tester5 \ &H4
            If value = True And tester < 1 Then
                playerData(155) += &H4
            ElseIf value = False And tester > 0 Then
                playerData(155) -= &H4
            End If
        End Set
    End Property
#End Region
#Region "ceda9 P15"
    ''' <summary>
    ''' Bit 3 of byte 155: the low four bits are divided by 8. With 181 the chain leaves 5, and 5 \
    ''' 8 is 0, so False.
    ''' </summary>
    Public Property P15 As Boolean
        Get
            Dim tester1 As Integer = playerData(155) Mod &H80
            Dim tester2 As Integer = tester1 Mod &H40
            Dim tester3 As Integer = tester2 Mod &H20
            Dim tester4 As Integer = tester3 Mod &H10
            Dim tester As Integer = tester4 \ &H8
            If tester > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim tester1 As Integer = playerData(155) Mod &H80
            Dim tester2 As Integer = tester1 Mod &H40
            Dim tester3 As Integer = tester2 Mod &H20
            Dim tester4 As Integer = tester3 Mod &H10
            Dim tester As Integer = tester4 \ &H8
            If value = True And tester < 1 Then
                playerData(155) += &H8
            ElseIf value = False And tester > 0 Then
                playerData(155) -= &H8
            End If
        End Set
    End Property
#End Region
#Region "ceda9 P16"
    ''' <summary>
    ''' Bit 4 of byte 155, weight &amp;H10: the low five bits are divided by 16. With 181 that is 21
    ''' \ 16 = 1, so True.
    ''' </summary>
    Public Property P16 As Boolean
        Get
            Dim tester1 As Integer = playerData(155) Mod &H80
            Dim tester2 As Integer = tester1 Mod &H40
            Dim tester3 As Integer = tester2 Mod &H20
            Dim tester As Integer = tester3 \ &H10
            If tester > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim tester1 As Integer = playerData(155) Mod &H80
            Dim tester2 As Integer = tester1 Mod &H40
            Dim tester3 As Integer = tester2 Mod &H20
            Dim tester As Integer = tester3 \ &H10
            If value = True And tester < 1 Then
                playerData(155) += &H10
            ElseIf value = False And tester > 0 Then
                playerData(155) -= &H10
            End If
        End Set
    End Property
#End Region
#Region "ceda9 P17"
    ''' <summary>
    ''' Bit 5 of byte 155, weight &amp;H20: the low six bits are divided by 32. With 181 that is 53
    ''' \ 32 = 1, so True.
    ''' </summary>
    Public Property P17 As Boolean
        Get
            Dim tester1 As Integer = playerData(155) Mod &H80
            Dim tester2 As Integer = tester1 Mod &H40
            Dim tester As Integer = tester2 \ &H20
            If tester > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim tester1 As Integer = playerData(155) Mod &H80
            Dim tester2 As Integer = tester1 Mod &H40
            Dim tester As Integer = tester2 \ &H20
            If value = True And tester < 1 Then
                playerData(155) += &H20
            ElseIf value = False And tester > 0 Then
                playerData(155) -= &H20
            End If
        End Set
    End Property
#End Region
#Region "ceda9 P18"
    ''' <summary>
    ''' Bit 6 of byte 155, weight &amp;H40: the low seven bits are divided by 64. With 181 that is
    ''' 53 \ 64 = 0, so False.
    ''' </summary>
    Public Property P18 As Boolean
        Get
            Dim tester1 As Integer = playerData(155) Mod &H80
            Dim tester As Integer = tester1 \ &H40
            If tester > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim tester1 As Integer = playerData(155) Mod &H80
            Dim tester As Integer = tester1 \ &H40
            If value = True And tester < 1 Then
                playerData(155) += &H40
            ElseIf value = False And tester > 0 Then
                playerData(155) -= &H40
            End If
        End Set
    End Property
#End Region
#Region "ceda9 P19"
    ''' <summary>
    ''' Bit 7 of byte 155, read directly as playerData(155) \ &amp;H80, which is 0 or 1. With 181 it
    ''' is 1, so True; together P12 through P19 cover all eight bits of the byte.
    ''' </summary>
    Public Property P19 As Boolean
        Get
            Dim tester As Integer = playerData(155) \ &H80
            If tester > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim tester As Integer = playerData(155) \ &H80
            If value = True And tester < 1 Then
                playerData(155) += &H80
            ElseIf value = False And tester > 0 Then
                playerData(155) -= &H80
            End If
        End Set
    End Property
#End Region
#Region "ceda9 P20"
    ''' <summary>
    ''' Bit 0 of byte 157, computed the same way as P12. The setter toggles &amp;H1 and leaves bit 1
    ''' (P21) and the higher bits alone.
    ''' </summary>
    Public Property P20 As Boolean
        Get
            Dim tester1 As Integer = playerData(157) Mod &H80
            Dim tester2 As Integer = tester1 Mod &H40
            Dim tester3 As Integer = tester2 Mod &H20
            Dim tester4 As Integer = tester3 Mod &H10
            Dim tester5 As Integer = tester4 Mod &H8
            Dim tester6 As Integer = tester5 Mod &H4
            Dim tester7 As Integer = tester6 Mod &H2
            If tester7 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim tester1 As Integer = playerData(157) Mod &H80
            Dim tester2 As Integer = tester1 Mod &H40
            Dim tester3 As Integer = tester2 Mod &H20
            Dim tester4 As Integer = tester3 Mod &H10
            Dim tester5 As Integer = tester4 Mod &H8
            Dim tester6 As Integer = tester5 Mod &H4
            Dim tester7 As Integer = tester6 Mod &H2
            If value = True And tester7 < 1 Then
                playerData(157) += &H1
            ElseIf value = False And tester7 > 0 Then
                playerData(157) -= &H1
            End If
        End Set
    End Property
#End Region
#Region "ceda9 P21"
    ''' <summary>
    ''' Bit 1 of byte 157, weight &amp;H2. Example: if byte 157 is 6, P20 reads False (6 Mod 2 = 0)
    ''' and P21 reads True ((6 Mod 4) \ 2 = 1).
    ''' </summary>
    Public Property P21 As Boolean
        Get
            Dim tester1 As Integer = playerData(157) Mod &H80
            Dim tester2 As Integer = tester1 Mod &H40
            Dim tester3 As Integer = tester2 Mod &H20
            Dim tester4 As Integer = tester3 Mod &H10
            Dim tester5 As Integer = tester4 Mod &H8
            Dim tester6 As Integer = tester5 Mod &H4
            Dim tester As Integer = tester6 \ &H2
            If tester > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim tester1 As Integer = playerData(157) Mod &H80
            Dim tester2 As Integer = tester1 Mod &H40
            Dim tester3 As Integer = tester2 Mod &H20
            Dim tester4 As Integer = tester3 Mod &H10
            Dim tester5 As Integer = tester4 Mod &H8
            Dim tester6 As Integer = tester5 Mod &H4
            Dim tester As Integer = tester6 \ &H2
            If value = True And tester < 1 Then
                playerData(157) += &H2
            ElseIf value = False And tester > 0 Then
                playerData(157) -= &H2
            End If
        End Set
    End Property
#End Region
#Region "ceda7 value (lowest 2 bits meaning = 01,02,03,04)"
    ''' <summary>
    ''' Bits 0–1 of the byte at Dribbling_Style_Offset, reported 1-based as 1 to 4. Mod &amp;H10 and
    ''' then Mod &amp;H4 leave just the low two bits. Example: byte 30 (&amp;H1E) gives 14, then 2,
    ''' so the style reads 3.
    ''' </summary>
    Public Property DribblingStyle As Integer
        Get
            Dim tester1 As Integer = playerData(Dribbling_Style_Offset) Mod &H10
            Dim tester As Integer = tester1 Mod &H4
            Return tester + 1
        End Get
        Set(ByVal value As Integer)
            Dim tester1 As Integer = playerData(Dribbling_Style_Offset) Mod &H10
            Dim tester As Integer = tester1 Mod &H4
            ' Subtracting the old two-bit field and adding value − 1 rewrites bits 0–1 only. The
            ' value must be 1 to 4, because anything larger carries into bit 2 and up, and
            ' anything smaller borrows from them. Example: setting 1 on byte 30 gives 30 − 2 + 0 =
            ' 28.
            playerData(Dribbling_Style_Offset) = playerData(Dribbling_Style_Offset) - (tester * 1) + ((value - 1) * 1)
        End Set
    End Property
#End Region
#Region "ced74 value (00,32,64,96,128,160,192,224) only highest 3 bits matter"
    ''' <summary>
    ''' Top three bits of the byte at Penalty_Kick_Style_Offset, reported 1-based as 1 to 8;
    ''' dividing by &amp;H20 drops bits 0–4. Example: byte 101 (&amp;H65) gives 3, so the style
    ''' reads 4.
    ''' </summary>
    Public Property PenaltyKickStyle As Integer
        Get
            Dim tester As Integer = playerData(Penalty_Kick_Style_Offset) \ &H20
            Return tester + 1
        End Get
        Set(ByVal value As Integer)
            Dim tester As Integer = playerData(Penalty_Kick_Style_Offset) \ &H20
            ' Swaps the three-bit field while bits 0–4 stay as they are. The value must be 1 to 8
            ' for the byte to stay within 0–255. Example: setting 2 on byte 101 gives 101 − 96 +
            ' 32 = 37 (&H25).
            playerData(Penalty_Kick_Style_Offset) = playerData(Penalty_Kick_Style_Offset) - (tester * &H20) + ((value - 1) * &H20)
        End Set
    End Property
#End Region
#Region "ceda8 value (lowest 2 bits meaning = 01,02,03,04)"
    ''' <summary>
    ''' Bits 2–3 of the byte at Drop_Kick_Style_Offset, reported as 1 to 4: Mod &amp;H10 keeps the
    ''' low nibble and \ &amp;H4 drops bits 0–1. Example: byte 30 gives 14, then 3, so the style
    ''' reads 4.
    ''' </summary>
    Public Property DropKickStyle As Integer
        Get
            Dim tester1 As Integer = playerData(Drop_Kick_Style_Offset) Mod &H10
            Dim tester As Integer = tester1 \ &H4
            Return tester + 1
        End Get
        Set(ByVal value As Integer)
            Dim tester1 As Integer = playerData(Drop_Kick_Style_Offset) Mod &H10
            Dim tester As Integer = tester1 \ &H4
            ' Replaces only bits 2–3 in steps of 4, so bits 0–1 and 4–7 survive. The value must be
            ' 1 to 4. Example: setting 2 on byte 30 gives 30 − 12 + 4 = 22.
            playerData(Drop_Kick_Style_Offset) = playerData(Drop_Kick_Style_Offset) - (tester * &H4) + ((value - 1) * &H4)
        End Set
    End Property
#End Region
#Region "ceda8 value (lowest 2 bits meaning = 01,02,03,04)"
    ''' <summary>
    ''' Bits 1–4 of the byte at Free_Kick_Style_Offset, so the result ranges from 1 to 16: Mod
    ''' &amp;H20 keeps five bits and \ &amp;H2 drops bit 0. Example: byte 43 (&amp;H2B) gives 11,
    ''' then 5, so the style reads 6.
    ''' </summary>
    Public Property FreeKickStyle As Integer
        Get
            Dim tester1 As Integer = playerData(Free_Kick_Style_Offset) Mod &H20
            Dim tester As Integer = tester1 \ &H2
            Return tester + 1
        End Get
        Set(ByVal value As Integer)
            Dim tester1 As Integer = playerData(Free_Kick_Style_Offset) Mod &H20
            Dim tester As Integer = tester1 \ &H2
            ' Rewrites bits 1–4 in steps of 2 and keeps bit 0 and bits 5–7. The value must be 1 to
            ' 16. Example: setting 3 on byte 43 gives 43 − 10 + 4 = 37.
            playerData(Free_Kick_Style_Offset) = playerData(Free_Kick_Style_Offset) - (tester * &H2) + ((value - 1) * &H2)
        End Set
    End Property
#End Region
#Region "cec6e Value (128 possible options => 2 bytes)"
    ''' <summary>
    ''' Low seven bits of the byte at Goal_Celebration1_Offset, returned as stored (0 to 127, with
    ''' no 1-based shift); bit 7 is not part of the value.
    ''' </summary>
    Public Property GoalCelebration1 As Integer
        Get
            Dim tester As Integer = playerData(Goal_Celebration1_Offset) Mod &H80
            Return tester
        End Get
        Set(ByVal value As Integer)
            Dim tester As Integer = playerData(Goal_Celebration1_Offset) Mod &H80
            ' Replaces the low seven bits and keeps bit 7. The value must be 0 to 127, or it
            ' carries into bit 7. Example: byte 200 (bit 7 plus 72) set to 5 becomes 200 − 72 + 5
            ' = 133.
            playerData(Goal_Celebration1_Offset) = playerData(Goal_Celebration1_Offset) - tester + value
        End Set
    End Property
#End Region
#Region "ced6c Value (128 possible options => 2 bytes)"
    ''' <summary>
    ''' Uses the same seven-bit layout and setter rule as GoalCelebration1, on the byte at
    ''' Goal_Celebration2_Offset.
    ''' </summary>
    Public Property GoalCelebration2 As Integer
        Get
            Dim tester As Integer = playerData(Goal_Celebration2_Offset) Mod &H80
            Return tester
        End Get
        Set(ByVal value As Integer)
            Dim tester As Integer = playerData(Goal_Celebration2_Offset) Mod &H80
            playerData(Goal_Celebration2_Offset) = playerData(Goal_Celebration2_Offset) - tester + value
        End Set
    End Property
#End Region
#Region "ceda5 C1"
    ''' <summary>
    ''' Reads byte 149 divided by &amp;H40. The setter adds or removes &amp;H40, which is bit 6, the
    ''' bit just above Cruyff_Turn's bit 5 in the same byte.
    ''' </summary>
    Public Property FlipFlap As Boolean
        Get
            Dim tester As Integer = playerData(149) \ &H40
            If tester > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim tester As Integer = playerData(149) \ &H40
            If value = True And tester < 1 Then
                playerData(149) += &H40
            ElseIf value = False And tester > 0 Then
                playerData(149) -= &H40
            End If
        End Set
    End Property
#End Region
#Region "ceda7 C2"
    ''' <summary>
    ''' Follows the FlipFlap pattern on byte 151: the setter toggles &amp;H40 (bit 6), above bits
    ''' 1–3, which the roulette and curling-shot flags use.
    ''' </summary>
    Public Property CR7 As Boolean
        Get
            Dim tester As Integer = playerData(151) \ &H40
            If tester > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim tester As Integer = playerData(151) \ &H40
            If value = True And tester < 1 Then
                playerData(151) += &H40
            ElseIf value = False And tester > 0 Then
                playerData(151) -= &H40
            End If
        End Set
    End Property
#End Region
#Region "ceda5 C3 (7 bits)"
    ''' <summary>
    ''' Bit 5 of byte 149: Mod &amp;H80 and Mod &amp;H40 strip bits 6–7, then \ &amp;H20 isolates
    ''' bit 5. Example: byte 96 (&amp;H60) gives 96, 32 and then 1, so True.
    ''' </summary>
    Public Property Cruyff_Turn As Boolean
        Get
            Dim tester1 As Integer = playerData(149) Mod &H80
            Dim tester2 As Integer = tester1 Mod &H40
            Dim tester As Integer = tester2 \ &H20
            If tester > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim tester1 As Integer = playerData(149) Mod &H80
            Dim tester2 As Integer = tester1 Mod &H40
            Dim tester As Integer = tester2 \ &H20
            If value = True And tester < 1 Then
                playerData(149) += &H20
            ElseIf value = False And tester > 0 Then
                playerData(149) -= &H20
            End If
        End Set
    End Property
#End Region
#Region "ceda8 C4 (3 bits)"
    ''' <summary>
    ''' Bit 1 of byte 152: Mod &amp;H8 and then Mod &amp;H4 keep bits 0–1, and \ &amp;H2 drops bit
    ''' 0. Example: byte 3 reads True both here and in Special_Step_Over.
    ''' </summary>
    Public Property Chip_Ball As Boolean
        Get
            Dim tester1 As Integer = playerData(152) Mod &H8
            Dim tester2 As Integer = tester1 Mod &H4
            Dim tester As Integer = tester2 \ &H2
            If tester > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim tester1 As Integer = playerData(152) Mod &H8
            Dim tester2 As Integer = tester1 Mod &H4
            Dim tester As Integer = tester2 \ &H2
            If value = True And tester < 1 Then
                playerData(152) += &H2
            ElseIf value = False And tester > 0 Then
                playerData(152) -= &H2
            End If
        End Set
    End Property
#End Region
#Region "ceda8 C5 (3 bits)"
    ''' <summary>
    ''' Bit 0 of byte 152; the Mod chain reduces to playerData(152) Mod 2. The setter toggles
    ''' &amp;H1 without touching Chip_Ball's bit 1.
    ''' </summary>
    Public Property Special_Step_Over As Boolean
        Get
            Dim tester1 As Integer = playerData(152) Mod &H8
            Dim tester2 As Integer = tester1 Mod &H4
            Dim tester As Integer = tester2 Mod &H2
            If tester > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim tester1 As Integer = playerData(152) Mod &H8
            Dim tester2 As Integer = tester1 Mod &H4
            Dim tester As Integer = tester2 Mod &H2
            If value = True And tester < 1 Then
                playerData(152) += &H1
            ElseIf value = False And tester > 0 Then
                playerData(152) -= &H1
            End If
        End Set
    End Property
#End Region
#Region "ceda7 C6 (5 bits) Skill3 (must be >63)"
    ''' <summary>
    ''' Bit 3 of byte 151: the Mod chain keeps bits 0–3, and \ &amp;H8 reads the top one. Example:
    ''' byte 14 (&amp;H0E) gives 14, 14, 14 and then 1, so True.
    ''' </summary>
    Public Property One_Footed_Roulette As Boolean
        Get
            Dim tester1 As Integer = playerData(151) Mod &H40
            Dim tester2 As Integer = tester1 Mod &H20
            Dim tester3 As Integer = tester2 Mod &H10
            Dim tester As Integer = tester3 \ &H8
            If tester > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim tester1 As Integer = playerData(151) Mod &H40
            Dim tester2 As Integer = tester1 Mod &H20
            Dim tester3 As Integer = tester2 Mod &H10
            Dim tester As Integer = tester3 \ &H8
            If value = True And tester < 1 Then
                playerData(151) += &H8
            ElseIf value = False And tester > 0 Then
                playerData(151) -= &H8
            End If
        End Set
    End Property
#End Region
#Region "ceda7 C7 (6 bits)"
    ''' <summary>
    ''' Bit 2 of byte 151: the low three bits are divided by 4. With byte 14 the chain reaches 6,
    ''' and 6 \ 4 = 1, so True.
    ''' </summary>
    Public Property Classical_Roulette As Boolean
        Get
            Dim tester1 As Integer = playerData(151) Mod &H40
            Dim tester2 As Integer = tester1 Mod &H20
            Dim tester3 As Integer = tester2 Mod &H10
            Dim tester4 As Integer = tester3 Mod &H8
            Dim tester As Integer = tester4 \ &H4
            If tester > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim tester1 As Integer = playerData(151) Mod &H40
            Dim tester2 As Integer = tester1 Mod &H20
            Dim tester3 As Integer = tester2 Mod &H10
            Dim tester4 As Integer = tester3 Mod &H8
            Dim tester As Integer = tester4 \ &H4
            If value = True And tester < 1 Then
                playerData(151) += &H4
            ElseIf value = False And tester > 0 Then
                playerData(151) -= &H4
            End If
        End Set
    End Property
#End Region
#Region "ceda7 C8 (7 bits) Skill3 if >63"
    ''' <summary>
    ''' Bit 1 of byte 151: the low two bits are divided by 2. With byte 14 the chain reaches 2, and
    ''' 2 \ 2 = 1, so True; byte 151 thus holds CR7 and three other flags side by side.
    ''' </summary>
    Public Property Special_Curling_Shot As Boolean
        Get
            Dim tester1 As Integer = playerData(151) Mod &H40
            Dim tester2 As Integer = tester1 Mod &H20
            Dim tester3 As Integer = tester2 Mod &H10
            Dim tester4 As Integer = tester3 Mod &H8
            Dim tester5 As Integer = tester4 Mod &H4
            Dim tester As Integer = tester5 \ &H2
            If tester > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim tester1 As Integer = playerData(151) Mod &H40
            Dim tester2 As Integer = tester1 Mod &H20
            Dim tester3 As Integer = tester2 Mod &H10
            Dim tester4 As Integer = tester3 Mod &H8
            Dim tester5 As Integer = tester4 Mod &H4
            Dim tester As Integer = tester5 \ &H2
            If value = True And tester < 1 Then
                playerData(151) += &H2
            ElseIf value = False And tester > 0 Then
                playerData(151) -= &H2
            End If
        End Set
    End Property
#End Region
#Region "ceda4 SecondFlagByte StoredIn LastHairSLotBytes"
    ''' <summary>
    ''' Low 11 bits of the 16-bit word at bytes &amp;HA4–&amp;HA5, in the range 0 to 2047; the
    ''' setter preserves the upper five bits of the word. BitConverter reads the word in the
    ''' machine's byte order, which puts the low byte first on little-endian hosts.
    ''' </summary>
    Public Property HairSlot As Integer
        Get
            Dim h1 As Integer = BitConverter.ToUInt16(playerData, &HA4)
            Dim h2 As Integer = BitConverter.ToUInt16(playerData, &HA4) Mod &H1000
            Dim h3 As Integer = BitConverter.ToUInt16(playerData, &HA4) Mod &H800
            Return h3
        End Get
        Set(ByVal value As Integer)
            Dim h1 As Integer = BitConverter.ToUInt16(playerData, &HA4)
            Dim h2 As Integer = BitConverter.ToUInt16(playerData, &HA4) Mod &H1000
            Dim h3 As Integer = BitConverter.ToUInt16(playerData, &HA4) Mod &H800
            ' Removes the old 11-bit value from the full word, adds the new one, and writes back
            ' only the first two bytes of the Integer that GetBytes returns. The value must be
            ' below &H800, or it spills into the upper bits. Example: word &H3A05 holds slot &H205
            ' (517); setting 100 writes &H3A05 − &H205 + &H64 = &H3864.
            Buffer.BlockCopy(BitConverter.GetBytes(h1 - h3 + value), 0, playerData, &HA4, &H2)
        End Set
    End Property
#End Region
#Region "ceda8 A1"
    ''' <summary>
    ''' True only when bit 6 of the byte at Hair_Mode_Offset is set, which is the same condition
    ''' under which HairMode reports Special. Every other branch returns False, whatever the
    ''' Edited_Mode3 byte holds.
    ''' </summary>
    Public Property HasLinkedHair As Boolean
        Get
            Dim tester1 As Integer = playerData(Hair_Mode_Offset) Mod &H80
            Dim tester2 As Integer = tester1 \ &H40
            Dim tester3 As Integer = playerData(Edited_Mode3_Offset) \ &H40
            If tester2 = 0 And tester3 = 0 Then
                Return False
            ElseIf tester2 = 1 Then
                Return True
            ElseIf tester2 = 0 And tester3 > 0 Then
                Return False
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            ' Writing does not touch playerData here; the value is handed to HasLinkedHair2.
            HasLinkedHair2 = value
        End Set
    End Property
#End Region
#Region "ceda8 A5 Value Choice = Default, Special, Build"
    ''' <summary>
    ''' Bit 6 at Hair_Mode_Offset means Special and takes precedence. Otherwise a byte at
    ''' Edited_Mode3_Offset of &amp;H40 or more means Build, and anything else is Default.
    ''' </summary>
    Public Property HairMode As String
        Get
            Dim tester1 As Integer = playerData(Hair_Mode_Offset) Mod &H80
            Dim tester2 As Integer = tester1 \ &H40
            Dim tester3 As Integer = playerData(Edited_Mode3_Offset) \ &H40
            If tester2 = 0 And tester3 = 0 Then
                Return "Default"
            ElseIf tester2 = 1 Then
                Return "Special"
            ElseIf tester2 = 0 And tester3 > 0 Then
                Return "Build"
            Else
                Return "Default"
            End If
        End Get
        Set(ByVal value As String) 'Default, Build, Special
            ' Both flags are sampled before any change, so each Case acts on the state as it was
            ' on entry. tester3 is the Edited_Mode3 byte divided by &H40, so it is nonzero for any
            ' byte of &H40 or more.
            Dim tester2 As Integer = (playerData(Hair_Mode_Offset) Mod &H80) \ &H40
            Dim tester3 As Integer = playerData(Edited_Mode3_Offset) \ &H40
            ' A string that matches none of the three cases changes nothing.
            Select Case value
                Case "Default"
                    ' Default clears each flag that is set, so neither Special nor Build is
                    ' reported afterwards.
                    If tester2 = 1 Then
                        playerData(Hair_Mode_Offset) -= &H40
                    End If
                    If tester3 > 0 Then
                        playerData(Edited_Mode3_Offset) -= &H40
                    End If
                Case "Special"
                    ' Both branches add &H40 when the Special bit is clear and leave the Build
                    ' byte as it is. Reading still returns Special, because the getter checks the
                    ' Special bit first.
                    If tester2 = 0 And tester3 = 0 Then
                        playerData(Hair_Mode_Offset) += &H40
                    ElseIf tester2 = 0 And tester3 > 0 Then
                        playerData(Hair_Mode_Offset) += &H40
                    End If
                Case "Build"
                    ' Build raises the Edited_Mode3 byte by &H40 only when it is below &H40. It
                    ' then clears the Special bit, which would otherwise take precedence over
                    ' Build in the getter.
                    If tester3 = 0 Then
                        playerData(Edited_Mode3_Offset) += &H40
                    End If
                    If tester2 = 1 Then
                        playerData(Hair_Mode_Offset) -= &H40
                    End If
            End Select
        End Set
    End Property
#End Region
#Region "ceda8 HairColor #1 to #3 (red, green, blue)"
    ''' <summary>
    ''' Top six bits of the byte, in the range 0 to 63; dividing by 4 drops bits 0–1, which are not
    ''' part of the colour. Example: byte 183 (&amp;HB7) reads 45.
    ''' </summary>
    Public Property Hair_Color1_R As Integer
        Get
            Dim tester As Integer = playerData(Hair_Color1_R_Offset) \ &H4
            Return tester
        End Get
        Set(ByVal value As Integer)
            Dim tester As Integer = playerData(Hair_Color1_R_Offset) \ &H4
            ' Replaces bits 2–7 and keeps bits 0–1. The value must be 0 to 63 for the byte to stay
            ' within 0–255. Example: setting 10 on byte 183 gives 183 − 180 + 40 = 43.
            playerData(Hair_Color1_R_Offset) = playerData(Hair_Color1_R_Offset) - (tester * &H4) + (value * &H4)
        End Set
    End Property
    ''' <summary>
    ''' Uses the same six-bit layout and setter rule as Hair_Color1_R, at Hair_Color2_G_Offset.
    ''' </summary>
    Public Property Hair_Color2_G As Integer
        Get
            Dim tester As Integer = playerData(Hair_Color2_G_Offset) \ &H4
            Return tester
        End Get
        Set(ByVal value As Integer)
            Dim tester As Integer = playerData(Hair_Color2_G_Offset) \ &H4
            playerData(Hair_Color2_G_Offset) = playerData(Hair_Color2_G_Offset) - (tester * &H4) + (value * &H4)
        End Set
    End Property
    ''' <summary>
    ''' Uses the same six-bit layout and setter rule as Hair_Color1_R, at Hair_Color3_B_Offset.
    ''' </summary>
    Public Property Hair_Color3_B As Integer
        Get
            Dim tester As Integer = playerData(Hair_Color3_B_Offset) \ &H4
            Return tester
        End Get
        Set(ByVal value As Integer)
            Dim tester As Integer = playerData(Hair_Color3_B_Offset) \ &H4
            playerData(Hair_Color3_B_Offset) = playerData(Hair_Color3_B_Offset) - (tester * &H4) + (value * &H4)
        End Set
    End Property
#End Region
#Region "ceda8 Accessory Hair Color #1 to #3 (red, green, blue)"
    ''' <summary>
    ''' Uses the same six-bit layout as the hair colours, with the value in bits 2–7 and bits 0–1
    ''' kept by the setter; the same holds for all three accessory components at their own offsets.
    ''' </summary>
    Public Property Accessory_Hair_Color1_R As Integer
        Get
            Dim tester As Integer = playerData(Accessory_Hair_Color1_R_Offset) \ &H4
            Return tester
        End Get
        Set(ByVal value As Integer)
            Dim tester As Integer = playerData(Accessory_Hair_Color1_R_Offset) \ &H4
            playerData(Accessory_Hair_Color1_R_Offset) = playerData(Accessory_Hair_Color1_R_Offset) - (tester * &H4) + (value * &H4)
        End Set
    End Property
    Public Property Accessory_Hair_Color2_G As Integer
        Get
            Dim tester As Integer = playerData(Accessory_Hair_Color2_G_Offset) \ &H4
            Return tester
        End Get
        Set(ByVal value As Integer)
            Dim tester As Integer = playerData(Accessory_Hair_Color2_G_Offset) \ &H4
            playerData(Accessory_Hair_Color2_G_Offset) = playerData(Accessory_Hair_Color2_G_Offset) - (tester * &H4) + (value * &H4)
        End Set
    End Property
    Public Property Accessory_Hair_Color3_B As Integer
        Get
            Dim tester As Integer = playerData(Accessory_Hair_Color3_B_Offset) \ &H4
            Return tester
        End Get
        Set(ByVal value As Integer)
            Dim tester As Integer = playerData(Accessory_Hair_Color3_B_Offset) \ &H4
            playerData(Accessory_Hair_Color3_B_Offset) = playerData(Accessory_Hair_Color3_B_Offset) - (tester * &H4) + (value * &H4)
        End Set
    End Property
#End Region
#Region "ceda9 BC1 (5 bits)"
    ''' <summary>
    ''' Low 11 bits of the 16-bit word at bytes &amp;HA6–&amp;HA7, read and written exactly like
    ''' HairSlot, which occupies the word just before it.
    ''' </summary>
    Public Property FaceSlot As Integer
        Get
            Dim tester1 As Integer = BitConverter.ToUInt16(playerData, &HA6)
            Dim tester2 As Integer = BitConverter.ToUInt16(playerData, &HA6) Mod &H1000
            Dim tester3 As Integer = BitConverter.ToUInt16(playerData, &HA6) Mod &H800
            Return tester3
        End Get
        Set(ByVal value As Integer)
            Dim tester1 As Integer = BitConverter.ToUInt16(playerData, &HA6)
            Dim tester2 As Integer = BitConverter.ToUInt16(playerData, &HA6) Mod &H1000
            Dim tester3 As Integer = BitConverter.ToUInt16(playerData, &HA6) Mod &H800
            ' Writes back two bytes and preserves the top five bits of the word; the value must be
            ' below &H800. Example: word &H0812 holds slot 18, and setting 300 (&H12C) gives
            ' &H0800 + &H12C = &H092C.
            Buffer.BlockCopy(BitConverter.GetBytes(tester1 - tester3 + value), 0, playerData, &HA6, &H2)
        End Set
    End Property

#End Region
#Region "ceda9 BC1=08 Corners cancel out mapping and are stored in HeadSlot=FFF0 (All CAPS & Not AT ALL)"
    ''' <summary>
    ''' Derives a flag from byte &amp;HA3 (the byte Activation exposes) and byte &amp;HD7 (the byte
    ''' ActivationDefault exposes). The early False branches cover ranges that don't overlap the
    ''' True ones. The result is True exactly when byte &amp;HA3 lies in &amp;H11–&amp;H18,
    ''' &amp;H51–&amp;H58, &amp;H91–&amp;H98 or &amp;HD1–&amp;HD8 and byte &amp;HD7 is at most
    ''' &amp;H80; every other combination returns False.
    ''' </summary>
    Public Property HasLinkedFace As Boolean
        Get
            Dim tester As Integer = playerData(&HA3)
            Dim tester2 As Integer = playerData(&HD7)
            If (tester >= 1 And tester <= 8) And (tester2 >= 0 And tester2 < &H20) Then 'head only
                Return False
            ElseIf (tester >= 1 And tester <= 8) And (tester2 >= &H60 And tester2 < &H80) Then 'head only
                Return False
            ElseIf (tester >= &H81 And tester <= &H90) And (tester2 >= 0 And tester2 < &H20) Then 'head + face-mapped-hair
                Return False
            ElseIf (tester >= &H81 And tester <= &H90) And (tester2 >= &H60 And tester2 < &H80) Then 'head + face-mapped-hair
                Return False
            ElseIf (tester >= &H11 And tester <= &H18) And (tester2 >= 0 And tester2 <= &H80) Then 'head + face
                Return True
            ElseIf (tester >= &H91 And tester <= &H98) And (tester2 >= 0 And tester2 <= &H80) Then 'head + face + face-mapped-hair
                Return True
            ElseIf (tester >= &H51 And tester <= &H58) And (tester2 >= 0 And tester2 <= &H80) Then 'head + face-mapped-hair
                Return True
            ElseIf (tester >= &HD1 And tester <= &HD8) And (tester2 >= 0 And tester2 <= &H80) Then 'head + face + face-mapped-hair
                Return True
            ElseIf (tester > 0 And tester < &H11) And tester2 = &H80 Then 'head only
                Return False
            ElseIf (tester > &H18 And tester < &H51) And tester2 = &H80 Then 'head only
                Return False
            ElseIf (tester > &H58 And tester < &H91) And tester2 = &H80 Then 'head only
                Return False
            ElseIf (tester > &H98 And tester < &HD1) And tester2 = &H80 Then 'head only
                Return False
            ElseIf (tester > &HD8) And tester2 = &H80 Then 'head only
                Return False
            ElseIf (tester >= &H21 And tester <= &H28) And (tester2 >= 0 And tester2 < &H20) Then 'face only
                Return False
            ElseIf (tester >= &HA1 And tester <= &HA8) And (tester2 >= 0 And tester2 < &H20) Then 'face only
                Return False
            ElseIf (tester >= &H61 And tester <= &H68) And (tester2 >= 0 And tester2 < &H20) Then 'face only
                Return False
            ElseIf (tester >= &HE1 And tester <= &HE8) And (tester2 >= 0 And tester2 < &H20) Then 'face only
                Return False
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            ' Writing does not change either byte here; the value is forwarded to HasLinkedFace2.
            HasLinkedFace2 = value
        End Set
    End Property
#End Region
#Region "ceda5 BC1=08 handled by playerData (D-Pad)"
    ''' <summary>
    ''' Exposes byte &amp;HA3 as a String through Visual Basic's implicit conversions. Reading gives
    ''' the decimal text of the byte, so 17 becomes "17". Writing converts the string back to a
    ''' Byte, so text that is not a number within the byte range raises a conversion or overflow
    ''' exception.
    ''' </summary>
    Public Property Activation As String
        Get
            Return playerData(&HA3)
        End Get
        Set(ByVal value As String)
            playerData(&HA3) = value
        End Set
    End Property
#End Region
#Region "ced80 Activation (handled by playerData) - Default ONLY - (D-Pad) - (Yes OR No)"
    ''' <summary>
    ''' Applies the same String-to-byte conversion as Activation to byte &amp;HD7. HasLinkedFace
    ''' compares this byte against the ranges below &amp;H20 and &amp;H60–&amp;H7F and the value
    ''' &amp;H80.
    ''' </summary>
    Public Property ActivationDefault As String
        Get
            Return playerData(&HD7)
        End Get
        Set(ByVal value As String)
            playerData(&HD7) = value
        End Set
    End Property
#End Region

End Class

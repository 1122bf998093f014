' Exposes single-bit flags packed into bytes of playerData as Boolean properties, grouped into
' popup, special-ability and side/position regions. Each getter isolates its bit arithmetically:
' the Mod chain keeps only the bits up to and including the target, and integer division by the
' bit's weight shifts that bit down to 0 or 1, which converts to False or True. Each setter
' recomputes the same bit and adds or subtracts its weight only when the stored state differs from
' the requested one, so the other bits of the byte are left as they were. The properties share
' only playerData and the offset members, and they need no order of calls.
Partial Public Class Player11

#Region "Popup"

    ''' <summary>
    ''' Bit 1 (weight 2) of the byte at P11_Offset. The nested Mods amount to value Mod 4, which
    ''' keeps bits 0 and 1, and \ 2 then drops bit 0.
    ''' </summary>
    Public Property P11() As Boolean
        Get
            ' Example: 181 (binary 10110101) Mod 4 = 1, and 1 \ 2 = 0, so this returns False.
            Return (((playerData(P11_Offset) Mod 128) Mod 64) Mod 32 Mod 16 Mod 8 Mod 4) \ 2
        End Get
        Set(ByVal value As Boolean)
            ' The setter recomputes the bit from the stored byte rather than calling the getter,
            ' so current is always 0 or 1.
            Dim current As Integer = (((playerData(P11_Offset) Mod 128) Mod 64) Mod 32 Mod 16 Mod 8 Mod 4) \ 2
            ' The weight is added only when the bit is clear, so the addition lands exactly in bit
            ' 1 and cannot carry into bit 2. With 181 the result is 183. Setting True on an
            ' already set bit leaves the byte unchanged.
            If value And current < 1 Then
                playerData(P11_Offset) += 2
            ElseIf Not value And current > 0 Then
                ' Subtracting only when the bit is set means nothing is borrowed from higher bits:
                ' 183 - 2 gives back 181.
                playerData(P11_Offset) -= 2
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 2 (weight 4). The chain reduces to value Mod 8, which keeps bits 0 to 2, and \ 4 leaves
    ''' only bit 2.
    ''' </summary>
    Public Property P12() As Boolean
        Get
            ' With 181: 181 Mod 8 = 5 and 5 \ 4 = 1, so True.
            Return (((playerData(P12_Offset) Mod 128) Mod 64) Mod 32 Mod 16 Mod 8) \ 4
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = (((playerData(P12_Offset) Mod 128) Mod 64) Mod 32 Mod 16 Mod 8) \ 4
            ' This is the same guarded add as P11, but with weight 4. A clear bit 2 leaves room
            ' for exactly 4, so the byte stays within 0 to 255.
            If value And current < 1 Then
                playerData(P12_Offset) += 4
            ElseIf Not value And current > 0 Then
                playerData(P12_Offset) -= 4
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 3 (weight 8): the chain reduces to value Mod 16, then \ 8.
    ''' </summary>
    Public Property P13() As Boolean
        Get
            ' With 181: 181 Mod 16 = 5 and 5 \ 8 = 0, so False. Setting True would store 189.
            Return (((playerData(P13_Offset) Mod 128) Mod 64) Mod 32 Mod 16) \ 8
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = (((playerData(P13_Offset) Mod 128) Mod 64) Mod 32 Mod 16) \ 8
            If value And current < 1 Then
                playerData(P13_Offset) += 8
            ElseIf Not value And current > 0 Then
                playerData(P13_Offset) -= 8
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 4 (weight 16): the chain reduces to value Mod 32, then \ 16.
    ''' </summary>
    Public Property P14() As Boolean
        Get
            ' With 181: 181 Mod 32 = 21 and 21 \ 16 = 1, so True. Clearing it would store 165.
            Return (((playerData(P14_Offset) Mod 128) Mod 64) Mod 32) \ 16
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = (((playerData(P14_Offset) Mod 128) Mod 64) Mod 32) \ 16
            If value And current < 1 Then
                playerData(P14_Offset) += 16
            ElseIf Not value And current > 0 Then
                playerData(P14_Offset) -= 16
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 5 (weight 32): value Mod 64, then \ 32.
    ''' </summary>
    Public Property P15() As Boolean
        Get
            ' With 181: 181 Mod 64 = 53 and 53 \ 32 = 1, so True.
            Return ((playerData(P15_Offset) Mod 128) Mod 64) \ 32
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = ((playerData(P15_Offset) Mod 128) Mod 64) \ 32
            If value And current < 1 Then
                playerData(P15_Offset) += 32
            ElseIf Not value And current > 0 Then
                playerData(P15_Offset) -= 32
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 6 (weight 64): value Mod 128, then \ 64.
    ''' </summary>
    Public Property P16() As Boolean
        Get
            ' With 181: 181 Mod 128 = 53 and 53 \ 64 = 0, so False. Setting True would store 245.
            Return ((playerData(P16_Offset) Mod 128) \ 64)
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = ((playerData(P16_Offset) Mod 128) \ 64)
            If value And current < 1 Then
                playerData(P16_Offset) += 64
            ElseIf Not value And current > 0 Then
                playerData(P16_Offset) -= 64
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 (weight 128), the top bit of a byte. No Mod is needed, because for a value from 0 to
    ''' 255, dividing by 128 already gives 0 or 1.
    ''' </summary>
    Public Property P17() As Boolean
        Get
            ' With 181: 181 \ 128 = 1, so True. Any value below 128 reads False.
            Return ((playerData(P17_Offset) \ 128))
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = playerData(P17_Offset) \ 128
            If value And current < 1 Then
                playerData(P17_Offset) += 128
            ElseIf Not value And current > 0 Then
                playerData(P17_Offset) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 0 (weight 1). The whole chain equals value Mod 2, so the flag is simply the parity of
    ''' the byte and no division follows.
    ''' </summary>
    Public Property P18() As Boolean
        Get
            ' With 181 the remainder is 1, so True. Any even byte reads False.
            Return ((playerData(P18_Offset) Mod 128) Mod 64) Mod 32 Mod 16 Mod 8 Mod 4 Mod 2
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = ((playerData(P18_Offset) Mod 128) Mod 64) Mod 32 Mod 16 Mod 8 Mod 4 Mod 2
            If value And current < 1 Then
                ' Adding or subtracting 1 changes only bit 0, because it happens only when the
                ' byte's parity disagrees with value.
                playerData(P18_Offset) += 1
            ElseIf Not value And current > 0 Then
                playerData(P18_Offset) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' This reads bit 1 in the same way as P11, but from the byte at P19_Offset.
    ''' </summary>
    Public Property P19() As Boolean
        Get
            ' With 6 (binary 110): 6 Mod 4 = 2 and 2 \ 2 = 1, so True.
            Return (((playerData(P19_Offset) Mod 128) Mod 64) Mod 32 Mod 16 Mod 8 Mod 4) \ 2
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = (((playerData(P19_Offset) Mod 128) Mod 64) Mod 32 Mod 16 Mod 8 Mod 4) \ 2
            If value And current < 1 Then
                playerData(P19_Offset) += 2
            ElseIf Not value And current > 0 Then
                playerData(P19_Offset) -= 2
            End If
        End Set
    End Property
#End Region

#Region "Special abilities"
    ''' <summary>
    ''' S01 reads bit 7 of its byte, the same way as P17.
    ''' </summary>
    Public Property S01() As Boolean
        Get
            Return ((playerData(S01_Offset) \ 128))
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = playerData(S01_Offset) \ 128
            If value And current < 1 Then
                playerData(S01_Offset) += 128
            ElseIf Not value And current > 0 Then
                ' The subtraction runs only when bit 7 is set, so the byte never goes below 0.
                playerData(S01_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' The getter writes the weight as &amp;H80 and the setter compares against decimal 128. Both
    ''' are the same value, so they test the same bit.
    ''' </summary>
    Public Property S02() As Boolean
        Get
            Return playerData(S02_Offset) \ &H80
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = playerData(S02_Offset) \ 128
            If value And current < 1 Then
                playerData(S02_Offset) += &H80
            ElseIf Not value And current > 0 Then
                playerData(S02_Offset) -= &H80
            End If
        End Set
    End Property
    ''' <summary>
    ''' S03 is another bit-7 flag. Its logic is identical to S02, applied to S03_Offset.
    ''' </summary>
    Public Property S03() As Boolean
        Get
            Return playerData(S03_Offset) \ &H80
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = playerData(S03_Offset) \ 128
            If value And current < 1 Then
                playerData(S03_Offset) += &H80
            ElseIf Not value And current > 0 Then
                playerData(S03_Offset) -= &H80
            End If
        End Set
    End Property
    ''' <summary>
    ''' S04 is a bit-7 flag like S02 and S03.
    ''' </summary>
    Public Property S04() As Boolean
        Get
            Return playerData(S04_Offset) \ &H80
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = playerData(S04_Offset) \ 128
            If value And current < 1 Then
                playerData(S04_Offset) += &H80
            ElseIf Not value And current > 0 Then
                playerData(S04_Offset) -= &H80
            End If
        End Set
    End Property
    ''' <summary>
    ''' The hex weights &amp;H80 down to &amp;H2 equal the setter's 128 down to 2. The chain ends as
    ''' value Mod 2, so S05 is bit 0.
    ''' </summary>
    Public Property S05() As Boolean
        Get
            Return ((playerData(S05_Offset) Mod &H80) Mod &H40) Mod &H20 Mod &H10 Mod &H8 Mod &H4 Mod &H2
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = ((playerData(S05_Offset) Mod 128) Mod 64) Mod 32 Mod 16 Mod 8 Mod 4 Mod 2
            If value And current < 1 Then
                ' The weight is 1 because bit 0 is the lowest bit. The guard keeps the flip from
                ' carrying into bit 1.
                playerData(S05_Offset) += 1
            ElseIf Not value And current > 0 Then
                playerData(S05_Offset) -= 1
            End If
        End Set
    End Property
    ''' <summary>
    ''' S06 is bit 1: value Mod 4, then \ &amp;H2.
    ''' </summary>
    Public Property S06() As Boolean
        Get
            ' Example: 0x0A (10) Mod 4 = 2 and 2 \ 2 = 1, so True.
            Return (((playerData(S06_Offset) Mod &H80) Mod &H40) Mod &H20 Mod &H10 Mod &H8 Mod &H4) \ &H2
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = (((playerData(S06_Offset) Mod 128) Mod 64) Mod 32 Mod 16 Mod 8 Mod 4) \ 2
            If value And current < 1 Then
                playerData(S06_Offset) += 2
            ElseIf Not value And current > 0 Then
                playerData(S06_Offset) -= 2
            End If
        End Set
    End Property
    ''' <summary>
    ''' S07 is bit 2: value Mod 8, then \ &amp;H4.
    ''' </summary>
    Public Property S07() As Boolean
        Get
            Return (((playerData(S07_Offset) Mod &H80) Mod &H40) Mod &H20 Mod &H10 Mod &H8) \ &H4
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = (((playerData(S07_Offset) Mod 128) Mod 64) Mod 32 Mod 16 Mod 8) \ 4
            If value And current < 1 Then
                playerData(S07_Offset) += 4
            ElseIf Not value And current > 0 Then
                playerData(S07_Offset) -= 4
            End If
        End Set
    End Property
    ''' <summary>
    ''' S08 is bit 3: value Mod 16, then \ &amp;H8.
    ''' </summary>
    Public Property S08() As Boolean
        Get
            ' Example: 0x0A (10) Mod 16 = 10 and 10 \ 8 = 1, so True. Clearing it stores 2.
            Return (((playerData(S08_Offset) Mod &H80) Mod &H40) Mod &H20 Mod &H10) \ &H8
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = (((playerData(S08_Offset) Mod 128) Mod 64) Mod 32 Mod 16) \ 8
            If value And current < 1 Then
                playerData(S08_Offset) += 8
            ElseIf Not value And current > 0 Then
                playerData(S08_Offset) -= 8
            End If
        End Set
    End Property
    ''' <summary>
    ''' S09 is bit 4: value Mod 32, then \ &amp;H10.
    ''' </summary>
    Public Property S09() As Boolean
        Get
            Return (((playerData(S09_Offset) Mod &H80) Mod &H40) Mod &H20) \ &H10
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = (((playerData(S09_Offset) Mod 128) Mod 64) Mod 32) \ 16
            If value And current < 1 Then
                playerData(S09_Offset) += 16
            ElseIf Not value And current > 0 Then
                playerData(S09_Offset) -= 16
            End If
        End Set
    End Property
    ''' <summary>
    ''' S10 is bit 5: value Mod 64, then \ &amp;H20.
    ''' </summary>
    Public Property S10() As Boolean
        Get
            Return ((playerData(S10_Offset) Mod &H80) Mod &H40) \ &H20
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = ((playerData(S10_Offset) Mod 128) Mod 64) \ 32
            If value And current < 1 Then
                playerData(S10_Offset) += 32
            ElseIf Not value And current > 0 Then
                playerData(S10_Offset) -= 32
            End If
        End Set
    End Property
    ''' <summary>
    ''' S11 is bit 6: value Mod 128, then \ &amp;H40.
    ''' </summary>
    Public Property S11() As Boolean
        Get
            ' Example: 0xC0 (192) Mod 128 = 64 and 64 \ 64 = 1, so True, even though bit 7 is also
            ' set.
            Return ((playerData(S11_Offset) Mod &H80) \ &H40)
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = ((playerData(S11_Offset) Mod 128) \ 64)
            If value And current < 1 Then
                playerData(S11_Offset) += 64
            ElseIf Not value And current > 0 Then
                playerData(S11_Offset) -= 64
            End If
        End Set
    End Property

    ''' <summary>
    ''' S12 is bit 7, and here both getter and setter use &amp;H80.
    ''' </summary>
    Public Property S12() As Boolean
        Get
            Return playerData(S12_Offset) \ &H80
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = playerData(S12_Offset) \ &H80
            If value And current < 1 Then
                playerData(S12_Offset) += &H80
            ElseIf Not value And current > 0 Then
                playerData(S12_Offset) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' S13 is a bit-7 flag on S13_Offset.
    ''' </summary>
    Public Property S13() As Boolean
        Get
            Return playerData(S13_Offset) \ &H80
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = playerData(S13_Offset) \ &H80
            If value And current < 1 Then
                playerData(S13_Offset) += &H80
            ElseIf Not value And current > 0 Then
                playerData(S13_Offset) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' S14 is bit 0, read through the full Mod chain, so it is the parity of its byte.
    ''' </summary>
    Public Property S14() As Boolean
        Get
            Return ((playerData(S14_Offset) Mod &H80) Mod &H40) Mod &H20 Mod &H10 Mod &H8 Mod &H4 Mod &H2
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = ((playerData(S14_Offset) Mod 128) Mod 64) Mod 32 Mod 16 Mod 8 Mod 4 Mod 2
            If value And current < 1 Then
                playerData(S14_Offset) += 1
            ElseIf Not value And current > 0 Then
                playerData(S14_Offset) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' S15 is bit 3: value Mod 16, then \ &amp;H8.
    ''' </summary>
    Public Property S15() As Boolean
        Get
            Return (((playerData(S15_Offset) Mod &H80) Mod &H40) Mod &H20 Mod &H10) \ &H8
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = (((playerData(S15_Offset) Mod 128) Mod 64) Mod 32 Mod 16) \ 8
            If value And current < 1 Then
                playerData(S15_Offset) += 8
            ElseIf Not value And current > 0 Then
                playerData(S15_Offset) -= 8
            End If
        End Set
    End Property

    ''' <summary>
    ''' S16 is bit 2.
    ''' </summary>
    Public Property S16() As Boolean
        Get
            ' The chain starts at &H40 instead of &H80, but the result is the same, because value
            ' Mod 64 Mod 32 Mod 16 Mod 8 equals value Mod 8. Example: 196 Mod 8 = 4 and 4 \ 4 = 1,
            ' so True.
            Return (((playerData(S16_Offset) Mod &H40) Mod &H20) Mod &H10 Mod &H8) \ &H4
        End Get
        Set(ByVal value As Boolean)
            ' The setter uses the same shortened chain, so its current value matches what the
            ' getter reports.
            Dim current As Integer = (((playerData(S16_Offset) Mod 64) Mod 32) Mod 16 Mod 8) \ 4
            If value And current < 1 Then
                playerData(S16_Offset) += 4
            ElseIf Not value And current > 0 Then
                playerData(S16_Offset) -= 4
            End If
        End Set
    End Property

    ''' <summary>
    ''' S17 is a bit-7 flag.
    ''' </summary>
    Public Property S17() As Boolean
        Get
            Return playerData(S17_Offset) \ &H80
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = playerData(S17_Offset) \ &H80
            If value And current < 1 Then
                playerData(S17_Offset) += &H80
            ElseIf Not value And current > 0 Then
                playerData(S17_Offset) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' S18 is a bit-7 flag.
    ''' </summary>
    Public Property S18() As Boolean
        Get
            Return playerData(S18_Offset) \ &H80
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = playerData(S18_Offset) \ &H80
            If value And current < 1 Then
                playerData(S18_Offset) += &H80
            ElseIf Not value And current > 0 Then
                playerData(S18_Offset) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' S19 is bit 0 of its byte.
    ''' </summary>
    Public Property S19() As Boolean
        Get
            Return ((playerData(S19_Offset) Mod &H80) Mod &H40) Mod &H20 Mod &H10 Mod &H8 Mod &H4 Mod &H2
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = ((playerData(S19_Offset) Mod 128) Mod 64) Mod 32 Mod 16 Mod 8 Mod 4 Mod 2
            If value And current < 1 Then
                playerData(S19_Offset) += 1
            ElseIf Not value And current > 0 Then
                playerData(S19_Offset) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' S20 is bit 1: value Mod 4, then \ &amp;H2.
    ''' </summary>
    Public Property S20() As Boolean
        Get
            Return (((playerData(S20_Offset) Mod &H80) Mod &H40) Mod &H20 Mod &H10 Mod &H8 Mod &H4) \ &H2
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = (((playerData(S20_Offset) Mod 128) Mod 64) Mod 32 Mod 16 Mod 8 Mod 4) \ 2
            If value And current < 1 Then
                playerData(S20_Offset) += 2
            ElseIf Not value And current > 0 Then
                playerData(S20_Offset) -= 2
            End If
        End Set
    End Property

    ''' <summary>
    ''' S21 is bit 4: value Mod 32, then \ &amp;H10.
    ''' </summary>
    Public Property S21() As Boolean
        Get
            Return (((playerData(S21_Offset) Mod &H80) Mod &H40) Mod &H20) \ &H10
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = (((playerData(S21_Offset) Mod 128) Mod 64) Mod 32) \ 16
            If value And current < 1 Then
                playerData(S21_Offset) += 16
            ElseIf Not value And current > 0 Then
                playerData(S21_Offset) -= 16
            End If
        End Set
    End Property

    ''' <summary>
    ''' S22 also reads bit 4, from the byte at S22_Offset.
    ''' </summary>
    Public Property S22() As Boolean
        Get
            Return (((playerData(S22_Offset) Mod &H80) Mod &H40) Mod &H20) \ &H10
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = (((playerData(S22_Offset) Mod 128) Mod 64) Mod 32) \ 16
            If value And current < 1 Then
                playerData(S22_Offset) += 16
            ElseIf Not value And current > 0 Then
                playerData(S22_Offset) -= 16
            End If
        End Set
    End Property

    ''' <summary>
    ''' S23 is a bit-7 flag.
    ''' </summary>
    Public Property S23() As Boolean
        Get
            Return playerData(S23_Offset) \ &H80
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = playerData(S23_Offset) \ &H80
            If value And current < 1 Then
                playerData(S23_Offset) += &H80
            ElseIf Not value And current > 0 Then
                playerData(S23_Offset) -= &H80
            End If
        End Set
    End Property
#End Region

#Region "Side & posi"

    ''' <summary>
    ''' Every flag from here through Side sits in bit 7 of its own byte. Each is read with \
    ''' &amp;H80 and toggled by adding or subtracting &amp;H80, which leaves bits 0 to 6 of that
    ''' byte unchanged.
    ''' </summary>
    Public Property Centre() As Boolean
        Get
            Return playerData(Centre_Offset) \ &H80
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = playerData(Centre_Offset) \ &H80
            If value And current < 1 Then
                ' Example: a stored 53 reads False. Setting True stores 181, and a later False
                ' restores 53.
                playerData(Centre_Offset) += &H80
            ElseIf Not value And current > 0 Then
                playerData(Centre_Offset) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' Dribbling is a bit-7 flag with the same guarded toggle as Centre.
    ''' </summary>
    Public Property Dribbling() As Boolean
        Get
            Return playerData(Dribbling_Offset) \ &H80
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = playerData(Dribbling_Offset) \ &H80
            If value And current < 1 Then
                playerData(Dribbling_Offset) += &H80
            ElseIf Not value And current > 0 Then
                playerData(Dribbling_Offset) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' TacticalDribbling is a bit-7 flag on Tactical_Dribbling_Offset.
    ''' </summary>
    Public Property TacticalDribbling() As Boolean
        Get
            Return playerData(Tactical_Dribbling_Offset) \ &H80
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = playerData(Tactical_Dribbling_Offset) \ &H80
            If value And current < 1 Then
                playerData(Tactical_Dribbling_Offset) += &H80
            ElseIf Not value And current > 0 Then
                playerData(Tactical_Dribbling_Offset) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' Positionning is a bit-7 flag.
    ''' </summary>
    Public Property Positionning() As Boolean
        Get
            Return playerData(Positionning_Offset) \ &H80
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = playerData(Positionning_Offset) \ &H80
            If value And current < 1 Then
                playerData(Positionning_Offset) += &H80
            ElseIf Not value And current > 0 Then
                playerData(Positionning_Offset) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' Playmaking is a bit-7 flag.
    ''' </summary>
    Public Property Playmaking() As Boolean
        Get
            Return playerData(Playmaking_Offset) \ &H80
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = playerData(Playmaking_Offset) \ &H80
            If value And current < 1 Then
                playerData(Playmaking_Offset) += &H80
            ElseIf Not value And current > 0 Then
                playerData(Playmaking_Offset) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' Scoring is a bit-7 flag.
    ''' </summary>
    Public Property Scoring() As Boolean
        Get
            Return playerData(Scoring_Offset) \ &H80
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = playerData(Scoring_Offset) \ &H80
            If value And current < 1 Then
                playerData(Scoring_Offset) += &H80
            ElseIf Not value And current > 0 Then
                playerData(Scoring_Offset) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' PostPlayer is a bit-7 flag on Post_Player_Offset.
    ''' </summary>
    Public Property PostPlayer() As Boolean
        Get
            Return playerData(Post_Player_Offset) \ &H80
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = playerData(Post_Player_Offset) \ &H80
            If value And current < 1 Then
                playerData(Post_Player_Offset) += &H80
            ElseIf Not value And current > 0 Then
                playerData(Post_Player_Offset) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' DFPositionning is a bit-7 flag on DF_Positionning_Offset.
    ''' </summary>
    Public Property DFPositionning() As Boolean
        Get
            Return playerData(DF_Positionning_Offset) \ &H80
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = playerData(DF_Positionning_Offset) \ &H80
            If value And current < 1 Then
                playerData(DF_Positionning_Offset) += &H80
            ElseIf Not value And current > 0 Then
                playerData(DF_Positionning_Offset) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' ShootFromDistance is a bit-7 flag.
    ''' </summary>
    Public Property ShootFromDistance() As Boolean
        Get
            Return playerData(Shoot_From_Distance_Offset) \ &H80
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = playerData(Shoot_From_Distance_Offset) \ &H80
            If value And current < 1 Then
                playerData(Shoot_From_Distance_Offset) += &H80
            ElseIf Not value And current > 0 Then
                playerData(Shoot_From_Distance_Offset) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' Side is stored in a single bit, so it can hold only two states: bit 7 set or clear.
    ''' </summary>
    Public Property Side() As Boolean
        Get
            Return playerData(Side_Offset) \ &H80
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = playerData(Side_Offset) \ &H80
            If value And current < 1 Then
                playerData(Side_Offset) += &H80
            ElseIf Not value And current > 0 Then
                playerData(Side_Offset) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is bit 1, not bit 7. Starting the chain at &amp;H40 still reduces to value Mod 4, and \
    ''' &amp;H2 then keeps bit 1.
    ''' </summary>
    Public Property Special_Curling_Shot() As Boolean
        Get
            ' Example: 0x03 (3) Mod 4 = 3 and 3 \ 2 = 1, so True. Clearing it stores 1.
            Return (((playerData(Special_Curling_Shot_Offset) Mod &H40) Mod &H20) Mod &H10 Mod &H8 Mod &H4) \ &H2
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = (((playerData(Special_Curling_Shot_Offset) Mod 64) Mod 32) Mod 16 Mod 8 Mod 4) \ 2
            If value And current < 1 Then
                playerData(Special_Curling_Shot_Offset) += 2
            ElseIf Not value And current > 0 Then
                playerData(Special_Curling_Shot_Offset) -= 2
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is bit 5: value Mod 64, then \ &amp;H20.
    ''' </summary>
    Public Property P01_Overlapping_Run() As Boolean
        Get
            ' Example: 0x25 (37) Mod 64 = 37 and 37 \ 32 = 1, so True. Clearing it stores 5, and
            ' the lower bits stay intact.
            Return ((playerData(P01_Overlapping_Run_Offset) Mod &H80) Mod &H40) \ &H20
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = ((playerData(P01_Overlapping_Run_Offset) Mod 128) Mod 64) \ 32
            If value And current < 1 Then
                playerData(P01_Overlapping_Run_Offset) += 32
            ElseIf Not value And current > 0 Then
                playerData(P01_Overlapping_Run_Offset) -= 32
            End If
        End Set
    End Property

#End Region

End Class

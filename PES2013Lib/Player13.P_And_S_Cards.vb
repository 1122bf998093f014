' Exposes single bits of elements in the shared playerData buffer as Boolean properties, each tied
' to one offset constant and one fixed bit weight from 1 to 128. Getters isolate the bit by taking
' Mod with descending powers of two down to twice the weight, then integer-dividing by the weight,
' which gives 0 or 1 for an element in 0 to 255. Setters recompute that same bit and then add or
' subtract the weight only when the stored bit differs from the requested value, so the other
' seven bits of the element keep their values. The only state involved is playerData and the
' offset constants; reads and writes go straight to the buffer. Because each setter touches only
' its own bit, calls on different bits can run in any order without disturbing one another.
Partial Public Class Player13

    'Individual flag property gateways
    Public Property P06() As Boolean
        Get
            Dim LeftFoot As Integer
            ' The chain Mod 128, Mod 64, Mod 32 keeps the low five bits, the same as a single Mod
            ' 32, and \ 16 then yields bit 4 (weight 16). Example: 181 (binary 10110101) gives 53,
            ' 53, 21, and 21 \ 16 = 1, so the flag reads True.
            LeftFoot = playerData(P06_Offset) Mod 128
            LeftFoot = LeftFoot Mod 64
            LeftFoot = LeftFoot Mod 32
            LeftFoot = LeftFoot \ 16
            ' For an element in 0 to 255 the quotient is only 0 or 1, and any nonzero value is
            ' reported as True.
            If LeftFoot > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim LeftFoot As Integer
            ' The setter derives the current bit exactly as the getter does, so the add or
            ' subtract below depends on the stored state and not only on the incoming Value.
            LeftFoot = playerData(P06_Offset) Mod 128
            LeftFoot = LeftFoot Mod 64
            LeftFoot = LeftFoot Mod 32
            LeftFoot = LeftFoot \ 16
            ' Adding 16 only when bit 4 is clear, and subtracting only when it is set, can never
            ' carry or borrow into a neighbouring bit. An unguarded += 16 on 181 would give 197
            ' (11000101), clearing bit 4 and bit 5 and setting bit 6 instead. Assigning the value
            ' the flag already has leaves the element unchanged.
            If Value = True And LeftFoot < 1 Then
                playerData(P06_Offset) += 16
            ElseIf Value = False And LeftFoot > 0 Then
                ' Clearing subtracts exactly the bit's weight: 181 becomes 165 (10100101), and
                ' every other bit is as before.
                playerData(P06_Offset) -= 16
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 5, weight 32, of the element at P07_Offset, read and written with the same guarded
    ''' pattern as P06.
    ''' </summary>
    Public Property P07() As Boolean
        Get
            Dim LeftFoot As Integer
            LeftFoot = playerData(P07_Offset) Mod 128
            ' After Mod 128 and Mod 64 only the low six bits remain, so \ 32 returns bit 5 alone.
            ' Example: 96 (01100000) gives 96, 32, then 1, so True; 200 (11001000) gives 72, 8,
            ' then 0, so False.
            LeftFoot = LeftFoot Mod 64
            LeftFoot = LeftFoot \ 32
            If LeftFoot > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim LeftFoot As Integer
            LeftFoot = playerData(P07_Offset) Mod 128
            LeftFoot = LeftFoot Mod 64
            LeftFoot = LeftFoot \ 32
            ' Example: on 8 with Value True the bit is 0, so 32 is added to give 40; on 40 with
            ' Value False the bit is 1, so 32 is subtracted back to 8.
            If Value = True And LeftFoot < 1 Then
                playerData(P07_Offset) += 32
            ElseIf Value = False And LeftFoot > 0 Then
                playerData(P07_Offset) -= 32
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 6, weight 64, of the element at P08_Offset.
    ''' </summary>
    Public Property P08() As Boolean
        Get
            Dim LeftFoot As Integer
            ' Mod 128 first strips the top bit so it cannot inflate the quotient. For 128
            ' (10000000), 128 \ 64 alone would be 2 and read as True, whereas Mod 128 gives 0 and
            ' the flag correctly reads False.
            LeftFoot = playerData(P08_Offset) Mod 128
            LeftFoot = LeftFoot \ 64
            If LeftFoot > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim LeftFoot As Integer
            LeftFoot = playerData(P08_Offset) Mod 128
            LeftFoot = LeftFoot \ 64
            ' Example: 3 with Value True becomes 67 (01000011); only bit 6 changes.
            If Value = True And LeftFoot < 1 Then
                playerData(P08_Offset) += 64
            ElseIf Value = False And LeftFoot > 0 Then
                playerData(P08_Offset) -= 64
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7, weight 128, the top bit of an 8-bit element, so no Mod step is needed before the
    ''' division.
    ''' </summary>
    Public Property H21() As Boolean
        Get
            Dim LeftFoot As Integer
            ' Elements 128 to 255 give 1 and 0 to 127 give 0; for example 200 \ 128 = 1 and 127 \
            ' 128 = 0.
            LeftFoot = playerData(H21_Offset) \ 128
            If LeftFoot > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim LeftFoot As Integer
            LeftFoot = playerData(H21_Offset) \ 128
            ' Example: 5 with Value True becomes 133, and 133 with Value False drops back to 5;
            ' the low seven bits are untouched either way.
            If Value = True And LeftFoot < 1 Then
                playerData(H21_Offset) += 128
            ElseIf Value = False And LeftFoot > 0 Then
                playerData(H21_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 0, weight 1, of the element at P09_Offset.
    ''' </summary>
    Public Property P09() As Boolean
        Get
            Dim LeftFoot As Integer
            ' Reducing by every power of two down to Mod 2 leaves just the lowest bit, the same as
            ' the element Mod 2, so an odd element reads True and an even one reads False: 7 gives
            ' True and 6 gives False.
            LeftFoot = playerData(P09_Offset) Mod 128
            LeftFoot = LeftFoot Mod 64
            LeftFoot = LeftFoot Mod 32
            LeftFoot = LeftFoot Mod 16
            LeftFoot = LeftFoot Mod 8
            LeftFoot = LeftFoot Mod 4
            LeftFoot = LeftFoot Mod 2
            If LeftFoot > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim LeftFoot As Integer
            LeftFoot = playerData(P09_Offset) Mod 128
            LeftFoot = LeftFoot Mod 64
            LeftFoot = LeftFoot Mod 32
            LeftFoot = LeftFoot Mod 16
            LeftFoot = LeftFoot Mod 8
            LeftFoot = LeftFoot Mod 4
            LeftFoot = LeftFoot Mod 2
            ' Adding or removing 1 only when the parity has to change toggles bit 0 alone: 6
            ' becomes 7 on True, and 7 becomes 6 on False.
            If Value = True And LeftFoot < 1 Then
                playerData(P09_Offset) += 1
            ElseIf Value = False And LeftFoot > 0 Then
                playerData(P09_Offset) -= 1
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 1, weight 2, of the element at P10_Offset.
    ''' </summary>
    Public Property P10() As Boolean
        Get
            Dim LeftFoot As Integer
            ' The Mod steps leave the element Mod 4, and \ 2 picks the upper of those two bits.
            ' Example: 6 (110) gives 2 and then 1, so True; 5 (101) gives 1 and then 0, so False.
            LeftFoot = playerData(P10_Offset) Mod 128
            LeftFoot = LeftFoot Mod 64
            LeftFoot = LeftFoot Mod 32
            LeftFoot = LeftFoot Mod 16
            LeftFoot = LeftFoot Mod 8
            LeftFoot = LeftFoot Mod 4
            LeftFoot = LeftFoot \ 2
            If LeftFoot > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim LeftFoot As Integer
            LeftFoot = playerData(P10_Offset) Mod 128
            LeftFoot = LeftFoot Mod 64
            LeftFoot = LeftFoot Mod 32
            LeftFoot = LeftFoot Mod 16
            LeftFoot = LeftFoot Mod 8
            LeftFoot = LeftFoot Mod 4
            LeftFoot = LeftFoot \ 2
            ' Example: 5 with Value True becomes 7 (111); 7 with Value False returns to 5.
            If Value = True And LeftFoot < 1 Then
                playerData(P10_Offset) += 2
            ElseIf Value = False And LeftFoot > 0 Then
                playerData(P10_Offset) -= 2
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 2, weight 4, of the element at P11_Offset.
    ''' </summary>
    Public Property P11() As Boolean
        Get
            Dim LeftFoot As Integer
            ' The chain ends with the element Mod 8, and \ 4 isolates bit 2. Example: 13 (1101)
            ' gives 5 after Mod 8, and 5 \ 4 = 1, so True.
            LeftFoot = playerData(P11_Offset) Mod 128
            LeftFoot = LeftFoot Mod 64
            LeftFoot = LeftFoot Mod 32
            LeftFoot = LeftFoot Mod 16
            LeftFoot = LeftFoot Mod 8
            LeftFoot = LeftFoot \ 4
            If LeftFoot > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim LeftFoot As Integer
            LeftFoot = playerData(P11_Offset) Mod 128
            LeftFoot = LeftFoot Mod 64
            LeftFoot = LeftFoot Mod 32
            LeftFoot = LeftFoot Mod 16
            LeftFoot = LeftFoot Mod 8
            LeftFoot = LeftFoot \ 4
            ' Example: 9 (1001) has bit 2 clear, so True adds 4 to give 13; False on 13 subtracts
            ' 4 to give 9.
            If Value = True And LeftFoot < 1 Then
                playerData(P11_Offset) += 4
            ElseIf Value = False And LeftFoot > 0 Then
                playerData(P11_Offset) -= 4
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 3, weight 8, of the element at P12_Offset.
    ''' </summary>
    Public Property P12() As Boolean
        Get
            Dim LeftFoot As Integer
            ' Mod 16 is the last reduction, leaving the low four bits, and \ 8 returns bit 3.
            ' Example: 20 (10100) leaves 4, and 4 \ 8 = 0, so False.
            LeftFoot = playerData(P12_Offset) Mod 128
            LeftFoot = LeftFoot Mod 64
            LeftFoot = LeftFoot Mod 32
            LeftFoot = LeftFoot Mod 16
            LeftFoot = LeftFoot \ 8
            If LeftFoot > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim LeftFoot As Integer
            LeftFoot = playerData(P12_Offset) Mod 128
            LeftFoot = LeftFoot Mod 64
            LeftFoot = LeftFoot Mod 32
            LeftFoot = LeftFoot Mod 16
            LeftFoot = LeftFoot \ 8
            ' Example: 20 with Value True becomes 28 (11100); the bits at weights 16 and 4 stay
            ' set.
            If Value = True And LeftFoot < 1 Then
                playerData(P12_Offset) += 8
            ElseIf Value = False And LeftFoot > 0 Then
                playerData(P12_Offset) -= 8
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 4, weight 16, of the element at P13_Offset; the arithmetic matches P06 and differs only
    ''' in the offset used.
    ''' </summary>
    Public Property P13() As Boolean
        Get
            Dim LeftFoot As Integer
            ' Example: 48 (00110000) gives 48, 48, 16, then 16 \ 16 = 1, so True; 32 (00100000)
            ' ends at 0 \ 16 = 0, so False.
            LeftFoot = playerData(P13_Offset) Mod 128
            LeftFoot = LeftFoot Mod 64
            LeftFoot = LeftFoot Mod 32
            LeftFoot = LeftFoot \ 16
            If LeftFoot > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim LeftFoot As Integer
            LeftFoot = playerData(P13_Offset) Mod 128
            LeftFoot = LeftFoot Mod 64
            LeftFoot = LeftFoot Mod 32
            LeftFoot = LeftFoot \ 16
            ' Example: 32 with Value True becomes 48; bit 5 is still set afterwards.
            If Value = True And LeftFoot < 1 Then
                playerData(P13_Offset) += 16
            ElseIf Value = False And LeftFoot > 0 Then
                playerData(P13_Offset) -= 16
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 5, weight 32, of the element at P14_Offset; same steps as P07.
    ''' </summary>
    Public Property P14() As Boolean
        Get
            Dim LeftFoot As Integer
            ' Example: 255 gives 127, 63, then 63 \ 32 = 1, so True; 31 gives 31, 31, then 0, so
            ' False.
            LeftFoot = playerData(P14_Offset) Mod 128
            LeftFoot = LeftFoot Mod 64
            LeftFoot = LeftFoot \ 32
            If LeftFoot > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim LeftFoot As Integer
            LeftFoot = playerData(P14_Offset) Mod 128
            LeftFoot = LeftFoot Mod 64
            LeftFoot = LeftFoot \ 32
            ' Example: 255 with Value False becomes 223 (11011111); the guard means a second False
            ' call leaves 223 as it is.
            If Value = True And LeftFoot < 1 Then
                playerData(P14_Offset) += 32
            ElseIf Value = False And LeftFoot > 0 Then
                playerData(P14_Offset) -= 32
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 6, weight 64, of the element at H22_Offset; same steps as P08.
    ''' </summary>
    Public Property H22() As Boolean
        Get
            Dim LeftFoot As Integer
            ' Example: 192 (11000000) gives 64 after Mod 128 and then 1, so True; 130 (10000010)
            ' gives 2 and then 0, so False even though the top bit is set.
            LeftFoot = playerData(H22_Offset) Mod 128
            LeftFoot = LeftFoot \ 64
            If LeftFoot > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim LeftFoot As Integer
            LeftFoot = playerData(H22_Offset) Mod 128
            LeftFoot = LeftFoot \ 64
            ' Example: 130 with Value True becomes 194 (11000010).
            If Value = True And LeftFoot < 1 Then
                playerData(H22_Offset) += 64
            ElseIf Value = False And LeftFoot > 0 Then
                playerData(H22_Offset) -= 64
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7, weight 128, of the element at H23_Offset; same steps as H21.
    ''' </summary>
    Public Property H23() As Boolean
        Get
            Dim LeftFoot As Integer
            ' Any element of 128 or more reads True here, whatever its lower seven bits hold.
            LeftFoot = playerData(H23_Offset) \ 128
            If LeftFoot > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim LeftFoot As Integer
            LeftFoot = playerData(H23_Offset) \ 128
            ' Example: 100 with Value True becomes 228, and 228 with Value False returns to 100.
            If Value = True And LeftFoot < 1 Then
                playerData(H23_Offset) += 128
            ElseIf Value = False And LeftFoot > 0 Then
                playerData(H23_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 0, weight 1, of the element at P15_Offset; same steps as P09.
    ''' </summary>
    Public Property P15() As Boolean
        Get
            Dim LeftFoot As Integer
            ' Example: 255 reduces through 127, 63, 31, 15, 7, 3 to 1, so True; 254 reduces to 0,
            ' so False.
            LeftFoot = playerData(P15_Offset) Mod 128
            LeftFoot = LeftFoot Mod 64
            LeftFoot = LeftFoot Mod 32
            LeftFoot = LeftFoot Mod 16
            LeftFoot = LeftFoot Mod 8
            LeftFoot = LeftFoot Mod 4
            LeftFoot = LeftFoot Mod 2
            If LeftFoot > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim LeftFoot As Integer
            LeftFoot = playerData(P15_Offset) Mod 128
            LeftFoot = LeftFoot Mod 64
            LeftFoot = LeftFoot Mod 32
            LeftFoot = LeftFoot Mod 16
            LeftFoot = LeftFoot Mod 8
            LeftFoot = LeftFoot Mod 4
            LeftFoot = LeftFoot Mod 2
            ' Example: 254 with Value True becomes 255.
            If Value = True And LeftFoot < 1 Then
                playerData(P15_Offset) += 1
            ElseIf Value = False And LeftFoot > 0 Then
                playerData(P15_Offset) -= 1
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 1, weight 2, of the element at P16_Offset; same steps as P10.
    ''' </summary>
    Public Property P16() As Boolean
        Get
            Dim LeftFoot As Integer
            ' Example: 10 (1010) leaves 2 after the Mod 4 step, and 2 \ 2 = 1, so True.
            LeftFoot = playerData(P16_Offset) Mod 128
            LeftFoot = LeftFoot Mod 64
            LeftFoot = LeftFoot Mod 32
            LeftFoot = LeftFoot Mod 16
            LeftFoot = LeftFoot Mod 8
            LeftFoot = LeftFoot Mod 4
            LeftFoot = LeftFoot \ 2
            If LeftFoot > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim LeftFoot As Integer
            LeftFoot = playerData(P16_Offset) Mod 128
            LeftFoot = LeftFoot Mod 64
            LeftFoot = LeftFoot Mod 32
            LeftFoot = LeftFoot Mod 16
            LeftFoot = LeftFoot Mod 8
            LeftFoot = LeftFoot Mod 4
            LeftFoot = LeftFoot \ 2
            ' Example: 10 with Value False becomes 8 (1000); the bit at weight 8 is unchanged.
            If Value = True And LeftFoot < 1 Then
                playerData(P16_Offset) += 2
            ElseIf Value = False And LeftFoot > 0 Then
                playerData(P16_Offset) -= 2
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7, weight 128, of the element at P17_Offset, read directly by dividing by 128.
    ''' </summary>
    Public Property P17() As Boolean
        Get
            Dim LeftFoot As Integer
            LeftFoot = playerData(P17_Offset) \ 128
            If LeftFoot > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim LeftFoot As Integer
            LeftFoot = playerData(P17_Offset) \ 128
            ' Example: 64 with Value True becomes 192; 192 with Value True again stays 192 because
            ' the bit is already set.
            If Value = True And LeftFoot < 1 Then
                playerData(P17_Offset) += 128
            ElseIf Value = False And LeftFoot > 0 Then
                playerData(P17_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7, weight 128, of the element at P18_Offset, with the same top-bit pattern as P17.
    ''' </summary>
    Public Property P18() As Boolean
        Get
            Dim LeftFoot As Integer
            LeftFoot = playerData(P18_Offset) \ 128
            If LeftFoot > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim LeftFoot As Integer
            LeftFoot = playerData(P18_Offset) \ 128
            ' Example: 255 with Value False becomes 127.
            If Value = True And LeftFoot < 1 Then
                playerData(P18_Offset) += 128
            ElseIf Value = False And LeftFoot > 0 Then
                playerData(P18_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 0, weight 1, of the element at S01_Offset; the steps match P09 and use SnMask for the
    ''' extracted bit.
    ''' </summary>
    Public Property S01() As Boolean
        Get
            Dim SnMask As Integer
            ' The seven Mod steps reduce to the element Mod 2. Example: 129 (10000001) gives 1, so
            ' True; 128 gives 0, so False.
            SnMask = playerData(S01_Offset) Mod 128
            SnMask = SnMask Mod 64
            SnMask = SnMask Mod 32
            SnMask = SnMask Mod 16
            SnMask = SnMask Mod 8
            SnMask = SnMask Mod 4
            SnMask = SnMask Mod 2
            If SnMask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim SnMask As Integer
            SnMask = playerData(S01_Offset) Mod 128
            SnMask = SnMask Mod 64
            SnMask = SnMask Mod 32
            SnMask = SnMask Mod 16
            SnMask = SnMask Mod 8
            SnMask = SnMask Mod 4
            SnMask = SnMask Mod 2
            ' Example: 128 with Value True becomes 129; the top bit is untouched.
            If Value = True And SnMask < 1 Then
                playerData(S01_Offset) += 1
            ElseIf Value = False And SnMask > 0 Then
                playerData(S01_Offset) -= 1
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 1, weight 2, of the element at S02_Offset.
    ''' </summary>
    Public Property S02() As Boolean
        Get
            Dim SnMask As Integer
            ' Example: 3 (11) leaves 3 after the Mod 4 step, and 3 \ 2 = 1, so True; 1 leaves 1,
            ' and 1 \ 2 = 0, so False.
            SnMask = playerData(S02_Offset) Mod 128
            SnMask = SnMask Mod 64
            SnMask = SnMask Mod 32
            SnMask = SnMask Mod 16
            SnMask = SnMask Mod 8
            SnMask = SnMask Mod 4
            SnMask = SnMask \ 2
            If SnMask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim SnMask As Integer
            SnMask = playerData(S02_Offset) Mod 128
            SnMask = SnMask Mod 64
            SnMask = SnMask Mod 32
            SnMask = SnMask Mod 16
            SnMask = SnMask Mod 8
            SnMask = SnMask Mod 4
            SnMask = SnMask \ 2
            ' Example: 1 with Value True becomes 3, and 3 with Value False returns to 1.
            If Value = True And SnMask < 1 Then
                playerData(S02_Offset) += 2
            ElseIf Value = False And SnMask > 0 Then
                playerData(S02_Offset) -= 2
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7, weight 128, of the element at S03_Offset.
    ''' </summary>
    Public Property S03() As Boolean
        Get
            Dim SnMask As Integer
            SnMask = playerData(S03_Offset) \ 128
            If SnMask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim SnMask As Integer
            SnMask = playerData(S03_Offset) \ 128
            ' Example: 0 with Value True becomes 128; 128 with Value False becomes 0.
            If Value = True And SnMask < 1 Then
                playerData(S03_Offset) += 128
            ElseIf Value = False And SnMask > 0 Then
                playerData(S03_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7, weight 128, of the element at S04_Offset.
    ''' </summary>
    Public Property S04() As Boolean
        Get
            Dim SnMask As Integer
            SnMask = playerData(S04_Offset) \ 128
            If SnMask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim SnMask As Integer
            SnMask = playerData(S04_Offset) \ 128
            ' Example: 77 with Value True becomes 205; the low seven bits still hold 77.
            If Value = True And SnMask < 1 Then
                playerData(S04_Offset) += 128
            ElseIf Value = False And SnMask > 0 Then
                playerData(S04_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 0, weight 1, of the element at S05_Offset.
    ''' </summary>
    Public Property S05() As Boolean
        Get
            Dim SnMask As Integer
            SnMask = playerData(S05_Offset) Mod 128
            SnMask = SnMask Mod 64
            SnMask = SnMask Mod 32
            SnMask = SnMask Mod 16
            SnMask = SnMask Mod 8
            SnMask = SnMask Mod 4
            SnMask = SnMask Mod 2
            If SnMask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim SnMask As Integer
            SnMask = playerData(S05_Offset) Mod 128
            SnMask = SnMask Mod 64
            SnMask = SnMask Mod 32
            SnMask = SnMask Mod 16
            SnMask = SnMask Mod 8
            SnMask = SnMask Mod 4
            SnMask = SnMask Mod 2
            ' Example: 42 with Value True becomes 43, since 42 Mod 2 is 0.
            If Value = True And SnMask < 1 Then
                playerData(S05_Offset) += 1
            ElseIf Value = False And SnMask > 0 Then
                playerData(S05_Offset) -= 1
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 1, weight 2, of the element at S06_Offset.
    ''' </summary>
    Public Property S06() As Boolean
        Get
            Dim SnMask As Integer
            ' Example: 14 (1110) leaves 2 after Mod 4, so 2 \ 2 = 1 and the flag reads True.
            SnMask = playerData(S06_Offset) Mod 128
            SnMask = SnMask Mod 64
            SnMask = SnMask Mod 32
            SnMask = SnMask Mod 16
            SnMask = SnMask Mod 8
            SnMask = SnMask Mod 4
            SnMask = SnMask \ 2
            If SnMask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim SnMask As Integer
            SnMask = playerData(S06_Offset) Mod 128
            SnMask = SnMask Mod 64
            SnMask = SnMask Mod 32
            SnMask = SnMask Mod 16
            SnMask = SnMask Mod 8
            SnMask = SnMask Mod 4
            SnMask = SnMask \ 2

            ' Example: 14 with Value False becomes 12 (1100).
            If Value = True And SnMask < 1 Then
                playerData(S06_Offset) += 2
            ElseIf Value = False And SnMask > 0 Then
                playerData(S06_Offset) -= 2
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 3, weight 8, of the element at S07_Offset.
    ''' </summary>
    Public Property S07() As Boolean
        Get
            Dim SnMask As Integer
            ' The reductions stop at Mod 16, keeping four bits, and \ 8 picks the highest of them.
            ' Example: 24 (11000) gives 8 after Mod 16, and 8 \ 8 = 1, so True.
            SnMask = playerData(S07_Offset) Mod 128
            SnMask = SnMask Mod 64
            SnMask = SnMask Mod 32
            SnMask = SnMask Mod 16
            SnMask = SnMask \ 8
            If SnMask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim SnMask As Integer
            SnMask = playerData(S07_Offset) Mod 128
            SnMask = SnMask Mod 64
            SnMask = SnMask Mod 32
            SnMask = SnMask Mod 16
            SnMask = SnMask \ 8
            ' Example: 16 with Value True becomes 24; bit 4 stays set.
            If Value = True And SnMask < 1 Then
                playerData(S07_Offset) += 8
            ElseIf Value = False And SnMask > 0 Then
                playerData(S07_Offset) -= 8
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7, weight 128, of the element at S08_Offset.
    ''' </summary>
    Public Property S08() As Boolean
        Get
            Dim SnMask As Integer
            SnMask = playerData(S08_Offset) \ 128
            If SnMask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim SnMask As Integer
            SnMask = playerData(S08_Offset) \ 128
            ' Example: 1 with Value True becomes 129.
            If Value = True And SnMask < 1 Then
                playerData(S08_Offset) += 128
            ElseIf Value = False And SnMask > 0 Then
                playerData(S08_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 2, weight 4, of the element at S09_Offset.
    ''' </summary>
    Public Property S09() As Boolean
        Get
            Dim SnMask As Integer
            ' Example: 6 (110) gives 6 after Mod 8, and 6 \ 4 = 1, so True; 3 (011) gives 3, and 3
            ' \ 4 = 0, so False.
            SnMask = playerData(S09_Offset) Mod 128
            SnMask = SnMask Mod 64
            SnMask = SnMask Mod 32
            SnMask = SnMask Mod 16
            SnMask = SnMask Mod 8
            SnMask = SnMask \ 4
            If SnMask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim SnMask As Integer
            SnMask = playerData(S09_Offset) Mod 128
            SnMask = SnMask Mod 64
            SnMask = SnMask Mod 32
            SnMask = SnMask Mod 16
            SnMask = SnMask Mod 8
            SnMask = SnMask \ 4
            ' Example: 3 with Value True becomes 7.
            If Value = True And SnMask < 1 Then
                playerData(S09_Offset) += 4
            ElseIf Value = False And SnMask > 0 Then
                playerData(S09_Offset) -= 4
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 6, weight 64, of the element at S10_Offset.
    ''' </summary>
    Public Property S10() As Boolean
        Get
            Dim SnMask As Integer
            ' Mod 128 drops the top bit before the division, so 192 gives 64 and then 1 (True),
            ' while 128 gives 0 and then 0 (False).
            SnMask = playerData(S10_Offset) Mod 128
            SnMask = SnMask \ 64
            If SnMask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim SnMask As Integer
            SnMask = playerData(S10_Offset) Mod 128
            SnMask = SnMask \ 64
            ' Example: 128 with Value True becomes 192.
            If Value = True And SnMask < 1 Then
                playerData(S10_Offset) += 64
            ElseIf Value = False And SnMask > 0 Then
                playerData(S10_Offset) -= 64
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 1, weight 2, of the element at S11_Offset.
    ''' </summary>
    Public Property S11() As Boolean
        Get
            Dim SnMask As Integer
            SnMask = playerData(S11_Offset) Mod 128
            SnMask = SnMask Mod 64
            SnMask = SnMask Mod 32
            SnMask = SnMask Mod 16
            SnMask = SnMask Mod 8
            SnMask = SnMask Mod 4
            SnMask = SnMask \ 2
            If SnMask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim SnMask As Integer
            SnMask = playerData(S11_Offset) Mod 128
            SnMask = SnMask Mod 64
            SnMask = SnMask Mod 32
            SnMask = SnMask Mod 16
            SnMask = SnMask Mod 8
            SnMask = SnMask Mod 4
            SnMask = SnMask \ 2
            ' Example: 255 with Value False becomes 253 (11111101).
            If Value = True And SnMask < 1 Then
                playerData(S11_Offset) += 2
            ElseIf Value = False And SnMask > 0 Then
                playerData(S11_Offset) -= 2
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 0, weight 1, of the element at S12_Offset.
    ''' </summary>
    Public Property S12() As Boolean
        Get
            Dim SnMask As Integer
            SnMask = playerData(S12_Offset) Mod 128
            SnMask = SnMask Mod 64
            SnMask = SnMask Mod 32
            SnMask = SnMask Mod 16
            SnMask = SnMask Mod 8
            SnMask = SnMask Mod 4
            SnMask = SnMask Mod 2
            If SnMask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim SnMask As Integer
            SnMask = playerData(S12_Offset) Mod 128
            SnMask = SnMask Mod 64
            SnMask = SnMask Mod 32
            SnMask = SnMask Mod 16
            SnMask = SnMask Mod 8
            SnMask = SnMask Mod 4
            SnMask = SnMask Mod 2
            ' Example: 0 with Value True becomes 1; a second True call leaves 1 unchanged.
            If Value = True And SnMask < 1 Then
                playerData(S12_Offset) += 1
            ElseIf Value = False And SnMask > 0 Then
                playerData(S12_Offset) -= 1
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 4, weight 16, of the element at S13_Offset.
    ''' </summary>
    Public Property S13() As Boolean
        Get
            Dim SnMask As Integer
            ' Example: 17 (10001) gives 17, 17, 17, then 17 \ 16 = 1, so True; 15 ends at 0, so
            ' False.
            SnMask = playerData(S13_Offset) Mod 128
            SnMask = SnMask Mod 64
            SnMask = SnMask Mod 32
            SnMask = SnMask \ 16
            If SnMask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim SnMask As Integer
            SnMask = playerData(S13_Offset) Mod 128
            SnMask = SnMask Mod 64
            SnMask = SnMask Mod 32
            SnMask = SnMask \ 16
            ' Example: 15 with Value True becomes 31.
            If Value = True And SnMask < 1 Then
                playerData(S13_Offset) += 16
            ElseIf Value = False And SnMask > 0 Then
                playerData(S13_Offset) -= 16
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 4, weight 16, of the element at S14_Offset; same steps as S13.
    ''' </summary>
    Public Property S14() As Boolean
        Get
            Dim SnMask As Integer
            SnMask = playerData(S14_Offset) Mod 128
            SnMask = SnMask Mod 64
            SnMask = SnMask Mod 32
            SnMask = SnMask \ 16
            If SnMask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim SnMask As Integer
            SnMask = playerData(S14_Offset) Mod 128
            SnMask = SnMask Mod 64
            SnMask = SnMask Mod 32
            SnMask = SnMask \ 16
            ' Example: 31 with Value False becomes 15.
            If Value = True And SnMask < 1 Then
                playerData(S14_Offset) += 16
            ElseIf Value = False And SnMask > 0 Then
                playerData(S14_Offset) -= 16
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7, weight 128, of the element at S15_Offset. S15 through S23 share this top-bit pattern
    ''' and differ only in the offset constant they use.
    ''' </summary>
    Public Property S15() As Boolean
        Get
            Dim SnMask As Integer
            SnMask = playerData(S15_Offset) \ 128
            If SnMask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim SnMask As Integer
            SnMask = playerData(S15_Offset) \ 128
            ' Example: 200 with Value True stays 200 because the bit is already set; Value False
            ' makes it 72.
            If Value = True And SnMask < 1 Then
                playerData(S15_Offset) += 128
            ElseIf Value = False And SnMask > 0 Then
                playerData(S15_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7, weight 128, of the element at S16_Offset.
    ''' </summary>
    Public Property S16() As Boolean
        Get
            Dim SnMask As Integer
            SnMask = playerData(S16_Offset) \ 128
            If SnMask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim SnMask As Integer
            SnMask = playerData(S16_Offset) \ 128
            If Value = True And SnMask < 1 Then
                playerData(S16_Offset) += 128
            ElseIf Value = False And SnMask > 0 Then
                playerData(S16_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7, weight 128, of the element at S17_Offset.
    ''' </summary>
    Public Property S17() As Boolean
        Get
            Dim SnMask As Integer
            SnMask = playerData(S17_Offset) \ 128
            If SnMask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim SnMask As Integer
            SnMask = playerData(S17_Offset) \ 128
            If Value = True And SnMask < 1 Then
                playerData(S17_Offset) += 128
            ElseIf Value = False And SnMask > 0 Then
                playerData(S17_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7, weight 128, of the element at S18_Offset.
    ''' </summary>
    Public Property S18() As Boolean
        Get
            Dim SnMask As Integer
            SnMask = playerData(S18_Offset) \ 128
            If SnMask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim SnMask As Integer
            SnMask = playerData(S18_Offset) \ 128
            If Value = True And SnMask < 1 Then
                playerData(S18_Offset) += 128
            ElseIf Value = False And SnMask > 0 Then
                playerData(S18_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7, weight 128, of the element at S19_Offset.
    ''' </summary>
    Public Property S19() As Boolean
        Get
            Dim SnMask As Integer
            SnMask = playerData(S19_Offset) \ 128
            If SnMask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim SnMask As Integer
            SnMask = playerData(S19_Offset) \ 128
            If Value = True And SnMask < 1 Then
                playerData(S19_Offset) += 128
            ElseIf Value = False And SnMask > 0 Then
                playerData(S19_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7, weight 128, of the element at S20_Offset.
    ''' </summary>
    Public Property S20() As Boolean
        Get
            Dim SnMask As Integer
            SnMask = playerData(S20_Offset) \ 128
            If SnMask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim SnMask As Integer
            SnMask = playerData(S20_Offset) \ 128
            If Value = True And SnMask < 1 Then
                playerData(S20_Offset) += 128
            ElseIf Value = False And SnMask > 0 Then
                playerData(S20_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7, weight 128, of the element at S21_Offset.
    ''' </summary>
    Public Property S21() As Boolean
        Get
            Dim SnMask As Integer
            SnMask = playerData(S21_Offset) \ 128
            If SnMask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim SnMask As Integer
            SnMask = playerData(S21_Offset) \ 128
            If Value = True And SnMask < 1 Then
                playerData(S21_Offset) += 128
            ElseIf Value = False And SnMask > 0 Then
                playerData(S21_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7, weight 128, of the element at S22_Offset.
    ''' </summary>
    Public Property S22() As Boolean
        Get
            Dim SnMask As Integer
            SnMask = playerData(S22_Offset) \ 128
            If SnMask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim SnMask As Integer
            SnMask = playerData(S22_Offset) \ 128
            If Value = True And SnMask < 1 Then
                playerData(S22_Offset) += 128
            ElseIf Value = False And SnMask > 0 Then
                playerData(S22_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7, weight 128, of the element at S23_Offset.
    ''' </summary>
    Public Property S23() As Boolean
        Get
            Dim SnMask As Integer
            SnMask = playerData(S23_Offset) \ 128
            If SnMask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim SnMask As Integer
            SnMask = playerData(S23_Offset) \ 128
            If Value = True And SnMask < 1 Then
                playerData(S23_Offset) += 128
            ElseIf Value = False And SnMask > 0 Then
                playerData(S23_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 2, weight 4, of the element at S24_Offset; same steps as S09.
    ''' </summary>
    Public Property S24() As Boolean
        Get
            Dim SnMask As Integer
            SnMask = playerData(S24_Offset) Mod 128
            SnMask = SnMask Mod 64
            SnMask = SnMask Mod 32
            SnMask = SnMask Mod 16
            SnMask = SnMask Mod 8
            SnMask = SnMask \ 4
            If SnMask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim SnMask As Integer
            SnMask = playerData(S24_Offset) Mod 128
            SnMask = SnMask Mod 64
            SnMask = SnMask Mod 32
            SnMask = SnMask Mod 16
            SnMask = SnMask Mod 8
            SnMask = SnMask \ 4
            ' Example: 8 with Value True becomes 12 (1100); bit 3 stays set.
            If Value = True And SnMask < 1 Then
                playerData(S24_Offset) += 4
            ElseIf Value = False And SnMask > 0 Then
                playerData(S24_Offset) -= 4
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 3, weight 8, of the element at S25_Offset; same steps as S07.
    ''' </summary>
    Public Property S25() As Boolean
        Get
            Dim SnMask As Integer
            SnMask = playerData(S25_Offset) Mod 128
            SnMask = SnMask Mod 64
            SnMask = SnMask Mod 32
            SnMask = SnMask Mod 16
            SnMask = SnMask \ 8
            If SnMask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim SnMask As Integer
            SnMask = playerData(S25_Offset) Mod 128
            SnMask = SnMask Mod 64
            SnMask = SnMask Mod 32
            SnMask = SnMask Mod 16
            SnMask = SnMask \ 8
            ' Example: 15 with Value False becomes 7.
            If Value = True And SnMask < 1 Then
                playerData(S25_Offset) += 8
            ElseIf Value = False And SnMask > 0 Then
                playerData(S25_Offset) -= 8
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 4, weight 16, of the element at S26_Offset; same steps as S13.
    ''' </summary>
    Public Property S26() As Boolean
        Get
            Dim SnMask As Integer
            SnMask = playerData(S26_Offset) Mod 128
            SnMask = SnMask Mod 64
            SnMask = SnMask Mod 32
            SnMask = SnMask \ 16
            If SnMask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim SnMask As Integer
            SnMask = playerData(S26_Offset) Mod 128
            SnMask = SnMask Mod 64
            SnMask = SnMask Mod 32
            SnMask = SnMask \ 16
            ' Example: 64 with Value True becomes 80 (01010000).
            If Value = True And SnMask < 1 Then
                playerData(S26_Offset) += 16
            ElseIf Value = False And SnMask > 0 Then
                playerData(S26_Offset) -= 16
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7, weight 128, of the element at Centre_Offset, using the same top-bit read as H21; only
    ''' the variable name differs.
    ''' </summary>
    Public Property Centre() As Boolean
        Get
            Dim Mask As Integer
            Mask = playerData(Centre_Offset) \ 128
            If Mask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim Mask As Integer
            Mask = playerData(Centre_Offset) \ 128
            ' Example: 10 with Value True becomes 138, and 138 with Value False returns to 10.
            If Value = True And Mask < 1 Then
                playerData(Centre_Offset) += 128
            ElseIf Value = False And Mask > 0 Then
                playerData(Centre_Offset) -= 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7, weight 128, of the element at Dribbling_Offset, handled exactly like Centre.
    ''' </summary>
    Public Property Dribbling() As Boolean
        Get
            Dim Mask As Integer
            Mask = playerData(Dribbling_Offset) \ 128
            If Mask > 0 Then Return True Else Return False
        End Get
        Set(ByVal Value As Boolean)
            Dim Mask As Integer
            Mask = playerData(Dribbling_Offset) \ 128
            ' Example: 255 with Value False becomes 127; a later True call restores 255.
            If Value = True And Mask < 1 Then
                playerData(Dribbling_Offset) += 128
            ElseIf Value = False And Mask > 0 Then
                playerData(Dribbling_Offset) -= 128
            End If
        End Set
    End Property
End Class

' Exposes a player's kit, accessory, body-shape and face settings as typed properties over the
' shared playerData byte array. Each property reads or rewrites a bit field at its own offset
' constant. Getters isolate a field with chains of Mod and integer division by powers of two.
' Setters subtract the field's current value times its bit weight before adding the new one, so
' other bits in the byte keep their values as long as the new value fits the field. Flags take one
' bit, colours and styles take small unsigned fields, and body and face measures take four-bit
' signed fields holding -7 to 7; Facial_Build and Cheekbone_Size work on a 16-bit word instead of
' one byte.
Partial Public Class Player13



    ''' <summary>
    ''' Flag in bit 2 (weight &amp;H4): the Mod chain from &amp;H80 down to &amp;H8 leaves the
    ''' byte's low three bits, and \ &amp;H4 picks the top one. Example: byte &amp;H2D reduces to 5,
    ''' then 1, so it reads True.
    ''' </summary>
    Public Property FriendshipBraceletRight() As Boolean
        Get
            Dim b1 As Integer = playerData(Friendship_Bracelet_Right_Offset) Mod &H80
            Dim b2 As Integer = b1 Mod &H40
            Dim b3 As Integer = b2 Mod &H20
            Dim b4 As Integer = b3 Mod &H10
            Dim b5 As Integer = b4 Mod &H8
            Dim b6 As Integer = b5 \ &H4
            If b6 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim b1 As Integer = playerData(Friendship_Bracelet_Right_Offset) Mod &H80
            Dim b2 As Integer = b1 Mod &H40
            Dim b3 As Integer = b2 Mod &H20
            Dim b4 As Integer = b3 Mod &H10
            Dim b5 As Integer = b4 Mod &H8
            Dim b6 As Integer = b5 \ &H4
            ' Comparison binds tighter than And, so this is value And (b6 < 1); &H4 is added or
            ' removed only when the bit must change, so setting the current value again leaves the
            ' byte untouched instead of carrying into bit 3.
            If value And b6 < 1 Then
                playerData(Friendship_Bracelet_Right_Offset) += &H4
            ElseIf Not value And b6 > 0 Then
                playerData(Friendship_Bracelet_Right_Offset) -= &H4
            End If
        End Set
    End Property

    ''' <summary>
    ''' Three-bit value in bits 1 to 3 (mask &amp;H0E): the chain down to Mod &amp;H10 keeps the low
    ''' nibble and \ &amp;H2 drops bit 0. Example: byte &amp;H1B keeps &amp;HB = 11, then returns 5.
    ''' </summary>
    Public Property FriendshipBraceletRightColour() As Integer
        Get
            Dim b1 As Integer = playerData(Friendship_Bracelet_Right_Color_Offset) Mod &H80
            Dim b2 As Integer = b1 Mod &H40
            Dim b3 As Integer = b2 Mod &H20
            Dim b4 As Integer = b3 Mod &H10
            Dim b5 As Integer = b4 \ &H2
            Return b5
        End Get
        Set(value As Integer)
            Dim b1 As Integer = playerData(Friendship_Bracelet_Right_Color_Offset) Mod &H80
            Dim b2 As Integer = b1 Mod &H40
            Dim b3 As Integer = b2 Mod &H20
            Dim b4 As Integer = b3 Mod &H10
            Dim b5 As Integer = b4 \ &H2
            ' Removing the old field times its weight before adding the new one keeps bit 0 and
            ' bits 4 to 7; value must be 0 to 7, or it carries into bit 4 and above.
            playerData(Friendship_Bracelet_Right_Color_Offset) -= b5 * &H2
            playerData(Friendship_Bracelet_Right_Color_Offset) += value * &H2
        End Set
    End Property

    ''' <summary>
    ''' Flag in bit 0: the Mod chain ends at Mod &amp;H2, so any odd byte reads True, and the setter
    ''' adds or removes 1 only when the bit differs.
    ''' </summary>
    Public Property FriendshipBraceletLeft() As Boolean
        Get
            Dim b1 As Integer = playerData(Friendship_Bracelet_Left_Offset) Mod &H80
            Dim b2 As Integer = b1 Mod &H40
            Dim b3 As Integer = b2 Mod &H20
            Dim b4 As Integer = b3 Mod &H10
            Dim b5 As Integer = b4 Mod &H8
            Dim b6 As Integer = b5 Mod &H4
            Dim b7 As Integer = b6 Mod &H2
            If b7 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim b1 As Integer = playerData(Friendship_Bracelet_Left_Offset) Mod &H80
            Dim b2 As Integer = b1 Mod &H40
            Dim b3 As Integer = b2 Mod &H20
            Dim b4 As Integer = b3 Mod &H10
            Dim b5 As Integer = b4 Mod &H8
            Dim b6 As Integer = b5 Mod &H4
            Dim b7 As Integer = b6 Mod &H2
            If value And b7 < 1 Then
                playerData(Friendship_Bracelet_Left_Offset) += &H1
            ElseIf Not value And b7 > 0 Then
                playerData(Friendship_Bracelet_Left_Offset) -= &H1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Three-bit value in the top bits 5 to 7, taken by integer division by &amp;H20 with no
    ''' masking needed. Example: byte &amp;HA3 gives 5. The setter keeps bits 0 to 4; value must be
    ''' 0 to 7 to fit in the byte.
    ''' </summary>
    Public Property FriendshipBraceletLeftColour() As Integer
        Get
            Dim b1 As Integer = playerData(Friendship_Bracelet_Left_Color_Offset) \ &H20
            Return b1
        End Get
        Set(value As Integer)
            Dim b1 As Integer = playerData(Friendship_Bracelet_Left_Color_Offset) \ &H20
            playerData(Friendship_Bracelet_Left_Color_Offset) -= b1 * &H20
            playerData(Friendship_Bracelet_Left_Color_Offset) += value * &H20
        End Set
    End Property

    ''' <summary>
    ''' Flag in bit 0, decoded and toggled the same way as FriendshipBraceletLeft but at
    ''' Wristband_Right_Offset.
    ''' </summary>
    Public Property WristbandRight() As Boolean
        Get
            Dim b1 As Integer = playerData(Wristband_Right_Offset) Mod &H80
            Dim b2 As Integer = b1 Mod &H40
            Dim b3 As Integer = b2 Mod &H20
            Dim b4 As Integer = b3 Mod &H10
            Dim b5 As Integer = b4 Mod &H8
            Dim b6 As Integer = b5 Mod &H4
            Dim b7 As Integer = b6 Mod &H2
            If b7 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim b1 As Integer = playerData(Wristband_Right_Offset) Mod &H80
            Dim b2 As Integer = b1 Mod &H40
            Dim b3 As Integer = b2 Mod &H20
            Dim b4 As Integer = b3 Mod &H10
            Dim b5 As Integer = b4 Mod &H8
            Dim b6 As Integer = b5 Mod &H4
            Dim b7 As Integer = b6 Mod &H2
            If value And b7 < 1 Then
                playerData(Wristband_Right_Offset) += &H1
            ElseIf Not value And b7 > 0 Then
                playerData(Wristband_Right_Offset) -= &H1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Three-bit value in bits 0 to 2, left by the Mod chain down to &amp;H8. Example: byte
    ''' &amp;H4E gives 6. The setter works with weight &amp;H1, so bits 3 to 7 stay intact while
    ''' value is 0 to 7.
    ''' </summary>
    Public Property WristbandRightColour() As Integer
        Get
            Dim b1 As Integer = playerData(Wristband_Right_Color_Offset) Mod &H80
            Dim b2 As Integer = b1 Mod &H40
            Dim b3 As Integer = b2 Mod &H20
            Dim b4 As Integer = b3 Mod &H10
            Dim b5 As Integer = b4 Mod &H8
            Return b5
        End Get
        Set(value As Integer)
            Dim b1 As Integer = playerData(Wristband_Right_Color_Offset) Mod &H80
            Dim b2 As Integer = b1 Mod &H40
            Dim b3 As Integer = b2 Mod &H20
            Dim b4 As Integer = b3 Mod &H10
            Dim b5 As Integer = b4 Mod &H8
            playerData(Wristband_Right_Color_Offset) -= b5 * &H1
            playerData(Wristband_Right_Color_Offset) += value * &H1
        End Set
    End Property

    ''' <summary>
    ''' Flag in bit 5: Mod &amp;H40 clears bits 6 and 7, then \ &amp;H20 tests bit 5. Example: byte
    ''' &amp;H61 becomes &amp;H21, then 1, so True; the setter adds or removes &amp;H20 only on a
    ''' change.
    ''' </summary>
    Public Property WristbandLeft() As Boolean
        Get
            Dim b1 As Integer = playerData(Wristband_Left_Offset) Mod &H80
            Dim b2 As Integer = b1 Mod &H40
            Dim b3 As Integer = b2 \ &H20
            If b3 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim b1 As Integer = playerData(Wristband_Left_Offset) Mod &H80
            Dim b2 As Integer = b1 Mod &H40
            Dim b3 As Integer = b2 \ &H20
            If value And b3 < 1 Then
                playerData(Wristband_Left_Offset) += &H20
            ElseIf Not value And b3 > 0 Then
                playerData(Wristband_Left_Offset) -= &H20
            End If
        End Set
    End Property

    ''' <summary>
    ''' Three-bit value in bits 2 to 4: Mod &amp;H20 keeps bits 0 to 4 and \ &amp;H4 drops bits 0
    ''' and 1. Example: byte &amp;H5C becomes &amp;H1C, then 7. The setter keeps the other five bits
    ''' while value is 0 to 7.
    ''' </summary>
    Public Property WristbandLeftColour() As Integer
        Get
            Dim b1 As Integer = playerData(Wristband_Left_Color_Offset) Mod &H80
            Dim b2 As Integer = b1 Mod &H40
            Dim b3 As Integer = b2 Mod &H20
            Dim b4 As Integer = b3 \ &H4
            Return b4
        End Get
        Set(value As Integer)
            Dim b1 As Integer = playerData(Wristband_Left_Color_Offset) Mod &H80
            Dim b2 As Integer = b1 Mod &H40
            Dim b3 As Integer = b2 Mod &H20
            Dim b4 As Integer = b3 \ &H4
            playerData(Wristband_Left_Color_Offset) -= b4 * &H4
            playerData(Wristband_Left_Color_Offset) += value * &H4
        End Set
    End Property

    ''' <summary>
    ''' Flag in bit 5 at Undershorts_Offset, handled exactly like WristbandLeft.
    ''' </summary>
    Public Property Undershorts() As Boolean
        Get
            Dim b1 As Integer = playerData(Undershorts_Offset) Mod &H80
            Dim b2 As Integer = b1 Mod &H40
            Dim b3 As Integer = b2 \ &H20
            If b3 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim b1 As Integer = playerData(Undershorts_Offset) Mod &H80
            Dim b2 As Integer = b1 Mod &H40
            Dim b3 As Integer = b2 \ &H20
            If value And b3 < 1 Then
                playerData(Undershorts_Offset) += &H20
            ElseIf Not value And b3 > 0 Then
                playerData(Undershorts_Offset) -= &H20
            End If
        End Set
    End Property

    ''' <summary>
    ''' Three-bit value in bits 4 to 6: Mod &amp;H80 strips bit 7 before \ &amp;H10. Example: byte
    ''' &amp;HB5 becomes &amp;H35, then 3. The setter keeps bit 7 and the low nibble; value must be
    ''' 0 to 7.
    ''' </summary>
    Public Property UndershortsColour() As Integer
        Get
            Dim b1 As Integer = playerData(Undershorts_Color_Offset) Mod &H80
            Dim b2 As Integer = b1 \ &H10
            Return b2
        End Get
        Set(value As Integer)
            Dim b1 As Integer = playerData(Undershorts_Color_Offset) Mod &H80
            Dim b2 As Integer = b1 \ &H10
            playerData(Undershorts_Color_Offset) -= b2 * &H10
            playerData(Undershorts_Color_Offset) += value * &H10
        End Set
    End Property

    ''' <summary>
    ''' Single bit 4 returned as an Integer 0 or 1: Mod &amp;H20 keeps bits 0 to 4 and \ &amp;H10
    ''' isolates bit 4. The setter writes value times &amp;H10, so only 0 and 1 leave bits 5 to 7
    ''' alone.
    ''' </summary>
    Public Property UniformSocks() As Integer
        Get
            Dim b1 As Integer = playerData(Uniform_Socks_Offset) Mod &H80
            Dim b2 As Integer = b1 Mod &H40
            Dim b3 As Integer = b2 Mod &H20
            Dim b4 As Integer = b3 \ &H10
            Return b4
        End Get
        Set(value As Integer)
            Dim b1 As Integer = playerData(Uniform_Socks_Offset) Mod &H80
            Dim b2 As Integer = b1 Mod &H40
            Dim b3 As Integer = b2 Mod &H20
            Dim b4 As Integer = b3 \ &H10
            playerData(Uniform_Socks_Offset) -= b4 * &H10
            playerData(Uniform_Socks_Offset) += value * &H10
        End Set
    End Property

    ''' <summary>
    ''' Two-bit value in bits 6 and 7, range 0 to 3, taken by integer division by &amp;H40. Example:
    ''' byte &amp;HC8 gives 3. The setter keeps bits 0 to 5.
    ''' </summary>
    Public Property UniformSleeves() As Integer
        Get
            Dim b1 As Integer = playerData(Uniform_Sleeves_Offset) \ &H40
            Return b1
        End Get
        Set(value As Integer)
            Dim b1 As Integer = playerData(Uniform_Sleeves_Offset) \ &H40
            playerData(Uniform_Sleeves_Offset) -= b1 * &H40
            playerData(Uniform_Sleeves_Offset) += value * &H40
        End Set
    End Property

    ''' <summary>
    ''' Flag in the top bit 7: dividing the byte by &amp;H80 gives 1 exactly when it is &amp;H80 or
    ''' more, and the setter adds or removes &amp;H80 only when the bit must change.
    ''' </summary>
    Public Property Tight_Kit() As Boolean
        Get
            Dim b1 As Integer = playerData(Tight_Kit_Offset) \ &H80
            If b1 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim b1 As Integer = playerData(Tight_Kit_Offset) \ &H80
            If value And b1 < 1 Then
                playerData(Tight_Kit_Offset) += &H80
            ElseIf Not value And b1 > 0 Then
                playerData(Tight_Kit_Offset) -= &H80
            End If
        End Set
    End Property

    ''' <summary>
    ''' Flag in bit 0 at Inners_Offset, with the same decode and toggle as FriendshipBraceletLeft.
    ''' </summary>
    Public Property Inners() As Boolean
        Get
            Dim b1 As Integer = playerData(Inners_Offset) Mod &H80
            Dim b2 As Integer = b1 Mod &H40
            Dim b3 As Integer = b2 Mod &H20
            Dim b4 As Integer = b3 Mod &H10
            Dim b5 As Integer = b4 Mod &H8
            Dim b6 As Integer = b5 Mod &H4
            Dim b7 As Integer = b6 Mod &H2
            If b7 > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            Dim b1 As Integer = playerData(Inners_Offset) Mod &H80
            Dim b2 As Integer = b1 Mod &H40
            Dim b3 As Integer = b2 Mod &H20
            Dim b4 As Integer = b3 Mod &H10
            Dim b5 As Integer = b4 Mod &H8
            Dim b6 As Integer = b5 Mod &H4
            Dim b7 As Integer = b6 Mod &H2
            If value And b7 < 1 Then
                playerData(Inners_Offset) += &H1
            ElseIf Not value And b7 > 0 Then
                playerData(Inners_Offset) -= &H1
            End If
        End Set
    End Property

    ''' <summary>
    ''' The low seven bits hold height minus 148, so readable heights run 148 to 275. Example: byte
    ''' &amp;HAA keeps &amp;H2A = 42 and returns 190. The setter replaces only those seven bits and
    ''' keeps bit 7, so value must be 148 to 275.
    ''' </summary>
    Public Property Height() As Integer
        Get
            Dim b1 As Integer = playerData(Height_Offset) Mod &H80
            Return b1 + 148
        End Get
        Set(value As Integer)
            Dim b1 As Integer = playerData(Height_Offset) Mod &H80
            playerData(Height_Offset) -= b1
            playerData(Height_Offset) += value - 148
        End Set
    End Property

    ''' <summary>
    ''' Weight is split over two bytes: the low seven bits of the Weight2_Offset byte hold half the
    ''' weight, rounded down, and bit 7 of the Weight_Offset byte adds one. Example: low bits 37
    ''' with that bit set read as 37 * 2 + 1 = 75, and with it clear as 74.
    ''' </summary>
    Public Property Weight() As Integer
        Get
            Dim b1 As Integer = playerData(Weight2_Offset) Mod &H80
            If playerData(Weight_Offset) >= &H80 Then
                Return b1 * 2 + 1
            Else
                Return b1 * 2
            End If
        End Get
        Set(value As Integer)
            Dim test As Boolean = True
            Dim b1 As Integer = playerData(Weight2_Offset) Mod &H80
            ' The branch follows EstPair(value). On False, value minus one is halved and the
            ' Weight_Offset bit 7 is set if clear. Otherwise, because test is always True, value
            ' is halved and that bit is cleared if set. Both paths subtract only b1, keeping bit 7
            ' of the Weight2_Offset byte.
            Dim b2 As Boolean = EstPair(value)
            If Not b2 Then  'IMPAIR
                If playerData(Weight_Offset) >= &H80 Then
                    ' / is floating division, so the quotient is a Double converted back to a Byte
                    ' on assignment. For an odd value, value - 1 is even and halves exactly. With
                    ' 75, b1 is replaced by 37.
                    playerData(Weight2_Offset) = playerData(Weight2_Offset) - b1 + (value - 1) / 2
                Else
                    playerData(Weight2_Offset) = playerData(Weight2_Offset) - b1 + (value - 1) / 2
                    playerData(Weight_Offset) += &H80
                End If
            ElseIf b2 = test Then 'PAIR
                If playerData(Weight_Offset) >= &H80 Then
                    playerData(Weight2_Offset) = playerData(Weight2_Offset) - b1 + value / 2
                    playerData(Weight_Offset) -= &H80
                Else
                    playerData(Weight2_Offset) = playerData(Weight2_Offset) - b1 + value / 2
                End If
            End If

        End Set
    End Property

    ''' <summary>
    ''' Low nibble read as a signed value -7 to 7: nibbles 0 to 7 read as themselves and 9 to
    ''' &amp;HF as nibble minus 16, the four-bit two's-complement reading. Example: nibble &amp;HD
    ''' returns -3.
    ''' </summary>
    Public Property Neck_Lenght() As Integer
        Get
            Dim b1 As Integer = playerData(Neck_Lenght_Offset) Mod &H10
            Select Case b1
                Case &H0 To &H7
                    Return b1
                Case &H9 To &HF
                    ' Nibble 8 matches neither Case, so the getter ends without Return and yields
                    ' Integer's default 0.
                    Return b1 - &H10
            End Select
        End Get
        Set(value As Integer)
            ' Values 0 to 7 are stored as they are and -7 to -1 as 16 plus value, so -3 becomes
            ' &HD. The high nibble is kept, and a value outside -7 to 7 matches no Case and leaves
            ' the byte unchanged.
            Dim b1 As Integer = playerData(Neck_Lenght_Offset) Mod &H10
            Select Case value
                Case 0 To 7
                    playerData(Neck_Lenght_Offset) -= b1
                    playerData(Neck_Lenght_Offset) += value
                Case -7 To -1
                    playerData(Neck_Lenght_Offset) -= b1
                    playerData(Neck_Lenght_Offset) += &H10 + value
            End Select
        End Set
    End Property

    ''' <summary>
    ''' High nibble, taken by \ &amp;H10, with the same signed -7 to 7 scheme as Neck_Lenght. The
    ''' setter works in units of &amp;H10 so the low nibble is kept. Example: value -2 stores (16 -
    ''' 2) * &amp;H10 = &amp;HE0.
    ''' </summary>
    Public Property Neck_Size() As Integer
        Get
            Dim b1 As Integer = playerData(Neck_Size_Offset) \ &H10
            Select Case b1
                Case &H0 To &H7
                    Return b1
                Case &H9 To &HF
                    Return b1 - &H10
            End Select
        End Get
        Set(value As Integer)
            Dim b1 As Integer = playerData(Neck_Size_Offset) \ &H10
            Select Case value
                Case 0 To 7
                    playerData(Neck_Size_Offset) -= b1 * &H10
                    playerData(Neck_Size_Offset) += value * &H10
                Case -7 To -1
                    playerData(Neck_Size_Offset) -= b1 * &H10
                    playerData(Neck_Size_Offset) += (&H10 + value) * &H10
            End Select
        End Set
    End Property

    ''' <summary>
    ''' High nibble, signed like Neck_Size. Example: byte &amp;H93 gives nibble 9, which reads as 9
    ''' - 16 = -7.
    ''' </summary>
    Public Property Shoulder_Height() As Integer
        Get
            Dim b1 As Integer = playerData(Shoulder_Height_Offset) \ &H10
            Select Case b1
                Case &H0 To &H7
                    Return b1
                Case &H9 To &HF
                    Return b1 - &H10
            End Select
        End Get
        Set(value As Integer)
            Dim b1 As Integer = playerData(Shoulder_Height_Offset) \ &H10
            Select Case value
                Case 0 To 7
                    playerData(Shoulder_Height_Offset) -= b1 * &H10
                    playerData(Shoulder_Height_Offset) += value * &H10
                Case -7 To -1
                    playerData(Shoulder_Height_Offset) -= b1 * &H10
                    playerData(Shoulder_Height_Offset) += (&H10 + value) * &H10
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Low nibble, signed like Neck_Lenght; the high nibble is untouched. Example: byte &amp;HF5
    ''' reads 5, and storing -1 turns it into &amp;HFF.
    ''' </summary>
    Public Property Shoulder_Width() As Integer
        Get
            Dim b1 As Integer = playerData(Shoulder_Width_Offset) Mod &H10
            Select Case b1
                Case &H0 To &H7
                    Return b1
                Case &H9 To &HF
                    Return b1 - &H10
            End Select
        End Get
        Set(value As Integer)
            Dim b1 As Integer = playerData(Shoulder_Width_Offset) Mod &H10
            Select Case value
                Case 0 To 7
                    playerData(Shoulder_Width_Offset) -= b1
                    playerData(Shoulder_Width_Offset) += value
                Case -7 To -1
                    playerData(Shoulder_Width_Offset) -= b1
                    playerData(Shoulder_Width_Offset) += &H10 + value
            End Select
        End Set
    End Property

    ''' <summary>
    ''' High nibble, signed like Neck_Size. Example: byte &amp;H4A reads 4, and storing -4 makes it
    ''' &amp;HCA.
    ''' </summary>
    Public Property Chest_Measurement() As Integer
        Get
            Dim b1 As Integer = playerData(Chest_Measurement_Offset) \ &H10
            Select Case b1
                Case &H0 To &H7
                    Return b1
                Case &H9 To &HF
                    Return b1 - &H10
            End Select
        End Get
        Set(value As Integer)
            Dim b1 As Integer = playerData(Chest_Measurement_Offset) \ &H10
            Select Case value
                Case 0 To 7
                    playerData(Chest_Measurement_Offset) -= b1 * &H10
                    playerData(Chest_Measurement_Offset) += value * &H10
                Case -7 To -1
                    playerData(Chest_Measurement_Offset) -= b1 * &H10
                    playerData(Chest_Measurement_Offset) += (&H10 + value) * &H10
            End Select
        End Set
    End Property

    ''' <summary>
    ''' High nibble, signed like Neck_Size. A byte of &amp;H80 to &amp;H8F has nibble 8, which no
    ''' Case handles, so the getter returns 0.
    ''' </summary>
    Public Property Waist_Size() As Integer
        Get
            Dim b1 As Integer = playerData(Waist_Size_Offset) \ &H10
            Select Case b1
                Case &H0 To &H7
                    Return b1
                Case &H9 To &HF
                    Return b1 - &H10
            End Select
        End Get
        Set(value As Integer)
            Dim b1 As Integer = playerData(Waist_Size_Offset) \ &H10
            Select Case value
                Case 0 To 7
                    playerData(Waist_Size_Offset) -= b1 * &H10
                    playerData(Waist_Size_Offset) += value * &H10
                Case -7 To -1
                    playerData(Waist_Size_Offset) -= b1 * &H10
                    playerData(Waist_Size_Offset) += (&H10 + value) * &H10
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Low nibble, signed like Neck_Lenght. Example: value -7 stores 9, which reads back as 9 - 16
    ''' = -7.
    ''' </summary>
    Public Property Arm_Size() As Integer
        Get
            Dim b1 As Integer = playerData(Arm_Size_Offset) Mod &H10
            Select Case b1
                Case &H0 To &H7
                    Return b1
                Case &H9 To &HF
                    Return b1 - &H10
            End Select
        End Get
        Set(value As Integer)
            Dim b1 As Integer = playerData(Arm_Size_Offset) Mod &H10
            Select Case value
                Case 0 To 7
                    playerData(Arm_Size_Offset) -= b1
                    playerData(Arm_Size_Offset) += value
                Case -7 To -1
                    playerData(Arm_Size_Offset) -= b1
                    playerData(Arm_Size_Offset) += &H10 + value
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Low nibble, signed like Neck_Lenght. Values such as 8 or -8 fall outside both setter cases
    ''' and are ignored.
    ''' </summary>
    Public Property Thigh_Size() As Integer
        Get
            Dim b1 As Integer = playerData(Thigh_Size_Offset) Mod &H10
            Select Case b1
                Case &H0 To &H7
                    Return b1
                Case &H9 To &HF
                    Return b1 - &H10
            End Select
        End Get
        Set(value As Integer)
            Dim b1 As Integer = playerData(Thigh_Size_Offset) Mod &H10
            Select Case value
                Case 0 To 7
                    playerData(Thigh_Size_Offset) -= b1
                    playerData(Thigh_Size_Offset) += value
                Case -7 To -1
                    playerData(Thigh_Size_Offset) -= b1
                    playerData(Thigh_Size_Offset) += &H10 + value
            End Select
        End Set
    End Property

    ''' <summary>
    ''' High nibble, signed like Neck_Size. Example: value -1 stores &amp;HF in the high nibble,
    ''' that is &amp;HF0 added to the low bits.
    ''' </summary>
    Public Property Calf_Size() As Integer
        Get
            Dim b1 As Integer = playerData(Calf_Size_Offset) \ &H10
            Select Case b1
                Case &H0 To &H7
                    Return b1
                Case &H9 To &HF
                    Return b1 - &H10
            End Select
        End Get
        Set(value As Integer)
            Dim b1 As Integer = playerData(Calf_Size_Offset) \ &H10
            Select Case value
                Case 0 To 7
                    playerData(Calf_Size_Offset) -= b1 * &H10
                    playerData(Calf_Size_Offset) += value * &H10
                Case -7 To -1
                    playerData(Calf_Size_Offset) -= b1 * &H10
                    playerData(Calf_Size_Offset) += (&H10 + value) * &H10
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Low nibble, signed like Neck_Lenght, with the high nibble kept by the setter.
    ''' </summary>
    Public Property Leg_Lenght() As Integer
        Get
            Dim b1 As Integer = playerData(Leg_Lenght_Offset) Mod &H10
            Select Case b1
                Case &H0 To &H7
                    Return b1
                Case &H9 To &HF
                    Return b1 - &H10
            End Select
        End Get
        Set(value As Integer)
            Dim b1 As Integer = playerData(Leg_Lenght_Offset) Mod &H10
            Select Case value
                Case 0 To 7
                    playerData(Leg_Lenght_Offset) -= b1
                    playerData(Leg_Lenght_Offset) += value
                Case -7 To -1
                    playerData(Leg_Lenght_Offset) -= b1
                    playerData(Leg_Lenght_Offset) += &H10 + value
            End Select
        End Set
    End Property

    ''' <summary>
    ''' High nibble, signed like Neck_Size, with the low nibble kept by the setter.
    ''' </summary>
    Public Property Head_Lenght() As Integer
        Get
            Dim b1 As Integer = playerData(Head_Lenght_Offset) \ &H10
            Select Case b1
                Case &H0 To &H7
                    Return b1
                Case &H9 To &HF
                    Return b1 - &H10
            End Select
        End Get
        Set(value As Integer)
            Dim b1 As Integer = playerData(Head_Lenght_Offset) \ &H10
            Select Case value
                Case 0 To 7
                    playerData(Head_Lenght_Offset) -= b1 * &H10
                    playerData(Head_Lenght_Offset) += value * &H10
                Case -7 To -1
                    playerData(Head_Lenght_Offset) -= b1 * &H10
                    playerData(Head_Lenght_Offset) += (&H10 + value) * &H10
            End Select
        End Set
    End Property

    ''' <summary>
    ''' High nibble, signed like Neck_Size. Example: byte &amp;H2F reads 2.
    ''' </summary>
    Public Property Head_Width() As Integer
        Get
            Dim b1 As Integer = playerData(Head_Width_Offset) \ &H10
            Select Case b1
                Case &H0 To &H7
                    Return b1
                Case &H9 To &HF
                    Return b1 - &H10
            End Select
        End Get
        Set(value As Integer)
            Dim b1 As Integer = playerData(Head_Width_Offset) \ &H10
            Select Case value
                Case 0 To 7
                    playerData(Head_Width_Offset) -= b1 * &H10
                    playerData(Head_Width_Offset) += value * &H10
                Case -7 To -1
                    playerData(Head_Width_Offset) -= b1 * &H10
                    playerData(Head_Width_Offset) += (&H10 + value) * &H10
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Low nibble, signed like Neck_Lenght. Example: byte &amp;H2F reads &amp;HF - 16 = -1.
    ''' </summary>
    Public Property Head_Depth() As Integer
        Get
            Dim b1 As Integer = playerData(Head_Depth_Offset) Mod &H10
            Select Case b1
                Case &H0 To &H7
                    Return b1
                Case &H9 To &HF
                    Return b1 - &H10
            End Select
        End Get
        Set(value As Integer)
            Dim b1 As Integer = playerData(Head_Depth_Offset) Mod &H10
            Select Case value
                Case 0 To 7
                    playerData(Head_Depth_Offset) -= b1
                    playerData(Head_Depth_Offset) += value
                Case -7 To -1
                    playerData(Head_Depth_Offset) -= b1
                    playerData(Head_Depth_Offset) += &H10 + value
            End Select
        End Set
    End Property

    ''' <summary>
    ''' The top three bits hold the colour minus one, so readable values run 1 to 8. Example: byte
    ''' &amp;H45 gives 2, returned as 3. The setter keeps bits 0 to 4 and expects 1 to 8.
    ''' </summary>
    Public Property SkinColor() As Integer
        Get
            Dim b1 As Integer = playerData(Skin_Color_Offset) \ &H20
            Return b1 + 1
        End Get
        Set(value As Integer)
            Dim b1 As Integer = playerData(Skin_Color_Offset) \ &H20
            playerData(Skin_Color_Offset) -= b1 * &H20
            playerData(Skin_Color_Offset) += (value - 1) * &H20
        End Set
    End Property

    ''' <summary>
    ''' The high nibble holds the type minus one, range 1 to 16. Example: byte &amp;H3C gives 3,
    ''' returned as 4. The setter keeps the low nibble.
    ''' </summary>
    Public Property SkinType() As Integer
        Get
            Dim b1 As Integer = playerData(Skin_Type_Offset) \ &H10
            Return b1 + 1
        End Get
        Set(value As Integer)
            Dim b1 As Integer = playerData(Skin_Type_Offset) \ &H10
            playerData(Skin_Type_Offset) -= b1 * &H10
            playerData(Skin_Type_Offset) += (value - 1) * &H10
        End Set
    End Property

    ''' <summary>
    ''' Three-bit field in bits 3 to 5 stored minus one, range 1 to 8: Mod &amp;H40 drops bits 6 and
    ''' 7 and \ &amp;H8 drops bits 0 to 2. Example: byte &amp;HD7 becomes &amp;H17, then 2, returned
    ''' as 3.
    ''' </summary>
    Public Property Wrinkles() As Integer
        Get
            Dim b1 As Integer = playerData(Wrinkles_Offset) Mod &H80
            Dim b2 As Integer = b1 Mod &H40
            Dim b3 As Integer = b2 \ &H8
            Return b3 + 1
        End Get
        Set(value As Integer)
            Dim b1 As Integer = playerData(Wrinkles_Offset) Mod &H80
            Dim b2 As Integer = b1 Mod &H40
            Dim b3 As Integer = b2 \ &H8
            playerData(Wrinkles_Offset) -= b3 * &H8
            playerData(Wrinkles_Offset) += (value - 1) * &H8
        End Set
    End Property

    ''' <summary>
    ''' Reads a 16-bit word with BitConverter.ToUInt16 in the machine's byte order. The Mod chain
    ''' down to &amp;H800 keeps bits 0 to 10, and \ &amp;H80 takes bits 7 to 10 as a signed nibble
    ''' like the one-byte measures. Example: word &amp;H0380 gives 7, and &amp;H0480 gives 9, read
    ''' as -7.
    ''' </summary>
    Public Property Facial_Build() As Integer
        Get
            Dim b1 As Integer = BitConverter.ToUInt16(playerData, Facial_Build_Offset) Mod &H8000
            Dim b2 As Integer = b1 Mod &H4000
            Dim b3 As Integer = b2 Mod &H2000
            Dim b4 As Integer = b3 Mod &H1000
            Dim b5 As Integer = b4 Mod &H800
            Dim b6 As Integer = b5 \ &H80
            Select Case b6
                Case &H0 To &H7
                    Return b6
                Case &H9 To &HF
                    Return b6 - &H10
            End Select
        End Get
        Set(value As Integer)
            Dim b1 As Integer = BitConverter.ToUInt16(playerData, Facial_Build_Offset) Mod &H8000
            Dim b2 As Integer = b1 Mod &H4000
            Dim b3 As Integer = b2 Mod &H2000
            Dim b4 As Integer = b3 Mod &H1000
            Dim b5 As Integer = b4 Mod &H800
            Dim b6 As Integer = b5 \ &H80
            ' b7 is the whole word; the field is swapped inside it and only the first two of the
            ' four bytes from BitConverter.GetBytes(Integer) are copied back, which on a
            ' little-endian machine are the word's low and high bytes. Example: value -2 puts 14 *
            ' &H80 = &H700 into bits 7 to 10.
            Dim b7 As Integer = BitConverter.ToUInt16(playerData, Facial_Build_Offset)
            Dim b8 As Integer
            Select Case value
                Case 0 To 7
                    b8 = b7 - b6 * &H80 + value * &H80
                    System.Buffer.BlockCopy(BitConverter.GetBytes(b8), 0, playerData, Facial_Build_Offset, 2)
                Case -7 To -1
                    b8 = b7 - b6 * &H80 + (&H10 + value) * &H80
                    System.Buffer.BlockCopy(BitConverter.GetBytes(b8), 0, playerData, Facial_Build_Offset, 2)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' High nibble with the sign inverted compared with the other measures: nibbles 0 to 7 read as
    ''' 0 to -7 and 9 to &amp;HF as 16 minus nibble, 7 down to 1. Example: nibble 3 reads -3 and
    ''' &amp;HD reads 3; nibble 8 falls through to 0.
    ''' </summary>
    Public Property Jaw_Width_Height() As Integer
        Get
            Dim b1 As Integer = playerData(Jaw_Width_Height_Offset) \ &H10
            Select Case b1
                Case &H0 To &H7
                    Return -b1
                Case &H9 To &HF
                    Return &H10 - b1
            End Select
        End Get
        Set(value As Integer)
            ' The setter mirrors the getter: -7 to 0 stores -value and 1 to 7 stores 16 - value,
            ' so 3 becomes &HD and -5 becomes 5. Other values leave the byte unchanged.
            Dim b1 As Integer = playerData(Jaw_Width_Height_Offset) \ &H10
            Select Case value
                Case -7 To 0
                    playerData(Jaw_Width_Height_Offset) -= b1 * &H10
                    playerData(Jaw_Width_Height_Offset) += (-value) * &H10
                Case 1 To 7
                    playerData(Jaw_Width_Height_Offset) -= b1 * &H10
                    playerData(Jaw_Width_Height_Offset) += (&H10 - value) * &H10
            End Select
        End Set
    End Property

    ''' <summary>
    ''' High nibble with the ordinary signed scheme of Neck_Size, not the inverted one of
    ''' Jaw_Width_Height.
    ''' </summary>
    Public Property Jaw_Width_Width() As Integer
        Get
            Dim b1 As Integer = playerData(Jaw_Width_Width_Offset) \ &H10
            Select Case b1
                Case &H0 To &H7
                    Return b1
                Case &H9 To &HF
                    Return b1 - &H10
            End Select
        End Get
        Set(value As Integer)
            Dim b1 As Integer = playerData(Jaw_Width_Width_Offset) \ &H10
            Select Case value
                Case 0 To 7
                    playerData(Jaw_Width_Width_Offset) -= b1 * &H10
                    playerData(Jaw_Width_Width_Offset) += value * &H10
                Case -7 To -1
                    playerData(Jaw_Width_Width_Offset) -= b1 * &H10
                    playerData(Jaw_Width_Width_Offset) += (&H10 + value) * &H10
            End Select
        End Set
    End Property

    ''' <summary>
    ''' 16-bit word as in Facial_Build, but the Mod chain stops at &amp;H400, keeping bits 0 to 9,
    ''' and \ &amp;H40 takes bits 6 to 9 as a signed nibble. Example: word &amp;H02C0 gives 704 \ 64
    ''' = 11, read as -5.
    ''' </summary>
    Public Property Cheekbone_Size() As Integer
        Get
            Dim b1 As Integer = BitConverter.ToUInt16(playerData, Cheekbone_Size_Offset) Mod &H8000
            Dim b2 As Integer = b1 Mod &H4000
            Dim b3 As Integer = b2 Mod &H2000
            Dim b4 As Integer = b3 Mod &H1000
            Dim b5 As Integer = b4 Mod &H800
            Dim b6 As Integer = b5 Mod &H400
            Dim b7 As Integer = b6 \ &H40
            Select Case b7
                Case &H0 To &H7
                    Return b7
                Case &H9 To &HF
                    Return b7 - &H10
            End Select
        End Get
        Set(value As Integer)
            Dim b1 As Integer = BitConverter.ToUInt16(playerData, Cheekbone_Size_Offset) Mod &H8000
            Dim b2 As Integer = b1 Mod &H4000
            Dim b3 As Integer = b2 Mod &H2000
            Dim b4 As Integer = b3 Mod &H1000
            Dim b5 As Integer = b4 Mod &H800
            Dim b6 As Integer = b5 Mod &H400
            Dim b7 As Integer = b6 \ &H40
            ' Rebuilds the word with the field replaced at weight &H40 and copies two bytes back
            ' as Facial_Build does. Example: value 4 adds 4 * &H40 = &H100 after clearing the old
            ' field.
            Dim b8 As Integer = BitConverter.ToUInt16(playerData, Cheekbone_Size_Offset)
            Dim b9 As Integer
            Select Case value
                Case 0 To 7
                    b9 = b8 - b7 * &H40 + value * &H40
                    System.Buffer.BlockCopy(BitConverter.GetBytes(b9), 0, playerData, Cheekbone_Size_Offset, 2)
                Case -7 To -1
                    b9 = b8 - b7 * &H40 + (&H10 + value) * &H40
                    System.Buffer.BlockCopy(BitConverter.GetBytes(b9), 0, playerData, Cheekbone_Size_Offset, 2)
            End Select
        End Set
    End Property

End Class

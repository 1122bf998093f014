Partial Public Class Player10
#Region "Properties"

    ''' <summary>
    ''' Face mode is decoded from two bytes: 0xA3 (HL) and 0xD7 (FMode). Bit 7 of 0xA3 is also the
    ''' Tape flag, so most HL ranges come in pairs 0x80 apart, one without tape and one with it. The
    ''' first matching rule wins, so the order of the checks below is part of the decoding.
    ''' </summary>
    Property FaceMode() As String
        Get
            Dim HL As Integer = playerData(&HA3)
            Dim FMode As Integer = playerData(&HD7)

            If HL >= 1 And HL <= 8 And FMode >= &H0 And FMode < &H20 Then Return "Default"
            If HL >= 1 And HL <= 8 And FMode >= &H60 And FMode < &H80 Then Return "Default"

            If HL >= &H81 And HL <= &H90 And FMode >= &H0 And FMode < &H20 Then Return "Default"
            If HL >= &H81 And HL <= &H90 And FMode >= &H60 And FMode < &H80 Then Return "Default"

            ' Special is tested before Build, so HL 0x11-0x18 with FMode 0x80 reads as Special.
            If HL >= &H11 And HL <= &H18 And FMode >= &H0 And FMode <= &H80 Then Return "Special"
            If HL >= &H91 And HL <= &H98 And FMode >= &H0 And FMode <= &H80 Then Return "Special"
            If HL >= &H51 And HL <= &H58 And FMode >= &H0 And FMode <= &H80 Then Return "Special"
            If HL >= &HD1 And HL <= &HD8 And FMode >= &H0 And FMode <= &H80 Then Return "Special"

            ' The Build ranges leave gaps exactly where the Special ranges sit, and above 0xD8
            ' only an FMode of exactly 0x80 counts.
            If HL > &H0 And HL < &H11 And FMode >= &H80 Then Return "Build"
            If HL > &H18 And HL < &H51 And FMode >= &H80 Then Return "Build"
            If HL > &H58 And HL < &H91 And FMode >= &H80 Then Return "Build"
            If HL > &H98 And HL < &HD1 And FMode >= &H80 Then Return "Build"
            If HL > &HD8 And FMode = &H80 Then Return "Build"

            If HL >= &H21 And HL <= &H28 And FMode >= &H0 And FMode < &H20 Then Return "Scan"
            If HL >= &HA1 And HL <= &HA8 And FMode >= &H0 And FMode < &H20 Then Return "Scan"
            If HL >= &H61 And HL <= &H68 And FMode >= &H0 And FMode < &H20 Then Return "Scan"
            If HL >= &HE1 And HL <= &HE8 And FMode >= &H0 And FMode < &H20 Then Return "Scan"

            ' Any combination that no rule covers, including HL of zero, reads as Default.
            Return "Default"
        End Get
        Set(ByVal value As String)
            Dim HL As Integer = playerData(&HA3)
            Dim FMode As Integer = playerData(&HD7)
            ' A change happens only when the current bytes match one of the listed states. Any
            ' other combination, or a value string with no branch such as "Default", leaves both
            ' bytes untouched.
            If value = "Special" Then
                If HL >= 1 And HL <= 8 And FMode >= &H0 And FMode < &H20 Then
                    ' Special needs HasLinkedFace2; with it off, nothing is written. With face and
                    ' hair both linked, HL moves up by 0x50; with the face only, by 0x10.
                    If HasLinkedFace2 And HasLinkedHair2 Then
                        playerData(&HA3) += &H50
                        playerData(&HD7) = 0
                    ElseIf HasLinkedFace2 And Not HasLinkedHair2 Then
                        playerData(&HA3) += &H10
                        playerData(&HD7) = 0
                    End If
                ElseIf HL >= 1 And HL <= 8 And FMode >= &H60 And FMode < &H80 Then
                    If HasLinkedFace2 And HasLinkedHair2 Then
                        playerData(&HA3) += &H50
                        playerData(&HD7) = 0
                    ElseIf HasLinkedFace2 And Not HasLinkedHair2 Then
                        playerData(&HA3) += &H10
                        playerData(&HD7) = 0
                    End If
                ElseIf HL >= &H81 And HL <= &H90 And FMode >= &H0 And FMode < &H20 Then
                    If HasLinkedFace2 And HasLinkedHair2 Then
                        playerData(&HA3) += &H50
                        playerData(&HD7) = 0
                    ElseIf HasLinkedFace2 And Not HasLinkedHair2 Then
                        playerData(&HA3) += &H10
                        playerData(&HD7) = 0
                    End If
                ElseIf HL >= &H81 And HL <= &H90 And FMode >= &H60 And FMode < &H80 Then
                    If HasLinkedFace2 And HasLinkedHair2 Then
                        playerData(&HA3) += &H50
                        playerData(&HD7) = 0
                    ElseIf HasLinkedFace2 And Not HasLinkedHair2 Then
                        playerData(&HA3) += &H10
                        playerData(&HD7) = 0
                    End If
                ElseIf HL > &H0 And HL < &H11 And FMode = &H80 Then
                    If HasLinkedFace2 And HasLinkedHair2 Then
                        playerData(&HA3) += &H50
                        playerData(&HD7) = 0
                    ElseIf HasLinkedFace2 And Not HasLinkedHair2 Then
                        playerData(&HA3) += &H10
                        playerData(&HD7) = 0
                    End If
                ElseIf HL > &H18 And HL < &H51 And FMode = &H80 Then
                    If HasLinkedFace2 And HasLinkedHair2 Then
                        playerData(&HA3) += &H50
                        playerData(&HD7) = 0
                    ElseIf HasLinkedFace2 And Not HasLinkedHair2 Then
                        playerData(&HA3) += &H10
                        playerData(&HD7) = 0
                    End If
                ElseIf HL > &H58 And HL < &H91 And FMode = &H80 Then
                    If HasLinkedFace2 And HasLinkedHair2 Then
                        playerData(&HA3) += &H50
                        playerData(&HD7) = 0
                    ElseIf HasLinkedFace2 And Not HasLinkedHair2 Then
                        playerData(&HA3) += &H10
                        playerData(&HD7) = 0
                    End If
                ElseIf HL > &H98 And HL < &HD1 And FMode = &H80 And HL + If(HasLinkedHair2, &H50, &H10) <= &HFF Then
                    If HasLinkedFace2 And HasLinkedHair2 Then
                        playerData(&HA3) += &H50
                        playerData(&HD7) = 0
                    ElseIf HasLinkedFace2 And Not HasLinkedHair2 Then
                        playerData(&HA3) += &H10
                        playerData(&HD7) = 0
                    End If
                ElseIf HL > &HD8 And FMode = &H80 And HL + If(HasLinkedHair2, &H50, &H10) <= &HFF Then
                    If HasLinkedFace2 And HasLinkedHair2 Then
                        playerData(&HA3) += &H50
                        playerData(&HD7) = 0
                    ElseIf HasLinkedFace2 And Not HasLinkedHair2 Then
                        playerData(&HA3) += &H10
                        playerData(&HD7) = 0
                    End If
                ElseIf HL >= &H21 And HL <= &H28 And FMode >= &H0 And FMode < &H20 Then
                    If HasLinkedFace2 And HasLinkedHair2 Then
                        playerData(&HA3) += &H50 - &H20
                        playerData(&HD7) = 0
                    ElseIf HasLinkedFace2 And Not HasLinkedHair2 Then
                        playerData(&HA3) += &H10 - &H20
                        playerData(&HD7) = 0
                    End If
                ElseIf HL >= &HA1 And HL <= &HA8 And FMode >= &H0 And FMode < &H20 Then
                    If HasLinkedFace2 And HasLinkedHair2 Then
                        playerData(&HA3) += &H50 - &HA0
                        playerData(&HD7) = 0
                    ElseIf HasLinkedFace2 And Not HasLinkedHair2 Then
                        playerData(&HA3) += &H10 - &HA0
                        playerData(&HD7) = 0
                    End If
                ElseIf HL >= &H61 And HL <= &H68 And FMode >= &H0 And FMode < &H20 Then
                    If HasLinkedFace2 And HasLinkedHair2 Then
                        playerData(&HA3) += &H50 - &H60
                        playerData(&HD7) = 0
                    ElseIf HasLinkedFace2 And Not HasLinkedHair2 Then
                        playerData(&HA3) += &H10 - &H60
                        playerData(&HD7) = 0
                    End If
                ElseIf HL >= &HE1 And HL <= &HE8 And FMode >= &H0 And FMode < &H20 Then
                    If HasLinkedFace2 And HasLinkedHair2 Then
                        playerData(&HA3) += &H50 - &HE0
                        playerData(&HD7) = 0
                    ElseIf HasLinkedFace2 And Not HasLinkedHair2 Then
                        playerData(&HA3) += &H10 - &HE0
                        playerData(&HD7) = 0
                    End If
                End If

            ElseIf value = "Build" Then
                If HL >= 1 And HL <= 8 And FMode >= &H0 And FMode < &H20 Then
                    playerData(&HD7) = &H80
                ElseIf HL >= 1 And HL <= 8 And FMode >= &H60 And FMode < &H80 Then
                    playerData(&HD7) = &H80
                ElseIf HL >= &H81 And HL <= &H90 And FMode >= &H0 And FMode < &H20 Then
                    playerData(&HD7) = &H80
                ElseIf HL >= &H81 And HL <= &H90 And FMode >= &H60 And FMode < &H80 Then
                    playerData(&HD7) = &H80

                ElseIf HL >= &H11 And HL <= &H18 And FMode >= &H0 And FMode < &H20 Then
                    playerData(&HA3) -= &H10
                    playerData(&HD7) = &H80
                ElseIf HL >= &H91 And HL <= &H98 And FMode >= &H0 And FMode < &H20 Then
                    playerData(&HA3) -= &H90
                    playerData(&HD7) = &H80
                ElseIf HL >= &H51 And HL <= &H58 And FMode >= &H0 And FMode < &H20 Then
                    playerData(&HA3) -= &H50
                    playerData(&HD7) = &H80
                ElseIf HL >= &HD1 And HL <= &HD8 And FMode >= &H0 And FMode < &H20 Then
                    playerData(&HA3) -= &HD0
                    playerData(&HD7) = &H80

                ElseIf HL >= &H21 And HL <= &H28 And FMode >= &H0 And FMode < &H20 Then
                    playerData(&HA3) -= &H20
                    playerData(&HD7) = &H80
                ElseIf HL >= &HA1 And HL <= &HA8 And FMode >= &H0 And FMode < &H20 Then
                    playerData(&HA3) -= &HA0
                    playerData(&HD7) = &H80
                ElseIf HL >= &H61 And HL <= &H68 And FMode >= &H0 And FMode < &H20 Then
                    playerData(&HA3) -= &H60
                    playerData(&HD7) = &H80
                ElseIf HL >= &HE1 And HL <= &HE8 And FMode >= &H0 And FMode < &H20 Then
                    playerData(&HA3) -= &HE0
                    playerData(&HD7) = &H80
                End If
            ElseIf value = "Scan" Then
                If HL >= 1 And HL <= 8 And FMode >= &H0 And FMode < &H20 Then
                    If HasLinkedFace2 And Not HasLinkedHair2 Then
                        playerData(&HA3) += &H20
                        playerData(&HD7) = 0
                    Else
                        playerData(&HA3) += &H60
                        playerData(&HD7) = 0
                    End If
                ElseIf HL >= 1 And HL <= 8 And FMode >= &H60 And FMode < &H80 Then
                    If HasLinkedFace2 And Not HasLinkedHair2 Then
                        playerData(&HA3) += &H20
                        playerData(&HD7) = 0
                    Else
                        playerData(&HA3) += &H60
                        playerData(&HD7) = 0
                    End If
                ElseIf HL >= &H81 And HL <= &H90 And FMode >= &H0 And FMode < &H20 Then
                    If HasLinkedFace2 And Not HasLinkedHair2 Then
                        playerData(&HA3) += &H20
                        playerData(&HD7) = 0
                    Else
                        playerData(&HA3) += &H60
                        playerData(&HD7) = 0
                    End If
                ElseIf HL >= &H81 And HL <= &H90 And FMode >= &H60 And FMode < &H80 Then
                    If HasLinkedFace2 And Not HasLinkedHair2 Then
                        playerData(&HA3) += &H20
                        playerData(&HD7) = 0
                    Else
                        playerData(&HA3) += &H60
                        playerData(&HD7) = 0
                    End If

                ElseIf HL > &H0 And HL < &H11 And FMode = &H80 Then
                    If HasLinkedFace2 And Not HasLinkedHair2 Then
                        playerData(&HA3) += &H20
                        playerData(&HD7) = 0
                    Else
                        playerData(&HA3) += &H60
                        playerData(&HD7) = 0
                    End If
                ElseIf HL > &H18 And HL < &H51 And FMode = &H80 Then
                    If HasLinkedFace2 And Not HasLinkedHair2 Then
                        playerData(&HA3) += &H20
                        playerData(&HD7) = 0
                    Else
                        playerData(&HA3) += &H60
                        playerData(&HD7) = 0
                    End If
                ElseIf HL > &H58 And HL < &H91 And FMode = &H80 Then
                    If HasLinkedFace2 And Not HasLinkedHair2 Then
                        playerData(&HA3) += &H20
                        playerData(&HD7) = 0
                    Else
                        playerData(&HA3) += &H60
                        playerData(&HD7) = 0
                    End If
                ElseIf HL > &H98 And HL < &HD1 And FMode = &H80 And HL + If(HasLinkedFace2 And Not HasLinkedHair2, &H20, &H60) <= &HFF Then
                    If HasLinkedFace2 And Not HasLinkedHair2 Then
                        playerData(&HA3) += &H20
                        playerData(&HD7) = 0
                    Else
                        playerData(&HA3) += &H60
                        playerData(&HD7) = 0
                    End If
                ElseIf HL > &HD8 And FMode = &H80 And HL + If(HasLinkedFace2 And Not HasLinkedHair2, &H20, &H60) <= &HFF Then
                    If HasLinkedFace2 And Not HasLinkedHair2 Then
                        playerData(&HA3) += &H20
                        playerData(&HD7) = 0
                    Else
                        playerData(&HA3) += &H60
                        playerData(&HD7) = 0
                    End If

                ElseIf HL >= &H11 And HL <= &H18 And FMode >= &H0 And FMode < &H20 Then
                    If HasLinkedFace2 And Not HasLinkedHair2 Then
                        playerData(&HA3) += &H20 - &H10
                        playerData(&HD7) = 0
                    Else
                        playerData(&HA3) += &H60 - &H10
                        playerData(&HD7) = 0
                    End If
                ElseIf HL >= &H91 And HL <= &H98 And FMode >= &H0 And FMode < &H20 Then
                    If HasLinkedFace2 And Not HasLinkedHair2 Then
                        playerData(&HA3) += &H20 - &H90
                        playerData(&HD7) = 0
                    Else
                        playerData(&HA3) += &H60 - &H90
                        playerData(&HD7) = 0
                    End If
                ElseIf HL >= &H51 And HL <= &H58 And FMode >= &H0 And FMode < &H20 Then
                    If HasLinkedFace2 And Not HasLinkedHair2 Then
                        playerData(&HA3) += &H20 - &H50
                        playerData(&HD7) = 0
                    Else
                        playerData(&HA3) += &H60 - &H50
                        playerData(&HD7) = 0
                    End If
                ElseIf HL >= &HD1 And HL <= &HD8 And FMode >= &H0 And FMode < &H20 Then
                    If HasLinkedFace2 And Not HasLinkedHair2 Then
                        playerData(&HA3) += &H20 - &HD0
                        playerData(&HD7) = 0
                    Else
                        playerData(&HA3) += &H60 - &HD0
                        playerData(&HD7) = 0
                    End If
                End If
            End If
        End Set

    End Property

    ''' <summary>
    ''' Exposes the byte at Edited_Mode_Offset as text. Setting converts the string back to a Byte,
    ''' so it must be a number in 0-255; anything else throws.
    ''' </summary>
    Property B_217() As String

        Get
            Return playerData(Edited_Mode_Offset)
        End Get
        Set(ByVal value As String)
            playerData(Edited_Mode_Offset) = value
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of 0xA1; the low seven bits of that byte hold Weight.
    ''' </summary>
    Property Untucked_shirt() As Boolean
        Get
            Dim A = playerData(&HA1) \ &H80
            If A > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' The bit is added or removed only when its state differs. That keeps += 0x80 from
            ' going past 255 and -= 0x80 from going below zero. Every on/off flag below uses the
            ' same guard.
            Dim A = playerData(&HA1) \ &H80
            If value = True And A < 1 Then
                playerData(&HA1) += &H80
            ElseIf value = False And A > 0 Then
                playerData(&HA1) -= &H80
            End If
        End Set
    End Property
    ''' <summary>
    ''' Boot is bits 5-11 of the 16-bit word that BitConverter reads at 0xCC, range 0-127. The chain
    ''' of Mod steps cuts the word to its low 12 bits before the division. For example, word 0x0A65
    ''' gives 0xA65 \ 0x20 = 83.
    ''' </summary>
    Property Boot() As Integer
        Get
            Dim Bytes = BitConverter.ToUInt16(playerData, &HCC) Mod &H10000
            Dim B1 = Bytes Mod &H8000
            Dim B2 = B1 Mod &H4000
            Dim B3 = B2 Mod &H2000
            Dim Res = (B3 Mod &H1000) \ &H20
            Return Res
        End Get
        Set(ByVal value As Integer)
            Dim B = BitConverter.ToUInt16(playerData, &HCC) Mod &H10000
            Dim B1 = B Mod &H8000
            Dim B2 = B1 Mod &H4000
            Dim B3 = B2 Mod &H2000
            Dim Res = (B3 Mod &H1000) \ &H20
            Dim VF = BitConverter.ToUInt16(playerData, &HCC)
            ' Only bits 5-11 are replaced and the rest of the word is kept. The value must be
            ' 0-127, or it spills into bit 12 and above.
            Dim Sv = VF - Res * &H20 + value * &H20
            ' Sv is an Integer, so GetBytes yields four bytes. Only the first two are copied back,
            ' into 0xCC-0xCD.
            Buffer.BlockCopy(BitConverter.GetBytes(Sv), 0, playerData, &HCC, 2)
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of 0xA3, the same byte FaceMode reads as HL, so toggling tape moves HL by 0x80.
    ''' </summary>
    Property Tape() As Boolean
        Get
            Dim A = playerData(&HA3) \ &H80
            If A > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim A = playerData(&HA3) \ &H80
            If value = True And A < 1 Then
                playerData(&HA3) += &H80
            ElseIf value = False And A > 0 Then
                playerData(&HA3) -= &H80
            End If
        End Set
    End Property
    Property Gloves() As Boolean
        Get
            Dim A = playerData(&HA8) \ &H80
            If A > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim A = playerData(&HA8) \ &H80
            If value = True And A < 1 Then
                playerData(&HA8) += &H80
            ElseIf value = False And A > 0 Then
                playerData(&HA8) -= &H80
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of 0xC5; the colour for this bracelet is in a different byte, 0xBF.
    ''' </summary>
    Property FriendshipBraceletRight() As Boolean
        Get
            Dim A = playerData(&HC5) \ &H80
            If A > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim A = playerData(&HC5) \ &H80
            If value = True And A < 1 Then
                playerData(&HC5) += &H80
            ElseIf value = False And A > 0 Then
                playerData(&HC5) -= &H80
            End If
        End Set
    End Property
    ''' <summary>
    ''' The colour is the top three bits of 0xBF, range 0-7. The setter keeps the low five bits. For
    ''' example, byte 0x6B reads 3, and setting 5 gives 0x6B - 0x60 + 0xA0 = 0xAB. A value above 7
    ''' makes a result that does not fit in the byte.
    ''' </summary>
    Property FriendshipBraceletRightColour() As Integer
        Get
            Dim B = playerData(&HBF) \ &H20
            Return B
        End Get
        Set(ByVal value As Integer)
            Dim Bf = playerData(&HBF) \ &H20
            playerData(&HBF) = playerData(&HBF) - Bf * &H20 + value * &H20
        End Set
    End Property
    Property FriendshipBraceletLeft() As Boolean
        Get
            Dim A = playerData(&HC7) \ &H80
            If A > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim A = playerData(&HC7) \ &H80
            If value = True And A < 1 Then
                playerData(&HC7) += &H80
            ElseIf value = False And A > 0 Then
                playerData(&HC7) -= &H80
            End If
        End Set
    End Property
    ''' <summary>
    ''' Top three bits of 0xC8, range 0-7, same layout as FriendshipBraceletRightColour.
    ''' </summary>
    Property FriendshipBraceletLeftColour() As Integer
        Get
            Dim B = playerData(&HC8) \ &H20
            Return B
        End Get
        Set(ByVal value As Integer)
            Dim Bf = playerData(&HC8) \ &H20
            playerData(&HC8) = playerData(&HC8) - Bf * &H20 + value * &H20
        End Set
    End Property
    Property WristbandRight() As Boolean
        Get
            Dim A = playerData(&HC1) \ &H80
            If A > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim A = playerData(&HC1) \ &H80
            If value = True And A < 1 Then
                playerData(&HC1) += &H80
            ElseIf value = False And A > 0 Then
                playerData(&HC1) -= &H80
            End If
        End Set
    End Property
    ''' <summary>
    ''' Top three bits of 0xAD, range 0-7, same layout as FriendshipBraceletRightColour.
    ''' </summary>
    Property WristbandRightColour() As Integer
        Get
            Dim B = playerData(&HAD) \ &H20
            Return B
        End Get
        Set(ByVal value As Integer)
            Dim Bf = playerData(&HAD) \ &H20
            playerData(&HAD) = playerData(&HAD) - Bf * &H20 + value * &H20
        End Set
    End Property
    Property WristbandLeft() As Boolean
        Get
            Dim A = playerData(&HC3) \ &H80
            If A > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim A = playerData(&HC3) \ &H80
            If value = True And A < 1 Then
                playerData(&HC3) += &H80
            ElseIf value = False And A > 0 Then
                playerData(&HC3) -= &H80
            End If
        End Set
    End Property
    ''' <summary>
    ''' Top three bits of 0xBE, range 0-7, same layout as FriendshipBraceletRightColour.
    ''' </summary>
    Property WristbandLeftColour() As Integer
        Get
            Dim B = playerData(&HBE) \ &H20
            Return B
        End Get
        Set(ByVal value As Integer)
            Dim Bf = playerData(&HBE) \ &H20
            playerData(&HBE) = playerData(&HBE) - Bf * &H20 + value * &H20
        End Set
    End Property

    ''' <summary>
    ''' Bit 0 of 0xAC; bits 1-2 of the same byte hold UniformSleeves.
    ''' </summary>
    Property Undershorts() As Boolean
        Get
            Dim A = playerData(&HAC) Mod 2
            If A > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim A = playerData(&HAC) Mod 2
            If value = True And A < 1 Then
                playerData(&HAC) += 1
            ElseIf value = False And A > 0 Then
                playerData(&HAC) -= 1
            End If
        End Set
    End Property
    ''' <summary>
    ''' Top three bits of 0xA9, range 0-7, same layout as FriendshipBraceletRightColour.
    ''' </summary>
    Property UndershortsColour() As Integer
        Get
            Dim B = playerData(&HA9) \ &H20
            Return B
        End Get
        Set(ByVal value As Integer)
            Dim Bf = playerData(&HA9) \ &H20
            playerData(&HA9) = playerData(&HA9) - Bf * &H20 + value * &H20
        End Set
    End Property

    ''' <summary>
    ''' Bits 5-6 of 0xD5, range 0-3. Bit 7 of the same byte is Tight_Kit and is masked off before
    ''' the division.
    ''' </summary>
    Property UniformSocks() As Integer
        Get
            Dim a2, b2, c2 As Integer
            a2 = playerData(&HD5) Mod &H80
            b2 = a2 Mod &H40
            c2 = a2 \ &H20
            Return c2
        End Get
        Set(ByVal value As Integer)
            Dim a2, b2, c2 As Integer
            a2 = playerData(&HD5) Mod &H80
            b2 = a2 Mod &H40
            c2 = a2 \ &H20
            ' The value must be 0-3. Anything larger changes the Tight_Kit bit or makes a result
            ' that does not fit in the byte.
            playerData(&HD5) = playerData(&HD5) - c2 * &H20 + value * &H20
        End Set
    End Property
    ''' <summary>
    ''' The Mod chain keeps bits 0-2 and the division drops bit 0, leaving bits 1-2, range 0-3. For
    ''' example, byte 0x07 gives sleeves 3 with Undershorts on.
    ''' </summary>
    Property UniformSleeves() As Integer
        Get
            Dim a3, b2, c2, d2 As Integer
            a3 = playerData(&HAC) Mod &H80
            b2 = a3 Mod &H20
            c2 = b2 Mod &H8
            d2 = c2 \ &H2
            Return d2
        End Get
        Set(ByVal value As Integer)
            Dim a2, b2, c2, d2 As Integer
            a2 = playerData(&HAC) Mod &H80
            b2 = a2 Mod &H20
            c2 = b2 Mod &H8
            d2 = c2 \ &H2
            ' Bit 0 (Undershorts) and bits 3 and up are kept. The value must be 0-3 to stay inside
            ' bits 1-2.
            playerData(&HAC) = playerData(&HAC) - d2 * 2 + value * 2
        End Set
    End Property
    ''' <summary>
    ''' Bit 7 of 0xD5, above the UniformSocks bits.
    ''' </summary>
    Property Tight_Kit() As Boolean
        Get
            Dim A = playerData(&HD5) \ &H80
            If A > 0 Then Return True
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim A = playerData(&HD5) \ &H80
            If value = True And A < 1 Then
                playerData(&HD5) += &H80
            ElseIf value = False And A > 0 Then
                playerData(&HD5) -= &H80
            End If
        End Set
    End Property

#Region "FaceShapes"
    ''' <summary>
    ''' The byte at 0xA0 stores height minus 148. Above 0x39 (57) the byte also carries 0x40, which
    ''' the getter removes. For example, 0x45 reads as 0x45 - 0x40 + 148 = 153.
    ''' </summary>
    Property Height() As Integer
        Get
            If playerData(&HA0) <= &H39 Then
                Return playerData(&HA0) + 148
            Else
                Return playerData(&HA0) + 148 - 64
            End If
        End Get
        Set(ByVal value As Integer)
            ' The branch is chosen from the current byte with the same 57 threshold, so a byte
            ' that carried 0x40 keeps it. The stored result must fit in 0-255.
            If playerData(&HA0) <= 57 Then
                playerData(&HA0) = value - 148
            Else
                playerData(&HA0) = value - 148 + 64
            End If
        End Set
    End Property
    ''' <summary>
    ''' Weight is the low seven bits of 0xA1. Bit 7 is Untucked_shirt: it is removed on read and
    ''' kept on write. The value must be 0-127.
    ''' </summary>
    Property Weight() As Integer
        Get
            If playerData(&HA1) <= &H7F Then
                Return playerData(&HA1)
            Else
                Return playerData(&HA1) - 128
            End If
        End Get
        Set(ByVal value As Integer)
            If playerData(&HA1) <= &H7F Then
                playerData(&HA1) = value
            Else
                playerData(&HA1) = value + 128
            End If
        End Set
    End Property
    ''' <summary>
    ''' Signed four-bit field in the high nibble. Nibbles 0-7 read as themselves, and 9-15 read as
    ''' -7 to -1 (nibble minus 0x10). For example, nibble 0xD reads as -3.
    ''' </summary>
    Property Neck_Lenght() As Integer
        Get
            Dim B0 = playerData(Neck_Lenght_Offset) \ &H10
            If B0 >= &H0 And B0 <= &H7 Then
                Return B0
            ElseIf B0 >= &H9 And B0 <= &HF Then
                Return B0 - &H10
            End If
        End Get
        Set(ByVal value As Integer)
            ' Values outside -7..7 are ignored and leave the byte as it was. A negative value is
            ' stored as 0x10 + value, so -3 writes nibble 0xD. The low nibble is kept.
            Dim Bf = playerData(Neck_Lenght_Offset) \ &H10
            If value >= &H0 And value <= &H7 Then
                playerData(Neck_Lenght_Offset) = playerData(Neck_Lenght_Offset) - Bf * &H10 + value * &H10
            ElseIf value >= -7 And value <= -1 Then
                playerData(Neck_Lenght_Offset) = playerData(Neck_Lenght_Offset) - Bf * &H10 + (&H10 + value) * &H10
            End If
        End Set

    End Property
    ''' <summary>
    ''' Same signed encoding as Neck_Lenght, but in the low nibble; the high nibble is kept on set.
    ''' </summary>
    Property Neck_Size() As Integer
        Get
            Dim B1 = playerData(Neck_Size_Offset) Mod &H10
            If B1 >= &H0 And B1 <= &H7 Then
                Return B1
            ElseIf B1 >= &H9 And B1 <= &HF Then
                Return B1 - &H10
            End If
        End Get
        Set(ByVal value As Integer)
            Dim Bf = playerData(Neck_Size_Offset) Mod &H10
            If value >= &H0 And value <= &H7 Then
                playerData(Neck_Size_Offset) = playerData(Neck_Size_Offset) - Bf * &H1 + value * &H1
            ElseIf value >= -7 And value <= -1 Then
                playerData(Neck_Size_Offset) = playerData(Neck_Size_Offset) - Bf * &H1 + (&H10 + value) * &H1
            End If
        End Set
    End Property
    ''' <summary>
    ''' Signed low nibble, same encoding and limits as Neck_Size.
    ''' </summary>
    Property Shoulder_Height() As Integer
        Get
            Dim B2 As Integer
            B2 = playerData(Shoulder_Height_Offset) Mod &H10
            If B2 >= &H0 And B2 <= &H7 Then
                Return B2
            ElseIf B2 >= &H9 And B2 <= &HF Then
                Return B2 - &H10
            End If
        End Get
        Set(ByVal value As Integer)
            Dim B2f As Integer
            B2f = playerData(Shoulder_Height_Offset) Mod &H10
            If value >= &H0 And value <= &H7 Then
                playerData(Shoulder_Height_Offset) = playerData(Shoulder_Height_Offset) - B2f * &H1 + value * &H1
            ElseIf value >= -7 And value <= -1 Then
                playerData(Shoulder_Height_Offset) = playerData(Shoulder_Height_Offset) - B2f * &H1 + (&H10 + value) * &H1
            End If
        End Set
    End Property
    ''' <summary>
    ''' Signed high nibble, same encoding and limits as Neck_Lenght.
    ''' </summary>
    Property Shoulder_Width() As Integer
        Get
            Dim B2 As Integer
            B2 = playerData(Shoulder_Width_Offset) \ &H10
            If B2 >= &H0 And B2 <= &H7 Then
                Return B2
            ElseIf B2 >= &H9 And B2 <= &HF Then
                Return B2 - &H10
            End If
        End Get
        Set(ByVal value As Integer)
            Dim B2f As Integer
            B2f = playerData(Shoulder_Width_Offset) \ &H10
            If value >= &H0 And value <= &H7 Then
                playerData(Shoulder_Width_Offset) = playerData(Shoulder_Width_Offset) - B2f * &H10 + value * &H10
            ElseIf value >= -7 And value <= -1 Then
                playerData(Shoulder_Width_Offset) = playerData(Shoulder_Width_Offset) - B2f * &H10 + (&H10 + value) * &H10
            End If
        End Set
    End Property
    ''' <summary>
    ''' Signed low nibble, same encoding and limits as Neck_Size.
    ''' </summary>
    Property Chest_Measurement() As Integer
        Get
            Dim B3 = playerData(Chest_Measurement_Offset) Mod &H10
            If B3 >= &H0 And B3 <= &H7 Then
                Return B3
            ElseIf B3 >= &H9 And B3 <= &HF Then
                Return B3 - &H10
            End If
        End Get
        Set(ByVal value As Integer)
            Dim B3f = playerData(Chest_Measurement_Offset) Mod &H10
            If value >= &H0 And value <= &H7 Then
                playerData(Chest_Measurement_Offset) = playerData(Chest_Measurement_Offset) - B3f * &H1 + value * &H1
            ElseIf value >= -7 And value <= -1 Then
                playerData(Chest_Measurement_Offset) = playerData(Chest_Measurement_Offset) - B3f * &H1 + (&H10 + value) * &H1
            End If
        End Set
    End Property
    ''' <summary>
    ''' Signed low nibble, same encoding and limits as Neck_Size.
    ''' </summary>
    Property Waist_Size() As Integer
        Get
            Dim B4 = playerData(Waist_Size_Offset) Mod &H10
            If B4 >= &H0 And B4 <= &H7 Then
                Return B4
            ElseIf B4 >= &H9 And B4 <= &HF Then
                Return B4 - &H10
            End If
        End Get
        Set(ByVal value As Integer)
            Dim B4f = playerData(Waist_Size_Offset) Mod &H10
            If value >= &H0 And value <= &H7 Then
                playerData(Waist_Size_Offset) = playerData(Waist_Size_Offset) - B4f * &H1 + value * &H1
            ElseIf value >= -7 And value <= -1 Then
                playerData(Waist_Size_Offset) = playerData(Waist_Size_Offset) - B4f * &H1 + (&H10 + value) * &H1
            End If
        End Set
    End Property
    ''' <summary>
    ''' Signed high nibble, same encoding and limits as Neck_Lenght.
    ''' </summary>
    Property Arm_Size() As Integer
        Get
            Dim B5 As Integer
            B5 = playerData(Arm_Size_Offset) \ &H10
            If B5 >= &H0 And B5 <= &H7 Then
                Return B5
            ElseIf B5 >= &H9 And B5 <= &HF Then
                Return B5 - &H10
            End If
        End Get
        Set(ByVal value As Integer)
            Dim B5f As Integer
            B5f = playerData(Arm_Size_Offset) \ &H10
            If value >= &H0 And value <= &H7 Then
                playerData(Arm_Size_Offset) = playerData(Arm_Size_Offset) - B5f * &H10 + value * &H10
            ElseIf value >= -7 And value <= -1 Then
                playerData(Arm_Size_Offset) = playerData(Arm_Size_Offset) - B5f * &H10 + (&H10 + value) * &H10
            End If
        End Set
    End Property
    ''' <summary>
    ''' Signed high nibble, same encoding and limits as Neck_Lenght.
    ''' </summary>
    Property Thigh_Size() As Integer
        Get
            Dim B6 As Integer
            B6 = playerData(Thigh_Size_Offset) \ &H10
            If B6 >= &H0 And B6 <= &H7 Then
                Return B6
            ElseIf B6 >= &H9 And B6 <= &HF Then
                Return B6 - &H10
            End If
        End Get
        Set(ByVal value As Integer)
            Dim B6f As Integer
            B6f = playerData(Thigh_Size_Offset) \ &H10
            If value >= &H0 And value <= &H7 Then
                playerData(Thigh_Size_Offset) = playerData(Thigh_Size_Offset) - B6f * &H10 + value * &H10
            ElseIf value >= -7 And value <= -1 Then
                playerData(Thigh_Size_Offset) = playerData(Thigh_Size_Offset) - B6f * &H10 + (&H10 + value) * &H10
            End If
        End Set
    End Property

#End Region
#End Region
End Class

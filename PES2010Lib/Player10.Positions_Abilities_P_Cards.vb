Partial Public Class Player10

    ''' <summary>
    ''' Secondary-position flag in byte 126. The getter counts any byte above 99 as set. The setter
    ''' acts only when the state changes and moves the byte by exactly 128, so the low seven bits
    ''' survive a toggle: 45 becomes 173 on true and 45 again on false. Setting the value the
    ''' property already reads writes nothing.
    ''' </summary>
    Public Property AMF() As Boolean
        Get
            If playerData(126) > 99 Then         ' 126 : Attacking midfielder capable
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(126) <= 99 Then
                playerData(126) += 128           ' If the value is TRUE and it wasn't already true, add 128
            ElseIf value = False And playerData(126) > 99 Then
                playerData(126) -= 128           ' If the value is FALSE and it wasn't already false, remove 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same scheme as AMF, on byte 127.
    ''' </summary>
    Public Property WF() As Boolean
        Get
            If playerData(127) > 99 Then         ' 127 : Winger capable
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(127) <= 99 Then
                playerData(127) += 128           ' If the value is TRUE and it wasn't already true, add 128
            ElseIf value = False And playerData(127) > 99 Then
                playerData(127) -= 128           ' If the value is FALSE and it wasn't already false, remove 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same scheme as AMF, on byte 128.
    ''' </summary>
    Public Property SS() As Boolean
        Get
            If playerData(128) > 99 Then         ' 128 : Second striker capable
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(128) <= 99 Then
                playerData(128) += 128           ' If the value is TRUE and it wasn't already true, add 128
            ElseIf value = False And playerData(128) > 99 Then
                playerData(128) -= 128           ' If the value is FALSE and it wasn't already false, remove 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same scheme as AMF, on byte 129.
    ''' </summary>
    Public Property CF() As Boolean
        Get
            If playerData(129) > 99 Then         ' 129 : Center forward capable
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(129) <= 99 Then
                playerData(129) += 128           ' If the value is TRUE and it wasn't already true, add 128
            ElseIf value = False And playerData(129) > 99 Then
                playerData(129) -= 128           ' If the value is FALSE and it wasn't already false, remove 128
            End If
        End Set
    End Property

#Region "Registered color - B117"

    ''' <summary>
    ''' Main position, held in the high four bits of byte 117. Every write here keeps the low four
    ''' bits as they were.
    ''' </summary>
    Public Property Registered() As String
        Get
            ' Integer division by 16 yields the high nibble, 0 to 15. Code 1 and codes 13 to 15
            ' have no case of their own and read as "GK", the same as code 0.
            Select Case playerData(117) \ 16
                Case 0
                    ' GK
                    Return "GK"
                   
                Case 2
                    ' SWP
                    Return "SWP"
                 
                Case 3
                    ' CB
                    Return "CB"

                Case 4
                    ' SB
                    Return "SB"

                Case 5
                    ' DMF
                    Return "DMF"


                Case 6
                    ' WB
                    Return "WB"


                Case 7
                    ' CMF
                    Return "CMF"


                Case 8
                    ' SMF
                    Return "SMF"


                Case 9
                    ' AMF
                    Return "AMF"


                Case 10
                    ' WF
                    Return "WF"

                  
                Case 11
                    ' SS
                    Return "SS"

                Case 12
                    ' CF
                    Return "CF"

                Case Else
                    Return "GK"
                   
            End Select
        End Get
        Set(ByVal value As String)
            ' Subtracting oldPos * 16 clears the high nibble and leaves the low one. Example: byte
            ' 55 has oldPos 3 and low nibble 7, so writing "CF" gives 7 + 192 = 199, which reads
            ' back as code 12.
            Dim oldPos As Integer = playerData(117) \ 16
            ' Each case adds its code times 16, matching the getter's table. A string with no case
            ' leaves the byte unchanged.
            Select Case value
                Case "GK"
                    playerData(117) = (playerData(117) - (oldPos * 16)) + 0
                Case "SWP"
                    playerData(117) = (playerData(117) - (oldPos * 16)) + 32
                Case "CB"
                    playerData(117) = (playerData(117) - (oldPos * 16)) + 48
                Case "SB"
                    playerData(117) = (playerData(117) - (oldPos * 16)) + 64
                Case "DMF"
                    playerData(117) = (playerData(117) - (oldPos * 16)) + 80
                Case "WB"
                    playerData(117) = (playerData(117) - (oldPos * 16)) + 96
                Case "CMF"
                    playerData(117) = (playerData(117) - (oldPos * 16)) + 112
                Case "SMF"
                    playerData(117) = (playerData(117) - (oldPos * 16)) + 128
                Case "AMF"
                    playerData(117) = (playerData(117) - (oldPos * 16)) + 144
                Case "WF"
                    playerData(117) = (playerData(117) - (oldPos * 16)) + 160
                Case "SS"
                    playerData(117) = (playerData(117) - (oldPos * 16)) + 176
                Case "CF"
                    playerData(117) = (playerData(117) - (oldPos * 16)) + 192
            End Select
        End Set
    End Property

#End Region

#Region "Favoured Side"

    ''' <summary>
    ''' Favoured side, held in the top two bits of byte 145 and read relative to bit 0 of byte 116.
    ''' The strings returned for codes 0 and 1 swap with that bit, so the same byte 145 can read
    ''' "Left" for one player and "Right" for another.
    ''' </summary>
    Public Property FavouredSide() As String
        Get
            ' footNum Mod 2 equals byte 116 Mod 2, its lowest bit. Example: a byte of 33 gives
            ' footNum 1 and rightFoot 1.
            Dim footNum As Integer = playerData(116) Mod 32
            Dim rightFoot As Integer = footNum Mod 2
            Dim leftSide As String
            Dim rightSide As String
            ' With bit 0 set, code 0 reads "Left" and code 1 reads "Right". With it clear, the two
            ' are swapped.
            If rightFoot > 0 Then
                leftSide = "Left"
                rightSide = "Right"
            Else
                leftSide = "Right"
                rightSide = "Left"
            End If

            ' Integer division by 64 keeps the top two bits, 0 to 3. Code 2 reads "Both" and code
            ' 3 reads "Nothing", whatever byte 116 holds.
            Select Case playerData(145) \ 64
                Case 0
                    Return leftSide
                Case 1
                    Return rightSide
                Case 2
                    Return "Both"
                Case Else
                    Return "Nothing"
            End Select
        End Get
        Set(ByVal value As String)
            Dim footNum As Integer = 0
            footNum = playerData(116) Mod 32
            Dim rightFoot As Integer = 0
            ' This is the same lowest bit of byte 116 that the getter uses. The branches below
            ' must use it the same way, so that a written side reads back as the same string.
            rightFoot = footNum Mod 2
            Dim leftSide As String
            Dim rightSide As String
            If rightFoot > 0 Then
                leftSide = "Left"
                rightSide = "Right"
            Else
                leftSide = "Right"
                rightSide = "Left"
            End If

            ' currentSide * 64 is removed before the new code is added, so the low six bits of
            ' byte 145 survive. Example: byte 197 has currentSide 3 and low bits 5, so writing
            ' "Both" gives 5 + 128 = 133.
            Dim currentSide As Integer = playerData(145) \ 64
            ' "Right" maps to code 0 when bit 0 of byte 116 is clear and to code 1 when it is set,
            ' the inverse of the getter's mapping. "Left" is the mirror case.
            If rightFoot = 0 And value = "Right" Then
                playerData(145) = (playerData(145) - (currentSide * 64)) + 0
            ElseIf rightFoot = 1 And value = "Right" Then
                'If FW tries to play Right and has a left foot, mixup the two.
                playerData(145) = (playerData(145) - (currentSide * 64)) + 64
            ElseIf rightFoot = 1 And value = "Left" Then
                playerData(145) = (playerData(145) - (currentSide * 64)) + 0
            ElseIf rightFoot = 0 And value = "Left" Then
                'If FW tries to play Left and has a right foot, mixup the two.
                playerData(145) = (playerData(145) - (currentSide * 64)) + 64
            ElseIf value = "Both" Then
                ' "Both" writes code 2 regardless of byte 116. Any other string but "Nothing"
                ' matches no branch, so the byte stays as it was.
                playerData(145) = (playerData(145) - (currentSide * 64)) + 128
            ElseIf value = "Nothing" Then
                playerData(145) = (playerData(145) - (currentSide * 64)) + 192
            ElseIf rightFoot > 1 And value = "Both" Then
                'If a FW has both feet, doesn't make sense, so only set setting to Both... must choose a foot
                If leftSide = value Then
                    If playerData(145) > 128 Then
                        'This will handle is they are nothing and trying to be done
                        '  Only happens if the player has null for his favored side.
                        playerData(145) = playerData(145) - (128)
                    ElseIf playerData(145) > 64 And playerData(145) < 128 Then
                        playerData(145) = playerData(145) - (64)
                    ElseIf playerData(145) >= 64 Then
                        If playerData(145) > 128 Then
                            playerData(145) = playerData(145) - (64)
                        ElseIf playerData(145) > 64 And playerData(145) < 128 Then
                            'Take it, because we already changed it to destiny foot
                        ElseIf playerData(145) < 64 Then
                            playerData(145) = playerData(145) + (64)
                        End If
                    End If
                End If
            End If
        End Set
    End Property

#End Region

#Region "B126"

    ''' <summary>
    ''' Same top-bit scheme as AMF, on byte 130.
    ''' </summary>
    Public Property Penalties() As Boolean
        Get
            If playerData(130) > 99 Then         ' 130 : Penalties
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(130) <= 99 Then
                playerData(130) += 128           ' If the value is TRUE and it wasn't already true, add 128
            ElseIf value = False And playerData(130) > 99 Then
                playerData(130) -= 128           ' If the value is FALSE and it wasn't already false, remove 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same top-bit scheme as AMF, on byte 131.
    ''' </summary>
    Public Property Centre() As Boolean
        Get
            If playerData(131) > 99 Then         ' 131 : Center
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(131) <= 99 Then
                playerData(131) += 128           ' If the value is TRUE and it wasn't already true, add 128
            ElseIf value = False And playerData(131) > 99 Then
                playerData(131) -= 128           ' If the value is FALSE and it wasn't already false, remove 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same top-bit scheme as AMF, on byte 132.
    ''' </summary>
    Public Property Dribbling() As Boolean
        Get
            If playerData(132) > 99 Then         ' 132 : Dribbling
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(132) <= 99 Then
                playerData(132) += 128           ' If the value is TRUE and it wasn't already true, add 128
            ElseIf value = False And playerData(132) > 99 Then
                playerData(132) -= 128           ' If the value is FALSE and it wasn't already false, remove 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same top-bit scheme as AMF, on byte 133.
    ''' </summary>
    Public Property TacticalDribbling() As Boolean
        Get
            If playerData(133) > 99 Then         ' 133 : Tactical dribbling
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(133) <= 99 Then
                playerData(133) += 128           ' If the value is TRUE and it wasn't already true, add 128
            ElseIf value = False And playerData(133) > 99 Then
                playerData(133) -= 128           ' If the value is FALSE and it wasn't already false, remove 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same top-bit scheme as AMF, on byte 134.
    ''' </summary>
    Public Property Positionning() As Boolean
        Get
            If playerData(134) > 99 Then         ' 134 : Positionning
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(134) <= 99 Then
                playerData(134) += 128           ' If the value is TRUE and it wasn't already true, add 128
            ElseIf value = False And playerData(134) > 99 Then
                playerData(134) -= 128           ' If the value is FALSE and it wasn't already false, remove 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same top-bit scheme as AMF, on byte 135.
    ''' </summary>
    Public Property Reaction() As Boolean
        Get
            If playerData(135) > 99 Then         ' 135 : Reaction
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(135) <= 99 Then
                playerData(135) += 128           ' If the value is TRUE and it wasn't already true, add 128
            ElseIf value = False And playerData(135) > 99 Then
                playerData(135) -= 128           ' If the value is FALSE and it wasn't already false, remove 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same top-bit scheme as AMF, on byte 136.
    ''' </summary>
    Public Property Playmaking() As Boolean
        Get
            If playerData(136) > 99 Then         ' 136 : Playmaking
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(136) <= 99 Then
                playerData(136) += 128           ' If the value is TRUE and it wasn't already true, add 128
            ElseIf value = False And playerData(136) > 99 Then
                playerData(136) -= 128           ' If the value is FALSE and it wasn't already false, remove 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same top-bit scheme as AMF, on byte 137.
    ''' </summary>
    Public Property Passing() As Boolean
        Get
            If playerData(137) > 99 Then         ' 137 : Passing
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(137) <= 99 Then
                playerData(137) += 128           ' If the value is TRUE and it wasn't already true, add 128
            ElseIf value = False And playerData(137) > 99 Then
                playerData(137) -= 128           ' If the value is FALSE and it wasn't already false, remove 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same top-bit scheme as AMF, on byte 138.
    ''' </summary>
    Public Property Scoring() As Boolean
        Get
            If playerData(138) > 99 Then         ' 138 : Scoring
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(138) <= 99 Then
                playerData(138) += 128           ' If the value is TRUE and it wasn't already true, add 128
            ElseIf value = False And playerData(138) > 99 Then
                playerData(138) -= 128           ' If the value is FALSE and it wasn't already false, remove 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same top-bit scheme as AMF, on byte 139.
    ''' </summary>
    Public Property Shot1on1() As Boolean
        Get
            If playerData(139) > 99 Then         ' 139 : Agilité (Score En 1VS1 ?)
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(139) <= 99 Then
                playerData(139) += 128           ' If the value is TRUE and it wasn't already true, add 128
            ElseIf value = False And playerData(139) > 99 Then
                playerData(139) -= 128           ' If the value is FALSE and it wasn't already false, remove 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same top-bit scheme as AMF, on byte 140.
    ''' </summary>
    Public Property PostPlayer() As Boolean
        Get
            If playerData(140) > 99 Then         ' 140 : Post Player
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(140) <= 99 Then
                playerData(140) += 128           ' If the value is TRUE and it wasn't already true, add 128
            ElseIf value = False And playerData(140) > 99 Then
                playerData(140) -= 128           ' If the value is FALSE and it wasn't already false, remove 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same top-bit scheme as AMF, on byte 141.
    ''' </summary>
    Public Property DFPositionning() As Boolean
        Get
            If playerData(141) > 99 Then         ' 141 : DF Positioning ?
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(141) <= 99 Then
                playerData(141) += 128           ' If the value is TRUE and it wasn't already true, add 128
            ElseIf value = False And playerData(141) > 99 Then
                playerData(141) -= 128           ' If the value is FALSE and it wasn't already false, remove 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same top-bit scheme as AMF, on byte 142.
    ''' </summary>
    Public Property ShootFromDistance() As Boolean
        Get
            If playerData(142) > 99 Then         ' 142 : Strong outside shot
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(142) <= 99 Then
                playerData(142) += 128           ' If the value is TRUE and it wasn't already true, add 128
            ElseIf value = False And playerData(142) > 99 Then
                playerData(142) -= 128           ' If the value is FALSE and it wasn't already false, remove 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same top-bit scheme as AMF, on byte 143.
    ''' </summary>
    Public Property Side() As Boolean
        Get
            If playerData(143) > 99 Then         ' 143 : Side
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(143) <= 99 Then
                playerData(143) += 128           ' If the value is TRUE and it wasn't already true, add 128
            ElseIf value = False And playerData(143) > 99 Then
                playerData(143) -= 128           ' If the value is FALSE and it wasn't already false, remove 128
            End If
        End Set
    End Property

#End Region

#Region "B148"

    ''' <summary>
    ''' Bit 0 (value 1) of byte 146, which packs eight one-bit flags. Each Mod by a power of two
    ''' strips the bits at and above it, so the chain ends on bit 0 alone. Example: 181 gives 53,
    ''' 53, 21, 5, 5, 1, 1, so this reads true.
    ''' </summary>
    Public Property OneTouchPass() As Boolean
        Get
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/146/74
            ' IDA MOD1 % 128 % 64 % 32 % 16 % 8 % 4 % 2 
            Dim PesVs2009Was As Integer = 0
            PesVs2009Was = playerData(146) Mod 128
            Dim PesV2010Was As Integer = 0
            PesV2010Was = PesVs2009Was Mod 64
            Dim PesVs2011Was As Integer = 0
            PesVs2011Was = PesV2010Was Mod 32
            Dim PesVs2012Was As Integer = 0
            PesVs2012Was = PesVs2011Was Mod 16
            Dim PesVs2013Was As Integer = 0
            PesVs2013Was = PesVs2012Was Mod 8
            Dim PesVs2014Was As Integer = 0
            PesVs2014Was = PesVs2013Was Mod 4
            Dim PesVs2015Was As Integer = 0
            PesVs2015Was = PesVs2014Was Mod 2

            If PesVs2015Was > 0 Then
                ' Player have F-Byte at this bit
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim PesVs2009Was As Integer = 0
            PesVs2009Was = playerData(146) Mod 128
            Dim PesV2010Was As Integer = 0
            PesV2010Was = PesVs2009Was Mod 64
            Dim PesVs2011Was As Integer = 0
            PesVs2011Was = PesV2010Was Mod 32
            Dim PesVs2012Was As Integer = 0
            PesVs2012Was = PesVs2011Was Mod 16
            Dim PesVs2013Was As Integer = 0
            PesVs2013Was = PesVs2012Was Mod 8
            Dim PesVs2014Was As Integer = 0
            PesVs2014Was = PesVs2013Was Mod 4
            Dim PesVs2015Was As Integer = 0
            PesVs2015Was = PesVs2014Was Mod 2

            ' The bit's own weight is added or subtracted only when its state changes. No other
            ' bit moves, and the byte stays within 0 to 255. Every flag setter below on bytes 146,
            ' 147, 153 and 154 follows the same rule with its own weight.
            If value = True And PesVs2015Was < 1 Then
                playerData(146) = playerData(146) + 1
            ElseIf value = False And PesVs2015Was > 0 Then
                playerData(146) = playerData(146) - 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 1 (value 2) of byte 146.
    ''' </summary>
    Public Property OutsideOfTheBoot() As Boolean
        Get
            Dim PesVs2009Was As Integer = 0
            PesVs2009Was = playerData(146) Mod 128
            Dim PesV2010Was As Integer = 0
            PesV2010Was = PesVs2009Was Mod 64
            Dim PesVs2011Was As Integer = 0
            PesVs2011Was = PesV2010Was Mod 32
            Dim PesVs2012Was As Integer = 0
            PesVs2012Was = PesVs2011Was Mod 16
            Dim PesVs2013Was As Integer = 0
            PesVs2013Was = PesVs2012Was Mod 8
            Dim PesVs2014Was As Integer = 0
            PesVs2014Was = PesVs2013Was Mod 4
            Dim PesVs2015Was As Integer = 0
            ' Mod 4 keeps bits 0 and 1, and \ 2 drops bit 0. With 181 this is 1 \ 2 = 0, so the
            ' property reads false while OneTouchPass reads true.
            PesVs2015Was = PesVs2014Was \ 2

            If PesVs2015Was > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim PesVs2009Was As Integer = 0
            PesVs2009Was = playerData(146) Mod 128
            Dim PesV2010Was As Integer = 0
            PesV2010Was = PesVs2009Was Mod 64
            Dim PesVs2011Was As Integer = 0
            PesVs2011Was = PesV2010Was Mod 32
            Dim PesVs2012Was As Integer = 0
            PesVs2012Was = PesVs2011Was Mod 16
            Dim PesVs2013Was As Integer = 0
            PesVs2013Was = PesVs2012Was Mod 8
            Dim PesVs2014Was As Integer = 0
            PesVs2014Was = PesVs2013Was Mod 4
            Dim PesVs2015Was As Integer = 0
            PesVs2015Was = PesVs2014Was \ 2

            If value = True And PesVs2015Was < 1 Then
                playerData(146) = playerData(146) + 2
            ElseIf value = False And PesVs2015Was > 0 Then
                playerData(146) = playerData(146) - 2
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 2 (value 4) of byte 146. Mod 8 keeps bits 0 to 2, and \ 4 isolates bit 2. With 181 this
    ''' is 5 \ 4 = 1, so it reads true.
    ''' </summary>
    Public Property Marking() As Boolean
        Get
            ' https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/146/74
            ' IDA MOD 128 & 64 & 32 & 16 & 8 & 4 * 4
            Dim PesVs2009Was As Integer = 0
            PesVs2009Was = playerData(146) Mod 128
            Dim PesV2010Was As Integer = 0
            PesV2010Was = PesVs2009Was Mod 64
            Dim PesVs2011Was As Integer = 0
            PesVs2011Was = PesV2010Was Mod 32
            Dim PesVs2012Was As Integer = 0
            PesVs2012Was = PesVs2011Was Mod 16
            Dim PesVs2013Was As Integer = 0
            PesVs2013Was = PesVs2012Was Mod 8
            Dim PesVs2014Was As Integer = 0
            PesVs2014Was = PesVs2013Was \ 4

            If PesVs2014Was > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/146/74
            Dim PesVs2009Was As Integer = 0
            PesVs2009Was = playerData(146) Mod 128
            Dim PesV2010Was As Integer = 0
            PesV2010Was = PesVs2009Was Mod 64
            Dim PesVs2011Was As Integer = 0
            PesVs2011Was = PesV2010Was Mod 32
            Dim PesVs2012Was As Integer = 0
            PesVs2012Was = PesVs2011Was Mod 16
            Dim PesVs2013Was As Integer = 0
            PesVs2013Was = PesVs2012Was Mod 8
            Dim PesVs2014Was As Integer = 0
            PesVs2014Was = PesVs2013Was \ 4

            If value = True And PesVs2014Was < 1 Then
                playerData(146) = playerData(146) + 4
            ElseIf value = False And PesVs2014Was > 0 Then
                playerData(146) = playerData(146) - 4
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 3 (value 8) of byte 146. With 181 this is 5 \ 8 = 0, so it reads false.
    ''' </summary>
    Public Property SlidingTackle() As Boolean
        Get
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/146/74
            Dim PesVs2009Was As Integer = 0
            PesVs2009Was = playerData(146) Mod 128
            Dim PesV2010Was As Integer = 0
            PesV2010Was = PesVs2009Was Mod 64
            Dim PesVs2011Was As Integer = 0
            PesVs2011Was = PesV2010Was Mod 32
            Dim PesVs2012Was As Integer = 0
            PesVs2012Was = PesVs2011Was Mod 16
            Dim PesVs2013Was As Integer = 0
            PesVs2013Was = PesVs2012Was \ 8

            If PesVs2013Was > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim PesVs2009Was As Integer = 0
            PesVs2009Was = playerData(146) Mod 128
            Dim PesV2010Was As Integer = 0
            PesV2010Was = PesVs2009Was Mod 64
            Dim PesVs2011Was As Integer = 0
            PesVs2011Was = PesV2010Was Mod 32
            Dim PesVs2012Was As Integer = 0
            PesVs2012Was = PesVs2011Was Mod 16
            Dim PesVs2013Was As Integer = 0
            PesVs2013Was = PesVs2012Was \ 8

            If value = True And PesVs2013Was < 1 Then
                playerData(146) = playerData(146) + 8
            ElseIf value = False And PesVs2013Was > 0 Then
                playerData(146) = playerData(146) - 8
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 4 (value 16) of byte 146. With 181 this is 21 \ 16 = 1, so it reads true.
    ''' </summary>
    Public Property Covering() As Boolean
        Get
            ' IDA MOD 128 & 64 & 32 * 16
            Dim PesVs2009Was As Integer = 0
            PesVs2009Was = playerData(146) Mod 128
            Dim PesV2010Was As Integer = 0
            PesV2010Was = PesVs2009Was Mod 64
            Dim PesVs2011Was As Integer = 0
            PesVs2011Was = PesV2010Was Mod 32
            Dim PesVs2012Was As Integer = 0
            PesVs2012Was = PesVs2011Was \ 16

            If PesVs2012Was > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim PesVs2009Was As Integer = 0
            PesVs2009Was = playerData(146) Mod 128
            Dim PesV2010Was As Integer = 0
            PesV2010Was = PesVs2009Was Mod 64
            Dim PesVs2011Was As Integer = 0
            PesVs2011Was = PesV2010Was Mod 32
            Dim PesVs2012Was As Integer = 0
            PesVs2012Was = PesVs2011Was \ 16

            If value = True And PesVs2012Was < 1 Then
                playerData(146) = playerData(146) + 16
            ElseIf value = False And PesVs2012Was > 0 Then
                playerData(146) = playerData(146) - 16
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 5 (value 32) of byte 146. With 181 this is 53 \ 32 = 1, so it reads true.
    ''' </summary>
    Public Property DFControl() As Boolean
        Get
            ' IDA modifier 128 & 64 * 32
            Dim PesVs2009Was As Integer = 0
            PesVs2009Was = playerData(146) Mod 128
            Dim PesV2010Was As Integer = 0
            PesV2010Was = PesVs2009Was Mod 64
            Dim PesVs2011Was As Integer = 0
            PesVs2011Was = PesV2010Was \ 32

            If PesVs2011Was > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim PesVs2009Was As Integer = 0
            PesVs2009Was = playerData(146) Mod 128
            Dim PesV2010Was As Integer = 0
            PesV2010Was = PesVs2009Was Mod 64
            Dim PesVs2011Was As Integer = 0
            PesVs2011Was = PesV2010Was \ 32

            If value = True And PesVs2011Was < 1 Then
                playerData(146) = playerData(146) + 32
            ElseIf value = False And PesVs2011Was > 0 Then
                playerData(146) = playerData(146) - 32
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 6 (value 64) of byte 146. With 181 this is 53 \ 64 = 0, so it reads false.
    ''' </summary>
    Public Property PenaltyStopper() As Boolean
        Get
            'IDA Modifier 128 * 64
            Dim PesVs2009Was As Integer = 0
            PesVs2009Was = playerData(146) Mod 128
            Dim PesV2010Was As Integer = 0
            PesV2010Was = PesVs2009Was \ 64

            If PesV2010Was > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim PesVs2009Was As Integer = 0
            PesVs2009Was = playerData(146) Mod 128
            Dim PesV2010Was As Integer = 0
            PesV2010Was = PesVs2009Was \ 64

            If value = True And PesV2010Was < 1 Then
                playerData(146) = playerData(146) + 64
            ElseIf value = False And PesV2010Was > 0 Then
                playerData(146) = playerData(146) - 64
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 (value 128) of byte 146. A byte never exceeds 255, so \ 128 alone is already 0 or 1
    ''' and no Mod step is needed. With 181 this reads true.
    ''' </summary>
    Public Property Stopper1on1() As Boolean
        Get
            ' IDA Modifier Should be 128 For B146_03
            ' https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/146/74
            'B146_03	1on1 Stopper
            Dim PesVs2009 As Integer = 0
            PesVs2009 = playerData(146) \ 128

            If PesVs2009 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim PesVs2009 As Integer = 0
            PesVs2009 = playerData(146) \ 128
            ' If settings is true and the player has a value less than 1 on PES2009 Bit
            If value = True And PesVs2009 < 1 Then
                playerData(146) = playerData(146) + 128
                ' If value is false and player has a value greater than 1, we need to remove it to
                '   set it to null value.
            ElseIf value = False And PesVs2009 > 0 Then
                playerData(146) = playerData(146) - 128
            End If
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Byte 148 is read as a flag by threshold: any byte above 71 reads true. The setter moves the
    ''' byte by 128, so 10 becomes 138 and its low seven bits stay.
    ''' </summary>
    Public Property LongThrow() As Boolean
        Get
            'IDA MODIFIER: 64 Min.
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/148/94
            '#026'149'1' 'Long Throw
            If playerData(148) > 71 Then 
                Return True
            End If

            Return False
        End Get
        Set(ByVal value As Boolean)
            If value = True And playerData(148) <= 71 Then
                playerData(148) += 128
            ElseIf value = False And playerData(148) > 71 Then
                playerData(148) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 (value 128) of byte 147. The setter leaves the low seven bits as they were.
    ''' </summary>
    Public Property S21() As Boolean
        Get
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/147/93
            '#024'148'1' 'Flag: 21 Novice Players : 
            Dim PesVs2009Was As Integer = playerData(147) \ 128

            If PesVs2009Was > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim PesVs2009Was As Integer = playerData(147) \ 128

            If value = True And PesVs2009Was < 1 Then
                playerData(147) += 128
            ElseIf value = False And PesVs2009Was > 0 Then
                playerData(147) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 7 of byte 153. In this byte, bits 7, 6 and 5 are P03, P02 and P01. Bits 4 and 3 form
    ''' Attack_Level, and bits 1 and 0 are B153_02 and B153_01.
    ''' </summary>
    Public Property P03() As Boolean
        Get
            ' IDA modifier is 128 for the first bit of 153
            ' https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/153/99
            '#032'154'1' 'Jumping
            Dim PesVs2009 As Integer = playerData(153) \ 128

            If PesVs2009 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim PesVs2009 As Integer = playerData(153) \ 128

            If value = True And PesVs2009 < 1 Then
                playerData(153) += 128
            ElseIf value = False And PesVs2009 > 0 Then
                playerData(153) -= 128
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 6 (value 64) of byte 153. Mod 128 drops bit 7 first, so P03 cannot make this read true.
    ''' </summary>
    Public Property P02() As Boolean
        Get
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/153/99
            '#031'153'1' 'Unknow
            Dim PesVs2009 As Integer = playerData(153) Mod 128
            Dim PesV2010 As Integer = PesVs2009 \ 64

            If PesV2010 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            Dim PesVs2009 As Integer = playerData(153) Mod 128
            Dim PesV2010 As Integer = PesVs2009 \ 64

            If value = True And PesV2010 < 1 Then
                playerData(153) += 64
            ElseIf value = False And PesV2010 > 0 Then
                playerData(153) -= 64
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 5 (value 32) of byte 153. Attack_Level sits directly below this bit.
    ''' </summary>
    Public Property P01() As Boolean
        Get
            '#030'153'1' 'Attack Level
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/153/99
            Dim PesVs2009 As Integer = playerData(153) Mod 128
            Dim PesV2010 As Integer = PesVs2009 Mod 64
            Dim PesVs2011 As Integer = PesV2010 \ 32

            If PesVs2011 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            '#030'153'1' 'Attack Level
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/153/99
            Dim PesVs2009 As Integer = playerData(153) Mod 128
            Dim PesV2010 As Integer = PesVs2009 Mod 64
            Dim PesVs2011 As Integer = PesV2010 \ 32

            If value = True And PesVs2011 < 1 Then
                playerData(153) += 32
            ElseIf value = False And PesVs2011 > 0 Then
                playerData(153) -= 32
            End If
        End Set
    End Property

    ''' <summary>
    ''' Two-bit field in bits 3 and 4 of byte 153, so the result is always 0 to 3. Mod 32 drops bits
    ''' 5 to 7, and \ 8 drops bits 0 to 2. Example: 90 gives 90, 26, 26, and then 26 \ 8 = 3.
    ''' </summary>
    Public Property Attack_Level() As Integer
        Get
            'BUFFER:
            ' byte_1407EC4F[4] = (byte_1407EC4F[4] % 128 % 64 % 32 \ 8) % 4;
            'False = 0000 0000
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/153/99
            Dim PesVs2009 As Integer = playerData(153) Mod 128
            Dim PesV2010 As Integer = PesVs2009 Mod 64
            Dim PesVs2011 As Integer = PesV2010 Mod 32
            Dim PesVs2012 As Integer = PesVs2011 \ 8

            Return PesVs2012
        End Get
        Set(ByVal value As Integer)
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/153/99
            Dim PesVs2009 As Integer = playerData(153) Mod 128
            Dim PesV2010 As Integer = PesVs2009 Mod 64
            Dim PesVs2011 As Integer = PesV2010 Mod 32
            Dim PesVs2012 As Integer = PesVs2011 \ 8
            ' Negative levels are ignored. The old level times 8 is removed and the new level
            ' times 8 is added. With byte 90 and level 1 the byte becomes 90 - 24 + 8 = 74.
            ' Callers must keep the level within 0 to 3, because a larger one carries into P01's
            ' bit 5 and above.
            If value >= 0 Then
                playerData(153) = (playerData(153) - (PesVs2012 * 8)) + (value * 8)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 1 (value 2) of byte 153, using the same chain as OutsideOfTheBoot uses on byte 146.
    ''' </summary>
    Public Property B153_02() As Boolean
        Get
            'BUFFER:
            'byte_1407EC4F[4] = (byte_1407EC4F[4] % 128 % 64 % 32 % 16 % 8 % 4 \ 2) % 2;
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/153/99
            'Remark: #032'154'54' 'Attack Reaction : FW: Velocity / MF : Attack = Travel Direction Defence : In Out
            'Just a note, This penelty ia for travel direction > 1, Only FW has value 0 and 1
            '  which 0 means left and 1 means right, So MF,DF are all bad for travel direction
            '#033'155'1' 'Unknow Vs2009
            Dim PesVs2009 As Integer = playerData(153) Mod 128
            Dim PesV2010 As Integer = PesVs2009 Mod 64
            Dim PesVs2011 As Integer = PesV2010 Mod 32
            Dim PesVs2012 As Integer = PesVs2011 Mod 16
            Dim PesVs2013 As Integer = PesVs2012 Mod 8
            Dim PesVs2014 As Integer = PesVs2013 Mod 4
            Dim PesVs2015 As Integer = PesVs2014 \ 2

            If PesVs2015 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            'BUFFER:
            'byte_1407EC4F[4] = (byte_1407EC4F[4] % 128 % 64 % 32 % 16 % 8 % 4 \ 2) % 2;
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/153/99
            'Remark: #032'154'54' 'Attack Reaction : FW: Velocity / MF : Attack = Travel Direction Defence : In Out
            'Just a note, This penelty ia for travel direction > 1, Only FW has value 0 and 1
            '  which 0 means left and 1 means right, So MF,DF are all bad for travel direction
            '#033'155'1' 'Unknow Vs2009
            Dim PesVs2009 As Integer = playerData(153) Mod 128
            Dim PesV2010 As Integer = PesVs2009 Mod 64
            Dim PesVs2011 As Integer = PesV2010 Mod 32
            Dim PesVs2012 As Integer = PesVs2011 Mod 16
            Dim PesVs2013 As Integer = PesVs2012 Mod 8
            Dim PesVs2014 As Integer = PesVs2013 Mod 4
            Dim PesVs2015 As Integer = PesVs2014 \ 2

            If value = True And PesVs2015 < 1 Then
                playerData(153) += 2
            ElseIf value = False And PesVs2015 > 0 Then
                playerData(153) -= 2
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 0 (value 1) of byte 153, using the same chain as OneTouchPass.
    ''' </summary>
    Public Property B153_01() As Boolean
        Get
            'BUFFER:
            'byte_1407EC4F[4] = (byte_1407EC4F[4] % 128 % 64 % 32 % 16 % 8 % 4 % 2) % 2;
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/153/99
            'Remark: #032'154'54' 'Attack Reaction : FW: Velocity / MF : Attack = Travel Direction Defence : In Out
            'Just a note, This penelty ia for travel direction > 1, Only FW has value 0 and 1
            '  which 0 means left and 1 means right, So MF,DF are all bad for travel direction
            '#034'156'1' 'Unknow Vs2009
            Dim PesVs2009 As Integer = playerData(153) Mod 128
            Dim PesV2010 As Integer = PesVs2009 Mod 64
            Dim PesVs2011 As Integer = PesV2010 Mod 32
            Dim PesVs2012 As Integer = PesVs2011 Mod 16
            Dim PesVs2013 As Integer = PesVs2012 Mod 8
            Dim PesVs2014 As Integer = PesVs2013 Mod 4
            Dim PesVs2015 As Integer = PesVs2014 Mod 2

            If PesVs2015 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            'BUFFER:
            'byte_1407EC4F[4] = (byte_1407EC4F[4] % 128 % 64 % 32 % 16 % 8 % 4 % 2) % 2;
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/153/99
            'Remark: #032'154'54' 'Attack Reaction : FW: Velocity / MF : Attack = Travel Direction Defence : In Out
            'Just a note, This penelty ia for travel direction > 1, Only FW has value 0 and 1
            '  which 0 means left and 1 means right, So MF,DF are all bad for travel direction
            '#034'156'1' 'Unknow Vs2009
            Dim PesVs2009 As Integer = playerData(153) Mod 128
            Dim PesV2010 As Integer = PesVs2009 Mod 64
            Dim PesVs2011 As Integer = PesV2010 Mod 32
            Dim PesVs2012 As Integer = PesVs2011 Mod 16
            Dim PesVs2013 As Integer = PesVs2012 Mod 8
            Dim PesVs2014 As Integer = PesVs2013 Mod 4
            Dim PesVs2015 As Integer = PesVs2014 Mod 2

            If value = True And PesVs2015 < 1 Then
                playerData(153) += 1
            ElseIf value = False And PesVs2015 > 0 Then
                playerData(153) -= 1
            End If
        End Set
    End Property

#Region "B154"

    ''' <summary>
    ''' Bit 0 (value 1) of byte 154. P04 to P10 hold bits 0 to 6 of this byte, in that order.
    ''' </summary>
    Public Property P04() As Boolean
        Get
            'BUFFER:
            'byte_1407EC50[4] = (byte_1407EC50[4] % 128 % 64 % 32 % 16 % 8 % 4 % 2) % 2;
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/154/9A
            '#035'157'1' 'Tackle
            Dim PesVs2009 As Integer
            PesVs2009 = playerData(154) Mod 128
            Dim PesV2010 As Integer
            PesV2010 = PesVs2009 Mod 64
            Dim PesVs2011 As Integer
            PesVs2011 = PesV2010 Mod 32
            Dim PesVs2012 As Integer
            PesVs2012 = PesVs2011 Mod 16
            Dim PesVs2013 As Integer
            PesVs2013 = PesVs2012 Mod 8
            Dim PesVs2014 As Integer
            PesVs2014 = PesVs2013 Mod 4
            Dim PesVs2015 As Integer
            PesVs2015 = PesVs2014 Mod 2

            If PesVs2015 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/154/9A
            '#035'157'1' 'Tackle
            Dim PesVs2009 As Integer
            PesVs2009 = playerData(154) Mod 128
            Dim PesV2010 As Integer
            PesV2010 = PesVs2009 Mod 64
            Dim PesVs2011 As Integer
            PesVs2011 = PesV2010 Mod 32
            Dim PesVs2012 As Integer
            PesVs2012 = PesVs2011 Mod 16
            Dim PesVs2013 As Integer
            PesVs2013 = PesVs2012 Mod 8
            Dim PesVs2014 As Integer
            PesVs2014 = PesVs2013 Mod 4
            Dim PesVs2015 As Integer
            PesVs2015 = PesVs2014 Mod 2

            If value = True And PesVs2015 < 1 Then
                playerData(154) += 1
            ElseIf value = False And PesVs2015 > 0 Then
                playerData(154) -= 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 1 (value 2) of byte 154.
    ''' </summary>
    Public Property P05() As Boolean
        Get
            'BUFFER:
            'byte_1407EC50[4] = (byte_1407EC50[4] % 128 % 64 % 32 % 16 % 8 % 4 \ 2) % 2;
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/154/9A
            '#036'158'1' 'Stamina
            Dim PesVs2009 As Integer = playerData(154) Mod 128
            Dim PesV2010 As Integer = PesVs2009 Mod 64
            Dim PesVs2011 As Integer = PesV2010 Mod 32
            Dim PesVs2012 As Integer = PesVs2011 Mod 16
            Dim PesVs2013 As Integer = PesVs2012 Mod 8
            Dim PesVs2014 As Integer = PesVs2013 Mod 4
            Dim PesVs2015 As Integer = PesVs2014 \ 2

            If PesVs2015 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            'BUFFER:
            'byte_1407EC50[4] = (byte_1407EC50[4] % 128 % 64 % 32 % 16 % 8 % 4 \ 2) % 2;
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/154/9A
            '#036'158'1' 'Stamina
            Dim PesVs2009 As Integer = playerData(154) Mod 128
            Dim PesV2010 As Integer = PesVs2009 Mod 64
            Dim PesVs2011 As Integer = PesV2010 Mod 32
            Dim PesVs2012 As Integer = PesVs2011 Mod 16
            Dim PesVs2013 As Integer = PesVs2012 Mod 8
            Dim PesVs2014 As Integer = PesVs2013 Mod 4
            Dim PesVs2015 As Integer = PesVs2014 \ 2

            If value = True And PesVs2015 < 1 Then
                playerData(154) += 2
            ElseIf value = False And PesVs2015 > 0 Then
                playerData(154) -= 2
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 2 (value 4) of byte 154.
    ''' </summary>
    Public Property P06() As Boolean
        Get
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/154/9A
            '#037'159'1' 'Aggressiveness
            Dim PesVs2009 As Integer = playerData(154) Mod 128
            Dim PesV2010 As Integer = PesVs2009 Mod 64
            Dim PesVs2011 As Integer = PesV2010 Mod 32
            Dim PesVs2012 As Integer = PesVs2011 Mod 16
            Dim PesVs2013 As Integer = PesVs2012 Mod 8
            Dim PesVs2014 As Integer = PesVs2013 \ 4

            If PesVs2014 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/154/9A
            '#037'159'1' 'Aggressiveness
            Dim PesVs2009 As Integer = playerData(154) Mod 128
            Dim PesV2010 As Integer = PesVs2009 Mod 64
            Dim PesVs2011 As Integer = PesV2010 Mod 32
            Dim PesVs2012 As Integer = PesVs2011 Mod 16
            Dim PesVs2013 As Integer = PesVs2012 Mod 8
            Dim PesVs2014 As Integer = PesVs2013 \ 4

            If value = True And PesVs2014 < 1 Then
                playerData(154) += 4
            ElseIf value = False And PesVs2014 > 0 Then
                playerData(154) -= 4
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 3 (value 8) of byte 154.
    ''' </summary>
    Public Property P07() As Boolean
        Get
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/154/9A
            '#038'160'1' 'Condition / Fitness
            Dim PesVs2009 As Integer = playerData(154) Mod 128
            Dim PesV2010 As Integer = PesVs2009 Mod 64
            Dim PesVs2011 As Integer = PesV2010 Mod 32
            Dim PesVs2012 As Integer = PesVs2011 Mod 16
            Dim PesVs2013 As Integer = PesVs2012 \ 8

            If PesVs2013 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/154/9A
            '#038'160'1' 'Condition / Fitness
            Dim PesVs2009 As Integer = playerData(154) Mod 128
            Dim PesV2010 As Integer = PesVs2009 Mod 64
            Dim PesVs2011 As Integer = PesV2010 Mod 32
            Dim PesVs2012 As Integer = PesVs2011 Mod 16
            Dim PesVs2013 As Integer = PesVs2012 \ 8

            If value = True And PesVs2013 < 1 Then
                playerData(154) += 8
            ElseIf value = False And PesVs2013 > 0 Then
                playerData(154) -= 8
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 4 (value 16) of byte 154.
    ''' </summary>
    Public Property P08() As Boolean
        Get
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/154/9A
            '#039'161'1' 'Consistency
            Dim PesVs2009 As Integer = playerData(154) Mod 128
            Dim PesV2010 As Integer = PesVs2009 Mod 64
            Dim PesVs2011 As Integer = PesV2010 Mod 32
            Dim PesVs2012 As Integer = PesVs2011 \ 16

            If PesVs2012 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/154/9A
            '#039'161'1' 'Consistency
            Dim PesVs2009 As Integer = playerData(154) Mod 128
            Dim PesV2010 As Integer = PesVs2009 Mod 64
            Dim PesVs2011 As Integer = PesV2010 Mod 32
            Dim PesVs2012 As Integer = PesVs2011 \ 16

            If value = True And PesVs2012 < 1 Then
                playerData(154) += 16
            ElseIf value = False And PesVs2012 > 0 Then
                playerData(154) -= 16
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 5 (value 32) of byte 154.
    ''' </summary>
    Public Property P09() As Boolean
        Get
            'BUFFER:
            'byte_1407EC50[4] = (byte_1407EC50[4] % 128 % 64 \ 32) % 2;
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/154/9A
            '#040'162'1' 'Unknow Vs2009
            Dim PesVs2009 As Integer = playerData(154) Mod 128
            Dim PesV2010 As Integer = PesVs2009 Mod 64
            Dim PesVs2011 As Integer = PesV2010 \ 32

            If PesVs2011 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            'BUFFER:
            'byte_1407EC50[4] = (byte_1407EC50[4] % 128 % 64 \ 32) % 2;
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/154/9A
            '#040'162'1' 'Unknow Vs2009
            Dim PesVs2009 As Integer = playerData(154) Mod 128
            Dim PesV2010 As Integer = PesVs2009 Mod 64
            Dim PesVs2011 As Integer = PesV2010 \ 32

            If value = True And PesVs2011 < 1 Then
                playerData(154) += 32
            ElseIf value = False And PesVs2011 > 0 Then
                playerData(154) -= 32
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit 6 (value 64) of byte 154. The leading Mod 128 drops bit 7, so 192 gives 64 \ 64 = 1 and
    ''' reads true, while 128 gives 0 and reads false.
    ''' </summary>
    Public Property P10() As Boolean
        Get
            'BUFFER:
            'byte_1407EC50[4] = (byte_1407EC50[4] % 128 \ 64) % 2;
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/154/9A
            '#041'163'1' 'Unknow Vs2009
            Dim PesVs2009 As Integer = playerData(154) Mod 128
            Dim PesV2010 As Integer = PesVs2009 \ 64

            If PesV2010 > 0 Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            'BUFFER:
            'byte_1407EC50[4] = (byte_1407EC50[4] % 128 \ 64) % 2;
            'https://www.emuparadise.me/PES_2010_Hacking_Help/Player_Data/154/9A
            '#041'163'1' 'Unknow Vs2009
            Dim PesVs2009 As Integer = playerData(154) Mod 128
            Dim PesV2010 As Integer = PesVs2009 \ 64

            If value = True And PesV2010 < 1 Then
                playerData(154) += 64
            ElseIf value = False And PesV2010 > 0 Then
                playerData(154) -= 64
            End If
        End Set
    End Property

#End Region


End Class

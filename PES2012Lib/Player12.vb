''' <summary>
''' A 2012 player record is 228 bytes (Data_Players_Lenght_2012) like the 2011 and 2013 ones, whose
''' offsets agree, and 2012 lists the 2013 positions and playing styles, so Player12 takes Player13's
''' members as they are. 2012 still has the 2011 skills that it lists as H24 to H30 (S01 to S04 and
''' S07 to S09 in the 2011 list), partly on bits that 2013 reuses for its skills S19 to S21; these
''' are read here as Player11 reads those skills, at the same offsets.
''' </summary>
Public Class Player12
    Inherits PES2013Lib.Player13

#Region "Offset Value"
    Private H24_Offset As Integer = 139 '0x80
    Private H25_Offset As Integer = 141 '0x80
    Private H26_Offset As Integer = 143 '0x80
    Private H27_Offset As Integer = 134 '0x80
    Private H28_Offset As Integer = 150 '0x04
    Private H29_Offset As Integer = 150 '0x08
    Private H30_Offset As Integer = 150 '0x10
#End Region

#Region "Special abilities"
    ''' <summary>
    ''' H24 through H27 all use bit 7 of their own offset. They are independent only while those
    ''' offsets differ.
    ''' </summary>
    Public Property H24() As Boolean
        Get
            Return ((playerData(H24_Offset) \ 128))
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = playerData(H24_Offset) \ 128
            If value And current < 1 Then
                playerData(H24_Offset) += 128
            ElseIf Not value And current > 0 Then
                playerData(H24_Offset) -= 128
            End If
        End Set
    End Property
    Public Property H25() As Boolean
        Get
            ' &H80 here and 128 in the setter are the same value, so both test the top bit.
            Return playerData(H25_Offset) \ &H80
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = playerData(H25_Offset) \ 128
            If value And current < 1 Then
                playerData(H25_Offset) += &H80
            ElseIf Not value And current > 0 Then
                playerData(H25_Offset) -= &H80
            End If
        End Set
    End Property
    Public Property H26() As Boolean
        Get
            Return playerData(H26_Offset) \ &H80
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = playerData(H26_Offset) \ 128
            If value And current < 1 Then
                playerData(H26_Offset) += &H80
            ElseIf Not value And current > 0 Then
                playerData(H26_Offset) -= &H80
            End If
        End Set
    End Property
    Public Property H27() As Boolean
        Get
            Return playerData(H27_Offset) \ &H80
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = playerData(H27_Offset) \ 128
            If value And current < 1 Then
                playerData(H27_Offset) += &H80
            ElseIf Not value And current > 0 Then
                playerData(H27_Offset) -= &H80
            End If
        End Set
    End Property
    ''' <summary>
    ''' H28 to H30 are bits 2, 3 and 4 of the byte whose bits 5 to 7 hold H31 to H33.
    ''' </summary>
    Public Property H28() As Boolean
        Get
            Return (((playerData(H28_Offset) Mod &H80) Mod &H40) Mod &H20 Mod &H10 Mod &H8) \ &H4
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = (((playerData(H28_Offset) Mod 128) Mod 64) Mod 32 Mod 16 Mod 8) \ 4
            If value And current < 1 Then
                playerData(H28_Offset) += 4
            ElseIf Not value And current > 0 Then
                playerData(H28_Offset) -= 4
            End If
        End Set
    End Property
    Public Property H29() As Boolean
        Get
            Return (((playerData(H29_Offset) Mod &H80) Mod &H40) Mod &H20 Mod &H10) \ &H8
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = (((playerData(H29_Offset) Mod 128) Mod 64) Mod 32 Mod 16) \ 8
            If value And current < 1 Then
                playerData(H29_Offset) += 8
            ElseIf Not value And current > 0 Then
                playerData(H29_Offset) -= 8
            End If
        End Set
    End Property
    Public Property H30() As Boolean
        Get
            Return (((playerData(H30_Offset) Mod &H80) Mod &H40) Mod &H20) \ &H10
        End Get
        Set(ByVal value As Boolean)
            Dim current As Integer = (((playerData(H30_Offset) Mod 128) Mod 64) Mod 32) \ 16
            If value And current < 1 Then
                playerData(H30_Offset) += 16
            ElseIf Not value And current > 0 Then
                playerData(H30_Offset) -= 16
            End If
        End Set
    End Property

#End Region

End Class

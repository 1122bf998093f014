''' <summary>
''' Exposes a byte buffer as 32 integer slots, one byte per slot, so each NPl property reads or
''' writes a single byte of NumberData. A caller first supplies the buffer, through TeamByte or by
''' setting NumberData directly, and then works slot by slot. Edits go into that same array, so
''' whoever holds it sees them with no copy step. Each property touches only its own byte and
''' nothing checks the buffer length, so a buffer shorter than 32 bytes makes the higher slots
''' throw.
''' </summary>
Public Class Numbers13

#Region "zdt"
#Region "File Structure"
    ''' <summary>
    ''' Starts as an empty array, so any NPl access before a buffer is assigned throws
    ''' IndexOutOfRangeException. Byte k of this array backs NPl(k+1), and bytes from index 32 on
    ''' are never touched by this class.
    ''' </summary>
    Public NumberData As Byte() = {}

#End Region

#Region "Rosters (32) 128 bytes"
    ''' <summary>
    ''' Has no getter; callers read the buffer back through the public NumberData field.
    ''' </summary>
    Public WriteOnly Property TeamByte() As Byte()
        Set(ByVal value As Byte())
            ' Stores the caller's array reference rather than a copy, so every later NPl set
            ' changes the caller's own array, and a null value makes the next NPl access throw
            ' NullReferenceException.
            NumberData = value
        End Set
    End Property



    '1
    Public Property NPl1() As Integer
        Get
            ' The Byte widens to Integer, so the result is always 0 to 255; a stored byte &H0C
            ' reads as 12.
            NPl1 = NumberData(0)
        End Get
        Set(ByVal value As Integer)
            ' The Integer is narrowed to Byte on assignment; with VB's default overflow checking,
            ' a value below 0 or above 255 throws OverflowException and the byte keeps its old
            ' value.
            NumberData(0) = value
        End Set
    End Property
    '2
    Public Property NPl2() As Integer
        Get
            ' Same pattern as slot 1: the property number is always one more than the array index
            ' it uses.
            NPl2 = NumberData(1)
        End Get
        Set(ByVal value As Integer)
            NumberData(1) = value
        End Set
    End Property
    '3
    Public Property NPl3() As Integer
        Get
            NPl3 = NumberData(2)
        End Get
        Set(ByVal value As Integer)
            NumberData(2) = value
        End Set
    End Property
    '4
    Public Property NPl4() As Integer
        Get
            NPl4 = NumberData(3)
        End Get
        Set(ByVal value As Integer)
            NumberData(3) = value
        End Set
    End Property
    '5
    Public Property NPl5() As Integer
        Get
            NPl5 = NumberData(4)
        End Get
        Set(ByVal value As Integer)
            NumberData(4) = value
        End Set
    End Property
    '6
    Public Property NPl6() As Integer
        Get
            NPl6 = NumberData(5)
        End Get
        Set(ByVal value As Integer)
            NumberData(5) = value
        End Set
    End Property
    '7
    Public Property NPl7() As Integer
        Get
            NPl7 = NumberData(6)
        End Get
        Set(ByVal value As Integer)
            NumberData(6) = value
        End Set
    End Property
    '8
    Public Property NPl8() As Integer
        Get
            NPl8 = NumberData(7)
        End Get
        Set(ByVal value As Integer)
            NumberData(7) = value
        End Set
    End Property
    '9
    Public Property NPl9() As Integer
        Get
            NPl9 = NumberData(8)
        End Get
        Set(ByVal value As Integer)
            NumberData(8) = value
        End Set
    End Property
    '10
    Public Property NPl10() As Integer
        Get
            NPl10 = NumberData(9)
        End Get
        Set(ByVal value As Integer)
            NumberData(9) = value
        End Set
    End Property
    '11
    Public Property NPl11() As Integer
        Get
            NPl11 = NumberData(10)
        End Get
        Set(ByVal value As Integer)
            NumberData(10) = value
        End Set
    End Property
    '12
    Public Property NPl12() As Integer
        Get
            NPl12 = NumberData(11)
        End Get
        Set(ByVal value As Integer)
            NumberData(11) = value
        End Set
    End Property
    '13
    Public Property NPl13() As Integer
        Get
            NPl13 = NumberData(12)
        End Get
        Set(ByVal value As Integer)
            NumberData(12) = value
        End Set
    End Property
    '14
    Public Property NPl14() As Integer
        Get
            NPl14 = NumberData(13)
        End Get
        Set(ByVal value As Integer)
            NumberData(13) = value
        End Set
    End Property
    '15
    Public Property NPl15() As Integer
        Get
            NPl15 = NumberData(14)
        End Get
        Set(ByVal value As Integer)
            NumberData(14) = value
        End Set
    End Property
    '16
    Public Property NPl16() As Integer
        Get
            NPl16 = NumberData(15)
        End Get
        Set(ByVal value As Integer)
            NumberData(15) = value
        End Set
    End Property
    '17
    Public Property NPl17() As Integer
        Get
            ' Index 16 is the seventeenth byte; a buffer of 16 bytes or fewer makes this slot and
            ' every higher one throw IndexOutOfRangeException.
            NPl17 = NumberData(16)
        End Get
        Set(ByVal value As Integer)
            NumberData(16) = value
        End Set
    End Property
    '18
    Public Property NPl18() As Integer
        Get
            NPl18 = NumberData(17)
        End Get
        Set(ByVal value As Integer)
            NumberData(17) = value
        End Set
    End Property
    '19
    Public Property NPl19() As Integer
        Get
            NPl19 = NumberData(18)
        End Get
        Set(ByVal value As Integer)
            NumberData(18) = value
        End Set
    End Property
    '20
    Public Property NPl20() As Integer
        Get
            NPl20 = NumberData(19)
        End Get
        Set(ByVal value As Integer)
            ' Index 19 backs slot 20; assigning 20 here stores the byte &H14.
            NumberData(19) = value
        End Set
    End Property
    '21
    Public Property NPl21() As Integer
        Get
            NPl21 = NumberData(20)
        End Get
        Set(ByVal value As Integer)
            NumberData(20) = value
        End Set
    End Property
    '22
    Public Property NPl22() As Integer
        Get
            NPl22 = NumberData(21)
        End Get
        Set(ByVal value As Integer)
            NumberData(21) = value
        End Set
    End Property
    '23
    Public Property NPl23() As Integer
        Get
            NPl23 = NumberData(22)
        End Get
        Set(ByVal value As Integer)
            NumberData(22) = value
        End Set
    End Property
    '24
    Public Property NPl24() As Integer
        Get
            NPl24 = NumberData(23)
        End Get
        Set(ByVal value As Integer)
            NumberData(23) = value
        End Set
    End Property
    '25
    Public Property NPl25() As Integer
        Get
            NPl25 = NumberData(24)
        End Get
        Set(ByVal value As Integer)
            NumberData(24) = value
        End Set
    End Property
    '26
    Public Property NPl26() As Integer
        Get
            NPl26 = NumberData(25)
        End Get
        Set(ByVal value As Integer)
            NumberData(25) = value
        End Set
    End Property
    '27
    Public Property NPl27() As Integer
        Get
            NPl27 = NumberData(26)
        End Get
        Set(ByVal value As Integer)
            NumberData(26) = value
        End Set
    End Property
    '28
    Public Property NPl28() As Integer
        Get
            NPl28 = NumberData(27)
        End Get
        Set(ByVal value As Integer)
            NumberData(27) = value
        End Set
    End Property
    '29
    Public Property NPl29() As Integer
        Get
            NPl29 = NumberData(28)
        End Get
        Set(ByVal value As Integer)
            NumberData(28) = value
        End Set
    End Property
    '30
    Public Property NPl30() As Integer
        Get
            NPl30 = NumberData(29)
        End Get
        Set(ByVal value As Integer)
            NumberData(29) = value
        End Set
    End Property
    '31
    Public Property NPl31() As Integer
        Get
            NPl31 = NumberData(30)
        End Get
        Set(ByVal value As Integer)
            NumberData(30) = value
        End Set
    End Property
    '32
    Public Property NPl32() As Integer
        Get
            ' Last slot, index 31: the buffer needs at least 32 bytes for every property here to
            ' work, and any bytes beyond that are left untouched.
            NPl32 = NumberData(31)
        End Get
        Set(ByVal value As Integer)
            ' Writes only byte 31; like the other setters, it neither reads nor changes
            ' neighbouring bytes, so slots can be set in any order.
            NumberData(31) = value
        End Set
    End Property


#End Region
#End Region

End Class

''' <summary>
''' Shirt numbers for 32 slots, one byte each. NPl n is byte n - 1, so NumberData needs at least 32
''' bytes.
''' </summary>
Public Class Numbers10
    ''' <summary>
    ''' Public, so callers can read or replace the whole array directly. TeamByte assigns this same
    ''' field, and each NPl property indexes it with no length check of its own.
    ''' </summary>
    Public NumberData() As Byte

    ''' <summary>
    ''' ReDim with upper bound -1 makes a zero-length array rather than Nothing. An early NPl access
    ''' therefore fails with an index-out-of-range error, not a null reference.
    ''' </summary>
    Public Sub New()
        ' Empty until TeamByte assigns the team's bytes. Any NPl access before then fails.
        ReDim NumberData(-1)
    End Sub

#Region " Properties "

    ''' <summary>
    ''' This keeps the caller's array itself, so NPl setters write into it directly.
    ''' </summary>
    Public WriteOnly Property TeamByte() As Byte()
        Set(ByVal value As Byte())
            ' No length or null check is made here. A short array is accepted and fails only when
            ' an NPl property reaches past its end. Passing Nothing makes every NPl access throw.
            Me.NumberData = value
        End Set
    End Property
    ''' <summary>
    ''' Each NPl property reads or writes exactly one byte, so the slots are independent. Setting
    ''' one never alters its neighbours or any byte past index 31 in a longer array.
    ''' </summary>
    Public Property NPl1() As Integer
        Get
            ' Read as an unsigned byte, so the result is 0..255.
            Return NumberData(0)
        End Get
        Set(ByVal Value As Integer)
            ' The Integer is narrowed to a Byte. Values outside 0..255 fail the conversion instead
            ' of wrapping.
            Me.NumberData(0) = Value
        End Set
    End Property
    Public Property NPl2() As Integer
        Get
            ' A 2-byte array is the shortest that lets NPl2 work; NPl3 and later still throw on
            ' it.
            Return NumberData(1)
        End Get
        Set(ByVal Value As Integer)
            ' Writing 7 stores the byte 7 at index 1, and reading NPl2 back returns 7 as an
            ' Integer.
            Me.NumberData(1) = Value
        End Set
    End Property
    Public Property NPl3() As Integer
        Get
            Return NumberData(2)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(2) = Value
        End Set
    End Property
    Public Property NPl4() As Integer
        Get
            Return NumberData(3)
        End Get
        Set(ByVal Value As Integer)
            ' If the narrowing throws, index 3 keeps its old value, because the assignment never
            ' happens.
            Me.NumberData(3) = Value
        End Set
    End Property
    Public Property NPl5() As Integer
        Get
            Return NumberData(4)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(4) = Value
        End Set
    End Property
    Public Property NPl6() As Integer
        Get
            Return NumberData(5)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(5) = Value
        End Set
    End Property
    Public Property NPl7() As Integer
        Get
            Return NumberData(6)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(6) = Value
        End Set
    End Property
    Public Property NPl8() As Integer
        Get
            Return NumberData(7)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(7) = Value
        End Set
    End Property
    Public Property NPl9() As Integer
        Get
            Return NumberData(8)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(8) = Value
        End Set
    End Property
    Public Property NPl10() As Integer
        Get
            ' NPl10 reads index 9. Since TeamByte shares the caller's array, this value changes if
            ' the caller edits that byte, even with no setter call here.
            Return NumberData(9)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(9) = Value
        End Set
    End Property
    Public Property NPl11() As Integer
        Get
            Return NumberData(10)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(10) = Value
        End Set
    End Property
    Public Property NPl12() As Integer
        Get
            Return NumberData(11)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(11) = Value
        End Set
    End Property
    Public Property NPl13() As Integer
        Get
            Return NumberData(12)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(12) = Value
        End Set
    End Property
    Public Property NPl14() As Integer
        Get
            Return NumberData(13)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(13) = Value
        End Set
    End Property
    Public Property NPl15() As Integer
        Get
            Return NumberData(14)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(14) = Value
        End Set
    End Property
    Public Property NPl16() As Integer
        Get
            Return NumberData(15)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(15) = Value
        End Set
    End Property
    Public Property NPl17() As Integer
        Get
            Return NumberData(16)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(16) = Value
        End Set
    End Property
    Public Property NPl18() As Integer
        Get
            ' NPl18 maps to index 17, keeping the rule that the index is the slot number minus
            ' one.
            Return NumberData(17)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(17) = Value
        End Set
    End Property
    Public Property NPl19() As Integer
        Get
            Return NumberData(18)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(18) = Value
        End Set
    End Property
    Public Property NPl20() As Integer
        Get
            Return NumberData(19)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(19) = Value
        End Set
    End Property
    Public Property NPl21() As Integer
        Get
            Return NumberData(20)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(20) = Value
        End Set
    End Property
    Public Property NPl22() As Integer
        Get
            Return NumberData(21)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(21) = Value
        End Set
    End Property
    Public Property NPl23() As Integer
        Get
            Return NumberData(22)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(22) = Value
        End Set
    End Property
    Public Property NPl24() As Integer
        Get
            ' A byte set through NPl24 is visible at index 23 of the array the caller passed to
            ' TeamByte.
            Return NumberData(23)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(23) = Value
        End Set
    End Property
    Public Property NPl25() As Integer
        Get
            Return NumberData(24)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(24) = Value
        End Set
    End Property
    Public Property NPl26() As Integer
        Get
            Return NumberData(25)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(25) = Value
        End Set
    End Property
    Public Property NPl27() As Integer
        Get
            Return NumberData(26)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(26) = Value
        End Set
    End Property
    Public Property NPl28() As Integer
        Get
            Return NumberData(27)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(27) = Value
        End Set
    End Property
    Public Property NPl29() As Integer
        Get
            ' NPl29 needs an array of at least 29 bytes; shorter arrays throw here and at every
            ' later slot.
            Return NumberData(28)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(28) = Value
        End Set
    End Property
    Public Property NPl30() As Integer
        Get
            Return NumberData(29)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(29) = Value
        End Set
    End Property
    Public Property NPl31() As Integer
        Get
            Return NumberData(30)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(30) = Value
        End Set
    End Property
    Public Property NPl32() As Integer
        Get
            ' A 31-byte array serves NPl1 through NPl31 but throws here, so NPl32 is the first to
            ' expose an array one byte too short.
            Return NumberData(31)
        End Get
        Set(ByVal Value As Integer)
            ' This is the last slot, at index 31.
            Me.NumberData(31) = Value
        End Set
    End Property

#End Region

End Class

''' <summary>
''' Shirt numbers for 32 slots, one byte each, with slot n at index n-1. The block needs at least 32
''' bytes, and NumberData starts empty, so every property throws until a block is assigned.
''' </summary>
Public Class Numbers11

    ''' <summary>
    ''' Public and replaceable, so setting this field directly has the same effect as TeamByte.
    ''' Every NPl property indexes whatever array the field holds at the moment of the call.
    ''' </summary>
    Public NumberData() As Byte = New Byte() {}


    ''' <summary>
    ''' Keeps a reference to the caller's array, not a copy. Writes through the NPl properties
    ''' change that array directly.
    ''' </summary>
    Public WriteOnly Property TeamByte As Byte()
        Set(ByVal Value As Byte())
            ' There is no length check here. A 20-byte array is accepted, after which NPl1 to
            ' NPl20 work and NPl21 onward throw IndexOutOfRangeException. Passing Nothing makes
            ' every slot property throw NullReferenceException instead. Bytes past index 31 of a
            ' longer array are never read or written by this class.
            NumberData = Value
        End Set
    End Property

    ''' <summary>
    ''' Each getter and setter pair must name the same index, because only the literal in both
    ''' bodies ties a property to its slot. If the two differed, a number written to one slot would
    ''' read back from another.
    ''' </summary>
    Public Property NPl1() As Integer
        Get
            ' One unsigned byte, so the value read is always 0..255.
            Return Me.NumberData(0)
        End Get
        Set(ByVal Value As Integer)
            ' The Integer is narrowed to Byte on store. A value outside 0..255 fails the
            ' conversion, and the byte keeps its old value.
            Me.NumberData(0) = Value
        End Set
    End Property

    Public Property NPl2() As Integer
        Get

            ' Setting NPl2 to 10 stores byte 10 at index 1. The array is shared with whoever
            ' passed it to TeamByte, so that caller sees the change without any copy back.
            Return Me.NumberData(1)
        End Get
        Set(ByVal Value As Integer)
            ' Only index 1 is written, so changing one slot never disturbs its neighbours in the
            ' block.
            Me.NumberData(1) = Value
        End Set
    End Property

    Public Property NPl3() As Integer
        Get
            Return Me.NumberData(2)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(2) = Value
        End Set
    End Property

    Public Property NPl4() As Integer
        Get
            Return Me.NumberData(3)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(3) = Value
        End Set
    End Property

    Public Property NPl5() As Integer
        Get
            Return Me.NumberData(4)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(4) = Value
        End Set
    End Property

    Public Property NPl6() As Integer
        Get
            Return Me.NumberData(5)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(5) = Value
        End Set
    End Property

    Public Property NPl7() As Integer
        Get
            Return Me.NumberData(6)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(6) = Value
        End Set
    End Property

    Public Property NPl8() As Integer
        Get
            Return Me.NumberData(7)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(7) = Value
        End Set
    End Property

    Public Property NPl9() As Integer
        Get

            ' Slot 9 is at index 8; the index is always one below the slot number.
            Return Me.NumberData(8)
        End Get
        Set(ByVal Value As Integer)
            ' Slot 9 writes index 8. A block of exactly 8 bytes throws here while NPl1 to NPl8
            ' still work.
            Me.NumberData(8) = Value
        End Set
    End Property

    Public Property NPl10() As Integer
        Get

            Return Me.NumberData(9)
        End Get
        Set(ByVal Value As Integer)
            ' Slots are independent: writing 9 to NPl10 and then reading NPl11 still returns
            ' whatever byte was already at index 10.
            Me.NumberData(9) = Value
        End Set
    End Property

    Public Property NPl11() As Integer
        Get

            Return Me.NumberData(10)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(10) = Value
        End Set
    End Property

    Public Property NPl12() As Integer
        Get

            Return Me.NumberData(11)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(11) = Value
        End Set
    End Property

    Public Property NPl13() As Integer
        Get

            Return Me.NumberData(12)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(12) = Value
        End Set
    End Property

    Public Property NPl14() As Integer
        Get

            Return Me.NumberData(13)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(13) = Value
        End Set
    End Property

    Public Property NPl15() As Integer
        Get

            Return Me.NumberData(14)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(14) = Value
        End Set
    End Property

    Public Property NPl16() As Integer
        Get

            ' NPl16 uses index 15, the last byte of the first half. Slots 1 to 16 fit exactly in
            ' the first 16 bytes.
            Return Me.NumberData(15)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(15) = Value
        End Set
    End Property

    Public Property NPl17() As Integer
        Get

            ' Slot 17 is at index 16, the start of the second half of the block.
            Return Me.NumberData(16)
        End Get
        Set(ByVal Value As Integer)
            ' Index 16 is the seventeenth byte, so a 16-byte block serves NPl1 to NPl16 and fails
            ' from this slot on.
            Me.NumberData(16) = Value
        End Set
    End Property

    Public Property NPl18() As Integer
        Get

            Return Me.NumberData(17)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(17) = Value
        End Set
    End Property

    Public Property NPl19() As Integer
        Get

            Return Me.NumberData(18)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(18) = Value
        End Set
    End Property

    Public Property NPl20() As Integer
        Get

            Return Me.NumberData(19)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(19) = Value
        End Set
    End Property

    Public Property NPl21() As Integer
        Get

            Return Me.NumberData(20)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(20) = Value
        End Set
    End Property

    Public Property NPl22() As Integer
        Get

            Return Me.NumberData(21)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(21) = Value
        End Set
    End Property

    Public Property NPl23() As Integer
        Get

            Return Me.NumberData(22)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(22) = Value
        End Set
    End Property

    Public Property NPl24() As Integer
        Get

            Return Me.NumberData(23)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(23) = Value
        End Set
    End Property

    Public Property NPl25() As Integer
        Get

            ' Slot 25 is at index 24.
            Return Me.NumberData(24)
        End Get
        Set(ByVal Value As Integer)
            ' This is the 25th byte of the block. With a 24-byte block, this write fails before
            ' anything is stored.
            Me.NumberData(24) = Value
        End Set
    End Property


    Public Property NPl26() As Integer
        Get

            Return Me.NumberData(25)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(25) = Value
        End Set
    End Property

    Public Property NPl27() As Integer
        Get

            Return Me.NumberData(26)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(26) = Value
        End Set
    End Property

    Public Property NPl28() As Integer
        Get

            Return Me.NumberData(27)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(27) = Value
        End Set
    End Property

    Public Property NPl29() As Integer
        Get

            Return Me.NumberData(28)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(28) = Value
        End Set
    End Property

    Public Property NPl30() As Integer
        Get

            Return Me.NumberData(29)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(29) = Value
        End Set
    End Property

    Public Property NPl31() As Integer
        Get

            ' Reads index 30 with no check that the slot was ever written, so it returns whatever
            ' byte the block already holds.
            Return Me.NumberData(30)
        End Get
        Set(ByVal Value As Integer)
            Me.NumberData(30) = Value
        End Set
    End Property

    Public Property NPl32() As Integer
        Get

            ' Last slot, index 31. A block shorter than 32 bytes throws here even when the earlier
            ' slots work.
            Return Me.NumberData(31)
        End Get
        Set(ByVal Value As Integer)
            ' Index 31 is the final write target. A block of exactly 32 bytes is fully covered by
            ' NPl1 to NPl32, with no spare byte read or written.
            Me.NumberData(31) = Value
        End Set
    End Property

End Class

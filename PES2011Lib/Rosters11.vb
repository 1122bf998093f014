Imports System.Text

''' <summary>
''' Thirty-two slots, each a 4-byte signed integer. Slot n starts at byte (n-1)*4, so Pl32 ends at
''' byte 127 and the block needs at least 128 bytes. RosterData starts empty, so every slot property
''' throws until a block is assigned.
''' </summary>
Public Class Rosters11
    ''' <summary>
    ''' Public and replaceable, so code may set it directly as well as through TeamByte. All Pl
    ''' properties read and write whatever array the field holds at the time of the call. Slots
    ''' never overlap, because each offset is a multiple of four and each access spans exactly four
    ''' bytes.
    ''' </summary>
    Public RosterData() As Byte = New Byte() {}

    ''' <summary>
    ''' Keeps the caller's array itself, not a copy. Every Pl setter writes straight into the
    ''' caller's buffer, and later changes made by the caller show up here.
    ''' </summary>
    Public WriteOnly Property TeamByte As Byte()
        Set(ByVal Value As Byte())
            ' There is no length check here. A 100-byte array is accepted, after which Pl1 to Pl25
            ' work (Pl25 reads bytes 96-99) and Pl26 at byte 100 throws. Assigning Nothing makes
            ' every slot property throw instead.
            RosterData = Value
        End Set
    End Property

    ''' <summary>
    ''' Read as signed, so any Integer the setter stores reads back unchanged, negative values
    ''' included.
    ''' </summary>
    Public Property Pl1() As Integer
        Get

            ' ToInt32 reads bytes 0 to 3 as one value in machine byte order. On a little-endian
            ' machine, the stored bytes 2C 01 00 00 give 300.
            Return BitConverter.ToInt32(Me.RosterData, 0)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            ' GetBytes and ToInt32 use the same machine byte order, so a value written here reads
            ' back as the same number.
            b = BitConverter.GetBytes(Value)
            ' Exactly four bytes are copied, so the slot starting at byte 4 is never touched.
            Buffer.BlockCopy(b, 0, Me.RosterData, 0, 4)
        End Set
    End Property

    ''' <summary>
    ''' Every Pl property repeats this pattern with only the offset changed, (n-1)*4 for slot n. A
    ''' slot 33 would need offset 128 and a block of at least 132 bytes.
    ''' </summary>
    Public Property Pl2() As Integer
        Get

            ' Slot 2 begins at (2-1)*4 = 4; each later slot is four bytes further on.
            Return BitConverter.ToInt32(Me.RosterData, 4)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            ' GetBytes on an Integer returns a four-byte array, so b holds exactly the four bytes
            ' that BlockCopy then copies.
            b = BitConverter.GetBytes(Value)
            ' BlockCopy offsets and counts are in bytes here because both arrays are Byte. A block
            ' shorter than 8 bytes makes this write throw ArgumentException.
            Buffer.BlockCopy(b, 0, Me.RosterData, 4, 4)
        End Set
    End Property

    Public Property Pl3() As Integer
        Get

            ' Slot 3 spans bytes 8-11. The getter reads the block as it stands, with no check that
            ' the slot was ever written.
            Return BitConverter.ToInt32(Me.RosterData, 8)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 8, 4)
        End Set
    End Property

    Public Property Pl4() As Integer
        Get
            ' Offset 12 = (4-1)*4. Getter and setter must name the same offset, since nothing else
            ' binds a property to its slot. A mismatch would make a written value read back from
            ' another slot.
            Return BitConverter.ToInt32(Me.RosterData, 12)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 12, 4)
        End Set
    End Property

    Public Property Pl5() As Integer
        Get
            ' Pl5 reads bytes 16-19. With a block of 18 bytes, ToInt32 throws ArgumentException
            ' because fewer than four bytes remain from the start index.
            Return BitConverter.ToInt32(Me.RosterData, 16)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            ' Setting Pl5 to -1 writes FF FF FF FF at bytes 16-19, and the getter gives -1 back.
            Buffer.BlockCopy(b, 0, Me.RosterData, 16, 4)
        End Set
    End Property

    Public Property Pl6() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 20)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 20, 4)
        End Set
    End Property

    Public Property Pl7() As Integer
        Get

            Return BitConverter.ToInt32(Me.RosterData, 24)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            ' Pl7 covers bytes 24-27, so writing it leaves Pl6 (20-23) and Pl8 (28-31) unchanged.
            Buffer.BlockCopy(b, 0, Me.RosterData, 24, 4)
        End Set
    End Property

    Public Property Pl8() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 28)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 28, 4)
        End Set
    End Property

    Public Property Pl9() As Integer
        Get
            ' Slot 9 begins at (9-1)*4 = 32.
            Return BitConverter.ToInt32(Me.RosterData, 32)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            ' RosterData is the caller's array, so this write is visible at once to the code that
            ' passed it to TeamByte, with no copy back needed.
            Buffer.BlockCopy(b, 0, Me.RosterData, 32, 4)
        End Set
    End Property

    Public Property Pl10() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 36)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 36, 4)
        End Set
    End Property

    Public Property Pl11() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 40)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            ' This slot starts at byte 40. A 40-byte block serves Pl1 to Pl10 and throws from this
            ' slot on.
            Buffer.BlockCopy(b, 0, Me.RosterData, 40, 4)
        End Set
    End Property

    Public Property Pl12() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 44)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 44, 4)
        End Set
    End Property

    Public Property Pl13() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 48)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 48, 4)
        End Set
    End Property

    Public Property Pl14() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 52)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 52, 4)
        End Set
    End Property

    Public Property Pl15() As Integer
        Get
            ' With an empty block, as the field starts, ToInt32 throws ArgumentOutOfRangeException
            ' here because start index 56 is not inside the array.
            Return BitConverter.ToInt32(Me.RosterData, 56)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 56, 4)
        End Set
    End Property

    Public Property Pl16() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 60)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            ' Pl16 ends at byte 63, closing the first half of the block. Pl17 starts the second
            ' half at 64.
            Buffer.BlockCopy(b, 0, Me.RosterData, 60, 4)
        End Set
    End Property

    Public Property Pl17() As Integer
        Get
            ' Slot 17 begins at (17-1)*4 = 64, the middle of the 128-byte block.
            Return BitConverter.ToInt32(Me.RosterData, 64)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            ' A 64-byte block holds exactly slots 1 to 16, so this write needs at least 68 bytes.
            Buffer.BlockCopy(b, 0, Me.RosterData, 64, 4)
        End Set
    End Property

    Public Property Pl18() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 68)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 68, 4)
        End Set
    End Property

    Public Property Pl19() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 72)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 72, 4)
        End Set
    End Property

    Public Property Pl20() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 76)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            ' Setting Pl20 to 1000 writes E8 03 00 00 at bytes 76-79 on a little-endian machine.
            Buffer.BlockCopy(b, 0, Me.RosterData, 76, 4)
        End Set
    End Property

    Public Property Pl21() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 80)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 80, 4)
        End Set
    End Property

    Public Property Pl22() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 84)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 84, 4)
        End Set
    End Property

    Public Property Pl23() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 88)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 88, 4)
        End Set
    End Property

    Public Property Pl24() As Integer
        Get
            ' Slot 24 spans bytes 92-95, ending exactly three-quarters of the way through the
            ' 128-byte layout.
            Return BitConverter.ToInt32(Me.RosterData, 92)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 92, 4)
        End Set
    End Property

    Public Property Pl25() As Integer
        Get
            ' Slot 25 begins at (25-1)*4 = 96.
            Return BitConverter.ToInt32(Me.RosterData, 96)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            ' Slot 25 ends at byte 99, so in a 100-byte block this is the last slot that can be
            ' written.
            Buffer.BlockCopy(b, 0, Me.RosterData, 96, 4)
        End Set
    End Property

    Public Property Pl26() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 100)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 100, 4)
        End Set
    End Property

    Public Property Pl27() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 104)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 104, 4)
        End Set
    End Property

    Public Property Pl28() As Integer
        Get
            ' Pl28 reads bytes 108-111. Integer.MinValue stored here reads back as
            ' Integer.MinValue, since neither side changes sign or range.
            Return BitConverter.ToInt32(Me.RosterData, 108)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 108, 4)
        End Set
    End Property

    Public Property Pl29() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 112)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 112, 4)
        End Set
    End Property

    Public Property Pl30() As Integer
        Get
            ' Reads bytes 116-119. The result depends only on those four bytes, whatever Pl29 or
            ' Pl31 hold.
            Return BitConverter.ToInt32(Me.RosterData, 116)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 116, 4)
        End Set
    End Property

    Public Property Pl31() As Integer
        Get
            ' Bytes 120-123. A block of 124 bytes still serves this slot but not Pl32.
            Return BitConverter.ToInt32(Me.RosterData, 120)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 120, 4)
        End Set
    End Property

    Public Property Pl32() As Integer
        Get
            ' Last slot, bytes 124-127. A block shorter than 128 bytes makes this property throw
            ' even when the earlier slots work.
            Return BitConverter.ToInt32(Me.RosterData, 124)
        End Get
        Set(ByVal Value As Integer)
            Dim b() As Byte = New Byte(3) {}
            b = BitConverter.GetBytes(Value)
            ' Writes up to byte 127; nothing past the 128-byte layout is changed.
            Buffer.BlockCopy(b, 0, Me.RosterData, 124, 4)
        End Set
    End Property

End Class

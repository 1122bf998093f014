''' <summary>
''' A roster of 32 entries, each a signed 32-bit Integer. Entry n sits at byte (n - 1) * 4, so
''' RosterData needs at least 128 bytes.
''' </summary>
Public Class Rosters10
    ''' <summary>
    ''' Public, so it can be read or replaced as a whole. TeamByte assigns this same field, and each
    ''' Pl property reads or writes it in place, four bytes at a time.
    ''' </summary>
    Public RosterData() As Byte

    ''' <summary>
    ''' ReDim with upper bound -1 gives a zero-length array, not Nothing. The first Pl access then
    ''' fails with an argument error from BitConverter or Buffer rather than a null reference.
    ''' </summary>
    Public Sub New()
        ' Starts as an empty array. Every Pl property fails until TeamByte or RosterData supplies
        ' the team's bytes.
        ReDim RosterData(-1)
    End Sub

#Region " Properties "
    ''' <summary>
    ''' This stores the caller's array itself, not a copy, so Pl setters also change the caller's
    ''' bytes.
    ''' </summary>
    Public WriteOnly Property TeamByte() As Byte()
        Set(ByVal value As Byte())
            ' No length check is made here. An array shorter than 128 bytes is accepted, and each
            ' Pl property whose four bytes run past its end throws on access. Passing Nothing
            ' makes every Pl access throw.
            Me.RosterData = value
        End Set
    End Property

    ''' <summary>
    ''' Entry 1 covers bytes 0..3, read in the byte order BitConverter uses on the platform.
    ''' </summary>
    Public Property Pl1() As Integer
        Get
            ' ToInt32 combines bytes 0..3 into one signed value. With little-endian order, bytes
            ' 2C 01 00 00 give 300, and FF FF FF FF gives -1.
            Return BitConverter.ToInt32(Me.RosterData, 0)
        End Get
        Set(ByVal Value As Integer)
            ' The setter builds the value's four bytes first and then copies them in one block, so
            ' entry 1 changes as a whole.
            Dim b(3) As Byte
            ' GetBytes returns four bytes and all four are copied, so negative values round-trip
            ' unchanged.
            b = BitConverter.GetBytes(Value)
            ' BlockCopy checks that offset plus count fits before copying. On a too-short array it
            ' throws, and RosterData is left unchanged.
            Buffer.BlockCopy(b, 0, Me.RosterData, 0, 4)
        End Set
    End Property
    Public Property Pl2() As Integer
        Get
            ' Pl2 starts at offset 4, right after Pl1's four bytes. Entries do not overlap, so
            ' writing one never changes another.
            Return BitConverter.ToInt32(Me.RosterData, 4)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            ' Setting Pl2 to 300 on a little-endian platform makes GetBytes return 2C 01 00 00,
            ' which land in bytes 4..7.
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 4, 4)
        End Set
    End Property
    Public Property Pl3() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 8)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            ' Pl3 covers bytes 8..11, so a 12-byte array is the shortest that lets Pl1 to Pl3 all
            ' work.
            Buffer.BlockCopy(b, 0, Me.RosterData, 8, 4)
        End Set
    End Property
    Public Property Pl4() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 12)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 12, 4)
        End Set
    End Property
    Public Property Pl5() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 16)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 16, 4)
        End Set
    End Property
    Public Property Pl6() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 20)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            ' Setting -1 writes FF FF FF FF at bytes 20..23. Reading Pl6 then returns -1 again,
            ' because the getter reads the bytes as signed.
            Buffer.BlockCopy(b, 0, Me.RosterData, 20, 4)
        End Set
    End Property
    Public Property Pl7() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 24)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 24, 4)
        End Set
    End Property
    Public Property Pl8() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 28)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 28, 4)
        End Set
    End Property
    Public Property Pl9() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 32)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 32, 4)
        End Set
    End Property
    Public Property Pl10() As Integer
        Get
            ' Pl10 reads at offset 36, that is (10 - 1) * 4. Each entry starts at four times its
            ' zero-based index.
            Return BitConverter.ToInt32(Me.RosterData, 36)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 36, 4)
        End Set
    End Property
    Public Property Pl11() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 40)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 40, 4)
        End Set
    End Property
    Public Property Pl12() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 44)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 44, 4)
        End Set
    End Property
    Public Property Pl13() As Integer
        Get
            ' Reading an entry that was never set returns whatever four bytes the caller's array
            ' already holds there, since the class initialises nothing.
            Return BitConverter.ToInt32(Me.RosterData, 48)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 48, 4)
        End Set
    End Property
    Public Property Pl14() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 52)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 52, 4)
        End Set
    End Property
    Public Property Pl15() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 56)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 56, 4)
        End Set
    End Property
    Public Property Pl16() As Integer
        Get
            ' Pl16 is the last entry of the first 64 bytes, at offsets 60..63.
            Return BitConverter.ToInt32(Me.RosterData, 60)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 60, 4)
        End Set
    End Property
    ''' <summary>
    ''' Pl17 starts the second half of the table at byte 64. Offsets keep stepping by 4 per entry.
    ''' </summary>
    Public Property Pl17() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 64)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 64, 4)
        End Set
    End Property
    Public Property Pl18() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 68)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            ' Setting Pl18 changes bytes 68..71 of the caller's array, because TeamByte keeps that
            ' array rather than a copy.
            Buffer.BlockCopy(b, 0, Me.RosterData, 68, 4)
        End Set
    End Property
    Public Property Pl19() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 72)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 72, 4)
        End Set
    End Property
    Public Property Pl20() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 76)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 76, 4)
        End Set
    End Property
    Public Property Pl21() As Integer
        Get
            ' Pl21 reads bytes 80..83, so an array of 83 bytes or fewer throws here.
            Return BitConverter.ToInt32(Me.RosterData, 80)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 80, 4)
        End Set
    End Property
    Public Property Pl22() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 84)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 84, 4)
        End Set
    End Property
    Public Property Pl23() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 88)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 88, 4)
        End Set
    End Property
    Public Property Pl24() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 92)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 92, 4)
        End Set
    End Property
    Public Property Pl25() As Integer
        Get
            ' Pl25 uses bytes 96..99. Because each setter copies exactly four bytes, no write
            ' spills into the next entry.
            Return BitConverter.ToInt32(Me.RosterData, 96)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 96, 4)
        End Set
    End Property
    Public Property Pl26() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 100)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 100, 4)
        End Set
    End Property
    Public Property Pl27() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 104)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 104, 4)
        End Set
    End Property
    Public Property Pl28() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 108)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 108, 4)
        End Set
    End Property
    Public Property Pl29() As Integer
        Get
            ' Pl29 reads offset 112, which is (29 - 1) * 4.
            Return BitConverter.ToInt32(Me.RosterData, 112)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 112, 4)
        End Set
    End Property
    Public Property Pl30() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 116)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            ' Pl30 writes bytes 116..119. On a 118-byte array it throws with nothing written,
            ' while Pl1 to Pl29 still work.
            Buffer.BlockCopy(b, 0, Me.RosterData, 116, 4)
        End Set
    End Property
    Public Property Pl31() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 120)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            Buffer.BlockCopy(b, 0, Me.RosterData, 120, 4)
        End Set
    End Property
    ''' <summary>
    ''' This is the last entry, at bytes 124..127. An array shorter than 128 bytes fails here first.
    ''' </summary>
    Public Property Pl32() As Integer
        Get
            Return BitConverter.ToInt32(Me.RosterData, 124)
        End Get
        Set(ByVal Value As Integer)
            Dim b(3) As Byte
            b = BitConverter.GetBytes(Value)
            ' After this copy, bytes 124..127 hold the value. No Pl setter writes past byte 127,
            ' so anything beyond it in a longer array is left untouched.
            Buffer.BlockCopy(b, 0, Me.RosterData, 124, 4)
        End Set
    End Property

#End Region

End Class

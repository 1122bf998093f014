''' <summary>
''' Holds thirty-two player IDs, each an unsigned 32-bit value. PlN sits at byte offset (N - 1) * 4,
''' so together they fill 128 bytes.
''' </summary>
Public Class Rosters13

#Region "zdt"
#Region "File Structure"
    ''' <summary>
    ''' Empty until TeamByte is set. Reading or writing any slot before that throws.
    ''' </summary>
    Public RosterData As Byte() = {}

#End Region

#Region "Rosters (32) 128 bytes"
    ''' <summary>
    ''' There is no getter, so callers read the bytes back through RosterData itself. The array's
    ''' length is not checked. If it is shorter than 128 bytes, only the slots whose four bytes run
    ''' past its end throw when used: with a 64-byte array, Pl1 through Pl16 work and Pl17 onward
    ''' throw. A Nothing value makes every slot access throw, and bytes past offset 127 in a longer
    ''' array are never touched by any slot.
    ''' </summary>
    Public WriteOnly Property TeamByte() As Byte()
        Set(ByVal value As Byte())
            ' Stores the caller's array itself, not a copy, so slot writes show up in that array
            ' at once.
            RosterData = value
        End Set
    End Property

    ''' <summary>
    ''' Slot 1 covers bytes 0-3. Getter and setter use the same BitConverter byte order, so a value
    ''' written here reads back unchanged on the same machine. For example, setting 258 (hex 102) on
    ''' a little-endian machine stores 02 01 00 00 at offsets 0-3, and the getter rebuilds 2 + 1 *
    ''' 256 = 258.
    ''' </summary>
    Public Property Pl1() As UInt32
        Get
            ' Byte order follows BitConverter, which puts the low byte first on little-endian
            ' machines.
            Return BitConverter.ToUInt32(RosterData, 0)
        End Get
        Set(ByVal value As UInt32)
            Dim m As Byte() = New Byte(3) {}
            ' GetBytes of a UInt32 always returns four bytes, which matches the copy length below.
            m = BitConverter.GetBytes(value)
            ' Copies exactly four bytes, so neighbouring slots are left untouched. Any UInt32
            ' fits, so no overflow is possible.
            System.Buffer.BlockCopy(m, 0, RosterData, 0, 4)
        End Set
    End Property


    Public Property Pl2() As UInt32
        Get
            ' Slot 2 starts at offset 4, which is (2 - 1) * 4.
            Return BitConverter.ToUInt32(RosterData, 4)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            ' GetBytes returns a fresh four-byte array in the machine's byte order, and all four
            ' of its bytes are copied into the roster.
            m = BitConverter.GetBytes(value)
            ' Only bytes 4-7 are written, so slot 1 (bytes 0-3) and slot 3 (bytes 8-11) keep their
            ' values.
            System.Buffer.BlockCopy(m, 0, RosterData, 4, 4)
        End Set
    End Property
    Public Property Pl3() As UInt32
        Get
            ' Slot 3 starts at offset 8, which is (3 - 1) * 4.
            Return BitConverter.ToUInt32(RosterData, 8)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            ' The destination offset 8 must match the getter's offset 8. If the two ever differed,
            ' a value set through Pl3 would read back from other bytes.
            System.Buffer.BlockCopy(m, 0, RosterData, 8, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 4 covers bytes 12-15, at offset (4 - 1) * 4 = 12.
    ''' </summary>
    Public Property Pl4() As UInt32
        Get
            Return BitConverter.ToUInt32(RosterData, 12)
        End Get
        Set(ByVal value As UInt32)
            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 12, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 5 covers bytes 16-19, at offset 4 * 4. With the four-byte stride, every slot's offset
    ''' in this class is a multiple of four.
    ''' </summary>
    Public Property Pl5() As UInt32
        Get
            Return BitConverter.ToUInt32(RosterData, 16)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 16, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 6 covers bytes 20-23, at offset 5 * 4. Setting it to 0 clears exactly those four bytes
    ''' and nothing else.
    ''' </summary>
    Public Property Pl6() As UInt32
        Get
            Return BitConverter.ToUInt32(RosterData, 20)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 20, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 7 covers bytes 24-27, at offset 6 * 4, ending just before slot 8 at 28.
    ''' </summary>
    Public Property Pl7() As UInt32
        Get
            Return BitConverter.ToUInt32(RosterData, 24)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 24, 4)
        End Set
    End Property
    Public Property Pl8() As UInt32
        Get
            ' Slot 8 starts at offset 28, which is 7 * 4, and covers bytes 28-31.
            Return BitConverter.ToUInt32(RosterData, 28)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 28, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 9 covers bytes 32-35, at offset 8 * 4.
    ''' </summary>
    Public Property Pl9() As UInt32
        Get
            Return BitConverter.ToUInt32(RosterData, 32)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 32, 4)
        End Set
    End Property
    Public Property Pl10() As UInt32
        Get
            ' Slot 10 starts at offset 36, which is 9 * 4.
            Return BitConverter.ToUInt32(RosterData, 36)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            ' Storing 4294967295, the UInt32 maximum, sets bytes 36-39 to FF, and storing 0 sets
            ' them all to 00. Every value in between fits in the same four bytes.
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 36, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 11 covers bytes 40-43, at offset 10 * 4.
    ''' </summary>
    Public Property Pl11() As UInt32
        Get
            Return BitConverter.ToUInt32(RosterData, 40)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 40, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 12 covers bytes 44-47, at offset 11 * 4.
    ''' </summary>
    Public Property Pl12() As UInt32
        Get
            Return BitConverter.ToUInt32(RosterData, 44)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 44, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 13 covers bytes 48-51, at offset 12 * 4.
    ''' </summary>
    Public Property Pl13() As UInt32
        Get
            Return BitConverter.ToUInt32(RosterData, 48)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 48, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 14 covers bytes 52-55, at offset 13 * 4.
    ''' </summary>
    Public Property Pl14() As UInt32
        Get
            Return BitConverter.ToUInt32(RosterData, 52)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 52, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 15 covers bytes 56-59, at offset 14 * 4.
    ''' </summary>
    Public Property Pl15() As UInt32
        Get
            Return BitConverter.ToUInt32(RosterData, 56)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 56, 4)
        End Set
    End Property
    Public Property Pl16() As UInt32
        Get
            ' Slot 16 starts at offset 60 and covers bytes 60-63, ending the first 64 bytes.
            Return BitConverter.ToUInt32(RosterData, 60)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 60, 4)
        End Set
    End Property
    Public Property Pl17() As UInt32
        Get
            ' Slot 17 starts at offset 64, the first byte of the second half.
            Return BitConverter.ToUInt32(RosterData, 64)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 64, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 18 covers bytes 68-71, at offset 17 * 4.
    ''' </summary>
    Public Property Pl18() As UInt32
        Get
            Return BitConverter.ToUInt32(RosterData, 68)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 68, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 19 covers bytes 72-75, at offset 18 * 4.
    ''' </summary>
    Public Property Pl19() As UInt32
        Get
            Return BitConverter.ToUInt32(RosterData, 72)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 72, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 20 covers bytes 76-79, at offset 19 * 4. An array of exactly 80 bytes is enough for
    ''' slots 1 through 20 and no more.
    ''' </summary>
    Public Property Pl20() As UInt32
        Get
            Return BitConverter.ToUInt32(RosterData, 76)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 76, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 21 covers bytes 80-83, at offset 20 * 4.
    ''' </summary>
    Public Property Pl21() As UInt32
        Get
            Return BitConverter.ToUInt32(RosterData, 80)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 80, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 22 covers bytes 84-87, at offset 21 * 4.
    ''' </summary>
    Public Property Pl22() As UInt32
        Get
            Return BitConverter.ToUInt32(RosterData, 84)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 84, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 23 covers bytes 88-91, at offset 22 * 4.
    ''' </summary>
    Public Property Pl23() As UInt32
        Get
            Return BitConverter.ToUInt32(RosterData, 88)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 88, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 24 covers bytes 92-95, at offset 23 * 4, ending just before slot 25 at 96.
    ''' </summary>
    Public Property Pl24() As UInt32
        Get
            Return BitConverter.ToUInt32(RosterData, 92)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 92, 4)
        End Set
    End Property
    Public Property Pl25() As UInt32
        Get
            ' Slot 25 starts at offset 96, which is 24 * 4.
            Return BitConverter.ToUInt32(RosterData, 96)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 96, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 26 covers bytes 100-103, at offset 25 * 4.
    ''' </summary>
    Public Property Pl26() As UInt32
        Get
            Return BitConverter.ToUInt32(RosterData, 100)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 100, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 27 covers bytes 104-107, at offset 26 * 4.
    ''' </summary>
    Public Property Pl27() As UInt32
        Get
            Return BitConverter.ToUInt32(RosterData, 104)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 104, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 28 covers bytes 108-111, at offset 27 * 4.
    ''' </summary>
    Public Property Pl28() As UInt32
        Get
            Return BitConverter.ToUInt32(RosterData, 108)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 108, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 29 covers bytes 112-115, at offset 28 * 4.
    ''' </summary>
    Public Property Pl29() As UInt32
        Get
            Return BitConverter.ToUInt32(RosterData, 112)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 112, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 30 covers bytes 116-119, at offset 29 * 4.
    ''' </summary>
    Public Property Pl30() As UInt32
        Get
            Return BitConverter.ToUInt32(RosterData, 116)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 116, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 31 covers bytes 120-123, at offset 30 * 4.
    ''' </summary>
    Public Property Pl31() As UInt32
        Get
            Return BitConverter.ToUInt32(RosterData, 120)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            m = BitConverter.GetBytes(value)
            System.Buffer.BlockCopy(m, 0, RosterData, 120, 4)
        End Set
    End Property
    ''' <summary>
    ''' Slot 32 sits at offset 31 * 4 = 124 and is the only slot that reaches byte 127. With an
    ''' array of exactly 124 bytes, every other slot works and only this one throws.
    ''' </summary>
    Public Property Pl32() As UInt32
        Get
            ' The last slot covers bytes 124-127, so RosterData must be at least 128 bytes long
            ' for this property to work.
            Return BitConverter.ToUInt32(RosterData, 124)
        End Get
        Set(ByVal value As UInt32)

            Dim m As Byte() = New Byte(3) {}
            ' The four bytes come out in the same order the getter reads them back. On a
            ' little-endian machine, 1 is stored as 01 00 00 00 at offsets 124-127.
            m = BitConverter.GetBytes(value)
            ' Writing the last slot also needs bytes 124-127 to exist in the array.
            System.Buffer.BlockCopy(m, 0, RosterData, 124, 4)
        End Set
    End Property

#End Region
#End Region

End Class

''' <summary>
''' Reads and writes three 16-bit counters at fixed offsets &amp;H40, &amp;H50 and &amp;H60 of
''' NbPlData, which must be assigned and hold at least &amp;H62 bytes before any property is used.
''' Each getter returns an unsigned value from 0 to 65535, and each setter writes two bytes back in
''' place.
''' </summary>
Public Class Numbers_Players_13DB

#Region "PlayersNameCache.bin"
#Region "File Structure"
    Public NbPlData As Byte() = {}

    Private Players_Index_Fakes_Offset As Integer = &H40
    Private Players_Index_Extended_Offset As Integer = &H50
    Private Players_Max_Offset As Integer = &H60
#End Region
    Public Property Index_Fakes() As Integer
        Get
            Index_Fakes = BitConverter.ToUInt16(NbPlData, Players_Index_Fakes_Offset)

        End Get
        Set(ByVal value As Integer)
            ' GetBytes yields four bytes and only the first two are copied; on a little-endian
            ' machine 70000 (&H11170) is stored as &H1170 and reads back as 4464.
            System.Buffer.BlockCopy(BitConverter.GetBytes(value), 0, NbPlData, Players_Index_Fakes_Offset, 2)
        End Set
    End Property
    Public Property Index_Extended() As Integer
        Get
            Index_Extended = BitConverter.ToUInt16(NbPlData, Players_Index_Extended_Offset)

        End Get
        Set(ByVal value As Integer)
            System.Buffer.BlockCopy(BitConverter.GetBytes(value), 0, NbPlData, Players_Index_Extended_Offset, 2)
        End Set
    End Property
    Public Property Max() As Integer
        Get
            Max = BitConverter.ToUInt16(NbPlData, Players_Max_Offset)

        End Get
        Set(ByVal value As Integer)
            System.Buffer.BlockCopy(BitConverter.GetBytes(value), 0, NbPlData, Players_Max_Offset, 2)
        End Set
    End Property
#End Region
End Class

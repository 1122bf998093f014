' Exposes three unsigned 16-bit values held in a caller-supplied byte buffer at offsets &H40, &H50
' and &H60. Each property reads or writes its two bytes in place in NbPlData. The buffer must be
' assigned and at least &H62 bytes long before any property is used, since the default empty array
' makes every access throw.
Imports System.Text

Public Class Numbers_Players_11DB

    Public NbPlData() As Byte = New Byte() {}
    Private Players_Index_Fakes_Offset As Integer = &H40                        '2 Byte
    Private Players_Index_Extended_Offset As Integer = &H50                     '2 Byte
    Private Players_Max_Offset As Integer = &H60                                '2 Byte


    Public Property Index_Fakes() As Integer
        Get
            Return BitConverter.ToUInt16(NbPlData, (Players_Index_Fakes_Offset))
        End Get
        Set(ByVal Index_Fakes_Value As Integer)
            ' On a little-endian machine only the low two bytes of the Integer are copied, so
            ' values wrap modulo 65536: setting 70000 stores 4464, and -1 reads back as 65535.
            Buffer.BlockCopy(BitConverter.GetBytes(Index_Fakes_Value), 0, NbPlData, Players_Index_Fakes_Offset, 2)
        End Set

    End Property
    Public Property Index_Extended() As Integer
        Get
            Return BitConverter.ToUInt16(NbPlData, (Players_Index_Extended_Offset))
        End Get
        Set(ByVal Index_Extended_Value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(Index_Extended_Value), 0, NbPlData, Players_Index_Extended_Offset, 2)
        End Set
    End Property
    Public Property Max() As Integer
        Get
            Return BitConverter.ToUInt16(NbPlData, (Players_Max_Offset))
        End Get
        Set(ByVal Max_Value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(Max_Value), 0, NbPlData, Players_Max_Offset, 2)
        End Set
    End Property



End Class

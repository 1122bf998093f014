''' <summary>
''' Gives typed access to one callname record held in CallnamesData, which a caller must fill before
''' any property is used. Seven 16-bit IDs come first, followed by a 60-byte NUL-padded UTF-8 name.
''' Every property reads or writes only its own fixed range, so writes land in the array right away
''' and calls can come in any order.
''' </summary>
Public Class Callnames11

    Dim Callnames_Name_Offset As Integer = &H1C
    Dim Callnames_Name_Lenght As Integer = &H3C
    ''' <summary>
    ''' The IDs sit 4 bytes apart at 0x00 through 0x18. Each property reads and writes only the
    ''' first 2 bytes of its slot, so bytes 2 and 3 of every slot are never changed here.
    ''' </summary>
    Dim Callnames_ID_Offset As Integer = &H0
    Dim Callnames_ID2_Offset As Integer = &H4
    Dim Callnames_ID3_Offset As Integer = &H8
    Dim Callnames_ID4_Offset As Integer = &HC
    Dim Callnames_ID5_Offset As Integer = &H10
    Dim Callnames_ID6_Offset As Integer = &H14
    Dim Callnames_ID7_Offset As Integer = &H18

    Public CallnamesData() As Byte = {}

    Public Property Name() As String
        Get
            ' The name fills 0x1C to 0x57, so the record needs at least 0x58 = 88 bytes. Text up
            ' to the first NUL is returned.
            Return New System.Text.UTF8Encoding().GetString(CallnamesData, Callnames_Name_Offset, Callnames_Name_Lenght).Split(vbNullChar)(0)
        End Get

        Set(ByVal value As String)
            ' Clearing all 60 bytes before writing keeps a shorter name from inheriting the old
            ' tail. A longer name is cut to those 60 bytes at a character boundary.
            For i As Integer = Callnames_Name_Offset To Callnames_Name_Offset + Callnames_Name_Lenght - 1
                CallnamesData(i) = &H0
            Next i
            Stadium11.WriteName(value, CallnamesData, Callnames_Name_Offset, Callnames_Name_Lenght)
        End Set
    End Property

    Public Property ID() As Integer
        Get
            ' The two bytes are read as an unsigned value, so the result is always 0 to 65535.
            Return BitConverter.ToUInt16(CallnamesData, Callnames_ID_Offset)
        End Get

        Set(ByVal value As Integer)
            ' On a little-endian machine the low 16 bits of the Integer are stored. For example,
            ' 65537 (0x10001) is written as 1, and -1 reads back as 65535.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, CallnamesData, Callnames_ID_Offset, 2)
        End Set
    End Property

    Public Property ID2() As Integer
        Get
            Return BitConverter.ToUInt16(CallnamesData, Callnames_ID2_Offset)
        End Get

        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, CallnamesData, Callnames_ID2_Offset, 2)
        End Set
    End Property

    Public Property ID3() As Integer
        Get
            Return BitConverter.ToUInt16(CallnamesData, Callnames_ID3_Offset)
        End Get

        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, CallnamesData, Callnames_ID3_Offset, 2)
        End Set
    End Property

    Public Property ID4() As Integer
        Get
            Return BitConverter.ToUInt16(CallnamesData, Callnames_ID4_Offset)
        End Get

        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, CallnamesData, Callnames_ID4_Offset, 2)
        End Set
    End Property

    Public Property ID5() As Integer
        Get
            Return BitConverter.ToUInt16(CallnamesData, Callnames_ID5_Offset)
        End Get

        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, CallnamesData, Callnames_ID5_Offset, 2)
        End Set
    End Property

    Public Property ID6() As Integer
        Get
            Return BitConverter.ToUInt16(CallnamesData, Callnames_ID6_Offset)
        End Get

        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, CallnamesData, Callnames_ID6_Offset, 2)
        End Set
    End Property

    ''' <summary>
    ''' ID7's slot at 0x18 ends at 0x1B, right where the name begins.
    ''' </summary>
    Public Property ID7() As Integer
        Get
            Return BitConverter.ToUInt16(CallnamesData, Callnames_ID7_Offset)
        End Get

        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, CallnamesData, Callnames_ID7_Offset, 2)
        End Set
    End Property

End Class

''' <summary>
''' Wraps a record held in a byte buffer that starts empty and must be assigned, at least 98 bytes
''' long, before any property is used. Each property reads an unsigned 16-bit value at offset 64, 80
''' or 96 through BitConverter. Each setter copies back the first two bytes BitConverter produces
''' for the value.
''' </summary>
Public Class Numbers_Players_10DB
    Public NbPlData() As Byte

    Public Sub New()
        ReDim NbPlData(-1)
    End Sub

#Region " Properties "

    Public Property Index_Fakes() As Integer
        Get
            Return BitConverter.ToUInt16(Me.NbPlData, 64)
        End Get
        Set(ByVal Value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(Value), 0, Me.NbPlData, 64, 2)
        End Set
    End Property

    Public Property Index_Extended() As Integer
        Get
            Return BitConverter.ToUInt16(Me.NbPlData, 80)
        End Get
        Set(ByVal Value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(Value), 0, Me.NbPlData, 80, 2)
        End Set
    End Property

    Public Property Max() As Integer
        Get
            Return BitConverter.ToUInt16(Me.NbPlData, 96)
        End Get
        Set(ByVal Value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(Value), 0, Me.NbPlData, 96, 2)
        End Set
    End Property

#End Region

End Class

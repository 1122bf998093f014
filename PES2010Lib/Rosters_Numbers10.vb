''' <summary>
''' Wraps a roster record's byte buffer, which starts empty until assigned. IDTeam reads and writes
''' an unsigned 16-bit value at offset 0.
''' </summary>
Public Class Rosters_Numbers10
    Public Rosters_NumbersData() As Byte

    Public Sub New()
        ReDim Rosters_NumbersData(-1)
    End Sub

#Region " Properties "

    Public Property IDTeam() As Integer
        Get
            Return BitConverter.ToUInt16(Me.Rosters_NumbersData, 0)
        End Get
        Set(ByVal Value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(Value), 0, Me.Rosters_NumbersData, 0, 2)
        End Set
    End Property
#End Region

End Class

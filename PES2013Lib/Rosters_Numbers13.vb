''' <summary>
''' Exposes the first two bytes of a byte buffer as an unsigned 16-bit team ID.
''' </summary>
Public Class Rosters_Numbers13
#Region "zdt"
#Region "File Structure"
    Public Rosters_NumbersData As Byte() = {}

#End Region

#Region "IDTeam 4 bytes  {01,00}"

    ' IDTEAM 2 bytes (UInt()
    Public Property IDTeam() As Integer
        Get
            IDTeam = BitConverter.ToUInt16(Rosters_NumbersData, 0)
        End Get
        Set(ByVal value As Integer)
            ' Only the low two bytes of value are copied, so IDs above 65535 lose their upper
            ' bits.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Rosters_NumbersData, 0, 2)
        End Set
    End Property

#End Region
#End Region
End Class

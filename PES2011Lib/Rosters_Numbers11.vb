' Treats the first two bytes of a caller-supplied record as an unsigned 16-bit team ID, and
' setting it overwrites only those bytes.
Imports System.Text

Public Class Rosters_Numbers11


    Public Rosters_NumbersData() As Byte = New Byte() {}


    Public Property IDTeam() As Integer
        Get
            Return BitConverter.ToUInt16(Me.Rosters_NumbersData, 0)
        End Get
        Set(ByVal IDTeamValue As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(IDTeamValue), 0, Me.Rosters_NumbersData, 0, 2)
        End Set
    End Property

End Class

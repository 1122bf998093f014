Imports System.Text

Public Class Stadium11DB
    'STADIUM EXTERNAL TABLE

    Public StadiumDataDB() As Byte = New Byte() {}

    ''' <summary>
    ''' The name field is 99 bytes, 137..235. The loop clears exactly those bytes, so the block
    ''' needs at least 236 bytes.
    ''' </summary>
    Public Property StadiumName() As String
        Get
            Dim StadiumNa() As String = New UTF8Encoding().GetString(StadiumDataDB, 137, 99).Split(Chr(0))
            Return StadiumNa(0)
        End Get
        Set(ByVal value As String)
            Dim cx As Integer
            For cx = 137 To 235
                StadiumDataDB(cx) = 0
            Next
            Stadium11.WriteName(value, StadiumDataDB, 137, 99)
        End Set
    End Property

    ''' <summary>
    ''' The value is read signed and returned as Integer, so the full Integer range round-trips. A
    ''' stored -1 reads back as -1.
    ''' </summary>
    Public Property Construction() As Integer
        Get
            Return BitConverter.ToInt32(Me.StadiumDataDB, 36)
        End Get
        Set(ByVal Value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(Value), 0, Me.StadiumDataDB, 36, 4)
        End Set
    End Property

    ''' <summary>
    ''' Same 4-byte layout as Construction, at bytes 32-35.
    ''' </summary>
    Public Property Seats() As Integer
        Get
            Return BitConverter.ToInt32(Me.StadiumDataDB, 32)
        End Get
        Set(ByVal Value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(Value), 0, Me.StadiumDataDB, 32, 4)
        End Set
    End Property

End Class

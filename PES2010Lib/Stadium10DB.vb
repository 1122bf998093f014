Imports System.Text

Public Class Stadium10DB
    Public StadiumDataDB() As Byte

    Public Sub New()
        ReDim StadiumDataDB(-1)
    End Sub

#Region " Properties "

    Public Property StadiumName() As String
        Get
            ' The name field is bytes 137..235: 99 bytes of UTF-8, padded with zeros.
            Return New UTF8Encoding().GetString(Me.StadiumDataDB, 137, 99).Split(ControlChars.NullChar)(0)
        End Get
        Set(ByVal Value As String)
            Dim i As Integer
            ' The whole field is cleared before writing, so a shorter name ends at a zero byte.
            For i = 137 To 235
                Me.StadiumDataDB(i) = 0
            Next

            ' A longer encoded name is cut to 99 bytes, at a character boundary, to stay inside the field.
            Player10.Write_UTF8(Value, Me.StadiumDataDB, 137, 99)
        End Set
    End Property
    Public Property Construction() As Integer
        Get
            ' Stored as four bytes at offset 36 and read signed, as the setter writes it.
            Return BitConverter.ToInt32(Me.StadiumDataDB, 36)
        End Get
        Set(ByVal Value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(Value), 0, Me.StadiumDataDB, 36, 4)
        End Set
    End Property
    Public Property Seats() As Integer
        Get
            ' The seat count sits in bytes 32..35, just before Construction.
            Return BitConverter.ToInt32(Me.StadiumDataDB, 32)
        End Get
        Set(ByVal Value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(Value), 0, Me.StadiumDataDB, 32, 4)
        End Set
    End Property

#End Region

End Class

Imports System.Text

Public Class Team09
    Public teamData() As Byte = {}

    Public WriteOnly Property TeamByte As Byte()
        Set(value As Byte())
            ' Stores the caller's array itself, so every setter edits it in place.
            Me.teamData = value
        End Set
    End Property
    Public Property TeamName As String
        Get
            ' Cuts at the first zero byte so padding never reaches the string.
            Dim s As String = New UTF8Encoding().GetString(teamData, 70, 29).Split(Chr(0))(0)
            Return s
        End Get
        Set(value As String)
            ' Clearing the whole 29-byte field stops a shorter name from keeping the old name's
            ' tail bytes.
            For i As Integer = 70 To 98
                teamData(i) = 0
            Next
            Write_UTF8(value, Me.teamData, 70, 29)
        End Set
    End Property
    Public Property TeamAbrev As String
        Get
            Dim s As String = New UTF8Encoding().GetString(teamData, 140, 3).Split(Chr(0))(0)
            Return s
        End Get
        Set(value As String)
            For i As Integer = 140 To 142
                teamData(i) = 0
            Next
            Write_UTF8(value, Me.teamData, 140, 3)
        End Set
    End Property
    Public Property Stadium As Integer
        Get
            Return teamData(154)
        End Get
        Set(value As Integer)
            ' CByte throws OverflowException outside 0 to 255.
            Me.teamData(154) = CByte(value)
        End Set
    End Property
    Public Property ActivChant As Boolean
        Get
            ' The chant flag is the top bit of byte 155. The low seven bits must be kept.
            Dim a As Integer = Me.teamData(155) \ 128
            Select Case a
                Case 0
                    Return False
                Case 1
                    Return True
            End Select
            Return False
        End Get
        Set(value As Boolean)
            Dim a As Integer = Me.teamData(155) \ 128
            ' Adds or removes 128 only when the bit differs, so 0x05 becomes 0x85 and back again.
            If value = True And a < 1 Then
                Me.teamData(155) = CByte(Me.teamData(155) + 128)
            ElseIf value = False And a > 0 Then
                Me.teamData(155) = CByte(Me.teamData(155) - 128)
            End If
        End Set
    End Property
    Public Property Color1 As Integer
        Get
            Return BitConverter.ToUInt16(teamData, 148)
        End Get
        Set(value As Integer)
            ' GetBytes gives four little-endian bytes, and only the low two are copied, so 70000
            ' is stored as 4464.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Me.teamData, 148, 2)
        End Set
    End Property
    Public Property Color2 As Integer
        Get
            Return BitConverter.ToUInt16(teamData, 150)
        End Get
        Set(value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Me.teamData, 150, 2)
        End Set
    End Property
    Public Property Color3 As Integer
        Get
            Return BitConverter.ToUInt16(teamData, 152)
        End Get
        Set(value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Me.teamData, 152, 2)
        End Set
    End Property
    Public Property IDTeam As Integer
        Get
            ' Shares bytes 144 and 145 with ID1 (low byte) and ID1Activ (high byte), so IDTeam =
            ' ID1 + 256 * ID1Activ; for example, 3 and 1 give 259.
            Return BitConverter.ToUInt16(teamData, 144)
        End Get
        Set(value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Me.teamData, 144, 2)
        End Set
    End Property
    Public Property ID1 As Integer
        Get
            Return CInt(Me.teamData(144))
        End Get
        Set(value As Integer)
            Me.teamData(144) = CByte(value)
        End Set
    End Property
    Public Property ID1Activ As Integer
        Get
            Return CInt(Me.teamData(145))
        End Get
        Set(value As Integer)
            Me.teamData(145) = CByte(value)
        End Set
    End Property
    Public Property IDLogo As Integer
        Get
            ' Overlaps ID2 (low byte) and ID2Activ (high byte) in the same way.
            Return BitConverter.ToUInt16(teamData, 146)
        End Get
        Set(value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, Me.teamData, 146, 2)
        End Set
    End Property
    Public Property ID2 As Integer
        Get
            Return CInt(Me.teamData(146))
        End Get
        Set(value As Integer)
            Me.teamData(146) = CByte(value)
        End Set
    End Property
    Public Property ID2Activ As Integer
        Get
            Return CInt(Me.teamData(147))
        End Get
        Set(value As Integer)
            Me.teamData(147) = CByte(value)
        End Set
    End Property

    ''' <summary>Writes value as UTF-8 at offset, cut to size bytes without splitting a character.</summary>
    Public Shared Sub Write_UTF8(ByVal value As String, ByVal data As Byte(), ByVal offset As Integer, ByVal size As Integer)
        Dim bytes As Byte() = Encoding.UTF8.GetBytes(value)
        Dim n As Integer = Math.Min(bytes.Length, size)
        While n > 0 AndAlso n < bytes.Length AndAlso (bytes(n) And &HC0) = &H80
            n -= 1
        End While
        Buffer.BlockCopy(bytes, 0, data, offset, n)
    End Sub

End Class

''' <summary>
''' Reads two 29-byte UTF-8 name fields from teamDBData, one at byte 0 and one at byte 74. Both are
''' cut at the first zero byte.
''' </summary>
Public Class Team13DB

    Public teamDBData() As Byte = {}

#Region "TeamName"

    Public WriteOnly Property TeamByte As Byte()
        Set(ByVal Value As Byte())

            teamDBData = Value

        End Set
    End Property

    Public Property TeamName As String
        Get
            Dim ReadableTeamName As String = System.Text.Encoding.UTF8.GetString(teamDBData, 0, 29)
            Return ReadableTeamName.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            ' 0 to 28 is the 29-byte field that is read back, so a shorter name leaves no tail of
            ' the old one.
            For i As Integer = 0 To 28
                teamDBData(i) = 0
            Next

            Dim NameBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(Value)
            Array.Copy(NameBytes, 0, teamDBData, 0, FitNameLength(NameBytes))

        End Set
    End Property

    Public Property TeamName2 As String
        Get
            Dim ReadableTeamName As String = System.Text.Encoding.UTF8.GetString(teamDBData, 74, 29)
            Return ReadableTeamName.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            ' 74 to 102 is 29 bytes, matching the read at offset 74.
            For i As Integer = 74 To 102
                teamDBData(i) = 0
            Next

            Dim NameBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(Value)
            Array.Copy(NameBytes, 0, teamDBData, 74, FitNameLength(NameBytes))

        End Set
    End Property

    ' Number of leading bytes that fit the 29-byte field without splitting a UTF-8 character.
    Private Shared Function FitNameLength(ByVal NameBytes As Byte()) As Integer
        Dim Length As Integer = Math.Min(NameBytes.Length, 29)
        If Length < NameBytes.Length Then
            While Length > 0 AndAlso (NameBytes(Length) And &HC0) = &H80
                Length -= 1
            End While
        End If
        Return Length
    End Function

#End Region

End Class

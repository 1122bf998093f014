''' <summary>
''' Edits, in place, two 29-byte UTF-8 name fields in teamDBData, at bytes 0 to 28 and 74 to 102.
''' TeamByte hands over the array itself, which must hold at least 103 bytes.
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

            ' Clears the same 29 bytes the getter reads, 0 to 28, and nothing beyond them.
            For i As Integer = 0 To 28
                teamDBData(i) = 0
            Next

            Player13.WriteName(Value, teamDBData, 0, 29)

        End Set
    End Property

    Public Property TeamName2 As String
        Get
            Dim ReadableTeamName As String = System.Text.Encoding.UTF8.GetString(teamDBData, 74, 29)
            Return ReadableTeamName.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            For i As Integer = 74 To 102
                teamDBData(i) = 0
            Next

            Player13.WriteName(Value, teamDBData, 74, 29)

        End Set
    End Property

#End Region

End Class

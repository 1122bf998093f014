''' <summary>
''' Holds one stadium name as a 29-byte UTF-8 field at the start of team_Stadium_Name_Data. The
''' getter stops at the first zero byte, and the setter zeroes bytes 0 to 28 before writing through
''' Player13.WriteName.
''' </summary>
Public Class Team_Stadium_Name13

    Private Name_Offset As Integer = 0
    Private Name_Lenght As Integer = 29

    Public team_Stadium_Name_Data() As Byte = {}

    Public Property Stadium_Name As String
        Get
            Dim ReadableTeamName As String = System.Text.Encoding.UTF8.GetString(team_Stadium_Name_Data, Name_Offset, Name_Lenght)
            Return ReadableTeamName.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            For i As Integer = Name_Offset To Name_Offset + Name_Lenght - 1
                team_Stadium_Name_Data(i) = 0
            Next

            Player13.WriteName(Value, team_Stadium_Name_Data, Name_Offset, Name_Lenght)

        End Set
    End Property

End Class

' Reads and writes three fixed-width UTF-8 text fields (continent, country and city) in
' StadiumDataDB_Infos, a byte buffer separate from the StadiumDataDB record used by the rest of
' the class. The buffer starts empty, so a record long enough for every window must be assigned
' before any property is used. Each getter decodes its whole window and keeps the text before the
' first zero byte. Each setter zeroes the window, then passes the value to Player13.WriteName with
' the same offset and length.
Partial Public Class Stadium13DB

    Public StadiumDataDB_Infos() As Byte = {}

    Private Continent_Offset As Integer = 16
    Private Continent_Lenght As Integer = 16
    Private Country_Offset As Integer = 117
    Private Country_Lenght As Integer = 117
    Private City_Offset As Integer = 99
    ''' <summary>
    ''' The two offsets give the width: 117 − 99 makes an 18-byte city window, bytes 99 to 116,
    ''' which ends where the country window starts.
    ''' </summary>
    Private City_Lenght As Integer = Country_Offset - City_Offset

    Public Property Continent As String
        Get
            Dim ReadableContinent As String = System.Text.Encoding.UTF8.GetString(StadiumDataDB_Infos, Continent_Offset, Continent_Lenght)
            Return ReadableContinent.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            For i As Integer = Continent_Offset To Continent_Offset + Continent_Lenght
                StadiumDataDB_Infos(i) = 0
            Next

            Player13.WriteName(Value, StadiumDataDB_Infos, Continent_Offset, Continent_Lenght)

        End Set
    End Property

    Public Property Country As String
        Get
            Dim ReadableCountry As String = System.Text.Encoding.UTF8.GetString(StadiumDataDB_Infos, Country_Offset, Country_Lenght)
            Return ReadableCountry.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            For i As Integer = Country_Offset To Country_Offset + Country_Lenght
                StadiumDataDB_Infos(i) = 0
            Next

            Player13.WriteName(Value, StadiumDataDB_Infos, Country_Offset, Country_Lenght)

        End Set
    End Property

    Public Property City As String
        Get
            Dim ReadableCity As String = System.Text.Encoding.UTF8.GetString(StadiumDataDB_Infos, City_Offset, City_Lenght)
            Return ReadableCity.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            For i As Integer = City_Offset To City_Offset + City_Lenght - 1
                StadiumDataDB_Infos(i) = 0
            Next

            Player13.WriteName(Value, StadiumDataDB_Infos, City_Offset, City_Lenght)

        End Set
    End Property

End Class

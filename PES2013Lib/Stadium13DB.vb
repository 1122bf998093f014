''' <summary>
''' Wraps one stadium record kept as raw bytes. Every property reads or writes StadiumDataDB
''' directly, so the array must be assigned and long enough before any property is used.
''' </summary>
Public Class Stadium13DB
    Public StadiumDataDB() As Byte = {}

    'Stadium Data DB
    Private ID_Offset As Integer = 0
    Private Seats_Offset As Integer = 12
    Private Construction_Offset As Integer = 16
    Private Stadium_Name_Offset As Integer = 117
    Private Stadium_Name_Lenght As Integer = 99

    ' Public Properties

    ' Stadium Data DB
    Public Property ID As Integer
        Get
            ' ID is a single byte at offset 0. Setting a value outside 0 to 255 fails the
            ' Integer-to-Byte conversion.
            Return StadiumDataDB(ID_Offset)
        End Get
        Set(ByVal Value As Integer)
            StadiumDataDB(ID_Offset) = Value
        End Set
    End Property

    Public Property Stadium_Name As String
        Get
            ' The name field is 99 bytes from offset 117, read as UTF-8 and cut at the first zero
            ' byte, so trailing padding is never returned.
            Dim ReadableName As String = System.Text.Encoding.UTF8.GetString(StadiumDataDB, Stadium_Name_Offset, Stadium_Name_Lenght)
            Return ReadableName.Split(vbNullChar)(0)
        End Get
        Set(ByVal Value As String)

            For i As Integer = Stadium_Name_Offset To Stadium_Name_Offset + Stadium_Name_Lenght
                StadiumDataDB(i) = 0
            Next

            ' The bytes are cleared first so that a shorter name leaves no tail of the old one.
            ' A longer name is cut to the field length, at a whole character; "Olímpico" is 8
            ' characters but 9 UTF-8 bytes.
            Player13.WriteName(Value, StadiumDataDB, Stadium_Name_Offset, Stadium_Name_Lenght)

        End Set
    End Property

    Public Property Construction As Integer
        Get
            ' The year is stored as four bytes in the machine's byte order and read back signed,
            ' as the setter writes it.
            Return BitConverter.ToInt32(StadiumDataDB, Construction_Offset)
        End Get
        Set(ByVal Value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(Value), 0, StadiumDataDB, Construction_Offset, 4)
        End Set
    End Property

    Public Property Seats As Integer
        Get
            Return BitConverter.ToInt32(StadiumDataDB, Seats_Offset)
        End Get
        Set(ByVal Value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(Value), 0, StadiumDataDB, Seats_Offset, 4)
        End Set
    End Property

    Public Property Fake As Boolean
        Get
            ' Byte 1 is inverted: 0 means fake and 1 means real. Any other value matches no case
            ' and returns False. Byte_01 reads this same byte.
            Select Case StadiumDataDB(1)
                Case 0
                    Return True
                Case 1
                    Return False
            End Select

        End Get
        Set(ByVal Value As Boolean)
            Const Fake_True As Boolean = True

            If Value = False Then
                StadiumDataDB(1) = 1
            ElseIf Value = Fake_True Then
                StadiumDataDB(1) = 0
            End If
        End Set
    End Property

    Public Property Byte_01 As Integer
        Get
            Return StadiumDataDB(1)
        End Get
        Set(ByVal Value As Integer)
        End Set
    End Property

    Public Property Byte_02 As Integer
        Get
            Return StadiumDataDB(2)
        End Get
        Set(ByVal Value As Integer)
        End Set
    End Property

    Public Property Byte_03 As Integer
        Get
            Return StadiumDataDB(3)
        End Get
        Set(ByVal Value As Integer)
        End Set
    End Property

    Public Property Byte_04 As Integer
        Get
            Return StadiumDataDB(4)
        End Get
        Set(ByVal Value As Integer)
        End Set
    End Property

End Class

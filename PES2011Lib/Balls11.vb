''' <summary>
''' Gives typed access to one ball record held in BallsData, which a caller must fill before using
''' any property. Each property maps a fixed range of that array: a 64-byte NUL-padded UTF-8 name at
''' the start, then 16-bit fields at 0x40, 0x42 and 0x44, so the array needs at least 0x46 bytes.
''' Writes go straight into the array, so any order of calls works. The brand code is turned to and
''' from a name through one table that both directions share.
''' </summary>
Public Class Balls11

    Dim Ball_Name_Offset As Integer = &H0
    Dim Ball_Name_Lenght As Integer = &H40
    Dim Ball_ID_Offset As Integer = &H40
    Dim Ball_Brand_Offset As Integer = &H42
    Dim Ball_ID3_Offset As Integer = &H44

    Public BallsData() As Byte = {}

    Public Property Name() As String
        Get
            ' Decodes all 64 bytes and keeps the text before the first NUL. A field whose first
            ' byte is 0 reads as an empty string, and one with no NUL yields all 64 bytes decoded.
            Return New System.Text.UTF8Encoding().GetString(BallsData, Ball_Name_Offset, Ball_Name_Lenght).Split(vbNullChar)(0)
        End Get

        Set(ByVal value As String)
            ' Zeroing first keeps a shorter new name from leaving the tail of the old one behind.
            ' A longer name is cut to these 64 bytes at a character boundary.
            For i As Integer = Ball_Name_Offset To Ball_Name_Lenght - 1
                BallsData(i) = &H0
            Next i
            Stadium11.WriteName(value, BallsData, Ball_Name_Offset, Ball_Name_Lenght)
        End Set
    End Property

    Public Property ID() As Integer
        Get
            Return BitConverter.ToUInt16(BallsData, Ball_ID_Offset)
        End Get

        Set(ByVal value As Integer)
            ' GetBytes gives the four bytes of the Integer and only the first two are copied, so
            ' on a little-endian machine the low 16 bits are stored. For example, 70000 (0x11170)
            ' is written as 0x1170 and reads back as 4464, and -1 reads back as 65535.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, BallsData, Ball_ID_Offset, 2)
        End Set
    End Property

    Public Property Brand() As String
        Get
            Dim Value As String = ""

            ' The code is 16 bits wide here so that 261 fits; any code not listed falls to Case
            ' Else and reads as an empty string.
            Select Case BitConverter.ToUInt16(BallsData, Ball_Brand_Offset)
                Case 1
                    Return "Adidas"
                Case 2
                    Return "Nike"
                Case 3
                    Return "Puma"
                Case 4
                    Return "Umbro"
                Case 5
                    Return "Konami"
                Case 38
                    Return "Mizuno"
                Case 261
                    Return "Extra Content Ball"
                Case Else
                    Return Value
            End Select
        End Get

        Set(ByVal value As String)
            ' A name that matches no case writes nothing, so the stored code stays as it was.
            Select Case value
                Case "Adidas"
                    Buffer.BlockCopy(BitConverter.GetBytes(1), 0, BallsData, Ball_Brand_Offset, 2)

                Case "Nike"
                    Buffer.BlockCopy(BitConverter.GetBytes(2), 0, BallsData, Ball_Brand_Offset, 2)

                Case "Puma"
                    Buffer.BlockCopy(BitConverter.GetBytes(3), 0, BallsData, Ball_Brand_Offset, 2)

                Case "Umbro"
                    Buffer.BlockCopy(BitConverter.GetBytes(4), 0, BallsData, Ball_Brand_Offset, 2)

                Case "Konami"
                    Buffer.BlockCopy(BitConverter.GetBytes(5), 0, BallsData, Ball_Brand_Offset, 2)

                Case "Mizuno"
                    Buffer.BlockCopy(BitConverter.GetBytes(38), 0, BallsData, Ball_Brand_Offset, 2)

                Case "Extra Content Ball"
                    Buffer.BlockCopy(BitConverter.GetBytes(261), 0, BallsData, Ball_Brand_Offset, 2)

            End Select
        End Set
    End Property

    Public Property ID3() As Integer
        Get
            Return BitConverter.ToUInt16(BallsData, Ball_ID3_Offset)
        End Get

        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, BallsData, Ball_ID3_Offset, 2)
        End Set
    End Property

End Class

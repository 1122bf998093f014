''' <summary>
''' Gives typed access to one boot record held in BootsData, which a caller must fill before using
''' any property. A 64-byte name is followed by two 16-bit fields and then single-byte fields for
''' the brand code, a location value and five stats. After those come two more NUL-padded UTF-8 text
''' fields, Material and Color. Every property reads or writes only its own fixed range, so calls
''' can come in any order. Each text setter clears its whole field before writing.
''' </summary>
Public Class Boots11

    Dim Boot_Name_Offset As Integer = &H0
    Dim Boot_Name_Lenght As Integer = &H40
    Dim Boot_ID_Offset As Integer = &H40
    Dim Boot_Order_Offset As Integer = &H42
    ''' <summary>
    ''' Brand is a single byte here, so codes above 255 cannot be held, and the table has no entry
    ''' for 261.
    ''' </summary>
    Dim Boot_Brand_Offset As Integer = &H44
    Dim Boot_DLC_Offset As Integer = &H45
    ''' <summary>
    ''' The five stats occupy 0x47 to 0x4B; byte 0x46 is not read or written by any property.
    ''' </summary>
    Dim Shot_Power_Offset As Integer = &H47
    Dim Shot_Accuracy_Offset As Integer = &H48
    Dim Acceleration_Offset As Integer = &H49
    Dim Top_Speed_Offset As Integer = &H4A
    Dim Swerve_Offset As Integer = &H4B
    ''' <summary>
    ''' Material spans 0x4C to 0xCC (129 bytes) and Color spans 0xCD to 0x123 (87 bytes), so the two
    ''' fields touch and the record must be at least 0x124 = 292 bytes long.
    ''' </summary>
    Dim Boot_Material_Offset As Integer = &H4C
    Dim Boot_Material_Lenght As Integer = &H81
    Dim Boot_Color_Offset As Integer = &HCD
    Dim Boot_Color_Lenght As Integer = &H57

    Public BootsData() As Byte = {}

    Public Property BootsName() As String
        Get
            ' Text before the first NUL is returned; an all-zero field gives an empty string.
            Return New System.Text.UTF8Encoding().GetString(BootsData, Boot_Name_Offset, Boot_Name_Lenght).Split(vbNullChar)(0)
        End Get

        Set(ByVal value As String)
            ' Clearing the whole field first stops a shorter name from leaving stale bytes. A
            ' longer name is cut to the 64 bytes cleared here at a character boundary.
            For i As Integer = Boot_Name_Offset To Boot_Name_Offset + Boot_Name_Lenght - 1
                BootsData(i) = &H0
            Next i
            Stadium11.WriteName(value, BootsData, Boot_Name_Offset, Boot_Name_Lenght)
        End Set
    End Property

    Public Property ID() As Integer
        Get
            Return BitConverter.ToUInt16(BootsData, Boot_ID_Offset)
        End Get

        Set(ByVal value As Integer)
            ' Only the first two bytes of the Integer are copied, so on a little-endian machine a
            ' value above 65535 keeps just its low 16 bits.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, BootsData, Boot_ID_Offset, 2)
        End Set
    End Property

    Public Property Shot_Power() As Integer
        Get
            ' Each stat is one raw byte, so it reads back as 0 to 255.
            Return BootsData(Shot_Power_Offset)
        End Get

        Set(ByVal value As Integer)
            BootsData(Shot_Power_Offset) = value
        End Set
    End Property

    Public Property Shot_Accuracy() As Integer
        Get
            Return BootsData(Shot_Accuracy_Offset)
        End Get

        Set(ByVal value As Integer)
            BootsData(Shot_Accuracy_Offset) = value
        End Set
    End Property

    Public Property Acceleration() As Integer
        Get
            Return BootsData(Acceleration_Offset)
        End Get

        Set(ByVal value As Integer)
            BootsData(Acceleration_Offset) = value
        End Set
    End Property

    Public Property Top_Speed() As Integer
        Get
            Return BootsData(Top_Speed_Offset)
        End Get

        Set(ByVal value As Integer)
            BootsData(Top_Speed_Offset) = value
        End Set
    End Property

    Public Property Swerve() As Integer
        Get
            Return BootsData(Swerve_Offset)
        End Get

        Set(ByVal value As Integer)
            BootsData(Swerve_Offset) = value
        End Set
    End Property

    Public Property Material() As String
        Get
            Return New System.Text.UTF8Encoding().GetString(BootsData, Boot_Material_Offset, Boot_Material_Lenght).Split(vbNullChar)(0)
        End Get

        Set(ByVal value As String)
            ' Clears bytes 76 to 204 before writing, which stops at the byte before Color, so a
            ' material edit never touches the color text.
            For i As Integer = Boot_Material_Offset To Boot_Material_Offset + Boot_Material_Lenght - 1
                BootsData(i) = &H0
            Next i
            Stadium11.WriteName(value, BootsData, Boot_Material_Offset, Boot_Material_Lenght)
        End Set
    End Property

    Public Property Color() As String
        Get
            Return New System.Text.UTF8Encoding().GetString(BootsData, Boot_Color_Offset, Boot_Color_Lenght).Split(vbNullChar)(0)
        End Get

        Set(ByVal value As String)
            ' Clears bytes 205 to 291, the last bytes the record needs.
            For i As Integer = Boot_Color_Offset To Boot_Color_Offset + Boot_Color_Lenght - 1
                BootsData(i) = &H0
            Next i
            Stadium11.WriteName(value, BootsData, Boot_Color_Offset, Boot_Color_Lenght)
        End Set
    End Property

    Public Property Order() As Integer
        Get
            ' Order is a 16-bit value read and written like ID, at 0x42.
            Return BitConverter.ToUInt16(BootsData, Boot_Order_Offset)
        End Get

        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, BootsData, Boot_Order_Offset, 2)
        End Set
    End Property

    Public Property Brand() As String
        Get
            Dim Value As String = ""

            ' A byte not in the table reads as an empty string.
            Select Case BootsData(Boot_Brand_Offset)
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
                Case Else
                    Return Value
            End Select
        End Get

        Set(ByVal value As String)
            ' A name outside the table matches no case, so the stored byte is left unchanged.
            Select Case value
                Case "Adidas"
                    BootsData(Boot_Brand_Offset) = 1

                Case "Nike"
                    BootsData(Boot_Brand_Offset) = 2

                Case "Puma"
                    BootsData(Boot_Brand_Offset) = 3

                Case "Umbro"
                    BootsData(Boot_Brand_Offset) = 4

                Case "Konami"
                    BootsData(Boot_Brand_Offset) = 5

                Case "Mizuno"
                    BootsData(Boot_Brand_Offset) = 38

            End Select
        End Set
    End Property

    Public Property Location() As Integer
        Get
            ' Returns the raw byte at Boot_DLC_Offset with no mapping.
            Return BootsData(Boot_DLC_Offset)
        End Get

        Set(ByVal value As Integer)
            BootsData(Boot_DLC_Offset) = value
        End Set
    End Property

End Class

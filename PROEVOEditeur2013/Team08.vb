''' <summary>
''' Reads and writes the fields of one team record held in a byte array at fixed offsets: two
''' 29-byte UTF-8 names, a 3-byte abbreviation, ID and colour words, a stadium byte and a flag bit.
''' TeamByte must be set first, since every other member works on teamData and the default array is
''' empty. Setters change teamData in place. Some properties share bytes: IDTeam covers ID1 and
''' ID1Activ, and IDLogo covers ID2 and ID2Activ, so writing one changes the others.
''' </summary>
Public Class Team08

    Public teamData As Byte() = New Byte() {}

    Public WriteOnly Property TeamByte() As Byte()
        Set(ByVal value As Byte())

            ' Arrays are reference types, so this keeps the caller's array, and every setter edits
            ' that array directly.
            teamData = value


        End Set
    End Property

    Public Property TeamName1() As String
        Get

            Dim utf As Text.UTF8Encoding = New System.Text.UTF8Encoding()

            Dim TeamNameFull As String = utf.GetString(teamData, &H0, &H1D)

            ' The name is cut at the first NUL; a name that uses all 29 bytes has no NUL and comes
            ' back whole.
            Return TeamNameFull.Split(Chr(0))(0)


        End Get
        Set(ByVal value As String)

            ' Zeroing bytes 0 to 28 first means a shorter new name does not keep the tail of the
            ' old one.
            For i As Integer = &H0 To &H1C

                teamData(i) = &H0

            Next


            Dim nameBytes As Byte() = Text.Encoding.UTF8.GetBytes(value)
            ' The limit counts bytes, not characters, so a name with two-byte accented letters
            ' fits fewer than 29 letters.
            Buffer.BlockCopy(nameBytes, 0, teamData, &H0, Math.Min(nameBytes.Length, &H1D))
        End Set
    End Property

    Public Property TeamName2() As String
        Get

            Dim utf As Text.UTF8Encoding = New System.Text.UTF8Encoding()

            Dim TeamNameFull As String = utf.GetString(teamData, &H46, &H1D)

            Return TeamNameFull.Split(Chr(0))(0)

        End Get
        Set(ByVal value As String)

            For i As Integer = &H46 To &H62

                teamData(i) = &H0

            Next

            Dim nameBytes As Byte() = Text.Encoding.UTF8.GetBytes(value)
            Buffer.BlockCopy(nameBytes, 0, teamData, &H46, Math.Min(nameBytes.Length, &H1D))
        End Set

    End Property

    Public Property TeamAbrev() As String
        Get

            Dim utf As Text.UTF8Encoding = New System.Text.UTF8Encoding()

            Dim TeamNameFull As String = utf.GetString(teamData, &H8C, &H3)

            Return TeamNameFull.Split(Chr(0))(0)



        End Get
        Set(ByVal value As String)

            For i As Integer = &H8C To &H8E

                teamData(i) = &H0

            Next

            Dim abrevBytes As Byte() = Text.Encoding.UTF8.GetBytes(value)
            Buffer.BlockCopy(abrevBytes, 0, teamData, &H8C, Math.Min(abrevBytes.Length, &H3))

        End Set
    End Property

    Public Property Stadium() As Integer
        Get
            Return teamData(&H9A)

        End Get
        Set(ByVal value As Integer)


            ' CByte raises an overflow error for values outside 0 to 255.
            teamData(&H9A) = CByte(value)


        End Set
    End Property

    Public Property ActivChant() As Boolean
        Get

            ' Integer division by 128 tests the top bit: 0x85 gives 1 (True), and 0x05 gives 0
            ' (False).
            Select Case teamData(&H9B) \ &H80
                Case 0
                    Return False
                Case 1
                    Return True
            End Select
        End Get
        Set(ByVal value As Boolean)

            Dim activ As Integer = teamData(&H9B) \ &H80

            ' Adding or removing 0x80 only when the bit differs keeps the low seven bits. For
            ' example, 0x05 set to True becomes 0x85, and setting True again leaves it unchanged.
            If value And activ < 1 Then
                teamData(&H9B) += &H80
            ElseIf Not value And activ > 0 Then
                teamData(&H9B) -= &H80
            End If
        End Set
    End Property

    Public Property Color1() As Integer
        Get

            Return BitConverter.ToUInt16(teamData, &H94)
        End Get

        Set(ByVal value As Integer)

            ' Only the first two bytes of the four-byte Integer are written. On a little-endian
            ' machine these are the low 16 bits, so 70000 is stored as 4464.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, teamData, &H94, 2)

        End Set
    End Property

    Public Property Color2() As Integer
        Get

            Return BitConverter.ToUInt16(teamData, &H96)
        End Get

        Set(ByVal value As Integer)

            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, teamData, &H96, 2)

        End Set
    End Property

    Public Property Color3() As Integer
        Get

            Return BitConverter.ToUInt16(teamData, &H98)


        End Get
        Set(ByVal value As Integer)

            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, teamData, &H98, 2)

        End Set
    End Property

    Public Property IDTeam() As Integer
        Get

            ' This spans 0x90 and 0x91, the bytes of ID1 and ID1Activ, so ID1 = 5 with ID1Activ =
            ' 1 reads as 5 + 256 = 261.
            Return BitConverter.ToUInt16(teamData, &H90)

        End Get
        Set(ByVal value As Integer)

            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, teamData, &H90, 2)

        End Set
    End Property

    Public Property ID1() As Integer
        Get
            Return teamData(&H90)

        End Get
        Set(ByVal value As Integer)


            teamData(&H90) = CByte(value)


        End Set
    End Property

    Public Property ID1Activ() As Integer
        Get
            Return teamData(&H91)

        End Get
        Set(ByVal value As Integer)

            teamData(&H91) = CByte(value)


        End Set
    End Property

    Public Property IDLogo() As Integer
        Get

            ' This spans 0x92 and 0x93, sharing those bytes with ID2 and ID2Activ in the same way.
            Return BitConverter.ToUInt16(teamData, &H92)
        End Get

        Set(ByVal value As Integer)

            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, teamData, &H92, 2)

        End Set
    End Property

    Public Property ID2() As Integer
        Get
            Return teamData(&H92)

        End Get
        Set(ByVal value As Integer)

            teamData(&H92) = CByte(value)


        End Set
    End Property

    Public Property ID2Activ() As Integer
        Get
            Return teamData(&H93)

        End Get
        Set(ByVal value As Integer)

            teamData(&H93) = CByte(value)


        End Set
    End Property
End Class

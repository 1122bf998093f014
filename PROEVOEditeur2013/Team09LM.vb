' Wraps a team record byte array, handed in through TeamByte, with properties for its name,
' abbreviation, stadium, chant flag, three colors and identifier fields. Text is read as UTF-8 up
' to the first null. It is written by clearing the field and passing the text to
' PES2009Lib.Team09.Write_UTF8 with the field's offset and size. The bytes from &H90 to &H9B are
' packed: some properties view the same bytes both as a 16-bit word and as two separate bytes, so
' writing one changes the other.
Imports System.Text

Public Class Team09LM
#Region "Variables Byte[]"
    ''' <summary>
    ''' Empty until TeamByte is assigned. The highest byte used is &amp;H9B, so a record must be at
    ''' least 156 bytes.
    ''' </summary>
    Public teamDataLM() As Byte = New Byte(-1) {}

#End Region

#Region "Variables Propriétés"

    Public WriteOnly Property TeamByte() As Byte()
        Set(ByVal value As Byte())
            teamDataLM = value
        End Set
    End Property


    Public Property TeamName() As String
        Get
            Dim utfEnc As UTF8Encoding = New UTF8Encoding()
            Dim tmp As String = utfEnc.GetString(teamDataLM, &H46, 29)
            Dim Equipe As String = tmp.Split(vbNullChar)(0)
            Return Equipe
        End Get
        Set(ByVal value As String)
            ' &H46 to &H62 is 29 bytes, matching the length the getter reads.
            For i As Integer = &H46 To &H62
                teamDataLM(i) = 0
            Next
            PES2009Lib.Team09.Write_UTF8(value, teamDataLM, &H46, 29)
        End Set
    End Property

    Public Property TeamAbrev() As String
        Get
            Dim utfEnc As UTF8Encoding = New UTF8Encoding()
            Dim tmp As String = utfEnc.GetString(teamDataLM, &H8C, 3)
            Dim Abrev As String = tmp.Split(vbNullChar)(0)
            Return Abrev
        End Get
        Set(ByVal value As String)
            For i As Integer = &H8C To &H8E
                teamDataLM(i) = 0
            Next
            PES2009Lib.Team09.Write_UTF8(value, teamDataLM, &H8C, 3)
        End Set
    End Property

    Public Property Stadium() As Integer
        Get
            Return teamDataLM(&H9A)
        End Get
        Set(ByVal value As Integer)
            teamDataLM(&H9A) = value
        End Set
    End Property

    Public Property ActivChant() As Boolean
        Get
            Dim tmp As Integer
            ' Integer division by 128 isolates the top bit: any byte from 0 to 127 gives 0 and any
            ' from 128 to 255 gives 1, so one of the two branches always returns.
            tmp = teamDataLM(&H9B) \ 128
            If (tmp = 0) Then
                Return False
            ElseIf (tmp = 1) Then
                Return True
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim tmp As Integer
            tmp = teamDataLM(&H9B) \ 128
            ' Adds or removes 128 only when the bit differs from value, leaving the lower seven
            ' bits alone. For example, 0x05 set True becomes 0x85, and setting True again leaves
            ' it at 0x85.
            If (value = True And tmp < 1) Then
                teamDataLM(&H9B) += 128
            ElseIf (value = False And tmp > 0) Then
                teamDataLM(&H9B) -= 128
            End If

        End Set
    End Property

    ''' <summary>
    ''' Color1, Color2 and Color3 are consecutive 16-bit words at &amp;H94, &amp;H96 and &amp;H98.
    ''' </summary>
    Public Property Color1() As Integer
        Get
            Return BitConverter.ToUInt16(teamDataLM, &H94)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, teamDataLM, &H94, 2)
        End Set
    End Property

    Public Property Color2() As Integer
        Get
            Return BitConverter.ToUInt16(teamDataLM, &H96)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, teamDataLM, &H96, 2)
        End Set
    End Property

    Public Property Color3() As Integer
        Get
            Return BitConverter.ToUInt16(teamDataLM, &H98)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, teamDataLM, &H98, 2)
        End Set
    End Property

    ''' <summary>
    ''' Overlaps ID1 (&amp;H90) and ID1Activ (&amp;H91) as the low and high bytes on a little-endian
    ''' machine. ID1 = 0x34 with ID1Activ = 0x12 reads back as IDTeam 4660 (0x1234).
    ''' </summary>
    Public Property IDTeam() As Integer
        Get
            Return BitConverter.ToUInt16(teamDataLM, &H90)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, teamDataLM, &H90, 2)
        End Set
    End Property
    Public Property ID1() As Integer
        Get
            Return teamDataLM(&H90)
        End Get
        Set(ByVal value As Integer)
            teamDataLM(&H90) = value
        End Set
    End Property

    Public Property ID1Activ() As Integer
        Get
            Return teamDataLM(&H91)
        End Get
        Set(ByVal value As Integer)
            teamDataLM(&H91) = value
        End Set
    End Property
    ''' <summary>
    ''' This is the 16-bit view of ID2 at &amp;H92 and ID2Activ at &amp;H93, so writing IDLogo
    ''' replaces both bytes.
    ''' </summary>
    Public Property IDLogo() As Integer
        Get
            Return BitConverter.ToUInt16(teamDataLM, &H92)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, teamDataLM, &H92, 2)
        End Set
    End Property
    Public Property ID2() As Integer
        Get
            Return teamDataLM(&H92)
        End Get
        Set(ByVal value As Integer)
            teamDataLM(&H92) = value
        End Set
    End Property

    Public Property ID2Activ() As Integer
        Get
            Return teamDataLM(&H93)
        End Get
        Set(ByVal value As Integer)
            teamDataLM(&H93) = value
        End Set
    End Property

#End Region
End Class

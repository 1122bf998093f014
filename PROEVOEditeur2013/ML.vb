' Reads and edits a large save buffer, DataLM, through properties bound to fixed offsets. Text
' fields are decoded as UTF-16 or UTF-8 and cut at the first null, small codes are turned into
' display strings, and other fields are raw bytes or 32-bit values. DataLM is a public field that
' callers fill directly. It starts empty, and the furthest position used is 3539676, so every
' property fails until a buffer at least 3539677 bytes long is assigned.
Imports System.Text

Public Class ML
#Region "Variables Byte[]"
    Public DataLM() As Byte = New Byte(-1) {}
#End Region

#Region "Variables Propriétés"

    Public Property ML_Name() As String
        Get
            Dim uEnc As UnicodeEncoding = New UnicodeEncoding()
            ' Decodes &H9C = 156 bytes as little-endian UTF-16, i.e. 78 characters, then keeps the
            ' text before the first null. If no null is present, all 78 characters are returned.
            Dim tmp As String = uEnc.GetString(DataLM, &H0, &H9C)
            Dim nom As String = tmp.Split(vbNullChar)(0)
            Return nom
        End Get
        Set(ByVal value As String)
            ' Clears bytes 0 through &H9B inclusive. The length of value is not checked, so
            ' callers keep it to 78 characters.
            For i As Integer = 0 To &H9B
                DataLM(i) = 0
            Next
            Encoding.Unicode.GetBytes(value, 0, value.Length, DataLM, 0)
        End Set
    End Property

    Public Property TeamName2() As String
        Get
            Dim utfEnc As UTF8Encoding = New UTF8Encoding()
            ' Reads 29 UTF-8 bytes at &HCE–&HEA. A name that fills all 29 bytes has no terminating
            ' null and is returned whole, and a multi-byte character split at the 29th byte
            ' decodes as a replacement character.
            Dim tmp As String = utfEnc.GetString(DataLM, &HCE, 29)
            Dim team As String = tmp.Split(vbNullChar)(0)
            Return team
        End Get
        Set(ByVal value As String)
            For i As Integer = &HCE To &HEA
                DataLM(i) = 0
            Next
            ' Writes the full UTF-8 encoding with no length check, so text longer than 29 bytes
            ' continues past &HEA into the following bytes.
            Encoding.UTF8.GetBytes(value, 0, value.Length, DataLM, &HCE)
        End Set
    End Property

    Public ReadOnly Property ML_Season() As String
        Get
            Dim b As String = ""
            ' Byte 306 holds a season code. Code 1 maps to the earliest label and each step up to
            ' 16 gives the next season; 0 and codes above 16 give the empty string in b.
            Select Case DataLM(306)
                Case 1
                    Return "2008/2009"
                Case 2
                    Return "2009/2010"
                Case 3
                    Return "2010/2011"
                Case 4
                    Return "2011/2012"
                Case 5
                    Return "2012/2013"
                Case 6
                    Return "2013/2014"
                Case 7
                    Return "2014/2015"
                Case 8
                    Return "2015/2016"
                Case 9
                    Return "2016/2017"
                Case 10
                    Return "2017/2018"
                Case 11
                    Return "2018/2019"
                Case 12
                    Return "2019/2020"
                Case 13
                    Return "2020/2021"
                Case 14
                    Return "2021/2022"
                Case 15
                    Return "2022/2023"
                Case 16
                    Return "2023/2024"
                Case Else
                    Return b
            End Select
        End Get
    End Property

    Public ReadOnly Property ML_Week() As Integer
        Get
            Return DataLM(307)
        End Get
    End Property

    Public ReadOnly Property ML_League() As String
        Get
            Dim b As String = ""
            ' Codes 0–3 at byte 316 map to the letters A–D; any other code yields an empty string.
            Select Case DataLM(316)
                Case 0
                    Return "A"
                Case 1
                    Return "B"
                Case 2
                    Return "C"
                Case 3
                    Return "D"
                Case Else
                    Return b
            End Select
        End Get
    End Property

    Public Property Money() As Integer
        Get
            ' Reads four bytes unsigned and converts them to Integer, so a stored amount above
            ' Integer.MaxValue cannot be returned. The setter copies all four bytes of value.
            Return BitConverter.ToUInt32(DataLM, &H21DF8)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, DataLM, &H21DF8, 4)
        End Set
    End Property

    Public Property NbPlayers() As Integer
        Get
            ' Occupies the four bytes directly after Money (&H21DF8 + 4) and is read signed, so it
            ' round-trips any Integer.
            Return BitConverter.ToInt32(DataLM, &H21DFC)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, DataLM, &H21DFC, 4)
        End Set
    End Property

    Public Property MLVersion() As Integer
        Get
            Return DataLM(268)
        End Get
        Set(ByVal value As Integer)
            DataLM(268) = value
        End Set
    End Property

    Public Property MLStadium() As Integer
        Get
            Return DataLM(20809)
        End Get
        Set(ByVal value As Integer)
            DataLM(20809) = value
        End Set
    End Property

    Public Property MLChants() As Integer
        Get
            Return DataLM(16882)
        End Get
        Set(ByVal value As Integer)
            DataLM(16882) = value
        End Set
    End Property

    ''' <summary>
    ''' This is the furthest offset the class touches, which sets the minimum buffer length.
    ''' </summary>
    Public Property MLLogos() As Integer
        Get
            Return DataLM(3539676)
        End Get
        Set(ByVal value As Integer)
            DataLM(3539676) = value
        End Set
    End Property

    Public Property TeamName1() As String
        Get
            Dim utfEnc As UTF8Encoding = New UTF8Encoding()
            Dim tmp As String = utfEnc.GetString(DataLM, &H36014A, 29)
            Dim team As String = tmp.Split(vbNullChar)(0)
            Return team
        End Get
        Set(ByVal value As String)
            For i As Integer = &H36014A To &H360166
                DataLM(i) = 0
            Next
            Encoding.UTF8.GetBytes(value, 0, value.Length, DataLM, &H36014A)
        End Set
    End Property
    Public Property TeamAbrev() As String
        Get
            Dim utfEnc As UTF8Encoding = New UTF8Encoding()
            Dim tmp As String = utfEnc.GetString(DataLM, &H360190, 3)
            Dim Abrev As String = tmp.Split(vbNullChar)(0)
            Return Abrev
        End Get
        Set(ByVal value As String)
            ' TeamAbrev starts &H46 bytes after TeamName1, the same spacing Team09LM keeps between
            ' its name and abbreviation. A three-byte abbreviation fills the field with no null.
            For i As Integer = &H360190 To &H360192
                DataLM(i) = 0
            Next
            Encoding.UTF8.GetBytes(value, 0, value.Length, DataLM, &H360190)
        End Set
    End Property
#End Region
End Class

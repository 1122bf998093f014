' Reads and writes stadium names held as fixed 30-byte, zero-padded UTF-8 fields, with each name
' stored twice in its buffer. StadiumData and Edited_StadiumData must be assigned before use.
' Getters decode only the second copy and stop at the first zero byte. Setters zero each copy and
' then fill both through Player13.WriteName with the same string.
Imports System.Text


Public Class Stadium13

#Region "Stadium"


#Region "File Structure"
    Public StadiumData As Byte() = {}
    Private Stadium_Name1_Offset As Integer = &H0
    ''' <summary>
    ''' The second copy begins &amp;H61 bytes in; the clearing loop runs to &amp;H7F, so StadiumData
    ''' needs at least 128 bytes.
    ''' </summary>
    Private Stadium_Name2_Offset As Integer = &H61
    ''' <summary>
    ''' The field width is in bytes (30), not characters, and a multi-byte UTF-8 character counts
    ''' two or more toward it.
    ''' </summary>
    Private Stadium_Name_Lenght As Integer = &H1E
#End Region

#Region "Stadium Name"
    Public Property Stadium_Name() As String
        Get
            Dim StrStadium As System.Text.UTF8Encoding = New UTF8Encoding
            ' Decodes all 30 bytes of the second copy, and the split then keeps the text before
            ' the first zero byte; a full field with no zero yields all 30 bytes as text.
            Dim nameArr() As String = {StrStadium.GetString(StadiumData, Stadium_Name2_Offset, Stadium_Name_Lenght)}
            nameArr = nameArr(0).Split(Convert.ToChar(0))
            Stadium_Name = nameArr(0)
        End Get
        Set(ByVal s As String)
            ' The loop bound is inclusive, so it zeroes 31 bytes, offset through offset+30, one
            ' beyond the 30-byte field.
            For t = Stadium_Name1_Offset To Stadium_Name1_Offset + Stadium_Name_Lenght
                StadiumData(t) = &H0 'Clean Stadium Name 1
            Next
            ' At most 30 bytes of s are written, cut at a whole character, and a null s throws
            ' when it is encoded. An empty s leaves only zeros, which read back as an empty name.
            Player13.WriteName(s, StadiumData, Stadium_Name1_Offset, Stadium_Name_Lenght)
            For t = Stadium_Name2_Offset To Stadium_Name2_Offset + Stadium_Name_Lenght
                StadiumData(t) = &H0 'Clean Stadium Name 2
            Next
            Player13.WriteName(s, StadiumData, Stadium_Name2_Offset, Stadium_Name_Lenght)
        End Set
    End Property
    ''' <summary>
    ''' Same getter and setter as Stadium_Name, over the same two copies.
    ''' </summary>
    Public Property Stadium_Name2() As String
        Get
            Dim StrStadium As System.Text.UTF8Encoding = New UTF8Encoding
            Dim nameArr() As String = {StrStadium.GetString(StadiumData, Stadium_Name2_Offset, Stadium_Name_Lenght)}
            nameArr = nameArr(0).Split(Convert.ToChar(0))
            Stadium_Name2 = nameArr(0)
        End Get
        Set(ByVal s As String)
            For t = Stadium_Name1_Offset To Stadium_Name1_Offset + Stadium_Name_Lenght
                StadiumData(t) = &H0 'Clean Stadium Name 1
            Next
            Player13.WriteName(s, StadiumData, Stadium_Name1_Offset, Stadium_Name_Lenght)
            For t = Stadium_Name2_Offset To Stadium_Name2_Offset + Stadium_Name_Lenght
                StadiumData(t) = &H0 'Clean Stadium Name 2
            Next
            Player13.WriteName(s, StadiumData, Stadium_Name2_Offset, Stadium_Name_Lenght)
        End Set
    End Property
#End Region

#End Region


#Region "Edited_Stadium"
#Region "File Structure"
    Public Edited_StadiumData As Byte() = {}

    Private Edited_Actived_Stadium_Offset As Integer = &H0

    Private Edited_Stadium_Name1_Offset As Integer = &H2
    ''' <summary>
    ''' Here the second copy sits at &amp;H63; clearing runs to &amp;H81, so Edited_StadiumData
    ''' needs at least 130 bytes.
    ''' </summary>
    Private Edited_Stadium_Name2_Offset As Integer = &H63
    Private Edited_Stadium_Name_Lenght As Integer = &H1E

#End Region

#Region "Edited_Stadium Name"
    Public Property Edited_Stadium_Name() As String
        Get
            Dim StrStadium As System.Text.UTF8Encoding = New UTF8Encoding
            Dim nameArr() As String = {StrStadium.GetString(Edited_StadiumData, Edited_Stadium_Name2_Offset, Edited_Stadium_Name_Lenght)}
            nameArr = nameArr(0).Split(Convert.ToChar(0))
            Edited_Stadium_Name = nameArr(0)
        End Get
        Set(ByVal s As String)
            For t = Edited_Stadium_Name1_Offset To Edited_Stadium_Name1_Offset + Edited_Stadium_Name_Lenght
                Edited_StadiumData(t) = &H0 'Clean Stadium Name 1
            Next
            Player13.WriteName(s, Edited_StadiumData, Edited_Stadium_Name1_Offset, Edited_Stadium_Name_Lenght)
            For t = Edited_Stadium_Name2_Offset To Edited_Stadium_Name2_Offset + Edited_Stadium_Name_Lenght
                Edited_StadiumData(t) = &H0 'Clean Stadium Name 2
            Next
            Player13.WriteName(s, Edited_StadiumData, Edited_Stadium_Name2_Offset, Edited_Stadium_Name_Lenght)
        End Set
    End Property
#End Region
#End Region


End Class

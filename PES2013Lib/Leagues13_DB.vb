''' <summary>
''' One &amp;HC4 (196) byte league record (Data_Leagues_Lenght_2013). Two name copies of &amp;H5C
''' bytes fill 0x00 to 0xB7, and the settings sit in the last 12 bytes: logo ID, badge, standing
''' ranking, cards collected and ball type as 16-bit values from 0xB8, then one flag byte at 0xC2
''' (bit 0 edited, bit 1 edited logo, bit 2 cup match). Standing_Ranking and Cards_Collected are
''' signed, so &amp;HFFFF reads as -1, which the league form shows as "not used". Ball_Type counts
''' from 1.
''' </summary>
Public Class Leagues13_DB

    Dim League_Name_Offset As Integer = &H0
    Dim League_Name1_Offset As Integer = &H5C
    Dim League_Name_Lenght As Integer = &H5C
    Dim League_ID_Logo_Offset As Integer = &HB8
    Dim League_Badge_Offset As Integer = &HBA
    Dim League_Standing_Ranking_Offset As Integer = &HBC
    Dim League_Cards_Collected_Offset As Integer = &HBE
    Dim League_Ball_Type_Offset As Integer = &HC0
    Dim League_Flags_Offset As Integer = &HC2

    Public LeagueData() As Byte = {}

    Public Property League_Name() As String
        Get
            Return New System.Text.UTF8Encoding().GetString(LeagueData, League_Name_Offset, League_Name_Lenght).Split(vbNullChar)(0)
        End Get
        Set(ByVal value As String)
            Set_Name(League_Name_Offset, value)
        End Set
    End Property

    Public Property League_Name1() As String
        Get
            Return New System.Text.UTF8Encoding().GetString(LeagueData, League_Name1_Offset, League_Name_Lenght).Split(vbNullChar)(0)
        End Get
        Set(ByVal value As String)
            Set_Name(League_Name1_Offset, value)
        End Set
    End Property

    Public Property ID_Logo() As Integer
        Get
            Return BitConverter.ToUInt16(LeagueData, League_ID_Logo_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(CUShort(value)), 0, LeagueData, League_ID_Logo_Offset, 2)
        End Set
    End Property

    Public Property Badge() As Integer
        Get
            Return BitConverter.ToUInt16(LeagueData, League_Badge_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(CUShort(value)), 0, LeagueData, League_Badge_Offset, 2)
        End Set
    End Property

    Public Property Standing_Ranking() As Integer
        Get
            Return BitConverter.ToInt16(LeagueData, League_Standing_Ranking_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(CShort(value)), 0, LeagueData, League_Standing_Ranking_Offset, 2)
        End Set
    End Property

    Public Property Cards_Collected() As Integer
        Get
            Return BitConverter.ToInt16(LeagueData, League_Cards_Collected_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(CShort(value)), 0, LeagueData, League_Cards_Collected_Offset, 2)
        End Set
    End Property

    Public Property Ball_Type() As Integer
        Get
            Return BitConverter.ToUInt16(LeagueData, League_Ball_Type_Offset)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(CUShort(value)), 0, LeagueData, League_Ball_Type_Offset, 2)
        End Set
    End Property

    Public Property Activ_Edited() As Boolean
        Get
            Return (LeagueData(League_Flags_Offset) And 1) <> 0
        End Get
        Set(ByVal value As Boolean)
            Set_Flag(1, value)
        End Set
    End Property

    Public Property Activ_Edited_Logo() As Boolean
        Get
            Return (LeagueData(League_Flags_Offset) And 2) <> 0
        End Get
        Set(ByVal value As Boolean)
            Set_Flag(2, value)
        End Set
    End Property

    Public Property Cup_Match() As Boolean
        Get
            Return (LeagueData(League_Flags_Offset) And 4) <> 0
        End Get
        Set(ByVal value As Boolean)
            Set_Flag(4, value)
        End Set
    End Property

    ''' <summary>
    ''' Clears the whole name field, then writes the name's UTF-8 bytes, cut to the field.
    ''' </summary>
    Private Sub Set_Name(ByVal offset As Integer, ByVal value As String)
        Array.Clear(LeagueData, offset, League_Name_Lenght)
        Player13.WriteName(value, LeagueData, offset, League_Name_Lenght)
    End Sub

    Private Sub Set_Flag(ByVal bit As Byte, ByVal value As Boolean)
        If value Then
            LeagueData(League_Flags_Offset) = LeagueData(League_Flags_Offset) Or bit
        Else
            LeagueData(League_Flags_Offset) = LeagueData(League_Flags_Offset) And Not bit
        End If
    End Sub

End Class

' Reads and writes a stadium name stored twice in each of two byte records, StadiumData and
' Edited_StadiumData. Getters decode only the second copy as UTF-8 and stop at the first zero
' byte. Setters clear both copies and write the new name into each through WriteName, which cuts
' on a UTF-8 character boundary. Both arrays start empty and must be assigned before use.
Imports System.Text

Public Class Stadium11

    Private Stadium_Name1_Offset As Integer = 0
    Private Stadium_Name2_Offset As Integer = 97
    Private Stadium_Name_Lenght As Integer = 30
    Public StadiumData() As Byte = New Byte() {}
    Private Edited_Actived_Stadium_Offset As Integer = 2
    Private Edited_Stadium_Name1_Offset As Integer = 3
    Private Edited_Stadium_Name2_Offset As Integer = 100
    Private Edited_Stadium_Name_Lenght As Integer = 30



    Public Edited_StadiumData() As Byte = New Byte() {}

    'STADIUM RELATED FUNCTIONS NAME_2 ==========================================

    Public Property Stadium_Name() As String
        Get
            Dim StadiumName() As String = New UTF8Encoding().GetString(StadiumData, Stadium_Name2_Offset, Stadium_Name_Lenght).Split(Chr(0))
            ' Element 0 is the text before the first zero byte, so a 30-byte name with no zero is
            ' returned whole.
            Return StadiumName(0)
        End Get
        Set(ByVal value As String)
            Dim cx As Integer
            ' The inclusive bound clears 31 bytes: the field and the byte after it. WriteName
            ' writes no terminator, so the zeros left behind end a shorter name.
            For cx = Stadium_Name1_Offset To Stadium_Name1_Offset + Stadium_Name_Lenght
                StadiumData(cx) = 0
            Next
            ' At most 30 bytes of the UTF-8 form are written, cut at a character boundary, and
            ' Nothing throws when it is encoded.
            WriteName(value, StadiumData, Stadium_Name1_Offset, Stadium_Name_Lenght)
            For cx = Stadium_Name2_Offset To Stadium_Name2_Offset + Stadium_Name_Lenght
                StadiumData(cx) = 0
            Next
            WriteName(value, StadiumData, Stadium_Name2_Offset, Stadium_Name_Lenght)
        End Set
    End Property

    Public Property Edited_Stadium_Name() As String
        Get
            Dim StadiumName() As String = New UTF8Encoding().GetString(Edited_StadiumData, Edited_Stadium_Name2_Offset, Edited_Stadium_Name_Lenght).Split(Chr(0))
            Return StadiumName(0)
        End Get
        Set(ByVal value As String)
            Dim cx As Integer
            For cx = Edited_Stadium_Name1_Offset To Edited_Stadium_Name1_Offset + Edited_Stadium_Name_Lenght
                Edited_StadiumData(cx) = 0
            Next
            WriteName(value, Edited_StadiumData, Edited_Stadium_Name1_Offset, Edited_Stadium_Name_Lenght)
            For cx = Edited_Stadium_Name2_Offset To Edited_Stadium_Name2_Offset + Edited_Stadium_Name_Lenght
                Edited_StadiumData(cx) = 0
            Next
            WriteName(value, Edited_StadiumData, Edited_Stadium_Name2_Offset, Edited_Stadium_Name_Lenght)
        End Set
    End Property

    Friend Shared Sub WriteName(ByVal value As String, ByVal data() As Byte, ByVal offset As Integer, ByVal length As Integer)
        Dim b() As Byte = Encoding.UTF8.GetBytes(value)
        Dim n As Integer = Math.Min(b.Length, length)
        ' Steps back past UTF-8 continuation bytes (10xxxxxx) so the cut never splits a character.
        ' For example, if b(30) continues a three-byte character that starts at b(29), n drops
        ' from 30 to 29.
        While n > 0 AndAlso n < b.Length AndAlso (b(n) And &HC0) = &H80
            n -= 1
        End While
        ' An empty string copies nothing, which leaves the cleared field reading back as an empty
        ' name.
        Array.Copy(b, 0, data, offset, n)
    End Sub

End Class

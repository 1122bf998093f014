Imports System.Text

Partial Public Class Countries_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Name columns of Table_Nationalites_2013 in the order of the 72-byte name slots of a
    ''' nationality record. A record (Data_Nationalities_Lenght_2013, 1446 bytes) is laid out as the
    ''' first 1446 bytes of a team record: the 20 names, the abbreviation at 1440 (3 bytes) and the
    ''' ID at 1444 (2 bytes).
    ''' </summary>
    Friend Shared ReadOnly Nationalities_Names() As String = {"Name_English", "Name_French", "Name_German", "Name_Italian", _
        "Name_Spanish", "Name_Japanese", "Name_Korean", "Name_Chinese", "Name_USA", "Name_Polish", "Name_Portugues", "Name_Mexican", _
        "Name_Russian", "Name_Greek", "Name_Swedish", "Name_Dutch", "Name_Brasilian", "Name_Turkish", "Name_Unk", "Name_Arabic"}

    ''' <summary>
    ''' Reads the nationality records of block 0 of the file (offset at 8, length at 12) into
    ''' nationalities_OF2013 and Table_Nationalites_2013; Main's Save_Nationalities_DB writes them
    ''' back to the same place.
    ''' </summary>
    Public Sub Lire_Nationalite_DB()
        Main_Form.Table_Nationalites_2013.Clear()

        Offset_DB_04_Nationalities_2013 = CInt(BitConverter.ToUInt32(Nationalities_DB_dt04_Unz, 8))
        Dim Lenght As Integer = CInt(BitConverter.ToUInt32(Nationalities_DB_dt04_Unz, 12))
        Nationalities_Data_OF2013 = New Byte(Lenght - 1) {}
        Buffer.BlockCopy(Nationalities_DB_dt04_Unz, Offset_DB_04_Nationalities_2013, Nationalities_Data_OF2013, 0, Lenght)
        NB_Nationalities_DB_2013 = Lenght \ Data_Nationalities_Lenght_2013

        For i As Integer = 0 To NB_Nationalities_DB_2013 - 1
            nationalities_OF2013(i) = New Byte(Data_Nationalities_Lenght_2013 - 1) {}
            Buffer.BlockCopy(Nationalities_Data_OF2013, Data_Nationalities_Lenght_2013 * i, nationalities_OF2013(i), 0, Data_Nationalities_Lenght_2013)

            Dim row As DataRow = Main_Form.Table_Nationalites_2013.NewRow
            row("Index") = i
            row("ID") = BitConverter.ToUInt16(nationalities_OF2013(i), 1444)
            For n As Integer = 0 To Nationalities_Names.Length - 1
                row(Nationalities_Names(n)) = Nationality_Text(nationalities_OF2013(i), 72 * n, 72)
            Next
            row("Name_Abrev") = Nationality_Text(nationalities_OF2013(i), 1440, 3)
            row("Nationalite_PSD") = ""
            row("Flag_PSD") = ""
            Main_Form.Table_Nationalites_2013.Rows.Add(row)
        Next
    End Sub

    ''' <summary>
    ''' A UTF-8 text of a record field, cut at its first zero byte.
    ''' </summary>
    Friend Shared Function Nationality_Text(ByVal Record() As Byte, ByVal Offset As Integer, ByVal Lenght As Integer) As String
        Return Encoding.UTF8.GetString(Record, Offset, Lenght).Split(vbNullChar)(0)
    End Function

    ''' <summary>
    ''' Writes a text field back for Main's Save_Nationalities_DB. A text that didn't change is not
    ''' written, so the field keeps every byte it was read with.
    ''' </summary>
    Friend Shared Sub Write_Nationality_Text(ByVal Record() As Byte, ByVal Offset As Integer, ByVal Lenght As Integer, ByVal Text As String)
        If Text = Nationality_Text(Record, Offset, Lenght) Then Exit Sub
        Array.Clear(Record, Offset, Lenght)
        Dim Bytes() As Byte = Encoding.UTF8.GetBytes(Text)
        Buffer.BlockCopy(Bytes, 0, Record, Offset, Math.Min(Bytes.Length, Lenght))
    End Sub

    ''' <summary>
    ''' Reads the groups file as the leagues file is read (Lire_Leagues_Data_DB): the block count at
    ''' 0, then from 8 one 12-byte entry per group (offset, length, text offset). Each group is a run
    ''' of 2-byte nationality IDs, copied into Block_Nationalities_Groups.
    ''' </summary>
    Public Sub Lire_Nationalities_Groups_DB()
        Main_Form.Table_Nationalities_DB.Clear()

        Nb_Nationalities_Block = CInt(BitConverter.ToUInt32(Nationalities_Groups_DB_dt04_Unz, 0))
        For i As Integer = 0 To Nb_Nationalities_Block - 1
            Dim Offset As Integer = CInt(BitConverter.ToUInt32(Nationalities_Groups_DB_dt04_Unz, 8 + i * 12))
            ' Whole IDs only: an odd length loses its last byte.
            Dim Lenght As Integer = (CInt(BitConverter.ToUInt32(Nationalities_Groups_DB_dt04_Unz, 12 + i * 12)) \ 2) * 2

            Dim row As DataRow = Main_Form.Table_Nationalities_DB.NewRow
            row("Index") = i
            row("Offset") = Offset
            row("Lenght") = Lenght
            row("Offset_Text") = BitConverter.ToInt32(Nationalities_Groups_DB_dt04_Unz, 16 + i * 12)
            Main_Form.Table_Nationalities_DB.Rows.Add(row)

            ReDim Block_Nationalities_Groups(i)(Lenght - 1)
            Buffer.BlockCopy(Nationalities_Groups_DB_dt04_Unz, Offset, Block_Nationalities_Groups(i), 0, Lenght)
        Next
    End Sub

End Class

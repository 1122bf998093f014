Imports PESLib.Player
Imports System.Drawing.Drawing2D
Imports System.Resources
Imports System.Security.Cryptography
Imports System.Windows.Forms
Imports System.IO
Imports Be.Windows.Forms
Imports PESLib.Misc
Imports FreeImageAPI
Imports PROEVOEditeur2013.Parametres_2013
Imports PROEVOEditeur2013.ModuleBase
Imports System.Globalization.CultureInfo

Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended


    ''' <summary>
    ''' Writes every edited section back into the dt04 file in a fixed order: compress, fit to the
    ''' slot recorded in table_dt04, then write at that slot's offset. A section is written before
    ''' the next one is checked, so an early exit leaves the earlier sections already in the file.
    ''' </summary>
    Private Sub Save_dt04_Base_Game()

        ' FileMode.Open requires Path_dt04 to exist already. FileShare.ReadWrite lets other
        ' handles on the same file read and write while this one is open.
        Stream_dt04 = New FileStream(Path_dt04, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
        Dim reader = New BinaryReader(Stream_dt04)

        ' Each section gets its own Zlib instance. The uncompressed buffer is read as it stands at
        ' this moment, so edits made after this call are not saved.
        Dim Balls_Compressed_Data = New Zlib().Compress(Balls_dt04_Unz)
        Check_After_Decompress_Bytes(Balls_Compressed_Data)
        ' The Offset, Taille and TailleMax values come back from the DataRow as objects and are
        ' converted to Integer here. A missing or non-numeric value throws before anything of this
        ' section is written.
        Dim Balls_Offset As Integer = table_dt04.Rows(Balls_DB_2013)("Offset")
        Dim Balls_Size As Integer = table_dt04.Rows(Balls_DB_2013)("Taille")
        Dim Balls_Max_Size As Integer = table_dt04.Rows(Balls_DB_2013)("TailleMax")
        ' The block always fills at least Taille bytes, so the space after shorter compressed data
        ' is overwritten rather than left with older bytes. For example, with 900 compressed bytes
        ' and a Taille of 1000, the array grows to 1000 and the last 100 bytes are zeros.
        If Balls_Compressed_Data.Length < Balls_Size Then
            ' ReDim Preserve keeps the existing bytes and fills the new tail with zero bytes.
            ReDim Preserve Balls_Compressed_Data(Balls_Size - 1)
        ElseIf Balls_Compressed_Data.Length > Balls_Max_Size Then
            ' The limit includes TailleMax itself. With a TailleMax of 2000, 2000 bytes are
            ' written, while 2001 bytes stop the save. A length between Taille and TailleMax
            ' is written unpadded and its entry's size becomes its length.
            MessageBox.Show("File too long !", "PEES info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The position is absolute from the start of the file, so the order of the sections does
        ' not change where each one lands.
        Stream_dt04.Seek(Balls_Offset, SeekOrigin.Begin)
        ' The whole array is written, which is either exactly Taille bytes or the longer
        ' compressed length.
        Stream_dt04.Write(Balls_Compressed_Data, 0, Balls_Compressed_Data.Length)
        If Balls_Compressed_Data.Length > Balls_Size Then Stream_dt04.Seek(12 + Balls_DB_2013 * 8, SeekOrigin.Begin) : Stream_dt04.Write(BitConverter.GetBytes(Balls_Compressed_Data.Length), 0, 4)

        Dim Nationalities_Compressed_Data = New Zlib().Compress(Nationalities_DB_dt04_Unz)
        Check_After_Decompress_Bytes(Nationalities_Compressed_Data)
        Dim Nationalities_Offset As Integer = table_dt04.Rows(Nationalities_DB_2013)("Offset")
        Dim Nationalities_Size As Integer = table_dt04.Rows(Nationalities_DB_2013)("Taille")
        Dim Nationalities_Max_Size As Integer = table_dt04.Rows(Nationalities_DB_2013)("TailleMax")

        If Nationalities_Compressed_Data.Length < Nationalities_Size Then
            ReDim Preserve Nationalities_Compressed_Data(Nationalities_Size - 1)
        ElseIf Nationalities_Compressed_Data.Length > Nationalities_Max_Size Then
            MessageBox.Show("File too long !", "PEES info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Stream_dt04.Seek(Nationalities_Offset, SeekOrigin.Begin)
        Stream_dt04.Write(Nationalities_Compressed_Data, 0, Nationalities_Compressed_Data.Length)
        If Nationalities_Compressed_Data.Length > Nationalities_Size Then Stream_dt04.Seek(12 + Nationalities_DB_2013 * 8, SeekOrigin.Begin) : Stream_dt04.Write(BitConverter.GetBytes(Nationalities_Compressed_Data.Length), 0, 4)

        Dim Nationalities_Groups_Compressed_Data = New Zlib().Compress(Nationalities_Groups_DB_dt04_Unz)
        Check_After_Decompress_Bytes(Nationalities_Groups_Compressed_Data)
        Dim Nationalities_Groups_Offset As Integer = table_dt04.Rows(Nationalities_Groups_DB_2013)("Offset")
        Dim Nationalities_Groups_Size As Integer = table_dt04.Rows(Nationalities_Groups_DB_2013)("Taille")
        Dim Nationalities_Groups_Max_Size As Integer = table_dt04.Rows(Nationalities_Groups_DB_2013)("TailleMax")
        If Nationalities_Groups_Compressed_Data.Length < Nationalities_Groups_Size Then
            ReDim Preserve Nationalities_Groups_Compressed_Data(Nationalities_Groups_Size - 1)
        ElseIf Nationalities_Groups_Compressed_Data.Length > Nationalities_Groups_Max_Size Then
            MessageBox.Show("File too long !", "PEES info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Stream_dt04.Seek(Nationalities_Groups_Offset, SeekOrigin.Begin)
        Stream_dt04.Write(Nationalities_Groups_Compressed_Data, 0, Nationalities_Groups_Compressed_Data.Length)
        If Nationalities_Groups_Compressed_Data.Length > Nationalities_Groups_Size Then Stream_dt04.Seek(12 + Nationalities_Groups_DB_2013 * 8, SeekOrigin.Begin) : Stream_dt04.Write(BitConverter.GetBytes(Nationalities_Groups_Compressed_Data.Length), 0, 4)

        Dim Players_Compressed_Data = New Zlib().Compress(Players_DB_dt04_Unz)
        Check_After_Decompress_Bytes(Players_Compressed_Data)
        Dim Players_Offset As Integer = table_dt04.Rows(Players_DB_2013)("Offset")
        Dim Players_Size As Integer = table_dt04.Rows(Players_DB_2013)("Taille")
        Dim Players_Max_Size As Integer = table_dt04.Rows(Players_DB_2013)("TailleMax")
        If Players_Compressed_Data.Length < Players_Size Then
            ReDim Preserve Players_Compressed_Data(Players_Size - 1)
        ElseIf Players_Compressed_Data.Length > Players_Max_Size Then
            MessageBox.Show("File too long !", "PEES info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Stream_dt04.Seek(Players_Offset, SeekOrigin.Begin)
        Stream_dt04.Write(Players_Compressed_Data, 0, Players_Compressed_Data.Length)
        If Players_Compressed_Data.Length > Players_Size Then Stream_dt04.Seek(12 + Players_DB_2013 * 8, SeekOrigin.Begin) : Stream_dt04.Write(BitConverter.GetBytes(Players_Compressed_Data.Length), 0, 4)

        Dim Boots_Compressed_Data = New Zlib().Compress(Boots_dt04_Unz)
        Check_After_Decompress_Bytes(Boots_Compressed_Data)
        Dim Boots_Offset As Integer = table_dt04.Rows(Boots_DB_2013)("Offset")
        Dim Boots_Size As Integer = table_dt04.Rows(Boots_DB_2013)("Taille")
        Dim Boots_Max_Size As Integer = table_dt04.Rows(Boots_DB_2013)("TailleMax")
        If Boots_Compressed_Data.Length < Boots_Size Then
            ReDim Preserve Boots_Compressed_Data(Boots_Size - 1)
        ElseIf Boots_Compressed_Data.Length > Boots_Max_Size Then
            MessageBox.Show("File too long !", "PEES info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Stream_dt04.Seek(Boots_Offset, SeekOrigin.Begin)
        Stream_dt04.Write(Boots_Compressed_Data, 0, Boots_Compressed_Data.Length)
        If Boots_Compressed_Data.Length > Boots_Size Then Stream_dt04.Seek(12 + Boots_DB_2013 * 8, SeekOrigin.Begin) : Stream_dt04.Write(BitConverter.GetBytes(Boots_Compressed_Data.Length), 0, 4)

        Dim Formations_Compressed_Data = New Zlib().Compress(Formations_DB_dt04_Unz)
        Check_After_Decompress_Bytes(Formations_Compressed_Data)
        Dim Formations_Offset As Integer = table_dt04.Rows(Formations_DB_2013)("Offset")
        Dim Formations_Size As Integer = table_dt04.Rows(Formations_DB_2013)("Taille")
        Dim Formations_Max_Size As Integer = table_dt04.Rows(Formations_DB_2013)("TailleMax")
        If Formations_Compressed_Data.Length < Formations_Size Then
            ReDim Preserve Formations_Compressed_Data(Formations_Size - 1)
        ElseIf Formations_Compressed_Data.Length > Formations_Max_Size Then
            MessageBox.Show("File too long !", "PEES info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Stream_dt04.Seek(Formations_Offset, SeekOrigin.Begin)
        Stream_dt04.Write(Formations_Compressed_Data, 0, Formations_Compressed_Data.Length)
        If Formations_Compressed_Data.Length > Formations_Size Then Stream_dt04.Seek(12 + Formations_DB_2013 * 8, SeekOrigin.Begin) : Stream_dt04.Write(BitConverter.GetBytes(Formations_Compressed_Data.Length), 0, 4)

        ' Team names follow the same compress, fit and write steps as the sections above.
        Dim Teams_Names_Compressed_Data = New Zlib().Compress(Teams_Names_DB_dt04_Unz)

        Check_After_Decompress_Bytes(Teams_Names_Compressed_Data)
        Dim Teams_Names_Offset As Integer = table_dt04.Rows(Teams_Names_DB_2013)("Offset")
        Dim Teams_Names_Size As Integer = table_dt04.Rows(Teams_Names_DB_2013)("Taille")
        Dim Teams_Names_Max_Size As Integer = table_dt04.Rows(Teams_Names_DB_2013)("TailleMax")
        If Teams_Names_Compressed_Data.Length < Teams_Names_Size Then
            ReDim Preserve Teams_Names_Compressed_Data(Teams_Names_Size - 1)
        ElseIf Teams_Names_Compressed_Data.Length > Teams_Names_Max_Size Then
            MessageBox.Show("File too long !", "PEES info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Stream_dt04.Seek(Teams_Names_Offset, SeekOrigin.Begin)
        Stream_dt04.Write(Teams_Names_Compressed_Data, 0, Teams_Names_Compressed_Data.Length)
        If Teams_Names_Compressed_Data.Length > Teams_Names_Size Then Stream_dt04.Seek(12 + Teams_Names_DB_2013 * 8, SeekOrigin.Begin) : Stream_dt04.Write(BitConverter.GetBytes(Teams_Names_Compressed_Data.Length), 0, 4)

        Dim Rosters_Compressed_Data = New Zlib().Compress(Rosters_DB_dt04_Unz)
        Check_After_Decompress_Bytes(Rosters_Compressed_Data)
        Dim Rosters_Offset As Integer = table_dt04.Rows(Rosters_DB_2013)("Offset")
        Dim Rosters_Size As Integer = table_dt04.Rows(Rosters_DB_2013)("Taille")
        Dim Rosters_Max_Size As Integer = table_dt04.Rows(Rosters_DB_2013)("TailleMax")
        If Rosters_Compressed_Data.Length < Rosters_Size Then
            ReDim Preserve Rosters_Compressed_Data(Rosters_Size - 1)
        ElseIf Rosters_Compressed_Data.Length > Rosters_Max_Size Then
            MessageBox.Show("File too long !", "PEES info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If


        Stream_dt04.Seek(Rosters_Offset, SeekOrigin.Begin)
        Stream_dt04.Write(Rosters_Compressed_Data, 0, Rosters_Compressed_Data.Length)
        If Rosters_Compressed_Data.Length > Rosters_Size Then Stream_dt04.Seek(12 + Rosters_DB_2013 * 8, SeekOrigin.Begin) : Stream_dt04.Write(BitConverter.GetBytes(Rosters_Compressed_Data.Length), 0, 4)

        ' Teams use the slot recorded under Teams_DB_2013, which is separate from the team names
        ' slot.
        Dim Teams_Compressed_Data = New Zlib().Compress(Teams_DB_dt04_Unz)
        Check_After_Decompress_Bytes(Teams_Compressed_Data)
        Dim Teams_Offset As Integer = table_dt04.Rows(Teams_DB_2013)("Offset")
        Dim Teams_Size As Integer = table_dt04.Rows(Teams_DB_2013)("Taille")
        Dim Teams_Max_Size As Integer = table_dt04.Rows(Teams_DB_2013)("TailleMax")
        If Teams_Compressed_Data.Length < Teams_Size Then
            ReDim Preserve Teams_Compressed_Data(Teams_Size - 1)
        ElseIf Teams_Compressed_Data.Length > Teams_Max_Size Then
            MessageBox.Show("File too long !", "PEES info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If


        Stream_dt04.Seek(Teams_Offset, SeekOrigin.Begin)
        Stream_dt04.Write(Teams_Compressed_Data, 0, Teams_Compressed_Data.Length)
        If Teams_Compressed_Data.Length > Teams_Size Then Stream_dt04.Seek(12 + Teams_DB_2013 * 8, SeekOrigin.Begin) : Stream_dt04.Write(BitConverter.GetBytes(Teams_Compressed_Data.Length), 0, 4)

        Dim Leagues_Compressed_Data = New Zlib().Compress(Leagues_DB_dt04_Unz)
        Check_After_Decompress_Bytes(Leagues_Compressed_Data)
        Dim Leagues_Offset As Integer = table_dt04.Rows(Leagues_DB_2013)("Offset")
        Dim Leagues_Size As Integer = table_dt04.Rows(Leagues_DB_2013)("Taille")
        Dim Leagues_Max_Size As Integer = table_dt04.Rows(Leagues_DB_2013)("TailleMax")
        If Leagues_Compressed_Data.Length < Leagues_Size Then
            ReDim Preserve Leagues_Compressed_Data(Leagues_Size - 1)
        ElseIf Leagues_Compressed_Data.Length > Leagues_Max_Size Then
            MessageBox.Show("File too long !", "PEES info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Stream_dt04.Seek(Leagues_Offset, SeekOrigin.Begin)
        Stream_dt04.Write(Leagues_Compressed_Data, 0, Leagues_Compressed_Data.Length)
        If Leagues_Compressed_Data.Length > Leagues_Size Then Stream_dt04.Seek(12 + Leagues_DB_2013 * 8, SeekOrigin.Begin) : Stream_dt04.Write(BitConverter.GetBytes(Leagues_Compressed_Data.Length), 0, 4)

        Dim Kits_Compressed_Data = New Zlib().Compress(Kits_DB_dt04_Unz)
        Check_After_Decompress_Bytes(Kits_Compressed_Data)
        Dim Kits_Offset As Integer = table_dt04.Rows(Kits_DB_2013)("Offset")
        Dim Kits_Size As Integer = table_dt04.Rows(Kits_DB_2013)("Taille")
        Dim Kits_Max_Size As Integer = table_dt04.Rows(Kits_DB_2013)("TailleMax")
        If Kits_Compressed_Data.Length < Kits_Size Then
            ReDim Preserve Kits_Compressed_Data(Kits_Size - 1)
        ElseIf Kits_Compressed_Data.Length > Kits_Max_Size Then
            MessageBox.Show("File too long !", "PEES info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If


        Stream_dt04.Seek(Kits_Offset, SeekOrigin.Begin)
        Stream_dt04.Write(Kits_Compressed_Data, 0, Kits_Compressed_Data.Length)
        If Kits_Compressed_Data.Length > Kits_Size Then Stream_dt04.Seek(12 + Kits_DB_2013 * 8, SeekOrigin.Begin) : Stream_dt04.Write(BitConverter.GetBytes(Kits_Compressed_Data.Length), 0, 4)

        ' The stream is only closed here, after the kits section, which is the last one written.
        Stream_dt04.Close()
    End Sub
End Class

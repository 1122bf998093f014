' Loads one record from a container file (the dt0c or dt0f file), using the row at Index in the
' matching table for its Offset and Taille (size), and inflates it with PESLib's Zlib. From the
' inflated bytes it takes one subfile through the header index and shows it as an image via
' Decode_Image, on the numbers, font or kit controls. Every method opens and closes its own
' stream, and all of them share the form-level buffers FileTmp, the *_bin_Unz arrays and the
' *_Subfile arrays, which each call overwrites.
Imports System.IO
Imports PESLib
Partial Public Class Teams_2013_Form
    Inherits System.Windows.Forms.Form

    Private Sub Lire_Numbers_Data(ByVal Index As Integer)
        ' PROCEDURE DE LECTURE DES NUMBERS
        Stream_dt0c = New FileStream(Path_dt0c, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
        ' Index must be a valid row of table_dt0c, because both the offset and the size of the
        ' packed record come from that row.
        Dim File_Offset As Long = table_dt0c.Rows(Index).Item("Offset")
        Dim File_Taille As Long = table_dt0c.Rows(Index).Item("Taille")
        Dim Temp As Integer


        ' A size of zero means the record is empty, so the stream is closed and the picture is
        ' cleared instead of decoded.
        If File_Taille = 0 Then
            Stream_dt0c.Close()
            PictureBoxNumbers.BackgroundImage = Nothing
        Else
            ' VB arrays take an upper bound, so a Taille of 500 gives indices 0 to 499, which is
            ' exactly 500 bytes.
            ReDim FileTmp(File_Taille - 1)
            Stream_dt0c.Seek(File_Offset, SeekOrigin.Begin)
            Stream_dt0c.Read(FileTmp, 0, File_Taille)
            Stream_dt0c.Close()

            Dim myZl As New PESLib.Misc.Zlib
            Number_bin_Unz = myZl.DeCompress(FileTmp)

            ' lecture des 3 premières entrées.

            Dim Number_Files_Count As Integer
            Dim Number_File_Ptr As Long
            Dim Number_File_Size As Long

            Number_Files_Count = BitConverter.ToUInt32(Number_bin_Unz, 0)

            Temp = 0

            ' Index entries are 12 bytes each, holding a pointer and then a size. For entry 0 the
            ' pointer is at byte 8 and the size at byte 12; for entry 1 they are at bytes 20 and
            ' 24.
            Number_File_Ptr = BitConverter.ToUInt32(Number_bin_Unz, 8 + (Temp * 12))
            Number_File_Size = BitConverter.ToUInt32(Number_bin_Unz, 12 + (Temp * 12))

            ' When the size is zero, ReDim(0) still makes a one-byte array, and BlockCopy then
            ' copies nothing.
            If Number_File_Size = 0 Then
                ReDim Number_Subfile(Number_File_Size)
            Else
                ReDim Number_Subfile(Number_File_Size - 1)
            End If

            System.Buffer.BlockCopy(Number_bin_Unz, Number_File_Ptr, Number_Subfile, 0, Number_File_Size)
            ' Decode_Image turns the raw subfile bytes into the stream that Image.FromStream
            ' reads.
            PictureBoxNumbers.BackgroundImage = Image.FromStream(Decode_Image(Number_Subfile))

        End If
    End Sub

    ''' <summary>
    ''' Home chooses which index entry is shown: True reads entry 0 and False reads entry 1.
    ''' </summary>
    Private Sub Lire_Kits_Data_DLC(ByVal Index As Integer, ByVal Home As Boolean)
        ' Home_B is always True, so the ElseIf below amounts to testing Home = True.
        Dim Home_B As Boolean = True
        ' procédure de lecture des kits
        Stream_dt0f = New FileStream(Path_dt0f, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
        Dim File_Offset As Long = table_dt0f.Rows(Index).Item("Offset")
        Dim File_Taille As Long = table_dt0f.Rows(Index).Item("Taille")
        Dim Temp As Integer

        If File_Taille = 0 Then
            Stream_dt0f.Close()
            ' Both panels' current images are saved before they are replaced, so they can be
            ' disposed once the new images are in place.
            Dim Old_Kit As Image = Panel_Kit.BackgroundImage
            Dim Old_Kit_View As Image = My.Forms.KitsView.Panel_Kit.BackgroundImage
            ' The base kit file is read into a separate MemoryStream for each panel, so each panel
            ' gets its own Image object.
            Panel_Kit.BackgroundImage = Image.FromStream(New MemoryStream(File.ReadAllBytes(Path_Kit_Base)))
            My.Forms.KitsView.Panel_Kit.BackgroundImage = Image.FromStream(New MemoryStream(File.ReadAllBytes(Path_Kit_Base)))
            If Old_Kit IsNot Nothing Then Old_Kit.Dispose()
            ' The second image is skipped when both panels hold the same Image, so that object is
            ' not disposed twice.
            If Old_Kit_View IsNot Nothing AndAlso Old_Kit_View IsNot Old_Kit Then Old_Kit_View.Dispose()
        Else
            ReDim FileTmp(File_Taille - 1)
            Stream_dt0f.Seek(File_Offset, SeekOrigin.Begin)
            Stream_dt0f.Read(FileTmp, 0, File_Taille)
            Stream_dt0f.Close()

            Dim myZl As New PESLib.Misc.Zlib
            Kits_bin_Unz = myZl.DeCompress(FileTmp)

            Dim Kit_Files_Count As Integer
            Dim Kits_File_Ptr As Long
            Dim Kits_File_Size As Long

            Kit_Files_Count = BitConverter.ToUInt32(Kits_bin_Unz, 0)
            ' lecture des 3 premières entrées.
            If Home = False Then
                ' Entry 1 puts the pointer at byte 20 and the size at byte 24.
                Temp = 1
            ElseIf Home = Home_B Then
                Temp = 0
            End If
            Kits_File_Ptr = BitConverter.ToUInt32(Kits_bin_Unz, 8 + (Temp * 12))
            Kits_File_Size = BitConverter.ToUInt32(Kits_bin_Unz, 12 + (Temp * 12))

            If Kits_File_Size = 0 Then
                ReDim Kits_Subfile(Kits_File_Size)
            Else
                ReDim Kits_Subfile(Kits_File_Size - 1)
            End If

            System.Buffer.BlockCopy(Kits_bin_Unz, Kits_File_Ptr, Kits_Subfile, 0, Kits_File_Size)
            Panel_Kit.BackgroundImage = Image.FromStream(Decode_Image(Kits_Subfile))
            ' The subfile is decoded a second time so that the KitsView form gets its own image,
            ' separate from this form's panel.
            My.Forms.KitsView.Panel_Kit.BackgroundImage = Image.FromStream(Decode_Image(Kits_Subfile))
        End If

    End Sub

    ''' <summary>
    ''' This follows the same read, inflate and extract steps as the other methods, but uses dt0f
    ''' and shows entry 0 in PictureBoxFont.
    ''' </summary>
    Private Sub Lire_Font_Data_DLC(ByVal Index As Integer)
        ' PROCEDURE DE LECTURE DES NOMS PAYS ETC
        Stream_dt0f = New FileStream(Path_dt0f, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
        Dim File_Offset As Long = table_dt0f.Rows(Index).Item("Offset")
        Dim File_Taille As Long = table_dt0f.Rows(Index).Item("Taille")
        Dim Temp As Integer
        If File_Taille = 0 Then
            Stream_dt0f.Close()
            PictureBoxFont.BackgroundImage = Nothing
        Else
            ReDim FileTmp(File_Taille - 1)
            Stream_dt0f.Seek(File_Offset, SeekOrigin.Begin)
            Stream_dt0f.Read(FileTmp, 0, File_Taille)
            Stream_dt0f.Close()
            Dim myZl As New PESLib.Misc.Zlib
            Font_bin_Unz = myZl.DeCompress(FileTmp)
            Dim Font_Files_Count As Integer
            Dim Font_File_Ptr As Long
            Dim Font_File_Size As Long

            Font_Files_Count = BitConverter.ToUInt32(Font_bin_Unz, 0)

            Temp = 0

            Font_File_Ptr = BitConverter.ToUInt32(Font_bin_Unz, 8 + (Temp * 12))
            Font_File_Size = BitConverter.ToUInt32(Font_bin_Unz, 12 + (Temp * 12))

            If Font_File_Size = 0 Then
                ReDim Font_Subfile(Font_File_Size)
            Else
                ReDim Font_Subfile(Font_File_Size - 1)
            End If
            System.Buffer.BlockCopy(Font_bin_Unz, Font_File_Ptr, Font_Subfile, 0, Font_File_Size)
            PictureBoxFont.BackgroundImage = Image.FromStream(Decode_Image(Font_Subfile))
        End If
    End Sub


    ''' <summary>
    ''' This works like Lire_Numbers_Data but reads from dt0f and table_dt0f, and writes to the same
    ''' Number_bin_Unz and Number_Subfile buffers.
    ''' </summary>
    Private Sub Lire_Numbers_Data_DLC(ByVal Index As Integer)
        ' PROCEDURE DE LECTURE DES NUMBERS
        Stream_dt0f = New FileStream(Path_dt0f, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
        Dim File_Offset As Long = table_dt0f.Rows(Index).Item("Offset")
        Dim File_Taille As Long = table_dt0f.Rows(Index).Item("Taille")
        Dim Temp As Integer

        If File_Taille = 0 Then
            Stream_dt0f.Close()
            PictureBoxNumbers.BackgroundImage = Nothing
        Else
            ReDim FileTmp(File_Taille - 1)
            Stream_dt0f.Seek(File_Offset, SeekOrigin.Begin)
            Stream_dt0f.Read(FileTmp, 0, File_Taille)
            Stream_dt0f.Close()

            Dim myZl As New PESLib.Misc.Zlib
            Number_bin_Unz = myZl.DeCompress(FileTmp)

            ' lecture des 3 premières entrées.
            Dim Number_Files_Count As Integer
            Dim Number_File_Ptr As Long
            Dim Number_File_Size As Long

            Number_Files_Count = BitConverter.ToUInt32(Number_bin_Unz, 0)

            Temp = 0

            Number_File_Ptr = BitConverter.ToUInt32(Number_bin_Unz, 8 + (Temp * 12))
            Number_File_Size = BitConverter.ToUInt32(Number_bin_Unz, 12 + (Temp * 12))

            If Number_File_Size = 0 Then
                ReDim Number_Subfile(Number_File_Size)
            Else
                ReDim Number_Subfile(Number_File_Size - 1)
            End If

            System.Buffer.BlockCopy(Number_bin_Unz, Number_File_Ptr, Number_Subfile, 0, Number_File_Size)
            PictureBoxNumbers.BackgroundImage = Image.FromStream(Decode_Image(Number_Subfile))
        End If
    End Sub

End Class

' Loads boot images into the form's picture boxes from two kinds of source: a slot entry in a
' packed file, located through the Offset and Taille columns of table_dt0c or table_dt0f, or a
' loose .bin file found by slot number in a Kitserver folder. Either way the bytes are
' zlib-decompressed into a buffer whose entry table starts at byte 8 with 12 bytes per entry. The
' chosen entry's offset and size cut out a sub-file, and Decode_Image turns it into a stream that
' Image.FromStream renders. Zero sizes and a missing Kitserver file clear the target picture box.
' The methods share fields such as FileTmp, Boots_bin_Unz and Boots_Subfile, and each call
' overwrites what the previous call left there.
Partial Public Class Boots_2013_Form
    Inherits System.Windows.Forms.Form


#Region "Boots Preview"
    ''' <summary>
    ''' Reads the slot's compressed block from Path_dt0c and shows image entry Index_Image as the
    ''' preview's BackgroundImage. Slot is used directly as a row index into table_dt0c, so it must
    ''' lie within the table's row count.
    ''' </summary>
    Public Sub Lire_Boots_Preview_DB(ByVal Slot As Integer, ByVal Index_Image As Integer)

        ' The stream is opened with ReadWrite sharing, so another stream on the same file can stay
        ' open while this one reads.
        Stream_dt0c = New IO.FileStream(Path_dt0c, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.ReadWrite)

        Dim Offset, Size As Long

        ' Offset is the block's absolute start in the file, and Taille is its compressed length in
        ' bytes.
        Offset = table_dt0c.Rows(Slot).Item("Offset")
        Size = table_dt0c.Rows(Slot).Item("Taille")

        ' A zero-length slot has nothing to decompress, so the stream is closed here because the
        ' Finally below is never reached on this path.
        If Size = 0 Then
            PictureBox_Boots_Preview.BackgroundImage = Nothing
            Stream_dt0c.Close()
            Exit Sub
        End If

        ' The buffer holds exactly Size bytes: for example, Size 1000 gives indices 0 to 999.
        ReDim FileTmp(Size - 1L)
        Try
            ' The Finally closes the stream even when Seek or Read throws, so the next reader can
            ' open Path_dt0c again.
            Stream_dt0c.Seek(Offset, IO.SeekOrigin.Begin)
            Stream_dt0c.Read(FileTmp, 0, Size)
        Finally
            Stream_dt0c.Close()
        End Try

        ' Everything below works on the decompressed bytes, not on FileTmp.
        Boots_bin_Unz = New PESLib.Misc.Zlib().DeCompress(FileTmp)

        Dim ImageOffset As Integer
        Dim ImageSubOffset As Long
        Dim ImageSubSize As Long

        ImageOffset = BitConverter.ToUInt32(Boots_bin_Unz, 0)
        ' Entry i starts at byte 8 + 12*i, with its offset 0 bytes into the entry and its size 4
        ' bytes in: for Index_Image 2, the offset is read at byte 32 and the size at byte 36.
        ImageSubOffset = BitConverter.ToUInt32(Boots_bin_Unz, 8 + (Index_Image * 12))
        ImageSubSize = BitConverter.ToUInt32(Boots_bin_Unz, 12 + (Index_Image * 12))

        ' An empty entry clears the preview rather than decoding a zero-length sub-file.
        If ImageSubSize = 0 Then
            PictureBox_Boots_Preview.BackgroundImage = Nothing
            Exit Sub
        End If

        ReDim Boots_Subfile(ImageSubSize - 1L)
        ' Copies the sub-file out of the decompressed buffer, so ImageSubOffset plus ImageSubSize
        ' must stay within Boots_bin_Unz.
        Buffer.BlockCopy(Boots_bin_Unz, ImageSubOffset, Boots_Subfile, 0, ImageSubSize)

        PictureBox_Boots_Preview.BackgroundImage = Image.FromStream(Decode_Image(Boots_Subfile))

    End Sub
    ''' <summary>
    ''' Finds the slot's loose .bin file in the Kitserver graphics folder and shows image entry
    ''' Index_Image as the preview, using Boots_Prev_Unz and Boots_Subfile2 so the buffers used by
    ''' the packed-file readers are left alone.
    ''' </summary>
    Public Sub Lire_Boots_Preview_Kitserver(ByVal Slot As Integer, ByVal Index_Image As Integer)

        Dim path As String

        ' If several files match, the loop keeps the last one returned. If none match, or the
        ' folder is missing, Path_Boots_Preview stays empty, nothing is read and the preview is
        ' cleared.
        Path_Boots_Preview = String.Empty
        If IO.Directory.Exists(Path_Kitserver_Graphics_Folder) Then
            ' The pattern is built from the slot as "*_<Slot>.bin", so slot 7 matches "x_7.bin"
            ' but not "x_17.bin", because the character before the 7 must be an underscore.
            For Each path In My.Computer.FileSystem.GetFiles(Path_Kitserver_Graphics_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*_" & Slot & ".bin")
                Path_Boots_Preview = path
            Next
        End If

        If IO.File.Exists(Path_Boots_Preview) Then

            ' BeforeDecompress receives the path before the file's bytes are read, so anything it
            ' does to the file is seen by ReadAllBytes.
            Call BeforeDecompress(Path_Boots_Preview)

            ' The whole file is one compressed block, so unlike the packed-file readers there is
            ' no offset or length to seek to first.
            Boots_Prev_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Path_Boots_Preview))

            Dim ImageOffset As Integer
            Dim ImageSubSize, ImageSubOffset As Long

            ImageOffset = BitConverter.ToUInt32(Boots_Prev_Unz, 0)
            ' The same 12-byte entry layout applies as in the packed file: entry i's offset is at
            ' 8 + 12*i and its size at 12 + 12*i.
            ImageSubOffset = BitConverter.ToUInt32(Boots_Prev_Unz, 8 + (Index_Image * 12))
            ImageSubSize = BitConverter.ToUInt32(Boots_Prev_Unz, 12 + (Index_Image * 12))

            If ImageSubSize = 0 Then
                PictureBox_Boots_Preview.BackgroundImage = Nothing
                Exit Sub
            End If

            ReDim Boots_Subfile2(ImageSubSize - 1L)
            Buffer.BlockCopy(Boots_Prev_Unz, ImageSubOffset, Boots_Subfile2, 0, ImageSubSize)

            PictureBox_Boots_Preview.BackgroundImage = Image.FromStream(Decode_Image(Boots_Subfile2))

        Else
            PictureBox_Boots_Preview.BackgroundImage = Nothing
        End If

    End Sub
    ''' <summary>
    ''' Same lookup and decoding as Lire_Boots_Preview_Kitserver, but it searches
    ''' Path_Kitserver_Extra_DLC_Folder instead of the graphics folder.
    ''' </summary>
    Public Sub Lire_Boots_Preview_Kitserver_DLC(ByVal Slot As Integer, ByVal Index_Image As Integer)

        Dim path As String

        Path_Boots_Preview = String.Empty
        If IO.Directory.Exists(Path_Kitserver_Extra_DLC_Folder) Then
            For Each path In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*_" & Slot & ".bin")
                Path_Boots_Preview = path
            Next
        End If

        If IO.File.Exists(Path_Boots_Preview) Then

            Call BeforeDecompress(Path_Boots_Preview)

            Boots_Prev_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Path_Boots_Preview))

            Dim ImageOffset As Integer
            Dim ImageSubSize, ImageSubOffset As Long

            ImageOffset = BitConverter.ToUInt32(Boots_Prev_Unz, 0)
            ImageSubOffset = BitConverter.ToUInt32(Boots_Prev_Unz, 8 + (Index_Image * 12))
            ImageSubSize = BitConverter.ToUInt32(Boots_Prev_Unz, 12 + (Index_Image * 12))

            If ImageSubSize = 0 Then
                PictureBox_Boots_Preview.BackgroundImage = Nothing
                Exit Sub
            End If

            ReDim Boots_Subfile2(ImageSubSize - 1L)
            Buffer.BlockCopy(Boots_Prev_Unz, ImageSubOffset, Boots_Subfile2, 0, ImageSubSize)

            PictureBox_Boots_Preview.BackgroundImage = Image.FromStream(Decode_Image(Boots_Subfile2))

        Else
            PictureBox_Boots_Preview.BackgroundImage = Nothing
        End If

    End Sub
    ''' <summary>
    ''' Packed-file preview reader for the extra DLC boots: it reads from Path_dt0f through
    ''' table_dt0f, decompresses into Extra_DLC_Boots_Preview_Unz, but still cuts the image into the
    ''' shared Boots_Subfile.
    ''' </summary>
    Private Sub Lire_Extra_DLC_Boots_Preview_DB(ByVal Slot As Integer, ByVal Index_Image As Integer)

        Stream_dt0f = New IO.FileStream(Path_dt0f, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.ReadWrite)

        Dim Offset, Size As Long

        Offset = table_dt0f.Rows(Slot).Item("Offset")
        Size = table_dt0f.Rows(Slot).Item("Taille")

        ' A zero Taille clears the preview, and the stream is closed by hand because this path
        ' exits before the Try.
        If Size = 0 Then
            PictureBox_Boots_Preview.BackgroundImage = Nothing
            Stream_dt0f.Close()
            Exit Sub
        End If

        ReDim FileTmp(Size - 1L)
        ' The Finally closes Stream_dt0f whatever happens in Seek or Read.
        Try
            Stream_dt0f.Seek(Offset, IO.SeekOrigin.Begin)
            Stream_dt0f.Read(FileTmp, 0, Size)
        Finally
            Stream_dt0f.Close()
        End Try

        Extra_DLC_Boots_Preview_Unz = New PESLib.Misc.Zlib().DeCompress(FileTmp)

        Dim ImageOffset As Integer
        Dim ImageSubOffset As Long
        Dim ImageSubSize As Long

        ImageOffset = BitConverter.ToUInt32(Extra_DLC_Boots_Preview_Unz, 0)
        ' Entry Index_Image is located with the same 8 + 12*i layout: for Index_Image 0, the
        ' offset comes from byte 8 and the size from byte 12.
        ImageSubOffset = BitConverter.ToUInt32(Extra_DLC_Boots_Preview_Unz, 8 + (Index_Image * 12))
        ImageSubSize = BitConverter.ToUInt32(Extra_DLC_Boots_Preview_Unz, 12 + (Index_Image * 12))

        If ImageSubSize = 0 Then
            PictureBox_Boots_Preview.BackgroundImage = Nothing
            Exit Sub
        End If

        ReDim Boots_Subfile(ImageSubSize - 1L)
        Buffer.BlockCopy(Extra_DLC_Boots_Preview_Unz, ImageSubOffset, Boots_Subfile, 0, ImageSubSize)

        PictureBox_Boots_Preview.BackgroundImage = Image.FromStream(Decode_Image(Boots_Subfile))

    End Sub
#End Region

#Region "Boots Brand"
    ''' <summary>
    ''' Reads the slot's block from Path_dt0c and shows entry 0 of it as the brand logo, setting
    ''' Image rather than BackgroundImage.
    ''' </summary>
    Private Sub Lire_Boots_Brand_DB(ByVal Slot As Integer)

        Stream_dt0c = New IO.FileStream(Path_dt0c, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.ReadWrite)

        Dim Offset, Size As Long

        Offset = table_dt0c.Rows(Slot).Item("Offset")
        Size = table_dt0c.Rows(Slot).Item("Taille")

        ' A slot with zero Taille has no block, so the logo is cleared and the stream is closed
        ' before leaving.
        If Size = 0 Then
            PictureBox_Boots_Brand.Image = Nothing
            Stream_dt0c.Close()
            Exit Sub
        End If

        ' FileTmp is resized to the block's exact length before the read fills it.
        ReDim FileTmp(Size - 1L)
        Stream_dt0c.Seek(Offset, IO.SeekOrigin.Begin)
        Stream_dt0c.Read(FileTmp, 0, Size)
        Stream_dt0c.Close()

        ' This overwrites Boots_bin_Unz, the same field the preview and 3D readers fill.
        Boots_bin_Unz = New PESLib.Misc.Zlib().DeCompress(FileTmp)

        Dim ImageOffset As Integer
        Dim ImageSubOffset As Long
        Dim ImageSubSize As Long

        ImageOffset = BitConverter.ToUInt32(Boots_bin_Unz, 0)
        ' Only the first entry is used: its offset sits at byte 8 and its size at byte 12, which
        ' is the i = 0 case of the 8 + 12*i layout.
        ImageSubOffset = BitConverter.ToUInt32(Boots_bin_Unz, 8)
        ImageSubSize = BitConverter.ToUInt32(Boots_bin_Unz, 12)

        ' A zero size means the entry holds no image: the logo is cleared and nothing is decoded.
        If ImageSubSize = 0 Then
            PictureBox_Boots_Brand.Image = Nothing
            Exit Sub
        End If
        ReDim Boots_Subfile(ImageSubSize - 1L)
        ' The sub-file must lie inside the decompressed buffer, with offset plus size not
        ' exceeding its length.
        Buffer.BlockCopy(Boots_bin_Unz, ImageSubOffset, Boots_Subfile, 0, ImageSubSize)

        PictureBox_Boots_Brand.Image = Image.FromStream(Decode_Image(Boots_Subfile))

    End Sub
    ''' <summary>
    ''' Kitserver counterpart of Lire_Boots_Brand_DB: it finds "*_&lt;Slot&gt;.bin" in the graphics
    ''' folder and shows entry 0 as the logo. When several files match, the last one found is used.
    ''' </summary>
    Private Sub Lire_Boots_Brand_Kitserver(ByVal Slot As Integer)

        Dim path As String

        Path_Boots_Brand = String.Empty
        If IO.Directory.Exists(Path_Kitserver_Graphics_Folder) Then
            For Each path In My.Computer.FileSystem.GetFiles(Path_Kitserver_Graphics_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*_" & Slot & ".bin")
                Path_Boots_Brand = path
            Next
        End If

        ' If the search found nothing, Path_Boots_Brand is still empty, File.Exists returns False,
        ' and the logo is cleared.
        If IO.File.Exists(Path_Boots_Brand) Then

            ' BeforeDecompress runs on the chosen path before its bytes are read.
            Call BeforeDecompress(Path_Boots_Brand)

            Boots_Brand_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Path_Boots_Brand))

            Dim ImageOffset As Integer
            Dim ImageSubSize, ImageSubOffset As Long

            ImageOffset = BitConverter.ToUInt32(Boots_Brand_Unz, 0)
            ' Entry 0 only: the offset is read at byte 8 and the size at byte 12.
            ImageSubOffset = BitConverter.ToUInt32(Boots_Brand_Unz, 8)
            ImageSubSize = BitConverter.ToUInt32(Boots_Brand_Unz, 12)

            If ImageSubSize = 0 Then
                PictureBox_Boots_Brand.Image = Nothing
                Exit Sub
            End If

            ReDim Boots_Subfile(ImageSubSize - 1L)
            Buffer.BlockCopy(Boots_Brand_Unz, ImageSubOffset, Boots_Subfile, 0, ImageSubSize)

            PictureBox_Boots_Brand.Image = Image.FromStream(Decode_Image(Boots_Subfile))

        Else
            PictureBox_Boots_Brand.Image = Nothing
        End If

    End Sub
    ''' <summary>
    ''' Same as Lire_Boots_Brand_Kitserver, but the search runs in Path_Kitserver_Extra_DLC_Folder.
    ''' </summary>
    Private Sub Lire_Boots_Brand_Kitserver_DLC(ByVal Slot As Integer)

        Dim path As String

        Path_Boots_Brand = String.Empty
        If IO.Directory.Exists(Path_Kitserver_Extra_DLC_Folder) Then
            For Each path In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*_" & Slot & ".bin")
                Path_Boots_Brand = path
            Next
        End If

        ' An empty or missing path falls through to the Else branch, which clears the logo.
        If IO.File.Exists(Path_Boots_Brand) Then

            Call BeforeDecompress(Path_Boots_Brand)

            Boots_Brand_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Path_Boots_Brand))

            Dim ImageOffset As Integer
            Dim ImageSubSize, ImageSubOffset As Long

            ImageOffset = BitConverter.ToUInt32(Boots_Brand_Unz, 0)
            ImageSubOffset = BitConverter.ToUInt32(Boots_Brand_Unz, 8)
            ImageSubSize = BitConverter.ToUInt32(Boots_Brand_Unz, 12)

            If ImageSubSize = 0 Then
                PictureBox_Boots_Brand.Image = Nothing
                Exit Sub
            End If

            ReDim Boots_Subfile(ImageSubSize - 1L)
            Buffer.BlockCopy(Boots_Brand_Unz, ImageSubOffset, Boots_Subfile, 0, ImageSubSize)

            PictureBox_Boots_Brand.Image = Image.FromStream(Decode_Image(Boots_Subfile))

        Else
            PictureBox_Boots_Brand.Image = Nothing
        End If

    End Sub
#End Region

#Region "Boots 3D Preview"
    ''' <summary>
    ''' Reads the slot's block from Path_dt0c and shows its first entry as the 3D preview's
    ''' BackgroundImage. Like the other packed-file readers, it treats Slot as a table_dt0c row
    ''' index.
    ''' </summary>
    Private Sub Lire_Boots_3DModel(ByVal Slot As Integer)

        Stream_dt0c = New IO.FileStream(Path_dt0c, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.ReadWrite)

        Dim Offset, Size As Long

        Offset = table_dt0c.Rows(Slot).Item("Offset")
        Size = table_dt0c.Rows(Slot).Item("Taille")

        ' A zero-length slot clears the 3D preview and closes the stream before returning.
        If Size = 0 Then
            PictureBox_Boots_3D_Preview.BackgroundImage = Nothing
            Stream_dt0c.Close()
            Exit Sub
        End If

        ReDim FileTmp(Size - 1L)
        Stream_dt0c.Seek(Offset, IO.SeekOrigin.Begin)
        Stream_dt0c.Read(FileTmp, 0, Size)
        Stream_dt0c.Close()

        ' The decompressed block replaces whatever Boots_bin_Unz held from an earlier read.
        Boots_bin_Unz = New PESLib.Misc.Zlib().DeCompress(FileTmp)

        Dim ImageOffset As Integer
        Dim ImageSubOffset As Long
        Dim ImageSubSize As Long

        ImageOffset = BitConverter.ToUInt32(Boots_bin_Unz, 0)
        ' The first entry's offset and size are read at bytes 8 and 12.
        ImageSubOffset = BitConverter.ToUInt32(Boots_bin_Unz, 8)
        ImageSubSize = BitConverter.ToUInt32(Boots_bin_Unz, 12)

        If ImageSubSize = 0 Then
            PictureBox_Boots_3D_Preview.BackgroundImage = Nothing
            Exit Sub
        End If
        ReDim Boots_Subfile(ImageSubSize - 1L)
        Buffer.BlockCopy(Boots_bin_Unz, ImageSubOffset, Boots_Subfile, 0, ImageSubSize)

        PictureBox_Boots_3D_Preview.BackgroundImage = Image.FromStream(Decode_Image(Boots_Subfile))

    End Sub
    ''' <summary>
    ''' Kitserver variant for the 3D preview: it looks for "*_&lt;Slot&gt;.bin" in the graphics
    ''' folder, decompresses the file into Boots_3DModel_Unz and shows entry 0.
    ''' </summary>
    Private Sub Lire_Boots_3DModel_Kitserver(ByVal Slot As Integer)

        Dim path As String

        Path_Boots_3DModel = String.Empty
        If IO.Directory.Exists(Path_Kitserver_Graphics_Folder) Then
            For Each path In My.Computer.FileSystem.GetFiles(Path_Kitserver_Graphics_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*_" & Slot & ".bin")
                Path_Boots_3DModel = path
            Next
        End If

        ' No matching file leaves Path_Boots_3DModel empty, so this test fails and the preview is
        ' cleared.
        If IO.File.Exists(Path_Boots_3DModel) Then

            Call BeforeDecompress(Path_Boots_3DModel)

            Boots_3DModel_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Path_Boots_3DModel))

            Dim ImageOffset As Integer
            Dim ImageSubSize, ImageSubOffset As Long

            ImageOffset = BitConverter.ToUInt32(Boots_3DModel_Unz, 0)
            ' Entry 0 only, at bytes 8 and 12.
            ImageSubOffset = BitConverter.ToUInt32(Boots_3DModel_Unz, 8)
            ImageSubSize = BitConverter.ToUInt32(Boots_3DModel_Unz, 12)

            If ImageSubSize = 0 Then
                PictureBox_Boots_3D_Preview.BackgroundImage = Nothing
                Exit Sub
            End If

            ReDim Boots_Subfile(ImageSubSize - 1L)
            Buffer.BlockCopy(Boots_3DModel_Unz, ImageSubOffset, Boots_Subfile, 0, ImageSubSize)

            PictureBox_Boots_3D_Preview.BackgroundImage = Image.FromStream(Decode_Image(Boots_Subfile))

        Else
            PictureBox_Boots_3D_Preview.BackgroundImage = Nothing
        End If

    End Sub
    ''' <summary>
    ''' Same as Lire_Boots_3DModel_Kitserver, but it searches the extra DLC folder.
    ''' </summary>
    Private Sub Lire_Boots_3DModel_Kitserver_DLC(ByVal Slot As Integer)

        Dim path As String

        Path_Boots_3DModel = String.Empty
        If IO.Directory.Exists(Path_Kitserver_Extra_DLC_Folder) Then
            For Each path In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*_" & Slot & ".bin")
                Path_Boots_3DModel = path
            Next
        End If

        ' An empty path after the search means there is no file, and the 3D preview is cleared.
        If IO.File.Exists(Path_Boots_3DModel) Then

            Call BeforeDecompress(Path_Boots_3DModel)

            Boots_3DModel_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(Path_Boots_3DModel))

            Dim ImageOffset As Integer
            Dim ImageSubSize, ImageSubOffset As Long

            ImageOffset = BitConverter.ToUInt32(Boots_3DModel_Unz, 0)
            ImageSubOffset = BitConverter.ToUInt32(Boots_3DModel_Unz, 8)
            ImageSubSize = BitConverter.ToUInt32(Boots_3DModel_Unz, 12)

            If ImageSubSize = 0 Then
                PictureBox_Boots_3D_Preview.BackgroundImage = Nothing
                Exit Sub
            End If

            ReDim Boots_Subfile(ImageSubSize - 1L)
            Buffer.BlockCopy(Boots_3DModel_Unz, ImageSubOffset, Boots_Subfile, 0, ImageSubSize)

            PictureBox_Boots_3D_Preview.BackgroundImage = Image.FromStream(Decode_Image(Boots_Subfile))

        Else
            PictureBox_Boots_3D_Preview.BackgroundImage = Nothing
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Shows a boot texture in PictureBox_Boots_Texture. Index values from 0 to NB_Boots_Base - 1
    ''' map to base slots in the Boots_IMG_2013 folder, and all other values map to slots in the
    ''' extra DLC folder.
    ''' </summary>
    Private Sub Lire_Boots_Data_Bin(ByVal Index As Integer)

        Select Case Index
            Case 0 To NB_Boots_Base - 1

                Dim path As String

                ' Because + binds tighter than &, the slot number is summed before it is joined
                ' into "*<n>.bin". This pattern has no underscore, so for n = 5 it also matches
                ' names ending in 15. Every match is decoded in turn, and the last one stays in
                ' the picture box.
                For Each path In My.Computer.FileSystem.GetFiles(Path_Kitserver_Img & Boots_IMG_2013, FileIO.SearchOption.SearchTopLevelOnly, "*" & First_Boot_Slot_2013 + Index & ".bin")

                    Boots_bin_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(path))

                    Dim Offset As Integer
                    Dim Offset_image, Taille As Long

                    Offset = BitConverter.ToUInt32(Boots_bin_Unz, 0)

                    ' The texture is taken from entry 0: its offset is at byte &H8 and its size at
                    ' &HC.
                    Offset_image = BitConverter.ToUInt32(Boots_bin_Unz, &H8)

                    Taille = BitConverter.ToUInt32(Boots_bin_Unz, &HC)

                    ' A zero size gives a one-element buffer instead of an empty one, and the
                    ' BlockCopy below then copies zero bytes into it.
                    If Taille = 0 Then
                        ReDim Boots_Subfile(Taille)
                    Else
                        ReDim Boots_Subfile(Taille - 1L)
                    End If

                    Buffer.BlockCopy(Boots_bin_Unz, Offset_image, Boots_Subfile, 0, Taille)

                    PictureBox_Boots_Texture.Image = Image.FromStream(Decode_Image(Boots_Subfile))

                Next

            ' Case Else takes every Index outside 0 to NB_Boots_Base - 1.
            Case Else

                Dim path As String

                ' Subtracting NB_Boots_Base makes the first DLC index map to
                ' First_Extra_DLC_Boots_Texture_Slot_2013: Index NB_Boots_Base + 3 maps to that
                ' slot plus 3.
                For Each path In My.Computer.FileSystem.GetFiles(Path_Kitserver_Img & Extra_DLC_IMG_Name_2013, FileIO.SearchOption.SearchTopLevelOnly, "*" & First_Extra_DLC_Boots_Texture_Slot_2013 + Index - NB_Boots_Base & ".bin")

                    ' The wildcard "*<n>.bin" also matches larger numbers ending in the same
                    ' digits, so only files whose trailing number equals the slot exactly are
                    ' kept: for slot 5, "x_15.bin" is skipped and "x_5.bin" is kept.
                    If Not Ends_With_Number(path, First_Extra_DLC_Boots_Texture_Slot_2013 + Index - NB_Boots_Base) Then Continue For

                    Boots_bin_Unz = New PESLib.Misc.Zlib().DeCompress(IO.File.ReadAllBytes(path))

                    Dim Offset As Integer
                    Dim Offset_image, Taille As Long

                    Offset = BitConverter.ToUInt32(Boots_bin_Unz, 0)

                    Offset_image = BitConverter.ToUInt32(Boots_bin_Unz, &H8)

                    Taille = BitConverter.ToUInt32(Boots_bin_Unz, &HC)

                    ' A zero size is handled as in the base branch: a one-byte buffer with nothing
                    ' copied into it.
                    If Taille = 0 Then
                        ReDim Boots_Subfile(Taille)
                    Else
                        ReDim Boots_Subfile(Taille - 1L)
                    End If

                    Buffer.BlockCopy(Boots_bin_Unz, Offset_image, Boots_Subfile, 0, Taille)

                    PictureBox_Boots_Texture.Image = Image.FromStream(Decode_Image(Boots_Subfile))

                Next
        End Select

    End Sub

    ''' <summary>
    ''' Returns True when the digits at the end of the file name, ignoring the extension, parse to
    ''' Number. A name with no trailing digits yields an empty substring, TryParse fails, and the
    ''' result is False.
    ''' </summary>
    Private Function Ends_With_Number(ByVal File_Path As String, ByVal Number As Long) As Boolean
        Dim File_Name As String = IO.Path.GetFileNameWithoutExtension(File_Path)
        Dim Start As Integer = File_Name.Length
        ' Walks back from the end of the name while the characters are digits: for "boots_015",
        ' Start stops at 6, leaving "015".
        While Start > 0 AndAlso Char.IsDigit(File_Name(Start - 1))
            Start -= 1
        End While
        Dim Value As Long
        ' Leading zeros do not matter, since "015" parses to 15. A digit run too long for a Long
        ' fails TryParse and returns False.
        Return Long.TryParse(File_Name.Substring(Start), Value) AndAlso Value = Number
    End Function

    ''' <summary>
    ''' Menu click handler that hands the whole export to Export_Boots_As_Txt.
    ''' </summary>
    Private Sub ExportBootsListAstxtFileToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExportBootsListAstxtFileToolStripMenuItem.Click
        Export_Boots_As_Txt()
    End Sub
End Class

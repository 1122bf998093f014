' Edits the league flag bytes stored inside the game executable and imports, exports and saves the
' league emblem image. The flag combo box handlers read and write the in-memory array
' Parametres_2013.Leagues_Flags_EXE, and nothing reaches the executable until Save_Leagues_Flags
' writes all 28 bytes back at an offset chosen from the executable's version information. The
' export handlers each rewind the shared Stream_League_Emblem and re-encode it with FreeImage. The
' open handler fills New_Stream_League_Emblem and New_Image_League_Emblem, which the save handler
' then passes to Encode_Image before compressing and writing the result to the rosters data file.
Imports PESLib
Imports PES2008Lib
Imports PES2009Lib
Imports PES2010Lib
Imports PES2011Lib
Imports PES2012Lib
Imports PES2013Lib
Imports Be.Windows.Forms
Imports FreeImageAPI
Imports FreeImageAPI.Metadata

Partial Public Class Leagues_2013_Form
    Inherits System.Windows.Forms.Form

    Public Sub Save_Leagues_Flags()
        Dim FVI As FileVersionInfo = FileVersionInfo.GetVersionInfo(Parametres_Generaux.Path_PES_EXE)
        Stream_exe = New IO.FileStream(Parametres_Generaux.Path_PES_EXE, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.ReadWrite)
        ' Reset to zero so that an offset left over from an earlier call cannot be reused when no
        ' case below matches this executable.
        Parametres_2013.Offset_Leagues_Flags_2013 = 0



        ' The offset is picked first by file version, then by product name or file length where
        ' one version string covers several builds. Any unlisted combination leaves the offset at
        ' zero.
        Select Case FVI.FileVersion
            Case "1.0.0.0"
                Select Case FVI.ProductName
                    Case "Pro Evolution Soccer 2013 DEMO"
                        Parametres_2013.Offset_Leagues_Flags_2013 = &H106F050
                    Case "Pro Evolution Soccer 2013 DEMO2"
                        Parametres_2013.Offset_Leagues_Flags_2013 = &H106F050
                    Case "Pro Evolution Soccer 2013"
                        Select Case Stream_exe.Length
                            Case 19519792
                                Parametres_2013.Offset_Leagues_Flags_2013 = &HFE44E0
                            Case 19969024
                                Parametres_2013.Offset_Leagues_Flags_2013 = &HFE38E0
                        End Select
                End Select

            Case "1.1.0.0"
                Select Case Stream_exe.Length
                    Case 28610480
                        Parametres_2013.Offset_Leagues_Flags_2013 = &H1001DA0
                    Case 19877888
                        Parametres_2013.Offset_Leagues_Flags_2013 = &H10011A0
                End Select
            Case "1.2.0.0"
                Parametres_2013.Offset_Leagues_Flags_2013 = &H114D718
            Case "1.3.0.0"
                Parametres_2013.Offset_Leagues_Flags_2013 = &H114D718

        End Select


        ' A zero offset means the build was not recognised, so the stream is closed without
        ' writing anything.
        If Parametres_2013.Offset_Leagues_Flags_2013 = 0 Then
            Stream_exe.Close()
            Exit Sub
        End If
        Stream_exe.Seek(Parametres_2013.Offset_Leagues_Flags_2013, IO.SeekOrigin.Begin)
        ' Overwrites exactly 28 bytes in place, so Leagues_Flags_EXE must hold at least 28
        ' entries, one per league in ComboBox_Leagues order.
        Stream_exe.Write(Parametres_2013.Leagues_Flags_EXE, 0, 28)
        Stream_exe.Close()

    End Sub

    Private Sub ComboBox_Leagues_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Leagues.SelectedIndexChanged
        ' Maps the stored byte to a combo position: 255 selects index 0 and 10 to 17 select
        ' indexes 1 to 8, so stored 13 shows index 4. Any other byte leaves ComboBox_Flag on its
        ' previous selection.
        Select Case Parametres_2013.Leagues_Flags_EXE(ComboBox_Leagues.SelectedIndex)
            Case 255
                ComboBox_Flag.SelectedIndex = 0
            Case 10
                ComboBox_Flag.SelectedIndex = 1
            Case 11
                ComboBox_Flag.SelectedIndex = 2
            Case 12
                ComboBox_Flag.SelectedIndex = 3
            Case 13
                ComboBox_Flag.SelectedIndex = 4
            Case 14
                ComboBox_Flag.SelectedIndex = 5
            Case 15
                ComboBox_Flag.SelectedIndex = 6
            Case 16
                ComboBox_Flag.SelectedIndex = 7
            Case 17
                ComboBox_Flag.SelectedIndex = 8
        End Select
    End Sub

    Private Sub Button_Accept_League_Flag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Accept_League_Flag.Click
        ' This is the inverse of the mapping in ComboBox_Leagues_SelectedIndexChanged, so index 0
        ' stores 255 and index 5 stores 14. Only the in-memory array changes, and
        ' Save_Leagues_Flags must run for the change to reach the executable.
        Select Case ComboBox_Flag.SelectedIndex
            Case 0 : Parametres_2013.Leagues_Flags_EXE(ComboBox_Leagues.SelectedIndex) = 255
            Case 1 : Parametres_2013.Leagues_Flags_EXE(ComboBox_Leagues.SelectedIndex) = 10
            Case 2 : Parametres_2013.Leagues_Flags_EXE(ComboBox_Leagues.SelectedIndex) = 11
            Case 3 : Parametres_2013.Leagues_Flags_EXE(ComboBox_Leagues.SelectedIndex) = 12
            Case 4 : Parametres_2013.Leagues_Flags_EXE(ComboBox_Leagues.SelectedIndex) = 13
            Case 5 : Parametres_2013.Leagues_Flags_EXE(ComboBox_Leagues.SelectedIndex) = 14
            Case 6 : Parametres_2013.Leagues_Flags_EXE(ComboBox_Leagues.SelectedIndex) = 15
            Case 7 : Parametres_2013.Leagues_Flags_EXE(ComboBox_Leagues.SelectedIndex) = 16
            Case 8 : Parametres_2013.Leagues_Flags_EXE(ComboBox_Leagues.SelectedIndex) = 17
        End Select
    End Sub


    Private Sub ToolStripButton_Export_PNG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Export_PNG.Click
        Dim SFD As New SaveFileDialog
        SFD.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        SFD.Title = "Save image as PNG"
        SFD.Filter = "PNG-8 (*.png)|*.png|All files (*.*)|*.*"

        If SFD.ShowDialog(Me) = DialogResult.OK Then

            ' The shared emblem stream may have been read before, so it is rewound before every
            ' decode.
            Stream_League_Emblem.Seek(0, IO.SeekOrigin.Begin)
            Dim Bitmap As New FIBITMAP
            Bitmap = FreeImage.LoadFromStream(Stream_League_Emblem, FREE_IMAGE_LOAD_FLAGS.DEFAULT, FREE_IMAGE_FORMAT.FIF_PNG)
            ' Re-encodes the decoded bitmap as PNG at its loaded colour depth with default zlib
            ' compression.
            FreeImage.Save(FREE_IMAGE_FORMAT.FIF_PNG, Bitmap, SFD.FileName, FREE_IMAGE_SAVE_FLAGS.PNG_Z_DEFAULT_COMPRESSION)
            FreeImage.Unload(Bitmap)

        End If
    End Sub

    Private Sub SaveAsPNG8ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsPNG8ToolStripMenuItem.Click
        Dim SFD As New SaveFileDialog
        SFD.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        SFD.Title = "Save image as PNG-8"
        SFD.Filter = "PNG-8 (Indexed Transp) (*.png)|*.png"

        If SFD.ShowDialog(Me) = DialogResult.OK Then
            Stream_League_Emblem.Seek(0, IO.SeekOrigin.Begin)
            Dim FIB As FreeImageBitmap = FreeImageBitmap.FromStream(Stream_League_Emblem)
            FIB.ConvertColorDepth(FREE_IMAGE_COLOR_DEPTH.FICD_24_BPP)
            FIB.ConvertColorDepth(FREE_IMAGE_COLOR_DEPTH.FICD_8_BPP)


            ' FIB's two conversions only feed this IsTransparent query, and the saved image is
            ' built from a fresh decode of the stream below.
            Dim Is_24Bit As Boolean = FIB.IsTransparent
            Dim src As New FIBITMAP
            Stream_League_Emblem.Seek(0, IO.SeekOrigin.Begin)
            src = FreeImage.LoadFromStream(Stream_League_Emblem, FREE_IMAGE_LOAD_FLAGS.DEFAULT, FREE_IMAGE_FORMAT.FIF_PNG)
            Dim src_24 As New FIBITMAP
            ' Converting to 24 bpp drops any alpha channel, so transparency in the output comes
            ' only from the palette table built below.
            src_24 = FreeImage.ConvertColorDepth(src, FREE_IMAGE_COLOR_DEPTH.FICD_24_BPP)
            Dim dst_1 As New FIBITMAP
            ' Wu quantization reduces the image to a palette. The loop below reads 256 entries, so
            ' it relies on that palette having 256 colours.
            dst_1 = FreeImage.ColorQuantize(src_24, FREE_IMAGE_QUANTIZE.FIQ_WUQUANT)
            Dim dst_8 As New FIBITMAP
            dst_8 = FreeImage.ConvertColorDepth(dst_1, FREE_IMAGE_COLOR_DEPTH.FICD_8_BPP)
            Dim Palette As Palette = New Palette(dst_8)
            Dim rgbPal As RGBQUAD() = Palette.AsArray
            Dim Trans(255) As Byte

            ' Each palette entry with red 0, blue 0 and green 254 or higher becomes fully
            ' transparent, and every other entry stays opaque. For example, (0,255,0) gets 0,
            ' while (0,253,0) and (1,255,0) get 255.
            For P As Integer = 0 To 255
                Trans(P) = 255
                If rgbPal(P).rgbGreen >= 254 AndAlso rgbPal(P).rgbBlue = 0 AndAlso rgbPal(P).rgbRed = 0 Then
                    Trans(P) = 0
                End If
            Next

            FreeImage.SetTransparencyTable(dst_8, Trans)
            FreeImage.SetTransparent(dst_8, True)
            FreeImage.Save(FREE_IMAGE_FORMAT.FIF_PNG, dst_8, SFD.FileName, FREE_IMAGE_SAVE_FLAGS.PNG_Z_DEFAULT_COMPRESSION)
            FreeImage.Unload(dst_8)
            ' A conversion can hand back its input handle, so these checks keep a bitmap from
            ' being unloaded twice.
            If dst_1 <> dst_8 Then FreeImage.Unload(dst_1)
            If src_24 <> src Then FreeImage.Unload(src_24)
            FreeImage.Unload(src)
            FIB.Dispose()

        End If
    End Sub

    Private Sub SaveAsPNG32ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsPNG32ToolStripMenuItem.Click
        Dim SFD As New SaveFileDialog
        SFD.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        SFD.Title = "Save image as PNG-32"
        SFD.Filter = "PNG-32 (Alpha Transp) (*.png)|*.png"

        If SFD.ShowDialog(Me) = DialogResult.OK Then
            Stream_League_Emblem.Seek(0, IO.SeekOrigin.Begin)
            Dim bitmap As New FIBITMAP
            bitmap = FreeImage.LoadFromStream(Stream_League_Emblem, FREE_IMAGE_LOAD_FLAGS.DEFAULT, FREE_IMAGE_FORMAT.FIF_PNG)
            Dim dst As New FIBITMAP

            ' ConvertTo32Bits adds an alpha channel, and the image is saved with default PNG
            ' flags, unlike the zlib flag used by the other exports.
            dst = FreeImage.ConvertTo32Bits(bitmap)

            FreeImage.Save(FREE_IMAGE_FORMAT.FIF_PNG, dst, SFD.FileName, FREE_IMAGE_SAVE_FLAGS.DEFAULT)
            FreeImage.Unload(dst)
            FreeImage.Unload(bitmap)

        End If
    End Sub

    Private Sub OpenImageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenImageToolStripMenuItem.Click
        Dim ofd As New OpenFileDialog
        ofd.Title = "Select image to import"
        ofd.Filter = "Portable Network Graphics (*.png)|*.png"
        If ofd.ShowDialog = DialogResult.OK Then
            ' The preview bitmap is replaced before validation, so a rejected file still leaves
            ' New_Image_League_Emblem pointing at it.
            New_Image_League_Emblem = FreeImageBitmap.FromFile(ofd.FileName)
            ' Test_Image_PNG checks the file against the current emblem data and returns Nothing
            ' to reject it. On rejection the picture box keeps showing the old emblem.
            New_Stream_League_Emblem = Test_Image_PNG(Parametres_2013.Leagues_Emblems_Unz, ofd.FileName)
            If New_Stream_League_Emblem Is Nothing Then Exit Sub
            PictureBox_Leagues.Image = Image.FromStream(New_Stream_League_Emblem)
        End If
    End Sub

    Private Sub SaveFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveFileToolStripMenuItem.Click
        ' Relies on New_Stream_League_Emblem and New_Image_League_Emblem having been set by
        ' OpenImageToolStripMenuItem_Click beforehand.
        Parametres_2013.Leagues_Emblems_Unz = Encode_Image(Parametres_2013.Leagues_Emblems_Unz, New_Stream_League_Emblem, New_Image_League_Emblem)
        ' The whole updated buffer is zlib-compressed and overwrites the rosters data file,
        ' because the False argument means replace rather than append.
        My.Computer.FileSystem.WriteAllBytes(Parametres_Generaux.Path_Rosters_Data_DB, New PESLib.Misc.Zlib().Compress(Parametres_2013.Leagues_Emblems_Unz), False)
    End Sub

End Class

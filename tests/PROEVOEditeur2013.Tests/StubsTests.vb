Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports FreeImageAPI
Imports Xunit

' The stand-ins of stubs/ that do real work: the INI calls, the emblem PNG export and the option-file cipher.
Public Class StubsTests

    Private Shared Function ReadIni(section As String, key As String, file As String) As String
        Dim buffer As String = Space(255)
        Dim n As Integer = GetPrivateProfileString(section, key, "Error", buffer, 255, file)
        Return Left(buffer, n)
    End Function

    <Fact>
    Public Sub Ini_WrittenKeysReadBack_MissingOnesGiveTheDefault()
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".ini")
        Try
            Assert.NotEqual(0L, WritePrivateProfileString("Paths", "Path_OF", "C:\Games\OF 2013", file))
            Assert.NotEqual(0L, WritePrivateProfileString("Options", "Language", "FR", file))
            Assert.NotEqual(0L, WritePrivateProfileString("Paths", "Path_DB", "db", file))
            Assert.NotEqual(0L, WritePrivateProfileString("paths", "PATH_OF", "D:\OF", file))
            Assert.Equal("D:\OF", ReadIni("Paths", "Path_OF", file))
            Assert.Equal("db", ReadIni("PATHS", "path_db", file))
            Assert.Equal("FR", ReadIni("Options", "Language", file))
            Assert.Equal("Error", ReadIni("Options", "Missing", file))
            Assert.Equal("Error", ReadIni("Missing", "Language", file))
            ' The second key went into the existing section, not a new one.
            Assert.Equal({"[Paths]", "Path_OF=D:\OF", "Path_DB=db", "[Options]", "Language=FR"}, IO.File.ReadAllLines(file))
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub Ini_ValueCutToBufferSize_NothingDeletesKeyAndSection()
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".ini")
        Try
            WritePrivateProfileString("A", "Long", "abcdefghij", file)
            WritePrivateProfileString("A", "Gone", "x", file)
            WritePrivateProfileString("B", "Key", "y", file)
            Dim buffer As String = Space(10)
            Assert.Equal(4, GetPrivateProfileString("A", "Long", "", buffer, 5, file))
            Assert.Equal("abcd" & vbNullChar & "     ", buffer)
            WritePrivateProfileString("A", "Gone", Nothing, file)
            WritePrivateProfileString("B", Nothing, Nothing, file)
            Assert.Equal({"[A]", "Long=abcdefghij"}, IO.File.ReadAllLines(file))
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    ''' <summary>A 16x16 emblem on pure green (the colour the PNG-8 export makes transparent) with a
    ''' half-transparent red square.</summary>
    Private Shared Function EmblemPng() As MemoryStream
        Using bmp As New Bitmap(16, 16, PixelFormat.Format32bppArgb)
            Using g As Graphics = Graphics.FromImage(bmp)
                g.Clear(Color.FromArgb(255, 0, 255, 0))
                g.CompositingMode = Drawing2D.CompositingMode.SourceCopy
                Using b As New SolidBrush(Color.FromArgb(128, 255, 0, 0))
                    g.FillRectangle(b, 4, 4, 8, 8)
                End Using
            End Using
            Dim ms As New MemoryStream
            bmp.Save(ms, ImageFormat.Png)
            ms.Position = 0
            Return ms
        End Using
    End Function

    <Fact>
    Public Sub Emblem_SavedAsPng8WithGreenTransparent_AndAsPng32()
        Dim png8 As String = Path.GetTempFileName(), png32 As String = Path.GetTempFileName()
        Try
            ' The steps of Leagues_2013_Form's PNG-8 export.
            Dim src As FIBITMAP = FreeImage.LoadFromStream(EmblemPng(), FREE_IMAGE_LOAD_FLAGS.DEFAULT, FREE_IMAGE_FORMAT.FIF_PNG)
            Dim src_24 As FIBITMAP = FreeImage.ConvertColorDepth(src, FREE_IMAGE_COLOR_DEPTH.FICD_24_BPP)
            Dim dst_1 As FIBITMAP = FreeImage.ColorQuantize(src_24, FREE_IMAGE_QUANTIZE.FIQ_WUQUANT)
            Dim dst_8 As FIBITMAP = FreeImage.ConvertColorDepth(dst_1, FREE_IMAGE_COLOR_DEPTH.FICD_8_BPP)
            Dim rgbPal As RGBQUAD() = New Palette(dst_8).AsArray
            Dim trans(255) As Byte
            For p As Integer = 0 To 255
                trans(p) = If(rgbPal(p).rgbGreen >= 254 AndAlso rgbPal(p).rgbBlue = 0 AndAlso rgbPal(p).rgbRed = 0, CByte(0), CByte(255))
            Next
            FreeImage.SetTransparencyTable(dst_8, trans)
            FreeImage.SetTransparent(dst_8, True)
            Assert.True(FreeImage.Save(FREE_IMAGE_FORMAT.FIF_PNG, dst_8, png8, FREE_IMAGE_SAVE_FLAGS.PNG_Z_DEFAULT_COMPRESSION))
            FreeImage.Unload(dst_8)

            ' The steps of the PNG-32 export.
            Dim dst As FIBITMAP = FreeImage.ConvertTo32Bits(FreeImage.LoadFromStream(EmblemPng(), FREE_IMAGE_LOAD_FLAGS.DEFAULT, FREE_IMAGE_FORMAT.FIF_PNG))
            Assert.True(FreeImage.Save(FREE_IMAGE_FORMAT.FIF_PNG, dst, png32, FREE_IMAGE_SAVE_FLAGS.DEFAULT))

            Dim read8 As FreeImageBitmap = FreeImageBitmap.FromFile(png8)
            Assert.Equal({16, 16, 8}, {read8.Width, read8.Height, read8.ColorDepth})
            Assert.True(read8.IsTransparent)
            Using bmp As New Bitmap(png8)
                Assert.Equal({0, 255}, {CInt(bmp.GetPixel(0, 0).A), CInt(bmp.GetPixel(8, 8).A)})
            End Using
            Using bmp As New Bitmap(png32)
                Assert.Equal(32, FreeImageBitmap.FromFile(png32).ColorDepth)
                Assert.Equal(255, CInt(bmp.GetPixel(0, 0).A))
                Assert.InRange(CInt(bmp.GetPixel(8, 8).A), 120, 136)
            End Using
        Finally
            File.Delete(png8)
            File.Delete(png32)
        End Try
    End Sub

    <Fact>
    Public Sub OptionFileCipher_EncryptThenDecryptGivesTheBytesBack()
        Dim plain As Byte() = Enumerable.Range(0, 300).Select(Function(i) CByte(i Mod 256)).ToArray()
        Dim data As Byte() = CType(plain.Clone(), Byte())
        OptionFileCipher.Encrypt(data, data.Length)
        Assert.Equal(plain.Length, data.Length)
        Assert.NotEqual(plain, data)
        OptionFileCipher.Decrypt(data, data.Length)
        Assert.Equal(plain, data)
    End Sub

End Class

Imports System.IO
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices

''' <summary>
''' Turns the game's image subfiles into streams that Image.FromStream reads, and back. A subfile
''' holds a PNG or a DDS texture, possibly after a header of its own: the image starts at the first
''' PNG or DDS signature, and the bytes before it are kept as they are when a new image is written.
''' DDS textures (DXT1, DXT3, DXT5 or 32-bit BGRA) are decoded to PNG.
''' </summary>
Module Traitement_Images

    Private ReadOnly PNG_Signature As Byte() = {&H89, &H50, &H4E, &H47, &HD, &HA, &H1A, &HA}
    Private ReadOnly DDS_Signature As Byte() = {&H44, &H44, &H53, &H20}

    Private Function Commence_Par(ByVal data() As Byte, ByVal position As Integer, ByVal signature() As Byte) As Boolean
        If position + signature.Length > data.Length Then Return False
        For j As Integer = 0 To signature.Length - 1
            If data(position + j) <> signature(j) Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' Position of the first PNG or DDS signature in data, or -1 when there is none.
    ''' </summary>
    Private Function Debut_Image(ByVal data() As Byte) As Integer
        For i As Integer = 0 To data.Length - DDS_Signature.Length
            If Commence_Par(data, i, PNG_Signature) OrElse Commence_Par(data, i, DDS_Signature) Then Return i
        Next
        Return -1
    End Function

    ''' <summary>
    ''' The image of a subfile as PNG bytes: a PNG is returned from its signature on, a DDS is decoded.
    ''' </summary>
    Public Function Decode_Image_To_Byte(ByVal data() As Byte) As Byte()
        Dim debut As Integer = Debut_Image(data)
        If debut < 0 Then Throw New InvalidDataException("No PNG or DDS image in this file")

        If Commence_Par(data, debut, PNG_Signature) Then
            Dim png(data.Length - debut - 1) As Byte
            Buffer.BlockCopy(data, debut, png, 0, png.Length)
            Return png
        End If

        Using texture As Bitmap = Lire_DDS(data, debut), ms As New MemoryStream
            texture.Save(ms, ImageFormat.Png)
            Return ms.ToArray()
        End Using
    End Function

    ''' <summary>
    ''' The stream stays open because Image.FromStream keeps reading it for the life of the image.
    ''' </summary>
    Public Function Decode_Image(ByVal data() As Byte) As Stream
        Return New MemoryStream(Decode_Image_To_Byte(data))
    End Function

    ''' <summary>
    ''' DDS layout: "DDS ", then the header with the height at +12, the width at +16, the pixel format
    ''' flags at +80, the FourCC at +84 and the bit count at +88. Pixels start at +128.
    ''' </summary>
    Private Function Lire_DDS(ByVal data() As Byte, ByVal debut As Integer) As Bitmap
        Dim hauteur As Integer = BitConverter.ToInt32(data, debut + 12)
        Dim largeur As Integer = BitConverter.ToInt32(data, debut + 16)
        Dim alpha_present As Boolean = (BitConverter.ToInt32(data, debut + 80) And 1) <> 0
        Dim fourCC As String = System.Text.Encoding.ASCII.GetString(data, debut + 84, 4)
        Dim pos As Integer = debut + 128
        Dim pixels(largeur * hauteur - 1) As Integer

        Select Case fourCC
            Case "DXT1", "DXT3", "DXT5"
                For by As Integer = 0 To (hauteur + 3) \ 4 - 1
                    For bx As Integer = 0 To (largeur + 3) \ 4 - 1
                        Dim alpha(15) As Integer
                        For p As Integer = 0 To 15
                            alpha(p) = 255
                        Next
                        If fourCC = "DXT3" Then
                            ' 4 bits of alpha per pixel, scaled to 0-255.
                            For p As Integer = 0 To 15
                                alpha(p) = ((data(pos + p \ 2) >> (4 * (p Mod 2))) And &HF) * 17
                            Next
                            pos += 8
                        ElseIf fourCC = "DXT5" Then
                            Dim a(7) As Integer
                            a(0) = data(pos) : a(1) = data(pos + 1)
                            For k As Integer = 2 To 7
                                If a(0) > a(1) Then
                                    a(k) = ((8 - k) * a(0) + (k - 1) * a(1)) \ 7
                                ElseIf k <= 5 Then
                                    a(k) = ((6 - k) * a(0) + (k - 1) * a(1)) \ 5
                                Else
                                    a(k) = If(k = 6, 0, 255)
                                End If
                            Next
                            Dim codes As Long = 0
                            For k As Integer = 0 To 5
                                codes = codes Or (CLng(data(pos + 2 + k)) << (8 * k))
                            Next
                            For p As Integer = 0 To 15
                                alpha(p) = a(CInt((codes >> (3 * p)) And 7))
                            Next
                            pos += 8
                        End If

                        Dim c0 As Integer = BitConverter.ToUInt16(data, pos)
                        Dim c1 As Integer = BitConverter.ToUInt16(data, pos + 2)
                        Dim indices As Long = BitConverter.ToUInt32(data, pos + 4)
                        pos += 8
                        Dim couleurs(3) As Color
                        couleurs(0) = Couleur_565(c0)
                        couleurs(1) = Couleur_565(c1)
                        If c0 > c1 OrElse fourCC <> "DXT1" Then
                            couleurs(2) = Melange(couleurs(0), couleurs(1), 2, 1, 3)
                            couleurs(3) = Melange(couleurs(0), couleurs(1), 1, 2, 3)
                        Else
                            ' DXT1 with c0 <= c1: three colours and a transparent black.
                            couleurs(2) = Melange(couleurs(0), couleurs(1), 1, 1, 2)
                            couleurs(3) = Color.Transparent
                        End If

                        For p As Integer = 0 To 15
                            Dim x As Integer = bx * 4 + p Mod 4
                            Dim y As Integer = by * 4 + p \ 4
                            If x < largeur AndAlso y < hauteur Then
                                Dim c As Color = couleurs(CInt((indices >> (2 * p)) And 3))
                                pixels(y * largeur + x) = Color.FromArgb(Math.Min(c.A, alpha(p)), c).ToArgb()
                            End If
                        Next
                    Next
                Next

            Case Else
                If BitConverter.ToInt32(data, debut + 88) <> 32 Then Throw New InvalidDataException("Unsupported DDS format " & fourCC)
                ' 32-bit pixels are stored B, G, R, A: read as one Integer they are ARGB already.
                For i As Integer = 0 To pixels.Length - 1
                    pixels(i) = BitConverter.ToInt32(data, pos + i * 4)
                    If Not alpha_present Then pixels(i) = pixels(i) Or &HFF000000
                Next
        End Select

        Dim texture As New Bitmap(largeur, hauteur, PixelFormat.Format32bppArgb)
        Dim bits As BitmapData = texture.LockBits(New Rectangle(0, 0, largeur, hauteur), ImageLockMode.WriteOnly, PixelFormat.Format32bppArgb)
        For y As Integer = 0 To hauteur - 1
            Marshal.Copy(pixels, y * largeur, bits.Scan0 + y * bits.Stride, largeur)
        Next
        texture.UnlockBits(bits)
        Return texture
    End Function

    Private Function Couleur_565(ByVal c As Integer) As Color
        Return Color.FromArgb(255, ((c >> 11) And 31) * 255 \ 31, ((c >> 5) And 63) * 255 \ 63, (c And 31) * 255 \ 31)
    End Function

    Private Function Melange(ByVal c0 As Color, ByVal c1 As Color, ByVal p0 As Integer, ByVal p1 As Integer, ByVal total As Integer) As Color
        Return Color.FromArgb(255, (p0 * c0.R + p1 * c1.R) \ total, (p0 * c0.G + p1 * c1.G) \ total, (p0 * c0.B + p1 * c1.B) \ total)
    End Function

    ''' <summary>
    ''' The image of the first subfile of unz (offset at 8, size at 12), read as it is shown.
    ''' </summary>
    Private Function Premier_Subfile(ByVal unz() As Byte) As Byte()
        Dim subfile(CInt(BitConverter.ToUInt32(unz, 12)) - 1) As Byte
        Buffer.BlockCopy(unz, CInt(BitConverter.ToUInt32(unz, 8)), subfile, 0, subfile.Length)
        Return subfile
    End Function

    ''' <summary>
    ''' Returns the chosen file as a stream when it is a PNG of the same size as the image it is to
    ''' replace in the first subfile of unz. Otherwise the user is told why and Nothing is returned.
    ''' </summary>
    Public Function Test_Image_PNG(ByVal unz() As Byte, ByVal filename As String) As Stream
        Dim fichier() As Byte = File.ReadAllBytes(filename)
        If Not Commence_Par(fichier, 0, PNG_Signature) Then
            MessageBox.Show(Path.GetFileName(filename) & " is not a PNG image !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        End If

        Using actuelle As Image = Image.FromStream(Decode_Image(Premier_Subfile(unz))), nouvelle As Image = Image.FromStream(New MemoryStream(fichier))
            If actuelle.Size <> nouvelle.Size Then
                MessageBox.Show("The image must be " & actuelle.Width & "x" & actuelle.Height & " like the one it replaces !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return Nothing
            End If
        End Using

        Return New MemoryStream(fichier)
    End Function

    ''' <summary>
    ''' Puts the image read from stream in place of the image of the first subfile of unz and returns
    ''' the new buffer. The subfile's own header stays in front of it, the subfile size at 12 takes
    ''' the new size, and every offset of the entries (at 8 and 16 + 12 i) that points behind the
    ''' image moves with the data. image is the bitmap read from the same file; the bytes written are
    ''' the stream's. With no stream (no image opened) unz is returned unchanged.
    ''' </summary>
    Public Function Encode_Image(ByVal unz() As Byte, ByVal stream As Stream, ByVal image As Object) As Byte()
        If stream Is Nothing Then Return unz

        Dim png() As Byte
        Using ms As New MemoryStream
            stream.Seek(0, SeekOrigin.Begin)
            stream.CopyTo(ms)
            png = ms.ToArray()
        End Using

        Dim offset As Integer = CInt(BitConverter.ToUInt32(unz, 8))
        Dim ancienne_taille As Integer = CInt(BitConverter.ToUInt32(unz, 12))
        Dim entete As Integer = Math.Max(Debut_Image(Premier_Subfile(unz)), 0)
        Dim nouvelle_taille As Integer = entete + png.Length
        Dim delta As Integer = nouvelle_taille - ancienne_taille

        Dim resultat(unz.Length + delta - 1) As Byte
        Buffer.BlockCopy(unz, 0, resultat, 0, offset + entete)
        Buffer.BlockCopy(png, 0, resultat, offset + entete, png.Length)
        Buffer.BlockCopy(unz, offset + ancienne_taille, resultat, offset + nouvelle_taille, unz.Length - offset - ancienne_taille)
        Buffer.BlockCopy(BitConverter.GetBytes(nouvelle_taille), 0, resultat, 12, 4)

        For i As Integer = 0 To CInt(BitConverter.ToUInt32(unz, 0)) - 1
            For Each champ As Integer In {8 + i * 12, 16 + i * 12}
                Dim valeur As Long = BitConverter.ToUInt32(unz, champ)
                If valeur > offset AndAlso valeur <= unz.Length Then
                    Buffer.BlockCopy(BitConverter.GetBytes(CUInt(valeur + delta)), 0, resultat, champ, 4)
                End If
            Next
        Next

        Return resultat
    End Function

End Module

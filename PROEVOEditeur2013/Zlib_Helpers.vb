Imports System.IO
Imports System.IO.Compression

''' <summary>
''' Steps around PESLib.Misc.Zlib. The forms call them unqualified or as mZlib.X. A packed block has
''' a 16-byte header (byte 2 = 1, "WESYS" at 3, the stream length at 8, the unpacked length at 12)
''' followed by the stream; a slot of the dt archives is filled up to its size with zero bytes after
''' it (Save_dt04_Base_Game).
''' </summary>
Module mZlib

    ''' <summary>
    ''' Checks a packed block before DeCompress: it must hold the whole stream its header gives,
    ''' and the zero fill that follows it in a slot is cut off. Anything not packed is left as is.
    ''' </summary>
    Public Sub BeforeDecompress_Bytes(ByRef data As Byte())
        If data Is Nothing OrElse data.Length < 16 OrElse data(2) <> 1 OrElse System.Text.Encoding.ASCII.GetString(data, 3, 5) <> "WESYS" Then Exit Sub
        Dim packedLength As Long = 16L + BitConverter.ToUInt32(data, 8)
        If data.Length < packedLength Then
            Throw New InvalidDataException("Packed data is cut short: " & data.Length & " of " & packedLength & " bytes.")
        End If
        If data.Length > packedLength Then ReDim Preserve data(CInt(packedLength) - 1)
    End Sub

    ''' <summary>
    ''' The same check on a file, before its bytes are read. A file that held a zero-filled slot
    ''' is written back without the fill.
    ''' </summary>
    Public Sub BeforeDecompress(ByVal filename As String)
        Dim data As Byte() = File.ReadAllBytes(filename)
        Dim length As Integer = data.Length
        BeforeDecompress_Bytes(data)
        If data.Length <> length Then File.WriteAllBytes(filename, data)
    End Sub

    ''' <summary>
    ''' Checks a block packed for a save before it is written: it must unpack to the length its
    ''' header gives. DeCompress throws on a stream that ends early.
    ''' </summary>
    Public Sub Check_After_Decompress_Bytes(ByVal data As Byte())
        If New PESLib.Misc.Zlib().DeCompress(data).Length <> BitConverter.ToUInt32(data, 12) Then
            Throw New InvalidDataException("The packed block does not unpack to the length in its header.")
        End If
    End Sub

    ''' <summary>
    ''' Inflates a bare zlib stream (the "Zlib High Compressed File" of the IMG explorer: 2-byte
    ''' zlib header, deflate data, Adler-32) into dst.
    ''' </summary>
    Public Sub Uncompress(ByVal src As Byte(), ByRef dst As Byte())
        Using ds As New DeflateStream(New MemoryStream(src, 2, src.Length - 2), CompressionMode.Decompress), ms As New MemoryStream()
            ds.CopyTo(ms)
            dst = ms.ToArray()
        End Using
    End Sub

    ''' <summary>Inflates a bare zlib stream into the file filename.</summary>
    Public Sub UncompressFile(ByVal src As Byte(), ByVal filename As String)
        Dim dst As Byte() = Nothing
        Uncompress(src, dst)
        File.WriteAllBytes(filename, dst)
    End Sub

End Module

Imports System.IO
Imports System.IO.Compression

Namespace Misc

    ''' <summary>
    ''' The game's packed file: a 16-byte header, then a zlib stream (2-byte header, deflate data,
    ''' Adler-32 in big-endian order). Header: byte 1 = 1 for a container of several files, byte 2 =
    ''' 1 when packed (0 for the same file stored plain), "WESYS" at 3-7, the length of what follows
    ''' the header at 8 and the unpacked length at 12, both UInt32 little-endian. The readers of the
    ''' plain form skip the same 16 bytes (Read_Multi_Files reads the count at &amp;H10, and the
    ''' 128 flags file keeps its data length at 8).
    ''' </summary>
    Public Class Zlib

        Private Const HeaderLength As Integer = 16

        ''' <summary>
        ''' Packs data into the game's form. Every buffer the editor packs is a container (count at
        ''' 0, 12-byte entries from 8), so byte 1 is always 1.
        ''' </summary>
        Public Function Compress(ByVal data As Byte()) As Byte()
            Dim ms As New MemoryStream()
            ms.Write(New Byte() {0, 1, 1, &H57, &H45, &H53, &H59, &H53, 0, 0, 0, 0, 0, 0, 0, 0, &H78, &H9C}, 0, HeaderLength + 2)
            Using ds As New DeflateStream(ms, CompressionMode.Compress, True)
                ds.Write(data, 0, data.Length)
            End Using
            ' With no input the stream writes no block at all; a zlib stream needs one, the empty final block.
            If ms.Length = HeaderLength + 2 Then ms.Write(New Byte() {3, 0}, 0, 2)
            Dim adler As UInteger = Adler32(data)
            ms.Write(New Byte() {CByte(adler >> 24), CByte((adler >> 16) And &HFFUI), CByte((adler >> 8) And &HFFUI), CByte(adler And &HFFUI)}, 0, 4)
            Dim packed As Byte() = ms.ToArray()
            Buffer.BlockCopy(BitConverter.GetBytes(packed.Length - HeaderLength), 0, packed, 8, 4)
            Buffer.BlockCopy(BitConverter.GetBytes(data.Length), 0, packed, 12, 4)
            Return packed
        End Function

        ''' <summary>
        ''' Unpacks a file in the game's packed form. Anything else (a plain WESYS file, a raw
        ''' block) is returned as it is, so callers can run every file through here.
        ''' </summary>
        Public Function DeCompress(ByVal data As Byte()) As Byte()
            If data Is Nothing OrElse data.Length < HeaderLength + 2 OrElse data(2) <> 1 OrElse System.Text.Encoding.ASCII.GetString(data, 3, 5) <> "WESYS" Then
                Return data
            End If
            Dim streamLength As Integer = CInt(Math.Min(BitConverter.ToUInt32(data, 8), CUInt(data.Length - HeaderLength)))
            Dim unpacked(CInt(BitConverter.ToUInt32(data, 12)) - 1) As Byte
            Using ds As New DeflateStream(New MemoryStream(data, HeaderLength + 2, streamLength - 2), CompressionMode.Decompress)
                Dim done As Integer = 0
                Do While done < unpacked.Length
                    Dim n As Integer = ds.Read(unpacked, done, unpacked.Length - done)
                    If n = 0 Then Throw New InvalidDataException("Packed data ends after " & done & " of " & unpacked.Length & " bytes.")
                    done += n
                Loop
            End Using
            Return unpacked
        End Function

        Private Shared Function Adler32(ByVal data As Byte()) As UInteger
            Dim a As UInteger = 1
            Dim b As UInteger = 0
            For Each x As Byte In data
                a = (a + x) Mod 65521UI
                b = (b + a) Mod 65521UI
            Next
            Return (b << 16) Or a
        End Function

    End Class

End Namespace

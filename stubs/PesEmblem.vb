' Stand-in for the PesEmblem library (PesEmblem.Grafika.Emblem), which turns an option file's emblem slot into a
' picture. The game's own emblem encoding is not known here: this stand-in shows the slot when it holds a PNG
' image (from the PNG signature on), and no picture otherwise.

Imports System.IO

Namespace PesEmblem.Grafika

    Public Class Emblem

        Private Shared ReadOnly PngSignature As Byte() = {&H89, &H50, &H4E, &H47, &HD, &HA, &H1A, &HA}

        Public Property Bytes As Byte()

        Public ReadOnly Property Bitmap As Bitmap
            Get
                If Bytes Is Nothing Then Return Nothing
                Dim start As Integer = Array.IndexOf(Bytes, PngSignature(0))
                Do While start >= 0 AndAlso start <= Bytes.Length - PngSignature.Length
                    If New ArraySegment(Of Byte)(Bytes, start, PngSignature.Length).SequenceEqual(PngSignature) Then
                        Try
                            Return New Bitmap(New MemoryStream(Bytes, start, Bytes.Length - start))
                        Catch ex As ArgumentException
                            Return Nothing
                        End Try
                    End If
                    start = Array.IndexOf(Bytes, PngSignature(0), start + 1)
                Loop
                Return Nothing
            End Get
        End Property

    End Class

End Namespace

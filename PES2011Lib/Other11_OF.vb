''' <summary>
''' The readers keep only the first 4 bytes of a team's chant record in OtherData. The chant is the
''' signed 16-bit value at offset 0, so &amp;HFFFF reads as -1.
''' </summary>
Public Class Other11_OF

    Dim Chant_Offset As Integer = &H0

    Public OtherData() As Byte = {}

    Public ReadOnly Property Chant() As Integer
        Get
            Return BitConverter.ToInt16(OtherData, Chant_Offset)
        End Get
    End Property

End Class

''' <summary>
''' A team's chant record keeps the 2011 layout: the readers pass its first 4 bytes as OtherData
''' and the chant is the signed 16-bit value at offset 0, which the option-file writer sets back.
''' </summary>
Public Class Other13_OF
    Inherits PES2011Lib.Other11_OF

    Public Shadows Property Chant() As Integer
        Get
            Return MyBase.Chant
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(CShort(value)), 0, OtherData, 0, 2)
        End Set
    End Property

End Class

''' <summary>
''' A team's chant record keeps the 2011 layout: the readers pass its first 4 bytes as OtherData
''' and the chant is the signed 16-bit value at offset 0.
''' </summary>
Public Class Other12_OF
    Inherits PES2011Lib.Other11_OF
End Class

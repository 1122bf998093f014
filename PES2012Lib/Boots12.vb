''' <summary>
''' A boots record is 292 bytes in 2012 as in 2011 (Data_Boots_Lenght_2012), with the same fields
''' at the same offsets.
''' </summary>
Public Class Boots12
    Inherits PES2011Lib.Boots11
End Class

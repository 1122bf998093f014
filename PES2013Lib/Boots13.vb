''' <summary>
''' A boots record is &amp;H124 (292) bytes in 2013 as in 2011 (Data_Boots_Lenght_2013), with the
''' same fields at the same offsets.
''' </summary>
Public Class Boots13
    Inherits PES2011Lib.Boots11
End Class

''' <summary>
''' A database formation record is 132 bytes in 2012 as in 2013 (Data_DB_Formations_Lenght_2012),
''' with the same fields at the same offsets.
''' </summary>
Public Class Formation12_DB
    Inherits PES2013Lib.Formation13_DB
End Class

''' <summary>
''' A 2012 team record is 1460 bytes (Data_TeamNames_Lenght_2012) like the 2013 one, with the same
''' twenty name slots including Arabic, the same fields after them and the same stadium-name flag.
''' </summary>
Public Class Team12
    Inherits PES2013Lib.Team13
End Class

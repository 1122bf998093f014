''' <summary>
''' A 2012 home-ground name record is 96 bytes (Data_Team_Stadium_Name_Lenght_2012) as in 2013, with
''' the name at the start.
''' </summary>
Public Class Team_Stadium_Name12
    Inherits PES2013Lib.Team_Stadium_Name13
End Class

''' <summary>
''' A 2012 roster-and-numbers record is 164 bytes as in 2011, with the team id at offset 0.
''' </summary>
Public Class Rosters_Numbers12
    Inherits PES2011Lib.Rosters_Numbers11
End Class

' Records that Parametres_2013 and ModuleBase create one instance of. Those that nothing reads carry no
' fields of their own; Balls13 carries the one field its editor reads beyond Balls11.

Public Class Other13_DB
End Class

Public Class Nationalities13
End Class

Public Class Flag13
End Class

Public Class Chants13_DB
End Class

''' <summary>
''' A balls record is &amp;H48 (72) bytes in 2013 as in 2011 (Data_Balls_Lenght_2013), with the name,
''' ID, brand and ID3 at the same offsets. The byte at &amp;H46, which the 2011 record leaves unread,
''' marks a ball offered for selection: 0 is a ball not to be used.
''' </summary>
Public Class Balls13
    Inherits PES2011Lib.Balls11

    Public Property Visible() As Boolean
        Get
            Return BallsData(&H46) <> 0
        End Get
        Set(ByVal value As Boolean)
            BallsData(&H46) = If(value, CByte(1), CByte(0))
        End Set
    End Property

End Class

Public Class PlayerMusic
End Class

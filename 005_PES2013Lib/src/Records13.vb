' Records that Parametres_2013 and ModuleBase create one instance of and that nothing reads yet,
' so they carry no fields of their own.

Public Class Other13_DB
End Class

Public Class Nationalities13
End Class

Public Class Flag13
End Class

Public Class Chants13_DB
End Class

Public Class Balls13
End Class

Public Class PlayerMusic
End Class

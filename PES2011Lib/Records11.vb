' Records that Parametres_2011 creates one instance of and that nothing reads yet, so they carry
' no fields of their own.

Public Class Other11_DB
End Class

Public Class Nationalities11
End Class

Public Class Leagues11_DB
End Class

Public Class Formation11_DB
End Class

Public Class Flag11
End Class

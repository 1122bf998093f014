' Records that Parametres_2010 creates one instance of and that nothing reads yet, so they carry
' no fields of their own.

Public Class Team10
End Class

Public Class Team10DB
End Class

Public Class Teams_Manager10
End Class

Public Class League10
End Class

Public Class Kits10
End Class

Public Class Formation10_OF
End Class

Public Class Formation10DB
End Class

Public Class Flag10
End Class

Public Class Boots10
End Class

Public Class Balls10
End Class

Public Class Other10_OF
End Class

Public Class Other10_DB
End Class

' Records that Parametres_2012 creates one instance of and that nothing reads yet, so they carry
' no fields of their own.

Public Class Team12DB
End Class

Public Class Teams_Manager12
End Class

Public Class Teams_Location12
End Class

Public Class Stadium12
End Class

Public Class Stadium12DB
End Class

Public Class Rosters12
End Class

Public Class Numbers12
End Class

Public Class Numbers_Players_12DB
End Class

Public Class Flag12
End Class

Public Class Callnames12
End Class

Public Class Balls12
End Class

Public Class Nationalities12
End Class

Public Class Leagues12_DB
End Class

Public Class Other12_DB
End Class

Partial Public Class Options
    Inherits Form
#Region "Init"

#End Region

End Class

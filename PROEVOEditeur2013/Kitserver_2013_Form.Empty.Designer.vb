Partial Class Kitserver_2013_Form
    Inherits System.Windows.Forms.Form

End Class

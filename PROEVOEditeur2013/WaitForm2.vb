''' <summary>
''' Wait form that the SplashScreenManager of Main shows while data is read or written: the same
''' window as WaitForm1, captioned for work rather than loading.
''' </summary>
Public Class WaitForm2
    Inherits WaitForm1

    Public Sub New()
        Label2.Text = "Working ..."
        Name = "WaitForm2"
    End Sub

End Class

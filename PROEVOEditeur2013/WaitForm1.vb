''' <summary>
''' Wait form that the SplashScreenManager of Main shows while data is read or written.
''' </summary>
Public Class WaitForm1
End Class

''' <summary>
''' Declares the public class Form1 with no members, adding no behavior itself.
''' </summary>
Public Class Form1

End Class

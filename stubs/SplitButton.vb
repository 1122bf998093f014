' Stand-in for wyDay.Controls.SplitButton: the program only declares one, so it is a plain button.

Namespace wyDay.Controls

    Public Class SplitButton
        Inherits Button
    End Class

End Namespace

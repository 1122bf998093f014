Imports System.Text
Public Class Stadium10
    Public StadiumData() As Byte

    Public Sub New()
        ReDim StadiumData(-1)
    End Sub

#Region " Properties "

    Public Property StadiumName() As String
        Get
            ' The name is UTF-8 in bytes 97..126, 30 bytes in all. Text after the first zero byte
            ' is dropped, and a name filling all 30 bytes comes back whole.
            Return New UTF8Encoding().GetString(Me.StadiumData, 97, 30).Split(ControlChars.NullChar)(0)
        End Get
        Set(ByVal Value As String)
            Dim i As Integer
            ' The old name is zeroed first, so a shorter new name leaves none of the old bytes
            ' behind.
            For i = 97 To 126
                Me.StadiumData(i) = 0
            Next

            ' A longer encoded name is cut to 30 bytes, at a character boundary, to stay inside the field.
            Player10.Write_UTF8(Value, Me.StadiumData, 97, 30)
        End Set
    End Property
#End Region

End Class

Imports Xunit
Imports PES2013Lib

' The loader lives in the program, so this file needs the test project to reference
' PROEVOEditeur2013. The program's modules are Friend, hence the reflection.
Public Class LoadOptionFileTests
    Inherits KeepsProgramState

    <Fact>
    Public Sub Load_OF_TakesAnEncryptedFileOfTheRightLengthAndRefusesAnother()
        Dim lenght As Integer = CInt(ModuleValue("Parametres_2013", "OF_Lenght_2013"))
        Dim plain(lenght - 1) As Byte
        For i As Integer = 0 To lenght - 1 Step 997
            plain(i) = CByte(i Mod 251)
        Next
        Dim file As Byte() = CType(plain.Clone(), Byte())
        Load_Option_File._encrypt(file, file.Length)
        Dim path As String = IO.Path.GetTempFileName()
        Try
            IO.File.WriteAllBytes(path, file)
            Assert.True(Load_Option_File.Load_OF(path))
            Assert.Equal(plain, CType(ModuleValue("ModuleBase", "src"), Byte()))
            IO.File.WriteAllBytes(path, New Byte(lenght) {})
            Assert.False(Load_Option_File.Load_OF(path))
            ' A refused file leaves the one loaded before in src.
            Assert.Equal(plain, CType(ModuleValue("ModuleBase", "src"), Byte()))
        Finally
            IO.File.Delete(path)
        End Try
    End Sub

End Class

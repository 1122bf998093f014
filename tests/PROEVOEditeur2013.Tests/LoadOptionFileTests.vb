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

    ' A 2008 option file (its menu item is greyed out; the loader is reached as it calls it):
    ' player 0 has skin colour 2 and skin texture 4.
    <Fact>
    Public Sub OF2008_Load_ReadsTheSkinTextureApartFromTheColour()
        Dim data(CInt(ModuleValue("Parametres_2008", "OF2008_Lenght")) - 1) As Byte
        data(288 + 160) = &H20
        data(288 + 149) = &H60
        Dim path As String = IO.Path.Combine(TempFolder(), "PES2008_EDIT01.bin")
        IO.File.WriteAllBytes(path, data)
        Using main As New PROEVOEditeur2013.Main_2013_Form
            main.Show()
            CallModule("PES2008_OF2", "Charger_OF2008", path)
            Dim player As DataRow = main.Table_Players_2008.Rows(0)
            Assert.Equal({2, 4}, {CInt(player("SkinColor")), CInt(player("SkinTexture"))})
        End Using
        IO.Directory.Delete(IO.Path.GetDirectoryName(path), True)
    End Sub

End Class

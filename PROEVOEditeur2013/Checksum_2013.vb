' Loads a chosen file, decrypts it in memory and shows its version string; on save it writes the
' version picked in the combo box into the buffer, encrypts a copy and overwrites the same file.
' The two fields carry the decrypted bytes and path from the load handler to the save handler, so
' a file must be loaded before saving does anything.
Imports System.IO

Public Class Checksum_2013

    Dim source As Byte()
    Dim filename As String

    Private Sub BtnLoad_File_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLoad_File.Click

        OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog

        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        OpenFileDialog1.Title = "Select your file"
        OpenFileDialog1.Filter = "(*.bin)|*.bin|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then Return

        source = File.ReadAllBytes(OpenFileDialog1.FileName)
        ' Decrypts in place, so source holds plain bytes from here on, which the version lookups
        ' and later saves rely on.
        Load_Option_File._decrypt(source, source.Length)

        filename = OpenFileDialog1.FileName

        TextBox1.Text = filename
        TextBox2.Text = ModuleBase.Get_Version_File(source)
        ComboBox1.SelectedItem = ModuleBase.Get_Version_File(source)

    End Sub

    Private Sub Button_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Close.Click
        Me.Close()
    End Sub

    Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click

        ' Guards against saving before any file is loaded.
        If source Is Nothing Then Return

        ' Stores the selected version into the decrypted buffer before encryption.
        ModuleBase.Get_Version_File(source) = CStr(ComboBox1.SelectedItem)

        ' Clone copies the buffer, so source stays decrypted for later saves.
        Dim target As Byte() = CType(source.Clone(), Byte())
        Load_Option_File._encrypt(target, target.Length)
        ' Overwrites the loaded file rather than appending to it.
        My.Computer.FileSystem.WriteAllBytes(filename, target, False)
        System.Windows.Forms.MessageBox.Show("File Saved !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

End Class

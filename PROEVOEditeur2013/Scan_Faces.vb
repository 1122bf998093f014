Imports System.IO

Public Partial Class Scan_Faces


    ''' <summary>
    ''' Converts every face file in a chosen source folder into a new face file in a chosen
    ''' destination folder. The two browse handlers set the shared folder fields, and the source
    ''' browse also lists matching names in ListBox1. Button1_Click needs both folders set. For each
    ''' source face, it copies the face data into a fresh copy of a bundled template, writes a
    ''' three-character code taken from the file name, saves the result without the "PES2010_"
    ''' prefix and passes it to make_crc. OK and Cancel only set DialogResult and close the dialog.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' Set only by BtnLoad_Scan_PES2010_Click and stays Nothing until then, which Button1_Click
    ''' checks before converting.
    ''' </summary>
    Dim Folder_2010 As String
    ''' <summary>
    ''' Set only by BtnLoad_Scan_PES2011_Click; the converted files are written here.
    ''' </summary>
    Dim Folder_2011 As String
    Private Sub BtnLoad_Scan_PES2010_Click(sender As Object, e As EventArgs) Handles BtnLoad_Scan_PES2010.Click
        FolderBrowserDialog1.Description = "Select the PES 2010 Scan Faces initial folder"
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Folder_2010 = FolderBrowserDialog1.SelectedPath
        TextBox_Folder_2010.Text = Folder_2010
        ListBox1.Items.Clear()


        Dim face_file As String
        ' The pattern matches names starting with "PES2010_FACE" with any extension, in the top
        ' folder only.
        For Each face_file In My.Computer.FileSystem.GetFiles(Folder_2010, FileIO.SearchOption.SearchTopLevelOnly, "PES2010_FACE*")
            ListBox1.Items.Add(Path.GetFileNameWithoutExtension(face_file))
        Next

    End Sub

    Private Sub BtnLoad_Scan_PES2011_Click(sender As Object, e As EventArgs) Handles BtnLoad_Scan_PES2011.Click
        FolderBrowserDialog2.Description = "Select the PES 2011 Scan Faces destination folder"
        If FolderBrowserDialog2.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Folder_2011 = FolderBrowserDialog2.SelectedPath
        TextBox_Folder_2011.Text = Folder_2011
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If String.IsNullOrEmpty(Folder_2010) OrElse String.IsNullOrEmpty(Folder_2011) Then
            MessageBox.Show("Select the PES 2010 and PES 2011 folders first.", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim face_file As String
        ' Runs only once both folders have been chosen.
        For Each face_file In My.Computer.FileSystem.GetFiles(Folder_2010, FileIO.SearchOption.SearchTopLevelOnly, "PES2010_FACE*")

            Dim saved_2010 As Byte() = File.ReadAllBytes(face_file)
            ' Reread for each face so no bytes from the previous face carry over.
            Dim template_2011 As Byte() = File.ReadAllBytes(Application.StartupPath & "\Ressources\FACE001.template")

            ' Copies 131136 bytes at offset 416 into the same offset of the template, so both
            ' files must be at least 131552 bytes long.
            Buffer.BlockCopy(saved_2010, 416, template_2011, 416, 131136)

            Dim file_renamed As String = Path.GetFileNameWithoutExtension(face_file)
            ' "PES2010_FACE" is 12 characters, so this takes the three after it: "PES2010_FACE123"
            ' gives "123". Shorter names throw.
            Dim strFirstName As String = file_renamed.Substring(12, 3)
            ' UTF-16 writes the three characters as 6 bytes starting at template offset 20.
            System.Text.Encoding.Unicode.GetBytes(strFirstName, 0, strFirstName.Length, template_2011, 20)

            ' Replace runs on the full path, but only the file name is used below, so
            ' "C:\x\PES2010_FACE123.bin" yields "FACE123.bin".
            Dim new_name As String = face_file.Replace("PES2010_", "")

            ' False overwrites any file of the same name already in the destination.
            My.Computer.FileSystem.WriteAllBytes(Folder_2011 & "\" & Path.GetFileName(new_name), template_2011, False)
            ' Receives the path of the file just written, so it must run after the write.
            make_crc(Folder_2011 & "\" & Path.GetFileName(new_name))

            ' ListBox2 is never cleared, so repeated runs add duplicate entries.
            ListBox2.Items.Add(Path.GetFileNameWithoutExtension(Folder_2011 & "\" & Path.GetFileName(new_name)))


        Next

        ' Shown even when no source file matched the pattern.
        MessageBox.Show("Scan faces 2010 converted to 2011 scan faces format !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub
End Class

Imports System.IO

''' <summary>
''' Asks the name of a new profile. OK stays off while the name is empty or names a profile that
''' exists already; on OK the profile file is written with empty values and selected in Options.
''' </summary>
Public Class NewProfile

    Private Sub NewProfile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox_Profile_Name.Text = ""
        Verifier_Nom()
    End Sub

    Private Sub TextBox_Profile_Name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Profile_Name.TextChanged
        Verifier_Nom()
    End Sub

    Private Sub Verifier_Nom()
        Dim Nom As String = TextBox_Profile_Name.Text.Trim
        If Nom = "" Then
            Label_Info.Text = "Enter the name of the profile"
            Button_OK.Enabled = False
        ElseIf File.Exists(Path_Profils_Folder & Nom & ".ini") Then
            Label_Info.Text = "This profile exists already !"
            Button_OK.Enabled = False
        Else
            Label_Info.Text = ""
            Button_OK.Enabled = True
        End If
    End Sub

    Private Sub Button_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OK.Click
        Dim Nom As String = TextBox_Profile_Name.Text.Trim

        Directory.CreateDirectory(Path_Profils_Folder)
        Clear_Values_Profile()
        Profil_Name = Nom
        Selected_Profil_Name = Nom
        Save_Profil(Nom)

        Options.Charger_Listbox_Profils()
        Options.ListBox_Profils.SelectedItem = Nom

        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub Button_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub

End Class

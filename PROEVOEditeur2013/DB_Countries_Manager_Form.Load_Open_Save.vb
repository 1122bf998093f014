' Loads, shows and saves the nationalities database file for the countries manager form. On load,
' the stored path is read automatically when the setting allows it and the file exists. In DB mode
' the data is then displayed and the combo box filled. Open replaces the shared path and reloads,
' while Save writes back to that same path.
Imports PROEVOEditeur2013.Parametres_2013
Imports PROEVOEditeur2013.Parametres_Generaux

Partial Public Class DB_Countries_Manager_Form
    Inherits System.Windows.Forms.Form

    Private Sub DB_Countries_Manager_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' If either condition fails, nothing is loaded and Save is not enabled here.
        If AutoLoad_Nationalities_Data_DB AndAlso ExistFile(Path_Nationalities_Data_DB) Then
            Load_Nationalities_Data_DB(Path_Nationalities_Data_DB)
            ToolStripButton_Save.Enabled = True
        End If

        ' Only DB_MODE displays the loaded data; the other modes do nothing at this step.
        Select Case EDIT_MODE
            Case "DB_MODE"
                Afficher_Nationalities_Data_DB()
                Charger_Combobox_Nationalities()

            Case "KITSERVER_MODE"

            Case "OF_MODE"

            Case Else
        End Select

        ' Runs in every mode, whether or not a file was loaded.
        Afficher_Nationalities_OF() 'init

    End Sub

    Private Sub ToolStripButton_Open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Open.Click

        OpenFileDialog1.Title = "Open unnamed" & Nationalities_Groups_DB_Filename_2013 & " file from " & DataBase_IMG_Name_2013 & " or unnamed" & Extra_DLC_Nationalities_Groups_DB_Filename_2013 & " from " & Extra_DLC_IMG_Name_2013
        OpenFileDialog1.FileName = "unnamed" & Nationalities_Groups_DB_Filename_2013
        OpenFileDialog1.Filter = "(" & Nationalities_Groups_DB_Filename_Search_2013 & ")|" & Nationalities_Groups_DB_Filename_Search_2013 & "|(" & Extra_DLC_Nationalities_Groups_DB_Filename_Search_2013 & ")|" & Extra_DLC_Nationalities_Groups_DB_Filename_Search_2013 & "|All files (*.*)|*.*"

        ' Cancelling keeps the current path and data.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub

        ' Save_file_Nationalities_Manager later writes to this stored path.
        Path_Nationalities_Data_DB = OpenFileDialog1.FileName

        Load_Nationalities_Data_DB(Path_Nationalities_Data_DB)

        Afficher_Nationalities_Data_DB()
        Charger_Combobox_Nationalities()

        ToolStripButton_Save.Enabled = True

    End Sub

    Private Sub ToolStripButton_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Save.Click

        Save_file_Nationalities_Manager(Path_Nationalities_Data_DB)
        MessageBox.Show("File Saved !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub Afficher_Nationalities_OF()

        ListView11.Items.Clear()

        ' Reads rows 0 to NB_Nationalities_DB_2013 - 1, so the main form's table needs at least
        ' that many rows; a count of 0 leaves the list empty.
        For j As Integer = 0 To NB_Nationalities_DB_2013 - 1

            Dim Item As New ListViewItem
            Item.Text = Main_Form.Table_Nationalites_2013.Rows(j).Item("ID")
            Item.SubItems.Add(Main_Form.Table_Nationalites_2013.Rows(j).Item("Name_English"))

            ListView11.Items.Add(Item)

        Next

    End Sub

End Class

Imports System.IO
Imports Be.Windows.Forms
Imports System.Data.OleDb
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Drawing.Bitmap
Imports FreeImageAPI
Imports System.Drawing.Imaging
Imports System.Math

'=============================================================================================================
' DB MANAGER FORM MODULE 5/9
'=============================================================================================================
Partial Public Class DB_League_Manager_Form
    Inherits System.Windows.Forms.Form

    Private Sub League_Editor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "P.E.E.S. | " & DB_League_Manager_Title & " " & DB_League_Manager_Version

        If AutoLoad_Leagues_Data_DB = True Then
            ' SI require file Exist
            If ExistFile(Path_Leagues_Data_DB) = True Then
                ' Load the file
                Load_League_Data_DB(Path_Leagues_Data_DB)

                ' Display the current setup
                Afficher_Leagues_Data_DB()

                Charger_Combobox_League()
                SaveToolStripMenuItem.Enabled = True
                ToolStripBtnSave.Enabled = True
                SaveAsToolStripMenuItem.Enabled = True
            End If
        End If

        'Set Global Filter
        ComboBox_Filter_1.SelectedIndex = 0

    End Sub

#Region "Menu Actions"

    'Open File
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Me.OpenFileDialog1.Title = "Open unnamed" & Leagues_DB_Filename_2013 & " file from " & DataBase_IMG_Name_2013 & " or unnamed" & Extra_DLC_Leagues_DB_Filename_2013 & " from " & Extra_DLC_IMG_Name_2013
        Me.OpenFileDialog1.FileName = "unnamed" & Leagues_DB_Filename_2013
        Me.OpenFileDialog1.Filter = "(" & Leagues_DB_Filename_Search_2013 & ")|" & (Leagues_DB_Filename_Search_2013) & "|(" & Extra_DLC_Leagues_DB_Filename_Search_2013 & ")|" & (Extra_DLC_Leagues_DB_Filename_Search_2013) & "|All files (*.*)|*.*"
        If Me.OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        Else

            ' Load the file
            Path_Leagues_Data_DB = Me.OpenFileDialog1.FileName
            Load_League_Data_DB(Path_Leagues_Data_DB)

            ' Display the current setup
            Afficher_Leagues_Data_DB()

            Charger_Combobox_League()
            SaveToolStripMenuItem.Enabled = True
            ToolStripBtnSave.Enabled = True
            SaveAsToolStripMenuItem.Enabled = True
        End If
    End Sub
    Private Sub ToolStripBtnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripBtnOpen.Click
        Me.OpenFileDialog1.Title = "Open unnamed" & Leagues_DB_Filename_2013 & " file from " & DataBase_IMG_Name_2013 & " or unnamed" & Extra_DLC_Leagues_DB_Filename_2013 & " from " & Extra_DLC_IMG_Name_2013
        Me.OpenFileDialog1.FileName = "unnamed" & Leagues_DB_Filename_2013
        Me.OpenFileDialog1.Filter = "(" & Leagues_DB_Filename_Search_2013 & ")|" & (Leagues_DB_Filename_Search_2013) & "|(" & Extra_DLC_Leagues_DB_Filename_Search_2013 & ")|" & (Extra_DLC_Leagues_DB_Filename_Search_2013) & "|All files (*.*)|*.*"
        If Me.OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        Else
            ' Load the file
            Path_Leagues_Data_DB = Me.OpenFileDialog1.FileName
            Load_League_Data_DB(Path_Leagues_Data_DB)

            ' Display the current setup
            Afficher_Leagues_Data_DB()

            Charger_Combobox_League()
            SaveToolStripMenuItem.Enabled = True
            ToolStripBtnSave.Enabled = True
            SaveAsToolStripMenuItem.Enabled = True
        End If
    End Sub

    'Save File
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Save_File_League_Manager(Path_Leagues_Data_DB)
        MessageBox.Show("File Saved !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    Private Sub ToolStripBtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripBtnSave.Click
        Save_File_League_Manager(Path_Leagues_Data_DB)
        MessageBox.Show("File Saved !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

#End Region

End Class

' Fills the locked-players editor when the form opens and whenever the user picks a file. Each
' path puts the file in the shared Path_Locked_Players_Data_DB, passes it to
' Load_Locked_Players_Data, refreshes the list and combo box from the loaded data, and then
' enables the three save commands. On form load this happens only when auto-load is set and the
' stored path exists; Afficher_Players_OF runs either way.
Partial Public Class DB_Locked_Players_Manager_Form
    Inherits System.Windows.Forms.Form

    Private Sub DB_Locked_Players_Manager_Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "P.E.E.S. | " + DB_Locked_Players_Manager_Title + " " + DB_Locked_Players_Manager_Version

        'Chargement des editeurs si le chemin du fichier a été chargé au lancement du programme.
        If AutoLoad_Locked_Players_Data_DB Then
            ' A missing file is skipped with no message, and the save commands are not enabled
            ' here.
            If ExistFile(Path_Locked_Players_Data_DB) Then
                ' As in the Open handlers, the load is followed by Afficher_Locked_Players and
                ' Charger_Combobox_Locked.
                Load_Locked_Players_Data(Path_Locked_Players_Data_DB)
                Afficher_Locked_Players()
                Charger_Combobox_Locked()

                SaveToolStripMenuItem.Enabled = True
                ToolStripBtnSave.Enabled = True
                SaveAsToolStripMenuItem.Enabled = True
            End If
        End If

        ' This runs whether or not a file was auto-loaded.
        Afficher_Players_OF()
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        ' The dialog text and filters come from the Parametres_2011 names, while the toolbar
        ' button builds the same dialog from the _2012 values.
        OpenFileDialog1.Title = "Open unnamed" + Parametres_2011.Locked_Players_DB_Filename + " file from " + Parametres_2011.DataBase_IMG_Name + " or unnamed" + Parametres_2011.Extra_DLC_Locked_Players_DB_Filename + " from " + Parametres_2011.Extra_DLC_IMG_Name
        OpenFileDialog1.FileName = "unnamed" + Parametres_2011.Extra_DLC_Locked_Players_DB_Filename
        ' Filter entries are label|pattern pairs, and the extra DLC pattern is listed first to
        ' match the suggested file name.
        OpenFileDialog1.Filter = "(" + Parametres_2011.Extra_DLC_Locked_Players_DB_Filename_Search + ")|" + Parametres_2011.Extra_DLC_Locked_Players_DB_Filename_Search + "|(" + Parametres_2011.Locked_Players_DB_Filename_Search + ")|" + Parametres_2011.Locked_Players_DB_Filename_Search + "|All files (*.*)|*.*"

        ' Only Cancel stops here, leaving the current path, loaded data and save commands
        ' unchanged.
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        ' The shared path is replaced before loading, so it already names the new file when
        ' Load_Locked_Players_Data reads it.
        Path_Locked_Players_Data_DB = OpenFileDialog1.FileName
        Load_Locked_Players_Data(Path_Locked_Players_Data_DB)
        Afficher_Locked_Players()
        Charger_Combobox_Locked()

        ' Saving is enabled once a file has been loaded and displayed.
        SaveToolStripMenuItem.Enabled = True
        ToolStripBtnSave.Enabled = True
        SaveAsToolStripMenuItem.Enabled = True
    End Sub

    Private Sub ToolStripBtnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripBtnOpen.Click
        ' This builds the same dialog as the menu item, using the _2012 values.
        OpenFileDialog1.Title = "Open unnamed" + Locked_Players_DB_Filename_2012 + " file from " + DataBase_IMG_Name_2012 + " or unnamed" + Extra_DLC_Locked_Players_DB_Filename_2012 + " from " + Extra_DLC_IMG_Name_2012
        OpenFileDialog1.FileName = "unnamed" + Extra_DLC_Locked_Players_DB_Filename_2012
        OpenFileDialog1.Filter = "(" + Extra_DLC_Locked_Players_DB_Filename_Search_2012 + ")|" + Extra_DLC_Locked_Players_DB_Filename_Search_2012 + "|(" + Locked_Players_DB_Filename_Search_2012 + ")|" + Locked_Players_DB_Filename_Search_2012 + "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        Path_Locked_Players_Data_DB = OpenFileDialog1.FileName
        Load_Locked_Players_Data(Path_Locked_Players_Data_DB)
        Afficher_Locked_Players()
        Charger_Combobox_Locked()

        SaveToolStripMenuItem.Enabled = True
        ToolStripBtnSave.Enabled = True
        SaveAsToolStripMenuItem.Enabled = True
    End Sub

End Class

' Fills the options window from the general settings and writes the user's changes back to them.
' On load it resets the profile values, lists the profile .ini files, loads the settings, shows
' them in the controls, reselects the stored profile, then lists every .lng file in the Languages
' folder with a flag image and its INFO header. Check boxes, radio buttons and the callnames combo
' update Parametres_Generaux as soon as they change, while the buttons copy the remaining fields
' in and call Save_Parametres. The language list and the save-language button share PathLanguage,
' which a click on a list row sets.
Imports System.Runtime.InteropServices
Imports System.Security.Permissions
Imports System.IO
Imports Microsoft.Win32
Imports System.Data.OleDb
Imports System.Runtime.Serialization.Formatters.Binary
Imports Microsoft.VisualBasic
Imports System.IO.StringReader
Imports System.IO.StringWriter
Imports System.Media
Imports System.Runtime.CompilerServices
Imports System.Security.Cryptography
Imports System.Security


Partial Public Class Options
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order matters: the profile list must be filled before the stored profile name is
    ''' selected in it, and Load_Parametres must run before Afficher_Parametres so the controls show
    ''' the loaded values rather than cleared ones.
    ''' </summary>
    Private Sub Options_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Profile values are cleared first, so anything shown later comes from this load and not
        ' from an earlier profile.
        Parametres_Generaux.Clear_Values_Profile()
        Charger_Listbox_Profils()
        Parametres_Generaux.Load_Parametres()

        ' Setting Checked on the controls raises their CheckedChanged handlers below, which write
        ' the same value back to Parametres_Generaux and apply the bold font; this only happens
        ' when the value differs from the control's current state.
        Afficher_Parametres()

        ' A blank name or a single space means no profile was stored, so the list keeps no
        ' selection. Both sides are evaluated, since And does not short-circuit.
        If Parametres_Generaux.Selected_Profil_Name <> "" And Parametres_Generaux.Selected_Profil_Name <> " " Then

            ListBox_Profils.SelectedItem = Parametres_Generaux.Selected_Profil_Name

        End If

        'Remplir listview Languages

        Call TestFiles()

        ' Any failure, such as a missing Languages folder, is reported in a message box and ends
        ' the listing; rows added before the failure stay in the list.
        Try

            ' Cleared first so that reopening the window does not duplicate rows.
            ListViewLanguage.Items.Clear()

            ' Only the top level of Languages is searched, and only files ending in .lng.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(Application.StartupPath + "\Languages\", FileIO.SearchOption.SearchTopLevelOnly, "*.lng")

                Dim File_Info As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(foundFile)
                Dim langue_fichier As String = File_Info.FullName
                Dim nom_langue_fichier As String = File_Info.Name

                Dim Lvi As ListViewItem = New ListViewItem()

                ' The LanguageID value picks the flag image by its position in the image list: for
                ' example "de-DE" gives 2, the third image. An ID with no matching case leaves
                ' ImageIndex at its default of -1, so the row shows no flag.
                Select Case LireINI("INFO", "LanguageID", langue_fichier)
                    Case "fr-FR"
                        Lvi.ImageIndex = 0

                    Case "en-GB"
                        Lvi.ImageIndex = 1

                    Case "de-DE"
                        Lvi.ImageIndex = 2

                    Case "bs-BA"
                        Lvi.ImageIndex = 3

                    Case "bg-BG"
                        Lvi.ImageIndex = 4

                    Case "es-ES"
                        Lvi.ImageIndex = 5

                    Case "hr-HR"
                        Lvi.ImageIndex = 6

                    Case "nl-NL"
                        Lvi.ImageIndex = 7

                    Case "it-IT"
                        Lvi.ImageIndex = 8

                    Case "pt-PT"
                        Lvi.ImageIndex = 9

                    Case "pl-PL"
                        Lvi.ImageIndex = 10

                    Case "ro-RO"
                        Lvi.ImageIndex = 11

                    Case "sr-SP"
                        Lvi.ImageIndex = 12

                End Select

                ' The item's own text is its first column and stays empty, so these four sub-items
                ' become columns two to five; the file name therefore lands at SubItems(4), which
                ' ListViewLanguage_Click reads.
                Lvi.SubItems.Add(LireINI("INFO", "Language", langue_fichier))
                Lvi.SubItems.Add(LireINI("INFO", "Version", langue_fichier))
                Lvi.SubItems.Add(LireINI("INFO", "Author", langue_fichier))
                Lvi.SubItems.Add(nom_langue_fichier)

                Me.ListViewLanguage.Items.Add(Lvi)

            Next

        Catch ex As Exception

            MessageBox.Show(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Both the profile list box and the backup combo get the same entries, the profile file names
    ''' without their .ini extension. When the profile folder does not exist both stay empty and the
    ''' count becomes 0.
    ''' </summary>
    Sub Charger_Listbox_Profils()

        ListBox_Profils.Items.Clear()

        ComboBoxProfilesBackup.Items.Clear()

        If Directory.Exists(Parametres_Generaux.Path_Profils_Folder) Then

            Dim myfile As String

            For Each myfile In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Profils_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*.ini")

                ListBox_Profils.Items.Add(Path.GetFileNameWithoutExtension(myfile))

                ComboBoxProfilesBackup.Items.Add(Path.GetFileNameWithoutExtension(myfile))

            Next

        End If

        ' The count is taken from the list box after filling, so it equals the number of .ini
        ' files found.
        Parametres_Generaux.Numbers_Profils = ListBox_Profils.Items.Count

    End Sub

    ''' <summary>
    ''' Copies the general options into the controls. An encoding code outside 0 to 3 matches no
    ''' case and leaves the radio buttons as they were.
    ''' </summary>
    Sub Afficher_Parametres()

        CheckBox_Load_Profile.Checked = Parametres_Generaux.Load_Profile
        TextBox_Output_Directory.Text = Parametres_Generaux.Output_Directory
        TextBoxCSVSeparator.Text = Parametres_Generaux.CsvSeparator

        ' Codes 0 to 3 map to default, ASCII, Unicode and UTF-8; checking one radio button clears
        ' the others in its group and raises RadioButtonExport_CheckedChanged.
        Select Case Parametres_Generaux.Export_Encoding

            Case 0
                RadioButtonDefaultExport.Checked = True

            Case 1
                RadioButtonAsciiExport.Checked = True

            Case 2
                RadioButtonUnicodeExport.Checked = True

            Case 3
                RadioButtonUTF8Export.Checked = True

        End Select

        Select Case Parametres_Generaux.Import_Encoding

            Case 0
                RadioButtonDefaultImport.Checked = True

            Case 1
                RadioButtonAsciiImport.Checked = True

            Case 2
                RadioButtonUnicodeImport.Checked = True

            Case 3
                RadioButtonUTF8Import.Checked = True

        End Select

        CheckBox_Updates.Checked = Parametres_Generaux.Check_Updates

        CheckBoxName.Checked = Parametres_Generaux.Search_Name_Option
        CheckBoxNationality.Checked = Parametres_Generaux.Search_Nationality_Option
        CheckBoxAge.Checked = Parametres_Generaux.Search_Age_Option
        CheckBoxHeight.Checked = Parametres_Generaux.Search_Height_Option
        CheckBoxWeight.Checked = Parametres_Generaux.Search_Weight_Option
        CheckBoxPosition.Checked = Parametres_Generaux.Search_Position_Option
        CheckBox_Player_Cards.Checked = Parametres_Generaux.Check_Player_Cards_Limitation
        CheckBox_Mode_Debug.Checked = Parametres_Generaux.Mode_Debug

        ' The three language combos and the callnames combo are selected by value, so the stored
        ' text must match an item in their lists to appear selected.
        ComboBox_Callnames.SelectedItem = Parametres_Generaux.Callnames_Country

        ComboBox_OF_Language.SelectedItem = Parametres_Generaux.Language_OF
        ComboBox_DB_Language.SelectedItem = Parametres_Generaux.Language_DB
        ComboBox_OF2_Language.SelectedItem = Parametres_Generaux.Language_OF2
    End Sub

    ''' <summary>
    ''' Copies the current profile's paths and its auto-load flags into the profile controls; it
    ''' only reads from Parametres_Generaux and writes nothing back.
    ''' </summary>
    Sub Afficher_Profil()

        TextBoxPathOF1.Text = Parametres_Generaux.Path_OF
        TextBoxKitserver.Text = Parametres_Generaux.Path_Kitserver
        TextBox_PES_Folder.Text = Parametres_Generaux.Path_PES
        TextBox_Path_PES_Exe.Text = Parametres_Generaux.Path_PES_EXE
        TextBoxKitserverIMG.Text = Parametres_Generaux.Path_Kitserver_Img
        TextBox_DLC_Folder.Text = Parametres_Generaux.Path_DLC_Folder


        CheckBox_AutoLoad_OF.Checked = Parametres_Generaux.AutoLoad_OF
        CheckBox_AutoLoad_PES_EXE.Checked = Parametres_Generaux.AutoLoad_PES_EXE

        CheckBox_AutoLoad_Boots_Preview.Checked = Parametres_Generaux.AutoLoad_Boots_Preview_File
        CheckBox_AutoLoad_Callnames_ENG_Data.Checked = Parametres_Generaux.AutoLoad_Callnames_ENG_Data_DB
        CheckBox_AutoLoad_Chants_Data.Checked = Parametres_Generaux.AutoLoad_Chants_Data_DB
        CheckBox_AutoLoad_CL_Kits_DB.Checked = Parametres_Generaux.AutoLoad_CL_Kits_Data_DB
        CheckBox_AutoLoad_Balls_DB.Checked = Parametres_Generaux.AutoLoad_Balls_Data_DB
        CheckBox_AutoLoad_Teams_Locations_DB.Checked = Parametres_Generaux.AutoLoad_Teams_Location_Data_DB
        CheckBox_AutoLoad_Nationalities_DB.Checked = Parametres_Generaux.AutoLoad_Nationalities_Data_DB
        CheckBox_AutoLoad_Nationalities_Groups_DB.Checked = Parametres_Generaux.AutoLoad_Nationalities_Groups_DB
        CheckBox_AutoLoad_Players_DB.Checked = Parametres_Generaux.AutoLoad_Players_Data_DB
        CheckBox_AutoLoad_Boots_DB.Checked = Parametres_Generaux.AutoLoad_Boots_Data_DB
        CheckBox_AutoLoad_Formations_DB.Checked = Parametres_Generaux.AutoLoad_Formations_Data_DB
        CheckBox_AutoLoad_TeamsNames_DB.Checked = Parametres_Generaux.AutoLoad_TeamsNames_Data_DB
        CheckBox_AutoLoad_Rosters_DB.Checked = Parametres_Generaux.AutoLoad_Rosters_Data_DB
        CheckBox_AutoLoad_Teams_Data_DB.Checked = Parametres_Generaux.AutoLoad_Teams_Data_DB
        CheckBox_AutoLoad_Leagues_DB.Checked = Parametres_Generaux.AutoLoad_Leagues_Data_DB
        CheckBox_AutoLoad_Kits_DB.Checked = Parametres_Generaux.AutoLoad_Kits_Data_DB
        CheckBox_AutoLoad_Flags_128.Checked = Parametres_Generaux.AutoLoad_Flags_128_Data_DB


        ' The CLB flags follow the same pattern as the set above, each check box mirroring its own
        ' setting.
        CheckBox_AutoLoad_Players_CLB_DB.Checked = Parametres_Generaux.AutoLoad_Players_CLB_Data_DB
        CheckBox_AutoLoad_Formations_CLB_DB.Checked = Parametres_Generaux.AutoLoad_Formations_CLB_Data_DB
        CheckBox_AutoLoad_TeamsNames_CLB_DB.Checked = Parametres_Generaux.AutoLoad_TeamsNames_CLB_Data_DB
        CheckBox_AutoLoad_Rosters_CLB_DB.Checked = Parametres_Generaux.AutoLoad_Rosters_CLB_Data_DB
        CheckBox_AutoLoad_Teams_Data_CLB_DB.Checked = Parametres_Generaux.AutoLoad_Teams_CLB_Data_DB
        CheckBox_AutoLoad_Leagues_CLB_DB.Checked = Parametres_Generaux.AutoLoad_Leagues_CLB_Data_DB
        CheckBox_AutoLoad_Kits_CLB_DB.Checked = Parametres_Generaux.AutoLoad_Kits_CLB_Data_DB

        CheckBox_AutoLoad_Banners_Preview.Checked = Parametres_Generaux.AutoLoad_Banners_Preview_File


        ' The Extra_DLC flags repeat the base set for the extra DLC data, plus one callnames flag
        ' per country code.
        CheckBox_AutoLoad_Extra_DLC_CL_Kits_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_CL_Kits_Data_DB
        CheckBox_AutoLoad_Extra_DLC_Balls_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Balls_Data_DB
        CheckBoxAutoLoad_Extra_DLC_Locked_Players_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Locked_Players_Data_DB

        CheckBox_AutoLoad_Extra_DLC_Players_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Players_Data_DB
        CheckBox_AutoLoad_Extra_DLC_Boots_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Boots_Data_DB
        CheckBox_AutoLoad_Extra_DLC_Formations_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Formations_Data_DB
        CheckBox_AutoLoad_Extra_DLC_TeamsNames_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_TeamsNames_Data_DB
        CheckBox_AutoLoad_Extra_DLC_Rosters_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Rosters_Data_DB
        CheckBox_AutoLoad_Extra_DLC_Teams_Data_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Teams_Data_DB
        CheckBox_AutoLoad_Extra_DLC_Leagues_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Leagues_Data_DB
        CheckBox_AutoLoad_Extra_DLC_Kits_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Kits_Data_DB
        CheckBox_AutoLoad_Extra_DLC_Flags_128.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Flags_128_Data_DB

        CheckBox_AutoLoad_Extra_DLC_Players_CLB_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Players_CLB_Data_DB
        CheckBox_AutoLoad_Extra_DLC_Formations_CLB_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Formations_CLB_Data_DB
        CheckBox_AutoLoad_Extra_DLC_TeamsNames_CLB_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_TeamsNames_CLB_Data_DB
        CheckBox_AutoLoad_Extra_DLC_Rosters_CLB_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Rosters_CLB_Data_DB
        CheckBox_AutoLoad_Extra_DLC_Teams_Data_CLB_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Teams_CLB_Data_DB
        CheckBox_AutoLoad_Extra_DLC_Leagues_CLB_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Leagues_CLB_Data_DB
        CheckBox_AutoLoad_Extra_DLC_Kits_CLB_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Kits_CLB_Data_DB
        CheckBox_AutoLoad_Extra_DLC_Chants_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Chants_Data_DB
        CheckBox_AutoLoad_Extra_DLC_Boots_Preview.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Boots_Preview_File
        CheckBox_AutoLoad_Extra_DLC_Callnames_BRA_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Callnames_BRA_Data_DB
        CheckBox_AutoLoad_Extra_DLC_Callnames_ENG_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Callnames_ENG_Data_DB
        CheckBox_AutoLoad_Extra_DLC_Callnames_FRE_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Callnames_FRE_Data_DB
        CheckBox_AutoLoad_Extra_DLC_Callnames_GER_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Callnames_GER_Data_DB
        CheckBox_AutoLoad_Extra_DLC_Callnames_GRE_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Callnames_GRE_Data_DB
        CheckBox_AutoLoad_Extra_DLC_Callnames_ITA_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Callnames_ITA_Data_DB
        CheckBox_AutoLoad_Extra_DLC_Callnames_JAP_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Callnames_JAP_Data_DB
        CheckBox_AutoLoad_Extra_DLC_Callnames_MEX_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Callnames_MEX_Data_DB
        CheckBox_AutoLoad_Extra_DLC_Callnames_POR_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Callnames_POR_Data_DB
        CheckBox_AutoLoad_Extra_DLC_Callnames_SPA_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Callnames_SPA_Data_DB

    End Sub

#Region "Preferences"

    ''' <summary>
    ''' Bold Arial 9 marks the option as on; unchecking restores the form's own font. The setting
    ''' changes at once, but stays unsaved until Save_Parametres runs.
    ''' </summary>
    Private Sub CheckBox_Updates_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_Updates.CheckedChanged
        If CheckBox_Updates.Checked Then
            CheckBox_Updates.Font = New Font("Arial", 9, FontStyle.Bold)
            Parametres_Generaux.Check_Updates = True
        Else
            CheckBox_Updates.Font = Me.Font
            Parametres_Generaux.Check_Updates = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the updates check box: bold while on, and the flag follows the check state
    ''' immediately.
    ''' </summary>
    Private Sub CheckBox_Player_Cards_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_Player_Cards.CheckedChanged
        If CheckBox_Player_Cards.Checked Then
            CheckBox_Player_Cards.Font = New Font("Arial", 9, FontStyle.Bold)
            Parametres_Generaux.Check_Player_Cards_Limitation = True
        Else
            CheckBox_Player_Cards.Font = Me.Font
            Parametres_Generaux.Check_Player_Cards_Limitation = False
        End If
    End Sub

    Private Sub ComboBox_Callnames_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Callnames.SelectedIndexChanged
        ' The guard skips the moment when the selection is cleared, so the stored country is never
        ' set to Nothing.
        If ComboBox_Callnames.SelectedItem IsNot Nothing Then Parametres_Generaux.Callnames_Country = CStr(ComboBox_Callnames.SelectedItem)
    End Sub

    ''' <summary>
    ''' Same 0 to 3 codes as Afficher_Parametres: 0 default, 1 ASCII, 2 Unicode, 3 UTF-8.
    ''' </summary>
    Private Sub RadioButtonExport_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonDefaultExport.CheckedChanged, RadioButtonAsciiExport.CheckedChanged, RadioButtonUnicodeExport.CheckedChanged, RadioButtonUTF8Export.CheckedChanged
        ' The handler runs for both buttons involved in a switch, once for the one cleared and
        ' once for the one checked; each run reads whichever button is checked, so both store the
        ' same code. With no button checked the value is left as it was.
        If RadioButtonDefaultExport.Checked Then Parametres_Generaux.Export_Encoding = CStr(0)
        If RadioButtonAsciiExport.Checked Then Parametres_Generaux.Export_Encoding = CStr(1)
        If RadioButtonUnicodeExport.Checked Then Parametres_Generaux.Export_Encoding = CStr(2)
        If RadioButtonUTF8Export.Checked Then Parametres_Generaux.Export_Encoding = CStr(3)
    End Sub

    Private Sub RadioButtonImport_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonDefaultImport.CheckedChanged, RadioButtonAsciiImport.CheckedChanged, RadioButtonUnicodeImport.CheckedChanged, RadioButtonUTF8Import.CheckedChanged
        ' Same mapping and double firing as the export handler, applied to the import encoding.
        If RadioButtonDefaultImport.Checked Then Parametres_Generaux.Import_Encoding = CStr(0)
        If RadioButtonAsciiImport.Checked Then Parametres_Generaux.Import_Encoding = CStr(1)
        If RadioButtonUnicodeImport.Checked Then Parametres_Generaux.Import_Encoding = CStr(2)
        If RadioButtonUTF8Import.Checked Then Parametres_Generaux.Import_Encoding = CStr(3)
    End Sub

    Private Sub Button_Output_Directory_Click(sender As Object, e As EventArgs) Handles Button_Output_Directory.Click
        ' The dialog opens on the current folder, so repeated choices start from the last one.
        Dim FBD As New FolderBrowserDialog
        FBD.Description = "Select the output directory"
        FBD.SelectedPath = TextBox_Output_Directory.Text
        ' Cancelling leaves both the text box and the stored directory unchanged.
        If FBD.ShowDialog = DialogResult.Cancel Then Exit Sub
        ' The exports add "\" and the file name themselves, so no backslash is added here.
        TextBox_Output_Directory.Text = FBD.SelectedPath
        Parametres_Generaux.Output_Directory = FBD.SelectedPath
    End Sub

    ''' <summary>
    ''' An empty output directory sends the exports to their default folder.
    ''' </summary>
    Private Sub Button_reset_Click(sender As Object, e As EventArgs) Handles Button_reset.Click
        ' The text box and the setting are cleared together so the window keeps showing what will
        ' be saved.
        TextBox_Output_Directory.Text = ""
        Parametres_Generaux.Output_Directory = ""
    End Sub

    ''' <summary>
    ''' The check boxes and radio buttons set their options as they change; the separator and the
    ''' debug mode are taken here, then every general option is written to PEES.ini.
    ''' </summary>
    Private Sub Button_Save_Preferences_Click(sender As Object, e As EventArgs) Handles Button_Save_Preferences.Click
        ' The separator is stored exactly as typed, including an empty string or several
        ' characters.
        Parametres_Generaux.CsvSeparator = TextBoxCSVSeparator.Text
        Parametres_Generaux.Mode_Debug = CheckBox_Mode_Debug.Checked
        Parametres_Generaux.Save_Parametres()
    End Sub

#End Region

#Region "Languages"

    ''' <summary>
    ''' Ignores clicks that leave no row selected, so PathLanguage keeps its previous value and the
    ''' save button keeps its state.
    ''' </summary>
    Private Sub ListViewLanguage_Click(sender As Object, e As EventArgs) Handles ListViewLanguage.Click
        If ListViewLanguage.SelectedItems.Count = 0 Then Exit Sub
        ' The fifth column holds the .lng file name in the Languages folder.
        PathLanguage = Application.StartupPath & "\Languages\" & ListViewLanguage.SelectedItems(0).SubItems(4).Text
        ' The save button becomes usable only once a language row has been chosen.
        BtnSaveLanguage.Enabled = True
    End Sub

    ''' <summary>
    ''' The editor language is the .lng file name without its extension, the name the main window
    ''' reads its menu texts by (Languages\French.lng for "French").
    ''' </summary>
    Private Sub BtnSaveLanguage_Click(sender As Object, e As EventArgs) Handles BtnSaveLanguage.Click
        ' Guards a click when no row has ever been chosen.
        If PathLanguage Is Nothing Then Exit Sub
        Parametres_Generaux.Language_Editor = Path.GetFileNameWithoutExtension(PathLanguage)
        ' The whole set of general options is saved, not only the language, so any unsaved
        ' preference changes made above are written as well.
        Parametres_Generaux.Save_Parametres()
    End Sub

    ''' <summary>
    ''' Text is read rather than SelectedItem, so whatever the combo shows is stored; all settings
    ''' are saved at once.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Parametres_Generaux.Language_OF = ComboBox_OF_Language.Text
        Parametres_Generaux.Save_Parametres()
    End Sub

    ''' <summary>
    ''' Same as the previous button, for the database language.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Parametres_Generaux.Language_DB = ComboBox_DB_Language.Text
        Parametres_Generaux.Save_Parametres()
    End Sub

    ''' <summary>
    ''' Same as the previous buttons, for the second language setting.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Parametres_Generaux.Language_OF2 = ComboBox_OF2_Language.Text
        Parametres_Generaux.Save_Parametres()
    End Sub

#End Region

End Class

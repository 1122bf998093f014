' Lets the user manage profiles, each stored as a .ini file in
' Parametres_Generaux.Path_Profils_Folder, and fill in the game, option file, kitserver, IMG and
' DLC paths for the selected profile. The shared Parametres_Generaux object holds the selected
' profile's name and index, the paths and the auto-load flags; handlers copy values between it and
' the form's controls. Paths can come from folder and file dialogs, or from the registry install
' directory plus kitserver's config.txt. Most browse buttons refuse to act until a profile is
' selected. Path changes end with a call to TestFiles, and saving rebuilds the profile combo box
' on the main form.
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Text
Imports Microsoft.Win32

Partial Public Class Options
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the profile values held in Parametres_Generaux, then copies the reset values back
    ''' into the six path text boxes and every auto-load checkbox, so the form shows the cleared
    ''' state. It is called when the selected profile's .ini is missing, after a deletion and after
    ''' Clear All.
    ''' </summary>
    Sub Clear_Profil()

        ' This must run first; every line below reads values that this call has just reset.
        Parametres_Generaux.Clear_Values_Profile()
        TextBoxPathOF1.Text = Parametres_Generaux.Path_OF
        TextBoxKitserver.Text = Parametres_Generaux.Path_Kitserver
        TextBox_PES_Folder.Text = Parametres_Generaux.Path_PES
        TextBox_Path_PES_Exe.Text = Parametres_Generaux.Path_PES_EXE
        TextBoxKitserverIMG.Text = Parametres_Generaux.Path_Kitserver_Img
        TextBox_DLC_Folder.Text = Parametres_Generaux.Path_DLC_Folder

        'Boutons

        CheckBox_AutoLoad_OF.Checked = Parametres_Generaux.AutoLoad_OF
        CheckBox_AutoLoad_PES_EXE.Checked = Parametres_Generaux.AutoLoad_PES_EXE
        CheckBox_AutoLoad_Boots_Preview.Checked = Parametres_Generaux.AutoLoad_Boots_Preview_File

        ' Each checkbox maps one to one to a Parametres_Generaux flag, so a new auto-load flag
        ' needs a matching line here as well as in the profile display code.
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

        CheckBox_AutoLoad_Players_CLB_DB.Checked = Parametres_Generaux.AutoLoad_Players_CLB_Data_DB
        CheckBox_AutoLoad_Formations_CLB_DB.Checked = Parametres_Generaux.AutoLoad_Formations_CLB_Data_DB
        CheckBox_AutoLoad_TeamsNames_CLB_DB.Checked = Parametres_Generaux.AutoLoad_TeamsNames_CLB_Data_DB
        CheckBox_AutoLoad_Rosters_CLB_DB.Checked = Parametres_Generaux.AutoLoad_Rosters_CLB_Data_DB
        CheckBox_AutoLoad_Teams_Data_CLB_DB.Checked = Parametres_Generaux.AutoLoad_Teams_CLB_Data_DB
        CheckBox_AutoLoad_Leagues_CLB_DB.Checked = Parametres_Generaux.AutoLoad_Leagues_CLB_Data_DB
        CheckBox_AutoLoad_Kits_CLB_DB.Checked = Parametres_Generaux.AutoLoad_Kits_CLB_Data_DB

        ' The Extra_DLC group repeats the base and CLB flag sets for DLC data, plus the chants and
        ' boots preview flags at the end.
        CheckBox_AutoLoad_Extra_DLC_CL_Kits_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_CL_Kits_Data_DB
        CheckBox_AutoLoad_Extra_DLC_Balls_DB.Checked = Parametres_Generaux.AutoLoad_Extra_DLC_Balls_Data_DB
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

    End Sub

    ''' <summary>
    ''' Mirrors the checkbox into Parametres_Generaux.Load_Profile and shows the checked state in
    ''' bold Arial 9.
    ''' </summary>
    Private Sub CheckBox_Load_Profile_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_Load_Profile.CheckedChanged

        If CheckBox_Load_Profile.Checked = True Then
            CheckBox_Load_Profile.Font = New System.Drawing.Font("Arial", 9, FontStyle.Bold)
            Parametres_Generaux.Load_Profile = True

        Else
            ' The form's own Font property, so an unchecked box goes back to the form's default
            ' look.
            CheckBox_Load_Profile.Font = Font
            Parametres_Generaux.Load_Profile = False
        End If

    End Sub

    ''' <summary>
    ''' Records the new selection in the shared state, then loads the matching .ini file if it
    ''' exists or clears the form if it does not.
    ''' </summary>
    Private Sub ListBox_Profils_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox_Profils.SelectedIndexChanged

        Dim result As Boolean
        result = True

        Parametres_Generaux.Selected_Profil_Index = ListBox_Profils.SelectedIndex
        Parametres_Generaux.Selected_Profil_Name = ListBox_Profils.SelectedItem

        ' The path is the profiles folder, the name and ".ini" joined with no separator added, so
        ' folder "P\" with name "Team" gives "P\Team.ini".
        Dim result2 = Parametres_Generaux.ExistFile(Parametres_Generaux.Path_Profils_Folder & Parametres_Generaux.Selected_Profil_Name & ".ini")

        ' A profile listed without its file is treated as empty: the form is reset and the error
        ' is logged, with nothing shown to the user.
        If result2 = False Then

            Clear_Profil()

            Parametres_Generaux.MyLog.Write(Parametres_Generaux.Path_Profils_Folder & Parametres_Generaux.Selected_Profil_Name + ".ini doesn't exist !", cLog.LEVEL._ERROR)

        ElseIf result2 = result Then

            ' result is always True, so this branch runs exactly when the file exists; Load_Profil
            ' fills the shared state first, and only then does Afficher_Profil read it into the
            ' form.
            Parametres_Generaux.Load_Profil(Parametres_Generaux.Selected_Profil_Name)
            Afficher_Profil()

        End If

        ' Runs whether or not the profile file was found.
        TestFiles()

    End Sub

    ''' <summary>
    ''' Opens the NewProfile form modally, so this handler returns only when that form closes.
    ''' </summary>
    Private Sub BtnAddProfiles_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnAddProfiles.Click

        NewProfile.ShowDialog()

    End Sub

    ''' <summary>
    ''' Deletes the selected profile's .ini file and refreshes the list; with no selection or an
    ''' empty list, only TestFiles runs.
    ''' </summary>
    Private Sub BtnDelProfile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnDelProfile.Click

        Dim result As Boolean
        result = True

        If ListBox_Profils.Items.Count > 0 AndAlso ListBox_Profils.SelectedIndex >= 0 Then

            Dim SelectedProfileIndex = ListBox_Profils.SelectedIndex

            ' Five path boxes are emptied here; the DLC box is reset only by Clear_Profil, once
            ' the file is deleted.
            TextBoxPathOF1.Text = ""
            TextBoxKitserver.Text = ""
            TextBox_PES_Folder.Text = ""
            TextBoxKitserverIMG.Text = ""
            TextBox_Path_PES_Exe.Text = ""

            ' The file name comes from Selected_Profil_Name, set by the selection handler, not
            ' from the index read above.
            Dim result2 = Parametres_Generaux.ExistFile(Parametres_Generaux.Path_Profils_Folder & Parametres_Generaux.Selected_Profil_Name & ".ini")

            ' If the file is already missing, nothing is deleted and the list is not reloaded.
            If result2 = False Then

            ElseIf result2 = result Then

                ' The file is deleted before Charger_Listbox_Profils runs, so the reloaded list no
                ' longer contains this profile.
                System.IO.File.Delete(Parametres_Generaux.Path_Profils_Folder & Parametres_Generaux.Selected_Profil_Name & ".ini")
                Clear_Profil()
                Charger_Listbox_Profils()

            End If

        End If

        TestFiles()

    End Sub

    ''' <summary>
    ''' Deletes every profile at once: all *.ini files directly in the profiles folder, not in its
    ''' subfolders. A missing folder skips the deletion step.
    ''' </summary>
    Private Sub ButtonClearAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonClearAll.Click

        TextBoxPathOF1.Text = ""
        TextBoxKitserver.Text = ""
        TextBox_PES_Folder.Text = ""
        TextBoxKitserverIMG.Text = ""
        TextBox_Path_PES_Exe.Text = ""

        'Suppression des profils
        Dim Fichier As String
        If Directory.Exists(Parametres_Generaux.Path_Profils_Folder) Then
            For Each Fichier In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Profils_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*.ini")
                System.IO.File.Delete(Fichier)
            Next
        End If

        ' The form is reset and the list rebuilt even when no file was deleted.
        Clear_Profil()
        Charger_Listbox_Profils()
        TestFiles()

    End Sub
    ''' <summary>
    ''' Fills the path boxes from the game's registry install directory. At least one profile must
    ''' exist, though none needs to be selected.
    ''' </summary>
    Private Sub Button_Find_PES_Auto_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Find_PES_Auto.Click

        If ListBox_Profils.Items.Count = 0 Then

            MessageBox.Show("You have to create a profile before !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Else

            ' Opened read-only under HKEY_LOCAL_MACHINE; a missing key means the game is treated
            ' as not installed.
            Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey(Parametres_Generaux.PES_Key_Registry)

            If key Is Nothing Then
                MessageBox.Show(Parametres_Generaux.Original_Game_Version & " is not installed on this PC !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else

                Dim Result As Integer = 0
                ' Convert.ToString turns a missing "installdir" value into an empty string, which
                ' leads to the not-installed message below.
                Dim Pes_Path As String = Convert.ToString(key.GetValue("installdir"))
                key.Close()

                If Pes_Path <> "" Then

                    ' Only text boxes are set in this handler; the matching Parametres_Generaux
                    ' paths are not updated here.
                    TextBoxPathOF1.Text = My.Computer.FileSystem.SpecialDirectories.MyDocuments & Parametres_Generaux.Original_OF_Folder & Parametres_Generaux.Original_OF_Name
                    ' Parts are joined with no separator, so an install dir of "C:\Game\" gives
                    ' "C:\Game\kitserver\", while "C:\Game" would give "C:\Gamekitserver\".
                    TextBoxKitserver.Text = Pes_Path & "kitserver\"
                    TextBox_PES_Folder.Text = Pes_Path
                    TextBox_Path_PES_Exe.Text = Pes_Path & Parametres_Generaux.Original_Game_Exe_Name

                    ' The DLC folder is built under the machine-wide application data folder.
                    Dim Common_App_Data_Folder As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData)
                    TextBox_DLC_Folder.Text = Common_App_Data_Folder & Parametres_Generaux.Original_DLC_Folder

                    ' config.txt is copied to tmp\tmp2, rewritten as ASCII, and then read as an
                    ' INI file; the IMG path is the kitserver folder, then the afs2fs img.dir
                    ' value, then "\img\". An img.dir of "x" gives "...kitserver\x\img\".
                    If File.Exists(TextBoxKitserver.Text & "config.txt") Then
                        Dim fichierSource As String = TextBoxKitserver.Text & "config.txt"
                        Dim fichierCible As String = Application.StartupPath & "\tmp\tmp2\config.txt"
                        ' Overwrite is on, so a copy left by an earlier run is replaced; tmp\tmp2
                        ' under the startup folder must already exist or Copy throws.
                        System.IO.File.Copy(fichierSource, fichierCible, True)

                        Dim DAT_String As String = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\tmp\tmp2\config.txt", System.Text.Encoding.Default)
                        Dim DAT_String2 As String = DAT_String

                        ' Re-saving with ASCII turns every non-ASCII character into '?', so the
                        ' INI reader only sees ASCII text.
                        My.Computer.FileSystem.WriteAllText(Application.StartupPath & "\tmp\tmp2\config.txt", DAT_String2, False, System.Text.Encoding.ASCII)

                        TextBoxKitserverIMG.Text = TextBoxKitserver.Text & LireINI4("afs2fs", "img.dir", Application.StartupPath & "\tmp\tmp2\config.txt") & "\img\"

                    End If
                    ' TestFiles runs only when an install path was found.
                    TestFiles()
                Else
                    MessageBox.Show(Parametres_Generaux.Original_Game_Version & " is not installed on this PC !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Saves the current profile and rebuilds the main form's profile list.
    ''' </summary>
    Private Sub BtnSaveProfile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnSaveProfile.Click

        ' Only the index is refreshed here; the file name still comes from Selected_Profil_Name,
        ' set at the last list selection.
        Parametres_Generaux.Selected_Profil_Index = ListBox_Profils.SelectedIndex

        TestFiles()

        ' When all three main paths are empty, one combined message is shown and nothing is saved.
        ' Otherwise only the first missing field, in this order, is reported, and the profile is
        ' still saved.
        If TextBoxPathOF1.Text = "" And TextBoxKitserver.Text = "" And TextBox_PES_Folder.Text = "" Then
            MessageBox.Show("Select your Option File then Kitserver and " & Parametres_Generaux.Original_Game_Version & " folder before !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub

        ElseIf TextBoxPathOF1.Text = "" Then
            MessageBox.Show("Option File is not choosen !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf TextBoxKitserver.Text = "" Then
            MessageBox.Show("Kitserver folder is not choosen !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf TextBoxKitserverIMG.Text = "" Then
            MessageBox.Show("Kitserver IMG folder is not choosen !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf TextBox_PES_Folder.Text = "" Then
            MessageBox.Show(Parametres_Generaux.Original_Game_Version & " folder is not choosen !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        End If

        ' Save_Profil runs before Save_Parametres, and Update_Main_Form runs last so it sees the
        ' saved files.
        Parametres_Generaux.Save_Profil(Parametres_Generaux.Selected_Profil_Name)

        'Mise à jour du formulaire principal
        Parametres_Generaux.Save_Parametres()
        Update_Main_Form()

    End Sub

    ''' <summary>
    ''' Rebuilds the main form's profile combo box from the .ini files on disk, so it matches the
    ''' folder rather than the list on this form.
    ''' </summary>
    Private Sub Update_Main_Form()

        Dim Fichier As String
        ' Cleared first so that deleted profiles drop out and no entry appears twice.
        Main_2013_Form.ToolStripComboBox_Profiles.Items.Clear()

        'Créer chaque Profile dans la combobox du formulaire principal
        If Directory.Exists(Parametres_Generaux.Path_Profils_Folder) Then
            For Each Fichier In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Profils_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*.ini")
                ' Each entry is the file name without its extension, which is also the form
                ' Save_Profil and Load_Profil take.
                Main_2013_Form.ToolStripComboBox_Profiles.Items.Add(Path.GetFileNameWithoutExtension(Fichier))
            Next
        End If

        ' Selects the entry whose text equals the current profile name.
        Main_2013_Form.ToolStripComboBox_Profiles.SelectedItem = Parametres_Generaux.Selected_Profil_Name

    End Sub

    ''' <summary>
    ''' Lets the user pick the option file, accepting it only when its byte length matches the
    ''' expected size.
    ''' </summary>
    Private Sub Button_Open_OF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Open_OF.Click

        ' With no selection SelectedItem is Nothing, and VB's comparison treats Nothing as equal
        ' to an empty string, so this guard also catches the no-selection case.
        If ListBox_Profils.SelectedItem = "" Then

            MsgBox("Create a profile before !")

        Else

        Dim OFD As New OpenFileDialog

        ' The dialog opens in the game's folder under My Documents, with the default option file
        ' name already filled in.
        OFD.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & Parametres_Generaux.Original_OF_Folder
        OFD.Title = "Open " & Parametres_Generaux.Original_Game_Version & " Option File"
        OFD.FileName = Parametres_Generaux.Original_OF_Name
        OFD.Filter = Parametres_Generaux.Original_Game_Version & " Option File (*.bin)|*.bin|All files (*.*)|*.*"

        If OFD.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        Else

                ' The whole file is read into src, a field shared beyond this method, before it is
                ' checked.
                src = IO.File.ReadAllBytes(OFD.FileName)

                'pc

                If src.Length <> Parametres_2013.OF_Lenght_2013 Then
                    ' Any size other than OF_Lenght_2013 bytes is rejected with two messages, and
                    ' the earlier path is kept.
                    MessageBox.Show("WRONG FILE" & vbLf & "The file is corrupted or open [PC] " & Parametres_Generaux.Original_OF_Name)
                    MsgBox("The file should have : " & CStr(Parametres_2013.OF_Lenght_2013) & " octets")
                    Exit Sub
                End If

                ' An accepted path is stored in both the text box and the shared state.
                TextBoxPathOF1.Text = OFD.FileName
                Parametres_Generaux.Path_OF = OFD.FileName

                ' The DLC version is read from the loaded bytes, so it always matches the file
                ' just accepted.
                Parametres_Generaux.Version_DLC_OF = Parametres_2013.Get_DLC_Version_OF2013(src)

            TestFiles()

            End If
        End If

    End Sub
    '_________________________________________________________________________

    Private Sub Button_Open_PES_Folder_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_PES_Folder.Click

        ' Lets the user choose the game folder, then tries to detect the game and settings
        ' executables and the kitserver and IMG folders inside it.
        If ListBox_Profils.SelectedItem = "" Then

            MsgBox("Create a profile before !")

        Else

        Dim FBD As New FolderBrowserDialog

        FBD.Description = "Select the " & Parametres_Generaux.Original_Game_Version & " folder"

        If FBD.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        Else

            ' A trailing backslash is added so later steps can append "kitserver" directly.
            TextBox_PES_Folder.Text = FBD.SelectedPath & "\"
            Parametres_Generaux.Path_PES = FBD.SelectedPath & "\"

            'Boucle de recherche afin de connaitre le .exe du jeux

            Dim path As String = TextBox_PES_Folder.Text
            ' Because the path ends with "\", GetParent returns the chosen folder itself:
            ' "C:\Game\" gives "C:\Game".
            Dim direct As System.IO.DirectoryInfo = System.IO.Directory.GetParent(path)

            ' Only .exe files directly in the folder are listed.
            Dim infos As System.IO.FileInfo() = direct.GetFiles("*.exe", System.IO.SearchOption.TopDirectoryOnly)

            ' Detection runs only when exactly two executables are found; any other count leaves
            ' the exe paths unchanged.
            If infos.Length = 2 Then

                Dim exe_name As String = infos(0).Name
                Dim exe_name2 As String = infos(1).Name

                Dim myFileVersionInfo As System.Diagnostics.FileVersionInfo = System.Diagnostics.FileVersionInfo.GetVersionInfo(infos(0).FullName)
                Dim myFileVersionInfo2 As System.Diagnostics.FileVersionInfo = System.Diagnostics.FileVersionInfo.GetVersionInfo(infos(1).FullName)

                ' GetFiles does not promise an order, so the file whose version InternalName
                ' equals the expected game exe name is taken as the game and the other as the
                ' settings program.
                If myFileVersionInfo.InternalName = Parametres_Generaux.Original_Game_Exe_Name Then
                    Parametres_Generaux.Game_exe_name = exe_name
                    Parametres_Generaux.Settings_exe_name = exe_name2
                    Parametres_Generaux.Path_PES_EXE = infos(0).FullName
                    TextBox_Path_PES_Exe.Text = infos(0).FullName
                    Parametres_Generaux.Path_Settings_EXE = infos(1).FullName
                Else
                    Parametres_Generaux.Game_exe_name = exe_name2
                    Parametres_Generaux.Settings_exe_name = exe_name
                    Parametres_Generaux.Path_PES_EXE = infos(1).FullName
                    TextBox_Path_PES_Exe.Text = infos(1).FullName
                    Parametres_Generaux.Path_Settings_EXE = infos(0).FullName
                End If

            End If

            'Auto find Kitserver and his img folder
            If Directory.Exists(TextBox_PES_Folder.Text & "kitserver") Then

                ' As with auto-find, only the text boxes receive the kitserver and IMG paths in
                ' this handler.
                TextBoxKitserver.Text = TextBox_PES_Folder.Text & "kitserver\"

                ' Same copy, ASCII rewrite and img.dir lookup as in the auto-find handler.
                If File.Exists(TextBoxKitserver.Text & "config.txt") Then
                    Dim fichierSource As String = TextBoxKitserver.Text & "config.txt"
                    Dim fichierCible As String = Application.StartupPath & "\tmp\tmp2\config.txt"
                    System.IO.File.Copy(fichierSource, fichierCible, True)

                    Dim DAT_String As String = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\tmp\tmp2\config.txt", System.Text.Encoding.Default)
                    Dim DAT_String2 As String = DAT_String

                    My.Computer.FileSystem.WriteAllText(Application.StartupPath & "\tmp\tmp2\config.txt", DAT_String2, False, System.Text.Encoding.ASCII)

                    TextBoxKitserverIMG.Text = TextBoxKitserver.Text & LireINI4("afs2fs", "img.dir", Application.StartupPath & "\tmp\tmp2\config.txt") & "\img\"
                End If
            End If

            ' Runs even when no executable or kitserver folder was detected.
            TestFiles()

        End If
        End If

    End Sub

    ''' <summary>
    ''' Lets the user pick the game executable. Only the text box is updated, not
    ''' Parametres_Generaux.Path_PES_EXE.
    ''' </summary>
    Private Sub Button_Open_PES_EXE_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_PES_EXE.Click
        If ListBox_Profils.SelectedItem = "" Then

            MsgBox("Create a profile before !")

        Else
        Dim OFD As New OpenFileDialog

        ' The dialog starts in the game folder from the text box, which may still be empty.
        OFD.InitialDirectory = TextBox_PES_Folder.Text
        OFD.Title = "Select your " & Parametres_Generaux.Original_Game_Version & " EXE File"
        OFD.FileName = ""
        OFD.Filter = Parametres_Generaux.Original_Game_Version & " EXE (*.exe)|*.exe|All files (*.*)|*.*"

        If OFD.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        Else

            TextBox_Path_PES_Exe.Text = OFD.FileName
            TestFiles()

        End If
        End If
    End Sub

    ''' <summary>
    ''' Lets the user choose the DLC folder, stored with a trailing backslash in both the text box
    ''' and the shared state.
    ''' </summary>
    Private Sub Button_Open_DLC_Folder_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_DLC_Folder.Click

        If ListBox_Profils.SelectedItem = "" Then

            MsgBox("Create a profile before !")

        Else

        Dim FBD As New FolderBrowserDialog

        ' RootFolder limits the browse tree to the machine-wide application data folder.
        FBD.RootFolder = System.Environment.SpecialFolder.CommonApplicationData
        FBD.Description = "Select the " & Parametres_Generaux.Original_Game_Version & " DLC folder"

        If FBD.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        Else

            TextBox_DLC_Folder.Text = FBD.SelectedPath & "\"
            Parametres_Generaux.Path_DLC_Folder = FBD.SelectedPath & "\"

            TestFiles()

        End If
        End If
    End Sub

    ''' <summary>
    ''' Lets the user choose the kitserver folder; the dialog starts at the game folder from the
    ''' text box.
    ''' </summary>
    Private Sub Button_Open_Kitserver_Folder_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_Kitserver_Folder.Click

        If ListBox_Profils.SelectedItem = "" Then

            MsgBox("Create a profile before !")

        Else

        Dim FBD As New FolderBrowserDialog

        FBD.Description = "Select the Kitserver folder !"

        'You must select Kitserver folder in the .exe folder
        FBD.SelectedPath = TextBox_PES_Folder.Text

        If FBD.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        Else

            TextBoxKitserver.Text = FBD.SelectedPath & "\"
            Parametres_Generaux.Path_Kitserver = FBD.SelectedPath & "\"

            ' When config.txt exists, the IMG path is derived from it with the same steps as in
            ' the auto-find handler.
            If File.Exists(TextBoxKitserver.Text & "config.txt") Then
                Dim fichierSource As String = TextBoxKitserver.Text & "config.txt"
                Dim fichierCible As String = Application.StartupPath & "\tmp\tmp2\config.txt"
                System.IO.File.Copy(fichierSource, fichierCible, True)

                Dim DAT_String As String = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\tmp\tmp2\config.txt", System.Text.Encoding.Default)
                Dim DAT_String2 As String = DAT_String

                My.Computer.FileSystem.WriteAllText(Application.StartupPath & "\tmp\tmp2\config.txt", DAT_String2, False, System.Text.Encoding.ASCII)

                TextBoxKitserverIMG.Text = TextBoxKitserver.Text & LireINI4("afs2fs", "img.dir", Application.StartupPath & "\tmp\tmp2\config.txt") & "\img\"
                ' Unlike the game folder and auto-find handlers, this handler also stores the
                ' derived IMG path in the shared state.
                Parametres_Generaux.Path_Kitserver_Img = TextBoxKitserverIMG.Text

            End If

            TestFiles()

        End If
        End If
    End Sub

    ''' <summary>
    ''' Lets the user choose the IMG folder directly, starting from the kitserver folder, and stores
    ''' it with a trailing backslash.
    ''' </summary>
    Private Sub Button_Open_Kitserver_IMG_Folder_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_Kitserver_IMG_Folder.Click

        If ListBox_Profils.SelectedItem = "" Then

            MsgBox("Create a profile before !")

        Else

        Dim FBD As New FolderBrowserDialog

        FBD.Description = "Select the Kitserver IMG folder !"

        'You must select Kitserver IMG folder in the kitserver folder
        FBD.SelectedPath = TextBoxKitserver.Text

        If FBD.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        Else
            TextBoxKitserverIMG.Text = FBD.SelectedPath & "\"
            Parametres_Generaux.Path_Kitserver_Img = FBD.SelectedPath & "\"

            TestFiles()

        End If
        End If
    End Sub

    ''' <summary>
    ''' Picks the CL kits database file; unlike the path buttons, it needs no selected profile.
    ''' </summary>
    Private Sub Button_Open_CL_Kits_DB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_CL_Kits_DB.Click

        ' The start folder is the IMG path with the database IMG name appended, so the IMG path
        ' needs its trailing backslash.
        OpenFileDialog1.InitialDirectory = Parametres_Generaux.Path_Kitserver_Img & Parametres_2013.DataBase_IMG_Name_2013

        OpenFileDialog1.Title = "Open unnamed" & Parametres_2013.CL_Kits_DB_Filename_2013 & " file from " & Parametres_2013.DataBase_IMG_Name_2013 & " [CL Kits datas]"
        OpenFileDialog1.FileName = "unnamed" & Parametres_2013.CL_Kits_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Parametres_2013.CL_Kits_DB_Filename_2013 & ")|*" & Parametres_2013.CL_Kits_DB_Filename_2013 & "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then Exit Sub

        ' The path goes only into the shared state; no text box shows it.
        Parametres_Generaux.Path_CL_Kits_Data_DB = OpenFileDialog1.FileName

        'Mise à jour du programme
        TestFiles()

    End Sub

    ''' <summary>
    ''' Same flow as the CL kits button, for the balls database file.
    ''' </summary>
    Private Sub Button_Open_Balls_DB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Open_Balls_DB.Click

        OpenFileDialog1.InitialDirectory = Parametres_Generaux.Path_Kitserver_Img & Parametres_2013.DataBase_IMG_Name_2013

        OpenFileDialog1.Title = "Open unnamed" & Parametres_2013.Balls_DB_Filename_2013 & " file from " & Parametres_2013.DataBase_IMG_Name_2013 & " [Balls datas]"
        OpenFileDialog1.FileName = "unnamed" & Parametres_2013.Balls_DB_Filename_2013
        OpenFileDialog1.Filter = "database file (*" & Parametres_2013.Balls_DB_Filename_2013 & ")|*" & Parametres_2013.Balls_DB_Filename_2013 & "|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then Exit Sub

        Parametres_Generaux.Path_Balls_Data_DB = OpenFileDialog1.FileName

        'Mise à jour du programme
        TestFiles()

    End Sub

    ''' <summary>
    ''' Opens the selected profile's .ini file in the program the shell associates with it.
    ''' </summary>
    Private Sub Button_Edit_Profile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Edit_Profile.Click

        ' Shows the same "create a profile" message when nothing is selected.
        If ListBox_Profils.SelectedItem = "" Then

            MsgBox("Create a profile before !")

        Else

            Try
                Dim p As New Process
                ' Only FileName is set, so the shell picks the program from the .ini association.
                p.StartInfo.FileName = Parametres_Generaux.Path_Profils_Folder & Parametres_Generaux.Selected_Profil_Name & ".ini"
                p.Start()
                ' Close frees this Process object's resources; it neither waits for nor ends the
                ' editor.
                p.Close()
            Catch ex As Exception
                ' Failures, such as a missing file, are logged rather than shown to the user.
                Parametres_Generaux.MyLog.Write(ex.Message, cLog.LEVEL._ERROR)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Closes the form without saving; paths that browse handlers already wrote into
    ''' Parametres_Generaux stay in memory.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancel_Button.Click

        Me.Close()

    End Sub

End Class

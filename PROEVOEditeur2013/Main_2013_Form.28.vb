Imports PESLib.LogManager

Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

    Private Sub SaveFilesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveFilesToolStripMenuItem1.Click
        Save_Rosters_Numbers_DB()
        Save_Players_DB()
        Save_Teamname_DB()
        Save_kits_DB()
        Save_Formations_DB()
        My.Computer.FileSystem.WriteAllBytes(If(Version_DLC_OF = "0.00", Path_Players_Data_DB, Path_Extra_DLC_Players_Data_DB), New PESLib.Misc.Zlib().Compress(Players_DB_dt04_Unz), False)
        Save_Kitserver_Files()
        MessageBox.Show("Kitserver Files Save !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub OpenSelectKitserverFolderToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenSelectKitserverFolderToolStripMenuItem2.Click
        FolderBrowserDialog1.Description = "Select the Kitserver IMG folder"
        ' RootFolder limits the browse tree to Program Files and below, so a folder outside it
        ' cannot be picked here; where Program Files has no path (Mono) the default root stays.
        If System.Environment.GetFolderPath(System.Environment.SpecialFolder.ProgramFiles) <> "" Then FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.ProgramFiles
        ' Only Cancel stops here; any other result goes on to load the chosen folder.
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        ' The trailing backslash matters because the loader joins this path straight onto the game
        ' exe name with no separator.
        Path_Kitserver_Img = FolderBrowserDialog1.SelectedPath + "\"
        Charger_Kitserver_After_DLC_1(Path_Kitserver_Img)

    End Sub

    Private Sub OpenWithPresetKitserverFolderToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenWithPresetKitserverFolderToolStripMenuItem2.Click
        ' This Select acts as If/Else on whether the saved folder exists.
        Select Case System.IO.Directory.Exists(Path_Kitserver_Img)
            Case False
                MyLog.Write("No profil loaded for Preset Folder Loader", cLog.LEVEL._ERROR)
                MessageBox.Show("There is no profile loaded" & vbLf & "Go to Option => Configuration" & vbLf & "Create a profile => Check Load Profile at startup => Save Profile", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            Case True

                Charger_Kitserver_After_DLC_1(Path_Kitserver_Img)
        End Select
    End Sub

    Sub Charger_Kitserver_After_DLC_1(ByVal path As String)
        ' The folder is checked again here because this is also called from the folder picker, not
        ' only with the profile path.
        Select Case System.IO.Directory.Exists(path)
            Case False
                MyLog.Write("No profil loaded for Preset Folder Loader", cLog.LEVEL._ERROR)
                MessageBox.Show("There is no profile loaded" & vbLf & "Go to Option => Configuration" & vbLf & "Create a profile => Check Load Profile at startup => Save Profile", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            Case True

                SplashScreenManager1.ShowWaitForm()
                Try

                TestFiles()


                ' The mode is set before the database reads below, so anything that checks it
                ' during loading already sees kitserver mode.
                EDIT_MODE = "KITSERVER_MODE"

                ' This relies on path ending in "\", as set when a folder is picked; a profile
                ' path without one would point at the wrong file.
                Version_Game_OF = Get_Version_EXE(path & Original_Game_Exe_Name)

                ToolStripSplitButton_Game_Version.Text = Version_Game_OF

                ' Version_DLC_OF is not set in this method; the label shows whatever value it
                ' already holds.
                ToolStripSplitButton_DLC_Version.Text = Version_DLC_OF


                'Read Databases: the DLC files in place of the base ones, as the OF + Kitserver load
                'takes them; the other files once the teams are read.
                Choose_Kitserver_Files()
                Players_2013_Form.Read_data_players_DB()
                Teams_2013_Form.Lire_Teamname_DB()
                Teams_2013_Form.Lire_Formations_DB()
                Players_2013_Form.Lire_Rosters_Numbers_DB()
                Teams_2013_Form.Lire_Kits_DB()
                ' This runs after the player data and roster numbers have been read above.
                Players_2013_Form.FindPlayerInTeamAndClub()
                Lire_Stadiums_DB()
                Load_Kitserver_Files()


                Initialisation_Kitserver_After_DLC_1()
                MyLog.Write("[PES 2013] Kitserver Files from Game Base loaded", cLog.LEVEL._NORMAL)
                ' The wait form shown above is closed here, after every read has finished or one
                ' has thrown.
                Finally
                SplashScreenManager1.CloseWaitForm()
                End Try
                ToolStripStatusLabel_Infos.Text = "[PES 2013] Kitserver Mode loaded !"

        End Select
    End Sub

    ''' <summary>
    ''' Turns on the editor buttons and Save Files of this mode.
    ''' </summary>
    Private Sub Initialisation_Kitserver_After_DLC_1()

        SaveFilesToolStripMenuItem2.Enabled = True

        ToolStripButton_Countries.Enabled = True
        ToolStripButton_Leagues.Enabled = True
        ToolStripButton_Teams.Enabled = True
        ToolStripButton_Players.Enabled = True


        ToolStripButtonTransfert.Enabled = True
        ToolStripButtonStades.Enabled = True
        ToolStripButtonBalls.Enabled = True
        ToolStripButtonBoots.Enabled = True


        ToolStripButtonKitserver.Enabled = True
        ToolStripButtonGlobalEdit.Enabled = True
        ToolStripButton_FIFA.Enabled = True
        ShowTableOFOverviewToolStripMenuItem.Enabled = True

    End Sub
End Class

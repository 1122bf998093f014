' Loads a PC option file together with kitserver files into the editor, and writes both back. The
' menu handler checks that the option file and the kitserver image folder exist before calling
' Charger_OF_and_Kitserver. That routine validates the option file, switches the edit mode, reads
' the game and DLC versions, clears and refills the shared 2013 tables through the other editor
' forms, loads the kitserver files, and then enables the toolbar. The save handler writes each
' database, recompresses the player data to a path chosen by the DLC version, and then saves the
' kitserver files.
Imports System.Runtime.InteropServices
Imports System.IO

Imports System.Security.Permissions
Imports Microsoft.Win32

Imports PES2013Lib.Load_Option_File
Imports PES2013Lib.Load_Kitserver_Files
Imports PES2013Lib.Parametres_Generaux

Imports PES2013Lib.PES_2013_Offsets
Imports PES2013Lib.Kitserver_0078_PES2013_Offsets

Imports PES2013Lib.Parametres_Exportation

Imports PES2013Lib.DLC_0100_FILES
Imports PES2013Lib.DLC_0013_File
Imports PES2013Lib.DLC_011E_FILES

#Region " INITIALISATION "

Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

    Friend WithEvents SaveFilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Private Sub SaveFilesToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles SaveFilesToolStripMenuItem2.Click
        Save_Rosters_Numbers_DB()
        Save_Players_DB()
        Save_Teamname_DB()
        Save_kits_DB()
        Save_Formations_DB()
        ' The player buffer is zlib-compressed and overwrites the file. A DLC version of exactly
        ' "0.00" targets Path_Players_Data_DB, and any other version targets the extra DLC players
        ' file.
        My.Computer.FileSystem.WriteAllBytes(If(Version_DLC_OF = "0.00", Path_Players_Data_DB, Path_Extra_DLC_Players_Data_DB), New PESLib.Misc.Zlib().Compress(Players_DB_dt04_Unz), False)
        Save_Kitserver_Files()
        ' This message appears only if every save above returns without throwing.
        MessageBox.Show("Kitserver Files Save !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

#Region " OF + Kitserver mode "

    ''' <summary>
    ''' A missing option file and a missing kitserver folder both end with the same profile setup
    ''' instructions. Neither case loads anything.
    ''' </summary>
    Private Sub OptionFileKitserverFilesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionFileKitserverFilesToolStripMenuItem.Click
        If IO.File.Exists(Parametres_Generaux.Path_OF) = True Then
            Parametres_Generaux.MyLog.Write(Parametres_Generaux.Path_OF + " found", cLog.LEVEL._EVENT)

            Dim KitserverFolderFound = Directory.Exists(Parametres_Generaux.Path_Kitserver_Img)
            Select Case KitserverFolderFound
                Case False
                    Parametres_Generaux.MyLog.Write("No profil loaded for Preset Folder Loader", cLog.LEVEL._ERROR)
                    MessageBox.Show("There is no profile loaded." & vbLf & "Go to Option => Configuration." & vbLf & "Create a profile => Check Load Profile at startup => Save Profile.", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                Case True
                    Charger_OF_and_Kitserver(Parametres_Generaux.Path_Kitserver_Img)
            End Select

        Else
            Parametres_Generaux.MyLog.Write(Parametres_Generaux.Original_OF_Name + " not found", cLog.LEVEL._EVENT)
            MessageBox.Show(Parametres_Generaux.Original_OF_Name + " not found." & vbLf & "There is no profile loaded." & vbLf & "Go to Option => Configuration." & vbLf & "Create a profile => Check Load Profile at startup => Save Profile.", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Public Sub Charger_OF_and_Kitserver(path As String)
        ' If Load_OF reports failure, the routine returns before the edit mode, the tables or the
        ' toolbar change, so the previous session stays as it was.
        Select Case Load_OF(Parametres_Generaux.Path_OF)
            Case False
                Parametres_Generaux.MyLog.Write("Wrong file loaded.", cLog.LEVEL._ERROR)
                MessageBox.Show("WRONG FILE" & vbLf & _
                    "The file is corrupted or open" & _
                    " " + "[PC]" + " " + Parametres_Generaux.Original_OF_Name, "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' The expected size comes from Parametres_2013.OF_Lenght_2013.
                MsgBox("The file should have : " & Parametres_2013.OF_Lenght_2013 & " octets.")
                Exit Sub
            Case True

                SplashScreenManager1.ShowWaitForm()

                ' The previous mode is kept so a failure partway through the load can put it back.
                ' After a successful load, the new mode stays.
                Dim Previous_Edit_Mode = Parametres_Generaux.EDIT_MODE
                Try
                Parametres_Generaux.EDIT_MODE = "OF_KITSERVER_MODE"
                Parametres_Generaux.MyLog.Write("OF and Kitserver Mode", cLog.LEVEL._EVENT)

                TrouverPathOF(Parametres_Generaux.Path_OF)
                ' The stored Version_DLC_OF later decides which players file the save handler
                ' writes.
                Parametres_Generaux.Version_DLC_OF = Parametres_2013.Get_DLC_Version_OF2013(src)
                Parametres_Generaux.Version_Game_OF = Parametres_2013.Get_Game_Version_OF2013(src)

                ToolStripSplitButton_Game_Version.Text = Parametres_Generaux.Version_Game_OF
                ToolStripSplitButton_DLC_Version.Text = Parametres_Generaux.Version_DLC_OF

                TestFiles_OF_and_Kitserver()
                ' The readers of these tables only add rows, so a second load would double them.
                Main_Form.Table_Formations_2013.Clear()
                Main_Form.Table_Kits_2013.Clear()
                Main_Form.Table_Rosters_2013.Clear()
                ' Players are read first. FindPlayerInTeamAndClub runs only after team names,
                ' formations, rosters and kits are loaded, so it sees all of them.
                My.Forms.Players_2013_Form.Read_data_players_OF()

                My.Forms.Teams_2013_Form.Lire_Teamname_OF()
                My.Forms.Teams_2013_Form.Lire_Formations_OF()
                My.Forms.Players_2013_Form.Lire_Rosters_Numbers_OF()
                My.Forms.Teams_2013_Form.Lire_Kits_OF()
                My.Forms.Players_2013_Form.FindPlayerInTeamAndClub()

                My.Forms.Stadiums_2013_Form.Lire_Stadiums_OF()

                My.Forms.Leagues_2013_Form.Lire_Leagues_OF()
                My.Forms.Leagues_2013_Form.Lire_Leagues_Structure_OF()

                ' The kitserver files are chosen before they are loaded.
                Choose_Kitserver_Files()
                Load_Kitserver_Files()
                ' The editing controls are enabled only once every read above has completed.
                Initialisation_OF_and_Kitserver()
                Parametres_Generaux.MyLog.Write("[PES 2013] OF and Kitserver Files loaded", cLog.LEVEL._NORMAL)

                Catch
                    Parametres_Generaux.EDIT_MODE = Previous_Edit_Mode
                    Throw
                Finally
                    ' The wait form closes whether the load succeeds or fails.
                    SplashScreenManager1.CloseWaitForm()
                End Try

                ToolStripStatusLabel_Infos.Text = "[PES 2013] OF + Kitserver Mode loaded !"
        End Select
    End Sub

#End Region

    ''' <summary>
    ''' This routine only enables the save menu, the editor buttons and the version buttons; it does
    ''' not disable any of them.
    ''' </summary>
    Private Sub Initialisation_OF_and_Kitserver()
        SaveFilesToolStripMenuItem.Enabled = True
        ToolStripButton_Leagues.Enabled = True
        ToolStripButton_Teams.Enabled = True
        ToolStripButton_Players.Enabled = True
        ToolStripButtonTransfert.Enabled = True
        ToolStripButtonStades.Enabled = True
        ToolStripButtonGlobalEdit.Enabled = True
        ToolStripButton_FIFA.Enabled = True
        ShowTableOFOverviewToolStripMenuItem.Enabled = True

        OpenOF2_ToolStripMenuItem.Enabled = True
        ToolStripSplitButton_Game_Version.Enabled = True
        ToolStripSplitButton_DLC_Version.Enabled = True

        Parametres_Generaux.MyLog.Write("Initialization [OF + Kitserver Mode]", cLog.LEVEL._NORMAL)
    End Sub

End Class

#End Region

' Handles the main window's menu and toolbar actions: opening helper forms and web pages, checking
' for updates, and loading game data either from a saved option file of a chosen game year or from
' the installed game's database archives. The database path runs from a folder choice or the
' stored Path_PES into Charger_DB_Base_Game. That method checks that each required .img archive
' exists and parses and unpacks archives through the Read_ routines. It then has the editor forms
' read the unpacked buffers, closes the archive streams and only then enables the editing toolbar.
' State is shared through module-level fields such as Path_PES, the Path_dt and Stream_dt fields
' and the unpacked *_Unz buffers, which the other forms read.
Imports PROEVOEditeur2013
Imports Be.Windows.Forms
Imports PESLib
Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports System.Data
Imports System.Net
Imports System.Data.OleDb
Imports PES2013Lib
Imports DevExpress.XtraSplashScreen
Imports System.ComponentModel


Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

#Region "IMG Explorer"
    ''' <summary>
    ''' Builds a fresh image-explorer form on each click and passes it to CheckMdiChildren from the
    ''' base form.
    ''' </summary>
    Private Sub ToolStripButton_IMG_Explorer_Click(sender As Object, e As EventArgs) Handles ToolStripButton_IMG_Explorer.Click
        Dim f As New IMG_Explorer_2013_Form
        Me.CheckMdiChildren(f)

    End Sub

#End Region

#Region "Infos"
    Private Sub ReadmetxtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadmetxtToolStripMenuItem.Click
        ' Starting a text file through Process opens it in whatever program the system associates
        ' with .txt; any failure, such as a missing readme, is only logged.
        Try
            Dim p As New Process
            p.StartInfo.FileName = Application.StartupPath & "\Readme.txt"
            p.Start()
            ' Close frees this Process object's handle; it does not end the viewer that was
            ' started.
            p.Close()
        Catch ex As Exception
            MyLog.Write(ex.Message, cLog.LEVEL._ERROR)
        End Try
    End Sub
#End Region

#Region "Browsers Links"

    Private Sub WebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebsiteToolStripMenuItem.Click
        ' The shell opens the address in the default browser; launch errors are logged rather than
        ' shown to the user.
        Try
            Dim p As New Process
            p.StartInfo.FileName = "http://www.editorsite.example/editing-studio/pees2013"
            p.Start()
            p.Close()
        Catch ex As Exception
            MyLog.Write(ex.Message, cLog.LEVEL._ERROR)
        End Try

    End Sub


#End Region

#Region "Configuration"
    Private Sub ConfigurationsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigurationsToolStripMenuItem.Click
        ' Modal, so the main window waits until the configuration dialog is closed.
        Options.ShowDialog()
    End Sub
#End Region

#Region "Utilities"

    Private Sub ChecksumUtilityToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChecksumUtilityToolStripMenuItem.Click
        ' Shown modeless, so the user can keep working in the main window while it is open.
        Checksum_2013.Show()
    End Sub

#End Region

#Region "Results"
    Private Sub AfficherLesTablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AfficherLesTablesToolStripMenuItem.Click

        Show_Tables.Show()
    End Sub

    Private Sub ShowTableOFOverviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowTableOFOverviewToolStripMenuItem.Click

        Table_Overview.Show()

    End Sub
#End Region


#Region "Links"
    Private Sub PesdatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PesdatabaseToolStripMenuItem.Click
        ' Each link handler below passes its address straight to Process.Start, which opens it in
        ' the default browser; no Try block wraps these calls, so launch errors are not logged
        ' here.
        System.Diagnostics.Process.Start("http://pesstatsdatabase.com/PSD/")
    End Sub

    Private Sub FootballSquadsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FootballSquadsToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.footballsquads.co.uk/")
    End Sub

    Private Sub FootballDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FootballDatabaseToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.footballdatabase.eu/")
    End Sub

    Private Sub EvoWebToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EvoWebToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://forums.evo-web.co.uk/")
    End Sub

    Private Sub ModdingWayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModdingWayToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.moddingway.com/")
    End Sub

    Private Sub Kitserver2012ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Kitserver2012ToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://forums.evo-web.co.uk/showthread.php?t=68633")
    End Sub

#End Region

#Region "Help"

    Private Sub DonateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DonateToolStripMenuItem.Click
        System.Diagnostics.Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_donations&business=webmaster%40editorsite%2eexample&lc=GB&item_name=www%2eeditorsite%2eexample&currency_code=EUR&bn=PP%2dDonationsBF%3aPaypal_button1%2epng%3aNonHosted")
    End Sub



    Private Sub EnglishSupportForumEvoWebToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnglishSupportForumEvoWebToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://forums.evo-web.co.uk/showthread.php?t=69136")
    End Sub

    Private Sub FrenchSupportForumproevoxoiitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FrenchSupportForumproevoxoiitToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://forum.editorsite.example/t8984-PC-Editing-Studio-2013-5-0-0-0-beta-Fuck-The-Cancer-Edition-Disponible.htm")
    End Sub

    Private Sub FollowPEESOnFacebookToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FollowPEESOnFacebookToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.facebook.com/pages/Editor-Team/100000000000000")

    End Sub

#End Region

#Region "Process"

#Region "Open with OFs Selector "

    ''' <summary>
    ''' Each Open handler below follows one pattern: point the shared OpenFileDialog1 at that year's
    ''' default option-file folder under My Documents, preselect the default file name and a .bin
    ''' filter, then hand the chosen path to that year's loader. Because the dialog is shared, every
    ''' field is reset on each open so settings from another year do not carry over.
    ''' </summary>
    Private Sub PES2008PCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PES2008PCToolStripMenuItem.Click

        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & Original_OF_Folder_2008
        OpenFileDialog1.Title = "Open " & Original_Game_Version_2008 & " Option File"
        OpenFileDialog1.FileName = Original_OF_Name_2008
        OpenFileDialog1.Filter = Original_Game_Version_2008 & " Option File (*.bin)|*.bin|All files (*.*)|*.*"

        ' Cancel ends the handler before any loader runs, so the data already loaded stays as it
        ' was.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

            Exit Sub

        End If

        PES2008_OF2.Charger_OF2008(OpenFileDialog1.FileName.ToString)
    End Sub

    Private Sub PES2009PCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PES2009PCToolStripMenuItem.Click

        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & Original_OF_Folder_2009
        OpenFileDialog1.Title = "Open " & Original_Game_Version_2009 & " Option File"
        OpenFileDialog1.FileName = Original_OF_Name_2009
        OpenFileDialog1.Filter = Original_Game_Version_2009 & " Option File (*.bin)|*.bin|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

            Exit Sub

        End If

        PES2009_OF29.Charger_OF2009(OpenFileDialog1.FileName.ToString)
    End Sub

    Private Sub PES2010PCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PES2010PCToolStripMenuItem.Click

        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & Original_OF_Folder_2010
        OpenFileDialog1.Title = "Open " & Original_Game_Version_2010 & " Option File"
        OpenFileDialog1.FileName = Original_OF_Name_2010
        OpenFileDialog1.Filter = Original_Game_Version_2010 & " Option File (*.bin)|*.bin|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

            Exit Sub

        End If

        PES2010_OF2.Charger_OF2010(OpenFileDialog1.FileName.ToString)

    End Sub


    Private Sub PES2011PCToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PES2011PCToolStripMenuItem.Click

        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & Original_OF_Folder_2011
        OpenFileDialog1.Title = "Open " & Original_Game_Version_2011 & " Option File"
        OpenFileDialog1.FileName = Original_OF_Name_2011
        OpenFileDialog1.Filter = Original_Game_Version_2011 & " Option File (*.bin)|*.bin|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

            Exit Sub

        End If

        PES2011_OF2.Charger_OF2011(OpenFileDialog1.FileName.ToString)
    End Sub

    Private Sub PES2012PCToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PES2012PCToolStripMenuItem.Click
        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & Original_OF_Folder_2012
        OpenFileDialog1.Title = "Open " & Original_Game_Version_2012 & " Option File"
        OpenFileDialog1.FileName = Original_OF_Name_2012
        OpenFileDialog1.Filter = Original_Game_Version_2012 & " Option File (*.bin)|*.bin|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

            Exit Sub

        End If

        PES2012_OF2.Charger_OF2_2012(OpenFileDialog1.FileName.ToString)

    End Sub

    Private Sub PES2013PCToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PES2013PCToolStripMenuItem.Click
        ' The current game uses the constants without a year suffix.
        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & Original_OF_Folder
        OpenFileDialog1.Title = "Open " & Original_Game_Version & " Option File"
        OpenFileDialog1.FileName = Original_OF_Name
        OpenFileDialog1.Filter = Original_Game_Version & " Option File (*.bin)|*.bin|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

            Exit Sub

        End If

        ' Only the 2013 loader is wrapped in the wait form, which is shown before the load and
        ' closed once the loader returns.
        SplashScreenManager1.ShowWaitForm()
        PES2013_OF2.Charger_OF2_2013(OpenFileDialog1.FileName.ToString)

        SplashScreenManager1.CloseWaitForm()


    End Sub

#End Region

#End Region

#Region "menus language"

    ''' <summary>
    ''' Reads keys 1 to 9 of the MENUS section of French.lng into slots 1 to 9; slot 0 is left empty
    ''' so each slot number matches its key.
    ''' </summary>
    Private Sub french()

        Dim strTmp(9) As Object

        For Compteur As Integer = 1 To 9
            strTmp(Compteur) = LireINI("MENUS", Compteur, Application.StartupPath & "\Languages\French.lng")
        Next

        ' Keys 1 to 4 name the four top menus and keys 5, 7, 8 and 9 name File items; key 6 is
        ' read but not placed on any menu here.
        FileMenu.Text = strTmp(1)
        ToolsMenu.Text = strTmp(2)
        OptionsMenu.Text = strTmp(3)
        HelpMenu.Text = strTmp(4)

        OpenToolStripMenuItem.Text = strTmp(5)
        SaveToolStripMenuItem.Text = strTmp(7)
        SaveAsToolStripMenuItem.Text = strTmp(8)
        ExitToolStripMenuItem.Text = strTmp(9)

    End Sub

#End Region

#Region "Check Updates"
    Private Sub CheckUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckUpdateToolStripMenuItem.Click

        Dim cmd() As String
        ' Command() returns the program's command-line text; text containing a | separator, for
        ' example "a|b", splits into two parts and sets isUpdate.
        cmd = Split(Command(), "|")
        If cmd.Length > 1 Then

            isUpdate = True

        End If

        Try

            Dim httpdl As New WebClient
            ' The server file is read whole into New_Version and must hold only a version number,
            ' since it is parsed as a Version below.
            Dim mrURI As New StreamReader(httpdl.OpenRead(Serveur_URL & Update_File_Server)) ' PATH to update file on Server
            New_Version = mrURI.ReadToEnd
            mrURI.Close()
            Current_Version = My.Application.Info.Version.ToString

            If New Version(Current_Version.Trim) < New Version(New_Version.Trim) Then

                Updates.ShowDialog()

            Else

                MessageBox.Show("Your version is up to date !", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If


        Catch ex As Exception

            ' A failed download or parse is logged as a warning and also reported, since this
            ' check was asked for from the menu.
            MyLog.Write(ex.Message, cLog.LEVEL._WARNING)
            MsgBox("There was a problem runing the Update Manager." & vbCr & "Please Contact [www.editorsite.example]" & vbCr & ex.Message(), MsgBoxStyle.Critical)

        End Try

    End Sub

    ''' <summary>
    ''' Silent twin of the menu handler: same download and comparison, but it only speaks up when a
    ''' newer version exists, and failures go to the log alone.
    ''' </summary>
    Private Sub auto_check_update()
        Dim cmd() As String
        cmd = Split(Command(), "|")
        If cmd.Length > 1 Then

            isUpdate = True

        End If

        Try

            Dim httpdl As New WebClient
            Dim mrURI As New StreamReader(httpdl.OpenRead(Serveur_URL & Update_File_Server)) ' PATH to update file on Server
            New_Version = mrURI.ReadToEnd
            mrURI.Close()
            Current_Version = My.Application.Info.Version.ToString

            If New Version(Current_Version.Trim) < New Version(New_Version.Trim) Then
                Updates.ShowDialog()
            End If

        Catch ex As Exception

            MyLog.Write(ex.Message, cLog.LEVEL._ERROR)

        End Try

    End Sub

#End Region

    Private Sub OpenSelectFolderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenSelectFolderToolStripMenuItem.Click
        FolderBrowserDialog1.Description = "Select the root folder of " & Original_Game_Version
        ' The folder tree starts at Program Files when the system reports such a folder; otherwise
        ' the dialog keeps its default root.
        If Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) <> "" Then FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.ProgramFiles

        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

            Exit Sub

        End If

        ' A trailing backslash is added because later paths are built by plain concatenation, for
        ' example C:\Games\PES plus \ plus img\dt03.img.
        Path_PES = FolderBrowserDialog1.SelectedPath & "\"

        '***********************************************************************************************************************
        Charger_DB_Base_Game(Path_PES)
        '***********************************************************************************************************************

    End Sub

    Private Sub OpenWithPresetFolderToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles OpenWithPresetFolderToolStripMenuItem1.Click

        Dim _res As Boolean = True
        ' An empty or missing Path_PES fails Directory.Exists and leads to the profile hint
        ' instead of a load; Charger_DB_Base_Game repeats the same check.
        Dim rep As Boolean = Directory.Exists(Path_PES)

        If rep = False Then

            MyLog.Write("No profil loaded for Preset Folder Loader", cLog.LEVEL._ERROR)

            MessageBox.Show("There is no profile loaded" & vbLf & "Go to Option => Configuration" & vbLf & "Create a profile => Check Load Profile at startup => Save Profile", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)


        ElseIf rep = _res Then

            '***********************************************************************************************************************
            Charger_DB_Base_Game(Path_PES)
            '***********************************************************************************************************************


        End If

    End Sub

#Region "DB Preloaded Added"

    ''' <summary>
    ''' Replaces the active dt04 buffers with the Copa Libertadores ones and rereads them into the
    ''' editor forms.
    ''' </summary>
    Private Sub LoadCopaLibertadoresToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoadCopaLibertadoresToolStripMenuItem.Click


        ' Every open editor window is closed first, so none keeps showing or editing rows from the
        ' buffers being replaced.
        For Each MdiFormChild As Form In Me.MdiChildren
            MdiFormChild.Close()
        Next

        ' The seven active dt04 fields now take the cup's values, replacing what they held from
        ' the base-game load.
        Players_DB_dt04_Unz = Players_CLB_DB_dt04_Unz
        Formations_DB_dt04_Unz = Formations_CLB_DB_dt04_Unz
        Teams_Names_DB_dt04_Unz = TeamsNames_CLB_DB_dt04_Unz
        Rosters_DB_dt04_Unz = Rosters_CLB_DB_dt04_Unz
        Teams_DB_dt04_Unz = Teams_CLB_DB_dt04_Unz
        Leagues_DB_dt04_Unz = Leagues_CLB_DB_dt04_Unz
        Kits_DB_dt04_Unz = Kits_CLB_DB_dt04_Unz

        ' A subset of the readers in Charger_DB_Base_Game reruns, in the same relative order; the
        ' boots, balls, nationality, stadium, logo, callname, nationality-group and CL kit readers
        ' do not rerun, so those keep the values from the last full load.
        Players_2013_Form.Read_data_players_DB()
        Teams_2013_Form.Lire_Teamname_DB()
        Teams_2013_Form.Lire_Formations_DB()
        Players_2013_Form.Lire_Rosters_Numbers_DB()
        Teams_2013_Form.Lire_Kits_DB()
        Players_2013_Form.FindPlayerInTeamAndClub()
        Load_Teams_DB_Datas()
        Teams_2013_Form.Lire_DB_Teams_Manager()
        Teams_2013_Form.Lire_DB_Teams_Banners()
        Teams_2013_Form.Lire_Teams_Chants_DB()
        Leagues_2013_Form.Lire_Leagues_Data_DB()

        MyLog.Write("[PES 2013] Copa Libertadores data from DB Game Base loaded", cLog.LEVEL._NORMAL)
        ToolStripStatusLabel_Infos.Text = ("[PES 2013] Copa Libertadores loaded !")

    End Sub

#End Region

#Region "Functions"
    ''' <summary>
    ''' Loads the installed game's database from a folder path that must end with a backslash. It
    ''' checks each archive in turn, parses and unpacks them, runs the form readers on the unpacked
    ''' data, closes the archive streams and only then enables the editing menus. A missing archive
    ''' ends the load with a message before any reading starts.
    ''' </summary>
    Public Sub Charger_DB_Base_Game(path As String)

        Dim _res As Boolean = True
        Dim rep As Boolean = Directory.Exists(path)

        If rep = False Then

            MyLog.Write("No profil loaded for Preset Folder Loader", cLog.LEVEL._ERROR)

            MessageBox.Show("There is no profile loaded" & vbLf & "Go to Option => Configuration" & vbLf & "Create a profile => Check Load Profile at startup => Save Profile", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)


        ElseIf rep = _res Then

            ' From here on every exit must close the wait form, which is why each missing-file
            ' branch and the Catch close it before leaving.
            SplashScreenManager1.ShowWaitForm()

            Path_PES = path          ' Dossier contenant le jeu PES
            EDIT_MODE = "DB_MODE"    ' Mode DB Ouverture par défaut du jeu
            ' The version shown on the status bar comes from the game executable in the chosen
            ' folder; the DLC label reuses whatever Version_DLC_OF already holds.
            Version_Game_OF = Get_Version_EXE(path & Original_Game_Exe_Name)
            ToolStripSplitButton_Game_Version.Text = Version_Game_OF
            ToolStripSplitButton_DLC_Version.Text = Version_DLC_OF

            '*****************************************************************************************************************************
            ' Version de la base de donnée
            ' Verification présence des fichiers commun (par Konami)

            If System.IO.File.Exists(Path_PES & "img\dt03.img") Then

                Path_dt03 = Path_PES & "img\dt03.img"

            Else

                SplashScreenManager1.CloseWaitForm()
                MessageBox.Show("dt03.img is not found or doesn't exist", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Checks stop at the first missing archive, so the later Path_dt fields may still
                ' hold paths from an earlier load.
                Exit Sub ' Fo arrêter 

            End If

            If System.IO.File.Exists(Path_PES & "img\dt04.img") Then

                Path_dt04 = Path_PES & "img\dt04.img"

            Else

                SplashScreenManager1.CloseWaitForm()
                MessageBox.Show("dt04.img is not found or doesn't exist", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub ' Fo arrêter 

            End If

            If System.IO.File.Exists(Path_PES & "img\dt05_f.img") Then

                Path_dt05 = Path_PES & "img\dt05_f.img"

            Else

                SplashScreenManager1.CloseWaitForm()
                MessageBox.Show("dt05_f.img is not found or doesn't exist", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub ' Fo arrêter 

            End If

            If System.IO.File.Exists(Path_PES & "img\dt06.img") Then

                Path_dt06 = Path_PES & "img\dt06.img"

            Else

                SplashScreenManager1.CloseWaitForm()
                MessageBox.Show("dt06.img is not found or doesn't exist", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub ' Fo arrêter 

            End If

            If System.IO.File.Exists(Path_PES & "img\dt07.img") Then

                Path_dt07 = Path_PES & "img\dt07.img"

            Else

                SplashScreenManager1.CloseWaitForm()
                MessageBox.Show("dt07.img is not found or doesn't exist", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub ' Fo arrêter 

            End If


            If System.IO.File.Exists(Path_PES & "img\dt0b.img") Then

                Path_dt0b = Path_PES & "img\dt0b.img"

            Else

                SplashScreenManager1.CloseWaitForm()
                MessageBox.Show("dt0b.img is not found or doesn't exist", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub ' Fo arrêter 

            End If

            If System.IO.File.Exists(Path_PES & "img\dt0c.img") Then

                Path_dt0c = Path_PES & "img\dt0c.img"

            Else

                SplashScreenManager1.CloseWaitForm()
                MessageBox.Show("dt0c.img is not found or doesn't exist", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub ' Fo arrêter 

            End If

            '*****************************************************************************************************************************
            If System.IO.File.Exists(Path_dt0f) Then


            End If

            Try
            ' The archive readers run first, filling unpacked buffers such as Chants_dt03_Unz and
            ' Callnames_dt03_Unz before any form reader runs.
            Read_dt03()
            Read_dt04_Base_Game()
            Read_dt07()
            Read_dt0b()
            Read_dt0c()

            Boots_2013_Form.Lire_Boots_DB()
            Balls_2013_Form.Lire_Balls_DB()
            Countries_2013_Form.Lire_Nationalite_DB()
            Players_2013_Form.Read_data_players_DB()
            Teams_2013_Form.Lire_Teamname_DB()
            Teams_2013_Form.Lire_Formations_DB()
            Players_2013_Form.Lire_Rosters_Numbers_DB()
            Teams_2013_Form.Lire_Kits_DB()
            ' FindPlayerInTeamAndClub runs after the players, team names, formations, rosters and
            ' kits have been read, the same place it holds in the Copa Libertadores reload.
            Players_2013_Form.FindPlayerInTeamAndClub()
            Load_Teams_DB_Datas()
            Teams_2013_Form.Lire_DB_Teams_Manager()
            Teams_2013_Form.Lire_DB_Teams_Banners()
            Teams_2013_Form.Lire_Teams_Chants_DB()
            Lire_Stadiums_DB()
            Expand_Logos.Load_Logos128_Data_From_DB()
            Players_2013_Form.Lire_Callnames_DB()
            Leagues_2013_Form.Lire_Leagues_Data_DB()
            Countries_2013_Form.Lire_Nationalities_Groups_DB()
            Teams_2013_Form.Lire_CL_Kits_DB()

            Catch
                SplashScreenManager1.CloseWaitForm()
                ' Throw rethrows the original exception so the caller still sees the failure,
                ' after the Finally below has closed the streams; Initialisation_DB_Base_Game is
                ' then skipped.
                Throw
            Finally
            ' The streams opened by the Read_ calls stay open through every form reader above and
            ' are closed here, before the menus are enabled, or when a read fails.
            If Stream_dt03 IsNot Nothing Then Stream_dt03.Close()
            If Stream_dt04 IsNot Nothing Then Stream_dt04.Close()
            If Stream_dt07 IsNot Nothing Then Stream_dt07.Close()
            If Stream_dt0b IsNot Nothing Then Stream_dt0b.Close()
            If Stream_dt0c IsNot Nothing Then Stream_dt0c.Close()
            End Try

            ' Reached only when every read succeeded, so the editing buttons come on only after a
            ' complete load.
            Initialisation_DB_Base_Game()
            MyLog.Write("[PES 2013] DB Game Base loaded", cLog.LEVEL._NORMAL)

            SplashScreenManager1.CloseWaitForm()

            ToolStripStatusLabel_Infos.Text = "[PES 2013] Database loaded !"

        End If
    End Sub

    Private Sub Initialisation_DB_Base_Game()

        LoadCopaLibertadoresToolStripMenuItem.Enabled = True
        SaveDatabaseToolStripMenuItem.Enabled = True
        ' One save entry is enabled and the other disabled for database mode.
        SaveDatabaseToolStripMenuItem1.Enabled = False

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

    ''' <summary>
    ''' Parses the dt03 archive's index into table_dt03 and unpacks the chants and English callnames
    ''' subfiles. The header holds the subfile count as a 32-bit value at byte 4, followed from byte
    ''' 8 by one 8-byte entry per subfile: a 32-bit offset, then a 32-bit size.
    ''' </summary>
    Private Sub Read_dt03()
        ' The stream stays open after this method returns and is closed by Charger_DB_Base_Game.
        Stream_dt03 = New FileStream(Path_dt03, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)

        Dim reader As System.IO.BinaryReader = New System.IO.BinaryReader(Stream_dt03)

        'Creation de la DataTable
        table_dt03 = New DataTable
        ' Offset and Taille come straight from the index; TailleMax is the room up to the next
        ' subfile and is filled in one step later.
        table_dt03.Columns.Add("Offset", Type.GetType("System.Int64"))
        table_dt03.Columns.Add("Taille", Type.GetType("System.Int64"))
        table_dt03.Columns.Add("TailleMax", Type.GetType("System.Int64"))

        'Lecture du nombre TOTAL de "Gamefile"
        Stream_dt03.Seek(4, SeekOrigin.Begin)

        Dim taille As Int64
        Dim Indice As String
        ' The count is also published as ModuleBase.NB_Subfile for use outside this method.
        Dim NB_Subfile As Integer = CInt(reader.ReadUInt32)
        ModuleBase.NB_Subfile = NB_Subfile
        Indice = ""
        Dim offset As Int64

        ' Runs one step past the last entry: indices 0 to NB_Subfile - 1 each add a row, and the
        ' extra step only finishes the last row's TailleMax, so the table ends with NB_Subfile
        ' rows. With a count of 0, Case 0 matches first and adds one row whose TailleMax stays 0.
        For I = 0 To NB_Subfile

            Select Case I

                Case 0

                    row_dt03 = table_dt03.NewRow

                    Stream_dt03.Seek(8 + (I * 8), SeekOrigin.Begin)
                    offset = reader.ReadUInt32
                    row_dt03("Offset") = offset

                    taille = reader.ReadUInt32
                    row_dt03("Taille") = taille
                    row_dt03("TailleMax") = 0

                    table_dt03.Rows.Add(row_dt03)

                Case 1 To (NB_Subfile - 1)

                    row_dt03 = table_dt03.NewRow

                    Stream_dt03.Seek(8 + (I * 8), SeekOrigin.Begin)
                    offset = reader.ReadUInt32
                    row_dt03("Offset") = offset

                    taille = reader.ReadUInt32
                    row_dt03("Taille") = taille
                    row_dt03("TailleMax") = 0

                    table_dt03.Rows.Add(row_dt03)

                    ' The previous row's room is this offset minus its own, for example offsets
                    ' 100 and 400 give the earlier subfile a TailleMax of 300.
                    table_dt03.Rows(I - 1)("TailleMax") = offset - table_dt03.Rows(I - 1)("Offset")

                    Select Case I

                        ' Subfiles are picked by their index; only indices 1 to NB_Subfile - 1
                        ' reach this test, and a zero size leaves that subfile's buffer untouched.
                        Case CInt(Chants_DB_2013)

                            If taille <> 0 Then

                                ' ReDim to taille - 1 gives an array of exactly taille bytes;
                                ' FileTmp is not local, so each unpacked subfile overwrites it.
                                ReDim FileTmp(taille - 1)
                                Stream_dt03.Seek(offset, SeekOrigin.Begin)
                                Stream_dt03.Read(FileTmp, 0, taille)
                                Dim unZ As New Misc.Zlib
                                Chants_dt03_Unz = unZ.DeCompress(FileTmp)

                            End If

                        Case CInt(Callnames_DB_ENG_2013)

                            If taille <> 0 Then

                                ReDim FileTmp(taille - 1)
                                Stream_dt03.Seek(offset, SeekOrigin.Begin)
                                Stream_dt03.Read(FileTmp, 0, taille)
                                Dim unZ As New Misc.Zlib
                                Callnames_dt03_Unz = unZ.DeCompress(FileTmp)

                            End If

                    End Select

                Case NB_Subfile

                    ' The last subfile runs to the end of the file: offset still holds the last
                    ' entry's value, so its TailleMax is the file length minus that offset. With a
                    ' count of 1 the range 1 To 0 matches nothing, and this case finishes row 0.
                    table_dt03.Rows(I - 1)("TailleMax") = Stream_dt03.Length - offset

            End Select

        Next I

    End Sub

#End Region


End Class

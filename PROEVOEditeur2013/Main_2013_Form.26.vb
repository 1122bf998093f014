Imports System.IO
Imports DevExpress.XtraSplashScreen
Imports System.Text

Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

    ''' <summary>
    ''' Rebuilds Flags_128_dt04 from Table_Logos_128 and Block_Logos_128. It writes a 24-byte
    ''' header, one 12-byte entry per row from byte 24 (offset, length, text offset), and the
    ''' textures and texts. Stored offsets count from byte 16, so every write adds 16.
    ''' </summary>
    Public Sub Save_Logos128_Data_From_DB()

        '*********************************************************************************************************
        'Parcours la DB Logos 128 et stock ça dans la table logos 128
        '*********************************************************************************************************

        Dim i As Integer
        ' Only the low two bytes of this count are written at byte 16, so the row count must fit
        ' in 16 bits.
        Dim Number As Object = Main_Form.Table_Logos_128.Rows.Count
        ' Buffer size comes from the last row's Offset_Text, so the rows must be ordered with the
        ' highest text offset last. An empty table throws here. With Offset_Text = 1000,
        ' TailleTexture01 = 1040.
        Dim TailleTexture01 As Integer = Main_Form.Table_Logos_128.Rows(Number - 1).Item("Offset_Text") + 40
        ' VB array bounds are inclusive, so Buff holds TailleTexture01 + 1 bytes (1041 in the
        ' example). Bytes not written below stay zero.
        Dim Buff(TailleTexture01) As Byte
        Dim Offset_Text As Integer
        Dim Text As String

        'création d'une table sans rapport avec la matrice sauvegardé
        'on combine tt les données de la matrice avec les textures dans la table pour créer un nouveau tableau de byte

        'Copy Header besoin data[0]
        Buffer.BlockCopy(Flags_128_dt04, 0, Buff, 0, 24)

        'copy le total list count
        Buffer.BlockCopy(BitConverter.GetBytes(Number), 0, Buff, 16, 2)

        'copy Chunk
        Buffer.BlockCopy(BitConverter.GetBytes(TailleTexture01 - 16), 0, Buff, 8, 4)

        'Filling Textures for each logo and copy header
        For i = 0 To (Number - 1)

            'some logos can have offest =0 (empty)
            If Main_Form.Table_Logos_128.Rows(i).Item("Offset") = 0 Then
                ' A row with Offset 0 keeps its entry slot at 24 + i * 12, left as zeros, and
                ' writes no texture or text.
                Continue For
            Else

                'sauvegarde des offset new
                Dim Offset As Integer = Main_Form.Table_Logos_128.Rows(i).Item("Offset")
                ' Block_Logos_128(i) must hold at least Lenght bytes, and Offset + 16 + Lenght
                ' must stay within Buff, or the copy throws.
                Dim Lenght As Integer = Main_Form.Table_Logos_128.Rows(i).Item("Lenght")
                Offset_Text = Main_Form.Table_Logos_128.Rows(i).Item("Offset_Text")
                ' The text is written as UTF-8 with no terminator; the zeros already in Buff
                ' follow it. An empty text gives a zero-length array, and nothing is written.
                Text = Main_Form.Table_Logos_128.Rows(i).Item("Text") 'value only

                'copy Offset Text and Texture into byte array 
                Buffer.BlockCopy(BitConverter.GetBytes(Offset), 0, Buff, 24 + i * 12, 4)
                Buffer.BlockCopy(BitConverter.GetBytes(Lenght), 0, Buff, 28 + i * 12, 4)
                ' Each entry is three little-endian Int32 values, at 24, 28 and 32 + i * 12.
                Buffer.BlockCopy(BitConverter.GetBytes(Offset_Text), 0, Buff, 32 + i * 12, 4)

                'copy texture dans dernier byte array
                Buffer.BlockCopy(Block_Logos_128(i), 0, Buff, Offset + 16, Lenght)

                'la taille doit être celle du disque et donc vérfier quelle fasse forcément 16 (a compléter 0)
                'Get the number of bytes Text 
                Dim total As Integer = System.Text.Encoding.UTF8.GetByteCount(Text)

                'Create a byte array with len=total
                Dim b(total - 1) As Byte

                'Fill the array with the right convert text
                System.Text.Encoding.UTF8.GetBytes(Text, 0, Text.Length, b, 0)

                'Then, you write to file...Copy b ARRAY into buff array with offset
                Buffer.BlockCopy(b, 0, Buff, Offset_Text + 16, b.Length)

            End If

        Next

        ' The old array is replaced only after its first 24 bytes have been copied as the header,
        ' so a previous Flags_128_dt04 must already be loaded.
        Flags_128_dt04 = Buff

    End Sub

    Private Sub SaveDatabaseToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SaveDatabaseToolStripMenuItem1.Click
        Save_Rosters_Numbers_DB()
        Save_Players_DB()
        Save_Teamname_DB()
        Save_kits_DB()
        Save_Formations_DB()
        Save_Teams_DB_Datas_In_Database()
        Save_Boots_DB()
        Balls_2013_Form.Save_Balls_DB()
        Save_Leagues_Data_DB()
        Save_Nationalities_DB()
        Save_Nationalities_Groups_Data_DB()
        Save_Chants_DB()
        Save_dt0f_After_DLC()
        MessageBox.Show("Database Saved !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub OpenSelectKitserverFolderToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles OpenSelectKitserverFolderToolStripMenuItem1.Click

        'Select Kitserver IMG

        '*************************************************************************
        'Influence sur la var path
        '*************************************************************************


        FolderBrowserDialog1.Description = "Select the Kitserver IMG folder"
        ' Browsing is limited to the Program Files tree, where it has a path (not under Mono).
        If Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) <> "" Then FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.ProgramFiles

        If FolderBrowserDialog1.ShowDialog() = DialogResult.Cancel Then Exit Sub

        ' The trailing backslash is needed because file names are appended straight to this path,
        ' as with Original_Game_Exe_Name.
        Path_Kitserver_Img = FolderBrowserDialog1.SelectedPath & "\"


        '********************************************************************
        'Get Kitserver files from Game Base
        Call Charger_Kitserver_Base_Game(Path_Kitserver_Img)

    End Sub

    Private Sub OpenWithPresetKitserverFolderToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles OpenWithPresetKitserverFolderToolStripMenuItem1.Click

        '*************************************************************************
        'Load files from Kitserver without asking
        '*************************************************************************

        Dim Kitserver_Path_Exists As Boolean = Directory.Exists(Path_Kitserver_Img)
        ' Directory.Exists is also false for an empty or Nothing path, so an unset profile path
        ' ends up here.
        If Kitserver_Path_Exists = False Then

            MyLog.Write("No profil loaded for Preset Folder Loader", cLog.LEVEL._ERROR)
            MessageBox.Show("There is no profile loaded" & ControlChars.Lf & "Go to Option => Configuration" & ControlChars.Lf & "Create a profile => Check Load Profile at startup => Save Profile", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        ElseIf Kitserver_Path_Exists = True Then

            Call Charger_Kitserver_Base_Game(Path_Kitserver_Img)

        End If

    End Sub


    ''' <summary>
    ''' Loads every database table from path and switches to KITSERVER_MODE. path must end with a
    ''' separator. A missing folder only shows the profile message and leaves the form unchanged.
    ''' </summary>
    Public Sub Charger_Kitserver_Base_Game(path As String)

        Dim Kitserver_Path_Exists As Boolean = Directory.Exists(path)
        If Kitserver_Path_Exists = False Then

            MyLog.Write("No profil loaded for Preset Folder Loader", cLog.LEVEL._ERROR)
            MessageBox.Show("There is no profile loaded" & ControlChars.Lf & "Go to Option => Configuration" & ControlChars.Lf & "Create a profile => Check Load Profile at startup => Save Profile", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        ElseIf Kitserver_Path_Exists = True Then

            SplashScreenManager1.ShowWaitForm()
            Try

            '------------------------------------------------------------------
            'Teste tous les fichiers avant de les lire
            '------------------------------------------------------------------

            Call TestFiles()

            '------------------------------------------------------------------
            'chargement des datas
            '------------------------------------------------------------------

            EDIT_MODE = "KITSERVER_MODE"

            ' The game version is read from the executable inside the chosen folder.
            Version_Game_OF = Get_Version_EXE(path & Original_Game_Exe_Name)

            ToolStripSplitButton_Game_Version.Text = Version_Game_OF
            ToolStripSplitButton_DLC_Version.Text = Version_DLC_OF

            'Boot names
            Boots_2013_Form.Lire_Boots_DB()
            'Balls names
            Balls_2013_Form.Lire_Balls_DB()
            'Countries names
            Countries_2013_Form.Lire_Nationalite_DB()
            'Extract  Player Database
            Players_2013_Form.Read_data_players_DB()
            'Teams names
            Teams_2013_Form.Lire_Teamname_DB()
            'extract  formation (10 bytes)
            Teams_2013_Form.Lire_Formations_DB()
            'extract  Rosters (26 bytes)
            Players_2013_Form.Lire_Rosters_Numbers_DB()
            'extraction Each club - Maillot et club (164 bytes)
            Teams_2013_Form.Lire_Kits_DB()
            'combine Club and Players
            Players_2013_Form.FindPlayerInTeamAndClub()
            'Extraction et remplissage de la matrice team selon l'enregistrement
            Teams_DB_Datas_2013.Load_Teams_DB_Datas()
            'chargement des datas teams_manager
            Teams_2013_Form.Lire_DB_Teams_Manager()
            Teams_2013_Form.Lire_DB_Teams_Banners()
            'leaders d'opinion
            Teams_2013_Form.Lire_Teams_Chants_DB()
            'Lire StadiumName
            Lire_Stadiums_DB()
            'Lire Flags logos 128
            Expand_Logos.Load_Logos128_Data_From_DB()
            'Callnames
            Players_2013_Form.Lire_Callnames_DB()
            'Leagues_2013
            Leagues_2013_Form.Lire_Leagues_Data_DB()
            'Nationalities_Groups
            Countries_2013_Form.Lire_Nationalities_Groups_DB()
            'CL Kits winner
            Teams_2013_Form.Lire_CL_Kits_DB()

            '------------------------------------------------------------------
            'Load Kitserver Files from Game Base
            '------------------------------------------------------------------

            Initialisation_Kitserver_Base_Game()

            MyLog.Write("[PES 2013] Kitserver Files from Game Base loaded", cLog.LEVEL._NORMAL)
            Finally
            SplashScreenManager1.CloseWaitForm()
            End Try
            ToolStripStatusLabel_Infos.Text = "[PES 2013] Kitserver Mode loaded !"

        End If

    End Sub

    ''' <summary>
    ''' Enables the editing tools once the data has loaded, and Save Files of this mode.
    ''' </summary>
    Private Sub Initialisation_Kitserver_Base_Game()

        '***********************************************************************************************************
        'Initialisation propriétés Menu (Global)
        '***********************************************************************************************************

        SaveFilesToolStripMenuItem1.Enabled = True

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

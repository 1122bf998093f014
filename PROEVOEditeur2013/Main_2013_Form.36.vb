Imports System.IO

Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

#Region "Open Option File"

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & Original_OF_Folder
        OpenFileDialog1.Title = "Open " & Original_Game_Version & " Option File"
        OpenFileDialog1.FileName = Original_OF_Name
        OpenFileDialog1.Filter = Original_Game_Version & " Option File (*.bin)|*.bin|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Charger_OF(OpenFileDialog1.FileName)
    End Sub

    ''' <summary>
    ''' The option file half of Charger_OF_and_Kitserver: a refused file changes nothing; a loaded
    ''' one becomes Path_OF and is read into the tables in OF_MODE. The team tables that the readers
    ''' only add to are emptied first, so opening a file again replaces them.
    ''' </summary>
    Public Sub Charger_OF(ByVal path As String)
        If Load_OF(path) = False Then
            MyLog.Write("Wrong file loaded.", cLog.LEVEL._ERROR)
            MessageBox.Show("WRONG FILE" & vbLf & "The file is corrupted or open [PC] " & Original_OF_Name, "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            MsgBox("The file should have : " & Parametres_2013.OF_Lenght_2013 & " octets.")
            Exit Sub
        End If

        SplashScreenManager1.ShowWaitForm()

        Parametres_Generaux.Path_OF = path
        Parametres_Generaux.EDIT_MODE = "OF_MODE"
        MyLog.Write("OF Mode", cLog.LEVEL._EVENT)

        TrouverPathOF(path)
        Parametres_Generaux.Version_DLC_OF = Parametres_2013.Get_DLC_Version_OF2013(src)
        Parametres_Generaux.Version_Game_OF = Parametres_2013.Get_Game_Version_OF2013(src)
        ToolStripSplitButton_Game_Version.Text = Parametres_Generaux.Version_Game_OF
        ToolStripSplitButton_DLC_Version.Text = Parametres_Generaux.Version_DLC_OF

        Main_Form.Table_Formations_2013.Clear()
        Main_Form.Table_Kits_2013.Clear()
        Main_Form.Table_Rosters_2013.Clear()

        My.Forms.Players_2013_Form.Read_data_players_OF()
        My.Forms.Teams_2013_Form.Lire_Teamname_OF()
        My.Forms.Teams_2013_Form.Lire_Formations_OF()
        My.Forms.Players_2013_Form.Lire_Rosters_Numbers_OF()
        My.Forms.Teams_2013_Form.Lire_Kits_OF()
        ' Needs the players, team names and rosters read above.
        My.Forms.Players_2013_Form.FindPlayerInTeamAndClub()
        My.Forms.Stadiums_2013_Form.Lire_Stadiums_OF()
        My.Forms.Leagues_2013_Form.Lire_Leagues_OF()
        My.Forms.Leagues_2013_Form.Lire_Leagues_Structure_OF()

        Lire_Listes_cfg_OF()

        Initialisation_OF()
        MyLog.Write("[PES 2013] OF loaded", cLog.LEVEL._NORMAL)

        SplashScreenManager1.CloseWaitForm()

        ToolStripStatusLabel_Infos.Text = "[PES 2013] OF Mode loaded !"
    End Sub

    ''' <summary>
    ''' What Initialisation_OF_and_Kitserver turns on, with the option file's own save and
    ''' version menus in place of the Kitserver save.
    ''' </summary>
    Private Sub Initialisation_OF()
        SaveToolStripMenuItem.Enabled = True
        SaveAsToolStripMenuItem.Enabled = True
        ToolStripButton_Leagues.Enabled = True
        ToolStripButton_Teams.Enabled = True
        ToolStripButton_Players.Enabled = True
        ToolStripButtonTransfert.Enabled = True
        ToolStripButtonStades.Enabled = True
        ToolStripButtonGlobalEdit.Enabled = True
        ToolStripButton_FIFA.Enabled = True
        ShowTableOFOverviewToolStripMenuItem.Enabled = True

        OpenOF2_ToolStripMenuItem.Enabled = True
        ChangeOFToVersionToolStripMenuItem.Enabled = True
        ChangeGameOFVersionToolStripMenuItem.Enabled = True
        ToolStripSplitButton_Game_Version.Enabled = True
        ToolStripSplitButton_DLC_Version.Enabled = True

        MyLog.Write("Initialization [OF Mode]", cLog.LEVEL._NORMAL)
    End Sub

    ''' <summary>
    ''' The option file holds no countries, boots, balls or callnames: their lists come from cfg.
    ''' </summary>
    Public Sub Lire_Listes_cfg_OF()
        Lire_Nationalite_OF()
        Lire_cfg_OF(Path_Boots_cfg, Main_Form.Table_Boots_2013, {"ID", "Nom", "Shot_Power", "Shot_Accuracy", "Acceleration", "Top_Speed", "Swerve", "Material", "Color", "Order", "Brand", "Location"})
        Lire_cfg_OF(Path_Balls_cfg, Main_Form.Table_Balls_2013, {"Nom", "Visible"})
        Lire_Callnames_OF(Callnames_Country)
    End Sub

    ''' <summary>
    ''' One line a country in Path_Nationalities_cfg, laid out as the 2012 file (ID, the 20 names,
    ''' PSD nationality and flag) with the abbreviation last.
    ''' </summary>
    Private Sub Lire_Nationalite_OF()
        Dim Names() As String = {"English", "French", "German", "Italian", "Spanish", "Japanese", "Korean", "Chinese", "USA", "Polish", "Portugues", "Mexican", "Russian", "Greek", "Swedish", "Dutch", "Brasilian", "Turkish", "Unk", "Arabic"}
        Main_Form.Table_Nationalites_2013.Clear()
        Dim Reader As New StreamReader(Path_Nationalities_cfg, System.Text.Encoding.Default)
        Do Until Reader.EndOfStream
            Dim items() As String = Split(Reader.ReadLine(), ";")
            Dim row As DataRow = Main_Form.Table_Nationalites_2013.NewRow
            row("Index") = Main_Form.Table_Nationalites_2013.Rows.Count
            row("ID") = items(0)
            For n As Integer = 0 To Names.Length - 1
                row("Name_" & Names(n)) = items(n + 1)
            Next
            row("Nationalite_PSD") = items(21)
            row("Flag_PSD") = items(22)
            row("Name_Abrev") = items(23)
            Main_Form.Table_Nationalites_2013.Rows.Add(row)
        Loop
        Reader.Close()
        MyLog.Write("Read Countries from cfg", cLog.LEVEL._NORMAL)
    End Sub

    ''' <summary>
    ''' One line a row of Table in the cfg file Path_cfg, its fields in the order of Columns: a boot
    ''' as Export_Boots_As_Txt writes it, a ball as the name and visible flag the Leagues editor lists.
    ''' </summary>
    Private Sub Lire_cfg_OF(ByVal Path_cfg As String, ByVal Table As DataTable, ByVal Columns() As String)
        Table.Clear()
        Dim Reader As New StreamReader(Path_cfg, System.Text.Encoding.Default)
        Do Until Reader.EndOfStream
            Dim items() As String = Split(Reader.ReadLine(), ";")
            Dim row As DataRow = Table.NewRow
            row("Index") = Table.Rows.Count
            For n As Integer = 0 To Columns.Length - 1
                row(Columns(n)) = items(n)
            Next
            Table.Rows.Add(row)
        Loop
        Reader.Close()
        MyLog.Write("Read " & Table.TableName & " from cfg", cLog.LEVEL._NORMAL)
    End Sub

    ''' <summary>
    ''' Fills the callnames table from the cfg file of Country, one "ID;Callname" line each, as
    ''' Lire_Callnames_DB fills it from the database.
    ''' </summary>
    Public Sub Lire_Callnames_OF(ByVal Country As String)
        Dim Path_cfg As String = Path_Callnames_English_cfg
        Select Case Country
            Case "Brasilian" : Path_cfg = Path_Callnames_Brasilian_cfg
            Case "French" : Path_cfg = Path_Callnames_French_cfg
            Case "German" : Path_cfg = Path_Callnames_German_cfg
            Case "Greek" : Path_cfg = Path_Callnames_Greek_cfg
            Case "Italian" : Path_cfg = Path_Callnames_Italian_cfg
            Case "Japanese" : Path_cfg = Path_Callnames_Japanese_cfg
            Case "Mexican" : Path_cfg = Path_Callnames_Mexican_cfg
            Case "Portuguese" : Path_cfg = Path_Callnames_Portuguese_cfg
            Case "Spanish" : Path_cfg = Path_Callnames_Spanish_cfg
        End Select

        Main_Form.Table_Callnames_2013.Clear()
        Dim Reader As New StreamReader(Path_cfg, System.Text.Encoding.Default)
        Do Until Reader.EndOfStream
            Dim items() As String = Split(Reader.ReadLine(), ";")
            Dim row As DataRow = Main_Form.Table_Callnames_2013.NewRow
            row("Index") = Main_Form.Table_Callnames_2013.Rows.Count
            row("ID") = items(0)
            row("Callname") = items(1)
            Main_Form.Table_Callnames_2013.Rows.Add(row)
        Loop
        Reader.Close()
        MyLog.Write("Read Callnames (" & Country & ") from cfg", cLog.LEVEL._NORMAL)
    End Sub

#End Region

#Region "Save Option File"

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Save_OF(Parametres_Generaux.Path_OF)
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        Dim SFD As New SaveFileDialog
        SFD.InitialDirectory = OF_Folder
        SFD.Title = "Save " & Original_Game_Version & " Option File"
        SFD.FileName = Original_OF_Name
        SFD.Filter = Original_Game_Version & " Option File (*.bin)|*.bin|All files (*.*)|*.*"

        If SFD.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Parametres_Generaux.Path_OF = SFD.FileName
        TrouverPathOF(SFD.FileName)
        Save_OF(SFD.FileName)
    End Sub

    ''' <summary>
    ''' The option file half of SaveFilesToolStripMenuItem_Click: every table goes back into src,
    ''' then an encrypted copy of src replaces the file at path.
    ''' </summary>
    Public Sub Save_OF(ByVal path As String)
        SplashScreenManager1.ShowWaitForm()

        Save_Rosters_Numbers_OF()
        Save_Players_OF()
        Save_Teamname_OF()
        Save_kits_OF()
        Save_Formations_OF()
        Stadiums_2013_Form.Save_Stadiums_OF()
        Save_Leagues_OF()
        Save_Leagues_Structure_OF()

        Dim OF_File() As Byte = CType(src.Clone, Byte())
        _encrypt(OF_File, OF_File.Length)
        My.Computer.FileSystem.WriteAllBytes(path, OF_File, False)
        MyLog.Write("Option File Encrypted", cLog.LEVEL._NORMAL)

        SplashScreenManager1.CloseWaitForm()

        MessageBox.Show("Option File Save !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
        MyLog.Write("Option File Save", cLog.LEVEL._NORMAL)
    End Sub

#End Region

#Region "Save_Data_OF"

    ''' <summary>
    ''' Save_Rosters_Numbers_DB with src as the target: each record is staged, its roster and
    ''' numbers over it, and the stage goes back where Lire_Rosters_Numbers_OF read it.
    ''' </summary>
    Private Sub Save_Rosters_Numbers_OF()
        For x = 0 To Table_Rosters_2013.Rows.Count - 1
            rost_numb13.Rosters_NumbersData = rosters_numbers_OF2013(x)
            rost_numb13.IDTeam = Table_Rosters_2013.Rows(x).Item("ID")
            Buffer.BlockCopy(rosters_numbers_OF2013(x), 0, Rosters_Numbers_Data_OF2013, Data_Rosters_Numbers_Lenght_2013 * x, Data_Rosters_Numbers_Lenght_2013)
            Buffer.BlockCopy(rosters_OF2013(x), 0, Rosters_Numbers_Data_OF2013, Data_IDTeam_Rosters_Numbers_Lenght_2013 + Data_Rosters_Numbers_Lenght_2013 * x, Data_Rosters_Lenght_2013)
            Buffer.BlockCopy(numbers_OF2013(x), 0, Rosters_Numbers_Data_OF2013, Data_IDTeam_Rosters_Numbers_Lenght_2013 + Data_Rosters_Lenght_2013 + Data_Rosters_Numbers_Lenght_2013 * x, Data_Numbers_Lenght_2013)
        Next
        Buffer.BlockCopy(Rosters_Numbers_Data_OF2013, 0, src, Offset_OF_Rosters_Numbers_2013, Rosters_Numbers_Data_OF2013.Length)
    End Sub

    ''' <summary>
    ''' Writes each team row back as Lire_Teamname_OF read it: the name record (the fields
    ''' Save_Teamname_DB writes), the chant and the home ground name. A name is written only when it
    ''' changed, so an untouched field keeps its bytes.
    ''' </summary>
    Private Sub Save_Teamname_OF()
        Dim Languages() As String = {"French", "German", "Italian", "Spanish", "Japanese", "Korean", "Chinese", "USA", "Polish", "Portugues", "Mexican", "Russian", "Greek", "Swedish", "Dutch", "Brasilian", "Turkish", "Unk", "Arabic"}
        For x = 0 To Table_Teams_2013.Rows.Count - 1
            With Table_Teams_2013.Rows(x)
                team13.teamData = nations_OF2013(x)
                team13.IDTeam = .Item("ID")
                If team13.TeamName <> .Item("TeamName1") Then team13.TeamName = .Item("TeamName1")
                For Each Language As String In Languages
                    If CallByName(team13, "TeamName_" & Language, CallType.Get) <> .Item("TeamName_" & Language) Then CallByName(team13, "TeamName_" & Language, CallType.Let, .Item("TeamName_" & Language))
                Next
                If team13.TeamAbrev <> .Item("TeamAbrev") Then team13.TeamAbrev = .Item("TeamAbrev")
                team13.Stadium = .Item("Stadium")
                team13.Color1 = .Item("Color1")
                team13.Color2 = .Item("Color2")
                team13.Color3 = .Item("Color3")
                team13.ActivChant = .Item("ActivChant")
                team13.IDLogo = .Item("IDLogo")
                team13.ID3 = .Item("ID3")
                team13.Activ_Stadium_Name = .Item("Activ_Stadium_Name")
                Buffer.BlockCopy(nations_OF2013(x), 0, Teams_Data_OF2013, Data_TeamNames_Lenght_2013 * x, Data_TeamNames_Lenght_2013)

                other13.OtherData = other_OF2013(x)
                other13.Chant = .Item("Chants")
                Buffer.BlockCopy(other_OF2013(x), 0, src, Offset_OF_Chants_2013 + Data_Chants_Lenght_2013 * x, 4)

                team_stadium_name13.team_Stadium_Name_Data = Team_Stadium_Name_OF2013(x)
                If team_stadium_name13.Stadium_Name <> .Item("Team_Stadium_Name") Then team_stadium_name13.Stadium_Name = .Item("Team_Stadium_Name")
                Buffer.BlockCopy(Team_Stadium_Name_OF2013(x), 0, src, Offset_OF_HomeGrounds_Names_2013 + Data_Team_Stadium_Name_Lenght_2013 * x, Data_Team_Stadium_Name_Lenght_2013)
            End With
        Next
        Buffer.BlockCopy(Teams_Data_OF2013, 0, src, Offset_OF_TeamsNames_2013, Teams_Data_OF2013.Length)
    End Sub

    ''' <summary>
    ''' Save_kits_DB with src as the target: the kit fields of the team that has the kit's ID go
    ''' into the kit record (GK home, player home and player away, as Lire_Kits_OF reads them).
    ''' </summary>
    Private Sub Save_kits_OF()
        ' Fields named alike in the record and the table, then record name / table name pairs.
        Dim Same() As String = {"3DModel", "Collar", "Flag", "BackNameLoc", "NameShape", "Sleeve", "Back_Num_Pos_LR", "Back_Num_Size", "Front_Num_Size", "Front_Num_Pos_UD", "Front_Num_Pos_LR", "Short_Num_Size", "Short_Num_Pos_LR", "Short_Num_Pos_UD", "_Font_Pos", "_Font_Size", "_Tecfit", "_Long_Sleeve_Badge_Left_Pos", "_Short_Sleeve_Badge_Left_Pos", "_Long_Sleeve_Badge_Right_Pos", "_Short_Sleeve_Badge_Right_Pos"}
        Dim Renamed(,) As String = {{"ShortNumLoc", "ShortNumPos"}, {"FrontNumLoc", "FrontNumPos"}, {"_Shirt_Color", "ShirtColor"}, {"_Short_Color", "ShortColor"}, {"_Socks_Color", "SocksColor"}, {"_Shirt_Second_Color", "SecondShirtColor"}, {"_Icon_Formation", "_Icon_Form"}}
        For x = 0 To Table_Kits_2013.Rows.Count - 1
            kits13.KitsData = kits_OF2013(x)
            If Find_Index_Team(Table_Kits_2013.Rows(x).Item("ID")) <> "" Then
                With Table_Teams_2013.Rows(CInt(Find_Index_Team(Table_Kits_2013.Rows(x).Item("ID"))))
                    kits13.PlHomeLocation = .Item("PlHomeLoc")
                    kits13.ActivPlHome = .Item("ActivPlHome")
                    For Each Kit As String In {"GKHome", "PlHome", "PlAway"}
                        For Each Field As String In Same
                            CallByName(kits13, Kit & Field, CallType.Let, .Item(Kit & Field))
                        Next
                        For n As Integer = 0 To Renamed.GetUpperBound(0)
                            CallByName(kits13, Kit & Renamed(n, 0), CallType.Let, .Item(Kit & Renamed(n, 1)))
                        Next
                    Next
                End With
            End If
            Buffer.BlockCopy(kits_OF2013(x), 0, Kits_Data_OF2013, Data_Kits_Lenght_2013 * x, Data_Kits_Lenght_2013)
        Next
        Buffer.BlockCopy(Kits_Data_OF2013, 0, src, Offset_OF_Kits_2013, Kits_Data_OF2013.Length)
    End Sub

    ''' <summary>
    ''' Writes the takers, captain, assistance and the four tactics of each Table_Formations_2013 row
    ''' into its formation record (squad and places are already there, put by the teams editor),
    ''' then the records back where Lire_Formations_OF read them.
    ''' </summary>
    Private Sub Save_Formations_OF()
        Dim Fields() As String = {"FKL", "FKS", "FK2", "CKL", "CKR", "Preset_Tactics_1", "Preset_Tactics_2", "Preset_Tactics_3", "Preset_Tactics_4", "Tactical_Assistance_Down", "Tactical_Assistance_Up", "Tactical_Assistance_Left", "CB_Overlap", "Player_Join_Attack_1", "Player_Join_Attack_2", "Player_Join_Attack_3"}
        Dim Tactics() As String = {"Player_Support", "Support_Range", "Position_Switch", "Attacking_Style", "Pressing", "Defensive_Line", "Compactness"}
        For x = 0 To Table_Formations_2013.Rows.Count - 1
            form13_OF.formationData = formation_OF2013(x)
            With Table_Formations_2013.Rows(x)
                For Each Field As String In Fields
                    CallByName(form13_OF, Field, CallType.Let, .Item(Field))
                Next
                form13_OF.Penalties = .Item("Pen")
                form13_OF.Capitaine = .Item("Cap")
                For PT As Integer = 1 To 4
                    For Each Field As String In Tactics
                        CallByName(form13_OF, Field & "_PT" & PT, CallType.Let, .Item(Field & "_PT" & PT))
                    Next
                Next
            End With
            Buffer.BlockCopy(formation_OF2013(x), 0, Formations_Data_OF2013, Data_Formations_Lenght_2013 * x, Data_Formations_Lenght_2013)
        Next
        Buffer.BlockCopy(Formations_Data_OF2013, 0, src, Offset_OF_Formations_2013, Formations_Data_OF2013.Length)
    End Sub

    ''' <summary>
    ''' Writes each Table_Leagues_2013 row into its league record and the record back where
    ''' Lire_Leagues_OF read it. The names, default and real names of the cfg file stay in the cfg.
    ''' </summary>
    Private Sub Save_Leagues_OF()
        For id As Integer = 0 To Table_Leagues_2013.Rows.Count - 1
            League13.LeagueData = ligues_OF2013(id)
            With Table_Leagues_2013.Rows(id)
                If League13.League_Name <> .Item("Nom") Then League13.League_Name = .Item("Nom")
                If League13.League_Name1 <> .Item("Name1") Then League13.League_Name1 = .Item("Name1")
                League13.Activ_Edited = .Item("Activation")
                League13.ID_Logo = .Item("ID_Logo")
                League13.Activ_Edited_Logo = .Item("Activ_Logo")
                League13.Badge = .Item("Badge")
                League13.Standing_Ranking = .Item("Standing_Ranking")
                League13.Cards_Collected = .Item("Cards_Collected")
                League13.Ball_Type = .Item("Ball_Type")
                League13.Cup_Match = .Item("Cup_Match")
            End With
            Buffer.BlockCopy(ligues_OF2013(id), 0, src, Offset_Leagues_OF_2013 + Data_Leagues_Lenght_2013 * id, Data_Leagues_Lenght_2013)
        Next
    End Sub

    ''' <summary>
    ''' Writes the team blocks of the leagues back one after the other, as Lire_Leagues_Structure_OF
    ''' read them, and the modified-structure flag 420 bytes after the start.
    ''' </summary>
    Private Sub Save_Leagues_Structure_OF()
        Dim offset As Integer = 0
        For i As Integer = 0 To NB_Leagues_Structure_OF_2013 - 1
            Buffer.BlockCopy(Block_Leagues_OF(i), 0, src, Offset_OF_Leagues_Structure_2013 + offset, tb_Leagues_2013(i) * 2)
            offset = offset + tb_Leagues_2013(i) * 2
        Next
        Buffer.BlockCopy(BitConverter.GetBytes(CUShort(Modified_Leagues_Structure)), 0, src, Offset_OF_Leagues_Structure_2013 + 420, 2)
    End Sub

#End Region

#Region "Versions"

    Private Sub DLC_Version_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click, ToolStripMenuItem11.Click, ToolStripMenuItem4.Click, ToolStripMenuItem5.Click, ToolStripMenuItem6.Click
        Change_DLC_Version_OF(CType(sender, ToolStripMenuItem).Text)
    End Sub

    Private Sub ToolStripComboBox_Choose_DLC_Version_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox_Choose_DLC_Version.SelectedIndexChanged
        Change_DLC_Version_OF(CStr(ToolStripComboBox_Choose_DLC_Version.SelectedItem))
    End Sub

    Private Sub Game_Version_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click, ToolStripMenuItem14.Click, ToolStripMenuItem15.Click, ToolStripMenuItem16.Click, ToolStripMenuItem3.Click
        Change_Game_Version_OF(CType(sender, ToolStripMenuItem).Text)
    End Sub

    Private Sub ToolStripComboBox_Choose_Game_Version_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox_Choose_Game_Version.SelectedIndexChanged
        Change_Game_Version_OF(CStr(ToolStripComboBox_Choose_Game_Version.SelectedItem))
    End Sub

    ''' <summary>
    ''' Stores version "x.yy" as the 16-bit x * 100 + yy at offset 788 of src, where
    ''' Get_DLC_Version_OF2013 reads it. The file on disk changes at the next save.
    ''' </summary>
    Private Sub Change_DLC_Version_OF(ByVal Version As String)
        Buffer.BlockCopy(BitConverter.GetBytes(CUShort(Val(Version) * 100)), 0, src, 788, 2)
        Parametres_Generaux.Version_DLC_OF = Parametres_2013.Get_DLC_Version_OF2013(src)
        ToolStripSplitButton_DLC_Version.Text = Parametres_Generaux.Version_DLC_OF
        MyLog.Write("DLC version of the OF changed to " & Version, cLog.LEVEL._EVENT)
    End Sub

    ''' <summary>
    ''' Stores version "x.yy" as the byte x * 100 + yy at offset 800 of src, where
    ''' Get_Game_Version_OF2013 reads it.
    ''' </summary>
    Private Sub Change_Game_Version_OF(ByVal Version As String)
        src(800) = CByte(Val(Version) * 100)
        Parametres_Generaux.Version_Game_OF = Parametres_2013.Get_Game_Version_OF2013(src)
        ToolStripSplitButton_Game_Version.Text = Parametres_Generaux.Version_Game_OF
        MyLog.Write("Game version of the OF changed to " & Version, cLog.LEVEL._EVENT)
    End Sub

#End Region

#Region "Tools"

    ''' <summary>
    ''' Asks for one file; "" when the user cancels.
    ''' </summary>
    Private Function Choose_File(ByVal Title As String) As String
        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        OpenFileDialog1.Title = Title
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "(*.bin)|*.bin|All files (*.*)|*.*"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Return ""
        Return OpenFileDialog1.FileName
    End Function

    Private Sub DecryptFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecryptFileToolStripMenuItem.Click
        Dim File_Name As String = Choose_File("Select the file to decrypt")
        If File_Name = "" Then Exit Sub
        Dim Data() As Byte = File.ReadAllBytes(File_Name)
        _decrypt(Data, Data.Length)
        My.Computer.FileSystem.WriteAllBytes(File_Name, Data, False)
        MessageBox.Show("File Decrypted !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub EncryptFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EncryptFileToolStripMenuItem.Click
        Dim File_Name As String = Choose_File("Select the file to encrypt")
        If File_Name = "" Then Exit Sub
        Dim Data() As Byte = File.ReadAllBytes(File_Name)
        _encrypt(Data, Data.Length)
        My.Computer.FileSystem.WriteAllBytes(File_Name, Data, False)
        MessageBox.Show("File Encrypted !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub CompressFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompressFileToolStripMenuItem.Click
        Dim File_Name As String = Choose_File("Select the file to compress")
        If File_Name = "" Then Exit Sub
        Save_Result(File_Name & ".zlib", New PESLib.Misc.Zlib().Compress(File.ReadAllBytes(File_Name)))
    End Sub

    Private Sub DecompressFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecompressFileToolStripMenuItem.Click
        Dim File_Name As String = Choose_File("Select the file to decompress")
        If File_Name = "" Then Exit Sub
        Save_Result(File_Name & ".unzlib", New PESLib.Misc.Zlib().DeCompress(File.ReadAllBytes(File_Name)))
    End Sub

    ''' <summary>
    ''' Asks where to write Data, proposing Default_Name.
    ''' </summary>
    Private Sub Save_Result(ByVal Default_Name As String, ByVal Data() As Byte)
        Dim SFD As New SaveFileDialog
        SFD.InitialDirectory = System.IO.Path.GetDirectoryName(Default_Name)
        SFD.FileName = System.IO.Path.GetFileName(Default_Name)
        SFD.Filter = "All files (*.*)|*.*"
        If SFD.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        My.Computer.FileSystem.WriteAllBytes(SFD.FileName, Data, False)
        MessageBox.Show("File saved :" & vbCrLf & SFD.FileName, "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

#End Region

End Class
